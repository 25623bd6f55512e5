''' <summary>
''' Converts a hex offset typed into OffsetBox into a two-byte pointer with its bytes swapped. The
''' offset is raised by weirdHeader when typeIsText is False, and the hex value in HeaderBox is
''' subtracted. The result is cut to its last four hex digits. The radio button handlers set
''' typeIsText, which the convert click reads, and the result goes to PointerLabel and the
''' clipboard.
''' </summary>
Public Class Form1
    Private Property OriginalOffset As Double
    Private Property Header As Double
    Private Property HeadedOffset As Double
    Private Property Trimmer As String
    Private Property TrimmedLeft As String
    Private Property Flipper As String
    Private Property TrimmedRight As String
    Dim typeIsText As Boolean = True
    Dim weirdHeader As Double = 32768

    Private Sub ConvertButton_Click(sender As Object, e As EventArgs) Handles ConvertButton.Click
        On Error Resume Next
        OriginalOffset = CLng("&h" & OffsetBox.Text)
        ' A failed CLng sets Err.Number, and under On Error Resume Next this check is the only
        ' thing that stops a bad offset.
        If Err.Number <> 0 Then
            MsgBox("That's not a hex offset, so nothing was converted.")
            Exit Sub
        End If
        If typeIsText = True Then
            Console.Beep(1318, 30)
        Else
            OriginalOffset = OriginalOffset + weirdHeader
            Console.Beep(1200, 30)
        End If
        Header = CLng("&h" & HeaderBox.Text)
        HeadedOffset = OriginalOffset - Header
        Trimmer = Hex(HeadedOffset)
        ' For example, offset 2C010 and header 10 give Hex 2C000, which Right cuts to C000. That
        ' makes TrimmedLeft 00 and TrimmedRight C0, shown as [00 C0].
        Flipper = Microsoft.VisualBasic.Right(Trimmer, 4)
        TrimmedRight = Microsoft.VisualBasic.Left(Flipper, 2)
        TrimmedLeft = Microsoft.VisualBasic.Right(Flipper, 2)
        PointerLabel.Text = "[" & TrimmedLeft & " " & TrimmedRight & "]"

        Clipboard.SetText(TrimmedLeft & TrimmedRight)
    End Sub

    Private Sub DialogRB_CheckedChanged(sender As Object, e As EventArgs) Handles DialogRB.CheckedChanged
        typeIsText = True
    End Sub

    Private Sub NamesRB_CheckedChanged(sender As Object, e As EventArgs) Handles NamesRB.CheckedChanged
        typeIsText = False
    End Sub

    Private Sub PointerLabel_Click(sender As Object, e As EventArgs) Handles PointerLabel.Click
        MsgBox("Boing, enemy data starts at 02C000, PSI data starts at 02C000, and main text pointers start at 030000. You're welcome!")
    End Sub
End Class
