Imports vellelor

' Jobs 1 and 2: the players of the Players pane.
Public Class PlayerJobs
    Inherits JobTest

    ''' <summary>
    ''' Setting SelectedNode opens the men's list. Single fails unless exactly one player list is
    ''' open.
    ''' </summary>
    Private Function MenList() As frmListPlayers
        Panel.TreeViewPlayers.SelectedNode = Panel.TreeViewPlayers.Nodes.Find("NodeMen", True)(0)
        Return Main.MdiChildren.OfType(Of frmListPlayers)().Single()
    End Function

    <Fact>
    Public Sub MenAreListedFoundByNameAndCountryAndShownWithTheirEvents()
        Dim list = MenList()
        Assert.Equal("Players - Men", Main.TabStripMain.SelectedTab.Text)
        ' All 168 men of the shipped database are listed before any search.
        Assert.Equal(168, list.lst_Players.Rows.Count)
        list.txt_PlayerName.Text = "Men 1"
        list.cbo_Country.SelectedIndex = list.cbo_Country.FindStringExact("China")
        ' The injury is set in the database before Find, so only the fresh search can show it.
        Scalar("UPDATE Players SET Injure = -1 WHERE PlayerName = 'CHN Men 1'")
        Click(list.but_Find)
        ' Assert.Single fails unless exactly one row is found and returns it. Column 3 shows "I"
        ' for the injured player.
        Assert.Equal({"CHN Men 1", "I"}, {Assert.Single(list.lst_Players.Rows.Cast(Of DataGridViewRow)).Cells(0).Value, list.lst_Players.Rows(0).Cells(3).Value})
        ' A cell click fills the detail labels from the clicked row.
        Raise(list.lst_Players, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal({"CHN Men 1", "China", "15-Jul-1994", "Events Entered", "Men Single", "Men Double", "Mix Double"},
                     {list.lbl_PlayerName.Text, list.lbl_Country.Text, list.lbl_Birthday.Text, list.lbl_EventsEntered.Text, list.lbl_Event1.Text, list.lbl_Event2.Text, list.lbl_Event3.Text})
    End Sub

    <Fact>
    Public Sub AddEditAndDeleteAPlayerWithBirthdayAndPhoto()
        Dim photo = Path.Combine(Photos, "in.jpg")
        ' A small JPEG written into the test's own folder to attach as the photo.
        Using bmp As New Drawing.Bitmap(126, 145)
            bmp.Save(photo, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Dim list = MenList()
        ' The answers come in the order the windows open: the add form, the calendar opened by the
        ' icon, the file dialog opened by attach, then the OK box after save.
        Using d As New Drive(Sub(f)
                                 Dim p = CType(f, frmAddEditPlayer)
                                 p.txt_PlayerName.Text = "New Man"
                                 p.cbo_Country.SelectedIndex = p.cbo_Country.FindStringExact("Korea")
                                 Click(p.Pic_CalendarIcon)
                                 p.but_attach.PerformClick()
                                 p.but_Save.PerformClick()
                             End Sub, Drive.PickDate(New Date(1990, 3, 7)), Drive.OpenFile(photo), Drive.Answer("OK"))
            Click(list.but_Add)
            Assert.Equal({"New player New Man added sucessful!"}, d.Messages)
        End Using
        Assert.Equal({"New Man", "Korea", "07-Mar-1990"}, {list.lbl_PlayerName.Text, list.lbl_Country.Text, list.lbl_Birthday.Text})
        ' The attached photo is stored under the player's name.
        Assert.True(File.Exists(Photos & "New Man.jpg"))

        Using d As New Drive(Sub(f)
                                 CType(f, frmAddEditPlayer).txt_PlayerName.Text = "Newer Man"
                                 CType(f, frmAddEditPlayer).but_Save.PerformClick()
                             End Sub, Drive.Answer("OK"))
            Click(list.but_Edit)
        End Using
        Assert.Equal("Newer Man", list.lbl_PlayerName.Text)
        ' After the rename, a photo exists under the new name.
        Assert.True(File.Exists(Photos & "Newer Man.jpg"))

        Using d As New Drive(Drive.Answer("Yes"))
            Click(list.but_Delete)
        End Using
        ' LIKE 'New%' covers both the added and the renamed name.
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Players WHERE PlayerName LIKE 'New%'"))
        Assert.DoesNotContain(list.lst_Players.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) = "Newer Man")
    End Sub

    <Fact>
    Public Sub DeleteIsRefusedForAPlayerWithMatches()
        ' Played gives CHN Men 1 matches, which makes the delete refused.
        Played()
        Dim list = MenList()
        Raise(list.lst_Players, "OnCellClick", New DataGridViewCellEventArgs(0, 24))
        Assert.Equal("CHN Men 1", list.lbl_PlayerName.Text)
        ' Yes answers the confirmation, then OK answers the refusal. Messages(1) is the second
        ' box's text.
        Using d As New Drive(Drive.Answer("Yes"), Drive.Answer("OK"))
            Click(list.but_Delete)
            Assert.StartsWith("Player already participant in tournament", d.Messages(1))
        End Using
        ' The player and his singles entry are both still present.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Players p JOIN MS ON MS.PlayerID = p.PlayerID WHERE PlayerName = 'CHN Men 1'"))
    End Sub
End Class
