' Maps each row of the V_Players source onto typed and string-valued properties of a dOOdads
' SQLiteEntity, and builds filter and aggregate conditions against it. Values are read and written
' by column name through the base class getters and setters, with the nested ColumnNames constants
' supplying the names. Where and Aggregate lazily create clause objects. Their column properties
' add one parameter to the entity's Query on first access and then keep returning it, while their
' TearOff objects add a fresh parameter on every access. LoadAll runs that same Query, FlushData
' discards both clause objects, and the Reset methods clear the caches along with the Query's
' parameter lists. No insert, update or delete command is supplied.
Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' Entity over the V_Players source. The clause objects it hands out all share its Query, so
''' conditions added through any of them accumulate on that one query until they are flushed.
''' </summary>
Public Class V_Players
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Holds the entity it filters and caches one equality condition per column. Each condition it
    ''' creates is registered on that entity's Query at the moment it is created.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is kept so that tear-off parameters can reach its Query. The Where property
        ''' passes the owning V_Players here.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once per WhereClause and then reused. Unlike the cached column properties below,
        ''' the tear-off's own properties add a new parameter on every access.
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
    ''' Factory for column conditions: each property read builds a new WhereParameter with the Equal
    ''' operand and appends it to the owning entity's Query. So reading TearOff.PlayerID twice
    ''' yields two separate conditions on PlayerID.
    ''' </summary>
    Public Class TearOffWhereParameter

        Public Sub New(ByVal clause As WhereClause)
            Me._clause = clause
        End Sub

        Public ReadOnly Property PlayerID() As WhereParameter
            Get
                ' The operand starts as Equal. The parameter comes from Parameters.PlayerID, which
                ' is a new Int64 SQLiteParameter on every read, so no two conditions share a
                ' parameter object.
                Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
                ' Registration is a side effect of reading the property, so a read whose result is
                ' discarded still leaves a condition on the Query.
                Me._clause._entity.Query.AddWhereParemeter(where)
                Return where
            End Get
        End Property

        Public ReadOnly Property PlayerName() As WhereParameter
            Get
                ' Same pattern as PlayerID, but with a String-typed parameter.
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
                ' Birthday is compared through a String-typed parameter, matching the String
                ' property below, not through a date type.
                Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday, Parameters.Birthday, WhereParameter.Operand.Equal)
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

        ''' <summary>
        ''' CountryID_1 is a separate column from CountryID with its own Int64 parameter, so
        ''' conditions on one never touch the other.
        ''' </summary>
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
                Return where
            End Get
        End Property


        ''' <summary>
        ''' Back-reference used to reach the entity's Query through WhereClause's private _entity
        ''' field, which this nested class is allowed to read.
        ''' </summary>
        Private _clause as WhereClause
    End Class
#End Region	

        ''' <summary>
        ''' Returns the single cached PlayerID condition. The first read goes through TearOff and
        ''' registers the condition on the Query; later reads return the same object without adding
        ''' another. For a second condition on PlayerID, use TearOff.PlayerID.
        ''' </summary>
        Public ReadOnly Property PlayerID() As WhereParameter 
            Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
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

        Public ReadOnly Property Gender() As WhereParameter 
            Get
                If _Gender_W Is Nothing Then
                    _Gender_W = TearOff.Gender
                End If
                Return _Gender_W
            End Get
        End Property

        Public ReadOnly Property Birthday() As WhereParameter 
            Get
                If _Birthday_W Is Nothing Then
                    _Birthday_W = TearOff.Birthday
                End If
                Return _Birthday_W
            End Get
        End Property

        ''' <summary>
        ''' The cache is kept per column, so reading both CountryID and CountryID_1 registers two
        ''' distinct conditions.
        ''' </summary>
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

        Public ReadOnly Property CountryCode() As WhereParameter 
            Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
                Return _CountryCode_W
            End Get
        End Property


        ''' <summary>
        ''' Per-column caches. Nothing means no condition has been created through the cached
        ''' property since construction or since the last WhereClauseReset.
        ''' </summary>
        Private _PlayerID_W As WhereParameter = Nothing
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
        ''' Clears every cache and then flushes the Query's where parameters, so both sides stay in
        ''' step. Clearing only the caches would leave stale conditions on the Query. Flushing only
        ''' the Query would leave cached objects that are no longer registered, and later reads
        ''' would return them without re-adding them.
        ''' </summary>
        Public Sub WhereClauseReset()

        _PlayerID_W = Nothing
        _PlayerName_W = Nothing
        _Gender_W = Nothing
        _Birthday_W = Nothing
        _CountryID_W = Nothing
        _Injure_W = Nothing
        _Retire_W = Nothing
        _CountryID_1_W = Nothing
        _CountryName_W = Nothing
        _CountryCode_W = Nothing
            ' The flush acts on the shared Query, which also holds any parameters that were added
            ' directly through TearOff.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
		''' <summary>
		''' The entity whose Query receives every parameter. It is assigned once, in the
		''' constructor.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Created lazily by TearOff and kept for this clause's lifetime.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
    End Class	
