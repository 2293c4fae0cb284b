Option Strict Off
Option Explicit On
Partial Class FrmLoadUpdater
#Region "Windows 窗体设计器生成的代码 "
	Inherits FrmAutoClose
	
	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer
	
#End Region 
End Class
