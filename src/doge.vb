''' <summary>
''' Declares public class doge with no fields, methods or handlers.
''' </summary>
Public Class doge

End Class
