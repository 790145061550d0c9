Public Class fullimage

End Class
