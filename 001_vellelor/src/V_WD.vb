' Maps the SQLite source named V_WD onto a dOOdads entity. Typed properties read and write the
' current row's thirty columns through the SQLiteEntity base. Nested WhereClause and
' AggregateClause objects add filter and aggregate parameters to the entity's Query, which LoadAll
' then runs. Each clause hands out parameters through a tear-off that creates and registers a new
' parameter on every read, and it caches the first one per column. ColumnNames, Parameters and
' StringPropertyNames must stay in step with the properties, because every accessor looks up its
' column through them.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Every column accessor below works through the SQLiteEntity base by column name. This class adds
''' only typed wrappers, string wrappers and the query-building helpers.
''' </summary>
Public Class V_WD
    Inherits SQLiteEntity

    ''' <summary>
    ''' The constructor fixes both the query source and the mapping name to "V_WD", so a new
    ''' instance needs no further setup before Where, Aggregate or LoadAll are used.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "V_WD"
        Me.MappingName = "V_WD"
    End Sub

#Region "Where Clause"
    ''' <summary>
    ''' The clause keeps only a reference to the owning entity and a cache with one slot per column.
    ''' The parameters themselves are registered on the entity's Query, so resetting the clause must
    ''' touch both the cache and the query.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' The tear-off keeps no cache of its own. Every property read builds a fresh
        ''' WhereParameter with an Equal operand and appends it to the query. Reading TearOff.Speed
        ''' twice therefore adds two separate Speed conditions, which is how a caller puts more than
        ''' one condition on a single column.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' The stored clause is the only way the tear-off getters reach the entity. They read
            ''' the clause's private _entity field, which VB permits because this class is nested
            ''' inside WhereClause.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
	
	
            ''' <summary>
            ''' Builds an Equal condition on WDID, bound to a new Int64 parameter from
            ''' Parameters.WDID. It returns the very object it registered, so the caller sets the
            ''' value on what the getter hands back.
            ''' </summary>
            Public ReadOnly Property WDID() As WhereParameter
                Get
                    ' ColumnNames supplies the column text, Parameters supplies a newly created
                    ' typed SQLiteParameter, and Equal is the operand given at construction.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.WDID, Parameters.WDID, WhereParameter.Operand.Equal)
                    ' Registration happens inside the getter. Merely reading this property changes
                    ' the pending query, even if the caller ignores the returned object.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Each read appends another Equal condition on PlayerID1, bound to a fresh Int64
            ''' parameter. Two reads give two independent PlayerID1 conditions, and both stay
            ''' registered.
            ''' </summary>
            Public ReadOnly Property PlayerID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Follows the same pattern for PlayerID2: on every read a new Int64 Equal condition is
            ''' built, added to the entity's query and returned for the caller to fill in.
            ''' </summary>
            Public ReadOnly Property PlayerID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Control is a text column, so its condition is bound to a DbType.String parameter.
            ''' Like every tear-off property, it is added to the query as soon as it is read.
            ''' </summary>
            Public ReadOnly Property Control() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Adds an Equal condition on MixCountry with an Int64 parameter. Callers that want
            ''' exactly one such condition should use WhereClause.MixCountry, which caches the first
            ''' one.
            ''' </summary>
            Public ReadOnly Property MixCountry() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MixCountry, Parameters.MixCountry, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Speed gets a new Int64 Equal condition on each read. Two reads register two Speed
            ''' conditions, and both remain part of the query until the where parameters are
            ''' flushed.
            ''' </summary>
            Public ReadOnly Property Speed() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Speed, Parameters.Speed, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Registers a Stamina condition during the getter itself, using an Int64 parameter and
            ''' the Equal operand.
            ''' </summary>
            Public ReadOnly Property Stamina() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Stamina, Parameters.Stamina, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Serve follows the Int64 pattern: one new parameter and one new registered condition
            ''' per read.
            ''' </summary>
            Public ReadOnly Property Serve() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Serve, Parameters.Serve, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Warmup conditions are Int64-typed. Discarding the returned object does not undo the
            ''' registration made here.
            ''' </summary>
            Public ReadOnly Property Warmup() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Warmup, Parameters.Warmup, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Consistence is another Int64 column. Each read adds one more Equal condition to the
            ''' query.
            ''' </summary>
            Public ReadOnly Property Consistence() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Consistence, Parameters.Consistence, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Builds and registers an Int64 Equal condition on Netshot. Repeated reads accumulate
            ''' rather than replace.
            ''' </summary>
            Public ReadOnly Property Netshot() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Netshot, Parameters.Netshot, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Defensive uses an Int64 parameter. As with its neighbours, the condition is live in
            ''' the query once this getter returns.
            ''' </summary>
            Public ReadOnly Property Defensive() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Performance conditions are Int64-typed and appended on every read of this property.
            ''' </summary>
            Public ReadOnly Property Performance() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Performance, Parameters.Performance, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerName1 is a text column, so the condition is bound to a DbType.String
            ''' parameter. It still compares with Equal unless the caller changes the returned
            ''' object.
            ''' </summary>
            Public ReadOnly Property PlayerName1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID1 uses an Int64 parameter, matching the Long CountryID1 property further
            ''' down.
            ''' </summary>
            Public ReadOnly Property CountryID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryName1 is text: a String-typed parameter is created and the condition is
            ''' registered immediately.
            ''' </summary>
            Public ReadOnly Property CountryName1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryCode1 conditions are bound as DbType.String and added to the query on every
            ''' read.
            ''' </summary>
            Public ReadOnly Property CountryCode1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Gender1 is stored and filtered as a string, so its parameter is DbType.String.
            ''' </summary>
            Public ReadOnly Property Gender1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender1, Parameters.Gender1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Birthday1 is bound as DbType.String rather than a date type, which matches the
            ''' String Birthday1 property. Values passed in are therefore strings.
            ''' </summary>
            Public ReadOnly Property Birthday1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday1, Parameters.Birthday1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Injure1 is an Int64 column. Each read registers a new Equal condition for it.
            ''' </summary>
            Public ReadOnly Property Injure1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure1, Parameters.Injure1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Retire1 uses an Int64 parameter, and the condition is appended as soon as the
            ''' property is read.
            ''' </summary>
            Public ReadOnly Property Retire1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire1, Parameters.Retire1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerName2 mirrors PlayerName1: a text column with a DbType.String parameter and an
            ''' Equal operand.
            ''' </summary>
            Public ReadOnly Property PlayerName2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID2 mirrors CountryID1 with an Int64 parameter. Each read adds another
            ''' condition.
            ''' </summary>
            Public ReadOnly Property CountryID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryName2 is text, so the parameter is String-typed and the condition is
            ''' registered on read.
            ''' </summary>
            Public ReadOnly Property CountryName2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryCode2 conditions use DbType.String and accumulate with each read.
            ''' </summary>
            Public ReadOnly Property CountryCode2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Gender2 is filtered as a string, like Gender1.
            ''' </summary>
            Public ReadOnly Property Gender2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender2, Parameters.Gender2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Birthday2 is bound as DbType.String, the same as Birthday1, to match its String
            ''' property.
            ''' </summary>
            Public ReadOnly Property Birthday2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday2, Parameters.Birthday2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Injure2 uses an Int64 parameter. A new condition is appended per read.
            ''' </summary>
            Public ReadOnly Property Injure2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure2, Parameters.Injure2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Retire2 is Int64-typed and follows the same register-on-read pattern.
            ''' </summary>
            Public ReadOnly Property Retire2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire2, Parameters.Retire2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' EndParthner uses an Int64 parameter, and each read adds one more Equal condition to
            ''' the query.
            ''' </summary>
            Public ReadOnly Property EndParthner() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.EndParthner, Parameters.EndParthner, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

		
            ''' <summary>
            ''' This field is set only by the constructor. Every getter above dereferences it, so a
            ''' tear-off built with Nothing throws on its first property read.
            ''' </summary>
            Private _clause as WhereClause
        End Class
		
        ''' <summary>
        ''' Creates the tear-off once per clause and reuses it afterwards. Because the tear-off
        ''' holds no per-column state, sharing one instance does not change which parameters get
        ''' added.
        ''' </summary>
        Public ReadOnly Property [TearOff]() As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

        ''' <summary>
        ''' Stays set for the life of the clause; WhereClauseReset does not clear it. That makes no
        ''' difference, since the tear-off only refers back to this same clause.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter
