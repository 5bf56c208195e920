' Wraps the V_WS source as a read-only dOOdads SQLite entity. Every column is exposed twice: once
' as a typed property read through GetLong or GetString, and once as an s_ string property that
' maps an empty string to a database null. Filters and aggregates are built through the lazily
' created Where and Aggregate objects, whose per-column properties create a parameter, queue it on
' the entity's Query and cache it; LoadAll then calls Load on that same Query. The insert, update
' and delete command builders each return Nothing, so no write command is produced here. FlushData
' drops both cached clause objects before the base flush, and ColumnNames and PropertyNames
' translate between the two naming schemes through lazily built hashtables.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Every data access goes through members inherited from SQLiteEntity. The only state this class
''' adds is the two cached clause objects declared further down.
''' </summary>
Public Class V_WS
	Inherits SQLiteEntity
	
	''' <summary>
	''' Both names are set to "V_WS" in the constructor, so they are in place before any load, where
	''' clause or aggregate is built against this entity.
	''' </summary>
	Public Sub New() 
    	Me.QuerySource = "V_WS"
    	Me.MappingName = "V_WS"
	End Sub

	''' <summary>
	''' Only forwards to the base AddNew. No column defaults are filled in here, so a new row's
	''' columns hold whatever the base leaves in them until the typed or s_ setters are used.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' The two clause fields are cleared before the base flush so that the next read of Where or
	''' Aggregate builds a new clause object with empty caches, instead of handing back parameters
	''' created for the data being discarded.
	''' </summary>
	Public Overrides Sub FlushData()
		' Dropping the reference does not call WhereClauseReset or AggregateClauseReset, so
		' FlushWhereParameters and FlushAggregateParameters are not invoked from here. What
		' happens to parameters already queued on Query is up to the base FlushData.
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		' Called last, so the base flush runs after both clause references are already gone.
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Returns the Boolean result of Query.Load, passing the conjunction "AND". Parameters queued
	''' through Where and Aggregate are held by this same Query object, so clear them with
	''' WhereClauseReset or AggregateClauseReset when earlier filters must not carry into this call,
	''' despite the method's name.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return MyBase.Query.Load("AND")
		
	End Function
	

	''' <summary>
	''' Typed columns read and write through the base GetLong and SetLong, keyed by the ColumnNames
	''' constant, so that constant must match the column name in the loaded data exactly. Thirteen
	''' columns use this Long pattern; Overridable lets a subclass intercept any single column.
	''' </summary>
	Public Overridable Property WSID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WSID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WSID, Value)
		End Set
	End Property

	''' <summary>
	''' Control is one of the six text columns and goes through GetString and SetString rather than
	''' the Long accessors. Its parameter in the Parameters class is likewise typed DbType.String.
	''' </summary>
	Public Overridable Property Control As String
		Get
			Return MyBase.GetString(ColumnNames.Control)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Control, Value)
		End Set
	End Property

	''' <summary>
	''' This property has no null check of its own, so reading a null Speed is left to the base
	''' GetLong. Use s_Speed or IsColumnNull when a null is possible.
	''' </summary>
	Public Overridable Property Speed As Long
		Get
			Return MyBase.GetLong(ColumnNames.Speed)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Speed, Value)
		End Set
	End Property

	Public Overridable Property Stamina As Long
		Get
			Return MyBase.GetLong(ColumnNames.Stamina)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Stamina, Value)
		End Set
	End Property

	Public Overridable Property Serve As Long
		Get
			Return MyBase.GetLong(ColumnNames.Serve)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Serve, Value)
		End Set
	End Property

	Public Overridable Property Warmup As Long
		Get
			Return MyBase.GetLong(ColumnNames.Warmup)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Warmup, Value)
		End Set
	End Property

	Public Overridable Property Consistence As Long
		Get
			Return MyBase.GetLong(ColumnNames.Consistence)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Consistence, Value)
		End Set
	End Property

	Public Overridable Property Netshot As Long
		Get
			Return MyBase.GetLong(ColumnNames.Netshot)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Netshot, Value)
		End Set
	End Property

	Public Overridable Property Defensive As Long
		Get
			Return MyBase.GetLong(ColumnNames.Defensive)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Defensive, Value)
		End Set
	End Property

	Public Overridable Property Performance As Long
		Get
			Return MyBase.GetLong(ColumnNames.Performance)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Performance, Value)
		End Set
	End Property

	''' <summary>
	''' PlayerID is a Long column, and its where and aggregate parameters are created with
	''' DbType.Int64 to match.
	''' </summary>
	Public Overridable Property PlayerID As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID, Value)
		End Set
	End Property

	''' <summary>
	''' PlayerName, Gender, Birthday, CountryName and CountryCode are the text columns besides
	''' Control. These accessors do no trimming, casing or validation.
	''' </summary>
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
	''' Birthday is stored and returned as a String. No date parsing or formatting happens here, so
	''' callers get the text as the base GetString yields it.
	''' </summary>
	Public Overridable Property Birthday As String
		Get
			Return MyBase.GetString(ColumnNames.Birthday)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Birthday, Value)
		End Set
	End Property

	''' <summary>
	''' Injure and Retire are plain Long columns. This class gives their values no meaning beyond
	''' reading and writing them.
	''' </summary>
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

	''' <summary>
	''' CountryID, CountryName and CountryCode are all columns of this same entity, so one load
	''' brings the country details with each row without a second query.
	''' </summary>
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
	''' String view of WSID for text input and binding. A database null reads as String.Empty
	''' instead of being converted; any other value comes from the base GetLongAsString.
	''' </summary>
	Public Overridable Property s_WSID As String
		Get
			' The null check comes first, so the string conversion is only requested when the
			' column holds a value.
			If Me.IsColumnNull(ColumnNames.WSID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WSID)
			End If
		End Get
		Set(ByVal Value As String)
			' String.Empty = value uses VB string comparison, which treats Nothing like an empty
			' string. Assigning either "" or Nothing therefore stores a database null rather than
			' attempting a conversion.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WSID)
			Else
				' Non-empty text is passed to SetLongAsString, and its result is written back
				' through the typed WSID setter, so the final store goes through SetLong. What
				' happens to text that is not a number is decided inside SetLongAsString.
				Me.WSID = MyBase.SetLongAsString(ColumnNames.WSID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text columns follow the same empty-means-null rule, so a genuine empty string cannot be
	''' stored through this property: setting s_Control to "" nulls the column.
	''' </summary>
	Public Overridable Property s_Control As String
		Get
			If Me.IsColumnNull(ColumnNames.Control) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Control)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Control)
			Else
				' The value from SetStringAsString is written back through Control, so the actual
				' store goes through SetString.
				Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Round trip example: s_Speed = "" makes IsColumnNull(Speed) true, and s_Speed then reads back
	''' as String.Empty. s_Speed = "7" stores through SetLongAsString and then Speed, and later
	''' reads go through GetLongAsString.
	''' </summary>
	Public Overridable Property s_Speed As String
		Get
			If Me.IsColumnNull(ColumnNames.Speed) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Speed)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Speed)
			Else
				Me.Speed = MyBase.SetLongAsString(ColumnNames.Speed, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Stamina As String
		Get
			If Me.IsColumnNull(ColumnNames.Stamina) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Stamina)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Stamina)
			Else
				Me.Stamina = MyBase.SetLongAsString(ColumnNames.Stamina, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Serve As String
		Get
			If Me.IsColumnNull(ColumnNames.Serve) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Serve)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Serve)
			Else
				Me.Serve = MyBase.SetLongAsString(ColumnNames.Serve, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Warmup As String
		Get
			If Me.IsColumnNull(ColumnNames.Warmup) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Warmup)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Warmup)
			Else
				Me.Warmup = MyBase.SetLongAsString(ColumnNames.Warmup, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' As in every s_ property, the same ColumnNames constant is passed to IsColumnNull, the
	''' AsString getter and the AsString setter. If they differed, a null test on one column would
	''' guard a read of another.
	''' </summary>
	Public Overridable Property s_Consistence As String
		Get
			If Me.IsColumnNull(ColumnNames.Consistence) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Consistence)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Consistence)
			Else
				Me.Consistence = MyBase.SetLongAsString(ColumnNames.Consistence, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Netshot As String
		Get
			If Me.IsColumnNull(ColumnNames.Netshot) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Netshot)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Netshot)
			Else
				Me.Netshot = MyBase.SetLongAsString(ColumnNames.Netshot, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Defensive As String
		Get
			If Me.IsColumnNull(ColumnNames.Defensive) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Defensive)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Defensive)
			Else
				Me.Defensive = MyBase.SetLongAsString(ColumnNames.Defensive, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Performance As String
		Get
			If Me.IsColumnNull(ColumnNames.Performance) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Performance)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Performance)
			Else
				Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' A null PlayerID reads as String.Empty because the IsColumnNull branch returns before
	''' GetLongAsString is reached.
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
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID)
			Else
				Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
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
			If String.Empty = value Then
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
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Gender)
			Else
				Me.Gender = MyBase.SetStringAsString(ColumnNames.Gender, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Because Birthday is a text column, the value passes through GetStringAsString and
	''' SetStringAsString with no date conversion in this class.
	''' </summary>
	Public Overridable Property s_Birthday As String
		Get
			If Me.IsColumnNull(ColumnNames.Birthday) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Birthday)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Birthday)
			Else
				Me.Birthday = MyBase.SetStringAsString(ColumnNames.Birthday, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Injure As String
		Get
			If Me.IsColumnNull(ColumnNames.Injure) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Injure)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Injure)
			Else
				Me.Injure = MyBase.SetLongAsString(ColumnNames.Injure, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Retire As String
		Get
			If Me.IsColumnNull(ColumnNames.Retire) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Retire)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Retire)
			Else
				Me.Retire = MyBase.SetLongAsString(ColumnNames.Retire, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' An empty CountryID string clears the column to null rather than to 0, so null and zero stay
	''' distinct through this property.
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
			If String.Empty = value Then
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
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName)
			Else
				Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' This is the last of the nineteen s_ properties. StringPropertyNames lists their names, so a
	''' new column needs an entry there as well as a property here.
	''' </summary>
	Public Overridable Property s_CountryCode As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode)
			Else
				Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
			End If
		End Set
	End Property


	''' <summary>
	''' Backing field for Where. It is Nothing until the first read and is set back to Nothing by
	''' FlushData.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	''' <summary>
	''' Lazily creates one WhereClause bound to this entity and returns that same instance on later
	''' reads. Its per-column caches therefore persist across calls until FlushData clears the
	''' field.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get		
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
			Return _whereClause
		End Get
	End Property
	

	''' <summary>
	''' Backing field for Aggregate, with the same lazy lifetime as _whereClause.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing
	''' <summary>
	''' Built lazily like Where. The AggregateClause it returns queues aggregate parameters on this
	''' entity's Query.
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
	''' Returns Nothing for the insert command. Together with the update and delete builders below,
	''' this leaves the entity with no write commands of its own.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As System.Data.IDbCommand
		
		Return Nothing

	End Function

	Protected Overrides Function GetUpdateCommand() As System.Data.IDbCommand
		
		Return Nothing

	End Function
	
	Protected Overrides Function GetDeleteCommand() As System.Data.IDbCommand
		
		Return Nothing

	End Function

	''' <summary>
	''' Factory for typed SQLite parameters, one per column. Every getter builds a new
	''' SQLiteParameter named by the ColumnNames constant, so no two where or aggregate parameters
	''' share a parameter object.
	''' </summary>
	Protected class Parameters 
		
		''' <summary>
		''' Long columns map to DbType.Int64, matching the 64-bit Long used by the typed properties.
		''' The DbType here must agree with the accessor pair the column uses.
		''' </summary>
		Public Shared ReadOnly Property WSID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WSID, DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' Text columns map to DbType.String, matching their GetString and SetString accessors.
		''' </summary>
		Public Shared ReadOnly Property Control As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Control, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Speed As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Speed, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Stamina As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Stamina, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Serve As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Serve, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Warmup As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Warmup, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Consistence As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Consistence, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Netshot As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Netshot, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Defensive As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Defensive, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Performance As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Performance, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Gender As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Gender, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Birthday As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Birthday, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Injure As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Injure, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Retire As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Retire, DbType.Int64)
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
    ''' Column-name constants used as the key for every base get, set and null call in this file.
    ''' Each value equals the matching property name.
    ''' </summary>
    Public class ColumnNames
		
		Public Const WSID As String = "WSID"
		Public Const Control As String = "Control"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const Gender As String = "Gender"
		Public Const Birthday As String = "Birthday"
		Public Const Injure As String = "Injure"
		Public Const Retire As String = "Retire"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"
	
		''' <summary>
		''' Lazily filled lookup shared by all callers of ToPropertyName. It stays Nothing until the
		''' first call.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
		
        ''' <summary>
        ''' Maps a column name to its property name. All nineteen entries map a name to the
        ''' identical string, so ToPropertyName("Speed") returns "Speed". Hashtable keys are
        ''' case-sensitive by default, so "speed" finds no entry and the function returns Nothing. A
        ''' Nothing argument makes the Hashtable indexer throw ArgumentNullException.
        ''' </summary>
        Public Shared Overloads Function ToPropertyName(ByVal columnName As String) As String

			' The table is filled on the first call; later calls only look up.
			If ht Is Nothing Then
			
                ht = New Hashtable
				
				' Inside ColumnNames the unqualified WSID resolves to ColumnNames.WSID, so the key
				' and value on each of these lines are the same constant.
				ht(WSID) = ColumnNames.WSID
				ht(Control) = ColumnNames.Control
				ht(Speed) = ColumnNames.Speed
				ht(Stamina) = ColumnNames.Stamina
				ht(Serve) = ColumnNames.Serve
				ht(Warmup) = ColumnNames.Warmup
				ht(Consistence) = ColumnNames.Consistence
				ht(Netshot) = ColumnNames.Netshot
				ht(Defensive) = ColumnNames.Defensive
				ht(Performance) = ColumnNames.Performance
				ht(PlayerID) = ColumnNames.PlayerID
				ht(PlayerName) = ColumnNames.PlayerName
				ht(Gender) = ColumnNames.Gender
				ht(Birthday) = ColumnNames.Birthday
				ht(Injure) = ColumnNames.Injure
				ht(Retire) = ColumnNames.Retire
				ht(CountryID) = ColumnNames.CountryID
				ht(CountryName) = ColumnNames.CountryName
				ht(CountryCode) = ColumnNames.CountryCode
			End If
			
			' A missing key yields Nothing from the Hashtable, and CType passes it through, so an
			' unknown name is reported only by the Nothing return.
			Return CType(ht(columnName), String)
			
		End Function
		
    End Class

	
    ''' <summary>
    ''' Property-name constants. Each one equals the matching column name, which is why both lookup
    ''' tables map every name to itself.
    ''' </summary>
    Public class PropertyNames
		
		Public Const WSID As String = "WSID"
		Public Const Control As String = "Control"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const Gender As String = "Gender"
		Public Const Birthday As String = "Birthday"
		Public Const Injure As String = "Injure"
		Public Const Retire As String = "Retire"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"
	
		''' <summary>
		''' A separate shared table from the one in ColumnNames, since each nested class declares
		''' its own ht.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
		
        ''' <summary>
        ''' Reverse of ToPropertyName: the keys are the PropertyNames constants and the values are
        ''' the ColumnNames constants. ToColumnName("CountryCode") returns "CountryCode", while an
        ''' unknown or differently cased name returns Nothing.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
                ht = New Hashtable
				
				' Unqualified names here resolve to the PropertyNames constants, while the values
				' are qualified to ColumnNames. If a property name ever differs from its column,
				' these lines are where the two must be paired.
				ht(WSID) = ColumnNames.WSID
				ht(Control) = ColumnNames.Control
				ht(Speed) = ColumnNames.Speed
				ht(Stamina) = ColumnNames.Stamina
				ht(Serve) = ColumnNames.Serve
				ht(Warmup) = ColumnNames.Warmup
				ht(Consistence) = ColumnNames.Consistence
				ht(Netshot) = ColumnNames.Netshot
				ht(Defensive) = ColumnNames.Defensive
				ht(Performance) = ColumnNames.Performance
				ht(PlayerID) = ColumnNames.PlayerID
				ht(PlayerName) = ColumnNames.PlayerName
				ht(Gender) = ColumnNames.Gender
				ht(Birthday) = ColumnNames.Birthday
				ht(Injure) = ColumnNames.Injure
				ht(Retire) = ColumnNames.Retire
				ht(CountryID) = ColumnNames.CountryID
				ht(CountryName) = ColumnNames.CountryName
				ht(CountryCode) = ColumnNames.CountryCode
			End If
			
			Return CType(ht(propertyName), String)
			
		End Function
				
    End Class

    
    ''' <summary>
    ''' Names of the s_ string properties, each being the column name with an "s_" prefix, for code
    ''' that refers to those properties by name.
    ''' </summary>
    Public class StringPropertyNames
		
		Public Const WSID As String = "s_WSID"
		Public Const Control As String = "s_Control"
		Public Const Speed As String = "s_Speed"
		Public Const Stamina As String = "s_Stamina"
		Public Const Serve As String = "s_Serve"
		Public Const Warmup As String = "s_Warmup"
		Public Const Consistence As String = "s_Consistence"
		Public Const Netshot As String = "s_Netshot"
		Public Const Defensive As String = "s_Defensive"
		Public Const Performance As String = "s_Performance"
		Public Const PlayerID As String = "s_PlayerID"
		Public Const PlayerName As String = "s_PlayerName"
		Public Const Gender As String = "s_Gender"
		Public Const Birthday As String = "s_Birthday"
		Public Const Injure As String = "s_Injure"
		Public Const Retire As String = "s_Retire"
		Public Const CountryID As String = "s_CountryID"
		Public Const CountryName As String = "s_CountryName"
		Public Const CountryCode As String = "s_CountryCode"
	
    End Class

		
    ''' <summary>
    ''' Builds equality filters on this entity's Query. Each column has a cached property that
    ''' queues one WhereParameter on its first read and returns that same object afterwards. TearOff
    ''' creates and queues a fresh parameter on every read, for when a column needs more than one
    ''' condition.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' Holds the entity as a BusinessEntity, and the tear-off reaches _entity.Query through
        ''' this field. The clause must therefore be created for the entity whose query it should
        ''' fill.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' The TearOffWhereParameter is created once per clause and reused. It holds no per-column
		''' state, so one instance serves every column.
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
		''' Reading any property here has a side effect: it constructs a parameter and adds it to
		''' the Query. Reading Where.TearOff.Speed twice therefore queues two separate Speed
		''' parameters, which is how two conditions on one column are expressed.
		''' </summary>
		Public class TearOffWhereParameter

			''' <summary>
			''' Keeps the owning clause so the getters can reach its private _entity, which a nested
			''' class in VB is allowed to read.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			''' <summary>
			''' Creates a new WSID parameter from the typed SQLiteParameter in Parameters, with
			''' Operand.Equal as its starting operand.
			''' </summary>
			Public ReadOnly Property WSID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WSID, Parameters.WSID, WhereParameter.Operand.Equal)
					' The parameter is queued before it is returned, so it stays part of the query
					' even if the caller discards the returned object.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Control() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Speed() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Speed, Parameters.Speed, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Stamina() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Stamina, Parameters.Stamina, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Serve() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Serve, Parameters.Serve, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Warmup() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Warmup, Parameters.Warmup, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Consistence() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Consistence, Parameters.Consistence, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Netshot() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Netshot, Parameters.Netshot, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Defensive() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Performance() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Performance, Parameters.Performance, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Each read gets a fresh Int64 parameter from Parameters.PlayerID, so two tear-off
			''' conditions on PlayerID never share a parameter object.
			''' </summary>
			Public ReadOnly Property PlayerID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Text columns get a String-typed parameter; the operand still starts as Equal.
			''' </summary>
			Public ReadOnly Property PlayerName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Gender() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender, Parameters.Gender, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Birthday() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday, Parameters.Birthday, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Injure() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure, Parameters.Injure, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Retire() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire, Parameters.Retire, WhereParameter.Operand.Equal)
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
			''' Link to the owning clause, set once in the constructor.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' Cached form of the tear-off. The first read goes through TearOff.WSID, which queues the
		''' parameter, and the result is stored in _WSID_W. Later reads return that same parameter
		''' and queue nothing more.
		''' </summary>
		Public ReadOnly Property WSID() As WhereParameter 
			Get
				' Without this Nothing check, every read of Where.WSID would queue another
				' parameter on the Query.
				If _WSID_W Is Nothing Then
					_WSID_W = TearOff.WSID
				End If
				Return _WSID_W
			End Get
		End Property

		Public ReadOnly Property Control() As WhereParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		''' <summary>
		''' Example: reading Where.Speed three times queues one parameter and returns it three
		''' times, while reading Where.TearOff.Speed three times queues three.
		''' </summary>
		Public ReadOnly Property Speed() As WhereParameter 
			Get
				If _Speed_W Is Nothing Then
					_Speed_W = TearOff.Speed
				End If
				Return _Speed_W
			End Get
		End Property

		Public ReadOnly Property Stamina() As WhereParameter 
			Get
				If _Stamina_W Is Nothing Then
					_Stamina_W = TearOff.Stamina
				End If
				Return _Stamina_W
			End Get
		End Property

		Public ReadOnly Property Serve() As WhereParameter 
			Get
				If _Serve_W Is Nothing Then
					_Serve_W = TearOff.Serve
				End If
				Return _Serve_W
			End Get
		End Property

		Public ReadOnly Property Warmup() As WhereParameter 
			Get
				If _Warmup_W Is Nothing Then
					_Warmup_W = TearOff.Warmup
				End If
				Return _Warmup_W
			End Get
		End Property

		Public ReadOnly Property Consistence() As WhereParameter 
			Get
				If _Consistence_W Is Nothing Then
					_Consistence_W = TearOff.Consistence
				End If
				Return _Consistence_W
			End Get
		End Property

		Public ReadOnly Property Netshot() As WhereParameter 
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
			End Get
		End Property

		Public ReadOnly Property Defensive() As WhereParameter 
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As WhereParameter 
			Get
				If _Performance_W Is Nothing Then
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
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

		Public ReadOnly Property Birthday() As WhereParameter 
			Get
				If _Birthday_W Is Nothing Then
					_Birthday_W = TearOff.Birthday
				End If
				Return _Birthday_W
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

		''' <summary>
		''' Last of the nineteen cached where properties. A new column needs a constant, a
		''' Parameters entry, a tear-off property, a cached property, a cache field and a line in
		''' WhereClauseReset.
		''' </summary>
		Public ReadOnly Property CountryCode() As WhereParameter 
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		''' <summary>
		''' Per-column caches for the properties above. Nothing means no parameter has been queued
		''' through the cached property for that column yet.
		''' </summary>
		Private _WSID_W As WhereParameter = Nothing
		Private _Control_W As WhereParameter = Nothing
		Private _Speed_W As WhereParameter = Nothing
		Private _Stamina_W As WhereParameter = Nothing
		Private _Serve_W As WhereParameter = Nothing
		Private _Warmup_W As WhereParameter = Nothing
		Private _Consistence_W As WhereParameter = Nothing
		Private _Netshot_W As WhereParameter = Nothing
		Private _Defensive_W As WhereParameter = Nothing
		Private _Performance_W As WhereParameter = Nothing
		Private _PlayerID_W As WhereParameter = Nothing
		Private _PlayerName_W As WhereParameter = Nothing
		Private _Gender_W As WhereParameter = Nothing
		Private _Birthday_W As WhereParameter = Nothing
		Private _Injure_W As WhereParameter = Nothing
		Private _Retire_W As WhereParameter = Nothing
		Private _CountryID_W As WhereParameter = Nothing
		Private _CountryName_W As WhereParameter = Nothing
		Private _CountryCode_W As WhereParameter = Nothing

		''' <summary>
		''' Clears every cached parameter, then asks the Query to flush its where parameters. The
		''' next cached read then creates and queues a new parameter instead of returning one made
		''' before the reset.
		''' </summary>
		Public Sub WhereClauseReset()

		_WSID_W = Nothing
		_Control_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_Gender_W = Nothing
		_Birthday_W = Nothing
		_Injure_W = Nothing
		_Retire_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			' This runs in the same call that empties the caches, so cache and Query are reset
			' together. A cache left filled would keep returning a parameter created before the
			' flush.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' Entity whose Query receives every parameter this clause or its tear-off creates.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Lazily created tear-off, reused for the clause's lifetime.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
    End Class	


    ''' <summary>
    ''' Counterpart of WhereClause for aggregates. It has the same cached and tear-off properties,
    ''' but they create AggregateParameter objects and queue them with AddAggregateParameter.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Stores the entity whose Query receives the aggregates; Aggregate passes the V_WS
        ''' instance itself.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Created once per clause and reused, like the where tear-off.
		''' </summary>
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
		''' As with the where tear-off, each read creates and queues a new AggregateParameter, so
		''' reading one column here twice queues two aggregates on it.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
		
		''' <summary>
		''' AggregateParameter is given the column name and the typed SQLiteParameter but no
		''' operand, unlike WhereParameter.
		''' </summary>
		Public ReadOnly Property WSID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSID, Parameters.WSID)
				' Queued on the Query before being returned, so the aggregate counts even if the
				' caller ignores the result.
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Control() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Speed() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Speed, Parameters.Speed)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Stamina() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stamina, Parameters.Stamina)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Serve() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Serve, Parameters.Serve)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Warmup() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Warmup, Parameters.Warmup)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Consistence() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Consistence, Parameters.Consistence)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Netshot() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Netshot, Parameters.Netshot)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Defensive() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Defensive, Parameters.Defensive)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Performance() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Performance, Parameters.Performance)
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

		''' <summary>
		''' Text columns can be queued for aggregates too, using a DbType.String parameter.
		''' </summary>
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
			''' Link to the owning aggregate clause, set once in the constructor.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' The first read queues through the tear-off and caches the result; later reads return the
		''' cached object without queuing again.
		''' </summary>
		Public ReadOnly Property WSID() As AggregateParameter 
			Get
				If _WSID_W Is Nothing Then
					_WSID_W = TearOff.WSID
				End If
				Return _WSID_W
			End Get
		End Property

		Public ReadOnly Property Control() As AggregateParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		Public ReadOnly Property Speed() As AggregateParameter 
			Get
				If _Speed_W Is Nothing Then
					_Speed_W = TearOff.Speed
				End If
				Return _Speed_W
			End Get
		End Property

		Public ReadOnly Property Stamina() As AggregateParameter 
			Get
				If _Stamina_W Is Nothing Then
					_Stamina_W = TearOff.Stamina
				End If
				Return _Stamina_W
			End Get
		End Property

		Public ReadOnly Property Serve() As AggregateParameter 
			Get
				If _Serve_W Is Nothing Then
					_Serve_W = TearOff.Serve
				End If
				Return _Serve_W
			End Get
		End Property

		Public ReadOnly Property Warmup() As AggregateParameter 
			Get
				If _Warmup_W Is Nothing Then
					_Warmup_W = TearOff.Warmup
				End If
				Return _Warmup_W
			End Get
		End Property

		Public ReadOnly Property Consistence() As AggregateParameter 
			Get
				If _Consistence_W Is Nothing Then
					_Consistence_W = TearOff.Consistence
				End If
				Return _Consistence_W
			End Get
		End Property

		Public ReadOnly Property Netshot() As AggregateParameter 
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
			End Get
		End Property

		Public ReadOnly Property Defensive() As AggregateParameter 
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As AggregateParameter 
			Get
				If _Performance_W Is Nothing Then
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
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
		''' Cached aggregate parameters per column. They use the same _W naming as WhereClause but
		''' hold AggregateParameter objects.
		''' </summary>
		Private _WSID_W As AggregateParameter = Nothing
		Private _Control_W As AggregateParameter = Nothing
		Private _Speed_W As AggregateParameter = Nothing
		Private _Stamina_W As AggregateParameter = Nothing
		Private _Serve_W As AggregateParameter = Nothing
		Private _Warmup_W As AggregateParameter = Nothing
		Private _Consistence_W As AggregateParameter = Nothing
		Private _Netshot_W As AggregateParameter = Nothing
		Private _Defensive_W As AggregateParameter = Nothing
		Private _Performance_W As AggregateParameter = Nothing
		Private _PlayerID_W As AggregateParameter = Nothing
		Private _PlayerName_W As AggregateParameter = Nothing
		Private _Gender_W As AggregateParameter = Nothing
		Private _Birthday_W As AggregateParameter = Nothing
		Private _Injure_W As AggregateParameter = Nothing
		Private _Retire_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing

		''' <summary>
		''' Empties the aggregate caches and asks the Query to flush its aggregate parameters,
		''' leaving where parameters untouched; WhereClauseReset is the matching call for filters.
		''' </summary>
		Public Sub AggregateClauseReset()

		_WSID_W = Nothing
		_Control_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_Gender_W = Nothing
		_Birthday_W = Nothing
		_Injure_W = Nothing
		_Retire_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			' Runs after the caches are cleared, so the cached properties and the Query are reset
			' in one call.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Entity whose Query receives every aggregate parameter this clause or its tear-off
		''' creates.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Lazily created aggregate tear-off, reused for the clause's lifetime.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter
    End Class	


End Class
