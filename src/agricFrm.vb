''' <summary>
''' Empty form class, with no members or event handlers defined here.
''' </summary>
Public Class agricFrm

End Class
