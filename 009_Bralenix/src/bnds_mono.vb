''' <summary>
''' Mono (a host fault): the binding source of an editable grid whose new row the user fills in.
''' Mono's DataGridView counts its last row as the new row, even once that row is the record it
''' added: entering it adds a second record, which ends the first before UserAddedRow ties it to
''' its parent, and ending a cell there (Tab, leaving the grid) cancels the record being typed and
''' crashes in Mono's CancelEdit. So the grid may add rows only until it has handled the record it
''' added (the rest of that message); that record is then an ordinary row until it is saved (the
''' program's EndEdit, or choosing another row) or cancelled; once saved, the grid's rows are
''' rebuilt with a new row at the end.
''' Its Filter also keeps the position within the list filtered (bnds_cust uses it for that alone).
''' </summary>
Friend Class bnds_mono
    Inherits BindingSource

    Private drv_new As DataRowView
    Private bln_added As Boolean, bln_reset As Boolean

    Public Overrides Function AddNew() As Object
        drv_new = MyBase.AddNew()
        ' The grid moves onto the record before raising UserAddedRow; this runs after its handler.
        AddHandler CurrencyManager.PositionChanged, AddressOf sub_added
        Return drv_new
    End Function
    Private Sub sub_added(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler CurrencyManager.PositionChanged, AddressOf sub_added
        bln_added = True
        Call New WindowsFormsSynchronizationContext().Post(Sub(o) bln_added = False, Nothing)
    End Sub

    Public Overrides Property AllowNew As Boolean
        Get
            If bln_reset OrElse (Not bln_added AndAlso drv_new IsNot Nothing AndAlso drv_new.IsNew) Then Return False
            Return MyBase.AllowNew
        End Get
        Set(ByVal value As Boolean)
            MyBase.AllowNew = value
        End Set
    End Property

    Protected Overrides Sub OnListChanged(ByVal e As ComponentModel.ListChangedEventArgs)
        ' Once saved, the grid would show the record twice: its rows are rebuilt instead.
        If drv_new IsNot Nothing AndAlso Not drv_new.IsNew Then
            If e.ListChangedType <> ComponentModel.ListChangedType.ItemDeleted Then e = New ComponentModel.ListChangedEventArgs(ComponentModel.ListChangedType.Reset, -1)
            drv_new = Nothing
        End If
        ' Rebuilding, the grid keeps its last row when it counts it as the new row.
        bln_reset = e.ListChangedType = ComponentModel.ListChangedType.Reset OrElse e.ListChangedType = ComponentModel.ListChangedType.ItemMoved
        MyBase.OnListChanged(e)
        bln_reset = False
    End Sub
    Public Overrides Function GetEnumerator() As IEnumerator
        bln_reset = False
        Return MyBase.GetEnumerator()
    End Function

    ' Mono (a host fault): a filter that leaves fewer rows than the position keeps that position, past the list's end:
    ' its boxes keep the record shown before and Current fails ("list position"). The filter is then set again from the first row.
    Public Overrides Property Filter As String
        Get
            Return MyBase.Filter
        End Get
        Set(ByVal value As String)
            Dim str_flt As String = MyBase.Filter
            MyBase.Filter = value
            If Position < Count Then Exit Property
            MyBase.Filter = str_flt : MoveFirst() : MyBase.Filter = value
        End Set
    End Property

End Class
