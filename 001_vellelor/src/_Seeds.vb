' Maps the Seeds table of a SQLite database onto a MyGeneration.dOOdads entity. It gives each
' column typed and string accessors, a fluent where and aggregate builder, and the SQL commands
' the base class uses to write changes back. A caller sets conditions through Where or Aggregate,
' whose parameters are added to the entity's Query, then calls LoadAll or LoadByPrimaryKey, which
' run Query.Load. Insert, update and delete commands bind their parameters to row columns by
' SourceColumn, so Parameters, ColumnNames and the SQL text must name the same five columns.
' FlushData drops the cached clause objects so later access builds new ones.
Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' Declared MustInherit, so a concrete subclass is needed to use it; that subclass can override the
''' Overridable properties and LoadByPrimaryKey.
''' </summary>
Public MustInherit Class _Seeds
	Inherits SQLiteEntity
	
	Public Sub New() 
	
		' QuerySource and MappingName both name the Seeds table, the same table written into the
		' INSERT, UPDATE and DELETE text below; renaming the table means changing all of them.
		Me.QuerySource = "Seeds"
		Me.MappingName = "Seeds"

	End Sub
	
	'=================================================================
	'  	Public Overrides Sub AddNew()
	'=================================================================
	Public Overrides Sub AddNew()
	
		' Only forwards to the base AddNew; subclasses can override it again.
		MyBase.AddNew()
			
	End Sub
	
	Public Overrides Sub FlushData()
	
		' Clearing both cached clauses before the base flush means the next read of Where or
		' Aggregate builds a new clause with empty caches, instead of handing back parameter
		' objects cached for the earlier query.
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
	
		MyBase.FlushData()
		
	End Sub
		
	
	' ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
	' Autokeys
	' ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
	Public Overrides Function GetAutoKeyColumns() As String
	
		' SeedID is the only column reported as an auto key, and it is the one column left out of
		' the INSERT column list.
		Return "SeedID"

	End Function
	
	
	' ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
	' Where Clause
	' ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
	
	
	#Region "Where Clause"
	''' <summary>
	''' Each property of WhereClause creates its WhereParameter once through TearOff and returns
	''' that same object afterwards, so setting Where.SeedID.Value twice edits one condition instead
	''' of adding a second.
	''' </summary>
	Public Class WhereClause

		#Region "TearOff's"
		''' <summary>
		''' Unlike the cached properties of the enclosing clause, every read of a TearOff property
		''' builds a new Equal condition and adds it to the entity's Query, so reading the same
		''' property twice puts two conditions on that column.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		

			Public ReadOnly Property SeedID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedID, Parameters.SeedID, WhereParameter.Operand.Equal)
					' The parameter joins the query as soon as it is created, before any value is
					' set; the caller fills in Value on the returned object.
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


			Private _clause as WhereClause
		End Class
		#End Region	

		Public ReadOnly Property SeedID() As WhereParameter 
			Get
				If _SeedID_W Is Nothing Then
					_SeedID_W = TearOff.SeedID
				End If
				Return _SeedID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property Events() As WhereParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
			End Get
		End Property

		Public ReadOnly Property ID() As WhereParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property SeedNo() As WhereParameter 
			Get
				If _SeedNo_W Is Nothing Then
					_SeedNo_W = TearOff.SeedNo
				End If
				Return _SeedNo_W
			End Get
		End Property

		''' <summary>
		''' These caches hold conditions already added to Query; they stay set until
		''' WhereClauseReset runs or FlushData discards the whole clause.
		''' </summary>
		Private _SeedID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_W As WhereParameter = Nothing
		Private _SeedNo_W As WhereParameter = Nothing

		Public Sub WhereClauseReset()

			' Both steps are needed together. Clearing only the caches would leave old conditions
			' in Query. Flushing only Query would leave cached parameters that the next property
			' read hands back without adding them to the query again.
			_SeedID_W = Nothing
			_TournamentID_W = Nothing
			_Events_W = Nothing
			_ID_W = Nothing
			_SeedNo_W = Nothing
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' One tear-off per clause is created lazily and reused; it holds the back reference
		''' through which new parameters reach the entity's Query.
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
		
		Private _entity As BusinessEntity
	End Class
	
	Public ReadOnly Property Where() As WhereClause
		Get
			' Created on first use and kept in _whereClause until FlushData sets it back to
			' Nothing.
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property
	
	Private _whereClause As WhereClause = Nothing
	#End Region	
	
	' ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
	' Aggregate Clause
	' ~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~
	
	#Region "Aggregate Clause"
	''' <summary>
	''' Mirrors WhereClause for aggregates: TearOff properties add a new AggregateParameter to Query
	''' on every read, while the clause's own properties cache one per column.
	''' </summary>
	Public Class AggregateClause

		#Region "AggregateParameter TearOff's"
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		

			Public ReadOnly Property SeedID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedID, Parameters.SeedID)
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


			Private _clause as AggregateClause
		End Class
		#End Region	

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

		Private _SeedID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_W As AggregateParameter = Nothing
		Private _SeedNo_W As AggregateParameter = Nothing

		Public Sub AggregateClauseReset()

		' As in WhereClauseReset, the caches and the query's aggregate list are cleared together,
		' so the next property read adds a fresh parameter.
		_SeedID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_SeedNo_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffAggregateParameter
		
		Private _entity As BusinessEntity
	End Class
	
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			' Created on first use and, like Where, discarded by FlushData.
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
	
			Return _aggregateClause
		End Get
	End Property
	
	Private _aggregateClause As AggregateClause = Nothing
	#End Region	

	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		' The column list covers the four non-key columns; SeedID, named by GetAutoKeyColumns, is
		' not written by this statement.
		cmd.CommandText = "INSERT INTO [Seeds]([TournamentID],[Events],[ID],[SeedNo])" & _
			"VALUES(@TournamentID,@Events,@ID,@SeedNo)"
		
		' Parameters are bound by SourceColumn with DataRowVersion.Current, so when a data adapter
		' runs this command for a row, each parameter takes that row's current value from the
		' column of the same name.
		CreateParameters(cmd)
		
		Return cmd
			
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		' The WHERE clause matches rows whose SeedID equals the current SeedID of the row being
		' saved, and SeedID itself is not in the SET list.
		cmd.CommandText = "UPDATE [Seeds] SET " &
			"[TournamentID]=@TournamentID," &
			"[Events]=@Events," &
			"[ID]=@ID," &
			"[SeedNo]=@SeedNo" &
			" WHERE [SeedID]=@SeedID"
		
		CreateParameters(cmd)
		
		Return cmd
		
	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "DELETE FROM [Seeds] " & _
						 " WHERE [SeedID]=@SeedID"
		
		Dim p As SQLiteParameter
		' Only @SeedID is added here, because the DELETE text references no other column.
		p = cmd.Parameters.Add(Parameters.SeedID)
		p.SourceColumn = ColumnNames.SeedID
		p.SourceVersion = DataRowVersion.Current

		Return cmd
	
	End Function	
	
	''' <summary>
	''' Adds the same five parameters, in a fixed order, to both the insert and the update command.
	''' A new column needs an entry here, in Parameters, in ColumnNames and in the SQL text.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.SeedID)
		p.SourceColumn = ColumnNames.SeedID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.TournamentID)
		p.SourceColumn = ColumnNames.TournamentID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Events)
		p.SourceColumn = ColumnNames.Events
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.ID)
		p.SourceColumn = ColumnNames.ID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.SeedNo)
		p.SourceColumn = ColumnNames.SeedNo
		p.SourceVersion = DataRowVersion.Current

	End Sub	

	Public Function LoadAll() As Boolean
	
		' Calls Query.Load without touching the where clause, so conditions added earlier through
		' Where stay on the query it runs.
		Return MyBase.Query.Load()
		
	End Function
	
	Public Overridable Function LoadByPrimaryKey(ByVal SeedID as Int64) As Boolean

		' Reading Where.SeedID adds the equality condition only on first use, and later calls only
		' overwrite its Value. For example, LoadByPrimaryKey(5) followed by LoadByPrimaryKey(7)
		' leaves a single condition SeedID = 7, plus any other conditions already set through
		' Where.
		Me.Where.SeedID.Value = SeedID

		Return Me.Query.Load()
		
	End Function
		

	#Region "Parameters"
	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, so commands never share parameter
	''' objects. DbType is Int64 for the numeric columns and String for Events, matching the typed
	''' properties.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property SeedID As SQLiteParameter
			Get
				Return New SQLiteParameter("@SeedID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("@TournamentID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter("@Events", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter("@ID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property SeedNo As SQLiteParameter
			Get
				Return New SQLiteParameter("@SeedNo", DbType.Int64)
			End Get
		End Property


	End Class
	#End Region	
	
	#Region "ColumnNames"
	Public class ColumnNames
		
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"

		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The lookup table is filled on the first call and shared by all instances. A name
			' that is not one of the five columns yields Nothing, because the Hashtable indexer
			' returns Nothing for a missing key.
			If ht Is Nothing Then

				ht = new Hashtable()
				ht(SeedID) = _Seeds.PropertyNames.SeedID
				ht(TournamentID) = _Seeds.PropertyNames.TournamentID
				ht(Events) = _Seeds.PropertyNames.Events
				ht(ID) = _Seeds.PropertyNames.ID
				ht(SeedNo) = _Seeds.PropertyNames.SeedNo

			End If

			Return CType(ht(columnName), String)

		End Function

		
		Shared Private ht As Hashtable = Nothing
		

	End Class
	#End Region	
	
	#Region "PropertyNames"
	Public class PropertyNames
		
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"

		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' Reverse of ColumnNames.ToPropertyName, with its own lazily built shared table; each
			' property name here equals its column name, so every entry maps to itself.
			If ht Is Nothing Then

				ht = new Hashtable()
				ht(SeedID) = _Seeds.ColumnNames.SeedID
				ht(TournamentID) = _Seeds.ColumnNames.TournamentID
				ht(Events) = _Seeds.ColumnNames.Events
				ht(ID) = _Seeds.ColumnNames.ID
				ht(SeedNo) = _Seeds.ColumnNames.SeedNo

			End If

			Return CType(ht(propertyName), String)

		End Function

		
		Shared Private ht As Hashtable = Nothing
		
	End Class
	#End Region	

	#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ string properties, each one the column name prefixed with s_.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const SeedID As String = "s_SeedID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const SeedNo As String = "s_SeedNo"

	End Class
	#End Region		

	#Region "Properties" 
		''' <summary>
		''' Typed accessors read and write the current row through the base class by column name.
		''' They use GetLong and SetLong for the Int64 columns and GetString and SetString for
		''' Events.
		''' </summary>
		Public Overridable Property SeedID As Int64
			Get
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

		Public Overridable Property Events As String
			Get
				Return MyBase.GetString(ColumnNames.Events)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Events, Value)
			End Set
		End Property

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


	#End Region  
	
	#Region "String Properties" 

		''' <summary>
		''' In this string view of SeedID, a null column reads as String.Empty. Assigning
		''' String.Empty, or Nothing, which VB compares equal to an empty string, sets the column to
		''' null. Any other text goes through SetLongAsString, and the result is assigned to the
		''' typed SeedID property.
		''' </summary>
		Public Overridable Property s_SeedID As String
			Get
				If Me.IsColumnNull(ColumnNames.SeedID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.SeedID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.SeedID)
				Else
					Me.SeedID = MyBase.SetLongAsString(ColumnNames.SeedID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_TournamentID As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.TournamentID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Events uses the string variants of the same pattern, so an empty string assigned through
		''' s_Events is stored as null, not as an empty value.
		''' </summary>
		Public Overridable Property s_Events As String
			Get
				If Me.IsColumnNull(ColumnNames.Events) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Events)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Events)
				Else
					Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_ID As String
			Get
				If Me.IsColumnNull(ColumnNames.ID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.ID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.ID)
				Else
					Me.ID = MyBase.SetLongAsString(ColumnNames.ID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' The same pattern holds for SeedNo: after s_SeedNo = "", the SeedNo column is null, and a
		''' later read of s_SeedNo returns "".
		''' </summary>
		Public Overridable Property s_SeedNo As String
			Get
				If Me.IsColumnNull(ColumnNames.SeedNo) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.SeedNo)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.SeedNo)
				Else
					Me.SeedNo = MyBase.SetLongAsString(ColumnNames.SeedNo, Value)
				End If
			End Set
		End Property


	#End Region  	
	
End Class
