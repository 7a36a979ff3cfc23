''' <summary>
''' Declares the form class; this file adds no members or handlers.
''' </summary>
Public Class ClickbankPromoForm

End Class