#End Region	

    ''' <summary>
    ''' The query source and the mapping name are both set to the V_Players name, so loads and
    ''' mapping refer to the same source.
    ''' </summary>
    Public Sub New() 
        Me.QuerySource = "V_Players"
        Me.MappingName = "V_Players"
    End Sub

		''' <summary>
		''' Delegates to the base class unchanged. As an Overrides member it stays overridable for
		''' subclasses.
		''' </summary>
		Public Overrides Sub AddNew()
		    MyBase.AddNew()
		End Sub

	
		''' <summary>
		''' Drops both clause objects before the base flush, so the next read of Where or Aggregate
		''' builds fresh clauses with empty caches. Nulling them does not call WhereClauseReset or
		''' AggregateClauseReset.
		''' </summary>
		Public Overrides Sub FlushData()
		    Me._whereClause = nothing
		    Me._aggregateClause = nothing
		    MyBase.FlushData()
		End Sub

	 	
	''' <summary>
	''' Passes "AND" as the conjunction to Query.Load and returns its Boolean result. This is the
	''' same Query the clauses write to, so any where parameters still registered apply to this
	''' load. Clear them with WhereClauseReset first if they should not apply.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return Me.Query.Load("AND")
	    
	End Function


    ''' <summary>
    ''' Built lazily around Me and kept until FlushData nulls it, so cached conditions survive from
    ''' one load to the next.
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
    ''' Same lazy pattern as Where, but feeding the Query's aggregate parameters.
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
    ''' Both are Nothing until first used, and again after FlushData.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    Private _aggregateClause As AggregateClause = Nothing

#Region "m_PlayerID"

    ''' <summary>
    ''' Typed access by column name through the base GetLong and SetLong, with no validation here.
    ''' Use s_PlayerID when the column may be null, since that property checks IsColumnNull before
    ''' reading.
    ''' </summary>
    Public Overridable Property PlayerID As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID)
        End Get
        Set(ByVal value As Long)
                MyBase.SetLong(ColumnNames.PlayerID, value)
        End Set
    End Property
#End Region		

#Region "m_PlayerName"

    Public Overridable Property PlayerName As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName)
        End Get
        Set(ByVal value As String)
                MyBase.SetString(ColumnNames.PlayerName, value)
        End Set
    End Property
#End Region		

#Region "m_Gender"

    Public Overridable Property Gender As String
        Get
            Return MyBase.GetString(ColumnNames.Gender)
        End Get
        Set(ByVal value As String)
                MyBase.SetString(ColumnNames.Gender, value)
        End Set
    End Property
#End Region		

#Region "m_Birthday"

    ''' <summary>
    ''' Held as a String, not a date, both here and in its SQLite parameter.
    ''' </summary>
    Public Overridable Property Birthday As String
        Get
            Return MyBase.GetString(ColumnNames.Birthday)
        End Get
        Set(ByVal value As String)
                MyBase.SetString(ColumnNames.Birthday, value)
        End Set
    End Property
#End Region		

#Region "m_CountryID"

    Public Overridable Property CountryID As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID)
        End Get
        Set(ByVal value As Long)
                MyBase.SetLong(ColumnNames.CountryID, value)
        End Set
    End Property
#End Region		

#Region "m_Injure"

    Public Overridable Property Injure As Long
        Get
            Return MyBase.GetLong(ColumnNames.Injure)
        End Get
        Set(ByVal value As Long)
                MyBase.SetLong(ColumnNames.Injure, value)
        End Set
    End Property
#End Region		

#Region "m_Retire"

    Public Overridable Property Retire As Long
        Get
            Return MyBase.GetLong(ColumnNames.Retire)
        End Get
        Set(ByVal value As Long)
                MyBase.SetLong(ColumnNames.Retire, value)
        End Set
    End Property
#End Region		

