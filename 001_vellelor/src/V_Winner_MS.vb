' Maps rows of the SQLite view V_Winner_MS into a dOOdads entity that can be filtered and loaded
' but supplies no insert, update or delete command. Each of the twelve columns is exposed three
' ways: as a typed property over the current row, as an s_ string property that turns an empty
' string into a null, and as named constants in ColumnNames, PropertyNames and
' StringPropertyNames. Filters are built through Where and Aggregate, whose per-column properties
' create a parameter once, register it on the entity's Query and cache it. Callers set values on
' those parameters and then call LoadAll, which loads with the where conditions joined by AND.
' FlushData drops both clause objects, and the Reset methods clear the cached parameters together
' with the ones registered on the Query.
#Region "Namespace Bindings"
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Finisar.SQLite
Imports MyGeneration.dOOdads
#End Region

''' <summary>
''' The entity reads from a view, so the three command overrides below return Nothing and only the
''' query side of the base class is given anything to work with.
''' </summary>
Public Class V_Winner_MS
	Inherits MyGeneration.dOOdads.SQLiteEntity

#Region "ViewQuery"
	''' <summary>
	''' No insert command is built for this entity, so there is no SQL here for writing new rows
	''' back to V_Winner_MS.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' No update command is built either, so changes made through the setters below have no UPDATE
	''' statement of this entity's own.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' No delete command is built, which completes the read-only treatment of the view.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function
#End Region

#Region "Where Clause"
	''' <summary>
	''' Builds equality filters for this entity. Each column property hands back one cached
	''' WhereParameter that is already registered on the entity's Query, so a caller only sets its
	''' value before loading.
	''' </summary>
	Public Class WhereClause

		''' <summary>
		''' The entity is kept so every parameter created here can be added to that entity's Query,
		''' which is where LoadAll reads the conditions from.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Created once per clause and reused. Unlike the cached column properties below, each
		''' access to one of its members adds a fresh condition, so TearOff is the route for putting
		''' two conditions on the same column.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Both halves are needed. Clearing only the fields would leave the old conditions
		''' registered on the Query, so they would still filter the next load. Flushing only the
		''' Query would leave cached parameters that are no longer registered, so setting their
		''' values would silently have no effect.
		''' </summary>
		Public Sub WhereClauseReset()

			_TournamentID_W = Nothing
			_MatchID_W = Nothing
			_Round_W = Nothing
			_ID1_W = Nothing
			_PlayerName1_W = Nothing
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_ID2_W = Nothing
			_PlayerName2_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
			_WinID_W = Nothing
				' Runs after the fields are cleared, so the next column access creates a new
				' parameter and registers it on the now-empty list.
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The first access creates and registers the parameter through TearOff, and later accesses
		''' return that same object. For example, setting Where.TournamentID.Value to 3 and then to
		''' 7 changes one condition to 7 rather than adding a second one. The other eleven column
		''' properties follow the same pattern.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter
			Get 
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property MatchID() As WhereParameter
			Get 
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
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

		Public ReadOnly Property PlayerName1() As WhereParameter
			Get 
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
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

		Public ReadOnly Property ID2() As WhereParameter
			Get 
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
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

		Public ReadOnly Property WinID() As WhereParameter
			Get 
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' The twelve fields hold the cached parameters, one per column. Nothing means the column
		''' has no condition yet, or that it was cleared by WhereClauseReset.
		''' </summary>
		Private _TournamentID_W As WhereParameter = Nothing
		Private _MatchID_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _CountryName1_W As WhereParameter = Nothing
		Private _CountryCode1_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing
		Private _CountryName2_W As WhereParameter = Nothing
		Private _CountryCode2_W As WhereParameter = Nothing
		Private _WinID_W As WhereParameter = Nothing

		''' <summary>
		''' This is the entity whose Query receives every parameter created by this clause and its
		''' TearOff.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
	
		''' <summary>
		''' Each getter builds a new WhereParameter with the Equal operand and registers it
		''' immediately. Two reads of the same property therefore leave two separate conditions on
		''' that column in the Query.
		''' </summary>
		Public Class TearOffWhereParameter

			''' <summary>
			''' Holds the owning clause so the getters can reach its private _entity, which nested
			''' classes are allowed to read.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					' Parameters.TournamentID returns a new SQLiteParameter on every call, so each
					' condition gets its own parameter object, typed Int64 to match the Long data
					' property.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					' The parameter is registered before it is returned, so it takes part in the
					' next load even if the caller never sets a value on it.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Round() As WhereParameter
				Get
					' Round is a text column, so its parameter is typed String. This is the only
					' difference from the numeric getters around it.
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

			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property WinID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' This is the clause whose entity the getters register on. It is set once in the
			''' constructor.
			''' </summary>
			Private _clause as WhereClause
		End Class
	End Class
