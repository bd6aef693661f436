' The answer of the live basketing service, as Do_WebRequestBasketing deserialises it.
Public Class jsonImageArray
    Public Property files As List(Of jsonImage)
End Class

Public Class jsonImage
    Public Property content As String
End Class
