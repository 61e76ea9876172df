' Lets a team reset selected groups of current-period decisions, write a readable text report of
' the decisions it has entered, or save one of several information tables as a CSV file. The load
' handler reads the first entry of EiModSubsPm.g_mode_string to choose which of three panels to
' show, so that value must be set before the form opens. Both export handlers follow the same
' path: check the typed filename, fill a local DataSet through OleDbDataAdapter queries on the
' shared EiModSubsPm.Connection, replace any file of that name in g_database_folder (prefixed with
' g_compid), write it inside Try/Finally, then confirm and close. However the form closes,
' g_dec_per is cleared and the Making Decisions menu item is enabled again.
Imports System.Data.OleDb
Imports System.IO
Public Class EiFrmTemTools
    '   mode    mode_string                 selected from mnu_... control
    '   1       RESET_DECISIONS		        mnu_Making_Decisions
    '	2       EXPORT_DECISIONS	        mnu_Making_Decisions
    '	3       EXPORT_INFORMATION	        mnu_Making_Decisions
    '  
    Private m_mode As Integer
    ''' <summary>
    ''' Maps the mode string to a panel, so only the matching panel becomes visible and m_mode gets
    ''' 1, 2 or 3. If the string matches none of the three cases, no panel appears and m_mode keeps
    ''' its default of 0.
    ''' </summary>
    Private Sub EiFrmTemTools_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Select Case EiModSubsPm.g_mode_string(1, 1)
            Case "RESET_DECISIONS"                  '  mode 1                      
                m_mode = 1
                Me.Text = "Reset Decisions"
                Pan_Reset_Decisions.Visible = True
            Case "EXPORT_DECISIONS"                 '  mode 2
                m_mode = 2
                Me.Text = "Export Decisions"
                ' The label shows the folder and company prefix that Btn_Export_Decisions_Click
                ' places before the typed name, adding .txt at the end.
                lbl_ed_path.Text = EiModSubsPm.g_database_folder & "\" & EiModSubsPm.g_compid & "_"
                ' The default name joins the team number and the current period. For team 3 in
                ' period 5 it reads t3p5_decisions_entered.
                txt_ed_filename.Text = "t" & EiModSubsPm.g_tem_num & "p" & EiModSubsPm.TeamCpc & "_decisions_entered"
                Pan_Export_Decisions.Visible = True
            Case "EXPORT_INFORMATION"               '  mode 3
                m_mode = 3
                Me.Text = "Export Information"
                ' Information mode sets only the path here. The filename box is filled later, once
                ' a category is picked in Cmb_Ei.
                lbl_ei_path.Text = EiModSubsPm.g_database_folder & "\" & EiModSubsPm.g_compid & "_"
                Pan_Export_Information.Visible = True
        End Select

    End Sub
    Private Sub EiFrmTemTools_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close: cancelling, a handler calling Me.Close, or a failed export.
        ' The shared decision period goes back to 0 and the menu item that opened this dialog
        ' becomes usable again.
        EiModSubsPm.g_dec_per = 0
        EiFrmTemMnu.Mnu_Making_Decisions.Enabled = True
    End Sub
    Private Sub Btn_Reset_Decisions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reset_Decisions.Click
        ' Indices 1 to 5 stand for the financial, overhead, procurement, project manager and
        ' labour groups. This is the order in which Reset_Decisions takes its five flags after
        ' team and period.
        Dim reset_decision(5) As Boolean
        Dim decision_string As String

        ' With no box ticked the user is told so and the form stays open to choose again. Any
        ' ticked box moves on to the confirmation.
        If Chk_Rd_Fin.Checked = False And
           Chk_Rd_Ovh.Checked = False And
           Chk_Rd_Pro.Checked = False And
           Chk_Rd_Jobpm.Checked = False And
           Chk_Rd_Joblab.Checked = False Then
            decision_string = "You have not indicated which decisions you wish to reset"
            MsgBox(decision_string, vbInformation, "Resetting Decisions")
        Else
            decision_string = "Are you sure you want to reset the decisions for period " & EiModSubsPm.TeamCpc
            ' vbDefaultButton2 makes No the default answer, so pressing Enter does not reset
            ' anything. Answering No skips the reset but still reaches Me.Close below.
            If MsgBox(decision_string, vbQuestion + vbYesNo + vbDefaultButton2, "Confirmation") = vbYes Then
                If Chk_Rd_Fin.Checked = True Then
                    reset_decision(1) = True
                End If
                If Chk_Rd_Ovh.Checked = True Then
                    reset_decision(2) = True
                End If
                If Chk_Rd_Pro.Checked = True Then
                    reset_decision(3) = True
                End If
                If Chk_Rd_Jobpm.Checked = True Then
                    reset_decision(4) = True
                End If
                If Chk_Rd_Joblab.Checked = True Then
                    reset_decision(5) = True
                End If
                ' Only ticked groups are passed as True. The reset applies to this team at period
                ' TeamCpc, the same period named in the confirmation question.
                EiModSubsShared.Reset_Decisions(EiModSubsPm.g_tem_num, EiModSubsPm.TeamCpc,
                       reset_decision(1), reset_decision(2), reset_decision(3), reset_decision(4), reset_decision(5))
                MsgBox("Reset complete", vbInformation, "Resetting Decisions")
            End If
            ' Reached after either answer to the confirmation, so the dialog ends once the user
            ' has decided.
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Builds a plain-text report of the current period's decisions, with one section per ticked
    ''' Chk_Ed box. Sections always come in the order financial, overhead, procurement, project
    ''' managers, labour. All data is loaded into ps first, so the writing phase only walks
    ''' in-memory tables.
    ''' </summary>
    Private Sub Btn_Export_Decisions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Export_Decisions.Click
        Dim outvalue As Single
        Dim instring As String
        Dim ps As DataSet = New DataSet()
        Dim ocb_dr As OleDbDataAdapter
        Dim tdg_dr As OleDbDataAdapter
        Dim tdi_dr As OleDbDataAdapter
        Dim tdip_dr As OleDbDataAdapter
        Dim tdo_dr As OleDbDataAdapter
        Dim tdoh_dr As OleDbDataAdapter
        Dim tds_dr As OleDbDataAdapter
        Dim tdp_dr As OleDbDataAdapter
        Dim tdr_dr As OleDbDataAdapter
        Dim export_writer As StreamWriter
        Dim tdg_row As DataRow
        Dim tdi_row As DataRow
        Dim tdoh_row As DataRow
        Dim tds_row As DataRow
        Dim tdp_row As DataRow
        Dim teams_decisions_procurement_bid As Boolean
        Dim risk_row As DataRow
        Dim arisk As DataRow
        Dim risks_required() As DataRow
        Dim risks_apply() As DataRow
        Dim tdip_row As DataRow
        Dim tdo_row As DataRow
        Dim export_path As String

        ' The filename is checked before any database work. Either failure shows a message and
        ' leaves the form open for correction.
        If txt_ed_filename.Text = "" Then
            instring = "You must enter an export filename"
            MsgBox(instring, vbCritical, "Exporting Decisions")
        ElseIf InStr(txt_ed_filename.Text, " ", CompareMethod.Binary) Then
            instring = "The export filename cannot contain any blanks"
            MsgBox(instring, vbCritical, "Exporting Decisions")
        Else

            Try
                instring = "Select * from jobs_on_offer_risks"
                ocb_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                ' Each table used below is filled by its own adapter into the one DataSet ps,
                ' under its own table name. The queries with a where clause restrict rows to this
                ' team (g_tem_num) and the current period (TeamCpc).
                ocb_dr.Fill(ps, "jobs_on_offer_risks")
                ' general
                instring = "Select * from teams_decisions_general " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tdg_per = " & EiModSubsPm.TeamCpc
                tdg_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                tdg_dr.Fill(ps, "teams_decisions_general")
                ' The general decisions row is taken as the first row returned. If the team has no
                ' such row for the period, this throws inside the Try, the error is shown and the
                ' form closes before any file is created. Both the financial and labour sections
                ' read tdg_row.
                tdg_row = ps.Tables("teams_decisions_general").Rows(0)
                ' investments
                instring = "select * from teams_decisions_investments " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tdi_per = " & EiModSubsPm.TeamCpc & " order by tdi_name"
                tdi_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                tdi_dr.Fill(ps, "teams_decisions_investments")
                ' overheads 
                instring = "select * from teams_decisions_overheads " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tdoh_per = " & EiModSubsPm.TeamCpc & " order by tdoh_ohno"
                tdoh_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                tdoh_dr.Fill(ps, "teams_decisions_overheads")
                ' Sectors
                instring = "Select * from teams_decisions_sectors " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tds_per = " & EiModSubsPm.TeamCpc & " order by tds_sect"
                tds_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                tds_dr.Fill(ps, "teams_decisions_sectors")
                ' procurement
                instring = "Select * from teams_decisions_procurement " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tdp_per = " & EiModSubsPm.TeamCpc & " order by joo_jobnum"
                tdp_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                tdp_dr.Fill(ps, "teams_decisions_procurement")
                ' risks
                instring = "Select * from teams_decisions_risks " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tdr_per = " & EiModSubsPm.TeamCpc
                tdr_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                tdr_dr.Fill(ps, "teams_decisions_risks")
                ' pms
                instring = "select * from teams_decisions_idle_project_manager_pool " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tdip_per = " & EiModSubsPm.TeamCpc & " and not tdip_start"
                ' The pool query keeps only rows whose tdip_start flag is false, so the pool list
                ' below is limited to those rows.
                tdip_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                tdip_dr.Fill(ps, "teams_decisions_idle_project_manager_pool")
                ' ongoing jobs
                instring = "select * from teams_decisions_ongoing_jobs " & "where tem_num = " & EiModSubsPm.g_tem_num & " " & "and tdo_per = " & EiModSubsPm.TeamCpc & " order by joo_jobnum"
                tdo_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                ' Ongoing jobs are sorted by job number and walked twice: once by the project
                ' manager section and once by the labour section.
                tdo_dr.Fill(ps, "teams_decisions_ongoing_jobs")
            Catch ex As Exception
                ' Any query failure, including a missing general row, shows the exception text and
                ' closes the dialog instead of writing a partial report.
                instring = "Failed filling of the datastore in EiFrmTemTools/Btn_Export_Decisions_Click due to :-" &
                            EiModSubsPm.g_crlf_twice & ex.Message
                MsgBox(instring)
                Me.Close()
                Exit Sub
            End Try

            ' The report name is the folder, a backslash, the company id, an underscore, the typed
            ' name and .txt. For company id C1 and name t3p5 this gives C1_t3p5.txt inside
            ' g_database_folder.
            export_path = EiModSubsPm.g_database_folder & "\" & EiModSubsPm.g_compid & "_" & txt_ed_filename.Text & ".txt"
            ' An older report with the same name is deleted first, so each export starts from an
            ' empty file.
            If File.Exists(export_path) Then
                File.Delete(export_path)
            End If
            export_writer = New StreamWriter(export_path)
            ' Finally closes the writer even if a row lookup or Format call fails part way
            ' through, which releases the file. The exception is not caught here, so the success
            ' message is reached only when writing completes.
            Try

            ' The header names the team and period before any section. Write followed by an empty
            ' WriteLine ends a line, and each further WriteLine adds a blank one.
            export_writer.Write("Team: " & EiModSubsPm.g_tem_num)
            export_writer.WriteLine()
            export_writer.Write("Decisions entered for period: " & EiModSubsPm.TeamCpc)
            export_writer.WriteLine()
            export_writer.WriteLine()
            export_writer.WriteLine()

            If Chk_Ed_Fin.Checked = True Then
                export_writer.Write("FINANCIAL DECISIONS")
                export_writer.WriteLine()
                export_writer.WriteLine()
                ' Amounts use the ###,##0 pattern: thousands separators and at least one digit. So
                ' 1234567 prints as 1,234,567 and zero prints as 0.
                export_writer.Write("Dividend paid to shareholders: " & Format(tdg_row("tdg_divpaid"), "###,##0"))
                export_writer.WriteLine()
                export_writer.WriteLine()
                export_writer.Write("Increase capital base by: " & Format(tdg_row("tdg_inccapbse"), "###,##0"))
                export_writer.WriteLine()
                export_writer.Write("Reduce capital base by: " & Format(tdg_row("tdg_redcapbse"), "###,##0"))
                export_writer.WriteLine()
                export_writer.WriteLine()
                For Each tdi_row In ps.Tables("teams_decisions_investments").Rows
                    ' The required value is the initial value plus the increase minus the
                    ' reduction, held as a Single. For 100,000 + 20,000 - 5,000 it comes to
                    ' 115,000.
                    outvalue = tdi_row("tdi_initialvalue") + tdi_row("tdi_incinvest") - tdi_row("tdi_redinvest")
                    ' An investment is skipped only when both its initial value and its required
                    ' value are zero. Initial 0 with an increase of 10,000 gives a required value
                    ' of 10,000, so it is still printed.
                    If Not (tdi_row("tdi_initialvalue") = 0 And outvalue = 0) Then
                        export_writer.Write("Investment in: " & tdi_row("tdi_name"))
                        export_writer.WriteLine()
                        export_writer.Write("Initial value: " & Format(tdi_row("tdi_initialvalue"), "###,##0"))
                        export_writer.WriteLine()
                        export_writer.Write("Increase by: " & Format(tdi_row("tdi_incinvest"), "###,##0"))
                        export_writer.WriteLine()
                        export_writer.Write("Reduce by: " & Format(tdi_row("tdi_redinvest"), "###,##0"))
                        export_writer.WriteLine()
                        export_writer.Write("Required value: " & Format(outvalue, "###,##0"))
                        export_writer.WriteLine()
                        export_writer.WriteLine()
                    End If
                Next
                export_writer.WriteLine()
            End If

            If Chk_Ed_Ovh.Checked Then
                export_writer.Write("OVERHEAD DECISIONS")
                export_writer.WriteLine()
                export_writer.WriteLine()
                ' Departments come in tdoh_ohno order and sectors in tds_sect order, as set by the
                ' order by clauses of their queries.
                For Each tdoh_row In ps.Tables("teams_decisions_overheads").Rows
                    export_writer.Write(tdoh_row("tdoh_desc") & " Department")
                    export_writer.WriteLine()
                    export_writer.Write("Company staff: " & tdoh_row("tdoh_reqcompnumstaff"))
                    export_writer.WriteLine()
                    export_writer.Write("Agency staff: " & tdoh_row("tdoh_reqagennumstaff"))
                    export_writer.WriteLine()
                    export_writer.WriteLine()
                Next
                For Each tds_row In ps.Tables("teams_decisions_sectors").Rows
                    export_writer.Write("Marketing sector requirement: " & tds_row("tds_desc"))
                    export_writer.WriteLine()
                    ' The ##0 pattern prints the effort split as a whole number, so 33.3 becomes
                    ' 33 %.
                    export_writer.Write("Effort directed: " & Format(tds_row("tds_reqmaohsplit"), "##0") & " %")
                    export_writer.WriteLine()
                    export_writer.Write("Country preference: " & tds_row("tds_reqcountrypreference"))
                    export_writer.WriteLine()
                    export_writer.Write("Job size preference: " & tds_row("tds_reqjobsizepreference"))
                    export_writer.WriteLine()
                    export_writer.WriteLine()
                Next
                export_writer.WriteLine()
            End If

            If Chk_Ed_Pro.Checked Then

                ' bid section started

                export_writer.Write("PROCUREMENT DECISIONS")
                export_writer.WriteLine()
                export_writer.WriteLine()
                teams_decisions_procurement_bid = True

                ' if there are no tdp records then no action is required

                If ps.Tables("teams_decisions_procurement").Rows.Count = 0 Then
                    teams_decisions_procurement_bid = False
                    export_writer.Write("No procurement decisions required")
                Else

                    ' the loop will process each job in turn if more than 1 job is on offer...

                    For Each tdp_row In ps.Tables("teams_decisions_procurement").Rows

                        export_writer.Write("Job: " & tdp_row("joo_jobnum"))
                        export_writer.WriteLine()

                        ' no bid submitted on this job:details provided

                        If Not tdp_row("tdp_submitted") Then
                            export_writer.Write("Bid: No")
                            export_writer.WriteLine()

                            ' bid is submitted on this job: get the data

                        Else
                            export_writer.Write("Bid: Yes")
                            export_writer.WriteLine()

                            ' if DB job then we need to output the required design consultant before the oncost - so place outside
                            ' of the risks loop

                            If tdp_row("joo_type") = "DB" Then
                                export_writer.Write("Design consultant allocated: " & tdp_row("tdp_reqcodname"))
                                export_writer.WriteLine()
                            End If

                            export_writer.Write(" Oncost: " & Format(tdp_row("tdp_oncost"), "###,##0"))
                            export_writer.WriteLine()
                            export_writer.Write("  Oncost breakdown")
                            export_writer.WriteLine()
                            export_writer.Write("   Project manager costs: " & Format(tdp_row("tdp_oncostprjman"), "###,##0"))
                            export_writer.WriteLine()
                            export_writer.Write("   Risk contingency: ")
                            export_writer.WriteLine()

                            ' The filter uses DataTable.Select syntax. For job 12 it reads
                            ' joo_jobnum = 12 and returns that job's risk rows sorted by joor_num.
                            instring = "joo_jobnum = " & tdp_row("joo_jobnum")
                            risks_required = ps.Tables("teams_decisions_risks").Select(instring, "joor_num asc")
                            For Each arisk In risks_required
                                instring = "joo_jobnum = " & arisk("joo_jobnum") & " and " &
                                        "joor_num = " & arisk("joor_num")
                                ' The second Select narrows the rows to the current job and risk
                                ' number, a pair that arisk itself satisfies. The first match
                                ' supplies the joor_desc label, while the contingency amount is
                                ' taken from arisk.
                                risks_apply = ps.Tables("teams_decisions_risks").Select(instring, "joor_num")
                                risk_row = risks_apply(0)
                                ' Format with an empty pattern turns the description into a plain
                                ' string. The contingency uses the thousands pattern.
                                export_writer.Write("    For " & "'" & Format(risk_row("joor_desc"), "") & "'" & ": " & Format(arisk("tdr_contingency"), "###,##0"))
                                export_writer.WriteLine()
                            Next

                            ' Markup keeps one decimal place, so 12.345 prints as 12.3 %.
                            export_writer.Write(" Markup: " & Format(tdp_row("tdp_markup"), "###,##0.0") & " %")
                            export_writer.WriteLine()
                            export_writer.Write(" Bid submitted: " & Format(tdp_row("tdp_bid"), "###,##0"))
                            export_writer.WriteLine()

                        End If
                        export_writer.WriteLine()

                        ' end of loop through tdp rows

                    Next

                End If

                export_writer.WriteLine()

            End If

            If Chk_Ed_Jobpm.Checked Then

                export_writer.Write("JOB PROGRESSION DECISIONS (PROJECT MANAGERS)")
                export_writer.WriteLine()
                export_writer.WriteLine()

                ' idle project manager pool entries, then ongoing jobs

                export_writer.Write("Idle Project Manager Pool Requirements")
                export_writer.WriteLine()
                ' The pool rows were already limited to tdip_start false by their query. Each one
                ' writes only the manager name, tdip_prdname.
                For Each tdip_row In ps.Tables("teams_decisions_idle_project_manager_pool").Rows
                    export_writer.Write("Project manager: " & tdip_row("tdip_prdname"))
                    export_writer.WriteLine()
                Next
                export_writer.WriteLine()
                export_writer.Write("Job Requirements")
                export_writer.WriteLine()
                export_writer.WriteLine()

                ' ongoing records sorted by joo_jobnum

                For Each tdo_row In ps.Tables("teams_decisions_ongoing_jobs").Rows
                    export_writer.Write("Job: " & tdo_row("joo_jobnum"))
                    export_writer.WriteLine()
                    export_writer.Write("Project manager: " & tdo_row("tdo_reqprdname"))
                    export_writer.WriteLine()
                    ' The bonus is written exactly as stored, with no format pattern, followed by
                    ' a percent sign.
                    export_writer.Write("Bonus: " & tdo_row("tdo_prjmanbonus") & " %")
                    export_writer.WriteLine()
                    export_writer.WriteLine()
                Next
                export_writer.WriteLine()

            End If

            If Chk_Ed_Joblab.Checked Then

                export_writer.Write("JOB PROGRESSION DECISIONS (LABOUR)")
                export_writer.WriteLine()
                export_writer.WriteLine()
                ' general
                export_writer.Write("Idle Labour Pool")
                export_writer.WriteLine()
                ' The layoff count comes from the same general row used by the financial section.
                export_writer.Write("Number of men to layoff at the start of the period: " & tdg_row("tdg_ilpayoff"))
                export_writer.WriteLine()
                export_writer.WriteLine()
                export_writer.Write("Job Requirements")
                export_writer.WriteLine()

                ' Reuses the ongoing job rows already walked by the project manager section. Each
                ' job lists own labour moved from and to the idle labour pool, new recruits and
                ' payoffs, then subcontract labour taken on and released.
                For Each tdo_row In ps.Tables("teams_decisions_ongoing_jobs").Rows

                    export_writer.Write("Job: " & tdo_row("joo_jobnum"))
                    export_writer.WriteLine()
                    export_writer.Write(" [OWN] labour transfers from the ILP: " & tdo_row("tdo_ownlabti"))
                    export_writer.WriteLine()
                    export_writer.Write(" [OWN] New recruits: " & tdo_row("tdo_ownlabnew"))
                    export_writer.WriteLine()
                    export_writer.Write(" [OWN] labour transfers to the ILP: " & tdo_row("tdo_ownlabto"))
                    export_writer.WriteLine()
                    export_writer.Write(" [OWN] labour paid off: " & tdo_row("tdo_ownlabpay"))
                    export_writer.WriteLine()
                    export_writer.Write(" [SUB] Subcontract labour taken on: " & tdo_row("tdo_sublabadd"))
                    export_writer.WriteLine()
                    export_writer.Write(" [SUB] Subcontract labour paid off: " & tdo_row("tdo_sublabrel"))
                    export_writer.WriteLine()
                    export_writer.WriteLine()

                Next

                export_writer.WriteLine()
            End If
            Finally
                ' Closing flushes the buffered text to disk before the confirmation appears, so
                ' the user can open the file straight away.
                export_writer.Close()
            End Try
            ' The confirmation gives the full path and states that this text report is for reading
            ' only. Submitting decisions needs the company database itself.
            instring = "The selected decisions have been exported to :-" & EiModSubsPm.g_crlf_single &
                               export_path &
                               EiModSubsPm.g_crlf_twice &
                               "VERY IMPORTANT" &
                               EiModSubsPm.g_crlf_single &
                               "The exported text file should NOT be used for submitting decisions to the competition controller." &
                               EiModSubsPm.g_crlf_twice &
                               "To submit decisions for processing you need to send your complete company database to the Competition Controller."
            MsgBox(instring, vbInformation, "Exporting Decisions")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Picking a category fills the filename box with a base name, then _beginning_period_, then
    ''' the current period. Client details in period 4 gives client_details_beginning_period_4. This
    ''' handler is also what makes the destination panel and the export button visible.
    ''' </summary>
    Private Sub Cmb_Ei_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Ei.SelectedIndexChanged
        Dim default_filename As String
        ' These case texts must match the combo entries exactly. The same strings are matched
        ' again in Btn_Export_Information_Click to decide what to write.
        Select Case Cmb_Ei.Text
            Case "Client details"
                default_filename = "client_details"
            Case "Rival company details"
                default_filename = "rival_company_details"
            Case "Rival company bidding history"
                default_filename = "rival_company_bidding_history"
            Case "Project manager details"
                default_filename = "project_manager_details"
            Case "Consultant details"
                default_filename = "consultants_details"
            Case "Job details (procurement stage)"
                default_filename = "jobs_being_procured"
        End Select
        txt_ei_filename.Text = default_filename & "_beginning_period_" & EiModSubsPm.TeamCpc
        Pan_Ei_Export_To.Visible = True
        Btn_Export_Information.Visible = True
    End Sub

    ''' <summary>
    ''' Writes the category chosen in Cmb_Ei as a CSV file. Text fields are wrapped in double
    ''' quotes, most numeric fields are left bare, and each data row ends with a trailing comma.
    ''' </summary>
    Private Sub Btn_Export_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Export_Information.Click
        Dim instring As String
        Dim ps As DataSet = New DataSet
        Dim temp_data1 As New DataSet
        Dim clidet_dr As OleDbDataAdapter
        Dim sp_dr As OleDbDataAdapter
        Dim pmd_dr As OleDbDataAdapter
        Dim jobdet_dr As OleDbDataAdapter
        Dim joop_dr As OleDbDataAdapter
        Dim risk_dr As OleDbDataAdapter
        Dim cb_dr As OleDbDataAdapter
        Dim export_writer As StreamWriter
        Dim selected_string As String
        Dim export_path As String
        Dim find1 As String
        Dim clienthistory_row As DataRow
        Dim clients_row As DataRow
        Dim clients_selected() As DataRow
        Dim clients_selected1() As DataRow
        Dim projects_row As DataRow
        Dim projects_selected() As DataRow
        Dim cod_profile_str As String
        Dim cli_procrelimportant As String
        Dim company_details_row As DataRow
        Dim cobids_row As DataRow
        Dim constants_row As DataRow
        Dim teams_decisions_procurement_row As DataRow
        Dim jobs_on_offer_period_details_selected() As DataRow
        Dim jobs_on_offer_risks_selected() As DataRow
        Dim jobs_on_offer_risks_row As DataRow
        Dim jobs_on_offer_period_details_row As DataRow
        Dim bim As String
        If txt_ei_filename.Text = "" Then
            instring = "You must enter an export filename"
            MsgBox(instring, vbCritical, "Exporting Information")
        ElseIf InStr(txt_ei_filename.Text, " ", CompareMethod.Binary) Then
            instring = "The export filename cannot contain any blanks"
            MsgBox(instring, vbCritical, "Exporting Information")
        Else
            ' These five tables are loaded whatever the category. The rival and bidding queries
            ' run later, inside their own cases, after Determine_Rival_Companies.
            Try
                instring = "Select * from clients"
                clidet_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                clidet_dr.Fill(ps, "clients")
                instring = "select cod_name, " &
                       "       cou_id, " &
                       "       cod_profile " &
                       "from consultants_details " &
                       "order by cod_name"
                pmd_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                pmd_dr.Fill(ps, "consultants_details")
                ' Although stored under the name teams_decisions_procurement, this result holds
                ' the jobs_on_offer columns plus the country name. It covers each job the team has
                ' a procurement row for in the current period, sorted by job number.
                instring = "select joo.*, " &
                            "       cou.cou_name " &
                            "from teams_decisions_procurement as tdp," &
                            "jobs_on_offer as joo," &
                            "countrys as cou " &
                            "where tdp.tem_num = " & EiModSubsPm.g_tem_num & " " &
                            "and tdp.tdp_per = " & EiModSubsPm.TeamCpc & " " &
                            "and joo.joo_jobnum = tdp.joo_jobnum " &
                            "and cou.cou_id = joo.cou_id " &
                            "order by tdp.joo_jobnum"
                jobdet_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                jobdet_dr.Fill(ps, "teams_decisions_procurement")
                instring = "select * from jobs_on_offer_period_details " &
                            "order by joop_per"
                joop_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                joop_dr.Fill(ps, "jobs_on_offer_period_details")
                instring = "select * from jobs_on_offer_risks " &
                            "order by joor_num"
                risk_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                risk_dr.Fill(ps, "jobs_on_offer_risks")
            Catch ex As Exception
                ' Unlike the decisions export, a failed load leaves the form open and does not
                ' show the exception text.
                MsgBox("failed filling of datastore in EiFrmTemTools/Btn_Export_Information_Click")
                Exit Sub
            End Try
            ' Uses the same naming rule as the decisions export but with a .csv extension. Any
            ' older file of that name is removed first.
            export_path = EiModSubsPm.g_database_folder & "\" & EiModSubsPm.g_compid & "_" & txt_ei_filename.Text & ".csv"
            If File.Exists(export_path) Then
                File.Delete(export_path)
            End If
            export_writer = New StreamWriter(export_path)
            ' The whole Select Case is wrapped so the writer is closed in Finally whichever branch
            ' runs.
            Try
            selected_string = Cmb_Ei.Text
            Select Case selected_string
                Case "Client details"
                    ' Extract_Client_History builds a clienthistory table in temp_data1 for this
                    ' team. The ALL argument and the two client relationship globals are passed
                    ' straight through.
                    Extract_Client_History(temp_data1, EiModSubsPm.g_tem_num, "ALL", EiModSubsPm.g_client_relationship_factor, EiModSubsPm.g_client_relationship_desc)
                    instring = "Client Name," &
                                "Base Country," &
                                "Profile," &
                                "Client Relationship Important During Procurement," &
                                "Period Client Relationship Important," &
                                "Desc Client Relationship Required," &
                                "Retention %," &
                                "Penalty % for late completion," &
                                "Bonus % for early completion," &
                                "Current Client Relationship"
                    export_writer.Write(instring)
                    export_writer.WriteLine()
                    instring = "ad_summary"
                    ' A bare column name used as the Select filter keeps rows whose ad_summary
                    ' value is true. The results are sorted by client name.
                    clients_selected = temp_data1.Tables("clienthistory").Select(instring, "cli_name asc")
                    For Each clienthistory_row In clients_selected ' these selection results are in cli_name order
                        ' Single quotes are doubled for the filter syntax, so a name such as Bay's
                        ' End becomes cli_name = 'Bay''s End'. Appending an empty string turns the
                        ' field into a string before Replace.
                        instring = "cli_name = " & "'" & Replace(clienthistory_row("cli_name") & "", "'", "''") & "'"
                        clients_selected1 = ps.Tables("clients").Select(instring)
                        ' Element 0 is read directly, so each client in the history table needs a
                        ' row with the identical name in clients.
                        clients_row = clients_selected1(0)

                        ' Double quotes inside the profile become single quotes so they cannot
                        ' close the quoted CSV field early.
                        cod_profile_str = Replace(clients_row("cli_profile"), ControlChars.Quote, "'")
                        cli_procrelimportant = "No"
                        ' The boolean field becomes Yes or No for the spreadsheet.
                        If clients_row("cli_procrelimportant") Then cli_procrelimportant = "Yes"
                        ' Retention, penalty and bonus are written unquoted so spreadsheets read
                        ' them as numbers. The ten values follow the heading order above.
                        instring = ControlChars.Quote & clienthistory_row("cli_name") & ControlChars.Quote & "," & ControlChars.Quote & clienthistory_row("cou_id_cli") & ControlChars.Quote & "," &
                               ControlChars.Quote & cod_profile_str & ControlChars.Quote & "," &
                               ControlChars.Quote & cli_procrelimportant & ControlChars.Quote & "," & ControlChars.Quote & clients_row("cli_procrelper") & ControlChars.Quote & "," &
                               ControlChars.Quote & clients_row("cli_procreldesc") & ControlChars.Quote & "," & "" & clients_row("cli_jobret") & "," & "" & clients_row("cli_jobpen") & "," & "" & clients_row("cli_jobbonus") & "," & ControlChars.Quote & clienthistory_row("cli_reldesc") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                    Next

                Case "Rival company details"
                    ' Runs before the query below, which reads only company_details rows whose
                    ' cd_selected flag is set.
                    Determine_Rival_Companies(EiModSubsPm.g_tem_num, EiModSubsPm.TeamCpc)
                    instring = "select cd_name, " &
                            "       cou_id, " &
                            "       cd_profile " &
                            "from company_details " &
                            "where cd_selected " &
                            "order by cd_name"
                    cb_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                    cb_dr.Fill(ps, "company_details")

                    instring = "Rival Name," &
                               "Base Country," &
                                "Profile,"
                    export_writer.Write(instring)
                    export_writer.WriteLine()
                    For Each company_details_row In ps.Tables("company_details").Rows
                        cod_profile_str = Replace(company_details_row("cd_profile"), ControlChars.Quote, "'")
                        instring = ControlChars.Quote & company_details_row("cd_name") & ControlChars.Quote & "," &
                                    ControlChars.Quote & company_details_row("cou_id") & ControlChars.Quote & "," &
                                    ControlChars.Quote & cod_profile_str & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                    Next

                Case "Rival company bidding history"
                    Determine_Rival_Companies(EiModSubsPm.g_tem_num, EiModSubsPm.TeamCpc)
                    ' Bids are limited to periods up to g_tem_last_per and to selected companies.
                    ' They are sorted by rival, then period, then job, so each rival's history
                    ' runs in period order.
                    instring = "select cd.cd_name, " &
                               "       cd.cou_id, " &
                               "       cou.cou_name, " &
                               "       joob.joob_per, " &
                               "       joob.joo_jobnum, " &
                               "       joo.joo_sizedesc, " &
                               "       joo.joo_sectdesc, " &
                               "       joo.cli_name, " &
                               "       joob.joob_markup, " &
                               "       joob.joob_bid " &
                           "from jobs_on_offer_company_bids as joob, " &
                               "company_details as cd, " &
                               "jobs_on_offer as joo, " &
                               "countrys as cou " &
                               "where joob.joob_per <= " & EiModSubsPm.g_tem_last_per & " " &
                               "and cd.cd_num = joob.cd_num " &
                               "and cd.cd_selected " &
                               "and joo.joo_jobnum = joob.joo_jobnum " &
                               "and cou.cou_id = joo.cou_id " &
                               "order by cd.cd_name, joob.joob_per, joob.joo_jobnum"

                    sp_dr = New OleDbDataAdapter(instring, EiModSubsPm.Connection)
                    sp_dr.Fill(ps, "jobs_on_offer_company_bids")
                    instring = "Rival Name," &
                                "Base Country," &
                                "Bidding Period," &
                                "Job Country," &
                                "Job Number," &
                               "Job Size," &
                                "Job Sector," &
                                "Client," &
                                "Bid Mark Up," &
                                "Bid Submitted,"
                    export_writer.Write(instring)
                    export_writer.WriteLine()
                    For Each cobids_row In ps.Tables("jobs_on_offer_company_bids").Rows
                        ' Period, job number, markup and bid are written bare as numbers. The ten
                        ' values follow the heading order.
                        instring = ControlChars.Quote & cobids_row("cd_name") & ControlChars.Quote & "," &
                                   ControlChars.Quote & cobids_row("cou_id") & ControlChars.Quote & "," & "" & cobids_row("joob_per") & "," &
                                   ControlChars.Quote & cobids_row("cou_name") & ControlChars.Quote & "," & "" & cobids_row("joo_jobnum") & "," &
                                   ControlChars.Quote & cobids_row("joo_sizedesc") & ControlChars.Quote & "," &
                                   ControlChars.Quote & cobids_row("joo_sectdesc") & ControlChars.Quote & "," &
                                   ControlChars.Quote & cobids_row("cli_name") & ControlChars.Quote & "," & "" & cobids_row("joob_markup") & "," & "" & cobids_row("joob_bid") & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                    Next

                Case "Project manager details"
                    instring = "Name," &
                               "Base Country," &
                               "Age," &
                               "Qualifications," &
                               "Salary," &
                               "Profile"
                    export_writer.Write(instring)
                    export_writer.WriteLine()
                    ' No managers are placed on a screen here, so the list is empty (g_list holds
                    ' what the last decision screen left in it, e.g. bare investment numbers).
                    Determine_Project_Manager_Availability(temp_data1, EiModSubsPm.g_tem_num, EiModSubsPm.TeamCpc, New List(Of String))
                    ' Rows whose status is UACLO are dropped from the selprj table that
                    ' Determine_Project_Manager_Availability built in temp_data1. The remaining
                    ' rows are sorted by name.
                    instring = "prd_status_id <> '" & "UACLO" & "'"
                    projects_selected = temp_data1.Tables("selprj").Select(instring, "prd_name")
                    For Each projects_row In projects_selected
                        cod_profile_str = Replace(projects_row("prd_profile"), ControlChars.Quote, "'")
                        ' Age is written bare while salary is wrapped in quotes. The profile has
                        ' its double quotes swapped for single ones, as in the other profile
                        ' columns.
                        instring = ControlChars.Quote & projects_row("prd_name") & ControlChars.Quote & "," &
                                    ControlChars.Quote & projects_row("cou_id") & ControlChars.Quote & "," &
                                    projects_row("prd_age") & "," &
                                    ControlChars.Quote & projects_row("prd_qualifications") & ControlChars.Quote & "," &
                                    ControlChars.Quote & projects_row("prd_salary") & ControlChars.Quote & "," &
                                    ControlChars.Quote & cod_profile_str & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                    Next

                Case "Consultant details"
                    instring = "Name," &
                              "Base Country," &
                              "Profile"
                    export_writer.Write(instring)
                    export_writer.WriteLine()
                    ' Consultants come from the table loaded at the start, already sorted by
                    ' cod_name.
                    For Each constants_row In ps.Tables("consultants_details").Rows
                        cod_profile_str = Replace(constants_row("cod_profile"), ControlChars.Quote, "'")
                        instring = ControlChars.Quote & constants_row("cod_name") & ControlChars.Quote & "," &
                                    ControlChars.Quote & constants_row("cou_id") & ControlChars.Quote & "," &
                                    ControlChars.Quote & cod_profile_str & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                    Next
                Case "Job details (procurement stage)"
                    ' Each procurement job becomes a vertical block: a Job line, then label and
                    ' value pairs after three empty columns so they land in columns D and E, then
                    ' a cost schedule and a risk register.
                    For Each teams_decisions_procurement_row In ps.Tables("teams_decisions_procurement").Rows

                        ' The same job-number filter selects that job's period rows in period
                        ' order and its risks in risk-number order.
                        find1 = "joo_jobnum = " & teams_decisions_procurement_row("joo_jobnum")
                        jobs_on_offer_period_details_selected = ps.Tables("jobs_on_offer_period_details").Select(find1, "joop_per asc")
                        jobs_on_offer_risks_selected = ps.Tables("jobs_on_offer_risks").Select(find1, "joor_num asc")

                        instring = ControlChars.Quote & "Job" & ControlChars.Quote & "," &
                               teams_decisions_procurement_row("joo_jobnum") & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Country" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("cou_name") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Location" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("joo_loc") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Type" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("joo_type") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        bim = "No"
                        If teams_decisions_procurement_row("joo_bimmodelused") Then bim = "Yes"
                        instring = ",,," & ControlChars.Quote & "BIM Model" & ControlChars.Quote & "," & ControlChars.Quote & bim & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        ' The value carries thousands separators, so it has to stay inside quotes;
                        ' otherwise 1,250,000 would split across three cells.
                        instring = ",,," & ControlChars.Quote & "Approximate value" & ControlChars.Quote & "," & ControlChars.Quote & Format(teams_decisions_procurement_row("joo_approxval"), "###,##0") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Size" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("joo_sizedesc") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Duration" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("joo_dur") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Desc" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("joo_desc") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Sector" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("joo_sectdesc") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        instring = ",,," & ControlChars.Quote & "Client" & ControlChars.Quote & "," & ControlChars.Quote & teams_decisions_procurement_row("cli_name") & ControlChars.Quote & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        export_writer.WriteLine()
                        instring = ",,," & "ESTIMATED COSTS / PLANNED LABOUR SCHEDULE" & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        export_writer.WriteLine()
                        ' Only jobs of type DB get the extra design-cost line, and it comes before
                        ' the schedule headings.
                        If teams_decisions_procurement_row("joo_type") = "DB" Then
                            instring = ",,," & ControlChars.Quote & "Estimated design cost (% of build cost)" & ControlChars.Quote & "," & "" & teams_decisions_procurement_row("joo_estdesfee") & " %" & ","
                            export_writer.Write(instring)
                            export_writer.WriteLine()
                            export_writer.WriteLine()
                        End If
                        instring = ",,," & "Job period" & "," & "Estimated Build Cost" & ","
                        instring = instring & "Estimated Site Cost, " & "Planned Labour" & ","
                        instring = instring & "Cumulative % Complete" & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        ' Writes one line per job period: estimated build cost, site cost, planned
                        ' labour and cumulative percent complete, all unquoted.
                        For Each jobs_on_offer_period_details_row In jobs_on_offer_period_details_selected
                            instring = ",,," & jobs_on_offer_period_details_row("joop_per") & "," & "" &
                                       jobs_on_offer_period_details_row("joop_estbldcost") & "," & "" &
                                       jobs_on_offer_period_details_row("joop_estsitecost") & "," & "" &
                                       jobs_on_offer_period_details_row("joop_estlabman") & "," & "" &
                                       jobs_on_offer_period_details_row("joop_planpercomp") & ","
                            export_writer.Write(instring)
                            export_writer.WriteLine()
                        Next
                        ' Four leading commas leave the period column empty, so the job's own
                        ' build, site and labour estimates line up under the matching schedule
                        ' columns.
                        instring = ",,,," & "" & teams_decisions_procurement_row("joo_estbldcost") & "," & "" & teams_decisions_procurement_row("joo_estsitecost") & "," & "" & teams_decisions_procurement_row("joo_estlabman") & "," & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        export_writer.WriteLine()
                        instring = ",,," & "RISK REGISTER" & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        export_writer.WriteLine()
                        instring = ",,," & "Risk Description" & "," & "Likelihood Occurs" & "," & "Impact cost" & ", " &
                                   "Reduction In Cost If BIM Used" & "," & "Expected labour reduction (%)" & ","
                        export_writer.Write(instring)
                        export_writer.WriteLine()
                        For Each jobs_on_offer_risks_row In jobs_on_offer_risks_selected
                            bim = "No"
                            ' joor_bimredcost is printed as Yes or No under the BIM heading, and
                            ' joor_jobdelay fills the last column.
                            If jobs_on_offer_risks_row("joor_bimredcost") Then bim = "Yes"
                            instring = ",,," & ControlChars.Quote & jobs_on_offer_risks_row("joor_desc") & ControlChars.Quote & "," & ControlChars.Quote & jobs_on_offer_risks_row("joor_likelihooddesc") & ControlChars.Quote & "," & "" & jobs_on_offer_risks_row("joor_impactcost") & "," & "" & bim & "," & "" & jobs_on_offer_risks_row("joor_jobdelay") & ","
                            export_writer.Write(instring)
                            export_writer.WriteLine()
                        Next
                        ' Two blank lines separate one job's block from the next.
                        export_writer.WriteLine()
                        export_writer.WriteLine()
                    Next

            End Select
            Finally
                ' The writer is closed even when a lookup in any branch throws. Only a completed
                ' write reaches the message and close below.
                export_writer.Close()
            End Try
            instring = "The selected information has been exported to :-" & EiModSubsPm.g_crlf_single &
                                export_path &
                                EiModSubsPm.g_crlf_twice
            MsgBox(instring, vbInformation, "Exporting Information")
            Me.Close()
        End If        ' file to be exported to has been provided
    End Sub
End Class
