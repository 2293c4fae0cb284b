<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListViewUpDown
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Public WithEvents BtnDown As System.Windows.Forms.Button
    Public WithEvents BtnUp As System.Windows.Forms.Button
    Public WithEvents LstMain As System.Windows.Forms.ListView

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ListViewUpDown))
        Me.LstMain = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.BtnDown = New System.Windows.Forms.Button
        Me.BtnUp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LstMain
        '
        Me.LstMain.AccessibleDescription = resources.GetString("LstMain.AccessibleDescription")
        Me.LstMain.AccessibleName = resources.GetString("LstMain.AccessibleName")
        Me.LstMain.Alignment = CType(resources.GetObject("LstMain.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.LstMain.Anchor = CType(resources.GetObject("LstMain.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LstMain.BackgroundImage = CType(resources.GetObject("LstMain.BackgroundImage"), System.Drawing.Image)
        Me.LstMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.LstMain.Dock = CType(resources.GetObject("LstMain.Dock"), System.Windows.Forms.DockStyle)
        Me.LstMain.Enabled = CType(resources.GetObject("LstMain.Enabled"), Boolean)
        Me.LstMain.Font = CType(resources.GetObject("LstMain.Font"), System.Drawing.Font)
        Me.LstMain.FullRowSelect = True
        Me.LstMain.HideSelection = False
        Me.LstMain.ImeMode = CType(resources.GetObject("LstMain.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LstMain.LabelWrap = CType(resources.GetObject("LstMain.LabelWrap"), Boolean)
        Me.LstMain.Location = CType(resources.GetObject("LstMain.Location"), System.Drawing.Point)
        Me.LstMain.MultiSelect = False
        Me.LstMain.Name = "LstMain"
        Me.LstMain.RightToLeft = CType(resources.GetObject("LstMain.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LstMain.Size = CType(resources.GetObject("LstMain.Size"), System.Drawing.Size)
        Me.LstMain.TabIndex = CType(resources.GetObject("LstMain.TabIndex"), Integer)
        Me.LstMain.Text = resources.GetString("LstMain.Text")
        Me.LstMain.View = System.Windows.Forms.View.Details
        Me.LstMain.Visible = CType(resources.GetObject("LstMain.Visible"), Boolean)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = resources.GetString("ColumnHeader2.Text")
        Me.ColumnHeader2.TextAlign = CType(resources.GetObject("ColumnHeader2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader2.Width = CType(resources.GetObject("ColumnHeader2.Width"), Integer)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
        Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
        '
        'BtnDown
        '
        Me.BtnDown.AccessibleDescription = resources.GetString("BtnDown.AccessibleDescription")
        Me.BtnDown.AccessibleName = resources.GetString("BtnDown.AccessibleName")
        Me.BtnDown.Anchor = CType(resources.GetObject("BtnDown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BtnDown.BackgroundImage = CType(resources.GetObject("BtnDown.BackgroundImage"), System.Drawing.Image)
        Me.BtnDown.Dock = CType(resources.GetObject("BtnDown.Dock"), System.Windows.Forms.DockStyle)
        Me.BtnDown.Enabled = CType(resources.GetObject("BtnDown.Enabled"), Boolean)
        Me.BtnDown.FlatStyle = CType(resources.GetObject("BtnDown.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BtnDown.Font = CType(resources.GetObject("BtnDown.Font"), System.Drawing.Font)
        Me.BtnDown.Image = CType(resources.GetObject("BtnDown.Image"), System.Drawing.Image)
        Me.BtnDown.ImageAlign = CType(resources.GetObject("BtnDown.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BtnDown.ImageIndex = CType(resources.GetObject("BtnDown.ImageIndex"), Integer)
        Me.BtnDown.ImeMode = CType(resources.GetObject("BtnDown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BtnDown.Location = CType(resources.GetObject("BtnDown.Location"), System.Drawing.Point)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.RightToLeft = CType(resources.GetObject("BtnDown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BtnDown.Size = CType(resources.GetObject("BtnDown.Size"), System.Drawing.Size)
        Me.BtnDown.TabIndex = CType(resources.GetObject("BtnDown.TabIndex"), Integer)
        Me.BtnDown.Text = resources.GetString("BtnDown.Text")
        Me.BtnDown.TextAlign = CType(resources.GetObject("BtnDown.TextAlign"), System.Drawing.ContentAlignment)
        Me.BtnDown.Visible = CType(resources.GetObject("BtnDown.Visible"), Boolean)
        '
        'BtnUp
        '
        Me.BtnUp.AccessibleDescription = resources.GetString("BtnUp.AccessibleDescription")
        Me.BtnUp.AccessibleName = resources.GetString("BtnUp.AccessibleName")
        Me.BtnUp.Anchor = CType(resources.GetObject("BtnUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BtnUp.BackgroundImage = CType(resources.GetObject("BtnUp.BackgroundImage"), System.Drawing.Image)
        Me.BtnUp.Dock = CType(resources.GetObject("BtnUp.Dock"), System.Windows.Forms.DockStyle)
        Me.BtnUp.Enabled = CType(resources.GetObject("BtnUp.Enabled"), Boolean)
        Me.BtnUp.FlatStyle = CType(resources.GetObject("BtnUp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BtnUp.Font = CType(resources.GetObject("BtnUp.Font"), System.Drawing.Font)
        Me.BtnUp.Image = CType(resources.GetObject("BtnUp.Image"), System.Drawing.Image)
        Me.BtnUp.ImageAlign = CType(resources.GetObject("BtnUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BtnUp.ImageIndex = CType(resources.GetObject("BtnUp.ImageIndex"), Integer)
        Me.BtnUp.ImeMode = CType(resources.GetObject("BtnUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BtnUp.Location = CType(resources.GetObject("BtnUp.Location"), System.Drawing.Point)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.RightToLeft = CType(resources.GetObject("BtnUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BtnUp.Size = CType(resources.GetObject("BtnUp.Size"), System.Drawing.Size)
        Me.BtnUp.TabIndex = CType(resources.GetObject("BtnUp.TabIndex"), Integer)
        Me.BtnUp.Text = resources.GetString("BtnUp.Text")
        Me.BtnUp.TextAlign = CType(resources.GetObject("BtnUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.BtnUp.Visible = CType(resources.GetObject("BtnUp.Visible"), Boolean)
        '
        'ListViewUpDown
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.BtnDown)
        Me.Controls.Add(Me.BtnUp)
        Me.Controls.Add(Me.LstMain)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ListViewUpDown"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ResumeLayout(False)

    End Sub

End Class
