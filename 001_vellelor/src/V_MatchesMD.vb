Imports MyGeneration.dOOdads
Imports Finisar.SQLite


''' <summary>
''' Read-only entity over the V_MatchesMD view. Filters go through Where, aggregates go through
''' Aggregate, and column values go through the typed properties or their s_ string twins.
''' </summary>
Public Class V_MatchesMD
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Builds the filter used by the next load. Each named property hands back one cached
    ''' WhereParameter for its column, while TearOff hands back a fresh one on every access.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Every property here creates a new WhereParameter and adds it to the entity's query each
        ''' time it is read. Reading the same property twice therefore adds two conditions on that
        ''' column. Use it when one column needs more than one condition, such as two bounds on
        ''' MatchNo.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' The clause is kept only to reach its entity's query; the tear-off has no other
            ''' state.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                ' Stored so that each property can reach _clause._entity.Query. If the clause were
                ' Nothing, every property read here would fail when it dereferences _clause.
                ' WhereClause.TearOff is the only shown caller, and it always passes Me.
                Me._clause = clause
            End Sub

            ''' <summary>
            ''' Every read of this property adds one more MatchID condition to the entity's query.
            ''' Calling TearOff.MatchID inside a loop therefore adds one condition per pass, and
            ''' LoadAll later joins all of them with AND.
            ''' </summary>
            Public ReadOnly Property MatchID() As WhereParameter
                Get
                    ' The operand starts as Equal. The caller sets the value on the returned
                    ' parameter and may change the operand there. The SQLite parameter comes from
                    ' Parameters, which builds a new one on every read, so no two conditions share
                    ' a parameter object.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
                    ' The condition joins the query as soon as the property is read, before any
                    ' value is set on it. A read made only to look at the parameter still adds a
                    ' condition. _entity is private to WhereClause but can be reached here because
                    ' this class is nested inside it.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    ' The caller gets the same object the query now holds. Any value or operand
                    ' set on it afterwards is what the next load uses.
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Same shape as MatchID: a new parameter for TournamentID, Equal by default, added to
            ''' the query before it is returned.
            ''' </summary>
            Public ReadOnly Property TournamentID() As WhereParameter
                Get
                    ' Parameters.TournamentID supplies a fresh SQLiteParameter typed Int64, which
                    ' matches the Long TournamentID column property.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
                    ' From this point the condition is part of the next LoadAll, even if the
                    ' caller never sets a value on it.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Events is a text column, so the parameter passed in is typed String. Reading this
            ''' property twice gives two separate Events conditions.
            ''' </summary>
            Public ReadOnly Property Events() As WhereParameter
                Get
                    ' The column name comes from ColumnNames.Events, so renaming the view column
                    ' means changing only that constant for this line to follow.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' GameNo conditions carry an Int64 parameter. With two reads a caller can bound GameNo
            ''' from both sides, and each condition keeps its own value.
            ''' </summary>
            Public ReadOnly Property GameNo() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.GameNo, Parameters.GameNo, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Worked case: read TearOff.MatchNo twice, give one a lower bound of 3 and the other
            ''' an upper bound of 8, with operands set to express those bounds. The query then holds
            ''' two MatchNo conditions, and LoadAll joins them with AND, so only 3 through 8 pass.
            ''' </summary>
            Public ReadOnly Property MatchNo() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
                    ' Each of the two MatchNo reads in that case reaches this line, which is why
                    ' two conditions exist rather than one.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Round is typed String both in Parameters and in the Round column property, so its
            ''' conditions are bound as text.
            ''' </summary>
            Public ReadOnly Property Round() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' ID1 and ID2 each have their own property so that a filter can name either one. Both
            ''' carry Int64 parameters.
            ''' </summary>
            Public ReadOnly Property ID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Independent of ID1. If both are read, the query gets two conditions and LoadAll
            ''' requires both to hold.
            ''' </summary>
            Public ReadOnly Property ID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Score1, Score2 and Score3 are all bound as String in Parameters, so the value set on
            ''' the returned parameter is text.
            ''' </summary>
            Public ReadOnly Property Score1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Score1, Parameters.Score1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Same pattern as Score1, on the Score2 column. Each read is a separate condition.
            ''' </summary>
            Public ReadOnly Property Score2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Score2, Parameters.Score2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Score3 follows Score1 and Score2: a String parameter, Equal by default, added on
            ''' read.
            ''' </summary>
            Public ReadOnly Property Score3() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Score3, Parameters.Score3, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' WinID carries an Int64 parameter, which matches the Long WinID column property.
            ''' </summary>
            Public ReadOnly Property WinID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayType is bound as String, so a condition on it needs a text value on the returned
            ''' parameter.
            ''' </summary>
            Public ReadOnly Property PlayType() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayType, Parameters.PlayType, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' MDID1 is bound as Int64, while MDID2 below is bound as String. Each tear-off
            ''' property takes its type from Parameters rather than deciding it here.
            ''' </summary>
            Public ReadOnly Property MDID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MDID1, Parameters.MDID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Bound as String, following Parameters.MDID2 and the String MDID2 column property.
            ''' </summary>
            Public ReadOnly Property MDID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MDID2, Parameters.MDID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID1a, CountryID1a, PlayerID1b and CountryID1b are bound as Int64. The 2a and
            ''' 2b ID columns further down are bound as String.
            ''' </summary>
            Public ReadOnly Property PlayerID1a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Name columns are bound as String, so the value given to the returned parameter
            ''' should be text.
            ''' </summary>
            Public ReadOnly Property PlayerName1a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Int64 like PlayerID1a. The condition is in the query as soon as this property
            ''' returns.
            ''' </summary>
            Public ReadOnly Property CountryID1a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1a, Parameters.CountryID1a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String parameter for CountryName1a. Each read adds another condition on this column.
            ''' </summary>
            Public ReadOnly Property CountryName1a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1a, Parameters.CountryName1a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryCode1a is bound as String, like every code column in this entity.
            ''' </summary>
            Public ReadOnly Property CountryCode1a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Same Int64 binding as PlayerID1a, applied to the PlayerID1b column.
            ''' </summary>
            Public ReadOnly Property PlayerID1b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String parameter. Reading both PlayerName1a and PlayerName1b gives two conditions
            ''' that must both hold under LoadAll's AND.
            ''' </summary>
            Public ReadOnly Property PlayerName1b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Int64 binding, which matches the Long CountryID1b column property.
            ''' </summary>
            Public ReadOnly Property CountryID1b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1b, Parameters.CountryID1b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String binding for CountryName1b. Each read creates an independent condition.
            ''' </summary>
            Public ReadOnly Property CountryName1b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1b, Parameters.CountryName1b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String binding for CountryCode1b, like CountryCode1a above.
            ''' </summary>
            Public ReadOnly Property CountryCode1b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID2a is bound as String, following Parameters.PlayerID2a, so its value is
            ''' given as text rather than as a Long.
            ''' </summary>
            Public ReadOnly Property PlayerID2a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerName2a uses a String parameter, like the other name columns.
            ''' </summary>
            Public ReadOnly Property PlayerName2a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID2a is bound as String, unlike CountryID1a and CountryID1b, which are Int64.
            ''' </summary>
            Public ReadOnly Property CountryID2a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2a, Parameters.CountryID2a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String binding for CountryName2a. Each read adds one more condition.
            ''' </summary>
            Public ReadOnly Property CountryName2a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2a, Parameters.CountryName2a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String binding for CountryCode2a.
            ''' </summary>
            Public ReadOnly Property CountryCode2a() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID2b matches PlayerID2a and uses a String parameter.
            ''' </summary>
            Public ReadOnly Property PlayerID2b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String binding for PlayerName2b.
            ''' </summary>
            Public ReadOnly Property PlayerName2b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID2b is bound as String, the same as CountryID2a.
            ''' </summary>
            Public ReadOnly Property CountryID2b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2b, Parameters.CountryID2b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String binding for CountryName2b.
            ''' </summary>
            Public ReadOnly Property CountryName2b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2b, Parameters.CountryName2b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' String binding for CountryCode2b.
            ''' </summary>
            Public ReadOnly Property CountryCode2b() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' StartDate is bound as String, so conditions on it are set as text. No date DbType is
            ''' used for this column anywhere in this class.
            ''' </summary>
            Public ReadOnly Property StartDate() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' HostCountry is a String parameter. Every read yields a new condition.
            ''' </summary>
            Public ReadOnly Property HostCountry() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' HostCity is a String parameter, following the same add-on-read pattern.
            ''' </summary>
            Public ReadOnly Property HostCity() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCity, Parameters.HostCity, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' TournamentName is a String parameter. TournamentID above gives an Int64 alternative
            ''' for filtering on the tournament.
            ''' </summary>
            Public ReadOnly Property TournamentName() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' The only field of the tear-off. The constructor sets it once, and every property
            ''' reads it to reach the entity's query.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' Reads through TearOff only on first access and then keeps the result. Where.MatchID
        ''' refers to one condition until WhereClauseReset or FlushData. Setting its value again
        ''' changes that one condition rather than adding a second.
        ''' </summary>
        Public ReadOnly Property MatchID() As WhereParameter
            Get
                ' Nothing here means MatchID has not been read since this clause was built or last
                ' reset. A condition is added only in that case.
                If _MatchID_W Is Nothing Then
                    ' Reading TearOff.MatchID adds the condition to the query as a side effect.
                    ' This line therefore runs at most once between resets.
                    _MatchID_W = TearOff.MatchID
                End If
                ' Worked case: reading Where.MatchID three times adds one condition. Setting its
                ' value to 5 and then to 9 leaves that single condition holding 9.
                Return _MatchID_W
            End Get
        End Property

        ''' <summary>
        ''' TournamentID follows the same cache-then-tear-off pattern, and _TournamentID_W holds the
        ''' condition until a reset.
        ''' </summary>
        Public ReadOnly Property TournamentID() As WhereParameter
            Get
                If _TournamentID_W Is Nothing Then
                    ' The first read lands here and puts a TournamentID condition into the query.
                    ' Later reads skip this line.
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
            End Get
        End Property

        ''' <summary>
        ''' Events caches one String-bound condition. For a second Events condition, read
        ''' TearOff.Events instead.
        ''' </summary>
        Public ReadOnly Property Events() As WhereParameter
            Get
                If _Events_W Is Nothing Then
                    _Events_W = TearOff.Events
                End If
                Return _Events_W
            End Get
        End Property

        ''' <summary>
        ''' GameNo caches one Int64-bound condition in _GameNo_W.
        ''' </summary>
        Public ReadOnly Property GameNo() As WhereParameter
            Get
                If _GameNo_W Is Nothing Then
                    _GameNo_W = TearOff.GameNo
                End If
                Return _GameNo_W
            End Get
        End Property

        ''' <summary>
        ''' Only one MatchNo condition can be made through this property. A range on MatchNo needs
        ''' TearOff.MatchNo for at least one of its bounds.
        ''' </summary>
        Public ReadOnly Property MatchNo() As WhereParameter
            Get
                If _MatchNo_W Is Nothing Then
                    _MatchNo_W = TearOff.MatchNo
                End If
                Return _MatchNo_W
            End Get
        End Property

        ''' <summary>
        ''' Round caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property Round() As WhereParameter
            Get
                If _Round_W Is Nothing Then
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        ''' <summary>
        ''' ID1 caches its condition in _ID1_W. Reading ID2 does not affect it.
        ''' </summary>
        Public ReadOnly Property ID1() As WhereParameter
            Get
                If _ID1_W Is Nothing Then
                    _ID1_W = TearOff.ID1
                End If
                Return _ID1_W
            End Get
        End Property

        ''' <summary>
        ''' ID2 caches its condition in _ID2_W.
        ''' </summary>
        Public ReadOnly Property ID2() As WhereParameter
            Get
                If _ID2_W Is Nothing Then
                    _ID2_W = TearOff.ID2
                End If
                Return _ID2_W
            End Get
        End Property

        ''' <summary>
        ''' Score1 caches one condition. The first read creates it through the tear-off.
        ''' </summary>
        Public ReadOnly Property Score1() As WhereParameter
            Get
                If _Score1_W Is Nothing Then
                    _Score1_W = TearOff.Score1
                End If
                Return _Score1_W
            End Get
        End Property

        ''' <summary>
        ''' Score2 caches one condition, like Score1.
        ''' </summary>
        Public ReadOnly Property Score2() As WhereParameter
            Get
                If _Score2_W Is Nothing Then
                    _Score2_W = TearOff.Score2
                End If
                Return _Score2_W
            End Get
        End Property

        ''' <summary>
        ''' Score3 caches one condition, like Score1 and Score2.
        ''' </summary>
        Public ReadOnly Property Score3() As WhereParameter
            Get
                If _Score3_W Is Nothing Then
                    _Score3_W = TearOff.Score3
                End If
                Return _Score3_W
            End Get
        End Property

        ''' <summary>
        ''' WinID caches one Int64-bound condition.
        ''' </summary>
        Public ReadOnly Property WinID() As WhereParameter
            Get
                If _WinID_W Is Nothing Then
                    _WinID_W = TearOff.WinID
                End If
                Return _WinID_W
            End Get
        End Property

        ''' <summary>
        ''' PlayType caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property PlayType() As WhereParameter
            Get
                If _PlayType_W Is Nothing Then
                    _PlayType_W = TearOff.PlayType
                End If
                Return _PlayType_W
            End Get
        End Property

        ''' <summary>
        ''' MDID1 caches one Int64-bound condition.
        ''' </summary>
        Public ReadOnly Property MDID1() As WhereParameter
            Get
                If _MDID1_W Is Nothing Then
                    _MDID1_W = TearOff.MDID1
                End If
                Return _MDID1_W
            End Get
        End Property

        ''' <summary>
        ''' MDID2 caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property MDID2() As WhereParameter
            Get
                If _MDID2_W Is Nothing Then
                    _MDID2_W = TearOff.MDID2
                End If
                Return _MDID2_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID1a caches one Int64-bound condition.
        ''' </summary>
        Public ReadOnly Property PlayerID1a() As WhereParameter
            Get
                If _PlayerID1a_W Is Nothing Then
                    _PlayerID1a_W = TearOff.PlayerID1a
                End If
                Return _PlayerID1a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName1a caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property PlayerName1a() As WhereParameter
            Get
                If _PlayerName1a_W Is Nothing Then
                    _PlayerName1a_W = TearOff.PlayerName1a
                End If
                Return _PlayerName1a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID1a caches one Int64-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryID1a() As WhereParameter
            Get
                If _CountryID1a_W Is Nothing Then
                    _CountryID1a_W = TearOff.CountryID1a
                End If
                Return _CountryID1a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName1a caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryName1a() As WhereParameter
            Get
                If _CountryName1a_W Is Nothing Then
                    _CountryName1a_W = TearOff.CountryName1a
                End If
                Return _CountryName1a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode1a caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryCode1a() As WhereParameter
            Get
                If _CountryCode1a_W Is Nothing Then
                    _CountryCode1a_W = TearOff.CountryCode1a
                End If
                Return _CountryCode1a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID1b caches one Int64-bound condition.
        ''' </summary>
        Public ReadOnly Property PlayerID1b() As WhereParameter
            Get
                If _PlayerID1b_W Is Nothing Then
                    _PlayerID1b_W = TearOff.PlayerID1b
                End If
                Return _PlayerID1b_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName1b caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property PlayerName1b() As WhereParameter
            Get
                If _PlayerName1b_W Is Nothing Then
                    _PlayerName1b_W = TearOff.PlayerName1b
                End If
                Return _PlayerName1b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID1b caches one Int64-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryID1b() As WhereParameter
            Get
                If _CountryID1b_W Is Nothing Then
                    _CountryID1b_W = TearOff.CountryID1b
                End If
                Return _CountryID1b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName1b caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryName1b() As WhereParameter
            Get
                If _CountryName1b_W Is Nothing Then
                    _CountryName1b_W = TearOff.CountryName1b
                End If
                Return _CountryName1b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode1b caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryCode1b() As WhereParameter
            Get
                If _CountryCode1b_W Is Nothing Then
                    _CountryCode1b_W = TearOff.CountryCode1b
                End If
                Return _CountryCode1b_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID2a caches one condition bound as String, not Int64.
        ''' </summary>
        Public ReadOnly Property PlayerID2a() As WhereParameter
            Get
                If _PlayerID2a_W Is Nothing Then
                    _PlayerID2a_W = TearOff.PlayerID2a
                End If
                Return _PlayerID2a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName2a caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property PlayerName2a() As WhereParameter
            Get
                If _PlayerName2a_W Is Nothing Then
                    _PlayerName2a_W = TearOff.PlayerName2a
                End If
                Return _PlayerName2a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID2a caches one condition bound as String.
        ''' </summary>
        Public ReadOnly Property CountryID2a() As WhereParameter
            Get
                If _CountryID2a_W Is Nothing Then
                    _CountryID2a_W = TearOff.CountryID2a
                End If
                Return _CountryID2a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName2a caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryName2a() As WhereParameter
            Get
                If _CountryName2a_W Is Nothing Then
                    _CountryName2a_W = TearOff.CountryName2a
                End If
                Return _CountryName2a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode2a caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryCode2a() As WhereParameter
            Get
                If _CountryCode2a_W Is Nothing Then
                    _CountryCode2a_W = TearOff.CountryCode2a
                End If
                Return _CountryCode2a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID2b caches one condition bound as String.
        ''' </summary>
        Public ReadOnly Property PlayerID2b() As WhereParameter
            Get
                If _PlayerID2b_W Is Nothing Then
                    _PlayerID2b_W = TearOff.PlayerID2b
                End If
                Return _PlayerID2b_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName2b caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property PlayerName2b() As WhereParameter
            Get
                If _PlayerName2b_W Is Nothing Then
                    _PlayerName2b_W = TearOff.PlayerName2b
                End If
                Return _PlayerName2b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID2b caches one condition bound as String.
        ''' </summary>
        Public ReadOnly Property CountryID2b() As WhereParameter
            Get
                If _CountryID2b_W Is Nothing Then
                    _CountryID2b_W = TearOff.CountryID2b
                End If
                Return _CountryID2b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName2b caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryName2b() As WhereParameter
            Get
                If _CountryName2b_W Is Nothing Then
                    _CountryName2b_W = TearOff.CountryName2b
                End If
                Return _CountryName2b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode2b caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property CountryCode2b() As WhereParameter
            Get
                If _CountryCode2b_W Is Nothing Then
                    _CountryCode2b_W = TearOff.CountryCode2b
                End If
                Return _CountryCode2b_W
            End Get
        End Property

        ''' <summary>
        ''' StartDate caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property StartDate() As WhereParameter
            Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
            End Get
        End Property

        ''' <summary>
        ''' HostCountry caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property HostCountry() As WhereParameter
            Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
            End Get
        End Property

        ''' <summary>
        ''' HostCity caches one String-bound condition.
        ''' </summary>
        Public ReadOnly Property HostCity() As WhereParameter
            Get
                If _HostCity_W Is Nothing Then
                    _HostCity_W = TearOff.HostCity
                End If
                Return _HostCity_W
            End Get
        End Property

        ''' <summary>
        ''' TournamentName caches one String-bound condition. It is the last of the 39 named
        ''' properties.
        ''' </summary>
        Public ReadOnly Property TournamentName() As WhereParameter
            Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
            End Get
        End Property

        ''' <summary>
        ''' One cache field per column, all starting empty. WhereClauseReset must clear each of
        ''' them, so a column added here needs a matching line there.
        ''' </summary>
        Private _TournamentID_W As WhereParameter = Nothing
        Private _Events_W As WhereParameter = Nothing
        Private _GameNo_W As WhereParameter = Nothing
        ''' <summary>
        ''' Holds the single MatchNo condition made through Where. Extra MatchNo conditions made
        ''' through TearOff are not tracked here and go away only through the query flush in
        ''' WhereClauseReset.
        ''' </summary>
        Private _MatchNo_W As WhereParameter = Nothing
        Private _Round_W As WhereParameter = Nothing
        Private _ID1_W As WhereParameter = Nothing
        Private _ID2_W As WhereParameter = Nothing
        Private _Score1_W As WhereParameter = Nothing
        Private _Score2_W As WhereParameter = Nothing
        Private _Score3_W As WhereParameter = Nothing
        Private _WinID_W As WhereParameter = Nothing
        Private _PlayType_W As WhereParameter = Nothing
        Private _MDID1_W As WhereParameter = Nothing
        Private _MDID2_W As WhereParameter = Nothing
        ''' <summary>
        ''' The 1a, 1b, 2a and 2b fields run in the same order as the column properties, but nothing
        ''' depends on that order.
        ''' </summary>
        Private _PlayerID1a_W As WhereParameter = Nothing
        Private _PlayerName1a_W As WhereParameter = Nothing
        Private _CountryID1a_W As WhereParameter = Nothing
        Private _CountryName1a_W As WhereParameter = Nothing
        Private _CountryCode1a_W As WhereParameter = Nothing
        Private _PlayerID1b_W As WhereParameter = Nothing
        Private _PlayerName1b_W As WhereParameter = Nothing
        Private _CountryID1b_W As WhereParameter = Nothing
        Private _CountryName1b_W As WhereParameter = Nothing
        Private _CountryCode1b_W As WhereParameter = Nothing
        Private _PlayerID2a_W As WhereParameter = Nothing
        Private _PlayerName2a_W As WhereParameter = Nothing
        Private _CountryID2a_W As WhereParameter = Nothing
        Private _CountryName2a_W As WhereParameter = Nothing
        Private _CountryCode2a_W As WhereParameter = Nothing
        Private _PlayerID2b_W As WhereParameter = Nothing
        Private _PlayerName2b_W As WhereParameter = Nothing
        Private _CountryID2b_W As WhereParameter = Nothing
        Private _CountryName2b_W As WhereParameter = Nothing
        Private _CountryCode2b_W As WhereParameter = Nothing
        Private _StartDate_W As WhereParameter = Nothing
        Private _HostCountry_W As WhereParameter = Nothing
        Private _HostCity_W As WhereParameter = Nothing
        ''' <summary>
        ''' Together with _TournamentID_W above and _MatchID_W below, this makes 39 fields, one per
        ''' column in ColumnNames.
        ''' </summary>
        Private _TournamentName_W As WhereParameter = Nothing
        ''' <summary>
        ''' Declared last but used by MatchID like the other fields. Its place in the list has no
        ''' effect.
        ''' </summary>
        Private _MatchID_W As WhereParameter = Nothing
        ''' <summary>
        ''' Clears both sides of the filter: the cached parameters here and the where parameters
        ''' held by the query. Clearing only the query would leave MatchID and the rest returning
        ''' parameters that no longer take part in the next load. Clearing only the cache would
        ''' leave the old conditions in the query.
        ''' </summary>
        Public Sub WhereClauseReset()

        ' Each assignment lets the next read of that property create a new condition. The 39 lines
        ' can run in any order because none of them reads another field.
        _MatchID_W = Nothing
        _TournamentID_W = Nothing
        _Events_W = Nothing
        _GameNo_W = Nothing
        _MatchNo_W = Nothing
        _Round_W = Nothing
        _ID1_W = Nothing
        _ID2_W = Nothing
        _Score1_W = Nothing
        _Score2_W = Nothing
        _Score3_W = Nothing
        _WinID_W = Nothing
        _PlayType_W = Nothing
        _MDID1_W = Nothing
        _MDID2_W = Nothing
        _PlayerID1a_W = Nothing
        _PlayerName1a_W = Nothing
        _CountryID1a_W = Nothing
        _CountryName1a_W = Nothing
        _CountryCode1a_W = Nothing
        _PlayerID1b_W = Nothing
        _PlayerName1b_W = Nothing
        _CountryID1b_W = Nothing
        _CountryName1b_W = Nothing
        _CountryCode1b_W = Nothing
        _PlayerID2a_W = Nothing
        _PlayerName2a_W = Nothing
        _CountryID2a_W = Nothing
        _CountryName2a_W = Nothing
        _CountryCode2a_W = Nothing
        _PlayerID2b_W = Nothing
        _PlayerName2b_W = Nothing
        _CountryID2b_W = Nothing
        _CountryName2b_W = Nothing
        _CountryCode2b_W = Nothing
        _StartDate_W = Nothing
        _HostCountry_W = Nothing
        _HostCity_W = Nothing
        ' After this line, every named property on Where starts again from Nothing.
        _TournamentName_W = Nothing
            ' Runs after every cache field is cleared. The tear-off object is kept, since it holds
            ' nothing but a reference to this clause.
            Me._entity.Query.FlushWhereParameters()

        End Sub
        
        ''' <summary>
        ''' The entity whose Query receives every parameter that this clause or its tear-off
        ''' creates.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            ' The Where property always passes Me. A different entity here would send this
            ' clause's conditions to that entity's query instead.
            Me._entity = entity
        End Sub
        
        ''' <summary>
        ''' Shared with the nested tear-off, which reaches Query through this field.
        ''' </summary>
        Private _entity As BusinessEntity
        ''' <summary>
        ''' Stays Nothing until TearOff is first read, which happens directly or through a named
        ''' property's first read.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter
        ''' <summary>
        ''' Built on first use and reused, since it keeps no state beyond a reference to this
        ''' clause.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                ' Only the first access creates the tear-off. WhereClauseReset leaves it in place.
                If _tearOff Is Nothing Then
                    ' The tear-off gets Me so its properties can reach _entity through this
                    ' clause.
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                ' Every caller of TearOff on this clause shares this one instance.
                Return _tearOff
            End Get
        End Property
    End Class   
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Builds the aggregate list for the next load and follows the same pattern as WhereClause. The
    ''' named properties cache one AggregateParameter per column, and TearOff adds a new one on each
    ''' read.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' The first read adds an aggregate parameter for MatchID to the query, and later reads
        ''' return that same parameter until AggregateClauseReset or FlushData.
        ''' </summary>
        Public ReadOnly Property MatchID() As AggregateParameter
            Get
                ' Nothing until the first read or until AggregateClauseReset. Only then does the
                ' tear-off add an aggregate to the query.
                If _MatchID_W Is Nothing Then
                    ' The tear-off read adds the aggregate, so this line runs once per reset.
                    ' Worked case: Aggregate.Score1 read twice adds one aggregate, while
                    ' Aggregate.TearOff.Score1 read twice adds two.
                    _MatchID_W = TearOff.MatchID
                End If
                ' Later reads return the object the query already holds. Settings made on it apply
                ' to the next load.
                Return _MatchID_W
            End Get
        End Property

        ''' <summary>
        ''' TournamentID caches one aggregate in _TournamentID_W.
        ''' </summary>
        Public ReadOnly Property TournamentID() As AggregateParameter
            Get
                If _TournamentID_W Is Nothing Then
                    ' The first read lands here and adds the TournamentID aggregate.
                    _TournamentID_W = TearOff.TournamentID
                End If
                Return _TournamentID_W
            End Get
        End Property

        ''' <summary>
        ''' Events caches one aggregate. For a second Events aggregate, use TearOff.Events.
        ''' </summary>
        Public ReadOnly Property Events() As AggregateParameter
            Get
                If _Events_W Is Nothing Then
                    _Events_W = TearOff.Events
                End If
                Return _Events_W
            End Get
        End Property

        ''' <summary>
        ''' GameNo caches one aggregate.
        ''' </summary>
        Public ReadOnly Property GameNo() As AggregateParameter
            Get
                If _GameNo_W Is Nothing Then
                    _GameNo_W = TearOff.GameNo
                End If
                Return _GameNo_W
            End Get
        End Property

        ''' <summary>
        ''' MatchNo caches one aggregate. A second aggregate on MatchNo needs TearOff.MatchNo.
        ''' </summary>
        Public ReadOnly Property MatchNo() As AggregateParameter
            Get
                If _MatchNo_W Is Nothing Then
                    _MatchNo_W = TearOff.MatchNo
                End If
                Return _MatchNo_W
            End Get
        End Property

        ''' <summary>
        ''' Round caches one aggregate.
        ''' </summary>
        Public ReadOnly Property Round() As AggregateParameter
            Get
                If _Round_W Is Nothing Then
                    _Round_W = TearOff.Round
                End If
                Return _Round_W
            End Get
        End Property

        ''' <summary>
        ''' ID1 caches one aggregate, separate from ID2.
        ''' </summary>
        Public ReadOnly Property ID1() As AggregateParameter
            Get
                If _ID1_W Is Nothing Then
                    _ID1_W = TearOff.ID1
                End If
                Return _ID1_W
            End Get
        End Property

        ''' <summary>
        ''' ID2 caches one aggregate.
        ''' </summary>
        Public ReadOnly Property ID2() As AggregateParameter
            Get
                If _ID2_W Is Nothing Then
                    _ID2_W = TearOff.ID2
                End If
                Return _ID2_W
            End Get
        End Property

        ''' <summary>
        ''' Score1 caches one aggregate.
        ''' </summary>
        Public ReadOnly Property Score1() As AggregateParameter
            Get
                If _Score1_W Is Nothing Then
                    _Score1_W = TearOff.Score1
                End If
                Return _Score1_W
            End Get
        End Property

        ''' <summary>
        ''' Score2 caches one aggregate.
        ''' </summary>
        Public ReadOnly Property Score2() As AggregateParameter
            Get
                If _Score2_W Is Nothing Then
                    _Score2_W = TearOff.Score2
                End If
                Return _Score2_W
            End Get
        End Property

        ''' <summary>
        ''' Score3 caches one aggregate.
        ''' </summary>
        Public ReadOnly Property Score3() As AggregateParameter
            Get
                If _Score3_W Is Nothing Then
                    _Score3_W = TearOff.Score3
                End If
                Return _Score3_W
            End Get
        End Property

        ''' <summary>
        ''' WinID caches one aggregate.
        ''' </summary>
        Public ReadOnly Property WinID() As AggregateParameter
            Get
                If _WinID_W Is Nothing Then
                    _WinID_W = TearOff.WinID
                End If
                Return _WinID_W
            End Get
        End Property

        ''' <summary>
        ''' PlayType caches one aggregate.
        ''' </summary>
        Public ReadOnly Property PlayType() As AggregateParameter
            Get
                If _PlayType_W Is Nothing Then
                    _PlayType_W = TearOff.PlayType
                End If
                Return _PlayType_W
            End Get
        End Property

        ''' <summary>
        ''' MDID1 caches one aggregate.
        ''' </summary>
        Public ReadOnly Property MDID1() As AggregateParameter
            Get
                If _MDID1_W Is Nothing Then
                    _MDID1_W = TearOff.MDID1
                End If
                Return _MDID1_W
            End Get
        End Property

        ''' <summary>
        ''' MDID2 caches one aggregate.
        ''' </summary>
        Public ReadOnly Property MDID2() As AggregateParameter
            Get
                If _MDID2_W Is Nothing Then
                    _MDID2_W = TearOff.MDID2
                End If
                Return _MDID2_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID1a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property PlayerID1a() As AggregateParameter
            Get
                If _PlayerID1a_W Is Nothing Then
                    _PlayerID1a_W = TearOff.PlayerID1a
                End If
                Return _PlayerID1a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName1a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property PlayerName1a() As AggregateParameter
            Get
                If _PlayerName1a_W Is Nothing Then
                    _PlayerName1a_W = TearOff.PlayerName1a
                End If
                Return _PlayerName1a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID1a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryID1a() As AggregateParameter
            Get
                If _CountryID1a_W Is Nothing Then
                    _CountryID1a_W = TearOff.CountryID1a
                End If
                Return _CountryID1a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName1a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryName1a() As AggregateParameter
            Get
                If _CountryName1a_W Is Nothing Then
                    _CountryName1a_W = TearOff.CountryName1a
                End If
                Return _CountryName1a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode1a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryCode1a() As AggregateParameter
            Get
                If _CountryCode1a_W Is Nothing Then
                    _CountryCode1a_W = TearOff.CountryCode1a
                End If
                Return _CountryCode1a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID1b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property PlayerID1b() As AggregateParameter
            Get
                If _PlayerID1b_W Is Nothing Then
                    _PlayerID1b_W = TearOff.PlayerID1b
                End If
                Return _PlayerID1b_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName1b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property PlayerName1b() As AggregateParameter
            Get
                If _PlayerName1b_W Is Nothing Then
                    _PlayerName1b_W = TearOff.PlayerName1b
                End If
                Return _PlayerName1b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID1b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryID1b() As AggregateParameter
            Get
                If _CountryID1b_W Is Nothing Then
                    _CountryID1b_W = TearOff.CountryID1b
                End If
                Return _CountryID1b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName1b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryName1b() As AggregateParameter
            Get
                If _CountryName1b_W Is Nothing Then
                    _CountryName1b_W = TearOff.CountryName1b
                End If
                Return _CountryName1b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode1b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryCode1b() As AggregateParameter
            Get
                If _CountryCode1b_W Is Nothing Then
                    _CountryCode1b_W = TearOff.CountryCode1b
                End If
                Return _CountryCode1b_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID2a caches one aggregate. Its parameter is bound as String.
        ''' </summary>
        Public ReadOnly Property PlayerID2a() As AggregateParameter
            Get
                If _PlayerID2a_W Is Nothing Then
                    _PlayerID2a_W = TearOff.PlayerID2a
                End If
                Return _PlayerID2a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName2a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property PlayerName2a() As AggregateParameter
            Get
                If _PlayerName2a_W Is Nothing Then
                    _PlayerName2a_W = TearOff.PlayerName2a
                End If
                Return _PlayerName2a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID2a caches one aggregate. Its parameter is bound as String.
        ''' </summary>
        Public ReadOnly Property CountryID2a() As AggregateParameter
            Get
                If _CountryID2a_W Is Nothing Then
                    _CountryID2a_W = TearOff.CountryID2a
                End If
                Return _CountryID2a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName2a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryName2a() As AggregateParameter
            Get
                If _CountryName2a_W Is Nothing Then
                    _CountryName2a_W = TearOff.CountryName2a
                End If
                Return _CountryName2a_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode2a caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryCode2a() As AggregateParameter
            Get
                If _CountryCode2a_W Is Nothing Then
                    _CountryCode2a_W = TearOff.CountryCode2a
                End If
                Return _CountryCode2a_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerID2b caches one aggregate. Its parameter is bound as String.
        ''' </summary>
        Public ReadOnly Property PlayerID2b() As AggregateParameter
            Get
                If _PlayerID2b_W Is Nothing Then
                    _PlayerID2b_W = TearOff.PlayerID2b
                End If
                Return _PlayerID2b_W
            End Get
        End Property

        ''' <summary>
        ''' PlayerName2b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property PlayerName2b() As AggregateParameter
            Get
                If _PlayerName2b_W Is Nothing Then
                    _PlayerName2b_W = TearOff.PlayerName2b
                End If
                Return _PlayerName2b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryID2b caches one aggregate. Its parameter is bound as String.
        ''' </summary>
        Public ReadOnly Property CountryID2b() As AggregateParameter
            Get
                If _CountryID2b_W Is Nothing Then
                    _CountryID2b_W = TearOff.CountryID2b
                End If
                Return _CountryID2b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryName2b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryName2b() As AggregateParameter
            Get
                If _CountryName2b_W Is Nothing Then
                    _CountryName2b_W = TearOff.CountryName2b
                End If
                Return _CountryName2b_W
            End Get
        End Property

        ''' <summary>
        ''' CountryCode2b caches one aggregate.
        ''' </summary>
        Public ReadOnly Property CountryCode2b() As AggregateParameter
            Get
                If _CountryCode2b_W Is Nothing Then
                    _CountryCode2b_W = TearOff.CountryCode2b
                End If
                Return _CountryCode2b_W
            End Get
        End Property

        ''' <summary>
        ''' StartDate caches one aggregate. Its parameter is bound as String.
        ''' </summary>
        Public ReadOnly Property StartDate() As AggregateParameter
            Get
                If _StartDate_W Is Nothing Then
                    _StartDate_W = TearOff.StartDate
                End If
                Return _StartDate_W
            End Get
        End Property

        ''' <summary>
        ''' HostCountry caches one aggregate.
        ''' </summary>
        Public ReadOnly Property HostCountry() As AggregateParameter
            Get
                If _HostCountry_W Is Nothing Then
                    _HostCountry_W = TearOff.HostCountry
                End If
                Return _HostCountry_W
            End Get
        End Property

        ''' <summary>
        ''' HostCity caches one aggregate.
        ''' </summary>
        Public ReadOnly Property HostCity() As AggregateParameter
            Get
                If _HostCity_W Is Nothing Then
                    _HostCity_W = TearOff.HostCity
                End If
                Return _HostCity_W
            End Get
        End Property

        ''' <summary>
        ''' TournamentName caches one aggregate. It is the last of the 39 named properties.
        ''' </summary>
        Public ReadOnly Property TournamentName() As AggregateParameter
            Get
                If _TournamentName_W Is Nothing Then
                    _TournamentName_W = TearOff.TournamentName
                End If
                Return _TournamentName_W
            End Get
        End Property

        ''' <summary>
        ''' One cache field per column, all starting empty. AggregateClauseReset must clear each of
        ''' them, so a column added here needs a matching line there.
        ''' </summary>
        Private _TournamentID_W As AggregateParameter = Nothing
        Private _Events_W As AggregateParameter = Nothing
        Private _GameNo_W As AggregateParameter = Nothing
        ''' <summary>
        ''' Holds only the MatchNo aggregate made through the named property. Aggregates added
        ''' through TearOff.MatchNo are tracked only by the query.
        ''' </summary>
        Private _MatchNo_W As AggregateParameter = Nothing
        Private _Round_W As AggregateParameter = Nothing
        Private _ID1_W As AggregateParameter = Nothing
        Private _ID2_W As AggregateParameter = Nothing
        Private _Score1_W As AggregateParameter = Nothing
        Private _Score2_W As AggregateParameter = Nothing
        Private _Score3_W As AggregateParameter = Nothing
        Private _WinID_W As AggregateParameter = Nothing
        Private _PlayType_W As AggregateParameter = Nothing
        Private _MDID1_W As AggregateParameter = Nothing
        Private _MDID2_W As AggregateParameter = Nothing
        Private _PlayerID1a_W As AggregateParameter = Nothing
        Private _PlayerName1a_W As AggregateParameter = Nothing
        Private _CountryID1a_W As AggregateParameter = Nothing
        Private _CountryName1a_W As AggregateParameter = Nothing
        Private _CountryCode1a_W As AggregateParameter = Nothing
        Private _PlayerID1b_W As AggregateParameter = Nothing
        Private _PlayerName1b_W As AggregateParameter = Nothing
        Private _CountryID1b_W As AggregateParameter = Nothing
        Private _CountryName1b_W As AggregateParameter = Nothing
        Private _CountryCode1b_W As AggregateParameter = Nothing
        Private _PlayerID2a_W As AggregateParameter = Nothing
        Private _PlayerName2a_W As AggregateParameter = Nothing
        Private _CountryID2a_W As AggregateParameter = Nothing
        Private _CountryName2a_W As AggregateParameter = Nothing
        Private _CountryCode2a_W As AggregateParameter = Nothing
        Private _PlayerID2b_W As AggregateParameter = Nothing
        Private _PlayerName2b_W As AggregateParameter = Nothing
        Private _CountryID2b_W As AggregateParameter = Nothing
        Private _CountryName2b_W As AggregateParameter = Nothing
        Private _CountryCode2b_W As AggregateParameter = Nothing
        Private _StartDate_W As AggregateParameter = Nothing
        Private _HostCountry_W As AggregateParameter = Nothing
        Private _HostCity_W As AggregateParameter = Nothing
        Private _TournamentName_W As AggregateParameter = Nothing
        ''' <summary>
        ''' The names match WhereClause's fields, but each class has its own set, so clearing one
        ''' never touches the other.
        ''' </summary>
        Private _MatchID_W As AggregateParameter = Nothing
        ''' <summary>
        ''' Clears the cached aggregate parameters and then the query's aggregate list. The next
        ''' read of a column property starts a new aggregate, and the where filter is left as it is.
        ''' </summary>
        Public Sub AggregateClauseReset()

        ' Once this runs, an aggregate parameter a caller still holds from before is no longer
        ' cached here. The next named read makes a new one.
        _MatchID_W = Nothing
        _TournamentID_W = Nothing
        _Events_W = Nothing
        _GameNo_W = Nothing
        _MatchNo_W = Nothing
        _Round_W = Nothing
        _ID1_W = Nothing
        _ID2_W = Nothing
        _Score1_W = Nothing
        _Score2_W = Nothing
        _Score3_W = Nothing
        _WinID_W = Nothing
        _PlayType_W = Nothing
        _MDID1_W = Nothing
        _MDID2_W = Nothing
        _PlayerID1a_W = Nothing
        _PlayerName1a_W = Nothing
        _CountryID1a_W = Nothing
        _CountryName1a_W = Nothing
        _CountryCode1a_W = Nothing
        _PlayerID1b_W = Nothing
        _PlayerName1b_W = Nothing
        _CountryID1b_W = Nothing
        _CountryName1b_W = Nothing
        _CountryCode1b_W = Nothing
        _PlayerID2a_W = Nothing
        _PlayerName2a_W = Nothing
        _CountryID2a_W = Nothing
        _CountryName2a_W = Nothing
        _CountryCode2a_W = Nothing
        _PlayerID2b_W = Nothing
        _PlayerName2b_W = Nothing
        _CountryID2b_W = Nothing
        _CountryName2b_W = Nothing
        _CountryCode2b_W = Nothing
        _StartDate_W = Nothing
        _HostCountry_W = Nothing
        _HostCity_W = Nothing
        ' After this line, every named property on Aggregate starts again from Nothing.
        _TournamentName_W = Nothing
            ' Runs after every cache field is cleared, for the same reason as in WhereClauseReset.
            ' Otherwise the cached properties would hand back parameters the query no longer
            ' holds.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
    
        ''' <summary>
        ''' The entity whose Query receives every aggregate parameter that this clause or its
        ''' tear-off creates.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            ' The Aggregate property always passes Me, so aggregates land in this entity's own
            ' query.
            Me._entity = entity
        End Sub
        
        ''' <summary>
        ''' Read by the nested tear-off to reach Query when it adds an aggregate.
        ''' </summary>
        Private _entity As BusinessEntity
        ''' <summary>
        ''' Stays Nothing until TearOff is first read, directly or through a named property.
        ''' </summary>
        Private _tearOff As TearOffAggregateParameter
        ''' <summary>
        ''' Built on first use and reused, since it keeps no state beyond a reference to this
        ''' clause.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                ' Only the first access creates the tear-off. AggregateClauseReset keeps it.
                If _tearOff Is Nothing Then
                    ' The tear-off receives Me so it can reach _entity through this clause.
                    _tearOff = new TearOffAggregateParameter(Me)
                End If

                ' Every caller of TearOff on this clause shares this instance.
                Return _tearOff
            End Get
        End Property

            ''' <summary>
            ''' Nested in AggregateClause so that it can reach the clause's private _entity. Each
            ''' read adds another aggregate parameter on the column.
            ''' </summary>
            Public class TearOffAggregateParameter

            ''' <summary>
            ''' AggregateClause.TearOff is the only shown caller, and it passes Me. A Nothing clause
            ''' would make each property fail when it dereferences _clause.
            ''' </summary>
            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
        

            Public ReadOnly Property MatchID() As AggregateParameter
                Get
                    ' No operand is passed, unlike the where tear-off; the caller configures the
                    ' returned parameter.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
                    ' Added to the query at once, before the caller has configured it.
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    ' The returned object is the one the query holds, so whatever the caller sets
                    ' on it takes effect at load.
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' A new aggregate on TournamentID with an Int64-typed parameter. Each read adds
            ''' another one.
            ''' </summary>
            Public ReadOnly Property TournamentID() As AggregateParameter
                Get
                    ' The column name and a fresh parameter are the only inputs. No operand is
                    ' given.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
                    ' Added before it is returned, so an unconfigured read still counts as an
                    ' aggregate.
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Events aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property Events() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events, Parameters.Events)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' GameNo aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property GameNo() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameNo, Parameters.GameNo)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' MatchNo aggregate with an Int64-typed parameter. Two reads give two aggregates on
            ''' MatchNo.
            ''' </summary>
            Public ReadOnly Property MatchNo() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Round aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property Round() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Round, Parameters.Round)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' ID1 aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property ID1() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' ID2 aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property ID2() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Score1 aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property Score1() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score1, Parameters.Score1)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Score2 aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property Score2() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score2, Parameters.Score2)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Score3 aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property Score3() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score3, Parameters.Score3)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' WinID aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property WinID() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinID, Parameters.WinID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayType aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayType() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayType, Parameters.PlayType)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' MDID1 aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property MDID1() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDID1, Parameters.MDID1)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' MDID2 aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property MDID2() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDID2, Parameters.MDID2)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID1a aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayerID1a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerName1a aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayerName1a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID1a aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryID1a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1a, Parameters.CountryID1a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryName1a aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryName1a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1a, Parameters.CountryName1a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryCode1a aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryCode1a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID1b aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayerID1b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerName1b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayerName1b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID1b aggregate with an Int64-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryID1b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1b, Parameters.CountryID1b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryName1b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryName1b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1b, Parameters.CountryName1b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryCode1b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryCode1b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID2a aggregate with a String-typed parameter, unlike PlayerID1a.
            ''' </summary>
            Public ReadOnly Property PlayerID2a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerName2a aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayerName2a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID2a aggregate with a String-typed parameter, unlike CountryID1a.
            ''' </summary>
            Public ReadOnly Property CountryID2a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2a, Parameters.CountryID2a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryName2a aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryName2a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2a, Parameters.CountryName2a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryCode2a aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryCode2a() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID2b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayerID2b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerName2b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property PlayerName2b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryID2b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryID2b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2b, Parameters.CountryID2b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryName2b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryName2b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2b, Parameters.CountryName2b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' CountryCode2b aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property CountryCode2b() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' StartDate aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property StartDate() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' HostCountry aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property HostCountry() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCountry, Parameters.HostCountry)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' HostCity aggregate with a String-typed parameter.
            ''' </summary>
            Public ReadOnly Property HostCity() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCity, Parameters.HostCity)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' TournamentName aggregate with a String-typed parameter, the last of the 39.
            ''' </summary>
            Public ReadOnly Property TournamentName() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Set once by the constructor. Every property reads it to reach the entity's query.
            ''' </summary>
            Private _clause as AggregateClause
        End Class

    End Class   
#End Region	

    ''' <summary>
    ''' Loads select from QuerySource, and both names are set to the view V_MatchesMD. Pointing the
    ''' entity at another view means changing both.
    ''' </summary>
    Public Sub New() 
        ' Runs the SQLiteEntity setup first, so the two names set below replace anything the base
        ' constructor assigned.
        MyBase.New()
        ' Nothing in this class checks that a view with this name exists.
        Me.QuerySource = "V_MatchesMD"
        ' MappingName is kept equal to QuerySource. Both are plain text and are compared against
        ' nothing here.
        Me.MappingName = "V_MatchesMD"
    End Sub

    ''' <summary>
    ''' Only defers to the base class. A row added here has no insert command behind it.
    ''' </summary>
    Public Overrides Sub AddNew()
        ' The column properties can fill the added row, since they write through SetLong and
        ' SetString on the current row.
        MyBase.AddNew()
    End Sub

    ''' <summary>
    ''' Drops both clause objects before the base flush. The next Where or Aggregate access then
    ''' builds a new clause with empty caches instead of handing back parameters created before the
    ''' flush.
    ''' </summary>
    Public Overrides Sub FlushData()
        ' A caller who kept a reference to the old WhereClause can still use it, and its
        ' properties still return the parameters cached before the flush.
        Me._whereClause = nothing
        ' The whole AggregateClause is dropped here instead of calling AggregateClauseReset. The
        ' next Aggregate read builds a new one with 39 empty fields.
        Me._aggregateClause = nothing
        ' Runs last, after both clause references have been released.
        MyBase.FlushData()
    End Sub

#Region "LoadAll"
    ''' <summary>
    ''' Loads from V_MatchesMD with every where parameter added so far joined by AND. Returns the
    ''' result of Query.Load unchanged.
    ''' </summary>
    Public Function LoadAll() As Boolean
        ' Worked case: after Where.Round and Where.WinID are each read and given values, the load
        ' keeps only rows where both conditions hold. With no where parameter read, the call still
        ' passes "AND", but there is nothing to join.
        Return MyBase.Query.Load("AND")
    End Function
#End Region

    ''' <summary>
    ''' No command is returned for insert, update or delete. The source is a view, and this entity
    ''' only reads it.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() as System.Data.IDbCommand
        ' Returns Nothing and raises no error. Any caller asking for an insert command gets
        ' Nothing back.
        Return Nothing
    end function
    ''' <summary>
    ''' Same for update. Values changed through the column properties have no update command in this
    ''' class.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() as System.Data.IDbCommand
        ' Nothing is returned rather than an exception being raised.
        Return Nothing
    end function
    ''' <summary>
    ''' Same for delete. No delete command is built for rows loaded from the view.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() as System.Data.IDbCommand
        ' Nothing is returned rather than an exception being raised.
        Return Nothing
    end function

#Region "Column Properties"
    ''' <summary>
    ''' Typed accessors read and write the current row by column name through the base class. A
    ''' value set here changes only the loaded data.
    ''' </summary>
    Public Overridable Property MatchID() As Long
        Get
            ' GetLong reads MatchID from the current row. When the column may be null, check
            ' IsColumnNull or use s_MatchID, which turns null into String.Empty.
            Return MyBase.GetLong(ColumnNames.MatchID)
        End Get
        Set(ByVal Value As Long)
            ' Writes only to the in-memory row. GetUpdateCommand returns Nothing, so this class
            ' has no command to send the change back.
            MyBase.SetLong(ColumnNames.MatchID, Value)
        End Set
    End Property

    Public Overridable Property TournamentID() As Long
        Get
            ' TournamentID is read as a Long. TournamentName further down gives the text column
            ' for the same tournament row.
            Return MyBase.GetLong(ColumnNames.TournamentID)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.TournamentID, Value)
        End Set
    End Property

    Public Overridable Property Events() As String
        Get
            ' GetString returns the stored text of the current row. s_Events returns String.Empty
            ' for null instead.
            Return MyBase.GetString(ColumnNames.Events)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Events, Value)
        End Set
    End Property

    Public Overridable Property GameNo() As Long
        Get
            ' GameNo is read as a Long through GetLong.
            Return MyBase.GetLong(ColumnNames.GameNo)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.GameNo, Value)
        End Set
    End Property

    Public Overridable Property MatchNo() As Long
        Get
            ' MatchNo is read as a Long. s_MatchNo gives it as text, with String.Empty for null.
            Return MyBase.GetLong(ColumnNames.MatchNo)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MatchNo, Value)
        End Set
    End Property

    Public Overridable Property Round() As String
        Get
            ' Round is a String property, matching its String parameter in Parameters.
            Return MyBase.GetString(ColumnNames.Round)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Round, Value)
        End Set
    End Property

    Public Overridable Property ID1() As Long
        Get
            ' ID1 is read as a Long.
            Return MyBase.GetLong(ColumnNames.ID1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.ID1, Value)
        End Set
    End Property

    Public Overridable Property ID2() As Long
        Get
            ' ID2 is read as a Long.
            Return MyBase.GetLong(ColumnNames.ID2)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.ID2, Value)
        End Set
    End Property

    Public Overridable Property Score1() As String
        Get
            ' Score1 is a String property, not a number, so arithmetic on it needs a conversion
            ' first.
            Return MyBase.GetString(ColumnNames.Score1)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Score1, Value)
        End Set
    End Property

    Public Overridable Property Score2() As String
        Get
            ' Score2 is a String property, like Score1.
            Return MyBase.GetString(ColumnNames.Score2)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Score2, Value)
        End Set
    End Property

    Public Overridable Property Score3() As String
        Get
            ' Score3 is a String property, like Score1 and Score2.
            Return MyBase.GetString(ColumnNames.Score3)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Score3, Value)
        End Set
    End Property

    Public Overridable Property WinID() As Long
        Get
            ' WinID is read as a Long. It is compared against nothing in this class.
            Return MyBase.GetLong(ColumnNames.WinID)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.WinID, Value)
        End Set
    End Property

    Public Overridable Property PlayType() As String
        Get
            ' PlayType is a String property.
            Return MyBase.GetString(ColumnNames.PlayType)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayType, Value)
        End Set
    End Property

    Public Overridable Property MDID1() As Long
        Get
            ' MDID1 is a Long property.
            Return MyBase.GetLong(ColumnNames.MDID1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MDID1, Value)
        End Set
    End Property

    Public Overridable Property MDID2() As String
        Get
            ' MDID2 is a String property, while MDID1 above is Long, so code that copies one into
            ' the other needs a conversion.
            Return MyBase.GetString(ColumnNames.MDID2)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.MDID2, Value)
        End Set
    End Property

    Public Overridable Property PlayerID1a() As Long
        Get
            ' PlayerID1a is a Long property.
            Return MyBase.GetLong(ColumnNames.PlayerID1a)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.PlayerID1a, Value)
        End Set
    End Property

    Public Overridable Property PlayerName1a() As String
        Get
            ' PlayerName1a is a String property.
            Return MyBase.GetString(ColumnNames.PlayerName1a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName1a, Value)
        End Set
    End Property

    Public Overridable Property CountryID1a() As Long
        Get
            ' CountryID1a is a Long property.
            Return MyBase.GetLong(ColumnNames.CountryID1a)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.CountryID1a, Value)
        End Set
    End Property

    Public Overridable Property CountryName1a() As String
        Get
            ' CountryName1a is a String property.
            Return MyBase.GetString(ColumnNames.CountryName1a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName1a, Value)
        End Set
    End Property

    Public Overridable Property CountryCode1a() As String
        Get
            ' CountryCode1a is a String property.
            Return MyBase.GetString(ColumnNames.CountryCode1a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode1a, Value)
        End Set
    End Property

    Public Overridable Property PlayerID1b() As Long
        Get
            ' PlayerID1b is a Long property.
            Return MyBase.GetLong(ColumnNames.PlayerID1b)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.PlayerID1b, Value)
        End Set
    End Property

    Public Overridable Property PlayerName1b() As String
        Get
            ' PlayerName1b is a String property.
            Return MyBase.GetString(ColumnNames.PlayerName1b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName1b, Value)
        End Set
    End Property

    Public Overridable Property CountryID1b() As Long
        Get
            ' CountryID1b is a Long property.
            Return MyBase.GetLong(ColumnNames.CountryID1b)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.CountryID1b, Value)
        End Set
    End Property

    Public Overridable Property CountryName1b() As String
        Get
            ' CountryName1b is a String property.
            Return MyBase.GetString(ColumnNames.CountryName1b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName1b, Value)
        End Set
    End Property

    Public Overridable Property CountryCode1b() As String
        Get
            ' CountryCode1b is a String property.
            Return MyBase.GetString(ColumnNames.CountryCode1b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode1b, Value)
        End Set
    End Property

    Public Overridable Property PlayerID2a() As String
        Get
            ' PlayerID2a is a String property, while PlayerID1a and PlayerID1b are Long. Code
            ' moving IDs between the two sides needs a conversion.
            Return MyBase.GetString(ColumnNames.PlayerID2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerID2a, Value)
        End Set
    End Property

    Public Overridable Property PlayerName2a() As String
        Get
            ' PlayerName2a is a String property.
            Return MyBase.GetString(ColumnNames.PlayerName2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName2a, Value)
        End Set
    End Property

    Public Overridable Property CountryID2a() As String
        Get
            ' CountryID2a is a String property, while CountryID1a is Long.
            Return MyBase.GetString(ColumnNames.CountryID2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryID2a, Value)
        End Set
    End Property

    Public Overridable Property CountryName2a() As String
        Get
            ' CountryName2a is a String property.
            Return MyBase.GetString(ColumnNames.CountryName2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName2a, Value)
        End Set
    End Property

    Public Overridable Property CountryCode2a() As String
        Get
            ' CountryCode2a is a String property.
            Return MyBase.GetString(ColumnNames.CountryCode2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode2a, Value)
        End Set
    End Property

    Public Overridable Property PlayerID2b() As String
        Get
            ' PlayerID2b is a String property, the same as PlayerID2a.
            Return MyBase.GetString(ColumnNames.PlayerID2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerID2b, Value)
        End Set
    End Property

    Public Overridable Property PlayerName2b() As String
        Get
            ' PlayerName2b is a String property.
            Return MyBase.GetString(ColumnNames.PlayerName2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName2b, Value)
        End Set
    End Property

    Public Overridable Property CountryID2b() As String
        Get
            ' CountryID2b is a String property, the same as CountryID2a.
            Return MyBase.GetString(ColumnNames.CountryID2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryID2b, Value)
        End Set
    End Property

    Public Overridable Property CountryName2b() As String
        Get
            ' CountryName2b is a String property.
            Return MyBase.GetString(ColumnNames.CountryName2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName2b, Value)
        End Set
    End Property

    Public Overridable Property CountryCode2b() As String
        Get
            ' CountryCode2b is a String property.
            Return MyBase.GetString(ColumnNames.CountryCode2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode2b, Value)
        End Set
    End Property

    Public Overridable Property StartDate() As String
        Get
            ' StartDate is returned as a String. Any date parsing is left to the caller.
            Return MyBase.GetString(ColumnNames.StartDate)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.StartDate, Value)
        End Set
    End Property

    Public Overridable Property HostCountry() As String
        Get
            ' HostCountry is a String property.
            Return MyBase.GetString(ColumnNames.HostCountry)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.HostCountry, Value)
        End Set
    End Property

    Public Overridable Property HostCity() As String
        Get
            ' HostCity is a String property.
            Return MyBase.GetString(ColumnNames.HostCity)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.HostCity, Value)
        End Set
    End Property

    Public Overridable Property TournamentName() As String
        Get
            ' TournamentName is a String property, the last of the 39 column properties.
            Return MyBase.GetString(ColumnNames.TournamentName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.TournamentName, Value)
        End Set
    End Property


#End Region	

#Region "String Properties"

#Region "s_MatchID"
    ''' <summary>
    ''' s_ properties map an empty string to a database null in both directions. A null column reads
    ''' as String.Empty, and assigning String.Empty sets the column null. For a text column, a
    ''' stored empty string also reads as String.Empty, so the two cannot be told apart through this
    ''' property.
    ''' </summary>
    Public Overridable Property s_MatchID() As String
        Get
            ' IsColumnNull is checked first, so GetLongAsString only ever sees a non-null value.
            If Me.IsColumnNull(ColumnNames.MatchID) Then
                Return String.Empty
            Else	
                ' For a stored Long, this returns the text that GetLongAsString produces for it.
                Return MyBase.GetLongAsString(ColumnNames.MatchID)
            End If
        End Get
        Set(ByVal Value As String)
            ' VB string equality treats Nothing as equal to String.Empty, so assigning Nothing
            ' also sets the column to null.
            If String.Empty = value Then
                ' Both String.Empty and Nothing take this branch. Any other text, even a single
                ' space, goes to the conversion.
                Me.SetColumnNull(ColumnNames.MatchID)
            Else
                ' The text is converted by SetLongAsString and then written through the
                ' Overridable MatchID property. An override of MatchID therefore also sees values
                ' assigned through s_MatchID.
                Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_TournamentID"
    Public Overridable Property s_TournamentID() As String
        Get
            ' A null TournamentID reads as String.Empty. Any stored value goes through
            ' GetLongAsString.
            If Me.IsColumnNull(ColumnNames.TournamentID) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.TournamentID)
            End If
        End Get
        Set(ByVal Value As String)
            ' Assigning "" nulls the column. Assigning "12" passes "12" to SetLongAsString, and
            ' its result is stored through TournamentID.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TournamentID)
            Else
                ' Written through the Overridable TournamentID property, so an override of
                ' TournamentID also sees this path.
                Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_Events"
    ''' <summary>
    ''' Text columns follow the same null rule as s_MatchID. They go through GetStringAsString and
    ''' SetStringAsString instead of the long conversion.
    ''' </summary>
    Public Overridable Property s_Events() As String
        Get
            ' Null Events reads as String.Empty. A stored empty string reads the same way.
            If Me.IsColumnNull(ColumnNames.Events) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.Events)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty assignment nulls Events rather than storing an empty string.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Events)
            Else
                ' The result of SetStringAsString is assigned through the Events property, so an
                ' override of Events also runs here.
                Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_GameNo"
    Public Overridable Property s_GameNo() As String
        Get
            ' A null GameNo reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.GameNo) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.GameNo)
            End If
        End Get
        Set(ByVal Value As String)
            ' Worked case: assigning "7" passes "7" to SetLongAsString, and its result goes into
            ' GameNo. Assigning "" sets GameNo to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.GameNo)
            Else
                Me.GameNo = MyBase.SetLongAsString(ColumnNames.GameNo, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_MatchNo"
    Public Overridable Property s_MatchNo() As String
        Get
            ' A null MatchNo reads as String.Empty. Otherwise the Long comes back as text.
            If Me.IsColumnNull(ColumnNames.MatchNo) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.MatchNo)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string or Nothing sets MatchNo to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MatchNo)
            Else
                ' The converted value goes through the Overridable MatchNo property.
                Me.MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_Round"
    Public Overridable Property s_Round() As String
        Get
            ' A null Round reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.Round) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.Round)
            End If
        End Get
        Set(ByVal Value As String)
            ' Assigning String.Empty nulls Round. Any other text is passed to SetStringAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Round)
            Else
                Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_ID1"
    Public Overridable Property s_ID1() As String
        Get
            ' A null ID1 reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.ID1) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.ID1)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string or Nothing sets ID1 to null. Any other text goes to SetLongAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.ID1)
            Else
                Me.ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_ID2"
    Public Overridable Property s_ID2() As String
        Get
            ' A null ID2 reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.ID2) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.ID2)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string or Nothing sets ID2 to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.ID2)
            Else
                Me.ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_Score1"
    Public Overridable Property s_Score1() As String
        Get
            ' A null Score1 and a stored empty Score1 both read as String.Empty here.
            If Me.IsColumnNull(ColumnNames.Score1) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.Score1)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets Score1 to null rather than storing "".
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Score1)
            Else
                Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_Score2"
    Public Overridable Property s_Score2() As String
        Get
            ' A null Score2 reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.Score2) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.Score2)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets Score2 to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Score2)
            Else
                Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_Score3"
    Public Overridable Property s_Score3() As String
        Get
            ' A null Score3 reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.Score3) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.Score3)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets Score3 to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.Score3)
            Else
                Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_WinID"
    Public Overridable Property s_WinID() As String
        Get
            ' A null WinID reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.WinID) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.WinID)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string or Nothing sets WinID to null. Other text goes to SetLongAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.WinID)
            Else
                Me.WinID = MyBase.SetLongAsString(ColumnNames.WinID, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayType"
    Public Overridable Property s_PlayType() As String
        Get
            ' A null PlayType reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.PlayType) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.PlayType)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayType to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayType)
            Else
                Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_MDID1"
    Public Overridable Property s_MDID1() As String
        Get
            ' MDID1 is Long, so a non-null value goes through GetLongAsString.
            If Me.IsColumnNull(ColumnNames.MDID1) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.MDID1)
            End If
        End Get
        Set(ByVal Value As String)
            ' Other text goes to SetLongAsString because MDID1 is a Long column property.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MDID1)
            Else
                Me.MDID1 = MyBase.SetLongAsString(ColumnNames.MDID1, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_MDID2"
    Public Overridable Property s_MDID2() As String
        Get
            ' MDID2 is String, so a non-null value goes through GetStringAsString, unlike s_MDID1.
            If Me.IsColumnNull(ColumnNames.MDID2) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.MDID2)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets MDID2 to null. Other text goes to SetStringAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.MDID2)
            Else
                Me.MDID2 = MyBase.SetStringAsString(ColumnNames.MDID2, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerID1a"
    Public Overridable Property s_PlayerID1a() As String
        Get
            ' PlayerID1a is Long, so GetLongAsString formats it.
            If Me.IsColumnNull(ColumnNames.PlayerID1a) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.PlayerID1a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string or Nothing sets PlayerID1a to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID1a)
            Else
                Me.PlayerID1a = MyBase.SetLongAsString(ColumnNames.PlayerID1a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerName1a"
    Public Overridable Property s_PlayerName1a() As String
        Get
            ' A null PlayerName1a reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.PlayerName1a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.PlayerName1a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayerName1a to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName1a)
            Else
                Me.PlayerName1a = MyBase.SetStringAsString(ColumnNames.PlayerName1a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryID1a"
    Public Overridable Property s_CountryID1a() As String
        Get
            ' CountryID1a is Long, so GetLongAsString formats it.
            If Me.IsColumnNull(ColumnNames.CountryID1a) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.CountryID1a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryID1a to null. Other text goes to SetLongAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID1a)
            Else
                Me.CountryID1a = MyBase.SetLongAsString(ColumnNames.CountryID1a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryName1a"
    Public Overridable Property s_CountryName1a() As String
        Get
            ' A null CountryName1a reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryName1a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryName1a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryName1a to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryName1a)
            Else
                Me.CountryName1a = MyBase.SetStringAsString(ColumnNames.CountryName1a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryCode1a"
    Public Overridable Property s_CountryCode1a() As String
        Get
            ' A null CountryCode1a reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryCode1a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryCode1a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryCode1a to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryCode1a)
            Else
                Me.CountryCode1a = MyBase.SetStringAsString(ColumnNames.CountryCode1a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerID1b"
    Public Overridable Property s_PlayerID1b() As String
        Get
            ' PlayerID1b is Long, so GetLongAsString formats it.
            If Me.IsColumnNull(ColumnNames.PlayerID1b) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.PlayerID1b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayerID1b to null. Other text goes to SetLongAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID1b)
            Else
                Me.PlayerID1b = MyBase.SetLongAsString(ColumnNames.PlayerID1b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerName1b"
    Public Overridable Property s_PlayerName1b() As String
        Get
            ' A null PlayerName1b reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.PlayerName1b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.PlayerName1b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayerName1b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName1b)
            Else
                Me.PlayerName1b = MyBase.SetStringAsString(ColumnNames.PlayerName1b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryID1b"
    Public Overridable Property s_CountryID1b() As String
        Get
            ' CountryID1b is Long, so GetLongAsString formats it.
            If Me.IsColumnNull(ColumnNames.CountryID1b) Then
                Return String.Empty
            Else	
                Return MyBase.GetLongAsString(ColumnNames.CountryID1b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryID1b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID1b)
            Else
                Me.CountryID1b = MyBase.SetLongAsString(ColumnNames.CountryID1b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryName1b"
    Public Overridable Property s_CountryName1b() As String
        Get
            ' A null CountryName1b reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryName1b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryName1b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryName1b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryName1b)
            Else
                Me.CountryName1b = MyBase.SetStringAsString(ColumnNames.CountryName1b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryCode1b"
    Public Overridable Property s_CountryCode1b() As String
        Get
            ' A null CountryCode1b reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryCode1b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryCode1b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryCode1b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryCode1b)
            Else
                Me.CountryCode1b = MyBase.SetStringAsString(ColumnNames.CountryCode1b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerID2a"
    Public Overridable Property s_PlayerID2a() As String
        Get
            ' PlayerID2a is a String property, so this uses GetStringAsString, unlike
            ' s_PlayerID1a.
            If Me.IsColumnNull(ColumnNames.PlayerID2a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.PlayerID2a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayerID2a to null. Other text goes to SetStringAsString, not
            ' SetLongAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID2a)
            Else
                Me.PlayerID2a = MyBase.SetStringAsString(ColumnNames.PlayerID2a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerName2a"
    Public Overridable Property s_PlayerName2a() As String
        Get
            ' A null PlayerName2a reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.PlayerName2a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.PlayerName2a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayerName2a to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName2a)
            Else
                Me.PlayerName2a = MyBase.SetStringAsString(ColumnNames.PlayerName2a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryID2a"
    Public Overridable Property s_CountryID2a() As String
        Get
            ' CountryID2a is a String property, so GetStringAsString is used.
            If Me.IsColumnNull(ColumnNames.CountryID2a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryID2a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryID2a to null. Other text goes to SetStringAsString.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID2a)
            Else
                Me.CountryID2a = MyBase.SetStringAsString(ColumnNames.CountryID2a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryName2a"
    Public Overridable Property s_CountryName2a() As String
        Get
            ' A null CountryName2a reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryName2a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryName2a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryName2a to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryName2a)
            Else
                Me.CountryName2a = MyBase.SetStringAsString(ColumnNames.CountryName2a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryCode2a"
    Public Overridable Property s_CountryCode2a() As String
        Get
            ' A null CountryCode2a reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryCode2a) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryCode2a)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryCode2a to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryCode2a)
            Else
                Me.CountryCode2a = MyBase.SetStringAsString(ColumnNames.CountryCode2a, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerID2b"
    Public Overridable Property s_PlayerID2b() As String
        Get
            ' PlayerID2b is a String property, so GetStringAsString is used.
            If Me.IsColumnNull(ColumnNames.PlayerID2b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.PlayerID2b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayerID2b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerID2b)
            Else
                Me.PlayerID2b = MyBase.SetStringAsString(ColumnNames.PlayerID2b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_PlayerName2b"
    Public Overridable Property s_PlayerName2b() As String
        Get
            ' A null PlayerName2b reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.PlayerName2b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.PlayerName2b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets PlayerName2b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.PlayerName2b)
            Else
                Me.PlayerName2b = MyBase.SetStringAsString(ColumnNames.PlayerName2b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryID2b"
    Public Overridable Property s_CountryID2b() As String
        Get
            ' CountryID2b is a String property, so GetStringAsString is used.
            If Me.IsColumnNull(ColumnNames.CountryID2b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryID2b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryID2b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryID2b)
            Else
                Me.CountryID2b = MyBase.SetStringAsString(ColumnNames.CountryID2b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryName2b"
    Public Overridable Property s_CountryName2b() As String
        Get
            ' A null CountryName2b reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryName2b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryName2b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryName2b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryName2b)
            Else
                Me.CountryName2b = MyBase.SetStringAsString(ColumnNames.CountryName2b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_CountryCode2b"
    Public Overridable Property s_CountryCode2b() As String
        Get
            ' A null CountryCode2b reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.CountryCode2b) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.CountryCode2b)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets CountryCode2b to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.CountryCode2b)
            Else
                Me.CountryCode2b = MyBase.SetStringAsString(ColumnNames.CountryCode2b, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_StartDate"
    Public Overridable Property s_StartDate() As String
        Get
            ' A null StartDate reads as String.Empty. Stored text comes back through
            ' GetStringAsString, not parsed as a date.
            If Me.IsColumnNull(ColumnNames.StartDate) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.StartDate)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets StartDate to null. Other text is stored as text.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.StartDate)
            Else
                Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_HostCountry"
    Public Overridable Property s_HostCountry() As String
        Get
            ' A null HostCountry reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.HostCountry) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.HostCountry)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets HostCountry to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.HostCountry)
            Else
                Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_HostCity"
    Public Overridable Property s_HostCity() As String
        Get
            ' A null HostCity reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.HostCity) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.HostCity)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets HostCity to null.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.HostCity)
            Else
                Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
            End If
        End Set
    End Property
#End Region	

#Region "s_TournamentName"
    Public Overridable Property s_TournamentName() As String
        Get
            ' A null TournamentName reads as String.Empty.
            If Me.IsColumnNull(ColumnNames.TournamentName) Then
                Return String.Empty
            Else	
                Return MyBase.GetStringAsString(ColumnNames.TournamentName)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string sets TournamentName to null. This is the last of the 39 s_
            ' properties.
            If String.Empty = value Then
                Me.SetColumnNull(ColumnNames.TournamentName)
            Else
                Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
            End If
        End Set
    End Property
#End Region	


#End Region	


    ''' <summary>
    ''' Created on first use and kept until FlushData, so every caller of Where on this entity adds
    ''' to the same filter.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
    ''' <summary>
    ''' Conditions reach the query through this clause, so reading Where once and then many
    ''' properties on it builds a single filter.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                ' The clause gets Me so that its tear-off adds conditions to this entity's Query.
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Created on first use and kept until FlushData, so every caller of Aggregate on this entity
    ''' adds to the same aggregate list.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing
    ''' <summary>
    ''' Aggregates reach the query through this clause in the same way as Where conditions do.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                ' The clause gets Me so that its tear-off adds aggregates to this entity's Query.
                _aggregateClause = New AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property

