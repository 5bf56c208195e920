#Region "Namespaces"
Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite
#End Region

''' <summary>
''' Read-only entity over the V_TeamMatchesWD view. Every column is exposed as a String, so numbers,
''' scores and dates are text here. For example, "10" sorts before "9" when compared as .NET
''' strings. Convert before doing arithmetic or ordering.
''' </summary>
Public Class V_TeamMatchesWD
	Inherits SQLiteEntity

	''' <summary>
	''' Created on first read of Where and dropped by FlushData. Holds the cached per-column where
	''' parameters for this entity.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	''' <summary>
	''' Created on first read of Aggregate and dropped by FlushData. Holds the cached per-column
	''' aggregate parameters.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing

	''' <summary>
	''' The constructor sets only the two names below. It opens nothing and builds no clause. Where
	''' and Aggregate create their clause objects on first read, and LoadAll is the only member of
	''' this class that calls Query.Load, so a new instance holds no rows until LoadAll, or
	''' something in the base, loads them.
	''' </summary>
	Public Sub New()
		' QuerySource is what queries read from, and MappingName is the name the entity maps to.
		' Both name the same view, so change them together.
		Me.QuerySource = "V_TeamMatchesWD"
		' The text "V_TeamMatchesWD" appears as a string only in these two assignments.
		' ColumnNames holds the column names but no constant for the view itself, so renaming the
		' view means editing both literals here and nothing in the nested classes.
		Me.MappingName = "V_TeamMatchesWD"
	End Sub

	''' <summary>
	''' Adds a row to the in-memory data only. With no insert command, that row has no path back to
	''' the view.
	''' </summary>
	Public Overrides Sub AddNew()
		' The override only forwards to the base. This class gives none of the 42 columns a value,
		' so each field of the new row starts as whatever the base makes it. Reading such a field
		' through an s_ property takes the String.Empty branch whenever IsColumnNull reports it
		' null.
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Dropping both clause objects means the next Where or Aggregate read builds a new clause with
	''' empty caches. Parameters cached before the flush are not reused.
	''' </summary>
	Public Overrides Sub FlushData()
		' A WhereClause that a caller took from Where before the flush stays usable. Its _entity
		' field still points at this entity, so its properties keep adding parameters to this
		' entity's Query, even though Where now hands out a different clause whose slots are all
		' empty.
		_whereClause = Nothing
		' The same holds for an AggregateClause kept by a caller. It keeps its own filled slots
		' and still targets this entity's Query, while Aggregate returns a fresh clause with none
		' of them.
		_aggregateClause = Nothing
		' The base flush runs after both fields are cleared. This override calls neither
		' WhereClauseReset nor AggregateClauseReset, so removing parameters from the Query itself
		' is left to whatever the base flush does.
		MyBase.FlushData()
	End Sub
		
#Region "LoadAll"
''' <summary>
''' LoadAll calls no reset of its own. It loads with the where parameters the Query holds at that
''' moment, so conditions set up for an earlier filtered load take part again unless
''' Where.WhereClauseReset or the base has removed them.
''' </summary>
Public Function LoadAll() As Boolean

    ' "AND" is the conjunction placed between any where parameters already added through Where or
    ' Where.TearOff. With none added, all rows of the view are loaded. The Boolean is passed
    ' straight through from Query.Load.
    Return MyBase.Query.Load("AND")
	  
End Function
#End Region	
		
