''' <summary>
''' Maps the V_Seeds_XD view of an SQLite database onto a dOOdads entity. Each row carries fifteen
''' columns, including two sets of player and country fields, and every column is read and written
''' as a string. Typed properties and their s_ string twins reach the current row through base-class
''' column accessors keyed by the ColumnNames constants. Where and Aggregate hand out clause objects
''' that add parameters to the entity's shared Query, which LoadAll then runs. FlushData drops both
''' clause objects, while WhereClauseReset and AggregateClauseReset clear the cached parameters
''' together with the Query's lists.
''' </summary>
Public Class V_Seeds_XD
    Inherits MyGeneration.dOOdads.SQLiteEntity

	Public Sub New() 

		' The query source and the mapping name both point at the same view, so renaming the view
		' means changing both strings together.
		MyBase.QuerySource = "V_Seeds_XD"
		MyBase.MappingName = "V_Seeds_XD"

	End Sub

	'=================================================================
	'  	Public Overrides Sub AddNew()
	'=================================================================
	Public Overrides Sub AddNew()
		' Adds no behaviour of its own; any column values for a new row are set after this call
		' through the properties below.
		MyBase.AddNew()

	End Sub

    ''' <summary>
    ''' The two clause objects are dropped before the base flush so the next read of Where or
    ''' Aggregate builds new ones, and parameter objects cached in the old clauses are not handed
    ''' back after the flush.
    ''' </summary>
    Public Overrides Sub FlushData()
        ' Only the field is cleared here. The query's own parameter lists are not flushed by this
        ' line, and the reset methods on the clause classes do that.
        Me._whereClause = Nothing
        Me._aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Runs the entity's Query with "AND" as the conjunction that joins its where parameters.
    ''' Nothing is cleared first, so conditions already added through Where still narrow the load.
    ''' Call Where.WhereClauseReset beforehand to load the view without those conditions.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return MyBase.Query.Load("AND")
    End Function

