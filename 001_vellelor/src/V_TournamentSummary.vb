' Exposes each row of the V_TournamentSummary source as a dOOdads entity over SQLite, with 25
' columns reachable as typed properties, as s_ string properties and through name constants.
' Values are read and written through inherited helpers keyed by column name, so every accessor
' works on the row the base entity currently points at. Filters added through Where and aggregates
' added through Aggregate are registered on the inherited Query, which LoadAll then runs. Both
' clause objects are built lazily, cache one parameter per column so each column is registered
' once, and are dropped by FlushData. The insert, update and delete hooks supply no commands.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Inherits SQLiteEntity for Query, the GetLong/GetString family, IsColumnNull/SetColumnNull,
''' FlushData and the command hooks overridden at the end of the class.
''' </summary>
Public Class V_TournamentSummary
    Inherits SQLiteEntity

    ''' <summary>
    ''' Created on the first read of Where and returned by every later read; FlushData sets it back
    ''' to Nothing so the next read builds a fresh clause.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
''' <summary>
''' Same lifetime as _whereClause but serves Aggregate; a freshly built AggregateClause starts with
''' every per-column cache empty.
''' </summary>
Private _aggregateClause As AggregateClause = Nothing 

Public Sub New()
' The source that queries run against and the name used for mapping are both set to the same
' V_TournamentSummary name before any query is built.
Me.QuerySource = "V_TournamentSummary"
Me.MappingName = "V_TournamentSummary"
End Sub

''' <summary>
''' Forwards to the base AddNew with no entity-specific defaults; since the command hooks below
''' return Nothing, this class supplies no insert command for a row added this way.
''' </summary>
Public Overrides Sub AddNew()
MyBase.AddNew()
End Sub

''' <summary>
''' Both clause references are cleared before the base flush runs, so WhereParameter and
''' AggregateParameter objects cached by earlier reads are not handed back afterwards; the next read
''' of Where or Aggregate creates a new clause with empty caches.
''' </summary>
Public Overrides Sub FlushData()
Me._whereClause = Nothing
Me._aggregateClause = Nothing
MyBase.FlushData()
End Sub

''' <summary>
''' Runs the inherited Query with "AND" as the conjunction between any where parameters already
''' registered; for example, reading Where.Status and Where.HostCity first gives two conditions
''' joined by AND. The Boolean from Query.Load is returned unchanged.
''' </summary>
Public Function LoadAll() As Boolean
Return MyBase.Query.Load("AND")
End Function

#Region "Parameters"
''' <summary>
''' Each property returns a newly built SQLiteParameter named after its column, so no two where or
''' aggregate parameters share one instance and changing one cannot affect another.
''' </summary>
Protected Class Parameters

Public Shared ReadOnly Property TournamentID() As SQLiteParameter
Get
	' Int64 matches the Long TournamentID property; TournamentID, OrgID and LevelNo are the only
	' Int64 columns, and every other column is passed as String.
	Return New SQLiteParameter("TournamentID", DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property StartDate() As SQLiteParameter
Get
	' StartDate goes to the query as a String parameter, matching its String property, rather than
	' with a date DbType.
	Return New SQLiteParameter("StartDate", DbType.String)
End Get
End Property

Public Shared ReadOnly Property HostCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("HostCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property HostCity() As SQLiteParameter
Get
	Return New SQLiteParameter("HostCity", DbType.String)
End Get
End Property

Public Shared ReadOnly Property Status() As SQLiteParameter
Get
	Return New SQLiteParameter("Status", DbType.String)
End Get
End Property

Public Shared ReadOnly Property TournamentName() As SQLiteParameter
Get
	Return New SQLiteParameter("TournamentName", DbType.String)
End Get
End Property

Public Shared ReadOnly Property OrgID() As SQLiteParameter
Get
	' OrgID is one of the three Int64 parameters; both its where and its aggregate tear-off pass
	' this DbType to the query.
	Return New SQLiteParameter("OrgID", DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property LevelNo() As SQLiteParameter
Get
	Return New SQLiteParameter("LevelNo", DbType.Int64)
End Get
End Property

Public Shared ReadOnly Property Level() As SQLiteParameter
Get
	Return New SQLiteParameter("Level", DbType.String)
End Get
End Property

Public Shared ReadOnly Property MSWinner() As SQLiteParameter
Get
	' The winner columns and their country columns come in pairs, each column with its own String
	' parameter; the eight pairs run MS, WS, MD1, MD2, WD1, WD2, XD1, XD2.
	Return New SQLiteParameter("MSWinner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property MSWinnerCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("MSWinnerCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property WSWinner() As SQLiteParameter
Get
	Return New SQLiteParameter("WSWinner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property WSWinnerCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("WSWinnerCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property MD1Winner() As SQLiteParameter
Get
	Return New SQLiteParameter("MD1Winner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property MD1WinnerCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("MD1WinnerCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property MD2Winner() As SQLiteParameter
Get
	Return New SQLiteParameter("MD2Winner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property MD2WinnerCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("MD2WinnerCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property WD1Winner() As SQLiteParameter
Get
	Return New SQLiteParameter("WD1Winner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property WD1WinnerCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("WD1WinnerCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property WD2Winner() As SQLiteParameter
Get
	Return New SQLiteParameter("WD2Winner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property WD2WinnerCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("WD2WinnerCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property XD1Winner() As SQLiteParameter
Get
	Return New SQLiteParameter("XD1Winner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property XD1WinnerCountry() As SQLiteParameter
Get
	Return New SQLiteParameter("XD1WinnerCountry", DbType.String)
End Get
End Property

Public Shared ReadOnly Property XD2Winner() As SQLiteParameter
Get
	Return New SQLiteParameter("XD2Winner", DbType.String)
End Get
End Property

Public Shared ReadOnly Property XD2WinnerCountry() As SQLiteParameter
Get
	' Last of the 25 parameter properties; a column added to the source needs a matching entry
	' here, in ColumnNames, PropertyNames, StringPropertyNames, both property regions and both
	' clause classes.
	Return New SQLiteParameter("XD2WinnerCountry", DbType.String)
End Get
End Property

End Class
#End Region

#Region "ColumnNames"
''' <summary>
''' Constants for the column names; every typed and string property and both clause classes look
''' values up by these names, so each must match a column of the source exactly.
''' </summary>
Public Class ColumnNames

''' <summary>
''' The constant's value is the column name used both in queries and for reading values from the
''' loaded row.
''' </summary>
Public Const TournamentID As String = "TournamentID"
Public Const StartDate As String = "StartDate"
Public Const HostCountry As String = "HostCountry"
Public Const HostCity As String = "HostCity"
Public Const Status As String = "Status"
Public Const TournamentName As String = "TournamentName"
Public Const OrgID As String = "OrgID"
Public Const LevelNo As String = "LevelNo"
Public Const Level As String = "Level"
Public Const MSWinner As String = "MSWinner"
Public Const MSWinnerCountry As String = "MSWinnerCountry"
Public Const WSWinner As String = "WSWinner"
Public Const WSWinnerCountry As String = "WSWinnerCountry"
Public Const MD1Winner As String = "MD1Winner"
Public Const MD1WinnerCountry As String = "MD1WinnerCountry"
Public Const MD2Winner As String = "MD2Winner"
Public Const MD2WinnerCountry As String = "MD2WinnerCountry"
Public Const WD1Winner As String = "WD1Winner"
Public Const WD1WinnerCountry As String = "WD1WinnerCountry"
Public Const WD2Winner As String = "WD2Winner"
Public Const WD2WinnerCountry As String = "WD2WinnerCountry"
Public Const XD1Winner As String = "XD1Winner"
Public Const XD1WinnerCountry As String = "XD1WinnerCountry"
Public Const XD2Winner As String = "XD2Winner"
Public Const XD2WinnerCountry As String = "XD2WinnerCountry"

''' <summary>
''' Builds the shared lookup on the first call and reuses it afterwards. Every column name maps to
''' itself, so ToPropertyName("HostCity") returns "HostCity". A name not in the table gets Nothing
''' from the Hashtable and CStr hands Nothing back; keys are compared case-sensitively, so
''' "hostcity" is not found either.
''' </summary>
Public Shared Function ToPropertyName(ByVal columnName As String) As String

' The table is filled only while ht is Nothing, so the 25 assignments below run once; every later
' call only indexes the table.
If ht Is Nothing Then

	ht = New Hashtable

	' Key and value are the same constant because each column name equals its property name in
	' this entity.
	ht(TournamentID) = TournamentID
	ht(StartDate) = StartDate
	ht(HostCountry) = HostCountry
	ht(HostCity) = HostCity
	ht(Status) = Status
	ht(TournamentName) = TournamentName
	ht(OrgID) = OrgID
	ht(LevelNo) = LevelNo
	ht(Level) = Level
	ht(MSWinner) = MSWinner
	ht(MSWinnerCountry) = MSWinnerCountry
	ht(WSWinner) = WSWinner
	ht(WSWinnerCountry) = WSWinnerCountry
	ht(MD1Winner) = MD1Winner
	ht(MD1WinnerCountry) = MD1WinnerCountry
	ht(MD2Winner) = MD2Winner
	ht(MD2WinnerCountry) = MD2WinnerCountry
	ht(WD1Winner) = WD1Winner
	ht(WD1WinnerCountry) = WD1WinnerCountry
	ht(WD2Winner) = WD2Winner
	ht(WD2WinnerCountry) = WD2WinnerCountry
	ht(XD1Winner) = XD1Winner
	ht(XD1WinnerCountry) = XD1WinnerCountry
	ht(XD2Winner) = XD2Winner
	ht(XD2WinnerCountry) = XD2WinnerCountry

End If

' Indexing returns Object, so CStr turns the stored string back into a String; for a missing key
' the index yields Nothing and the result is Nothing, not an empty string.
Return CStr(ht(columnName))

End Function

''' <summary>
''' Shared by all V_TournamentSummary instances and separate from the table in PropertyNames; stays
''' Nothing until the first ToPropertyName call fills it.
''' </summary>
Private Shared ht As Hashtable = Nothing
End Class
#End Region

#Region "PropertyNames"
''' <summary>
''' Property-name constants with the same spellings as ColumnNames, so conversion in either
''' direction returns its input for any of the 25 known names.
''' </summary>
Public Class PropertyNames

''' <summary>
''' Same text as ColumnNames.TournamentID, so ToColumnName maps it to itself.
''' </summary>
Public Const TournamentID As String = "TournamentID"
Public Const StartDate As String = "StartDate"
Public Const HostCountry As String = "HostCountry"
Public Const HostCity As String = "HostCity"
Public Const Status As String = "Status"
Public Const TournamentName As String = "TournamentName"
Public Const OrgID As String = "OrgID"
Public Const LevelNo As String = "LevelNo"
Public Const Level As String = "Level"
Public Const MSWinner As String = "MSWinner"
Public Const MSWinnerCountry As String = "MSWinnerCountry"
Public Const WSWinner As String = "WSWinner"
Public Const WSWinnerCountry As String = "WSWinnerCountry"
Public Const MD1Winner As String = "MD1Winner"
Public Const MD1WinnerCountry As String = "MD1WinnerCountry"
Public Const MD2Winner As String = "MD2Winner"
Public Const MD2WinnerCountry As String = "MD2WinnerCountry"
Public Const WD1Winner As String = "WD1Winner"
Public Const WD1WinnerCountry As String = "WD1WinnerCountry"
Public Const WD2Winner As String = "WD2Winner"
Public Const WD2WinnerCountry As String = "WD2WinnerCountry"
Public Const XD1Winner As String = "XD1Winner"
Public Const XD1WinnerCountry As String = "XD1WinnerCountry"
Public Const XD2Winner As String = "XD2Winner"
Public Const XD2WinnerCountry As String = "XD2WinnerCountry"

