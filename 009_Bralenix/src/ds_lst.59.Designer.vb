Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_dtl_cst_rpt_suppRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_el' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_tr' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_en() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_enColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_en' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_enColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_fr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_frColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_fr' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_frColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_cs() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_csColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_cs' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_csColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sk() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_skColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sk' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_skColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_pl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_plColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_pl' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_plColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_hu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_huColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_hu' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_huColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_de() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_de' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_nl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_nlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_nl' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_nlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_da() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_daColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_da' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_daColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_fi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_fiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_fi' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_fiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_no' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_svColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sv' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_svColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_es() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_esColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_es' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_esColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_pt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_pt' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_it() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_itColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_it' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_itColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_roColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ro' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_roColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sl' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_sr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_srColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_sr' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_srColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_hr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_hrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_hr' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_hrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lt' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_lv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_lvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_lv' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_lvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_et() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_et' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ru() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ru' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_ruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_ua() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_uaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_ua' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_uaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_bg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_bg' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_el() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_elColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_el' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_elColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lng_t_tr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_trColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lng_t_tr' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.lng_t_trColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_dtl_cst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.id_dtl_cstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_dtl_cst' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.id_dtl_cstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_prch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.id_prchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_prch' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.id_prchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.id_suppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_supp' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_dtl_cst_rpt_supp.supplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supplier' in table 'tbl_dtl_cst_rpt_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_dtl_cst_rpt_supp.supplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_ordNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.id_ordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_ordNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.id_ordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_catNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.id_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_catNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.id_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lng_sNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.id_lng_sColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lng_sNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.id_lng_sColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_lng_tNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.id_lng_tColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_lng_tNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.id_lng_tColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_rateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.dtl_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_rateNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_qtyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.dtl_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_qtyNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdtl_totalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.dtl_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdtl_totalNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.dtl_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_enNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.cat_enColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_enNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.cat_enColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_frNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.cat_frColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_frNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.cat_frColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_csNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.cat_csColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_csNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.cat_csColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_skNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.cat_skColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_skNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.cat_skColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_plNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.cat_plColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcat_plNull()
            Me(Me.tabletbl_dtl_cst_rpt_supp.cat_plColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscat_huNull() As Boolean
            Return Me.IsNull(Me.tabletbl_dtl_cst_rpt_supp.cat_huColumn)
        End Function
        
    End Class
    
End Class
