' Maps rows of the SQLite source "V_Players_Teams" onto a dOOdads SQLiteEntity, exposing nine
' columns both as typed properties and as s_ text properties that turn NULL into an empty string
' and back. Queries are built through two lazily created helper objects: Where registers equality
' conditions and Aggregate registers aggregate columns on the entity's Query. Each helper caches
' one parameter per column until it is reset, while its TearOff object adds a fresh parameter on
' every read. LoadAll then runs the Query with the registered conditions joined by AND. The nested
' Parameters, ColumnNames, PropertyNames and StringPropertyNames classes supply the typed SQLite
' parameters and the name constants and lookups shared by all of these members.
Imports Finisar.SQLite

Imports MyGeneration.dOOdads

''' <summary>
''' Instance state is the row data held by the base class plus the two clause helpers; conditions
''' have to be registered through Where before LoadAll runs, and FlushData discards both helpers.
''' </summary>
Public Class V_Players_Teams
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Builds equality conditions for the owning entity's Query. Its per-column properties hand out
    ''' one cached WhereParameter each, so reading Where.PlayerID twice adds only one condition; use
    ''' TearOff when the same column needs a second condition.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Holds no state besides its link back to the clause. Every property read creates a new
        ''' WhereParameter with the Equal operand and the column's typed SQLite parameter, registers
        ''' it on the entity's Query at once, and returns it so the caller can set its value;
        ''' reading a property only to inspect it therefore still adds a condition.
        ''' </summary>
        Public class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
	
	
            Public ReadOnly Property CountryName() As WhereParameter
                Get
                    ' Column name comes from ColumnNames and a freshly built typed parameter from
                    ' Parameters; the operand is fixed at Equal when the object is created.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
                    ' Registration happens here, before the caller has set any value, so the
                    ' condition belongs to the Query from this point until the where parameters
                    ' are flushed.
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

            Public ReadOnly Property Region() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Region, Parameters.Region, WhereParameter.Operand.Equal)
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

            Public ReadOnly Property TournamentID() As WhereParameter
                Get
                    ' The integer columns get a new Int64 parameter from Parameters, while the
                    ' text columns above get DbType.String.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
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

            Public ReadOnly Property PlayerID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayinSingle() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayinSingle, Parameters.PlayinSingle, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayInDouble() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayInDouble, Parameters.PlayInDouble, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set only by the constructor; through it the tear-off reaches the clause's private
            ''' _entity field, which a nested class is allowed to read.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' Lazy: the first read calls TearOff.CountryName, which registers the parameter; later
        ''' reads return the same object without registering again, until WhereClauseReset clears
        ''' the cache.
        ''' </summary>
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

        Public ReadOnly Property Region() As WhereParameter 
            Get
                If _Region_W Is Nothing Then
                    _Region_W = TearOff.Region
                End If
                Return _Region_W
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

        Public ReadOnly Property TournamentID() As WhereParameter 
            Get
                If _TournamentID_W Is Nothing Then
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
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

        Public ReadOnly Property PlayerID() As WhereParameter 
            Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
                Return _PlayerID_W
            End Get
        End Property

        Public ReadOnly Property PlayinSingle() As WhereParameter 
            Get
                If _PlayinSingle_W Is Nothing Then
                    _PlayinSingle_W = TearOff.PlayinSingle
                End If
                Return _PlayinSingle_W
            End Get
        End Property

        Public ReadOnly Property PlayInDouble() As WhereParameter 
            Get
                If _PlayInDouble_W Is Nothing Then
                    _PlayInDouble_W = TearOff.PlayInDouble
                End If
                Return _PlayInDouble_W
            End Get
        End Property

        ''' <summary>
        ''' One cache slot per column, Nothing until the matching property is first read; Nothing
        ''' means no condition for that column has been registered through these cached properties
        ''' since the last reset.
        ''' </summary>
        Private _CountryName_W As WhereParameter = Nothing
        Private _CountryCode_W As WhereParameter = Nothing
        Private _Region_W As WhereParameter = Nothing
        Private _PlayerName_W As WhereParameter = Nothing
        Private _TournamentID_W As WhereParameter = Nothing
        Private _CountryID_W As WhereParameter = Nothing
        Private _PlayerID_W As WhereParameter = Nothing
        Private _PlayinSingle_W As WhereParameter = Nothing
        Private _PlayInDouble_W As WhereParameter = Nothing


		''' <summary>
		''' Clears the nine cached slots and then flushes the Query's where parameters, including
		''' any added directly through TearOff. Clearing only the slots would leave the old
		''' conditions in the Query while the next property read registered a second one for the
		''' same column.
		''' </summary>
		Public Sub WhereClauseReset()

			_CountryName_W = Nothing
			_CountryCode_W = Nothing
			_Region_W = Nothing
			_PlayerName_W = Nothing
			_TournamentID_W = Nothing
			_CountryID_W = Nothing
			_PlayerID_W = Nothing
			_PlayinSingle_W = Nothing
			_PlayInDouble_W = Nothing
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
        ''' <summary>
        ''' Entity whose Query receives every parameter this clause builds; it is typed as
        ''' BusinessEntity, so only members of that base are reachable from here.
        ''' </summary>
        Private _entity As BusinessEntity
        Private _tearOff As TearOffWhereParameter
        ''' <summary>
        ''' The entity's Where property passes itself here.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Created once per clause and kept even across WhereClauseReset, because it holds no
		''' parameter state of its own.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

    End Class
	
	''' <summary>
	''' Follows the WhereClause pattern for aggregate columns: parameters are built without an
	''' operand and go to the Query's aggregate list instead of its where list.
	''' </summary>
	Public class AggregateClause

