-- Company database of one team in one competition (the file <compid>_T<team>P<period>.dat).
-- Declared types as SQLite (Mono.Data.Sqlite) maps them: BOOLEAN gives Boolean (Jet Yes/No, stored
-- 1/0), INT gives Int32 (Jet Long), REAL gives Single (Jet Single), TEXT gives String.
-- Every table and column that src/ reads or writes is declared here. A PRIMARY KEY is given where
-- the program saves through OleDbCommandBuilder, and elsewhere where a natural key is plain.

-- parameter: competition settings; first row only (Read_Global_Variables, EiFrmOpeningPm)
CREATE TABLE parameter (
    par_compid TEXT,
    par_compdesc TEXT,
    par_compstat INT,
    par_ntc INT,
    par_ctly INT,
    par_lc INT,
    par_cpc INT,
    par_emailaddr TEXT,
    par_histturnover REAL,
    par_histgp REAL,
    par_histohcost REAL,
    par_histop REAL,
    par_histcash REAL,
    par_histcompvalue REAL,
    par_histfwdwrk REAL,
    par_histfwdmrg REAL,
    par_histshrprc REAL,
    par_histclientsatisfaction REAL,
    par_histbenchmrkstaff REAL,
    par_histbenchhostaff REAL,
    par_histbenchqhsestaff REAL,
    par_histbenchmeastaff REAL,
    par_histbenchohturnlvl REAL,
    par_teamdatafolder TEXT,
    par_removevalrpt BOOLEAN,
    par_autoemaildec BOOLEAN,
    par_rptexportfolder TEXT,
    PRIMARY KEY (par_compid)
);

-- standards_a: first row only (Read_Global_Variables)
CREATE TABLE standards_a (
    std_lengthhist INT,
    std_lowbidrejected REAL,
    std_costinefflabonsite REAL,
    std_worstprjmanaffvalue REAL,
    std_bestprjmanaffvalue REAL
);

-- standards_b: first row only (Read_Global_Variables)
CREATE TABLE standards_b (
    std_clirelaffprequal REAL,
    std_clirelaffuncompbid REAL,
    std_clirelaffcompbid REAL,
    std_clirelaffjobwon REAL,
    std_clirelaffworstprjman REAL,
    std_clirelaffbestprjman REAL,
    std_clirelaffworstconsult REAL,
    std_clirelaffbestconsult REAL,
    std_clirelaffleastconbim REAL,
    std_clirelaffmostconbim REAL,
    std_clirelaffjobaheadsched REAL,
    std_clirelaffjobbehindsched REAL,
    std_clirelaffbimjobcomp REAL
);

-- standards_job_size: JobSizeStandards(sjs_id 0-3, ...)
CREATE TABLE standards_job_size (
    sjs_id INT,
    sjs_size TEXT,
    sjs_minbldcst REAL,
    sjs_maxbldcst REAL,
    sjs_mindur INT,
    sjs_maxdur INT,
    sjs_clirelaffjobfe REAL,
    sjs_clirelaffjobfot REAL,
    sjs_clirelaffjobfl REAL,
    sjs_feaffcontcomp REAL,
    sjs_fotaffcontcomp REAL,
    sjs_flaffcontcomp REAL,
    PRIMARY KEY (sjs_id)
);

-- standards_sectors: SectorStandards(sec_sect 0-5, ...)
CREATE TABLE standards_sectors (
    sec_sect INT,
    sec_desc TEXT,
    sec_abbrev TEXT,
    sec_minlabman REAL,
    sec_maxlabman REAL,
    sec_maxefflaboverman REAL,
    sec_dbjob REAL,
    sec_minnumknocompbids INT,
    sec_maxnumknocompbids INT,
    sec_minnumunkcompbids INT,
    sec_maxnumunkcompbids INT,
    sec_minnumjobrisks INT,
    sec_maxnumjobrisks INT,
    sec_maxvalueidentify REAL,
    PRIMARY KEY (sec_sect)
);

-- standards_overhead_departments: OverheadDepartments(sod_ohno 0-5, ...)
CREATE TABLE standards_overhead_departments (
    sod_ohno INT,
    sod_desc TEXT,
    sod_compsalary REAL,
    sod_agensalary REAL,
    sod_comprecruittraincost REAL,
    sod_comppayoffcost REAL,
    sod_compreloccost REAL,
    sod_compaddnumempper INT,
    PRIMARY KEY (sod_ohno)
);

