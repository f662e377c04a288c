Public Class eula

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        Close()
    End Sub

End Class
