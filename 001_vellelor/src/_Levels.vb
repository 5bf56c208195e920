' Maps the Levels table, with its ID key and Level and Name columns, onto a dOOdads SQLite
' business entity. The typed and string-form properties work on the current row, and the overrides
' supply the SQLite insert, update and delete commands the base class runs. The Where and
' Aggregate clauses are created on demand. Their cached per-column parameters register with the
' entity's Query on first use, and Query.Load applies whatever is registered. FlushData and the
' Reset methods clear that cached state so that a new query starts without old conditions.
Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite


''' <summary>
''' Abstract; a derived class supplies any extra behaviour on top of these generated members.
''' </summary>
Public MustInherit Class _Levels
	Inherits SQLiteEntity

	''' <summary>
	''' Both the queried table and the mapping name are Levels.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "Levels"
		Me.MappingName = "Levels"
	End Sub

	''' <summary>
	''' ID is the column the database assigns, so inserts leave it out and rely on the database to
	''' fill it.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
		Return "ID"
	End Function

	''' <summary>
	''' Runs Query.Load with the where parameters already on the query, AND-joined; with none
	''' registered it is not narrowed by this clause.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

	''' <summary>
	''' The cached ID parameter is registered once per clause, and each call overwrites its Value.
	''' For example, loading 3 and then 5 searches for 5, not for both.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal ID As Long) As Boolean
		Where.ID.Value = ID
		Return Me.Query.Load("AND")
	End Function

#Region "Where Clause"
    ''' <summary>
    ''' Each entity owns one WhereClause, holding one cached parameter per column.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Lazily created and then shared by the cached ID, Level and Name properties.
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
		''' A read of any property here registers a brand-new equality condition, so repeated reads
		''' add repeated conditions.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property ID() As WhereParameter
				Get
					' Combines the column name with a fresh @ID parameter and adds the condition
					' to the owning entity's query before returning it.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property Name() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Name, Parameters.Name, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' The first read registers the parameter, and later reads return the cached one until
		''' WhereClauseReset clears it.
		''' </summary>
		Public ReadOnly Property ID() As WhereParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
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

		Public ReadOnly Property Name() As WhereParameter 
			Get
				If _Name_W Is Nothing Then
					_Name_W = TearOff.Name
				End If
				Return _Name_W
			End Get
		End Property

		''' <summary>
		''' Nothing marks a column whose condition has not been registered through this clause.
		''' </summary>
		Private _ID_W As WhereParameter = Nothing
		Private _Level_W As WhereParameter = Nothing
		Private _Name_W As WhereParameter = Nothing

		''' <summary>
		''' Clears the cached fields and also flushes the query. Doing only one of the two would
		''' leave the cache and the query's list out of step.
		''' </summary>
		Public Sub WhereClauseReset()

			_ID_W = Nothing
			_Level_W = Nothing
			_Name_W = Nothing
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Follows the same pattern as WhereClause, but for aggregate parameters on the Levels columns.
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
		''' Every read appends a new aggregate parameter to the query.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property ID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID, Parameters.ID)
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

			Public ReadOnly Property Name() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Name, Parameters.Name)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Caches the first aggregate parameter created for the column and returns it afterwards.
		''' </summary>
		Public ReadOnly Property ID() As AggregateParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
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

		Public ReadOnly Property Name() As AggregateParameter 
			Get
				If _Name_W Is Nothing Then
					_Name_W = TearOff.Name
				End If
				Return _Name_W
			End Get
		End Property

		Private _ID_W As AggregateParameter = Nothing
		Private _Level_W As AggregateParameter = Nothing
		Private _Name_W As AggregateParameter = Nothing

		''' <summary>
		''' Nulls the cached aggregate parameters and flushes them from the query in the same call.
		''' </summary>
		Public Sub AggregateClauseReset()

		_ID_W = Nothing
		_Level_W = Nothing
		_Name_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

