' Maps rows of the V_Teams query source onto a dOOdads SQLite entity, exposing each of its 19
' columns as a typed property, an s_ string property, a where parameter, an aggregate parameter
' and a SQLite parameter. Typed properties read and write the current row through the base
' GetLong/GetString and SetLong/SetString helpers, keyed by ColumnNames constants. The s_
' properties wrap them and turn an empty string into a null column. WhereClause and
' AggregateClause register their parameters on the entity's single Query object, the same object
' LoadAll loads through. FlushData drops both clause objects so that later access builds fresh
' ones.
Imports System
Imports System.Data
Imports System.Collections

Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' The base SQLiteEntity supplies the row storage, the Query object and the Get/Set helpers that
''' every property below calls through MyBase. Each column therefore appears in five places: a typed
''' property, an s_ property, Parameters, ColumnNames and PropertyNames. Adding or renaming a column
''' means touching all five, plus the where and aggregate members.
''' </summary>
Public Class V_Teams
	Inherits SQLiteEntity

	''' <summary>
	''' QuerySource and MappingName are both set to the same name, V_Teams. Pointing the entity at a
	''' different table or view means changing both strings, or reads and mapping will disagree.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Teams"
		Me.MappingName = "V_Teams"
	End Sub

	''' <summary>
	''' Only forwards to the base AddNew. After it returns, the typed and s_ setters write into the
	''' row the base class made current.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Both clause caches must be cleared before the base flush. Otherwise Where and Aggregate
	''' would keep handing out objects whose cached parameters belong to the previous query state.
	''' </summary>
	Public Overrides Sub FlushData()
		' With _whereClause set to Nothing, the next read of Where builds a new WhereClause whose
		' cached parameters all start as Nothing.
		Me._whereClause = Nothing
		' Same for the aggregate side: the next read of Aggregate constructs a fresh
		' AggregateClause bound to this entity.
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' Loads through the entity's Query with "AND" as the conjunction argument. Where parameters
	''' added through Where or Where.TearOff sit on that same Query. Reading those properties before
	''' calling LoadAll therefore does not leave the query unconditioned.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

