Partial Public Class dsRepBullSelection
End Class
