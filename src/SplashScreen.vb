''' <summary>
''' Declares a class that cannot be inherited and defines no members.
''' </summary>
Public NotInheritable Class SplashScreen


End Class
