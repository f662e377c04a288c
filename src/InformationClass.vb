Public Class InformationClass

    ''' <summary>
    ''' The folder the program runs from.
    ''' </summary>
    Public ReadOnly Property AppDirectory() As String
        Get
            Return Application.StartupPath
        End Get
    End Property

End Class