#End Region	

    ''' <summary>
    ''' Column names are identical to property names for ID, Level and Name.
    ''' </summary>
    Public Class ColumnNames
        Public Const [ID] As String = "ID"
        Public Const [Level] As String = "Level"
        Public Const [Name] As String = "Name"
        Private Shared ht As Hashtable = Nothing

        ''' <summary>
        ''' Fills the shared Hashtable on the first call. A column name that is not a key returns
        ''' Nothing.
        ''' </summary>
        Public Shared Function ToPropertyName(ByVal columnName As String) As String
            If ht Is Nothing Then
                ht = new hashtable
                ht(ColumnNames.ID) = _Levels.PropertyNames.ID
                ht(ColumnNames.Level) = _Levels.PropertyNames.Level
                ht(ColumnNames.Name) = _Levels.PropertyNames.Name
			End If
            Return CType(ht(columnName), String)
        End Function
    End Class	


    Public Class PropertyNames
        Public Const [ID] As String = "ID"
        Public Const [Level] As String = "Level"
        Public Const [Name] As String = "Name"
        Private Shared ht As Hashtable = Nothing

        ''' <summary>
        ''' Maps a property name back to its column through a second shared table built on first
        ''' use.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String
            If ht Is Nothing Then
                ht = new hashtable
                ht(PropertyNames.ID) = _Levels.ColumnNames.ID
                ht(PropertyNames.Level) = _Levels.ColumnNames.Level
                ht(PropertyNames.Name) = _Levels.ColumnNames.Name
			End If
            Return CType(ht(propertyName), String)
        End Function
    End Class	

	''' <summary>
	''' Names of the string-form s_ properties.
	''' </summary>
	Public Class StringPropertyNames
        Public Const [ID] As String = "s_ID"
        Public Const [Level] As String = "s_Level"
        Public Const [Name] As String = "s_Name"
    End Class

#Region "Properties"
	Public Overridable Property ID As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID, Value)
		End Set
	End Property

	''' <summary>
	''' Level is an integer column, stored and read as Long.
	''' </summary>
	Public Overridable Property Level As Long
		Get
			Return MyBase.GetLong(ColumnNames.Level)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Level, Value)
		End Set
	End Property

	Public Overridable Property Name As String
		Get
			Return MyBase.GetString(ColumnNames.Name)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Name, Value)
		End Set
	End Property
#End Region

#Region "String Properties"
	''' <summary>
	''' Returns an empty string for a null ID. Assigning an empty string, or Nothing, stores a null.
	''' </summary>
	Public Overridable Property s_ID As String
		Get
			If Me.IsColumnNull(ColumnNames.ID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.ID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ID)
			Else
				' The converted text goes through the typed ID setter.
				Me.ID = MyBase.SetLongAsString(ColumnNames.ID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Level As String
		Get
			If Me.IsColumnNull(ColumnNames.Level) Then
				Return String.Empty
			Else
				' Level is numeric, so it is formatted with GetLongAsString, unlike Name, which
				' uses the string form.
				Return MyBase.GetLongAsString(ColumnNames.Level)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Level)
			Else
				Me.Level = MyBase.SetLongAsString(ColumnNames.Level, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Name As String
		Get
			If Me.IsColumnNull(ColumnNames.Name) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Name)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Name)
			Else
				Me.Name = MyBase.SetStringAsString(ColumnNames.Name, Value)
			End If
		End Set
	End Property
#End Region

#Region "Where Clause"
    ''' <summary>
    ''' Built on first access and then reused, so conditions on it persist until it is reset or
    ''' flushed.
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
	''' Drops both clause objects and then lets the base class flush its data.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing
		MyBase.FlushData()
	End Sub
	

    Protected Overrides Function GetInsertCommand() As IDbCommand
    
        Dim cmd As New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        ' Only Level and Name are inserted, since ID is the auto key.
        Dim strSQLiteInsert As String = "INSERT INTO [Levels]([Level],[Name])VALUES(@Level,@Name)"
        cmd.CommandText = strSQLiteInsert

   		CreateParameters( cmd )

        Return cmd
   

    End Function
    
    Protected Overrides Function GetUpdateCommand() As IDbCommand
   
        Dim cmd As New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        Dim strSQLiteUpdate As String
        ' Matches the row by its current ID and rewrites Level and Name.
        strSQLiteUpdate = "UPDATE [Levels] SET [Level]=@Level,[Name]=@Name WHERE [ID]=@ID"
        cmd.CommandText = strSQLiteUpdate

   		CreateParameters( cmd )

        Return cmd
   
    End Function
    
    Protected Overrides Function GetDeleteCommand() As IDbCommand
    
        Dim cmd As New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        Dim strSQLiteDelete As String
        strSQLiteDelete = "DELETE FROM [Levels]  WHERE [ID]=@ID" 
        cmd.CommandText = strSQLiteDelete

		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.ID)
		p.SourceColumn = ColumnNames.ID
		p.SourceVersion = DataRowVersion.Current


        Return cmd
   
    End Function
	
	''' <summary>
	''' Binds all three columns to their DataTable sources using current row values, for both insert
	''' and update.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.ID)
		p.SourceColumn = ColumnNames.ID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Level)
		p.SourceColumn = ColumnNames.Level
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Name)
		p.SourceColumn = ColumnNames.Name
		p.SourceVersion = DataRowVersion.Current


	End Sub	

	''' <summary>
	''' Every property returns a new SQLiteParameter: ID and Level as Int64, and Name as String.
	''' </summary>
	Protected class Parameters
		
		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter("@ID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Level As SQLiteParameter
			Get
				Return New SQLiteParameter("@Level", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Name As SQLiteParameter
			Get
				Return New SQLiteParameter("@Name", DbType.String)
			End Get
		End Property
		
	End Class

End Class
