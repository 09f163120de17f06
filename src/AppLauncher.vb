''' <summary>
''' Declares the AppLauncher class; no members, events or behavior are defined in this declaration.
''' </summary>
Public Class AppLauncher

End Class