''' <summary>
''' Works like ToPropertyName but on its own shared table: filled on the first call, then only read;
''' ToColumnName("OrgID") returns "OrgID" and an unknown name returns Nothing.
''' </summary>
Public Shared Function ToColumnName(ByVal propertyName As String) As String

If ht Is Nothing Then

	ht = New Hashtable

	ht(TournamentID) = TournamentID
	ht(StartDate) = StartDate
	ht(HostCountry) = HostCountry
	ht(HostCity) = HostCity
	ht(Status) = Status
	ht(TournamentName) = TournamentName
	ht(OrgID) = OrgID
	ht(LevelNo) = LevelNo
	ht(Level) = Level
	ht(MSWinner) = MSWinner
	ht(MSWinnerCountry) = MSWinnerCountry
	ht(WSWinner) = WSWinner
	ht(WSWinnerCountry) = WSWinnerCountry
	ht(MD1Winner) = MD1Winner
	ht(MD1WinnerCountry) = MD1WinnerCountry
	ht(MD2Winner) = MD2Winner
	ht(MD2WinnerCountry) = MD2WinnerCountry
	ht(WD1Winner) = WD1Winner
	ht(WD1WinnerCountry) = WD1WinnerCountry
	ht(WD2Winner) = WD2Winner
	ht(WD2WinnerCountry) = WD2WinnerCountry
	ht(XD1Winner) = XD1Winner
	ht(XD1WinnerCountry) = XD1WinnerCountry
	ht(XD2Winner) = XD2Winner
	ht(XD2WinnerCountry) = XD2WinnerCountry

End If

Return CStr(ht(propertyName))

End Function

''' <summary>
''' Second shared table, independent of the one in ColumnNames; each table is filled only by its own
''' conversion function.
''' </summary>
Private Shared ht As Hashtable = Nothing

End Class
#End Region

#Region "StringPropertyNames"
''' <summary>
''' Names of the s_ string properties: each is the property name with "s_" in front, e.g.
''' StringPropertyNames.OrgID is "s_OrgID", the property that reads and writes OrgID as text.
''' </summary>
Public Class StringPropertyNames