-- standards_risk_factors: g_riskfact(srf_recid 0-3, ...), indexed by joor_likelihoodid
CREATE TABLE standards_risk_factors (
    srf_recid INT,
    srf_desc TEXT,
    srf_chanceapplying REAL,
    srf_minchance REAL,
    srf_maxchance REAL,
    srf_minimpactcst REAL,
    srf_maximpactcst REAL,
    srf_minjobdelay REAL,
    srf_maxjobdelay REAL,
    PRIMARY KEY (srf_recid)
);

-- period: per_yearqtr like "2024 Q1"; joined to teams_status, ratings, world events (no tem_num column here)
CREATE TABLE period (
    per_per INT,
    per_status TEXT,
    per_yearqtr TEXT,
    per_startperdesc TEXT,
    per_endperdesc TEXT,
    per_decsubreq BOOLEAN,
    per_decreturndate TEXT,
    per_decreturntime TEXT,
    per_emailexpaddinfostart TEXT,
    per_emailexpaddinfoend TEXT,
    PRIMARY KEY (per_per)
);

-- countrys: img_id names a flag in My.Resources
CREATE TABLE countrys (
    cou_id TEXT,
    img_id TEXT,
    cou_name TEXT,
    cou_profile TEXT,
    cou_beingused BOOLEAN,
    cou_numjobs INT,
    cou_subcost REAL,
    PRIMARY KEY (cou_id)
);

-- images: joined by EiFrmTemAnaJobInd (img.img_id = cou.img_id)
CREATE TABLE images (
    img_id TEXT,
    img_img BLOB,
    PRIMARY KEY (img_id)
);

-- clients: cli_type shown by EiFrmTemDspAllCli/EiFrmTemDspIndCli
CREATE TABLE clients (
    cli_name TEXT,
    cou_id TEXT,
    cli_profile TEXT,
    cli_prioritylevel INT,
    cli_maxjobs INT,
    cli_startpertouse INT,
    cli_endpertouse INT,
    cli_bimmodeltobeused BOOLEAN,
    cli_procrelimportant BOOLEAN,
    cli_procrelper INT,
    cli_procreldesc TEXT,
    cli_jobret REAL,
    cli_jobpen REAL,
    cli_jobbonus REAL,
    cli_beingused BOOLEAN,
    cli_numjobs INT,
    cli_status TEXT,
    cli_statusdesc TEXT,
    cli_type TEXT,
    PRIMARY KEY (cli_name)
);

-- company_details: rival companies; cd_selected written by Determine_Rival_Companies (CommandBuilder)
CREATE TABLE company_details (
    cd_num INT,
    cd_name TEXT,
    cou_id TEXT,
    cd_profile TEXT,
    cd_selected BOOLEAN,
    PRIMARY KEY (cd_num)
);

-- consultants_details: cod_unavailable like "3-4,7-8" (periods)
CREATE TABLE consultants_details (
    cod_num INT,
    cod_name TEXT,
    cou_id TEXT,
    cod_bimrating INT,
    cod_profile TEXT,
    cod_unavailable TEXT,
    cod_unavailablereason TEXT,
    PRIMARY KEY (cod_num)
);

-- project_managers_details: prd_unavailable like "3-4"; prd_employer a team number (0 = none)
CREATE TABLE project_managers_details (
    prd_num INT,
    prd_name TEXT,
    cou_id TEXT,
    prd_age INT,
    prd_qualifications TEXT,
    prd_salary REAL,
    prd_profile TEXT,
    prd_joindate INT,
    prd_employer INT,
    prd_duplicate BOOLEAN,
    prd_dupfrom INT,
    prd_unavailable TEXT,
    prd_unavailablereason TEXT,
    PRIMARY KEY (prd_num)
);

-- investments: inv_bustperiod 0 = never
CREATE TABLE investments (
    inv_num INT,
    inv_name TEXT,
    inv_desc TEXT,
    inv_profile TEXT,
    inv_usefrom INT,
    inv_bustperiod INT,
    PRIMARY KEY (inv_num)
);

-- investment_history: EiFrmTemSelInv
CREATE TABLE investment_history (
    inv_num INT,
    invh_per INT,
    invh_return REAL,
    invh_comment TEXT,
    invh_amtinvested REAL,
    invh_retvalue REAL,
    PRIMARY KEY (inv_num, invh_per)
);

