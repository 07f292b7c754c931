Partial Class frm_suppliers_cst
    Inherits Bralenix.frm_01_mod

    Public WithEvents dgv_contacts As System.Windows.Forms.DataGridView
    Public WithEvents dgv_mail As System.Windows.Forms.DataGridView
End Class
