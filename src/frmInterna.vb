''' <summary>
''' Declares the frmInterna form; its class body adds no behaviour.
''' </summary>
Public Class frmInterna

End Class
