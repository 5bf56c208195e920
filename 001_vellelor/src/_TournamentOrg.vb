' Maps the TournamentOrg table onto an entity built on the dOOdads SQLiteEntity base, exposing its
' five columns as typed properties and as string properties. To filter, a caller reads properties
' on Where (or on Aggregate), and each read registers a parameter on the entity's Query; LoadAll
' or LoadByPrimaryKey then runs Query.Load over whatever has been registered. For saving, the base
' class asks the Get...Command overrides for insert, update and delete commands. Their parameters
' are bound by SourceColumn to row columns, so the values come from each row's current version.
' Clause objects are created lazily and cached per entity, and the reset methods and FlushData
' drop that state so a new query starts clean.
Imports System
Imports System.Data
Imports System.Collections
Imports Finisar.SQLite

Imports MyGeneration.dOOdads

''' <summary>
''' Declared MustInherit, so it is used through a derived class; every column access below goes
''' through the base Get/Set helpers, keyed by the ColumnNames constants.
''' </summary>
Public MustInherit Class _TournamentOrg
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Holds one cached where parameter per column for a single entity, so reading the same
    ''' property twice edits one filter instead of adding a second one.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Created on first use and then reused; every property read on it builds a brand-new
		''' parameter.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		#Region "TearOff's"
		''' <summary>
		''' Each property here adds a fresh equality parameter to the entity's Query on every read,
		''' so reading OrgID twice leaves two OrgID filters registered; callers wanting several
		''' conditions on one column use this path.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property OrgID() As WhereParameter
				Get
					' The Parameters property returns a new SQLiteParameter each time, so this
					' filter never shares a parameter object with a command.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.OrgID, Parameters.OrgID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property HostCountry() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property Description() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Description, Parameters.Description, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' Goes through TearOff only while the cache is empty, so the parameter is registered with
		''' Query exactly once until WhereClauseReset runs.
		''' </summary>
		Public ReadOnly Property OrgID() As WhereParameter 
			Get
				If _OrgID_W Is Nothing Then
					_OrgID_W = TearOff.OrgID
				End If
				Return _OrgID_W
			End Get
		End Property

		Public ReadOnly Property TournamentName() As WhereParameter 
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		Public ReadOnly Property HostCountry() As WhereParameter 
			Get
				If _HostCountry_W Is Nothing Then
					_HostCountry_W = TearOff.HostCountry
				End If
				Return _HostCountry_W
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

		Public ReadOnly Property Description() As WhereParameter 
			Get
				If _Description_W Is Nothing Then
					_Description_W = TearOff.Description
				End If
				Return _Description_W
			End Get
		End Property

		''' <summary>
		''' These caches stay Nothing until the matching property is first read, and
		''' WhereClauseReset sets them back to Nothing.
		''' </summary>
		Private _OrgID_W As WhereParameter = Nothing
		Private _TournamentName_W As WhereParameter = Nothing
		Private _HostCountry_W As WhereParameter = Nothing
		Private _Level_W As WhereParameter = Nothing
		Private _Description_W As WhereParameter = Nothing

		''' <summary>
		''' Clearing only the caches would leave the old filters in Query, and clearing only Query
		''' would leave cached parameters that are no longer registered; the method does both so the
		''' two stay in step.
		''' </summary>
		Public Sub WhereClauseReset()

		_OrgID_W = Nothing
		_TournamentName_W = Nothing
		_HostCountry_W = Nothing
		_Level_W = Nothing
		_Description_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class ' _TournamentOrg.WhereClause

	''' <summary>
	''' Passes Me so that every parameter the clause creates is registered on this entity's Query.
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
	''' Works like WhereClause, but registers aggregate parameters through AddAggregateParameter and
	''' gives them no operand.
	''' </summary>
	Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		end Sub
		
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read creates and registers a new aggregate parameter, so the same column can be
		''' aggregated more than once.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
		Public ReadOnly Property OrgID() As AggregateParameter
			Get
				' The local is named where, but it holds an aggregate parameter that goes to the
				' aggregate list, not to the filter list.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.OrgID, Parameters.OrgID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TournamentName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property HostCountry() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCountry, Parameters.HostCountry)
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

		Public ReadOnly Property Description() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Description, Parameters.Description)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' Cached the same way as the where properties; after the first read, later reads return
		''' the same registered aggregate.
		''' </summary>
		Public ReadOnly Property OrgID() As AggregateParameter 
			Get
				If _OrgID_W Is Nothing Then
					_OrgID_W = TearOff.OrgID
				End If
				Return _OrgID_W
			End Get
		End Property

		Public ReadOnly Property TournamentName() As AggregateParameter 
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		Public ReadOnly Property HostCountry() As AggregateParameter 
			Get
				If _HostCountry_W Is Nothing Then
					_HostCountry_W = TearOff.HostCountry
				End If
				Return _HostCountry_W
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

		Public ReadOnly Property Description() As AggregateParameter 
			Get
				If _Description_W Is Nothing Then
					_Description_W = TearOff.Description
				End If
				Return _Description_W
			End Get
		End Property

		Private _OrgID_W As AggregateParameter = Nothing
		Private _TournamentName_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _Level_W As AggregateParameter = Nothing
		Private _Description_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached aggregates and the Query's aggregate list together, leaving where
		''' parameters untouched.
		''' </summary>
		Public Sub AggregateClauseReset()

		_OrgID_W = Nothing
		_TournamentName_W = Nothing
		_HostCountry_W = Nothing
		_Level_W = Nothing
		_Description_W = Nothing
		Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class ' _TournamentOrg.AggregateClause

	''' <summary>
	''' Lazily built and cached until FlushData sets the field back to Nothing.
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
	''' OrgID is left out of the column list because GetAutoKeyColumns names it as the auto key, so
	''' the database assigns it on insert.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = new SQLiteCommand()
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "INSERT INTO [TournamentOrg]([TournamentName],[HostCountry],[Level],[Description])VALUES(@TournamentName,@HostCountry,@Level,@Description)" 
		' Binds the same five parameters as the update command, so each row column reaches its
		' matching @name.
		CreateParameters(cmd)
		
		Return cmd 
	
	End Function
	
	''' <summary>
	''' Updates every non-key column at once, using the row's current values, and finds the row by
	''' its OrgID.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = new SQLiteCommand()
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "UPDATE [TournamentOrg] SET [TournamentName]=@TournamentName,[HostCountry]=@HostCountry,[Level]=@Level,[Description]=@Description" & _
		 " WHERE [OrgID]=@OrgID" 
		CreateParameters(cmd)
	
		Return cmd		
	
	End Function
	
	''' <summary>
	''' Only the key is needed to delete, so this command binds just the OrgID parameter and does
	''' not call CreateParameters.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = new SQLiteCommand()
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "DELETE FROM [TournamentOrg] " & _
		 " WHERE [OrgID]=@OrgID"
	 	Dim p As SQLiteParameter 
		p = cmd.Parameters.Add(Parameters.OrgID) 
		p.SourceColumn = ColumnNames.OrgID
		' Current reads the key from the row's present values; for a row already marked deleted,
		' that version is resolved by ADO.NET rather than here.
		p.SourceVersion = DataRowVersion.Current

		Return cmd
	
	End Function
	
	''' <summary>
	''' SourceColumn ties each parameter to a DataRow column, which lets the data adapter fill in
	''' values row by row without setting them by hand.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.OrgID) 
		p.SourceColumn = ColumnNames.OrgID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.TournamentName) 
		p.SourceColumn = ColumnNames.TournamentName
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.HostCountry) 
		p.SourceColumn = ColumnNames.HostCountry
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Level) 
		p.SourceColumn = ColumnNames.Level
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Description) 
		p.SourceColumn = ColumnNames.Description
		p.SourceVersion = DataRowVersion.Current


	End Sub	
	
    ''' <summary>
    ''' QuerySource is the source that loads read from, and MappingName is the name that rows are
    ''' mapped under; both point at the same table.
    ''' </summary>
    Public Sub New() 
        Me.QuerySource = "TournamentOrg"
        Me.MappingName = "TournamentOrg"
    End Sub

	''' <summary>
	''' Adds nothing to the base behaviour, so a new row starts with whatever defaults the base
	''' class gives it.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	
	''' <summary>
	''' Drops both clause objects before the base flush, so the next Where or Aggregate read builds
	''' fresh clauses instead of reusing cached parameters.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Loads with whatever where parameters are already registered, so calling it after setting
	''' filters returns only the matching rows, not the whole table.
	''' </summary>
	Public Function LoadAll() As Boolean
	
    	Return MyBase.Query.Load("AND")
    	
    End Function

	'=================================================================
	'  	Public Function LoadByPrimaryKey()
	'=================================================================
	'  Loads a single row of via the primary key
	'=================================================================
	Public Overridable Function LoadByPrimaryKey(OrgID As Int64) As Boolean

		' Uses the cached Where.OrgID, so calling this twice (first with 5, then with 9)
		' overwrites the one filter's value to 9 rather than adding a second filter; any other
		' filters registered earlier still apply.
		Where.OrgID.Value = OrgID

		
		' "AND" is passed as the conjunction that joins all registered where parameters.
		return MyBase.Query.Load("AND")

	End Function

	''' <summary>
	''' Tells the base class which column the database generates, which matches the INSERT leaving
	''' OrgID out.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
   	Return "OrgID"
  	End Function


	#Region "Parameters"
	''' <summary>
	''' Each property is Shared but returns a new instance on every read, so each command and each
	''' filter gets its own parameter object.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property OrgID As SQLiteParameter 
			Get
				Return New SQLiteParameter("@OrgID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property TournamentName As SQLiteParameter 
			Get
				Return New SQLiteParameter("@TournamentName", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property HostCountry As SQLiteParameter 
			Get
				' HostCountry is typed Int64, which matches the Int64 HostCountry property and its
				' GetLong/SetLong access.
				Return New SQLiteParameter("@HostCountry", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Level As SQLiteParameter 
			Get
				Return New SQLiteParameter("@Level", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Description As SQLiteParameter 
			Get
				Return New SQLiteParameter("@Description", DbType.String)
			End Get
		End Property
		

	End Class
	#End Region	
	
	#Region "ColumnNames"
	''' <summary>
	''' The constants give the exact column names used in the SQL text, in SourceColumn and in the
	''' base accessors.
	''' </summary>
	Public class ColumnNames
		
		Public Const OrgID As String = "OrgID"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const Level As String = "Level"
		Public Const Description As String = "Description"

		''' <summary>
		''' The hashtable is filled on the first call and reused afterwards; because keys and values
		''' are the same strings, a known column name comes back unchanged.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				ht(OrgID) = ColumnNames.OrgID
				ht(TournamentName) = ColumnNames.TournamentName
				ht(HostCountry) = ColumnNames.HostCountry
				ht(Level) = ColumnNames.Level
				ht(Description) = ColumnNames.Description

			End If
			
			' A name that is not in the table makes the Hashtable indexer return Nothing, so the
			' result is Nothing rather than an exception.
			Return CType(ht(columnName),String)
			
		End Function
	
		Shared Private ht As Hashtable = Nothing		
	
	End Class
	#End Region	
	
	#Region "PropertyNames"
	Public class PropertyNames
		
		Public Const OrgID As String = "OrgID"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const Level As String = "Level"
		Public Const Description As String = "Description"

		''' <summary>
		''' Built lazily like ColumnNames.ToPropertyName; an unknown property name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				ht(OrgID) = PropertyNames.OrgID
				ht(TournamentName) = PropertyNames.TournamentName
				ht(HostCountry) = PropertyNames.HostCountry
				ht(Level) = PropertyNames.Level
				ht(Description) = PropertyNames.Description

			End If
			
			Return CType(ht(propertyName),String)
			
		End Function
	
		
		Shared Private ht As Hashtable = Nothing		
	End Class
	#End Region	
	
	#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ properties, which present each column as text.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const OrgID As String = "s_OrgID"
		Public Const TournamentName As String = "s_TournamentName"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const Level As String = "s_Level"
		Public Const Description As String = "s_Description"

	End Class
	#End Region		
	
	#Region "Properties" 
		''' <summary>
		''' Get and set go straight through the base GetLong/SetLong helpers, keyed by the column
		''' name.
		''' </summary>
		Public Overridable Property OrgID As Int64
			Get
				Return MyBase.GetLong(ColumnNames.OrgID)
			End Get
    		Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.OrgID, Value)
			End Set
		End Property

		Public Overridable Property TournamentName As String
			Get
				Return MyBase.GetString(ColumnNames.TournamentName)
			End Get
    		Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.TournamentName, Value)
			End Set
		End Property

		Public Overridable Property HostCountry As Int64
			Get
				Return MyBase.GetLong(ColumnNames.HostCountry)
			End Get
    		Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.HostCountry, Value)
			End Set
		End Property

		Public Overridable Property Level As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Level)
			End Get
    		Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Level, Value)
			End Set
		End Property

		Public Overridable Property Description As String
			Get
				Return MyBase.GetString(ColumnNames.Description)
			End Get
    		Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Description, Value)
			End Set
		End Property


	#End Region  
	
	#Region "String Properties" 

		''' <summary>
		''' A null column reads back as String.Empty, so "" is the text form of a database null
		''' here.
		''' </summary>
		Public Overridable Property s_OrgID As String
			Get
				If Me.IsColumnNull(ColumnNames.OrgID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.OrgID)
				End If
			End Get
			Set(ByVal Value As String)
				' Setting String.Empty stores a null instead of converting, so s_OrgID = "" makes
				' the column null, and reading s_OrgID afterwards gives "" again.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.OrgID)
				Else
					' Any non-empty text goes through SetLongAsString for conversion, and its
					' result is then assigned through the typed property.
					Me.OrgID = MyBase.SetLongAsString(ColumnNames.OrgID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_TournamentName As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.TournamentName)
				End If
			End Get
			Set(ByVal Value As String)
				' The same rule applies to text columns, so an empty TournamentName can only be
				' stored as null through this property.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentName)
				Else
					Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_HostCountry As String
			Get
				If Me.IsColumnNull(ColumnNames.HostCountry) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.HostCountry)
				End If
			End Get
			Set(ByVal Value As String)
				' For example, s_HostCountry = "12" goes through SetLongAsString, while
				' s_HostCountry = "" sets HostCountry to null.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.HostCountry)
				Else
					Me.HostCountry = MyBase.SetLongAsString(ColumnNames.HostCountry, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Level As String
			Get
				If Me.IsColumnNull(ColumnNames.Level) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.Level)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Level)
				Else
					Me.Level = MyBase.SetLongAsString(ColumnNames.Level, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Description As String
			Get
				If Me.IsColumnNull(ColumnNames.Description) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Description)
				End If
			End Get
			Set(ByVal Value As String)
				' As with the other string properties, assigning "" sets the Description column to
				' null rather than storing an empty string.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Description)
				Else
					Me.Description = MyBase.SetStringAsString(ColumnNames.Description, Value)
				End If
			End Set
		End Property


	#End Region  	
	
End Class
