' Maps the V_Rank_XD source onto a SQLiteEntity with seventeen columns, all typed as String, and
' lets callers build filter and aggregate conditions for loading it. Conditions come from the
' Where and Aggregate properties. Each column property there hands out one cached parameter per
' clause, while the TearOff objects make a new one on every access. In both cases the parameter is
' registered with the entity's Query, so conditions must be added before LoadAll calls Query.Load.
' ColumnNames, PropertyNames and StringPropertyNames hold the names that tie columns to
' properties, and Parameters builds the SQLite parameter for each column. Typed properties read
' and write row values by column name, and the s_ properties wrap them so a null column reads as
' an empty string and an empty string writes a null.
#Region "Namespaces"

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

#End Region

''' <summary>
''' Every column is read and written through the base class's string accessors keyed by the
''' ColumnNames constants, so a column added here needs a constant, a Parameters entry, where and
''' aggregate properties, and both a typed and an s_ property to be reachable the same way as the
''' rest.
''' </summary>
Public Class V_Rank_XD
	Inherits SQLiteEntity

	''' <summary>
	''' QuerySource and MappingName both get the same name, so the entity reads from and maps to one
	''' source under a single name.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Rank_XD"
		Me.MappingName = "V_Rank_XD"
	End Sub

	''' <summary>
	''' Only forwards to the base class; a subclass can override it again to set defaults on the new
	''' row after calling MyBase.AddNew.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Runs before the base flush so the Where and Aggregate clause objects, with every parameter
	''' they cached, are dropped along with the data.
	''' </summary>
	Public Overrides Sub FlushData()
		' Setting these to Nothing makes the next Where or Aggregate access build a fresh clause,
		' so no cached parameter from an earlier query is handed back.
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' Adds no conditions itself: whatever where parameters are on the Query when this runs go with
	''' the load, and the Boolean from Query.Load is returned unchanged.
	''' </summary>
	Public Function LoadAll() As Boolean
		' "AND" is passed as the conjunction argument of Query.Load, the only call this method
		' makes.
		Return Me.Query.Load("AND")
	End Function

