Partial Public Class SQLDataDS
End Class
