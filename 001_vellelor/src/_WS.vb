' Abstract data entity for the WS table. Each row holds a PlayerID, a Control text value and eight
' numeric attributes, and is keyed by WSID, which GetAutoKeyColumns names as the auto key and
' which the INSERT leaves out. Callers filter and aggregate through the Where and Aggregate
' clauses, which register parameters on the base Query. They then load with LoadAll or
' LoadByPrimaryKey and work with columns through typed properties or their s_ text forms. The
' insert, update and delete commands bind their @-named parameters to row columns through
' SourceColumn. Clause objects and their cached parameters persist per entity until FlushData or a
' reset method clears them.
Imports System
Imports System.Data
Imports System.Collections

Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' Being MustInherit, this class needs a concrete subclass before it can be instantiated. The
''' constructor below still fixes the table name for every such subclass.
''' </summary>
Public MustInherit Class _WS
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Named properties cache one equality parameter per column, while TearOff adds a new parameter
    ''' on each read. The aggregate clause further down follows the same pattern.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Every getter builds a new WhereParameter and appends it to the owning entity's query.
        ''' Reading Speed twice here therefore yields two independent conditions on Speed.
        ''' </summary>
        Public class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
	
		
            Public ReadOnly Property WSID() As WhereParameter
                Get
                    ' Parameters.WSID is named "@WSID", the same name the update and delete SQL
                    ' use. Here, though, it is a fresh instance that serves only this condition.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.WSID, Parameters.WSID, WhereParameter.Operand.Equal)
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

            ''' <summary>
            ''' Control is the one text attribute, so this condition compares against a
            ''' DbType.String parameter; the other conditions in this class use DbType.Int64.
            ''' </summary>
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


            ''' <summary>
            ''' A back-reference through which the getters reach the clause's private _entity and so
            ''' its Query.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' Caches the first parameter registered for WSID. LoadByPrimaryKey relies on this: on each
        ''' call it sets Value on this same object instead of adding a new condition.
        ''' </summary>
        Public ReadOnly Property WSID() As WhereParameter 
            Get
                If _WSID_W Is Nothing Then
                    _WSID_W = TearOff.WSID
                End If
                Return _WSID_W
            End Get
        End Property

        Public ReadOnly Property PlayerID() As WhereParameter 
            Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
            End Get
        End Property

        ''' <summary>
        ''' Like every named property here, it registers through TearOff only while its cache slot
        ''' is Nothing, so at most one Control condition comes from this path between resets.
        ''' </summary>
        Public ReadOnly Property Control() As WhereParameter 
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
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
        ''' Nothing means no condition on that column has been registered through the named property
        ''' since construction or the last WhereClauseReset.
        ''' </summary>
        Private _WSID_W As WhereParameter = Nothing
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

			
        ''' <summary>
        ''' Nulls all eleven cache slots and then flushes the query's where parameters. Both steps
        ''' are needed: skipping the flush leaves stale conditions in the query, and skipping the
        ''' nulling leaves properties handing out parameters the query no longer holds.
        ''' </summary>
        Public Sub WhereClauseReset()

            _WSID_W = Nothing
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
                Me._entity.Query.FlushWhereParameters()

        End Sub
	
		''' <summary>
		''' The owning entity. Every parameter reaches its Query through this field, whether it
		''' comes from the named properties or from TearOff directly.
		''' </summary>
		Private _entity As BusinessEntity
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		Private _tearOff As TearOffWhereParameter = Nothing
		''' <summary>
		''' Created once per clause. It holds only the back-reference, so sharing it across reads
		''' has no effect on which parameters are added.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

    End Class

    ''' <summary>
    ''' Built lazily for each entity and reused, so conditions set through Where before a load stay
    ''' cached until FlushData or WhereClauseReset.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If

            Return _whereClause
        End Get
    End Property
		
    Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Aggregates are registered through AddAggregateParameter and, unlike where parameters, are
    ''' built without an operand. The cache-and-tear-off layout matches WhereClause, although here
    ''' the TearOff members come after the named properties.
    ''' </summary>
    Public class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        ''' <summary>
        ''' The first read registers an aggregate on WSID through TearOff, and later reads return
        ''' the same object.
        ''' </summary>
        Public ReadOnly Property WSID() As AggregateParameter 
            Get
                If _WSID_W Is Nothing Then
                    _WSID_W = TearOff.WSID
                End If
                Return _WSID_W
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
        ''' Cache slots for the named aggregate properties. Nothing means the column has no
        ''' aggregate registered through them since construction or the last AggregateClauseReset.
        ''' </summary>
        Private _WSID_W As AggregateParameter = Nothing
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

	
        ''' <summary>
        ''' Only aggregates are cleared here, both in this clause's cache and in the query. The
        ''' where cache and the query's where parameters are left alone.
        ''' </summary>
        Public Sub AggregateClauseReset()

        _WSID_W = Nothing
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
        Private _tearOff As TearOffAggregateParameter = Nothing
		
        ''' <summary>
        ''' Built on first use and reused for the clause's lifetime, holding nothing but the
        ''' back-reference to this clause.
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
        ''' Each getter here appends a new AggregateParameter to the query. Repeated reads of one
        ''' property therefore register repeated aggregates on that column.
        ''' </summary>
        Public class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
	
		
            Public ReadOnly Property WSID() As AggregateParameter
                Get
                    ' Uses a fresh "@WSID" parameter from Parameters, so this aggregate never
                    ' shares an instance with a command or a where condition.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSID, Parameters.WSID)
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


            Private _clause as AggregateClause
        End Class

    End Class

    ''' <summary>
    ''' Created lazily for each entity and dropped by FlushData, like Where.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If

            Return _aggregateClause
        End Get
    End Property

    Private _aggregateClause As AggregateClause = Nothing