#Region "Parameters"
	''' <summary>
	''' Factory for SQLite command parameters, one per column. Each is named exactly after its
	''' column and typed DbType.String, including the ID and number columns. Every property read
	''' creates a new parameter object, so no two where or aggregate parameters ever share one
	''' instance.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property SeedID As Finisar.SQLite.SQLiteParameter
			Get
				' Reading Parameters.SeedID twice gives two distinct objects, both named "SeedID",
				' so state set on one is not seen through the other.
				Return New Finisar.SQLite.SQLiteParameter("SeedID", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property TournamentID As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("TournamentID", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property Events As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Events", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property ID As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("ID", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property SeedNo As Finisar.SQLite.SQLiteParameter
			Get
				' SeedNo is bound as DbType.String like the rest, so comparisons made through it
				' are text comparisons as far as this parameter type is concerned.
				Return New Finisar.SQLite.SQLiteParameter("SeedNo", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property PlayersID1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("PlayersID1", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("PlayerName1", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property CountryID1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryID1", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property CountryName1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryName1", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryCode1", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property PlayerID2 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("PlayerID2", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName2 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("PlayerName2", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property CountryID2 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryID2", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property CountryName2 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryName2", DbType.String)       
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode2 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryCode2", DbType.String)       
			End Get
		End Property


	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' Database column names of the view. Each constant has the same text as the matching
	''' PropertyNames constant, so the two lookup tables below map each of the fifteen names to
	''' itself.
	''' </summary>
	Public class ColumnNames
		
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"
		Public Const PlayersID1 As String = "PlayersID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"

		''' <summary>
		''' Lookup table shared by every instance because it is Shared. It stays Nothing until the
		''' first ToPropertyName call fills it.
		''' </summary>
		Shared Private ht As Hashtable = Nothing

		''' <summary>
		''' Builds the table on the first call only, and later calls reuse it. The lookup uses the
		''' exact key: an unknown or differently cased name such as "seedid" finds no entry, and
		''' CType of Nothing to String gives Nothing rather than an exception.
		''' </summary>
		Public Shared Function ToPropertyName(columnName As String) As String

			If ht Is Nothing Then

				ht = New Hashtable
				' Keys are the column constants and values are the property constants, which is
				' the direction this function translates.
				ht(SeedID) = V_Seeds_XD.PropertyNames.SeedID
				ht(TournamentID) = V_Seeds_XD.PropertyNames.TournamentID
				ht(Events) = V_Seeds_XD.PropertyNames.Events
				ht(ID) = V_Seeds_XD.PropertyNames.ID
				ht(SeedNo) = V_Seeds_XD.PropertyNames.SeedNo
				ht(PlayersID1) = V_Seeds_XD.PropertyNames.PlayersID1
				ht(PlayerName1) = V_Seeds_XD.PropertyNames.PlayerName1
				ht(CountryID1) = V_Seeds_XD.PropertyNames.CountryID1
				ht(CountryName1) = V_Seeds_XD.PropertyNames.CountryName1
				ht(CountryCode1) = V_Seeds_XD.PropertyNames.CountryCode1
				ht(PlayerID2) = V_Seeds_XD.PropertyNames.PlayerID2
				ht(PlayerName2) = V_Seeds_XD.PropertyNames.PlayerName2
				ht(CountryID2) = V_Seeds_XD.PropertyNames.CountryID2
				ht(CountryName2) = V_Seeds_XD.PropertyNames.CountryName2
				ht(CountryCode2) = V_Seeds_XD.PropertyNames.CountryCode2

			End If

			' Example: "PlayerName2" returns "PlayerName2". "PlayerID1" returns Nothing, because
			' the first player's column is keyed as PlayersID1.
			Return CType(ht(columnName), String)

		End Function

	End Class
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Entity property names, each with the same text as its column constant. ToColumnName maps in
	''' the opposite direction to ColumnNames.ToPropertyName.
	''' </summary>
	Public class PropertyNames
		
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"
		Public Const PlayersID1 As String = "PlayersID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"

		''' <summary>
		''' A separate Shared table from the one in ColumnNames, built on the first ToColumnName
		''' call and kept for the life of the process.
		''' </summary>
		Shared Private ht As Hashtable = Nothing

		''' <summary>
		''' Same lazy build as ToPropertyName. The keys here are property names and the values are
		''' column names.
		''' </summary>
		Public Shared Function ToColumnName(propertyName As String) As String

			If ht Is Nothing Then

				ht = New Hashtable
				ht(SeedID) = V_Seeds_XD.ColumnNames.SeedID
				ht(TournamentID) = V_Seeds_XD.ColumnNames.TournamentID
				ht(Events) = V_Seeds_XD.ColumnNames.Events
				ht(ID) = V_Seeds_XD.ColumnNames.ID
				ht(SeedNo) = V_Seeds_XD.ColumnNames.SeedNo
				ht(PlayersID1) = V_Seeds_XD.ColumnNames.PlayersID1
				ht(PlayerName1) = V_Seeds_XD.ColumnNames.PlayerName1
				ht(CountryID1) = V_Seeds_XD.ColumnNames.CountryID1
				ht(CountryName1) = V_Seeds_XD.ColumnNames.CountryName1
				ht(CountryCode1) = V_Seeds_XD.ColumnNames.CountryCode1
				ht(PlayerID2) = V_Seeds_XD.ColumnNames.PlayerID2
				ht(PlayerName2) = V_Seeds_XD.ColumnNames.PlayerName2
				ht(CountryID2) = V_Seeds_XD.ColumnNames.CountryID2
				ht(CountryName2) = V_Seeds_XD.ColumnNames.CountryName2
				ht(CountryCode2) = V_Seeds_XD.ColumnNames.CountryCode2

			End If

			' A miss returns Nothing. This includes any s_ name from StringPropertyNames such as
			' "s_SeedID", because only the unprefixed names are keys.
			Return CType(ht(propertyName), String)

		End Function

	End Class
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ string properties further down, each being the property name with an "s_"
	''' prefix. They have no lookup table of their own.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const SeedID As String = "s_SeedID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const SeedNo As String = "s_SeedNo"
		Public Const PlayersID1 As String = "s_PlayersID1"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"

	End Class
#End Region		
	
