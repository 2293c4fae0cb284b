''' <summary>
''' The progress window (ModMain.ProgressForm).
''' </summary>
Public Class FrmProgress
    Inherits System.Windows.Forms.Form
End Class