Public Const TournamentID As String = "s_TournamentID"
Public Const StartDate As String = "s_StartDate"
Public Const HostCountry As String = "s_HostCountry"
Public Const HostCity As String = "s_HostCity"
Public Const Status As String = "s_Status"
Public Const TournamentName As String = "s_TournamentName"
Public Const OrgID As String = "s_OrgID"
Public Const LevelNo As String = "s_LevelNo"
Public Const Level As String = "s_Level"
Public Const MSWinner As String = "s_MSWinner"
Public Const MSWinnerCountry As String = "s_MSWinnerCountry"
Public Const WSWinner As String = "s_WSWinner"
Public Const WSWinnerCountry As String = "s_WSWinnerCountry"
Public Const MD1Winner As String = "s_MD1Winner"
Public Const MD1WinnerCountry As String = "s_MD1WinnerCountry"
Public Const MD2Winner As String = "s_MD2Winner"
Public Const MD2WinnerCountry As String = "s_MD2WinnerCountry"
Public Const WD1Winner As String = "s_WD1Winner"
Public Const WD1WinnerCountry As String = "s_WD1WinnerCountry"
Public Const WD2Winner As String = "s_WD2Winner"
Public Const WD2WinnerCountry As String = "s_WD2WinnerCountry"
Public Const XD1Winner As String = "s_XD1Winner"
Public Const XD1WinnerCountry As String = "s_XD1WinnerCountry"
Public Const XD2Winner As String = "s_XD2Winner"
''' <summary>
''' The s_ names are not keys of either lookup table, so ToColumnName("s_OrgID") returns Nothing.
''' </summary>
Public Const XD2WinnerCountry As String = "s_XD2WinnerCountry"

End Class
#End Region

#Region "Properties"
''' <summary>
''' Typed accessors read and write the current row through the base helpers using the ColumnNames
''' constants; TournamentID goes through GetLong and SetLong because its column is handled as a
''' 64-bit integer.
''' </summary>
Public Overridable Property TournamentID As Long
Get
Return MyBase.GetLong(ColumnNames.TournamentID)
End Get
Set(ByVal Value As Long)
' Writes through SetLong into the loaded row; the s_TournamentID setter also ends up here after
' converting its text.
MyBase.SetLong(ColumnNames.TournamentID, Value)
End Set
End Property

Public Overridable Property StartDate As String
Get
' StartDate is held as a String and read with GetString, so no date parsing happens anywhere in
' this class.
Return MyBase.GetString(ColumnNames.StartDate)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.StartDate, Value)
End Set
End Property

Public Overridable Property HostCountry As String
Get
Return MyBase.GetString(ColumnNames.HostCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.HostCountry, Value)
End Set
End Property

Public Overridable Property HostCity As String
Get
Return MyBase.GetString(ColumnNames.HostCity)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.HostCity, Value)
End Set
End Property

Public Overridable Property Status As String
Get
' Status is plain text; this class attaches no set of allowed values to it.
Return MyBase.GetString(ColumnNames.Status)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.Status, Value)
End Set
End Property

Public Overridable Property TournamentName As String
Get
Return MyBase.GetString(ColumnNames.TournamentName)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.TournamentName, Value)
End Set
End Property

Public Overridable Property OrgID As Long
Get
' OrgID and LevelNo are the other two Long columns, also read with GetLong; Parameters gives them
' Int64 to match.
Return MyBase.GetLong(ColumnNames.OrgID)
End Get
Set(ByVal Value As Long)
MyBase.SetLong(ColumnNames.OrgID, Value)
End Set
End Property

Public Overridable Property LevelNo As Long
Get
Return MyBase.GetLong(ColumnNames.LevelNo)
End Get
Set(ByVal Value As Long)
MyBase.SetLong(ColumnNames.LevelNo, Value)
End Set
End Property

Public Overridable Property Level As String
Get
' Level is a String while LevelNo beside it is a Long; each has its own column and neither
' accessor touches the other.
Return MyBase.GetString(ColumnNames.Level)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.Level, Value)
End Set
End Property

Public Overridable Property MSWinner As String
Get
' MSWinner is the first of the 16 paired winner and country string columns; all of them use
' GetString and SetString in the same way.
Return MyBase.GetString(ColumnNames.MSWinner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.MSWinner, Value)
End Set
End Property

Public Overridable Property MSWinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.MSWinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.MSWinnerCountry, Value)
End Set
End Property

Public Overridable Property WSWinner As String
Get
Return MyBase.GetString(ColumnNames.WSWinner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.WSWinner, Value)
End Set
End Property

Public Overridable Property WSWinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.WSWinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.WSWinnerCountry, Value)
End Set
End Property

Public Overridable Property MD1Winner As String
Get
Return MyBase.GetString(ColumnNames.MD1Winner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.MD1Winner, Value)
End Set
End Property

Public Overridable Property MD1WinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.MD1WinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.MD1WinnerCountry, Value)
End Set
End Property

Public Overridable Property MD2Winner As String
Get
Return MyBase.GetString(ColumnNames.MD2Winner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.MD2Winner, Value)
End Set
End Property

Public Overridable Property MD2WinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.MD2WinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.MD2WinnerCountry, Value)
End Set
End Property

Public Overridable Property WD1Winner As String
Get
Return MyBase.GetString(ColumnNames.WD1Winner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.WD1Winner, Value)
End Set
End Property

Public Overridable Property WD1WinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.WD1WinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.WD1WinnerCountry, Value)
End Set
End Property

Public Overridable Property WD2Winner As String
Get
Return MyBase.GetString(ColumnNames.WD2Winner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.WD2Winner, Value)
End Set
End Property

Public Overridable Property WD2WinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.WD2WinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.WD2WinnerCountry, Value)
End Set
End Property

Public Overridable Property XD1Winner As String
Get
Return MyBase.GetString(ColumnNames.XD1Winner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.XD1Winner, Value)
End Set
End Property

Public Overridable Property XD1WinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.XD1WinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.XD1WinnerCountry, Value)
End Set
End Property

Public Overridable Property XD2Winner As String
Get
Return MyBase.GetString(ColumnNames.XD2Winner)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.XD2Winner, Value)
End Set
End Property

Public Overridable Property XD2WinnerCountry As String
Get
Return MyBase.GetString(ColumnNames.XD2WinnerCountry)
End Get
Set(ByVal Value As String)
MyBase.SetString(ColumnNames.XD2WinnerCountry, Value)
End Set
End Property
#End Region

