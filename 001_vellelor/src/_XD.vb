' Maps rows of the SQLite table XD to a typed dOOdads entity with one auto-key column, XDID, and
' thirteen data columns. Typed and string properties read and write columns of the current row
' through the SQLiteEntity base getters and setters. The Where and Aggregate objects are created
' on first use and cached. Their column properties register parameters on the entity's Query,
' which Load then uses. The insert, update and delete commands bind each parameter to a row column
' through SourceColumn, so the base class can fill the values row by row. ColumnNames and
' PropertyNames translate between column and property names through shared tables that are built
' on first call.
Imports System
Imports System.Data
Imports System.Collections

Imports Finisar.SQLite

Imports MyGeneration.dOOdads

''' <summary>
''' Declared MustInherit, so code creates a derived class; overrides and subclasses can extend the
''' Overridable members below.
''' </summary>
Public MustInherit Class _XD
    Inherits SQLiteEntity

    ''' <summary>
    ''' Both names are set before any query or save runs. The base class uses them as the source to
    ''' read from and the table to map changes back to.
    ''' </summary>
    Public Sub New()
        ' QuerySource and MappingName are both the table XD, so reads and writes go to the same
        ' table.
        Me.QuerySource = "XD"
        Me.MappingName = "XD"
    End Sub

    ''' <summary>
    ''' Only forwards to the base class; it exists as an override point that derived classes can
    ''' replace.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub

    ''' <summary>
    ''' Dropping both cached clause objects means the next Where or Aggregate access builds new ones
    ''' with empty per-column caches, so no parameter objects from before the flush survive on this
    ''' entity.
    ''' </summary>
    Public Overrides Sub FlushData()
        ' The cached fields are cleared before the base flush runs, so nothing here still points
        ' at the discarded clause objects once the base has reset its data.
        Me._whereClause = Nothing
        Me._aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    Public Overrides Function GetAutoKeyColumns() As String
        Return "XDID"

    End Function

    ''' <summary>
    ''' Uses the same Query.Load("AND") call as LoadByPrimaryKey. Any where parameters already
    ''' registered through Where still apply here, so the result is the whole table only when none
    ''' have been added.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return Me.Query.Load("AND")
    End Function


