' Maps rows of the SQLite query source "V_Rank_SelectTeamXD" onto an entity object of 18 columns,
' where each row pairs two players (ID, name, country ID and country name for each) with a rank
' date, points, an XDID and seven numeric ratings. Callers first register filter conditions
' through Where or aggregate columns through Aggregate, and both are added to the entity's Query.
' LoadAll then runs that query, and the row values are read back through the typed properties or
' their s_ text twins. The nested name classes give one fixed spelling for each column, and the
' Parameters class builds the typed SQLite parameters that each condition carries. The three
' command builders return Nothing.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Inherits loading, row storage and the Get/Set column helpers from SQLiteEntity. Every nested
''' helper class below uses the strings in ColumnNames to address columns, so a rename has to be
''' made there first.
''' </summary>
Public Class V_Rank_SelectTeamXD
    Inherits SQLiteEntity

	''' <summary>
	''' Created on the first read of Where and cleared by FlushData, so each flush starts a fresh
	''' set of cached where parameters.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	''' <summary>
	''' Has the same life cycle as _whereClause: built on the first read of Aggregate and set back
	''' to Nothing by FlushData.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing

	Public Sub New() 
		' QuerySource and MappingName are both set to the same name before any query can run, so
		' loads read from this source and rows are mapped under this name.
		MyBase.QuerySource = "V_Rank_SelectTeamXD"
		MyBase.MappingName = "V_Rank_SelectTeamXD"
	End Sub

	''' <summary>
	''' Adds nothing to the base behaviour; it only passes the call to SQLiteEntity.AddNew and stays
	''' overridable for subclasses.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	Public Overrides Sub FlushData()
		' Drops the cached clause objects before the base flush runs. Their cached parameters
		' belong to the old query, so a later Where or Aggregate read builds new ones instead of
		' handing back stale objects.
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

	Public Function LoadAll() As Boolean
		' Passes "AND" to Query.Load as the word that joins the where parameters already
		' registered through Where or TearOff. The Boolean result of the load is returned
		' unchanged.
		Return Me.Query.Load("AND")
	End Function

