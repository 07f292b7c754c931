Partial Class frm_orders
    Inherits Bralenix.frm_01_frm

    Public WithEvents dgv_contacts As System.Windows.Forms.DataGridView
    Public WithEvents dgv_detail As System.Windows.Forms.DataGridView
End Class
