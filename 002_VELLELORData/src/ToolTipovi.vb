''' <summary>
''' Picks localized tooltip text for the edit, add and delete controls. Each property returns the
''' plain action text when the action is enabled, and otherwise consults the permission flags on
''' frmPocetna.
''' </summary>
Public Class ToolTipovi
    Public ReadOnly Property ToolTipEdit(ByVal Omoguceno As Boolean) As String
        Get
            If Omoguceno = True Then
                Return My.Resources.Jezik.ToolTipEdit
            Else
                ' A disabled control with edit permission still shows the normal edit text; only a
                ' missing permission changes it.
                If frmPocetna.Izmjene Then Return My.Resources.Jezik.ToolTipEdit _
                    Else Return My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF
            End If

        End Get
    End Property
    Public ReadOnly Property ToolTipDodaj(ByVal Omoguceno As Boolean, Optional ByVal RezToolTip As String = "c") As String
        Get
            If Omoguceno = True Then
                Return My.Resources.Jezik.ToolTipDodaj
            Else
                If frmPocetna.Dodavanje Then
                    ' "c" marks that no custom text was passed; any other value is returned
                    ' instead.
                    If RezToolTip <> "c" Then Return RezToolTip _
                    Else Return My.Resources.Jezik.ToolTipDodaj
                Else
                    Return My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' As the Default property, an instance can be indexed directly with the count and flag.
    ''' </summary>
    Default Public ReadOnly Property ToolTipBrisanje(ByVal BindingSourceCount As Integer, ByVal Omoguceno As Boolean) As String
        Get
            If Omoguceno = True Then
                Return My.Resources.Jezik.ToolTipObrisi
            Else

                If frmPocetna.Brisanje Then
                    ' Example: disabled with permission and 3 rows gives the off text, while 0
                    ' rows gives the ordinary delete text.
                    If BindingSourceCount > 0 Then
                        Return My.Resources.Jezik.ToolTipObrisiOff
                    Else
                        Return My.Resources.Jezik.ToolTipObrisi
                    End If

                Else
                    Return My.Resources.Jezik.ToolTipDozvolaBrisanjeOFF
                End If
            End If
        End Get
    End Property

End Class
