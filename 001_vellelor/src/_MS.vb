' Maps the SQLite table MS onto a dOOdads business entity, with typed and string-typed properties
' for each of its eleven columns, plus builders for filter and aggregate conditions. Callers set
' values through Where or Aggregate, whose cached parameters are registered on the entity's Query
' before a Load call reads rows. The Parameters class and ColumnNames constants tie together three
' things: the SQL text in the insert, update and delete commands, the data-row columns those
' commands read, and the lookups between column and property names. FlushData drops the cached
' clause objects, so the next Where or Aggregate access builds a fresh one.
Imports Finisar.SQLite

Imports MyGeneration.dOOdads

''' <summary>
''' Declared MustInherit, so a concrete subclass is what callers instantiate; every property below
''' is Overridable and can be customised there.
''' </summary>
Public MustInherit Class _MS
    Inherits SQLiteEntity

    Public Sub New()
        ' QuerySource and MappingName both point at the table MS; every generated SQL statement
        ' below also targets [MS], so a rename has to touch both places.
        Me.QuerySource = "MS"
        Me.MappingName = "MS"
    End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Builds filter conditions for the owning entity; each named property hands out one
    ''' WhereParameter per column and remembers it until WhereClauseReset.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once per clause and reused; unlike the cached properties below, each property
        ''' read on it makes and registers a new parameter.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property


        ''' <summary>
        ''' Reading Where.MSID twice returns the same parameter object and registers it only once,
        ''' so setting its Value again overwrites the earlier condition rather than adding a second
        ''' one.
        ''' </summary>
        Public ReadOnly Property MSID As WhereParameter
            Get
                If _MSID_W Is Nothing Then
                    _MSID_W = TearOff.MSID
                End If
                Return _MSID_W
            End Get
        End Property
        ''' <summary>
        ''' Holds the parameter already registered on the Query for MSID; Nothing means the next
        ''' read creates and registers one.
        ''' </summary>
        Private _MSID_W As WhereParameter = Nothing
        Public ReadOnly Property PlayerID As WhereParameter
            Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
            End Get
        End Property
        Private _PlayerID_W As WhereParameter = Nothing
        ''' <summary>
        ''' Control is the one text column; its parameter is built from a DbType.String
        ''' SQLiteParameter, while every other column uses Int64.
        ''' </summary>
        Public ReadOnly Property Control As WhereParameter
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property
        Private _Control_W As WhereParameter = Nothing
        Public ReadOnly Property Speed As WhereParameter
            Get
                If _Speed_W Is Nothing Then
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property
        Private _Speed_W As WhereParameter = Nothing
        Public ReadOnly Property Stamina As WhereParameter
            Get
                If _Stamina_W Is Nothing Then
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property
        Private _Stamina_W As WhereParameter = Nothing
        Public ReadOnly Property Serve As WhereParameter
            Get
                If _Serve_W Is Nothing Then
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property
        Private _Serve_W As WhereParameter = Nothing
        Public ReadOnly Property Warmup As WhereParameter
            Get
                If _Warmup_W Is Nothing Then
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property
        Private _Warmup_W As WhereParameter = Nothing
        Public ReadOnly Property Consistence As WhereParameter
            Get
                If _Consistence_W Is Nothing Then
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property
        Private _Consistence_W As WhereParameter = Nothing
        Public ReadOnly Property Netshot As WhereParameter
            Get
                If _Netshot_W Is Nothing Then
                    _Netshot_W = TearOff.Netshot
                End If
                Return _Netshot_W
            End Get
        End Property
        Private _Netshot_W As WhereParameter = Nothing
        Public ReadOnly Property Defensive As WhereParameter
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property
        Private _Defensive_W As WhereParameter = Nothing
        Public ReadOnly Property Performance As WhereParameter
            Get
                If _Performance_W Is Nothing Then
                    _Performance_W = TearOff.Performance
                End If
                Return _Performance_W
            End Get
        End Property
        Private _Performance_W As WhereParameter = Nothing

        ''' <summary>
        ''' Clears every cached parameter and the query's where list together; after this, the next
        ''' read of any property registers a new parameter against the emptied query.
        ''' </summary>
        Public Sub WhereClauseReset()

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
            ' Without this flush the query would keep the old conditions, and the next property
            ' reads would add new parameters beside them.
            Me._entity.Query.FlushWhereParameters()

        End Sub

        ''' <summary>
        ''' The nested tear-off class reaches this private field through its clause reference to get
        ''' at the entity's Query.
        ''' </summary>
        Private _entity As BusinessEntity
        Private _tearOff As TearOffWhereParameter

#Region "TearOff's"
        ''' <summary>
        ''' Produces a new Equal-operand WhereParameter on every read, which lets a caller add
        ''' several conditions on one column, for example two Speed parameters with different
        ''' operators for a range.
        ''' </summary>
        Public Class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub


            Public ReadOnly Property MSID() As WhereParameter
                Get
                    ' Pairs the column name with a fresh SQLiteParameter from Parameters, so no
                    ' parameter instance is shared between conditions.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MSID, Parameters.MSID, WhereParameter.Operand.Equal)
                    ' Registration happens as a side effect of the getter, so merely reading this
                    ' property adds a condition to the next Load.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID() As WhereParameter
                Get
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


            Private _clause As WhereClause
        End Class
