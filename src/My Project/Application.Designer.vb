Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The program starts with Form1 as its main window.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SimpleKey.Form1
        End Sub

    End Class

End Namespace
