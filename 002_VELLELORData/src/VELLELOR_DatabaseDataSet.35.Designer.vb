Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewSamoKontektiRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As viewSamoKontektiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vievOsobeKontaktiKontaktiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vievOsobeKontaktiKontaktiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vievOsobeKontaktiKontaktiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vievOsobeKontaktiKontaktiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViewBiljeskeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ViewBiljeskeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ViewBiljeskeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ViewBiljeskeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewImenikKontaktOsobaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As viewImenikKontaktOsobaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As viewImenikKontaktOsobaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As viewImenikKontaktOsobaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLicRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLicRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLicRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLicRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub VIEW1RowChangeEventHandler(ByVal sender As Object, ByVal e As VIEW1RowChangeEvent)
    
    Public Delegate Sub ViewBiljeskeRowChangeEventHandler(ByVal sender As Object, ByVal e As ViewBiljeskeRowChangeEvent)
    
    Public Delegate Sub tbkBiljeskeKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As tbkBiljeskeKontaktiRowChangeEvent)
    
    Public Delegate Sub tblAppUsersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAppUsersRowChangeEvent)
    
    Public Delegate Sub tblVELLELOROsnovnoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblVELLELOROsnovnoRowChangeEvent)
    
    Public Delegate Sub tblDjelatnostRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDjelatnostRowChangeEvent)
    
    Public Delegate Sub tblDrzavaRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDrzavaRowChangeEvent)
    
    Public Delegate Sub tblGradRowChangeEventHandler(ByVal sender As Object, ByVal e As tblGradRowChangeEvent)
    
    Public Delegate Sub tblKategorijaKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As tblKategorijaKontaktiRowChangeEvent)
    
    Public Delegate Sub tblKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As tblKontaktiRowChangeEvent)
    
    Public Delegate Sub tblLicRowChangeEventHandler(ByVal sender As Object, ByVal e As tblLicRowChangeEvent)
    
    Public Delegate Sub tblOsobeKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As tblOsobeKontaktiRowChangeEvent)
    
    Public Delegate Sub tblPartnerKontaktOsobaRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPartnerKontaktOsobaRowChangeEvent)
    
    Public Delegate Sub tblPartnerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPartnerRowChangeEvent)
    
    Public Delegate Sub tblProgramiRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProgramiRowChangeEvent)
    
    Public Delegate Sub tblUserGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblUserGroupsRowChangeEvent)
    
    Public Delegate Sub vievOsobeKontaktiKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As vievOsobeKontaktiKontaktiRowChangeEvent)
    
    Public Delegate Sub vievOsobeKontaktiListRowChangeEventHandler(ByVal sender As Object, ByVal e As vievOsobeKontaktiListRowChangeEvent)
    
    Public Delegate Sub viewAdresarKontakOsobePartnerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewAdresarKontakOsobePartnerRowChangeEvent)
    
    Public Delegate Sub viewAdresarPartnera1RowChangeEventHandler(ByVal sender As Object, ByVal e As viewAdresarPartnera1RowChangeEvent)
    
    Public Delegate Sub viewAdresarPartneraRowChangeEventHandler(ByVal sender As Object, ByVal e As viewAdresarPartneraRowChangeEvent)
    
    Public Delegate Sub viewDistinctKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As viewDistinctKontaktiRowChangeEvent)
    
    Public Delegate Sub viewGradoviRowChangeEventHandler(ByVal sender As Object, ByVal e As viewGradoviRowChangeEvent)
    
    Public Delegate Sub viewImenikKontaktOsobaRowChangeEventHandler(ByVal sender As Object, ByVal e As viewImenikKontaktOsobaRowChangeEvent)
    
    Public Delegate Sub viewKontaktOsobaPartnerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewKontaktOsobaPartnerRowChangeEvent)
    
    Public Delegate Sub viewKontaktPartnerListRowChangeEventHandler(ByVal sender As Object, ByVal e As viewKontaktPartnerListRowChangeEvent)
    
    Public Delegate Sub viewKontaktPartnerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewKontaktPartnerRowChangeEvent)
    
    Public Delegate Sub viewKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As viewKontaktiRowChangeEvent)
    
    Public Delegate Sub viewKontaktiUperiodu1RowChangeEventHandler(ByVal sender As Object, ByVal e As viewKontaktiUperiodu1RowChangeEvent)
    
    Public Delegate Sub viewNeobavljeniKontakti1RowChangeEventHandler(ByVal sender As Object, ByVal e As viewNeobavljeniKontakti1RowChangeEvent)
    
    Public Delegate Sub viewOsobeKontaktiRowChangeEventHandler(ByVal sender As Object, ByVal e As viewOsobeKontaktiRowChangeEvent)
    
    Public Delegate Sub viewOsobePartneriListRowChangeEventHandler(ByVal sender As Object, ByVal e As viewOsobePartneriListRowChangeEvent)
    
    Public Delegate Sub viewPopisKontakata3BiljeskeRowChangeEventHandler(ByVal sender As Object, ByVal e As viewPopisKontakata3BiljeskeRowChangeEvent)
    
    Public Delegate Sub viewPopisKontakata3GlavniRowChangeEventHandler(ByVal sender As Object, ByVal e As viewPopisKontakata3GlavniRowChangeEvent)
    
    Public Delegate Sub viewSamoKontektiRowChangeEventHandler(ByVal sender As Object, ByVal e As viewSamoKontektiRowChangeEvent)
    
End Class