#End Region	

        ''' <summary>
        ''' The first read registers one WDID condition through the tear-off and caches it. Later
        ''' reads return that same object, so Where.WDID can be read repeatedly while setting its
        ''' value without adding duplicates. After WhereClauseReset, the next read registers a fresh
        ''' one.
        ''' </summary>
        Public ReadOnly Property WDID() As WhereParameter 
            Get
                If _WDID_W Is Nothing Then
                    _WDID_W = TearOff.WDID
                End If
                Return _WDID_W
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached PlayerID1 condition, creating and registering it through TearOff only
        ''' when the slot is Nothing.
        ''' </summary>
        Public ReadOnly Property PlayerID1() As WhereParameter 
            Get
                If _PlayerID1_W Is Nothing Then
                    _PlayerID1_W = TearOff.PlayerID1
                End If
                Return _PlayerID1_W
            End Get
        End Property

        ''' <summary>
        ''' Caches the PlayerID2 condition on first read. Only one PlayerID2 condition enters the
        ''' query this way, however often it is read.
        ''' </summary>
        Public ReadOnly Property PlayerID2() As WhereParameter 
            Get
                If _PlayerID2_W Is Nothing Then
                    _PlayerID2_W = TearOff.PlayerID2
                End If
                Return _PlayerID2_W
            End Get
        End Property

        ''' <summary>
        ''' Lazily registers one Control condition, which is String-typed, and returns the same
        ''' instance afterwards.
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
        ''' The first read of MixCountry registers its condition; later reads reuse the slot until
        ''' the clause is reset.
        ''' </summary>
        Public ReadOnly Property MixCountry() As WhereParameter 
            Get
                If _MixCountry_W Is Nothing Then
                    _MixCountry_W = TearOff.MixCountry
                End If
                Return _MixCountry_W
            End Get
        End Property

        ''' <summary>
        ''' Yields a single cached Speed condition. Use TearOff.Speed instead when a second Speed
        ''' condition is needed.
        ''' </summary>
        Public ReadOnly Property Speed() As WhereParameter 
            Get
                If _Speed_W Is Nothing Then
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property

        ''' <summary>
        ''' Stamina condition, created on first access and then served from _Stamina_W.
        ''' </summary>
        Public ReadOnly Property Stamina() As WhereParameter 
            Get
                If _Stamina_W Is Nothing Then
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property

        ''' <summary>
        ''' Serve condition, registered once and cached in _Serve_W.
        ''' </summary>
        Public ReadOnly Property Serve() As WhereParameter 
            Get
                If _Serve_W Is Nothing Then
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property

        ''' <summary>
        ''' Warmup condition, cached after the first read so that repeated access does not grow the
        ''' query.
        ''' </summary>
        Public ReadOnly Property Warmup() As WhereParameter 
            Get
                If _Warmup_W Is Nothing Then
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property

        ''' <summary>
        ''' Consistence condition, created lazily through the tear-off and then reused.
        ''' </summary>
        Public ReadOnly Property Consistence() As WhereParameter 
            Get
                If _Consistence_W Is Nothing Then
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property

        ''' <summary>
        ''' Netshot condition, registered on first access only.
        ''' </summary>
        Public ReadOnly Property Netshot() As WhereParameter 
            Get
                If _Netshot_W Is Nothing Then
                    _Netshot_W = TearOff.Netshot
                End If
                Return _Netshot_W
            End Get
        End Property

        ''' <summary>
        ''' Defensive condition, cached per clause and cleared by WhereClauseReset.
        ''' </summary>
        Public ReadOnly Property Defensive() As WhereParameter 
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        ''' <summary>
        ''' Performance condition, created once and returned from the cache afterwards.
        ''' </summary>
        Public ReadOnly Property Performance() As WhereParameter 
            Get
                If _Performance_W Is Nothing Then
                    _Performance_W = TearOff.Performance
                End If
                Return _Performance_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName1 condition, String-typed, created on first read and then reused.
        ''' </summary>
        Public ReadOnly Property PlayerName1() As WhereParameter 
            Get
                If _PlayerName1_W Is Nothing Then
                    _PlayerName1_W = TearOff.PlayerName1
                End If
                Return _PlayerName1_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID1 condition, registered once per reset cycle.
        ''' </summary>
        Public ReadOnly Property CountryID1() As WhereParameter 
            Get
                If _CountryID1_W Is Nothing Then
                    _CountryID1_W = TearOff.CountryID1
                End If
                Return _CountryID1_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName1 condition, lazily created and cached in _CountryName1_W.
        ''' </summary>
        Public ReadOnly Property CountryName1() As WhereParameter 
            Get
                If _CountryName1_W Is Nothing Then
                    _CountryName1_W = TearOff.CountryName1
                End If
                Return _CountryName1_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode1 condition, created on first read only.
        ''' </summary>
        Public ReadOnly Property CountryCode1() As WhereParameter 
            Get
                If _CountryCode1_W Is Nothing Then
                    _CountryCode1_W = TearOff.CountryCode1
                End If
                Return _CountryCode1_W
            End Get
        End Property

        ''' <summary>
        ''' Gender1 condition, cached so that repeated reads do not duplicate it.
        ''' </summary>
        Public ReadOnly Property Gender1() As WhereParameter 
            Get
                If _Gender1_W Is Nothing Then
                    _Gender1_W = TearOff.Gender1
                End If
                Return _Gender1_W
            End Get
        End Property

        ''' <summary>
        ''' Birthday1 condition, bound as a string, created once and reused.
        ''' </summary>
        Public ReadOnly Property Birthday1() As WhereParameter 
            Get
                If _Birthday1_W Is Nothing Then
                    _Birthday1_W = TearOff.Birthday1
                End If
                Return _Birthday1_W
            End Get
        End Property

        ''' <summary>
        ''' Injure1 condition, registered on first access.
        ''' </summary>
        Public ReadOnly Property Injure1() As WhereParameter 
            Get
                If _Injure1_W Is Nothing Then
                    _Injure1_W = TearOff.Injure1
                End If
                Return _Injure1_W
            End Get
        End Property

        ''' <summary>
        ''' Retire1 condition, cached in _Retire1_W until the clause is reset.
        ''' </summary>
        Public ReadOnly Property Retire1() As WhereParameter 
            Get
                If _Retire1_W Is Nothing Then
                    _Retire1_W = TearOff.Retire1
                End If
                Return _Retire1_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName2 condition, created once per reset cycle.
        ''' </summary>
        Public ReadOnly Property PlayerName2() As WhereParameter 
            Get
                If _PlayerName2_W Is Nothing Then
                    _PlayerName2_W = TearOff.PlayerName2
                End If
                Return _PlayerName2_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID2 condition, lazily registered and then reused.
        ''' </summary>
        Public ReadOnly Property CountryID2() As WhereParameter 
            Get
                If _CountryID2_W Is Nothing Then
                    _CountryID2_W = TearOff.CountryID2
                End If
                Return _CountryID2_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName2 condition, cached after first read.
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
        ''' CountryCode2 condition, registered once and then served from the slot.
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
        ''' Gender2 condition, created lazily through TearOff.
        ''' </summary>
        Public ReadOnly Property Gender2() As WhereParameter 
            Get
                If _Gender2_W Is Nothing Then
                    _Gender2_W = TearOff.Gender2
                End If
                Return _Gender2_W
            End Get
        End Property

        ''' <summary>
        ''' Birthday2 condition, string-bound and cached.
        ''' </summary>
        Public ReadOnly Property Birthday2() As WhereParameter 
            Get
                If _Birthday2_W Is Nothing Then
                    _Birthday2_W = TearOff.Birthday2
                End If
                Return _Birthday2_W
            End Get
        End Property

        ''' <summary>
        ''' Injure2 condition, registered on first access only.
        ''' </summary>
        Public ReadOnly Property Injure2() As WhereParameter 
            Get
                If _Injure2_W Is Nothing Then
                    _Injure2_W = TearOff.Injure2
                End If
                Return _Injure2_W
            End Get
        End Property

        ''' <summary>
        ''' Retire2 condition, cached until WhereClauseReset.
        ''' </summary>
        Public ReadOnly Property Retire2() As WhereParameter 
            Get
                If _Retire2_W Is Nothing Then
                    _Retire2_W = TearOff.Retire2
                End If
                Return _Retire2_W
            End Get
        End Property

        ''' <summary>
        ''' EndParthner condition, created once and reused.
        ''' </summary>
        Public ReadOnly Property EndParthner() As WhereParameter 
            Get
                If _EndParthner_W Is Nothing Then
                    _EndParthner_W = TearOff.EndParthner
                End If
                Return _EndParthner_W
            End Get
        End Property

        ''' <summary>
        ''' There is one slot per column, and Nothing means the column has no cached condition yet.
        ''' Adding a column requires a new slot, a new cached property, and a matching line in
        ''' WhereClauseReset; otherwise a reset would leave that slot stale.
        ''' </summary>
        Private _WDID_W As WhereParameter = Nothing
        Private _PlayerID1_W As WhereParameter = Nothing
        Private _PlayerID2_W As WhereParameter = Nothing
        Private _Control_W As WhereParameter = Nothing
        Private _MixCountry_W As WhereParameter = Nothing
        Private _Speed_W As WhereParameter = Nothing
        Private _Stamina_W As WhereParameter = Nothing
        Private _Serve_W As WhereParameter = Nothing
        Private _Warmup_W As WhereParameter = Nothing
        Private _Consistence_W As WhereParameter = Nothing
        Private _Netshot_W As WhereParameter = Nothing
        Private _Defensive_W As WhereParameter = Nothing
        Private _Performance_W As WhereParameter = Nothing
        Private _PlayerName1_W As WhereParameter = Nothing
        Private _CountryID1_W As WhereParameter = Nothing
        Private _CountryName1_W As WhereParameter = Nothing
        Private _CountryCode1_W As WhereParameter = Nothing
        Private _Gender1_W As WhereParameter = Nothing
        Private _Birthday1_W As WhereParameter = Nothing
        Private _Injure1_W As WhereParameter = Nothing
        Private _Retire1_W As WhereParameter = Nothing
        Private _PlayerName2_W As WhereParameter = Nothing
        Private _CountryID2_W As WhereParameter = Nothing
        Private _CountryName2_W As WhereParameter = Nothing
        Private _CountryCode2_W As WhereParameter = Nothing
        Private _Gender2_W As WhereParameter = Nothing
        Private _Birthday2_W As WhereParameter = Nothing
        Private _Injure2_W As WhereParameter = Nothing
        Private _Retire2_W As WhereParameter = Nothing
        Private _EndParthner_W As WhereParameter = Nothing

        ''' <summary>
        ''' Clears every cached slot and then flushes the where parameters from the entity's query.
        ''' After this, the next read of any Where property creates and registers a new condition
        ''' instead of returning one from before the reset.
        ''' </summary>
        Public Sub WhereClauseReset()

        _WDID_W = Nothing
        _PlayerID1_W = Nothing
        _PlayerID2_W = Nothing
        _Control_W = Nothing
        _MixCountry_W = Nothing
        _Speed_W = Nothing
        _Stamina_W = Nothing
        _Serve_W = Nothing
        _Warmup_W = Nothing
        _Consistence_W = Nothing
        _Netshot_W = Nothing
        _Defensive_W = Nothing
        _Performance_W = Nothing
        _PlayerName1_W = Nothing
        _CountryID1_W = Nothing
        _CountryName1_W = Nothing
        _CountryCode1_W = Nothing
        _Gender1_W = Nothing
        _Birthday1_W = Nothing
        _Injure1_W = Nothing
        _Retire1_W = Nothing
        _PlayerName2_W = Nothing
        _CountryID2_W = Nothing
        _CountryName2_W = Nothing
        _CountryCode2_W = Nothing
        _Gender2_W = Nothing
        _Birthday2_W = Nothing
        _Injure2_W = Nothing
        _Retire2_W = Nothing
        _EndParthner_W = Nothing
            ' The flush comes after the slot clearing, and the two run together. Clearing only the
            ' slots would leave the earlier conditions in the query while Where properties began
            ' adding new ones beside them.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
        ''' <summary>
        ''' Where passes the V_WD instance itself, so every parameter this clause registers lands on
        ''' that entity's Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        Private _entity As BusinessEntity
    End Class	

    ''' <summary>
    ''' Creates the clause on first use. FlushData sets the backing field to Nothing, so the next
    ''' read after a flush builds a new clause with an empty cache.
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
    ''' Holds the current clause. A reference a caller kept from before FlushData still points at
    ''' the discarded clause.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing	
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Has the same structure as WhereClause, but with AggregateParameter. Parameters carry a
    ''' column name and a typed SQLiteParameter but no operand. They are registered through
    ''' AddAggregateParameter and cleared through FlushAggregateParameters.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
    ''' <summary>
    ''' Like the where tear-off, this class keeps no cache. Every property read builds a new
    ''' AggregateParameter and appends it to the entity's query.
    ''' </summary>
    Public class TearOffAggregateParameter

        ''' <summary>
        ''' The clause reference is how the getters reach the owning entity's query, through the
        ''' clause's private _entity field.
        ''' </summary>
        Public Sub New(ByVal clause As AggregateClause)
            Me._clause = clause
        End Sub
		
	
        ''' <summary>
        ''' Builds an aggregate entry for WDID with an Int64 parameter and registers it during the
        ''' getter. A second read registers a second WDID entry.
        ''' </summary>
        Public ReadOnly Property WDID() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDID, Parameters.WDID)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Adds a new PlayerID1 aggregate entry on every read, bound to an Int64 parameter.
        ''' </summary>
        Public ReadOnly Property PlayerID1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Adds a new PlayerID2 aggregate entry on every read, bound to an Int64 parameter.
        ''' </summary>
        Public ReadOnly Property PlayerID2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Control aggregates use a DbType.String parameter and are registered as soon as the
        ''' property is read.
        ''' </summary>
        Public ReadOnly Property Control() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Registers an Int64 MixCountry aggregate entry on each access.
        ''' </summary>
        Public ReadOnly Property MixCountry() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MixCountry, Parameters.MixCountry)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Registers an Int64 Speed aggregate entry on each access. Use Aggregate.Speed for a
        ''' single cached entry.
        ''' </summary>
        Public ReadOnly Property Speed() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Speed, Parameters.Speed)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Appends one Stamina aggregate entry per read.
        ''' </summary>
        Public ReadOnly Property Stamina() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stamina, Parameters.Stamina)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Appends one Serve aggregate entry per read.
        ''' </summary>
        Public ReadOnly Property Serve() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Serve, Parameters.Serve)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Appends one Warmup aggregate entry per read.
        ''' </summary>
        Public ReadOnly Property Warmup() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Warmup, Parameters.Warmup)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Appends one Consistence aggregate entry per read.
        ''' </summary>
        Public ReadOnly Property Consistence() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Consistence, Parameters.Consistence)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Appends one Netshot aggregate entry per read.
        ''' </summary>
        Public ReadOnly Property Netshot() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Netshot, Parameters.Netshot)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Appends one Defensive aggregate entry per read.
        ''' </summary>
        Public ReadOnly Property Defensive() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Defensive, Parameters.Defensive)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Appends one Performance aggregate entry per read.
        ''' </summary>
        Public ReadOnly Property Performance() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Performance, Parameters.Performance)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' PlayerName1 aggregate entries are bound as DbType.String.
        ''' </summary>
        Public ReadOnly Property PlayerName1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds an Int64 CountryID1 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property CountryID1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1, Parameters.CountryID1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds a String-typed CountryName1 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property CountryName1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1, Parameters.CountryName1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds a String-typed CountryCode1 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property CountryCode1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds a String-typed Gender1 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property Gender1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender1, Parameters.Gender1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Birthday1 aggregate entries are bound as strings, matching the column's String property.
        ''' </summary>
        Public ReadOnly Property Birthday1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Birthday1, Parameters.Birthday1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds an Int64 Injure1 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property Injure1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Injure1, Parameters.Injure1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds an Int64 Retire1 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property Retire1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Retire1, Parameters.Retire1)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds a String-typed PlayerName2 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property PlayerName2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds an Int64 CountryID2 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property CountryID2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds a String-typed CountryName2 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property CountryName2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2, Parameters.CountryName2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds a String-typed CountryCode2 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property CountryCode2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds a String-typed Gender2 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property Gender2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender2, Parameters.Gender2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Birthday2 aggregate entries are string-bound, like those for Birthday1.
        ''' </summary>
        Public ReadOnly Property Birthday2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Birthday2, Parameters.Birthday2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds an Int64 Injure2 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property Injure2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Injure2, Parameters.Injure2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds an Int64 Retire2 aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property Retire2() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Retire2, Parameters.Retire2)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

        ''' <summary>
        ''' Builds an Int64 EndParthner aggregate entry on each read.
        ''' </summary>
        Public ReadOnly Property EndParthner() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.EndParthner, Parameters.EndParthner)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

		
        ''' <summary>
        ''' This field is assigned only in the constructor. A tear-off created with Nothing fails on
        ''' its first property read.
        ''' </summary>
        Private _clause as AggregateClause
    End Class
	
    ''' <summary>
    ''' Creates one aggregate tear-off per clause. Because it holds no per-column state, reusing it
    ''' does not affect which entries are added.
    ''' </summary>
    Public ReadOnly Property [TearOff]() As TearOffAggregateParameter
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
        ''' The first read registers a single WDID aggregate entry; later reads return it from
        ''' _WDID_W without registering another. AggregateClauseReset empties the slot.
        ''' </summary>
        Public ReadOnly Property WDID() As AggregateParameter 
            Get
                If _WDID_W Is Nothing Then
                    _WDID_W = TearOff.WDID
                End If
                Return _WDID_W
            End Get
        End Property

        ''' <summary>
        ''' Cached PlayerID1 aggregate entry, created through TearOff only when the slot is Nothing.
        ''' </summary>
        Public ReadOnly Property PlayerID1() As AggregateParameter 
            Get
                If _PlayerID1_W Is Nothing Then
                    _PlayerID1_W = TearOff.PlayerID1
                End If
                Return _PlayerID1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached PlayerID2 aggregate entry, registered once per reset cycle.
        ''' </summary>
        Public ReadOnly Property PlayerID2() As AggregateParameter 
            Get
                If _PlayerID2_W Is Nothing Then
                    _PlayerID2_W = TearOff.PlayerID2
                End If
                Return _PlayerID2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Control aggregate entry, String-typed, created on first access.
        ''' </summary>
        Public ReadOnly Property Control() As AggregateParameter 
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property

        ''' <summary>
        ''' Cached MixCountry aggregate entry.
        ''' </summary>
        Public ReadOnly Property MixCountry() As AggregateParameter 
            Get
                If _MixCountry_W Is Nothing Then
                    _MixCountry_W = TearOff.MixCountry
                End If
                Return _MixCountry_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Speed aggregate entry. Repeated reads do not add duplicates.
        ''' </summary>
        Public ReadOnly Property Speed() As AggregateParameter 
            Get
                If _Speed_W Is Nothing Then
                    _Speed_W = TearOff.Speed
                End If
                Return _Speed_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Stamina aggregate entry.
        ''' </summary>
        Public ReadOnly Property Stamina() As AggregateParameter 
            Get
                If _Stamina_W Is Nothing Then
                    _Stamina_W = TearOff.Stamina
                End If
                Return _Stamina_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Serve aggregate entry.
        ''' </summary>
        Public ReadOnly Property Serve() As AggregateParameter 
            Get
                If _Serve_W Is Nothing Then
                    _Serve_W = TearOff.Serve
                End If
                Return _Serve_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Warmup aggregate entry.
        ''' </summary>
        Public ReadOnly Property Warmup() As AggregateParameter 
            Get
                If _Warmup_W Is Nothing Then
                    _Warmup_W = TearOff.Warmup
                End If
                Return _Warmup_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Consistence aggregate entry.
        ''' </summary>
        Public ReadOnly Property Consistence() As AggregateParameter 
            Get
                If _Consistence_W Is Nothing Then
                    _Consistence_W = TearOff.Consistence
                End If
                Return _Consistence_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Netshot aggregate entry.
        ''' </summary>
        Public ReadOnly Property Netshot() As AggregateParameter 
            Get
                If _Netshot_W Is Nothing Then
                    _Netshot_W = TearOff.Netshot
                End If
                Return _Netshot_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Defensive aggregate entry.
        ''' </summary>
        Public ReadOnly Property Defensive() As AggregateParameter 
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Performance aggregate entry.
        ''' </summary>
        Public ReadOnly Property Performance() As AggregateParameter 
            Get
                If _Performance_W Is Nothing Then
                    _Performance_W = TearOff.Performance
                End If
                Return _Performance_W
            End Get
        End Property

        ''' <summary>
        ''' Cached PlayerName1 aggregate entry, string-bound.
        ''' </summary>
        Public ReadOnly Property PlayerName1() As AggregateParameter 
            Get
                If _PlayerName1_W Is Nothing Then
                    _PlayerName1_W = TearOff.PlayerName1
                End If
                Return _PlayerName1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached CountryID1 aggregate entry.
        ''' </summary>
        Public ReadOnly Property CountryID1() As AggregateParameter 
            Get
                If _CountryID1_W Is Nothing Then
                    _CountryID1_W = TearOff.CountryID1
                End If
                Return _CountryID1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached CountryName1 aggregate entry.
        ''' </summary>
        Public ReadOnly Property CountryName1() As AggregateParameter 
            Get
                If _CountryName1_W Is Nothing Then
                    _CountryName1_W = TearOff.CountryName1
                End If
                Return _CountryName1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached CountryCode1 aggregate entry.
        ''' </summary>
        Public ReadOnly Property CountryCode1() As AggregateParameter 
            Get
                If _CountryCode1_W Is Nothing Then
                    _CountryCode1_W = TearOff.CountryCode1
                End If
                Return _CountryCode1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Gender1 aggregate entry.
        ''' </summary>
        Public ReadOnly Property Gender1() As AggregateParameter 
            Get
                If _Gender1_W Is Nothing Then
                    _Gender1_W = TearOff.Gender1
                End If
                Return _Gender1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Birthday1 aggregate entry, string-bound.
        ''' </summary>
        Public ReadOnly Property Birthday1() As AggregateParameter 
            Get
                If _Birthday1_W Is Nothing Then
                    _Birthday1_W = TearOff.Birthday1
                End If
                Return _Birthday1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Injure1 aggregate entry.
        ''' </summary>
        Public ReadOnly Property Injure1() As AggregateParameter 
            Get
                If _Injure1_W Is Nothing Then
                    _Injure1_W = TearOff.Injure1
                End If
                Return _Injure1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Retire1 aggregate entry.
        ''' </summary>
        Public ReadOnly Property Retire1() As AggregateParameter 
            Get
                If _Retire1_W Is Nothing Then
                    _Retire1_W = TearOff.Retire1
                End If
                Return _Retire1_W
            End Get
        End Property

        ''' <summary>
        ''' Cached PlayerName2 aggregate entry.
        ''' </summary>
        Public ReadOnly Property PlayerName2() As AggregateParameter 
            Get
                If _PlayerName2_W Is Nothing Then
                    _PlayerName2_W = TearOff.PlayerName2
                End If
                Return _PlayerName2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached CountryID2 aggregate entry.
        ''' </summary>
        Public ReadOnly Property CountryID2() As AggregateParameter 
            Get
                If _CountryID2_W Is Nothing Then
                    _CountryID2_W = TearOff.CountryID2
                End If
                Return _CountryID2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached CountryName2 aggregate entry.
        ''' </summary>
        Public ReadOnly Property CountryName2() As AggregateParameter 
            Get
                If _CountryName2_W Is Nothing Then
                    _CountryName2_W = TearOff.CountryName2
                End If
                Return _CountryName2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached CountryCode2 aggregate entry.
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
        ''' Cached Gender2 aggregate entry.
        ''' </summary>
        Public ReadOnly Property Gender2() As AggregateParameter 
            Get
                If _Gender2_W Is Nothing Then
                    _Gender2_W = TearOff.Gender2
                End If
                Return _Gender2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Birthday2 aggregate entry.
        ''' </summary>
        Public ReadOnly Property Birthday2() As AggregateParameter 
            Get
                If _Birthday2_W Is Nothing Then
                    _Birthday2_W = TearOff.Birthday2
                End If
                Return _Birthday2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Injure2 aggregate entry.
        ''' </summary>
        Public ReadOnly Property Injure2() As AggregateParameter 
            Get
                If _Injure2_W Is Nothing Then
                    _Injure2_W = TearOff.Injure2
                End If
                Return _Injure2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached Retire2 aggregate entry.
        ''' </summary>
        Public ReadOnly Property Retire2() As AggregateParameter 
            Get
                If _Retire2_W Is Nothing Then
                    _Retire2_W = TearOff.Retire2
                End If
                Return _Retire2_W
            End Get
        End Property

        ''' <summary>
        ''' Cached EndParthner aggregate entry.
        ''' </summary>
        Public ReadOnly Property EndParthner() As AggregateParameter 
            Get
                If _EndParthner_W Is Nothing Then
                    _EndParthner_W = TearOff.EndParthner
                End If
                Return _EndParthner_W
            End Get
        End Property

        ''' <summary>
        ''' There is one slot per column, and Nothing means no cached aggregate entry yet. These
        ''' names repeat those in WhereClause but are separate fields of a separate class, so
        ''' resetting one clause leaves the other untouched.
        ''' </summary>
        Private _WDID_W As AggregateParameter = Nothing
        Private _PlayerID1_W As AggregateParameter = Nothing
        Private _PlayerID2_W As AggregateParameter = Nothing
        Private _Control_W As AggregateParameter = Nothing
        Private _MixCountry_W As AggregateParameter = Nothing
        Private _Speed_W As AggregateParameter = Nothing
        Private _Stamina_W As AggregateParameter = Nothing
        Private _Serve_W As AggregateParameter = Nothing
        Private _Warmup_W As AggregateParameter = Nothing
        Private _Consistence_W As AggregateParameter = Nothing
        Private _Netshot_W As AggregateParameter = Nothing
        Private _Defensive_W As AggregateParameter = Nothing
        Private _Performance_W As AggregateParameter = Nothing
        Private _PlayerName1_W As AggregateParameter = Nothing
        Private _CountryID1_W As AggregateParameter = Nothing
        Private _CountryName1_W As AggregateParameter = Nothing
        Private _CountryCode1_W As AggregateParameter = Nothing
        Private _Gender1_W As AggregateParameter = Nothing
        Private _Birthday1_W As AggregateParameter = Nothing
        Private _Injure1_W As AggregateParameter = Nothing
        Private _Retire1_W As AggregateParameter = Nothing
        Private _PlayerName2_W As AggregateParameter = Nothing
        Private _CountryID2_W As AggregateParameter = Nothing
        Private _CountryName2_W As AggregateParameter = Nothing
        Private _CountryCode2_W As AggregateParameter = Nothing
        Private _Gender2_W As AggregateParameter = Nothing
        Private _Birthday2_W As AggregateParameter = Nothing
        Private _Injure2_W As AggregateParameter = Nothing
        Private _Retire2_W As AggregateParameter = Nothing
        Private _EndParthner_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Empties every aggregate slot and then flushes the aggregate parameters from the query.
        ''' The next Aggregate property read then registers a fresh entry rather than returning one
        ''' from before the reset.
        ''' </summary>
        Public Sub AggregateClauseReset()

        _WDID_W = Nothing
        _PlayerID1_W = Nothing
        _PlayerID2_W = Nothing
        _Control_W = Nothing
        _MixCountry_W = Nothing
        _Speed_W = Nothing
        _Stamina_W = Nothing
        _Serve_W = Nothing
        _Warmup_W = Nothing
        _Consistence_W = Nothing
        _Netshot_W = Nothing
        _Defensive_W = Nothing
        _Performance_W = Nothing
        _PlayerName1_W = Nothing
        _CountryID1_W = Nothing
        _CountryName1_W = Nothing
        _CountryCode1_W = Nothing
        _Gender1_W = Nothing
        _Birthday1_W = Nothing
        _Injure1_W = Nothing
        _Retire1_W = Nothing
        _PlayerName2_W = Nothing
        _CountryID2_W = Nothing
        _CountryName2_W = Nothing
        _CountryCode2_W = Nothing
        _Gender2_W = Nothing
        _Birthday2_W = Nothing
        _Injure2_W = Nothing
        _Retire2_W = Nothing
        _EndParthner_W = Nothing
            ' Flushing the query after clearing the slots keeps the cache and the query in
            ' agreement. Clearing only the slots would let new entries pile up next to the old
            ' ones.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
	
        ''' <summary>
        ''' Aggregate passes Me, so this clause's entries are added to the same Query that the Where
        ''' clause uses.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        Private _entity As BusinessEntity
    End Class	

    ''' <summary>
    ''' Builds the aggregate clause lazily. After FlushData clears the field, the next read creates
    ''' a new clause with empty slots.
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
    ''' Current aggregate clause, or Nothing until first use and after FlushData.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing	
