' Maps the SQLite source named V_RankSystem to a dOOdads entity with four columns: Name, Level,
' Round and Point. Values are read and written through typed properties and through s_ string
' properties that map the empty string to a null column. Filters and aggregates are built through
' the lazily created Where and Aggregate clauses, which add parameter objects to the entity's
' Query before LoadAll runs it. The entity supplies no insert, update or delete command, so only
' the reading side is built here. FlushData drops both cached clauses so that later filters start
' from new clause objects.
Imports Finisar.SQLite
Imports MyGeneration.dOOdads

Public Class V_RankSystem
    Inherits MyGeneration.dOOdads.SQLiteEntity

    ''' <summary>
    ''' Created on first use of Where and kept until FlushData, so every Where access in between
    ''' shares one clause and its cached parameters.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    Private _aggregateClause As AggregateClause = Nothing

    Public Sub New()
        ' Both the query source and the mapping name point at the same V_RankSystem source.
        Me.QuerySource = "V_RankSystem"
        Me.MappingName = "V_RankSystem"
    End Sub

    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub

    ''' <summary>
    ''' The cached clauses are cleared before the base flush, so the next Where or Aggregate access
    ''' builds a fresh clause instead of handing back parameters cached from earlier loads.
    ''' </summary>
    Public Overrides Sub FlushData()
        _whereClause = Nothing
        _aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Runs whatever Query holds, passing "AND" as the conjunction that joins the where parameters
    ''' added through Where or TearOff.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return Me.Query.Load("AND")
    End Function

#Region "Properties"
    Public Overridable Property Name() As String
        Get
            Return MyBase.GetString("Name")
        End Get
        Set(ByVal value As String)
            MyBase.SetString("Name", value)
        End Set
    End Property

    ''' <summary>
    ''' Level and Point are read and written as 64-bit Long values, matching the Int64 parameters
    ''' declared for them below.
    ''' </summary>
    Public Overridable Property Level() As Long
        Get
            Return MyBase.GetLong("Level")
        End Get
        Set(ByVal value As Long)
            MyBase.SetLong("Level", value)
        End Set
    End Property

    Public Overridable Property Round() As String
        Get
            Return MyBase.GetString("Round")
        End Get
        Set(ByVal value As String)
            MyBase.SetString("Round", value)
        End Set
    End Property

    Public Overridable Property Point() As Long
        Get
            Return MyBase.GetLong("Point")
        End Get
        Set(ByVal value As Long)
            MyBase.SetLong("Point", value)
        End Set
    End Property
#End Region

