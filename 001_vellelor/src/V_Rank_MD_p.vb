' Maps the twelve columns of the SQLite source "V_Rank_MD_p" onto a MyGeneration dOOdads entity,
' so rows can be loaded and read as typed or string properties. Filters and aggregates are built
' through the Where and Aggregate objects: each one registers parameters on the entity's Query,
' and LoadAll then runs the select with them. The nested Parameters, ColumnNames, PropertyNames
' and StringPropertyNames classes give each column its SQLite parameter, its column name, its
' property name and its string-property name. The three command factories return Nothing, so the
' class builds no insert, update or delete statement of its own.
Imports System
Imports System.Data
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Inherits row storage, null tracking and the Query builder from SQLiteEntity; everything declared
''' here only names columns and passes them on to those base members.
''' </summary>
Public Class V_Rank_MD_p
    Inherits SQLiteEntity

    ''' <summary>
    ''' Sets QuerySource and MappingName to the same name, so reads come from the same source the
    ''' entity is mapped to.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "V_Rank_MD_p"
        Me.MappingName = "V_Rank_MD_p"
    End Sub

    ''' <summary>
    ''' Passes "AND" to Query.Load as the joining word, so every where parameter queued through
    ''' Where before this call applies at once; with none queued, the whole source is loaded, and
    ''' the Boolean result comes straight from Query.Load.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return Me.Query.Load("AND")
    End Function

#Region "Aggregate Clause"
    ''' <summary>
    ''' Gives one cached AggregateParameter per column; reading a property the first time creates
    ''' the parameter and adds it to the entity's Query, and later reads return that same object.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' The entity is kept so the tear-off can reach its Query; the clause holds no connection
        ''' or data of its own.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Lazy cache: the first read takes a new registered parameter from TearOff and stores it
        ''' in _MDID_W, so reading Aggregate.MDID twice gives one parameter on the Query rather than
        ''' two. The other eleven properties below follow this same pattern for their own columns.
        ''' </summary>
        Public ReadOnly Property MDID() As AggregateParameter
            Get
                If _MDID_W Is Nothing Then
                    _MDID_W = TearOff.MDID
                End If
                Return _MDID_W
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

        Public ReadOnly Property CountryCode() As AggregateParameter
            Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
                Return _CountryCode_W
            End Get
        End Property

        ''' <summary>
        ''' The columns ending in "_1" are separate columns with their own cache fields and
        ''' parameters; they share nothing with PlayerName and the Country columns above.
        ''' </summary>
        Public ReadOnly Property PlayerName_1() As AggregateParameter
            Get
                If _PlayerName_1_W Is Nothing Then
                    _PlayerName_1_W = TearOff.PlayerName_1
                End If
                Return _PlayerName_1_W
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

        Public ReadOnly Property CountryName_1() As AggregateParameter
            Get
                If _CountryName_1_W Is Nothing Then
                    _CountryName_1_W = TearOff.CountryName_1
                End If
                Return _CountryName_1_W
            End Get
        End Property

        Public ReadOnly Property CountryCode_1() As AggregateParameter
            Get
                If _CountryCode_1_W Is Nothing Then
                    _CountryCode_1_W = TearOff.CountryCode_1
                End If
                Return _CountryCode_1_W
            End Get
        End Property

        ''' <summary>
        ''' Each field stays Nothing until its property is first read, and is set back to Nothing by
        ''' AggregateClauseReset; a non-Nothing field is always a parameter already added to the
        ''' Query.
        ''' </summary>
        Private _MDID_W As AggregateParameter = Nothing
        Private _Point_W As AggregateParameter = Nothing
        Private _PlayerID1_W As AggregateParameter = Nothing
        Private _PlayerID2_W As AggregateParameter = Nothing
        Private _PlayerName_W As AggregateParameter = Nothing
        Private _CountryID_W As AggregateParameter = Nothing
        Private _CountryName_W As AggregateParameter = Nothing
        Private _CountryCode_W As AggregateParameter = Nothing
        Private _PlayerName_1_W As AggregateParameter = Nothing
        Private _CountryID_1_W As AggregateParameter = Nothing
        Private _CountryName_1_W As AggregateParameter = Nothing
        Private _CountryCode_1_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Clears every cached parameter and also flushes the Query's aggregate list; both steps
        ''' are needed to keep the cache and the Query in step.
        ''' </summary>
        Public Sub AggregateClauseReset()

        _MDID_W = Nothing
        _Point_W = Nothing
        _PlayerID1_W = Nothing
        _PlayerID2_W = Nothing
        _PlayerName_W = Nothing
        _CountryID_W = Nothing
        _CountryName_W = Nothing
        _CountryCode_W = Nothing
        _PlayerName_1_W = Nothing
        _CountryID_1_W = Nothing
        _CountryName_1_W = Nothing
        _CountryCode_1_W = Nothing
            ' Without this flush the old parameters would stay on the Query while the cache forgot
            ' them; flushing without clearing the fields would leave cached parameters that later
            ' reads return but that no longer reach the Query.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
    
        ''' <summary>
        ''' Private to AggregateClause, but TearOffAggregateParameter can still read it through
        ''' _clause because a nested class may use the private members of the class that contains
        ''' it.
        ''' </summary>
        Private _entity As BusinessEntity
        Private _tearOff As TearOffAggregateParameter
        ''' <summary>
        ''' Created once per clause and then reused; it keeps no state besides the clause, so
        ''' sharing it costs nothing.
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
        ''' Unlike the cached properties of AggregateClause, every read here builds and registers a
        ''' fresh parameter, so the same column can take part in several aggregates.
        ''' </summary>
        Public Class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
        
            Public ReadOnly Property MDID() As AggregateParameter
            Get
                ' Pairs the column name with a newly built SQLiteParameter from Parameters.MDID;
                ' no operand is given, unlike the where parameters further down.
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDID, Parameters.MDID)
                    ' Registration happens inside the getter, so just reading TearOff.MDID changes
                    ' the query even if the result is thrown away.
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

            Public ReadOnly Property PlayerName_1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName_1, Parameters.PlayerName_1)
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

            Public ReadOnly Property CountryName_1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName_1, Parameters.CountryName_1)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryCode_1() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode_1, Parameters.CountryCode_1)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set once in the constructor and never replaced; it is the only path back to the
            ''' entity.
            ''' </summary>
            Private _clause as AggregateClause
        End Class
    End Class