#Region "Properties"

	''' <summary>
	''' Long columns read through GetLong on the current row. No null test happens here; callers
	''' that may meet a null should test IsColumnNull or use s_TeamID, which returns an empty string
	''' for null.
	''' </summary>
	Public Overridable Property TeamID() As Long
		Get
			Return MyBase.GetLong(ColumnNames.TeamID)
		End Get
		Set(ByVal Value As Long)
			' This setter is Overridable and is also reached from the s_TeamID setter. An override
			' here therefore changes both the typed and the string assignment path.
			MyBase.SetLong(ColumnNames.TeamID, Value)
		End Set
	End Property

	''' <summary>
	''' Typed as Long here, declared DbType.Int64 in Parameters.TournamentID, and converted with
	''' GetLongAsString in s_TournamentID. A type change has to be made in all three places
	''' together.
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
	''' Same Long pattern as TeamID. The stored value comes straight from the CountryID column with
	''' no lookup against CountryName or CountryCode.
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
	''' String columns use GetString and SetString. Their s_ wrapper goes through GetStringAsString
	''' and SetStringAsString rather than the Long conversions.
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
	''' Stored independently of CountryName and CountryID. Nothing in this class keeps the three
	''' country columns consistent with one another.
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
	''' The property, column and property-name constants are all spelled ZONE in capitals. The name
	''' tables in ColumnNames and PropertyNames use a case-sensitive Hashtable, so a lookup with
	''' "Zone" finds nothing.
	''' </summary>
	Public Overridable Property ZONE() As String
		Get
			Return MyBase.GetString(ColumnNames.ZONE)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.ZONE, Value)
		End Set
	End Property

	''' <summary>
	''' Long column, bound as DbType.Int64. It can be filtered by value through Where.Seed or
	''' Where.TearOff.Seed like any other column.
	''' </summary>
	Public Overridable Property Seed() As Long
		Get
			Return MyBase.GetLong(ColumnNames.Seed)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Seed, Value)
		End Set
	End Property

	''' <summary>
	''' String column read as stored. An empty stored string and a null column look the same through
	''' s_GroupName, since both come back as an empty string.
	''' </summary>
	Public Overridable Property GroupName() As String
		Get
			Return MyBase.GetString(ColumnNames.GroupName)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.GroupName, Value)
		End Set
	End Property

	''' <summary>
	''' Read as stored. Nothing here computes it from MatchWin and MatchLost, so for example 5
	''' played with 3 won and 1 lost is accepted without complaint.
	''' </summary>
	Public Overridable Property MatchPlay() As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchPlay)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchPlay, Value)
		End Set
	End Property

	''' <summary>
	''' Long column written through SetLong. No check against MatchPlay or MatchLost happens in this
	''' setter.
	''' </summary>
	Public Overridable Property MatchWin() As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchWin, Value)
		End Set
	End Property

	''' <summary>
	''' Long column; independent of MatchWin in this class.
	''' </summary>
	Public Overridable Property MatchLost() As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchLost)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MatchLost, Value)
		End Set
	End Property

	''' <summary>
	''' Long column holding the value as stored, with no derivation from other columns.
	''' </summary>
	Public Overridable Property GameWin() As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameWin, Value)
		End Set
	End Property

	''' <summary>
	''' Long column, the counterpart of GameWin. Neither setter touches GameBalance.
	''' </summary>
	Public Overridable Property GameLost() As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameLost)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameLost, Value)
		End Set
	End Property

	''' <summary>
	''' Returned exactly as stored in the row. With GameWin 10 and GameLost 4, this property still
	''' reports whatever the GameBalance column holds rather than computing 6.
	''' </summary>
	Public Overridable Property GameBalance() As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameBalance)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameBalance, Value)
		End Set
	End Property

	''' <summary>
	''' Long column, read and written like the other counters.
	''' </summary>
	Public Overridable Property PointWin() As Long
		Get
			Return MyBase.GetLong(ColumnNames.PointWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PointWin, Value)
		End Set
	End Property

	''' <summary>
	''' Long column; changing it does not update PointBalance.
	''' </summary>
	Public Overridable Property PointLost() As Long
		Get
			Return MyBase.GetLong(ColumnNames.PointLost)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PointLost, Value)
		End Set
	End Property

	''' <summary>
	''' Stored value, not computed here from PointWin and PointLost. Any code that changes those two
	''' must set this column itself if the balance should follow.
	''' </summary>
	Public Overridable Property PointBalance() As Long
		Get
			Return MyBase.GetLong(ColumnNames.PointBalance)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PointBalance, Value)
		End Set
	End Property

	''' <summary>
	''' Long column read as stored. No ranking or scoring rule is applied in this class.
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
	''' The only String column among the trailing columns; bound as DbType.String in
	''' Parameters.Control.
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

	''' <summary>
	''' The s_ properties give a string view of each column. A null column reads as an empty string,
	''' an empty string writes a null, and any other text is converted and stored through the typed
	''' property.
	''' </summary>
	Public Overridable Property s_TeamID() As String
		Get
			' Checked before conversion, so a null TeamID yields an empty string instead of
			' reaching GetLongAsString.
			If Me.IsColumnNull(ColumnNames.TeamID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TeamID)
		End Get
		Set(ByVal Value As String)
			' VB string equality treats Nothing as equal to String.Empty. Assigning either Nothing
			' or an empty string therefore nulls the column.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TeamID)
			Else
				' The text is converted by SetLongAsString and its Long result is stored through
				' the TeamID property. Any override of that setter also runs for string input.
				Me.TeamID = MyBase.SetLongAsString(ColumnNames.TeamID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null/empty mapping as s_TeamID, applied to the TournamentID column.
	''' </summary>
	Public Overridable Property s_TournamentID() As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String view of CountryID. Reading a null column gives an empty string rather than a number.
	''' </summary>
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
				Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' For String columns the mapping is lossy. Assigning an empty string stores null, and reading
	''' a null gives an empty string, so a stored empty name cannot be told apart from a missing one
	''' here.
	''' </summary>
	Public Overridable Property s_CountryName() As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName)
			Else
				' The converted value goes through the CountryName setter, so it ends up in
				' SetString just as a direct assignment would.
				Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same lossy empty/null mapping as s_CountryName.
	''' </summary>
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
				Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Assigning an empty string clears ZONE to null instead of storing an empty zone.
	''' </summary>
	Public Overridable Property s_ZONE() As String
		Get
			If Me.IsColumnNull(ColumnNames.ZONE) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.ZONE)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ZONE)
			Else
				Me.ZONE = MyBase.SetStringAsString(ColumnNames.ZONE, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Seed as text. An empty string means null rather than zero, so "" and "0" store different
	''' things.
	''' </summary>
	Public Overridable Property s_Seed() As String
		Get
			If Me.IsColumnNull(ColumnNames.Seed) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.Seed)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Seed)
			Else
				Me.Seed = MyBase.SetLongAsString(ColumnNames.Seed, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Null and empty GroupName read back identically, as an empty string.
	''' </summary>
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

	''' <summary>
	''' Empty input nulls MatchPlay; other text is converted with SetLongAsString before storage.
	''' </summary>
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
				Me.MatchPlay = MyBase.SetLongAsString(ColumnNames.MatchPlay, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String view of MatchWin, following the same null-to-empty rule on read.
	''' </summary>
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

	''' <summary>
	''' String view of MatchLost, following the same rules.
	''' </summary>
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

	''' <summary>
	''' String view of GameWin; an empty string stores null, not 0.
	''' </summary>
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

	''' <summary>
	''' String view of GameLost, following the same rules.
	''' </summary>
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

	''' <summary>
	''' The stored balance rendered as text. Nothing here recomputes it when the s_ setters for
	''' GameWin or GameLost are used.
	''' </summary>
	Public Overridable Property s_GameBalance() As String
		Get
			If Me.IsColumnNull(ColumnNames.GameBalance) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.GameBalance)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.GameBalance)
			Else
				Me.GameBalance = MyBase.SetLongAsString(ColumnNames.GameBalance, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String view of PointWin.
	''' </summary>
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

	''' <summary>
	''' String view of PointLost.
	''' </summary>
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

	''' <summary>
	''' String view of PointBalance, read from the stored column.
	''' </summary>
	Public Overridable Property s_PointBalance() As String
		Get
			If Me.IsColumnNull(ColumnNames.PointBalance) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PointBalance)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PointBalance)
			Else
				Me.PointBalance = MyBase.SetLongAsString(ColumnNames.PointBalance, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String view of Score; a null score reads as an empty string.
	''' </summary>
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
				Me.Score = MyBase.SetLongAsString(ColumnNames.Score, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String view of the Control column. Like the other String columns, empty and null are not
	''' distinguished.
	''' </summary>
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
    ''' Created per entity by the Where property. It holds one cached WhereParameter per column and
    ''' a TearOff factory for uncached ones. Both paths register parameters on the owning entity's
    ''' Query.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Each property read here builds a new parameter and registers it immediately. Reading
		''' Where.TearOff.Seed twice puts two Seed parameters on the query, which lets one column
		''' carry more than one condition.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property TeamID() As WhereParameter
				Get
					' The parameter starts with Operand.Equal and a fresh Int64 SQLiteParameter
					' named after the column, taken from Parameters.TeamID.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamID, Parameters.TeamID, WhereParameter.Operand.Equal)
					' Registration happens inside the getter, so merely reading the property
					' changes the query that LoadAll will use.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					' Same create-and-register step for TournamentID; each read adds another
					' parameter.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName() As WhereParameter
				Get
					' String columns get a DbType.String SQLiteParameter from Parameters; the
					' operand still starts as Equal.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode, Parameters.CountryCode, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ZONE() As WhereParameter
				Get
					' Registers a new ZONE condition on each read, like every property in this
					' factory.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ZONE, Parameters.ZONE, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Seed() As WhereParameter
				Get
					' Each read adds a separate Seed condition. Two reads are what allow two
					' different conditions on Seed at once.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Seed, Parameters.Seed, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GroupName() As WhereParameter
				Get
					' Creates and registers a GroupName equality parameter.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GroupName, Parameters.GroupName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchPlay() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchPlay, Parameters.MatchPlay, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchWin, Parameters.MatchWin, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchLost() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchLost, Parameters.MatchLost, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameWin, Parameters.GameWin, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameLost() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameLost, Parameters.GameLost, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameBalance() As WhereParameter
				Get
					' GameBalance is filtered on its stored value, since the entity never derives
					' it.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameBalance, Parameters.GameBalance, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PointWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PointWin, Parameters.PointWin, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PointLost() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PointLost, Parameters.PointLost, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PointBalance() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PointBalance, Parameters.PointBalance, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score, Parameters.Score, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Control() As WhereParameter
				Get
					' Last factory property; same create-and-register pattern, with a String
					' parameter for Control.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference to the owning WhereClause. The factory reads that clause's private
			''' _entity through it, which VB permits because this class is nested inside
			''' WhereClause.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	' TearOff's

		''' <summary>
		''' The cached form of TeamID. The first read creates and registers a parameter through
		''' TearOff, and later reads return that same object. Reading Where.TeamID three times
		''' leaves exactly one TeamID parameter on the query.
		''' </summary>
		Public ReadOnly Property TeamID() As WhereParameter 
			Get
				' A Nothing field means no cached TeamID parameter yet, either because nothing has
				' read it or because WhereClauseReset ran.
				If _TeamID_W Is Nothing Then
					_TeamID_W = TearOff.TeamID
				End If
				Return _TeamID_W
			End Get
		End Property

		''' <summary>
		''' Cached TournamentID parameter, registered once on first read.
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
		''' Cached CountryID parameter; later reads do not add duplicates.
		''' </summary>
		Public ReadOnly Property CountryID() As WhereParameter 
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		''' <summary>
		''' Cached CountryName parameter, built through the tear-off factory on first read.
		''' </summary>
		Public ReadOnly Property CountryName() As WhereParameter 
			Get
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As WhereParameter 
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		''' <summary>
		''' Cached ZONE parameter, registered once.
		''' </summary>
		Public ReadOnly Property ZONE() As WhereParameter 
			Get
				If _ZONE_W Is Nothing Then
					_ZONE_W = TearOff.ZONE
				End If
				Return _ZONE_W
			End Get
		End Property

		''' <summary>
		''' Cached Seed parameter. For a second Seed condition, use TearOff.Seed instead, since this
		''' property returns the first one again.
		''' </summary>
		Public ReadOnly Property Seed() As WhereParameter 
			Get
				If _Seed_W Is Nothing Then
					_Seed_W = TearOff.Seed
				End If
				Return _Seed_W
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

		''' <summary>
		''' Cached MatchPlay parameter, created on first access.
		''' </summary>
		Public ReadOnly Property MatchPlay() As WhereParameter 
			Get
				If _MatchPlay_W Is Nothing Then
					_MatchPlay_W = TearOff.MatchPlay
				End If
				Return _MatchPlay_W
			End Get
		End Property

		Public ReadOnly Property MatchWin() As WhereParameter 
			Get
				If _MatchWin_W Is Nothing Then
					_MatchWin_W = TearOff.MatchWin
				End If
				Return _MatchWin_W
			End Get
		End Property

		Public ReadOnly Property MatchLost() As WhereParameter 
			Get
				If _MatchLost_W Is Nothing Then
					_MatchLost_W = TearOff.MatchLost
				End If
				Return _MatchLost_W
			End Get
		End Property

		Public ReadOnly Property GameWin() As WhereParameter 
			Get
				If _GameWin_W Is Nothing Then
					_GameWin_W = TearOff.GameWin
				End If
				Return _GameWin_W
			End Get
		End Property

		Public ReadOnly Property GameLost() As WhereParameter 
			Get
				If _GameLost_W Is Nothing Then
					_GameLost_W = TearOff.GameLost
				End If
				Return _GameLost_W
			End Get
		End Property

		''' <summary>
		''' Cached GameBalance parameter.
		''' </summary>
		Public ReadOnly Property GameBalance() As WhereParameter 
			Get
				If _GameBalance_W Is Nothing Then
					_GameBalance_W = TearOff.GameBalance
				End If
				Return _GameBalance_W
			End Get
		End Property

		Public ReadOnly Property PointWin() As WhereParameter 
			Get
				If _PointWin_W Is Nothing Then
					_PointWin_W = TearOff.PointWin
				End If
				Return _PointWin_W
			End Get
		End Property

		Public ReadOnly Property PointLost() As WhereParameter 
			Get
				If _PointLost_W Is Nothing Then
					_PointLost_W = TearOff.PointLost
				End If
				Return _PointLost_W
			End Get
		End Property

		Public ReadOnly Property PointBalance() As WhereParameter 
			Get
				If _PointBalance_W Is Nothing Then
					_PointBalance_W = TearOff.PointBalance
				End If
				Return _PointBalance_W
			End Get
		End Property

		''' <summary>
		''' Cached Score parameter.
		''' </summary>
		Public ReadOnly Property Score() As WhereParameter 
			Get
				If _Score_W Is Nothing Then
					_Score_W = TearOff.Score
				End If
				Return _Score_W
			End Get
		End Property

		''' <summary>
		''' Cached Control parameter, the last of the 19 cached where properties.
		''' </summary>
		Public ReadOnly Property Control() As WhereParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		''' <summary>
		''' Per-column caches behind the cached properties. They start as Nothing and return to
		''' Nothing in WhereClauseReset.
		''' </summary>
		Private _TeamID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _CountryID_W As WhereParameter = Nothing
		Private _CountryName_W As WhereParameter = Nothing
		Private _CountryCode_W As WhereParameter = Nothing
		Private _ZONE_W As WhereParameter = Nothing
		Private _Seed_W As WhereParameter = Nothing
		Private _GroupName_W As WhereParameter = Nothing
		Private _MatchPlay_W As WhereParameter = Nothing
		Private _MatchWin_W As WhereParameter = Nothing
		Private _MatchLost_W As WhereParameter = Nothing
		Private _GameWin_W As WhereParameter = Nothing
		Private _GameLost_W As WhereParameter = Nothing
		Private _GameBalance_W As WhereParameter = Nothing
		Private _PointWin_W As WhereParameter = Nothing
		Private _PointLost_W As WhereParameter = Nothing
		Private _PointBalance_W As WhereParameter = Nothing
		Private _Score_W As WhereParameter = Nothing
		Private _Control_W As WhereParameter = Nothing

	''' <summary>
	''' Clears both the local caches and the parameters already on the Query. Doing only the first
	''' would leave old conditions in force while new ones were added. Doing only the second would
	''' let cached properties return parameters the query no longer holds.
	''' </summary>
	Public Sub WhereClauseReset()

		_TeamID_W = Nothing
		_TournamentID_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
		_ZONE_W = Nothing
		_Seed_W = Nothing
		_GroupName_W = Nothing
		_MatchPlay_W = Nothing
		_MatchWin_W = Nothing
		_MatchLost_W = Nothing
		_GameWin_W = Nothing
		_GameLost_W = Nothing
		_GameBalance_W = Nothing
		_PointWin_W = Nothing
		_PointLost_W = Nothing
		_PointBalance_W = Nothing
		_Score_W = Nothing
		_Control_W = Nothing
			' Runs after the caches are cleared. This removes every where parameter from the
			' Query, including any added through TearOff that were never cached here.
			Me._entity.Query.FlushWhereParameters()

	End Sub
	
		''' <summary>
		''' The entity whose Query receives every parameter this clause and its tear-off create. It
		''' is set once by the constructor.
		''' </summary>
		Private _entity As BusinessEntity
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' The tear-off factory is created lazily with a reference back to this clause. After that,
		''' one factory instance serves all reads.
		''' </summary>
		Private _tearOff As TearOffWhereParameter = Nothing
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If
				Return _tearOff
			End Get
		End Property

	End Class

	''' <summary>
	''' Built on first access and then reused, so all cached where parameters stay attached to one
	''' clause. FlushData sets the backing field to Nothing, and the next read builds a new one.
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
	''' Backing field for Where. Nothing until first use and again after FlushData.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' The aggregate counterpart of WhereClause. It caches one AggregateParameter per column and
    ''' registers new ones through AddAggregateParameter on the owning entity's Query.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Stores the entity so the tear-off properties can reach its Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read builds a new AggregateParameter from the column name and its typed
		''' SQLiteParameter, then adds it to the Query. Two reads of the same property add two
		''' aggregate parameters.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
		Public ReadOnly Property TeamID() As AggregateParameter
			Get
				' The local variable is called where, but this creates an aggregate parameter, not
				' a where condition.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TeamID, Parameters.TeamID)
				' Adding happens on read, just as in the where tear-off, so reading the property
				' alters the query.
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

		Public ReadOnly Property CountryID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID, Parameters.CountryID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode, Parameters.CountryCode)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ZONE() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ZONE, Parameters.ZONE)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Seed() As AggregateParameter
			Get
				' New Seed aggregate parameter, added each time this getter runs.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Seed, Parameters.Seed)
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

		Public ReadOnly Property MatchPlay() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchPlay, Parameters.MatchPlay)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchWin() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchWin, Parameters.MatchWin)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchLost() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchLost, Parameters.MatchLost)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameWin() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameWin, Parameters.GameWin)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameLost() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameLost, Parameters.GameLost)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameBalance() As AggregateParameter
			Get
				' Aggregates the stored GameBalance column.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameBalance, Parameters.GameBalance)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PointWin() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PointWin, Parameters.PointWin)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PointLost() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PointLost, Parameters.PointLost)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PointBalance() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PointBalance, Parameters.PointBalance)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score() As AggregateParameter
			Get
				' New Score aggregate parameter, registered on read.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score, Parameters.Score)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Control() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Back-reference used to reach AggregateClause's private _entity, which the nested
			''' class is allowed to read.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	' AggregateParameter TearOff's

		''' <summary>
		''' First read creates and registers an aggregate parameter through TearOff and caches it.
		''' Later reads return the cached object, so the same column is not added twice.
		''' </summary>
		Public ReadOnly Property TeamID() As AggregateParameter 
			Get
				If _TeamID_W Is Nothing Then
					_TeamID_W = TearOff.TeamID
				End If
				Return _TeamID_W
			End Get
		End Property

		''' <summary>
		''' Cached TournamentID aggregate parameter.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As AggregateParameter 
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter 
			Get
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As AggregateParameter 
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		Public ReadOnly Property ZONE() As AggregateParameter 
			Get
				If _ZONE_W Is Nothing Then
					_ZONE_W = TearOff.ZONE
				End If
				Return _ZONE_W
			End Get
		End Property

		''' <summary>
		''' Cached Seed aggregate parameter. Use TearOff.Seed when a second one is needed.
		''' </summary>
		Public ReadOnly Property Seed() As AggregateParameter 
			Get
				If _Seed_W Is Nothing Then
					_Seed_W = TearOff.Seed
				End If
				Return _Seed_W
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

		Public ReadOnly Property MatchPlay() As AggregateParameter 
			Get
				If _MatchPlay_W Is Nothing Then
					_MatchPlay_W = TearOff.MatchPlay
				End If
				Return _MatchPlay_W
			End Get
		End Property

		Public ReadOnly Property MatchWin() As AggregateParameter 
			Get
				If _MatchWin_W Is Nothing Then
					_MatchWin_W = TearOff.MatchWin
				End If
				Return _MatchWin_W
			End Get
		End Property

		Public ReadOnly Property MatchLost() As AggregateParameter 
			Get
				If _MatchLost_W Is Nothing Then
					_MatchLost_W = TearOff.MatchLost
				End If
				Return _MatchLost_W
			End Get
		End Property

		Public ReadOnly Property GameWin() As AggregateParameter 
			Get
				If _GameWin_W Is Nothing Then
					_GameWin_W = TearOff.GameWin
				End If
				Return _GameWin_W
			End Get
		End Property

		Public ReadOnly Property GameLost() As AggregateParameter 
			Get
				If _GameLost_W Is Nothing Then
					_GameLost_W = TearOff.GameLost
				End If
				Return _GameLost_W
			End Get
		End Property

		Public ReadOnly Property GameBalance() As AggregateParameter 
			Get
				If _GameBalance_W Is Nothing Then
					_GameBalance_W = TearOff.GameBalance
				End If
				Return _GameBalance_W
			End Get
		End Property

		Public ReadOnly Property PointWin() As AggregateParameter 
			Get
				If _PointWin_W Is Nothing Then
					_PointWin_W = TearOff.PointWin
				End If
				Return _PointWin_W
			End Get
		End Property

		Public ReadOnly Property PointLost() As AggregateParameter 
			Get
				If _PointLost_W Is Nothing Then
					_PointLost_W = TearOff.PointLost
				End If
				Return _PointLost_W
			End Get
		End Property

		Public ReadOnly Property PointBalance() As AggregateParameter 
			Get
				If _PointBalance_W Is Nothing Then
					_PointBalance_W = TearOff.PointBalance
				End If
				Return _PointBalance_W
			End Get
		End Property

		''' <summary>
		''' Cached Score aggregate parameter.
		''' </summary>
		Public ReadOnly Property Score() As AggregateParameter 
			Get
				If _Score_W Is Nothing Then
					_Score_W = TearOff.Score
				End If
				Return _Score_W
			End Get
		End Property

		''' <summary>
		''' Cached Control aggregate parameter.
		''' </summary>
		Public ReadOnly Property Control() As AggregateParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		''' <summary>
		''' Aggregate caches. These share names with the where caches, but they are separate fields
		''' of AggregateClause.
		''' </summary>
		Private _TeamID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing
		Private _ZONE_W As AggregateParameter = Nothing
		Private _Seed_W As AggregateParameter = Nothing
		Private _GroupName_W As AggregateParameter = Nothing
		Private _MatchPlay_W As AggregateParameter = Nothing
		Private _MatchWin_W As AggregateParameter = Nothing
		Private _MatchLost_W As AggregateParameter = Nothing
		Private _GameWin_W As AggregateParameter = Nothing
		Private _GameLost_W As AggregateParameter = Nothing
		Private _GameBalance_W As AggregateParameter = Nothing
		Private _PointWin_W As AggregateParameter = Nothing
		Private _PointLost_W As AggregateParameter = Nothing
		Private _PointBalance_W As AggregateParameter = Nothing
		Private _Score_W As AggregateParameter = Nothing
		Private _Control_W As AggregateParameter = Nothing

	''' <summary>
	''' Nulls every cached aggregate parameter and then flushes the Query's aggregate list, keeping
	''' the cache and the query in step just as WhereClauseReset does for conditions.
	''' </summary>
	Public Sub AggregateClauseReset()

		_TeamID_W = Nothing
		_TournamentID_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
		_ZONE_W = Nothing
		_Seed_W = Nothing
		_GroupName_W = Nothing
		_MatchPlay_W = Nothing
		_MatchWin_W = Nothing
		_MatchLost_W = Nothing
		_GameWin_W = Nothing
		_GameLost_W = Nothing
		_GameBalance_W = Nothing
		_PointWin_W = Nothing
		_PointLost_W = Nothing
		_PointBalance_W = Nothing
		_Score_W = Nothing
		_Control_W = Nothing
			' Clears every aggregate parameter on the Query, including tear-off ones that were
			' never cached.
			Me._entity.Query.FlushAggregateParameters()

	End Sub
	
		''' <summary>
		''' Set by the constructor at the top of the class; every registration goes to this entity's
		''' Query.
		''' </summary>
		Private _entity As BusinessEntity
		
		''' <summary>
		''' Created on first read of TearOff and then reused.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter = Nothing
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If
				Return _tearOff
			End Get
		End Property

	End Class

	''' <summary>
	''' Lazily built and reused until FlushData nulls _aggregateClause.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
			Return _aggregateClause
		End Get
	End Property
	Private _aggregateClause As AggregateClause = Nothing
