''' <summary>
''' Declares public class ReportClient with no fields, methods or handlers.
''' </summary>
Public Class ReportClient

End Class