#Region "String Properties"
''' <summary>
''' Text view of TournamentID: a null column reads as String.Empty and GetLongAsString is not
''' called; otherwise the base helper renders the stored Long as text.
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
' VB's = on strings treats Nothing and "" as equal, so assigning either one makes the column null
' instead of storing a value.
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.TournamentID)
Else
	' Non-empty text goes to SetLongAsString, and the value it returns is then assigned through
	' the typed TournamentID property, which writes it with SetLong.
	Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
End If
End Set
End Property

Public Overridable Property s_StartDate As String
Get
' Same null-to-empty rule as the Long columns, but the text comes from GetStringAsString because
' StartDate is a string column.
If Me.IsColumnNull(ColumnNames.StartDate) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.StartDate)
End If
End Get
Set(ByVal Value As String)
' Setting s_StartDate to "" stores null, not an empty string, so a later IsColumnNull check on
' StartDate is true and reading s_StartDate gives "" again.
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.StartDate)
Else
	' Non-empty text passes through SetStringAsString and then the StartDate setter, so it reaches
	' the column through SetString.
	Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
End If
End Set
End Property

Public Overridable Property s_HostCountry As String
Get
If Me.IsColumnNull(ColumnNames.HostCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.HostCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.HostCountry)
Else
	Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
End If
End Set
End Property

Public Overridable Property s_HostCity As String
Get
If Me.IsColumnNull(ColumnNames.HostCity) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.HostCity)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.HostCity)
Else
	Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
End If
End Set
End Property

Public Overridable Property s_Status As String
Get
' A null Status and a Status cleared through s_Status = "" both read back as "" here, so this
' property alone cannot tell them apart; IsColumnNull can.
If Me.IsColumnNull(ColumnNames.Status) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.Status)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.Status)
Else
	Me.Status = MyBase.SetStringAsString(ColumnNames.Status, Value)
End If
End Set
End Property

Public Overridable Property s_TournamentName As String
Get
If Me.IsColumnNull(ColumnNames.TournamentName) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.TournamentName)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.TournamentName)
Else
	Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
End If
End Set
End Property

''' <summary>
''' Round trip: s_OrgID = "" makes the OrgID column null, so s_OrgID then reads ""; non-empty text
''' instead goes through SetLongAsString and the OrgID setter.
''' </summary>
Public Overridable Property s_OrgID As String
Get
If Me.IsColumnNull(ColumnNames.OrgID) Then
	Return String.Empty
Else
	Return MyBase.GetLongAsString(ColumnNames.OrgID)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.OrgID)
Else
	Me.OrgID = MyBase.SetLongAsString(ColumnNames.OrgID, Value)
End If
End Set
End Property

Public Overridable Property s_LevelNo As String
Get
If Me.IsColumnNull(ColumnNames.LevelNo) Then
	' Checking IsColumnNull first means a row with no LevelNo shows as "" here, while the typed
	' LevelNo getter calls GetLong directly with no null check of its own.
	Return String.Empty
Else
	Return MyBase.GetLongAsString(ColumnNames.LevelNo)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.LevelNo)
Else
	' As with s_TournamentID, the text is passed to SetLongAsString and its result goes through
	' the Overridable LevelNo setter.
	Me.LevelNo = MyBase.SetLongAsString(ColumnNames.LevelNo, Value)
End If
End Set
End Property

Public Overridable Property s_Level As String
Get
If Me.IsColumnNull(ColumnNames.Level) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.Level)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.Level)
Else
	Me.Level = MyBase.SetStringAsString(ColumnNames.Level, Value)
End If
End Set
End Property

''' <summary>
''' The winner and country s_ properties follow the StartDate pattern: null reads as "", and "" or
''' Nothing written here makes the column null rather than storing an empty string.
''' </summary>
Public Overridable Property s_MSWinner As String
Get
If Me.IsColumnNull(ColumnNames.MSWinner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.MSWinner)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.MSWinner)
Else
	Me.MSWinner = MyBase.SetStringAsString(ColumnNames.MSWinner, Value)
End If
End Set
End Property

Public Overridable Property s_MSWinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.MSWinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.MSWinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.MSWinnerCountry)
Else
	Me.MSWinnerCountry = MyBase.SetStringAsString(ColumnNames.MSWinnerCountry, Value)
End If
End Set
End Property

Public Overridable Property s_WSWinner As String
Get
If Me.IsColumnNull(ColumnNames.WSWinner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.WSWinner)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.WSWinner)
Else
	Me.WSWinner = MyBase.SetStringAsString(ColumnNames.WSWinner, Value)
End If
End Set
End Property

Public Overridable Property s_WSWinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.WSWinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.WSWinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.WSWinnerCountry)
Else
	Me.WSWinnerCountry = MyBase.SetStringAsString(ColumnNames.WSWinnerCountry, Value)
End If
End Set
End Property

Public Overridable Property s_MD1Winner As String
Get
If Me.IsColumnNull(ColumnNames.MD1Winner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.MD1Winner)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.MD1Winner)
Else
	Me.MD1Winner = MyBase.SetStringAsString(ColumnNames.MD1Winner, Value)
End If
End Set
End Property

Public Overridable Property s_MD1WinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.MD1WinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.MD1WinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.MD1WinnerCountry)
Else
	Me.MD1WinnerCountry = MyBase.SetStringAsString(ColumnNames.MD1WinnerCountry, Value)
End If
End Set
End Property

Public Overridable Property s_MD2Winner As String
Get
If Me.IsColumnNull(ColumnNames.MD2Winner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.MD2Winner)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.MD2Winner)
Else
	Me.MD2Winner = MyBase.SetStringAsString(ColumnNames.MD2Winner, Value)
End If
End Set
End Property

Public Overridable Property s_MD2WinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.MD2WinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.MD2WinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.MD2WinnerCountry)
Else
	Me.MD2WinnerCountry = MyBase.SetStringAsString(ColumnNames.MD2WinnerCountry, Value)
End If
End Set
End Property

Public Overridable Property s_WD1Winner As String
Get
If Me.IsColumnNull(ColumnNames.WD1Winner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.WD1Winner)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.WD1Winner)
Else
	Me.WD1Winner = MyBase.SetStringAsString(ColumnNames.WD1Winner, Value)
End If
End Set
End Property

Public Overridable Property s_WD1WinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.WD1WinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.WD1WinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.WD1WinnerCountry)
Else
	Me.WD1WinnerCountry = MyBase.SetStringAsString(ColumnNames.WD1WinnerCountry, Value)
End If
End Set
End Property

Public Overridable Property s_WD2Winner As String
Get
If Me.IsColumnNull(ColumnNames.WD2Winner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.WD2Winner)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.WD2Winner)
Else
	Me.WD2Winner = MyBase.SetStringAsString(ColumnNames.WD2Winner, Value)
End If
End Set
End Property

Public Overridable Property s_WD2WinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.WD2WinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.WD2WinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.WD2WinnerCountry)
Else
	Me.WD2WinnerCountry = MyBase.SetStringAsString(ColumnNames.WD2WinnerCountry, Value)
End If
End Set
End Property

Public Overridable Property s_XD1Winner As String
Get
If Me.IsColumnNull(ColumnNames.XD1Winner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.XD1Winner)
End If
End Get
Set(ByVal Value As String)
' The empty-string check runs before any conversion, so "" never reaches SetStringAsString.
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.XD1Winner)
Else
	Me.XD1Winner = MyBase.SetStringAsString(ColumnNames.XD1Winner, Value)
End If
End Set
End Property

Public Overridable Property s_XD1WinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.XD1WinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.XD1WinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.XD1WinnerCountry)
Else
	Me.XD1WinnerCountry = MyBase.SetStringAsString(ColumnNames.XD1WinnerCountry, Value)
End If
End Set
End Property

Public Overridable Property s_XD2Winner As String
Get
If Me.IsColumnNull(ColumnNames.XD2Winner) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.XD2Winner)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.XD2Winner)
Else
	Me.XD2Winner = MyBase.SetStringAsString(ColumnNames.XD2Winner, Value)
End If
End Set
End Property

Public Overridable Property s_XD2WinnerCountry As String
Get
If Me.IsColumnNull(ColumnNames.XD2WinnerCountry) Then
	Return String.Empty
Else
	Return MyBase.GetStringAsString(ColumnNames.XD2WinnerCountry)
End If
End Get
Set(ByVal Value As String)
If String.Empty = Value Then
	Me.SetColumnNull(ColumnNames.XD2WinnerCountry)
Else
	' Last of the 25 string properties; it writes through Me.XD2WinnerCountry, an Overridable
	' property, so an override in a subclass also sees every value set through s_XD2WinnerCountry.
	Me.XD2WinnerCountry = MyBase.SetStringAsString(ColumnNames.XD2WinnerCountry, Value)
End If
End Set
End Property
#End Region

#Region "Where Clause"
''' <summary>
''' Keeps one WhereParameter per column for the entity given to New. The first read of a column
''' property asks TearOff for a parameter, which also registers it with the entity's Query; later
''' reads return the cached object, so the column is added once. WhereClauseReset clears both the
''' cache and the Query's where list.
''' </summary>
Public Class WhereClause

#Region "TearOff's"
''' <summary>
''' Unlike the cached properties of WhereClause, each read of a property here creates and registers
''' another WhereParameter, so reading TearOff.Status twice adds two Status conditions to the Query.
''' </summary>
Public class TearOffWhereParameter

''' <summary>
''' Keeps the owning clause so each property can reach the entity's Query through the clause's
''' private _entity field, which a nested class is allowed to read.
''' </summary>
Public Sub New(ByVal clause As WhereClause)
Me._clause = clause
End Sub

Public ReadOnly Property TournamentID() As WhereParameter
Get
	' The new condition starts with Operand.Equal and a fresh SQLiteParameter from Parameters, and
	' is added to the Query before being returned, so it takes part in the next load even if the
	' caller discards the result.
	Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property StartDate() As WhereParameter
Get
	' A StartDate condition carries a String parameter, so its value is sent to the query as text.
	Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property HostCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property HostCity() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCity, Parameters.HostCity, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property Status() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.Status, Parameters.Status, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property TournamentName() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property OrgID() As WhereParameter
Get
	' OrgID conditions take the Int64 parameter from Parameters and the column name from
	' ColumnNames; both must name the same column.
	Dim where As WhereParameter = New WhereParameter(ColumnNames.OrgID, Parameters.OrgID, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property LevelNo() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.LevelNo, Parameters.LevelNo, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property Level() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.Level, Parameters.Level, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

''' <summary>
''' Each read also appends to the Query's where list, even when the caller only wants to look at the
''' returned object, so reading a tear-off property always has that side effect.
''' </summary>
Public ReadOnly Property MSWinner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.MSWinner, Parameters.MSWinner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property MSWinnerCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.MSWinnerCountry, Parameters.MSWinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property WSWinner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.WSWinner, Parameters.WSWinner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property WSWinnerCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.WSWinnerCountry, Parameters.WSWinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD1Winner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.MD1Winner, Parameters.MD1Winner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD1WinnerCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.MD1WinnerCountry, Parameters.MD1WinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD2Winner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.MD2Winner, Parameters.MD2Winner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD2WinnerCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.MD2WinnerCountry, Parameters.MD2WinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD1Winner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.WD1Winner, Parameters.WD1Winner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD1WinnerCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.WD1WinnerCountry, Parameters.WD1WinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD2Winner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.WD2Winner, Parameters.WD2Winner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD2WinnerCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.WD2WinnerCountry, Parameters.WD2WinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD1Winner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.XD1Winner, Parameters.XD1Winner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD1WinnerCountry() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.XD1WinnerCountry, Parameters.XD1WinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD2Winner() As WhereParameter
Get
	Dim where As WhereParameter = New WhereParameter(ColumnNames.XD2Winner, Parameters.XD2Winner, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD2WinnerCountry() As WhereParameter
Get
	' Last tear-off; every property above it follows the same three steps: build the condition,
	' register it with the Query, return it.
	Dim where As WhereParameter = New WhereParameter(ColumnNames.XD2WinnerCountry, Parameters.XD2WinnerCountry, WhereParameter.Operand.Equal)
	Me._clause._entity.Query.AddWhereParemeter(where)
	Return where
End Get
End Property

''' <summary>
''' Owning clause; set once in New and never replaced.
''' </summary>
Private _clause as WhereClause
End Class
#End Region	

