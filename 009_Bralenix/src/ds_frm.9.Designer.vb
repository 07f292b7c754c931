Option Strict Off
Option Explicit On

Partial Public Class ds_frm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_contDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_contRow)
        
        Public Event tbl_contRowDeleting As tbl_contRowChangeEventHandler
        
        Public Event tbl_contRowDeleted As tbl_contRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_contRow(ByVal row As tbl_contRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_contRow(ByVal id_cust As Integer, ByVal id_supp As Integer, ByVal cont_lname As String, ByVal cont_fname As String, ByVal cont_fnc As String, ByVal cont_phone As String, ByVal cont_mobile As String, ByVal cont_mail As String, ByVal cont_note As String) As tbl_contRow
            Dim rowtbl_contRow As tbl_contRow = CType(Me.NewRow,tbl_contRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_supp, cont_lname, cont_fname, cont_fnc, cont_phone, cont_mobile, cont_mail, cont_note}
            rowtbl_contRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_contRow)
            Return rowtbl_contRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_cont(ByVal id_cont As Integer) As tbl_contRow
            Return CType(Me.Rows.Find(New Object() {id_cont}),tbl_contRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_contDataTable = CType(MyBase.Clone,tbl_contDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_contDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_cont = MyBase.Columns("id_cont")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columncont_lname = MyBase.Columns("cont_lname")
            Me.columncont_fname = MyBase.Columns("cont_fname")
            Me.columncont_fnc = MyBase.Columns("cont_fnc")
            Me.columncont_phone = MyBase.Columns("cont_phone")
            Me.columncont_mobile = MyBase.Columns("cont_mobile")
            Me.columncont_mail = MyBase.Columns("cont_mail")
            Me.columncont_note = MyBase.Columns("cont_note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_cont = New Global.System.Data.DataColumn("id_cont", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cont)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columncont_lname = New Global.System.Data.DataColumn("cont_lname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_lname)
            Me.columncont_fname = New Global.System.Data.DataColumn("cont_fname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_fname)
            Me.columncont_fnc = New Global.System.Data.DataColumn("cont_fnc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_fnc)
            Me.columncont_phone = New Global.System.Data.DataColumn("cont_phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_phone)
            Me.columncont_mobile = New Global.System.Data.DataColumn("cont_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_mobile)
            Me.columncont_mail = New Global.System.Data.DataColumn("cont_mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_mail)
            Me.columncont_note = New Global.System.Data.DataColumn("cont_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_note)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_cont}, true))
            Me.columnid_cont.AutoIncrement = true
            Me.columnid_cont.AutoIncrementSeed = 1 ' 0 means none to the code (orders): ids start at 1, as SQL Server Compact's identity
            Me.columnid_cont.AllowDBNull = false
            Me.columnid_cont.Unique = true
            Me.columnid_cust.AllowDBNull = false
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columncont_lname.DefaultValue = CType("",String)
            Me.columncont_lname.MaxLength = 50
            Me.columncont_fname.DefaultValue = CType("",String)
            Me.columncont_fname.MaxLength = 50
            Me.columncont_fnc.DefaultValue = CType("",String)
            Me.columncont_fnc.MaxLength = 30
            Me.columncont_phone.DefaultValue = CType("",String)
            Me.columncont_phone.MaxLength = 20
            Me.columncont_mobile.DefaultValue = CType("",String)
            Me.columncont_mobile.MaxLength = 20
            Me.columncont_mail.DefaultValue = CType("",String)
            Me.columncont_mail.MaxLength = 50
            Me.columncont_note.DefaultValue = CType("",String)
            Me.columncont_note.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_contRow() As tbl_contRow
            Return CType(Me.NewRow,tbl_contRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_contRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_contRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_contRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_contRowChanged(Me, New tbl_contRowChangeEvent(CType(e.Row,tbl_contRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_contRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_contRowChanging(Me, New tbl_contRowChangeEvent(CType(e.Row,tbl_contRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_contRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_contRowDeleted(Me, New tbl_contRowChangeEvent(CType(e.Row,tbl_contRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_contRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_contRowDeleting(Me, New tbl_contRowChangeEvent(CType(e.Row,tbl_contRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_contRow(ByVal row As tbl_contRow)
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
            attribute2.FixedValue = "tbl_contDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_legDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_legRow)
        
        Private columnid_leg As Global.System.Data.DataColumn
        
        Private columnid_cust As Global.System.Data.DataColumn
        
        Private columnid_supp As Global.System.Data.DataColumn
        
        Private columnleg_corpnb As Global.System.Data.DataColumn
        
        Private columnleg_vatnb As Global.System.Data.DataColumn
        
        Private columnleg_regnb As Global.System.Data.DataColumn
        
        Private columnleg_note As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_leg"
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
        Public ReadOnly Property id_legColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_leg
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
        Public ReadOnly Property leg_corpnbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleg_corpnb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property leg_vatnbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleg_vatnb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property leg_regnbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleg_regnb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property leg_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleg_note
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_legRow
            Get
                Return CType(Me.Rows(index),tbl_legRow)
            End Get
        End Property
        
        Public Event tbl_legRowChanging As tbl_legRowChangeEventHandler
        
        Public Event tbl_legRowChanged As tbl_legRowChangeEventHandler
        
        Public Event tbl_legRowDeleting As tbl_legRowChangeEventHandler
        
        Public Event tbl_legRowDeleted As tbl_legRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_legRow(ByVal row As tbl_legRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_legRow(ByVal id_cust As Integer, ByVal id_supp As Integer, ByVal leg_corpnb As String, ByVal leg_vatnb As String, ByVal leg_regnb As String, ByVal leg_note As String) As tbl_legRow
            Dim rowtbl_legRow As tbl_legRow = CType(Me.NewRow,tbl_legRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_cust, id_supp, leg_corpnb, leg_vatnb, leg_regnb, leg_note}
            rowtbl_legRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_legRow)
            Return rowtbl_legRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid_leg(ByVal id_leg As Integer) As tbl_legRow
            Return CType(Me.Rows.Find(New Object() {id_leg}),tbl_legRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_legDataTable = CType(MyBase.Clone,tbl_legDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_legDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid_leg = MyBase.Columns("id_leg")
            Me.columnid_cust = MyBase.Columns("id_cust")
            Me.columnid_supp = MyBase.Columns("id_supp")
            Me.columnleg_corpnb = MyBase.Columns("leg_corpnb")
            Me.columnleg_vatnb = MyBase.Columns("leg_vatnb")
            Me.columnleg_regnb = MyBase.Columns("leg_regnb")
            Me.columnleg_note = MyBase.Columns("leg_note")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid_leg = New Global.System.Data.DataColumn("id_leg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_leg)
            Me.columnid_cust = New Global.System.Data.DataColumn("id_cust", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_cust)
            Me.columnid_supp = New Global.System.Data.DataColumn("id_supp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_supp)
            Me.columnleg_corpnb = New Global.System.Data.DataColumn("leg_corpnb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleg_corpnb)
            Me.columnleg_vatnb = New Global.System.Data.DataColumn("leg_vatnb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleg_vatnb)
            Me.columnleg_regnb = New Global.System.Data.DataColumn("leg_regnb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleg_regnb)
            Me.columnleg_note = New Global.System.Data.DataColumn("leg_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleg_note)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_leg}, true))
            Me.columnid_leg.AutoIncrement = true
            Me.columnid_leg.AutoIncrementSeed = 1 ' 0 means none to the code (prints): ids start at 1, as SQL Server Compact's identity
            Me.columnid_leg.AllowDBNull = false
            Me.columnid_leg.Unique = true
            Me.columnid_cust.AllowDBNull = false
            Me.columnid_cust.DefaultValue = CType(0,Integer)
            Me.columnid_supp.AllowDBNull = false
            Me.columnid_supp.DefaultValue = CType(0,Integer)
            Me.columnleg_corpnb.DefaultValue = CType("",String)
            Me.columnleg_corpnb.MaxLength = 20
            Me.columnleg_vatnb.DefaultValue = CType("",String)
            Me.columnleg_vatnb.MaxLength = 20
            Me.columnleg_regnb.DefaultValue = CType("",String)
            Me.columnleg_regnb.MaxLength = 30
            Me.columnleg_note.DefaultValue = CType("",String)
            Me.columnleg_note.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_legRow() As tbl_legRow
            Return CType(Me.NewRow,tbl_legRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_legRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_legRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_legRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_legRowChanged(Me, New tbl_legRowChangeEvent(CType(e.Row,tbl_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_legRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_legRowChanging(Me, New tbl_legRowChangeEvent(CType(e.Row,tbl_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_legRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_legRowDeleted(Me, New tbl_legRowChangeEvent(CType(e.Row,tbl_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_legRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_legRowDeleting(Me, New tbl_legRowChangeEvent(CType(e.Row,tbl_legRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_legRow(ByVal row As tbl_legRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