#Region "Where Clause"
    ''' <summary>
    ''' Gives one WhereParameter per column. Each property getter both creates the parameter and
    ''' adds it to the owning entity's Query, so reading a property is enough to put that column
    ''' into the filter.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' The tear-off object is created once per clause and reused. Its properties, unlike the
        ''' cached ones below, add a new parameter on every read.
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
        ''' Use this when one column needs more than one condition. For example, reading
        ''' TearOff.Speed twice adds two separate Speed parameters that can hold different values or
        ''' operators.
        ''' </summary>
        Public Class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property XDID() As WhereParameter
                Get
                    ' Equal is only the starting operand; the caller may change the operator and
                    ' value on the returned object, and Query sees that change because it holds
                    ' the same instance.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.XDID, Parameters.XDID, WhereParameter.Operand.Equal)
                    ' Registration happens inside the getter, so even a read whose result is
                    ' thrown away leaves a parameter on the Query.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Same pattern as XDID: a new Equal parameter on PlayerID1, added to the Query on each
            ''' read.
            ''' </summary>
            Public ReadOnly Property PlayerID1() As WhereParameter
                Get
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

            ''' <summary>
            ''' Control is the only string-typed column. Its parameter comes from Parameters.Control
            ''' with DbType.String, while the others are Int64.
            ''' </summary>
            Public ReadOnly Property Control() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property MixCountry() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MixCountry, Parameters.MixCountry, WhereParameter.Operand.Equal)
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
            ''' Last tear-off property; it follows the same create-and-register pattern for the
            ''' EndParthner column.
            ''' </summary>
            Public ReadOnly Property EndParthner() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.EndParthner, Parameters.EndParthner, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Back-reference used to reach the clause's entity and its Query; it is set once in
            ''' the constructor.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' On first read this pulls one parameter from TearOff, which registers it on the Query.
        ''' Later reads return that same object, so setting Value and then Operator changes a single
        ''' condition instead of adding two.
        ''' </summary>
        Public ReadOnly Property XDID() As WhereParameter 
            Get
                ' The null test keeps the cached parameter to exactly one Query registration until
                ' WhereClauseReset clears it.
                If _XDID_W Is Nothing Then
                    _XDID_W = TearOff.XDID
                End If
                Return _XDID_W
            End Get
        End Property

        ''' <summary>
        ''' Cached counterpart of TearOff.PlayerID1, with the same one-registration rule.
        ''' </summary>
        Public ReadOnly Property PlayerID1() As WhereParameter 
            Get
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

        ''' <summary>
        ''' Cached parameter for the string column Control.
        ''' </summary>
        Public ReadOnly Property Control() As WhereParameter 
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property

        Public ReadOnly Property MixCountry() As WhereParameter 
            Get
                If _MixCountry_W Is Nothing Then
                    _MixCountry_W = TearOff.MixCountry
                End If
                Return _MixCountry_W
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
        ''' Cached parameter for EndParthner; it is cleared by WhereClauseReset along with the other
        ''' cached parameters.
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
        ''' One cache slot per column, each Nothing until its property is first read; all fourteen
        ''' are cleared together by WhereClauseReset.
        ''' </summary>
        Private _XDID_W As WhereParameter = Nothing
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
        Private _EndParthner_W As WhereParameter = Nothing

	
        ''' <summary>
        ''' Clears every cached parameter and then flushes the Query's where list. The two steps go
        ''' together: flushing alone would leave cached objects that Query no longer holds, so
        ''' values set on them would not filter anything, while clearing alone would leave the old
        ''' conditions active.
        ''' </summary>
        Public Sub WhereClauseReset()

		_XDID_W = Nothing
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
		_EndParthner_W = Nothing
            ' Also removes parameters added through TearOff, since those were never cached here
            ' and are reachable only through the Query.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
        ''' <summary>
        ''' The entity whose Query receives every parameter created by this clause. The _XD instance
        ''' passes itself in through the Where property.
        ''' </summary>
        Private _entity As BusinessEntity
        ''' <summary>
        ''' Created lazily by the TearOff property; it stays for the life of the clause.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter
    End Class

    ''' <summary>
    ''' The clause is built on first access and kept until FlushData clears the field. Successive
    ''' Where reads therefore share one set of cached parameters.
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
    ''' Nothing until Where is first read, and reset to Nothing by FlushData.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
#End Region	
	
#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregate parameters: each column property creates an
    ''' AggregateParameter and registers it on the entity's Query through AddAggregateParameter.
    ''' </summary>
    Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once and reused, like the where-clause tear-off; its properties add a new
        ''' aggregate parameter on every read.
        ''' </summary>
        Public ReadOnly Property TearOff() As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffAggregateParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

#Region "TearOff's"
        ''' <summary>
        ''' Lets one column take part in several aggregates, because each read yields a separate
        ''' registered AggregateParameter.
        ''' </summary>
        Public Class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property XDID() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDID, Parameters.XDID)
                    ' As with where parameters, the getter registers the parameter, so simply
                    ' reading the property changes the query.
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

            Public ReadOnly Property Control() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property MixCountry() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MixCountry, Parameters.MixCountry)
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

            ''' <summary>
            ''' Last aggregate tear-off, with the same create-and-register pattern for EndParthner.
            ''' </summary>
            Public ReadOnly Property EndParthner() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.EndParthner, Parameters.EndParthner)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Back-reference to the owning clause, through which the entity's Query is reached.
            ''' </summary>
            Private _clause as AggregateClause
        End Class
#End Region	
		
        ''' <summary>
        ''' Returns one cached aggregate parameter for XDID, taken from TearOff on first read, so
        ''' repeated reads configure a single aggregate.
        ''' </summary>
        Public ReadOnly Property XDID() As AggregateParameter
            Get
                ' The cache keeps the column to one registration until AggregateClauseReset runs.
                If _XDID_W Is Nothing Then
                    _XDID_W = TearOff.XDID
                End If
                Return _XDID_W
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

        Public ReadOnly Property Control() As AggregateParameter
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property

        Public ReadOnly Property MixCountry() As AggregateParameter
            Get
                If _MixCountry_W Is Nothing Then
                    _MixCountry_W = TearOff.MixCountry
                End If
                Return _MixCountry_W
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
        ''' Cached aggregate parameter for EndParthner, cleared by AggregateClauseReset.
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
        ''' Aggregate cache slots, separate from the where-clause slots of the same names because
        ''' they live in a different nested class.
        ''' </summary>
        Private _XDID_W As AggregateParameter = Nothing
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
        Private _EndParthner_W As AggregateParameter = Nothing

	
        ''' <summary>
        ''' Clears the cached aggregate parameters and flushes the Query's aggregate list. Both
        ''' steps are needed so that no cached object outlives its removal from the Query.
        ''' </summary>
        Public Sub AggregateClauseReset()

		_XDID_W = Nothing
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
		_EndParthner_W = Nothing
            ' Also drops aggregate parameters that were added through TearOff and never cached.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
	
        Private _entity As BusinessEntity
        Private _tearOff As TearOffAggregateParameter
    End Class
	
    ''' <summary>
    ''' Built lazily and held until FlushData clears it, so repeated Aggregate reads share one
    ''' cache.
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
    ''' Nothing until Aggregate is first read; FlushData resets it.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
#End Region	

    ''' <summary>
    ''' Builds the INSERT for a new row. Because XDID is the auto key, its value comes from the
    ''' database rather than from this command.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
    
        Dim cmd As SQLiteCommand = New SQLiteCommand()
        ' Thirteen columns and thirteen placeholders, in the same order; XDID is left out.
        cmd.CommandText = "INSERT INTO " & _
                "[XD]([PlayerID1],[PlayerID2],[Control],[MixCountry],[Speed],[Stamina],[Serve],[Warmup],[Consistence],[Netshot],[Defensive],[Performance],[EndParthner])" & _
                "VALUES(@PlayerID1,@PlayerID2,@Control,@MixCountry,@Speed,@Stamina,@Serve,@Warmup,@Consistence,@Netshot,@Defensive,@Performance,@EndParthner)"
        cmd.CommandType = CommandType.Text
        ' CreateParameters is shared with the update command, so @XDID is added to this command's
        ' parameter list as well, although the INSERT text has no @XDID placeholder.
        CreateParameters(cmd)
        Return cmd    
    
    End Function
	
    ''' <summary>
    ''' Builds the UPDATE that writes all thirteen data columns of a row and matches the row by
    ''' XDID.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
        Dim cmd As SQLiteCommand = New SQLiteCommand()
        ' The WHERE uses @XDID with SourceVersion Current, so the row is matched by the key value
        ' as it stands in the row when the update runs.
        cmd.CommandText = "UPDATE " & _
            "[XD] SET [PlayerID1]=@PlayerID1,[PlayerID2]=@PlayerID2,[Control]=@Control,[MixCountry]=@MixCountry,[Speed]=@Speed,[Stamina]=@Stamina,[Serve]=@Serve,[Warmup]=@Warmup,[Consistence]=@Consistence,[Netshot]=@Netshot,[Defensive]=@Defensive,[Performance]=@Performance,[EndParthner]=@EndParthner WHERE [XDID]=@XDID"
        cmd.CommandType = CommandType.Text
        ' Every placeholder in the SET list and the WHERE has a matching parameter from
        ' CreateParameters, each bound to its column by SourceColumn.
        CreateParameters(cmd)
        Return cmd    
    End Function
	
    Protected Overrides Function GetDeleteCommand() As IDbCommand
        Dim cmd As SQLiteCommand = New SQLiteCommand()
        ' The deleted row is matched only by XDID; no other column is compared.
        cmd.CommandText = "DELETE FROM " & _
            "[XD] " & _
            " WHERE [XDID]=@XDID"

        Dim p As SQLiteParameter
        ' Parameters.XDID returns a new SQLiteParameter, so this command does not share a
        ' parameter object with the others.
        p = cmd.Parameters.Add(Parameters.XDID)
        p.SourceColumn = ColumnNames.XDID
        ' The Current row version is read when the command runs; this follows the same rule as the
        ' insert and update parameters.
        p.SourceVersion = DataRowVersion.Current        
        cmd.CommandType = CommandType.Text  
        Return cmd
    End Function
	
    ''' <summary>
    ''' Adds one parameter per column, fourteen in all. Each gets SourceColumn, so the value is
    ''' pulled from the matching DataRow column, and SourceVersion Current, so pending edits are
    ''' what get written.
    ''' </summary>
    Private Sub CreateParameters(ByVal cmd As SQLiteCommand)

        Dim p As SQLiteParameter
        ' XDID comes first, but the binding is by the @ name in the command text, not by position.
        p = cmd.Parameters.Add(Parameters.XDID)
        p.SourceColumn = ColumnNames.XDID
        ' Current rather than Original means an edited value is sent as it stands in the row.
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PlayerID1)
        p.SourceColumn = ColumnNames.PlayerID1
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PlayerID2)
        p.SourceColumn = ColumnNames.PlayerID2
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.Control)
        p.SourceColumn = ColumnNames.Control
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.MixCountry)
        p.SourceColumn = ColumnNames.MixCountry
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

        ' When a column is added to the table, it needs a block here, a Parameters property and an
        ' entry in the INSERT and UPDATE text, or it will not be saved.
        p = cmd.Parameters.Add(Parameters.EndParthner)
        p.SourceColumn = ColumnNames.EndParthner
        p.SourceVersion = DataRowVersion.Current

    End Sub

    ''' <summary>
    ''' Each shared property returns a new SQLiteParameter every time it is read. A single instance
    ''' is therefore never added to more than one command or where or aggregate parameter.
    ''' </summary>
    Protected class Parameters 
    
        ''' <summary>
        ''' Int64 matches the Int64 XDID property and the GetLong and SetLong accessors used for it.
        ''' </summary>
        Public Shared ReadOnly Property XDID As SQLiteParameter
            Get
                Return New SQLiteParameter("@XDID", DbType.Int64)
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
    
        ''' <summary>
        ''' The only string-typed parameter, matching the String property Control.
        ''' </summary>
        Public Shared ReadOnly Property Control As SQLiteParameter
            Get
                Return New SQLiteParameter("@Control", DbType.String)
            End Get
        End Property
    
        Public Shared ReadOnly Property MixCountry As SQLiteParameter
            Get
                Return New SQLiteParameter("@MixCountry", DbType.Int64)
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
    
        ''' <summary>
        ''' Same Int64 pattern as the other numeric columns.
        ''' </summary>
        Public Shared ReadOnly Property EndParthner As SQLiteParameter
            Get
                Return New SQLiteParameter("@EndParthner", DbType.Int64)
            End Get
        End Property
    
    End Class


    ''' <summary>
    ''' Loads the row whose XDID equals the argument and returns the result of Query.Load. For
    ''' example, LoadByPrimaryKey(7) sets the cached XDID where parameter to 7 and loads with "AND".
    ''' </summary>
    Public Overridable Function LoadByPrimaryKey( ByVal XDID As Int64) As Boolean
        ' The cached Where.XDID is used, so a second call overwrites the same parameter's value
        ' instead of adding another condition. Other where parameters already registered are still
        ' ANDed in.
        Me.Where.XDID.Value = XDID
    
        ' "AND" joins all registered where parameters; without an earlier WhereClauseReset,
        ' filters from earlier calls narrow this load too.
        Return Me.Query.Load("AND")    
    End Function

#Region "Properties" 
    ''' <summary>
    ''' Reads and writes the XDID column of the current row as Int64 through the base GetLong and
    ''' SetLong. To handle a null column, use s_XDID or IsColumnNull.
    ''' </summary>
    Public Overridable Property XDID As Int64
        Get
            ' The value comes from the entity's current row, so which row this returns depends on
            ' the base class's position after a load.
            Return MyBase.GetLong(ColumnNames.XDID)
        End Get
        Set(ByVal Value As Int64)
            ' SetLong changes the in-memory row only; the database changes when the entity is
            ' saved through the commands above.
            MyBase.SetLong(ColumnNames.XDID, Value)
        End Set
    End Property
				
    Public Overridable Property PlayerID1 As Int64
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID1)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.PlayerID1, Value)
        End Set
    End Property
				
    Public Overridable Property PlayerID2 As Int64
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID2)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.PlayerID2, Value)
        End Set
    End Property
				
    ''' <summary>
    ''' String counterpart of the Int64 properties, using GetString and SetString for the Control
    ''' column.
    ''' </summary>
    Public Overridable Property Control As String
        Get
            Return MyBase.GetString(ColumnNames.Control)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Control, Value)
        End Set
    End Property
				
    Public Overridable Property MixCountry As Int64
        Get
            Return MyBase.GetLong(ColumnNames.MixCountry)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.MixCountry, Value)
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
    ''' Last typed property. Every Int64 property here follows the same GetLong and SetLong pattern
    ''' on its own column.
    ''' </summary>
    Public Overridable Property EndParthner As Int64
        Get
            Return MyBase.GetLong(ColumnNames.EndParthner)
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong(ColumnNames.EndParthner, Value)
        End Set
    End Property
				