#Region "Parameters"
	''' <summary>
	''' Each property builds and returns a new SQLiteParameter on every read, so no parameter object
	''' is ever shared between two where or aggregate parameters. The name matches the column and
	''' the DbType matches the column's typed property.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property RankDate As SQLiteParameter
			Get
				' RankDate is typed DbType.String, which matches the String RankDate property, so
				' any comparison against it is done on text and not as a date.
				Return New SQLiteParameter("RankDate", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter("Point", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property XDID As SQLiteParameter
			Get
				' XDID and the other ID, point and rating columns use DbType.Int64, which matches
				' the Long type of their properties.
				Return New SQLiteParameter("XDID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Speed As SQLiteParameter
			Get
				Return New SQLiteParameter("Speed", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Stamina As SQLiteParameter
			Get
				Return New SQLiteParameter("Stamina", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Serve As SQLiteParameter
			Get
				Return New SQLiteParameter("Serve", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Warmup As SQLiteParameter
			Get
				Return New SQLiteParameter("Warmup", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Consistence As SQLiteParameter
			Get
				Return New SQLiteParameter("Consistence", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property NetShot As SQLiteParameter
			Get
				Return New SQLiteParameter("NetShot", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Defensive As SQLiteParameter
			Get
				Return New SQLiteParameter("Defensive", DbType.Int64)
			End Get
		End Property

	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' Holds the exact column spellings used for every Get/Set call and every where or aggregate
	''' parameter in this class. Each value currently equals its PropertyNames counterpart.
	''' </summary>
	Public class ColumnNames
		
		Public Const RankDate As String = "RankDate"
		Public Const Point As String = "Point"
		Public Const XDID As String = "XDID"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const NetShot As String = "NetShot"
		Public Const Defensive As String = "Defensive"

		''' <summary>
		''' Looks the column up in a shared Hashtable that is filled on the first call.
		''' ToPropertyName("Speed") returns "Speed". A name with no entry, such as "speed" (the
		''' default Hashtable key match is case-sensitive) or Nothing, returns Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is built only once per process. Later calls skip this block and go
			' straight to the lookup.
			If ht Is Nothing Then
		
				ht = new Hashtable
				
				ht(RankDate) = PropertyNames.RankDate
				ht(Point) = PropertyNames.Point
				ht(XDID) = PropertyNames.XDID
				ht(PlayerID1) = PropertyNames.PlayerID1
				ht(PlayerName1) = PropertyNames.PlayerName1
				ht(CountryID1) = PropertyNames.CountryID1
				ht(CountryName1) = PropertyNames.CountryName1
				ht(PlayerID2) = PropertyNames.PlayerID2
				ht(PlayerName2) = PropertyNames.PlayerName2
				ht(CountryID2) = PropertyNames.CountryID2
				ht(CountryName2) = PropertyNames.CountryName2
				ht(Speed) = PropertyNames.Speed
				ht(Stamina) = PropertyNames.Stamina
				ht(Serve) = PropertyNames.Serve
				ht(Warmup) = PropertyNames.Warmup
				ht(Consistence) = PropertyNames.Consistence
				ht(NetShot) = PropertyNames.NetShot
				ht(Defensive) = PropertyNames.Defensive

			End If
			' A missing key makes the Hashtable indexer return Nothing, and CType of Nothing to
			' String stays Nothing, so callers must check the result for Nothing.
			Return CType(ht(columnName), String)

		End Function


		''' <summary>
		''' Shared by every ToPropertyName call and kept apart from the table of the same name in
		''' PropertyNames, which maps in the other direction.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Holds the names of the typed properties of this class. ToColumnName turns them back into the
	''' column spellings in ColumnNames.
	''' </summary>
	Public class PropertyNames
		
		Public Const RankDate As String = "RankDate"
		Public Const Point As String = "Point"
		Public Const XDID As String = "XDID"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const NetShot As String = "NetShot"
		Public Const Defensive As String = "Defensive"

		''' <summary>
		''' Mirrors ToPropertyName, using its own lazily filled shared Hashtable that maps each
		''' property name to its column. An unknown or differently cased name yields Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
		
				ht = new Hashtable
				
				ht(RankDate) = ColumnNames.RankDate
				ht(Point) = ColumnNames.Point
				ht(XDID) = ColumnNames.XDID
				ht(PlayerID1) = ColumnNames.PlayerID1
				ht(PlayerName1) = ColumnNames.PlayerName1
				ht(CountryID1) = ColumnNames.CountryID1
				ht(CountryName1) = ColumnNames.CountryName1
				ht(PlayerID2) = ColumnNames.PlayerID2
				ht(PlayerName2) = ColumnNames.PlayerName2
				ht(CountryID2) = ColumnNames.CountryID2
				ht(CountryName2) = ColumnNames.CountryName2
				ht(Speed) = ColumnNames.Speed
				ht(Stamina) = ColumnNames.Stamina
				ht(Serve) = ColumnNames.Serve
				ht(Warmup) = ColumnNames.Warmup
				ht(Consistence) = ColumnNames.Consistence
				ht(NetShot) = ColumnNames.NetShot
				ht(Defensive) = ColumnNames.Defensive

			End If
			' Example: ToColumnName("CountryID2") finds the entry added above and returns
			' "CountryID2". ToColumnName("Rank") has no entry and returns Nothing.
			Return CType(ht(propertyName), String)

		End Function

			
		Shared Private ht As Hashtable = Nothing
	End Class
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Holds the names of the s_ text properties, each being the typed property name with the
	''' prefix "s_". These are the names to use when binding a column as text.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const RankDate As String = "s_RankDate"
		Public Const Point As String = "s_Point"
		Public Const XDID As String = "s_XDID"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const Speed As String = "s_Speed"
		Public Const Stamina As String = "s_Stamina"
		Public Const Serve As String = "s_Serve"
		Public Const Warmup As String = "s_Warmup"
		Public Const Consistence As String = "s_Consistence"
		Public Const NetShot As String = "s_NetShot"
		Public Const Defensive As String = "s_Defensive"

	End Class
#End Region		

#Region "Properties" 
	''' <summary>
	''' Each typed property reads and writes its column through the base helper for its type, always
	''' keyed by the ColumnNames constant, so the property and the column cannot drift apart.
	''' </summary>
	Public Overridable Property RankDate As String
		Get
			Return MyBase.GetString(ColumnNames.RankDate)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.RankDate, Value)
		End Set
	End Property

	''' <summary>
	''' Point is read with GetLong and written with SetLong, so any value set here is stored as a
	''' Long in the Point column.
	''' </summary>
	Public Overridable Property Point As Long
		Get
			Return MyBase.GetLong(ColumnNames.Point)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Point, Value)
		End Set
	End Property

	Public Overridable Property XDID As Long
		Get
			Return MyBase.GetLong(ColumnNames.XDID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.XDID, Value)
		End Set
	End Property

	Public Overridable Property PlayerID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID1, Value)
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

	Public Overridable Property CountryID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID1, Value)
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

	Public Overridable Property PlayerID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID2, Value)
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

	Public Overridable Property CountryID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID2, Value)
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

	Public Overridable Property NetShot As Long
		Get
			Return MyBase.GetLong(ColumnNames.NetShot)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.NetShot, Value)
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

#End Region  

#Region "String Properties" 
	''' <summary>
	''' Text form of RankDate. A null column reads as String.Empty, and assigning String.Empty sets
	''' the column back to null, so an empty string and null are treated as one state here.
	''' </summary>
	Public Overridable Property s_RankDate As String
		Get
			' The null test comes first so that GetStringAsString is called only on a column that
			' holds a value.
			If Me.IsColumnNull(ColumnNames.RankDate) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.RankDate)
			End If
		End Get
		Set(ByVal Value As String)
			' In Visual Basic, String = compares Nothing as equal to String.Empty, so assigning
			' either Nothing or "" takes this branch and nulls the column.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.RankDate)
			Else
				' Any non-empty text goes through SetStringAsString, and whatever that returns is
				' then stored through the typed RankDate property, so the final write uses
				' SetString.
				Me.RankDate = MyBase.SetStringAsString(ColumnNames.RankDate, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text form of the Long Point column. It follows the same rule: null reads as "", and "" or
	''' Nothing writes null.
	''' </summary>
	Public Overridable Property s_Point As String
		Get
			If Me.IsColumnNull(ColumnNames.Point) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.Point)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Point)
			Else
				' Example: s_Point = "42" passes "42" to SetLongAsString, and its result is then
				' assigned to Point, which writes the column with SetLong.
				Me.Point = MyBase.SetLongAsString(ColumnNames.Point, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same pattern for XDID: text is turned through SetLongAsString and written back through the
	''' Long XDID property.
	''' </summary>
	Public Overridable Property s_XDID As String
		Get
			If Me.IsColumnNull(ColumnNames.XDID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.XDID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.XDID)
			Else
				Me.XDID = MyBase.SetLongAsString(ColumnNames.XDID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' PlayerID1 and PlayerID2 both follow this pattern, and only the column constant differs, so a
	''' change to one should normally be made to both.
	''' </summary>
	Public Overridable Property s_PlayerID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				Me.PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Name columns use the String helpers (GetStringAsString/SetStringAsString), while the ID and
	''' rating columns use the Long helpers.
	''' </summary>
	Public Overridable Property s_PlayerName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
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
				Return MyBase.GetLongAsString(ColumnNames.CountryID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID1)
			Else
				Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, Value)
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
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName1)
			Else
				Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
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
				Return MyBase.GetLongAsString(ColumnNames.CountryID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID2)
			Else
				Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, Value)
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
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' The seven rating columns from Speed to Defensive share this shape. Reading a null rating
	''' gives "" rather than a number.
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

	Public Overridable Property s_NetShot As String
		Get
			If Me.IsColumnNull(ColumnNames.NetShot) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.NetShot)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.NetShot)
			Else
				Me.NetShot = MyBase.SetLongAsString(ColumnNames.NetShot, Value)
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

#End Region  

#Region "Where Clause"
    ''' <summary>
    ''' Builds equality filters on the owning entity's Query. A column's parameter is created on its
    ''' first read and then cached, until WhereClauseReset clears the caches and the query's where
    ''' list.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            ' The entity is held as a BusinessEntity, and every tear-off parameter reaches its
            ' Query through this field.
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Only one TearOffWhereParameter is created per clause. It is reused on later reads and
		''' never cleared, not even by WhereClauseReset.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffWhereParameter = Nothing
	
		''' <summary>
		''' Unlike the cached properties of WhereClause, every read here creates and registers a new
		''' parameter. Reading TearOff.Speed twice therefore adds two Speed conditions, which is how
		''' one column can be filtered twice in the same query.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				' The clause reference lets these properties reach the entity's Query through the
				' private _entity field of WhereClause, which Visual Basic allows from a nested
				' class.
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property RankDate() As WhereParameter
				Get
					' New parameters start with the Equal operand and the typed SQLiteParameter
					' for the column. Callers may change them through the returned object after it
					' has been registered.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.RankDate, Parameters.RankDate, WhereParameter.Operand.Equal)
					' Registration happens inside the getter, so just reading this property adds a
					' condition to the query, even if the returned object is never used.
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

			Public ReadOnly Property XDID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.XDID, Parameters.XDID, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property NetShot() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.NetShot, Parameters.NetShot, WhereParameter.Operand.Equal)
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


			''' <summary>
			''' Set once in the constructor and used by every property to find the entity's Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
		
		''' <summary>
		''' Cached counterpart of TearOff.RankDate: the first read registers one parameter and later
		''' reads return that same object without adding another.
		''' </summary>
		Public ReadOnly Property RankDate() As WhereParameter 
			Get
				' Example: reading Where.Speed twice registers one Speed parameter and returns it
				' both times, while reading Where.TearOff.Speed twice registers two separate ones.
				If _RankDate_W Is Nothing Then
					_RankDate_W = TearOff.RankDate
				End If
				Return _RankDate_W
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

		Public ReadOnly Property XDID() As WhereParameter 
			Get
				If _XDID_W Is Nothing Then
					_XDID_W = TearOff.XDID
				End If
				Return _XDID_W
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

		Public ReadOnly Property PlayerID2() As WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		Public ReadOnly Property NetShot() As WhereParameter 
			Get
				If _NetShot_W Is Nothing Then
					_NetShot_W = TearOff.NetShot
				End If
				Return _NetShot_W
			End Get
		End Property

		''' <summary>
		''' Works like the other cached properties: reading it once adds the Defensive condition to
		''' the query, and later reads return that same object.
		''' </summary>
		Public ReadOnly Property [Defensive]() As WhereParameter 
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		''' <summary>
		''' One cache slot per column. Nothing means the column has no parameter registered through
		''' the cached properties since the last reset.
		''' </summary>
		Private _RankDate_W As WhereParameter = Nothing
		Private _Point_W As WhereParameter = Nothing
		Private _XDID_W As WhereParameter = Nothing
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _CountryID1_W As WhereParameter = Nothing
		Private _CountryName1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing
		Private _CountryID2_W As WhereParameter = Nothing
		Private _CountryName2_W As WhereParameter = Nothing
		Private _Speed_W As WhereParameter = Nothing
		Private _Stamina_W As WhereParameter = Nothing
		Private _Serve_W As WhereParameter = Nothing
		Private _Warmup_W As WhereParameter = Nothing
		Private _Consistence_W As WhereParameter = Nothing
		Private _NetShot_W As WhereParameter = Nothing
		Private _Defensive_W As WhereParameter = Nothing

		''' <summary>
		''' Clears all 18 cached slots and then empties the query's where parameters, so a later
		''' read of a column registers a new parameter instead of returning one the query no longer
		''' holds.
		''' </summary>
		Public Sub WhereClauseReset()

		_RankDate_W = Nothing
		_Point_W = Nothing
		_XDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_PlayerID2_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_NetShot_W = Nothing
		_Defensive_W = Nothing
			' This flush also removes any parameters added through TearOff, since they live in the
			' same query list.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As BusinessEntity
    End Class	

	''' <summary>
	''' Lazily creates the WhereClause bound to this entity. The instance lasts until FlushData sets
	''' _whereClause to Nothing.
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
    ''' Follows the same cache-plus-tear-off design as WhereClause, but registers aggregate
    ''' parameters through AddAggregateParameter and clears them with FlushAggregateParameters.
    ''' </summary>
    Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' A single TearOffAggregateParameter is kept per clause, and AggregateClauseReset does not
		''' replace it.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffAggregateParameter = Nothing
	
		''' <summary>
		''' Each read creates and registers a new AggregateParameter. Reading the same column twice
		''' here therefore adds two aggregates for it.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
		Public ReadOnly Property RankDate() As AggregateParameter
			Get
				' Aggregate parameters are built from the column name and its typed SQLite
				' parameter only, with no operand, unlike the where parameters.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankDate, Parameters.RankDate)
				' As with the where tear-offs, just reading the property adds the aggregate to the
				' query.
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

		Public ReadOnly Property XDID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDID, Parameters.XDID)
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

		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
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

		Public ReadOnly Property NetShot() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.NetShot, Parameters.NetShot)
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


			Private _clause as AggregateClause
		End Class
		
		''' <summary>
		''' The first read registers an aggregate for RankDate through TearOff, and later reads
		''' return the cached object without adding another.
		''' </summary>
		Public ReadOnly Property RankDate() As AggregateParameter 
			Get
				If _RankDate_W Is Nothing Then
					_RankDate_W = TearOff.RankDate
				End If
				Return _RankDate_W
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

		Public ReadOnly Property XDID() As AggregateParameter 
			Get
				If _XDID_W Is Nothing Then
					_XDID_W = TearOff.XDID
				End If
				Return _XDID_W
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

		Public ReadOnly Property PlayerID2() As AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		Public ReadOnly Property NetShot() As AggregateParameter 
			Get
				If _NetShot_W Is Nothing Then
					_NetShot_W = TearOff.NetShot
				End If
				Return _NetShot_W
			End Get
		End Property

		Public ReadOnly Property [Defensive]() As AggregateParameter 
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		''' <summary>
		''' The cache slots mirror the WhereClause fields but hold AggregateParameter objects.
		''' Nothing means the column's aggregate has not been registered since the last reset.
		''' </summary>
		Private _RankDate_W As AggregateParameter = Nothing
		Private _Point_W As AggregateParameter = Nothing
		Private _XDID_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _CountryID1_W As AggregateParameter = Nothing
		Private _CountryName1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _CountryID2_W As AggregateParameter = Nothing
		Private _CountryName2_W As AggregateParameter = Nothing
		Private _Speed_W As AggregateParameter = Nothing
		Private _Stamina_W As AggregateParameter = Nothing
		Private _Serve_W As AggregateParameter = Nothing
		Private _Warmup_W As AggregateParameter = Nothing
		Private _Consistence_W As AggregateParameter = Nothing
		Private _NetShot_W As AggregateParameter = Nothing
		Private _Defensive_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears all 18 cached aggregate slots and then flushes every aggregate parameter from the
		''' query, including any added through TearOff.
		''' </summary>
		Public Sub AggregateClauseReset()

		_RankDate_W = Nothing
		_Point_W = Nothing
		_XDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_PlayerID2_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_NetShot_W = Nothing
		_Defensive_W = Nothing
			' This runs after the slots are cleared, so the cache and the query's aggregate list
			' end up empty together.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives every aggregate parameter built by this clause and its
		''' tear-off.
		''' </summary>
		Private _entity As BusinessEntity
	End Class	

	''' <summary>
	''' Lazily creates the AggregateClause bound to this entity. FlushData discards it so the next
	''' read starts clean.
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
	''' Returns Nothing, so this entity supplies no insert command of its own.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Return Nothing
		
	End Function

	''' <summary>
	''' Returns Nothing, so this entity supplies no update command of its own.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	   
		Return Nothing
		
	End Function
	
	''' <summary>
	''' Returns Nothing, so this entity supplies no delete command of its own. With insert and
	''' update also returning Nothing, it is used here only for loading and reading rows.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	   
		Return Nothing
		
	End Function
	
End Class
