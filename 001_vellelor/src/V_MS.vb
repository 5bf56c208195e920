Imports MyGeneration.dOOdads

''' <summary>
''' Read-only entity over the view V_MS. Filtering goes through Where, aggregates through Aggregate,
''' and values through the typed properties or their s_ text forms. No insert, update or delete
''' command is built.
''' </summary>
Public Class V_MS
    Inherits SQLiteEntity

    ''' <summary>
    ''' Both the query source and the mapping name point at the view V_MS, so every load reads from
    ''' the view.
    ''' </summary>
    Public Sub New()
        ' The constructor is the only place in this class where the query source and mapping name
        ' are set. It runs before Where, Aggregate or LoadAll can be reached, so any clause or
        ' load built later on this instance already has its source in place.
        Me.QuerySource = "V_MS"
        Me.MappingName = "V_MS"
    End Sub

    ''' <summary>
    ''' Forwards to the base AddNew with no step of its own. GetInsertCommand returns Nothing, so
    ''' this class supplies no command that would write the added row to the database.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub

    Public Overrides Sub FlushData()
        ' The clause objects are dropped before the base flush. The next Where or Aggregate access
        ' then builds new clauses with empty caches instead of handing out parameters from the
        ' previous query.
        Me._whereClause = Nothing
        ' Dropping the aggregate clause too means a flushed entity keeps no cached aggregate
        ' parameters. The next Aggregate read sees Nothing and builds a fresh AggregateClause,
        ' with its own new TearOff, bound to this same entity.
        Me._aggregateClause = Nothing
        ' The two clause fields are cleared first, and the base class then flushes the entity's
        ' own data. This override adds the two clause resets and nothing else.
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Loads through the entity's query, joining the conditions registered via Where with AND.
    ''' Conditions left from an earlier filter still apply unless WhereClauseReset ran first.
    ''' </summary>
    Public Function LoadAll() As Boolean
        ' Query.Load receives "AND" as the word that joins the registered conditions. For example,
        ' reading Where.Gender and then Where.Retire registers two Equal conditions, and this load
        ' asks for rows that meet both. The Boolean that Query.Load returns is passed back
        ' unchanged.
        Return Me.Query.Load("AND")
    End Function

