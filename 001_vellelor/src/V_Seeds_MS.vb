' Maps the V_Seeds_MS query source to a typed entity, so rows read through the dOOdads base class
' show up as Int64 and String properties named after their columns. Reads and writes go through
' the base Get/Set helpers, keyed by the constants in ColumnNames. The Where and Aggregate clause
' objects add WhereParameter and AggregateParameter objects to the entity's shared Query, so
' filters have to be added before Load runs. WhereClauseReset, AggregateClauseReset and FlushData
' clear that state between queries. The nested Parameters class supplies a fresh typed
' SQLiteParameter for each column, and ColumnNames and PropertyNames translate between column
' names and property names.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite
Public Class V_Seeds_MS
    Inherits SqliteEntity

    ''' <summary>
    ''' Created lazily by the Where property and set back to Nothing by FlushData, so each flush
    ''' gives the next query a clause with an empty cache.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    ''' <summary>
    ''' Created lazily by the Aggregate property and cleared by FlushData, the same way as the where
    ''' clause.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing

    ''' <summary>
    ''' QuerySource and MappingName both name V_Seeds_MS, so loads read from that source and the
    ''' columns map to the properties below.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "V_Seeds_MS"
        Me.MappingName = "V_Seeds_MS"
    End Sub

    ''' <summary>
    ''' Only forwards to the base AddNew and adds no default values, so a new row starts with
    ''' whatever the base class gives each column.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub

    ''' <summary>
    ''' The cached clause objects are dropped before the base flush, so the next Where or Aggregate
    ''' access builds a new clause and does not hand back parameters cached against earlier data.
    ''' </summary>
    Public Overrides Sub FlushData()
        Me._whereClause = Nothing
        Me._aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Loads through the entity's Query with "AND" as the conjunction, so any where parameters
    ''' added through Where before this call are combined with AND. Add filters first, then call
    ''' this.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return Me.Query.Load("AND")
    End Function