#Region "Where Clause"
    ''' <summary>
    ''' Builds equality conditions on the entity's Query, one property per column. Reading
    ''' Where.Point twice returns the same parameter and adds it once, while reading
    ''' Where.TearOff.Point twice adds two separate parameters. Use TearOff when one column needs
    ''' more than one condition.
    ''' </summary>
    Public Class WhereClause

		''' <summary>
		''' The entity is kept only to reach its Query; every parameter this clause or its TearOff
		''' creates is added there, not stored in the clause as a list.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Created on first use and then reused for the life of this clause, so every column
		''' property below shares one TearOffWhereParameter.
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
		''' Each property builds a brand-new WhereParameter for its column, registers it with the
		''' entity's Query and returns it. Nothing is cached here, so every read adds another
		''' condition. For example, reading TearOff.Total twice gives two parameters, each set up
		''' with Operand.Equal, that the caller can change independently.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property ID() As WhereParameter
				Get
					' The column name comes from ColumnNames and the SQLite parameter from
					' Parameters, which returns a new SQLiteParameter on each call, so two
					' parameters on the same column never share a parameter object. Equal is only
					' the starting operand.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID, WhereParameter.Operand.Equal)
					' Registration happens on every read of this property, before the caller can
					' set a value or change the operand on the returned parameter.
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
					' ID_1 is a separate column from ID, with its own column name and its own
					' SQLiteParameter named ID_1, so a condition on one never touches the other.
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
					' PlayerName1 follows the same build, register and return sequence as every
					' other column; only the column name and parameter name change.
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
					' The 2-suffixed player and country columns mirror the 1-suffixed ones
					' exactly; each set has its own names, so a filter on PlayerName2 does not
					' constrain PlayerName1.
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
			''' Back-reference to the owning clause; as a nested class this type can read the
			''' clause's private _entity field through it to reach the Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Lazily built: the first read creates and registers one parameter through TearOff.ID, and
		''' later reads return that same object without adding anything to the Query.
		''' </summary>
		Public ReadOnly Property ID() As WhereParameter 
			Get
				' Nothing here means "not requested since the clause was created or last reset",
				' which is the only state in which a new parameter is registered.
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		''' <summary>
		''' RankID uses the same lazy cache pattern as ID, backed by _RankID_W.
		''' </summary>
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

		''' <summary>
		''' Point is compared with Equal by default like every column here, and its value is carried
		''' by a String-typed SQLiteParameter.
		''' </summary>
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

		''' <summary>
		''' Same caching as the other columns; a second filter on PlayerID1 needs TearOff.PlayerID1,
		''' because this property always returns the first one.
		''' </summary>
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

		''' <summary>
		''' CountryCode2 is the last cached column; its field is cleared in WhereClauseReset along
		''' with the others.
		''' </summary>
		Public ReadOnly Property CountryCode2() As WhereParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property

		''' <summary>
		''' One cache slot per column, each starting as Nothing. WhereClauseReset is the only member
		''' that clears them while the clause lives.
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
		''' Returns the clause to its initial state. Clearing the caches and flushing the Query's
		''' where parameters have to go together: flushing alone would leave cached parameters that
		''' are no longer on the Query, and clearing alone would leave old conditions registered.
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
				' After this flush, the next read of any column property finds Nothing in its
				' cache and registers a new parameter, so filters built after a reset start from
				' an empty Query.
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives every where parameter; set once in the constructor and
		''' not changed afterward.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Holds the single TearOff instance created by the TearOff property; it is not cleared by
		''' WhereClauseReset, since the TearOff keeps no state of its own besides the clause
		''' reference.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
    End Class	

    ''' <summary>
    ''' Created on first access and bound to this entity. The same clause, with its cached
    ''' parameters, is returned until FlushData sets the field back to Nothing.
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
    ''' Shared by the Where property and FlushData; Nothing means no clause has been built since
    ''' construction or the last flush.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Builds aggregate parameters on the entity's Query the same way WhereClause builds filters.
    ''' The column properties cache one parameter each, and TearOff adds a new one on every read, so
    ''' one column can carry several aggregates.
    ''' </summary>
    Public Class AggregateClause

		''' <summary>
		''' Like WhereClause, the entity is kept only to reach its Query.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' One TearOffAggregateParameter per clause, created on first use.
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
		''' Each property creates a new AggregateParameter for its column and adds it to the
		''' entity's Query on every read. Unlike the where tear-off, no operand is given here, only
		''' the column name and the SQLite parameter.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property ID() As AggregateParameter
				Get
					' The column name and a fresh SQLiteParameter come from the same ColumnNames
					' and Parameters members the where clause uses, so filters and aggregates on a
					' column always agree on its name.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID, Parameters.ID)
					' Added before returning, so every read of a tear-off property leaves one more
					' aggregate on the Query.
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
					' PlayerName1 follows the same create, add and return steps as the other
					' columns; only the names differ.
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


			''' <summary>
			''' Back-reference used to reach the owning clause's private _entity and, through it,
			''' the Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' The first read registers one aggregate parameter via TearOff.ID, and later reads return
		''' it without registering again.
		''' </summary>
		Public ReadOnly Property ID() As AggregateParameter 
			Get
				' A Nothing cache means no aggregate has been requested on ID since creation or
				' the last AggregateClauseReset.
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

		''' <summary>
		''' Point is cached like every other column. Reading Aggregate.Point and
		''' Aggregate.TearOff.Point leaves two aggregate parameters on the Query.
		''' </summary>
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

		''' <summary>
		''' CountryCode2 is the last cached aggregate column and is cleared with the rest in
		''' AggregateClauseReset.
		''' </summary>
		Public ReadOnly Property CountryCode2() As AggregateParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property

		''' <summary>
		''' One cache slot per column, all starting as Nothing and cleared only by
		''' AggregateClauseReset.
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
		''' Clears every cached aggregate parameter and then flushes the Query's aggregate
		''' parameters. Both steps are needed so that a later read registers a new parameter instead
		''' of returning one that is no longer on the Query.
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
			' Runs after the caches are cleared; from here on the Query holds no aggregate
			' parameters until a column property is read again.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

    ''' <summary>
    ''' Created on first access and then reused; FlushData resets the field so the next access
    ''' starts with empty caches.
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
    ''' Shared by the Aggregate property and FlushData; Nothing means no aggregate clause exists
    ''' yet.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' Supplies no insert command object; the entity provides no insert command of its own.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
    
		Return Nothing
  
	End Function
	
	''' <summary>
	''' Supplies no update command object; the entity provides no update command of its own.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
    
		Return Nothing
  
	End Function
	
	''' <summary>
	''' Supplies no delete command object; the entity provides no delete command of its own.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand

		Return Nothing
  
	End Function

#Region "Parameters"
	''' <summary>
	''' Each shared property returns a new SQLiteParameter on every call, named exactly as its
	''' column and typed DbType.String. Because of that, the where and aggregate tear-offs never
	''' hand two conditions the same parameter object. All seventeen parameters are String-typed,
	''' matching the String type of every column property.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				' A new instance on each call. The parameter name "ID" equals ColumnNames.ID,
				' which is also the name the column's WhereParameter is built with.
				Return New SQLiteParameter("ID", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property RankID As SQLiteParameter
			Get
				Return New SQLiteParameter("RankID", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property RankDate As SQLiteParameter
			Get
				Return New SQLiteParameter("RankDate", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter("Events", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID_1 As SQLiteParameter
			Get
				' ID_1 gets its own name, so a query can carry conditions on ID and ID_1 side by
				' side without the parameter names clashing.
				Return New SQLiteParameter("ID_1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter("Point", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Total As SQLiteParameter
			Get
				Return New SQLiteParameter("Total", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID1", DbType.String)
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

		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID2", DbType.String)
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

	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' The column names used as keys for every get, set and null check in this entity. They are
	''' identical to PropertyNames, so converting a name in either direction returns the same string
	''' for these seventeen.
	''' </summary>
	Public Class ColumnNames
		
		Public Const ID As String = "ID"
		Public Const RankID As String = "RankID"
		Public Const RankDate As String = "RankDate"
		Public Const Events As String = "Events"
		Public Const ID_1 As String = "ID_1"
		Public Const Point As String = "Point"
		Public Const Total As String = "Total"
		Public Const PlayerID1 As String = "PlayerID1"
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
		''' Looks up a column name in a shared table built on the first call. Keys and values are
		''' the same strings, so ToPropertyName("CountryCode1") returns "CountryCode1". A name not
		''' in the table, such as "s_ID" or "id", returns Nothing, because Hashtable keys are
		''' case-sensitive by default and a missing key yields Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is built only once, on the first call, and then kept in the shared field
			' for every later call and every instance.
			If ht Is Nothing Then
	
				ht = new Hashtable
		
				' Inside this class ID resolves to ColumnNames.ID, so each entry maps a name to
				' itself.
				ht(ID) = ColumnNames.ID
				ht(RankID) = ColumnNames.RankID
				ht(RankDate) = ColumnNames.RankDate
				ht(Events) = ColumnNames.Events
				ht(ID_1) = ColumnNames.ID_1
				ht(Point) = ColumnNames.Point
				ht(Total) = ColumnNames.Total
				ht(PlayerID1) = ColumnNames.PlayerID1
				ht(PlayerName1) = ColumnNames.PlayerName1
				ht(CountryID1) = ColumnNames.CountryID1
				ht(CountryName1) = ColumnNames.CountryName1
				ht(CountryCode1) = ColumnNames.CountryCode1
				ht(PlayerID2) = ColumnNames.PlayerID2
				ht(PlayerName2) = ColumnNames.PlayerName2
				ht(CountryID2) = ColumnNames.CountryID2
				ht(CountryName2) = ColumnNames.CountryName2
				ht(CountryCode2) = ColumnNames.CountryCode2

			End If
			
			' CType turns a missing entry's Nothing into a Nothing String rather than throwing, so
			' callers must check for Nothing when passing names from outside this list.
			Return CType(ht(columnName), String)

		End Function
	
		''' <summary>
		''' Shared across all V_Rank_XD instances and separate from the table PropertyNames keeps.
		''' </summary>
		Shared Private ht As Hashtable = nothing		
	End Class
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Property names for the typed properties. Every one equals its ColumnNames counterpart, so
	''' these constants can be passed wherever a column name is expected.
	''' </summary>
	Public Class PropertyNames
	
		Public Const ID As String = "ID"
		Public Const RankID As String = "RankID"
		Public Const RankDate As String = "RankDate"
		Public Const Events As String = "Events"
		Public Const ID_1 As String = "ID_1"
		Public Const Point As String = "Point"
		Public Const Total As String = "Total"
		Public Const PlayerID1 As String = "PlayerID1"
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
		''' Mirror of ColumnNames.ToPropertyName with its own lazily built shared table. Known names
		''' map to themselves, for example ToColumnName("Total") returns "Total", and unknown or
		''' differently cased names return Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
	
				ht = new Hashtable
		
				' Here ID resolves to PropertyNames.ID; key and value are again the same string.
				ht(ID) = PropertyNames.ID
				ht(RankID) = PropertyNames.RankID
				ht(RankDate) = PropertyNames.RankDate
				ht(Events) = PropertyNames.Events
				ht(ID_1) = PropertyNames.ID_1
				ht(Point) = PropertyNames.Point
				ht(Total) = PropertyNames.Total
				ht(PlayerID1) = PropertyNames.PlayerID1
				ht(PlayerName1) = PropertyNames.PlayerName1
				ht(CountryID1) = PropertyNames.CountryID1
				ht(CountryName1) = PropertyNames.CountryName1
				ht(CountryCode1) = PropertyNames.CountryCode1
				ht(PlayerID2) = PropertyNames.PlayerID2
				ht(PlayerName2) = PropertyNames.PlayerName2
				ht(CountryID2) = PropertyNames.CountryID2
				ht(CountryName2) = PropertyNames.CountryName2
				ht(CountryCode2) = PropertyNames.CountryCode2

			End If
			
			' A name that is missing from the table comes back as Nothing, not as an empty string.
			Return CType(ht(propertyName), String)

		End Function
	
		Shared Private ht As Hashtable = nothing
	
	End Class
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ wrapper properties, each formed by putting "s_" before the property name;
	''' for example Point becomes "s_Point". These are not column names: passing one to ToColumnName
	''' returns Nothing.
	''' </summary>
	Public Class StringPropertyNames
	
		Public Const ID As String = "s_ID"
		Public Const RankID As String = "s_RankID"
		Public Const RankDate As String = "s_RankDate"
		Public Const Events As String = "s_Events"
		Public Const ID_1 As String = "s_ID_1"
		Public Const Point As String = "s_Point"
		Public Const Total As String = "s_Total"
		Public Const PlayerID1 As String = "s_PlayerID1"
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
		''' Reads and writes go straight to the base string accessors keyed by the column name, with
		''' no null handling. For a null-aware view of the same column, use s_ID.
		''' </summary>
		Public Overridable Property ID As String
			Get
				' ColumnNames.ID is the key, so renaming the constant changes which row value this
				' property reaches.
				Return MyBase.GetString(ColumnNames.ID)
			End Get
			Set(ByVal Value As String)
				' Every s_ setter also ends here: s_ID passes its converted value to this setter
				' for any non-empty input.
				MyBase.SetString(ColumnNames.ID, Value)
			End Set                
		End Property

		Public Overridable Property RankID As String
			Get
				Return MyBase.GetString(ColumnNames.RankID)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.RankID, Value)
			End Set                
		End Property

		Public Overridable Property RankDate As String
			Get
				Return MyBase.GetString(ColumnNames.RankDate)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.RankDate, Value)
			End Set                
		End Property

		Public Overridable Property Events As String
			Get
				Return MyBase.GetString(ColumnNames.Events)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Events, Value)
			End Set                
		End Property

		''' <summary>
		''' ID_1 is stored under its own column key and is independent of ID.
		''' </summary>
		Public Overridable Property ID_1 As String
			Get
				Return MyBase.GetString(ColumnNames.ID_1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.ID_1, Value)
			End Set                
		End Property

		''' <summary>
		''' Point is held as a String like every other column; nothing here converts it to a number.
		''' </summary>
		Public Overridable Property Point As String
			Get
				Return MyBase.GetString(ColumnNames.Point)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Point, Value)
			End Set                
		End Property

		''' <summary>
		''' Total is also a String column, read and written as text through the same base accessors.
		''' </summary>
		Public Overridable Property Total As String
			Get
				Return MyBase.GetString(ColumnNames.Total)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Total, Value)
			End Set                
		End Property

		Public Overridable Property PlayerID1 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID1, Value)
			End Set                
		End Property

		Public Overridable Property PlayerName1 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName1, Value)
			End Set                
		End Property

		Public Overridable Property CountryID1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID1, Value)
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

		Public Overridable Property PlayerID2 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID2, Value)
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

		Public Overridable Property CountryID2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID2, Value)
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

		''' <summary>
		''' CountryCode2 is the last typed property; like every one above it, it is Overridable, so
		''' a subclass can intercept the read or write.
		''' </summary>
		Public Overridable Property CountryCode2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode2, Value)
			End Set                
		End Property
	
