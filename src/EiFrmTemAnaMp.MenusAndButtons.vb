' Routes this form's menu, label, button, list and grid-header clicks to panel visibility changes
' or to opening other forms. The two choice labels work as tabs: each one highlights itself and
' shows either Pan_Kpi or Pan_Ps. Btn_Fi swaps Pan_Ps for Pan_Fi, and LB_Fi's selection then
' decides which one filter sub-panel inside it is visible. Menu items and KPI column headers open
' other forms, and some menu items first write values into the shared g_mode_string array for the
' opened form to find.
Partial Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Help.Click
        ' A failure to start the browser is caught and reported in a message box with the
        ' exception text, so the form keeps running.
        Try
            System.Diagnostics.Process.Start("http://www.learning-sim.example/ei_learningzone_measuringperformance.aspx")
        Catch ex As Exception
            Dim exstr As String = "Could not start the default browser due to :-" + g_crlf_twice + ex.Message
            MsgBox(exstr)
        End Try
    End Sub

    Private Sub lbl_choice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_choice_ps.Click, lbl_choice_kpi.Click

        ' The two labels share this handler, so the clicked one is taken from sender and
        ' identified below by its Name.
        Dim lbl As Label = sender
        ' Both labels are first reset to the unselected colours, so only the clicked label ends up
        ' highlighted.
        With lbl_choice_kpi
            .ForeColor = Color.Black
            .BackColor = Color.FromArgb(206, 200, 170)
        End With
        With lbl_choice_ps
            .ForeColor = Color.Black
            .BackColor = Color.FromArgb(206, 200, 170)
        End With
        Pan_Kpi.Visible = False
        Pan_Ps.Visible = False
        ' Pan_Fi is hidden as well, so switching tabs also closes an open filter panel. Neither
        ' case below shows it again.
        Pan_Fi.Visible = False

        lbl.ForeColor = Color.White
        lbl.BackColor = Color.FromArgb(107, 99, 61)
        Select Case lbl.Name
            Case "lbl_choice_kpi"
                Pan_Kpi.Visible = True
            Case "lbl_choice_ps"
                Pan_Ps.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Columns 0 to 2 are skipped, so the KPI columns begin at index 3. Clicking column 5, for
    ''' example, matches 3 + 2 and opens Operating Profit. Indexes outside 3 to 12 do nothing.
    ''' </summary>
    Private Sub Dgv_Results_Pi_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles Dgv_Results_Pi.ColumnHeaderMouseClick
        ' A Column heading has been clicked on - put up the chart/details for the PI.
        Select Case e.ColumnIndex
            Case 1 + 2 'Revenue
                ' Every case uses the same order of Close, set to Nothing, then Show. The Show
                ' call depends on the name giving a new form instance once it has been set to
                ' Nothing.
                EiFrmTemKPIDTur.Close()
                EiFrmTemKPIDTur = Nothing
                EiFrmTemKPIDTur.Show()
            Case 2 + 2 'Gross Profit
                EiFrmTemKPIDGpt.Close()
                EiFrmTemKPIDGpt = Nothing
                EiFrmTemKPIDGpt.Show()
            Case 3 + 2 'Operating Profit
                EiFrmTemKPIDOpt.Close()
                EiFrmTemKPIDOpt = Nothing
                EiFrmTemKPIDOpt.Show()
            Case 4 + 2 'Current Value
                EiFrmTemKPIDCv.Close()
                EiFrmTemKPIDCv = Nothing
                EiFrmTemKPIDCv.Show()
            Case 5 + 2 'Current Equity
                EiFrmTemKPIDCe.Close()
                EiFrmTemKPIDCe = Nothing
                EiFrmTemKPIDCe.Show()
            Case 6 + 2 'Cash Conversion
                EiFrmTemKPIDCc.Close()
                EiFrmTemKPIDCc = Nothing
                EiFrmTemKPIDCc.Show()
            Case 7 + 2 'Forward Workload
                EiFrmTemKPIDFw.Close()
                EiFrmTemKPIDFw = Nothing
                EiFrmTemKPIDFw.Show()
            Case 8 + 2 'Free Mix
                EiFrmTemKPIDFm.Close()
                EiFrmTemKPIDFm = Nothing
                EiFrmTemKPIDFm.Show()
            Case 9 + 2 'Spare Capacity
                EiFrmTemKPIDSp.Close()
                EiFrmTemKPIDSp = Nothing
                EiFrmTemKPIDSp.Show()
            Case 10 + 2 'Client Return Rate
                EiFrmTemKPIDCli.Close()
                EiFrmTemKPIDCli = Nothing
                EiFrmTemKPIDCli.Show()
        End Select
    End Sub

    Private Sub Mnu_Assessing_Performance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Assessing_Performance_Mcr.Click, Mnu_Assessing_Performance_Fin.Click, Mnu_Assessing_Performance_Ovh.Click, Mnu_Assessing_Performance_Pro.Click, Mnu_Assessing_Performance_Job.Click, Mnu_Assessing_Performance_We.Click, Mnu_Assessing_Performance_Cli.Click, Mnu_Assessing_Performance_Con.Click, Mnu_Assessing_Performance_Prj.Click
        ' All nine menu items share this handler, and the item that was clicked is found by its
        ' Name.
        Dim mnu As ToolStripDropDownItem = sender

        Select Case mnu.Name
            Case "Mnu_Assessing_Performance_Mcr"
                ' Each g_mode_string row pairs a mode word in column 1 with a value in column 2.
                ' Row 2 gets g_tem_last_per and the other four rows get "[ALL]". These values are
                ' written before the form opens so that it can read them.
                g_mode_string(1, 1) = "CHOICE"
                g_mode_string(1, 2) = "[ALL]"

                g_mode_string(2, 1) = "CHOICE"
                g_mode_string(2, 2) = g_tem_last_per

                g_mode_string(3, 1) = "CHOICE"
                g_mode_string(3, 2) = "[ALL]"

                g_mode_string(4, 1) = "CHOICE"
                g_mode_string(4, 2) = "[ALL]"

                g_mode_string(5, 1) = "CHOICE"
                g_mode_string(5, 2) = "[ALL]"

                EiFrmTemAnaMcr.Close()
                EiFrmTemAnaMcr = Nothing
                EiFrmTemAnaMcr.show()

            Case "Mnu_Assessing_Performance_Fin"
                ' Only row 1's mode word is set here. Column 2 and the other rows keep whatever an
                ' earlier selection left in them.
                g_mode_string(1, 1) = "OPERATIONAL"
                EiFrmTemAnaFinPerf.Close()
                EiFrmTemAnaFinPerf = Nothing
                EiFrmTemAnaFinPerf.show()

            Case "Mnu_Assessing_Performance_Ovh"
                EiFrmTemAnaOvhPerf.Close()
                EiFrmTemAnaOvhPerf = Nothing
                EiFrmTemAnaOvhPerf.show()

            Case "Mnu_Assessing_Performance_Pro"
                EiFrmTemAnaProPerf.Close()
                EiFrmTemAnaProPerf = Nothing
                EiFrmTemAnaProPerf.show()

            Case "Mnu_Assessing_Performance_Job"
                ' Only row 2 is reset, so rows 1 and 3 to 5 keep their earlier values.
                g_mode_string(2, 1) = "CHOICE"
                g_mode_string(2, 2) = "[ALL]"
                EiFrmTemAnaJobPerf.Close()
                EiFrmTemAnaJobPerf = Nothing
                EiFrmTemAnaJobPerf.show()

            Case "Mnu_Assessing_Performance_We"
                ' This repeats the pattern of the first case, but g_tem_last_per goes in row 1 and
                ' only four rows are set.
                g_mode_string(1, 1) = "CHOICE"
                g_mode_string(1, 2) = g_tem_last_per

                g_mode_string(2, 1) = "CHOICE"
                g_mode_string(2, 2) = "[ALL]"

                g_mode_string(3, 1) = "CHOICE"
                g_mode_string(3, 2) = "[All]"

                g_mode_string(4, 1) = "CHOICE"
                g_mode_string(4, 2) = "[ALL]"

                EiFrmTemAnaWe.Close()
                EiFrmTemAnaWe = Nothing
                EiFrmTemAnaWe.show()

            Case "Mnu_Assessing_Performance_Cli"
                EiFrmTemAnaCliHst.Close()
                EiFrmTemAnaCliHst = Nothing
                EiFrmTemAnaCliHst.Show()

            Case "Mnu_Assessing_Performance_Con"
                EiFrmTemAnaConHst.Close()
                EiFrmTemAnaConHst = Nothing
                EiFrmTemAnaConHst.Show()

            Case "Mnu_Assessing_Performance_Prj"
                EiFrmTemAnaPrjHst.Close()
                EiFrmTemAnaPrjHst = Nothing
                EiFrmTemAnaPrjHst.Show()

        End Select
    End Sub

    Private Sub Btn_Fi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Fi.Click
        Pan_Ps.Visible = False
        Pan_Fi.Visible = True
        ' This selects the first filter, so a sub-panel is shown as soon as Pan_Fi opens. LB_Fi
        ' must hold at least one item.
        LB_Fi.SelectedIndex = 0
    End Sub

    Private Sub Btn_Close_Fi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Close_Fi.Click
        Pan_Ps.Visible = True
        Pan_Fi.Visible = False
    End Sub

    Private Sub LB_Fi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Fi.SelectedIndexChanged
        Pan_Fi_Ovh.Visible = False
        FilterProPanel.Visible = False
        Pan_Fi_Job.Visible = False
        ClientFilterPanel.Visible = False
        ' This needs an item to be selected, because an index of -1 would make Items throw. An
        ' item text not listed below leaves all four sub-panels hidden.
        Dim fi As String = LB_Fi.Items(LB_Fi.SelectedIndex).ToString
        Select Case fi
            Case "Overheads"
                Pan_Fi_Ovh.Visible = True
            Case "Procurement"
                FilterProPanel.Visible = True
            Case "Job Progression"
                Pan_Fi_Job.Visible = True
            Case "Client Relationships"
                ClientFilterPanel.Visible = True
        End Select
    End Sub

End Class
