Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Read-only entity over the view V_Rank_SelectTeamMD. Each row holds a ranking date and points,
''' the MDID, each player's id, name, country id and country name, and the skill ratings. Rows are
''' read through LoadAll, optionally narrowed with Where and summarised with Aggregate. The insert,
''' update and delete commands are Nothing.
''' </summary>
Public Class V_Rank_SelectTeamMD
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Builds where conditions on the query of the entity passed to the constructor. Each column
    ''' property caches one parameter; TearOff adds more. WhereClauseReset discards both.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Unlike the cached properties on WhereClause, every read here builds a new WhereParameter
        ''' and registers it on the entity's query. Reading TearOff.Point twice gives two separate
        ''' conditions on Point. This is how one column gets more than one condition.
        ''' </summary>
        Public class TearOffWhereParameter

            ''' <summary>
            ''' The tear-off holds the clause, not the entity, and reaches the query through the
            ''' clause's private _entity field, which a nested class may read in Visual Basic. Every
            ''' property below therefore registers on whichever entity the owning clause was built
            ''' for.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                ' The clause reference is stored once and never replaced. Each property below
                ' looks up the entity's Query again on every read, rather than keeping it here.
                Me._clause = clause
            End Sub

            ''' <summary>
            ''' Nothing here remembers earlier calls. The number of RankDate conditions on the query
            ''' grows by one on every read of this property, whether the read comes directly or
            ''' through the first read of WhereClause.RankDate.
            ''' </summary>
            Public ReadOnly Property RankDate() As WhereParameter
                Get
                    ' The operand starts as Equal; callers change it on the returned object.
                    ' Parameters.RankDate makes a new SQLiteParameter on each call, so no two
                    ' conditions share a parameter object.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.RankDate, Parameters.RankDate, WhereParameter.Operand.Equal)
                    ' The parameter joins the query as soon as it is created, before the caller
                    ' has set its value.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    ' The returned object is the one just added to the query's list, so
                    ' configuring it after it is returned is what gives the condition its value
                    ' and operator. The WhereClause properties cache exactly this return value.
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Same steps as RankDate, but Parameters.Point supplies an Int64 parameter, so the
            ''' value set on this condition should be a whole number.
            ''' </summary>
            Public ReadOnly Property Point() As WhereParameter
                Get
                    ' Worked case: read TearOff.Point twice, set the first to 10 and the second to
                    ' 20, and leave both at Equal. LoadAll joins them with AND, so a row would
                    ' need Point to equal 10 and 20 at once, and no row matches. Change one
                    ' operator to form a range instead.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
                    ' Registration happens here even if the caller throws away the return value. A
                    ' stray read of TearOff.Point leaves an unset condition on the query until the
                    ' where parameters are flushed.
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property MDID() As WhereParameter
                Get
                    ' MDID gets an Int64 parameter like Point; only the column name differs.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MDID, Parameters.MDID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' The columns ending in 1 and those ending in 2 are separate fields, and a condition
            ''' on PlayerID1 never looks at PlayerID2. LoadAll joins conditions with AND, so setting
            ''' the same id on both slots requires it in both, not in either.
            ''' </summary>
            Public ReadOnly Property PlayerID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerName1() As WhereParameter
                Get
                    ' Name columns get DbType.String parameters from Parameters, so the value
                    ' given to this condition should be text rather than a number.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryID1() As WhereParameter
                Get
                    ' CountryID1 has its own Int64 parameter, apart from CountryName1. Filtering
                    ' on one of them puts no constraint on the other.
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
                    ' Mirrors PlayerID1 for the second set of columns; the note there on combining
                    ' the two slots applies here too.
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
                    ' All six skill columns, Speed through Defensive, use Int64 parameters. The
                    ' same Equal-by-default start and the same range technique apply to each of
                    ' them.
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
                    ' This is the last tear-off column. A column added to the view needs a
                    ' property here, a property with a cache field and a reset line in
                    ' WhereClause, the same in the aggregate classes, a getter in Parameters, and
                    ' an entry in all three name classes.
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Assigned only in the constructor and never changed afterwards.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' The first read creates and registers the parameter through TearOff. Later reads return
        ''' that same object, so setting its value or operator again replaces the one condition
        ''' instead of adding a second. Use TearOff for an extra condition on the same column. Every
        ''' column property below follows this pattern.
        ''' </summary>
        Public ReadOnly Property RankDate() As WhereParameter 
            Get
                ' A field that is Nothing means no parameter for this column has been handed out
                ' since the clause was created or last reset. Only then is TearOff consulted, so
                ' repeated reads don't grow the query's list.
                If _RankDate_W Is Nothing Then
                    _RankDate_W = TearOff.RankDate
                End If
                Return _RankDate_W
            End Get
        End Property

        Public ReadOnly Property Point() As WhereParameter 
            Get
                ' After WhereClauseReset sets _Point_W back to Nothing, this branch runs again,
                ' and the next read registers a fresh Point parameter on the now empty list.
                If _Point_W Is Nothing Then
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

        Public ReadOnly Property MDID() As WhereParameter 
            Get
                ' Reading Where.MDID only to inspect it still registers a condition on MDID,
                ' because the first read always goes through TearOff.
                If _MDID_W Is Nothing Then
                    _MDID_W = TearOff.MDID
                End If
                Return _MDID_W
            End Get
        End Property

        Public ReadOnly Property PlayerID1() As WhereParameter 
            Get
                ' A cached PlayerID1 condition and any extra TearOff.PlayerID1 conditions sit in
                ' the query together; this field tracks only the first one.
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
                ' Mixing the two styles works. Where.Speed can carry a lower bound and
                ' TearOff.Speed an upper bound, giving two Speed conditions joined by AND at load
                ' time.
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

        Public ReadOnly Property Defensive() As WhereParameter 
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        ''' <summary>
        ''' Each field holds the parameter its property handed out, or Nothing. Within this class
        ''' only WhereClauseReset sets them back to Nothing; FlushData replaces the whole clause
        ''' instead.
        ''' </summary>
        Private _RankDate_W As WhereParameter = Nothing
        Private _Point_W As WhereParameter = Nothing
        Private _MDID_W As WhereParameter = Nothing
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
        ''' Both halves are needed. Clearing only the cached fields would leave the old parameters
        ''' registered on Query, so they would keep filtering the next load. Flushing only the query
        ''' would keep the cached objects, so Where.RankDate would return a parameter that is no
        ''' longer in the query, and setting its value would change nothing.
        ''' </summary>
        Public Sub WhereClauseReset()

        ' When a column is added, its cache field must be added to this list too, so the list
        ' keeps matching the eighteen fields declared above.
        _RankDate_W = Nothing
        _Point_W = Nothing
        _MDID_W = Nothing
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
            ' The flush acts on the query itself, so it also drops conditions added through
            ' TearOff. No cache field ever held those, and the assignments above can't reach them.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
        ''' <summary>
        ''' The constructor sets this once. The tear-off reaches the query through this field, so a
        ''' clause built with Nothing fails on the first column read.
        ''' </summary>
        Private _entity As BusinessEntity
        ''' <summary>
        ''' The Where property passes Me, so this clause and its tear-off both work on that entity's
        ''' Query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        ''' <summary>
        ''' One tear-off per clause. It keeps no per-column state, so a single instance serves every
        ''' read.
        ''' </summary>
        Private _tearOff As TearOffWhereParameter = Nothing
        ''' <summary>
        ''' Every cached column property calls through here, so the tear-off is created on the first
        ''' column read even if no caller asks for TearOff directly.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffWhereParameter
            Get
                If _tearOff Is Nothing then
                    ' WhereClauseReset leaves this instance in place. Only a new clause, such as
                    ' the one built after FlushData, gets a new tear-off.
                    _tearOff = new TearOffWhereParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property


    End Class
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Same shape as WhereClause, but for aggregate parameters. The named properties cache one
    ''' parameter per column, TearOff adds a new one on every read, and AggregateClauseReset clears
    ''' both.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
        ''' <summary>
        ''' Each read creates a new AggregateParameter for the column and registers it on the
        ''' entity's query at once. Reading a column twice aggregates it twice.
        ''' </summary>
        Public class TearOffAggregateParameter

            ''' <summary>
            ''' Like its where counterpart, this tear-off reaches the query through the clause's
            ''' private _entity field.
            ''' </summary>
            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property RankDate() As AggregateParameter
                Get
                    ' No operand is passed here, unlike the where parameters.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankDate, Parameters.RankDate)
                    ' The entry is on the query's aggregate list before the caller has configured
                    ' the returned object. An aggregate that is read but never configured stays on
                    ' the list until the aggregate parameters are flushed.
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Point() As AggregateParameter
                Get
                    ' Point's aggregate uses the same Int64 parameter type as its where condition,
                    ' taken from Parameters.Point.
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property MDID() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDID, Parameters.MDID)
                    Me._clause._entity.Query.AddAggregateParameter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID1() As AggregateParameter
                Get
                    ' The id, name and second-slot columns are built the same way. Nothing in this
                    ' class restricts which columns may be aggregated.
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
                    ' The skill columns follow the same one-line pattern; only the column name and
                    ' the parameter getter change.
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


            ''' <summary>
            ''' Set once in the constructor and never reassigned.
            ''' </summary>
            Private _clause as AggregateClause
        End Class