-- teams: EiFrmOpeningPm, EiFrmTemMnu, histories; sponsor/location/contact/email shown as text
CREATE TABLE teams (
    tem_num INT,
    tem_trialonly BOOLEAN,
    tem_password TEXT,
    tem_name TEXT,
    tem_loc TEXT,
    tem_sponsor TEXT,
    tem_group TEXT,
    tem_contactname TEXT,
    tem_contactadd TEXT,
    tem_contactteleno TEXT,
    tem_emailaddr TEXT,
    tem_cpc INT,
    tem_eycomp BOOLEAN,
    tem_inlateryears BOOLEAN,
    tem_forecastconfid TEXT,
    tem_mrkcompnumstaff INT,
    tem_estcompnumstaff INT,
    tem_hocompnumstaff INT,
    tem_qhsecompnumstaff INT,
    tem_meacompnumstaff INT,
    tem_noidllab INT,
    tem_cumulturnover REAL,
    tem_cumulgp REAL,
    tem_cumuloh REAL,
    tem_cumulop REAL,
    tem_fwdwrk REAL,
    tem_fwdmrg REAL,
    tem_clientsatisfaction REAL,
    tem_cashaccbal REAL,
    tem_capbseval REAL,
    tem_investval REAL,
    tem_compvalue REAL,
    tem_gr REAL,
    tem_shrprc REAL,
    tem_shrexplevel REAL,
    tem_numshares INT,
    tem_equity REAL,
    tem_prjmanexplevel REAL,
    tem_status1 TEXT,
    tem_status2 TEXT,
    tem_status3 TEXT,
    PRIMARY KEY (tem_num)
);

-- teams_members: EiFrmTemMnu
CREATE TABLE teams_members (
    tem_num INT,
    tmb_id INT,
    tmb_name TEXT,
    tmb_job_title TEXT,
    tmb_profinst TEXT,
    tmb_grademember TEXT,
    tmb_playedbefore TEXT,
    PRIMARY KEY (tem_num, tmb_id)
);

-- teams_performance_ratings: KPI points per period (EiFrmTemMnu, KPI forms)
CREATE TABLE teams_performance_ratings (
    tem_num INT,
    tpr_baseper INT,
    tpr_totalrating REAL,
    tpr_turnover REAL,
    tpr_gpturnover REAL,
    tpr_opturnover REAL,
    tpr_compvalue REAL,
    tpr_capitalemployed REAL,
    tpr_contcomprate REAL,
    tpr_fwdwrk REAL,
    tpr_fwdmrg REAL,
    tpr_shrprc REAL,
    tpr_clientsatisfaction REAL,
    PRIMARY KEY (tem_num, tpr_baseper)
);

