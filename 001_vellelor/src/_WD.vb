' Maps the SQLite table WD onto a dOOdads entity with typed Long and String properties over its
' fourteen columns, plus string-form s_ properties that turn empty text into database NULL.
' Queries are built by reading properties of Where or Aggregate. The first read of a column
' creates a parameter through the matching TearOff property, registers it on the entity's Query
' and caches it, and Query.Load is then called with whatever has been registered. Writes go
' through the insert, update and delete commands, whose parameters are bound by SourceColumn to
' row columns and read the Current row version. The class is MustInherit, so a subclass is what
' actually gets created.
Imports System
Imports System.Data
Imports System.Collections
Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' Holds only the column mapping and query plumbing for WD; being MustInherit, it is always used
''' through a derived class.
''' </summary>
Public MustInherit Class _WD
    Inherits SQLiteEntity

    ''' <summary>
    ''' Points both QuerySource and MappingName at WD. The insert, update and delete SQL below also
    ''' name [WD] literally, so a table rename must change both places.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "WD"
        Me.MappingName = "WD"
    End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Builds filter conditions for one entity. Each column property hands back a WhereParameter
    ''' that is already registered on the entity's Query, so a caller only has to set its Value
    ''' before loading, as LoadByPrimaryKey does.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' Keeps the owning entity so the TearOff properties can reach its Query; conditions land
        ''' on this entity's query and no other.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created on first use and then reused. The TearOff object holds nothing but its back
        ''' reference, so one instance serves every call while each of its properties still yields a
        ''' new parameter.
        ''' </summary>
        Public ReadOnly Property TearOff() As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffWhereParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

#Region "TearOff's"
        ''' <summary>
        ''' Unlike the cached properties of WhereClause, every read of a property here creates a new
        ''' WhereParameter and registers it on Query again. Two reads of TearOff.Speed therefore add
        ''' two separate Speed conditions. This is the way to put more than one condition on the
        ''' same column.
        ''' </summary>
        Public Class TearOffWhereParameter

            ''' <summary>
            ''' Holds the clause so that properties can reach clause._entity, a private field of the
            ''' enclosing class that nested types are allowed to read.
            ''' </summary>
            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub


            Public ReadOnly Property WDID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.WDID, Parameters.WDID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerID1() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' PlayerID1 and PlayerID2 are separate columns, so matching either needs one condition
            ''' on each. Given the "AND" passed to Query.Load in this class, both conditions must
            ''' hold.
            ''' </summary>
            Public ReadOnly Property PlayerID2() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Control is the one text column, so this condition carries a DbType.String parameter,
            ''' while every other column uses Int64.
            ''' </summary>
            Public ReadOnly Property Control() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property MixCountry() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.MixCountry, Parameters.MixCountry, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Reading TearOff.Speed twice registers two Speed conditions. If both are left at
            ''' Equal with different values, for example 3 and 4, an AND load asks for Speed = 3 and
            ''' Speed = 4 together and can match no row.
            ''' </summary>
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

            Public ReadOnly Property Netshot() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Netshot, Parameters.Netshot, WhereParameter.Operand.Equal)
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

            ''' <summary>
            ''' The name EndParthner is used identically in ColumnNames, Parameters,
            ''' CreateParameters and both SQL strings. Changing it in only one place breaks the
            ''' mapping between the property, the parameter and the column.
            ''' </summary>
            Public ReadOnly Property EndParthner() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.EndParthner, Parameters.EndParthner, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' This back reference is set once in the constructor and used by every property above.
            ''' </summary>
            Private _clause As WhereClause
        End Class
#End Region

        ''' <summary>
        ''' The first read creates and registers the condition through TearOff and caches it in
        ''' _WDID_W. Later reads return the same object, so setting Where.WDID.Value twice
        ''' overwrites one condition instead of adding a second. LoadByPrimaryKey relies on this.
        ''' </summary>
        Public ReadOnly Property WDID() As WhereParameter
            Get
                If _WDID_W Is Nothing Then
                    _WDID_W = TearOff.WDID
                End If
                Return _WDID_W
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

        ''' <summary>
        ''' Cached like the other columns. The returned parameter compares as text because its
        ''' SQLiteParameter is DbType.String.
        ''' </summary>
        Public ReadOnly Property Control() As WhereParameter
            Get
                If _Control_W Is Nothing Then
                    _Control_W = TearOff.Control
                End If
                Return _Control_W
            End Get
        End Property

        Public ReadOnly Property MixCountry() As WhereParameter
            Get
                If _MixCountry_W Is Nothing Then
                    _MixCountry_W = TearOff.MixCountry
                End If
                Return _MixCountry_W
            End Get
        End Property

        ''' <summary>
        ''' For example, setting Where.Speed.Value = 3 and then calling LoadAll loads with the
        ''' single Speed condition registered on the first read. Setting Where.Speed.Value = 5
        ''' afterwards changes that same condition rather than adding one.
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
        ''' These are cache slots, one per column. Nothing means that no condition on that column
        ''' has been registered through the cached path since this clause was created or last reset.
        ''' </summary>
        Private _WDID_W As WhereParameter = Nothing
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
        ''' Clears every cache slot and then flushes the Query's where parameters, so the two stay
        ''' in step. After a reset, the next Where.Speed read registers a fresh condition. Clearing
        ''' only the slots would leave old conditions on Query. Flushing only Query would leave the
        ''' slots handing back parameters that had been flushed from it.
        ''' </summary>
        Public Sub WhereClauseReset()

            _WDID_W = Nothing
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
            ' The flush also covers conditions added through TearOff, which have no cache slot
            ' here to clear.
            Me._entity.Query.FlushWhereParameters()

        End Sub

        ''' <summary>
        ''' _entity is read directly by TearOffWhereParameter. _tearOff stays Nothing until TearOff
        ''' is first read.
        ''' </summary>
        Private _entity As BusinessEntity
        Private _tearOff As TearOffWhereParameter
    End Class

    ''' <summary>
    ''' Creates one WhereClause per entity instance on first read and keeps it until FlushData sets
    ''' the field back to Nothing.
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
    ''' Mirrors WhereClause for aggregates. Cached column properties register an AggregateParameter
    ''' once, while TearOff properties register a new one on every read. Each parameter is built
    ''' from just the column name and a parameter, with no operand.
    ''' </summary>
    Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        Public ReadOnly Property TearOff() As TearOffAggregateParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffAggregateParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

#Region "AggregateParameter TearOff's"
        ''' <summary>
        ''' Each read adds another AggregateParameter for the column to Query through
        ''' AddAggregateParameter, so reading the same property twice gives two aggregates on that
        ''' column.
        ''' </summary>
        Public Class TearOffAggregateParameter

            Public Sub New(ByVal clause As AggregateClause)
                Me._clause = clause
            End Sub


            ''' <summary>
            ''' Uses the same Parameters.WDID factory as the where and write paths, so each
            ''' aggregate gets its own SQLiteParameter instance.
            ''' </summary>
            Public ReadOnly Property WDID() As AggregateParameter
                Get
                    Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDID, Parameters.WDID)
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

            ''' <summary>
            ''' Control is the text column, so this aggregate's parameter is DbType.String.
            ''' </summary>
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


            Private _clause As AggregateClause
        End Class
#End Region

        ''' <summary>
        ''' The first read registers through TearOff, and later reads return the same cached
        ''' AggregateParameter. Configuring it twice therefore changes one aggregate rather than
        ''' adding two.
        ''' </summary>
        Public ReadOnly Property WDID() As AggregateParameter
            Get
                If _WDID_W Is Nothing Then
                    _WDID_W = TearOff.WDID
                End If
                Return _WDID_W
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
        ''' These cache slots belong to the aggregate properties and are separate from the
        ''' WhereClause slots that share their names.
        ''' </summary>
        Private _WDID_W As AggregateParameter = Nothing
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
        ''' Clears the slots and then flushes only the Query's aggregate parameters. Where
        ''' conditions are untouched, so filters and aggregates can be reset independently.
        ''' </summary>
        Public Sub AggregateClauseReset()

            _WDID_W = Nothing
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
            ' As in WhereClauseReset, the flush runs after the slots are cleared and also removes
            ' aggregates added through TearOff.
            Me._entity.Query.FlushAggregateParameters()

        End Sub

        Private _entity As BusinessEntity
        Private _tearOff As TearOffAggregateParameter
    End Class

    ''' <summary>
    ''' Created on first read and dropped by FlushData, in the same way as Where.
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

    ''' <summary>
    ''' WDID is left out of both the column list and VALUES; it is the column GetAutoKeyColumns
    ''' reports, so the new row gets whatever key the table assigns. The other thirteen columns take
    ''' their values from the row through CreateParameters.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand

        Dim cmd As SQLiteCommand = New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        ' Every @name in this text must match a name created in Parameters, because
        ' CreateParameters supplies the values under those names.
        cmd.CommandText = "INSERT INTO [WD]([PlayerID1],[PlayerID2],[Control],[MixCountry],[Speed],[Stamina],[Serve],[Warmup],[Consistence],[Netshot],[Defensive],[Performance],[EndParthner])VALUES(@PlayerID1,@PlayerID2,@Control,@MixCountry,@Speed,@Stamina,@Serve,@Warmup,@Consistence,@Netshot,@Defensive,@Performance,@EndParthner)"
        Me.CreateParameters(cmd)
        Return cmd

    End Function

    Protected Overrides Function GetUpdateCommand() As IDbCommand

        Dim cmd As SQLiteCommand = New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "UPDATE [WD] SET [PlayerID1]=@PlayerID1,[PlayerID2]=@PlayerID2,[Control]=@Control,[MixCountry]=@MixCountry,[Speed]=@Speed,[Stamina]=@Stamina,[Serve]=@Serve,[Warmup]=@Warmup,[Consistence]=@Consistence,[Netshot]=@Netshot,[Defensive]=@Defensive,[Performance]=@Performance,[EndParthner]=@EndParthner WHERE [WDID]=@WDID"
        Me.CreateParameters(cmd)
        Return cmd

    End Function

    Protected Overrides Function GetDeleteCommand() As IDbCommand

        Dim cmd As SQLiteCommand = New SQLiteCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM [WD]  WHERE [WDID]=@WDID"
        Dim p As SQLiteParameter
        ' SourceColumn ties @WDID to the row's WDID column, so each row processed supplies its own
        ' key.
        p = cmd.Parameters.Add(Parameters.WDID)
        p.SourceColumn = ColumnNames.WDID
        p.SourceVersion = DataRowVersion.Current

        Return cmd

    End Function

    ''' <summary>
    ''' Adds one parameter per column, fourteen in all. Each is bound by SourceColumn to the
    ''' same-named row column and reads its Current version, so when a data adapter runs the
    ''' command, each row supplies its edited values. Each call builds new parameter objects from
    ''' Parameters, so the insert and update commands never share an instance.
    ''' </summary>
    Private Sub CreateParameters(ByVal cmd As SQLiteCommand)
        Dim p As SQLiteParameter
        ' @WDID is added first; the UPDATE uses it in its WHERE clause.
        p = cmd.Parameters.Add(Parameters.WDID)
        p.SourceColumn = ColumnNames.WDID
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PlayerID1)
        p.SourceColumn = ColumnNames.PlayerID1
        p.SourceVersion = DataRowVersion.Current

        p = cmd.Parameters.Add(Parameters.PlayerID2)
        p.SourceColumn = ColumnNames.PlayerID2
        p.SourceVersion = DataRowVersion.Current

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
    ''' Adds nothing at this level beyond the base call. As an Overrides member, it can still be
    ''' overridden again in the derived class.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub

    ''' <summary>
    ''' Drops both clause objects before the base flush. The next Where or Aggregate read then
    ''' builds a new clause with empty caches, instead of returning parameters cached before the
    ''' flush.
    ''' </summary>
    Public Overrides Sub FlushData()
        Me._whereClause = Nothing
        Me._aggregateClause = Nothing
        MyBase.FlushData()
    End Sub

    ''' <summary>
    ''' Reports WDID as the auto key column, which is the same column the INSERT text leaves out.
    ''' </summary>
    Public Overrides Function GetAutoKeyColumns() As String
        Return "WDID"
    End Function


    ''' <summary>
    ''' Adds no condition of its own and clears none. It calls Query.Load with "AND" and returns its
    ''' Boolean, so any where parameters still registered, for example from an earlier
    ''' LoadByPrimaryKey on this object, are still on Query. Call Where.WhereClauseReset first to be
    ''' sure no earlier condition applies.
    ''' </summary>
    Public Function LoadAll() As Boolean

        Return Me.Query.Load("AND")

    End Function

    ''' <summary>
    ''' Reuses the cached Where.WDID parameter, so repeated calls overwrite one condition. For
    ''' example, LoadByPrimaryKey(5) followed by LoadByPrimaryKey(9) leaves a single WDID condition
    ''' with value 9. Any other conditions already registered are kept and passed with the same
    ''' "AND".
    ''' </summary>
    Public Overridable Function LoadByPrimaryKey(ByVal WDID As Long) As Boolean

        Me.Where.WDID.Value = WDID

        Return Me.Query.Load("AND")
    End Function


