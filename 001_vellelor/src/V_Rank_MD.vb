' Builds the query side of the partial V_Rank_MD entity. The Where and Aggregate properties each
' hand out one lazily created clause object, which adds column conditions or aggregate columns to
' the entity's Query. Each clause reaches Query through the BusinessEntity passed to its
' constructor and uses the ColumnNames constants and Parameters factories of this class. Named
' properties on a clause cache the first parameter they create, while TearOff properties register
' a new parameter on every access. A Reset method on each clause clears both its caches and the
' matching Query list, and FlushData drops the clause objects themselves.
#Region "Namespaces"

Imports System.Data
Imports System.Data.SqlClient

Imports MyGeneration.dOOdads

Imports Finisar.SQLite
#End Region

Partial Public Class V_Rank_MD
	Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Collects equality conditions for the entity's Query. It keeps the entity it was created for
    ''' and a single TearOffWhereParameter, which is created on first use of TearOff and reused
    ''' afterwards.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity given here is the one whose Query receives every condition; the Where
        ''' property passes Me.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Creates one tear-off per clause on first access. The tear-off holds only the back
        ''' reference to this clause, so one instance serves all columns.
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
		''' On every access, each property here creates a WhereParameter with the Equal operand and
		''' the column's SQLiteParameter, registers it with the entity's Query, and returns it.
		''' Example: reading TearOff.Point twice adds two conditions on Point, which is how one
		''' column can carry more than one condition. The caller configures each returned parameter
		''' separately.
		''' </summary>
		Public class TearOffWhereParameter

			''' <summary>
			''' Holds the owning clause so each property can reach its entity's Query.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
	
			Public ReadOnly Property ID() As WhereParameter
				Get
					' Registration happens inside the getter, so even a read made only to inspect
					' the property adds a condition to Query.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property RankID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.RankID, Parameters.RankID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property RankDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.RankDate, Parameters.RankDate, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property ID_1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID_1, Parameters.ID_1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Point() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Total() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Total, Parameters.Total, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property CountryID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2, WhereParameter.Operand.Equal)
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
			''' Back reference to the owning clause; as a nested class it can read that clause's
			''' private _entity field.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' Named properties cache the first tear-off result for each column. Where.ID therefore
		''' returns the same WhereParameter on every read and registers only one condition, while
		''' TearOff.ID read twice registers two. After WhereClauseReset, the next read of Where.ID
		''' registers a new condition.
		''' </summary>
		Public ReadOnly Property ID() As WhereParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property RankID() As WhereParameter 
			Get
				If _RankID_W Is Nothing Then
					_RankID_W = TearOff.RankID
				End If
				Return _RankID_W
			End Get
		End Property

		Public ReadOnly Property RankDate() As WhereParameter 
			Get
				If _RankDate_W Is Nothing Then
					_RankDate_W = TearOff.RankDate
				End If
				Return _RankDate_W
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

		Public ReadOnly Property ID_1() As WhereParameter 
			Get
				If _ID_1_W Is Nothing Then
					_ID_1_W = TearOff.ID_1
				End If
				Return _ID_1_W
			End Get
		End Property

		Public ReadOnly Property Point() As WhereParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Public ReadOnly Property Total() As WhereParameter 
			Get
				If _Total_W Is Nothing Then
					_Total_W = TearOff.Total
				End If
				Return _Total_W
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

		Public ReadOnly Property PlayerID2() As WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		''' <summary>
		''' One cache slot per column for the named properties. Nothing means no condition for that
		''' column has been created since construction or the last reset.
		''' </summary>
		Private _ID_W As WhereParameter = Nothing
		Private _RankID_W As WhereParameter = Nothing
		Private _RankDate_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_1_W As WhereParameter = Nothing
		Private _Point_W As WhereParameter = Nothing
		Private _Total_W As WhereParameter = Nothing
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _CountryID1_W As WhereParameter = Nothing
		Private _CountryName1_W As WhereParameter = Nothing
		Private _CountryCode1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing
		Private _CountryID2_W As WhereParameter = Nothing
		Private _CountryName2_W As WhereParameter = Nothing
		Private _CountryCode2_W As WhereParameter = Nothing

		''' <summary>
		''' Clears every cache slot and then flushes Query's where parameters. Both steps are
		''' needed. Flushing alone would leave the named properties returning parameters that are no
		''' longer in Query, so values set on them would not reach the query. Clearing alone would
		''' leave the old conditions in Query.
		''' </summary>
		Public Sub WhereClauseReset()

		_ID_W = Nothing
		_RankID_W = Nothing
		_RankDate_W = Nothing
		_Events_W = Nothing
		_ID_1_W = Nothing
		_Point_W = Nothing
		_Total_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_PlayerID2_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives every registered condition; it is set once in the
		''' constructor.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

    ''' <summary>
    ''' Creates the WhereClause on first access, with this entity as its target, and returns the
    ''' same one afterwards. FlushData sets the backing field to Nothing, after which a fresh clause
    ''' with empty caches is made.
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
	''' Cleared by FlushData in the same partial class as well as filled here.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Counterpart of WhereClause for aggregate columns. It keeps the entity and one lazily created
    ''' TearOffAggregateParameter, and its named properties cache one AggregateParameter per column.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Aggregate passes Me, so every aggregate parameter goes to this entity's Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' One tear-off per clause, created on first access and reused afterwards.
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
		''' On every access, each property builds an AggregateParameter from the column name and its
		''' SQLiteParameter, with no operand, and adds it to Query through AddAggregateParameter.
		''' Reading TearOff.Total twice therefore adds Total to the aggregate list twice, which is
		''' how one column can appear more than once.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			''' <summary>
			''' Although read-only, each read has the side effect of adding an entry to Query's
			''' aggregate list.
			''' </summary>
			Public ReadOnly Property ID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID, Parameters.ID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property RankID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankID, Parameters.RankID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property RankDate() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankDate, Parameters.RankDate)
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

			Public ReadOnly Property ID_1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID_1, Parameters.ID_1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Point() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Total() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Total, Parameters.Total)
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

			Public ReadOnly Property PlayerName1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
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

			Public ReadOnly Property PlayerID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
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

			Public ReadOnly Property CountryID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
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


			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' Same caching as in WhereClause: Aggregate.ID registers one AggregateParameter on its
		''' first read and returns that same object afterwards, until AggregateClauseReset clears
		''' the slot.
		''' </summary>
		Public ReadOnly Property ID() As AggregateParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property RankID() As AggregateParameter 
			Get
				If _RankID_W Is Nothing Then
					_RankID_W = TearOff.RankID
				End If
				Return _RankID_W
			End Get
		End Property

		Public ReadOnly Property RankDate() As AggregateParameter 
			Get
				If _RankDate_W Is Nothing Then
					_RankDate_W = TearOff.RankDate
				End If
				Return _RankDate_W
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

		Public ReadOnly Property ID_1() As AggregateParameter 
			Get
				If _ID_1_W Is Nothing Then
					_ID_1_W = TearOff.ID_1
				End If
				Return _ID_1_W
			End Get
		End Property

		Public ReadOnly Property Point() As AggregateParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Public ReadOnly Property Total() As AggregateParameter 
			Get
				If _Total_W Is Nothing Then
					_Total_W = TearOff.Total
				End If
				Return _Total_W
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

		Public ReadOnly Property PlayerID2() As AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		''' <summary>
		''' Cache slots for the named aggregate properties, one per column. Each stays Nothing until
		''' its first read and returns to Nothing after a reset.
		''' </summary>
		Private _ID_W As AggregateParameter = Nothing
		Private _RankID_W As AggregateParameter = Nothing
		Private _RankDate_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_1_W As AggregateParameter = Nothing
		Private _Point_W As AggregateParameter = Nothing
		Private _Total_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _CountryID1_W As AggregateParameter = Nothing
		Private _CountryName1_W As AggregateParameter = Nothing
		Private _CountryCode1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _CountryID2_W As AggregateParameter = Nothing
		Private _CountryName2_W As AggregateParameter = Nothing
		Private _CountryCode2_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears every cached aggregate parameter and then flushes them from Query. As in
		''' WhereClauseReset, doing both keeps the cached objects and Query's list in step.
		''' </summary>
		Public Sub AggregateClauseReset()

		_ID_W = Nothing
		_RankID_W = Nothing
		_RankDate_W = Nothing
		_Events_W = Nothing
		_ID_1_W = Nothing
		_Point_W = Nothing
		_Total_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_PlayerID2_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Target entity whose Query collects the aggregate parameters; it is set once in the
		''' constructor.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

 	''' <summary>
 	''' Creates the AggregateClause for this entity on first access. FlushData clears the backing
 	''' field, so the next read starts a new clause with empty caches.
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
	''' Cleared by FlushData in the same partial class as well as filled here.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' Returns Nothing rather than a command, as do the update and delete overrides below, so this
	''' entity supplies no command for inserting, updating or deleting rows.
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
	
End Class
