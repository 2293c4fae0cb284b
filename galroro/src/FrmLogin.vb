' Login form whose outcome callers read through GetLoginResult. It returns m_LoginResult as
' stored, or Nothing if no value was assigned. Handlers are bound to the timer, the server combo
' box and the login and cancel buttons. The shared constructor runs InterfaceMTC.Startup once
' before the class is first used.
Imports System.Xml
Imports System.Windows.Forms

Public Class FrmLogin

    Dim m_Cookie As String
    Dim m_UserVerified As Boolean

    Dim m_GbCoreReady As Boolean
    Dim m_UserInfoXml As XmlElement
    Dim m_ReturnStringBuilder As Hashtable

    ''' <summary>
    ''' One As clause covers both names, so each is a String.
    ''' </summary>
    Dim m_LoginUrl, m_SysMsgUrl As String
    Friend m_CfgFilePath As String

    ''' <summary>
    ''' WithEvents lets the Handles Timer1.Tick clause attach, and a new timer assigned here takes
    ''' over the handler.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Dim m_LoginResult As String

    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

    Friend Function GetLoginResult() As String
        Return m_LoginResult
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub CmbServerDom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbServerDom.SelectedIndexChanged

    End Sub

    Private Sub BtnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogin.Click

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

    End Sub

    Private Sub TxtServerUrl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CmbServerCat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CmbServerDom_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbServerDom.Format

    End Sub

End Class
