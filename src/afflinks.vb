Public Class afflinks

End Class
