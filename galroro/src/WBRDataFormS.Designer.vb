<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WBRDataFormS
    Inherits galroro.FrmDataWBrowser

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub
End Class
