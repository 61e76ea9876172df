-- Period 5 has been run (load after performance.sql; the file is named AB_T1P6.dat): the team now
-- decides period 6. Period 5's status follows from period 4's: turnover 11,102,272 (cumulative
-- 30,000,000), gross profit 1,723,226 (cumulative 2,200,000), operating profit 1,397,648 (cumulative
-- 800,000), no work won, forward workload 10,490,460 and margin 1,100,000 at the end, capital base
-- utilisation 80 %, company value 2,529,000 cash + 11,105,223 capital base + 800,000 investments.
UPDATE teams SET tem_cpc = 6 WHERE tem_num = 1;
UPDATE parameter SET par_cpc = 6;

INSERT INTO teams_decisions_general (tem_num, tdg_per, tdg_initcashaccbal, tdg_initcapbseval, tdg_initinvest, tdg_initcompvalue, tdg_initequity, tdg_initfwdwrk, tdg_initfwdmrg, tdg_initnumongoingjobs, tdg_divpaid, tdg_inccapbse, tdg_redcapbse, tdg_noidllab, tdg_ilpayoff, tdg_maxinccapbse, tdg_capbseliq, tdg_maxnuminvest, tdg_maxincinvest, tdg_overdraftlimit, tdg_maxfwdwrkcbmult, tdg_maxnumongoingjobs, tdg_newrecruitlimit) VALUES
(1, 6, 2529000, 11105223, 800000, 14434223, 14434223, 10490460, 1100000, 0, 0, 0, 0, 12, 0, 25, 10, 3, 500000, 2000000, 3, 6, 20);

INSERT INTO teams_status (tem_num, tsf_per, tsf_initcashaccbal, tsf_initcapbseval, tsf_initinvestval, tsf_initcompvalue, tsf_initgr, tsf_initshrprc, tsf_initequity, tsf_initshrexplevel, tsf_initshrexpleveldesc, tsf_initprjmanexplevel, tsf_initprjmanexpleveldesc, tsf_initfwdwrk, tsf_initfwdmrg, tsf_divpaid, tsf_divperequity, tsf_divrelcomp, tsf_divwasted, tsf_inccapbse, tsf_redcapbse, tsf_investincfd, tsf_investredfd, tsf_investredct, tsf_investbustvalue, tsf_actval, tsf_meaval, tsf_retheld, tsf_bonusearlycomplete, tsf_retrepaid, tsf_jobcost, tsf_redinbuildcost, tsf_redinriskcost, tsf_gp, tsf_eprcost, tsf_ilpcost, tsf_ipmpcost, tsf_proccost, tsf_overheadcost, tsf_hoeffortratio, tsf_qhseeffortratio, tsf_meaeffortratio, tsf_opbit, tsf_pmbonus, tsf_canwostart, tsf_canwoperadd, tsf_canwoperred, tsf_canwoafterperchg, tsf_capalwrate, tsf_capalwused, tsf_canwocarried, tsf_corptaxrate, tsf_corptaxpaid, tsf_bankcreditrate, tsf_creditint, tsf_overdraftlimit, tsf_overdraftusage, tsf_bankoverdraftrate, tsf_overdraftint, tsf_opnit, tsf_cumulturnover, tsf_cumulgp, tsf_cumuloh, tsf_cumulop, tsf_workwon, tsf_fwdwrkafterbidding, tsf_capbsevalpriorbidding, tsf_maxfwdwrkcbmult, tsf_capbseworkloadthreshold, tsf_fwdwrk, tsf_fwdmrg, tsf_clientsatisfaction, tsf_numclientrelsepoor, tsf_numclientrelsvpoor, tsf_numclientrelspoor, tsf_numclientrelssat, tsf_numclientrelsfgood, tsf_numclientrelsgood, tsf_numclientrelsvgood, tsf_numclientrelsegood, tsf_numclientrelsexc, tsf_numclientrelsperf, tsf_cashaccbal, tsf_capbsedeprate, tsf_capbsedepval, tsf_capbseval, tsf_capbseutilised, tsf_investret, tsf_investval, tsf_compvalue, tsf_shrprcaff, tsf_shrprc, tsf_numshares, tsf_equity, tsf_gr, tsf_compvaluechg) VALUES
(1, 5, 1119352, 11389972, 800000, 13309324, 0, 2.92, 13309324, 5, 'content', 5, 'Average expectations', 21590460, 1682790, 0, 0, 'No dividend paid', 0, 0, 0, 0, 0, 0, 0, 11102272, 11102272, 555114, 0, 0, 9379046, 0, 0, 1723226, 30000, 12000, 0, 30610, 330000, 0.91, 0.65, 0.8, 1393226, 0, 12500000, 0, 0, 12500000, 18, 1393226, 11106774, 20, 0, 2, 4422, 2000000, 0, 8, 0, 1397648, 30000000, 2200000, 1469378, 800000, 0, 21590460, 11389972, 3, 34169916, 10490460, 1100000, 4.5, 0, 0, 1, 10, 2, 0, 0, 0, 0, 0, 2529000, 10, 284749, 11105223, 80, 12000, 800000, 14434223, 3.75, 3.03, 4000000, 14434223, 0, 1124899);

INSERT INTO teams_status_overheads (tem_num, tsfo_per, tsfo_sect, tsfo_ohno, tsfo_secmrkeffort, tsfo_countrypreference, tsfo_jobsizepreference, tsfo_ovhdesc, tsfo_ovhcompnumstaff, tsfo_ovhcompnumnew, tsfo_ovhcompnumpayoff, tsfo_ovhagennumstaff, tsfo_ovhcompstaffcost, tsfo_ovhcomprecruittraincost, tsfo_ovhcomppayoffcost, tsfo_ovhagencost) VALUES
(1, 5, 0, 1, 0, '', '', 'Marketing', 4, 0, 0, 0, 40000, 0, 0, 0),
(1, 5, 0, 2, 0, '', '', 'Head Office', 7, 0, 0, 1, 78750, 0, 0, 14500),
(1, 5, 0, 3, 0, '', '', 'QHSE', 4, 0, 0, 0, 42000, 0, 0, 0),
(1, 5, 0, 4, 0, '', '', 'Measurement', 5, 0, 0, 1, 50000, 0, 0, 13000);

INSERT INTO teams_performance_ratings (tem_num, tpr_baseper, tpr_totalrating, tpr_turnover, tpr_gpturnover, tpr_opturnover, tpr_compvalue, tpr_capitalemployed, tpr_contcomprate, tpr_fwdwrk, tpr_fwdmrg, tpr_shrprc, tpr_clientsatisfaction) VALUES
(1, 5, 3950, 300, 700, 500, 470, 400, 350, 300, 330, 300, 300);

-- Share price changes in period 5: company value +2 %, world events +1.5 % and +0.25 % (affectors 5 and 6).
INSERT INTO teams_period_affects (tem_num, joo_jobnum, tpaf_per, tpaf_what, tpaf_affector, tpaf_desc, tpaf_change, tpaf_typechange) VALUES
(1, 0, 5, 'SHRPRC', 2, 'Company value', 2, '%'),
(1, 0, 5, 'SHRPRC', 5, 'Construction shares rallied', 1.5, '%'),
(1, 0, 5, 'SHRPRC', 6, 'Interest rates held', 0.25, '%');
