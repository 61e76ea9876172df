-- Procurement decisions (EiFrmTemDecPro and its bid dialog): two jobs on offer in period 5 for team 1,
-- 401 build only and 403 design & build, with their risks, a known rival bidder, two consultants (one
-- unavailable in period 5) and two project managers for the salary range. The team identified both jobs
-- in period 4 and has had no other dealings with their clients, so each client relationship factor is
-- std_clirelaffprequal (1).

INSERT INTO countrys (cou_id, img_id, cou_name, cou_profile, cou_beingused, cou_numjobs, cou_subcost) VALUES
('UK', 'flag_uk', 'United Kingdom', 'Home market.', 1, 2, 1);

INSERT INTO images (img_id, img_img) VALUES
('flag_uk', NULL);

INSERT INTO clients (cli_name, cou_id, cli_profile, cli_prioritylevel, cli_maxjobs, cli_startpertouse, cli_endpertouse, cli_bimmodeltobeused, cli_procrelimportant, cli_procrelper, cli_procreldesc, cli_jobret, cli_jobpen, cli_jobbonus, cli_beingused, cli_numjobs, cli_status, cli_statusdesc, cli_type) VALUES
('Northern Rail Partnership', 'UK', 'A public body working to fixed budgets. Requires a good relationship before it will accept bids.', 2, 4, 1, 12, 1, 1, 5, 'poor', 5, 2, 1, 1, 1, 'A', 'Active', 'Public sector'),
('Midlands Health Trust', 'UK', 'A public body working to fixed budgets.', 3, 4, 1, 12, 1, 0, 0, '', 3, 2, 1.5, 1, 1, 'A', 'Active', 'Public sector');

INSERT INTO jobs_on_offer (joo_jobnum, joo_per, joo_perstatus, joo_peryearqtr, cou_id, joo_type, joo_bimmodelused, joo_typedesc, joo_size, joo_sizedesc, joo_sizeid, joo_approxval, joo_dur, joo_desc, joo_loc, joo_sect, joo_sectdesc, cli_name, joo_numrisks, joo_numrevs, joo_estlabman, joo_estdesfee, joo_estdescost, joo_estbldcost, joo_estsitecost, joo_estbasecost, joo_estbldcostratio, joo_estsitecostratio, joo_senseprjmanallow, joo_senseriskcont, joo_senseoncost, joo_sensebidcost, joo_numknocompbids, joo_numunkcompbids, joo_compbidcompetcomp, joo_compbidcompetmarkup, joo_compbidcompetbid, joo_compbidclirel, joo_numpotbiddersly, joo_jobdesused, joo_allocated) VALUES
(401, 4, 'P', '2024 Q4', 'UK', 'BO', 0, 'Build Only', 'M', 'Medium', 2, 4500000, 3, 'Tram depot', 'Reading', 3, 'Transport', 'Northern Rail Partnership', 2, 0, 105, 0, 0, 4200000, 493000, 4693000, 40000, 4695, 49000, 35000, 84000, 4777000, 1, 2, 1, 3, 4920000, 0, 5, 0, 1),
(403, 4, 'P', '2024 Q4', 'UK', 'DB', 0, 'Design and Build', 'S', 'Small', 3, 1500000, 2, 'Hotel and conference centre', 'Norwich', 2, 'Building and Commercial', 'Midlands Health Trust', 3, 0, 35, 6, 84000, 1400000, 180000, 1664000, 40000, 5143, 32000, 39000, 71000, 1735000, 1, 2, 1, 4, 1804000, 0, 5, 0, 1);

INSERT INTO jobs_on_offer_period_details (joo_jobnum, joop_per, joop_estbldcost, joop_estsitecost, joop_estlabman, joop_planpercomp) VALUES
(401, 1, 1400000, 164000, 35, 33),
(401, 2, 1400000, 164000, 35, 67),
(401, 3, 1400000, 165000, 35, 100),
(403, 1, 700000, 90000, 17.5, 50),
(403, 2, 700000, 90000, 17.5, 100);

