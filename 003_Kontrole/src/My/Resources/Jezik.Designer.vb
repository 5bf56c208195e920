Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  The calendar texts of UserControl2 and popuppok: Dan1 (Monday) to Dan7 (Sunday) and
    '''  Mjesec01 to Mjesec12.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Jezik

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Kontrole.Jezik", GetType(Jezik).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property Dan1() As String
            Get
                Return ResourceManager.GetString("Dan1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dan2() As String
            Get
                Return ResourceManager.GetString("Dan2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dan3() As String
            Get
                Return ResourceManager.GetString("Dan3", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dan4() As String
            Get
                Return ResourceManager.GetString("Dan4", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dan5() As String
            Get
                Return ResourceManager.GetString("Dan5", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dan6() As String
            Get
                Return ResourceManager.GetString("Dan6", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Dan7() As String
            Get
                Return ResourceManager.GetString("Dan7", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec01() As String
            Get
                Return ResourceManager.GetString("Mjesec01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec02() As String
            Get
                Return ResourceManager.GetString("Mjesec02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec03() As String
            Get
                Return ResourceManager.GetString("Mjesec03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec04() As String
            Get
                Return ResourceManager.GetString("Mjesec04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec05() As String
            Get
                Return ResourceManager.GetString("Mjesec05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec06() As String
            Get
                Return ResourceManager.GetString("Mjesec06", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec07() As String
            Get
                Return ResourceManager.GetString("Mjesec07", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec08() As String
            Get
                Return ResourceManager.GetString("Mjesec08", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec09() As String
            Get
                Return ResourceManager.GetString("Mjesec09", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec10() As String
            Get
                Return ResourceManager.GetString("Mjesec10", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec11() As String
            Get
                Return ResourceManager.GetString("Mjesec11", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mjesec12() As String
            Get
                Return ResourceManager.GetString("Mjesec12", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
