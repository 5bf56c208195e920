' Stand-in for MyGeneration.dOOdads.WhereParameter and AggregateParameter: one condition, or one
' aggregate, on a column. Only what is set takes part in the query; the enums carry every spelling
' the callers use.
Imports Finisar.SQLite

Public Class WhereParameter

    ''' <summary>
    ''' This stub leaves out operands that dOOdads also has, such as Between, IsNotNull, NotIn and
    ''' NotLike.
    ''' </summary>
    Public Enum Operand
        Equal
        Equal_ = Equal
        EQ = Equal
        NotEqual
        NotEqual_ = NotEqual
        GreaterThan
        GreaterThanOrEqual
        LessThan
        LessThanOrEqual
        [Like]
        IsNull
        [In]
    End Enum

    Public Enum Conj
        [And]
        AND_ = [And]
        AndOp = [And]
        [Or]
        OR_ = [Or]
    End Enum

    Public Enum Dir
        ASC
        DESC
    End Enum

    Private _value As Object
    Private _operator As Operand
    Private _conjuction As Conj

    Friend ReadOnly Column As String
    Friend ReadOnly Type As DbType
    Friend IsDirty As Boolean
    Friend HasConjuction As Boolean

    Public Sub New(column As String, param As SQLiteParameter, Optional op As Operand = Operand.Equal)
        Me.Column = column
        Type = param.DbType
        _operator = op
    End Sub

    Public Property Value As Object
        Get
            Return _value
        End Get
        Set(value As Object)
            _value = value
            IsDirty = True
        End Set
    End Property

    Public Property [Operator] As Operand
        Get
            Return _operator
        End Get
        Set(value As Operand)
            _operator = value
            IsDirty = True
        End Set
    End Property

    Public Property Conjuction As Conj
        Get
            Return _conjuction
        End Get
        Set(value As Conj)
            _conjuction = value
            IsDirty = True
            HasConjuction = True
        End Set
    End Property
End Class

Public Class AggregateParameter

    ''' <summary>
    ''' Only Count is defined here. dOOdads also offers Sum, Avg, Min and Max.
    ''' </summary>
    Public Enum Func
        Count
    End Enum

    Private _function As Func

    Friend ReadOnly Column As String
    Friend IsDirty As Boolean

    Public Sub New(column As String, param As SQLiteParameter)
        Me.Column = column
    End Sub

    Public Property [Function] As Func
        Get
            Return _function
        End Get
        Set(value As Func)
            _function = value
            IsDirty = True
        End Set
    End Property
End Class
