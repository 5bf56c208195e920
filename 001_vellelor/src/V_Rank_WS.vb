' Maps rows from the SQLite source named V_Rank_WS onto a dOOdads entity with ten columns, each
' exposed as a string, and builds filter and aggregate conditions for loading them. Callers add
' conditions through Where or Aggregate, which lazily create clause objects bound to this entity.
' Each column property on a clause adds its parameter to the entity's Query once and caches it,
' while the TearOff helpers add a fresh parameter on every read. LoadAll then runs Query.Load with
' "AND", and the typed and s_ properties read and write the loaded row through the base class by
' column name. FlushData and the two Reset methods drop cached clause state, so a later query
' starts from new parameter objects.
#Region "Using directives"
Imports System.Data.SqlTypes

Imports MyGeneration.dOOdads
Imports Finisar.SQLite
#End Region

''' <summary>
''' All ten columns are read and written as String, and every filter parameter is built with
''' DbType.String, so filter values are bound as text whatever type the column holds in the
''' database.
''' </summary>
Public Class V_Rank_WS
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Holds one cached WhereParameter per column plus one TearOff helper, all tied to the entity
    ''' passed to the constructor. The parameters live in that entity's Query, not in this object,
    ''' so this class only remembers which ones it has already added.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
        ''' <summary>
        ''' Every getter here builds a new WhereParameter with the Equal operand and adds it to the
        ''' Query before returning it. Reading the same property twice therefore adds two
        ''' conditions. For example, reading TearOff.Point twice puts two separate Point parameters
        ''' into the Query, which the cached WhereClause.Point cannot do.
        ''' </summary>
        Public class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub
	
	
            ''' <summary>
            ''' Pairs the column-name constant with a new SQLiteParameter from Parameters.RankID, so
            ''' each condition gets its own parameter object. Equal is the operand given at
            ''' construction.
            ''' </summary>
            Public ReadOnly Property RankID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.RankID, Parameters.RankID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property RankDate() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.RankDate, Parameters.RankDate, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            ''' <summary>
            ''' Events is bracketed because it is a reserved word in Visual Basic. The column name
            ''' it maps to is still the plain string "Events".
            ''' </summary>
            Public ReadOnly Property [Events]() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.[Events], Parameters.[Events], WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property ID() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Point() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property Total() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Total, Parameters.Total, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property PlayerName() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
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
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property CountryCode() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode, Parameters.CountryCode, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            ''' <summary>
            ''' Set once in the constructor. Going through _clause._entity gives the tear-off the
            ''' same entity its clause was built for, and this works because a nested class can read
            ''' private members of its enclosing class.
            ''' </summary>
            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' The first read creates the parameter through TearOff, which also adds it to the Query,
        ''' and caches it. Later reads return the same object without adding it again, so reading
        ''' Where.RankID twice yields one condition. The cache lasts until WhereClauseReset runs, or
        ''' until the entity discards this clause in FlushData.
        ''' </summary>
        Public ReadOnly Property RankID() As WhereParameter 
            Get
                If _RankID_W Is Nothing Then
                    _RankID_W = TearOff.RankID
                End If
                Return _RankID_W
            End Get
        End Property

        Public ReadOnly Property RankDate() As WhereParameter 
            Get
                If _RankDate_W Is Nothing Then
                    _RankDate_W = TearOff.RankDate
                End If
                Return _RankDate_W
            End Get
        End Property

        Public ReadOnly Property [Events]() As WhereParameter 
            Get
                If _Events_W Is Nothing Then
                    _Events_W = TearOff.[Events]
                End If
                Return _Events_W
            End Get
        End Property

        Public ReadOnly Property ID() As WhereParameter 
            Get
                If _ID_W Is Nothing Then
                    _ID_W = TearOff.ID
                End If
                Return _ID_W
            End Get
        End Property

        Public ReadOnly Property Point() As WhereParameter 
            Get
                If _Point_W Is Nothing Then
                    _Point_W = TearOff.Point
                End If
                Return _Point_W
            End Get
        End Property

        Public ReadOnly Property Total() As WhereParameter 
            Get
                If _Total_W Is Nothing Then
                    _Total_W = TearOff.Total
                End If
                Return _Total_W
            End Get
        End Property

        Public ReadOnly Property PlayerName() As WhereParameter 
            Get
                If _PlayerName_W Is Nothing Then
                    _PlayerName_W = TearOff.PlayerName
                End If
                Return _PlayerName_W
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

        Public ReadOnly Property CountryName() As WhereParameter 
            Get
                If _CountryName_W Is Nothing Then
                    _CountryName_W = TearOff.CountryName
                End If
                Return _CountryName_W
            End Get
        End Property

        ''' <summary>
        ''' All ten cached properties follow the same pattern. A new column kept in this pattern
        ''' needs a tear-off getter, a cached getter, a cache field and a line in WhereClauseReset,
        ''' added together.
        ''' </summary>
        Public ReadOnly Property CountryCode() As WhereParameter 
            Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
                Return _CountryCode_W
            End Get
        End Property

	''' <summary>
	''' A field that is Nothing means no parameter has been added for that column through the cached
	''' path since construction or the last WhereClauseReset.
	''' </summary>
	Private _RankID_W As WhereParameter = Nothing
	Private _RankDate_W As WhereParameter = Nothing
	Private _Events_W As WhereParameter = Nothing
	Private _ID_W As WhereParameter = Nothing
	Private _Point_W As WhereParameter = Nothing
	Private _Total_W As WhereParameter = Nothing
	Private _PlayerName_W As WhereParameter = Nothing
	Private _CountryID_W As WhereParameter = Nothing
	Private _CountryName_W As WhereParameter = Nothing
	Private _CountryCode_W As WhereParameter = Nothing

        ''' <summary>
        ''' Clears the caches and then flushes the Query, and both halves matter. Flushing alone
        ''' would leave cached parameters that later reads return without adding them again, so new
        ''' conditions would not reach the Query. Clearing alone would leave the old conditions in
        ''' the Query.
        ''' </summary>
        Public Sub WhereClauseReset()

	_RankID_W = Nothing
	_RankDate_W = Nothing
	_Events_W = Nothing
	_ID_W = Nothing
	_Point_W = Nothing
	_Total_W = Nothing
	_PlayerName_W = Nothing
	_CountryID_W = Nothing
	_CountryName_W = Nothing
	_CountryCode_W = Nothing
            ' Tear-off parameters have no cache in this class, so this call is the only part of
            ' the reset that concerns them.
            Me._entity.Query.FlushWhereParameters()

        End Sub
	
	''' <summary>
	''' The entity given here is the one whose Query receives every parameter. The enclosing class's
	''' Where property passes Me.
	''' </summary>
	Public Sub New(ByVal entity As BusinessEntity)
		Me._entity = entity
	End Sub
	
		
	''' <summary>
	''' Created on first use and then reused for the life of this clause. It holds only the
	''' back-reference, never parameters, so sharing one instance adds no state.
	''' </summary>
	Public ReadOnly Property TearOff As TearOffWhereParameter
		Get
			If _tearOff Is Nothing Then
				_tearOff = new TearOffWhereParameter(Me)
			End If

			Return _tearOff
		End Get
	End Property

	Private _tearOff As TearOffWhereParameter
	Private _entity As BusinessEntity
    End Class


    ''' <summary>
    ''' Creates the clause bound to this entity on first read and returns the same instance
    ''' afterwards. Once FlushData sets the field to Nothing, the next read builds a new clause
    ''' whose caches all start empty.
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
    ''' Mirrors WhereClause but builds AggregateParameter objects, which are added through
    ''' AddAggregateParameter and given no operand. Its caches and its reset are independent of the
    ''' where clause.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
	''' <summary>
	''' Each getter adds a new aggregate parameter on every read. For example, reading TearOff.Total
	''' twice adds two Total aggregate parameters to the Query.
	''' </summary>
	public class TearOffAggregateParameter

		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
	
	
		Public ReadOnly Property RankID() As AggregateParameter
			Get
				' The local is named where although it holds an AggregateParameter. It is passed
				' to AddAggregateParameter, not to the where list.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankID, Parameters.RankID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property RankDate() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.RankDate, Parameters.RankDate)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property [Events]() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.[Events], Parameters.[Events])
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property ID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID, Parameters.ID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Total() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Total, Parameters.Total)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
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
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode, Parameters.CountryCode)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


		''' <summary>
		''' Set once by the constructor and used only to reach the entity's Query.
		''' </summary>
		Private _clause as AggregateClause
	End Class
