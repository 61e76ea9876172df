' Lets a team set its bid for one job: the load handler reads lookup tables from the database into
' a private dataset and takes the job's row and its procurement-decision row from the shared
' global dataset. Screen_Calculations turns the contingencies in the risk grid, the
' project-manager on cost and the markup into a total on cost and a bid, and the validating
' handlers re-run it after each edit. The handler for the rival bidders list loads the selected
' company's past bids whenever the selection changes. On closing, Validate_Data decides whether
' the form may close, and if it may, the calculated figures are written back into the shared
' decision row.
Imports System.Data.OleDb

Public Class EiFrmTemDecProBid

    ''' <summary>
    ''' Refers to the global dataset once loading succeeds, so the risk grid and the decision row
    ''' edited here are the shared rows themselves.
    ''' </summary>
    Dim m_dataset_prev As DataSet
    ''' <summary>
    ''' Holds the lookup tables filled on load (countries, project managers, the job's known rival
    ''' bidders) and the bidding history of the selected rival.
    ''' </summary>
    Dim m_dataset_db As DataSet = New DataSet

    Dim m_dataAdapter_cou As OleDb.OleDbDataAdapter
    Dim m_dataAdapter_prd As OleDb.OleDbDataAdapter
    Dim m_dataAdapter_cd As OleDb.OleDbDataAdapter

    Dim m_row_joo As DataRow
    Dim m_row_tdp As DataRow

    Dim m_data_ok As Boolean

    Dim m_no_known_bidders As Boolean

    ''' <summary>
    ''' Results of the latest Screen_Calculations run, which FormClosing copies into the decision
    ''' row.
    ''' </summary>
    Dim m_calc_risk_contingency As Single
    Dim m_calc_oncost As Single
    Dim m_calc_bid As Single

    Private Sub EiFrmTemDecProBid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Rebind_Grids_On_New_List(Me)
        ' The essential parameters for this form are:
        '    JobNumber

        Dim l_str_sql As String
        Dim l_row_cd As DataRow
        Dim l_row_prd As DataRow
        Dim l_row_cou As DataRow
        Dim l_rows_jooprd() As DataRow
        Dim l_rows_cou() As DataRow
        Dim l_rows_prd() As DataRow
        Dim l_rows_options_set() As DataRow
        Dim l_val, l_min_max(2) As Single

        Try
            l_str_sql = "select * from countrys"
            ' Each adapter fills its own table in m_dataset_db, and any failure in the three fills
            ' ends up in the Catch below.
            m_dataAdapter_cou = New OleDb.OleDbDataAdapter(l_str_sql, Connection)

            m_dataAdapter_cou.Fill(m_dataset_db, "countrys")

            l_str_sql = "select * from project_managers_details"
            m_dataAdapter_prd = New OleDb.OleDbDataAdapter(l_str_sql, Connection)

            m_dataAdapter_prd.Fill(m_dataset_db, "project_managers_details")

            l_str_sql = "select cd.*, " & _
                "       cou.cou_name " & _
                "from jobs_on_offer_company_bids as joob, " & _
                "company_details as cd, " & _
                "countrys as cou " & _
                "where joob.joo_jobnum = ? and " & _
                "joob.joob_knownbidder = true and " & _
                "cd.cd_num = joob.cd_num and " & _
                "cou.cou_id = cd.cou_id " & _
                "order by cd.cd_name"

            m_dataAdapter_cd = New OleDb.OleDbDataAdapter(l_str_sql, Connection)
            ' OleDb binds parameters by position, so this value fills the single ? in the query
            ' whatever its name.
            m_dataAdapter_cd.SelectCommand.Parameters.AddWithValue("@jobnum", JobNumber)

            m_dataAdapter_cd.Fill(m_dataset_db, "company_details")
        Catch ex As Exception
            l_str_sql = "Failed filling of the datastore in EiFrmTemDecProBid/EiFrmTemDecProBid_Load due to :-" & g_crlf_twice & _
                ex.Message
            MsgBox(l_str_sql)
            ' Closing here leaves m_row_joo unset, which FormClosing checks before it validates.
            Me.Close()
            Exit Sub
        End Try

        m_dataset_prev = g_dataset

        ' The same numeric filter, for example "joo_jobnum = 12", picks the job row, the decision
        ' row and below the risk rows. Each lookup takes the first match.
        l_str_sql = "joo_jobnum = " & JobNumber
        l_rows_jooprd = m_dataset_prev.Tables("jobs_on_offer").Select(l_str_sql)
        m_row_joo = l_rows_jooprd(0)

        l_rows_options_set = m_dataset_prev.Tables("teams_decisions_procurement").Select(l_str_sql)
        m_row_tdp = l_rows_options_set(0)

        lbltdp_reqcodname.Text = m_row_tdp.Item("tdp_reqcodname")
        txttdp_oncostprjman.Text = m_row_tdp.Item("tdp_oncostprjman")
        lbl_oncost_prev.Text = m_row_tdp.Item("tdp_oncost")
        Cmbtdp_markup.Text = m_row_tdp.Item("tdp_markup")

        ' Fill the bindingsource for the risk contingencies of the job
        Bindingsource_Tdr.DataSource = m_dataset_prev
        Bindingsource_Tdr.DataMember = "teams_decisions_risks"
        ' Limits the risk grid to this job's rows and orders them by risk number.
        Bindingsource_Tdr.Filter = l_str_sql
        Bindingsource_Tdr.Sort = "joor_num"

        Me.Text = "Setting the Bid for Job " & JobNumber

        ' Only Design & Build jobs show the design fee and the consultant panels, and a BIM note
        ' is added when the job uses a BIM model.
        Select Case m_row_joo.Item("joo_type")
            Case "DB"
                lbljoo_estdesfee.Text = Format(m_row_joo.Item("joo_estdesfee"), "##0")
                Pan_Design_Cost.Visible = True
                Pan_Design_Consultant.Visible = True

                lbl_design_consultant_msg.Text = ""
                If m_row_joo.Item("joo_bimmodelused") Then
                    lbl_design_consultant_msg.Text = "BIM experience required"
                End If

        End Select

        lbljoo_estbldcost.Text = Format(m_row_joo.Item("joo_estbldcost"), "###,###,##0")
        lbljoo_estsitecost.Text = Format(m_row_joo.Item("joo_estsitecost"), "###,###,##0")
        lbljoo_estbasecost.Text = Format(m_row_joo.Item("joo_estbasecost"), "###,###,##0")

        l_val = 0
        ' Fills the markup list from 0 to 10 in steps of 0.1, each rounded to one decimal so that
        ' accumulated Single error does not show.
        For l_val = 0 To 10 Step 0.1
            Cmbtdp_markup.Items.Add(Math.Round(l_val, 1))
        Next

        ' Runs before the bidders list is filled, so the bid labels already hold values when
        ' selecting the first bidder fires its handler.
        Call Screen_Calculations()

        m_no_known_bidders = False

        If m_dataset_db.Tables("company_details").Rows.Count = 0 Then
            ' There are no known rival bidders
            m_no_known_bidders = True
            Pan_Known_Rival_Bidders.Visible = False
            ' With no rivals the panel is hidden and the form is narrowed to end 10 pixels past
            ' the bid details panel.
            Me.Width = Pan_Bid_Details.Left + Pan_Bid_Details.Width + 10
        Else
            For Each l_row_cd In m_dataset_db.Tables("company_details").Rows
                LB_Known_Rival_Bidders.Items.Add(l_row_cd.Item("cd_name"))
            Next
            ' Setting the index raises SelectedIndexChanged, which loads the first rival's profile
            ' and bidding history.
            LB_Known_Rival_Bidders.SelectedIndex = 0
        End If

        ' The minimum starts high and the maximum starts at zero, so the first salary replaces
        ' both.
        l_min_max(1) = 999999
        l_min_max(2) = 0
        l_str_sql = ""
        ' An empty filter selects every project manager row, sorted by prd_num.
        l_rows_prd = m_dataset_db.Tables("project_managers_details").Select(l_str_sql, "prd_num")
        For Each l_row_prd In l_rows_prd
            If l_row_prd.Item("prd_salary") < l_min_max(1) Then
                l_min_max(1) = l_row_prd.Item("prd_salary")
            End If
            If l_row_prd.Item("prd_salary") > l_min_max(2) Then
                l_min_max(2) = l_row_prd.Item("prd_salary")
            End If
        Next

        ' cou_id is quoted, so the filter compares it as text.
        l_str_sql = "cou_id = '" & m_row_joo.Item("cou_id") & "'"
        l_rows_cou = m_dataset_db.Tables("countrys").Select(l_str_sql)
        l_row_cou = l_rows_cou(0)
        lbl_ui_1.Text = "The job is the " & m_row_joo.Item("joo_sectdesc") & " sector, based in " & l_row_cou.Item("cou_name")
        lbl_ui_2.Text = "The planned duration of the job is " & m_row_joo.Item("joo_dur") & " periods"
        lbl_ui_3.Text = "The annual salary for project managers ranges from " & _
                        Format(l_min_max(1), "###,##0") & " to " & _
                        Format(l_min_max(2), "###,##0")

        Dgv_Results.Columns("joor_likelihooddesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results.Columns("joor_impactcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("tdr_contingency").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Results_Bh.Columns("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Bh.Columns("joob_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Results_Bh.Columns("joob_markup").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    Private Sub EiFrmTemDecProBid_FormClosing(ByVal sender As System.Object, _
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The job row is not set when loading failed, so there is nothing to validate or save.
        If m_row_joo Is Nothing Then Exit Sub

        Call Validate_Data()

        If m_data_ok = False Then
            e.Cancel = True
        Else
            ' Commits any cell still being edited in the risk grid, so the recalculation below
            ' includes it.
            Bindingsource_Tdr.EndEdit()
            Call Screen_Calculations()
            Btn_Choose_Design_Consultant.Focus()
            ' Decisions are written straight into the shared row only when validation passed,
            ' otherwise the close is cancelled and nothing is stored.
            m_row_tdp.Item("tdp_reqcodname") = lbltdp_reqcodname.Text
            m_row_tdp.Item("tdp_oncostprjman") = txttdp_oncostprjman.Text
            m_row_tdp.Item("tdp_oncostrisk") = m_calc_risk_contingency
            m_row_tdp.Item("tdp_oncost") = m_calc_oncost
            m_row_tdp.Item("tdp_markup") = Cmbtdp_markup.Text
            m_row_tdp.Item("tdp_bid") = m_calc_bid
        End If

    End Sub

    Private Sub Mnu_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Help.Click

        Dim l_str_website As String

        l_str_website = "http://www.simulation-docs.example/documentation/tutorials/enginuity_tutorial_setting_a_bid.ppsx"

        Try
            Process.Start(l_str_website)
        Catch ex As Exception
            MsgBox("Could not start the default browser")
        End Try

    End Sub

    ''' <summary>
    ''' Bid = round((base cost + on cost) * (1 + markup / 100)), where on cost = project-manager on
    ''' cost + the sum of the grid's contingencies. For example, base 1,000,000 and on cost 50,000
    ''' at markup 5 give 1,050,000 * 1.05 = 1,102,500.
    ''' </summary>
    Private Sub Screen_Calculations()

        Dim l_row_dgv_data As DataGridViewRow

        m_calc_risk_contingency = 0
        ' Sums the contingency cells as the grid currently shows them, so the total follows the
        ' grid's job filter.
        For Each l_row_dgv_data In Dgv_Results.Rows
            m_calc_risk_contingency = m_calc_risk_contingency + l_row_dgv_data.Cells("tdr_contingency").Value
        Next
        lbl_risk_contingency.Text = Format(m_calc_risk_contingency, "###,###,##0")

        m_calc_oncost = 0
        ' Val reads the leading number from the text, so an empty or non-numeric box counts as 0.
        m_calc_oncost = Val(txttdp_oncostprjman.Text) + m_calc_risk_contingency
        lbl_oncost.Text = Format(m_calc_oncost, "###,###,##0")

        m_calc_bid = Math.Round((m_row_joo.Item("joo_estbasecost") + m_calc_oncost) * _
                                (1 + (Val(Cmbtdp_markup.Text) / 100)))
        Lbl_bid_submitted.Text = Format(m_calc_bid, "###,###,##0")


    End Sub

    ''' <summary>
    ''' Only a Design &amp; Build job with no consultant blocks closing. Zero on cost or zero markup
    ''' only raise a warning and leave m_data_ok True.
    ''' </summary>
    Private Sub Validate_Data()

        Dim l_str_message As String
        Dim l_str_concatenated_message As String

        m_data_ok = True

        If m_row_joo.Item("joo_type") = "DB" And _
           (lbltdp_reqcodname.Text = "") Then
            l_str_message = "You must allocate a consultant when submitting a tender for a Design & Build job "
            MessageBox.Show(l_str_message, "Validating Decisions", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            m_data_ok = False
        Else
            ' The label holds formatted text, and Val stops at the first comma, so "1,250" reads
            ' as 1. Any nonzero on cost still reads as nonzero, and only a real zero gives 0.
            If Val(lbl_oncost.Text) = 0 Then
                l_str_concatenated_message = l_str_concatenated_message & _
                    "You have submitted 0 on cost in your bid." & g_crlf_twice
            End If

            If Val(Cmbtdp_markup.Text) = 0 Then
                l_str_concatenated_message = l_str_concatenated_message & _
                    "You have submitted 0 mark up in your bid." & g_crlf_twice
            End If

            ' Both warnings are joined into one message box, so the user sees at most one warning
            ' dialog.
            If l_str_concatenated_message <> "" Then
                MessageBox.Show(l_str_concatenated_message, "Validating Decisions", _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

    End Sub

    Private Sub Dgv_Results_CellValidating(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) _
                                           Handles Dgv_Results.CellValidating

        ' Make sure only integer values >= 0 can be entered in the
        ' risk contingency cells

        Dim l_val As Single
        Dim bCancel As Boolean = False
        Dim l_str_message As String

        ' Column 3 is taken to be the contingency column. Other columns pass without checks.
        Select Case e.ColumnIndex
            Case 3 ' Risk contingency 
                If e.FormattedValue.ToString = String.Empty Then
                    bCancel = True
                End If
                l_val = Val(e.FormattedValue.ToString)
                ' Rejects, for example, "-1" and "2.5", while "3" passes. Cancelling keeps the
                ' focus in the cell until the entry is valid.
                If l_val < 0 Or l_val <> Math.Round(l_val, 0) Then
                    ' OR NOT AN INTEGER
                    bCancel = True
                End If
                If bCancel Then
                    e.Cancel = True
                    l_str_message = "You must enter an integer value >= 0"
                    MessageBox.Show(l_str_message, "Invalid Value!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
        End Select

    End Sub

    Private Sub Btn_Choose_Design_Consultant_Click(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) Handles Btn_Choose_Design_Consultant.Click

        ' This sub is only called when a design & build job is selected 

        Call EiFrmTemSelCon.Close()
        ' Setting the default form instance to Nothing disposes it, so the ShowDialog call below
        ' opens a fresh selection form.
        EiFrmTemSelCon = Nothing

        Call EiFrmTemSelCon.ShowDialog()

        ' A g_cod_num of 0 after the dialog means no consultant was chosen, and the current choice
        ' is kept.
        If g_cod_num <> 0 Then
            ' A design consultant was allocated
            lbltdp_reqcodname.Text = g_cod_name
            ' The consultant is stored in the decision row at once, not only when the form closes.
            m_row_tdp.Item("tdp_reqcodname") = g_cod_name
            m_row_tdp.Item("cod_num") = g_cod_num
        End If

    End Sub

    Private Sub txttdp_oncostprjman_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txttdp_oncostprjman.Validating

        Dim l_val As Single

        ' Rounds to a whole number, clamps negatives to 0 and writes the result back, so "-3.6"
        ' becomes 0 and "1234.7" becomes 1235.
        l_val = Math.Round(Val(txttdp_oncostprjman.Text), 0)

        If l_val < 0 Then
            l_val = 0
        End If

        txttdp_oncostprjman.Text = l_val

        Call Screen_Calculations()

    End Sub

    Private Sub cmbtdp_markup_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Cmbtdp_markup.Validating

        ' Keeps one decimal place, so "4.56" becomes 4.6, matching the list's step.
        Cmbtdp_markup.Text = Math.Round(Val(Cmbtdp_markup.Text), 1)

        Call Screen_Calculations()

    End Sub


    ''' <summary>
    ''' Also runs when the whole grid validates. It re-rounds every contingency of this job in the
    ''' shared table and raises any negative value to 0, then recalculates the bid.
    ''' </summary>
    Private Sub Bindingsource_Tdr_CurrentChanged(ByVal sender As System.Object, _
                                                 ByVal e As System.EventArgs) _
                                            Handles Bindingsource_Tdr.CurrentChanged, Dgv_Results.Validating

        Dim l_val As Single
        Dim l_str_sql As String
        Dim l_rows() As DataRow
        Dim l_row As DataRow

        l_str_sql = "joo_jobnum = " & JobNumber
        l_rows = m_dataset_prev.Tables("teams_decisions_risks").Select(l_str_sql)

        For Each l_row In l_rows
            l_val = Math.Round(l_row.Item("tdr_contingency"), 0)
            If l_val < 0 Then
                l_val = 0
            End If

            l_row.Item("tdr_contingency") = l_val
        Next

        Call Screen_Calculations()

    End Sub

    Private Sub LB_Known_Rival_Bidders_SelectedIndexChanged(ByVal sender As System.Object, _
                                                            ByVal e As System.EventArgs) _
                                                             Handles LB_Known_Rival_Bidders.SelectedIndexChanged

        Dim l_str_sql As String
        Dim l_dataAdapter As OleDbDataAdapter
        Dim l_row_cd As DataRow
        Dim l_row_bh As DataRow
        Dim l_rows_cd() As DataRow

        ' Doubles any single quote in the name so the DataTable filter stays well formed, then
        ' takes the first company with that name.
        l_str_sql = "cd_name = '" & Replace(LB_Known_Rival_Bidders.Items(LB_Known_Rival_Bidders.SelectedIndex).ToString, "'", "''") & "'"
        l_rows_cd = m_dataset_db.Tables("company_details").Select(l_str_sql)

        l_row_cd = l_rows_cd(0)

        lbl_base_country.Text = "Based in " & l_row_cd.Item("cou_name")
        ' Moves the country label beside the selected entry, at 13 pixels per item, so index 2
        ' places it 26 pixels below the list top.
        lbl_base_country.Top = LB_Known_Rival_Bidders.Top + (LB_Known_Rival_Bidders.SelectedIndex * 13)

        lblcd_profile.Text = l_row_cd.Item("cd_profile")

        ' Fetches the rival's bids on all jobs from periods before g_dec_per, with each job's
        ' country, sector, size and client.
        l_str_sql = "select joob.*, " & _
             "       joo.cou_id, " & _
             "       cou.cou_name, " & _
             "       joo.joo_sectdesc, " & _
             "       joo.joo_sizedesc, " & _
             "       joo.cli_name " & _
             "from jobs_on_offer_company_bids as joob, " & _
             "jobs_on_offer as joo, " & _
             "countrys as cou " & _
             "where joob.cd_num = ? and " & _
             "joob.joob_per < ? and " & _
             "joo.joo_jobnum = joob.joo_jobnum and " & _
             "cou.cou_id = joo.cou_id " & _
             "order by joob.joo_jobnum"

        l_dataAdapter = New OleDb.OleDbDataAdapter(l_str_sql, Connection)
        ' Added in the same order as the two ? placeholders (company, then period), since OleDb
        ' matches parameters by position.
        l_dataAdapter.SelectCommand.Parameters.AddWithValue("@cd_num", l_row_cd.Item("cd_num"))
        l_dataAdapter.SelectCommand.Parameters.AddWithValue("@dec_per", g_dec_per)

        ' Marks the previous rival's rows deleted before the refill, so the default view bound to
        ' the grid shows only the newly selected company's history.
        If m_dataset_db.Tables.Contains("bidding_history") Then
            For Each l_row_bh In m_dataset_db.Tables("bidding_history").Rows
                l_row_bh.Delete()
            Next
        End If
        l_dataAdapter.Fill(m_dataset_db, "bidding_history")

        ' The binding source is pointed at the table again after each refill, and on the first
        ' selection this creates the binding.
        BindingSource_Bh.DataSource = m_dataset_db
        BindingSource_Bh.DataMember = "bidding_history"

    End Sub


End Class
