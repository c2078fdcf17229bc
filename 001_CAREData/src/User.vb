Partial Public Class User


End Class
