''' <summary>
''' Returns today's date and the current time as text, using named Format styles.
''' </summary>
Module Module1

    Public Function getDate() As String
        Return Format(DateTime.Today, "Short Date")
    End Function
    Public Function getTime() As String
        Return Format(DateTime.Now, "Long Time")
    End Function

End Module
