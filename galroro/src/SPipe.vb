Public Class SPipe
    ''' <summary>
    ''' 51200 = 50 * 1024 bytes.
    ''' </summary>
    Public Const BufferSize As Long = 51200  '<=64k Buffer Size
    Private Shared tm As Integer
    ''' <summary>
    ''' Shared, so one pair of buffers serves the whole process and two transfers at once would
    ''' overwrite each other.
    ''' </summary>
    Private Shared OutBuffer(0 To BufferSize - 1) As Byte
    Private Shared InBuffer(0 To BufferSize - 1) As Byte
    Public Shared NamePipe As Integer         ' Set this variable to the value returned by CreateNamePipe.
    ' In a client application, set it to the value returned by CreateFile.
    Public Shared PipeName As String          ' Indentifies the pipe in calls to CreateFile
    Public Shared HshForm As Hashtable 'key=instanceID val=dialoguid
    Public Shared MForm As MFrm 'default ManageCloseup Form() AOT assign within Initialize()
    Public Shared ErrorCode As Integer        ' Error code value returned by NamePipe
    Public Shared Sub ErrResp(ByVal message As String)

    End Sub
End Class
