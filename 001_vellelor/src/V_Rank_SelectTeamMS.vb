Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Read-only entity over the V_Rank_SelectTeamMS view. Rows come in through Query, and the insert,
''' update and delete commands are all Nothing. The fourteen columns are listed in the same order in
''' ColumnNames, PropertyNames, StringPropertyNames, Parameters, both clause classes and both
''' property regions. Adding or renaming a column means changing each of those places.
''' </summary>
Public Class V_Rank_SelectTeamMS
	Inherits SqliteEntity

	''' <summary>
	''' QuerySource and MappingName receive the same view name. They are two separate properties and
	''' nothing here keeps them in step, so pointing the entity at another view means changing both
	''' strings.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Rank_SelectTeamMS"
		Me.MappingName = "V_Rank_SelectTeamMS"
	End Sub

	''' <summary>
	''' Only defers to the base class. No insert command stands behind a row added here.
	''' </summary>
	Public Overrides Sub AddNew()
		' Nothing is set on the new row here. Its columns get values only through the setters in
		' the Properties and String Properties regions.
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Dropping the cached clause objects makes Where and Aggregate build fresh ones on next use.
	''' Otherwise a later read would hand back parameters cached for the earlier query, and those
	''' would not be added to the query again.
	''' </summary>
	Public Overrides Sub FlushData()
		' Only this entity's references are cleared. A caller still holding an old WhereClause, or
		' a parameter taken from it, keeps that object, but Where will not hand it out again.
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		' The base flush runs last, once both clause references are gone, so nothing in this class
		' points at the earlier clause objects after it returns.
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' "AND" is the conjunction passed to Query.Load for joining whatever where parameters the
	''' query holds. The Boolean returned is Query.Load's own result.
	''' </summary>
	Public Function LoadAll() As Boolean
		' Conditions added through Where or Where.TearOff before this call all take part in the
		' load. For a second load with a different filter, call Where.WhereClauseReset or
		' FlushData first, or the earlier conditions are joined with the new ones.
		Return Me.Query.Load("AND")
	End Function
		
	#Region "Where Clause"
    ''' <summary>
    ''' Where conditions for the owning entity. Each column property adds one parameter to that
    ''' entity's query on first read and caches it.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is held as BusinessEntity and only its Query is used, so a clause built for
        ''' one entity adds conditions to that entity's query and to no other.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once per clause and reused. It keeps only a reference to the clause, and no
        ''' parameter state of its own.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                ' The TearOff object and this clause refer to each other once it is created, and
                ' the pair lasts as long as the clause.
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffWhereParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

        #Region "TearOff's"
        ''' <summary>
        ''' A nested class can reach the Private members of the class that contains it. That is how
        ''' each property below gets at _clause._entity without any public accessor on WhereClause.
        ''' </summary>
        Public class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
		
	
            ''' <summary>
            ''' Every read of a TearOff property builds a new parameter and adds it to the query.
            ''' Reading one twice adds two conditions on the same column. The operand starts as
            ''' Equal until the caller changes it.
            ''' </summary>
            Public ReadOnly Property RankDate() As WhereParameter
                Get
                    ' The parameter is added to the query before it is returned, so a Value or
                    ' operand set on the returned object afterwards still changes the condition
                    ' the query holds. For a range on one column, read the TearOff property twice
                    ' and give one object a lower-bound operand and the other an upper-bound
                    ' operand. The query then holds two separate conditions.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.RankDate, Parameters.RankDate, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Point() As WhereParameter
                Get
                    ' Point conditions bind through Parameters.Point, which is typed DbType.Int64,
                    ' so the value set on this condition is bound as a 64-bit integer parameter.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property MSID() As WhereParameter
                Get
                    ' Each read also asks Parameters.MSID for a fresh SQLiteParameter, so this
                    ' condition shares no parameter object with a cached Where.MSID condition.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MSID, Parameters.MSID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID() As WhereParameter
                Get
                    ' Built like Point and MSID: an Int64-typed parameter named by
                    ' ColumnNames.PlayerID, starting with the Equal operand.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerName() As WhereParameter
                Get
                    ' PlayerName binds as DbType.String. With the default Equal operand the
                    ' condition compares the whole name, not a part of it.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryID() As WhereParameter
                Get
                    ' Reading this inside a loop adds one CountryID condition on each pass. A loop
                    ' that needs only one condition should use the cached Where.CountryID instead.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryName() As WhereParameter
                Get
                    ' CountryName binds as DbType.String, like PlayerName and RankDate. Those
                    ' three text columns are the only ones in this class not typed Int64.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Speed() As WhereParameter
                Get
                    ' The skill columns from Speed through Defensive are all built the same way:
                    ' an Int64 parameter, and the Equal operand until the caller changes it.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Speed, Parameters.Speed, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Stamina() As WhereParameter
                Get
                    ' The column name and the parameter name both come from ColumnNames.Stamina,
                    ' so the two cannot drift apart.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Stamina, Parameters.Stamina, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Serve() As WhereParameter
                Get
                    ' Like every tear-off, this takes no value. The caller sets it on the returned
                    ' object.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Serve, Parameters.Serve, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Warmup() As WhereParameter
                Get
                    ' Warmup follows the same Int64 pattern. Reading it twice gives two
                    ' conditions, both starting at Equal.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Warmup, Parameters.Warmup, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Consistence() As WhereParameter
                Get
                    ' The constant spells the column Consistence, and the view's column has to
                    ' match that spelling for the condition to apply.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Consistence, Parameters.Consistence, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property NetShot() As WhereParameter
                Get
                    ' Same construction as the other skill columns, keyed by ColumnNames.NetShot.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.NetShot, Parameters.NetShot, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Defensive() As WhereParameter
                Get
                    ' Last of the fourteen where tear-offs. A new column added to the class needs
                    ' a property here in the same form.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set once by the constructor and not replaced, so a TearOff object serves one clause
            ''' for its whole life.
            ''' </summary>
            Private _clause as WhereClause
        End Class
        #End Region	

        ''' <summary>
        ''' The first read adds an equality parameter for RankDate to the entity's query and caches
        ''' it. Later reads return the same object, so this column gets at most one where parameter
        ''' until WhereClauseReset. For a second condition on the same column, such as a lower and
        ''' an upper bound, use TearOff.RankDate, which adds a new parameter on every read.
        ''' </summary>
        Public ReadOnly Property RankDate() As WhereParameter 
            Get
                ' The cache lets a two-step setup, such as setting Where.RankDate.Value and then
                ' its operand, work on one object. Without it, the second read would add a second
                ' RankDate condition that still holds Equal and no value.
                If _RankDate_W Is Nothing Then
                    _RankDate_W = TearOff.RankDate
                End If
                Return _RankDate_W
            End Get
        End Property

        Public ReadOnly Property Point() As WhereParameter 
            Get
                If _Point_W Is Nothing Then
                    ' The first read goes through TearOff, so the Point condition enters the query
                    ' at that moment, even if the caller never sets a value on it.
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

        Public ReadOnly Property MSID() As WhereParameter 
            Get
                If _MSID_W Is Nothing Then
                    ' Same lazy pattern. A null test on _MSID_W is the only thing that decides
                    ' whether a new MSID condition is added.
                    _MSID_W = TearOff.MSID
                End If
                Return _MSID_W
            End Get
        End Property

        Public ReadOnly Property PlayerID() As WhereParameter 
            Get
                If _PlayerID_W Is Nothing Then
                    ' Once PlayerID is cached, every read until a reset returns this same
                    ' condition object, with whatever value was last set on it.
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
            End Get
        End Property

        Public ReadOnly Property PlayerName() As WhereParameter 
            Get
                If _PlayerName_W Is Nothing Then
                    ' The cached PlayerName condition keeps the DbType.String parameter from its
                    ' first creation. Later reads do not build a new one.
                    _PlayerName_W = TearOff.PlayerName
                End If
                Return _PlayerName_W
            End Get
        End Property

        Public ReadOnly Property CountryID() As WhereParameter 
            Get
                If _CountryID_W Is Nothing Then
                    ' Reading this getter only to test whether a CountryID condition exists would
                    ' add one, because the first read creates it.
                    _CountryID_W = TearOff.CountryID
                End If
                Return _CountryID_W
            End Get
        End Property

        Public ReadOnly Property CountryName() As WhereParameter 
            Get
                If _CountryName_W Is Nothing Then
                    ' Same caching as the other columns. Only WhereClauseReset or FlushData lets a
                    ' new CountryName condition be created here.
                    _CountryName_W = TearOff.CountryName
                End If
                Return _CountryName_W
            End Get
        End Property

        Public ReadOnly Property Speed() As WhereParameter 
            Get
                If _Speed_W Is Nothing Then
                    ' The first read adds a Speed condition with Equal. Later reads hand back that
                    ' object for the caller to change.
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property

        Public ReadOnly Property Stamina() As WhereParameter 
            Get
                If _Stamina_W Is Nothing Then
                    ' Cached like Speed. One Stamina condition at most through this getter.
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property

        Public ReadOnly Property Serve() As WhereParameter 
            Get
                If _Serve_W Is Nothing Then
                    ' Serve follows the same single-condition rule until a reset.
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property

        Public ReadOnly Property Warmup() As WhereParameter 
            Get
                If _Warmup_W Is Nothing Then
                    ' Warmup: the cached object is the one the query already holds, so changes to
                    ' it reach the query without another add.
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property

        Public ReadOnly Property Consistence() As WhereParameter 
            Get
                If _Consistence_W Is Nothing Then
                    ' Consistence is cached the same way. The field below is set only here and
                    ' cleared only by WhereClauseReset.
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property

        Public ReadOnly Property NetShot() As WhereParameter 
            Get
                If _NetShot_W Is Nothing Then
                    ' NetShot: first read creates and adds, later reads reuse.
                    _NetShot_W = TearOff.NetShot
                End If
                Return _NetShot_W
            End Get
        End Property

        Public ReadOnly Property Defensive() As WhereParameter 
            Get
                If _Defensive_W Is Nothing Then
                    ' Last cached getter. It matches _Defensive_W and the Defensive line in
                    ' WhereClauseReset.
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        ''' <summary>
        ''' A field left at Nothing means no condition on that column has been added through its
        ''' getter since the clause was built or last reset. TearOff conditions are not tracked in
        ''' these fields.
        ''' </summary>
        Private _RankDate_W As WhereParameter = Nothing
        Private _Point_W As WhereParameter = Nothing
        Private _MSID_W As WhereParameter = Nothing
        Private _PlayerID_W As WhereParameter = Nothing
        Private _PlayerName_W As WhereParameter = Nothing
        Private _CountryID_W As WhereParameter = Nothing
        Private _CountryName_W As WhereParameter = Nothing
        Private _Speed_W As WhereParameter = Nothing
        Private _Stamina_W As WhereParameter = Nothing
        Private _Serve_W As WhereParameter = Nothing
        Private _Warmup_W As WhereParameter = Nothing
        Private _Consistence_W As WhereParameter = Nothing
        Private _NetShot_W As WhereParameter = Nothing
        Private _Defensive_W As WhereParameter = Nothing

        ''' <summary>
        ''' Clears the cached parameters and also flushes the query's where list. Both steps are
        ''' needed. Clearing only the cache would leave the old conditions in the query. Flushing
        ''' only the query would leave cached parameters the query no longer holds, and the getters
        ''' would keep returning them without adding them again, so values set on them would never
        ''' reach the next load.
        ''' </summary>
        Public Sub WhereClauseReset()

            ' Each of the fourteen fields here matches one getter above. A column added to the
            ' class needs a line here too, or its cached condition would survive the reset while
            ' the query loses it.
            _RankDate_W = Nothing
            _Point_W = Nothing
            _MSID_W = Nothing
            _PlayerID_W = Nothing
            _PlayerName_W = Nothing
            _CountryID_W = Nothing
            _CountryName_W = Nothing
            _Speed_W = Nothing
            _Stamina_W = Nothing
            _Serve_W = Nothing
            _Warmup_W = Nothing
            _Consistence_W = Nothing
            _NetShot_W = Nothing
            _Defensive_W = Nothing
            ' The flush works on the query's own list, so it also removes conditions added through
            ' TearOff, which this clause never cached.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
        ''' <summary>
        ''' Reached by TearOffWhereParameter through _clause._entity. Only the constructor sets it.
        ''' </summary>
        Private _entity As BusinessEntity
        ''' <summary>
        ''' Kept across WhereClauseReset, because it holds only the clause reference and no
        ''' conditions.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter
    End Class	
		
		
	''' <summary>
	''' Built on first read and kept until FlushData. Every use of Where on one entity therefore
	''' adds to the same query.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
            ' The new clause is given Me, so its conditions go to this entity's Query.
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
	  		Return _whereClause
		End Get
	End Property	
	
	''' <summary>
	''' Cleared only by FlushData. WhereClauseReset empties the clause but keeps this object.
	''' </summary>
	Private _whereClause as WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Aggregate counterpart of WhereClause with the same caching rules. Its parameters carry no
    ''' operand.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Same wiring as WhereClause: the entity is kept as BusinessEntity and only its Query is
        ''' used.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once per clause and reused, like the where TearOff.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                ' Built on first read and then reused. AggregateClauseReset leaves it in place.
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffAggregateParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

        #Region "AggregateParameter TearOff's"
        ''' <summary>
        ''' As with the where tear-offs, this nested class reaches the Private _entity of
        ''' AggregateClause through _clause.
        ''' </summary>
        Public class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
		
	
            ''' <summary>
            ''' Each read builds a new AggregateParameter and adds it to the query. Reading twice
            ''' adds two aggregates on the same column.
            ''' </summary>
            Public ReadOnly Property RankDate() As AggregateParameter
                Get
                    ' The aggregate is added to the query before it is returned, so whatever the
                    ' caller sets on it afterwards is set on the object the query holds. The local
                    ' is named where but holds an AggregateParameter.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankDate, Parameters.RankDate)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Point() As AggregateParameter
                Get
                    ' Point's aggregate uses a fresh Int64-typed parameter from Parameters.Point,
                    ' separate from any where condition on Point.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property MSID() As AggregateParameter
                Get
                    ' Each read adds one MSID aggregate. Two reads give two aggregates on the same
                    ' column.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSID, Parameters.MSID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID() As AggregateParameter
                Get
                    ' Same construction for PlayerID, with an Int64-typed parameter named by the
                    ' column.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerName() As AggregateParameter
                Get
                    ' PlayerName's aggregate carries a DbType.String parameter, like its where
                    ' condition.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryID() As AggregateParameter
                Get
                    ' CountryID aggregate, built the same way as the other Int64 columns.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID, Parameters.CountryID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryName() As AggregateParameter
                Get
                    ' CountryName aggregate with a DbType.String parameter.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Speed() As AggregateParameter
                Get
                    ' The skill columns from here through Defensive each add an aggregate with an
                    ' Int64 parameter.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Speed, Parameters.Speed)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Stamina() As AggregateParameter
                Get
                    ' Stamina aggregate, added to the query on every read.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stamina, Parameters.Stamina)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Serve() As AggregateParameter
                Get
                    ' Serve aggregate, same pattern.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Serve, Parameters.Serve)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Warmup() As AggregateParameter
                Get
                    ' Warmup aggregate, same pattern.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Warmup, Parameters.Warmup)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Consistence() As AggregateParameter
                Get
                    ' Consistence aggregate, keyed by the same spelling as
                    ' ColumnNames.Consistence.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Consistence, Parameters.Consistence)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property NetShot() As AggregateParameter
                Get
                    ' NetShot aggregate, same pattern.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.NetShot, Parameters.NetShot)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Defensive() As AggregateParameter
                Get
                    ' Last aggregate tear-off. A new column needs a matching property here.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Defensive, Parameters.Defensive)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set once by the constructor. It ties this tear-off object to one aggregate clause.
            ''' </summary>
            Private _clause as AggregateClause
        End Class
        #End Region	

        Public ReadOnly Property RankDate() As AggregateParameter 
            Get
                If _RankDate_W Is Nothing Then
                    ' Reading Aggregate.RankDate twice returns one object and adds one aggregate.
                    ' Reading Aggregate.TearOff.RankDate twice adds two.
                    _RankDate_W = TearOff.RankDate
                End If
                Return _RankDate_W
            End Get
        End Property

        Public ReadOnly Property Point() As AggregateParameter 
            Get
                If _Point_W Is Nothing Then
                    ' The first read of Point adds its aggregate through TearOff, even if nothing
                    ' is set on it afterwards.
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

        Public ReadOnly Property MSID() As AggregateParameter 
            Get
                If _MSID_W Is Nothing Then
                    ' The MSID aggregate is cached until AggregateClauseReset or FlushData.
                    _MSID_W = TearOff.MSID
                End If
                Return _MSID_W
            End Get
        End Property

        Public ReadOnly Property PlayerID() As AggregateParameter 
            Get
                If _PlayerID_W Is Nothing Then
                    ' Same lazy pattern for PlayerID.
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
            End Get
        End Property

        Public ReadOnly Property PlayerName() As AggregateParameter 
            Get
                If _PlayerName_W Is Nothing Then
                    ' Same lazy pattern for PlayerName.
                    _PlayerName_W = TearOff.PlayerName
                End If
                Return _PlayerName_W
            End Get
        End Property

        Public ReadOnly Property CountryID() As AggregateParameter 
            Get
                If _CountryID_W Is Nothing Then
                    ' Reading this only to check for a CountryID aggregate would create one.
                    _CountryID_W = TearOff.CountryID
                End If
                Return _CountryID_W
            End Get
        End Property

        Public ReadOnly Property CountryName() As AggregateParameter 
            Get
                If _CountryName_W Is Nothing Then
                    ' Same lazy pattern for CountryName.
                    _CountryName_W = TearOff.CountryName
                End If
                Return _CountryName_W
            End Get
        End Property

        Public ReadOnly Property Speed() As AggregateParameter 
            Get
                If _Speed_W Is Nothing Then
                    ' Speed's aggregate is created once. Later reads hand back that object.
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property

        Public ReadOnly Property Stamina() As AggregateParameter 
            Get
                If _Stamina_W Is Nothing Then
                    ' Same lazy pattern for Stamina.
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property

        Public ReadOnly Property Serve() As AggregateParameter 
            Get
                If _Serve_W Is Nothing Then
                    ' Same lazy pattern for Serve.
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property

        Public ReadOnly Property Warmup() As AggregateParameter 
            Get
                If _Warmup_W Is Nothing Then
                    ' Same lazy pattern for Warmup.
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property

        Public ReadOnly Property Consistence() As AggregateParameter 
            Get
                If _Consistence_W Is Nothing Then
                    ' Same lazy pattern for Consistence.
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property

        Public ReadOnly Property NetShot() As AggregateParameter 
            Get
                If _NetShot_W Is Nothing Then
                    ' Same lazy pattern for NetShot.
                    _NetShot_W = TearOff.NetShot
                End If
                Return _NetShot_W
            End Get
        End Property

        Public ReadOnly Property Defensive() As AggregateParameter 
            Get
                If _Defensive_W Is Nothing Then
                    ' Last cached aggregate getter. It matches _Defensive_W and its line in
                    ' AggregateClauseReset.
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        ''' <summary>
        ''' Nothing here means no aggregate on that column has been added through its getter since
        ''' construction or the last reset.
        ''' </summary>
        Private _RankDate_W As AggregateParameter = Nothing
        Private _Point_W As AggregateParameter = Nothing
        Private _MSID_W As AggregateParameter = Nothing
        Private _PlayerID_W As AggregateParameter = Nothing
        Private _PlayerName_W As AggregateParameter = Nothing
        Private _CountryID_W As AggregateParameter = Nothing
        Private _CountryName_W As AggregateParameter = Nothing
        Private _Speed_W As AggregateParameter = Nothing
        Private _Stamina_W As AggregateParameter = Nothing
        Private _Serve_W As AggregateParameter = Nothing
        Private _Warmup_W As AggregateParameter = Nothing
        Private _Consistence_W As AggregateParameter = Nothing
        Private _NetShot_W As AggregateParameter = Nothing
        Private _Defensive_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Same two-step reset for aggregates. The cached aggregate parameters are dropped and the
        ''' query's aggregate list is flushed. Either step alone leaves the cache and the query out
        ''' of step.
        ''' </summary>
        Public Sub AggregateClauseReset()

        ' One line per cached field. A new column must be added here as well as to the field list
        ' above.
        _RankDate_W = Nothing
        _Point_W = Nothing
        _MSID_W = Nothing
        _PlayerID_W = Nothing
        _PlayerName_W = Nothing
        _CountryID_W = Nothing
        _CountryName_W = Nothing
        _Speed_W = Nothing
        _Stamina_W = Nothing
        _Serve_W = Nothing
        _Warmup_W = Nothing
        _Consistence_W = Nothing
        _NetShot_W = Nothing
        _Defensive_W = Nothing
            ' The flush clears the query's whole aggregate list, including aggregates added
            ' through TearOff that were never cached.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
	
        ''' <summary>
        ''' Reached by TearOffAggregateParameter through _clause._entity.
        ''' </summary>
        Private _entity As BusinessEntity
        ''' <summary>
        ''' Kept across AggregateClauseReset, since it holds no aggregates itself.
        ''' </summary>
        Private _tearOff As TearOffAggregateParameter
    End Class	
		
	''' <summary>
	''' Like Where, the clause is built on first read with Me and reused until FlushData.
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
	''' Cleared only by FlushData.
	''' </summary>
	Private _aggregateClause as AggregateClause = Nothing