#End Region	

	''' <summary>
	''' Adds nothing beyond the base call and leaves an override point for subclasses.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
			
	End Sub
	
	''' <summary>
	''' Drops both clause objects before the base flush instead of resetting them. Their cached
	''' slots are discarded with them, and the next Where or Aggregate read starts from a fresh
	''' clause.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Calls Query.Load with "AND" and returns its Boolean result. Nothing here flushes the where
	''' parameters, so conditions already registered on this Query are still present when it runs.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return MyBase.Query.Load("AND")
		
	End Function

    ''' <summary>
    ''' WDID is read and written as a Long through GetLong/SetLong keyed by the column constant. To
    ''' see a NULL column as an empty value instead, read s_WDID.
    ''' </summary>
    Public Overridable Property WDID As Long
        Get
            Return MyBase.GetLong(ColumnNames.WDID)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.WDID, value)
        End Set
    End Property


    ''' <summary>
    ''' PlayerID1 is a Long column accessed through the base getters and setters by column name.
    ''' </summary>
    Public Overridable Property PlayerID1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID1)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.PlayerID1, value)
        End Set
    End Property


    ''' <summary>
    ''' PlayerID2 is a Long column, with the same accessor pattern as PlayerID1.
    ''' </summary>
    Public Overridable Property PlayerID2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID2)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.PlayerID2, value)
        End Set
    End Property


    ''' <summary>
    ''' Control is one of the String columns; GetString and SetString handle it by name.
    ''' </summary>
    Public Overridable Property Control As String
        Get
            Return MyBase.GetString(ColumnNames.Control)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.Control, value)
        End Set
    End Property


    ''' <summary>
    ''' MixCountry is a Long column. Its s_ wrapper maps NULL to an empty string.
    ''' </summary>
    Public Overridable Property MixCountry As Long
        Get
            Return MyBase.GetLong(ColumnNames.MixCountry)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.MixCountry, value)
        End Set
    End Property


    ''' <summary>
    ''' Speed is a Long column. It is overridable, and the s_Speed setter assigns through this
    ''' property, so an override also sees values set as text.
    ''' </summary>
    Public Overridable Property Speed As Long
        Get
            Return MyBase.GetLong(ColumnNames.Speed)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Speed, value)
        End Set
    End Property


    ''' <summary>
    ''' Stamina is a Long column accessed by column name.
    ''' </summary>
    Public Overridable Property Stamina As Long
        Get
            Return MyBase.GetLong(ColumnNames.Stamina)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Stamina, value)
        End Set
    End Property


    ''' <summary>
    ''' Serve is a Long column accessed by column name.
    ''' </summary>
    Public Overridable Property Serve As Long
        Get
            Return MyBase.GetLong(ColumnNames.Serve)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Serve, value)
        End Set
    End Property


    ''' <summary>
    ''' Warmup is a Long column accessed by column name.
    ''' </summary>
    Public Overridable Property Warmup As Long
        Get
            Return MyBase.GetLong(ColumnNames.Warmup)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Warmup, value)
        End Set
    End Property


    ''' <summary>
    ''' Consistence is a Long column accessed by column name.
    ''' </summary>
    Public Overridable Property Consistence As Long
        Get
            Return MyBase.GetLong(ColumnNames.Consistence)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Consistence, value)
        End Set
    End Property


    ''' <summary>
    ''' Netshot is a Long column accessed by column name.
    ''' </summary>
    Public Overridable Property Netshot As Long
        Get
            Return MyBase.GetLong(ColumnNames.Netshot)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Netshot, value)
        End Set
    End Property


    ''' <summary>
    ''' Defensive is a Long column accessed by column name.
    ''' </summary>
    Public Overridable Property Defensive As Long
        Get
            Return MyBase.GetLong(ColumnNames.Defensive)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Defensive, value)
        End Set
    End Property


    ''' <summary>
    ''' Performance is a Long column accessed by column name.
    ''' </summary>
    Public Overridable Property Performance As Long
        Get
            Return MyBase.GetLong(ColumnNames.Performance)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Performance, value)
        End Set
    End Property


    ''' <summary>
    ''' PlayerName1 is a String column read and written through GetString and SetString.
    ''' </summary>
    Public Overridable Property PlayerName1 As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName1)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.PlayerName1, value)
        End Set
    End Property


    ''' <summary>
    ''' CountryID1 is a Long column.
    ''' </summary>
    Public Overridable Property CountryID1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID1)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.CountryID1, value)
        End Set
    End Property


    ''' <summary>
    ''' CountryName1 is a String column.
    ''' </summary>
    Public Overridable Property CountryName1 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName1)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.CountryName1, value)
        End Set
    End Property


    ''' <summary>
    ''' CountryCode1 is a String column.
    ''' </summary>
    Public Overridable Property CountryCode1 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode1)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.CountryCode1, value)
        End Set
    End Property


    ''' <summary>
    ''' Gender1 is a String column.
    ''' </summary>
    Public Overridable Property Gender1 As String
        Get
            Return MyBase.GetString(ColumnNames.Gender1)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.Gender1, value)
        End Set
    End Property


    ''' <summary>
    ''' Birthday1 is held as a String, not a date. Any date handling is left to callers.
    ''' </summary>
    Public Overridable Property Birthday1 As String
        Get
            Return MyBase.GetString(ColumnNames.Birthday1)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.Birthday1, value)
        End Set
    End Property


    ''' <summary>
    ''' Injure1 is a Long column.
    ''' </summary>
    Public Overridable Property Injure1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.Injure1)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Injure1, value)
        End Set
    End Property


    ''' <summary>
    ''' Retire1 is a Long column.
    ''' </summary>
    Public Overridable Property Retire1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.Retire1)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Retire1, value)
        End Set
    End Property


    ''' <summary>
    ''' PlayerName2 is a String column, mirroring PlayerName1.
    ''' </summary>
    Public Overridable Property PlayerName2 As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName2)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.PlayerName2, value)
        End Set
    End Property


    ''' <summary>
    ''' CountryID2 is a Long column.
    ''' </summary>
    Public Overridable Property CountryID2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID2)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.CountryID2, value)
        End Set
    End Property


    ''' <summary>
    ''' CountryName2 is a String column.
    ''' </summary>
    Public Overridable Property CountryName2 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName2)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.CountryName2, value)
        End Set
    End Property


    ''' <summary>
    ''' CountryCode2 is a String column.
    ''' </summary>
    Public Overridable Property CountryCode2 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode2)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.CountryCode2, value)
        End Set
    End Property


    ''' <summary>
    ''' Gender2 is a String column.
    ''' </summary>
    Public Overridable Property Gender2 As String
        Get
            Return MyBase.GetString(ColumnNames.Gender2)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.Gender2, value)
        End Set
    End Property


    ''' <summary>
    ''' Birthday2 is held as a String, like Birthday1.
    ''' </summary>
    Public Overridable Property Birthday2 As String
        Get
            Return MyBase.GetString(ColumnNames.Birthday2)
        End Get
        Set(value As String)
            MyBase.SetString(ColumnNames.Birthday2, value)
        End Set
    End Property


    ''' <summary>
    ''' Injure2 is a Long column.
    ''' </summary>
    Public Overridable Property Injure2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.Injure2)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Injure2, value)
        End Set
    End Property


    ''' <summary>
    ''' Retire2 is a Long column.
    ''' </summary>
    Public Overridable Property Retire2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.Retire2)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.Retire2, value)
        End Set
    End Property


    ''' <summary>
    ''' EndParthner is a Long column.
    ''' </summary>
    Public Overridable Property EndParthner As Long
        Get
            Return MyBase.GetLong(ColumnNames.EndParthner)
        End Get
        Set(value As Long)
            MyBase.SetLong(ColumnNames.EndParthner, value)
        End Set
    End Property

    ''' <summary>
    ''' This is the text view of WDID. A NULL column reads as an empty string; otherwise the base
    ''' formats the Long. On write, an empty string sets the column to NULL. Any other text goes
    ''' through SetLongAsString, and the result is assigned via the WDID property. For example, ""
    ''' stores NULL and then reads back as "".
    ''' </summary>
    Public Overridable Property s_WDID As String
        Get
            If Me.IsColumnNull(ColumnNames.WDID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.WDID)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            ' VB's string equality treats Nothing as equal to String.Empty, so assigning Nothing
            ' also takes this branch and nulls the column.
            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.WDID)
            Else
                Me.WDID = MyBase.SetLongAsString(ColumnNames.WDID, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_PlayerID1 maps NULL to "" on read. On write, "" or Nothing sets NULL, and other text is
    ''' converted by SetLongAsString and stored through PlayerID1.
    ''' </summary>
    Public Overridable Property s_PlayerID1 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.PlayerID1)
            Else
                Me.PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_PlayerID2 follows the same NULL-to-empty and empty-to-NULL rules, converting other text
    ''' through SetLongAsString.
    ''' </summary>
    Public Overridable Property s_PlayerID2 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.PlayerID2)
            Else
                Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' For the String column Control, the wrapper still turns "" into NULL. An empty Control can
    ''' therefore only be written through the typed Control property, never through s_Control.
    ''' </summary>
    Public Overridable Property s_Control As String
        Get
            If Me.IsColumnNull(ColumnNames.Control) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Control)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Control)
            Else
                Me.Control = MyBase.SetStringAsString(ColumnNames.Control, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_MixCountry returns "" for NULL. Writing "" nulls the column, and other text becomes a Long
    ''' through SetLongAsString.
    ''' </summary>
    Public Overridable Property s_MixCountry As String
        Get
            If Me.IsColumnNull(ColumnNames.MixCountry) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.MixCountry)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.MixCountry)
            Else
                Me.MixCountry = MyBase.SetLongAsString(ColumnNames.MixCountry, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Speed: "" on a NULL column. Writing "" or Nothing stores NULL, and any other string is
    ''' converted and assigned via Speed.
    ''' </summary>
    Public Overridable Property s_Speed As String
        Get
            If Me.IsColumnNull(ColumnNames.Speed) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Speed)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Speed)
            Else
                Me.Speed = MyBase.SetLongAsString(ColumnNames.Speed, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Stamina applies the same NULL and empty mapping and converts through SetLongAsString.
    ''' </summary>
    Public Overridable Property s_Stamina As String
        Get
            If Me.IsColumnNull(ColumnNames.Stamina) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Stamina)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Stamina)
            Else
                Me.Stamina = MyBase.SetLongAsString(ColumnNames.Stamina, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Serve reads NULL as "", nulls the column on empty input, and otherwise stores the
    ''' converted Long via Serve.
    ''' </summary>
    Public Overridable Property s_Serve As String
        Get
            If Me.IsColumnNull(ColumnNames.Serve) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Serve)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Serve)
            Else
                Me.Serve = MyBase.SetLongAsString(ColumnNames.Serve, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Warmup is the text wrapper for the Long Warmup column, using the same empty and NULL rule.
    ''' </summary>
    Public Overridable Property s_Warmup As String
        Get
            If Me.IsColumnNull(ColumnNames.Warmup) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Warmup)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Warmup)
            Else
                Me.Warmup = MyBase.SetLongAsString(ColumnNames.Warmup, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Consistence is the text wrapper for Consistence. Empty input sets NULL.
    ''' </summary>
    Public Overridable Property s_Consistence As String
        Get
            If Me.IsColumnNull(ColumnNames.Consistence) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Consistence)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Consistence)
            Else
                Me.Consistence = MyBase.SetLongAsString(ColumnNames.Consistence, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Netshot is the text wrapper for Netshot. Empty input sets NULL.
    ''' </summary>
    Public Overridable Property s_Netshot As String
        Get
            If Me.IsColumnNull(ColumnNames.Netshot) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Netshot)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Netshot)
            Else
                Me.Netshot = MyBase.SetLongAsString(ColumnNames.Netshot, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Defensive is the text wrapper for Defensive. Empty input sets NULL.
    ''' </summary>
    Public Overridable Property s_Defensive As String
        Get
            If Me.IsColumnNull(ColumnNames.Defensive) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Defensive)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Defensive)
            Else
                Me.Defensive = MyBase.SetLongAsString(ColumnNames.Defensive, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Performance is the text wrapper for Performance. Empty input sets NULL.
    ''' </summary>
    Public Overridable Property s_Performance As String
        Get
            If Me.IsColumnNull(ColumnNames.Performance) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Performance)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Performance)
            Else
                Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_PlayerName1 reads NULL as "". Writing "" stores NULL rather than an empty name, and other
    ''' text passes through SetStringAsString into PlayerName1.
    ''' </summary>
    Public Overridable Property s_PlayerName1 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.PlayerName1)
            Else
                Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryID1 maps NULL and "" to each other and converts other text to a Long.
    ''' </summary>
    Public Overridable Property s_CountryID1 As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryID1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.CountryID1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.CountryID1)
            Else
                Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryName1 maps an empty string to NULL and NULL back to an empty string.
    ''' </summary>
    Public Overridable Property s_CountryName1 As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryName1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryName1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.CountryName1)
            Else
                Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryCode1 follows the same empty and NULL round trip as the other String wrappers.
    ''' </summary>
    Public Overridable Property s_CountryCode1 As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryCode1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.CountryCode1)
            Else
                Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Gender1 stores NULL for "" and reads NULL back as "".
    ''' </summary>
    Public Overridable Property s_Gender1 As String
        Get
            If Me.IsColumnNull(ColumnNames.Gender1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Gender1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Gender1)
            Else
                Me.Gender1 = MyBase.SetStringAsString(ColumnNames.Gender1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Birthday1 passes text through SetStringAsString unchanged in type. Only the empty string
    ''' is treated specially, becoming NULL.
    ''' </summary>
    Public Overridable Property s_Birthday1 As String
        Get
            If Me.IsColumnNull(ColumnNames.Birthday1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Birthday1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Birthday1)
            Else
                Me.Birthday1 = MyBase.SetStringAsString(ColumnNames.Birthday1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Injure1 is the Long wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_Injure1 As String
        Get
            If Me.IsColumnNull(ColumnNames.Injure1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Injure1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Injure1)
            Else
                Me.Injure1 = MyBase.SetLongAsString(ColumnNames.Injure1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Retire1 is the Long wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_Retire1 As String
        Get
            If Me.IsColumnNull(ColumnNames.Retire1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Retire1)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Retire1)
            Else
                Me.Retire1 = MyBase.SetLongAsString(ColumnNames.Retire1, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_PlayerName2 maps NULL and "" to each other, like s_PlayerName1.
    ''' </summary>
    Public Overridable Property s_PlayerName2 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName2) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.PlayerName2)
            Else
                Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryID2 is the Long wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_CountryID2 As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryID2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.CountryID2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.CountryID2)
            Else
                Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryName2 is the String wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_CountryName2 As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryName2) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryName2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.CountryName2)
            Else
                Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryCode2 is the String wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_CountryCode2 As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryCode2) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.CountryCode2)
            Else
                Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Gender2 is the String wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_Gender2 As String
        Get
            If Me.IsColumnNull(ColumnNames.Gender2) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Gender2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Gender2)
            Else
                Me.Gender2 = MyBase.SetStringAsString(ColumnNames.Gender2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Birthday2 is the String wrapper; "" becomes NULL, and NULL reads as "".
    ''' </summary>
    Public Overridable Property s_Birthday2 As String
        Get
            If Me.IsColumnNull(ColumnNames.Birthday2) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Birthday2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Birthday2)
            Else
                Me.Birthday2 = MyBase.SetStringAsString(ColumnNames.Birthday2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Injure2 is the Long wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_Injure2 As String
        Get
            If Me.IsColumnNull(ColumnNames.Injure2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Injure2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Injure2)
            Else
                Me.Injure2 = MyBase.SetLongAsString(ColumnNames.Injure2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Retire2 is the Long wrapper; "" becomes NULL.
    ''' </summary>
    Public Overridable Property s_Retire2 As String
        Get
            If Me.IsColumnNull(ColumnNames.Retire2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Retire2)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.Retire2)
            Else
                Me.Retire2 = MyBase.SetLongAsString(ColumnNames.Retire2, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_EndParthner is the Long wrapper; "" becomes NULL, and other text is converted and stored
    ''' via EndParthner.
    ''' </summary>
    Public Overridable Property s_EndParthner As String
        Get
            If Me.IsColumnNull(ColumnNames.EndParthner) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.EndParthner)
            End If
        End Get
        Set(value As String)
            Dim checkValue As String = value

            If String.Empty = checkValue Then
                Me.SetColumnNull(ColumnNames.EndParthner)
            Else
                Me.EndParthner = MyBase.SetLongAsString(ColumnNames.EndParthner, value)
            End If
        End Set
    End Property

    
    ''' <summary>
    ''' Supplies no insert command. The update and delete overrides below return Nothing as well, so
    ''' this class provides no statements for writing rows back.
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
	
    ''' <summary>
    ''' Each property builds a new SQLiteParameter on every read, named with the column constant and
    ''' typed Int64 or String. Fresh instances mean that two conditions on the same column never
    ''' share a parameter object.
    ''' </summary>
    Protected Class Parameters

        ''' <summary>
        ''' Maps to V_WD.WDID
        ''' </summary>
        Public Shared ReadOnly Property WDID() As SQLiteParameter
            Get
                ' Int64 here matches the Long WDID property and its GetLong/SetLong accessors.
                Return New SQLiteParameter(ColumnNames.WDID, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.PlayerID1
        ''' </summary>
        Public Shared ReadOnly Property PlayerID1() As SQLiteParameter
            Get
                ' Int64 for PlayerID1.
                Return New SQLiteParameter(ColumnNames.PlayerID1, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.PlayerID2
        ''' </summary>
        Public Shared ReadOnly Property PlayerID2() As SQLiteParameter
            Get
                ' Int64 for PlayerID2.
                Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Control
        ''' </summary>
        Public Shared ReadOnly Property Control() As SQLiteParameter
            Get
                ' DbType.String for Control, matching its String property.
                Return New SQLiteParameter(ColumnNames.Control, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.MixCountry
        ''' </summary>
        Public Shared ReadOnly Property MixCountry() As SQLiteParameter
            Get
                ' Int64 for MixCountry.
                Return New SQLiteParameter(ColumnNames.MixCountry, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Speed
        ''' </summary>
        Public Shared ReadOnly Property Speed() As SQLiteParameter
            Get
                ' Int64 for Speed.
                Return New SQLiteParameter(ColumnNames.Speed, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Stamina
        ''' </summary>
        Public Shared ReadOnly Property Stamina() As SQLiteParameter
            Get
                ' Int64 for Stamina.
                Return New SQLiteParameter(ColumnNames.Stamina, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Serve
        ''' </summary>
        Public Shared ReadOnly Property Serve() As SQLiteParameter
            Get
                ' Int64 for Serve.
                Return New SQLiteParameter(ColumnNames.Serve, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Warmup
        ''' </summary>
        Public Shared ReadOnly Property Warmup() As SQLiteParameter
            Get
                ' Int64 for Warmup.
                Return New SQLiteParameter(ColumnNames.Warmup, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Consistence
        ''' </summary>
        Public Shared ReadOnly Property Consistence() As SQLiteParameter
            Get
                ' Int64 for Consistence.
                Return New SQLiteParameter(ColumnNames.Consistence, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Netshot
        ''' </summary>
        Public Shared ReadOnly Property Netshot() As SQLiteParameter
            Get
                ' Int64 for Netshot.
                Return New SQLiteParameter(ColumnNames.Netshot, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Defensive
        ''' </summary>
        Public Shared ReadOnly Property Defensive() As SQLiteParameter
            Get
                ' Int64 for Defensive.
                Return New SQLiteParameter(ColumnNames.Defensive, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Performance
        ''' </summary>
        Public Shared ReadOnly Property Performance() As SQLiteParameter
            Get
                ' Int64 for Performance.
                Return New SQLiteParameter(ColumnNames.Performance, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.PlayerName1
        ''' </summary>
        Public Shared ReadOnly Property PlayerName1() As SQLiteParameter
            Get
                ' DbType.String for PlayerName1.
                Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.CountryID1
        ''' </summary>
        Public Shared ReadOnly Property CountryID1() As SQLiteParameter
            Get
                ' Int64 for CountryID1.
                Return New SQLiteParameter(ColumnNames.CountryID1, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.CountryName1
        ''' </summary>
        Public Shared ReadOnly Property CountryName1() As SQLiteParameter
            Get
                ' DbType.String for CountryName1.
                Return New SQLiteParameter(ColumnNames.CountryName1, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.CountryCode1
        ''' </summary>
        Public Shared ReadOnly Property CountryCode1() As SQLiteParameter
            Get
                ' DbType.String for CountryCode1.
                Return New SQLiteParameter(ColumnNames.CountryCode1, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Gender1
        ''' </summary>
        Public Shared ReadOnly Property Gender1() As SQLiteParameter
            Get
                ' DbType.String for Gender1.
                Return New SQLiteParameter(ColumnNames.Gender1, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Birthday1
        ''' </summary>
        Public Shared ReadOnly Property Birthday1() As SQLiteParameter
            Get
                ' Birthday1 is bound as DbType.String, not a date type, in step with its String
                ' property.
                Return New SQLiteParameter(ColumnNames.Birthday1, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Injure1
        ''' </summary>
        Public Shared ReadOnly Property Injure1() As SQLiteParameter
            Get
                ' Int64 for Injure1.
                Return New SQLiteParameter(ColumnNames.Injure1, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Retire1
        ''' </summary>
        Public Shared ReadOnly Property Retire1() As SQLiteParameter
            Get
                ' Int64 for Retire1.
                Return New SQLiteParameter(ColumnNames.Retire1, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.PlayerName2
        ''' </summary>
        Public Shared ReadOnly Property PlayerName2() As SQLiteParameter
            Get
                ' DbType.String for PlayerName2.
                Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.CountryID2
        ''' </summary>
        Public Shared ReadOnly Property CountryID2() As SQLiteParameter
            Get
                ' Int64 for CountryID2.
                Return New SQLiteParameter(ColumnNames.CountryID2, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.CountryName2
        ''' </summary>
        Public Shared ReadOnly Property CountryName2() As SQLiteParameter
            Get
                ' DbType.String for CountryName2.
                Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.CountryCode2
        ''' </summary>
        Public Shared ReadOnly Property CountryCode2() As SQLiteParameter
            Get
                ' DbType.String for CountryCode2.
                Return New SQLiteParameter(ColumnNames.CountryCode2, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Gender2
        ''' </summary>
        Public Shared ReadOnly Property Gender2() As SQLiteParameter
            Get
                ' DbType.String for Gender2.
                Return New SQLiteParameter(ColumnNames.Gender2, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Birthday2
        ''' </summary>
        Public Shared ReadOnly Property Birthday2() As SQLiteParameter
            Get
                ' DbType.String for Birthday2, matching Birthday1.
                Return New SQLiteParameter(ColumnNames.Birthday2, DbType.String)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Injure2
        ''' </summary>
        Public Shared ReadOnly Property Injure2() As SQLiteParameter
            Get
                ' Int64 for Injure2.
                Return New SQLiteParameter(ColumnNames.Injure2, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.Retire2
        ''' </summary>
        Public Shared ReadOnly Property Retire2() As SQLiteParameter
            Get
                ' Int64 for Retire2.
                Return New SQLiteParameter(ColumnNames.Retire2, DbType.Int64)
            End Get
        End Property    

        ''' <summary>
        ''' Maps to V_WD.EndParthner
        ''' </summary>
        Public Shared ReadOnly Property EndParthner() As SQLiteParameter
            Get
                ' Int64 for EndParthner.
                Return New SQLiteParameter(ColumnNames.EndParthner, DbType.Int64)
            End Get
        End Property    

    End Class

    ''' <summary>
    ''' These are the column-name constants used by every accessor, every clause and every parameter
    ''' above. Renaming a constant's value changes which column all of them address at once.
    ''' </summary>
    Public Class ColumnNames
        Public Const WDID As String = "WDID"
        Public Const PlayerID1 As String = "PlayerID1"
        Public Const PlayerID2 As String = "PlayerID2"
        Public Const Control As String = "Control"
        Public Const MixCountry As String = "MixCountry"
        Public Const Speed As String = "Speed"
        Public Const Stamina As String = "Stamina"
        Public Const Serve As String = "Serve"
        Public Const Warmup As String = "Warmup"
        Public Const Consistence As String = "Consistence"
        Public Const Netshot As String = "Netshot"
        Public Const Defensive As String = "Defensive"
        Public Const Performance As String = "Performance"
        Public Const PlayerName1 As String = "PlayerName1"
        Public Const CountryID1 As String = "CountryID1"
        Public Const CountryName1 As String = "CountryName1"
        Public Const CountryCode1 As String = "CountryCode1"
        Public Const Gender1 As String = "Gender1"
        Public Const Birthday1 As String = "Birthday1"
        Public Const Injure1 As String = "Injure1"
        Public Const Retire1 As String = "Retire1"
        Public Const PlayerName2 As String = "PlayerName2"
        Public Const CountryID2 As String = "CountryID2"
        Public Const CountryName2 As String = "CountryName2"
        Public Const CountryCode2 As String = "CountryCode2"
        Public Const Gender2 As String = "Gender2"
        Public Const Birthday2 As String = "Birthday2"
        Public Const Injure2 As String = "Injure2"
        Public Const Retire2 As String = "Retire2"
        Public Const EndParthner As String = "EndParthner"

        ''' <summary>
        ''' This shared lookup table starts as Nothing and is filled on the first ToPropertyName
        ''' call. After that it is reused by all instances.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing

        ''' <summary>
        ''' Maps a column name to its property name. Keys and values are the same strings, so a
        ''' known name maps to itself: "Speed" returns "Speed". A name missing from the table,
        ''' including one that differs only in case such as "speed", makes the Hashtable return
        ''' Nothing, and CType passes that through as Nothing.
        ''' </summary>
        Public Shared Function ToPropertyName(ByVal columnName As String) As String

            If ht Is Nothing Then

                ht = new Hashtable

                ' Inside ColumnNames the bare names resolve to this class's own constants, so each
                ' key and value is the same string.
                ht(WDID) = ColumnNames.WDID
                ht(PlayerID1) = ColumnNames.PlayerID1
                ht(PlayerID2) = ColumnNames.PlayerID2
                ht(Control) = ColumnNames.Control
                ht(MixCountry) = ColumnNames.MixCountry
                ht(Speed) = ColumnNames.Speed
                ht(Stamina) = ColumnNames.Stamina
                ht(Serve) = ColumnNames.Serve
                ht(Warmup) = ColumnNames.Warmup
                ht(Consistence) = ColumnNames.Consistence
                ht(Netshot) = ColumnNames.Netshot
                ht(Defensive) = ColumnNames.Defensive
                ht(Performance) = ColumnNames.Performance
                ht(PlayerName1) = ColumnNames.PlayerName1
                ht(CountryID1) = ColumnNames.CountryID1
                ht(CountryName1) = ColumnNames.CountryName1
                ht(CountryCode1) = ColumnNames.CountryCode1
                ht(Gender1) = ColumnNames.Gender1
                ht(Birthday1) = ColumnNames.Birthday1
                ht(Injure1) = ColumnNames.Injure1
                ht(Retire1) = ColumnNames.Retire1
                ht(PlayerName2) = ColumnNames.PlayerName2
                ht(CountryID2) = ColumnNames.CountryID2
                ht(CountryName2) = ColumnNames.CountryName2
                ht(CountryCode2) = ColumnNames.CountryCode2
                ht(Gender2) = ColumnNames.Gender2
                ht(Birthday2) = ColumnNames.Birthday2
                ht(Injure2) = ColumnNames.Injure2
                ht(Retire2) = ColumnNames.Retire2
                ht(EndParthner) = ColumnNames.EndParthner

            End If

            ' The lookup never throws for an unknown key. Callers must be ready for a Nothing
            ' result.
            Return CType(ht(columnName), String)

        End Function

    End Class
	
    ''' <summary>
    ''' These property-name constants currently hold the same text as ColumnNames. The two stay
    ''' separate so that a column and its property could differ, with ToColumnName translating
    ''' between them.
    ''' </summary>
    Public Class PropertyNames

        Public Const WDID As String = "WDID"
        Public Const PlayerID1 As String = "PlayerID1"
        Public Const PlayerID2 As String = "PlayerID2"
        Public Const Control As String = "Control"
        Public Const MixCountry As String = "MixCountry"
        Public Const Speed As String = "Speed"
        Public Const Stamina As String = "Stamina"
        Public Const Serve As String = "Serve"
        Public Const Warmup As String = "Warmup"
        Public Const Consistence As String = "Consistence"
        Public Const Netshot As String = "Netshot"
        Public Const Defensive As String = "Defensive"
        Public Const Performance As String = "Performance"
        Public Const PlayerName1 As String = "PlayerName1"
        Public Const CountryID1 As String = "CountryID1"
        Public Const CountryName1 As String = "CountryName1"
        Public Const CountryCode1 As String = "CountryCode1"
        Public Const Gender1 As String = "Gender1"
        Public Const Birthday1 As String = "Birthday1"
        Public Const Injure1 As String = "Injure1"
        Public Const Retire1 As String = "Retire1"
        Public Const PlayerName2 As String = "PlayerName2"
        Public Const CountryID2 As String = "CountryID2"
        Public Const CountryName2 As String = "CountryName2"
        Public Const CountryCode2 As String = "CountryCode2"
        Public Const Gender2 As String = "Gender2"
        Public Const Birthday2 As String = "Birthday2"
        Public Const Injure2 As String = "Injure2"
        Public Const Retire2 As String = "Retire2"
        Public Const EndParthner As String = "EndParthner"

        ''' <summary>
        ''' This is a separate shared table from the one in ColumnNames. It is filled lazily on the
        ''' first ToColumnName call.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing

        ''' <summary>
        ''' Maps a property name back to its column name. With the current constants this is an
        ''' identity for the thirty known names, and any other string, or the same name in different
        ''' case, returns Nothing.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = new Hashtable
                
                ' The bare names here resolve to PropertyNames' own constants, so the keys and
                ' values are identical.
                ht(WDID) = PropertyNames.WDID
                ht(PlayerID1) = PropertyNames.PlayerID1
                ht(PlayerID2) = PropertyNames.PlayerID2
                ht(Control) = PropertyNames.Control
                ht(MixCountry) = PropertyNames.MixCountry
                ht(Speed) = PropertyNames.Speed
                ht(Stamina) = PropertyNames.Stamina
                ht(Serve) = PropertyNames.Serve
                ht(Warmup) = PropertyNames.Warmup
                ht(Consistence) = PropertyNames.Consistence
                ht(Netshot) = PropertyNames.Netshot
                ht(Defensive) = PropertyNames.Defensive
                ht(Performance) = PropertyNames.Performance
                ht(PlayerName1) = PropertyNames.PlayerName1
                ht(CountryID1) = PropertyNames.CountryID1
                ht(CountryName1) = PropertyNames.CountryName1
                ht(CountryCode1) = PropertyNames.CountryCode1
                ht(Gender1) = PropertyNames.Gender1
                ht(Birthday1) = PropertyNames.Birthday1
                ht(Injure1) = PropertyNames.Injure1
                ht(Retire1) = PropertyNames.Retire1
                ht(PlayerName2) = PropertyNames.PlayerName2
                ht(CountryID2) = PropertyNames.CountryID2
                ht(CountryName2) = PropertyNames.CountryName2
                ht(CountryCode2) = PropertyNames.CountryCode2
                ht(Gender2) = PropertyNames.Gender2
                ht(Birthday2) = PropertyNames.Birthday2
                ht(Injure2) = PropertyNames.Injure2
                ht(Retire2) = PropertyNames.Retire2
                ht(EndParthner) = PropertyNames.EndParthner

            End If

            ' Returns Nothing when the property name is not one of the keys above.
            Return CType(ht(propertyName), String)

        End Function

    End Class

    ''' <summary>
    ''' These names carry the s_ prefix of the string-wrapper properties. For example,
    ''' StringPropertyNames.Speed is "s_Speed", naming the wrapper that maps NULL to an empty
    ''' string.
    ''' </summary>
    Public Class StringPropertyNames

        Public Const WDID As String = "s_WDID"
        Public Const PlayerID1 As String = "s_PlayerID1"
        Public Const PlayerID2 As String = "s_PlayerID2"
        Public Const Control As String = "s_Control"
        Public Const MixCountry As String = "s_MixCountry"
        Public Const Speed As String = "s_Speed"
        Public Const Stamina As String = "s_Stamina"
        Public Const Serve As String = "s_Serve"
        Public Const Warmup As String = "s_Warmup"
        Public Const Consistence As String = "s_Consistence"
        Public Const Netshot As String = "s_Netshot"
        Public Const Defensive As String = "s_Defensive"
        Public Const Performance As String = "s_Performance"
        Public Const PlayerName1 As String = "s_PlayerName1"
        Public Const CountryID1 As String = "s_CountryID1"
        Public Const CountryName1 As String = "s_CountryName1"
        Public Const CountryCode1 As String = "s_CountryCode1"
        Public Const Gender1 As String = "s_Gender1"
        Public Const Birthday1 As String = "s_Birthday1"
        Public Const Injure1 As String = "s_Injure1"
        Public Const Retire1 As String = "s_Retire1"
        Public Const PlayerName2 As String = "s_PlayerName2"
        Public Const CountryID2 As String = "s_CountryID2"
        Public Const CountryName2 As String = "s_CountryName2"
        Public Const CountryCode2 As String = "s_CountryCode2"
        Public Const Gender2 As String = "s_Gender2"
        Public Const Birthday2 As String = "s_Birthday2"
        Public Const Injure2 As String = "s_Injure2"
        Public Const Retire2 As String = "s_Retire2"
        Public Const EndParthner As String = "s_EndParthner"

    End Class

End Class
