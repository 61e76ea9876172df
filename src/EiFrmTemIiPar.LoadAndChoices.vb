Imports System.Data.OleDb

Partial Public Class EiFrmTemIiPar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in a fixed order: fill the data, set up the filtered views, copy the
    ''' single-row values into labels, style the grid headers, and pick a tab last, because the
    ''' tab switch is what sizes the form.
    ''' </summary>
    Private Sub EiFrmTemIiPar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        ' ===========================
        ' load data into the dataset
        ' ===========================
        ' ------------------------------------------------------------------
        ' Load the data from the teams_industry_information database table
        ' ------------------------------------------------------------------
        Try
            ' The ? is a positional OLE DB placeholder, so the team number stays out of the
            ' SQL text.
            Dim l_str_sql As String = "select * " & _
                                      "from teams_industry_information " & _
                                      "where tem_num = ?"
            m_dataAdapter_tii = New OleDbDataAdapter(l_str_sql, Connection)
            ' OLE DB binds parameters by position and ignores the name, so this must stay the
            ' first and only parameter added.
            m_dataAdapter_tii.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            ' The table name given here must match the DataMember and Tables(...) lookups
            ' below, or those find nothing.
            m_dataAdapter_tii.Fill(m_dataset_db, "teams_industry_information")
        Catch exception_info As Exception
            Dim l_str_msg As String = "Failed filling of the datastore in " & _
                                      "FinanceSimulationForm/EiFrmTemIiPar_Load due to :-" & _
                                      g_crlf_twice & exception_info.Message
            MsgBox(l_str_msg)
            ' Load stops here because everything after it indexes rows that a failed fill
            ' never produced.
            Me.Close()
            Exit Sub
        End Try
        ' ====================================
        ' set-up the data aware binding source 
        ' ===================================
        ' the binding source for the levels
        Dim l_str_filter As String = "tii_level <> 0"
        ' All three binding sources share one DataTable; only the filter separates level rows,
        ' overhead rows and sector rows, and the general row with all three keys at zero is in
        ' none of them.
        With BindingSource_Lvl
            .DataSource = m_dataset_db
            .DataMember = "teams_industry_information"
            .Filter = l_str_filter
            .Sort = "tii_level"
        End With
        ' the binding source for the oh's
        l_str_filter = "tii_ohno >= 1 and tii_ohno <= 4"
        With BindingSource_Ovh
            .DataSource = m_dataset_db
            .DataMember = "teams_industry_information"
            .Filter = l_str_filter
            ' Mono's BindingSource matches the column name in a sort expression by case.
            .Sort = "tii_ohno"
        End With
        ' the binding source for the sectors
        l_str_filter = "tii_sect <> 0"
        With BindingSource_Sec
            .DataSource = m_dataset_db
            .DataMember = "teams_industry_information"
            .Filter = l_str_filter
            .Sort = "tii_sect"
        End With
        ' =====================================
        ' bind the data to the control panels
        ' =====================================
        ' --------------------------------------
        ' the general industry data 
        ' --------------------------------------
        ' select the row
        Dim l_str_select As String = "tii_level = 0 and tii_sect = 0 and tii_ohno = 0"
        ' The general row is the one with tii_level, tii_sect and tii_ohno all zero.
        Dim l_res_all() As DataRow = m_dataset_db.Tables("teams_industry_information").Select(l_str_select)
        ' Index 0 throws if no row matches; if several match, only the first is shown. This
        ' sits outside the Try, so the exception leaves Load.
        Dim l_row As DataRow = l_res_all(0)
        ' ---------------------------------
        ' bind the data to controls
        ' -----------------------------
        lbltii_bankcreditrate.Text = l_row.Item("tii_bankcreditrate")
        lbltii_bankoverdraftrate.Text = l_row.Item("tii_bankoverdraftrate")
        ' The pattern groups thousands with the current culture's separator, rounds away
        ' decimals and keeps a single 0 for zero: 1234567.8 shows as 1,234,568.
        lbltii_overdraftlimit.Text = Format(l_row.Item("tii_overdraftlimit"), "###,###,##0")
        lbltii_maxinccapbse.Text = l_row.Item("tii_maxinccapbse")
        lbltii_capbseliq.Text = l_row.Item("tii_capbseliq")
        lbltii_capbsedeprate.Text = l_row.Item("tii_capbsedeprate")
        lbltii_capalw.Text = l_row.Item("tii_capalw")
        lbltii_maxnuminvest.Text = l_row.Item("tii_maxnuminvest")
        lbltii_invmaxinc.Text = Format(l_row.Item("tii_invmaxinc"), "###,###,##0")
        lbltii_invminobtainben.Text = Format(l_row.Item("tii_invminobtainben"), "###,###,##0")
        lbltii_invbldcostred.Text = l_row.Item("tii_invbldcostred")
        lbltii_invrskcostred.Text = l_row.Item("tii_invrskcostred")
        lbltii_invjobdelayred.Text = l_row.Item("tii_invjobdelayred")
        lbltii_bustpaidback.Text = l_row.Item("tii_bustpaidback")
        lbltii_eprcost.Text = Format(l_row.Item("tii_eprcost"), "###,###,##0")
        lbltii_corptaxrate.Text = l_row.Item("tii_corptaxrate")
        lbltii_proccost.Text = l_row.Item("tii_proccost")
        lbltii_maxnumongoingjobs.Text = l_row.Item("tii_maxnumongoingjobs")
        MaxForwardWorkingCapitalMultiplierLabel.Text = l_row.Item("tii_maxfwdwrkcbmult")
        lbltii_newrecruitlimit.Text = l_row.Item("tii_newrecruitlimit")
        lbltii_ownlabtrainingcost.Text = Format(l_row.Item("tii_ownlabtrainingcost"), "###,###,##0")
        LabPoolOutputLabel.Text = Format(l_row.Item("tii_lpo"), "###,###,##0")
        lbltii_costidlelabpool.Text = Format(l_row.Item("tii_costidlelabpool"), "###,###,##0")
        lbltii_costinefflabonsite.Text = Format(l_row.Item("tii_costinefflabonsite"), "###,###,##0")
        ' -------------------------------
        ' bind the oh data to controls
        ' ----------------------------
        ' ------------
        ' select the row 
        ' -----------------------------
        l_str_select = "tii_ohno = 1"
        l_res_all = m_dataset_db.Tables("teams_industry_information").Select(l_str_select)
        ' The maximum secondary charge is read from overhead row 1 only, not from rows 2 to 4.
        l_row = l_res_all(0)
        ' --------------
        ' bind the data
        ' ----------------------
        OverheadMaxSecondaryChargeLabel.Text = l_row.Item("tii_ohmaxsecchg")
        ' -------------------------------
        ' bind the personnel oh data to controls
        ' ----------------------------
        ' ------------
        ' select the row 
        ' -----------------------------
        l_str_select = "tii_ohno = 5"
        l_res_all = m_dataset_db.Tables("teams_industry_information").Select(l_str_select)
        ' Row 5 holds the personnel costs shown as single labels rather than in the overhead
        ' grid; a missing row 5 throws at index 0 as above.
        l_row = l_res_all(0)
        ' --------------
        ' bind the data
        ' ----------------------
        lbltii_ohcomprecruittraincost.Text = l_row.Item("tii_ohcomprecruittraincost")
        lbltii_ohcomppayoffcost.Text = l_row.Item("tii_ohcomppayoffcost")
        lbltii_ohcompreloccost.Text = l_row.Item("tii_ohcompreloccost")
        ' ------------
        ' build the overheads grid
        ' -----------------------------
        DGV_Results_Ovh.Columns("OverheadDescriptionColumn").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Ovh.Columns("tii_ohcompsalary").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Ovh.Columns("tii_ohcomprecruittraincost").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Ovh.Columns("tii_ohcomppayoffcost").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Ovh.Columns("tii_ohcompaddnumempper").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Ovh.Columns("tii_ohagensalary").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        ' ----------------------
        ' bind the risk data to the DGv
        ' ----------------------
        DGV_Results_Risk.Columns("LevelRiskDescriptionColumn").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Risk.Columns("tii_lvlrskchanceoccurring").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleCenter
        ' ----------------------
        ' bind the skills data to the DGv
        ' ----------------------
        DGV_Results_Ol.Columns("tii_secmaxefflaboverman").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleRight
        DGV_Results_Ol.Columns("tii_secdesc_1").HeaderCell.Style.Alignment() = DataGridViewContentAlignment.MiddleCenter
        ' -----------------------------
        ' based on the latest mode, simulate the button click on the relevant assumption icon
        ' -----------------------------------------------------------------------------------
        ' --------------------------- 
        ' simulate an event with a reference to a specific button contol 
        ' Label with the corresponding label that is to receive the focus 
        ' and its background set to white 
        ' ----------------------------------------------------------------------
        Select Case g_mode_string(1, 1)
            Case "FIN"
                lbl_choice_Click(lbl_choice_fin, System.EventArgs.Empty)
            Case "OVH"
                lbl_choice_Click(lbl_choice_ovh, System.EventArgs.Empty)
            Case "PRO"
                lbl_choice_Click(lbl_choice_pro, System.EventArgs.Empty)
            Case "JOB"
                lbl_choice_Click(lbl_choice_job, System.EventArgs.Empty)
        End Select
    End Sub

    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ----------------------------------------------
        ' Open the pdf on the main documentation site related to the file
        ' ----------------------------------------------
        Dim l_tsi_temp As ToolStripDropDownItem
        l_tsi_temp = sender
        Dim l_str_link As String
        ' The file name chosen here is appended to a fixed base address before the browser is
        ' started.
        Select Case l_tsi_temp.Name
            Case "Mnu_Help_Uip"
                l_str_link = "industry_parameters.pdf"
        End Select
        l_str_link = "http://docs.example/documentation/tutorials/enginuity_tutorial_" & l_str_link
        ' ----------------------------------------
        ' Open the link using the devault browser
        ' --------------------------------------------
        Try
            '1. launch the process
            System.Diagnostics.Process.Start(l_str_link)
        Catch l_objException As Exception
            '1.1 Couldn't start the browser
            MsgBox("Could not start the default browser")
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all four tabs: it resets every tab to the unselected look, hides
    ''' every panel, then highlights the sender and shows its panel. The sender must be one of
    ''' these four labels.
    ''' </summary>
    Private Sub lbl_choice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_choice_job.Click, _
                                                                                                     lbl_choice_fin.Click, _
                                                                                                     lbl_choice_ovh.Click, _
                                                                                                     lbl_choice_pro.Click
        Dim lbl_temp As Label
        ' The sender arrives as Object and is converted to Label on assignment, so a non-Label
        ' sender throws here.
        lbl_temp = sender
        ' --------------------------------------------
        ' set all to black/sys control back colour 
        ' --------------------------------------------
        lbl_choice_fin.ForeColor = Color.Black
        ' This is the unselected tab shade; the darker shade with white text at the end marks
        ' the chosen tab.
        lbl_choice_fin.BackColor = Color.FromArgb(206, 200, 170)
        ' ----------------------------------------------
        lbl_choice_ovh.ForeColor = Color.Black
        lbl_choice_ovh.BackColor = Color.FromArgb(206, 200, 170)
        ' ----------------------------------------------
        lbl_choice_pro.ForeColor = Color.Black
        lbl_choice_pro.BackColor = Color.FromArgb(206, 200, 170)
        ' ----------------------------------------------
        lbl_choice_job.ForeColor = Color.Black
        lbl_choice_job.BackColor = Color.FromArgb(206, 200, 170)
        ' ---------------------------------
        ' make them all not visible
        ' ------------------------------------------
        FinancePanel.Visible = False
        OverheadPanel.Visible = False
        ProductionPanel.Visible = False
        Pan_Job.Visible = False
        ' --------------------------------------
        ' set the clicked on colours
        ' --------------------------------------
        lbl_temp.ForeColor() = Drawing.Color.White
        lbl_temp.BackColor() = Drawing.Color.FromArgb(107, 99, 61)
        ' ------------------------------------
        ' set the visibility of the panels
        ' ------------------------------------
        Dim l_pan_temp As Panel
        ' Panels are chosen by the label's Name, so renaming a tab label in the designer needs
        ' the matching Case string changed.
        Select Case lbl_temp.Name
            Case "lbl_choice_fin"
                l_pan_temp = FinancePanel
            Case "lbl_choice_ovh"
                l_pan_temp = OverheadPanel
            Case "lbl_choice_pro"
                l_pan_temp = ProductionPanel
            Case "lbl_choice_job"
                l_pan_temp = Pan_Job
        End Select
        l_pan_temp.Visible = True
        ' --------------------------------------
        ' Alter the top and left of the legend and the size of the form
        ' --------------------------------------
        Pan_Legend.Top = l_pan_temp.Top + l_pan_temp.Height + 5
        Pan_Legend.Left = l_pan_temp.Left + l_pan_temp.Width - Pan_Legend.Width
        ' The form is sized around the legend with margins of 20 across and 40 down; with the
        ' figures above it becomes 630 wide and 435 high, so each tab resizes the form to fit
        ' its own panel.
        Me.Width = Pan_Legend.Left + Pan_Legend.Width + 20
        Me.Height = Pan_Legend.Top + Pan_Legend.Height + 40
    End Sub

    Private Sub Btn_By_Country_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_By_Country.Click
        ' -------------------------------------------------------
        ' Close the form, set the instance to nothing and 
        ' Show the form for the next time it is invoked
        ' ---------------------------------------------------------
        EiFrmTemDspAllCou.Close()
        EiFrmTemDspAllCou = Nothing
        EiFrmTemDspAllCou.ShowDialog()
    End Sub

    Private Sub Btn_By_Client_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_By_Client.Click
        ' -------------------------------------------------------
        ' Close the form, set the instance to nothing and 
        ' Show the form for the next time it is invoked
        ' ---------------------------------------------------------
        EiFrmTemDspAllCli.Close()
        EiFrmTemDspAllCli = Nothing
        EiFrmTemDspAllCli.ShowDialog()
    End Sub
End Class
