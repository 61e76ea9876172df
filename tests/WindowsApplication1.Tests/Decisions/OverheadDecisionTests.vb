''' <summary>
''' The overhead decisions screen (EiFrmTemDecOvh) with its projected-turnover drill-down and key information; and,
''' once for all the decision screens, reviewing an earlier period and closing.
''' </summary>
Public Class OverheadDecisionTests

    <Fact>
    Public Sub Staff_and_marketing_decisions_are_saved_on_close()
        Dim database = Decision_Input.Create_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Ovh.PerformClick()
                   Dim ovh = Ui.Open_Form(Of EiFrmTemDecOvh)()
                   ' The marketing row is found by its current 4 company staff; the 6 asked for is
                   ' saved as overhead 1, 1:6:0.
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_MrkStaff, "tdoh_curcompnumstaff", 4, "tdoh_reqcompnumstaff", "6")
                   ' Head Office keeps its 7 company staff and gets 2 agency staff, saved as
                   ' overhead 2.
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_OthStaff, "tdoh_desc", "Head Office", "tdoh_reqagennumstaff_oth", "2")
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_MrkEffort, "tds_desc", "Industrial", "tds_reqmaohsplit", "15")
                   ' Industrial rises from 10 to 15 and Water and Sewage falls from 20 to 15, so
                   ' the split still sums to 100.
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_MrkEffort, "tds_desc", "Water and Sewage", "tds_reqmaohsplit", "15")
                   ' The option lists act on the current row, so Transport is picked first; its
                   ' preferences are saved against sector 3.
                   Decision_Input.Go_To_Row(ovh.Dgv_Results_MrkEffort, "tds_desc", "Transport")
                   Ui.Click_Item(ovh.LB_Options_MrkEffort_Cou, "Prefer Overseas jobs")
                   Ui.Click_Item(ovh.LB_Options_MrkEffort_Js, "Prefer medium jobs")
                   Assert.Equal("100 %", ovh.lbl_totmrksplit.Text)

                   ' Projected turnover = labour on site x expected turnover per man: 46 x 54,857 for job 103;
                   ' jobs 301 and 302 have no labour yet.
                   ovh.Btn_Projected_Turnover.PerformClick()
                   Dim turnover = Ui.Open_Form(Of EiFrmTemDDProjtur)()
                   Assert.Equal(3, turnover.Dgv_Results.Rows.Count)
                   Assert.Equal("2,523,422", turnover.lbl_projected_turnover.Text)

                   ' Closing is what saves; the checks below read the database once Ui.Run has
                   ' returned.
                   ovh.Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
        ' The subquery orders by tdoh_ohno, so group_concat joins number, company staff and agency
        ' staff in overhead order.
        Assert.Equal("1:6:0 2:7:2 3:4:0 4:5:0", TestDatabase.Scalar(database, "select group_concat(tdoh_ohno || ':' || tdoh_reqcompnumstaff || ':' || tdoh_reqagennumstaff, ' ') from (select * from teams_decisions_overheads where tem_num = 1 and tdoh_per = 5 order by tdoh_ohno)"))
        ' 15 + 20 + 30 + 20 + 15 = 100, the 100 % shown above.
        Assert.Equal("1:15 2:20 3:30 4:20 5:15", TestDatabase.Scalar(database, "select group_concat(tds_sect || ':' || tds_reqmaohsplit, ' ') from (select * from teams_decisions_sectors where tem_num = 1 and tds_per = 5 order by tds_sect)"))
        Assert.Equal("Prefer Overseas jobs/Prefer medium jobs", TestDatabase.Scalar(database, "select tds_reqcountrypreference || '/' || tds_reqjobsizepreference from teams_decisions_sectors where tem_num = 1 and tds_per = 5 and tds_sect = 3"))
    End Sub

    <Fact>
    Public Sub Key_information_opens_the_industry_parameters_market_trend_and_head_office_performance()
        Dim database = Decision_Input.Sample_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Ovh.PerformClick()
                   Dim ovh = Ui.Open_Form(Of EiFrmTemDecOvh)()
                   ' Each item is checked by the form it opens and by g_mode_string(1, 1) right
                   ' after the click: OVH for the industry parameters, HEAD OFFICE for head office
                   ' performance.
                   ovh.Mnu_Key_Information_Ip.PerformClick()
                   Assert.Equal("OVH", g_mode_string(1, 1))
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemIiPar)())
                   ovh.Mnu_Key_Information_Os.PerformClick()
                   Assert.Equal("HEAD OFFICE", g_mode_string(1, 1))
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemAnaOvhPerf)())
                   Dim trend As Form = Nothing
                   ' The market trend screen comes as a dialog; the handler keeps it for the type
                   ' check and closes it so that the click can finish.
                   Ui.OnDialog(Sub(dialog)
                                   trend = dialog
                                   dialog.Close()
                               End Sub)
                   ovh.Mnu_Key_Information_Mt.PerformClick()
                   Assert.IsType(Of EiFrmTemIiMt)(trend)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub Closing_is_refused_over_the_staff_limit_the_sector_change_limit_or_a_split_other_than_100()
        Dim database = Decision_Input.Create_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Ovh.PerformClick()
                   Dim ovh = Ui.Open_Form(Of EiFrmTemDecOvh)()
                   ' QHSE may take on 2 more company staff a period: 4 -> 7 is 3 more.
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_OthStaff, "tdoh_desc", "QHSE", "tdoh_reqcompnumstaff_oth", "7")
                   ' Only the staff limit is broken so far, so the one message names QHSE.
                   ovh.Close()
                   Assert.Equal({"You cannot employ more than 2 additional QHSE company staff in a period."}, Ui.Messages)

                   ' A sector's split may change by 10 at most: Industrial 10 -> 25 and Transport 30 -> 15.
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_OthStaff, "tdoh_desc", "QHSE", "tdoh_reqcompnumstaff_oth", "6")
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_MrkEffort, "tds_desc", "Industrial", "tds_reqmaohsplit", "25")
                   ' Both changes are 15, past the limit of 10, although the total stays at 100;
                   ' the message lists each failing sector on its own line.
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_MrkEffort, "tds_desc", "Transport", "tds_reqmaohsplit", "15")
                   Ui.Messages.Clear()
                   ovh.Close()
                   Assert.Equal({"The absolute change in % Marketing effort directed into a sector cannot exceed 10" & vbCrLf & vbCrLf &
                                 "You have exceeded the permitted change in the following sectors :- " & vbCrLf & vbCrLf &
                                 "Industrial" & vbCrLf & "Transport" & vbCrLf}, Ui.Messages)

                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_MrkEffort, "tds_desc", "Industrial", "tds_reqmaohsplit", "15")
                   Decision_Input.Type_Into_Cell(ovh.Dgv_Results_MrkEffort, "tds_desc", "Transport", "tds_reqmaohsplit", "20")
                   Decision_Input.Go_To_Row(ovh.Dgv_Results_MrkEffort, "tds_desc", "Energy")
                   ' Industrial +5 and Transport -10 are within the limit, but the total is now
                   ' 100 + 5 - 10 = 95.
                   Assert.Equal("95 %", ovh.lbl_totmrksplit.Text)
                   Ui.Messages.Clear()
                   ovh.Close()
                   Assert.Equal({"Marketing Overhead sector splits must sum to 100%."}, Ui.Messages)
                   ' The refused close leaves the screen open.
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemDecOvh)())
               End Sub)
        ' Overhead 3 still asks for the 4 company staff it had before the QHSE edits, so no
        ' refused close saved them.
        Assert.Equal(4L, TestDatabase.Scalar(database, "select tdoh_reqcompnumstaff from teams_decisions_overheads where tem_num = 1 and tdoh_per = 5 and tdoh_ohno = 3"))
    End Sub

    <Fact>
    Public Sub An_earlier_period_opens_for_review_and_closing_turns_the_decisions_menu_back_on()
        Dim database = Decision_Input.Create_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Ovh.PerformClick()
                   ' The decisions menu is off while a decision screen is open; the last check
                   ' shows that closing turns it back on.
                   Assert.False(menu.Mnu_Making_Decisions.Enabled)
                   Dim ovh = Ui.Open_Form(Of EiFrmTemDecOvh)()
                   Assert.Equal("MAKING Overhead decisions for period 5 in the Early Years", ovh.Text)
                   ' Single fails the test unless exactly one Change Period item has this text.
                   Dim period_4 = ovh.Mnu_Change_Period.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = "Period 4 in the History (Completed)")
                   period_4.PerformClick()
                   Assert.Equal("REVIEWING Overhead decisions for period 4 in the History", ovh.Text)
                   ' Reviewing a completed period disables the decisions panel and hides the Key
                   ' information menu.
                   Assert.False(ovh.Pan_Decisions.Enabled)
                   Assert.False(ovh.Mnu_Key_Information.Available)
                   ' The third row is Transport: in period 4 its split went from 25 to the 30 that
                   ' period 5 starts from.
                   Assert.Equal("25/30", ovh.Dgv_Results_MrkEffort.Rows(2).Cells("tds_curmaohsplit").Value & "/" & ovh.Dgv_Results_MrkEffort.Rows(2).Cells("tds_reqmaohsplit").Value)
                   ovh.Close()
                   ' Closing a reviewed period is not refused: the screen is gone and g_dec_per is
                   ' back to 0.
                   Assert.Null(Ui.Open_Form(Of EiFrmTemDecOvh)())
                   Assert.True(menu.Mnu_Making_Decisions.Enabled)
                   Assert.Equal(0, g_dec_per)
               End Sub)
    End Sub

End Class
