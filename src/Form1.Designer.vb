<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.OffsetBox = New System.Windows.Forms.TextBox()
        Me.PointerLabel = New System.Windows.Forms.Label()
        Me.HeaderBox = New System.Windows.Forms.TextBox()
        Me.DialogRB = New System.Windows.Forms.RadioButton()
        Me.NamesRB = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'ConvertButton
        '
        Me.ConvertButton.Location = New System.Drawing.Point(12, 38)
        Me.ConvertButton.Name = "ConvertButton"
        Me.ConvertButton.Size = New System.Drawing.Size(210, 23)
        Me.ConvertButton.TabIndex = 2
        Me.ConvertButton.Text = "Convert"
        Me.ConvertButton.UseVisualStyleBackColor = True
        '
        'OffsetBox
        '
        Me.OffsetBox.Location = New System.Drawing.Point(12, 12)
        Me.OffsetBox.Name = "OffsetBox"
        Me.OffsetBox.Size = New System.Drawing.Size(148, 20)
        Me.OffsetBox.TabIndex = 1
        Me.OffsetBox.Tag = ""
        Me.OffsetBox.Text = "Offset"
        '
        'PointerLabel
        '
        Me.PointerLabel.AutoSize = True
        Me.PointerLabel.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointerLabel.Location = New System.Drawing.Point(166, 14)
        Me.PointerLabel.Name = "PointerLabel"
        Me.PointerLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PointerLabel.Size = New System.Drawing.Size(56, 15)
        Me.PointerLabel.TabIndex = 3
        Me.PointerLabel.Text = "[XX XX]"
        Me.PointerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HeaderBox
        '
        Me.HeaderBox.Enabled = False
        Me.HeaderBox.Location = New System.Drawing.Point(3, 3)
        Me.HeaderBox.Name = "HeaderBox"
        Me.HeaderBox.Size = New System.Drawing.Size(55, 20)
        Me.HeaderBox.TabIndex = 4
        Me.HeaderBox.TabStop = False
        Me.HeaderBox.Text = "10"
        Me.HeaderBox.Visible = False
        '
        'DialogRB
        '
        Me.DialogRB.AutoSize = True
        Me.DialogRB.Checked = True
        Me.DialogRB.Location = New System.Drawing.Point(12, 67)
        Me.DialogRB.Name = "DialogRB"
        Me.DialogRB.Size = New System.Drawing.Size(55, 17)
        Me.DialogRB.TabIndex = 5
        Me.DialogRB.TabStop = True
        Me.DialogRB.Text = "Dialog"
        Me.DialogRB.UseVisualStyleBackColor = True
        '
        'NamesRB
        '
        Me.NamesRB.AutoSize = True
        Me.NamesRB.Location = New System.Drawing.Point(84, 67)
        Me.NamesRB.Name = "NamesRB"
        Me.NamesRB.Size = New System.Drawing.Size(138, 17)
        Me.NamesRB.TabIndex = 6
        Me.NamesRB.TabStop = True
        Me.NamesRB.Text = "Item/Enemy/PSI names"
        Me.NamesRB.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(234, 92)
        Me.Controls.Add(Me.OffsetBox)
        Me.Controls.Add(Me.NamesRB)
        Me.Controls.Add(Me.DialogRB)
        Me.Controls.Add(Me.HeaderBox)
        Me.Controls.Add(Me.PointerLabel)
        Me.Controls.Add(Me.ConvertButton)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 150)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "EB0 PointerCalc"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents OffsetBox As System.Windows.Forms.TextBox
    Friend WithEvents PointerLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderBox As System.Windows.Forms.TextBox
    Friend WithEvents DialogRB As System.Windows.Forms.RadioButton
    Friend WithEvents NamesRB As System.Windows.Forms.RadioButton

End Class
