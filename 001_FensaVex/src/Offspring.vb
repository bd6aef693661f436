Public Class Offspring

End Class
