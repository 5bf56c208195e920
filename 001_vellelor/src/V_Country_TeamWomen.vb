' Exposes rows of V_Country_TeamWomen as a dOOdads SQLite entity with four columns: CountryID,
' CountryName, Region and TotalPlayers. Each column can be read both as a typed property and as an
' s_ string property. Where and Aggregate hand out clause objects that create WhereParameter or
' AggregateParameter objects, register them on the entity's Query and cache them per column, and
' LoadAll then runs that Query. Parameters, ColumnNames and PropertyNames provide the SQLite
' parameter types and name maps used along the way, and the insert, update and delete command
' overrides all return Nothing.
Imports System.Data.Common
Imports System.Data.SqlTypes
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

Public Class V_Country_TeamWomen
    Inherits SQLiteEntity

    ''' <summary>
    ''' Both names are set before any Where, Aggregate or LoadAll use, so every query this entity
    ''' builds reads from V_Country_TeamWomen.
    ''' </summary>
    Public Sub New()
        Me.QuerySource = "V_Country_TeamWomen"
        Me.MappingName = "V_Country_TeamWomen"
    End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Keeps one WhereParameter per column for the owning entity. The first read of a column
    ''' property creates it through TearOff, which also adds it to the entity's Query. Later reads
    ''' return the same object, so assigning its value again alters one existing condition instead
    ''' of adding another.
    ''' </summary>
    Public Class WhereClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created on first use and reused for the life of this clause; it only keeps a reference
        ''' back to the clause.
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
        ''' Unlike the cached WhereClause properties, every read here builds a fresh parameter and
        ''' adds it to the Query, so two reads of TearOff.CountryID give two independent conditions
        ''' on that column, such as a lower and an upper bound.
        ''' </summary>
        Public Class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub

            Public ReadOnly Property CountryID() As WhereParameter
                Get
                    ' The operand begins as Equal and the caller may change it on the returned
                    ' object; Parameters.CountryID gives a new SQLiteParameter on each read, so
                    ' conditions never share a parameter object.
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

            Public ReadOnly Property Region() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.Region, Parameters.Region, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property

            Public ReadOnly Property TotalPlayers() As WhereParameter
                Get
                    Dim where As WhereParameter = New WhereParameter(ColumnNames.TotalPlayers, Parameters.TotalPlayers, WhereParameter.Operand.Equal)
                    Me._clause._entity.Query.AddWhereParemeter(where)
                    Return where
                End Get
            End Property


            Private _clause as WhereClause
        End Class
#End Region	

        ''' <summary>
        ''' Returns the cached parameter if one exists; only the first read goes through TearOff and
        ''' so registers a condition with the Query.
        ''' </summary>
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

        Public ReadOnly Property Region() As WhereParameter 
            Get
                If _Region_W Is Nothing Then
                    _Region_W = TearOff.Region
                End If
                Return _Region_W
            End Get
        End Property

        Public ReadOnly Property TotalPlayers() As WhereParameter 
            Get
                If _TotalPlayers_W Is Nothing Then
                    _TotalPlayers_W = TearOff.TotalPlayers
                End If
                Return _TotalPlayers_W
            End Get
        End Property

        Private _CountryID_W As WhereParameter = Nothing
        Private _CountryName_W As WhereParameter = Nothing
        Private _Region_W As WhereParameter = Nothing
        Private _TotalPlayers_W As WhereParameter = Nothing

		''' <summary>
		''' Emptying the cached fields and flushing the Query must happen together: with only the
		''' flush, a cached property would keep returning a parameter the Query no longer holds and
		''' would never add it again.
		''' </summary>
		Public Sub WhereClauseReset()

			_CountryID_W = Nothing
			_CountryName_W = Nothing
			_Region_W = Nothing
			_TotalPlayers_W = Nothing
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	


