''' <summary>
''' Maps rows of the SQLite table RankSystem (ID, Level, Round, Point) onto a dOOdads SQLiteEntity.
''' Typed properties read and write the current row through the base class's column helpers, and the
''' s_ properties do the same through text, where an empty string stands for null. Where and
''' Aggregate return lazily created clause objects whose column properties register parameters on
''' the entity's Query, which LoadAll and LoadByPrimaryKey then run with "AND". The insert, update
''' and delete commands built here bind their parameters to row columns by SourceColumn. FlushData
''' drops both clause objects, so the next access builds them anew with empty caches.
''' </summary>
Public MustInherit Class _RankSystem
    Inherits MyGeneration.dOOdads.SQLiteEntity

	Public Sub New()
		' Both the source that queries read from and the mapping name point at the RankSystem
		' table.
		Me.QuerySource = "RankSystem"
		Me.MappingName = "RankSystem"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Keeps one cached WhereParameter per column: the first read of a column property creates it
    ''' through TearOff and registers it on the query, and later reads return that same object, so
    ''' setting Value twice changes one filter rather than adding a second.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Created once per clause and reused, even across WhereClauseReset, since it holds no
		''' per-column state.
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
        ''' Its properties add a new parameter on every read, so reading TearOff.Level twice puts
        ''' two Level conditions on the query, unlike the cached properties of WhereClause.
        ''' </summary>
        Public class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
	
		Public ReadOnly Property ID() As MyGeneration.dOOdads.WhereParameter
			Get
				' Built with the Equal operand and added to the query at once, before the caller
				' has set any value on it.
				Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.ID, Parameters.ID, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
				' The nested class reaches the entity through the clause's private _entity field,
				' which is visible to it because it is nested inside WhereClause.
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Level() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Level, Parameters.Level, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Round() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Round, Parameters.Round, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As MyGeneration.dOOdads.WhereParameter
			Get
				Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Point, Parameters.Point, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property


			Private _clause as WhereClause
		End Class
#End Region	

		Public ReadOnly Property ID() As MyGeneration.dOOdads.WhereParameter 
			Get
				' Filled only on first access; the parameter it holds stays registered on the
				' query until WhereClauseReset.
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property Level() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Level_W Is Nothing Then
					_Level_W = TearOff.Level
				End If
				Return _Level_W
			End Get
		End Property

		Public ReadOnly Property Round() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
			End Get
		End Property

		Public ReadOnly Property Point() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Private _ID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Level_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Round_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Point_W As MyGeneration.dOOdads.WhereParameter = Nothing

		''' <summary>
		''' Clears the cache and flushes the query's where parameters together; doing only one would
		''' leave cached parameters the query no longer holds, or query filters the cache no longer
		''' tracks.
		''' </summary>
		Public Sub WhereClauseReset()

		_ID_W = Nothing
		_Level_W = Nothing
		_Round_W = Nothing
		_Point_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

	''' <summary>
	''' Created on first use and held until FlushData sets it back to Nothing.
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
    ''' Works like WhereClause but for aggregate parameters: one cached AggregateParameter per
    ''' column, created and registered on the query through TearOff on first read.
    ''' </summary>
    Public Class AggregateClause

		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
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
		
		Public ReadOnly Property ID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property Level() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Level_W Is Nothing Then
					_Level_W = TearOff.Level
				End If
				Return _Level_W
			End Get
		End Property

		Public ReadOnly Property Round() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
			End Get
		End Property

		Public ReadOnly Property Point() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Private _ID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Level_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Round_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Point_W As MyGeneration.dOOdads.AggregateParameter = Nothing

		''' <summary>
		''' Pairs clearing the cache with flushing the query's aggregate parameters, for the same
		''' reason as WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		_ID_W = Nothing
		_Level_W = Nothing
		_Round_W = Nothing
		_Point_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		Private _tearOff As TearOffAggregateParameter
#Region "AggregateParameter TearOff"
    Public class TearOffAggregateParameter

		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
	
		Public ReadOnly Property ID() As MyGeneration.dOOdads.AggregateParameter
			Get
				' Built without an operand and added to the query on every read of this property.
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.ID, Parameters.ID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Level() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Level, Parameters.Level)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Round() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Round, Parameters.Round)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Point, Parameters.Point)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			Private _clause as AggregateClause
		End Class
