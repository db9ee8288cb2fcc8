''' <summary>
''' Declares an empty class with no members of its own that no other class can inherit from.
''' </summary>
Public NotInheritable Class SplashScreen

End Class
