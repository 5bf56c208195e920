Option Strict On
Option Explicit On 

Imports System
Imports System.Data
Imports System.Collections

Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' Base entity for the TeamLineUp table. It is MustInherit, so instances come only from a derived
''' class, which can override any of the Overridable properties.
''' </summary>
Public MustInherit Class _TeamLineUp
    Inherits SQLiteEntity

    ''' <summary>
    ''' Both names point at the TeamLineUp table, and the command texts below name the same table. A
    ''' rename must change all of them together.
    ''' </summary>
    Public Sub New() 
        ' Set first in the constructor, so both values are in place before any later Where,
        ' Aggregate, Load or save call on this entity builds SQL through the base class. In VB a
        ' derived constructor runs its own body after this one, so it could still replace them.
        Me.QuerySource = "TeamLineUp"
        ' The two are separate base-class properties and nothing ties them together except this
        ' pair of assignments, so changing only one would let them name different tables.
        Me.MappingName = "TeamLineUp"
    End Sub

    ''' <summary>
    ''' Sets no column defaults; a new row's columns are left as the base class creates them.
    ''' </summary>
    Public Overrides Sub AddNew()
        ' A derived class that wants starting values for a new row should call this first and then
        ' assign through the typed or s_ properties, since this override adds nothing after the
        ' base call.
        MyBase.AddNew()
        
    End Sub
	
    ''' <summary>
    ''' Drops both clause objects, so the next read of Where or Aggregate starts with empty caches
    ''' instead of handing back parameters from an earlier query. Emptying the Query's own parameter
    ''' lists is left to MyBase.FlushData and the two reset methods.
    ''' </summary>
    Public Overrides Sub FlushData()
        ' Only the references are dropped here; these two lines do not remove from Query the
        ' parameters the old clauses registered. The next read of Where builds a fresh WhereClause
        ' whose twenty cached fields are all Nothing.
        Me._whereClause = nothing
        ' Same for the aggregate side: the next read of Aggregate builds a new AggregateClause
        ' with empty cached fields and a new tear-off.
        Me._aggregateClause = nothing		
        ' Runs after both clause fields are cleared; those two lines are this override's only
        ' additions to the base flush.
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Tells the base class that the database fills LineUpID. This is why the INSERT text omits the
    ''' column while UPDATE and DELETE use it as the key.
    ''' </summary>
    Public Overrides Function GetAutoKeyColumns() As String
        ' The literal must equal ColumnNames.LineUpID and the key named in the UPDATE and DELETE
        ' texts. It is written out rather than taken from the constant, so a rename has to change
        ' it here as well.
        Return "LineUpID"
    End Function
	
