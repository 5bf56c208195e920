' Maps the SQLite table Tournaments onto a dOOdads entity. Typed properties read and write the
' current row's columns, and the nested WhereClause and AggregateClause register filters and
' aggregates on the inherited Query, which LoadAll and LoadByPrimaryKey then run. The class is
' MustInherit, so a concrete subclass is what gets instantiated. The insert, update and delete
' commands come from the overrides here, and their parameters are bound by SourceColumn to the
' row's current values, with names that match the placeholders in the SQL text. ColumnNames,
' PropertyNames and StringPropertyNames hold every column name in one place, and their lookup
' tables translate between column and property names.
Option Strict Off
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite

''' <summary>
''' The base types supply Query, the Get/Set column helpers and IsColumnNull/SetColumnNull, which
''' every property below uses. Option Strict Off above lets the s_ setters assign helper results to
''' typed properties without explicit casts.
''' </summary>
Public MustInherit Class _Tournaments
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Builds filters for one entity. Each column property lazily creates a single WhereParameter,
    ''' registers it with the entity's Query and caches it, so setting Where.OrgID.Value twice edits
    ''' one condition instead of adding a second.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Uncached counterpart of the column properties. Every read constructs a new
		''' WhereParameter and adds it to the Query, so reading TearOff.StartDate twice registers
		''' two separate conditions on the same column, for example a lower and an upper bound.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					' The column name and a freshly created SqliteParameter from Parameters pair
					' the condition with its placeholder name and type. Parameters returns a new
					' object on each read, so no two conditions share a parameter instance.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					' Registration happens inside the getter, so merely reading this property
					' changes the query, even if the caller never sets a Value on the returned
					' parameter.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property OrgID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.OrgID, Parameters.OrgID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property StartDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MSEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MSEvents, Parameters.MSEvents)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MDEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MDEvents, Parameters.MDEvents)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WSEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WSEvents, Parameters.WSEvents)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WDEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WDEvents, Parameters.WDEvents)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property XDEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.XDEvents, Parameters.XDEvents)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property HostCountry() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property HostCity() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCity, Parameters.HostCity)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MSWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MSWin, Parameters.MSWin)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MDWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MDWin, Parameters.MDWin)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WSWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WSWin, Parameters.WSWin)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WDWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WDWin, Parameters.WDWin)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property XDWin() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.XDWin, Parameters.XDWin)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Status() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Status, Parameters.Status)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference to the owning clause, used only to reach that clause's entity and its
			''' Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Cached accessor. The first read goes through TearOff and so adds the parameter to the
		''' Query; later reads return the same object and add nothing, until WhereClauseReset clears
		''' the cache.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		''' <summary>
		''' Same caching pattern as TournamentID. Reading OrgID once, even without setting Value,
		''' leaves a registered condition on the Query until the next reset.
		''' </summary>
		Public ReadOnly Property OrgID() As WhereParameter 
			Get
				If _OrgID_W Is Nothing Then
					_OrgID_W = TearOff.OrgID
				End If
				Return _OrgID_W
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

		Public ReadOnly Property MSEvents() As WhereParameter 
			Get
				If _MSEvents_W Is Nothing Then
					_MSEvents_W = TearOff.MSEvents
				End If
				Return _MSEvents_W
			End Get
		End Property

		Public ReadOnly Property MDEvents() As WhereParameter 
			Get
				If _MDEvents_W Is Nothing Then
					_MDEvents_W = TearOff.MDEvents
				End If
				Return _MDEvents_W
			End Get
		End Property

		Public ReadOnly Property WSEvents() As WhereParameter 
			Get
				If _WSEvents_W Is Nothing Then
					_WSEvents_W = TearOff.WSEvents
				End If
				Return _WSEvents_W
			End Get
		End Property

		Public ReadOnly Property WDEvents() As WhereParameter 
			Get
				If _WDEvents_W Is Nothing Then
					_WDEvents_W = TearOff.WDEvents
				End If
				Return _WDEvents_W
			End Get
		End Property

		Public ReadOnly Property XDEvents() As WhereParameter 
			Get
				If _XDEvents_W Is Nothing Then
					_XDEvents_W = TearOff.XDEvents
				End If
				Return _XDEvents_W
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

		Public ReadOnly Property MSWin() As WhereParameter 
			Get
				If _MSWin_W Is Nothing Then
					_MSWin_W = TearOff.MSWin
				End If
				Return _MSWin_W
			End Get
		End Property

		Public ReadOnly Property MDWin() As WhereParameter 
			Get
				If _MDWin_W Is Nothing Then
					_MDWin_W = TearOff.MDWin
				End If
				Return _MDWin_W
			End Get
		End Property

		Public ReadOnly Property WSWin() As WhereParameter 
			Get
				If _WSWin_W Is Nothing Then
					_WSWin_W = TearOff.WSWin
				End If
				Return _WSWin_W
			End Get
		End Property

		Public ReadOnly Property WDWin() As WhereParameter 
			Get
				If _WDWin_W Is Nothing Then
					_WDWin_W = TearOff.WDWin
				End If
				Return _WDWin_W
			End Get
		End Property

		Public ReadOnly Property XDWin() As WhereParameter 
			Get
				If _XDWin_W Is Nothing Then
					_XDWin_W = TearOff.XDWin
				End If
				Return _XDWin_W
			End Get
		End Property

		''' <summary>
		''' Last of the cached filter accessors; like the others, it reaches the Query only through
		''' TearOff on its first read after construction or reset.
		''' </summary>
		Public ReadOnly Property Status() As WhereParameter 
			Get
				If _Status_W Is Nothing Then
					_Status_W = TearOff.Status
				End If
				Return _Status_W
			End Get
		End Property

		''' <summary>
		''' Per-column caches. Nothing means no parameter has been registered for that column
		''' through this clause since construction or the last WhereClauseReset.
		''' </summary>
		Private _TournamentID_W As WhereParameter = Nothing
		Private _OrgID_W As WhereParameter = Nothing
		Private _StartDate_W As WhereParameter = Nothing
		Private _MSEvents_W As WhereParameter = Nothing
		Private _MDEvents_W As WhereParameter = Nothing
		Private _WSEvents_W As WhereParameter = Nothing
		Private _WDEvents_W As WhereParameter = Nothing
		Private _XDEvents_W As WhereParameter = Nothing
		Private _HostCountry_W As WhereParameter = Nothing
		Private _HostCity_W As WhereParameter = Nothing
		Private _MSWin_W As WhereParameter = Nothing
		Private _MDWin_W As WhereParameter = Nothing
		Private _WSWin_W As WhereParameter = Nothing
		Private _WDWin_W As WhereParameter = Nothing
		Private _XDWin_W As WhereParameter = Nothing
		Private _Status_W As WhereParameter = Nothing


		''' <summary>
		''' Clears both halves of the filter state, the cached fields here and the where parameters
		''' held by the Query. Flushing only the Query would leave the caches pointing at parameters
		''' no longer in it, so the next read would return an unregistered object. Clearing only the
		''' caches would leave the old conditions in force.
		''' </summary>
		Public Sub WhereClauseReset()

		_TournamentID_W = Nothing
		_OrgID_W = Nothing
		_StartDate_W = Nothing
		_MSEvents_W = Nothing
		_MDEvents_W = Nothing
		_WSEvents_W = Nothing
		_WDEvents_W = Nothing
		_XDEvents_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_MSWin_W = Nothing
		_MDWin_W = Nothing
		_WSWin_W = Nothing
		_WDWin_W = Nothing
		_XDWin_W = Nothing
		_Status_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity is held by reference; every registration made through this clause or its
		''' TearOff goes into that entity's Query.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Created on first use and then reused, so there is one TearOff object per clause. Its
		''' column properties, unlike this one, are not cached.
		''' </summary>
		Public ReadOnly Property TearOff As WhereClause.TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new WhereClause.TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As WhereClause.TearOffWhereParameter = Nothing

		Private _entity As BusinessEntity
    End Class	

    ''' <summary>
    ''' Mirrors WhereClause for aggregates. It uses the same lazy per-column cache and the same
    ''' uncached TearOff, but registrations go to the Query's aggregate list through
    ''' AddAggregateParameter and are cleared with FlushAggregateParameters.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
			''' <summary>
			''' Each read builds a new AggregateParameter and adds it to the Query, so reading
			''' TearOff.MSWin twice yields two aggregate entries over the same column.
			''' </summary>
			Public class TearOffAggregateParameter

				Public Sub New(ByVal clause As AggregateClause)
					Me._clause = clause
				End Sub

				Public ReadOnly Property TournamentID() As AggregateParameter
					Get
						' The entry is added to the Query during the read, before the caller has
						' configured the returned parameter.
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property OrgID() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.OrgID, Parameters.OrgID)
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

				Public ReadOnly Property MSEvents() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSEvents, Parameters.MSEvents)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property MDEvents() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDEvents, Parameters.MDEvents)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property WSEvents() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSEvents, Parameters.WSEvents)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property WDEvents() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDEvents, Parameters.WDEvents)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property XDEvents() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDEvents, Parameters.XDEvents)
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

				Public ReadOnly Property MSWin() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MSWin, Parameters.MSWin)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property MDWin() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDWin, Parameters.MDWin)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property WSWin() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSWin, Parameters.WSWin)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property WDWin() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDWin, Parameters.WDWin)
						Me._clause._entity.Query.AddAggregateParameter(where)
						Return where
					End Get
				End Property

				Public ReadOnly Property XDWin() As AggregateParameter
					Get
						Dim where As AggregateParameter = New AggregateParameter(ColumnNames.XDWin, Parameters.XDWin)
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


			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' The first read registers one aggregate for TournamentID through TearOff and caches it.
		''' Repeated reads reuse that object, so configuring it twice edits a single entry.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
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

		Public ReadOnly Property StartDate() As AggregateParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		Public ReadOnly Property MSEvents() As AggregateParameter 
			Get
				If _MSEvents_W Is Nothing Then
					_MSEvents_W = TearOff.MSEvents
				End If
				Return _MSEvents_W
			End Get
		End Property

		Public ReadOnly Property MDEvents() As AggregateParameter 
			Get
				If _MDEvents_W Is Nothing Then
					_MDEvents_W = TearOff.MDEvents
				End If
				Return _MDEvents_W
			End Get
		End Property

		Public ReadOnly Property WSEvents() As AggregateParameter 
			Get
				If _WSEvents_W Is Nothing Then
					_WSEvents_W = TearOff.WSEvents
				End If
				Return _WSEvents_W
			End Get
		End Property

		Public ReadOnly Property WDEvents() As AggregateParameter 
			Get
				If _WDEvents_W Is Nothing Then
					_WDEvents_W = TearOff.WDEvents
				End If
				Return _WDEvents_W
			End Get
		End Property

		Public ReadOnly Property XDEvents() As AggregateParameter 
			Get
				If _XDEvents_W Is Nothing Then
					_XDEvents_W = TearOff.XDEvents
				End If
				Return _XDEvents_W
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

		Public ReadOnly Property MSWin() As AggregateParameter 
			Get
				If _MSWin_W Is Nothing Then
					_MSWin_W = TearOff.MSWin
				End If
				Return _MSWin_W
			End Get
		End Property

		Public ReadOnly Property MDWin() As AggregateParameter 
			Get
				If _MDWin_W Is Nothing Then
					_MDWin_W = TearOff.MDWin
				End If
				Return _MDWin_W
			End Get
		End Property

		Public ReadOnly Property WSWin() As AggregateParameter 
			Get
				If _WSWin_W Is Nothing Then
					_WSWin_W = TearOff.WSWin
				End If
				Return _WSWin_W
			End Get
		End Property

		Public ReadOnly Property WDWin() As AggregateParameter 
			Get
				If _WDWin_W Is Nothing Then
					_WDWin_W = TearOff.WDWin
				End If
				Return _WDWin_W
			End Get
		End Property

		Public ReadOnly Property XDWin() As AggregateParameter 
			Get
				If _XDWin_W Is Nothing Then
					_XDWin_W = TearOff.XDWin
				End If
				Return _XDWin_W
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

		''' <summary>
		''' Aggregate caches, one per column. Nothing means no aggregate has been registered for
		''' that column through this clause since construction or the last AggregateClauseReset.
		''' </summary>
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _OrgID_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing
		Private _MSEvents_W As AggregateParameter = Nothing
		Private _MDEvents_W As AggregateParameter = Nothing
		Private _WSEvents_W As AggregateParameter = Nothing
		Private _WDEvents_W As AggregateParameter = Nothing
		Private _XDEvents_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _HostCity_W As AggregateParameter = Nothing
		Private _MSWin_W As AggregateParameter = Nothing
		Private _MDWin_W As AggregateParameter = Nothing
		Private _WSWin_W As AggregateParameter = Nothing
		Private _WDWin_W As AggregateParameter = Nothing
		Private _XDWin_W As AggregateParameter = Nothing
		Private _Status_W As AggregateParameter = Nothing


		''' <summary>
		''' Empties the per-column caches and the Query's aggregate list together. Afterwards, the
		''' next read of any column property registers a new AggregateParameter rather than
		''' returning a stale one.
		''' </summary>
		Public Sub AggregateClauseReset()

		_TournamentID_W = Nothing
		_OrgID_W = Nothing
		_StartDate_W = Nothing
		_MSEvents_W = Nothing
		_MDEvents_W = Nothing
		_WSEvents_W = Nothing
		_WDEvents_W = Nothing
		_XDEvents_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_MSWin_W = Nothing
		_MDWin_W = Nothing
		_WSWin_W = Nothing
		_WDWin_W = Nothing
		_XDWin_W = Nothing
		_Status_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Holds the entity whose Query receives every aggregate registered through this clause.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' One TearOffAggregateParameter per clause, created on first use; its properties add a new
		''' entry on every read.
		''' </summary>
		Public ReadOnly Property TearOff As AggregateClause.TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new AggregateClause.TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As AggregateClause.TearOffAggregateParameter = Nothing

		Private _entity As BusinessEntity
    End Class	

#End Region	

#Region "Where Clause"
    ''' <summary>
    ''' Created on first access to Where and discarded by FlushData, so a flushed entity starts
    ''' again with empty filter caches.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing

    ''' <summary>
    ''' Lazily wraps Me in a WhereClause. The same instance is returned until FlushData sets the
    ''' field back to Nothing.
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
    ''' Created on first access to Aggregate and discarded by FlushData, like the where clause.
    ''' </summary>
    Private _aggregateClause As AggregateClause = Nothing

    ''' <summary>
    ''' Lazily wraps Me in an AggregateClause and returns that instance until FlushData clears it.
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
    ''' QuerySource and MappingName are both set to the table name that the SQL text below repeats
    ''' literally. Renaming the table means changing these two lines and each command string
    ''' together.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "Tournaments"
        Me.MappingName = "Tournaments"
    End Sub

    ''' <summary>
    ''' Builds the INSERT for new rows. TournamentID is not in the column list; it is the column
    ''' that GetAutoKeyColumns reports as the auto key.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand

        Dim cmd As SqliteCommand = New SqliteCommand
        cmd.CommandType = CommandType.Text
        ' The fifteen placeholders must keep the names produced by the Parameters properties,
        ' because CreateParameters supplies parameters with exactly those names. Row values travel
        ' only as parameters, never as text joined into the SQL.
        cmd.CommandText = "INSERT INTO [Tournaments]([OrgID],[StartDate],[MSEvents],[MDEvents],[WSEvents],[WDEvents],[XDEvents],[HostCountry],[HostCity],[MSWin],[MDWin],[WSWin],[WDWin],[XDWin],[Status])" & _
                    "VALUES(@OrgID,@StartDate,@MSEvents,@MDEvents,@WSEvents,@WDEvents,@XDEvents,@HostCountry,@HostCity,@MSWin,@MDWin,@WSWin,@WDWin,@XDWin,@Status)"

        ' Shares the full parameter set with the update command. A column added to the table needs
        ' its placeholder here, in the UPDATE text, in CreateParameters and in the name classes at
        ' the end.
        Me.CreateParameters(cmd)

        Return cmd

    End Function

    ''' <summary>
    ''' Writes every non-key column of the row whose TournamentID equals the row's current key
    ''' value. All fifteen columns are sent, not only the ones that changed.
    ''' </summary>
    Protected Overrides Function GetUpdateCommand() As IDbCommand

        Dim cmd As SqliteCommand = New SqliteCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "UPDATE [Tournaments] SET [OrgID]=@OrgID,[StartDate]=@StartDate,[MSEvents]=@MSEvents,[MDEvents]=@MDEvents,[WSEvents]=@WSEvents,[WDEvents]=@WDEvents,[XDEvents]=@XDEvents,[HostCountry]=@HostCountry,[HostCity]=@HostCity,[MSWin]=@MSWin,[MDWin]=@MDWin,[WSWin]=@WSWin,[WDWin]=@WDWin,[XDWin]=@XDWin,[Status]=@Status WHERE [TournamentID]=@TournamentID" 

        Me.CreateParameters(cmd)

        Return cmd

    End Function

    ''' <summary>
    ''' Binds only the key, so the row is found solely by TournamentID and no other column is
    ''' compared.
    ''' </summary>
    Protected Overrides Function GetDeleteCommand() As IDbCommand

        Dim cmd As SqliteCommand = New SqliteCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM [Tournaments]  WHERE [TournamentID]=@TournamentID" 

        Dim parameter As SqliteParameter

        parameter = cmd.Parameters.Add(Parameters.TournamentID)
        parameter.SourceColumn = ColumnNames.TournamentID
        parameter.SourceVersion = DataRowVersion.Current

        Return cmd

    End Function

    ''' <summary>
    ''' Adds one parameter per column in column order. Each is tied by SourceColumn to its DataRow
    ''' column and by SourceVersion to the current value; these are the ADO.NET fields a data
    ''' adapter uses to copy a row's value into the parameter when it runs the command.
    ''' </summary>
    Private Sub CreateParameters(ByVal cmd As SqliteCommand)

		Dim parameter As SqliteParameter

		' TournamentID is included for both INSERT and UPDATE; only the UPDATE text references it,
		' in its WHERE clause.
		parameter = cmd.Parameters.Add(Parameters.TournamentID)
		parameter.SourceColumn = ColumnNames.TournamentID
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.OrgID)
		parameter.SourceColumn = ColumnNames.OrgID
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.StartDate)
		parameter.SourceColumn = ColumnNames.StartDate
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.MSEvents)
		parameter.SourceColumn = ColumnNames.MSEvents
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.MDEvents)
		parameter.SourceColumn = ColumnNames.MDEvents
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.WSEvents)
		parameter.SourceColumn = ColumnNames.WSEvents
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.WDEvents)
		parameter.SourceColumn = ColumnNames.WDEvents
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.XDEvents)
		parameter.SourceColumn = ColumnNames.XDEvents
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.HostCountry)
		parameter.SourceColumn = ColumnNames.HostCountry
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.HostCity)
		parameter.SourceColumn = ColumnNames.HostCity
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.MSWin)
		parameter.SourceColumn = ColumnNames.MSWin
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.MDWin)
		parameter.SourceColumn = ColumnNames.MDWin
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.WSWin)
		parameter.SourceColumn = ColumnNames.WSWin
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.WDWin)
		parameter.SourceColumn = ColumnNames.WDWin
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.XDWin)
		parameter.SourceColumn = ColumnNames.XDWin
		parameter.SourceVersion = DataRowVersion.Current

		parameter = cmd.Parameters.Add(Parameters.Status)
		parameter.SourceColumn = ColumnNames.Status
		parameter.SourceVersion = DataRowVersion.Current

    End Sub

    Public Overrides Sub AddNew()

        MyBase.AddNew()

    End Sub

    ''' <summary>
    ''' Drops both clause objects before the base flush, so their cached parameters cannot be reused
    ''' afterwards, and the next Where or Aggregate access builds a fresh clause. This method itself
    ''' calls neither FlushWhereParameters nor FlushAggregateParameters.
    ''' </summary>
    Public Overrides Sub FlushData()

        Me._whereClause = nothing
        Me._aggregateClause = nothing

        MyBase.FlushData()

    End Sub

    ''' <summary>
    ''' Reports TournamentID as the auto-key column. This is the same column left out of the INSERT
    ''' list and used as the key in UPDATE and DELETE.
    ''' </summary>
    Public Overrides Function GetAutoKeyColumns() As String
        Return "TournamentID"
    End Function

    ''' <summary>
    ''' Runs the Query and returns its Boolean result. It adds no filter of its own, so any
    ''' parameters already registered through Where or Aggregate still apply.
    ''' </summary>
    Function LoadAll() As Boolean

        Return MyBase.Query.Load()

    End Function

    ''' <summary>
    ''' Sets the cached TournamentID filter and runs the query. The Where clause is not reset first,
    ''' so filters registered earlier on this entity remain on the Query alongside the key. Calling
    ''' LoadByPrimaryKey(5) and then LoadByPrimaryKey(7) changes the one cached parameter's Value
    ''' from 5 to 7 rather than adding a second condition.
    ''' </summary>
    Public Overridable Function LoadByPrimaryKey(ByVal TournamentID As Long) As Boolean

        Me.Where.TournamentID.Value = TournamentID

        Return MyBase.Query.Load()

    End Function

	''' <summary>
	''' Typed accessors go straight to the current row through the base helpers, keyed by column
	''' name. They do not check IsColumnNull themselves; the s_ properties below are the ones that
	''' map NULL to and from text.
	''' </summary>
	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property	  

	Public Overridable Property OrgID As Long
		Get
			Return MyBase.GetLong(ColumnNames.OrgID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.OrgID, Value)
		End Set
	End Property	  

	''' <summary>
	''' StartDate is stored and bound as text (DbType.String), not as a date type, so any date
	''' formatting or parsing is left to callers.
	''' </summary>
	Public Overridable Property StartDate As String
		Get
			Return MyBase.GetString(ColumnNames.StartDate)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.StartDate, Value)
		End Set
	End Property	  

	Public Overridable Property MSEvents As Long
		Get
			Return MyBase.GetLong(ColumnNames.MSEvents)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MSEvents, Value)
		End Set
	End Property	  

	Public Overridable Property MDEvents As Long
		Get
			Return MyBase.GetLong(ColumnNames.MDEvents)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MDEvents, Value)
		End Set
	End Property	  

	Public Overridable Property WSEvents As Long
		Get
			Return MyBase.GetLong(ColumnNames.WSEvents)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WSEvents, Value)
		End Set
	End Property	  

	Public Overridable Property WDEvents As Long
		Get
			Return MyBase.GetLong(ColumnNames.WDEvents)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WDEvents, Value)
		End Set
	End Property	  

	Public Overridable Property XDEvents As Long
		Get
			Return MyBase.GetLong(ColumnNames.XDEvents)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.XDEvents, Value)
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

	Public Overridable Property MSWin As Long
		Get
			Return MyBase.GetLong(ColumnNames.MSWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MSWin, Value)
		End Set
	End Property	  

	Public Overridable Property MDWin As Long
		Get
			Return MyBase.GetLong(ColumnNames.MDWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MDWin, Value)
		End Set
	End Property	  

	Public Overridable Property WSWin As Long
		Get
			Return MyBase.GetLong(ColumnNames.WSWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WSWin, Value)
		End Set
	End Property	  

	Public Overridable Property WDWin As Long
		Get
			Return MyBase.GetLong(ColumnNames.WDWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.WDWin, Value)
		End Set
	End Property	  

	Public Overridable Property XDWin As Long
		Get
			Return MyBase.GetLong(ColumnNames.XDWin)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.XDWin, Value)
		End Set
	End Property	  

	Public Overridable Property Status As String
		Get
			Return MyBase.GetString(ColumnNames.Status)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Status, Value)
		End Set
	End Property	  


	''' <summary>
	''' Gives a string view of the column. A NULL reads as an empty string, and an empty string
	''' written here sets the column to NULL. Because VB's = on strings treats Nothing like an empty
	''' string, assigning Nothing also stores NULL.
	''' </summary>
	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			Else
				' GetLongAsString is reached only after IsColumnNull has ruled out NULL.
				Return MyBase.GetLongAsString(ColumnNames.TournamentID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				' Any other text is passed to SetLongAsString, and its result is assigned through
				' the typed TournamentID property. Option Strict Off lets that result convert
				' implicitly to Long.
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_OrgID As String
		Get
			If Me.IsColumnNull(ColumnNames.OrgID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.OrgID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.OrgID)
			Else
				Me.OrgID = MyBase.SetLongAsString(ColumnNames.OrgID, Value)
			End If
		End Set
	End Property	  

	''' <summary>
	''' Follows the same pattern for a text column, using the String helpers. As a result, an empty
	''' StartDate cannot be stored through this property, because the empty string becomes NULL.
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
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.StartDate)
			Else
				Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
			End If
		End Set
	End Property	  

	''' <summary>
	''' Applies the same null mapping to a Long column. Reading a NULL MSEvents gives an empty
	''' string, writing an empty string stores NULL, and writing "3" passes "3" to SetLongAsString
	''' before assigning the result through MSEvents.
	''' </summary>
	Public Overridable Property s_MSEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.MSEvents) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MSEvents)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MSEvents)
			Else
				Me.MSEvents = MyBase.SetLongAsString(ColumnNames.MSEvents, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_MDEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.MDEvents) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MDEvents)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MDEvents)
			Else
				Me.MDEvents = MyBase.SetLongAsString(ColumnNames.MDEvents, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_WSEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.WSEvents) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WSEvents)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WSEvents)
			Else
				Me.WSEvents = MyBase.SetLongAsString(ColumnNames.WSEvents, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_WDEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.WDEvents) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WDEvents)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WDEvents)
			Else
				Me.WDEvents = MyBase.SetLongAsString(ColumnNames.WDEvents, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_XDEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.XDEvents) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.XDEvents)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.XDEvents)
			Else
				Me.XDEvents = MyBase.SetLongAsString(ColumnNames.XDEvents, Value)
			End If
		End Set
	End Property	  

	''' <summary>
	''' As with StartDate, an empty HostCountry written here is stored as NULL, not as an empty
	''' string.
	''' </summary>
	Public Overridable Property s_HostCountry As String
		Get
			If Me.IsColumnNull(ColumnNames.HostCountry) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.HostCountry)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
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
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.HostCity)
			Else
				Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
			End If
		End Set
	End Property	  

	''' <summary>
	''' Uses the same NULL-to-empty mapping as the other Long columns; only non-empty text goes
	''' through SetLongAsString.
	''' </summary>
	Public Overridable Property s_MSWin As String
		Get
			If Me.IsColumnNull(ColumnNames.MSWin) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MSWin)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MSWin)
			Else
				Me.MSWin = MyBase.SetLongAsString(ColumnNames.MSWin, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_MDWin As String
		Get
			If Me.IsColumnNull(ColumnNames.MDWin) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MDWin)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MDWin)
			Else
				Me.MDWin = MyBase.SetLongAsString(ColumnNames.MDWin, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_WSWin As String
		Get
			If Me.IsColumnNull(ColumnNames.WSWin) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WSWin)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WSWin)
			Else
				Me.WSWin = MyBase.SetLongAsString(ColumnNames.WSWin, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_WDWin As String
		Get
			If Me.IsColumnNull(ColumnNames.WDWin) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WDWin)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WDWin)
			Else
				Me.WDWin = MyBase.SetLongAsString(ColumnNames.WDWin, Value)
			End If
		End Set
	End Property	  

	Public Overridable Property s_XDWin As String
		Get
			If Me.IsColumnNull(ColumnNames.XDWin) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.XDWin)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.XDWin)
			Else
				Me.XDWin = MyBase.SetLongAsString(ColumnNames.XDWin, Value)
			End If
		End Set
	End Property	  

	''' <summary>
	''' As with the other text columns, an empty Status written here becomes NULL rather than an
	''' empty string.
	''' </summary>
	Public Overridable Property s_Status As String
		Get
			If Me.IsColumnNull(ColumnNames.Status) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Status)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Status)
			Else
				Me.Status = MyBase.SetStringAsString(ColumnNames.Status, Value)
			End If
		End Set
	End Property	  


    ''' <summary>
    ''' Creates placeholder parameters. Each property returns a new SqliteParameter on every read,
    ''' so each command and each where or aggregate entry gets its own instance. Names must match
    ''' the @ placeholders in the SQL above, and each DbType follows the typed property: Int64 for
    ''' Long and String for String.
    ''' </summary>
    Protected class Parameters
		
		Public Shared ReadOnly Property TournamentID As SqliteParameter
			Get
				Return New SqliteParameter("@TournamentID", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property OrgID As SqliteParameter
			Get
				Return New SqliteParameter("@OrgID", DbType.Int64)
			End Get
		End Property
			
		''' <summary>
		''' StartDate is declared as String here, consistent with its String property and its text
		''' storage.
		''' </summary>
		Public Shared ReadOnly Property StartDate As SqliteParameter
			Get
				Return New SqliteParameter("@StartDate", DbType.String)
			End Get
		End Property
			
		Public Shared ReadOnly Property MSEvents As SqliteParameter
			Get
				Return New SqliteParameter("@MSEvents", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property MDEvents As SqliteParameter
			Get
				Return New SqliteParameter("@MDEvents", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property WSEvents As SqliteParameter
			Get
				Return New SqliteParameter("@WSEvents", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property WDEvents As SqliteParameter
			Get
				Return New SqliteParameter("@WDEvents", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property XDEvents As SqliteParameter
			Get
				Return New SqliteParameter("@XDEvents", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property HostCountry As SqliteParameter
			Get
				Return New SqliteParameter("@HostCountry", DbType.String)
			End Get
		End Property
			
		Public Shared ReadOnly Property HostCity As SqliteParameter
			Get
				Return New SqliteParameter("@HostCity", DbType.String)
			End Get
		End Property
			
		Public Shared ReadOnly Property MSWin As SqliteParameter
			Get
				Return New SqliteParameter("@MSWin", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property MDWin As SqliteParameter
			Get
				Return New SqliteParameter("@MDWin", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property WSWin As SqliteParameter
			Get
				Return New SqliteParameter("@WSWin", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property WDWin As SqliteParameter
			Get
				Return New SqliteParameter("@WDWin", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property XDWin As SqliteParameter
			Get
				Return New SqliteParameter("@XDWin", DbType.Int64)
			End Get
		End Property
			
		Public Shared ReadOnly Property Status As SqliteParameter
			Get
				Return New SqliteParameter("@Status", DbType.String)
			End Get
		End Property
			
	End Class

		
    ''' <summary>
    ''' Database column names. The Get/Set helpers, the SourceColumn bindings and the clause
    ''' parameters refer to columns through these constants, but the SQL text repeats the names
    ''' literally, so a rename must touch both.
    ''' </summary>
    Public class ColumnNames
		Public Const TournamentID As String = "TournamentID"
		Public Const OrgID As String = "OrgID"
		Public Const StartDate As String = "StartDate"
		Public Const MSEvents As String = "MSEvents"
		Public Const MDEvents As String = "MDEvents"
		Public Const WSEvents As String = "WSEvents"
		Public Const WDEvents As String = "WDEvents"
		Public Const XDEvents As String = "XDEvents"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const MSWin As String = "MSWin"
		Public Const MDWin As String = "MDWin"
		Public Const WSWin As String = "WSWin"
		Public Const WDWin As String = "WDWin"
		Public Const XDWin As String = "XDWin"
		Public Const Status As String = "Status"


		''' <summary>
		''' Builds the lookup table on the first call and keeps it in the shared field for every
		''' later call. Each column maps to a property of the same name, so "MSWin" gives "MSWin". A
		''' name not in the table, including one that differs only in case such as "mswin", gives
		''' Nothing, because the Hashtable uses case-sensitive string keys and returns Nothing for a
		''' missing key.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String
			If ht Is Nothing Then
				ht = new Hashtable
				ht(ColumnNames.TournamentID) = ColumnNames.TournamentID
				ht(ColumnNames.OrgID) = ColumnNames.OrgID
				ht(ColumnNames.StartDate) = ColumnNames.StartDate
				ht(ColumnNames.MSEvents) = ColumnNames.MSEvents
				ht(ColumnNames.MDEvents) = ColumnNames.MDEvents
				ht(ColumnNames.WSEvents) = ColumnNames.WSEvents
				ht(ColumnNames.WDEvents) = ColumnNames.WDEvents
				ht(ColumnNames.XDEvents) = ColumnNames.XDEvents
				ht(ColumnNames.HostCountry) = ColumnNames.HostCountry
				ht(ColumnNames.HostCity) = ColumnNames.HostCity
				ht(ColumnNames.MSWin) = ColumnNames.MSWin
				ht(ColumnNames.MDWin) = ColumnNames.MDWin
				ht(ColumnNames.WSWin) = ColumnNames.WSWin
				ht(ColumnNames.WDWin) = ColumnNames.WDWin
				ht(ColumnNames.XDWin) = ColumnNames.XDWin
				ht(ColumnNames.Status) = ColumnNames.Status

			End If
			Return CType(ht(columnName), String)
		End Function

		''' <summary>
		''' Shared by all instances and filled once; it stays Nothing until the first ToPropertyName
		''' call.
		''' </summary>
		shared ht As Hashtable = Nothing		
	End Class

    ''' <summary>
    ''' Names of the typed properties. ToColumnName maps them back to column names.
    ''' </summary>
    Public class PropertyNames
		Public Const TournamentID As String = "TournamentID"
		Public Const OrgID As String = "OrgID"
		Public Const StartDate As String = "StartDate"
		Public Const MSEvents As String = "MSEvents"
		Public Const MDEvents As String = "MDEvents"
		Public Const WSEvents As String = "WSEvents"
		Public Const WDEvents As String = "WDEvents"
		Public Const XDEvents As String = "XDEvents"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const MSWin As String = "MSWin"
		Public Const MDWin As String = "MDWin"
		Public Const WSWin As String = "WSWin"
		Public Const WDWin As String = "WDWin"
		Public Const XDWin As String = "XDWin"
		Public Const Status As String = "Status"


		''' <summary>
		''' Uses the same lazy shared table approach as ToPropertyName, but keyed by property name.
		''' Inside this class, TournamentID and the others refer to the PropertyNames constants, so
		''' keys are property names and values are column names. An unknown or differently cased
		''' name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String
			If ht Is Nothing Then
				ht = new Hashtable
				ht(TournamentID) = ColumnNames.TournamentID
				ht(OrgID) = ColumnNames.OrgID
				ht(StartDate) = ColumnNames.StartDate
				ht(MSEvents) = ColumnNames.MSEvents
				ht(MDEvents) = ColumnNames.MDEvents
				ht(WSEvents) = ColumnNames.WSEvents
				ht(WDEvents) = ColumnNames.WDEvents
				ht(XDEvents) = ColumnNames.XDEvents
				ht(HostCountry) = ColumnNames.HostCountry
				ht(HostCity) = ColumnNames.HostCity
				ht(MSWin) = ColumnNames.MSWin
				ht(MDWin) = ColumnNames.MDWin
				ht(WSWin) = ColumnNames.WSWin
				ht(WDWin) = ColumnNames.WDWin
				ht(XDWin) = ColumnNames.XDWin
				ht(Status) = ColumnNames.Status

			End If
			Return CType(ht(propertyName), String)
		End Function

		''' <summary>
		''' This shared table is separate from the one in ColumnNames and is built on the first use
		''' of ToColumnName.
		''' </summary>
		shared ht As Hashtable = Nothing		
	End Class
	
	''' <summary>
	''' Names of the s_ string accessors, each formed by adding an s_ prefix to the property name.
	''' No lookup table is built for these.
	''' </summary>
	Public class StringPropertyNames
		Public Const TournamentID As String = "s_TournamentID"
		Public Const OrgID As String = "s_OrgID"
		Public Const StartDate As String = "s_StartDate"
		Public Const MSEvents As String = "s_MSEvents"
		Public Const MDEvents As String = "s_MDEvents"
		Public Const WSEvents As String = "s_WSEvents"
		Public Const WDEvents As String = "s_WDEvents"
		Public Const XDEvents As String = "s_XDEvents"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		Public Const MSWin As String = "s_MSWin"
		Public Const MDWin As String = "s_MDWin"
		Public Const WSWin As String = "s_WSWin"
		Public Const WDWin As String = "s_WDWin"
		Public Const XDWin As String = "s_XDWin"
		Public Const Status As String = "s_Status"

	End Class
	
End Class
