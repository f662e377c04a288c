Public Class About

    Private Sub About_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        Close()
    End Sub

End Class
