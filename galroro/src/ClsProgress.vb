''' <summary>
''' Holds a shared Int32, Tm, one value common to all instances.
''' </summary>
Public Class ClsProgress
   Private Shared Tm As Int32

End Class
