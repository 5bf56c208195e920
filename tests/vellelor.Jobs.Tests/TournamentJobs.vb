Imports vellelor

' Jobs 5 and 6: organisers in the Tournaments pane, editions in the calendar.
Public Class TournamentJobs
    Inherits JobTest

    ''' <summary>
    ''' Creates one bidding organiser and one permanent-host organiser, then opens, edits and
    ''' deletes the first, and finally checks a shipped organiser that has played editions.
    ''' </summary>
    <Fact>
    Public Sub OrganiserIsSetUpListedEditedAndDeleted()
        Played()
        Pane(Panel.butTournaments)
        ' The handler fills and saves the add window, and Drive.Answer("OK") answers the
        ' confirmation whose text is checked below.
        Using d As New Drive(Sub(f)
                                 Dim o = CType(f, frmAddEditTournamentOrg)
                                 o.txt_TournamentName.Text = "Test Open"
                                 o.rdo_Bids.Checked = True
                                 ' Level index 4 appears later as "Level: Grand Prix".
                                 o.cbo_Level.SelectedIndex = 4
                                 o.but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"))
            ' Clicking the node keyed "0" is what opens the add organiser window.
            ClickNode(Panel.TreeViewTournaments, "0")
            Assert.Equal({"New tournament Test Open created sucessful!"}, d.Messages)
        End Using
        ' A permanent host may be the first country of the list (China).
        Using d As New Drive(Sub(f)
                                 Dim o = CType(f, frmAddEditTournamentOrg)
                                 o.txt_TournamentName.Text = "Test Cup"
                                 o.rdo_Permenant.Checked = True
                                 o.cbo_Country.SelectedIndex = 0
                                 o.cbo_Level.SelectedIndex = 4
                                 o.but_Save.PerformClick()
                                 ' Unlike the first organiser, this handler closes the window
                                 ' itself after saving.
                                 o.Close()
                             End Sub, Drive.Answer("OK"))
            ClickNode(Panel.TreeViewTournaments, "0")
        End Using
        ' Country index 0 is stored as an ID, which joins back through Countries to China.
        Assert.Equal("China", Scalar("SELECT CountryName FROM TournamentOrg JOIN Countries ON HostCountry = CountryID WHERE TournamentName = 'Test Cup'"))
        ' The new organiser's node name carries its OrgID, used both to open it and as the query
        ' parameter below.
        Dim org = Panel.TreeViewTournaments.Nodes(0).Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "Test Open")
        ClickNode(Panel.TreeViewTournaments, org.Name)
        Dim list = CType(Main.ActiveMdiChild, frmTournamentList)
        Assert.Equal("Level: Grand Prix", list.lbl_Grade.Text)
        Using d As New Drive(Sub(f)
                                 CType(f, frmAddEditTournamentOrg).txt_Description.Text = "Autumn"
                                 CType(f, frmAddEditTournamentOrg).but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"))
            Click(list.but_Edit)
        End Using
        ' The edit saved the description, and the bidding organiser keeps HostCountry 0, so the
        ' result is "Autumn 0".
        Assert.Equal("Autumn 0", Scalar("SELECT Description || ' ' || HostCountry FROM TournamentOrg WHERE OrgID = @p0", CInt(org.Name)))
        ' Answering Yes to the delete prompt disposes the list form and removes the node from the
        ' tree.
        Using d As New Drive(Drive.Answer("Yes"))
            Click(list.but_Delete)
        End Using
        Assert.True(list.IsDisposed)
        Assert.DoesNotContain(Panel.TreeViewTournaments.Nodes(0).Nodes.Cast(Of TreeNode), Function(n) n.Text = "Test Open")

        ' Organiser 5 is shipped with a host and played editions: row 0 is its 2009 edition, and
        ' its delete button is hidden.
        ClickNode(Panel.TreeViewTournaments, "5")
        list = CType(Main.ActiveMdiChild, frmTournamentList)
        Assert.Equal("Level: Super Series   Host: China", list.lbl_Grade.Text)
        Assert.Equal({"2009", "CHN Men 1", "CHN Men 1", "CHN Men 2"},
                     {list.grd_Tournament.Rows(0).Cells(0).Value, list.grd_Tournament.Rows(0).Cells(2).Value, list.grd_Tournament.Rows(0).Cells(4).Value, list.grd_Tournament.Rows(1).Cells(4).Value})
        Assert.False(list.but_Delete.Visible)
    End Sub

    ''' <summary>
    ''' Adds a World Championships edition through the calendar, lets four bids pick its host, then
    ''' edits the city and deletes the edition.
    ''' </summary>
    <Fact>
    Public Sub EditionIsAddedWithHostBiddingThenEditedAndDeleted()
        Pane(Panel.butCalendars)
        Using d As New Drive(Sub(f)
                                 Dim t = CType(f, frmAddEditTournament)
                                 t.cbo_TournamentOrg.SelectedIndex = t.cbo_TournamentOrg.FindStringExact("World Championships")
                                 ' The calendar icon opens a date picker, which Drive.PickDate
                                 ' answers with 10 Aug 2009.
                                 Click(t.Pic_CalendarIcon)
                                 t.chk_MS.Checked = True
                                 ' The bidding button opens the host bids window, handled by the
                                 ' next lambda, before Save runs.
                                 Click(t.but_bidding)
                                 t.but_Save.PerformClick()
                             End Sub, Drive.PickDate(New Date(2009, 8, 10)),
                             Sub(f)
                                 Dim b = CType(f, frmHostBids)
                                 ' Each of the four country combos takes its own position in the
                                 ' array, 0 to 3, so the four bids come from four different
                                 ' countries.
                                 For Each c In {b.cbo_Country1, b.cbo_Country2, b.cbo_Country3, b.Cbo_Country4}
                                     c.SelectedIndex = Array.IndexOf({b.cbo_Country1, b.cbo_Country2, b.cbo_Country3, b.Cbo_Country4}, c)
                                 Next
                                 b.txt_City1.Text = "A" : b.txt_City2.Text = "B" : b.txt_City3.Text = "C" : b.txt_City4.Text = "D"
                                 ' Start runs the bidding, and its winner is read back later
                                 ' through BidWinCountry and BidWinCity.
                                 b.but_Start.PerformClick()
                                 b.but_Close.PerformClick()
                             End Sub,
                             Sub(f) CType(f, frmSelectPlayers).but_Close.PerformClick())
            ClickNode(Panel.TreeViewCalendars, "0")
            Assert.Empty(d.Messages)
        End Using
        ' The edition stored with the bid winner as host starts on 20090810, has status Schedule
        ' and has men's singles on (-1).
        Assert.Equal("20090810 Schedule -1", Scalar("SELECT StartDate || ' ' || Status || ' ' || MSEvents FROM Tournaments WHERE HostCountry = @p0 AND HostCity = @p1", BidWinCountry, BidWinCity))
        Dim id = CStr(CurrentTournament.TournamentID)
        ' The calendar node is keyed by TournamentID and labelled with the short start date and
        ' the organiser name.
        Assert.Equal("[Aug10] World Championships", Panel.TreeViewCalendars.Nodes.Find(id, True).Single().Text)

        Using d As New Drive(Sub(f)
                                 CType(f, frmAddEditTournament).txt_HostCity.Text = "Elsewhere"
                                 CType(f, frmAddEditTournament).but_Save.PerformClick()
                             End Sub, Sub(f) CType(f, frmSelectPlayers).but_Close.PerformClick())
            ClickNode(Panel.TreeViewCalendars, id)
        End Using
        Assert.Equal("Elsewhere", CurrentTournament.HostCity)

        ' Clicking the edition's node reopens it for editing; deleting it, with Yes as the answer,
        ' leaves no current tournament rows.
        Using d As New Drive(Sub(f) CType(f, frmAddEditTournament).but_delete.PerformClick(), Drive.Answer("Yes"))
            ClickNode(Panel.TreeViewCalendars, id)
        End Using
        Assert.Equal(0, CurrentTournament.RowCount)
        Assert.Empty(Panel.TreeViewCalendars.Nodes.Find(id, True))
    End Sub

    ''' <summary>
    ''' A completed edition inserted directly and then loaded as current must still open in edit
    ''' mode; the handler only closes it.
    ''' </summary>
    <Fact>
    Public Sub ACompletedEditionOpensForEditingWhenNoEditionIsCurrent()
        Scalar("INSERT INTO Tournaments (TournamentID, OrgID, StartDate, MSEvents, MDEvents, WSEvents, WDEvents, XDEvents, HostCountry, HostCity, Status) VALUES (1, 5, '20090105', -1, 0, 0, 0, 0, 'China', 'Beijing', 'Completed')")
        vellelor.modLib.LoadCurrentTournament()
        Using d As New Drive(Sub(f) CType(f, frmAddEditTournament).but_Close.PerformClick())
            AddEditTournament("Edit", 1)
        End Using
    End Sub

    ''' <summary>
    ''' Tries three start dates for a China Open, then switches the organiser to the All England
    ''' Open; each message is answered OK.
    ''' </summary>
    <Fact>
    Public Sub EditionSaveRefusesADateNearAnotherOrBeforeTheLastCompletedOrASecondInAYear()
        Played()
        Using d As New Drive(Sub(f)
                                 Dim t = CType(f, frmAddEditTournament)
                                 t.cbo_TournamentOrg.SelectedIndex = t.cbo_TournamentOrg.FindStringExact("China Open")
                                 t.chk_MS.Checked = True
                                 t.txt_HostCity.Text = "Shanghai"
                                 ' All three China Open dates are refused: one lies near another
                                 ' edition, one before the last completed edition, and one would
                                 ' be a second China Open in 2009.
                                 For Each day In {"06-Mar-2009", "01-Jun-2008", "20-Mar-2009"}
                                     t.txt_StartDate.Text = day
                                     t.but_Save.PerformClick()
                                 Next
                                 ' With the date still 20-Mar-2009, only the organiser changes,
                                 ' and this save succeeds.
                                 t.cbo_TournamentOrg.SelectedIndex = t.cbo_TournamentOrg.FindStringExact("All England Open")
                                 t.but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"), Drive.Answer("OK"), Drive.Answer("OK"), Drive.Answer("OK"))
            ' The call returns a positive value once the handler's last save has gone through.
            Assert.True(AddEditTournament("Add") > 0)
            ' Three refusals match either the date-crash text or the already-exists text; the
            ' fourth message belongs to the successful save.
            Assert.Equal(3, d.Messages.Where(Function(m) m.StartsWith("Tournament Event date crash") OrElse m.Contains("already exist in the system")).Count())
            Assert.StartsWith("Tournament All England Open 2009", d.Messages(3))
        End Using
        ' Organiser 4's edition is stored with the last tried date, England as host country, and
        ' the typed city Shanghai.
        Assert.Equal("England Shanghai", Scalar("SELECT HostCountry || ' ' || HostCity FROM Tournaments WHERE OrgID = 4 AND StartDate = '20090320'"))
    End Sub
End Class
