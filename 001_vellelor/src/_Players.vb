' Maps the SQLite "Players" table onto a dOOdads SQLiteEntity so that a derived class can read,
' filter, aggregate and save player rows. Typed properties read and write the current row's
' columns through the base getters and setters. The s_ string properties wrap those same columns
' and turn an empty string into a database null and back. Where and Aggregate build their clause
' objects lazily, and reading a column property on a clause registers a parameter on the entity's
' Query as a side effect; Query.Load("AND") then combines every registered condition. The insert,
' update and delete commands bind their parameters to same-named columns, and FlushData drops the
' cached clause objects.
#Region "Namespaces"
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Collections
Imports System.Text
Imports MyGeneration.dOOdads
Imports Finisar.SQLite
#End Region

''' <summary>
''' MustInherit, so the code only runs through a derived class that adds its own members on top of
''' these generated ones.
''' </summary>
Public MustInherit Class _Players
	Inherits SQLiteEntity

#Region "Constructor"
	Public Sub New() 
		' QuerySource and MappingName name the same table, so loading and saving both target
		' Players.
		Me.QuerySource = "Players"
		Me.MappingName = "Players"
	End Sub
#End Region

#Region "Overrides"
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub
	
	''' <summary>
	''' Both cached clauses are cleared before the base flush, so the next read of Where or
	''' Aggregate builds a new clause with empty per-column caches instead of handing back parameter
	''' objects created before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub
#End Region
	
#Region "Default Override"
	''' <summary>
	''' Naming PlayerID as the auto key is why the insert command's column list leaves PlayerID out.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
		Return "PlayerID"
	End Function
#End Region

#Region "Load"
	''' <summary>
	''' Any where parameters already registered on Query are combined with AND; LoadAll itself
	''' registers none.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

	''' <summary>
	''' Where.PlayerID registers its parameter only on first read and caches it, so
	''' LoadByPrimaryKey(5) then LoadByPrimaryKey(7) on one entity overwrites the same parameter's
	''' Value with 7 rather than adding a second PlayerID condition; conditions set earlier on other
	''' columns stay and are ANDed in.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal PlayerID As Long) As Boolean
		Where.PlayerID.Value = PlayerID
		Return Me.Query.Load("AND")
	End Function
#End Region

#Region "Where Clause"
    ''' <summary>
    ''' Holds the owning entity so each column property can reach that entity's Query; named
    ''' properties give one cached parameter per column, while TearOff gives a new one on each read.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

#Region "TearOff's"
		''' <summary>
		''' Every property read here creates a new WhereParameter and registers it, so reading
		''' PlayerID twice adds two conditions, which lets one column appear in more than one
		''' condition.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property PlayerID() As WhereParameter
				Get
					' The parameter pairs the column name with a new SQLiteParameter from
					' Parameters, so no two where parameters share a parameter instance.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID)
					' Registration happens inside the getter, so merely reading the property
					' changes the query that Load will run.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Gender() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender, Parameters.Gender)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Birthday() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday, Parameters.Birthday)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Injure() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure, Parameters.Injure)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Retire() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire, Parameters.Retire)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Through this reference the nested class reaches the clause's private _entity, which
			''' nested types may access.
			''' </summary>
			Private _clause as WhereClause
		End Class
		
		''' <summary>
		''' Created once per clause and reused; it keeps no per-column state, so reusing it does not
		''' reuse parameters.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffWhereParameter
#End Region	

		''' <summary>
		''' The first read creates and registers the parameter through TearOff; later reads return
		''' the cached object without registering again, so setting its value a second time replaces
		''' the condition instead of adding one.
		''' </summary>
		Public ReadOnly Property PlayerID() As WhereParameter 
			Get
				If _PlayerID_W Is Nothing Then
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		''' <summary>
		''' Same caching as PlayerID: one registered PlayerName parameter per clause until
		''' WhereClauseReset.
		''' </summary>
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

		''' <summary>
		''' Birthday is a string column (DbType.String), so conditions on it compare string values.
		''' </summary>
		Public ReadOnly Property Birthday() As WhereParameter 
			Get
				If _Birthday_W Is Nothing Then
					_Birthday_W = TearOff.Birthday
				End If
				Return _Birthday_W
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

		''' <summary>
		''' Each cache stays Nothing until its property is first read, and WhereClauseReset sets it
		''' back to Nothing.
		''' </summary>
		Private _PlayerID_W As WhereParameter = nothing
		Private _PlayerName_W As WhereParameter = nothing
		Private _Gender_W As WhereParameter = nothing
		Private _Birthday_W As WhereParameter = nothing
		Private _CountryID_W As WhereParameter = nothing
		Private _Injure_W As WhereParameter = nothing
		Private _Retire_W As WhereParameter = nothing

		''' <summary>
		''' Both steps are needed: clearing only the caches would leave the old conditions
		''' registered on Query, and flushing only the Query would leave cached objects that the
		''' next read returns without registering them again.
		''' </summary>
		Public Sub WhereClauseReset()

		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_Gender_W = Nothing
		_Birthday_W = Nothing
		_CountryID_W = Nothing
		_Injure_W = Nothing
		_Retire_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As BusinessEntity
    End Class	
	
	''' <summary>
	''' Built on first access and reused; FlushData sets the backing field back to Nothing.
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
    ''' Mirrors WhereClause but produces AggregateParameter objects registered through
    ''' AddAggregateParameter, so aggregates and filters are tracked separately on the same Query.
    ''' </summary>
    Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' As with the where tear-off, each read creates and registers a new AggregateParameter, so
		''' one column can carry more than one aggregate.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
		Public ReadOnly Property PlayerID() As AggregateParameter
			Get
				' The local is named where but holds an aggregate parameter; it is built from the
				' same column name and parameter factory as the where version.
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


			Private _clause as AggregateClause
		End Class
		
		''' <summary>
		''' Created once per aggregate clause; holds no per-column cache of its own.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffAggregateParameter
		#End Region	

		''' <summary>
		''' The first read registers one PlayerID aggregate through TearOff; later reads return that
		''' same object until AggregateClauseReset.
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

		''' <summary>
		''' Per-column aggregate caches, Nothing until first read and cleared by
		''' AggregateClauseReset.
		''' </summary>
		Private _PlayerID_W As AggregateParameter = nothing
		Private _PlayerName_W As AggregateParameter = nothing
		Private _Gender_W As AggregateParameter = nothing
		Private _Birthday_W As AggregateParameter = nothing
		Private _CountryID_W As AggregateParameter = nothing
		Private _Injure_W As AggregateParameter = nothing
		Private _Retire_W As AggregateParameter = nothing

		''' <summary>
		''' Clears the caches and flushes the Query's aggregate parameters together, for the same
		''' reason as WhereClauseReset: each step alone leaves the caches and the Query out of step.
		''' </summary>
		Public Sub AggregateClauseReset()

		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_Gender_W = Nothing
		_Birthday_W = Nothing
		_CountryID_W = Nothing
		_Injure_W = Nothing
		_Retire_W = Nothing	
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
    End Class	

	''' <summary>
	''' Lazily built and reused; FlushData resets the backing field so the next access starts a new
	''' clause.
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
	''' The column list leaves out PlayerID because it is the auto key column; the other six values
	''' come from the bound parameters.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "INSERT INTO [Players]([PlayerName],[Gender],[Birthday],[CountryID],[Injure],[Retire])VALUES(@PlayerName,@Gender,@Birthday,@CountryID,@Injure,@Retire)"
		
		' CreateParameters binds each @ name to its same-named column, so the values come from the
		' row being saved.
		CreateParameters(cmd)

		Return cmd 
	
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "UPDATE [Players] SET [PlayerName]=@PlayerName,[Gender]=@Gender,[Birthday]=@Birthday,[CountryID]=@CountryID,[Injure]=@Injure,[Retire]=@Retire WHERE [PlayerID]=@PlayerID"
				
		CreateParameters(cmd)

		Return cmd
	
	End Function	
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "DELETE FROM [Players]  WHERE [PlayerID]=@PlayerID"
				
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.PlayerID)
		p.SourceColumn = ColumnNames.PlayerID
		' With DataRowVersion.Current the parameter takes the row's current PlayerID value.
		p.SourceVersion = DataRowVersion.Current

		Return cmd
	
	End Function	
	
	''' <summary>
	''' Adds seven parameters, one per column, each with SourceColumn set to the column of the same
	''' name and SourceVersion Current, so a command run for a DataRow fills each parameter from
	''' that row's current value.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.PlayerID)
		p.SourceColumn = ColumnNames.PlayerID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.PlayerName)
		p.SourceColumn = ColumnNames.PlayerName
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Gender)
		p.SourceColumn = ColumnNames.Gender
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Birthday)
		p.SourceColumn = ColumnNames.Birthday
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.CountryID)
		p.SourceColumn = ColumnNames.CountryID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Injure)
		p.SourceColumn = ColumnNames.Injure
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Retire)
		p.SourceColumn = ColumnNames.Retire
		p.SourceVersion = DataRowVersion.Current

	End Sub
	
	#Region "Parameters"
	''' <summary>
	''' Each property returns a new SQLiteParameter on every read, so commands and where or
	''' aggregate parameters never share an instance; IDs, Injure and Retire are Int64, and the
	''' other columns are strings.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property PlayerID As SQLiteParameter
			Get
				Return New SQLiteParameter("@PlayerID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName As SQLiteParameter
			Get
				Return New SQLiteParameter("@PlayerName", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Gender As SQLiteParameter
			Get
				Return New SQLiteParameter("@Gender", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Birthday As SQLiteParameter
			Get
				Return New SQLiteParameter("@Birthday", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Injure As SQLiteParameter
			Get
				Return New SQLiteParameter("@Injure", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Retire As SQLiteParameter
			Get
				Return New SQLiteParameter("@Retire", DbType.Int64)
			End Get
		End Property

	End Class
	#End Region	
	
	#Region "ColumnNames"
	''' <summary>
	''' Constant column names used as keys for the base get/set calls, parameter binding and where
	''' parameters.
	''' </summary>
	Public class ColumnNames
		
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const Gender As String = "Gender"
		Public Const Birthday As String = "Birthday"
		Public Const CountryID As String = "CountryID"
		Public Const Injure As String = "Injure"
		Public Const Retire As String = "Retire"

		''' <summary>
		''' The map is built on first call; a name that is not a key returns Nothing, e.g.
		''' "PlayerID" gives "PlayerID" but "playerid" gives Nothing because Hashtable keys compare
		''' case-sensitively by default.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
			
				ht = New Hashtable
				
				ht(PlayerID) = _Players.PropertyNames.PlayerID
				ht(PlayerName) = _Players.PropertyNames.PlayerName
				ht(Gender) = _Players.PropertyNames.Gender
				ht(Birthday) = _Players.PropertyNames.Birthday
				ht(CountryID) = _Players.PropertyNames.CountryID
				ht(Injure) = _Players.PropertyNames.Injure
				ht(Retire) = _Players.PropertyNames.Retire

			End If
			
			' A missing key makes the Hashtable return Nothing, and CType passes that through as a
			' Nothing string.
			Return CType(ht(columnName), String)
			
		End Function
		
		Private Shared ht  As Hashtable = Nothing		 
	End Class
	#End Region	
	
	#Region "PropertyNames"
	Public class PropertyNames
		
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const Gender As String = "Gender"
		Public Const Birthday As String = "Birthday"
		Public Const CountryID As String = "CountryID"
		Public Const Injure As String = "Injure"
		Public Const Retire As String = "Retire"

		''' <summary>
		''' Inverse of ColumnNames.ToPropertyName; here every property name equals its column name,
		''' so the map returns its input for the seven known names and Nothing for anything else.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
				ht = New Hashtable
				
				ht(PlayerID) = _Players.ColumnNames.PlayerID
				ht(PlayerName) = _Players.ColumnNames.PlayerName
				ht(Gender) = _Players.ColumnNames.Gender
				ht(Birthday) = _Players.ColumnNames.Birthday
				ht(CountryID) = _Players.ColumnNames.CountryID
				ht(Injure) = _Players.ColumnNames.Injure
				ht(Retire) = _Players.ColumnNames.Retire

			End If
			
			Return CType(ht(propertyName), String)
			
		End Function
		
		Private Shared ht  As Hashtable = Nothing		
	End Class
	#End Region		
	
	#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ string wrapper properties, each the column name prefixed with s_.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const PlayerID As String = "s_PlayerID"
		Public Const PlayerName As String = "s_PlayerName"
		Public Const Gender As String = "s_Gender"
		Public Const Birthday As String = "s_Birthday"
		Public Const CountryID As String = "s_CountryID"
		Public Const Injure As String = "s_Injure"
		Public Const Retire As String = "s_Retire"

	End Class
	#End Region		
	
