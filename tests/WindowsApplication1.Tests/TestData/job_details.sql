-- Job details and their drill-downs (Jobs/JobDetailsTests.vb), on top of base.sql (team 1, current period 5).
-- 103 design and build, in progress: identified in period 1, planned for periods 3 to 6, processed in 3 and 4.
-- 101 build only, completed late: planned for period 3 only, finished in period 4.
-- 102 design and build, completed early: planned for periods 3 to 5, finished part way through period 4.
-- 104 bid and lost; 105 identified, never bid.
-- Figures: the sector overmanning limits are in base.sql (Energy 10 %, Building and Commercial 20 %), the cost of
-- an ineffective labourer is 12,000 a year.

INSERT INTO countrys (cou_id, img_id, cou_name, cou_profile, cou_beingused, cou_numjobs, cou_subcost) VALUES
('UK', 'flag_uk', 'United Kingdom', 'Home market.', 1, 5, 1),
('DE', 'flag_germany', 'Germany', 'Industrial clients.', 1, 0, 1.12);

INSERT INTO images (img_id, img_img) VALUES ('flag_uk', NULL), ('flag_germany', NULL);

INSERT INTO clients (cli_name, cou_id, cli_profile, cli_prioritylevel, cli_maxjobs, cli_startpertouse, cli_endpertouse, cli_bimmodeltobeused, cli_procrelimportant, cli_procrelper, cli_procreldesc, cli_jobret, cli_jobpen, cli_jobbonus, cli_beingused, cli_numjobs, cli_status, cli_statusdesc, cli_type) VALUES
('Severn Power Generation', 'UK', 'An industrial owner-operator.', 2, 4, 1, 12, 0, 0, 0, '', 5, 2, 1, 1, 2, 'A', 'Active', 'Private industrial'),
('Midlands Health Trust', 'UK', 'A public body working to fixed budgets.', 3, 4, 1, 12, 1, 0, 0, '', 3, 2, 1.5, 1, 1, 'A', 'Active', 'Public sector'),
('Northern Rail Partnership', 'UK', 'A public body working to fixed budgets.', 2, 4, 1, 12, 0, 0, 0, '', 5, 2, 1, 1, 1, 'A', 'Active', 'Public sector'),
('Anglia Water Services', 'UK', 'A regulated utility.', 1, 4, 1, 12, 0, 0, 0, '', 5, 1.5, 1, 1, 1, 'A', 'Active', 'Utility');

INSERT INTO consultants_details (cod_num, cod_name, cou_id, cod_bimrating, cod_profile, cod_unavailable, cod_unavailablereason) VALUES
(1, 'Carter Design Partnership', 'UK', 3, 'Multi-disciplinary designers.', '', ''),
(6, 'Ingenieurburo Kraft', 'DE', 3, 'Process and industrial engineers.', '', '');

INSERT INTO project_managers_details (prd_num, prd_name, cou_id, prd_age, prd_qualifications, prd_salary, prd_profile, prd_joindate, prd_employer, prd_duplicate, prd_dupfrom, prd_unavailable, prd_unavailablereason) VALUES
(1, 'Sarah Whitfield', 'UK', 44, 'BSc Civil Engineering', 72000, 'Steady and well-organised.', 1, 0, 0, 0, '', ''),
(2, 'Tom Okafor', 'UK', 38, 'MEng, CEng', 68000, 'Strong on programme control.', 1, 0, 0, 0, '', ''),
(3, 'Graham Lowe', 'UK', 56, 'HNC Building', 60000, 'Very experienced on site.', 1, 0, 0, 0, '', ''),
(4, 'Aisling Byrne', 'UK', 41, 'BEng', 66000, 'Calm under pressure.', 1, 0, 0, 0, '', '');

-- The project managers' history reads the team's expectation of its managers in each processed period.
INSERT INTO teams_status (tem_num, tsf_per, tsf_initprjmanexplevel, tsf_initprjmanexpleveldesc) VALUES
(1, 3, 5, 'Average expectations'), (1, 4, 5, 'Average expectations');

