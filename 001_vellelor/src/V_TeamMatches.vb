Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' Entity over the V_TeamMatches view. Each row joins a team match with one of its games, plus the
''' two line-ups, players, rankings and country names. It supports loading, filtering through Where,
''' and aggregate queries through Aggregate. The insert, update and delete command getters all
''' return Nothing, so loaded rows are for reading.
''' </summary>
Public Class V_TeamMatches
    Inherits SQLiteEntity

    ''' <summary>
    ''' Nothing until the Where property is first read, and again after FlushData.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    ''' <summary>
    ''' Nothing until the Aggregate property is first read, and again after FlushData.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing

    ''' <summary>
    ''' QuerySource and MappingName both name the view. They must match its name in the SQLite
    ''' database, since that is the only source name this class supplies.
    ''' </summary>
    Public Sub New() 
        ' These assignments finish before the constructor returns. No caller can therefore reach
        ' LoadAll, Where or Aggregate while QuerySource is still unset.
        Me.QuerySource = "V_TeamMatches"
        ' This is the same literal as QuerySource. Renaming the view means changing both strings
        ' here. Renaming one of its columns also means changing the matching ColumnNames constant,
        ' because every getter, setter and parameter takes its column text from there.
        Me.MappingName = "V_TeamMatches"
    End Sub

    ''' <summary>
    ''' Only forwards to the base class. Any row it adds has no insert command behind it; see
    ''' GetInsertCommand.
    ''' </summary>
    Public Overrides Sub AddNew()
        ' AddNew sets no column here, so each column of the new row holds whatever the base class
        ' gives it. Check IsColumnNull, or read the s_ form, before trusting a typed Long getter
        ' on that row.
        MyBase.AddNew()
    End Sub

	''' <summary>
	''' Drops the cached Where and Aggregate clause objects together with the loaded data. The next
	''' read of Where or Aggregate then builds a new clause with empty per-column caches, instead of
	''' handing back parameters created before the flush. This only drops the references; it does
	''' not call WhereClauseReset or AggregateClauseReset. Within this class those two methods are
	''' the calls that flush parameters already registered on the Query.
	''' </summary>
	Public Overrides Sub FlushData()
		' Set to Nothing before MyBase.FlushData runs, so the Where property builds a fresh clause
		' from then on.
		Me._whereClause = Nothing
		' The AggregateClause holds its own TearOff object. Dropping the clause drops that object
		' too, and the next Aggregate read builds both again from scratch.
		Me._aggregateClause = Nothing		
		' This runs only once both fields are Nothing. Any read of Where or Aggregate made from
		' here on, including one made from inside the base flush, creates a new clause object
		' rather than returning a dropped one.
		MyBase.FlushData()
	End Sub


    		
	''' <summary>
	''' Loads through the same Query object on which Where and Aggregate register their parameters.
	''' Reset those clauses first when earlier conditions must not apply to this call. The Boolean
	''' from Query.Load is returned unchanged.
	''' </summary>
	Public Function LoadAll() As Boolean
		
		' The conditions are whatever parameters the Query holds at this moment. For example, one
		' read of Where.Stage plus two reads of Where.TearOff.MatchNo leave three where parameters
		' registered. All three are still there when Load is called, unless WhereClauseReset ran
		' in between.
		Return Me.Query.Load()
		
	End Function

    ''' <summary>
    ''' A Long cannot hold a null, so this getter has no way to report a missing value. Where
    ''' MatchID may be null, use s_MatchID or IsColumnNull(ColumnNames.MatchID). The same applies to
    ''' every Long property in this class.
    ''' </summary>
    Public Overridable Property MatchID As Long
        Get
            ' ColumnNames.MatchID is qualified because a bare MatchID inside this class names this
            ' property. Using the bare name here would make the getter call itself.
            Return MyBase.GetLong(ColumnNames.MatchID)
        End Get
        Set(ByVal Value As Long)
            ' s_MatchID writes through this setter for every non-empty text it accepts. Logic
            ' placed here therefore also covers string assignments, but not null assignments,
            ' which go straight to SetColumnNull.
            MyBase.SetLong(ColumnNames.MatchID, Value)
        End Set
    End Property

    ''' <summary>
    ''' TournamentID is Long, like MatchID. Its where and aggregate parameters come from
    ''' Parameters.TournamentID, which is typed DbType.Int64 to match.
    ''' </summary>
    Public Overridable Property TournamentID As Long
        Get
            Return MyBase.GetLong(ColumnNames.TournamentID)
        End Get
        Set(ByVal Value As Long)
            ' This setter is reached by direct assignment, and also by s_TournamentID once
            ' SetLongAsString has converted the text.
            MyBase.SetLong(ColumnNames.TournamentID, Value)
        End Set
    End Property

    ''' <summary>
    ''' String columns can be null as well. s_GroupName and IsColumnNull(ColumnNames.GroupName) are
    ''' this class's ways of exposing that state.
    ''' </summary>
    Public Overridable Property GroupName As String
        Get
            ' This getter uses GetString. The s_GroupName counterpart uses GetStringAsString
            ' behind an IsColumnNull check, so the two getters take different base paths for the
            ' same column.
            Return MyBase.GetString(ColumnNames.GroupName)
        End Get
        Set(ByVal Value As String)
            ' Value is passed to SetString unchanged. Only s_GroupName has a branch that turns
            ' String.Empty or Nothing into SetColumnNull.
            MyBase.SetString(ColumnNames.GroupName, Value)
        End Set
    End Property

    ''' <summary>
    ''' Stage is a String column. Its where and aggregate parameters are typed DbType.String in
    ''' Parameters.Stage.
    ''' </summary>
    Public Overridable Property Stage As String
        Get
            Return MyBase.GetString(ColumnNames.Stage)
        End Get
        Set(ByVal Value As String)
            ' Assigning Nothing here hands Nothing straight to SetString. s_Stage is the property
            ' that calls SetColumnNull explicitly for that case.
            MyBase.SetString(ColumnNames.Stage, Value)
        End Set
    End Property

    ''' <summary>
    ''' MatchNo is Long and bound as Int64, like GameNo. Both numbering columns go through GetLong,
    ''' unlike the String score columns Score1 to Score3.
    ''' </summary>
    Public Overridable Property MatchNo As Long
        Get
            Return MyBase.GetLong(ColumnNames.MatchNo)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MatchNo, Value)
        End Set
    End Property

    ''' <summary>
    ''' The suffix 1 ties CountryID1 to CountryName1 and CountryCode1 by name only. Nothing in this
    ''' class checks that these three columns agree within a row.
    ''' </summary>
    Public Overridable Property CountryID1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.CountryID1, Value)
        End Set
    End Property

    ''' <summary>
    ''' This differs from CountryID1 only in its column constant. CountryName2 and CountryCode2 are
    ''' linked to it by name alone.
    ''' </summary>
    Public Overridable Property CountryID2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID2)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.CountryID2, Value)
        End Set
    End Property

    ''' <summary>
    ''' CountryID1Score is read as a Long, so comparing two rows' values in code compares numbers,
    ''' and 10 is greater than 9. Score1 values "10" and "9" compare as text, where "10" comes
    ''' first.
    ''' </summary>
    Public Overridable Property CountryID1Score As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID1Score)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.CountryID1Score, Value)
        End Set
    End Property

    ''' <summary>
    ''' CountryID2Score has the same Long handling as CountryID1Score, for the second country
    ''' column.
    ''' </summary>
    Public Overridable Property CountryID2Score As Long
        Get
            Return MyBase.GetLong(ColumnNames.CountryID2Score)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.CountryID2Score, Value)
        End Set
    End Property

    ''' <summary>
    ''' WinCountryID is read and written as a String, although CountryID1 and CountryID2 are Long.
    ''' Comparing it with either of them in code means converting one side first. A where condition
    ''' on it is bound as a string parameter.
    ''' </summary>
    Public Overridable Property WinCountryID As String
        Get
            Return MyBase.GetString(ColumnNames.WinCountryID)
        End Get
        Set(ByVal Value As String)
            ' With Option Strict Off, a Long assigned here is converted to its text before
            ' SetString sees it. With Option Strict On that assignment does not compile, so the
            ' conversion has to be written out by the caller.
            MyBase.SetString(ColumnNames.WinCountryID, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayType and GamePlayType are separate String columns, each with its own constant, parameter
    ''' and cache fields. No code in this class keeps their values in step.
    ''' </summary>
    Public Overridable Property PlayType As String
        Get
            Return MyBase.GetString(ColumnNames.PlayType)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayType, Value)
        End Set
    End Property

    ''' <summary>
    ''' This typed setter has no empty-to-null rule: String.Empty goes to SetString as it is. Assign
    ''' through s_CountryName1 to get the null mapping.
    ''' </summary>
    Public Overridable Property CountryName1 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName1)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName1, Value)
        End Set
    End Property

    ''' <summary>
    ''' CountryCode1 is read as text, with no length or format check in this class.
    ''' </summary>
    Public Overridable Property CountryCode1 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode1)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode1, Value)
        End Set
    End Property

    ''' <summary>
    ''' CountryName2 is the second-column counterpart of CountryName1, with the same String handling
    ''' and no empty-to-null rule.
    ''' </summary>
    Public Overridable Property CountryName2 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName2)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName2, Value)
        End Set
    End Property

    ''' <summary>
    ''' CountryCode2 is the second-column counterpart of CountryCode1, read and written as text.
    ''' </summary>
    Public Overridable Property CountryCode2 As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode2)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode2, Value)
        End Set
    End Property

    ''' <summary>
    ''' GameID is Long and bound as Int64 through Parameters.GameID. s_GameID is its text form.
    ''' </summary>
    Public Overridable Property GameID As Long
        Get
            Return MyBase.GetLong(ColumnNames.GameID)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.GameID, Value)
        End Set
    End Property

    ''' <summary>
    ''' GameNo is Long. A where condition on it uses DbType.Int64 through Parameters.GameNo.
    ''' </summary>
    Public Overridable Property GameNo As Long
        Get
            Return MyBase.GetLong(ColumnNames.GameNo)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.GameNo, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayEvents is a plain String column. MatchPlayEvents, Events1 and Events2 are separate
    ''' columns handled the same way, and no code here parses any of them.
    ''' </summary>
    Public Overridable Property PlayEvents As String
        Get
            Return MyBase.GetString(ColumnNames.PlayEvents)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayEvents, Value)
        End Set
    End Property

    ''' <summary>
    ''' LineUpID1 and LineUpID2 are Long. Each has its own where and aggregate cache field, so a
    ''' condition on one never reuses the other's parameter.
    ''' </summary>
    Public Overridable Property LineUpID1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.LineUpID1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.LineUpID1, Value)
        End Set
    End Property

    ''' <summary>
    ''' LineUpID2 is the second line-up counterpart of LineUpID1, with the same Long handling.
    ''' </summary>
    Public Overridable Property LineUpID2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.LineUpID2)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.LineUpID2, Value)
        End Set
    End Property

    ''' <summary>
    ''' Score1, Score2 and Score3 are strings, unlike the Long CountryID1Score and CountryID2Score,
    ''' so this class treats them as text. Sorting them follows string order, which puts "10" before
    ''' "9".
    ''' </summary>
    Public Overridable Property Score1 As String
        Get
            Return MyBase.GetString(ColumnNames.Score1)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Score1, Value)
        End Set
    End Property

    Public Overridable Property Score2 As String
        Get
            ' Score2 has the same text handling as Score1. Nothing in this class checks that the
            ' value is numeric.
            Return MyBase.GetString(ColumnNames.Score2)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Score2, Value)
        End Set
    End Property

    Public Overridable Property Score3 As String
        Get
            ' Score3 is the third per-game score, a String like Score1 and Score2.
            Return MyBase.GetString(ColumnNames.Score3)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Score3, Value)
        End Set
    End Property

    ''' <summary>
    ''' WinnerID is Long and bound as Int64, while WinCountryID is String. The two go through
    ''' different base methods, GetLong against GetString.
    ''' </summary>
    Public Overridable Property WinnerID As Long
        Get
            Return MyBase.GetLong(ColumnNames.WinnerID)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.WinnerID, Value)
        End Set
    End Property

    ''' <summary>
    ''' GamePlayType is a String column, separate from PlayType. Writing one never changes the
    ''' other.
    ''' </summary>
    Public Overridable Property GamePlayType As String
        Get
            Return MyBase.GetString(ColumnNames.GamePlayType)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.GamePlayType, Value)
        End Set
    End Property

    ''' <summary>
    ''' MatchPlayEvents is a String column, separate from PlayEvents. Each has its own where cache
    ''' field and parameter.
    ''' </summary>
    Public Overridable Property MatchPlayEvents As String
        Get
            Return MyBase.GetString(ColumnNames.MatchPlayEvents)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.MatchPlayEvents, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayerID11 and PlayerID12 pair with PlayerName11 and PlayerName12 by name only. All four
    ''' PlayerID columns are Long and bound as Int64.
    ''' </summary>
    Public Overridable Property PlayerID11 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID11)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.PlayerID11, Value)
        End Set
    End Property

    Public Overridable Property PlayerID12 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID12)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.PlayerID12, Value)
        End Set
    End Property

    ''' <summary>
    ''' Ranking1 and TeamRanking1 are both Long and bound as Int64. They are separate columns with
    ''' separate cache fields.
    ''' </summary>
    Public Overridable Property Ranking1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.Ranking1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.Ranking1, Value)
        End Set
    End Property

    Public Overridable Property TeamRanking1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.TeamRanking1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.TeamRanking1, Value)
        End Set
    End Property

    ''' <summary>
    ''' Events1 is a String column. Events2 is its counterpart, with the same handling.
    ''' </summary>
    Public Overridable Property Events1 As String
        Get
            Return MyBase.GetString(ColumnNames.Events1)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Events1, Value)
        End Set
    End Property

    ''' <summary>
    ''' ID1 is Long and bound as Int64 through Parameters.ID1.
    ''' </summary>
    Public Overridable Property ID1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.ID1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.ID1, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayerID21 and PlayerID22 follow the same Long pattern as PlayerID11 and PlayerID12.
    ''' </summary>
    Public Overridable Property PlayerID21 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID21)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.PlayerID21, Value)
        End Set
    End Property

    Public Overridable Property PlayerID22 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID22)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.PlayerID22, Value)
        End Set
    End Property

    ''' <summary>
    ''' Ranking2 is the counterpart of Ranking1, with the same Long handling.
    ''' </summary>
    Public Overridable Property Ranking2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.Ranking2)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.Ranking2, Value)
        End Set
    End Property

    Public Overridable Property TeamRanking2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.TeamRanking2)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.TeamRanking2, Value)
        End Set
    End Property

    Public Overridable Property Events2 As String
        Get
            Return MyBase.GetString(ColumnNames.Events2)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Events2, Value)
        End Set
    End Property

    ''' <summary>
    ''' ID2 is the counterpart of ID1, Long and bound as Int64.
    ''' </summary>
    Public Overridable Property ID2 As Long
        Get
            Return MyBase.GetLong(ColumnNames.ID2)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.ID2, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayerName11 is a String column. The four PlayerName properties are read and written the
    ''' same way and differ only in their constant.
    ''' </summary>
    Public Overridable Property PlayerName11 As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName11)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName11, Value)
        End Set
    End Property

    Public Overridable Property PlayerName12 As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName12)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName12, Value)
        End Set
    End Property

    Public Overridable Property PlayerName21 As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName21)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName21, Value)
        End Set
    End Property

    ''' <summary>
    ''' This is the last typed property. The s_ properties that follow give string access to the
    ''' same 42 columns, one s_ property per typed property.
    ''' </summary>
    Public Overridable Property PlayerName22 As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName22)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName22, Value)
        End Set
    End Property

    ''' <summary>
    ''' String form of MatchID that also carries the null state. A null column reads as
    ''' String.Empty, and assigning String.Empty stores a null. Any other text is converted by
    ''' SetLongAsString, then written again through the Overridable MatchID property. An override of
    ''' MatchID therefore also sees values assigned here. The same pattern holds for every s_
    ''' property below.
    ''' </summary>
    Public Overridable Property s_MatchID As String
        Get
            ' IsColumnNull runs first, so GetLongAsString is reached only for a column that is not
            ' null.
            If Me.IsColumnNull(ColumnNames.MatchID) Then
                ' For example, a row whose MatchID is null reads as "". Assigning that "" to
                ' s_MatchID on another row stores a null there, so copying through s_ properties
                ' carries the null across.
                Return String.Empty
            Else
                ' The text for a stored value comes from GetLongAsString, the read-side partner of
                ' SetLongAsString used by the setter below.
                Return MyBase.GetLongAsString(ColumnNames.MatchID)
            End If
        End Get
        Set(ByVal Value As String)
            ' In Visual Basic, String.Empty = Nothing is True. Assigning Nothing therefore also
            ' takes this branch and stores a null rather than failing.
            If String.Empty = value Then
                ' The null branch bypasses the typed MatchID setter. An override of MatchID sees
                ' non-empty assignments made here, but never this null.
                Me.SetColumnNull(ColumnNames.MatchID)
            Else
                ' The result of SetLongAsString goes through Me.MatchID, not straight into the
                ' column. This keeps the typed setter, and any override of it, on the write path.
                Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_TournamentID has the same structure as s_MatchID. Only the column constant and the typed
    ''' property it writes through change.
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
            ' value here is the Value parameter. Visual Basic names are case-insensitive, so the
            ' lowercase spelling binds to it.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TournamentID)
            Else
                ' For example, assigning "12" reaches SetLongAsString and then the TournamentID
                ' setter. Assigning "" reaches neither and goes only to SetColumnNull.
                Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' For a string column, the null and empty cases meet here. A null reads as String.Empty, and
    ''' assigning String.Empty stores a null. So this property can never write an empty string to
    ''' GroupName. Use IsColumnNull(ColumnNames.GroupName) to tell a null apart from a stored value.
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
            ' Nothing and "" both land here, because Visual Basic compares them as equal strings.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.GroupName)
            Else
                ' Whitespace is not String.Empty. Assigning " " takes this branch and is stored as
                ' text, not as a null.
                Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stage is a String column, and this property follows s_GroupName exactly.
    ''' </summary>
    Public Overridable Property s_Stage As String
        Get
            If Me.IsColumnNull(ColumnNames.Stage) Then
                Return String.Empty
            Else
                ' Only a non-null Stage reaches GetStringAsString, because a null has already
                ' returned "".
                Return MyBase.GetStringAsString(ColumnNames.Stage)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Stage)
            Else
                Me.Stage = MyBase.SetStringAsString(ColumnNames.Stage, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' MatchNo is a Long column, and this property uses the s_MatchID pattern.
    ''' </summary>
    Public Overridable Property s_MatchNo As String
        Get
            If Me.IsColumnNull(ColumnNames.MatchNo) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.MatchNo)
            End If
        End Get
        Set(ByVal Value As String)
            ' Any text other than "" or Nothing goes on to SetLongAsString, including " " or
            ' letters. How text that is not a number is handled is left to that base method.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MatchNo)
            Else
                Me.MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' CountryID1 is a Long column, and this property uses the s_MatchID pattern.
    ''' </summary>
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
                ' The value from SetLongAsString is written through CountryID1, so that setter is
                ' the single write point for non-null values of this column.
                Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryID2 is the second-column counterpart of s_CountryID1.
    ''' </summary>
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
                ' This writes through CountryID2 for the same reason CountryID1 is used above: the
                ' typed setter stays on the write path.
                Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' CountryID1Score is a Long column, so text assigned here goes through SetLongAsString like
    ''' the id columns. The per-game Score1, Score2 and Score3 do not.
    ''' </summary>
    Public Overridable Property s_CountryID1Score As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryID1Score) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.CountryID1Score)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID1Score)
            Else
                Me.CountryID1Score = MyBase.SetLongAsString(ColumnNames.CountryID1Score, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_CountryID2Score uses the same Long conversion as s_CountryID1Score.
    ''' </summary>
    Public Overridable Property s_CountryID2Score As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryID2Score) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.CountryID2Score)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID2Score)
            Else
                Me.CountryID2Score = MyBase.SetLongAsString(ColumnNames.CountryID2Score, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' WinCountryID is a string column. Unlike s_CountryID1 and s_CountryID2, it goes through
    ''' GetStringAsString and SetStringAsString, and this class applies no numeric conversion to it.
    ''' </summary>
    Public Overridable Property s_WinCountryID As String
        Get
            If Me.IsColumnNull(ColumnNames.WinCountryID) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.WinCountryID)
            End If
        End Get
        Set(ByVal Value As String)
            ' For example, assigning "5" stores the text "5" through SetStringAsString and the
            ' WinCountryID setter, with no numeric step. Assigning "" stores a null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.WinCountryID)
            Else
                Me.WinCountryID = MyBase.SetStringAsString(ColumnNames.WinCountryID, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' PlayType is a String column, and this property uses the s_GroupName pattern.
    ''' </summary>
    Public Overridable Property s_PlayType As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayType) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayType)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayType)
            Else
                ' The value is written through the typed PlayType setter, so an override of
                ' PlayType sees it too.
                Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' CountryName1 is a String column, and this property uses the s_GroupName pattern.
    ''' </summary>
    Public Overridable Property s_CountryName1 As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryName1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryName1)
            End If
        End Get
        Set(ByVal Value As String)
            ' Assigning Nothing lands here just as "" does, so clearing a name through this
            ' property stores a null.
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
                ' The value is written through CountryCode2, as every s_ setter writes through its
                ' typed property.
                Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' GameID is a Long column, and this property uses the s_MatchID pattern.
    ''' </summary>
    Public Overridable Property s_GameID As String
        Get
            If Me.IsColumnNull(ColumnNames.GameID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.GameID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.GameID)
            Else
                ' For example, assigning "3" goes through SetLongAsString into GameID. Reading
                ' s_GameID afterwards returns the text GetLongAsString gives for that stored
                ' value.
                Me.GameID = MyBase.SetLongAsString(ColumnNames.GameID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_GameNo As String
        Get
            If Me.IsColumnNull(ColumnNames.GameNo) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.GameNo)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.GameNo)
            Else
                Me.GameNo = MyBase.SetLongAsString(ColumnNames.GameNo, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' PlayEvents is a String column, and this property uses the s_GroupName pattern.
    ''' </summary>
    Public Overridable Property s_PlayEvents As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayEvents) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayEvents)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayEvents)
            Else
                Me.PlayEvents = MyBase.SetStringAsString(ColumnNames.PlayEvents, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' LineUpID1 is a Long column. s_LineUpID2 below is its counterpart.
    ''' </summary>
    Public Overridable Property s_LineUpID1 As String
        Get
            If Me.IsColumnNull(ColumnNames.LineUpID1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.LineUpID1)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.LineUpID1)
            Else
                ' The text is converted through SetLongAsString because LineUpID1 is Long, not
                ' through SetStringAsString.
                Me.LineUpID1 = MyBase.SetLongAsString(ColumnNames.LineUpID1, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_LineUpID2 As String
        Get
            If Me.IsColumnNull(ColumnNames.LineUpID2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.LineUpID2)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.LineUpID2)
            Else
                Me.LineUpID2 = MyBase.SetLongAsString(ColumnNames.LineUpID2, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Score1 is a string column, so this property converts nothing. Assigning String.Empty stores
    ''' a null rather than an empty score.
    ''' </summary>
    Public Overridable Property s_Score1 As String
        Get
            If Me.IsColumnNull(ColumnNames.Score1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Score1)
            End If
        End Get
        Set(ByVal Value As String)
            ' Whitespace such as " " is not "" and is stored as text. Only the exact empty string
            ' and Nothing become a null score.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Score1)
            Else
                ' For example, "10" and "ten" both reach SetStringAsString, since this class makes
                ' no numeric check on a String column.
                Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Score2 has the same text handling as s_Score1.
    ''' </summary>
    Public Overridable Property s_Score2 As String
        Get
            If Me.IsColumnNull(ColumnNames.Score2) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Score2)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Score2)
            Else
                Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' s_Score3 has the same text handling as s_Score1.
    ''' </summary>
    Public Overridable Property s_Score3 As String
        Get
            If Me.IsColumnNull(ColumnNames.Score3) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Score3)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Score3)
            Else
                Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_WinnerID As String
        Get
            If Me.IsColumnNull(ColumnNames.WinnerID) Then
                Return String.Empty
            Else
                ' WinnerID is read through GetLongAsString, the Long path, whereas s_WinCountryID
                ' uses GetStringAsString.
                Return MyBase.GetLongAsString(ColumnNames.WinnerID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.WinnerID)
            Else
                ' The text is converted through SetLongAsString because WinnerID is Long, unlike
                ' WinCountryID.
                Me.WinnerID = MyBase.SetLongAsString(ColumnNames.WinnerID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_GamePlayType As String
        Get
            If Me.IsColumnNull(ColumnNames.GamePlayType) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.GamePlayType)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.GamePlayType)
            Else
                ' The value is written through GamePlayType. PlayType has its own s_PlayType, and
                ' neither property touches the other's column.
                Me.GamePlayType = MyBase.SetStringAsString(ColumnNames.GamePlayType, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_MatchPlayEvents As String
        Get
            If Me.IsColumnNull(ColumnNames.MatchPlayEvents) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.MatchPlayEvents)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MatchPlayEvents)
            Else
                ' The value is written through MatchPlayEvents, with no parsing of the text.
                Me.MatchPlayEvents = MyBase.SetStringAsString(ColumnNames.MatchPlayEvents, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerID11 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID11) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID11)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID11)
            Else
                ' This is the Long conversion path, as in every s_PlayerID property.
                Me.PlayerID11 = MyBase.SetLongAsString(ColumnNames.PlayerID11, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerID12 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID12) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID12)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID12)
            Else
                Me.PlayerID12 = MyBase.SetLongAsString(ColumnNames.PlayerID12, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Ranking1 As String
        Get
            If Me.IsColumnNull(ColumnNames.Ranking1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Ranking1)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Ranking1)
            Else
                ' This is the Long conversion path, through the Ranking1 setter.
                Me.Ranking1 = MyBase.SetLongAsString(ColumnNames.Ranking1, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_TeamRanking1 As String
        Get
            If Me.IsColumnNull(ColumnNames.TeamRanking1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.TeamRanking1)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TeamRanking1)
            Else
                ' This is the Long conversion path, through the TeamRanking1 setter.
                Me.TeamRanking1 = MyBase.SetLongAsString(ColumnNames.TeamRanking1, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Events1 As String
        Get
            If Me.IsColumnNull(ColumnNames.Events1) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Events1)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Events1)
            Else
                ' This is the text path, through the Events1 setter.
                Me.Events1 = MyBase.SetStringAsString(ColumnNames.Events1, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_ID1 As String
        Get
            If Me.IsColumnNull(ColumnNames.ID1) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.ID1)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.ID1)
            Else
                ' This is the Long conversion path, through the ID1 setter.
                Me.ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerID21 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID21) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID21)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID21)
            Else
                Me.PlayerID21 = MyBase.SetLongAsString(ColumnNames.PlayerID21, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerID22 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerID22) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.PlayerID22)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID22)
            Else
                Me.PlayerID22 = MyBase.SetLongAsString(ColumnNames.PlayerID22, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Ranking2 As String
        Get
            If Me.IsColumnNull(ColumnNames.Ranking2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.Ranking2)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Ranking2)
            Else
                Me.Ranking2 = MyBase.SetLongAsString(ColumnNames.Ranking2, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_TeamRanking2 As String
        Get
            If Me.IsColumnNull(ColumnNames.TeamRanking2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.TeamRanking2)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TeamRanking2)
            Else
                Me.TeamRanking2 = MyBase.SetLongAsString(ColumnNames.TeamRanking2, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Events2 As String
        Get
            If Me.IsColumnNull(ColumnNames.Events2) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Events2)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Events2)
            Else
                Me.Events2 = MyBase.SetStringAsString(ColumnNames.Events2, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_ID2 As String
        Get
            If Me.IsColumnNull(ColumnNames.ID2) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.ID2)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.ID2)
            Else
                Me.ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerName11 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName11) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName11)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName11)
            Else
                ' This is the text path, through the PlayerName11 setter. A name of " " is stored,
                ' not turned into a null.
                Me.PlayerName11 = MyBase.SetStringAsString(ColumnNames.PlayerName11, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerName12 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName12) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName12)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName12)
            Else
                Me.PlayerName12 = MyBase.SetStringAsString(ColumnNames.PlayerName12, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerName21 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName21) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName21)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName21)
            Else
                Me.PlayerName21 = MyBase.SetStringAsString(ColumnNames.PlayerName21, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerName22 As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName22) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName22)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName22)
            Else
                ' This is the last s_ property. Each s_ property has a matching constant in
                ' StringPropertyNames, written by hand.
                Me.PlayerName22 = MyBase.SetStringAsString(ColumnNames.PlayerName22, Value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Created on first read and reused until FlushData sets the field back to Nothing. All
    ''' per-column where caches live in this one object. After FlushData, reading Where gives a
    ''' clause whose caches start empty.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            ' The clause is built with Me, so every parameter it creates registers on this
            ' entity's Query.
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
            ' For example, two reads of Where return the same object, so a parameter cached
            ' through the first read is the one the second read sees.
            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Created on first read and reused until FlushData. Same lifetime rule as Where, applied to
    ''' the aggregate caches.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            ' The clause is built with Me, as in Where, so aggregate parameters register on this
            ' entity's Query.
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If
            ' Repeated reads return the same AggregateClause until FlushData clears the field.
            Return _aggregateClause
        End Get
    End Property

	''' <summary>
	''' Returns Nothing because V_TeamMatches is a database view read through this class. No insert
	''' command is built for it, so a row added through AddNew has nothing here to write it out.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand 
		
		' Nothing is returned on every call. No condition here ever builds an insert command.
		Return Nothing
	End Function

	''' <summary>
	''' No update command is built. Values assigned through the typed or s_ setters change only the
	''' loaded data.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand 
		
		' The method returns a constant Nothing with no per-column logic, so adding a column to
		' this class needs no change here.
		Return Nothing
	End Function
	''' <summary>
	''' No delete command is built for rows of this view.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand 
		
		' Nothing is returned unconditionally, as in the insert and update getters.
		Return Nothing
	End Function	

	
	
	''' <summary>
	''' Each property returns a new SQLiteParameter on every read, named after the column. Its
	''' DbType matches the typed property: Int64 for the Long properties, String for the String
	''' ones. Because each read creates a new instance, no two where or aggregate parameters built
	''' from these properties are handed the same SQLiteParameter object. When a column's property
	''' type changes, its DbType here must change with it.
	''' </summary>
	Protected Class Parameters
		
		Public Shared ReadOnly Property MatchID() As SQLiteParameter
			Get
				' The name argument is the ColumnNames constant, so the parameter for MatchID
				' carries the name "MatchID", the same text as its column.
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property TournamentID() As SQLiteParameter
			Get
				' Int64, because TournamentID is a Long property.
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property GroupName() As SQLiteParameter
			Get
				' DbType.String, because GroupName is a String property.
				Return New SQLiteParameter(ColumnNames.GroupName, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Stage() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Stage, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property MatchNo() As SQLiteParameter
			Get
				' Int64, matching the Long MatchNo property.
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1Score() As SQLiteParameter
			Get
				' Int64, matching the Long CountryID1Score, unlike the String Score1 to Score3
				' further down.
				Return New SQLiteParameter(ColumnNames.CountryID1Score, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2Score() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2Score, DbType.Int64)
			End Get
		End Property
		
		''' <summary>
		''' Bound as DbType.String to match the String WinCountryID property, not as Int64 like
		''' CountryID1 and CountryID2.
		''' </summary>
		Public Shared ReadOnly Property WinCountryID() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinCountryID, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayType() As SQLiteParameter
			Get
				' DbType.String, matching the String PlayType property.
				Return New SQLiteParameter(ColumnNames.PlayType, DbType.String)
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
		
		Public Shared ReadOnly Property GameID() As SQLiteParameter
			Get
				' Int64, matching the Long GameID property.
				Return New SQLiteParameter(ColumnNames.GameID, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property GameNo() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameNo, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayEvents() As SQLiteParameter
			Get
				' DbType.String, matching the String PlayEvents property.
				Return New SQLiteParameter(ColumnNames.PlayEvents, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property LineUpID1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID1, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property LineUpID2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID2, DbType.Int64)
			End Get
		End Property
		
		''' <summary>
		''' Score1, Score2 and Score3 are bound as strings, matching their String properties, while
		''' CountryID1Score and CountryID2Score are Int64.
		''' </summary>
		Public Shared ReadOnly Property Score1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Score2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score2, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Score3() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score3, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property WinnerID() As SQLiteParameter
			Get
				' Int64 for WinnerID, while WinCountryID above is DbType.String. Each follows its
				' own property's type.
				Return New SQLiteParameter(ColumnNames.WinnerID, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property GamePlayType() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GamePlayType, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property MatchPlayEvents() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchPlayEvents, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID11() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID11, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID12() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID12, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Ranking1() As SQLiteParameter
			Get
				' Int64, matching the Long Ranking1 property.
				Return New SQLiteParameter(ColumnNames.Ranking1, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property TeamRanking1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TeamRanking1, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Events1() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property ID1() As SQLiteParameter
			Get
				' Int64, matching the Long ID1 property.
				Return New SQLiteParameter(ColumnNames.ID1, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID21() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID21, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID22() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID22, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Ranking2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Ranking2, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property TeamRanking2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TeamRanking2, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Events2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events2, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property ID2() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName11() As SQLiteParameter
			Get
				' DbType.String, as for all four PlayerName columns.
				Return New SQLiteParameter(ColumnNames.PlayerName11, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName12() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName12, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName21() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName21, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' This is the last parameter property. A column added to the class needs a property here
		''' whose DbType matches its typed property.
		''' </summary>
		Public Shared ReadOnly Property PlayerName22() As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName22, DbType.String)
			End Get
		End Property
		
	End Class
	
	
	''' <summary>
	''' Column names of V_TeamMatches. The typed and s_ properties, Parameters, and both tear-off
	''' classes all take their column from these constants. PropertyNames.ToColumnName also reads
	''' its values from here.
	''' </summary>
	Public  class ColumnNames
		
        ''' <summary>
        ''' ToPropertyName matches these strings case-sensitively, so callers must pass names
        ''' spelled exactly like this.
        ''' </summary>
        Public Const MatchID As String = "MatchID"
        ''' <summary>
        ''' Each constant's text is the column name in the view. The typed getters, the parameters
        ''' and the where and aggregate constructors all use these same strings, so changing one
        ''' text changes every one of those uses at once.
        ''' </summary>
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
        Public Const CountryName2 As String = "CountryName2"
        Public Const CountryCode2 As String = "CountryCode2"
        Public Const GameID As String = "GameID"
        Public Const GameNo As String = "GameNo"
        Public Const PlayEvents As String = "PlayEvents"
        Public Const LineUpID1 As String = "LineUpID1"
        Public Const LineUpID2 As String = "LineUpID2"
        Public Const Score1 As String = "Score1"
        Public Const Score2 As String = "Score2"
        Public Const Score3 As String = "Score3"
        Public Const WinnerID As String = "WinnerID"
        Public Const GamePlayType As String = "GamePlayType"
        Public Const MatchPlayEvents As String = "MatchPlayEvents"
        Public Const PlayerID11 As String = "PlayerID11"
        Public Const PlayerID12 As String = "PlayerID12"
        Public Const Ranking1 As String = "Ranking1"
        Public Const TeamRanking1 As String = "TeamRanking1"
        Public Const Events1 As String = "Events1"
        Public Const ID1 As String = "ID1"
        Public Const PlayerID21 As String = "PlayerID21"
        Public Const PlayerID22 As String = "PlayerID22"
        Public Const Ranking2 As String = "Ranking2"
        Public Const TeamRanking2 As String = "TeamRanking2"
        Public Const Events2 As String = "Events2"
        Public Const ID2 As String = "ID2"
        Public Const PlayerName11 As String = "PlayerName11"
        Public Const PlayerName12 As String = "PlayerName12"
        Public Const PlayerName21 As String = "PlayerName21"
        ''' <summary>
        ''' This is the last constant. Any constant added after it needs its own entry in the
        ''' ToPropertyName table and in the ToColumnName table.
        ''' </summary>
        Public Const PlayerName22 As String = "PlayerName22"

		''' <summary>
		''' Maps a column name to a property name through a Hashtable that is built on the first
		''' call and kept for the life of the process. Every entry maps a name to the identical
		''' string, because each property is named after its column; for example, "Ranking1" gives
		''' "Ranking1". Hashtable string keys compare case-sensitively by default. "matchid" is
		''' therefore not found, and neither is any name not listed.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' Only the first call fills the table. Every later call skips straight to the lookup.
			If ht Is Nothing Then
			
				' The table is created once and kept in the shared field. Nothing in this class
				' sets ht back to Nothing, so later calls never rebuild it.
				ht = new Hashtable
							
				' Inside ColumnNames, the unqualified names on the left resolve to this class's
				' own constants.
				ht(MatchID) = ColumnNames.MatchID
				' Setting through the indexer replaces any value already under the same key. Two
				' constants with equal text would therefore leave one entry rather than throw.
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
				ht(CountryName2) = ColumnNames.CountryName2
				ht(CountryCode2) = ColumnNames.CountryCode2
				ht(GameID) = ColumnNames.GameID
				ht(GameNo) = ColumnNames.GameNo
				ht(PlayEvents) = ColumnNames.PlayEvents
				ht(LineUpID1) = ColumnNames.LineUpID1
				ht(LineUpID2) = ColumnNames.LineUpID2
				ht(Score1) = ColumnNames.Score1
				ht(Score2) = ColumnNames.Score2
				ht(Score3) = ColumnNames.Score3
				ht(WinnerID) = ColumnNames.WinnerID
				ht(GamePlayType) = ColumnNames.GamePlayType
				ht(MatchPlayEvents) = ColumnNames.MatchPlayEvents
				ht(PlayerID11) = ColumnNames.PlayerID11
				ht(PlayerID12) = ColumnNames.PlayerID12
				ht(Ranking1) = ColumnNames.Ranking1
				ht(TeamRanking1) = ColumnNames.TeamRanking1
				ht(Events1) = ColumnNames.Events1
				ht(ID1) = ColumnNames.ID1
				ht(PlayerID21) = ColumnNames.PlayerID21
				ht(PlayerID22) = ColumnNames.PlayerID22
				ht(Ranking2) = ColumnNames.Ranking2
				ht(TeamRanking2) = ColumnNames.TeamRanking2
				ht(Events2) = ColumnNames.Events2
				ht(ID2) = ColumnNames.ID2
				ht(PlayerName11) = ColumnNames.PlayerName11
				ht(PlayerName12) = ColumnNames.PlayerName12
				ht(PlayerName21) = ColumnNames.PlayerName21
				' After this line the table holds 42 keys, one per constant. A Nothing columnName
				' at the lookup below throws ArgumentNullException from the Hashtable indexer,
				' unlike an unknown name, which gives Nothing.
				ht(PlayerName22) = ColumnNames.PlayerName22
			End If
			
			' A Hashtable returns Nothing for a missing key, and CType of Nothing to String stays
			' Nothing. An unknown column name therefore yields Nothing rather than an exception.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared, so one table serves every V_TeamMatches instance. It stays Nothing until
		''' ToPropertyName first runs.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	
	''' <summary>
	''' Names of the typed properties, for code that refers to them by string. Every value equals
	''' the matching ColumnNames value.
	''' </summary>
	Public  class PropertyNames
		
        ''' <summary>
        ''' Each text equals its typed property's declared name; for example, PropertyNames.Score1
        ''' is "Score1". Renaming a typed property means changing its constant here by hand.
        ''' </summary>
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
        Public Const CountryName2 As String = "CountryName2"
        Public Const CountryCode2 As String = "CountryCode2"
        Public Const GameID As String = "GameID"
        Public Const GameNo As String = "GameNo"
        Public Const PlayEvents As String = "PlayEvents"
        Public Const LineUpID1 As String = "LineUpID1"
        Public Const LineUpID2 As String = "LineUpID2"
        Public Const Score1 As String = "Score1"
        Public Const Score2 As String = "Score2"
        Public Const Score3 As String = "Score3"
        Public Const WinnerID As String = "WinnerID"
        Public Const GamePlayType As String = "GamePlayType"
        Public Const MatchPlayEvents As String = "MatchPlayEvents"
        Public Const PlayerID11 As String = "PlayerID11"
        Public Const PlayerID12 As String = "PlayerID12"
        Public Const Ranking1 As String = "Ranking1"
        Public Const TeamRanking1 As String = "TeamRanking1"
        Public Const Events1 As String = "Events1"
        Public Const ID1 As String = "ID1"
        Public Const PlayerID21 As String = "PlayerID21"
        Public Const PlayerID22 As String = "PlayerID22"
        Public Const Ranking2 As String = "Ranking2"
        Public Const TeamRanking2 As String = "TeamRanking2"
        Public Const Events2 As String = "Events2"
        Public Const ID2 As String = "ID2"
        Public Const PlayerName11 As String = "PlayerName11"
        Public Const PlayerName12 As String = "PlayerName12"
        Public Const PlayerName21 As String = "PlayerName21"
        ''' <summary>
        ''' This is the last constant. The ToColumnName table needs an entry for any constant added
        ''' after it.
        ''' </summary>
        Public Const PlayerName22 As String = "PlayerName22"

		''' <summary>
		''' Keys are PropertyNames constants and values are ColumnNames constants. Every pair is
		''' currently the same string, so "GameNo" gives "GameNo". Lookup is case-sensitive, and an
		''' unknown property name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' Filled on the first call only. This table is separate from the one in ColumnNames,
			' though both hold the same pairs today.
			If ht Is Nothing Then
			
				' Filling this table never fills the one in ColumnNames. The first call of
				' ToPropertyName and the first call of ToColumnName each do their own fill.
				ht = new Hashtable
							
				' Inside PropertyNames, the unqualified names on the left resolve to this class's
				' constants. The right-hand side is qualified, so it reads ColumnNames.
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
				ht(CountryName2) = ColumnNames.CountryName2
				ht(CountryCode2) = ColumnNames.CountryCode2
				ht(GameID) = ColumnNames.GameID
				ht(GameNo) = ColumnNames.GameNo
				ht(PlayEvents) = ColumnNames.PlayEvents
				ht(LineUpID1) = ColumnNames.LineUpID1
				ht(LineUpID2) = ColumnNames.LineUpID2
				ht(Score1) = ColumnNames.Score1
				ht(Score2) = ColumnNames.Score2
				ht(Score3) = ColumnNames.Score3
				ht(WinnerID) = ColumnNames.WinnerID
				ht(GamePlayType) = ColumnNames.GamePlayType
				ht(MatchPlayEvents) = ColumnNames.MatchPlayEvents
				ht(PlayerID11) = ColumnNames.PlayerID11
				ht(PlayerID12) = ColumnNames.PlayerID12
				ht(Ranking1) = ColumnNames.Ranking1
				ht(TeamRanking1) = ColumnNames.TeamRanking1
				ht(Events1) = ColumnNames.Events1
				ht(ID1) = ColumnNames.ID1
				ht(PlayerID21) = ColumnNames.PlayerID21
				ht(PlayerID22) = ColumnNames.PlayerID22
				ht(Ranking2) = ColumnNames.Ranking2
				ht(TeamRanking2) = ColumnNames.TeamRanking2
				ht(Events2) = ColumnNames.Events2
				ht(ID2) = ColumnNames.ID2
				ht(PlayerName11) = ColumnNames.PlayerName11
				ht(PlayerName12) = ColumnNames.PlayerName12
				ht(PlayerName21) = ColumnNames.PlayerName21
				' For example, ToColumnName("GameNo") gives "GameNo". ToColumnName("s_GameNo")
				' gives Nothing, because StringPropertyNames texts are not keys.
				' ToColumnName("gameno") gives Nothing, because lookup is case-sensitive.
				ht(PlayerName22) = ColumnNames.PlayerName22
			End If
			
			' Returns Nothing for a name that is not a key, through the same Hashtable and CType
			' rules as ToPropertyName.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' Shared and filled on first use, independent of the table in ColumnNames.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class	
	
	''' <summary>
	''' Names of the s_ string properties. Each is the typed property name with "s_" in front; for
	''' example, "s_GameNo" belongs to GameNo. Nothing ties these strings to the property
	''' declarations, so renaming an s_ property means changing its entry here by hand.
	''' </summary>
	Public  class StringPropertyNames
		
        ''' <summary>
        ''' Constant names drop the s_ prefix while the values keep it, so
        ''' StringPropertyNames.MatchID is "s_MatchID", not "MatchID".
        ''' </summary>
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
        Public Const CountryName2 As String = "s_CountryName2"
        Public Const CountryCode2 As String = "s_CountryCode2"
        Public Const GameID As String = "s_GameID"
        Public Const GameNo As String = "s_GameNo"
        Public Const PlayEvents As String = "s_PlayEvents"
        Public Const LineUpID1 As String = "s_LineUpID1"
        Public Const LineUpID2 As String = "s_LineUpID2"
        Public Const Score1 As String = "s_Score1"
        Public Const Score2 As String = "s_Score2"
        Public Const Score3 As String = "s_Score3"
        Public Const WinnerID As String = "s_WinnerID"
        Public Const GamePlayType As String = "s_GamePlayType"
        Public Const MatchPlayEvents As String = "s_MatchPlayEvents"
        Public Const PlayerID11 As String = "s_PlayerID11"
        Public Const PlayerID12 As String = "s_PlayerID12"
        Public Const Ranking1 As String = "s_Ranking1"
        Public Const TeamRanking1 As String = "s_TeamRanking1"
        Public Const Events1 As String = "s_Events1"
        Public Const ID1 As String = "s_ID1"
        Public Const PlayerID21 As String = "s_PlayerID21"
        Public Const PlayerID22 As String = "s_PlayerID22"
        Public Const Ranking2 As String = "s_Ranking2"
        Public Const TeamRanking2 As String = "s_TeamRanking2"
        Public Const Events2 As String = "s_Events2"
        Public Const ID2 As String = "s_ID2"
        Public Const PlayerName11 As String = "s_PlayerName11"
        Public Const PlayerName12 As String = "s_PlayerName12"
        Public Const PlayerName21 As String = "s_PlayerName21"
        ''' <summary>
        ''' None of these texts is a key in ToPropertyName or in ToColumnName, so passing one to
        ''' either lookup returns Nothing.
        ''' </summary>
        Public Const PlayerName22 As String = "s_PlayerName22"
	End Class	
	

	''' <summary>
	''' Per-column access to where parameters on the entity passed in. Each named property caches
	''' one parameter, while TearOff creates and registers a fresh one on every read. A parameter
	''' reaches the query only through registration on entity.Query when it is created.
	''' </summary>
	Public Class WhereClause

        ''' <summary>
        ''' The entity is kept so that the nested TearOffWhereParameter can reach its Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            ' The entity is typed as BusinessEntity, so the clause reaches it only through members
            ' of that base type, such as Query.
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' One instance per clause, created on first read. It holds only a reference back to this
		''' clause.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				' The first read of TearOff creates the object, whether that read comes from a
				' cached property below or from a caller.
				If _tearOff Is Nothing then
					' Me is passed, so the tear-off registers on the same entity this clause was
					' built for.
					_tearOff = new TearOffWhereParameter(Me)
				End If

				' The same TearOffWhereParameter is returned to every caller of this clause.
				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' The first read creates and registers the parameter through TearOff. Later reads return
		''' that same object until WhereClauseReset clears _MatchID_W. Setting its value again
		''' changes the existing condition rather than adding a second one.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				' This checks the cache field, not the Query. A parameter removed from the Query
				' by a direct FlushWhereParameters call would still come back from here until
				' WhereClauseReset clears this field.
				If _MatchID_W Is Nothing Then
					' Going through TearOff is what registers the parameter on the Query. The
					' cache then keeps that registered instance.
					_MatchID_W = TearOff.MatchID
				End If
				' For example, x = Where.MatchID followed by y = Where.MatchID gives x Is y as
				' True, with one MatchID parameter on the Query. Reading Where.TearOff.MatchID
				' after that adds a second one.
				Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					' The cached TournamentID condition follows the MatchID pattern: one
					' registration, on the first read.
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
					' The TearOff reached here is the one object shared by the whole clause.
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As WhereParameter 
			Get
				If _CountryID1_W Is Nothing Then
					' The first read registers an Int64-bound CountryID1 condition. Later reads
					' reuse it.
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
					' WinCountryID conditions come through Parameters.WinCountryID, typed
					' DbType.String, by way of TearOff.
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

		Public ReadOnly Property GameID() As WhereParameter 
			Get
				If _GameID_W Is Nothing Then
					' GameID gets one cached condition per clause until WhereClauseReset.
					_GameID_W = TearOff.GameID
				End If
				Return _GameID_W
			End Get
		End Property

		Public ReadOnly Property GameNo() As WhereParameter 
			Get
				If _GameNo_W Is Nothing Then
					_GameNo_W = TearOff.GameNo
				End If
				Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As WhereParameter 
			Get
				If _PlayEvents_W Is Nothing Then
					_PlayEvents_W = TearOff.PlayEvents
				End If
				Return _PlayEvents_W
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As WhereParameter 
			Get
				If _LineUpID1_W Is Nothing Then
					_LineUpID1_W = TearOff.LineUpID1
				End If
				Return _LineUpID1_W
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As WhereParameter 
			Get
				If _LineUpID2_W Is Nothing Then
					_LineUpID2_W = TearOff.LineUpID2
				End If
				Return _LineUpID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As WhereParameter 
			Get
				If _Score1_W Is Nothing Then
					' Score1 is cached like the other columns. Its condition is built with a
					' DbType.String parameter.
					_Score1_W = TearOff.Score1
				End If
				Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As WhereParameter 
			Get
				If _Score2_W Is Nothing Then
					_Score2_W = TearOff.Score2
				End If
				Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As WhereParameter 
			Get
				If _Score3_W Is Nothing Then
					_Score3_W = TearOff.Score3
				End If
				Return _Score3_W
			End Get
		End Property

		Public ReadOnly Property WinnerID() As WhereParameter 
			Get
				If _WinnerID_W Is Nothing Then
					' WinnerID is cached separately from WinCountryID, so conditions on the two
					' never share a parameter.
					_WinnerID_W = TearOff.WinnerID
				End If
				Return _WinnerID_W
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As WhereParameter 
			Get
				If _GamePlayType_W Is Nothing Then
					_GamePlayType_W = TearOff.GamePlayType
				End If
				Return _GamePlayType_W
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As WhereParameter 
			Get
				If _MatchPlayEvents_W Is Nothing Then
					_MatchPlayEvents_W = TearOff.MatchPlayEvents
				End If
				Return _MatchPlayEvents_W
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As WhereParameter 
			Get
				If _PlayerID11_W Is Nothing Then
					' PlayerID11 has its own cache field. It shares nothing with PlayerID12 or
					' PlayerID21.
					_PlayerID11_W = TearOff.PlayerID11
				End If
				Return _PlayerID11_W
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As WhereParameter 
			Get
				If _PlayerID12_W Is Nothing Then
					_PlayerID12_W = TearOff.PlayerID12
				End If
				Return _PlayerID12_W
			End Get
		End Property

		Public ReadOnly Property Ranking1() As WhereParameter 
			Get
				If _Ranking1_W Is Nothing Then
					_Ranking1_W = TearOff.Ranking1
				End If
				Return _Ranking1_W
			End Get
		End Property

		Public ReadOnly Property TeamRanking1() As WhereParameter 
			Get
				If _TeamRanking1_W Is Nothing Then
					_TeamRanking1_W = TearOff.TeamRanking1
				End If
				Return _TeamRanking1_W
			End Get
		End Property

		Public ReadOnly Property Events1() As WhereParameter 
			Get
				If _Events1_W Is Nothing Then
					_Events1_W = TearOff.Events1
				End If
				Return _Events1_W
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

		Public ReadOnly Property PlayerID21() As WhereParameter 
			Get
				If _PlayerID21_W Is Nothing Then
					_PlayerID21_W = TearOff.PlayerID21
				End If
				Return _PlayerID21_W
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As WhereParameter 
			Get
				If _PlayerID22_W Is Nothing Then
					_PlayerID22_W = TearOff.PlayerID22
				End If
				Return _PlayerID22_W
			End Get
		End Property

		Public ReadOnly Property Ranking2() As WhereParameter 
			Get
				If _Ranking2_W Is Nothing Then
					_Ranking2_W = TearOff.Ranking2
				End If
				Return _Ranking2_W
			End Get
		End Property

		Public ReadOnly Property TeamRanking2() As WhereParameter 
			Get
				If _TeamRanking2_W Is Nothing Then
					_TeamRanking2_W = TearOff.TeamRanking2
				End If
				Return _TeamRanking2_W
			End Get
		End Property

		Public ReadOnly Property Events2() As WhereParameter 
			Get
				If _Events2_W Is Nothing Then
					_Events2_W = TearOff.Events2
				End If
				Return _Events2_W
			End Get
		End Property

		Public ReadOnly Property ID2() As WhereParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerName11() As WhereParameter 
			Get
				If _PlayerName11_W Is Nothing Then
					_PlayerName11_W = TearOff.PlayerName11
				End If
				Return _PlayerName11_W
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As WhereParameter 
			Get
				If _PlayerName12_W Is Nothing Then
					_PlayerName12_W = TearOff.PlayerName12
				End If
				Return _PlayerName12_W
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As WhereParameter 
			Get
				If _PlayerName21_W Is Nothing Then
					_PlayerName21_W = TearOff.PlayerName21
				End If
				Return _PlayerName21_W
			End Get
		End Property

		''' <summary>
		''' This is the last cached property. Each one has a matching field below and a matching
		''' line in WhereClauseReset.
		''' </summary>
		Public ReadOnly Property PlayerName22() As WhereParameter 
			Get
				If _PlayerName22_W Is Nothing Then
					_PlayerName22_W = TearOff.PlayerName22
				End If
				Return _PlayerName22_W
			End Get
		End Property


			''' <summary>
			''' A field left as Nothing means that column's parameter has not been created since the
			''' last WhereClauseReset. Each field here must also be cleared in that method.
			''' </summary>
			Private _MatchID_W As WhereParameter = Nothing
			''' <summary>
			''' All fields start as Nothing, so a new clause registers nothing until one of its
			''' properties is read.
			''' </summary>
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
			Private _CountryName2_W As WhereParameter = Nothing
			Private _CountryCode2_W As WhereParameter = Nothing
			Private _GameID_W As WhereParameter = Nothing
			Private _GameNo_W As WhereParameter = Nothing
			Private _PlayEvents_W As WhereParameter = Nothing
			Private _LineUpID1_W As WhereParameter = Nothing
			Private _LineUpID2_W As WhereParameter = Nothing
			Private _Score1_W As WhereParameter = Nothing
			Private _Score2_W As WhereParameter = Nothing
			Private _Score3_W As WhereParameter = Nothing
			Private _WinnerID_W As WhereParameter = Nothing
			Private _GamePlayType_W As WhereParameter = Nothing
			Private _MatchPlayEvents_W As WhereParameter = Nothing
			Private _PlayerID11_W As WhereParameter = Nothing
			Private _PlayerID12_W As WhereParameter = Nothing
			Private _Ranking1_W As WhereParameter = Nothing
			Private _TeamRanking1_W As WhereParameter = Nothing
			Private _Events1_W As WhereParameter = Nothing
			Private _ID1_W As WhereParameter = Nothing
			Private _PlayerID21_W As WhereParameter = Nothing
			Private _PlayerID22_W As WhereParameter = Nothing
			Private _Ranking2_W As WhereParameter = Nothing
			Private _TeamRanking2_W As WhereParameter = Nothing
			Private _Events2_W As WhereParameter = Nothing
			Private _ID2_W As WhereParameter = Nothing
			Private _PlayerName11_W As WhereParameter = Nothing
			Private _PlayerName12_W As WhereParameter = Nothing
			Private _PlayerName21_W As WhereParameter = Nothing
			''' <summary>
			''' This is the last cache field. It is cleared near the end of WhereClauseReset.
			''' </summary>
			Private _PlayerName22_W As WhereParameter = Nothing

		''' <summary>
		''' Clears every cached parameter and then removes all where parameters from the Query. Both
		''' halves are needed. Flushing the Query alone would leave the cached fields pointing at
		''' parameters the Query no longer holds, and the next Where.X read would return one that is
		''' not registered. A cache field added to this class must also be set to Nothing here.
		''' </summary>
		Public Sub WhereClauseReset()

			' Only WhereClause fields are cleared here. No AggregateClause field is touched by
			' this method.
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
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
			_GameID_W = Nothing
			_GameNo_W = Nothing
			_PlayEvents_W = Nothing
			_LineUpID1_W = Nothing
			_LineUpID2_W = Nothing
			_Score1_W = Nothing
			_Score2_W = Nothing
			_Score3_W = Nothing
			_WinnerID_W = Nothing
			_GamePlayType_W = Nothing
			_MatchPlayEvents_W = Nothing
			_PlayerID11_W = Nothing
			_PlayerID12_W = Nothing
			_Ranking1_W = Nothing
			_TeamRanking1_W = Nothing
			_Events1_W = Nothing
			_ID1_W = Nothing
			_PlayerID21_W = Nothing
			_PlayerID22_W = Nothing
			_Ranking2_W = Nothing
			_TeamRanking2_W = Nothing
			_Events2_W = Nothing
			_ID2_W = Nothing
			_PlayerName11_W = Nothing
			_PlayerName12_W = Nothing
			_PlayerName21_W = Nothing
			' This is the last field cleared. The list follows the declaration order, which makes
			' a missing line easy to spot.
			_PlayerName22_W = Nothing
			' Runs after the cache fields are cleared. It also removes parameters registered
			' through TearOff, which were never cached and can only be removed this way from
			' within this class.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
        ''' <summary>
        ''' Private, yet TearOffWhereParameter reads it as _clause._entity, which a nested class may
        ''' do with members of its containing class.
        ''' </summary>
        Private _entity As BusinessEntity
		''' <summary>
		''' Nothing until TearOff is first read. WhereClauseReset leaves it in place, since it
		''' caches no parameters of its own.
		''' </summary>
		Private _tearOff As TearOffWhereParameter

		''' <summary>
		''' Gives uncached access to where parameters, one new registered parameter per property
		''' read. Use it when one column needs more than one condition, for example MatchNo &gt;= 3
		''' and MatchNo &lt;= 8. Two reads of Where.TearOff.MatchNo register two separate
		''' parameters. Two reads of Where.MatchNo return the same object, so configuring it the
		''' second time only changes that one condition.
		''' </summary>
		Public class TearOffWhereParameter

			''' <summary>
			''' The clause is stored once and never replaced, so every parameter this object creates
			''' registers on that clause's entity.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				' The clause is stored, not the entity, so every getter reaches the Query as
				' _clause._entity.Query.
				Me._clause = clause
			End Sub
		
	
			''' <summary>
			''' Every read of this property builds a new WhereParameter and registers it on the
			''' entity's Query. Each access therefore adds one more condition on MatchID. Evaluating
			''' it in a debugger watch or tooltip adds one too. Go through WhereClause.MatchID to
			''' get the one cached condition instead.
			''' </summary>
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' Parameters.MatchID is read here, so each WhereParameter gets its own new
					' SQLiteParameter. Parameters is Protected, but a class nested in
					' V_TeamMatches can use it.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID)
					' Registration happens inside the getter, before the caller has set any value
					' on the returned parameter. A parameter that is read but never configured is
					' still on the Query.
					Me._clause._entity.Query.AddWhereParemeter(where)
					' For example, a = Where.TearOff.MatchID and b = Where.TearOff.MatchID give a
					' IsNot b, with two MatchID conditions on the Query.
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					' ColumnNames.TournamentID is qualified because a bare TournamentID inside
					' this class is the property being defined.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					' The parameter is registered before it is returned, as with MatchID. A read
					' that is never configured still leaves this condition on the Query.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GroupName() As WhereParameter
				Get
					' GroupName conditions pair with a DbType.String parameter from
					' Parameters.GroupName.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GroupName, Parameters.GroupName)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Stage() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Stage, Parameters.Stage)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As WhereParameter
				Get
					' The condition is built from ColumnNames.CountryID1 and an Int64 parameter.
					' CountryID2 below differs only in those two arguments.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1)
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

			Public ReadOnly Property CountryID1Score() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2Score() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinCountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinCountryID, Parameters.WinCountryID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayType() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayType, Parameters.PlayType)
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

			Public ReadOnly Property GameID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameID, Parameters.GameID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameNo() As WhereParameter
				Get
					' Each read builds a new GameNo condition. Cached access to a single GameNo
					' condition goes through WhereClause.GameNo.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameNo, Parameters.GameNo)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayEvents, Parameters.PlayEvents)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property LineUpID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID1, Parameters.LineUpID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property LineUpID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID2, Parameters.LineUpID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score1, Parameters.Score1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score2, Parameters.Score2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score3() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score3, Parameters.Score3)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinnerID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinnerID, Parameters.WinnerID)
					' Each WinnerID condition is a new WhereParameter paired with a new Int64
					' SQLiteParameter.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GamePlayType() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GamePlayType, Parameters.GamePlayType)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchPlayEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchPlayEvents, Parameters.MatchPlayEvents)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID11() As WhereParameter
				Get
					' PlayerID11 conditions use an Int64 parameter, and every read adds one more
					' to the Query.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID11, Parameters.PlayerID11)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID12() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID12, Parameters.PlayerID12)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Ranking1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Ranking1, Parameters.Ranking1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TeamRanking1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamRanking1, Parameters.TeamRanking1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events1, Parameters.Events1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID21() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID21, Parameters.PlayerID21)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID22() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID22, Parameters.PlayerID22)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Ranking2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Ranking2, Parameters.Ranking2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TeamRanking2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamRanking2, Parameters.TeamRanking2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events2, Parameters.Events2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName11() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName11, Parameters.PlayerName11)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName12() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName12, Parameters.PlayerName12)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName21() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName21, Parameters.PlayerName21)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' This is the last tear-off getter. A column added to the class needs a getter here
			''' built like the others, plus a cached property in WhereClause.
			''' </summary>
			Public ReadOnly Property PlayerName22() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName22, Parameters.PlayerName22)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Every getter goes through this reference to reach the entity's Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
	End Class

	''' <summary>
	''' Same structure as WhereClause, but parameters register with AddAggregateParameter and are
	''' removed by FlushAggregateParameters. The cache fields keep the _W suffix used in
	''' WhereClause.
	''' </summary>
	Public Class AggregateClause

        ''' <summary>
        ''' The entity is kept so that the nested TearOffAggregateParameter can reach its Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            ' When both clauses come from one V_TeamMatches instance, this is the same entity as
            ' in the matching WhereClause, since both properties pass Me.
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' One instance per clause, created on first read. It holds only a reference back to this
		''' clause.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				' The first read creates the object, whether it comes from a cached property or
				' from a caller.
				If _tearOff Is Nothing then
					' Me is passed, so aggregate parameters made through the tear-off land on this
					' clause's entity.
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				' There is one shared TearOffAggregateParameter per clause.
				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' The first read creates and registers one aggregate parameter for MatchID, and later
		''' reads return that same object. To apply two aggregates to one column, read
		''' Aggregate.TearOff.MatchID twice instead.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				' This checks the cache field, not the Query. The field stays set until
				' AggregateClauseReset, even if the Query's aggregate parameters were flushed some
				' other way.
				If _MatchID_W Is Nothing Then
					' Registration happens inside TearOff.MatchID, so the first read here adds one
					' aggregate parameter to the Query.
					_MatchID_W = TearOff.MatchID
				End If
				' For example, a second read of Aggregate.MatchID returns the same object and
				' registers nothing.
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
					' CountryID1 has its own cached aggregate parameter, built from an Int64
					' SQLiteParameter.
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
					' WinCountryID is cached through TearOff like the other columns. Its
					' aggregates are built from a DbType.String parameter.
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

		Public ReadOnly Property GameID() As AggregateParameter 
			Get
				If _GameID_W Is Nothing Then
					' GameID has one cached aggregate parameter per clause until
					' AggregateClauseReset.
					_GameID_W = TearOff.GameID
				End If
				Return _GameID_W
			End Get
		End Property

		Public ReadOnly Property GameNo() As AggregateParameter 
			Get
				If _GameNo_W Is Nothing Then
					_GameNo_W = TearOff.GameNo
				End If
				Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As AggregateParameter 
			Get
				If _PlayEvents_W Is Nothing Then
					_PlayEvents_W = TearOff.PlayEvents
				End If
				Return _PlayEvents_W
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As AggregateParameter 
			Get
				If _LineUpID1_W Is Nothing Then
					_LineUpID1_W = TearOff.LineUpID1
				End If
				Return _LineUpID1_W
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As AggregateParameter 
			Get
				If _LineUpID2_W Is Nothing Then
					_LineUpID2_W = TearOff.LineUpID2
				End If
				Return _LineUpID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As AggregateParameter 
			Get
				If _Score1_W Is Nothing Then
					' Score1 aggregates are built from a DbType.String parameter, matching the
					' String property.
					_Score1_W = TearOff.Score1
				End If
				Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As AggregateParameter 
			Get
				If _Score2_W Is Nothing Then
					_Score2_W = TearOff.Score2
				End If
				Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As AggregateParameter 
			Get
				If _Score3_W Is Nothing Then
					_Score3_W = TearOff.Score3
				End If
				Return _Score3_W
			End Get
		End Property

		Public ReadOnly Property WinnerID() As AggregateParameter 
			Get
				If _WinnerID_W Is Nothing Then
					_WinnerID_W = TearOff.WinnerID
				End If
				Return _WinnerID_W
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As AggregateParameter 
			Get
				If _GamePlayType_W Is Nothing Then
					_GamePlayType_W = TearOff.GamePlayType
				End If
				Return _GamePlayType_W
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As AggregateParameter 
			Get
				If _MatchPlayEvents_W Is Nothing Then
					_MatchPlayEvents_W = TearOff.MatchPlayEvents
				End If
				Return _MatchPlayEvents_W
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As AggregateParameter 
			Get
				If _PlayerID11_W Is Nothing Then
					_PlayerID11_W = TearOff.PlayerID11
				End If
				Return _PlayerID11_W
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As AggregateParameter 
			Get
				If _PlayerID12_W Is Nothing Then
					_PlayerID12_W = TearOff.PlayerID12
				End If
				Return _PlayerID12_W
			End Get
		End Property

		Public ReadOnly Property Ranking1() As AggregateParameter 
			Get
				If _Ranking1_W Is Nothing Then
					_Ranking1_W = TearOff.Ranking1
				End If
				Return _Ranking1_W
			End Get
		End Property

		Public ReadOnly Property TeamRanking1() As AggregateParameter 
			Get
				If _TeamRanking1_W Is Nothing Then
					_TeamRanking1_W = TearOff.TeamRanking1
				End If
				Return _TeamRanking1_W
			End Get
		End Property

		Public ReadOnly Property Events1() As AggregateParameter 
			Get
				If _Events1_W Is Nothing Then
					_Events1_W = TearOff.Events1
				End If
				Return _Events1_W
			End Get
		End Property

		Public ReadOnly Property ID1() As AggregateParameter 
			Get
				If _ID1_W Is Nothing Then
					' ID1 has its own cache field, separate from ID2.
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As AggregateParameter 
			Get
				If _PlayerID21_W Is Nothing Then
					_PlayerID21_W = TearOff.PlayerID21
				End If
				Return _PlayerID21_W
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As AggregateParameter 
			Get
				If _PlayerID22_W Is Nothing Then
					_PlayerID22_W = TearOff.PlayerID22
				End If
				Return _PlayerID22_W
			End Get
		End Property

		Public ReadOnly Property Ranking2() As AggregateParameter 
			Get
				If _Ranking2_W Is Nothing Then
					_Ranking2_W = TearOff.Ranking2
				End If
				Return _Ranking2_W
			End Get
		End Property

		Public ReadOnly Property TeamRanking2() As AggregateParameter 
			Get
				If _TeamRanking2_W Is Nothing Then
					_TeamRanking2_W = TearOff.TeamRanking2
				End If
				Return _TeamRanking2_W
			End Get
		End Property

		Public ReadOnly Property Events2() As AggregateParameter 
			Get
				If _Events2_W Is Nothing Then
					_Events2_W = TearOff.Events2
				End If
				Return _Events2_W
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

		Public ReadOnly Property PlayerName11() As AggregateParameter 
			Get
				If _PlayerName11_W Is Nothing Then
					_PlayerName11_W = TearOff.PlayerName11
				End If
				Return _PlayerName11_W
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As AggregateParameter 
			Get
				If _PlayerName12_W Is Nothing Then
					_PlayerName12_W = TearOff.PlayerName12
				End If
				Return _PlayerName12_W
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As AggregateParameter 
			Get
				If _PlayerName21_W Is Nothing Then
					_PlayerName21_W = TearOff.PlayerName21
				End If
				Return _PlayerName21_W
			End Get
		End Property

		''' <summary>
		''' This is the last cached aggregate property. Each one has a field below and a line in
		''' AggregateClauseReset.
		''' </summary>
		Public ReadOnly Property PlayerName22() As AggregateParameter 
			Get
				If _PlayerName22_W Is Nothing Then
					_PlayerName22_W = TearOff.PlayerName22
				End If
				Return _PlayerName22_W
			End Get
		End Property


			''' <summary>
			''' A field left as Nothing means that column's aggregate parameter has not been created
			''' since the last AggregateClauseReset. Each field here must also be cleared in that
			''' method.
			''' </summary>
			Private _MatchID_W As AggregateParameter = Nothing
			''' <summary>
			''' All fields start as Nothing, so a new AggregateClause registers nothing until a
			''' property is read.
			''' </summary>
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
			Private _CountryName1_W As AggregateParameter = Nothing
			Private _CountryCode1_W As AggregateParameter = Nothing
			Private _CountryName2_W As AggregateParameter = Nothing
			Private _CountryCode2_W As AggregateParameter = Nothing
			Private _GameID_W As AggregateParameter = Nothing
			Private _GameNo_W As AggregateParameter = Nothing
			Private _PlayEvents_W As AggregateParameter = Nothing
			Private _LineUpID1_W As AggregateParameter = Nothing
			Private _LineUpID2_W As AggregateParameter = Nothing
			Private _Score1_W As AggregateParameter = Nothing
			Private _Score2_W As AggregateParameter = Nothing
			Private _Score3_W As AggregateParameter = Nothing
			Private _WinnerID_W As AggregateParameter = Nothing
			Private _GamePlayType_W As AggregateParameter = Nothing
			Private _MatchPlayEvents_W As AggregateParameter = Nothing
			Private _PlayerID11_W As AggregateParameter = Nothing
			Private _PlayerID12_W As AggregateParameter = Nothing
			Private _Ranking1_W As AggregateParameter = Nothing
			Private _TeamRanking1_W As AggregateParameter = Nothing
			Private _Events1_W As AggregateParameter = Nothing
			Private _ID1_W As AggregateParameter = Nothing
			Private _PlayerID21_W As AggregateParameter = Nothing
			Private _PlayerID22_W As AggregateParameter = Nothing
			Private _Ranking2_W As AggregateParameter = Nothing
			Private _TeamRanking2_W As AggregateParameter = Nothing
			Private _Events2_W As AggregateParameter = Nothing
			Private _ID2_W As AggregateParameter = Nothing
			Private _PlayerName11_W As AggregateParameter = Nothing
			Private _PlayerName12_W As AggregateParameter = Nothing
			Private _PlayerName21_W As AggregateParameter = Nothing
			Private _PlayerName22_W As AggregateParameter = Nothing

		''' <summary>
		''' Aggregate counterpart of WhereClauseReset. It nulls every cached aggregate parameter,
		''' then removes all aggregate parameters from the Query. A cache field left out here would
		''' keep returning a parameter the Query no longer holds.
		''' </summary>
		Public Sub AggregateClauseReset()

		' Only AggregateClause fields are cleared. No WhereClause field is touched by this method.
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
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
		_GameID_W = Nothing
		_GameNo_W = Nothing
		_PlayEvents_W = Nothing
		_LineUpID1_W = Nothing
		_LineUpID2_W = Nothing
		_Score1_W = Nothing
		_Score2_W = Nothing
		_Score3_W = Nothing
		_WinnerID_W = Nothing
		_GamePlayType_W = Nothing
		_MatchPlayEvents_W = Nothing
		_PlayerID11_W = Nothing
		_PlayerID12_W = Nothing
		_Ranking1_W = Nothing
		_TeamRanking1_W = Nothing
		_Events1_W = Nothing
		_ID1_W = Nothing
		_PlayerID21_W = Nothing
		_PlayerID22_W = Nothing
		_Ranking2_W = Nothing
		_TeamRanking2_W = Nothing
		_Events2_W = Nothing
		_ID2_W = Nothing
		_PlayerName11_W = Nothing
		_PlayerName12_W = Nothing
		_PlayerName21_W = Nothing
		' This is the last field cleared, in declaration order as in WhereClauseReset.
		_PlayerName22_W = Nothing
			' Runs after the cache fields are cleared. It also removes aggregate parameters
			' registered through TearOff, which have no cache field.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
        ''' <summary>
        ''' Private, but reachable from the nested TearOffAggregateParameter as _clause._entity.
        ''' </summary>
        Private _entity As BusinessEntity
		''' <summary>
		''' The field is Nothing until TearOff is first read. AggregateClauseReset leaves it in
		''' place, since it caches no parameters.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter

			''' <summary>
			''' Uncached aggregate parameters. Every property read adds a new parameter on the
			''' entity's Query.
			''' </summary>
			Public class TearOffAggregateParameter

				''' <summary>
				''' The clause is stored once. Every getter below goes through it to reach the
				''' Query.
				''' </summary>
				Public Sub New(ByVal clause As AggregateClause)
					Me._clause = clause
				End Sub
		
	
		''' <summary>
		''' Each read registers another aggregate parameter for MatchID on the Query, even one made
		''' from a debugger watch. Use AggregateClause.MatchID for the single cached one.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				' The local is named where although it holds an AggregateParameter. It is only
				' returned, so the name has no effect.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
				' The parameter is registered before the caller configures it, so reading the
				' property alone leaves it on the Query.
				Me._clause._entity.Query.AddAggregateParameter(where)
				' For example, two reads of Aggregate.TearOff.MatchID return two different objects
				' and leave two MatchID aggregate parameters on the Query.
				Return where
			End Get
		End Property

		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				' ColumnNames.TournamentID is qualified because a bare TournamentID here names
				' this getter's own property.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
				' The parameter is registered immediately, before the caller can configure it.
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
				' Each read adds another MatchNo aggregate, so two different aggregates on MatchNo
				' need two reads here.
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

		Public ReadOnly Property GameID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameID, Parameters.GameID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GameNo() As AggregateParameter
			Get
				' Each read adds another GameNo aggregate parameter, built with an Int64
				' SQLiteParameter.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameNo, Parameters.GameNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayEvents, Parameters.PlayEvents)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID1, Parameters.LineUpID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID2, Parameters.LineUpID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score1() As AggregateParameter
			Get
				' Each read adds another Score1 aggregate parameter, built with a DbType.String
				' SQLiteParameter.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score1, Parameters.Score1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score2, Parameters.Score2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Score3() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score3, Parameters.Score3)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property WinnerID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinnerID, Parameters.WinnerID)
				' WinnerID aggregate parameters pair with Int64 SQLiteParameters, while
				' WinCountryID ones use DbType.String.
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GamePlayType, Parameters.GamePlayType)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchPlayEvents, Parameters.MatchPlayEvents)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID11, Parameters.PlayerID11)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID12, Parameters.PlayerID12)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Ranking1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Ranking1, Parameters.Ranking1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TeamRanking1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TeamRanking1, Parameters.TeamRanking1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Events1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events1, Parameters.Events1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ID1() As AggregateParameter
			Get
				' ID1 aggregates are built like the other Long columns, with an Int64 parameter.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID21, Parameters.PlayerID21)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID22, Parameters.PlayerID22)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Ranking2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Ranking2, Parameters.Ranking2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TeamRanking2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TeamRanking2, Parameters.TeamRanking2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Events2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events2, Parameters.Events2)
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

		Public ReadOnly Property PlayerName11() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName11, Parameters.PlayerName11)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName12, Parameters.PlayerName12)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName21, Parameters.PlayerName21)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		''' <summary>
		''' This is the last tear-off aggregate getter. A new column needs one built the same way,
		''' plus a cached property in AggregateClause.
		''' </summary>
		Public ReadOnly Property PlayerName22() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName22, Parameters.PlayerName22)
				Me._clause._entity.Query.AddAggregateParameter(where)
				' The parameter is returned after registration, so the caller configures one the
				' Query already holds.
				Return where
			End Get
		End Property


			''' <summary>
			''' Set once in the constructor. Every getter uses it to reach the entity's Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
	End Class	

End Class
