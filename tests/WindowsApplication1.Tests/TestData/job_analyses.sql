-- Rows for the jobs analysis, its charts, the procurement analysis and the tender report (team 1, current
-- period 5, last processed period 4). Six jobs in every state:
--   101 completed late (periods 3-4), 102 completed on time (period 4), 103 completed early (period 4),
--   104 won in period 2 and about to start, 105 bid and lost to a rival company, 106 never bid.
-- Bids of period 3 (tji_per 2) are jobs 104 and 105; team 2 also bid for 104.

INSERT INTO countrys (cou_id, img_id, cou_name, cou_profile, cou_beingused, cou_numjobs, cou_subcost) VALUES
('UK', 'flag_uk', 'United Kingdom', '', 1, 4, 1.0),
('NL', 'flag_holland', 'Netherlands', '', 1, 2, 1.08),
('FR', 'flag_france', 'France', '', 1, 0, 1.1),
('US', 'flag_usa', 'United States', '', 0, 0, 1.15);

INSERT INTO images (img_id, img_img) VALUES ('flag_uk', NULL), ('flag_holland', NULL);

INSERT INTO clients (cli_name, cou_id, cli_beingused) VALUES
('Northern Rail Partnership', 'UK', 1),
('Anglia Water Services', 'UK', 1),
('Delta Waterways Authority', 'NL', 1),
('Outback Minerals', 'US', 0);

INSERT INTO jobs_on_offer (joo_jobnum, joo_per, cou_id, joo_type, joo_bimmodelused, joo_typedesc, joo_sizedesc, joo_approxval, joo_dur, joo_desc, joo_loc, joo_sect, joo_sectdesc, cli_name, joo_estlabman, joo_estdesfee, joo_estdescost, joo_estbldcost, joo_estsitecost, joo_compbidcompetcomp, joo_compbidcompetbid) VALUES
(101, 1, 'UK', 'BO', 0, 'Build only', 'Small', 1200000, 2, 'Rail station upgrade', 'York', 3, 'Transport', 'Northern Rail Partnership', 30, 0, 0, 900000, 150000, 0, 0),
(102, 1, 'UK', 'DB', 1, 'Design and build', 'Medium', 2500000, 1, 'Shopping centre refurbishment', 'Leeds', 2, 'Building and Commercial', 'Northern Rail Partnership', 60, 5, 90000, 1800000, 300000, 0, 0),
(103, 1, 'NL', 'BO', 0, 'Build only', 'Medium', 3500000, 2, 'Wastewater treatment works', 'Delft', 5, 'Water and Sewage', 'Delta Waterways Authority', 80, 0, 0, 2600000, 400000, 0, 0),
(104, 2, 'UK', 'DB', 0, 'Design and build', 'Large', 9500000, 4, 'Wind farm substation', 'Hull', 4, 'Energy', 'Anglia Water Services', 150, 5, 350000, 7000000, 1100000, 1, 9900000),
(105, 2, 'UK', 'BO', 0, 'Build only', 'Small', 2000000, 2, 'Water main replacement', 'Norwich', 5, 'Water and Sewage', 'Anglia Water Services', 40, 0, 0, 1500000, 250000, 2, 1950000),
(106, 2, 'NL', 'BO', 0, 'Build only', 'Small', 1500000, 2, 'Steel fabrication shed', 'Utrecht', 1, 'Industrial', 'Delta Waterways Authority', 35, 0, 0, 1100000, 200000, 0, 0);