#End Region	

    ''' <summary>
    ''' Insert, update and delete commands all return Nothing, so this entity only reads from the
    ''' view.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
        ' No command is built from Parameters here, so nothing in this class maps new rows back to
        ' the view.
        Return Nothing
    End Function

    Protected Overrides Function GetUpdateCommand() As IDbCommand
        ' Nothing again, so values changed through the setters have no update command from this
        ' class.
        Return Nothing
    End Function

    Protected Overrides Function GetDeleteCommand() As IDbCommand
        ' Nothing for deletes too. Removing a row from this entity has no delete command from this
        ' class.
        Return Nothing
    End Function

#Region "Parameters"
    ''' <summary>
    ''' Each property returns a new SQLiteParameter on every read, so no two where or aggregate
    ''' parameters share a parameter object. The parameter name is the column name itself.
    ''' </summary>
    Protected class Parameters
		
		''' <summary>
		''' Each Shared property here builds its parameter from the ColumnNames constant, so the
		''' parameter name, the where column and the row key all share one string.
		''' </summary>
		Public Shared ReadOnly Property RankDate As SQLiteParameter
			Get
				' RankDate is bound as a string, matching its String property. The other non-name
				' columns are bound as Int64, matching their Long properties.
				Return New SQLiteParameter(ColumnNames.RankDate, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				' Point binds as Int64.
				Return New SQLiteParameter(ColumnNames.Point, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MSID As SQLiteParameter
			Get
				' MSID binds as Int64.
				Return New SQLiteParameter(ColumnNames.MSID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID As SQLiteParameter
			Get
				' PlayerID binds as Int64.
				Return New SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName As SQLiteParameter
			Get
				' PlayerName binds as String, matching its String property.
				Return New SQLiteParameter(ColumnNames.PlayerName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				' CountryID binds as Int64.
				Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName As SQLiteParameter
			Get
				' CountryName binds as String.
				Return New SQLiteParameter(ColumnNames.CountryName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Speed As SQLiteParameter
			Get
				' Speed binds as Int64, like the other skill columns below.
				Return New SQLiteParameter(ColumnNames.Speed, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Stamina As SQLiteParameter
			Get
				' Stamina binds as Int64.
				Return New SQLiteParameter(ColumnNames.Stamina, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Serve As SQLiteParameter
			Get
				' Serve binds as Int64.
				Return New SQLiteParameter(ColumnNames.Serve, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Warmup As SQLiteParameter
			Get
				' Warmup binds as Int64.
				Return New SQLiteParameter(ColumnNames.Warmup, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Consistence As SQLiteParameter
			Get
				' Consistence binds as Int64.
				Return New SQLiteParameter(ColumnNames.Consistence, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property NetShot As SQLiteParameter
			Get
				' NetShot binds as Int64.
				Return New SQLiteParameter(ColumnNames.NetShot, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Defensive As SQLiteParameter
			Get
				' Defensive binds as Int64. A new column's DbType here should match the type of
				' its property.
				Return New SQLiteParameter(ColumnNames.Defensive, DbType.Int64)
			End Get
		End Property


    End Class
#End Region	

#Region "ColumnNames"
''' <summary>
''' The constants serve three roles in this file: keys for the typed getters and setters, column
''' names for where and aggregate parameters, and names for the SQLite parameters.
''' </summary>
Public class ColumnNames
	
		public Const RankDate As String = "RankDate"
		public Const Point As String = "Point"
		public Const MSID As String = "MSID"
		public Const PlayerID As String = "PlayerID"
		public Const PlayerName As String = "PlayerName"
		public Const CountryID As String = "CountryID"
		public Const CountryName As String = "CountryName"
		public Const Speed As String = "Speed"
		public Const Stamina As String = "Stamina"
		public Const Serve As String = "Serve"
		public Const Warmup As String = "Warmup"
		public Const Consistence As String = "Consistence"
		public Const NetShot As String = "NetShot"
		public Const Defensive As String = "Defensive"

        ''' <summary>
        ''' The table is filled on the first call and kept in a Shared field from then on. Keys and
        ''' values are the same constants, so a known column name maps to itself. An unknown name,
        ''' or one that differs only in case, returns Nothing, because Hashtable compares string
        ''' keys exactly.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' The table is Shared, so whichever call comes first fills it and every instance reads
            ' the same table afterwards.
            If ht Is Nothing Then
			
                ht = new Hashtable
				
				' Key and value come from the same constant, so ToPropertyName("Speed") returns
				' "Speed". The mapping changes nothing until a column and its property get
				' different names.
				ht(RankDate) = ColumnNames.RankDate
				ht(Point) = ColumnNames.Point
				ht(MSID) = ColumnNames.MSID
				ht(PlayerID) = ColumnNames.PlayerID
				ht(PlayerName) = ColumnNames.PlayerName
				ht(CountryID) = ColumnNames.CountryID
				ht(CountryName) = ColumnNames.CountryName
				ht(Speed) = ColumnNames.Speed
				ht(Stamina) = ColumnNames.Stamina
				ht(Serve) = ColumnNames.Serve
				ht(Warmup) = ColumnNames.Warmup
				ht(Consistence) = ColumnNames.Consistence
				ht(NetShot) = ColumnNames.NetShot
				ht(Defensive) = ColumnNames.Defensive

			End If
			
            ' The Hashtable indexer returns Nothing for a missing key, and CType of Nothing to
            ' String stays Nothing, so an unknown name returns Nothing instead of throwing. A
            ' Nothing argument differs: Hashtable's indexer throws ArgumentNullException for a
            ' null key.
            Return CType(ht(columnName),String)
			
        End Function
	
        ''' <summary>
        ''' Separate from PropertyNames.ht. Each class fills its own table on its own first call.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing	
	
