''' <summary>
''' Groups two datasets, edit start and end strings, an MFrm and a shared flag.
''' </summary>
Public Class DataRowUpdating
    Friend OpRowsetGrid, OpRowsetGrid2 As WJGS.GSDataset
    Friend Shared NeedUpdateEditHdr As Boolean
    Friend EditStart, EditEnd As String
    Friend GridInFocus As MFrm
End Class
