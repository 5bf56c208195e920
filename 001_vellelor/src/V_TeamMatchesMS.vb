' Reads rows of the V_TeamMatchesMS query source into a dOOdads SQLite entity and builds filtered
' and aggregate queries over them. Typed properties read and write the current row's columns
' through the base class's GetLong/GetString and SetLong/SetString helpers. The s_ properties
' expose the same columns as text and turn an empty string into a null column. Nested classes hold
' the column, property and s_ property name constants, and Parameters supplies a fresh SQLite
' parameter of the matching DbType for each column. Where and Aggregate lazily create clause
' objects that register one parameter per column on the entity's Query, so LoadAll runs with every
' parameter added that way until a reset method clears them.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Entity class whose columns appear, in the same order, in every region below. Adding or renaming
''' a column means touching each region: the typed and s_ properties, Parameters, the ColumnNames
''' constant and map entry, the PropertyNames constant and map entry, StringPropertyNames, both
''' tear-off classes, and the clause properties, cache fields and reset methods of WhereClause and
''' AggregateClause. If one is skipped, name lookups return Nothing or a filter cannot be built for
''' that column.
''' </summary>
Public Class V_TeamMatchesMS
	Inherits SQLiteEntity

	''' <summary>
	''' Created on the first read of Where and set back to Nothing by FlushData, so one WhereClause,
	''' with its cached per-column parameters, serves the entity between flushes.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	''' <summary>
	''' Created on the first read of Aggregate and dropped by FlushData, in step with _whereClause,
	''' so both clause caches start empty after a flush.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing

	''' <summary>
	''' Sets the query source and the mapping name to the same text, so the base class both queries
	''' and maps the single source V_TeamMatchesMS; changing one without the other makes them refer
	''' to different names.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_TeamMatchesMS"
		Me.MappingName = "V_TeamMatchesMS"
	End Sub

	''' <summary>
	''' Passes straight to the base class; this entity gives no column a default value on a new row.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Drops both cached clause objects before the base flush, so the next read of Where or
	''' Aggregate builds a new clause whose per-column caches are empty instead of handing back
	''' parameter objects from before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' Passes "AND" to Query.Load, so every where parameter already registered through Where or
	''' Where.TearOff is joined with AND and narrows the result; call Where.WhereClauseReset
	''' beforehand to load all rows. Because the join is always AND, a condition such as "value in
	''' CountryID1 or in CountryID2" cannot be expressed through this method. The Boolean returned
	''' is whatever Query.Load returns.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

