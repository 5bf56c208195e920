' Maps the SQLite source named "V_Rank_MS" onto a dOOdads SQLiteEntity with ten columns. Each
' column can be read or written as a typed value, or as a string where String.Empty stands for
' NULL. The Where and Aggregate clause objects add parameters to the entity's Query, typically
' before Query.Load or LoadAll runs. Each parameter is built from the Parameters and ColumnNames
' helpers. FlushData discards both clause objects so the next access starts with empty caches. All
' three write-command factories return Nothing, so this class builds no insert, update or delete
' SQL of its own.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

Public Class V_Rank_MS
	Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Builds WHERE conditions for the owning entity. Each column property caches one
    ''' WhereParameter, so repeated reads of Where.RankID give back the same object and add only one
    ''' condition. Reads through TearOff add a new condition every time.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' The tear-off is created on first use and then reused for the life of this clause. Only
		''' its properties produce extra parameters, not the object itself.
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
		''' Each property read builds a new WhereParameter with the Equal operand and a fresh
		''' SQLiteParameter from Parameters. It registers that parameter with the entity's Query and
		''' returns it. Reading TearOff.Point twice therefore adds two separate conditions on Point,
		''' for example one per bound of a range.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
	
	
			Public ReadOnly Property RankID() As WhereParameter
				Get
					' Equal is only the starting operand. The object returned below is the same
					' instance passed to the query, so the caller sets its value and operand
					' afterwards.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.RankID, Parameters.RankID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property RankDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.RankDate, Parameters.RankDate, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property Point() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Total() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Total, Parameters.Total, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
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
			''' The nested class reaches the outer clause's private _entity through this reference
			''' to find the Query that receives each parameter.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' On the first read this goes through TearOff, which registers one parameter with the
		''' query. Later reads return the cached object until WhereClauseReset clears it. Through
		''' this path a column therefore contributes at most one condition.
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

		Public ReadOnly Property PlayerName() As WhereParameter 
			Get
				If _PlayerName_W Is Nothing Then
					_PlayerName_W = TearOff.PlayerName
				End If
				Return _PlayerName_W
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
		''' Clears every cached parameter and flushes the Query's where parameters. Clearing the
		''' caches matters: if they were kept, the next read of a column would return the old object
		''' instead of registering a new one with the query.
		''' </summary>
		Public Sub WhereClauseReset()

		_RankID_W = Nothing
		_RankDate_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_Point_W = Nothing
		_Total_W = Nothing
		_PlayerName_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _RankID_W As WhereParameter = Nothing
		Private _RankDate_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_W As WhereParameter = Nothing
		Private _Point_W As WhereParameter = Nothing
		Private _Total_W As WhereParameter = Nothing
		Private _PlayerName_W As WhereParameter = Nothing
		Private _CountryID_W As WhereParameter = Nothing
		Private _CountryName_W As WhereParameter = Nothing
		Private _CountryCode_W As WhereParameter = Nothing

		''' <summary>
		''' Set once by the constructor. Every parameter built by this clause or its tear-off is
		''' added to this entity's Query.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

    Private _whereClause As WhereClause = Nothing
    ''' <summary>
    ''' Created on first access. FlushData sets the backing field back to Nothing, so the next
    ''' access builds a clause with empty caches.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property
#End Region

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates. It caches one AggregateParameter per column and
    ''' registers new ones through AddAggregateParameter rather than the where list.
    ''' </summary>
    Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Lazily created like the where tear-off. Its properties add a new aggregate parameter on
		''' every read.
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
		''' Each read creates an AggregateParameter from the column name and a fresh
		''' SQLiteParameter, with no operand, adds it to the Query's aggregate list and returns it.
		''' Reading the same column twice adds two aggregates.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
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

		Public ReadOnly Property PlayerName() As AggregateParameter 
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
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
			''' Gives the tear-off access to the outer clause's entity and its Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' The first read registers one aggregate through TearOff. Later reads return the same
		''' object until AggregateClauseReset sets the cache back to Nothing.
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

		Public ReadOnly Property PlayerName() As AggregateParameter 
			Get
				If _PlayerName_W Is Nothing Then
					_PlayerName_W = TearOff.PlayerName
				End If
				Return _PlayerName_W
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
		''' Nulls every cached aggregate and flushes the Query's aggregate list. After this, the
		''' next column read registers a fresh parameter instead of reusing a stale one.
		''' </summary>
		Public Sub AggregateClauseReset()

		_RankID_W = Nothing
		_RankDate_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_Point_W = Nothing
		_Total_W = Nothing
		_PlayerName_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _RankID_W As AggregateParameter = Nothing
		Private _RankDate_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_W As AggregateParameter = Nothing
		Private _Point_W As AggregateParameter = Nothing
		Private _Total_W As AggregateParameter = Nothing
		Private _PlayerName_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing

		''' <summary>
		''' Fixed at construction. All aggregate parameters from this clause go to this entity's
		''' Query.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

    Private _aggregateClause As AggregateClause = Nothing
    ''' <summary>
    ''' Built lazily on first access and dropped by FlushData, so each flush starts a new aggregate
    ''' clause with nothing cached.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property
