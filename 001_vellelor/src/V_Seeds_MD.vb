' Maps a SQLite source named V_Seeds_MD onto a dOOdads SQLiteEntity. Each row holds a seed, its
' tournament and event text, and two players with their country IDs, names and codes. Values go
' through the base class's column accessors, either as typed Long/String properties or as s_
' string properties that turn an empty string into a database null. Queries are built by reading
' columns on the lazily created Where and Aggregate clauses, which add parameters to the base
' Query before LoadAll or another base load runs it. FlushData drops both clause objects, and the
' three command factories return Nothing, so the class supplies no insert, update or delete
' statements of its own.
Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Each of the 15 columns appears in many places: the typed property, the s_ property, Parameters,
''' ColumnNames and its table, PropertyNames and its table, StringPropertyNames, and the field,
''' property, reset line and tear-off of both clause classes. Adding or renaming a column means
''' changing every one of them.
''' </summary>
Public Class V_Seeds_MD
    Inherits SQLiteEntity
	
	Public Sub New() 
	
		' QuerySource and MappingName are set to the same string, so renaming the underlying
		' source means changing both assignments.
		Me.QuerySource = "V_Seeds_MD"
		Me.MappingName = "V_Seeds_MD"
	
	End Sub

	'=================================================================
	'  	Public Overrides AddNew()
	'=================================================================
	Public Overrides Sub AddNew()
		MyBase.AddNew()
				
	End Sub
	
	Public Overrides Sub FlushData()
		' Clearing the cached clause objects before the base flush means the next Where or
		' Aggregate access builds a new clause with empty per-column caches, instead of returning
		' parameters made for the query that was just flushed.
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
		
	
	Public Function LoadAll() As Boolean
	
		' Returns whatever the base Query's Load reports; this method adds no parameters of its
		' own, so any conditions come only from what was registered through Where or Aggregate
		' beforehand.
		Return MyBase.Query.Load()
		
	End Function
	
	
	''' <summary>
	''' Typed properties read and write through the base accessors, keyed by the column name as a
	''' literal string; that string must match the ColumnNames constant of the same name, or the
	''' property and the query builders would refer to different columns.
	''' </summary>
	Public Overridable Property SeedID As Long
		Get
			Return MyBase.GetLong("SeedID")
		End Get
		Set
			MyBase.SetLong("SeedID", Value)
		End Set
	End Property

	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong("TournamentID")
		End Get
		Set
			MyBase.SetLong("TournamentID", Value)
		End Set
	End Property

	''' <summary>
	''' Events is a text column, so it uses GetString/SetString rather than the Long accessors used
	''' by the ID and number columns.
	''' </summary>
	Public Overridable Property Events As String
		Get
			Return MyBase.GetString("Events")
		End Get
		Set
			MyBase.SetString("Events", Value)
		End Set
	End Property

	''' <summary>
	''' ID is a column separate from SeedID, with its own accessors, parameter and clause entries;
	''' neither property is derived from the other.
	''' </summary>
	Public Overridable Property ID As Long
		Get
			Return MyBase.GetLong("ID")
		End Get
		Set
			MyBase.SetLong("ID", Value)
		End Set
	End Property

	Public Overridable Property SeedNo As Long
		Get
			Return MyBase.GetLong("SeedNo")
		End Get
		Set
			MyBase.SetLong("SeedNo", Value)
		End Set
	End Property

	''' <summary>
	''' Side one's player column is spelled PlayersID1, while side two's is PlayerID2, so neither
	''' name can be produced from the other by swapping the digit; keep each spelling exactly as
	''' written everywhere it appears.
	''' </summary>
	Public Overridable Property PlayersID1 As Long
		Get
			Return MyBase.GetLong("PlayersID1")
		End Get
		Set
			MyBase.SetLong("PlayersID1", Value)
		End Set
	End Property

	Public Overridable Property PlayerName1 As String
		Get
			Return MyBase.GetString("PlayerName1")
		End Get
		Set
			MyBase.SetString("PlayerName1", Value)
		End Set
	End Property

	Public Overridable Property CountryID1 As Long
		Get
			Return MyBase.GetLong("CountryID1")
		End Get
		Set
			MyBase.SetLong("CountryID1", Value)
		End Set
	End Property

	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString("CountryName1")
		End Get
		Set
			MyBase.SetString("CountryName1", Value)
		End Set
	End Property

	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString("CountryCode1")
		End Get
		Set
			MyBase.SetString("CountryCode1", Value)
		End Set
	End Property

	''' <summary>
	''' Matches the PlayerID2 spelling used in ColumnNames, Parameters and both clauses; see
	''' PlayersID1 for side one's different spelling.
	''' </summary>
	Public Overridable Property PlayerID2 As Long
		Get
			Return MyBase.GetLong("PlayerID2")
		End Get
		Set
			MyBase.SetLong("PlayerID2", Value)
		End Set
	End Property

	Public Overridable Property PlayerName2 As String
		Get
			Return MyBase.GetString("PlayerName2")
		End Get
		Set
			MyBase.SetString("PlayerName2", Value)
		End Set
	End Property

	Public Overridable Property CountryID2 As Long
		Get
			Return MyBase.GetLong("CountryID2")
		End Get
		Set
			MyBase.SetLong("CountryID2", Value)
		End Set
	End Property

	Public Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString("CountryName2")
		End Get
		Set
			MyBase.SetString("CountryName2", Value)
		End Set
	End Property

	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString("CountryCode2")
		End Get
		Set
			MyBase.SetString("CountryCode2", Value)
		End Set
	End Property


	''' <summary>
	''' String form of SeedID: a null column reads as String.Empty, and otherwise the base formats
	''' the stored Long as text.
	''' </summary>
	Public Overridable Property s_SeedID As String
		Get
			If Me.IsColumnNull("SeedID") Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString("SeedID")
			End If
		End Get
		Set
			' The empty string is the only input mapped to null, and null is the only state read
			' back as empty. For example, after s_SeedID = "" the column is null, and reading
			' s_SeedID returns "" again, so the round trip holds.
			If String.Empty = value Then
				Me.SetColumnNull("SeedID")
			Else
				' The text goes to SetLongAsString, and its return value is then written through
				' the Overridable SeedID property, so an override of SeedID also sees writes made
				' through s_SeedID.
				Me.SeedID = MyBase.SetLongAsString("SeedID", Value)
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
            ' The same null rule as s_SeedID: "" clears TournamentID to null, and any other text
            ' goes through SetLongAsString and then the typed setter.
            If String.Empty = Value Then
                Me.SetColumnNull("TournamentID")
            Else
                Me.TournamentID = MyBase.SetLongAsString("TournamentID", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Events As String
        Get
            If Me.IsColumnNull("Events") Then
                Return String.Empty
            Else
                ' Text columns use GetStringAsString rather than GetLongAsString; the null check
                ' above is what turns a database null into "".
                Return MyBase.GetStringAsString("Events")
            End If
        End Get
        Set(ByVal Value As String)
            ' For a text column this means an empty string can never be stored: assigning ""
            ' always writes null, and a null always reads back as "".
            If String.Empty = Value Then
                Me.SetColumnNull("Events")
            Else
                Me.Events = MyBase.SetStringAsString("Events", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_ID As String
        Get
            If Me.IsColumnNull("ID") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("ID")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("ID")
            Else
                Me.ID = MyBase.SetLongAsString("ID", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every Long-backed s_ property follows this same shape; only the column name and the typed
    ''' property it writes through differ.
    ''' </summary>
    Public Overridable Property s_SeedNo As String
        Get
            If Me.IsColumnNull("SeedNo") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("SeedNo")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("SeedNo")
            Else
                Me.SeedNo = MyBase.SetLongAsString("SeedNo", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The s_ form keeps the PlayersID1 spelling, so StringPropertyNames holds s_PlayersID1 for
    ''' side one but s_PlayerID2 for side two.
    ''' </summary>
    Public Overridable Property s_PlayersID1 As String
        Get
            If Me.IsColumnNull("PlayersID1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("PlayersID1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("PlayersID1")
            Else
                Me.PlayersID1 = MyBase.SetLongAsString("PlayersID1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerName1 As String
        Get
            If Me.IsColumnNull("PlayerName1") Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString("PlayerName1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("PlayerName1")
            Else
                Me.PlayerName1 = MyBase.SetStringAsString("PlayerName1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryID1 As String
        Get
            If Me.IsColumnNull("CountryID1") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("CountryID1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("CountryID1")
            Else
                Me.CountryID1 = MyBase.SetLongAsString("CountryID1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryName1 As String
        Get
            If Me.IsColumnNull("CountryName1") Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString("CountryName1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("CountryName1")
            Else
                Me.CountryName1 = MyBase.SetStringAsString("CountryName1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryCode1 As String
        Get
            If Me.IsColumnNull("CountryCode1") Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString("CountryCode1")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("CountryCode1")
            Else
                Me.CountryCode1 = MyBase.SetStringAsString("CountryCode1", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerID2 As String
        Get
            If Me.IsColumnNull("PlayerID2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("PlayerID2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("PlayerID2")
            Else
                Me.PlayerID2 = MyBase.SetLongAsString("PlayerID2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerName2 As String
        Get
            If Me.IsColumnNull("PlayerName2") Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString("PlayerName2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("PlayerName2")
            Else
                Me.PlayerName2 = MyBase.SetStringAsString("PlayerName2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryID2 As String
        Get
            If Me.IsColumnNull("CountryID2") Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString("CountryID2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("CountryID2")
            Else
                Me.CountryID2 = MyBase.SetLongAsString("CountryID2", Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryName2 As String
        Get
            If Me.IsColumnNull("CountryName2") Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString("CountryName2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("CountryName2")
            Else
                Me.CountryName2 = MyBase.SetStringAsString("CountryName2", Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the last of the s_ properties; a new column needs its own s_ property in this same
    ''' pattern to get the empty-to-null mapping.
    ''' </summary>
    Public Overridable Property s_CountryCode2 As String
        Get
            If Me.IsColumnNull("CountryCode2") Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString("CountryCode2")
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull("CountryCode2")
            Else
                Me.CountryCode2 = MyBase.SetStringAsString("CountryCode2", Value)
            End If
        End Set
    End Property


	''' <summary>
	''' Nothing until Where is first read and again after FlushData; keeping it between reads lets
	''' repeated Where.X calls reuse the parameters already cached in the clause.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                ' The clause is bound to this entity, so every parameter it creates is added to
                ' this entity's Query and to no other.
                _whereClause = New WhereClause(Me)
            End If

            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Nothing until Aggregate is first read and again after FlushData, following the same lifetime
    ''' as _whereClause.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                ' Bound to this entity, so aggregate parameters land on this entity's Query.
                _aggregateClause = New AggregateClause(Me)
            End If

            Return _aggregateClause
        End Get
    End Property

	Protected Overrides Function GetInsertCommand() As IDbCommand
    	' Returns Nothing, so the entity supplies no insert command of its own.
    	Return Nothing
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		' Returns Nothing, so the entity supplies no update command of its own.
		Return Nothing
	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		' Returns Nothing, so the entity supplies no delete command of its own.
		Return Nothing
	End Function

    ''' <summary>
    ''' Each property builds a new SQLiteParameter on every read, named after its column and typed
    ''' Int64 for Long columns or String for text columns. Because no instance is shared, two where
    ''' or aggregate parameters on the same column each get their own parameter object.
    ''' </summary>
    Protected class Parameters 
	
		Public Shared ReadOnly Property SeedID As SQLiteParameter
			Get
				Return New SQLiteParameter("SeedID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("TournamentID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				' Text columns map to DbType.String, matching the GetString/SetString accessors
				' used by their properties.
				Return New SQLiteParameter("Events", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter("ID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property SeedNo As SQLiteParameter
			Get
				Return New SQLiteParameter("SeedNo", DbType.Int64)
			End Get
		End Property
		
		''' <summary>
		''' Named PlayersID1 to match the column, unlike PlayerID2 further down.
		''' </summary>
		Public Shared ReadOnly Property PlayersID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayersID1", DbType.Int64)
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
		
		Public Shared ReadOnly Property CountryCode1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode1", DbType.String)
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
		
		''' <summary>
		''' The DbType chosen here has to agree with the accessor kind of the property; a new column
		''' needs an entry here as well as in ColumnNames.
		''' </summary>
		Public Shared ReadOnly Property CountryCode2 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryCode2", DbType.String)
			End Get
		End Property
		

	End Class
	
    ''' <summary>
    ''' Constants for the 15 column names; each equals the name of its typed property, which is why
    ''' ToPropertyName maps every key to itself.
    ''' </summary>
    Public Class ColumnNames
		
		
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"
		Public Const PlayersID1 As String = "PlayersID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"

		Shared Public Function ToPropertyName(columnName As String) As String

			' The table is built on the first call, kept in the shared field ht, and reused by
			' every later call.
			If ht Is Nothing then
			
				ht = new Hashtable
				
				' Inside ColumnNames, SeedID names the constant, so key and value are the same
				' string here and on each line below.
				ht(SeedID) = ColumnNames.SeedID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(Events) = ColumnNames.Events
				ht(ID) = ColumnNames.ID
				ht(SeedNo) = ColumnNames.SeedNo
				ht(PlayersID1) = ColumnNames.PlayersID1
				ht(PlayerName1) = ColumnNames.PlayerName1
				ht(CountryID1) = ColumnNames.CountryID1
				ht(CountryName1) = ColumnNames.CountryName1
				ht(CountryCode1) = ColumnNames.CountryCode1
				ht(PlayerID2) = ColumnNames.PlayerID2
				ht(PlayerName2) = ColumnNames.PlayerName2
				ht(CountryID2) = ColumnNames.CountryID2
				ht(CountryName2) = ColumnNames.CountryName2
				ht(CountryCode2) = ColumnNames.CountryCode2

			End If
			
			' A name not in the table gives Nothing from the Hashtable, and CType passes that
			' through, so unknown names return Nothing rather than throwing. The default Hashtable
			' comparer is case-sensitive for strings, so "seedid" also returns Nothing.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared by all callers; it stays Nothing until the first ToPropertyName call fills it.
		''' </summary>
		Shared Private  ht As Hashtable = Nothing		
	End Class

    ''' <summary>
    ''' Constants for the 15 property names, the mirror of ColumnNames; since property and column
    ''' names are identical, ToColumnName returns its argument for any known name.
    ''' </summary>
    Public class PropertyNames
	
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"
		Public Const PlayersID1 As String = "PlayersID1"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"

		Shared Public Function ToColumnName(propertyName As String) As String

			If ht Is Nothing then
			
				ht = new Hashtable
				
				' Key and value are both the PropertyNames constant, so each entry maps a name to
				' itself, just as in ColumnNames.
				ht(SeedID) = PropertyNames.SeedID
				ht(TournamentID) = PropertyNames.TournamentID
				ht(Events) = PropertyNames.Events
				ht(ID) = PropertyNames.ID
				ht(SeedNo) = PropertyNames.SeedNo
				ht(PlayersID1) = PropertyNames.PlayersID1
				ht(PlayerName1) = PropertyNames.PlayerName1
				ht(CountryID1) = PropertyNames.CountryID1
				ht(CountryName1) = PropertyNames.CountryName1
				ht(CountryCode1) = PropertyNames.CountryCode1
				ht(PlayerID2) = PropertyNames.PlayerID2
				ht(PlayerName2) = PropertyNames.PlayerName2
				ht(CountryID2) = PropertyNames.CountryID2
				ht(CountryName2) = PropertyNames.CountryName2
				ht(CountryCode2) = PropertyNames.CountryCode2

			End If
			
			' Same rule as ToPropertyName: an unknown or differently cased name returns Nothing.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' This table is separate from ColumnNames.ht and is built on the first ToColumnName call.
		''' </summary>
		Shared Private  ht As Hashtable = Nothing
		
	End Class

    ''' <summary>
    ''' Names of the s_ string properties, each being the property name with an s_ prefix; this
    ''' class has only constants and no lookup method.
    ''' </summary>
    Public Class StringPropertyNames
		
		Public Const SeedID As String = "s_SeedID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const SeedNo As String = "s_SeedNo"
		Public Const PlayersID1 As String = "s_PlayersID1"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"

	End Class
	

	''' <summary>
	''' Caches one WhereParameter per column. The first read of a column property creates it through
	''' TearOff, which also adds it to the entity's Query, and later reads return the cached one.
	''' </summary>
	Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' One tear-off per clause, made on first use and kept for the clause's lifetime;
		''' WhereClauseReset does not clear it.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' For example, reading Where.SeedID twice returns the same parameter, which was added to
		''' the Query once. To give a column two conditions, use Where.TearOff.SeedID, which adds a
		''' new parameter on every read.
		''' </summary>
		Public ReadOnly Property SeedID() As WhereParameter 
			Get
				If _SeedID_W Is Nothing Then
					_SeedID_W = TearOff.SeedID
				End If
				Return _SeedID_W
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

		Public ReadOnly Property SeedNo() As WhereParameter 
			Get
				If _SeedNo_W Is Nothing Then
					_SeedNo_W = TearOff.SeedNo
				End If
				Return _SeedNo_W
			End Get
		End Property

		Public ReadOnly Property PlayersID1() As WhereParameter 
			Get
				If _PlayersID1_W Is Nothing Then
					_PlayersID1_W = TearOff.PlayersID1
				End If
				Return _PlayersID1_W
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

		Public ReadOnly Property CountryCode2() As WhereParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property

			
		''' <summary>
		''' Each field is Nothing until its property is first read, and again after
		''' WhereClauseReset.
		''' </summary>
		Private _SeedID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_W As WhereParameter = Nothing
		Private _SeedNo_W As WhereParameter = Nothing
		Private _PlayersID1_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _CountryID1_W As WhereParameter = Nothing
		Private _CountryName1_W As WhereParameter = Nothing
		Private _CountryCode1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing
		Private _CountryID2_W As WhereParameter = Nothing
		Private _CountryName2_W As WhereParameter = Nothing
		Private _CountryCode2_W As WhereParameter = Nothing

		''' <summary>
		''' Resets both halves of the state: the cached per-column fields here and the where
		''' parameters already on the entity's Query.
		''' </summary>
		Public Sub WhereClauseReset()


			_SeedID_W = Nothing
			_TournamentID_W = Nothing
			_Events_W = Nothing
			_ID_W = Nothing
			_SeedNo_W = Nothing
			_PlayersID1_W = Nothing
			_PlayerName1_W = Nothing
			_CountryID1_W = Nothing
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_PlayerID2_W = Nothing
			_PlayerName2_W = Nothing
			_CountryID2_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
				' Flushing the Query as well keeps the two in step. With only the fields cleared,
				' the old parameters would stay on the Query, and the next Where.X read would add
				' a second one for the same column.
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives the parameters. The nested tear-off reads it as
		''' _clause._entity, which VB allows from a nested class even though the field is private.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter

		''' <summary>
		''' An uncached factory: each property read builds a WhereParameter from the column name and
		''' a fresh SQLiteParameter, then adds it to the Query.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property SeedID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedID, Parameters.SeedID)
					' The Query is changed inside the getter, so merely reading this property adds
					' a where parameter, even if the returned object is discarded.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID)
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

			Public ReadOnly Property SeedNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedNo, Parameters.SeedNo)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayersID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayersID1, Parameters.PlayersID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As WhereParameter
				Get
					' Each tear-off property follows this same three-step shape; only the
					' ColumnNames constant and the Parameters entry change.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' The clause this tear-off was created for; through it the tear-off reaches that
			''' clause's entity.
			''' </summary>
			Private _clause as WhereClause
		End Class
	End Class
	
	''' <summary>
	''' Uses the same caching scheme as WhereClause, but its parameters go to the Query's aggregate
	''' list through AddAggregateParameter.
	''' </summary>
	Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' One aggregate tear-off per clause, created on first use; AggregateClauseReset leaves it
		''' in place.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' The first read creates and adds an AggregateParameter for SeedID; later reads return
		''' that same object without adding another.
		''' </summary>
		Public ReadOnly Property SeedID() As AggregateParameter 
			Get
				If _SeedID_W Is Nothing Then
					_SeedID_W = TearOff.SeedID
				End If
				Return _SeedID_W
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

		Public ReadOnly Property SeedNo() As AggregateParameter 
			Get
				If _SeedNo_W Is Nothing Then
					_SeedNo_W = TearOff.SeedNo
				End If
				Return _SeedNo_W
			End Get
		End Property

		Public ReadOnly Property PlayersID1() As AggregateParameter 
			Get
				If _PlayersID1_W Is Nothing Then
					_PlayersID1_W = TearOff.PlayersID1
				End If
				Return _PlayersID1_W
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

		Public ReadOnly Property CountryCode2() As AggregateParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property


		''' <summary>
		''' These fields share the _W suffix with WhereClause's fields, but they hold
		''' AggregateParameter values and are unrelated to them.
		''' </summary>
		Private _SeedID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_W As AggregateParameter = Nothing
		Private _SeedNo_W As AggregateParameter = Nothing
		Private _PlayersID1_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _CountryID1_W As AggregateParameter = Nothing
		Private _CountryName1_W As AggregateParameter = Nothing
		Private _CountryCode1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _CountryID2_W As AggregateParameter = Nothing
		Private _CountryName2_W As AggregateParameter = Nothing
		Private _CountryCode2_W As AggregateParameter = Nothing

		''' <summary>
		''' Empties the per-column cache here and then the matching list on the Query, so the next
		''' read of a column starts a new aggregate parameter.
		''' </summary>
		Public Sub AggregateClauseReset()

		_SeedID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_SeedNo_W = Nothing
		_PlayersID1_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_PlayerID2_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
			' Only aggregate parameters are flushed; where parameters registered through
			' WhereClause stay on the Query.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter

		''' <summary>
		''' Like the where tear-off, this builds and adds a new AggregateParameter on every property
		''' read, with no caching.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
		Public ReadOnly Property SeedID() As AggregateParameter
			Get
				' The local is named where but holds an AggregateParameter, built from the column
				' name and a new parameter from Parameters.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedID, Parameters.SeedID)
				' Each read adds another entry; for example, reading TearOff.SeedID twice leaves
				' two SeedID aggregate parameters on the Query.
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

		Public ReadOnly Property SeedNo() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedNo, Parameters.SeedNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayersID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayersID1, Parameters.PlayersID1)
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

		''' <summary>
		''' The last of the aggregate tear-offs; a new column needs an entry here, a cached
		''' property, a field and a reset line in AggregateClause.
		''' </summary>
		Public ReadOnly Property CountryCode2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' The aggregate clause this tear-off belongs to; its private _entity is reached
			''' through this reference.
			''' </summary>
			Private _clause as AggregateClause
		End Class
	End Class
	
End Class
