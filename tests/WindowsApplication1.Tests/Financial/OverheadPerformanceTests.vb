''' <summary>
''' Overhead performance (EiFrmTemAnaOvhPerf) as the overhead decisions open it ("HEAD OFFICE"): head office,
''' QHSE and measurement staff per period with the comment their effort ratio gives, and the marketing tab's
''' market per period with its country filter.
''' </summary>
Public Class OverheadPerformanceTests

    <Fact>
    Public Sub It_opens_on_the_staffing_comments_and_charts_the_market_prequalified_for_by_country()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database).Mnu_Making_Decisions_Ovh.PerformClick()
                   Ui.Pump()
                   Ui.Open_Form(Of EiFrmTemDecOvh)().Mnu_Key_Information_Os.PerformClick()
                   Ui.Pump()
                   Dim screen = Ui.Open_Form(Of EiFrmTemAnaOvhPerf)()
                   Assert.True(screen.Pan_Oth.Visible)
                   Assert.False(screen.Pan_Mrk.Visible)
                   Dim comments = Function(department As String) screen.DGV_Oth.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("ad_" & department & "comment").Value.ToString()).ToArray()
                   ' Effort ratios, periods 1-4. Head office 4, 4, 1.53, 0.91: above 2 with 4 staff against a
                   ' benchmark of 1 (no turnover) is overstaffing; QHSE 2, 3 (3 staff), 1.18, 0.65.
                   Assert.Equal({"Significant overstaffing", "Significant overstaffing", "", "Slight understaffing"}, comments("ho"))
                   Assert.Equal({"", "Significant overstaffing", "", "Noticeable understaffing"}, comments("qhse"))
                   Assert.Equal("8", screen.DGV_Oth.Rows(3).Cells("ad_hototalnumstaff").Value)

                   Ui.Click(screen.lbl_choice_mrk)
                   Assert.True(screen.Pan_Mrk.Visible)
                   ' Period 1: jobs 101 and 102 (UK, 1.1 + 5.2 million) were identified, job 106 (Singapore,
                   ' 3.4 million) was not: 6 of 10 million, a 65 % share.
                   Dim prequalified = screen.Chart_Mrk.Series(0)
                   Assert.Equal("Prequalified for", prequalified.Name)
                   Assert.Equal(6, CInt(prequalified.Points(0).YValues(0)))
                   Assert.Equal(4, CInt(screen.Chart_Mrk.Series(1).Points(0).YValues(0)))
                   Assert.Equal("65 %", screen.DGV_Mrk.Rows(4).Cells(1).Value)

                   screen.LB_Mrk_Cou.SelectedIndex = 2 ' overseas only
                   Ui.Pump()
                   Assert.Equal(0, CInt(screen.Chart_Mrk.Series(0).Points(0).YValues(0)))
                   Assert.Equal(3, CInt(screen.DGV_Mrk.Rows(3).Cells(1).Value))

                   ' The sector view of marketing effort hides the country list; the overall view shows it again.
                   screen.LB_Mrk_Type.SelectedIndex = 1
                   screen.LB_Mrk_Sec_Choice.SelectedIndex = 2
                   Assert.False(screen.LB_Mrk_Cou.Visible)
                   screen.LB_Mrk_Type.SelectedIndex = 0
                   Assert.True(screen.LB_Mrk_Cou.Visible)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