#Region "Where Clause"
    ''' <summary>
    ''' Filters for loading TeamLineUp rows. A condition joins the owning entity's Query when a
    ''' property is first read, not when its Value is set. Even a read that never sets a value
    ''' registers a parameter.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The clause stores the entity rather than its Query, and both the cached properties and
        ''' the tear-offs reach Query through it on each read. Where passes Me, so a clause obtained
        ''' from Where belongs to the entity that created it.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        ''' <summary>
        ''' Created on first use. It carries no filter state, which is why WhereClauseReset leaves
        ''' it in place.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                ' Built on the first read of TearOff, which includes the first read of any cached
                ' property, because every cached getter goes through TearOff.
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                ' Later reads return the same object until the whole clause is discarded by
                ' FlushData on the entity.
                Return _tearOff
            End Get
        End Property

        #Region "TearOff's"
        ''' <summary>
        ''' Uncached counterpart of the WhereClause properties. It holds only a link back to its
        ''' clause, so one instance per clause is kept and is never reset.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' TearOff passes the owning clause here, so for a tear-off obtained that way _clause
            ''' is set before any property below is read.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
		
            ''' <summary>
            ''' Each read of a tear-off property builds a new parameter and adds it to the query at
            ''' once, so reading the same property twice adds two conditions on one column. That is
            ''' how one column is tested twice, for example against a lower and an upper bound. Keep
            ''' the returned object, since a second read gives a different one. The operand starts
            ''' as Equal.
            ''' </summary>
            Public ReadOnly Property LineUpID() As WhereParameter
                Get
                    ' The three arguments are the column to filter, a new @LineUpID parameter
                    ' typed Int64, and the starting comparison. Parameters builds a fresh
                    ' SQLiteParameter on every read, so two conditions on LineUpID each get their
                    ' own parameter object.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID, Parameters.LineUpID, WhereParameter.Operand.Equal)
                    ' Registration happens inside the getter, before the caller has set any Value,
                    ' so a condition that is read but never given a value is already part of
                    ' Query.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    ' The tear-off keeps no reference to this object, so the returned value is the
                    ' caller's only handle to the condition just added.
                    Return where
                End Get
            End Property

            Public ReadOnly Property TournamentID() As WhereParameter
                Get
                    ' Example: reading TearOff.TournamentID twice gives two distinct parameters,
                    ' both Equal, both in Query. Setting them to 3 and 4 and loading with "AND"
                    ' asks for TournamentID to equal both, which no row can do unless one operand
                    ' is changed.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryID() As WhereParameter
                Get
                    ' The parameter is typed Int64, so Value should be a whole number; nothing in
                    ' this getter converts a string such as "12" into one.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property ExistID() As WhereParameter
                Get
                    ' Built the same way as the conditions above, with its own fresh Int64
                    ' parameter and an Equal operand.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.ExistID, Parameters.ExistID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Events() As WhereParameter
                Get
                    ' Events is the first text column. Its parameter is typed String, so Value
                    ' should be a String, and with the default Equal operand the condition is an
                    ' exact text match.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID1() As WhereParameter
                Get
                    ' PlayerID1 and PlayerID2 are separate columns with separate conditions. A
                    ' test for one player in either slot cannot be built from two Equal
                    ' conditions, because the load joins them with AND and both would have to
                    ' match.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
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

            Public ReadOnly Property Ranking() As WhereParameter
                Get
                    ' Example range: keep two TearOff.Ranking results, give each its own operand,
                    ' and set their values to bounds such as 1 and 10. The cached Where.Ranking
                    ' could hold only one of the two.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Ranking, Parameters.Ranking, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Speed() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Speed, Parameters.Speed, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Stamina() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Stamina, Parameters.Stamina, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Serve() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Serve, Parameters.Serve, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Warmup() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Warmup, Parameters.Warmup, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Consistence() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Consistence, Parameters.Consistence, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property NetShot() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.NetShot, Parameters.NetShot, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Defensive() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Performance() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Performance, Parameters.Performance, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property AVGSkills() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.AVGSkills, Parameters.AVGSkills, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PointWon() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PointWon, Parameters.PointWon, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TeamRanking() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamRanking, Parameters.TeamRanking, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Round() As WhereParameter
                Get
                    ' Round, like Events, gets a String-typed parameter, so its condition compares
                    ' text rather than numbers.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set once in the constructor and never replaced. Every property above dereferences
            ''' it, so a tear-off built with Nothing would fail on its first read.
            ''' </summary>
            Private _clause as WhereClause
        End Class
        #End Region	

        ''' <summary>
        ''' Cached: the first read adds one condition on LineUpID and later reads return that same
        ''' parameter. Setting Value again therefore changes that one condition rather than adding
        ''' another. The other column properties of this clause follow the same rule.
        ''' </summary>
        Public ReadOnly Property LineUpID() As WhereParameter 
            Get
                ' Example: Where.LineUpID.Value = 7 followed by Where.LineUpID.Value = 9 reads
                ' this property twice. The first read creates and registers one parameter, the
                ' second finds it cached, so the load tests LineUpID = 9 only.
                If _LineUpID_W Is Nothing Then
                    ' The tear-off read adds the condition to Query, and storing its result here
                    ' is what makes the next read skip that step.
                    _LineUpID_W = TearOff.LineUpID
                End If
                Return _LineUpID_W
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

        Public ReadOnly Property CountryID() As WhereParameter 
            Get
                If _CountryID_W Is Nothing Then
                    _CountryID_W = TearOff.CountryID
                End If
                Return _CountryID_W
            End Get
        End Property

        Public ReadOnly Property ExistID() As WhereParameter 
            Get
                If _ExistID_W Is Nothing Then
                    _ExistID_W = TearOff.ExistID
                End If
                Return _ExistID_W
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

        Public ReadOnly Property PlayerID1() As WhereParameter 
            Get
                ' Cached and tear-off reads can be mixed. Where.PlayerID1 holds one condition, and
                ' each Where.TearOff.PlayerID1 read adds another beside it, all joined by the load
                ' with AND.
                If _PlayerID1_W Is Nothing Then
                    _PlayerID1_W = TearOff.PlayerID1
                End If
                Return _PlayerID1_W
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

        Public ReadOnly Property Ranking() As WhereParameter 
            Get
                ' If Where.Ranking was already read, a range still needs a tear-off read for the
                ' second bound, because reading Where.Ranking again returns the first condition.
                If _Ranking_W Is Nothing Then
                    _Ranking_W = TearOff.Ranking
                End If
                Return _Ranking_W
            End Get
        End Property

        Public ReadOnly Property Speed() As WhereParameter 
            Get
                If _Speed_W Is Nothing Then
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property

        Public ReadOnly Property Stamina() As WhereParameter 
            Get
                If _Stamina_W Is Nothing Then
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property

        Public ReadOnly Property Serve() As WhereParameter 
            Get
                If _Serve_W Is Nothing Then
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property

        Public ReadOnly Property Warmup() As WhereParameter 
            Get
                If _Warmup_W Is Nothing Then
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property

        Public ReadOnly Property Consistence() As WhereParameter 
            Get
                If _Consistence_W Is Nothing Then
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property

        Public ReadOnly Property NetShot() As WhereParameter 
            Get
                If _NetShot_W Is Nothing Then
                    _NetShot_W = TearOff.NetShot
                End If
                Return _NetShot_W
            End Get
        End Property

        Public ReadOnly Property Defensive() As WhereParameter 
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        Public ReadOnly Property Performance() As WhereParameter 
            Get
                If _Performance_W Is Nothing Then
                    _Performance_W = TearOff.Performance
                End If
                Return _Performance_W
            End Get
        End Property

        Public ReadOnly Property AVGSkills() As WhereParameter 
            Get
                If _AVGSkills_W Is Nothing Then
                    _AVGSkills_W = TearOff.AVGSkills
                End If
                Return _AVGSkills_W
            End Get
        End Property

        Public ReadOnly Property PointWon() As WhereParameter 
            Get
                If _PointWon_W Is Nothing Then
                    _PointWon_W = TearOff.PointWon
                End If
                Return _PointWon_W
            End Get
        End Property

        Public ReadOnly Property TeamRanking() As WhereParameter 
            Get
                If _TeamRanking_W Is Nothing Then
                    _TeamRanking_W = TearOff.TeamRanking
                End If
                Return _TeamRanking_W
            End Get
        End Property

        Public ReadOnly Property Round() As WhereParameter 
            Get
                ' Nothing in this getter turns an empty string into a null test. Only s_Round,
                ' when writing, treats "" as null.
                If _Round_W Is Nothing Then
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        ''' <summary>
        ''' Each field stays Nothing until its property is first read, and goes back to Nothing only
        ''' in WhereClauseReset.
        ''' </summary>
        Private _LineUpID_W As WhereParameter = Nothing
        Private _TournamentID_W As WhereParameter = Nothing
        Private _CountryID_W As WhereParameter = Nothing
        Private _ExistID_W As WhereParameter = Nothing
        Private _Events_W As WhereParameter = Nothing
        Private _PlayerID1_W As WhereParameter = Nothing
        Private _PlayerID2_W As WhereParameter = Nothing
        Private _Ranking_W As WhereParameter = Nothing
        Private _Speed_W As WhereParameter = Nothing
        Private _Stamina_W As WhereParameter = Nothing
        Private _Serve_W As WhereParameter = Nothing
        Private _Warmup_W As WhereParameter = Nothing
        Private _Consistence_W As WhereParameter = Nothing
        Private _NetShot_W As WhereParameter = Nothing
        Private _Defensive_W As WhereParameter = Nothing
        Private _Performance_W As WhereParameter = Nothing
        Private _AVGSkills_W As WhereParameter = Nothing
        Private _PointWon_W As WhereParameter = Nothing
        Private _TeamRanking_W As WhereParameter = Nothing
        ''' <summary>
        ''' These twenty fields, the twenty cached properties, the twenty tear-off properties and
        ''' the twenty lines in WhereClauseReset follow the same column order. A new column needs an
        ''' entry in all four, or the reset leaves its cached parameter behind.
        ''' </summary>
        Private _Round_W As WhereParameter = Nothing
		
        ''' <summary>
        ''' Removes every filter set through this clause, so the entity can be loaded again under
        ''' new conditions.
        ''' </summary>
        Public Sub WhereClauseReset()

		
            ' The fields are cleared one by one instead of the clause being replaced, so the same
            ' WhereClause and its tear-off stay in use and references callers hold to Where still
            ' work after a reset.
            _LineUpID_W = Nothing
            _TournamentID_W = Nothing
            _CountryID_W = Nothing
            _ExistID_W = Nothing
            _Events_W = Nothing
            _PlayerID1_W = Nothing
            _PlayerID2_W = Nothing
            _Ranking_W = Nothing
            _Speed_W = Nothing
            _Stamina_W = Nothing
            _Serve_W = Nothing
            _Warmup_W = Nothing
            _Consistence_W = Nothing
            _NetShot_W = Nothing
            _Defensive_W = Nothing
            _Performance_W = Nothing
            _AVGSkills_W = Nothing
            _PointWon_W = Nothing
            _TeamRanking_W = Nothing
            _Round_W = Nothing
            ' Both halves of the reset are needed. Nulling the cached fields alone leaves their
            ' parameters in Query, where they keep filtering the next load. Flushing alone leaves
            ' a cached field that hands back a parameter no longer in Query, so setting its Value
            ' would change nothing.
            Me._entity.Query.FlushWhereParameters()
        End Sub

        ''' <summary>
        ''' Dim in a class declares a Private field. The nested tear-off class can still reach it,
        ''' because a nested type may use its container's private members.
        ''' </summary>
        Dim _entity As BusinessEntity
        ''' <summary>
        ''' Not touched by WhereClauseReset. It is discarded only when FlushData on the entity drops
        ''' the whole clause.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter
    End Class	

    ''' <summary>
    ''' Created on first use and kept for the life of the entity until FlushData drops it.
    ''' Conditions built through it accumulate across calls until reset.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            ' Until Where is first read, no WhereClause exists and no condition can have been
            ' registered through one.
            If _whereClause Is Nothing Then
                ' Me is passed as the BusinessEntity whose Query the clause adds its conditions
                ' to.
                _whereClause = New WhereClause(Me)
            End If
            ' Repeated reads return the same clause, so conditions set in separate statements,
            ' such as one on Speed and then one on Serve, all land in one Query.
            Return _whereClause
        End Get
    End Property
		
    ''' <summary>
    ''' Set back to Nothing only by FlushData. WhereClauseReset empties the clause but keeps this
    ''' reference.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing		
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Same pattern as WhereClause, but for aggregate parameters. The cached properties register at
    ''' most one parameter per column, while the tear-offs register a new one on every read.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Mirrors the WhereClause constructor: the clause keeps the entity so every aggregate
        ''' property can reach its Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        ''' <summary>
        ''' Created on first read and kept afterwards. AggregateClauseReset does not clear it, just
        ''' as WhereClause keeps its tear-off.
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
        ''' Holds only the link back to its clause and caches nothing. Each property builds and
        ''' registers a new AggregateParameter on every read.
        ''' </summary>
        Public class TearOffAggregateParameter

            ''' <summary>
            ''' The clause passes itself, and _clause._entity is then the path to Query for all
            ''' twenty properties.
            ''' </summary>
            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
		
            ''' <summary>
            ''' No operand is given here, unlike the where tear-offs. Each read still adds a new
            ''' parameter to Query, so two reads register two aggregate parameters for this column.
            ''' </summary>
            Public ReadOnly Property LineUpID() As AggregateParameter
                Get
                    ' The local is named where but holds an AggregateParameter. It gets the column
                    ' name and a fresh Int64 @LineUpID parameter, and it goes to the aggregate
                    ' list of Query, not the where list.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID, Parameters.LineUpID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TournamentID() As AggregateParameter
                Get
                    ' Example: reading Aggregate.TearOff.TournamentID twice adds two separate
                    ' aggregate parameters on TournamentID. Reading Aggregate.TournamentID twice
                    ' adds one.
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

            Public ReadOnly Property ExistID() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ExistID, Parameters.ExistID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Events() As AggregateParameter
                Get
                    ' Events gets a String-typed parameter here too, the same as on the where
                    ' side.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events, Parameters.Events)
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

            Public ReadOnly Property PlayerID2() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Ranking() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Ranking, Parameters.Ranking)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Speed() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Speed, Parameters.Speed)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Stamina() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stamina, Parameters.Stamina)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Serve() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Serve, Parameters.Serve)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Warmup() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Warmup, Parameters.Warmup)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Consistence() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Consistence, Parameters.Consistence)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property NetShot() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.NetShot, Parameters.NetShot)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Defensive() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Defensive, Parameters.Defensive)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Performance() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Performance, Parameters.Performance)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property AVGSkills() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.AVGSkills, Parameters.AVGSkills)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PointWon() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PointWon, Parameters.PointWon)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TeamRanking() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TeamRanking, Parameters.TeamRanking)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Round() As AggregateParameter
                Get
                    ' Round is the last tear-off and, like Events, is bound as text.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Round, Parameters.Round)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set only in the constructor. Every property above reads _clause._entity.Query
            ''' through it.
            ''' </summary>
            Private _clause as AggregateClause
        End Class
		
        Public ReadOnly Property LineUpID() As AggregateParameter 
            Get
                ' Example: the first read of Aggregate.LineUpID registers one aggregate parameter
                ' and caches it. A second read returns that same object and registers nothing.
                If _LineUpID_W Is Nothing Then
                    ' This tear-off read is the step that adds the parameter to Query. The
                    ' assignment only remembers it.
                    _LineUpID_W = TearOff.LineUpID
                End If
                Return _LineUpID_W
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

        Public ReadOnly Property ExistID() As AggregateParameter 
            Get
                If _ExistID_W Is Nothing Then
                    _ExistID_W = TearOff.ExistID
                End If
                Return _ExistID_W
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

        Public ReadOnly Property PlayerID1() As AggregateParameter 
            Get
                If _PlayerID1_W Is Nothing Then
                    _PlayerID1_W = TearOff.PlayerID1
                End If
                Return _PlayerID1_W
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

        Public ReadOnly Property Ranking() As AggregateParameter 
            Get
                If _Ranking_W Is Nothing Then
                    _Ranking_W = TearOff.Ranking
                End If
                Return _Ranking_W
            End Get
        End Property

        Public ReadOnly Property Speed() As AggregateParameter 
            Get
                If _Speed_W Is Nothing Then
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property

        Public ReadOnly Property Stamina() As AggregateParameter 
            Get
                If _Stamina_W Is Nothing Then
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property

        Public ReadOnly Property Serve() As AggregateParameter 
            Get
                If _Serve_W Is Nothing Then
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property

        Public ReadOnly Property Warmup() As AggregateParameter 
            Get
                If _Warmup_W Is Nothing Then
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property

        Public ReadOnly Property Consistence() As AggregateParameter 
            Get
                If _Consistence_W Is Nothing Then
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property

        Public ReadOnly Property NetShot() As AggregateParameter 
            Get
                If _NetShot_W Is Nothing Then
                    _NetShot_W = TearOff.NetShot
                End If
                Return _NetShot_W
            End Get
        End Property

        Public ReadOnly Property Defensive() As AggregateParameter 
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        Public ReadOnly Property Performance() As AggregateParameter 
            Get
                If _Performance_W Is Nothing Then
                    _Performance_W = TearOff.Performance
                End If
                Return _Performance_W
            End Get
        End Property

        Public ReadOnly Property AVGSkills() As AggregateParameter 
            Get
                If _AVGSkills_W Is Nothing Then
                    _AVGSkills_W = TearOff.AVGSkills
                End If
                Return _AVGSkills_W
            End Get
        End Property

        Public ReadOnly Property PointWon() As AggregateParameter 
            Get
                If _PointWon_W Is Nothing Then
                    _PointWon_W = TearOff.PointWon
                End If
                Return _PointWon_W
            End Get
        End Property

        Public ReadOnly Property TeamRanking() As AggregateParameter 
            Get
                If _TeamRanking_W Is Nothing Then
                    _TeamRanking_W = TearOff.TeamRanking
                End If
                Return _TeamRanking_W
            End Get
        End Property

        Public ReadOnly Property Round() As AggregateParameter 
            Get
                If _Round_W Is Nothing Then
                    ' The last cached aggregate property. A column added to the entity needs a
                    ' matching property, field and reset line here.
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        ''' <summary>
        ''' Each field stays Nothing until its property is first read, and goes back to Nothing only
        ''' in AggregateClauseReset.
        ''' </summary>
        Private _LineUpID_W As AggregateParameter = Nothing
        Private _TournamentID_W As AggregateParameter = Nothing
        Private _CountryID_W As AggregateParameter = Nothing
        Private _ExistID_W As AggregateParameter = Nothing
        Private _Events_W As AggregateParameter = Nothing
        Private _PlayerID1_W As AggregateParameter = Nothing
        Private _PlayerID2_W As AggregateParameter = Nothing
        Private _Ranking_W As AggregateParameter = Nothing
        Private _Speed_W As AggregateParameter = Nothing
        Private _Stamina_W As AggregateParameter = Nothing
        Private _Serve_W As AggregateParameter = Nothing
        Private _Warmup_W As AggregateParameter = Nothing
        Private _Consistence_W As AggregateParameter = Nothing
        Private _NetShot_W As AggregateParameter = Nothing
        Private _Defensive_W As AggregateParameter = Nothing
        Private _Performance_W As AggregateParameter = Nothing
        Private _AVGSkills_W As AggregateParameter = Nothing
        Private _PointWon_W As AggregateParameter = Nothing
        Private _TeamRanking_W As AggregateParameter = Nothing
        ''' <summary>
        ''' The twenty aggregate fields and the twenty lines of AggregateClauseReset follow the same
        ''' column order as the where side. A new column needs a field, a cached property, a
        ''' tear-off property and a reset line here as well.
        ''' </summary>
        Private _Round_W As AggregateParameter = Nothing
		
        ''' <summary>
        ''' Call this before building a new set of aggregates, or the parameters of the previous set
        ''' stay in Query alongside the new ones.
        ''' </summary>
        Public Sub AggregateClauseReset()

		
            ' As in WhereClauseReset, the clause object and its tear-off are kept and only the
            ' twenty cached references are cleared.
            _LineUpID_W = Nothing
            _TournamentID_W = Nothing
            _CountryID_W = Nothing
            _ExistID_W = Nothing
            _Events_W = Nothing
            _PlayerID1_W = Nothing
            _PlayerID2_W = Nothing
            _Ranking_W = Nothing
            _Speed_W = Nothing
            _Stamina_W = Nothing
            _Serve_W = Nothing
            _Warmup_W = Nothing
            _Consistence_W = Nothing
            _NetShot_W = Nothing
            _Defensive_W = Nothing
            _Performance_W = Nothing
            _AVGSkills_W = Nothing
            _PointWon_W = Nothing
            _TeamRanking_W = Nothing
            _Round_W = Nothing
            ' The same two-sided reset as WhereClauseReset: the cache and the Query's aggregate
            ' list are cleared together so they cannot drift apart.
            Me._entity.Query.FlushAggregateParameters()
        End Sub

        ''' <summary>
        ''' Dim at class level declares a private field. The nested tear-off class reads it as
        ''' _clause._entity.
        ''' </summary>
        Dim _entity As BusinessEntity

        ''' <summary>
        ''' Kept across AggregateClauseReset and discarded only with the whole clause.
        ''' </summary>
        Private _tearOff As TearOffAggregateParameter
    End Class	

    ''' <summary>
    ''' One aggregate clause per entity, kept until FlushData drops it.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            ' No AggregateClause exists until Aggregate is first read, the same as with Where.
            If _aggregateClause Is Nothing Then
                ' Me supplies the Query that aggregate parameters are added to.
                _aggregateClause = New AggregateClause(Me)
            End If
            ' Every read returns the same clause, so aggregates set in separate statements
            ' accumulate in one Query.
            Return _aggregateClause
        End Get
    End Property
		
    ''' <summary>
    ''' Cleared only by FlushData. AggregateClauseReset leaves this reference in place.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing		
#End Region	

    ''' <summary>
    ''' Builds a new command on every call. The connection and transaction are not set here.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
	
        ' A new SQLiteCommand on each call means no parameter carries over between saves. The
        ' command holds only what CreateParameters adds.
        Dim cmd As SQLiteCommand = new SQLiteCommand		
        ' Text type, because CommandText is a literal SQL statement rather than the name of a
        ' stored routine.
        cmd.CommandType = CommandType.Text
        ' LineUpID is left out of the column list because GetAutoKeyColumns names it as the auto
        ' key, so SQLite assigns it on insert. CreateParameters still adds @LineUpID to this
        ' command, but the statement text never refers to it.
        cmd.CommandText = "INSERT INTO [TeamLineUp]([TournamentID],[CountryID],[ExistID],[Events],[PlayerID1],[PlayerID2],[Ranking],[Speed],[Stamina],[Serve],[Warmup],[Consistence],[NetShot],[Defensive],[Performance],[AVGSkills],[PointWon],[TeamRanking],[Round])VALUES(@TournamentID,@CountryID,@ExistID,@Events,@PlayerID1,@PlayerID2,@Ranking,@Speed,@Stamina,@Serve,@Warmup,@Consistence,@NetShot,@Defensive,@Performance,@AVGSkills,@PointWon,@TeamRanking,@Round)"	
        ' All twenty parameters are bound to row columns with the Current version, so the insert
        ' writes the values as edited in memory.
        CreateParameters(cmd)
        ' Returned without being run.
        Return cmd
	
    End Function
	
    ''' <summary>
    ''' Rebuilt on every call, like the insert command, so each save starts with fresh parameters.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
		
        Dim cmd As SQLiteCommand = new SQLiteCommand		
        ' The UPDATE text below is literal SQL, the same as for insert and delete.
        cmd.CommandType = CommandType.Text
        ' Every column except the key is overwritten from the row, and the row is located by
        ' @LineUpID. CreateParameters binds that key from the Current version, so a LineUpID
        ' changed in memory makes this statement target the row with the new id, not the one the
        ' row was loaded from.
        cmd.CommandText = "UPDATE [TeamLineUp] SET [TournamentID]=@TournamentID,[CountryID]=@CountryID,[ExistID]=@ExistID,[Events]=@Events,[PlayerID1]=@PlayerID1,[PlayerID2]=@PlayerID2,[Ranking]=@Ranking,[Speed]=@Speed,[Stamina]=@Stamina,[Serve]=@Serve,[Warmup]=@Warmup,[Consistence]=@Consistence,[NetShot]=@NetShot,[Defensive]=@Defensive,[Performance]=@Performance,[AVGSkills]=@AVGSkills,[PointWon]=@PointWon,[TeamRanking]=@TeamRanking,[Round]=@Round WHERE [LineUpID]=@LineUpID"	
        ' The same twenty parameters as the insert. Here every placeholder is used: @LineUpID in
        ' the WHERE and the other nineteen in SET.
        CreateParameters(cmd)
        Return cmd
	
    End Function	
	
    Protected Overrides Function GetDeleteCommand() As IDbCommand

        Dim cmd As SQLiteCommand = new SQLiteCommand
        cmd.CommandType = CommandType.Text
        ' Brackets quote the table and column names. The statement removes every row whose
        ' LineUpID equals the bound value.
        cmd.CommandText = "DELETE FROM [TeamLineUp]  WHERE [LineUpID]=@LineUpID" 		
        ' p receives the single parameter added below so its source mapping can be set.
        Dim p As SQLiteParameter

        ' Only the key is bound here, so the row to remove is found by LineUpID alone. Other
        ' columns play no part in the match.
        p = cmd.Parameters.Add(Parameters.LineUpID)
        ' SourceColumn ties the parameter to the row's LineUpID column, so its value comes from
        ' the row being deleted rather than from a value set here.
        p.SourceColumn = ColumnNames.LineUpID
        ' The same version the insert and update commands use for their parameters.
        p.SourceVersion = DataRowVersion.Current

        ' Returned unexecuted, like the other two command builders.
        Return cmd
	
    End Function	
	
    ''' <summary>
    ''' Shared by GetInsertCommand and GetUpdateCommand. Each parameter name from Parameters must
    ''' match a placeholder in those texts, so renaming a placeholder in a command text means
    ''' renaming it in Parameters too.
    ''' </summary>
    Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
        ' p is reassigned for each column. Add returns the parameter it added, and its source
        ' column and version are then set on it.
        Dim p As SQLiteParameter
        ' @LineUpID is added for insert as well, even though the INSERT text has no placeholder
        ' for it.
        p = cmd.Parameters.Add(Parameters.LineUpID)
        p.SourceColumn = ColumnNames.LineUpID
        p.SourceVersion = DataRowVersion.Current

        ' Each block repeats three steps: add a new typed parameter, name the row column it reads
        ' from, and choose the Current version.
        p = cmd.Parameters.Add(Parameters.TournamentID)
        p.SourceColumn = ColumnNames.TournamentID
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.CountryID)
        p.SourceColumn = ColumnNames.CountryID
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.ExistID)
        p.SourceColumn = ColumnNames.ExistID
        p.SourceVersion = DataRowVersion.Current

        ' Events is bound with a String-typed parameter, unlike the Int64 columns around it.
        p = cmd.Parameters.Add(Parameters.Events)
        p.SourceColumn = ColumnNames.Events
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PlayerID1)
        p.SourceColumn = ColumnNames.PlayerID1
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PlayerID2)
        p.SourceColumn = ColumnNames.PlayerID2
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Ranking)
        p.SourceColumn = ColumnNames.Ranking
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Speed)
        p.SourceColumn = ColumnNames.Speed
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Stamina)
        p.SourceColumn = ColumnNames.Stamina
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Serve)
        p.SourceColumn = ColumnNames.Serve
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Warmup)
        p.SourceColumn = ColumnNames.Warmup
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Consistence)
        p.SourceColumn = ColumnNames.Consistence
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.NetShot)
        p.SourceColumn = ColumnNames.NetShot
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Defensive)
        p.SourceColumn = ColumnNames.Defensive
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Performance)
        p.SourceColumn = ColumnNames.Performance
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.AVGSkills)
        p.SourceColumn = ColumnNames.AVGSkills
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PointWon)
        p.SourceColumn = ColumnNames.PointWon
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.TeamRanking)
        p.SourceColumn = ColumnNames.TeamRanking
        p.SourceVersion = DataRowVersion.Current

        ' Round is the last of the twenty. A new column needs a block here and a placeholder in
        ' both the INSERT and UPDATE texts.
        p = cmd.Parameters.Add(Parameters.Round)
        p.SourceColumn = ColumnNames.Round
        p.SourceVersion = DataRowVersion.Current


    End Sub	
	
