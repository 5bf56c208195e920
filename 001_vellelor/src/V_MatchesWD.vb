' Maps each row of the SQLite source "V_MatchesWD" onto a dOOdads SQLiteEntity. It exposes all 39
' columns as String properties, plus s_ wrappers that treat empty text as database NULL. Filtering
' and aggregation go through the Where and Aggregate clause objects, which are created lazily.
' Their tear-off helpers create a parameter on each read and register it on the entity's Query,
' and those parameters are still on Query when LoadAll calls Query.Load. The three command
' builders return Nothing, so this class supplies no write statements. FlushData drops both cached
' clauses so the next access starts fresh.
Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' Every data member reads or writes a named column of the current row through the base class's
''' GetString/SetString family, keyed by the ColumnNames constants. A column rename therefore
''' belongs in ColumnNames, and in PropertyNames and StringPropertyNames if the property name
''' follows it, not in each accessor. All 39 columns are typed String here, including the score,
''' date and ID columns. No numeric or date conversion happens anywhere in this class.
''' </summary>
Public Class V_MatchesWD
	Inherits SQLiteEntity

	''' <summary>
	''' Sets the two source names once per instance. No other member of this class changes them, so
	''' every query this entity builds targets "V_MatchesWD".
	''' </summary>
	Public Sub New()
		' QuerySource names what the base Query reads rows from when Load runs.
		Me.QuerySource = "V_MatchesWD"
		' MappingName gets the same string, so the name read from and the name used for mapping
		' never differ for this class. If the source is renamed, change both lines together.
		Me.MappingName = "V_MatchesWD"
	End Sub

    ''' <summary>
    ''' Adds a blank row through the base class and sets nothing else, so the new row's columns
    ''' start however the base class initialises them. GetInsertCommand returns Nothing, so this
    ''' class provides no statement for writing such a row back.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
		
    End Sub
	
	''' <summary>
	''' Drops the cached WhereClause and AggregateClause before handing over to the base flush.
	''' Where and Aggregate only build a clause when their field is Nothing. So the first access
	''' after a flush creates a new clause whose cached parameters are all Nothing, instead of
	''' returning parameter objects from before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		' Setting the field to Nothing is what makes the lazy getter in Where run again. Without
		' it, a flushed entity would keep handing out the old WhereClause and its cached
		' WhereParameter objects.
		Me._whereClause = nothing
		' Same treatment for the aggregate side, so Aggregate rebuilds its clause on next use.
		Me._aggregateClause = nothing		
		' The base flush runs last, after both clause caches are gone. Anything it clears in the
		' row data or in Query is handled by the base class, not here.
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Passes straight to Query.Load and returns its Boolean result unchanged, so the name does not
	''' promise an unfiltered read. Nothing here resets the where or aggregate parameters first. Any
	''' parameters added through Where, Aggregate or their tear-offs before this call are still on
	''' Query when it loads. The function has no access modifier, which makes it Public as a class
	''' member.
	''' </summary>
	Function LoadAll() As Boolean
	
    	' "AND" is passed as the conjunction. So when several where parameters are on Query, for
    	' example Where.Round and Where.PlayType, all of them must hold for a row. A query needing
    	' OR has to call Query.Load with a different conjunction instead of this method.
    	Return MyBase.Query.Load("AND")
    	
    End Function

	''' <summary>
	''' Typed accessor for MatchID. Like every typed property in this block, it is Overridable and
	''' stores through SetString with no checks, so any string, including Nothing, goes straight to
	''' the base class. The matching s_ property further down is the one that maps empty text to
	''' NULL, and it writes back through this setter.
	''' </summary>
	Public Overridable Property [MatchID] As String
		Get
			Return MyBase.GetString(ColumnNames.MatchID)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.MatchID, Value)
		End Set
	End Property
		
	''' <summary>
	''' TournamentID is read and written by name through ColumnNames.TournamentID. s_TournamentID
	''' also writes through this setter, so an override of this property changes both paths.
	''' </summary>
	Public Overridable Property [TournamentID] As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.TournamentID, Value)
		End Set
	End Property
		
	Public Overridable Property [Events] As String
		Get
			Return MyBase.GetString(ColumnNames.Events)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Events, Value)
		End Set
	End Property
		
	Public Overridable Property [GameNo] As String
		Get
			Return MyBase.GetString(ColumnNames.GameNo)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.GameNo, Value)
		End Set
	End Property
		
	Public Overridable Property [MatchNo] As String
		Get
			Return MyBase.GetString(ColumnNames.MatchNo)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.MatchNo, Value)
		End Set
	End Property
		
	Public Overridable Property [Round] As String
		Get
			Return MyBase.GetString(ColumnNames.Round)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Round, Value)
		End Set
	End Property
		
	Public Overridable Property [ID1] As String
		Get
			Return MyBase.GetString(ColumnNames.ID1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.ID1, Value)
		End Set
	End Property
		
	Public Overridable Property [ID2] As String
		Get
			Return MyBase.GetString(ColumnNames.ID2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.ID2, Value)
		End Set
	End Property
		
	''' <summary>
	''' Score1, Score2 and Score3 are stored and returned as String. Any sorting or comparing of
	''' them in code compares text, so for example "10" orders before "9". Convert explicitly if
	''' arithmetic or numeric ordering is needed.
	''' </summary>
	Public Overridable Property [Score1] As String
		Get
			Return MyBase.GetString(ColumnNames.Score1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score1, Value)
		End Set
	End Property
		
	Public Overridable Property [Score2] As String
		Get
			Return MyBase.GetString(ColumnNames.Score2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score2, Value)
		End Set
	End Property
		
	Public Overridable Property [Score3] As String
		Get
			Return MyBase.GetString(ColumnNames.Score3)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score3, Value)
		End Set
	End Property
		
	Public Overridable Property [WinID] As String
		Get
			Return MyBase.GetString(ColumnNames.WinID)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.WinID, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayType] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayType)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayType, Value)
		End Set
	End Property
		
	Public Overridable Property [WDID1] As String
		Get
			Return MyBase.GetString(ColumnNames.WDID1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.WDID1, Value)
		End Set
	End Property
		
	Public Overridable Property [WDID2] As String
		Get
			Return MyBase.GetString(ColumnNames.WDID2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.WDID2, Value)
		End Set
	End Property
		
	''' <summary>
	''' The player and country columns come in four sets of five, with suffixes 1a, 1b, 2a and 2b,
	''' and every set is handled identically. A column added to one set needs, for that column, a
	''' typed property, an s_ property, a Parameters entry, entries in both name maps, and
	''' properties in both clause classes and both tear-off classes.
	''' </summary>
	Public Overridable Property [PlayerID1a] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerID1a, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayerName1a] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1a, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryID1a] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID1a, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryName1a] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1a, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryCode1a] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1a, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayerID1b] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerID1b, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayerName1b] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1b, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryID1b] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID1b, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryName1b] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1b, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryCode1b] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1b, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayerID2a] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerID2a, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayerName2a] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2a, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryID2a] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID2a, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryName2a] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2a, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryCode2a] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2a, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayerID2b] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerID2b, Value)
		End Set
	End Property
		
	Public Overridable Property [PlayerName2b] As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2b, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryID2b] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID2b, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryName2b] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2b, Value)
		End Set
	End Property
		
	Public Overridable Property [CountryCode2b] As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2b, Value)
		End Set
	End Property
		
	''' <summary>
	''' StartDate is a String column here, not a Date. This class does no parsing or culture
	''' conversion, so whatever text the source holds is returned as is. Any ordering done on it in
	''' code is text ordering.
	''' </summary>
	Public Overridable Property [StartDate] As String
		Get
			Return MyBase.GetString(ColumnNames.StartDate)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.StartDate, Value)
		End Set
	End Property
		
	Public Overridable Property [HostCountry] As String
		Get
			Return MyBase.GetString(ColumnNames.HostCountry)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.HostCountry, Value)
		End Set
	End Property
		
	Public Overridable Property [HostCity] As String
		Get
			Return MyBase.GetString(ColumnNames.HostCity)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.HostCity, Value)
		End Set
	End Property
		
	''' <summary>
	''' Last of the 39 typed properties. They appear in the same order as the ColumnNames constants,
	''' but every lookup is by name, so nothing depends on that order.
	''' </summary>
	Public Overridable Property [TournamentName] As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentName)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.TournamentName, Value)
		End Set
	End Property

#Region "String Properties"

	''' <summary>
	''' String wrapper for MatchID that treats NULL and empty text as the same thing. Reading a NULL
	''' column gives String.Empty. Writing String.Empty or Nothing sets the column to NULL. Every s_
	''' property below follows this pattern for its own column, and all of their names are listed in
	''' StringPropertyNames.
	''' </summary>
	Public Overridable Property [s_MatchID] As String
		Get
			' IsColumnNull is checked first, so GetStringAsString is only reached for a column
			' that holds a value. A NULL column always reads back as String.Empty.
			If Me.IsColumnNull(ColumnNames.MatchID) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.MatchID)
			End If
		End Get
		Set(ByVal Value As String)
			' VB's = operator on strings treats Nothing as equal to String.Empty, so both
			' s_MatchID = "" and s_MatchID = Nothing take this branch and store NULL. A single
			' space is not empty and is stored as text.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchID)
			Else
				' The non-empty branch passes Value through SetStringAsString, then assigns that
				' function's return value through the Overridable MatchID setter. So the stored
				' text is whatever SetStringAsString returns, and an override of MatchID in a
				' subclass also runs when s_MatchID is set.
				Me.MatchID = MyBase.SetStringAsString(ColumnNames.MatchID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Worked case: setting s_TournamentID to "" stores NULL, and reading s_TournamentID then
	''' returns "" again, so empty text round-trips through the pair. A non-empty value reaches the
	''' column through the TournamentID setter.
	''' </summary>
	Public Overridable Property [s_TournamentID] As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.TournamentID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetStringAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_Events] As String
		Get
			If Me.IsColumnNull(ColumnNames.Events) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Events)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Events)
			Else
				Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_GameNo] As String
		Get
			If Me.IsColumnNull(ColumnNames.GameNo) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.GameNo)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GameNo)
			Else
				Me.GameNo = MyBase.SetStringAsString(ColumnNames.GameNo, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_MatchNo] As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchNo) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.MatchNo)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchNo)
			Else
				Me.MatchNo = MyBase.SetStringAsString(ColumnNames.MatchNo, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_Round] As String
		Get
			If Me.IsColumnNull(ColumnNames.Round) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Round)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Round)
			Else
				Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_ID1] As String
		Get
			If Me.IsColumnNull(ColumnNames.ID1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.ID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ID1)
			Else
				Me.ID1 = MyBase.SetStringAsString(ColumnNames.ID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_ID2] As String
		Get
			If Me.IsColumnNull(ColumnNames.ID2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.ID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ID2)
			Else
				Me.ID2 = MyBase.SetStringAsString(ColumnNames.ID2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Because empty means NULL here, an empty Score1 cannot be stored through this property; the
	''' same holds for s_Score2 and s_Score3. A score of "0" is non-empty, so it is stored as the
	''' text 0 and not as NULL.
	''' </summary>
	Public Overridable Property [s_Score1] As String
		Get
			If Me.IsColumnNull(ColumnNames.Score1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Score1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Score1)
			Else
				Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_Score2] As String
		Get
			If Me.IsColumnNull(ColumnNames.Score2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Score2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Score2)
			Else
				Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_Score3] As String
		Get
			If Me.IsColumnNull(ColumnNames.Score3) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Score3)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Score3)
			Else
				Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Clearing a value this way, for example s_WinID = "", leaves the column NULL rather than
	''' holding an empty string. A later IsColumnNull(ColumnNames.WinID) check therefore sees NULL,
	''' and s_WinID reads back as String.Empty.
	''' </summary>
	Public Overridable Property [s_WinID] As String
		Get
			If Me.IsColumnNull(ColumnNames.WinID) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.WinID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.WinID)
			Else
				Me.WinID = MyBase.SetStringAsString(ColumnNames.WinID, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayType] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayType) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayType)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayType)
			Else
				Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_WDID1] As String
		Get
			If Me.IsColumnNull(ColumnNames.WDID1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.WDID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.WDID1)
			Else
				Me.WDID1 = MyBase.SetStringAsString(ColumnNames.WDID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_WDID2] As String
		Get
			If Me.IsColumnNull(ColumnNames.WDID2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.WDID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.WDID2)
			Else
				Me.WDID2 = MyBase.SetStringAsString(ColumnNames.WDID2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' First of the s_ wrappers for the four player and country sets. Each of these twenty behaves
	''' like s_MatchID: it reads NULL as "" and writes "" or Nothing as NULL, for its own column
	''' only.
	''' </summary>
	Public Overridable Property [s_PlayerID1a] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerID1a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1a)
			Else
				Me.PlayerID1a = MyBase.SetStringAsString(ColumnNames.PlayerID1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayerName1a] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1a)
			Else
				Me.PlayerName1a = MyBase.SetStringAsString(ColumnNames.PlayerName1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryID1a] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryID1a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1a)
			Else
				Me.CountryID1a = MyBase.SetStringAsString(ColumnNames.CountryID1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryName1a] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName1a)
			Else
				Me.CountryName1a = MyBase.SetStringAsString(ColumnNames.CountryName1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryCode1a] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode1a)
			Else
				Me.CountryCode1a = MyBase.SetStringAsString(ColumnNames.CountryCode1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayerID1b] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerID1b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1b)
			Else
				Me.PlayerID1b = MyBase.SetStringAsString(ColumnNames.PlayerID1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayerName1b] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1b)
			Else
				Me.PlayerName1b = MyBase.SetStringAsString(ColumnNames.PlayerName1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryID1b] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryID1b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1b)
			Else
				Me.CountryID1b = MyBase.SetStringAsString(ColumnNames.CountryID1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryName1b] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName1b)
			Else
				Me.CountryName1b = MyBase.SetStringAsString(ColumnNames.CountryName1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryCode1b] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode1b)
			Else
				Me.CountryCode1b = MyBase.SetStringAsString(ColumnNames.CountryCode1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayerID2a] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerID2a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2a)
			Else
				Me.PlayerID2a = MyBase.SetStringAsString(ColumnNames.PlayerID2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayerName2a] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2a)
			Else
				Me.PlayerName2a = MyBase.SetStringAsString(ColumnNames.PlayerName2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryID2a] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryID2a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2a)
			Else
				Me.CountryID2a = MyBase.SetStringAsString(ColumnNames.CountryID2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryName2a] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2a)
			Else
				Me.CountryName2a = MyBase.SetStringAsString(ColumnNames.CountryName2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryCode2a] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2a)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode2a)
			Else
				Me.CountryCode2a = MyBase.SetStringAsString(ColumnNames.CountryCode2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayerID2b] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerID2b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2b)
			Else
				Me.PlayerID2b = MyBase.SetStringAsString(ColumnNames.PlayerID2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_PlayerName2b] As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2b)
			Else
				Me.PlayerName2b = MyBase.SetStringAsString(ColumnNames.PlayerName2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryID2b] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryID2b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2b)
			Else
				Me.CountryID2b = MyBase.SetStringAsString(ColumnNames.CountryID2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryName2b] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2b)
			Else
				Me.CountryName2b = MyBase.SetStringAsString(ColumnNames.CountryName2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_CountryCode2b] As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2b)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode2b)
			Else
				Me.CountryCode2b = MyBase.SetStringAsString(ColumnNames.CountryCode2b, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Neither side of this property parses dates. s_StartDate = "" stores NULL, and any non-empty
	''' text is handed to SetStringAsString as is, so this property does not reject a string that is
	''' not a valid date.
	''' </summary>
	Public Overridable Property [s_StartDate] As String
		Get
			If Me.IsColumnNull(ColumnNames.StartDate) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.StartDate)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.StartDate)
			Else
				Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_HostCountry] As String
		Get
			If Me.IsColumnNull(ColumnNames.HostCountry) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.HostCountry)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.HostCountry)
			Else
				Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
			End If
		End Set
	End Property

	Public Overridable Property [s_HostCity] As String
		Get
			If Me.IsColumnNull(ColumnNames.HostCity) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.HostCity)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.HostCity)
			Else
				Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Final s_ wrapper. Together with the 38 above, it matches the 39 constants in
	''' StringPropertyNames one for one, so a new column needs an entry in both places.
	''' </summary>
	Public Overridable Property [s_TournamentName] As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentName) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.TournamentName)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentName)
			Else
				Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
			End If
		End Set
	End Property

