''' <summary>
''' Defines the application type by deriving from Windows.Application, adding no members.
''' </summary>
Class Application
    Inherits Windows.Application
End Class
