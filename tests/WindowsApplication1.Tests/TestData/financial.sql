-- Rows for the financial-performance tests (tests/.../Financial): the team's status at the end of each
-- history period 1-4 (as in the sample company database), three investments (one went bust in period 3),
-- two jobs progressed in periods 3 and 4 with their investment benefits in period 4, a job the team did
-- not identify, the overhead departments' staff and marketing effort, and some consultant's report lines.

INSERT INTO images (img_id, img_img) VALUES ('flag_uk', NULL), ('flag_singapore', NULL);

INSERT INTO countrys (cou_id, img_id, cou_name, cou_profile, cou_beingused, cou_numjobs, cou_subcost) VALUES
('SG', 'flag_singapore', 'Singapore', 'Dense urban projects with strict safety regulation and high labour costs.', 1, 2, 1.18),
('UK', 'flag_uk', 'United Kingdom', 'Home market. Stable public spending on transport and water, with private commercial work concentrated in the large cities.', 1, 11, 1);

INSERT INTO jobs_on_offer (joo_jobnum, joo_per, joo_perstatus, joo_peryearqtr, cou_id, joo_type, joo_bimmodelused, joo_typedesc, joo_size, joo_sizedesc, joo_sizeid, joo_approxval, joo_dur, joo_desc, joo_loc, joo_sect, joo_sectdesc, cli_name, joo_numrisks, joo_numrevs, joo_estlabman, joo_estdesfee, joo_estdescost, joo_estbldcost, joo_estsitecost, joo_estbasecost, joo_estbldcostratio, joo_estsitecostratio, joo_senseprjmanallow, joo_senseriskcont, joo_senseoncost, joo_sensebidcost, joo_numknocompbids, joo_numunkcompbids, joo_compbidcompetcomp, joo_compbidcompetmarkup, joo_compbidcompetbid, joo_compbidclirel, joo_numpotbiddersly, joo_jobdesused, joo_allocated) VALUES
(101, 1, 'P', '2024 Q1', 'UK', 'BO', 0, 'Build Only', 'S', 'Small', 3, 1100000, 1, 'Rail station upgrade', 'Cardiff', 3, 'Transport', 'Northern Rail Partnership', 2, 0, 25, 0, 0, 1000000, 150000, 1150000, 40000, 6000, 16000, 29000, 45000, 1195000, 2, 1, 4, 11.5, 1332000, 0, 4, 0, 1),
(102, 1, 'P', '2024 Q1', 'UK', 'DB', 1, 'Design and Build', 'M', 'Medium', 2, 5200000, 2, 'Shopping centre refurbishment', 'Bristol', 2, 'Building and Commercial', 'Midlands Health Trust', 3, 0, 112, 8, 360000, 4500000, 498000, 5358000, 40179, 4446, 32000, 123000, 155000, 5513000, 2, 3, 7, 11.5, 6147000, 0, 6, 0, 1),
(106, 1, 'P', '2024 Q1', 'SG', 'DB', 0, 'Design and Build', 'M', 'Medium', 2, 3400000, 3, 'Shopping centre refurbishment', 'Singapore', 2, 'Building and Commercial', 'Marina Bay Properties', 2, 0, 75, 6, 180000, 3000000, 358000, 3538000, 40000, 4773, 49000, 129000, 178000, 3716000, 2, 1, 3, 3.5, 3846000, 0, 4, 0, 1);

INSERT INTO teams_jobs_identified (tem_num, joo_jobnum, tji_per, tji_status, tji_statusdesc, tji_procstageflag, tji_procstagedesc, tji_procsubmitted, tji_procsuccessful, tji_reasonforjobloss, tji_reasonforjoblossdesc, tji_proccomment, tji_oncost, tji_markup, tji_bid, tji_clirelwhenbidding, tji_cumulwrkloadafterproc, tji_valratio, prd_num, cod_num, tji_codname, tji_exprat, tji_bimrat, tji_perfin, tji_compstatus) VALUES
(1, 101, 1, 'COMPLETED', 'Completed late', 3, 'Bid submitted', 1, 1, '', '', 'Your bid was the most competitive and the job was awarded to you.', 45000, 9, 1303000, 'satisfactory', 1303000, 52120, 0, 0, '', 0, 0, 4, 'L'),
(1, 102, 1, 'COMPLETED', 'Completed on time', 3, 'Bid submitted', 1, 1, '', '', 'Your bid was the most competitive and the job was awarded to you.', 155000, 10, 6064000, 'satisfactory', 7367000, 54143, 0, 1, 'Carter Design Partnership', 4, 3, 4, 'O');

