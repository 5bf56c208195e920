Imports MyGeneration.dOOdads

''' <summary>
''' Entity over the SQLite view V_Seeds_Teams. Each property maps to one view column of the same
''' name. Long columns are bound as Int64 and text columns as String in Parameters.
''' </summary>
Public Class V_Seeds_Teams
	Inherits MyGeneration.dOOdads.SQLiteEntity

	''' <summary>
	''' QuerySource and MappingName both name the view. Renaming the view means changing both
	''' strings.
	''' </summary>
	Public Sub New()
		' The constructor does only these two assignments. The where and aggregate clauses, their
		' tear-off helpers and both name tables are all built lazily on first use, so an entity
		' that is never queried allocates none of them.
		Me.QuerySource = "V_Seeds_Teams"
		Me.MappingName = "V_Seeds_Teams"
	End Sub

	#Region "Standard Persistence - Inherited from SQLiteEntity"
	''' <summary>
	''' The override only forwards to the base and sets no defaults for any column. GetInsertCommand
	''' below returns Nothing, so this class supplies no command for storing a row added here.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Dropping both clause objects makes the next Where or Aggregate read build new ones with
	''' empty caches. Parameter objects cached before the flush are then not handed out again.
	''' </summary>
	Public Overrides Sub FlushData()
		' Only the entity's own reference is dropped. A caller that kept the old WhereClause still
		' holds it, with its cached parameters, but later reads of Where get a fresh clause bound
		' to this same entity.
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		' The base flush is called last, after both clause references are cleared. What it clears
		' in the loaded data and the query is decided by the base class.
		MyBase.FlushData()
	End Sub

#Region "LoadAll Methods"
	''' <summary>
	''' "AND" is passed as the conjunction for the where parameters in the query. Nothing here
	''' clears earlier conditions, so any parameters already added through Where still filter this
	''' load. Call Where.WhereClauseReset first for an unfiltered read. Returns the Boolean result
	''' of Query.Load.
	''' </summary>
	Public Function LoadAll() As Boolean
		' Example: after Where.Seed and Where.Zone have each been read once, the query holds two
		' where parameters and this load applies both, joined with AND. Reading Where.Seed again
		' first would still leave two, while one more read of Where.TearOff.Seed would make three.
		Return MyBase.Query.Load("AND")
	End Function

#End Region


#End Region

	#Region "Column Names"
	''' <summary>
	''' These strings must match the view's column names exactly. Every getter, setter, where
	''' parameter and aggregate parameter looks its column up by them.
	''' </summary>
	Public Class ColumnNames
		''' <summary>
		''' There are eighteen constants, one per view column, and each value equals its constant's
		''' own name. PropertyNames repeats the same eighteen values, which lets the two lookup
		''' tables be exact inverses. Adding a column means adding a constant here and in
		''' PropertyNames and StringPropertyNames, an entry in both tables, a typed property and an
		''' s_ property, a Parameters entry, and a property, a cache field and a reset line in each
		''' clause.
		''' </summary>
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"
		Public Const Region As String = "Region"
		Public Const TeamID As String = "TeamID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CountryID As String = "CountryID"
		Public Const Zone As String = "Zone"
		Public Const Seed As String = "Seed"
		Public Const GroupName As String = "GroupName"
		Public Const MatchPlay As String = "MatchPlay"
		Public Const MatchWin As String = "MatchWin"
		Public Const MatchLost As String = "MatchLost"
		Public Const GameWin As String = "GameWin"
		Public Const GameLost As String = "GameLost"
		Public Const PointWin As String = "PointWin"
		Public Const PointLost As String = "PointLost"
		Public Const Score As String = "Score"
		Public Const Control As String = "Control"

		''' <summary>
		''' Fills a shared Hashtable on the first call only. Column and property names are identical
		''' here, so the map returns its input for any of the eighteen known names. An unknown name
		''' returns Nothing, keys are case-sensitive, and passing Nothing makes the Hashtable throw
		''' ArgumentNullException.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is built only while ht is Nothing. After the first call this branch is
			' skipped, and the eighteen entries stay as first loaded for as long as the class is
			' in memory.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Inside ColumnNames, bare names such as CountryName resolve to this class's own
				' constants. Each key is therefore a column name, and each value is the fully
				' qualified PropertyNames constant of the same name. Here key and value are the
				' same text, so "Zone" maps to "Zone".
				ht(CountryName) = vellelor.V_Seeds_Teams.PropertyNames.CountryName
				ht(CountryCode) = vellelor.V_Seeds_Teams.PropertyNames.CountryCode
				ht(Region) = vellelor.V_Seeds_Teams.PropertyNames.Region
				ht(TeamID) = vellelor.V_Seeds_Teams.PropertyNames.TeamID
				ht(TournamentID) = vellelor.V_Seeds_Teams.PropertyNames.TournamentID
				ht(CountryID) = vellelor.V_Seeds_Teams.PropertyNames.CountryID
				ht(Zone) = vellelor.V_Seeds_Teams.PropertyNames.Zone
				ht(Seed) = vellelor.V_Seeds_Teams.PropertyNames.Seed
				ht(GroupName) = vellelor.V_Seeds_Teams.PropertyNames.GroupName
				ht(MatchPlay) = vellelor.V_Seeds_Teams.PropertyNames.MatchPlay
				ht(MatchWin) = vellelor.V_Seeds_Teams.PropertyNames.MatchWin
				ht(MatchLost) = vellelor.V_Seeds_Teams.PropertyNames.MatchLost
				ht(GameWin) = vellelor.V_Seeds_Teams.PropertyNames.GameWin
				ht(GameLost) = vellelor.V_Seeds_Teams.PropertyNames.GameLost
				ht(PointWin) = vellelor.V_Seeds_Teams.PropertyNames.PointWin
				ht(PointLost) = vellelor.V_Seeds_Teams.PropertyNames.PointLost
				ht(Score) = vellelor.V_Seeds_Teams.PropertyNames.Score
				ht(Control) = vellelor.V_Seeds_Teams.PropertyNames.Control

			End If
			
			' A missing key makes the Hashtable return Nothing, and CType of Nothing to String
			' gives Nothing rather than an error. So "zone" or "Points" give Nothing, while "Zone"
			' gives "Zone".
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared by all callers and filled once. ColumnNames and PropertyNames each keep their own
		''' table.
		''' </summary>
		Shared Private ht As Hashtable = Nothing	
	
	End Class
	#End Region	
	
	#Region "Property Names"
	''' <summary>
	''' The values match ColumnNames value for value, and both Score constants hold "Score". A name
	''' passed through ToPropertyName and then ToColumnName therefore comes back unchanged for every
	''' one of the eighteen columns.
	''' </summary>
	Public Class PropertyNames
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"
		Public Const Region As String = "Region"
		Public Const TeamID As String = "TeamID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CountryID As String = "CountryID"
		Public Const Zone As String = "Zone"
		Public Const Seed As String = "Seed"
		Public Const GroupName As String = "GroupName"
		Public Const MatchPlay As String = "MatchPlay"
		Public Const MatchWin As String = "MatchWin"
		Public Const MatchLost As String = "MatchLost"
		Public Const GameWin As String = "GameWin"
		Public Const GameLost As String = "GameLost"
		Public Const PointWin As String = "PointWin"
		Public Const PointLost As String = "PointLost"
		Public Const Score As String = "Score"
		Public Const Control As String = "Control"

		''' <summary>
		''' Inverse of ToPropertyName, with the same rules: unknown names give Nothing, and Nothing
		''' throws. A column renamed in ColumnNames must be updated here too, so that the two maps
		''' stay inverses.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' This is the same one-time fill as ToPropertyName, but into this class's own ht.
			' Calling one of the two lookups never builds the other's table.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Here the bare names are PropertyNames' constants, used as keys, and the values
				' are the matching ColumnNames constants. This runs in the reverse direction of
				' the ColumnNames table.
				ht(CountryName) = vellelor.V_Seeds_Teams.ColumnNames.CountryName
				ht(CountryCode) = vellelor.V_Seeds_Teams.ColumnNames.CountryCode
				ht(Region) = vellelor.V_Seeds_Teams.ColumnNames.Region
				ht(TeamID) = vellelor.V_Seeds_Teams.ColumnNames.TeamID
				ht(TournamentID) = vellelor.V_Seeds_Teams.ColumnNames.TournamentID
				ht(CountryID) = vellelor.V_Seeds_Teams.ColumnNames.CountryID
				ht(Zone) = vellelor.V_Seeds_Teams.ColumnNames.Zone
				ht(Seed) = vellelor.V_Seeds_Teams.ColumnNames.Seed
				ht(GroupName) = vellelor.V_Seeds_Teams.ColumnNames.GroupName
				ht(MatchPlay) = vellelor.V_Seeds_Teams.ColumnNames.MatchPlay
				ht(MatchWin) = vellelor.V_Seeds_Teams.ColumnNames.MatchWin
				ht(MatchLost) = vellelor.V_Seeds_Teams.ColumnNames.MatchLost
				ht(GameWin) = vellelor.V_Seeds_Teams.ColumnNames.GameWin
				ht(GameLost) = vellelor.V_Seeds_Teams.ColumnNames.GameLost
				ht(PointWin) = vellelor.V_Seeds_Teams.ColumnNames.PointWin
				ht(PointLost) = vellelor.V_Seeds_Teams.ColumnNames.PointLost
				ht(Score) = vellelor.V_Seeds_Teams.ColumnNames.Score
				ht(Control) = vellelor.V_Seeds_Teams.ColumnNames.Control

			End If
			
			' As in ToPropertyName, an absent key yields Nothing through CType. For example,
			' ToColumnName("s_Score") gives Nothing, because only the plain property names are
			' keys.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' This field is Private and Shared within PropertyNames. It is separate from the ht
		''' declared in ColumnNames even though both have the same name.
		''' </summary>
		Shared Private ht As Hashtable = Nothing	
	End Class
	#End Region	
	
	#Region "StringPropertyNames"
	''' <summary>
	''' Each constant is the name of the matching s_ property below. Keep them in step if a property
	''' is renamed.
	''' </summary>
	Public Class StringPropertyNames
		''' <summary>
		''' Each value is a property name with an s_ prefix, so Seed holds "s_Seed". Neither lookup
		''' table contains these strings.
		''' </summary>
		Public Const CountryName As String = "s_CountryName"
		Public Const CountryCode As String = "s_CountryCode"
		Public Const Region As String = "s_Region"
		Public Const TeamID As String = "s_TeamID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const CountryID As String = "s_CountryID"
		Public Const Zone As String = "s_Zone"
		Public Const Seed As String = "s_Seed"
		Public Const GroupName As String = "s_GroupName"
		Public Const MatchPlay As String = "s_MatchPlay"
		Public Const MatchWin As String = "s_MatchWin"
		Public Const MatchLost As String = "s_MatchLost"
		Public Const GameWin As String = "s_GameWin"
		Public Const GameLost As String = "s_GameLost"
		Public Const PointWin As String = "s_PointWin"
		Public Const PointLost As String = "s_PointLost"
		Public Const Score As String = "s_Score"
		Public Const Control As String = "s_Control"
	End Class
	#End Region		

	#Region "Properties"
	''' <summary>
	''' Unlike the s_ getters, the typed getters do not test IsColumnNull first. What CountryName
	''' returns for a NULL column is whatever GetString gives, so check IsColumnNull before reading
	''' when the column may be NULL.
	''' </summary>
	Public Overridable Property CountryName() As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName, Value)
		End Set
	End Property

	''' <summary>
	''' CountryCode is a text column. It is bound as DbType.String in Parameters and read through
	''' GetStringAsString in s_CountryCode.
	''' </summary>
	Public Overridable Property CountryCode() As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode, Value)
		End Set
	End Property

	''' <summary>
	''' Region reaches its column only through GetString and SetString. The s_Region property wraps
	''' it with the rule that an empty string becomes NULL.
	''' </summary>
	Public Overridable Property Region() As String
		Get
			Return MyBase.GetString(ColumnNames.Region)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Region, Value)
		End Set
	End Property

	''' <summary>
	''' Read and written as Long to match the Int64 binding of TeamID in Parameters. Changing the
	''' column's type means changing both places.
	''' </summary>
	Public Overridable Property TeamID() As Long
		Get
			Return MyBase.GetLong(ColumnNames.TeamID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.TeamID, Value)
		End Set
	End Property

	''' <summary>
	''' TournamentID, like every Long property here, uses GetLong and SetLong keyed by its column
	''' constant. This matches the Int64 type that Parameters.TournamentID gives.
	''' </summary>
	Public Overridable Property TournamentID() As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property

	''' <summary>
	''' CountryID is one of twelve Long columns, and the other six columns are String. If a
	''' property's type changes, four things must switch together: its GetLong/SetLong or
	''' GetString/SetString pair, its GetLongAsString/SetLongAsString or
	''' GetStringAsString/SetStringAsString pair in the s_ form, and its DbType in Parameters.
	''' </summary>
	Public Overridable Property CountryID() As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID, Value)
		End Set
	End Property

	''' <summary>
	''' Zone is a text column. After calling SetStringAsString, the s_Zone setter writes through
	''' this setter.
	''' </summary>
	Public Overridable Property Zone() As String
		Get
			Return MyBase.GetString(ColumnNames.Zone)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Zone, Value)
		End Set
	End Property

	''' <summary>
	''' Seed is a Long column. A filter made through Where.Seed uses the Int64 parameter built by
	''' Parameters.Seed.
	''' </summary>
	Public Overridable Property Seed() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Seed)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Seed, Value)
		End Set
	End Property

	Public Overridable Property GroupName() As String
		Get
			Return MyBase.GetString(ColumnNames.GroupName)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.GroupName, Value)
		End Set
	End Property

	''' <summary>
	''' MatchPlay through PointLost are all Long and follow the same pattern. None of these setters
	''' checks a range, so a negative value, or any other Long, goes to SetLong exactly as given.
	''' </summary>
	Public Overridable Property MatchPlay() As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchPlay)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchPlay, Value)
		End Set
	End Property

	Public Overridable Property MatchWin() As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchWin, Value)
		End Set
	End Property

	Public Overridable Property MatchLost() As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchLost)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchLost, Value)
		End Set
	End Property

	Public Overridable Property GameWin() As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameWin, Value)
		End Set
	End Property

	Public Overridable Property GameLost() As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameLost)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameLost, Value)
		End Set
	End Property

	Public Overridable Property PointWin() As Long
		Get
			Return MyBase.GetLong(ColumnNames.PointWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PointWin, Value)
		End Set
	End Property

	Public Overridable Property PointLost() As Long
		Get
			Return MyBase.GetLong(ColumnNames.PointLost)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PointLost, Value)
		End Set
	End Property

	''' <summary>
	''' Like the other Long properties, Score hands its value to SetLong unchanged and reads it back
	''' through GetLong.
	''' </summary>
	Public Overridable Property Score() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Score)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Score, Value)
		End Set
	End Property

	''' <summary>
	''' Control is the last of the six String columns, and its s_ form is s_Control.
	''' </summary>
	Public Overridable Property Control() As String
		Get
			Return MyBase.GetString(ColumnNames.Control)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Control, Value)
		End Set
	End Property
	#End Region

	#Region "String Properties"
	Public Overridable Property s_CountryName() As String
		Get
			' A NULL column reads as String.Empty, so the s_ properties cannot tell NULL from a
			' stored empty string. Use IsColumnNull when that difference matters.
			If Me.IsColumnNull(ColumnNames.CountryName) Then
				Return String.Empty
			End If
			' This line is reached only for a non-NULL column, so GetStringAsString never sees a
			' NULL here.
			Return MyBase.GetStringAsString(ColumnNames.CountryName)
		End Get
		Set(ByVal Value As String)
			' Visual Basic string comparison treats Nothing as equal to String.Empty, so assigning
			' either "" or Nothing sets the column to NULL. An empty string can never be stored
			' through this property: it always becomes NULL, and reading it back gives "" again.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName)
			Else
				' Only text that differs from "" reaches this line, so a single space " " is
				' stored as a value rather than NULL. The String result of SetStringAsString is
				' then written through the typed CountryName setter, which calls SetString.
				Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryCode)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode)
			Else
				' A non-empty code passes through SetStringAsString and then through the
				' CountryCode setter, so two base calls touch this column on each such assignment.
				Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Region() As String
		Get
			If Me.IsColumnNull(ColumnNames.Region) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Region)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Region)
			Else
				Me.Region = MyBase.SetStringAsString(ColumnNames.Region, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TeamID() As String
		Get
			' NULL reads as "" rather than as a number. Only non-NULL values go through
			' GetLongAsString.
			If Me.IsColumnNull(ColumnNames.TeamID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TeamID)
		End Get
		Set(ByVal Value As String)
			' Numeric columns follow the same rule: "" or Nothing stores NULL, not zero. Any other
			' text goes through SetLongAsString, and its Long result is assigned through the typed
			' TeamID property, which calls SetLong.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TeamID)
			Else
				Me.TeamID = MyBase.SetLongAsString(ColumnNames.TeamID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TournamentID() As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				' A NULL ID reads as "", never as "0". Callers can tell a missing TournamentID
				' from zero only by this empty result or by IsColumnNull.
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				' Text such as "7" goes to SetLongAsString. How text that is not a whole number is
				' handled is decided there, not here.
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID)
			Else
				' Whitespace is not trimmed. " " is not equal to "", so it is passed to
				' SetLongAsString instead of storing NULL.
				Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Zone() As String
		Get
			If Me.IsColumnNull(ColumnNames.Zone) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Zone)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Zone)
			Else
				Me.Zone = MyBase.SetStringAsString(ColumnNames.Zone, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Seed() As String
		Get
			If Me.IsColumnNull(ColumnNames.Seed) Then
				Return String.Empty
			End If
			' For a stored seed, the getter returns the text that GetLongAsString gives. For a
			' NULL seed it returns "" without calling that method.
			Return MyBase.GetLongAsString(ColumnNames.Seed)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Seed)
			Else
				' Assigning s_Seed = "" clears the seed to NULL. Assigning "0" goes through
				' SetLongAsString and the Seed setter, so a value is stored rather than NULL.
				Me.Seed = MyBase.SetLongAsString(ColumnNames.Seed, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_GroupName() As String
		Get
			If Me.IsColumnNull(ColumnNames.GroupName) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.GroupName)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GroupName)
			Else
				Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MatchPlay() As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchPlay) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.MatchPlay)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchPlay)
			Else
				' A match count set from text reaches SetLong only by way of the MatchPlay setter,
				' so any later change to that setter also applies here.
				Me.MatchPlay = MyBase.SetLongAsString(ColumnNames.MatchPlay, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MatchWin() As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchWin) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.MatchWin)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchWin)
			Else
				Me.MatchWin = MyBase.SetLongAsString(ColumnNames.MatchWin, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MatchLost() As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchLost) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.MatchLost)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.MatchLost)
			Else
				Me.MatchLost = MyBase.SetLongAsString(ColumnNames.MatchLost, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_GameWin() As String
		Get
			If Me.IsColumnNull(ColumnNames.GameWin) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.GameWin)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GameWin)
			Else
				Me.GameWin = MyBase.SetLongAsString(ColumnNames.GameWin, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_GameLost() As String
		Get
			If Me.IsColumnNull(ColumnNames.GameLost) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.GameLost)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GameLost)
			Else
				Me.GameLost = MyBase.SetLongAsString(ColumnNames.GameLost, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PointWin() As String
		Get
			If Me.IsColumnNull(ColumnNames.PointWin) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PointWin)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PointWin)
			Else
				Me.PointWin = MyBase.SetLongAsString(ColumnNames.PointWin, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PointLost() As String
		Get
			If Me.IsColumnNull(ColumnNames.PointLost) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PointLost)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PointLost)
			Else
				Me.PointLost = MyBase.SetLongAsString(ColumnNames.PointLost, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Score() As String
		Get
			If Me.IsColumnNull(ColumnNames.Score) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.Score)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Score)
			Else
				' s_Score = "15" reaches SetLong through the Score setter with the result of
				' SetLongAsString. s_Score = Nothing clears the column to NULL instead, because
				' Nothing compares equal to "".
				Me.Score = MyBase.SetLongAsString(ColumnNames.Score, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Control() As String
		Get
			If Me.IsColumnNull(ColumnNames.Control) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Control)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Control)
			Else
				Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)
			End If
		End Set
	End Property
	#End Region

#Region "Where Clause"
    ''' <summary>
    ''' One WhereClause is held per entity through the Where property. It pairs a cached property
    ''' for each column with the uncached TearOff helper, and both routes add parameters to the same
    ''' entity's Query.
    ''' </summary>
    Public Class WhereClause

		''' <summary>
		''' The entity whose query receives every parameter made through this clause. TearOff
		''' properties reach it through _clause._entity.
		''' </summary>
		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			' The entity is held as the BusinessEntity base type. Only its Query is used, both to
			' add parameters and to flush them in WhereClauseReset.
			Me._entity = entity
		End Sub

		''' <summary>
		''' Created once per WhereClause and reused. Its properties still add a new parameter on
		''' every read.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				' The helper is created only when a column is first used through Where. It keeps
				' just a back-reference to this clause, so reusing it adds no state.
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

#Region "TearOff's"
		''' <summary>
		''' Every property read here builds a new WhereParameter and adds it to the entity's query
		''' at once. Use it to put two conditions on one column, such as a lower and an upper bound
		''' on Score. Because a read alone adds a condition, evaluating these properties in a
		''' debugger watch also changes the query.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				' The tear-off keeps the clause, not the entity, and reaches the query through
				' _clause._entity. Every parameter it makes therefore goes to the query of the
				' entity this clause was built for.
				Me._clause = clause
			End Sub

		Public ReadOnly Property CountryName() As MyGeneration.dOOdads.WhereParameter
			Get
				' The column name comes from ColumnNames and the value holder from Parameters,
				' which hands out a new SQLiteParameter on each call, so no two WhereParameter
				' objects share one.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName)
				' The parameter is added before it is returned. Even a read whose result is
				' discarded leaves a condition in the query until WhereClauseReset flushes it.
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.WhereParameter
			Get
				' Reading TearOff.CountryCode twice adds two separate CountryCode parameters, each
				' holding its own String-typed SQLite parameter.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode, Parameters.CountryCode)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Region() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Region, Parameters.Region)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TeamID() As MyGeneration.dOOdads.WhereParameter
			Get
				' TeamID gets an Int64 parameter from Parameters.TeamID, which matches the Long
				' property.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamID, Parameters.TeamID)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Zone() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Zone, Parameters.Zone)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Seed() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Seed, Parameters.Seed)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GroupName() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.GroupName, Parameters.GroupName)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchPlay() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchPlay, Parameters.MatchPlay)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchWin() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchWin, Parameters.MatchWin)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchLost() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchLost, Parameters.MatchLost)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameWin() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.GameWin, Parameters.GameWin)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameLost() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.GameLost, Parameters.GameLost)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PointWin() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PointWin, Parameters.PointWin)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PointLost() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PointLost, Parameters.PointLost)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Score, Parameters.Score)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Control() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' This is the only state a tear-off holds. The constructor sets it once and it is
			''' never replaced.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' The first read builds one parameter through TearOff and caches it, and later reads
		''' return that same object. For example, three reads of Where.Seed add one condition to the
		''' query, while three reads of Where.TearOff.Seed add three.
		''' </summary>
		Public ReadOnly Property CountryName() As MyGeneration.dOOdads.WhereParameter 
			Get
				' The cache is filled only from TearOff, so the object stored here is already in
				' the query. While the field is set, this property never adds another parameter.
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		Public ReadOnly Property Region() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Region_W Is Nothing Then
					_Region_W = TearOff.Region
				End If
				Return _Region_W
			End Get
		End Property

		Public ReadOnly Property TeamID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _TeamID_W Is Nothing Then
					_TeamID_W = TearOff.TeamID
				End If
				Return _TeamID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property Zone() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Zone_W Is Nothing Then
					_Zone_W = TearOff.Zone
				End If
				Return _Zone_W
			End Get
		End Property

		Public ReadOnly Property Seed() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Seed_W Is Nothing Then
					' Example: a first read of Where.Seed adds one Seed parameter. A read of
					' Where.TearOff.Seed after it adds a second, and Where.Seed still returns the
					' first.
					_Seed_W = TearOff.Seed
				End If
				Return _Seed_W
			End Get
		End Property

		Public ReadOnly Property GroupName() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _GroupName_W Is Nothing Then
					_GroupName_W = TearOff.GroupName
				End If
				Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property MatchPlay() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _MatchPlay_W Is Nothing Then
					_MatchPlay_W = TearOff.MatchPlay
				End If
				Return _MatchPlay_W
			End Get
		End Property

		Public ReadOnly Property MatchWin() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _MatchWin_W Is Nothing Then
					_MatchWin_W = TearOff.MatchWin
				End If
				Return _MatchWin_W
			End Get
		End Property

		Public ReadOnly Property MatchLost() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _MatchLost_W Is Nothing Then
					_MatchLost_W = TearOff.MatchLost
				End If
				Return _MatchLost_W
			End Get
		End Property

		Public ReadOnly Property GameWin() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _GameWin_W Is Nothing Then
					_GameWin_W = TearOff.GameWin
				End If
				Return _GameWin_W
			End Get
		End Property

		Public ReadOnly Property GameLost() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _GameLost_W Is Nothing Then
					_GameLost_W = TearOff.GameLost
				End If
				Return _GameLost_W
			End Get
		End Property

		Public ReadOnly Property PointWin() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PointWin_W Is Nothing Then
					_PointWin_W = TearOff.PointWin
				End If
				Return _PointWin_W
			End Get
		End Property

		Public ReadOnly Property PointLost() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PointLost_W Is Nothing Then
					_PointLost_W = TearOff.PointLost
				End If
				Return _PointLost_W
			End Get
		End Property

		Public ReadOnly Property Score() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Score_W Is Nothing Then
					_Score_W = TearOff.Score
				End If
				Return _Score_W
			End Get
		End Property

		Public ReadOnly Property Control() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		''' <summary>
		''' There is one cache field per column, and each starts as Nothing. WhereClauseReset clears
		''' them one by one, so a column added here also needs a reset line there.
		''' </summary>
		Private _CountryName_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Region_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _TeamID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _TournamentID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Zone_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Seed_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _GroupName_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _MatchPlay_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _MatchWin_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _MatchLost_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _GameWin_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _GameLost_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PointWin_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PointLost_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Score_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Control_W As MyGeneration.dOOdads.WhereParameter = Nothing

			''' <summary>
			''' Both steps are needed. Clearing only the cached fields would leave the old
			''' parameters in the query. Flushing only the query would leave the fields set, so a
			''' later Where.Seed would return an object that is no longer in the query and would
			''' never be added again.
			''' </summary>
			Public Sub WhereClauseReset()

			' After these eighteen assignments every cached property is Nothing again, so its next
			' read calls TearOff and adds a fresh parameter.
			_CountryName_W = Nothing
			_CountryCode_W = Nothing
			_Region_W = Nothing
			_TeamID_W = Nothing
			_TournamentID_W = Nothing
			_CountryID_W = Nothing
			_Zone_W = Nothing
			_Seed_W = Nothing
			_GroupName_W = Nothing
			_MatchPlay_W = Nothing
			_MatchWin_W = Nothing
			_MatchLost_W = Nothing
			_GameWin_W = Nothing
			_GameLost_W = Nothing
			_PointWin_W = Nothing
			_PointLost_W = Nothing
			_Score_W = Nothing
			_Control_W = Nothing
				' The flush goes through the entity's Query, the same object that every TearOff
				' property added its parameters to.
				Me._entity.Query.FlushWhereParameters()

			End Sub
	
		''' <summary>
		''' This field is Private, yet the nested TearOffWhereParameter reads it as _clause._entity,
		''' which Visual Basic allows for a nested type. Only the constructor sets it.
		''' </summary>
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		''' <summary>
		''' WhereClauseReset does not clear this field. The tear-off keeps no parameters of its own,
		''' so the same helper keeps working after a reset.
		''' </summary>
		Private _tearOff As TearOffWhereParameter = Nothing
        End Class	

    ''' <summary>
    ''' Created on first read and kept until FlushData sets it to Nothing. WhereClauseReset clears
    ''' its contents without replacing it.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                ' Me is passed so that every parameter made through this clause goes to this
                ' entity's query.
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property
	''' <summary>
	''' Where and FlushData share this field. FlushData is the only place in this class that sets it
	''' back to Nothing.
	''' </summary>
	Private _whereClause as WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
	''' <summary>
	''' AggregateClause mirrors WhereClause for aggregate parameters. It has cached per-column
	''' properties, a TearOff helper that adds a new parameter on each read, and a reset that clears
	''' both.
	''' </summary>
	Public Class AggregateClause

		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			' The entity is stored as the BusinessEntity base type. Only its Query is used, to add
			' aggregate parameters and to flush them.
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Cached like the where properties. The first read adds one aggregate parameter and later
		''' reads return it, so reading Aggregate.Score twice still adds one. Use TearOff for a
		''' second aggregate on the same column.
		''' </summary>
		Public ReadOnly Property CountryName() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _CountryName_W Is Nothing Then
					' The first read goes through TearOff, which adds the parameter, so the cached
					' object is already in the query's aggregates.
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		Public ReadOnly Property Region() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _Region_W Is Nothing Then
					_Region_W = TearOff.Region
				End If
				Return _Region_W
			End Get
		End Property

		Public ReadOnly Property TeamID() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _TeamID_W Is Nothing Then
					_TeamID_W = TearOff.TeamID
				End If
				Return _TeamID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property Zone() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _Zone_W Is Nothing Then
					_Zone_W = TearOff.Zone
				End If
				Return _Zone_W
			End Get
		End Property

		Public ReadOnly Property Seed() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _Seed_W Is Nothing Then
					' Aggregate.Seed read three times adds one Seed aggregate. Reading
					' Aggregate.TearOff.Seed once afterwards makes two.
					_Seed_W = TearOff.Seed
				End If
				Return _Seed_W
			End Get
		End Property

		Public ReadOnly Property GroupName() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _GroupName_W Is Nothing Then
					_GroupName_W = TearOff.GroupName
				End If
				Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property MatchPlay() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _MatchPlay_W Is Nothing Then
					_MatchPlay_W = TearOff.MatchPlay
				End If
				Return _MatchPlay_W
			End Get
		End Property

		Public ReadOnly Property MatchWin() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _MatchWin_W Is Nothing Then
					_MatchWin_W = TearOff.MatchWin
				End If
				Return _MatchWin_W
			End Get
		End Property

		Public ReadOnly Property MatchLost() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _MatchLost_W Is Nothing Then
					_MatchLost_W = TearOff.MatchLost
				End If
				Return _MatchLost_W
			End Get
		End Property

		Public ReadOnly Property GameWin() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _GameWin_W Is Nothing Then
					_GameWin_W = TearOff.GameWin
				End If
				Return _GameWin_W
			End Get
		End Property

		Public ReadOnly Property GameLost() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _GameLost_W Is Nothing Then
					_GameLost_W = TearOff.GameLost
				End If
				Return _GameLost_W
			End Get
		End Property

		Public ReadOnly Property PointWin() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _PointWin_W Is Nothing Then
					_PointWin_W = TearOff.PointWin
				End If
				Return _PointWin_W
			End Get
		End Property

		Public ReadOnly Property PointLost() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _PointLost_W Is Nothing Then
					_PointLost_W = TearOff.PointLost
				End If
				Return _PointLost_W
			End Get
		End Property

		Public ReadOnly Property Score() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _Score_W Is Nothing Then
					_Score_W = TearOff.Score
				End If
				Return _Score_W
			End Get
		End Property

		Public ReadOnly Property Control() As MyGeneration.dOOdads.AggregateParameter
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		''' <summary>
		''' These cache fields use the same _W suffix as the where caches. AggregateClauseReset
		''' clears each of them.
		''' </summary>
		Private _CountryName_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Region_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _TeamID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _TournamentID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Zone_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Seed_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _GroupName_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _MatchPlay_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _MatchWin_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _MatchLost_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _GameWin_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _GameLost_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PointWin_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PointLost_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Score_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Control_W As MyGeneration.dOOdads.AggregateParameter = Nothing

		''' <summary>
		''' Same two-step reset for aggregates: the cached fields and the query's aggregate
		''' parameters must be cleared together, for the same reason as WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		' After these assignments, each cached aggregate property adds a fresh parameter on its
		' next read.
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
		_Region_W = Nothing
		_TeamID_W = Nothing
		_TournamentID_W = Nothing
		_CountryID_W = Nothing
		_Zone_W = Nothing
		_Seed_W = Nothing
		_GroupName_W = Nothing
		_MatchPlay_W = Nothing
		_MatchWin_W = Nothing
		_MatchLost_W = Nothing
		_GameWin_W = Nothing
		_GameLost_W = Nothing
		_PointWin_W = Nothing
		_PointLost_W = Nothing
		_Score_W = Nothing
		_Control_W = Nothing
			' This reset touches only aggregate state. The where caches belong to WhereClause and
			' need WhereClauseReset.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The nested TearOffAggregateParameter reaches this field through _clause._entity.
		''' </summary>
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		
		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Every read here adds a new AggregateParameter to the query, so two reads of Score give
		''' two aggregates over that column.
		''' </summary>
		Public Class TearOffAggregateParameter

			''' <summary>
			''' The tear-off holds only the clause, and each property below reaches the entity's
			''' query through it.
			''' </summary>
			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
			Public ReadOnly Property CountryName() As MyGeneration.dOOdads.AggregateParameter
				Get
					' The column name and a fresh String-typed SQLite parameter go into a new
					' AggregateParameter, which is added to the query before it is returned.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
					' The parameter is added at once, so a read whose result is ignored still
					' leaves an aggregate in the query until AggregateClauseReset.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode, Parameters.CountryCode)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Region() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Region, Parameters.Region)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TeamID() As MyGeneration.dOOdads.AggregateParameter
				Get
					' TeamID aggregates carry an Int64 parameter, which matches the Long TeamID
					' property.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TeamID, Parameters.TeamID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID, Parameters.CountryID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Zone() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Zone, Parameters.Zone)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Seed() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Seed, Parameters.Seed)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GroupName() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GroupName, Parameters.GroupName)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchPlay() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchPlay, Parameters.MatchPlay)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchWin() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchWin, Parameters.MatchWin)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchLost() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchLost, Parameters.MatchLost)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameWin() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameWin, Parameters.GameWin)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameLost() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameLost, Parameters.GameLost)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PointWin() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PointWin, Parameters.PointWin)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PointLost() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PointLost, Parameters.PointLost)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score, Parameters.Score)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Control() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' The constructor sets this once and it is never replaced.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' Created once per AggregateClause. Its properties still add a parameter on every read.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				' The helper is built on first use and then reused. It holds no parameters, so
				' AggregateClauseReset leaves it in place.
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffAggregateParameter = Nothing
	End class	

		''' <summary>
		''' Created on first read and kept until FlushData sets it to Nothing. AggregateClauseReset
		''' clears its contents without replacing it.
		''' </summary>
		Public ReadOnly Property Aggregate() As AggregateClause
            Get
                ' Me is passed so that aggregates made through this clause go to this entity's
                ' query.
                If _aggregateClause Is Nothing Then
                    _aggregateClause = New AggregateClause(Me)
                End If
                Return _aggregateClause
            End Get
        End Property
        ''' <summary>
        ''' FlushData is the only place in this class that sets this back to Nothing.
        ''' </summary>
        Private _aggregateClause as AggregateClause = Nothing