#End Region	

#Region "Where Clause"
    ''' <summary>
    ''' Where-clause counterpart of AggregateClause: one cached WhereParameter per column, each
    ''' added to the entity's Query on first read and reused on later reads.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
        
        ''' <summary>
        ''' Built lazily on first use and reused; the column properties below fetch their parameters
        ''' through it.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

        ''' <summary>
        ''' First read registers an Equal parameter for MDID and caches it; setting its value again
        ''' on later reads changes that one condition rather than adding a second. For two
        ''' conditions on MDID, such as a lower and an upper bound, use TearOff.MDID twice instead.
        ''' </summary>
        Public ReadOnly Property MDID() As WhereParameter
            Get
                If _MDID_W Is Nothing Then
                    _MDID_W = TearOff.MDID
                End If
                Return _MDID_W
            End Get
        End Property

        ''' <summary>
        ''' Same caching pattern as MDID; the column name it filters on comes from
        ''' ColumnNames.Point.
        ''' </summary>
        Public ReadOnly Property Point() As WhereParameter
            Get
                If _Point_W Is Nothing Then
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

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

        Public ReadOnly Property CountryCode() As WhereParameter
            Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
                Return _CountryCode_W
            End Get
        End Property

        Public ReadOnly Property PlayerName_1() As WhereParameter
            Get
                If _PlayerName_1_W Is Nothing Then
                    _PlayerName_1_W = TearOff.PlayerName_1
                End If
                Return _PlayerName_1_W
            End Get
        End Property

        Public ReadOnly Property CountryID_1() As WhereParameter
            Get
                If _CountryID_1_W Is Nothing Then
                    _CountryID_1_W = TearOff.CountryID_1
                End If
                Return _CountryID_1_W
            End Get
        End Property

        Public ReadOnly Property CountryName_1() As WhereParameter
            Get
                If _CountryName_1_W Is Nothing Then
                    _CountryName_1_W = TearOff.CountryName_1
                End If
                Return _CountryName_1_W
            End Get
        End Property

        Public ReadOnly Property CountryCode_1() As WhereParameter
            Get
                If _CountryCode_1_W Is Nothing Then
                    _CountryCode_1_W = TearOff.CountryCode_1
                End If
                Return _CountryCode_1_W
            End Get
        End Property

        ''' <summary>
        ''' Each field stays Nothing until first read and is cleared by WhereClauseReset; once set,
        ''' it is a parameter already on the Query.
        ''' </summary>
        Private _MDID_W As WhereParameter = Nothing
        Private _Point_W As WhereParameter = Nothing
        Private _PlayerID1_W As WhereParameter = Nothing
        Private _PlayerID2_W As WhereParameter = Nothing
        Private _PlayerName_W As WhereParameter = Nothing
        Private _CountryID_W As WhereParameter = Nothing
        Private _CountryName_W As WhereParameter = Nothing
        Private _CountryCode_W As WhereParameter = Nothing
        Private _PlayerName_1_W As WhereParameter = Nothing
        Private _CountryID_1_W As WhereParameter = Nothing
        Private _CountryName_1_W As WhereParameter = Nothing
        Private _CountryCode_1_W As WhereParameter = Nothing

        ''' <summary>
        ''' Resets the cached parameters and the Query's where list together, so the next LoadAll
        ''' runs unfiltered unless new conditions are added.
        ''' </summary>
        Public Sub WhereClauseReset()

        _MDID_W = Nothing
        _Point_W = Nothing
        _PlayerID1_W = Nothing
        _PlayerID2_W = Nothing
        _PlayerName_W = Nothing
        _CountryID_W = Nothing
        _CountryName_W = Nothing
        _CountryCode_W = Nothing
        _PlayerName_1_W = Nothing
        _CountryID_1_W = Nothing
        _CountryName_1_W = Nothing
        _CountryCode_1_W = Nothing
            ' Must go with clearing the fields: a cached parameter left after a flush would be
            ' returned by its property but would no longer be on the Query, so values set on it
            ' would have no effect.
            Me._entity.Query.FlushWhereParameters()

        End Sub
    
        ''' <summary>
        ''' Shared by every parameter the clause creates; all of them end up on this entity's Query.
        ''' </summary>
        Private _entity As BusinessEntity
        Private _tearOff As TearOffWhereParameter

        ''' <summary>
        ''' Every read creates and registers a new WhereParameter, so the same column can be
        ''' filtered more than once in one query.
        ''' </summary>
        Public Class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
        
            Public ReadOnly Property MDID() As WhereParameter
                Get
                    ' Equal is only the starting operand; a caller can change it on the returned
                    ' parameter before loading.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MDID, Parameters.MDID, WhereParameter.Operand.Equal)
                    ' The parameter is added before it is returned, so it is already part of the
                    ' query when the caller sets its value.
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

            Public ReadOnly Property PlayerName_1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName_1, Parameters.PlayerName_1, WhereParameter.Operand.Equal)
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

            Public ReadOnly Property CountryName_1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName_1, Parameters.CountryName_1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryCode_1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode_1, Parameters.CountryCode_1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' The only link back to WhereClause and through it to the entity; set in the
            ''' constructor and not changed later.
            ''' </summary>
            Private _clause as WhereClause
        End Class
    End Class