End Class
#End Region	

#Region "PropertyNames"
''' <summary>
''' The same fourteen strings as ColumnNames, since every property here has the name of its column.
''' </summary>
Public class PropertyNames
	
		public Const RankDate As String = "RankDate"
		public Const Point As String = "Point"
		public Const MSID As String = "MSID"
		public Const PlayerID As String = "PlayerID"
		public Const PlayerName As String = "PlayerName"
		public Const CountryID As String = "CountryID"
		public Const CountryName As String = "CountryName"
		public Const Speed As String = "Speed"
		public Const Stamina As String = "Stamina"
		public Const Serve As String = "Serve"
		public Const Warmup As String = "Warmup"
		public Const Consistence As String = "Consistence"
		public Const NetShot As String = "NetShot"
		public Const Defensive As String = "Defensive"

        ''' <summary>
        ''' Uses its own Shared table, separate from the one in ColumnNames. Every key maps to the
        ''' identical string, and a name not in the list returns Nothing.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            ' Filled on the first call, as in ColumnNames, and then kept for every later call.
            If ht Is Nothing Then
			
                ht = new Hashtable
				
				' ToColumnName("Point") returns "Point". A name that differs only in case, such as
				' "point", returns Nothing.
				ht(RankDate) = PropertyNames.RankDate
				ht(Point) = PropertyNames.Point
				ht(MSID) = PropertyNames.MSID
				ht(PlayerID) = PropertyNames.PlayerID
				ht(PlayerName) = PropertyNames.PlayerName
				ht(CountryID) = PropertyNames.CountryID
				ht(CountryName) = PropertyNames.CountryName
				ht(Speed) = PropertyNames.Speed
				ht(Stamina) = PropertyNames.Stamina
				ht(Serve) = PropertyNames.Serve
				ht(Warmup) = PropertyNames.Warmup
				ht(Consistence) = PropertyNames.Consistence
				ht(NetShot) = PropertyNames.NetShot
				ht(Defensive) = PropertyNames.Defensive

			End If
			
            ' Missing keys return Nothing, as in ToPropertyName. A Nothing argument makes the
            ' Hashtable indexer throw ArgumentNullException.
            Return CType(ht(propertyName),String)
			
        End Function
	
        ''' <summary>
        ''' Shared for all instances and filled once.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing	
	
