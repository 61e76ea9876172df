''' <summary>
''' read-only screen of projected turnover for the team's selected jobs in the period.
''' </summary>
Public Class EiFrmTemDDProjtur

    ''' <summary>
    ''' builds one row per selected job from the selected rows, jobs on offer and this team's
    ''' identified jobs, then binds it to the grid and shows the period total.
    ''' </summary>
    Private Sub EiFrmTemDDProjtur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        '
        ' load the results into the dataset 
        '
        Dim ds_source As New DataSet    ' create a new dataset
        Dim table_source As DataTable   ' create a new datatable
        Dim row_source As DataRow       ' create a new datarow
        Dim rows_jobs() As DataRow      ' create a dataset of rows of jobs filtered from the original select dataset
        Dim rows_source() As DataRow    ' create a dataset of rows of identified team jobs filtered from the results dataset
        Dim row_jobs As DataRow         ' create a new row ob jobs
        Dim row_teams As DataRow        ' create a new row of identified team jobs
        Dim row_source_filter As DataRow    ' create a new row of filter source
        Dim col_source As DataColumn    ' create a new datacolumn
        Dim filter_source As String     ' declare the variable that will hold the job numbers in the results dataset
        '
        Dim ds As New DataSet   ' create a new dataset
        Dim da_jobs As OleDb.OleDbDataAdapter
        Dim da_teams_jobs As OleDb.OleDbDataAdapter
        Dim sql As String
        '
        ' bring in the data from the tables
        '
        Try
            sql = "Select * from jobs_on_offer"
            da_jobs = New OleDb.OleDbDataAdapter(sql, Connection)
            da_jobs.Fill(ds, "jobs_on_offer")
            '
            sql = "select * from teams_jobs_identified where tem_num = ?"
            da_teams_jobs = New OleDb.OleDbDataAdapter(sql, Connection)
            ' OLE DB matches parameters by position to the ? marks, not by name.
            da_teams_jobs.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            da_teams_jobs.Fill(ds, "teams_jobs_identified")
        Catch ex As Exception
            sql = "Failed filling of the datastore in EiFrmTemDDProjtur/EiFrmTemDDProjtur_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try
        ' 
        '
        ' define the table schema for the source virtual table
        '
        table_source = ds_source.Tables.Add("projectedturnover")

        ' the job number stays an integer so the sort on it is numeric (9 before 10). All other
        ' columns hold ready-formatted text.
        col_source = table_source.Columns.Add("joo_jobnum", GetType(System.Int32))
        col_source.DefaultValue = 0
        col_source = table_source.Columns.Add("joo_jobnum_disp", GetType(System.String))
        col_source.DefaultValue = ""
        col_source = table_source.Columns.Add("ad_ownlaballoc", GetType(System.String))
        col_source.DefaultValue = ""
        col_source = table_source.Columns.Add("ad_sublaballoc", GetType(System.String))
        col_source.DefaultValue = ""
        col_source = table_source.Columns.Add("ad_totlaballoc", GetType(System.String))
        col_source.DefaultValue = ""
        col_source = table_source.Columns.Add("ad_bidvalue", GetType(System.String))
        col_source.DefaultValue = ""
        col_source = table_source.Columns.Add("ad_totplanlab", GetType(System.String))
        col_source.DefaultValue = ""
        col_source = table_source.Columns.Add("ad_expturnperlab", GetType(System.String))
        col_source.DefaultValue = ""
        col_source = table_source.Columns.Add("ad_projturn", GetType(System.String))
        col_source.DefaultValue = ""
        '
        ' fill the rows of the source virtual table
        '
        Dim total_turnover As Double
        ' each selected row supplies the job number and the labour figures. With no rows the grid
        ' is empty and the total shows 0.
        For Each row_source_filter In g_selectRows
            '
            ' get the identified and allocated job records
            '
            filter_source = "joo_jobnum" & " = " & row_source_filter.Item("joo_jobnum")
            rows_jobs = ds.Tables("jobs_on_offer").Select(filter_source)
            ' each selected job must have a row in jobs_on_offer; only the first match is used.
            row_jobs = rows_jobs(0)
            rows_source = ds.Tables("teams_jobs_identified").Select(filter_source)
            ' each selected job must also be identified by this team; only the first match is
            ' used.
            row_teams = rows_source(0)
            '
            ' load the projected turnover virtual table
            ' this table comprises information from both the allocated and identified tables
            '
            row_source = table_source.NewRow
            '
            row_source("joo_jobnum") = row_source_filter.Item("joo_jobnum")
            '
            row_source("ad_ownlaballoc") = Format(row_source_filter.Item("tdo_ownlaballoc"), "##0")
            row_source("ad_sublaballoc") = Format(row_source_filter.Item("tdo_sublaballoc"), "##0")
            row_source("ad_totlaballoc") = Format(row_source_filter.Item("tdo_totlaballoc"), "##0")
            ' "###,##0" rounds to a whole number and adds thousands separators, e.g. 1234567.6
            ' shows as 1,234,568.
            row_source("ad_bidvalue") = Format(row_teams.Item("tji_bid"), "###,##0")
            row_source("ad_totplanlab") = Format(row_jobs.Item("joo_estlabman"), "##0")
            row_source("ad_expturnperlab") = Format(row_teams.Item("tji_valratio"), "###,##0")
            '
            Dim proj_value As Single
            ' projected turnover is total labour on site times expected turnover per labourer,
            ' e.g. 12 x 3,500 = 42,000. It uses the raw values, not the rounded display strings.
            proj_value = row_source_filter.Item("tdo_totlaballoc") * row_teams.Item("tji_valratio")
            row_source("ad_projturn") = Format(proj_value, "###,##0")
            ' the total adds up the unrounded values, so it can differ from the sum of the shown
            ' rows, e.g. 1.4 + 1.4 shows rows 1 and 1 but a total of 3.
            total_turnover = total_turnover + proj_value
            '
            ' add the new row
            '
            table_source.Rows.Add(row_source)
            '
        Next
        '
        ' set the binding property datamembers to the relevant datasets
        '
        Bindingsource_Ad.DataSource = ds_source
        ' this must match the table name given to the source virtual table.
        Bindingsource_Ad.DataMember = "projectedturnover"
        '
        ' sort on the job number field
        '
        Bindingsource_Ad.Sort = "joo_jobnum"
        '
        ' change the screen caption
        '
        Me.Text = "Projected turnover in period " & g_dec_per
        '
        ' set the usage information
        '
        lbl_usage.Text = "The projected turnover is used to determine the optimum number of head office, " & _
              "QHSE and measurement staff required in the period to cope with the amount of work in progress."
        '
        ' Set the column alignment in the data grid views
        '
        Dgv_Results.Columns("joo_jobnum").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        '
        Dgv_Results.Columns("ad_ownlaballoc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("ad_sublaballoc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("ad_totlaballoc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("ad_bidvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("ad_totplanlab").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("ad_expturnperlab").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results.Columns("ad_projturn").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        '
        ' set the projected turnover column total
        '
        lbl_projected_turnover.Text = Format(total_turnover, "###,##0")
        '
    End Sub

End Class
