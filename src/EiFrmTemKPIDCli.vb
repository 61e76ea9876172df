''' <summary>
''' Shows a team's client-relationship history, one grid row per period from its first period
''' onward, along with a client-satisfaction KPI and how it moved between periods. On load it fills
''' one DataSet with the team's period status rows and its performance ratings. It then builds a
''' separate table of formatted text from them and binds that table to the form's binding source.
''' The KPI for a period comes from the rating row whose base period matches it, and the change
''' comes from the rating row one period earlier. A menu item replaces the client-history form with
''' a fresh instance.
''' </summary>
Public Class EiFrmTemKPIDCli

    ' *******************************************************
    '                   LOAD PROCEDURE 
    ' *******************************************************
    Private Sub EiFrmTemKPIDCli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs before any new data source is set, so the rebinding at the end of this method works
        ' on grids already prepared for a new list.
        Rebind_Grids_On_New_List(Me)
        ' -----------------------------------------
        '              THIS DECLARES DATABASE
        ' -----------------------------------------
        Dim ds As New DataSet
        ' Holds only the display table built below, kept apart from ds, which holds the raw query
        ' results.
        Dim ds2 As DataSet
        Dim da, da2 As OleDb.OleDbDataAdapter
        Dim dt As DataTable
        Dim dc As DataColumn
        Dim dr1, dr2, dr3 As DataRow
        Dim sqlstring As String
        Dim foundrows1 As DataRow()
        Dim cm_todatebc(5) As Single
        ' cridx is not reset for each row, but the change step only runs for periods 5 and up,
        ' which have already passed the period-4 step in the same pass, so it always holds the
        ' current period's index.
        Dim cridx As Single, cchange As Single

        ds2 = New DataSet

        ' --------------------------------------------------------------------
        '      THIS FILLS IN TEAMS_PERFORMANCE_RATINGS, AND TEAMS_STATUS
        ' --------------------------------------------------------------------
        Try

            ' The tsf_per > 0 filter leaves out period 0, and ordering by tsf_per adds the grid
            ' rows in chronological order.
            sqlstring = "Select tsf.*, per.per_status, per.per_yearqtr from teams_status as tsf, period as per where tem_num = ? and tsf.tsf_per > 0 and per.per_per = tsf.tsf_per order by tsf.tsf_per"
            da2 = New OleDb.OleDbDataAdapter(sqlstring, Connection)
            ' OleDb matches "?" placeholders by position, so the parameter name is only a label.
            da2.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da2.Fill(ds, "teams_status")

            sqlstring = "Select * from teams_performance_ratings where tem_num = ?"
            da = New OleDb.OleDbDataAdapter(sqlstring, Connection)
            da.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ' Both fills share one Try, so a failure in either query closes the form before any
            ' display table is built.
            da.Fill(ds, "teams_performance_ratings")

        Catch excpt As Exception
            sqlstring = "Failed filling of the datastore in EiFrmTemKPIDli/EiFrmTemKPIDCli_Load due to :-" & g_crlf_twice & excpt.Message
            MsgBox(sqlstring)
            ' Exit Sub stops the rest of Load from reading tables that may be empty or missing.
            Me.Close()
            Exit Sub
        End Try

        ' --------------------------------------------------------------------------------
        '       THIS PREPARES THE DATABLE FOR IT'S INITIAL CONTENTS AND PROCESSING
        ' --------------------------------------------------------------------------------
        dt = ds2.Tables.Add("kpidcli")
        ' tsf_per is the only numeric column, and the rest are strings holding already-formatted
        ' text, so a period without a KPI shows a blank cell rather than zero.
        dc = dt.Columns.Add("tsf_per", GetType(Integer))
        dc.DefaultValue = 0
        dc = dt.Columns.Add("per_status", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("per_yearqtr", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numepoor", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numvpoor", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numpoor", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numsat", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numfgood", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numgood", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numvgood", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numegood", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numexc", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_numperf", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_kpichange", GetType(String))
        dc.DefaultValue = ""
        dc = dt.Columns.Add("ad_kpiweighting", GetType(String))
        dc.DefaultValue = ""

        ' Each status row gives exactly one display row, so the grid has as many rows as the team
        ' has periods after period 0.
        For Each dr3 In ds.Tables("teams_status").Rows

            ' -----------------------------------
            '      set up the new row
            ' -----------------------------------
            Array.Clear(cm_todatebc, 0, cm_todatebc.Length)
            dr1 = dt.NewRow
            dr1("tsf_per") = dr3("tsf_per")
            dr1("per_status") = dr3("per_status")
            dr1("per_yearqtr") = dr3("per_yearqtr")

            ' -------------------------------------------------------
            '            distribute the per cli ratings
            ' -------------------------------------------------------
            dr1("ad_numepoor") = Format(dr3("tsf_numclientrelsepoor"), "##0")
            ' The "##0" format always prints at least one digit, so a zero count shows as "0", and
            ' a fractional value is rounded, for example 12.6 becomes "13".
            dr1("ad_numvpoor") = Format(dr3("tsf_numclientrelsvpoor"), "##0")
            dr1("ad_numpoor") = Format(dr3("tsf_numclientrelspoor"), "##0")
            dr1("ad_numsat") = Format(dr3("tsf_numclientrelssat"), "##0")
            dr1("ad_numfgood") = Format(dr3("tsf_numclientrelsfgood"), "##0")
            dr1("ad_numgood") = Format(dr3("tsf_numclientrelsgood"), "##0")
            dr1("ad_numvgood") = Format(dr3("tsf_numclientrelsvgood"), "##0")
            dr1("ad_numegood") = Format(dr3("tsf_numclientrelsegood"), "##0")
            dr1("ad_numexc") = Format(dr3("tsf_numclientrelsexc"), "##0")
            dr1("ad_numperf") = Format(dr3("tsf_numclientrelsperf"), "##0")

            ' --------------------------------------------------------
            '         calculate the client satisfaction index
            ' --------------------------------------------------------
            If dr3("tsf_per") >= 4 Then

                ' -------------------------------------------------------------------
                '           This establishes the kpi weighting as at the 
                '           start of the ensuing period (tpr_baseper = tsf_per)
                ' -------------------------------------------------------------------
                sqlstring = "tpr_baseper = " & dr3("tsf_per")

                ' The filter is built by joining text with the period number, for example
                ' "tpr_baseper = 6", and it runs against the ratings already in memory, not the
                ' database.
                foundrows1 = ds.Tables("teams_performance_ratings").Select(sqlstring)

                ' Only the first matching rating row is used, and the code expects a rating row to
                ' exist for every period from 4 on.
                dr2 = foundrows1(0)
                ' tpr_clientsatisfaction is converted to Single here, and cridx is kept for the
                ' change calculation below.
                cridx = dr2("tpr_clientsatisfaction")
                ' "###,##0" adds thousands separators, for example 1250 shows as "1,250".
                dr1("ad_kpiweighting") = Format(cridx, "###,##0")

            End If

            ' --------------------------------------------------------------------
            '          when in future periods then calculate kpi change
            ' --------------------------------------------------------------------
            If dr3("tsf_per") >= 5 Then

                ' -------------------------------------------------------------------
                '        This establishes the pre kpi weighting as at the 
                '            start of the previous periods data (tpr_baseper = tsf_per - 1)
                ' -------------------------------------------------------------------
                sqlstring = "tpr_baseper = " & dr3("tsf_per") - 1

                ' This looks up the rating row for the previous period, for example base period 5
                ' when the current period is 6.
                foundrows1 = ds.Tables("teams_performance_ratings").Select(sqlstring)

                dr2 = foundrows1(0)
                ' Example: for period 6 with an index of 1250, and 1180 for period 5, cchange =
                ' 1250 - 1180 = 70.
                cchange = cridx - dr2("tpr_clientsatisfaction")
                ' A fall keeps its sign, for example -30 shows as "-30", and no thousands
                ' separator is used here, unlike the weighting column.
                dr1("ad_kpichange") = Format(cchange, "##0")

            End If

            ' -----------------------------------------------
            '        add the new record
            ' -----------------------------------------------
            dt.Rows.Add(dr1)

        Next

        ' --------------------------------------------------
        '   THIS ESTABLISHES THE NEW DATABINDING SOURCE
        ' --------------------------------------------------
        Bindingsource_Ad.DataSource = ds2
        ' DataMember picks the kpidcli table out of ds2, whose columns match the names the header
        ' lines below look up in DGV_Results.
        Bindingsource_Ad.DataMember = "kpidcli"
        ' ------------------------------------------------
        '         right aligns the column headers
        ' ------------------------------------------------
        DGV_Results.Columns("tsf_per").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' These lookups are by column name, so renaming a kpidcli column means changing the
        ' matching line here too.
        DGV_Results.Columns("ad_numepoor").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numvpoor").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numpoor").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numsat").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numfgood").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        DGV_Results.Columns("ad_numgood").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numvgood").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numegood").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numexc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_numperf").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_kpichange").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        DGV_Results.Columns("ad_kpiweighting").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' ----------------------------------
        '        sets the usage text 
        ' ----------------------------------
        lbl_usage.Text = "The company can influence their relationship with a client in a number of ways :- " & g_crlf_twice &
                         "Positively by :- " & g_crlf_single &
                         "- Identifying and winning jobs " & g_crlf_single &
                         "- Submitting competitive bids, even if jobs are not secured " & g_crlf_single &
                         "- Managing jobs well, and completing them at least on schedule " & g_crlf_twice &
                         "Negatively by :-" & g_crlf_single &
                         "- Submitting uncompetitive (poor) bids " & g_crlf_single &
                         "- Managing the jobs poorly, and completing late " & g_crlf_single &
                         "- Not keeping jobs on schedule"

    End Sub
    ' *************************************************************
    '              Followings are referenced by the Menu Click
    ' *************************************************************
    Private Sub Mnu_Further_Information_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Further_Information.Click

        ' ----------------------------------------
        '       Closes, disposes and recreates
        '       form to re-establish content
        ' ---------------------------------------
        EiFrmTemAnaCliHst.Close()
        ' Setting the form reference to Nothing discards the closed instance, so the Show call
        ' below works on a new one whose Load builds its content again.
        EiFrmTemAnaCliHst = Nothing
        ' The new instance is created on this access and shown without blocking, so this form
        ' stays open beside it.
        EiFrmTemAnaCliHst.Show()

    End Sub
End Class