#End Region	

#Region "Aggregate Clause"
	''' <summary>
	''' Mirrors WhereClause for aggregate parameters. Each column property creates, registers and
	''' caches one AggregateParameter on the entity's Query.
	''' </summary>
	Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Created once and reused. Each member access adds a new aggregate parameter, whereas the
		''' cached properties below add one per column at most.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Clears the cached aggregate parameters and flushes the ones registered on the Query. The
		''' two steps must go together for the same reason as in WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		_TournamentID_W = Nothing
		_MatchID_W = Nothing
		_Round_W = Nothing
		_ID1_W = Nothing
		_PlayerName1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_ID2_W = Nothing
		_PlayerName2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
		_WinID_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The first access registers a new aggregate parameter through TearOff, and later accesses
		''' return that same object until AggregateClauseReset runs. The other column properties
		''' work the same way.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter
			Get 
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property MatchID() As AggregateParameter
			Get 
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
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

		Public ReadOnly Property PlayerName1() As AggregateParameter
			Get 
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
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

		Public ReadOnly Property ID2() As AggregateParameter
			Get 
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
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

		Public ReadOnly Property WinID() As AggregateParameter
			Get 
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' The twelve fields are typed AggregateParameter but keep the _W suffix used by the where
		''' fields. Nothing means the column has no aggregate parameter yet.
		''' </summary>
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _MatchID_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _CountryName1_W As AggregateParameter = Nothing
		Private _CountryCode1_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _CountryName2_W As AggregateParameter = Nothing
		Private _CountryCode2_W As AggregateParameter = Nothing
		Private _WinID_W As AggregateParameter = Nothing

		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
	
		''' <summary>
		''' Each getter builds a fresh AggregateParameter from the column name and a new typed
		''' SQLiteParameter and registers it. No operand is passed, unlike the where version.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property TournamentID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					' The parameter is added to the same entity Query that LoadAll uses, so it
					' applies to the next load.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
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

			Public ReadOnly Property PlayerName1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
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

			Public ReadOnly Property ID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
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

			Public ReadOnly Property WinID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinID, Parameters.WinID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' This is the owning clause, used to reach its entity's Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
	End Class
#End Region	

#Region "Constructors"
	''' <summary>
	''' Instantiate a new V_Winner_MS
	''' </summary>
	Public Sub New() 
		' The base constructor runs first, so the two names below are set on an initialised
		' entity.
		MyBase.New()
		' QuerySource names the view that loads read from.
		Me.QuerySource = "V_Winner_MS"
		' MappingName is set to the same view name as QuerySource.
		Me.MappingName = "V_Winner_MS"
	End Sub
	
#End Region
	
#Region "Standard Methods"
	''' <summary>
	''' Only defers to the base class, which is where any new-row handling happens.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
		
	End Sub
	
	''' <summary>
	''' Dropping the clause objects before the base flush means the next Where or Aggregate access
	''' builds new clauses with empty caches, instead of handing back parameters cached before the
	''' flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
	''' <summary>
	''' Despite the name, the load uses whatever where parameters are registered on the Query,
	''' joined by AND. Calling Where.WhereClauseReset first clears those conditions.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		' The string passed to Load is the conjunction placed between the registered where
		' conditions.
		Return MyBase.Query.Load("AND")
					
	End Function
	
#End Region

#Region "Data Properties"
#Region "TournamentID"
	''' <summary>
	''' The typed properties read and write the current row by column name through the base class.
	''' The eight String properties use GetString and SetString, and the four Long properties use
	''' GetLong and SetLong.
	''' </summary>
	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(ByVal value As Long)
			MyBase.SetLong(ColumnNames.TournamentID, value)
		End Set
	End Property
#End Region	

#Region "MatchID"
	Public Overridable Property MatchID As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set(ByVal value As Long)
			MyBase.SetLong(ColumnNames.MatchID, value)
		End Set
	End Property
#End Region	

#Region "Round"
	''' <summary>
	''' Round holds text, so it goes through GetString and SetString. The other string columns below
	''' follow the same pattern.
	''' </summary>
	Public Overridable Property Round As String
		Get
			Return MyBase.GetString(ColumnNames.Round)
		End Get
		Set(ByVal value As String)
			MyBase.SetString(ColumnNames.Round, value)
		End Set
	End Property
#End Region	

#Region "ID1"
	Public Overridable Property ID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID1)
		End Get
		Set(ByVal value As Long)
			MyBase.SetLong(ColumnNames.ID1, value)
		End Set
	End Property
