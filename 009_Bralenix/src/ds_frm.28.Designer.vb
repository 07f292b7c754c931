Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_phoneRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_phone As tbl_phoneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_phone = CType(Me.Table,tbl_phoneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_phone() As Integer
            Get
                Return CType(Me(Me.tabletbl_phone.id_phoneColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_phone.id_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_phone.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_phone.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_phone.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_phone.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_phone.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'tbl_phone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_phone.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone_inf() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_phone.phone_infColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone_inf' in table 'tbl_phone' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_phone.phone_infColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphoneNull() As Boolean
            Return Me.IsNull(Me.tabletbl_phone.phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphoneNull()
            Me(Me.tabletbl_phone.phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isphone_infNull() As Boolean
            Return Me.IsNull(Me.tabletbl_phone.phone_infColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setphone_infNull()
            Me(Me.tabletbl_phone.phone_infColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_faxRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_fax As tbl_faxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_fax = CType(Me.Table,tbl_faxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_fax() As Integer
            Get
                Return CType(Me(Me.tabletbl_fax.id_faxColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_fax.id_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_fax.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_fax.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_fax.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_fax.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_fax.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'tbl_fax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_fax.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fax_inf() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_fax.fax_infColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax_inf' in table 'tbl_fax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_fax.fax_infColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tabletbl_fax.faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxNull()
            Me(Me.tabletbl_fax.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfax_infNull() As Boolean
            Return Me.IsNull(Me.tabletbl_fax.fax_infColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfax_infNull()
            Me(Me.tabletbl_fax.fax_infColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_mobilRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_mobil As tbl_mobilDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_mobil = CType(Me.Table,tbl_mobilDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mobil() As Integer
            Get
                Return CType(Me(Me.tabletbl_mobil.id_mobilColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_mobil.id_mobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_mobil.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_mobil.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_mobil.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_mobil.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobil() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mobil.mobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobil' in table 'tbl_mobil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mobil.mobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobil_inf() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mobil.mobil_infColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobil_inf' in table 'tbl_mobil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mobil.mobil_infColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_mobil.mobilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobilNull()
            Me(Me.tabletbl_mobil.mobilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismobil_infNull() As Boolean
            Return Me.IsNull(Me.tabletbl_mobil.mobil_infColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmobil_infNull()
            Me(Me.tabletbl_mobil.mobil_infColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_mailRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_mail As tbl_mailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_mail = CType(Me.Table,tbl_mailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_mail() As Integer
            Get
                Return CType(Me(Me.tabletbl_mail.id_mailColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_mail.id_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_mail.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_mail.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_mail.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_mail.id_suppColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_prchRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_prch = CType(Me.Table,tbl_prchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prs() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch.id_prsColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch.id_prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_nb' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_date' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_year' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_object() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_objectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_object' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_objectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_instr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_instrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_instr' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_instrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_due_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_due_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_due_date' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_done_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_done_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_done_date' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_done_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_paid() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_paidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_paid' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_note' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_total' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_cur() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_curColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_cur' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_curColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_rate' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_total_cur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_total_curColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_total_cur' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_total_curColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_cur_issued() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_cur_issuedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_cur_issued' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_cur_issuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prch_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_prch.prch_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prch_flt' in table 'tbl_prch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_prch.prch_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_appli_leg() As Integer
            Get
                Return CType(Me(Me.tabletbl_prch.id_appli_legColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_prch.id_appli_legColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_nbNull()
            Me(Me.tabletbl_prch.prch_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_dateNull()
            Me(Me.tabletbl_prch.prch_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_yearNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_yearNull()
            Me(Me.tabletbl_prch.prch_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_objectNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_objectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_objectNull()
            Me(Me.tabletbl_prch.prch_objectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_instrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_instrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_instrNull()
            Me(Me.tabletbl_prch.prch_instrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_due_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_due_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_due_dateNull()
            Me(Me.tabletbl_prch.prch_due_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_done_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_done_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_done_dateNull()
            Me(Me.tabletbl_prch.prch_done_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_paidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_paidNull()
            Me(Me.tabletbl_prch.prch_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_noteNull()
            Me(Me.tabletbl_prch.prch_noteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_totalNull()
            Me(Me.tabletbl_prch.prch_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_curNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_curColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_curNull()
            Me(Me.tabletbl_prch.prch_curColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_rateNull()
            Me(Me.tabletbl_prch.prch_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_total_curNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_total_curColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_total_curNull()
            Me(Me.tabletbl_prch.prch_total_curColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_cur_issuedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_cur_issuedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_cur_issuedNull()
            Me(Me.tabletbl_prch.prch_cur_issuedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprch_fltNull() As Boolean
            Return Me.IsNull(Me.tabletbl_prch.prch_fltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprch_fltNull()
            Me(Me.tabletbl_prch.prch_fltColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
