''' <summary>
''' Declares the class with an empty body, so it adds no members or behaviour of its own.
''' </summary>
Public Class aboutSubPanel

End Class