#Region "Where Clause"
    ''' <summary>
    ''' Holds one cached WhereParameter per column and registers each one on the owning entity's
    ''' Query the first time it is read. The cache means reading Where.SeedNo twice in one query
    ''' refers to a single condition.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Builds a new WhereParameter on every read, unlike the cached properties of the outer
        ''' clause. Reading TearOff.SeedNo twice therefore adds two separate conditions on the same
        ''' column, for example a lower and an upper bound.
        ''' </summary>
        Public class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
	
	
            ''' <summary>
            ''' Each read creates a new parameter with the Equal operand, bound to the column's
            ''' typed SQLite parameter.
            ''' </summary>
            Public ReadOnly Property SeedID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedID, Parameters.SeedID, WhereParameter.Operand.Equal)
                    ' Registering the parameter on the query right away is what makes it take part
                    ' in the next Load. The object returned is the one the query holds, so
                    ' whatever the caller sets on it applies to that query.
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
            ''' Events is a string column, so the parameter from Parameters.Events has DbType.String
            ''' and not Int64.
            ''' </summary>
            Public ReadOnly Property Events() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property ID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property SeedNo() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedNo, Parameters.SeedNo, WhereParameter.Operand.Equal)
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
            ''' PlayerName is one of four string columns, together with Events, CountryName and
            ''' CountryCode. The others are Int64.
            ''' </summary>
            Public ReadOnly Property PlayerName() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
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
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' The clause this tear-off serves. Through it, every tear-off property reaches the
            ''' entity's Query.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' Lazily takes a single parameter from the tear-off and keeps it. The first read adds a
        ''' condition to the query and later reads return that same object until WhereClauseReset or
        ''' FlushData.
        ''' </summary>
        Public ReadOnly Property SeedID() As WhereParameter 
            Get
                If _SeedID_W Is Nothing Then
                    _SeedID_W = TearOff.SeedID
                End If
                Return _SeedID_W
            End Get
        End Property

        ''' <summary>
        ''' Same caching as SeedID. The condition is added only on the first read after a reset.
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
        ''' Cached the same way. Events filters compare against a string parameter.
        ''' </summary>
        Public ReadOnly Property Events() As WhereParameter 
            Get
                If _Events_W Is Nothing Then
                    _Events_W = TearOff.Events
                End If
                Return _Events_W
            End Get
        End Property

        ''' <summary>
        ''' ID is a separate column from SeedID, PlayerID and CountryID, and each has its own cache
        ''' field and its own condition.
        ''' </summary>
        Public ReadOnly Property ID() As WhereParameter 
            Get
                If _ID_W Is Nothing Then
                    _ID_W = TearOff.ID
                End If
                Return _ID_W
            End Get
        End Property

        ''' <summary>
        ''' Cached the same way. The first read adds one SeedNo equality condition to the query.
        ''' </summary>
        Public ReadOnly Property SeedNo() As WhereParameter 
            Get
                If _SeedNo_W Is Nothing Then
                    _SeedNo_W = TearOff.SeedNo
                End If
                Return _SeedNo_W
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
        ''' Cached the same way. PlayerName conditions bind a string parameter.
        ''' </summary>
        Public ReadOnly Property PlayerName() As WhereParameter 
            Get
                If _PlayerName_W Is Nothing Then
                    _PlayerName_W = TearOff.PlayerName
                End If
                Return _PlayerName_W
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

        Public ReadOnly Property CountryName() As WhereParameter 
            Get
                If _CountryName_W Is Nothing Then
                    _CountryName_W = TearOff.CountryName
                End If
                Return _CountryName_W
            End Get
        End Property

        ''' <summary>
        ''' Cached the same way as the other where properties.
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
        ''' One cache slot per column. Nothing here means no condition has been taken yet through
        ''' the cached property since the last reset.
        ''' </summary>
        Private _SeedID_W As WhereParameter = Nothing
        Private _TournamentID_W As WhereParameter = Nothing
        Private _Events_W As WhereParameter = Nothing
        Private _ID_W As WhereParameter = Nothing
        Private _SeedNo_W As WhereParameter = Nothing
        Private _PlayerID_W As WhereParameter = Nothing
        Private _PlayerName_W As WhereParameter = Nothing
        Private _CountryID_W As WhereParameter = Nothing
        Private _CountryName_W As WhereParameter = Nothing
        Private _CountryCode_W As WhereParameter = Nothing

        ''' <summary>
        ''' Clears both sides of the where state: the cached parameters here and the parameters
        ''' already registered on the query. Clearing only the cache would leave old conditions on
        ''' the query.
        ''' </summary>
        Public Sub WhereClauseReset()

        _SeedID_W = Nothing
        _TournamentID_W = Nothing
        _Events_W = Nothing
        _ID_W = Nothing
        _SeedNo_W = Nothing
        _PlayerID_W = Nothing
        _PlayerName_W = Nothing
        _CountryID_W = Nothing
        _CountryName_W = Nothing
        _CountryCode_W = Nothing
            ' Without this flush, conditions added earlier, including those from tear-offs that
            ' were never cached, would still filter the next Load.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
        ''' <summary>
        ''' The entity whose Query receives every parameter built by this clause and its tear-off.
        ''' </summary>
        Private _entity As BusinessEntity
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        ''' <summary>
        ''' A single tear-off per clause, created on first use. It holds no state besides the
        ''' clause, so sharing it is enough.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter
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
    ''' Creates the clause on first access and keeps it until FlushData, so cached conditions last
    ''' across calls on the same entity.
    ''' </summary>
    Public ReadOnly Property Where As WhereClause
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
    ''' Works like WhereClause but for aggregates: each column gets a cached AggregateParameter that
    ''' is added to the entity's Query on first read.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
        ''' <summary>
        ''' Like the where tear-off, this builds and registers a new AggregateParameter on every
        ''' read, so one column can take part in more than one aggregate.
        ''' </summary>
        Public class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
	
		
            Public ReadOnly Property SeedID() As AggregateParameter
                Get
                    ' Aggregate parameters get only the column name and its typed parameter, with
                    ' no operand. The local is named where even though it holds an aggregate
                    ' parameter.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedID, Parameters.SeedID)
                    ' Registration goes through AddAggregateParameter, the collection that
                    ' AggregateClauseReset clears with FlushAggregateParameters.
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

            Public ReadOnly Property ID() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID, Parameters.ID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property SeedNo() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedNo, Parameters.SeedNo)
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

            Public ReadOnly Property PlayerName() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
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
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' The owning aggregate clause. The tear-off reaches the entity's Query through it.
            ''' </summary>
            Private _clause as AggregateClause
        End Class
