' Maps the SQLite query source V_RankDetails onto a dOOdads entity, so its rows can be read
' through typed and string-form properties and filtered or aggregated through fluent clause
' objects. Each property reads or writes the named column of the current row through the
' SQLiteEntity base. The s_ variants translate database nulls to and from empty strings. The Where
' and Aggregate properties lazily create one clause object per entity, whose column properties
' register WhereParameter or AggregateParameter objects on the entity's Query, and LoadAll then
' runs that same Query. No insert, update or delete command is supplied, and the nested name
' classes hold the column, property and string-property names the other pieces share.
Imports Finisar.SQLite

Imports MyGeneration.dOOdads

''' <summary>
''' Inherits SQLiteEntity, whose Query object is the one shared by LoadAll and by both clause
''' classes below.
''' </summary>
Public Class V_RankDetails
    Inherits SQLiteEntity

    ''' <summary>
    ''' Created on the first read of Where and set back to Nothing by FlushData, so after a flush
    ''' the next read starts a fresh clause with no cached parameters.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    ''' <summary>
    ''' Same lifecycle as _whereClause, but for the Aggregate clause: created on the first read of
    ''' Aggregate and dropped by FlushData.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing

    ''' <summary>
    ''' Both names are set to the same string, so dynamic queries read from V_RankDetails and loaded
    ''' columns map under that same name; the column names used below must exist in that source.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "V_RankDetails"
        Me.MappingName = "V_RankDetails"
    End Sub

    ''' <summary>
    ''' Adds no behaviour of its own beyond the base AddNew.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub

    ''' <summary>
    ''' Drops both cached clause objects before the base flush; without this, Where and Aggregate
    ''' would keep handing out parameter objects cached against the earlier data.
    ''' </summary>
    Public Overrides Sub FlushData()
        Me._whereClause = Nothing
        Me._aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Despite the name, this runs whatever where parameters are already registered on Query, since
    ''' Where adds them to that same object, so call WhereClauseReset first to load every row.
    ''' </summary>
    Public Function LoadAll() As Boolean
        ' "AND" is passed as the conjunction the dynamic query uses to join the registered where
        ' parameters; the Boolean result comes straight from the base load.
        Return Me.Query.Load("AND")
    End Function

#Region "Properties"

    ''' <summary>
    ''' Typed accessors read and write the named column of the current row through the base; each
    ''' column string must match the constants in ColumnNames exactly.
    ''' </summary>
    Public Overridable Property CompletedDate As String
        Get
            Return MyBase.GetString("CompletedDate")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("CompletedDate", Value)
        End Set
    End Property

    Public Overridable Property Events As String
        Get
            Return MyBase.GetString("Events")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("Events", Value)
        End Set
    End Property

    ''' <summary>
    ''' ID, Points, TournamentID and PermanentHost are handled as Long, matching the Int64 DbType
    ''' given to them in Parameters; the remaining eight columns are strings.
    ''' </summary>
    Public Overridable Property ID As Long
        Get
            Return MyBase.GetLong("ID")
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong("ID", Value)
        End Set
    End Property

    Public Overridable Property Points As Long
        Get
            Return MyBase.GetLong("Points")
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong("Points", Value)
        End Set
    End Property

    Public Overridable Property Round As String
        Get
            Return MyBase.GetString("Round")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("Round", Value)
        End Set
    End Property

    Public Overridable Property StartDate As String
        Get
            Return MyBase.GetString("StartDate")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("StartDate", Value)
        End Set
    End Property

    Public Overridable Property Status As String
        Get
            Return MyBase.GetString("Status")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("Status", Value)
        End Set
    End Property

    ''' <summary>
    ''' Read and written as a Long, like ID, so any text form must go through s_TournamentID.
    ''' </summary>
    Public Overridable Property TournamentID As Long
        Get
            Return MyBase.GetLong("TournamentID")
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong("TournamentID", Value)
        End Set
    End Property

    Public Overridable Property TournamentName As String
        Get
            Return MyBase.GetString("TournamentName")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("TournamentName", Value)
        End Set
    End Property

    ''' <summary>
    ''' A Long column, read and written through GetLong and SetLong like the other numeric columns.
    ''' </summary>
    Public Overridable Property PermanentHost As Long
        Get
            Return MyBase.GetLong("PermanentHost")
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong("PermanentHost", Value)
        End Set
    End Property

    Public Overridable Property HostCountry As String
        Get
            Return MyBase.GetString("HostCountry")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("HostCountry", Value)
        End Set
    End Property

    Public Overridable Property Name As String
        Get
            Return MyBase.GetString("Name")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("Name", Value)
        End Set
    End Property

#End Region

#Region "String Properties"

    ''' <summary>
    ''' String-form accessors return String.Empty for a null column, and on write turn String.Empty
    ''' into a null column, so an empty string can never be stored through them; other values go
    ''' through the base conversion and then the typed property.
    ''' </summary>
    Public Overridable Property s_CompletedDate As String
        Get
            If Me.IsColumnNull("CompletedDate") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("CompletedDate")
        End Get
        Set(ByVal Value As String)
            ' VB string equality treats Nothing as equal to String.Empty, so assigning Nothing
            ' also nulls the column rather than failing.
            If String.Empty = Value Then
                Me.SetColumnNull("CompletedDate")
            Else
                ' Assigning through Me.CompletedDate instead of the base setter means an override
                ' of the typed property also sees the new value.
                Me.CompletedDate = MyBase.SetStringAsString("CompletedDate", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Events As String
        Get
            If Me.IsColumnNull("Events") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("Events")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("Events")
            Else
                Me.Events = MyBase.SetStringAsString("Events", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' For Long columns the getter formats the number with GetLongAsString and the setter parses
    ''' with SetLongAsString before assigning ID; for example "42" stores 42, while "" stores null
    ''' rather than 0.
    ''' </summary>
    Public Overridable Property s_ID As String
        Get
            If Me.IsColumnNull("ID") Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString("ID")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("ID")
            Else
                Me.ID = MyBase.SetLongAsString("ID", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Example: s_Points = "15" parses to 15 and assigns Points; reading s_Points afterwards
    ''' returns "15", and after s_Points = "" it returns String.Empty.
    ''' </summary>
    Public Overridable Property s_Points As String
        Get
            If Me.IsColumnNull("Points") Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString("Points")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("Points")
            Else
                Me.Points = MyBase.SetLongAsString("Points", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Round As String
        Get
            If Me.IsColumnNull("Round") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("Round")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("Round")
            Else
                Me.Round = MyBase.SetStringAsString("Round", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_StartDate As String
        Get
            If Me.IsColumnNull("StartDate") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("StartDate")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("StartDate")
            Else
                Me.StartDate = MyBase.SetStringAsString("StartDate", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Status As String
        Get
            If Me.IsColumnNull("Status") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("Status")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("Status")
            Else
                Me.Status = MyBase.SetStringAsString("Status", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same null-to-empty mapping as s_ID, converting through the Long helpers before assigning
    ''' TournamentID.
    ''' </summary>
    Public Overridable Property s_TournamentID As String
        Get
            If Me.IsColumnNull("TournamentID") Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString("TournamentID")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("TournamentID")
            Else
                Me.TournamentID = MyBase.SetLongAsString("TournamentID", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_TournamentName As String
        Get
            If Me.IsColumnNull("TournamentName") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("TournamentName")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("TournamentName")
            Else
                Me.TournamentName = MyBase.SetStringAsString("TournamentName", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Parses through SetLongAsString and assigns PermanentHost; an empty string nulls the column
    ''' instead.
    ''' </summary>
    Public Overridable Property s_PermanentHost As String
        Get
            If Me.IsColumnNull("PermanentHost") Then
                Return String.Empty
            End If
            Return MyBase.GetLongAsString("PermanentHost")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("PermanentHost")
            Else
                Me.PermanentHost = MyBase.SetLongAsString("PermanentHost", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_HostCountry As String
        Get
            If Me.IsColumnNull("HostCountry") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("HostCountry")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("HostCountry")
            Else
                Me.HostCountry = MyBase.SetStringAsString("HostCountry", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name follows the string pattern: no numeric conversion, only the null and empty-string
    ''' mapping.
    ''' </summary>
    Public Overridable Property s_Name As String
        Get
            If Me.IsColumnNull("Name") Then
                Return String.Empty
            End If
            Return MyBase.GetStringAsString("Name")
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("Name")
            Else
                Me.Name = MyBase.SetStringAsString("Name", Value)
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Lazily creates one WhereClause bound to this entity and returns the cached instance
    ''' afterwards; the conditions it registers must be in place before LoadAll runs.
    ''' </summary>
    Public ReadOnly Property Where As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If

            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Lazily creates one AggregateClause for this entity; parameters made through it go to the
    ''' Query's aggregate list, which AggregateClauseReset clears.
    ''' </summary>
    Public ReadOnly Property Aggregate As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If

            Return _aggregateClause
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing, so this class defines no insert statement for its query source.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing: no update statement is defined here.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns Nothing: no delete statement is defined here.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand
        Return Nothing
    End Function

#Region "Parameters"
    ''' <summary>
    ''' Each property builds a new SQLiteParameter on every access, naming the column and giving the
    ''' DbType (String or Int64) that matches its typed property, so no two conditions share a
    ''' parameter instance.
    ''' </summary>
    Protected Class Parameters

        Public Shared ReadOnly Property CompletedDate As SQLiteParameter
            Get
                Return New SQLiteParameter("CompletedDate", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Events As SQLiteParameter
            Get
                Return New SQLiteParameter("Events", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property ID As SQLiteParameter
            Get
                Return New SQLiteParameter("ID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Points As SQLiteParameter
            Get
                Return New SQLiteParameter("Points", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property Round As SQLiteParameter
            Get
                Return New SQLiteParameter("Round", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property StartDate As SQLiteParameter
            Get
                Return New SQLiteParameter("StartDate", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Status As SQLiteParameter
            Get
                Return New SQLiteParameter("Status", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property TournamentID As SQLiteParameter
            Get
                Return New SQLiteParameter("TournamentID", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property TournamentName As SQLiteParameter
            Get
                Return New SQLiteParameter("TournamentName", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property PermanentHost As SQLiteParameter
            Get
                Return New SQLiteParameter("PermanentHost", DbType.Int64)
            End Get
        End Property

        Public Shared ReadOnly Property HostCountry As SQLiteParameter
            Get
                Return New SQLiteParameter("HostCountry", DbType.String)
            End Get
        End Property

        Public Shared ReadOnly Property Name As SQLiteParameter
            Get
                Return New SQLiteParameter("Name", DbType.String)
            End Get
        End Property

    End Class
#End Region

#Region "ColumnNames"
    ''' <summary>
    ''' Column names as they appear in the query source; these constants are also the keys of the
    ''' lookup table in ToPropertyName.
    ''' </summary>
    Public Class ColumnNames

        Public Const CompletedDate As String = "CompletedDate"
        Public Const Events As String = "Events"
        Public Const ID As String = "ID"
        Public Const Points As String = "Points"
        Public Const Round As String = "Round"
        Public Const StartDate As String = "StartDate"
        Public Const Status As String = "Status"
        Public Const TournamentID As String = "TournamentID"
        Public Const TournamentName As String = "TournamentName"
        Public Const PermanentHost As String = "PermanentHost"
        Public Const HostCountry As String = "HostCountry"
        Public Const Name As String = "Name"

        ''' <summary>
        ''' Maps a column name to its property name through a shared Hashtable built on the first
        ''' call; every pair here is identical, so "Points" gives "Points", while "points" matches
        ''' no key because the default Hashtable lookup is case-sensitive.
        ''' </summary>
        Public Shared Function ToPropertyName(ByVal columnName As String) As String
            ' The table is filled once and then reused by every later call for as long as the
            ' shared field holds it.
            If ht Is Nothing Then
                ht = New Hashtable

                ht(CompletedDate) = V_RankDetails.PropertyNames.CompletedDate
                ht(Events) = V_RankDetails.PropertyNames.Events
                ht(ID) = V_RankDetails.PropertyNames.ID
                ht(Points) = V_RankDetails.PropertyNames.Points
                ht(Round) = V_RankDetails.PropertyNames.Round
                ht(StartDate) = V_RankDetails.PropertyNames.StartDate
                ht(Status) = V_RankDetails.PropertyNames.Status
                ht(TournamentID) = V_RankDetails.PropertyNames.TournamentID
                ht(TournamentName) = V_RankDetails.PropertyNames.TournamentName
                ht(PermanentHost) = V_RankDetails.PropertyNames.PermanentHost
                ht(HostCountry) = V_RankDetails.PropertyNames.HostCountry
                ht(Name) = V_RankDetails.PropertyNames.Name

            End If

            ' A name that is not a key makes the Hashtable return Nothing, so unknown columns
            ' yield no property name instead of raising an error.
            Return CStr(ht(columnName))
        End Function

        ''' <summary>
        ''' Shared by all callers; stays Nothing until ToPropertyName first runs.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing
    End Class
#End Region

#Region "PropertyNames"
    ''' <summary>
    ''' Names of the typed properties; they equal the ColumnNames constants, so ToColumnName maps
    ''' each of the twelve known names to itself.
    ''' </summary>
    Public Class PropertyNames

        Public Const CompletedDate As String = "CompletedDate"
        Public Const Events As String = "Events"
        Public Const ID As String = "ID"
        Public Const Points As String = "Points"
        Public Const Round As String = "Round"
        Public Const StartDate As String = "StartDate"
        Public Const Status As String = "Status"
        Public Const TournamentID As String = "TournamentID"
        Public Const TournamentName As String = "TournamentName"
        Public Const PermanentHost As String = "PermanentHost"
        Public Const HostCountry As String = "HostCountry"
        Public Const Name As String = "Name"

        ''' <summary>
        ''' Reverse of ColumnNames.ToPropertyName, with its own lazily built shared table;
        ''' "s_Points" is not a key, so string-form names have to be turned into typed property
        ''' names before lookup.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String
            If ht Is Nothing Then
                ht = New Hashtable

                ht(CompletedDate) = V_RankDetails.ColumnNames.CompletedDate
                ht(Events) = V_RankDetails.ColumnNames.Events
                ht(ID) = V_RankDetails.ColumnNames.ID
                ht(Points) = V_RankDetails.ColumnNames.Points
                ht(Round) = V_RankDetails.ColumnNames.Round
                ht(StartDate) = V_RankDetails.ColumnNames.StartDate
                ht(Status) = V_RankDetails.ColumnNames.Status
                ht(TournamentID) = V_RankDetails.ColumnNames.TournamentID
                ht(TournamentName) = V_RankDetails.ColumnNames.TournamentName
                ht(PermanentHost) = V_RankDetails.ColumnNames.PermanentHost
                ht(HostCountry) = V_RankDetails.ColumnNames.HostCountry
                ht(Name) = V_RankDetails.ColumnNames.Name

            End If

            ' Same missing-key rule as ToPropertyName: an unknown property name gives Nothing from
            ' the Hashtable.
            Return CStr(ht(propertyName))
        End Function

        Private Shared ht As Hashtable = Nothing
    End Class
#End Region

#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ accessors, each under the same member name as its typed property in
    ''' PropertyNames.
    ''' </summary>
    Public Class StringPropertyNames

        Public Const CompletedDate As String = "s_CompletedDate"
        Public Const Events As String = "s_Events"
        Public Const ID As String = "s_ID"
        Public Const Points As String = "s_Points"
        Public Const Round As String = "s_Round"
        Public Const StartDate As String = "s_StartDate"
        Public Const Status As String = "s_Status"
        Public Const TournamentID As String = "s_TournamentID"
        Public Const TournamentName As String = "s_TournamentName"
        Public Const PermanentHost As String = "s_PermanentHost"
        Public Const HostCountry As String = "s_HostCountry"
        Public Const Name As String = "s_Name"

    End Class
#End Region

#Region "Where Clause"
    ''' <summary>
    ''' Keeps one cached WhereParameter per column, so repeated reads of, say, Where.Points refer to
    ''' a single condition; TearOff is the route to a second condition on a column that is already
    ''' filtered.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' entity is the owning V_RankDetails (the entity passes Me); every parameter created by
        ''' this clause is added to its Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' One tear-off object per clause, created on first use and then reused.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

#Region "TearOff's"
        ''' <summary>
        ''' Every property read here creates and registers a fresh parameter, so reading
        ''' TearOff.Points twice adds two separate conditions on Points to the query.
        ''' </summary>
        Public Class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property CompletedDate As WhereParameter
                Get
                    ' Built from the column name, a new typed parameter from Parameters, and the
                    ' Equal operand as its comparison.
                    Dim where As WhereParameter = New WhereParameter("CompletedDate", Parameters.CompletedDate, WhereParameter.Operand.Equal)
                    ' Registration happens at once, before the caller sets any value, so merely
                    ' reading the property puts the condition into the query.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Events As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("Events", Parameters.Events, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property ID As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("ID", Parameters.ID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Points As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("Points", Parameters.Points, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Round As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("Round", Parameters.Round, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property StartDate As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("StartDate", Parameters.StartDate, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Status As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("Status", Parameters.Status, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TournamentID As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("TournamentID", Parameters.TournamentID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TournamentName As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("TournamentName", Parameters.TournamentName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PermanentHost As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("PermanentHost", Parameters.PermanentHost, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property HostCountry As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("HostCountry", Parameters.HostCountry, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Name As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter("Name", Parameters.Name, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Back-reference to the owning clause; the nested class reaches the clause's private
            ''' _entity through it.
            ''' </summary>
            Private _clause As WhereClause
        End Class
#End Region

        ''' <summary>
        ''' Caches the first tear-off parameter for the column, so later reads return that same
        ''' object and register nothing more.
        ''' </summary>
        Public ReadOnly Property CompletedDate As WhereParameter
            Get
                If _CompletedDate_W Is Nothing Then
                    _CompletedDate_W = TearOff.CompletedDate
                End If
                Return _CompletedDate_W
            End Get
        End Property

        Public ReadOnly Property Events As WhereParameter
            Get
                If _Events_W Is Nothing Then
                    _Events_W = TearOff.Events
                End If
                Return _Events_W
            End Get
        End Property

        Public ReadOnly Property ID As WhereParameter
            Get
                If _ID_W Is Nothing Then
                    _ID_W = TearOff.ID
                End If
                Return _ID_W
            End Get
        End Property

        Public ReadOnly Property Points As WhereParameter
            Get
                If _Points_W Is Nothing Then
                    _Points_W = TearOff.Points
                End If
                Return _Points_W
            End Get
        End Property

        Public ReadOnly Property Round As WhereParameter
            Get
                If _Round_W Is Nothing Then
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        Public ReadOnly Property StartDate As WhereParameter
            Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
            End Get
        End Property

        Public ReadOnly Property Status As WhereParameter
            Get
                If _Status_W Is Nothing Then
                    _Status_W = TearOff.Status
                End If
                Return _Status_W
            End Get
        End Property

        Public ReadOnly Property TournamentID As WhereParameter
            Get
                If _TournamentID_W Is Nothing Then
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
            End Get
        End Property

        Public ReadOnly Property TournamentName As WhereParameter
            Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
            End Get
        End Property

        Public ReadOnly Property PermanentHost As WhereParameter
            Get
                If _PermanentHost_W Is Nothing Then
                    _PermanentHost_W = TearOff.PermanentHost
                End If
                Return _PermanentHost_W
            End Get
        End Property

        Public ReadOnly Property HostCountry As WhereParameter
            Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
            End Get
        End Property

        Public ReadOnly Property Name As WhereParameter
            Get
                If _Name_W Is Nothing Then
                    _Name_W = TearOff.Name
                End If
                Return _Name_W
            End Get
        End Property

        ''' <summary>
        ''' Each field stays Nothing until its column is first read through the clause, and
        ''' WhereClauseReset sets it back to Nothing.
        ''' </summary>
        Private _CompletedDate_W As WhereParameter = Nothing
        Private _Events_W As WhereParameter = Nothing
        Private _ID_W As WhereParameter = Nothing
        Private _Points_W As WhereParameter = Nothing
        Private _Round_W As WhereParameter = Nothing
        Private _StartDate_W As WhereParameter = Nothing
        Private _Status_W As WhereParameter = Nothing
        Private _TournamentID_W As WhereParameter = Nothing
        Private _TournamentName_W As WhereParameter = Nothing
        Private _PermanentHost_W As WhereParameter = Nothing
        Private _HostCountry_W As WhereParameter = Nothing
        Private _Name_W As WhereParameter = Nothing

        ''' <summary>
        ''' Clears the cached parameters and the Query's where list together: clearing only the
        ''' fields would leave old conditions in the query, while flushing only the query would let
        ''' the cached properties return parameters no longer registered.
        ''' </summary>
        Public Sub WhereClauseReset()

            _CompletedDate_W = Nothing
            _Events_W = Nothing
            _ID_W = Nothing
            _Points_W = Nothing
            _Round_W = Nothing
            _StartDate_W = Nothing
            _Status_W = Nothing
            _TournamentID_W = Nothing
            _TournamentName_W = Nothing
            _PermanentHost_W = Nothing
            _HostCountry_W = Nothing
            _Name_W = Nothing
            ' Runs after the fields are cleared, so the next read of any column property creates
            ' and registers a new parameter on the emptied list.
            Me._entity.Query.FlushWhereParameters()

        End Sub

        ''' <summary>
        ''' The entity whose Query all tear-off parameters are added to; set once in the
        ''' constructor.
        ''' </summary>
        Private _entity As BusinessEntity

        #Region "TearOffWhereParameter Class"
        ''' <summary>
        ''' Stays Nothing until TearOff is first read.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter
        #End Region

    End Class
#End Region

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates: one cached AggregateParameter per column, a TearOff for
    ''' extra ones, and a reset that clears both the cache and the Query's aggregate list.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' entity is the owning V_RankDetails; its Query receives every aggregate parameter created
        ''' here.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Lazily created tear-off, reused for the clause's lifetime.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffAggregateParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

        #Region "AggregateParameter TearOff's"
        ''' <summary>
        ''' Each read creates a new AggregateParameter from the column name and a fresh typed
        ''' parameter, with no operand, and adds it to the query, so two reads of the same property
        ''' register two aggregates.
        ''' </summary>
        Public Class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property CompletedDate As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("CompletedDate", Parameters.CompletedDate)
                    ' Added to the aggregate list right away, so reading the property is enough to
                    ' put the aggregate into the query.
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Events As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("Events", Parameters.Events)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property ID As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("ID", Parameters.ID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Points As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("Points", Parameters.Points)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Round As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("Round", Parameters.Round)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property StartDate As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("StartDate", Parameters.StartDate)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Status As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("Status", Parameters.Status)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TournamentID As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("TournamentID", Parameters.TournamentID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TournamentName As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("TournamentName", Parameters.TournamentName)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PermanentHost As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("PermanentHost", Parameters.PermanentHost)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property HostCountry As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("HostCountry", Parameters.HostCountry)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Name As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter("Name", Parameters.Name)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

		''' <summary>
		''' Back-reference that gives access to the owning clause's private _entity.
		''' </summary>
		Private _clause As AggregateClause
        End Class
	#End Region

        ''' <summary>
        ''' Caches the first tear-off aggregate for the column; later reads return it without adding
        ''' another.
        ''' </summary>
        Public ReadOnly Property CompletedDate As AggregateParameter
            Get
                If _CompletedDate_W Is Nothing Then
                    _CompletedDate_W = TearOff.CompletedDate
                End If
                Return _CompletedDate_W
            End Get
        End Property

        Public ReadOnly Property Events As AggregateParameter
            Get
                If _Events_W Is Nothing Then
                    _Events_W = TearOff.Events
                End If
                Return _Events_W
            End Get
        End Property

        Public ReadOnly Property ID As AggregateParameter
            Get
                If _ID_W Is Nothing Then
                    _ID_W = TearOff.ID
                End If
                Return _ID_W
            End Get
        End Property

        Public ReadOnly Property Points As AggregateParameter
            Get
                If _Points_W Is Nothing Then
                    _Points_W = TearOff.Points
                End If
                Return _Points_W
            End Get
        End Property

        Public ReadOnly Property Round As AggregateParameter
            Get
                If _Round_W Is Nothing Then
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        Public ReadOnly Property StartDate As AggregateParameter
            Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
            End Get
        End Property

        Public ReadOnly Property Status As AggregateParameter
            Get
                If _Status_W Is Nothing Then
                    _Status_W = TearOff.Status
                End If
                Return _Status_W
            End Get
        End Property

        Public ReadOnly Property TournamentID As AggregateParameter
            Get
                If _TournamentID_W Is Nothing Then
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
            End Get
        End Property

        Public ReadOnly Property TournamentName As AggregateParameter
            Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
            End Get
        End Property

        Public ReadOnly Property PermanentHost As AggregateParameter
            Get
                If _PermanentHost_W Is Nothing Then
                    _PermanentHost_W = TearOff.PermanentHost
                End If
                Return _PermanentHost_W
            End Get
        End Property

        Public ReadOnly Property HostCountry As AggregateParameter
            Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
            End Get
        End Property

        Public ReadOnly Property Name As AggregateParameter
            Get
                If _Name_W Is Nothing Then
                    _Name_W = TearOff.Name
                End If
                Return _Name_W
            End Get
        End Property

        ''' <summary>
        ''' Each field stays Nothing until its column is first read through Aggregate, and
        ''' AggregateClauseReset clears it again.
        ''' </summary>
        Private _CompletedDate_W As AggregateParameter = Nothing
        Private _Events_W As AggregateParameter = Nothing
        Private _ID_W As AggregateParameter = Nothing
        Private _Points_W As AggregateParameter = Nothing
        Private _Round_W As AggregateParameter = Nothing
        Private _StartDate_W As AggregateParameter = Nothing
        Private _Status_W As AggregateParameter = Nothing
        Private _TournamentID_W As AggregateParameter = Nothing
        Private _TournamentName_W As AggregateParameter = Nothing
        Private _PermanentHost_W As AggregateParameter = Nothing
        Private _HostCountry_W As AggregateParameter = Nothing
        Private _Name_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Clears the cached aggregate parameters and then the Query's aggregate list, so both
        ''' sides stay in step and the next read registers a fresh parameter.
        ''' </summary>
        Public Sub AggregateClauseReset()

            _CompletedDate_W = Nothing
            _Events_W = Nothing
            _ID_W = Nothing
            _Points_W = Nothing
            _Round_W = Nothing
            _StartDate_W = Nothing
            _Status_W = Nothing
            _TournamentID_W = Nothing
            _TournamentName_W = Nothing
            _PermanentHost_W = Nothing
            _HostCountry_W = Nothing
            _Name_W = Nothing
            ' Runs last, after every cached field is Nothing, matching the order used in
            ' WhereClauseReset.
            Me._entity.Query.FlushAggregateParameters()

        End Sub

        ''' <summary>
        ''' Owning entity set by the constructor; its Query is the target of every aggregate
        ''' parameter.
        ''' </summary>
        Private _entity As BusinessEntity

		#Region "TearOffAggregateParameter Class"
		''' <summary>
		''' Stays Nothing until TearOff is first read.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter
		#End Region

    End Class
#End Region

End Class
