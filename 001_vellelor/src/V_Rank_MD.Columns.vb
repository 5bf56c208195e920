' Gives the V_Rank_MD entity, a dOOdads SQLiteEntity over the SQLite object named V_Rank_MD, its
' column-level members: construction, loading, typed and string-typed accessors for each of its 17
' columns, and the name tables. Every accessor reads or writes the current row through base
' getters and setters keyed by the ColumnNames constants, so those constants are what link
' properties to database columns. Parameters builds the typed SQLite parameters that the
' WhereClause and AggregateClause tear-offs of this partial class attach to Query. FlushData
' clears the cached clause objects those classes hand out, so the next Where or Aggregate access
' starts from a new clause.
#Region "Namespaces"

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite
#End Region

#Region "V_Rank_MDColumnNames"
    
Partial Public Class V_Rank_MD
    Inherits MyGeneration.dOOdads.SQLiteEntity
    ''' <summary>
    ''' Both the query source and the mapping name are set to the same object name. Nothing else is
    ''' set up here: the where and aggregate clause objects are created only on first use of Where
    ''' or Aggregate.
    ''' </summary>
    Public Sub New() 
        Me.QuerySource = "V_Rank_MD"
        Me.MappingName = "V_Rank_MD"
    End Sub

''' <summary>
''' Only calls the base AddNew; no column is given a default here, so a new row starts with whatever
''' the base assigns.
''' </summary>
Public Overrides Sub AddNew()
MyBase.AddNew()


End Sub

''' <summary>
''' Drops the cached WhereClause and AggregateClause before the base flush. A later Where or
''' Aggregate access then builds a new clause with empty caches, instead of handing back
''' WhereParameter and AggregateParameter objects cached before the flush.
''' </summary>
Public Overrides Sub FlushData()	
Me._whereClause = nothing
Me._aggregateClause = nothing		
MyBase.FlushData()
End Sub


#Region "LoadAll"

 ''' <summary>
 ''' Delegates to Query.Load with "AND" as the conjunction, so any conditions added through Where
 ''' before the call are combined with AND. The Boolean result is whatever the base load returns.
 ''' </summary>
 Public Function LoadAll() As Boolean	
Return MyBase.Query.Load("AND")
End Function

#End Region

#Region "Parameters"
''' <summary>
''' Factory for each column's SQLite parameter. Each property returns a new SQLiteParameter named
''' after its column, with DbType.Int64 for whole-number columns and DbType.String for text. Because
''' every call makes a fresh instance, two conditions on the same column never share a parameter
''' object.
''' </summary>
protected class Parameters 

Public Shared ReadOnly Property ID() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.ID, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property RankID() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.RankID, DbType.Int64)
End Get
End Property

''' <summary>
''' RankDate is bound as DbType.String rather than a date type, consistent with its String property
''' and the GetString/SetString accessors used for it below.
''' </summary>
Public Shared ReadOnly Property RankDate() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.RankDate, DbType.String)
End Get
End Property

Public Shared ReadOnly Property Events() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.Events, DbType.String)
End Get
End Property

Public Shared ReadOnly Property ID_1() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.ID_1, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property Point() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.Point, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property Total() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.Total, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property PlayerID1() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.PlayerID1, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property PlayerName1() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
End Get
End Property

Public Shared ReadOnly Property CountryID1() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.CountryID1, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property CountryName1() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.CountryName1, DbType.String)
End Get
End Property

Public Shared ReadOnly Property CountryCode1() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.CountryCode1, DbType.String)
End Get
End Property

Public Shared ReadOnly Property PlayerID2() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property PlayerName2() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
End Get
End Property

Public Shared ReadOnly Property CountryID2() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.CountryID2, DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property CountryName2() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
End Get
End Property

Public Shared ReadOnly Property CountryCode2() As SQLiteParameter
Get
	Return New SQLiteParameter(ColumnNames.CountryCode2, DbType.String)
End Get
End Property

End Class
#End Region	

#Region "ColumnNames"
''' <summary>
''' Database column names, one constant per field. Every accessor, parameter and clause keys on
''' these, so a renamed column is followed by changing the constant's value here rather than each
''' use.
''' </summary>
Public class ColumnNames

Public Const ID As String = "ID"
Public Const RankID As String = "RankID"
Public Const RankDate As String = "RankDate"
Public Const Events As String = "Events"
Public Const ID_1 As String = "ID_1"
Public Const Point As String = "Point"
Public Const Total As String = "Total"
Public Const PlayerID1 As String = "PlayerID1"
Public Const PlayerName1 As String = "PlayerName1"
Public Const CountryID1 As String = "CountryID1"
Public Const CountryName1 As String = "CountryName1"
Public Const CountryCode1 As String = "CountryCode1"
Public Const PlayerID2 As String = "PlayerID2"
Public Const PlayerName2 As String = "PlayerName2"
Public Const CountryID2 As String = "CountryID2"
Public Const CountryName2 As String = "CountryName2"
Public Const CountryCode2 As String = "CountryCode2"



''' <summary>
''' Maps a column name to its property name through a Hashtable built on the first call and kept in
''' the shared ht field. Keys are compared with the Hashtable's default case-sensitive comparer, so
''' "point" does not match "Point". An unknown name finds no entry, and the method returns Nothing.
''' Here each of the 17 columns maps to an identical property name; for example,
''' ToPropertyName("ID_1") returns "ID_1".
''' </summary>
Shared Public Function ToPropertyName(ByVal columnName As String) As String

