Partial Public Class Feed
End Class