#End Region

    ''' <summary>
    ''' Cached WhereClause for this entity. It is Nothing until Where is first read, and FlushData
    ''' sets it back to Nothing. Until then, all callers of this entity share one clause and its one
    ''' set of cached where parameters.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    ''' <summary>
    ''' Lazy getter: the first read creates the clause around Me, and later reads return the same
    ''' object. Reading Where by itself adds no filter. A condition reaches Query only when one of
    ''' the clause's column properties or TearOff properties is read.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                ' The clause gets Me so that its tear-offs can reach this entity's Query when they
                ' register parameters.
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property
	
    ''' <summary>
    ''' Cached AggregateClause. Aggregate creates it on first use, and FlushData clears it, the same
    ''' way as _whereClause.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
    ''' <summary>
    ''' Lazy getter matching Where: the clause is built around Me once and then reused. Reading
    ''' Aggregate alone adds nothing to Query.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing, so this class provides no insert command to the base class. Rows added with
    ''' AddNew get no statement from here for writing them.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
      	Return Nothing
    End Function
	
	''' <summary>
	''' No update command is built either, so changes made through the setters above have no update
	''' statement coming from this class.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
     	Return Nothing
    End Function
	
    ''' <summary>
    ''' No delete command is supplied, matching the other two. Of the statements built here, this
    ''' class only provides the read side through Query.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand
    	Return Nothing
    End Function

	''' <summary>
	''' Factory for the SQLite parameters used by the where and aggregate tear-offs. It is
	''' Protected, so only this class, its nested classes and its subclasses can use it. Each shared
	''' property builds a new SQLiteParameter on every read, named exactly after the column constant
	''' and typed DbType.String. So two conditions on one column never share a parameter object.
	''' </summary>
	Protected class Parameters    		
    
  		''' <summary>
  		''' Example: reading Parameters.MatchID twice gives two distinct objects, both named
  		''' "MatchID" and typed String. Neither is given a value here.
  		''' </summary>
  		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameNo, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property Round As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Round, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID1, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.String)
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
				Return New SQLiteParameter(ColumnNames.WinID, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayType, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property WDID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WDID1, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property WDID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WDID2, DbType.String)
			End Get
		End Property
		''' <summary>
		''' Every parameter is DbType.String, matching the String typing of every property, even for
		''' columns whose names end in ID or No.
		''' </summary>
		Public Shared ReadOnly Property PlayerID1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryName1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerID1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryName1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerID2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryName2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2a, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerID2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryName2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2b, DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property StartDate As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.StartDate, DbType.String)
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
		''' <summary>
		''' Last of the 39 parameter factories. Every ColumnNames constant has one here, and the
		''' tear-offs in both clause classes refer to them by the same name.
		''' </summary>
		Public Shared ReadOnly Property TournamentName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentName, DbType.String)
			End Get
		End Property

	End Class
	
	''' <summary>
	''' Names of the database columns as string constants. Every accessor, parameter and tear-off in
	''' this file refers to a column only through these, so they must match the source's column
	''' names exactly. Each constant's text is also identical to the matching PropertyNames
	''' constant, so the two maps below pair each name with the same text.
	''' </summary>
	Public class ColumnNames
	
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
		Public Const WDID1 As String = "WDID1"
		Public Const WDID2 As String = "WDID2"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryID1a As String = "CountryID1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const CountryCode1a As String = "CountryCode1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryID1b As String = "CountryID1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const CountryCode1b As String = "CountryCode1b"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryID2a As String = "CountryID2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const CountryCode2a As String = "CountryCode2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryID2b As String = "CountryID2b"
		Public Const CountryName2b As String = "CountryName2b"
		Public Const CountryCode2b As String = "CountryCode2b"
		Public Const StartDate As String = "StartDate"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const TournamentName As String = "TournamentName"

		''' <summary>
		''' Translates a column name into the name of the typed property that reads it, using a
		''' shared table built on the first call and reused afterwards. For this class each entry
		''' maps a name to the same text, so ToPropertyName("HostCity") returns "HostCity". A name
		''' that is not a key, such as "hostcity" or "s_HostCity", returns Nothing, because
		''' Hashtable's default comparer is case-sensitive and a missing key yields Nothing.
		''' </summary>
		Shared Function ToPropertyName(ByVal columnName As String) As String

		 ' ht is only Nothing before the first call. So the 39 assignments below run the first
		 ' time the function is called, and the filled table stays in the shared field afterwards.
		 If ht Is Nothing Then

			' Keys are the ColumnNames constants (written unqualified inside ColumnNames) and
			' values are the PropertyNames constants. Assigning through the indexer means a
			' repeated key would overwrite the earlier entry rather than throw.
			ht = new Hashtable
				ht(MatchID) = V_MatchesWD.PropertyNames.MatchID
				ht(TournamentID) = V_MatchesWD.PropertyNames.TournamentID
				ht(Events) = V_MatchesWD.PropertyNames.Events
				ht(GameNo) = V_MatchesWD.PropertyNames.GameNo
				ht(MatchNo) = V_MatchesWD.PropertyNames.MatchNo
				ht(Round) = V_MatchesWD.PropertyNames.Round
				ht(ID1) = V_MatchesWD.PropertyNames.ID1
				ht(ID2) = V_MatchesWD.PropertyNames.ID2
				ht(Score1) = V_MatchesWD.PropertyNames.Score1
				ht(Score2) = V_MatchesWD.PropertyNames.Score2
				ht(Score3) = V_MatchesWD.PropertyNames.Score3
				ht(WinID) = V_MatchesWD.PropertyNames.WinID
				ht(PlayType) = V_MatchesWD.PropertyNames.PlayType
				ht(WDID1) = V_MatchesWD.PropertyNames.WDID1
				ht(WDID2) = V_MatchesWD.PropertyNames.WDID2
				ht(PlayerID1a) = V_MatchesWD.PropertyNames.PlayerID1a
				ht(PlayerName1a) = V_MatchesWD.PropertyNames.PlayerName1a
				ht(CountryID1a) = V_MatchesWD.PropertyNames.CountryID1a
				ht(CountryName1a) = V_MatchesWD.PropertyNames.CountryName1a
				ht(CountryCode1a) = V_MatchesWD.PropertyNames.CountryCode1a
				ht(PlayerID1b) = V_MatchesWD.PropertyNames.PlayerID1b
				ht(PlayerName1b) = V_MatchesWD.PropertyNames.PlayerName1b
				ht(CountryID1b) = V_MatchesWD.PropertyNames.CountryID1b
				ht(CountryName1b) = V_MatchesWD.PropertyNames.CountryName1b
				ht(CountryCode1b) = V_MatchesWD.PropertyNames.CountryCode1b
				ht(PlayerID2a) = V_MatchesWD.PropertyNames.PlayerID2a
				ht(PlayerName2a) = V_MatchesWD.PropertyNames.PlayerName2a
				ht(CountryID2a) = V_MatchesWD.PropertyNames.CountryID2a
				ht(CountryName2a) = V_MatchesWD.PropertyNames.CountryName2a
				ht(CountryCode2a) = V_MatchesWD.PropertyNames.CountryCode2a
				ht(PlayerID2b) = V_MatchesWD.PropertyNames.PlayerID2b
				ht(PlayerName2b) = V_MatchesWD.PropertyNames.PlayerName2b
				ht(CountryID2b) = V_MatchesWD.PropertyNames.CountryID2b
				ht(CountryName2b) = V_MatchesWD.PropertyNames.CountryName2b
				ht(CountryCode2b) = V_MatchesWD.PropertyNames.CountryCode2b
				ht(StartDate) = V_MatchesWD.PropertyNames.StartDate
				ht(HostCountry) = V_MatchesWD.PropertyNames.HostCountry
				ht(HostCity) = V_MatchesWD.PropertyNames.HostCity
				ht(TournamentName) = V_MatchesWD.PropertyNames.TournamentName

		End If
		
		' Hashtable returns Nothing for a missing key, and CType of Nothing to String stays
		' Nothing. So callers get Nothing, not an exception, for an unknown column name, and must
		' check for it.
		Return CType(ht(columnName),String)

		End Function
		
		''' <summary>
		''' Shared across all instances and owned by ColumnNames alone. PropertyNames has its own ht
		''' field, so building one map does not build the other.
		''' </summary>
		Private shared ht As Hashtable = nothing		

	End Class
	
	''' <summary>
	''' Names of the typed properties, one per column; the s_ wrappers are listed separately in
	''' StringPropertyNames. These constants are the values returned by ColumnNames.ToPropertyName
	''' and the keys used by ToColumnName below.
	''' </summary>
	Public Class PropertyNames
	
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
		Public Const WDID1 As String = "WDID1"
		Public Const WDID2 As String = "WDID2"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryID1a As String = "CountryID1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const CountryCode1a As String = "CountryCode1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryID1b As String = "CountryID1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const CountryCode1b As String = "CountryCode1b"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryID2a As String = "CountryID2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const CountryCode2a As String = "CountryCode2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryID2b As String = "CountryID2b"
		Public Const CountryName2b As String = "CountryName2b"
		Public Const CountryCode2b As String = "CountryCode2b"
		Public Const StartDate As String = "StartDate"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const TournamentName As String = "TournamentName"

		''' <summary>
		''' Inverse of ColumnNames.ToPropertyName: keys are property names and values are column
		''' names. Example: ToColumnName("Score2") returns "Score2", but ToColumnName("s_Score2")
		''' returns Nothing, because the s_ names are not keys in this table.
		''' </summary>
		Shared Function ToColumnName(ByVal propertyName As String) As String

		 ' Built on the first call only, like the ColumnNames table, and kept in this class's own
		 ' shared field.
		 If ht Is Nothing Then

			ht = new Hashtable
				ht(MatchID) = V_MatchesWD.ColumnNames.MatchID
				ht(TournamentID) = V_MatchesWD.ColumnNames.TournamentID
				ht(Events) = V_MatchesWD.ColumnNames.Events
				ht(GameNo) = V_MatchesWD.ColumnNames.GameNo
				ht(MatchNo) = V_MatchesWD.ColumnNames.MatchNo
				ht(Round) = V_MatchesWD.ColumnNames.Round
				ht(ID1) = V_MatchesWD.ColumnNames.ID1
				ht(ID2) = V_MatchesWD.ColumnNames.ID2
				ht(Score1) = V_MatchesWD.ColumnNames.Score1
				ht(Score2) = V_MatchesWD.ColumnNames.Score2
				ht(Score3) = V_MatchesWD.ColumnNames.Score3
				ht(WinID) = V_MatchesWD.ColumnNames.WinID
				ht(PlayType) = V_MatchesWD.ColumnNames.PlayType
				ht(WDID1) = V_MatchesWD.ColumnNames.WDID1
				ht(WDID2) = V_MatchesWD.ColumnNames.WDID2
				ht(PlayerID1a) = V_MatchesWD.ColumnNames.PlayerID1a
				ht(PlayerName1a) = V_MatchesWD.ColumnNames.PlayerName1a
				ht(CountryID1a) = V_MatchesWD.ColumnNames.CountryID1a
				ht(CountryName1a) = V_MatchesWD.ColumnNames.CountryName1a
				ht(CountryCode1a) = V_MatchesWD.ColumnNames.CountryCode1a
				ht(PlayerID1b) = V_MatchesWD.ColumnNames.PlayerID1b
				ht(PlayerName1b) = V_MatchesWD.ColumnNames.PlayerName1b
				ht(CountryID1b) = V_MatchesWD.ColumnNames.CountryID1b
				ht(CountryName1b) = V_MatchesWD.ColumnNames.CountryName1b
				ht(CountryCode1b) = V_MatchesWD.ColumnNames.CountryCode1b
				ht(PlayerID2a) = V_MatchesWD.ColumnNames.PlayerID2a
				ht(PlayerName2a) = V_MatchesWD.ColumnNames.PlayerName2a
				ht(CountryID2a) = V_MatchesWD.ColumnNames.CountryID2a
				ht(CountryName2a) = V_MatchesWD.ColumnNames.CountryName2a
				ht(CountryCode2a) = V_MatchesWD.ColumnNames.CountryCode2a
				ht(PlayerID2b) = V_MatchesWD.ColumnNames.PlayerID2b
				ht(PlayerName2b) = V_MatchesWD.ColumnNames.PlayerName2b
				ht(CountryID2b) = V_MatchesWD.ColumnNames.CountryID2b
				ht(CountryName2b) = V_MatchesWD.ColumnNames.CountryName2b
				ht(CountryCode2b) = V_MatchesWD.ColumnNames.CountryCode2b
				ht(StartDate) = V_MatchesWD.ColumnNames.StartDate
				ht(HostCountry) = V_MatchesWD.ColumnNames.HostCountry
				ht(HostCity) = V_MatchesWD.ColumnNames.HostCity
				ht(TournamentName) = V_MatchesWD.ColumnNames.TournamentName

		End If
		
		' An unknown or differently cased property name comes back as Nothing, as in
		' ToPropertyName.
		Return CType(ht(propertyName),String)

		End Function
		
		Private shared ht As Hashtable = nothing

	End Class
	
	''' <summary>
	''' Names of the s_ wrapper properties, each being the column name with the prefix "s_". Use
	''' these when one of the NULL-as-empty properties must be found by name. Neither name map
	''' translates them, so ToColumnName("s_Round") returns Nothing.
	''' </summary>
	Public Class StringPropertyNames
	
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
		Public Const WDID1 As String = "s_WDID1"
		Public Const WDID2 As String = "s_WDID2"
		Public Const PlayerID1a As String = "s_PlayerID1a"
		Public Const PlayerName1a As String = "s_PlayerName1a"
		Public Const CountryID1a As String = "s_CountryID1a"
		Public Const CountryName1a As String = "s_CountryName1a"
		Public Const CountryCode1a As String = "s_CountryCode1a"
		Public Const PlayerID1b As String = "s_PlayerID1b"
		Public Const PlayerName1b As String = "s_PlayerName1b"
		Public Const CountryID1b As String = "s_CountryID1b"
		Public Const CountryName1b As String = "s_CountryName1b"
		Public Const CountryCode1b As String = "s_CountryCode1b"
		Public Const PlayerID2a As String = "s_PlayerID2a"
		Public Const PlayerName2a As String = "s_PlayerName2a"
		Public Const CountryID2a As String = "s_CountryID2a"
		Public Const CountryName2a As String = "s_CountryName2a"
		Public Const CountryCode2a As String = "s_CountryCode2a"
		Public Const PlayerID2b As String = "s_PlayerID2b"
		Public Const PlayerName2b As String = "s_PlayerName2b"
		Public Const CountryID2b As String = "s_CountryID2b"
		Public Const CountryName2b As String = "s_CountryName2b"
		Public Const CountryCode2b As String = "s_CountryCode2b"
		Public Const StartDate As String = "s_StartDate"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		Public Const TournamentName As String = "s_TournamentName"

	End Class

#Region "Where Clause"
    ''' <summary>
    ''' Builds where conditions for the entity it was created with. Each column property returns a
    ''' WhereParameter that was registered on Query the first time it was read and is cached after
    ''' that, so repeated reads refer to one condition. For a second condition on the same column,
    ''' read it from TearOff, which registers a new one every time. WhereClauseReset clears both the
    ''' cache and Query's where parameters.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is typed as BusinessEntity and is used only for its Query. The clause keeps
        ''' it for its whole life and never replaces it.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

