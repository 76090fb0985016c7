Partial Public Class dsLists

End Class