INSERT INTO teams_ongoing_jobs (tem_num, joo_jobnum, toj_per, toj_proccomplete, toj_cliret, toj_clipen, toj_clibonus, toj_planlabman, toj_ownlabstart, toj_sublabstart, toj_totlabstart, toj_ownlabti, toj_ownlabnew, toj_ownlabto, toj_ownlabpay, toj_sublabadd, toj_sublabrel, toj_ownlaballoc, toj_sublaballoc, toj_totlaballoc, toj_jobdelay, toj_jobdelayaff, toj_adjjobdelay, toj_inefflabdelay, toj_inefflabovermanning, toj_inefflab, toj_efflab, prd_num, toj_prdname, toj_prjmantakenover, toj_prjmansal, toj_prjmanreloc, toj_prjmanrc, toj_prjmanpc, toj_prjmanpaidoff, toj_prjmanpaygrudgeper, toj_prjmanbonus, toj_prjmanbonuscost, toj_prjmanbasicweighting, toj_prjmanweightingaff, toj_prjmanadjweighting, toj_prjmanresflag, toj_prjmanresdisgrudgeper, toj_descost, toj_expbldcost, toj_expbldcostaff, toj_actbldcost, toj_sitecostlab, toj_minsitecostadj, toj_expsitecost, toj_expsitecostaff, toj_actsitecost, toj_riskcost, toj_riskcostaff, toj_adjriskcost, toj_penalty, toj_addlabtrainingcost, toj_addlabcostom, toj_addlabcostec, toj_addlabownlabpayoff, toj_addlabsubpremium, toj_totcost, toj_expval, toj_expvalaff, toj_actval, toj_actvalaff, toj_meaval, toj_bonusearlycomplete, toj_totval, toj_totprofit, toj_actvalcomp, toj_planpercomp, toj_actpercomp, toj_compsched, toj_compratio, toj_cumulval, toj_cumulcost, toj_cumulprofit) VALUES
(1, 101, 3, 1, 5, 2, 1, 25, 0, 0, 0, 10, 0, 0, 0, 6, 0, 10, 6, 16, 10, 0, 10, 0.6, 0.4, 1, 15, 8, 'Dave Hennessy', 0, 14500, 0, 6000, 0, 0, 0, 0, 0, 3, 0, 3, 0, 0, 0, 600000, 0.8, 604800, 96000, 15000, 111000, 0, 111000, 49000, 2, 49980, 0, 5000, 1200, 0, 0, 3600, 796080, 781800, -1, 773982, -0.5, 770112, 0, 770112, -25968, 781800, 100, 60, 'B', 0, 770112, 796080, -25968),
(1, 102, 3, 1, 3, 2, 1.5, 56, 0, 0, 0, 35, 0, 0, 0, 23, 0, 35, 23, 58, 0, 0, 0, 2.2, 0, 2.2, 56, 2, 'Tom Okafor', 0, 17000, 0, 6000, 0, 0, 0, 5, 850, 8, 0, 8, 0, 0, 180000, 2250024, -0.7, 2234274, 257868, 0, 257868, 0, 257868, 0, 0, 0, 0, 17500, 0, 0, 0, 13800, 2727292, 3032000, 1.5, 3077480, -0.5, 3062093, 0, 3062093, 334801, 3032000, 50, 50, 'O', 0, 3062093, 2727292, 334801),
(1, 101, 4, 1, 5, 2, 1, 0, 10, 6, 16, 0, 0, 3, 0, 0, 2, 7, 4, 11, 0, 0, 0, 0.4, 0.3, 0.7, 10, 1, 'Sarah Whitfield', 1, 18000, 0, 6000, 12000, 8, 3, 0, 0, 7, 0, 7, 0, 0, 0, 400000, -0.5, 398000, 66000, 15000, 81000, 1, 81810, 0, 0, 0, 26060, 0, 900, 0, 0, 2400, 545170, 521200, -1.5, 513382, 0, 513382, 0, 513382, -31788, 1303000, 100, 100, 'L', 2, 1283494, 1341250, -57756),
(1, 102, 4, 1, 3, 2, 1.5, 56, 35, 23, 58, 0, 0, 0, 0, 0, 0, 35, 23, 58, 10, 0, 10, 2.2, 0, 2.2, 56, 2, 'Tom Okafor', 0, 17000, 0, 0, 0, 0, 0, 5, 850, 8, 0.5, 8.5, 0, 0, 180000, 2250024, -2, 2205024, 257868, 0, 257868, 1, 260447, 106000, -2.5, 103350, 0, 0, 0, 0, 0, 13800, 2780471, 3032000, 1.5, 3077480, 0, 3077480, 0, 3077480, 297009, 6064000, 100, 100, 'O', 1, 6139573, 5507763, 631810);

