' Maps rows of the V_Tournaments source, read through the dOOdads SQLiteEntity base, onto 21 typed
' column properties, and lets callers build filtered or aggregated loads against that source. A
' caller reaches Where or Aggregate and reads a column property. That read returns a parameter
' already registered with the entity's Query, and the caller sets its value before loading.
' LoadAll then runs the query with "AND" joining the where conditions. The nested Parameters class
' supplies a typed SQLiteParameter per column, and ColumnNames, PropertyNames and
' StringPropertyNames hold the names that address each column. Values are read through the typed
' properties or their s_ text forms, which map empty text to a null column.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Inherits column storage, null tracking and the Query object from SQLiteEntity. Every typed
''' property below reads and writes through base helpers keyed by a ColumnNames constant, so those
''' constants must match the real column names in the source.
''' </summary>
Public Class V_Tournaments
    Inherits SQLiteEntity

    Public Sub New()
        ' QuerySource and MappingName both carry the same name, so loads read from V_Tournaments
        ' and the mapping uses that name too. If the source is renamed, change both together.
        Me.QuerySource = "V_Tournaments"
        Me.MappingName = "V_Tournaments"
    End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Holds at most one cached WhereParameter per column for the owning entity. Each one is
    ''' created through TearOff on first read and registered with the entity's Query at that moment.
    ''' Merely reading a property such as Where.Status therefore adds an equality condition on
    ''' Status, so don't touch a property unless you mean to filter on it.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is kept only so the tear-off can reach entity.Query. V_Tournaments.Where
        ''' builds this clause by passing itself.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once per clause and then reused. It holds nothing but a back reference to this
        ''' clause, so reusing it carries no per-column state between calls.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                ' WhereClauseReset doesn't clear this field, and needn't, because the tear-off
                ' caches no parameters of its own.
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

        ''' <summary>
        ''' The first read asks TearOff for a new parameter, which TearOff adds to the Query, and
        ''' then caches it. Later reads return that same object, so assigning a value twice
        ''' overwrites one condition rather than adding a second. Example: reading
        ''' Where.TournamentID twice adds one parameter, while reading Where.TearOff.TournamentID
        ''' twice adds two.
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
        ''' Filters on OrgID. Its parameter is typed Int64 by Parameters.OrgID, matching the Long
        ''' OrgID property, so the value set on it should be a whole number.
        ''' </summary>
        Public ReadOnly Property OrgID() As WhereParameter
            Get
                If _OrgID_W Is Nothing Then
                    _OrgID_W = TearOff.OrgID
                End If
                Return _OrgID_W
            End Get
        End Property

        ''' <summary>
        ''' StartDate is carried as DbType.String, so the Equal condition compares stored text, not
        ''' a date value. A date written in another format compares as different text and matches
        ''' nothing.
        ''' </summary>
        Public ReadOnly Property StartDate() As WhereParameter
            Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
            End Get
        End Property

        ''' <summary>
        ''' The five Events properties here all follow the same cached pattern with Int64
        ''' parameters. Each caches independently, so filtering on MSEvents and WSEvents adds two
        ''' separate Equal conditions, and LoadAll requires both of them to hold.
        ''' </summary>
        Public ReadOnly Property MSEvents() As WhereParameter
            Get
                If _MSEvents_W Is Nothing Then
                    _MSEvents_W = TearOff.MSEvents
                End If
                Return _MSEvents_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 like MSEvents, and cached in its own field _MDEvents_W.
        ''' </summary>
        Public ReadOnly Property MDEvents() As WhereParameter
            Get
                If _MDEvents_W Is Nothing Then
                    _MDEvents_W = TearOff.MDEvents
                End If
                Return _MDEvents_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on WSEvents, cached in _WSEvents_W until the clause is reset.
        ''' </summary>
        Public ReadOnly Property WSEvents() As WhereParameter
            Get
                If _WSEvents_W Is Nothing Then
                    _WSEvents_W = TearOff.WSEvents
                End If
                Return _WSEvents_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on WDEvents. A second distinct value for the same column needs TearOff,
        ''' because this property returns the one cached parameter.
        ''' </summary>
        Public ReadOnly Property WDEvents() As WhereParameter
            Get
                If _WDEvents_W Is Nothing Then
                    _WDEvents_W = TearOff.WDEvents
                End If
                Return _WDEvents_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on XDEvents, the last of the Events group.
        ''' </summary>
        Public ReadOnly Property XDEvents() As WhereParameter
            Get
                If _XDEvents_W Is Nothing Then
                    _XDEvents_W = TearOff.XDEvents
                End If
                Return _XDEvents_W
            End Get
        End Property

        ''' <summary>
        ''' HostCountry is a String column. HostCountry_1 further down is a separate Int64 column
        ''' with its own cache field, so filtering one never touches the other.
        ''' </summary>
        Public ReadOnly Property HostCountry() As WhereParameter
            Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
            End Get
        End Property

        ''' <summary>
        ''' String condition on HostCity, compared with Equal, so the text must match the stored
        ''' value exactly.
        ''' </summary>
        Public ReadOnly Property HostCity() As WhereParameter
            Get
                If _HostCity_W Is Nothing Then
                    _HostCity_W = TearOff.HostCity
                End If
                Return _HostCity_W
            End Get
        End Property

        ''' <summary>
        ''' The five Win properties here are Int64 columns like the Events group and cache the same
        ''' way, one parameter per column per clause.
        ''' </summary>
        Public ReadOnly Property MSWin() As WhereParameter
            Get
                If _MSWin_W Is Nothing Then
                    _MSWin_W = TearOff.MSWin
                End If
                Return _MSWin_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on MDWin, cached in _MDWin_W.
        ''' </summary>
        Public ReadOnly Property MDWin() As WhereParameter
            Get
                If _MDWin_W Is Nothing Then
                    _MDWin_W = TearOff.MDWin
                End If
                Return _MDWin_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on WSWin, cached in _WSWin_W.
        ''' </summary>
        Public ReadOnly Property WSWin() As WhereParameter
            Get
                If _WSWin_W Is Nothing Then
                    _WSWin_W = TearOff.WSWin
                End If
                Return _WSWin_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on WDWin, cached in _WDWin_W.
        ''' </summary>
        Public ReadOnly Property WDWin() As WhereParameter
            Get
                If _WDWin_W Is Nothing Then
                    _WDWin_W = TearOff.WDWin
                End If
                Return _WDWin_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on XDWin, the last of the Win group.
        ''' </summary>
        Public ReadOnly Property XDWin() As WhereParameter
            Get
                If _XDWin_W Is Nothing Then
                    _XDWin_W = TearOff.XDWin
                End If
                Return _XDWin_W
            End Get
        End Property

        ''' <summary>
        ''' Status is a String column, so the condition compares text with Equal.
        ''' </summary>
        Public ReadOnly Property Status() As WhereParameter
            Get
                If _Status_W Is Nothing Then
                    _Status_W = TearOff.Status
                End If
                Return _Status_W
            End Get
        End Property

        ''' <summary>
        ''' String condition on TournamentName. Name, further down, is a distinct String column with
        ''' its own parameter.
        ''' </summary>
        Public ReadOnly Property TournamentName() As WhereParameter
            Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
            End Get
        End Property

        ''' <summary>
        ''' Unlike HostCountry, this column is typed Int64 in Parameters and Long in its property.
        ''' </summary>
        Public ReadOnly Property HostCountry_1() As WhereParameter
            Get
                If _HostCountry_1_W Is Nothing Then
                    _HostCountry_1_W = TearOff.HostCountry_1
                End If
                Return _HostCountry_1_W
            End Get
        End Property

        ''' <summary>
        ''' String condition on Description, matched with Equal against the whole stored text.
        ''' </summary>
        Public ReadOnly Property Description() As WhereParameter
            Get
                If _Description_W Is Nothing Then
                    _Description_W = TearOff.Description
                End If
                Return _Description_W
            End Get
        End Property

        ''' <summary>
        ''' Int64 condition on Level, matching the Long Level property.
        ''' </summary>
        Public ReadOnly Property Level() As WhereParameter
            Get
                If _Level_W Is Nothing Then
                    _Level_W = TearOff.Level
                End If
                Return _Level_W
            End Get
        End Property

        ''' <summary>
        ''' String condition on Name, the last column this clause exposes.
        ''' </summary>
        Public ReadOnly Property Name() As WhereParameter
            Get
                If _Name_W Is Nothing Then
                    _Name_W = TearOff.Name
                End If
                Return _Name_W
            End Get
        End Property

        ''' <summary>
        ''' Both halves of the reset are needed. Clearing only the caches would leave the old
        ''' conditions in the Query. Flushing only the Query would leave these properties handing
        ''' back parameters that are no longer in it, so values set on them would have no effect on
        ''' the next load.
        ''' </summary>
        Public Sub WhereClauseReset()

            _TournamentID_W = Nothing
            _OrgID_W = Nothing
            _StartDate_W = Nothing
            _MSEvents_W = Nothing
            _MDEvents_W = Nothing
            _WSEvents_W = Nothing
            _WDEvents_W = Nothing
            _XDEvents_W = Nothing
            _HostCountry_W = Nothing
            _HostCity_W = Nothing
            _MSWin_W = Nothing
            _MDWin_W = Nothing
            _WSWin_W = Nothing
            _WDWin_W = Nothing
            _XDWin_W = Nothing
            _Status_W = Nothing
            _TournamentName_W = Nothing
            _HostCountry_1_W = Nothing
            _Description_W = Nothing
            _Level_W = Nothing
            _Name_W = Nothing
                ' Flushes every where parameter on the Query, including ones added through
                ' TearOff, which these cache fields never held.
                _entity.Query.FlushWhereParameters()

        End Sub
    
        ''' <summary>
        ''' One cache field per column, where Nothing means this clause has not yet produced a
        ''' parameter for that column. A new column needs a field here, a property above and a line
        ''' in WhereClauseReset.
        ''' </summary>
        Private _TournamentID_W As WhereParameter = Nothing
        Private _OrgID_W As WhereParameter = Nothing
        Private _StartDate_W As WhereParameter = Nothing
        Private _MSEvents_W As WhereParameter = Nothing
        Private _MDEvents_W As WhereParameter = Nothing
        Private _WSEvents_W As WhereParameter = Nothing
        Private _WDEvents_W As WhereParameter = Nothing
        Private _XDEvents_W As WhereParameter = Nothing
        Private _HostCountry_W As WhereParameter = Nothing
        Private _HostCity_W As WhereParameter = Nothing
        Private _MSWin_W As WhereParameter = Nothing
        Private _MDWin_W As WhereParameter = Nothing
        Private _WSWin_W As WhereParameter = Nothing
        Private _WDWin_W As WhereParameter = Nothing
        Private _XDWin_W As WhereParameter = Nothing
        Private _Status_W As WhereParameter = Nothing
        Private _TournamentName_W As WhereParameter = Nothing
        Private _HostCountry_1_W As WhereParameter = Nothing
        Private _Description_W As WhereParameter = Nothing
        Private _Level_W As WhereParameter = Nothing
        Private _Name_W As WhereParameter = Nothing

        ''' <summary>
        ''' The nested tear-off reads this through _clause._entity. A nested class may reach a
        ''' private field of its containing class.
        ''' </summary>
        Private _entity As BusinessEntity

        '-------------------------------------------------------
        ' TearOff's
        '-------------------------------------------------------

        Private _tearOff As TearOffWhereParameter

    ''' <summary>
    ''' Builds a new WhereParameter on every property read and adds it to the Query, with no
    ''' caching. This is how a caller puts two conditions on one column: reading TearOff.StartDate
    ''' twice yields two separate parameters, each of which can be given its own value.
    ''' </summary>
    Public Class TearOffWhereParameter

        ''' <summary>
        ''' The clause is kept only to reach its entity's Query. The WhereClause.TearOff property
        ''' creates this object once per clause.
        ''' </summary>
        Public Sub New(ByVal clause As WhereClause)
            Me._clause = clause
        End Sub
        

        Public ReadOnly Property TournamentID() As WhereParameter
            Get
                ' Every parameter starts with the Equal operand and a fresh SQLiteParameter named
                ' and typed by Parameters. The value is left for the caller to set on the returned
                ' object.
                Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
                ' Registration happens inside the getter, so the condition is part of the query
                ' even if the caller never assigns a value to it.
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property OrgID() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.OrgID, Parameters.OrgID, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' A new String-typed parameter on StartDate on each read, registered straight away, so two
        ''' reads give two independent text conditions.
        ''' </summary>
        Public ReadOnly Property StartDate() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MSEvents() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.MSEvents, Parameters.MSEvents, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MDEvents() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.MDEvents, Parameters.MDEvents, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WSEvents() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.WSEvents, Parameters.WSEvents, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WDEvents() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.WDEvents, Parameters.WDEvents, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property XDEvents() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.XDEvents, Parameters.XDEvents, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' New String parameter on HostCountry on each read. For the Int64 column, use
        ''' HostCountry_1.
        ''' </summary>
        Public ReadOnly Property HostCountry() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property HostCity() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCity, Parameters.HostCity, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MSWin() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.MSWin, Parameters.MSWin, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MDWin() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.MDWin, Parameters.MDWin, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WSWin() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.WSWin, Parameters.WSWin, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WDWin() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.WDWin, Parameters.WDWin, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property XDWin() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.XDWin, Parameters.XDWin, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Status() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Status, Parameters.Status, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property TournamentName() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Int64 parameter for HostCountry_1, created fresh and registered on each read like the
        ''' others.
        ''' </summary>
        Public ReadOnly Property HostCountry_1() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry_1, Parameters.HostCountry_1, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Description() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Description, Parameters.Description, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Level() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Level, Parameters.Level, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Name() As WhereParameter
            Get
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Name, Parameters.Name, WhereParameter.Operand.Equal)
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property


        ''' <summary>
        ''' Back reference set once in the constructor, and the only state this tear-off holds.
        ''' </summary>
        Private _clause as WhereClause
    End Class

    End Class
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregate parameters. It keeps one cached AggregateParameter per
    ''' column, created through TearOff and added to the Query's aggregate parameters on first read,
    ''' so reading a property here already adds an aggregate entry.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Receives the owning entity from V_Tournaments.Aggregate so the tear-off can reach
        ''' entity.Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
        
        ''' <summary>
        ''' Created once per aggregate clause and reused. Like the where tear-off, it holds only a
        ''' back reference to this clause.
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
        ''' Repeated reads return one parameter, so this property gives one aggregate entry per
        ''' column. To aggregate the same column twice, for example two entries over MSWin, read it
        ''' through TearOff instead.
        ''' </summary>
        Public ReadOnly Property TournamentID() As AggregateParameter
            Get
                If _TournamentID_W Is Nothing Then
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
            End Get
        End Property

        ''' <summary>
        ''' Cached aggregate entry on OrgID, backed by an Int64 parameter.
        ''' </summary>
        Public ReadOnly Property OrgID() As AggregateParameter
            Get
                If _OrgID_W Is Nothing Then
                    _OrgID_W = TearOff.OrgID
                End If
                Return _OrgID_W
            End Get
        End Property

        ''' <summary>
        ''' Aggregate entry on StartDate. The column is text (DbType.String), so any computation
        ''' over it works on stored strings.
        ''' </summary>
        Public ReadOnly Property StartDate() As AggregateParameter
            Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
            End Get
        End Property

        ''' <summary>
        ''' Cached aggregate entries on the Events columns follow, each Int64 and each in its own _W
        ''' field despite the where-style suffix.
        ''' </summary>
        Public ReadOnly Property MSEvents() As AggregateParameter
            Get
                If _MSEvents_W Is Nothing Then
                    _MSEvents_W = TearOff.MSEvents
                End If
                Return _MSEvents_W
            End Get
        End Property

        Public ReadOnly Property MDEvents() As AggregateParameter
            Get
                If _MDEvents_W Is Nothing Then
                    _MDEvents_W = TearOff.MDEvents
                End If
                Return _MDEvents_W
            End Get
        End Property

        Public ReadOnly Property WSEvents() As AggregateParameter
            Get
                If _WSEvents_W Is Nothing Then
                    _WSEvents_W = TearOff.WSEvents
                End If
                Return _WSEvents_W
            End Get
        End Property

        Public ReadOnly Property WDEvents() As AggregateParameter
            Get
                If _WDEvents_W Is Nothing Then
                    _WDEvents_W = TearOff.WDEvents
                End If
                Return _WDEvents_W
            End Get
        End Property

        Public ReadOnly Property XDEvents() As AggregateParameter
            Get
                If _XDEvents_W Is Nothing Then
                    _XDEvents_W = TearOff.XDEvents
                End If
                Return _XDEvents_W
            End Get
        End Property

        ''' <summary>
        ''' Aggregate entry on the String HostCountry column. The Int64 HostCountry_1 has its own
        ''' property below.
        ''' </summary>
        Public ReadOnly Property HostCountry() As AggregateParameter
            Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
            End Get
        End Property

        Public ReadOnly Property HostCity() As AggregateParameter
            Get
                If _HostCity_W Is Nothing Then
                    _HostCity_W = TearOff.HostCity
                End If
                Return _HostCity_W
            End Get
        End Property

        ''' <summary>
        ''' Cached aggregate entries on the Int64 Win columns follow, one per column per clause.
        ''' </summary>
        Public ReadOnly Property MSWin() As AggregateParameter
            Get
                If _MSWin_W Is Nothing Then
                    _MSWin_W = TearOff.MSWin
                End If
                Return _MSWin_W
            End Get
        End Property

        Public ReadOnly Property MDWin() As AggregateParameter
            Get
                If _MDWin_W Is Nothing Then
                    _MDWin_W = TearOff.MDWin
                End If
                Return _MDWin_W
            End Get
        End Property

        Public ReadOnly Property WSWin() As AggregateParameter
            Get
                If _WSWin_W Is Nothing Then
                    _WSWin_W = TearOff.WSWin
                End If
                Return _WSWin_W
            End Get
        End Property

        Public ReadOnly Property WDWin() As AggregateParameter
            Get
                If _WDWin_W Is Nothing Then
                    _WDWin_W = TearOff.WDWin
                End If
                Return _WDWin_W
            End Get
        End Property

        Public ReadOnly Property XDWin() As AggregateParameter
            Get
                If _XDWin_W Is Nothing Then
                    _XDWin_W = TearOff.XDWin
                End If
                Return _XDWin_W
            End Get
        End Property

        ''' <summary>
        ''' Aggregate entry on the String Status column.
        ''' </summary>
        Public ReadOnly Property Status() As AggregateParameter
            Get
                If _Status_W Is Nothing Then
                    _Status_W = TearOff.Status
                End If
                Return _Status_W
            End Get
        End Property

        Public ReadOnly Property TournamentName() As AggregateParameter
            Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
            End Get
        End Property

        ''' <summary>
        ''' Aggregate entry on the Int64 HostCountry_1 column.
        ''' </summary>
        Public ReadOnly Property HostCountry_1() As AggregateParameter
            Get
                If _HostCountry_1_W Is Nothing Then
                    _HostCountry_1_W = TearOff.HostCountry_1
                End If
                Return _HostCountry_1_W
            End Get
        End Property

        Public ReadOnly Property Description() As AggregateParameter
            Get
                If _Description_W Is Nothing Then
                    _Description_W = TearOff.Description
                End If
                Return _Description_W
            End Get
        End Property

        ''' <summary>
        ''' Aggregate entry on the Int64 Level column.
        ''' </summary>
        Public ReadOnly Property Level() As AggregateParameter
            Get
                If _Level_W Is Nothing Then
                    _Level_W = TearOff.Level
                End If
                Return _Level_W
            End Get
        End Property

        ''' <summary>
        ''' Aggregate entry on the String Name column, the last the clause exposes.
        ''' </summary>
        Public ReadOnly Property Name() As AggregateParameter
            Get
                If _Name_W Is Nothing Then
                    _Name_W = TearOff.Name
                End If
                Return _Name_W
            End Get
        End Property

        ''' <summary>
        ''' Clears the caches and the Query's aggregate list together, for the same reason as
        ''' WhereClauseReset. Otherwise cached entries and registered entries would drift apart.
        ''' </summary>
        Public Sub AggregateClauseReset()

        _TournamentID_W = Nothing
        _OrgID_W = Nothing
        _StartDate_W = Nothing
        _MSEvents_W = Nothing
        _MDEvents_W = Nothing
        _WSEvents_W = Nothing
        _WDEvents_W = Nothing
        _XDEvents_W = Nothing
        _HostCountry_W = Nothing
        _HostCity_W = Nothing
        _MSWin_W = Nothing
        _MDWin_W = Nothing
        _WSWin_W = Nothing
        _WDWin_W = Nothing
        _XDWin_W = Nothing
        _Status_W = Nothing
        _TournamentName_W = Nothing
        _HostCountry_1_W = Nothing
        _Description_W = Nothing
        _Level_W = Nothing
        _Name_W = Nothing
            ' Drops every aggregate parameter from the Query, including those added through
            ' TearOff.
            _entity.Query.FlushAggregateParameters()

        End Sub
    
        ''' <summary>
        ''' Named with _W like the where caches but holding AggregateParameter. A column added later
        ''' needs a field here, a property above and a line in AggregateClauseReset.
        ''' </summary>
        Private _TournamentID_W As AggregateParameter = Nothing
        Private _OrgID_W As AggregateParameter = Nothing
        Private _StartDate_W As AggregateParameter = Nothing
        Private _MSEvents_W As AggregateParameter = Nothing
        Private _MDEvents_W As AggregateParameter = Nothing
        Private _WSEvents_W As AggregateParameter = Nothing
        Private _WDEvents_W As AggregateParameter = Nothing
        Private _XDEvents_W As AggregateParameter = Nothing
        Private _HostCountry_W As AggregateParameter = Nothing
        Private _HostCity_W As AggregateParameter = Nothing
        Private _MSWin_W As AggregateParameter = Nothing
        Private _MDWin_W As AggregateParameter = Nothing
        Private _WSWin_W As AggregateParameter = Nothing
        Private _WDWin_W As AggregateParameter = Nothing
        Private _XDWin_W As AggregateParameter = Nothing
        Private _Status_W As AggregateParameter = Nothing
        Private _TournamentName_W As AggregateParameter = Nothing
        Private _HostCountry_1_W As AggregateParameter = Nothing
        Private _Description_W As AggregateParameter = Nothing
        Private _Level_W As AggregateParameter = Nothing
        Private _Name_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Reached by TearOffAggregateParameter through its _clause reference to register new
        ''' entries on the Query.
        ''' </summary>
        Private _entity As BusinessEntity


        ''' <summary>
        ''' Set on first read of TearOff and kept until FlushData drops the whole clause.
        ''' </summary>
        Private _tearOff As TearOffAggregateParameter

    ''' <summary>
    ''' Creates a new AggregateParameter on every read and registers it, with no caching, so the
    ''' same column can appear more than once in the Query's aggregate list.
    ''' </summary>
    Public Class TearOffAggregateParameter

        Public Sub New(ByVal clause As AggregateClause)
            Me._clause = clause
        End Sub

        Public ReadOnly Property TournamentID() As AggregateParameter
            Get
                ' Built from the column name and a typed parameter only, with no operand. Anything
                ' more about the aggregate is set by the caller on the returned object.
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
                ' Registered inside the getter, so the entry is part of the query as soon as the
                ' property is read.
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property OrgID() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.OrgID, Parameters.OrgID)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property StartDate() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MSEvents() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSEvents, Parameters.MSEvents)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MDEvents() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDEvents, Parameters.MDEvents)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WSEvents() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSEvents, Parameters.WSEvents)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WDEvents() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDEvents, Parameters.WDEvents)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property XDEvents() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDEvents, Parameters.XDEvents)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property HostCountry() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCountry, Parameters.HostCountry)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property HostCity() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCity, Parameters.HostCity)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MSWin() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSWin, Parameters.MSWin)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property MDWin() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDWin, Parameters.MDWin)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WSWin() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSWin, Parameters.WSWin)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property WDWin() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDWin, Parameters.WDWin)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property XDWin() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDWin, Parameters.XDWin)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Status() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Status, Parameters.Status)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property TournamentName() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property HostCountry_1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCountry_1, Parameters.HostCountry_1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Description() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Description, Parameters.Description)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Level() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Level, Parameters.Level)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property Name() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Name, Parameters.Name)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property


        ''' <summary>
        ''' Back reference set once in the constructor, and the tear-off's only state.
        ''' </summary>
        Private _clause as AggregateClause
    End Class

    End Class