INSERT INTO jobs_on_offer (joo_jobnum, joo_per, cou_id, joo_type, joo_bimmodelused, joo_typedesc, joo_size, joo_sizedesc, joo_sizeid, joo_approxval, joo_dur, joo_desc, joo_loc, joo_sect, joo_sectdesc, cli_name, joo_estlabman, joo_estdesfee, joo_estdescost, joo_estbldcost, joo_estsitecost, joo_estbasecost, joo_estbldcostratio, joo_estsitecostratio, joo_compbidcompetbid) VALUES
(103, 1, 'UK', 'DB', 0, 'Design and Build', 'L', 'Large', 1, 8500000, 4, 'Wind farm substation', 'Norwich', 4, 'Energy', 'Severn Power Generation', 160, 8, 512000, 6400000, 800000, 7712000, 40000, 5000, 0),
(101, 1, 'UK', 'BO', 0, 'Build Only', 'S', 'Small', 3, 1200000, 1, 'Station footbridge', 'York', 3, 'Transport', 'Northern Rail Partnership', 25, 0, 0, 1000000, 150000, 1150000, 40000, 6000, 0),
(102, 1, 'UK', 'DB', 1, 'Design and Build', 'M', 'Medium', 2, 6000000, 3, 'Outpatients block', 'Derby', 2, 'Building and Commercial', 'Midlands Health Trust', 120, 5, 240000, 4800000, 600000, 5640000, 40000, 5000, 0),
(104, 1, 'UK', 'BO', 0, 'Build Only', 'M', 'Medium', 2, 4000000, 3, 'Water main replacement', 'Reading', 5, 'Water and Sewage', 'Anglia Water Services', 92, 0, 0, 3700000, 543000, 4243000, 40217, 5902, 4592000),
(105, 1, 'UK', 'BO', 0, 'Build Only', 'S', 'Small', 3, 1500000, 2, 'Steel fabrication shed', 'Bristol', 4, 'Energy', 'Severn Power Generation', 35, 0, 0, 1400000, 175000, 1575000, 40000, 5000, 0);

INSERT INTO jobs_on_offer_period_details (joo_jobnum, joop_per, joop_estbldcost, joop_estsitecost, joop_estlabman, joop_planpercomp) VALUES
(103, 1, 1600000, 200000, 40, 25), (103, 2, 1600000, 200000, 40, 50), (103, 3, 1600000, 200000, 40, 75), (103, 4, 1600000, 200000, 40, 100),
(101, 1, 1000000, 150000, 25, 100),
(102, 1, 1600000, 200000, 40, 33), (102, 2, 1600000, 200000, 40, 67), (102, 3, 1600000, 200000, 40, 100),
(104, 1, 1233000, 181000, 31, 33), (104, 2, 1233000, 181000, 31, 67), (104, 3, 1234000, 181000, 30, 100),
(105, 1, 700000, 87500, 17.5, 50), (105, 2, 700000, 87500, 17.5, 100);

INSERT INTO jobs_on_offer_risks (joo_jobnum, joor_num, joor_desc, joor_likelihooddesc, joor_likelihoodid, joor_impactcost, joor_jobdelay, joor_bimredcost) VALUES
(103, 1, 'Ground conditions worse than surveyed', 'Medium', 2, 320000, 5, 0),
(103, 2, 'Severe weather during critical works', 'Medium', 2, 300000, 15, 1),
(101, 1, 'Clashes with existing utilities', 'Medium', 2, 23000, 15, 0),
(102, 1, 'Clashes with existing utilities', 'High', 1, 200000, 10, 1),
(102, 2, 'Late delivery of structural steelwork', 'Low', 3, 150000, 0, 0),
(104, 1, 'Late delivery of structural steelwork', 'High', 1, 215000, 10, 0),
(105, 1, 'Archaeological finds on site', 'Low', 3, 46000, 0, 0);

INSERT INTO teams_jobs_identified (tem_num, joo_jobnum, tji_per, tji_status, tji_statusdesc, tji_procsubmitted, tji_procsuccessful, tji_proccomment, tji_oncost, tji_markup, tji_bid, tji_clirelwhenbidding, tji_valratio, prd_num, cod_num, tji_codname, tji_exprat, tji_bimrat, tji_perfin, tji_compstatus) VALUES
(1, 103, 1, 'IN_PROGRESS', 'In progress', 1, 1, '', 400000, 8, 8761000, 'satisfactory', 54756, 0, 6, 'Ingenieurburo Kraft', 4, 3, 0, ''),
(1, 101, 1, 'COMPLETED', 'Completed late', 1, 1, '', 45000, 9, 1303000, 'poor', 52120, 0, 0, '', 0, 0, 4, 'L'),
(1, 102, 1, 'COMPLETED', 'Completed early', 1, 1, '', 100000, 6, 6000000, 'good', 50000, 0, 1, 'Carter Design Partnership', 5, 3, 4, 'E'),
(1, 104, 1, 'PROCUREMENT_UNSUCCESSFUL', 'Procurement unsuccessful', 1, 0, 'A rival bid of 4,592,000 was lower than yours.', 215000, 12, 4993000, 'satisfactory', 54272, 0, 0, '', 0, 0, 0, ''),
(1, 105, 1, 'NO_ATTEMPT_TO_PROCURE', 'No attempt made to procure', 0, 0, '', 0, 0, 0, '', 0, 0, 0, '', 0, 0, 0, '');