#End Region  

#Region "String Properties" 

		''' <summary>
		''' Null-aware text view of ID. A null column reads as String.Empty, and assigning
		''' String.Empty (or Nothing, which VB's = treats as equal to an empty string) marks the
		''' column null instead of storing text.
		''' </summary>
		Public Overridable Property s_ID As String
			Get
				' The null check comes first, so GetStringAsString is only called when the column
				' has a value.
				If Me.IsColumnNull(ColumnNames.ID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.ID)
				End If
			End Get
			Set(ByVal Value As String)
				' Both "" and Nothing take this branch, so neither is ever stored as a value
				' through s_ID.
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.ID)
				Else
					' The result of SetStringAsString is stored through the typed ID property, so
					' a non-empty write ends in SetString on the same column key.
					Me.ID = MyBase.SetStringAsString(ColumnNames.ID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_RankID As String
			Get
				If Me.IsColumnNull(ColumnNames.RankID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.RankID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.RankID)
				Else
					Me.RankID = MyBase.SetStringAsString(ColumnNames.RankID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_RankDate As String
			Get
				If Me.IsColumnNull(ColumnNames.RankDate) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.RankDate)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.RankDate)
				Else
					Me.RankDate = MyBase.SetStringAsString(ColumnNames.RankDate, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Events As String
			Get
				If Me.IsColumnNull(ColumnNames.Events) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Events)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.Events)
				Else
					Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same empty-to-null mapping as s_ID, applied to the separate ID_1 column.
		''' </summary>
		Public Overridable Property s_ID_1 As String
			Get
				If Me.IsColumnNull(ColumnNames.ID_1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.ID_1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.ID_1)
				Else
					Me.ID_1 = MyBase.SetStringAsString(ColumnNames.ID_1, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Round trip example: assigning "" stores a null, and reading s_Point afterward returns ""
		''' again, while reading Point gives whatever GetString returns for a null column.
		''' </summary>
		Public Overridable Property s_Point As String
			Get
				If Me.IsColumnNull(ColumnNames.Point) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Point)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.Point)
				Else
					Me.Point = MyBase.SetStringAsString(ColumnNames.Point, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Total follows the same pattern: a null column reads as empty text, and empty or Nothing
		''' input writes a null.
		''' </summary>
		Public Overridable Property s_Total As String
			Get
				If Me.IsColumnNull(ColumnNames.Total) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Total)
				End If
			End Get
			Set(ByVal Value As String)
				' An empty Total is stored as a column null, never as an empty string value.
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.Total)
				Else
					Me.Total = MyBase.SetStringAsString(ColumnNames.Total, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.PlayerID1)
				Else
					Me.PlayerID1 = MyBase.SetStringAsString(ColumnNames.PlayerID1, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' PlayerName1 uses the same null mapping; a value consisting only of spaces is not empty,
		''' so it is stored as text.
		''' </summary>
		Public Overridable Property s_PlayerName1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.PlayerName1)
				Else
					Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryID1)
				Else
					Me.CountryID1 = MyBase.SetStringAsString(ColumnNames.CountryID1, Value)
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
				If String.empty = Value Then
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
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryCode1)
				Else
					Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' The 2-suffixed s_ properties mirror the 1-suffixed ones and touch only their own
		''' columns.
		''' </summary>
		Public Overridable Property s_PlayerID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.PlayerID2)
				Else
					Me.PlayerID2 = MyBase.SetStringAsString(ColumnNames.PlayerID2, Value)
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
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.PlayerName2)
				Else
					Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryID2)
				Else
					Me.CountryID2 = MyBase.SetStringAsString(ColumnNames.CountryID2, Value)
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
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryName2)
				Else
					Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Last s_ wrapper; like the others, it is Overridable and routes non-empty writes through
		''' the typed CountryCode2 property.
		''' </summary>
		Public Overridable Property s_CountryCode2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
				End If
			End Get
			Set(ByVal Value As String)
				' Empty or Nothing input clears CountryCode2 to null rather than storing it as
				' text.
				If String.empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryCode2)
				Else
					Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
				End If
			End Set
		End Property


#End Region  	

End Class