#End Region	

        ''' <summary>
        ''' Cached like the where properties. The first read adds one aggregate on SeedID and later
        ''' reads return it until the aggregate state is reset.
        ''' </summary>
        Public ReadOnly Property SeedID() As AggregateParameter 
            Get
                If _SeedID_W Is Nothing Then
                    _SeedID_W = TearOff.SeedID
                End If
                Return _SeedID_W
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

        ''' <summary>
        ''' Events is a string column, so its aggregate parameter binds DbType.String.
        ''' </summary>
        Public ReadOnly Property Events() As AggregateParameter 
            Get
                If _Events_W Is Nothing Then
                    _Events_W = TearOff.Events
                End If
                Return _Events_W
            End Get
        End Property

        Public ReadOnly Property ID() As AggregateParameter 
            Get
                If _ID_W Is Nothing Then
                    _ID_W = TearOff.ID
                End If
                Return _ID_W
            End Get
        End Property

        Public ReadOnly Property SeedNo() As AggregateParameter 
            Get
                If _SeedNo_W Is Nothing Then
                    _SeedNo_W = TearOff.SeedNo
                End If
                Return _SeedNo_W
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

        Public ReadOnly Property PlayerName() As AggregateParameter 
            Get
                If _PlayerName_W Is Nothing Then
                    _PlayerName_W = TearOff.PlayerName
                End If
                Return _PlayerName_W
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

        Public ReadOnly Property CountryName() As AggregateParameter 
            Get
                If _CountryName_W Is Nothing Then
                    _CountryName_W = TearOff.CountryName
                End If
                Return _CountryName_W
            End Get
        End Property

        ''' <summary>
        ''' Cached the same way as the other aggregate properties.
        ''' </summary>
        Public ReadOnly Property CountryCode() As AggregateParameter 
            Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
                Return _CountryCode_W
            End Get
        End Property

        ''' <summary>
        ''' One cache slot per column for aggregates. These are separate from the where cache fields
        ''' with the same names in WhereClause.
        ''' </summary>
        Private _SeedID_W As AggregateParameter = Nothing
        Private _TournamentID_W As AggregateParameter = Nothing
        Private _Events_W As AggregateParameter = Nothing
        Private _ID_W As AggregateParameter = Nothing
        Private _SeedNo_W As AggregateParameter = Nothing
        Private _PlayerID_W As AggregateParameter = Nothing
        Private _PlayerName_W As AggregateParameter = Nothing
        Private _CountryID_W As AggregateParameter = Nothing
        Private _CountryName_W As AggregateParameter = Nothing
        Private _CountryCode_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Clears the cached aggregate parameters and flushes the aggregates registered on the
        ''' query, so both views of the aggregate state start empty together.
        ''' </summary>
        Public Sub AggregateClauseReset()

        _SeedID_W = Nothing
        _TournamentID_W = Nothing
        _Events_W = Nothing
        _ID_W = Nothing
        _SeedNo_W = Nothing
        _PlayerID_W = Nothing
        _PlayerName_W = Nothing
        _CountryID_W = Nothing
        _CountryName_W = Nothing
        _CountryCode_W = Nothing
            ' Flushing the query is what actually removes earlier aggregates from the next Load.
            ' Clearing the fields alone only forgets the references.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
	
        ''' <summary>
        ''' The entity whose Query collects the aggregate parameters.
        ''' </summary>
        Private _entity As BusinessEntity
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        ''' <summary>
        ''' Created on first use and shared by every cached aggregate property.
        ''' </summary>
        Private _tearOff As TearOffAggregateParameter
        Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffAggregateParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Lazily builds the aggregate clause and keeps it until FlushData sets the field back to
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Aggregate As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property
#End Region	