#End Region	

		''' <summary>
		''' Caches the first tear-off result, so repeated reads of Aggregate.RankID add a single
		''' aggregate parameter until AggregateClauseReset or FlushData.
		''' </summary>
		Public ReadOnly Property RankID() As AggregateParameter 
			Get
				If _RankID_W Is Nothing Then
					_RankID_W = TearOff.RankID
				End If
				Return _RankID_W
			End Get
		End Property

		Public ReadOnly Property RankDate() As AggregateParameter 
			Get
				If _RankDate_W Is Nothing Then
					_RankDate_W = TearOff.RankDate
				End If
				Return _RankDate_W
			End Get
		End Property

		Public ReadOnly Property [Events]() As AggregateParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.[Events]
				End If
				Return _Events_W
			End Get
		End Property

		Public ReadOnly Property ID() As AggregateParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property

		Public ReadOnly Property Point() As AggregateParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Public ReadOnly Property Total() As AggregateParameter 
			Get
				If _Total_W Is Nothing Then
					_Total_W = TearOff.Total
				End If
				Return _Total_W
			End Get
		End Property

		Public ReadOnly Property PlayerName() As AggregateParameter 
			Get
				If _PlayerName_W Is Nothing Then
					_PlayerName_W = TearOff.PlayerName
				End If
				Return _PlayerName_W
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

		Public ReadOnly Property CountryCode() As AggregateParameter 
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		''' <summary>
		''' Nothing means no aggregate parameter for that column has been added through the cached
		''' path since the last reset.
		''' </summary>
		Private _RankID_W As AggregateParameter = Nothing
		Private _RankDate_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_W As AggregateParameter = Nothing
		Private _Point_W As AggregateParameter = Nothing
		Private _Total_W As AggregateParameter = Nothing
		Private _PlayerName_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing

        ''' <summary>
        ''' Uses the same order and reasoning as WhereClauseReset: clear the caches, then flush the
        ''' Query's aggregate parameters. Where parameters are left untouched.
        ''' </summary>
        Public Sub AggregateClauseReset()

		_RankID_W = Nothing
		_RankDate_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_Point_W = Nothing
		_Total_W = Nothing
		_PlayerName_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
        Me._entity.Query.FlushAggregateParameters()

        End Sub
	
	''' <summary>
	''' Receives the entity whose Query collects the aggregate parameters. The Aggregate property
	''' passes Me.
	''' </summary>
	Public Sub New(ByVal entity As BusinessEntity)
		Me._entity = entity
	End Sub
	
		
	''' <summary>
	''' Built lazily once per clause and shared by all cached getters.
	''' </summary>
	Public ReadOnly Property TearOff As TearOffAggregateParameter
		Get
			If _tearOff Is Nothing Then
				_tearOff = new TearOffAggregateParameter(Me)
			End If

			Return _tearOff
		End Get
	End Property

	Private _tearOff As TearOffAggregateParameter
	Private _entity As BusinessEntity
    End Class


    ''' <summary>
    ''' Lazily creates the aggregate clause bound to this entity. FlushData resets the field, so a
    ''' later read yields a clause with empty caches.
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
    ''' Passes "AND" to Query.Load. Nothing is flushed first, so any where or aggregate parameters
    ''' added before this call are still on the Query when it runs.
    ''' </summary>
    Public Function LoadAll() As Boolean

        Return MyBase.Query.Load("AND")

    End Function
    ''' <summary>
    ''' Sets QuerySource and MappingName to the same source name. Both are assigned here, so they
    ''' are in place before any Load call on a new instance.
    ''' </summary>
    Public Sub New() 
        Me.QuerySource = "V_Rank_WS"
        Me.MappingName = "V_Rank_WS"
    End Sub


    ''' <summary>
    ''' Only forwards to the base class. It gives subclasses an override point without changing
    ''' behaviour.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()

	End Sub
	
	''' <summary>
	''' Discards both clause objects before the base flush, so the next Where or Aggregate read
	''' starts with empty caches instead of returning parameters from an earlier query. This method
	''' calls no Query flush itself; anything that clears the Query's parameters is done by
	''' MyBase.FlushData.
	''' </summary>
	Public Overrides Sub FlushData()
        Me._whereClause = Nothing
        Me._aggregateClause = Nothing        
        MyBase.FlushData()
    End Sub
    
