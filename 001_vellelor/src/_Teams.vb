Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' Base entity for the Teams table. It is MustInherit, so callers use a derived class. The Where
''' and Aggregate clauses and the insert, update and delete commands are all defined here.
''' </summary>
Public MustInherit Class _Teams
    Inherits SQLiteEntity

    ''' <summary>
    ''' The base constructor runs first and these two assignments follow, so both names are set
    ''' before a derived constructor body runs and before any caller can reach Where, Aggregate,
    ''' LoadAll or LoadByPrimaryKey. Both strings must stay equal to the table name written into the
    ''' INSERT, UPDATE and DELETE text further down.
    ''' </summary>
    Public Sub New()
        ' QuerySource and MappingName both name the Teams table used by the SQL below.
        Me.QuerySource = "Teams"
        Me.MappingName = "Teams"
    End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Each clause belongs to one entity and offers two ways to add a condition per column. The
    ''' cached properties below add at most one parameter per column until reset, and TearOff adds a
    ''' new one on every read. Both paths put their parameters into the same list on the entity's
    ''' Query, so a load sees all of them together.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Every property read here creates a new WhereParameter and adds it to the entity's query.
        ''' Reading the same property twice therefore adds two conditions on that column, for
        ''' example a lower and an upper bound.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' Stores only the owning clause. Each property reaches through it to the clause's
            ''' private _entity field, which is allowed because this class is nested inside
            ''' WhereClause.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
	
	
            ''' <summary>
            ''' The column comes from ColumnNames and the SQLite parameter from Parameters, which
            ''' builds a new object on each read, so two reads never share one parameter instance.
            ''' </summary>
            Public ReadOnly Property TeamID() As WhereParameter
                Get
                    ' Equal is the starting operand. Callers change Operator on the returned
                    ' parameter for other comparisons.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamID, Parameters.TeamID, WhereParameter.Operand.Equal)
                    ' The parameter joins the query before it is returned, so it is already a
                    ' condition even if the caller never touches its Value or Operator afterwards.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TournamentID() As WhereParameter
                Get
                    ' Same three steps as TeamID: build with Equal, register on the query, return.
                    ' Only the column name and the @TournamentID parameter differ.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryID() As WhereParameter
                Get
                    ' CountryID is an Int64 column, so the Value set on this parameter should be a
                    ' 64-bit integer to match the DbType.Int64 parameter from Parameters.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Zone() As WhereParameter
                Get
                    ' Zone is one of the three text columns, so the parameter built here carries
                    ' DbType.String and its Value should be a String.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Zone, Parameters.Zone, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Seed() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Seed, Parameters.Seed, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property GroupName() As WhereParameter
                Get
                    ' GroupName is text as well, paired with a DbType.String parameter like Zone.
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

            Public ReadOnly Property Score() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Score, Parameters.Score, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Control() As WhereParameter
                Get
                    ' Control is the last of the text columns, bound as DbType.String like Zone
                    ' and GroupName.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


	        ''' <summary>
	        ''' Set once in the constructor and never replaced, so every tear-off property works
	        ''' against the same clause and therefore the same entity.
	        ''' </summary>
	        private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' The first read goes through TearOff and caches the result. Later reads return the same
        ''' parameter, so setting Value again changes the existing condition instead of adding
        ''' another.
        ''' </summary>
        Public ReadOnly Property TeamID() As WhereParameter 
            Get
                ' Nothing means no condition on TeamID has been added through this property yet;
                ' WhereClauseReset puts it back to Nothing, after which the next read adds a fresh
                ' condition.
                If _TeamID_W Is Nothing Then
                    ' Delegating to TearOff keeps the build-and-register step in one place; the
                    ' cache only decides whether that step runs. Example: reading Where.TeamID
                    ' three times adds one condition, while reading Where.TearOff.TeamID three
                    ' times adds three.
                    _TeamID_W = TearOff.TeamID
                End If
                Return _TeamID_W
            End Get
        End Property

        Public ReadOnly Property TournamentID() As WhereParameter 
            Get
                ' Same caching rule as TeamID. Mixing Where.TournamentID with
                ' Where.TearOff.TournamentID gives two conditions on that column, only one of them
                ' cached.
                If _TournamentID_W Is Nothing Then
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
            End Get
        End Property

        Public ReadOnly Property CountryID() As WhereParameter 
            Get
                If _CountryID_W Is Nothing Then
                    _CountryID_W = TearOff.CountryID
                End If
                Return _CountryID_W
            End Get
        End Property

        Public ReadOnly Property Zone() As WhereParameter 
            Get
                If _Zone_W Is Nothing Then
                    _Zone_W = TearOff.Zone
                End If
                Return _Zone_W
            End Get
        End Property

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

        Public ReadOnly Property Score() As WhereParameter 
            Get
                If _Score_W Is Nothing Then
                    _Score_W = TearOff.Score
                End If
                Return _Score_W
            End Get
        End Property

        Public ReadOnly Property Control() As WhereParameter 
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property

	    ''' <summary>
	    ''' One cache slot per column, each starting as Nothing. A slot is filled by its property on
	    ''' first read and emptied only by WhereClauseReset or by FlushData discarding the whole
	    ''' clause.
	    ''' </summary>
	    Private _TeamID_W As WhereParameter = Nothing
	    Private _TournamentID_W As WhereParameter = Nothing
	    Private _CountryID_W As WhereParameter = Nothing
	    Private _Zone_W As WhereParameter = Nothing
	    Private _Seed_W As WhereParameter = Nothing
	    Private _GroupName_W As WhereParameter = Nothing
	    Private _MatchPlay_W As WhereParameter = Nothing
	    Private _MatchWin_W As WhereParameter = Nothing
	    Private _MatchLost_W As WhereParameter = Nothing
	    Private _GameWin_W As WhereParameter = Nothing
	    Private _GameLost_W As WhereParameter = Nothing
	    Private _PointWin_W As WhereParameter = Nothing
	    Private _PointLost_W As WhereParameter = Nothing
	    Private _Score_W As WhereParameter = Nothing
	    Private _Control_W As WhereParameter = Nothing


        ''' <summary>
        ''' Clears the cached parameters as well as the query's own list. Clearing only the query
        ''' would leave these properties returning parameters that are no longer part of it.
        ''' </summary>
        Public Sub WhereClauseReset()

        ' When a column is added to the table, its cache slot must be added to this list as well
        ' as to the field list above, or its property would keep handing out a parameter the query
        ' no longer holds.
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
            ' The query's list also holds tear-off parameters that were never cached, so they are
            ' removed here too even though no field refers to them.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
        ''' <summary>
        ''' The entity whose Query receives every parameter this clause creates.
        ''' </summary>
        Private _entity As BusinessEntity
	    ''' <summary>
	    ''' Typed as BusinessEntity rather than _Teams; the clause only uses the entity's Query.
	    ''' Where passes Me, so each _Teams instance gets a clause tied to itself.
	    ''' </summary>
	    Public Sub New(ByVal entity As BusinessEntity)
		    Me._entity = entity
	    End Sub
		
	    ''' <summary>
	    ''' One tear-off per clause, created on first use. It holds only the back-reference to this
	    ''' clause, so sharing it costs nothing.
	    ''' </summary>
	    Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                ' Created once per clause and then reused, so every read of TearOff on this clause
                ' returns the same object, all feeding the same entity.
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffWhereParameter(Me)
                End If

		        Return _tearOff
            End Get
	    End Property

        Private _tearOff As TearOffWhereParameter
    End Class	

    ''' <summary>
    ''' Created on first use and kept until FlushData. The cached parameters inside it last exactly
    ''' as long as it does.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            ' One clause per entity means cached parameters persist across loads: a condition
            ' added before one Load is still on Where for the next, until WhereClauseReset clears
            ' it.
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
	        Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Nothing until Where is first read, and set back to Nothing by FlushData.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates. TearOff adds a new AggregateParameter on every read, and
    ''' the plain properties cache the first one.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
        ''' <summary>
        ''' Every read creates a new AggregateParameter and adds it to the entity's query. Two reads
        ''' of one property give two aggregates over that column.
        ''' </summary>
        Public class TearOffAggregateParameter

            ''' <summary>
            ''' Keeps only the owning clause; the properties below reach its private _entity through
            ''' it, which the nesting allows.
            ''' </summary>
            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
		
        Public ReadOnly Property TeamID() As AggregateParameter
            Get
                ' Only the column and a fresh parameter are passed; unlike the where tear-off
                ' there is no operand argument here.
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TeamID, Parameters.TeamID)
                ' Registered before being returned, so reading a property adds an aggregate to the
                ' query even when the returned object is not used further.
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

			
        Public ReadOnly Property TournamentID() As AggregateParameter
            Get
                ' Same steps as TeamID with the TournamentID column and the @TournamentID
                ' parameter.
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

			
        Public ReadOnly Property Zone() As AggregateParameter
            Get
                ' Zone is a text column; its parameter from Parameters is DbType.String, unlike
                ' the Int64 columns around it.
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Zone, Parameters.Zone)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

			
        Public ReadOnly Property Seed() As AggregateParameter
            Get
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

			
        Public ReadOnly Property Score() As AggregateParameter
            Get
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
	        ''' Set once by the constructor; every aggregate tear-off property goes through it to
	        ''' reach the entity's Query.
	        ''' </summary>
	        private _clause as AggregateClause
        End Class
#End Region	

        ''' <summary>
        ''' The first read goes through TearOff and caches the result. Later reads return the same
        ''' parameter rather than adding another aggregate.
        ''' </summary>
        Public ReadOnly Property TeamID() As AggregateParameter 
            Get
                ' Nothing means no aggregate on TeamID has been cached yet; AggregateClauseReset
                ' returns the slot to Nothing.
                If _TeamID_W Is Nothing Then
                    ' Example: reading Aggregate.TeamID twice adds one aggregate, while reading
                    ' Aggregate.TearOff.TeamID twice adds two.
                    _TeamID_W = TearOff.TeamID
                End If
                Return _TeamID_W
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

        Public ReadOnly Property CountryID() As AggregateParameter 
            Get
                If _CountryID_W Is Nothing Then
                    _CountryID_W = TearOff.CountryID
                End If
                Return _CountryID_W
            End Get
        End Property

        Public ReadOnly Property Zone() As AggregateParameter 
            Get
                If _Zone_W Is Nothing Then
                    _Zone_W = TearOff.Zone
                End If
                Return _Zone_W
            End Get
        End Property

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

        Public ReadOnly Property Score() As AggregateParameter 
            Get
                If _Score_W Is Nothing Then
                    _Score_W = TearOff.Score
                End If
                Return _Score_W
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

	    ''' <summary>
	    ''' Cache slots for aggregates, separate from the where slots with the same names; resetting
	    ''' one clause does not touch the other.
	    ''' </summary>
	    Private _TeamID_W As AggregateParameter = Nothing
	    Private _TournamentID_W As AggregateParameter = Nothing
	    Private _CountryID_W As AggregateParameter = Nothing
	    Private _Zone_W As AggregateParameter = Nothing
	    Private _Seed_W As AggregateParameter = Nothing
	    Private _GroupName_W As AggregateParameter = Nothing
	    Private _MatchPlay_W As AggregateParameter = Nothing
	    Private _MatchWin_W As AggregateParameter = Nothing
	    Private _MatchLost_W As AggregateParameter = Nothing
	    Private _GameWin_W As AggregateParameter = Nothing
	    Private _GameLost_W As AggregateParameter = Nothing
	    Private _PointWin_W As AggregateParameter = Nothing
	    Private _PointLost_W As AggregateParameter = Nothing
	    Private _Score_W As AggregateParameter = Nothing
	    Private _Control_W As AggregateParameter = Nothing


        ''' <summary>
        ''' Clears the cached parameters together with the query's aggregate list, so the two cannot
        ''' fall out of step.
        ''' </summary>
        Public Sub AggregateClauseReset()

        ' When a column is added, its slot must be cleared here as well, or its property would
        ' keep returning an aggregate the query no longer holds.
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
            ' Tear-off aggregates that were never cached sit in the same list on the query, so
            ' they are flushed here too.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
	
        Private _entity As BusinessEntity
	    ''' <summary>
	    ''' Takes BusinessEntity and keeps it for the tear-off to reach; Aggregate passes Me.
	    ''' </summary>
	    Public Sub New(ByVal entity As BusinessEntity)
		    Me._entity = entity
	    End Sub
		
	    ''' <summary>
	    ''' Same pattern as the where tear-off: one instance per clause, created on first use.
	    ''' </summary>
	    Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                ' One tear-off per clause, reused on every later read.
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffAggregateParameter(Me)
                End If

		        Return _tearOff
            End Get
	    End Property

        Private _tearOff As TearOffAggregateParameter
    End Class	

    ''' <summary>
    ''' Created on first use. FlushData drops it, so the next access starts with an empty cache.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            ' Created on first read and kept until FlushData, so cached aggregates carry over
            ' between loads on the same entity.
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
	        Return _aggregateClause
        End Get
    End Property

    ''' <summary>
    ''' Nothing until Aggregate is first read, and set back to Nothing by FlushData.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' Only forwards to the base class; unlike FlushData it leaves both clauses and their cached
	''' parameters as they are.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' The clauses are dropped before the base flush, so the next use of Where or Aggregate builds
	''' new ones with empty caches.
	''' </summary>
	Public Overrides Sub FlushData()
		' Dropping the where clause discards its cache slots and its tear-off in one step;
		' WhereClauseReset is not called here.
		Me._whereClause = nothing
		Me._aggregateClause = nothing
		' Called last, after this class's own state is dropped; whatever the base flush clears is
		' left to it.
		MyBase.FlushData()
	End Sub	

	''' <summary>
	''' Tells the base class which column the database fills on insert. The insert command omits
	''' this column for that reason.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
		' A single column name is returned. If the key column were renamed, this string, the
		' insert column list and ColumnNames.TeamID would all have to change together.
		Return "TeamID"
	End Function
	
	Protected Overrides Function GetInsertCommand() As IDbCommand
        ' A new command is created on every call, and no connection or transaction is set on it in
        ' this method.
        Dim cmd As SQLiteCommand = New SQLiteCommand
        cmd.CommandType = CommandType.Text
        ' TeamID is left out of this column list because GetAutoKeyColumns names it as the
        ' automatic key, so the database assigns it on insert.
        cmd.CommandText = "INSERT INTO [Teams]([TournamentID],[CountryID],[Zone],[Seed],[GroupName],[MatchPlay],[MatchWin],[MatchLost],[GameWin],[GameLost],[PointWin],[PointLost],[Score],[Control])VALUES(@TournamentID,@CountryID,@Zone,@Seed,@GroupName,@MatchPlay,@MatchWin,@MatchLost,@GameWin,@GameLost,@PointWin,@PointLost,@Score,@Control)" 
        ' The same parameter set serves insert and update, so @TeamID is added here as well. With
        ' SourceColumn set, each parameter draws its value from the matching column of the row
        ' being written.
        CreateParameters(cmd)
		
        Return cmd
  	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
        ' Built fresh like the insert command; nothing is kept between calls.
        Dim cmd As SQLiteCommand = New SQLiteCommand
        cmd.CommandType = CommandType.Text
        ' All fourteen non-key columns are written on every update, whether or not they changed.
        ' Only TeamID stays out of the SET list, and it alone selects the row.
        cmd.CommandText = "UPDATE [Teams] SET [TournamentID]=@TournamentID,[CountryID]=@CountryID,[Zone]=@Zone,[Seed]=@Seed,[GroupName]=@GroupName,[MatchPlay]=@MatchPlay,[MatchWin]=@MatchWin,[MatchLost]=@MatchLost,[GameWin]=@GameWin,[GameLost]=@GameLost,[PointWin]=@PointWin,[PointLost]=@PointLost,[Score]=@Score,[Control]=@Control WHERE [TeamID]=@TeamID" 
        ' @TeamID feeds the WHERE and takes the row's Current version, so if TeamID was changed in
        ' memory after loading, the update matches on the changed value rather than the loaded
        ' one.
        CreateParameters(cmd)

        Return cmd
	End Function	
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
        ' Built new on each call, like the insert and update commands.
        Dim cmd As SQLiteCommand = New SQLiteCommand
        cmd.CommandType = CommandType.Text
        ' Rows are deleted by TeamID alone; no other column is compared.
        cmd.CommandText = "DELETE FROM [Teams]  WHERE [TeamID]=@TeamID"
		
		Dim p As SQLiteParameter
		' Only @TeamID is added, because the delete text names no other parameter.
		p = cmd.Parameters.Add(Parameters.TeamID)
		p.SourceColumn = ColumnNames.TeamID
		p.SourceVersion = DataRowVersion.Current

        Return cmd
    End Function
	
	''' <summary>
	''' Called by both GetInsertCommand and GetUpdateCommand, so every @ name used in either text
	''' must be added here. Each name comes from Parameters and each SourceColumn from ColumnNames.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
        Dim p As SQLiteParameter
		' SourceColumn and SourceVersion are the ADO.NET way of binding a parameter to a DataRow
		' column, so when the command runs for a row the value is taken from that column rather
		' than set by hand.
		p = cmd.Parameters.Add(Parameters.TeamID)
		p.SourceColumn = ColumnNames.TeamID
		p.SourceVersion = DataRowVersion.Current
	
	    ' Each block repeats the same three steps. Adding a column needs a new block here, a new
	    ' Parameters property and a new ColumnNames constant, all with matching names.
	    p = cmd.Parameters.Add(Parameters.TournamentID)
		p.SourceColumn = ColumnNames.TournamentID
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.CountryID)
		p.SourceColumn = ColumnNames.CountryID
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.Zone)
		p.SourceColumn = ColumnNames.Zone
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.Seed)
		p.SourceColumn = ColumnNames.Seed
		p.SourceVersion = DataRowVersion.Current

	    ' GroupName is bound as DbType.String, as Parameters defines it.
	    p = cmd.Parameters.Add(Parameters.GroupName)
		p.SourceColumn = ColumnNames.GroupName
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.MatchPlay)
		p.SourceColumn = ColumnNames.MatchPlay
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.MatchWin)
		p.SourceColumn = ColumnNames.MatchWin
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.MatchLost)
		p.SourceColumn = ColumnNames.MatchLost
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.GameWin)
		p.SourceColumn = ColumnNames.GameWin
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.GameLost)
		p.SourceColumn = ColumnNames.GameLost
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.PointWin)
		p.SourceColumn = ColumnNames.PointWin
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.PointLost)
		p.SourceColumn = ColumnNames.PointLost
		p.SourceVersion = DataRowVersion.Current

	    p = cmd.Parameters.Add(Parameters.Score)
		p.SourceColumn = ColumnNames.Score
		p.SourceVersion = DataRowVersion.Current

	    ' Last of fifteen blocks, one per ColumnNames constant.
	    p = cmd.Parameters.Add(Parameters.Control)
		p.SourceColumn = ColumnNames.Control
		p.SourceVersion = DataRowVersion.Current

    End Sub	
	
	''' <summary>
	''' Loads with whatever conditions are currently on the query. With none, every row of Teams is
	''' loaded.
	''' </summary>
	Public Function LoadAll() As Boolean
	
        ' The Boolean from Query.Load is returned unchanged. A TeamID condition left by
        ' LoadByPrimaryKey stays cached on Where, so call Where.WhereClauseReset first when every
        ' row is wanted.
        Return Me.Query.Load()
		
	End Function
		
	''' <summary>
	''' Sets the value on the cached TeamID where parameter. Any other conditions already added
	''' through Where also apply to this load. A second call reuses the same parameter with the new
	''' value.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal TeamID As Int64) As Boolean
		
        ' The cached parameter keeps whatever Operator it was last given, so if a caller changed
        ' Operator on Where.TeamID earlier, this load uses that operator rather than Equal.
        Me.Where.TeamID.Value = TeamID

        Return Me.Query.Load()
		
	End Function


	
    ''' <summary>
    ''' Int64 because SQLite stores integers as 64-bit values. When a column may be null, check
    ''' IsColumnNull or use the s_ variant instead of these typed properties.
    ''' </summary>
    Public Overridable Property TeamID As Int64
        Get
			' Reads the column by its ColumnNames key; the same string names the DataRow column
			' and the SQL column.
			Return MyBase.GetLong(ColumnNames.TeamID)
        End Get
        Set(ByVal Value As Int64)
			' s_TeamID writes through this setter too, so an override of TeamID also sees values
			' assigned as text.
			MyBase.SetLong(ColumnNames.TeamID, Value)
        End Set
    End Property
		
    Public Overridable Property TournamentID As Int64
        Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
        End Get
        Set(ByVal Value As Int64)
			' Like TeamID, the s_TournamentID setter also ends here.
			MyBase.SetLong(ColumnNames.TournamentID, Value)
        End Set
    End Property
		
    Public Overridable Property CountryID As Int64
        Get
			Return MyBase.GetLong(ColumnNames.CountryID)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.CountryID, Value)
        End Set
    End Property
		
    ''' <summary>
    ''' Zone, GroupName and Control are the only text columns; all the others are Int64.
    ''' </summary>
    Public Overridable Property Zone As String
        Get
			' Read with GetString rather than GetLong, matching the String type and the
			' DbType.String parameter for @Zone.
			Return MyBase.GetString(ColumnNames.Zone)
        End Get
        Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Zone, Value)
        End Set
    End Property
		
    Public Overridable Property Seed As Int64
        Get
			Return MyBase.GetLong(ColumnNames.Seed)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.Seed, Value)
        End Set
    End Property
		
    Public Overridable Property GroupName As String
        Get
			Return MyBase.GetString(ColumnNames.GroupName)
        End Get
        Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.GroupName, Value)
        End Set
    End Property
		
    Public Overridable Property MatchPlay As Int64
        Get
			Return MyBase.GetLong(ColumnNames.MatchPlay)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.MatchPlay, Value)
        End Set
    End Property
		
    Public Overridable Property MatchWin As Int64
        Get
			Return MyBase.GetLong(ColumnNames.MatchWin)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.MatchWin, Value)
        End Set
    End Property
		
    Public Overridable Property MatchLost As Int64
        Get
			Return MyBase.GetLong(ColumnNames.MatchLost)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.MatchLost, Value)
        End Set
    End Property
		
    Public Overridable Property GameWin As Int64
        Get
			Return MyBase.GetLong(ColumnNames.GameWin)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.GameWin, Value)
        End Set
    End Property
		
    Public Overridable Property GameLost As Int64
        Get
			Return MyBase.GetLong(ColumnNames.GameLost)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.GameLost, Value)
        End Set
    End Property
		
    Public Overridable Property PointWin As Int64
        Get
			Return MyBase.GetLong(ColumnNames.PointWin)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.PointWin, Value)
        End Set
    End Property
		
    Public Overridable Property PointLost As Int64
        Get
			Return MyBase.GetLong(ColumnNames.PointLost)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.PointLost, Value)
        End Set
    End Property
		
    Public Overridable Property Score As Int64
        Get
			Return MyBase.GetLong(ColumnNames.Score)
        End Get
        Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.Score, Value)
        End Set
    End Property
		
    Public Overridable Property Control As String
        Get
			' Control is read and written with the same string helpers as Zone and GroupName.
			Return MyBase.GetString(ColumnNames.Control)
        End Get
        Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Control, Value)
        End Set
    End Property


	
	''' <summary>
	''' An empty string stands for a null column in both directions. The getter returns String.Empty
	''' for null, and the setter stores null when given String.Empty. Any other text is handed to
	''' SetLongAsString.
	''' </summary>
	Public Overridable Property s_TeamID As String
		Get
            ' The null check runs before GetLongAsString, so a null TeamID comes back as
            ' String.Empty without the conversion being attempted.
            If Me.IsColumnNull(ColumnNames.TeamID) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.TeamID)
		End Get
		Set(ByVal Value As String)
			' VB's = on strings treats Nothing as equal to String.Empty, so both s_TeamID =
			' Nothing and s_TeamID = "" reach SetColumnNull.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.TeamID)
			Else
			' The value from SetLongAsString is assigned through the typed TeamID property, so the
			' final write goes through that Overridable setter and SetLong.
			Me.TeamID = MyBase.SetLongAsString(ColumnNames.TeamID, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_TournamentID As String
		Get
            ' Same null-first order as s_TeamID.
            If Me.IsColumnNull(ColumnNames.TournamentID) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			' Nothing counts as empty here too, by VB string equality, so it also stores null.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
			Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_CountryID As String
		Get
            If Me.IsColumnNull(ColumnNames.CountryID) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.CountryID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID)
			Else
			Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
			End If
		End Set
	End Property
		
		''' <summary>
		''' Same empty-string rule as s_TeamID. A Zone that is a real empty string cannot be told
		''' apart from null through this property, and assigning "" stores null.
		''' </summary>
		Public Overridable Property s_Zone As String
		Get
            If Me.IsColumnNull(ColumnNames.Zone) = True Then
	            Return String.Empty
            End If

			' GetStringAsString is the text counterpart of GetLongAsString; the null case has
			' already returned above.
			Return MyBase.GetStringAsString(ColumnNames.Zone)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Zone)
			Else
			' A non-empty value ends in the Zone setter, the same route the Int64 s_ properties
			' take through their typed setters.
			Me.Zone = MyBase.SetStringAsString(ColumnNames.Zone, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_Seed As String
		Get
            If Me.IsColumnNull(ColumnNames.Seed) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.Seed)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Seed)
			Else
			' Example: s_Seed = "3" goes to SetLongAsString and then the Seed setter; s_Seed = ""
			' nulls the column instead.
			Me.Seed = MyBase.SetLongAsString(ColumnNames.Seed, Value)
			End If
		End Set
	End Property
		
		''' <summary>
		''' Same rule as s_Zone: assigning "" stores null rather than an empty group name.
		''' </summary>
		Public Overridable Property s_GroupName As String
		Get
            If Me.IsColumnNull(ColumnNames.GroupName) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetStringAsString(ColumnNames.GroupName)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.GroupName)
			Else
			' Same path as s_Zone: text that is not empty goes through SetStringAsString and then
			' the GroupName setter.
			Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_MatchPlay As String
		Get
            If Me.IsColumnNull(ColumnNames.MatchPlay) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.MatchPlay)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MatchPlay)
			Else
			Me.MatchPlay = MyBase.SetLongAsString(ColumnNames.MatchPlay, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_MatchWin As String
		Get
            If Me.IsColumnNull(ColumnNames.MatchWin) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.MatchWin)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MatchWin)
			Else
			Me.MatchWin = MyBase.SetLongAsString(ColumnNames.MatchWin, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_MatchLost As String
		Get
            If Me.IsColumnNull(ColumnNames.MatchLost) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.MatchLost)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MatchLost)
			Else
			Me.MatchLost = MyBase.SetLongAsString(ColumnNames.MatchLost, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_GameWin As String
		Get
            If Me.IsColumnNull(ColumnNames.GameWin) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.GameWin)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.GameWin)
			Else
			Me.GameWin = MyBase.SetLongAsString(ColumnNames.GameWin, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_GameLost As String
		Get
            If Me.IsColumnNull(ColumnNames.GameLost) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.GameLost)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.GameLost)
			Else
			Me.GameLost = MyBase.SetLongAsString(ColumnNames.GameLost, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_PointWin As String
		Get
            If Me.IsColumnNull(ColumnNames.PointWin) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.PointWin)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PointWin)
			Else
			Me.PointWin = MyBase.SetLongAsString(ColumnNames.PointWin, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_PointLost As String
		Get
            If Me.IsColumnNull(ColumnNames.PointLost) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.PointLost)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PointLost)
			Else
			Me.PointLost = MyBase.SetLongAsString(ColumnNames.PointLost, Value)
			End If
		End Set
	End Property
		
		Public Overridable Property s_Score As String
		Get
            If Me.IsColumnNull(ColumnNames.Score) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetLongAsString(ColumnNames.Score)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Score)
			Else
			' Score follows the Int64 pattern: empty or Nothing stores null, and any other text
			' goes through SetLongAsString and the Score setter.
			Me.Score = MyBase.SetLongAsString(ColumnNames.Score, Value)
			End If
		End Set
	End Property
		
		''' <summary>
		''' Same rule as s_Zone: assigning "" stores null.
		''' </summary>
		Public Overridable Property s_Control As String
		Get
            If Me.IsColumnNull(ColumnNames.Control) = True Then
	            Return String.Empty
            End If

			Return MyBase.GetStringAsString(ColumnNames.Control)
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Control)
			Else
			' Non-empty text reaches the Control setter, so an override of Control also sees
			' values assigned through s_Control.
			Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)
			End If
		End Set
	End Property


	
	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, so each command gets its own
	''' instance and no parameter object is shared between commands. The names and DbTypes here must
	''' match the @ names in the SQL text above.
	''' </summary>
	Protected Class Parameters 
		
		Public Shared ReadOnly Property TeamID As SQLiteParameter
			Get
				' @TeamID is bound by the update's WHERE and by the delete command.
				Return New SQLiteParameter("@TeamID", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				' Int64 to match the TournamentID property; the name @TournamentID must equal the
				' placeholder in both the insert and update text.
				Return New SQLiteParameter("@TournamentID", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryID", DbType.Int64)
			End Get
		End Property
					
		''' <summary>
		''' DbType.String to match the String property Zone. Changing the type here without changing
		''' the property would bind values of the wrong type.
		''' </summary>
		Public Shared ReadOnly Property Zone As SQLiteParameter
			Get
				Return New SQLiteParameter("@Zone", DbType.String)
			End Get
		End Property
					
		Public Shared ReadOnly Property Seed As SQLiteParameter
			Get
				Return New SQLiteParameter("@Seed", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property GroupName As SQLiteParameter
			Get
				' String, like Zone, to match the GroupName property.
				Return New SQLiteParameter("@GroupName", DbType.String)
			End Get
		End Property
					
		Public Shared ReadOnly Property MatchPlay As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchPlay", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property MatchWin As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchWin", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property MatchLost As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchLost", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property GameWin As SQLiteParameter
			Get
				Return New SQLiteParameter("@GameWin", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property GameLost As SQLiteParameter
			Get
				Return New SQLiteParameter("@GameLost", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property PointWin As SQLiteParameter
			Get
				Return New SQLiteParameter("@PointWin", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property PointLost As SQLiteParameter
			Get
				Return New SQLiteParameter("@PointLost", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property Score As SQLiteParameter
			Get
				Return New SQLiteParameter("@Score", DbType.Int64)
			End Get
		End Property
					
		Public Shared ReadOnly Property Control As SQLiteParameter
			Get
				' String, the third and last text column.
				Return New SQLiteParameter("@Control", DbType.String)
			End Get
		End Property


	End Class
	
	''' <summary>
	''' These strings must match the column names used in the SQL text and in the Parameters class.
	''' They are also the keys the base class reads and writes row values by.
	''' </summary>
	Public Class ColumnNames
		
		''' <summary>
		''' Public Const values are copied into code that uses them when it is compiled, so renaming
		''' a column means rebuilding every caller as well as changing this string.
		''' </summary>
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
		''' Shared by every caller and Nothing until ToPropertyName first runs, so one table serves
		''' all instances.
		''' </summary>
		Shared Private ht As Hashtable = Nothing	
		''' <summary>
		''' Keys and values are the same strings, so a known column name comes back unchanged. A
		''' name that is not in the table has no entry. The table is filled once, on the first call.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String

			' The table is built on the first call only; later calls go straight to the lookup.
			If ht Is Nothing Then
			
				ht = new Hashtable
			
				' Inside ColumnNames, TeamID on its own refers to the constant here, not to the
				' entity's TeamID property, so key and value are the same string.
				ht(TeamID) = ColumnNames.TeamID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(CountryID) = ColumnNames.CountryID
				ht(Zone) = ColumnNames.Zone
				ht(Seed) = ColumnNames.Seed
				ht(GroupName) = ColumnNames.GroupName
				ht(MatchPlay) = ColumnNames.MatchPlay
				ht(MatchWin) = ColumnNames.MatchWin
				ht(MatchLost) = ColumnNames.MatchLost
				ht(GameWin) = ColumnNames.GameWin
				ht(GameLost) = ColumnNames.GameLost
				ht(PointWin) = ColumnNames.PointWin
				ht(PointLost) = ColumnNames.PointLost
				ht(Score) = ColumnNames.Score
				ht(Control) = ColumnNames.Control

			End If
			
			' A Hashtable with string keys compares them case-sensitively by default, so
			' ToPropertyName("Score") returns "Score" but ToPropertyName("score") finds no entry.
			Return CStr(ht(columnName))
			
		End Function
		
	End Class
	
	''' <summary>
	''' The property names equal the column names for every column of Teams.
	''' </summary>
	Public Class PropertyNames
		
		''' <summary>
		''' Same strings as ColumnNames; a change to one must be matched in the other for property
		''' and column names to stay equal.
		''' </summary>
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
		''' A separate shared table from the one in ColumnNames, filled by ToColumnName on its first
		''' call.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
		''' <summary>
		''' Keys and values are the same strings, so a known property name comes back unchanged. A
		''' name that is not in the table has no entry. The table is filled once, on the first call.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable

				' Here TeamID resolves to PropertyNames.TeamID, so each key maps to itself.
				ht(TeamID) = PropertyNames.TeamID
				ht(TournamentID) = PropertyNames.TournamentID
				ht(CountryID) = PropertyNames.CountryID
				ht(Zone) = PropertyNames.Zone
				ht(Seed) = PropertyNames.Seed
				ht(GroupName) = PropertyNames.GroupName
				ht(MatchPlay) = PropertyNames.MatchPlay
				ht(MatchWin) = PropertyNames.MatchWin
				ht(MatchLost) = PropertyNames.MatchLost
				ht(GameWin) = PropertyNames.GameWin
				ht(GameLost) = PropertyNames.GameLost
				ht(PointWin) = PropertyNames.PointWin
				ht(PointLost) = PropertyNames.PointLost
				ht(Score) = PropertyNames.Score
				ht(Control) = PropertyNames.Control

			End If
			
			' Case-sensitive lookup as in ToPropertyName; an unknown or differently cased name
			' finds no entry.
			Return CStr(ht(propertyName))
			
		End Function
	
	End Class
	
	''' <summary>
	''' Names of the s_ string properties. Each one differs from its column name only by the "s_"
	''' prefix.
	''' </summary>
	Public Class StringPropertyNames
		
		''' <summary>
		''' These carry the s_ prefix, so none of them is a key in either lookup table;
		''' ToColumnName(StringPropertyNames.TeamID) finds no entry.
		''' </summary>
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
	
End Class
