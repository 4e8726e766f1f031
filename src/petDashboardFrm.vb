''' <summary>
''' Declares the petDashboardFrm form; its class body adds no behaviour.
''' </summary>
Public Class petDashboardFrm

End Class