INSERT INTO jobs_on_offer_risks (joo_jobnum, joor_num, rsk_num, rska_num, joor_desc, joor_likelihood, joor_likelihooddesc, joor_likelihoodid, joor_impactcost, joor_jobdelay, joor_jobdelaydesc, joor_bimredcost, joor_bimredlevel, joor_riskstrikes, joor_riskper) VALUES
(401, 1, 7, 1, 'Shortage of skilled labour', 'L', 'Low', 3, 192000, 0, 'no delay', 0, 0, 0, 2),
(401, 2, 5, 2, 'Clashes with existing utilities', 'L', 'Low', 3, 88000, 0, 'no delay', 0, 0, 0, 3),
(403, 1, 1, 1, 'Ground conditions worse than surveyed', 'L', 'Low', 3, 44000, 5, 'up to 5% of the planned duration', 0, 0, 0, 2),
(403, 2, 4, 2, 'Design changes requested by the client', 'M', 'Medium', 2, 58000, 15, 'up to 15% of the planned duration', 0, 0, 0, 2);

INSERT INTO teams_jobs_identified (tem_num, joo_jobnum, tji_per, tji_status, tji_statusdesc, tji_procstageflag, tji_procstagedesc, tji_procsubmitted, tji_procsuccessful, tji_reasonforjobloss, tji_reasonforjoblossdesc, tji_proccomment, tji_oncost, tji_markup, tji_bid, tji_clirelwhenbidding, tji_cumulwrkloadafterproc, tji_valratio, prd_num, cod_num, tji_codname, tji_exprat, tji_bimrat, tji_perfin, tji_compstatus) VALUES
(1, 401, 4, 'PROCUREMENT', 'At the procurement stage', 1, 'Bid being prepared', 0, 0, '', '', '', 0, 0, 0, '', 0, 0, 0, 0, '', 0, 0, 0, ''),
(1, 403, 4, 'PROCUREMENT', 'At the procurement stage', 1, 'Bid being prepared', 0, 0, '', '', '', 0, 0, 0, '', 0, 0, 0, 0, '', 0, 0, 0, '');

INSERT INTO company_details (cd_num, cd_name, cou_id, cd_profile, cd_selected) VALUES
(1, 'Albion Civil Engineering', 'UK', 'A large national contractor with aggressive pricing.', 1);

INSERT INTO jobs_on_offer_company_bids (joo_jobnum, cd_num, joob_per, joob_chanceofbidding, joob_knownbidder, joob_markup, joob_bid, joob_mostcompetitive) VALUES
(401, 1, 5, 70, 1, 3, 4920000, 1),
(403, 1, 5, 60, 1, 5.5, 1830000, 0);

INSERT INTO consultants_details (cod_num, cod_name, cou_id, cod_bimrating, cod_profile, cod_unavailable, cod_unavailablereason) VALUES
(1, 'Carter Design Partnership', 'UK', 3, 'Multi-disciplinary designers.', '', ''),
(2, 'Hughes and Patel Engineers', 'UK', 2, 'Civil and structural engineers.', '5-6', 'a major rail commission');

INSERT INTO project_managers_details (prd_num, prd_name, cou_id, prd_age, prd_qualifications, prd_salary, prd_profile, prd_joindate, prd_employer, prd_duplicate, prd_dupfrom, prd_unavailable, prd_unavailablereason) VALUES
(2, 'Tom Okafor', 'UK', 38, 'MEng, CEng', 68000, 'Energetic; strong on programme control.', 1, 0, 0, 0, '', ''),
(5, 'Priya Raman', 'UK', 35, 'MSc Construction Management', 64000, 'Commercially sharp, strong on cost control.', 1, 0, 0, 0, '', '');

INSERT INTO teams_decisions_procurement (tem_num, tdp_per, joo_jobnum, joo_type, joo_sect, tdp_submitted, cod_num, tdp_reqcodname, tdp_oncostrisk, tdp_oncostprjman, tdp_oncost, tdp_markup, tdp_bid) VALUES
(1, 5, 401, 'BO', 3, 0, 0, '', 0, 0, 0, 0, 0),
(1, 5, 403, 'DB', 2, 0, 0, '', 0, 0, 0, 0, 0);

INSERT INTO teams_decisions_risks (tem_num, tdr_per, joo_jobnum, joor_num, tdr_contingency, joor_desc, joor_likelihooddesc, joor_impactcost) VALUES
(1, 5, 401, 1, 0, 'Shortage of skilled labour', 'Low', 192000),
(1, 5, 401, 2, 0, 'Clashes with existing utilities', 'Low', 88000),
(1, 5, 403, 1, 0, 'Ground conditions worse than surveyed', 'Low', 44000),
(1, 5, 403, 2, 0, 'Design changes requested by the client', 'Medium', 58000);