-- The bid for 103 as decided in period 2: base cost 7,712,000 + project manager 60,000 + contingencies 340,000, mark-up 8 %.
INSERT INTO teams_decisions_procurement (tem_num, tdp_per, joo_jobnum, joo_type, joo_sect, tdp_submitted, cod_num, tdp_reqcodname, tdp_oncostrisk, tdp_oncostprjman, tdp_oncost, tdp_markup, tdp_bid) VALUES
(1, 2, 103, 'DB', 4, 1, 6, 'Ingenieurburo Kraft', 340000, 60000, 400000, 8, 8761000);

INSERT INTO teams_decisions_risks (tem_num, tdr_per, joo_jobnum, joor_num, tdr_contingency, joor_desc, joor_likelihooddesc, joor_impactcost) VALUES
(1, 2, 103, 1, 160000, 'Ground conditions worse than surveyed', 'Medium', 320000),
(1, 2, 103, 2, 180000, 'Severe weather during critical works', 'Medium', 300000),
(1, 2, 102, 1, 40000, 'Clashes with existing utilities', 'High', 200000),
(1, 2, 102, 2, 60000, 'Late delivery of structural steelwork', 'Low', 150000);

-- Risk 1 of job 102 struck in period 4: 100,000 adjusted to 90,000.
INSERT INTO teams_ongoing_jobs_risks (tem_num, joo_jobnum, tojr_per, joor_num, tojr_desc, tojr_riskcost, tojr_affinvonriskcost, tojr_affqhseonriskcost, tojr_affprjmanonriskcost, tojr_affbimonriskcost, tojr_adjriskcost, tojr_delayincurred, tojr_jobdelay, tojr_affinvonjobdelay, tojr_adjjobdelay) VALUES
(1, 102, 4, 1, 'Clashes with existing utilities', 100000, -1, 0.5, -0.5, -9, 90000, 1, 10, -2, 9.8);

INSERT INTO teams_ongoing_jobs (tem_num, joo_jobnum, toj_per, prd_num, toj_prdname, toj_planlabman, toj_ownlabstart, toj_sublabstart, toj_ownlabnew, toj_ownlabto, toj_sublabadd, toj_sublabrel, toj_ownlaballoc, toj_sublaballoc, toj_totlaballoc, toj_inefflabdelay, toj_inefflabovermanning, toj_inefflab, toj_efflab, toj_prjmansal, toj_prjmanadjweighting, toj_prjmanresflag, toj_descost, toj_expbldcost, toj_expbldcostaff, toj_actbldcost, toj_sitecostlab, toj_expsitecost, toj_expsitecostaff, toj_actsitecost, toj_riskcost, toj_adjriskcost, toj_penalty, toj_addlabcostom, toj_addlabcostec, toj_addlabtrainingcost, toj_addlabsubpremium, toj_totcost, toj_expval, toj_expvalaff, toj_actval, toj_actvalaff, toj_meaval, toj_bonusearlycomplete, toj_totval, toj_totprofit, toj_planpercomp, toj_actpercomp, toj_compsched, toj_compratio, toj_cumulval, toj_cumulcost, toj_cumulprofit) VALUES
(1, 103, 3, 3, 'Graham Lowe', 40, 0, 0, 24, 0, 16, 0, 24, 16, 40, 1.5, 0, 1.5, 38.5, 15000, 4, 1, 120000, 1540000, 0, 1540000, 200000, 200000, 0, 200000, 0, 0, 0, 0, 0, 12000, 9600, 1896600, 2000000, 0, 2000000, 0, 2000000, 0, 2000000, 103400, 25, 22, 'B', 0, 2000000, 1896600, 103400),
(1, 103, 4, 4, 'Aisling Byrne', 40, 24, 16, 4, 0, 2, 0, 28, 18, 46, 1.8, 0.2, 2, 44, 16500, 6.5, 0, 140000, 1760000, 0, 1760000, 230000, 230000, 0, 230000, 0, 0, 0, 600, 0, 2000, 1200, 2150300, 2500000, 0, 2500000, 0, 2500000, 0, 2500000, 349700, 50, 47, 'B', 0, 4500000, 4046900, 453100),
(1, 101, 3, 1, 'Sarah Whitfield', 25, 0, 0, 10, 0, 6, 0, 10, 6, 16, 0.6, 0, 0.6, 15.4, 18000, 5, 0, 0, 616000, 0, 616000, 96000, 96000, 0, 96000, 0, 0, 0, 0, 0, 5000, 3600, 738600, 770000, 0, 770000, 0, 770000, 0, 770000, 31400, 100, 60, 'B', 0, 770000, 738600, 31400),
(1, 101, 4, 1, 'Sarah Whitfield', 0, 10, 6, 0, 3, 0, 2, 7, 4, 11, 0.4, 0, 0.4, 10.6, 18000, 7, 0, 0, 424000, 0, 424000, 66000, 66000, 0, 66000, 0, 0, 26000, 0, 0, 0, 2400, 536400, 520000, 0, 520000, 0, 520000, 0, 520000, -16400, 100, 100, 'L', 2, 1290000, 1275000, 15000),
(1, 102, 3, 2, 'Tom Okafor', 40, 0, 0, 30, 0, 10, 0, 30, 10, 40, 0, 0, 0, 40, 17000, 8, 0, 80000, 1600000, 0, 1600000, 200000, 200000, 0, 200000, 0, 0, 0, 0, 0, 15000, 6000, 1918000, 2000000, 0, 2000000, 0, 2000000, 0, 2000000, 82000, 33, 40, 'O', 0, 2000000, 1918000, 82000),
(1, 102, 4, 2, 'Tom Okafor', 40, 30, 10, 5, 1, 7, 0, 34, 17, 51, 0.5, 2.5, 3, 48, 17000, 8.5, 0, 80000, 1920000, -1.5, 1891200, 255000, 255000, 1, 257550, 100000, 90000, 0, 7500, 57600, 2500, 4200, 2407550, 2400000, 1, 2424000, -0.5, 2411880, 48000, 2459880, 52330, 67, 100, 'A', 0.6, 4459880, 4325550, 134330);