#End Region  

#Region "String Properties" 

    ''' <summary>
    ''' String view of XDID, suited to text boxes and other text-based binding. A null column reads
    ''' as String.Empty, and an empty string writes a null.
    ''' </summary>
    Public Overridable Property s_XDID As String
        Get
            ' Checking for null first keeps GetLongAsString from being called on a null column;
            ' the caller sees "" instead.
            If Me.IsColumnNull(ColumnNames.XDID) Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString(ColumnNames.XDID)
        End Get
        Set(ByVal Value As String)
            ' In Visual Basic, = on strings treats Nothing as equal to String.Empty, so assigning
            ' either "" or Nothing sets the column to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.XDID)
            Else
                ' SetLongAsString turns the text into an Int64, which is then stored through the
                ' typed property. For example, "42" ends up as the Int64 42 in XDID.
                Me.XDID = MyBase.SetLongAsString(ColumnNames.XDID, Value)
            End If
        End Set
    End Property
				
    Public Overridable Property s_PlayerID1 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID1) Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID2)
            Else
                Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, Value)
            End If
        End Set
    End Property
				
    ''' <summary>
    ''' String view of Control. An empty string still writes null rather than an empty text value,
    ''' so "" and null are not told apart here.
    ''' </summary>
    Public Overridable Property s_Control As String
        Get
            If Me.IsColumnNull(ColumnNames.Control) Then
                Return String.Empty
            End If
            ' Uses GetStringAsString, because this column is already a string and needs no number
            ' formatting.
            Return MyBase.GetStringAsString(ColumnNames.Control)
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Control)
            Else
                Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)
            End If
        End Set
    End Property
				
    Public Overridable Property s_MixCountry As String
        Get
            If Me.IsColumnNull(ColumnNames.MixCountry) Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString(ColumnNames.MixCountry)
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MixCountry)
            Else
                Me.MixCountry = MyBase.SetLongAsString(ColumnNames.MixCountry, Value)
            End If
        End Set
    End Property
				
    Public Overridable Property s_Speed As String
        Get
            If Me.IsColumnNull(ColumnNames.Speed) Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString(ColumnNames.Speed)
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.Stamina)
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.Serve)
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.Warmup)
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.Consistence)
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.Netshot)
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.Defensive)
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
            End If
            Return MyBase.GetLongAsString(ColumnNames.Performance)
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Performance)
            Else
                Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
            End If
        End Set
    End Property
				
    ''' <summary>
    ''' Last string property; it follows the same rules: null reads as "", and "" or Nothing writes
    ''' null.
    ''' </summary>
    Public Overridable Property s_EndParthner As String
        Get
            If Me.IsColumnNull(ColumnNames.EndParthner) Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString(ColumnNames.EndParthner)
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.EndParthner)
            Else
                Me.EndParthner = MyBase.SetLongAsString(ColumnNames.EndParthner, Value)
            End If
        End Set
    End Property
				