-- teams_status: results per processed period (financial screens, KPI forms)
CREATE TABLE teams_status (
    tem_num INT,
    tsf_per INT,
    tsf_initcashaccbal REAL,
    tsf_initcapbseval REAL,
    tsf_initinvestval REAL,
    tsf_initcompvalue REAL,
    tsf_initgr REAL,
    tsf_initshrprc REAL,
    tsf_initequity REAL,
    tsf_initshrexplevel REAL,
    tsf_initshrexpleveldesc TEXT,
    tsf_initprjmanexplevel REAL,
    tsf_initprjmanexpleveldesc TEXT,
    tsf_initfwdwrk REAL,
    tsf_initfwdmrg REAL,
    tsf_divpaid REAL,
    tsf_divperequity REAL,
    tsf_divrelcomp TEXT,
    tsf_divwasted REAL,
    tsf_inccapbse REAL,
    tsf_redcapbse REAL,
    tsf_investincfd REAL,
    tsf_investredfd REAL,
    tsf_investredct REAL,
    tsf_investbustvalue REAL,
    tsf_actval REAL,
    tsf_meaval REAL,
    tsf_retheld REAL,
    tsf_bonusearlycomplete REAL,
    tsf_retrepaid REAL,
    tsf_jobcost REAL,
    tsf_redinbuildcost REAL,
    tsf_redinriskcost REAL,
    tsf_gp REAL,
    tsf_eprcost REAL,
    tsf_ilpcost REAL,
    tsf_ipmpcost REAL,
    tsf_proccost REAL,
    tsf_overheadcost REAL,
    tsf_hoeffortratio REAL,
    tsf_qhseeffortratio REAL,
    tsf_meaeffortratio REAL,
    tsf_opbit REAL,
    tsf_pmbonus REAL,
    tsf_canwostart REAL,
    tsf_canwoperadd REAL,
    tsf_canwoperred REAL,
    tsf_canwoafterperchg REAL,
    tsf_capalwrate REAL,
    tsf_capalwused REAL,
    tsf_canwocarried REAL,
    tsf_corptaxrate REAL,
    tsf_corptaxpaid REAL,
    tsf_bankcreditrate REAL,
    tsf_creditint REAL,
    tsf_overdraftlimit REAL,
    tsf_overdraftusage REAL,
    tsf_bankoverdraftrate REAL,
    tsf_overdraftint REAL,
    tsf_opnit REAL,
    tsf_cumulturnover REAL,
    tsf_cumulgp REAL,
    tsf_cumuloh REAL,
    tsf_cumulop REAL,
    tsf_workwon REAL,
    tsf_fwdwrkafterbidding REAL,
    tsf_capbsevalpriorbidding REAL,
    tsf_maxfwdwrkcbmult REAL,
    tsf_capbseworkloadthreshold REAL,
    tsf_fwdwrk REAL,
    tsf_fwdmrg REAL,
    tsf_clientsatisfaction REAL,
    tsf_numclientrelsepoor INT,
    tsf_numclientrelsvpoor INT,
    tsf_numclientrelspoor INT,
    tsf_numclientrelssat INT,
    tsf_numclientrelsfgood INT,
    tsf_numclientrelsgood INT,
    tsf_numclientrelsvgood INT,
    tsf_numclientrelsegood INT,
    tsf_numclientrelsexc INT,
    tsf_numclientrelsperf INT,
    tsf_cashaccbal REAL,
    tsf_capbsedeprate REAL,
    tsf_capbsedepval REAL,
    tsf_capbseval REAL,
    tsf_capbseutilised REAL,
    tsf_investret REAL,
    tsf_investval REAL,
    tsf_compvalue REAL,
    tsf_shrprcaff REAL,
    tsf_shrprc REAL,
    tsf_numshares INT,
    tsf_equity REAL,
    tsf_gr REAL,
    tsf_compvaluechg REAL,
    PRIMARY KEY (tem_num, tsf_per)
);

-- teams_status_overheads: per period: department rows (tsfo_ohno 1-4, tsfo_sect 0) and sector rows (tsfo_sect 1-5, tsfo_ohno 0)
CREATE TABLE teams_status_overheads (
    tem_num INT,
    tsfo_per INT,
    tsfo_sect INT,
    tsfo_ohno INT,
    tsfo_secmrkeffort REAL,
    tsfo_countrypreference TEXT,
    tsfo_jobsizepreference TEXT,
    tsfo_ovhdesc TEXT,
    tsfo_ovhcompnumstaff INT,
    tsfo_ovhcompnumnew INT,
    tsfo_ovhcompnumpayoff INT,
    tsfo_ovhagennumstaff INT,
    tsfo_ovhcompstaffcost REAL,
    tsfo_ovhcomprecruittraincost REAL,
    tsfo_ovhcomppayoffcost REAL,
    tsfo_ovhagencost REAL,
    PRIMARY KEY (tem_num, tsfo_per, tsfo_ohno, tsfo_sect)
);

-- teams_industry_information: EiFrmTemIiPar: general row (0,0,0), risk level rows, overhead rows (ohno 1-5), sector rows
CREATE TABLE teams_industry_information (
    tem_num INT,
    tii_level INT,
    tii_sect INT,
    tii_ohno INT,
    tii_capbsedeprate REAL,
    tii_maxinccapbse REAL,
    tii_capbseliq REAL,
    tii_bustpaidback TEXT,
    tii_maxnuminvest INT,
    tii_invmaxinc REAL,
    tii_invminobtainben REAL,
    tii_invbldcostred TEXT,
    tii_invrskcostred TEXT,
    tii_invjobdelayred TEXT,
    tii_overdraftlimit REAL,
    tii_overdraftratetiersplit REAL,
    tii_capalw REAL,
    tii_eprcost REAL,
    tii_bankoverdraftrate REAL,
    tii_bankcreditrate REAL,
    tii_corptaxrate REAL,
    tii_maxfwdwrkcbmult REAL,
    tii_maxnumongoingjobs INT,
    tii_newrecruitlimit INT,
    tii_costinefflabonsite REAL,
    tii_costidlelabpool REAL,
    tii_ownlabtrainingcost REAL,
    tii_lpo REAL,
    tii_proccost REAL,
    tii_lvlrskdesc TEXT,
    tii_lvlrskchanceoccurring TEXT,
    tii_secdesc TEXT,
    tii_secmaxefflaboverman REAL,
    tii_ohdesc TEXT,
    tii_ohcompsalary REAL,
    tii_ohagensalary REAL,
    tii_ohcomprecruittraincost REAL,
    tii_ohcomppayoffcost REAL,
    tii_ohcompreloccost REAL,
    tii_ohcompaddnumempper INT,
    tii_ohmaxsecchg INT,
    PRIMARY KEY (tem_num, tii_level, tii_sect, tii_ohno)
);