#Region "Querying"	
	
    ''' <summary>
    ''' Uses the same Query as LoadByPrimaryKey, so the conditions registered at call time decide
    ''' which rows come back. The Boolean is whatever Query.Load returns, and nothing here inspects
    ''' it.
    ''' </summary>
    Public Function LoadAll() As Boolean

        ' The argument joins the conditions with AND. Any where parameters already added to Query
        ' take part, and nothing here clears earlier filters, so call Where.WhereClauseReset first
        ' when every row is wanted.
        Return Me.Query.Load("AND")

    End Function
		
    Public Overridable Function LoadByPrimaryKey(ByVal LineUpID As Long) As Boolean

        ' Reuses the cached LineUpID parameter, so calling this twice replaces the id rather than
        ' adding a second test. Any other condition still registered on Where is ANDed with it,
        ' and can make the load find no row even when the id exists.
        Where.LineUpID.Value = LineUpID
		
        ' The same load call as LoadAll; only the LineUpID condition set just above differs.
        ' Example: LoadByPrimaryKey(42) after Where.Round.Value = "R1" finds row 42 only if that
        ' row's Round is also "R1".
        Return Me.Query.Load("AND")

    End Function
		
#End Region	

    ''' <summary>
    ''' Protected, so it is visible only inside _TeamLineUp, its nested clauses and its derived
    ''' classes, which is where commands and conditions are built.
    ''' </summary>
    Protected class Parameters
	
        ''' <summary>
        ''' Every read returns a new SQLiteParameter, so no parameter object is ever shared between
        ''' commands or where conditions. The DbType must agree with the property type: Int64 for
        ''' the Long properties, String for Events and Round.
        ''' </summary>
        Public Shared ReadOnly Property LineUpID As SQLiteParameter
            Get
                ' The name must match @LineUpID in the UPDATE and DELETE texts. Every other
                ' property here must match its INSERT and UPDATE placeholder in the same way.
                Return New SQLiteParameter("@LineUpID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property TournamentID As SQLiteParameter
            Get
                ' Int64, like every column except Events and Round.
                Return New SQLiteParameter("@TournamentID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property CountryID As SQLiteParameter
            Get
                Return New SQLiteParameter("@CountryID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property ExistID As SQLiteParameter
            Get
                Return New SQLiteParameter("@ExistID", DbType.Int64)
            End Get
        End Property

        ''' <summary>
        ''' Events is bound as text, unlike the Int64 columns around it.
        ''' </summary>
        Public Shared ReadOnly Property Events As SQLiteParameter
            Get
                Return New SQLiteParameter("@Events", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
            Get
                Return New SQLiteParameter("@PlayerID1", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
            Get
                Return New SQLiteParameter("@PlayerID2", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Ranking As SQLiteParameter
            Get
                Return New SQLiteParameter("@Ranking", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Speed As SQLiteParameter
            Get
                Return New SQLiteParameter("@Speed", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Stamina As SQLiteParameter
            Get
                Return New SQLiteParameter("@Stamina", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Serve As SQLiteParameter
            Get
                Return New SQLiteParameter("@Serve", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Warmup As SQLiteParameter
            Get
                Return New SQLiteParameter("@Warmup", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Consistence As SQLiteParameter
            Get
                Return New SQLiteParameter("@Consistence", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property NetShot As SQLiteParameter
            Get
                Return New SQLiteParameter("@NetShot", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Defensive As SQLiteParameter
            Get
                Return New SQLiteParameter("@Defensive", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Performance As SQLiteParameter
            Get
                Return New SQLiteParameter("@Performance", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property AVGSkills As SQLiteParameter
            Get
                Return New SQLiteParameter("@AVGSkills", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property PointWon As SQLiteParameter
            Get
                Return New SQLiteParameter("@PointWon", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property TeamRanking As SQLiteParameter
            Get
                Return New SQLiteParameter("@TeamRanking", DbType.Int64)
            End Get
        End Property

        ''' <summary>
        ''' Round is bound as text, not as a number, matching its String property.
        ''' </summary>
        Public Shared ReadOnly Property Round As SQLiteParameter
            Get
                Return New SQLiteParameter("@Round", DbType.String)
            End Get
        End Property


    End Class	
	
	
#Region "ColumnNames"
    ''' <summary>
    ''' Holds the database column names. These strings are what the typed properties pass to GetLong
    ''' and SetLong and what SourceColumn is set to, so they must match the table exactly.
    ''' </summary>
    Public class ColumnNames
	
        ''' <summary>
        ''' Const values are compiled into the code that uses them, so changing one means rebuilding
        ''' that code, not only this class.
        ''' </summary>
        Public Const LineUpID As String = "LineUpID"
        Public Const TournamentID As String = "TournamentID"
        Public Const CountryID As String = "CountryID"
        Public Const ExistID As String = "ExistID"
        Public Const Events As String = "Events"
        Public Const PlayerID1 As String = "PlayerID1"
        Public Const PlayerID2 As String = "PlayerID2"
        Public Const Ranking As String = "Ranking"
        Public Const Speed As String = "Speed"
        Public Const Stamina As String = "Stamina"
        Public Const Serve As String = "Serve"
        Public Const Warmup As String = "Warmup"
        Public Const Consistence As String = "Consistence"
        Public Const NetShot As String = "NetShot"
        Public Const Defensive As String = "Defensive"
        Public Const Performance As String = "Performance"
        Public Const AVGSkills As String = "AVGSkills"
        Public Const PointWon As String = "PointWon"
        Public Const TeamRanking As String = "TeamRanking"
        Public Const Round As String = "Round"


        ''' <summary>
        ''' Column and property names are identical in this entity, so the map returns its input for
        ''' the twenty known names. A name that is not in the table gives Nothing, because a
        ''' Hashtable lookup of a missing key yields Nothing. The table is built on the first call
        ''' and shared by all instances.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' Filled once. After the first call ht is never Nothing again, so later calls go
            ' straight to the lookup.
            If ht Is Nothing Then
			
                ' A default Hashtable compares string keys case-sensitively, so "lineupid" maps to
                ' Nothing while "LineUpID" maps to "LineUpID".
                ht = new Hashtable
			
                ' Inside ColumnNames the bare name LineUpID means this class's constant, used as
                ' the key. The value comes from PropertyNames, written out in full.
                ht(LineUpID) = _TeamLineUp.PropertyNames.LineUpID
                ht(TournamentID) = _TeamLineUp.PropertyNames.TournamentID
                ht(CountryID) = _TeamLineUp.PropertyNames.CountryID
                ht(ExistID) = _TeamLineUp.PropertyNames.ExistID
                ht(Events) = _TeamLineUp.PropertyNames.Events
                ht(PlayerID1) = _TeamLineUp.PropertyNames.PlayerID1
                ht(PlayerID2) = _TeamLineUp.PropertyNames.PlayerID2
                ht(Ranking) = _TeamLineUp.PropertyNames.Ranking
                ht(Speed) = _TeamLineUp.PropertyNames.Speed
                ht(Stamina) = _TeamLineUp.PropertyNames.Stamina
                ht(Serve) = _TeamLineUp.PropertyNames.Serve
                ht(Warmup) = _TeamLineUp.PropertyNames.Warmup
                ht(Consistence) = _TeamLineUp.PropertyNames.Consistence
                ht(NetShot) = _TeamLineUp.PropertyNames.NetShot
                ht(Defensive) = _TeamLineUp.PropertyNames.Defensive
                ht(Performance) = _TeamLineUp.PropertyNames.Performance
                ht(AVGSkills) = _TeamLineUp.PropertyNames.AVGSkills
                ht(PointWon) = _TeamLineUp.PropertyNames.PointWon
                ht(TeamRanking) = _TeamLineUp.PropertyNames.TeamRanking
                ' Round is the last entry. A column added to the class must be added here as well,
                ' or it maps to Nothing.
                ht(Round) = _TeamLineUp.PropertyNames.Round

            End If
			
            ' CType of a missing entry gives Nothing rather than an error, and every value stored
            ' above is a String constant, so the cast succeeds for known names.
            Return CType(ht(columnName), String)
			
        End Function
		
        ''' <summary>
        ''' Shared across all instances and filled only on the first call to ToPropertyName.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing
    End Class	
#End Region
	
#Region "PropertyNames"
    ''' <summary>
    ''' The names of the typed properties on this class. Here each one equals its column name.
    ''' </summary>
    Public class PropertyNames
	
        ''' <summary>
        ''' Const, so the same rule applies as for ColumnNames: code using these values must be
        ''' rebuilt after a change.
        ''' </summary>
        Public Const LineUpID As String = "LineUpID"
        Public Const TournamentID As String = "TournamentID"
        Public Const CountryID As String = "CountryID"
        Public Const ExistID As String = "ExistID"
        Public Const Events As String = "Events"
        Public Const PlayerID1 As String = "PlayerID1"
        Public Const PlayerID2 As String = "PlayerID2"
        Public Const Ranking As String = "Ranking"
        Public Const Speed As String = "Speed"
        Public Const Stamina As String = "Stamina"
        Public Const Serve As String = "Serve"
        Public Const Warmup As String = "Warmup"
        Public Const Consistence As String = "Consistence"
        Public Const NetShot As String = "NetShot"
        Public Const Defensive As String = "Defensive"
        Public Const Performance As String = "Performance"
        Public Const AVGSkills As String = "AVGSkills"
        Public Const PointWon As String = "PointWon"
        Public Const TeamRanking As String = "TeamRanking"
        Public Const Round As String = "Round"

        ''' <summary>
        ''' Reverse of ColumnNames.ToPropertyName with the same rules: a known name comes back
        ''' unchanged, and any other name gives Nothing.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            ' Despite the same field name, this is a separate Hashtable from the one in
            ' ColumnNames, because each class declares its own shared ht.
            If ht Is Nothing Then
			
                ' Keys are compared case-sensitively here as well.
                ht = new Hashtable
			
                ' Here the bare LineUpID means PropertyNames.LineUpID as the key, and the value is
                ' the ColumnNames constant.
                ht(LineUpID) = _TeamLineUp.ColumnNames.LineUpID
                ht(TournamentID) = _TeamLineUp.ColumnNames.TournamentID
                ht(CountryID) = _TeamLineUp.ColumnNames.CountryID
                ht(ExistID) = _TeamLineUp.ColumnNames.ExistID
                ht(Events) = _TeamLineUp.ColumnNames.Events
                ht(PlayerID1) = _TeamLineUp.ColumnNames.PlayerID1
                ht(PlayerID2) = _TeamLineUp.ColumnNames.PlayerID2
                ht(Ranking) = _TeamLineUp.ColumnNames.Ranking
                ht(Speed) = _TeamLineUp.ColumnNames.Speed
                ht(Stamina) = _TeamLineUp.ColumnNames.Stamina
                ht(Serve) = _TeamLineUp.ColumnNames.Serve
                ht(Warmup) = _TeamLineUp.ColumnNames.Warmup
                ht(Consistence) = _TeamLineUp.ColumnNames.Consistence
                ht(NetShot) = _TeamLineUp.ColumnNames.NetShot
                ht(Defensive) = _TeamLineUp.ColumnNames.Defensive
                ht(Performance) = _TeamLineUp.ColumnNames.Performance
                ht(AVGSkills) = _TeamLineUp.ColumnNames.AVGSkills
                ht(PointWon) = _TeamLineUp.ColumnNames.PointWon
                ht(TeamRanking) = _TeamLineUp.ColumnNames.TeamRanking
                ht(Round) = _TeamLineUp.ColumnNames.Round
			
            End If
			
            ' Example: ToColumnName("Speed") returns "Speed", while ToColumnName("s_Speed")
            ' returns Nothing, because the string property names are not keys.
            Return CType(ht(propertyName), String)
			
        End Function
		
        ''' <summary>
        ''' Shared across all instances and filled only on the first call to ToColumnName.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing
    End Class	
#End Region	
	
#Region "StringPropertyNames"
    ''' <summary>
    ''' Each name is "s_" followed by the property name, matching the string property of the same
    ''' column below.
    ''' </summary>
    Public class StringPropertyNames
	
        Public Const LineUpID As String = "s_LineUpID"
        Public Const TournamentID As String = "s_TournamentID"
        Public Const CountryID As String = "s_CountryID"
        Public Const ExistID As String = "s_ExistID"
        Public Const Events As String = "s_Events"
        Public Const PlayerID1 As String = "s_PlayerID1"
        Public Const PlayerID2 As String = "s_PlayerID2"
        Public Const Ranking As String = "s_Ranking"
        Public Const Speed As String = "s_Speed"
        Public Const Stamina As String = "s_Stamina"
        Public Const Serve As String = "s_Serve"
        Public Const Warmup As String = "s_Warmup"
        Public Const Consistence As String = "s_Consistence"
        Public Const NetShot As String = "s_NetShot"
        Public Const Defensive As String = "s_Defensive"
        Public Const Performance As String = "s_Performance"
        Public Const AVGSkills As String = "s_AVGSkills"
        Public Const PointWon As String = "s_PointWon"
        Public Const TeamRanking As String = "s_TeamRanking"
        ''' <summary>
        ''' Round is the last of twenty. Each entry pairs with one s_ property in the String
        ''' Properties region.
        ''' </summary>
        Public Const Round As String = "s_Round"

    End Class	
#End Region		
	
#Region "Properties" 
    ''' <summary>
    ''' The typed getter does not test for null itself. Where the column may be empty, check
    ''' IsColumnNull or read s_LineUpID. Every typed property below follows the same pattern.
    ''' </summary>
    Public Overridable Property LineUpID As Long
        Get
            ' Reads by the ColumnNames constant, the same string the commands use as SourceColumn,
            ' so the value returned here is the one an insert or update writes for that column.
            Return MyBase.GetLong(ColumnNames.LineUpID)
        End Get
        Set(ByVal Value As Long) 
            ' For a row not yet inserted, this value is never written, because the INSERT text has
            ' no LineUpID column.
            MyBase.SetLong(ColumnNames.LineUpID, Value)
        End Set
    End Property

    Public Overridable Property TournamentID As Long
        Get
            Return MyBase.GetLong(ColumnNames.TournamentID)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.TournamentID, Value)
        End Set
    End Property

    Public Overridable Property CountryID As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.CountryID, Value)
        End Set
    End Property

    Public Overridable Property ExistID As Long
        Get
            Return MyBase.GetLong(ColumnNames.ExistID)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.ExistID, Value)
        End Set
    End Property

    Public Overridable Property Events As String
        Get
            Return MyBase.GetString(ColumnNames.Events)
        End Get
        Set(ByVal Value As String) 
            ' A Nothing passed here goes to SetString unchanged. Only s_Events turns "" or Nothing
            ' into a null column.
            MyBase.SetString(ColumnNames.Events, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayerID1 and PlayerID2 are stored exactly as given. This class does not check their order
    ''' or whether they differ.
    ''' </summary>
    Public Overridable Property PlayerID1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID1)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.PlayerID1, Value)
        End Set
    End Property

    Public Overridable Property PlayerID2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID2)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.PlayerID2, Value)
        End Set
    End Property

    Public Overridable Property Ranking As Long
        Get
            Return MyBase.GetLong(ColumnNames.Ranking)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Ranking, Value)
        End Set
    End Property

    Public Overridable Property Speed As Long
        Get
            Return MyBase.GetLong(ColumnNames.Speed)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Speed, Value)
        End Set
    End Property

    Public Overridable Property Stamina As Long
        Get
            Return MyBase.GetLong(ColumnNames.Stamina)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Stamina, Value)
        End Set
    End Property

    Public Overridable Property Serve As Long
        Get
            Return MyBase.GetLong(ColumnNames.Serve)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Serve, Value)
        End Set
    End Property

    Public Overridable Property Warmup As Long
        Get
            Return MyBase.GetLong(ColumnNames.Warmup)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Warmup, Value)
        End Set
    End Property

    Public Overridable Property Consistence As Long
        Get
            Return MyBase.GetLong(ColumnNames.Consistence)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Consistence, Value)
        End Set
    End Property

    Public Overridable Property NetShot As Long
        Get
            Return MyBase.GetLong(ColumnNames.NetShot)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.NetShot, Value)
        End Set
    End Property

    Public Overridable Property Defensive As Long
        Get
            Return MyBase.GetLong(ColumnNames.Defensive)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Defensive, Value)
        End Set
    End Property

    Public Overridable Property Performance As Long
        Get
            Return MyBase.GetLong(ColumnNames.Performance)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.Performance, Value)
        End Set
    End Property

    Public Overridable Property AVGSkills As Long
        Get
            Return MyBase.GetLong(ColumnNames.AVGSkills)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.AVGSkills, Value)
        End Set
    End Property

    Public Overridable Property PointWon As Long
        Get
            Return MyBase.GetLong(ColumnNames.PointWon)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.PointWon, Value)
        End Set
    End Property

    Public Overridable Property TeamRanking As Long
        Get
            Return MyBase.GetLong(ColumnNames.TeamRanking)
        End Get
        Set(ByVal Value As Long) 
            MyBase.SetLong(ColumnNames.TeamRanking, Value)
        End Set
    End Property

    Public Overridable Property Round As String
        Get
            Return MyBase.GetString(ColumnNames.Round)
        End Get
        Set(ByVal Value As String) 
            ' As with Events, this setter passes its text straight to SetString without the null
            ' rule that s_Round applies.
            MyBase.SetString(ColumnNames.Round, Value)
        End Set
    End Property


#End Region	

#Region "String Properties" 

    ''' <summary>
    ''' String view of the column. A null column reads as String.Empty, so an empty result means
    ''' null, not zero.
    ''' </summary>
    Public Overridable Property s_LineUpID As String
        Get
            ' IsColumnNull is checked first, so the base conversion below is never reached for a
            ' null column.
            If Me.IsColumnNull(ColumnNames.LineUpID) Then
                Return String.Empty
            Else
                ' A stored value is converted to text by GetLongAsString. A null column reads as
                ' "" instead, which is how a caller tells an empty column from a stored number.
                Return MyBase.GetLongAsString(ColumnNames.LineUpID)
            End If
        End Get
        Set(ByVal Value As String)
            ' In VB a Nothing string compares equal to String.Empty, so assigning either stores
            ' null in the column.
            If String.Empty = value Then
                ' SetColumnNull is used instead of assigning 0, so an empty entry stays distinct
                ' from a stored zero.
                Me.SetColumnNull(ColumnNames.LineUpID)
            Else
                ' The parsed value is assigned through Me.LineUpID rather than stored directly, so
                ' an override of that property in a derived class also sees string assignments.
                ' The other s_ setters do the same with their own property.
                Me.LineUpID = MyBase.SetLongAsString(ColumnNames.LineUpID, Value)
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
            ' Example: s_TournamentID = "" calls SetColumnNull and never the TournamentID setter,
            ' so no numeric value is written.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TournamentID)
            Else
                ' SetLongAsString converts the text, and the result goes through the TournamentID
                ' setter. How text that is not a number is handled is left to that base method.
                Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryID As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.CountryID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID)
            Else
                Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_ExistID As String
        Get
            If Me.IsColumnNull(ColumnNames.ExistID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.ExistID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.ExistID)
            Else
                Me.ExistID = MyBase.SetLongAsString(ColumnNames.ExistID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' For Events, a stored null and an empty string read back alike. Assigning "" stores null, so
    ''' an empty string can never be written through this property.
    ''' </summary>
    Public Overridable Property s_Events As String
        Get
            If Me.IsColumnNull(ColumnNames.Events) Then
                Return String.Empty
            Else
                ' Events uses the String-to-String pair of base methods rather than the Long pair,
                ' because the column holds text.
                Return MyBase.GetStringAsString(ColumnNames.Events)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Events)
            Else
                ' Me.Events receives the converted text, so a derived override of Events also runs
                ' when s_Events is written.
                Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerID1 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID1)
            Else
                Me.PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerID2 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID2)
            Else
                Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Ranking As String
        Get
            If Me.IsColumnNull(ColumnNames.Ranking) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Ranking)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Ranking)
            Else
                Me.Ranking = MyBase.SetLongAsString(ColumnNames.Ranking, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Speed As String
        Get
            If Me.IsColumnNull(ColumnNames.Speed) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Speed)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Speed)
            Else
                ' Example: s_Speed = "12" passes "12" to SetLongAsString and assigns the Long
                ' result through Speed, while s_Speed = "" never reaches that call.
                Me.Speed = MyBase.SetLongAsString(ColumnNames.Speed, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Stamina As String
        Get
            If Me.IsColumnNull(ColumnNames.Stamina) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Stamina)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Stamina)
            Else
                Me.Stamina = MyBase.SetLongAsString(ColumnNames.Stamina, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Serve As String
        Get
            If Me.IsColumnNull(ColumnNames.Serve) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Serve)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Serve)
            Else
                Me.Serve = MyBase.SetLongAsString(ColumnNames.Serve, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Warmup As String
        Get
            If Me.IsColumnNull(ColumnNames.Warmup) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Warmup)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Warmup)
            Else
                Me.Warmup = MyBase.SetLongAsString(ColumnNames.Warmup, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Consistence As String
        Get
            If Me.IsColumnNull(ColumnNames.Consistence) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Consistence)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Consistence)
            Else
                Me.Consistence = MyBase.SetLongAsString(ColumnNames.Consistence, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_NetShot As String
        Get
            If Me.IsColumnNull(ColumnNames.NetShot) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.NetShot)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.NetShot)
            Else
                Me.NetShot = MyBase.SetLongAsString(ColumnNames.NetShot, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Defensive As String
        Get
            If Me.IsColumnNull(ColumnNames.Defensive) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Defensive)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Defensive)
            Else
                Me.Defensive = MyBase.SetLongAsString(ColumnNames.Defensive, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Performance As String
        Get
            If Me.IsColumnNull(ColumnNames.Performance) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Performance)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Performance)
            Else
                Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_AVGSkills As String
        Get
            If Me.IsColumnNull(ColumnNames.AVGSkills) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.AVGSkills)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.AVGSkills)
            Else
                Me.AVGSkills = MyBase.SetLongAsString(ColumnNames.AVGSkills, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PointWon As String
        Get
            If Me.IsColumnNull(ColumnNames.PointWon) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PointWon)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PointWon)
            Else
                Me.PointWon = MyBase.SetLongAsString(ColumnNames.PointWon, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_TeamRanking As String
        Get
            If Me.IsColumnNull(ColumnNames.TeamRanking) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.TeamRanking)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TeamRanking)
            Else
                Me.TeamRanking = MyBase.SetLongAsString(ColumnNames.TeamRanking, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same rule for Round: "" and null are one value through this property.
    ''' </summary>
    Public Overridable Property s_Round As String
        Get
            If Me.IsColumnNull(ColumnNames.Round) Then
                Return String.Empty
            Else
                ' Round is read with the text pair of base methods, the same as Events.
                Return MyBase.GetStringAsString(ColumnNames.Round)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Round)
            Else
                ' The converted text goes through the Round setter, so a derived override of Round
                ' also sees s_Round writes.
                Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
            End If
        End Set
    End Property


#End Region  

End Class
