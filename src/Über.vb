''' <summary>
''' Declares the class Über with an empty body, adding no members.
''' </summary>
Public Class Über
End Class
