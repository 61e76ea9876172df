''' <summary>
''' Shows a team's own bidding history and its rivals' bids. The Load handler fills one DataSet with
''' the team's general decisions, the jobs it submitted proposals for, and the bids of selected
''' companies up to the team's last period, then binds each table to its own binding source.
''' Cmb_Filter_Period drives the forecast labels and the previous-bids grid, while six filter combos
''' rebuild the rival-bids filter through Display_Data, with m_setup_filters holding that back
''' during setup. Entering a previous-bids row sets m_jobnum and fills LB_Pb, whose entries open a
''' job detail form or a tender report through shared values such as JobNumber, g_period_chosen and
''' g_mode_string.
''' </summary>
Public Class EiFrmTemAnaProPerf

    ' declare the dataset
    Private m_dataset_db As DataSet = New DataSet
    Private m_setup_filters As Boolean
    ''' <summary>
    ''' Job number of the Dgv_Pb row last entered, read by LB_Pb_Click so both list box actions
    ''' target that job; a zero value leaves the list box as it was.
    ''' </summary>
    Private m_jobnum As Integer

    ''' <summary>
    ''' Order matters here: the tables are filled first, then the filter combos, then the binding
    ''' sources, and only then is a period selected, because the period handler reads
    ''' teams_decisions_general and filters Bindingsource_Tdg and BindingSource_Tji.
    ''' </summary>
    Private Sub EiFrmTemAnaProPerf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Rebind_Grids_On_New_List(Me)
        Dim I As Integer
        Dim item As DataRow
        Dim local_sql As String
        Dim to_be_expr As String
        Dim local_table As DataTable
        Dim local_view As DataView
        Dim adapter_1 As OleDb.OleDbDataAdapter
        Dim adapter_2 As OleDb.OleDbDataAdapter
        Dim adapter_3 As OleDb.OleDbDataAdapter
        Dim adapter_4 As OleDb.OleDbDataAdapter
        Dim ex As Exception

        Determine_Rival_Companies(g_tem_num, TeamCpc)

        Try

            local_sql = "select * " & _
                        "from teams_decisions_general " & _
                        "where tem_num = ?"

            adapter_2 = New OleDb.OleDbDataAdapter(local_sql, Connection)
            ' OleDb binds parameters by position to the ? placeholders, so the name is only a
            ' label and this single value fills the single ?.
            adapter_2.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            adapter_2.Fill(m_dataset_db, "teams_decisions_general")

            ' bidding_period is tji_per plus one, so a job identified in period 3 shows as bid in
            ' period 4; only jobs with tji_procsubmitted set are returned.
            local_sql = "select tji.tji_per + 1 as [bidding_period], " & _
                        "       tji.joo_jobnum, " & _
                        "       tji.tji_per, " & _
                        "       joo.joo_type, " & _
                        "       joo.joo_bimmodelused, " & _
                        "       joo.joo_sectdesc, " & _
                        "       joo.cli_name, " & _
                        "       tji.tji_bid, " & _
                        "       tji.tji_procsuccessful, " & _
                        "       tji.tji_proccomment, " & _
                        "       joo.joo_compbidcompetbid, " & _
                        "       tji.tji_cumulwrkloadafterproc, " & _
                        "       cou.cou_id, " & _
                        "       cou.cou_name " & _
                        "from teams_jobs_identified as tji, " & _
                        "jobs_on_offer as joo, " & _
                        "countrys as cou " & _
                        "where tji.tem_num = ? " & _
                        "and joo.joo_jobnum = tji.joo_jobnum " & _
                        "and tji_procsubmitted " & _
                        "and cou.cou_id = joo.cou_id " & _
                        "order by tji.joo_jobnum"

            adapter_3 = New OleDb.OleDbDataAdapter(local_sql, Connection)
            adapter_3.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            adapter_3.Fill(m_dataset_db, "teams_jobs_identified")

            ' Loads every bid up to the team's last period, but only from companies whose
            ' cd_selected flag is true; this table backs the rival bids grid.
            local_sql = "select cd.cd_name, " & _
                        "       cd.cou_id, " & _
                        "       joob.joob_per, " & _
                        "       joob.joo_jobnum, " & _
                        "       cou.cou_name, " & _
                        "       joo.joo_sizedesc, " & _
                        "       joo.joo_sectdesc, " & _
                        "       joo.cli_name, " & _
                        "       joob.joob_markup, " & _
                        "       joob.joob_bid " & _
                        "from jobs_on_offer_company_bids as joob, " & _
                        "company_details as cd, " & _
                        "jobs_on_offer as joo, " & _
                        "countrys as cou " & _
                        "where joob.joob_per <= ? " & _
                        "and cd.cd_num = joob.cd_num " & _
                        "and cd.cd_selected = true " & _
                        "and joo.joo_jobnum = joob.joo_jobnum " & _
                        "and cou.cou_id = joo.cou_id"

            adapter_1 = New OleDb.OleDbDataAdapter(local_sql, Connection)
            adapter_1.SelectCommand.Parameters.AddWithValue("@last_per", g_tem_last_per)
            adapter_1.Fill(m_dataset_db, "jobs_on_offer_company_bids")

        Catch ex

            ' If any of the three fills fails, the message is shown and the form closes before the
            ' combos or bindings are touched.
            local_sql = "Failed filling of the datastore in " & _
                        "EiFrmTemAnaProPerf/" & _
                        "EiFrmTemAnaProPerf_Load " & _
                        "due to :-" & g_crlf_twice & ex.Message
            MsgBox(local_sql)
            Me.Close()
            Exit Sub

        End Try

        ' set all the periods

        For I = 2 To g_tem_last_per
            Cmb_Filter_Period.Items.Add(I)
        Next I

        ' While this is True, Cmb_Filter_SelectedIndexChanged skips Display_Data, so adding items and
        ' setting each SelectedIndex to 0 does not filter six times on a half-built set of
        ' filters.
        m_setup_filters = True

        ' Shared FROM/WHERE tail for the six filter lists; unlike the rival bids query it has no
        ' cd_selected condition, so the lists are drawn from all companies' bids up to the last
        ' period.
        to_be_expr = "from jobs_on_offer_company_bids as joob, " & _
                     "company_details as cd, " & _
                     "jobs_on_offer as joo, " & _
                     "countrys as cou " & _
                     "where joob.joob_per <= ? " & _
                     "and cd.cd_num = joob.cd_num " & _
                     "and joo.joo_jobnum = joob.joo_jobnum " & _
                     "and cou.cou_id = joo.cou_id "

        ' company filter

        Cmb_Filter_Company.Items.Add("[ALL]")
        ' GROUP BY makes each value appear once, and each list is filled into its own DataSet
        ' table so the lists do not mix columns.
        local_sql = "select cd.cd_name " & _
                    to_be_expr & _
                    "group by cd.cd_name"

        adapter_4 = New OleDb.OleDbDataAdapter(local_sql, Connection)
        adapter_4.SelectCommand.Parameters.AddWithValue("@last_per", g_tem_last_per)
        adapter_4.Fill(m_dataset_db, "filter_company")
        local_view = New DataView(m_dataset_db.Tables("filter_company"))
        ' ToTable(True, column) again keeps distinct values of that one column, in the order the
        ' rows came back.
        local_table = local_view.ToTable(True, "cd_name")
        For Each item In local_table.Rows
            Cmb_Filter_Company.Items.Add(item("cd_name"))
        Next item

        ' bidding period

        Cmb_Filter_Bidding_Period.Items.Add("[ALL]")
        local_sql = "select joob.joob_per " & _
                    to_be_expr & _
                    "group by joob.joob_per"

        adapter_4 = New OleDb.OleDbDataAdapter(local_sql, Connection)
        adapter_4.SelectCommand.Parameters.AddWithValue("@last_per", g_tem_last_per)
        adapter_4.Fill(m_dataset_db, "filter_bidding_period")
        local_view = New DataView(m_dataset_db.Tables("filter_bidding_period"))
        local_table = local_view.ToTable(True, "joob_per")
        For Each item In local_table.Rows
            Cmb_Filter_Bidding_Period.Items.Add(item("joob_per"))
        Next item

        ' job

        Cmb_Filter_Job.Items.Add("[ALL]")
        local_sql = "select joob.joo_jobnum " & _
                    to_be_expr & _
                    "group by joob.joo_jobnum"

        adapter_4 = New OleDb.OleDbDataAdapter(local_sql, Connection)
        adapter_4.SelectCommand.Parameters.AddWithValue("@last_per", g_tem_last_per)
        adapter_4.Fill(m_dataset_db, "filter_job")
        local_view = New DataView(m_dataset_db.Tables("filter_job"))
        local_table = local_view.ToTable(True, "joo_jobnum")
        For Each item In local_table.Rows
            Cmb_Filter_Job.Items.Add(item("joo_jobnum"))
        Next item

        ' country

        Cmb_Filter_Country.Items.Add("[ALL]")
        local_sql = "select cou.cou_name " & _
                    to_be_expr & _
                    "group by cou.cou_name"

        adapter_4 = New OleDb.OleDbDataAdapter(local_sql, Connection)
        adapter_4.SelectCommand.Parameters.AddWithValue("@last_per", g_tem_last_per)
        adapter_4.Fill(m_dataset_db, "filter_country")
        local_view = New DataView(m_dataset_db.Tables("filter_country"))
        local_table = local_view.ToTable(True, "cou_name")
        For Each item In local_table.Rows
            Cmb_Filter_Country.Items.Add(item("cou_name"))
        Next item

        ' sector

        Cmb_Filter_Sector.Items.Add("[ALL]")
        local_sql = "select joo.joo_sectdesc " & _
                    to_be_expr & _
                    "group by joo.joo_sectdesc"

        adapter_4 = New OleDb.OleDbDataAdapter(local_sql, Connection)
        adapter_4.SelectCommand.Parameters.AddWithValue("@last_per", g_tem_last_per)
        adapter_4.Fill(m_dataset_db, "filter_sectors")
        local_view = New DataView(m_dataset_db.Tables("filter_sectors"))
        local_table = local_view.ToTable(True, "joo_sectdesc")
        For Each item In local_table.Rows
            Cmb_Filter_Sector.Items.Add(item("joo_sectdesc"))
        Next item

        ' client

        Cmb_Filter_Client.Items.Add("[ALL]")
        local_sql = "select joo.cli_name " & _
                    to_be_expr & _
                    "group by joo.cli_name"

        adapter_4 = New OleDb.OleDbDataAdapter(local_sql, Connection)
        adapter_4.SelectCommand.Parameters.AddWithValue("@last_per", g_tem_last_per)
        adapter_4.Fill(m_dataset_db, "filter_clients")
        local_view = New DataView(m_dataset_db.Tables("filter_clients"))
        local_table = local_view.ToTable(True, "cli_name")
        For Each item In local_table.Rows
            Cmb_Filter_Client.Items.Add(item("cli_name"))
        Next item

        ' default to all selection in the filters

        Cmb_Filter_Company.SelectedIndex = 0
        Cmb_Filter_Bidding_Period.SelectedIndex = 0
        Cmb_Filter_Job.SelectedIndex = 0
        Cmb_Filter_Country.SelectedIndex = 0
        Cmb_Filter_Sector.SelectedIndex = 0
        Cmb_Filter_Client.SelectedIndex = 0
        m_setup_filters = False

        ' The bindings are set only after the combos are filled, so no grid shows rows before the
        ' first filter is applied.
        Bindingsource_Tdg.DataSource = m_dataset_db            ' the bindingsource datasource specified the dataset of the database file
        Bindingsource_Tdg.DataMember = "teams_decisions_general"    ' datamember refers to the table name of the dataset

        BindingSource_Tji.DataSource = m_dataset_db            ' the bindingsource datasource specified the dataset of the database file
        BindingSource_Tji.DataMember = "teams_jobs_identified"    ' datamember refers to the table name of the dataset
        BindingSource_Tji.Sort = "joo_jobnum asc"              ' sort the datagrid by job number

        Bindingsource_Joob.DataSource = m_dataset_db            ' the bindingsource datasource specified the dataset of the database file
        Bindingsource_Joob.DataMember = "jobs_on_offer_company_bids"    ' datamember refers to the table name of the dataset


        ' by default, the last period is selected in the filter

        Cmb_Filter_Period.SelectedIndex = Cmb_Filter_Period.Items.Count - 1

        ' Run once here because every call from the filter combos was skipped during setup.
        Display_Data()

        '  Align headers to the data associated w/ the column
        Dgv_Pb.Columns("bidding_period").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Pb.Columns("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Pb.Columns("joo_type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Pb.Columns("bimmodelused").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Pb.Columns("procsuccessful").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Pb.Columns("tji_bid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Pb.Columns("tji_cumulwrkloadafterproc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Rb.Columns("cou_id_rb").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Rb.Columns("joob_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Rb.Columns("joo_jobnum_rb").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Rb.Columns("joo_sizedesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGV_Rb.Columns("joob_markup").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Rb.Columns("joob_bid").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' default shows the previous bids panel
        lbl_choice_Click(lbl_choice_pb, EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Builds a DataView filter expression from the six filter combos and applies it to the rival
    ''' bids binding source; each combo left on "[ALL]" adds no condition.
    ''' </summary>
    Private Sub Display_Data()

        Dim to_be_expr As String
        Dim world_company As String
        Dim world_bidding_period As String
        Dim world_job As String
        Dim world_country As String
        Dim world_sector As String
        Dim world_client As String

        ' this sub takes the filters of the rival bids panel and applies them to the data
        world_company = Cmb_Filter_Company.Text

        If world_company = "[ALL]" Then

            ' Every expression starts with a cd_name clause so each later condition can begin with
            ' "and"; for example, company "[ALL]" and period "4" gives "cd_name <> '' and joob_per
            ' = 4 ".
            to_be_expr = "cd_name <> '' "

        Else

            ' Single quotes are doubled so a name such as O'Brien becomes 'O''Brien' and stays
            ' inside the string literal.
            to_be_expr = "cd_name = '" & Replace(Cmb_Filter_Company.Text, "'", "''") & "' "

        End If

        world_bidding_period = Cmb_Filter_Bidding_Period.Text

        If world_bidding_period = "[ALL]" Then

        Else

            ' Val turns the combo text into a number, so the period and job conditions are numeric
            ' comparisons without quotes.
            to_be_expr = to_be_expr & _
                         "and joob_per = " & Val(Cmb_Filter_Bidding_Period.Text) & " "

        End If

        world_job = Cmb_Filter_Job.Text

        If world_job = "[ALL]" Then

        Else

            to_be_expr = to_be_expr & _
                         "and joo_jobnum = " & Val(Cmb_Filter_Job.Text) & " "

        End If

        world_country = Cmb_Filter_Country.Text

        If world_country = "[ALL]" Then

        Else

            to_be_expr = to_be_expr & _
                         "and cou_name = '" & Replace(Cmb_Filter_Country.Text, "'", "''") & "' "

        End If

        world_sector = Cmb_Filter_Sector.Text

        If world_sector = "[ALL]" Then

        Else

            to_be_expr = to_be_expr & _
                         "and joo_sectdesc = '" & Replace(Cmb_Filter_Sector.Text, "'", "''") & "' "

        End If

        world_client = Cmb_Filter_Client.Text

        If world_client = "[ALL]" Then

        Else

            to_be_expr = to_be_expr & _
                         "and cli_name = '" & Replace(Cmb_Filter_Client.Text, "'", "''") & "' "

        End If

        Bindingsource_Joob.Filter = to_be_expr
        ' Sorting by company, then period, then job groups each rival's bids together in the grid.
        Bindingsource_Joob.Sort = "cd_name, " & _
                                  "joob_per, " & _
                                  "joo_jobnum"
        ' MoveFirst is called only when the filter leaves at least one row.
        If Bindingsource_Joob.Count <> 0 Then
            Bindingsource_Joob.MoveFirst()
        End If

    End Sub

    ''' <summary>
    ''' Fills five rows of g_mode_string, each a mode and a value: the first is fixed to "PRO", the
    ''' second carries the selected period and the rest are "[ALL]", then reopens the report form.
    ''' </summary>
    Private Sub Mnu_Management_Consultant_Report_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mnu_Management_Consultant_Report.Click


        g_mode_string(1, 1) = "FIXED"
        g_mode_string(1, 2) = "PRO"

        g_mode_string(2, 1) = "CHOICE"
        g_mode_string(2, 2) = Cmb_Filter_Period.Text

        g_mode_string(3, 1) = "CHOICE"
        g_mode_string(3, 2) = "[ALL]"

        g_mode_string(4, 1) = "CHOICE"
        g_mode_string(4, 2) = "[ALL]"

        g_mode_string(5, 1) = "CHOICE"
        g_mode_string(5, 2) = "[ALL]"

        ' Assigning Nothing to the default form instance disposes it, so the next access creates a
        ' new form that reads the values just set.
        EiFrmTemAnaMcr.Close()
        EiFrmTemAnaMcr = Nothing
        EiFrmTemAnaMcr.Show()


    End Sub

    ''' <summary>
    ''' Resets both labels to the unselected colours and hides both panels, then highlights the
    ''' clicked label and shows its panel, so only one panel is visible at a time; the sender must
    ''' be a Label.
    ''' </summary>
    Private Sub lbl_choice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_choice_rb.Click, lbl_choice_pb.Click

        Dim local_label As Label = CType(sender, Label)
        Dim local_color As Color

        ' deselect the option currently selected - i.e. set the forecolor to black and the backcolor to LIGHT SLATE
        lbl_choice_pb.ForeColor = Color.Black
        lbl_choice_pb.BackColor = Color.FromArgb(206, 200, 170)
        lbl_choice_rb.ForeColor = Color.Black
        lbl_choice_rb.BackColor = Color.FromArgb(206, 200, 170)

        Pan_Pb.Visible = False
        Pan_Rb.Visible = False

        ' now select new section
        local_label.ForeColor = Color.White
        local_label.BackColor = Color.FromArgb(107, 99, 61)

        ' now make the panel visible
        Select Case local_label.Name
            Case "lbl_choice_pb"
                Pan_Pb.Visible = True

            Case "lbl_choice_rb"
                Pan_Rb.Visible = True

        End Select

    End Sub


    ''' <summary>
    ''' Refreshes the forecast labels and the previous bids grid for the selected period; the period
    ''' must have a teams_decisions_general row, because row_array(0) is read without a check.
    ''' </summary>
    Private Sub Cmb_Filter_Period_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Period.SelectedIndexChanged

        ' this sub is called when the user selects a new period from the list of available periods
        Dim row As DataRow
        Dim row_array() As DataRow
        Dim filter_str As String
        Dim forward_work_load As Single
        Dim max_work_load As Single
        Dim cap_base As Single

        ' The list box stays hidden until a row in the newly filtered grid is entered again.
        LB_Pb.Visible = False
        filter_str = "tdg_per = " & Cmb_Filter_Period.Text

        row_array = m_dataset_db.Tables("teams_decisions_general").Select(filter_str)
        row = row_array(0)

        Bindingsource_Tdg.Filter = filter_str
        ' Jobs are identified one period before they are bid, so selecting period 5 shows tji_per
        ' = 4 rows.
        filter_str = "tji_per = " & Val(Cmb_Filter_Period.Text) - 1
        BindingSource_Tji.Filter = filter_str
        If BindingSource_Tji.Count <> 0 Then
            BindingSource_Tji.MoveFirst()
        End If

        ' populate the forecast
        lbltdg_initnumongoingjobs.Text() = row("tdg_initnumongoingjobs")
        lbltdg_maxnumongoingjobs.Text() = row("tdg_maxnumongoingjobs")
        ' For example, 8 maximum ongoing jobs minus 5 initial ongoing jobs leaves 3 jobs that can
        ' be won.
        lbl_maxnumjobscanbewon.Text() = row("tdg_maxnumongoingjobs") - row("tdg_initnumongoingjobs")
        ' The format gives thousands separators and no decimals, so 1450000 shows as 1,450,000.
        lbltdg_initfwdwrk.Text() = Format(row("tdg_initfwdwrk"), "###,##0")
        ' Final capital base is initial plus increase minus reduction: 1,000,000 + 200,000 −
        ' 50,000 = 1,150,000, and a multiplier of 3 gives a maximum work load of 3,450,000.
        cap_base = row("tdg_initcapbseval") + row("tdg_inccapbse") - row("tdg_redcapbse")
        lbl_finalcapbseval.Text() = Format(cap_base, "###,##0")
        max_work_load = cap_base * row("tdg_maxfwdwrkcbmult")
        lbl_timescapitalbase.Text() = "(" & row("tdg_maxfwdwrkcbmult") & " x capital base)"
        lbl_maxworkload.Text() = Format(max_work_load, "###,##0")

        ' we then have to calculate forward work load...
        forward_work_load = max_work_load - row("tdg_initfwdwrk")
        lbl_valueofworkcanbewon.Text() = Format(forward_work_load, "###,##0")

        ' Display 'Yes' or 'No' in the BIM and won columns as opposed to True and False

        Dim arow As DataGridViewRow
        Dim bigbim As Object
        Dim bigbid As Object

        ' Runs after the Tji filter is set, so only the rows of the selected period are converted;
        ' this conversion happens only in this handler.
        For Each arow In Dgv_Pb.Rows
            bigbim = arow.Cells("joo_bimmodelused").Value
            If bigbim = True Then arow.Cells("bimmodelused").Value = "Yes" Else If bigbim = False Then arow.Cells("bimmodelused").Value = "No"
            bigbid = arow.Cells("tji_procsuccessful").Value
            If bigbid = True Then arow.Cells("procsuccessful").Value = "Yes" Else If bigbid = False Then arow.Cells("procsuccessful").Value = "No"
        Next

    End Sub

    ''' <summary>
    ''' "FULL" with JobNumber 0 asks the tender report form for every job in the selected period.
    ''' </summary>
    Private Sub Btn_Tender_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Tender_Report.Click

        ' code to run report for all jobs in the period - named 'full tender report'
        g_mode_string(1, 1) = "FULL"
        JobNumber = 0
        g_period_chosen = Val(Cmb_Filter_Period.Text)
        EiFrmTemAnaProTen.Close()
        EiFrmTemAnaProTen = Nothing
        EiFrmTemAnaProTen.Show()
    End Sub

    ''' <summary>
    ''' The row index is passed on so the list box offers actions for the job in the entered row.
    ''' </summary>
    Private Sub Dgv_Pb_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles Dgv_Pb.RowEnter

        ' this is called when the datagrid "enters"
        ' it means that the cursor/focus is now in that row (the label does not fire when the focus is on the datagrid)

        Call Setup_Options(e.RowIndex)

    End Sub

    ''' <summary>
    ''' Reads the job number from the given row and, when it is not zero, lists two actions for it
    ''' in LB_Pb.
    ''' </summary>
    Private Sub Setup_Options(ByVal p1 As Integer)

        ' this decides whether the listbox should appear to list certain options
        ' p1 = index of the row where the cursor is on
        ' set the form variable "m_jobnum"

        m_jobnum = Dgv_Pb.Item("joo_jobnum", p1).Value
        If m_jobnum <> 0 Then
            LB_Pb.Visible = True
            With LB_Pb
                .Items.Clear()
                ' LB_Pb_Click picks the action from the first three characters of each entry
                ' ("Dis" and "Ten"), so reworded entries must keep those prefixes.
                .Items.Add("Display details for job " & m_jobnum)
                .Items.Add("Tender report for job " & m_jobnum)
            End With
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all six rival-bid filter combos, so any change rebuilds the whole filter
    ''' from all six.
    ''' </summary>
    Private Sub Cmb_Filter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Filter_Client.SelectedIndexChanged, Cmb_Filter_Sector.SelectedIndexChanged, Cmb_Filter_Country.SelectedIndexChanged, Cmb_Filter_Job.SelectedIndexChanged, Cmb_Filter_Bidding_Period.SelectedIndexChanged, Cmb_Filter_Company.SelectedIndexChanged

        If m_setup_filters = False Then

            Call Display_Data()

        End If

    End Sub

    Private Sub LB_Pb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Pb.Click

        ' this will display the detailed information for the job selected from the list box

        Dim to_be_displayed As String
        Dim text_string As String

        ' SelectedIndex is −1 when the click does not land on an entry, so nothing is opened.
        If LB_Pb.SelectedIndex < 0 Then
            Exit Sub
        End If
        to_be_displayed = LB_Pb.Items.Item(LB_Pb.SelectedIndex).ToString()
        text_string = to_be_displayed.Substring(0, 3)
        Select Case text_string
            Case "Dis"
                ' opens up the individual job
                JobNumber = m_jobnum
                EiFrmTemAnaJobInd.Close()
                EiFrmTemAnaJobInd = Nothing
                EiFrmTemAnaJobInd.Show()

            Case "Ten"
                ' code to run report for a particular job - named 'tender report'
                g_mode_string(1, 1) = "SINGLE_JOB"
                JobNumber = m_jobnum
                g_period_chosen = Val(Cmb_Filter_Period.Text)
                EiFrmTemAnaProTen.Close()
                EiFrmTemAnaProTen = Nothing
                EiFrmTemAnaProTen.Show()

        End Select

    End Sub

End Class
