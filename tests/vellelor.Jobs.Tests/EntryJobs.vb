Imports vellelor

' Jobs 3 and 4: the entries of each event, their details, adding and editing them.
Public Class EntryJobs
    Inherits JobTest

    ''' <summary>
    ''' Setting SelectedNode runs the tree's selection handler, which opens the list as the active
    ''' MDI child. Find searches every level, and (0) throws if no node has that name.
    ''' </summary>
    Private Function OpenList(node As String) As Form
        Panel.TreeViewPlayers.SelectedNode = Panel.TreeViewPlayers.Nodes.Find(node, True)(0)
        Return Main.ActiveMdiChild
    End Function

    ''' <summary>
    ''' Returns one column's text for every grid row, in grid order.
    ''' </summary>
    Private Shared Function Rows(grid As DataGridView, column As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function

    <Fact>
    Public Sub EventListsOpenDetailsWithResultsAndTheEntryIsEditedAndDeleted()
        ' Seeds two finished finals in which entries 1 and 2 met, so the details have results and
        ' points.
        Played()
        Dim ms = CType(OpenList("NodeMS"), FrmListMS)
        Assert.Equal(168, ms.lst_MS.Rows.Count)
        ' DoubleClick raises the grid's handler directly. Row 24 is the entry checked below.
        DoubleClick(ms.lst_MS, 24)
        Dim man = CType(Main.ActiveMdiChild, frmPlayerDetailsSingle)
        Assert.Equal("MS Player Details - CHN Men 1", man.Text)
        ' Entry 1 won one singles final and lost the other. Sorting descending makes the check
        ' independent of grid order, since "Win" sorts after "Lost".
        Assert.Equal({"Win", "Lost"}, Rows(man.lst_MatchResults, 3).OrderByDescending(Function(s) s).ToArray())
        Assert.Equal({"Runner Up", "Winner"}, Rows(man.lst_TournamentResults, 4))
        Assert.Equal("Current Ranking : 1", man.lbl_CurrentRanking.Text)
        Assert.False(man.but_delete.Visible)
        ' Answers, in order, the edit form opened by the click and then the OK box its save shows.
        Using d As New Drive(Sub(f)
                                 CType(f, frmAddEditMS).bar_Speed.Value = 90
                                 CType(f, frmAddEditMS).but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"))
            Click(man.but_Edit)
        End Using
        ' The details form shows the saved speed once the dialog has closed.
        Assert.Equal(90, man.bar_Speed.Value)

        Dim md = CType(OpenList("NodeMD"), frmListMD)
        DoubleClick(md.lst_MD, 12)
        Dim pair = CType(Main.ActiveMdiChild, frmPlayerDetailsDouble)
        Assert.Equal("MD Player Details - CHN Men 1 / CHN Men 2", pair.Text)
        ' Entry 1 won both doubles finals in Played's data.
        Assert.Equal({"Win", "Win"}, Rows(pair.lst_MatchResults, 3))

        Dim ws = CType(OpenList("NodeWS"), FrmListWS)
        DoubleClick(ws.lst_WS, 0)
        Dim woman = CType(Main.ActiveMdiChild, frmPlayerDetailsSingle)
        ' Yes confirms the delete. Dispose throws if a window other than the one expected opens,
        ' or if none does.
        Using d As New Drive(Drive.Answer("Yes"))
            Click(woman.but_delete)
        End Using
        Assert.True(woman.IsDisposed)
        ' One fewer than the 168 entries listed before; COUNT comes back as a Long.
        Assert.Equal(167L, Scalar("SELECT COUNT(*) FROM WS"))
    End Sub

    <Fact>
    Public Sub SinglesAndDoublesEntriesAreAddedAndAPartnershipEnded()
        ' Adds a man with no entries, so the add forms can offer him.
        Scalar("INSERT INTO Players (PlayerName, Gender, CountryID, Injure, Retire) VALUES ('Extra Man', 'M', 1, 0, 0)")
        Using d As New Drive(Sub(f)
                                 Dim e = CType(f, frmAddEditMS)
                                 e.cbo_Country.SelectedIndex = e.cbo_Country.FindStringExact("China")
                                 e.lst_Player.SelectedIndex = e.lst_Player.FindStringExact("Extra Man")
                                 e.but_next.PerformClick()
                                 ' The query below checks Defensive = 10, so bar_Type is stored as
                                 ' Defensive.
                                 e.bar_Speed.Value = 80 : e.bar_Serve.Value = 70 : e.bar_Type.Value = 10
                                 e.rbx_User.Checked = True
                                 e.but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"))
            Menu("mnu_AddMS")
            ' Checked inside the Using so the only message box is the save confirmation.
            Assert.Equal({"Men Single Extra Man save sucessful!"}, d.Messages)
        End Using
        ' Matches only if every value set in the form was stored, together with a Performance of
        ' 999999 for the new entry.
        Dim msid = Scalar("SELECT MSID FROM MS JOIN Players USING (PlayerID) WHERE PlayerName = 'Extra Man' AND Control = 'User' AND Speed = 80 AND Serve = 70 AND Defensive = 10 AND Performance = 999999")
        Assert.Contains(CInt(msid), UserMS)

        Using d As New Drive(Sub(f)
                                 Dim e = CType(f, frmAddEditMD)
                                 e.cbo_Country1.SelectedIndex = e.cbo_Country1.FindStringExact("China")
                                 e.cbo_Country2.SelectedIndex = e.cbo_Country2.FindStringExact("Korea")
                                 e.lst_Player1.SelectedIndex = e.lst_Player1.FindStringExact("Extra Man")
                                 e.lst_Player2.SelectedIndex = e.lst_Player2.FindStringExact("KOR Men 1")
                                 e.but_next.PerformClick()
                                 e.but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"))
            Menu("mnu_AddMD")
        End Using
        ' Finds the pair saved above. Control is 'System' because the user option was never
        ' chosen, and MixCountry is -1 for a pair from two countries.
        Dim mdid = CInt(Scalar("SELECT MDID FROM V_MD WHERE PlayerName = 'Extra Man' AND PlayerName_1 = 'KOR Men 1' AND MixCountry = -1 AND Control = 'System'"))

        ' Opens the pair's details directly, without going through the list.
        Main.LoadfrmPlayerDetailsDouble("MD", mdid, "Extra Man / KOR Men 1")
        Using d As New Drive(Sub(f)
                                 CType(f, frmAddEditMD).chk_end.Checked = True
                                 CType(f, frmAddEditMD).but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"))
            Click(CType(Main.ActiveMdiChild, frmPlayerDetailsDouble).but_Edit)
        End Using
        ' -1 is the stored value of the checked end box.
        Assert.Equal(-1L, Scalar("SELECT EndParthner FROM MD WHERE MDID = @p0", mdid))
    End Sub

    <Fact>
    Public Sub DoublesFindWithNoNameAndTheBlankCountryAsksForOne()
        For Each node In {"NodeMD", "NodeWD", "NodeXD"}
            Dim list = OpenList(node)
            ' Index 0 is the blank country, left with no player name.
            CType(list.Controls.Find("cbo_Country", True)(0), ComboBox).SelectedIndex = 0
            Using d As New Drive(Drive.Answer("OK"))
                ' Controls.Find searches nested containers, since each list places its controls
                ' differently.
                Click(list.Controls.Find("but_Find", True)(0))
                Assert.Equal({"Please enter Player Name or Country"}, d.Messages)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub DoublesNextStaysOffWhileTheOtherListShowsItsNoMatchLine()
        ' A country with no players, so its list shows only its no-match line.
        Scalar("INSERT INTO Countries (CountryName, CountryCode, Region) VALUES ('Nowhere', 'NOW', 'Asia')")
        Using d As New Drive(Sub(f)
                                 Dim e = CType(f, frmAddEditMD)
                                 e.cbo_Country2.SelectedIndex = e.cbo_Country2.FindStringExact("Nowhere")
                                 e.lst_Player2.SelectedIndex = 0
                                 e.cbo_Country1.SelectedIndex = e.cbo_Country1.FindStringExact("China")
                                 e.lst_Player1.SelectedIndex = 0
                                 ' Next stays off even though the first list holds a real player.
                                 Assert.False(e.but_next.Enabled)
                                 ' Closes the form itself, so no message box is expected.
                                 e.Close()
                             End Sub)
            Menu("mnu_AddMD")
        End Using
    End Sub

    <Fact>
    Public Sub SinglesEntrySaveRefusesAThirdUserEntryAndSkillsAbove440()
        ' Two entries are already under user control.
        Scalar("UPDATE MS SET Control = 'User' WHERE MSID IN (1, 2)")
        Using d As New Drive(Sub(f)
                                 Dim e = CType(f, frmAddEditMS)
                                 e.rbx_User.Checked = True
                                 ' A third user entry is refused with the first message.
                                 e.but_Save.PerformClick()
                                 e.rbx_System.Checked = True
                                 ' 100 × 4 + 41 = 441, above the limit, so this save is refused as
                                 ' an invalid skill setting.
                                 e.bar_Speed.Value = 100 : e.bar_Stamina.Value = 100 : e.bar_Consistency.Value = 100 : e.bar_NetShot.Value = 100 : e.bar_Serve.Value = 41
                                 e.but_Save.PerformClick()
                                 ' 100 × 4 + 40 = 440, which the save accepts.
                                 e.bar_Serve.Value = 40
                                 e.but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"), Drive.Answer("OK"), Drive.Answer("OK"))
            AddMS("Edit", 0, 3)
            Assert.Equal({"User allow to take control maximun 2 players.", "Invalid skill setting.", "Men Single CHN Men 3 save sucessful!"}, d.Messages)
        End Using
        ' Confirms the accepted save kept System control and a skill total of 440.
        Assert.Equal("System 440", Scalar("SELECT Control || ' ' || (Speed + Stamina + Consistence + Netshot + Serve) FROM MS WHERE MSID = 3"))
    End Sub
End Class