-- teams_decisions_general: updated by EiFrmTemDecFin/EiFrmTemDecJobpLab (CommandBuilder); first row must be the team of the file (EiFrmOpeningPm)
CREATE TABLE teams_decisions_general (
    tem_num INT,
    tdg_per INT,
    tdg_initcashaccbal REAL,
    tdg_initcapbseval REAL,
    tdg_initinvest REAL,
    tdg_initcompvalue REAL,
    tdg_initequity REAL,
    tdg_initfwdwrk REAL,
    tdg_initfwdmrg REAL,
    tdg_initnumongoingjobs INT,
    tdg_divpaid REAL,
    tdg_inccapbse REAL,
    tdg_redcapbse REAL,
    tdg_noidllab INT,
    tdg_ilpayoff INT,
    tdg_maxinccapbse REAL,
    tdg_capbseliq REAL,
    tdg_maxnuminvest INT,
    tdg_maxincinvest REAL,
    tdg_overdraftlimit REAL,
    tdg_maxfwdwrkcbmult REAL,
    tdg_maxnumongoingjobs INT,
    tdg_newrecruitlimit INT,
    PRIMARY KEY (tem_num, tdg_per)
);

-- teams_decisions_investments: EiFrmTemDecFin (CommandBuilder insert/update/delete)
CREATE TABLE teams_decisions_investments (
    tem_num INT,
    tdi_per INT,
    inv_num INT,
    tdi_name TEXT,
    tdi_desc TEXT,
    tdi_initialvalue REAL,
    tdi_incinvest REAL,
    tdi_redinvest REAL,
    tdi_reqvalue REAL,
    PRIMARY KEY (tem_num, tdi_per, inv_num)
);

-- teams_decisions_overheads: EiFrmTemDecOvh (CommandBuilder)
CREATE TABLE teams_decisions_overheads (
    tem_num INT,
    tdoh_per INT,
    tdoh_ohno INT,
    tdoh_desc TEXT,
    tdoh_curcompnumstaff INT,
    tdoh_reqcompnumstaff INT,
    tdoh_reqagennumstaff INT,
    tdoh_ohcompaddnumempper INT,
    tdoh_ohmaxsecchg INT,
    PRIMARY KEY (tem_num, tdoh_per, tdoh_ohno)
);

-- teams_decisions_sectors: EiFrmTemDecOvh (CommandBuilder)
CREATE TABLE teams_decisions_sectors (
    tem_num INT,
    tds_per INT,
    tds_sect INT,
    tds_desc TEXT,
    tds_curmaohsplit INT,
    tds_reqmaohsplit INT,
    tds_curcountrypreference TEXT,
    tds_reqcountrypreference TEXT,
    tds_curjobsizepreference TEXT,
    tds_reqjobsizepreference TEXT,
    PRIMARY KEY (tem_num, tds_per, tds_sect)
);

-- teams_decisions_procurement: EiFrmTemDecPro/EiFrmTemDecProBid (CommandBuilder)
CREATE TABLE teams_decisions_procurement (
    tem_num INT,
    tdp_per INT,
    joo_jobnum INT,
    joo_type TEXT,
    joo_sect INT,
    tdp_submitted BOOLEAN,
    cod_num INT,
    tdp_reqcodname TEXT,
    tdp_oncostrisk REAL,
    tdp_oncostprjman REAL,
    tdp_oncost REAL,
    tdp_markup REAL,
    tdp_bid REAL,
    PRIMARY KEY (tem_num, tdp_per, joo_jobnum)
);

-- teams_decisions_risks: EiFrmTemDecPro (CommandBuilder); joor_desc/likelihooddesc/impactcost copied from jobs_on_offer_risks for the bid grid (EiFrmTemDecProBid) and export (EiFrmTemTools)
CREATE TABLE teams_decisions_risks (
    tem_num INT,
    tdr_per INT,
    joo_jobnum INT,
    joor_num INT,
    tdr_contingency REAL,
    joor_desc TEXT,
    joor_likelihooddesc TEXT,
    joor_impactcost REAL,
    PRIMARY KEY (tem_num, tdr_per, joo_jobnum, joor_num)
);

