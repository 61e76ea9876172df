' Fills a DataRow with fixed starting values picked by a table name, so the row holds no DBNull in
' the listed columns before other code writes to it. The caller passes a name and a row whose
' table has the columns for that name. The matching branch writes a literal into each column
' through the row's string indexer. Most text columns become "", numbers 0 and flags False, and a
' few branches seed other values instead. A name with no branch leaves the row untouched.
Option Strict Off
Option Explicit On

Partial Module EiModSubsShared
    ''' <summary>
    ''' p1 must equal a Case label exactly. String Select Case uses the Option Compare setting,
    ''' which is Binary unless the project or file sets Text, so under Binary "Teams" or "teams "
    ''' would match nothing. The sub only writes through p2 and never points it at another row, so
    ''' the changes land on the row object the caller passed. Each `p2!name = value` is `p2("name")
    ''' = value`: DataRow.Item throws ArgumentException if the row's table has no such column.
    ''' Columns already set by that branch stay set.
    ''' </summary>
    Public Sub Initialise_Data_Row(ByVal p1 As String, ByRef p2 As DataRow)


        ' Only the first Case whose label equals p1 runs. There is no Case Else, so an unknown
        ' name, "" or Nothing runs no branch and returns with the row unchanged; VB string
        ' comparison treats Nothing as "". The caller gets no sign that nothing was written.
        Select Case p1
            Case "images"
                ' Literals go through the column's DataType conversion when stored, so every
                ' column given "" in any branch needs a type that accepts an empty string. Storing
                ' "" in an Int32 or DateTime column raises an exception at that assignment.
                p2!img_id = ""
            ' Every column here is text and gets "" rather than DBNull, so later code can read it
            ' with CStr. CStr on DBNull.Value throws InvalidCastException.
            Case "feedback"
                p2!fe_id = ""
                p2!fe_group = ""
                p2!fe_heading = ""
                p2!fe_desc = ""
                p2!fe_tutorialref = ""

            ' cou_id and img_id are also written by the clients, job_descriptions, jobs_on_offer
            ' and world_events branches. A new country row starts with cou_id "", while new client
            ' and job description rows start with "UK".
            Case "countrys"
                p2!cou_id = ""
                p2!img_id = ""
                p2!cou_name = ""
                p2!cou_profile = ""
                ' The in-use flag and job counter start at False and 0, so a new country counts as
                ' unused with no jobs until other code changes them.
                p2!cou_beingused = False
                p2!cou_numjobs = 0
                p2!cou_subcost = 0
            ' Clients are keyed here by cli_name, which starts empty. Two rows set up this way and
            ' added unchanged would share the name "".
            Case "clients"
                p2!cli_name = ""
                ' Unlike most text columns in this sub, cou_id is seeded with the non-empty value
                ' "UK". A new client therefore already names a country id.
                p2!cou_id = "UK"
                p2!cli_profile = ""
                p2!cli_prioritylevel = 0
                p2!cli_maxjobs = 0
                p2!cli_startpertouse = 0
                p2!cli_endpertouse = 0
                ' Both Boolean settings start False, and every percentage, limit and bonus figure
                ' in this branch starts at 0.
                p2!cli_bimmodeltobeused = False
                p2!cli_procrelimportant = False
                p2!cli_procrelper = 0
                p2!cli_procreldesc = ""
                p2!cli_jobret = 0
                p2!cli_jobpen = 0
                p2!cli_jobbonus = 0
                p2!cli_beingused = False
                p2!cli_numjobs = 0
                p2!cli_status = ""
                p2!cli_statusdesc = ""
            ' inv_num and invh_per both start at 0. Each history row set up here carries the same
            ' pair until the caller assigns real ones, and a table keyed on them would reject the
            ' second such row with a ConstraintException.
            Case "investment_history"
                p2!inv_num = 0
                p2!invh_per = 0
                p2!invh_return = 0
                p2!invh_comment = ""
                p2!invh_amtinvested = 0
                p2!invh_retvalue = 0

            ' This branch seeds four columns with non-neutral values (cou_id, jdd_sect, jdd_size,
            ' cli_name), more than any other branch.
            Case "job_descriptions"
                p2!jdd_num = 0
                ' Seeded with "UK", the same value a new client row gets in the clients branch
                ' above.
                p2!cou_id = "UK"
                p2!jdd_desc = ""
                ' jdd_sect starts at 1, while the sector columns joo_sect, tds_sect, tii_sect and
                ' tsi_sect in other branches start at 0.
                p2!jdd_sect = 1
                ' jdd_size gets "L". The matching jobs_on_offer column joo_size starts as "".
                p2!jdd_size = "L"
                ' cli_name gets a placeholder text rather than "". A comparison of a new job
                ' description's cli_name with a new jobs_on_offer row's cli_name, which is "",
                ' finds them different.
                p2!cli_name = "*** No Client ***"
                p2!jdd_loc = ""
                ' All four status flags start False, so a new description counts as neither valid
                ' nor active nor used until set.
                p2!jdd_validfordb = False
                p2!jdd_validforbim = False
                p2!jdd_active = False
                p2!jdd_used = False

            ' Codes are cleared together with their description and id columns (joo_size,
            ' joo_sizedesc, joo_sizeid; joo_sect, joo_sectdesc; joo_perstatus, joo_peryearqtr). A
            ' new row never pairs a leftover code with a fresh description.
            Case "jobs_on_offer"
                ' joo_jobnum is the job number column that the bid, period detail, risk and many
                ' teams_* branches below also set to 0.
                p2!joo_jobnum = 0
                p2!joo_per = 0
                p2!joo_perstatus = ""
                p2!joo_peryearqtr = ""
                p2!cou_id = ""
                p2!joo_type = ""
                p2!joo_bimmodelused = False
                p2!joo_typedesc = ""
                p2!joo_size = ""
                p2!joo_sizedesc = ""
                p2!joo_sizeid = 0
                p2!joo_approxval = 0
                p2!joo_dur = 0
                p2!joo_desc = ""
                p2!joo_loc = ""
                p2!joo_sect = 0
                p2!joo_sectdesc = ""
                p2!cli_name = ""
                p2!joo_numrisks = 0
                p2!joo_numrevs = 0
                p2!joo_estlabman = 0
                p2!joo_estdesfee = 0
                p2!joo_estdescost = 0
                p2!joo_estbldcost = 0
                p2!joo_estsitecost = 0
                p2!joo_estbasecost = 0
                ' The two ratio columns start at 0 like the cost estimates they sit beside.
                p2!joo_estbldcostratio = 0
                p2!joo_estsitecostratio = 0
                p2!joo_senseprjmanallow = 0
                p2!joo_senseriskcont = 0
                p2!joo_senseoncost = 0
                p2!joo_sensebidcost = 0
                p2!joo_numknocompbids = 0
                p2!joo_numunkcompbids = 0
                p2!joo_compbidcompetcomp = 0
                p2!joo_compbidcompetmarkup = 0
                p2!joo_compbidcompetbid = 0
                p2!joo_compbidclirel = 0
                p2!joo_numpotbiddersly = 0
                p2!joo_jobdesused = False
                p2!joo_allocated = False

            ' Keyed by joo_jobnum and cd_num. joob_knownbidder and joob_mostcompetitive start
            ' False, so no bid counts as known or most competitive until set.
            Case "jobs_on_offer_company_bids"
                p2!joo_jobnum = 0
                p2!cd_num = 0
                p2!joob_per = 0
                p2!joob_chanceofbidding = 0
                p2!joob_knownbidder = False
                p2!joob_markup = 0
                p2!joob_bid = 0
                p2!joob_mostcompetitive = False

            ' Period detail rows take the same 0 for joo_jobnum and joop_per, so the caller must
            ' set both to tell one job's periods apart.
            Case "jobs_on_offer_period_details"
                p2!joo_jobnum = 0
                p2!joop_per = 0
                p2!joop_estbldcost = 0
                p2!joop_estsitecost = 0
                p2!joop_estlabman = 0
                p2!joop_planpercomp = 0

            ' The likelihood code, its description and its numeric id start as "", "" and 0
            ' together. joor_riskstrikes starts False with joor_riskper 0, so a new risk has not
            ' struck in any period.
            Case "jobs_on_offer_risks"
                p2!joo_jobnum = 0
                p2!joor_num = 0
                p2!rsk_num = 0
                p2!rska_num = 0
                p2!joor_desc = ""
                p2!joor_likelihood = ""
                p2!joor_likelihooddesc = ""
                p2!joor_likelihoodid = 0
                p2!joor_impactcost = 0
                p2!joor_jobdelay = 0
                p2!joor_jobdelaydesc = ""
                p2!joor_bimredcost = False
                p2!joor_bimredlevel = 0
                p2!joor_riskstrikes = False
                p2!joor_riskper = 0

            ' nh_per and nh_num both start at 0, and img_id starts "", as in the images branch.
            Case "news_headlines"
                p2!nh_per = 0
                p2!nh_num = 0
                p2!img_id = ""
                p2!nh_cat = ""
                p2!nh_desc = ""
                p2!nh_detail = ""

            ' Company settings: text ids, folders and the e-mail column start "". Every historical
            ' figure starts at 0, and both option flags start False.
            Case "parameter"
                p2!par_compid = ""
                p2!par_compdesc = ""
                p2!par_compstat = 0
                p2!par_ntc = 0
                p2!par_ctly = 0
                p2!par_lc = 0
                p2!par_cpc = 0
                p2!par_emailaddr = ""
                p2!par_histturnover = 0
                p2!par_histgp = 0
                p2!par_histohcost = 0
                p2!par_histop = 0
                p2!par_histcash = 0
                p2!par_histcompvalue = 0
                p2!par_histfwdwrk = 0
                p2!par_histfwdmrg = 0
                p2!par_histshrprc = 0
                p2!par_histclientsatisfaction = 0
                p2!par_histbenchmrkstaff = 0
                p2!par_histbenchhostaff = 0
                p2!par_histbenchqhsestaff = 0
                p2!par_histbenchmeastaff = 0
                p2!par_histbenchohturnlvl = 0
                p2!par_teamdatafolder = ""
                p2!par_removevalrpt = False
                p2!par_autoemaildec = False
                p2!par_rptexportfolder = ""

            ' The return date and time columns get "" like the other text columns here, so their
            ' table must give them a type that can store an empty string.
            Case "period"
                p2!per_per = 0
                p2!per_status = ""
                p2!per_yearqtr = ""
                p2!per_startperdesc = ""
                p2!per_endperdesc = ""
                p2!per_decsubreq = False
                p2!per_decreturndate = ""
                p2!per_decreturntime = ""
                p2!per_emailexpaddinfostart = ""
                p2!per_emailexpaddinfoend = ""

            ' Team rows start with every cumulative, valuation and share figure at 0, both flags
            ' False, and all text including the three status columns empty.
            Case "teams"
                p2!tem_num = 0
                p2!tem_trialonly = False
                p2!tem_password = ""
                p2!tem_name = ""
                p2!tem_loc = ""
                p2!tem_sponsor = ""
                p2!tem_group = ""
                p2!tem_contactname = ""
                p2!tem_contactadd = ""
                p2!tem_contactteleno = ""
                p2!tem_emailaddr = ""
                p2!tem_cpc = 0
                p2!tem_eycomp = False
                p2!tem_inlateryears = False
                p2!tem_forecastconfid = ""
                p2!tem_mrkcompnumstaff = 0
                p2!tem_estcompnumstaff = 0
                p2!tem_hocompnumstaff = 0
                p2!tem_qhsecompnumstaff = 0
                p2!tem_meacompnumstaff = 0
                p2!tem_noidllab = 0
                p2!tem_cumulturnover = 0
                p2!tem_cumulgp = 0
                p2!tem_cumuloh = 0
                p2!tem_cumulop = 0
                p2!tem_fwdwrk = 0
                p2!tem_fwdmrg = 0
                p2!tem_clientsatisfaction = 0
                p2!tem_cashaccbal = 0
                p2!tem_capbseval = 0
                p2!tem_investval = 0
                p2!tem_compvalue = 0
                p2!tem_gr = 0
                p2!tem_shrprc = 0
                p2!tem_shrexplevel = 0
                p2!tem_numshares = 0
                p2!tem_equity = 0
                p2!tem_prjmanexplevel = 0
                p2!tem_status1 = ""
                p2!tem_status2 = ""
                p2!tem_status3 = ""

            ' Member rows hold tem_num and tmb_id as numbers and every descriptive column,
            ' including tmb_playedbefore, as text.
            Case "teams_members"
                p2!tem_num = 0
                p2!tmb_id = 0
                p2!tmb_name = ""
                p2!tmb_job_title = ""
                p2!tmb_profinst = ""
                p2!tmb_grademember = ""
                p2!tmb_playedbefore = ""

            ' The tdg_init columns and the limit columns (tdg_maxinccapbse, tdg_overdraftlimit,
            ' tdg_newrecruitlimit and others) all start at 0.
            Case "teams_decisions_general"
                p2!tem_num = 0
                p2!tdg_per = 0
                p2!tdg_initcashaccbal = 0
                p2!tdg_initcapbseval = 0
                p2!tdg_initinvest = 0
                p2!tdg_initcompvalue = 0
                p2!tdg_initequity = 0
                p2!tdg_initfwdwrk = 0
                p2!tdg_initfwdmrg = 0
                p2!tdg_initnumongoingjobs = 0
                p2!tdg_divpaid = 0
                p2!tdg_inccapbse = 0
                p2!tdg_redcapbse = 0
                p2!tdg_noidllab = 0
                p2!tdg_ilpayoff = 0
                p2!tdg_maxinccapbse = 0
                p2!tdg_capbseliq = 0
                p2!tdg_maxnuminvest = 0
                p2!tdg_maxincinvest = 0
                p2!tdg_overdraftlimit = 0
                p2!tdg_maxfwdwrkcbmult = 0
                p2!tdg_maxnumongoingjobs = 0
                p2!tdg_newrecruitlimit = 0

            Case "teams_decisions_idle_project_manager_pool"
                p2!tem_num = 0
                p2!tdip_per = 0
                p2!prd_num = 0
                ' tdip_start is the only column in this sub seeded True. Every other Boolean
                ' starts False, including tdip_newthisperiod two lines below.
                p2!tdip_start = True
                p2!tdip_prdname = ""
                p2!tdip_prdcountry = ""
                p2!tdip_newthisperiod = False

            ' Decision rows for investments carry the name and description text alongside the four
            ' value columns, all cleared.
            Case "teams_decisions_investments"
                p2!tem_num = 0
                p2!tdi_per = 0
                p2!inv_num = 0
                p2!tdi_name = ""
                p2!tdi_desc = ""
                p2!tdi_initialvalue = 0
                p2!tdi_incinvest = 0
                p2!tdi_redinvest = 0
                p2!tdi_reqvalue = 0

            ' The current and required project manager triples (number, name, country) are cleared
            ' together. tdo_totplanlab is given "" while every other labour column here gets 0.
            Case "teams_decisions_ongoing_jobs"
                p2!tem_num = 0
                p2!joo_jobnum = 0
                p2!tdo_per = 0
                p2!tdo_country = ""
                p2!tdo_sectdesc = ""
                p2!tdo_plandur = 0
                p2!tdo_remainingstatus = ""
                p2!tdo_progressstatus = ""
                p2!tdo_curper = 0
                p2!tdo_curpertext = ""
                p2!tdo_curprdnum = 0
                p2!tdo_curprdname = ""
                p2!tdo_curprdcountry = ""
                p2!tdo_reqprdnum = 0
                p2!tdo_reqprdname = ""
                p2!tdo_reqprdcountry = ""
                p2!tdo_newthisperiod = False
                p2!tdo_prjmanbonus = 0
                p2!tdo_totplanlab = ""
                p2!tdo_ownlabstart = 0
                p2!tdo_sublabstart = 0
                p2!tdo_totlabstart = 0
                p2!tdo_ownlabti = 0
                p2!tdo_ownlabnew = 0
                p2!tdo_ownlabto = 0
                p2!tdo_ownlabpay = 0
                p2!tdo_sublabadd = 0
                p2!tdo_sublabrel = 0
                p2!tdo_ownlaballoc = 0
                p2!tdo_sublaballoc = 0
                p2!tdo_totlaballoc = 0

            ' Current, required and agency staff counts start at 0 together with the per-period
            ' limits tdoh_ohcompaddnumempper and tdoh_ohmaxsecchg.
            Case "teams_decisions_overheads"
                p2!tem_num = 0
                p2!tdoh_per = 0
                p2!tdoh_ohno = 0
                p2!tdoh_desc = ""
                p2!tdoh_curcompnumstaff = 0
                p2!tdoh_reqcompnumstaff = 0
                p2!tdoh_reqagennumstaff = 0
                p2!tdoh_ohcompaddnumempper = 0
                p2!tdoh_ohmaxsecchg = 0

            ' Reuses joo_type and joo_sect from jobs_on_offer. tdp_submitted starts False, and the
            ' bid parts (risk on-cost, project management on-cost, on-cost, markup, bid) all start
            ' at 0.
            Case "teams_decisions_procurement"
                p2!tem_num = 0
                p2!tdp_per = 0
                p2!joo_jobnum = 0
                p2!joo_type = ""
                p2!joo_sect = 0
                p2!tdp_submitted = False
                p2!cod_num = 0
                p2!tdp_reqcodname = ""
                p2!tdp_oncostrisk = 0
                p2!tdp_oncostprjman = 0
                p2!tdp_oncost = 0
                p2!tdp_markup = 0
                p2!tdp_bid = 0

            ' Only keys and the contingency figure, all 0. The row is keyed by team, period, job
            ' and risk number.
            Case "teams_decisions_risks"
                p2!tem_num = 0
                p2!tdr_per = 0
                p2!joo_jobnum = 0
                p2!joor_num = 0
                p2!tdr_contingency = 0

            ' Each current/required pair (split, country preference, job size preference) starts
            ' equal, either 0 or "".
            Case "teams_decisions_sectors"
                p2!tem_num = 0
                p2!tds_per = 0
                p2!tds_sect = 0
                p2!tds_desc = ""
                p2!tds_curmaohsplit = 0
                p2!tds_reqmaohsplit = 0
                p2!tds_curcountrypreference = ""
                p2!tds_reqcountrypreference = ""
                p2!tds_curjobsizepreference = ""
                p2!tds_reqjobsizepreference = ""

            ' Holds only the two key columns, team and project manager number, both 0.
            Case "teams_idle_project_manager_pool"
                p2!tem_num = 0
                p2!prd_num = 0

            ' Rates, limits, costs and counts start at 0 and descriptive columns at "". The three
            ' tii_inv...red columns are filled as text, not numbers.
            Case "teams_industry_information"
                p2!tem_num = 0
                p2!tii_level = 0
                p2!tii_sect = 0
                p2!tii_ohno = 0
                p2!tii_capbsedeprate = 0
                p2!tii_maxinccapbse = 0
                p2!tii_capbseliq = 0
                p2!tii_bustpaidback = ""
                p2!tii_maxnuminvest = 0
                p2!tii_invmaxinc = 0
                p2!tii_invminobtainben = 0
                p2!tii_invbldcostred = ""
                p2!tii_invrskcostred = ""
                p2!tii_invjobdelayred = ""
                p2!tii_overdraftlimit = 0
                p2!tii_overdraftratetiersplit = 0
                p2!tii_capalw = 0
                p2!tii_eprcost = 0
                p2!tii_bankoverdraftrate = 0
                p2!tii_bankcreditrate = 0
                p2!tii_corptaxrate = 0
                p2!tii_maxfwdwrkcbmult = 0
                p2!tii_maxnumongoingjobs = 0
                p2!tii_newrecruitlimit = 0
                p2!tii_maxnumongoingjobs = 0
                p2!tii_costinefflabonsite = 0
                p2!tii_costidlelabpool = 0
                p2!tii_ownlabtrainingcost = 0
                p2!tii_lpo = 0
                p2!tii_proccost = 0
                p2!tii_lvlrskdesc = ""
                p2!tii_lvlrskchanceoccurring = ""
                p2!tii_secdesc = ""
                p2!tii_secmaxefflaboverman = 0
                p2!tii_ohdesc = ""
                p2!tii_ohcompsalary = 0
                p2!tii_ohagensalary = 0
                p2!tii_ohcomprecruittraincost = 0
                p2!tii_ohcomppayoffcost = 0
                p2!tii_ohcompreloccost = 0
                p2!tii_ohcompaddnumempper = 0
                p2!tii_ohmaxsecchg = 0


            ' Investment rows start not bust (ti_goesbust False), with the initial, changed,
            ' required, return and final values all 0.
            Case "teams_investments"
                p2!tem_num = 0
                p2!ti_per = 0
                p2!inv_num = 0
                p2!ti_initialvalue = 0
                p2!ti_incinvest = 0
                p2!ti_redinvest = 0
                p2!ti_reqvalue = 0
                p2!ti_goesbust = False
                p2!ti_bustvalue = 0
                p2!ti_return = 0
                p2!ti_retvalue = 0
                p2!ti_finalvalue = 0
                p2!ti_redinbuildcost = 0
                p2!ti_redinriskcost = 0
                p2!ti_redinjobdelay = 0

            ' tji_procsubmitted and tji_procsuccessful start False. The status, loss reason and
            ' comment texts start "", and cod_num and prd_num start at 0 like their use in the
            ' procurement and ongoing job branches.
            Case "teams_jobs_identified"
                p2!tem_num = 0
                p2!joo_jobnum = 0
                p2!tji_per = 0
                p2!tji_status = ""
                p2!tji_statusdesc = ""
                p2!tji_procstageflag = 0
                p2!tji_procstagedesc = ""
                p2!tji_procsubmitted = False
                p2!tji_procsuccessful = False
                p2!tji_reasonforjobloss = ""
                p2!tji_reasonforjoblossdesc = ""
                p2!tji_proccomment = ""
                p2!tji_oncost = 0
                p2!tji_markup = 0
                p2!tji_bid = 0
                p2!tji_clirelwhenbidding = ""
                p2!tji_cumulwrkloadafterproc = 0
                p2!tji_valratio = 0
                p2!prd_num = 0
                p2!cod_num = 0
                p2!tji_codname = ""
                p2!tji_exprat = 0
                p2!tji_bimrat = 0
                p2!tji_perfin = 0
                p2!tji_compstatus = ""

            ' tmcr_type and tmcr_id are numeric and start at 0; category, subcategory, nature and
            ' tutorial id are text and start "".
            Case "teams_management_consultant_report"
                p2!tem_num = 0
                p2!tmcr_per = 0
                p2!tmcr_type = 0
                p2!joo_jobnum = 0
                p2!tmcr_id = 0
                p2!tmcr_cat = ""
                p2!cou_id = ""
                p2!tmcr_desc = ""
                p2!tmcr_tutorialid = ""
                p2!tmcr_nature = ""
                p2!tmcr_subcat = ""

            Case "teams_members"
                p2!tem_num = 0
                p2!tmb_id = 0
                p2!tmb_name = ""
                p2!tmb_job_title = ""
                p2!tmb_profinst = ""
                p2!tmb_grademember = ""
                p2!tmb_playedbefore = ""

            ' The largest branch: toj_prjmantakenover starts False and toj_compsched starts "".
            ' Every labour, delay, project manager, cost, value, completion and cumulative column
            ' starts at 0.
            Case "teams_ongoing_jobs"
                p2!tem_num = 0
                p2!joo_jobnum = 0
                p2!toj_per = 0
                p2!toj_proccomplete = False
                p2!toj_cliret = 0
                p2!toj_clipen = 0
                p2!toj_clibonus = 0
                p2!toj_planlabman = 0
                p2!toj_ownlabstart = 0
                p2!toj_sublabstart = 0
                p2!toj_totlabstart = 0
                p2!toj_ownlabti = 0
                p2!toj_ownlabnew = 0
                p2!toj_ownlabto = 0
                p2!toj_ownlabpay = 0
                p2!toj_sublabadd = 0
                p2!toj_sublabrel = 0
                p2!toj_ownlaballoc = 0
                p2!toj_sublaballoc = 0
                p2!toj_totlaballoc = 0
                p2!toj_jobdelay = 0
                p2!toj_jobdelayaff = 0
                p2!toj_adjjobdelay = 0
                p2!toj_inefflabdelay = 0
                p2!toj_inefflabovermanning = 0
                p2!toj_inefflab = 0
                p2!toj_efflab = 0
                p2!prd_num = 0
                p2!toj_prdname = ""
                p2!toj_prjmantakenover = False
                p2!toj_prjmansal = 0
                p2!toj_prjmanreloc = 0
                p2!toj_prjmanrc = 0
                p2!toj_prjmanpc = 0
                p2!toj_prjmanpaidoff = 0
                p2!toj_prjmanpaygrudgeper = 0
                p2!toj_prjmanbonus = 0
                p2!toj_prjmanbonuscost = 0
                p2!toj_prjmanbasicweighting = 0
                p2!toj_prjmanweightingaff = 0
                p2!toj_prjmanadjweighting = 0
                p2!toj_prjmanresflag = 0
                p2!toj_prjmanresdisgrudgeper = 0
                p2!toj_descost = 0
                p2!toj_expbldcost = 0
                p2!toj_expbldcostaff = 0
                p2!toj_actbldcost = 0
                p2!toj_sitecostlab = 0
                p2!toj_minsitecostadj = 0
                p2!toj_expsitecost = 0
                p2!toj_expsitecostaff = 0
                p2!toj_actsitecost = 0
                p2!toj_riskcost = 0
                p2!toj_riskcostaff = 0
                p2!toj_adjriskcost = 0
                p2!toj_penalty = 0
                p2!toj_addlabtrainingcost = 0
                p2!toj_addlabcostom = 0
                p2!toj_addlabcostec = 0
                p2!toj_addlabownlabpayoff = 0
                p2!toj_addlabsubpremium = 0
                p2!toj_totcost = 0
                p2!toj_expval = 0
                p2!toj_expvalaff = 0
                p2!toj_actval = 0
                p2!toj_actvalaff = 0
                p2!toj_meaval = 0
                p2!toj_bonusearlycomplete = 0
                p2!toj_totval = 0
                p2!toj_totprofit = 0
                p2!toj_actvalcomp = 0
                p2!toj_planpercomp = 0
                p2!toj_actpercomp = 0
                p2!toj_compsched = ""
                p2!toj_compratio = 0
                p2!toj_cumulval = 0
                p2!toj_cumulcost = 0
                p2!toj_cumulprofit = 0

            ' Each risk cost and delay starts at 0 together with its affected and adjusted forms,
            ' and tojr_delayincurred starts False.
            Case "teams_ongoing_jobs_risks"
                p2!tem_num = 0
                p2!joo_jobnum = 0
                p2!tojr_per = 0
                p2!joor_num = 0
                p2!tojr_desc = ""
                p2!tojr_riskcost = 0
                p2!tojr_affinvonriskcost = 0
                p2!tojr_affqhseonriskcost = 0
                p2!tojr_affprjmanonriskcost = 0
                p2!tojr_affbimonriskcost = 0
                p2!tojr_adjriskcost = 0
                p2!tojr_delayincurred = False
                p2!tojr_jobdelay = 0
                p2!tojr_affinvonjobdelay = 0
                p2!tojr_adjjobdelay = 0

            ' Keyed by tem_num and tpr_baseper, with no job number. The total rating and each part
            ' rating start at 0.
            Case "teams_performance_ratings"
                p2!tem_num = 0
                p2!tpr_baseper = 0
                p2!tpr_totalrating = 0
                p2!tpr_turnover = 0
                p2!tpr_gpturnover = 0
                p2!tpr_opturnover = 0
                p2!tpr_compvalue = 0
                p2!tpr_capitalemployed = 0
                p2!tpr_contcomprate = 0
                p2!tpr_fwdwrk = 0
                p2!tpr_fwdmrg = 0
                p2!tpr_shrprc = 0
                p2!tpr_clientsatisfaction = 0

            ' Writes the same tpaf_ columns with the same values as the teams_period_affects
            ' branch below, so rows of both tables start identical.
            Case "teams_performance_affects"
                p2!tem_num = 0
                p2!joo_jobnum = 0
                p2!tpaf_per = 0
                p2!tpaf_what = ""
                p2!tpaf_affector = 0
                p2!tpaf_desc = ""
                p2!tpaf_change = 0
                p2!tpaf_typechange = ""

            Case "teams_period_affects"
                p2!tem_num = 0
                p2!joo_jobnum = 0
                p2!tpaf_per = 0
                p2!tpaf_what = ""
                p2!tpaf_affector = 0
                p2!tpaf_desc = ""
                p2!tpaf_change = 0
                p2!tpaf_typechange = ""

            ' Sector information rows keep the marketing effort as a number and the two
            ' preferences as text, cleared to 0 and "".
            Case "teams_sector_information"
                p2!tem_num = 0
                p2!tsi_sect = 0
                p2!tsi_mrkeffort = 0
                p2!tsi_countrypreference = ""
                p2!tsi_jobsizepreference = ""

            ' Every tsf_ figure starts at 0 except the four text columns: the two experience level
            ' descriptions, tsf_divrelcomp and none other. The ten client relationship counters
            ' also start at 0.
            Case "teams_status"
                p2!tem_num = 0
                p2!tsf_per = 0
                p2!tsf_initcashaccbal = 0
                p2!tsf_initcapbseval = 0
                p2!tsf_initinvestval = 0
                p2!tsf_initcompvalue = 0
                p2!tsf_initgr = 0
                p2!tsf_initshrprc = 0
                p2!tsf_initequity = 0
                p2!tsf_initshrexplevel = 0
                p2!tsf_initshrexpleveldesc = ""
                p2!tsf_initprjmanexplevel = 0
                p2!tsf_initprjmanexpleveldesc = ""
                p2!tsf_initfwdwrk = 0
                p2!tsf_initfwdmrg = 0
                p2!tsf_divpaid = 0
                p2!tsf_divperequity = 0
                p2!tsf_divrelcomp = ""
                p2!tsf_divwasted = 0
                p2!tsf_inccapbse = 0
                p2!tsf_redcapbse = 0
                p2!tsf_investincfd = 0
                p2!tsf_investredfd = 0
                p2!tsf_investredct = 0
                p2!tsf_investbustvalue = 0
                p2!tsf_actval = 0
                p2!tsf_meaval = 0
                p2!tsf_retheld = 0
                p2!tsf_bonusearlycomplete = 0
                p2!tsf_retrepaid = 0
                p2!tsf_jobcost = 0
                p2!tsf_redinbuildcost = 0
                p2!tsf_redinriskcost = 0
                p2!tsf_gp = 0
                p2!tsf_eprcost = 0
                p2!tsf_ilpcost = 0
                p2!tsf_ipmpcost = 0
                p2!tsf_proccost = 0
                p2!tsf_overheadcost = 0
                p2!tsf_hoeffortratio = 0
                p2!tsf_qhseeffortratio = 0
                p2!tsf_meaeffortratio = 0
                p2!tsf_opbit = 0
                p2!tsf_pmbonus = 0
                p2!tsf_canwostart = 0
                p2!tsf_canwoperadd = 0
                p2!tsf_canwoperred = 0
                p2!tsf_canwoafterperchg = 0
                p2!tsf_capalwrate = 0
                p2!tsf_capalwused = 0
                p2!tsf_canwocarried = 0
                p2!tsf_corptaxrate = 0
                p2!tsf_corptaxpaid = 0
                p2!tsf_bankcreditrate = 0
                p2!tsf_creditint = 0
                p2!tsf_overdraftlimit = 0
                p2!tsf_overdraftusage = 0
                p2!tsf_bankoverdraftrate = 0
                p2!tsf_overdraftint = 0
                p2!tsf_opnit = 0
                p2!tsf_cumulturnover = 0
                p2!tsf_cumulgp = 0
                p2!tsf_cumuloh = 0
                p2!tsf_cumulop = 0
                p2!tsf_workwon = 0
                p2!tsf_fwdwrkafterbidding = 0
                p2!tsf_capbsevalpriorbidding = 0
                p2!tsf_maxfwdwrkcbmult = 0
                p2!tsf_capbseworkloadthreshold = 0
                p2!tsf_fwdwrk = 0
                p2!tsf_fwdmrg = 0
                p2!tsf_clientsatisfaction = 0
                p2!tsf_numclientrelsepoor = 0
                p2!tsf_numclientrelsvpoor = 0
                p2!tsf_numclientrelspoor = 0
                p2!tsf_numclientrelssat = 0
                p2!tsf_numclientrelsfgood = 0
                p2!tsf_numclientrelsgood = 0
                p2!tsf_numclientrelsvgood = 0
                p2!tsf_numclientrelsegood = 0
                p2!tsf_numclientrelsexc = 0
                p2!tsf_numclientrelsperf = 0
                p2!tsf_cashaccbal = 0
                p2!tsf_capbsedeprate = 0
                p2!tsf_capbsedepval = 0
                p2!tsf_capbseval = 0
                p2!tsf_capbseutilised = 0
                p2!tsf_investret = 0
                p2!tsf_investval = 0
                p2!tsf_compvalue = 0
                p2!tsf_shrprcaff = 0
                p2!tsf_shrprc = 0
                p2!tsf_numshares = 0
                p2!tsf_equity = 0
                p2!tsf_gr = 0
                p2!tsf_compvaluechg = 0

            ' Overhead status rows clear the sector preferences and the company and agency staff
            ' counts and costs together.
            Case "teams_status_overheads"
                p2!tem_num = 0
                p2!tsfo_per = 0
                p2!tsfo_sect = 0
                p2!tsfo_ohno = 0
                p2!tsfo_secmrkeffort = 0
                p2!tsfo_countrypreference = ""
                p2!tsfo_jobsizepreference = ""
                p2!tsfo_ovhdesc = ""
                p2!tsfo_ovhcompnumstaff = 0
                p2!tsfo_ovhcompnumnew = 0
                p2!tsfo_ovhcompnumpayoff = 0
                p2!tsfo_ovhagennumstaff = 0
                p2!tsfo_ovhcompstaffcost = 0
                p2!tsfo_ovhcomprecruittraincost = 0
                p2!tsfo_ovhcomppayoffcost = 0
                p2!tsfo_ovhagencost = 0

            ' Links team, period, event and job through four numeric keys at 0, and img_id starts
            ' "" as in the other branches that write it.
            Case "teams_world_events"
                p2!tem_num = 0
                p2!twe_per = 0
                p2!we_num = 0
                p2!joo_jobnum = 0
                p2!img_id = ""
                p2!twe_impactdetail = ""
                p2!twe_impactcat = ""
                p2!twe_impactnature = ""
                p2!twe_impactfurtherinfo = ""

            ' we_headlineonly and we_active both start False. The impact range we_impactminaffect
            ' to we_impactmaxaffect starts as 0 to 0.
            Case "world_events"
                p2!we_num = 0
                p2!we_headlineonly = False
                p2!we_active = False
                p2!we_when = ""
                p2!we_cat = ""
                p2!img_id = ""
                p2!we_desc = ""
                p2!we_headlinedetail = ""
                p2!we_headlinewhenapplied = ""
                p2!we_impactdetail = ""
                p2!we_impactcat = ""
                p2!we_impactupon = ""
                p2!we_impactjobrestrictcou = ""
                p2!we_impactminaffect = 0
                p2!we_impactmaxaffect = 0
                p2!we_impactnature = ""
                p2!we_impactwhenapplied = ""
                p2!we_impactfurtherinfo = ""

            ' Used event rows start with weu_per and we_num at 0, their texts empty and
            ' weu_impactaffect at 0.
            Case "world_events_used"
                p2!weu_per = 0
                p2!we_num = 0
                p2!weu_headlinegenerated = ""
                p2!weu_impactdetail = ""
                p2!weu_impactaffect = 0

        End Select

    End Sub

End Module
