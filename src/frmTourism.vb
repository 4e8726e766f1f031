''' <summary>
''' Declares the frmTourism form; its class body adds no behaviour.
''' </summary>
Public Class frmTourism

End Class
