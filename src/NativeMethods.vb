' Wraps Win32 calls: volume mute, up and down are posted as WM_APPCOMMAND messages to a given
' window, alongside declarations for debugger detection and caret hiding.
Imports System.Runtime.InteropServices

Friend NotInheritable Class NativeMethods
    ''' <summary>
    ''' App command numbers sit in the high word of lParam, so each constant is its command number
    ''' shifted left sixteen bits.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    Private Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    Private Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000
    Private Const WM_APPCOMMAND As Integer = &H319

    Friend Shared Sub SpeakerUp(WindowHandle As IntPtr)
        ' The same handle goes in wParam as the window the command comes from; the return value is
        ' ignored.
        SendMessageW(WindowHandle, WM_APPCOMMAND, WindowHandle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub
    Friend Shared Sub SpeakerDown(WindowHandle As IntPtr)
        SendMessageW(WindowHandle, WM_APPCOMMAND, WindowHandle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    Friend Shared Sub Mute(WindowHandle As IntPtr)
        SendMessageW(WindowHandle, WM_APPCOMMAND, WindowHandle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
    End Sub

    <DllImport("kernel32.dll")>
    Friend Shared Function CheckRemoteDebuggerPresent(hProcess As IntPtr, ByRef isDebuggerPresent As Boolean) As Boolean
    End Function

    <DllImport("user32.dll")>
    Friend Shared Function SendMessageW(hWnd As IntPtr, Msg As Integer, wParam As IntPtr, lParam As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' Hides the caret of the window given by hWnd.
    ''' </summary>
    <DllImport("user32")>
    Friend Shared Function HideCaret(hWnd As IntPtr) As Boolean
    End Function
End Class
