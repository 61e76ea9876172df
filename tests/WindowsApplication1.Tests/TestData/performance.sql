-- Rows for the measuring-performance tests (tests/.../Performance): the team's status at the end of
-- each history period 1-4 (as in the sample company database) and some world events. With base.sql
-- this is the state while period 5 is being decided. performance_period5.sql adds period 5's results.

INSERT INTO teams_status (tem_num, tsf_per, tsf_initcashaccbal, tsf_initcapbseval, tsf_initinvestval, tsf_initcompvalue, tsf_initgr, tsf_initshrprc, tsf_initequity, tsf_initshrexplevel, tsf_initshrexpleveldesc, tsf_initprjmanexplevel, tsf_initprjmanexpleveldesc, tsf_initfwdwrk, tsf_initfwdmrg, tsf_divpaid, tsf_divperequity, tsf_divrelcomp, tsf_divwasted, tsf_inccapbse, tsf_redcapbse, tsf_investincfd, tsf_investredfd, tsf_investredct, tsf_investbustvalue, tsf_actval, tsf_meaval, tsf_retheld, tsf_bonusearlycomplete, tsf_retrepaid, tsf_jobcost, tsf_redinbuildcost, tsf_redinriskcost, tsf_gp, tsf_eprcost, tsf_ilpcost, tsf_ipmpcost, tsf_proccost, tsf_overheadcost, tsf_hoeffortratio, tsf_qhseeffortratio, tsf_meaeffortratio, tsf_opbit, tsf_pmbonus, tsf_canwostart, tsf_canwoperadd, tsf_canwoperred, tsf_canwoafterperchg, tsf_capalwrate, tsf_capalwused, tsf_canwocarried, tsf_corptaxrate, tsf_corptaxpaid, tsf_bankcreditrate, tsf_creditint, tsf_overdraftlimit, tsf_overdraftusage, tsf_bankoverdraftrate, tsf_overdraftint, tsf_opnit, tsf_cumulturnover, tsf_cumulgp, tsf_cumuloh, tsf_cumulop, tsf_workwon, tsf_fwdwrkafterbidding, tsf_capbsevalpriorbidding, tsf_maxfwdwrkcbmult, tsf_capbseworkloadthreshold, tsf_fwdwrk, tsf_fwdmrg, tsf_clientsatisfaction, tsf_numclientrelsepoor, tsf_numclientrelsvpoor, tsf_numclientrelspoor, tsf_numclientrelssat, tsf_numclientrelsfgood, tsf_numclientrelsgood, tsf_numclientrelsvgood, tsf_numclientrelsegood, tsf_numclientrelsexc, tsf_numclientrelsperf, tsf_cashaccbal, tsf_capbsedeprate, tsf_capbsedepval, tsf_capbseval, tsf_capbseutilised, tsf_investret, tsf_investval, tsf_compvalue, tsf_shrprcaff, tsf_shrprc, tsf_numshares, tsf_equity, tsf_gr, tsf_compvaluechg) VALUES
(1, 1, 5000000, 10500000, 0, 15500000, 0, 3, 15500000, 5, 'content', 5, 'Average expectations', 0, 0, 0, 0, 'No dividend paid', 0, 0, 0, 900000, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 30000, 0, 0, 0, 214000, 4, 2, 2, -214000, 0, 10500000, 0, 0, 10500000, 18, 0, 10500000, 20, 0, 2, 25000, 2000000, 0, 8, 0, -189000, 0, 0, 214000, -189000, 0, 0, 10500000, 3, 31500000, 0, 0, 1, 0, 0, 0, 5, 0, 0, 0, 0, 0, 0, 3928500, 10, 262500, 10237500, 0, 17500, 900000, 15066000, -1.8, 2.95, 4000000, 15066000, 0, -434000),
(1, 2, 3928500, 10237500, 900000, 15066000, 0, 2.95, 15066000, 5, 'content', 5, 'Average expectations', 0, 0, 0, 0, 'No dividend paid', 0, 0, 0, 500000, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 30000, 0, 0, 54900, 234400, 4, 3, 3, -234400, 0, 10500000, 0, 0, 10500000, 18, 0, 10500000, 20, 0, 2, 19642, 2000000, 0, 8, 0, -214758, 0, 0, 448400, -403758, 16967000, 16967000, 10237500, 3, 30712500, 16967000, 1370000, 2.7, 0, 0, 0, 10, 0, 0, 0, 0, 0, 0, 3230742, 10, 255938, 9981562, 55, 17000, 1400000, 14612304, -0.41, 2.94, 4000000, 14612304, 0, -453696),
(1, 3, 3230742, 9981562, 1400000, 14612304, 0, 2.94, 14612304, 5, 'content', 5, 'Average expectations', 16967000, 1370000, 100000, 0.68, 'In line with rival companies', 0, 2000000, 0, 0, 0, 400000, 100000, 5942342, 5912631, 234390, 0, 0, 5762752, 7700, 0, -84511, 30000, 20000, 16500, 50588, 348338, 1.53, 1.18, 1.01, -432849, 850, 10500000, 2000000, 0, 12500000, 18, 0, 12500000, 20, 0, 2, 16154, 2000000, 0, 8, 0, -416695, 5912631, -84511, 796738, -820453, 15385000, 32352000, 11981562, 3, 35944688, 26426200, 2046280, 2.7, 0, 0, 1, 11, 0, 0, 0, 0, 0, 0, 832047, 10, 299539, 11682023, 90, 18000, 1000000, 13514070, -1.22, 2.9, 4000000, 13514070, 0, -1098234),
(1, 4, 832047, 11682023, 1000000, 13514070, 0, 2.9, 13514070, 5, 'content', 5, 'Average expectations', 26426200, 2046280, 150000, 1.11, 'In line with rival companies', 0, 0, 0, 0, 200000, 0, 0, 12985096, 12985096, 587705, 58245, 219316, 12113667, 50057, 3230, 561285, 30000, 12000, 0, 43390, 342640, 0.91, 0.65, 0.8, 218645, 1788, 12500000, 0, 0, 12500000, 18, 218645, 12281355, 20, 0, 2, 4160, 2000000, 0, 8, 0, 222805, 18897728, 476774, 1139378, -597648, 8106000, 34532200, 11682023, 3, 35046068, 21590460, 1682790, 4.3, 0, 0, 1, 10, 2, 0, 0, 0, 0, 0, 1119352, 10, 292051, 11389972, 99, 14500, 800000, 13309324, 0.68, 2.92, 4000000, 13309324, 0, -204746);