INSERT INTO investments (inv_num, inv_name, inv_desc, inv_profile, inv_usefrom, inv_bustperiod) VALUES
(1, 'Modular Systems Ltd', 'Off-site manufacture of building components', 'A growing manufacturer whose products cut build costs on site.', 1, 0),
(2, 'SafeSite Analytics', 'Site safety monitoring software', 'Software that reduces accidents and the cost of risks on site.', 1, 0),
(3, 'GreenConcrete plc', 'Low-carbon concrete producer', 'An innovative but thinly capitalised producer of low-carbon concrete.', 1, 3);

INSERT INTO teams_investments (tem_num, ti_per, inv_num, ti_initialvalue, ti_incinvest, ti_redinvest, ti_reqvalue, ti_goesbust, ti_bustvalue, ti_return, ti_retvalue, ti_finalvalue, ti_redinbuildcost, ti_redinriskcost, ti_redinjobdelay) VALUES
(1, 3, 1, 500000, 0, 0, 500000, 0, 0, 2.5, 12500, 500000, 0, 0, 0),
(1, 3, 3, 400000, 0, 0, 400000, 1, 100000, 0, 0, 0, 0, 0, 0),
(1, 4, 1, 500000, 0, 0, 500000, 0, 0, 2, 10000, 500000, 2000, 0, 0),
(1, 4, 2, 300000, 0, 0, 300000, 0, 0, 1.5, 4500, 300000, 0, 1060, 0);

INSERT INTO teams_period_affects (tem_num, joo_jobnum, tpaf_per, tpaf_what, tpaf_affector, tpaf_change) VALUES
(1, 0, 4, 'SHRPRC', 1, 0.8),
(1, 0, 4, 'SHRPRC', 2, -0.76),
(1, 0, 4, 'SHRPRC', 9, 0.25),
(1, 0, 4, 'SHRPRC', 205, 0.5),
(1, 101, 4, 'EXPBLDCOST', 101, -0.5),
(1, 102, 4, 'RISKCOST', 102, -1);

INSERT INTO teams_management_consultant_report (tem_num, tmcr_per, tmcr_type, joo_jobnum, tmcr_id, tmcr_cat, cou_id, tmcr_desc, tmcr_tutorialid, tmcr_nature, tmcr_subcat) VALUES
(1, 3, 1, 0, 1, 'FIN', '', 'The share price fell because the company made an operating loss.', 'share_price', 'Weakness', 'SHARE_PRICE'),
(1, 3, 1, 0, 2, 'FIN', '', 'GreenConcrete plc ceased trading; only part of the investment was recovered.', 'investments', 'Weakness', 'INVESTMENTS'),
(1, 4, 1, 0, 1, 'FIN', '', 'Spread the investments over companies with different risk profiles.', '', 'Advice', 'INVESTMENTS'),
(1, 4, 2, 0, 2, 'OVH', '', 'The QHSE department was understaffed for the amount of work on site.', 'overheads', 'Weakness', 'QHSE'),
(1, 4, 4, 101, 3, 'JOB', 'UK', 'Job 101 was completed late because too little labour was allocated.', 'labour', 'Weakness', 'LABOUR');