-- teams_decisions_ongoing_jobs: EiFrmTemDecJobpPrj/EiFrmTemDecJobpLab (CommandBuilder)
CREATE TABLE teams_decisions_ongoing_jobs (
    tem_num INT,
    joo_jobnum INT,
    tdo_per INT,
    tdo_country TEXT,
    tdo_sectdesc TEXT,
    tdo_plandur INT,
    tdo_remainingstatus TEXT,
    tdo_progressstatus TEXT,
    tdo_curper INT,
    tdo_curpertext TEXT,
    tdo_curprdnum INT,
    tdo_curprdname TEXT,
    tdo_curprdcountry TEXT,
    tdo_reqprdnum INT,
    tdo_reqprdname TEXT,
    tdo_reqprdcountry TEXT,
    tdo_newthisperiod BOOLEAN,
    tdo_prjmanbonus INT,
    tdo_totplanlab TEXT,
    tdo_ownlabstart INT,
    tdo_sublabstart INT,
    tdo_totlabstart INT,
    tdo_ownlabti INT,
    tdo_ownlabnew INT,
    tdo_ownlabto INT,
    tdo_ownlabpay INT,
    tdo_sublabadd INT,
    tdo_sublabrel INT,
    tdo_ownlaballoc INT,
    tdo_sublaballoc INT,
    tdo_totlaballoc INT,
    PRIMARY KEY (tem_num, tdo_per, joo_jobnum)
);

-- teams_decisions_idle_project_manager_pool: EiFrmTemDecJobpPrj (CommandBuilder); Reset_Decisions copies start rows with tdip_start false
CREATE TABLE teams_decisions_idle_project_manager_pool (
    tem_num INT,
    tdip_per INT,
    prd_num INT,
    tdip_start BOOLEAN,
    tdip_prdname TEXT,
    tdip_prdcountry TEXT,
    tdip_newthisperiod BOOLEAN,
    PRIMARY KEY (tem_num, tdip_per, prd_num, tdip_start)
);

-- jobs_on_offer: joo_type "DB"/"BO"; joo_sizeid 1-3; joo_sect 1-5
CREATE TABLE jobs_on_offer (
    joo_jobnum INT,
    joo_per INT,
    joo_perstatus TEXT,
    joo_peryearqtr TEXT,
    cou_id TEXT,
    joo_type TEXT,
    joo_bimmodelused BOOLEAN,
    joo_typedesc TEXT,
    joo_size TEXT,
    joo_sizedesc TEXT,
    joo_sizeid INT,
    joo_approxval REAL,
    joo_dur INT,
    joo_desc TEXT,
    joo_loc TEXT,
    joo_sect INT,
    joo_sectdesc TEXT,
    cli_name TEXT,
    joo_numrisks INT,
    joo_numrevs INT,
    joo_estlabman REAL,
    joo_estdesfee REAL,
    joo_estdescost REAL,
    joo_estbldcost REAL,
    joo_estsitecost REAL,
    joo_estbasecost REAL,
    joo_estbldcostratio REAL,
    joo_estsitecostratio REAL,
    joo_senseprjmanallow REAL,
    joo_senseriskcont REAL,
    joo_senseoncost REAL,
    joo_sensebidcost REAL,
    joo_numknocompbids INT,
    joo_numunkcompbids INT,
    joo_compbidcompetcomp INT,
    joo_compbidcompetmarkup REAL,
    joo_compbidcompetbid REAL,
    joo_compbidclirel REAL,
    joo_numpotbiddersly INT,
    joo_jobdesused BOOLEAN,
    joo_allocated BOOLEAN,
    PRIMARY KEY (joo_jobnum)
);

-- jobs_on_offer_period_details: plan per period of a job (joop_per 1..joo_dur)
CREATE TABLE jobs_on_offer_period_details (
    joo_jobnum INT,
    joop_per INT,
    joop_estbldcost REAL,
    joop_estsitecost REAL,
    joop_estlabman REAL,
    joop_planpercomp REAL,
    PRIMARY KEY (joo_jobnum, joop_per)
);

