Public Class warn2

End Class
