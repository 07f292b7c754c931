Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_estDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_estRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ds_frm = New ds_frm
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_estDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_prsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_prsRow)
        
        Private columnid_prs As Global.System.Data.DataColumn
        
        Private columnprs_denom As Global.System.Data.DataColumn
        
        Private columnprs_name As Global.System.Data.DataColumn
        
        Private columnprs_address As Global.System.Data.DataColumn
        
        Private columnprs_place As Global.System.Data.DataColumn
        
        Private columnprs_phone As Global.System.Data.DataColumn
        
        Private columnprs_mobile As Global.System.Data.DataColumn
        
        Private columnprs_mail As Global.System.Data.DataColumn
        
        Private columnprs_mail_contact As Global.System.Data.DataColumn
        
        Private columnprs_mail_supply As Global.System.Data.DataColumn
        
        Private columnprs_mail_invoice As Global.System.Data.DataColumn
        
        Private columnprs_web As Global.System.Data.DataColumn
        
        Private columnprs_teaser As Global.System.Data.DataColumn
        
        Private columnprs_info_ass As Global.System.Data.DataColumn
        
        Private columnprs_profil As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_prs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_prsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_prs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_denomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_denom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_place
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_phoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_mobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_mail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_mail_contactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_mail_contact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_mail_supplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_mail_supply
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_mail_invoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_mail_invoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_webColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_web
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_teaserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_teaser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_info_assColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_info_ass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prs_profilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs_profil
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_prsRow
            Get
                Return CType(Me.Rows(index),tbl_prsRow)
            End Get
        End Property
        
        Public Event tbl_prsRowChanging As tbl_prsRowChangeEventHandler
        
        Public Event tbl_prsRowChanged As tbl_prsRowChangeEventHandler
        
        Public Event tbl_prsRowDeleting As tbl_prsRowChangeEventHandler
        
        Public Event tbl_prsRowDeleted As tbl_prsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_prsRow(ByVal row As tbl_prsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_prsRow( _
                    ByVal prs_denom As String,  _
                    ByVal prs_name As String,  _
                    ByVal prs_address As String,  _
                    ByVal prs_place As String,  _
                    ByVal prs_phone As String,  _
                    ByVal prs_mobile As String,  _
                    ByVal prs_mail As String,  _
                    ByVal prs_mail_contact As String,  _
                    ByVal prs_mail_supply As String,  _
                    ByVal prs_mail_invoice As String,  _
                    ByVal prs_web As String,  _
                    ByVal prs_teaser As String,  _
                    ByVal prs_info_ass As String,  _
                    ByVal prs_profil As String) As tbl_prsRow
            Dim rowtbl_prsRow As tbl_prsRow = CType(Me.NewRow,tbl_prsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, prs_denom, prs_name, prs_address, prs_place, prs_phone, prs_mobile, prs_mail, prs_mail_contact, prs_mail_supply, prs_mail_invoice, prs_web, prs_teaser, prs_info_ass, prs_profil}
            rowtbl_prsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_prsRow)
            Return rowtbl_prsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_prs(ByVal id_prs As Integer) As tbl_prsRow
            Return CType(Me.Rows.Find(New Object() {id_prs}),tbl_prsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_prsDataTable = CType(MyBase.Clone,tbl_prsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_prsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_prs = MyBase.Columns("id_prs")
            Me.columnprs_denom = MyBase.Columns("prs_denom")
            Me.columnprs_name = MyBase.Columns("prs_name")
            Me.columnprs_address = MyBase.Columns("prs_address")
            Me.columnprs_place = MyBase.Columns("prs_place")
            Me.columnprs_phone = MyBase.Columns("prs_phone")
            Me.columnprs_mobile = MyBase.Columns("prs_mobile")
            Me.columnprs_mail = MyBase.Columns("prs_mail")
            Me.columnprs_mail_contact = MyBase.Columns("prs_mail_contact")
            Me.columnprs_mail_supply = MyBase.Columns("prs_mail_supply")
            Me.columnprs_mail_invoice = MyBase.Columns("prs_mail_invoice")
            Me.columnprs_web = MyBase.Columns("prs_web")
            Me.columnprs_teaser = MyBase.Columns("prs_teaser")
            Me.columnprs_info_ass = MyBase.Columns("prs_info_ass")
            Me.columnprs_profil = MyBase.Columns("prs_profil")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_prs = New Global.System.Data.DataColumn("id_prs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_prs)
            Me.columnprs_denom = New Global.System.Data.DataColumn("prs_denom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_denom)
            Me.columnprs_name = New Global.System.Data.DataColumn("prs_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_name)
            Me.columnprs_address = New Global.System.Data.DataColumn("prs_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_address)
            Me.columnprs_place = New Global.System.Data.DataColumn("prs_place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_place)
            Me.columnprs_phone = New Global.System.Data.DataColumn("prs_phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_phone)
            Me.columnprs_mobile = New Global.System.Data.DataColumn("prs_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_mobile)
            Me.columnprs_mail = New Global.System.Data.DataColumn("prs_mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_mail)
            Me.columnprs_mail_contact = New Global.System.Data.DataColumn("prs_mail_contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_mail_contact)
            Me.columnprs_mail_supply = New Global.System.Data.DataColumn("prs_mail_supply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_mail_supply)
            Me.columnprs_mail_invoice = New Global.System.Data.DataColumn("prs_mail_invoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_mail_invoice)
            Me.columnprs_web = New Global.System.Data.DataColumn("prs_web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_web)
            Me.columnprs_teaser = New Global.System.Data.DataColumn("prs_teaser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_teaser)
            Me.columnprs_info_ass = New Global.System.Data.DataColumn("prs_info_ass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_info_ass)
            Me.columnprs_profil = New Global.System.Data.DataColumn("prs_profil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs_profil)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_prs}, true))
            Me.columnid_prs.AutoIncrement = true
            ' 0 means no profile / no billing address to the code (st_prs < 1, id_faddr = 0): ids start at 1.
            Me.columnid_prs.AutoIncrementSeed = 1
            Me.columnid_prs.AllowDBNull = false
            Me.columnid_prs.Unique = true
            Me.columnprs_denom.DefaultValue = CType("",String)
            Me.columnprs_denom.MaxLength = 50
            Me.columnprs_name.DefaultValue = CType("",String)
            Me.columnprs_name.MaxLength = 50
            Me.columnprs_address.DefaultValue = CType("",String)
            Me.columnprs_address.MaxLength = 300
            Me.columnprs_place.DefaultValue = CType("",String)
            Me.columnprs_place.MaxLength = 50
            Me.columnprs_phone.DefaultValue = CType("",String)
            Me.columnprs_phone.MaxLength = 30
            Me.columnprs_mobile.DefaultValue = CType("",String)
            Me.columnprs_mobile.MaxLength = 30
            Me.columnprs_mail.DefaultValue = CType("",String)
            Me.columnprs_mail.MaxLength = 50
            Me.columnprs_mail_contact.DefaultValue = CType("",String)
            Me.columnprs_mail_contact.MaxLength = 50
            Me.columnprs_mail_supply.DefaultValue = CType("",String)
            Me.columnprs_mail_supply.MaxLength = 50
            Me.columnprs_mail_invoice.DefaultValue = CType("",String)
            Me.columnprs_mail_invoice.MaxLength = 50
            Me.columnprs_web.DefaultValue = CType("",String)
            Me.columnprs_web.MaxLength = 100
            Me.columnprs_teaser.DefaultValue = CType("",String)
            Me.columnprs_teaser.MaxLength = 100
            Me.columnprs_info_ass.DefaultValue = CType("",String)
            Me.columnprs_info_ass.MaxLength = 500
            Me.columnprs_profil.DefaultValue = CType("",String)
            Me.columnprs_profil.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_prsRow() As tbl_prsRow
            Return CType(Me.NewRow,tbl_prsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_prsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_prsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_prsRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_prsRowChanged(Me, New tbl_prsRowChangeEvent(CType(e.Row,tbl_prsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_prsRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_prsRowChanging(Me, New tbl_prsRowChangeEvent(CType(e.Row,tbl_prsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_prsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_prsRowDeleted(Me, New tbl_prsRowChangeEvent(CType(e.Row,tbl_prsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_prsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_prsRowDeleting(Me, New tbl_prsRowChangeEvent(CType(e.Row,tbl_prsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_prsRow(ByVal row As tbl_prsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ds_frm = New ds_frm
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl_prsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_invDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_invRow)
        
        Private columnid_inv As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_addr As Global.System.Data.DataColumn
        
        Private columnid_faddr As Global.System.Data.DataColumn
        
        Private columnid_prs As Global.System.Data.DataColumn
        
        Private columninv_nb As Global.System.Data.DataColumn
        
        Private columninv_date As Global.System.Data.DataColumn
        
        Private columninv_year As Global.System.Data.DataColumn
        
        Private columninv_paid As Global.System.Data.DataColumn
        
        Private columninv_project As Global.System.Data.DataColumn
        
        Private columninv_refcust As Global.System.Data.DataColumn
        
        Private columninv_terms As Global.System.Data.DataColumn
        
        Private columninv_total As Global.System.Data.DataColumn
        
        Private columninv_vat As Global.System.Data.DataColumn
        
        Private columninv_cur As Global.System.Data.DataColumn
        
        Private columninv_cur_issued As Global.System.Data.DataColumn
        
        Private columninv_rate As Global.System.Data.DataColumn
        
        Private columninv_note As Global.System.Data.DataColumn
        
        Private columninv_flt As Global.System.Data.DataColumn
        
        Private columninv_deposit As Global.System.Data.DataColumn
        
        Private columninv_object As Global.System.Data.DataColumn
        
        Private columnid_acc As Global.System.Data.DataColumn
        
        Private columnid_terms As Global.System.Data.DataColumn
        
        Private columnid_appli_leg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_inv"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_invColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_inv
            End Get
        End Property
        
    End Class
    
End Class
