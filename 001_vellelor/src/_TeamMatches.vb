' Maps the TeamMatches table of a SQLite database onto an entity object whose columns are read and
' written through typed and string-valued properties. Loading and filtering run through the
' inherited Query object: the Where and Aggregate clause objects register parameters with that
' Query, and the Load methods run it. Saving runs through the insert, update and delete command
' builders, which bind each SQL parameter to a source column and its current row version. The
' nested name classes keep column names, property names and string-property names in step, and two
' of them translate between column and property names through lazily built lookup tables.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Abstract entity for the TeamMatches table, so callers work with a concrete subclass. The base
''' class holds the row data and the Query object that every method here reads or changes.
''' </summary>
Public MustInherit Class _TeamMatches
	Inherits SQLiteEntity

	''' <summary>
	''' Both the table used for reading and the table used for mapping are set to TeamMatches before
	''' any load or save runs, so the query and command builders below all point at the same table.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "TeamMatches"
		Me.MappingName = "TeamMatches"
	End Sub

	''' <summary>
	''' Only delegates to the base implementation; it is overridable so a subclass can fill defaults
	''' for a new row.
	''' </summary>
	Public Overrides Sub AddNew()
	
		MyBase.AddNew()
	
	End Sub
		
	''' <summary>
	''' The cached Where and Aggregate clause objects are dropped before the base data is flushed.
	''' The next access to Where or Aggregate then builds a fresh clause with no cached parameters.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing		
		MyBase.FlushData()
	End Sub
		
	Public Overrides Function GetAutoKeyColumns() As String
		Return "MatchID"
	End Function

	''' <summary>
	''' Runs the entity's query, passing "AND" as the argument to Load, and returns the Boolean
	''' result of that load. No Where condition is set here, so the result depends only on what is
	''' already registered with the Query.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return Me.Query.Load("AND")
	
	End Function

	''' <summary>
	''' Setting the value of the cached MatchID where parameter registers an equality condition on
	''' the key with the Query. The load that follows then uses that condition, so a MatchID of 7
	''' loads the row whose MatchID column equals 7.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal MatchID As Long) As Boolean

		' Reading Where.MatchID creates and registers the parameter on first access only. A second
		' call on the same entity reuses that parameter and overwrites its value instead of adding
		' a second condition.
		Me.Where.MatchID.Value = MatchID

		Return Me.Query.Load("AND")
	
	End Function

	#Region "Properties" 
		''' <summary>
		''' Each typed property reads and writes its column through the base getters and setters
		''' named for the column's type. MatchID, TournamentID, MatchNo, both country IDs, both
		''' scores and WinCountryID use the Long accessors, and GroupName, Stage and PlayType use
		''' the String accessors.
		''' </summary>
		Public Overridable Property MatchID As Long
			Get
				Return MyBase.GetLong(ColumnNames.MatchID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.MatchID, Value)
			End Set
		End Property

		Public Overridable Property TournamentID As Long
			Get
				Return MyBase.GetLong(ColumnNames.TournamentID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.TournamentID, Value)
			End Set
		End Property

		Public Overridable Property GroupName As String
			Get
				Return MyBase.GetString(ColumnNames.GroupName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.GroupName, Value)
			End Set
		End Property

		Public Overridable Property Stage As String
			Get
				Return MyBase.GetString(ColumnNames.Stage)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Stage, Value)
			End Set
		End Property

		Public Overridable Property MatchNo As Long
			Get
				Return MyBase.GetLong(ColumnNames.MatchNo)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.MatchNo, Value)
			End Set
		End Property

		Public Overridable Property CountryID1 As Long
			Get
				Return MyBase.GetLong(ColumnNames.CountryID1)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.CountryID1, Value)
			End Set
		End Property

		Public Overridable Property CountryID2 As Long
			Get
				Return MyBase.GetLong(ColumnNames.CountryID2)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.CountryID2, Value)
			End Set
		End Property

		''' <summary>
		''' The two score columns are independent Long values. Nothing in this class compares them
		''' with each other or derives WinCountryID from them.
		''' </summary>
		Public Overridable Property CountryID1Score As Long
			Get
				Return MyBase.GetLong(ColumnNames.CountryID1Score)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.CountryID1Score, Value)
			End Set
		End Property

		Public Overridable Property CountryID2Score As Long
			Get
				Return MyBase.GetLong(ColumnNames.CountryID2Score)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.CountryID2Score, Value)
			End Set
		End Property

		''' <summary>
		''' WinCountryID is stored as a plain Long. This class does not check it against CountryID1
		''' or CountryID2.
		''' </summary>
		Public Overridable Property WinCountryID As Long
			Get
				Return MyBase.GetLong(ColumnNames.WinCountryID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.WinCountryID, Value)
			End Set
		End Property

		Public Overridable Property PlayType As String
			Get
				Return MyBase.GetString(ColumnNames.PlayType)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayType, Value)
			End Set
		End Property

	#End Region  
	
	#Region "String Properties" 

		''' <summary>
		''' The s_ properties give a string view of each column that maps database null onto the
		''' empty string. For example, if the MatchNo column is null, s_MatchNo returns "", and
		''' otherwise it returns the value formatted by the base helper.
		''' </summary>
		Public Overridable Property s_MatchID As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.MatchID)
				End If
			End Get
			Set(ByVal Value As String)
				' An empty string sets the column to null instead of converting the value, so
				' assigning "" to s_MatchID clears the column rather than storing zero.
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.MatchID)
				Else
					' Non-empty text is passed to the base conversion helper, and its result is
					' written back through the typed property, so both views always go through the
					' same column setter.
					Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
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
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' For the text columns this mapping means an empty GroupName can never be stored through
		''' s_GroupName. Assigning "" always gives null, and null always reads back as "".
		''' </summary>
		Public Overridable Property s_GroupName As String
			Get
				If Me.IsColumnNull(ColumnNames.GroupName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.GroupName)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.GroupName)
				Else
					Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Stage As String
			Get
				If Me.IsColumnNull(ColumnNames.Stage) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Stage)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.Stage)
				Else
					Me.Stage = MyBase.SetStringAsString(ColumnNames.Stage, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_MatchNo As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchNo) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.MatchNo)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.MatchNo)
				Else
					Me.MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryID1)
				Else
					Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryID2)
				Else
					Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1Score As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1Score) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID1Score)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryID1Score)
				Else
					Me.CountryID1Score = MyBase.SetLongAsString(ColumnNames.CountryID1Score, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2Score As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2Score) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID2Score)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.CountryID2Score)
				Else
					Me.CountryID2Score = MyBase.SetLongAsString(ColumnNames.CountryID2Score, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_WinCountryID As String
			Get
				If Me.IsColumnNull(ColumnNames.WinCountryID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.WinCountryID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.WinCountryID)
				Else
					Me.WinCountryID = MyBase.SetLongAsString(ColumnNames.WinCountryID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayType As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayType) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayType)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = Value Then
					Me.SetColumnNull(ColumnNames.PlayType)
				Else
					Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
				End If
			End Set
		End Property

	#End Region  	

#Region "Where Clause"
    ''' <summary>
    ''' Builds filter conditions for the entity's Query. Each column has a cached parameter, reached
    ''' through the properties below, and a tear-off parameter that is created fresh on every
    ''' access.
    ''' </summary>
    Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' The tear-off helper is created once per clause and reused. It keeps a reference to this
		''' clause so it can reach the owning entity's Query.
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
		''' Each property here creates a new equality parameter for its column and adds it to the
		''' Query on every read. Reading TearOff.MatchNo twice therefore registers two separate
		''' conditions on MatchNo, which the cached properties cannot do.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
	
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' The parameter pairs the column name with a freshly built SQLite parameter of
					' the matching DbType and uses the Equal operand. It is added to the Query
					' before it is returned, so the caller only has to set its value.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property GroupName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GroupName, Parameters.GroupName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Stage() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Stage, Parameters.Stage, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1Score() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2Score() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinCountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinCountryID, Parameters.WinCountryID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayType() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayType, Parameters.PlayType, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Private _clause As WhereClause
		End Class