#Region "Properties"

	''' <summary>
	''' Long column read with GetLong and written with SetLong under its ColumnNames constant, so
	''' the constant's text must match the column name in the query source exactly. To check for a
	''' null value, read s_MatchID, which tests IsColumnNull before any conversion, instead of this
	''' getter.
	''' </summary>
	Public Overridable Property MatchID As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchID, Value)
		End Set
	End Property

	''' <summary>
	''' Long column on the same GetLong/SetLong path; its where parameter is built with
	''' DbType.Int64, so filters on it compare as 64-bit integers rather than text.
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
	''' String column; its s_ form cannot tell a stored empty string from a null, because both read
	''' back as String.Empty and writing String.Empty stores a null.
	''' </summary>
	Public Overridable Property GroupName As String
		Get
			Return MyBase.GetString(ColumnNames.GroupName)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.GroupName, Value)
		End Set
	End Property

	''' <summary>
	''' Text column written with SetString; this class passes the value on unchanged, with no
	''' trimming or case change, so where filters must match the stored text exactly.
	''' </summary>
	Public Overridable Property Stage As String
		Get
			Return MyBase.GetString(ColumnNames.Stage)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Stage, Value)
		End Set
	End Property

	''' <summary>
	''' Long column kept apart from MatchID: it has its own constant, parameter, where entry and
	''' aggregate entry, so a filter set on one never affects the other.
	''' </summary>
	Public Overridable Property MatchNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchNo)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchNo, Value)
		End Set
	End Property

	''' <summary>
	''' First of a numbered Long pair with CountryID2; each member of the pair has its own where
	''' parameter, and LoadAll joins them with AND, so one load cannot match a value sitting in
	''' either slot.
	''' </summary>
	Public Overridable Property CountryID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID1, Value)
		End Set
	End Property

	''' <summary>
	''' Second member of the CountryID pair, with the same Long mapping and Int64 parameter as
	''' CountryID1.
	''' </summary>
	Public Overridable Property CountryID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID2, Value)
		End Set
	End Property

	''' <summary>
	''' Held as a Long, unlike the string columns Score1 to Score3, so callers can compare or add it
	''' without converting text first.
	''' </summary>
	Public Overridable Property CountryID1Score As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1Score)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID1Score, Value)
		End Set
	End Property

	''' <summary>
	''' Long like CountryID1Score; nothing in this class ties the two score columns to each other or
	''' to WinCountryID.
	''' </summary>
	Public Overridable Property CountryID2Score As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2Score)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID2Score, Value)
		End Set
	End Property

	''' <summary>
	''' Long column returned as stored; this class does not derive it from the two score columns, so
	''' any agreement between them rests on the data itself.
	''' </summary>
	Public Overridable Property WinCountryID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinCountryID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WinCountryID, Value)
		End Set
	End Property

	''' <summary>
	''' Text column separate from GamePlayType; each has its own constant, where entry and aggregate
	''' entry.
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
	''' String column read straight from the current row with GetString under the CountryName1
	''' constant.
	''' </summary>
	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1, Value)
		End Set
	End Property

	''' <summary>
	''' String column; where filters on it use a DbType.String parameter and compare text, so case
	''' and padding in the stored value affect matches.
	''' </summary>
	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1, Value)
		End Set
	End Property

	''' <summary>
	''' Second name column of the numbered pair, mapped exactly like CountryName1.
	''' </summary>
	Public Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2, Value)
		End Set
	End Property

	''' <summary>
	''' Second code column of the numbered pair, mapped exactly like CountryCode1, with a
	''' DbType.String where parameter.
	''' </summary>
	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2, Value)
		End Set
	End Property

	''' <summary>
	''' Long column read through GetLong; its Int64 where parameter makes equality filters on it
	''' numeric.
	''' </summary>
	Public Overridable Property GameID As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameID, Value)
		End Set
	End Property

	''' <summary>
	''' Long column separate from GameID; each has its own where entry, so filtering on one leaves
	''' the other unrestricted.
	''' </summary>
	Public Overridable Property GameNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameNo)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameNo, Value)
		End Set
	End Property

	''' <summary>
	''' Held as a single String; this class neither parses nor splits the text, so any structure
	''' inside it is left to the caller.
	''' </summary>
	Public Overridable Property PlayEvents As String
		Get
			Return MyBase.GetString(ColumnNames.PlayEvents)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayEvents, Value)
		End Set
	End Property

	''' <summary>
	''' Long column; its text form s_LineUpID1 yields String.Empty for a null column.
	''' </summary>
	Public Overridable Property LineUpID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.LineUpID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.LineUpID1, Value)
		End Set
	End Property

	''' <summary>
	''' Second member of the LineUpID pair, with the same Long mapping as LineUpID1.
	''' </summary>
	Public Overridable Property LineUpID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.LineUpID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.LineUpID2, Value)
		End Set
	End Property

	''' <summary>
	''' Held as a String even though CountryID1Score and CountryID2Score are Long; comparing or
	''' summing Score1 to Score3 numerically needs a conversion in the caller.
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
	''' String column mapped exactly like Score1; where filters on it compare text, so "10" sorts
	''' before "9".
	''' </summary>
	Public Overridable Property Score2 As String
		Get
			Return MyBase.GetString(ColumnNames.Score2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score2, Value)
		End Set
	End Property

	''' <summary>
	''' Last of the three string score columns, with the same GetString/SetString path as Score1 and
	''' Score2.
	''' </summary>
	Public Overridable Property Score3 As String
		Get
			Return MyBase.GetString(ColumnNames.Score3)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score3, Value)
		End Set
	End Property

	''' <summary>
	''' Long column separate from WinCountryID; this class keeps each in its own constant and
	''' parameter and does not relate their values.
	''' </summary>
	Public Overridable Property WinnerID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinnerID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WinnerID, Value)
		End Set
	End Property

	''' <summary>
	''' Text column distinct from PlayType, with its own DbType.String parameter.
	''' </summary>
	Public Overridable Property GamePlayType As String
		Get
			Return MyBase.GetString(ColumnNames.GamePlayType)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.GamePlayType, Value)
		End Set
	End Property

	''' <summary>
	''' String column separate from PlayEvents; both are held as whole text values without parsing.
	''' </summary>
	Public Overridable Property MatchPlayEvents As String
		Get
			Return MyBase.GetString(ColumnNames.MatchPlayEvents)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.MatchPlayEvents, Value)
		End Set
	End Property

	''' <summary>
	''' Long column of the first player slot, paired with PlayerID2.
	''' </summary>
	Public Overridable Property PlayerID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID1, Value)
		End Set
	End Property

	''' <summary>
	''' String column held as whole text, like the other event columns.
	''' </summary>
	Public Overridable Property Events1 As String
		Get
			Return MyBase.GetString(ColumnNames.Events1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Events1, Value)
		End Set
	End Property

	''' <summary>
	''' Long column used as it stands; this class applies no rule to its value beyond the Long
	''' mapping.
	''' </summary>
	Public Overridable Property ID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID1, Value)
		End Set
	End Property

	''' <summary>
	''' Long column of the second player slot, mapped exactly like PlayerID1.
	''' </summary>
	Public Overridable Property PlayerID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID2, Value)
		End Set
	End Property

	''' <summary>
	''' String column mapped exactly like Events1.
	''' </summary>
	Public Overridable Property Events2 As String
		Get
			Return MyBase.GetString(ColumnNames.Events2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Events2, Value)
		End Set
	End Property

	''' <summary>
	''' Long column mapped exactly like ID1.
	''' </summary>
	Public Overridable Property ID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID2, Value)
		End Set
	End Property

	''' <summary>
	''' String column read with GetString; s_PlayerName1 gives String.Empty when it is null.
	''' </summary>
	Public Overridable Property PlayerName1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1, Value)
		End Set
	End Property

	''' <summary>
	''' String column mapped exactly like PlayerName1.
	''' </summary>
	Public Overridable Property PlayerName2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2, Value)
		End Set
	End Property

	''' <summary>
	''' String column read from the query source together with TournamentID; this class does not
	''' check that the two agree.
	''' </summary>
	Public Overridable Property TournamentName As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentName)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.TournamentName, Value)
		End Set
	End Property

	''' <summary>
	''' String column on the plain GetString/SetString path.
	''' </summary>
	Public Overridable Property HostCountry As String
		Get
			Return MyBase.GetString(ColumnNames.HostCountry)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.HostCountry, Value)
		End Set
	End Property

	''' <summary>
	''' String column on the plain GetString/SetString path, with its own DbType.String where
	''' parameter.
	''' </summary>
	Public Overridable Property HostCity As String
		Get
			Return MyBase.GetString(ColumnNames.HostCity)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.HostCity, Value)
		End Set
	End Property

	''' <summary>
	''' Held as a String, not a date type: the value passes through unparsed, and a where filter on
	''' it compares text with a DbType.String parameter, so ordering and matching depend on the
	''' stored text format.
	''' </summary>
	Public Overridable Property StartDate As String
		Get
			Return MyBase.GetString(ColumnNames.StartDate)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.StartDate, Value)
		End Set
	End Property

#End Region

#Region "String Properties"

	''' <summary>
	''' Text view of MatchID. Reading a null column gives String.Empty; otherwise the base helper
	''' renders the Long as text. Writing "" or Nothing stores a null, since VB's string equality
	''' treats Nothing as equal to String.Empty; writing "42" hands "42" to SetLongAsString and
	''' writes the result through the MatchID setter, so the value still goes through SetLong.
	''' </summary>
	Public Overridable Property s_MatchID As String
		Get
			' The null test comes first, so GetLongAsString is only reached when the column holds
			' a value.
			If Me.IsColumnNull(ColumnNames.MatchID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.MatchID)
		End Get
		Set(ByVal Value As String)
			' Empty text is the only input that produces a null; any other text, including blanks,
			' goes to the numeric conversion.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchID)
			Else
				' The conversion result is assigned through the typed property instead of being
				' left to the helper, so overriding MatchID in a subclass also sees values set as
				' text.
				Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null-to-empty and empty-to-null rules as s_MatchID, applied to TournamentID.
	''' </summary>
	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			' Checks for an empty value before any conversion so that clearing the field never
			' reaches SetLongAsString.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of a string column: null reads as String.Empty, and setting String.Empty or
	''' Nothing stores a null rather than an empty string, so an empty value never reaches the
	''' database through this property.
	''' </summary>
	Public Overridable Property s_GroupName As String
		Get
			If Me.IsColumnNull(ColumnNames.GroupName) Then
				Return String.Empty
			End If
			' The null case was handled above, so GetStringAsString here only sees a column that
			' holds a value.
			Return MyBase.GetStringAsString(ColumnNames.GroupName)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GroupName)
			Else
				' The text passes through the base helper and then the GroupName setter, so it
				' ends up stored with SetString.
				Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same string rules as s_GroupName: null and empty text are treated as one value.
	''' </summary>
	Public Overridable Property s_Stage As String
		Get
			If Me.IsColumnNull(ColumnNames.Stage) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Stage)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Stage)
			Else
				Me.Stage = MyBase.SetStringAsString(ColumnNames.Stage, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of the Long MatchNo; for example, setting "3" converts and stores 3, while setting
	''' "" clears the column to null.
	''' </summary>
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

	''' <summary>
	''' Text view of CountryID1 with the shared null and empty rules for Long columns.
	''' </summary>
	Public Overridable Property s_CountryID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1)
			Else
				Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of CountryID2, mirroring s_CountryID1.
	''' </summary>
	Public Overridable Property s_CountryID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2)
			Else
				Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of a Long score; a null score reads as String.Empty, not "0", so callers can tell
	''' a missing score from zero.
	''' </summary>
	Public Overridable Property s_CountryID1Score As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1Score) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID1Score)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1Score)
			Else
				Me.CountryID1Score = MyBase.SetLongAsString(ColumnNames.CountryID1Score, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Mirrors s_CountryID1Score for the second score; a zero score reads "0", a null one reads "".
	''' </summary>
	Public Overridable Property s_CountryID2Score As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2Score) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID2Score)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2Score)
			Else
				Me.CountryID2Score = MyBase.SetLongAsString(ColumnNames.CountryID2Score, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of WinCountryID; setting "" clears it to null instead of writing 0.
	''' </summary>
	Public Overridable Property s_WinCountryID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinCountryID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.WinCountryID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.WinCountryID)
			Else
				Me.WinCountryID = MyBase.SetLongAsString(ColumnNames.WinCountryID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules as for s_GroupName, applied to PlayType.
	''' </summary>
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

	''' <summary>
	''' String rules applied to CountryName1; an empty name is stored as null.
	''' </summary>
	Public Overridable Property s_CountryName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName1)
			Else
				Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to CountryCode1.
	''' </summary>
	Public Overridable Property s_CountryCode1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode1)
			Else
				Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to CountryName2.
	''' </summary>
	Public Overridable Property s_CountryName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to CountryCode2.
	''' </summary>
	Public Overridable Property s_CountryCode2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode2)
			Else
				Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of the Long GameID with the usual null and empty handling.
	''' </summary>
	Public Overridable Property s_GameID As String
		Get
			If Me.IsColumnNull(ColumnNames.GameID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.GameID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GameID)
			Else
				Me.GameID = MyBase.SetLongAsString(ColumnNames.GameID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of the Long GameNo; the empty check runs before the conversion, exactly as in
	''' s_MatchID.
	''' </summary>
	Public Overridable Property s_GameNo As String
		Get
			If Me.IsColumnNull(ColumnNames.GameNo) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.GameNo)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GameNo)
			Else
				Me.GameNo = MyBase.SetLongAsString(ColumnNames.GameNo, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to PlayEvents; an event text of "" is stored as null.
	''' </summary>
	Public Overridable Property s_PlayEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayEvents) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayEvents)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayEvents)
			Else
				Me.PlayEvents = MyBase.SetStringAsString(ColumnNames.PlayEvents, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of LineUpID1.
	''' </summary>
	Public Overridable Property s_LineUpID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.LineUpID1) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.LineUpID1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.LineUpID1)
			Else
				Me.LineUpID1 = MyBase.SetLongAsString(ColumnNames.LineUpID1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of LineUpID2, mirroring s_LineUpID1.
	''' </summary>
	Public Overridable Property s_LineUpID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.LineUpID2) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.LineUpID2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.LineUpID2)
			Else
				Me.LineUpID2 = MyBase.SetLongAsString(ColumnNames.LineUpID2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Score1 is already a String, so this view differs from the typed property only in mapping
	''' null to "" on read and "" to null on write.
	''' </summary>
	Public Overridable Property s_Score1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score1) Then
				Return String.Empty
			End If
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

	''' <summary>
	''' Same relationship to Score2 as s_Score1 has to Score1.
	''' </summary>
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

	''' <summary>
	''' Same relationship to Score3 as s_Score1 has to Score1.
	''' </summary>
	Public Overridable Property s_Score3 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score3) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Score3)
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
	''' Text view of the Long WinnerID.
	''' </summary>
	Public Overridable Property s_WinnerID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinnerID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.WinnerID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.WinnerID)
			Else
				Me.WinnerID = MyBase.SetLongAsString(ColumnNames.WinnerID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to GamePlayType.
	''' </summary>
	Public Overridable Property s_GamePlayType As String
		Get
			If Me.IsColumnNull(ColumnNames.GamePlayType) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.GamePlayType)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GamePlayType)
			Else
				Me.GamePlayType = MyBase.SetStringAsString(ColumnNames.GamePlayType, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to MatchPlayEvents.
	''' </summary>
	Public Overridable Property s_MatchPlayEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchPlayEvents) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.MatchPlayEvents)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchPlayEvents)
			Else
				Me.MatchPlayEvents = MyBase.SetStringAsString(ColumnNames.MatchPlayEvents, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of the Long PlayerID1.
	''' </summary>
	Public Overridable Property s_PlayerID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				Me.PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to Events1.
	''' </summary>
	Public Overridable Property s_Events1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Events1) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Events1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Events1)
			Else
				Me.Events1 = MyBase.SetStringAsString(ColumnNames.Events1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of the Long ID1.
	''' </summary>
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

	''' <summary>
	''' Text view of the Long PlayerID2.
	''' </summary>
	Public Overridable Property s_PlayerID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to Events2.
	''' </summary>
	Public Overridable Property s_Events2 As String
		Get
			If Me.IsColumnNull(ColumnNames.Events2) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Events2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Events2)
			Else
				Me.Events2 = MyBase.SetStringAsString(ColumnNames.Events2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of the Long ID2.
	''' </summary>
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

	''' <summary>
	''' String rules applied to PlayerName1.
	''' </summary>
	Public Overridable Property s_PlayerName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1)
			Else
				Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to PlayerName2.
	''' </summary>
	Public Overridable Property s_PlayerName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2)
			Else
				Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to TournamentName.
	''' </summary>
	Public Overridable Property s_TournamentName As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentName) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.TournamentName)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentName)
			Else
				Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to HostCountry.
	''' </summary>
	Public Overridable Property s_HostCountry As String
		Get
			If Me.IsColumnNull(ColumnNames.HostCountry) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.HostCountry)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.HostCountry)
			Else
				Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String rules applied to HostCity.
	''' </summary>
	Public Overridable Property s_HostCity As String
		Get
			If Me.IsColumnNull(ColumnNames.HostCity) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.HostCity)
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
	''' StartDate is already text, so this view only adds the null-to-empty and empty-to-null
	''' mapping; no date parsing happens on either path.
	''' </summary>
	Public Overridable Property s_StartDate As String
		Get
			If Me.IsColumnNull(ColumnNames.StartDate) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.StartDate)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.StartDate)
			Else
				Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
			End If
		End Set
	End Property

#End Region

	''' <summary>
	''' Lazily creates one WhereClause bound to this entity and returns the same instance on later
	''' reads until FlushData clears it, so per-column parameters cached in it survive across calls.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
			Return _whereClause
		End Get
	End Property

	''' <summary>
	''' Lazily creates one AggregateClause bound to this entity, following the same create-once rule
	''' as Where.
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
	''' No insert command is built for this entity; the base class receives Nothing.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' No update command is built; Nothing is returned to the base class.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' No delete command is built; Nothing is returned to the base class.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function

