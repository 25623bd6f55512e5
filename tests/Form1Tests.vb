' Each job of Form1, driven through its controls as a user would.
Public Class Form1Tests
    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts with a fresh
    ''' form showing "[XX XX]".
    ''' </summary>
    Private ReadOnly Form As New WindowsApplication1.Form1

    Public Sub New()
        ' The form must be shown, because PerformClick does nothing on a button that cannot be
        ' selected.
        Form.Show()
    End Sub

    ''' <summary>
    ''' Controls(name) searches only the form's direct children.
    ''' </summary>
    Private Function Convert(offset As String) As String
        Form.Controls("OffsetBox").Text = offset
        CType(Form.Controls("ConvertButton"), Button).PerformClick()
        Return Form.Controls("PointerLabel").Text
    End Function

    <Fact>
    Public Sub DialogModeSubtractsHeaderAndSwapsBytes()
        Assert.Equal("[A3 A2]", Convert("1A2B3"))
        ' The clipboard receives the label's bytes without brackets or space.
        Assert.Equal("A3A2", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub NamesModeAddsEightThousandHex()
        CType(Form.Controls("NamesRB"), RadioButton).Checked = True
        Assert.Equal("[13 41]", Convert("2C123"))
        ' The mode is read at click time: the same offset gives 13 41 in names mode and 13 C1 in
        ' dialog mode, a difference of 80 in the second byte.
        CType(Form.Controls("DialogRB"), RadioButton).Checked = True
        Assert.Equal("[13 C1]", Convert("2C123"))
    End Sub

    <Fact>
    Public Sub TextThatIsNotHexIsNotConvertedButToldOf()
        Assert.True(OpensAMessage(Sub() Convert("Offset")))
        ' Input that is not hex leaves the label and clipboard holding the last good result.
        Assert.Equal("[XX XX]", Form.Controls("PointerLabel").Text)
        CType(Form.Controls("NamesRB"), RadioButton).Checked = True
        Convert("2C123")
        Assert.True(OpensAMessage(Sub() Convert("2C12G")))
        Assert.Equal("[13 41]", Form.Controls("PointerLabel").Text)
        Assert.Equal("1341", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub PointerLabelClickShowsWhereTheTablesStart()
        ' OnClick is protected, so reflection raises the label's Click.
        Assert.True(OpensAMessage(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(Form.Controls("PointerLabel"), {EventArgs.Empty})))
    End Sub

    ' Runs the action, closing the message it opens; tells whether one opened.
    Private Function OpensAMessage(action As Action) As Boolean
        Dim opened As Form = Nothing
        ' The modal message box keeps pumping messages, so this UI-thread timer still ticks while
        ' the action blocks.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    ' Any open form other than Form1 counts as the message.
                    If Not TypeOf open Is WindowsApplication1.Form1 Then opened = open
                Next
                If opened IsNot Nothing Then closer.Stop() : opened.Close()
            End Sub
        closer.Start()
        action()
        ' The timer is stopped here too, because it only stops itself when a message was found.
        closer.Stop()
        Return opened IsNot Nothing
    End Function
End Class
