Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub tbl_accRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_accRowChangeEvent)
    
    Public Delegate Sub tbl_addrRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_addrRowChangeEvent)
    
    Public Delegate Sub tbl_appli_legRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_appli_legRowChangeEvent)
    
    Public Delegate Sub tbl_bnkRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_bnkRowChangeEvent)
    
    Public Delegate Sub tbl_catRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_catRowChangeEvent)
    
    Public Delegate Sub tbl_contRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_contRowChangeEvent)
    
    Public Delegate Sub tbl_curRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_curRowChangeEvent)
    
    Public Delegate Sub tbl_custRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_custRowChangeEvent)
    
    Public Delegate Sub tbl_dtlRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_dtlRowChangeEvent)
    
    Public Delegate Sub tbl_dtl_cstRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_dtl_cstRowChangeEvent)
    
    Public Delegate Sub tbl_estRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_estRowChangeEvent)
    
    Public Delegate Sub tbl_faddrRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_faddrRowChangeEvent)
    
    Public Delegate Sub tbl_faxRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_faxRowChangeEvent)
    
    Public Delegate Sub tbl_invRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_invRowChangeEvent)
    
    Public Delegate Sub tbl_legRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_legRowChangeEvent)
    
    Public Delegate Sub tbl_lngRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_lngRowChangeEvent)
    
    Public Delegate Sub tbl_mailRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_mailRowChangeEvent)
    
    Public Delegate Sub tbl_mobilRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_mobilRowChangeEvent)
    
    Public Delegate Sub tbl_ordRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_ordRowChangeEvent)
    
    Public Delegate Sub tbl_phoneRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_phoneRowChangeEvent)
    
    Public Delegate Sub tbl_prchRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_prchRowChangeEvent)
    
    Public Delegate Sub tbl_prsRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_prsRowChangeEvent)
    
    Public Delegate Sub tbl_srvRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_srvRowChangeEvent)
    
    Public Delegate Sub tbl_suppRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_suppRowChangeEvent)
    
    Public Delegate Sub tbl_termsRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_termsRowChangeEvent)
    
    Public Delegate Sub tbl_vatRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_vatRowChangeEvent)
    
    Public Delegate Sub tbl_vat_exceptRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_vat_exceptRowChangeEvent)
    
    Partial Public Class tbl_appli_legRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_appli_legRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_appli_legRow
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
    Partial Public Class tbl_estRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_estRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_estRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_estRow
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
    Partial Public Class tbl_prsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_prsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_prsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_prsRow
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
    Partial Public Class tbl_invRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_invRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_invRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_invRow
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
End Class
