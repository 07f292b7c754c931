' Arranges the invoice-entry form's central panel as two columns: it hides two header controls,
' places a label column at the left, and places input controls to the right at each label's
' height. Most positions and sizes are fractions of the panel's width and height at the moment of
' the call, so they are fixed from the panel's size when this runs. Inputs take their tops from
' the matching labels, so the labels are placed first.
Partial Module m_design
#Region "Invoices"

    '/////////////////////////////////////   Invoices  //////////////////////////////////////////////////////////////

#Region "Design"

    '/////////////////////////////////////  dsgn_invoices_add  /////////////////////////////////////////////////////
    Friend Sub sub_dsgn_invoices_add()
        With frm_invoices_add
            .h_pnl.Visible = False
            .h_dgv_ord.Visible = False
            .lbl_date.Parent = .pnl_c
            ' Labels stack at fixed fractions of panel height (5%, 15%, 25%, 35%, 50%, 60%, 70%,
            ' 90%); for a 400-pixel panel, date sits at y=20 and note at y=360.
            .lbl_date.Location = New Point(0, .pnl_c.Height * 0.05)
            ' Every label copies this 30% width, so the left column stays uniform.
            .lbl_date.Width = .pnl_c.Width * 0.3
            .lbl_project.Parent = .pnl_c
            .lbl_project.Location = New Point(.lbl_date.Left, .pnl_c.Height * 0.15)
            .lbl_project.Width = .lbl_date.Width
            .lbl_refcust.Parent = .pnl_c
            .lbl_refcust.Location = New Point(.lbl_date.Left, .pnl_c.Height * 0.25)
            .lbl_refcust.Width = .lbl_date.Width
            .lbl_object.Parent = .pnl_c
            .lbl_object.Location = New Point(.lbl_date.Left, .pnl_c.Height * 0.35)
            .lbl_object.Width = .lbl_date.Width
            .lbl_vat.Parent = .pnl_c
            .lbl_vat.Location = New Point(.lbl_date.Left, .pnl_c.Height * 0.5)
            .lbl_vat.Width = .lbl_date.Width
            .lbl_deposit.Parent = .pnl_c
            .lbl_deposit.Location = New Point(.lbl_date.Left, .pnl_c.Height * 0.6)
            .lbl_deposit.Width = .lbl_date.Width
            .lbl_term.Parent = .pnl_c
            .lbl_term.Location = New Point(.lbl_date.Left, .pnl_c.Height * 0.7)
            .lbl_term.Width = .lbl_date.Width
            .lbl_note.Parent = .pnl_c
            .lbl_note.Location = New Point(.lbl_date.Left, .pnl_c.Height * 0.9)
            .lbl_note.Width = .lbl_date.Width

            .txt_date.Parent = .pnl_c
            ' Inputs start at 40% of the panel width, leaving a 10% gap after the 30% label
            ' column.
            .txt_date.Location = New Point(.pnl_c.Width * 0.4, .lbl_date.Top)
            .txt_date.Width = 70
            .txt_project.Parent = .pnl_c
            .txt_project.Location = New Point(.txt_date.Left, .lbl_project.Top)
            ' Wide fields span 55% of the width and so end at 95%; on a 500-pixel panel that is
            ' left 200, width 275, right edge 475.
            .txt_project.Width = .pnl_c.Width * 0.55
            .txt_refcust.Parent = .pnl_c
            .txt_refcust.Location = New Point(.txt_date.Left, .lbl_refcust.Top)
            .txt_refcust.Width = .txt_project.Width
            .txt_object.Parent = .pnl_c
            .txt_object.Location = New Point(.txt_date.Left, .lbl_object.Top)
            .txt_object.Width = .txt_project.Width
            ' At 10% of panel height, the object box starting at 35% ends at 45%, before the VAT
            ' row at 50%.
            .txt_object.Height = .pnl_c.Height * 0.1

            .lst_vat.Parent = .pnl_c
            .lst_vat.Location = New Point(.txt_date.Left, .lbl_vat.Top)
            .lst_vat.Width = .txt_date.Width
            .txt_deposit.Parent = .pnl_c
            .txt_deposit.Location = New Point(.txt_date.Left, .lbl_deposit.Top)
            .txt_deposit.Width = .txt_date.Width
            .lst_term.Parent = .pnl_c
            .lst_term.Location = New Point(.txt_date.Left, .lbl_term.Top)
            .lst_term.Width = .txt_project.Width
            .lbl_free_txt.Parent = .pnl_c
            ' The free-text label and term box are stacked from the term list's actual height plus
            ' a 2-pixel gap, not from a fraction of the panel.
            .lbl_free_txt.Location = New Point(.lst_term.Left, .lst_term.Top + .lst_term.Height + 2)
            .lbl_free_txt.Width = .lst_term.Width
            .lbl_free_txt.Height = 14
            .txt_term.Parent = .pnl_c
            .txt_term.Location = New Point(.lst_term.Left, .lbl_free_txt.Top + .lbl_free_txt.Height)
            .txt_term.Width = .lst_term.Width
            .txt_note.Parent = .pnl_c
            .txt_note.Location = New Point(.txt_date.Left, .lbl_note.Top)
            .txt_note.Width = .txt_object.Width
            ' The note box reuses the object box's size, so both multi-line fields match.
            .txt_note.Height = .txt_object.Height
        End With
    End Sub

#End Region

#End Region

End Module