#End Region  
	
#Region "Column Names"
    ''' <summary>
    ''' Holds the database column names as constants and maps each one to its property name. In this
    ''' table, every column name is spelled the same as its property name.
    ''' </summary>
    Public class ColumnNames
  
        Public Const XDID As String = "XDID"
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
        Public Const EndParthner As String = "EndParthner"

        ''' <summary>
        ''' On the first call it fills a shared Hashtable from column name to property name, then
        ''' looks up columnName. For example, "Speed" returns "Speed". A name not in the table
        ''' returns Nothing.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' The table is built only once and then reused by every later call on any instance.
            If ht Is Nothing Then
                
                ht = new Hashtable
				
                ht(XDID) = _XD.PropertyNames.XDID
                ht(PlayerID1) = _XD.PropertyNames.PlayerID1
                ht(PlayerID2) = _XD.PropertyNames.PlayerID2
                ht(Control) = _XD.PropertyNames.Control
                ht(MixCountry) = _XD.PropertyNames.MixCountry
                ht(Speed) = _XD.PropertyNames.Speed
                ht(Stamina) = _XD.PropertyNames.Stamina
                ht(Serve) = _XD.PropertyNames.Serve
                ht(Warmup) = _XD.PropertyNames.Warmup
                ht(Consistence) = _XD.PropertyNames.Consistence
                ht(Netshot) = _XD.PropertyNames.Netshot
                ht(Defensive) = _XD.PropertyNames.Defensive
                ht(Performance) = _XD.PropertyNames.Performance
                ht(EndParthner) = _XD.PropertyNames.EndParthner

			End If
			' Hashtable returns Nothing for a missing key, and CType passes Nothing through, so an
			' unknown or wrongly cased column name gives Nothing instead of an exception.
			Return CType(ht(columnName), String)
            		
        End Function
		
		''' <summary>
		''' Shared across all instances, and Nothing until the first ToPropertyName call.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
				
    End Class