#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Applies the WhereClause pattern to aggregates: each column property lazily creates one
    ''' AggregateParameter through TearOff, adds it to the Query and caches it; these parameters
    ''' take no operand.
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

		Public ReadOnly Property TotalPlayers() As AggregateParameter 
			Get
				If _TotalPlayers_W Is Nothing Then
					_TotalPlayers_W = TearOff.TotalPlayers
				End If
				Return _TotalPlayers_W
			End Get
		End Property

		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _Region_W As AggregateParameter = Nothing
		Private _TotalPlayers_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cache and flushes the Query's aggregate parameters together, for the same
		''' reason as WhereClauseReset; where parameters stay in place.
		''' </summary>
		Public Sub AggregateClauseReset()

		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_Region_W = Nothing
		_TotalPlayers_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read creates and registers another AggregateParameter, so two reads of one column
		''' add two aggregates to the Query.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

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

			Public ReadOnly Property Region() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Region, Parameters.Region)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TotalPlayers() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TotalPlayers, Parameters.TotalPlayers)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			Private _clause as AggregateClause
		End Class
#End Region	

    End Class	

#End Region	

    Public Overrides Sub AddNew()
        MyBase.AddNew()
    End Sub

	''' <summary>
	''' Releases both clause objects before the base flush, so the next Where or Aggregate read
	''' starts from an empty cache and registers new parameters rather than returning ones from
	''' before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing
		MyBase.FlushData()
	End Sub
		
    ''' <summary>
    ''' Runs the Query with "AND" as the conjunction and flushes nothing first, so where conditions
    ''' registered earlier still apply and are combined with AND; Query.Load's result is returned as
    ''' is.
    ''' </summary>
    Public Function LoadAll() As Boolean
        Return Me.Query.Load("AND")
    End Function

	#Region "Where Clause"
    ''' <summary>
    ''' Created lazily and kept until FlushData clears it, so all column reads through Where on this
    ''' entity share one cache.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If Me._whereClause Is Nothing Then
                Me._whereClause = New WhereClause(Me)
            End If

            Return Me._whereClause
        End Get
    End Property
	
	#Region "Aggregate Clause"
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If Me._aggregateClause Is Nothing Then
                Me._aggregateClause = New AggregateClause(Me)
            End If

            Return Me._aggregateClause
        End Get
    End Property
		
	#End Region	
	
	#End Region	

	''' <summary>
	''' Returns no command, so this entity supplies the base class nothing to run for inserts; the
	''' update and delete overrides below behave the same.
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

#Region "Parameters"
	''' <summary>
	''' Each property returns a new SQLiteParameter named after its column: Int64 for CountryID and
	''' TotalPlayers and String for CountryName and Region, in line with the Long and String typed
	''' properties.
	''' </summary>
	Protected class Parameters
	
		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryID", DbType.Int64)
			End Get
		End Property
	
		Public Shared ReadOnly Property CountryName As SQLiteParameter
			Get
				Return New SQLiteParameter("CountryName", DbType.String)
			End Get
		End Property
	
		Public Shared ReadOnly Property Region As SQLiteParameter
			Get
				Return New SQLiteParameter("Region", DbType.String)
			End Get
		End Property
	
		Public Shared ReadOnly Property TotalPlayers As SQLiteParameter
			Get
				Return New SQLiteParameter("TotalPlayers", DbType.Int64)
			End Get
		End Property
	
	End Class
#End Region		

#Region "ColumnNames"
    ''' <summary>
    ''' Column name constants; each value equals its property name, so the maps below give back
    ''' their input for known names.
    ''' </summary>
    Public Class ColumnNames
	
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String =  "CountryName"
		Public Const Region As String =  "Region"
		Public Const TotalPlayers As String =  "TotalPlayers"
	
		''' <summary>
		''' Fills the lookup table on the first call and reuses it afterwards. For example,
		''' "TotalPlayers" maps to "TotalPlayers", and an unknown name returns Nothing because the
		''' Hashtable indexer yields Nothing for a missing key.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String
	
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(CountryID) = PropertyNames.CountryID
				ht(CountryName) = PropertyNames.CountryName
				ht(Region) = PropertyNames.Region
				ht(TotalPlayers) = PropertyNames.TotalPlayers
	
			End If
			
			Return CType(ht(columnName), String)
			
		End Function
	
        Shared Private ht As Hashtable = Nothing			
    End Class	
#End Region	

#Region "PropertyNames"
    Public Class PropertyNames
	
		Public Const CountryID As String = "CountryID" 
		Public Const CountryName As String = "CountryName" 
		Public Const Region As String = "Region" 
		Public Const TotalPlayers As String = "TotalPlayers" 	
	
		''' <summary>
		''' Inverse of ColumnNames.ToPropertyName, with the same lazily built table and the same
		''' Nothing result for a name it does not hold.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String
		
			If ht Is Nothing Then
		
				ht = new Hashtable
			
				ht(CountryID) = ColumnNames.CountryID
				ht(CountryName) = ColumnNames.CountryName
				ht(Region) = ColumnNames.Region
				ht(TotalPlayers) = ColumnNames.TotalPlayers
	
			End If
		
			Return CType(ht(propertyName), String)
		
		End Function
	
        Shared Private ht As Hashtable = Nothing
	End Class	