#Region "Where Clause"
    ''' <summary>
    ''' Builds the filter for the next load. Each property stands for one view column, and reading
    ''' it adds a condition to the entity's query. Conditions accumulate until WhereClauseReset.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' Takes the entity whose Query will receive the parameters; the Where property passes the
        ''' owning V_MS instance. Only Query is used from it, both when the tear-off registers
        ''' parameters and when WhereClauseReset flushes them.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once per clause and then reused. Each property read on it registers a brand-new
        ''' parameter, so reading TearOff.Speed twice adds two conditions on Speed, for example a
        ''' lower and an upper bound. Merely reading it to inspect also adds a condition.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                ' The tear-off is built lazily and then kept. It holds nothing but a reference
                ' back to this clause, so one instance serves every cached property of the clause.
                If _tearOff Is Nothing Then
                    ' Me is passed so the tear-off can reach _entity, which is Private here. VB
                    ' lets a nested class read private members of its enclosing class, and that is
                    ' how TearOffWhereParameter gets to _clause._entity.
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                ' After the first read, every read returns this same instance, even after
                ' WhereClauseReset. That reset clears only the per-column caches and the query's
                ' where list, not _tearOff.
                Return _tearOff
            End Get
        End Property

        ''' <summary>
        ''' Cached per column. The first access creates the parameter through TearOff, which also
        ''' registers it with the query, and every later access returns that same object. So
        ''' Where.MSID used twice gives one condition, not two; use TearOff.MSID for a second
        ''' condition on the same column.
        ''' </summary>
        Public ReadOnly Property MSID() As WhereParameter
            Get
                ' Nothing means no MSID condition has been built since the clause was created or
                ' last reset. On the first read the field is Nothing, so TearOff.MSID builds and
                ' registers one parameter and the field keeps it. On the second read the field is
                ' set and is returned, so the query still has one MSID condition.
                If _MSID_W Is Nothing Then
                    ' The cache never registers anything itself. Registration happens inside
                    ' TearOff.MSID, and this assignment only remembers the parameter that was just
                    ' added.
                    _MSID_W = TearOff.MSID
                End If
                ' The returned parameter was registered when it was built, whether that happened
                ' in this call or an earlier one.
                Return _MSID_W
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as MSID. PlayerID and PlayerID_1 are separate columns with separate cache
        ''' fields, so reading one never returns the other's parameter.
        ''' </summary>
        Public ReadOnly Property PlayerID() As WhereParameter
            Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
            End Get
        End Property

        ''' <summary>
        ''' Control conditions compare text. The tear-off builds them on Parameters.Control, which
        ''' is bound as DbType.String rather than Int64 like the other skill columns.
        ''' </summary>
        Public ReadOnly Property Control() As WhereParameter
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property

        ''' <summary>
        ''' Mixing the two paths: reading Where.Speed and then TearOff.Speed registers two Speed
        ''' conditions, and Where.Speed keeps returning the first. The second can be reached only
        ''' through the reference that the tear-off returned.
        ''' </summary>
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

        ''' <summary>
        ''' Like every cached property here, this one has a side effect only on its first read.
        ''' Inspecting Where.Netshot once adds one Equal condition on Netshot to the next load;
        ''' further reads add nothing.
        ''' </summary>
        Public ReadOnly Property Netshot() As WhereParameter
            Get
                If _Netshot_W Is Nothing Then
                    _Netshot_W = TearOff.Netshot
                End If
                Return _Netshot_W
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

        ''' <summary>
        ''' PlayerID_1 is its own view column, distinct from PlayerID, with its own cache field and
        ''' its own Int64 parameter. A condition built here is never shared with PlayerID.
        ''' </summary>
        Public ReadOnly Property PlayerID_1() As WhereParameter
            Get
                If _PlayerID_1_W Is Nothing Then
                    _PlayerID_1_W = TearOff.PlayerID_1
                End If
                Return _PlayerID_1_W
            End Get
        End Property

        Public ReadOnly Property PlayerName() As WhereParameter
            Get
                If _PlayerName_W Is Nothing Then
                    _PlayerName_W = TearOff.PlayerName
                End If
                Return _PlayerName_W
            End Get
        End Property

        ''' <summary>
        ''' Gender conditions use a text parameter, matching the String Gender property, so the
        ''' compared value is a string.
        ''' </summary>
        Public ReadOnly Property Gender() As WhereParameter
            Get
                If _Gender_W Is Nothing Then
                    _Gender_W = TearOff.Gender
                End If
                Return _Gender_W
            End Get
        End Property

        ''' <summary>
        ''' Birthday conditions go through a DbType.String parameter, so the comparison works on the
        ''' column's text.
        ''' </summary>
        Public ReadOnly Property Birthday() As WhereParameter
            Get
                If _Birthday_W Is Nothing Then
                    _Birthday_W = TearOff.Birthday
                End If
                Return _Birthday_W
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

        Public ReadOnly Property Injure() As WhereParameter
            Get
                If _Injure_W Is Nothing Then
                    _Injure_W = TearOff.Injure
                End If
                Return _Injure_W
            End Get
        End Property

        Public ReadOnly Property Retire() As WhereParameter
            Get
                If _Retire_W Is Nothing Then
                    _Retire_W = TearOff.Retire
                End If
                Return _Retire_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID_1 is cached separately from CountryID, just as PlayerID_1 is from PlayerID.
        ''' Each reaches a different ColumnNames constant through its own tear-off property.
        ''' </summary>
        Public ReadOnly Property CountryID_1() As WhereParameter
            Get
                If _CountryID_1_W Is Nothing Then
                    _CountryID_1_W = TearOff.CountryID_1
                End If
                Return _CountryID_1_W
            End Get
        End Property

        Public ReadOnly Property CountryName() As WhereParameter
            Get
                If _CountryName_W Is Nothing Then
                    _CountryName_W = TearOff.CountryName
                End If
                Return _CountryName_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode is the last of the 21 cached properties. WhereClauseReset clears the same 21
        ''' fields, in the same order as they are declared below.
        ''' </summary>
        Public ReadOnly Property CountryCode() As WhereParameter
            Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
                Return _CountryCode_W
            End Get
        End Property

        ''' <summary>
        ''' Call this between unrelated loads on the same entity. Otherwise the previous filter's
        ''' conditions stay registered and are ANDed into the next load.
        ''' </summary>
        Public Sub WhereClauseReset()

            ' The clause's cache fields are cleared here, one line per column. If a column is
            ' added to the clause, its field must be cleared in this list too. Otherwise, after a
            ' reset, its property would still return a parameter that FlushWhereParameters has
            ' just removed from the query.
            _MSID_W = Nothing
            _PlayerID_W = Nothing
            _Control_W = Nothing
            _Speed_W = Nothing
            _Stamina_W = Nothing
            _Serve_W = Nothing
            _Warmup_W = Nothing
            _Consistence_W = Nothing
            _Netshot_W = Nothing
            _Defensive_W = Nothing
            _Performance_W = Nothing
            _PlayerID_1_W = Nothing
            _PlayerName_W = Nothing
            _Gender_W = Nothing
            _Birthday_W = Nothing
            _CountryID_W = Nothing
            _Injure_W = Nothing
            _Retire_W = Nothing
            _CountryID_1_W = Nothing
            _CountryName_W = Nothing
            _CountryCode_W = Nothing
            ' Both steps are needed. Clearing only the cached fields would leave the old
            ' conditions registered in the query. Flushing only the query would leave cached
            ' parameters that the next access hands back, even though they are no longer attached
            ' to the query.
            Me._entity.Query.FlushWhereParameters()

        End Sub

        ''' <summary>
        ''' These are the per-column cache slots. Each stays Nothing until its property's first
        ''' read, then holds the registered parameter until WhereClauseReset, or until FlushData
        ''' discards the whole clause along with these fields.
        ''' </summary>
        Private _MSID_W As WhereParameter = Nothing
        Private _PlayerID_W As WhereParameter = Nothing
        Private _Control_W As WhereParameter = Nothing
        Private _Speed_W As WhereParameter = Nothing
        Private _Stamina_W As WhereParameter = Nothing
        Private _Serve_W As WhereParameter = Nothing
        Private _Warmup_W As WhereParameter = Nothing
        Private _Consistence_W As WhereParameter = Nothing
        Private _Netshot_W As WhereParameter = Nothing
        Private _Defensive_W As WhereParameter = Nothing
        Private _Performance_W As WhereParameter = Nothing
        Private _PlayerID_1_W As WhereParameter = Nothing
        Private _PlayerName_W As WhereParameter = Nothing
        Private _Gender_W As WhereParameter = Nothing
        Private _Birthday_W As WhereParameter = Nothing
        Private _CountryID_W As WhereParameter = Nothing
        Private _Injure_W As WhereParameter = Nothing
        Private _Retire_W As WhereParameter = Nothing
        Private _CountryID_1_W As WhereParameter = Nothing
        Private _CountryName_W As WhereParameter = Nothing
        Private _CountryCode_W As WhereParameter = Nothing

        ''' <summary>
        ''' Uncached counterpart of the WhereClause properties: every read creates and registers a
        ''' new parameter. It keeps the clause only to reach that clause's entity and its Query.
        ''' </summary>
        Public Class TearOffWhereParameter

            ''' <summary>
            ''' In this class, the tear-off is constructed by the TearOff property with Me as the
            ''' clause, so _clause is always the WhereClause that owns this tear-off.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub

        Public ReadOnly Property MSID() As WhereParameter
            Get
                ' Every condition built here starts with the Equal operator.
                Dim where As WhereParameter = New WhereParameter(ColumnNames.MSID, Parameters.MSID, WhereParameter.Operand.Equal)
                ' Registration happens inside the getter, so reading this property is enough to
                ' add a condition to the query.
                Me._clause._entity.Query.AddWhereParemeter(where)
                ' The caller gets the same instance that was passed to AddWhereParemeter, not a
                ' second one built for the return. The cached Where properties store exactly this
                ' reference.
                Return where
            End Get
        End Property

        Public ReadOnly Property PlayerID() As WhereParameter
            Get
                ' As with MSID, this builds a new Equal condition on PlayerID and registers it
                ' before returning it. Reading this property twice gives two PlayerID conditions,
                ' and LoadAll joins them with AND.
                Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Control() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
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

        Public ReadOnly Property Netshot() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Netshot, Parameters.Netshot, WhereParameter.Operand.Equal)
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

        Public ReadOnly Property PlayerID_1() As WhereParameter
            Get
                ' ColumnNames.PlayerID_1 and Parameters.PlayerID_1 must refer to the same column.
                ' The tear-off pairs them by member name, so renaming a column means changing both
                ' together.
                Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID_1, Parameters.PlayerID_1, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property PlayerName() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Gender() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender, Parameters.Gender, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Birthday() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday, Parameters.Birthday, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property CountryID() As WhereParameter
            Get
                ' The column name and the parameter come from two different classes but must
                ' agree. Parameters.CountryID creates its SQLiteParameter named with
                ' ColumnNames.CountryID, so both use the same key.
                Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Injure() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure, Parameters.Injure, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Retire() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire, Parameters.Retire, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property CountryID_1() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID_1, Parameters.CountryID_1, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property CountryName() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property CountryCode() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode, Parameters.CountryCode, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                ' This is the last of the 21 tear-off properties. Each one differs from the others
                ' only in the column constant and the Parameters member it passes.
                Return where
            End Get
        End Property


            ''' <summary>
            ''' Set once in the constructor and never reassigned. The tear-off reaches the query
            ''' only through _clause._entity.Query.
            ''' </summary>
            Private _clause as WhereClause
        End Class

        ''' <summary>
        ''' _tearOff is created on first use and kept for the life of the clause. _entity is the
        ''' entity whose Query receives every parameter built here.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter = Nothing
        Private _entity As BusinessEntity
    End Class

    ''' <summary>
    ''' Created on first use and kept until FlushData drops it, so the cached parameters survive
    ''' across loads unless reset.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                ' Me is passed so every parameter registered through this clause lands in this
                ' entity's Query. After FlushData sets _whereClause to Nothing, this line runs
                ' again on the next read, and the new clause starts with every cache field set to
                ' Nothing.
                _whereClause = New WhereClause(Me)
            End If

            ' A reference to the clause kept across a FlushData call is not the clause that later
            ' reads of Where return.
            Return _whereClause
        End Get
    End Property
    ''' <summary>
    ''' Backing field for Where. FlushData is the member in this class that sets it back to Nothing.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing

#End Region

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirror of WhereClause for aggregate parameters. Each property is cached per column, TearOff
    ''' gives an uncached parameter on every read, and AggregateClauseReset clears both the caches
    ''' and the query's list.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Plays the same role as the WhereClause constructor. The entity's Query is where this
        ''' clause and its tear-off add every aggregate parameter, and it is what
        ''' AggregateClauseReset flushes.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Every read of a property on this TearOff registers a new aggregate parameter. This
        ''' allows several aggregates over the same column, and it also means reading one is never
        ''' free of side effects.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                ' One tear-off per aggregate clause, built on first read. It stores no parameters,
                ' so reusing it never reuses an aggregate.
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffAggregateParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

        ''' <summary>
        ''' Cached like the Where properties: one registered aggregate parameter per column until
        ''' AggregateClauseReset.
        ''' </summary>
        Public ReadOnly Property MSID() As AggregateParameter
            Get
                ' The first read builds and registers one aggregate on MSID through TearOff, and
                ' later reads return that same aggregate. So Aggregate.MSID used twice still gives
                ' one MSID aggregate, while TearOff.MSID read twice gives two.
                If _MSID_W Is Nothing Then
                    ' Registration happens in TearOff.MSID; this line only keeps the reference for
                    ' the next read.
                    _MSID_W = TearOff.MSID
                End If
                Return _MSID_W
            End Get
        End Property

        Public ReadOnly Property PlayerID() As AggregateParameter
            Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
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
        ''' For example, reading Aggregate.Speed and then TearOff.Speed registers two Speed
        ''' aggregates, and the cached property keeps returning the first.
        ''' </summary>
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

        Public ReadOnly Property Netshot() As AggregateParameter
            Get
                If _Netshot_W Is Nothing Then
                    _Netshot_W = TearOff.Netshot
                End If
                Return _Netshot_W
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

        ''' <summary>
        ''' PlayerID_1 has its own aggregate cache field, separate from PlayerID's, so the two
        ''' columns never share an aggregate parameter.
        ''' </summary>
        Public ReadOnly Property PlayerID_1() As AggregateParameter
            Get
                If _PlayerID_1_W Is Nothing Then
                    _PlayerID_1_W = TearOff.PlayerID_1
                End If
                Return _PlayerID_1_W
            End Get
        End Property

        Public ReadOnly Property PlayerName() As AggregateParameter
            Get
                If _PlayerName_W Is Nothing Then
                    _PlayerName_W = TearOff.PlayerName
                End If
                Return _PlayerName_W
            End Get
        End Property

        Public ReadOnly Property Gender() As AggregateParameter
            Get
                If _Gender_W Is Nothing Then
                    _Gender_W = TearOff.Gender
                End If
                Return _Gender_W
            End Get
        End Property

        Public ReadOnly Property Birthday() As AggregateParameter
            Get
                If _Birthday_W Is Nothing Then
                    _Birthday_W = TearOff.Birthday
                End If
                Return _Birthday_W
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

        Public ReadOnly Property Injure() As AggregateParameter
            Get
                If _Injure_W Is Nothing Then
                    _Injure_W = TearOff.Injure
                End If
                Return _Injure_W
            End Get
        End Property

        Public ReadOnly Property Retire() As AggregateParameter
            Get
                If _Retire_W Is Nothing Then
                    _Retire_W = TearOff.Retire
                End If
                Return _Retire_W
            End Get
        End Property

        Public ReadOnly Property CountryID_1() As AggregateParameter
            Get
                If _CountryID_1_W Is Nothing Then
                    _CountryID_1_W = TearOff.CountryID_1
                End If
                Return _CountryID_1_W
            End Get
        End Property

        Public ReadOnly Property CountryName() As AggregateParameter
            Get
                If _CountryName_W Is Nothing Then
                    _CountryName_W = TearOff.CountryName
                End If
                Return _CountryName_W
            End Get
        End Property

        Public ReadOnly Property CountryCode() As AggregateParameter
            Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
                Return _CountryCode_W
            End Get
        End Property

        ''' <summary>
        ''' Call this between unrelated aggregate queries on the same entity so that earlier
        ''' aggregate parameters are not carried into the next one.
        ''' </summary>
        Public Sub AggregateClauseReset()

            ' The aggregate caches are cleared here one line per column, 21 in all, matching the
            ' fields declared below. A new column's field belongs in this list too, or its cached
            ' property would outlive the flush of the query's aggregate list.
            _MSID_W = Nothing
            _PlayerID_W = Nothing
            _Control_W = Nothing
            _Speed_W = Nothing
            _Stamina_W = Nothing
            _Serve_W = Nothing
            _Warmup_W = Nothing
            _Consistence_W = Nothing
            _Netshot_W = Nothing
            _Defensive_W = Nothing
            _Performance_W = Nothing
            _PlayerID_1_W = Nothing
            _PlayerName_W = Nothing
            _Gender_W = Nothing
            _Birthday_W = Nothing
            _CountryID_W = Nothing
            _Injure_W = Nothing
            _Retire_W = Nothing
            _CountryID_1_W = Nothing
            _CountryName_W = Nothing
            _CountryCode_W = Nothing
            ' Same pairing for aggregates: the cached fields and the query's aggregate list are
            ' cleared together, so the next access creates and registers a fresh parameter.
            Me._entity.Query.FlushAggregateParameters()

        End Sub

        ''' <summary>
        ''' Per-column aggregate caches, each Nothing until its first read. They are separate from
        ''' the where caches, so resetting one clause leaves the other clause's parameters in place.
        ''' </summary>
        Private _MSID_W As AggregateParameter = Nothing
        Private _PlayerID_W As AggregateParameter = Nothing
        Private _Control_W As AggregateParameter = Nothing
        Private _Speed_W As AggregateParameter = Nothing
        Private _Stamina_W As AggregateParameter = Nothing
        Private _Serve_W As AggregateParameter = Nothing
        Private _Warmup_W As AggregateParameter = Nothing
        Private _Consistence_W As AggregateParameter = Nothing
        Private _Netshot_W As AggregateParameter = Nothing
        Private _Defensive_W As AggregateParameter = Nothing
        Private _Performance_W As AggregateParameter = Nothing
        Private _PlayerID_1_W As AggregateParameter = Nothing
        Private _PlayerName_W As AggregateParameter = Nothing
        Private _Gender_W As AggregateParameter = Nothing
        Private _Birthday_W As AggregateParameter = Nothing
        Private _CountryID_W As AggregateParameter = Nothing
        Private _Injure_W As AggregateParameter = Nothing
        Private _Retire_W As AggregateParameter = Nothing
        Private _CountryID_1_W As AggregateParameter = Nothing
        Private _CountryName_W As AggregateParameter = Nothing
        Private _CountryCode_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Holds the clause only to reach its entity's Query; it keeps no parameters of its own.
        ''' </summary>
        Public Class TearOffAggregateParameter

            ''' <summary>
            ''' Receives the owning AggregateClause from its TearOff property. The tear-off then
            ''' reaches _clause._entity, a private field of the enclosing class, which VB allows for
            ''' nested classes.
            ''' </summary>
            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
        
            Public ReadOnly Property MSID() As AggregateParameter
                Get
                    ' Builds a new aggregate parameter and registers it with the query in the same
                    ' step.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSID, Parameters.MSID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID() As AggregateParameter
                Get
                    ' Unlike the where tear-off, no operator is passed. The aggregate is built
                    ' from the column name and a fresh typed parameter only.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Control() As AggregateParameter
                Get
                    ' Control aggregates use the DbType.String parameter, just as Control
                    ' conditions do.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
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

            Public ReadOnly Property Netshot() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Netshot, Parameters.Netshot)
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

            Public ReadOnly Property PlayerID_1() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID_1, Parameters.PlayerID_1)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerName() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Gender() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender, Parameters.Gender)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Birthday() As AggregateParameter
                Get
                    ' Birthday aggregates are built on a text parameter, matching the String
                    ' Birthday property.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Birthday, Parameters.Birthday)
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

            Public ReadOnly Property Injure() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Injure, Parameters.Injure)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Retire() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Retire, Parameters.Retire)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryID_1() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID_1, Parameters.CountryID_1)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryName() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryCode() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode, Parameters.CountryCode)
                    ' This is the last of the 21 aggregate tear-off properties. Each one calls
                    ' AddAggregateParameter, so none of them touches the query's where list.
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set once in the constructor and read only to reach the entity's Query.
            ''' </summary>
            Private _clause as AggregateClause
        End Class

        ''' <summary>
        ''' Built by the TearOff property on first read and kept until FlushData drops the whole
        ''' clause. AggregateClauseReset leaves it in place, because it has no state to clear.
        ''' </summary>
        Private _tearOff As TearOffAggregateParameter = Nothing
        ''' <summary>
        ''' This is the entity passed by the Aggregate property. Every aggregate this clause builds,
        ''' directly or through its tear-off, is added to that entity's Query.
        ''' </summary>
        Private _entity As BusinessEntity
    End Class

    ''' <summary>
    ''' Created on first use; FlushData drops it together with its cached parameters.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                ' Me binds the aggregate clause to this entity's Query. After FlushData sets
                ' _aggregateClause to Nothing, the next read builds a new clause with every cache
                ' field Nothing.
                _aggregateClause = New AggregateClause(Me)
            End If

            ' Every read returns the same clause until FlushData. A reference kept across a flush
            ' is not the one that later reads return.
            Return _aggregateClause
        End Get
    End Property
    ''' <summary>
    ''' Backing field for Aggregate. In this class, only FlushData sets it back to Nothing.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing

#End Region	

#Region "Parameters"
    ''' <summary>
    ''' Each property returns a new SQLiteParameter rather than a shared instance, so two conditions
    ''' built on the same column never share one parameter object. Every parameter is named after
    ''' its column.
    ''' </summary>
    Protected class Parameters
    
        ''' <summary>
        ''' These properties are Shared and take no arguments, so the tear-offs reach them as
        ''' Parameters.MSID without needing an instance.
        ''' </summary>
        Public Shared ReadOnly Property MSID As Finisar.SQLite.SQLiteParameter
            Get
                ' Id and numeric skill columns are bound as Int64 to match their Long properties.
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MSID, DbType.Int64)
            End Get
        End Property

        ''' <summary>
        ''' The name passed is ColumnNames.PlayerID, so the parameter name and the column key are
        ''' the same string, "PlayerID".
        ''' </summary>
        Public Shared ReadOnly Property PlayerID As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Control As Finisar.SQLite.SQLiteParameter
            Get
                ' Control is bound as text, unlike the other skill columns, which are Int64. This
                ' matches the String type of the Control property.
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Control, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Speed As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Speed, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Stamina As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Stamina, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Serve As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Serve, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Warmup As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Warmup, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Consistence As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Consistence, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Netshot As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Netshot, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Defensive As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Defensive, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Performance As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Performance, DbType.Int64)
            End Get
        End Property

        ''' <summary>
        ''' PlayerID_1 is bound as Int64, the same as PlayerID, matching its Long property.
        ''' </summary>
        Public Shared ReadOnly Property PlayerID_1 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID_1, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property PlayerName As Finisar.SQLite.SQLiteParameter
            Get
                ' PlayerName is bound as text, matching its String property. Gender, CountryName
                ' and CountryCode follow the same pairing of DbType.String with a String property.
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Gender As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Gender, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Birthday As Finisar.SQLite.SQLiteParameter
            Get
                ' Birthday is bound as text, not as a date type, matching its String property.
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Birthday, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property CountryID As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Injure As Finisar.SQLite.SQLiteParameter
            Get
                ' Injure and Retire are bound as Int64, matching their Long properties, which read
                ' and write through GetLong and SetLong.
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Injure, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Retire As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Retire, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property CountryID_1 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID_1, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property CountryName As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property CountryCode As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode, DbType.String)
            End Get
        End Property

    End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' These strings are used as column keys for every typed getter, setter and parameter in this
    ''' class, so they must match the view's column names exactly.
    ''' </summary>
    Public class ColumnNames
        
        ''' <summary>
        ''' Each constant here is the literal view column name. The Parameters class, the where and
        ''' aggregate tear-offs, and the typed and s_ properties all find their column through these
        ''' constants, so editing one string changes the key for all of them.
        ''' </summary>
        Public Const MSID As String = "MSID"
        Public Const PlayerID As String = "PlayerID"
        Public Const Control As String = "Control"
        Public Const Speed As String = "Speed"
        Public Const Stamina As String = "Stamina"
        Public Const Serve As String = "Serve"
        Public Const Warmup As String = "Warmup"
        Public Const Consistence As String = "Consistence"
        Public Const Netshot As String = "Netshot"
        Public Const Defensive As String = "Defensive"
        Public Const Performance As String = "Performance"
        ''' <summary>
        ''' PlayerID_1 is a separate column from PlayerID and has its own key here.
        ''' </summary>
        Public Const PlayerID_1 As String = "PlayerID_1"
        Public Const PlayerName As String = "PlayerName"
        Public Const Gender As String = "Gender"
        Public Const Birthday As String = "Birthday"
        Public Const CountryID As String = "CountryID"
        Public Const Injure As String = "Injure"
        Public Const Retire As String = "Retire"
        ''' <summary>
        ''' CountryID_1 likewise has its own key, distinct from CountryID.
        ''' </summary>
        Public Const CountryID_1 As String = "CountryID_1"
        Public Const CountryName As String = "CountryName"
        Public Const CountryCode As String = "CountryCode"


        ''' <summary>
        ''' Maps a view column name to its property name. Every name maps to itself because the
        ''' column and property names coincide. The lookup is case-sensitive, and an unknown name
        ''' returns Nothing: "MSID" gives "MSID", while "msid" gives Nothing.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' The table is built on the first call and then kept in a Shared field, so it is
            ' shared by all instances for the rest of the process.
            If ht Is Nothing Then

                ' The table is created and then filled with 21 entries. Later calls skip this
                ' block because ht is no longer Nothing.
                ht = new Hashtable
                
                ' Inside ColumnNames the unqualified MSID already means ColumnNames.MSID, so the
                ' key and the value are the same constant.
                ht(MSID) = ColumnNames.MSID
                ' The remaining entries repeat the same identity mapping, one column per line, in
                ' the order the constants are declared.
                ht(PlayerID) = ColumnNames.PlayerID
                ht(Control) = ColumnNames.Control
                ht(Speed) = ColumnNames.Speed
                ht(Stamina) = ColumnNames.Stamina
                ht(Serve) = ColumnNames.Serve
                ht(Warmup) = ColumnNames.Warmup
                ht(Consistence) = ColumnNames.Consistence
                ht(Netshot) = ColumnNames.Netshot
                ht(Defensive) = ColumnNames.Defensive
                ht(Performance) = ColumnNames.Performance
                ht(PlayerID_1) = ColumnNames.PlayerID_1
                ht(PlayerName) = ColumnNames.PlayerName
                ht(Gender) = ColumnNames.Gender
                ht(Birthday) = ColumnNames.Birthday
                ht(CountryID) = ColumnNames.CountryID
                ht(Injure) = ColumnNames.Injure
                ht(Retire) = ColumnNames.Retire
                ht(CountryID_1) = ColumnNames.CountryID_1
                ht(CountryName) = ColumnNames.CountryName
                ht(CountryCode) = ColumnNames.CountryCode

            End If
            ' A missing key yields Nothing, which CType passes through as a Nothing string rather
            ' than throwing.
            Return CType(ht(columnName), String)
        
        End Function


        ''' <summary>
        ''' Shared, so there is one lookup table for the whole class, not one per entity.
        ''' </summary>
        Shared Private ht as Hashtable = Nothing        

    End Class
#End Region	

#Region "PropertyNames"
    ''' <summary>
    ''' Names of the typed properties. They are identical to the column names, which is why both
    ''' lookups are identity maps.
    ''' </summary>
    Public class PropertyNames
        
        ''' <summary>
        ''' The values here are the same literals as in ColumnNames. They are kept as separate
        ''' constants, so a property name and a column name can be changed independently; after such
        ''' a change, the two lookups would no longer be identity maps.
        ''' </summary>
        Public Const MSID As String = "MSID"
        Public Const PlayerID As String = "PlayerID"
        Public Const Control As String = "Control"
        Public Const Speed As String = "Speed"
        Public Const Stamina As String = "Stamina"
        Public Const Serve As String = "Serve"
        Public Const Warmup As String = "Warmup"
        Public Const Consistence As String = "Consistence"
        Public Const Netshot As String = "Netshot"
        Public Const Defensive As String = "Defensive"
        Public Const Performance As String = "Performance"
        Public Const PlayerID_1 As String = "PlayerID_1"
        Public Const PlayerName As String = "PlayerName"
        Public Const Gender As String = "Gender"
        Public Const Birthday As String = "Birthday"
        Public Const CountryID As String = "CountryID"
        Public Const Injure As String = "Injure"
        Public Const Retire As String = "Retire"
        Public Const CountryID_1 As String = "CountryID_1"
        Public Const CountryName As String = "CountryName"
        Public Const CountryCode As String = "CountryCode"

        ''' <summary>
        ''' Inverse of ColumnNames.ToPropertyName with its own lazily built table. It has the same
        ''' identity mapping, the same case-sensitivity, and the same Nothing result for unknown
        ''' names.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            ' This ht is PropertyNames' own Shared field, separate from the one in ColumnNames, so
            ' calling one lookup never builds the other's table.
            If ht Is Nothing Then

                ht = new Hashtable
                
                ' The unqualified names resolve to the PropertyNames constants here, so each entry
                ' maps a name to itself.
                ht(MSID) = PropertyNames.MSID
                ht(PlayerID) = PropertyNames.PlayerID
                ht(Control) = PropertyNames.Control
                ht(Speed) = PropertyNames.Speed
                ht(Stamina) = PropertyNames.Stamina
                ht(Serve) = PropertyNames.Serve
                ht(Warmup) = PropertyNames.Warmup
                ht(Consistence) = PropertyNames.Consistence
                ht(Netshot) = PropertyNames.Netshot
                ht(Defensive) = PropertyNames.Defensive
                ht(Performance) = PropertyNames.Performance
                ht(PlayerID_1) = PropertyNames.PlayerID_1
                ht(PlayerName) = PropertyNames.PlayerName
                ht(Gender) = PropertyNames.Gender
                ht(Birthday) = PropertyNames.Birthday
                ht(CountryID) = PropertyNames.CountryID
                ht(Injure) = PropertyNames.Injure
                ht(Retire) = PropertyNames.Retire
                ht(CountryID_1) = PropertyNames.CountryID_1
                ht(CountryName) = PropertyNames.CountryName
                ht(CountryCode) = PropertyNames.CountryCode

            End If
            ' As with any Hashtable, a Nothing key makes the indexer throw ArgumentNullException.
            ' So ToColumnName(Nothing) raises an exception, while an unknown non-null name such as
            ' "countrycode" returns Nothing.
            Return CType(ht(propertyName), String)
        
        End Function

        ''' <summary>
        ''' The shared table for PropertyNames, built on the first ToColumnName call and kept for
        ''' the rest of the process.
        ''' </summary>
        Shared Private ht as Hashtable = Nothing        

    End Class