-- jobs_on_offer_risks: joor_likelihoodid 1-3 indexes g_riskfact
CREATE TABLE jobs_on_offer_risks (
    joo_jobnum INT,
    joor_num INT,
    rsk_num INT,
    rska_num INT,
    joor_desc TEXT,
    joor_likelihood TEXT,
    joor_likelihooddesc TEXT,
    joor_likelihoodid INT,
    joor_impactcost REAL,
    joor_jobdelay REAL,
    joor_jobdelaydesc TEXT,
    joor_bimredcost BOOLEAN,
    joor_bimredlevel INT,
    joor_riskstrikes BOOLEAN,
    joor_riskper INT,
    PRIMARY KEY (joo_jobnum, joor_num)
);

-- jobs_on_offer_company_bids: rival company bids; joob_per = bidding period
CREATE TABLE jobs_on_offer_company_bids (
    joo_jobnum INT,
    cd_num INT,
    joob_per INT,
    joob_chanceofbidding REAL,
    joob_knownbidder BOOLEAN,
    joob_markup REAL,
    joob_bid REAL,
    joob_mostcompetitive BOOLEAN,
    PRIMARY KEY (joo_jobnum, cd_num)
);

-- teams_jobs_identified: tji_status NO_ATTEMPT_TO_PROCURE/PROCUREMENT/PROCUREMENT_UNSUCCESSFUL/IN_PROGRESS/COMPLETED; tji_compstatus E/O/L
CREATE TABLE teams_jobs_identified (
    tem_num INT,
    joo_jobnum INT,
    tji_per INT,
    tji_status TEXT,
    tji_statusdesc TEXT,
    tji_procstageflag INT,
    tji_procstagedesc TEXT,
    tji_procsubmitted BOOLEAN,
    tji_procsuccessful BOOLEAN,
    tji_reasonforjobloss TEXT,
    tji_reasonforjoblossdesc TEXT,
    tji_proccomment TEXT,
    tji_oncost REAL,
    tji_markup REAL,
    tji_bid REAL,
    tji_clirelwhenbidding TEXT,
    tji_cumulwrkloadafterproc REAL,
    tji_valratio REAL,
    prd_num INT,
    cod_num INT,
    tji_codname TEXT,
    tji_exprat INT,
    tji_bimrat INT,
    tji_perfin INT,
    tji_compstatus TEXT,
    PRIMARY KEY (tem_num, joo_jobnum)
);

-- teams_ongoing_jobs: one row per job per period worked; toj_compsched L/B/O/A
CREATE TABLE teams_ongoing_jobs (
    tem_num INT,
    joo_jobnum INT,
    toj_per INT,
    toj_proccomplete BOOLEAN,
    toj_cliret REAL,
    toj_clipen REAL,
    toj_clibonus REAL,
    toj_planlabman REAL,
    toj_ownlabstart INT,
    toj_sublabstart INT,
    toj_totlabstart INT,
    toj_ownlabti INT,
    toj_ownlabnew INT,
    toj_ownlabto INT,
    toj_ownlabpay INT,
    toj_sublabadd INT,
    toj_sublabrel INT,
    toj_ownlaballoc INT,
    toj_sublaballoc INT,
    toj_totlaballoc INT,
    toj_jobdelay REAL,
    toj_jobdelayaff REAL,
    toj_adjjobdelay REAL,
    toj_inefflabdelay REAL,
    toj_inefflabovermanning REAL,
    toj_inefflab REAL,
    toj_efflab REAL,
    prd_num INT,
    toj_prdname TEXT,
    toj_prjmantakenover BOOLEAN,
    toj_prjmansal REAL,
    toj_prjmanreloc REAL,
    toj_prjmanrc REAL,
    toj_prjmanpc REAL,
    toj_prjmanpaidoff INT,
    toj_prjmanpaygrudgeper INT,
    toj_prjmanbonus REAL,
    toj_prjmanbonuscost REAL,
    toj_prjmanbasicweighting REAL,
    toj_prjmanweightingaff REAL,
    toj_prjmanadjweighting REAL,
    toj_prjmanresflag INT,
    toj_prjmanresdisgrudgeper INT,
    toj_descost REAL,
    toj_expbldcost REAL,
    toj_expbldcostaff REAL,
    toj_actbldcost REAL,
    toj_sitecostlab REAL,
    toj_minsitecostadj REAL,
    toj_expsitecost REAL,
    toj_expsitecostaff REAL,
    toj_actsitecost REAL,
    toj_riskcost REAL,
    toj_riskcostaff REAL,
    toj_adjriskcost REAL,
    toj_penalty REAL,
    toj_addlabtrainingcost REAL,
    toj_addlabcostom REAL,
    toj_addlabcostec REAL,
    toj_addlabownlabpayoff REAL,
    toj_addlabsubpremium REAL,
    toj_totcost REAL,
    toj_expval REAL,
    toj_expvalaff REAL,
    toj_actval REAL,
    toj_actvalaff REAL,
    toj_meaval REAL,
    toj_bonusearlycomplete REAL,
    toj_totval REAL,
    toj_totprofit REAL,
    toj_actvalcomp REAL,
    toj_planpercomp REAL,
    toj_actpercomp REAL,
    toj_compsched TEXT,
    toj_compratio REAL,
    toj_cumulval REAL,
    toj_cumulcost REAL,
    toj_cumulprofit REAL,
    PRIMARY KEY (tem_num, joo_jobnum, toj_per)
);