-- The overhead departments' staffing in each period (as in the sample company database).
INSERT INTO teams_status_overheads (tem_num, tsfo_per, tsfo_sect, tsfo_ohno, tsfo_secmrkeffort, tsfo_countrypreference, tsfo_jobsizepreference, tsfo_ovhdesc, tsfo_ovhcompnumstaff, tsfo_ovhcompnumnew, tsfo_ovhcompnumpayoff, tsfo_ovhagennumstaff, tsfo_ovhcompstaffcost, tsfo_ovhcomprecruittraincost, tsfo_ovhcomppayoffcost, tsfo_ovhagencost) VALUES
(1, 1, 0, 1, 0, '', '', 'Marketing', 3, 3, 0, 0, 30000, 18000, 0, 0),
(1, 1, 0, 2, 0, '', '', 'Head Office', 4, 4, 0, 0, 45000, 24000, 0, 0),
(1, 1, 0, 3, 0, '', '', 'QHSE', 2, 2, 0, 0, 21000, 14000, 0, 0),
(1, 1, 0, 4, 0, '', '', 'Measurement', 2, 2, 0, 0, 20000, 12000, 0, 0),
(1, 2, 0, 1, 0, '', '', 'Marketing', 3, 0, 0, 0, 30000, 0, 0, 0),
(1, 2, 0, 2, 0, '', '', 'Head Office', 4, 0, 0, 0, 45000, 0, 0, 0),
(1, 2, 0, 3, 0, '', '', 'QHSE', 3, 1, 0, 0, 31500, 7000, 0, 0),
(1, 2, 0, 4, 0, '', '', 'Measurement', 3, 1, 0, 0, 30000, 6000, 0, 0),
(1, 3, 0, 1, 0, '', '', 'Marketing', 4, 1, 0, 0, 40000, 6000, 0, 0),
(1, 3, 0, 2, 0, '', '', 'Head Office', 6, 2, 0, 1, 67500, 12000, 0, 14500),
(1, 3, 0, 3, 0, '', '', 'QHSE', 3, 0, 0, 1, 31500, 0, 0, 13750),
(1, 3, 0, 4, 0, '', '', 'Measurement', 4, 1, 0, 0, 40000, 6000, 0, 0),
(1, 4, 0, 1, 0, '', '', 'Marketing', 4, 0, 0, 0, 40000, 0, 0, 0),
(1, 4, 0, 2, 0, '', '', 'Head Office', 7, 1, 0, 1, 78750, 6000, 0, 14500),
(1, 4, 0, 3, 0, '', '', 'QHSE', 4, 1, 0, 0, 42000, 7000, 0, 0),
(1, 4, 0, 4, 0, '', '', 'Measurement', 5, 1, 0, 1, 50000, 6000, 0, 13000);

-- we_num 0 marks a row that is not a world event (left out of the screen).
INSERT INTO teams_world_events (tem_num, twe_per, we_num, joo_jobnum, img_id, twe_impactdetail, twe_impactcat, twe_impactnature, twe_impactfurtherinfo) VALUES
(1, 3, 4, 103, 'climate_floods', 'Flooding closed the site of job 103 for a week.', 'Job costs', 'Adverse', 'The lost time added to the cost of job 103.'),
(1, 4, 6, 201, 'labour_visa', 'Tighter visa rules made it harder to recruit overseas labour for job 201.', 'Labour', 'Adverse', 'More subcontract labour had to be used.'),
(1, 4, 7, 0, 'finance_shares', 'A rally in construction shares lifted the company share price.', 'Share price', 'Beneficial', 'The share price rose by 1%.'),
(1, 4, 8, 0, 'energy_gas', 'Gas prices fell back after a mild autumn.', 'Job costs', 'Beneficial', 'Site running costs were a little lower.'),
(1, 4, 0, 0, 'misc_', 'No further world events this period.', 'Job costs', 'Adverse', '');
