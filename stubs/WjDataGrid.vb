' Stand-in for the maker's WjDataGrid grid control, which can't be had: the plain DataGrid.
Namespace WjDataGrid

    Public Class WjDataGrid
        Inherits System.Windows.Forms.DataGrid
    End Class

End Namespace