''' <summary>
''' The first read tears off a TournamentID condition and registers it; later reads return the same
''' object, so reading Where.TournamentID three times still adds only one condition until
''' WhereClauseReset.
''' </summary>
Public ReadOnly Property TournamentID() As WhereParameter 
Get
If _TournamentID_W Is Nothing Then
	_TournamentID_W = TearOff.TournamentID
End If
Return _TournamentID_W
End Get
End Property

Public ReadOnly Property StartDate() As WhereParameter 
Get
If _StartDate_W Is Nothing Then
	_StartDate_W = TearOff.StartDate
End If
Return _StartDate_W
End Get
End Property

Public ReadOnly Property HostCountry() As WhereParameter 
Get
If _HostCountry_W Is Nothing Then
	_HostCountry_W = TearOff.HostCountry
End If
Return _HostCountry_W
End Get
End Property

Public ReadOnly Property HostCity() As WhereParameter 
Get
If _HostCity_W Is Nothing Then
	_HostCity_W = TearOff.HostCity
End If
Return _HostCity_W
End Get
End Property

Public ReadOnly Property Status() As WhereParameter 
Get
If _Status_W Is Nothing Then
	_Status_W = TearOff.Status
End If
Return _Status_W
End Get
End Property

Public ReadOnly Property TournamentName() As WhereParameter 
Get
If _TournamentName_W Is Nothing Then
	_TournamentName_W = TearOff.TournamentName
End If
Return _TournamentName_W
End Get
End Property

Public ReadOnly Property OrgID() As WhereParameter 
Get
If _OrgID_W Is Nothing Then
	_OrgID_W = TearOff.OrgID
End If
Return _OrgID_W
End Get
End Property

Public ReadOnly Property LevelNo() As WhereParameter 
Get
If _LevelNo_W Is Nothing Then
	_LevelNo_W = TearOff.LevelNo
End If
Return _LevelNo_W
End Get
End Property

Public ReadOnly Property Level() As WhereParameter 
Get
If _Level_W Is Nothing Then
	_Level_W = TearOff.Level
End If
Return _Level_W
End Get
End Property

Public ReadOnly Property MSWinner() As WhereParameter 
Get
If _MSWinner_W Is Nothing Then
	_MSWinner_W = TearOff.MSWinner
End If
Return _MSWinner_W
End Get
End Property

Public ReadOnly Property MSWinnerCountry() As WhereParameter 
Get
If _MSWinnerCountry_W Is Nothing Then
	_MSWinnerCountry_W = TearOff.MSWinnerCountry
End If
Return _MSWinnerCountry_W
End Get
End Property

Public ReadOnly Property WSWinner() As WhereParameter 
Get
If _WSWinner_W Is Nothing Then
	_WSWinner_W = TearOff.WSWinner
End If
Return _WSWinner_W
End Get
End Property

Public ReadOnly Property WSWinnerCountry() As WhereParameter 
Get
If _WSWinnerCountry_W Is Nothing Then
	_WSWinnerCountry_W = TearOff.WSWinnerCountry
End If
Return _WSWinnerCountry_W
End Get
End Property

''' <summary>
''' MD1Winner and MD2Winner have separate caches, so filtering on both adds two independent
''' conditions.
''' </summary>
Public ReadOnly Property MD1Winner() As WhereParameter 
Get
If _MD1Winner_W Is Nothing Then
	_MD1Winner_W = TearOff.MD1Winner
End If
Return _MD1Winner_W
End Get
End Property

Public ReadOnly Property MD1WinnerCountry() As WhereParameter 
Get
If _MD1WinnerCountry_W Is Nothing Then
	_MD1WinnerCountry_W = TearOff.MD1WinnerCountry
End If
Return _MD1WinnerCountry_W
End Get
End Property

Public ReadOnly Property MD2Winner() As WhereParameter 
Get
If _MD2Winner_W Is Nothing Then
	_MD2Winner_W = TearOff.MD2Winner
End If
Return _MD2Winner_W
End Get
End Property

Public ReadOnly Property MD2WinnerCountry() As WhereParameter 
Get
If _MD2WinnerCountry_W Is Nothing Then
	_MD2WinnerCountry_W = TearOff.MD2WinnerCountry
End If
Return _MD2WinnerCountry_W
End Get
End Property

Public ReadOnly Property WD1Winner() As WhereParameter 
Get
If _WD1Winner_W Is Nothing Then
	_WD1Winner_W = TearOff.WD1Winner
End If
Return _WD1Winner_W
End Get
End Property

Public ReadOnly Property WD1WinnerCountry() As WhereParameter 
Get
If _WD1WinnerCountry_W Is Nothing Then
	_WD1WinnerCountry_W = TearOff.WD1WinnerCountry
End If
Return _WD1WinnerCountry_W
End Get
End Property

Public ReadOnly Property WD2Winner() As WhereParameter 
Get
If _WD2Winner_W Is Nothing Then
	_WD2Winner_W = TearOff.WD2Winner
End If
Return _WD2Winner_W
End Get
End Property

Public ReadOnly Property WD2WinnerCountry() As WhereParameter 
Get
If _WD2WinnerCountry_W Is Nothing Then
	_WD2WinnerCountry_W = TearOff.WD2WinnerCountry
End If
Return _WD2WinnerCountry_W
End Get
End Property

Public ReadOnly Property XD1Winner() As WhereParameter 
Get
If _XD1Winner_W Is Nothing Then
	_XD1Winner_W = TearOff.XD1Winner
End If
Return _XD1Winner_W
End Get
End Property

Public ReadOnly Property XD1WinnerCountry() As WhereParameter 
Get
If _XD1WinnerCountry_W Is Nothing Then
	_XD1WinnerCountry_W = TearOff.XD1WinnerCountry
End If
Return _XD1WinnerCountry_W
End Get
End Property

Public ReadOnly Property XD2Winner() As WhereParameter 
Get
If _XD2Winner_W Is Nothing Then
	_XD2Winner_W = TearOff.XD2Winner
End If
Return _XD2Winner_W
End Get
End Property

''' <summary>
''' After WhereClauseReset this field is Nothing again, so the next read registers a new
''' XD2WinnerCountry condition.
''' </summary>
Public ReadOnly Property XD2WinnerCountry() As WhereParameter 
Get
If _XD2WinnerCountry_W Is Nothing Then
	_XD2WinnerCountry_W = TearOff.XD2WinnerCountry
End If
Return _XD2WinnerCountry_W
End Get
End Property

''' <summary>
''' Per-column caches; Nothing means this clause has not yet registered a condition for that column.
''' </summary>
Private _TournamentID_W As WhereParameter = Nothing
Private _StartDate_W As WhereParameter = Nothing
Private _HostCountry_W As WhereParameter = Nothing
Private _HostCity_W As WhereParameter = Nothing
Private _Status_W As WhereParameter = Nothing
Private _TournamentName_W As WhereParameter = Nothing
Private _OrgID_W As WhereParameter = Nothing
Private _LevelNo_W As WhereParameter = Nothing
Private _Level_W As WhereParameter = Nothing
Private _MSWinner_W As WhereParameter = Nothing
Private _MSWinnerCountry_W As WhereParameter = Nothing
Private _WSWinner_W As WhereParameter = Nothing
Private _WSWinnerCountry_W As WhereParameter = Nothing
Private _MD1Winner_W As WhereParameter = Nothing
Private _MD1WinnerCountry_W As WhereParameter = Nothing
Private _MD2Winner_W As WhereParameter = Nothing
Private _MD2WinnerCountry_W As WhereParameter = Nothing
Private _WD1Winner_W As WhereParameter = Nothing
Private _WD1WinnerCountry_W As WhereParameter = Nothing
Private _WD2Winner_W As WhereParameter = Nothing
Private _WD2WinnerCountry_W As WhereParameter = Nothing
Private _XD1Winner_W As WhereParameter = Nothing
Private _XD1WinnerCountry_W As WhereParameter = Nothing
Private _XD2Winner_W As WhereParameter = Nothing
Private _XD2WinnerCountry_W As WhereParameter = Nothing

