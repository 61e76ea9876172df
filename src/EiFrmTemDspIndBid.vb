''' <summary>
''' Loads a read-only view of one team's bid for the job in JobNumber when the form opens. It fills
''' a DataSet through the shared OLE DB Connection: country, project manager and job tables in full
''' or by job, and the team's decision tables filtered by g_tem_num and JobNumber. It then shows the
''' team's procurement choices and binds the two risk tables to their binding sources. It totals the
''' risk contingencies from a grid and computes the submitted bid from the job's base cost, the
''' oncosts and the markup. It ends with the job's sector, country, duration and the range of
''' manager salaries.
''' </summary>
Public Class EiFrmTemDspIndBid

    Private Sub EiFrmTemDspIndBid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rebind_Grids_On_New_List(Me)
        Dim ds As New DataSet
        Dim da_countrys, da_pmd, da_joor, da_joorisk, da_tdg, da_tdp, da_tdr As OleDb.OleDbDataAdapter
        Dim dr_joo, dr_pmd, dr_tdp As DataRow
        Dim sql As String
        Dim drc_countrys, drc_joo, drc_pmd, drc_tdp As DataRow()
        Dim dr_countrys As DataRow
        Dim total_oncost As Single
        ' Only index 1, the lowest salary found, and index 2, the highest, are used.
        Dim sal_details(2) As Single
        Dim total_risk_contingency As Single
        Dim bid_submitted As Single

        ' Any failing query shows its message and closes the form before any row is read, so the
        ' code after End Try can assume every table exists.
        Try
            sql = "select * from countrys"
            da_countrys = New OleDb.OleDbDataAdapter(sql, Connection)
            da_countrys.Fill(ds, "countrys")
            sql = "select * from project_managers_details"
            da_pmd = New OleDb.OleDbDataAdapter(sql, Connection)
            da_pmd.Fill(ds, "project_managers_details")
            ' OLE DB parameters are positional, so the values must be added in the same order as
            ' the ? marks, as with tem_num then joo_jobnum below.
            sql = "select * from jobs_on_offer where joo_jobnum = ?"
            da_joor = New OleDb.OleDbDataAdapter(sql, Connection)
            da_joor.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            da_joor.Fill(ds, "jobs_on_offer")
            sql = "select * from jobs_on_offer_risks where joo_jobnum = ?"
            da_joorisk = New OleDb.OleDbDataAdapter(sql, Connection)
            da_joorisk.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            da_joorisk.Fill(ds, "jobs_on_offer_risks")
            sql = "select * from teams_decisions_general where tem_num = ?"
            da_tdg = New OleDb.OleDbDataAdapter(sql, Connection)
            da_tdg.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            da_tdg.Fill(ds, "teams_decisions_general")
            sql = "select * from teams_decisions_procurement where tem_num = ?" _
                                                              & " and joo_jobnum = ?"
            da_tdp = New OleDb.OleDbDataAdapter(sql, Connection)
            da_tdp.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            da_tdp.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            da_tdp.Fill(ds, "teams_decisions_procurement")
            sql = "select * from teams_decisions_risks where tem_num = ?" _
                                                           & " and joo_jobnum = ?"
            da_tdr = New OleDb.OleDbDataAdapter(sql, Connection)
            da_tdr.SelectCommand.Parameters.AddWithValue("tem_num", g_tem_num)
            da_tdr.SelectCommand.Parameters.AddWithValue("joo_jobnum", JobNumber)
            da_tdr.Fill(ds, "teams_decisions_risks")
        Catch ex As Exception
            sql = "Failed filling of the datastore in EiFrmTemDspIndBid/EiFrmTemDspIndBid_Load" _
                    & " due to :-" & g_crlf_twice & ex.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try

        ' The first row of the job and of the procurement decision is used; an empty result makes
        ' the index (0) throw.
        drc_joo = ds.Tables("jobs_on_offer").Select
        dr_joo = drc_joo(0)

        drc_tdp = ds.Tables("teams_decisions_procurement").Select
        dr_tdp = drc_tdp(0)
        lbltdp_reqcodname.Text = dr_tdp.Item("tdp_reqcodname")

        lbltdp_oncostprjman.Text = dr_tdp.Item("tdp_oncostprjman")
        Cmbtdp_markup.Text = dr_tdp.Item("tdp_markup")

        BindingSource_Joor.DataSource = ds
        BindingSource_Joor.DataMember = "jobs_on_offer_risks"
        BindingSource_Joor.Sort = "joor_num"

        Bindingsource_Tdr.DataSource = ds
        Bindingsource_Tdr.DataMember = "teams_decisions_risks"
        Bindingsource_Tdr.Sort = "joor_num"

        Me.Text = "Viewing the Bid for Job " & JobNumber

        ' The design fee and the design panels appear only for jobs whose joo_type is "DB"; the
        ' BIM note then depends on joo_bimmodelused.
        If dr_joo.Item("joo_type") = "DB" Then
            lbljoo_estdesfee.Text = Format(dr_joo.Item("joo_estdesfee"), "##0")

            Pan_Design_Cost.Visible = True
            Pan_Design_Consultant.Visible = True
            lbl_design_consultant_msg.Text = ""
            If dr_joo.Item("joo_bimmodelused") Then
                lbl_design_consultant_msg.Text = "BIM experience required"
            End If
        End If
        lbljoo_estbldcost.Text = Format(dr_joo.Item("joo_estbldcost"), "###,###,##0")
        lbljoo_estsitecost.Text = Format(dr_joo.Item("joo_estsitecost"), "###,###,##0")
        lbljoo_estbasecost.Text = Format(dr_joo.Item("joo_estbasecost"), "###,###,##0")

        total_risk_contingency = 0.0
        ' The total is read from the rows of DGV_Results_U, not from the DataSet, so it counts
        ' whatever that grid holds after the bindings above.
        For Each dgr As DataGridViewRow In DGV_Results_U.Rows
            total_risk_contingency = total_risk_contingency + dgr.Cells.Item("tdr_contingency").Value
        Next
        lbl_risk_contingency.Text = Format(total_risk_contingency, "###,###,##0")

        total_oncost = 0.0
        ' Val reads the leading number of the label text and gives 0 if there is none, so "12500"
        ' plus a contingency of 3000 gives 15500.
        total_oncost = Val(lbltdp_oncostprjman.Text) + total_risk_contingency

        lbl_oncost.Text = Format(total_oncost, "###,###,##0")

        ' The markup is a percentage on base cost plus oncost, e.g. (1,000,000 + 50,000) × (1 +
        ' 10/100) = 1,155,000, rounded to a whole number.
        bid_submitted = Math.Round((dr_joo.Item("joo_estbasecost") + total_oncost) * (1.0 + (Val(Cmbtdp_markup.Text) / 100)))
        Lbl_bid_submitted.Text = Format(bid_submitted, "###,###,##0")

        ' The minimum starts at 999999 and the maximum at 0, so with no manager rows the text
        ' shows 999,999 to 0.
        sal_details(1) = 999999.0
        sal_details(2) = 0.0
        sql = ""
        ' An empty filter selects every manager row, sorted by prd_num.
        drc_pmd = ds.Tables("project_managers_details").Select(sql, "prd_num")
        For Each dr_pmd In drc_pmd
            If dr_pmd.Item("prd_salary") < sal_details(1) Then _
      sal_details(1) = dr_pmd.Item("prd_salary")

            If dr_pmd.Item("prd_salary") > sal_details(2) Then _
      sal_details(2) = dr_pmd.Item("prd_salary")
        Next

        ' The job's cou_id is quoted into a filter expression; the first matching country is used,
        ' and none makes the index (0) throw.
        sql = "cou_id = '" & dr_joo.Item("cou_id") & "'"
        drc_countrys = ds.Tables("countrys").Select(sql)
        dr_countrys = drc_countrys(0)
        lbl_ui_1.Text = "The job is the " & dr_joo.Item("joo_sectdesc") & " sector, based in " & dr_countrys.Item("cou_name")
        lbl_ui_2.Text = "The planned duration of the job is " & dr_joo.Item("joo_dur") & " periods"
        lbl_ui_3.Text = "The annual salary for project managers ranges from " & Format(sal_details(1), "###,##0") & " to " & Format(sal_details(2), "###,##0")

        ' Centre the column headers with variable contents
        Dgv_Results_V.Columns("joor_likelihooddesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_V.Columns("joor_impactcost").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

End Class