INSERT INTO teams_jobs_identified (tem_num, joo_jobnum, tji_per, tji_status, tji_statusdesc, tji_procstageflag, tji_procstagedesc, tji_procsubmitted, tji_procsuccessful, tji_reasonforjobloss, tji_reasonforjoblossdesc, tji_proccomment, tji_oncost, tji_markup, tji_bid, tji_clirelwhenbidding, tji_cumulwrkloadafterproc, tji_valratio, prd_num, cod_num, tji_codname, tji_exprat, tji_bimrat, tji_perfin, tji_compstatus) VALUES
(1, 101, 1, 'COMPLETED', 'Completed late', 3, 'Bid submitted', 1, 1, '', '', 'Your bid was the most competitive and the job was awarded to you.', 10, 8, 1300000, 'Good', 5000000, 43333, 1, 0, '', 0, 0, 4, 'L'),
(1, 102, 1, 'COMPLETED', 'Completed on time', 3, 'Bid submitted', 1, 1, '', '', 'Your bid was the most competitive and the job was awarded to you.', 10, 14, 2600000, 'Good', 7600000, 43333, 2, 1, 'Arup Design', 3, 3, 4, 'O'),
(1, 103, 1, 'COMPLETED', 'Completed early', 3, 'Bid submitted', 1, 1, '', '', 'Your bid was the most competitive and the job was awarded to you.', 10, 10, 3600000, 'Good', 11200000, 45000, 3, 0, '', 0, 0, 4, 'E'),
(1, 104, 2, 'IN_PROGRESS', 'In progress', 3, 'Bid submitted', 1, 1, '', '', 'Your bid was the most competitive and the job was awarded to you.', 10, 6, 9800000, 'Good', 21000000, 65333, 0, 1, 'Arup Design', 3, 3, 0, ''),
(1, 105, 2, 'PROCUREMENT_UNSUCCESSFUL', 'Procurement unsuccessful', 3, 'Bid submitted', 1, 0, 'NMC', 'Not the most competitive bid', 'Your bid was not the most competitive.', 10, 12, 2050000, 'Average', 21000000, 0, 0, 0, '', 0, 0, 0, ''),
(1, 106, 2, 'NO_ATTEMPT_TO_PROCURE', 'No attempt made to procure', 0, 'Identified', 0, 0, '', '', '', 0, 0, 0, '', 0, 0, 0, 0, '', 0, 0, 0, ''),
(2, 104, 2, 'PROCUREMENT_UNSUCCESSFUL', 'Procurement unsuccessful', 3, 'Bid submitted', 1, 0, 'NMC', 'Not the most competitive bid', 'Your bid was not the most competitive.', 10, 9, 10100000, 'Average', 0, 0, 0, 0, '', 0, 0, 0, '');

INSERT INTO teams_ongoing_jobs (tem_num, joo_jobnum, toj_per, toj_ownlaballoc, toj_sublaballoc, toj_inefflab, toj_prjmanadjweighting, toj_compratio, toj_penalty, toj_bonusearlycomplete, toj_meaval, toj_cliret, toj_cumulcost, toj_cumulprofit) VALUES
(1, 101, 3, 12, 4, 1, 1.0, 0, 0, 0, 390000, 5, 400000, -10000),
(1, 101, 4, 8, 0, 2, 0.5, 1.2, 15000, 0, 380000, 5, 800000, -20000),
(1, 102, 4, 45, 15, 3, 1.5, 1.0, 0, 0, 2250000, 3, 2000000, 250000),
(1, 103, 3, 40, 20, 0, 1.0, 0, 0, 0, 1800000, 5, 1600000, 160000),
(1, 103, 4, 30, 10, 2, 1.0, 0.8, 0, 20000, 1900000, 5, 3200000, 400000);

INSERT INTO jobs_on_offer_risks (joo_jobnum, joor_num, joor_desc, joor_likelihood, joor_likelihooddesc, joor_likelihoodid, joor_impactcost, joor_jobdelay, joor_bimredcost) VALUES
(101, 1, 'Ground conditions worse than surveyed', 'M', 'Medium', 2, 100000, 5, 0),
(101, 2, 'Late delivery of structural steelwork', 'L', 'Low', 3, 50000, 2, 0);

INSERT INTO teams_decisions_risks (tem_num, tdr_per, joo_jobnum, joor_num, tdr_contingency) VALUES
(1, 1, 101, 1, 20000),
(1, 1, 101, 2, 4000);

INSERT INTO teams_ongoing_jobs_risks (tem_num, joo_jobnum, tojr_per, joor_num, tojr_affinvonriskcost, tojr_affqhseonriskcost, tojr_affprjmanonriskcost, tojr_affbimonriskcost, tojr_adjriskcost, tojr_affinvonjobdelay, tojr_adjjobdelay) VALUES
(1, 101, 3, 1, 0, 1.5, 0.5, 0, 30000, 0, 5);

-- Rival companies: Albion and Bouygnet bid up to period 4; Coastline never bids, so it is not a rival.
INSERT INTO company_details (cd_num, cd_name, cou_id, cd_profile, cd_selected) VALUES
(1, 'Albion Civil Engineering', 'UK', '', 0),
(2, 'Bouygnet Travaux', 'FR', '', 0),
(3, 'Coastline Marine Works', 'NL', '', 1);

INSERT INTO jobs_on_offer_company_bids (joo_jobnum, cd_num, joob_per, joob_knownbidder, joob_markup, joob_bid) VALUES
(101, 2, 2, 1, 17, 1398000),
(104, 1, 3, 1, 8, 9900000),
(104, 2, 3, 0, 9, 9950000),
(105, 1, 3, 1, 6, 2100000),
(105, 2, 3, 0, 4, 1950000);

-- The limits of period 3 in round figures.
UPDATE teams_decisions_general SET tdg_initnumongoingjobs = 2, tdg_maxnumongoingjobs = 5, tdg_initfwdwrk = 20000000,
    tdg_initcapbseval = 8000000, tdg_inccapbse = 1000000, tdg_redcapbse = 500000, tdg_maxfwdwrkcbmult = 3
WHERE tem_num = 1 AND tdg_per = 3;