#Region "m_CountryID_1"

    ''' <summary>
    ''' Independent of CountryID: each has its own column name and its own accessors.
    ''' </summary>
    Public Overridable Property CountryID_1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID_1)
        End Get
        Set(ByVal value As Long)
                MyBase.SetLong(ColumnNames.CountryID_1, value)
        End Set
    End Property
#End Region		

#Region "m_CountryName"

    Public Overridable Property CountryName As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName)
        End Get
        Set(ByVal value As String)
                MyBase.SetString(ColumnNames.CountryName, value)
        End Set
    End Property
#End Region		

#Region "m_CountryCode"

    Public Overridable Property CountryCode As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode)
        End Get
        Set(ByVal value As String)
                MyBase.SetString(ColumnNames.CountryCode, value)
        End Set
    End Property
#End Region		


#Region "String Properties"

    ''' <summary>
    ''' String view of PlayerID. A null column reads as String.Empty, and any non-null value is
    ''' formatted by GetLongAsString.
    ''' </summary>
    Public Overridable Property s_PlayerID As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID)
            End If
        End Get
        Set(ByVal Value As String)
            ' VB string equality treats Nothing as equal to String.Empty, so assigning either
            ' Nothing or "" sets the column to null.
            If String.empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID)
            Else
                ' Conversion of the text is left to SetLongAsString. Its result is then stored
                ' through the overridable PlayerID property, so an override of PlayerID also sees
                ' writes made here.
                Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same null and empty rules as s_PlayerID. A null column reads as String.Empty, so a stored
    ''' empty string and a null column look alike here, and writing "" stores null rather than an
    ''' empty string.
    ''' </summary>
    Public Overridable Property s_PlayerName As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName)
            End If
        End Get
        Set(ByVal Value As String)
            If String.empty = value Then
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
            If String.empty = value Then
                Me.SetColumnNull(ColumnNames.Gender)
            Else
                Me.Gender = MyBase.SetStringAsString(ColumnNames.Gender, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Birthday is already a String, so the only thing this property adds is the mapping between
    ''' null and empty.
    ''' </summary>
    Public Overridable Property s_Birthday As String
        Get
            If Me.IsColumnNull(ColumnNames.Birthday) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Birthday)
            End If
        End Get
        Set(ByVal Value As String)
            If String.empty = value Then
                Me.SetColumnNull(ColumnNames.Birthday)
            Else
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
            If String.empty = value Then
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
            If String.empty = value Then
                Me.SetColumnNull(ColumnNames.Injure)
            Else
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
            If String.empty = value Then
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
            If String.empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID_1)
            Else
                ' Writes go to CountryID_1 only; CountryID is left untouched.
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
            If String.empty = value Then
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
            If String.empty = value Then
                Me.SetColumnNull(ColumnNames.CountryCode)
            Else
                ' Like every other s_ setter, this one goes through the overridable typed setter
                ' rather than writing the column directly.
                Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
            End If
        End Set
    End Property


#End Region  

#Region "MyGeneration.dOOdads.BusinessEntity Basic Function Overrides"

    ''' <summary>
    ''' The entity supplies no command object for inserts, updates or deletes. All three overrides
    ''' here return Nothing.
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


#End Region    

#Region "Parameters"
    ''' <summary>
    ''' Each property builds a new SQLiteParameter on every read, named with the column name and
    ''' typed either Int64 or String. The clause tear-offs call these, so each condition owns its
    ''' own parameter.
    ''' </summary>
    Protected class Parameters 
    
        Public Shared ReadOnly Property PlayerID As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
            End Get
        End Property
    
        Public Shared ReadOnly Property PlayerName As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName, DbType.[String])
            End Get
        End Property
    
        Public Shared ReadOnly Property Gender As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Gender, DbType.[String])
            End Get
        End Property
    
        Public Shared ReadOnly Property Birthday As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Birthday, DbType.[String])
            End Get
        End Property
    
        Public Shared ReadOnly Property CountryID As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
            End Get
        End Property
    
        Public Shared ReadOnly Property Injure As Finisar.SQLite.SQLiteParameter
            Get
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
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName, DbType.[String])
            End Get
        End Property
    
        Public Shared ReadOnly Property CountryCode As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode, DbType.[String])
            End Get
        End Property
    
    End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' These constants are the column names used by every accessor, parameter and clause in this
    ''' class, so renaming a column means changing its constant here.
    ''' </summary>
    Public class ColumnNames

        Public Const PlayerID As String = "PlayerID"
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
        ''' Builds a shared Hashtable on the first call and looks the column name up in it. Each
        ''' column maps to an identical property name, so "CountryID_1" returns "CountryID_1". The
        ''' lookup is case-sensitive: "countryid" finds no entry, the Hashtable yields Nothing, and
        ''' CStr returns Nothing.
        ''' </summary>
        Public Shared Function ToPropertyName(ByVal columnName As String) As String

            ' The table is filled on first use only; later calls reuse it.
            If ht Is Nothing Then

                ht = New Hashtable

                ht(PlayerID) = PlayerID
                ht(PlayerName) = PlayerName
                ht(Gender) = Gender
                ht(Birthday) = Birthday
                ht(CountryID) = CountryID
                ht(Injure) = Injure
                ht(Retire) = Retire
                ht(CountryID_1) = CountryID_1
                ht(CountryName) = CountryName
                ht(CountryCode) = CountryCode

            End If

            Return CStr(ht(columnName))

        End Function

        ''' <summary>
        ''' Shared across all instances and loaded lazily by ToPropertyName. It is separate from the
        ''' table that PropertyNames keeps.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing
    End Class
