' Stand-in for the Internet Explorer ActiveX browser (AxSHDocVw), a renderer that is not rebuilt:
' a plain control that shows nothing.
Namespace AxSHDocVw

    Public Class AxWebBrowser
        Inherits System.Windows.Forms.Control

        ''' <summary>The stand-in renders no page, so there is nothing to send to a printer.</summary>
        Public Sub Print()
        End Sub
    End Class

End Namespace
