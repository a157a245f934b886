Public Class cobro
    Inherits Form
End Class
