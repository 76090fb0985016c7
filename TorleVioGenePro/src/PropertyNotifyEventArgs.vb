''' <summary>
''' The event data that IUniqueIDConsumer.PropertyNotifyHandler takes.
''' </summary>
Public Class PropertyNotifyEventArgs
    Inherits EventArgs
End Class
