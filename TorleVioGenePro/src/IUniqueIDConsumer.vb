''' <summary>
''' Requires implementers to provide a handler that takes a sender object and
''' PropertyNotifyEventArgs.
''' </summary>
Public Interface IUniqueIDConsumer
    Sub PropertyNotifyHandler(ByVal sender As [Object], ByVal e As PropertyNotifyEventArgs)
End Interface