#End Region	
	
#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ string properties below, each being the column name with an s_ prefix.
    ''' </summary>
    Public Class StringPropertyNames
	
		Public Const CountryID As String = "s_CountryID" 
		Public Const CountryName As String = "s_CountryName" 
		Public Const Region As String = "s_Region" 
		Public Const TotalPlayers As String = "s_TotalPlayers" 
	
	End Class
#End Region		
	
#Region "Properties" 
	''' <summary>
	''' Gets and sets the current row's value through the base class by column name; the s_
	''' properties below wrap the same columns.
	''' </summary>
	Public Overridable Property CountryID As Long
		Get
			Return MyBase.GetLong("CountryID")
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong("CountryID", Value)
		End Set
	End Property

	Public Overridable Property CountryName As String
		Get
			Return MyBase.GetString("CountryName")
		End Get
		Set(ByVal Value As String)
			MyBase.SetString("CountryName", Value)
		End Set
	End Property

	Public Overridable Property Region As String
		Get
			Return MyBase.GetString("Region")
		End Get
		Set(ByVal Value As String)
			MyBase.SetString("Region", Value)
		End Set
	End Property

	Public Overridable Property TotalPlayers As Long
		Get
			Return MyBase.GetLong("TotalPlayers")
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong("TotalPlayers", Value)
		End Set
	End Property


#End Region  

#Region "String Properties" 

	''' <summary>
	''' The getter tests for a null column first and returns an empty string rather than calling
	''' GetLongAsString. The setter takes an empty string as a request to null the column, and
	''' treats Nothing the same way because VB's = operator compares Nothing as empty. Any other
	''' text goes through SetLongAsString and into CountryID; for example, writing "7" and reading
	''' back gives "7", and writing "" and reading back gives "".
	''' </summary>
	Public Overridable Property s_CountryID As String
		Get
			If Me.IsColumnNull("CountryID") Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString("CountryID")
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull("CountryID")
			Else
				Me.CountryID = MyBase.SetLongAsString("CountryID", Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null and empty handling as s_CountryID, with the text passed through SetStringAsString
	''' into CountryName.
	''' </summary>
	Public Overridable Property s_CountryName As String
		Get
			If Me.IsColumnNull("CountryName") Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString("CountryName")
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull("CountryName")
			Else
				Me.CountryName = MyBase.SetStringAsString("CountryName", Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same pattern for Region: an empty or Nothing value nulls the column, and a null column reads
	''' back as an empty string.
	''' </summary>
	Public Overridable Property s_Region As String
		Get
			If Me.IsColumnNull("Region") Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString("Region")
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull("Region")
			Else
				Me.Region = MyBase.SetStringAsString("Region", Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same as s_CountryID for TotalPlayers: non-empty text is converted by SetLongAsString and the
	''' result is assigned through the Long property, so it must be text that converts to a Long.
	''' </summary>
	Public Overridable Property s_TotalPlayers As String
		Get
			If Me.IsColumnNull("TotalPlayers") Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString("TotalPlayers")
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull("TotalPlayers")
			Else
				Me.TotalPlayers = MyBase.SetLongAsString("TotalPlayers", Value)
			End If
		End Set
	End Property


#End Region  

	#Region "Where Clause"
    ''' <summary>
    ''' Backing field for Where; it stays Nothing until the first read and goes back to Nothing on
    ''' FlushData.
    ''' </summary>
    Private _whereClause As WhereClause = Nothing
	#End Region	

	#Region "Aggregate Clause"
	Private _aggregateClause as AggregateClause = Nothing
	#End Region	

End Class
