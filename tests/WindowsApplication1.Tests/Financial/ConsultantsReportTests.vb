''' <summary>
''' The management consultants' report (EiFrmTemAnaMcr) opened from financial performance: the team's finance
''' lines, filtered by the combos its caller fixes or offers, and the help panel of lines with a tutorial.
''' </summary>
Public Class ConsultantsReportTests

    <Fact>
    Public Sub From_the_shareholders_tab_it_lists_the_finance_lines_on_the_share_price_and_filters_them()
        Dim database = Financial_Database()
        Ui.Run(Sub()
                   Session.Open_Database(database).Mnu_Making_Decisions_Fin.PerformClick()
                   Ui.Pump()
                   Ui.Open_Form(Of EiFrmTemDecFin)().Mnu_Key_Information_Sph.PerformClick()
                   Ui.Pump()
                   Ui.Open_Form(Of EiFrmTemAnaFinPerf)().Mnu_Management_Consultants_Report.PerformClick()
                   Ui.Pump()
                   Dim report = Ui.Open_Form(Of EiFrmTemAnaMcr)()
                   Dim lines = Function() report.Dgv_Results.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("tmcr_per").Value & " " & r.Cells("tmcr_subcat").Value & " " & r.Cells("tmcr_nature").Value).ToArray()
                   ' The category is fixed to finance; the other combos offer the finance lines' values.
                   Assert.Equal({"FIN"}, report.Cmb_Filter_Category.Items.Cast(Of Object)())
                   Assert.Equal({"[ALL]", "3", "4"}, report.Cmb_Filter_Period.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                   Assert.Equal("SHARE_PRICE", report.Cmb_Filter_Sub_Category.Text)
                   Assert.Equal({"3 SHARE_PRICE Weakness"}, lines())
                   Assert.True(report.Pan_Help.Visible)

                   report.Cmb_Filter_Sub_Category.SelectedIndex = 0 ' [ALL]
                   Ui.Pump()
                   Assert.Equal({"3 SHARE_PRICE Weakness", "3 INVESTMENTS Weakness", "4 INVESTMENTS Advice"}, lines())
                   report.Cmb_Filter_Nature.SelectedIndex = report.Cmb_Filter_Nature.Items.IndexOf("Advice")
                   Ui.Pump()
                   Assert.Equal({"4 INVESTMENTS Advice"}, lines())
                   ' That line names no tutorial, so there is no help to view.
                   Assert.False(report.Pan_Help.Visible)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
