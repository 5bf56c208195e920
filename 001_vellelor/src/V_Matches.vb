Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections
Imports Finisar.SQLite

Imports MyGeneration.dOOdads

''' <summary>
''' Read-only entity over the V_Matches view. Rows are loaded and filtered through Query, and the
''' insert, update and delete commands below all return Nothing, so changes made in memory have no
''' command to be written with.
''' </summary>
Public Class V_Matches
	Inherits SQLiteEntity
	
	''' <summary>
	''' The view name is set as both QuerySource and MappingName, so loads read from V_Matches and
	''' the entity maps to the same name. Renaming the view means changing both strings.
	''' </summary>
	Public Sub New() 
	' VB requires the base constructor call to be the first statement, so the two assignments that
	' follow run after it and replace whatever QuerySource and MappingName the base leaves set.
	' This happens before any load can run on the new instance.
	MyBase.New()
		' Query's loads, LoadAll among them, select from this source. Every condition added
		' through Where and every aggregate added through Aggregate therefore applies to the rows
		' of V_Matches.
		Me.QuerySource = "V_Matches"
		Me.MappingName = "V_Matches"
	End Sub

	'=================================================================
	'  	Public Overrides Sub AddNew()
	'=================================================================
	Public Overrides Sub AddNew()
		' Only the base behaviour runs here. A row added this way stays in memory, because
		' GetInsertCommand returns Nothing.
		MyBase.AddNew()
			
	End Sub
	
	''' <summary>
	''' Drops the cached Where and Aggregate objects before the base flush. The next access to Where
	''' or Aggregate then builds new ones instead of returning parameter objects registered before
	''' the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		' Clearing this field does not call WhereClauseReset. It only discards the clause object,
		' its per-column cache and its TearOff, and leaves Query's where list to the base flush
		' below.
		Me._whereClause = nothing
		' Likewise AggregateClauseReset is not called here. Only the clause object and its cached
		' aggregate parameters are dropped, and the next Aggregate access builds a new clause
		' bound to Me.
		Me._aggregateClause = nothing		
		' The base flush runs after both fields are already Nothing. Any Where or Aggregate access
		' made once FlushData returns therefore builds a new clause against the flushed entity.
		MyBase.FlushData()
	End Sub
		
	''' <summary>
	''' Where parameters already added through Where stay on Query, and Load joins them with "AND".
	''' Call Where.WhereClauseReset first if every row of the view is wanted; otherwise earlier
	''' filters narrow the result.
	''' </summary>
	Public Function LoadAll() As Boolean	
		' Example: after values are set on Where.TournamentID and Where.Round, this load returns
		' only the rows that meet both conditions, not every row of the view. The Boolean from
		' Query.Load is returned unchanged.
		Return MyBase.Query.Load("AND")
	End Function

	#Region "Properties"

	''' <summary>
	''' This typed getter has no null check of its own. Test IsColumnNull, or read s_MatchID, when
	''' the column may be null.
	''' </summary>
	Public Overridable Property MatchID As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set(ByVal Value As Long)
			' For non-empty text, s_MatchID also assigns through this property, so code added to
			' this setter runs for both the typed write and the string write.
			MyBase.SetLong(ColumnNames.MatchID, Value)
		End Set
	End Property

	''' <summary>
	''' Every Long property here reads and writes through GetLong and SetLong, and TournamentID is
	''' one of them. Parameters.TournamentID is DbType.Int64 to match, so a value set on a
	''' TournamentID filter should be a whole number.
	''' </summary>
	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property

	''' <summary>
	''' A string set here is stored as given, including an empty string. The s_Events setter turns
	''' an empty string into a null column instead.
	''' </summary>
	Public Overridable Property Events As String
		Get
			' GetString returns the column's text. How a null column is handled here is left to
			' the base, while s_Events turns null into String.Empty itself.
			Return MyBase.GetString(ColumnNames.Events)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Events, Value)
		End Set
	End Property

	''' <summary>
	''' GameNo and MatchNo are plain Long columns with no range or order checked in this class. The
	''' setter accepts any Long, including zero and negative values.
	''' </summary>
	Public Overridable Property GameNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameNo)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameNo, Value)
		End Set
	End Property

	Public Overridable Property MatchNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchNo)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchNo, Value)
		End Set
	End Property

	''' <summary>
	''' Round is typed as String both here and in Parameters.Round. Values set on it and filters
	''' applied to it are therefore strings, not numbers.
	''' </summary>
	Public Overridable Property Round As String
		Get
			Return MyBase.GetString(ColumnNames.Round)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Round, Value)
		End Set
	End Property

	''' <summary>
	''' ID1 and ID2 form a pair of Long columns read and written the same way. Nothing in this class
	''' relates them to each other or to WinID.
	''' </summary>
	Public Overridable Property ID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID1, Value)
		End Set
	End Property

	Public Overridable Property ID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID2, Value)
		End Set
	End Property

	''' <summary>
	''' Scores are held as text, not numbers. Parameters.Score1 is DbType.String as well, so a
	''' filter on this column passes a string value and matches stored text.
	''' </summary>
	Public Overridable Property Score1 As String
		Get
			Return MyBase.GetString(ColumnNames.Score1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score1, Value)
		End Set
	End Property

	''' <summary>
	''' GetString hands back text, so a caller that needs a number must convert the score itself.
	''' For example, "11" has to be parsed before it can be added to another score.
	''' </summary>
	Public Overridable Property Score2 As String
		Get
			Return MyBase.GetString(ColumnNames.Score2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score2, Value)
		End Set
	End Property

	Public Overridable Property Score3 As String
		Get
			Return MyBase.GetString(ColumnNames.Score3)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score3, Value)
		End Set
	End Property

	''' <summary>
	''' WinID is a Long like ID1 and ID2. The entity does not check that it equals either of them,
	''' and any value set here is kept as given.
	''' </summary>
	Public Overridable Property WinID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WinID, Value)
		End Set
	End Property

	''' <summary>
	''' PlayType is text that is set and filtered as a string. This class enforces no list of
	''' allowed values for it.
	''' </summary>
	Public Overridable Property PlayType As String
		Get
			Return MyBase.GetString(ColumnNames.PlayType)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayType, Value)
		End Set
	End Property

	''' <summary>
	''' PID1 and PID2 follow the same Long pattern as ID1 and ID2. Each has its own ColumnNames
	''' constant and its own Int64 parameter.
	''' </summary>
	Public Overridable Property PID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PID1, Value)
		End Set
	End Property

	Public Overridable Property PID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PID2, Value)
		End Set
	End Property

	''' <summary>
	''' Four groups of four properties start here, with the suffixes 1a, 1b, 2a and 2b. Each group
	''' holds a player ID and name and a country ID and name. The IDs are Long and the names String,
	''' and Parameters must keep the same split.
	''' </summary>
	Public Overridable Property PlayerID1a As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1a)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID1a, Value)
		End Set
	End Property

	Public Overridable Property PlayerName1a As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1a, Value)
		End Set
	End Property

	Public Overridable Property CountryID1a As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1a)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID1a, Value)
		End Set
	End Property

	Public Overridable Property CountryName1a As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1a, Value)
		End Set
	End Property

	''' <summary>
	''' The 1b group is built exactly like 1a. Each property names its own constant, so a copied
	''' block with one constant left unrenamed would read and write another group's column without
	''' any error.
	''' </summary>
	Public Overridable Property PlayerID1b As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1b)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID1b, Value)
		End Set
	End Property

	Public Overridable Property PlayerName1b As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1b, Value)
		End Set
	End Property

	Public Overridable Property CountryID1b As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1b)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID1b, Value)
		End Set
	End Property

	Public Overridable Property CountryName1b As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1b, Value)
		End Set
	End Property

	''' <summary>
	''' The 2a group has the same shape as 1a and 1b: Long IDs through GetLong and SetLong, String
	''' names through GetString and SetString.
	''' </summary>
	Public Overridable Property PlayerID2a As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2a)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID2a, Value)
		End Set
	End Property

	Public Overridable Property PlayerName2a As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2a, Value)
		End Set
	End Property

	Public Overridable Property CountryID2a As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2a)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID2a, Value)
		End Set
	End Property

	Public Overridable Property CountryName2a As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2a, Value)
		End Set
	End Property

	''' <summary>
	''' Last group, suffix 2b. Adding a column means adding a property here and an s_ property,
	''' Where and Aggregate entries with their cache slots and reset lines, and entries in
	''' Parameters, ColumnNames, PropertyNames and StringPropertyNames.
	''' </summary>
	Public Overridable Property PlayerID2b As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2b)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID2b, Value)
		End Set
	End Property

	Public Overridable Property PlayerName2b As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2b, Value)
		End Set
	End Property

	Public Overridable Property CountryID2b As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2b)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID2b, Value)
		End Set
	End Property

	Public Overridable Property CountryName2b As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2b, Value)
		End Set
	End Property

	#End Region

	#Region "String Properties"

	''' <summary>
	''' The string form round-trips null: the getter returns an empty string for a null column, and
	''' the setter makes the column null when given an empty string.
	''' </summary>
	Public Overridable Property s_MatchID As String
		Get
			' The null test comes first, so GetLongAsString below only runs for a column that
			' holds a value.
			If Me.IsColumnNull(ColumnNames.MatchID) Then
				Return String.Empty
			End If
			' Example: a column holding 42 returns the base's text form of 42. A null column has
			' already returned String.Empty above.
			Return MyBase.GetLongAsString(ColumnNames.MatchID)
		End Get
		Set(ByVal Value As String)
			' VB's = operator treats Nothing as equal to String.Empty. Both Value = "" and Value =
			' Nothing take this branch and null the column.
			If String.Empty = Value Then
				' SetColumnNull writes the null directly and does not go through the typed MatchID
				' setter. An override of MatchID therefore sees parsed writes made through
				' s_MatchID, but not null writes.
				Me.SetColumnNull(ColumnNames.MatchID)
			Else
				' The parsed value is written through the typed MatchID property rather than
				' straight to the column. An override of MatchID therefore also sees writes made
				' through s_MatchID.
				Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TournamentID As String
		Get
			' The same null-first order as s_MatchID applies, so a null TournamentID reads as an
			' empty string rather than as a number.
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			' Only the exact empty string, or Nothing, clears the column. Text such as " " is not
			' equal to String.Empty and is passed on to SetLongAsString instead.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				' The Long that SetLongAsString returns for the text is then assigned through the
				' typed TournamentID setter.
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' For text columns the empty string doubles as the null marker. An empty Events value set
	''' through this property is stored as null, not as an empty string, and reads back as empty
	''' either way.
	''' </summary>
	Public Overridable Property s_Events As String
		Get
			If Me.IsColumnNull(ColumnNames.Events) Then
				Return String.Empty
			End If
			' Text columns go through GetStringAsString, and Long columns through GetLongAsString.
			' In both cases the null check above has already run.
			Return MyBase.GetStringAsString(ColumnNames.Events)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Events)
			Else
				' A non-empty value such as " " is kept as text, because only String.Empty is
				' mapped to null. It passes through SetStringAsString and then the typed Events
				' setter.
				Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_GameNo As String
		Get
			If Me.IsColumnNull(ColumnNames.GameNo) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.GameNo)
		End Get
		Set(ByVal Value As String)
			' Setting s_GameNo to "" after a load makes the column null in memory. Reading GameNo
			' afterwards goes to GetLong on a null column, so read s_GameNo or test IsColumnNull
			' for that row instead.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GameNo)
			Else
				Me.GameNo = MyBase.SetLongAsString(ColumnNames.GameNo, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MatchNo As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchNo) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.MatchNo)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchNo)
			Else
				Me.MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Round As String
		Get
			If Me.IsColumnNull(ColumnNames.Round) Then
				Return String.Empty
			End If
			' IsColumnNull(ColumnNames.Round) is what separates a null Round from a stored value.
			' This getter maps only the null case to String.Empty itself.
			Return MyBase.GetStringAsString(ColumnNames.Round)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Round)
			Else
				Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_ID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID1) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.ID1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ID1)
			Else
				Me.ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_ID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID2) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.ID2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ID2)
			Else
				Me.ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Score1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score1) Then
				Return String.Empty
			End If
			' s_Score1 adds a null check to Score1: a null column reads as String.Empty here,
			' while Score1 leaves null to GetString.
			Return MyBase.GetStringAsString(ColumnNames.Score1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Score1)
			Else
				Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Score2 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score2) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Score2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Score2)
			Else
				Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Score3 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score3) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Score3)
		End Get
		Set(ByVal Value As String)
			' A score is cleared by assigning the empty string. For example, s_Score3 = "" after a
			' load leaves Score3 null in memory for that row.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Score3)
			Else
				Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_WinID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinID) Then
				Return String.Empty
			End If
			' Example: a row whose WinID is null shows String.Empty through s_WinID, so a display
			' can show a blank without reading the typed WinID at all.
			Return MyBase.GetLongAsString(ColumnNames.WinID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.WinID)
			Else
				Me.WinID = MyBase.SetLongAsString(ColumnNames.WinID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayType As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayType) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayType)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayType)
			Else
				Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PID1) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PID1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PID1)
			Else
				Me.PID1 = MyBase.SetLongAsString(ColumnNames.PID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PID2) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PID2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PID2)
			Else
				Me.PID2 = MyBase.SetLongAsString(ColumnNames.PID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID1a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1a) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PlayerID1a)
		End Get
		Set(ByVal Value As String)
			' Nothing links the columns of a group. Setting s_PlayerID1a to "" nulls only that
			' column and leaves PlayerName1a, CountryID1a and CountryName1a as they were.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1a)
			Else
				Me.PlayerID1a = MyBase.SetLongAsString(ColumnNames.PlayerID1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName1a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1a) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName1a)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1a)
			Else
				Me.PlayerName1a = MyBase.SetStringAsString(ColumnNames.PlayerName1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID1a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1a) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID1a)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1a)
			Else
				Me.CountryID1a = MyBase.SetLongAsString(ColumnNames.CountryID1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName1a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1a) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName1a)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName1a)
			Else
				Me.CountryName1a = MyBase.SetStringAsString(ColumnNames.CountryName1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID1b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1b) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PlayerID1b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1b)
			Else
				Me.PlayerID1b = MyBase.SetLongAsString(ColumnNames.PlayerID1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName1b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1b) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName1b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1b)
			Else
				Me.PlayerName1b = MyBase.SetStringAsString(ColumnNames.PlayerName1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID1b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1b) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID1b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1b)
			Else
				Me.CountryID1b = MyBase.SetLongAsString(ColumnNames.CountryID1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName1b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1b) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName1b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName1b)
			Else
				Me.CountryName1b = MyBase.SetStringAsString(ColumnNames.CountryName1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID2a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2a) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PlayerID2a)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2a)
			Else
				Me.PlayerID2a = MyBase.SetLongAsString(ColumnNames.PlayerID2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName2a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2a) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName2a)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2a)
			Else
				Me.PlayerName2a = MyBase.SetStringAsString(ColumnNames.PlayerName2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID2a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2a) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID2a)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2a)
			Else
				Me.CountryID2a = MyBase.SetLongAsString(ColumnNames.CountryID2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName2a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2a) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName2a)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2a)
			Else
				Me.CountryName2a = MyBase.SetStringAsString(ColumnNames.CountryName2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID2b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2b) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PlayerID2b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2b)
			Else
				Me.PlayerID2b = MyBase.SetLongAsString(ColumnNames.PlayerID2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName2b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2b) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName2b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2b)
			Else
				Me.PlayerName2b = MyBase.SetStringAsString(ColumnNames.PlayerName2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID2b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2b) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID2b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2b)
			Else
				Me.CountryID2b = MyBase.SetLongAsString(ColumnNames.CountryID2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName2b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2b) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName2b)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2b)
			Else
				' This is the last string property. StringPropertyNames.CountryName2b must keep
				' the exact text s_CountryName2b for code that reaches it by name.
				Me.CountryName2b = MyBase.SetStringAsString(ColumnNames.CountryName2b, Value)
			End If
		End Set
	End Property

	#End Region

	#Region "Where Clause"
    ''' <summary>
    ''' Created on first access and kept until FlushData clears _whereClause. Every access in
    ''' between returns the same clause, with the same cached parameters.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            ' The first access passes Me, which ties the clause and every parameter it adds to
            ' this entity's Query.
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property

	''' <summary>
	''' Reset to Nothing by FlushData, which makes the next Where access build a fresh clause.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
		
    ''' <summary>
    ''' Two ways to add a condition. The named properties on this class create a column's parameter
    ''' once and return the same object afterwards, so reading Where.MatchID twice adds one
    ''' condition. TearOff creates and adds a new parameter on every access, which is how one column
    ''' gets two conditions, e.g. MatchID &gt;= 10 and MatchID &lt;= 20.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' Held as BusinessEntity so the nested classes can reach its Query to register parameters.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            ' Any BusinessEntity is accepted here, but every parameter built below uses V_Matches
            ' column names and V_Matches parameters. The clause therefore only fits an entity that
            ' reads the V_Matches columns.
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Built once per clause and reused. Only the tear-off object itself is cached, not the
		''' parameters it hands out.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				' The tear-off object holds no parameters, only a link back to this clause.
				' Building it once and reusing it does not change what each of its properties
				' adds.
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Stays Nothing until TearOff is first read. WhereClauseReset leaves it in place, since it
		''' holds no parameters of its own.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
   	
		''' <summary>
		''' Every property here has a side effect: each read constructs a WhereParameter and adds it
		''' to the entity's Query. Reading a property only to inspect it still adds a condition.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' The operand starts as Equal. The caller sets the value, and may change the
					' operand, on the returned object, which is the same instance held by the
					' query.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					' The condition is added before it is returned, so it is already in Query even
					' if the caller discards the returned object.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Events is text. With the default Equal operand, a condition matches only an exact
			''' Events value, so any other kind of match needs the caller to change the operand on
			''' the returned object.
			''' </summary>
			Public ReadOnly Property Events() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameNo, Parameters.GameNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Round() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score1() As WhereParameter
				Get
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

			''' <summary>
			''' Example: a Where.TearOff.WinID condition and a Where.ID1 condition set to the same
			''' value are two separate conditions. The AND used by LoadAll keeps only rows that meet
			''' both.
			''' </summary>
			Public ReadOnly Property WinID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PID1, Parameters.PID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PID2, Parameters.PID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' A search across all four player slots takes four separate conditions: PlayerID1a,
			''' PlayerID1b, PlayerID2a and PlayerID2b. LoadAll joins them with AND, so a row must
			''' match all four, not any one of them.
			''' </summary>
			Public ReadOnly Property PlayerID1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1a, Parameters.CountryID1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1a, Parameters.CountryName1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1b, Parameters.CountryID1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1b, Parameters.CountryName1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2a, Parameters.CountryID2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2a, Parameters.CountryName2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2b, Parameters.CountryID2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' This is the last tear-off property. Each WhereParameter pairs a ColumnNames constant
			''' with the Parameters entry of the same column. Pairing one column's name with
			''' another's parameter would name one column but carry the other's DbType.
			''' </summary>
			Public ReadOnly Property CountryName2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2b, Parameters.CountryName2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' The owning clause, used to reach the entity's Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
		
		''' <summary>
		''' The first access registers the parameter through TearOff; later accesses return the
		''' cached object without adding it again. After Query's where parameters are flushed by
		''' other means, this cached object is no longer in the query, so use WhereClauseReset,
		''' which clears both.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				' A null slot means either first use or a reset by WhereClauseReset. In both cases
				' exactly one new parameter is added through TearOff.
				If _MatchID_W Is Nothing Then
					' TearOff.MatchID adds the parameter to Query when it creates it. The cache
					' only has to remember the object and never adds it a second time.
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' Example: reading Where.TournamentID twice returns one object. Setting its value twice
		''' leaves one condition holding the last value.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property Events() As WhereParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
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

		Public ReadOnly Property MatchNo() As WhereParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property Round() As WhereParameter 
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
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

		Public ReadOnly Property ID2() As WhereParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As WhereParameter 
			Get
				If _Score1_W Is Nothing Then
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

		Public ReadOnly Property WinID() As WhereParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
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

		Public ReadOnly Property PID1() As WhereParameter 
			Get
				If _PID1_W Is Nothing Then
					_PID1_W = TearOff.PID1
				End If
				Return _PID1_W
			End Get
		End Property

		Public ReadOnly Property PID2() As WhereParameter 
			Get
				If _PID2_W Is Nothing Then
					_PID2_W = TearOff.PID2
				End If
				Return _PID2_W
			End Get
		End Property

		''' <summary>
		''' Named and tear-off access can be mixed. Where.PlayerID1a plus Where.TearOff.PlayerID1a
		''' gives two PlayerID1a conditions, and only the first is cached.
		''' </summary>
		Public ReadOnly Property PlayerID1a() As WhereParameter 
			Get
				If _PlayerID1a_W Is Nothing Then
					_PlayerID1a_W = TearOff.PlayerID1a
				End If
				Return _PlayerID1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1a() As WhereParameter 
			Get
				If _PlayerName1a_W Is Nothing Then
					_PlayerName1a_W = TearOff.PlayerName1a
				End If
				Return _PlayerName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryID1a() As WhereParameter 
			Get
				If _CountryID1a_W Is Nothing Then
					_CountryID1a_W = TearOff.CountryID1a
				End If
				Return _CountryID1a_W
			End Get
		End Property

		Public ReadOnly Property CountryName1a() As WhereParameter 
			Get
				If _CountryName1a_W Is Nothing Then
					_CountryName1a_W = TearOff.CountryName1a
				End If
				Return _CountryName1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1b() As WhereParameter 
			Get
				If _PlayerID1b_W Is Nothing Then
					_PlayerID1b_W = TearOff.PlayerID1b
				End If
				Return _PlayerID1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1b() As WhereParameter 
			Get
				If _PlayerName1b_W Is Nothing Then
					_PlayerName1b_W = TearOff.PlayerName1b
				End If
				Return _PlayerName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryID1b() As WhereParameter 
			Get
				If _CountryID1b_W Is Nothing Then
					_CountryID1b_W = TearOff.CountryID1b
				End If
				Return _CountryID1b_W
			End Get
		End Property

		Public ReadOnly Property CountryName1b() As WhereParameter 
			Get
				If _CountryName1b_W Is Nothing Then
					_CountryName1b_W = TearOff.CountryName1b
				End If
				Return _CountryName1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2a() As WhereParameter 
			Get
				If _PlayerID2a_W Is Nothing Then
					_PlayerID2a_W = TearOff.PlayerID2a
				End If
				Return _PlayerID2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2a() As WhereParameter 
			Get
				If _PlayerName2a_W Is Nothing Then
					_PlayerName2a_W = TearOff.PlayerName2a
				End If
				Return _PlayerName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryID2a() As WhereParameter 
			Get
				If _CountryID2a_W Is Nothing Then
					_CountryID2a_W = TearOff.CountryID2a
				End If
				Return _CountryID2a_W
			End Get
		End Property

		Public ReadOnly Property CountryName2a() As WhereParameter 
			Get
				If _CountryName2a_W Is Nothing Then
					_CountryName2a_W = TearOff.CountryName2a
				End If
				Return _CountryName2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2b() As WhereParameter 
			Get
				If _PlayerID2b_W Is Nothing Then
					_PlayerID2b_W = TearOff.PlayerID2b
				End If
				Return _PlayerID2b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2b() As WhereParameter 
			Get
				If _PlayerName2b_W Is Nothing Then
					_PlayerName2b_W = TearOff.PlayerName2b
				End If
				Return _PlayerName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryID2b() As WhereParameter 
			Get
				If _CountryID2b_W Is Nothing Then
					_CountryID2b_W = TearOff.CountryID2b
				End If
				Return _CountryID2b_W
			End Get
		End Property

		Public ReadOnly Property CountryName2b() As WhereParameter 
			Get
				If _CountryName2b_W Is Nothing Then
					_CountryName2b_W = TearOff.CountryName2b
				End If
				Return _CountryName2b_W
			End Get
		End Property

		''' <summary>
		''' One cache slot per column for the named properties. Tear-off parameters are not tracked
		''' here.
		''' </summary>
		Private _MatchID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _GameNo_W As WhereParameter = Nothing
		Private _MatchNo_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _Score1_W As WhereParameter = Nothing
		Private _Score2_W As WhereParameter = Nothing
		Private _Score3_W As WhereParameter = Nothing
		Private _WinID_W As WhereParameter = Nothing
		Private _PlayType_W As WhereParameter = Nothing
		Private _PID1_W As WhereParameter = Nothing
		Private _PID2_W As WhereParameter = Nothing
		Private _PlayerID1a_W As WhereParameter = Nothing
		Private _PlayerName1a_W As WhereParameter = Nothing
		Private _CountryID1a_W As WhereParameter = Nothing
		Private _CountryName1a_W As WhereParameter = Nothing
		Private _PlayerID1b_W As WhereParameter = Nothing
		Private _PlayerName1b_W As WhereParameter = Nothing
		Private _CountryID1b_W As WhereParameter = Nothing
		Private _CountryName1b_W As WhereParameter = Nothing
		Private _PlayerID2a_W As WhereParameter = Nothing
		Private _PlayerName2a_W As WhereParameter = Nothing
		Private _CountryID2a_W As WhereParameter = Nothing
		Private _CountryName2a_W As WhereParameter = Nothing
		Private _PlayerID2b_W As WhereParameter = Nothing
		Private _PlayerName2b_W As WhereParameter = Nothing
		Private _CountryID2b_W As WhereParameter = Nothing
		''' <summary>
		''' There are thirty-one slots, one per column, matching the thirty-one named properties
		''' above and the thirty-one lines in WhereClauseReset. A new column needs a slot here and a
		''' line in the reset. A slot left out of the reset would keep returning a parameter that
		''' Query no longer holds.
		''' </summary>
		Private _CountryName2b_W As WhereParameter = Nothing

		''' <summary>
		''' Both halves are needed. Clearing only the cache would leave the old conditions in Query.
		''' Flushing only Query would leave cached parameters that the named properties return
		''' without adding again, so new values set on them would not reach the query.
		''' </summary>
		Public Sub WhereClauseReset()

		' Example: after Where.MatchID is set to 7 and this reset runs, the next read of
		' Where.MatchID adds a new Equal parameter, not the one that held 7.
		_MatchID_W = nothing
		_TournamentID_W = nothing
		_Events_W = nothing
		_GameNo_W = nothing
		_MatchNo_W = nothing
		_Round_W = nothing
		_ID1_W = nothing
		_ID2_W = nothing
		_Score1_W = nothing
		_Score2_W = nothing
		_Score3_W = nothing
		_WinID_W = nothing
		_PlayType_W = nothing
		_PID1_W = nothing
		_PID2_W = nothing
		_PlayerID1a_W = nothing
		_PlayerName1a_W = nothing
		_CountryID1a_W = nothing
		_CountryName1a_W = nothing
		_PlayerID1b_W = nothing
		_PlayerName1b_W = nothing
		_CountryID1b_W = nothing
		_CountryName1b_W = nothing
		_PlayerID2a_W = nothing
		_PlayerName2a_W = nothing
		_CountryID2a_W = nothing
		_CountryName2a_W = nothing
		_PlayerID2b_W = nothing
		_PlayerName2b_W = nothing
		_CountryID2b_W = nothing
		_CountryName2b_W = nothing
				' Runs after the cache is cleared, so afterwards Query and the named properties
				' start from no conditions together.
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives the parameters. It is set once in the constructor.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

	#End Region	

	#Region "Aggregate Clause"
    ''' <summary>
    ''' Same lifetime as Where: created on first access and dropped by FlushData.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            ' Built against Me on first access, as Where is. Aggregates and where conditions
            ' therefore both go to the same entity's Query.
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property

    ''' <summary>
    ''' A class-level Dim is private, like _whereClause above.
    ''' </summary>
    Dim _aggregateClause As AggregateClause = Nothing
		
    ''' <summary>
    ''' Mirrors WhereClause for aggregates. The named properties cache one parameter per column, and
    ''' TearOff adds a new one on each access, for more than one aggregate on the same column.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Like WhereClause, this accepts any BusinessEntity, while the parameters it builds use
        ''' V_Matches column names and V_Matches parameters.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' AggregateClauseReset does not clear the cached tear-off object, which holds only the
		''' clause link and no parameters.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffAggregateParameter
   	
		''' <summary>
		''' Every read of a property here adds an AggregateParameter to the entity's Query.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					' No operand is given. What to compute is set by the caller on the returned
					' object, which the query also holds.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
					' The aggregate is added to Query before it is returned, so the caller
					' configures the same instance the query already holds. Discarding the return
					' value still leaves an aggregate in Query.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Example: two reads of Aggregate.TearOff.TournamentID give two aggregates on
			''' TournamentID, and the caller can configure each one differently.
			''' </summary>
			Public ReadOnly Property TournamentID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events, Parameters.Events)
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

			Public ReadOnly Property MatchNo() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Round() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Round, Parameters.Round)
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

			Public ReadOnly Property ID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Score1 to Score3 are text columns. Their aggregates are built with DbType.String
			''' parameters, just like their where conditions.
			''' </summary>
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

			Public ReadOnly Property WinID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinID, Parameters.WinID)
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

			Public ReadOnly Property PID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PID1, Parameters.PID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PID2, Parameters.PID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1a, Parameters.CountryID1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1a, Parameters.CountryName1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1b, Parameters.CountryID1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1b, Parameters.CountryName1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2a, Parameters.CountryID2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2a, Parameters.CountryName2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2b, Parameters.CountryID2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' This is the last tear-off aggregate. The list here holds the same thirty-one columns
			''' as the where tear-off and Parameters, and the lists must change together.
			''' </summary>
			Public ReadOnly Property CountryName2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2b, Parameters.CountryName2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' The owning aggregate clause, through which each property reaches the entity's Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		
		''' <summary>
		''' Registered once on first access and cached afterwards. The rule at the where clause
		''' applies here too: reset through AggregateClauseReset so the cache and Query stay in
		''' step.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				' A null slot means either first use or a reset by AggregateClauseReset. Either
				' way, exactly one aggregate is added through TearOff.
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' Example: reading Aggregate.TournamentID three times adds one aggregate, while reading
		''' Aggregate.TearOff.TournamentID three times adds three.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property Events() As AggregateParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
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

		Public ReadOnly Property MatchNo() As AggregateParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property Round() As AggregateParameter 
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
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

		Public ReadOnly Property ID2() As AggregateParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As AggregateParameter 
			Get
				If _Score1_W Is Nothing Then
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

		Public ReadOnly Property WinID() As AggregateParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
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

		Public ReadOnly Property PID1() As AggregateParameter 
			Get
				If _PID1_W Is Nothing Then
					_PID1_W = TearOff.PID1
				End If
				Return _PID1_W
			End Get
		End Property

		Public ReadOnly Property PID2() As AggregateParameter 
			Get
				If _PID2_W Is Nothing Then
					_PID2_W = TearOff.PID2
				End If
				Return _PID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1a() As AggregateParameter 
			Get
				If _PlayerID1a_W Is Nothing Then
					_PlayerID1a_W = TearOff.PlayerID1a
				End If
				Return _PlayerID1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1a() As AggregateParameter 
			Get
				If _PlayerName1a_W Is Nothing Then
					_PlayerName1a_W = TearOff.PlayerName1a
				End If
				Return _PlayerName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryID1a() As AggregateParameter 
			Get
				If _CountryID1a_W Is Nothing Then
					_CountryID1a_W = TearOff.CountryID1a
				End If
				Return _CountryID1a_W
			End Get
		End Property

		Public ReadOnly Property CountryName1a() As AggregateParameter 
			Get
				If _CountryName1a_W Is Nothing Then
					_CountryName1a_W = TearOff.CountryName1a
				End If
				Return _CountryName1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1b() As AggregateParameter 
			Get
				If _PlayerID1b_W Is Nothing Then
					_PlayerID1b_W = TearOff.PlayerID1b
				End If
				Return _PlayerID1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1b() As AggregateParameter 
			Get
				If _PlayerName1b_W Is Nothing Then
					_PlayerName1b_W = TearOff.PlayerName1b
				End If
				Return _PlayerName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryID1b() As AggregateParameter 
			Get
				If _CountryID1b_W Is Nothing Then
					_CountryID1b_W = TearOff.CountryID1b
				End If
				Return _CountryID1b_W
			End Get
		End Property

		Public ReadOnly Property CountryName1b() As AggregateParameter 
			Get
				If _CountryName1b_W Is Nothing Then
					_CountryName1b_W = TearOff.CountryName1b
				End If
				Return _CountryName1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2a() As AggregateParameter 
			Get
				If _PlayerID2a_W Is Nothing Then
					_PlayerID2a_W = TearOff.PlayerID2a
				End If
				Return _PlayerID2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2a() As AggregateParameter 
			Get
				If _PlayerName2a_W Is Nothing Then
					_PlayerName2a_W = TearOff.PlayerName2a
				End If
				Return _PlayerName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryID2a() As AggregateParameter 
			Get
				If _CountryID2a_W Is Nothing Then
					_CountryID2a_W = TearOff.CountryID2a
				End If
				Return _CountryID2a_W
			End Get
		End Property

		Public ReadOnly Property CountryName2a() As AggregateParameter 
			Get
				If _CountryName2a_W Is Nothing Then
					_CountryName2a_W = TearOff.CountryName2a
				End If
				Return _CountryName2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2b() As AggregateParameter 
			Get
				If _PlayerID2b_W Is Nothing Then
					_PlayerID2b_W = TearOff.PlayerID2b
				End If
				Return _PlayerID2b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2b() As AggregateParameter 
			Get
				If _PlayerName2b_W Is Nothing Then
					_PlayerName2b_W = TearOff.PlayerName2b
				End If
				Return _PlayerName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryID2b() As AggregateParameter 
			Get
				If _CountryID2b_W Is Nothing Then
					_CountryID2b_W = TearOff.CountryID2b
				End If
				Return _CountryID2b_W
			End Get
		End Property

		Public ReadOnly Property CountryName2b() As AggregateParameter 
			Get
				If _CountryName2b_W Is Nothing Then
					_CountryName2b_W = TearOff.CountryName2b
				End If
				Return _CountryName2b_W
			End Get
		End Property

		''' <summary>
		''' One slot per column serves the named aggregate properties. Tear-off aggregates live only
		''' in Query and are not held here.
		''' </summary>
		Private _MatchID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _GameNo_W As AggregateParameter = Nothing
		Private _MatchNo_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _Score1_W As AggregateParameter = Nothing
		Private _Score2_W As AggregateParameter = Nothing
		Private _Score3_W As AggregateParameter = Nothing
		Private _WinID_W As AggregateParameter = Nothing
		Private _PlayType_W As AggregateParameter = Nothing
		Private _PID1_W As AggregateParameter = Nothing
		Private _PID2_W As AggregateParameter = Nothing
		Private _PlayerID1a_W As AggregateParameter = Nothing
		Private _PlayerName1a_W As AggregateParameter = Nothing
		Private _CountryID1a_W As AggregateParameter = Nothing
		Private _CountryName1a_W As AggregateParameter = Nothing
		Private _PlayerID1b_W As AggregateParameter = Nothing
		Private _PlayerName1b_W As AggregateParameter = Nothing
		Private _CountryID1b_W As AggregateParameter = Nothing
		Private _CountryName1b_W As AggregateParameter = Nothing
		Private _PlayerID2a_W As AggregateParameter = Nothing
		Private _PlayerName2a_W As AggregateParameter = Nothing
		Private _CountryID2a_W As AggregateParameter = Nothing
		Private _CountryName2a_W As AggregateParameter = Nothing
		Private _PlayerID2b_W As AggregateParameter = Nothing
		Private _PlayerName2b_W As AggregateParameter = Nothing
		Private _CountryID2b_W As AggregateParameter = Nothing
		''' <summary>
		''' These field names end in _W as in WhereClause, but they hold AggregateParameter. The two
		''' sets are separate, so resetting one clause leaves the other clause's slots untouched.
		''' </summary>
		Private _CountryName2b_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached aggregate parameters and Query's aggregate list together, for the same
		''' reason as WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		' Example: after Aggregate.GameNo is configured and this reset runs, the next read of
		' Aggregate.GameNo adds a new aggregate that has not been configured.
		_MatchID_W = nothing
		_TournamentID_W = nothing
		_Events_W = nothing
		_GameNo_W = nothing
		_MatchNo_W = nothing
		_Round_W = nothing
		_ID1_W = nothing
		_ID2_W = nothing
		_Score1_W = nothing
		_Score2_W = nothing
		_Score3_W = nothing
		_WinID_W = nothing
		_PlayType_W = nothing
		_PID1_W = nothing
		_PID2_W = nothing
		_PlayerID1a_W = nothing
		_PlayerName1a_W = nothing
		_CountryID1a_W = nothing
		_CountryName1a_W = nothing
		_PlayerID1b_W = nothing
		_PlayerName1b_W = nothing
		_CountryID1b_W = nothing
		_CountryName1b_W = nothing
		_PlayerID2a_W = nothing
		_PlayerName2a_W = nothing
		_CountryID2a_W = nothing
		_CountryName2a_W = nothing
		_PlayerID2b_W = nothing
		_PlayerName2b_W = nothing
		_CountryID2b_W = nothing
		_CountryName2b_W = nothing
				' Follows the cache reset so that neither side keeps an aggregate the other has
				' dropped.
				Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Set once by the constructor. AggregateClauseReset uses it to reach Query and flush its
		''' aggregate list.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

	#End Region	
	
	''' <summary>
	''' Returns Nothing: no insert SQL is provided for V_Matches. GetUpdateCommand and
	''' GetDeleteCommand below do the same, so the entity stays read-only.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		' No SQLiteCommand is created or given parameters here. Parameters is therefore used only
		' by the where and aggregate clauses.
		Return Nothing

	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		' Edited rows get no update command from this entity, so changed property values are not
		' written back by this class.
		Return Nothing	

	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		' Marking a row deleted in memory therefore produces no delete statement from this class.
		Return Nothing	

	End Function
	
	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, so no two where or aggregate
	''' parameters share one. The parameter name is the column name. The DbType matches the property
	''' type: Int64 for Long columns, String for String columns. Changing a column's type means
	''' changing the property, its Get/Set calls and this DbType together.
	''' </summary>
	Protected Class Parameters 
	
		''' <summary>
		''' These are Shared properties read through the class name. The nested tear-off classes can
		''' use this Protected class because they are nested inside V_Matches.
		''' </summary>
		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameNo, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Round As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Round, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Score1 As SQLiteParameter
			Get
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

		Public Shared ReadOnly Property WinID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayType, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PID2, DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' In every player group the IDs are Int64 and the names String, the same split as in the
		''' typed properties that read and write them.
		''' </summary>
		Public Shared ReadOnly Property PlayerID1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1a, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1a, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1b, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1b, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2a, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2a, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2b, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2b, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2b As SQLiteParameter
			Get
				' This is the last parameter. Its DbType.String must stay in step with the
				' GetString and SetString calls in CountryName2b.
				Return New SQLiteParameter(ColumnNames.CountryName2b, DbType.String)
			End Get
		End Property

	End Class
	
	''' <summary>
	''' Column names equal the property names here, so ToPropertyName maps each known name to
	''' itself.
	''' </summary>
	Public class ColumnNames 
	
		''' <summary>
		''' Const strings are compile-time values, so code that uses ColumnNames.MatchID gets the
		''' text built in. Changing a constant means rebuilding the code that refers to it.
		''' </summary>
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"
		Public Const PID1 As String = "PID1"
		Public Const PID2 As String = "PID2"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryID1a As String = "CountryID1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryID1b As String = "CountryID1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryID2a As String = "CountryID2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryID2b As String = "CountryID2b"
		''' <summary>
		''' There are thirty-one constants, one per column. The same list appears in PropertyNames,
		''' StringPropertyNames, Parameters and both clause classes.
		''' </summary>
		Public Const CountryName2b As String = "CountryName2b"

		''' <summary>
		''' An unknown name, or one differing only in case, is not a key in the table and yields
		''' Nothing rather than an error.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is built on the first call and shared by every instance afterwards.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
					' Inside this class MatchID is the constant itself, so the key and the value
					' are the same string.
					ht(MatchID) = ColumnNames.MatchID
					ht(TournamentID) = ColumnNames.TournamentID
					ht(Events) = ColumnNames.Events
					ht(GameNo) = ColumnNames.GameNo
					ht(MatchNo) = ColumnNames.MatchNo
					ht(Round) = ColumnNames.Round
					ht(ID1) = ColumnNames.ID1
					ht(ID2) = ColumnNames.ID2
					ht(Score1) = ColumnNames.Score1
					ht(Score2) = ColumnNames.Score2
					ht(Score3) = ColumnNames.Score3
					ht(WinID) = ColumnNames.WinID
					ht(PlayType) = ColumnNames.PlayType
					ht(PID1) = ColumnNames.PID1
					ht(PID2) = ColumnNames.PID2
					ht(PlayerID1a) = ColumnNames.PlayerID1a
					ht(PlayerName1a) = ColumnNames.PlayerName1a
					ht(CountryID1a) = ColumnNames.CountryID1a
					ht(CountryName1a) = ColumnNames.CountryName1a
					ht(PlayerID1b) = ColumnNames.PlayerID1b
					ht(PlayerName1b) = ColumnNames.PlayerName1b
					ht(CountryID1b) = ColumnNames.CountryID1b
					ht(CountryName1b) = ColumnNames.CountryName1b
					ht(PlayerID2a) = ColumnNames.PlayerID2a
					ht(PlayerName2a) = ColumnNames.PlayerName2a
					ht(CountryID2a) = ColumnNames.CountryID2a
					ht(CountryName2a) = ColumnNames.CountryName2a
					ht(PlayerID2b) = ColumnNames.PlayerID2b
					ht(PlayerName2b) = ColumnNames.PlayerName2b
					ht(CountryID2b) = ColumnNames.CountryID2b
					' There are thirty-one entries, one per constant. A column added to the
					' constants but not here is treated like an unknown name and yields Nothing. A
					' Nothing argument to the lookup below is not a valid Hashtable key and raises
					' ArgumentNullException rather than returning Nothing.
					ht(CountryName2b) = ColumnNames.CountryName2b

			End If
			
			' Hashtable returns Nothing for a missing key, and CType passes it through as a
			' Nothing string.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared across all V_Matches instances; filled once by ToPropertyName.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
		
	End Class
	
	''' <summary>
	''' Property names, matched by text against the properties of V_Matches. A renamed property
	''' needs its constant here and its key in ToColumnName changed too.
	''' </summary>
	Public class PropertyNames 
	
		''' <summary>
		''' These hold the same text as the ColumnNames constants, but they are a separate set. Code
		''' that needs a property name should use these, and code that needs a column name should
		''' use ColumnNames.
		''' </summary>
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"
		Public Const PID1 As String = "PID1"
		Public Const PID2 As String = "PID2"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryID1a As String = "CountryID1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryID1b As String = "CountryID1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryID2a As String = "CountryID2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryID2b As String = "CountryID2b"
		Public Const CountryName2b As String = "CountryName2b"

		''' <summary>
		''' The reverse of ColumnNames.ToPropertyName. A name with no entry returns Nothing, and the
		''' lookup is case-sensitive.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' The same lazy build as ColumnNames.ToPropertyName: the first call creates and fills
			' this class's own table, and later calls go straight to the lookup.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
					' The key is PropertyNames.MatchID and the value
					' V_Matches.ColumnNames.MatchID. Both are the same text today, but the two
					' tables are kept separately and must be edited together if a column and its
					' property ever diverge.
					ht(MatchID) = V_Matches.ColumnNames.MatchID
					ht(TournamentID) = V_Matches.ColumnNames.TournamentID
					ht(Events) = V_Matches.ColumnNames.Events
					ht(GameNo) = V_Matches.ColumnNames.GameNo
					ht(MatchNo) = V_Matches.ColumnNames.MatchNo
					ht(Round) = V_Matches.ColumnNames.Round
					ht(ID1) = V_Matches.ColumnNames.ID1
					ht(ID2) = V_Matches.ColumnNames.ID2
					ht(Score1) = V_Matches.ColumnNames.Score1
					ht(Score2) = V_Matches.ColumnNames.Score2
					ht(Score3) = V_Matches.ColumnNames.Score3
					ht(WinID) = V_Matches.ColumnNames.WinID
					ht(PlayType) = V_Matches.ColumnNames.PlayType
					ht(PID1) = V_Matches.ColumnNames.PID1
					ht(PID2) = V_Matches.ColumnNames.PID2
					ht(PlayerID1a) = V_Matches.ColumnNames.PlayerID1a
					ht(PlayerName1a) = V_Matches.ColumnNames.PlayerName1a
					ht(CountryID1a) = V_Matches.ColumnNames.CountryID1a
					ht(CountryName1a) = V_Matches.ColumnNames.CountryName1a
					ht(PlayerID1b) = V_Matches.ColumnNames.PlayerID1b
					ht(PlayerName1b) = V_Matches.ColumnNames.PlayerName1b
					ht(CountryID1b) = V_Matches.ColumnNames.CountryID1b
					ht(CountryName1b) = V_Matches.ColumnNames.CountryName1b
					ht(PlayerID2a) = V_Matches.ColumnNames.PlayerID2a
					ht(PlayerName2a) = V_Matches.ColumnNames.PlayerName2a
					ht(CountryID2a) = V_Matches.ColumnNames.CountryID2a
					ht(CountryName2a) = V_Matches.ColumnNames.CountryName2a
					ht(PlayerID2b) = V_Matches.ColumnNames.PlayerID2b
					ht(PlayerName2b) = V_Matches.ColumnNames.PlayerName2b
					ht(CountryID2b) = V_Matches.ColumnNames.CountryID2b
					' There are thirty-one entries, as in ColumnNames.ToPropertyName. A property
					' left out here returns Nothing from ToColumnName.
					ht(CountryName2b) = V_Matches.ColumnNames.CountryName2b

			End If
			
			' Example: ToColumnName("Round") finds the key "Round" and returns ColumnNames.Round.
			' A name from StringPropertyNames, such as "s_Round", is not a key and returns
			' Nothing, and a Nothing argument raises ArgumentNullException from the Hashtable.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' Separate from ColumnNames.ht. Each class builds and keeps its own table.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
		
	End Class
	
	''' <summary>
	''' Names of the s_ string properties, for code that reaches them by name. Each constant must
	''' match a property in the String Properties region exactly, since nothing checks the text.
	''' </summary>
	Public Class StringPropertyNames
	
		''' <summary>
		''' The s_ prefix is part of each constant's text, unlike PropertyNames. These names are
		''' therefore not keys in either lookup table.
		''' </summary>
		Public Const MatchID As String = "s_MatchID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const GameNo As String = "s_GameNo"
		Public Const MatchNo As String = "s_MatchNo"
		Public Const Round As String = "s_Round"
		Public Const ID1 As String = "s_ID1"
		Public Const ID2 As String = "s_ID2"
		Public Const Score1 As String = "s_Score1"
		Public Const Score2 As String = "s_Score2"
		Public Const Score3 As String = "s_Score3"
		Public Const WinID As String = "s_WinID"
		Public Const PlayType As String = "s_PlayType"
		Public Const PID1 As String = "s_PID1"
		Public Const PID2 As String = "s_PID2"
		Public Const PlayerID1a As String = "s_PlayerID1a"
		Public Const PlayerName1a As String = "s_PlayerName1a"
		Public Const CountryID1a As String = "s_CountryID1a"
		Public Const CountryName1a As String = "s_CountryName1a"
		Public Const PlayerID1b As String = "s_PlayerID1b"
		Public Const PlayerName1b As String = "s_PlayerName1b"
		Public Const CountryID1b As String = "s_CountryID1b"
		Public Const CountryName1b As String = "s_CountryName1b"
		Public Const PlayerID2a As String = "s_PlayerID2a"
		Public Const PlayerName2a As String = "s_PlayerName2a"
		Public Const CountryID2a As String = "s_CountryID2a"
		Public Const CountryName2a As String = "s_CountryName2a"
		Public Const PlayerID2b As String = "s_PlayerID2b"
		Public Const PlayerName2b As String = "s_PlayerName2b"
		Public Const CountryID2b As String = "s_CountryID2b"
		''' <summary>
		''' There are thirty-one names, one per s_ property. The s_ property of a new column needs
		''' its constant here, with the s_ prefix.
		''' </summary>
		Public Const CountryName2b As String = "s_CountryName2b"

	End Class

End Class
