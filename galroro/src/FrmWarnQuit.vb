' Declares an empty Windows Forms class named FrmWarnQuit.
Imports System.Windows.Forms


Public Class FrmWarnQuit
End Class