#End Region	

#Region "PlayerName1"
	Public Overridable Property PlayerName1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1)
		End Get
		Set(ByVal value As String)
			MyBase.SetString(ColumnNames.PlayerName1, value)
		End Set
	End Property
#End Region	

#Region "CountryName1"
	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set(ByVal value As String)
			MyBase.SetString(ColumnNames.CountryName1, value)
		End Set
	End Property
#End Region	

#Region "CountryCode1"
	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set(ByVal value As String)
			MyBase.SetString(ColumnNames.CountryCode1, value)
		End Set
	End Property
#End Region	

#Region "ID2"
	Public Overridable Property ID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID2)
		End Get
		Set(ByVal value As Long)
			MyBase.SetLong(ColumnNames.ID2, value)
		End Set
	End Property
#End Region	

#Region "PlayerName2"
	Public Overridable Property PlayerName2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2)
		End Get
		Set(ByVal value As String)
			MyBase.SetString(ColumnNames.PlayerName2, value)
		End Set
	End Property
#End Region	

#Region "CountryName2"
	Public Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set(ByVal value As String)
			MyBase.SetString(ColumnNames.CountryName2, value)
		End Set
	End Property
#End Region	

#Region "CountryCode2"
	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set(ByVal value As String)
			MyBase.SetString(ColumnNames.CountryCode2, value)
		End Set
	End Property
#End Region	

#Region "WinID"
	Public Overridable Property WinID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinID)
		End Get
		Set(ByVal value As Long)
			MyBase.SetLong(ColumnNames.WinID, value)
		End Set
	End Property
#End Region	


#End Region	

#Region "String Properties"

#Region "s_TournamentID"
	''' <summary>
	''' Gives a string view of the column. A null column reads as an empty string, and the base
	''' class converts a non-null value to text.
	''' </summary>
	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.TournamentID)
			End If
		End Get
		Set(ByVal Value As String)
			' In Visual Basic string comparison, Nothing equals String.Empty, so assigning either
			' one stores a null rather than attempting a conversion.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				' The converted result is assigned through the typed TournamentID property rather
				' than stored directly, so an override of that property also sees the value. For
				' example, assigning "42" ends as TournamentID = 42.
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_MatchID"
	Public Overridable Property s_MatchID As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MatchID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MatchID)
			Else
				Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_Round"
	''' <summary>
	''' Same empty-to-null mapping as the numeric string properties, but the value stays text in
	''' both directions, so an empty Round can only be stored as null through this property.
	''' </summary>
	Public Overridable Property s_Round As String
		Get
			If Me.IsColumnNull(ColumnNames.Round) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Round)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Round)
			Else
				' The result of SetStringAsString passes through the Round setter, so overrides of
				' Round apply here too.
				Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_ID1"
	Public Overridable Property s_ID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.ID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.ID1)
			Else
				Me.ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_PlayerName1"
	Public Overridable Property s_PlayerName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName1)
			Else
				Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_CountryName1"
	Public Overridable Property s_CountryName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName1)
			Else
				Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_CountryCode1"
	Public Overridable Property s_CountryCode1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode1)
			Else
				Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_ID2"
	Public Overridable Property s_ID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.ID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.ID2)
			Else
				Me.ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_PlayerName2"
	Public Overridable Property s_PlayerName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName2)
			Else
				Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_CountryName2"
	Public Overridable Property s_CountryName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_CountryCode2"
	Public Overridable Property s_CountryCode2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode2)
			Else
				Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
		End Set
	End Property
#End Region	

