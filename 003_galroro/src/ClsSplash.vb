Imports System.Windows.Forms
Public Class ClsSplash
    Friend mode As Int32

End Class
