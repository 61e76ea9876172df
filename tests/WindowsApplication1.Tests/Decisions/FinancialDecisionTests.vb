''' <summary>The financial decisions screen (EiFrmTemDecFin) with its investment picker and investment details.</summary>
Public Class FinancialDecisionTests

    <Fact>
    Public Sub A_dividend_and_investment_changes_are_shown_after_the_decisions_and_saved_on_close()
        ' The shared test rows give team 1 a period 5 with cash 1,119,352, a capital base of
        ' 11,389,972 and investments worth 800,000, 300,000 of them in investment 2.
        Dim database = Decision_Input.Create_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Fin.PerformClick()
                   Dim fin = Ui.Open_Form(Of EiFrmTemDecFin)()
                   ' Moving focus to the capital base box is what validates the 250,000 typed as
                   ' the dividend.
                   Decision_Input.Type_Into(fin.txttdg_divpaid, "250000", fin.txttdg_inccapbse)

                   ' Set before the Add button is clicked, since this handler drives the picker
                   ' that the click opens: it picks investment 4 and chooses it with the Direct
                   ' option.
                   Ui.OnDialog(Sub(picker)
                                   Dim sel = CType(picker, EiFrmTemSelInv)
                                   ' Go_To_Row matches keys by ToString, so the integer 4 finds
                                   ' the row whatever numeric type the cell holds.
                                   Decision_Input.Go_To_Row(sel.Dgv_Results, "inv_num", 4)
                                   Ui.Click_Item(sel.LB_Options, "Select Plant Hire Direct")
                               End Sub)
                   fin.Btn_Add_Investment.PerformClick()
                   Decision_Input.Type_Into_Cell(fin.Dgv_Results, "inv_num", 4, "tdi_incinvest", "100000")
                   ' Removing an investment held from earlier periods sells all of it.
                   Decision_Input.Go_To_Row(fin.Dgv_Results, "inv_num", 2)
                   Ui.Click_Item(fin.LB_Options, "Remove SafeSite Analytics")

                   ' Cash 1,119,352 - dividend 250,000 - new investment 100,000 + sale 300,000; investments
                   ' 800,000 + 100,000 - 300,000; company value = capital base + investments + cash.
                   Assert.Equal("1,069,352", fin.lbl_finalcashaccbal.Text)
                   Assert.Equal("600,000", fin.lbl_finalinvest.Text)
                   ' 11,389,972 + 600,000 + 1,069,352 = 13,059,324, which is below 2^24, so CSng
                   ' keeps it exact and Format adds the separators.
                   Assert.Equal(Format(CSng(11389972 + 600000 + 1069352), "###,###,##0"), fin.lbl_finalcompvalue.Text)

                   Decision_Input.Go_To_Row(fin.Dgv_Results, "inv_num", 1)
                   Ui.Click_Item(fin.LB_Options, "Display details for Modular Systems Ltd")
                   Dim details = Ui.Open_Form(Of EiFrmTemDspIndInv)()
                   ' The details screen shows the name upper-cased and gives the amount as a
                   ' Single, hence 500000.0F.
                   Assert.Equal("MODULAR SYSTEMS LTD", details.lbl_current.Text)
                   Assert.Equal(500000.0F, details.DGV_Pr.Rows(0).Cells("invh_amtinvested").Value)

                   fin.Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
        ' Read once the screen has closed; the dividend comes back as a Double, which an Integer
        ' 250000 would not equal.
        Assert.Equal(250000.0, TestDatabase.Scalar(database, "select tdg_divpaid from teams_decisions_general where tem_num = 1 and tdg_per = 5"))
        ' Casting to int keeps the joined text free of decimals; the required value here is
        ' initial + increase - reduction, 0 + 100,000 - 0.
        Assert.Equal("0/100000/0/100000", TestDatabase.Scalar(database, "select cast(tdi_initialvalue as int) || '/' || cast(tdi_incinvest as int) || '/' || cast(tdi_redinvest as int) || '/' || cast(tdi_reqvalue as int) from teams_decisions_investments where tdi_per = 5 and inv_num = 4"))
        ' Investment 2 is sold whole: all of its 300,000 is redeemed and nothing is left.
        Assert.Equal("300000/0/300000/0", TestDatabase.Scalar(database, "select cast(tdi_initialvalue as int) || '/' || cast(tdi_incinvest as int) || '/' || cast(tdi_redinvest as int) || '/' || cast(tdi_reqvalue as int) from teams_decisions_investments where tdi_per = 5 and inv_num = 2"))
    End Sub

    <Fact>
    Public Sub Capital_base_entries_keep_only_their_net_effect_within_the_limit()
        Dim database = Decision_Input.Create_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Fin.PerformClick()
                   Dim fin = Ui.Open_Form(Of EiFrmTemDecFin)()
                   Decision_Input.Type_Into(fin.txttdg_inccapbse, "100000", fin.txttdg_redcapbse)
                   ' Validating the reduction nets the two entries: 100,000 up and 40,000 down
                   ' become 60,000 up.
                   Decision_Input.Type_Into(fin.txttdg_redcapbse, "40000", fin.txttdg_divpaid)
                   Assert.Equal({"There is no need to increase and reduce the capital base. Only the net effect has been used."}, Ui.Messages)
                   Assert.Equal("60000", fin.txttdg_inccapbse.Text)
                   Assert.Equal("0", fin.txttdg_redcapbse.Text)
                   ' 11,389,972 + 60,000 gives a final capital base of 11,449,972.
                   Assert.Equal(Format(CSng(11389972 + 60000), "###,###,##0"), fin.lbl_finalcapbseval.Text)

                   ' The increase is limited to tdg_maxinccapbse 25% of the capital base of 11,389,972.
                   Ui.Messages.Clear()
                   ' 3,000,000 replaces the 60,000; 25% of 11,389,972 is exactly 2,847,493, which
                   ' is put back in the box without separators.
                   Decision_Input.Type_Into(fin.txttdg_inccapbse, "3000000", fin.txttdg_divpaid)
                   Assert.Equal({"You cannot increase the capital base by more than 2,847,493 this period."}, Ui.Messages)
                   Assert.Equal("2847493", fin.txttdg_inccapbse.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Closing_is_refused_past_the_overdraft_limit_or_over_the_number_of_investments()
        ' Runs after the shared rows and lowers the number of investments allowed in period 5 to
        ' 2.
        Dim database = Decision_Input.Create_Database("update teams_decisions_general set tdg_maxnuminvest = 2 where tdg_per = 5;")
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Fin.PerformClick()
                   Dim fin = Ui.Open_Form(Of EiFrmTemDecFin)()
                   ' Cash 1,119,352 - 3,200,000 is past the overdraft limit of 2,000,000.
                   Decision_Input.Type_Into(fin.txttdg_divpaid, "3200000", fin.txttdg_inccapbse)
                   ' The panel shows as soon as the dividend is validated, with cash at
                   ' -2,080,648, which is 80,648 past the limit.
                   Assert.True(fin.Pan_Olw.Visible)
                   fin.Close()
                   Assert.Single(Ui.Messages)
                   ' Only the first sentence is matched; Open_Form still finding the screen shows
                   ' that the close was refused.
                   Assert.StartsWith("The overdraft limit on the cash account cannot exceed 2,000,000.", Ui.Messages(0))
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemDecFin)())

                   Decision_Input.Type_Into(fin.txttdg_divpaid, "0", fin.txttdg_inccapbse)
                   Ui.OnDialog(Sub(picker)
                                   Dim sel = CType(picker, EiFrmTemSelInv)
                                   Decision_Input.Go_To_Row(sel.Dgv_Results, "inv_num", 4)
                                   Ui.Click_Item(sel.LB_Options, "Select")
                               End Sub)
                   ' Investments 1 and 2 are already held, so investment 4 makes 3, one over the
                   ' limit.
                   fin.Btn_Add_Investment.PerformClick()
                   Decision_Input.Type_Into_Cell(fin.Dgv_Results, "inv_num", 4, "tdi_incinvest", "100000")
                   Ui.Messages.Clear()
                   fin.Close()
                   Assert.Equal({"You cannot have more than 2 investments at any one time."}, Ui.Messages)
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemDecFin)())
               End Sub)
        ' Neither the 3,200,000 dividend nor investment 4 reached the database; count(*) comes
        ' back as a Long, hence 0L.
        Assert.Equal(0.0, TestDatabase.Scalar(database, "select tdg_divpaid from teams_decisions_general where tem_num = 1 and tdg_per = 5"))
        Assert.Equal(0L, TestDatabase.Scalar(database, "select count(*) from teams_decisions_investments where inv_num = 4"))
    End Sub

End Class
