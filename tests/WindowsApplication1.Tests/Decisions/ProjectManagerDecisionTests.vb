
''' <summary>
''' Project manager decisions (EiFrmTemDecJobpPrj) opened from the team menu: recruiting through the
''' agency picker (EiFrmTemSelPrj), transfers, moves and pay-offs between the idle pool and the jobs, the
''' bonus %, and the rows saved to teams_decisions_idle_project_manager_pool and
''' teams_decisions_ongoing_jobs when the screen closes.
''' </summary>
Public Class ProjectManagerDecisionTests

    ''' <summary>
    ''' No extra SQL here: every test starts from the same project manager fixture.
    ''' </summary>
    Private Shared Function Project_Manager_Database() As String
        Return TestDatabase.Create(TestDatabase.Test_Data("project_managers.sql"))
    End Function

    ''' <summary>
    ''' Same opening path as procurement, through the job progression menu item.
    ''' </summary>
    Private Shared Function Open_Project_Managers(ByVal database As String) As EiFrmTemDecJobpPrj
        Dim menu = Session.Open_Database(database)
        menu.Mnu_Making_Decisions_Jobpprj.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemDecJobpPrj)()
    End Function

    ''' <summary>
    ''' Single fails on a missing or repeated job number; making the cell current selects the job as
    ''' a click would.
    ''' </summary>
    Private Shared Sub Select_Job(ByVal screen As EiFrmTemDecJobpPrj, ByVal jobnum As Integer)
        Dim row = screen.DGV_Results_Tdo.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("joo_jobnum").Value) = jobnum)
        screen.DGV_Results_Tdo.CurrentCell = row.Cells("joo_jobnum")
    End Sub

    ''' <summary>
    ''' Idle pool rows are matched by manager name, so names must be unique in the pool grid.
    ''' </summary>
    Private Shared Sub Select_Pool_Manager(ByVal screen As EiFrmTemDecJobpPrj, ByVal name As String)
        Dim row = screen.DGV_Results_Tdip_A.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("tdip_prdname_a").Value) = name)
        screen.DGV_Results_Tdip_A.CurrentCell = row.Cells("tdip_prdname_a")
    End Sub

    ''' <summary>Answers the agency picker: selects the manager's row and clicks "Select ...".</summary>
    Private Shared Sub Pick_From_Agency(ByVal name As String)
        ' Must be registered before the click that opens the agency picker. The handler makes the
        ' named manager's row current and then picks the "Select" option.
        Ui.OnDialog(Sub(dialog)
                            Dim picker = CType(dialog, EiFrmTemSelPrj)
                            Dim row = picker.Dgv_Results.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("prd_name").Value) = name)
                            picker.Dgv_Results.CurrentCell = row.Cells("prd_name")
                            Click_Item(picker.LB_Options, "Select")
                        End Sub)
    End Sub

    ''' <summary>This period's idle pool as saved: "prd_num name country new=flag", by prd_num.</summary>
    Private Shared Function Pool(ByVal database As String) As String
        ' The inner query keeps only rows without tdip_start and sorts them by prd_num, which
        ' gives the list its order. In SQL, || joins text and group_concat joins the rows with ",
        ' ".
        Return CStr(TestDatabase.Scalar(database, "select group_concat(prd_num || ' ' || tdip_prdname || ' ' || tdip_prdcountry || ' new=' || tdip_newthisperiod, ', ') from " &
                                                  "(select * from teams_decisions_idle_project_manager_pool where tem_num = 1 and tdip_per = 5 and not tdip_start order by prd_num)"))
    End Function

    ''' <summary>The manager asked for on the job this period as saved: "prd_num name country new=flag bonus=%".</summary>
    Private Shared Function Job_Manager(ByVal database As String, ByVal jobnum As Integer) As String
        ' A job with no manager reads "0   new=0 bonus=0": prd_num 0 with an empty name and
        ' country, each still followed by its space.
        Return CStr(TestDatabase.Scalar(database, "select tdo_reqprdnum || ' ' || tdo_reqprdname || ' ' || tdo_reqprdcountry || ' new=' || tdo_newthisperiod || ' bonus=' || tdo_prjmanbonus from teams_decisions_ongoing_jobs where tem_num = 1 and tdo_per = 5 and joo_jobnum = " & jobnum))
    End Function

    <Fact>
    Public Sub Managers_recruited_from_the_agency_join_the_pool_or_a_job_and_are_saved_with_the_bonus_when_the_screen_closes()
        Dim database = Project_Manager_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Project_Managers(database)
                   Assert.Equal("MAKING Job progression decisions for period 5 in the Early Years", screen.Text)

                   ' Copied out inside the handler, because the picker has closed by the time the
                   ' recruit button returns.
                   Dim statuses As String() = Nothing
                   Ui.OnDialog(Sub(dialog)
                                       Dim picker = CType(dialog, EiFrmTemSelPrj)
                                       ' Each agency manager is listed with a status. The expected
                                       ' list shows that managers already placed are listed too,
                                       ' with where they are.
                                       statuses = picker.Dgv_Results.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("prd_name").Value) & ": " & CStr(r.Cells("prd_status_desc").Value)).ToArray()
                                       ' Sarah Whitfield is one of the two "Available" managers.
                                       picker.Dgv_Results.CurrentCell = picker.Dgv_Results.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("prd_name").Value) = "Sarah Whitfield").Cells("prd_name")
                                       Click_Item(picker.LB_Options, "Select")
                                   End Sub)
                   ' Opens the picker answered above; the chosen manager joins the idle pool.
                   screen.Btn_Recruit_From_Agency_To_Pool.PerformClick()
                   Assert.Equal({"Aisling Byrne: Already allocated to Job 103", "Claire Dubois: Available", "Martin Keller: Already allocated to Job 202",
                                 "Priya Raman: Already allocated to the idle project manager pool", "Sarah Whitfield: Available",
                                 "Tom Okafor: Already allocated to the idle project manager pool"}, statuses)
                   ' A manager recruited this period is flagged new in the pool grid.
                   Assert.Equal("Yes", screen.DGV_Results_Tdip_A.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("tdip_prdname_a").Value) = "Sarah Whitfield").Cells("tdip_new_a").Value)

                   Select_Pool_Manager(screen, "Sarah Whitfield")
                   ' Display details opens the selected manager's profile form.
                   Click_Item(screen.LB_Options_Tdip_A, "Display details")
                   Ui.Pump()
                   Assert.Equal("Steady and well-organised; good with clients.", Ui.Open_Form(Of EiFrmTemDspIndPrj)().lblprd_profile.Text)

                   Select_Job(screen, 301)
                   ' Queued before the option that opens the picker; Claire Dubois goes straight
                   ' onto job 301.
                   Pick_From_Agency("Claire Dubois")
                   Click_Item(screen.LB_Options_Tdo, "Recruit from the agency onto job 301")

                   ' A bonus over 50% keeps the screen open until it is put right.
                   Select_Job(screen, 202)
                   ' The bonus goes into job 202's row, the current row after Select_Job.
                   screen.DGV_Results_Tdo.CurrentRow.Cells("tdo_prjmanbonus").Value = 60
                   screen.Close()
                   ' The close is refused with this message, and the screen stays open.
                   Assert.Equal("At least one project manager bonus exceeds 50%, which is far more than is needed to achieve the maximum project manager improvement.", Ui.Messages.Single())
                   Assert.Same(screen, Ui.Open_Form(Of EiFrmTemDecJobpPrj)())
                   ' Cleared so that the next Empty checks only the second close.
                   Ui.Messages.Clear()
                   screen.DGV_Results_Tdo.CurrentRow.Cells("tdo_prjmanbonus").Value = 20
                   screen.Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
        ' Sarah Whitfield is saved with new=1, and the two managers already in the pool are saved
        ' with new=0.
        Assert.Equal("1 Sarah Whitfield UK new=1, 2 Tom Okafor UK new=0, 5 Priya Raman UK new=0", Pool(database))
        ' Recruited straight onto the job, Claire Dubois is new and has no bonus set.
        Assert.Equal("7 Claire Dubois FR new=1 bonus=0", Job_Manager(database, 301))
        ' Only the accepted bonus of 20 is saved, not the refused 60.
        Assert.Equal("6 Martin Keller DE new=0 bonus=20", Job_Manager(database, 202))
    End Sub

    <Fact>
    Public Sub A_pool_manager_transferred_to_a_job_and_then_moved_to_another_ends_on_the_second_job()
        Dim database = Project_Manager_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Project_Managers(database)
                   Select_Pool_Manager(screen, "Priya Raman")
                   ' The job number is typed ahead of the option that asks for it.
                   Ui.Type("301")
                   Click_Item(screen.LB_Options_Tdip_A, "Transfer Priya Raman to a job")
                   ' The transferred manager leaves the pool grid at once.
                   Assert.Equal({"Tom Okafor"}, screen.DGV_Results_Tdip_A.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("tdip_prdname_a").Value)))

                   Select_Job(screen, 301)
                   Ui.Type("302")
                   ' From job 301, the move sends her on to job 302 with the second typed number.
                   Click_Item(screen.LB_Options_Tdo, "Move Priya Raman to another job")
                   screen.Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
        Assert.Equal("2 Tom Okafor UK new=0", Pool(database))
        ' Job 301 ends empty, so only the last placement is saved.
        Assert.Equal("0   new=0 bonus=0", Job_Manager(database, 301))
        ' Priya Raman stood in the pool at the start of the period, so she is not new.
        Assert.Equal("5 Priya Raman UK new=0 bonus=0", Job_Manager(database, 302))
    End Sub

    <Fact>
    Public Sub Managers_paid_off_or_sent_to_the_pool_leave_their_jobs_and_the_pool()
        Dim database = Project_Manager_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Project_Managers(database)
                   Select_Pool_Manager(screen, "Tom Okafor")
                   ' Each payoff asks for confirmation; the Yes is queued before the click that
                   ' asks.
                   Ui.Reply(DialogResult.Yes)
                   Click_Item(screen.LB_Options_Tdip_A, "Payoff Tom Okafor from pool")

                   Select_Job(screen, 202)
                   Ui.Reply(DialogResult.Yes)
                   Click_Item(screen.LB_Options_Tdo, "Payoff Martin Keller from the job")

                   Select_Job(screen, 103)
                   ' Transfer to the pool asks nothing, so only the two payoff questions appear
                   ' below.
                   Click_Item(screen.LB_Options_Tdo, "Transfer Aisling Byrne to the idle pool")
                   Assert.Equal({"Are you sure you want to payoff project manager Tom Okafor from the idle pool",
                                 "Are you sure you want to payoff project manager Martin Keller from job 202"}, Ui.Messages)
                   screen.Close()
               End Sub)
        ' Aisling Byrne joins the pool from job 103, and Tom Okafor is gone from it.
        Assert.Equal("4 Aisling Byrne IE new=0, 5 Priya Raman UK new=0", Pool(database))
        ' The rows flagged tdip_start stay at two, as many as the pool held when the screen
        ' opened; the payoff leaves them as they are.
        Assert.Equal(2L, TestDatabase.Scalar(database, "select count(*) from teams_decisions_idle_project_manager_pool where tdip_per = 5 and tdip_start"))
        ' Both jobs end without a manager.
        Assert.Equal("0   new=0 bonus=0", Job_Manager(database, 202))
        Assert.Equal("0   new=0 bonus=0", Job_Manager(database, 103))
    End Sub

    <Fact>
    Public Sub The_job_number_typed_must_be_another_job_in_progress()
        Dim database = Project_Manager_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Project_Managers(database)
                   Select_Pool_Manager(screen, "Tom Okafor")
                   ' 999 is refused with the first message, and the transfer goes no further.
                   Ui.Type("999")
                   Click_Item(screen.LB_Options_Tdip_A, "Transfer Tom Okafor to a job")

                   Select_Job(screen, 103)
                   ' Typing the job's own number is refused with a message of its own.
                   Ui.Type("103")
                   Click_Item(screen.LB_Options_Tdo, "Move Aisling Byrne to another job")
                   ' 401 is refused as not in progress.
                   Ui.Type("401")
                   Click_Item(screen.LB_Options_Tdo, "Move Aisling Byrne to another job")
                   Assert.Equal({"job number 999 is not a job currently in progress",
                                 "You cannot transfer to the same job",
                                 "job number 401 is not a job currently in progress"}, Ui.Messages)
                   screen.Close()
               End Sub)
        ' After the three refusals, the pool and job 103 are saved as they stood at the start.
        Assert.Equal("2 Tom Okafor UK new=0, 5 Priya Raman UK new=0", Pool(database))
        Assert.Equal("4 Aisling Byrne IE new=0 bonus=0", Job_Manager(database, 103))
    End Sub

End Class