''' <summary>
''' Clears every cache and then the Query's where list. Clearing only the caches would leave old
''' conditions in the Query, and flushing only would leave cached objects no longer in it, so a
''' later read would return a parameter that takes no part in the next load.
''' </summary>
Public Sub WhereClauseReset()

_TournamentID_W = Nothing
_StartDate_W = Nothing
_HostCountry_W = Nothing
_HostCity_W = Nothing
_Status_W = Nothing
_TournamentName_W = Nothing
_OrgID_W = Nothing
_LevelNo_W = Nothing
_Level_W = Nothing
_MSWinner_W = Nothing
_MSWinnerCountry_W = Nothing
_WSWinner_W = Nothing
_WSWinnerCountry_W = Nothing
_MD1Winner_W = Nothing
_MD1WinnerCountry_W = Nothing
_MD2Winner_W = Nothing
_MD2WinnerCountry_W = Nothing
_WD1Winner_W = Nothing
_WD1WinnerCountry_W = Nothing
_WD2Winner_W = Nothing
_WD2WinnerCountry_W = Nothing
_XD1Winner_W = Nothing
_XD1WinnerCountry_W = Nothing
_XD2Winner_W = Nothing
_XD2WinnerCountry_W = Nothing
' Runs after the caches are cleared, so nothing cached outlives the flush.
Me._entity.Query.FlushWhereParameters()

End Sub

''' <summary>
''' Typed as BusinessEntity, which exposes Query; it is the V_TournamentSummary instance passed in
''' by the Where property.
''' </summary>
Private _entity As BusinessEntity
''' <summary>
''' Binds the clause to one entity; the tear-off and every cached parameter register with that
''' entity's Query.
''' </summary>
Public Sub New(ByVal entity As BusinessEntity)
Me._entity = entity
End Sub

Private _tearOff As TearOffWhereParameter = Nothing

''' <summary>
''' One tear-off per clause, made on first use; it keeps no per-column state, only a back reference
''' to this clause.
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
''' Lazily creates a clause bound to Me; every later read returns that same clause until FlushData
''' clears it.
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
''' Same structure as WhereClause, for aggregates: cached per-column AggregateParameter objects,
''' each registered once with the entity's Query through AddAggregateParameter and cleared together
''' by AggregateClauseReset.
''' </summary>
Public class AggregateClause

