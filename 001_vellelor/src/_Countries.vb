' Maps the Countries table onto a dOOdads SQLite business entity. Typed and string-form properties
' read and write columns of the current row, and protected overrides hand the base class the
' insert, update and delete commands. Filtering goes through the lazily built Where and Aggregate
' clauses. Each clause creates WhereParameter or AggregateParameter objects that register
' themselves with the entity's Query as they are created, and Query.Load then runs with whatever
' is registered. The nested ColumnNames, PropertyNames and Parameters classes tie column names,
' property names and @-named SQLite parameters together, and FlushData and the clause Reset
' methods drop cached clause state.
Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite


''' <summary>
''' Abstract, so callers use a subclass, which can override the Overridable loaders and properties.
''' </summary>
Public MustInherit Class _Countries
	Inherits SQLiteEntity

	''' <summary>
	''' QuerySource is the table name used when querying and MappingName the one used when mapping;
	''' both are Countries here.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "Countries"
		Me.MappingName = "Countries"
	End Sub

	''' <summary>
	''' CountryID is filled in by the database, which is why the INSERT statement below leaves it
	''' out.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
		Return "CountryID"
	End Function

	''' <summary>
	''' Loads with whatever where parameters are currently registered on Query, joined with AND, so
	''' earlier Where filters that were never reset still apply.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

	''' <summary>
	''' Touching Where.CountryID registers the cached parameter on its first use; later calls reuse
	''' it and only change its Value, so repeated lookups do not pile up CountryID conditions.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal CountryID As Long) As Boolean
		Where.CountryID.Value = CountryID
		Return Me.Query.Load("AND")
	End Function

#Region "Where Clause"
    ''' <summary>
    ''' One clause per entity, holding one cached parameter per column plus a TearOff for extra
    ''' parameters on the same column.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Built on first read and kept, so the tear-off object is shared by all the cached
		''' properties of this clause.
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
		''' Every property read here creates and registers a new parameter, which lets a caller add
		''' two conditions on one column, such as a lower and an upper bound.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property CountryID() As WhereParameter
				Get
					' Parameters.CountryID returns a fresh SQLiteParameter, so this condition does
					' not share its parameter object with any command or other condition.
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

			Public ReadOnly Property Region() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Region, Parameters.Region, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' The first read registers a parameter through TearOff and caches it. Later reads return
		''' that same object, so setting Value twice changes one condition instead of adding a
		''' second.
		''' </summary>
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

		Public ReadOnly Property Region() As WhereParameter 
			Get
				If _Region_W Is Nothing Then
					_Region_W = TearOff.Region
				End If
				Return _Region_W
			End Get
		End Property

		''' <summary>
		''' Nothing means the column has no registered condition from this clause yet.
		''' </summary>
		Private _CountryID_W As WhereParameter = Nothing
		Private _CountryName_W As WhereParameter = Nothing
		Private _CountryCode_W As WhereParameter = Nothing
		Private _Region_W As WhereParameter = Nothing

		''' <summary>
		''' Clears the cache and flushes the query together, so the next property read registers a
		''' fresh parameter instead of returning one the flushed query no longer holds.
		''' </summary>
		Public Sub WhereClauseReset()

			_CountryID_W = Nothing
			_CountryName_W = Nothing
			_CountryCode_W = Nothing
			_Region_W = Nothing
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregate columns, registering through AddAggregateParameter instead
    ''' of AddWhereParemeter.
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
		''' <summary>
		''' Unlike the cached properties, each read adds another aggregate parameter to the query.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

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

			Public ReadOnly Property Region() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Region, Parameters.Region)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Same caching rule as the where side: the first read registers and later reads reuse the
		''' stored parameter.
		''' </summary>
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

		Public ReadOnly Property Region() As AggregateParameter 
			Get
				If _Region_W Is Nothing Then
					_Region_W = TearOff.Region
				End If
				Return _Region_W
			End Get
		End Property

		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing
		Private _Region_W As AggregateParameter = Nothing

		''' <summary>
		''' Must clear both the cached fields and the query's aggregate list, for the same reason as
		''' WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
		_Region_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

#End Region	

    ''' <summary>
    ''' Database column names; ToPropertyName maps them to property names, which are spelled the
    ''' same for all four columns here.
    ''' </summary>
    Public Class ColumnNames
        Public Const [CountryID] As String = "CountryID"
        Public Const [CountryName] As String = "CountryName"
        Public Const [CountryCode] As String = "CountryCode"
        Public Const [Region] As String = "Region"
        Private Shared ht As Hashtable = Nothing

        ''' <summary>
        ''' The shared table is filled on the first call and reused afterwards. For example,
        ''' "Region" returns "Region", while a name that is not a key returns Nothing.
        ''' </summary>
        Public Shared Function ToPropertyName(ByVal columnName As String) As String
            If ht Is Nothing Then
                ht = new hashtable
                ht(ColumnNames.CountryID) = _Countries.PropertyNames.CountryID
                ht(ColumnNames.CountryName) = _Countries.PropertyNames.CountryName
                ht(ColumnNames.CountryCode) = _Countries.PropertyNames.CountryCode
                ht(ColumnNames.Region) = _Countries.PropertyNames.Region
			End If
            Return CType(ht(columnName), String)
        End Function
    End Class	


    Public Class PropertyNames
        Public Const [CountryID] As String = "CountryID"
        Public Const [CountryName] As String = "CountryName"
        Public Const [CountryCode] As String = "CountryCode"
        Public Const [Region] As String = "Region"
        Private Shared ht As Hashtable = Nothing

        ''' <summary>
        ''' Reverse of ColumnNames.ToPropertyName, with its own lazily filled shared table. An
        ''' unknown property name yields Nothing.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String
            If ht Is Nothing Then
                ht = new hashtable
                ht(PropertyNames.CountryID) = _Countries.ColumnNames.CountryID
                ht(PropertyNames.CountryName) = _Countries.ColumnNames.CountryName
                ht(PropertyNames.CountryCode) = _Countries.ColumnNames.CountryCode
                ht(PropertyNames.Region) = _Countries.ColumnNames.Region
			End If
            Return CType(ht(propertyName), String)
        End Function
    End Class	

	''' <summary>
	''' Names of the s_ properties, which expose each column as a string.
	''' </summary>
	Public Class StringPropertyNames
        Public Const [CountryID] As String = "s_CountryID"
        Public Const [CountryName] As String = "s_CountryName"
        Public Const [CountryCode] As String = "s_CountryCode"
        Public Const [Region] As String = "s_Region"
    End Class

#Region "Properties"
	''' <summary>
	''' Typed accessors read and write the current row through the base class, keyed by column name.
	''' </summary>
	Public Overridable Property CountryID As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID)
		End Get
		Set(ByVal Value As Long)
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

	Public Overridable Property CountryCode As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode, Value)
		End Set
	End Property

	Public Overridable Property Region As String
		Get
			Return MyBase.GetString(ColumnNames.Region)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Region, Value)
		End Set
	End Property
