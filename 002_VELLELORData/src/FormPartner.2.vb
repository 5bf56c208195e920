' Adds a drop shadow to the partner form where Windows supports it, and sends focus changes of its
' controls to one status-strip handler. The shadow is applied when the window is created; the
' handlers are attached only when ToolTipoviStatusStrip22 runs.
Partial Public Class FormPartner
    Inherits System.Windows.Forms.Form

    Public Shared Function DropShadowSupported() As Boolean
        Dim os As OperatingSystem = Environment.OSVersion
        ' Drop shadow is not supported on Win95/98/NT/Me/2000
        Return ((os.Platform = PlatformID.Win32NT) And (os.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0))
    End Function


    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Add a drop shadow to the form
            Dim result As CreateParams = MyBase.CreateParams
            If (DropShadowSupported()) Then
                ' Or keeps the base class-style bits and only adds the shadow bit.
                result.ClassStyle = result.ClassStyle Or CS_DROPSHADOW
            End If
            Return result
        End Get
    End Property


    '*****************************************************************
    '***************  STATUS STRIP PORUKA ZA POLJA VELI KI ***********
    '*****************************************************************


    Public Sub ToolTipoviStatusStrip22()
        Dim tb As Control
        ' Me.Controls holds only direct children, so the panels' controls need their own loops.
        ' Each call subscribes again, so repeated calls make the handler run more than once per
        ' focus.
        For Each tb In Me.Controls
            AddHandler tb.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each tb In pnlOsobe.Controls
            AddHandler tb.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each tb In pnlPartner.Controls
            AddHandler tb.GotFocus, AddressOf statuss_GotFocus
        Next
    End Sub


End Class