#End Region
		
		''' <summary>
		''' The cached property fetches a tear-off parameter on first access and stores it in its
		''' backing field. Later reads return that same object, so repeated access to Where.MatchID
		''' changes a single condition.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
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

		Public ReadOnly Property GroupName() As WhereParameter 
			Get
				If _GroupName_W Is Nothing Then
					_GroupName_W = TearOff.GroupName
				End If
				Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property Stage() As WhereParameter 
			Get
				If _Stage_W Is Nothing Then
					_Stage_W = TearOff.Stage
				End If
				Return _Stage_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As WhereParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As WhereParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As WhereParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As WhereParameter 
			Get
				If _CountryID1Score_W Is Nothing Then
					_CountryID1Score_W = TearOff.CountryID1Score
				End If
				Return _CountryID1Score_W
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As WhereParameter 
			Get
				If _CountryID2Score_W Is Nothing Then
					_CountryID2Score_W = TearOff.CountryID2Score
				End If
				Return _CountryID2Score_W
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As WhereParameter 
			Get
				If _WinCountryID_W Is Nothing Then
					_WinCountryID_W = TearOff.WinCountryID
				End If
				Return _WinCountryID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As WhereParameter 
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
			End Get
		End Property

		''' <summary>
		''' Each backing field stays Nothing until its column's cached property is first read.
		''' WhereClauseReset sets them back to Nothing.
		''' </summary>
		Private _MatchID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _GroupName_W As WhereParameter = Nothing
		Private _Stage_W As WhereParameter = Nothing
		Private _MatchNo_W As WhereParameter = Nothing
		Private _CountryID1_W As WhereParameter = Nothing
		Private _CountryID2_W As WhereParameter = Nothing
		Private _CountryID1Score_W As WhereParameter = Nothing
		Private _CountryID2Score_W As WhereParameter = Nothing
		Private _WinCountryID_W As WhereParameter = Nothing
		Private _PlayType_W As WhereParameter = Nothing

		''' <summary>
		''' The cached parameters are cleared together with the Query's where parameters. If only
		''' the fields were cleared, the old conditions would still be registered, and the next
		''' property read would add a duplicate.
		''' </summary>
		Public Sub WhereClauseReset()
		
			_MatchID_W = Nothing
			_TournamentID_W = Nothing
			_GroupName_W = Nothing
			_Stage_W = Nothing
			_MatchNo_W = Nothing
			_CountryID1_W = Nothing
			_CountryID2_W = Nothing
			_CountryID1Score_W = Nothing
			_CountryID2Score_W = Nothing
			_WinCountryID_W = Nothing
			_PlayType_W = Nothing
			' Flushes the where parameters held by the Query itself, including any added through
			' the tear-off helper, because those are never cached in this clause.
			Me._entity.Query.FlushWhereParameters()
	
		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

	''' <summary>
	''' The Where clause is created on first access and kept until FlushData sets the field back to
	''' Nothing. All cached where parameters therefore live as long as this object.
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
    ''' Mirrors the where clause for aggregate parameters. Each cached or tear-off property
    ''' registers an aggregate parameter for its column with the entity's Query.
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

