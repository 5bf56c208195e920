' Maps rows of the V_XD query source onto a dOOdads SQLiteEntity and exposes each of its thirty
' columns twice: as a typed Long or String property, and as an s_ string twin that turns a null
' column into an empty string and back. Rows are read through LoadAll, which runs the entity's
' Query. Filters and aggregates are built by the nested WhereClause and AggregateClause. Their
' tear-off properties create one parameter per column and queue it on that same Query before the
' load runs. ColumnNames, PropertyNames and StringPropertyNames hold the name strings that every
' accessor passes to the base class, and Parameters supplies a SQLiteParameter with the matching
' DbType for each column. The insert, update and delete command factories return Nothing, and
' FlushData drops both lazily built clause objects so the next Where or Aggregate read starts from
' a new one.
Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' Everything row-related comes from the SQLiteEntity base: the current row, null flags,
''' conversions and the Query object. This class adds the source name, one pair of accessors per
''' column, the name tables and the parameter factories. All of these are keyed by the ColumnNames
''' constants, so a column is addressed by the same string everywhere.
''' </summary>
Public Class V_XD
	Inherits SQLiteEntity

	''' <summary>
	''' The constructor only sets names; no rows exist until a load runs. QuerySource and
	''' MappingName both receive V_XD, so the source Query reads from and the name the entity maps
	''' to are the same string. Changing one without the other would make them disagree.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_XD"
		Me.MappingName = "V_XD"
	End Sub

	''' <summary>
	''' Adds nothing to the base AddNew, so a new row starts with whatever column values the base
	''' gives it. With GetInsertCommand returning Nothing, this class itself supplies no statement
	''' that would write such a row to V_XD.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Clears the two clause caches first and only then lets the base flush its data. By the time
	''' the base clears its state, nothing in this class still points at clause objects built before
	''' the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		' Setting the fields to Nothing is enough to restart both clauses, because the Where and
		' Aggregate getters test for Nothing and build a new clause bound to Me on the next read.
		' Parameters already queued on Query are not touched by these two lines; clearing them is
		' what WhereClauseReset and AggregateClauseReset do.
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' Passes AND as the conjunction to Query.Load and returns its Boolean result. Query is the
	''' same object the Where tear-offs queue parameters on, so conditions still queued from earlier
	''' Where reads take part in this load, joined by AND. Call Where.WhereClauseReset first if
	''' earlier conditions should not apply.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

#Region "Properties"

	''' <summary>
	''' Typed accessors pass the ColumnNames constant to the base GetLong and SetLong, so the
	''' property name and the column string must stay in step; XDID and the other Long columns share
	''' this shape. Where the column may be null or the value arrives as text, use the s_XDID twin,
	''' which checks for null before converting.
	''' </summary>
	Public Overridable Property XDID() As Long
		Get
			Return MyBase.GetLong(ColumnNames.XDID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.XDID, Value)
		End Set
	End Property

	''' <summary>
	''' Columns ending in 1 and 2 form matched pairs: PlayerID, PlayerName, CountryID, CountryName,
	''' CountryCode, Gender, Birthday, Injure and Retire each appear once per side with the same
	''' type. A change to one side's accessor, parameter type or name constant needs the same change
	''' on the other side.
	''' </summary>
	Public Overridable Property PlayerID1() As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID1, Value)
		End Set
	End Property

	''' <summary>
	''' PlayerID2 is the side-2 counterpart of PlayerID1. The two are separate Long columns, and
	''' nothing in this class relates their values to each other.
	''' </summary>
	Public Overridable Property PlayerID2() As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID2, Value)
		End Set
	End Property

	''' <summary>
	''' Control is the only String column among the thirteen that precede PlayerName1. It therefore
	''' goes through GetString and SetString and its parameter is DbType.String, while XDID, the
	''' player IDs, MixCountry and Speed through Performance are Long with Int64 parameters.
	''' </summary>
	Public Overridable Property Control() As String
		Get
			Return MyBase.GetString(ColumnNames.Control)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Control, Value)
		End Set
	End Property

	''' <summary>
	''' MixCountry is a Long column read and written like the ID columns, and it has no 1/2 partner.
	''' </summary>
	Public Overridable Property MixCountry() As Long
		Get
			Return MyBase.GetLong(ColumnNames.MixCountry)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MixCountry, Value)
		End Set
	End Property

	''' <summary>
	''' Speed, Stamina, Serve, Warmup, Consistence, Netshot, Defensive and Performance are eight
	''' Long columns that differ only in their name constant. Adding a column of the same kind
	''' touches every section of this file: the typed and s_ properties, Parameters, ColumnNames and
	''' PropertyNames with their tables, StringPropertyNames, and the tear-off, cached property,
	''' field and reset line in both clause classes.
	''' </summary>
	Public Overridable Property Speed() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Speed)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Speed, Value)
		End Set
	End Property

	Public Overridable Property Stamina() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Stamina)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Stamina, Value)
		End Set
	End Property

	Public Overridable Property Serve() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Serve)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Serve, Value)
		End Set
	End Property

	Public Overridable Property Warmup() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Warmup)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Warmup, Value)
		End Set
	End Property

	Public Overridable Property Consistence() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Consistence)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Consistence, Value)
		End Set
	End Property

	Public Overridable Property Netshot() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Netshot)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Netshot, Value)
		End Set
	End Property

	Public Overridable Property Defensive() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Defensive)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Defensive, Value)
		End Set
	End Property

	Public Overridable Property Performance() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Performance)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Performance, Value)
		End Set
	End Property

	''' <summary>
	''' PlayerName1 opens the side-1 block of eight columns that ends at Retire1. The side-2 block
	''' from PlayerName2 to Retire2 repeats it column for column.
	''' </summary>
	Public Overridable Property PlayerName1() As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1, Value)
		End Set
	End Property

	''' <summary>
	''' CountryID1 is Long, while CountryName1 and CountryCode1 beside it are String. Each accessor
	''' must keep the base call that matches its own column type.
	''' </summary>
	Public Overridable Property CountryID1() As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID1, Value)
		End Set
	End Property

	Public Overridable Property CountryName1() As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1, Value)
		End Set
	End Property

	Public Overridable Property CountryCode1() As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1, Value)
		End Set
	End Property

	Public Overridable Property Gender1() As String
		Get
			Return MyBase.GetString(ColumnNames.Gender1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Gender1, Value)
		End Set
	End Property

	''' <summary>
	''' Birthday1 is held as a String: it is read with GetString, written with SetString and bound
	''' as DbType.String. This class does no date parsing or formatting, and where parameters on it
	''' bind a String.
	''' </summary>
	Public Overridable Property Birthday1() As String
		Get
			Return MyBase.GetString(ColumnNames.Birthday1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Birthday1, Value)
		End Set
	End Property

	''' <summary>
	''' Injure1 and Retire1 are Long columns, unlike the String columns just above them in the
	''' side-1 block.
	''' </summary>
	Public Overridable Property Injure1() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Injure1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Injure1, Value)
		End Set
	End Property

	Public Overridable Property Retire1() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Retire1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Retire1, Value)
		End Set
	End Property

	''' <summary>
	''' PlayerName2 starts the side-2 block, which repeats the eight side-1 columns with suffix 2
	''' and identical types.
	''' </summary>
	Public Overridable Property PlayerName2() As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2, Value)
		End Set
	End Property

	Public Overridable Property CountryID2() As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID2, Value)
		End Set
	End Property

	Public Overridable Property CountryName2() As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2, Value)
		End Set
	End Property

	Public Overridable Property CountryCode2() As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2, Value)
		End Set
	End Property

	Public Overridable Property Gender2() As String
		Get
			Return MyBase.GetString(ColumnNames.Gender2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Gender2, Value)
		End Set
	End Property

	Public Overridable Property Birthday2() As String
		Get
			Return MyBase.GetString(ColumnNames.Birthday2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Birthday2, Value)
		End Set
	End Property

	Public Overridable Property Injure2() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Injure2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Injure2, Value)
		End Set
	End Property

	Public Overridable Property Retire2() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Retire2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Retire2, Value)
		End Set
	End Property

	''' <summary>
	''' EndParthner stands outside both player blocks and has no 1/2 partner. It is a Long column
	''' and is the last name in every table and clause in this file.
	''' </summary>
	Public Overridable Property EndParthner() As Long
		Get
			Return MyBase.GetLong(ColumnNames.EndParthner)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.EndParthner, Value)
		End Set
	End Property

#End Region

#Region "String Properties"

	''' <summary>
	''' Text view of XDID. The null test runs before GetLongAsString, so the base conversion is only
	''' asked to format a column that holds a value, and a null column reads as String.Empty.
	''' </summary>
	Public Overridable Property s_XDID() As String
		Get
			If Me.IsColumnNull(ColumnNames.XDID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.XDID)
			End If
		End Get
		Set(ByVal Value As String)
			' String.Empty = Value uses VB string comparison, which treats Nothing as equal to an
			' empty string, so both "" and Nothing null the column. Other text goes through
			' SetLongAsString, and its Long result is assigned through the overridable XDID
			' property rather than straight to the base. An override of XDID therefore sees values
			' set as text too.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.XDID)
			Else
				Me.XDID = MyBase.SetLongAsString(ColumnNames.XDID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Round trip shared by every s_ property: s_PlayerID1 = "" nulls PlayerID1. After that the
	''' getter's IsColumnNull test is true, and s_PlayerID1 reads back String.Empty.
	''' </summary>
	Public Overridable Property s_PlayerID1() As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				Me.PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID2() As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
			End If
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
	''' For a String column, the rules above make "" and null one state when going through
	''' s_Control: writing "" stores null, and null reads back as "". The typed Control setter does
	''' not pass through this check.
	''' </summary>
	Public Overridable Property s_Control() As String
		Get
			If Me.IsColumnNull(ColumnNames.Control) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Control)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Control)
			Else
				' The text goes through SetStringAsString, and the result is then assigned through
				' Control, whose setter calls SetString. A non-empty write to a String column
				' through s_ therefore makes two base calls.
				Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MixCountry() As String
		Get
			If Me.IsColumnNull(ColumnNames.MixCountry) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MixCountry)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MixCountry)
			Else
				Me.MixCountry = MyBase.SetLongAsString(ColumnNames.MixCountry, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Example: s_Speed = Nothing behaves like s_Speed = "" and nulls Speed. Any non-empty text,
	''' even a single space, skips the null branch and is handed to SetLongAsString, so what happens
	''' to text that is not a number is decided there.
	''' </summary>
	Public Overridable Property s_Speed() As String
		Get
			If Me.IsColumnNull(ColumnNames.Speed) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Speed)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Speed)
			Else
				Me.Speed = MyBase.SetLongAsString(ColumnNames.Speed, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Stamina() As String
		Get
			If Me.IsColumnNull(ColumnNames.Stamina) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Stamina)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Stamina)
			Else
				Me.Stamina = MyBase.SetLongAsString(ColumnNames.Stamina, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Serve() As String
		Get
			If Me.IsColumnNull(ColumnNames.Serve) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Serve)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Serve)
			Else
				Me.Serve = MyBase.SetLongAsString(ColumnNames.Serve, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Warmup() As String
		Get
			If Me.IsColumnNull(ColumnNames.Warmup) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Warmup)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Warmup)
			Else
				Me.Warmup = MyBase.SetLongAsString(ColumnNames.Warmup, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Consistence() As String
		Get
			If Me.IsColumnNull(ColumnNames.Consistence) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Consistence)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Consistence)
			Else
				Me.Consistence = MyBase.SetLongAsString(ColumnNames.Consistence, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Netshot() As String
		Get
			If Me.IsColumnNull(ColumnNames.Netshot) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Netshot)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Netshot)
			Else
				Me.Netshot = MyBase.SetLongAsString(ColumnNames.Netshot, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Defensive() As String
		Get
			If Me.IsColumnNull(ColumnNames.Defensive) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Defensive)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Defensive)
			Else
				Me.Defensive = MyBase.SetLongAsString(ColumnNames.Defensive, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Performance() As String
		Get
			If Me.IsColumnNull(ColumnNames.Performance) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Performance)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Performance)
			Else
				Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' A name made only of spaces is not String.Empty, so " " is written as text through
	''' SetStringAsString rather than nulling the column. Only the exact empty string or Nothing
	''' clears it.
	''' </summary>
	Public Overridable Property s_PlayerName1() As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1)
			Else
				Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID1() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1)
			Else
				Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName1() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName1)
			Else
				Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode1() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode1)
			Else
				Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Gender1() As String
		Get
			If Me.IsColumnNull(ColumnNames.Gender1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Gender1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Gender1)
			Else
				Me.Gender1 = MyBase.SetStringAsString(ColumnNames.Gender1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Non-empty text is passed through SetStringAsString and then SetString. No Long conversion
	''' step is involved, unlike the numeric s_ properties.
	''' </summary>
	Public Overridable Property s_Birthday1() As String
		Get
			If Me.IsColumnNull(ColumnNames.Birthday1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Birthday1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Birthday1)
			Else
				Me.Birthday1 = MyBase.SetStringAsString(ColumnNames.Birthday1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Injure1() As String
		Get
			If Me.IsColumnNull(ColumnNames.Injure1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Injure1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Injure1)
			Else
				Me.Injure1 = MyBase.SetLongAsString(ColumnNames.Injure1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Retire1() As String
		Get
			If Me.IsColumnNull(ColumnNames.Retire1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Retire1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Retire1)
			Else
				Me.Retire1 = MyBase.SetLongAsString(ColumnNames.Retire1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName2() As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2)
			Else
				Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID2() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2)
			Else
				Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName2() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode2() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode2)
			Else
				Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Gender2() As String
		Get
			If Me.IsColumnNull(ColumnNames.Gender2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Gender2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Gender2)
			Else
				Me.Gender2 = MyBase.SetStringAsString(ColumnNames.Gender2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Birthday2() As String
		Get
			If Me.IsColumnNull(ColumnNames.Birthday2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Birthday2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Birthday2)
			Else
				Me.Birthday2 = MyBase.SetStringAsString(ColumnNames.Birthday2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Injure2() As String
		Get
			If Me.IsColumnNull(ColumnNames.Injure2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Injure2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Injure2)
			Else
				Me.Injure2 = MyBase.SetLongAsString(ColumnNames.Injure2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Retire2() As String
		Get
			If Me.IsColumnNull(ColumnNames.Retire2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Retire2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Retire2)
			Else
				Me.Retire2 = MyBase.SetLongAsString(ColumnNames.Retire2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Last of the thirty s_ properties. Each one pairs IsColumnNull with a getter ending in
	''' AsString, and SetColumnNull with a setter ending in AsString, using the same column type,
	''' Long or String, as its typed property.
	''' </summary>
	Public Overridable Property s_EndParthner() As String
		Get
			If Me.IsColumnNull(ColumnNames.EndParthner) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.EndParthner)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.EndParthner)
			Else
				Me.EndParthner = MyBase.SetLongAsString(ColumnNames.EndParthner, Value)
			End If
		End Set
	End Property

