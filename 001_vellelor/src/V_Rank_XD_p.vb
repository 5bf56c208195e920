' Maps the SQLite source V_Rank_XD_p onto a dOOdads entity with twelve columns, each read and
' written as a string. Typed properties read and write the current row by column name through the
' base class. The s_ properties add one rule on top: an empty string and a null column stand for
' each other. Where and Aggregate lazily build clause objects that register parameters on the
' entity's Query, and LoadAll then runs that query. ColumnNames, PropertyNames and
' StringPropertyNames hold the names each layer uses, and two lookup functions translate between
' the first two.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Row storage, the Query object and the GetString, SetString, IsColumnNull and SetColumnNull
''' accessors used throughout all come from the SQLiteEntity base chain.
''' </summary>
Public Class V_Rank_XD_p
	Inherits SQLiteEntity

	''' <summary>
	''' Both names are set here, so every instance targets V_Rank_XD_p before any query is built or
	''' loaded.
	''' </summary>
	Public Sub New() 
		Me.QuerySource = "V_Rank_XD_p"
		Me.MappingName = "V_Rank_XD_p"
	End Sub

	''' <summary>
	''' Adds no column defaults, so a new row holds exactly what the base AddNew gives it.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()

	End Sub

	''' <summary>
	''' Both cached clauses are cleared before the base flush. The next Where or Aggregate read then
	''' builds a new clause with empty per-column caches instead of returning objects cached before
	''' the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' Passes the string "AND" to the query's Load and returns its Boolean result. Nothing here
	''' flushes parameters first, so any Where or Aggregate parameters added earlier are still on
	''' Query when Load runs.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return MyBase.Query.Load("AND")
	
	End Function