#End Region

#Region "String Properties"
	''' <summary>
	''' String views treat a database null and an empty string as the same value in both directions.
	''' </summary>
	Public Overridable Property s_CountryID As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID)
			End If
		End Get
		Set(ByVal Value As String)
			' VB string equality treats Nothing as equal to String.Empty, so assigning either one
			' stores a null in the column.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID)
			Else
				' The base class converts the text, and its result is stored through the typed
				' CountryID setter.
				Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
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
			If String.Empty = Value Then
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode)
			Else
				Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Region As String
		Get
			If Me.IsColumnNull(ColumnNames.Region) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Region)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Region)
			Else
				Me.Region = MyBase.SetStringAsString(ColumnNames.Region, Value)
			End If
		End Set
	End Property
#End Region

#Region "Where Clause"
    ''' <summary>
    ''' Created on first access and kept until FlushData clears it, so conditions set through it
    ''' accumulate on the same clause.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property
   
	Private _whereClause as WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Same lazy creation as Where, for the aggregate clause.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property

    Private _aggregateClause as AggregateClause = Nothing
#End Region	

    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub
	
	''' <summary>
	''' The fields are dropped before the base flush so that the next Where or Aggregate access
	''' builds new clause objects.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing
		MyBase.FlushData()
	End Sub
	

    ''' <summary>
    ''' Builds the text command for new rows, binding values from the row's columns through
    ''' CreateParameters.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
    
        Dim cmd As New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        ' CountryID is omitted because GetAutoKeyColumns names it as the column the database
        ' fills.
        Dim strSQLiteInsert As String = "INSERT INTO [Countries]([CountryName],[CountryCode],[Region])VALUES(@CountryName,@CountryCode,@Region)"
        cmd.CommandText = strSQLiteInsert

   		CreateParameters( cmd )

        Return cmd
   

    End Function
    
    ''' <summary>
    ''' Updates the row whose current CountryID matches, writing the other three columns from the
    ''' row.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand
   
        Dim cmd As New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        Dim strSQLiteUpdate As String
        strSQLiteUpdate = "UPDATE [Countries] SET [CountryName]=@CountryName,[CountryCode]=@CountryCode,[Region]=@Region WHERE [CountryID]=@CountryID"
        cmd.CommandText = strSQLiteUpdate

   		CreateParameters( cmd )

        Return cmd
   
    End Function
    
    ''' <summary>
    ''' Needs only the key, so it binds a single CountryID parameter instead of calling
    ''' CreateParameters.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand
    
        Dim cmd As New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        Dim strSQLiteDelete As String
        strSQLiteDelete = "DELETE FROM [Countries]  WHERE [CountryID]=@CountryID" 
        cmd.CommandText = strSQLiteDelete

		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.CountryID)
		p.SourceColumn = ColumnNames.CountryID
		p.SourceVersion = DataRowVersion.Current


        Return cmd
   
    End Function
	
	''' <summary>
	''' Shared by insert and update. SourceColumn ties each parameter to a DataTable column, and
	''' SourceVersion Current reads the row's present values rather than the originally loaded ones.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.CountryID)
		p.SourceColumn = ColumnNames.CountryID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.CountryName)
		p.SourceColumn = ColumnNames.CountryName
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.CountryCode)
		p.SourceColumn = ColumnNames.CountryCode
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Region)
		p.SourceColumn = ColumnNames.Region
		p.SourceVersion = DataRowVersion.Current


	End Sub	

	''' <summary>
	''' Each property builds a new SQLiteParameter with its @ name and DbType on every read, so
	''' commands and conditions never share a parameter instance.
	''' </summary>
	Protected class Parameters
		
		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryName", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryCode", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Region As SQLiteParameter
			Get
				Return New SQLiteParameter("@Region", DbType.String)
			End Get
		End Property
		
	End Class

End Class
