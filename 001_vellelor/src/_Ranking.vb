#Region "Namespaces"
Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite
#End Region

''' <summary>
''' Marked MustInherit, so callers work with a concrete subclass, which can override the Overridable
''' properties and LoadByPrimaryKey.
''' </summary>
Public MustInherit Class _Ranking
    Inherits SQLiteEntity

    ''' <summary>
    ''' QuerySource is the table read by Load and MappingName is the table the save commands target;
    ''' both are "Ranking" here.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "Ranking"
        Me.MappingName = "Ranking"
    End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Gives one WhereParameter per column and remembers it, so repeated access to the same column
    ''' reuses one registered filter instead of adding another.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Each property here builds a new WhereParameter and registers it on the entity's Query on
        ''' every access. Reading the same property twice therefore adds two filter conditions,
        ''' which is useful for ranges such as two bounds on Total.
        ''' </summary>
        Public class TearOffWhereParameter

            Public Sub New(clause As WhereClause)
                Me._clause = clause
            End Sub
	
		Public ReadOnly Property RankID() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.RankID, Parameters.RankID)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property RankDate() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.RankDate, Parameters.RankDate)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Events() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ID() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Total() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Total, Parameters.Total)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' The clause whose _entity gives access to the Query that parameters are registered
			''' on.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' On first access this goes through TearOff, which registers the parameter. Later accesses
		''' return the same object, so setting Value again replaces the filter value rather than
		''' adding a condition.
		''' </summary>
		Public ReadOnly Property RankID() As WhereParameter 
			Get
				If _RankID_W Is Nothing Then
					_RankID_W = TearOff.RankID
				End If
				Return _RankID_W
			End Get
		End Property

		Public ReadOnly Property RankDate() As WhereParameter 
			Get
				If _RankDate_W Is Nothing Then
					_RankDate_W = TearOff.RankDate
				End If
				Return _RankDate_W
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

		Public ReadOnly Property Point() As WhereParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Public ReadOnly Property Total() As WhereParameter 
			Get
				If _Total_W Is Nothing Then
					_Total_W = TearOff.Total
				End If
				Return _Total_W
			End Get
		End Property

		''' <summary>
		''' Caches for the lazily created parameters; Nothing means that column has no filter
		''' registered through this clause since the last reset.
		''' </summary>
		Private _RankID_W As WhereParameter = Nothing
		Private _RankDate_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_W As WhereParameter = Nothing
		Private _Point_W As WhereParameter = Nothing
		Private _Total_W As WhereParameter = Nothing

        ''' <summary>
        ''' The caches and the Query's registered parameters must be cleared together. Clearing only
        ''' the caches would let the next access register a second filter while the old one stays in
        ''' effect.
        ''' </summary>
        Public Sub WhereClauseReset()

		_RankID_W = Nothing
		_RankDate_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_Point_W = Nothing
		_Total_W = Nothing
			Me._entity.Query.FlushWhereParameters()

        End Sub
	
        Public Sub New(entity As BusinessEntity)
            Me._entity = entity
        End Sub

        Private _tearOff As TearOffWhereParameter = Nothing
        ''' <summary>
        ''' Created once per clause and handed this clause, so tear-off parameters reach the same
        ''' entity Query.
        ''' </summary>
        Public ReadOnly Property TearOff() As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property


        Private _entity As BusinessEntity
    End Class	

    ''' <summary>
    ''' Works like WhereClause but registers AggregateParameter objects through
    ''' AddAggregateParameter. Cached properties register once per column and tear-off properties
    ''' register on every access.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
    ''' <summary>
    ''' Every read of these properties adds another aggregate parameter for that column to the
    ''' Query.
    ''' </summary>
    Public class TearOffAggregateParameter

        Public Sub New(clause As AggregateClause)
            Me._clause = clause
        End Sub
		
	Public ReadOnly Property RankID() As AggregateParameter
		Get
			Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankID, Parameters.RankID)
			Me._clause._entity.Query.AddAggregateParameter(where)
			Return where
		End Get
	End Property

	Public ReadOnly Property RankDate() As AggregateParameter
		Get
			Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankDate, Parameters.RankDate)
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

	Public ReadOnly Property Point() As AggregateParameter
		Get
			Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
			Me._clause._entity.Query.AddAggregateParameter(where)
			Return where
		End Get
	End Property

	Public ReadOnly Property Total() As AggregateParameter
		Get
			Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Total, Parameters.Total)
			Me._clause._entity.Query.AddAggregateParameter(where)
			Return where
		End Get
	End Property


		Private _clause as AggregateClause
	End Class
	#End Region	

	''' <summary>
	''' The first read registers through TearOff and caches the result. Later reads hand back the
	''' same parameter, so its settings can be changed without adding a duplicate aggregate.
	''' </summary>
	Public ReadOnly Property RankID() As AggregateParameter 
		Get
			If _RankID_W Is Nothing Then
				_RankID_W = TearOff.RankID
			End If
			Return _RankID_W
		End Get
	End Property

	Public ReadOnly Property RankDate() As AggregateParameter 
		Get
			If _RankDate_W Is Nothing Then
				_RankDate_W = TearOff.RankDate
			End If
			Return _RankDate_W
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

	Public ReadOnly Property Point() As AggregateParameter 
		Get
			If _Point_W Is Nothing Then
				_Point_W = TearOff.Point
			End If
			Return _Point_W
		End Get
	End Property

	Public ReadOnly Property Total() As AggregateParameter 
		Get
			If _Total_W Is Nothing Then
				_Total_W = TearOff.Total
			End If
			Return _Total_W
		End Get
	End Property

	Private _RankID_W As AggregateParameter = Nothing
	Private _RankDate_W As AggregateParameter = Nothing
	Private _Events_W As AggregateParameter = Nothing
	Private _ID_W As AggregateParameter = Nothing
	Private _Point_W As AggregateParameter = Nothing
	Private _Total_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached parameters and flushes the Query's aggregate list, so that the next
		''' cached access registers from scratch.
		''' </summary>
		Public Sub AggregateClauseReset()

		_RankID_W = Nothing
		_RankDate_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_Point_W = Nothing
		_Total_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
        Public Sub New(entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        Private _tearOff As TearOffAggregateParameter = Nothing
        Public ReadOnly Property TearOff() As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffAggregateParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

		Private _entity As BusinessEntity
    End Class	

#End Region	

	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' The clause objects are dropped before the base flush. The next Where or Aggregate access
	''' then builds new clauses with empty caches, instead of reusing parameters tied to the old
	''' query.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
	
		
	''' <summary>
	''' Tells the base entity that RankID is generated by the database, which is why the insert
	''' statement does not write it.
	''' </summary>
	Public Overrides Function GetAutoKeyColumns() As String
		Return "RankID"
	End Function
	
    ''' <summary>
    ''' Loads through the entity's Query without adding any where parameter of its own.
    ''' </summary>
    Public Function LoadAll() As Boolean
    
        Return MyBase.Query.Load()
        
    End Function

	''' <summary>
	''' Going through Where.RankID sets the value on the cached parameter. Calling this twice
	''' overwrites the key instead of adding a second condition. The return value comes from
	''' Query.Load.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(RankID as Int64) As Boolean

		Me.Where.RankID.Value = RankID

		Return MyBase.Query.Load()
	End Function	
	

	
	''' <summary>
	''' Typed accessors read and write the column on the current row through the base
	''' GetLong/SetLong and GetString/SetString helpers.
	''' </summary>
	Public Overridable Property RankID As Long
		Get
			Return MyBase.GetLong(ColumnNames.RankID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.RankID, Value)
		End Set
	End Property
	
	Public Overridable Property RankDate As String
		Get
			Return MyBase.GetString(ColumnNames.RankDate)
		End Get
		Set
			MyBase.SetString(ColumnNames.RankDate, Value)
		End Set
	End Property
	
	Public Overridable Property Events As String
		Get
			Return MyBase.GetString(ColumnNames.Events)
		End Get
		Set
			MyBase.SetString(ColumnNames.Events, Value)
		End Set
	End Property
	
	Public Overridable Property ID As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.ID, Value)
		End Set
	End Property
	
	Public Overridable Property Point As Long
		Get
			Return MyBase.GetLong(ColumnNames.Point)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Point, Value)
		End Set
	End Property
	
	Public Overridable Property Total As Long
		Get
			Return MyBase.GetLong(ColumnNames.Total)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Total, Value)
		End Set
	End Property
	

	''' <summary>
	''' String form of the column: a null column reads as String.Empty, so a null and an empty value
	''' look the same to callers.
	''' </summary>
	Public Overridable Property s_RankID As String
		Get
			If Me.IsColumnNull(ColumnNames.RankID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.RankID)
			End If
		End Get
		Set
			' Assigning String.Empty stores a database null instead of trying to convert the empty
			' text to a number.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.RankID)
			Else
				' Any other text is converted by SetLongAsString and assigned through the typed
				' RankID property, so an override of that setter also runs. For "42", the
				' converted value is written through RankID.
				Me.RankID = MyBase.SetLongAsString(ColumnNames.RankID, value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_RankDate As String
		Get
			If Me.IsColumnNull(ColumnNames.RankDate) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.RankDate)
			End If
		End Get
		Set
			' An empty string becomes a null column. Any other text goes through SetStringAsString
			' and then the RankDate property.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.RankDate)
			Else
				Me.RankDate = MyBase.SetStringAsString(ColumnNames.RankDate, value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_Events As String
		Get
			If Me.IsColumnNull(ColumnNames.Events) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Events)
			End If
		End Get
		Set
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Events)
			Else
				Me.Events = MyBase.SetStringAsString(ColumnNames.Events, value)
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
		Set
			' Same pattern as s_RankID: for example, s_ID = "" makes the column null, while s_ID =
			' "7" stores the converted number through the ID property.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.ID)
			Else
				Me.ID = MyBase.SetLongAsString(ColumnNames.ID, value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_Point As String
		Get
			If Me.IsColumnNull(ColumnNames.Point) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Point)
			End If
		End Get
		Set
			' Empty input makes Point null. Other text is converted and stored through the Point
			' property, so a non-numeric string fails in the conversion helper, not here.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Point)
			Else
				Me.Point = MyBase.SetLongAsString(ColumnNames.Point, value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_Total As String
		Get
			If Me.IsColumnNull(ColumnNames.Total) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Total)
			End If
		End Get
		Set
			' Empty input makes Total null. Otherwise the converted text is assigned through the
			' Total property.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Total)
			Else
				Me.Total = MyBase.SetLongAsString(ColumnNames.Total, value)
			End If
		End Set
	End Property
	

    ''' <summary>
    ''' Built on first use and set back to Nothing by FlushData. Every Where access between flushes
    ''' shares one clause and one set of cached filters.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If

            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Same lazy lifetime as the where clause: kept until FlushData clears it.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If

            Return _aggregateClause
        End Get
    End Property

	''' <summary>
	''' Used by the base entity when saving new rows. RankID is absent from the column list because
	''' GetAutoKeyColumns names it as generated by the database.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		Dim cmd as SQLiteCommand = New SQLiteCommand()
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "INSERT INTO [Ranking]([RankDate],[Events],[ID],[Point],[Total])VALUES(@RankDate,@Events,@ID,@Point,@Total)"
		
		' Adds all six row-bound parameters. The insert text refers only to the five non-key
		' names.
		CreateParameters(cmd)			
		
		Return cmd
		   
	End Function	 
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Dim cmd as SQLiteCommand = New SQLiteCommand()
		cmd.CommandType = CommandType.Text
		' Rewrites every non-key column of the row whose RankID matches. The key itself is never
		' changed.
		cmd.CommandText = "UPDATE [Ranking] SET [RankDate]=@RankDate,[Events]=@Events,[ID]=@ID,[Point]=@Point,[Total]=@Total WHERE [RankID]=@RankID"
		
		CreateParameters(cmd)			
		
		Return cmd
		
	End Function	
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
        Dim cmd as SQLiteCommand = New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        ' Needs only the key, so just @RankID is bound here, instead of the full set that
        ' CreateParameters adds.
        cmd.CommandText = "DELETE FROM [Ranking] " & _
                            " WHERE [RankID]=@RankID"
        
        Dim p As SQLiteParameter
        p = cmd.Parameters.Add(Parameters.RankID)
		p.SourceColumn = ColumnNames.RankID
		' Current row values are bound, so the row's present RankID selects the row to delete.
		p.SourceVersion = DataRowVersion.Current
		
		
        Return cmd
		
	End Function	
	
	''' <summary>
	''' Links each SQL parameter to the DataRow column of the same name through SourceColumn, so
	''' values are taken from the row being saved. Shared by insert and update, so both commands
	''' take each column's value from the row in the same way.
	''' </summary>
	Private Sub CreateParameters(cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.RankID)
		p.SourceColumn = ColumnNames.RankID
		' DataRowVersion.Current binds the row's current values, so edits made through the
		' properties are what get written.
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.RankDate)
		p.SourceColumn = ColumnNames.RankDate
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Events)
		p.SourceColumn = ColumnNames.Events
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.ID)
		p.SourceColumn = ColumnNames.ID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Point)
		p.SourceColumn = ColumnNames.Point
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Total)
		p.SourceColumn = ColumnNames.Total
		p.SourceVersion = DataRowVersion.Current


	End Sub	
		
	''' <summary>
	''' Each property returns a new SQLiteParameter with the name and DbType that the SQL text
	''' expects. Every command therefore gets its own parameter objects.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property RankID As SQLiteParameter
			Get
				' Int64 here, matching the Long type used by the RankID property and
				' LoadByPrimaryKey.
				Return New SQLiteParameter("@RankID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property RankDate As SQLiteParameter
			Get
				Return New SQLiteParameter("@RankDate", DbType.String)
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
		
		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter("@Point", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Total As SQLiteParameter
			Get
				Return New SQLiteParameter("@Total", DbType.Int64)
			End Get
		End Property
		
	End Class

''' <summary>
''' Database column names, used by the accessors, the command bindings and the where and aggregate
''' parameters.
''' </summary>
Public Class ColumnNames
		
	Public Const RankID As String = "RankID"
	Public Const RankDate As String = "RankDate"
	Public Const Events As String = "Events"
	Public Const ID As String = "ID"
	Public Const Point As String = "Point"
	Public Const Total As String = "Total"
	
	''' <summary>
	''' The lookup table is built on the first call and then kept in a shared field. A name not
	''' among the six returns Nothing. Column and property names are identical here, so "Point" maps
	''' to "Point".
	''' </summary>
	Shared Public Function ToPropertyName(ByVal columnName As String) As String

		If ht Is Nothing Then
			
			ht = new Hashtable
			
			ht(RankID) = _Ranking.PropertyNames.RankID
			ht(RankDate) = _Ranking.PropertyNames.RankDate
			ht(Events) = _Ranking.PropertyNames.Events
			ht(ID) = _Ranking.PropertyNames.ID
			ht(Point) = _Ranking.PropertyNames.Point
			ht(Total) = _Ranking.PropertyNames.Total

		End If
		
		' A Hashtable lookup of a missing key yields Nothing, and CType passes that through as a
		' Nothing string.
		Return CType(ht(columnName),String)
		
	End Function
	
	
	Shared Private ht As Hashtable = Nothing		