End Class
#End Region	

#Region "StringPropertyNames"
''' <summary>
''' Names of the s_ string properties. Each is the column name with "s_" in front, e.g. "s_Point"
''' for Point.
''' </summary>
Public class StringPropertyNames
	
		''' <summary>
		''' Each value matches a property name in the String Properties region, so renaming one of
		''' those properties means changing its constant here.
		''' </summary>
		public Const RankDate As String = "s_RankDate"
		public Const Point As String = "s_Point"
		public Const MSID As String = "s_MSID"
		public Const PlayerID As String = "s_PlayerID"
		public Const PlayerName As String = "s_PlayerName"
		public Const CountryID As String = "s_CountryID"
		public Const CountryName As String = "s_CountryName"
		public Const Speed As String = "s_Speed"
		public Const Stamina As String = "s_Stamina"
		public Const Serve As String = "s_Serve"
		public Const Warmup As String = "s_Warmup"
		public Const Consistence As String = "s_Consistence"
		public Const NetShot As String = "s_NetShot"
		public Const Defensive As String = "s_Defensive"

End Class
#End Region		
	
#Region "Properties" 
	''' <summary>
	''' Typed accessors keyed by the ColumnNames constants. They are Overridable, and the s_ setters
	''' assign through them.
	''' </summary>
	Public Overridable Property RankDate As String
		Get
			' Keyed by ColumnNames.RankDate, not by the property name, so only that constant needs
			' to match the view's column.
			Return MyBase.GetString(ColumnNames.RankDate)
		End Get
		Set(Byval Value As String)
			MyBase.SetString(ColumnNames.RankDate, Value)
		End Set
	End Property

	Public Overridable Property Point As Long
		Get
			' Point is read and written as Long through GetLong and SetLong. s_Point gives the
			' same column as text.
			Return MyBase.GetLong(ColumnNames.Point)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.Point, Value)
		End Set
	End Property

	Public Overridable Property MSID As Long
		Get
			' MSID is read as Long.
			Return MyBase.GetLong(ColumnNames.MSID)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.MSID, Value)
		End Set
	End Property

	Public Overridable Property PlayerID As Long
		Get
			' PlayerID is read as Long.
			Return MyBase.GetLong(ColumnNames.PlayerID)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID, Value)
		End Set
	End Property

	Public Overridable Property PlayerName As String
		Get
			' PlayerName is read with GetString, the same way as RankDate and CountryName.
			Return MyBase.GetString(ColumnNames.PlayerName)
		End Get
		Set(Byval Value As String)
			MyBase.SetString(ColumnNames.PlayerName, Value)
		End Set
	End Property

	Public Overridable Property CountryID As Long
		Get
			' CountryID is read as Long.
			Return MyBase.GetLong(ColumnNames.CountryID)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.CountryID, Value)
		End Set
	End Property

	Public Overridable Property CountryName As String
		Get
			' CountryName is read with GetString.
			Return MyBase.GetString(ColumnNames.CountryName)
		End Get
		Set(Byval Value As String)
			MyBase.SetString(ColumnNames.CountryName, Value)
		End Set
	End Property

	Public Overridable Property Speed As Long
		Get
			' Speed and the skill columns after it are read as Long.
			Return MyBase.GetLong(ColumnNames.Speed)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.Speed, Value)
		End Set
	End Property

	Public Overridable Property Stamina As Long
		Get
			' Stamina is read as Long.
			Return MyBase.GetLong(ColumnNames.Stamina)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.Stamina, Value)
		End Set
	End Property

	Public Overridable Property Serve As Long
		Get
			' Serve is read as Long.
			Return MyBase.GetLong(ColumnNames.Serve)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.Serve, Value)
		End Set
	End Property

	Public Overridable Property Warmup As Long
		Get
			' Warmup is read as Long.
			Return MyBase.GetLong(ColumnNames.Warmup)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.Warmup, Value)
		End Set
	End Property

	Public Overridable Property Consistence As Long
		Get
			' Consistence is read as Long.
			Return MyBase.GetLong(ColumnNames.Consistence)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.Consistence, Value)
		End Set
	End Property

	Public Overridable Property NetShot As Long
		Get
			' NetShot is read as Long.
			Return MyBase.GetLong(ColumnNames.NetShot)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.NetShot, Value)
		End Set
	End Property

	Public Overridable Property Defensive As Long
		Get
			' Defensive is the last typed property. A new column needs a property here with a Get
			' and Set pair keyed by its constant.
			Return MyBase.GetLong(ColumnNames.Defensive)
		End Get
		Set(Byval Value As Long)
			MyBase.SetLong(ColumnNames.Defensive, Value)
		End Set
	End Property