#Region "TearOff's"
		''' <summary>
		''' Every read of a property here builds a new aggregate parameter and adds it to the Query.
		''' Reading TearOff.CountryID1Score twice gives two aggregate entries for that column.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					' Unlike the where parameters, no operand is passed. The parameter carries
					' only the column name and its typed SQLite parameter.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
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

			Public ReadOnly Property GroupName() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GroupName, Parameters.GroupName)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Stage() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stage, Parameters.Stage)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchNo() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1, Parameters.CountryID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1Score() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2Score() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinCountryID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinCountryID, Parameters.WinCountryID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayType() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayType, Parameters.PlayType)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Private _clause As AggregateClause
		End Class
#End Region
		
		''' <summary>
		''' Returns the same aggregate parameter on every read after the first, so setting its
		''' options twice changes one aggregate entry.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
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

		Public ReadOnly Property GroupName() As AggregateParameter 
			Get
				If _GroupName_W Is Nothing Then
					_GroupName_W = TearOff.GroupName
				End If
				Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property Stage() As AggregateParameter 
			Get
				If _Stage_W Is Nothing Then
					_Stage_W = TearOff.Stage
				End If
				Return _Stage_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As AggregateParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As AggregateParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As AggregateParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As AggregateParameter 
			Get
				If _CountryID1Score_W Is Nothing Then
					_CountryID1Score_W = TearOff.CountryID1Score
				End If
				Return _CountryID1Score_W
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As AggregateParameter 
			Get
				If _CountryID2Score_W Is Nothing Then
					_CountryID2Score_W = TearOff.CountryID2Score
				End If
				Return _CountryID2Score_W
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As AggregateParameter 
			Get
				If _WinCountryID_W Is Nothing Then
					_WinCountryID_W = TearOff.WinCountryID
				End If
				Return _WinCountryID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As AggregateParameter 
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
			End Get
		End Property

		Private _MatchID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _GroupName_W As AggregateParameter = Nothing
		Private _Stage_W As AggregateParameter = Nothing
		Private _MatchNo_W As AggregateParameter = Nothing
		Private _CountryID1_W As AggregateParameter = Nothing
		Private _CountryID2_W As AggregateParameter = Nothing
		Private _CountryID1Score_W As AggregateParameter = Nothing
		Private _CountryID2Score_W As AggregateParameter = Nothing
		Private _WinCountryID_W As AggregateParameter = Nothing
		Private _PlayType_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached aggregate parameters and then flushes the Query's aggregate list. Both
		''' steps are needed so that the next property read registers exactly one fresh entry.
		''' </summary>
		Public Sub AggregateClauseReset()
		
		_MatchID_W = Nothing
		_TournamentID_W = Nothing
		_GroupName_W = Nothing
		_Stage_W = Nothing
		_MatchNo_W = Nothing
		_CountryID1_W = Nothing
		_CountryID2_W = Nothing
		_CountryID1Score_W = Nothing
		_CountryID2Score_W = Nothing
		_WinCountryID_W = Nothing
		_PlayType_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

	''' <summary>
	''' Created lazily like Where and discarded by FlushData, which then leaves no cached aggregate
	''' parameters.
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
	''' Builds the text insert command for one row. Its parameter values come from the row's current
	''' values through the source-column bindings made in CreateParameters.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		' MatchID is absent from both the column list and the values list, so the database
		' supplies the key named by GetAutoKeyColumns.
		cmd.CommandText = "INSERT INTO [TeamMatches]([TournamentID],[GroupName],[Stage],[MatchNo],[CountryID1],[CountryID2],[CountryID1Score],[CountryID2Score],[WinCountryID],[PlayType])VALUES(@TournamentID,@GroupName,@Stage,@MatchNo,@CountryID1,@CountryID2,@CountryID1Score,@CountryID2Score,@WinCountryID,@PlayType)"
	
		CreateParameters(cmd)		
		Return cmd
		
	End Function
	
	''' <summary>
	''' Builds the update command, which rewrites every non-key column of the row matched by
	''' MatchID. It uses the same parameter set as the insert command.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		' The WHERE clause and the SET list both read current row values, so changing MatchID in
		' memory changes which row the update targets.
		cmd.CommandText = "UPDATE [TeamMatches] SET [TournamentID]=@TournamentID,[GroupName]=@GroupName,[Stage]=@Stage,[MatchNo]=@MatchNo,[CountryID1]=@CountryID1,[CountryID2]=@CountryID2,[CountryID1Score]=@CountryID1Score,[CountryID2Score]=@CountryID2Score,[WinCountryID]=@WinCountryID,[PlayType]=@PlayType WHERE [MatchID]=@MatchID"
		
		CreateParameters(cmd) 
		Return cmd
		
	End Function	
	
	''' <summary>
	''' Builds the delete command, which needs only the key. It binds a single MatchID parameter
	''' instead of calling CreateParameters.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "DELETE FROM [TeamMatches]  WHERE [MatchID]=@MatchID"
	
		' The parameter reads the current version of the MatchID column from the row being deleted
		' and fills @MatchID in the command text.
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.MatchID)
		p.SourceColumn = ColumnNames.MatchID
		p.SourceVersion = DataRowVersion.Current

		Return cmd
	
	End Function	
	
	''' <summary>
	''' Adds one parameter for each of the eleven columns, MatchID included, and sets each
	''' parameter's SourceColumn to its column and its SourceVersion to Current. The insert and
	''' update commands both depend on this shared list.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		' Parameters.MatchID returns a new SQLiteParameter instance, so each command gets its own
		' parameter objects.
		p = cmd.Parameters.Add(Parameters.MatchID)
		p.SourceColumn = ColumnNames.MatchID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.TournamentID)
		p.SourceColumn = ColumnNames.TournamentID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.GroupName)
		p.SourceColumn = ColumnNames.GroupName
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Stage)
		p.SourceColumn = ColumnNames.Stage
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.MatchNo)
		p.SourceColumn = ColumnNames.MatchNo
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.CountryID1)
		p.SourceColumn = ColumnNames.CountryID1
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.CountryID2)
		p.SourceColumn = ColumnNames.CountryID2
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.CountryID1Score)
		p.SourceColumn = ColumnNames.CountryID1Score
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.CountryID2Score)
		p.SourceColumn = ColumnNames.CountryID2Score
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.WinCountryID)
		p.SourceColumn = ColumnNames.WinCountryID
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.PlayType)
		p.SourceColumn = ColumnNames.PlayType
		p.SourceVersion = DataRowVersion.Current

	End Sub	

	#Region "Parameters"
	''' <summary>
	''' Each shared property builds a new SQLiteParameter whose name matches a placeholder in the
	''' command texts, with a DbType that follows the column's property type.
	''' </summary>
	Protected Class Parameters 
		
		''' <summary>
		''' A new instance is returned on every read, so two commands or where parameters never hold
		''' the same parameter object.
		''' </summary>
		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("@TournamentID", DbType.Int64)
			End Get
		End Property
		
		''' <summary>
		''' GroupName, Stage and PlayType use DbType.String, which matches their String properties.
		''' All other columns use DbType.Int64, which matches their Long properties.
		''' </summary>
		Public Shared ReadOnly Property GroupName As SQLiteParameter
			Get
				Return New SQLiteParameter("@GroupName", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Stage As SQLiteParameter
			Get
				Return New SQLiteParameter("@Stage", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchNo", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryID1", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryID2", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1Score As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryID1Score", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2Score As SQLiteParameter
			Get
				Return New SQLiteParameter("@CountryID2Score", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property WinCountryID As SQLiteParameter
			Get
				Return New SQLiteParameter("@WinCountryID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter("@PlayType", DbType.String)
			End Get
		End Property
		
	End Class
	#End Region	

	#Region "ColumnNames"
	''' <summary>
	''' Column-name constants used by the property accessors, the where and aggregate parameters and
	''' the command bindings. Changing one constant changes the column every one of these paths
	''' uses.
	''' </summary>
	Public Class ColumnNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const GroupName As String = "GroupName"
		Public Const Stage As String = "Stage"
		Public Const MatchNo As String = "MatchNo"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryID1Score As String = "CountryID1Score"
		Public Const CountryID2Score As String = "CountryID2Score"
		Public Const WinCountryID As String = "WinCountryID"
		Public Const PlayType As String = "PlayType"

		''' <summary>
		''' Maps a column name to its property name through a shared Hashtable that is filled on the
		''' first call and reused afterwards. For example, ToPropertyName("CountryID2Score") returns
		''' "CountryID2Score".
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
			
				ht = New Hashtable
				
				ht(MatchID) = _TeamMatches.PropertyNames.MatchID
				ht(TournamentID) = _TeamMatches.PropertyNames.TournamentID
				ht(GroupName) = _TeamMatches.PropertyNames.GroupName
				ht(Stage) = _TeamMatches.PropertyNames.Stage
				ht(MatchNo) = _TeamMatches.PropertyNames.MatchNo
				ht(CountryID1) = _TeamMatches.PropertyNames.CountryID1
				ht(CountryID2) = _TeamMatches.PropertyNames.CountryID2
				ht(CountryID1Score) = _TeamMatches.PropertyNames.CountryID1Score
				ht(CountryID2Score) = _TeamMatches.PropertyNames.CountryID2Score
				ht(WinCountryID) = _TeamMatches.PropertyNames.WinCountryID
				ht(PlayType) = _TeamMatches.PropertyNames.PlayType

			End If
				
			' A name that is not a key in the table gives Nothing from the Hashtable indexer, and
			' CStr turns that into Nothing rather than throwing.
			Return CStr(ht(columnName))

		End Function
		
		''' <summary>
		''' Shared across all instances and left Nothing until the first ToPropertyName call fills
		''' it.
		''' </summary>
		Private Shared ht As Hashtable = Nothing
		
	End Class
	#End Region	
	
	#Region "PropertyNames"
	''' <summary>
	''' Property-name constants, which currently have the same text as the column names.
	''' ToColumnName still goes through its own table, so the two sets can differ without breaking
	''' callers.
	''' </summary>
	Public Class PropertyNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const GroupName As String = "GroupName"
		Public Const Stage As String = "Stage"
		Public Const MatchNo As String = "MatchNo"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryID1Score As String = "CountryID1Score"
		Public Const CountryID2Score As String = "CountryID2Score"
		Public Const WinCountryID As String = "WinCountryID"
		Public Const PlayType As String = "PlayType"

		''' <summary>
		''' Builds its shared lookup on the first call, keyed by property name, and returns the
		''' matching column constant. An unknown property name gives Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
				ht = New Hashtable

				ht(MatchID) = _TeamMatches.ColumnNames.MatchID
				ht(TournamentID) = _TeamMatches.ColumnNames.TournamentID
				ht(GroupName) = _TeamMatches.ColumnNames.GroupName
				ht(Stage) = _TeamMatches.ColumnNames.Stage
				ht(MatchNo) = _TeamMatches.ColumnNames.MatchNo
				ht(CountryID1) = _TeamMatches.ColumnNames.CountryID1
				ht(CountryID2) = _TeamMatches.ColumnNames.CountryID2
				ht(CountryID1Score) = _TeamMatches.ColumnNames.CountryID1Score
				ht(CountryID2Score) = _TeamMatches.ColumnNames.CountryID2Score
				ht(WinCountryID) = _TeamMatches.ColumnNames.WinCountryID
				ht(PlayType) = _TeamMatches.ColumnNames.PlayType

			End If
				
			Return CStr(ht(propertyName))

		End Function
		
		Private Shared ht As Hashtable = Nothing
		
	End Class
	#End Region	

	#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ string-view properties, one for each column. Each value is the matching
	''' property name with the "s_" prefix, for example "s_WinCountryID".
	''' </summary>
	Public Class StringPropertyNames
		
		Public Const MatchID As String = "s_MatchID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const GroupName As String = "s_GroupName"
		Public Const Stage As String = "s_Stage"
		Public Const MatchNo As String = "s_MatchNo"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryID1Score As String = "s_CountryID1Score"
		Public Const CountryID2Score As String = "s_CountryID2Score"
		Public Const WinCountryID As String = "s_WinCountryID"
		Public Const PlayType As String = "s_PlayType"

	End Class
	#End Region		
	
End Class