#End Region	
    End Class

		''' <summary>
		''' Created on first use and held until FlushData.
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
	''' Adds nothing to the base behaviour.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()

	End Sub

	Public Overrides Sub FlushData()
		' Dropping both clause references before the base flush means the next Where or Aggregate
		' access starts with empty caches.
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub
	
	Public Overrides Function GetAutoKeyColumns() As String
		' Names ID as the auto key column, which fits the INSERT below leaving ID out of its
		' column list.
		Return "ID"
	End Function
	
		''' <summary>
		''' Does not reset the where clause, so any where parameters already on the query, for
		''' example from LoadByPrimaryKey, are still there when Load runs; call
		''' Where.WhereClauseReset first to load without them.
		''' </summary>
		Public Function LoadAll() As Boolean	

			Return Me.Query.Load("AND")
	
		End Function

		Public Overridable Function LoadByPrimaryKey(ID As Long) As Boolean

			' Earlier where parameters are cleared first, so only the key filters the load. The
			' filter stays on the query afterwards, until WhereClauseReset or
			' FlushData.
			Where.WhereClauseReset()
			' The reset emptied the cache, so this read builds and registers a fresh ID parameter;
			' after LoadByPrimaryKey(7) the query holds exactly one where parameter, ID = 7.
			Where.ID.Value = ID

		 	Return Me.Query.Load("AND")

		End Function


		''' <summary>
		''' Each typed property reads or writes the current row's column of the same name through
		''' the base class's Get/Set helpers.
		''' </summary>
		Public Overridable Property ID As Long
			Get
				Return MyBase.GetLong("ID")
			End Get
			Set(value As Long)
				MyBase.SetLong("ID", value)
			End Set
		End Property

		Public Overridable Property Level As Long
			Get
				Return MyBase.GetLong("Level")
			End Get
			Set(value As Long)
				MyBase.SetLong("Level", value)
			End Set
		End Property

		''' <summary>
		''' Round is the only text column; ID, Level and Point are Int64, matching the parameter
		''' types below.
		''' </summary>
		Public Overridable Property Round As String
			Get
				Return MyBase.GetString("Round")
			End Get
			Set(value As String)
				MyBase.SetString("Round", value)
			End Set
		End Property

		Public Overridable Property Point As Long
			Get
				Return MyBase.GetLong("Point")
			End Get
			Set(value As Long)
				MyBase.SetLong("Point", value)
			End Set
		End Property


	''' <summary>
	''' Null and empty text stand for each other: the getter returns String.Empty for a null column,
	''' and the setter nulls the column for String.Empty.
	''' </summary>
	Public Overridable property s_ID As String
		Get
			If IsColumnNull("ID") Then
				return String.Empty
			Else
				return MyBase.GetLongAsString("ID")
			End If
		End Get
		Set(value As String)
			' VB's string = treats Nothing as equal to String.Empty, so assigning Nothing also
			' nulls the column.
			If String.Empty = value Then
				Me.SetColumnNull("ID")
			Else
				' Non-empty text is passed to SetLongAsString, and the value it returns is written
				' through the typed ID property.
				Me.ID = MyBase.SetLongAsString("ID", value)
			End If
		End Set
	End Property

	Public Overridable property s_Level As String
		Get
			If IsColumnNull("Level") Then
				return String.Empty
			Else
				return MyBase.GetLongAsString("Level")
			End If
		End Get
		Set(value As String)
			If String.Empty = value Then
				Me.SetColumnNull("Level")
			Else
				' Non-empty text goes through SetLongAsString, and its result is written through
				' the typed Level property.
				Me.Level = MyBase.SetLongAsString("Level", value)
			End If
		End Set
	End Property

	Public Overridable property s_Round As String
		Get
			If IsColumnNull("Round") Then
				return String.Empty
			Else
				return MyBase.GetStringAsString("Round")
			End If
		End Get
		Set(value As String)
			If String.Empty = value Then
				Me.SetColumnNull("Round")
			Else
				' Round is text, so the string helpers are used here in place of the Long ones.
				Me.Round = MyBase.SetStringAsString("Round", value)
			End If
		End Set
	End Property

	Public Overridable property s_Point As String
		Get
			If IsColumnNull("Point") Then
				return String.Empty
			Else
				return MyBase.GetLongAsString("Point")
			End If
		End Get
		Set(value As String)
			If String.Empty = value Then
				Me.SetColumnNull("Point")
			Else
				' Non-empty text goes through SetLongAsString, and its result is written through
				' the typed Point property.
				Me.Point = MyBase.SetLongAsString("Point", value)
			End If
		End Set
	End Property