#Region "Parameters"
    ''' <summary>
    ''' Each shared getter returns a new SQLiteParameter named by the column constant. Two
    ''' conditions therefore never share one parameter object, even on the same column.
    ''' </summary>
    Protected class Parameters 
        
		Public Shared ReadOnly Property RankID As SQLiteParameter
			Get
				' DbType.String matches the String type of the RankID property. Every other column
				' here uses the same type.
				Return New SQLiteParameter(ColumnNames.RankID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property RankDate As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.RankDate, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property [Events] As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.[Events], DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Point, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Total As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Total, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode, DbType.String)
			End Get
		End Property

    End Class
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' Database column names. They are the keys passed to GetString, SetString, IsColumnNull and
    ''' SetColumnNull, and the names given to filter parameters.
    ''' </summary>
    Public class ColumnNames
        
		Public Const RankID As String = "RankID"
		Public Const RankDate As String = "RankDate"
		Public Const [Events] As String = "Events"
		Public Const ID As String = "ID"
		Public Const Point As String = "Point"
		Public Const Total As String = "Total"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		''' <summary>
		''' Built on the first ToPropertyName call. It is separate from the table in PropertyNames
		''' because each class declares its own shared field.
		''' </summary>
		Shared Private ht as Hashtable = Nothing


		''' <summary>
		''' Fills the table on first call and then looks up the given column name. For example,
		''' ToPropertyName("Point") returns "Point". A name not in the table, such as "s_Point" or
		''' "point" (keys are case-sensitive by default), finds no entry and returns Nothing.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then

				ht = new Hashtable
				
				ht(RankID) = V_Rank_WS.PropertyNames.RankID
				ht(RankDate) = V_Rank_WS.PropertyNames.RankDate
				ht([Events]) = V_Rank_WS.PropertyNames.[Events]
				ht(ID) = V_Rank_WS.PropertyNames.ID
				ht(Point) = V_Rank_WS.PropertyNames.Point
				ht(Total) = V_Rank_WS.PropertyNames.Total
				ht(PlayerName) = V_Rank_WS.PropertyNames.PlayerName
				ht(CountryID) = V_Rank_WS.PropertyNames.CountryID
				ht(CountryName) = V_Rank_WS.PropertyNames.CountryName
				ht(CountryCode) = V_Rank_WS.PropertyNames.CountryCode

			End If

			' A Hashtable returns Nothing for a missing key, and CType passes that through as a
			' Nothing string, not an exception.
			Return CType(ht(columnName),String)

		End Function
		

    End Class
