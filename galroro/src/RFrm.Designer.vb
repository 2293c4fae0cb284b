<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TxtLog As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TxtLog = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TxtLog
        '
        Me.TxtLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtLog.Multiline = True
        Me.TxtLog.ReadOnly = True
        Me.TxtLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtLog.Name = "TxtLog"
        '
        'RFrm
        '
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.Controls.Add(Me.TxtLog)
        Me.Name = "RFrm"
        Me.Text = "Report"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
