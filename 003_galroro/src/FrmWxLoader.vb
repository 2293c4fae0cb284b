Imports System.Windows.Forms.MessageBox

Partial Public Class FrmWxLoader

    '定义SplashForm变量
    Private splashForm As FrmSplash2

    Private doc0 As Xml.XmlDocument


    Private Sub BtnTryLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, so FormClosing handlers and Dispose of other open forms
    ''' do not run.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        End
    End Sub

    Private Sub BtnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RemoveDefaultItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
