Imports vellelor

' The draws read a copy of the shipped database with one tournament and some played matches.
Public Class DrawTests
    Inherits ShippedCopyTest

    ''' <summary>
    ''' Tournament 1 gets MS games 1, 33 and 63 and MD games 48 and 56, with the IDs and scores the
    ''' draws read.
    ''' </summary>
    Public Sub New()
        Scalar("INSERT INTO Tournaments (TournamentID, OrgID, StartDate, Status) VALUES (1, 3, '20080105', 'InProgress');
INSERT INTO Matches (TournamentID, Events, GameNo, Round, ID1, ID2, Score1, Score2, Score3, WinID) VALUES
 (1, 'MS', 1, '1', 1, 2, '21-15', '18-21', '21-19', 2), (1, 'MS', 33, '2', 2, NULL, NULL, NULL, NULL, NULL),
 (1, 'MS', 63, 'Final', 1, 3, '21-10', '21-12', '', 3),
 (1, 'MD', 48, '2', 1, 2, '21-17', '21-19', '', 1), (1, 'MD', 56, '3', NULL, 1, NULL, NULL, NULL, NULL)")
    End Sub

    <Fact>
    Public Sub SinglesDrawPlacesPlayersFlagsScoresAndTheChampion()
        Using frm As New frmDrawSingle
            frm.PassData("MS", 1)
            ' Game 1 places players 1 and 2 in names 1 and 2; position 3 stays empty and gets no
            ' flag.
            Assert.Equal({"CHN Men 1", "CHN Men 2", ""}, {frm.lbl_Name1.Text, frm.lbl_Name2.Text, frm.lbl_Name3.Text})
            Assert.NotNull(frm.flag_2.Image)
            Assert.Null(frm.flag_3.Image)
            ' Game 1's score and its winner show at the first round-2 position, 65, while game 33
            ' has no score yet.
            Assert.Equal("21-15 18-21 21-19", frm.sc65.Text)
            Assert.Equal("CHN Men 2", frm.lbl_Name65.Text)
            Assert.Equal("", frm.sc66.Text)
            ' Final 63 fills positions 125 and 126, and its winner fills the champion's position,
            ' 127.
            Assert.Equal({"CHN Men 1", "CHN Men 3", "CHN Men 3"}, {frm.lbl_Name125.Text, frm.lbl_Name126.Text, frm.lbl_Name127.Text})
            Assert.Equal("21-10 21-12", frm.sc127.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DoublesDrawPlacesBothPlayersOfEachPair()
        Using frm As New frmDrawDouble
            frm.PassData("MD", 1)
            ' Game 48's pairs fill positions 95 and 96 with their a and b players, and its winner
            ' and score go to 112.
            Assert.Equal({"CHN Men 1", "CHN Men 2", "CHN Men 3", "CHN Men 4"},
                         {frm.lbl_Name95a.Text, frm.lbl_Name95b.Text, frm.lbl_Name96a.Text, frm.lbl_Name96b.Text})
            Assert.NotNull(frm.flag_96b.Image)
            Assert.Equal("21-17 21-19", frm.sc112.Text)
            Assert.Equal({"CHN Men 1", "CHN Men 2"}, {frm.lbl_Name112A.Text, frm.lbl_Name112b.Text})
            ' No shown match fills position 1, so its name stays empty.
            Assert.Equal("", frm.lbl_Name1a.Text)
        End Using
    End Sub
End Class