#End Region  

#Region "String Properties" 

    ''' <summary>
    ''' The s_ properties are the string view of each column. NULL maps to String.Empty on read, and
    ''' Nothing or String.Empty maps to NULL on write.
    ''' </summary>
    Public Overridable Property s_RankDate As String
        Get
            ' A NULL column yields String.Empty rather than reaching the string conversion.
            If Me.IsColumnNull(ColumnNames.RankDate) Then
                Return String.Empty
            Else
                ' Reached only when RankDate is not NULL, so this getter never passes a NULL
                ' RankDate to GetStringAsString.
                Return MyBase.GetStringAsString(ColumnNames.RankDate)
            End If
        End Get
        Set(ByVal Value As String)
            ' In Visual Basic, = treats Nothing as equal to String.Empty. Assigning either Nothing
            ' or "" therefore stores NULL, and an empty string cannot be written through
            ' s_RankDate.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.RankDate)
            Else
                ' The value returned by SetStringAsString is assigned through the Overridable
                ' RankDate property, so an override of RankDate also sees writes made through
                ' s_RankDate.
                Me.RankDate = MyBase.SetStringAsString(ColumnNames.RankDate, Value)
            End If
        End Set
    End Property
	
	''' <summary>
	''' Same pattern for a Long column. NULL reads as String.Empty, Nothing or "" writes NULL, and
	''' other text is converted by SetLongAsString and then assigned through Point.
	''' </summary>
	Public Overridable Property s_Point As String
		Get
            ' With Point NULL this returns String.Empty. With Point 42 it returns whatever
            ' GetLongAsString gives for 42. A caller that must tell NULL apart from other values
            ' uses IsColumnNull.
            If Me.IsColumnNull(ColumnNames.Point) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Point)
            End If
		End Get
		Set(Byval Value As String)
            ' value and Value are the same parameter, because Visual Basic names ignore case. So
            ' s_Point = "" or Nothing stores NULL, while s_Point = "15" goes through
            ' SetLongAsString and its result is assigned to Point.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Point)
            Else
                Me.Point = MyBase.SetLongAsString(ColumnNames.Point, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_MSID As String
		Get
            If Me.IsColumnNull(ColumnNames.MSID) Then
                Return String.Empty
            Else
                ' Runs only for a non-NULL MSID. A NULL MSID reads as String.Empty, not as 0.
                Return MyBase.GetLongAsString(ColumnNames.MSID)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MSID)
            Else
                ' A non-empty MSID text is converted by SetLongAsString and assigned through the
                ' Overridable MSID property.
                Me.MSID = MyBase.SetLongAsString(ColumnNames.MSID, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_PlayerID As String
		Get
            If Me.IsColumnNull(ColumnNames.PlayerID) Then
                Return String.Empty
            Else
                ' A stored PlayerID of 0 is not NULL, so it goes through GetLongAsString.
                Return MyBase.GetLongAsString(ColumnNames.PlayerID)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID)
            Else
                ' s_PlayerID = "" stores NULL rather than 0.
                Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
            End If
		End Set
	End Property
	
	''' <summary>
	''' PlayerName is a text column, yet an empty name is still turned into NULL by the setter. A
	''' NULL name reads back as String.Empty.
	''' </summary>
	Public Overridable Property s_PlayerName As String
		Get
            If Me.IsColumnNull(ColumnNames.PlayerName) Then
                Return String.Empty
            Else
                ' The setter turns "" into NULL, so a name written through s_PlayerName is never
                ' read back here as an empty string.
                Return MyBase.GetStringAsString(ColumnNames.PlayerName)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName)
            Else
                ' Non-empty text is passed through SetStringAsString, then assigned through
                ' PlayerName.
                Me.PlayerName = MyBase.SetStringAsString(ColumnNames.PlayerName, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_CountryID As String
		Get
            If Me.IsColumnNull(ColumnNames.CountryID) Then
                Return String.Empty
            Else
                ' A NULL CountryID reads as String.Empty.
                Return MyBase.GetLongAsString(ColumnNames.CountryID)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID)
            Else
                ' CountryID text follows the Long pattern: "" or Nothing stores NULL, and other
                ' text goes through SetLongAsString.
                Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_CountryName As String
		Get
            If Me.IsColumnNull(ColumnNames.CountryName) Then
                Return String.Empty
            Else
                ' CountryName follows the PlayerName pattern: NULL reads as String.Empty.
                Return MyBase.GetStringAsString(ColumnNames.CountryName)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryName)
            Else
                ' An empty CountryName cannot be stored through this setter. It becomes NULL.
                Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
            End If
		End Set
	End Property
	
	''' <summary>
	''' Skill columns follow the Long pattern. A NULL rating reads as String.Empty, not as 0.
	''' </summary>
	Public Overridable Property s_Speed As String
		Get
            If Me.IsColumnNull(ColumnNames.Speed) Then
                Return String.Empty
            Else
                ' A stored 0 is not NULL, so it goes to GetLongAsString, while a NULL Speed
                ' returns String.Empty.
                Return MyBase.GetLongAsString(ColumnNames.Speed)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Speed)
            Else
                ' s_Speed = "7" hands "7" to SetLongAsString and assigns its result to Speed.
                ' s_Speed = "" sets Speed to NULL rather than 0.
                Me.Speed = MyBase.SetLongAsString(ColumnNames.Speed, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_Stamina As String
		Get
            If Me.IsColumnNull(ColumnNames.Stamina) Then
                Return String.Empty
            Else
                ' Stamina reads the same way as Speed.
                Return MyBase.GetLongAsString(ColumnNames.Stamina)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Stamina)
            Else
                ' Stamina writes the same way as Speed.
                Me.Stamina = MyBase.SetLongAsString(ColumnNames.Stamina, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_Serve As String
		Get
            If Me.IsColumnNull(ColumnNames.Serve) Then
                Return String.Empty
            Else
                ' Serve: NULL reads as String.Empty.
                Return MyBase.GetLongAsString(ColumnNames.Serve)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Serve)
            Else
                ' Serve: "" or Nothing writes NULL.
                Me.Serve = MyBase.SetLongAsString(ColumnNames.Serve, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_Warmup As String
		Get
            If Me.IsColumnNull(ColumnNames.Warmup) Then
                Return String.Empty
            Else
                ' Warmup: NULL reads as String.Empty.
                Return MyBase.GetLongAsString(ColumnNames.Warmup)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Warmup)
            Else
                ' Warmup: non-empty text goes through SetLongAsString to Warmup.
                Me.Warmup = MyBase.SetLongAsString(ColumnNames.Warmup, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_Consistence As String
		Get
            If Me.IsColumnNull(ColumnNames.Consistence) Then
                Return String.Empty
            Else
                ' Consistence: NULL reads as String.Empty.
                Return MyBase.GetLongAsString(ColumnNames.Consistence)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Consistence)
            Else
                ' Consistence: "" or Nothing writes NULL.
                Me.Consistence = MyBase.SetLongAsString(ColumnNames.Consistence, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_NetShot As String
		Get
            If Me.IsColumnNull(ColumnNames.NetShot) Then
                Return String.Empty
            Else
                ' NetShot: NULL reads as String.Empty.
                Return MyBase.GetLongAsString(ColumnNames.NetShot)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.NetShot)
            Else
                ' NetShot: non-empty text goes through SetLongAsString to NetShot.
                Me.NetShot = MyBase.SetLongAsString(ColumnNames.NetShot, Value)
            End If
		End Set
	End Property
	
	Public Overridable Property s_Defensive As String
		Get
            If Me.IsColumnNull(ColumnNames.Defensive) Then
                Return String.Empty
            Else
                ' Defensive: NULL reads as String.Empty.
                Return MyBase.GetLongAsString(ColumnNames.Defensive)
            End If
		End Get
		Set(Byval Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Defensive)
            Else
                ' Last s_ setter. A new column needs a matching s_ property here and a constant in
                ' StringPropertyNames.
                Me.Defensive = MyBase.SetLongAsString(ColumnNames.Defensive, Value)
            End If
		End Set
	End Property
	
	
#End Region	

End Class