#Region "Properties"	
    ''' <summary>
    ''' Typed access to the MatchID column. Even the id is a String here, so comparing two ids
    ''' compares text.
    ''' </summary>
    Public Overridable Property MatchID As String 
      Get 
         ' The column is named here by a string literal, not by ColumnNames.MatchID. Both hold the
         ' same text today. Renaming the column means changing this literal, the one in the setter
         ' and the constant together, or the property and the where conditions would point at
         ' different columns.
         Return MyBase.GetString("MatchID")
      End Get 
      Set(ByVal Value As String)
         ' The value goes to SetString as given: no trimming, and no test for Nothing or an empty
         ' string. That is where this setter differs from s_MatchID, whose setter turns
         ' String.Empty into a null column and does not call MatchID in that case.
         MyBase.SetString("MatchID", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' Leading zeros matter for every id here. "07" = "7" is False for .NET strings, so two ids
    ''' that would be equal as numbers are two different TournamentID values to this property and to
    ''' any code comparing the values it returns.
    ''' </summary>
    Public Overridable Property TournamentID As String 
      Get 
         ' For a null column the result is whatever the base GetString returns. s_TournamentID
         ' tests IsColumnNull first, so callers that need a plain String.Empty for a missing
         ' tournament id should read that property instead.
         Return MyBase.GetString("TournamentID")
      End Get 
      Set(ByVal Value As String)
         ' Setting a value changes only this column in memory. Where conditions are built only
         ' through Where and TearOff, from values set on WhereParameter objects, and never read
         ' these properties, so a filter is not updated by this assignment.
         MyBase.SetString("TournamentID", Value )
       End Set 
    End Property 

    Public Overridable Property GroupName As String 
      Get 
         Return MyBase.GetString("GroupName")
      End Get 
      Set(ByVal Value As String)
         ' Assigning Nothing here passes Nothing on to SetString, and the base decides what is
         ' stored. s_GroupName behaves differently: its setter turns both Nothing and String.Empty
         ' into a null column.
         MyBase.SetString("GroupName", Value )
       End Set 
    End Property 

    Public Overridable Property Stage As String 
      Get 
         Return MyBase.GetString("Stage")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("Stage", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' MatchNo is text. Ordering matches by it in .NET puts "10" before "2".
    ''' </summary>
    Public Overridable Property MatchNo As String 
      Get 
         ' To order matches by number, convert first. Sorting "2", "10", "1" by Integer value
         ' gives 1, 2, 10, while sorting the strings ordinally gives "1", "10", "2".
         Return MyBase.GetString("MatchNo")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("MatchNo", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' CountryID1 and CountryID2 are separate columns with separate where slots. Finding every row
    ''' with a given country on either side needs two conditions. With the "AND" that LoadAll
    ''' passes, both would have to match at once, which finds only rows where both sides hold that
    ''' id.
    ''' </summary>
    Public Overridable Property CountryID1 As String 
      Get 
         Return MyBase.GetString("CountryID1")
      End Get 
      Set(ByVal Value As String)
         ' Writing CountryID1 leaves CountryName1 and CountryCode1 of the same row as they were
         ' loaded, because each setter writes only its own column. The three can disagree in
         ' memory after such a change.
         MyBase.SetString("CountryID1", Value )
       End Set 
    End Property 

    Public Overridable Property CountryID2 As String 
      Get 
         Return MyBase.GetString("CountryID2")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("CountryID2", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' The score is held as text. Parse it before adding or comparing, since "10" &lt; "9" as
    ''' strings.
    ''' </summary>
    Public Overridable Property CountryID1Score As String 
      Get 
         ' Adding scores as stored joins text. With "3" and "4", CountryID1Score + CountryID2Score
         ' gives "34", because + on two String operands concatenates in Visual Basic.
         Return MyBase.GetString("CountryID1Score")
      End Get 
      Set(ByVal Value As String)
         ' The score is written as text with no numeric check, so a value such as "3a" is accepted
         ' here and fails only when something later converts it to a number.
         MyBase.SetString("CountryID1Score", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' Held as text, like CountryID1Score. Parse it before arithmetic.
    ''' </summary>
    Public Overridable Property CountryID2Score As String 
      Get 
         ' A text comparison of the two scores can name the wrong side as ahead. "12" > "2" is
         ' False as strings, because the first characters "1" and "2" decide the result before the
         ' second digit is looked at.
         Return MyBase.GetString("CountryID2Score")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("CountryID2Score", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' WinCountryID is a column of its own. This class checks neither that it equals CountryID1 or
    ''' CountryID2 nor that it agrees with the two scores, and setter calls can make them disagree
    ''' in memory.
    ''' </summary>
    Public Overridable Property WinCountryID As String 
      Get 
         Return MyBase.GetString("WinCountryID")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("WinCountryID", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' PlayType and GamePlayType are distinct columns with distinct constants, parameters and where
    ''' slots, so a condition on one does not filter the other.
    ''' </summary>
    Public Overridable Property PlayType As String 
      Get 
         Return MyBase.GetString("PlayType")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayType", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' Name text is compared exactly. Under Visual Basic's default Option Compare Binary, = is
    ''' case-sensitive, so "abc" and "ABC" are different CountryName1 values to code that compares
    ''' what this property returns.
    ''' </summary>
    Public Overridable Property CountryName1 As String 
      Get 
         Return MyBase.GetString("CountryName1")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("CountryName1", Value )
       End Set 
    End Property 

    Public Overridable Property CountryCode1 As String 
      Get 
         ' Codes are taken exactly as stored. A code with a trailing space is a different string
         ' from the same code without it, and nothing here trims either form.
         Return MyBase.GetString("CountryCode1")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("CountryCode1", Value )
       End Set 
    End Property 

    Public Overridable Property CountryName2 As String 
      Get 
         Return MyBase.GetString("CountryName2")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("CountryName2", Value )
       End Set 
    End Property 

    Public Overridable Property CountryCode2 As String 
      Get 
         Return MyBase.GetString("CountryCode2")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("CountryCode2", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' MatchID and GameID are two separate columns on each row. This class gives neither a key
    ''' role, and since its update and delete commands are Nothing, it builds no statement that uses
    ''' either one to find a row.
    ''' </summary>
    Public Overridable Property GameID As String 
      Get 
         Return MyBase.GetString("GameID")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("GameID", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' GameNo is text, so a .NET sort gives "1", "10", "2".
    ''' </summary>
    Public Overridable Property GameNo As String 
      Get 
         ' No conversion happens in this getter. A caller that needs the game number as an Integer
         ' must convert the returned text and handle a value that is not a number.
         Return MyBase.GetString("GameNo")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("GameNo", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' PlayEvents and MatchPlayEvents are separate columns. Each has its own property, constant and
    ''' parameter, so reading one never returns the other's text.
    ''' </summary>
    Public Overridable Property PlayEvents As String 
      Get 
         Return MyBase.GetString("PlayEvents")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayEvents", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' LineUpID1 and LineUpID2 follow the same paired pattern as CountryID1 and CountryID2: two
    ''' columns, two properties, two where slots, and no link between them in this class.
    ''' </summary>
    Public Overridable Property LineUpID1 As String 
      Get 
         Return MyBase.GetString("LineUpID1")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("LineUpID1", Value )
       End Set 
    End Property 

    Public Overridable Property LineUpID2 As String 
      Get 
         Return MyBase.GetString("LineUpID2")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("LineUpID2", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' Score1 is text. Parse it before summing or comparing.
    ''' </summary>
    Public Overridable Property Score1 As String 
      Get 
         ' Summing the three game scores as stored joins text. "1", "2" and "3" give "123" with
         ' either & or +, so each value has to become a number first, and a missing one needs its
         ' own handling.
         Return MyBase.GetString("Score1")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("Score1", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' Score2 is text. Parse it before summing or comparing.
    ''' </summary>
    Public Overridable Property Score2 As String 
      Get 
         Return MyBase.GetString("Score2")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("Score2", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' Score3 is text. Parse it before summing or comparing.
    ''' </summary>
    Public Overridable Property Score3 As String 
      Get 
         Return MyBase.GetString("Score3")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("Score3", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' WinnerID is separate from WinCountryID. Each has its own where slot, so a filter set on
    ''' Where.WinnerID leaves WinCountryID unfiltered, and the reverse.
    ''' </summary>
    Public Overridable Property WinnerID As String 
      Get 
         Return MyBase.GetString("WinnerID")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("WinnerID", Value )
       End Set 
    End Property 

    Public Overridable Property GamePlayType As String 
      Get 
         Return MyBase.GetString("GamePlayType")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("GamePlayType", Value )
       End Set 
    End Property 

    Public Overridable Property MatchPlayEvents As String 
      Get 
         Return MyBase.GetString("MatchPlayEvents")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("MatchPlayEvents", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' PlayerID11, PlayerID12, PlayerID21 and PlayerID22 are four independent columns. Nothing in
    ''' this class groups them or checks one against another, and each is filtered through its own
    ''' where slot.
    ''' </summary>
    Public Overridable Property PlayerID11 As String 
      Get 
         Return MyBase.GetString("PlayerID11")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerID11", Value )
       End Set 
    End Property 

    Public Overridable Property PlayerID12 As String 
      Get 
         Return MyBase.GetString("PlayerID12")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerID12", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' Events1 and Events2 are plain text columns. No parsing, splitting or validation of their
    ''' contents happens in this class, so any structure inside the text is for the caller to
    ''' interpret.
    ''' </summary>
    Public Overridable Property Events1 As String 
      Get 
         Return MyBase.GetString("Events1")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("Events1", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' ID1 and ID2 are handled exactly like the other columns: a string getter, a string setter, a
    ''' DbType.String parameter, one where slot and one aggregate slot each.
    ''' </summary>
    Public Overridable Property ID1 As String 
      Get 
         Return MyBase.GetString("ID1")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("ID1", Value )
       End Set 
    End Property 

    Public Overridable Property PlayerID21 As String 
      Get 
         Return MyBase.GetString("PlayerID21")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerID21", Value )
       End Set 
    End Property 

    Public Overridable Property PlayerID22 As String 
      Get 
         Return MyBase.GetString("PlayerID22")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerID22", Value )
       End Set 
    End Property 

    Public Overridable Property Events2 As String 
      Get 
         Return MyBase.GetString("Events2")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("Events2", Value )
       End Set 
    End Property 

    Public Overridable Property ID2 As String 
      Get 
         Return MyBase.GetString("ID2")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("ID2", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' The four PlayerName columns are read separately from the four PlayerID columns. Setting a
    ''' name in memory does not change any id, and setting an id does not refresh any name.
    ''' </summary>
    Public Overridable Property PlayerName11 As String 
      Get 
         Return MyBase.GetString("PlayerName11")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerName11", Value )
       End Set 
    End Property 

    Public Overridable Property PlayerName12 As String 
      Get 
         Return MyBase.GetString("PlayerName12")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerName12", Value )
       End Set 
    End Property 

    Public Overridable Property PlayerName21 As String 
      Get 
         Return MyBase.GetString("PlayerName21")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerName21", Value )
       End Set 
    End Property 

    Public Overridable Property PlayerName22 As String 
      Get 
         Return MyBase.GetString("PlayerName22")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("PlayerName22", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' TournamentName is read from its own column, not looked up from TournamentID here. Changing
    ''' TournamentID in memory leaves TournamentName as it was loaded.
    ''' </summary>
    Public Overridable Property TournamentName As String 
      Get 
         Return MyBase.GetString("TournamentName")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("TournamentName", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' HostCountry is text on its own, separate from the CountryID, CountryName and CountryCode
    ''' columns. Nothing in this class relates it to them.
    ''' </summary>
    Public Overridable Property HostCountry As String 
      Get 
         Return MyBase.GetString("HostCountry")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("HostCountry", Value )
       End Set 
    End Property 

    Public Overridable Property HostCity As String 
      Get 
         Return MyBase.GetString("HostCity")
      End Get 
      Set(ByVal Value As String)
         MyBase.SetString("HostCity", Value )
       End Set 
    End Property 

    ''' <summary>
    ''' StartDate is text. Parse it before doing date arithmetic.
    ''' </summary>
    Public Overridable Property StartDate As String 
      Get 
         ' The text comes back as the base reads it. No culture, format or time zone handling
         ' happens in this class, so turning it into a date is left to the caller, who must know
         ' the stored format.
         Return MyBase.GetString("StartDate")
      End Get 
      Set(ByVal Value As String)
         ' Any text is accepted, including text that is not a date. Nothing here checks the format
         ' before SetString stores it.
         MyBase.SetString("StartDate", Value )
       End Set 
    End Property 


#Region "String Properties"

    ''' <summary>
    ''' Each s_ property wraps its typed twin with null handling: reads map a null column to
    ''' String.Empty, and writes map String.Empty to a null column. StringPropertyNames also holds
    ''' their names as text, for code that refers to them by name.
    ''' </summary>
    Public Overridable Property s_MatchID As String 
      Get 
			' Null is checked first so a null column reads as String.Empty and is never handed to
			' GetStringAsString.
			If Me.IsColumnNull("MatchID") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("MatchID")
			End If
      End Get 
      Set(ByVal Value As String)
         ' An empty string is stored as a null column, not as "". Reading through s_MatchID
         ' therefore gives String.Empty for both, and the two cannot be told apart through the s_
         ' properties.
         If String.Empty = value then
				' Nothing also reaches this branch. Visual Basic's string = treats Nothing as
				' equal to String.Empty, so assigning Nothing to s_MatchID nulls the column and
				' never calls MatchID.
				Me.SetColumnNull("MatchID")
			Else
            ' The value passes through SetStringAsString and is then written via the typed MatchID
            ' property. An override of MatchID in a subclass therefore also runs when s_MatchID is
            ' set.
            Me.MatchID = MyBase.SetStringAsString("MatchID", Value )
			End If
       End Set 
    End Property 

    ''' <summary>
    ''' Only an exact String.Empty counts as empty. A value of " " fails that test, so it goes on to
    ''' SetStringAsString and TournamentID, and the column is not nulled.
    ''' </summary>
    Public Overridable Property s_TournamentID As String 
      Get 
			If Me.IsColumnNull("TournamentID") Then
				Return String.Empty
			Else
            ' Reads go straight to GetStringAsString and not through the TournamentID property,
            ' while the setter below does go through it. A subclass that overrides TournamentID
            ' therefore sees writes made through s_TournamentID but not reads.
            Return MyBase.GetStringAsString("TournamentID")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("TournamentID")
			Else
            ' TournamentID receives the return value of SetStringAsString, not the raw input, so
            ' any conversion the base applies has already happened by the time the typed setter
            ' runs.
            Me.TournamentID = MyBase.SetStringAsString("TournamentID", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_GroupName As String 
      Get 
			' After s_GroupName is set to "", this test is true on the next read, so the getter
			' returns String.Empty without calling GetStringAsString at all.
			If Me.IsColumnNull("GroupName") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("GroupName")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("GroupName")
			Else
            Me.GroupName = MyBase.SetStringAsString("GroupName", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_Stage As String 
      Get 
			If Me.IsColumnNull("Stage") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("Stage")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("Stage")
			Else
            Me.Stage = MyBase.SetStringAsString("Stage", Value )
			End If
       End Set 
    End Property 

    ''' <summary>
    ''' Sorting rows by s_MatchNo puts every null MatchNo first. Nulls read as String.Empty, and the
    ''' empty string orders before any other text. The text order of "10" before "2" stays the same
    ''' as for MatchNo.
    ''' </summary>
    Public Overridable Property s_MatchNo As String 
      Get 
			If Me.IsColumnNull("MatchNo") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("MatchNo")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("MatchNo")
			Else
            Me.MatchNo = MyBase.SetStringAsString("MatchNo", Value )
			End If
       End Set 
    End Property 

    ''' <summary>
    ''' Comparing s_CountryID1 with s_CountryID2 treats two null sides as equal, since both read as
    ''' String.Empty. IsColumnNull is what tells a missing side from a present one.
    ''' </summary>
    Public Overridable Property s_CountryID1 As String 
      Get 
			If Me.IsColumnNull("CountryID1") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("CountryID1")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryID1")
			Else
            Me.CountryID1 = MyBase.SetStringAsString("CountryID1", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_CountryID2 As String 
      Get 
			If Me.IsColumnNull("CountryID2") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("CountryID2")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryID2")
			Else
            Me.CountryID2 = MyBase.SetStringAsString("CountryID2", Value )
			End If
       End Set 
    End Property 

    ''' <summary>
    ''' An empty string clears the score to null, so String.Empty can never be stored as a score
    ''' through this property.
    ''' </summary>
    Public Overridable Property s_CountryID1Score As String 
      Get 
			If Me.IsColumnNull("CountryID1Score") Then
				Return String.Empty
			Else
            ' Integer.Parse(s_CountryID1Score) throws FormatException when the score column is
            ' null, because the branch above hands back String.Empty. Test for String.Empty before
            ' parsing.
            Return MyBase.GetStringAsString("CountryID1Score")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryID1Score")
			Else
            Me.CountryID1Score = MyBase.SetStringAsString("CountryID1Score", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_CountryID2Score As String 
      Get 
			If Me.IsColumnNull("CountryID2Score") Then
				Return String.Empty
			Else
            ' Integer.TryParse on this value returns False and sets its result to 0 when the
            ' column is null. Code that ignores the False return turns a missing score into a
            ' score of 0.
            Return MyBase.GetStringAsString("CountryID2Score")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryID2Score")
			Else
            Me.CountryID2Score = MyBase.SetStringAsString("CountryID2Score", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_WinCountryID As String 
      Get 
			If Me.IsColumnNull("WinCountryID") Then
				Return String.Empty
			Else
            ' A null WinCountryID reads as String.Empty. Compared with s_CountryID1 on a row where
            ' CountryID1 is also null, the result is True, so a missing winner can look like a
            ' match with a missing side.
            Return MyBase.GetStringAsString("WinCountryID")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("WinCountryID")
			Else
            Me.WinCountryID = MyBase.SetStringAsString("WinCountryID", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayType As String 
      Get 
			If Me.IsColumnNull("PlayType") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayType")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayType")
			Else
            Me.PlayType = MyBase.SetStringAsString("PlayType", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_CountryName1 As String 
      Get 
			If Me.IsColumnNull("CountryName1") Then
				Return String.Empty
			Else
            ' The text comes from GetStringAsString, a different base call from the GetString that
            ' the CountryName1 getter uses. Reading the two properties therefore takes two base
            ' paths for the same column.
            Return MyBase.GetStringAsString("CountryName1")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryName1")
			Else
            Me.CountryName1 = MyBase.SetStringAsString("CountryName1", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_CountryCode1 As String 
      Get 
			If Me.IsColumnNull("CountryCode1") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("CountryCode1")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryCode1")
			Else
            Me.CountryCode1 = MyBase.SetStringAsString("CountryCode1", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_CountryName2 As String 
      Get 
			If Me.IsColumnNull("CountryName2") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("CountryName2")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryName2")
			Else
            Me.CountryName2 = MyBase.SetStringAsString("CountryName2", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_CountryCode2 As String 
      Get 
			If Me.IsColumnNull("CountryCode2") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("CountryCode2")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("CountryCode2")
			Else
            Me.CountryCode2 = MyBase.SetStringAsString("CountryCode2", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_GameID As String 
      Get 
			If Me.IsColumnNull("GameID") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("GameID")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("GameID")
			Else
            Me.GameID = MyBase.SetStringAsString("GameID", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_GameNo As String 
      Get 
			If Me.IsColumnNull("GameNo") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("GameNo")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("GameNo")
			Else
            Me.GameNo = MyBase.SetStringAsString("GameNo", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayEvents As String 
      Get 
			If Me.IsColumnNull("PlayEvents") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayEvents")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayEvents")
			Else
            Me.PlayEvents = MyBase.SetStringAsString("PlayEvents", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_LineUpID1 As String 
      Get 
			If Me.IsColumnNull("LineUpID1") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("LineUpID1")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("LineUpID1")
			Else
            Me.LineUpID1 = MyBase.SetStringAsString("LineUpID1", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_LineUpID2 As String 
      Get 
			If Me.IsColumnNull("LineUpID2") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("LineUpID2")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("LineUpID2")
			Else
            Me.LineUpID2 = MyBase.SetStringAsString("LineUpID2", Value )
			End If
       End Set 
    End Property 

    ''' <summary>
    ''' Setting "" makes Score1 null, and reading a null Score1 gives "". Code that treats "" as
    ''' zero would misread a missing score.
    ''' </summary>
    Public Overridable Property s_Score1 As String 
      Get 
			If Me.IsColumnNull("Score1") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("Score1")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("Score1")
			Else
            ' "0" is not String.Empty, so it is stored as a score through Score1. Only
            ' String.Empty or Nothing clears the column, which keeps a zero score and a missing
            ' score apart in the data.
            Me.Score1 = MyBase.SetStringAsString("Score1", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_Score2 As String 
      Get 
			If Me.IsColumnNull("Score2") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("Score2")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("Score2")
			Else
            Me.Score2 = MyBase.SetStringAsString("Score2", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_Score3 As String 
      Get 
			If Me.IsColumnNull("Score3") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("Score3")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("Score3")
			Else
            Me.Score3 = MyBase.SetStringAsString("Score3", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_WinnerID As String 
      Get 
			If Me.IsColumnNull("WinnerID") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("WinnerID")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("WinnerID")
			Else
            Me.WinnerID = MyBase.SetStringAsString("WinnerID", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_GamePlayType As String 
      Get 
			If Me.IsColumnNull("GamePlayType") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("GamePlayType")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("GamePlayType")
			Else
            Me.GamePlayType = MyBase.SetStringAsString("GamePlayType", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_MatchPlayEvents As String 
      Get 
			If Me.IsColumnNull("MatchPlayEvents") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("MatchPlayEvents")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("MatchPlayEvents")
			Else
            Me.MatchPlayEvents = MyBase.SetStringAsString("MatchPlayEvents", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerID11 As String 
      Get 
			If Me.IsColumnNull("PlayerID11") Then
				Return String.Empty
			Else
            ' Two rows whose PlayerID11 columns are both null give the same String.Empty here.
            ' De-duplicating by the s_PlayerID11 value would therefore merge every missing id into
            ' one entry.
            Return MyBase.GetStringAsString("PlayerID11")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerID11")
			Else
            Me.PlayerID11 = MyBase.SetStringAsString("PlayerID11", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerID12 As String 
      Get 
			If Me.IsColumnNull("PlayerID12") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayerID12")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerID12")
			Else
            Me.PlayerID12 = MyBase.SetStringAsString("PlayerID12", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_Events1 As String 
      Get 
			If Me.IsColumnNull("Events1") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("Events1")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("Events1")
			Else
            Me.Events1 = MyBase.SetStringAsString("Events1", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_ID1 As String 
      Get 
			If Me.IsColumnNull("ID1") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("ID1")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("ID1")
			Else
            Me.ID1 = MyBase.SetStringAsString("ID1", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerID21 As String 
      Get 
			If Me.IsColumnNull("PlayerID21") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayerID21")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerID21")
			Else
            Me.PlayerID21 = MyBase.SetStringAsString("PlayerID21", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerID22 As String 
      Get 
			If Me.IsColumnNull("PlayerID22") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayerID22")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerID22")
			Else
            Me.PlayerID22 = MyBase.SetStringAsString("PlayerID22", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_Events2 As String 
      Get 
			If Me.IsColumnNull("Events2") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("Events2")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("Events2")
			Else
            Me.Events2 = MyBase.SetStringAsString("Events2", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_ID2 As String 
      Get 
			If Me.IsColumnNull("ID2") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("ID2")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("ID2")
			Else
            Me.ID2 = MyBase.SetStringAsString("ID2", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerName11 As String 
      Get 
			If Me.IsColumnNull("PlayerName11") Then
				Return String.Empty
			Else
            ' A null name shows as String.Empty, so displaying this value gives a blank entry with
            ' nothing to mark that the name is missing.
            Return MyBase.GetStringAsString("PlayerName11")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerName11")
			Else
            Me.PlayerName11 = MyBase.SetStringAsString("PlayerName11", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerName12 As String 
      Get 
			If Me.IsColumnNull("PlayerName12") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayerName12")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerName12")
			Else
            Me.PlayerName12 = MyBase.SetStringAsString("PlayerName12", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerName21 As String 
      Get 
			If Me.IsColumnNull("PlayerName21") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayerName21")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerName21")
			Else
            Me.PlayerName21 = MyBase.SetStringAsString("PlayerName21", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_PlayerName22 As String 
      Get 
			If Me.IsColumnNull("PlayerName22") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("PlayerName22")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("PlayerName22")
			Else
            Me.PlayerName22 = MyBase.SetStringAsString("PlayerName22", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_TournamentName As String 
      Get 
			If Me.IsColumnNull("TournamentName") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("TournamentName")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("TournamentName")
			Else
            Me.TournamentName = MyBase.SetStringAsString("TournamentName", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_HostCountry As String 
      Get 
			If Me.IsColumnNull("HostCountry") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("HostCountry")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("HostCountry")
			Else
            Me.HostCountry = MyBase.SetStringAsString("HostCountry", Value )
			End If
       End Set 
    End Property 

    Public Overridable Property s_HostCity As String 
      Get 
			If Me.IsColumnNull("HostCity") Then
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("HostCity")
			End If
      End Get 
      Set(ByVal Value As String)
         If String.Empty = value then
				Me.SetColumnNull("HostCity")
			Else
            Me.HostCity = MyBase.SetStringAsString("HostCity", Value )
			End If
       End Set 
    End Property 

    ''' <summary>
    ''' Null and an empty date both read back as String.Empty through this property.
    ''' </summary>
    Public Overridable Property s_StartDate As String 
      Get 
			If Me.IsColumnNull("StartDate") Then
				' Date.Parse(s_StartDate) throws FormatException for a null start date, because
				' this branch hands back String.Empty. Test for it before parsing.
				Return String.Empty
			Else
            Return MyBase.GetStringAsString("StartDate")
			End If
      End Get 
      Set(ByVal Value As String)
         ' An empty string nulls StartDate instead of storing "".
         If String.Empty = value then
				Me.SetColumnNull("StartDate")
			Else
            ' The text is handed on without a format check, so any non-empty value, date or not,
            ' reaches StartDate's setter.
            Me.StartDate = MyBase.SetStringAsString("StartDate", Value )
			End If
       End Set 
    End Property 


#End Region  

#End Region	

#Region "Where Clause"
    ''' <summary>
    ''' Lazily creates one WhereClause per entity. Repeated reads return the same clause, so its
    ''' cached parameters persist until FlushData.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
      Get
        ' Apart from this getter, the only place that touches _whereClause is FlushData, which
        ' sets it back to Nothing. So one clause serves every read between two flushes.
        If _whereClause Is Nothing Then
            ' The clause receives Me, so every condition it or its tear-off builds lands on this
            ' entity's Query.
            _whereClause = New WhereClause(Me)
        End If
        Return _whereClause
      End Get
    End Property

    ''' <summary>
    ''' Builds where conditions on the owning entity's query. The column properties add at most one
    ''' cached condition per column. TearOff adds a new one on every read.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Uncached factory for where parameters. Every property read adds a condition to the query
        ''' and returns it.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' The tear-off stores only its owning clause and reaches the Query through
            ''' _clause._entity on each read. It holds no parameter of its own and follows whatever
            ''' entity the clause was built with.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub


			''' <summary>
			''' Each read builds a new parameter and adds it to the query at once. Two reads
			''' therefore give two conditions on the same column, joined by the conjunction passed
			''' to Load. Read this only when a second, independent condition is wanted. Reading it
			''' just to inspect a value still adds a condition.
			''' </summary>
			Public ReadOnly Property MatchID() As WhereParameter
                Get
                    ' Every condition starts with the Equal operand. Any other comparison has to
                    ' be set on the returned parameter before the query is loaded.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
                    ' The parameter is on the Query as soon as this line runs, before the caller
                    ' sees it. Dropping the returned object without setting its value does not
                    ' take the condition back off. In this class only WhereClauseReset, through
                    ' FlushWhereParameters, removes where conditions.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property TournamentID() As WhereParameter
                Get
                    ' ColumnNames.TournamentID and Parameters.TournamentID must name the same
                    ' column. The first names the column the condition is on, and the second
                    ' supplies the SQLite parameter that carries its value. Mixing two columns'
                    ' members in one line would tie the value to the wrong name.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property GroupName() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.GroupName, Parameters.GroupName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property Stage() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Stage, Parameters.Stage, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property MatchNo() As WhereParameter
                Get
                    ' Range example for MatchNo: Where.MatchNo for the lower bound and
                    ' TearOff.MatchNo for the upper bound give two MatchNo conditions joined by
                    ' "AND". If the column compares as text, a range from "1" to "2" also takes in
                    ' "10", which sorts between them.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property CountryID1() As WhereParameter
                Get
                    ' Each read of TearOff.CountryID1 adds one more condition. Reading it three
                    ' times in a loop leaves three CountryID1 conditions on the Query, all joined
                    ' by the conjunction given to Load.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property CountryID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			''' <summary>
			''' The score is compared as a bound text value, like every column of this view.
			''' </summary>
			Public ReadOnly Property CountryID1Score() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property CountryID2Score() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property WinCountryID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.WinCountryID, Parameters.WinCountryID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayType() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayType, Parameters.PlayType, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property CountryName1() As WhereParameter
                Get
                    ' Equal on a name column means an exact match of the bound text. A partial
                    ' name or a different letter case does not match with this operand.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property CountryCode1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property CountryName2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property CountryCode2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property GameID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.GameID, Parameters.GameID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property GameNo() As WhereParameter
                Get
                    ' Every tear-off property has the same three parts: a column constant, a fresh
                    ' parameter from Parameters, and the Equal operand. They differ only by
                    ' column, so a new column's property follows this pattern with its own
                    ' members.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.GameNo, Parameters.GameNo, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayEvents() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayEvents, Parameters.PlayEvents, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property LineUpID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID1, Parameters.LineUpID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property LineUpID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID2, Parameters.LineUpID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property Score1() As WhereParameter
                Get
                    ' Score1, Score2 and Score3 each have their own tear-off property. A filter on
                    ' a game's scores therefore needs one condition per column, never one
                    ' condition covering all three.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Score1, Parameters.Score1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property Score2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Score2, Parameters.Score2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property Score3() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Score3, Parameters.Score3, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property WinnerID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.WinnerID, Parameters.WinnerID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property GamePlayType() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.GamePlayType, Parameters.GamePlayType, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property MatchPlayEvents() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchPlayEvents, Parameters.MatchPlayEvents, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerID11() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID11, Parameters.PlayerID11, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerID12() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID12, Parameters.PlayerID12, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property Events1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Events1, Parameters.Events1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property ID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerID21() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID21, Parameters.PlayerID21, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerID22() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID22, Parameters.PlayerID22, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property Events2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Events2, Parameters.Events2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property ID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerName11() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName11, Parameters.PlayerName11, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerName12() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName12, Parameters.PlayerName12, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerName21() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName21, Parameters.PlayerName21, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property PlayerName22() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName22, Parameters.PlayerName22, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property TournamentName() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property HostCountry() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property HostCity() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCity, Parameters.HostCity, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

			Public ReadOnly Property StartDate() As WhereParameter
                Get
                    ' The date is compared as text. Range conditions only follow date order if the
                    ' stored format sorts the same way.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set once by the constructor and never reassigned. Every property dereferences it, so
            ''' a tear-off constructed with Nothing would throw NullReferenceException on its first
            ''' property read.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

		''' <summary>
		''' The first read creates a MatchID condition, adds it to the query and keeps it. Later
		''' reads return that same object, so setting Value twice changes one condition instead of
		''' adding a second. To filter the same column twice, for example as a range, take the
		''' second parameter from TearOff.MatchID.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
                ' The Nothing test is the whole cache. Once the slot holds a parameter, TearOff is
                ' not read again for MatchID until WhereClauseReset sets the slot back to Nothing.
                If _MatchID_W Is Nothing Then
                    ' This single read of TearOff.MatchID is what adds the condition to the Query.
                    ' The slot only remembers the object that was added.
                    _MatchID_W = TearOff.MatchID
                End If
                Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
                If _TournamentID_W Is Nothing Then
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property GroupName() As WhereParameter 
			Get
                If _GroupName_W Is Nothing Then
                    _GroupName_W = TearOff.GroupName
                End If
                Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property Stage() As WhereParameter 
			Get
                If _Stage_W Is Nothing Then
                    _Stage_W = TearOff.Stage
                End If
                Return _Stage_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As WhereParameter 
			Get
                If _MatchNo_W Is Nothing Then
                    ' Example: Where.MatchNo.Value = "5" followed by Where.MatchNo.Value = "6"
                    ' leaves one MatchNo condition holding "6", because the second read returns
                    ' the cached parameter.
                    _MatchNo_W = TearOff.MatchNo
                End If
                Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As WhereParameter 
			Get
                If _CountryID1_W Is Nothing Then
                    _CountryID1_W = TearOff.CountryID1
                End If
                Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As WhereParameter 
			Get
                If _CountryID2_W Is Nothing Then
                    _CountryID2_W = TearOff.CountryID2
                End If
                Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As WhereParameter 
			Get
                If _CountryID1Score_W Is Nothing Then
                    _CountryID1Score_W = TearOff.CountryID1Score
                End If
                Return _CountryID1Score_W
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As WhereParameter 
			Get
                If _CountryID2Score_W Is Nothing Then
                    _CountryID2Score_W = TearOff.CountryID2Score
                End If
                Return _CountryID2Score_W
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As WhereParameter 
			Get
                If _WinCountryID_W Is Nothing Then
                    _WinCountryID_W = TearOff.WinCountryID
                End If
                Return _WinCountryID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As WhereParameter 
			Get
                If _PlayType_W Is Nothing Then
                    _PlayType_W = TearOff.PlayType
                End If
                Return _PlayType_W
			End Get
		End Property

		Public ReadOnly Property CountryName1() As WhereParameter 
			Get
                If _CountryName1_W Is Nothing Then
                    _CountryName1_W = TearOff.CountryName1
                End If
                Return _CountryName1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As WhereParameter 
			Get
                If _CountryCode1_W Is Nothing Then
                    _CountryCode1_W = TearOff.CountryCode1
                End If
                Return _CountryCode1_W
			End Get
		End Property

		Public ReadOnly Property CountryName2() As WhereParameter 
			Get
                If _CountryName2_W Is Nothing Then
                    _CountryName2_W = TearOff.CountryName2
                End If
                Return _CountryName2_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As WhereParameter 
			Get
                If _CountryCode2_W Is Nothing Then
                    _CountryCode2_W = TearOff.CountryCode2
                End If
                Return _CountryCode2_W
			End Get
		End Property

		Public ReadOnly Property GameID() As WhereParameter 
			Get
                If _GameID_W Is Nothing Then
                    _GameID_W = TearOff.GameID
                End If
                Return _GameID_W
			End Get
		End Property

		Public ReadOnly Property GameNo() As WhereParameter 
			Get
                If _GameNo_W Is Nothing Then
                    _GameNo_W = TearOff.GameNo
                End If
                Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As WhereParameter 
			Get
                If _PlayEvents_W Is Nothing Then
                    _PlayEvents_W = TearOff.PlayEvents
                End If
                Return _PlayEvents_W
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As WhereParameter 
			Get
                If _LineUpID1_W Is Nothing Then
                    _LineUpID1_W = TearOff.LineUpID1
                End If
                Return _LineUpID1_W
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As WhereParameter 
			Get
                If _LineUpID2_W Is Nothing Then
                    _LineUpID2_W = TearOff.LineUpID2
                End If
                Return _LineUpID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As WhereParameter 
			Get
                If _Score1_W Is Nothing Then
                    ' LoadAll does not clear this slot. A read of Where.Score1 after a load
                    ' returns the same parameter object, still holding the value set before that
                    ' load.
                    _Score1_W = TearOff.Score1
                End If
                Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As WhereParameter 
			Get
                If _Score2_W Is Nothing Then
                    _Score2_W = TearOff.Score2
                End If
                Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As WhereParameter 
			Get
                If _Score3_W Is Nothing Then
                    _Score3_W = TearOff.Score3
                End If
                Return _Score3_W
			End Get
		End Property

		Public ReadOnly Property WinnerID() As WhereParameter 
			Get
                If _WinnerID_W Is Nothing Then
                    _WinnerID_W = TearOff.WinnerID
                End If
                Return _WinnerID_W
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As WhereParameter 
			Get
                If _GamePlayType_W Is Nothing Then
                    _GamePlayType_W = TearOff.GamePlayType
                End If
                Return _GamePlayType_W
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As WhereParameter 
			Get
                If _MatchPlayEvents_W Is Nothing Then
                    _MatchPlayEvents_W = TearOff.MatchPlayEvents
                End If
                Return _MatchPlayEvents_W
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As WhereParameter 
			Get
                If _PlayerID11_W Is Nothing Then
                    _PlayerID11_W = TearOff.PlayerID11
                End If
                Return _PlayerID11_W
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As WhereParameter 
			Get
                If _PlayerID12_W Is Nothing Then
                    _PlayerID12_W = TearOff.PlayerID12
                End If
                Return _PlayerID12_W
			End Get
		End Property

		Public ReadOnly Property Events1() As WhereParameter 
			Get
                If _Events1_W Is Nothing Then
                    _Events1_W = TearOff.Events1
                End If
                Return _Events1_W
			End Get
		End Property

		Public ReadOnly Property ID1() As WhereParameter 
			Get
                If _ID1_W Is Nothing Then
                    _ID1_W = TearOff.ID1
                End If
                Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As WhereParameter 
			Get
                If _PlayerID21_W Is Nothing Then
                    _PlayerID21_W = TearOff.PlayerID21
                End If
                Return _PlayerID21_W
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As WhereParameter 
			Get
                If _PlayerID22_W Is Nothing Then
                    _PlayerID22_W = TearOff.PlayerID22
                End If
                Return _PlayerID22_W
			End Get
		End Property

		Public ReadOnly Property Events2() As WhereParameter 
			Get
                If _Events2_W Is Nothing Then
                    _Events2_W = TearOff.Events2
                End If
                Return _Events2_W
			End Get
		End Property

		Public ReadOnly Property ID2() As WhereParameter 
			Get
                If _ID2_W Is Nothing Then
                    _ID2_W = TearOff.ID2
                End If
                Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerName11() As WhereParameter 
			Get
                If _PlayerName11_W Is Nothing Then
                    _PlayerName11_W = TearOff.PlayerName11
                End If
                Return _PlayerName11_W
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As WhereParameter 
			Get
                If _PlayerName12_W Is Nothing Then
                    _PlayerName12_W = TearOff.PlayerName12
                End If
                Return _PlayerName12_W
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As WhereParameter 
			Get
                If _PlayerName21_W Is Nothing Then
                    _PlayerName21_W = TearOff.PlayerName21
                End If
                Return _PlayerName21_W
			End Get
		End Property

		Public ReadOnly Property PlayerName22() As WhereParameter 
			Get
                If _PlayerName22_W Is Nothing Then
                    _PlayerName22_W = TearOff.PlayerName22
                End If
                Return _PlayerName22_W
			End Get
		End Property

		Public ReadOnly Property TournamentName() As WhereParameter 
			Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
			End Get
		End Property

		Public ReadOnly Property HostCountry() As WhereParameter 
			Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
			End Get
		End Property

		Public ReadOnly Property HostCity() As WhereParameter 
			Get
                If _HostCity_W Is Nothing Then
                    _HostCity_W = TearOff.HostCity
                End If
                Return _HostCity_W
			End Get
		End Property

		Public ReadOnly Property StartDate() As WhereParameter 
			Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
			End Get
		End Property


			''' <summary>
			''' One cache slot per column. Nothing means no condition for that column has been added
			''' since the last reset.
			''' </summary>
			Private _MatchID_W As WhereParameter = Nothing
			''' <summary>
			''' Each slot is named after its column plus _W. AggregateClause declares slots with the
			''' same names typed AggregateParameter, but the two sets are fields of different
			''' classes and never share a value.
			''' </summary>
			Private _TournamentID_W As WhereParameter = Nothing
			Private _GroupName_W As WhereParameter = Nothing
			Private _Stage_W As WhereParameter = Nothing
			Private _MatchNo_W As WhereParameter = Nothing
			Private _CountryID1_W As WhereParameter = Nothing
			Private _CountryID2_W As WhereParameter = Nothing
			Private _CountryID1Score_W As WhereParameter = Nothing
			Private _CountryID2Score_W As WhereParameter = Nothing
			Private _WinCountryID_W As WhereParameter = Nothing
			Private _PlayType_W As WhereParameter = Nothing
			Private _CountryName1_W As WhereParameter = Nothing
			Private _CountryCode1_W As WhereParameter = Nothing
			Private _CountryName2_W As WhereParameter = Nothing
			Private _CountryCode2_W As WhereParameter = Nothing
			Private _GameID_W As WhereParameter = Nothing
			Private _GameNo_W As WhereParameter = Nothing
			Private _PlayEvents_W As WhereParameter = Nothing
			Private _LineUpID1_W As WhereParameter = Nothing
			Private _LineUpID2_W As WhereParameter = Nothing
			Private _Score1_W As WhereParameter = Nothing
			Private _Score2_W As WhereParameter = Nothing
			Private _Score3_W As WhereParameter = Nothing
			Private _WinnerID_W As WhereParameter = Nothing
			Private _GamePlayType_W As WhereParameter = Nothing
			Private _MatchPlayEvents_W As WhereParameter = Nothing
			Private _PlayerID11_W As WhereParameter = Nothing
			Private _PlayerID12_W As WhereParameter = Nothing
			Private _Events1_W As WhereParameter = Nothing
			Private _ID1_W As WhereParameter = Nothing
			Private _PlayerID21_W As WhereParameter = Nothing
			Private _PlayerID22_W As WhereParameter = Nothing
			Private _Events2_W As WhereParameter = Nothing
			Private _ID2_W As WhereParameter = Nothing
			Private _PlayerName11_W As WhereParameter = Nothing
			Private _PlayerName12_W As WhereParameter = Nothing
			Private _PlayerName21_W As WhereParameter = Nothing
			Private _PlayerName22_W As WhereParameter = Nothing
			Private _TournamentName_W As WhereParameter = Nothing
			Private _HostCountry_W As WhereParameter = Nothing
			Private _HostCity_W As WhereParameter = Nothing
			''' <summary>
			''' A column added to the view needs a slot here, plus a cached property, a tear-off
			''' property, a line in WhereClauseReset, and matching Parameters and ColumnNames
			''' members. Without the reset line, its slot would keep its parameter after a reset.
			''' </summary>
			Private _StartDate_W As WhereParameter = Nothing

      ''' <summary>
      ''' Both halves are needed. Clearing only the cached fields would leave the old conditions in
      ''' the query. Flushing only the query would leave cached fields that later reads return
      ''' without adding them again, so that filter would be silently lost.
      ''' </summary>
      Public Sub WhereClauseReset()

			' Clearing a slot drops only the clause's reference. A parameter object a caller still
			' holds keeps its value, but Where's property no longer returns it.
			_MatchID_W = Nothing
			_TournamentID_W = Nothing
			_GroupName_W = Nothing
			_Stage_W = Nothing
			_MatchNo_W = Nothing
			_CountryID1_W = Nothing
			_CountryID2_W = Nothing
			_CountryID1Score_W = Nothing
			_CountryID2Score_W = Nothing
			_WinCountryID_W = Nothing
			_PlayType_W = Nothing
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
			_GameID_W = Nothing
			_GameNo_W = Nothing
			_PlayEvents_W = Nothing
			_LineUpID1_W = Nothing
			_LineUpID2_W = Nothing
			_Score1_W = Nothing
			_Score2_W = Nothing
			_Score3_W = Nothing
			_WinnerID_W = Nothing
			_GamePlayType_W = Nothing
			_MatchPlayEvents_W = Nothing
			_PlayerID11_W = Nothing
			_PlayerID12_W = Nothing
			_Events1_W = Nothing
			_ID1_W = Nothing
			_PlayerID21_W = Nothing
			_PlayerID22_W = Nothing
			_Events2_W = Nothing
			_ID2_W = Nothing
			_PlayerName11_W = Nothing
			_PlayerName12_W = Nothing
			_PlayerName21_W = Nothing
			_PlayerName22_W = Nothing
			_TournamentName_W = Nothing
			_HostCountry_W = Nothing
			_HostCity_W = Nothing
			_StartDate_W = Nothing
          ' This runs after the fields are cleared, so the next read of any column property
          ' creates a fresh parameter and adds it to the now empty query.
          Me._entity.Query.FlushWhereParameters()

      End Sub
	
      ''' <summary>
      ''' The clause reaches the query only through this entity. Both the column properties and the
      ''' reset act on its Query.
      ''' </summary>
      Private _entity As BusinessEntity
      ''' <summary>
      ''' Where passes Me. The declared type is BusinessEntity, not V_TeamMatchesWD, so the clause
      ''' uses only Query on it, and the column and parameter details come from ColumnNames and
      ''' Parameters instead.
      ''' </summary>
      Public Sub New(ByVal entity As BusinessEntity)
          Me._entity = entity
      End Sub
		
			
      ''' <summary>
      ''' Nothing until TearOff is first read. Every cached column property reads TearOff, so the
      ''' first cached read also creates this object.
      ''' </summary>
      Private _tearOff As TearOffWhereParameter
      ''' <summary>
      ''' One tear-off object per clause, created on first use. Its reads are not cached, unlike the
      ''' clause's own column properties.
      ''' </summary>
      Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				' Built once and reused. The tear-off holds no per-column state, so one instance
				' per clause is enough for any number of reads.
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
      End Property

    End Class

#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Lazily creates one AggregateClause per entity, which lasts until FlushData drops it.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
      Get
        ' Apart from this getter, the only place that touches _aggregateClause is FlushData, which
        ' sets it back to Nothing.
        If _aggregateClause Is Nothing Then
            _aggregateClause = New AggregateClause(Me)
        End If
        Return _aggregateClause
      End Get
    End Property

    ''' <summary>
    ''' Builds aggregate parameters on the owning entity's query, with the same
    ''' cached-versus-tear-off split as WhereClause.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
    ''' <summary>
    ''' Uncached factory for aggregate parameters. Each read adds one to the query.
    ''' </summary>
    Public class TearOffAggregateParameter

        ''' <summary>
        ''' Like the where tear-off, it keeps only the owning clause and builds every parameter on
        ''' demand.
        ''' </summary>
        Public Sub New(ByVal clause As AggregateClause)
            Me._clause = clause
        End Sub
		
	
		''' <summary>
		''' Every read adds a new aggregate parameter to the query. The local is named where but
		''' holds an aggregate parameter.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
				' The aggregate is added before it is returned, so dropping the result does not
				' remove it. AggregateClauseReset is the member here that flushes the aggregate
				' list.
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				' Unlike a where condition, no operand is passed. The aggregate is built from the
				' column name and a fresh parameter only, so anything more about it has to be set
				' on the returned object.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GroupName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GroupName, Parameters.GroupName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Stage() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stage, Parameters.Stage)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchNo() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1, Parameters.CountryID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As AggregateParameter
			Get
				' An aggregate over a score column works on what the view stores. This class binds
				' the parameter as DbType.String and converts nothing, so any numeric result
				' depends on how SQLite treats that column.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinCountryID, Parameters.WinCountryID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayType() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayType, Parameters.PlayType)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1, Parameters.CountryName1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2, Parameters.CountryName2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameID, Parameters.GameID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameNo() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameNo, Parameters.GameNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayEvents, Parameters.PlayEvents)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID1, Parameters.LineUpID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID2, Parameters.LineUpID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score1, Parameters.Score1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score2, Parameters.Score2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score3() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score3, Parameters.Score3)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property WinnerID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinnerID, Parameters.WinnerID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GamePlayType, Parameters.GamePlayType)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchPlayEvents, Parameters.MatchPlayEvents)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID11, Parameters.PlayerID11)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID12, Parameters.PlayerID12)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Events1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events1, Parameters.Events1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID21, Parameters.PlayerID21)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID22, Parameters.PlayerID22)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Events2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events2, Parameters.Events2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName11() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName11, Parameters.PlayerName11)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName12, Parameters.PlayerName12)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName21, Parameters.PlayerName21)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName22() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName22, Parameters.PlayerName22)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TournamentName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property HostCountry() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCountry, Parameters.HostCountry)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property HostCity() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCity, Parameters.HostCity)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property StartDate() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


		''' <summary>
		''' Set once by the constructor and never reassigned. Every property reaches the Query
		''' through it, so aggregates built here always go to the clause's entity.
		''' </summary>
		Private _clause as AggregateClause
    End Class
#End Region	

		''' <summary>
		''' Cached like the where properties. The first read adds one MatchID aggregate to the
		''' query, and later reads hand back the same object. A second aggregate on the same column,
		''' such as a count next to a max, has to come from TearOff.MatchID.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
                ' The first read adds one aggregate and caches it, and later reads skip TearOff.
                ' Reading Aggregate.MatchID three times therefore adds exactly one MatchID
                ' aggregate to the Query.
                If _MatchID_W Is Nothing Then
                    _MatchID_W = TearOff.MatchID
                End If
                Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
                If _TournamentID_W Is Nothing Then
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property GroupName() As AggregateParameter 
			Get
                If _GroupName_W Is Nothing Then
                    _GroupName_W = TearOff.GroupName
                End If
                Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property Stage() As AggregateParameter 
			Get
                If _Stage_W Is Nothing Then
                    _Stage_W = TearOff.Stage
                End If
                Return _Stage_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As AggregateParameter 
			Get
                If _MatchNo_W Is Nothing Then
                    _MatchNo_W = TearOff.MatchNo
                End If
                Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As AggregateParameter 
			Get
                If _CountryID1_W Is Nothing Then
                    _CountryID1_W = TearOff.CountryID1
                End If
                Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As AggregateParameter 
			Get
                If _CountryID2_W Is Nothing Then
                    _CountryID2_W = TearOff.CountryID2
                End If
                Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As AggregateParameter 
			Get
                If _CountryID1Score_W Is Nothing Then
                    _CountryID1Score_W = TearOff.CountryID1Score
                End If
                Return _CountryID1Score_W
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As AggregateParameter 
			Get
                If _CountryID2Score_W Is Nothing Then
                    _CountryID2Score_W = TearOff.CountryID2Score
                End If
                Return _CountryID2Score_W
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As AggregateParameter 
			Get
                If _WinCountryID_W Is Nothing Then
                    _WinCountryID_W = TearOff.WinCountryID
                End If
                Return _WinCountryID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As AggregateParameter 
			Get
                If _PlayType_W Is Nothing Then
                    _PlayType_W = TearOff.PlayType
                End If
                Return _PlayType_W
			End Get
		End Property

		Public ReadOnly Property CountryName1() As AggregateParameter 
			Get
                If _CountryName1_W Is Nothing Then
                    _CountryName1_W = TearOff.CountryName1
                End If
                Return _CountryName1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As AggregateParameter 
			Get
                If _CountryCode1_W Is Nothing Then
                    _CountryCode1_W = TearOff.CountryCode1
                End If
                Return _CountryCode1_W
			End Get
		End Property

		Public ReadOnly Property CountryName2() As AggregateParameter 
			Get
                If _CountryName2_W Is Nothing Then
                    _CountryName2_W = TearOff.CountryName2
                End If
                Return _CountryName2_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As AggregateParameter 
			Get
                If _CountryCode2_W Is Nothing Then
                    _CountryCode2_W = TearOff.CountryCode2
                End If
                Return _CountryCode2_W
			End Get
		End Property

		Public ReadOnly Property GameID() As AggregateParameter 
			Get
                If _GameID_W Is Nothing Then
                    _GameID_W = TearOff.GameID
                End If
                Return _GameID_W
			End Get
		End Property

		Public ReadOnly Property GameNo() As AggregateParameter 
			Get
                If _GameNo_W Is Nothing Then
                    _GameNo_W = TearOff.GameNo
                End If
                Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As AggregateParameter 
			Get
                If _PlayEvents_W Is Nothing Then
                    _PlayEvents_W = TearOff.PlayEvents
                End If
                Return _PlayEvents_W
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As AggregateParameter 
			Get
                If _LineUpID1_W Is Nothing Then
                    _LineUpID1_W = TearOff.LineUpID1
                End If
                Return _LineUpID1_W
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As AggregateParameter 
			Get
                If _LineUpID2_W Is Nothing Then
                    _LineUpID2_W = TearOff.LineUpID2
                End If
                Return _LineUpID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As AggregateParameter 
			Get
                If _Score1_W Is Nothing Then
                    ' As with the where slots, LoadAll leaves this slot alone. The Score1
                    ' aggregate set up for one load is the same object returned for the next.
                    _Score1_W = TearOff.Score1
                End If
                Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As AggregateParameter 
			Get
                If _Score2_W Is Nothing Then
                    _Score2_W = TearOff.Score2
                End If
                Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As AggregateParameter 
			Get
                If _Score3_W Is Nothing Then
                    _Score3_W = TearOff.Score3
                End If
                Return _Score3_W
			End Get
		End Property

		Public ReadOnly Property WinnerID() As AggregateParameter 
			Get
                If _WinnerID_W Is Nothing Then
                    _WinnerID_W = TearOff.WinnerID
                End If
                Return _WinnerID_W
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As AggregateParameter 
			Get
                If _GamePlayType_W Is Nothing Then
                    _GamePlayType_W = TearOff.GamePlayType
                End If
                Return _GamePlayType_W
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As AggregateParameter 
			Get
                If _MatchPlayEvents_W Is Nothing Then
                    _MatchPlayEvents_W = TearOff.MatchPlayEvents
                End If
                Return _MatchPlayEvents_W
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As AggregateParameter 
			Get
                If _PlayerID11_W Is Nothing Then
                    _PlayerID11_W = TearOff.PlayerID11
                End If
                Return _PlayerID11_W
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As AggregateParameter 
			Get
                If _PlayerID12_W Is Nothing Then
                    _PlayerID12_W = TearOff.PlayerID12
                End If
                Return _PlayerID12_W
			End Get
		End Property

		Public ReadOnly Property Events1() As AggregateParameter 
			Get
                If _Events1_W Is Nothing Then
                    _Events1_W = TearOff.Events1
                End If
                Return _Events1_W
			End Get
		End Property

		Public ReadOnly Property ID1() As AggregateParameter 
			Get
                If _ID1_W Is Nothing Then
                    _ID1_W = TearOff.ID1
                End If
                Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As AggregateParameter 
			Get
                If _PlayerID21_W Is Nothing Then
                    _PlayerID21_W = TearOff.PlayerID21
                End If
                Return _PlayerID21_W
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As AggregateParameter 
			Get
                If _PlayerID22_W Is Nothing Then
                    _PlayerID22_W = TearOff.PlayerID22
                End If
                Return _PlayerID22_W
			End Get
		End Property

		Public ReadOnly Property Events2() As AggregateParameter 
			Get
                If _Events2_W Is Nothing Then
                    _Events2_W = TearOff.Events2
                End If
                Return _Events2_W
			End Get
		End Property

		Public ReadOnly Property ID2() As AggregateParameter 
			Get
                If _ID2_W Is Nothing Then
                    _ID2_W = TearOff.ID2
                End If
                Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerName11() As AggregateParameter 
			Get
                If _PlayerName11_W Is Nothing Then
                    _PlayerName11_W = TearOff.PlayerName11
                End If
                Return _PlayerName11_W
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As AggregateParameter 
			Get
                If _PlayerName12_W Is Nothing Then
                    _PlayerName12_W = TearOff.PlayerName12
                End If
                Return _PlayerName12_W
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As AggregateParameter 
			Get
                If _PlayerName21_W Is Nothing Then
                    _PlayerName21_W = TearOff.PlayerName21
                End If
                Return _PlayerName21_W
			End Get
		End Property

		Public ReadOnly Property PlayerName22() As AggregateParameter 
			Get
                If _PlayerName22_W Is Nothing Then
                    _PlayerName22_W = TearOff.PlayerName22
                End If
                Return _PlayerName22_W
			End Get
		End Property

		Public ReadOnly Property TournamentName() As AggregateParameter 
			Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
			End Get
		End Property

		Public ReadOnly Property HostCountry() As AggregateParameter 
			Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
			End Get
		End Property

		Public ReadOnly Property HostCity() As AggregateParameter 
			Get
                If _HostCity_W Is Nothing Then
                    _HostCity_W = TearOff.HostCity
                End If
                Return _HostCity_W
			End Get
		End Property

		Public ReadOnly Property StartDate() As AggregateParameter 
			Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
			End Get
		End Property


			''' <summary>
			''' One cache slot per column for aggregates. Nothing means none has been added since
			''' the last reset.
			''' </summary>
			Private _MatchID_W As AggregateParameter = Nothing
			Private _TournamentID_W As AggregateParameter = Nothing
			Private _GroupName_W As AggregateParameter = Nothing
			Private _Stage_W As AggregateParameter = Nothing
			Private _MatchNo_W As AggregateParameter = Nothing
			Private _CountryID1_W As AggregateParameter = Nothing
			Private _CountryID2_W As AggregateParameter = Nothing
			Private _CountryID1Score_W As AggregateParameter = Nothing
			Private _CountryID2Score_W As AggregateParameter = Nothing
			Private _WinCountryID_W As AggregateParameter = Nothing
			Private _PlayType_W As AggregateParameter = Nothing
			Private _CountryName1_W As AggregateParameter = Nothing
			Private _CountryCode1_W As AggregateParameter = Nothing
			Private _CountryName2_W As AggregateParameter = Nothing
			Private _CountryCode2_W As AggregateParameter = Nothing
			Private _GameID_W As AggregateParameter = Nothing
			Private _GameNo_W As AggregateParameter = Nothing
			Private _PlayEvents_W As AggregateParameter = Nothing
			Private _LineUpID1_W As AggregateParameter = Nothing
			Private _LineUpID2_W As AggregateParameter = Nothing
			Private _Score1_W As AggregateParameter = Nothing
			Private _Score2_W As AggregateParameter = Nothing
			Private _Score3_W As AggregateParameter = Nothing
			Private _WinnerID_W As AggregateParameter = Nothing
			Private _GamePlayType_W As AggregateParameter = Nothing
			Private _MatchPlayEvents_W As AggregateParameter = Nothing
			Private _PlayerID11_W As AggregateParameter = Nothing
			Private _PlayerID12_W As AggregateParameter = Nothing
			Private _Events1_W As AggregateParameter = Nothing
			Private _ID1_W As AggregateParameter = Nothing
			Private _PlayerID21_W As AggregateParameter = Nothing
			Private _PlayerID22_W As AggregateParameter = Nothing
			Private _Events2_W As AggregateParameter = Nothing
			Private _ID2_W As AggregateParameter = Nothing
			Private _PlayerName11_W As AggregateParameter = Nothing
			Private _PlayerName12_W As AggregateParameter = Nothing
			Private _PlayerName21_W As AggregateParameter = Nothing
			Private _PlayerName22_W As AggregateParameter = Nothing
			Private _TournamentName_W As AggregateParameter = Nothing
			Private _HostCountry_W As AggregateParameter = Nothing
			Private _HostCity_W As AggregateParameter = Nothing
			''' <summary>
			''' This is the same column set as the where slots. A new column needs a slot here and a
			''' line in AggregateClauseReset as well as its two aggregate properties.
			''' </summary>
			Private _StartDate_W As AggregateParameter = Nothing

      ''' <summary>
      ''' Same rule as WhereClauseReset. Clear the cached aggregate fields and flush the query's
      ''' aggregate list together, or the cache and the query fall out of step.
      ''' </summary>
      Public Sub AggregateClauseReset()

		' Clearing a slot drops only the clause's reference. An AggregateParameter a caller still
		' holds keeps its settings, but the cached property no longer returns it.
		_MatchID_W = Nothing
		_TournamentID_W = Nothing
		_GroupName_W = Nothing
		_Stage_W = Nothing
		_MatchNo_W = Nothing
		_CountryID1_W = Nothing
		_CountryID2_W = Nothing
		_CountryID1Score_W = Nothing
		_CountryID2Score_W = Nothing
		_WinCountryID_W = Nothing
		_PlayType_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
		_GameID_W = Nothing
		_GameNo_W = Nothing
		_PlayEvents_W = Nothing
		_LineUpID1_W = Nothing
		_LineUpID2_W = Nothing
		_Score1_W = Nothing
		_Score2_W = Nothing
		_Score3_W = Nothing
		_WinnerID_W = Nothing
		_GamePlayType_W = Nothing
		_MatchPlayEvents_W = Nothing
		_PlayerID11_W = Nothing
		_PlayerID12_W = Nothing
		_Events1_W = Nothing
		_ID1_W = Nothing
		_PlayerID21_W = Nothing
		_PlayerID22_W = Nothing
		_Events2_W = Nothing
		_ID2_W = Nothing
		_PlayerName11_W = Nothing
		_PlayerName12_W = Nothing
		_PlayerName21_W = Nothing
		_PlayerName22_W = Nothing
		_TournamentName_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_StartDate_W = Nothing
          ' After this, the next read of a column property adds a new aggregate parameter rather
          ' than returning one the query no longer holds.
          Me._entity.Query.FlushAggregateParameters()

      End Sub
    
      ''' <summary>
      ''' The aggregate parameters go to this entity's Query, the same query the where parameters
      ''' use.
      ''' </summary>
      Private _entity As BusinessEntity
      ''' <summary>
      ''' Aggregate passes Me. BusinessEntity is the declared type, so the clause uses nothing on it
      ''' but Query.
      ''' </summary>
      Public Sub New(ByVal entity As BusinessEntity)
          Me._entity = entity
      End Sub

      ''' <summary>
      ''' Nothing until TearOff is first read. The first cached aggregate read creates it.
      ''' </summary>
      Private _tearOff As TearOffAggregateParameter
      ''' <summary>
      ''' One tear-off per aggregate clause, created on first use.
      ''' </summary>
      Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				' One instance serves all reads, since it keeps no per-column state.
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
      End Property

    End Class
#End Region	

	''' <summary>
	''' The view is read-only, so no insert command is built.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		' The same Nothing is returned on every call. No command object is created, opened or
		' given parameters here.
		Return Nothing
	End Function

	''' <summary>
	''' No update command is built for the read-only view. Values changed through the setters stay
	''' in this object only.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		' Returning Nothing covers every column at once. There is no per-column choice, so changes
		' to any of the 42 properties get no update statement from this class.
		Return Nothing
	End Function

	''' <summary>
	''' No delete command is built for the read-only view.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		' As with insert and update, Nothing is returned unconditionally, and this class defines
		' no row key to delete by.
		Return Nothing
	End Function

#Region "Parameters"	
    ''' <summary>
    ''' Factory for the SQLite parameters used by where and aggregate conditions. Each property
    ''' returns a new object on every read, so two conditions never share one parameter instance.
    ''' </summary>
    Protected class Parameters 
  
		''' <summary>
		''' Shared, so no instance of Parameters is ever needed, and the nested clauses call these
		''' through the class name. As a Protected nested class it is reachable from
		''' V_TeamMatchesWD, its nested classes and its subclasses.
		''' </summary>
		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				' The parameter is named after the column and typed DbType.String, like every
				' column here. A value compared against MatchID is bound as text.
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				' Parameter and column share the name "TournamentID", because
				' ColumnNames.TournamentID supplies both. One constant change renames the
				' parameter too.
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GroupName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GroupName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Stage As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Stage, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				' A new SQLiteParameter is made on each read. A where condition and an aggregate
				' on MatchNo never share a parameter object, so setting the value of one cannot
				' change the other.
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1Score As SQLiteParameter
			Get
				' Scores are bound as text like every other column. Any numeric meaning depends on
				' how the view's column compares text.
				Return New SQLiteParameter(ColumnNames.CountryID1Score, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2Score, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinCountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinCountryID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayType, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GameID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameNo, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayEvents As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayEvents, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score1 As SQLiteParameter
			Get
				' Only the name and DbType.String are given. Size, direction and every other
				' setting stay at the SQLiteParameter defaults.
				Return New SQLiteParameter(ColumnNames.Score1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score3 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score3, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinnerID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinnerID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GamePlayType As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GamePlayType, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property MatchPlayEvents As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchPlayEvents, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID11 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID11, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID12 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID12, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Events1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID21 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID21, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID22 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID22, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Events2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName11 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName11, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName12 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName12, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName21 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName21, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName22 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName22, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property HostCountry As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.HostCountry, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property HostCity As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.HostCity, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property StartDate As SQLiteParameter
			Get
				' StartDate is bound as text. Its ordering follows the characters of the stored
				' format, not a calendar date.
				Return New SQLiteParameter(ColumnNames.StartDate, DbType.String)
			End Get
		End Property

	End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' Column names as they appear in the view. Each constant must match the view's column exactly,
    ''' since it becomes both the where and aggregate column and the SQLite parameter name.
    ''' </summary>
    Public class ColumnNames
		
		''' <summary>
		''' Const values are copied into calling code when it is compiled. Another assembly that
		''' uses these constants keeps the old text after a change here until it is rebuilt.
		''' </summary>
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const GroupName As String = "GroupName"
		Public Const Stage As String = "Stage"
		Public Const MatchNo As String = "MatchNo"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryID1Score As String = "CountryID1Score"
		Public Const CountryID2Score As String = "CountryID2Score"
		Public Const WinCountryID As String = "WinCountryID"
		Public Const PlayType As String = "PlayType"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const GameID As String = "GameID"
		Public Const GameNo As String = "GameNo"
		Public Const PlayEvents As String = "PlayEvents"
		Public Const LineUpID1 As String = "LineUpID1"
		Public Const LineUpID2 As String = "LineUpID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinnerID As String = "WinnerID"
		Public Const GamePlayType As String = "GamePlayType"
		Public Const MatchPlayEvents As String = "MatchPlayEvents"
		Public Const PlayerID11 As String = "PlayerID11"
		Public Const PlayerID12 As String = "PlayerID12"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID21 As String = "PlayerID21"
		Public Const PlayerID22 As String = "PlayerID22"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName11 As String = "PlayerName11"
		Public Const PlayerName12 As String = "PlayerName12"
		Public Const PlayerName21 As String = "PlayerName21"
		Public Const PlayerName22 As String = "PlayerName22"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		''' <summary>
		''' These 42 constants must stay in step with the typed properties' literals, the Parameters
		''' members and both hash tables, since each column appears in all of them.
		''' </summary>
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Maps a view column name to the matching property name. Here every pair is identical, so
		''' the map only confirms the name is known. An unknown or differently cased name returns
		''' Nothing, because Hashtable keys are case-sensitive by default.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is built on the first call and reused by every later call for the life of
			' the process.
			If ht Is Nothing Then

				' The Hashtable uses its default comparer, so keys compare by ordinal String
				' equality. ToPropertyName("Score1") returns "Score1", while
				' ToPropertyName("score1") and ToPropertyName("Score4") return Nothing.
				ht = new Hashtable
				
				' Indexer assignment overwrites an existing key rather than throwing, so a
				' repeated column name would silently keep the last property name.
				ht(V_TeamMatchesWD.ColumnNames.MatchID) = V_TeamMatchesWD.PropertyNames.MatchID
				ht(V_TeamMatchesWD.ColumnNames.TournamentID) = V_TeamMatchesWD.PropertyNames.TournamentID
				ht(V_TeamMatchesWD.ColumnNames.GroupName) = V_TeamMatchesWD.PropertyNames.GroupName
				ht(V_TeamMatchesWD.ColumnNames.Stage) = V_TeamMatchesWD.PropertyNames.Stage
				ht(V_TeamMatchesWD.ColumnNames.MatchNo) = V_TeamMatchesWD.PropertyNames.MatchNo
				ht(V_TeamMatchesWD.ColumnNames.CountryID1) = V_TeamMatchesWD.PropertyNames.CountryID1
				ht(V_TeamMatchesWD.ColumnNames.CountryID2) = V_TeamMatchesWD.PropertyNames.CountryID2
				ht(V_TeamMatchesWD.ColumnNames.CountryID1Score) = V_TeamMatchesWD.PropertyNames.CountryID1Score
				ht(V_TeamMatchesWD.ColumnNames.CountryID2Score) = V_TeamMatchesWD.PropertyNames.CountryID2Score
				ht(V_TeamMatchesWD.ColumnNames.WinCountryID) = V_TeamMatchesWD.PropertyNames.WinCountryID
				ht(V_TeamMatchesWD.ColumnNames.PlayType) = V_TeamMatchesWD.PropertyNames.PlayType
				ht(V_TeamMatchesWD.ColumnNames.CountryName1) = V_TeamMatchesWD.PropertyNames.CountryName1
				ht(V_TeamMatchesWD.ColumnNames.CountryCode1) = V_TeamMatchesWD.PropertyNames.CountryCode1
				ht(V_TeamMatchesWD.ColumnNames.CountryName2) = V_TeamMatchesWD.PropertyNames.CountryName2
				ht(V_TeamMatchesWD.ColumnNames.CountryCode2) = V_TeamMatchesWD.PropertyNames.CountryCode2
				ht(V_TeamMatchesWD.ColumnNames.GameID) = V_TeamMatchesWD.PropertyNames.GameID
				ht(V_TeamMatchesWD.ColumnNames.GameNo) = V_TeamMatchesWD.PropertyNames.GameNo
				ht(V_TeamMatchesWD.ColumnNames.PlayEvents) = V_TeamMatchesWD.PropertyNames.PlayEvents
				ht(V_TeamMatchesWD.ColumnNames.LineUpID1) = V_TeamMatchesWD.PropertyNames.LineUpID1
				ht(V_TeamMatchesWD.ColumnNames.LineUpID2) = V_TeamMatchesWD.PropertyNames.LineUpID2
				ht(V_TeamMatchesWD.ColumnNames.Score1) = V_TeamMatchesWD.PropertyNames.Score1
				ht(V_TeamMatchesWD.ColumnNames.Score2) = V_TeamMatchesWD.PropertyNames.Score2
				ht(V_TeamMatchesWD.ColumnNames.Score3) = V_TeamMatchesWD.PropertyNames.Score3
				ht(V_TeamMatchesWD.ColumnNames.WinnerID) = V_TeamMatchesWD.PropertyNames.WinnerID
				ht(V_TeamMatchesWD.ColumnNames.GamePlayType) = V_TeamMatchesWD.PropertyNames.GamePlayType
				ht(V_TeamMatchesWD.ColumnNames.MatchPlayEvents) = V_TeamMatchesWD.PropertyNames.MatchPlayEvents
				ht(V_TeamMatchesWD.ColumnNames.PlayerID11) = V_TeamMatchesWD.PropertyNames.PlayerID11
				ht(V_TeamMatchesWD.ColumnNames.PlayerID12) = V_TeamMatchesWD.PropertyNames.PlayerID12
				ht(V_TeamMatchesWD.ColumnNames.Events1) = V_TeamMatchesWD.PropertyNames.Events1
				ht(V_TeamMatchesWD.ColumnNames.ID1) = V_TeamMatchesWD.PropertyNames.ID1
				ht(V_TeamMatchesWD.ColumnNames.PlayerID21) = V_TeamMatchesWD.PropertyNames.PlayerID21
				ht(V_TeamMatchesWD.ColumnNames.PlayerID22) = V_TeamMatchesWD.PropertyNames.PlayerID22
				ht(V_TeamMatchesWD.ColumnNames.Events2) = V_TeamMatchesWD.PropertyNames.Events2
				ht(V_TeamMatchesWD.ColumnNames.ID2) = V_TeamMatchesWD.PropertyNames.ID2
				ht(V_TeamMatchesWD.ColumnNames.PlayerName11) = V_TeamMatchesWD.PropertyNames.PlayerName11
				ht(V_TeamMatchesWD.ColumnNames.PlayerName12) = V_TeamMatchesWD.PropertyNames.PlayerName12
				ht(V_TeamMatchesWD.ColumnNames.PlayerName21) = V_TeamMatchesWD.PropertyNames.PlayerName21
				ht(V_TeamMatchesWD.ColumnNames.PlayerName22) = V_TeamMatchesWD.PropertyNames.PlayerName22
				ht(V_TeamMatchesWD.ColumnNames.TournamentName) = V_TeamMatchesWD.PropertyNames.TournamentName
				ht(V_TeamMatchesWD.ColumnNames.HostCountry) = V_TeamMatchesWD.PropertyNames.HostCountry
				ht(V_TeamMatchesWD.ColumnNames.HostCity) = V_TeamMatchesWD.PropertyNames.HostCity
				' The table is filled completely on the first call. Later calls find ht already
				' set and go straight to the lookup below.
				ht(V_TeamMatchesWD.ColumnNames.StartDate) = V_TeamMatchesWD.PropertyNames.StartDate

			End If
        
			' A missing key yields Nothing from the Hashtable, and CType passes that through as a
			' null String. It does not throw.
			Return CType(ht(columnName), String)
        
        End Function

		''' <summary>
		''' Shared across all instances, so one table serves every V_TeamMatchesWD.
		''' </summary>
		Shared private ht As Hashtable = Nothing
    End Class
#End Region	

#Region "PropertyNames"
    ''' <summary>
    ''' Property names of this class. They equal the column names here, and the two maps in
    ''' ColumnNames and PropertyNames rely on each pair being listed in both.
    ''' </summary>
    Public class PropertyNames
		
		''' <summary>
		''' Each value equals the ColumnNames constant of the same name: PropertyNames.Score1 and
		''' ColumnNames.Score1 are both "Score1". If a property were renamed, only this class and
		''' the two tables would show the difference.
		''' </summary>
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const GroupName As String = "GroupName"
		Public Const Stage As String = "Stage"
		Public Const MatchNo As String = "MatchNo"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryID1Score As String = "CountryID1Score"
		Public Const CountryID2Score As String = "CountryID2Score"
		Public Const WinCountryID As String = "WinCountryID"
		Public Const PlayType As String = "PlayType"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const GameID As String = "GameID"
		Public Const GameNo As String = "GameNo"
		Public Const PlayEvents As String = "PlayEvents"
		Public Const LineUpID1 As String = "LineUpID1"
		Public Const LineUpID2 As String = "LineUpID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinnerID As String = "WinnerID"
		Public Const GamePlayType As String = "GamePlayType"
		Public Const MatchPlayEvents As String = "MatchPlayEvents"
		Public Const PlayerID11 As String = "PlayerID11"
		Public Const PlayerID12 As String = "PlayerID12"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID21 As String = "PlayerID21"
		Public Const PlayerID22 As String = "PlayerID22"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName11 As String = "PlayerName11"
		Public Const PlayerName12 As String = "PlayerName12"
		Public Const PlayerName21 As String = "PlayerName21"
		Public Const PlayerName22 As String = "PlayerName22"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Reverse of ColumnNames.ToPropertyName. Returns Nothing for a name that is not one of the
		''' constants, with the same case-sensitive lookup.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' Built once on first use and then reused. This is a separate table from the one
			' inside ColumnNames.
			If ht Is Nothing Then

				' ToColumnName("StartDate") returns "StartDate", but ToColumnName("s_StartDate")
				' returns Nothing, because the s_ names are not keys in this table.
				ht = new Hashtable
				
				' A repeated property name here would overwrite the earlier entry without error.
				ht(V_TeamMatchesWD.PropertyNames.MatchID) = V_TeamMatchesWD.ColumnNames.MatchID
				ht(V_TeamMatchesWD.PropertyNames.TournamentID) = V_TeamMatchesWD.ColumnNames.TournamentID
				ht(V_TeamMatchesWD.PropertyNames.GroupName) = V_TeamMatchesWD.ColumnNames.GroupName
				ht(V_TeamMatchesWD.PropertyNames.Stage) = V_TeamMatchesWD.ColumnNames.Stage
				ht(V_TeamMatchesWD.PropertyNames.MatchNo) = V_TeamMatchesWD.ColumnNames.MatchNo
				ht(V_TeamMatchesWD.PropertyNames.CountryID1) = V_TeamMatchesWD.ColumnNames.CountryID1
				ht(V_TeamMatchesWD.PropertyNames.CountryID2) = V_TeamMatchesWD.ColumnNames.CountryID2
				ht(V_TeamMatchesWD.PropertyNames.CountryID1Score) = V_TeamMatchesWD.ColumnNames.CountryID1Score
				ht(V_TeamMatchesWD.PropertyNames.CountryID2Score) = V_TeamMatchesWD.ColumnNames.CountryID2Score
				ht(V_TeamMatchesWD.PropertyNames.WinCountryID) = V_TeamMatchesWD.ColumnNames.WinCountryID
				ht(V_TeamMatchesWD.PropertyNames.PlayType) = V_TeamMatchesWD.ColumnNames.PlayType
				ht(V_TeamMatchesWD.PropertyNames.CountryName1) = V_TeamMatchesWD.ColumnNames.CountryName1
				ht(V_TeamMatchesWD.PropertyNames.CountryCode1) = V_TeamMatchesWD.ColumnNames.CountryCode1
				ht(V_TeamMatchesWD.PropertyNames.CountryName2) = V_TeamMatchesWD.ColumnNames.CountryName2
				ht(V_TeamMatchesWD.PropertyNames.CountryCode2) = V_TeamMatchesWD.ColumnNames.CountryCode2
				ht(V_TeamMatchesWD.PropertyNames.GameID) = V_TeamMatchesWD.ColumnNames.GameID
				ht(V_TeamMatchesWD.PropertyNames.GameNo) = V_TeamMatchesWD.ColumnNames.GameNo
				ht(V_TeamMatchesWD.PropertyNames.PlayEvents) = V_TeamMatchesWD.ColumnNames.PlayEvents
				ht(V_TeamMatchesWD.PropertyNames.LineUpID1) = V_TeamMatchesWD.ColumnNames.LineUpID1
				ht(V_TeamMatchesWD.PropertyNames.LineUpID2) = V_TeamMatchesWD.ColumnNames.LineUpID2
				ht(V_TeamMatchesWD.PropertyNames.Score1) = V_TeamMatchesWD.ColumnNames.Score1
				ht(V_TeamMatchesWD.PropertyNames.Score2) = V_TeamMatchesWD.ColumnNames.Score2
				ht(V_TeamMatchesWD.PropertyNames.Score3) = V_TeamMatchesWD.ColumnNames.Score3
				ht(V_TeamMatchesWD.PropertyNames.WinnerID) = V_TeamMatchesWD.ColumnNames.WinnerID
				ht(V_TeamMatchesWD.PropertyNames.GamePlayType) = V_TeamMatchesWD.ColumnNames.GamePlayType
				ht(V_TeamMatchesWD.PropertyNames.MatchPlayEvents) = V_TeamMatchesWD.ColumnNames.MatchPlayEvents
				ht(V_TeamMatchesWD.PropertyNames.PlayerID11) = V_TeamMatchesWD.ColumnNames.PlayerID11
				ht(V_TeamMatchesWD.PropertyNames.PlayerID12) = V_TeamMatchesWD.ColumnNames.PlayerID12
				ht(V_TeamMatchesWD.PropertyNames.Events1) = V_TeamMatchesWD.ColumnNames.Events1
				ht(V_TeamMatchesWD.PropertyNames.ID1) = V_TeamMatchesWD.ColumnNames.ID1
				ht(V_TeamMatchesWD.PropertyNames.PlayerID21) = V_TeamMatchesWD.ColumnNames.PlayerID21
				ht(V_TeamMatchesWD.PropertyNames.PlayerID22) = V_TeamMatchesWD.ColumnNames.PlayerID22
				ht(V_TeamMatchesWD.PropertyNames.Events2) = V_TeamMatchesWD.ColumnNames.Events2
				ht(V_TeamMatchesWD.PropertyNames.ID2) = V_TeamMatchesWD.ColumnNames.ID2
				ht(V_TeamMatchesWD.PropertyNames.PlayerName11) = V_TeamMatchesWD.ColumnNames.PlayerName11
				ht(V_TeamMatchesWD.PropertyNames.PlayerName12) = V_TeamMatchesWD.ColumnNames.PlayerName12
				ht(V_TeamMatchesWD.PropertyNames.PlayerName21) = V_TeamMatchesWD.ColumnNames.PlayerName21
				ht(V_TeamMatchesWD.PropertyNames.PlayerName22) = V_TeamMatchesWD.ColumnNames.PlayerName22
				ht(V_TeamMatchesWD.PropertyNames.TournamentName) = V_TeamMatchesWD.ColumnNames.TournamentName
				ht(V_TeamMatchesWD.PropertyNames.HostCountry) = V_TeamMatchesWD.ColumnNames.HostCountry
				ht(V_TeamMatchesWD.PropertyNames.HostCity) = V_TeamMatchesWD.ColumnNames.HostCity
				ht(V_TeamMatchesWD.PropertyNames.StartDate) = V_TeamMatchesWD.ColumnNames.StartDate

			End If
        
			' An unknown property name returns Nothing rather than raising an error. Callers must
			' check for it.
			Return CType(ht(propertyName), String)
        
        End Function

		''' <summary>
		''' Shared cache for ToColumnName, separate from ColumnNames' own ht.
		''' </summary>
		Shared private ht As Hashtable = Nothing
    End Class
#End Region	
	
#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ string properties, each the column name with an "s_" prefix. These are plain
    ''' strings the compiler does not check, so renaming a property means updating its constant
    ''' here.
    ''' </summary>
    Public Class StringPropertyNames
		
		''' <summary>
		''' Each value is "s_" followed by the column name, so StringPropertyNames.Score1 is
		''' "s_Score1". The member names match ColumnNames and PropertyNames but the values do not,
		''' so these cannot be passed where a column name is expected.
		''' </summary>
		Public Const MatchID As String = "s_MatchID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const GroupName As String = "s_GroupName"
		Public Const Stage As String = "s_Stage"
		Public Const MatchNo As String = "s_MatchNo"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryID1Score As String = "s_CountryID1Score"
		Public Const CountryID2Score As String = "s_CountryID2Score"
		Public Const WinCountryID As String = "s_WinCountryID"
		Public Const PlayType As String = "s_PlayType"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"
		Public Const GameID As String = "s_GameID"
		Public Const GameNo As String = "s_GameNo"
		Public Const PlayEvents As String = "s_PlayEvents"
		Public Const LineUpID1 As String = "s_LineUpID1"
		Public Const LineUpID2 As String = "s_LineUpID2"
		Public Const Score1 As String = "s_Score1"
		Public Const Score2 As String = "s_Score2"
		Public Const Score3 As String = "s_Score3"
		Public Const WinnerID As String = "s_WinnerID"
		Public Const GamePlayType As String = "s_GamePlayType"
		Public Const MatchPlayEvents As String = "s_MatchPlayEvents"
		Public Const PlayerID11 As String = "s_PlayerID11"
		Public Const PlayerID12 As String = "s_PlayerID12"
		Public Const Events1 As String = "s_Events1"
		Public Const ID1 As String = "s_ID1"
		Public Const PlayerID21 As String = "s_PlayerID21"
		Public Const PlayerID22 As String = "s_PlayerID22"
		Public Const Events2 As String = "s_Events2"
		Public Const ID2 As String = "s_ID2"
		Public Const PlayerName11 As String = "s_PlayerName11"
		Public Const PlayerName12 As String = "s_PlayerName12"
		Public Const PlayerName21 As String = "s_PlayerName21"
		Public Const PlayerName22 As String = "s_PlayerName22"
		Public Const TournamentName As String = "s_TournamentName"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		''' <summary>
		''' No lookup table exists for these names. Code that maps between an s_ name and a column
		''' name must add or strip the "s_" prefix itself, turning "s_HostCity" into "HostCity".
		''' </summary>
		Public Const StartDate As String = "s_StartDate"
    End Class
#End Region	
	
End Class
