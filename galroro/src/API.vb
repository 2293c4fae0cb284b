' Declares native entry points and the constants and structures they take. These cover zlib
' compression, gzip file and CRC routines from zlibwapi.dll, routines in wjsock.dll, and Win32
' calls for windows, idle time, mutexes and named pipes. Buffers cross to native code as a ByRef
' Byte, so the callee receives an address. Handles come back as plain Int32 values that the caller
' keeps and must close with the matching close call.
Imports System

Module api
    ''' <summary>
    ''' zlib compress: destlen goes in as the room in destbuf and comes back as the compressed
    ''' length, and a return of 0 means success; passing a byte array's first element ByRef hands
    ''' over the whole buffer.
    ''' </summary>
    Declare Function compress Lib "zlibwapi.dll" (ByRef destbuf As Byte, ByRef destlen As Int32, ByRef srcbuf As Byte, ByVal srcsiz As Int32) As Int32
    ''' <summary>
    ''' destlen must already hold room for all of the uncompressed data, and it comes back as the
    ''' number of bytes written.
    ''' </summary>
    Declare Function uncompress Lib "zlibwapi.dll" (ByRef destbuf As Byte, ByRef destlen As Int32, ByRef srcbuf As Byte, ByVal srcsiz As Int32) As Int32
    ''' <summary>
    ''' The Int32 result is the gzip file handle that gzread, gzwrite and gzclose take; each open
    ''' ends in gzclose.
    ''' </summary>
    Declare Function gzopen Lib "zlibwapi.dll" (ByVal ff As String, ByVal mm As String) As Int32
    Declare Function gzread Lib "zlibwapi.dll" (ByVal hfile As Int32, ByRef buf As Byte, ByVal Ln As Int32) As Int32
    Declare Function gzwrite Lib "zlibwapi.dll" (ByVal hfile As Int32, ByRef buf As Byte, ByVal Ln As Int32) As Int32
    Declare Function gzclose Lib "zlibwapi.dll" (ByVal hfile As Int32) As Int32
    ''' <summary>
    ''' Gives the largest size compress can produce for jj source bytes, which is the size to
    ''' allocate for destbuf.
    ''' </summary>
    Declare Function compressBound Lib "zlibwapi.dll" (ByVal jj As Int32) As Int32
    ''' <summary>
    ''' Extends a running checksum jj over Ln bytes; pass 0 to start, then feed the result back in
    ''' to continue over more data.
    ''' </summary>
    Declare Function crc32 Lib "zlibwapi.dll" (ByVal jj As Int32, ByRef jj2 As Byte, ByVal Ln As Int32) As UInt32
    ''' <summary>
    ''' The ByRef Int32 arguments give the native code an address, so lndown and lnHead are written
    ''' back by the call.
    ''' </summary>
    Declare Function dohttp Lib "wjsock.dll" (ByVal host As String, ByVal path As String, ByVal port As Int32, ByVal auth As String, ByVal extHead As String, ByRef bufpost As Byte, ByVal lnpost As Int32, ByRef buf As Byte, ByVal lnbuf As Int32, ByRef lndown As Int32, ByRef lnHead As Int32, ByVal fsave As String) As Int32
    Declare Function scrypt Lib "wjsock.dll" (ByRef xx As Byte, ByVal mode As Int32, ByVal ln As Int32, ByRef lnout As Int32, ByRef key As Int32) As Int32
    Declare Function scrypt2 Lib "wjsock.dll" (ByRef xx As Byte, ByVal mode As Int32, ByVal key As Int32, ByRef lnout As Int32, ByRef lnkey As Int32) As Int32

    Public Declare Function GetForegroundWindow Lib "user32" Alias "GetForegroundWindow" () As Integer
    Public Declare Function FlashWindow Lib "user32" Alias "FlashWindow" (ByVal HWND As IntPtr, ByVal bInvert As Integer) As Integer
    Public Declare Function IsIconic Lib "user32 " Alias "IsIconic" (ByVal HWND As IntPtr) As Integer
    ''' <summary>
    ''' cbSize must be set to the structure's size, 8 bytes, before the call; GetTickCount() minus
    ''' dwTime is then the idle time, for example 95000 - 35000 = 60000 ms.
    ''' </summary>
    Public Declare Function GetLastInputInfo Lib "user32" (ByRef LASTINPUTINFO As LASTINPUTINFO) As Boolean
    Public Declare Function GetTickCount Lib "kernel32" () As Integer
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function OpenMutex Lib "kernel32" Alias "OpenMutexA" (ByVal dwDesiredAccess As Integer, ByVal binherithandle As Integer, ByVal lpname As String) As Integer
    Public Declare Function CreateMutex Lib "kernel32" Alias "CreateMutexA" (ByRef SecurityAttributes As SECURITY_ATTRIBUTES, ByVal InitialOwner As Integer, ByVal lpname As String) As Integer
    Public Declare Function ReleaseMutex Lib "kernel32.dll" (ByVal hMutex As Integer) As Integer
    Declare Function CreateNamedPipe Lib "kernel32" Alias "CreateNamedPipeA" (ByVal lpName As String, ByVal dwOpenMode As Integer, ByVal dwPipeMode As Integer, ByVal nMaxInstances As Integer, ByVal nOutBufferSize As Integer, ByVal nInBufferSize As Integer, ByVal nDefaultTimeOut As Integer, ByVal lpSecurityAttributes As Integer) As Integer
    ''' <summary>
    ''' Can return 0 while a client is already attached; GetLastError then gives
    ''' ERROR_PIPE_CONNECTED, which counts as connected.
    ''' </summary>
    Declare Function ConnectNamedPipe Lib "kernel32" (ByVal hNamedPipe As Integer, ByVal lpOverlapped As Integer) As Integer
    Declare Function ReadFile Lib "kernel32" (ByVal hFile As Integer, ByRef lpBuffer As Byte, ByVal nNumberOfBytesToRead As Integer, ByRef lpNumberOfBytesRead As Integer, ByVal lpOverlapped As Integer) As Integer
    Declare Function WriteFile Lib "kernel32" (ByVal hFile As Integer, ByRef lpBuffer As Byte, ByVal nNumberOfBytesToWrite As Integer, ByRef lpNumberOfBytesWritten As Integer, ByVal lpOverlapped As Integer) As Integer
    Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
    Declare Function WaitNamedPipe Lib "kernel32" Alias "WaitNamedPipeA" (ByVal lpNamedPipeName As String, ByVal nTimeOut As Integer) As Integer
    Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" (ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As Integer, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As Integer) As Integer
    Declare Function DisconnectNamedPipe Lib "kernel32" (ByVal hNamedPipe As Integer) As Integer
    Declare Function GetLastError Lib "kernel32" () As Integer

    Public Structure LASTINPUTINFO ' Contains time of last input
        Dim cbSize As Integer
        Dim dwTime As Integer ' ticks since window started
    End Structure
    Public Structure SECURITY_ATTRIBUTES
        Dim nLength As Integer
        Dim lpSecurityDescriptor As Integer
        Dim bInheritHandle As Integer
    End Structure

    Public Const STANDARD_RIGHTS_REQUIRED = &HF0000
    ' Currently defined Access Rights for Mutexes
    Public Const SYNCHRONIZE = &H100000
    Public Const MUTANT_QUERY_STATE = &H1
    ''' <summary>
    ''' &amp;HF0000 Or &amp;H100000 Or &amp;H1 = &amp;H1F0001, the same value as MUTEX_ALL_ACCESS.
    ''' </summary>
    Public Const MUTANT_ALL_ACCESS = (STANDARD_RIGHTS_REQUIRED Or SYNCHRONIZE Or MUTANT_QUERY_STATE)


    Public Const MUTEX_ALL_ACCESS = &H1F0001
    Public Const WM_SETTEXT = &HC
    ''' <summary>
    ''' Duplex is inbound 1 Or outbound 2 = 3; a blocking message pipe read as messages uses 4 Or 2
    ''' Or 0 = 6.
    ''' </summary>
    Public Const PIPE_ACCESS_DUPLEX = &H3
    Public Const PIPE_ACCESS_INBOUND = &H1
    Public Const PIPE_ACCESS_OUTBOUND = &H2
    Public Const PIPE_CLIENT_END = &H0
    Public Const PIPE_NOWAIT = &H1
    Public Const PIPE_READMODE_BYTE = &H0
    Public Const PIPE_READMODE_MESSAGE = &H2
    Public Const PIPE_SERVER_END = &H1
    Public Const PIPE_TYPE_BYTE = &H0
    Public Const PIPE_TYPE_MESSAGE = &H4
    Public Const PIPE_UNLIMITED_INSTANCES = 255
    Public Const PIPE_WAIT = &H0
    Public Const FILE_SHARE_READ = &H1
    Public Const FILE_SHARE_WRITE = &H2
    ''' <summary>
    ''' As VB Integer literals these high-bit values are negative (&amp;H80000000 is -2147483648),
    ''' the bit pattern CreateFile expects; combine them with Or.
    ''' </summary>
    Public Const GENERIC_READ = &H80000000
    Public Const GENERIC_WRITE = &H40000000
    Public Const GENERIC_EXECUTE = &H20000000
    Public Const GENERIC_ALL = &H10000000
    Public Const OPEN_EXISTING = 3
    Public Const ERROR_PIPE_BUSY = 231&
    Public Const ERROR_PIPE_CONNECTED = 535&
    Public Const ERROR_PIPE_LISTENING = 536&
    Public Const ERROR_PIPE_NOT_CONNECTED = 233&
    Public Const ERROR_NO_DATA = 232&
    ''' <summary>
    ''' CreateFile and CreateNamedPipe return -1, not 0, on failure.
    ''' </summary>
    Public Const INVALID_HANDLE_VALUE = -1
    ''' <summary>
    ''' Windows virtual-key codes: F1 is &amp;H70, so F2 is &amp;H71, F6 is &amp;H75, F11 is
    ''' &amp;H7A and F12 is &amp;H7B.
    ''' </summary>
    Public Const VK_F2 = &H71
    Public Const VK_F6 = &H75
    Public Const VK_F11 = &H7A
    Public Const VK_F12 = &H7B

End Module