#Region "Properties" 
		''' <summary>
		''' The value comes from the base GetString for this column's ColumnNames key. The s_
		''' variant below is the one that turns a null column into an empty string.
		''' </summary>
		Public Overridable Property SeedID As String
			Get
				Return Me.GetString(ColumnNames.SeedID)
			End Get
			Set(value As String)
				' Writes go by column name as well, so the typed property and its s_ twin always
				' touch the same column.
				Me.SetString(ColumnNames.SeedID, value)
			End Set
		End Property

		Public Overridable Property TournamentID As String
			Get
				Return Me.GetString(ColumnNames.TournamentID)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.TournamentID, value)
			End Set
		End Property

		Public Overridable Property Events As String
			Get
				Return Me.GetString(ColumnNames.Events)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.Events, value)
			End Set
		End Property

		Public Overridable Property ID As String
			Get
				Return Me.GetString(ColumnNames.ID)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.ID, value)
			End Set
		End Property

		Public Overridable Property SeedNo As String
			Get
				Return Me.GetString(ColumnNames.SeedNo)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.SeedNo, value)
			End Set
		End Property

		''' <summary>
		''' The first player's ID is spelled PlayersID1 and the second's is PlayerID2. Every
		''' constant, property and clause member uses each spelling exactly, so string keys built by
		''' hand must match it.
		''' </summary>
		Public Overridable Property PlayersID1 As String
			Get
				Return Me.GetString(ColumnNames.PlayersID1)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.PlayersID1, value)
			End Set
		End Property

		Public Overridable Property PlayerName1 As String
			Get
				Return Me.GetString(ColumnNames.PlayerName1)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.PlayerName1, value)
			End Set
		End Property

		Public Overridable Property CountryID1 As String
			Get
				Return Me.GetString(ColumnNames.CountryID1)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.CountryID1, value)
			End Set
		End Property

		Public Overridable Property CountryName1 As String
			Get
				Return Me.GetString(ColumnNames.CountryName1)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.CountryName1, value)
			End Set
		End Property

		Public Overridable Property CountryCode1 As String
			Get
				Return Me.GetString(ColumnNames.CountryCode1)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.CountryCode1, value)
			End Set
		End Property

		Public Overridable Property PlayerID2 As String
			Get
				Return Me.GetString(ColumnNames.PlayerID2)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.PlayerID2, value)
			End Set
		End Property

		Public Overridable Property PlayerName2 As String
			Get
				Return Me.GetString(ColumnNames.PlayerName2)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.PlayerName2, value)
			End Set
		End Property

		Public Overridable Property CountryID2 As String
			Get
				Return Me.GetString(ColumnNames.CountryID2)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.CountryID2, value)
			End Set
		End Property

		Public Overridable Property CountryName2 As String
			Get
				Return Me.GetString(ColumnNames.CountryName2)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.CountryName2, value)
			End Set
		End Property

		Public Overridable Property CountryCode2 As String
			Get
				Return Me.GetString(ColumnNames.CountryCode2)
			End Get
			Set(value As String)
				Me.SetString(ColumnNames.CountryCode2, value)
			End Set
		End Property


#End Region  
	
#Region "String Properties" 

		''' <summary>
		''' String twin of SeedID. A null column is shown as String.Empty, and an empty string
		''' written here stores null rather than an empty value.
		''' </summary>
		Public Overridable Property s_SeedID As String
			Get
				' The null check comes first, so GetStringAsString is only reached for a column
				' that holds a value.
				If Me.IsColumnNull(ColumnNames.SeedID) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.SeedID)
				End If
			End Get
			Set
				' In VB, comparing with = against String.Empty is also True when value is Nothing,
				' so assigning Nothing nulls the column too. An empty string therefore can never
				' be stored through this property: write "", read back "", but the column holds
				' null.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.SeedID)
				Else
					' The result of SetStringAsString is assigned through the typed SeedID
					' property, so the final store goes through SetString just as a direct
					' assignment to SeedID would.
					Me.SeedID = Me.SetStringAsString(ColumnNames.SeedID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_TournamentID As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.TournamentID)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					Me.TournamentID = Me.SetStringAsString(ColumnNames.TournamentID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_Events As String
			Get
				If Me.IsColumnNull(ColumnNames.Events) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.Events)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Events)
				Else
					Me.Events = Me.SetStringAsString(ColumnNames.Events, value)
				End If
			End Set
		End Property

		Public Overridable Property s_ID As String
			Get
				If Me.IsColumnNull(ColumnNames.ID) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.ID)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.ID)
				Else
					Me.ID = Me.SetStringAsString(ColumnNames.ID, value)
				End If
			End Set
		End Property

		''' <summary>
		''' Example: s_SeedNo = "4" stores "4" through SeedNo. s_SeedNo = "" sets the column to
		''' null, and a later read of s_SeedNo returns "" from the null check.
		''' </summary>
		Public Overridable Property s_SeedNo As String
			Get
				If Me.IsColumnNull(ColumnNames.SeedNo) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.SeedNo)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.SeedNo)
				Else
					Me.SeedNo = Me.SetStringAsString(ColumnNames.SeedNo, value)
				End If
			End Set
		End Property

		''' <summary>
		''' This twin wraps PlayersID1. The second player's twin further down is s_PlayerID2,
		''' following the same spelling split as the columns.
		''' </summary>
		Public Overridable Property s_PlayersID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayersID1) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.PlayersID1)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayersID1)
				Else
					Me.PlayersID1 = Me.SetStringAsString(ColumnNames.PlayersID1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName1) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.PlayerName1)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName1)
				Else
					Me.PlayerName1 = Me.SetStringAsString(ColumnNames.PlayerName1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.CountryID1)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID1)
				Else
					Me.CountryID1 = Me.SetStringAsString(ColumnNames.CountryID1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName1) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.CountryName1)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName1)
				Else
					Me.CountryName1 = Me.SetStringAsString(ColumnNames.CountryName1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryCode1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode1) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.CountryCode1)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode1)
				Else
					Me.CountryCode1 = Me.SetStringAsString(ColumnNames.CountryCode1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID2) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.PlayerID2)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID2)
				Else
					Me.PlayerID2 = Me.SetStringAsString(ColumnNames.PlayerID2, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName2 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName2) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.PlayerName2)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName2)
				Else
					Me.PlayerName2 = Me.SetStringAsString(ColumnNames.PlayerName2, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.CountryID2)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID2)
				Else
					Me.CountryID2 = Me.SetStringAsString(ColumnNames.CountryID2, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName2) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.CountryName2)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName2)
				Else
					Me.CountryName2 = Me.SetStringAsString(ColumnNames.CountryName2, value)
				End If
			End Set
		End Property

		''' <summary>
		''' Last of the fifteen string twins. Each one follows the same null-to-empty and
		''' empty-to-null rule on its own column.
		''' </summary>
		Public Overridable Property s_CountryCode2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode2) Then
					Return String.Empty
				Else
					Return Me.GetStringAsString(ColumnNames.CountryCode2)
				End If
			End Get
			Set
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode2)
				Else
					Me.CountryCode2 = Me.SetStringAsString(ColumnNames.CountryCode2, value)
				End If
			End Set
		End Property


#End Region  	

#Region "Where Clause"
	''' <summary>
	''' Builds filters for the entity's query. Each column appears twice: a cached property on this
	''' class that adds its condition once and returns the same object afterwards, and an uncached
	''' one on TearOff that adds a new condition every time it is read.
	''' </summary>
	Public Class WhereClause

		''' <summary>
		''' The entity whose Query collects the parameters. It is set once per clause and typed as
		''' the base BusinessEntity, since only its Query is used.
		''' </summary>
		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' One tear-off object per clause, created on first use and kept until FlushData drops the
		''' whole clause.
		''' </summary>
		Public ReadOnly Property TearOff() As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = New TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

