''' <summary>
''' Declares the frmImport form; its class body adds no behaviour.
''' </summary>
Public Class frmImport

End Class