#Region "TearOff's"
		''' <summary>
		''' Uncached side of the clause. Each property read creates a WhereParameter for one column
		''' with a new SQLiteParameter and Operand.Equal, adds it to Query, and returns it. Example:
		''' reading TearOff.Score1 twice adds two separate Score1 conditions, and with the "AND"
		''' conjunction used by LoadAll both must hold.
		''' </summary>
		Public class TearOffWhereParameter

			''' <summary>
			''' Holds the owning clause so that every tear-off reaches the same entity's Query. The
			''' clause passes Me, so a tear-off always works on the clause that created it.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
	
			''' <summary>
			''' Each read of this property has a side effect. Even evaluating it in a debugger
			''' watch, or reading it twice in one expression, adds another MatchID condition to
			''' Query.
			''' </summary>
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' The operand starts as Equal and no comparison value is set here, so the
					' caller fills in the returned object.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					' The condition is added to Query as soon as the property is read, before the
					' caller has set a value, and whether or not the caller goes on to use the
					' returned object.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Worked case: reading Where.TearOff.TournamentID once and then calling LoadAll puts
			''' one TournamentID equality condition into the load. It is joined with AND to any
			''' other where parameters already on Query.
			''' </summary>
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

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

			Public ReadOnly Property WDID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WDID1, Parameters.WDID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WDID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WDID2, Parameters.WDID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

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

			Public ReadOnly Property CountryCode1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property CountryCode1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property CountryCode2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property CountryName2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2b, Parameters.CountryName2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property StartDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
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

			''' <summary>
			''' Last of the 39 tear-off properties. They mirror the cached properties of WhereClause
			''' one for one, and each cached property calls the tear-off with the same name.
			''' </summary>
			Public ReadOnly Property TournamentName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Set once in the constructor. WhereClause's private _entity is reachable through it
			''' because TearOffWhereParameter is nested inside WhereClause.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Cached access to the MatchID condition. The first read goes through TearOff.MatchID,
		''' which adds the parameter to Query, and stores the result in _MatchID_W. Later reads
		''' return that same object and add nothing.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				' This Nothing test is what stops repeated reads from adding duplicates. After
				' WhereClauseReset the field is Nothing again, so the next read adds a new
				' condition.
				If _MatchID_W Is Nothing Then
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

		''' <summary>
		''' Example: reading Where.Score1 three times puts one Score1 condition on Query, while
		''' reading Where.TearOff.Score1 three times puts three. Mixing both forms on the same
		''' column gives the cached condition plus one more per tear-off read.
		''' </summary>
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

		Public ReadOnly Property WDID1() As WhereParameter 
			Get
				If _WDID1_W Is Nothing Then
					_WDID1_W = TearOff.WDID1
				End If
				Return _WDID1_W
			End Get
		End Property

		Public ReadOnly Property WDID2() As WhereParameter 
			Get
				If _WDID2_W Is Nothing Then
					_WDID2_W = TearOff.WDID2
				End If
				Return _WDID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1a() As WhereParameter 
			Get
				If _PlayerID1a_W Is Nothing Then
					_PlayerID1a_W = TearOff.PlayerID1a
				End If
				Return _PlayerID1a_W
			End Get
		End Property

		''' <summary>
		''' Cached equality condition on PlayerName1a. It starts with Operand.Equal like every where
		''' parameter here, so a different comparison has to be set by the caller on the returned
		''' object.
		''' </summary>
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

		Public ReadOnly Property CountryCode1a() As WhereParameter 
			Get
				If _CountryCode1a_W Is Nothing Then
					_CountryCode1a_W = TearOff.CountryCode1a
				End If
				Return _CountryCode1a_W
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

		Public ReadOnly Property CountryCode1b() As WhereParameter 
			Get
				If _CountryCode1b_W Is Nothing Then
					_CountryCode1b_W = TearOff.CountryCode1b
				End If
				Return _CountryCode1b_W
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

		Public ReadOnly Property CountryCode2a() As WhereParameter 
			Get
				If _CountryCode2a_W Is Nothing Then
					_CountryCode2a_W = TearOff.CountryCode2a
				End If
				Return _CountryCode2a_W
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

		Public ReadOnly Property CountryCode2b() As WhereParameter 
			Get
				If _CountryCode2b_W Is Nothing Then
					_CountryCode2b_W = TearOff.CountryCode2b
				End If
				Return _CountryCode2b_W
			End Get
		End Property

		''' <summary>
		''' StartDate conditions use the same String-typed parameter as every other column; no date
		''' type is used anywhere on the where side.
		''' </summary>
		Public ReadOnly Property StartDate() As WhereParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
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

		Public ReadOnly Property TournamentName() As WhereParameter 
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		''' <summary>
		''' Cache fields for the 39 column properties above, one per column, all Nothing until first
		''' read. WhereClauseReset sets them back to Nothing, and so does the new WhereClause that a
		''' FlushData leads to.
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
		Private _WDID1_W As WhereParameter = Nothing
		Private _WDID2_W As WhereParameter = Nothing
		Private _PlayerID1a_W As WhereParameter = Nothing
		Private _PlayerName1a_W As WhereParameter = Nothing
		Private _CountryID1a_W As WhereParameter = Nothing
		Private _CountryName1a_W As WhereParameter = Nothing
		Private _CountryCode1a_W As WhereParameter = Nothing
		Private _PlayerID1b_W As WhereParameter = Nothing
		Private _PlayerName1b_W As WhereParameter = Nothing
		Private _CountryID1b_W As WhereParameter = Nothing
		Private _CountryName1b_W As WhereParameter = Nothing
		Private _CountryCode1b_W As WhereParameter = Nothing
		Private _PlayerID2a_W As WhereParameter = Nothing
		Private _PlayerName2a_W As WhereParameter = Nothing
		Private _CountryID2a_W As WhereParameter = Nothing
		Private _CountryName2a_W As WhereParameter = Nothing
		Private _CountryCode2a_W As WhereParameter = Nothing
		Private _PlayerID2b_W As WhereParameter = Nothing
		Private _PlayerName2b_W As WhereParameter = Nothing
		Private _CountryID2b_W As WhereParameter = Nothing
		Private _CountryName2b_W As WhereParameter = Nothing
		Private _CountryCode2b_W As WhereParameter = Nothing
		Private _StartDate_W As WhereParameter = Nothing
		Private _HostCountry_W As WhereParameter = Nothing
		Private _HostCity_W As WhereParameter = Nothing
		Private _TournamentName_W As WhereParameter = Nothing
		
			''' <summary>
			''' Clears every cached WhereParameter, then asks Query to flush its where parameters,
			''' so the next column property read starts a fresh condition. Both halves are needed.
			''' Clearing only the cache would add new conditions next to the old ones still on
			''' Query. Flushing only Query would leave the cached properties returning objects the
			''' flush has removed.
			''' </summary>
			Public Sub WhereClauseReset()

				_MatchID_W = Nothing
				_TournamentID_W = Nothing
				_Events_W = Nothing
				_GameNo_W = Nothing
				_MatchNo_W = Nothing
				_Round_W = Nothing
				_ID1_W = Nothing
				_ID2_W = Nothing
				_Score1_W = Nothing
				_Score2_W = Nothing
				_Score3_W = Nothing
				_WinID_W = Nothing
				_PlayType_W = Nothing
				_WDID1_W = Nothing
				_WDID2_W = Nothing
				_PlayerID1a_W = Nothing
				_PlayerName1a_W = Nothing
				_CountryID1a_W = Nothing
				_CountryName1a_W = Nothing
				_CountryCode1a_W = Nothing
				_PlayerID1b_W = Nothing
				_PlayerName1b_W = Nothing
				_CountryID1b_W = Nothing
				_CountryName1b_W = Nothing
				_CountryCode1b_W = Nothing
				_PlayerID2a_W = Nothing
				_PlayerName2a_W = Nothing
				_CountryID2a_W = Nothing
				_CountryName2a_W = Nothing
				_CountryCode2a_W = Nothing
				_PlayerID2b_W = Nothing
				_PlayerName2b_W = Nothing
				_CountryID2b_W = Nothing
				_CountryName2b_W = Nothing
				_CountryCode2b_W = Nothing
				_StartDate_W = Nothing
				_HostCountry_W = Nothing
				_HostCity_W = Nothing
				_TournamentName_W = Nothing
				' The query flush comes after the fields are cleared. _tearOff is not reset
				' because the helper holds no per-column state, only the clause.
				Me._entity.Query.FlushWhereParameters()

			End Sub
	
		''' <summary>
		''' Single tear-off helper per clause, created on first use by the TearOff property.
		''' </summary>
		Private _tearOff As TearOffWhereParameter = Nothing

		''' <summary>
		''' Lazy getter for the tear-off helper. The helper object is reused, but each property read
		''' on it still creates and registers a new parameter, so caching the helper does not cache
		''' conditions.
		''' </summary>
		Public ReadOnly Property [TearOff] As TearOffWhereParameter
			Get

				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				return _tearOff
			End Get
		End Property

		''' <summary>
		''' Entity whose Query receives the where parameters. The nested tear-off class reads it
		''' directly.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Aggregate counterpart of WhereClause. Its cached column properties tear off one
    ''' AggregateParameter per column on first read. Its TearOff helper creates and registers a new
    ''' one on every read. AggregateClauseReset clears both the cache and Query's aggregate
    ''' parameters.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Same ownership as WhereClause: the entity is fixed at construction and used only for its
        ''' Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' The first read adds a MatchID aggregate parameter to Query through TearOff and caches it
		''' in _MatchID_W. Later reads return it without adding another. The cache fields here hold
		''' AggregateParameter objects.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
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

		''' <summary>
		''' Example: reading Aggregate.Score2 twice registers one Score2 aggregate parameter. To get
		''' two separate Score2 aggregate parameters, read Aggregate.TearOff.Score2 twice and
		''' configure each returned object.
		''' </summary>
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

		Public ReadOnly Property WDID1() As AggregateParameter
			Get
				If _WDID1_W Is Nothing Then
					_WDID1_W = TearOff.WDID1
				End If
				Return _WDID1_W
			End Get
		End Property

		Public ReadOnly Property WDID2() As AggregateParameter
			Get
				If _WDID2_W Is Nothing Then
					_WDID2_W = TearOff.WDID2
				End If
				Return _WDID2_W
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

		Public ReadOnly Property CountryCode1a() As AggregateParameter
			Get
				If _CountryCode1a_W Is Nothing Then
					_CountryCode1a_W = TearOff.CountryCode1a
				End If
				Return _CountryCode1a_W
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

		Public ReadOnly Property CountryCode1b() As AggregateParameter
			Get
				If _CountryCode1b_W Is Nothing Then
					_CountryCode1b_W = TearOff.CountryCode1b
				End If
				Return _CountryCode1b_W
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

		Public ReadOnly Property CountryCode2a() As AggregateParameter
			Get
				If _CountryCode2a_W Is Nothing Then
					_CountryCode2a_W = TearOff.CountryCode2a
				End If
				Return _CountryCode2a_W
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

		Public ReadOnly Property CountryCode2b() As AggregateParameter
			Get
				If _CountryCode2b_W Is Nothing Then
					_CountryCode2b_W = TearOff.CountryCode2b
				End If
				Return _CountryCode2b_W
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

		Public ReadOnly Property TournamentName() As AggregateParameter
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		''' <summary>
		''' Cache fields for the 39 aggregate properties, Nothing until first read and cleared by
		''' AggregateClauseReset.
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
		Private _WDID1_W As AggregateParameter = Nothing
		Private _WDID2_W As AggregateParameter = Nothing
		Private _PlayerID1a_W As AggregateParameter = Nothing
		Private _PlayerName1a_W As AggregateParameter = Nothing
		Private _CountryID1a_W As AggregateParameter = Nothing
		Private _CountryName1a_W As AggregateParameter = Nothing
		Private _CountryCode1a_W As AggregateParameter = Nothing
		Private _PlayerID1b_W As AggregateParameter = Nothing
		Private _PlayerName1b_W As AggregateParameter = Nothing
		Private _CountryID1b_W As AggregateParameter = Nothing
		Private _CountryName1b_W As AggregateParameter = Nothing
		Private _CountryCode1b_W As AggregateParameter = Nothing
		Private _PlayerID2a_W As AggregateParameter = Nothing
		Private _PlayerName2a_W As AggregateParameter = Nothing
		Private _CountryID2a_W As AggregateParameter = Nothing
		Private _CountryName2a_W As AggregateParameter = Nothing
		Private _CountryCode2a_W As AggregateParameter = Nothing
		Private _PlayerID2b_W As AggregateParameter = Nothing
		Private _PlayerName2b_W As AggregateParameter = Nothing
		Private _CountryID2b_W As AggregateParameter = Nothing
		Private _CountryName2b_W As AggregateParameter = Nothing
		Private _CountryCode2b_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _HostCity_W As AggregateParameter = Nothing
		Private _TournamentName_W As AggregateParameter = Nothing
		
			''' <summary>
			''' Mirror of WhereClauseReset. All cached aggregate parameters are dropped and Query's
			''' aggregate parameters are flushed, so the next property read registers a fresh
			''' parameter instead of returning an object the flush removed.
			''' </summary>
			Public Sub AggregateClauseReset()

				_MatchID_W = Nothing
				_TournamentID_W = Nothing
				_Events_W = Nothing
				_GameNo_W = Nothing
				_MatchNo_W = Nothing
				_Round_W = Nothing
				_ID1_W = Nothing
				_ID2_W = Nothing
				_Score1_W = Nothing
				_Score2_W = Nothing
				_Score3_W = Nothing
				_WinID_W = Nothing
				_PlayType_W = Nothing
				_WDID1_W = Nothing
				_WDID2_W = Nothing
				_PlayerID1a_W = Nothing
				_PlayerName1a_W = Nothing
				_CountryID1a_W = Nothing
				_CountryName1a_W = Nothing
				_CountryCode1a_W = Nothing
				_PlayerID1b_W = Nothing
				_PlayerName1b_W = Nothing
				_CountryID1b_W = Nothing
				_CountryName1b_W = Nothing
				_CountryCode1b_W = Nothing
				_PlayerID2a_W = Nothing
				_PlayerName2a_W = Nothing
				_CountryID2a_W = Nothing
				_CountryName2a_W = Nothing
				_CountryCode2a_W = Nothing
				_PlayerID2b_W = Nothing
				_PlayerName2b_W = Nothing
				_CountryID2b_W = Nothing
				_CountryName2b_W = Nothing
				_CountryCode2b_W = Nothing
				_StartDate_W = Nothing
				_HostCountry_W = Nothing
				_HostCity_W = Nothing
				_TournamentName_W = Nothing
				' This call flushes only aggregate parameters. Where parameters added through
				' Where are not touched and stay on Query.
				Me._entity.Query.FlushAggregateParameters()

			End Sub
		
		''' <summary>
		''' One helper per AggregateClause, created lazily by the TearOff property.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter = Nothing

		''' <summary>
		''' Reusing the helper object does not reuse parameters: every property read on it still
		''' adds a new AggregateParameter to Query.
		''' </summary>
		Public ReadOnly Property [TearOff] As TearOffAggregateParameter
			Get

				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				return _tearOff
			End Get
		End Property

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Uncached aggregate side. Each read builds an AggregateParameter from the column name and
		''' a new SQLiteParameter, registers it on Query with AddAggregateParameter, and returns it.
		''' Unlike the where tear-offs, no operand is passed, and no aggregate function is chosen
		''' here.
		''' </summary>
		Public class TearOffAggregateParameter

			''' <summary>
			''' Keeps the creating AggregateClause. Its private _entity is reachable because this
			''' class is nested inside AggregateClause.
			''' </summary>
			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
			''' <summary>
			''' Reading this property adds a MatchID aggregate parameter to Query every time, so
			''' read it once for each aggregate parameter wanted.
			''' </summary>
			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					' Only the column name and a freshly built String parameter are supplied;
					' everything else is left to the caller.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
					' Registration happens as soon as the property is read, before the caller
					' configures the returned object.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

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

			Public ReadOnly Property WDID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDID1, Parameters.WDID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WDID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDID2, Parameters.WDID2)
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

			Public ReadOnly Property CountryCode1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a)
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

			Public ReadOnly Property CountryCode1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b)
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

			Public ReadOnly Property CountryCode2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a)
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

			Public ReadOnly Property CountryName2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2b, Parameters.CountryName2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b)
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

			''' <summary>
			''' Last aggregate tear-off. Each of the 39 matches a cached property of AggregateClause
			''' and a Parameters factory of the same name.
			''' </summary>
			Public ReadOnly Property TournamentName() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Set only in the constructor and never replaced.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Entity whose Query collects the aggregate parameters; fixed at construction.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

#End Region	

End Class