#End Region	

#Region "StringPropertyNames"
    ''' <summary>
    ''' Spells the names of the s_ text properties. A renamed s_ property that is looked up by name
    ''' needs its constant here changed to match.
    ''' </summary>
    Public class StringPropertyNames
        
        ''' <summary>
        ''' Each constant is the matching PropertyNames value with an "s_" prefix: "MSID" becomes
        ''' "s_MSID", and "PlayerID_1" becomes "s_PlayerID_1".
        ''' </summary>
        Public Const MSID As String = "s_MSID"
        Public Const PlayerID As String = "s_PlayerID"
        Public Const Control As String = "s_Control"
        Public Const Speed As String = "s_Speed"
        Public Const Stamina As String = "s_Stamina"
        Public Const Serve As String = "s_Serve"
        Public Const Warmup As String = "s_Warmup"
        Public Const Consistence As String = "s_Consistence"
        Public Const Netshot As String = "s_Netshot"
        Public Const Defensive As String = "s_Defensive"
        Public Const Performance As String = "s_Performance"
        Public Const PlayerID_1 As String = "s_PlayerID_1"
        Public Const PlayerName As String = "s_PlayerName"
        Public Const Gender As String = "s_Gender"
        Public Const Birthday As String = "s_Birthday"
        Public Const CountryID As String = "s_CountryID"
        Public Const Injure As String = "s_Injure"
        Public Const Retire As String = "s_Retire"
        Public Const CountryID_1 As String = "s_CountryID_1"
        Public Const CountryName As String = "s_CountryName"
        Public Const CountryCode As String = "s_CountryCode"
    End Class