' Fills the table only once; later calls go straight to the lookup.
If ht Is Nothing Then

ht = new Hashtable

ht(ID) = V_Rank_MD.PropertyNames.ID
ht(RankID) = V_Rank_MD.PropertyNames.RankID
ht(RankDate) = V_Rank_MD.PropertyNames.RankDate
ht(Events) = V_Rank_MD.PropertyNames.Events
ht(ID_1) = V_Rank_MD.PropertyNames.ID_1
ht(Point) = V_Rank_MD.PropertyNames.Point
ht(Total) = V_Rank_MD.PropertyNames.Total
ht(PlayerID1) = V_Rank_MD.PropertyNames.PlayerID1
ht(PlayerName1) = V_Rank_MD.PropertyNames.PlayerName1
ht(CountryID1) = V_Rank_MD.PropertyNames.CountryID1
ht(CountryName1) = V_Rank_MD.PropertyNames.CountryName1
ht(CountryCode1) = V_Rank_MD.PropertyNames.CountryCode1
ht(PlayerID2) = V_Rank_MD.PropertyNames.PlayerID2
ht(PlayerName2) = V_Rank_MD.PropertyNames.PlayerName2
ht(CountryID2) = V_Rank_MD.PropertyNames.CountryID2
ht(CountryName2) = V_Rank_MD.PropertyNames.CountryName2
ht(CountryCode2) = V_Rank_MD.PropertyNames.CountryCode2

End If

Return CType(ht(columnName), String)

End Function

''' <summary>
''' Shared by all instances and left Nothing until the first ToPropertyName call. It is a separate
''' field from the ht in PropertyNames, which maps in the opposite direction.
''' </summary>
Shared Private ht As Hashtable = Nothing		

End Class
#End Region	

#Region "PropertyNames"
''' <summary>
''' Names of the typed accessor properties, spelled the same as the column names. They are the keys
''' of the reverse table in ToColumnName.
''' </summary>
Public class PropertyNames

Public Const ID As String = "ID"
Public Const RankID As String = "RankID"
Public Const RankDate As String = "RankDate"
Public Const Events As String = "Events"
Public Const ID_1 As String = "ID_1"
Public Const Point As String = "Point"
Public Const Total As String = "Total"
Public Const PlayerID1 As String = "PlayerID1"
Public Const PlayerName1 As String = "PlayerName1"
Public Const CountryID1 As String = "CountryID1"
Public Const CountryName1 As String = "CountryName1"
Public Const CountryCode1 As String = "CountryCode1"
Public Const PlayerID2 As String = "PlayerID2"
Public Const PlayerName2 As String = "PlayerName2"
Public Const CountryID2 As String = "CountryID2"
Public Const CountryName2 As String = "CountryName2"
Public Const CountryCode2 As String = "CountryCode2"



