Public Class SpecialContactInfo

End Class