#End Region	

#Region "PropertyNames"
    ''' <summary>
    ''' Property names of the typed accessors. Every name equals its column name, so the two lookup
    ''' functions map each of the ten names to itself.
    ''' </summary>
    Public class PropertyNames
        
		Public Const RankID As String = "RankID"
		Public Const RankDate As String = "RankDate"
		Public Const [Events] As String = "Events"
		Public Const ID As String = "ID"
		Public Const Point As String = "Point"
		Public Const Total As String = "Total"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		Shared Private ht as Hashtable = Nothing


		''' <summary>
		''' Works like ToPropertyName in the other direction. ToColumnName("CountryCode") returns
		''' "CountryCode", and an unknown or s_-prefixed name returns Nothing.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then

				ht = new Hashtable
				
				ht(RankID) = V_Rank_WS.ColumnNames.RankID
				ht(RankDate) = V_Rank_WS.ColumnNames.RankDate
				ht([Events]) = V_Rank_WS.ColumnNames.[Events]
				ht(ID) = V_Rank_WS.ColumnNames.ID
				ht(Point) = V_Rank_WS.ColumnNames.Point
				ht(Total) = V_Rank_WS.ColumnNames.Total
				ht(PlayerName) = V_Rank_WS.ColumnNames.PlayerName
				ht(CountryID) = V_Rank_WS.ColumnNames.CountryID
				ht(CountryName) = V_Rank_WS.ColumnNames.CountryName
				ht(CountryCode) = V_Rank_WS.ColumnNames.CountryCode

			End If

			Return CType(ht(propertyName),String)

		End Function

    End Class
#End Region	

#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ string properties, each with the s_ prefix. No lookup table includes them,
    ''' so they cannot be translated to a column through ToColumnName.
    ''' </summary>
    Public class StringPropertyNames
        
		Public Const RankID As String = "s_RankID"
		Public Const RankDate As String = "s_RankDate"
		Public Const [Events] As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const Point As String = "s_Point"
		Public Const Total As String = "s_Total"
		Public Const PlayerName As String = "s_PlayerName"
		Public Const CountryID As String = "s_CountryID"
		Public Const CountryName As String = "s_CountryName"
		Public Const CountryCode As String = "s_CountryCode"

    End Class
#End Region		
	
#Region "Properties" 
    ''' <summary>
    ''' The typed accessors go straight to GetString and SetString by column name, with no null
    ''' handling of their own. Because they are Overridable and the s_ setters write through them,
    ''' an override also receives values set through s_RankID.
    ''' </summary>
    Public Overridable Property RankID As String
        Get
            Return MyBase.GetString(ColumnNames.RankID)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.RankID, Value)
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

    Public Overridable Property [Events] As String
        Get
            Return MyBase.GetString(ColumnNames.[Events])
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.[Events], Value)
        End Set
    End Property

    Public Overridable Property ID As String
        Get
            Return MyBase.GetString(ColumnNames.ID)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.ID, Value)
        End Set
    End Property

    Public Overridable Property Point As String
        Get
            Return MyBase.GetString(ColumnNames.Point)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Point, Value)
        End Set
    End Property

    Public Overridable Property Total As String
        Get
            Return MyBase.GetString(ColumnNames.Total)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Total, Value)
        End Set
    End Property

    Public Overridable Property PlayerName As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName, Value)
        End Set
    End Property

    Public Overridable Property CountryID As String
        Get
            Return MyBase.GetString(ColumnNames.CountryID)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryID, Value)
        End Set
    End Property

    Public Overridable Property CountryName As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName, Value)
        End Set
    End Property

    Public Overridable Property CountryCode As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode, Value)
        End Set
    End Property


