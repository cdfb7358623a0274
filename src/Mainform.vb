Public Class Mainform

End Class
