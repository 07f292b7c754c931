Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_addrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_addr() As Integer
            Get
                Return CType(Me(Me.tabletbl_addr.id_addrColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_addr.id_addrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_addr.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_addr.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_addr.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_addr.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_addr.addr_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_1' in table 'tbl_addr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_addr.addr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_addr.addr_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_2' in table 'tbl_addr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_addr.addr_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_pcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_addr.addr_pcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_pcode' in table 'tbl_addr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_addr.addr_pcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_addr.addr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_city' in table 'tbl_addr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_addr.addr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr_country() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_addr.addr_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr_country' in table 'tbl_addr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_addr.addr_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_addr.addr_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_1Null()
            Me(Me.tabletbl_addr.addr_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_addr.addr_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_2Null()
            Me(Me.tabletbl_addr.addr_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_pcodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_addr.addr_pcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_pcodeNull()
            Me(Me.tabletbl_addr.addr_pcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_addr.addr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_cityNull()
            Me(Me.tabletbl_addr.addr_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr_countryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_addr.addr_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr_countryNull()
            Me(Me.tabletbl_addr.addr_countryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_faddrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_faddr As tbl_faddrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_faddr = CType(Me.Table,tbl_faddrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_faddr() As Integer
            Get
                Return CType(Me(Me.tabletbl_faddr.id_faddrColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_faddr.id_faddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_faddr.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_faddr.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_faddr.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_faddr.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_faddr.faddr_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_1' in table 'tbl_faddr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_faddr.faddr_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_faddr.faddr_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_2' in table 'tbl_faddr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_faddr.faddr_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_pcode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_faddr.faddr_pcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_pcode' in table 'tbl_faddr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_faddr.faddr_pcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_city() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_faddr.faddr_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_city' in table 'tbl_faddr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_faddr.faddr_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faddr_country() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_faddr.faddr_countryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faddr_country' in table 'tbl_faddr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_faddr.faddr_countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_faddr.faddr_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_1Null()
            Me(Me.tabletbl_faddr.faddr_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_faddr.faddr_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_2Null()
            Me(Me.tabletbl_faddr.faddr_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_pcodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_faddr.faddr_pcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_pcodeNull()
            Me(Me.tabletbl_faddr.faddr_pcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_cityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_faddr.faddr_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_cityNull()
            Me(Me.tabletbl_faddr.faddr_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfaddr_countryNull() As Boolean
            Return Me.IsNull(Me.tabletbl_faddr.faddr_countryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfaddr_countryNull()
            Me(Me.tabletbl_faddr.faddr_countryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_suppRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_supp As tbl_suppDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_supp = CType(Me.Table,tbl_suppDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_supp.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_supp.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_rdate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp.supp_rdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_rdate' in table 'tbl_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp.supp_rdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_cat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp.supp_catColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_cat' in table 'tbl_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp.supp_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp.supp_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_name' in table 'tbl_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp.supp_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_compl() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp.supp_complColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_compl' in table 'tbl_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp.supp_complColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp.supp_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_status' in table 'tbl_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp.supp_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_web() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp.supp_webColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_web' in table 'tbl_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp.supp_webColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp.supp_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_note' in table 'tbl_supp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp.supp_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_rdateNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp.supp_rdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_rdateNull()
            Me(Me.tabletbl_supp.supp_rdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_catNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp.supp_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_catNull()
            Me(Me.tabletbl_supp.supp_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp.supp_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_nameNull()
            Me(Me.tabletbl_supp.supp_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_complNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp.supp_complColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_complNull()
            Me(Me.tabletbl_supp.supp_complColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_statusNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp.supp_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_statusNull()
            Me(Me.tabletbl_supp.supp_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_webNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp.supp_webColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_webNull()
            Me(Me.tabletbl_supp.supp_webColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_noteNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp.supp_noteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_noteNull()
            Me(Me.tabletbl_supp.supp_noteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_srvRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_srv As tbl_srvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_srv = CType(Me.Table,tbl_srvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_srv() As Integer
            Get
                Return CType(Me(Me.tabletbl_srv.id_srvColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_srv.id_srvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_srv.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_srv.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_word() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_wordColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_word' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_wordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_page() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_pageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_page' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_pageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_proof() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_proofColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_proof' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_proofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_mini() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_miniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_mini' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_miniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_hour() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_hourColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_hour' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_hourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_day() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_dayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_day' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_cons() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_consColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_cons' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_consColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_sim() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_simColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_sim' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_simColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_judge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_judgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_judge' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_judgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_qlt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_qltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_qlt' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_qltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_srv.srv_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_note' in table 'tbl_srv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_srv.srv_noteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
