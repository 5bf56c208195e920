' Maps the SQLite table named Statistics onto a dOOdads business entity. Typed Int64 and string
' accessors read and write columns of the entity's current row, and the s_ string accessors
' translate between empty strings and database nulls. Filtering and aggregation go through the
' Where and Aggregate clause objects, which register parameters on the entity's Query before
' LoadAll or LoadByPrimaryKey runs it. For saving, the insert, update and delete commands built
' here bind each parameter to its source column in the row being written. FlushData drops both
' clause objects, so the next query starts from freshly created ones, while ColumnNames,
' PropertyNames and StringPropertyNames supply the name constants and translate between column and
' property names.
Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' Declared MustInherit, so only a derived class is ever instantiated. The table name set in the
''' constructor, the auto key and the hand-written SQL text below all assume the one Statistics
''' table.
''' </summary>
Public MustInherit Class _Statistics
    Inherits SQLiteEntity

	''' <summary>
	''' Query source and mapping name are both set to the table name, and it is the same name used
	''' in the bracketed SQL text further down. Renaming the table means changing all of these
	''' together.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "Statistics"
		Me.MappingName = "Statistics"
	End Sub

   	''' <summary>
   	''' Adds a new row through the base class and sets no column defaults of its own. StatID is left
   	''' out on purpose, because the insert command never writes it and GetAutoKeyColumns names it as
   	''' the auto key.
   	''' </summary>
   	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' Drops the lazily built Where and Aggregate clause objects before the base flush. The next
	''' access to Where or Aggregate then creates a new clause with empty per-column caches, so no
	''' cached parameter object from an earlier query is handed back after the data has been
	''' flushed.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing
		MyBase.FlushData()
	End Sub
		
	Public Overrides Function GetAutoKeyColumns() As String
		Return "StatID"
	End Function

	''' <summary>
	''' Runs the entity's query with the string "AND" passed to Query.Load. This method adds no
	''' where parameter itself and does not reset parameters registered earlier through Where;
	''' WhereClauseReset or FlushData do that.
	''' </summary>
	Public Function LoadAll() As Boolean
		Return Me.Query.Load("AND")
	End Function

	''' <summary>
	''' Filters on StatID by setting the value of the cached Where.StatID parameter and then loads.
	''' Because WhereClause caches that parameter, a second call (say with 7 after 5) overwrites the
	''' same parameter's value with 7 rather than registering another StatID condition. It is
	''' Overridable, so a derived class can replace the lookup.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal StatID As Long) As Boolean
		' The first access to Where.StatID creates the parameter with the Equal operand and
		' registers it on Query. Later accesses only return that same object.
		Where.StatID.Value = StatID
		Return Me.Query.Load("AND")
	End Function

#Region "Properties" 
    ''' <summary>
    ''' Typed accessors read and write the named column of the current row through the base GetLong
    ''' and SetLong helpers. The literal column names here are the same strings as in ColumnNames,
    ''' and every column except Events is Int64.
    ''' </summary>
    Public Overridable Property StatID As Int64
        Get
            Return MyBase.GetLong("StatID")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("StatID", Value)
        End Set
    End Property

    Public Overridable Property TournamentID As Int64
        Get
            Return MyBase.GetLong("TournamentID")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("TournamentID", Value)
        End Set
    End Property

    Public Overridable Property MatchID As Int64
        Get
            Return MyBase.GetLong("MatchID")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("MatchID", Value)
        End Set
    End Property

    ''' <summary>
    ''' Events is the only text column. It uses GetString and SetString here and maps to a
    ''' DbType.String parameter, while every other column is Int64.
    ''' </summary>
    Public Overridable Property Events As String
        Get
            Return MyBase.GetString("Events")
        End Get
        Set(ByVal Value As String)
            MyBase.SetString("Events", Value)
        End Set
    End Property

    ''' <summary>
    ''' Each column appears in the typed accessors, the s_ accessors, both clause classes, the
    ''' insert and update SQL text, CreateParameters, Parameters and the three name classes. Adding
    ''' or renaming a column therefore means editing all of these places in step.
    ''' </summary>
    Public Overridable Property ID1 As Int64
        Get
            Return MyBase.GetLong("ID1")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("ID1", Value)
        End Set
    End Property

    Public Overridable Property Smash1 As Int64
        Get
            Return MyBase.GetLong("Smash1")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Smash1", Value)
        End Set
    End Property

    Public Overridable Property Net1 As Int64
        Get
            Return MyBase.GetLong("Net1")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Net1", Value)
        End Set
    End Property

    Public Overridable Property Clear1 As Int64
        Get
            Return MyBase.GetLong("Clear1")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Clear1", Value)
        End Set
    End Property

    Public Overridable Property Other1 As Int64
        Get
            Return MyBase.GetLong("Other1")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Other1", Value)
        End Set
    End Property

    Public Overridable Property Unforced1 As Int64
        Get
            Return MyBase.GetLong("Unforced1")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Unforced1", Value)
        End Set
    End Property

    Public Overridable Property Service1 As Int64
        Get
            Return MyBase.GetLong("Service1")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Service1", Value)
        End Set
    End Property

    ''' <summary>
    ''' The second group repeats the first group's seven Int64 columns with the suffix 2 instead of
    ''' 1, and each of them is wired through the same set of places.
    ''' </summary>
    Public Overridable Property ID2 As Int64
        Get
            Return MyBase.GetLong("ID2")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("ID2", Value)
        End Set
    End Property

    Public Overridable Property Smash2 As Int64
        Get
            Return MyBase.GetLong("Smash2")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Smash2", Value)
        End Set
    End Property

    Public Overridable Property Net2 As Int64
        Get
            Return MyBase.GetLong("Net2")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Net2", Value)
        End Set
    End Property

    Public Overridable Property Clear2 As Int64
        Get
            Return MyBase.GetLong("Clear2")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Clear2", Value)
        End Set
    End Property

    Public Overridable Property Other2 As Int64
        Get
            Return MyBase.GetLong("Other2")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Other2", Value)
        End Set
    End Property

    Public Overridable Property Unforced2 As Int64
        Get
            Return MyBase.GetLong("Unforced2")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Unforced2", Value)
        End Set
    End Property

    Public Overridable Property Service2 As Int64
        Get
            Return MyBase.GetLong("Service2")
        End Get
        Set(ByVal Value As Int64)
            MyBase.SetLong("Service2", Value)
        End Set
    End Property


#End Region	

#Region "String Properties" 

    ''' <summary>
    ''' String views of the columns for text input and binding. A database null reads as
    ''' String.Empty and an empty string writes a null, so a null cannot be told apart from an empty
    ''' entry through these properties.
    ''' </summary>
    Public Overridable Property s_StatID As String
        Get
            ' The null check comes first, so the base conversion below only ever sees a column
            ' that holds a value.
            If Me.IsColumnNull("StatID") Then
                Return String.Empty
            Else
                ' GetLongAsString supplies the text form of the stored Int64 value.
                Return MyBase.GetLongAsString("StatID")
            End If
        End Get
        Set(ByVal Value As String)
            ' VB string equality treats Nothing the same as an empty string. Assigning either
            ' Nothing or "" therefore stores a database null, not zero.
            If String.Empty = value then 
                Me.SetColumnNull("StatID")
            Else
                ' SetLongAsString yields the Int64 value, which is then stored through the typed
                ' StatID property. Because of that, an override of StatID in a derived class also
                ' sees values assigned through s_StatID, and how non-numeric text is handled
                ' depends on SetLongAsString.
                Me.StatID = MyBase.SetLongAsString("StatID", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_TournamentID As String
        Get
            If Me.IsColumnNull("TournamentID") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("TournamentID")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("TournamentID")
            Else
                Me.TournamentID = MyBase.SetLongAsString("TournamentID", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_MatchID As String
        Get
            If Me.IsColumnNull("MatchID") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("MatchID")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("MatchID")
            Else
                Me.MatchID = MyBase.SetLongAsString("MatchID", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows the same null and empty-string rule as the numeric string properties. Assigning ""
    ''' through s_Events stores a null rather than an empty text value, and the String helpers are
    ''' used in place of the Long ones.
    ''' </summary>
    Public Overridable Property s_Events As String
        Get
            If Me.IsColumnNull("Events") Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString("Events")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Events")
            Else
                ' The value returned by SetStringAsString is written through the typed Events
                ' property, just as the numeric setters go through their typed properties.
                Me.Events = MyBase.SetStringAsString("Events", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Worked case: setting s_ID1 to "42" stores 42 through ID1, and reading s_ID1 then returns the
    ''' base class's text for 42. Setting s_ID1 to "" marks ID1 null, and reading it afterwards
    ''' returns "".
    ''' </summary>
    Public Overridable Property s_ID1 As String
        Get
            If Me.IsColumnNull("ID1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("ID1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("ID1")
            Else
                Me.ID1 = MyBase.SetLongAsString("ID1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Smash1 As String
        Get
            If Me.IsColumnNull("Smash1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Smash1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Smash1")
            Else
                Me.Smash1 = MyBase.SetLongAsString("Smash1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Net1 As String
        Get
            If Me.IsColumnNull("Net1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Net1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Net1")
            Else
                Me.Net1 = MyBase.SetLongAsString("Net1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Clear1 As String
        Get
            If Me.IsColumnNull("Clear1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Clear1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Clear1")
            Else
                Me.Clear1 = MyBase.SetLongAsString("Clear1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Other1 As String
        Get
            If Me.IsColumnNull("Other1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Other1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Other1")
            Else
                Me.Other1 = MyBase.SetLongAsString("Other1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Unforced1 As String
        Get
            If Me.IsColumnNull("Unforced1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Unforced1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Unforced1")
            Else
                Me.Unforced1 = MyBase.SetLongAsString("Unforced1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Service1 As String
        Get
            If Me.IsColumnNull("Service1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Service1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Service1")
            Else
                Me.Service1 = MyBase.SetLongAsString("Service1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_ID2 As String
        Get
            If Me.IsColumnNull("ID2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("ID2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("ID2")
            Else
                Me.ID2 = MyBase.SetLongAsString("ID2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Smash2 As String
        Get
            If Me.IsColumnNull("Smash2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Smash2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Smash2")
            Else
                Me.Smash2 = MyBase.SetLongAsString("Smash2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Net2 As String
        Get
            If Me.IsColumnNull("Net2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Net2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Net2")
            Else
                Me.Net2 = MyBase.SetLongAsString("Net2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Clear2 As String
        Get
            If Me.IsColumnNull("Clear2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Clear2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Clear2")
            Else
                Me.Clear2 = MyBase.SetLongAsString("Clear2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Other2 As String
        Get
            If Me.IsColumnNull("Other2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Other2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Other2")
            Else
                Me.Other2 = MyBase.SetLongAsString("Other2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Unforced2 As String
        Get
            If Me.IsColumnNull("Unforced2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Unforced2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Unforced2")
            Else
                Me.Unforced2 = MyBase.SetLongAsString("Unforced2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Service2 As String
        Get
            If Me.IsColumnNull("Service2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("Service2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value then 
                Me.SetColumnNull("Service2")
            Else
                Me.Service2 = MyBase.SetLongAsString("Service2", Value)
            End If
        End Set
    End Property


#End Region  

#Region "Where Clause"
	''' <summary>
	''' Created on first use and kept until FlushData clears it. All accesses between flushes
	''' therefore share one WhereClause and its cached per-column parameters.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			If _whereClause Is Nothing Then
				' The entity itself is passed in, so every parameter the clause creates is added
				' to this entity's Query.
				_whereClause = New WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property
	
	''' <summary>
	''' Lazily created in the same way as Where, and likewise discarded by FlushData, so aggregate
	''' parameters cached on it live only until the next flush.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
	
			Return _aggregateClause
		End Get
	End Property
	
	''' <summary>
	''' Both fields are reset to Nothing by FlushData, and the properties above rebuild them on
	''' demand.
	''' </summary>
	Private _whereClause as WhereClause = Nothing
	Private _aggregateClause as AggregateClause = Nothing
#End Region	

#Region "Where Clause"
    ''' <summary>
    ''' Builds filter conditions on the owning entity's Query. Each named column property returns
    ''' one cached WhereParameter, registered on the query the first time it is read, while TearOff
    ''' hands out fresh, uncached parameters for additional conditions. WhereClauseReset empties
    ''' both the cache and the query's where list.
    ''' </summary>
    Public class WhereClause

        ''' <summary>
        ''' Holds only the entity whose Query receives every parameter this clause creates.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Created once per clause. The tear-off object carries no state besides its clause
		''' reference, so caching it only avoids repeated allocation.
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
		''' Every property here builds a new WhereParameter on each read and adds it to the query.
		''' Reading TearOff.Smash1 twice therefore adds two Smash1 conditions, which lets a caller
		''' place more than one condition on a single column.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			''' <summary>
			''' The operand starts as Equal, and the caller sets Value on the returned object. The
			''' object is already registered on the query, so changes made to it afterwards apply to
			''' that same registered parameter.
			''' </summary>
			Public ReadOnly Property StatID() As WhereParameter
				Get
					' Parameters.StatID returns a new SQLiteParameter each time, so this where
					' parameter never shares its parameter object with another.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StatID, Parameters.StatID, WhereParameter.Operand.Equal)
					' The nested class reads the clause's private _entity field, which VB allows
					' inside the enclosing class. AddWhereParemeter is the query's own member name
					' and is spelled as the query defines it.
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

			Public ReadOnly Property MatchID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The Events condition binds a DbType.String parameter, unlike the Int64 parameters
			''' used for every other column.
			''' </summary>
			Public ReadOnly Property Events() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The ID1 through Service2 tear-offs follow the same pattern: each read creates a new
			''' Equal condition on that column and registers it on the query.
			''' </summary>
			Public ReadOnly Property ID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Smash1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Smash1, Parameters.Smash1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Net1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Net1, Parameters.Net1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Clear1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Clear1, Parameters.Clear1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Other1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Other1, Parameters.Other1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Unforced1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Unforced1, Parameters.Unforced1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Service1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Service1, Parameters.Service1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Smash2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Smash2, Parameters.Smash2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Net2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Net2, Parameters.Net2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Clear2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Clear2, Parameters.Clear2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Other2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Other2, Parameters.Other2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Unforced2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Unforced2, Parameters.Unforced2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Service2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Service2, Parameters.Service2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Set once in the constructor, and every property reaches the entity through it.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Cached accessor. The first read takes one parameter from TearOff, which registers it;
		''' later reads return that same object, so the query holds one StatID condition however
		''' often this property is read, until WhereClauseReset runs.
		''' </summary>
		Public ReadOnly Property StatID() As WhereParameter 
			Get
				If _StatID_W Is Nothing Then
					_StatID_W = TearOff.StatID
				End If
				Return _StatID_W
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

		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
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

		Public ReadOnly Property ID1() As WhereParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property Smash1() As WhereParameter 
			Get
				If _Smash1_W Is Nothing Then
					_Smash1_W = TearOff.Smash1
				End If
				Return _Smash1_W
			End Get
		End Property

		Public ReadOnly Property Net1() As WhereParameter 
			Get
				If _Net1_W Is Nothing Then
					_Net1_W = TearOff.Net1
				End If
				Return _Net1_W
			End Get
		End Property

		Public ReadOnly Property Clear1() As WhereParameter 
			Get
				If _Clear1_W Is Nothing Then
					_Clear1_W = TearOff.Clear1
				End If
				Return _Clear1_W
			End Get
		End Property

		Public ReadOnly Property Other1() As WhereParameter 
			Get
				If _Other1_W Is Nothing Then
					_Other1_W = TearOff.Other1
				End If
				Return _Other1_W
			End Get
		End Property

		Public ReadOnly Property Unforced1() As WhereParameter 
			Get
				If _Unforced1_W Is Nothing Then
					_Unforced1_W = TearOff.Unforced1
				End If
				Return _Unforced1_W
			End Get
		End Property

		Public ReadOnly Property Service1() As WhereParameter 
			Get
				If _Service1_W Is Nothing Then
					_Service1_W = TearOff.Service1
				End If
				Return _Service1_W
			End Get
		End Property

		''' <summary>
		''' Second-group accessors cache and register exactly like the first group, one parameter
		''' per column per clause.
		''' </summary>
		Public ReadOnly Property ID2() As WhereParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property Smash2() As WhereParameter 
			Get
				If _Smash2_W Is Nothing Then
					_Smash2_W = TearOff.Smash2
				End If
				Return _Smash2_W
			End Get
		End Property

		Public ReadOnly Property Net2() As WhereParameter 
			Get
				If _Net2_W Is Nothing Then
					_Net2_W = TearOff.Net2
				End If
				Return _Net2_W
			End Get
		End Property

		Public ReadOnly Property Clear2() As WhereParameter 
			Get
				If _Clear2_W Is Nothing Then
					_Clear2_W = TearOff.Clear2
				End If
				Return _Clear2_W
			End Get
		End Property

		Public ReadOnly Property Other2() As WhereParameter 
			Get
				If _Other2_W Is Nothing Then
					_Other2_W = TearOff.Other2
				End If
				Return _Other2_W
			End Get
		End Property

		Public ReadOnly Property Unforced2() As WhereParameter 
			Get
				If _Unforced2_W Is Nothing Then
					_Unforced2_W = TearOff.Unforced2
				End If
				Return _Unforced2_W
			End Get
		End Property

		Public ReadOnly Property Service2() As WhereParameter 
			Get
				If _Service2_W Is Nothing Then
					_Service2_W = TearOff.Service2
				End If
				Return _Service2_W
			End Get
		End Property

		''' <summary>
		''' One cache field per column. Nothing means no parameter for that column has been taken
		''' through the named property since the clause was created or last reset.
		''' </summary>
		Private _StatID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _MatchID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _Smash1_W As WhereParameter = Nothing
		Private _Net1_W As WhereParameter = Nothing
		Private _Clear1_W As WhereParameter = Nothing
		Private _Other1_W As WhereParameter = Nothing
		Private _Unforced1_W As WhereParameter = Nothing
		Private _Service1_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _Smash2_W As WhereParameter = Nothing
		Private _Net2_W As WhereParameter = Nothing
		Private _Clear2_W As WhereParameter = Nothing
		Private _Other2_W As WhereParameter = Nothing
		Private _Unforced2_W As WhereParameter = Nothing
		Private _Service2_W As WhereParameter = Nothing

			''' <summary>
			''' Clears every cached parameter and then the query's where list, and both steps are
			''' needed. Clearing only the query would keep returning cached objects that are no
			''' longer registered, so values set on them would filter nothing. Clearing only the
			''' caches would leave the old conditions on the query.
			''' </summary>
			Public Sub WhereClauseReset()

			_StatID_W = Nothing
			_TournamentID_W = Nothing
			_MatchID_W = Nothing
			_Events_W = Nothing
			_ID1_W = Nothing
			_Smash1_W = Nothing
			_Net1_W = Nothing
			_Clear1_W = Nothing
			_Other1_W = Nothing
			_Unforced1_W = Nothing
			_Service1_W = Nothing
			_ID2_W = Nothing
			_Smash2_W = Nothing
			_Net2_W = Nothing
			_Clear2_W = Nothing
			_Other2_W = Nothing
			_Unforced2_W = Nothing
			_Service2_W = Nothing
				' Flushes all where parameters on the query, including any added through TearOff
				' that this clause never cached.
				Me._entity.Query.FlushWhereParameters()

			End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

    ''' <summary>
    ''' Mirrors WhereClause for aggregate parameters. It has cached per-column accessors, a TearOff
    ''' for uncached extras, and AggregateClauseReset to clear both the caches and the query's
    ''' aggregate list.
    ''' </summary>
    Public class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Built once per aggregate clause and reused, the same way as the where tear-off.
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
		''' Each property builds a new AggregateParameter, with no operand, on every read and adds
		''' it to the query's aggregate list. Two reads therefore register two aggregate entries for
		''' the same column.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property StatID() As AggregateParameter
				Get
					' The local is named where, as in the where tear-off, but this object is
					' passed to AddAggregateParameter and never to the where list.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StatID, Parameters.StatID)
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

			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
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

			Public ReadOnly Property ID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Smash1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Smash1, Parameters.Smash1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Net1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Net1, Parameters.Net1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Clear1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Clear1, Parameters.Clear1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Other1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Other1, Parameters.Other1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Unforced1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Unforced1, Parameters.Unforced1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Service1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Service1, Parameters.Service1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Smash2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Smash2, Parameters.Smash2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Net2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Net2, Parameters.Net2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Clear2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Clear2, Parameters.Clear2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Other2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Other2, Parameters.Other2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Unforced2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Unforced2, Parameters.Unforced2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Service2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Service2, Parameters.Service2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' The only field, set once in the constructor.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Cached like the where accessors. Repeated reads of Aggregate.StatID give one registered
		''' parameter until AggregateClauseReset or FlushData.
		''' </summary>
		Public ReadOnly Property StatID() As AggregateParameter 
			Get
				If _StatID_W Is Nothing Then
					_StatID_W = TearOff.StatID
				End If
				Return _StatID_W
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

		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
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

		Public ReadOnly Property ID1() As AggregateParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property Smash1() As AggregateParameter 
			Get
				If _Smash1_W Is Nothing Then
					_Smash1_W = TearOff.Smash1
				End If
				Return _Smash1_W
			End Get
		End Property

		Public ReadOnly Property Net1() As AggregateParameter 
			Get
				If _Net1_W Is Nothing Then
					_Net1_W = TearOff.Net1
				End If
				Return _Net1_W
			End Get
		End Property

		Public ReadOnly Property Clear1() As AggregateParameter 
			Get
				If _Clear1_W Is Nothing Then
					_Clear1_W = TearOff.Clear1
				End If
				Return _Clear1_W
			End Get
		End Property

		Public ReadOnly Property Other1() As AggregateParameter 
			Get
				If _Other1_W Is Nothing Then
					_Other1_W = TearOff.Other1
				End If
				Return _Other1_W
			End Get
		End Property

		Public ReadOnly Property Unforced1() As AggregateParameter 
			Get
				If _Unforced1_W Is Nothing Then
					_Unforced1_W = TearOff.Unforced1
				End If
				Return _Unforced1_W
			End Get
		End Property

		Public ReadOnly Property Service1() As AggregateParameter 
			Get
				If _Service1_W Is Nothing Then
					_Service1_W = TearOff.Service1
				End If
				Return _Service1_W
			End Get
		End Property

		Public ReadOnly Property ID2() As AggregateParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property Smash2() As AggregateParameter 
			Get
				If _Smash2_W Is Nothing Then
					_Smash2_W = TearOff.Smash2
				End If
				Return _Smash2_W
			End Get
		End Property

		Public ReadOnly Property Net2() As AggregateParameter 
			Get
				If _Net2_W Is Nothing Then
					_Net2_W = TearOff.Net2
				End If
				Return _Net2_W
			End Get
		End Property

		Public ReadOnly Property Clear2() As AggregateParameter 
			Get
				If _Clear2_W Is Nothing Then
					_Clear2_W = TearOff.Clear2
				End If
				Return _Clear2_W
			End Get
		End Property

		Public ReadOnly Property Other2() As AggregateParameter 
			Get
				If _Other2_W Is Nothing Then
					_Other2_W = TearOff.Other2
				End If
				Return _Other2_W
			End Get
		End Property

		Public ReadOnly Property Unforced2() As AggregateParameter 
			Get
				If _Unforced2_W Is Nothing Then
					_Unforced2_W = TearOff.Unforced2
				End If
				Return _Unforced2_W
			End Get
		End Property

		Public ReadOnly Property Service2() As AggregateParameter 
			Get
				If _Service2_W Is Nothing Then
					_Service2_W = TearOff.Service2
				End If
				Return _Service2_W
			End Get
		End Property

		''' <summary>
		''' These cache fields use the same _W names as in WhereClause, but they are separate fields
		''' of a separate class, typed as AggregateParameter.
		''' </summary>
		Private _StatID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _MatchID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _Smash1_W As AggregateParameter = Nothing
		Private _Net1_W As AggregateParameter = Nothing
		Private _Clear1_W As AggregateParameter = Nothing
		Private _Other1_W As AggregateParameter = Nothing
		Private _Unforced1_W As AggregateParameter = Nothing
		Private _Service1_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _Smash2_W As AggregateParameter = Nothing
		Private _Net2_W As AggregateParameter = Nothing
		Private _Clear2_W As AggregateParameter = Nothing
		Private _Other2_W As AggregateParameter = Nothing
		Private _Unforced2_W As AggregateParameter = Nothing
		Private _Service2_W As AggregateParameter = Nothing

			''' <summary>
			''' Follows the same two-step reset as WhereClauseReset, for aggregates. It drops each
			''' cached parameter and then flushes the query's aggregate parameters, so neither side
			''' keeps a stale entry.
			''' </summary>
			Public Sub AggregateClauseReset()

			_StatID_W = Nothing
			_TournamentID_W = Nothing
			_MatchID_W = Nothing
			_Events_W = Nothing
			_ID1_W = Nothing
			_Smash1_W = Nothing
			_Net1_W = Nothing
			_Clear1_W = Nothing
			_Other1_W = Nothing
			_Unforced1_W = Nothing
			_Service1_W = Nothing
			_ID2_W = Nothing
			_Smash2_W = Nothing
			_Net2_W = Nothing
			_Clear2_W = Nothing
			_Other2_W = Nothing
			_Unforced2_W = Nothing
			_Service2_W = Nothing
				' Also removes aggregate entries added through TearOff, which were never cached
				' here.
				Me._entity.Query.FlushAggregateParameters()

			End Sub
	
		''' <summary>
		''' The entity whose Query receives every aggregate parameter; it is set only in the
		''' constructor.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

#End Region	

	''' <summary>
	''' The insert text lists seventeen columns and leaves out StatID, the auto key named by
	''' GetAutoKeyColumns, so the database supplies the key value.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Dim cmd as SQLiteCommand = New SQLiteCommand
		' Plain SQL text, since SQLite has no stored procedures.
		cmd.CommandType = CommandType.Text
        ' The column list and the placeholder list must stay in the same order and count. Each @
        ' name must match a parameter added by CreateParameters.
        cmd.CommandText = "INSERT INTO [Statistics]([TournamentID],[MatchID],[Events],[ID1],[Smash1],[Net1],[Clear1],[Other1],[Unforced1],[Service1],[ID2],[Smash2],[Net2],[Clear2],[Other2],[Unforced2],[Service2])VALUES(@TournamentID,@MatchID,@Events,@ID1,@Smash1,@Net1,@Clear1,@Other1,@Unforced1,@Service1,@ID2,@Smash2,@Net2,@Clear2,@Other2,@Unforced2,@Service2)"
	
		' Shares CreateParameters with the update command, so both commands get all eighteen
		' parameters, @StatID included, each bound to its source column.
		CreateParameters(cmd)
	
		Return cmd
		
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Dim cmd as SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
        ' Every column except StatID is assigned, so an update rewrites all seventeen values, not
        ' only the ones that changed.
        cmd.CommandText = "UPDATE [Statistics] SET [TournamentID]=@TournamentID,[MatchID]=@MatchID,[Events]=@Events,[ID1]=@ID1,[Smash1]=@Smash1,[Net1]=@Net1,[Clear1]=@Clear1,[Other1]=@Other1,[Unforced1]=@Unforced1,[Service1]=@Service1,[ID2]=@ID2,[Smash2]=@Smash2,[Net2]=@Net2,[Clear2]=@Clear2,[Other2]=@Other2,[Unforced2]=@Unforced2,[Service2]=@Service2 WHERE [StatID]=@StatID"
	
		CreateParameters(cmd)
	
		Return cmd
		
	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd as SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		' Matches exactly one row by the auto key, and no other column takes part in the match.
		cmd.CommandText = "DELETE FROM [Statistics]  WHERE [StatID]=@StatID"
		Dim p as SQLiteParameter

			' Uses the same parameter name and source binding as @StatID in CreateParameters,
			' matching the WHERE placeholder.
			p = cmd.Parameters.Add(Parameters.StatID)
			p.SourceColumn = ColumnNames.StatID
			p.SourceVersion = DataRowVersion.Current
	
	
		Return cmd
		
	End Function	
	
	''' <summary>
	''' Adds one parameter per column, eighteen in all, each taken fresh from Parameters.
	''' SourceColumn ties a parameter to a DataTable column, and SourceVersion Current tells ADO.NET
	''' to fill it from that column's current value in the row being saved, so callers never set
	''' these values by hand.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p as SQLiteParameter

			' Parameter name and DbType come from Parameters and the source column from
			' ColumnNames. Renaming a column means updating both of these along with the SQL text.
			p = cmd.Parameters.Add(Parameters.StatID)
			p.SourceColumn = ColumnNames.StatID
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.TournamentID)
			p.SourceColumn = ColumnNames.TournamentID
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.MatchID)
			p.SourceColumn = ColumnNames.MatchID
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Events)
			p.SourceColumn = ColumnNames.Events
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.ID1)
			p.SourceColumn = ColumnNames.ID1
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Smash1)
			p.SourceColumn = ColumnNames.Smash1
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Net1)
			p.SourceColumn = ColumnNames.Net1
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Clear1)
			p.SourceColumn = ColumnNames.Clear1
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Other1)
			p.SourceColumn = ColumnNames.Other1
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Unforced1)
			p.SourceColumn = ColumnNames.Unforced1
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Service1)
			p.SourceColumn = ColumnNames.Service1
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.ID2)
			p.SourceColumn = ColumnNames.ID2
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Smash2)
			p.SourceColumn = ColumnNames.Smash2
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Net2)
			p.SourceColumn = ColumnNames.Net2
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Clear2)
			p.SourceColumn = ColumnNames.Clear2
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Other2)
			p.SourceColumn = ColumnNames.Other2
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Unforced2)
			p.SourceColumn = ColumnNames.Unforced2
			p.SourceVersion = DataRowVersion.Current

			p = cmd.Parameters.Add(Parameters.Service2)
			p.SourceColumn = ColumnNames.Service2
			p.SourceVersion = DataRowVersion.Current


	End Sub

#Region "Parameters"
	''' <summary>
	''' Protected factory in which every property returns a new SQLiteParameter. Each command and
	''' each where or aggregate parameter gets its own instance instead of sharing one.
	''' </summary>
	Protected class Parameters 
		
		''' <summary>
		''' The @ name must match the placeholders in the insert, update and delete SQL text.
		''' </summary>
		Public Shared ReadOnly Property StatID As SQLiteParameter
			Get
				Return New SQLiteParameter("@StatID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("@TournamentID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				Return New SQLiteParameter("@MatchID", DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' Only Events is typed DbType.String; every other parameter is DbType.Int64, matching the
		''' typed properties.
		''' </summary>
		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter("@Events", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@ID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Smash1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Smash1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Net1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Net1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Clear1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Clear1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Other1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Other1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Unforced1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Unforced1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Service1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Service1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@ID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Smash2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Smash2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Net2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Net2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Clear2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Clear2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Other2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Other2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Unforced2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Unforced2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Service2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@Service2", DbType.Int64)
			End Get
		End Property


	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' Database column names held as constants, so the accessors, SQL parameters and lookups all
	''' use one spelling. ToPropertyName maps them to the PropertyNames constants.
	''' </summary>
	Public class ColumnNames
		
        ''' <summary>
        ''' Each value is the literal column name in the Statistics table and must match the
        ''' bracketed names in the SQL text.
        ''' </summary>
        Public Const StatID As String = "StatID"
        Public Const TournamentID As String = "TournamentID"
        Public Const MatchID As String = "MatchID"
        Public Const Events As String = "Events"
        Public Const ID1 As String = "ID1"
        Public Const Smash1 As String = "Smash1"
        Public Const Net1 As String = "Net1"
        Public Const Clear1 As String = "Clear1"
        Public Const Other1 As String = "Other1"
        Public Const Unforced1 As String = "Unforced1"
        Public Const Service1 As String = "Service1"
        Public Const ID2 As String = "ID2"
        Public Const Smash2 As String = "Smash2"
        Public Const Net2 As String = "Net2"
        Public Const Clear2 As String = "Clear2"
        Public Const Other2 As String = "Other2"
        Public Const Unforced2 As String = "Unforced2"
        Public Const Service2 As String = "Service2"

		''' <summary>
		''' Builds a shared lookup table on the first call and only reads it afterwards. A missing
		''' key makes the Hashtable indexer return Nothing, so ToPropertyName("Net2") returns
		''' "Net2", while "net2" returns Nothing because the default Hashtable compares string keys
		''' case-sensitively.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String
			
			' The table is filled only while ht is still Nothing, so after the first call every
			' caller reuses the same entries.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Keys are the ColumnNames constants and values are the PropertyNames constants.
				' Both sets hold identical strings, so each known column maps to itself.
				ht(StatID) = _Statistics.PropertyNames.StatID
				ht(TournamentID) = _Statistics.PropertyNames.TournamentID
				ht(MatchID) = _Statistics.PropertyNames.MatchID
				ht(Events) = _Statistics.PropertyNames.Events
				ht(ID1) = _Statistics.PropertyNames.ID1
				ht(Smash1) = _Statistics.PropertyNames.Smash1
				ht(Net1) = _Statistics.PropertyNames.Net1
				ht(Clear1) = _Statistics.PropertyNames.Clear1
				ht(Other1) = _Statistics.PropertyNames.Other1
				ht(Unforced1) = _Statistics.PropertyNames.Unforced1
				ht(Service1) = _Statistics.PropertyNames.Service1
				ht(ID2) = _Statistics.PropertyNames.ID2
				ht(Smash2) = _Statistics.PropertyNames.Smash2
				ht(Net2) = _Statistics.PropertyNames.Net2
				ht(Clear2) = _Statistics.PropertyNames.Clear2
				ht(Other2) = _Statistics.PropertyNames.Other2
				ht(Unforced2) = _Statistics.PropertyNames.Unforced2
				ht(Service2) = _Statistics.PropertyNames.Service2

			End If
			
			' CType to String accepts the Nothing returned for an unknown column, so that case
			' returns Nothing without raising an error.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared by all callers of ToPropertyName, and distinct from the ht field in PropertyNames
		''' despite the shared name.
		''' </summary>
		Shared private ht as Hashtable = Nothing		
    End Class	

	''' <summary>
	''' Names of the typed property accessors. ToColumnName is the reverse of
	''' ColumnNames.ToPropertyName.
	''' </summary>
	Public Class PropertyNames
		
        Public Const StatID As String = "StatID"
        Public Const TournamentID As String = "TournamentID"
        Public Const MatchID As String = "MatchID"
        Public Const Events As String = "Events"
        Public Const ID1 As String = "ID1"
        Public Const Smash1 As String = "Smash1"
        Public Const Net1 As String = "Net1"
        Public Const Clear1 As String = "Clear1"
        Public Const Other1 As String = "Other1"
        Public Const Unforced1 As String = "Unforced1"
        Public Const Service1 As String = "Service1"
        Public Const ID2 As String = "ID2"
        Public Const Smash2 As String = "Smash2"
        Public Const Net2 As String = "Net2"
        Public Const Clear2 As String = "Clear2"
        Public Const Other2 As String = "Other2"
        Public Const Unforced2 As String = "Unforced2"
        Public Const Service2 As String = "Service2"

		''' <summary>
		''' Uses the same lazy, shared Hashtable scheme as ToPropertyName, keyed by property name.
		''' An unknown or differently cased name returns Nothing, and a known one such as "Service1"
		''' returns "Service1", because every property name equals its column name here.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String
			
			If ht Is Nothing Then
			
				ht = new Hashtable
				
					' Values come from ColumnNames, so this table is the exact reverse of the one
					' in ToPropertyName.
					ht(StatID) = _Statistics.ColumnNames.StatID
					ht(TournamentID) = _Statistics.ColumnNames.TournamentID
					ht(MatchID) = _Statistics.ColumnNames.MatchID
					ht(Events) = _Statistics.ColumnNames.Events
					ht(ID1) = _Statistics.ColumnNames.ID1
					ht(Smash1) = _Statistics.ColumnNames.Smash1
					ht(Net1) = _Statistics.ColumnNames.Net1
					ht(Clear1) = _Statistics.ColumnNames.Clear1
					ht(Other1) = _Statistics.ColumnNames.Other1
					ht(Unforced1) = _Statistics.ColumnNames.Unforced1
					ht(Service1) = _Statistics.ColumnNames.Service1
					ht(ID2) = _Statistics.ColumnNames.ID2
					ht(Smash2) = _Statistics.ColumnNames.Smash2
					ht(Net2) = _Statistics.ColumnNames.Net2
					ht(Clear2) = _Statistics.ColumnNames.Clear2
					ht(Other2) = _Statistics.ColumnNames.Other2
					ht(Unforced2) = _Statistics.ColumnNames.Unforced2
					ht(Service2) = _Statistics.ColumnNames.Service2

			End If
			
			' Returns Nothing for a name that is not a key, as in ToPropertyName.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' Shared by all callers of ToColumnName; it is a separate field from the ht in
		''' ColumnNames.
		''' </summary>
		Shared private ht as Hashtable = Nothing		
    End Class	

	''' <summary>
	''' Names of the s_ string properties. They differ from PropertyNames only by the s_ prefix, and
	''' no lookup table is kept for them.
	''' </summary>
	Public Class StringPropertyNames
		
        Public Const StatID As String = "s_StatID"
        Public Const TournamentID As String = "s_TournamentID"
        Public Const MatchID As String = "s_MatchID"
        Public Const Events As String = "s_Events"
        Public Const ID1 As String = "s_ID1"
        Public Const Smash1 As String = "s_Smash1"
        Public Const Net1 As String = "s_Net1"
        Public Const Clear1 As String = "s_Clear1"
        Public Const Other1 As String = "s_Other1"
        Public Const Unforced1 As String = "s_Unforced1"
        Public Const Service1 As String = "s_Service1"
        Public Const ID2 As String = "s_ID2"
        Public Const Smash2 As String = "s_Smash2"
        Public Const Net2 As String = "s_Net2"
        Public Const Clear2 As String = "s_Clear2"
        Public Const Other2 As String = "s_Other2"
        Public Const Unforced2 As String = "s_Unforced2"
        Public Const Service2 As String = "s_Service2"

	End Class		
#End Region	
	
End Class
