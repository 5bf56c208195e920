' Maps a "Matches" table in a SQLite database onto a dOOdads business entity, with typed and
' string column accessors, query builders and the insert, update and delete commands the base
' entity runs. Callers add filter and aggregate conditions through the Where and Aggregate clause
' objects. Each condition is built from a column name constant in ColumnNames and a fresh SQLite
' parameter from Parameters, then registered on the entity's Query. Load then runs that query with
' "AND" joining the conditions. FlushData and the two Reset methods drop the cached clause state
' so later conditions start from scratch.
Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' The class is MustInherit, so code works with a derived class that inherits all of the column
''' accessors and query helpers defined here.
''' </summary>
Public MustInherit Class _Matches
	Inherits SQLiteEntity

	''' <summary>
	''' Built on the first read of Where and cleared by FlushData, so each entity holds at most one
	''' WhereClause at a time.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	''' <summary>
	''' Built on the first read of Aggregate and cleared by FlushData, in the same way as the where
	''' clause.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing

	''' <summary>
	''' Sets both the query source and the mapping name to "Matches", the same table name used in
	''' the insert, update and delete command texts below.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "Matches"
		Me.MappingName = "Matches"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Builds filter conditions for the owning entity. Its column properties cache one
    ''' WhereParameter per column, and TearOff creates a new one on each read. Every parameter is
    ''' registered on the entity's Query as soon as it is created.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' The tear-off helper is created once per clause and keeps a reference back to this
		''' clause, which it uses to reach the entity's Query.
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
		''' Each property here builds a new WhereParameter and registers it on every read, without
		''' caching. For example, reading TearOff.GameNo twice adds two GameNo conditions, such as a
		''' lower and an upper bound, where the cached WhereClause.GameNo would add only one.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Events is a string column, so the condition carries a DbType.String parameter
			''' instead of the Int64 used for the ID and number columns.
			''' </summary>
			Public ReadOnly Property Events() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property MatchNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Round is also stored as text, so comparisons on it use the string parameter from
			''' Parameters.Round.
			''' </summary>
			Public ReadOnly Property Round() As WhereParameter
				Get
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

			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Score1 is a string column, like Score2 and Score3, so score conditions compare text
			''' values rather than numbers.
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

			Public ReadOnly Property WinID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' PlayType is the last column in the table and is handled like the other string
			''' columns.
			''' </summary>
			Public ReadOnly Property PlayType() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayType, Parameters.PlayType, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back reference to the owning clause, which gives each property access to the
			''' clause's private entity and its Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Only the first read creates and registers a parameter through TearOff. Later reads
		''' return that same object, so setting Where.MatchID.Value twice overwrites the value of
		''' one condition instead of adding a second condition.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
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

		Public ReadOnly Property GameNo() As WhereParameter 
			Get
				If _GameNo_W Is Nothing Then
					_GameNo_W = TearOff.GameNo
				End If
				Return _GameNo_W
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

		Public ReadOnly Property Round() As WhereParameter 
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
			End Get
		End Property

		''' <summary>
		''' As with every cached column property, the stored ID1 parameter stays in place until
		''' WhereClauseReset or FlushData clears it.
		''' </summary>
		Public ReadOnly Property ID1() As WhereParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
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

		Public ReadOnly Property WinID() As WhereParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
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

		''' <summary>
		''' One cache slot per column. Nothing means no condition for that column has been created
		''' through the cached properties since the last reset.
		''' </summary>
		Private _MatchID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _GameNo_W As WhereParameter = Nothing
		Private _MatchNo_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _Score1_W As WhereParameter = Nothing
		Private _Score2_W As WhereParameter = Nothing
		Private _Score3_W As WhereParameter = Nothing
		Private _WinID_W As WhereParameter = Nothing
		Private _PlayType_W As WhereParameter = Nothing

		''' <summary>
		''' Clears every cached parameter and then empties the query's where list. Both steps are
		''' needed: without clearing the caches, the next read of a column property would return a
		''' parameter that is no longer in the query.
		''' </summary>
		Public Sub WhereClauseReset()

			_MatchID_W = Nothing
			_TournamentID_W = Nothing
			_Events_W = Nothing
			_GameNo_W = Nothing
			_MatchNo_W = Nothing
			_Round_W = Nothing
			_ID1_W = Nothing
			_ID2_W = Nothing
			_Score1_W = Nothing
			_Score2_W = Nothing
			_Score3_W = Nothing
			_WinID_W = Nothing
			_PlayType_W = Nothing
				' This removes every registered where parameter, including any added directly
				' through TearOff.
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives the parameters. It is set once in the constructor and
		''' never replaced.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Created on the first read of TearOff.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
    End Class	

	''' <summary>
	''' The first read creates the clause for this entity. Later reads return the same instance
	''' until FlushData sets it back to Nothing.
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
    ''' Mirrors WhereClause for aggregate expressions. The cached properties register one
    ''' AggregateParameter per column, and TearOff registers a new one on every read.
    ''' </summary>
    Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Created once per aggregate clause and bound back to it, so that its properties can reach
		''' the entity's Query.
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
    ''' Each property builds a new AggregateParameter from a column name and a fresh SQLite
    ''' parameter, registers it with AddAggregateParameter, and returns it for the caller to
    ''' configure.
    ''' </summary>
    Public class TearOffAggregateParameter

        Public Sub New(ByVal clause As AggregateClause)
            Me._clause = clause
        End Sub
		
	#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Unlike a where parameter, the aggregate parameter is built without an operand. The only
		''' input is the column name and its typed parameter.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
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

		Public ReadOnly Property Events() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events, Parameters.Events)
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

		Public ReadOnly Property MatchNo() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		''' <summary>
		''' Round aggregates receive the string-typed parameter, matching the column's text storage.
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

		Public ReadOnly Property ID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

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

		''' <summary>
		''' WinID aggregates use the Int64 parameter, like the other ID columns.
		''' </summary>
		Public ReadOnly Property WinID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinID, Parameters.WinID)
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


	#End Region	

		''' <summary>
		''' Back reference to the owning AggregateClause, used to reach its private entity field.
		''' </summary>
		Private _clause as AggregateClause
    End Class
#End Region	

		''' <summary>
		''' The first read registers one aggregate on MatchID through TearOff. Later reads return
		''' that same object, so repeated configuration changes one aggregate instead of adding
		''' more.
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

		Public ReadOnly Property Events() As AggregateParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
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

		Public ReadOnly Property MatchNo() As AggregateParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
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

		Public ReadOnly Property ID2() As AggregateParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		''' <summary>
		''' The cached Score1 aggregate stays registered until AggregateClauseReset or FlushData
		''' clears it.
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

		Public ReadOnly Property WinID() As AggregateParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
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

		''' <summary>
		''' One cache slot per column for aggregates. The _W suffix is reused from the where clause,
		''' but these slots hold AggregateParameter objects.
		''' </summary>
		Private _MatchID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _GameNo_W As AggregateParameter = Nothing
		Private _MatchNo_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _Score1_W As AggregateParameter = Nothing
		Private _Score2_W As AggregateParameter = Nothing
		Private _Score3_W As AggregateParameter = Nothing
		Private _WinID_W As AggregateParameter = Nothing
		Private _PlayType_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached aggregate parameters before flushing the query's aggregate list, so no
		''' property keeps returning a parameter that the query no longer holds.
		''' </summary>
		Public Sub AggregateClauseReset()

		_MatchID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_GameNo_W = Nothing
		_MatchNo_W = Nothing
		_Round_W = Nothing
		_ID1_W = Nothing
		_ID2_W = Nothing
		_Score1_W = Nothing
		_Score2_W = Nothing
		_Score3_W = Nothing
		_WinID_W = Nothing
		_PlayType_W = Nothing
			' This also removes aggregates that were added directly through TearOff.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query collects the aggregate parameters, set once in the constructor.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

	''' <summary>
	''' Creates the aggregate clause on first use and returns the same instance until FlushData
	''' drops it.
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
	''' Adds no behaviour of its own. It only calls the base AddNew.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' Drops both cached clauses before the base flush runs. The next read of Where or Aggregate
	''' then builds a new clause with empty caches instead of handing back parameters from before
	''' the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
	''' <summary>
	''' Names MatchID as the automatically keyed column. The insert text below leaves it out of its
	''' column list.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
		Return "MatchID"
	End Function

	''' <summary>
	''' Runs the base query with "AND" as the joining word for whatever where parameters the query
	''' currently holds.
	''' </summary>
	Public Function LoadAll() As Boolean
		
		Return MyBase.Query.Load("AND")
		
	End Function
	
	''' <summary>
	''' Sets the value of the cached MatchID equality condition and loads. For example,
	''' LoadByPrimaryKey(42) makes Where.MatchID an Equal test against 42. A second call reuses that
	''' same parameter and only replaces its value.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal MatchID As Int64) As Boolean

		Me.Where.MatchID.Value = MatchID

		Return MyBase.Query.Load("AND")

	End Function

	#Region "Parameters"
	''' <summary>
	''' Each shared property returns a new SQLiteParameter on every access. Because of this, every
	''' command and every where or aggregate condition gets its own parameter object with the name
	''' and DbType of its column.
	''' </summary>
	Protected class Parameters 
		
		''' <summary>
		''' The ID and number columns use DbType.Int64, matching the Int64 typed properties and
		''' GetLong/SetLong.
		''' </summary>
		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("@TournamentID", DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' The text columns Events, Round, Score1 to Score3 and PlayType use DbType.String.
		''' </summary>
		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter("@Events", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter("@GameNo", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchNo", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Round As SQLiteParameter
			Get
				Return New SQLiteParameter("@Round", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@ID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@ID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Score1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Score1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Score2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score3 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Score3", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinID As SQLiteParameter
			Get
				Return New SQLiteParameter("@WinID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter("@PlayType", DbType.String)
			End Get
		End Property

	End Class
	#End Region	

	#Region " ColumnNames "
	''' <summary>
	''' Holds the database column names used as keys for the base Get/Set calls, as SourceColumn on
	''' command parameters, and in the where and aggregate parameters.
	''' </summary>
	Public class ColumnNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"

		''' <summary>
		''' Translates a column name into the matching property name through a shared Hashtable
		''' filled on the first call. Hashtable keys are compared case-sensitively, so "matchid"
		''' finds nothing. An unknown name yields Nothing, while a Nothing argument makes the
		''' Hashtable indexer throw.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then

				ht = new Hashtable
				
				ht(MatchID) = _Matches.PropertyNames.MatchID
				ht(TournamentID) = _Matches.PropertyNames.TournamentID
				ht(Events) = _Matches.PropertyNames.Events
				ht(GameNo) = _Matches.PropertyNames.GameNo
				ht(MatchNo) = _Matches.PropertyNames.MatchNo
				ht(Round) = _Matches.PropertyNames.Round
				ht(ID1) = _Matches.PropertyNames.ID1
				ht(ID2) = _Matches.PropertyNames.ID2
				ht(Score1) = _Matches.PropertyNames.Score1
				ht(Score2) = _Matches.PropertyNames.Score2
				ht(Score3) = _Matches.PropertyNames.Score3
				ht(WinID) = _Matches.PropertyNames.WinID
				ht(PlayType) = _Matches.PropertyNames.PlayType

			End If
			
			' A missing key makes the Hashtable return Nothing, which CType passes through as a
			' Nothing string instead of raising an error.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared lookup table. It stays Nothing until the first ToPropertyName call fills it with
		''' all thirteen column entries.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	#End Region	

	#Region " PropertyNames "
	''' <summary>
	''' Property names for the typed accessors. Each currently has the same text as its column, so
	''' the two lookups map every name to itself.
	''' </summary>
	Public class PropertyNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"

		''' <summary>
		''' The reverse of ColumnNames.ToPropertyName. It builds its own shared table on the first
		''' call, and an unknown or differently cased name yields Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then

				ht = new Hashtable
				
				ht(MatchID) = _Matches.ColumnNames.MatchID
				ht(TournamentID) = _Matches.ColumnNames.TournamentID
				ht(Events) = _Matches.ColumnNames.Events
				ht(GameNo) = _Matches.ColumnNames.GameNo
				ht(MatchNo) = _Matches.ColumnNames.MatchNo
				ht(Round) = _Matches.ColumnNames.Round
				ht(ID1) = _Matches.ColumnNames.ID1
				ht(ID2) = _Matches.ColumnNames.ID2
				ht(Score1) = _Matches.ColumnNames.Score1
				ht(Score2) = _Matches.ColumnNames.Score2
				ht(Score3) = _Matches.ColumnNames.Score3
				ht(WinID) = _Matches.ColumnNames.WinID
				ht(PlayType) = _Matches.ColumnNames.PlayType

			End If
			
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' Separate from the ColumnNames table, so each direction is filled independently on its
		''' own first use.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	#End Region	
	
	#Region " StringPropertyNames "
	''' <summary>
	''' Names of the string accessors: the property name with an "s_" prefix, for example "s_Score1"
	''' for the Score1 column.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const MatchID As String = "s_MatchID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const GameNo As String = "s_GameNo"
		Public Const MatchNo As String = "s_MatchNo"
		Public Const Round As String = "s_Round"
		Public Const ID1 As String = "s_ID1"
		Public Const ID2 As String = "s_ID2"
		Public Const Score1 As String = "s_Score1"
		Public Const Score2 As String = "s_Score2"
		Public Const Score3 As String = "s_Score3"
		Public Const WinID As String = "s_WinID"
		Public Const PlayType As String = "s_PlayType"

	End Class
	#End Region		
	
	#Region "Properties" 
		''' <summary>
		''' Typed accessors read and write the current row through the base class, keyed by the
		''' column name constant. The ID and number columns use the Long getters and setters.
		''' </summary>
		Public Overridable Property MatchID As Int64
			Get
				Return MyBase.GetLong(ColumnNames.MatchID)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.MatchID, Value)
			End Set
		End Property

		Public Overridable Property TournamentID As Int64
			Get
				Return MyBase.GetLong(ColumnNames.TournamentID)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.TournamentID, Value)
			End Set
		End Property

		''' <summary>
		''' The text columns go through GetString and SetString instead of the Long pair.
		''' </summary>
		Public Overridable Property Events As String
			Get
				Return MyBase.GetString(ColumnNames.Events)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Events, Value)
			End Set
		End Property

		Public Overridable Property GameNo As Int64
			Get
				Return MyBase.GetLong(ColumnNames.GameNo)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.GameNo, Value)
			End Set
		End Property

		Public Overridable Property MatchNo As Int64
			Get
				Return MyBase.GetLong(ColumnNames.MatchNo)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.MatchNo, Value)
			End Set
		End Property

		Public Overridable Property Round As String
			Get
				Return MyBase.GetString(ColumnNames.Round)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Round, Value)
			End Set
		End Property

		Public Overridable Property ID1 As Int64
			Get
				Return MyBase.GetLong(ColumnNames.ID1)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.ID1, Value)
			End Set
		End Property

		Public Overridable Property ID2 As Int64
			Get
				Return MyBase.GetLong(ColumnNames.ID2)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.ID2, Value)
			End Set
		End Property

		Public Overridable Property Score1 As String
			Get
				Return MyBase.GetString(ColumnNames.Score1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score1, Value)
			End Set
		End Property

		Public Overridable Property Score2 As String
			Get
				Return MyBase.GetString(ColumnNames.Score2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score2, Value)
			End Set
		End Property

		Public Overridable Property Score3 As String
			Get
				Return MyBase.GetString(ColumnNames.Score3)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score3, Value)
			End Set
		End Property

		Public Overridable Property WinID As Int64
			Get
				Return MyBase.GetLong(ColumnNames.WinID)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.WinID, Value)
			End Set
		End Property

		Public Overridable Property PlayType As String
			Get
				Return MyBase.GetString(ColumnNames.PlayType)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayType, Value)
			End Set
		End Property


	
#End Region  

#Region "String Properties" 

		''' <summary>
		''' The string form of MatchID. A null column reads as String.Empty, and any other value is
		''' formatted by the base GetLongAsString.
		''' </summary>
		Public Overridable Property s_MatchID As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.MatchID)
				End If
			End Get
			Set(ByVal Value As String)
				' VB string equality treats Nothing as equal to String.Empty, so assigning either
				' one stores a database null instead of a value.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MatchID)
				Else
					' A non-empty value goes through the base SetLongAsString, and its result is
					' then assigned to the typed MatchID property.
					Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_TournamentID As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.TournamentID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Events is stored as text, so its string form goes through GetStringAsString and
		''' SetStringAsString. An empty or Nothing value still maps to a null column.
		''' </summary>
		Public Overridable Property s_Events As String
			Get
				If Me.IsColumnNull(ColumnNames.Events) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Events)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Events)
				Else
					Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_GameNo As String
			Get
				If Me.IsColumnNull(ColumnNames.GameNo) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.GameNo)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.GameNo)
				Else
					Me.GameNo = MyBase.SetLongAsString(ColumnNames.GameNo, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_MatchNo As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchNo) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.MatchNo)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MatchNo)
				Else
					Me.MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' The same null rule applies to Round: String.Empty on read when the column is null, and
		''' null on write for an empty value.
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

		Public Overridable Property s_Score1 As String
			Get
				If Me.IsColumnNull(ColumnNames.Score1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Score1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score1)
				Else
					Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Score2 As String
			Get
				If Me.IsColumnNull(ColumnNames.Score2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Score2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score2)
				Else
					Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Score3 As String
			Get
				If Me.IsColumnNull(ColumnNames.Score3) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Score3)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score3)
				Else
					Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' WinID is numeric, so its string form uses the Long conversions, unlike the score columns
		''' above it.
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

		''' <summary>
		''' The last string accessor follows the same pattern for the text PlayType column.
		''' </summary>
		Public Overridable Property s_PlayType As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayType) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayType)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayType)
				Else
					Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
				End If
			End Set
		End Property


	