#End Region	

#Region "Properties" 
        ''' <summary>
        ''' Typed access to the current row: reads and writes go through the base GetLong and
        ''' SetLong, keyed by the column name rather than the property name.
        ''' </summary>
        Public Overridable Property [MDID] As Long 
            Get
                Return MyBase.GetLong(ColumnNames.MDID)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.MDID, Value)
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the column named by ColumnNames.Point, the same name used for the where
        ''' and aggregate parameters on this column.
        ''' </summary>
        Public Overridable Property [Point] As Long 
            Get
                Return MyBase.GetLong(ColumnNames.Point)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.Point, Value)
            End Set
        End Property

        Public Overridable Property [PlayerID1] As Long 
            Get
                Return MyBase.GetLong(ColumnNames.PlayerID1)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.PlayerID1, Value)
            End Set
        End Property

        Public Overridable Property [PlayerID2] As Long 
            Get
                Return MyBase.GetLong(ColumnNames.PlayerID2)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.PlayerID2, Value)
            End Set
        End Property

        ''' <summary>
        ''' Text columns use GetString and SetString; to tell a null column from a stored value, use
        ''' s_PlayerName, which returns an empty string for null.
        ''' </summary>
        Public Overridable Property [PlayerName] As String 
            Get
                Return MyBase.GetString(ColumnNames.PlayerName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.PlayerName, Value)
            End Set
        End Property

        Public Overridable Property [CountryID] As Long 
            Get
                Return MyBase.GetLong(ColumnNames.CountryID)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.CountryID, Value)
            End Set
        End Property

        Public Overridable Property [CountryName] As String 
            Get
                Return MyBase.GetString(ColumnNames.CountryName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.CountryName, Value)
            End Set
        End Property

        Public Overridable Property [CountryCode] As String 
            Get
                Return MyBase.GetString(ColumnNames.CountryCode)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.CountryCode, Value)
            End Set
        End Property

        ''' <summary>
        ''' Columns ending in "_1" are stored apart from PlayerName and the Country columns; setting
        ''' one never changes the other.
        ''' </summary>
        Public Overridable Property [PlayerName_1] As String 
            Get
                Return MyBase.GetString(ColumnNames.PlayerName_1)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.PlayerName_1, Value)
            End Set
        End Property

        Public Overridable Property [CountryID_1] As Long 
            Get
                Return MyBase.GetLong(ColumnNames.CountryID_1)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetLong(ColumnNames.CountryID_1, Value)
            End Set
        End Property

        Public Overridable Property [CountryName_1] As String 
            Get
                Return MyBase.GetString(ColumnNames.CountryName_1)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.CountryName_1, Value)
            End Set
        End Property

        Public Overridable Property [CountryCode_1] As String 
            Get
                Return MyBase.GetString(ColumnNames.CountryCode_1)
            End Get
            Set(ByVal Value As String)
                MyBase.SetString(ColumnNames.CountryCode_1, Value)
            End Set
        End Property

        ''' <summary>
        ''' String view of MDID for binding and form input: null and the empty string are treated as
        ''' the same value in both directions.
        ''' </summary>
        Public Overridable Property [s_MDID] As String 
            Get
                ' IsColumnNull is checked first, so a null column gives String.Empty without
                ' GetLongAsString being called.
                If Me.IsColumnNull(ColumnNames.MDID) Then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.MDID)
                End If
            End Get
            Set(ByVal Value As String)
                ' An empty input stores a column null rather than a number, so setting "" and then
                ' reading gives "" back.
                If String.Empty = value Then
                    Me.SetColumnNull(ColumnNames.MDID)
                Else
                    ' The value from SetLongAsString is written through Me.MDID, not straight to
                    ' the column, so an override of the Overridable MDID property also sees values
                    ' set through the string form.
                    Me.MDID = MyBase.SetLongAsString(ColumnNames.MDID, Value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same null and empty rule as s_MDID, for the Point column.
        ''' </summary>
        Public Overridable Property [s_Point] As String 
            Get
                If Me.IsColumnNull(ColumnNames.Point) Then
                    Return String.Empty
                Else
                    Return MyBase.GetLongAsString(ColumnNames.Point)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value Then
                    Me.SetColumnNull(ColumnNames.Point)
                Else
                    Me.Point = MyBase.SetLongAsString(ColumnNames.Point, Value)
                End If
            End Set
        End Property

        Public Overridable Property [s_PlayerID1] As String 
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

        Public Overridable Property [s_PlayerID2] As String 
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

        ''' <summary>
        ''' Text columns use the StringAsString helpers; an empty string cannot be stored as text
        ''' here, because "" is turned into a column null.
        ''' </summary>
        Public Overridable Property [s_PlayerName] As String 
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

        ''' <summary>
        ''' Follows the s_MDID pattern for the CountryID column, including the write back through
        ''' the typed CountryID property.
        ''' </summary>
        Public Overridable Property [s_CountryID] As String 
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

        Public Overridable Property [s_CountryName] As String 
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

        Public Overridable Property [s_CountryCode] As String 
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
                    Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like s_PlayerName but for the separate PlayerName_1 column; "" clears that column to
        ''' null.
        ''' </summary>
        Public Overridable Property [s_PlayerName_1] As String 
            Get
                If Me.IsColumnNull(ColumnNames.PlayerName_1) Then
                    Return String.Empty
                Else
                    Return MyBase.GetStringAsString(ColumnNames.PlayerName_1)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value Then
                    Me.SetColumnNull(ColumnNames.PlayerName_1)
                Else
                    Me.PlayerName_1 = MyBase.SetStringAsString(ColumnNames.PlayerName_1, Value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Numeric string access for CountryID_1, with the same rule that "" means null.
        ''' </summary>
        Public Overridable Property [s_CountryID_1] As String 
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

        Public Overridable Property [s_CountryName_1] As String 
            Get
                If Me.IsColumnNull(ColumnNames.CountryName_1) Then
                    Return String.Empty
                Else
                    Return MyBase.GetStringAsString(ColumnNames.CountryName_1)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value Then
                    Me.SetColumnNull(ColumnNames.CountryName_1)
                Else
                    Me.CountryName_1 = MyBase.SetStringAsString(ColumnNames.CountryName_1, Value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The last of the string properties; like every one above, its name matches
        ''' StringPropertyNames.CountryCode_1.
        ''' </summary>
        Public Overridable Property [s_CountryCode_1] As String 
            Get
                If Me.IsColumnNull(ColumnNames.CountryCode_1) Then
                    Return String.Empty
                Else
                    Return MyBase.GetStringAsString(ColumnNames.CountryCode_1)
                End If
            End Get
            Set(ByVal Value As String)
                If String.Empty = value Then
                    Me.SetColumnNull(ColumnNames.CountryCode_1)
                Else
                    Me.CountryCode_1 = MyBase.SetStringAsString(ColumnNames.CountryCode_1, Value)
                End If
            End Set
        End Property

#End Region  

#Region "String Properties" 

    ''' <summary>
    ''' Created on first access and kept until FlushData clears it; every read between those points
    ''' returns the same clause, so its cached parameters last as long as it does.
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
    ''' Lazy like Where, and also dropped by FlushData, so aggregates built before a flush are not
    ''' reached through this property afterwards.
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
    ''' Calls only the base AddNew; no column defaults are set here.
    ''' </summary>
    Public Overrides Sub AddNew()
          MyBase.AddNew()
              End Sub


    ''' <summary>
    ''' Drops both clause objects before the base flush, so the next Where or Aggregate read builds
    ''' a fresh clause with empty caches instead of returning parameters from before the flush.
    ''' </summary>
    Public Overrides Sub FlushData()
        Me._whereClause = nothing
        Me._aggregateClause = nothing
		    MyBase.FlushData()
    End Sub

	
        ''' <summary>
        ''' Returns Nothing, so this class builds no insert statement of its own.
        ''' </summary>
        Protected Overrides Function GetInsertCommand() As IDbCommand
            Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing, so this class builds no update statement of its own.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
            Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing, so this class builds no delete statement of its own.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand
            Return Nothing
    End Function

    ''' <summary>
    ''' Both start as Nothing and are set only by the Where and Aggregate getters, and cleared only
    ''' by FlushData.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    Private _aggregateClause As AggregateClause = Nothing

#End Region

#Region "Parameters"

    ''' <summary>
    ''' Builds the SQLite parameters used by the where and aggregate tear-offs; every property read
    ''' returns a new instance, so no two query parameters share one object.
    ''' </summary>
    Protected Class Parameters

                            
    ''' <summary>
    ''' Long properties map to DbType.Int64 and text properties to DbType.String, matching the
    ''' GetLong and GetString accessors used for the same columns.
    ''' </summary>
    Public Shared ReadOnly Property [MDID] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.MDID, DbType.Int64)
        End Get
    End Property

    ''' <summary>
    ''' Named with the literal "Point", where the other parameters take their names from
    ''' ColumnNames.
    ''' </summary>
    Public Shared ReadOnly Property [Point] As SQLiteParameter
        Get
            Return New SQLiteParameter("Point", DbType.Int64)
        End Get
    End Property

    Public Shared ReadOnly Property [PlayerID1] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.PlayerID1, DbType.Int64)
        End Get
    End Property

    Public Shared ReadOnly Property [PlayerID2] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.Int64)
        End Get
    End Property

    Public Shared ReadOnly Property [PlayerName] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.PlayerName, DbType.String)
        End Get
    End Property

    Public Shared ReadOnly Property [CountryID] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
        End Get
    End Property

    Public Shared ReadOnly Property [CountryName] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.CountryName, DbType.String)
        End Get
    End Property

    Public Shared ReadOnly Property [CountryCode] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.CountryCode, DbType.String)
        End Get
    End Property

    Public Shared ReadOnly Property [PlayerName_1] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.PlayerName_1, DbType.String)
        End Get
    End Property

    Public Shared ReadOnly Property [CountryID_1] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.CountryID_1, DbType.Int64)
        End Get
    End Property

    Public Shared ReadOnly Property [CountryName_1] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.CountryName_1, DbType.String)
        End Get
    End Property

    Public Shared ReadOnly Property [CountryCode_1] As SQLiteParameter
        Get
            Return New SQLiteParameter(ColumnNames.CountryCode_1, DbType.String)
        End Get
    End Property

  End Class
#End Region	

#Region "ColumnNames"

  ''' <summary>
  ''' Column names as they appear in the data source; these are the keys for all row reads and
  ''' writes above.
  ''' </summary>
  Public class ColumnNames
        
    Public Const [MDID] As String = "MDID"
    ''' <summary>
    ''' The one column name that differs from its property name: "point" here, "Point" in
    ''' PropertyNames.
    ''' </summary>
    Public Const [Point] As String = "point"
    Public Const [PlayerID1] As String = "PlayerID1"
    Public Const [PlayerID2] As String = "PlayerID2"
    Public Const [PlayerName] As String = "PlayerName"
    Public Const [CountryID] As String = "CountryID"
    Public Const [CountryName] As String = "CountryName"
    Public Const [CountryCode] As String = "CountryCode"
    Public Const [PlayerName_1] As String = "PlayerName_1"
    Public Const [CountryID_1] As String = "CountryID_1"
    Public Const [CountryName_1] As String = "CountryName_1"
    Public Const [CountryCode_1] As String = "CountryCode_1"

        ''' <summary>
        ''' Converts a column name to its property name through a shared Hashtable. Example:
        ''' ToPropertyName("point") gives "Point", while ToPropertyName("Point") gives Nothing,
        ''' since the keys are the column names and Hashtable lookups match case.
        ''' </summary>
        Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' The table is built on the first call only and then kept in the shared field for all
            ' later calls and all instances.
            If ht Is Nothing Then

                ht = new Hashtable

                                ' For every column except Point, the column and property names are
                                ' the same string, so these entries map a name to itself.
                                ht(MDID) = ColumnNames.MDID
                                ' The one entry that changes a name: the key is ColumnNames.Point
                                ' ("point"), the value is PropertyNames.Point ("Point").
                                ht(Point) = PropertyNames.Point
                                ht(PlayerID1) = ColumnNames.PlayerID1
                                ht(PlayerID2) = ColumnNames.PlayerID2
                                ht(PlayerName) = ColumnNames.PlayerName
                                ht(CountryID) = ColumnNames.CountryID
                                ht(CountryName) = ColumnNames.CountryName
                                ht(CountryCode) = ColumnNames.CountryCode
                                ht(PlayerName_1) = ColumnNames.PlayerName_1
                                ht(CountryID_1) = ColumnNames.CountryID_1
                                ht(CountryName_1) = ColumnNames.CountryName_1
                                ht(CountryCode_1) = ColumnNames.CountryCode_1

			End If

            ' A name not in the table makes the Hashtable indexer return Nothing, and CType passes
            ' that through, so callers get Nothing rather than an exception.
            Return CType(ht(columnName), String)

		End Function


        ''' <summary>
        ''' Shared by all callers; ColumnNames and PropertyNames each have their own ht, so the two
        ''' tables never mix.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing		
	End Class


    ''' <summary>
    ''' Names of the typed properties above; ToColumnName turns these back into column names.
    ''' </summary>
    Public Class PropertyNames
        
    Public Const [MDID] As String = "MDID"
    Public Const [Point] As String = "Point"
    Public Const [PlayerID1] As String = "PlayerID1"
    Public Const [PlayerID2] As String = "PlayerID2"
    Public Const [PlayerName] As String = "PlayerName"
    Public Const [CountryID] As String = "CountryID"
    Public Const [CountryName] As String = "CountryName"
    Public Const [CountryCode] As String = "CountryCode"
    Public Const [PlayerName_1] As String = "PlayerName_1"
    Public Const [CountryID_1] As String = "CountryID_1"
    Public Const [CountryName_1] As String = "CountryName_1"
    Public Const [CountryCode_1] As String = "CountryCode_1"

        ''' <summary>
        ''' Reverse of ColumnNames.ToPropertyName. Example: ToColumnName("Point") gives "point", and
        ''' a name that is not in the table, such as "point", gives Nothing.
        ''' </summary>
        Shared Public Function ToColumnName(ByVal propertyName As String) As String

            ' Built lazily on the first call, like the ColumnNames table, and reused after that.
            If ht Is Nothing Then

                ht = new Hashtable

                                ht(MDID) = PropertyNames.MDID
                                ' The only entry whose key and value differ: "Point" maps to
                                ' "point"; every other entry returns its own key.
                                ht(Point) = ColumnNames.Point
                                ht(PlayerID1) = PropertyNames.PlayerID1
                                ht(PlayerID2) = PropertyNames.PlayerID2
                                ht(PlayerName) = PropertyNames.PlayerName
                                ht(CountryID) = PropertyNames.CountryID
                                ht(CountryName) = PropertyNames.CountryName
                                ht(CountryCode) = PropertyNames.CountryCode
                                ht(PlayerName_1) = PropertyNames.PlayerName_1
                                ht(CountryID_1) = PropertyNames.CountryID_1
                                ht(CountryName_1) = PropertyNames.CountryName_1
                                ht(CountryCode_1) = PropertyNames.CountryCode_1

			End If

            ' Keys are matched case-sensitively, so the exact spelling of the property name is
            ' required.
            Return CType(ht(propertyName), String)

		End Function


        ''' <summary>
        ''' Separate from ColumnNames.ht even though both are named ht; each belongs to its own
        ''' class.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing		
    End Class

    ''' <summary>
    ''' Names of the s_ string properties, one for each column, each formed by putting "s_" before
    ''' the property name; no lookup table is built for them.
    ''' </summary>
    Public Class StringPropertyNames
        
    Public Const [MDID] As String = "s_MDID"
    Public Const [Point] As String = "s_Point"
    Public Const [PlayerID1] As String = "s_PlayerID1"
    Public Const [PlayerID2] As String = "s_PlayerID2"
    Public Const [PlayerName] As String = "s_PlayerName"
    Public Const [CountryID] As String = "s_CountryID"
    Public Const [CountryName] As String = "s_CountryName"
    Public Const [CountryCode] As String = "s_CountryCode"
    Public Const [PlayerName_1] As String = "s_PlayerName_1"
    Public Const [CountryID_1] As String = "s_CountryID_1"
    Public Const [CountryName_1] As String = "s_CountryName_1"
    Public Const [CountryCode_1] As String = "s_CountryCode_1"

    End Class

#End Region		

End Class
