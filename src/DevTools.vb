''' <summary>
''' Declares DevTools, which Form1's address bar opens when the "about:dev" command is entered.
''' </summary>
Public Class DevTools

End Class