#End Region	

		''' <summary>
		''' Returns Nothing rather than building a command, so this class defines no insert SQL for
		''' V_Teams.
		''' </summary>
		Protected Overrides Function GetInsertCommand() As IDbCommand
			Return Nothing
		End Function
		
		''' <summary>
		''' Returns Nothing; no update command is built here.
		''' </summary>
		Protected Overrides Function GetUpdateCommand() As IDbCommand
			Return Nothing
		End Function
		
		''' <summary>
		''' Returns Nothing; no delete command is built here.
		''' </summary>
		Protected Overrides Function GetDeleteCommand() As IDbCommand
			Return Nothing
		End Function
	
	#Region "Parameters"
		''' <summary>
		''' Protected, so the nested clause and tear-off classes can use it. Each property read
		''' returns a new SQLiteParameter named after the column, so no parameter object is shared
		''' between queries.
		''' </summary>
		Protected class Parameters 
		
			Public Shared ReadOnly Property TeamID As SQLiteParameter
				Get
					' Int64 matches the GetLong/SetLong typing of TeamID. The two have to change
					' together.
					Return New SQLiteParameter(ColumnNames.TeamID, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property TournamentID As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property CountryID As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property CountryName As SQLiteParameter
				Get
					' String columns map to DbType.String, matching GetString/SetString.
					Return New SQLiteParameter(ColumnNames.CountryName, DbType.String)
				End Get
			End Property

			Public Shared ReadOnly Property CountryCode As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.CountryCode, DbType.String)
				End Get
			End Property

			Public Shared ReadOnly Property ZONE As SQLiteParameter
				Get
					' ZONE is bound as a String parameter, named with the capitalised column name.
					Return New SQLiteParameter(ColumnNames.ZONE, DbType.String)
				End Get
			End Property

			Public Shared ReadOnly Property Seed As SQLiteParameter
				Get
					' Int64, matching the Long Seed property.
					Return New SQLiteParameter(ColumnNames.Seed, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property GroupName As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.GroupName, DbType.String)
				End Get
			End Property

			Public Shared ReadOnly Property MatchPlay As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.MatchPlay, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property MatchWin As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.MatchWin, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property MatchLost As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.MatchLost, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property GameWin As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.GameWin, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property GameLost As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.GameLost, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property GameBalance As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.GameBalance, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property PointWin As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.PointWin, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property PointLost As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.PointLost, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property PointBalance As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.PointBalance, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property Score As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.Score, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property Control As SQLiteParameter
				Get
					' Control is a String parameter, the only String column after GroupName.
					Return New SQLiteParameter(ColumnNames.Control, DbType.String)
				End Get
			End Property

		End Class
	#End Region	

#Region "ColumnNames"
		''' <summary>
		''' Public Const strings, so their values are compiled into any code that uses them.
		''' Changing a column name here requires rebuilding the code that uses it.
		''' </summary>
		Public class ColumnNames
		
			Public Const TeamID As String = "TeamID"
			Public Const TournamentID As String = "TournamentID"
			Public Const CountryID As String = "CountryID"
			Public Const CountryName As String = "CountryName"
			Public Const CountryCode As String = "CountryCode"
			Public Const ZONE As String = "ZONE"
			Public Const Seed As String = "Seed"
			Public Const GroupName As String = "GroupName"
			Public Const MatchPlay As String = "MatchPlay"
			Public Const MatchWin As String = "MatchWin"
			Public Const MatchLost As String = "MatchLost"
			Public Const GameWin As String = "GameWin"
			Public Const GameLost As String = "GameLost"
			Public Const GameBalance As String = "GameBalance"
			Public Const PointWin As String = "PointWin"
			Public Const PointLost As String = "PointLost"
			Public Const PointBalance As String = "PointBalance"
			Public Const Score As String = "Score"
			Public Const Control As String = "Control"

			''' <summary>
			''' Maps a column name to its property name through a shared table built on first call.
			''' A name not in the table returns Nothing. The Hashtable compares keys
			''' case-sensitively, so "teamid" returns Nothing while "TeamID" returns "TeamID".
			''' </summary>
			Public Shared Function ToPropertyName(ByVal columnName As String) As String

				' The table is filled only when ht is still Nothing. After the first call, later
				' calls do plain lookups.
				If ht Is Nothing Then

					ht = New Hashtable

					' The keys are ColumnNames constants and the values are PropertyNames
					' constants. Today both sides hold the same strings, so "GroupName" maps to
					' "GroupName". The table matters only if the two ever differ.
					ht(TeamID) = V_Teams.PropertyNames.TeamID
					ht(TournamentID) = V_Teams.PropertyNames.TournamentID
					ht(CountryID) = V_Teams.PropertyNames.CountryID
					ht(CountryName) = V_Teams.PropertyNames.CountryName
					ht(CountryCode) = V_Teams.PropertyNames.CountryCode
					ht(ZONE) = V_Teams.PropertyNames.ZONE
					ht(Seed) = V_Teams.PropertyNames.Seed
					ht(GroupName) = V_Teams.PropertyNames.GroupName
					ht(MatchPlay) = V_Teams.PropertyNames.MatchPlay
					ht(MatchWin) = V_Teams.PropertyNames.MatchWin
					ht(MatchLost) = V_Teams.PropertyNames.MatchLost
					ht(GameWin) = V_Teams.PropertyNames.GameWin
					ht(GameLost) = V_Teams.PropertyNames.GameLost
					ht(GameBalance) = V_Teams.PropertyNames.GameBalance
					ht(PointWin) = V_Teams.PropertyNames.PointWin
					ht(PointLost) = V_Teams.PropertyNames.PointLost
					ht(PointBalance) = V_Teams.PropertyNames.PointBalance
					ht(Score) = V_Teams.PropertyNames.Score
					ht(Control) = V_Teams.PropertyNames.Control

				End If

				' The Hashtable indexer yields Nothing for a missing key, and CStr(Nothing) gives
				' Nothing, not an empty string. Callers must handle a Nothing result.
				Return CStr(ht(columnName))

			End Function

			''' <summary>
			''' One table shared by all instances, created lazily by ToPropertyName.
			''' </summary>
			Private Shared ht As Hashtable = Nothing
	
		End Class
#End Region	

#Region "PropertyNames"
		''' <summary>
		''' Property-name constants. Their values currently equal the matching ColumnNames values.
		''' </summary>
		Public class PropertyNames
		
			Public Const TeamID As String = "TeamID"
			Public Const TournamentID As String = "TournamentID"
			Public Const CountryID As String = "CountryID"
			Public Const CountryName As String = "CountryName"
			Public Const CountryCode As String = "CountryCode"
			Public Const ZONE As String = "ZONE"
			Public Const Seed As String = "Seed"
			Public Const GroupName As String = "GroupName"
			Public Const MatchPlay As String = "MatchPlay"
			Public Const MatchWin As String = "MatchWin"
			Public Const MatchLost As String = "MatchLost"
			Public Const GameWin As String = "GameWin"
			Public Const GameLost As String = "GameLost"
			Public Const GameBalance As String = "GameBalance"
			Public Const PointWin As String = "PointWin"
			Public Const PointLost As String = "PointLost"
			Public Const PointBalance As String = "PointBalance"
			Public Const Score As String = "Score"
			Public Const Control As String = "Control"

			''' <summary>
			''' The reverse of ToPropertyName: a property name in, a column name out, with Nothing
			''' for unknown or differently cased input.
			''' </summary>
			Public Shared Function ToColumnName(ByVal propertyName As String) As String

				' Built once on the first call and then reused. This table is separate from the
				' one in ColumnNames.
				If ht Is Nothing Then

					ht = New Hashtable

					' Keys are PropertyNames constants and values are ColumnNames constants, so
					' "Score" maps to "Score".
					ht(TeamID) = V_Teams.ColumnNames.TeamID
					ht(TournamentID) = V_Teams.ColumnNames.TournamentID
					ht(CountryID) = V_Teams.ColumnNames.CountryID
					ht(CountryName) = V_Teams.ColumnNames.CountryName
					ht(CountryCode) = V_Teams.ColumnNames.CountryCode
					ht(ZONE) = V_Teams.ColumnNames.ZONE
					ht(Seed) = V_Teams.ColumnNames.Seed
					ht(GroupName) = V_Teams.ColumnNames.GroupName
					ht(MatchPlay) = V_Teams.ColumnNames.MatchPlay
					ht(MatchWin) = V_Teams.ColumnNames.MatchWin
					ht(MatchLost) = V_Teams.ColumnNames.MatchLost
					ht(GameWin) = V_Teams.ColumnNames.GameWin
					ht(GameLost) = V_Teams.ColumnNames.GameLost
					ht(GameBalance) = V_Teams.ColumnNames.GameBalance
					ht(PointWin) = V_Teams.ColumnNames.PointWin
					ht(PointLost) = V_Teams.ColumnNames.PointLost
					ht(PointBalance) = V_Teams.ColumnNames.PointBalance
					ht(Score) = V_Teams.ColumnNames.Score
					ht(Control) = V_Teams.ColumnNames.Control

				End If

				' A missing key comes back as Nothing through CStr, exactly as in ToPropertyName.
				Return CStr(ht(propertyName))

			End Function

			''' <summary>
			''' Shared lookup table for ToColumnName, independent of ColumnNames.ht.
			''' </summary>
			Private Shared ht As Hashtable = Nothing

		End Class
#End Region	

#Region "StringPropertyNames"
		''' <summary>
		''' Names of the s_ string properties, each the property name with an s_ prefix, such as
		''' s_Seed. No lookup function maps between these and the other name sets.
		''' </summary>
		Public class StringPropertyNames
		
			Public Const TeamID As String = "s_TeamID"
			Public Const TournamentID As String = "s_TournamentID"
			Public Const CountryID As String = "s_CountryID"
			Public Const CountryName As String = "s_CountryName"
			Public Const CountryCode As String = "s_CountryCode"
			Public Const ZONE As String = "s_ZONE"
			Public Const Seed As String = "s_Seed"
			Public Const GroupName As String = "s_GroupName"
			Public Const MatchPlay As String = "s_MatchPlay"
			Public Const MatchWin As String = "s_MatchWin"
			Public Const MatchLost As String = "s_MatchLost"
			Public Const GameWin As String = "s_GameWin"
			Public Const GameLost As String = "s_GameLost"
			Public Const GameBalance As String = "s_GameBalance"
			Public Const PointWin As String = "s_PointWin"
			Public Const PointLost As String = "s_PointLost"
			Public Const PointBalance As String = "s_PointBalance"
			Public Const Score As String = "s_Score"
			Public Const Control As String = "s_Control"

		End Class
#End Region	


End Class