#Region "Parameters"
	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, named after the column and typed
	''' DbType.Int64 for the Long columns or DbType.String for the string ones. Because nothing is
	''' cached, two where or aggregate parameters on the same column never share a parameter object.
	''' The class is Protected, so only this entity and its nested clause classes use it.
	''' </summary>
	Protected Class Parameters

		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				' Int64 here matches the GetLong/SetLong mapping of MatchID; changing one without
				' the other would make filters compare a different type than the property holds.
				Return New SQLiteParameter("MatchID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("TournamentID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property GroupName As SQLiteParameter
			Get
				' DbType.String matches the GetString mapping of GroupName, so filters on it
				' compare text.
				Return New SQLiteParameter("GroupName", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Stage As SQLiteParameter
			Get
				Return New SQLiteParameter("Stage", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				Return New SQLiteParameter("MatchNo", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1Score As SQLiteParameter
			Get
				' Scores held as Long get Int64 parameters, unlike Score1 to Score3, which use
				' DbType.String below.
				Return New SQLiteParameter("CountryID1Score", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2Score As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID2Score", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property WinCountryID As SQLiteParameter
			Get
				Return New SQLiteParameter("WinCountryID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayType", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GameID As SQLiteParameter
			Get
				Return New SQLiteParameter("GameID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter("GameNo", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayEvents As SQLiteParameter
			Get
				' Event columns all get DbType.String parameters, matching their String
				' properties.
				Return New SQLiteParameter("PlayEvents", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("LineUpID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("LineUpID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Score1 As SQLiteParameter
			Get
				' DbType.String because Score1 is a String column, not a numeric one.
				Return New SQLiteParameter("Score1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score2 As SQLiteParameter
			Get
				Return New SQLiteParameter("Score2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score3 As SQLiteParameter
			Get
				Return New SQLiteParameter("Score3", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinnerID As SQLiteParameter
			Get
				' Int64 to match the Long WinnerID property.
				Return New SQLiteParameter("WinnerID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property GamePlayType As SQLiteParameter
			Get
				Return New SQLiteParameter("GamePlayType", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property MatchPlayEvents As SQLiteParameter
			Get
				Return New SQLiteParameter("MatchPlayEvents", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Events1 As SQLiteParameter
			Get
				Return New SQLiteParameter("Events1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("ID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Events2 As SQLiteParameter
			Get
				Return New SQLiteParameter("Events2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("ID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentName As SQLiteParameter
			Get
				Return New SQLiteParameter("TournamentName", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property HostCountry As SQLiteParameter
			Get
				Return New SQLiteParameter("HostCountry", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property HostCity As SQLiteParameter
			Get
				Return New SQLiteParameter("HostCity", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property StartDate As SQLiteParameter
			Get
				' DbType.String rather than a date type, matching the String StartDate property.
				Return New SQLiteParameter("StartDate", DbType.String)
			End Get
		End Property

	End Class
#End Region

#Region "ColumnNames"
	''' <summary>
	''' Column-name constants for this source; each value here is also the matching PropertyNames
	''' value, so ToPropertyName currently maps every known column to text equal to itself.
	''' </summary>
	Public Class ColumnNames

		''' <summary>
		''' The typed properties, s_ properties, Parameters and both tear-off classes all look up
		''' columns by these constants, so the text must match the query source's column names
		''' exactly.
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
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Maps a column name to its property name through a shared Hashtable built on the first
		''' call. For example, "HostCity" returns "HostCity". An unknown name returns Nothing, and
		''' the lookup is case-sensitive, so "hostcity" also returns Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is filled once; later calls, from any instance, reuse it.
			If ht Is Nothing Then

				ht = New Hashtable
				' Inside ColumnNames the unqualified key refers to this class's own constant,
				' while the value is taken from PropertyNames, giving the column-to-property
				' direction.
				ht(MatchID) = V_TeamMatchesMS.PropertyNames.MatchID
				ht(TournamentID) = V_TeamMatchesMS.PropertyNames.TournamentID
				ht(GroupName) = V_TeamMatchesMS.PropertyNames.GroupName
				ht(Stage) = V_TeamMatchesMS.PropertyNames.Stage
				ht(MatchNo) = V_TeamMatchesMS.PropertyNames.MatchNo
				ht(CountryID1) = V_TeamMatchesMS.PropertyNames.CountryID1
				ht(CountryID2) = V_TeamMatchesMS.PropertyNames.CountryID2
				ht(CountryID1Score) = V_TeamMatchesMS.PropertyNames.CountryID1Score
				ht(CountryID2Score) = V_TeamMatchesMS.PropertyNames.CountryID2Score
				ht(WinCountryID) = V_TeamMatchesMS.PropertyNames.WinCountryID
				ht(PlayType) = V_TeamMatchesMS.PropertyNames.PlayType
				ht(CountryName1) = V_TeamMatchesMS.PropertyNames.CountryName1
				ht(CountryCode1) = V_TeamMatchesMS.PropertyNames.CountryCode1
				ht(CountryName2) = V_TeamMatchesMS.PropertyNames.CountryName2
				ht(CountryCode2) = V_TeamMatchesMS.PropertyNames.CountryCode2
				ht(GameID) = V_TeamMatchesMS.PropertyNames.GameID
				ht(GameNo) = V_TeamMatchesMS.PropertyNames.GameNo
				ht(PlayEvents) = V_TeamMatchesMS.PropertyNames.PlayEvents
				ht(LineUpID1) = V_TeamMatchesMS.PropertyNames.LineUpID1
				ht(LineUpID2) = V_TeamMatchesMS.PropertyNames.LineUpID2
				ht(Score1) = V_TeamMatchesMS.PropertyNames.Score1
				ht(Score2) = V_TeamMatchesMS.PropertyNames.Score2
				ht(Score3) = V_TeamMatchesMS.PropertyNames.Score3
				ht(WinnerID) = V_TeamMatchesMS.PropertyNames.WinnerID
				ht(GamePlayType) = V_TeamMatchesMS.PropertyNames.GamePlayType
				ht(MatchPlayEvents) = V_TeamMatchesMS.PropertyNames.MatchPlayEvents
				ht(PlayerID1) = V_TeamMatchesMS.PropertyNames.PlayerID1
				ht(Events1) = V_TeamMatchesMS.PropertyNames.Events1
				ht(ID1) = V_TeamMatchesMS.PropertyNames.ID1
				ht(PlayerID2) = V_TeamMatchesMS.PropertyNames.PlayerID2
				ht(Events2) = V_TeamMatchesMS.PropertyNames.Events2
				ht(ID2) = V_TeamMatchesMS.PropertyNames.ID2
				ht(PlayerName1) = V_TeamMatchesMS.PropertyNames.PlayerName1
				ht(PlayerName2) = V_TeamMatchesMS.PropertyNames.PlayerName2
				ht(TournamentName) = V_TeamMatchesMS.PropertyNames.TournamentName
				ht(HostCountry) = V_TeamMatchesMS.PropertyNames.HostCountry
				ht(HostCity) = V_TeamMatchesMS.PropertyNames.HostCity
				ht(StartDate) = V_TeamMatchesMS.PropertyNames.StartDate

			End If

			' A Hashtable indexer returns Nothing for a missing key, and CType of Nothing to
			' String stays Nothing, so no exception is thrown for unknown names.
			Return CType(ht(columnName), String)

		End Function

		''' <summary>
		''' Shared across all instances and filled lazily by ToPropertyName; Nothing until the first
		''' call.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
	End Class
#End Region

#Region "PropertyNames"
	''' <summary>
	''' Property-name constants with the same text as ColumnNames; ToColumnName gives the reverse
	''' lookup.
	''' </summary>
	Public Class PropertyNames

		''' <summary>
		''' Used as keys in ToColumnName and as values in ColumnNames.ToPropertyName, so renaming a
		''' property means changing this constant in step.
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
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Maps a property name to its column name through its own shared Hashtable, separate from
		''' the one in ColumnNames. For example, "StartDate" returns "StartDate", while an unknown
		''' or differently cased name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' Built on the first call only; every later call reads the same table.
			If ht Is Nothing Then

				ht = New Hashtable
				' Here the unqualified key is the PropertyNames constant and the value comes from
				' ColumnNames, the opposite direction to ToPropertyName.
				ht(MatchID) = V_TeamMatchesMS.ColumnNames.MatchID
				ht(TournamentID) = V_TeamMatchesMS.ColumnNames.TournamentID
				ht(GroupName) = V_TeamMatchesMS.ColumnNames.GroupName
				ht(Stage) = V_TeamMatchesMS.ColumnNames.Stage
				ht(MatchNo) = V_TeamMatchesMS.ColumnNames.MatchNo
				ht(CountryID1) = V_TeamMatchesMS.ColumnNames.CountryID1
				ht(CountryID2) = V_TeamMatchesMS.ColumnNames.CountryID2
				ht(CountryID1Score) = V_TeamMatchesMS.ColumnNames.CountryID1Score
				ht(CountryID2Score) = V_TeamMatchesMS.ColumnNames.CountryID2Score
				ht(WinCountryID) = V_TeamMatchesMS.ColumnNames.WinCountryID
				ht(PlayType) = V_TeamMatchesMS.ColumnNames.PlayType
				ht(CountryName1) = V_TeamMatchesMS.ColumnNames.CountryName1
				ht(CountryCode1) = V_TeamMatchesMS.ColumnNames.CountryCode1
				ht(CountryName2) = V_TeamMatchesMS.ColumnNames.CountryName2
				ht(CountryCode2) = V_TeamMatchesMS.ColumnNames.CountryCode2
				ht(GameID) = V_TeamMatchesMS.ColumnNames.GameID
				ht(GameNo) = V_TeamMatchesMS.ColumnNames.GameNo
				ht(PlayEvents) = V_TeamMatchesMS.ColumnNames.PlayEvents
				ht(LineUpID1) = V_TeamMatchesMS.ColumnNames.LineUpID1
				ht(LineUpID2) = V_TeamMatchesMS.ColumnNames.LineUpID2
				ht(Score1) = V_TeamMatchesMS.ColumnNames.Score1
				ht(Score2) = V_TeamMatchesMS.ColumnNames.Score2
				ht(Score3) = V_TeamMatchesMS.ColumnNames.Score3
				ht(WinnerID) = V_TeamMatchesMS.ColumnNames.WinnerID
				ht(GamePlayType) = V_TeamMatchesMS.ColumnNames.GamePlayType
				ht(MatchPlayEvents) = V_TeamMatchesMS.ColumnNames.MatchPlayEvents
				ht(PlayerID1) = V_TeamMatchesMS.ColumnNames.PlayerID1
				ht(Events1) = V_TeamMatchesMS.ColumnNames.Events1
				ht(ID1) = V_TeamMatchesMS.ColumnNames.ID1
				ht(PlayerID2) = V_TeamMatchesMS.ColumnNames.PlayerID2
				ht(Events2) = V_TeamMatchesMS.ColumnNames.Events2
				ht(ID2) = V_TeamMatchesMS.ColumnNames.ID2
				ht(PlayerName1) = V_TeamMatchesMS.ColumnNames.PlayerName1
				ht(PlayerName2) = V_TeamMatchesMS.ColumnNames.PlayerName2
				ht(TournamentName) = V_TeamMatchesMS.ColumnNames.TournamentName
				ht(HostCountry) = V_TeamMatchesMS.ColumnNames.HostCountry
				ht(HostCity) = V_TeamMatchesMS.ColumnNames.HostCity
				ht(StartDate) = V_TeamMatchesMS.ColumnNames.StartDate

			End If

			' A missing key yields Nothing, which the CType leaves as Nothing.
			Return CType(ht(propertyName), String)

		End Function

		''' <summary>
		''' Separate shared table from ColumnNames.ht; each class fills its own on first use.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
	End Class
#End Region

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ text properties, each formed by prefixing "s_" to the column's property
	''' name, for code that binds to the text views by name; no lookup function is provided for
	''' them.
	''' </summary>
	Public Class StringPropertyNames

		''' <summary>
		''' Must stay equal to the actual s_ property name, since binding by this text finds no
		''' member otherwise.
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
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const Events1 As String = "s_Events1"
		Public Const ID1 As String = "s_ID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const Events2 As String = "s_Events2"
		Public Const ID2 As String = "s_ID2"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const TournamentName As String = "s_TournamentName"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		Public Const StartDate As String = "s_StartDate"

	End Class
#End Region

#Region "Where Clause"
	''' <summary>
	''' Builds equality conditions for the entity's Query. Each column property returns one cached
	''' WhereParameter, created and registered through TearOff on first read. TearOff itself creates
	''' and registers a new parameter on every read, which allows more than one condition on a
	''' column. WhereClauseReset clears both the caches and the query's where list.
	''' </summary>
	Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Factory for where parameters: each property read builds a new WhereParameter for its
		''' column with Operand.Equal as the starting operand and adds it to the entity's Query at
		''' once. Reading the same property twice therefore adds two conditions on that column, for
		''' example a lower and an upper bound on MatchNo.
		''' </summary>
		Public Class TearOffWhereParameter

			''' <summary>
			''' Keeps the owning clause so each property can reach the entity's Query through it.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			''' <summary>
			''' Reading this registers a condition immediately, even if the result is discarded, so
			''' a stray read still narrows the next load.
			''' </summary>
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' A fresh Int64 parameter from Parameters is attached, so this condition's
					' value never overwrites another condition's parameter.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					' Adds to the query held by the clause's entity, a private field of the outer
					' WhereClause that this nested class can reach.
					Me._clause._entity.Query.AddWhereParemeter(where)
					' The caller gets the registered object and sets its value or operand on it
					' afterwards; the query already holds the reference.
					Return where
				End Get
			End Property

			''' <summary>
			''' Same create-and-register pattern with the TournamentID column and its Int64
			''' parameter.
			''' </summary>
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' String column, so the attached parameter is DbType.String and the equality compares
			''' text.
			''' </summary>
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

			''' <summary>
			''' MatchNo condition; read twice to get two independent conditions on the same column.
			''' </summary>
			Public ReadOnly Property MatchNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As WhereParameter
				Get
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
			''' Numeric score condition using an Int64 parameter.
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

			''' <summary>
			''' Text score condition using a DbType.String parameter, so "7" and "07" are different
			''' values.
			''' </summary>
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

			Public ReadOnly Property PlayerID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2, WhereParameter.Operand.Equal)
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

			''' <summary>
			''' Registers a text condition on StartDate; equality means an exact match of the stored
			''' date text.
			''' </summary>
			Public ReadOnly Property StartDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Owning clause, set once by the constructor and never replaced.
			''' </summary>
			Private _clause As WhereClause
		End Class
#End Region

		''' <summary>
		''' Cached condition on MatchID: the first read goes through TearOff, which registers it on
		''' Query, and later reads return the same object without registering it again. Setting a
		''' value on it twice therefore changes one condition rather than adding a second.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter
			Get
				' Nothing means no MatchID condition has been created since construction or the
				' last WhereClauseReset.
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' Cached TournamentID condition, created and registered once on first read.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		''' <summary>
		''' Cached GroupName condition following the same create-once rule.
		''' </summary>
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

		''' <summary>
		''' Cached MatchNo condition; for a second condition on the same column use TearOff.MatchNo
		''' instead.
		''' </summary>
		Public ReadOnly Property MatchNo() As WhereParameter
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		''' <summary>
		''' Cached CountryID1 condition; it joins any CountryID2 condition with AND when loaded
		''' through LoadAll.
		''' </summary>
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

		''' <summary>
		''' Cached CountryID1Score condition.
		''' </summary>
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

		''' <summary>
		''' Cached Score1 condition, compared as text.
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

		Public ReadOnly Property PlayerID1() As WhereParameter
			Get
				If _PlayerID1_W Is Nothing Then
					_PlayerID1_W = TearOff.PlayerID1
				End If
				Return _PlayerID1_W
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

		Public ReadOnly Property PlayerID2() As WhereParameter
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		Public ReadOnly Property PlayerName1() As WhereParameter
			Get
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As WhereParameter
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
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

		''' <summary>
		''' Cached StartDate condition, the last column in every list of this class.
		''' </summary>
		Public ReadOnly Property StartDate() As WhereParameter
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		''' <summary>
		''' One cache per column; each stays Nothing until its property is first read and returns to
		''' Nothing on WhereClauseReset.
		''' </summary>
		Private _MatchID_W As WhereParameter = Nothing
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
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _Events1_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _Events2_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing
		Private _TournamentName_W As WhereParameter = Nothing
		Private _HostCountry_W As WhereParameter = Nothing
		Private _HostCity_W As WhereParameter = Nothing
		Private _StartDate_W As WhereParameter = Nothing

		''' <summary>
		''' Clears every cached condition and then flushes the entity's where list, so the caches
		''' and the query stay in step. Clearing only the fields would leave old conditions in the
		''' query; flushing only the query would let a property hand back a cached object that is no
		''' longer registered.
		''' </summary>
		Public Sub WhereClauseReset()

			' Each column's cache must be listed here; a cache left out would survive the reset
			' and be returned without being re-registered.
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
			_PlayerID1_W = Nothing
			_Events1_W = Nothing
			_ID1_W = Nothing
			_PlayerID2_W = Nothing
			_Events2_W = Nothing
			_ID2_W = Nothing
			_PlayerName1_W = Nothing
			_PlayerName2_W = Nothing
			_TournamentName_W = Nothing
			_HostCountry_W = Nothing
			_HostCity_W = Nothing
			_StartDate_W = Nothing
			' Flushing the query comes last, after every cache is cleared.
			Me._entity.Query.FlushWhereParameters()

		End Sub

		''' <summary>
		''' Takes the base BusinessEntity type, so the clause reaches only members defined there,
		''' such as Query.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Entity whose Query receives every condition built through this clause.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Created on the first read of TearOff and kept for the clause's lifetime; it holds no
		''' per-column state, so sharing it is harmless.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
		''' <summary>
		''' Returns the single tear-off factory; each of its column properties still registers a new
		''' condition per read.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = New TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

	End Class
#End Region

#Region "Aggregate Clause"
	''' <summary>
	''' Builds aggregate parameters on the entity's Query with the same two-level design as
	''' WhereClause: cached per-column properties that register once, and a TearOff factory that
	''' registers a new parameter on every read. AggregateClauseReset clears both levels.
	''' </summary>
	Public Class AggregateClause

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Factory for aggregate parameters: each read creates an AggregateParameter for the column
		''' with a fresh parameter from Parameters and adds it to the entity's Query, so two reads
		''' of one property add two aggregates on that column.
		''' </summary>
		Public Class TearOffAggregateParameter

			''' <summary>
			''' Keeps the owning clause so each property can reach the entity's Query.
			''' </summary>
			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			''' <summary>
			''' Unlike the where factory, no operand is passed; the aggregate's settings are left to
			''' the caller on the returned object.
			''' </summary>
			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					' The local is called where although it holds an AggregateParameter; it is
					' registered on the next line and returned.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
					' Goes to the query's aggregate list, not its where list, so aggregates and
					' conditions are flushed separately.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Same create-and-register pattern with the TournamentID column.
			''' </summary>
			Public ReadOnly Property TournamentID() As AggregateParameter
				Get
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

			''' <summary>
			''' Aggregate on a Long score column, built with its Int64 parameter.
			''' </summary>
			Public ReadOnly Property CountryID1Score() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2Score() As AggregateParameter
				Get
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

			''' <summary>
			''' Aggregate on Score1, whose parameter is DbType.String because the column is text.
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

			Public ReadOnly Property PlayerID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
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

			Public ReadOnly Property PlayerID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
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

			Public ReadOnly Property PlayerName1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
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

			''' <summary>
			''' Aggregate on StartDate built with a DbType.String parameter, so it works on the
			''' stored text.
			''' </summary>
			Public ReadOnly Property StartDate() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Owning aggregate clause, fixed by the constructor.
			''' </summary>
			Private _clause As AggregateClause
		End Class
#End Region

		''' <summary>
		''' Cached MatchID aggregate: the first read registers it through TearOff, and later reads
		''' return the same object without adding another.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				' Nothing until the first read or after AggregateClauseReset.
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' Cached TournamentID aggregate, registered once.
		''' </summary>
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

		''' <summary>
		''' Cached CountryID1Score aggregate on the Long score.
		''' </summary>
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

		''' <summary>
		''' Cached Score1 aggregate on the text score.
		''' </summary>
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

		Public ReadOnly Property PlayerID1() As AggregateParameter
			Get
				If _PlayerID1_W Is Nothing Then
					_PlayerID1_W = TearOff.PlayerID1
				End If
				Return _PlayerID1_W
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

		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		Public ReadOnly Property PlayerName1() As AggregateParameter
			Get
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As AggregateParameter
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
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

		''' <summary>
		''' Cached StartDate aggregate, last in the column order.
		''' </summary>
		Public ReadOnly Property StartDate() As AggregateParameter
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		''' <summary>
		''' One cache per column; each is Nothing until its property is first read, and every one is
		''' cleared by AggregateClauseReset.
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
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _Events1_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _Events2_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _TournamentName_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _HostCity_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears every cached aggregate and then flushes the query's aggregate list, keeping the
		''' caches and the query consistent in the same way as WhereClauseReset; where conditions
		''' are left untouched.
		''' </summary>
		Public Sub AggregateClauseReset()

			' Every cache field must appear in this list, or that column's old aggregate would be
			' returned after the reset without being in the query.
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
			_PlayerID1_W = Nothing
			_Events1_W = Nothing
			_ID1_W = Nothing
			_PlayerID2_W = Nothing
			_Events2_W = Nothing
			_ID2_W = Nothing
			_PlayerName1_W = Nothing
			_PlayerName2_W = Nothing
			_TournamentName_W = Nothing
			_HostCountry_W = Nothing
			_HostCity_W = Nothing
			_StartDate_W = Nothing
			' Flushing comes after all caches are cleared; only aggregate parameters are removed.
			Me._entity.Query.FlushAggregateParameters()

		End Sub

		''' <summary>
		''' Binds the clause to the entity whose Query receives its aggregates; typed as
		''' BusinessEntity like the where clause.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Entity whose Query collects every aggregate built here.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Created on the first read of TearOff and reused after that.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter
		''' <summary>
		''' Returns the single aggregate factory; each column read on it still adds a new aggregate
		''' to the query.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = New TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

	End Class
#End Region

End Class
