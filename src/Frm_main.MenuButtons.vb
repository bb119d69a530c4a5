' Wires the main ribbon form's buttons and context-menu items to the screens they open, as part of
' the partial Frm_main class. Most handlers pass a form to showform, while set-up and editing
' dialogs open with ShowDialog, which blocks the main form until they close. Several ribbon
' buttons open a ContextMenuStrip at the mouse pointer instead of a form. Each Opening handler
' here first disables its restricted items and gives them a restricted caption, then re-enables
' and renames only those whose key M_permiss.HasPermission accepts. A few Friend Open_ methods let
' other code in the assembly open the same lists as their buttons.
Imports DevExpress.XtraEditors
Partial Public Class Frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Goes through Reservation_Open_list instead of calling showform directly, so any change to
    ''' how the reservation list opens belongs in that method rather than here.
    ''' </summary>
    Private Sub Btn_Reservation_list_Click(sender As Object, e As EventArgs) Handles btn_reservation_list.Click
        Reservation_Open_list()
    End Sub

    Private Sub btn_create_receipt_lit_Click(sender As Object, e As EventArgs) Handles btn_create_receipt_lit.Click
        showform(frm_receipt_Bil_List)
    End Sub

    Private Sub Btn_Book_Bank_Click(sender As Object, e As EventArgs) Handles btn_book_bank.Click
        showform(frm_Book_Bank_Lis)
    End Sub

    ''' <summary>
    ''' The _1 suffix only keeps the method name unique; the Handles clause, not the name, binds it
    ''' to btn_purchase_agreement.Click.
    ''' </summary>
    Private Sub Btn_purchase_agreement_Click_1(sender As Object, e As EventArgs) Handles btn_purchase_agreement.Click
        showform(frm_Purchase_Agreement_List)
    End Sub

    Private Sub Btn_Bil_Sale_Click(sender As Object, e As EventArgs) Handles btn_bill_sale.Click
        showform(frm_Home_Sale_List)
    End Sub

    Private Sub btn_instalment_num_Of_pay_lit_Click(sender As Object, e As EventArgs) Handles btn_instalment_num_Of_pay_lit.Click
        showform(frm_instalment_NumOfpay)
    End Sub

    ''' <summary>
    ''' Friend so that other code in the same assembly can open frm_Cancle_List the same way the
    ''' ribbon button does; the button handler below calls it as well, so both paths share one
    ''' showform call.
    ''' </summary>
    Friend Sub Open_Cancle_Bill()
        showform(frm_Cancle_List)
    End Sub
    Private Sub Btn_Cancale_Bil_Click(sender As Object, e As EventArgs) Handles btn_cancale_bill.Click

        Open_Cancle_Bill()
    End Sub

    Private Sub Btn_Menu_Service_Click(sender As Object, e As EventArgs) Handles btn_menu_service.Click
        showform(frm_Menu_Service_Claim)
    End Sub

    Private Sub Btn_Bil_inform_Click(sender As Object, e As EventArgs) Handles btn_bill_inform.Click
        showform(frm_Bil_infrom_Lits)
    End Sub

    Private Sub Btn_Bil_Service_Claim_Click(sender As Object, e As EventArgs) Handles btn_service_claim.Click
        showform(frm_Bil_Claim_List)
    End Sub

    Private Sub btn_service_claim_payment_Click(sender As Object, e As EventArgs) Handles btn_service_claim_payment.Click
        showform(frm_cash_create_from_billClaim)
    End Sub

    Private Sub Btn_contac_list_Click(sender As Object, e As EventArgs) Handles Btn_contac_list.Click
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(Point)
        ' expects, so the menu drops down at the pointer rather than at a fixed spot on the form.
        ' Showing the strip raises its Opening event first, where ContextMenuStrip5_contac_Opening
        ' applies the item permissions.
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip5_contac.Show(p)
    End Sub

    Private Sub btn_contac_group_Click(sender As Object, e As EventArgs) Handles btn_contac_group.Click
        ' ShowDialog is modal: this handler does not return and the main form takes no input until
        ' the group dialog closes. From the menu, this item can be clicked only after chk_56
        ' enabled it in ContextMenuStrip5_contac_Opening.
        frm_contac_group.ShowDialog()
    End Sub

    Private Sub btn_contac_ad_Click(sender As Object, e As EventArgs) Handles btn_contac_ad.Click
        showform(frm_contac_list)
    End Sub

    Private Sub Btn_EM_List_Click(sender As Object, e As EventArgs) Handles Btn_EM_data.Click
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ' The employee strip's items are gated in ContextMenuStrip3_emproyee_Opening below before
        ' the strip appears.
        ContextMenuStrip3_emproyee.Show(p)
    End Sub


    Private Sub Btn_imformation_Click(sender As Object, e As EventArgs) Handles Btn_imformation.Click
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(p)
    End Sub

    Private Sub Btn_job_inter_ad_Click(sender As Object, e As EventArgs) Handles Btn_job_inter_ad.Click
        frm_job_interview.ShowDialog()
    End Sub

    Private Sub btn_Responsibility_list_Click(sender As Object, e As EventArgs) Handles btn_Responsibility_list.Click
        frm_Responsibility.ShowDialog()
    End Sub

    Private Sub Btn_regu_ad_Click(sender As Object, e As EventArgs) Handles Btn_regu_ad.Click
        frm_Reguration.ShowDialog()
    End Sub

    Private Sub btn_compensation_list_Click(sender As Object, e As EventArgs) Handles btn_compensation_list.Click
        frm_compensation.ShowDialog()
    End Sub

    Private Sub Btn_job_inter_print_Click(sender As Object, e As EventArgs) Handles Btn_job_inter_print.Click
        ' frm_Print_information is shared with the regulations print button. The title label is
        ' set before ShowDialog because ShowDialog blocks until the dialog closes, so a title set
        ' afterwards would only appear the next time it opens. Each click overwrites the title
        ' left by the other button.
        With frm_Print_information
            .Lbl_Title.Text = "หัวข้อการสัมภาษณ์"
            .ShowDialog()
        End With

    End Sub

    Private Sub Btn_regu_print_Click(sender As Object, e As EventArgs) Handles Btn_regu_print.Click
        ' Same shared dialog as the interview print; only the title text differs, so the label
        ' shows this caption instead of the interview one.
        With frm_Print_information
            .Lbl_Title.Text = "กฎระเบียบของบริษัท"
            .ShowDialog()
        End With
    End Sub

    ''Form emproyee
    Private Sub Btn_salary_em_Click(sender As Object, e As EventArgs) Handles Btn_salary_em.Click
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip8_salary.Show(p)
    End Sub


    Private Sub btn_salary_bil_Click(sender As Object, e As EventArgs) Handles btn_salary_bil.Click
        showform(frm_em_salary_bil)
    End Sub

    Private Sub btn_salary_bil_detail_Click(sender As Object, e As EventArgs) Handles btn_salary_bil_detail.Click
        showform(frm_em_salary_detail)
    End Sub

    ''Meeting
    Private Sub Btn_meeting_Click(sender As Object, e As EventArgs) Handles Btn_meeting.Click
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip2.Show(p)
    End Sub

    Private Sub Btn_meeting_save_Click(sender As Object, e As EventArgs) Handles Btn_meeting_save.Click
        showform(frm_meeting_lis)
    End Sub

    Private Sub Btn_Organization_Click(sender As Object, e As EventArgs) Handles Btn_Organization.Click
        showform(frm_Organization)
    End Sub

    Private Sub Btn_update_status_Click(sender As Object, e As EventArgs) Handles Btn_update_status.Click
        showform(frm_meeting_not_completed)
    End Sub

    ''Target
    Private Sub btn_Traget_main_Click(sender As Object, e As EventArgs) Handles btn_Traget_main.Click
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip6_Traget.Show(p)
    End Sub

    Private Sub btn_Traget_check_Click(sender As Object, e As EventArgs) Handles btn_Traget_check.Click
        showform(frm_target_week_Check)
    End Sub

    Private Sub btn_kpi_sale_Click(sender As Object, e As EventArgs) Handles btn_kpi_sale.Click
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip4_kpi_sale.Show(p)
    End Sub

    Private Sub btn_kpi_sale_target_Click(sender As Object, e As EventArgs) Handles btn_kpi_sale_target.Click
        frm_kpi_sale_Target.ShowDialog()
    End Sub

    Private Sub btn_kpi_sale_open_Click(sender As Object, e As EventArgs) Handles btn_kpi_sale_open.Click
        showform(frm_kpi_sale)
    End Sub
    ''' <summary>
    ''' Runs each time the KPI strip is about to show, before the user can pick an item. Both
    ''' restricted items are first reset to disabled with the restricted caption, so an item enabled
    ''' on an earlier opening does not stay enabled if HasPermission now returns False. This handler
    ''' never sets e.Cancel, so it never stops the strip from opening.
    ''' </summary>
    Private Sub ContextMenuStrip4_kpi_sale_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip4_kpi_sale.Opening
        btn_kpi_sale_target.Enabled = False
        btn_check_count_follo.Enabled = False
        btn_check_count_follo.Text = "2. ตรวจเช็คการติดตามรายวัน(จำกัดสิทธิ์)"
        btn_kpi_sale_target.Text = "3. ตั้งค่าเป้าหมาย(จำกัดสิทธิ์)"
        ' chk_54 governs btn_check_count_follo and chk_55 governs btn_kpi_sale_target
        ' independently, so a user may get either, both or neither. The leading numbers in the
        ' captions stay fixed whichever case applies.
        If M_permiss.HasPermission("chk_54") Then
            btn_check_count_follo.Enabled = True
            btn_check_count_follo.Text = "2. ตรวจเช็คการติดตามรายวัน"
        End If
        If M_permiss.HasPermission("chk_55") Then
            btn_kpi_sale_target.Enabled = True
            btn_kpi_sale_target.Text = "3. ตั้งค่าเป้าหมาย"
        End If
    End Sub

    ''Contact
    Private Sub ContextMenuStrip5_contac_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip5_contac.Opening
        ' Same reset-then-grant pattern: chk_56 unlocks btn_contac_group and chk_57 unlocks
        ' btn_query_default, whose Click handlers open their dialogs with ShowDialog.
        btn_contac_group.Enabled = False
        btn_query_default.Enabled = False
        btn_contac_group.Text = "1. กลุ่มหรือหมวดหมู่(จำกัดสิทธิ์)"
        btn_query_default.Text = "3.1 รายการประเมิน(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_56") Then
            btn_contac_group.Enabled = True
            btn_contac_group.Text = "1. กลุ่มหรือหมวดหมู่"
        End If
        If M_permiss.HasPermission("chk_57") Then
            btn_query_default.Enabled = True
            btn_query_default.Text = "3.1 รายการประเมิน"
        End If
    End Sub

    Private Sub btn_target_group_Click(sender As Object, e As EventArgs) Handles btn_target_group.Click
        frm_target_Group.ShowDialog()
    End Sub

    Private Sub ContextMenuStrip6_Traget_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip6_Traget.Opening
        ' Only btn_target_group is gated here, by chk_58; without this reset, a grant seen on one
        ' opening would persist after the permission is withdrawn.
        btn_target_group.Text = "1. หมวดแผนงาน(จำกัดสิทธิ์)"
        btn_target_group.Enabled = False
        If M_permiss.HasPermission("chk_58") Then
            btn_target_group.Enabled = True
            btn_target_group.Text = "1. หมวดแผนงาน"
        End If
    End Sub

    Private Sub Btn_Home_inspection_Click(sender As Object, e As EventArgs) Handles btn_home_inspection.Click
        Open_frm_Home_inspection_List()
    End Sub

    ''' <summary>
    ''' Friend, like Open_Cancle_Bill, so other code in the assembly and the ribbon button open the
    ''' inspection list through the same call.
    ''' </summary>
    Friend Sub Open_frm_Home_inspection_List()
        showform(frm_Home_inspection_List)
    End Sub

    Private Sub btn_imege_project_Click(sender As Object, e As EventArgs) Handles btn_imege_project.Click
        showform(frm_image_project)
    End Sub

    Private Sub btn_plan_project_Click(sender As Object, e As EventArgs) Handles btn_plan_project.Click
        showform(frm_plan_project_gantt_chart)
    End Sub

    Private Sub btn_plan_home_Click(sender As Object, e As EventArgs) Handles btn_plan_home.Click
        showform(frm_plan_home_gantt_chart)
    End Sub

    Private Sub btn_home_cost_Click(sender As Object, e As EventArgs) Handles btn_home_budget.Click
        Open_frm_Home_cost()
    End Sub

    ''' <summary>
    ''' Opens frm_Home_budget whatever the method name says; btn_home_cost_Click, which handles
    ''' btn_home_budget.Click, routes through it.
    ''' </summary>
    Friend Sub Open_frm_Home_cost()
        showform(frm_Home_budget)
    End Sub

    Private Sub GR_Control_Sale_Click(sender As Object, e As EventArgs) Handles group_menu_sale.Click

    End Sub

    Private Sub btn_bil_calculat_contac_Click_1(sender As Object, e As EventArgs) Handles btn_bil_calculat_contac.Click
        showform(frm_contac_bil_score)
    End Sub

    Private Sub btn_query_default_Click(sender As Object, e As EventArgs) Handles btn_query_default.Click
        frm_contac_Query_default.ShowDialog()
    End Sub

    Private Sub ContextMenuStrip3_emproyee_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip3_emproyee.Opening
        ' Three items are gated: chk_59 for btn_em_category, chk_60 for btn_Responsibility_list
        ' and chk_61 for btn_compensation_list. All three are disabled and relabelled before any
        ' check, so each grant is decided afresh on every opening. For example, a user holding
        ' only chk_60 sees just the responsibility item enabled, and the other two keep their
        ' restricted captions.
        btn_em_category.Enabled = False
        btn_Responsibility_list.Enabled = False
        btn_em_category.Text = "1. หมวดหมู่/ตำแหน่ง/ฝ่าย(จำกัดสิทธิ์)"
        btn_Responsibility_list.Text = "3.1 หัวข้อหน้าที่(จำกัดสิทธิ์ร)"
        btn_compensation_list.Enabled = False
        btn_compensation_list.Text = "4.1 รายการค่าตอบแทน(จำกัดสิทธิ์ร)"
        If M_permiss.HasPermission("chk_59") Then
            btn_em_category.Enabled = True
            btn_em_category.Text = "1. หมวดหมู่/ตำแหน่ง/ฝ่าย"
        End If
        If M_permiss.HasPermission("chk_60") Then
            btn_Responsibility_list.Enabled = True
            btn_Responsibility_list.Text = "3.1 หัวข้อหน้าที่"
        End If
        If M_permiss.HasPermission("chk_61") Then
            btn_compensation_list.Enabled = True
            btn_compensation_list.Text = "4.1 รายการค่าตอบแทน"
        End If
    End Sub

    Private Sub btn_em_category_Click(sender As Object, e As EventArgs) Handles btn_em_category.Click
        frm_em_category.ShowDialog()
    End Sub

    Private Sub btn_emproyee_list_Click(sender As Object, e As EventArgs) Handles btn_emproyee_list.Click
        showform(frm_em_list)
    End Sub

    Private Sub btn_compensation_em_Click(sender As Object, e As EventArgs) Handles btn_compensation_em.Click
        showform(frm_compensa_emproyee_list)
    End Sub

    Private Sub Btn_Query_em_Click(sender As Object, e As EventArgs) Handles Btn_Query_em.Click
        ' Shows ContextMenuStrip7_Query_em at the pointer; its Opening handler below decides
        ' whether btn_ad_query_default can be clicked.
        Dim p As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip7_Query_em.Show(p)
    End Sub

    Private Sub btn_ad_query_default_Click(sender As Object, e As EventArgs) Handles btn_ad_query_default.Click
        frm_em_query_default.ShowDialog()
    End Sub

    Private Sub btn_query_bill_em_Click(sender As Object, e As EventArgs) Handles btn_query_bill_em.Click
        showform(frm_em_query_bil)
    End Sub

    ''' <summary>
    ''' Gates btn_ad_query_default on chk_62. The restricted caption is restored before the check,
    ''' so a revoked permission shows on the next opening.
    ''' </summary>
    Private Sub ContextMenuStrip7_Query_em_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip7_Query_em.Opening
        btn_ad_query_default.Enabled = False
        btn_ad_query_default.Text = "1. หัวข้อการประเมิน(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_62") Then
            btn_ad_query_default.Enabled = True
            btn_ad_query_default.Text = "1. หัวข้อการประเมิน"
        End If
    End Sub

    Private Sub btn_Responsibility_em_Click(sender As Object, e As EventArgs) Handles btn_Responsibility_em.Click
        showform(frm_em_Responsibility)
    End Sub

    ''' <summary>
    ''' chk_63 decides btn_Interested_Theme and chk_39 decides btn_interested_transfer. Each check
    ''' is independent, so either item can be enabled without the other.
    ''' </summary>
    Private Sub ContextMenuStrip9_Interested_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip9_Interested.Opening
        btn_Interested_Theme.Enabled = False
        btn_interested_transfer.Enabled = False
        btn_Interested_Theme.Text = "2. ทีมติดตามผู้สนใจ(จำกัดสิทธิ์)"
        btn_interested_transfer.Text = "3. โอนย้ายผู้สนใจ(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_63") Then
            btn_Interested_Theme.Enabled = True
            btn_Interested_Theme.Text = "2. ทีมติดตามผู้สนใจ"
        End If
        If M_permiss.HasPermission("chk_39") Then
            btn_interested_transfer.Enabled = True
            btn_interested_transfer.Text = "3. โอนย้ายผู้สนใจ"
        End If
    End Sub

    ''' <summary>
    ''' From the menu, this is reachable only when chk_39 enabled the item in
    ''' ContextMenuStrip9_Interested_Opening; it then opens frm_interested_Tranfer_Hist through
    ''' showform.
    ''' </summary>
    Private Sub btn_interested_transfer_Click(sender As Object, e As EventArgs) Handles btn_interested_transfer.Click
        showform(frm_interested_Tranfer_Hist)
    End Sub

    ''' <summary>
    ''' Clickable from the KPI strip only after chk_54 was granted in
    ''' ContextMenuStrip4_kpi_sale_Opening.
    ''' </summary>
    Private Sub btn_check_count_follo_Click(sender As Object, e As EventArgs) Handles btn_check_count_follo.Click
        showform(frm_Kpi_count_follo_day)
    End Sub

    Private Sub btn_mr_bil_Click(sender As Object, e As EventArgs) Handles btn_mr_bil.Click
        showform(frm_MR_bill_list)
    End Sub

    Private Sub btn_mr_detail_Click_1(sender As Object, e As EventArgs) Handles btn_mr_detail.Click
        showform(frm_MR_prd_list)
    End Sub

    Private Sub btn_PO_bill_header_Click(sender As Object, e As EventArgs) Handles btn_PO_bill_header.Click
        showform(frm_PO_bill_list)
    End Sub

    Private Sub btn_PO_detail_item_Click(sender As Object, e As EventArgs) Handles btn_PO_detail_item.Click
        showform(frm_PO_prd_list)
    End Sub

    Private Sub btn_AP_invoice_Click(sender As Object, e As EventArgs) Handles btn_AP_invoice.Click
        showform(frm_invoice_AP_bill_list)
    End Sub

    Private Sub btn_Payment_Click(sender As Object, e As EventArgs) Handles btn_Payment.Click
        showform(frm_Payment_bill_list)
    End Sub

    Private Sub btn_cash_budget_daily_Click(sender As Object, e As EventArgs) Handles btn_cash_budget_daily.Click
        showform(frm_cash_income_bill)
    End Sub

    Private Sub btn_cash_budget_expense_Click(sender As Object, e As EventArgs) Handles btn_cash_budget_expense.Click
        showform(frm_cash_expense_bill)
    End Sub

    Private Sub btn_cash_budget_balance_Click(sender As Object, e As EventArgs) Handles btn_cash_budget_balance.Click
        showform(frm_cash_balance_history)
    End Sub

    Private Sub btn_compare_price_Click(sender As Object, e As EventArgs) Handles btn_compare_price.Click
        showform(frm_Comparison_prd_price)
    End Sub

    ''' <summary>
    ''' The method is named btn_check_order_Click but is bound to btn_check_price_order.Click; it
    ''' opens frm_over_max_price.
    ''' </summary>
    Private Sub btn_check_order_Click(sender As Object, e As EventArgs) Handles btn_check_price_order.Click
        showform(frm_over_max_price)
    End Sub


    Private Sub btn_PO_bill_cash_Click(sender As Object, e As EventArgs) Handles btn_PO_bill_cash.Click
        showform(frm_PO_bill_cash)
    End Sub

    Private Sub btn_PO_bill_credit_Click(sender As Object, e As EventArgs) Handles btn_PO_bill_credit.Click
        showform(frm_PO_bill_credit)
    End Sub

    Private Sub btn_check_produck_mr_Click(sender As Object, e As EventArgs) Handles btn_check_produck_mr.Click
        showform(frm_PO_check_prd_mr)
    End Sub

    Private Sub btn_check_po_bill_Click(sender As Object, e As EventArgs) Handles btn_check_po_bill.Click
        showform(frm_invoice_AP_check_bill_PO)
    End Sub


    ''' <summary>
    ''' Each loan handler opens its list through showform with no permission check in this class,
    ''' unlike the gated menu items above.
    ''' </summary>
    Private Sub btn_Loan_type_Click(sender As Object, e As EventArgs) Handles btn_Loan_type.Click
        showform(frm_Loan_type_list)
    End Sub

    Private Sub btn_loan_creditor_Click(sender As Object, e As EventArgs) Handles btn_loan_creditor.Click
        showform(frm_Loan_creditor_list)
    End Sub

    Private Sub btn_loan_contract_Click(sender As Object, e As EventArgs) Handles btn_loan_contract.Click
        showform(frm_Loan_list)
    End Sub

    Private Sub btn_loan_payment_Click(sender As Object, e As EventArgs) Handles btn_loan_payment.Click
        showform(frm_Loan_paid_list)
    End Sub
End Class