#End Region	

	''' <summary>
	''' Rows of this view are only read here. No insert, update or delete command is supplied, and
	''' each of these returns Nothing.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	    ' Nothing is returned in place of a command object, so this class builds no insert
	    ' statement for the view.
	    Return Nothing

	End Function
	
	''' <summary>
	''' The update command follows the same pattern and is Nothing.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	    Return Nothing

	End Function
	
	''' <summary>
	''' The delete command is Nothing as well, which completes the read-only set.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	    Return Nothing

	End Function
	
	''' <summary>
	''' Each property returns a new parameter on every read, named after its column and typed to
	''' match the Long or String property. As a result, no two where or aggregate parameters share
	''' one.
	''' </summary>
	Protected Class Parameters
		
		''' <summary>
		''' Parameters is Protected, so it is reachable from this class, its nested clause classes
		''' and its subclasses, but not from outside callers. Each property takes the parameter name
		''' from ColumnNames, so renaming a column there also renames its parameter.
		''' </summary>
		Public Shared ReadOnly Property CountryName() As Finisar.SQLite.SQLiteParameter
			Get
				' CountryName is one of six String columns bound with DbType.String. The other
				' twelve use DbType.Int64.
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Region() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Region, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property TeamID() As Finisar.SQLite.SQLiteParameter
			Get
				' Each read creates another object, so reading Where.TearOff.TeamID twice yields
				' two conditions with two distinct Int64 parameters.
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.TeamID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Zone() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Zone, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Seed() As Finisar.SQLite.SQLiteParameter
			Get
				' Where.Seed, Aggregate.Seed and both tear-offs all take their Seed parameter from
				' here.
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Seed, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property GroupName() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.GroupName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property MatchPlay() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MatchPlay, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchWin() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MatchWin, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchLost() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MatchLost, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property GameWin() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.GameWin, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property GameLost() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.GameLost, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PointWin() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PointWin, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PointLost() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PointLost, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Score() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Score, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Control() As Finisar.SQLite.SQLiteParameter
			Get
				' Control is the last entry. Together with the other five String entries, it must
				' stay in step with the six String properties above.
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Control, DbType.String)
			End Get
		End Property

	End Class

End Class
