<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eula
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(360, 180)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Simple Key - End User Licence Agreement" & vbCrLf & vbCrLf &
            "Simple Key is free to use, for private and commercial purposes." & vbCrLf & vbCrLf &
            "It is provided as is, without warranty of any kind, express or implied. In no event shall " &
            "its authors be liable for any claim, damages or other liability arising from the use of it."
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(154, 202)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(75, 25)
        Me.OK.TabIndex = 1
        Me.OK.Text = "OK"
        '
        'eula
        '
        Me.AcceptButton = Me.OK
        Me.ClientSize = New System.Drawing.Size(384, 239)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "eula"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "E.U.L.A"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
End Class
