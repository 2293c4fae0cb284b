''' <summary>
''' Simulates keystrokes through the user32 keybd_event function. Send raises a key-down event, then
''' a key-up event carrying KEYEVENTF_KEYUP, so the target sees one complete press of the given
''' virtual-key code. printTmplt's help button calls it. The class also declares print-screen and
''' Alt key codes and a kernel32 version query with its structure.
''' </summary>
Public Class KB
    Private Const KEYEVENTF_KEYUP As Integer = 2
    Private Const VK_SNAPSHOT As Integer = 44
    Private Const VK_MENU As Integer = 18
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Int32, ByVal dwExtraInfo As Int32)
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Long, ByVal dwExtraInfo As Long)
    Private Declare Function GetVersionExA Lib "kernel32" (ByVal lpVersionInformation As OSVERSIONINFO) As Int32
    ''' <summary>
    ''' Presses and releases the key with virtual-key code vk.
    ''' </summary>
    Friend Shared Sub Send(ByVal vk As Byte)
        keybd_event(vk, 0, 0, 0)
        keybd_event(vk, 0, KEYEVENTF_KEYUP, 0)
    End Sub
    Private Structure OSVERSIONINFO
        Dim dwOSVersionInfoSize As Int32
        Dim dwMajorVersion As Int32
        Dim dwMinorVersion As Int32
        Dim dwBuildNumber As Int32
        Dim dwPlatformId As Int32
        <VBFixedString(128)> Dim szCSDVersion As String
    End Structure

End Class