#End Region	

    ''' <summary>
    ''' Only forwards to the base. WSID is not assigned here, and the INSERT below leaves it out as
    ''' well.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub
		
    ''' <summary>
    ''' Dropping both clause objects before the base flush makes the next Where or Aggregate access
    ''' start with empty caches.
    ''' </summary>
    Public Overrides Sub FlushData()
        Me._whereClause = nothing
        Me._aggregateClause = nothing
        MyBase.FlushData()
    End Sub
		

    ''' <summary>
    ''' QuerySource and MappingName both name the WS table. The INSERT, UPDATE and DELETE text below
    ''' names [WS] directly and does not read these two values.
    ''' </summary>
    Public Sub New() 
        MyBase.New()
        Me.QuerySource = "WS"
        Me.MappingName = "WS"

    End Sub

    ''' <summary>
    ''' Names WSID as the auto key. This agrees with the INSERT text, which supplies every column
    ''' except WSID.
    ''' </summary>
    Public Overrides Function GetAutoKeyColumns() as string 
        return "WSID"

    End Function

    ''' <summary>
    ''' Calls Query.Load with "AND" and adds no conditions of its own. Whatever Where or Aggregate
    ''' registered and has not yet been reset is still on the query.
    ''' </summary>
    Public Function LoadAll() as Boolean
    
        return Query.Load("AND")

    End Function
    ''' <summary>
    ''' Where.WSID returns the cached parameter. LoadByPrimaryKey(5) followed by LoadByPrimaryKey(7)
    ''' therefore loads with a single WSID condition whose value is 7. Other conditions still
    ''' registered through Where are present on the query as well.
    ''' </summary>
    Public Overridable Function LoadByPrimaryKey(ByVal WSID As Int64) As Boolean
        Where.WSID.Value = WSID
		
        return Query.Load("AND")

    End Function


    ''' <summary>
    ''' Int64, matching the DbType.Int64 of its parameter. Reads and writes go through the base,
    ''' keyed by ColumnNames.WSID.
    ''' </summary>
    Public Overridable Property WSID As Int64
        Get
            Return MyBase.GetLong(ColumnNames.WSID)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.WSID, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayerID and the eight numeric attributes below all follow this Int64 pattern through
    ''' GetLong and SetLong.
    ''' </summary>
    Public Overridable Property PlayerID As Int64
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.PlayerID, Value)
        End Set
    End Property

    ''' <summary>
    ''' The only String-typed column. Its value passes through GetString and SetString without any
    ''' change by this class.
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
    ''' Text form of WSID. Null reads as "", and "" writes null. Other text is converted by
    ''' SetLongAsString and then assigned through the WSID property, so an overriding WSID setter
    ''' also takes effect.
    ''' </summary>
    Public Overridable Property s_WSID As String
        Get
            If Me.IsColumnNull(ColumnNames.WSID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.WSID)
			End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.WSID)
            Else
                Me.WSID = MyBase.SetLongAsString(ColumnNames.WSID, Value)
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
    ''' For Control, "" cannot be stored as a value: assigning it sets the column to null, and a
    ''' null column reads back as "".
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

    ''' <summary>
    ''' This is the last of the s_ properties, and it follows the same null and "" rules as the
    ''' others. Each s_ property needs a matching constant in StringPropertyNames.
    ''' </summary>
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


    Protected Overrides Function GetInsertCommand() As IDbCommand

        Dim cmd As SQLiteCommand = New SQLiteCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "INSERT INTO [WS]([PlayerID],[Control],[Speed],[Stamina],[Serve],[Warmup],[Consistence],[Netshot],[Defensive],[Performance])VALUES(@PlayerID,@Control,@Speed,@Stamina,@Serve,@Warmup,@Consistence,@Netshot,@Defensive,@Performance)"
        Me.CreateParameters(cmd)

        Return cmd

    End Function
	
    ''' <summary>
    ''' Sets all ten non-key columns and locates the row by WSID. Because every parameter uses
    ''' DataRowVersion.Current, the key it compares is the row's current WSID, not its original one.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
	
        Dim cmd As SQLiteCommand = new SQLiteCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "UPDATE [WS] SET [PlayerID]=@PlayerID,[Control]=@Control,[Speed]=@Speed,[Stamina]=@Stamina,[Serve]=@Serve,[Warmup]=@Warmup,[Consistence]=@Consistence,[Netshot]=@Netshot,[Defensive]=@Defensive,[Performance]=@Performance WHERE [WSID]=@WSID" 
        Me.CreateParameters(cmd) 

        Return cmd
  
    End Function
	
    Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "DELETE FROM [WS]  WHERE [WSID]=@WSID" 

        Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.WSID)
		p.SourceColumn = ColumnNames.WSID
		p.SourceVersion = DataRowVersion.Current

		Return cmd
	
    End Function	
	
    ''' <summary>
    ''' Shared by insert and update. Each parameter is a fresh object from Parameters, bound through
    ''' SourceColumn to the row column of the same name and read from that column's current version.
    ''' Adding a column means extending this list, the Parameters class and both SQL texts together.
    ''' </summary>
    Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
        p = cmd.Parameters.Add(Parameters.WSID)
        p.SourceColumn = ColumnNames.WSID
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

        ' The final binding: Performance maps to the @Performance placeholder used in both the
        ' insert and update text.
        p = cmd.Parameters.Add(Parameters.Performance)
        p.SourceColumn = ColumnNames.Performance
        p.SourceVersion = DataRowVersion.Current


    End Sub	
	
    ''' <summary>
    ''' Each getter returns a new SQLiteParameter whose "@" name matches a placeholder in the SQL
    ''' text above. The parameters of one command are therefore never shared with another command or
    ''' with a where condition.
    ''' </summary>
    Protected class Parameters 
	
        Public Shared ReadOnly Property WSID As SQLiteParameter
            Get
                Return New SQLiteParameter("@WSID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property PlayerID As SQLiteParameter
            Get
                Return New SQLiteParameter("@PlayerID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Control As SQLiteParameter
            Get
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

        ''' <summary>
        ''' Like every numeric column here it is DbType.Int64, which agrees with the Int64 property
        ''' that SourceColumn ties it to.
        ''' </summary>
        Public Shared ReadOnly Property Performance As SQLiteParameter
            Get
                Return New SQLiteParameter("@Performance", DbType.Int64)
            End Get
        End Property

	End Class
	
	
    ''' <summary>
    ''' Column names of WS. Here every column name equals its property name, so the two lookup
    ''' tables below map each name to itself.
    ''' </summary>
    Public class ColumnNames  

        Public Const WSID As String = "WSID"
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
        ''' Fills the shared table on the first call and reuses it afterwards. Lookups are
        ''' case-sensitive, and unknown names return Nothing. For example, ToPropertyName("Speed")
        ''' gives "Speed", while ToPropertyName("speed") gives Nothing.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            If ht Is Nothing Then

                ht = new Hashtable
                
				ht(WSID) = ColumnNames.WSID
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

            End If

            Return CStr(ht(columnName))

        End Function

        Shared Private ht As Hashtable = Nothing		
	End Class
	
    ''' <summary>
    ''' Property names of this entity. For WS they match ColumnNames exactly, so a conversion in
    ''' either direction returns its input for any known name.
    ''' </summary>
    Public class PropertyNames  

        Public Const WSID As String = "WSID"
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
        ''' The inverse of ColumnNames.ToPropertyName, built lazily in its own shared table with the
        ''' same case-sensitive lookup and a Nothing result for unknown names.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = new Hashtable
                
				ht(WSID) = PropertyNames.WSID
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

            End If

            Return CStr(ht(propertyName))

        End Function

        Shared Private ht As Hashtable = Nothing		
	End Class
	
	''' <summary>
	''' Names of the s_ text properties, each formed by prefixing the typed property's name with
	''' "s_".
	''' </summary>
	Public Class StringPropertyNames

        Public Const WSID As String = "s_WSID"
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
End Class
