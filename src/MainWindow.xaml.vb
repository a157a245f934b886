''' <summary>
''' Declares the main window class, which defines no members or behavior.
''' </summary>
Class MainWindow
End Class
