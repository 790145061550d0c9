Public Class display

End Class