#End Region	

#Region "String Properties" 

    ''' <summary>
    ''' A null column reads as String.Empty instead of Nothing. A caller binding to s_RankID
    ''' therefore always gets a string.
    ''' </summary>
    Public Overridable Property s_RankID As String
        Get
            If Me.IsColumnNull(ColumnNames.RankID) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.RankID)
            End If
        End Get
        Set(ByVal Value As String)
            ' Visual Basic's = on strings treats Nothing as equal to "", so both Nothing and ""
            ' store a null. Reading back then gives "", which means null and empty cannot be told
            ' apart through the s_ properties.
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.RankID)
            Else
                ' Stores the value returned by SetStringAsString through the RankID property, not
                ' directly, so any override of RankID also sees writes made through s_RankID.
                Me.RankID = MyBase.SetStringAsString(ColumnNames.RankID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_RankDate As String
        Get
            If Me.IsColumnNull(ColumnNames.RankDate) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.RankDate)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.RankDate)
            Else
                Me.RankDate = MyBase.SetStringAsString(ColumnNames.RankDate, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Events As String
        Get
            If Me.IsColumnNull(ColumnNames.[Events]) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.[Events])
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.[Events])
            Else
                Me.[Events] = MyBase.SetStringAsString(ColumnNames.[Events], Value)
            End If
        End Set
    End Property

    Public Overridable Property s_ID As String
        Get
            If Me.IsColumnNull(ColumnNames.ID) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.ID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.ID)
            Else
                Me.ID = MyBase.SetStringAsString(ColumnNames.ID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Point As String
        Get
            If Me.IsColumnNull(ColumnNames.Point) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Point)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.Point)
            Else
                ' Point is declared String like every other column, so this class does no numeric
                ' parsing of it. The value is whatever SetStringAsString returns.
                Me.Point = MyBase.SetStringAsString(ColumnNames.Point, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_Total As String
        Get
            If Me.IsColumnNull(ColumnNames.Total) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.Total)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.Total)
            Else
                ' Total follows the same path as Point: an empty or Nothing value becomes a null
                ' column, and anything else is written through the Total property.
                Me.Total = MyBase.SetStringAsString(ColumnNames.Total, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_PlayerName As String
        Get
            If Me.IsColumnNull(ColumnNames.PlayerName) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.PlayerName)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.PlayerName)
            Else
                Me.PlayerName = MyBase.SetStringAsString(ColumnNames.PlayerName, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryID As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryID) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.CountryID)
            Else
                Me.CountryID = MyBase.SetStringAsString(ColumnNames.CountryID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryName As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryName) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryName)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.CountryName)
            Else
                Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_CountryCode As String
        Get
            If Me.IsColumnNull(ColumnNames.CountryCode) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.CountryCode)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = Value Then
                Me.SetColumnNull(ColumnNames.CountryCode)
            Else
                ' Follows the same pattern as the other nine s_ setters, so a new column kept in
                ' this pattern needs a matching s_ property and a StringPropertyNames constant.
                Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
            End If
        End Set
    End Property


#End Region  
	
#Region "Where Clause"
    ''' <summary>
    ''' Nothing until Where is first read, and reset to Nothing by FlushData.
    ''' </summary>
    Private _whereClause as WhereClause = Nothing
#End Region  

#Region "Aggregate Clause"
    ''' <summary>
    ''' Nothing until Aggregate is first read, and reset to Nothing by FlushData.
    ''' </summary>
    Private _aggregateClause as AggregateClause = Nothing
#End Region  	


#Region "ISQLiteEntity Members"
    ''' <summary>
    ''' Returns Nothing, so this class builds no insert command of its own. The update and delete
    ''' builders below do the same, and how SQLiteEntity handles a Nothing command is decided in
    ''' that base class.
    ''' </summary>
    Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
    End Function

    Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
    End Function

    Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
    End Function
#End Region

End Class
