Module ModInI
    ''' <summary>
    ''' lpReturnedString must be filled in advance with nSize characters, e.g. Space(256) with nSize
    ''' 256. The result is the number of characters copied.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Int32, ByVal lpFileName As String) As Int32
    ''' <summary>
    ''' Nothing as lpString deletes the key; Nothing as lpKeyName deletes the whole section.
    ''' </summary>
    Friend Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Int32

End Module
