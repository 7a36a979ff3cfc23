''' <summary>
''' Declares the help form class; this file adds no members or handlers.
''' </summary>
Public Class help

End Class