#Region "AggregateParameter TearOff's"
''' <summary>
''' Each property read creates and registers another AggregateParameter, so going through TearOff
''' instead of the cached properties aggregates the same column more than once.
''' </summary>
Public class TearOffAggregateParameter

Public Sub New(ByVal clause As AggregateClause)
Me._clause = clause
End Sub

Public ReadOnly Property TournamentID() As AggregateParameter
Get
	' The local is named where but holds an AggregateParameter built from only the column name and
	' a fresh SQLiteParameter; no operand is given, unlike the where tear-offs.
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property StartDate() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property HostCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCountry, Parameters.HostCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property HostCity() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCity, Parameters.HostCity)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property Status() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Status, Parameters.Status)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property TournamentName() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property OrgID() As AggregateParameter
Get
	' Aggregating OrgID carries the Int64 parameter, the same DbType its where condition uses.
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.OrgID, Parameters.OrgID)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property LevelNo() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LevelNo, Parameters.LevelNo)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property Level() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Level, Parameters.Level)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property MSWinner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSWinner, Parameters.MSWinner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property MSWinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSWinnerCountry, Parameters.MSWinnerCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property WSWinner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSWinner, Parameters.WSWinner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property WSWinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSWinnerCountry, Parameters.WSWinnerCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD1Winner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MD1Winner, Parameters.MD1Winner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD1WinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MD1WinnerCountry, Parameters.MD1WinnerCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD2Winner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MD2Winner, Parameters.MD2Winner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property MD2WinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MD2WinnerCountry, Parameters.MD2WinnerCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD1Winner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WD1Winner, Parameters.WD1Winner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD1WinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WD1WinnerCountry, Parameters.WD1WinnerCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD2Winner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WD2Winner, Parameters.WD2Winner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property WD2WinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WD2WinnerCountry, Parameters.WD2WinnerCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD1Winner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XD1Winner, Parameters.XD1Winner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD1WinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XD1WinnerCountry, Parameters.XD1WinnerCountry)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD2Winner() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XD2Winner, Parameters.XD2Winner)
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property

Public ReadOnly Property XD2WinnerCountry() As AggregateParameter
Get
	Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XD2WinnerCountry, Parameters.XD2WinnerCountry)
	' Final aggregate tear-off; as with the where tear-offs, reading it twice registers two
	' aggregate parameters for XD2WinnerCountry.
	Me._clause._entity.Query.AddAggregateParameter(where)
	Return where
End Get
End Property


Private _clause as AggregateClause
End Class
#End Region	

''' <summary>
''' The first read registers a TournamentID aggregate and caches it; later reads of
''' Aggregate.TournamentID return that same object rather than adding a second.
''' </summary>
Public ReadOnly Property TournamentID() As AggregateParameter 
Get
If _TournamentID_W Is Nothing Then
	_TournamentID_W = TearOff.TournamentID
End If
Return _TournamentID_W
End Get
End Property

Public ReadOnly Property StartDate() As AggregateParameter 
Get
If _StartDate_W Is Nothing Then
	_StartDate_W = TearOff.StartDate
End If
Return _StartDate_W
End Get
End Property

Public ReadOnly Property HostCountry() As AggregateParameter 
Get
If _HostCountry_W Is Nothing Then
	_HostCountry_W = TearOff.HostCountry
End If
Return _HostCountry_W
End Get
End Property

Public ReadOnly Property HostCity() As AggregateParameter 
Get
If _HostCity_W Is Nothing Then
	_HostCity_W = TearOff.HostCity
End If
Return _HostCity_W
End Get
End Property

Public ReadOnly Property Status() As AggregateParameter 
Get
If _Status_W Is Nothing Then
	_Status_W = TearOff.Status
End If
Return _Status_W
End Get
End Property

Public ReadOnly Property TournamentName() As AggregateParameter 
Get
If _TournamentName_W Is Nothing Then
	_TournamentName_W = TearOff.TournamentName
End If
Return _TournamentName_W
End Get
End Property

Public ReadOnly Property OrgID() As AggregateParameter 
Get
If _OrgID_W Is Nothing Then
	_OrgID_W = TearOff.OrgID
End If
Return _OrgID_W
End Get
End Property

Public ReadOnly Property LevelNo() As AggregateParameter 
Get
If _LevelNo_W Is Nothing Then
	_LevelNo_W = TearOff.LevelNo
End If
Return _LevelNo_W
End Get
End Property

Public ReadOnly Property Level() As AggregateParameter 
Get
If _Level_W Is Nothing Then
	_Level_W = TearOff.Level
End If
Return _Level_W
End Get
End Property

Public ReadOnly Property MSWinner() As AggregateParameter 
Get
If _MSWinner_W Is Nothing Then
	_MSWinner_W = TearOff.MSWinner
End If
Return _MSWinner_W
End Get
End Property

Public ReadOnly Property MSWinnerCountry() As AggregateParameter 
Get
If _MSWinnerCountry_W Is Nothing Then
	_MSWinnerCountry_W = TearOff.MSWinnerCountry
End If
Return _MSWinnerCountry_W
End Get
End Property

Public ReadOnly Property WSWinner() As AggregateParameter 
Get
If _WSWinner_W Is Nothing Then
	_WSWinner_W = TearOff.WSWinner
End If
Return _WSWinner_W
End Get
End Property

Public ReadOnly Property WSWinnerCountry() As AggregateParameter 
Get
If _WSWinnerCountry_W Is Nothing Then
	_WSWinnerCountry_W = TearOff.WSWinnerCountry
End If
Return _WSWinnerCountry_W
End Get
End Property

Public ReadOnly Property MD1Winner() As AggregateParameter 
Get
If _MD1Winner_W Is Nothing Then
	_MD1Winner_W = TearOff.MD1Winner
End If
Return _MD1Winner_W
End Get
End Property

Public ReadOnly Property MD1WinnerCountry() As AggregateParameter 
Get
If _MD1WinnerCountry_W Is Nothing Then
	_MD1WinnerCountry_W = TearOff.MD1WinnerCountry
End If
Return _MD1WinnerCountry_W
End Get
End Property