#Region "TearOff's"
		''' <summary>
		''' Each property read here builds a new equality parameter and adds it to the query.
		''' Reading TearOff.SeedNo twice therefore puts two SeedNo conditions on the same load, for
		''' example two separate bounds once each gets its own value.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub


			Public ReadOnly Property SeedID() As MyGeneration.dOOdads.WhereParameter
				Get
					' The operand starts as Equal. The parameter carries a fresh SQLite parameter
					' from the Parameters factory, named after the column.
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.SeedID, Parameters.SeedID, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					' The condition enters the query when the property is read, not when a value
					' is later set on it.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Events, Parameters.Events, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.ID, Parameters.ID, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property SeedNo() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.SeedNo, Parameters.SeedNo, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayersID1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayersID1, Parameters.PlayersID1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2() As MyGeneration.dOOdads.WhereParameter
				Get
					' Same build-add-return sequence as every tear-off property above; each read
					' of CountryCode2 adds one more condition.
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference to the owning clause, used to reach its private _entity, which a
			''' nested class may read.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Cached form. The first read adds a SeedID condition through TearOff, and later reads
		''' return that same object, so Where.SeedID can be configured over several statements
		''' without adding duplicates.
		''' </summary>
		Public ReadOnly Property SeedID() As MyGeneration.dOOdads.WhereParameter 
			Get
				' The cache is empty only after construction or after WhereClauseReset, and only
				' then is a new parameter added to the query.
				If _SeedID_W Is Nothing Then
					_SeedID_W = TearOff.SeedID
				End If
				Return _SeedID_W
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

		Public ReadOnly Property Events() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
			End Get
		End Property

		Public ReadOnly Property ID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property SeedNo() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _SeedNo_W Is Nothing Then
					_SeedNo_W = TearOff.SeedNo
				End If
				Return _SeedNo_W
			End Get
		End Property

		Public ReadOnly Property PlayersID1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayersID1_W Is Nothing Then
					_PlayersID1_W = TearOff.PlayersID1
				End If
				Return _PlayersID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryName1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryName1_W Is Nothing Then
					_CountryName1_W = TearOff.CountryName1
				End If
				Return _CountryName1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode1_W Is Nothing Then
					_CountryCode1_W = TearOff.CountryCode1
				End If
				Return _CountryCode1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryName2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryName2_W Is Nothing Then
					_CountryName2_W = TearOff.CountryName2
				End If
				Return _CountryName2_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property


		''' <summary>
		''' Both halves are needed. Clearing only the caches would leave the old conditions in the
		''' query. Flushing only the query would leave these properties handing back parameters the
		''' query no longer holds, so changes to them would not reach the next load.
		''' </summary>
		Public Sub WhereClauseReset()

			_SeedID_W = Nothing
			_TournamentID_W = Nothing
			_Events_W = Nothing
			_ID_W = Nothing
			_SeedNo_W = Nothing
			_PlayersID1_W = Nothing
			_PlayerName1_W = Nothing
			_CountryID1_W = Nothing
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_PlayerID2_W = Nothing
			_PlayerName2_W = Nothing
			_CountryID2_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
				' Flushes the entity's whole where list, including conditions added through
				' TearOff and not only those cached here.
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' One cache field per cached property. Nothing means the condition has not been added
		''' since the clause was created or last reset.
		''' </summary>
		Private _SeedID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _TournamentID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Events_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _ID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _SeedNo_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayersID1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerName1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryName1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerID2_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerName2_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID2_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryName2_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode2_W As MyGeneration.dOOdads.WhereParameter = Nothing


		Private _entity As MyGeneration.dOOdads.BusinessEntity
		''' <summary>
		''' Created lazily by the TearOff property and left in place by WhereClauseReset, since it
		''' holds no conditions itself.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
		
	End Class

    ''' <summary>
    ''' Lazily creates the where clause for this entity. The same object is returned until FlushData
    ''' sets the field back to Nothing.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If Me._whereClause Is Nothing Then
                Me._whereClause = New WhereClause(Me)
            End If

            Return Me._whereClause
        End Get
    End Property

    ''' <summary>
    ''' Shared between the Where property, which fills it, and FlushData, which clears it.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
	''' <summary>
	''' Aggregate counterpart of WhereClause with the same two-level design. Cached properties add
	''' one aggregate parameter per column, and TearOff adds a new one on every read.
	''' </summary>
	Public Class AggregateClause

		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' One tear-off per aggregate clause, created on first use and dropped only with the clause
		''' itself.
		''' </summary>
		Public ReadOnly Property TearOff() As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = New TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read builds an AggregateParameter for the column with its own SQLite parameter and
		''' adds it to the entity's aggregate list, so reading the same property twice adds two
		''' entries.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub


		Public ReadOnly Property SeedID() As MyGeneration.dOOdads.AggregateParameter
			Get
				' Only the column name and its parameter are passed. No aggregate function or
				' operand is given at construction, unlike the Equal operand on where parameters.
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.SeedID, Parameters.SeedID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Events() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Events, Parameters.Events)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ID() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.ID, Parameters.ID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property SeedNo() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.SeedNo, Parameters.SeedNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayersID1() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayersID1, Parameters.PlayersID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName1() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID1() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryID1, Parameters.CountryID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName1() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryName1, Parameters.CountryName1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID2() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName2() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryName2, Parameters.CountryName2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Back-reference to the owning clause, used to reach its private _entity from the
			''' nested class.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Add-once cache as in WhereClause. The first read adds the SeedID aggregate, and later
		''' reads return that same object until AggregateClauseReset.
		''' </summary>
		Public ReadOnly Property SeedID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _SeedID_W Is Nothing Then
					_SeedID_W = TearOff.SeedID
				End If
				Return _SeedID_W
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

		Public ReadOnly Property Events() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
			End Get
		End Property

		Public ReadOnly Property ID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property SeedNo() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _SeedNo_W Is Nothing Then
					_SeedNo_W = TearOff.SeedNo
				End If
				Return _SeedNo_W
			End Get
		End Property

		Public ReadOnly Property PlayersID1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayersID1_W Is Nothing Then
					_PlayersID1_W = TearOff.PlayersID1
				End If
				Return _PlayersID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryName1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryName1_W Is Nothing Then
					_CountryName1_W = TearOff.CountryName1
				End If
				Return _CountryName1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryCode1_W Is Nothing Then
					_CountryCode1_W = TearOff.CountryCode1
				End If
				Return _CountryCode1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryName2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryName2_W Is Nothing Then
					_CountryName2_W = TearOff.CountryName2
				End If
				Return _CountryName2_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					' Last cached aggregate property; like the others, it calls TearOff only when
					' its field is Nothing.
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property


		''' <summary>
		''' Pairs cache clearing with flushing the query's aggregate list, for the same reason as
		''' WhereClauseReset: the properties and the query stay in step.
		''' </summary>
		Public Sub AggregateClauseReset()

		_SeedID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_SeedNo_W = Nothing
		_PlayersID1_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_PlayerID2_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
			' Flushes every aggregate parameter on the query, including ones added through TearOff
			' that were never cached here.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Each field stays Nothing until the first read after construction or reset.
		''' </summary>
		Private _SeedID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _TournamentID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Events_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _ID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _SeedNo_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayersID1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerName1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryName1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerID2_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerName2_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID2_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryName2_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode2_W As MyGeneration.dOOdads.AggregateParameter = Nothing


		''' <summary>
		''' The same entity whose Query receives every aggregate parameter built by this clause and
		''' its tear-off.
		''' </summary>
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		Private _tearOff As TearOffAggregateParameter
	
	End Class


	''' <summary>
	''' Give access to the Aggregate Clause to Sum(), Avg(), Min(), etc.
	''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            ' Lazy creation, undone by FlushData, which sets the field back to Nothing.
            If Me._aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If

            Return _aggregateClause
        End Get
    End Property

    ''' <summary>
    ''' Filled by Aggregate and cleared by FlushData.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing

#End Region	

    ''' <summary>
    ''' Returns Nothing instead of a command, so this class supplies no SQL for inserting rows into
    ''' the view.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As System.Data.IDbCommand
        Return Nothing
    End Function
    ''' <summary>
    ''' Likewise, no update command is built for the view.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As System.Data.IDbCommand
        Return Nothing
    End Function
    ''' <summary>
    ''' Likewise for deletes. All three write-command overrides return Nothing, and this class
    ''' defines rows only for loading and querying.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As System.Data.IDbCommand
        Return Nothing
    End Function

End Class
