''' <summary>
''' The splash screen: shown modally, it closes by itself as every FrmAutoClose does.
''' </summary>
Public Class FrmSplash2
    Inherits FrmAutoClose
End Class
