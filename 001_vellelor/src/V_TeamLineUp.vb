' Maps rows of the SQLite source V_TeamLineUp onto a dOOdads entity, with typed Long and String
' properties for its 23 columns and string-form s_ properties that turn nulls into empty strings
' and back. Queries are built through two nested clause objects that share the entity's Query:
' Where adds equality WhereParameters and Aggregate adds AggregateParameters, and LoadAll then
' calls Load on that Query. Each clause caches one parameter per column, while its TearOff object
' makes a fresh parameter on every read, so the same column can be added more than once. FlushData
' and the two Reset methods clear these caches. The Parameters, ColumnNames and PropertyNames
' classes supply the SQLite parameter types and the name lookups that tie columns to properties,
' and no insert, update or delete command is supplied.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Entity bound to V_TeamLineUp by its constructor. All column data is read and written through the
''' SQLiteEntity base by column name, so the constants in ColumnNames must match the source's column
''' names exactly.
''' </summary>
Public Class V_TeamLineUp
	Inherits SQLiteEntity
		
	#Region "Where Clause"
    ''' <summary>
    ''' Holds the entity it builds conditions for and one cached WhereParameter per column. Reading
    ''' a column property for the first time both creates the parameter and registers it on the
    ''' entity's Query, so merely touching a property adds a condition to the next load.
    ''' </summary>
    Public Class WhereClause

        #Region "TearOff's"
		
		''' <summary>
		''' Uncached counterpart of WhereClause. Every property read creates a new equality
		''' parameter and adds it to the query, so reading TearOff.Speed twice registers two
		''' separate Speed conditions, while reading Where.Speed twice registers one.
		''' </summary>
		Public class TearOffWhereParameter

            ''' <summary>
            ''' Keeps the owning clause so each getter can reach that clause's private _entity
            ''' field, which a nested class is allowed to read, and through it the entity's Query.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
		
	
			Public ReadOnly Property LineUpID() As WhereParameter
				Get
					' Pairs the column name with a fresh Int64 SQLiteParameter from Parameters and
					' sets the comparison to Equal. The caller gets back the same object the query
					' holds, so anything set on it afterwards applies to the registered condition.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID, Parameters.LineUpID, WhereParameter.Operand.Equal)
					' Registration happens inside the getter, so the parameter is already part of
					' the query before the caller has filled it in. A read that is never followed
					' up still leaves a condition behind.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName() As WhereParameter
				Get
					' Same pattern as LineUpID, but Parameters.CountryName is typed DbType.String
					' because this is one of the text columns.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Region() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Region, Parameters.Region, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ExistID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ExistID, Parameters.ExistID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events() As WhereParameter
				Get
					' Events is paired with a String-typed parameter even though most columns here
					' are Int64, matching the String type of the Events property.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1() As WhereParameter
				Get
					' PlayerID1 and PlayerID2 are separate columns, so a condition on one slot
					' says nothing about the other.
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

			Public ReadOnly Property Ranking() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Ranking, Parameters.Ranking, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property Performance() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Performance, Parameters.Performance, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property AVGSkills() As WhereParameter
				Get
					' AVGSkills is compared through an Int64 parameter like the other skill
					' columns, so the equality is on the whole-number value the column is read as.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.AVGSkills, Parameters.AVGSkills, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PointWon() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PointWon, Parameters.PointWon, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TeamRanking() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TeamRanking, Parameters.TeamRanking, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PlayerName2() As WhereParameter
				Get
					' Last tear-off property. Every column in ColumnNames has a matching getter
					' here and in WhereClause, so a new column needs an entry in both places.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference set once in the constructor and never reassigned, so a tear-off
			''' always writes to the query of the clause that created it.
			''' </summary>
			Private _clause as WhereClause
		End Class
		
		''' <summary>
		''' Created on first use and then reused. It holds no parameters of its own, only the clause
		''' reference, so WhereClauseReset has nothing in it to clear.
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
		#End Region	

		''' <summary>
		''' Returns the parameter made on the first read and reuses it afterwards, so repeated reads
		''' edit one LineUpID condition instead of stacking new ones. The cache lasts until
		''' WhereClauseReset, or until FlushData drops the whole clause.
		''' </summary>
		Public ReadOnly Property LineUpID() As WhereParameter 
			Get
				' Nothing here means no LineUpID condition has been registered through this cache
				' since the last reset.
				If _LineUpID_W Is Nothing Then
					_LineUpID_W = TearOff.LineUpID
				End If
				Return _LineUpID_W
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

		Public ReadOnly Property CountryID() As WhereParameter 
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		''' <summary>
		''' Same cache rule as LineUpID: the first read registers a CountryName condition and later
		''' reads return it, whether or not a TearOff read added more CountryName conditions in
		''' between.
		''' </summary>
		Public ReadOnly Property CountryName() As WhereParameter 
			Get
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property Region() As WhereParameter 
			Get
				If _Region_W Is Nothing Then
					_Region_W = TearOff.Region
				End If
				Return _Region_W
			End Get
		End Property

		Public ReadOnly Property ExistID() As WhereParameter 
			Get
				If _ExistID_W Is Nothing Then
					_ExistID_W = TearOff.ExistID
				End If
				Return _ExistID_W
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

		Public ReadOnly Property Ranking() As WhereParameter 
			Get
				If _Ranking_W Is Nothing Then
					_Ranking_W = TearOff.Ranking
				End If
				Return _Ranking_W
			End Get
		End Property

		''' <summary>
		''' The cached Speed parameter and any made through TearOff.Speed are separate objects;
		''' changing one does not change the others.
		''' </summary>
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

		Public ReadOnly Property Defensive() As WhereParameter 
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As WhereParameter 
			Get
				If _Performance_W Is Nothing Then
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
			End Get
		End Property

		Public ReadOnly Property AVGSkills() As WhereParameter 
			Get
				If _AVGSkills_W Is Nothing Then
					_AVGSkills_W = TearOff.AVGSkills
				End If
				Return _AVGSkills_W
			End Get
		End Property

		Public ReadOnly Property PointWon() As WhereParameter 
			Get
				If _PointWon_W Is Nothing Then
					_PointWon_W = TearOff.PointWon
				End If
				Return _PointWon_W
			End Get
		End Property

		Public ReadOnly Property TeamRanking() As WhereParameter 
			Get
				If _TeamRanking_W Is Nothing Then
					_TeamRanking_W = TearOff.TeamRanking
				End If
				Return _TeamRanking_W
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

		''' <summary>
		''' Last cached property. Each one has its own backing field below and a matching line in
		''' WhereClauseReset; a column left out of the reset would keep returning a parameter that
		''' the query no longer holds.
		''' </summary>
		Public ReadOnly Property PlayerName2() As WhereParameter 
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
			End Get
		End Property

		''' <summary>
		''' One slot per column, filled by the matching property on first read. Nothing means that
		''' column has no cached condition.
		''' </summary>
		Private _LineUpID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _CountryID_W As WhereParameter = Nothing
		Private _CountryName_W As WhereParameter = Nothing
		Private _Region_W As WhereParameter = Nothing
		Private _ExistID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _Ranking_W As WhereParameter = Nothing
		Private _Speed_W As WhereParameter = Nothing
		Private _Stamina_W As WhereParameter = Nothing
		Private _Serve_W As WhereParameter = Nothing
		Private _Warmup_W As WhereParameter = Nothing
		Private _Consistence_W As WhereParameter = Nothing
		Private _NetShot_W As WhereParameter = Nothing
		Private _Defensive_W As WhereParameter = Nothing
		Private _Performance_W As WhereParameter = Nothing
		Private _AVGSkills_W As WhereParameter = Nothing
		Private _PointWon_W As WhereParameter = Nothing
		Private _TeamRanking_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing

        ''' <summary>
        ''' Clears every cached parameter and then flushes the where parameters from the entity's
        ''' query, so the caches and the query agree. Flushing only the query would leave the next
        ''' Where.X read returning a parameter the query no longer contains, and that condition
        ''' would silently stop applying.
        ''' </summary>
        Public Sub WhereClauseReset()

            _LineUpID_W = Nothing
            _TournamentID_W = Nothing
            _CountryID_W = Nothing
            _CountryName_W = Nothing
            _Region_W = Nothing
            _ExistID_W = Nothing
            _Events_W = Nothing
            _PlayerID1_W = Nothing
            _PlayerID2_W = Nothing
            _Ranking_W = Nothing
            _Speed_W = Nothing
            _Stamina_W = Nothing
            _Serve_W = Nothing
            _Warmup_W = Nothing
            _Consistence_W = Nothing
            _NetShot_W = Nothing
            _Defensive_W = Nothing
            _Performance_W = Nothing
            _AVGSkills_W = Nothing
            _PointWon_W = Nothing
            _TeamRanking_W = Nothing
            _PlayerName1_W = Nothing
            _PlayerName2_W = Nothing
            ' Flushes the query-side list, which also holds any conditions added through TearOff;
            ' those were never tracked in the caches above.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
		''' <summary>
		''' Takes the entity whose Query receives the parameters; the outer Where property passes
		''' the entity itself here.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Typed as BusinessEntity, so the clause relies only on the base's Query and not on any
		''' V_TeamLineUp member.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	
	#End Region	

	#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates: each column property adds an AggregateParameter to the
    ''' entity's Query on first read and caches it, and TearOff adds a new one on every read. It
    ''' works on a separate list from the where conditions.
    ''' </summary>
    Public Class AggregateClause

        #Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read builds an AggregateParameter from the column name and its typed
		''' SQLiteParameter, with no operand, and adds it to the query. Reading the same property
		''' twice therefore puts the column into the aggregate list twice.
		''' </summary>
		Public class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub
		
	
		Public ReadOnly Property LineUpID() As AggregateParameter
			Get
				' Registered before being returned, so the caller works on the same object the
				' query already holds.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID, Parameters.LineUpID)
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

		Public ReadOnly Property CountryID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID, Parameters.CountryID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter
			Get
				' Text column; the parameter is typed DbType.String, as for Region, Events and
				' both player names.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Region() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Region, Parameters.Region)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ExistID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ExistID, Parameters.ExistID)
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

		Public ReadOnly Property Ranking() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Ranking, Parameters.Ranking)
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

		Public ReadOnly Property Performance() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Performance, Parameters.Performance)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property AVGSkills() As AggregateParameter
			Get
				' Same pattern for AVGSkills, with an Int64 parameter.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.AVGSkills, Parameters.AVGSkills)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PointWon() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PointWon, Parameters.PointWon)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property TeamRanking() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TeamRanking, Parameters.TeamRanking)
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

		Public ReadOnly Property PlayerName2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Set once by the constructor; it is how each tear-off getter reaches the clause's
			''' entity.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		
		''' <summary>
		''' Created on first use and reused. AggregateClauseReset leaves it in place because it
		''' caches nothing.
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
		#End Region	

		''' <summary>
		''' Cached like WhereClause.LineUpID: the first read registers one LineUpID aggregate and
		''' later reads return that same object until AggregateClauseReset.
		''' </summary>
		Public ReadOnly Property LineUpID() As AggregateParameter 
			Get
				' Nothing means no LineUpID aggregate has been registered through this cache since
				' the last reset.
				If _LineUpID_W Is Nothing Then
					_LineUpID_W = TearOff.LineUpID
				End If
				Return _LineUpID_W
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

		Public ReadOnly Property CountryID() As AggregateParameter 
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter 
			Get
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property Region() As AggregateParameter 
			Get
				If _Region_W Is Nothing Then
					_Region_W = TearOff.Region
				End If
				Return _Region_W
			End Get
		End Property

		Public ReadOnly Property ExistID() As AggregateParameter 
			Get
				If _ExistID_W Is Nothing Then
					_ExistID_W = TearOff.ExistID
				End If
				Return _ExistID_W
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

		Public ReadOnly Property Ranking() As AggregateParameter 
			Get
				If _Ranking_W Is Nothing Then
					_Ranking_W = TearOff.Ranking
				End If
				Return _Ranking_W
			End Get
		End Property

		''' <summary>
		''' Same cache rule for Speed; a TearOff.Speed read adds a second Speed aggregate that this
		''' cache does not see.
		''' </summary>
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

		Public ReadOnly Property Defensive() As AggregateParameter 
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As AggregateParameter 
			Get
				If _Performance_W Is Nothing Then
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
			End Get
		End Property

		Public ReadOnly Property AVGSkills() As AggregateParameter 
			Get
				If _AVGSkills_W Is Nothing Then
					_AVGSkills_W = TearOff.AVGSkills
				End If
				Return _AVGSkills_W
			End Get
		End Property

		Public ReadOnly Property PointWon() As AggregateParameter 
			Get
				If _PointWon_W Is Nothing Then
					_PointWon_W = TearOff.PointWon
				End If
				Return _PointWon_W
			End Get
		End Property

		Public ReadOnly Property TeamRanking() As AggregateParameter 
			Get
				If _TeamRanking_W Is Nothing Then
					_TeamRanking_W = TearOff.TeamRanking
				End If
				Return _TeamRanking_W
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

		Public ReadOnly Property PlayerName2() As AggregateParameter 
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
			End Get
		End Property

		''' <summary>
		''' One cached aggregate per column, in the same order as the where caches; Nothing means
		''' not yet registered.
		''' </summary>
		Private _LineUpID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _Region_W As AggregateParameter = Nothing
		Private _ExistID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _Ranking_W As AggregateParameter = Nothing
		Private _Speed_W As AggregateParameter = Nothing
		Private _Stamina_W As AggregateParameter = Nothing
		Private _Serve_W As AggregateParameter = Nothing
		Private _Warmup_W As AggregateParameter = Nothing
		Private _Consistence_W As AggregateParameter = Nothing
		Private _NetShot_W As AggregateParameter = Nothing
		Private _Defensive_W As AggregateParameter = Nothing
		Private _Performance_W As AggregateParameter = Nothing
		Private _AVGSkills_W As AggregateParameter = Nothing
		Private _PointWon_W As AggregateParameter = Nothing
		Private _TeamRanking_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Empties every cached aggregate and then flushes the query's aggregate parameters. Where
        ''' conditions are left in place; WhereClauseReset is the separate call for those.
        ''' </summary>
        Public Sub AggregateClauseReset()

        _LineUpID_W = Nothing
        _TournamentID_W = Nothing
        _CountryID_W = Nothing
        _CountryName_W = Nothing
        _Region_W = Nothing
        _ExistID_W = Nothing
        _Events_W = Nothing
        _PlayerID1_W = Nothing
        _PlayerID2_W = Nothing
        _Ranking_W = Nothing
        _Speed_W = Nothing
        _Stamina_W = Nothing
        _Serve_W = Nothing
        _Warmup_W = Nothing
        _Consistence_W = Nothing
        _NetShot_W = Nothing
        _Defensive_W = Nothing
        _Performance_W = Nothing
        _AVGSkills_W = Nothing
        _PointWon_W = Nothing
        _TeamRanking_W = Nothing
        _PlayerName1_W = Nothing
        _PlayerName2_W = Nothing
        ' Also drops aggregates added through TearOff, since they live only in the query's list.
        Me._entity.Query.FlushAggregateParameters()

        End Sub
	
		''' <summary>
		''' Receives the entity from the outer Aggregate property; the clause never changes which
		''' entity it serves.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		Private _entity As BusinessEntity
    End Class	
	#End Region	

	''' <summary>
	''' Both names are set to V_TeamLineUp here, before any Where, Aggregate or LoadAll call can
	''' reach the base query.
	''' </summary>
	Public Sub New() 
		Me.QuerySource = "V_TeamLineUp"
		Me.MappingName = "V_TeamLineUp"
	End Sub

	'=================================================================
	'  Public Overrides Sub AddNew()
	'=================================================================
	'
	'=================================================================
	Public Overrides Sub AddNew()
		' Adds no column defaults of its own, so a new row starts with whatever the base gives it.
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' Drops both clause objects before the base flush, so the next Where or Aggregate access
	''' builds a new clause with empty caches instead of handing back parameters cached against
	''' earlier query state.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Calls Load on the entity's Query with the conjunction string AND, so every condition
	''' registered through Where or TearOff is joined with AND. Returns whatever Boolean Load
	''' reports.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return MyBase.Query.Load("AND")
				
	End Function

	''' <summary>
	''' Reads and writes the column by its ColumnNames constant through the base's Long accessors.
	''' The s_LineUpID setter also stores through this property, so an override here applies to both
	''' paths.
	''' </summary>
	Public Overridable Property LineUpID As Long
		Get
			Return MyBase.GetLong(ColumnNames.LineUpID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.LineUpID, Value)
		End Set
	End Property

	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property

	Public Overridable Property CountryID As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.CountryID, Value)
		End Set
	End Property

	''' <summary>
	''' String column, read and written through the base's String accessors; s_CountryName stores
	''' through this setter too.
	''' </summary>
	Public Overridable Property CountryName As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryName, Value)
		End Set
	End Property

	Public Overridable Property Region As String
		Get
			Return MyBase.GetString(ColumnNames.Region)
		End Get
		Set
			MyBase.SetString(ColumnNames.Region, Value)
		End Set
	End Property

	Public Overridable Property ExistID As Long
		Get
			Return MyBase.GetLong(ColumnNames.ExistID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.ExistID, Value)
		End Set
	End Property

	''' <summary>
	''' Events is held as a String, not a Long, in line with its DbType.String parameter.
	''' </summary>
	Public Overridable Property Events As String
		Get
			Return MyBase.GetString(ColumnNames.Events)
		End Get
		Set
			MyBase.SetString(ColumnNames.Events, Value)
		End Set
	End Property

	''' <summary>
	''' Long accessor for the first player slot; PlayerID2 below is independent of it.
	''' </summary>
	Public Overridable Property PlayerID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1)
		End Get
		Set
			MyBase.SetLong(ColumnNames.PlayerID1, Value)
		End Set
	End Property

	Public Overridable Property PlayerID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2)
		End Get
		Set
			MyBase.SetLong(ColumnNames.PlayerID2, Value)
		End Set
	End Property

	Public Overridable Property Ranking As Long
		Get
			Return MyBase.GetLong(ColumnNames.Ranking)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Ranking, Value)
		End Set
	End Property

	''' <summary>
	''' Like every skill column here, Speed is read as a Long, so whatever the column holds comes
	''' back as a whole number.
	''' </summary>
	Public Overridable Property Speed As Long
		Get
			Return MyBase.GetLong(ColumnNames.Speed)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Speed, Value)
		End Set
	End Property

	Public Overridable Property Stamina As Long
		Get
			Return MyBase.GetLong(ColumnNames.Stamina)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Stamina, Value)
		End Set
	End Property

	Public Overridable Property Serve As Long
		Get
			Return MyBase.GetLong(ColumnNames.Serve)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Serve, Value)
		End Set
	End Property

	Public Overridable Property Warmup As Long
		Get
			Return MyBase.GetLong(ColumnNames.Warmup)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Warmup, Value)
		End Set
	End Property

	Public Overridable Property Consistence As Long
		Get
			Return MyBase.GetLong(ColumnNames.Consistence)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Consistence, Value)
		End Set
	End Property

	Public Overridable Property NetShot As Long
		Get
			Return MyBase.GetLong(ColumnNames.NetShot)
		End Get
		Set
			MyBase.SetLong(ColumnNames.NetShot, Value)
		End Set
	End Property

	Public Overridable Property Defensive As Long
		Get
			Return MyBase.GetLong(ColumnNames.Defensive)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Defensive, Value)
		End Set
	End Property

	Public Overridable Property Performance As Long
		Get
			Return MyBase.GetLong(ColumnNames.Performance)
		End Get
		Set
			MyBase.SetLong(ColumnNames.Performance, Value)
		End Set
	End Property

	''' <summary>
	''' AVGSkills is also read and written as a Long.
	''' </summary>
	Public Overridable Property AVGSkills As Long
		Get
			Return MyBase.GetLong(ColumnNames.AVGSkills)
		End Get
		Set
			MyBase.SetLong(ColumnNames.AVGSkills, Value)
		End Set
	End Property

	Public Overridable Property PointWon As Long
		Get
			Return MyBase.GetLong(ColumnNames.PointWon)
		End Get
		Set
			MyBase.SetLong(ColumnNames.PointWon, Value)
		End Set
	End Property

	Public Overridable Property TeamRanking As Long
		Get
			Return MyBase.GetLong(ColumnNames.TeamRanking)
		End Get
		Set
			MyBase.SetLong(ColumnNames.TeamRanking, Value)
		End Set
	End Property

	''' <summary>
	''' String column; s_PlayerName1 is the null-aware text view of it.
	''' </summary>
	Public Overridable Property PlayerName1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1)
		End Get
		Set
			MyBase.SetString(ColumnNames.PlayerName1, Value)
		End Set
	End Property

	Public Overridable Property PlayerName2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2)
		End Get
		Set
			MyBase.SetString(ColumnNames.PlayerName2, Value)
		End Set
	End Property


	''' <summary>
	''' Text view of LineUpID for binding and text input. A null column reads as an empty string,
	''' and an empty string writes a null, so a null LineUpID and an empty text box map onto each
	''' other.
	''' </summary>
	Public Overridable Property s_LineUpID As String
		Get
			' Checked first, so the base's Long-to-text conversion is never asked to format a null
			' value.
			If Me.IsColumnNull(ColumnNames.LineUpID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.LineUpID)
		End Get
		Set
			' Value set to Nothing also takes this branch, because VB string comparison treats
			' Nothing and String.Empty as equal.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.LineUpID)
			Else
				' The base turns the text into a value, and that result is stored through the
				' typed LineUpID setter rather than written here directly, so any override of
				' LineUpID still runs.
				Me.LineUpID = MyBase.SetLongAsString(ColumnNames.LineUpID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TournamentID)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.CountryID)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID)
			Else
				Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' For a text column the mapping is one-way for empty values: setting an empty string stores
	''' null rather than a zero-length name, and both read back as an empty string. Use CountryName
	''' to store an actual empty string.
	''' </summary>
	Public Overridable Property s_CountryName As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.CountryName)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName)
			Else
				' Goes through the CountryName setter, so an override of that property sees values
				' written here as well.
				Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Region As String
		Get
			If Me.IsColumnNull(ColumnNames.Region) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Region)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Region)
			Else
				Me.Region = MyBase.SetStringAsString(ColumnNames.Region, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null-to-empty rule as s_LineUpID, applied to ExistID.
	''' </summary>
	Public Overridable Property s_ExistID As String
		Get
			If Me.IsColumnNull(ColumnNames.ExistID) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.ExistID)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ExistID)
			Else
				Me.ExistID = MyBase.SetLongAsString(ColumnNames.ExistID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Events is a String column, so this uses the String conversions, and an empty value is stored
	''' as null.
	''' </summary>
	Public Overridable Property s_Events As String
		Get
			If Me.IsColumnNull(ColumnNames.Events) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.Events)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Events)
			Else
				Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of PlayerID1; a slot with no player, stored as null, reads as an empty string.
	''' </summary>
	Public Overridable Property s_PlayerID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				Me.PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, Value)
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
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Ranking As String
		Get
			If Me.IsColumnNull(ColumnNames.Ranking) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.Ranking)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Ranking)
			Else
				Me.Ranking = MyBase.SetLongAsString(ColumnNames.Ranking, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Reads a null Speed as an empty string and stores an empty string as null, so zero and null
	''' stay distinct: zero reads back as whatever text GetLongAsString gives for 0.
	''' </summary>
	Public Overridable Property s_Speed As String
		Get
			If Me.IsColumnNull(ColumnNames.Speed) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.Speed)
		End Get
		Set
			If String.Empty = Value Then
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
		Set
			If String.Empty = Value Then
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
		Set
			If String.Empty = Value Then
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
		Set
			If String.Empty = Value Then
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
		Set
			If String.Empty = Value Then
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
		Set
			If String.Empty = Value Then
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
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Defensive)
			Else
				Me.Defensive = MyBase.SetLongAsString(ColumnNames.Defensive, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Performance As String
		Get
			If Me.IsColumnNull(ColumnNames.Performance) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.Performance)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Performance)
			Else
				Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null handling for AVGSkills, stored through the typed AVGSkills setter.
	''' </summary>
	Public Overridable Property s_AVGSkills As String
		Get
			If Me.IsColumnNull(ColumnNames.AVGSkills) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.AVGSkills)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.AVGSkills)
			Else
				Me.AVGSkills = MyBase.SetLongAsString(ColumnNames.AVGSkills, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PointWon As String
		Get
			If Me.IsColumnNull(ColumnNames.PointWon) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.PointWon)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PointWon)
			Else
				Me.PointWon = MyBase.SetLongAsString(ColumnNames.PointWon, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TeamRanking As String
		Get
			If Me.IsColumnNull(ColumnNames.TeamRanking) Then
				Return String.Empty
			End If
			Return MyBase.GetLongAsString(ColumnNames.TeamRanking)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TeamRanking)
			Else
				Me.TeamRanking = MyBase.SetLongAsString(ColumnNames.TeamRanking, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Text view of PlayerName1. Setting an empty string nulls the column rather than storing an
	''' empty name.
	''' </summary>
	Public Overridable Property s_PlayerName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1)
			Else
				Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Last string view; each typed property has exactly one s_ counterpart, named in
	''' StringPropertyNames.
	''' </summary>
	Public Overridable Property s_PlayerName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2) Then
				Return String.Empty
			End If
			Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
		End Get
		Set
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2)
			Else
				Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, Value)
			End If
		End Set
	End Property


	'=================================================================
	'	Where Clause
	'=================================================================
	Private _whereClause As WhereClause = nothing
	''' <summary>
	''' Created on first access with this entity and kept until FlushData. Every condition added
	''' through it lands on this entity's Query.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			' Lazy creation means an entity that never filters allocates no clause or caches.
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
			
			Return _whereClause
		End Get
	End Property
	
	'=================================================================
	'  	Aggregate Clause
	'=================================================================
	Private _aggregateClause As AggregateClause = nothing
	''' <summary>
	''' Same lifetime as Where: built on first access and dropped by FlushData, so aggregate caches
	''' never outlive a flush.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
			
			Return _aggregateClause
		End Get
	End Property
	
	
	
    ''' <summary>
    ''' Returns Nothing, so this entity hands the base no insert command.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' Returns Nothing; no update command is built for this entity.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
	End Function
	
	''' <summary>
	''' Returns Nothing; no delete command is built for this entity.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function
	
    ''' <summary>
    ''' Each property builds a new SQLiteParameter named after its column, typed Int64 for the Long
    ''' columns and String for the text ones. A new object per call means no two where or aggregate
    ''' entries share a parameter instance.
    ''' </summary>
    Protected Class Parameters   
          
		Public Shared ReadOnly Property LineUpID As SQLiteParameter
			Get
				' Named by the column constant, so the parameter name and the column name always
				' match.
				Return New SQLiteParameter(ColumnNames.LineUpID, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property CountryName As SQLiteParameter
			Get
				' String type because CountryName is read and written as text.
				Return New SQLiteParameter(ColumnNames.CountryName, DbType.String)
			End Get
		End Property
			
		Public Shared ReadOnly Property Region As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Region, DbType.String)
			End Get
		End Property
			
		Public Shared ReadOnly Property ExistID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ExistID, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property
			
		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property Ranking As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Ranking, DbType.Int64)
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
			
		Public Shared ReadOnly Property Performance As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Performance, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property AVGSkills As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.AVGSkills, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property PointWon As SQLiteParameter
			Get
				' Int64, matching the Long type of the PointWon property.
				Return New SQLiteParameter(ColumnNames.PointWon, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property TeamRanking As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TeamRanking, DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
			End Get
		End Property
			
		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				' Last parameter; the DbType chosen for each column here must agree with the Get
				' and Set accessor its property uses.
				Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
			End Get
		End Property
			
	End Class
	
	''' <summary>
	''' Column names as constants. Every typed property, parameter and clause refers to these, so a
	''' renamed column is changed in one place.
	''' </summary>
	Public class ColumnNames
		
		Public Const LineUpID As String = "LineUpID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const Region As String = "Region"
		Public Const ExistID As String = "ExistID"
		Public Const Events As String = "Events"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Ranking As String = "Ranking"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const NetShot As String = "NetShot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const AVGSkills As String = "AVGSkills"
		Public Const PointWon As String = "PointWon"
		Public Const TeamRanking As String = "TeamRanking"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const PlayerName2 As String = "PlayerName2"
	
		''' <summary>
		''' Lookup table built on the first ToPropertyName call and then kept. It is Shared, so all
		''' instances use one table.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
		
		''' <summary>
		''' Maps a column name to its property name, e.g. "Speed" gives "Speed". A name not in the
		''' table returns Nothing, since a Hashtable yields Nothing for a missing key, and the
		''' default Hashtable compares strings case-sensitively, so "speed" also gives Nothing.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String
		
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(LineUpID) = V_TeamLineUp.PropertyNames.LineUpID
				ht(TournamentID) = V_TeamLineUp.PropertyNames.TournamentID
				ht(CountryID) = V_TeamLineUp.PropertyNames.CountryID
				ht(CountryName) = V_TeamLineUp.PropertyNames.CountryName
				ht(Region) = V_TeamLineUp.PropertyNames.Region
				ht(ExistID) = V_TeamLineUp.PropertyNames.ExistID
				ht(Events) = V_TeamLineUp.PropertyNames.Events
				ht(PlayerID1) = V_TeamLineUp.PropertyNames.PlayerID1
				ht(PlayerID2) = V_TeamLineUp.PropertyNames.PlayerID2
				' Keyed on the qualified constant, which holds the same value as the short form
				' used on the other lines.
				ht(V_TeamLineUp.ColumnNames.Ranking) = V_TeamLineUp.PropertyNames.Ranking
				ht(Speed) = V_TeamLineUp.PropertyNames.Speed
				ht(Stamina) = V_TeamLineUp.PropertyNames.Stamina
				ht(Serve) = V_TeamLineUp.PropertyNames.Serve
				ht(Warmup) = V_TeamLineUp.PropertyNames.Warmup
				ht(Consistence) = V_TeamLineUp.PropertyNames.Consistence
				ht(NetShot) = V_TeamLineUp.PropertyNames.NetShot
				ht(Defensive) = V_TeamLineUp.PropertyNames.Defensive
				ht(Performance) = V_TeamLineUp.PropertyNames.Performance
				ht(AVGSkills) = V_TeamLineUp.PropertyNames.AVGSkills
				ht(PointWon) = V_TeamLineUp.PropertyNames.PointWon
				ht(TeamRanking) = V_TeamLineUp.PropertyNames.TeamRanking
				ht(PlayerName1) = V_TeamLineUp.PropertyNames.PlayerName1
				ht(PlayerName2) = V_TeamLineUp.PropertyNames.PlayerName2

			End If
			
			' CType of a missing entry gives Nothing rather than throwing, so callers must check
			' the result.
			Return CType(ht(columnName), String)
			
		End Function
		
	End Class

	''' <summary>
	''' Property names as constants. Here every property name equals its column name, so
	''' ToColumnName and ColumnNames.ToPropertyName undo each other; e.g. "Ranking" maps to
	''' "Ranking" both ways.
	''' </summary>
	Public class PropertyNames
		
		Public Const LineUpID As String = "LineUpID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const Region As String = "Region"
		Public Const ExistID As String = "ExistID"
		Public Const Events As String = "Events"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Ranking As String = "Ranking"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const NetShot As String = "NetShot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const AVGSkills As String = "AVGSkills"
		Public Const PointWon As String = "PointWon"
		Public Const TeamRanking As String = "TeamRanking"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const PlayerName2 As String = "PlayerName2"

		''' <summary>
		''' Separate Shared table from the one in ColumnNames, also built on first use and kept.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
		
		''' <summary>
		''' Maps a property name to its column name. Unknown or differently cased names return
		''' Nothing, as in ToPropertyName.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String
		
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(LineUpID) = V_TeamLineUp.ColumnNames.LineUpID
				ht(TournamentID) = V_TeamLineUp.ColumnNames.TournamentID
				ht(CountryID) = V_TeamLineUp.ColumnNames.CountryID
				ht(CountryName) = V_TeamLineUp.ColumnNames.CountryName
				ht(Region) = V_TeamLineUp.ColumnNames.Region
				ht(ExistID) = V_TeamLineUp.ColumnNames.ExistID
				ht(Events) = V_TeamLineUp.ColumnNames.Events
				ht(PlayerID1) = V_TeamLineUp.ColumnNames.PlayerID1
				ht(PlayerID2) = V_TeamLineUp.ColumnNames.PlayerID2
				ht(V_TeamLineUp.PropertyNames.Ranking) = V_TeamLineUp.ColumnNames.Ranking
				ht(Speed) = V_TeamLineUp.ColumnNames.Speed
				ht(Stamina) = V_TeamLineUp.ColumnNames.Stamina
				ht(Serve) = V_TeamLineUp.ColumnNames.Serve
				ht(Warmup) = V_TeamLineUp.ColumnNames.Warmup
				ht(Consistence) = V_TeamLineUp.ColumnNames.Consistence
				ht(NetShot) = V_TeamLineUp.ColumnNames.NetShot
				ht(Defensive) = V_TeamLineUp.ColumnNames.Defensive
				ht(Performance) = V_TeamLineUp.ColumnNames.Performance
				ht(AVGSkills) = V_TeamLineUp.ColumnNames.AVGSkills
				ht(PointWon) = V_TeamLineUp.ColumnNames.PointWon
				ht(TeamRanking) = V_TeamLineUp.ColumnNames.TeamRanking
				ht(PlayerName1) = V_TeamLineUp.ColumnNames.PlayerName1
				ht(PlayerName2) = V_TeamLineUp.ColumnNames.PlayerName2

			End If
			
			Return CType(ht(propertyName), String)
			
		End Function
		
	End Class
	
	''' <summary>
	''' Names of the s_ text properties, each being the property name with s_ in front, for code
	''' that refers to those properties by name.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const LineUpID As String = "s_LineUpID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const CountryID As String = "s_CountryID"
		Public Const CountryName As String = "s_CountryName"
		Public Const Region As String = "s_Region"
		Public Const ExistID As String = "s_ExistID"
		Public Const Events As String = "s_Events"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const Ranking As String = "s_Ranking"
		Public Const Speed As String = "s_Speed"
		Public Const Stamina As String = "s_Stamina"
		Public Const Serve As String = "s_Serve"
		Public Const Warmup As String = "s_Warmup"
		Public Const Consistence As String = "s_Consistence"
		Public Const NetShot As String = "s_NetShot"
		Public Const Defensive As String = "s_Defensive"
		Public Const Performance As String = "s_Performance"
		Public Const AVGSkills As String = "s_AVGSkills"
		Public Const PointWon As String = "s_PointWon"
		Public Const TeamRanking As String = "s_TeamRanking"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const PlayerName2 As String = "s_PlayerName2"

	End Class
	
End Class
