Imports System.Data.OleDb
''' <summary>
''' Shared state for the simulation. Read_Global_Variables fills the company values and the
''' standards tables below from the database.
''' </summary>
Module EiModSubsPm

#Region "Global Variables"
    Public g_dataset As DataSet
    Public g_selectRows As DataRow()
    Public g_list As New List(Of String)
    Public Connection As New OleDbConnection
    Public g_connectionstring As String
    Public g_dbsource As String
    Public g_database_folder As String
    Public g_competition_controller_mode As Boolean
    Public g_list_size As Integer
    Public NeaValue As Integer
    Public EaValues(20) As String
    Public g_crlf_single As String
    Public g_crlf_twice As String
    Public g_cli_name As String
    Public g_prd_num As Integer
    Public g_prd_name As String
    Public g_cod_num As Integer
    Public g_cod_name As String
    Public g_inv_num As Integer
    Public g_dec_per As Integer
    Public g_period_chosen As Integer
    Public g_mode_edit As Boolean
    Public JobNumber As Integer
    Public g_effmean As Single
    Public g_history_exists As Boolean

    Public g_client_relationship_factor As Single
    Public g_client_relationship_desc As String

    Public g_tem_num As Integer
    Public g_tem_name As String
    Public TeamCpc As Integer
    Public g_tem_eycomp As Boolean
    Public g_tem_last_per As Integer

    ' Define arrays
    Public g_mode_string(7, 2) As String

    Public g_colour(4) As Single

    ' Report arrays
    Public OverheadDepartments(5, 7) As Object 'Standard calculation overhead start and facility departments
    ''' <summary>
    ''' Each standards table is indexed (id, column). VB array bounds are inclusive, so this one
    ''' takes sjs_id 0 to 3 and columns 0 to 11. The loader never writes column 0, so stored fields
    ''' use columns 1 to 11. OverheadDepartments above follows the same scheme: sod_ohno 0 to 5,
    ''' columns 1 to 7.
    ''' </summary>
    Public JobSizeStandards(3, 11) As Object 'Standard calculation job sizes
    ''' <summary>
    ''' Takes sec_sect 0 to 5, with fields in columns 1 to 13.
    ''' </summary>
    Public SectorStandards(5, 13) As Object 'Standard calculation sectors
    ''' <summary>
    ''' Takes srf_recid 0 to 3, with fields in columns 1 to 8.
    ''' </summary>
    Public g_riskfact(3, 8) As Object 'Standard calculation risk factors

    'Report calculation parameters (to save having to call parameters variables from database)
    Public g_lengthhist As Integer 'Standard calculation length of history
    Public g_costinefflabonsite As Single 'Standard calculation cost of inefficient labour on site amount
    Public g_lowbidrejected As Single 'Standard calculation percentage of jobs which were rejected by the client, due to poor value
    Public g_clirelaffprequal As Single 'Standard calculation decrement to client relationship if firm fails to completes the prequalification process for a job
    Public g_clirelaffuncompbid As Single 'Standard calculation decrement to client relationship if firm elects not to bid for a job
    Public g_clirelaffcompbid As Single 'Standard calculation increment to client relationship if firm elects to bid for a job
    Public g_clirelaffjobwon As Single 'Standard calculation increment to client relationship if firm wins a job
    Public g_clirelaffworstprjman As Single 'Standard calculation value of the minimum client relationship effect of project management on a job if there is no or very bad project management staff
    Public g_clirelaffbestprjman As Single 'Standard calculation value of the maximum client relationship effect of project management on a job if there is very good project management staff
    Public g_clirelaffworstconsult As Single 'Standard calculation value of the minimum client relationship effect of consultancy on a job if there is no or very bad project management staff
    Public g_clirelaffbestconsult As Single 'Standard calculation value of the maximum client relationship effect of consultancy on a job if there is very good project management staff
    Public g_clirelaffleastconbim As Single 'Standard calculation value of the minimum client relationship effect of not framing CDE with BIM approach (i.e. not considering whole life costs)
    Public g_clirelaffmostconbim As Single 'Standard calculation value of the maximum client relationship effect of framing CDE with BIM approach (i.e. considering whole life costs)
    Public g_clirelaffjobaheadsched As Single 'Standard calculation value of the maximum client relationship effect of a job being ahead of the client-scheduled completion date
    Public g_clirelaffjobbehindsched As Single 'Standard calculation value of the minimum client relationship effect of a job being behind of the client-scheduled completion date
    Public g_clirelaffbimjobcomp As Single 'Standard calculation value of the minimum client relationship effect of a job completing with BIM data which can be easily used for the full life of a building
    Public g_worstprjmanaffvalue As Single 'Standard calculation value of the minimum JV value effect of project management on a job if there is no or very bad project management staff
    Public g_bestprjmanaffvalue As Single 'Standard calculation value of the maximum JV value effect of project management on a job if there is very good project management staff

    'Company variables
    Public g_compid As String 'Company identifier
    Public g_compstat As Integer 'Code number for company status
    Public g_ctly As Integer 'Company trading length year
    Public LevelCount As Integer
    Public CpcValue As Integer 'Code number for currency preference
    Public g_histcompvalue As Single 'Historical / current company value
    Public g_histshrprc As Single 'Historical / current share price
    Public g_histbenchhostaff As Single 'Historical / current industry benchmark for health and safety staff
    Public g_histbenchqhsestaff As Single 'Historical / current industry benchmark for quality healty safety and environment staff
    Public g_histbenchmeastaff As Single 'Historical / current industry benchmark for measurement staff
    Public g_histbenchohturnlvl As Single 'Historical / current industry benchmark for overhead turnover level