#Region "AggregateParameter TearOff's"
	''' <summary>
	''' Each read makes and registers a new AggregateParameter, so two reads of the same column add
	''' two aggregate entries; the cached properties of AggregateClause avoid that.
	''' </summary>
	Public class TearOffAggregateParameter

		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
		

		Public ReadOnly Property CountryName() As AggregateParameter
			Get
				' The local is named where but holds an aggregate parameter; it carries the column
				' name and the same kind of typed SQLite parameter the where side uses.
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

		Public ReadOnly Property Region() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Region, Parameters.Region)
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

		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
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

		Public ReadOnly Property PlayerID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayinSingle() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayinSingle, Parameters.PlayinSingle)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayInDouble() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayInDouble, Parameters.PlayInDouble)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


		''' <summary>
		''' Back reference used to reach the owning clause's _entity and through it the Query.
		''' </summary>
		Private _clause as AggregateClause
	End Class
#End Region	

		''' <summary>
		''' The first read registers through TearOff and caches the result; later reads return the
		''' cached object until AggregateClauseReset.
		''' </summary>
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

		Public ReadOnly Property Region() As AggregateParameter 
			Get
				If _Region_W Is Nothing Then
					_Region_W = TearOff.Region
				End If
				Return _Region_W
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

		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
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

		Public ReadOnly Property PlayerID() As AggregateParameter 
			Get
				If _PlayerID_W Is Nothing Then
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayinSingle() As AggregateParameter 
			Get
				If _PlayinSingle_W Is Nothing Then
					_PlayinSingle_W = TearOff.PlayinSingle
				End If
				Return _PlayinSingle_W
			End Get
		End Property

		Public ReadOnly Property PlayInDouble() As AggregateParameter 
			Get
				If _PlayInDouble_W Is Nothing Then
					_PlayInDouble_W = TearOff.PlayInDouble
				End If
				Return _PlayInDouble_W
			End Get
		End Property

		''' <summary>
		''' These slots are separate from the WhereClause slots despite the identical names, so
		''' resetting one clause leaves the other untouched.
		''' </summary>
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing
		Private _Region_W As AggregateParameter = Nothing
		Private _PlayerName_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _PlayerID_W As AggregateParameter = Nothing
		Private _PlayinSingle_W As AggregateParameter = Nothing
		Private _PlayInDouble_W As AggregateParameter = Nothing

	
		''' <summary>
		''' Clears the cached aggregate slots and then flushes the Query's aggregate parameters;
		''' where conditions are not touched. Without the flush the Query would keep its old
		''' aggregate entries while the empty slots led the next read to add new ones.
		''' </summary>
		Public Sub AggregateClauseReset()

		_CountryName_W = Nothing
		_CountryCode_W = Nothing
		_Region_W = Nothing
		_PlayerName_W = Nothing
		_TournamentID_W = Nothing
		_CountryID_W = Nothing
		_PlayerID_W = Nothing
		_PlayinSingle_W = Nothing
		_PlayInDouble_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Owning entity; the TearOff reaches its Query through this field.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Built on first use and reused for the life of the clause.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

	End Class
	
