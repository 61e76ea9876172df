''' <summary>The labour decisions screen (EiFrmTemDecJobpLab): the idle labour pool and each job's own and subcontract labour.</summary>
Public Class LabourDecisionTests

    <Fact>
    Public Sub Labour_moves_are_netted_totalled_and_saved_on_close()
        Dim database = Decision_Input.Create_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Jobplab.PerformClick()
                   Dim lab = Ui.Open_Form(Of EiFrmTemDecJobpLab)()
                   Dim grid = lab.DGV_Results_Tdo
                   ' Moving to the grid validates the layoff of 2 from the pool of 12.
                   Decision_Input.Type_Into(lab.txttdg_ilpayoff, "2", grid)
                   ' Job 301: 5 from the pool and 2 back net to 3 from the pool; 3 new recruits.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 301, "tdo_ownlabti", "5")
                   ' Taking in 5 and sending back 2 on one job are netted; the saved row has 3 in
                   ' and 0 out.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 301, "tdo_ownlabto", "2")
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 301, "tdo_ownlabnew", "3")
                   ' Job 103: take on 4 and lay off 1 subcontractors net to 3 taken on.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 103, "tdo_sublabadd", "4")
                   ' Saved as 3 taken on and 0 released.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 103, "tdo_sublabrel", "1")
                   ' Picking another job's row leaves job 103's row before the labels are read.
                   Decision_Input.Go_To_Row(grid, "joo_jobnum", 302)

                   ' Pool of 12: 10 after laying off 2, 3 moved out to job 301, 7 at the end of the period.
                   Assert.Equal("10", lab.lbl_ilavail.Text)
                   Assert.Equal("-3", lab.lbl_iltran.Text)
                   Assert.Equal("7", lab.lbl_ilendper.Text)
                   lab.Close()
                   Assert.Empty(Ui.Messages)
               End Sub)
        ' Read once the screen has closed; the integer column comes back as a Long, hence 2L.
        Assert.Equal(2L, TestDatabase.Scalar(database, "select tdg_ilpayoff from teams_decisions_general where tem_num = 1 and tdg_per = 5"))
        ' Own labour allocated is 3 taken in + 3 recruits = 6, which is also the job's whole
        ' labour.
        Assert.Equal("3/3/0/6/6", TestDatabase.Scalar(database, "select tdo_ownlabti || '/' || tdo_ownlabnew || '/' || tdo_ownlabto || '/' || tdo_ownlaballoc || '/' || tdo_totlaballoc from teams_decisions_ongoing_jobs where tem_num = 1 and tdo_per = 5 and joo_jobnum = 301"))
        ' 49 equals the 46 men the overhead test finds on site at job 103 plus the 3 net
        ' subcontractors.
        Assert.Equal("3/0/21/49", TestDatabase.Scalar(database, "select tdo_sublabadd || '/' || tdo_sublabrel || '/' || tdo_sublaballoc || '/' || tdo_totlaballoc from teams_decisions_ongoing_jobs where tem_num = 1 and tdo_per = 5 and joo_jobnum = 103"))
    End Sub

    <Fact>
    Public Sub Layoffs_beyond_the_pool_are_undone_and_closing_is_refused_over_the_recruit_limit_or_below_an_empty_pool()
        Dim database = Decision_Input.Create_Database()
        Ui.Run(Sub()
                   Dim menu = Session.Open_Database(database)
                   menu.Mnu_Making_Decisions_Jobplab.PerformClick()
                   Dim lab = Ui.Open_Form(Of EiFrmTemDecJobpLab)()
                   Dim grid = lab.DGV_Results_Tdo
                   ' 13 is one more than the 12 in the pool, so validation puts the box back to 0.
                   Decision_Input.Type_Into(lab.txttdg_ilpayoff, "13", grid)
                   Assert.Equal({"You cannot lay off more men than are in the pool."}, Ui.Messages)
                   Assert.Equal("0", lab.txttdg_ilpayoff.Text)

                   ' At most 20 new recruits a period over all jobs.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 301, "tdo_ownlabnew", "15")
                   ' 15 + 6 = 21 new recruits, one over the limit.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 302, "tdo_ownlabnew", "6")
                   ' Cleared after the edits so that only what the close raises is compared.
                   Ui.Messages.Clear()
                   lab.Close()
                   Assert.Equal({"The number of new recruits you can take on this period cannot exceed 20 this period."}, Ui.Messages)

                   ' 13 taken from a pool of 12.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 302, "tdo_ownlabnew", "0")
                   ' The 15 recruits are now within the limit; 13 taken in from the pool leaves 12
                   ' - 0 - 13 = -1.
                   Decision_Input.Type_Into_Cell(grid, "joo_jobnum", 302, "tdo_ownlabti", "13")
                   Ui.Messages.Clear()
                   lab.Close()
                   Assert.Equal({"The Idle Labour Pool size at the end of the Period cannot be negative."}, Ui.Messages)
                   Assert.Equal("-1", lab.lbl_ilendper.Text)
                   ' The refused close leaves the screen open.
                   Assert.NotNull(Ui.Open_Form(Of EiFrmTemDecJobpLab)())
               End Sub)
        ' Each close was refused, so none of the recruits or transfers typed here reached period
        ' 5.
        Assert.Equal(0L, TestDatabase.Scalar(database, "select sum(tdo_ownlabnew + tdo_ownlabti) from teams_decisions_ongoing_jobs where tem_num = 1 and tdo_per = 5"))
    End Sub

End Class
