''' <summary>
''' Declares the frmTransport form; its class body adds no behaviour.
''' </summary>
Public Class frmTransport

End Class