#End Region		

#Region "Properties" 
        ''' <summary>
        ''' Typed accessors read and write the current row by column name. To detect a null column,
        ''' use IsColumnNull or the s_ form, which returns String.Empty for null.
        ''' </summary>
        Public Overridable Property MSID As Long
            Get
                ' The column key is ColumnNames.MSID, the same constant the MSID parameter is
                ' named after, so reading a value and filtering on it refer to one column.
                Return MyBase.GetLong(ColumnNames.MSID)
            End Get
            Set(ByVal Value As Long)
                ' Writes go to the loaded row through SetLong. GetUpdateCommand returns Nothing,
                ' so this class supplies no command to save them.
                MyBase.SetLong(ColumnNames.MSID, Value)
            End Set
        End Property

        Public Overridable Property PlayerID As Long
            Get
                Return MyBase.GetLong(ColumnNames.PlayerID)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.PlayerID, Value)
            End Set
        End Property

        ''' <summary>
        ''' Control is a String, unlike the other skill properties, which are Long.
        ''' </summary>
        Public Overridable Property Control As String
            Get
                ' Control is read as text through GetString, unlike the Long skill columns, which
                ' go through GetLong.
                Return MyBase.GetString(ColumnNames.Control)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.Control, Value)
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

        Public Overridable Property Netshot As Long
            Get
                Return MyBase.GetLong(ColumnNames.Netshot)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.Netshot, Value)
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

        Public Overridable Property PlayerID_1 As Long
            Get
                ' Reads the PlayerID_1 column, not PlayerID, even though both are Long values read
                ' the same way.
                Return MyBase.GetLong(ColumnNames.PlayerID_1)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.PlayerID_1, Value)
            End Set
        End Property

        Public Overridable Property PlayerName As String
            Get
                Return MyBase.GetString(ColumnNames.PlayerName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.PlayerName, Value)
            End Set
        End Property

        Public Overridable Property Gender As String
            Get
                Return MyBase.GetString(ColumnNames.Gender)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.Gender, Value)
            End Set
        End Property

        ''' <summary>
        ''' Birthday is held as a String; no date parsing happens in this class.
        ''' </summary>
        Public Overridable Property Birthday As String
            Get
                Return MyBase.GetString(ColumnNames.Birthday)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.Birthday, Value)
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

        Public Overridable Property Injure As Long
            Get
                Return MyBase.GetLong(ColumnNames.Injure)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.Injure, Value)
            End Set
        End Property

        Public Overridable Property Retire As Long
            Get
                Return MyBase.GetLong(ColumnNames.Retire)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.Retire, Value)
            End Set
        End Property

        Public Overridable Property CountryID_1 As Long
            Get
                Return MyBase.GetLong(ColumnNames.CountryID_1)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.CountryID_1, Value)
            End Set
        End Property

        Public Overridable Property CountryName As String
            Get
                Return MyBase.GetString(ColumnNames.CountryName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.CountryName, Value)
            End Set
        End Property

        Public Overridable Property CountryCode As String
            Get
                Return MyBase.GetString(ColumnNames.CountryCode)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.CountryCode, Value)
            End Set
        End Property