-- teams_ongoing_jobs_risks: risks that struck a job
CREATE TABLE teams_ongoing_jobs_risks (
    tem_num INT,
    joo_jobnum INT,
    tojr_per INT,
    joor_num INT,
    tojr_desc TEXT,
    tojr_riskcost REAL,
    tojr_affinvonriskcost REAL,
    tojr_affqhseonriskcost REAL,
    tojr_affprjmanonriskcost REAL,
    tojr_affbimonriskcost REAL,
    tojr_adjriskcost REAL,
    tojr_delayincurred BOOLEAN,
    tojr_jobdelay REAL,
    tojr_affinvonjobdelay REAL,
    tojr_adjjobdelay REAL,
    PRIMARY KEY (tem_num, joo_jobnum, tojr_per, joor_num)
);

-- teams_period_affects: tpaf_what SHRPRC, EXPBLDCOST, EXPSITECOST, EXPVAL, ACTVAL, RISKCOST, PRJMANBASICWEIGHTING, FUTAFFEXPBLDCOST; tpaf_change in %
CREATE TABLE teams_period_affects (
    tem_num INT,
    joo_jobnum INT,
    tpaf_per INT,
    tpaf_what TEXT,
    tpaf_affector INT,
    tpaf_desc TEXT,
    tpaf_change REAL,
    tpaf_typechange TEXT,
    PRIMARY KEY (tem_num, joo_jobnum, tpaf_per, tpaf_what, tpaf_affector)
);

-- teams_investments: investment history per period
CREATE TABLE teams_investments (
    tem_num INT,
    ti_per INT,
    inv_num INT,
    ti_initialvalue REAL,
    ti_incinvest REAL,
    ti_redinvest REAL,
    ti_reqvalue REAL,
    ti_goesbust BOOLEAN,
    ti_bustvalue REAL,
    ti_return REAL,
    ti_retvalue REAL,
    ti_finalvalue REAL,
    ti_redinbuildcost REAL,
    ti_redinriskcost REAL,
    ti_redinjobdelay REAL,
    PRIMARY KEY (tem_num, ti_per, inv_num)
);

-- news_headlines: EiFrmTemIiNh, four per page; img_id names a picture in My.Resources
CREATE TABLE news_headlines (
    nh_per INT,
    nh_num INT,
    img_id TEXT,
    nh_cat TEXT,
    nh_desc TEXT,
    nh_detail TEXT,
    PRIMARY KEY (nh_per, nh_num)
);

-- teams_world_events: WorldEventsForm; joo_jobnum 0 = no job
CREATE TABLE teams_world_events (
    tem_num INT,
    twe_per INT,
    we_num INT,
    joo_jobnum INT,
    img_id TEXT,
    twe_impactdetail TEXT,
    twe_impactcat TEXT,
    twe_impactnature TEXT,
    twe_impactfurtherinfo TEXT,
    PRIMARY KEY (tem_num, twe_per, we_num, joo_jobnum)
);

-- teams_management_consultant_report: EiFrmTemAnaMcr; tmcr_type 1-4 = FIN/OVH/PRO/JOB
CREATE TABLE teams_management_consultant_report (
    tem_num INT,
    tmcr_per INT,
    tmcr_type INT,
    joo_jobnum INT,
    tmcr_id INT,
    tmcr_cat TEXT,
    cou_id TEXT,
    tmcr_desc TEXT,
    tmcr_tutorialid TEXT,
    tmcr_nature TEXT,
    tmcr_subcat TEXT,
    PRIMARY KEY (tem_num, tmcr_per, tmcr_id)
);