#End Region	

        ''' <summary>
        ''' The first read registers through TearOff. Later reads return the same object until
        ''' AggregateClauseReset or FlushData runs. Every column property below follows this
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property RankDate() As AggregateParameter 
            Get
                ' Nothing means no RankDate aggregate has been handed out since this clause was
                ' made or reset. Only then does TearOff register one.
                If _RankDate_W Is Nothing Then
                    _RankDate_W = TearOff.RankDate
                End If
                Return _RankDate_W
            End Get
        End Property

        Public ReadOnly Property Point() As AggregateParameter 
            Get
                ' After AggregateClauseReset this branch runs again, so the next read registers a
                ' new Point aggregate rather than reusing the dropped one.
                If _Point_W Is Nothing Then
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

        Public ReadOnly Property MDID() As AggregateParameter 
            Get
                If _MDID_W Is Nothing Then
                    _MDID_W = TearOff.MDID
                End If
                Return _MDID_W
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
                ' A cached Speed aggregate and extra TearOff.Speed aggregates can exist side by
                ' side; this field tracks only the first.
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

        Public ReadOnly Property Defensive() As AggregateParameter 
            Get
                If _Defensive_W Is Nothing Then
                    _Defensive_W = TearOff.Defensive
                End If
                Return _Defensive_W
            End Get
        End Property

        ''' <summary>
        ''' These fields are separate from the where cache fields of the same names because they
        ''' belong to AggregateClause. Resetting one clause leaves the other clause's fields alone.
        ''' </summary>
        Private _RankDate_W As AggregateParameter = Nothing
        Private _Point_W As AggregateParameter = Nothing
        Private _MDID_W As AggregateParameter = Nothing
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
        ''' Clears the cache and flushes the query together, for the same reason as
        ''' WhereClauseReset. Doing only one leaves the cached objects and the query's aggregate
        ''' list out of step.
        ''' </summary>
        Public Sub AggregateClauseReset()

        ' Keep this list in step with the eighteen fields above whenever columns change.
        _RankDate_W = Nothing
        _Point_W = Nothing
        _MDID_W = Nothing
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
            ' The flush works on the query, so it also removes aggregates added through TearOff
            ' that no field above held.
            Me._entity.Query.FlushAggregateParameters()

        End Sub
	
        ''' <summary>
        ''' Filled from the Aggregate property, which passes Me. Both the tear-off and
        ''' AggregateClauseReset reach Query through this field.
        ''' </summary>
        Private _entity As BusinessEntity
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
        Private _tearOff As TearOffAggregateParameter = Nothing
        ''' <summary>
        ''' Built on first use and kept, even across AggregateClauseReset. Only a new clause after
        ''' FlushData gets a new tear-off.
        ''' </summary>
        Public ReadOnly Property TearOff As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing then
                    _tearOff = new TearOffAggregateParameter(Me)
                End If

                Return _tearOff
            End Get
        End Property

    End Class
#End Region	

    ''' <summary>
    ''' The query source and the mapping name are both the view name. If the view is renamed, change
    ''' both strings.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "V_Rank_SelectTeamMD"
        Me.MappingName = "V_Rank_SelectTeamMD"
    End Sub

    ''' <summary>
    ''' Overridable by subclasses; as written it behaves exactly like MyBase.AddNew.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()

    End Sub
	
    ''' <summary>
    ''' Dropping both clause objects also drops their cached parameters. The next access to Where or
    ''' Aggregate builds a new clause and registers new parameters, so nothing from before the flush
    ''' is handed back.
    ''' </summary>
    Public Overrides Sub FlushData()
        ' A caller still holding the old WhereClause object can keep using it. Its _entity still
        ' points to this entity, so reading its properties after the flush registers parameters on
        ' this entity's query alongside those of the new clause.
        Me._whereClause = nothing
        Me._aggregateClause = nothing		
        MyBase.FlushData()
    End Sub
		
    ''' <summary>
    ''' "AND" is the conjunction placed between the registered where parameters, so every condition
    ''' set through Where must hold for a row to load. The result of Query.Load is returned
    ''' unchanged.
    ''' </summary>
    Public Function LoadAll() As Boolean

    	' By this point every where parameter read since the last reset is on the query, including
    	' any whose value was never set, because reading a column property registers it.
    	Return MyBase.Query.Load("AND")

    End Function
	
	''' <summary>
	''' The typed accessors read and write the current row by column name. RankDate is held as text,
	''' not as a date. Every numeric column maps to Long.
	''' </summary>
	Public Overridable Property RankDate As String
		Get
			' GetString reads the column named by the constant. s_RankDate is the variant that
			' shows a null as String.Empty.
			Return MyBase.GetString(ColumnNames.RankDate)
		End Get
		Set(ByVal Value As String)  
			MyBase.SetString(ColumnNames.RankDate, Value)
		End Set
	End Property      

	Public Overridable Property Point As Long
		Get
			' Point is read as Long through GetLong. For a null-aware text form, use s_Point,
			' which checks IsColumnNull first.
			Return MyBase.GetLong(ColumnNames.Point)
		End Get
		Set(ByVal Value As Long)  
			MyBase.SetLong(ColumnNames.Point, Value)
		End Set
	End Property      

	Public Overridable Property MDID As Long
		Get
			Return MyBase.GetLong(ColumnNames.MDID)
		End Get
		Set(ByVal Value As Long)  
			MyBase.SetLong(ColumnNames.MDID, Value)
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


	#Region "String Properties"

		''' <summary>
		''' The s_ properties show each column as text. A null column reads as String.Empty without
		''' calling the typed getter. The setter turns an empty string into a null. Any other text
		''' goes through SetStringAsString or SetLongAsString, and the typed setter stores the
		''' result.
		''' </summary>
		Public Overridable Property s_RankDate As String
			Get
                If Me.IsColumnNull(ColumnNames.RankDate) Then
					Return String.Empty
                End If
                ' For a text column, a returned String.Empty can mean either a null or an empty
                ' string loaded from the view. The check above catches only the null.
                Return MyBase.GetStringAsString(ColumnNames.RankDate)
			End Get
			Set(ByVal Value As String)
				' Visual Basic treats Nothing as equal to String.Empty in this comparison, so
				' assigning either one stores a null. A text column can't be set to an empty
				' string through this property: the value becomes null and reads back as
				' String.Empty.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.RankDate)
                Else
					' The converted value is assigned through Me.RankDate, so a subclass override
					' of RankDate also sees values written through s_RankDate.
					Me.RankDate = MyBase.SetStringAsString(ColumnNames.RankDate, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Point As String
			Get
                ' Only null counts as empty. A Point of 0 is a value and reads as the text form of
                ' 0, not as String.Empty.
                If Me.IsColumnNull(ColumnNames.Point) Then
					Return String.Empty
                End If
                ' Example: a row with Point 1500 reads back as whatever GetLongAsString returns
                ' for 1500, while a null Point returns String.Empty at the check above.
                Return MyBase.GetLongAsString(ColumnNames.Point)
			End Get
			Set(ByVal Value As String)
				' Example: s_Point = "" or Nothing makes Point null, and s_Point = "1500" goes
				' through SetLongAsString and then Me.Point. Text that isn't a number is left to
				' SetLongAsString; this class adds no check of its own.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Point)
                Else
					' For Long columns, SetLongAsString converts the text before the typed setter
					' stores it.
					Me.Point = MyBase.SetLongAsString(ColumnNames.Point, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_MDID As String
			Get
                If Me.IsColumnNull(ColumnNames.MDID) Then
					Return String.Empty
                End If
                Return MyBase.GetLongAsString(ColumnNames.MDID)
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MDID)
                Else
					Me.MDID = MyBase.SetLongAsString(ColumnNames.MDID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID1 As String
			Get
                If Me.IsColumnNull(ColumnNames.PlayerID1) Then
					Return String.Empty
                End If
                Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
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
                End If
                Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName1)
                Else
					' A value made only of spaces, such as " ", isn't equal to String.Empty. It is
					' stored through SetStringAsString rather than turned into a null.
					Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID1)
                Else
					' For a Long column, a value such as " " also skips the null branch and is
					' handed to SetLongAsString.
					Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName1 As String
			Get
                If Me.IsColumnNull(ColumnNames.CountryName1) Then
					Return String.Empty
                End If
                Return MyBase.GetStringAsString(ColumnNames.CountryName1)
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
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
                End If
                Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.CountryID2)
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
                End If
                Return MyBase.GetStringAsString(ColumnNames.CountryName2)
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName2)
                Else
					Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Speed As String
			Get
                If Me.IsColumnNull(ColumnNames.Speed) Then
					Return String.Empty
                End If
                Return MyBase.GetLongAsString(ColumnNames.Speed)
			End Get
			Set(ByVal Value As String)
				' An empty string clears Speed to null rather than storing 0.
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.Stamina)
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.Serve)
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.Warmup)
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.Consistence)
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.NetShot)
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
                End If
                Return MyBase.GetLongAsString(ColumnNames.Defensive)
			End Get
			Set(ByVal Value As String)
				' This is the last of the s_ properties. Each one matches exactly one entry in
				' StringPropertyNames, and the two must be kept in step.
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
    ''' Created on first access and reused until FlushData sets it back to Nothing.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            ' Built lazily with Me, so each entity has its own clause and its own set of cached
            ' parameters.
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Nothing until Where is first read, and Nothing again after FlushData.
    ''' </summary>
    Private _whereClause As WhereClause = nothing
	#End Region	

	#Region "Aggregate Clause"
	''' <summary>
	''' Created on first access and reused until FlushData sets it back to Nothing.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			' Built like Where. The aggregate clause keeps its own cache, separate from the where
			' clause.
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
			Return _aggregateClause
		End Get
	End Property
	
	Private _aggregateClause As AggregateClause = Nothing
	#End Region	

	''' <summary>
	''' Returns Nothing, so no insert statement is built for the view. Update and delete below do
	''' the same.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
	    Return Nothing
	    
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
	    ' Update is Nothing too, so values changed through the typed or s_ setters get no update
	    ' statement from this class.
	    Return Nothing
		
	End Function
	
	Protected Overrides Function GetDeleteCommand() as IDbCommand
	
		Return Nothing
	
	End Function		

	''' <summary>
	''' Each shared getter returns a new SQLiteParameter named after its column. The DbType must
	''' match the typed property: String for String properties, Int64 for Long properties.
	''' </summary>
	Protected Class Parameters

		''' <summary>
		''' RankDate and the four name columns use DbType.String; the other thirteen getters use
		''' DbType.Int64.
		''' </summary>
		Public Shared ReadOnly Property RankDate As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.RankDate, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Point, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MDID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MDID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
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

		Public Shared ReadOnly Property NetShot As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.NetShot, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Defensive As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Defensive, DbType.Int64)
			End Get
		End Property

	End Class	
	
    ''' <summary>
    ''' These constants must equal the view's column names exactly. The typed properties, the
    ''' parameters and both lookup tables all go through them.
    ''' </summary>
    Public Class ColumnNames
		
		''' <summary>
		''' A column rename here flows to every typed property, s_ property and parameter, because
		''' they all use these constants. ToPropertyName also takes its values from these constants,
		''' so a rename changes what it reports as the property name.
		''' </summary>
		Public Const RankDate As String = "RankDate"
		Public Const Point As String = "Point"
		Public Const MDID As String = "MDID"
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
		''' Builds the lookup on the first call and keeps it for the rest of the process. Keys and
		''' values are the same text because each property has its column's name. A name that isn't
		''' a key, including one in a different case, returns Nothing instead of raising an error.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table stays Nothing until the first call asks for a mapping.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Inside this class the bare name means the ColumnNames constant, so the key and
				' the value here are the same string.
				ht(RankDate) = ColumnNames.RankDate
				ht(Point) = ColumnNames.Point
				ht(MDID) = ColumnNames.MDID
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
			
			' Example: ToPropertyName("Speed") returns "Speed", while ToPropertyName("s_Speed")
			' finds no key and returns Nothing, because the table holds only column names.
			Return CType(ht(columnName), String)
			
		End Function

		''' <summary>
		''' Shared, so one table serves every instance of this entity type. It is separate from the
		''' field of the same name in PropertyNames.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	
	End Class
	
    ''' <summary>
    ''' Names of the typed properties. They are currently the same as the column names.
    ''' </summary>
    Public Class PropertyNames
		
		''' <summary>
		''' ToColumnName maps these to the column names. That mapping is the one place that lets a
		''' property name differ from its column, provided the table there is kept in step.
		''' </summary>
		Public Const RankDate As String = "RankDate"
		Public Const Point As String = "Point"
		Public Const MDID As String = "MDID"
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
		''' The reverse of ColumnNames.ToPropertyName, with its own table keyed by PropertyNames
		''' constants. An unknown or differently cased name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' Same lazy build as ToPropertyName, but on this class's own shared table.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Bare names here mean PropertyNames constants, and the values are ColumnNames
				' constants. If a property and its column ever get different names, update this
				' entry.
				ht(RankDate) = ColumnNames.RankDate
				ht(Point) = ColumnNames.Point
				ht(MDID) = ColumnNames.MDID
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
			
			' Example: ToColumnName(PropertyNames.Defensive) returns "Defensive", while
			' ToColumnName("Defense") returns Nothing.
			Return CType(ht(propertyName), String)
			
		End Function

		''' <summary>
		''' Separate from ColumnNames.ht; each class fills its own table on first use.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	
	End Class
	
    ''' <summary>
    ''' Names of the s_ properties. Each must match its property in the String Properties region,
    ''' including the s_ prefix.
    ''' </summary>
    Public Class StringPropertyNames
		
		''' <summary>
		''' These values carry the s_ prefix, so they are keys in neither lookup table. For example,
		''' ToColumnName(StringPropertyNames.Point) returns Nothing.
		''' </summary>
		Public Const RankDate As String = "s_RankDate"
		Public Const Point As String = "s_Point"
		Public Const MDID As String = "s_MDID"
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
	
End Class
