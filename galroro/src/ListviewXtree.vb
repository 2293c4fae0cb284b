' Extends BaseXTree with three Friend hashtables and an empty, overridable EditListItem handler.
Imports System.Windows.Forms
Public Class ListviewXtree
    Inherits BaseXTree
    Friend HshConvert, HshRdOnly, HshHidden As Collections.Hashtable
    Protected Overridable Sub EditListItem(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