#Region "Parameters"
    ''' <summary>
    ''' Each property builds a new SQLiteParameter on every read, named after its column. The DbType
    ''' follows the type of the matching column property: Int64 for Long, String for String. Callers
    ''' get a separate object each time, so a value set on one never reaches another.
    ''' </summary>
    Protected class Parameters 
        
        ''' <summary>
        ''' The parameter name is the column name itself, taken from ColumnNames.MatchID.
        ''' </summary>
        Public Shared ReadOnly Property MatchID As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MatchID, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 because the TournamentID column property is Long.
        ''' </summary>
        Public Shared ReadOnly Property TournamentID As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.TournamentID, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String because the Events column property is String.
        ''' </summary>
        Public Shared ReadOnly Property Events As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Events, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for GameNo.
        ''' </summary>
        Public Shared ReadOnly Property GameNo As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.GameNo, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for MatchNo. Both tear-offs call this once per read.
        ''' </summary>
        Public Shared ReadOnly Property MatchNo As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MatchNo, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for Round.
        ''' </summary>
        Public Shared ReadOnly Property Round As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Round, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for ID1.
        ''' </summary>
        Public Shared ReadOnly Property ID1 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.ID1, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for ID2.
        ''' </summary>
        Public Shared ReadOnly Property ID2 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.ID2, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for Score1, matching its String column property.
        ''' </summary>
        Public Shared ReadOnly Property Score1 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Score1, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for Score2.
        ''' </summary>
        Public Shared ReadOnly Property Score2 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Score2, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for Score3.
        ''' </summary>
        Public Shared ReadOnly Property Score3 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Score3, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for WinID.
        ''' </summary>
        Public Shared ReadOnly Property WinID As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.WinID, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for PlayType.
        ''' </summary>
        Public Shared ReadOnly Property PlayType As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayType, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for MDID1.
        ''' </summary>
        Public Shared ReadOnly Property MDID1 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MDID1, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for MDID2, while MDID1 above is Int64.
        ''' </summary>
        Public Shared ReadOnly Property MDID2 As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MDID2, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for PlayerID1a.
        ''' </summary>
        Public Shared ReadOnly Property PlayerID1a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID1a, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for PlayerName1a.
        ''' </summary>
        Public Shared ReadOnly Property PlayerName1a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName1a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for CountryID1a.
        ''' </summary>
        Public Shared ReadOnly Property CountryID1a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID1a, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryName1a.
        ''' </summary>
        Public Shared ReadOnly Property CountryName1a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName1a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryCode1a.
        ''' </summary>
        Public Shared ReadOnly Property CountryCode1a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode1a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for PlayerID1b.
        ''' </summary>
        Public Shared ReadOnly Property PlayerID1b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID1b, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for PlayerName1b.
        ''' </summary>
        Public Shared ReadOnly Property PlayerName1b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName1b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' Int64 for CountryID1b.
        ''' </summary>
        Public Shared ReadOnly Property CountryID1b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID1b, DbType.Int64 )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryName1b.
        ''' </summary>
        Public Shared ReadOnly Property CountryName1b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName1b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryCode1b.
        ''' </summary>
        Public Shared ReadOnly Property CountryCode1b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode1b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for PlayerID2a, following its String column property. Changing one without the
        ''' other would leave the where and aggregate binding out of step with the property type.
        ''' </summary>
        Public Shared ReadOnly Property PlayerID2a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID2a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for PlayerName2a.
        ''' </summary>
        Public Shared ReadOnly Property PlayerName2a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName2a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryID2a, following its String column property.
        ''' </summary>
        Public Shared ReadOnly Property CountryID2a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID2a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryName2a.
        ''' </summary>
        Public Shared ReadOnly Property CountryName2a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName2a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryCode2a.
        ''' </summary>
        Public Shared ReadOnly Property CountryCode2a As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode2a, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for PlayerID2b.
        ''' </summary>
        Public Shared ReadOnly Property PlayerID2b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID2b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for PlayerName2b.
        ''' </summary>
        Public Shared ReadOnly Property PlayerName2b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName2b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryID2b.
        ''' </summary>
        Public Shared ReadOnly Property CountryID2b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID2b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryName2b.
        ''' </summary>
        Public Shared ReadOnly Property CountryName2b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName2b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for CountryCode2b.
        ''' </summary>
        Public Shared ReadOnly Property CountryCode2b As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode2b, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for StartDate. No date DbType is used.
        ''' </summary>
        Public Shared ReadOnly Property StartDate As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.StartDate, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for HostCountry.
        ''' </summary>
        Public Shared ReadOnly Property HostCountry As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.HostCountry, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for HostCity.
        ''' </summary>
        Public Shared ReadOnly Property HostCity As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.HostCity, DbType.String )
            End Get
        End Property
        
        ''' <summary>
        ''' String for TournamentName, the last of the 39 parameters.
        ''' </summary>
        Public Shared ReadOnly Property TournamentName As Finisar.SQLite.SQLiteParameter
            Get
                Return New Finisar.SQLite.SQLiteParameter(ColumnNames.TournamentName, DbType.String )
            End Get
        End Property
        

    End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' The column names as they appear in the view. Where, Aggregate, Parameters and the column
    ''' properties all look columns up through these constants, so a renamed view column needs its
    ''' constant changed here.
    ''' </summary>
    Public class ColumnNames
        
        ''' <summary>
        ''' Because these are Const values, code that uses them has the text built in when it is
        ''' compiled. A change here takes effect where they are used only after that code is
        ''' rebuilt.
        ''' </summary>
        Public Const MatchID As String = "MatchID"
        Public Const TournamentID As String = "TournamentID"
        Public Const Events As String = "Events"
        Public Const GameNo As String = "GameNo"
        Public Const MatchNo As String = "MatchNo"
        Public Const Round As String = "Round"
        Public Const ID1 As String = "ID1"
        Public Const ID2 As String = "ID2"
        Public Const Score1 As String = "Score1"
        Public Const Score2 As String = "Score2"
        Public Const Score3 As String = "Score3"
        Public Const WinID As String = "WinID"
        Public Const PlayType As String = "PlayType"
        Public Const MDID1 As String = "MDID1"
        Public Const MDID2 As String = "MDID2"
        ''' <summary>
        ''' The 1a, 1b, 2a and 2b groups each have five columns: player ID, player name, country ID,
        ''' country name and country code.
        ''' </summary>
        Public Const PlayerID1a As String = "PlayerID1a"
        Public Const PlayerName1a As String = "PlayerName1a"
        Public Const CountryID1a As String = "CountryID1a"
        Public Const CountryName1a As String = "CountryName1a"
        Public Const CountryCode1a As String = "CountryCode1a"
        Public Const PlayerID1b As String = "PlayerID1b"
        Public Const PlayerName1b As String = "PlayerName1b"
        Public Const CountryID1b As String = "CountryID1b"
        Public Const CountryName1b As String = "CountryName1b"
        Public Const CountryCode1b As String = "CountryCode1b"
        Public Const PlayerID2a As String = "PlayerID2a"
        Public Const PlayerName2a As String = "PlayerName2a"
        Public Const CountryID2a As String = "CountryID2a"
        Public Const CountryName2a As String = "CountryName2a"
        Public Const CountryCode2a As String = "CountryCode2a"
        Public Const PlayerID2b As String = "PlayerID2b"
        Public Const PlayerName2b As String = "PlayerName2b"
        Public Const CountryID2b As String = "CountryID2b"
        Public Const CountryName2b As String = "CountryName2b"
        Public Const CountryCode2b As String = "CountryCode2b"
        Public Const StartDate As String = "StartDate"
        Public Const HostCountry As String = "HostCountry"
        Public Const HostCity As String = "HostCity"
        ''' <summary>
        ''' This is the last of the 39 constants. Each also appears as a key in ToPropertyName's
        ''' table and in PropertyNames.
        ''' </summary>
        Public Const TournamentName As String = "TournamentName"

        ''' <summary>
        ''' Built on the first call to ToPropertyName and then shared by every instance. It is never
        ''' rebuilt.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing
        ''' <summary>
        ''' Maps a view column name to its property name; today each name maps to the same text.
        ''' Hashtable keys are compared case-sensitively by default. An unknown name returns Nothing
        ''' rather than raising an error.
        ''' </summary>
        Public Shared Function ToPropertyName(columnName As String) As String
            ' Checked on every call. The table is filled only on the first call.
            If ht is Nothing Then
                ' A fresh Hashtable with the default comparer, so "MatchID" and "matchid" are
                ' different keys.
                ht = new Hashtable
                
                ' The constants here resolve to the ColumnNames constants, so keys and values are
                ' the same text. A property renamed away from its column needs the value side
                ' changed.
                ht(MatchID) = ColumnNames.MatchID
                ' Each line adds one key. Assigning the same key twice would just overwrite its
                ' value.
                ht(TournamentID) = ColumnNames.TournamentID
                ht(Events) = ColumnNames.Events
                ht(GameNo) = ColumnNames.GameNo
                ht(MatchNo) = ColumnNames.MatchNo
                ht(Round) = ColumnNames.Round
                ht(ID1) = ColumnNames.ID1
                ht(ID2) = ColumnNames.ID2
                ht(Score1) = ColumnNames.Score1
                ht(Score2) = ColumnNames.Score2
                ht(Score3) = ColumnNames.Score3
                ht(WinID) = ColumnNames.WinID
                ht(PlayType) = ColumnNames.PlayType
                ht(MDID1) = ColumnNames.MDID1
                ht(MDID2) = ColumnNames.MDID2
                ht(PlayerID1a) = ColumnNames.PlayerID1a
                ht(PlayerName1a) = ColumnNames.PlayerName1a
                ht(CountryID1a) = ColumnNames.CountryID1a
                ht(CountryName1a) = ColumnNames.CountryName1a
                ht(CountryCode1a) = ColumnNames.CountryCode1a
                ht(PlayerID1b) = ColumnNames.PlayerID1b
                ht(PlayerName1b) = ColumnNames.PlayerName1b
                ht(CountryID1b) = ColumnNames.CountryID1b
                ht(CountryName1b) = ColumnNames.CountryName1b
                ht(CountryCode1b) = ColumnNames.CountryCode1b
                ht(PlayerID2a) = ColumnNames.PlayerID2a
                ht(PlayerName2a) = ColumnNames.PlayerName2a
                ht(CountryID2a) = ColumnNames.CountryID2a
                ht(CountryName2a) = ColumnNames.CountryName2a
                ht(CountryCode2a) = ColumnNames.CountryCode2a
                ht(PlayerID2b) = ColumnNames.PlayerID2b
                ht(PlayerName2b) = ColumnNames.PlayerName2b
                ht(CountryID2b) = ColumnNames.CountryID2b
                ht(CountryName2b) = ColumnNames.CountryName2b
                ht(CountryCode2b) = ColumnNames.CountryCode2b
                ht(StartDate) = ColumnNames.StartDate
                ht(HostCountry) = ColumnNames.HostCountry
                ht(HostCity) = ColumnNames.HostCity
                ' After this line the table holds 39 entries, one per constant above.
                ht(TournamentName) = ColumnNames.TournamentName
    
            End If

            ' A missing key yields Nothing, and CType of Nothing to String stays Nothing.
            ' "matchid" in lower case therefore returns Nothing. Passing Nothing as columnName
            ' makes the Hashtable raise ArgumentNullException.
            Return CType(ht(columnName), String)
        End Function
    End Class
#End Region	
	
#Region "PropertyNames"
    ''' <summary>
    ''' Names of the typed column properties. At present each one equals its column name.
    ''' </summary>
    Public Class PropertyNames        
        ''' <summary>
        ''' The values equal the ColumnNames values one for one. The two classes are kept separate
        ''' so that a property name can differ from its column.
        ''' </summary>
        Public Const MatchID As String = "MatchID"
        Public Const TournamentID As String = "TournamentID"
        Public Const Events As String = "Events"
        Public Const GameNo As String = "GameNo"
        Public Const MatchNo As String = "MatchNo"
        Public Const Round As String = "Round"
        Public Const ID1 As String = "ID1"
        Public Const ID2 As String = "ID2"
        Public Const Score1 As String = "Score1"
        Public Const Score2 As String = "Score2"
        Public Const Score3 As String = "Score3"
        Public Const WinID As String = "WinID"
        Public Const PlayType As String = "PlayType"
        Public Const MDID1 As String = "MDID1"
        Public Const MDID2 As String = "MDID2"
        Public Const PlayerID1a As String = "PlayerID1a"
        Public Const PlayerName1a As String = "PlayerName1a"
        Public Const CountryID1a As String = "CountryID1a"
        Public Const CountryName1a As String = "CountryName1a"
        Public Const CountryCode1a As String = "CountryCode1a"
        Public Const PlayerID1b As String = "PlayerID1b"
        Public Const PlayerName1b As String = "PlayerName1b"
        Public Const CountryID1b As String = "CountryID1b"
        Public Const CountryName1b As String = "CountryName1b"
        Public Const CountryCode1b As String = "CountryCode1b"
        Public Const PlayerID2a As String = "PlayerID2a"
        Public Const PlayerName2a As String = "PlayerName2a"
        Public Const CountryID2a As String = "CountryID2a"
        Public Const CountryName2a As String = "CountryName2a"
        Public Const CountryCode2a As String = "CountryCode2a"
        Public Const PlayerID2b As String = "PlayerID2b"
        Public Const PlayerName2b As String = "PlayerName2b"
        Public Const CountryID2b As String = "CountryID2b"
        Public Const CountryName2b As String = "CountryName2b"
        Public Const CountryCode2b As String = "CountryCode2b"
        Public Const StartDate As String = "StartDate"
        Public Const HostCountry As String = "HostCountry"
        Public Const HostCity As String = "HostCity"
        ''' <summary>
        ''' This is the last of the 39 property-name constants.
        ''' </summary>
        Public Const TournamentName As String = "TournamentName"

        ''' <summary>
        ''' Built on the first call to ToColumnName and never rebuilt. It is separate from the table
        ''' in ColumnNames.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing
        ''' <summary>
        ''' Reverse of ColumnNames.ToPropertyName, keyed by PropertyNames and returning ColumnNames.
        ''' Lookup is case-sensitive, and an unknown name returns Nothing.
        ''' </summary>
        Public Shared Function ToColumnName(propertyName As String) As String
            ' Checked on every call. This table is filled only on the first ToColumnName call,
            ' independently of ColumnNames' table.
            If ht is Nothing Then
                ' The default comparer makes lookups case-sensitive here too.
                ht = new Hashtable
                ' The keys resolve to the PropertyNames constants, because inside this class
                ' MatchID names PropertyNames.MatchID. The values come from ColumnNames.
                ht(MatchID) = ColumnNames.MatchID
                ht(TournamentID) = ColumnNames.TournamentID
                ht(Events) = ColumnNames.Events
                ht(GameNo) = ColumnNames.GameNo
                ht(MatchNo) = ColumnNames.MatchNo
                ht(Round) = ColumnNames.Round
                ht(ID1) = ColumnNames.ID1
                ht(ID2) = ColumnNames.ID2
                ht(Score1) = ColumnNames.Score1
                ht(Score2) = ColumnNames.Score2
                ht(Score3) = ColumnNames.Score3
                ht(WinID) = ColumnNames.WinID
                ht(PlayType) = ColumnNames.PlayType
                ht(MDID1) = ColumnNames.MDID1
                ht(MDID2) = ColumnNames.MDID2
                ht(PlayerID1a) = ColumnNames.PlayerID1a
                ht(PlayerName1a) = ColumnNames.PlayerName1a
                ht(CountryID1a) = ColumnNames.CountryID1a
                ht(CountryName1a) = ColumnNames.CountryName1a
                ht(CountryCode1a) = ColumnNames.CountryCode1a
                ht(PlayerID1b) = ColumnNames.PlayerID1b
                ht(PlayerName1b) = ColumnNames.PlayerName1b
                ht(CountryID1b) = ColumnNames.CountryID1b
                ht(CountryName1b) = ColumnNames.CountryName1b
                ht(CountryCode1b) = ColumnNames.CountryCode1b
                ht(PlayerID2a) = ColumnNames.PlayerID2a
                ht(PlayerName2a) = ColumnNames.PlayerName2a
                ht(CountryID2a) = ColumnNames.CountryID2a
                ht(CountryName2a) = ColumnNames.CountryName2a
                ht(CountryCode2a) = ColumnNames.CountryCode2a
                ht(PlayerID2b) = ColumnNames.PlayerID2b
                ht(PlayerName2b) = ColumnNames.PlayerName2b
                ht(CountryID2b) = ColumnNames.CountryID2b
                ht(CountryName2b) = ColumnNames.CountryName2b
                ht(CountryCode2b) = ColumnNames.CountryCode2b
                ht(StartDate) = ColumnNames.StartDate
                ht(HostCountry) = ColumnNames.HostCountry
                ht(HostCity) = ColumnNames.HostCity
                ' After this line the table holds 39 entries.
                ht(TournamentName) = ColumnNames.TournamentName

            End If

            ' An unknown or differently cased name returns Nothing. A Nothing argument makes the
            ' Hashtable raise ArgumentNullException.
            Return CType(ht(propertyName), String)
        End Function

    End Class