#Region "SQLite Insert Command"
	Protected Overrides Function GetInsertCommand() As System.Data.IDbCommand
		Dim cmd As Finisar.SQLite.SQLiteCommand = New Finisar.SQLite.SQLiteCommand()
		cmd.CommandType = CommandType.Text
		' ID is left out of the column list, in line with GetAutoKeyColumns naming it as the auto
		' key.
		cmd.CommandText = "INSERT INTO [RankSystem]" &
							"([Level]," &
							"[Round]," &
							"[Point])" &
                    "VALUES(" &
                          "@Level," &
                          "@Round," &
                          "@Point)" 

		' Shared with the update command, so both carry the same four parameters, each bound to
		' its row column's Current version.
		CreateParameters(cmd)

		Return cmd

	End Function	
	
	Protected Overrides Function GetUpdateCommand() As System.Data.IDbCommand
		Dim cmd As Finisar.SQLite.SQLiteCommand = New Finisar.SQLite.SQLiteCommand()
		cmd.CommandType = CommandType.Text
		' Sets the three non-key columns and finds the row by @ID, which CreateParameters binds to
		' the ID column's Current version.
		cmd.CommandText =
				  "UPDATE [RankSystem] SET " &
							"[Level]=@Level," & 
							"[Round]=@Round," & 
							"[Point]=@Point" &
                    " WHERE " & 
							"[ID]=@ID" 

		CreateParameters(cmd)


		return cmd

	End Function	
	
	Protected Overrides Function GetDeleteCommand() As System.Data.IDbCommand
		Dim cmd As Finisar.SQLite.SQLiteCommand = New Finisar.SQLite.SQLiteCommand()
		
		cmd.CommandType = CommandType.Text
		' Only the key is needed, so only @ID is bound here rather than calling CreateParameters.
		cmd.CommandText =  "DELETE FROM [RankSystem]  WHERE " & "[ID]=@ID" 
		Dim p As Finisar.SQLite.SQLiteParameter
	p = cmd.Parameters.Add(Parameters.ID)
	p.SourceColumn = ColumnNames.ID
	p.SourceVersion = DataRowVersion.Current

		Return cmd

	End Function	
	
	''' <summary>
	''' Each parameter's SourceColumn ties it to the DataRow column of the same name, so its value
	''' is taken from each row as that row is saved.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As Finisar.SQLite.SQLiteCommand)
		Dim p As Finisar.SQLite.SQLiteParameter
		p = cmd.Parameters.Add(Parameters.ID)
		p.SourceColumn = ColumnNames.ID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Level)
		p.SourceColumn = ColumnNames.Level
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Round)
		p.SourceColumn = ColumnNames.Round
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Point)
		p.SourceColumn = ColumnNames.Point
		p.SourceVersion = DataRowVersion.Current


	End Sub
#End Region	

#Region "SQLite Parameters"	
	''' <summary>
	''' Every property returns a new SQLiteParameter on each call, so every command gets its own
	''' instance; Round is typed String and the other three Int64.
	''' </summary>
	Protected class Parameters
		
		Public Shared ReadOnly Property ID As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("@ID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Level As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("@Level", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Round As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("@Round", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("@Point", DbType.Int64)
			End Get
		End Property

	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' Column names are the constants here, identical to the property names.
	''' </summary>
	Public class ColumnNames
		
		Public Const ID As String = "ID"
		Public Const Level As String = "Level"
		Public Const Round As String = "Round"
		Public Const Point As String = "Point"

		Shared Private ht As Hashtable = Nothing	
		''' <summary>
		''' Builds its map on the first call; as the names match, every known column maps to itself,
		''' and an unknown name finds no entry, so CStr returns Nothing.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName as String) As String

			If ht Is Nothing Then

				ht = new Hashtable
				
				ht(ID) = ColumnNames.ID
				ht(Level) = ColumnNames.Level
				ht(Round) = ColumnNames.Round
				ht(Point) = ColumnNames.Point

			End If
			
			Return CStr(ht(columnName))
			
		End Function
	End Class
#End Region	

#Region "PropertyNames"
	Public class PropertyNames
		
		Public Const ID As String = "ID"
		Public Const Level As String = "Level"
		Public Const Round As String = "Round"
		Public Const Point As String = "Point"

		Shared Private ht As Hashtable = Nothing
		''' <summary>
		''' The reverse of ColumnNames.ToPropertyName, built on first call the same way, and also
		''' returning Nothing for an unknown name.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then

				ht = new Hashtable

				ht(ID) = PropertyNames.ID
				ht(Level) = PropertyNames.Level
				ht(Round) = PropertyNames.Round
				ht(Point) = PropertyNames.Point

			End If

			Return CStr(ht(propertyName))

		End Function

	End Class
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ properties, the text form of each column.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const ID As String = "s_ID"
		Public Const Level As String = "s_Level"
		Public Const Round As String = "s_Round"
		Public Const Point As String = "s_Point"

	End Class
#End Region		
	
End Class
