' Wraps a Win32 cursor handle, which may be animated, loaded from a file, a module resource or an
' existing handle. Each load path sets hCur, then runs evaluateFrames to count frames by probing
' DrawIconEx, then createCursor to wrap the handle in a Windows Forms Cursor. Frame and Step pick
' the frame that Draw renders through the Graphics' device context. The instance owns hCur and
' m_cursor, and clearCursor, called by Load and Dispose, destroys both.
Imports System
Imports System.Runtime.InteropServices

Public Class AniCursor

   ' methods needed for animated cursor support
   Private Declare Function DrawIconEx Lib "user32" (ByVal hDC As IntPtr, ByVal xLeft As Integer, ByVal yTop As Integer, ByVal hIcon As IntPtr, ByVal cxWidth As Integer, ByVal cyWidth As Integer, ByVal istepIfAniCur As Integer, ByVal hbrFlickerFreeDraw As IntPtr, ByVal diFlags As Integer) As Integer
   Private Declare Auto Function LoadImage Lib "user32" (ByVal hInst As IntPtr, ByVal lpsz As String, ByVal uType As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As IntPtr
   Private Declare Auto Function LoadImage Lib "user32" (ByVal hInst As IntPtr, ByVal lpsz As Integer, ByVal uType As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As IntPtr
   Private Declare Function CopyImage Lib "user32" (ByVal handle As IntPtr, ByVal uType As Integer, ByVal cxDesired As Integer, ByVal cyDesired As Integer, ByVal uFlags As Integer) As IntPtr
   Private Declare Function DestroyCursor Lib "user32" (ByVal hCursor As IntPtr) As Integer


   Private Const IMAGE_BITMAP As Integer = 0
   Private Const IMAGE_ICON As Integer = 1
   Private Const IMAGE_CURSOR As Integer = 2
   Private Const LR_DEFAULTCOLOR As Integer = 0
   Private Const LR_MONOCHROME As Integer = 1
   Private Const LR_COLOR As Integer = 2
   Private Const LR_COPYRETURNORG As Integer = 4
   Private Const LR_COPYDELETEORG As Integer = 8
   Private Const LR_LOADFROMFILE As Integer = 16
   Private Const LR_LOADTRANSPARENT As Integer = 32
   Private Const LR_DEFAULTSIZE As Integer = 64
   Private Const LR_LOADMAP3DCOLORS As Integer = 4096
   Private Const LR_CREATEDIBSECTION As Integer = 8192
   Private Const LR_COPYFROMRESOURCE As Integer = 16384
   ' values of the dwFlag parameter for the DrawIconEx() function
   Private Const DI_MASK As Integer = 1
   Private Const DI_IMAGE As Integer = 2
   Private Const DI_NORMAL As Integer = 3
   Private Const DI_COMPAT As Integer = 4
   Private Const DI_DEFAULTSIZE As Integer = 8

   ' clone method
   Public Function Clone() As Object
      Dim copy As AniCursor
      If hCur <> IntPtr.Zero Then
         ' Zero sizes make CopyImage keep the original size, so the copy gets its own handle that
         ' it can destroy without touching this one.
         Dim copyCur As IntPtr = CopyImage(hCur, IMAGE_CURSOR, 0, 0, LR_DEFAULTCOLOR)
         copy = New AniCursor(copyCur)
      Else
         copy = New AniCursor()
      End If
      Return copy
   End Function

   ' GetHCursor property
   Private hCur As IntPtr = IntPtr.Zero
   Public ReadOnly Property Handle() As IntPtr
      Get
         Return hCur
      End Get
   End Property

   Private m_cursor As Cursor = Nothing
   Public ReadOnly Property Cursor() As Cursor
      Get
         Return m_cursor
      End Get
   End Property

   ' FrameCount property
   Private m_frameCount As Integer = 0
   Public ReadOnly Property FrameCount() As Integer
      Get
         Return m_frameCount
      End Get
   End Property

   ' Step method
   Public Sub [Step]()
      ' Wraps to zero after the last frame; for example, with 3 frames the sequence is 0, 1, 2, 0.
      ' If FrameCount is 0 it stays at 0.
      m_frame += 1
      If m_frame >= m_frameCount Then
         m_frame = 0
      End If
   End Sub

   ' Frame property
   Private m_frame As Integer = 0
   Public Property Frame() As Integer
      Get
         Return m_frame
      End Get
      Set(ByVal Value As Integer)
         ' When FrameCount is 0 no value passes, so every assignment throws.
         If value < 0 OrElse value >= m_frameCount Then
            Throw New ArgumentException("Frame must be between 0 and FrameCount-1", "Frame")
         Else
            m_frame = value
         End If
      End Set
   End Property

   ' Draw methods
   Public Sub Draw(ByVal gfx As System.Drawing.Graphics, ByVal x As Integer, ByVal y As Integer)
      Draw(gfx, x, y, 0, 0, False)
   End Sub

   Public Sub Draw(ByVal gfx As System.Drawing.Graphics, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal stretch As Boolean)
      ' Zero width and height make DrawIconEx use the cursor's own size, so a requested size only
      ' counts when stretching.
      If Not stretch Then
         width = 0
         height = 0
      End If
      ' The device context must be released before the Graphics is used again, so the release
      ' always follows the draw.
      Dim hDC As IntPtr = gfx.GetHdc()
      ' m_frame selects the animation step; static cursors ignore it.
      DrawIconEx(hDC, x, y, hCur, width, height, m_frame, IntPtr.Zero, DI_NORMAL)
      gfx.ReleaseHdc(hDC)
   End Sub

   Public Sub Draw(ByVal gfx As System.Drawing.Graphics, ByVal rect As System.Drawing.Rectangle, ByVal stretch As Boolean)
      Draw(gfx, rect.X, rect.Y, rect.Width, rect.Height, stretch)
   End Sub

   ' load a cursor
   Public Sub Load(ByVal fileName As String)
      ' Freeing the old handle and Cursor first means a failed load leaves no image behind, and
      ' Cursor returns Nothing.
      clearCursor()
      ' user32 is Windows only; elsewhere the system's wait cursor stands in for the animation.
      If Environment.OSVersion.Platform <> PlatformID.Win32NT Then
         m_cursor = Cursors.WaitCursor
         Return
      End If
      ' With LR_LOADFROMFILE, fileName is treated as a path, and the module instance passed
      ' alongside it is not used to find the image.
      hCur = LoadImage(Marshal.GetHINSTANCE(Me.GetType().Module), fileName, IMAGE_CURSOR, 0, 0, LR_LOADFROMFILE)
      If hCur <> IntPtr.Zero Then
         evaluateFrames()
         createCursor()
      End If
   End Sub

   ' find out the number of frames in an animated cursor
   Private Sub evaluateFrames()
      ' The frame position is reset so it stays valid for the new count.
      m_frameCount = 0
      m_frame = 0
      ' temporary bitmap & graphics context
      Dim bmp As New Bitmap(128, 128)
      Dim g As Graphics = Graphics.FromImage(bmp)
      Dim dc As IntPtr = g.GetHdc()
      ' this is not really documented, but apparently calling
      ' DrawIconEx() with an invalid frame number returns zero
      Dim ret As Integer = 1
      ' Probing an impossible index first tells the two kinds apart: if this draw succeeds, the
      ' index was ignored and the loop is skipped.
      If DrawIconEx(dc, 0, 0, hCur, 0, 0, Integer.MaxValue, IntPtr.Zero, DI_NORMAL) <> 0 Then
         ' A static cursor ignores the frame index, so it is counted as one frame.
         m_frameCount = 1
         ret = 0
      End If
      ' Counts upward from index 0 until a draw fails; for a 3-frame cursor, indices 0, 1 and 2
      ' succeed and 3 fails, giving 3.
      While ret <> 0
         ret = DrawIconEx(dc, 0, 0, hCur, 0, 0, m_frameCount, IntPtr.Zero, DI_NORMAL)
         If ret <> 0 Then
            m_frameCount += 1
         End If
      End While
      g.ReleaseHdc(dc)
      g.Dispose()
      bmp.Dispose()
   End Sub

   ' create the Cursor obhect from the handle
   Private Sub createCursor()
      ' The Cursor is built on hCur, so it is only valid while hCur has not been destroyed.
      m_cursor = New System.Windows.Forms.Cursor(hCur)
   End Sub

   ' clear the old cursor object
   Private Sub clearCursor()
      If hCur <> IntPtr.Zero Then
         DestroyCursor(hCur)
         hCur = IntPtr.Zero
      End If
      If Not (Nothing Is Me.m_cursor) Then
         m_cursor.Dispose()
         m_cursor = Nothing
      End If
   End Sub

   ' Constructors
   Public Sub New()
      ' empty
   End Sub

   Public Sub New(ByVal fileName As String)
      Load(fileName)
   End Sub

   Public Sub New(ByVal hInstance As IntPtr, ByVal resourceId As Integer)
      ' Without LR_LOADFROMFILE, the integer is read as a resource identifier inside hInstance.
      hCur = LoadImage(hInstance, resourceId, IMAGE_CURSOR, 0, 0, 0)
      If hCur <> IntPtr.Zero Then
         evaluateFrames()
         createCursor()
      End If
   End Sub

   Public Sub New(ByVal hInstance As IntPtr, ByVal resourceName As String)
      ' Here the string names a cursor resource inside hInstance, not a file.
      hCur = LoadImage(hInstance, resourceName, IMAGE_CURSOR, 0, 0, 0)
      If hCur <> IntPtr.Zero Then
         evaluateFrames()
         createCursor()
      End If
   End Sub

   Public Sub New(ByVal handle As IntPtr)
      ' The instance takes ownership: Dispose or a later Load passes this handle to DestroyCursor.
      hCur = handle
      evaluateFrames()
      createCursor()
   End Sub

   ' dispose method
   Public Sub Dispose()
      ' Frees both the native handle and the Cursor built on it, and the object can be reused
      ' through Load.
      clearCursor()
   End Sub
End Class
