Partial Public Class Screen
End Class