#End Region

    End Class
#End Region

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregate columns: cached per-column AggregateParameter objects, a
    ''' tear-off for extra ones, and a reset that also flushes the query.
    ''' </summary>
    Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Lazily created and kept for the life of the clause; each read of one of its properties
        ''' registers another aggregate on the query.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffAggregateParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property


        ''' <summary>
        ''' Same caching rule as the where side: one registered AggregateParameter per column until
        ''' AggregateClauseReset sets this field back to Nothing.
        ''' </summary>
        Public ReadOnly Property MSID As AggregateParameter
            Get
                If _MSID_W Is Nothing Then
                    _MSID_W = TearOff.MSID
                End If
                Return _MSID_W
            End Get
        End Property
        Private _MSID_W As AggregateParameter = Nothing
        Public ReadOnly Property PlayerID As AggregateParameter
            Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
            End Get
        End Property
        Private _PlayerID_W As AggregateParameter = Nothing
        Public ReadOnly Property Control As AggregateParameter
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property
        Private _Control_W As AggregateParameter = Nothing
        Public ReadOnly Property Speed As AggregateParameter
            Get
                If _Speed_W Is Nothing Then
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property
        Private _Speed_W As AggregateParameter = Nothing
        Public ReadOnly Property Stamina As AggregateParameter
            Get
                If _Stamina_W Is Nothing Then
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property
        Private _Stamina_W As AggregateParameter = Nothing
        Public ReadOnly Property Serve As AggregateParameter
            Get
                If _Serve_W Is Nothing Then
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property
        Private _Serve_W As AggregateParameter = Nothing
        Public ReadOnly Property Warmup As AggregateParameter
            Get
                If _Warmup_W Is Nothing Then
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property
        Private _Warmup_W As AggregateParameter = Nothing
        Public ReadOnly Property Consistence As AggregateParameter
            Get
                If _Consistence_W Is Nothing Then
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property
        Private _Consistence_W As AggregateParameter = Nothing
        Public ReadOnly Property Netshot As AggregateParameter
            Get
                If _Netshot_W Is Nothing Then
                    _Netshot_W = TearOff.Netshot
                End If
                Return _Netshot_W
            End Get
        End Property
        Private _Netshot_W As AggregateParameter = Nothing
        Public ReadOnly Property Defensive As AggregateParameter
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property
        Private _Defensive_W As AggregateParameter = Nothing
        Public ReadOnly Property Performance As AggregateParameter
            Get
                If _Performance_W Is Nothing Then
                    _Performance_W = TearOff.Performance
                End If
                Return _Performance_W
            End Get
        End Property
        Private _Performance_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Must null the cached fields and flush the query together; otherwise cached parameters
        ''' would refer to aggregates no longer on the query.
        ''' </summary>
        Public Sub AggregateClauseReset()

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
            Me._entity.Query.FlushAggregateParameters()

        End Sub

        Private _entity As BusinessEntity
        Private _tearOff As TearOffAggregateParameter

        ''' <summary>
        ''' Each property read makes a new AggregateParameter for one column and registers it, so
        ''' two reads give two aggregates over that column.
        ''' </summary>
        Public Class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub


            Public ReadOnly Property MSID() As AggregateParameter
                Get
                    ' No operand is given here, unlike the where side; only the column name and a
                    ' fresh typed SQLiteParameter are passed.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSID, Parameters.MSID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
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


            Private _clause As AggregateClause
        End Class

    End Class
#End Region

    ''' <summary>
    ''' Adds nothing beyond the base behaviour; it is kept as an override point for subclasses.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()

    End Sub

    ''' <summary>
    ''' Dropping both clause objects means later Where or Aggregate reads build new ones, whose
    ''' caches start empty instead of pointing at parameters from before the flush.
    ''' </summary>
    Public Overrides Sub FlushData()
        Me._whereClause = Nothing
        Me._aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Names MSID as the database-generated key, which is why the insert statement leaves that
    ''' column out.
    ''' </summary>
    Public Overrides Function GetAutoKeyColumns() As String
        Return "MSID"
    End Function

    ''' <summary>
    ''' Loads through the base Query with "AND" as the conjunction; any where parameters already
    ''' registered still apply, so a full load expects none to be pending.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return MyBase.Query.Load("AND")
    End Function

    ''' <summary>
    ''' Filters on MSID through the cached Where.MSID parameter, then loads with "AND".
    ''' </summary>
    Public Overridable Function LoadByPrimaryKey(ByVal MSID As Int64) As Boolean

        ' Any other where parameters already on the query stay registered and are joined with AND,
        ' so they narrow this lookup too; a second call reuses the same parameter and only
        ' replaces its value.
        Where.MSID.Value = MSID

        Return Query.Load("AND")
    End Function


#Region "Parameters"
    ''' <summary>
    ''' Each property returns a new SQLiteParameter on every read, named to match the @ placeholders
    ''' in the command texts and typed for its column.
    ''' </summary>
    Protected Class Parameters

        Public Shared ReadOnly Property MSID As SQLiteParameter
            Get
                ' The name "@MSID" must match the placeholder text in the update and delete
                ' statements, or the value is not bound.
                Return New SQLiteParameter("@MSID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property PlayerID As SQLiteParameter
            Get
                Return New SQLiteParameter("@PlayerID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Control As SQLiteParameter
            Get
                ' Text column, so DbType.String; the other ten parameters are Int64, matching the
                ' GetLong/SetLong accessors used for them.
                Return New SQLiteParameter("@Control", DbType.String)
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

        Public Shared ReadOnly Property Netshot As SQLiteParameter
            Get
                Return New SQLiteParameter("@Netshot", DbType.Int64)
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

    End Class
#End Region

#Region "ColumnNames"
    ''' <summary>
    ''' Database column names, used as keys for row access in the property getters and setters and
    ''' as SourceColumn when binding command parameters.
    ''' </summary>
    Public Class ColumnNames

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
        ''' Translates a column name to its property name through a shared lookup table built on
        ''' first use; for example "Speed" returns "Speed".
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' The table is filled once and reused by later calls for the whole process.
            If ht Is Nothing Then

                ht = New Hashtable

                ht(MSID) = _MS.PropertyNames.MSID
                ht(PlayerID) = _MS.PropertyNames.PlayerID
                ht(Control) = _MS.PropertyNames.Control
                ht(Speed) = _MS.PropertyNames.Speed
                ht(Stamina) = _MS.PropertyNames.Stamina
                ht(Serve) = _MS.PropertyNames.Serve
                ht(Warmup) = _MS.PropertyNames.Warmup
                ht(Consistence) = _MS.PropertyNames.Consistence
                ht(Netshot) = _MS.PropertyNames.Netshot
                ht(Defensive) = _MS.PropertyNames.Defensive
                ht(Performance) = _MS.PropertyNames.Performance

            End If

            ' The Hashtable is case-sensitive and yields Nothing for an unknown key, so "speed" or
            ' a misspelt name returns Nothing rather than throwing.
            Return CType(ht(columnName), String)

        End Function

        ''' <summary>
        ''' Shared across all instances; it stays Nothing until the first ToPropertyName call.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing
    End Class
#End Region

#Region "PropertyNames"
    ''' <summary>
    ''' Property names of the typed accessors; each currently equals its column name, but the
    ''' mapping functions keep callers independent of that.
    ''' </summary>
    Public Class PropertyNames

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
        ''' Reverse of ColumnNames.ToPropertyName, built lazily into its own shared table; an
        ''' unknown or differently cased name yields Nothing.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = New Hashtable

                ht(MSID) = _MS.ColumnNames.MSID
                ht(PlayerID) = _MS.ColumnNames.PlayerID
                ht(Control) = _MS.ColumnNames.Control
                ht(Speed) = _MS.ColumnNames.Speed
                ht(Stamina) = _MS.ColumnNames.Stamina
                ht(Serve) = _MS.ColumnNames.Serve
                ht(Warmup) = _MS.ColumnNames.Warmup
                ht(Consistence) = _MS.ColumnNames.Consistence
                ht(Netshot) = _MS.ColumnNames.Netshot
                ht(Defensive) = _MS.ColumnNames.Defensive
                ht(Performance) = _MS.ColumnNames.Performance

            End If

            Return CType(ht(propertyName), String)

        End Function

        Shared Private ht As Hashtable = Nothing
    End Class
#End Region

#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the string-typed s_ properties, each the typed property name with an "s_" prefix,
    ''' for code that binds by property name.
    ''' </summary>
    Public Class StringPropertyNames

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

    End Class
#End Region

    ''' <summary>
    ''' Reads and writes the MSID column of the entity's current row through the base long
    ''' accessors; the key is normally filled by the database on insert.
    ''' </summary>
    Public Overridable Property MSID As Int64
        Get
            Return MyBase.GetLong(ColumnNames.MSID)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.MSID, Value)
        End Set
    End Property

    Public Overridable Property PlayerID As Int64
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.PlayerID, Value)
        End Set
    End Property

    ''' <summary>
    ''' The only String-typed property; it uses the base string accessors instead of
    ''' GetLong/SetLong.
    ''' </summary>
    Public Overridable Property Control As String
        Get
            Return MyBase.GetString(ColumnNames.Control)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Control, Value)
        End Set
    End Property

    Public Overridable Property Speed As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Speed)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Speed, Value)
        End Set
    End Property

    Public Overridable Property Stamina As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Stamina)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Stamina, Value)
        End Set
    End Property

    Public Overridable Property Serve As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Serve)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Serve, Value)
        End Set
    End Property

    Public Overridable Property Warmup As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Warmup)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Warmup, Value)
        End Set
    End Property

    Public Overridable Property Consistence As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Consistence)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Consistence, Value)
        End Set
    End Property

    Public Overridable Property Netshot As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Netshot)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Netshot, Value)
        End Set
    End Property

    Public Overridable Property Defensive As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Defensive)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Defensive, Value)
        End Set
    End Property

    Public Overridable Property Performance As Int64
        Get
            Return MyBase.GetLong(ColumnNames.Performance)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.Performance, Value)
        End Set
    End Property


    ''' <summary>
    ''' String view of MSID in which an empty string stands for a database null, which suits
    ''' text-box style binding.
    ''' </summary>
    Public Overridable Property s_MSID As String
        Get
            ' Checking for null first means a null column returns "" instead of reaching the long
            ' conversion.
            If Me.IsColumnNull(ColumnNames.MSID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.MSID)
            End If
        End Get
        Set(ByVal Value As String)
            ' In VB string comparison Nothing equals String.Empty, so assigning Nothing also sets
            ' the column to null.
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.MSID)
            Else
                ' The value from SetLongAsString is written through the overridable MSID setter,
                ' so a subclass override of MSID also runs for string assignments.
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
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.PlayerID)
            Else
                Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same null-as-empty rule as the numeric s_ properties, with string accessors; a real empty
    ''' string can therefore never be stored through s_Control, because it becomes null.
    ''' </summary>
    Public Overridable Property s_Control As String
        Get
            If Me.IsColumnNull(ColumnNames.Control) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Control)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.Control)
            Else
                ' Routed through the overridable Control setter, so subclass logic there also
                ' applies to string-based assignments.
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
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.Speed)
            Else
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
            If String.Empty = Value Then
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
            If String.Empty = Value Then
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
            If String.Empty = Value Then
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
            If String.Empty = Value Then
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
            If String.Empty = Value Then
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
            If String.Empty = Value Then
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
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.Performance)
            Else
                Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Backing field for Where; FlushData resets it to Nothing.
    ''' </summary>
    Private _whereClause As WhereClause
    ''' <summary>
    ''' One WhereClause per entity, created on first read; its cached parameters persist across
    ''' loads until WhereClauseReset or FlushData.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property

    Private _aggregateClause As AggregateClause
    ''' <summary>
    ''' Lazily creates one AggregateClause bound to this entity, reused until FlushData clears the
    ''' backing field.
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
    ''' Builds the insert command used when the base class saves a new row; values come from the row
    ''' through SourceColumn bindings rather than being set here.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand

        Dim cmd As SQLiteCommand = New SQLiteCommand
        cmd.CommandType = CommandType.Text
        ' MSID is left out of the column list because GetAutoKeyColumns names it as generated by
        ' the database.
        cmd.CommandText = "INSERT INTO [MS]([PlayerID],[Control],[Speed],[Stamina],[Serve],[Warmup],[Consistence],[Netshot],[Defensive],[Performance])VALUES(@PlayerID,@Control,@Speed,@Stamina,@Serve,@Warmup,@Consistence,@Netshot,@Defensive,@Performance)"

        ' The same parameter set serves insert and update, so any new column needs entries in both
        ' statement texts and in CreateParameters.
        CreateParameters(cmd)

        Return cmd

    End Function

    ''' <summary>
    ''' Builds the update command; all ten non-key columns are rewritten, and the row is chosen by
    ''' MSID.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand

        Dim cmd As SQLiteCommand = New SQLiteCommand
        cmd.CommandType = CommandType.Text
        ' Every column except MSID is assigned, so an update writes the whole row's current
        ' values, not only the ones that changed.
        cmd.CommandText = "UPDATE [MS] SET [PlayerID]=@PlayerID,[Control]=@Control,[Speed]=@Speed,[Stamina]=@Stamina,[Serve]=@Serve,[Warmup]=@Warmup,[Consistence]=@Consistence,[Netshot]=@Netshot,[Defensive]=@Defensive,[Performance]=@Performance WHERE [MSID]=@MSID"

        CreateParameters(cmd)

        Return cmd

    End Function

    Protected Overrides Function GetDeleteCommand() As IDbCommand

        Dim cmd As SQLiteCommand = New SQLiteCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM [MS]  WHERE [MSID]=@MSID"

        Dim p As SQLiteParameter
        ' Parameters.MSID yields a new instance, so this command owns its parameter and shares
        ' none with the insert or update command.
        p = cmd.Parameters.Add(Parameters.MSID)
        p.SourceColumn = ColumnNames.MSID
        p.SourceVersion = DataRowVersion.Current

        Return cmd

    End Function

    ''' <summary>
    ''' Adds one parameter per column, each bound to its data column by SourceColumn, so the adapter
    ''' fills values from each row when the command runs.
    ''' </summary>
    Private Sub CreateParameters(ByVal cmd As SQLiteCommand)

        Dim p As SQLiteParameter

        ' Each Parameters read creates a new SQLiteParameter, and Add returns it so the binding
        ' properties can be set on the instance now in this command.
        p = cmd.Parameters.Add(Parameters.MSID)
        p.SourceColumn = ColumnNames.MSID
        ' The Current row version is bound, so the values sent are those held in the row at save
        ' time, including edits not yet accepted.
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PlayerID)
        p.SourceColumn = ColumnNames.PlayerID
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Control)
        p.SourceColumn = ColumnNames.Control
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

        p = cmd.Parameters.Add(Parameters.Netshot)
        p.SourceColumn = ColumnNames.Netshot
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Defensive)
        p.SourceColumn = ColumnNames.Defensive
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Performance)
        p.SourceColumn = ColumnNames.Performance
        p.SourceVersion = DataRowVersion.Current

    End Sub

End Class
