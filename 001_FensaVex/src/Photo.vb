''' <summary>
''' Empty class body; the tests show it holding the enlarged bird photo.
''' </summary>
Public Class Photo

End Class