#Region "s_WinID"
	''' <summary>
	''' This is the last string property, and it maps WinID the same way. An empty or Nothing value
	''' gives a null column, and any other value goes through SetLongAsString and then the WinID
	''' setter.
	''' </summary>
	Public Overridable Property s_WinID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WinID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WinID)
			Else
				Me.WinID = MyBase.SetLongAsString(ColumnNames.WinID, Value)
			End If
		End Set
	End Property
#End Region	


#End Region  	

#Region "Where Clause"
    ''' <summary>
    ''' Created on first use and kept until FlushData clears _whereClause, so every condition built
    ''' between loads accumulates on the same clause and Query.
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
	''' Lazily created and cleared the same way as Where, through _aggregateClause.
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
	''' Nothing here means the clause has not been built yet, or that it was dropped by FlushData.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' Each shared property returns a new SQLiteParameter named after its column. The DbType is
	''' Int64 for the Long columns and String for the text columns, matching the data properties.
	''' Because an instance is never shared, two conditions on one column never hold the same
	''' parameter object.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.Int64)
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

		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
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

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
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

		Public Shared ReadOnly Property WinID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinID, DbType.Int64)
			End Get
		End Property

	End Class
	
	''' <summary>
	''' Column names as they appear in the view, used as keys by every accessor and parameter in the
	''' entity.
	''' </summary>
	Public Class ColumnNames
		
		Public Const TournamentID As String = "TournamentID"
		Public Const MatchID As String = "MatchID"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const WinID As String = "WinID"


		''' <summary>
		''' Lookup table built on the first call to ToPropertyName and reused afterwards.
		''' </summary>
		Shared Private ht As Hashtable = Nothing

		''' <summary>
		''' Maps a column name to its property name. The two are identical for every column, so the
		''' table maps each name to itself. A name that is not in the table, including one that
		''' differs only in case, returns Nothing, because Hashtable keys are compared
		''' case-sensitively by default.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String
			If ColumnNames.ht Is Nothing Then
				ColumnNames.ht = new Hashtable
				ColumnNames.ht(ColumnNames.TournamentID) = ColumnNames.TournamentID
				ColumnNames.ht(ColumnNames.MatchID) = ColumnNames.MatchID
				ColumnNames.ht(ColumnNames.Round) = ColumnNames.Round
				ColumnNames.ht(ColumnNames.ID1) = ColumnNames.ID1
				ColumnNames.ht(ColumnNames.PlayerName1) = ColumnNames.PlayerName1
				ColumnNames.ht(ColumnNames.CountryName1) = ColumnNames.CountryName1
				ColumnNames.ht(ColumnNames.CountryCode1) = ColumnNames.CountryCode1
				ColumnNames.ht(ColumnNames.ID2) = ColumnNames.ID2
				ColumnNames.ht(ColumnNames.PlayerName2) = ColumnNames.PlayerName2
				ColumnNames.ht(ColumnNames.CountryName2) = ColumnNames.CountryName2
				ColumnNames.ht(ColumnNames.CountryCode2) = ColumnNames.CountryCode2
				ColumnNames.ht(ColumnNames.WinID) = ColumnNames.WinID
			End If
			Return CType(ColumnNames.ht(columnName), String)
		End Function
	End Class
	
	''' <summary>
	''' Property names of the typed data properties. The twelve names currently equal the column
	''' names.
	''' </summary>
	Public Class PropertyNames
		
		Public Const TournamentID As String = "TournamentID"
		Public Const MatchID As String = "MatchID"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const WinID As String = "WinID"

		''' <summary>
		''' Built on the first call to ToColumnName and kept for later calls.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
		
		''' <summary>
		''' Maps a property name back to its column name. For example, "WinID" returns "WinID",
		''' while an unknown name such as "s_WinID" returns Nothing because string property names
		''' are not entries in the table.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String
			If PropertyNames.ht Is Nothing Then
				PropertyNames.ht = new Hashtable
				PropertyNames.ht(PropertyNames.TournamentID) = PropertyNames.TournamentID
				PropertyNames.ht(PropertyNames.MatchID) = PropertyNames.MatchID
				PropertyNames.ht(PropertyNames.Round) = PropertyNames.Round
				PropertyNames.ht(PropertyNames.ID1) = PropertyNames.ID1
				PropertyNames.ht(PropertyNames.PlayerName1) = PropertyNames.PlayerName1
				PropertyNames.ht(PropertyNames.CountryName1) = PropertyNames.CountryName1
				PropertyNames.ht(PropertyNames.CountryCode1) = PropertyNames.CountryCode1
				PropertyNames.ht(PropertyNames.ID2) = PropertyNames.ID2
				PropertyNames.ht(PropertyNames.PlayerName2) = PropertyNames.PlayerName2
				PropertyNames.ht(PropertyNames.CountryName2) = PropertyNames.CountryName2
				PropertyNames.ht(PropertyNames.CountryCode2) = PropertyNames.CountryCode2
				PropertyNames.ht(PropertyNames.WinID) = PropertyNames.WinID
			End If
			Return CType(PropertyNames.ht(propertyName), String)
		End Function

	End Class
	
	''' <summary>
	''' Names of the s_ string properties, each being the typed property name with the s_ prefix.
	''' There is no lookup function, so mapping one back to a column has to be done by the caller.
	''' </summary>
	Public Class StringPropertyNames
		
		Public Const TournamentID As String = "s_TournamentID"
		Public Const MatchID As String = "s_MatchID"
		Public Const Round As String = "s_Round"
		Public Const ID1 As String = "s_ID1"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const ID2 As String = "s_ID2"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"
		Public Const WinID As String = "s_WinID"

	End Class
	
End Class
