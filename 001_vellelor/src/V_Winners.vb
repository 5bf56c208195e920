' Maps the V_Winners SQLite source onto a dOOdads entity. Typed properties read and write the
' current row's columns by name, and s_ twins turn those values into text and back, with an empty
' string standing for null. Queries are built through Where and Aggregate, each created once per
' entity and bound to it. Their per-column properties pair a ColumnNames constant with a fresh
' SQLiteParameter from Parameters and queue the result on the entity's Query, which LoadAll then
' runs with "AND". FlushData and the two reset methods clear this cached query state, and the
' entity supplies no insert, update or delete command.
Option Strict On
Option Explicit On 

Imports System
Imports System.Data
Imports System.Data.SqlTypes

Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' Inherits SQLiteEntity, whose GetLong/SetLong, GetString/SetString, IsColumnNull, SetColumnNull
''' and Query members every property below relies on; the nested clause classes reach an instance of
''' it through a BusinessEntity reference.
''' </summary>
Public Class V_Winners
    Inherits SQLiteEntity

	''' <summary>
	''' The base class receives the same name as both QuerySource and MappingName; nothing else is
	''' set up here, because the Where and Aggregate clause objects are built lazily on first read.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Winners"
		Me.MappingName = "V_Winners"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Holds one cached WhereParameter per column plus a tear-off factory, and keeps the entity it
    ''' was built for so every parameter it creates lands on that entity's Query.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Unlike WhereClause's own column properties, every read here builds and queues a
        ''' brand-new parameter. A caller can therefore place several conditions on one column:
        ''' reading TearOff.MatchNo twice queues two separate MatchNo conditions that can be given
        ''' different values.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' Keeps the owning clause so the properties can reach its private _entity field, and
            ''' through it the entity's Query.
            ''' </summary>
            Public Sub New(clause As WhereClause)
                Me._clause = clause
            End Sub
		
	
			''' <summary>
			''' Builds an Equal condition on MatchID, typed by the Int64 parameter from Parameters,
			''' and adds it to the query. It returns that same object, so settings made on it
			''' afterwards are seen by the queued condition.
			''' </summary>
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Same pattern as MatchID: Equal operand, Int64 parameter, and one more TournamentID
			''' condition queued on each read.
			''' </summary>
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' GroupName is a text column, so its parameter is typed String; the operand still
			''' defaults to Equal, as for every column here.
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
			''' MatchNo uses an Int64 parameter, like the ID and score columns.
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

			''' <summary>
			''' WinCountryID is queued as its own equality condition, independent of the CountryID1
			''' and CountryID2 conditions.
			''' </summary>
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

			''' <summary>
			''' CountryName1 and CountryName2 are separate text columns, each with its own String
			''' parameter and its own condition.
			''' </summary>
			Public ReadOnly Property CountryName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1, WhereParameter.Operand.Equal)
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


			''' <summary>
			''' Set once by the constructor and never replaced; it is the only link from the
			''' tear-off back to the entity.
			''' </summary>
			Private _clause as WhereClause
        End Class
		
		''' <summary>
		''' Created on first read and then reused. The tear-off holds no per-column state, so
		''' sharing one instance never makes two reads return the same parameter.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffWhereParameter
#End Region	

		''' <summary>
		''' Returns the same WhereParameter on every read until WhereClauseReset. The first read
		''' creates and queues it through TearOff; later reads only return it. Configuring
		''' Where.MatchID across several statements therefore adds just one MatchID condition.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' Cached like MatchID: one TournamentID condition per clause, created on first read.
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
		''' Cached GroupName condition; reading it again after setting it returns the already-queued
		''' object.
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

		Public ReadOnly Property MatchNo() As WhereParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		''' <summary>
		''' CountryID1 and CountryID2 each cache their own condition, so filtering on both adds two
		''' entries to the query.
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
		''' Score columns follow the same cache-then-return pattern as the ID columns.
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

		''' <summary>
		''' Cached PlayType condition, queued only on first read.
		''' </summary>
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

		''' <summary>
		''' Last of the cached properties; all thirteen columns have one.
		''' </summary>
		Public ReadOnly Property CountryName2() As WhereParameter 
			Get
				If _CountryName2_W Is Nothing Then
					_CountryName2_W = TearOff.CountryName2
				End If
				Return _CountryName2_W
			End Get
		End Property

		''' <summary>
		''' One cache slot per column. Nothing means no condition for that column has been queued
		''' through this clause since it was constructed or last reset.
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
		Private _CountryName2_W As WhereParameter = Nothing

			''' <summary>
			''' Clears both halves of the where state together: the caches here and the parameters
			''' already queued on the entity's Query. If only the caches were dropped, the old
			''' conditions would stay queued, and the next read of a cached property would queue a
			''' second condition for the same column.
			''' </summary>
			Public Sub WhereClauseReset()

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
		_CountryName2_W = Nothing
				' Runs after the caches are nulled. The TearOff instance is kept because it holds
				' no column state.
				Me._entity.Query.FlushWhereParameters()

			End Sub
	
        ''' <summary>
        ''' The entity passed in is the one whose Query receives every parameter; the Where property
        ''' passes Me.
        ''' </summary>
        Public Sub New(entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		Private _entity As BusinessEntity
    End Class	

	''' <summary>
	''' Built once per entity and reused, so cached column conditions persist across separate reads
	''' of Where. FlushData discards it, and the next read starts a clause with empty caches.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property
	
	Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates. Cached column properties add one AggregateParameter per
    ''' column, while tear-off reads add a new one each time.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read builds a new AggregateParameter from the column name and its typed parameter
		''' and adds it to the Query's aggregate list. No operand is passed, unlike the where
		''' tear-offs.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
		''' <summary>
		''' The local is named where, but it holds an aggregate parameter and goes to
		''' AddAggregateParameter, not to the where list.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		''' <summary>
		''' Same as MatchID: a new TournamentID aggregate entry is queued on each read.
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

		''' <summary>
		''' CountryID1 aggregate entry, queued fresh on every read of the tear-off.
		''' </summary>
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
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		''' <summary>
		''' WinCountryID aggregate entry; the Int64 parameter type comes from Parameters.
		''' </summary>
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

		''' <summary>
		''' CountryName2 aggregate entry with a String-typed parameter.
		''' </summary>
		Public ReadOnly Property CountryName2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2, Parameters.CountryName2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Set by the constructor; it gives access to the clause's private _entity.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		
		''' <summary>
		''' Lazily created and reused. Each of its properties still produces a new parameter per
		''' read.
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
#End Region	

		''' <summary>
		''' Caches the first MatchID aggregate entry so that repeated reads of Aggregate.MatchID
		''' refer to one queued entry instead of adding more.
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

		''' <summary>
		''' Cached CountryID1 aggregate entry, created through TearOff on first read.
		''' </summary>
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

		''' <summary>
		''' Cached PlayType aggregate entry.
		''' </summary>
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

		Public ReadOnly Property CountryName2() As AggregateParameter 
			Get
				If _CountryName2_W Is Nothing Then
					_CountryName2_W = TearOff.CountryName2
				End If
				Return _CountryName2_W
			End Get
		End Property

		''' <summary>
		''' Nothing in a slot means no aggregate for that column has been queued through this clause
		''' since construction or the last AggregateClauseReset.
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
		Private _CountryName2_W As AggregateParameter = Nothing

			''' <summary>
			''' Nulls every cache slot and then empties the Query's aggregate list, so the caches
			''' and the query stay consistent. Without the flush, a later read would queue a
			''' duplicate aggregate for the same column.
			''' </summary>
			Public Sub AggregateClauseReset()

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
		_CountryName2_W = Nothing
				' Affects only aggregate parameters; queued where conditions are untouched.
				Me._entity.Query.FlushAggregateParameters()

			End Sub
	
        ''' <summary>
        ''' Receives the entity whose Query collects the aggregates; Aggregate passes Me.
        ''' </summary>
        Public Sub New(entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		Private _entity As BusinessEntity
    End Class	

	''' <summary>
	''' Built on first read and reused until FlushData drops it.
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
	''' Returns Nothing, so this entity hands the base class no insert command object; the update
	''' and delete overrides below do the same.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Return Nothing
	
	End Function
	
	''' <summary>
	''' No update command is supplied.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Return Nothing

	End Function

	''' <summary>
	''' No delete command is supplied.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Return Nothing

	End Function

	''' <summary>
	''' Adds nothing beyond the base AddNew; the override only forwards the call.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
					
	End Sub
	
	''' <summary>
	''' Drops both clause objects before delegating, so their cached parameters are forgotten and
	''' the next read of Where or Aggregate builds a fresh clause. Neither reset method is called
	''' here, so whether Query's queued parameters are emptied depends on MyBase.FlushData.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Passes "AND" to Query.Load as the conjunction between any queued where conditions, and
	''' returns Load's Boolean result. Nothing here clears earlier conditions, so call
	''' WhereClauseReset first when every row is wanted.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return MyBase.Query.Load("AND")
	
	End Function

#Region "Parameters"	
	''' <summary>
	''' Every property returns a new SQLiteParameter on each call, named after its column. Eight
	''' numeric columns are typed Int64 and five text columns are typed String. No parameter object
	''' is ever shared between two where or aggregate entries.
	''' </summary>
	Protected class Parameters 
		
		''' <summary>
		''' MatchID is one of the eight Int64 columns, matching the Long type of the MatchID
		''' property.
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

		''' <summary>
		''' GroupName is one of the five String columns, along with Stage, PlayType, CountryName1
		''' and CountryName2.
		''' </summary>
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
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' The score columns are Int64, so their conditions compare numbers rather than text.
		''' </summary>
		Public Shared ReadOnly Property CountryID1Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1Score, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2Score, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property WinCountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinCountryID, DbType.Int64)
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

		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
			End Get
		End Property

	End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' Column names as they appear in the data source. Each constant is spelled the same as its
    ''' PropertyNames counterpart, so both lookup tables map every name to itself.
    ''' </summary>
    Public class ColumnNames
		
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
		Public Const CountryName2 As String = "CountryName2"


		''' <summary>
		''' Builds its table on the first call and keeps it in a Shared field for later calls. The
		''' lookup is case-sensitive: "WinCountryID" yields "WinCountryID", but "wincountryid"
		''' yields Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(columnName As String) As String

			If ht Is  Nothing Then
				
				ht = new Hashtable
				
				ht(MatchID) = PropertyNames.MatchID
				ht(TournamentID) = PropertyNames.TournamentID
				ht(GroupName) = PropertyNames.GroupName
				ht(Stage) = PropertyNames.Stage
				ht(MatchNo) = PropertyNames.MatchNo
				ht(CountryID1) = PropertyNames.CountryID1
				ht(CountryID2) = PropertyNames.CountryID2
				ht(CountryID1Score) = PropertyNames.CountryID1Score
				ht(CountryID2Score) = PropertyNames.CountryID2Score
				ht(WinCountryID) = PropertyNames.WinCountryID
				ht(PlayType) = PropertyNames.PlayType
				ht(CountryName1) = PropertyNames.CountryName1
				ht(CountryName2) = PropertyNames.CountryName2

			End If
			
			' A Hashtable returns Nothing for a missing key, and CType of Nothing to String stays
			' Nothing, so an unknown column gives Nothing rather than an exception.
			Return CType(ht(columnName), String)
			
		   End Function
		   
		   ''' <summary>
		   ''' Separate from the table in PropertyNames; each class fills its own on first use.
		   ''' </summary>
		   Shared Private ht As Hashtable = Nothing		
	End Class
#End Region	
	
#Region "PropertyNames"
    ''' <summary>
    ''' Property names used by the typed properties below, one constant per column.
    ''' </summary>
    Public class PropertyNames
		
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
		Public Const CountryName2 As String = "CountryName2"

		''' <summary>
		''' Reverse of ColumnNames.ToPropertyName, filled lazily into its own Shared table. An
		''' unknown or differently cased property name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(propertyName As String) As String

			If ht is Nothing Then
				
				ht = new Hashtable
				
				ht(MatchID) = ColumnNames.MatchID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(GroupName) = ColumnNames.GroupName
				ht(Stage) = ColumnNames.Stage
				ht(MatchNo) = ColumnNames.MatchNo
				ht(CountryID1) = ColumnNames.CountryID1
				ht(CountryID2) = ColumnNames.CountryID2
				ht(CountryID1Score) = ColumnNames.CountryID1Score
				ht(CountryID2Score) = ColumnNames.CountryID2Score
				ht(WinCountryID) = ColumnNames.WinCountryID
				ht(PlayType) = ColumnNames.PlayType
				ht(CountryName1) = ColumnNames.CountryName1
				ht(CountryName2) = ColumnNames.CountryName2

			End If
			
			' Missing keys give Nothing, the same as in ToPropertyName.
			Return CType(ht(propertyName), String)
			
		End Function
		   
		Shared Private ht As Hashtable = Nothing		
    End Class
#End Region	
	
#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ text properties, one per column, each formed by putting s_ in front of the
    ''' property name.
    ''' </summary>
    Public class StringPropertyNames
		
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
		Public Const CountryName2 As String = "s_CountryName2"

    End Class
#End Region	
	
#Region "Properties" 
	''' <summary>
	''' Reads and writes the current row's MatchID through the base Long accessors, keyed by the
	''' column constant. It is Overridable, and the s_MatchID setter goes through it, so an override
	''' also sees text writes.
	''' </summary>
	Public Overloads Overridable Property MatchID As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.MatchID, value)
		End Set
	End Property

	Public Overloads Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.TournamentID, value)
		End Set
	End Property

	''' <summary>
	''' Text column accessed through GetString and SetString by column name; s_GroupName writes
	''' through this property.
	''' </summary>
	Public Overloads Overridable Property GroupName As String
		Get
			Return MyBase.GetString(ColumnNames.GroupName)
		End Get
		Set
			MyBase.SetString(ColumnNames.GroupName, value)
		End Set
	End Property

	Public Overloads Overridable Property Stage As String
		Get
			Return MyBase.GetString(ColumnNames.Stage)
		End Get
		Set
			MyBase.SetString(ColumnNames.Stage, value)
		End Set
	End Property

	Public Overloads Overridable Property MatchNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchNo)
		End Get
		Set
			MyBase.SetLong(ColumnNames.MatchNo, value)
		End Set
	End Property

	''' <summary>
	''' CountryID1 and CountryID2 are separate Long columns, each with its own accessor.
	''' </summary>
	Public Overloads Overridable Property CountryID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID1, value)
		End Set
	End Property

	Public Overloads Overridable Property CountryID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID2, value)
		End Set
	End Property

	''' <summary>
	''' Score values are stored as Long through the same base accessors as the ID columns.
	''' </summary>
	Public Overloads Overridable Property CountryID1Score As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1Score)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID1Score, value)
		End Set
	End Property

	Public Overloads Overridable Property CountryID2Score As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2Score)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID2Score, value)
		End Set
	End Property

	Public Overloads Overridable Property WinCountryID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinCountryID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.WinCountryID, value)
		End Set
	End Property

	''' <summary>
	''' PlayType is stored as text.
	''' </summary>
	Public Overloads Overridable Property PlayType As String
		Get
			Return MyBase.GetString(ColumnNames.PlayType)
		End Get
		Set
			MyBase.SetString(ColumnNames.PlayType, value)
		End Set
	End Property

	Public Overloads Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryName1, value)
		End Set
	End Property

	Public Overloads Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryName2, value)
		End Set
	End Property


