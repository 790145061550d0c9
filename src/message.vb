Public Class message

End Class
