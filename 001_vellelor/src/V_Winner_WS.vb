' Maps the V_Winner_WS query source onto a dOOdads SQLite entity with twelve columns. It gives
' each column a typed accessor, a string accessor and builders for filtered and aggregate queries.
' Callers add conditions through Where or Aggregate, whose per-column parameters are registered on
' the entity's shared Query, and then call LoadAll to run the query. Each parameter takes its name
' and DbType from the nested ColumnNames and Parameters classes. FlushData and the two Reset
' methods drop cached clause state, so the next query starts from new parameter objects.
Imports System.Text
Imports System.Data.SqlTypes

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

'''<Summary>
''' This the the base class for V_Winner_WS
'''</Summary>
Public Class V_Winner_WS
	Inherits SQLiteEntity

	''' <summary>
	''' Created on the first read of Where and set back to Nothing by FlushData; holds the
	''' per-column where parameters this entity has already added to Query.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	''' <summary>
	''' Created on the first read of Aggregate and set back to Nothing by FlushData; holds the
	''' per-column aggregate parameters already added to Query.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing

	''' <summary>
	''' The query source and the mapping name are the same V_Winner_WS name, so reads and column
	''' mapping both point at one object.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Winner_WS"
		Me.MappingName = "V_Winner_WS"
	End Sub

	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' The clause fields are cleared before the base flush. The next Where or Aggregate read then
	''' builds a new clause with empty caches, instead of returning parameters that were cached for
	''' the earlier query.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' Runs the query built on Query and passes "AND" as the conjunction that joins the where
	''' parameters added through Where. The Boolean it returns comes straight from the base Load.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

#Region "Where Clause"
    ''' <summary>
    ''' Keeps one cached WhereParameter per column for the entity passed to the constructor. The
    ''' first read of a column property creates the parameter and registers it on that entity's
    ''' Query, and later reads return the same object.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' The tear-off is created once per clause and then reused. Unlike the clause's own column
		''' properties, it caches nothing per column.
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
		''' Each property here builds a new WhereParameter with the Equal operand and adds it to the
		''' entity's Query on every read. Reading TearOff.MatchID twice therefore registers two
		''' MatchID conditions, which is the way to put the same column into the query more than
		''' once.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

	
			''' <summary>
			''' The SQLiteParameter comes fresh from Parameters.TournamentID and is typed Int64, so
			''' each condition carries its own value holder.
			''' </summary>
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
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

			''' <summary>
			''' Round is matched through a String-typed parameter, unlike the Int64 ID columns
			''' around it.
			''' </summary>
			Public ReadOnly Property Round() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Matches on ID1 through an Int64 parameter; ID2 below follows the same pattern for
			''' the second side.
			''' </summary>
			Public ReadOnly Property ID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' PlayerName1, CountryName1 and CountryCode1 each use a String-typed parameter named
			''' after their column.
			''' </summary>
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

			''' <summary>
			''' WinID is matched as Int64, like TournamentID, MatchID, ID1 and ID2.
			''' </summary>
			Public ReadOnly Property WinID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Set once by the constructor; it gives every property access to the clause's entity
			''' and, through it, to Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Caches the first TearOff.TournamentID result, so repeated reads of Where.TournamentID
		''' add the condition to Query only once. For example, reading it three times leaves one
		''' TournamentID parameter registered, and all three reads return the same object.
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

		''' <summary>
		''' Same caching pattern as TournamentID. The cached Round parameter keeps its String type,
		''' so a value set on it is compared as text.
		''' </summary>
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

		''' <summary>
		''' The cached WinID parameter lasts until WhereClauseReset or FlushData clears it. After
		''' that, the next read creates and registers a new one.
		''' </summary>
		Public ReadOnly Property WinID() As WhereParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' Per-column caches that the properties above fill lazily. Nothing means this clause has
		''' not yet added a parameter for that column to Query.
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
		''' Clears every cache and then empties Query's where parameters, so the cached objects and
		''' Query stay in step. Clearing only the caches would leave old conditions on Query that
		''' the clause no longer tracks. Clearing only Query would let a property return a parameter
		''' that Query no longer holds.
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
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives every parameter built by this clause and by its
		''' tear-off.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

	''' <summary>
	''' Built on the first read with this entity as its owner. FlushData sets it back to Nothing, so
	''' a later read starts with empty caches.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If

			Return _whereClause
		End Get
	End Property

	
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Works like WhereClause but for aggregates: it keeps one cached AggregateParameter per column
    ''' and registers it on the entity's Query through AddAggregateParameter on the first read.
    ''' </summary>
    Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Created once per aggregate clause and reused, like the where tear-off.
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
		''' Every read builds a new AggregateParameter from the column name and its typed
		''' SQLiteParameter and adds it to Query, so repeated reads add repeated aggregate entries.
		''' Unlike the where tear-off, no operand is passed here.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

	
			''' <summary>
			''' The aggregate for TournamentID carries an Int64 parameter from
			''' Parameters.TournamentID.
			''' </summary>
			Public ReadOnly Property TournamentID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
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

			''' <summary>
			''' Round's aggregate carries a String-typed parameter, unlike the ID columns.
			''' </summary>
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


			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Reading Aggregate.TournamentID twice registers one aggregate entry, because the first
		''' tear-off result is kept in _TournamentID_W and returned from then on.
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

		''' <summary>
		''' The cached WinID aggregate lasts until AggregateClauseReset or FlushData drops it.
		''' </summary>
		Public ReadOnly Property WinID() As AggregateParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' Each stays Nothing until its matching property is first read; AggregateClauseReset
		''' returns all of them to Nothing.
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

		''' <summary>
		''' Clears the cached aggregate parameters and then flushes Query's aggregate parameters, so
		''' the clause caches and Query's aggregate list are emptied together and a later read
		''' registers a new entry.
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
		''' The entity whose Query collects the aggregate parameters built here.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

	''' <summary>
	''' Built lazily with this entity as its owner, the same way as Where, and reset to Nothing by
	''' FlushData.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If

			Return _aggregateClause
		End Get
	End Property

	