#Region "Parameters"
    ''' <summary>
    ''' Each shared property builds a new SQLiteParameter on every read, so commands and query
    ''' parameters never share an instance. The names carry the @ prefix used in the SQL text, and
    ''' the DbType is Int64 for every column except Control.
    ''' </summary>
    Protected Class Parameters

        ''' <summary>
        ''' Int64 matches the Long type of the WDID property and of LoadByPrimaryKey's argument.
        ''' </summary>
        Public Shared ReadOnly Property WDID As SQLiteParameter
            Get
                ' Because a new object is made on each read, Parameters.WDID Is Parameters.WDID
                ' evaluates to False.
                Return New SQLiteParameter("@WDID", DbType.Int64)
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

        ''' <summary>
        ''' This is the only String-typed parameter, matching the String Control property.
        ''' </summary>
        Public Shared ReadOnly Property Control As SQLiteParameter
            Get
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
    ''' Holds the database column names as constants. The typed properties, the command bindings and
    ''' the where and aggregate parameters all refer to columns through these constants.
    ''' </summary>
    Public Class ColumnNames

        ''' <summary>
        ''' WDID is the key used by UPDATE and DELETE and the column reported by GetAutoKeyColumns.
        ''' </summary>
        Public Const WDID As String = "WDID"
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
        ''' Builds its lookup table on the first call and then maps a column name to a property
        ''' name. Every entry maps a name to itself because the two sets of names are identical
        ''' here. An unknown name, or a different case such as "speed", finds no key in the
        ''' case-sensitive Hashtable and returns Nothing.
        ''' </summary>
        Public Shared Function ToPropertyName(ByVal columnName As String) As String

            If ht Is Nothing Then

                ht = New Hashtable

                ht(WDID) = WDID
                ht(PlayerID1) = PlayerID1
                ht(PlayerID2) = PlayerID2
                ht(Control) = Control
                ht(MixCountry) = MixCountry
                ht(Speed) = Speed
                ht(Stamina) = Stamina
                ht(Serve) = Serve
                ht(Warmup) = Warmup
                ht(Consistence) = Consistence
                ht(Netshot) = Netshot
                ht(Defensive) = Defensive
                ht(Performance) = Performance
                ht(EndParthner) = EndParthner

            End If

            Return CType(ht(columnName), String)

        End Function

        ''' <summary>
        ''' This table is shared by all instances and filled once, by the first ToPropertyName call.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing
    End Class
