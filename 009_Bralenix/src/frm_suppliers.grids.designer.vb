Partial Class frm_suppliers
    Inherits Bralenix.frm_01_frm

    Public WithEvents dgv_contacts As System.Windows.Forms.DataGridView
    Public WithEvents dgv_mail As System.Windows.Forms.DataGridView
End Class