-- The controller writes every figure of a processed period; those the rows above leave out are 0.
UPDATE teams_ongoing_jobs SET toj_proccomplete = coalesce(toj_proccomplete, 1), toj_cliret = coalesce(toj_cliret, 0),
  toj_clipen = coalesce(toj_clipen, 0), toj_clibonus = coalesce(toj_clibonus, 0),
  toj_totlabstart = coalesce(toj_totlabstart, toj_ownlabstart + toj_sublabstart), toj_ownlabti = coalesce(toj_ownlabti, 0),
  toj_ownlabpay = coalesce(toj_ownlabpay, 0), toj_jobdelay = coalesce(toj_jobdelay, 0),
  toj_jobdelayaff = coalesce(toj_jobdelayaff, 0), toj_adjjobdelay = coalesce(toj_adjjobdelay, 0),
  toj_prjmantakenover = coalesce(toj_prjmantakenover, 0), toj_prjmanreloc = coalesce(toj_prjmanreloc, 0),
  toj_prjmanrc = coalesce(toj_prjmanrc, 0), toj_prjmanpc = coalesce(toj_prjmanpc, 0), toj_prjmanpaidoff = coalesce(toj_prjmanpaidoff, 0),
  toj_prjmanpaygrudgeper = coalesce(toj_prjmanpaygrudgeper, 0), toj_prjmanbonus = coalesce(toj_prjmanbonus, 0),
  toj_prjmanbonuscost = coalesce(toj_prjmanbonuscost, 0), toj_prjmanbasicweighting = coalesce(toj_prjmanbasicweighting, toj_prjmanadjweighting),
  toj_prjmanweightingaff = coalesce(toj_prjmanweightingaff, 0), toj_prjmanresdisgrudgeper = coalesce(toj_prjmanresdisgrudgeper, 0),
  toj_minsitecostadj = coalesce(toj_minsitecostadj, 0), toj_riskcostaff = coalesce(toj_riskcostaff, 0),
  toj_addlabownlabpayoff = coalesce(toj_addlabownlabpayoff, 0), toj_actvalcomp = coalesce(toj_actvalcomp, toj_actval);

-- What changed the figures of job 102 (only non-zero changes are listed by the drill-downs).
INSERT INTO teams_period_affects (tem_num, joo_jobnum, tpaf_per, tpaf_what, tpaf_affector, tpaf_desc, tpaf_change, tpaf_typechange) VALUES
(1, 102, 3, 'EXPBLDCOST', 1, '', 0.8, '%'),
(1, 102, 4, 'EXPBLDCOST', 1, '', 0.5, '%'),
(1, 102, 4, 'EXPBLDCOST', 2, '', 0, '%'),
(1, 102, 4, 'EXPBLDCOST', 3, '', -1.5, '%'),
(1, 102, 4, 'EXPBLDCOST', 101, 'The investment in Modular Systems Ltd', -0.5, '%'),
(1, 102, 4, 'EXPSITECOST', 2, 'Regional labour shortages', 1, '%'),
(1, 102, 4, 'EXPVAL', 1, '', 2, '%'),
(1, 102, 4, 'EXPVAL', 6, '', -1, '%'),
(1, 102, 4, 'ACTVAL', 1, '', -0.5, '%');