#End Region	

    ''' <summary>
    ''' Lazily creates the where clause bound to this entity; the same object is returned until
    ''' FlushData sets the field back to Nothing.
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
	
		''' <summary>
		''' Lazily created in the same way as Where, and dropped by FlushData in the same way.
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
	
    ''' <summary>
    ''' Defers to the base and adds nothing for this entity's columns.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()

    End Sub

    ''' <summary>
    ''' Drops both clause helpers before the base flush, so later Where or Aggregate reads build
    ''' fresh objects with empty caches. Unlike the two Reset methods, this method itself does not
    ''' call FlushWhereParameters or FlushAggregateParameters; it only discards the helper objects.
    ''' </summary>
    Public Overrides Sub FlushData()
        Me._whereClause = Nothing
		Me._aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Returns the Boolean result of the Query's Load. Conditions registered through Where before
    ''' this call are joined with the "AND" passed here.
    ''' </summary>
    Public Function LoadAll() As Boolean

        Return MyBase.Query.Load("AND")

    End Function

    ''' <summary>
    ''' The queried source and the mapping name are set to the same name; every column constant
    ''' below belongs to that source.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "V_Players_Teams"
        Me.MappingName = "V_Players_Teams"
    End Sub

	''' <summary>
	''' Typed accessor reading and writing the CountryName column through the base getters and
	''' setters; the s_ form further down handles NULL as an empty string.
	''' </summary>
	Public Overridable Property CountryName As String
		Get
			Return Me.GetString(ColumnNames.CountryName)
		End Get
   
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName, Value)
		End Set	
   
	End Property 

	Public Overridable Property CountryCode As String
		Get
			Return Me.GetString(ColumnNames.CountryCode)
		End Get
   
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode, Value)
		End Set	
   
	End Property 

	Public Overridable Property Region As String
		Get
			Return Me.GetString(ColumnNames.Region)
		End Get
   
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Region, Value)
		End Set	
   
	End Property 

	Public Overridable Property PlayerName As String
		Get
			Return Me.GetString(ColumnNames.PlayerName)
		End Get
   
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName, Value)
		End Set	
   
	End Property 

	''' <summary>
	''' Integer columns use GetLong and SetLong, matching the Int64 parameters built for them in
	''' Parameters.
	''' </summary>
	Public Overridable Property TournamentID As Long
		Get
			Return Me.GetLong(ColumnNames.TournamentID)
		End Get
   
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set	
   
	End Property 

	Public Overridable Property CountryID As Long
		Get
			Return Me.GetLong(ColumnNames.CountryID)
		End Get
   
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID, Value)
		End Set	
   
	End Property 

	Public Overridable Property PlayerID As Long
		Get
			Return Me.GetLong(ColumnNames.PlayerID)
		End Get
   
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID, Value)
		End Set	
   
	End Property 

	Public Overridable Property PlayinSingle As Long
		Get
			Return Me.GetLong(ColumnNames.PlayinSingle)
		End Get
   
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayinSingle, Value)
		End Set	
   
	End Property 

	Public Overridable Property PlayInDouble As Long
		Get
			Return Me.GetLong(ColumnNames.PlayInDouble)
		End Get
   
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayInDouble, Value)
		End Set	
   
	End Property 
   ''' <summary>
   ''' Text view of CountryName: a NULL column reads as String.Empty, and writing String.Empty
   ''' stores NULL, so an empty name cannot be stored through this property.
   ''' </summary>
   Public Overridable Property s_CountryName As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName)
			End If
		End Get
		Set(ByVal Value As String)
			' In Visual Basic, Nothing compares equal to String.Empty, so assigning Nothing also
			' sets the column to NULL.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName)
			Else
				' The base conversion's result is assigned through the Overridable CountryName
				' property rather than stored directly, so a subclass override of that setter
				' still runs.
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
   Public Overridable Property s_Region As String
		Get
			If Me.IsColumnNull(ColumnNames.Region) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Region)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Region)
			Else
				Me.Region = MyBase.SetStringAsString(ColumnNames.Region, Value)
			End If
		End Set	  
   
   End Property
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
   ''' <summary>
   ''' Text view of a Long column: NULL reads as String.Empty, and any other value comes back as
   ''' text from GetLongAsString.
   ''' </summary>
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
				' For example, "42" is converted by SetLongAsString to the Long 42, which is then
				' written through TournamentID and so through SetLong; text that is not a number
				' is left to the base conversion.
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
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
   Public Overridable Property s_PlayerID As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID)
			Else
				Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
			End If
		End Set	  
   
   End Property
   Public Overridable Property s_PlayinSingle As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayinSingle) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayinSingle)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayinSingle)
			Else
				Me.PlayinSingle = MyBase.SetLongAsString(ColumnNames.PlayinSingle, Value)
			End If
		End Set	  
   
   End Property
   Public Overridable Property s_PlayInDouble As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayInDouble) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayInDouble)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayInDouble)
			Else
				Me.PlayInDouble = MyBase.SetLongAsString(ColumnNames.PlayInDouble, Value)
			End If
		End Set	  
   
   End Property

    ''' <summary>
    ''' Returns no command, and the update and delete methods below do the same, so this entity
    ''' supplies no SQL for writing rows back.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
        Return Nothing
    End Function

    Protected Overrides Function GetUpdateCommand() As IDbCommand
        Return Nothing
    End Function

    Protected Overrides Function GetDeleteCommand() As IDbCommand
        Return Nothing
    End Function