#End Region	

#Region "PropertyNames"
    ''' <summary>
    ''' Property names of the typed accessors. Their values are identical to those in ColumnNames,
    ''' so ToColumnName inverts ToPropertyName for the ten known names.
    ''' </summary>
    Public class PropertyNames

        Public Const PlayerID As String = "PlayerID"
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
        ''' Same lazy table and lookup as ToPropertyName, in the other direction. An unknown or
        ''' differently cased name gives Nothing.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = New Hashtable

                ht(PlayerID) = PlayerID
                ht(PlayerName) = PlayerName
                ht(Gender) = Gender
                ht(Birthday) = Birthday
                ht(CountryID) = CountryID
                ht(Injure) = Injure
                ht(Retire) = Retire
                ht(CountryID_1) = CountryID_1
                ht(CountryName) = CountryName
                ht(CountryCode) = CountryCode

            End If

            Return CStr(ht(propertyName))

        End Function

        ''' <summary>
        ''' A separate shared table from ColumnNames.ht, filled only by ToColumnName.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing

    End Class
#End Region	

#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the string properties, each being the typed property name with an s_ prefix. No
    ''' lookup table is built for these.
    ''' </summary>
    Public class StringPropertyNames

        Public Const PlayerID As String = "s_PlayerID"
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

#Region "AggregateClause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates. It caches one AggregateParameter per column, each
    ''' registered on the entity's Query through AddAggregateParameter when first created.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' The Aggregate property passes the owning V_Players here; every aggregate parameter ends
        ''' up on that entity's Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created once per AggregateClause and reused, while its own properties register a new
        ''' aggregate on every read.
        ''' </summary>
        Public ReadOnly Property TearOff() As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffAggregateParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

#Region "AggregateParameter TearOff's"
    ''' <summary>
    ''' Each read builds a new AggregateParameter from the column name and a fresh SQLiteParameter,
    ''' then appends it to the Query. That lets TearOff place several aggregates on one column. No
    ''' operand is given here, unlike the where tear-off.
    ''' </summary>
    Public Class TearOffAggregateParameter

        Public Sub New(ByVal clause As AggregateClause)
            Me._clause = clause
        End Sub

		Public ReadOnly Property PlayerID() As AggregateParameter
            Get
                ' The local is named where, but it holds an aggregate parameter, and it goes to
                ' the aggregate list rather than the where list.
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

		Public ReadOnly Property Gender() As AggregateParameter
            Get
                Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender, Parameters.Gender)
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property

		Public ReadOnly Property Birthday() As AggregateParameter
            Get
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
                Me._clause._entity.Query.AddAggregateParameter(where)
                Return where
            End Get
        End Property


        ''' <summary>
        ''' Back-reference used to reach AggregateClause's private _entity field.
        ''' </summary>
        Private _clause as AggregateClause
    End Class
#End Region	

        ''' <summary>
        ''' Caches the first PlayerID aggregate; later reads return it without registering another.
        ''' </summary>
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
        ''' Each is Nothing until its property is first read, and again after AggregateClauseReset.
        ''' </summary>
        Private _PlayerID_W As AggregateParameter = Nothing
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
        ''' Clears the caches and then flushes the Query's aggregate parameters. It leaves where
        ''' parameters alone, and WhereClauseReset leaves aggregates alone, so resetting both takes
        ''' both calls.
        ''' </summary>
        Public Sub AggregateClauseReset()

        _PlayerID_W = Nothing
        _PlayerName_W = Nothing
        _Gender_W = Nothing
        _Birthday_W = Nothing
        _CountryID_W = Nothing
        _Injure_W = Nothing
        _Retire_W = Nothing
        _CountryID_1_W = Nothing
        _CountryName_W = Nothing
        _CountryCode_W = Nothing
            Me._entity.Query.FlushAggregateParameters()

        End Sub

        ''' <summary>
        ''' The entity whose Query collects the aggregates. It is set once, by the constructor,
        ''' which the Aggregate property calls with Me.
        ''' </summary>
        Private _entity As BusinessEntity
        Private _tearOff As TearOffAggregateParameter
    End Class
#End Region	

End Class