#End Region	

	''' <summary>
	''' Returns Nothing, as the update and delete overrides below also do, so this class supplies no
	''' command for writing rows back to V_Winner_WS.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
    	return Nothing
	End Function

	Protected Overrides Function GetUpdateCommand() As IDbCommand
    	return Nothing
	End Function

	Protected Overrides Function GetDeleteCommand() As IDbCommand
    	return Nothing
	End Function

#Region "Parameters"
	''' <summary>
	''' Builds SQLite parameters named after their columns. Each shared property returns a new
	''' instance on every call, so no two where or aggregate parameters share one object. ID columns
	''' use DbType.Int64 and text columns use DbType.String, matching the Long and String properties
	''' below.
	''' </summary>
	Protected class Parameters

		Public Shared ReadOnly Property TournamentID() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchID() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Round() As SQLiteParameter
			Get
				' Round is typed String here, which matches the String Round property rather than
				' the Long ID properties.
				Return New SQLiteParameter(ColumnNames.Round, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinID() As SQLiteParameter
			Get
				' WinID uses Int64, like the other four ID columns.
				Return New SQLiteParameter(ColumnNames.WinID, DbType.Int64)
			End Get
		End Property

	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' Column names as they appear in the query source. ToPropertyName maps them to the matching
	''' PropertyNames entry.
	''' </summary>
	Public class ColumnNames
		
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
		''' Looks the column name up in a shared Hashtable that is filled on the first call. Every
		''' column name here equals its property name, so ToPropertyName("WinID") returns "WinID".
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is built only once and then shared by all later calls and all instances.
			If ht Is Nothing Then
				ht = new Hashtable
				
				ht(TournamentID) = V_Winner_WS.PropertyNames.TournamentID
				ht(MatchID) = V_Winner_WS.PropertyNames.MatchID
				ht(Round) = V_Winner_WS.PropertyNames.Round
				ht(ID1) = V_Winner_WS.PropertyNames.ID1
				ht(PlayerName1) = V_Winner_WS.PropertyNames.PlayerName1
				ht(CountryName1) = V_Winner_WS.PropertyNames.CountryName1
				ht(CountryCode1) = V_Winner_WS.PropertyNames.CountryCode1
				ht(ID2) = V_Winner_WS.PropertyNames.ID2
				ht(PlayerName2) = V_Winner_WS.PropertyNames.PlayerName2
				ht(CountryName2) = V_Winner_WS.PropertyNames.CountryName2
				ht(CountryCode2) = V_Winner_WS.PropertyNames.CountryCode2
				ht(WinID) = V_Winner_WS.PropertyNames.WinID

			End If
			
			' A name that is not in the table, or that differs only in letter case such as
			' "winid", finds no entry, and CType then yields Nothing instead of throwing.
			Return CType(ht(columnName), string)

  		End Function

		''' <summary>
		''' Shared lazy cache for ToPropertyName; it stays Nothing until the first lookup.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Property names of this entity. ToColumnName maps them back to column names.
	''' </summary>
	Public class PropertyNames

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
		''' Does the reverse lookup of ToPropertyName through its own shared Hashtable, filled on
		''' the first call. Each entry maps a name to an identical string, so a known name comes
		''' back unchanged.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
				ht = new Hashtable
				
				ht(TournamentID) = V_Winner_WS.ColumnNames.TournamentID
				ht(MatchID) = V_Winner_WS.ColumnNames.MatchID
				ht(Round) = V_Winner_WS.ColumnNames.Round
				ht(ID1) = V_Winner_WS.ColumnNames.ID1
				ht(PlayerName1) = V_Winner_WS.ColumnNames.PlayerName1
				ht(CountryName1) = V_Winner_WS.ColumnNames.CountryName1
				ht(CountryCode1) = V_Winner_WS.ColumnNames.CountryCode1
				ht(ID2) = V_Winner_WS.ColumnNames.ID2
				ht(PlayerName2) = V_Winner_WS.ColumnNames.PlayerName2
				ht(CountryName2) = V_Winner_WS.ColumnNames.CountryName2
				ht(CountryCode2) = V_Winner_WS.ColumnNames.CountryCode2
				ht(WinID) = V_Winner_WS.ColumnNames.WinID

			End If
			
			' An unknown property name returns Nothing, because a missing Hashtable key yields
			' Nothing.
			Return CType(ht(propertyName), string)

  		End Function

		''' <summary>
		''' Separate from ColumnNames.ht, so each direction builds its own table on first use.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the string properties further down. Each one is the property name with an "s_"
	''' prefix, for example "s_WinID" for WinID.
	''' </summary>
	Public class StringPropertyNames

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
#End Region		

#Region "Properties" 
		''' <summary>
		''' No field of this class holds the value. The base GetLong and SetLong read and write it
		''' under the TournamentID column name in the entity's current row.
		''' </summary>
		Public Overridable Property TournamentID As Long
			Get
				Return MyBase.GetLong(ColumnNames.TournamentID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.TournamentID, Value)
			End Set
		End Property

		Public Overridable Property MatchID As Long
			Get
				Return MyBase.GetLong(ColumnNames.MatchID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.MatchID, Value)
			End Set
		End Property

		''' <summary>
		''' Round is read and written through the base GetString and SetString, so it stays text end
		''' to end.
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
		''' ID1 and ID2 identify the two sides and are stored as Long through GetLong and SetLong.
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
		''' The player and country properties for both sides go through GetString and SetString
		''' under their own column names.
		''' </summary>
		Public Overridable Property PlayerName1 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName1, Value)
			End Set
		End Property

		Public Overridable Property CountryName1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName1, Value)
			End Set
		End Property

		Public Overridable Property CountryCode1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode1, Value)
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

		Public Overridable Property PlayerName2 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName2, Value)
			End Set
		End Property

		Public Overridable Property CountryName2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName2, Value)
			End Set
		End Property

		Public Overridable Property CountryCode2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode2, Value)
			End Set
		End Property

		''' <summary>
		''' WinID is held as Long, like the other ID columns.
		''' </summary>
		Public Overridable Property WinID As Long
			Get
				Return MyBase.GetLong(ColumnNames.WinID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.WinID, Value)
			End Set
		End Property


#End Region	

#Region "String Properties" 

		''' <summary>
		''' The getter returns String.Empty for a null column and otherwise the base's string form
		''' of the Long. Callers such as bound text fields therefore never receive Nothing from it.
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
				' VB's string = treats Nothing as equal to String.Empty, so assigning either "" or
				' Nothing sets the column to null. A value of " " is not empty and goes to the
				' conversion branch.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					' The base SetLongAsString converts the text, and its Long result is then
					' written through the TournamentID property, so the column ends up set through
					' SetLong.
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
				End If
			End Set

		End Property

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

		''' <summary>
		''' The text columns use GetStringAsString and SetStringAsString in place of the Long
		''' versions. An empty string is still stored as null rather than as "".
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
					' The converted text is written back through the Round property, which ends in
					' SetString.
					Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
				End If
			End Set

		End Property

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

		''' <summary>
		''' Example: setting s_WinID to "" makes the column null, so the getter then returns
		''' String.Empty. Setting any other text sends it through SetLongAsString and stores the
		''' result via WinID.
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


End Class