#Region "Parameters"
    ''' <summary>
    ''' Factory for typed SQLite parameters named after each column; every property read returns a
    ''' new SQLiteParameter, so no two where or aggregate parameters share one.
    ''' </summary>
    Protected class Parameters 
        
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

			Public Shared ReadOnly Property Region As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.Region, DbType.String)
				End Get
			End Property

			Public Shared ReadOnly Property PlayerName As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.PlayerName, DbType.String)
				End Get
			End Property

			''' <summary>
			''' The five numeric columns use Int64 to match their Long properties, while the four
			''' text columns use DbType.String.
			''' </summary>
			Public Shared ReadOnly Property TournamentID As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property CountryID As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property PlayerID As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property PlayinSingle As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.PlayinSingle, DbType.Int64)
				End Get
			End Property

			Public Shared ReadOnly Property PlayInDouble As SQLiteParameter
				Get
					Return New SQLiteParameter(ColumnNames.PlayInDouble, DbType.Int64)
				End Get
			End Property


    End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' Column names as used in the source; here each one equals its property name, so both lookups
    ''' below map a name to the same text.
    ''' </summary>
    Public class ColumnNames
        
			Public Const CountryName As String = "CountryName"
			Public Const CountryCode As String = "CountryCode"
			Public Const Region As String = "Region"
			Public Const PlayerName As String = "PlayerName"
			Public Const TournamentID As String = "TournamentID"
			Public Const CountryID As String = "CountryID"
			Public Const PlayerID As String = "PlayerID"
			Public Const PlayinSingle As String = "PlayinSingle"
			Public Const PlayInDouble As String = "PlayInDouble"


            ''' <summary>
            ''' Maps a column name to its property name through a shared Hashtable that is filled on
            ''' the first call. The lookup is case-sensitive and unknown names give Nothing, so
            ''' ToPropertyName("PlayInSingle") returns Nothing while "PlayinSingle" returns
            ''' "PlayinSingle".
            ''' </summary>
            Shared Public Function ToPropertyName(ByVal columnName As String) As String

            ' Filled once per process on first use and then shared by all callers.
            If ht Is Nothing Then

                        ht = new Hashtable

				ht(CountryName) = PropertyNames.CountryName
				ht(CountryCode) = PropertyNames.CountryCode
				ht(Region) = PropertyNames.Region
				ht(PlayerName) = PropertyNames.PlayerName
				ht(TournamentID) = PropertyNames.TournamentID
				ht(CountryID) = PropertyNames.CountryID
				ht(PlayerID) = PropertyNames.PlayerID
				ht(PlayinSingle) = PropertyNames.PlayinSingle
				ht(PlayInDouble) = PropertyNames.PlayInDouble

            End If

            ' A missing key gives Nothing from the Hashtable, which CType passes through as a
            ' Nothing string instead of raising an error.
            Return CType(ht(columnName), String)

        End Function

        ''' <summary>
        ''' Separate from PropertyNames.ht; each class keeps its own shared table.
        ''' </summary>
        Shared Private ht As Hashtable = Nothing		
    End Class
#End Region	

#Region "PropertyNames"
    Public class PropertyNames
        
			Public Const CountryName As String = "CountryName"
			Public Const CountryCode As String = "CountryCode"
			Public Const Region As String = "Region"
			Public Const PlayerName As String = "PlayerName"
			Public Const TournamentID As String = "TournamentID"
			Public Const CountryID As String = "CountryID"
			Public Const PlayerID As String = "PlayerID"
			Public Const PlayinSingle As String = "PlayinSingle"
			Public Const PlayInDouble As String = "PlayInDouble"

            ''' <summary>
            ''' Inverse of ColumnNames.ToPropertyName, with the same lazily filled shared table, the
            ''' same case-sensitive keys and Nothing for unknown names.
            ''' </summary>
            Shared Public Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                        ht = new Hashtable

				ht(CountryName) = ColumnNames.CountryName
				ht(CountryCode) = ColumnNames.CountryCode
				ht(Region) = ColumnNames.Region
				ht(PlayerName) = ColumnNames.PlayerName
				ht(TournamentID) = ColumnNames.TournamentID
				ht(CountryID) = ColumnNames.CountryID
				ht(PlayerID) = ColumnNames.PlayerID
				ht(PlayinSingle) = ColumnNames.PlayinSingle
				ht(PlayInDouble) = ColumnNames.PlayInDouble

            End If

            Return CType(ht(propertyName), String)

        End Function

        Shared Private ht As Hashtable = Nothing		
    End Class
#End Region	

#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ text properties; this is the only name set here that differs from the column
    ''' names, each value being the property name with an s_ prefix.
    ''' </summary>
    Public class StringPropertyNames
        
			Public Const CountryName As String = "s_CountryName"
			Public Const CountryCode As String = "s_CountryCode"
			Public Const Region As String = "s_Region"
			Public Const PlayerName As String = "s_PlayerName"
			Public Const TournamentID As String = "s_TournamentID"
			Public Const CountryID As String = "s_CountryID"
			Public Const PlayerID As String = "s_PlayerID"
			Public Const PlayinSingle As String = "s_PlayinSingle"
			Public Const PlayInDouble As String = "s_PlayInDouble"
    End Class
#End Region		

End Class
