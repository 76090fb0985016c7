''' <summary>
''' Exposes one project-wide clGPCommonMain reference through a public module field.
''' </summary>
Module modGeneral
    Public varGPMain As clGPCommonMain
End Module
