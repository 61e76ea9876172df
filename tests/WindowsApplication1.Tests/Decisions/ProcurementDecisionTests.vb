
''' <summary>
''' Procurement decisions (EiFrmTemDecPro) opened from the team menu: bidding Yes/No per job on offer,
''' the bid dialog (EiFrmTemDecProBid) with its consultant picker (EiFrmTemSelCon), and the rows saved
''' to teams_decisions_procurement and teams_decisions_risks when the screen closes.
''' </summary>
Public Class ProcurementDecisionTests

    ''' <summary>
    ''' The extra SQL is appended after the fixture script with a line feed, so its updates act on
    ''' the fixture rows. The default empty string leaves the fixture as it is.
    ''' </summary>
    Private Shared Function Procurement_Database(Optional ByVal extraSql As String = "") As String
        Return TestDatabase.Create(TestDatabase.Test_Data("procurement.sql") & vbLf & extraSql)
    End Function

    ''' <summary>
    ''' Clicks the team menu's procurement item and pumps before looking the form up, so the screen
    ''' the click opens is there to be found; each test then drives that one screen.
    ''' </summary>
    Private Shared Function Open_Procurement(ByVal database As String) As EiFrmTemDecPro
        Dim menu = Session.Open_Database(database)
        menu.Mnu_Making_Decisions_Pro.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemDecPro)()
    End Function

    ''' <summary>Selects the job's row in the decisions grid, as a click on it does.</summary>
    Private Shared Sub Select_Job(ByVal screen As EiFrmTemDecPro, ByVal jobnum As Integer)
        ' Single throws when the job is missing from the grid or listed twice, so a changed
        ' fixture fails here rather than selecting the wrong row.
        Dim row = screen.DGV_Results_U.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("joo_jobnum_u").Value) = jobnum)
        screen.DGV_Results_U.CurrentCell = row.Cells("joo_jobnum_u")
    End Sub

    ''' <summary>A click on a list box item: the item is selected, then the list box raises Click.</summary>
    Private Shared Sub Click_Item(ByVal list As ListBox, ByVal index As Integer)
        ' The index is set before the click so whatever the Click handler reads already points at
        ' the chosen item.
        list.SelectedIndex = index
        Ui.Click(list)
    End Sub

    ''' <summary>Handles the next modal form, the program's dialog of type T.</summary>
    Private Shared Sub On_Dialog(Of T As Form)(ByVal work As Action(Of T))
        ' The cast throws if the modal that comes up is not a T, so an unexpected dialog fails the
        ' test instead of being driven as the wrong form. Each test sets this up before the click
        ' that shows the dialog.
        Ui.OnDialog(Sub(dialog) work(CType(dialog, T)))
    End Sub

    ''' <summary>
    ''' Fixed to team 1 in period 5. The column name goes into the SQL text as is, so it must be a
    ''' real column of teams_decisions_procurement. The raw value is returned, which is why callers
    ''' compare tdp_submitted with True, cod_num with 1L and the amounts after CSng.
    ''' </summary>
    Private Shared Function Saved(ByVal database As String, ByVal column As String, ByVal jobnum As Integer) As Object
        Return TestDatabase.Scalar(database, "select " & column & " from teams_decisions_procurement where tem_num = 1 and tdp_per = 5 and joo_jobnum = " & jobnum)
    End Function

    ''' <summary>
    ''' One row per job and risk number joor_num; in these tests job 401 has risks 1 and 2, matching
    ''' the two rows of its bid dialog grid.
    ''' </summary>
    Private Shared Function Contingency(ByVal database As String, ByVal jobnum As Integer, ByVal joor_num As Integer) As Single
        Return CSng(TestDatabase.Scalar(database, "select tdr_contingency from teams_decisions_risks where tem_num = 1 and tdr_per = 5 and joo_jobnum = " & jobnum & " and joor_num = " & joor_num))
    End Function

    <Fact>
    Public Sub A_bid_set_in_the_bid_dialog_is_saved_with_its_oncost_markup_and_contingencies_when_the_screen_closes()
        Dim database = Procurement_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Procurement(database)
                   Assert.Equal("MAKING Procurement decisions for period 5 in the Early Years", screen.Text)
                   ' Row 0 is job 401 and row 1 is job 403, as the later checks on row 0 rely on;
                   ' neither has a bid yet.
                   Assert.Equal({"No", "No"}, screen.DGV_Results_U.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Submitted").Value)))
                   Select_Job(screen, 401)
                   ' With no bid submitted, the bid option offers "Yes".
                   Assert.Equal("Yes", screen.LB_Options_Bid.Items(0))

                   ' The dialog is gone by the time the click returns, so what it showed is copied
                   ' out inside the handler and checked afterwards.
                   Dim shown As String() = Nothing
                   On_Dialog(Of EiFrmTemDecProBid)(Sub(bid)
                                                       ' Expected are two risk rows and no consultant panel
                                                       ' for this job, unlike the design and build job 403,
                                                       ' then the first known rival and the salary hint.
                                                       shown = {bid.Text, CStr(bid.Dgv_Results.Rows.Count), CStr(bid.Pan_Design_Consultant.Visible),
                                                                CStr(bid.LB_Known_Rival_Bidders.Items(0)), bid.lbl_ui_3.Text}
                                                       ' These inputs feed the totals checked after the
                                                       ' click; Close accepts them because this job needs
                                                       ' no consultant.
                                                       bid.txttdp_oncostprjman.Text = "45000"
                                                       bid.Dgv_Results.Rows(0).Cells("tdr_contingency").Value = 30000
                                                       bid.Dgv_Results.Rows(1).Cells("tdr_contingency").Value = 12000
                                                       bid.Cmbtdp_markup.Text = "7.5"
                                                       ' Closing the dialog only returns to the screen; the
                                                       ' database is checked only after the screen itself
                                                       ' closes.
                                                       bid.Close()
                                                   End Sub)
                   ' This click shows the bid dialog, which the handler above answers.
                   Click_Item(screen.LB_Options_Bid, 0)
                   Assert.Equal({"Setting the Bid for Job 401", "2", "False", "Albion Civil Engineering",
                                 "The annual salary for project managers ranges from 64,000 to 68,000"}, shown)
                   Assert.Empty(Ui.Messages)
                   ' Oncost = 45,000 + 30,000 + 12,000 = 87,000; bid = (4,693,000 + 87,000) x 1.075 = 5,138,500.
                   Assert.Equal("Yes", screen.DGV_Results_U.Rows(0).Cells("Submitted").Value)
                   ' Once a bid exists, the set-bid option turns to "Update bid" and the bid
                   ' option to "No", which withdraws it (see the withdrawal test).
                   Assert.Equal("Update bid", screen.LB_Options_Set_Bid.Items(0))
                   Assert.Equal("No", screen.LB_Options_Bid.Items(0))
                   ' Closing the screen writes the decisions; the database checks run after Ui.Run
                   ' returns.
                   screen.Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
        Assert.Equal(True, Saved(database, "tdp_submitted", 401))
        Assert.Equal(45000.0F, CSng(Saved(database, "tdp_oncostprjman", 401)))
        ' tdp_oncostrisk is the sum of the two contingencies, 30,000 + 12,000 = 42,000, and
        ' tdp_oncost adds the 45,000 project manager oncost to it.
        Assert.Equal(42000.0F, CSng(Saved(database, "tdp_oncostrisk", 401)))
        Assert.Equal(87000.0F, CSng(Saved(database, "tdp_oncost", 401)))
        Assert.Equal(7.5F, CSng(Saved(database, "tdp_markup", 401)))
        Assert.Equal(5138500.0F, CSng(Saved(database, "tdp_bid", 401)))
        ' Each contingency is also kept per risk in teams_decisions_risks.
        Assert.Equal(30000.0F, Contingency(database, 401, 1))
        Assert.Equal(12000.0F, Contingency(database, 401, 2))
        ' Job 403 was never bid for, so its row stays unsubmitted.
        Assert.Equal(False, Saved(database, "tdp_submitted", 403))
    End Sub

    <Fact>
    Public Sub A_design_and_build_bid_cannot_close_without_a_consultant_and_saves_the_one_picked()
        Dim database = Procurement_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Procurement(database)
                   Select_Job(screen, 403)
                   ' These capture what happens inside the nested dialogs, for checking once the
                   ' click returns.
                   Dim refused_while_open = False
                   Dim listed_consultants As String() = Nothing
                   Dim picked = ""
                   On_Dialog(Of EiFrmTemDecProBid)(Sub(bid)
                                                       ' No consultant is chosen yet, so this first Close
                                                       ' must be refused.
                                                       bid.txttdp_oncostprjman.Text = "32000"
                                                       bid.Cmbtdp_markup.Text = "4"
                                                       bid.Close()
                                                       ' Still visible after Close means the dialog refused
                                                       ' to close and showed the consultant message checked
                                                       ' below.
                                                       refused_while_open = bid.Visible
                                                       ' Set up before the button that opens the picker. It
                                                       ' lists each consultant as name plus status id, then
                                                       ' picks row 0.
                                                       On_Dialog(Of EiFrmTemSelCon)(Sub(picker)
                                                                                        listed_consultants = picker.Dgv_Results.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("cod_name").Value) & " " & CStr(r.Cells("cod_status_id").Value)).ToArray()
                                                                                        picker.Dgv_Results.CurrentCell = picker.Dgv_Results.Rows(0).Cells("cod_name")
                                                                                        ' LB_Options item 0 confirms the consultant in the
                                                                                        ' current row.
                                                                                        Click_Item(picker.LB_Options, 0)
                                                                                    End Sub)
                                                       bid.Btn_Choose_Design_Consultant.PerformClick()
                                                       ' The consultant's name is read back from the bid
                                                       ' dialog after the picker returns.
                                                       picked = bid.lbltdp_reqcodname.Text
                                                       ' With a consultant set, this second Close succeeds.
                                                       bid.Close()
                                                   End Sub)
                   Click_Item(screen.LB_Options_Bid, 0)
                   Assert.True(refused_while_open)
                   ' The only message is the refusal; its trailing space is part of the text.
                   Assert.Equal({"You must allocate a consultant when submitting a tender for a Design & Build job "}, Ui.Messages)
                   Assert.Equal({"Carter Design Partnership AV", "Hughes and Patel Engineers UAEF"}, listed_consultants)
                   Assert.Equal("Carter Design Partnership", picked)
                   screen.Close()
               End Sub)
        Assert.Equal(True, Saved(database, "tdp_submitted", 403))
        ' cod_num 1 is the consultant picked from row 0, saved alongside its name.
        Assert.Equal(1L, Saved(database, "cod_num", 403))
        Assert.Equal("Carter Design Partnership", Saved(database, "tdp_reqcodname", 403))
        ' (1,664,000 + 32,000) x 1.04 = 1,763,840.
        Assert.Equal(1763840.0F, CSng(Saved(database, "tdp_bid", 403)))
    End Sub

    <Fact>
    Public Sub Withdrawing_a_bid_clears_it_and_the_jobs_risk_contingencies()
        ' Job 401 starts submitted with the first test's figures, and every risk row of both jobs
        ' gets a contingency of 21,000, so the withdrawal can be seen clearing only job 401's.
        Dim database = Procurement_Database(
            "update teams_decisions_procurement set tdp_submitted = 1, tdp_oncostprjman = 45000, tdp_oncostrisk = 42000, tdp_oncost = 87000, tdp_markup = 7.5, tdp_bid = 5138500 where joo_jobnum = 401;" &
            "update teams_decisions_risks set tdr_contingency = 21000;")
        Ui.Run(Sub()
                   Dim screen = Open_Procurement(database)
                   Assert.Equal("Yes", screen.DGV_Results_U.Rows(0).Cells("Submitted").Value)
                   Select_Job(screen, 401)
                   ' A submitted job's bid option reads "No"; clicking it withdraws the bid
                   ' without opening the bid dialog.
                   Assert.Equal("No", screen.LB_Options_Bid.Items(0))
                   Click_Item(screen.LB_Options_Bid, 0)
                   Assert.Equal("No", screen.DGV_Results_U.Rows(0).Cells("Submitted").Value)
                   Assert.Equal("Yes", screen.LB_Options_Bid.Items(0))
                   screen.Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
        ' Withdrawal zeroes the bid figures as well as the flag.
        Assert.Equal(False, Saved(database, "tdp_submitted", 401))
        Assert.Equal(0.0F, CSng(Saved(database, "tdp_oncost", 401)))
        Assert.Equal(0.0F, CSng(Saved(database, "tdp_markup", 401)))
        Assert.Equal(0.0F, CSng(Saved(database, "tdp_bid", 401)))
        Assert.Equal(0.0F, Contingency(database, 401, 1))
        Assert.Equal(0.0F, Contingency(database, 401, 2))
        ' Job 403's risk keeps its 21,000, so only the withdrawn job's contingencies are cleared.
        Assert.Equal(21000.0F, Contingency(database, 403, 1))
    End Sub

    <Fact>
    Public Sub A_client_needing_a_better_relationship_refuses_the_bid()
        ' Identifying the job is the team's only dealing with the client: a relationship factor of 1, below the 10 of "fairly good".
        Dim database = Procurement_Database("update clients set cli_procreldesc = 'fairly good' where cli_name = 'Northern Rail Partnership';")
        Ui.Run(Sub()
                   Dim screen = Open_Procurement(database)
                   Select_Job(screen, 401)
                   ' No dialog handler is set, since the relationship check refuses before any bid
                   ' dialog opens.
                   Click_Item(screen.LB_Options_Bid, 0)
                   Assert.Equal({"From the beginning of period 5 onwards the relationship with the client needs to be at least fairly good to be able to bid for the job." & g_crlf_twice &
                                 "Display the client details for further information."}, Ui.Messages)
                   Assert.Null(Ui.Open_Form(Of EiFrmTemDecProBid)())
                   Assert.Equal("No", screen.DGV_Results_U.Rows(0).Cells("Submitted").Value)
                   screen.Close()
               End Sub)
        ' The refused job stays unsubmitted after the screen closes.
        Assert.Equal(False, Saved(database, "tdp_submitted", 401))
    End Sub

    <Fact>
    Public Sub The_job_and_client_details_open_from_the_screen()
        Dim database = Procurement_Database()
        Ui.Run(Sub()
                   Dim screen = Open_Procurement(database)
                   Select_Job(screen, 403)
                   ' Job details take the job from the selected row and leave its number in
                   ' JobNumber.
                   Click_Item(screen.LB_Options_Job_Details, 0)
                   Ui.Pump()
                   Assert.Equal(403, JobNumber)
                   Assert.Equal("Hotel and conference centre", Ui.Open_Form(Of EiFrmTemAnaJobInd)().lbljoo_desc.Text)
                   ' Client details use the selected job's client, Midlands Health Trust for job
                   ' 403, and leave its name in g_cli_name.
                   Click_Item(screen.LB_Options_Client_Details, 0)
                   Ui.Pump()
                   Assert.Equal("Midlands Health Trust", g_cli_name)
                   Assert.Equal("A public body working to fixed budgets.", Ui.Open_Form(Of EiFrmTemDspIndCli)().lblcli_profile.Text)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
