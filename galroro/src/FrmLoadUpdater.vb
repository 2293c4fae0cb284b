''' <summary>
''' A form adding nothing to FrmAutoClose; all its behavior is inherited.
''' </summary>
Public Class FrmLoadUpdater
    Inherits FrmAutoClose
End Class