#End Region

#Region "PropertyNames"
    ''' <summary>
    ''' Property-name constants paired with ColumnNames; each value equals its column name.
    ''' </summary>
    Public Class PropertyNames

        Public Const WDID As String = "WDID"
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
        ''' Uses the same lazily built identity table as ToPropertyName, read in the
        ''' property-to-column direction. An unmatched name returns Nothing.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String

            If ht Is Nothing Then

                ht = New Hashtable

                ht(WDID) = WDID
                ht(PlayerID1) = PlayerID1
                ht(PlayerID2) = PlayerID2
                ht(Control) = Control
                ht(MixCountry) = MixCountry
                ht(Speed) = Speed
                ht(Stamina) = Stamina
                ht(Serve) = Serve
                ht(Warmup) = Warmup
                ht(Consistence) = Consistence
                ht(Netshot) = Netshot
                ht(Defensive) = Defensive
                ht(Performance) = Performance
                ht(EndParthner) = EndParthner

            End If

            Return CType(ht(propertyName), String)

        End Function

        ''' <summary>
        ''' This shared table is separate from the one in ColumnNames, though both hold the same
        ''' entries.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing
    End Class
#End Region

#Region "StringPropertyNames"
    ''' <summary>
    ''' Each value is the property name with an s_ prefix, matching the s_ properties declared
    ''' below.
    ''' </summary>
    Public Class StringPropertyNames

        Public Const WDID As String = "s_WDID"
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

    ''' <summary>
    ''' The typed accessors go through the base GetLong and SetLong, keyed by the column constant,
    ''' so reads and writes act on the entity's row data for that column.
    ''' </summary>
    Public Overridable Property WDID As Long
        Get
            Return MyBase.GetLong(ColumnNames.WDID)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.WDID, Value)
        End Set
    End Property

    ''' <summary>
    ''' PlayerID1 and PlayerID2 are independent Long columns; nothing here checks that they differ.
    ''' </summary>
    Public Overridable Property PlayerID1 As Long
        Get
            Return MyBase.GetLong(ColumnNames.PlayerID1)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.PlayerID1, Value)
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

    ''' <summary>
    ''' Control is read and written as a String; every other column uses the Long accessors.
    ''' </summary>
    Public Overridable Property Control As String
        Get
            Return MyBase.GetString(ColumnNames.Control)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Control, Value)
        End Set
    End Property

    Public Overridable Property MixCountry As Long
        Get
            Return MyBase.GetLong(ColumnNames.MixCountry)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.MixCountry, Value)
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

    Public Overridable Property Netshot As Long
        Get
            Return MyBase.GetLong(ColumnNames.Netshot)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.Netshot, Value)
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

    Public Overridable Property Performance As Long
        Get
            Return MyBase.GetLong(ColumnNames.Performance)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.Performance, Value)
        End Set
    End Property

    ''' <summary>
    ''' EndParthner is the last column in every list in this class. A new column needs an entry in
    ''' each of them: the constants, both lookup tables, Parameters, CreateParameters, both SQL
    ''' strings, the clause properties and their cache slots, and both the typed and s_ properties.
    ''' </summary>
    Public Overridable Property EndParthner As Long
        Get
            Return MyBase.GetLong(ColumnNames.EndParthner)
        End Get
        Set(ByVal Value As Long)
            MyBase.SetLong(ColumnNames.EndParthner, Value)
        End Set
    End Property



    ''' <summary>
    ''' Text form of WDID: a null column reads as an empty string, and any other value reads as the
    ''' base's string conversion of the Long.
    ''' </summary>
    Public Overridable Property s_WDID As String
        Get
            If Me.IsColumnNull(ColumnNames.WDID) Then
                Return String.Empty
            Else
                Return MyBase.GetLongAsString(ColumnNames.WDID)
            End If
        End Get
        Set(ByVal Value As String)
            ' VB's = on strings treats Nothing as equal to an empty string, so assigning either ""
            ' or Nothing stores a database NULL. Any other text goes to SetLongAsString, and the
            ' Long it returns is written back through the WDID property.
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.WDID)
            Else
                ' For example, s_WDID = "12" passes "12" to SetLongAsString and assigns the
                ' returned Long to WDID, so the write ends in SetLong like any typed assignment.
                Me.WDID = MyBase.SetLongAsString(ColumnNames.WDID, Value)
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
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.PlayerID1)
            Else
                ' The assignment goes through Me.PlayerID1, which is Overridable, so an override
                ' in a derived class also sees writes made in string form.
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
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.PlayerID2)
            Else
                Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same null handling as the numeric s_ properties, but through the String converters.
    ''' As a result, this property can never store an empty string in Control, only NULL.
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
            If String.Empty = Value Then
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
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.MixCountry)
            Else
                Me.MixCountry = MyBase.SetLongAsString(ColumnNames.MixCountry, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' For example, s_Speed = "" sets the Speed column to NULL. Reading s_Speed afterwards returns
    ''' "" again, because the getter checks IsColumnNull before converting.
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
            Else
                Return MyBase.GetLongAsString(ColumnNames.Stamina)
            End If
        End Get
        Set(ByVal Value As String)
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
            Else
                Return MyBase.GetLongAsString(ColumnNames.Serve)
            End If
        End Get
        Set(ByVal Value As String)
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
            Else
                Return MyBase.GetLongAsString(ColumnNames.Warmup)
            End If
        End Get
        Set(ByVal Value As String)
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
            Else
                Return MyBase.GetLongAsString(ColumnNames.Consistence)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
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
            If String.Empty = Value Then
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
            Else
                Return MyBase.GetLongAsString(ColumnNames.Performance)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.Performance)
            Else
                Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The getter checks for null before converting, so a null EndParthner reads as "" here,
    ''' whereas the typed EndParthner property goes straight to GetLong.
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
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.EndParthner)
            Else
                Me.EndParthner = MyBase.SetLongAsString(ColumnNames.EndParthner, Value)
            End If
        End Set
    End Property


End Class
