Option Strict Off
Option Explicit On

Partial Public Class ds_lst
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_vat_yearDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_vat_yearRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vat_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_vat_yearRow
            Get
                Return CType(Me.Rows(index),tbl_vat_yearRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_vat_yearRow(ByVal row As tbl_vat_yearRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_vat_yearRow(ByVal vat_year As String) As tbl_vat_yearRow
            Dim rowtbl_vat_yearRow As tbl_vat_yearRow = CType(Me.NewRow,tbl_vat_yearRow)
            Dim columnValuesArray() As Object = New Object() {vat_year}
            rowtbl_vat_yearRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_vat_yearRow)
            Return rowtbl_vat_yearRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_vat_yearDataTable = CType(MyBase.Clone,tbl_vat_yearDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_vat_yearDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnvat_year = MyBase.Columns("vat_year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnvat_year = New Global.System.Data.DataColumn("vat_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_year)
            Me.columnvat_year.ReadOnly = true
            Me.columnvat_year.DefaultValue = CType("",String)
            Me.columnvat_year.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_vat_yearRow() As tbl_vat_yearRow
            Return CType(Me.NewRow,tbl_vat_yearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_vat_yearRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_vat_yearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_vat_yearRowChanged(Me, New tbl_vat_yearRowChangeEvent(CType(e.Row,tbl_vat_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_vat_yearRowChanging(Me, New tbl_vat_yearRowChangeEvent(CType(e.Row,tbl_vat_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_vat_yearRowDeleted(Me, New tbl_vat_yearRowChangeEvent(CType(e.Row,tbl_vat_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_vat_yearRowDeleting(Me, New tbl_vat_yearRowChangeEvent(CType(e.Row,tbl_vat_yearRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_vat_yearRow(ByVal row As tbl_vat_yearRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_lst = New ds_lst()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_vat_yearDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_cust_listingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_cust_listing As tbl_cust_listingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_cust_listing = CType(Me.Table,tbl_cust_listingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_cust() As Integer
            Get
                Return CType(Me(Me.tabletbl_cust_listing.id_custColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_cust_listing.id_custColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_reg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_listing.cust_regColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_reg' in table 'tbl_cust_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_listing.cust_regColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_cust_listing.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'tbl_cust_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_cust_listing.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_regNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_listing.cust_regColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_regNull()
            Me(Me.tabletbl_cust_listing.cust_regColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_cust_listing.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabletbl_cust_listing.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_supp_listingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_supp_listing As tbl_supp_listingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_supp_listing = CType(Me.Table,tbl_supp_listingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Return CType(Me(Me.tabletbl_supp_listing.id_suppColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_supp_listing.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_supp() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_listing.name_suppColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_supp' in table 'tbl_supp_listing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_listing.name_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_suppNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_listing.name_suppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_suppNull()
            Me(Me.tabletbl_supp_listing.name_suppColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_supp_selRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_supp_sel As tbl_supp_selDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_supp_sel = CType(Me.Table,tbl_supp_selDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_supp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.id_suppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_supp' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.id_suppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supp_cat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.supp_catColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supp_cat' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.supp_catColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_word() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_wordColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_word' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_wordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_page() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_pageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_page' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_pageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_proof() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_proofColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_proof' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_proofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_mini() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_miniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_mini' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_miniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_hour() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_hourColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_hour' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_hourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_day() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_dayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_day' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_cons() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_consColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_cons' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_consColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_sim() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_simColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_sim' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_simColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_judge() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_judgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_judge' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_judgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_qlt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_qltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_qlt' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_qltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_note() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_note' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_id_slng() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_id_slngColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_id_slng' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_id_slngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_id_tlng() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_supp_sel.srv_id_tlngColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_id_tlng' in table 'tbl_supp_sel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_supp_sel.srv_id_tlngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_suppNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.id_suppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_suppNull()
            Me(Me.tabletbl_supp_sel.id_suppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tabletbl_supp_sel.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupp_catNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.supp_catColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupp_catNull()
            Me(Me.tabletbl_supp_sel.supp_catColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_wordNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_wordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_wordNull()
            Me(Me.tabletbl_supp_sel.srv_wordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_pageNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_pageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_pageNull()
            Me(Me.tabletbl_supp_sel.srv_pageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issrv_proofNull() As Boolean
            Return Me.IsNull(Me.tabletbl_supp_sel.srv_proofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsrv_proofNull()
            Me(Me.tabletbl_supp_sel.srv_proofColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
