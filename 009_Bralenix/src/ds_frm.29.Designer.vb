Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_mailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mail.mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mail' in table 'tbl_mail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mail.mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mail_inf() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_mail.mail_infColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mail_inf' in table 'tbl_mail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_mail.mail_infColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmailNull() As Boolean
            Return Me.IsNull(Me.tabletbl_mail.mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmailNull()
            Me(Me.tabletbl_mail.mailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismail_infNull() As Boolean
            Return Me.IsNull(Me.tabletbl_mail.mail_infColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmail_infNull()
            Me(Me.tabletbl_mail.mail_infColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_dtlRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_dtl As tbl_dtlDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_dtl = CType(Me.Table,tbl_dtlDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_dtl() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl.id_dtlColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl.id_dtlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_inv() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl.id_invColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl.id_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_est() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl.id_estColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl.id_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl.id_catColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl.id_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_s() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl.id_lng_sColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl.id_lng_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_t() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl.id_lng_tColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl.id_lng_tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl.dtl_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_rate' in table 'tbl_dtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl.dtl_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl.dtl_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_qty' in table 'tbl_dtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl.dtl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl.dtl_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_total' in table 'tbl_dtl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl.dtl_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl.dtl_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_rateNull()
            Me(Me.tabletbl_dtl.dtl_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_qtyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl.dtl_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_qtyNull()
            Me(Me.tabletbl_dtl.dtl_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl.dtl_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_totalNull()
            Me(Me.tabletbl_dtl.dtl_totalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_dtl_cstRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_dtl_cst As tbl_dtl_cstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_dtl_cst = CType(Me.Table,tbl_dtl_cstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_dtl_cst() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_cst.id_dtl_cstColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.id_dtl_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_cst.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_cst.id_prchColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_cst.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cat() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_cst.id_catColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.id_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_s() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_cst.id_lng_sColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.id_lng_sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_lng_t() As Integer
            Get
                Return CType(Me(Me.tabletbl_dtl_cst.id_lng_tColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.id_lng_tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst.dtl_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_rate' in table 'tbl_dtl_cst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.dtl_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst.dtl_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_qty' in table 'tbl_dtl_cst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.dtl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtl_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst.dtl_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtl_total' in table 'tbl_dtl_cst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst.dtl_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst.dtl_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_rateNull()
            Me(Me.tabletbl_dtl_cst.dtl_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_qtyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst.dtl_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_qtyNull()
            Me(Me.tabletbl_dtl_cst.dtl_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst.dtl_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_totalNull()
            Me(Me.tabletbl_dtl_cst.dtl_totalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_appli_legRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_appli_leg As tbl_appli_legDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_appli_leg = CType(Me.Table,tbl_appli_legDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_appli_leg() As Integer
            Get
                Return CType(Me(Me.tabletbl_appli_leg.id_appli_legColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_appli_leg.id_appli_legColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appli_leg_corpnb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_appli_leg.appli_leg_corpnbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appli_leg_corpnb' in table 'tbl_appli_leg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_appli_leg.appli_leg_corpnbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appli_leg_vatnb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_appli_leg.appli_leg_vatnbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appli_leg_vatnb' in table 'tbl_appli_leg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_appli_leg.appli_leg_vatnbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isappli_leg_corpnbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_appli_leg.appli_leg_corpnbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setappli_leg_corpnbNull()
            Me(Me.tabletbl_appli_leg.appli_leg_corpnbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isappli_leg_vatnbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_appli_leg.appli_leg_vatnbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setappli_leg_vatnbNull()
            Me(Me.tabletbl_appli_leg.appli_leg_vatnbColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_estRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_est As tbl_estDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_est = CType(Me.Table,tbl_estDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_est() As Integer
            Get
                Return CType(Me(Me.tabletbl_est.id_estColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est.id_estColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_est.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cont() As Integer
            Get
                Return CType(Me(Me.tabletbl_est.id_contColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est.id_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_ord() As Integer
            Get
                Return CType(Me(Me.tabletbl_est.id_ordColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est.id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prs() As Integer
            Get
                Return CType(Me(Me.tabletbl_est.id_prsColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est.id_prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_nb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_nbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_nb' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_nbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_date' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_year' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_object() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_objectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_object' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_objectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_terms() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_terms' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_comments' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_total' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cur() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_curColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cur' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_curColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cur_issued() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_cur_issuedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cur_issued' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_cur_issuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_rate' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_note' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_flt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_fltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_flt' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_fltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cust_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_cust_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cust_type' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_cust_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cust() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_custColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cust' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property est_cont() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_est.est_contColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'est_cont' in table 'tbl_est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_est.est_contColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_appli_leg() As Integer
            Get
                Return CType(Me(Me.tabletbl_est.id_appli_legColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_est.id_appli_legColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_nbNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_nbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setest_nbNull()
            Me(Me.tabletbl_est.est_nbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isest_dateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_est.est_dateColumn)
        End Function
        
    End Class
    
End Class
