' Maps the rows of the V_TeamKnockOut SQLite source onto a dOOdads entity, exposing each of its
' seventeen columns both as a typed property and as an "s_" string wrapper that turns a null
' column into an empty string. Data comes in through LoadAll or through filters built with Where
' and Aggregate. Each named property on those clause objects creates one parameter, registers it
' with the base Query and caches it, while the TearOff objects create and register a new parameter
' on every access. The insert, update and delete command builders all return Nothing, so this
' class supplies no SQL for writing. FlushData drops both cached clause objects, and the two Reset
' methods clear the caches together with the matching parameter lists on the Query.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Entity for the V_TeamKnockOut source, with eight Long columns and nine String columns. All reads
''' and writes go through the SQLiteEntity base, addressed by the names held in ColumnNames.
''' </summary>
Public Class V_TeamKnockOut
	Inherits SQLiteEntity
	''' <summary>
	''' Both the query source and the mapping name are set to the same name, so queries read from
	''' the object they map to. Nothing else is set up here; the Where and Aggregate clause objects
	''' are built lazily on first access.
	''' </summary>
	Public Sub New() 
		Me.QuerySource = "V_TeamKnockOut"
		Me.MappingName = "V_TeamKnockOut"
	End Sub

	'=================================================================
	'  	Public Overrides Sub AddNew()
	'=================================================================
	'
	'=================================================================
	Public Overrides Sub AddNew()
		' Only the base AddNew runs; this class gives no column a default value on a new row.
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' Drops the lazily built clause objects before the base flush, so the next access to Where or
	''' Aggregate builds new ones with empty caches and never hands back parameter objects that were
	''' registered before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		' Setting this to Nothing is what makes the Where property build a new WhereClause on its
		' next read.
		Me._whereClause = nothing
		' The same applies to Aggregate, which checks this field for Nothing.
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Loads rows through the base Query and returns the Boolean that Query.Load reports. Any where
	''' parameters that were registered through Where or a TearOff before this call are joined by
	''' the conjunction passed here.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		' "AND" is the conjunction handed to Query.Load for combining registered where parameters,
		' so two filters such as Stage and TournamentID must both match.
		Return MyBase.Query.Load("AND")
	
	End Function
	
	''' <summary>
	''' Typed accessor for a Long column, read and written by column name through GetLong and
	''' SetLong on the base. To tell a null column apart from a value, check IsColumnNull first or
	''' use s_MatchID, which does that check before calling GetLong.
	''' </summary>
	Public Overridable Property MatchID As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.MatchID, Value)
		End Set
	End Property
	
	''' <summary>
	''' Same Long pattern as MatchID, keyed by the TournamentID column name.
	''' </summary>
	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property
	
	''' <summary>
	''' Typed accessor for a String column through GetString and SetString. The s_GroupName wrapper
	''' is the route that maps an empty string to a null column.
	''' </summary>
	Public Overridable Property GroupName As String
		Get
			Return MyBase.GetString(ColumnNames.GroupName)
		End Get
		Set
			MyBase.SetString(ColumnNames.GroupName, Value)
		End Set
	End Property
	
	''' <summary>
	''' String column accessor; s_Stage gives the null-safe string form.
	''' </summary>
	Public Overridable Property Stage As String
		Get
			Return MyBase.GetString(ColumnNames.Stage)
		End Get
		Set
			MyBase.SetString(ColumnNames.Stage, Value)
		End Set
	End Property
	
	''' <summary>
	''' Long column accessor, keyed by the MatchNo column name.
	''' </summary>
	Public Overridable Property MatchNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchNo)
		End Get
		Set
			MyBase.SetLong(ColumnNames.MatchNo, Value)
		End Set
	End Property
	
	Public Overridable Property CountryID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID1, Value)
		End Set
	End Property
	
	Public Overridable Property CountryID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID2, Value)
		End Set
	End Property
	
	''' <summary>
	''' Long column accessor for the first score column; CountryID2Score is its counterpart for the
	''' second pair of columns.
	''' </summary>
	Public Overridable Property CountryID1Score As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1Score)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID1Score, Value)
		End Set
	End Property
	
	Public Overridable Property CountryID2Score As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2Score)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID2Score, Value)
		End Set
	End Property
	
	''' <summary>
	''' Long column accessor; like every typed property it is Overridable, and the s_ wrapper writes
	''' through it, so an override also sees values set as strings.
	''' </summary>
	Public Overridable Property WinCountryID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinCountryID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.WinCountryID, Value)
		End Set
	End Property
	
	''' <summary>
	''' String column accessor; s_PlayType is the null-safe string form.
	''' </summary>
	Public Overridable Property PlayType As String
		Get
			Return MyBase.GetString(ColumnNames.PlayType)
		End Get
		Set
			MyBase.SetString(ColumnNames.PlayType, Value)
		End Set
	End Property
	
	''' <summary>
	''' The name, code and region columns come in a set suffixed 1 and a set suffixed 2, matching
	''' CountryID1 and CountryID2. All six are String columns.
	''' </summary>
	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryName1, Value)
		End Set
	End Property
	
	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryCode1, Value)
		End Set
	End Property
	
	Public Overridable Property Region1 As String
		Get
			Return MyBase.GetString(ColumnNames.Region1)
		End Get
		Set
			MyBase.SetString(ColumnNames.Region1, Value)
		End Set
	End Property
	
	Public Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryName2, Value)
		End Set
	End Property
	
	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryCode2, Value)
		End Set
	End Property
	
	Public Overridable Property Region2 As String
		Get
			Return MyBase.GetString(ColumnNames.Region2)
		End Get
		Set
			MyBase.SetString(ColumnNames.Region2, Value)
		End Set
	End Property
	
	


	''' <summary>
	''' Returns Nothing, so this class builds no insert command of its own.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
	End Function
		
	''' <summary>
	''' Returns Nothing, so this class builds no update command of its own.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
	End Function
	
	''' <summary>
	''' Returns Nothing, so this class builds no delete command of its own.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function	
		
	''' <summary>
	''' Factory for the SQLite parameters used by the where and aggregate tear-offs. Each getter
	''' builds a new SQLiteParameter on every call, named after the column constant and typed Int64
	''' for the Long columns and String for the text columns. Because a new object is returned each
	''' time, two where parameters on the same column never share one parameter instance.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				' Int64 here matches the Long type that the MatchID property reads with GetLong.
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property GroupName As SQLiteParameter
			Get
				' DbType.String matches the String type of the GroupName property.
				Return New SQLiteParameter(ColumnNames.GroupName, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Stage As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Stage, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1Score As SQLiteParameter
			Get
				' Score columns are typed Int64 like the ID columns, in line with their Long
				' properties.
				Return New SQLiteParameter(ColumnNames.CountryID1Score, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2Score, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property WinCountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinCountryID, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayType, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Region1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Region1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Region2 As SQLiteParameter
			Get
				' Last of the seventeen factories; a new column needs an entry here as well as in
				' ColumnNames, PropertyNames and StringPropertyNames.
				Return New SQLiteParameter(ColumnNames.Region2, DbType.String)
			End Get
		End Property
		
	
	End Class
	
	
	''' <summary>
	''' Column-name constants used as the keys for every base Get/Set call, every SQLiteParameter
	''' name and every where or aggregate parameter. Each value here is identical to the matching
	''' property name.
	''' </summary>
	Public class ColumnNames
		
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
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const Region1 As String = "Region1"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const Region2 As String = "Region2"
	
		''' <summary>
		''' Maps a column name to its property name using a Hashtable built on the first call and
		''' kept in the shared field ht. Since every column name equals its property name,
		''' ToPropertyName("Stage") returns "Stage". A name that is not a key gives Nothing from the
		''' Hashtable and so Nothing from CStr, and the lookup is case-sensitive, so "stage" also
		''' returns Nothing.
		''' </summary>
		Public Shared Function ToPropertyName(columnName As String) As String
			' The table is filled only once, on the first call. After that the If is skipped and
			' the same shared instance is used by every caller of ToPropertyName.
			If ht Is Nothing Then
				ht = new Hashtable
				ht(MatchID) = MatchID
				ht(TournamentID) = TournamentID
				ht(GroupName) = GroupName
				ht(Stage) = Stage
				ht(MatchNo) = MatchNo
				ht(CountryID1) = CountryID1
				ht(CountryID2) = CountryID2
				ht(CountryID1Score) = CountryID1Score
				ht(CountryID2Score) = CountryID2Score
				ht(WinCountryID) = WinCountryID
				ht(PlayType) = PlayType
				ht(CountryName1) = CountryName1
				ht(CountryCode1) = CountryCode1
				ht(Region1) = Region1
				ht(CountryName2) = CountryName2
				ht(CountryCode2) = CountryCode2
				ht(Region2) = Region2
			End If
			' A Nothing columnName makes the Hashtable indexer throw ArgumentNullException instead
			' of returning Nothing.
			Return CStr(ht(columnName))
		End Function
		
		''' <summary>
		''' Shared cache for ToPropertyName. It stays Nothing until the first call, which fills it
		''' with all seventeen entries.
		''' </summary>
		Private Shared ht As Hashtable = Nothing
		
	End Class
	
	''' <summary>
	''' Property-name constants, the reverse side of ColumnNames. Each value happens to equal its
	''' column name, but ToColumnName maps through the ColumnNames constants, so a column rename
	''' only needs that side changed.
	''' </summary>
	Public class PropertyNames
		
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
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const Region1 As String = "Region1"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const Region2 As String = "Region2"
	
		''' <summary>
		''' Maps a property name to its column name through a Hashtable built on the first call. For
		''' example, ToColumnName("WinCountryID") returns ColumnNames.WinCountryID, which is
		''' "WinCountryID". Unknown or differently cased names return Nothing, and a Nothing
		''' argument throws from the Hashtable indexer.
		''' </summary>
		Public Shared Function ToColumnName(propertyName As String) As String
			If ht Is Nothing Then
				ht = new Hashtable
				ht(MatchID) = ColumnNames.MatchID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(GroupName) = ColumnNames.GroupName
				ht(Stage) = ColumnNames.Stage
				ht(MatchNo) = ColumnNames.MatchNo
				ht(CountryID1) = ColumnNames.CountryID1
				ht(CountryID2) = ColumnNames.CountryID2
				ht(CountryID1Score) = ColumnNames.CountryID1Score
				ht(CountryID2Score) = ColumnNames.CountryID2Score
				ht(WinCountryID) = ColumnNames.WinCountryID
				ht(PlayType) = ColumnNames.PlayType
				ht(CountryName1) = ColumnNames.CountryName1
				ht(CountryCode1) = ColumnNames.CountryCode1
				ht(Region1) = ColumnNames.Region1
				ht(CountryName2) = ColumnNames.CountryName2
				ht(CountryCode2) = ColumnNames.CountryCode2
				ht(Region2) = ColumnNames.Region2
			End If
			' CStr turns the Object stored in the Hashtable back into a String; for a missing key
			' the stored value is Nothing, so Nothing is returned.
			Return CStr(ht(propertyName))
		End Function
		
		''' <summary>
		''' This field is separate from the ht in ColumnNames even though it has the same name,
		''' because each nested class has its own shared field.
		''' </summary>
		Private Shared ht As Hashtable = Nothing
		
	End Class	
	
	''' <summary>
	''' Names of the "s_" string wrapper properties below, each formed as "s_" plus the property
	''' name, for code that binds to the text form of a column by name.
	''' </summary>
	Public class StringPropertyNames
		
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
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const Region1 As String = "s_Region1"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"
		Public Const Region2 As String = "s_Region2"
	
	End Class
	
	
	#Region "String Properties"
	
		''' <summary>
		''' String form of MatchID: a null column reads as String.Empty, and an empty string writes
		''' a null column. For example, setting "42" stores the Long converted from "42", reading
		''' then returns the text from GetLongAsString, and setting "" marks the column null so the
		''' next read gives String.Empty.
		''' </summary>
		Public Overridable Property s_MatchID As String
			Get
				' The null check comes first so that GetLongAsString is never asked to read a null
				' column.
				If Me.IsColumnNull(ColumnNames.MatchID) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.MatchID)	
			End Get
			Set
				' VB's = operator treats a Nothing string as equal to String.Empty, so assigning
				' Nothing also makes the column null.
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.MatchID)
				Else
					' SetLongAsString converts the text, and its result is assigned through the
					' typed MatchID setter instead of being stored directly. An override of
					' MatchID therefore also runs for string input.
					Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)					
				End If	
			End Set
		End Property
		
		''' <summary>
		''' Same null-to-empty pattern as s_MatchID, over the TournamentID Long column.
		''' </summary>
		Public Overridable Property s_TournamentID As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.TournamentID)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)					
				End If	
			End Set
		End Property
		
		''' <summary>
		''' String-column version of the wrapper: GetStringAsString and SetStringAsString take the
		''' place of the Long conversions. A stored empty string cannot be told apart from null when
		''' read here, and writing "" always stores null, so "" never reaches the column through
		''' this path.
		''' </summary>
		Public Overridable Property s_GroupName As String
			Get
				If Me.IsColumnNull(ColumnNames.GroupName) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.GroupName)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.GroupName)
				Else
					' The value from SetStringAsString is routed through the typed GroupName
					' setter, in the same way as the Long wrappers.
					Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, Value)					
				End If	
			End Set
		End Property
		
		Public Overridable Property s_Stage As String
			Get
				If Me.IsColumnNull(ColumnNames.Stage) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Stage)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.Stage)
				Else
					Me.Stage = MyBase.SetStringAsString(ColumnNames.Stage, Value)					
				End If	
			End Set
		End Property
		
		''' <summary>
		''' Long wrapper for MatchNo; empty string in, null column out, and the reverse on read.
		''' </summary>
		Public Overridable Property s_MatchNo As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchNo) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.MatchNo)	
			End Get
			Set
				If String.Empty = Value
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
				End If
				Return MyBase.GetLongAsString(ColumnNames.CountryID1)	
			End Get
			Set
				If String.Empty = Value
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
				End If
				Return MyBase.GetLongAsString(ColumnNames.CountryID2)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.CountryID2)
				Else
					Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, Value)					
				End If	
			End Set
		End Property
		
		''' <summary>
		''' Long wrapper for the first score column. Setting "" clears the score to null, which is
		''' different from setting "0", and that difference shows on read as "" versus the text of
		''' the number.
		''' </summary>
		Public Overridable Property s_CountryID1Score As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1Score) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.CountryID1Score)	
			End Get
			Set
				If String.Empty = Value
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
				End If
				Return MyBase.GetLongAsString(ColumnNames.CountryID2Score)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.CountryID2Score)
				Else
					Me.CountryID2Score = MyBase.SetLongAsString(ColumnNames.CountryID2Score, Value)					
				End If	
			End Set
		End Property
		
		''' <summary>
		''' Long wrapper for WinCountryID; a null winner reads as String.Empty.
		''' </summary>
		Public Overridable Property s_WinCountryID As String
			Get
				If Me.IsColumnNull(ColumnNames.WinCountryID) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.WinCountryID)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.WinCountryID)
				Else
					Me.WinCountryID = MyBase.SetLongAsString(ColumnNames.WinCountryID, Value)					
				End If	
			End Set
		End Property
		
		''' <summary>
		''' String wrapper for PlayType, following the GroupName pattern.
		''' </summary>
		Public Overridable Property s_PlayType As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayType) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.PlayType)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.PlayType)
				Else
					Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)					
				End If	
			End Set
		End Property
		
		''' <summary>
		''' The name, code and region wrappers for side 1 and side 2 all follow the GroupName string
		''' pattern.
		''' </summary>
		Public Overridable Property s_CountryName1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName1) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.CountryName1)	
			End Get
			Set
				If String.Empty = Value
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
				End If
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.CountryCode1)
				Else
					Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)					
				End If	
			End Set
		End Property
		
		Public Overridable Property s_Region1 As String
			Get
				If Me.IsColumnNull(ColumnNames.Region1) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Region1)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.Region1)
				Else
					Me.Region1 = MyBase.SetStringAsString(ColumnNames.Region1, Value)					
				End If	
			End Set
		End Property
		
		Public Overridable Property s_CountryName2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.CountryName2)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.CountryName2)
				Else
					Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)					
				End If	
			End Set
		End Property
		
		Public Overridable Property s_CountryCode2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.CountryCode2)
				Else
					Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)					
				End If	
			End Set
		End Property
		
		Public Overridable Property s_Region2 As String
			Get
				If Me.IsColumnNull(ColumnNames.Region2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Region2)	
			End Get
			Set
				If String.Empty = Value
					Me.SetColumnNull(ColumnNames.Region2)
				Else
					' Last wrapper: the Region2 value still passes through the typed Region2
					' setter.
					Me.Region2 = MyBase.SetStringAsString(ColumnNames.Region2, Value)					
				End If	
			End Set
		End Property
		
	    #End Region	
	
	
	
	#Region "Where Clause"
    ''' <summary>
    ''' Builds equality filters for the entity's Query. The first read of a named property such as
    ''' Stage creates a WhereParameter through TearOff, which registers it with the Query, and
    ''' caches it. Later reads return the cached object, so repeated access never adds the same
    ''' filter twice. For a second filter on the same column, use TearOff directly, which registers
    ''' a new parameter on every read.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' Holds the entity whose Query receives every parameter created through this clause and
        ''' its tear-off.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' The tear-off is created once per clause and shared by all the named properties. Its own
        ''' properties are not cached, so each read of TearOff.Stage adds another Stage parameter to
        ''' the Query.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

	
		#Region "MatchID"
		''' <summary>
		''' Reading Where.MatchID twice yields one registered parameter; reading
		''' Where.TearOff.MatchID twice yields two.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter
			Get
				If _MatchID_W Is Nothing Then
					' This tear-off read is what registers the parameter with the Query, so the
					' cached value always refers to a parameter the Query already holds.
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property
		
		#End Region	
	
		#Region "TournamentID"
		''' <summary>
		''' Same cache-on-first-read pattern as MatchID, keyed by TournamentID.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property
		
		#End Region	
	
		#Region "GroupName"
		''' <summary>
		''' Cached equality filter on the GroupName column.
		''' </summary>
		Public ReadOnly Property GroupName() As WhereParameter
			Get
				If _GroupName_W Is Nothing Then
					_GroupName_W = TearOff.GroupName
				End If
				Return _GroupName_W
			End Get
		End Property
		
		#End Region	
	
		#Region "Stage"
		''' <summary>
		''' Cached equality filter on the Stage column.
		''' </summary>
		Public ReadOnly Property Stage() As WhereParameter
			Get
				If _Stage_W Is Nothing Then
					_Stage_W = TearOff.Stage
				End If
				Return _Stage_W
			End Get
		End Property
		
		#End Region	
	
		#Region "MatchNo"
		Public ReadOnly Property MatchNo() As WhereParameter
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryID1"
		Public ReadOnly Property CountryID1() As WhereParameter
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryID2"
		Public ReadOnly Property CountryID2() As WhereParameter
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryID1Score"
		''' <summary>
		''' Cached filter on the first score column, created with the Equal operand like every where
		''' parameter in this clause.
		''' </summary>
		Public ReadOnly Property CountryID1Score() As WhereParameter
			Get
				If _CountryID1Score_W Is Nothing Then
					_CountryID1Score_W = TearOff.CountryID1Score
				End If
				Return _CountryID1Score_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryID2Score"
		Public ReadOnly Property CountryID2Score() As WhereParameter
			Get
				If _CountryID2Score_W Is Nothing Then
					_CountryID2Score_W = TearOff.CountryID2Score
				End If
				Return _CountryID2Score_W
			End Get
		End Property
		
		#End Region	
	
		#Region "WinCountryID"
		''' <summary>
		''' Cached filter on WinCountryID.
		''' </summary>
		Public ReadOnly Property WinCountryID() As WhereParameter
			Get
				If _WinCountryID_W Is Nothing Then
					_WinCountryID_W = TearOff.WinCountryID
				End If
				Return _WinCountryID_W
			End Get
		End Property
		
		#End Region	
	
		#Region "PlayType"
		Public ReadOnly Property PlayType() As WhereParameter
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryName1"
		Public ReadOnly Property CountryName1() As WhereParameter
			Get
				If _CountryName1_W Is Nothing Then
					_CountryName1_W = TearOff.CountryName1
				End If
				Return _CountryName1_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryCode1"
		Public ReadOnly Property CountryCode1() As WhereParameter
			Get
				If _CountryCode1_W Is Nothing Then
					_CountryCode1_W = TearOff.CountryCode1
				End If
				Return _CountryCode1_W
			End Get
		End Property
		
		#End Region	
	
		#Region "Region1"
		Public ReadOnly Property Region1() As WhereParameter
			Get
				If _Region1_W Is Nothing Then
					_Region1_W = TearOff.Region1
				End If
				Return _Region1_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryName2"
		Public ReadOnly Property CountryName2() As WhereParameter
			Get
				If _CountryName2_W Is Nothing Then
					_CountryName2_W = TearOff.CountryName2
				End If
				Return _CountryName2_W
			End Get
		End Property
		
		#End Region	
	
		#Region "CountryCode2"
		Public ReadOnly Property CountryCode2() As WhereParameter
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property
		
		#End Region	
	
		#Region "Region2"
		''' <summary>
		''' Last of the seventeen cached filter properties.
		''' </summary>
		Public ReadOnly Property Region2() As WhereParameter
			Get
				If _Region2_W Is Nothing Then
					_Region2_W = TearOff.Region2
				End If
				Return _Region2_W
			End Get
		End Property
		
		#End Region	
	
		''' <summary>
		''' Clears every cached where parameter and then empties the Query's where list, so the two
		''' stay in step. Clearing only the caches would leave the old filters active on the Query.
		''' Flushing only the Query would leave cached parameters that the Query no longer holds,
		''' and those would be returned without being registered again.
		''' </summary>
		Public Sub WhereClauseReset()

		#Region "MatchID"
			_MatchID_W = Nothing
		#End Region	
		
		#Region "TournamentID"
			_TournamentID_W = Nothing
		#End Region	
		
		#Region "GroupName"
			_GroupName_W = Nothing
		#End Region	
		
		#Region "Stage"
			_Stage_W = Nothing
		#End Region	
		
		#Region "MatchNo"
			_MatchNo_W = Nothing
		#End Region	
		
		#Region "CountryID1"
			_CountryID1_W = Nothing
		#End Region	
		
		#Region "CountryID2"
			_CountryID2_W = Nothing
		#End Region	
		
		#Region "CountryID1Score"
			_CountryID1Score_W = Nothing
		#End Region	
		
		#Region "CountryID2Score"
			_CountryID2Score_W = Nothing
		#End Region	
		
		#Region "WinCountryID"
			_WinCountryID_W = Nothing
		#End Region	
		
		#Region "PlayType"
			_PlayType_W = Nothing
		#End Region	
		
		#Region "CountryName1"
			_CountryName1_W = Nothing
		#End Region	
		
		#Region "CountryCode1"
			_CountryCode1_W = Nothing
		#End Region	
		
		#Region "Region1"
			_Region1_W = Nothing
		#End Region	
		
		#Region "CountryName2"
			_CountryName2_W = Nothing
		#End Region	
		
		#Region "CountryCode2"
			_CountryCode2_W = Nothing
		#End Region	
		
		#Region "Region2"
			_Region2_W = Nothing
		#End Region	
		
			' Runs after the caches are cleared; from this point the next named property read
			' registers a new parameter.
			Me._entity.Query.FlushWhereParameters()
		
		End Sub
	
		''' <summary>
		''' Per-column caches for the named where properties. Each is Nothing until its first read
		''' and is set back to Nothing by WhereClauseReset.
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
		Private _CountryName1_W As WhereParameter = Nothing 
		Private _CountryCode1_W As WhereParameter = Nothing 
		Private _Region1_W As WhereParameter = Nothing 
		Private _CountryName2_W As WhereParameter = Nothing 
		Private _CountryCode2_W As WhereParameter = Nothing 
		Private _Region2_W As WhereParameter = Nothing 
		
        ''' <summary>
        ''' Creates and registers a new WhereParameter for a column on every property read, using
        ''' the Equal operand, the ColumnNames constant and a new parameter from Parameters.
        ''' </summary>
        Public Class TearOffWhereParameter

            ''' <summary>
            ''' Keeps the owning clause so each property can reach the clause's entity and its
            ''' Query.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
		
	
		Public ReadOnly Property MatchID() As WhereParameter
			Get
				' A new parameter object comes from Parameters.MatchID on each read, so this where
				' parameter has its own SQLiteParameter.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
				' Registration happens inside the getter, so merely reading the property adds a
				' filter to the Query; the returned object is the one the Query now holds.
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

	
		Public ReadOnly Property TournamentID() As WhereParameter
			Get
				' Same create-and-register step for TournamentID; nothing here prevents a
				' duplicate when it is read repeatedly.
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
				' Score filters use the Int64 parameter from Parameters, matching the column's
				' Long type.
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

	
		Public ReadOnly Property Region1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Region1, Parameters.Region1, WhereParameter.Operand.Equal)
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

	
		Public ReadOnly Property Region2() As WhereParameter
			Get
				' Last tear-off property; every read adds one more Region2 equality filter to the
				' Query.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Region2, Parameters.Region2, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Set once in the constructor and used by every property to reach _clause._entity,
			''' which nested-class access allows even though that field is private.
			''' </summary>
			Private _clause as WhereClause
		End Class
		
		''' <summary>
		''' The entity passed to the constructor; both the named properties, through the tear-off,
		''' and WhereClauseReset work on this entity's Query.
		''' </summary>
		Private _entity As BusinessEntity		
		Private _tearOff As TearOffWhereParameter
    End Class

    ''' <summary>
    ''' Builds the WhereClause on first read and reuses it until FlushData sets the field back to
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Where As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If

            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Stays Nothing until Where is first read.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
	#End Region	

	#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates. The named properties cache one AggregateParameter per
    ''' column, created and registered through the tear-off on first read, while the tear-off
    ''' registers a new one on every read. Aggregate parameters carry only the column name and its
    ''' SQLite parameter, with no operand.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' Keeps the entity whose Query collects the aggregate parameters.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        ''' <summary>
        ''' Created once per clause; each read of one of its properties registers another aggregate
        ''' parameter.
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
	''' The first read registers an aggregate on MatchID; later reads return that same object
	''' without registering it again.
	''' </summary>
	Public ReadOnly Property MatchID() As AggregateParameter
		Get
			if _MatchID_W Is Nothing then
				' The cache field carries the _W suffix used by the where clause, but here it
				' holds an AggregateParameter.
				_MatchID_W = TearOff.MatchID
			End if
			Return _MatchID_W
		End Get
	End Property
	
	
	Public ReadOnly Property TournamentID() As AggregateParameter
		Get
			if _TournamentID_W Is Nothing then
				_TournamentID_W = TearOff.TournamentID
			End if
			Return _TournamentID_W
		End Get
	End Property
	
	
	Public ReadOnly Property GroupName() As AggregateParameter
		Get
			if _GroupName_W Is Nothing then
				_GroupName_W = TearOff.GroupName
			End if
			Return _GroupName_W
		End Get
	End Property
	
	
	''' <summary>
	''' Cached aggregate on the Stage column.
	''' </summary>
	Public ReadOnly Property Stage() As AggregateParameter
		Get
			if _Stage_W Is Nothing then
				_Stage_W = TearOff.Stage
			End if
			Return _Stage_W
		End Get
	End Property
	
	
	Public ReadOnly Property MatchNo() As AggregateParameter
		Get
			if _MatchNo_W Is Nothing then
				_MatchNo_W = TearOff.MatchNo
			End if
			Return _MatchNo_W
		End Get
	End Property
	
	
	Public ReadOnly Property CountryID1() As AggregateParameter
		Get
			if _CountryID1_W Is Nothing then
				_CountryID1_W = TearOff.CountryID1
			End if
			Return _CountryID1_W
		End Get
	End Property
	
	
	Public ReadOnly Property CountryID2() As AggregateParameter
		Get
			if _CountryID2_W Is Nothing then
				_CountryID2_W = TearOff.CountryID2
			End if
			Return _CountryID2_W
		End Get
	End Property
	
	
	''' <summary>
	''' Cached aggregate on the first score column.
	''' </summary>
	Public ReadOnly Property CountryID1Score() As AggregateParameter
		Get
			if _CountryID1Score_W Is Nothing then
				_CountryID1Score_W = TearOff.CountryID1Score
			End if
			Return _CountryID1Score_W
		End Get
	End Property
	
	
	Public ReadOnly Property CountryID2Score() As AggregateParameter
		Get
			if _CountryID2Score_W Is Nothing then
				_CountryID2Score_W = TearOff.CountryID2Score
			End if
			Return _CountryID2Score_W
		End Get
	End Property
	
	
	''' <summary>
	''' Cached aggregate on WinCountryID.
	''' </summary>
	Public ReadOnly Property WinCountryID() As AggregateParameter
		Get
			if _WinCountryID_W Is Nothing then
				_WinCountryID_W = TearOff.WinCountryID
			End if
			Return _WinCountryID_W
		End Get
	End Property
	
	
	Public ReadOnly Property PlayType() As AggregateParameter
		Get
			if _PlayType_W Is Nothing then
				_PlayType_W = TearOff.PlayType
			End if
			Return _PlayType_W
		End Get
	End Property
	
	
	Public ReadOnly Property CountryName1() As AggregateParameter
		Get
			if _CountryName1_W Is Nothing then
				_CountryName1_W = TearOff.CountryName1
			End if
			Return _CountryName1_W
		End Get
	End Property
	
	
	Public ReadOnly Property CountryCode1() As AggregateParameter
		Get
			if _CountryCode1_W Is Nothing then
				_CountryCode1_W = TearOff.CountryCode1
			End if
			Return _CountryCode1_W
		End Get
	End Property
	
	
	Public ReadOnly Property Region1() As AggregateParameter
		Get
			if _Region1_W Is Nothing then
				_Region1_W = TearOff.Region1
			End if
			Return _Region1_W
		End Get
	End Property
	
	
	Public ReadOnly Property CountryName2() As AggregateParameter
		Get
			if _CountryName2_W Is Nothing then
				_CountryName2_W = TearOff.CountryName2
			End if
			Return _CountryName2_W
		End Get
	End Property
	
	
	Public ReadOnly Property CountryCode2() As AggregateParameter
		Get
			if _CountryCode2_W Is Nothing then
				_CountryCode2_W = TearOff.CountryCode2
			End if
			Return _CountryCode2_W
		End Get
	End Property
	
	
	''' <summary>
	''' Last cached aggregate property.
	''' </summary>
	Public ReadOnly Property Region2() As AggregateParameter
		Get
			if _Region2_W Is Nothing then
				_Region2_W = TearOff.Region2
			End if
			Return _Region2_W
		End Get
	End Property
	
		''' <summary>
		''' Per-column aggregate caches. Each is Nothing until its first read and cleared by
		''' AggregateClauseReset.
		''' </summary>
		Private _MatchID_W As AggregateParameter = nothing
		Private _TournamentID_W As AggregateParameter = nothing
		Private _GroupName_W As AggregateParameter = nothing
		Private _Stage_W As AggregateParameter = nothing
		Private _MatchNo_W As AggregateParameter = nothing
		Private _CountryID1_W As AggregateParameter = nothing
		Private _CountryID2_W As AggregateParameter = nothing
		Private _CountryID1Score_W As AggregateParameter = nothing
		Private _CountryID2Score_W As AggregateParameter = nothing
		Private _WinCountryID_W As AggregateParameter = nothing
		Private _PlayType_W As AggregateParameter = nothing
		Private _CountryName1_W As AggregateParameter = nothing
		Private _CountryCode1_W As AggregateParameter = nothing
		Private _Region1_W As AggregateParameter = nothing
		Private _CountryName2_W As AggregateParameter = nothing
		Private _CountryCode2_W As AggregateParameter = nothing
		Private _Region2_W As AggregateParameter = nothing
	
		''' <summary>
		''' Clears all seventeen aggregate caches and then empties the Query's aggregate list. Doing
		''' both keeps the caches from returning parameters the Query no longer holds, and keeps the
		''' Query from keeping aggregates that can no longer be reached.
		''' </summary>
		public sub AggregateClauseReset()
		
		_MatchID_W = nothing
		_TournamentID_W = nothing
		_GroupName_W = nothing
		_Stage_W = nothing
		_MatchNo_W = nothing
		_CountryID1_W = nothing
		_CountryID2_W = nothing
		_CountryID1Score_W = nothing
		_CountryID2Score_W = nothing
		_WinCountryID_W = nothing
		_PlayType_W = nothing
		_CountryName1_W = nothing
		_CountryCode1_W = nothing
		_Region1_W = nothing
		_CountryName2_W = nothing
		_CountryCode2_W = nothing
		_Region2_W = nothing
			' Runs last, after every cache is already Nothing.
			Me._entity.Query.FlushAggregateParameters()
		
		End sub
	
        ''' <summary>
        ''' Creates and registers a new AggregateParameter on every property read, so reading the
        ''' same property twice adds two aggregates on that column.
        ''' </summary>
        Public class TearOffAggregateParameter
            ''' <summary>
            ''' Keeps the owning clause so the properties can reach its entity's Query.
            ''' </summary>
            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
		
	
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				' Built from the column name and a new Int64 parameter; unlike the where tear-off,
				' no operand is given.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
				' Reading this property is enough to add the aggregate to the Query.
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
				' String columns get a String-typed parameter from Parameters, as in the where
				' tear-off.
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

	
		Public ReadOnly Property Region1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Region1, Parameters.Region1)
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

	
		Public ReadOnly Property Region2() As AggregateParameter
			Get
				' Last aggregate tear-off property; each read registers one more aggregate on
				' Region2.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Region2, Parameters.Region2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

			''' <summary>
			''' Set only by the constructor; used to reach the clause's private _entity.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		
		''' <summary>
		''' The entity whose Query receives every aggregate parameter from this clause.
		''' </summary>
		Private _entity As BusinessEntity
		
		''' <summary>
		''' Stays Nothing until TearOff is first read.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter
    End Class

    ''' <summary>
    ''' Builds the AggregateClause on first read and reuses it until FlushData sets the field back
    ''' to Nothing.
    ''' </summary>
    Public ReadOnly Property Aggregate As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If

            Return _aggregateClause
        End Get
    End Property

    ''' <summary>
    ''' Stays Nothing until Aggregate is first read, and again after each FlushData.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
	#End Region	

End Class