#Region "Parameters"
	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, named after the column and typed
	''' DbType.String. Two reads never hand back the same parameter object.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property XDID As SQLiteParameter
			Get
				Return New SQLiteParameter("XDID", DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' The parameter name is "Point" with a capital P, while ColumnNames.Point is lower case.
		''' The where and aggregate parameters below pair these two spellings.
		''' </summary>
		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter("Point", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID1", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID2", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName1", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID1", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName1", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode1", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName2", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID2", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName2", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode2", DbType.String)
			End Get
		End Property
		

	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' Column names as passed to the base accessors, that is, the keys the row's values are stored
	''' under.
	''' </summary>
	Public class ColumnNames
		
		Public Const XDID As String = "XDID"
		''' <summary>
		''' Lower case, unlike PropertyNames.Point and Parameters.Point. Every Point accessor goes
		''' through this constant, so the value is read and written under "point".
		''' </summary>
		Public Const Point As String = "point"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"


		''' <summary>
		''' Fills the shared table on first call, then looks the argument up. Hashtable keys compare
		''' case-sensitively by default, so ToPropertyName("point") returns "Point" but
		''' ToPropertyName("Point") returns Nothing. Any other unknown name also returns Nothing,
		''' while passing Nothing makes the Hashtable indexer throw.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is Shared, so it is filled once and then reused by every later call in the
			' process.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(XDID) = V_Rank_XD_p.PropertyNames.XDID
				ht(Point) = V_Rank_XD_p.PropertyNames.Point
				ht(PlayerID1) = V_Rank_XD_p.PropertyNames.PlayerID1
				ht(PlayerID2) = V_Rank_XD_p.PropertyNames.PlayerID2
				ht(PlayerName1) = V_Rank_XD_p.PropertyNames.PlayerName1
				ht(CountryID1) = V_Rank_XD_p.PropertyNames.CountryID1
				ht(CountryName1) = V_Rank_XD_p.PropertyNames.CountryName1
				ht(CountryCode1) = V_Rank_XD_p.PropertyNames.CountryCode1
				ht(PlayerName2) = V_Rank_XD_p.PropertyNames.PlayerName2
				ht(CountryID2) = V_Rank_XD_p.PropertyNames.CountryID2
				ht(CountryName2) = V_Rank_XD_p.PropertyNames.CountryName2
				ht(CountryCode2) = V_Rank_XD_p.PropertyNames.CountryCode2

			End If
			
			' A key that is missing yields Nothing from the Hashtable, and CType passes that
			' through as a Nothing string rather than raising an error.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Cache for column-to-property lookups, kept apart from the ht field in PropertyNames.
		''' </summary>
		Shared private ht As Hashtable = Nothing		
		
	End Class
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Names of the typed properties on this class, which are the keys ToColumnName accepts.
	''' </summary>
	Public class PropertyNames
		
		Public Const XDID As String = "XDID"
		Public Const Point As String = "Point"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"


		''' <summary>
		''' The inverse of ToPropertyName. ToColumnName("Point") returns "point", and each of the
		''' other eleven names maps to the identical string. Unknown names return Nothing, and a
		''' Nothing argument throws, exactly as in the other lookup.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(XDID) = V_Rank_XD_p.ColumnNames.XDID
				ht(Point) = V_Rank_XD_p.ColumnNames.Point
				ht(PlayerID1) = V_Rank_XD_p.ColumnNames.PlayerID1
				ht(PlayerID2) = V_Rank_XD_p.ColumnNames.PlayerID2
				ht(PlayerName1) = V_Rank_XD_p.ColumnNames.PlayerName1
				ht(CountryID1) = V_Rank_XD_p.ColumnNames.CountryID1
				ht(CountryName1) = V_Rank_XD_p.ColumnNames.CountryName1
				ht(CountryCode1) = V_Rank_XD_p.ColumnNames.CountryCode1
				ht(PlayerName2) = V_Rank_XD_p.ColumnNames.PlayerName2
				ht(CountryID2) = V_Rank_XD_p.ColumnNames.CountryID2
				ht(CountryName2) = V_Rank_XD_p.ColumnNames.CountryName2
				ht(CountryCode2) = V_Rank_XD_p.ColumnNames.CountryCode2

			End If
			
			' The same CType pass-through applies, so a property name that is not in the table
			' comes back as Nothing.
			Return CType(ht(propertyName), String)
			
		End Function
		
		Shared private ht As Hashtable = Nothing		
		
	End Class
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ properties, each formed by putting "s_" in front of the property name.
	''' Unlike the other two name classes, this one has no lookup function.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const XDID As String = "s_XDID"
		Public Const Point As String = "s_Point"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"


	End Class
#End Region		
	
#Region "Properties" 
	''' <summary>
	''' Each typed property reads or writes the current row's column through the base GetString and
	''' SetString, keyed by the ColumnNames constant. Null handling is left entirely to those base
	''' calls.
	''' </summary>
	Public Overridable Property XDID As String
		Get
			Return MyBase.GetString(ColumnNames.XDID)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.XDID, Value)
		End Set
	End Property

	''' <summary>
	''' Stored under the lower-case column "point", even though the property is spelled Point.
	''' </summary>
	Public Overridable Property Point As String
		Get
			Return MyBase.GetString(ColumnNames.Point)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Point, Value)
		End Set
	End Property

	''' <summary>
	''' The player, country ID, country name and country code properties that follow repeat this
	''' pattern, each with its own column constant.
	''' </summary>
	Public Overridable Property PlayerID1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerID1, Value)
		End Set
	End Property

	Public Overridable Property PlayerID2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerID2, Value)
		End Set
	End Property

	Public Overridable Property PlayerName1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1, Value)
		End Set
	End Property

	Public Overridable Property CountryID1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID1, Value)
		End Set
	End Property

	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1, Value)
		End Set
	End Property

	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1, Value)
		End Set
	End Property

	Public Overridable Property PlayerName2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2, Value)
		End Set
	End Property

	Public Overridable Property CountryID2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID2, Value)
		End Set
	End Property

	Public Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2, Value)
		End Set
	End Property

	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2, Value)
		End Set
	End Property


#End Region  
	
#Region "String Properties" 

	''' <summary>
	''' Null and empty are folded together. A null column reads as String.Empty, and assigning
	''' String.Empty sets the column to null instead of storing an empty string. Any other value
	''' goes through SetStringAsString, and its result is assigned back through the Overridable XDID
	''' property, so an override of XDID also sees the write.
	''' </summary>
	Public Overridable Property s_XDID As String
		Get
			If Me.IsColumnNull(ColumnNames.XDID) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.XDID)
			End If
		End Get
		Set(ByVal Value As String)
			' VB string equality treats Nothing as equal to an empty string, so assigning Nothing
			' also takes this null branch. Both "" and Nothing end up as a null column that reads
			' back as String.Empty.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.XDID)
			Else
				Me.XDID = MyBase.SetStringAsString(ColumnNames.XDID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same folding as s_XDID, with the null check and both accessors using the lower-case column
	''' "point".
	''' </summary>
	Public Overridable Property s_Point As String
		Get
			If Me.IsColumnNull(ColumnNames.Point) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Point)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Point)
			Else
				Me.Point = MyBase.SetStringAsString(ColumnNames.Point, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' From here on, each s_ property repeats the s_XDID logic for its own column. Reading an s_
	''' property therefore never returns Nothing, only a value or String.Empty.
	''' </summary>
	Public Overridable Property s_PlayerID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				Me.PlayerID1 = MyBase.SetStringAsString(ColumnNames.PlayerID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				Me.PlayerID2 = MyBase.SetStringAsString(ColumnNames.PlayerID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1)
			Else
				Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1)
			Else
				Me.CountryID1 = MyBase.SetStringAsString(ColumnNames.CountryID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName1)
			Else
				Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode1)
			Else
				Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' The second player's name follows the same rule, so clearing it with "" leaves the column
	''' null rather than empty.
	''' </summary>
	Public Overridable Property s_PlayerName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2)
			Else
				Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2)
			Else
				Me.CountryID2 = MyBase.SetStringAsString(ColumnNames.CountryID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' The last of the twelve, with the same rule. A value that reads back as String.Empty can be
	''' either a stored empty string or a null column.
	''' </summary>
	Public Overridable Property s_CountryCode2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode2)
			Else
				Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
		End Set
	End Property


#End Region  

#Region "Where Clause"
    ''' <summary>
    ''' Creates at most one WhereClause per entity and keeps it until FlushData sets the field back
    ''' to Nothing.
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
''' Adds equality filters in two ways. TearOff adds a new parameter on every read, while the cached
''' column properties add one per column until WhereClauseReset is called.
''' </summary>
Public class WhereClause

    ''' <summary>
    ''' The entity is held only as BusinessEntity, so the clause reaches it solely through its
    ''' Query.
    ''' </summary>
    Public Sub New(ByVal entity As BusinessEntity)
        Me._entity = entity
    End Sub
	
	''' <summary>
	''' Built once per clause. The tear-off holds no parameters itself, only the back-reference, so
	''' caching it just avoids repeated allocation.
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
	''' Reading any property here has a side effect. It builds a WhereParameter for that column with
	''' the Equal operand and the matching Parameters entry, passes it to the entity's Query, then
	''' returns it. Reading the same property twice adds two parameters for that column.
	''' </summary>
	Public class TearOffWhereParameter

		Public Sub New(ByVal clause As WhereClause)
			Me._clause = clause
		End Sub
	
	
		Public ReadOnly Property XDID() As WhereParameter
			Get
				' Pairs the stored column name from ColumnNames with a freshly built, string-typed
				' SQLiteParameter from Parameters.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.XDID, Parameters.XDID, WhereParameter.Operand.Equal)
				' The parameter goes to Query before it is returned, so a caller that reads the
				' property but never uses the result has still added it.
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As WhereParameter
			Get
				' Column "point" is paired with a parameter named "Point", so the two names differ
				' only in case.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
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

		Public ReadOnly Property CountryName1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2, WhereParameter.Operand.Equal)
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

		Public ReadOnly Property CountryName2() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property


		''' <summary>
		''' Back-reference to the owning clause, used to reach its private _entity. A nested class
		''' may read that field.
		''' </summary>
		Private _clause as WhereClause
	End Class
	#End Region	

	''' <summary>
	''' Returns the same WhereParameter on every read until WhereClauseReset, so reading Where.XDID
	''' twice registers one filter, not two. Use TearOff.XDID to add a second filter on the same
	''' column.
	''' </summary>
	Public ReadOnly Property XDID() As WhereParameter 
		Get
			If _XDID_W Is Nothing Then
				_XDID_W = TearOff.XDID
			End If
			Return _XDID_W
		End Get
	End Property

	''' <summary>
	''' Cached like XDID. The first read registers the "point" column parameter, and later reads
	''' only return it.
	''' </summary>
	Public ReadOnly Property Point() As WhereParameter 
		Get
			If _Point_W Is Nothing Then
				_Point_W = TearOff.Point
			End If
			Return _Point_W
		End Get
	End Property

	Public ReadOnly Property PlayerID1() As WhereParameter 
		Get
			If _PlayerID1_W Is Nothing Then
				_PlayerID1_W = TearOff.PlayerID1
			End If
			Return _PlayerID1_W
		End Get
	End Property

	Public ReadOnly Property PlayerID2() As WhereParameter 
		Get
			If _PlayerID2_W Is Nothing Then
				_PlayerID2_W = TearOff.PlayerID2
			End If
			Return _PlayerID2_W
		End Get
	End Property

	Public ReadOnly Property PlayerName1() As WhereParameter 
		Get
			If _PlayerName1_W Is Nothing Then
				_PlayerName1_W = TearOff.PlayerName1
			End If
			Return _PlayerName1_W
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

	Public ReadOnly Property CountryName1() As WhereParameter 
		Get
			If _CountryName1_W Is Nothing Then
				_CountryName1_W = TearOff.CountryName1
			End If
			Return _CountryName1_W
		End Get
	End Property

	Public ReadOnly Property CountryCode1() As WhereParameter 
		Get
			If _CountryCode1_W Is Nothing Then
				_CountryCode1_W = TearOff.CountryCode1
			End If
			Return _CountryCode1_W
		End Get
	End Property

	Public ReadOnly Property PlayerName2() As WhereParameter 
		Get
			If _PlayerName2_W Is Nothing Then
				_PlayerName2_W = TearOff.PlayerName2
			End If
			Return _PlayerName2_W
		End Get
	End Property

	''' <summary>
	''' Cached per column like the others above. Resetting clears this cache together with all the
	''' rest.
	''' </summary>
	Public ReadOnly Property CountryID2() As WhereParameter 
		Get
			If _CountryID2_W Is Nothing Then
				_CountryID2_W = TearOff.CountryID2
			End If
			Return _CountryID2_W
		End Get
	End Property

	Public ReadOnly Property CountryName2() As WhereParameter 
		Get
			If _CountryName2_W Is Nothing Then
				_CountryName2_W = TearOff.CountryName2
			End If
			Return _CountryName2_W
		End Get
	End Property

	Public ReadOnly Property CountryCode2() As WhereParameter 
		Get
			If _CountryCode2_W Is Nothing Then
				_CountryCode2_W = TearOff.CountryCode2
			End If
			Return _CountryCode2_W
		End Get
	End Property

	''' <summary>
	''' One cache field per column. Nothing means the next read of that property goes through
	''' TearOff and registers a new parameter.
	''' </summary>
	Private _XDID_W As WhereParameter = Nothing
	Private _Point_W As WhereParameter = Nothing
	Private _PlayerID1_W As WhereParameter = Nothing
	Private _PlayerID2_W As WhereParameter = Nothing
	Private _PlayerName1_W As WhereParameter = Nothing
	Private _CountryID1_W As WhereParameter = Nothing
	Private _CountryName1_W As WhereParameter = Nothing
	Private _CountryCode1_W As WhereParameter = Nothing
	Private _PlayerName2_W As WhereParameter = Nothing
	Private _CountryID2_W As WhereParameter = Nothing
	Private _CountryName2_W As WhereParameter = Nothing
	Private _CountryCode2_W As WhereParameter = Nothing

	''' <summary>
	''' Clears all twelve cached parameters and flushes the Query's where parameters in one call.
	''' The TearOff object is kept, since it holds no parameters of its own.
	''' </summary>
	Public Sub WhereClauseReset()

	_XDID_W = Nothing
	_Point_W = Nothing
	_PlayerID1_W = Nothing
	_PlayerID2_W = Nothing
	_PlayerName1_W = Nothing
	_CountryID1_W = Nothing
	_CountryName1_W = Nothing
	_CountryCode1_W = Nothing
	_PlayerName2_W = Nothing
	_CountryID2_W = Nothing
	_CountryName2_W = Nothing
	_CountryCode2_W = Nothing
		' Runs after the fields are cleared, so once this returns, the cache and the Query's where
		' parameters have both been emptied by this method.
		_entity.Query.FlushWhereParameters()

	End Sub
	
	Private _entity As BusinessEntity
	Private _tearOff As TearOffWhereParameter
End Class	


#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Creates at most one AggregateClause per entity and keeps it until FlushData sets the field
    ''' back to Nothing.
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
''' Mirrors WhereClause for aggregate parameters. TearOff adds a new parameter on each read, while
''' the column properties cache one per column until AggregateClauseReset.
''' </summary>
Public class AggregateClause

    Public Sub New(ByVal entity As BusinessEntity)
        Me._entity = entity
    End Sub
	
	''' <summary>
	''' Built once per clause and reused. Like the where tear-off, it holds only the back-reference.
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
	''' Each read builds an AggregateParameter from the column name and a fresh Parameters entry,
	''' with no operand, and passes it to the Query's AddAggregateParameter before returning it. Two
	''' reads add two parameters.
	''' </summary>
	Public class TearOffAggregateParameter

		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
	
	
		Public ReadOnly Property XDID() As AggregateParameter
			Get
				' The local is named where, but it holds an AggregateParameter, not a filter.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDID, Parameters.XDID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As AggregateParameter
			Get
				' As in the where tear-off, column "point" is paired with the parameter named
				' "Point".
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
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

		Public ReadOnly Property CountryName1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1, Parameters.CountryName1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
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

		Public ReadOnly Property CountryName2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2, Parameters.CountryName2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


		''' <summary>
		''' Back-reference used to reach the owning AggregateClause's private _entity.
		''' </summary>
		Private _clause as AggregateClause
	End Class
	#End Region	

	''' <summary>
	''' Returns the same AggregateParameter on every read until AggregateClauseReset, so reading
	''' Aggregate.XDID twice registers one aggregate.
	''' </summary>
	Public ReadOnly Property XDID() As AggregateParameter 
		Get
			If _XDID_W Is Nothing Then
				_XDID_W = TearOff.XDID
			End If
			Return _XDID_W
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

	Public ReadOnly Property PlayerID1() As AggregateParameter 
		Get
			If _PlayerID1_W Is Nothing Then
				_PlayerID1_W = TearOff.PlayerID1
			End If
			Return _PlayerID1_W
		End Get
	End Property

	Public ReadOnly Property PlayerID2() As AggregateParameter 
		Get
			If _PlayerID2_W Is Nothing Then
				_PlayerID2_W = TearOff.PlayerID2
			End If
			Return _PlayerID2_W
		End Get
	End Property

	Public ReadOnly Property PlayerName1() As AggregateParameter 
		Get
			If _PlayerName1_W Is Nothing Then
				_PlayerName1_W = TearOff.PlayerName1
			End If
			Return _PlayerName1_W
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

	Public ReadOnly Property CountryName1() As AggregateParameter 
		Get
			If _CountryName1_W Is Nothing Then
				_CountryName1_W = TearOff.CountryName1
			End If
			Return _CountryName1_W
		End Get
	End Property

	Public ReadOnly Property CountryCode1() As AggregateParameter 
		Get
			If _CountryCode1_W Is Nothing Then
				_CountryCode1_W = TearOff.CountryCode1
			End If
			Return _CountryCode1_W
		End Get
	End Property

	Public ReadOnly Property PlayerName2() As AggregateParameter 
		Get
			If _PlayerName2_W Is Nothing Then
				_PlayerName2_W = TearOff.PlayerName2
			End If
			Return _PlayerName2_W
		End Get
	End Property

	''' <summary>
	''' Cached like the rest. Only the first read after a reset adds a parameter to the Query.
	''' </summary>
	Public ReadOnly Property CountryID2() As AggregateParameter 
		Get
			If _CountryID2_W Is Nothing Then
				_CountryID2_W = TearOff.CountryID2
			End If
			Return _CountryID2_W
		End Get
	End Property

	Public ReadOnly Property CountryName2() As AggregateParameter 
		Get
			If _CountryName2_W Is Nothing Then
				_CountryName2_W = TearOff.CountryName2
			End If
			Return _CountryName2_W
		End Get
	End Property

	Public ReadOnly Property CountryCode2() As AggregateParameter 
		Get
			If _CountryCode2_W Is Nothing Then
				_CountryCode2_W = TearOff.CountryCode2
			End If
			Return _CountryCode2_W
		End Get
	End Property

	''' <summary>
	''' Kept separate from the where cache fields of the same names, so resetting one clause leaves
	''' the other untouched.
	''' </summary>
	Private _XDID_W As AggregateParameter = Nothing
	Private _Point_W As AggregateParameter = Nothing
	Private _PlayerID1_W As AggregateParameter = Nothing
	Private _PlayerID2_W As AggregateParameter = Nothing
	Private _PlayerName1_W As AggregateParameter = Nothing
	Private _CountryID1_W As AggregateParameter = Nothing
	Private _CountryName1_W As AggregateParameter = Nothing
	Private _CountryCode1_W As AggregateParameter = Nothing
	Private _PlayerName2_W As AggregateParameter = Nothing
	Private _CountryID2_W As AggregateParameter = Nothing
	Private _CountryName2_W As AggregateParameter = Nothing
	Private _CountryCode2_W As AggregateParameter = Nothing

	''' <summary>
	''' Clears the twelve cached aggregate parameters, then flushes the Query's aggregate
	''' parameters. Where parameters are not touched here.
	''' </summary>
	Public Sub AggregateClauseReset()

	_XDID_W = Nothing
	_Point_W = Nothing
	_PlayerID1_W = Nothing
	_PlayerID2_W = Nothing
	_PlayerName1_W = Nothing
	_CountryID1_W = Nothing
	_CountryName1_W = Nothing
	_CountryCode1_W = Nothing
	_PlayerName2_W = Nothing
	_CountryID2_W = Nothing
	_CountryName2_W = Nothing
	_CountryCode2_W = Nothing
		_entity.Query.FlushAggregateParameters()

	End Sub
	
	Private _entity As BusinessEntity
	Private _tearOff As TearOffAggregateParameter
End Class	


#End Region	

	''' <summary>
	''' Returns Nothing, so this class supplies no insert command. The update and delete commands
	''' below do the same.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		return nothing
		
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		return nothing
	
	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		return nothing
		
	End Function		
	
End Class
