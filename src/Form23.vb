''' <summary>
''' Declares public class Form23 with no fields, methods or handlers.
''' </summary>
Public Class Form23

End Class