#Region "String Properties"
    ''' <summary>
    ''' Null and the empty string cannot be told apart through this property, because the getter
    ''' turns a null column into "" and the setter turns "" back into null.
    ''' </summary>
    Public Overridable Property s_Name() As String
        Get
            If Me.IsColumnNull("Name") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("Name")
        End Get
        Set(ByVal value As String)
            If String.Empty = value Then
                Me.SetColumnNull("Name")
            Else
                ' The converted value is stored through the Name property rather than directly, so
                ' any override of Name also runs for string input.
                Name = MyBase.SetStringAsString("Name", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' For example, setting s_Level to "" makes the Level column null. Setting it to "42" passes
    ''' the text through SetLongAsString, and the result is assigned through Level.
    ''' </summary>
    Public Overridable Property s_Level() As String
        Get
            If Me.IsColumnNull("Level") Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString("Level")
        End Get
        Set(ByVal value As String)
            If String.Empty = value Then
                Me.SetColumnNull("Level")
            Else
                Level = MyBase.SetLongAsString("Level", value)
            End If
        End Set
    End Property

    Public Overridable Property s_Round() As String
        Get
            If Me.IsColumnNull("Round") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("Round")
        End Get
        Set(ByVal value As String)
            If String.Empty = value Then
                Me.SetColumnNull("Round")
            Else
                Round = MyBase.SetStringAsString("Round", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This follows the same null and empty-string rule as s_Level, with Point in place of Level.
    ''' </summary>
    Public Overridable Property s_Point() As String
        Get
            If Me.IsColumnNull("Point") Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString("Point")
        End Get
        Set(ByVal value As String)
            If String.Empty = value Then
                Me.SetColumnNull("Point")
            Else
                Point = MyBase.SetLongAsString("Point", value)
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' The clause is created with Me, so every parameter it makes is added to this entity's Query.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property

    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property

    ''' <summary>
    ''' This and the two overrides below return Nothing, so the entity builds no command for writing
    ''' rows.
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

#Region "SQLiteEntity_SprocParameters(BCMDAT)"

    ''' <summary>
    ''' Each getter in this class builds a new SQLiteParameter on every call, so two where or
    ''' aggregate parameters never share one parameter object.
    ''' </summary>
    Protected Class Parameters

        Public Shared ReadOnly Property Name As SQLiteParameter
            Get
                ' String columns use DbType.String, and the Long columns Level and Point use
                ' DbType.Int64.
                Return New SQLiteParameter(ColumnNames.Name, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Level As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Level, DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Round As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Round, DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Point As SQLiteParameter
            Get
                Return New SQLiteParameter(ColumnNames.Point, DbType.Int64)
            End Get
        End Property

    End Class
#End Region

#Region "ColumnNames"
    Public Class ColumnNames

        Public Const Name As String = "Name"
        Public Const Level As String = "Level"
        Public Const Round As String = "Round"
        Public Const Point As String = "Point"

        ''' <summary>
        ''' Builds a shared lookup on the first call and reuses it afterwards. Column and property
        ''' names are the same here, so "Level" maps to "Level". A name that is not in the table
        ''' gives a Nothing lookup, which CStr passes on as Nothing.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            If ht Is Nothing Then

                ht = New Hashtable

                ht(Name) = "Name"
                ht(Level) = "Level"
                ht(Round) = "Round"
                ht(Point) = "Point"

            End If

            ' Hashtable returns Nothing for a missing key instead of throwing, so an unknown
            ' column name reaches CStr as Nothing.
            Return CStr(ht(columnName))

        End Function

        Shared Private ht As Hashtable = Nothing
    End Class

    Public Class PropertyNames

        Public Const Name As String = "Name"
        Public Const Level As String = "Level"
        Public Const Round As String = "Round"
        Public Const Point As String = "Point"

        ''' <summary>
        ''' Works like ColumnNames.ToPropertyName in the other direction, with its own shared table
        ''' built on the first call.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = New Hashtable

                ht(Name) = ColumnNames.Name
                ht(Level) = ColumnNames.Level
                ht(Round) = ColumnNames.Round
                ht(Point) = ColumnNames.Point

            End If

            Return CStr(ht(propertyName))

        End Function

        Shared Private ht As Hashtable = Nothing
    End Class

    ''' <summary>
    ''' These hold the names of the s_ string properties and have no lookup function.
    ''' </summary>
    Public Class StringPropertyNames

        Public Const Name As String = "s_Name"
        Public Const Level As String = "s_Level"
        Public Const Round As String = "s_Round"
        Public Const Point As String = "s_Point"

    End Class
#End Region

#Region "Where Clause"
    ''' <summary>
    ''' Offers two ways to filter. The cached properties Name, Level, Round and Point add one
    ''' parameter per column until WhereClauseReset, while TearOff adds a new one on every access.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' The tear-off object itself is cached, but every property read on it still adds a new
        ''' parameter to the Query.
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
        Public Class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property Name() As WhereParameter
                Get
                    ' Every tear-off parameter starts with the Equal operand, and it is registered
                    ' on the Query as soon as it is created. For example, reading TearOff.Name
                    ' twice adds two Name conditions, which lets two conditions be placed on one
                    ' column.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Name, Parameters.Name, WhereParameter.Operand.Equal)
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

            Public ReadOnly Property Round() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Point() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Private _clause As WhereClause
        End Class
#End Region

        ''' <summary>
        ''' Reading Where.Name twice returns the same parameter and adds it to the Query only once,
        ''' because the tear-off is used only while the cache is empty.
        ''' </summary>
        Public ReadOnly Property Name() As WhereParameter
            Get
                If _Name_W Is Nothing Then
                    _Name_W = TearOff.Name
                End If
                Return _Name_W
            End Get
        End Property

        Public ReadOnly Property Level() As WhereParameter
            Get
                If _Level_W Is Nothing Then
                    _Level_W = TearOff.Level
                End If
                Return _Level_W
            End Get
        End Property

        Public ReadOnly Property Round() As WhereParameter
            Get
                If _Round_W Is Nothing Then
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        Public ReadOnly Property Point() As WhereParameter
            Get
                If _Point_W Is Nothing Then
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

        Private _Name_W As WhereParameter = Nothing
        Private _Level_W As WhereParameter = Nothing
        Private _Round_W As WhereParameter = Nothing
        Private _Point_W As WhereParameter = Nothing

        ''' <summary>
        ''' The caches must be cleared together with the Query's where parameters. If only the Query
        ''' were flushed, a cached property would return a parameter the Query no longer holds, and
        ''' it would not be added again.
        ''' </summary>
        Public Sub WhereClauseReset()

            _Name_W = Nothing
            _Level_W = Nothing
            _Round_W = Nothing
            _Point_W = Nothing
            Me._entity.Query.FlushWhereParameters()

        End Sub

        ''' <summary>
        ''' The type is BusinessEntity, so only members reachable through Query are used here.
        ''' </summary>
        Private _entity As BusinessEntity
        Private _tearOff As TearOffWhereParameter
    End Class

    ''' <summary>
    ''' Mirrors WhereClause for aggregates. Cached properties add one AggregateParameter per column,
    ''' and TearOff adds a new one on every read.
    ''' </summary>
    Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        Public ReadOnly Property TearOff() As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffAggregateParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

#Region "AggregateParameter TearOff's"
        Public Class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property Name() As AggregateParameter
                Get
                    ' Unlike a where parameter, this one takes no operand. It is added to the
                    ' Query's aggregate list as soon as it is created.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Name, Parameters.Name)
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

            Public ReadOnly Property Round() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Round, Parameters.Round)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Point() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Private _clause As AggregateClause
        End Class
#End Region

        ''' <summary>
        ''' The first read adds this column's aggregate parameter to the Query, and later reads
        ''' return the same object until AggregateClauseReset.
        ''' </summary>
        Public ReadOnly Property Name() As AggregateParameter
            Get
                If _Name_W Is Nothing Then
                    _Name_W = TearOff.Name
                End If
                Return _Name_W
            End Get
        End Property

        Public ReadOnly Property Level() As AggregateParameter
            Get
                If _Level_W Is Nothing Then
                    _Level_W = TearOff.Level
                End If
                Return _Level_W
            End Get
        End Property

        Public ReadOnly Property Round() As AggregateParameter
            Get
                If _Round_W Is Nothing Then
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        Public ReadOnly Property Point() As AggregateParameter
            Get
                If _Point_W Is Nothing Then
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

        Private _Name_W As AggregateParameter = Nothing
        Private _Level_W As AggregateParameter = Nothing
        Private _Round_W As AggregateParameter = Nothing
        Private _Point_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Clears the cached aggregate parameters and the Query's aggregate list together, so the
        ''' next cached read adds a fresh parameter.
        ''' </summary>
        Public Sub AggregateClauseReset()

            _Name_W = Nothing
            _Level_W = Nothing
            _Round_W = Nothing
            _Point_W = Nothing
            Me._entity.Query.FlushAggregateParameters()

        End Sub

        Private _entity As BusinessEntity
        Private _tearOff As TearOffAggregateParameter
    End Class

#End Region

End Class
