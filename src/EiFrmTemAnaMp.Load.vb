' Loads one team's performance history and turns it into the text of an analysis form. The team's
' rating rows are read from the database into m_dataset_db and bound to the results grid.
' Extract_Company_Performance_Summary then fills m_analysis_data, and the load handler reads two
' summary rows from it, one with ad_timeframe 1 and one with ad_timeframe 2. Their fields are
' copied into labels, and percentages are derived only where the denominator is non-zero. A client
' relationships table is then built from the client history and split across two grids by filter.
' Abs and Round come from the System.Math import.
Imports System.Math

Partial Public Class EiFrmTemAnaMp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads, and the order matters: the ratings fill must succeed before
    ''' anything is bound, the summaries must be extracted before their rows are selected, and the
    ''' client history must exist before the relationship table is built from it. If the fill fails,
    ''' the form closes and the handler exits early.
    ''' </summary>
    Private Sub EiFrmTemAnaMp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs before any binding source on this form is given a data source.
        Rebind_Grids_On_New_List(Me)
        Dim dt As DataTable
        Dim col As DataColumn

        Dim dr_summary_his As DataRow, dr_summary_eyo As DataRow, dr_bc_his As DataRow, dr_bc_eyo As DataRow

        Dim ad_row() As DataRow
        Dim sql As String
        Dim num_col As Single
        Dim denom As Single
        Dim int_denom As Integer

        Try
            ' Joins each rating row to its period on the base period, so every row also carries
            ' per_status and per_yearqtr, ordered by base period.
            sql = "select tpr.*, per.per_status, per.per_yearqtr from teams_performance_ratings as tpr, period as per where tpr.tem_num = ? and per.per_per = tpr.tpr_baseper order by tpr.tpr_baseper"
            Dim da_tpr As New OleDb.OleDbDataAdapter(sql, Connection)
            ' OleDb binds the ? placeholder by position, so "@tem_num" is only a label and the
            ' order in which parameters are added is what counts.
            da_tpr.SelectCommand.Parameters.AddWithValue("@tem_num", g_tem_num)
            ' Fill creates the "teams_performance_ratings" table in m_dataset_db if it does not
            ' exist and adds the fetched rows to it.
            da_tpr.Fill(m_dataset_db, "teams_performance_ratings")
        Catch ex As Exception
            ' The sql variable is reused to hold the error text, and the form then closes so that
            ' no later step runs against a table that was never filled.
            sql = "Failed filling of the datastore in EiFrmTemAnaMp/EiFrmTemAnaMp_Load due to :-" & g_crlf_twice & ex.Message
            MsgBox(sql)
            Me.Close()
            Exit Sub
        End Try

        ' The Sort on tpr_baseper repeats the ORDER BY in the query, so the grid stays in period
        ' order even after rows are added or edited.
        Bindingsource_Tpr.DataSource = m_dataset_db
        Bindingsource_Tpr.DataMember = "teams_performance_ratings"
        Bindingsource_Tpr.Sort = "tpr_baseper"

        ' Clears the selection so that no rating row looks chosen when the form opens.
        Dgv_Results_Pi.ClearSelection()

        lbl_keytask.Text = "The key to growing the business successfully is in improving its value." & _
                           g_crlf_twice & _
                           "This is achieved by winning plenty of new work, progressing jobs profitably," & _
                           "and keeping overhead costs under control." & _
                           g_crlf_twice & _
                           "The profits generated from jobs progressed are reduced by the overhead costs " & _
                           "to to give the company operating profit, which goes directly into the cash account, " & _
                           "increasing the value of the company." & _
                           g_crlf_twice & _
                           "The value of the company is reduced by paying dividends to shareholders, " & _
                           "but so long as the dividend payments are offset by higher operating profit, " & _
                           "the value of the business will continue to rise."

        ' Both calls write into m_analysis_data, passing True with 1 and False with 2. The two
        ' selects below expect to find rows with ad_timeframe 1 and 2, each with ad_sect 0 and
        ' ad_ohno 0.
        Extract_Company_Performance_Summary(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, g_tem_name, True, 1)
        Extract_Company_Performance_Summary(m_analysis_data, g_tem_num, TeamCpc, g_tem_eycomp, g_tem_name, False, 2)

        sql = "ad_timeframe = 1 and ad_sect = 0 and ad_ohno = 0"
        ad_row = m_analysis_data.Tables("companyperformancesummary").Select(sql)
        ' ad_row(0) raises an exception if the select finds nothing, so the extract calls above
        ' must always produce this row. The same holds for the timeframe 2 row just below.
        dr_summary_his = ad_row(0)

        sql = "ad_timeframe = 2 and ad_sect = 0 and ad_ohno = 0"
        ad_row = m_analysis_data.Tables("companyperformancesummary").Select(sql)
        dr_summary_eyo = ad_row(0)

        Bindingsource_Ovh1.DataSource = m_analysis_data
        Bindingsource_Ovh1.DataMember = "companyperformancesummary"

        ' The overhead grid shows only the timeframe 2 rows whose ad_ohno is 2 to 4, in ad_ohno
        ' order, while drawing on the same table as the summary rows.
        sql = "ad_timeframe = 2 and ad_sect = 0 and ad_ohno >=2 and ad_ohno <=4"
        Bindingsource_Ovh1.Filter = sql

        Bindingsource_Ovh1.Sort = "ad_ohno"

        ' m_npp is the number of periods after the history. For example, a last period of 12 with
        ' a history length of 8 gives 4. A value of 0 hides Pan_Sh at the end of this handler.
        m_npp = g_tem_last_per - g_lengthhist

        lbl_sheop.Text = "END OF PERIOD " & g_tem_last_per
        ' In VB, + binds tighter than &, so the sum is worked out before it is joined to the text.
        ' With a history length of 8 and a last period of 12, the label reads "PERIODS 9 TO 12".
        lbl_shpxtox.Text = "PERIODS " & g_lengthhist + 1 & " TO " & g_tem_last_per

        lbl_si_periods.Text = "THE SUMMARY INFORMATION COVERS PERIODS " & g_lengthhist + 1 & _
                              " TO " & g_tem_last_per

        ' The "###,##0" format groups thousands and always shows at least one digit. For example,
        ' 1234567.8 is shown as "1,234,568".
        lblhist_compvalue.Text = Format(dr_summary_his("ad_compvalue"), "###,##0")
        lbleyo_compvalue.Text = Format(dr_summary_eyo("ad_compvalue"), "###,##0")

        ' Abs strips the minus sign so that it is written only once. For example, -3.5 is shown as
        ' "(-3.5%)" in red and 2 as "(+2%)" in green. A value of exactly 0 shows "(no change)" and
        ' leaves the label in its designer colour.
        If dr_summary_eyo("ad_inccompvalue") < 0 Then
            lbleyo_inccompval.Text = "(-" & Abs(dr_summary_eyo("ad_inccompvalue")) & "%)"
            lbleyo_inccompval.ForeColor = Color.Red
        ElseIf dr_summary_eyo("ad_inccompvalue") > 0 Then
            lbleyo_inccompval.Text = "(+" & Abs(dr_summary_eyo("ad_inccompvalue")) & "%)"
            lbleyo_inccompval.ForeColor = Color.Green
        Else
            lbleyo_inccompval.Text = "(no change)"
        End If

        lblhist_shrprc.Text = Format(dr_summary_his("ad_shrprc"), "##0.00")
        lbleyo_shrprc.Text = Format(dr_summary_eyo("ad_shrprc"), "##0.00")

        If dr_summary_eyo("ad_incshrprc") < 0 Then
            lbleyo_incshrprc.Text = "(-" & Abs(dr_summary_eyo("ad_incshrprc")) & "%)"
            lbleyo_incshrprc.ForeColor = Color.Red
        ElseIf dr_summary_eyo("ad_incshrprc") > 0 Then
            lbleyo_incshrprc.Text = "(+" & Abs(dr_summary_eyo("ad_incshrprc")) & "%)"
            lbleyo_incshrprc.ForeColor = Color.Green
        Else
            lbleyo_incshrprc.Text = "(no change)"
        End If

        lblhist_fwdwrk.Text = Format(dr_summary_his("ad_fwdwrk"), "###,##0")
        lbleyo_fwdwrk.Text = Format(dr_summary_eyo("ad_fwdwrk"), "###,##0")

        lblhist_fwdmrg.Text = Format(dr_summary_his("ad_fwdmrg"), "###,##0")
        lbleyo_fwdmrg.Text = Format(dr_summary_eyo("ad_fwdmrg"), "###,##0")


        ' The denominator is forward work minus forward margin, so the margin is expressed against
        ' the cost part of the work. For example, work of 1000 with a margin of 100 gives 100 /
        ' 900 = 11.1%. A denominator of 0 leaves the label text unchanged.
        denom = dr_summary_eyo("ad_fwdwrk") - dr_summary_eyo("ad_fwdmrg")

        If denom <> 0 Then
            num_col = Round(dr_summary_eyo("ad_fwdmrg") / denom * 100, 1)
            lbl_fwdmrgperjobcost.Text = "(" & num_col & "% of job cost)"
        End If

        ' Values assigned without Format rely on implicit conversion of the column value to text,
        ' so they appear exactly as stored, with no grouping or fixed decimals.
        lblhist_mrkpreqshare.Text = dr_summary_his("ad_mrkpreqshare")
        lbleyo_mrkpreqshare.Text = dr_summary_eyo("ad_mrkpreqshare")


        lblhist_avgcapbse.Text = Format(dr_summary_his("ad_avgcapbse"), "###,##0")
        lblhist_capbseutilised.Text = dr_summary_his("ad_capbseutilised")

        lbleyo_avgcapbse.Text = Format(dr_summary_eyo("ad_avgcapbse"), "###,##0")
        lbleyo_capbseutilised.Text = dr_summary_eyo("ad_capbseutilised")

        lblhist_avgnumjobswon.Text = dr_summary_his("ad_avgnumjobswon")
        lbleyo_avgnumjobswon.Text = dr_summary_eyo("ad_avgnumjobswon")

        ' Jobs won as a percentage of jobs bid for. Round(x, 0) rounds a half to the nearest even
        ' number, so 1 won of 8 bid (12.5) shows 12, while 3 of 8 (37.5) shows 38. When no jobs
        ' were bid for, the label keeps its designer text.
        If dr_summary_his("ad_njbf") <> 0 Then
            num_col = Round(dr_summary_his("ad_njw") / dr_summary_his("ad_njbf") * 100, 0)
            lblhist_jbfwon.Text = num_col
        End If

        If dr_summary_eyo("ad_njbf") <> 0 Then
            num_col = Round(dr_summary_eyo("ad_njw") / dr_summary_eyo("ad_njbf") * 100, 0)
            lbleyo_jbfwon.Text = num_col
        End If

        lblhist_avgamtworkwon.Text = Format(dr_summary_his("ad_avgamtworkwon"), "###,##0")
        lbleyo_avgamtworkwon.Text = Format(dr_summary_eyo("ad_avgamtworkwon"), "###,##0")

        lblhist_avgmrginworkwon.Text = Format(dr_summary_his("ad_avgmrginworkwon"), "###,##0.0")
        lbleyo_avgmrginworkwon.Text = Format(dr_summary_eyo("ad_avgmrginworkwon"), "###,##0.0")


        lblhist_avgturnover.Text = Format(dr_summary_his("ad_avgturnover"), "###,##0")
        lbleyo_avgturnover.Text = Format(dr_summary_eyo("ad_avgturnover"), "###,##0")

        lblhist_avgamtjobprofit.Text = Format(dr_summary_his("ad_avgamtjobprofit"), "###,##0")
        lbleyo_avgamtjobprofit.Text = Format(dr_summary_eyo("ad_avgamtjobprofit"), "###,##0")

        lblhist_jobprofit.Text = dr_summary_his("ad_jobprofit")
        lbleyo_jobprofit.Text = dr_summary_eyo("ad_jobprofit")

        lbleyo_avgamtgp.Text = Format(dr_summary_eyo("ad_avgamtgp"), "###,##0")
        lbleyo_avgovhcost.Text = Format(dr_summary_eyo("ad_avgovhcost"), "###,##0")
        lbleyo_avgamtop.Text = Format(dr_summary_eyo("ad_avgamtop"), "###,##0")
        lbleyo_avgamtdivpaid.Text = Format(dr_summary_eyo("ad_avgamtdivpaid"), "###,##0")
        lbleyo_avgchgcompval.Text = Format(dr_summary_eyo("ad_avgchgcompval"), "###,##0")


        lbleyo_mrkpreqshareind.Text = dr_summary_eyo("ad_mrkpreqshareind")
        lbleyo_mrkpreqsharebc.Text = dr_summary_eyo("ad_mrkpreqsharebc")
        lbleyo_mrkpreqsharetra.Text = dr_summary_eyo("ad_mrkpreqsharetra")
        lbleyo_mrkpreqshareene.Text = dr_summary_eyo("ad_mrkpreqshareene")
        lbleyo_mrkpreqsharews.Text = dr_summary_eyo("ad_mrkpreqsharews")
        lbleyo_mrkpreqshareuk.Text = dr_summary_eyo("ad_mrkpreqshareuk")
        lbleyo_mrkpreqshareovr.Text = dr_summary_eyo("ad_mrkpreqshareovr")
        lbleyo_mrkpreqshareljobs.Text = dr_summary_eyo("ad_mrkpreqshareljobs")
        lbleyo_mrkpreqsharemjobs.Text = dr_summary_eyo("ad_mrkpreqsharemjobs")
        lbleyo_mrkpreqsharesjobs.Text = dr_summary_eyo("ad_mrkpreqsharesjobs")

        ' The three overhead cost shares are shown only when the total overhead cost is non-zero.
        ' Otherwise they keep their designer text.
        If dr_summary_eyo("ad_ohtotalcost") <> 0 Then
            lbleyo_bidcosttotovh.Text = dr_summary_eyo("ad_bidcosttotovh")
            lbleyo_ilpcosttotovh.Text = dr_summary_eyo("ad_ilpcosttotovh")
            lbleyo_ipmpcosttotovh.Text = dr_summary_eyo("ad_ipmpcosttotovh")
        End If

        lbleyo_njbf.Text = dr_summary_eyo("ad_njbf")
        ' The number of jobs identified gives context for the number bid for, which is shown just
        ' above.
        lbleyo_njo.Text = "(out of " & dr_summary_eyo("ad_njo") & " identified)"

        ' Everything down to the matching End If, including the job loss reasons, depends on at
        ' least one job having been bid for. With none, all of these labels stay as designed.
        If dr_summary_eyo("ad_njbf") <> 0 Then
            lbleyo_njw.Text = dr_summary_eyo("ad_njw")

            num_col = Round(dr_summary_eyo("ad_njw") / dr_summary_eyo("ad_njbf") * 100, 0)
            lbleyo_sr.Text = "(" & num_col & " % success rate)"

            ' Jobs won becomes the common denominator for the contract type and job size shares
            ' below. For example, 2 build-only jobs out of 5 won shows "(40 % build only)".
            int_denom = dr_summary_eyo("ad_njw")

            If int_denom <> 0 Then

                lbleyo_njwbo.Text = dr_summary_eyo("ad_njwbo")
                num_col = Round(dr_summary_eyo("ad_njwbo") / int_denom * 100, 0)
                lbleyo_perjwbo.Text = "(" & num_col & " % build only)"

                lbleyo_njwdb.Text = dr_summary_eyo("ad_njwdb")
                num_col = Round(dr_summary_eyo("ad_njwdb") / int_denom * 100, 0)
                lbleyo_perjwdb.Text = "(" & num_col & " % design & build)"

                lbleyo_njwl.Text = dr_summary_eyo("ad_njwl")
                num_col = Round(dr_summary_eyo("ad_njwl") / int_denom * 100, 0)
                lbleyo_perjwl.Text = "(" & num_col & " % large jobs)"

                lbleyo_njwm.Text = dr_summary_eyo("ad_njwm")
                num_col = Round(dr_summary_eyo("ad_njwm") / int_denom * 100, 0)
                lbleyo_perjwm.Text = "(" & num_col & " % medium jobs)"

                lbleyo_njws.Text = dr_summary_eyo("ad_njws")
                num_col = Round(dr_summary_eyo("ad_njws") / int_denom * 100, 0)
                lbleyo_perjws.Text = "(" & num_col & " % small jobs)"


                ' The experience weighting is shown only when design and build jobs were won. The
                ' BIM weighting is shown only when it is also non-zero.
                If dr_summary_eyo("ad_njwdb") <> 0 Then
                    lbleyo_avgconexpweight.Text = Format(dr_summary_eyo("ad_avgconexpweight"), "##0.0")

                    If dr_summary_eyo("ad_avgconbimweight") <> 0 Then
                        lbleyo_avgconbimweight.Text = Format(dr_summary_eyo("ad_avgconbimweight"), "##0.0")
                    End If
                End If

            End If


            lbleyo_njl.Text = dr_summary_eyo("ad_njl")
            ' Jobs lost becomes the denominator for each loss reason, so every reason is shown as
            ' a share of jobs lost. For example, 1 low-bid loss out of 4 lost gives "(25 %)". The
            ' whole group is skipped when no jobs were lost.
            int_denom = dr_summary_eyo("ad_njl")

            If int_denom <> 0 Then
                lbleyo_joblossnumjobs.Text = dr_summary_eyo("ad_joblossnumjobs")
                num_col = Round(dr_summary_eyo("ad_joblossnumjobs") / int_denom * 100, 0)
                lbleyo_perjoblossnumjobs.Text = "(" & num_col & " %)"

                lbleyo_joblossworkload.Text = dr_summary_eyo("ad_joblossworkload")
                num_col = Round(dr_summary_eyo("ad_joblossworkload") / int_denom * 100, 0)
                lbleyo_perjoblossworkload.Text = "(" & num_col & " %)"

                lbleyo_joblossconexp.Text = dr_summary_eyo("ad_joblossconexp")
                num_col = Round(dr_summary_eyo("ad_joblossconexp") / int_denom * 100, 0)
                lbleyo_perjoblossconexp.Text = "(" & num_col & " %)"

                lbleyo_joblossconbim.Text = dr_summary_eyo("ad_joblossconbim")
                num_col = Round(dr_summary_eyo("ad_joblossconbim") / int_denom * 100, 0)
                lbleyo_perjoblossconbim.Text = "(" & num_col & " %)"

                lbleyo_joblossclientreltb.Text = dr_summary_eyo("ad_joblossclientreltb")
                num_col = Round(dr_summary_eyo("ad_joblossclientreltb") / int_denom * 100, 0)
                lbleyo_perjoblossclientreltb.Text = "(" & num_col & " %)"

                lbleyo_joblossclientrelcr.Text = dr_summary_eyo("ad_joblossclientrelcr")
                num_col = Round(dr_summary_eyo("ad_joblossclientrelcr") / int_denom * 100, 0)
                lbleyo_perjoblossclientrelcr.Text = "(" & num_col & " %)"

                lbleyo_joblosslowbid.Text = dr_summary_eyo("ad_joblosslowbid")
                num_col = Round(dr_summary_eyo("ad_joblosslowbid") / int_denom * 100, 0)
                lbleyo_perjoblosslowbid.Text = "(" & num_col & " %)"

                lbleyo_joblosshighbid.Text = dr_summary_eyo("ad_joblosshighbid")
                num_col = Round(dr_summary_eyo("ad_joblosshighbid") / int_denom * 100, 0)
                lbleyo_perjoblosshighbid.Text = "(" & num_col & " %)"

            End If

        End If

        ' The job cost, project manager and resignation figures are shown only when the summary
        ' row has ongoing records to report on.
        If dr_summary_eyo("ad_numongoingrecs") <> 0 Then
            lbleyo_chgjobcstwe.Text = dr_summary_eyo("ad_chgjobcstwe")

            lbleyo_invredinjobcstbld.Text = dr_summary_eyo("ad_invredinjobcstbld")
            lbleyo_invredinjobcstrsk.Text = dr_summary_eyo("ad_invredinjobcstrsk")
            lbleyo_conredinbldcst.Text = dr_summary_eyo("ad_conredinbldcst")

            lbleyo_avgpmbasicweighting.Text = dr_summary_eyo("ad_avgpmbasicweighting")
            lbleyo_avgpmperwcadj.Text = dr_summary_eyo("ad_avgpmperwcadj")
            lbleyo_avgpmbonadj.Text = dr_summary_eyo("ad_avgpmbonadj")
            lbleyo_avgpmdsthodj.Text = dr_summary_eyo("ad_avgpmdsthoadj")
            lbleyo_avgpmtakingoveradj.Text = dr_summary_eyo("ad_avgpmtakingoveradj")
            lbleyo_avgpmadjweighting.Text = dr_summary_eyo("ad_avgpmadjweighting")

            lbleyo_numpmresduetohh.Text = dr_summary_eyo("ad_numpmresduetohh")
            lbleyo_numpmresduetodisaff.Text = dr_summary_eyo("ad_numpmresduetodisaff")

            lbleyo_pmnetbonusgain.Text = Format(dr_summary_eyo("ad_pmnetbonusgain"), "###,##0")

        End If

        lbleyo_njfearly.Text = dr_summary_eyo("ad_njfearly")
        lbleyo_njfontime.Text = dr_summary_eyo("ad_njfontime")
        lbleyo_njflate.Text = dr_summary_eyo("ad_njflate")

        ' The total of finished jobs is the sum of early, on-time and late. For example, 2 + 5 + 1
        ' = 8. The total is always shown, but the average completion ratio is shown only when the
        ' total is non-zero.
        int_denom = dr_summary_eyo("ad_njfearly") + dr_summary_eyo("ad_njfontime") + dr_summary_eyo("ad_njflate")

        lbleyo_njf.Text = int_denom

        If int_denom <> 0 Then
            lbleyo_avgcompratio.Text = dr_summary_eyo("ad_avgcompratio")
        End If



        ' VB's And evaluates both operands, and that is harmless here because both are plain
        ' column reads. The labour breakdown needs both ongoing records and non-zero actual
        ' labour.
        If dr_summary_eyo("ad_numongoingrecs") <> 0 And dr_summary_eyo("ad_actlab") <> 0 Then

            lbleyo_labusedwasown.Text = dr_summary_eyo("ad_labusedwasown")
            lbleyo_incjobcostnewrecruit.Text = dr_summary_eyo("ad_incjobcostnewrecruit")
            lbleyo_incjobcostownlabpayoff.Text = dr_summary_eyo("ad_incjobcostownlabpayoff")

            lbleyo_labusedwassub.Text = dr_summary_eyo("ad_labusedwassub")
            lbleyo_incjobcostsubprem.Text = dr_summary_eyo("ad_incjobcostsubprem")

            lbleyo_inefflab.Text = dr_summary_eyo("ad_inefflab")
            lbleyo_incjobcostinefflab.Text = dr_summary_eyo("ad_incjobcostinefflab")

        End If

        ' The risk and contingency figures need at least one job won. The two "% of contingency"
        ' texts are added only when the contingency in bids is non-zero.
        If dr_summary_eyo("ad_njw") <> 0 Then

            lbleyo_riskcontinbid.Text = Format(dr_summary_eyo("ad_riskcontinbid"), "###,###,##0")
            lbleyo_riskmeacont.Text = dr_summary_eyo("ad_riskmeacont")

            lbleyo_riskcost.Text = Format(dr_summary_eyo("ad_riskcost"), "###,###,##0")

            If dr_summary_eyo("ad_riskcontinbid") <> 0 Then
                lbleyo_riskcostofcont.Text = "(" & dr_summary_eyo("ad_riskcostofcont") & _
                                              " % of contingency)"
            End If

            lbleyo_riskcostfactorinv.Text = dr_summary_eyo("ad_riskcostfactorinv")
            lbleyo_riskcostfactorbim.Text = dr_summary_eyo("ad_riskcostfactorbim")
            lbleyo_riskcostfactorpm.Text = dr_summary_eyo("ad_riskcostfactorpm")
            lbleyo_riskcostfactorqhse.Text = dr_summary_eyo("ad_riskcostfactorqhse")

            lbleyo_riskredduetomitigation.Text = dr_summary_eyo("ad_riskredduetomitigation")
            lbleyo_adjriskcost.Text = Format(dr_summary_eyo("ad_adjriskcost"), "###,###,##0")


            If dr_summary_eyo("ad_riskcontinbid") <> 0 Then
                lbleyo_adjriskcostofcont.Text = "(" & dr_summary_eyo("ad_adjriskcostofcont") & _
                                               " % of contingency)"
            End If

        End If


        lbleyo_riskhitshigh.Text = dr_summary_eyo("ad_riskhighhit")
        lbleyo_riskhitsmedium.Text = dr_summary_eyo("ad_riskmediumhit")
        lbleyo_riskhitslow.Text = dr_summary_eyo("ad_risklowhit")


        ' The number of risk hits is totalled across the three levels, and each level is shown as
        ' a share of that total. For example, 2, 5 and 3 hits give 20 %, 50 % and 30 %. Rounded
        ' shares may not add up to exactly 100.
        int_denom = dr_summary_eyo("ad_riskhighhit") + dr_summary_eyo("ad_riskmediumhit") + dr_summary_eyo("ad_risklowhit")

        lbleyo_riskhitstotal.Text = int_denom

        If int_denom <> 0 Then

            num_col = Round(dr_summary_eyo("ad_riskhighhit") / int_denom * 100, 0)

            ' In the format "##0 \%", the backslash makes % a literal character. An unescaped %
            ' would multiply the value by 100 a second time.
            lbleyo_riskhitsperhigh.Text = Format(num_col, "##0 \%")

            num_col = Round(dr_summary_eyo("ad_riskmediumhit") / int_denom * 100, 0)

            lbleyo_riskhitspermedium.Text = Format(num_col, "##0 \%")

            num_col = Round(dr_summary_eyo("ad_risklowhit") / int_denom * 100, 0)

            lbleyo_riskhitsperlow.Text = Format(num_col, "##0 \%")

        End If

        ' Each client relationship grade is shown as a count from both summary rows, one beside
        ' the other.
        lblhist_numclientrelsepoor.Text = dr_summary_his("ad_numclientrelsepoor")
        lbleyo_numclientrelsepoor.Text = dr_summary_eyo("ad_numclientrelsepoor")

        lblhist_numclientrelsvpoor.Text = dr_summary_his("ad_numclientrelsvpoor")
        lbleyo_numclientrelsvpoor.Text = dr_summary_eyo("ad_numclientrelsvpoor")

        lblhist_numclientrelspoor.Text = dr_summary_his("ad_numclientrelspoor")
        lbleyo_numclientrelspoor.Text = dr_summary_eyo("ad_numclientrelspoor")

        lblhist_numclientrelssat.Text = dr_summary_his("ad_numclientrelssat")
        lbleyo_numclientrelssat.Text = dr_summary_eyo("ad_numclientrelssat")

        lblhist_numclientrelsfgood.Text = dr_summary_his("ad_numclientrelsfgood")
        lbleyo_numclientrelsfgood.Text = dr_summary_eyo("ad_numclientrelsfgood")


        lblhist_numclientrelsvgood.Text = dr_summary_his("ad_numclientrelsvgood")
        lbleyo_numclientrelsvgood.Text = dr_summary_eyo("ad_numclientrelsvgood")

        lblhist_numclientrelsgood.Text = dr_summary_his("ad_numclientrelsgood")
        lbleyo_numclientrelsgood.Text = dr_summary_eyo("ad_numclientrelsgood")

        lblhist_numclientrelsegood.Text = dr_summary_his("ad_numclientrelsegood")
        lbleyo_numclientrelsegood.Text = dr_summary_eyo("ad_numclientrelsegood")

        lblhist_numclientrelsexc.Text = dr_summary_his("ad_numclientrelsexc")
        lbleyo_numclientrelsexc.Text = dr_summary_eyo("ad_numclientrelsexc")

        lblhist_numclientrelsperf.Text = dr_summary_his("ad_numclientrelsperf")
        lbleyo_numclientrelsperf.Text = dr_summary_eyo("ad_numclientrelsperf")

        ' Fills the "clienthistory" table in m_analysis_data, which the two selects below read to
        ' find the clients to list.
        Extract_Client_History(m_analysis_data, g_tem_num, "ALL", g_client_relationship_factor, g_client_relationship_desc)

        'Client rel table
        '================
        dt = m_analysis_data.Tables.Add("clientrelationships")
        ' Tables.Add raises an exception if "clientrelationships" already exists in
        ' m_analysis_data, so this table is built only once per dataset.
        col = dt.Columns.Add("cr_type", GetType(Int32))
        col.DefaultValue = 0

        col = dt.Columns.Add("cli_name", GetType(String))
        col.DefaultValue = ""

        col = dt.Columns.Add("cr_reldesc", GetType(String))
        col.DefaultValue = ""

        sql = "cli_relid >= 1 and cli_relid <= 3"
        ' Clients with a relationship id from 1 to 3 are copied in as type 1, sorted by
        ' relationship id and then by name, so the grid shows them in that order.
        ad_row = m_analysis_data.Tables("clienthistory").Select(sql, "cli_relid, cli_name asc")

        ' When no client matches, the grid is hidden and its status label stays visible. When
        ' clients are found, the grid is bound and the status label is hidden.
        If ad_row.Count = 0 Then
            ClientRelsGridOne.Visible = False
        Else
            ' The two row variables are reused here: one walks the client history rows and the
            ' other holds each new relationship row. Only the name and the relationship
            ' description are copied.
            For Each dr_bc_his In ad_row

                dr_bc_eyo = dt.NewRow()

                dr_bc_eyo("cr_type") = 1
                dr_bc_eyo("cli_name") = dr_bc_his("cli_name")
                dr_bc_eyo("cr_reldesc") = dr_bc_his("cli_reldesc")

                dt.Rows.Add(dr_bc_eyo)

            Next


            ' Both client grids share the one "clientrelationships" table and are told apart only
            ' by their cr_type filter.
            sql = "cr_type = 1"
            BindingSource_Cr1.DataSource = m_analysis_data
            BindingSource_Cr1.DataMember = "clientrelationships"
            BindingSource_Cr1.Filter = sql
            lbl_client_cr_status_1.Visible = False

        End If

        ' Ids of 5 and above go to the second grid as type 2. A relationship id of 4 matches
        ' neither select and so appears in neither grid.
        sql = "cli_relid >= 5"
        ad_row = m_analysis_data.Tables("clienthistory").Select(sql, "cli_relid, cli_name asc")

        If ad_row.Count = 0 Then
            ClientRelsGridTwo.Visible = False
        Else
            For Each dr_bc_his In ad_row

                dr_bc_eyo = dt.NewRow()

                dr_bc_eyo("cr_type") = 2
                dr_bc_eyo("cli_name") = dr_bc_his("cli_name")
                dr_bc_eyo("cr_reldesc") = dr_bc_his("cli_reldesc")

                dt.Rows.Add(dr_bc_eyo)

            Next


            sql = "cr_type = 2"
            BindingSource_Cr2.DataSource = m_analysis_data
            BindingSource_Cr2.DataMember = "clientrelationships"
            BindingSource_Cr2.Filter = sql

            lbl_client_cr_status_2.Visible = False

        End If

        'dgv headers
        Dgv_Results_Pi.Columns("tpr_baseper").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter


        ' Columns are looked up by their grid column names, such as "cr1_cli_name", so a renamed
        ' grid column breaks these lines.
        Dgv_Results_Pi.Columns("tpr_turnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_gpturnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_opturnover").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Dgv_Results_Pi.Columns("tpr_compvalue").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_capitalemployed").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_contcomprate").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Dgv_Results_Pi.Columns("tpr_fwdwrk").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_fwdmrg").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_shrprc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_clientsatisfaction").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Dgv_Results_Pi.Columns("tpr_totalrating").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight


        Dgv_Results_Ovh1.Columns("ad_ohdesc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Dgv_Results_Ovh1.Columns("ad_ohreqstaffalloc").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Dgv_Results_Ovh1.Columns("ad_ohnetstaffingaffect").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ClientRelsGridOne.Columns("cr1_cli_name").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        ClientRelsGridTwo.Columns("cr2_cli_name").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        ' When there are no periods after the history, m_npp is 0 and the panel is hidden.
        If m_npp = 0 Then
            Pan_Sh.Visible = False
        End If

        ' Calls the click handler directly with lbl_choice_kpi as the sender, so the form opens on
        ' the view that this label selects.
        lbl_choice_Click(lbl_choice_kpi, System.EventArgs.Empty)

    End Sub
End Class
