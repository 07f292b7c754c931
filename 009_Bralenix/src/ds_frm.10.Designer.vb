Option Strict On
Option Explicit On


Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_legDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_legRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_frm = New ds_frm()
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
            attribute2.FixedValue = "tbl_legDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tbl_bnkDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_bnkRow)
        
        Private columnid_bnk As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnbnk_name As Global.System.Data.DataColumn
        
        Private columnbnk_account As Global.System.Data.DataColumn
        
        Private columnbnk_iban As Global.System.Data.DataColumn
        
        Private columnbnk_bic As Global.System.Data.DataColumn
        
        Private columnbnk_note As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_bnk"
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
        Public ReadOnly Property id_bnkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_bnk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_custColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_suppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_supp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnk_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbnk_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnk_accountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbnk_account
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnk_ibanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbnk_iban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnk_bicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbnk_bic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnk_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbnk_note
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_bnkRow
            Get
                Return CType(Me.Rows(index),tbl_bnkRow)
            End Get
        End Property
        
        Public Event tbl_bnkRowChanging As tbl_bnkRowChangeEventHandler
        
        Public Event tbl_bnkRowChanged As tbl_bnkRowChangeEventHandler
        
        Public Event tbl_bnkRowDeleting As tbl_bnkRowChangeEventHandler
        
        Public Event tbl_bnkRowDeleted As tbl_bnkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_bnkRow(ByVal row As tbl_bnkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_bnkRow(ByVal id_cust As Integer, ByVal id_supp As Integer, ByVal bnk_name As String, ByVal bnk_account As String, ByVal bnk_iban As String, ByVal bnk_bic As String, ByVal bnk_note As String) As tbl_bnkRow
            Dim rowtbl_bnkRow As tbl_bnkRow = CType(Me.NewRow,tbl_bnkRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_supp, bnk_name, bnk_account, bnk_iban, bnk_bic, bnk_note}
            rowtbl_bnkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_bnkRow)
            Return rowtbl_bnkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_bnk(ByVal id_bnk As Integer) As tbl_bnkRow
            Return CType(Me.Rows.Find(New Object() {id_bnk}),tbl_bnkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_bnkDataTable = CType(MyBase.Clone,tbl_bnkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_bnkDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_bnk = MyBase.Columns("id_bnk")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnbnk_name = MyBase.Columns("bnk_name")
            Me.columnbnk_account = MyBase.Columns("bnk_account")
            Me.columnbnk_iban = MyBase.Columns("bnk_iban")
            Me.columnbnk_bic = MyBase.Columns("bnk_bic")
            Me.columnbnk_note = MyBase.Columns("bnk_note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_bnk = New Global.System.Data.DataColumn("id_bnk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_bnk)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnbnk_name = New Global.System.Data.DataColumn("bnk_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbnk_name)
            Me.columnbnk_account = New Global.System.Data.DataColumn("bnk_account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbnk_account)
            Me.columnbnk_iban = New Global.System.Data.DataColumn("bnk_iban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbnk_iban)
            Me.columnbnk_bic = New Global.System.Data.DataColumn("bnk_bic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbnk_bic)
            Me.columnbnk_note = New Global.System.Data.DataColumn("bnk_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbnk_note)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_bnk}, true))
            Me.columnid_bnk.AutoIncrement = true
            Me.columnid_bnk.AutoIncrementSeed = 1 ' 0 means none to the code (prints): ids start at 1, as SQL Server Compact's identity
            Me.columnid_bnk.AllowDBNull = false
            Me.columnid_bnk.Unique = true
            Me.columnid_cust.AllowDBNull = false
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columnbnk_name.DefaultValue = CType("",String)
            Me.columnbnk_name.MaxLength = 50
            Me.columnbnk_account.DefaultValue = CType("",String)
            Me.columnbnk_account.MaxLength = 30
            Me.columnbnk_iban.DefaultValue = CType("",String)
            Me.columnbnk_iban.MaxLength = 50
            Me.columnbnk_bic.DefaultValue = CType("",String)
            Me.columnbnk_bic.MaxLength = 15
            Me.columnbnk_note.DefaultValue = CType("",String)
            Me.columnbnk_note.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_bnkRow() As tbl_bnkRow
            Return CType(Me.NewRow,tbl_bnkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_bnkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_bnkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_bnkRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_bnkRowChanged(Me, New tbl_bnkRowChangeEvent(CType(e.Row,tbl_bnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_bnkRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_bnkRowChanging(Me, New tbl_bnkRowChangeEvent(CType(e.Row,tbl_bnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_bnkRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_bnkRowDeleted(Me, New tbl_bnkRowChangeEvent(CType(e.Row,tbl_bnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_bnkRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_bnkRowDeleting(Me, New tbl_bnkRowChangeEvent(CType(e.Row,tbl_bnkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_bnkRow(ByVal row As tbl_bnkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds_frm = New ds_frm()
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
            attribute2.FixedValue = "tbl_bnkDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_addrDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_addrRow)
        
        Private columnid_addr As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnaddr_1 As Global.System.Data.DataColumn
        
        Private columnaddr_2 As Global.System.Data.DataColumn
        
        Private columnaddr_pcode As Global.System.Data.DataColumn
        
        Private columnaddr_city As Global.System.Data.DataColumn
        
        Private columnaddr_country As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_addr"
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
        Public ReadOnly Property id_addrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_addr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_custColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_cust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_suppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_supp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_pcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_pcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addr_countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddr_country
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_addrRow
            Get
                Return CType(Me.Rows(index),tbl_addrRow)
            End Get
        End Property
        
        Public Event tbl_addrRowChanging As tbl_addrRowChangeEventHandler
        
        Public Event tbl_addrRowChanged As tbl_addrRowChangeEventHandler
        
        Public Event tbl_addrRowDeleting As tbl_addrRowChangeEventHandler
        
        Public Event tbl_addrRowDeleted As tbl_addrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_addrRow(ByVal row As tbl_addrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_addrRow(ByVal id_cust As Integer, ByVal id_supp As Integer, ByVal addr_1 As String, ByVal addr_2 As String, ByVal addr_pcode As String, ByVal addr_city As String, ByVal addr_country As String) As tbl_addrRow
            Dim rowtbl_addrRow As tbl_addrRow = CType(Me.NewRow,tbl_addrRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_supp, addr_1, addr_2, addr_pcode, addr_city, addr_country}
            rowtbl_addrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_addrRow)
            Return rowtbl_addrRow
        End Function
        
    End Class
    
End Class