#End Region  
	
#Region "String Properties" 

		''' <summary>
		''' Text form of MSID for display and input. Null and empty text map to each other in both
		''' directions.
		''' </summary>
		Public Overridable Property s_MSID As String
			Get
				' Null is checked first, so a null column reads as String.Empty instead of being
				' formatted.
				If Me.IsColumnNull(ColumnNames.MSID) Then
					Return String.Empty
				Else
					' A non-null value is formatted by GetLongAsString straight from the column
					' rather than through the MSID property. So an override of MSID changes what
					' s_MSID writes, but not what it reads.
					Return MyBase.GetLongAsString(ColumnNames.MSID)
				End If
			End Get
			Set(ByVal Value As String)
				' An empty string is not parsed as a number; it marks the column null. Together
				' with the getter, null reads as "" and "" writes back as null.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MSID)
				Else
					' Non-empty text is converted through SetLongAsString and the result is
					' written through the Overridable MSID property. An override of MSID therefore
					' also sees writes made through s_MSID.
					Me.MSID = MyBase.SetLongAsString(ColumnNames.MSID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayerID)
				End If
			End Get
			Set(ByVal Value As String)
				' VB's = operator treats a Nothing string as equal to "", so assigning Nothing
				' here also marks PlayerID null rather than attempting a conversion.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID)
				Else
					' For example, s_PlayerID = "7" passes the text to SetLongAsString, and the
					' Long it returns is stored through the PlayerID property, which calls SetLong
					' on the same column.
					Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Control As String
			Get
				' As with the numeric columns, null reads as String.Empty here.
				If Me.IsColumnNull(ColumnNames.Control) Then
					Return String.Empty
				Else
					' Text columns still go through GetStringAsString rather than GetString, so
					' every s_ getter has the same form for both column types.
					Return MyBase.GetStringAsString(ColumnNames.Control)
				End If
			End Get
			Set(ByVal Value As String)
				' For text columns this makes empty and null the same thing. Writing "" stores
				' null, and reading null gives "", so a column that holds an empty string and one
				' that is null look alike through this property.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Control)
				Else
					' Non-empty text passes through SetStringAsString and then the overridable
					' Control property, following the same path as the numeric columns.
					Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)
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
					' For example, s_Speed = "" makes Speed null, while s_Speed = "85" is
					' converted by SetLongAsString and stored through Speed. A later read of
					' s_Speed returns GetLongAsString's text for the stored Long.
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

		Public Overridable Property s_Netshot As String
			Get
				If Me.IsColumnNull(ColumnNames.Netshot) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.Netshot)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Netshot)
				Else
					Me.Netshot = MyBase.SetLongAsString(ColumnNames.Netshot, Value)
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

		Public Overridable Property s_PlayerID_1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID_1) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayerID_1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID_1)
				Else
					Me.PlayerID_1 = MyBase.SetLongAsString(ColumnNames.PlayerID_1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName)
				Else
					Me.PlayerName = MyBase.SetStringAsString(ColumnNames.PlayerName, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Gender As String
			Get
				If Me.IsColumnNull(ColumnNames.Gender) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Gender)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Gender)
				Else
					Me.Gender = MyBase.SetStringAsString(ColumnNames.Gender, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Birthday As String
			Get
				If Me.IsColumnNull(ColumnNames.Birthday) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Birthday)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Birthday)
				Else
					' The text that SetStringAsString returns is stored through Birthday; nothing
					' on this path checks whether it forms a date.
					Me.Birthday = MyBase.SetStringAsString(ColumnNames.Birthday, Value)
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

		Public Overridable Property s_Injure As String
			Get
				If Me.IsColumnNull(ColumnNames.Injure) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.Injure)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Injure)
				Else
					' Injure follows the Long pattern: "" or Nothing makes it null, and any other
					' text is converted and stored as a Long.
					Me.Injure = MyBase.SetLongAsString(ColumnNames.Injure, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Retire As String
			Get
				If Me.IsColumnNull(ColumnNames.Retire) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.Retire)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Retire)
				Else
					Me.Retire = MyBase.SetLongAsString(ColumnNames.Retire, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID_1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID_1) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID_1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID_1)
				Else
					Me.CountryID_1 = MyBase.SetLongAsString(ColumnNames.CountryID_1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryName)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName)
				Else
					Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryCode As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode)
				Else
					' This is the last s_ property. Like the other 20, it uses SetColumnNull for
					' the empty case and the typed property for everything else.
					Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
				End If
			End Set
		End Property


#End Region  	

    ''' <summary>
    ''' No insert command is built: V_MS is a view that this class only reads.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
        ' Returning Nothing is the whole body, so the base class gets no command for inserting
        ' into V_MS.
        Return Nothing
    End Function

    ''' <summary>
    ''' No update command is built, for the same reason as insert.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
        ' Changes made through the typed or s_ setters stay in the loaded rows, because no update
        ' command comes from this class.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' No delete command is built, for the same reason as insert.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand
        ' Nothing is returned for delete too, so this entity has none of the three write commands.
        Return Nothing
    End Function

End Class
