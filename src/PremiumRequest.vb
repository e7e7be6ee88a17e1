''' <summary>
''' Declares a class that holds no members of its own.
''' </summary>
Public Class PremiumRequest

End Class