End Class

''' <summary>
''' Names of the typed properties, with ToColumnName for the reverse lookup.
''' </summary>
Public class PropertyNames
		
	Public Const RankID As String = "RankID"
	Public Const RankDate As String = "RankDate"
	Public Const Events As String = "Events"
	Public Const ID As String = "ID"
	Public Const Point As String = "Point"
	Public Const Total As String = "Total"
	
    Shared Public Function ToColumnName(ByVal propertyName As String) As String

		' Filled lazily on the first call and shared by all later calls. Each of the six property
		' names maps to the column name of the same text.
		If ht Is Nothing Then
			
			ht = new Hashtable
			
			ht(RankID) = _Ranking.ColumnNames.RankID
			ht(RankDate) = _Ranking.ColumnNames.RankDate
			ht(Events) = _Ranking.ColumnNames.Events
			ht(ID) = _Ranking.ColumnNames.ID
			ht(Point) = _Ranking.ColumnNames.Point
			ht(Total) = _Ranking.ColumnNames.Total

		End If
		
		Return CType(ht(propertyName),String)
		
	End Function

	Shared Private ht As Hashtable = Nothing		
End Class
    
''' <summary>
''' Names of the string-form s_ properties, for code that refers to them by name.
''' </summary>
Public Class StringPropertyNames
		
	Public Const RankID As String = "s_RankID"
	Public Const RankDate As String = "s_RankDate"
	Public Const Events As String = "s_Events"
	Public Const ID As String = "s_ID"
	Public Const Point As String = "s_Point"
	Public Const Total As String = "s_Total"

End Class
		

End Class