#End Region	

#Region "StringPropertyNames"
    ''' <summary>
    ''' Each value is "s_" followed by the property name and names the string twin of that property.
    ''' Keep these equal to the s_ property names if either changes.
    ''' </summary>
    Public Class StringPropertyNames
        
        ''' <summary>
        ''' Code that looks up a property by name, such as through reflection, must use this exact
        ''' text, so it has to match the s_MatchID property.
        ''' </summary>
        Public Const MatchID As String = "s_MatchID"
        Public Const TournamentID As String = "s_TournamentID"
        Public Const Events As String = "s_Events"
        Public Const GameNo As String = "s_GameNo"
        Public Const MatchNo As String = "s_MatchNo"
        Public Const Round As String = "s_Round"
        Public Const ID1 As String = "s_ID1"
        Public Const ID2 As String = "s_ID2"
        Public Const Score1 As String = "s_Score1"
        Public Const Score2 As String = "s_Score2"
        Public Const Score3 As String = "s_Score3"
        Public Const WinID As String = "s_WinID"
        Public Const PlayType As String = "s_PlayType"
        Public Const MDID1 As String = "s_MDID1"
        Public Const MDID2 As String = "s_MDID2"
        Public Const PlayerID1a As String = "s_PlayerID1a"
        Public Const PlayerName1a As String = "s_PlayerName1a"
        Public Const CountryID1a As String = "s_CountryID1a"
        Public Const CountryName1a As String = "s_CountryName1a"
        Public Const CountryCode1a As String = "s_CountryCode1a"
        Public Const PlayerID1b As String = "s_PlayerID1b"
        Public Const PlayerName1b As String = "s_PlayerName1b"
        Public Const CountryID1b As String = "s_CountryID1b"
        Public Const CountryName1b As String = "s_CountryName1b"
        Public Const CountryCode1b As String = "s_CountryCode1b"
        ''' <summary>
        ''' The 2a and 2b groups follow the same pattern even where the typed property is String.
        ''' </summary>
        Public Const PlayerID2a As String = "s_PlayerID2a"
        Public Const PlayerName2a As String = "s_PlayerName2a"
        Public Const CountryID2a As String = "s_CountryID2a"
        Public Const CountryName2a As String = "s_CountryName2a"
        Public Const CountryCode2a As String = "s_CountryCode2a"
        Public Const PlayerID2b As String = "s_PlayerID2b"
        Public Const PlayerName2b As String = "s_PlayerName2b"
        Public Const CountryID2b As String = "s_CountryID2b"
        Public Const CountryName2b As String = "s_CountryName2b"
        Public Const CountryCode2b As String = "s_CountryCode2b"
        Public Const StartDate As String = "s_StartDate"
        Public Const HostCountry As String = "s_HostCountry"
        Public Const HostCity As String = "s_HostCity"
        ''' <summary>
        ''' This is the last of the 39 string-property names. Each must match an s_ property
        ''' declared above.
        ''' </summary>
        Public Const TournamentName As String = "s_TournamentName"

    End Class
#End Region		
	
End Class
