Public Class SearchBird

End Class
