''' <summary>
''' The login form under the name that ModMain and MFrm use.
''' </summary>
Public Class FrmLoginSimple
    Inherits FrmLogin
End Class