#Region "Table Column's"
    ''' <summary>
    ''' Returns Nothing, so this entity supplies no insert command of its own.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
        Return Nothing
    End Function
	
    ''' <summary>
    ''' Returns Nothing, so no update command is built for V_Seeds_MS.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
        Return Nothing
    End Function
	
    ''' <summary>
    ''' Returns Nothing, so no delete command is provided either.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand
        Return Nothing
    End Function
		
    ''' <summary>
    ''' Each shared property builds a new SQLiteParameter on every call, named after the column and
    ''' typed Int64 or String to match the typed property of the same name. Callers never share one
    ''' parameter object.
    ''' </summary>
    Protected class Parameters 
		
        ''' <summary>
        ''' SeedID is Int64 here, matching the Int64 SeedID property and its GetLong and SetLong
        ''' accessors.
        ''' </summary>
        Public Shared ReadOnly Property SeedID As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.SeedID, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property TournamentID As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
            End Get
        End Property

        ''' <summary>
        ''' Events is DbType.String, matching the String Events property read through GetString.
        ''' </summary>
        Public Shared ReadOnly Property Events As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Events, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property ID As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.ID, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property SeedNo As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.SeedNo, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property PlayerID As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
            End Get
        End Property

        ''' <summary>
        ''' PlayerName is DbType.String.
        ''' </summary>
        Public Shared ReadOnly Property PlayerName As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.PlayerName, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property CountryID As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property CountryName As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.CountryName, DbType.String)
            End Get
        End Property

        ''' <summary>
        ''' CountryCode is DbType.String, the last of the four string columns.
        ''' </summary>
        Public Shared ReadOnly Property CountryCode As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.CountryCode, DbType.String)
            End Get
        End Property

	End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' Database column names as constants. The base Get and Set helpers, the where and aggregate
    ''' parameters and the SQLite parameter names all key on these.
    ''' </summary>
    public class ColumnNames
        
        ''' <summary>
        ''' Column names and property names are spelled the same for every column, so the two lookup
        ''' tables below map each name to itself.
        ''' </summary>
        Public Const SeedID As String = "SeedID"
        Public Const TournamentID As String = "TournamentID"
        Public Const Events As String = "Events"
        Public Const ID As String = "ID"
        Public Const SeedNo As String = "SeedNo"
        Public Const PlayerID As String = "PlayerID"
        Public Const PlayerName As String = "PlayerName"
        Public Const CountryID As String = "CountryID"
        Public Const CountryName As String = "CountryName"
        Public Const CountryCode As String = "CountryCode"

        ''' <summary>
        ''' Translates a column name to its property name through a Hashtable that is built on the
        ''' first call and reused after that.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' The table is filled only once for the whole process, because ht is Shared and stays
            ' set after the first call.
            If ht Is Nothing Then

                ht = new Hashtable
                ' Keys are the column constants and values are the matching PropertyNames
                ' constants. For example, SeedNo maps to SeedNo.
                ht(SeedID) = V_Seeds_MS.PropertyNames.SeedID
                ht(TournamentID) = V_Seeds_MS.PropertyNames.TournamentID
                ht(Events) = V_Seeds_MS.PropertyNames.Events
                ht(ID) = V_Seeds_MS.PropertyNames.ID
                ht(SeedNo) = V_Seeds_MS.PropertyNames.SeedNo
                ht(PlayerID) = V_Seeds_MS.PropertyNames.PlayerID
                ht(PlayerName) = V_Seeds_MS.PropertyNames.PlayerName
                ht(CountryID) = V_Seeds_MS.PropertyNames.CountryID
                ht(CountryName) = V_Seeds_MS.PropertyNames.CountryName
                ht(CountryCode) = V_Seeds_MS.PropertyNames.CountryCode

            End If

            ' A name that is not in the table makes the Hashtable return Nothing, and CStr passes
            ' that through as Nothing. Lookups are case-sensitive, so seedid does not match
            ' SeedID.
            Return CStr(ht(columnName))

        End Function


        ''' <summary>
        ''' Shared lazy cache for ToPropertyName. It is separate from the ht field in PropertyNames.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing		
    End Class
#End Region	
	
#Region "PropertyNames"
    ''' <summary>
    ''' Property names as constants, with a reverse lookup back to column names.
    ''' </summary>
    public class PropertyNames
        
        Public Const SeedID As String = "SeedID"
        Public Const TournamentID As String = "TournamentID"
        Public Const Events As String = "Events"
        Public Const ID As String = "ID"
        Public Const SeedNo As String = "SeedNo"
        Public Const PlayerID As String = "PlayerID"
        Public Const PlayerName As String = "PlayerName"
        Public Const CountryID As String = "CountryID"
        Public Const CountryName As String = "CountryName"
        Public Const CountryCode As String = "CountryCode"

        ''' <summary>
        ''' Mirrors ToPropertyName: builds its own Shared Hashtable on first use and maps each
        ''' property name to its column.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = new Hashtable
                ht(SeedID) = V_Seeds_MS.ColumnNames.SeedID
                ht(TournamentID) = V_Seeds_MS.ColumnNames.TournamentID
                ht(Events) = V_Seeds_MS.ColumnNames.Events
                ht(ID) = V_Seeds_MS.ColumnNames.ID
                ht(SeedNo) = V_Seeds_MS.ColumnNames.SeedNo
                ht(PlayerID) = V_Seeds_MS.ColumnNames.PlayerID
                ht(PlayerName) = V_Seeds_MS.ColumnNames.PlayerName
                ht(CountryID) = V_Seeds_MS.ColumnNames.CountryID
                ht(CountryName) = V_Seeds_MS.ColumnNames.CountryName
                ht(CountryCode) = V_Seeds_MS.ColumnNames.CountryCode

            End If

            ' An unknown property name gives Nothing, because the Hashtable has no entry for it.
            Return CStr(ht(propertyName))

        End Function

        ''' <summary>
        ''' Shared cache for ToColumnName. It is filled once and never cleared.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing			

    End Class
#End Region	
	
#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ string-form properties, each being the typed property's name with an s_
    ''' prefix, for example s_SeedNo for SeedNo.
    ''' </summary>
    public class StringPropertyNames
        
        Public Const SeedID As String = "s_SeedID"
        Public Const TournamentID As String = "s_TournamentID"
        Public Const Events As String = "s_Events"
        Public Const ID As String = "s_ID"
        Public Const SeedNo As String = "s_SeedNo"
        Public Const PlayerID As String = "s_PlayerID"
        Public Const PlayerName As String = "s_PlayerName"
        Public Const CountryID As String = "s_CountryID"
        Public Const CountryName As String = "s_CountryName"
        Public Const CountryCode As String = "s_CountryCode"

    End Class
#End Region		
	
#Region "Properties" 
        ''' <summary>
        ''' Typed accessors read and write the current row through the base helpers by column name.
        ''' Int64 columns use GetLong and SetLong.
        ''' </summary>
        Public Overridable Property SeedID As Int64
            Get
                ' The value comes straight from the base GetLong. A null column is not checked
                ' here, and s_SeedID is the way to test or clear nulls.
                Return MyBase.GetLong(ColumnNames.SeedID)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetLong(ColumnNames.SeedID, Value)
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
        ''' String columns use GetString and SetString and need no conversion.
        ''' </summary>
        Public Overridable Property Events As String
            Get
                Return MyBase.GetString(ColumnNames.Events)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.Events, Value)
            End Set
        End Property

        ''' <summary>
        ''' ID is read and written on its own column, separate from SeedID, PlayerID and CountryID.
        ''' </summary>
        Public Overridable Property ID As Int64
            Get
                Return MyBase.GetLong(ColumnNames.ID)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetLong(ColumnNames.ID, Value)
            End Set
        End Property

        Public Overridable Property SeedNo As Int64
            Get
                Return MyBase.GetLong(ColumnNames.SeedNo)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetLong(ColumnNames.SeedNo, Value)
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

        Public Overridable Property PlayerName As String
            Get
                Return MyBase.GetString(ColumnNames.PlayerName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.PlayerName, Value)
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

        Public Overridable Property CountryName As String
            Get
                Return MyBase.GetString(ColumnNames.CountryName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.CountryName, Value)
            End Set
        End Property

        ''' <summary>
        ''' CountryCode is stored and read as a String.
        ''' </summary>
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
        ''' String-form view of SeedID: a null column reads as String.Empty, and setting
        ''' String.Empty makes the column null again, so the two directions round-trip.
        ''' </summary>
        Public Overridable Property s_SeedID As String
            Get
                ' The null test comes first, so GetLongAsString is only called on a column that
                ' holds a value.
                If Me.IsColumnNull(ColumnNames.SeedID) then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.SeedID)
                End If
            End Get
            Set(ByVal Value As String)
                ' VB string equality treats Nothing as equal to String.Empty, so assigning Nothing
                ' also makes the column null.
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.SeedID)
                Else
                    ' A non-empty string goes through SetLongAsString, and the result is written
                    ' through the typed SeedID property, so a subclass that overrides SeedID sees
                    ' the assignment.
                    Me.SeedID = MyBase.SetLongAsString(ColumnNames.SeedID, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same null and empty-string handling as s_SeedID, for TournamentID.
        ''' </summary>
        Public Overridable Property s_TournamentID As String
            Get
                If Me.IsColumnNull(ColumnNames.TournamentID) then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.TournamentID)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.TournamentID)
                Else
                    Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' For the string column Events, GetStringAsString and SetStringAsString are used. Setting
        ''' "" still makes the column null and does not store an empty string.
        ''' </summary>
        Public Overridable Property s_Events As String
            Get
                If Me.IsColumnNull(ColumnNames.Events) then
                    Return String.Empty
                Else
                    Return MyBase.GetStringAsString(ColumnNames.Events)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.Events)
                Else
                    Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for ID: null reads as "", and "" or Nothing writes null.
        ''' </summary>
        Public Overridable Property s_ID As String
            Get
                If Me.IsColumnNull(ColumnNames.ID) then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.ID)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.ID)
                Else
                    Me.ID = MyBase.SetLongAsString(ColumnNames.ID, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' Example: setting s_SeedNo to "" makes SeedNo null and reading s_SeedNo then gives "".
        ''' Any other string is converted and stored through the SeedNo property.
        ''' </summary>
        Public Overridable Property s_SeedNo As String
            Get
                If Me.IsColumnNull(ColumnNames.SeedNo) then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.SeedNo)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.SeedNo)
                Else
                    Me.SeedNo = MyBase.SetLongAsString(ColumnNames.SeedNo, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for PlayerID, converted through the long helpers.
        ''' </summary>
        Public Overridable Property s_PlayerID As String
            Get
                If Me.IsColumnNull(ColumnNames.PlayerID) then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.PlayerID)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.PlayerID)
                Else
                    Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' PlayerName uses the string helpers, so an empty name cannot be stored through this
        ''' property and becomes null.
        ''' </summary>
        Public Overridable Property s_PlayerName As String
            Get
                If Me.IsColumnNull(ColumnNames.PlayerName) then
                    Return String.Empty
                Else
                    Return MyBase.GetStringAsString(ColumnNames.PlayerName)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.PlayerName)
                Else
                    Me.PlayerName = MyBase.SetStringAsString(ColumnNames.PlayerName, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for CountryID through the long helpers.
        ''' </summary>
        Public Overridable Property s_CountryID As String
            Get
                If Me.IsColumnNull(ColumnNames.CountryID) then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.CountryID)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.CountryID)
                Else
                    Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' CountryName follows the string pattern, where "" means null.
        ''' </summary>
        Public Overridable Property s_CountryName As String
            Get
                If Me.IsColumnNull(ColumnNames.CountryName) then
                    Return String.Empty
                Else
                    Return MyBase.GetStringAsString(ColumnNames.CountryName)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.CountryName)
                Else
                    Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)                
                End If
            End Set
        End Property

        ''' <summary>
        ''' CountryCode follows the string pattern: a null column reads as "", and "" or Nothing
        ''' writes null.
        ''' </summary>
        Public Overridable Property s_CountryCode As String
            Get
                If Me.IsColumnNull(ColumnNames.CountryCode) then
                    Return String.Empty
                Else
                    Return MyBase.GetStringAsString(ColumnNames.CountryCode)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value then
                    Me.SetColumnNull(ColumnNames.CountryCode)
                Else
                    Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)                
                End If
            End Set
        End Property


#End Region  	

End Class