Public ReadOnly Property MD2Winner() As AggregateParameter 
Get
If _MD2Winner_W Is Nothing Then
	_MD2Winner_W = TearOff.MD2Winner
End If
Return _MD2Winner_W
End Get
End Property

Public ReadOnly Property MD2WinnerCountry() As AggregateParameter 
Get
If _MD2WinnerCountry_W Is Nothing Then
	_MD2WinnerCountry_W = TearOff.MD2WinnerCountry
End If
Return _MD2WinnerCountry_W
End Get
End Property

Public ReadOnly Property WD1Winner() As AggregateParameter 
Get
If _WD1Winner_W Is Nothing Then
	_WD1Winner_W = TearOff.WD1Winner
End If
Return _WD1Winner_W
End Get
End Property

Public ReadOnly Property WD1WinnerCountry() As AggregateParameter 
Get
If _WD1WinnerCountry_W Is Nothing Then
	_WD1WinnerCountry_W = TearOff.WD1WinnerCountry
End If
Return _WD1WinnerCountry_W
End Get
End Property

Public ReadOnly Property WD2Winner() As AggregateParameter 
Get
If _WD2Winner_W Is Nothing Then
	_WD2Winner_W = TearOff.WD2Winner
End If
Return _WD2Winner_W
End Get
End Property

Public ReadOnly Property WD2WinnerCountry() As AggregateParameter 
Get
If _WD2WinnerCountry_W Is Nothing Then
	_WD2WinnerCountry_W = TearOff.WD2WinnerCountry
End If
Return _WD2WinnerCountry_W
End Get
End Property

Public ReadOnly Property XD1Winner() As AggregateParameter 
Get
If _XD1Winner_W Is Nothing Then
	_XD1Winner_W = TearOff.XD1Winner
End If
Return _XD1Winner_W
End Get
End Property

Public ReadOnly Property XD1WinnerCountry() As AggregateParameter 
Get
If _XD1WinnerCountry_W Is Nothing Then
	_XD1WinnerCountry_W = TearOff.XD1WinnerCountry
End If
Return _XD1WinnerCountry_W
End Get
End Property

Public ReadOnly Property XD2Winner() As AggregateParameter 
Get
If _XD2Winner_W Is Nothing Then
	_XD2Winner_W = TearOff.XD2Winner
End If
Return _XD2Winner_W
End Get
End Property

''' <summary>
''' After AggregateClauseReset this cache is Nothing and the next read registers a fresh aggregate
''' for XD2WinnerCountry.
''' </summary>
Public ReadOnly Property XD2WinnerCountry() As AggregateParameter 
Get
If _XD2WinnerCountry_W Is Nothing Then
	_XD2WinnerCountry_W = TearOff.XD2WinnerCountry
End If
Return _XD2WinnerCountry_W
End Get
End Property

''' <summary>
''' Aggregate caches use the same _W names as the where fields but are private to AggregateClause,
''' so the two sets never overlap.
''' </summary>
Private _TournamentID_W As AggregateParameter = Nothing
Private _StartDate_W As AggregateParameter = Nothing
Private _HostCountry_W As AggregateParameter = Nothing
Private _HostCity_W As AggregateParameter = Nothing
Private _Status_W As AggregateParameter = Nothing
Private _TournamentName_W As AggregateParameter = Nothing
Private _OrgID_W As AggregateParameter = Nothing
Private _LevelNo_W As AggregateParameter = Nothing
Private _Level_W As AggregateParameter = Nothing
Private _MSWinner_W As AggregateParameter = Nothing
Private _MSWinnerCountry_W As AggregateParameter = Nothing
Private _WSWinner_W As AggregateParameter = Nothing
Private _WSWinnerCountry_W As AggregateParameter = Nothing
Private _MD1Winner_W As AggregateParameter = Nothing
Private _MD1WinnerCountry_W As AggregateParameter = Nothing
Private _MD2Winner_W As AggregateParameter = Nothing
Private _MD2WinnerCountry_W As AggregateParameter = Nothing
Private _WD1Winner_W As AggregateParameter = Nothing
Private _WD1WinnerCountry_W As AggregateParameter = Nothing
Private _WD2Winner_W As AggregateParameter = Nothing
Private _WD2WinnerCountry_W As AggregateParameter = Nothing
Private _XD1Winner_W As AggregateParameter = Nothing
Private _XD1WinnerCountry_W As AggregateParameter = Nothing
Private _XD2Winner_W As AggregateParameter = Nothing
Private _XD2WinnerCountry_W As AggregateParameter = Nothing

''' <summary>
''' Clears the caches and the Query's aggregate list together, for the same reason as
''' WhereClauseReset: the cached objects and the registered parameters must stay in step.
''' </summary>
Public Sub AggregateClauseReset()

_TournamentID_W = Nothing
_StartDate_W = Nothing
_HostCountry_W = Nothing
_HostCity_W = Nothing
_Status_W = Nothing
_TournamentName_W = Nothing
_OrgID_W = Nothing
_LevelNo_W = Nothing
_Level_W = Nothing
_MSWinner_W = Nothing
_MSWinnerCountry_W = Nothing
_WSWinner_W = Nothing
_WSWinnerCountry_W = Nothing
_MD1Winner_W = Nothing
_MD1WinnerCountry_W = Nothing
_MD2Winner_W = Nothing
_MD2WinnerCountry_W = Nothing
_WD1Winner_W = Nothing
_WD1WinnerCountry_W = Nothing
_WD2Winner_W = Nothing
_WD2WinnerCountry_W = Nothing
_XD1Winner_W = Nothing
_XD1WinnerCountry_W = Nothing
_XD2Winner_W = Nothing
_XD2WinnerCountry_W = Nothing
Me._entity.Query.FlushAggregateParameters()

End Sub

''' <summary>
''' Entity whose Query receives the aggregate parameters; supplied once by the Aggregate property.
''' </summary>
Private _entity As BusinessEntity
''' <summary>
''' Binds the aggregate clause to one entity, as WhereClause does for conditions.
''' </summary>
Public Sub New(ByVal entity As BusinessEntity)
Me._entity = entity
End Sub

Private _tearOff As TearOffAggregateParameter = Nothing

''' <summary>
''' Built on first use and shared by all cached aggregate properties of this clause.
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

''' <summary>
''' Lazily creates the aggregate clause bound to Me; FlushData clears it, and the next read creates
''' a new one with empty caches.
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
''' Returns Nothing, so this class supplies no insert command; it offers only reads through Query
''' and in-memory property access.
''' </summary>
Protected Overrides Function GetInsertCommand() As IDbCommand
Return Nothing
End Function

''' <summary>
''' Same for updates: no update command is supplied here, so values set through the properties have
''' no command from this class to write them back.
''' </summary>
Protected Overrides Function GetUpdateCommand() As IDbCommand
Return Nothing
End Function

''' <summary>
''' No delete command is supplied either; together with the two hooks above, the class provides
''' querying and access to loaded values only.
''' </summary>
Protected Overrides Function GetDeleteCommand() As IDbCommand
Return Nothing
End Function

End Class
