''' <summary>
''' An about form that loads a data table, fills its labels from the assembly information and from
''' shared values on frmPocetna, and picks the link shown by frmPocetna.DrugaVerzija. It fades in
''' after being shown (Timer2) and fades out when the user closes it (Timer1). FormClosing cancels a
''' user close while the form is still visible and starts Timer1, which lowers the opacity and calls
''' Close again once it drops below 0.01, letting that close pass. CreateParams adds a drop-shadow
''' class style when DropShadowSupported returns True.
''' </summary>
Public NotInheritable Class frmOProgramu

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TblVELLELOROsnovnoTableAdapter1.Fill(Me.VelleLor_DatabaseDataSet1.tblVELLELOROsnovno)
        ' The title puts the resource text first and the application title second; an empty Title
        ' falls back to the assembly name without its extension.
        Me.Text = String.Format("{1} {0}", If(My.Application.Info.Title <> "", My.Application.Info.Title, _
            IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)), My.Resources.Jezik.Oprogramu)
        Me.BorderGroup2.Text = My.Resources.Jezik.Oprogramu
        Me.LabelProductName.Text = My.Application.Info.ProductName + "   v. " + My.Application.Info.Version.ToString()
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.Label4.Text = frmPocetna.OprgVerzija
        Me.Label3.Text = frmPocetna.OprgAdresa
        Me.Label1.Text = frmPocetna.OprgKod
        If frmPocetna.DrugaVerzija Then
            Me.LinkLabel2.Text = "www.product-site.example"
        Else
            Me.LinkLabel2.Text = "www.developer-site.example"
        End If

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Public Shared Function DropShadowSupported() As Boolean
        ' Drop shadow is only supported on Win XP and later
        Dim os As OperatingSystem = Environment.OSVersion
        ' This requires the NT platform and version 5.1 or later, so version 6.1 passes because
        ' CompareTo returns a positive value, while 5.0 fails.
        Return os.Platform = PlatformID.Win32NT And os.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
    End Function 'DropShadowSupported

    Private Const CS_DROPSHADOW As Integer = &H20000
    ''' <summary>
    ''' The window reads this when its handle is created, so the shadow bit is ORed into the base
    ''' class style before the window exists.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Get the base implementation
            Dim result As CreateParams = MyBase.CreateParams

            ' Add the drop shadow flag, if supported
            If DropShadowSupported() Then result.ClassStyle = result.ClassStyle Or CS_DROPSHADOW

            ' Return the new values
            Return result
        End Get
    End Property
    Private Sub SplashScreen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The opacity check lets the final Close from Timer1_Tick through; without it every user
        ' close would be cancelled again and the form would never close.
        If e.CloseReason = CloseReason.UserClosing AndAlso Me.Opacity >= 0.01 Then
            e.Cancel = True
            Timer1.Enabled = True
        End If


    End Sub
    Private Sub TimerLogin_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerlogin.Tick

        Me.Close()

    End Sub
    ''''''''''''''''''''''''për fade screen''''''''''''''''''''''''''''''''
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick takes 0.01, so a fully opaque form needs about 100 ticks to fade out.
        Me.Opacity -= 0.01
        If (Me.Opacity < 0.01) Then
            Timer1.Enabled = False
            Me.Close()
        End If
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each tick adds 0.2 until the opacity reads 1, when the timer stops.
        Me.Opacity += 0.2
        If (Me.Opacity = 1) Then
            Timer2.Enabled = False
        End If
    End Sub
    Private Sub frmGlavna_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer2.Enabled = True
    End Sub

    Private Sub LabelProductName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelProductName.Click

    End Sub


    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Any failure to open the link is caught and ignored, so the user sees no message.
        Try
            Dim adresa As String

            If frmPocetna.DrugaVerzija Then
                adresa = "http://www.product-site.example"
            Else
                adresa = "http://www.developer-site.example/product.htm"
            End If

            WinAPI.ShellExecute(adresa)
        Catch exception As System.Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' The mailto address is the link label's own text, and the subject carries the version
            ' string from frmPocetna.
            Dim url As String = "mailto:" & LinkLabel1.Text & "?subject=" & "Version:" & frmPocetna.OprgVerzija 'Message subject
            WinAPI.ShellExecute(url)
        Catch exception As System.Exception

        End Try
    End Sub
End Class
