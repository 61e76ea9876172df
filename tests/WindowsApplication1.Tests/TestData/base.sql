-- Base rows of every test database: competition AB, team 1, current period 5 in the early years.
-- Each test adds the rows its screen needs.

INSERT INTO parameter (par_compid, par_compdesc, par_compstat, par_ntc, par_ctly, par_lc, par_cpc, par_emailaddr, par_histturnover, par_histgp, par_histohcost, par_histop, par_histcash, par_histcompvalue, par_histfwdwrk, par_histfwdmrg, par_histshrprc, par_histclientsatisfaction, par_histbenchmrkstaff, par_histbenchhostaff, par_histbenchqhsestaff, par_histbenchmeastaff, par_histbenchohturnlvl, par_teamdatafolder, par_removevalrpt, par_autoemaildec, par_rptexportfolder) VALUES
('AB', 'Sample competition AB', 2, 3, 8, 12, 5, 'controller@example.org', 18897728, 476774, 1139378, -597648, 1119352, 13309324, 21590460, 1682790, 2.92, 4.3, 4, 6, 4, 5, 10000000, '', 0, 0, '');

INSERT INTO standards_a (std_lengthhist, std_lowbidrejected, std_costinefflabonsite, std_worstprjmanaffvalue, std_bestprjmanaffvalue) VALUES
(4, 10, 12000, -5, 5);

INSERT INTO standards_b (std_clirelaffprequal, std_clirelaffuncompbid, std_clirelaffcompbid, std_clirelaffjobwon, std_clirelaffworstprjman, std_clirelaffbestprjman, std_clirelaffworstconsult, std_clirelaffbestconsult, std_clirelaffleastconbim, std_clirelaffmostconbim, std_clirelaffjobaheadsched, std_clirelaffjobbehindsched, std_clirelaffbimjobcomp) VALUES
(1, -3, 2, 5, -6, 6, -4, 4, -2, 3, 2, -3, 3);