''' <summary>
''' Inverse of ColumnNames.ToPropertyName, built lazily the same way: the first call fills the
''' shared table with one entry per property, and later calls only look up. A name that is not one
''' of the 17 property names returns Nothing. This includes an s_ name such as "s_Point".
''' </summary>
Shared Public Function ToColumnName(ByVal propertyName As String) As String

If ht Is Nothing Then

ht = new Hashtable

ht(ID) = V_Rank_MD.ColumnNames.ID
ht(RankID) = V_Rank_MD.ColumnNames.RankID
ht(RankDate) = V_Rank_MD.ColumnNames.RankDate
ht(Events) = V_Rank_MD.ColumnNames.Events
ht(ID_1) = V_Rank_MD.ColumnNames.ID_1
ht(Point) = V_Rank_MD.ColumnNames.Point
ht(Total) = V_Rank_MD.ColumnNames.Total
ht(PlayerID1) = V_Rank_MD.ColumnNames.PlayerID1
ht(PlayerName1) = V_Rank_MD.ColumnNames.PlayerName1
ht(CountryID1) = V_Rank_MD.ColumnNames.CountryID1
ht(CountryName1) = V_Rank_MD.ColumnNames.CountryName1
ht(CountryCode1) = V_Rank_MD.ColumnNames.CountryCode1
ht(PlayerID2) = V_Rank_MD.ColumnNames.PlayerID2
ht(PlayerName2) = V_Rank_MD.ColumnNames.PlayerName2
ht(CountryID2) = V_Rank_MD.ColumnNames.CountryID2
ht(CountryName2) = V_Rank_MD.ColumnNames.CountryName2
ht(CountryCode2) = V_Rank_MD.ColumnNames.CountryCode2

End If

Return CType(ht(propertyName), String)

End Function

Shared Private ht As Hashtable = Nothing		

End Class
#End Region	

#Region "StringPropertyNames"
''' <summary>
''' Names of the s_ string accessors, each formed by adding an "s_" prefix to the property name; for
''' example, Point becomes "s_Point". Neither mapping table includes these names.
''' </summary>
Public class StringPropertyNames

Public Const ID As String = "s_ID"
Public Const RankID As String = "s_RankID"
Public Const RankDate As String = "s_RankDate"
Public Const Events As String = "s_Events"
Public Const ID_1 As String = "s_ID_1"
Public Const Point As String = "s_Point"
Public Const Total As String = "s_Total"
Public Const PlayerID1 As String = "s_PlayerID1"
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
#End Region		

#End Region	

#Region "Properties" 
''' <summary>
''' Typed accessors read and write the current row through the base GetLong/SetLong or
''' GetString/SetString calls, keyed by the ColumnNames constant. They are Overridable, and the s_
''' setters below write through them, so an override also sees values that were set as strings.
''' </summary>
Public Overridable Property ID As Long
Get
Return MyBase.GetLong(ColumnNames.ID)
End Get
Set(ByVal Value As Long)
MyBase.SetLong(ColumnNames.ID, Value)
End Set
End Property

Public Overridable Property RankID As Long
Get
Return MyBase.GetLong(ColumnNames.RankID)
End Get
Set(ByVal Value As Long)
MyBase.SetLong(ColumnNames.RankID, Value)
End Set
End Property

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

Public Overridable Property ID_1 As Long
Get
Return MyBase.GetLong(ColumnNames.ID_1)
End Get
Set(ByVal Value As Long)
MyBase.SetLong(ColumnNames.ID_1, Value)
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

Public Overridable Property CountryCode1 As String
Get
Return MyBase.GetString(ColumnNames.CountryCode1)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.CountryCode1, Value)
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
''' String accessors. A null column reads as String.Empty; otherwise the getter returns the value's
''' text from GetLongAsString. Setting String.Empty makes the column null, and because VB's = treats
''' Nothing as equal to an empty string, assigning Nothing does the same. Any other text goes
''' through SetLongAsString, and the returned Long is stored via the typed ID property. Example:
''' s_ID = "42" stores 42 in ID; s_ID = "" makes ID null, and s_ID then reads back as "".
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
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.ID)
Else
	Me.ID = MyBase.SetLongAsString(ColumnNames.ID, Value)
End If
End Set
End Property

Public Overridable Property s_RankID As String
Get
If Me.IsColumnNull(ColumnNames.RankID) Then
	Return String.Empty
Else
	Return MyBase.GetLongAsString(ColumnNames.RankID)
End If
End Get
Set(ByVal Value As String)
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.RankID)
Else
	Me.RankID = MyBase.SetLongAsString(ColumnNames.RankID, Value)
End If
End Set
End Property

''' <summary>
''' Text columns follow the same rules as s_ID but use GetStringAsString and SetStringAsString. An
''' empty string therefore can never be stored in RankDate through s_RankDate, because assigning one
''' always makes the column null.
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
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.RankDate)
Else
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
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.Events)
Else
	Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
End If
End Set
End Property

Public Overridable Property s_ID_1 As String
Get
If Me.IsColumnNull(ColumnNames.ID_1) Then
	Return String.Empty
Else
	Return MyBase.GetLongAsString(ColumnNames.ID_1)
End If
End Get
Set(ByVal Value As String)
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.ID_1)
Else
	Me.ID_1 = MyBase.SetLongAsString(ColumnNames.ID_1, Value)
End If
End Set
End Property

''' <summary>
''' Example: s_Point = "15" passes "15" through SetLongAsString and stores 15 through the Point
''' property; reading s_Point afterwards returns GetLongAsString's text for 15, while a null Point
''' reads as "".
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
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.Total)
Else
	Me.Total = MyBase.SetLongAsString(ColumnNames.Total, Value)
End If
End Set
End Property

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

Public Overridable Property s_CountryCode1 As String
Get
If Me.IsColumnNull(ColumnNames.CountryCode1) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
End If
End Get
Set(ByVal Value As String)
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.CountryCode1)
Else
	Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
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

Public Overridable Property s_CountryCode2 As String
Get
If Me.IsColumnNull(ColumnNames.CountryCode2) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
End If
End Get
Set(ByVal Value As String)
If String.Empty = value Then
	Me.SetColumnNull(ColumnNames.CountryCode2)
Else
	Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
End If
End Set
End Property


#End Region  

End Class