#End Region

	''' <summary>
	''' Built on first read and kept until FlushData sets _whereClause back to Nothing. The clause
	''' receives Me, so every parameter its tear-off creates is queued on this entity's Query, which
	''' LoadAll then runs.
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
	''' Same lazy pattern as Where, with its own field. FlushData clears this one too, so both
	''' clauses restart together.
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
	''' Returns Nothing rather than a command. With the update and delete factories below doing the
	''' same, this class provides no statement for writing rows back to V_XD.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
	End Function

	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
	End Function

	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' Backing fields for Where and Aggregate. Nothing means the clause is not built yet or was
	''' dropped by FlushData, and the getters rely on that to rebuild.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	Private _aggregateClause As AggregateClause = Nothing

#Region "Parameters"
	''' <summary>
	''' Each property returns a new SQLiteParameter on every call, named after its column. It is
	''' typed Int64 for the nineteen Long columns or String for the eleven text columns. Because the
	''' objects are fresh, a parameter attached to one where or aggregate entry is never shared with
	''' another.
	''' </summary>
	Protected Class Parameters

		''' <summary>
		''' The parameter name equals the ColumnNames constant. The tear-offs pass both together, so
		''' the two spellings must match.
		''' </summary>
		Public Shared ReadOnly Property XDID() As SQLiteParameter
			Get
				Return New SQLiteParameter("XDID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1() As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2() As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID2", DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' DbType must agree with the typed accessor: Control is read with GetString, so its
		''' parameter is DbType.String, while the Long columns around it use Int64.
		''' </summary>
		Public Shared ReadOnly Property Control() As SQLiteParameter
			Get
				Return New SQLiteParameter("Control", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property MixCountry() As SQLiteParameter
			Get
				Return New SQLiteParameter("MixCountry", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Speed() As SQLiteParameter
			Get
				Return New SQLiteParameter("Speed", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Stamina() As SQLiteParameter
			Get
				Return New SQLiteParameter("Stamina", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Serve() As SQLiteParameter
			Get
				Return New SQLiteParameter("Serve", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Warmup() As SQLiteParameter
			Get
				Return New SQLiteParameter("Warmup", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Consistence() As SQLiteParameter
			Get
				Return New SQLiteParameter("Consistence", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Netshot() As SQLiteParameter
			Get
				Return New SQLiteParameter("Netshot", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Defensive() As SQLiteParameter
			Get
				Return New SQLiteParameter("Defensive", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Performance() As SQLiteParameter
			Get
				Return New SQLiteParameter("Performance", DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' PlayerName1 and the other text columns of each side (CountryName, CountryCode, Gender,
		''' Birthday) use DbType.String. CountryID, Injure and Retire use Int64, matching their Long
		''' properties.
		''' </summary>
		Public Shared ReadOnly Property PlayerName1() As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1() As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1() As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1() As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Gender1() As SQLiteParameter
			Get
				Return New SQLiteParameter("Gender1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Birthday1() As SQLiteParameter
			Get
				Return New SQLiteParameter("Birthday1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Injure1() As SQLiteParameter
			Get
				Return New SQLiteParameter("Injure1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Retire1() As SQLiteParameter
			Get
				Return New SQLiteParameter("Retire1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2() As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2() As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2() As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName2", DbType.String)
			End Get
		End Property

		''' <summary>
		''' CountryCode2, like CountryCode1, is text and binds as DbType.String.
		''' </summary>
		Public Shared ReadOnly Property CountryCode2() As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Gender2() As SQLiteParameter
			Get
				Return New SQLiteParameter("Gender2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Birthday2() As SQLiteParameter
			Get
				Return New SQLiteParameter("Birthday2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Injure2() As SQLiteParameter
			Get
				Return New SQLiteParameter("Injure2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Retire2() As SQLiteParameter
			Get
				Return New SQLiteParameter("Retire2", DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' EndParthner closes the factory list as an Int64 parameter, matching the Long EndParthner
		''' property.
		''' </summary>
		Public Shared ReadOnly Property EndParthner() As SQLiteParameter
			Get
				Return New SQLiteParameter("EndParthner", DbType.Int64)
			End Get
		End Property

	End Class
#End Region

#Region "ColumnNames"
	''' <summary>
	''' Column-name strings passed to every base getter, setter and null test. Each value equals its
	''' constant's name and the matching PropertyNames value, which is why both lookup tables below
	''' map every name to itself.
	''' </summary>
	Public Class ColumnNames

		Public Const XDID As String = "XDID"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Control As String = "Control"
		Public Const MixCountry As String = "MixCountry"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const Gender1 As String = "Gender1"
		Public Const Birthday1 As String = "Birthday1"
		Public Const Injure1 As String = "Injure1"
		Public Const Retire1 As String = "Retire1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const Gender2 As String = "Gender2"
		Public Const Birthday2 As String = "Birthday2"
		Public Const Injure2 As String = "Injure2"
		Public Const Retire2 As String = "Retire2"
		Public Const EndParthner As String = "EndParthner"

		''' <summary>
		''' Builds its Hashtable on the first call and reuses it afterwards. Since each key maps to
		''' itself, a known column returns its own name: "Speed" gives "Speed". An unknown or
		''' differently cased name such as "speed" is not a key, so the Hashtable yields Nothing and
		''' CStr(Nothing) stays Nothing.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String

			' ht is Shared, so the table is filled once for all V_XD instances rather than once
			' per entity.
			If ht Is Nothing Then

				ht = New Hashtable

				' Hashtable indexer assignment adds or overwrites, so listing a name twice would
				' not throw. Each of the thirty names appears once here.
				ht(XDID) = XDID
				ht(PlayerID1) = PlayerID1
				ht(PlayerID2) = PlayerID2
				ht(Control) = Control
				ht(MixCountry) = MixCountry
				ht(Speed) = Speed
				ht(Stamina) = Stamina
				ht(Serve) = Serve
				ht(Warmup) = Warmup
				ht(Consistence) = Consistence
				ht(Netshot) = Netshot
				ht(Defensive) = Defensive
				ht(Performance) = Performance
				ht(PlayerName1) = PlayerName1
				ht(CountryID1) = CountryID1
				ht(CountryName1) = CountryName1
				ht(CountryCode1) = CountryCode1
				ht(Gender1) = Gender1
				ht(Birthday1) = Birthday1
				ht(Injure1) = Injure1
				ht(Retire1) = Retire1
				ht(PlayerName2) = PlayerName2
				ht(CountryID2) = CountryID2
				ht(CountryName2) = CountryName2
				ht(CountryCode2) = CountryCode2
				ht(Gender2) = Gender2
				ht(Birthday2) = Birthday2
				ht(Injure2) = Injure2
				ht(Retire2) = Retire2
				ht(EndParthner) = EndParthner

			End If

			' CStr converts the Object taken from the Hashtable. The caller gets Nothing, not an
			' exception, for a name that was never added, and must check for it.
			Return CStr(ht(columnName))

		End Function

		Private Shared ht As Hashtable = Nothing
	End Class
#End Region

#Region "PropertyNames"
	''' <summary>
	''' Property names for the typed accessors. The values are identical to ColumnNames, so
	''' ToColumnName below is the same identity lookup in the other direction.
	''' </summary>
	Public Class PropertyNames

		Public Const XDID As String = "XDID"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Control As String = "Control"
		Public Const MixCountry As String = "MixCountry"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const Gender1 As String = "Gender1"
		Public Const Birthday1 As String = "Birthday1"
		Public Const Injure1 As String = "Injure1"
		Public Const Retire1 As String = "Retire1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const Gender2 As String = "Gender2"
		Public Const Birthday2 As String = "Birthday2"
		Public Const Injure2 As String = "Injure2"
		Public Const Retire2 As String = "Retire2"
		Public Const EndParthner As String = "EndParthner"

		''' <summary>
		''' Same lazy, case-sensitive identity lookup as ToPropertyName, with its own Shared
		''' Hashtable: "Retire2" returns "Retire2", and an unknown name returns Nothing.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then

				ht = New Hashtable

				ht(XDID) = XDID
				ht(PlayerID1) = PlayerID1
				ht(PlayerID2) = PlayerID2
				ht(Control) = Control
				ht(MixCountry) = MixCountry
				ht(Speed) = Speed
				ht(Stamina) = Stamina
				ht(Serve) = Serve
				ht(Warmup) = Warmup
				ht(Consistence) = Consistence
				ht(Netshot) = Netshot
				ht(Defensive) = Defensive
				ht(Performance) = Performance
				ht(PlayerName1) = PlayerName1
				ht(CountryID1) = CountryID1
				ht(CountryName1) = CountryName1
				ht(CountryCode1) = CountryCode1
				ht(Gender1) = Gender1
				ht(Birthday1) = Birthday1
				ht(Injure1) = Injure1
				ht(Retire1) = Retire1
				ht(PlayerName2) = PlayerName2
				ht(CountryID2) = CountryID2
				ht(CountryName2) = CountryName2
				ht(CountryCode2) = CountryCode2
				ht(Gender2) = Gender2
				ht(Birthday2) = Birthday2
				ht(Injure2) = Injure2
				ht(Retire2) = Retire2
				ht(EndParthner) = EndParthner

			End If

			Return CStr(ht(propertyName))

		End Function

		''' <summary>
		''' Kept separate from the ColumnNames table, so each lookup class fills its own table on
		''' its own first call.
		''' </summary>
		Private Shared ht As Hashtable = Nothing

	End Class
#End Region

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ text properties, each being the column name with s_ prefixed; for example,
	''' the constant Speed holds "s_Speed". Code that reaches properties by name can use these to
	''' pick the text view instead of the typed one.
	''' </summary>
	Public Class StringPropertyNames

		Public Const XDID As String = "s_XDID"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const Control As String = "s_Control"
		Public Const MixCountry As String = "s_MixCountry"
		Public Const Speed As String = "s_Speed"
		Public Const Stamina As String = "s_Stamina"
		Public Const Serve As String = "s_Serve"
		Public Const Warmup As String = "s_Warmup"
		Public Const Consistence As String = "s_Consistence"
		Public Const Netshot As String = "s_Netshot"
		Public Const Defensive As String = "s_Defensive"
		Public Const Performance As String = "s_Performance"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const Gender1 As String = "s_Gender1"
		Public Const Birthday1 As String = "s_Birthday1"
		Public Const Injure1 As String = "s_Injure1"
		Public Const Retire1 As String = "s_Retire1"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"
		Public Const Gender2 As String = "s_Gender2"
		Public Const Birthday2 As String = "s_Birthday2"
		Public Const Injure2 As String = "s_Injure2"
		Public Const Retire2 As String = "s_Retire2"
		Public Const EndParthner As String = "s_EndParthner"

	End Class
#End Region

#Region "Where Clause"
    ''' <summary>
    ''' Builds where conditions for the entity's Query in two layers. TearOffWhereParameter creates
    ''' and queues a new parameter on every read, while the column properties here cache the first
    ''' one per column so repeated reads refer to one condition. WhereClauseReset empties the cache
    ''' and the queued parameters together.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Holds only the owning clause and keeps no per-column state, which is why a single
		''' instance can serve every read.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		#Region "XDID"
			''' <summary>
			''' Each read creates a WhereParameter from the column name and a fresh Parameters.XDID,
			''' queues it through AddWhereParemeter on the entity's Query, then returns it for the
			''' caller to configure. Reading it twice queues two separate conditions on XDID.
			''' </summary>
			Public ReadOnly Property XDID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.XDID, Parameters.XDID)
					' _clause._entity is private to WhereClause. It is reachable here because
					' TearOffWhereParameter is nested inside WhereClause, and Parameters is
					' reachable because both are nested in V_XD.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerID1"
			''' <summary>
			''' Read through Where.TearOff when one column needs more than one condition, such as a
			''' lower and an upper bound. Where.TearOff.PlayerID1 read twice queues two parameters,
			''' while Where.PlayerID1 read twice returns the first one again and queues nothing
			''' more.
			''' </summary>
			Public ReadOnly Property PlayerID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerID2"
			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Control"
			Public ReadOnly Property Control() As WhereParameter
				Get
					' Control's condition binds a DbType.String parameter, unlike the Int64
					' parameters of the columns around it.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "MixCountry"
			Public ReadOnly Property MixCountry() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MixCountry, Parameters.MixCountry)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Speed"
			Public ReadOnly Property Speed() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Speed, Parameters.Speed)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Stamina"
			Public ReadOnly Property Stamina() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Stamina, Parameters.Stamina)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Serve"
			Public ReadOnly Property Serve() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Serve, Parameters.Serve)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Warmup"
			Public ReadOnly Property Warmup() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Warmup, Parameters.Warmup)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Consistence"
			Public ReadOnly Property Consistence() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Consistence, Parameters.Consistence)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Netshot"
			Public ReadOnly Property Netshot() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Netshot, Parameters.Netshot)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Defensive"
			Public ReadOnly Property Defensive() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Performance"
			Public ReadOnly Property Performance() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Performance, Parameters.Performance)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerName1"
			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryID1"
			Public ReadOnly Property CountryID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryName1"
			Public ReadOnly Property CountryName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryCode1"
			Public ReadOnly Property CountryCode1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Gender1"
			Public ReadOnly Property Gender1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender1, Parameters.Gender1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Birthday1"
			Public ReadOnly Property Birthday1() As WhereParameter
				Get
					' Birthday1 conditions bind a String parameter, since the column is held as
					' text.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday1, Parameters.Birthday1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Injure1"
			Public ReadOnly Property Injure1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure1, Parameters.Injure1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Retire1"
			Public ReadOnly Property Retire1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire1, Parameters.Retire1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerName2"
			Public ReadOnly Property PlayerName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryID2"
			Public ReadOnly Property CountryID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryName2"
			Public ReadOnly Property CountryName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryCode2"
			Public ReadOnly Property CountryCode2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Gender2"
			Public ReadOnly Property Gender2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender2, Parameters.Gender2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Birthday2"
			Public ReadOnly Property Birthday2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday2, Parameters.Birthday2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Injure2"
			Public ReadOnly Property Injure2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure2, Parameters.Injure2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Retire2"
			Public ReadOnly Property Retire2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire2, Parameters.Retire2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "EndParthner"
			Public ReadOnly Property EndParthner() As WhereParameter
				Get
					' Last tear-off. Like the rest it adds to Query on every read, so code that
					' only wants to inspect a parameter should not read it here.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.EndParthner, Parameters.EndParthner)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
		#End Region


			''' <summary>
			''' Set once in the constructor and never reassigned. If it were Nothing, every tear-off
			''' property would raise a NullReferenceException on _clause._entity.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' The first read asks the tear-off for a parameter, which queues it on Query, and stores
		''' it; later reads return the stored object without queueing again. Example: reading
		''' Where.XDID three times leaves one XDID condition queued until WhereClauseReset clears
		''' the cache.
		''' </summary>
		Public ReadOnly Property XDID() As WhereParameter 
			Get
				If _XDID_W Is Nothing Then
					_XDID_W = TearOff.XDID
				End If
				Return _XDID_W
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

		Public ReadOnly Property PlayerID2() As WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		''' <summary>
		''' Same caching as XDID: _Control_W holds the one Control condition this property hands
		''' out.
		''' </summary>
		Public ReadOnly Property Control() As WhereParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		Public ReadOnly Property MixCountry() As WhereParameter 
			Get
				If _MixCountry_W Is Nothing Then
					_MixCountry_W = TearOff.MixCountry
				End If
				Return _MixCountry_W
			End Get
		End Property

		Public ReadOnly Property Speed() As WhereParameter 
			Get
				If _Speed_W Is Nothing Then
					_Speed_W = TearOff.Speed
				End If
				Return _Speed_W
			End Get
		End Property

		Public ReadOnly Property Stamina() As WhereParameter 
			Get
				If _Stamina_W Is Nothing Then
					_Stamina_W = TearOff.Stamina
				End If
				Return _Stamina_W
			End Get
		End Property

		Public ReadOnly Property Serve() As WhereParameter 
			Get
				If _Serve_W Is Nothing Then
					_Serve_W = TearOff.Serve
				End If
				Return _Serve_W
			End Get
		End Property

		Public ReadOnly Property Warmup() As WhereParameter 
			Get
				If _Warmup_W Is Nothing Then
					_Warmup_W = TearOff.Warmup
				End If
				Return _Warmup_W
			End Get
		End Property

		Public ReadOnly Property Consistence() As WhereParameter 
			Get
				If _Consistence_W Is Nothing Then
					_Consistence_W = TearOff.Consistence
				End If
				Return _Consistence_W
			End Get
		End Property

		Public ReadOnly Property Netshot() As WhereParameter 
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
			End Get
		End Property

		Public ReadOnly Property Defensive() As WhereParameter 
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As WhereParameter 
			Get
				If _Performance_W Is Nothing Then
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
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

		Public ReadOnly Property CountryID1() As WhereParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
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

		Public ReadOnly Property Gender1() As WhereParameter 
			Get
				If _Gender1_W Is Nothing Then
					_Gender1_W = TearOff.Gender1
				End If
				Return _Gender1_W
			End Get
		End Property

		Public ReadOnly Property Birthday1() As WhereParameter 
			Get
				If _Birthday1_W Is Nothing Then
					_Birthday1_W = TearOff.Birthday1
				End If
				Return _Birthday1_W
			End Get
		End Property

		Public ReadOnly Property Injure1() As WhereParameter 
			Get
				If _Injure1_W Is Nothing Then
					_Injure1_W = TearOff.Injure1
				End If
				Return _Injure1_W
			End Get
		End Property

		Public ReadOnly Property Retire1() As WhereParameter 
			Get
				If _Retire1_W Is Nothing Then
					_Retire1_W = TearOff.Retire1
				End If
				Return _Retire1_W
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

		Public ReadOnly Property CountryID2() As WhereParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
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

		Public ReadOnly Property Gender2() As WhereParameter 
			Get
				If _Gender2_W Is Nothing Then
					_Gender2_W = TearOff.Gender2
				End If
				Return _Gender2_W
			End Get
		End Property

		Public ReadOnly Property Birthday2() As WhereParameter 
			Get
				If _Birthday2_W Is Nothing Then
					_Birthday2_W = TearOff.Birthday2
				End If
				Return _Birthday2_W
			End Get
		End Property

		Public ReadOnly Property Injure2() As WhereParameter 
			Get
				If _Injure2_W Is Nothing Then
					_Injure2_W = TearOff.Injure2
				End If
				Return _Injure2_W
			End Get
		End Property

		Public ReadOnly Property Retire2() As WhereParameter 
			Get
				If _Retire2_W Is Nothing Then
					_Retire2_W = TearOff.Retire2
				End If
				Return _Retire2_W
			End Get
		End Property

		Public ReadOnly Property EndParthner() As WhereParameter 
			Get
				If _EndParthner_W Is Nothing Then
					_EndParthner_W = TearOff.EndParthner
				End If
				Return _EndParthner_W
			End Get
		End Property

		''' <summary>
		''' One cached parameter per column, thirty in all. Nothing means the property has not been
		''' read since construction or since the last WhereClauseReset.
		''' </summary>
		Private _XDID_W As WhereParameter = Nothing
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _Control_W As WhereParameter = Nothing
		Private _MixCountry_W As WhereParameter = Nothing
		Private _Speed_W As WhereParameter = Nothing
		Private _Stamina_W As WhereParameter = Nothing
		Private _Serve_W As WhereParameter = Nothing
		Private _Warmup_W As WhereParameter = Nothing
		Private _Consistence_W As WhereParameter = Nothing
		Private _Netshot_W As WhereParameter = Nothing
		Private _Defensive_W As WhereParameter = Nothing
		Private _Performance_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _CountryID1_W As WhereParameter = Nothing
		Private _CountryName1_W As WhereParameter = Nothing
		Private _CountryCode1_W As WhereParameter = Nothing
		Private _Gender1_W As WhereParameter = Nothing
		Private _Birthday1_W As WhereParameter = Nothing
		Private _Injure1_W As WhereParameter = Nothing
		Private _Retire1_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing
		Private _CountryID2_W As WhereParameter = Nothing
		Private _CountryName2_W As WhereParameter = Nothing
		Private _CountryCode2_W As WhereParameter = Nothing
		Private _Gender2_W As WhereParameter = Nothing
		Private _Birthday2_W As WhereParameter = Nothing
		Private _Injure2_W As WhereParameter = Nothing
		Private _Retire2_W As WhereParameter = Nothing
		Private _EndParthner_W As WhereParameter = Nothing

		''' <summary>
		''' Nulls all thirty caches and then flushes the where parameters held by the entity's
		''' Query. Afterwards, the next read of any column property goes back to the tear-off and
		''' queues a new condition.
		''' </summary>
		Public Sub WhereClauseReset()

		_XDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerID2_W = Nothing
		_Control_W = Nothing
		_MixCountry_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_Gender1_W = Nothing
		_Birthday1_W = Nothing
		_Injure1_W = Nothing
		_Retire1_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
		_Gender2_W = Nothing
		_Birthday2_W = Nothing
		_Injure2_W = Nothing
		_Retire2_W = Nothing
		_EndParthner_W = Nothing
			' Runs after the caches are cleared, so this one call resets both the cached handles
			' and the Query side. A later column read therefore never returns a handle from before
			' the flush.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' Takes the entity as BusinessEntity and uses only its Query. V_XD passes Me from its
		''' Where property.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
			''' <summary>
			''' Created on first read and then reused. It is never cleared, because it holds nothing
			''' but this clause.
			''' </summary>
			Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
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
	''' Mirrors WhereClause for aggregate parameters. The tear-off creates and queues an
	''' AggregateParameter through AddAggregateParameter on every read, and the column properties
	''' cache one per column. AggregateClauseReset clears the cache and flushes the aggregate
	''' parameters on Query.
	''' </summary>
	Public Class AggregateClause

		''' <summary>
		''' Same BusinessEntity binding as WhereClause. V_XD passes Me from Aggregate.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Stateless apart from its clause, like the where tear-off, so one instance serves every
		''' read.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
					#Region "XDID"
			''' <summary>
			''' Creates a new AggregateParameter with the XDID name and a fresh Int64 parameter and
			''' queues it. The local is named where but holds an aggregate entry. Two reads queue
			''' two aggregate entries on XDID.
			''' </summary>
			Public ReadOnly Property XDID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDID, Parameters.XDID)
					' AddAggregateParameter is reached through the clause's private _entity field,
					' which is allowed because this class is nested in AggregateClause.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerID1"
			Public ReadOnly Property PlayerID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerID2"
			Public ReadOnly Property PlayerID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Control"
			''' <summary>
			''' Control's aggregate entry carries a DbType.String parameter.
			''' </summary>
			Public ReadOnly Property Control() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "MixCountry"
			Public ReadOnly Property MixCountry() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MixCountry, Parameters.MixCountry)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Speed"
			Public ReadOnly Property Speed() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Speed, Parameters.Speed)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Stamina"
			Public ReadOnly Property Stamina() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stamina, Parameters.Stamina)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Serve"
			Public ReadOnly Property Serve() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Serve, Parameters.Serve)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Warmup"
			Public ReadOnly Property Warmup() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Warmup, Parameters.Warmup)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Consistence"
			Public ReadOnly Property Consistence() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Consistence, Parameters.Consistence)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Netshot"
			Public ReadOnly Property Netshot() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Netshot, Parameters.Netshot)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Defensive"
			Public ReadOnly Property Defensive() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Defensive, Parameters.Defensive)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Performance"
			Public ReadOnly Property Performance() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Performance, Parameters.Performance)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerName1"
			Public ReadOnly Property PlayerName1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryID1"
			Public ReadOnly Property CountryID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1, Parameters.CountryID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryName1"
			Public ReadOnly Property CountryName1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1, Parameters.CountryName1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryCode1"
			Public ReadOnly Property CountryCode1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Gender1"
			Public ReadOnly Property Gender1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender1, Parameters.Gender1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Birthday1"
			''' <summary>
			''' Birthday1's aggregate entry carries a String parameter, like its where condition.
			''' </summary>
			Public ReadOnly Property Birthday1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Birthday1, Parameters.Birthday1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Injure1"
			Public ReadOnly Property Injure1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Injure1, Parameters.Injure1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Retire1"
			Public ReadOnly Property Retire1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Retire1, Parameters.Retire1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "PlayerName2"
			Public ReadOnly Property PlayerName2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryID2"
			Public ReadOnly Property CountryID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryName2"
			Public ReadOnly Property CountryName2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2, Parameters.CountryName2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "CountryCode2"
			Public ReadOnly Property CountryCode2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Gender2"
			Public ReadOnly Property Gender2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender2, Parameters.Gender2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Birthday2"
			Public ReadOnly Property Birthday2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Birthday2, Parameters.Birthday2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Injure2"
			Public ReadOnly Property Injure2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Injure2, Parameters.Injure2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "Retire2"
			Public ReadOnly Property Retire2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Retire2, Parameters.Retire2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region

		#Region "EndParthner"
			''' <summary>
			''' As with the where tear-off, every read queues another entry.
			''' </summary>
			Public ReadOnly Property EndParthner() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.EndParthner, Parameters.EndParthner)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property
		#End Region


			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' Caches the first aggregate entry for XDID so repeated reads refer to one entry. Read
		''' through TearOff to queue a second aggregate over the same column.
		''' </summary>
		Public ReadOnly Property XDID() As AggregateParameter
			Get
				If _XDID_W Is Nothing Then
					_XDID_W = TearOff.XDID
				End If
				Return _XDID_W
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

		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property Control() As AggregateParameter
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		Public ReadOnly Property MixCountry() As AggregateParameter
			Get
				If _MixCountry_W Is Nothing Then
					_MixCountry_W = TearOff.MixCountry
				End If
				Return _MixCountry_W
			End Get
		End Property

		Public ReadOnly Property Speed() As AggregateParameter
			Get
				If _Speed_W Is Nothing Then
					_Speed_W = TearOff.Speed
				End If
				Return _Speed_W
			End Get
		End Property

		Public ReadOnly Property Stamina() As AggregateParameter
			Get
				If _Stamina_W Is Nothing Then
					_Stamina_W = TearOff.Stamina
				End If
				Return _Stamina_W
			End Get
		End Property

		Public ReadOnly Property Serve() As AggregateParameter
			Get
				If _Serve_W Is Nothing Then
					_Serve_W = TearOff.Serve
				End If
				Return _Serve_W
			End Get
		End Property

		Public ReadOnly Property Warmup() As AggregateParameter
			Get
				If _Warmup_W Is Nothing Then
					_Warmup_W = TearOff.Warmup
				End If
				Return _Warmup_W
			End Get
		End Property

		Public ReadOnly Property Consistence() As AggregateParameter
			Get
				If _Consistence_W Is Nothing Then
					_Consistence_W = TearOff.Consistence
				End If
				Return _Consistence_W
			End Get
		End Property

		Public ReadOnly Property Netshot() As AggregateParameter
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
			End Get
		End Property

		Public ReadOnly Property Defensive() As AggregateParameter
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As AggregateParameter
			Get
				If _Performance_W Is Nothing Then
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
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

		Public ReadOnly Property CountryID1() As AggregateParameter
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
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

		Public ReadOnly Property Gender1() As AggregateParameter
			Get
				If _Gender1_W Is Nothing Then
					_Gender1_W = TearOff.Gender1
				End If
				Return _Gender1_W
			End Get
		End Property

		Public ReadOnly Property Birthday1() As AggregateParameter
			Get
				If _Birthday1_W Is Nothing Then
					_Birthday1_W = TearOff.Birthday1
				End If
				Return _Birthday1_W
			End Get
		End Property

		Public ReadOnly Property Injure1() As AggregateParameter
			Get
				If _Injure1_W Is Nothing Then
					_Injure1_W = TearOff.Injure1
				End If
				Return _Injure1_W
			End Get
		End Property

		Public ReadOnly Property Retire1() As AggregateParameter
			Get
				If _Retire1_W Is Nothing Then
					_Retire1_W = TearOff.Retire1
				End If
				Return _Retire1_W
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

		Public ReadOnly Property CountryID2() As AggregateParameter
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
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

		Public ReadOnly Property Gender2() As AggregateParameter
			Get
				If _Gender2_W Is Nothing Then
					_Gender2_W = TearOff.Gender2
				End If
				Return _Gender2_W
			End Get
		End Property

		Public ReadOnly Property Birthday2() As AggregateParameter
			Get
				If _Birthday2_W Is Nothing Then
					_Birthday2_W = TearOff.Birthday2
				End If
				Return _Birthday2_W
			End Get
		End Property

		Public ReadOnly Property Injure2() As AggregateParameter
			Get
				If _Injure2_W Is Nothing Then
					_Injure2_W = TearOff.Injure2
				End If
				Return _Injure2_W
			End Get
		End Property

		Public ReadOnly Property Retire2() As AggregateParameter
			Get
				If _Retire2_W Is Nothing Then
					_Retire2_W = TearOff.Retire2
				End If
				Return _Retire2_W
			End Get
		End Property

		''' <summary>
		''' Last cached aggregate property. Like the others, it queues only on its first read after
		''' construction or a reset.
		''' </summary>
		Public ReadOnly Property EndParthner() As AggregateParameter
			Get
				If _EndParthner_W Is Nothing Then
					_EndParthner_W = TearOff.EndParthner
				End If
				Return _EndParthner_W
			End Get
		End Property

		''' <summary>
		''' Thirty cached aggregate entries, one per column, named with the same _W suffix as the
		''' where caches. Nothing means not read since construction or since the last reset.
		''' </summary>
		Private _XDID_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _Control_W As AggregateParameter = Nothing
		Private _MixCountry_W As AggregateParameter = Nothing
		Private _Speed_W As AggregateParameter = Nothing
		Private _Stamina_W As AggregateParameter = Nothing
		Private _Serve_W As AggregateParameter = Nothing
		Private _Warmup_W As AggregateParameter = Nothing
		Private _Consistence_W As AggregateParameter = Nothing
		Private _Netshot_W As AggregateParameter = Nothing
		Private _Defensive_W As AggregateParameter = Nothing
		Private _Performance_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _CountryID1_W As AggregateParameter = Nothing
		Private _CountryName1_W As AggregateParameter = Nothing
		Private _CountryCode1_W As AggregateParameter = Nothing
		Private _Gender1_W As AggregateParameter = Nothing
		Private _Birthday1_W As AggregateParameter = Nothing
		Private _Injure1_W As AggregateParameter = Nothing
		Private _Retire1_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _CountryID2_W As AggregateParameter = Nothing
		Private _CountryName2_W As AggregateParameter = Nothing
		Private _CountryCode2_W As AggregateParameter = Nothing
		Private _Gender2_W As AggregateParameter = Nothing
		Private _Birthday2_W As AggregateParameter = Nothing
		Private _Injure2_W As AggregateParameter = Nothing
		Private _Retire2_W As AggregateParameter = Nothing
		Private _EndParthner_W As AggregateParameter = Nothing

		''' <summary>
		''' Nulls all thirty aggregate caches before flushing the aggregate parameters on Query, and
		''' leaves the where side untouched. A where reset and an aggregate reset are separate
		''' calls.
		''' </summary>
		Public Sub AggregateClauseReset()

		_XDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerID2_W = Nothing
		_Control_W = Nothing
		_MixCountry_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_Gender1_W = Nothing
		_Birthday1_W = Nothing
		_Injure1_W = Nothing
		_Retire1_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
		_Gender2_W = Nothing
		_Birthday2_W = Nothing
		_Injure2_W = Nothing
		_Retire2_W = Nothing
		_EndParthner_W = Nothing
			' Follows the cache clearing, so the next column read queues a fresh entry through the
			' tear-off.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Bound once by the constructor and used only for its Query.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
		''' <summary>
		''' Built on first read and reused for the life of the clause, as in WhereClause.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property
	End Class
#End Region	

End Class
