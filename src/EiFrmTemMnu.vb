' Builds the team's main menu. On load it fills one DataSet from the period, teams, teams_members
' and teams_performance_ratings tables for the team in g_tem_num. It then writes the team details,
' the management team list, the competition status, the points total and the company background
' into labels, and stretches the panels and the form to fit. The menu handlers open other forms by
' discarding their default instance and showing a new one, some after setting g_mode_string(1, 1)
' or g_dec_per first. Two button handlers swap the main panel with the Company Structure panel.
Imports System.Data.OleDb
Public Class EiFrmTemMnu
    ''' <summary>
    ''' Holds the four tables filled in Load under their own table names; the rest of Load reads
    ''' them by those names.
    ''' </summary>
    Private m_dataset_db As DataSet = New DataSet
    Private Sub EiFrmTemMnu_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim db_command_string As String
        Try
            '+
            '2.0 SETTING UP THE DATABASE ENVIRONMENT
            '2.1 everything which allows a read of every table which we have every called the m_dataset_db datastore
            db_command_string = "select * from period"
            ' Fill opens the shared Connection if it is closed and returns it to its prior state,
            ' so each adapter can run in turn on the same connection.
            Dim dataadapter_db_period As New OleDbDataAdapter(db_command_string, Connection)
            dataadapter_db_period.Fill(m_dataset_db, "period")

            db_command_string = "select * from teams where tem_num = ?"
            Dim dataadapter_db_teams As New OleDbDataAdapter(db_command_string, Connection)
            ' OleDb parameters are positional, so the "?" name is ignored and only the order of
            ' AddWithValue calls matters.
            dataadapter_db_teams.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            dataadapter_db_teams.Fill(m_dataset_db, "teams")

            db_command_string = "Select * from teams_members where tem_num = ? order by tmb_id"
            Dim dataadapter_db_teams_members As New OleDbDataAdapter(db_command_string, Connection)
            dataadapter_db_teams_members.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            dataadapter_db_teams_members.Fill(m_dataset_db, "teams_members")

            ' Sorting by tpr_baseper descending puts the rating with the highest base period
            ' first, and the points label later reads only that first row.
            db_command_string = "Select * from teams_performance_ratings where tem_num = ? order by tpr_baseper desc "
            Dim dataadapter_db_teams_performance_ratings As New OleDbDataAdapter(db_command_string, Connection)
            dataadapter_db_teams_performance_ratings.SelectCommand.Parameters.AddWithValue("?", g_tem_num)
            dataadapter_db_teams_performance_ratings.Fill(m_dataset_db, "teams_performance_ratings")

        Catch ex As Exception
            Dim err_msg As String = "Failed filling of the datastore in EiFrmTemMnu/EiFrmTemMnu_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(err_msg)
            ' Closing here raises FormClosing, which ends the whole application unless controller
            ' mode is on; Exit Sub stops the label code from running against tables that may be
            ' empty.
            Me.Close()
            Exit Sub
        End Try
        ' Rows(0) expects the teams query to return the row for g_tem_num; the team number and
        ' name come from globals, and only the other details come from this row.
        Dim dr_teams As DataRow = m_dataset_db.Tables("teams").Rows(0)
        lbl_database_location.Text = g_dbsource
        lbltem_num.Text = g_tem_num
        lbltem_name.Text = g_tem_name
        lbltem_sponsor.Text = dr_teams("tem_sponsor")
        lbltem_loc.Text = dr_teams("tem_loc")
        lbltem_contactname.Text = dr_teams("tem_contactname")
        lbltem_emailaddr.Text = dr_teams("tem_emailaddr")
        '+
        Dim counter As Integer = 0
        Dim management_team_list As String = ""
        For Each dr_tmb As DataRow In m_dataset_db.Tables("teams_members").Rows
            counter += 1
            ' A separator goes before every name except the first, so the members A, B and C give
            ' "A", g_crlf_single, "B", g_crlf_single, "C" with no trailing break.
            If counter > 1 Then management_team_list &= g_crlf_single
            management_team_list &= dr_tmb("tmb_name")
        Next dr_tmb
        If management_team_list = "" Then
            lbl_no_management_team.Visible = True
        Else
            lbl_management_team.Text = management_team_list
            lbl_management_team.Visible = True
        End If
        Dim status As String = ""
        ' Only stages 2 and 3 set a status; any other g_compstat value leaves the status label
        ' blank.
        Select Case g_compstat
            Case 2
                If g_tem_eycomp = True Then
                    status = "The early years have been completed"
                    ' Once the early years are complete, decisions can only be viewed, so the menu
                    ' is renamed and the decision tools and their separator are hidden.
                    Mnu_Making_Decisions.Text = "Decision history"
                    Mnu_Making_Decisions_Tools.Visible = False
                    ToolStripSeparator3.Visible = False
                Else
                    status = "Making decisions for period " & TeamCpc & " in the early years"
                End If
            Case 3
                status = "Making decisions for period " & TeamCpc & " in the later years"
        End Select
        lbl_status.Text = status
        ' This reads the first row of the sorted ratings, so it needs at least one rating for the
        ' team. For example, 12345 formats as "12,345 points".
        Dim current_position As Single = m_dataset_db.Tables("teams_performance_ratings").Rows(0)("tpr_totalrating")
        lbl_position.Text = Format(current_position, "###,###") & " points"
        Dim db_command_filter As String = "per_per = 1"
        ' Select filters the cached period table in memory, and rows_period(0) relies on a period
        ' 1 row existing; period 5 is looked up the same way below.
        Dim rows_period() As DataRow = m_dataset_db.Tables("period").Select(db_command_filter)
        lbl_background.Text = "The company is based in the UK. " & g_crlf_twice & "It was formed at the start of period 1, " & rows_period(0)("per_yearqtr") & "."
        db_command_filter = "per_per = 5"
        rows_period = m_dataset_db.Tables("period").Select(db_command_filter)
        lbl_background.Text = lbl_background.Text & g_crlf_twice & _
        "It was initially run by the previous management team for 4 periods, periods 1 to 4, known as the History Year." & g_crlf_twice & _
        "When the previous management left the company at the end of the History, the current management team took control, " & _
        "and have been in control since the beginning of period 5, " & rows_period(0)("per_yearqtr") & "." & _
        g_crlf_twice & _
        "The company uses the British Pound (GBP) as its currency."
        '+
        If counter = 0 Then
            lbl_no_management_team.Visible = True
            Label13.Visible = False
            lbltem_emailaddr.Visible = False
            Pan_Team_Details.Height = lbl_no_management_team.Top + lbl_no_management_team.Height + 16
        Else
            lbltem_emailaddr.Top = lbl_management_team.Top + lbl_management_team.Height + 16
            Label13.Top = lbltem_emailaddr.Top
            Pan_Team_Details.Height = lbltem_emailaddr.Top + lbltem_emailaddr.Height + 16
            Pan_Main.Height = Pan_Team_Details.Top + Pan_Team_Details.Height + 16
        End If
        ' The form is sized last, because it depends on the Pan_Main height that is set just
        ' above.
        Me.Height = Pan_Main.Top + Pan_Main.Height + 48
        '-
    End Sub
    '+
    Private Sub EiFrmTemMnu_FormClosing(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' In controller mode only this menu closes; otherwise closing it ends the application.
        ' Application.Exit closes this form once more, and that close must not call it again.
        If Not g_competition_controller_mode And e.CloseReason <> CloseReason.ApplicationExitCall Then
            Application.Exit()
        End If
    End Sub
    '-
    Private Sub Mnu_Making_Decisions_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Mnu_Making_Decisions_Jobpprj.Click, _
    Mnu_Making_Decisions_Ovh.Click, Mnu_Making_Decisions_Pro.Click, _
    Mnu_Making_Decisions_Fin.Click, Mnu_Making_Decisions_Jobplab.Click
        '+
        Dim senderitem As ToolStripDropDownItem = CType(sender, _
            ToolStripDropDownItem)
        ' The current period is stored in the shared g_dec_per before any decision form is opened.
        g_dec_per = TeamCpc
        ' Every decision choice disables the whole Making Decisions menu, and nothing in this form
        ' turns it back on.
        Mnu_Making_Decisions.Enabled = False
        ' The Case strings must match the designer names of the menu items; any other name opens
        ' nothing but still leaves the menu disabled.
        Select Case senderitem.Name
            Case "Mnu_Making_Decisions_Fin"
                ' Closing the default instance and setting it to Nothing makes the next reference
                ' build a new form, so Show always runs a fresh Load instead of showing stale
                ' data.
                EiFrmTemDecFin.Close()
                EiFrmTemDecFin = Nothing
                EiFrmTemDecFin.Show()
            Case "Mnu_Making_Decisions_Ovh"
                EiFrmTemDecOvh.Close()
                EiFrmTemDecOvh = Nothing
                EiFrmTemDecOvh.Show()
            Case "Mnu_Making_Decisions_Pro"
                EiFrmTemDecPro.Close()
                EiFrmTemDecPro = Nothing
                EiFrmTemDecPro.Show()
            Case "Mnu_Making_Decisions_Jobpprj"
                EiFrmTemDecJobpPrj.Close()
                EiFrmTemDecJobpPrj = Nothing
                EiFrmTemDecJobpPrj.Show()
            Case "Mnu_Making_Decisions_Jobplab"
                EiFrmTemDecJobpLab.Close()
                EiFrmTemDecJobpLab = Nothing
                EiFrmTemDecJobpLab.Show()
        End Select
    End Sub
    Private Sub Mnu_Making_Decisions_Tools_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Mnu_Making_Decisions_Tools_Rd.Click, _
    Mnu_Making_Decisions_Tools_Ed.Click, Mnu_Making_Decisions_Tools_Ei.Click
        '+
        Dim senderitem As ToolStripDropDownItem = CType(sender, _
                    ToolStripDropDownItem)
        Select Case senderitem.Name
            Case "Mnu_Making_Decisions_Tools_Rd"
                ' The shared mode string is set before the new tools form instance is created, so
                ' one form serves all three tools and only the mode differs.
                g_mode_string(1, 1) = "RESET_DECISIONS"
                EiFrmTemTools.Close()
                EiFrmTemTools = Nothing
                EiFrmTemTools.Show()
            Case "Mnu_Making_Decisions_Tools_Ed"
                g_mode_string(1, 1) = "EXPORT_DECISIONS"
                EiFrmTemTools.Close()
                EiFrmTemTools = Nothing
                EiFrmTemTools.Show()
            Case "Mnu_Making_Decisions_Tools_Ei"
                g_mode_string(1, 1) = "EXPORT_INFORMATION"
                EiFrmTemTools.Close()
                EiFrmTemTools = Nothing
                EiFrmTemTools.Show()
        End Select
    End Sub
    ''' <summary>
    ''' Recreates the measuring performance form the same way, so its Load runs again on each click.
    ''' </summary>
    Private Sub Mnu_Measuring_Performance_Click(sender As System.Object, e As System.EventArgs) Handles Mnu_Measuring_Performance.Click
        EiFrmTemAnaMp.Close()
        EiFrmTemAnaMp = Nothing
        EiFrmTemAnaMp.Show()
    End Sub
    Private Sub Mnu_Industry_Information_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Mnu_Industry_Information_Tf.Click, _
     Mnu_Industry_Information_Mt.Click, Mnu_Industry_Information_Ip.Click, _
     Mnu_Industry_Information_Eo.Click, Mnu_Industry_Information_Nh.Click, Mnu_Industry_Information_Cou.Click, _
     Mnu_Industry_Information_Cli.Click
        '+
        Dim senderitem As ToolStripDropDownItem = CType(sender, _
            ToolStripDropDownItem)
        Select Case senderitem.Name
            Case "Mnu_Industry_Information_Tf"
                EiFrmTemIiTf.Close()
                EiFrmTemIiTf = Nothing
                EiFrmTemIiTf.Show()
            Case "Mnu_Industry_Information_Mt"
                EiFrmTemIiMt.Close()
                EiFrmTemIiMt = Nothing
                EiFrmTemIiMt.Show()
            Case "Mnu_Industry_Information_Ip"
                ' Only the Ip item sets a mode ("FIN") before opening its form; the other industry
                ' items open their forms without a mode.
                g_mode_string(1, 1) = "FIN"
                EiFrmTemIiPar.Close()
                EiFrmTemIiPar = Nothing
                EiFrmTemIiPar.Show()
            Case "Mnu_Industry_Information_Eo"
                EiFrmTemIiEo.Close()
                EiFrmTemIiEo = Nothing
                EiFrmTemIiEo.Show()
            Case "Mnu_Industry_Information_Nh"
                EiFrmTemIiNh.Close()
                EiFrmTemIiNh = Nothing
                EiFrmTemIiNh.Show()
            Case "Mnu_Industry_Information_Cou"
                ' Counterparts and clients follow the same close, discard and show pattern, so
                ' each click shows a newly loaded form.
                EiFrmTemDspAllCou.Close()
                EiFrmTemDspAllCou = Nothing
                EiFrmTemDspAllCou.Show()
            Case "Mnu_Industry_Information_Cli"
                EiFrmTemDspAllCli.Close()
                EiFrmTemDspAllCli = Nothing
                EiFrmTemDspAllCli.Show()
        End Select
    End Sub
    '-
    Private Sub Btn_Company_Structure_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles Btn_Company_Structure.Click
        'INPUTS: SENDER & E standard and unused
        'OUTPUTS: none
        'ACTION: Makes the main panel invisible and the Company Structure menu panel visible, 
        'the Company Structure Menu panel is placed over the main panel so as to hide it.
        Pan_Main.Visible = False
        Pan_Company_Structure.Visible = True
    End Sub
    Private Sub Btn_Close_Company_Structure_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Btn_Close_Company_Structure.Click
        'INPUTS: SENDER & E standard and unused
        'OUTPUTS: none
        'ACTION: Closes the Company Structure Menu panel and re-displays the main panel (hidden beneath 
        'the Company Structure Menu panel
        Pan_Main.Visible = True
        Pan_Company_Structure.Visible = False
    End Sub
End Class
