' Maps the SQLite table MD onto a dOOdads business entity. Typed and string properties read and
' write the current row's columns, and nested clause classes add filter and aggregate parameters
' to the entity's Query. The overridden command builders supply the parameterized INSERT, UPDATE
' and DELETE statements the base class uses when saving changes. Column names, property names and
' parameter templates live in nested classes, so every part refers to the same fourteen columns.
' Typical use: set Where members or call LoadByPrimaryKey, load through Query.Load, then read or
' change properties; FlushData discards the cached clause objects so later filters start fresh.
Imports MyGeneration.dOOdads

Imports Finisar.SQLite


''' <summary>
''' Inherits SQLiteEntity, whose members (Query, GetLong, SetLong, IsColumnNull, SetColumnNull and
''' the string helpers) hold the row data and run the queries this class configures; being
''' MustInherit, it is used through a subclass.
''' </summary>
Public MustInherit Class _MD
	Inherits SQLiteEntity

    Public Sub New() 

		' QuerySource is the table read when loading and MappingName the table the entity maps to;
		' both are MD, so loads and saves target the same table.
		Me.QuerySource = "MD"
		Me.MappingName = "MD"

	End Sub

	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	Public Overrides Sub FlushData()
		' Both clause objects are dropped before the base flush, so the next Where or Aggregate
		' access builds a new clause with empty caches; otherwise cached parameter objects from
		' before the flush would be handed back.
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
		
    Public Overrides Function GetAutoKeyColumns() as String
	    Return "MDID"
	End Function

#Region "Where Clause"
    ''' <summary>
    ''' Keeps one cached WhereParameter per column for the entity it was given; each parameter is
    ''' registered on that entity's Query the first time it is requested through the matching
    ''' property.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' The tear-off helper is created once per clause on first use and shared by all the cached
		''' properties below.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		#Region "TearOff's"
		''' <summary>
		''' Unlike the cached properties of WhereClause, every read of a property here builds a new
		''' WhereParameter and adds it to the query. Reading TearOff.Speed twice yields two separate
		''' conditions on Speed, which is how a range such as Speed above 5 and below 10 can be
		''' expressed, but a stray read also adds a stray condition.
		''' </summary>
		Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property MDID() As WhereParameter
				Get
					' ColumnNames supplies the column to test and Parameters a fresh typed
					' SQLiteParameter for its value; the pair is attached to the entity's query
					' before being returned for the caller to fill in.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MDID, Parameters.MDID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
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

			Public ReadOnly Property Control() As WhereParameter
				Get
					' Control is the one column whose parameter is typed DbType.String; every
					' other column here uses Int64.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MixCountry() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MixCountry, Parameters.MixCountry)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Speed() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Speed, Parameters.Speed)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Stamina() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Stamina, Parameters.Stamina)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Serve() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Serve, Parameters.Serve)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Warmup() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Warmup, Parameters.Warmup)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Consistence() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Consistence, Parameters.Consistence)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Netshot() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Netshot, Parameters.Netshot)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Defensive() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Performance() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Performance, Parameters.Performance)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property EndParthner() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.EndParthner, Parameters.EndParthner)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference used to reach the owning clause's entity and, through it, the Query
			''' that receives each new parameter.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' The first access delegates to TearOff, which registers the parameter; later accesses
		''' return the same object. Setting Where.MDID.Value to 1 and then to 2 therefore leaves one
		''' condition holding 2 rather than two conditions.
		''' </summary>
		Public ReadOnly Property MDID() As WhereParameter 
			Get
				If _MDID_W Is Nothing Then
					_MDID_W = TearOff.MDID
				End If
				Return _MDID_W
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

		Public ReadOnly Property Control() As WhereParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		''' <summary>
		''' Same caching as MDID: one registered parameter per clause until WhereClauseReset.
		''' </summary>
		Public ReadOnly Property MixCountry() As WhereParameter 
			Get
				If _MixCountry_W Is Nothing Then
					_MixCountry_W = TearOff.MixCountry
				End If
				Return _MixCountry_W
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

		Public ReadOnly Property Netshot() As WhereParameter 
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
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

		Public ReadOnly Property EndParthner() As WhereParameter 
			Get
				If _EndParthner_W Is Nothing Then
					_EndParthner_W = TearOff.EndParthner
				End If
				Return _EndParthner_W
			End Get
		End Property

		''' <summary>
		''' Per-column caches, Nothing until first access; WhereClauseReset returns all fourteen to
		''' Nothing.
		''' </summary>
		Private _MDID_W As WhereParameter = Nothing
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _Control_W As WhereParameter = Nothing
		Private _MixCountry_W As WhereParameter = Nothing
		Private _Speed_W As WhereParameter = Nothing
		Private _Stamina_W As WhereParameter = Nothing
		Private _Serve_W As WhereParameter = Nothing
		Private _Warmup_W As WhereParameter = Nothing
		Private _Consistence_W As WhereParameter = Nothing
		Private _Netshot_W As WhereParameter = Nothing
		Private _Defensive_W As WhereParameter = Nothing
		Private _Performance_W As WhereParameter = Nothing
		Private _EndParthner_W As WhereParameter = Nothing

		''' <summary>
		''' Clears the caches and the query's where parameters together. Clearing only the caches
		''' would leave old conditions on the query. Clearing only the query would let cached
		''' properties hand back parameters no longer attached to it, so values set on them would
		''' not filter anything.
		''' </summary>
		Public Sub WhereClauseReset()

		_MDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerID2_W = Nothing
		_Control_W = Nothing
		_MixCountry_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_EndParthner_W = Nothing
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives every parameter this clause and its tear-off create.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

	''' <summary>
	''' Built on first access and kept until FlushData clears it, so all Where reads between flushes
	''' share one set of cached parameters.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property
	
	Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregate parameters, with the same per-column cache, tear-off and
    ''' reset pattern, except that each parameter is added to the query through
    ''' AddAggregateParameter.
    ''' </summary>
    Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read creates and registers another AggregateParameter, so reading the same column
		''' twice here puts two aggregate entries over that column on the query.
		''' </summary>
		Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
			Public ReadOnly Property MDID() As AggregateParameter
				Get
					' Pairs the column name with a fresh typed parameter and appends it to the
					' query's aggregate list before handing it back.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDID, Parameters.MDID)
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

			Public ReadOnly Property Control() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MixCountry() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MixCountry, Parameters.MixCountry)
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

			Public ReadOnly Property Netshot() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Netshot, Parameters.Netshot)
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

			Public ReadOnly Property EndParthner() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.EndParthner, Parameters.EndParthner)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference to the owning aggregate clause, used to reach its entity's Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' Returns the same AggregateParameter on every read until AggregateClauseReset, so
		''' configuring Aggregate.MDID across several statements adjusts one entry instead of adding
		''' new ones.
		''' </summary>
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

		Public ReadOnly Property PlayerID2() As AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property Control() As AggregateParameter 
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		Public ReadOnly Property MixCountry() As AggregateParameter 
			Get
				If _MixCountry_W Is Nothing Then
					_MixCountry_W = TearOff.MixCountry
				End If
				Return _MixCountry_W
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

		Public ReadOnly Property Netshot() As AggregateParameter 
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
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

		Public ReadOnly Property EndParthner() As AggregateParameter 
			Get
				If _EndParthner_W Is Nothing Then
					_EndParthner_W = TearOff.EndParthner
				End If
				Return _EndParthner_W
			End Get
		End Property

		''' <summary>
		''' Aggregate caches, Nothing until first access and reset together by AggregateClauseReset.
		''' </summary>
		Private _MDID_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _Control_W As AggregateParameter = Nothing
		Private _MixCountry_W As AggregateParameter = Nothing
		Private _Speed_W As AggregateParameter = Nothing
		Private _Stamina_W As AggregateParameter = Nothing
		Private _Serve_W As AggregateParameter = Nothing
		Private _Warmup_W As AggregateParameter = Nothing
		Private _Consistence_W As AggregateParameter = Nothing
		Private _Netshot_W As AggregateParameter = Nothing
		Private _Defensive_W As AggregateParameter = Nothing
		Private _Performance_W As AggregateParameter = Nothing
		Private _EndParthner_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the caches and the query's aggregate list together, for the same reason as
		''' WhereClauseReset: no cached parameter survives detached from the query, and no old entry
		''' stays on it.
		''' </summary>
		Public Sub AggregateClauseReset()

		_MDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerID2_W = Nothing
		_Control_W = Nothing
		_MixCountry_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_EndParthner_W = Nothing
				Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query collects the aggregate parameters built by this clause.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

	''' <summary>
	''' Lazily created and cached like Where; FlushData sets the field back to Nothing, so the next
	''' read starts with empty caches.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
	
			Return _aggregateClause
		End Get
	End Property
	
	Private _aggregateClause As AggregateClause = Nothing
#End Region	

	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "INSERT INTO [MD]([PlayerID1],[PlayerID2],[Control],[MixCountry],[Speed],[Stamina],[Serve],[Warmup],[Consistence],[Netshot],[Defensive],[Performance],[EndParthner])VALUES(@PlayerID1,@PlayerID2,@Control,@MixCountry,@Speed,@Stamina,@Serve,@Warmup,@Consistence,@Netshot,@Defensive,@Performance,@EndParthner)"
	
		CreateParameters(cmd)		
	
		Return cmd
	
	End Function
	
	''' <summary>
	''' Writes every non-key column and matches the row by MDID. Each parameter reads the Current
	''' row version, so the WHERE compares against the row's current MDID; changing MDID on a loaded
	''' row makes the update target the row with the new id.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		' The parameter names in this text must match those created in CreateParameters, or a
		' placeholder would have no value bound to it.
		cmd.CommandText = "UPDATE [MD] SET [PlayerID1]=@PlayerID1,[PlayerID2]=@PlayerID2,[Control]=@Control,[MixCountry]=@MixCountry,[Speed]=@Speed,[Stamina]=@Stamina,[Serve]=@Serve,[Warmup]=@Warmup,[Consistence]=@Consistence,[Netshot]=@Netshot,[Defensive]=@Defensive,[Performance]=@Performance,[EndParthner]=@EndParthner WHERE [MDID]=@MDID"
	
		CreateParameters(cmd)		
	
		Return cmd
	
	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Dim cmd As SQLiteCommand = New SQLiteCommand
		cmd.CommandType = CommandType.Text
		cmd.CommandText = "DELETE FROM [MD]  WHERE [MDID]=@MDID"
		
		Dim p As SQLiteParameter
		' Parameters.MDID returns a new instance on each read, so this command's parameter is not
		' shared with any other command.
		p = cmd.Parameters.Add(Parameters.MDID)
		' SourceColumn ties the parameter to the MDID column of the entity's table, so its value
		' is taken from the row being processed when the command runs.
		p.SourceColumn = ColumnNames.MDID
		p.SourceVersion = DataRowVersion.Current
	
		Return cmd
	
	End Function
	
	''' <summary>
	''' Adds one parameter per column, fourteen in all, each bound to its column by SourceColumn and
	''' read from the Current row version. Insert and update share it, so both stay in step with the
	''' column list. Adding a column means updating this method, both command texts, Parameters,
	''' ColumnNames, PropertyNames and both property regions.
	''' </summary>
	Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
	
		Dim p As SQLiteParameter
		p = cmd.Parameters.Add(Parameters.MDID)
		p.SourceColumn = ColumnNames.MDID
		' Current means the row's present, edited value is sent, not the value it had when loaded.
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.PlayerID1)
		p.SourceColumn = ColumnNames.PlayerID1
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.PlayerID2)
		p.SourceColumn = ColumnNames.PlayerID2
		p.SourceVersion = DataRowVersion.Current

		' The only string-typed parameter; the rest are Int64.
		p = cmd.Parameters.Add(Parameters.Control)
		p.SourceColumn = ColumnNames.Control
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.MixCountry)
		p.SourceColumn = ColumnNames.MixCountry
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Speed)
		p.SourceColumn = ColumnNames.Speed
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Stamina)
		p.SourceColumn = ColumnNames.Stamina
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Serve)
		p.SourceColumn = ColumnNames.Serve
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Warmup)
		p.SourceColumn = ColumnNames.Warmup
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Consistence)
		p.SourceColumn = ColumnNames.Consistence
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Netshot)
		p.SourceColumn = ColumnNames.Netshot
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Defensive)
		p.SourceColumn = ColumnNames.Defensive
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.Performance)
		p.SourceColumn = ColumnNames.Performance
		p.SourceVersion = DataRowVersion.Current

		p = cmd.Parameters.Add(Parameters.EndParthner)
		p.SourceColumn = ColumnNames.EndParthner
		p.SourceVersion = DataRowVersion.Current

	End Sub
	
	''' <summary>
	''' Runs Query.Load without touching any where parameters, so conditions already registered
	''' through Where still apply. Where.WhereClauseReset clears them if every row is wanted.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return Me.Query.Load()

	End Function
		
	''' <summary>
	''' Sets the cached MDID where parameter and loads. Because the cached parameter is reused,
	''' calling this with 3 and then with 8 loads by 8 instead of adding a second MDID condition.
	''' Other where conditions already on Query still apply, and the Boolean comes straight from
	''' Query.Load.
	''' </summary>
	Public Overridable Function LoadByPrimaryKey(ByVal MDID As Int64) As Boolean

		Me.Where.MDID.Value = MDID

		Return Me.Query.Load()

	End Function

	#Region "Parameters"
	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, so commands and where or aggregate
	''' parameters never share a parameter object. The name carries the @ prefix used in the command
	''' texts, and the DbType matches the column's property type.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property MDID As SQLiteParameter
			Get
				Return New SQLiteParameter("@MDID", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter("@PlayerID1", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter("@PlayerID2", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Control As SQLiteParameter
			Get
				' DbType.String matches the String-typed Control property; every other template
				' here is Int64.
				Return New SQLiteParameter("@Control", DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property MixCountry As SQLiteParameter
			Get
				Return New SQLiteParameter("@MixCountry", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Speed As SQLiteParameter
			Get
				Return New SQLiteParameter("@Speed", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Stamina As SQLiteParameter
			Get
				Return New SQLiteParameter("@Stamina", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Serve As SQLiteParameter
			Get
				Return New SQLiteParameter("@Serve", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Warmup As SQLiteParameter
			Get
				Return New SQLiteParameter("@Warmup", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Consistence As SQLiteParameter
			Get
				Return New SQLiteParameter("@Consistence", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Netshot As SQLiteParameter
			Get
				Return New SQLiteParameter("@Netshot", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Defensive As SQLiteParameter
			Get
				Return New SQLiteParameter("@Defensive", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property Performance As SQLiteParameter
			Get
				Return New SQLiteParameter("@Performance", DbType.Int64)
			End Get
		End Property
		
		Public Shared ReadOnly Property EndParthner As SQLiteParameter
			Get
				Return New SQLiteParameter("@EndParthner", DbType.Int64)
			End Get
		End Property
		
	End Class
	#End Region	

	#Region "ColumnNames"
    ''' <summary>
    ''' Database column names, used as keys for row access, SourceColumn bindings and query
    ''' parameters.
    ''' </summary>
    Public class ColumnNames
        
		Public Const MDID As String = "MDID"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Control As String = "Control"
		Public Const MixCountry As String = "MixCountry"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const EndParthner As String = "EndParthner"

		''' <summary>
		''' Builds a shared lookup on the first call, then translates a column name to its property
		''' name. An unknown name is absent from the Hashtable, so the indexer yields Nothing and so
		''' does the function. Every column name currently equals its property name, so
		''' ToPropertyName("Speed") returns "Speed".
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
			
				' The table is filled only once; later calls skip straight to the lookup.
				ht = new Hashtable
				
				ht(MDID) = _MD.PropertyNames.MDID
				ht(PlayerID1) = _MD.PropertyNames.PlayerID1
				ht(PlayerID2) = _MD.PropertyNames.PlayerID2
				ht(Control) = _MD.PropertyNames.Control
				ht(MixCountry) = _MD.PropertyNames.MixCountry
				ht(Speed) = _MD.PropertyNames.Speed
				ht(Stamina) = _MD.PropertyNames.Stamina
				ht(Serve) = _MD.PropertyNames.Serve
				ht(Warmup) = _MD.PropertyNames.Warmup
				ht(Consistence) = _MD.PropertyNames.Consistence
				ht(Netshot) = _MD.PropertyNames.Netshot
				ht(Defensive) = _MD.PropertyNames.Defensive
				ht(Performance) = _MD.PropertyNames.Performance
				ht(EndParthner) = _MD.PropertyNames.EndParthner

			End If
			
			' Hashtable keys compare case-sensitively by default, so "speed" in lower case is not
			' found and yields Nothing.
			Return CType(ht(columnName),String)
			
		End Function

		''' <summary>
		''' Shared by all instances and created on the first ToPropertyName call.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	#End Region	
	
	#Region "PropertyNames"
    ''' <summary>
    ''' Names of the typed properties below, kept separate from ColumnNames so either set can differ
    ''' without the other changing.
    ''' </summary>
    Public class PropertyNames
        
		Public Const MDID As String = "MDID"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Control As String = "Control"
		Public Const MixCountry As String = "MixCountry"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const EndParthner As String = "EndParthner"

		''' <summary>
		''' Reverse of ToPropertyName, built lazily in the same way. An unknown or differently cased
		''' property name returns Nothing, and ToColumnName("Serve") currently returns "Serve".
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(MDID) = _MD.ColumnNames.MDID
				ht(PlayerID1) = _MD.ColumnNames.PlayerID1
				ht(PlayerID2) = _MD.ColumnNames.PlayerID2
				ht(Control) = _MD.ColumnNames.Control
				ht(MixCountry) = _MD.ColumnNames.MixCountry
				ht(Speed) = _MD.ColumnNames.Speed
				ht(Stamina) = _MD.ColumnNames.Stamina
				ht(Serve) = _MD.ColumnNames.Serve
				ht(Warmup) = _MD.ColumnNames.Warmup
				ht(Consistence) = _MD.ColumnNames.Consistence
				ht(Netshot) = _MD.ColumnNames.Netshot
				ht(Defensive) = _MD.ColumnNames.Defensive
				ht(Performance) = _MD.ColumnNames.Performance
				ht(EndParthner) = _MD.ColumnNames.EndParthner

			End If
			
			Return CType(ht(propertyName),String)
			
		End Function

		''' <summary>
		''' Separate shared table from the one in ColumnNames; each direction keeps its own lookup.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	#End Region	
	
	#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ string properties below, for code that refers to those properties by name.
    ''' </summary>
    Public class StringPropertyNames
        
		Public Const MDID As String = "s_MDID"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const Control As String = "s_Control"
		Public Const MixCountry As String = "s_MixCountry"
		Public Const Speed As String = "s_Speed"
		Public Const Stamina As String = "s_Stamina"
		Public Const Serve As String = "s_Serve"
		Public Const Warmup As String = "s_Warmup"
		Public Const Consistence As String = "s_Consistence"
		Public Const Netshot As String = "s_Netshot"
		Public Const Defensive As String = "s_Defensive"
		Public Const Performance As String = "s_Performance"
		Public Const EndParthner As String = "s_EndParthner"

	End Class
	#End Region		

	#Region "Properties" 
		''' <summary>
		''' Each typed property reads and writes the row through the base class by column name; MDID
		''' is normally filled by the database on insert, since GetAutoKeyColumns reports it as the
		''' auto key.
		''' </summary>
		Public Overridable Property MDID As Int64
			Get
				Return MyBase.GetLong(ColumnNames.MDID)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.MDID, Value)
			End Set
		End Property

		Public Overridable Property PlayerID1 As Int64
			Get
				Return MyBase.GetLong(ColumnNames.PlayerID1)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.PlayerID1, Value)
			End Set
		End Property

		Public Overridable Property PlayerID2 As Int64
			Get
				Return MyBase.GetLong(ColumnNames.PlayerID2)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.PlayerID2, Value)
			End Set
		End Property

		''' <summary>
		''' The only String-typed column, read and written with GetString and SetString instead of
		''' the Long helpers.
		''' </summary>
		Public Overridable Property Control As String
			Get
				Return MyBase.GetString(ColumnNames.Control)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Control, Value)
			End Set
		End Property

		Public Overridable Property MixCountry As Int64
			Get
				Return MyBase.GetLong(ColumnNames.MixCountry)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.MixCountry, Value)
			End Set
		End Property

		Public Overridable Property Speed As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Speed)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Speed, Value)
			End Set
		End Property

		Public Overridable Property Stamina As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Stamina)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Stamina, Value)
			End Set
		End Property

		Public Overridable Property Serve As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Serve)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Serve, Value)
			End Set
		End Property

		Public Overridable Property Warmup As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Warmup)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Warmup, Value)
			End Set
		End Property

		Public Overridable Property Consistence As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Consistence)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Consistence, Value)
			End Set
		End Property

		Public Overridable Property Netshot As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Netshot)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Netshot, Value)
			End Set
		End Property

		Public Overridable Property Defensive As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Defensive)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Defensive, Value)
			End Set
		End Property

		Public Overridable Property Performance As Int64
			Get
				Return MyBase.GetLong(ColumnNames.Performance)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.Performance, Value)
			End Set
		End Property

		''' <summary>
		''' Last typed property; like the others it stores through SetLong under its column name.
		''' </summary>
		Public Overridable Property EndParthner As Int64
			Get
				Return MyBase.GetLong(ColumnNames.EndParthner)
			End Get
			Set(ByVal Value As Int64)
				MyBase.SetLong(ColumnNames.EndParthner, Value)
			End Set
		End Property


	#End Region  
	
	#Region "String Properties" 

		''' <summary>
		''' A null column reads as an empty string, and an empty string writes a null. VB's = treats
		''' Nothing as equal to String.Empty, so assigning Nothing also nulls the column. Any other
		''' text goes through SetLongAsString, and its result is assigned through MDID, so "42"
		''' stores 42.
		''' </summary>
		Public Overridable Property s_MDID As String
			Get
				' IsColumnNull is checked first so a null never reaches GetLongAsString.
				If Me.IsColumnNull(ColumnNames.MDID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.MDID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MDID)				
				Else
					' The converted value is written through the typed property, so a subclass
					' override of MDID also sees writes made through s_MDID.
					Me.MDID = MyBase.SetLongAsString(ColumnNames.MDID, Value)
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

		''' <summary>
		''' Same pattern using the string helpers. An empty Control value cannot be stored through
		''' this property: assigning "" makes the column null.
		''' </summary>
		Public Overridable Property s_Control As String
			Get
				If Me.IsColumnNull(ColumnNames.Control) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Control)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Control)				
				Else
					Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_MixCountry As String
			Get
				If Me.IsColumnNull(ColumnNames.MixCountry) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.MixCountry)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MixCountry)				
				Else
					Me.MixCountry = MyBase.SetLongAsString(ColumnNames.MixCountry, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Assigning "7" stores Speed = 7; assigning "" sets the Speed column to null, and reading
		''' it back then returns "".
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

		''' <summary>
		''' Same null-to-empty mapping: a null Consistence reads as "", and writing "" stores a null
		''' rather than zero.
		''' </summary>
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

		Public Overridable Property s_Netshot As String
			Get
				If Me.IsColumnNull(ColumnNames.Netshot) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.Netshot)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Netshot)				
				Else
					Me.Netshot = MyBase.SetLongAsString(ColumnNames.Netshot, Value)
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

		Public Overridable Property s_Performance As String
			Get
				If Me.IsColumnNull(ColumnNames.Performance) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.Performance)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Performance)				
				Else
					Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Last string property; like the others it maps empty text to a null column, and other
		''' text is converted and written through EndParthner.
		''' </summary>
		Public Overridable Property s_EndParthner As String
			Get
				If Me.IsColumnNull(ColumnNames.EndParthner) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.EndParthner)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.EndParthner)				
				Else
					Me.EndParthner = MyBase.SetLongAsString(ColumnNames.EndParthner, Value)
				End If
			End Set
		End Property


	#End Region  	

  End Class