#End Region	
  
#Region "Property Names"
    ''' <summary>
    ''' Holds the property names as constants and maps each one back to its column name; this is the
    ''' reverse of ColumnNames.ToPropertyName.
    ''' </summary>
    Public class PropertyNames
  
        Public Const XDID As String = "XDID"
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
        Public Const EndParthner As String = "EndParthner"

        ''' <summary>
        ''' Builds its own shared Hashtable on the first call, keyed by property name. An unknown
        ''' property name returns Nothing.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then
                
                ht = new Hashtable
				
                ht(XDID) = _XD.ColumnNames.XDID
                ht(PlayerID1) = _XD.ColumnNames.PlayerID1
                ht(PlayerID2) = _XD.ColumnNames.PlayerID2
                ht(Control) = _XD.ColumnNames.Control
                ht(MixCountry) = _XD.ColumnNames.MixCountry
                ht(Speed) = _XD.ColumnNames.Speed
                ht(Stamina) = _XD.ColumnNames.Stamina
                ht(Serve) = _XD.ColumnNames.Serve
                ht(Warmup) = _XD.ColumnNames.Warmup
                ht(Consistence) = _XD.ColumnNames.Consistence
                ht(Netshot) = _XD.ColumnNames.Netshot
                ht(Defensive) = _XD.ColumnNames.Defensive
                ht(Performance) = _XD.ColumnNames.Performance
                ht(EndParthner) = _XD.ColumnNames.EndParthner

			End If
			' The lookup uses the Hashtable's default key comparison, so names must match exactly,
			' including case.
			Return CType(ht(propertyName), String)
            		
        End Function
		
		Shared Private ht As Hashtable = Nothing		
    End Class
#End Region	
	
#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ string properties, for code that refers to those properties by name, such as
    ''' text-based data binding.
    ''' </summary>
    Public class StringPropertyNames
  
        ''' <summary>
        ''' Each constant is the typed property's name with an s_ prefix; these names have no entry
        ''' in either mapping table.
        ''' </summary>
        Public Const XDID As String = "s_XDID"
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
        Public Const EndParthner As String = "s_EndParthner"

    End Class
#End Region		
End Class