#End Region

#Region " Input from Parameter table "
    ''' <summary>
    ''' Reloads the company settings and every standards table, so g_connectionstring must be set
    ''' first. If any query or conversion throws, the exception leaves the sub at that point. Values
    ''' assigned before the failure keep their new contents, and values after it keep their old
    ''' ones, except the four tables, which may already be cleared or only partly filled.
    ''' </summary>
    Sub Read_Global_Variables()
        Dim ad As OleDbDataAdapter
        Dim ods As New DataSet
        Dim sSql As String

        ' Define variables
        Dim compinfo_row As DataRow

        Dim row_sjs As DataRow 'standards job sizes
        Dim row_sectors As DataRow 'standards sectors
        Dim row_ohdept As DataRow 'standards overhead departments
        Dim row_job_risk As DataRow 'standards job risk factors
        Dim row_param_a As DataRow 'parameters a
        Dim row_param_b As DataRow 'parameters b

        ' Read in general variables from parameter table
        sSql = "select * from parameter"
        ' Because the adapter is built from a connection string, Fill opens and closes its own
        ' connection. The shared Connection is not used here.
        ad = New OleDbDataAdapter(sSql, g_connectionstring)
        ' Every query fills the same DataSet under its own table name. Filling an existing name
        ' again would add rows to that table rather than replace them.
        ad.Fill(ods, "parameter")

        ' Only the first row is read. An empty parameter table makes Rows(0) throw, and any extra
        ' rows are ignored.
        compinfo_row = ods.Tables("parameter").Rows(0)
        ' These assignments convert from Object implicitly. A DBNull in a numeric column throws
        ' InvalidCastException.
        g_compid = compinfo_row.Item("par_compid")
        g_compstat = compinfo_row.Item("par_compstat")
        g_ctly = compinfo_row.Item("par_ctly")
        LevelCount = compinfo_row.Item("par_lc")
        CpcValue = compinfo_row.Item("par_cpc")
        g_histcompvalue = compinfo_row.Item("par_histcompvalue")
        g_histshrprc = compinfo_row.Item("par_histshrprc")
        g_histbenchhostaff = compinfo_row.Item("par_histbenchhostaff")
        g_histbenchqhsestaff = compinfo_row.Item("par_histbenchqhsestaff")
        g_histbenchmeastaff = compinfo_row.Item("par_histbenchmeastaff")
        g_histbenchohturnlvl = compinfo_row.Item("par_histbenchohturnlvl")

        'clear previous report information
        Array.Clear(JobSizeStandards, 0, JobSizeStandards.Length)
        ' The four tables are cleared before reloading. Without this, an id missing from the
        ' database would keep the values from the previous load instead of becoming Nothing.
        Array.Clear(SectorStandards, 0, SectorStandards.Length)
        Array.Clear(OverheadDepartments, 0, OverheadDepartments.Length)
        Array.Clear(g_riskfact, 0, g_riskfact.Length)


        'read in parameter values for prq standards
        'a
        sSql = "select * from standards_a"
        ad = New OleDbDataAdapter(sSql, g_connectionstring)
        ad.Fill(ods, "standards_a")

        ' As with parameter, only the first row counts, and an empty table throws.
        row_param_a = ods.Tables("standards_a").Rows(0)
        g_lengthhist = row_param_a.Item("std_lengthhist")
        g_lowbidrejected = row_param_a.Item("std_lowbidrejected")
        g_costinefflabonsite = row_param_a.Item("std_costinefflabonsite")
        g_worstprjmanaffvalue = row_param_a.Item("std_worstprjmanaffvalue")
        g_bestprjmanaffvalue = row_param_a.Item("std_bestprjmanaffvalue")

        sSql = "select * from standards_b"
        ad = New OleDbDataAdapter(sSql, g_connectionstring)
        ad.Fill(ods, "standards_b")

        row_param_b = ods.Tables("standards_b").Rows(0)
        g_clirelaffprequal = row_param_b.Item("std_clirelaffprequal")
        g_clirelaffuncompbid = row_param_b.Item("std_clirelaffuncompbid")
        g_clirelaffcompbid = row_param_b.Item("std_clirelaffcompbid")
        g_clirelaffjobwon = row_param_b.Item("std_clirelaffjobwon")
        g_clirelaffworstprjman = row_param_b.Item("std_clirelaffworstprjman")
        g_clirelaffbestprjman = row_param_b.Item("std_clirelaffbestprjman")
        g_clirelaffworstconsult = row_param_b.Item("std_clirelaffworstconsult")
        g_clirelaffbestconsult = row_param_b.Item("std_clirelaffbestconsult")
        g_clirelaffleastconbim = row_param_b.Item("std_clirelaffleastconbim")
        g_clirelaffmostconbim = row_param_b.Item("std_clirelaffmostconbim")
        g_clirelaffjobaheadsched = row_param_b.Item("std_clirelaffjobaheadsched")
        g_clirelaffjobbehindsched = row_param_b.Item("std_clirelaffjobbehindsched")
        g_clirelaffbimjobcomp = row_param_b.Item("std_clirelaffbimjobcomp")

        'Job sizes
        sSql = "select * from standards_job_size"
        ad = New OleDbDataAdapter(sSql, g_connectionstring)
        ad.Fill(ods, "standards_job_size")
        ' The id column chooses the array row. An id outside 0 to 3 throws
        ' IndexOutOfRangeException. A repeated id overwrites the earlier row, and an unused id
        ' stays Nothing. Values are stored as Object exactly as read, so DBNull passes through to
        ' whatever reads the table.
        For Each row_sjs In ods.Tables("standards_job_size").Rows
            JobSizeStandards(row_sjs.Item("sjs_id"), 1) = row_sjs.Item("sjs_size")
            JobSizeStandards(row_sjs.Item("sjs_id"), 2) = row_sjs.Item("sjs_minbldcst")
            JobSizeStandards(row_sjs.Item("sjs_id"), 3) = row_sjs.Item("sjs_maxbldcst")
            JobSizeStandards(row_sjs.Item("sjs_id"), 4) = row_sjs.Item("sjs_mindur")
            JobSizeStandards(row_sjs.Item("sjs_id"), 5) = row_sjs.Item("sjs_maxdur")
            JobSizeStandards(row_sjs.Item("sjs_id"), 6) = row_sjs.Item("sjs_clirelaffjobfe")
            JobSizeStandards(row_sjs.Item("sjs_id"), 7) = row_sjs.Item("sjs_clirelaffjobfot")
            JobSizeStandards(row_sjs.Item("sjs_id"), 8) = row_sjs.Item("sjs_clirelaffjobfl")
            JobSizeStandards(row_sjs.Item("sjs_id"), 9) = row_sjs.Item("sjs_feaffcontcomp")
            JobSizeStandards(row_sjs.Item("sjs_id"), 10) = row_sjs.Item("sjs_fotaffcontcomp")
            JobSizeStandards(row_sjs.Item("sjs_id"), 11) = row_sjs.Item("sjs_flaffcontcomp")
        Next

        'Sectors
        sSql = "select * from standards_sectors"
        ad = New OleDbDataAdapter(sSql, g_connectionstring)
        ad.Fill(ods, "standards_sectors")
        ' sec_sect must lie in 0 to 5. Repeated ids and unused ids behave as for job sizes.
        For Each row_sectors In ods.Tables("standards_sectors").Rows
            SectorStandards(row_sectors.Item("sec_sect"), 1) = row_sectors.Item("sec_desc")
            SectorStandards(row_sectors.Item("sec_sect"), 2) = row_sectors.Item("sec_abbrev")
            SectorStandards(row_sectors.Item("sec_sect"), 3) = row_sectors.Item("sec_minlabman")
            SectorStandards(row_sectors.Item("sec_sect"), 4) = row_sectors.Item("sec_maxlabman")
            SectorStandards(row_sectors.Item("sec_sect"), 5) = row_sectors.Item("sec_maxefflaboverman")
            SectorStandards(row_sectors.Item("sec_sect"), 6) = row_sectors.Item("sec_dbjob")
            SectorStandards(row_sectors.Item("sec_sect"), 7) = row_sectors.Item("sec_minnumknocompbids")
            SectorStandards(row_sectors.Item("sec_sect"), 8) = row_sectors.Item("sec_maxnumknocompbids")
            SectorStandards(row_sectors.Item("sec_sect"), 9) = row_sectors.Item("sec_minnumunkcompbids")
            SectorStandards(row_sectors.Item("sec_sect"), 10) = row_sectors.Item("sec_maxnumunkcompbids")
            SectorStandards(row_sectors.Item("sec_sect"), 11) = row_sectors.Item("sec_minnumjobrisks")
            SectorStandards(row_sectors.Item("sec_sect"), 12) = row_sectors.Item("sec_maxnumjobrisks")
            SectorStandards(row_sectors.Item("sec_sect"), 13) = row_sectors.Item("sec_maxvalueidentify")
        Next

        'Overhead departments
        sSql = "select * from standards_overhead_departments"
        ad = New OleDbDataAdapter(sSql, g_connectionstring)
        ad.Fill(ods, "standards_overhead_departments")
        ' sod_ohno must lie in 0 to 5. Repeated ids and unused ids behave as for job sizes.
        For Each row_ohdept In ods.Tables("standards_overhead_departments").Rows
            OverheadDepartments(row_ohdept.Item("sod_ohno"), 1) = row_ohdept.Item("sod_desc")
            OverheadDepartments(row_ohdept.Item("sod_ohno"), 2) = row_ohdept.Item("sod_compsalary")
            OverheadDepartments(row_ohdept.Item("sod_ohno"), 3) = row_ohdept.Item("sod_agensalary")
            OverheadDepartments(row_ohdept.Item("sod_ohno"), 4) = row_ohdept.Item("sod_comprecruittraincost")
            OverheadDepartments(row_ohdept.Item("sod_ohno"), 5) = row_ohdept.Item("sod_comppayoffcost")
            OverheadDepartments(row_ohdept.Item("sod_ohno"), 6) = row_ohdept.Item("sod_compreloccost")
            OverheadDepartments(row_ohdept.Item("sod_ohno"), 7) = row_ohdept.Item("sod_compaddnumempper")
        Next

        'Risk factors
        sSql = "select * from standards_risk_factors"
        ad = New OleDbDataAdapter(sSql, g_connectionstring)
        ad.Fill(ods, "standards_risk_factors")
        ' srf_recid must lie in 0 to 3. Repeated ids and unused ids behave as for job sizes.
        For Each row_job_risk In ods.Tables("standards_risk_factors").Rows
            g_riskfact(row_job_risk.Item("srf_recid"), 1) = row_job_risk.Item("srf_desc")
            g_riskfact(row_job_risk.Item("srf_recid"), 2) = row_job_risk.Item("srf_chanceapplying")
            g_riskfact(row_job_risk.Item("srf_recid"), 3) = row_job_risk.Item("srf_minchance")
            g_riskfact(row_job_risk.Item("srf_recid"), 4) = row_job_risk.Item("srf_maxchance")
            g_riskfact(row_job_risk.Item("srf_recid"), 5) = row_job_risk.Item("srf_minimpactcst")
            g_riskfact(row_job_risk.Item("srf_recid"), 6) = row_job_risk.Item("srf_maximpactcst")
            g_riskfact(row_job_risk.Item("srf_recid"), 7) = row_job_risk.Item("srf_minjobdelay")
            g_riskfact(row_job_risk.Item("srf_recid"), 8) = row_job_risk.Item("srf_maxjobdelay")
        Next

    End Sub


#End Region

End Module