#End Region	

    ''' <summary>
    ''' Defers entirely to the base class, so nothing in this entity changes how a new row is
    ''' started.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()

    End Sub

    Public Overrides Sub FlushData()
        ' Dropping both clause objects means the next read of Where or Aggregate builds new ones
        ' with empty caches, instead of returning parameter objects cached before the flush.
        Me._whereClause = nothing
        Me._aggregateClause = nothing
        ' The clause references are cleared before the base flushes its own data.
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Passes "AND" as the word joining the where parameters, so a row must meet every condition
    ''' added through Where. With none added, the load is not filtered. Returns the Boolean result
    ''' of Query.Load unchanged.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return Query.Load("AND")
    End Function


    ''' <summary>
    ''' Reads and writes the Long through base helpers keyed by the column constant. Unlike
    ''' s_TournamentID, it does not check IsColumnNull first, so test that before reading a column
    ''' that may be null.
    ''' </summary>
    Public Overridable Property TournamentID As Long
        Get
            Return MyBase.GetLong(ColumnNames.TournamentID)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.TournamentID, Value)
        End Set
    End Property

    ''' <summary>
    ''' Long accessor for OrgID. Its null check lives only in s_OrgID.
    ''' </summary>
    Public Overridable Property OrgID As Long
        Get
            Return MyBase.GetLong(ColumnNames.OrgID)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.OrgID, Value)
        End Set
    End Property

    ''' <summary>
    ''' Held as a String, matching the DbType.String parameter; no date parsing or formatting
    ''' happens in this property.
    ''' </summary>
    Public Overridable Property StartDate As String
        Get
            Return MyBase.GetString(ColumnNames.StartDate)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.StartDate, Value)
        End Set
    End Property

    ''' <summary>
    ''' Long accessors for the Events columns follow, each paired with an s_ text form further down.
    ''' </summary>
    Public Overridable Property MSEvents As Long
        Get
            Return MyBase.GetLong(ColumnNames.MSEvents)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MSEvents, Value)
        End Set
    End Property

    Public Overridable Property MDEvents As Long
        Get
            Return MyBase.GetLong(ColumnNames.MDEvents)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MDEvents, Value)
        End Set
    End Property

    Public Overridable Property WSEvents As Long
        Get
            Return MyBase.GetLong(ColumnNames.WSEvents)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.WSEvents, Value)
        End Set
    End Property

    Public Overridable Property WDEvents As Long
        Get
            Return MyBase.GetLong(ColumnNames.WDEvents)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.WDEvents, Value)
        End Set
    End Property

    Public Overridable Property XDEvents As Long
        Get
            Return MyBase.GetLong(ColumnNames.XDEvents)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.XDEvents, Value)
        End Set
    End Property

    ''' <summary>
    ''' String accessor. HostCountry_1 is a separate Long property over its own column.
    ''' </summary>
    Public Overridable Property HostCountry As String
        Get
            Return MyBase.GetString(ColumnNames.HostCountry)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.HostCountry, Value)
        End Set
    End Property

    Public Overridable Property HostCity As String
        Get
            Return MyBase.GetString(ColumnNames.HostCity)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.HostCity, Value)
        End Set
    End Property

    ''' <summary>
    ''' Long accessors for the Win columns follow, each reading its own column through GetLong.
    ''' </summary>
    Public Overridable Property MSWin As Long
        Get
            Return MyBase.GetLong(ColumnNames.MSWin)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MSWin, Value)
        End Set
    End Property

    Public Overridable Property MDWin As Long
        Get
            Return MyBase.GetLong(ColumnNames.MDWin)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MDWin, Value)
        End Set
    End Property

    Public Overridable Property WSWin As Long
        Get
            Return MyBase.GetLong(ColumnNames.WSWin)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.WSWin, Value)
        End Set
    End Property

    Public Overridable Property WDWin As Long
        Get
            Return MyBase.GetLong(ColumnNames.WDWin)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.WDWin, Value)
        End Set
    End Property

    Public Overridable Property XDWin As Long
        Get
            Return MyBase.GetLong(ColumnNames.XDWin)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.XDWin, Value)
        End Set
    End Property

    ''' <summary>
    ''' String accessor for Status, stored as text.
    ''' </summary>
    Public Overridable Property Status As String
        Get
            Return MyBase.GetString(ColumnNames.Status)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Status, Value)
        End Set
    End Property

    Public Overridable Property TournamentName As String
        Get
            Return MyBase.GetString(ColumnNames.TournamentName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.TournamentName, Value)
        End Set
    End Property

    ''' <summary>
    ''' Long accessor, unlike the String HostCountry, and typed Int64 in Parameters to match.
    ''' </summary>
    Public Overridable Property HostCountry_1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.HostCountry_1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.HostCountry_1, Value)
        End Set
    End Property

    Public Overridable Property Description As String
        Get
            Return MyBase.GetString(ColumnNames.Description)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Description, Value)
        End Set
    End Property

    ''' <summary>
    ''' Long accessor for Level, matching the Int64 parameter type.
    ''' </summary>
    Public Overridable Property Level As Long
        Get
            Return MyBase.GetLong(ColumnNames.Level)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.Level, Value)
        End Set
    End Property

    ''' <summary>
    ''' String accessor for Name, separate from TournamentName.
    ''' </summary>
    Public Overridable Property Name As String
        Get
            Return MyBase.GetString(ColumnNames.Name)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Name, Value)
        End Set
    End Property


    ''' <summary>
    ''' Text form of TournamentID. A null column reads as an empty string. Assigning an empty string
    ''' or Nothing sets the column null, because VB's = on strings treats Nothing and "" as equal.
    ''' Other text goes through SetLongAsString, and the result is stored via the typed property, so
    ''' an override of TournamentID also runs.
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
            ' Only an empty string or Nothing counts as null here. A string of spaces is not empty
            ' and is passed on to the conversion instead.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TournamentID)
            Else
                ' Example: "42" goes to SetLongAsString, and whatever it returns is assigned
                ' through Me.TournamentID rather than written straight into the column.
                Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same null mapping for OrgID. An empty text box bound to s_OrgID clears the column rather
    ''' than storing zero.
    ''' </summary>
    Public Overridable Property s_OrgID As String
        Get
            If Me.IsColumnNull(ColumnNames.OrgID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.OrgID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.OrgID)
            Else
                Me.OrgID = MyBase.SetLongAsString(ColumnNames.OrgID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' For a String column this mapping means an empty string can never be stored through
    ''' s_StartDate, since it always becomes null. The typed StartDate property has no such mapping.
    ''' </summary>
    Public Overridable Property s_StartDate As String
        Get
            If Me.IsColumnNull(ColumnNames.StartDate) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.StartDate)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.StartDate)
            Else
                Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text forms of the Events columns follow, each mapping empty text to null and other text
    ''' through SetLongAsString into the typed property.
    ''' </summary>
    Public Overridable Property s_MSEvents As String
        Get
            If Me.IsColumnNull(ColumnNames.MSEvents) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.MSEvents)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MSEvents)
            Else
                Me.MSEvents = MyBase.SetLongAsString(ColumnNames.MSEvents, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_MDEvents As String
        Get
            If Me.IsColumnNull(ColumnNames.MDEvents) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.MDEvents)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MDEvents)
            Else
                Me.MDEvents = MyBase.SetLongAsString(ColumnNames.MDEvents, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_WSEvents As String
        Get
            If Me.IsColumnNull(ColumnNames.WSEvents) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.WSEvents)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.WSEvents)
            Else
                Me.WSEvents = MyBase.SetLongAsString(ColumnNames.WSEvents, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_WDEvents As String
        Get
            If Me.IsColumnNull(ColumnNames.WDEvents) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.WDEvents)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.WDEvents)
            Else
                Me.WDEvents = MyBase.SetLongAsString(ColumnNames.WDEvents, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_XDEvents As String
        Get
            If Me.IsColumnNull(ColumnNames.XDEvents) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.XDEvents)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.XDEvents)
            Else
                Me.XDEvents = MyBase.SetLongAsString(ColumnNames.XDEvents, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Because empty text becomes null, reading back s_HostCountry after assigning "" gives ""
    ''' again, while the typed HostCountry then reads a null column.
    ''' </summary>
    Public Overridable Property s_HostCountry As String
        Get
            If Me.IsColumnNull(ColumnNames.HostCountry) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.HostCountry)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.HostCountry)
            Else
                Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same empty-to-null rule for HostCity. The typed setter is the route for storing an actual
    ''' empty string.
    ''' </summary>
    Public Overridable Property s_HostCity As String
        Get
            If Me.IsColumnNull(ColumnNames.HostCity) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.HostCity)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.HostCity)
            Else
                Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Text forms of the Win columns follow. A null column shows as "", not as zero.
    ''' </summary>
    Public Overridable Property s_MSWin As String
        Get
            If Me.IsColumnNull(ColumnNames.MSWin) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.MSWin)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MSWin)
            Else
                Me.MSWin = MyBase.SetLongAsString(ColumnNames.MSWin, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_MDWin As String
        Get
            If Me.IsColumnNull(ColumnNames.MDWin) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.MDWin)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MDWin)
            Else
                Me.MDWin = MyBase.SetLongAsString(ColumnNames.MDWin, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_WSWin As String
        Get
            If Me.IsColumnNull(ColumnNames.WSWin) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.WSWin)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.WSWin)
            Else
                Me.WSWin = MyBase.SetLongAsString(ColumnNames.WSWin, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_WDWin As String
        Get
            If Me.IsColumnNull(ColumnNames.WDWin) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.WDWin)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.WDWin)
            Else
                Me.WDWin = MyBase.SetLongAsString(ColumnNames.WDWin, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_XDWin As String
        Get
            If Me.IsColumnNull(ColumnNames.XDWin) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.XDWin)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.XDWin)
            Else
                Me.XDWin = MyBase.SetLongAsString(ColumnNames.XDWin, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Empty text sets Status null, so a blank status and a missing status look the same through
    ''' this property.
    ''' </summary>
    Public Overridable Property s_Status As String
        Get
            If Me.IsColumnNull(ColumnNames.Status) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Status)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Status)
            Else
                Me.Status = MyBase.SetStringAsString(ColumnNames.Status, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same text-to-null rule for TournamentName, going through SetStringAsString for non-empty
    ''' input.
    ''' </summary>
    Public Overridable Property s_TournamentName As String
        Get
            If Me.IsColumnNull(ColumnNames.TournamentName) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.TournamentName)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TournamentName)
            Else
                Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the Long helpers, unlike s_HostCountry, because HostCountry_1 is an integer column.
    ''' </summary>
    Public Overridable Property s_HostCountry_1 As String
        Get
            If Me.IsColumnNull(ColumnNames.HostCountry_1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.HostCountry_1)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.HostCountry_1)
            Else
                Me.HostCountry_1 = MyBase.SetLongAsString(ColumnNames.HostCountry_1, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Empty input sets Description null, so clearing a description through this property leaves no
    ''' empty-string value behind.
    ''' </summary>
    Public Overridable Property s_Description As String
        Get
            If Me.IsColumnNull(ColumnNames.Description) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Description)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Description)
            Else
                Me.Description = MyBase.SetStringAsString(ColumnNames.Description, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Level text passes through SetLongAsString, and an empty value sets the column null instead
    ''' of zero.
    ''' </summary>
    Public Overridable Property s_Level As String
        Get
            If Me.IsColumnNull(ColumnNames.Level) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Level)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Level)
            Else
                Me.Level = MyBase.SetLongAsString(ColumnNames.Level, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same empty-to-null rule for Name, the last text-form property.
    ''' </summary>
    Public Overridable Property s_Name As String
        Get
            If Me.IsColumnNull(ColumnNames.Name) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Name)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Name)
            Else
                Me.Name = MyBase.SetStringAsString(ColumnNames.Name, Value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Created on demand by Where and set back to Nothing by FlushData.
    ''' </summary>
    Private _whereClause as WhereClause
    ''' <summary>
    ''' Returns the same clause object until FlushData clears it, so parameters cached in it are
    ''' reused on later reads. Call Where.WhereClauseReset between differently filtered loads.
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
    ''' Created on demand by Aggregate and dropped by FlushData, like _whereClause.
    ''' </summary>
    Private _aggregateClause as AggregateClause
    ''' <summary>
    ''' Returns one AggregateClause per entity until FlushData, so its cached entries carry over
    ''' between reads of Aggregate.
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
    ''' No command is returned for inserts. Together with the update and delete overrides below,
    ''' this entity gives the base nothing to write rows with, and it serves reads from
    ''' V_Tournaments.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
        Return Nothing
    End Function

    ''' <summary>
    ''' No update command is supplied either.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
        Return Nothing
    End Function

    ''' <summary>
    ''' No delete command is supplied either.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand
        Return Nothing
    End Function


    ''' <summary>
    ''' Protected, so only this entity and its subclasses build these. Each property returns a new
    ''' SQLiteParameter per call, named by the column and typed Int64 or String, so no parameter
    ''' object is shared between two where or aggregate entries.
    ''' </summary>
    Protected Class Parameters

        Public Shared ReadOnly Property TournamentID As SQLiteParameter
            Get
                ' Int64 here matches the Long TournamentID property.
                Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property OrgID As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.OrgID, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property StartDate As SQLiteParameter
            Get
                ' DbType.String matches the String StartDate property, so comparisons on it are
                ' text comparisons.
                Return New SQLiteParameter(ColumnNames.StartDate, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property MSEvents As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.MSEvents, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property MDEvents As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.MDEvents, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property WSEvents As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.WSEvents, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property WDEvents As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.WDEvents, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property XDEvents As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.XDEvents, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property HostCountry As SQLiteParameter
            Get
                ' String, whereas HostCountry_1 below is Int64.
                Return New SQLiteParameter(ColumnNames.HostCountry, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property HostCity As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.HostCity, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property MSWin As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.MSWin, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property MDWin As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.MDWin, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property WSWin As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.WSWin, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property WDWin As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.WDWin, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property XDWin As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.XDWin, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Status As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Status, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property TournamentName As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.TournamentName, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property HostCountry_1 As SQLiteParameter
            Get
                ' Int64, agreeing with the Long HostCountry_1 property rather than with
                ' HostCountry.
                Return New SQLiteParameter(ColumnNames.HostCountry_1, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Description As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Description, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Level As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Level, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Name As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Name, DbType.String)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Database column names. Each constant is the key for base column access and the parameter
    ''' name, so a renamed column changes only its string here, while PropertyNames keeps the
    ''' property side.
    ''' </summary>
    Public class ColumnNames

        Public Const TournamentID As String = "TournamentID"
        Public Const OrgID As String = "OrgID"
        Public Const StartDate As String = "StartDate"
        Public Const MSEvents As String = "MSEvents"
        Public Const MDEvents As String = "MDEvents"
        Public Const WSEvents As String = "WSEvents"
        Public Const WDEvents As String = "WDEvents"
        Public Const XDEvents As String = "XDEvents"
        Public Const HostCountry As String = "HostCountry"
        Public Const HostCity As String = "HostCity"
        Public Const MSWin As String = "MSWin"
        Public Const MDWin As String = "MDWin"
        Public Const WSWin As String = "WSWin"
        Public Const WDWin As String = "WDWin"
        Public Const XDWin As String = "XDWin"
        Public Const Status As String = "Status"
        Public Const TournamentName As String = "TournamentName"
        Public Const HostCountry_1 As String = "HostCountry_1"
        Public Const Description As String = "Description"
        Public Const Level As String = "Level"
        Public Const Name As String = "Name"

        ''' <summary>
        ''' Builds a shared lookup on the first call, then maps a column name to its property name.
        ''' Every listed pair has identical text, for example "HostCountry_1" maps to
        ''' "HostCountry_1". A name that is unlisted or differently cased is not a key in the
        ''' default Hashtable and yields Nothing.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' The table is filled once and then reused by every later call for the life of the
            ' process.
            If ht Is Nothing Then

                ht = new Hashtable
                ht(TournamentID) = V_Tournaments.PropertyNames.TournamentID
                ht(OrgID) = V_Tournaments.PropertyNames.OrgID
                ht(StartDate) = V_Tournaments.PropertyNames.StartDate
                ht(MSEvents) = V_Tournaments.PropertyNames.MSEvents
                ht(MDEvents) = V_Tournaments.PropertyNames.MDEvents
                ht(WSEvents) = V_Tournaments.PropertyNames.WSEvents
                ht(WDEvents) = V_Tournaments.PropertyNames.WDEvents
                ht(XDEvents) = V_Tournaments.PropertyNames.XDEvents
                ht(HostCountry) = V_Tournaments.PropertyNames.HostCountry
                ht(HostCity) = V_Tournaments.PropertyNames.HostCity
                ht(MSWin) = V_Tournaments.PropertyNames.MSWin
                ht(MDWin) = V_Tournaments.PropertyNames.MDWin
                ht(WSWin) = V_Tournaments.PropertyNames.WSWin
                ht(WDWin) = V_Tournaments.PropertyNames.WDWin
                ht(XDWin) = V_Tournaments.PropertyNames.XDWin
                ht(Status) = V_Tournaments.PropertyNames.Status
                ht(TournamentName) = V_Tournaments.PropertyNames.TournamentName
                ht(HostCountry_1) = V_Tournaments.PropertyNames.HostCountry_1
                ht(Description) = V_Tournaments.PropertyNames.Description
                ht(Level) = V_Tournaments.PropertyNames.Level
                ht(Name) = V_Tournaments.PropertyNames.Name

            End If

            ' CType of a missing entry gives Nothing rather than throwing, so callers must check
            ' for Nothing.
            Return CType(ht(columnName),String)

        End Function

        ''' <summary>
        ''' Separate from PropertyNames.ht despite the same name. Each class has its own shared
        ''' table.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing		
    End Class

    ''' <summary>
    ''' Property names of the typed accessors, one per column. These are the values ToPropertyName
    ''' returns and the keys ToColumnName accepts.
    ''' </summary>
    Public class PropertyNames

        Public Const TournamentID As String = "TournamentID"
        Public Const OrgID As String = "OrgID"
        Public Const StartDate As String = "StartDate"
        Public Const MSEvents As String = "MSEvents"
        Public Const MDEvents As String = "MDEvents"
        Public Const WSEvents As String = "WSEvents"
        Public Const WDEvents As String = "WDEvents"
        Public Const XDEvents As String = "XDEvents"
        Public Const HostCountry As String = "HostCountry"
        Public Const HostCity As String = "HostCity"
        Public Const MSWin As String = "MSWin"
        Public Const MDWin As String = "MDWin"
        Public Const WSWin As String = "WSWin"
        Public Const WDWin As String = "WDWin"
        Public Const XDWin As String = "XDWin"
        Public Const Status As String = "Status"
        Public Const TournamentName As String = "TournamentName"
        Public Const HostCountry_1 As String = "HostCountry_1"
        Public Const Description As String = "Description"
        Public Const Level As String = "Level"
        Public Const Name As String = "Name"

        ''' <summary>
        ''' Reverse of ColumnNames.ToPropertyName, with the same lazy build and the same result of
        ''' Nothing for an unknown or differently cased name.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = new Hashtable
                ht(TournamentID) = V_Tournaments.ColumnNames.TournamentID
                ht(OrgID) = V_Tournaments.ColumnNames.OrgID
                ht(StartDate) = V_Tournaments.ColumnNames.StartDate
                ht(MSEvents) = V_Tournaments.ColumnNames.MSEvents
                ht(MDEvents) = V_Tournaments.ColumnNames.MDEvents
                ht(WSEvents) = V_Tournaments.ColumnNames.WSEvents
                ht(WDEvents) = V_Tournaments.ColumnNames.WDEvents
                ht(XDEvents) = V_Tournaments.ColumnNames.XDEvents
                ht(HostCountry) = V_Tournaments.ColumnNames.HostCountry
                ht(HostCity) = V_Tournaments.ColumnNames.HostCity
                ht(MSWin) = V_Tournaments.ColumnNames.MSWin
                ht(MDWin) = V_Tournaments.ColumnNames.MDWin
                ht(WSWin) = V_Tournaments.ColumnNames.WSWin
                ht(WDWin) = V_Tournaments.ColumnNames.WDWin
                ht(XDWin) = V_Tournaments.ColumnNames.XDWin
                ht(Status) = V_Tournaments.ColumnNames.Status
                ht(TournamentName) = V_Tournaments.ColumnNames.TournamentName
                ht(HostCountry_1) = V_Tournaments.ColumnNames.HostCountry_1
                ht(Description) = V_Tournaments.ColumnNames.Description
                ht(Level) = V_Tournaments.ColumnNames.Level
                ht(Name) = V_Tournaments.ColumnNames.Name

            End If

            ' Returns Nothing for a name not among the 21 keys.
            Return CType(ht(propertyName),String)

        End Function

        ''' <summary>
        ''' Filled on the first ToColumnName call, independent of the ColumnNames table.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing			
    End Class

    ''' <summary>
    ''' Names of the s_ text properties, one per column; for example StringPropertyNames.Level is
    ''' "s_Level". Keep these in step if an s_ property is renamed, since the compiler doesn't check
    ''' these strings.
    ''' </summary>
    Public class StringPropertyNames

        Public Const TournamentID As String = "s_TournamentID"
        Public Const OrgID As String = "s_OrgID"
        Public Const StartDate As String = "s_StartDate"
        Public Const MSEvents As String = "s_MSEvents"
        Public Const MDEvents As String = "s_MDEvents"
        Public Const WSEvents As String = "s_WSEvents"
        Public Const WDEvents As String = "s_WDEvents"
        Public Const XDEvents As String = "s_XDEvents"
        Public Const HostCountry As String = "s_HostCountry"
        Public Const HostCity As String = "s_HostCity"
        Public Const MSWin As String = "s_MSWin"
        Public Const MDWin As String = "s_MDWin"
        Public Const WSWin As String = "s_WSWin"
        Public Const WDWin As String = "s_WDWin"
        Public Const XDWin As String = "s_XDWin"
        Public Const Status As String = "s_Status"
        Public Const TournamentName As String = "s_TournamentName"
        Public Const HostCountry_1 As String = "s_HostCountry_1"
        Public Const Description As String = "s_Description"
        Public Const Level As String = "s_Level"
        Public Const Name As String = "s_Name"

    End Class

End Class
