''' <summary>
''' The user32 window-style calls MyRender makes to draw the menus slightly translucent. Windows has
''' them; elsewhere there is no user32, so they do nothing and return 0 and the menus stay opaque.
''' ShellExecute opens the program's links and Help.
''' </summary>
Public Class WinAPI

    Private Declare Function GetWindowLongUser32 Lib "user32" Alias "GetWindowLongA" (ByVal hWnd As IntPtr, ByVal nIndex As Integer) As Integer
    Private Declare Function SetWindowLongUser32 Lib "user32" Alias "SetWindowLongA" (ByVal hWnd As IntPtr, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Private Declare Function SetLayeredWindowAttributesUser32 Lib "user32" Alias "SetLayeredWindowAttributes" (ByVal hWnd As IntPtr, ByVal crKey As Integer, ByVal bAlpha As Byte, ByVal dwFlags As Integer) As Integer

    Private Shared ReadOnly NaWindowsu As Boolean = Environment.OSVersion.Platform = PlatformID.Win32NT

    Public Shared Function GetWindowLong(ByVal hWnd As IntPtr, ByVal nIndex As Integer) As Integer
        If Not NaWindowsu Then Return 0
        Return GetWindowLongUser32(hWnd, nIndex)
    End Function

    Public Shared Function SetWindowLong(ByVal hWnd As IntPtr, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
        If Not NaWindowsu Then Return 0
        Return SetWindowLongUser32(hWnd, nIndex, dwNewLong)
    End Function

    Public Shared Function SetLayeredWindowAttributes(ByVal hWnd As IntPtr, ByVal crKey As Integer, ByVal bAlpha As Integer, ByVal dwFlags As Integer) As Integer
        If Not NaWindowsu Then Return 0
        Return SetLayeredWindowAttributesUser32(hWnd, crKey, CByte(bAlpha), dwFlags)
    End Function

    ''' <summary>
    ''' Opens a page, mail link or file with the program the desktop gives it: the Windows shell through
    ''' Process.Start; elsewhere Mono's Process.Start can't open a link, so xdg-open does.
    ''' </summary>
    Public Shared Sub ShellExecute(ByVal target As String)
        If NaWindowsu Then Process.Start(target) Else Process.Start("xdg-open", """" & target & """")
    End Sub

End Class