#End Region  	

	''' <summary>
	''' Builds the parameterised INSERT that the base entity uses for new rows. Values are taken
	''' from each row through the parameters' SourceColumn bindings.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = new SQLiteCommand
		cmd.CommandType = CommandType.Text
		' MatchID is left out of both the column and VALUES lists, consistent with
		' GetAutoKeyColumns naming it as the auto key.
		cmd.CommandText = "INSERT INTO [Matches]([TournamentID],[Events],[GameNo],[MatchNo],[Round],[ID1],[ID2],[Score1],[Score2],[Score3],[WinID],[PlayType])" & _
		                  "VALUES(@TournamentID,@Events,@GameNo,@MatchNo,@Round,@ID1,@ID2,@Score1,@Score2,@Score3,@WinID,@PlayType)"
		' Shares the same full parameter list with the update command, including @MatchID.
		Me.CreateParameters(cmd)
		
		Return cmd
	
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = new SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "UPDATE [Matches] SET " & _
						  "[TournamentID]=@TournamentID,[Events]=@Events,[GameNo]=@GameNo,[MatchNo]=@MatchNo,[Round]=@Round,[ID1]=@ID1,[ID2]=@ID2,[Score1]=@Score1,[Score2]=@Score2,[Score3]=@Score3,[WinID]=@WinID,[PlayType]=@PlayType" & _
		                  " WHERE [MatchID]=@MatchID"
		' The same thirteen bindings used for insert supply the SET values and the @MatchID key.
		Me.CreateParameters(cmd)
	
		Return cmd
	
	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = new SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "DELETE FROM [Matches] " & _
		                    " WHERE [MatchID]=@MatchID"
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.MatchID)
		p.SourceColumn = ColumnNames.MatchID
		' The key is read from the row's Current version, the same version the insert and update
		' bindings use.
		p.SourceVersion = DataRowVersion.Current

	
		Return cmd
	
	End Function	
	
	''' <summary>
	''' Adds one parameter per column, each bound to its DataRow column through SourceColumn and to
	''' the Current row version, so every command reads the row's present values.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		
		' The thirteen parameters are added in table column order, starting with the MatchID key.
		p = cmd.Parameters.Add(Parameters.MatchID)
		p.SourceColumn = ColumnNames.MatchID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.TournamentID)
		p.SourceColumn = ColumnNames.TournamentID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Events)
		p.SourceColumn = ColumnNames.Events
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.GameNo)
		p.SourceColumn = ColumnNames.GameNo
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.MatchNo)
		p.SourceColumn = ColumnNames.MatchNo
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Round)
		p.SourceColumn = ColumnNames.Round
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.ID1)
		p.SourceColumn = ColumnNames.ID1
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.ID2)
		p.SourceColumn = ColumnNames.ID2
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Score1)
		p.SourceColumn = ColumnNames.Score1
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Score2)
		p.SourceColumn = ColumnNames.Score2
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Score3)
		p.SourceColumn = ColumnNames.Score3
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.WinID)
		p.SourceColumn = ColumnNames.WinID
		p.SourceVersion = DataRowVersion.Current

		' PlayType is the last column added, completing the same set of names that the insert and
		' update texts refer to.
		p = cmd.Parameters.Add(Parameters.PlayType)
		p.SourceColumn = ColumnNames.PlayType
		p.SourceVersion = DataRowVersion.Current


	End Sub
	
End Class