#End Region	

	''' <summary>
	''' QuerySource and MappingName are both set to the same name, "V_Rank_MS". Each new instance
	''' therefore reads from, and maps to, that one source.
	''' </summary>
	Public Sub New() 
		Me.QuerySource = "V_Rank_MS"
		Me.MappingName = "V_Rank_MS"
	End Sub

	''' <summary>
	''' Only delegates to the base class. No column defaults are set for a new row here.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' The clause objects are dropped before the base flush. Afterwards Where and Aggregate rebuild
	''' them with empty caches instead of handing back parameters cached before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Passes "AND" as the conjunction argument to Query.Load and returns that call's Boolean
	''' result unchanged.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return Me.Query.Load("AND")

    End Function
	
	
	''' <summary>
	''' Typed accessors read and write through the base class, keyed by the ColumnNames constant.
	''' Long columns use GetLong/SetLong and text columns use GetString/SetString.
	''' </summary>
	Public Overridable Property RankID As Long
		Get
			Return MyBase.GetLong(ColumnNames.RankID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.RankID, Value)
		End Set
	End Property

	''' <summary>
	''' RankDate is typed and stored as a String here, not as a date. Any date formatting or
	''' comparison depends on the text held in the column.
	''' </summary>
	Public Overridable Property RankDate As String
		Get
			Return MyBase.GetString(ColumnNames.RankDate)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.RankDate, Value)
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

	Public Overridable Property ID As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID, Value)
		End Set
	End Property

	Public Overridable Property Point As Long
		Get
			Return MyBase.GetLong(ColumnNames.Point)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Point, Value)
		End Set
	End Property

	Public Overridable Property Total As Long
		Get
			Return MyBase.GetLong(ColumnNames.Total)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Total, Value)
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


	''' <summary>
	''' A string view of RankID in which String.Empty means NULL. Setting "" or Nothing nulls the
	''' column, because VB's string "=" treats Nothing as equal to String.Empty. A non-empty value
	''' such as "42" goes to SetLongAsString, and its Long result is stored through the RankID
	''' property.
	''' </summary>
	Public Overridable Property s_RankID As String
		Get
			If Me.IsColumnNull(ColumnNames.RankID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.RankID)
			End If
		End Get
		Set(ByVal Value As String)
			' Because of this check, an empty string never reaches SetLongAsString; it always
			' becomes a NULL column.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.RankID)
			Else
				Me.RankID = MyBase.SetLongAsString(ColumnNames.RankID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text columns follow the same pattern through GetStringAsString/SetStringAsString. One
	''' consequence is that an empty string cannot be stored as a value: assigning "" to s_RankDate
	''' makes the column NULL.
	''' </summary>
	Public Overridable Property s_RankDate As String
		Get
			If Me.IsColumnNull(ColumnNames.RankDate) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.RankDate)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.RankDate)
			Else
				' The converted value is assigned through the overridable RankDate property rather
				' than written to the column directly, so an override of RankDate also runs here.
				Me.RankDate = MyBase.SetStringAsString(ColumnNames.RankDate, Value)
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
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Events)
			Else
				Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Like s_RankID: NULL reads back as String.Empty, and "" or Nothing writes NULL. Any other
	''' text is converted by SetLongAsString and stored through the ID property.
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
				Me.ID = MyBase.SetLongAsString(ColumnNames.ID, Value)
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
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Point)
			Else
				Me.Point = MyBase.SetLongAsString(ColumnNames.Point, Value)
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
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Total)
			Else
				Me.Total = MyBase.SetLongAsString(ColumnNames.Total, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' As with the other text columns, a player name of "" cannot be stored. Setting s_PlayerName
	''' to "" nulls the column, and reading it back gives String.Empty again.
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


	''' <summary>
	''' Returns Nothing, so this entity supplies no insert command to the base class.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As System.Data.IDbCommand
		
		Return Nothing
		
	End Function
	
	''' <summary>
	''' Returns Nothing, so no update command is supplied for changed rows.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As System.Data.IDbCommand
		
		Return Nothing	
		
	End Function
	
	''' <summary>
	''' Returns Nothing, so no delete command is supplied either.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As System.Data.IDbCommand
		
		Return Nothing		
		
	End Function
		
	''' <summary>
	''' Each property builds a new SQLiteParameter named after its column. Long columns get
	''' DbType.Int64 and text columns get DbType.String. Because a new object is made on every
	''' access, two where or aggregate parameters never share one SQLiteParameter.
	''' </summary>
	Protected Class Parameters 
			
	
		Public Shared ReadOnly Property RankID As SQLiteParameter
			Get
				' Int64 matches the Long type used by RankID's GetLong/SetLong accessors.
				Return New SQLiteParameter(ColumnNames.RankID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property RankDate As SQLiteParameter
			Get
				' RankDate is bound as DbType.String, matching its String property, not as a date
				' type.
				Return New SQLiteParameter(ColumnNames.RankDate, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Point, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Total As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Total, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode, DbType.String)
			End Get
		End Property

	End Class
	
	''' <summary>
	''' Holds the database column names used as keys throughout this class. ToPropertyName looks
	''' each one up in a shared table built on first call.
	''' </summary>
	Public class ColumnNames
		
		Public Const RankID As String = "RankID"
		Public Const RankDate As String = "RankDate"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const Point As String = "Point"
		Public Const Total As String = "Total"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		''' <summary>
		''' The lookup is case-sensitive and returns Nothing for an unknown name. Hashtable yields
		''' Nothing for a missing key, and CType passes that through as a null String.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				' Keys and values are the same text, so the mapping is identity for the ten known
				' names. For example, "Point" gives "Point", while "point" or "Score" gives
				' Nothing.
				ht(RankID) = ColumnNames.RankID
				ht(RankDate) = ColumnNames.RankDate
				ht(Events) = ColumnNames.Events
				ht(ID) = ColumnNames.ID
				ht(Point) = ColumnNames.Point
				ht(Total) = ColumnNames.Total
				ht(PlayerName) = ColumnNames.PlayerName
				ht(CountryID) = ColumnNames.CountryID
				ht(CountryName) = ColumnNames.CountryName
				ht(CountryCode) = ColumnNames.CountryCode

			End If
			
			Return CType(ht(columnName), String)
						  
		End Function
		
		''' <summary>
		''' One table is shared by all instances and built once. PropertyNames keeps its own
		''' separate table.
		''' </summary>
		Shared Private ht As Hashtable = Nothing	
	End Class
	
	''' <summary>
	''' Property names for the typed accessors. ToColumnName maps them back to column names with a
	''' lazily built shared table.
	''' </summary>
	Public class PropertyNames
		Public Const RankID As String = "RankID"
		Public Const RankDate As String = "RankDate"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const Point As String = "Point"
		Public Const Total As String = "Total"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				' As in ColumnNames, each key maps to the same text. For example,
				' ToColumnName("Total") returns "Total", and an unlisted name returns Nothing.
				ht(RankID) = PropertyNames.RankID
				ht(RankDate) = PropertyNames.RankDate
				ht(Events) = PropertyNames.Events
				ht(ID) = PropertyNames.ID
				ht(Point) = PropertyNames.Point
				ht(Total) = PropertyNames.Total
				ht(PlayerName) = PropertyNames.PlayerName
				ht(CountryID) = PropertyNames.CountryID
				ht(CountryName) = PropertyNames.CountryName
				ht(CountryCode) = PropertyNames.CountryCode

			End If
			
			Return CType(ht(propertyName), String)
						  
		End Function
		
		Shared Private ht As Hashtable = Nothing
	End Class
	
	''' <summary>
	''' Names of the string-view properties, each the column name prefixed with "s_". For example,
	''' StringPropertyNames.Point is "s_Point". No lookup function is provided for these.
	''' </summary>
	Public Class StringPropertyNames
		Public Const RankID As String = "s_RankID"
		Public Const RankDate As String = "s_RankDate"
		Public Const Events As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const Point As String = "s_Point"
		Public Const Total As String = "s_Total"
		Public Const PlayerName As String = "s_PlayerName"
		Public Const CountryID As String = "s_CountryID"
		Public Const CountryName As String = "s_CountryName"
		Public Const CountryCode As String = "s_CountryCode"

	End Class
	
End Class
