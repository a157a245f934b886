Public Class recargas
    Inherits Form
End Class
