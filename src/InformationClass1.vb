Public Class InformationClass1

End Class