#Region "Properties" 
	''' <summary>
	''' Typed access to the current row's PlayerID column through the base GetLong and SetLong.
	''' </summary>
	Public Overridable Property PlayerID As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID)
		End Get
		Set(ByVal Value As Long)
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

	Public Overridable Property Gender As String
		Get
			Return MyBase.GetString(ColumnNames.Gender)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Gender, Value)
		End Set
	End Property

	''' <summary>
	''' Birthday is stored and exposed as a string, not a date type.
	''' </summary>
	Public Overridable Property Birthday As String
		Get
			Return MyBase.GetString(ColumnNames.Birthday)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Birthday, Value)
		End Set
	End Property

	Public Overridable Property CountryID As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID, Value)
		End Set
	End Property

	Public Overridable Property Injure As Long
		Get
			Return MyBase.GetLong(ColumnNames.Injure)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Injure, Value)
		End Set
	End Property

	Public Overridable Property Retire As Long
		Get
			Return MyBase.GetLong(ColumnNames.Retire)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Retire, Value)
		End Set
	End Property


#End Region  

#Region "String Properties" 

	''' <summary>
	''' An empty string stands for a database null in both directions: the getter returns
	''' String.Empty for a null column, and the setter nulls the column when given String.Empty.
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
			' In Visual Basic, comparing String.Empty with Nothing gives True, so assigning
			' Nothing also sets the column to null.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID)
			Else
				' Otherwise SetLongAsString turns the text into a Long, and the result is written
				' through the typed PlayerID property, e.g. "42" stores 42.
				Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same empty-to-null rule; a non-empty value passes through SetStringAsString and is stored
	''' through the PlayerName property.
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
			If String.Empty = Value Then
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Gender)
			Else
				Me.Gender = MyBase.SetStringAsString(ColumnNames.Gender, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Birthday As String
		Get
			If Me.IsColumnNull(ColumnNames.Birthday) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Birthday)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Birthday)
			Else
				Me.Birthday = MyBase.SetStringAsString(ColumnNames.Birthday, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' "" nulls CountryID; other text is converted by SetLongAsString and assigned through
	''' CountryID.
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID)
			Else
				Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Reading returns "" for a null Injure and the Long as text otherwise; setting "3" stores 3
	''' through the Injure property.
	''' </summary>
	Public Overridable Property s_Injure As String
		Get
			If Me.IsColumnNull(ColumnNames.Injure) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Injure)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Injure)
			Else
				Me.Injure = MyBase.SetLongAsString(ColumnNames.Injure, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same pattern as s_Injure: "" nulls Retire, and other text is converted to a Long and
	''' assigned through Retire.
	''' </summary>
	Public Overridable Property s_Retire As String
		Get
			If Me.IsColumnNull(ColumnNames.Retire) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Retire)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Retire)
			Else
				Me.Retire = MyBase.SetLongAsString(ColumnNames.Retire, Value)
			End If
		End Set
	End Property


#End Region  	

End Class
