''' <summary>
''' Declares the Prihlaseni class, which has no members of its own.
''' </summary>
Public Class Prihlaseni

End Class
