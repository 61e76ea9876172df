Partial Public Class EiFrmTemAnaFinPerf
    Inherits System.Windows.Forms.Form

    ' SETUP OPTIONS AFTER ROW SELECTION IN A DATAGRIDVIEW
    Private Sub Setup_Options_Op(ByVal p1 As Integer, ByVal p2 As Integer) ' values: 1=summary(Dgv_Op), 2=asandls(Dgv_Op_Al)
        Dim sel_output As String
        Dim sel_array() As DataRow
        Dim db_row As DataRow
        Dim tsf_value_total As Single
        Dim tsf_inv_totfig As Single
        Dim tsf_ifd_totfig As Single

        ' Initialise
        Pan_Op_Sum_Details.Visible = False
        Pan_Op_Al_Details.Visible = False

        ' Get records for selected operating period
        ' - Go to teams_status table and get relevant record
        Select Case p2
            Case 1
                _operatingPeriod = Dgv_Op_Sum.Item("tsf_per_op_sum", p1).Value ' period for operating summary
            Case Else
                _operatingPeriod = DGV_Op_Al.Item("tsf_per_op_al", p1).Value ' period for operating asst & liab
        End Select
        ' A period of 0 ends the update here, so the detail panels stay hidden.
        If _operatingPeriod = 0 Then
            Return
        End If
        sel_output = "tsf_per = " & _operatingPeriod ' where
        sel_array = m_dataset_db.Tables("teams_status").Select(sel_output)
        ' Assumes teams_status holds a row for this period. With no match, indexing the empty
        ' array throws.
        db_row = sel_array(0) ' get first relevant record

        ' SUMMARY SECTION
        lbltsf_meaval.Text = Format(db_row("tsf_meaval"), "###,##0")
        lbltsf_bonusearlycomplete.Text = Format(db_row("tsf_bonusearlycomplete"), "###,##0")
        lbltsf_retheld.Text = Format(db_row("tsf_retheld"), "###,##0")
        lbltsf_retrepaid.Text = Format(db_row("tsf_retrepaid"), "###,##0")
        ' Total value = measured value + retention repaid + early completion bonus - retention
        ' held, e.g. 100,000 + 5,000 + 2,000 - 3,000 = 104,000.
        tsf_value_total = db_row("tsf_meaval") + db_row("tsf_retrepaid") + db_row("tsf_bonusearlycomplete") - db_row("tsf_retheld")
        lbl_totalvalue.Text = Format(tsf_value_total, "###,##0")
        lbltsf_jobcost.Text = Format(db_row("tsf_jobcost"), "###,##0")
        lbltsf_gp.Text = Format(db_row("tsf_gp"), "###,##0")
        lbltsf_overheadcost.Text = Format(db_row("tsf_overheadcost"), "###,##0")
        lbltsf_opbit.Text = Format(db_row("tsf_opbit"), "###,##0")
        lbl_gppercosts.Text = ""
        lbl_ovhpercosts.Text = ""
        lbl_oppercosts.Text = ""
        ' Skipping a zero job cost avoids dividing by zero; the three percentage labels then stay
        ' blank. E.g. gp 20,000 over job cost 80,000 shows "(25.0 % of job costs)".
        If db_row("tsf_jobcost") <> 0 Then
            tsf_value_total = (db_row("tsf_gp") / db_row("tsf_jobcost")) * 100
            lbl_gppercosts.Text = "(" & Format(tsf_value_total, "##0.0") & " % of job costs)"
            tsf_value_total = (db_row("tsf_overheadcost") / db_row("tsf_jobcost")) * 100
            lbl_ovhpercosts.Text = "(" & Format(tsf_value_total, "##0.0") & " % of job costs)"
            tsf_value_total = (db_row("tsf_opnit") / db_row("tsf_jobcost")) * 100
            lbl_oppercosts.Text = "(" & Format(tsf_value_total, "##0.0") & " % of job costs)"
        End If
        lbltsf_corptaxpaid.Text = Format(db_row("tsf_corptaxpaid"), "###,##0")
        lbltsf_creditint.Text = Format(db_row("tsf_creditint"), "###,##0")
        lbltsf_overdraftint.Text = Format(db_row("tsf_overdraftint"), "###,##0")
        lbltsf_opnit.Text = Format(db_row("tsf_opnit"), "###,##0")
        lbltsf_fwdwrk.Text = Format(db_row("tsf_fwdwrk"), "###,##0")
        lbltsf_fwdmrg.Text = Format(db_row("tsf_fwdmrg"), "###,##0")
        lbltsf_initcashaccbal.Text = Format(db_row("tsf_initcashaccbal"), "###,##0")
        ' e.g. 10,000 + 4,000 - 6,000 - 2,000 - 1,000 = 5,000. This total also decides whether
        ' Btn_DD_Ifd is shown further down.
        tsf_ifd_totfig = db_row("tsf_redcapbse") + db_row("tsf_investredfd") - db_row("tsf_divpaid") - db_row("tsf_inccapbse") - db_row("tsf_investincfd")
        lbl_ifd.Text = Format(tsf_ifd_totfig, "###,##0")

        ' ASSETS AND LIABILITIES - INVESTMENT
        '  investment
        lbltsf_investbustvalue.Text = Format(db_row("tsf_investbustvalue"), "###,##0") ' capital associated with investment drops to zero after bust
        ' OPERATING PROFIT/NET INCOME - BUSINESS AFTER FIRMS TAX, CREDIT INTEREST AND OVERDRAFT INTEREST LESS OPERATING ACCOUNT CASH BALANCE
        lbltsf_opnit_b.Text = Format(db_row("tsf_opnit"), "###,##0")
        ' CASH ACCOUNT BALANCE - BUSINESS CASH BALANCE IN FIRM ACCOUNT
        lbltsf_cashaccbal_1.Text = Format(db_row("tsf_cashaccbal"), "###,##0")
        lbltsf_cashaccbal_2.Text = Format(db_row("tsf_cashaccbal"), "###,##0")
        ' CAPITAL BASE - BUSINESS CAPITAL BASE
        lbltsf_initcapbseval.Text = Format(db_row("tsf_initcapbseval"), "###,##0")
        lbltsf_inccapbse.Text = Format(db_row("tsf_inccapbse"), "###,##0")
        lbltsf_redcapbse.Text = Format(db_row("tsf_redcapbse"), "###,##0")
        ' CAPITAL BASE AT START OF BIDDING
        tsf_value_total = db_row("tsf_initcapbseval") + db_row("tsf_inccapbse") - db_row("tsf_redcapbse")
        lbl_capbsewhenbidding.Text = Format(tsf_value_total, "###,##0")
        lbltsf_capbseutilised.Text = Format(db_row("tsf_capbseutilised"), "##0")
        lbltsf_capbsedepval.Text = Format(db_row("tsf_capbsedepval"), "###,##0")
        lbltsf_capbsedeprate.Text = "(" & Format(db_row("tsf_capbsedeprate"), "#0.0") & "% pa)"
        lbltsf_capbseval_1.Text = Format(db_row("tsf_capbseval"), "###,##0")
        lbltsf_capbseval_2.Text = Format(db_row("tsf_capbseval"), "###,##0")
        ' investment
        lbltsf_initinvestval.Text = Format(db_row("tsf_initinvestval"), "###,##0")
        lbltsf_investincfd.Text = Format(db_row("tsf_investincfd"), "###,##0")
        lbltsf_investredfd.Text = Format(db_row("tsf_investredfd"), "###,##0")
        lbltsf_investredct.Text = Format(db_row("tsf_investredct"), "###,##0")
        lbltsf_investret.Text = Format(db_row("tsf_investret"), "###,##0")
        ' MARKET RATE OF RETURN
        tsf_inv_totfig = db_row("tsf_initinvestval") + db_row("tsf_investincfd") - db_row("tsf_investredfd") - db_row("tsf_investredct")
        lbl_ir.Text = ""
        ' The Single is converted to Boolean, so any nonzero total is True. A zero total leaves
        ' the label blank instead of dividing by zero.
        If tsf_inv_totfig Then
            tsf_value_total = (db_row("tsf_investret") / tsf_inv_totfig) * 100
            lbl_ir.Text = "(" & Format(tsf_value_total, "##0.0") & " %)"
        End If

        ' INVESTMENT COMPANY'S VALUE = CASH + CAPITAL BASE + INVESTMENT VALUE
        lbltsf_investval_1.Text = Format(db_row("tsf_investval"), "###,##0")
        lbltsf_investval_2.Text = Format(db_row("tsf_investval"), "###,##0")
        lbltsf_compvalue.Text = Format(db_row("tsf_compvalue"), "###,##0")

        ' BREAKDOWN ASSETS AND LIABILITIES - OPERATING
        If p2 = 1 Then
            ' Hide every button first, so a button from a previously selected period never stays
            ' visible when this period's value is zero.
            Btn_DD_Mv.Visible = False
            Btn_DD_Ecb.Visible = False
            Btn_DD_Reth.Visible = False
            Btn_DD_Retr.Visible = False
            Btn_DD_Cst.Visible = False
            Btn_DD_Ovh.Visible = False
            Btn_DD_Corp.Visible = False
            Btn_DD_Ci.Visible = False
            Btn_DD_Oi.Visible = False
            Btn_DD_Fw.Visible = False
            Btn_DD_Ifd.Visible = False
            Btn_DD_Mrict.Visible = False
            Btn_DD_Ce.Visible = False
            Btn_DD_Ir.Visible = False
            Btn_DD_Cv.Visible = False

            ' BUTTON - CONTRACT RECEIPTS
            '       - show if breakdown components available
            If db_row("tsf_meaval") <> 0 Then
                Btn_DD_Mv.Visible = True
            End If
            ' BUTTON - RETENTIONS HELD
            '       - show if non zero
            If db_row("tsf_retheld") <> 0 Then
                Btn_DD_Reth.Visible = True
            End If
            ' BUTTON - RETENTION RE-PAID
            '       - show if non zero
            If db_row("tsf_retrepaid") <> 0 Then
                Btn_DD_Retr.Visible = True
            End If
            ' BUTTON - EARLY COMPLETION BONUS
            '       - show if non zero
            If db_row("tsf_bonusearlycomplete") <> 0 Then
                Btn_DD_Ecb.Visible = True
            End If
            ' BUTTON - JOB COSTS
            '       - show if non zero
            If db_row("tsf_jobcost") <> 0 Then
                Btn_DD_Cst.Visible = True
            End If
            ' BUTTON - OVERHEAD COST
            '       - show if non zero
            If db_row("tsf_overheadcost") <> 0 Then
                Btn_DD_Ovh.Visible = True
            End If
            ' BUTTON - CORPORATION TAX PAID
            '       - show if non zero
            If db_row("tsf_corptaxpaid") <> 0 Then
                Btn_DD_Corp.Visible = True
            End If
            ' BUTTON - CRDIT INTEREST
            '       - show if non zero
            If db_row("tsf_creditint") <> 0 Then
                Btn_DD_Ci.Visible = True
            End If
            ' BUTTON - OVERDRAFT INTEREST
            '       - show if non zero
            If db_row("tsf_overdraftint") <> 0 Then
                Btn_DD_Oi.Visible = True
            End If
            ' BUTTON - FORWARD WORK
            '       - show if non zero
            If db_row("tsf_fwdwrk") <> 0 Then
                Btn_DD_Fw.Visible = True
            End If
            ' BUTTON - INITIAL CASH VALUE IN BUSINESS CAPITAL BASE
            '       - show if non zero
            If tsf_ifd_totfig <> 0 Then
                Btn_DD_Ifd.Visible = True
            End If
            ' BUTTON - MARKET RISK CONTRIBUTION TO INCOME
            '       - show if non zero
            If db_row("tsf_investbustvalue") <> 0 Then
                Btn_DD_Mrict.Visible = True
            End If
            ' BUTTON - INVESTMENT RESULT
            '       - show if non zero
            If db_row("tsf_investret") <> 0 Then
                Btn_DD_Ir.Visible = True
            End If
            ' BUTTON - ENGINEERING CONTRIBUTION TO INCOME
            ' BUTTON - CHANGE IN COMPANY VALUE
            '       - show after the first period
            If db_row("tsf_per") > 0 Then
                Btn_DD_Ce.Visible = True
                Btn_DD_Cv.Visible = True
            End If

        End If

        ' Activate when ready
        Pan_Op_Sum_Details.Visible = True
        Pan_Op_Al_Details.Visible = True
    End Sub

    Private Sub LB_Op_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Op.SelectedIndexChanged
        Dim selected_item As String

        Pan_Op_Sum.Visible = False
        Pan_Op_Al.Visible = False

        selected_item = LB_Op.Items.Item(LB_Op.SelectedIndex).ToString

        ' Texts must match the list items exactly; any other item leaves both panels hidden.
        Select Case selected_item
            Case "Summary"
                Pan_Op_Sum.Visible = True
            Case "Assets and liabilities"
                Pan_Op_Al.Visible = True
        End Select


    End Sub

    Private Sub LB_Shr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Shr.SelectedIndexChanged
        Dim selected_item As String

        Pan_Shr_Sum.Visible = False
        Pan_Shr_Div.Visible = False
        Pan_Shr_Oth.Visible = False

        selected_item = LB_Shr.Items.Item(LB_Shr.SelectedIndex).ToString

        Select Case selected_item
            Case "Summary"
                Pan_Shr_Sum.Visible = True
            Case "Dividend payments to shareholders"
                Pan_Shr_Div.Visible = True
            Case "Other internal factors affecting the company share price"
                Pan_Shr_Oth.Visible = True
        End Select


    End Sub
    Private Sub LB_Inv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Inv.SelectedIndexChanged
        Dim selected_item As String

        Pan_Inv_Sum.Visible = False
        Pan_Inv_Ind_Per.Visible = False
        Pan_Inv_Ind_Job.Visible = False
        ' Only Setup_Options_Inv_Ind shows this panel again, so it stays hidden for the summary
        ' item.
        Pan_Inv_Ind_Details.Visible = False ' contains individual investment details for both investment options

        selected_item = LB_Inv.Items.Item(LB_Inv.SelectedIndex).ToString

        Select Case selected_item
            Case "Summary"
                Pan_Inv_Sum.Visible = True
            Case "By investment for all periods"
                ' Uses the binding source's current position so the details match the row already
                ' current in that grid.
                Setup_Options_Inv_Ind(BindingSource_Inv_Ind_Per.Position, 1) ' investment details for all periods
                Pan_Inv_Ind_Per.Visible = True
            Case "By investment benefits for each job"
                Setup_Options_Inv_Ind(BindingSource_Inv_Ind_Job.Position, 2) ' investment benefits for each job
                Pan_Inv_Ind_Job.Visible = True
        End Select

    End Sub

    ' INVESTMENTS (summary) - affect individual investment datagridviews
    Private Sub Dgv_Inv_Sum_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Inv_Sum.RowEnter
        Setup_Options_Inv_Sum(e.RowIndex)
    End Sub
    Private Sub Setup_Options_Inv_Sum(ByVal p1 As Integer)
        ' Shows whether each investment went bust

        ' Initialise
        Pan_Inv_Sum_Details.Visible = False

        ' Get records for selected investments
        ' - Go to teams-investments table and get relevant record
        m_per_inv_sum = DGV_Inv_Sum.Item("tsf_per_inv_sum", p1).Value ' period for investment summary
        ' A period of 0 returns with the details panel still hidden.
        If m_per_inv_sum = 0 Then
            Return
        End If

        Pan_Inv_Sum_Details.Visible = True

        ' Get data from teams_investments and populate relevant datagridview.
        BindingSource_Inv_Sum_Det.DataSource = m_dataset_db
        BindingSource_Inv_Sum_Det.DataMember = "teams_investments"
        Dim sel_output As String = "ti_per = " & m_per_inv_sum
        BindingSource_Inv_Sum_Det.Filter = sel_output
        BindingSource_Inv_Sum_Det.Sort = "inv_name asc"

        ' Runs after the filter and sort, so it covers the rows now bound to the grid. Rows whose
        ' ti_goesbust is neither True nor False keep their previous cell value.
        For Each row As System.Windows.Forms.DataGridViewRow In Dgv_Inv_Sum_Det.Rows
            Dim goes_bust As Object = row.Cells("ti_goesbust").Value
            If goes_bust = True Then
                row.Cells("goesbust").Value = "Yes"
            ElseIf goes_bust = False Then
                row.Cells("goesbust").Value = "No"
            End If
        Next
    End Sub


    ' INVESTMNET (EACH BY PERIOD) - individual investment screen
    Private Sub Dgv_Inv_Ind_Per_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Inv_Ind_Per.RowEnter
        Setup_Options_Inv_Ind(e.RowIndex, 1)
    End Sub
    ' INVESTMNET (EACH BY JOB) - individual investment screen
    Private Sub Dgv_Results_Inv_Ind_Job_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Inv_Ind_Job.RowEnter
        Setup_Options_Inv_Ind(e.RowIndex, 2)
    End Sub
    ' INVESTMNET (EACH BY PERIOD AND EACH BY JOB)
    Private Sub Setup_Options_Inv_Ind(ByVal p1 As Integer, ByVal p2 As Integer) ' values: 1=by period (DGV_Inv_Ind_Per), 2=by job (DGV_Inv_Ind_Job)
        Dim sel_output As String
        Dim sel_array() As DataRow
        Dim sel_array_2() As DataRow
        Dim sel_array_3() As DataRow
        Dim sel_array_4() As DataRow
        Dim db_row As DataRow
        Dim db_row_joo As DataRow
        Dim db_row_toj As DataRow
        Dim db_row_tpaf As DataRow
        ' A fresh local array starts at zero on every call, so totals never carry over between
        ' selections. Row 0 and column 0 are unused.
        Dim total_ben(6, 4) As Single ' rows 1-5 = job sector, 6 = total
        ' Col 1 = ben - non specific cost
        ' Col 2 = ben - risk cost
        ' Col 3 = ben - total
        ' Col 4 = % of total benefit
        Dim ben_amnt As Single
        Dim ben_type As Integer
        Dim ii As Integer


        ' Initialise
        Pan_Inv_Ind_Details.Visible = False

        ' Get period and investment (and sometimes job number) for selected row
        '   - Identify investment number for selected row 
        Select Case p2
            Case 1
                m_inv_num = DGV_Inv_Ind_Per.Item("inv_num_ind_per", p1).Value ' investment number
            Case Else
                m_inv_num = DGV_Inv_Ind_Job.Item("inv_num_ind_job", p1).Value ' investment number
        End Select
        ' An investment number of 0, or 9998/9999 on the OVERALL and grand-total rows, returns with
        ' the details panel still hidden.
        If m_inv_num = 0 Or m_inv_num >= 9998 Then
            Return
        End If

        ' - Go to investments table and get description
        sel_output = "inv_num = '" & m_inv_num & "'"
        sel_array = m_dataset_db.Tables("investments").Select(sel_output)
        ' Assumes the investment exists in the investments table; an empty result throws.
        db_row = sel_array(0)
        lblinv_desc.Text = db_row("inv_desc")
        lblinv_profile.Text = db_row("inv_profile")

        ' Identify cost benefits associated with selected investment
        '   go to teams_period_affects
        sel_output = "tpaf_affector = " & 100 + m_inv_num & " and " & "(tpaf_what = 'EXPBLDCOST' or tpaf_what = 'RISKCOST')"
        sel_array_4 = m_dataset_db.Tables("teams_period_affects").Select(sel_output)
        For Each db_row_tpaf In sel_array_4
            ' get cost benefit information from jobs_on_offer and teams_ongoing_job
            sel_output = "joo_jobnum = " & db_row_tpaf("joo_jobnum")
            sel_array_2 = m_dataset_db.Tables("jobs_on_offer").Select(sel_output)
            db_row_joo = sel_array_2(0)
            ' The ongoing job row is matched on both job number and the affect's period. Like the
            ' jobs_on_offer lookup, an empty result throws.
            sel_output = "joo_jobnum = " & db_row_tpaf("joo_jobnum") & " and " & "toj_per = " & db_row_tpaf("tpaf_per")
            sel_array_3 = m_dataset_db.Tables("teams_ongoing_jobs").Select(sel_output)
            db_row_toj = sel_array_3(0)
            Select Case db_row_tpaf("tpaf_what")
                Case "EXPBLDCOST"
                    ben_type = 1 ' non-specific cost
                    ' The sign is flipped so a cost reduction counts as a positive benefit. E.g.
                    ' cost 50,000 with tpaf_change -4 gives -1 * 50,000 * -0.04 = 2,000.
                    ben_amnt = (-1) * (db_row_toj("toj_expbldcost") * (db_row_tpaf("tpaf_change") / 100))
                Case "RISKCOST"
                    ben_type = 2 ' risk cost
                    ben_amnt = (-1) * (db_row_toj("toj_riskcost") * (db_row_tpaf("tpaf_change") / 100))
            End Select
            ' Rounding happens per affect before accumulating, so the totals are sums of whole
            ' amounts. Math.Round rounds halves to even by default, e.g. 2.5 becomes 2.
            ben_amnt = Math.Round(ben_amnt, 0)

            ' populate relevant row in total_ben with by-job cost benefit information from tpaf
            total_ben(db_row_joo("joo_sect"), ben_type) = total_ben(db_row_joo("joo_sect"), ben_type) + ben_amnt
            total_ben(db_row_joo("joo_sect"), 3) = total_ben(db_row_joo("joo_sect"), 3) + ben_amnt
            total_ben(6, ben_type) = total_ben(6, ben_type) + ben_amnt
            total_ben(6, 3) = total_ben(6, 3) + ben_amnt

        Next

        ' A nonzero grand total converts to True. With a zero total, every percentage stays 0
        ' instead of dividing by zero.
        If total_ben(6, 3) Then
            For ii = 1 To 5
                ' Each sector's share of the grand total, e.g. 1,500 of 6,000 gives 25. The
                ' rounded shares need not add to exactly 100.
                total_ben(ii, 4) = Math.Round(((total_ben(ii, 3) / total_ben(6, 3)) * 100), 0)
            Next ii
        End If


        lbl_benbc_ind.Text = Format(total_ben(1, 1), "###,##0")
        lbl_benbc_bc.Text = Format(total_ben(2, 1), "###,##0")
        lbl_benbc_tra.Text = Format(total_ben(3, 1), "###,##0")
        lbl_benbc_ene.Text = Format(total_ben(4, 1), "###,##0")
        lbl_benbc_ws.Text = Format(total_ben(5, 1), "###,##0")
        lbl_benbc_tot.Text = Format(total_ben(6, 1), "###,##0")

        lbl_benrc_ind.Text = Format(total_ben(1, 2), "###,##0")
        lbl_benrc_bc.Text = Format(total_ben(2, 2), "###,##0")
        lbl_benrc_tra.Text = Format(total_ben(3, 2), "###,##0")
        lbl_benrc_ene.Text = Format(total_ben(4, 2), "###,##0")
        lbl_benrc_ws.Text = Format(total_ben(5, 2), "###,##0")
        lbl_benrc_tot.Text = Format(total_ben(6, 2), "###,##0")

        ' The backslash shows a literal percent sign. An unescaped % in a format string would
        ' multiply the already computed percentage by 100.
        lbl_benpertot_ind.Text = Format(total_ben(1, 4), "##0 \%")
        lbl_benpertot_bc.Text = Format(total_ben(2, 4), "##0 \%")
        lbl_benpertot_tra.Text = Format(total_ben(3, 4), "##0 \%")
        lbl_benpertot_ene.Text = Format(total_ben(4, 4), "##0 \%")
        lbl_benpertot_ws.Text = Format(total_ben(5, 4), "##0 \%")


        ' ACTIVATE
        Pan_Inv_Ind_Details.Visible = True ' contains details of selected investment
    End Sub



End Class
