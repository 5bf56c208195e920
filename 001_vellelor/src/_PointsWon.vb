' Maps rows of the PointsWon table in a SQLite database to an entity built on the dOOdads
' SQLiteEntity base, with typed and string-form accessors for each of its seven columns. Queries
' are built by reading column properties on Where or Aggregate; each new parameter is registered
' on the base Query at once, and a later Query.Load call runs them. The insert, update and delete
' commands bind their parameters to DataRow columns through SourceColumn, so the base class can
' fill values from the current row. Where and Aggregate clause objects are cached on the entity
' until FlushData drops them.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports Finisar.SQLite

Imports MyGeneration.dOOdads


''' <summary>
''' Declared MustInherit, so a concrete subclass is what callers create; it inherits the column
''' mapping, query building and command construction defined here.
''' </summary>
Public MustInherit Class _PointsWon
	Inherits SQLiteEntity

	''' <summary>
	''' The table name PointsWon is set here and also written literally into the insert, update and
	''' delete text below, so renaming the table means changing all four places.
	''' </summary>
	Public Sub New() 
		Me.QuerySource = "PointsWon"
		Me.MappingName = "PointsWon"
	End Sub

	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' Clearing both cached clause objects makes the next Where or Aggregate access build new ones
	''' with empty per-column caches, so no parameter object from an earlier query is handed back
	''' before the base flush runs.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' WonID is reported as the auto key, which matches the insert text leaving WonID out of its
	''' column list so the database assigns it.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
		Return "WonID"	
	End Function

    ''' <summary>
    ''' Uses the same "AND" conjunction as LoadByPrimaryKey but registers no where parameter itself,
    ''' so which rows come back depends on what is already registered on Query.
    ''' </summary>
    Public Function LoadAll() As Boolean
    
        Return MyBase.Query.Load("AND")

    End Function

	''' <summary>
	''' Where.WonID is cached, so the first call registers one Equal condition and later calls only
	''' overwrite its Value. For example, LoadByPrimaryKey(5) leaves a single condition WonID = 5
	''' and returns whatever Load returns. After FlushData, a new condition is created on the next
	''' call.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal WonID As Int64) As Boolean

		Where.WonID.Value = WonID

		Return MyBase.Query.Load("AND")

	End Function

	#Region "Where Clause"
	''' <summary>
	''' Column properties here hand back one cached WhereParameter per column, so reading
	''' Where.Points twice refers to the same condition. TearOff, by contrast, creates a new
	''' condition on every read.
	''' </summary>
	Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' The tear-off helper is created on first use and kept for the life of this clause object.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		#Region "TearOff's"
		''' <summary>
		''' Every property read builds a new WhereParameter that starts with the Equal operand and
		''' registers it on the entity's query immediately, so merely reading a property adds a
		''' condition. For example, reading TearOff.Points twice adds two separate Points
		''' conditions, which lets one column be constrained twice in a single query.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property WonID() As WhereParameter
				Get
					' Parameters.WonID returns a new SQLiteParameter on each read, so every
					' condition gets its own parameter object.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WonID, Parameters.WonID, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property CompletedDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CompletedDate, Parameters.CompletedDate, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property Points() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Points, Parameters.Points, WhereParameter.Operand.Equal)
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


			''' <summary>
			''' A nested class may read the containing class's private members, which is how the
			''' properties above reach _clause._entity.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' This property calls TearOff only while the cache is empty, so the condition is
		''' registered on the query once, not on every read.
		''' </summary>
		Public ReadOnly Property WonID() As WhereParameter 
			Get
				If _WonID_W Is Nothing Then
					_WonID_W = TearOff.WonID
				End If
				Return _WonID_W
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

		Public ReadOnly Property CompletedDate() As WhereParameter 
			Get
				If _CompletedDate_W Is Nothing Then
					_CompletedDate_W = TearOff.CompletedDate
				End If
				Return _CompletedDate_W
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

		Public ReadOnly Property Points() As WhereParameter 
			Get
				If _Points_W Is Nothing Then
					_Points_W = TearOff.Points
				End If
				Return _Points_W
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

		Private _WonID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _CompletedDate_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_W As WhereParameter = Nothing
		Private _Points_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing

			''' <summary>
			''' Both steps are needed. Clearing only the caches would leave the old conditions on
			''' the query, and flushing only the query would let these properties return parameters
			''' that are no longer registered.
			''' </summary>
			Public Sub WhereClauseReset()

			_WonID_W = Nothing
			_TournamentID_W = Nothing
			_CompletedDate_W = Nothing
			_Events_W = Nothing
			_ID_W = Nothing
			_Points_W = Nothing
			_Round_W = Nothing
				Me._entity.Query.FlushWhereParameters()

			End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter

	End Class
	#End Region	
    
    #Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause, but builds AggregateParameter objects, which carry no operand, and
    ''' registers them with AddAggregateParameter.
    ''' </summary>
    Public Class AggregateClause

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

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' As with the where tear-offs, every read creates and registers a new aggregate parameter,
		''' so repeated reads add repeated aggregates on the same column.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property WonID() As AggregateParameter
				Get
					' The local is named where, but it holds an aggregate parameter added to the
					' aggregate list, not to the where conditions.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WonID, Parameters.WonID)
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

			Public ReadOnly Property CompletedDate() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CompletedDate, Parameters.CompletedDate)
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

			Public ReadOnly Property Points() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Points, Parameters.Points)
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


			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' The first read creates and registers the aggregate, and later reads return that same
		''' object until AggregateClauseReset or FlushData clears it.
		''' </summary>
		Public ReadOnly Property WonID() As AggregateParameter 
			Get
				If _WonID_W Is Nothing Then
					_WonID_W = TearOff.WonID
				End If
				Return _WonID_W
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

		Public ReadOnly Property CompletedDate() As AggregateParameter 
			Get
				If _CompletedDate_W Is Nothing Then
					_CompletedDate_W = TearOff.CompletedDate
				End If
				Return _CompletedDate_W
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

		Public ReadOnly Property Points() As AggregateParameter 
			Get
				If _Points_W Is Nothing Then
					_Points_W = TearOff.Points
				End If
				Return _Points_W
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

		Private _WonID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _CompletedDate_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_W As AggregateParameter = Nothing
		Private _Points_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing

		''' <summary>
		''' Resets the cached parameters and the query's aggregate list together, for the same
		''' reason as WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		_WonID_W = Nothing
		_TournamentID_W = Nothing
		_CompletedDate_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_Points_W = Nothing
		_Round_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter

	End Class
	#End Region	

	''' <summary>
	''' Typed accessors read and write the current row by column name through the base GetLong and
	''' SetLong. Their Int64 type matches the DbType.Int64 used for these columns in Parameters.
	''' </summary>
	Public Overridable Property WonID As Int64
		Get
			Return MyBase.GetLong(ColumnNames.WonID)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.WonID, Value)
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
	''' CompletedDate is held and bound as a string (DbType.String), not as a date, so any date
	''' formatting is left to the caller.
	''' </summary>
	Public Overridable Property CompletedDate As String
		Get
			Return MyBase.GetString(ColumnNames.CompletedDate)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CompletedDate, Value)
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

	Public Overridable Property Points As Int64
		Get
			Return MyBase.GetLong(ColumnNames.Points)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.Points, Value)
		End Set
	End Property

	Public Overridable Property Round As String
		Get
			Return MyBase.GetString(ColumnNames.Round)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Round, Value)
		End Set
	End Property

	#Region "String Properties"

	''' <summary>
	''' The s_ properties treat an empty string and a null column as the same thing. The getter
	''' returns String.Empty for null, and the setter stores null for an empty value. Because VB
	''' string equality treats Nothing as equal to String.Empty, assigning Nothing also sets the
	''' column to null.
	''' </summary>
	Public Overridable Property s_WonID As String
		Get
			If Me.IsColumnNull(ColumnNames.WonID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.WonID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.WonID)
			Else
				' The value returned by SetLongAsString is assigned through the overridable WonID
				' property, so a subclass override of the typed setter also runs for string input.
				Me.WonID = MyBase.SetLongAsString(ColumnNames.WonID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' For string columns, an empty string cannot be stored through this property: setting
	''' s_CompletedDate to "" makes the column null, and reading it back gives "" again.
	''' </summary>
	Public Overridable Property s_CompletedDate As String
		Get
			If Me.IsColumnNull(ColumnNames.CompletedDate) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CompletedDate)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CompletedDate)
			Else
				Me.CompletedDate = MyBase.SetStringAsString(ColumnNames.CompletedDate, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Events As String
		Get
			If Me.IsColumnNull(ColumnNames.Events) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Events)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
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
			End If
			Return MyBase.GetLongAsString(ColumnNames.ID)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ID)
			Else
				Me.ID = MyBase.SetLongAsString(ColumnNames.ID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Points As String
		Get
			If Me.IsColumnNull(ColumnNames.Points) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.Points)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Points)
			Else
				Me.Points = MyBase.SetLongAsString(ColumnNames.Points, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same empty-means-null rule as the other string columns, so a round that should be blank is
	''' stored as null.
	''' </summary>
	Public Overridable Property s_Round As String
		Get
			If Me.IsColumnNull(ColumnNames.Round) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Round)
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Round)
			Else
				Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
			End If
		End Set
	End Property

	#End Region


	''' <summary>
	''' Created on first access and cleared by FlushData; LoadByPrimaryKey reaches its cached WonID
	''' condition through this property.
	''' </summary>
	Private _whereClause As WhereClause 
	Public ReadOnly Property Where() As WhereClause 
		Get
			If _whereClause Is Nothing Then
				_whereClause = new WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property

	Private _aggregateClause As AggregateClause 
	Public ReadOnly Property Aggregate() As AggregateClause 
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = new AggregateClause(Me)
			End If
	
			Return _aggregateClause
		End Get
	End Property

	''' <summary>
	''' The column list and VALUES list name the six non-key columns in the same order, with WonID
	''' left for the database to assign.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As System.Data.IDbCommand	
		Dim sp as new SQLiteCommand
		sp.CommandType = CommandType.Text
			
		sp.CommandText = "INSERT INTO [PointsWon]([TournamentID],[CompletedDate],[Events],[ID],[Points],[Round])VALUES(@TournamentID,@CompletedDate,@Events,@ID,@Points,@Round)" 
		Me.CreateParameters(sp)			

		
		Return sp
	End Function

	Protected Overrides Function GetUpdateCommand() As System.Data.IDbCommand
		Dim sp as new SQLiteCommand
		sp.CommandType = CommandType.Text	
		
		sp.CommandText = "UPDATE [PointsWon] SET [TournamentID]=@TournamentID,[CompletedDate]=@CompletedDate,[Events]=@Events,[ID]=@ID,[Points]=@Points,[Round]=@Round WHERE [WonID]=@WonID" 
		Me.CreateParameters(sp)

		
		Return sp
	End Function
	
	''' <summary>
	''' Only the key is bound, so the delete is selected by WonID alone, whatever the other column
	''' values are.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As System.Data.IDbCommand
		Dim sp as new SQLiteCommand
		sp.CommandType = CommandType.Text
		
		sp.CommandText = "DELETE FROM [PointsWon] " & _
					 " WHERE [WonID]=@WonID"
		
		Dim p As SQLiteParameter
		p = sp.Parameters.Add(Parameters.WonID)
			p.SourceColumn = ColumnNames.WonID
			p.SourceVersion = DataRowVersion.Current

		Return sp
	End Function
		
	''' <summary>
	''' Shared by the insert and update commands. Each parameter is tied to its column by
	''' SourceColumn with the Current row version, so values come from the row being saved rather
	''' than being set here. A new column must be added here, in Parameters, in ColumnNames and in
	''' both SQL texts.
	''' </summary>
	Private Sub CreateParameters(cmd As SQLiteCommand)
		
		Dim temp As SQLiteParameter
		temp = cmd.Parameters.Add(Parameters.WonID)
		temp.SourceColumn = ColumnNames.WonID
		temp.SourceVersion = DataRowVersion.Current
		temp = cmd.Parameters.Add(Parameters.TournamentID)
		temp.SourceColumn = ColumnNames.TournamentID
		temp.SourceVersion = DataRowVersion.Current
		temp = cmd.Parameters.Add(Parameters.CompletedDate)
		temp.SourceColumn = ColumnNames.CompletedDate
		temp.SourceVersion = DataRowVersion.Current
		temp = cmd.Parameters.Add(Parameters.Events)
		temp.SourceColumn = ColumnNames.Events
		temp.SourceVersion = DataRowVersion.Current
		temp = cmd.Parameters.Add(Parameters.ID)
		temp.SourceColumn = ColumnNames.ID
		temp.SourceVersion = DataRowVersion.Current
		temp = cmd.Parameters.Add(Parameters.Points)
		temp.SourceColumn = ColumnNames.Points
		temp.SourceVersion = DataRowVersion.Current
		temp = cmd.Parameters.Add(Parameters.Round)
		temp.SourceColumn = ColumnNames.Round
		temp.SourceVersion = DataRowVersion.Current

	End Sub

	''' <summary>
	''' Each shared property returns a new SQLiteParameter on every read, so separate commands never
	''' share one parameter object. The names must match the @ placeholders in the command text.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property WonID As SQLiteParameter
			Get
				Return New SQLiteParameter("@WonID", DbType.Int64)	
				
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("@TournamentID", DbType.Int64)	
				
			End Get
		End Property

		Public Shared ReadOnly Property CompletedDate As SQLiteParameter
			Get
				Return New SQLiteParameter("@CompletedDate", DbType.String)	
				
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

		Public Shared ReadOnly Property Points As SQLiteParameter
			Get
				Return New SQLiteParameter("@Points", DbType.Int64)	
				
			End Get
		End Property

		Public Shared ReadOnly Property Round As SQLiteParameter
			Get
				Return New SQLiteParameter("@Round", DbType.String)	
				
			End Get
		End Property


	End Class

	''' <summary>
	''' Column-name constants used as keys for row access and as SourceColumn values. ToPropertyName
	''' builds its table on first call, mapping each column name to the identical property name.
	''' </summary>
	Public Class ColumnNames
		
		Public Const WonID As String = "WonID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CompletedDate As String = "CompletedDate"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const Points As String = "Points"
		Public Const Round As String = "Round"

		shared Private ht As Hashtable = nothing
		
		
		Public Shared Function ToPropertyName(columnName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				ht(WonID) = ColumnNames.WonID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(CompletedDate) = ColumnNames.CompletedDate
				ht(Events) = ColumnNames.Events
				ht(ID) = ColumnNames.ID
				ht(Points) = ColumnNames.Points
				ht(Round) = ColumnNames.Round

			End If
			
			' A Hashtable returns Nothing for a missing key, so an unknown column name yields
			' Nothing rather than an exception.
			Return CType(ht(columnName), String)
			
		End Function
	

	End Class

	''' <summary>
	''' Mirror of ColumnNames in the other direction. Every property name maps to the same column
	''' name, and unknown names return Nothing.
	''' </summary>
	Public Class PropertyNames
		
		Public Const WonID As String = "WonID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CompletedDate As String = "CompletedDate"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const Points As String = "Points"
		Public Const Round As String = "Round"

		shared Private ht As Hashtable = nothing
		
		
		Public Shared Function ToColumnName(propertyName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				ht(WonID) = PropertyNames.WonID
				ht(TournamentID) = PropertyNames.TournamentID
				ht(CompletedDate) = PropertyNames.CompletedDate
				ht(Events) = PropertyNames.Events
				ht(ID) = PropertyNames.ID
				ht(Points) = PropertyNames.Points
				ht(Round) = PropertyNames.Round

			End If
			
			Return CType(ht(propertyName), String)
			
		End Function
	

	End Class
	
	''' <summary>
	''' Names of the s_ string-form properties, provided as constants only, with no lookup table.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const WonID As String = "s_WonID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const CompletedDate As String = "s_CompletedDate"
		Public Const Events As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const Points As String = "s_Points"
		Public Const Round As String = "s_Round"

	End Class


End Class
