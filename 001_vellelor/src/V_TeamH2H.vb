#Region "Namespaces"

Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite
#End Region

''' <summary>
''' Entity over the SQLite view V_TeamH2H. Each typed property maps one view column with the same
''' name, and each s_ property gives its text form.
''' </summary>
Public Class V_TeamH2H
    Inherits SQLiteEntity

	''' <summary>
	''' Only the query source and the mapping name are set here. The where and aggregate clauses are
	''' not built until Where or Aggregate is first read, so a new entity starts with no cached
	''' filter or aggregate objects.
	''' </summary>
	Public Sub New()
		' Loads read from the view named here. MappingName is set to the same view name.
		Me.QuerySource = "V_TeamH2H"
		Me.MappingName = "V_TeamH2H"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Builds filter conditions on this entity's query. The per-column properties below cache one
    ''' condition each, while TearOff adds a new condition on every read.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Every property read here builds a new condition and adds it to the entity's query at
        ''' once. Reading TournamentName twice adds two conditions, which is how a column gets two
        ''' tests, for example a lower and an upper bound. Nothing is cached, so WhereClauseReset
        ''' has nothing of this class to clear.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' The clause gives access to the entity whose query receives the conditions built
            ''' here.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                ' The tear-off keeps the clause, not the entity, so each property reaches the
                ' query through _clause._entity. If the clause's entity is Nothing, the failure
                ' shows up on the first property read rather than here.
                Me._clause = clause
            End Sub
	
		
			''' <summary>
			''' Every property in this class takes the same three steps: build with Equal, register
			''' on the query, return. The caller gets the object only after it has been added, so
			''' any operand or value the caller sets comes after registration.
			''' </summary>
			Public ReadOnly Property TournamentName() As WhereParameter
				Get
					' This getter has a side effect. Any evaluation registers a condition on the
					' query, including one made from a watch window. The operand starts as Equal.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Two reads give two separate objects on this column. Setting one as a lower bound and
			''' the other as an upper bound tests a range of tournament IDs. With the AND
			''' conjunction that LoadAll passes, both tests must hold.
			''' </summary>
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' StartDate conditions compare text. A value written in a different text form from the
			''' stored one does not satisfy Equal, even if both describe the same day.
			''' </summary>
			Public ReadOnly Property StartDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Stage is bound with a String parameter, so the Equal test built here compares it as
			''' text.
			''' </summary>
			Public ReadOnly Property Stage() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Stage, Parameters.Stage, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' CountryName1 and CountryName2 are separate columns, each with its own property.
			''' Under LoadAll's AND, setting the same name on both matches only rows where both
			''' columns hold that name.
			''' </summary>
			Public ReadOnly Property CountryName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' CountryCode1 has its own column and parameter, apart from CountryName1. A condition
			''' on one tests nothing about the other.
			''' </summary>
			Public ReadOnly Property CountryCode1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1, WhereParameter.Operand.Equal)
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
			''' GameID is bound with DbType.Int64, so the value compared under Equal is sent as a
			''' 64-bit integer parameter.
			''' </summary>
			Public ReadOnly Property GameID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameID, Parameters.GameID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' GameNo is a separate Int64 column from GameID. A condition here tests only GameNo,
			''' whatever GameID holds.
			''' </summary>
			Public ReadOnly Property GameNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameNo, Parameters.GameNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' PlayEvents is compared as text under Equal. The whole stored text must match the
			''' value; a matching part of it is not enough.
			''' </summary>
			Public ReadOnly Property PlayEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayEvents, Parameters.PlayEvents, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' LineUpID1 is bound as Int64, and the Equal test built here matches one LineUpID1
			''' value exactly.
			''' </summary>
			Public ReadOnly Property LineUpID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID1, Parameters.LineUpID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property LineUpID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID2, Parameters.LineUpID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Score1 conditions bind text. A value such as "21" is compared with the stored text,
			''' not as a number.
			''' </summary>
			Public ReadOnly Property Score1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score1, Parameters.Score1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score2, Parameters.Score2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score3() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score3, Parameters.Score3, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Each property here tests one column against one bound value. Comparing WinnerID with
			''' another column such as ID1 is not something these properties build.
			''' </summary>
			Public ReadOnly Property WinnerID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinnerID, Parameters.WinnerID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' PlayerID11, PlayerID12, PlayerID21 and PlayerID22 are four columns with four
			''' parameters. A condition on one of them tests only that column.
			''' </summary>
			Public ReadOnly Property PlayerID11() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID11, Parameters.PlayerID11, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID12() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID12, Parameters.PlayerID12, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' ID1 and ID2 are distinct columns with distinct parameters. The digit suffix is part
			''' of each name and is used as it stands in ColumnNames, Parameters and PropertyNames.
			''' </summary>
			Public ReadOnly Property ID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' TeamRanking1 is Int64. A range on it needs two reads here, because the cached
			''' Where.TeamRanking1 always returns a single object.
			''' </summary>
			Public ReadOnly Property TeamRanking1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamRanking1, Parameters.TeamRanking1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events1, Parameters.Events1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID21() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID21, Parameters.PlayerID21, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID22() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID22, Parameters.PlayerID22, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property TeamRanking2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamRanking2, Parameters.TeamRanking2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events2, Parameters.Events2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Under LoadAll's AND, conditions on PlayerName11 and PlayerName21 must both hold.
			''' These properties alone give no way to match a name in either column.
			''' </summary>
			Public ReadOnly Property PlayerName11() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName11, Parameters.PlayerName11, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName12() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName12, Parameters.PlayerName12, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName21() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName21, Parameters.PlayerName21, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' This is the last tear-off. Each of the 31 properties in this class has a cached
			''' partner of the same name in WhereClause.
			''' </summary>
			Public ReadOnly Property PlayerName22() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName22, Parameters.PlayerName22, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' This field is set once by the constructor and never reassigned. Every condition this
			''' tear-off builds therefore lands on the query of one entity for the tear-off's whole
			''' life.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' The first read registers a condition through TearOff and keeps it. Later reads return
		''' that same object and add nothing. Setting a value on Where.TournamentName twice
		''' therefore replaces the first value instead of adding a second condition. To test one
		''' column more than once, use TearOff.
		''' </summary>
		Public ReadOnly Property TournamentName() As WhereParameter 
			Get
				' Worked case: on the first read the field is Nothing, so TearOff registers
				' condition A and the field keeps A. On the second read the field already holds A,
				' which is returned, so the query still has one TournamentName condition from this
				' property.
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		''' <summary>
		''' Mixing the two routes on one column adds conditions. Reading Where.TournamentID and then
		''' Where.TearOff.TournamentID leaves two conditions on the query, and only the first is
		''' cached here.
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

		Public ReadOnly Property Stage() As WhereParameter 
			Get
				If _Stage_W Is Nothing Then
					_Stage_W = TearOff.Stage
				End If
				Return _Stage_W
			End Get
		End Property

		''' <summary>
		''' Each cached property reaches the tear-off through the clause's own TearOff property. The
		''' first read of any column here therefore also creates the shared tear-off if it does not
		''' exist yet.
		''' </summary>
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

		''' <summary>
		''' Worked case across a reset: reading Where.GameID caches condition A. WhereClauseReset
		''' then clears the field and flushes the query. Reading Where.GameID again finds the field
		''' Nothing, so a new condition B is built and registered.
		''' </summary>
		Public ReadOnly Property GameID() As WhereParameter 
			Get
				If _GameID_W Is Nothing Then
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

		''' <summary>
		''' LineUpID1 is cached like the others. Reading it again after setting a value returns the
		''' same object, carrying whatever the caller set on it.
		''' </summary>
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

		''' <summary>
		''' These fields belong to one clause instance. A second V_TeamH2H entity has its own clause
		''' and therefore its own cache.
		''' </summary>
		Public ReadOnly Property WinnerID() As WhereParameter 
			Get
				If _WinnerID_W Is Nothing Then
					_WinnerID_W = TearOff.WinnerID
				End If
				Return _WinnerID_W
			End Get
		End Property

		''' <summary>
		''' The cache is kept per column. Caching PlayerID11 leaves PlayerID12's field at Nothing
		''' until that property is read.
		''' </summary>
		Public ReadOnly Property PlayerID11() As WhereParameter 
			Get
				If _PlayerID11_W Is Nothing Then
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

		Public ReadOnly Property ID1() As WhereParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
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

		Public ReadOnly Property ID2() As WhereParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		''' <summary>
		''' Each cached property calls into TearOff at most once per reset, so it adds either zero
		''' or one condition to the query.
		''' </summary>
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

		''' <summary>
		''' To add a column, add a property here, a TearOff property, a field and a reset line. That
		''' keeps WhereClauseReset clearing the cache and the query in step.
		''' </summary>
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

		Public ReadOnly Property PlayerName22() As WhereParameter 
			Get
				If _PlayerName22_W Is Nothing Then
					_PlayerName22_W = TearOff.PlayerName22
				End If
				Return _PlayerName22_W
			End Get
		End Property


		''' <summary>
		''' A field left at Nothing means the column has no cached condition since the last reset.
		''' The matching property registers one on its next read.
		''' </summary>
		Private _TournamentName_W As WhereParameter = Nothing
		''' <summary>
		''' There is one field per column, declared in the same order as the properties above.
		''' WhereClauseReset clears them in that same order.
		''' </summary>
		Private _TournamentID_W As WhereParameter = Nothing
		Private _StartDate_W As WhereParameter = Nothing
		Private _Stage_W As WhereParameter = Nothing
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
		Private _PlayerID11_W As WhereParameter = Nothing
		Private _PlayerID12_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _TeamRanking1_W As WhereParameter = Nothing
		Private _Events1_W As WhereParameter = Nothing
		Private _PlayerID21_W As WhereParameter = Nothing
		Private _PlayerID22_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _TeamRanking2_W As WhereParameter = Nothing
		Private _Events2_W As WhereParameter = Nothing
		Private _PlayerName11_W As WhereParameter = Nothing
		Private _PlayerName12_W As WhereParameter = Nothing
		Private _PlayerName21_W As WhereParameter = Nothing
		Private _PlayerName22_W As WhereParameter = Nothing

		''' <summary>
		''' Clears both halves of the filter state: the cached parameters held in this clause and
		''' the conditions already registered on the entity's query. Clearing only the fields would
		''' leave the old conditions in place for the next load. Flushing only the query would leave
		''' cached objects that later reads hand back without registering them again, so a value set
		''' on them would no longer filter anything.
		''' </summary>
		Public Sub WhereClauseReset()

		' The fields are cleared one by one, with no loop, so this list must name every field
		' declared above. A field left out would keep handing back a condition that the flush
		' below has taken off the query.
		_TournamentName_W = Nothing
		_TournamentID_W = Nothing
		_StartDate_W = Nothing
		_Stage_W = Nothing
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
		_PlayerID11_W = Nothing
		_PlayerID12_W = Nothing
		_ID1_W = Nothing
		_TeamRanking1_W = Nothing
		_Events1_W = Nothing
		_PlayerID21_W = Nothing
		_PlayerID22_W = Nothing
		_ID2_W = Nothing
		_TeamRanking2_W = Nothing
		_Events2_W = Nothing
		_PlayerName11_W = Nothing
		_PlayerName12_W = Nothing
		_PlayerName21_W = Nothing
		_PlayerName22_W = Nothing
			' Removes every registered where condition from the query, including any added through
			' TearOff that are not cached in these fields.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity passed in owns the query that every condition is added to. V_TeamH2H passes
		''' itself.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			' The entity is stored without a check. A Nothing entity is only noticed when a
			' property or a reset first reaches _entity.Query.
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' The tear-off holds only a back-reference to this clause and no conditions.
		''' WhereClauseReset therefore leaves it in place.
		''' </summary>
		Private _tearOff As TearOffWhereParameter

		''' <summary>
		''' Created on the first read and kept for the life of the clause, so every tear-off read
		''' registers on the same entity.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				' The tear-off exists only after the first column read, made through this property
				' or through a cached one. From then on, every read returns the same instance.
				if _tearOff Is Nothing then
					_tearOff = new TearOffWhereParameter(Me)
				end if

				return _tearOff
			End Get
		End Property

		''' <summary>
		''' TearOffWhereParameter reads this private field through _clause._entity, which it can do
		''' because it is nested in WhereClause.
		''' </summary>
		Private _entity As BusinessEntity
    End Class    

    ''' <summary>
    ''' Created on first use and kept until FlushData drops it. Cached conditions therefore carry
    ''' over between loads unless WhereClauseReset is called.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            ' The clause is built on first read and given Me, so all of its conditions go to this
            ' entity's Query.
            If _whereClause Is Nothing Then
                    _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property

	''' <summary>
	''' Only FlushData sets this back to Nothing. WhereClauseReset empties the clause but keeps this
	''' reference.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Same pattern as WhereClause, for aggregate parameters. These are registered with
    ''' AddAggregateParameter and carry no operand.
    ''' </summary>
    Public Class AggregateClause

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read creates and registers a new aggregate parameter. Reading one column twice
		''' therefore requests two aggregates on it.
		''' </summary>
		Public class TearOffAggregateParameter

			''' <summary>
			''' The clause is stored so that each aggregate property can reach
			''' _clause._entity.Query.
			''' </summary>
			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
			''' <summary>
			''' Unlike the where tear-offs, no operand argument is passed here, so the constructor
			''' takes only the column name and the parameter.
			''' </summary>
			Public ReadOnly Property TournamentName() As AggregateParameter
				Get
					' The local is named where but holds an aggregate parameter. No aggregate
					' function is chosen here, so the caller sets it on the returned object.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Reading TournamentID twice registers two aggregates on this column, for example one
			''' for each function the caller later sets.
			''' </summary>
			Public ReadOnly Property TournamentID() As AggregateParameter
				Get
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

			Public ReadOnly Property Stage() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stage, Parameters.Stage)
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

			''' <summary>
			''' The CountryCode1 aggregate uses the same String parameter as the where condition on
			''' this column.
			''' </summary>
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

			''' <summary>
			''' GameID aggregates carry the Int64 parameter from Parameters, as the where condition
			''' on this column does.
			''' </summary>
			Public ReadOnly Property GameID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameID, Parameters.GameID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameNo() As AggregateParameter
				Get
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

			''' <summary>
			''' Score aggregates work on a column exposed as String. Whatever function the caller
			''' sets runs over that text column.
			''' </summary>
			Public ReadOnly Property Score1() As AggregateParameter
				Get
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

			''' <summary>
			''' WinnerID aggregates are registered on each read, like the rest. The tear-off keeps
			''' none of them.
			''' </summary>
			Public ReadOnly Property WinnerID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinnerID, Parameters.WinnerID)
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

			Public ReadOnly Property ID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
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

			Public ReadOnly Property ID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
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
			''' This is the last aggregate tear-off. Its cached partner is
			''' AggregateClause.PlayerName22.
			''' </summary>
			Public ReadOnly Property PlayerName22() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName22, Parameters.PlayerName22)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' This field is assigned only in the constructor. Every aggregate from this tear-off
			''' therefore goes to the query of the entity the clause was built with.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' The first read registers an aggregate through TearOff and keeps it. Later reads return
		''' the same object without adding another.
		''' </summary>
		Public ReadOnly Property TournamentName() As AggregateParameter 
			Get
				' Worked case: the first read registers aggregate A and caches it, and later reads
				' return A. Reading TearOff.TournamentName afterwards still adds a second
				' aggregate B, which this field never holds.
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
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

		Public ReadOnly Property StartDate() As AggregateParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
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

		''' <summary>
		''' The cache is kept per clause. A second entity builds its own AggregateClause, so its
		''' GameID aggregate is separate from this one.
		''' </summary>
		Public ReadOnly Property GameID() As AggregateParameter 
			Get
				If _GameID_W Is Nothing Then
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

		''' <summary>
		''' Cached and tear-off aggregates for WinnerID both end up on the same query, and
		''' AggregateClauseReset removes both kinds.
		''' </summary>
		Public ReadOnly Property WinnerID() As AggregateParameter 
			Get
				If _WinnerID_W Is Nothing Then
					_WinnerID_W = TearOff.WinnerID
				End If
				Return _WinnerID_W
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

		Public ReadOnly Property ID1() As AggregateParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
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

		Public ReadOnly Property ID2() As AggregateParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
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

		Public ReadOnly Property PlayerName22() As AggregateParameter 
			Get
				If _PlayerName22_W Is Nothing Then
					_PlayerName22_W = TearOff.PlayerName22
				End If
				Return _PlayerName22_W
			End Get
		End Property


		''' <summary>
		''' A field left at Nothing means no aggregate is cached for that column since the last
		''' reset.
		''' </summary>
		Private _TournamentName_W As AggregateParameter = Nothing
		''' <summary>
		''' There is one field per column, matching the cached properties above and the reset list
		''' below. The names reuse the _W suffix of the where fields.
		''' </summary>
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing
		Private _Stage_W As AggregateParameter = Nothing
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
		Private _PlayerID11_W As AggregateParameter = Nothing
		Private _PlayerID12_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _TeamRanking1_W As AggregateParameter = Nothing
		Private _Events1_W As AggregateParameter = Nothing
		Private _PlayerID21_W As AggregateParameter = Nothing
		Private _PlayerID22_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _TeamRanking2_W As AggregateParameter = Nothing
		Private _Events2_W As AggregateParameter = Nothing
		Private _PlayerName11_W As AggregateParameter = Nothing
		Private _PlayerName12_W As AggregateParameter = Nothing
		Private _PlayerName21_W As AggregateParameter = Nothing
		Private _PlayerName22_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached aggregate parameters and flushes those registered on the query. Both
		''' steps are needed for the same reason as in WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		' As in WhereClauseReset, the 31 fields are cleared one by one. A field missing from this
		' list would keep returning an aggregate that the flush below has taken off the query.
		_TournamentName_W = Nothing
		_TournamentID_W = Nothing
		_StartDate_W = Nothing
		_Stage_W = Nothing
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
		_PlayerID11_W = Nothing
		_PlayerID12_W = Nothing
		_ID1_W = Nothing
		_TeamRanking1_W = Nothing
		_Events1_W = Nothing
		_PlayerID21_W = Nothing
		_PlayerID22_W = Nothing
		_ID2_W = Nothing
		_TeamRanking2_W = Nothing
		_Events2_W = Nothing
		_PlayerName11_W = Nothing
		_PlayerName12_W = Nothing
		_PlayerName21_W = Nothing
		_PlayerName22_W = Nothing
			' The flush removes every registered aggregate, including those added through TearOff
			' that no field holds.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The entity passed in owns the query that receives the aggregates. V_TeamH2H passes
		''' itself.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			' There is no check on the entity here. A Nothing entity surfaces on the first
			' property read or reset.
			Me._entity = entity
		End Sub
	
		''' <summary>
		''' Holds only a back-reference to this clause, so AggregateClauseReset keeps it.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter

		''' <summary>
		''' The tear-off is created with Me on the first read and reused afterwards, so every
		''' aggregate tear-off read registers on one entity.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				if _tearOff Is Nothing then
					_tearOff = new TearOffAggregateParameter(Me)
				end if

				return _tearOff
			End Get
		End Property

		''' <summary>
		''' TearOffAggregateParameter reaches this field through _clause._entity.
		''' </summary>
		Private _entity As BusinessEntity
    End Class    

	''' <summary>
	''' Created on first use and dropped by FlushData together with the where clause.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			' Passing Me ties the new clause to this entity's Query.
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
			Return _aggregateClause
		End Get
	End Property

	''' <summary>
	''' Only FlushData sets this back to Nothing. AggregateClauseReset keeps the clause and only
	''' empties it.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' This entity reads the view V_TeamH2H and supplies no SQL to insert into it. The update and
	''' delete commands below likewise return Nothing.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Return Nothing
		
	End Function
	
	''' <summary>
	''' No update SQL is supplied for the view.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Return Nothing
						
	End Function	
	
	''' <summary>
	''' No delete SQL is supplied for the view.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
    	Return Nothing			
    	
	End Function
	
	''' <summary>
	''' This forwards to the base without setting any column, so a new row starts with whatever the
	''' base supplies. The typed Long getters on that row then read through GetLong, with no null
	''' check of their own.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub
	
	''' <summary>
	''' Both clause objects are dropped before the base flush so their cached parameters are not
	''' reused afterwards. The next read of Where or Aggregate builds a fresh clause with empty
	''' caches.
	''' </summary>
	Public Overrides Sub FlushData()
		' Only the references are dropped here. Neither WhereClauseReset nor AggregateClauseReset
		' is called, so removing the conditions already registered on Query is left to
		' MyBase.FlushData.
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' The "AND" argument is the conjunction placed between registered where conditions. Conditions
	''' already added through Where apply to this load as well, despite the name. With none
	''' registered, the whole view is read.
	''' </summary>
	Public Function LoadAll() As Boolean

		' The Boolean from Query.Load is returned unchanged. For example, once values are set on
		' Where.GameID and Where.Stage, both Equal tests are joined by AND, and a row must pass
		' each one.
		Return Me.Query.Load("AND")

	End Function	

#Region "Parameters"
	''' <summary>
	''' Parameter factory, one shared property per view column. The DbType follows the property
	''' type: Int64 for the Long columns, String for names, codes, stage, start date, scores and
	''' event text.
	''' </summary>
	Protected class Parameters

		''' <summary>
		''' Each read returns a new parameter object, so two conditions on the same column never
		''' share one bound value. The parameter name is the bare column name, with no prefix.
		''' </summary>
		Public Shared ReadOnly Property TournamentName As SQLiteParameter
			Get
				Return New SQLiteParameter("TournamentName", DbType.String)
			End Get
		End Property

		''' <summary>
		''' Identifiers, game numbers and rankings are bound as 64-bit integers, matching the Long
		''' properties below.
		''' </summary>
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter("TournamentID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property StartDate As SQLiteParameter
			Get
				' StartDate is bound and held as text rather than as a date. An Equal filter must
				' therefore match the stored text exactly.
				Return New SQLiteParameter("StartDate", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Stage As SQLiteParameter
			Get
				' Parameters is Protected, so outside code cannot reach it. The clauses can use it
				' because they are nested in V_TeamH2H.
				Return New SQLiteParameter("Stage", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1 As SQLiteParameter
			Get
				' CountryCode1 is bound as String, like the name columns beside it.
				Return New SQLiteParameter("CountryCode1", DbType.String)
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

		Public Shared ReadOnly Property GameID As SQLiteParameter
			Get
				' GameID and GameNo are both Int64 but are distinct parameters, each named after
				' its own column.
				Return New SQLiteParameter("GameID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter("GameNo", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayEvents As SQLiteParameter
			Get
				' PlayEvents, Events1 and Events2 are all bound as text.
				Return New SQLiteParameter("PlayEvents", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID1 As SQLiteParameter
			Get
				' LineUpID1 and LineUpID2 are Int64, matching their Long accessors.
				Return New SQLiteParameter("LineUpID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("LineUpID2", DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' Scores are bound as text, matching the String type of the Score properties. A filter
		''' value for a score is a string such as "21", not a number.
		''' </summary>
		Public Shared ReadOnly Property Score1 As SQLiteParameter
			Get
				Return New SQLiteParameter("Score1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score2 As SQLiteParameter
			Get
				Return New SQLiteParameter("Score2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score3 As SQLiteParameter
			Get
				Return New SQLiteParameter("Score3", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinnerID As SQLiteParameter
			Get
				' WinnerID is bound as Int64, the same type as ID1 and ID2.
				Return New SQLiteParameter("WinnerID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID11 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID11", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID12 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID12", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("ID1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TeamRanking1 As SQLiteParameter
			Get
				Return New SQLiteParameter("TeamRanking1", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Events1 As SQLiteParameter
			Get
				Return New SQLiteParameter("Events1", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID21 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID21", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID22 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerID22", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("ID2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TeamRanking2 As SQLiteParameter
			Get
				' TeamRanking2 is Int64, as TeamRanking1 is.
				Return New SQLiteParameter("TeamRanking2", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Events2 As SQLiteParameter
			Get
				Return New SQLiteParameter("Events2", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName11 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName11", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName12 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName12", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName21 As SQLiteParameter
			Get
				Return New SQLiteParameter("PlayerName21", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName22 As SQLiteParameter
			Get
				' This is the last of 31 properties. Each column in ColumnNames has exactly one
				' property here, and its name is written as a literal rather than taken from
				' ColumnNames.
				Return New SQLiteParameter("PlayerName22", DbType.String)
			End Get
		End Property

	End Class
#End Region

#Region "ColumnNames"
	''' <summary>
	''' Column names of the view. WhereParameter, AggregateParameter and every typed accessor
	''' address columns through these constants.
	''' </summary>
	Public class ColumnNames
		
		''' <summary>
		''' Parameters builds its names from string literals, not from these constants. A renamed
		''' column must therefore be changed both here and in Parameters, and in PropertyNames if
		''' the property name is to follow.
		''' </summary>
		Public Const TournamentName As String = "TournamentName"
		Public Const TournamentID As String = "TournamentID"
		Public Const StartDate As String = "StartDate"
		Public Const Stage As String = "Stage"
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
		Public Const PlayerID11 As String = "PlayerID11"
		Public Const PlayerID12 As String = "PlayerID12"
		Public Const ID1 As String = "ID1"
		Public Const TeamRanking1 As String = "TeamRanking1"
		Public Const Events1 As String = "Events1"
		Public Const PlayerID21 As String = "PlayerID21"
		Public Const PlayerID22 As String = "PlayerID22"
		Public Const ID2 As String = "ID2"
		Public Const TeamRanking2 As String = "TeamRanking2"
		Public Const Events2 As String = "Events2"
		Public Const PlayerName11 As String = "PlayerName11"
		Public Const PlayerName12 As String = "PlayerName12"
		Public Const PlayerName21 As String = "PlayerName21"
		Public Const PlayerName22 As String = "PlayerName22"

		''' <summary>
		''' Maps a view column name to the matching property name, using a table built on first
		''' call. Lookup is case sensitive, and an unknown name yields Nothing rather than an error.
		''' "GameID" returns "GameID", while "gameid" returns Nothing.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String

			' The table is built on the first call and reused by every later call, whatever name
			' is asked for.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Inside this class the bare names resolve to the ColumnNames constants. Each key
				' is therefore a column name, and each value is the PropertyNames constant for the
				' same column.
				ht(TournamentName) = V_TeamH2H.PropertyNames.TournamentName
				ht(TournamentID) = V_TeamH2H.PropertyNames.TournamentID
				ht(StartDate) = V_TeamH2H.PropertyNames.StartDate
				ht(Stage) = V_TeamH2H.PropertyNames.Stage
				ht(CountryName1) = V_TeamH2H.PropertyNames.CountryName1
				ht(CountryCode1) = V_TeamH2H.PropertyNames.CountryCode1
				ht(CountryName2) = V_TeamH2H.PropertyNames.CountryName2
				ht(CountryCode2) = V_TeamH2H.PropertyNames.CountryCode2
				ht(GameID) = V_TeamH2H.PropertyNames.GameID
				ht(GameNo) = V_TeamH2H.PropertyNames.GameNo
				ht(PlayEvents) = V_TeamH2H.PropertyNames.PlayEvents
				ht(LineUpID1) = V_TeamH2H.PropertyNames.LineUpID1
				ht(LineUpID2) = V_TeamH2H.PropertyNames.LineUpID2
				ht(Score1) = V_TeamH2H.PropertyNames.Score1
				ht(Score2) = V_TeamH2H.PropertyNames.Score2
				ht(Score3) = V_TeamH2H.PropertyNames.Score3
				ht(WinnerID) = V_TeamH2H.PropertyNames.WinnerID
				ht(PlayerID11) = V_TeamH2H.PropertyNames.PlayerID11
				ht(PlayerID12) = V_TeamH2H.PropertyNames.PlayerID12
				ht(ID1) = V_TeamH2H.PropertyNames.ID1
				ht(TeamRanking1) = V_TeamH2H.PropertyNames.TeamRanking1
				ht(Events1) = V_TeamH2H.PropertyNames.Events1
				ht(PlayerID21) = V_TeamH2H.PropertyNames.PlayerID21
				ht(PlayerID22) = V_TeamH2H.PropertyNames.PlayerID22
				ht(ID2) = V_TeamH2H.PropertyNames.ID2
				ht(TeamRanking2) = V_TeamH2H.PropertyNames.TeamRanking2
				ht(Events2) = V_TeamH2H.PropertyNames.Events2
				ht(PlayerName11) = V_TeamH2H.PropertyNames.PlayerName11
				ht(PlayerName12) = V_TeamH2H.PropertyNames.PlayerName12
				ht(PlayerName21) = V_TeamH2H.PropertyNames.PlayerName21
				ht(PlayerName22) = V_TeamH2H.PropertyNames.PlayerName22

			End If
			
			' A missing key gives Nothing from the Hashtable, and CType passes that on as a
			' Nothing string, so callers must test the result.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared by every instance. It is filled on the first call of ToPropertyName and only read
		''' afterwards.
		''' </summary>
		Private Shared ht  As Hashtable = Nothing		 
	End Class
#End Region	
	
#Region "PropertyNames"
	''' <summary>
	''' Every property name here equals its column name, so both lookup tables return their input
	''' for each known name.
	''' </summary>
	Public class PropertyNames
		
		''' <summary>
		''' These values match ColumnNames one for one. If a property were renamed here,
		''' ToColumnName would still map the new name to the old column through this table.
		''' </summary>
		Public Const TournamentName As String = "TournamentName"
		Public Const TournamentID As String = "TournamentID"
		Public Const StartDate As String = "StartDate"
		Public Const Stage As String = "Stage"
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
		Public Const PlayerID11 As String = "PlayerID11"
		Public Const PlayerID12 As String = "PlayerID12"
		Public Const ID1 As String = "ID1"
		Public Const TeamRanking1 As String = "TeamRanking1"
		Public Const Events1 As String = "Events1"
		Public Const PlayerID21 As String = "PlayerID21"
		Public Const PlayerID22 As String = "PlayerID22"
		Public Const ID2 As String = "ID2"
		Public Const TeamRanking2 As String = "TeamRanking2"
		Public Const Events2 As String = "Events2"
		Public Const PlayerName11 As String = "PlayerName11"
		Public Const PlayerName12 As String = "PlayerName12"
		Public Const PlayerName21 As String = "PlayerName21"
		Public Const PlayerName22 As String = "PlayerName22"

		''' <summary>
		''' Inverse of ColumnNames.ToPropertyName, built the same way on first call. An unknown or
		''' differently cased name returns Nothing.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String

			' This is a different table from the ht in ColumnNames. Each ht is private to its own
			' class, so the two are built independently on their own first calls.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Here the bare names are the PropertyNames constants and become the keys. The
				' values are the ColumnNames constants.
				ht(TournamentName) = V_TeamH2H.ColumnNames.TournamentName
				ht(TournamentID) = V_TeamH2H.ColumnNames.TournamentID
				ht(StartDate) = V_TeamH2H.ColumnNames.StartDate
				ht(Stage) = V_TeamH2H.ColumnNames.Stage
				ht(CountryName1) = V_TeamH2H.ColumnNames.CountryName1
				ht(CountryCode1) = V_TeamH2H.ColumnNames.CountryCode1
				ht(CountryName2) = V_TeamH2H.ColumnNames.CountryName2
				ht(CountryCode2) = V_TeamH2H.ColumnNames.CountryCode2
				ht(GameID) = V_TeamH2H.ColumnNames.GameID
				ht(GameNo) = V_TeamH2H.ColumnNames.GameNo
				ht(PlayEvents) = V_TeamH2H.ColumnNames.PlayEvents
				ht(LineUpID1) = V_TeamH2H.ColumnNames.LineUpID1
				ht(LineUpID2) = V_TeamH2H.ColumnNames.LineUpID2
				ht(Score1) = V_TeamH2H.ColumnNames.Score1
				ht(Score2) = V_TeamH2H.ColumnNames.Score2
				ht(Score3) = V_TeamH2H.ColumnNames.Score3
				ht(WinnerID) = V_TeamH2H.ColumnNames.WinnerID
				ht(PlayerID11) = V_TeamH2H.ColumnNames.PlayerID11
				ht(PlayerID12) = V_TeamH2H.ColumnNames.PlayerID12
				ht(ID1) = V_TeamH2H.ColumnNames.ID1
				ht(TeamRanking1) = V_TeamH2H.ColumnNames.TeamRanking1
				ht(Events1) = V_TeamH2H.ColumnNames.Events1
				ht(PlayerID21) = V_TeamH2H.ColumnNames.PlayerID21
				ht(PlayerID22) = V_TeamH2H.ColumnNames.PlayerID22
				ht(ID2) = V_TeamH2H.ColumnNames.ID2
				ht(TeamRanking2) = V_TeamH2H.ColumnNames.TeamRanking2
				ht(Events2) = V_TeamH2H.ColumnNames.Events2
				ht(PlayerName11) = V_TeamH2H.ColumnNames.PlayerName11
				ht(PlayerName12) = V_TeamH2H.ColumnNames.PlayerName12
				ht(PlayerName21) = V_TeamH2H.ColumnNames.PlayerName21
				ht(PlayerName22) = V_TeamH2H.ColumnNames.PlayerName22

			End If
			
			' A Nothing argument is not looked up quietly: the Hashtable indexer rejects a null
			' key with ArgumentNullException. An unknown name, by contrast, returns Nothing.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' Shared by every instance and filled once by ToColumnName.
		''' </summary>
		Private Shared ht  As Hashtable = Nothing
		
	End Class
#End Region	
	
#Region "StringPropertyNames"
	''' <summary>
	''' Each value is "s_" followed by the property name and matches one of the string properties
	''' declared at the end of this class.
	''' </summary>
	Public class StringPropertyNames
		
		''' <summary>
		''' Each value is a literal member name and must be kept equal to the matching s_ property
		''' by hand. Renaming s_TournamentName without changing this constant would leave the
		''' constant naming no member.
		''' </summary>
		Public Const TournamentName As String = "s_TournamentName"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const StartDate As String = "s_StartDate"
		Public Const Stage As String = "s_Stage"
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
		Public Const PlayerID11 As String = "s_PlayerID11"
		Public Const PlayerID12 As String = "s_PlayerID12"
		Public Const ID1 As String = "s_ID1"
		Public Const TeamRanking1 As String = "s_TeamRanking1"
		Public Const Events1 As String = "s_Events1"
		Public Const PlayerID21 As String = "s_PlayerID21"
		Public Const PlayerID22 As String = "s_PlayerID22"
		Public Const ID2 As String = "s_ID2"
		Public Const TeamRanking2 As String = "s_TeamRanking2"
		Public Const Events2 As String = "s_Events2"
		Public Const PlayerName11 As String = "s_PlayerName11"
		Public Const PlayerName12 As String = "s_PlayerName12"
		Public Const PlayerName21 As String = "s_PlayerName21"
		Public Const PlayerName22 As String = "s_PlayerName22"

	End Class
#End Region

	''' <summary>
	''' Typed accessor for the current row's column. It does no null check of its own, whereas
	''' s_TournamentName checks IsColumnNull first.
	''' </summary>
	Public Overridable Property TournamentName As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentName)
		End Get
		Set(ByVal Value As String)
			' Unlike s_TournamentName, this setter does not turn Nothing or "" into a null column.
			' It hands the value to SetString unchanged.
			MyBase.SetString(ColumnNames.TournamentName, Value)
		End Set
	End Property

	''' <summary>
	''' Long accessor with no null check of its own. s_TournamentID returns String.Empty for a null
	''' column instead.
	''' </summary>
	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As Long)
			' Setting 0 stores 0. Only s_TournamentID, given Nothing or "", calls SetColumnNull.
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property

	''' <summary>
	''' StartDate is exposed as a String, not a date, in line with its String parameter.
	''' </summary>
	Public Overridable Property StartDate As String
		Get
			Return MyBase.GetString(ColumnNames.StartDate)
		End Get
		Set(ByVal Value As String)
			' The text is stored as given, with no date parsing here. A later Equal filter on
			' StartDate compares against this text.
			MyBase.SetString(ColumnNames.StartDate, Value)
		End Set
	End Property

	Public Overridable Property Stage As String
		Get
			' Stage reads straight through GetString, like the other String accessors. Only
			' s_Stage checks for a null column.
			Return MyBase.GetString(ColumnNames.Stage)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Stage, Value)
		End Set
	End Property

	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set(ByVal Value As String)
			' The setter stores through SetString with no empty test. To store null instead,
			' assign "" to s_CountryName1.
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

	Public Overridable Property GameID As Long
		Get
			' GameID is a Long in memory and an Int64 parameter in filters, so both sides of a
			' comparison use 64-bit integers.
			Return MyBase.GetLong(ColumnNames.GameID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameID, Value)
		End Set
	End Property

	Public Overridable Property GameNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameNo)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.GameNo, Value)
		End Set
	End Property

	Public Overridable Property PlayEvents As String
		Get
			Return MyBase.GetString(ColumnNames.PlayEvents)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayEvents, Value)
		End Set
	End Property

	Public Overridable Property LineUpID1 As Long
		Get
			' LineUpID1 reads through GetLong with no null check here.
			Return MyBase.GetLong(ColumnNames.LineUpID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.LineUpID1, Value)
		End Set
	End Property

	Public Overridable Property LineUpID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.LineUpID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.LineUpID2, Value)
		End Set
	End Property

	''' <summary>
	''' Score values are exposed as String, not as numbers, in line with their String parameters.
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
			Return MyBase.GetString(ColumnNames.Score2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score2, Value)
		End Set
	End Property

	Public Overridable Property Score3 As String
		Get
			Return MyBase.GetString(ColumnNames.Score3)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Score3, Value)
		End Set
	End Property

	''' <summary>
	''' WinnerID is a Long. Its null state is only visible through s_WinnerID or IsColumnNull.
	''' </summary>
	Public Overridable Property WinnerID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinnerID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WinnerID, Value)
		End Set
	End Property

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

	Public Overridable Property ID1 As Long
		Get
			' ID1 reads through GetLong like every Long accessor here. To tell a null ID1 from 0,
			' use s_ID1, which checks IsColumnNull first.
			Return MyBase.GetLong(ColumnNames.ID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID1, Value)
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

	Public Overridable Property Events1 As String
		Get
			' The Events1 text is returned as stored. This class neither splits nor parses it.
			Return MyBase.GetString(ColumnNames.Events1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Events1, Value)
		End Set
	End Property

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

	Public Overridable Property ID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.ID2, Value)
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

	Public Overridable Property PlayerName22 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName22)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName22, Value)
		End Set
	End Property


	#Region "String Properties"

		''' <summary>
		''' Text form of TournamentName. A null column reads as String.Empty and is never passed to
		''' GetStringAsString. Reading after assigning "" gives "" back, because that assignment
		''' stored null.
		''' </summary>
		Public Overridable Property s_TournamentName As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.TournamentName)
				End If
			End Get
			Set(ByVal Value As String)
				' VB string equality treats Nothing as equal to String.Empty, so both Nothing and
				' "" set the column to null. Any other text, including a single space, goes on to
				' the conversion below.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentName)
				Else
					' The converted value is written through the Overridable typed property. An
					' override of TournamentName in a derived class therefore also runs when the
					' string form is assigned.
					Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Text form of a Long column. A null column reads as String.Empty while a stored 0 reads
		''' as "0", so the two stay distinct here. The typed TournamentID getter makes no such
		''' check.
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
				' Only Nothing or "" set null. Other text is converted by SetLongAsString, and the
				' result is stored through the typed TournamentID property.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					' SetLongAsString turns the text into a Long before the typed setter stores
					' it, for example "42" becomes 42.
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Round trip for a non-empty value: the text goes through SetStringAsString and then the
		''' StartDate setter. It reads back through IsColumnNull and GetStringAsString.
		''' </summary>
		Public Overridable Property s_StartDate As String
			Get
				If Me.IsColumnNull(ColumnNames.StartDate) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.StartDate)
				End If
			End Get
			Set(ByVal Value As String)
				' This uses the same empty test as the other s_ setters. Nothing and "" clear the
				' column, while a single space is passed on as text.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.StartDate)
				Else
					Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Stage As String
			Get
				If Me.IsColumnNull(ColumnNames.Stage) Then
					Return String.Empty
				Else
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
				' A null CountryCode1 reads as "". A stored code comes back through
				' GetStringAsString.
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
					Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Worked case: assigning "15" passes the empty test, SetLongAsString turns it into 15, and
		''' the GameID setter stores it through SetLong. Assigning "" instead marks GameID null.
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
					' No check that the text is numeric happens in this class. Text such as "x" is
					' passed to SetLongAsString as it is.
					Me.GameID = MyBase.SetLongAsString(ColumnNames.GameID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_GameNo As String
			Get
				' A null GameNo reads as "" here, while the typed GameNo goes to GetLong with no
				' check. On a null row the two accessors can therefore disagree.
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
					' LineUpID1 uses the same Long conversion path as s_TournamentID.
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

		Public Overridable Property s_Score1 As String
			Get
				If Me.IsColumnNull(ColumnNames.Score1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Score1)
				End If
			End Get
			Set(ByVal Value As String)
				' For scores, "" means null, not zero. Assigning "" clears Score1, while "0" is
				' passed on as the text "0".
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score1)
				Else
					Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
				End If
			End Set
		End Property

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
				' The null check matters for WinnerID. A null WinnerID reads as "" here, whereas
				' the WinnerID property goes through GetLong with no null test.
				If Me.IsColumnNull(ColumnNames.WinnerID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.WinnerID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.WinnerID)
				Else
					Me.WinnerID = MyBase.SetLongAsString(ColumnNames.WinnerID, Value)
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
					' A single space is not equal to String.Empty under VB string equality. It is
					' therefore handed to SetLongAsString rather than clearing PlayerID11.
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
					Me.ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Ranking text is converted to a Long by SetLongAsString before it is stored, so "3"
		''' stores 3.
		''' </summary>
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
					Me.Events1 = MyBase.SetStringAsString(ColumnNames.Events1, Value)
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
					' As in every Long s_ setter, clearing ID2 takes "" or Nothing. "0" stores
					' zero instead.
					Me.ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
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

		''' <summary>
		''' Events2 follows the String pattern: a null test on read, an empty test on write,
		''' conversion through SetStringAsString, then the typed setter.
		''' </summary>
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

		''' <summary>
		''' This is the last of the 31 s_ properties. Each name here must match the
		''' StringPropertyNames constant for the same column, for example s_PlayerName22 and
		''' "s_PlayerName22".
		''' </summary>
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
					' As in every s_ setter, the value reaches storage through the Overridable
					' PlayerName22 property, not through SetString directly.
					Me.PlayerName22 = MyBase.SetStringAsString(ColumnNames.PlayerName22, Value)
				End If
			End Set
		End Property


	#End Region  	

End Class
