''' <summary>
''' Financial performance (EiFrmTemAnaFinPerf) as its callers open it: on the tab the caller names, with the
''' figures of the period the user picks, the share price factors and the investment histories.
''' </summary>
Public Class FinancialPerformanceTests

    <Fact>
    Public Sub From_measuring_performance_it_opens_on_the_operational_tab_with_the_figures_of_the_chosen_period()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Financial_Performance(database)
                   Assert.True(screen.Pan_Op.Visible)
                   Assert.False(screen.Pan_Shr.Visible)
                   Assert.Equal({"1", "2", "3", "4"}, screen.Dgv_Op_Sum.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("tsf_per_op_sum").FormattedValue.ToString()))
                   Assert.Equal(3, screen.Dgv_Op_Sum.CurrentRow.Index)

                   Enter_Row(screen.Dgv_Op_Sum, 2)
                   ' Period 3: measured value 5,912,631 - retention held 234,390 (no bonus, nothing repaid).
                   Assert.Equal("5,678,241", screen.lbl_totalvalue.Text)
                   ' Gross profit -84,511 on job costs 5,762,752.
                   Assert.Equal("(-1.5 % of job costs)", screen.lbl_gppercosts.Text)
                   ' Financial decisions: dividend 100,000 and capital base increase 2,000,000 paid out.
                   Assert.Equal("-2,100,000", screen.lbl_ifd.Text)
                   ' Return 18,000 on investments 1,400,000 less 400,000 that ceased trading.
                   Assert.Equal("(1.8 %)", screen.lbl_ir.Text)
                   Assert.True(screen.Btn_DD_Mv.Visible)
                   Assert.False(screen.Btn_DD_Ecb.Visible)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub From_the_finance_decisions_it_opens_on_the_shareholders_tab_with_the_share_price_factors()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database).Mnu_Making_Decisions_Fin.PerformClick()
                   Ui.Pump()
                   Ui.Open_Form(Of EiFrmTemDecFin)().Mnu_Key_Information_Sph.PerformClick()
                   Ui.Pump()
                   Dim screen = Ui.Open_Form(Of EiFrmTemAnaFinPerf)()
                   Assert.True(screen.Pan_Shr.Visible)
                   Assert.False(screen.Pan_Op.Visible)
                   Dim period_4 = screen.DGV_Shr_Sum.Rows(3)
                   ' Period 4's SHRPRC affects: dividend (affector 1) 0.8, company value (2) -0.76, and
                   ' affectors 9 and 205, which both count as world events: 0.25 + 0.5.
                   Assert.Equal("0.80 %", period_4.Cells("ad_chgduetodiv").Value)
                   Assert.Equal("-0.76 %", period_4.Cells("ad_chgduetocv").Value)
                   Assert.Equal("0.00 %", period_4.Cells("ad_chgduetofm").Value)
                   Assert.Equal("0.75 %", period_4.Cells("ad_chgduetowe").Value)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_investments_tab_sums_each_period_and_lists_the_histories_down_to_their_overall_rows()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Financial_Performance(database)
                   Ui.Click(screen.lbl_choice_inv)
                   Assert.True(screen.Pan_Inv.Visible)

                   ' Summary, period 3: Modular Systems 500,000 returning 12,500, GreenConcrete 400,000 gone bust.
                   Enter_Row(screen.DGV_Inv_Sum, 2)
                   Dim period_3 = screen.DGV_Inv_Sum.Rows(2)
                   Assert.Equal({"2", "1", "900,000", "12,500"}, {"ad_numinvmade", "ad_numceasetrading", "ad_amountinvested", "ad_returnvalue"}.Select(Function(c) period_3.Cells(c).Value.ToString()))
                   Assert.Equal({"GreenConcrete plc Yes", "Modular Systems Ltd No"}, screen.Dgv_Inv_Sum_Det.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("inv_name").Value & " " & r.Cells("goesbust").Value))

                   ' By investment for all periods: the details of the first investment, then the OVERALL row
                   ' (inv_num 9998) averages the four amounts invested and their returns.
                   screen.LB_Inv.SelectedIndex = 1
                   Ui.Pump()
                   Assert.True(screen.Pan_Inv_Ind_Details.Visible)
                   Assert.Equal("Low-carbon concrete producer", screen.lblinv_desc.Text)
                   Dim overall = screen.DGV_Inv_Ind_Per.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("ad_redinvest").Value = "OVERALL")
                   ' (400,000 + 500,000 + 500,000 + 300,000) / 4 and (0 + 12,500 + 10,000 + 4,500) / 4
                   Assert.Equal("425,000", overall.Cells("ad_reqvalue").Value)
                   Assert.Equal("6,750", overall.Cells("ad_retvalue").Value)
                   Enter_Row(screen.DGV_Inv_Ind_Per, overall.Index)
                   Assert.False(screen.Pan_Inv_Ind_Details.Visible)

                   ' Benefits for each job: Modular Systems cut job 101's (Transport) build cost 400,000 by 0.5 %,
                   ' SafeSite job 102's risk cost 106,000 by 1 %; the grand total row has inv_num 9999.
                   screen.LB_Inv.SelectedIndex = 2
                   Ui.Pump()
                   Assert.Equal("2,000", screen.lbl_benbc_tra.Text)
                   Assert.Equal("100 %", screen.lbl_benpertot_tra.Text)
                   Dim grand_total = screen.DGV_Inv_Ind_Job.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("inv_num_ind_job").Value = 9999 And r.Cells("ad_redinbuildcost_ind_job").Value <> "")
                   Assert.Equal("1,060", grand_total.Cells("ad_redinriskcost_ind_job").Value)
                   Assert.Equal("2,000", grand_total.Cells("ad_redinbuildcost_ind_job").Value)
                   Enter_Row(screen.DGV_Inv_Ind_Job, grand_total.Index)
                   Assert.False(screen.Pan_Inv_Ind_Details.Visible)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
