' Holds a grid-style dialog's state: a line width, cancel and change flags, an initial number and
' a snapshot folder path. Its Button2 click and closing handlers do nothing.
Imports System 
Imports System.Windows.Forms 


Partial Public Class DlgGridStyle
    Inherits System.Windows.Forms.Form

    Private LineWidth As Single 'lnwidth
    Private IsCancel As Boolean   'cancel or not
    Private IsChanged As Boolean 'changed in inner
    Private InitNum As Integer   'init num

    Friend SnapFolderPath As String

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

   
End Class
