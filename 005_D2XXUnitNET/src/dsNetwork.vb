Partial Public Class dsNetwork
End Class