INSERT INTO standards_job_size (sjs_id, sjs_size, sjs_minbldcst, sjs_maxbldcst, sjs_mindur, sjs_maxdur, sjs_clirelaffjobfe, sjs_clirelaffjobfot, sjs_clirelaffjobfl, sjs_feaffcontcomp, sjs_fotaffcontcomp, sjs_flaffcontcomp) VALUES
(0, 'All sizes', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
(1, 'Large', 7000000, 12000000, 4, 6, 8, 4, -8, 1.5, 1, -1.5),
(2, 'Medium', 3000000, 7000000, 2, 4, 6, 3, -6, 1.2, 0.8, -1.2),
(3, 'Small', 800000, 3000000, 1, 2, 4, 2, -4, 1, 0.5, -1);

INSERT INTO standards_sectors (sec_sect, sec_desc, sec_abbrev, sec_minlabman, sec_maxlabman, sec_maxefflaboverman, sec_dbjob, sec_minnumknocompbids, sec_maxnumknocompbids, sec_minnumunkcompbids, sec_maxnumunkcompbids, sec_minnumjobrisks, sec_maxnumjobrisks, sec_maxvalueidentify) VALUES
(0, 'All sectors', 'ALL', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
(1, 'Industrial', 'IND', 20, 90, 15, 40, 1, 2, 1, 3, 2, 3, 40000000),
(2, 'Building and Commercial', 'B&C', 20, 90, 20, 60, 1, 2, 1, 3, 2, 3, 40000000),
(3, 'Transport', 'TRA', 20, 90, 15, 30, 1, 2, 1, 3, 2, 3, 40000000),
(4, 'Energy', 'ENE', 20, 90, 10, 50, 1, 2, 1, 3, 2, 3, 40000000),
(5, 'Water and Sewage', 'W&S', 20, 90, 20, 35, 1, 2, 1, 3, 2, 3, 40000000);

INSERT INTO standards_overhead_departments (sod_ohno, sod_desc, sod_compsalary, sod_agensalary, sod_comprecruittraincost, sod_comppayoffcost, sod_compreloccost, sod_compaddnumempper) VALUES
(0, 'General', 0, 0, 0, 0, 0, 0),
(1, 'Marketing', 40000, 52000, 6000, 10000, 0, 3),
(2, 'Head Office', 45000, 58000, 6000, 11000, 0, 3),
(3, 'QHSE', 42000, 55000, 7000, 10000, 0, 2),
(4, 'Measurement', 40000, 52000, 6000, 10000, 0, 3),
(5, 'Project Management', 0, 0, 8000, 15000, 12000, 0);

INSERT INTO standards_risk_factors (srf_recid, srf_desc, srf_chanceapplying, srf_minchance, srf_maxchance, srf_minimpactcst, srf_maximpactcst, srf_minjobdelay, srf_maxjobdelay) VALUES
(0, 'None', 0, 0, 0, 0, 0, 0, 0),
(1, 'High', 100, 60, 80, 3, 8, 10, 25),
(2, 'Medium', 100, 30, 50, 2, 6, 5, 15),
(3, 'Low', 100, 5, 20, 1, 4, 0, 10);

INSERT INTO period (per_per, per_status, per_yearqtr, per_startperdesc, per_endperdesc, per_decsubreq, per_decreturndate, per_decreturntime, per_emailexpaddinfostart, per_emailexpaddinfoend) VALUES
(1, 'History', '2024 Q1', '1 January 2024', '31 March 2024', 0, '', '', '', ''),
(2, 'History', '2024 Q2', '1 April 2024', '30 June 2024', 0, '', '', '', ''),
(3, 'History', '2024 Q3', '1 July 2024', '30 September 2024', 0, '', '', '', ''),
(4, 'History', '2024 Q4', '1 October 2024', '31 December 2024', 0, '', '', '', ''),
(5, 'Early Years', '2025 Q1', '1 January 2025', '31 March 2025', 1, '1 January 2025', '17:00', '', ''),
(6, 'Early Years', '2025 Q2', '1 April 2025', '30 June 2025', 1, '1 April 2025', '17:00', '', ''),
(7, 'Early Years', '2025 Q3', '1 July 2025', '30 September 2025', 1, '1 July 2025', '17:00', '', ''),
(8, 'Early Years', '2025 Q4', '1 October 2025', '31 December 2025', 1, '1 October 2025', '17:00', '', ''),
(9, 'Later Years', '2026 Q1', '1 January 2026', '31 March 2026', 1, '1 January 2026', '17:00', '', ''),
(10, 'Later Years', '2026 Q2', '1 April 2026', '30 June 2026', 1, '1 April 2026', '17:00', '', ''),
(11, 'Later Years', '2026 Q3', '1 July 2026', '30 September 2026', 1, '1 July 2026', '17:00', '', ''),
(12, 'Later Years', '2026 Q4', '1 October 2026', '31 December 2026', 1, '1 October 2026', '17:00', '', '');

INSERT INTO teams (tem_num, tem_trialonly, tem_password, tem_name, tem_loc, tem_sponsor, tem_group, tem_contactname, tem_contactadd, tem_contactteleno, tem_emailaddr, tem_cpc, tem_eycomp, tem_inlateryears, tem_forecastconfid, tem_mrkcompnumstaff, tem_estcompnumstaff, tem_hocompnumstaff, tem_qhsecompnumstaff, tem_meacompnumstaff, tem_noidllab, tem_cumulturnover, tem_cumulgp, tem_cumuloh, tem_cumulop, tem_fwdwrk, tem_fwdmrg, tem_clientsatisfaction, tem_cashaccbal, tem_capbseval, tem_investval, tem_compvalue, tem_gr, tem_shrprc, tem_shrexplevel, tem_numshares, tem_equity, tem_prjmanexplevel, tem_status1, tem_status2, tem_status3) VALUES
(1, 0, '', 'Redbrick Construction', 'Leeds', 'Northgate Business School', 'Group A', 'Helen Carter', 'Northgate Business School, Leeds', '0113 496 0101', 'h.carter@northgate.example', 5, 0, 0, '', 4, 0, 7, 4, 5, 12, 18897728, 476774, 1139378, -597648, 21590460, 1682790, 4.3, 1119352, 11389972, 800000, 13309324, 0, 2.92, 5, 4000000, 13309324, 5, 'Making decisions for period 5', '', ''),
(2, 0, '', 'Ironbridge Builders', 'Bristol', 'Harbourside College', 'Group A', 'Mark Ellis', 'Harbourside College, Bristol', '0113 496 0102', 'm.ellis@harbourside.example', 5, 0, 0, '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', ''),
(3, 0, '', 'Keystone Contractors', 'Cardiff', 'Westfield University', 'Group A', 'Anna Price', 'Westfield University, Cardiff', '0113 496 0103', 'a.price@westfield.example', 5, 0, 0, '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', ''),
(4, 1, '', 'Trial Team', 'Leeds', 'Controller', 'Trial', 'Course Controller', 'Controller, Leeds', '0113 496 0104', 'controller@example.org', 5, 0, 0, '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', '');

INSERT INTO teams_members (tem_num, tmb_id, tmb_name, tmb_job_title, tmb_profinst, tmb_grademember, tmb_playedbefore) VALUES
(1, 1, 'Laura Bennett', 'Managing Director', 'CIOB', 'Student member', 'No'),
(1, 2, 'James Osei', 'Finance Director', 'ICE', 'Graduate member', 'No'),
(1, 3, 'Sophie Kaur', 'Operations Director', 'RICS', 'Student member', 'Yes'),
(1, 4, 'Daniel Murphy', 'Commercial Director', 'CIOB', 'Student member', 'No'),
(2, 1, 'Oliver Grant', 'Director', 'CIOB', 'Student member', 'No'),
(2, 2, 'Maya Fischer', 'Director', 'CIOB', 'Student member', 'No'),
(2, 3, 'Ravi Shah', 'Director', 'CIOB', 'Student member', 'No');

INSERT INTO teams_performance_ratings (tem_num, tpr_baseper, tpr_totalrating, tpr_turnover, tpr_gpturnover, tpr_opturnover, tpr_compvalue, tpr_capitalemployed, tpr_contcomprate, tpr_fwdwrk, tpr_fwdmrg, tpr_shrprc, tpr_clientsatisfaction) VALUES
(1, 1, 1867, 0, 500, 350, 502, 0, 0, 0, 0, 295, 220),
(1, 2, 2719, 0, 500, 350, 487, 221, 0, 339, 274, 294, 254),
(1, 3, 2854, 99, 429, 34, 450, 360, 0, 529, 409, 290, 254),
(1, 4, 3722, 236, 626, 355, 444, 394, 320, 432, 337, 292, 286);

INSERT INTO teams_decisions_general (tem_num, tdg_per, tdg_initcashaccbal, tdg_initcapbseval, tdg_initinvest, tdg_initcompvalue, tdg_initequity, tdg_initfwdwrk, tdg_initfwdmrg, tdg_initnumongoingjobs, tdg_divpaid, tdg_inccapbse, tdg_redcapbse, tdg_noidllab, tdg_ilpayoff, tdg_maxinccapbse, tdg_capbseliq, tdg_maxnuminvest, tdg_maxincinvest, tdg_overdraftlimit, tdg_maxfwdwrkcbmult, tdg_maxnumongoingjobs, tdg_newrecruitlimit) VALUES
(1, 1, 5000000, 10500000, 0, 15500000, 15500000, 0, 0, 0, 0, 0, 0, 0, 0, 25, 10, 3, 500000, 2000000, 3, 6, 20),
(1, 2, 3928500, 10237500, 900000, 15066000, 15066000, 0, 0, 0, 0, 0, 0, 0, 0, 25, 10, 3, 500000, 2000000, 3, 6, 20),
(1, 3, 3230742, 9981562, 1400000, 14612304, 14612304, 16967000, 1370000, 3, 100000, 2000000, 0, 10, 0, 25, 10, 3, 500000, 2000000, 3, 6, 20),
(1, 4, 832047, 11682023, 1000000, 13514070, 13514070, 26426200, 2046280, 5, 150000, 0, 0, 6, 0, 25, 10, 3, 500000, 2000000, 3, 6, 20),
(1, 5, 1119352, 11389972, 800000, 13309324, 13309324, 21590460, 1682790, 4, 0, 0, 0, 12, 0, 25, 10, 3, 500000, 2000000, 3, 6, 20);