#End Region  
	
#Region "String Properties" 

	''' <summary>
	''' Text view of MatchID. A null column reads as String.Empty, and writing String.Empty stores
	''' null instead of a number. Because VB treats a Nothing string as equal to String.Empty,
	''' assigning Nothing also sets the column null.
	''' </summary>
	Public Overloads Overridable Property s_MatchID As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MatchID)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MatchID)
			Else
				' SetLongAsString's Long result is assigned through the typed MatchID property
				' rather than stored directly, so any override of MatchID also runs for text
				' writes.
				Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null and empty-string rules as s_MatchID, applied to TournamentID.
	''' </summary>
	Public Overloads Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.TournamentID)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, value)
			End If
		End Set
	End Property

	''' <summary>
	''' For a text column the empty-string rule still applies, so writing String.Empty through
	''' s_GroupName always leaves the column null rather than holding empty text.
	''' </summary>
	Public Overloads Overridable Property s_GroupName As String
		Get
			If Me.IsColumnNull(ColumnNames.GroupName) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.GroupName)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.GroupName)
			Else
				' The converted string is routed through the GroupName property, the same way the
				' Long columns route through their typed properties.
				Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, value)
			End If
		End Set
	End Property

	Public Overloads Overridable Property s_Stage As String
		Get
			If Me.IsColumnNull(ColumnNames.Stage) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Stage)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Stage)
			Else
				Me.Stage = MyBase.SetStringAsString(ColumnNames.Stage, value)
			End If
		End Set
	End Property

	''' <summary>
	''' MatchNo follows the Long pattern: a null column reads as empty text, and empty or Nothing
	''' text is written as null.
	''' </summary>
	Public Overloads Overridable Property s_MatchNo As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchNo) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MatchNo)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MatchNo)
			Else
				Me.MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, value)
			End If
		End Set
	End Property

	Public Overloads Overridable Property s_CountryID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID1)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID1)
			Else
				Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, value)
			End If
		End Set
	End Property

	Public Overloads Overridable Property s_CountryID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID2)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID2)
			Else
				Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, value)
			End If
		End Set
	End Property

	''' <summary>
	''' Score text round-trips through GetLongAsString and SetLongAsString; an empty string clears
	''' the score to null rather than writing 0.
	''' </summary>
	Public Overloads Overridable Property s_CountryID1Score As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1Score) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID1Score)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID1Score)
			Else
				Me.CountryID1Score = MyBase.SetLongAsString(ColumnNames.CountryID1Score, value)
			End If
		End Set
	End Property

	Public Overloads Overridable Property s_CountryID2Score As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2Score) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID2Score)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID2Score)
			Else
				Me.CountryID2Score = MyBase.SetLongAsString(ColumnNames.CountryID2Score, value)
			End If
		End Set
	End Property

	''' <summary>
	''' WinCountryID text view; clearing it with String.Empty stores null.
	''' </summary>
	Public Overloads Overridable Property s_WinCountryID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinCountryID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WinCountryID)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WinCountryID)
			Else
				Me.WinCountryID = MyBase.SetLongAsString(ColumnNames.WinCountryID, value)
			End If
		End Set
	End Property

	''' <summary>
	''' PlayType text view; empty or Nothing input becomes null, as for the other text columns.
	''' </summary>
	Public Overloads Overridable Property s_PlayType As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayType) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayType)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayType)
			Else
				Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, value)
			End If
		End Set
	End Property

	Public Overloads Overridable Property s_CountryName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName1)
			Else
				Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, value)
			End If
		End Set
	End Property

	''' <summary>
	''' Last text view. Like every s_ property, it reports null as String.Empty, so a null column
	''' and an empty-string column cannot be told apart through it.
	''' </summary>
	Public Overloads Overridable Property s_CountryName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, value)
			End If
		End Set
	End Property


#End Region  

  End Class
