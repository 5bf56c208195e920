' Builds the main MDI window, which hosts a docked menu panel and opens every working screen as a
' maximised child form in a tab strip. Menu clicks arrive in ItemClick and are routed to dialogs,
' wizards or one of the Load routines. Each Load routine first looks for an open tab with the
' title it is about to use, and only creates a new form through LoadForm when none matches. The
' shared UpdateRankingPoint flag, set by MainPanel_Disable and cleared by MainPanel_Enable, makes
' ItemClick ignore all menu commands while it is True.
Imports System.IO
Imports DevComponents.DotNetBar

Public Class frmMain

    ''' <summary>
    ''' Only the dock container named DockContainerMainMenu gets content, a new frmMenuPanel; other
    ''' containers are left as they are.
    ''' </summary>
    Private Sub DotNetBarManager1_ContainerLoadControl(ByVal sender As Object, ByVal e As System.EventArgs) Handles DotNetBarManager1.ContainerLoadControl
        Dim bar As BaseItem, container As DockContainerItem

        bar = CType(sender, BaseItem)
        If bar.Name = "DockContainerMainMenu" Then
            container = CType(bar, DockContainerItem)
            Dim frmPanel As frmMenuPanel
            frmPanel = New frmMenuPanel
            ' A form must stop being top-level before it can be placed inside another control;
            ' WinForms rejects a top-level form as a child control.
            frmPanel.TopLevel = False
            container.Control = frmPanel
            bar.Displayed = True
        End If
    End Sub

    Private Sub DotNetBarManager1_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DotNetBarManager1.ItemClick
        Dim bar As BaseItem
        bar = CType(sender, BaseItem)

        ' While UpdateRankingPoint is True, every menu command, including exit, is ignored, so the
        ' user cannot start other work until MainPanel_Enable clears the flag.
        If UpdateRankingPoint Then Exit Sub

        Select Case bar.Name
            Case "mnu_AddPlayer"
                AddPlayer("")
            Case "mnu_AddMS"
                AddMS("Add", 0, 0)
            Case "mnu_AddMD"
                AddMD("Add", 0, 0)
            Case "mnu_AddWS"
                AddWS("Add", 0, 0)
            Case "mnu_AddWD"
                AddWD("Add", 0, 0)
            Case "mnu_AddXD"
                AddXD("Add", 0, 0)
            Case "mnu_SetupTournament"
                AddEditTournamentOrg("Add", 0)
            Case "mnu_AddTournamentEvents"
                AddEditTournament("Add", 0)
            Case "mnu_RankingSystem"
                LoadfrmRankingSystem()
            Case "mnu_StartPlay"
                InitialStartPlayStatus()
            Case "mnu_Website"
                OpenLink("http://www.shuttle-manager.example")
            Case "mnu_Donate"
                OpenLink("http://www.shuttle-manager.example")
            Case "mnu_Overview"
                ' The overview page is read from an Overview folder beside the executable, so it
                ' opens only if that folder is installed with the program.
                OpenLink(Path.Combine(Application.StartupPath, "Overview", "overview.htm"))
            Case "mnu_Feedback"
                OpenLink("mailto:feedback@shuttle-manager.example?subject=Badminton Chanpionship Manager - Feedback")
            Case "mnu_About"
                About()
            Case "mnu_exit"
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Opens a page, mail link or file with the desktop's own program. Off Windows Process.Start
    ''' cannot open them, so they are handed to xdg-open.
    ''' </summary>
    Private Sub OpenLink(ByVal target As String)
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            System.Diagnostics.Process.Start(target)
        Else
            ' The quotes keep a target with spaces, such as the feedback subject or a startup
            ' path, as one argument to xdg-open.
            System.Diagnostics.Process.Start("xdg-open", """" & target & """")
        End If
    End Sub

    ''' <summary>
    ''' Does the same steps as LoadForm, and the late-bound calls need a Form-like object. The title
    ''' is set after Show, as in LoadForm.
    ''' </summary>
    Private Sub CreateNewForm(ByVal frmClass As Object, ByVal frmTitle As String)
        frmClass.MdiParent = Me
        frmClass.WindowState = FormWindowState.Maximized
        frmClass.Show()
        frmClass.Update()
        frmClass.Text = frmTitle
    End Sub

    ''' <summary>
    ''' Selects and reports the first tab whose text equals the title. When no tab matches, the loop
    ''' ends and the function returns the Boolean default, False.
    ''' </summary>
    Private Function SearchExistFormInTab(ByVal frmTitle As String) As Boolean
        For Each tb As DevComponents.DotNetBar.TabItem In TabStripMain.Tabs
            If tb.Text = frmTitle Then
                TabStripMain.SelectedTab = tb
                Return True
            End If
        Next
    End Function


    ''' <summary>
    ''' The single-instance check comes first, so a second copy ends before it loads any tournament
    ''' data.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ExistInstanceOfApp() Then
            End
        End If

        Cursor.Current = Cursors.WaitCursor
        Me.Width = 1020
        Me.Height = 720
        ' Clears the lock flag so that menu commands work from the start.
        UpdateRankingPoint = False 'Allow updating point for new tournament
        ' The tab strip is tied to this MDI form before any child form is opened, because the Load
        ' routines search its tabs.
        TabStripMain.MdiForm = Me
        vellelor.modLib.LoadCurrentTournament()
        ' One user control is loaded for each of the five event codes: MS, MD, WS, WD and XD.
        vellelor.modLib.LoadUserControl("MS")
        vellelor.modLib.LoadUserControl("MD")
        vellelor.modLib.LoadUserControl("WS")
        vellelor.modLib.LoadUserControl("WD")
        vellelor.modLib.LoadUserControl("XD")
        Cursor.Current = Cursors.Arrow

    End Sub

    Private Function ExistInstanceOfApp() As Boolean
        Dim iCount As Integer
        Dim aProcesses() As Process
        Dim sModule As String
        Dim sName As String
        Dim result As Boolean = False
        ' Processes are matched by executable name without extension. The count includes this
        ' process, so only a count above 1 means another copy is running. A copy with the same
        ' name started from another folder also counts.
        sModule = Process.GetCurrentProcess.MainModule.ModuleName
        sName = Path.GetFileNameWithoutExtension(sModule)
        aProcesses = Process.GetProcessesByName(sName)
        iCount = aProcesses.Length
        If iCount > 1 Then
            result = True
            MsgBox("A copy of Badminton Championship Manager is already running." & vbCrLf & "Select it in Task Bar.", MsgBoxStyle.Information)
        End If
        Return result
    End Function

    ''' <summary>
    ''' The title depends on Gender; for example "F" gives "Players - F", so each gender gets its
    ''' own tab.
    ''' </summary>
    Public Sub LoadfrmListPlayers(ByVal Gender As String)
        Dim sTitle As String = "Players - " & Gender
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmListPlayers
            frm.Passdata(Gender)
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmListMS()
        Dim sTitle As String = "Men Single"
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New FrmListMS
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmListWS()
        Dim sTitle As String = "Women Single"
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New FrmListWS
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmListMD()
        Dim sTitle As String = "Men Double"
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmListMD
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmListWD()
        Dim sTitle As String = "Women Double"
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmListWD
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmListXD()
        Dim sTitle As String = "Mix Double"
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmListXD
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmTournamentList(ByVal OrgID As Integer, ByVal TournamentName As String)
        Dim sTitle As String = TournamentName
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmTournamentList
            frm.Passdata(OrgID)
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Only Year is passed to the form; TournamentYear serves only as the tab title.
    ''' </summary>
    Public Sub LoadfrmTournamentSummary(ByVal Year As String, ByVal TournamentYear As String)
        Dim sTitle As String = TournamentYear
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmTournamentSummary
            frm.Passdata(Year)
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmRank(ByVal Title As String, ByVal RankDate As String)
        If Not SearchExistFormInTab(Title) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmRank
            frm.Passdata(Title, RankDate)
            LoadForm(frm, Title)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmTournament(ByVal TournamentID As Integer, ByVal TournamentName As String)
        Dim sTitle As String = TournamentName
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            ' The form stays hidden while Passdata loads the tournament, and it is made visible
            ' again before LoadForm attaches it to this window.
            Dim frm As New frmTournament
            frm.Visible = False
            frm.Passdata(TournamentID)
            frm.Visible = True
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmTournamentTeam(ByVal TournamentID As Integer, ByVal TournamentName As String)
        Dim sTitle As String = TournamentName
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmTournamentTeam
            frm.Visible = False
            frm.Passdata(TournamentID)
            frm.Visible = True
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    Public Sub LoadfrmRankingSystem()
        Dim sTitle As String = "Ranking System"
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            Dim frm As New frmRankingSystem
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Only MS and WS produce a title. Any other code leaves the title empty, and both the tab
    ''' search and the new form use that empty title.
    ''' </summary>
    Public Sub LoadfrmPlayerDetailsSingle(ByVal Events As String, ByVal ID As Integer, ByVal PlayerName As String)
        Dim sTitle As String = ""
        Dim frm As frmPlayerDetailsSingle
        Select Case Events
            Case "MS"
                sTitle = "MS Player Details - " & PlayerName
            Case "WS"
                sTitle = "WS Player Details - " & PlayerName
        End Select
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            frm = New frmPlayerDetailsSingle
            frm.Passdata(Events, ID)
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Only MD, WD and XD are given a title; the form receives the event code and player ID either
    ''' way.
    ''' </summary>
    Public Sub LoadfrmPlayerDetailsDouble(ByVal Events As String, ByVal ID As Integer, ByVal PlayerName As String)
        Dim sTitle As String = ""
        Dim frm As frmPlayerDetailsDouble
        Select Case Events
            Case "MD"
                sTitle = "MD Player Details - " & PlayerName
            Case "WD"
                sTitle = "WD Player Details - " & PlayerName
            Case "XD"
                sTitle = "XD Player Details - " & PlayerName
        End Select
        If Not SearchExistFormInTab(sTitle) Then
            Cursor.Current = Cursors.WaitCursor
            frm = New frmPlayerDetailsDouble
            frm.Passdata(Events, ID)
            LoadForm(frm, sTitle)
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Late binding lets any form class be passed in. The Title given here must match the string
    ''' the caller searched for, otherwise later calls open duplicate tabs.
    ''' </summary>
    Public Sub LoadForm(ByVal frm As Object, ByVal Title As String)
        frm.MdiParent = Me
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
        frm.Update()
        frm.Text = Title
    End Sub

    ''' <summary>
    ''' With no current tournament, the user creates one, the tournament is reloaded, and a setup
    ''' wizard runs. A Level above 90 (for example 91) selects the team wizard, and 90 or less
    ''' selects the individual-event wizard.
    ''' </summary>
    Private Sub InitialStartPlayStatus()
        Dim bOK As Boolean
        If CurrentTournament.RowCount <= 0 Then
            bOK = AddEditTournament("Add", 0)
            If bOK Then
                LoadCurrentTournament()
                If CurrentTournament.Level > 90 Then
                    SetupTournamentTeamEventsWizard()
                Else
                    SetupTournamentEventsWizard()
                End If
            End If
        Else
            Dim iTournamentID As Integer
            Select Case CurrentTournament.Status
                Case "InProgress"
                    If CurrentTournament.Level > 90 Then
                        ' The tab title is the tournament name plus the first four characters of
                        ' StartDate, so StartDate must hold at least four characters or Substring
                        ' throws.
                        LoadfrmTournamentTeam(CInt(CurrentTournament.TournamentID), CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4))
                    Else
                        LoadfrmTournament(CInt(CurrentTournament.TournamentID), CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4))
                    End If
                Case "Schedule"
                    ' The ID is saved before editing because AddEditTournament may change
                    ' CurrentTournament. The wizard runs only if the edit succeeded and the same
                    ' tournament is still current. Any status other than InProgress or Schedule
                    ' does nothing.
                    iTournamentID = CInt(CurrentTournament.TournamentID)
                    bOK = AddEditTournament("Edit", CInt(CurrentTournament.TournamentID))
                    If bOK AndAlso iTournamentID = CurrentTournament.TournamentID Then
                        If CurrentTournament.Level > 90 Then
                            SetupTournamentTeamEventsWizard()
                        Else
                            SetupTournamentEventsWizard()
                        End If
                    End If
            End Select
        End If
    End Sub

    Public Sub RefreshMainPanel_Tournament()
        ' Bars(2) is the third bar and Controls(0) its first control. The calls are late-bound, so
        ' that control must expose BuildTournamentTree or a MissingMemberException is raised at
        ' run time.
        Dim frmPanel As Object = DotNetBarManager1.Bars(2).Controls(0)
        frmPanel.BuildTournamentTree()
    End Sub

    Public Sub RefreshMainPanel_Calendar()
        Dim frmPanel As Object = DotNetBarManager1.Bars(2).Controls(0)
        frmPanel.BuildcalendarTree()
    End Sub

    Public Sub RefreshMainPanel_Ranking()
        Dim frmPanel As Object = DotNetBarManager1.Bars(2).Controls(0)
        frmPanel.BuildRankingTree()
    End Sub

    ''' <summary>
    ''' Disables the docked panel and sets the lock flag together, so ItemClick also stops
    ''' responding. It must be paired with MainPanel_Enable, or menu commands stay ignored.
    ''' </summary>
    Public Sub MainPanel_Disable()
        Dim frmPanel As Object = DotNetBarManager1.Bars(2).Controls(0)
        frmPanel.enabled = False
        UpdateRankingPoint = True
    End Sub

    ''' <summary>
    ''' Reverses MainPanel_Disable by re-enabling the panel and clearing the flag, which lets
    ''' ItemClick dispatch commands again.
    ''' </summary>
    Public Sub MainPanel_Enable()
        Dim frmPanel As Object = DotNetBarManager1.Bars(2).Controls(0)
        frmPanel.enabled = True
        UpdateRankingPoint = False
    End Sub

End Class
