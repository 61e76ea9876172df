-- Industry information, countries, clients, consultants and project managers (tests/.../Industry).
-- Jobs on offer in period 2: Industrial 3m (UK), Building and Commercial 6m (UK), Energy 9m (France);
-- in period 5: Water and Sewage 2m (UK). Team 1 identified the three period-2 jobs: it won 201 (with
-- consultant 1), lost 202 with a bid that was too low, and made no bid for 203.

INSERT INTO countrys (cou_id, img_id, cou_name, cou_profile, cou_beingused, cou_numjobs, cou_subcost) VALUES
('UK', 'flag_uk', 'United Kingdom', 'Home market with stable public spending.', 1, 3, 1),
('FR', 'flag_france', 'France', 'Large transport and energy programmes.', 1, 1, 1.1),
('AU', 'flag_australia', 'Australia', 'Not currently open to the company.', 0, 0, 1.25);

INSERT INTO clients (cli_name, cou_id, cli_profile, cli_procrelimportant, cli_procrelper, cli_procreldesc, cli_jobret, cli_jobpen, cli_jobbonus, cli_beingused, cli_type) VALUES
('Anglia Water Services', 'UK', 'A regulated utility.', 0, 0, '', 5, 1.5, 1, 1, 'Utility'),
('Thames Commercial Estates', 'UK', 'A commercial developer.', 1, 7, 'fairly good', 4, 1, 2, 1, 'Private developer'),
('Rhone Energie', 'FR', 'A French utility.', 1, 6, 'satisfactory', 5, 2, 1, 1, 'Utility'),
('Outback Minerals', 'AU', 'A mining company.', 0, 0, '', 5, 2, 1, 0, 'Private industrial');

INSERT INTO jobs_on_offer (joo_jobnum, joo_per, joo_perstatus, joo_peryearqtr, cou_id, joo_type, joo_bimmodelused, joo_typedesc, joo_size, joo_sizedesc, joo_sizeid, joo_approxval, joo_dur, joo_desc, joo_loc, joo_sect, joo_sectdesc, cli_name, joo_numrisks, joo_numrevs, joo_estlabman, joo_estdesfee, joo_estdescost, joo_estbldcost, joo_estsitecost, joo_estbasecost, joo_estbldcostratio, joo_estsitecostratio, joo_senseprjmanallow, joo_senseriskcont, joo_senseoncost, joo_sensebidcost, joo_numknocompbids, joo_numunkcompbids, joo_compbidcompetcomp, joo_compbidcompetmarkup, joo_compbidcompetbid, joo_compbidclirel, joo_numpotbiddersly, joo_jobdesused, joo_allocated) VALUES
(201, 2, '', '', 'UK', 'BO', 0, '', '', 'Small', 3, 3000000, 2, 'Pumping station', '', 1, 'Industrial', 'Anglia Water Services', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 2900000, 0, 0, 0, 0),
(202, 2, '', '', 'UK', 'BO', 0, '', '', 'Medium', 2, 6000000, 3, 'Office block', '', 2, 'Building and Commercial', 'Thames Commercial Estates', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 5800000, 0, 0, 0, 0),
(203, 2, '', '', 'FR', 'DB', 1, '', '', 'Large', 1, 9000000, 4, 'Wind farm', '', 4, 'Energy', 'Rhone Energie', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 8800000, 0, 0, 0, 0),
(501, 5, '', '', 'UK', 'BO', 0, '', '', 'Small', 3, 2000000, 2, 'Sewer renewal', '', 5, 'Water and Sewage', 'Anglia Water Services', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);

INSERT INTO teams_jobs_identified (tem_num, joo_jobnum, tji_per, tji_status, tji_statusdesc, tji_procstageflag, tji_procstagedesc, tji_procsubmitted, tji_procsuccessful, tji_reasonforjobloss, tji_reasonforjoblossdesc, tji_proccomment, tji_oncost, tji_markup, tji_bid, tji_clirelwhenbidding, tji_cumulwrkloadafterproc, tji_valratio, prd_num, cod_num, tji_codname, tji_exprat, tji_bimrat, tji_perfin, tji_compstatus) VALUES
(1, 201, 2, 'IN_PROGRESS', '', 0, '', 0, 0, '', '', '', 0, 0, 3100000, '', 0, 0, 3, 1, '', 3, 1, 0, ''),
(1, 202, 2, 'PROCUREMENT_UNSUCCESSFUL', '', 0, '', 0, 0, 'BTL', '', '', 0, 0, 4000000, '', 0, 0, 0, 0, '', 0, 0, 0, ''),
(1, 203, 2, 'NO_ATTEMPT_TO_PROCURE', '', 0, '', 0, 0, '', '', '', 0, 0, 0, '', 0, 0, 0, 0, '', 0, 0, 0, '');

INSERT INTO teams_period_affects (tem_num, joo_jobnum, tpaf_per, tpaf_what, tpaf_affector, tpaf_change) VALUES
(1, 201, 3, 'FUTAFFEXPBLDCOST', 1, -0.3),
(1, 201, 3, 'FUTAFFEXPBLDCOST', 3, 0.1);

INSERT INTO consultants_details (cod_num, cod_name, cou_id, cod_bimrating, cod_profile, cod_unavailable, cod_unavailablereason) VALUES
(1, 'Carter Design Partnership', 'UK', 2, 'Multi-disciplinary designers.', '', ''),
(2, 'Atelier Lumiere', 'FR', 0, 'Energy plant designers.', '', '');

INSERT INTO project_managers_details (prd_num, prd_name, cou_id, prd_age, prd_qualifications, prd_salary, prd_profile, prd_joindate, prd_employer, prd_duplicate, prd_dupfrom, prd_unavailable, prd_unavailablereason) VALUES
(1, 'Sarah Whitfield', 'UK', 44, 'BSc Civil Engineering', 72000, 'Steady and well-organised.', 1, 0, 0, 0, '', ''),
(3, 'Graham Lowe', 'UK', 56, 'HNC Building', 60000, 'Resents changes in direction.', 1, 0, 0, 0, '', ''),
(4, 'Aisling Byrne', 'FR', 41, 'BEng', 66000, 'Calm under pressure.', 1, 0, 0, 0, '', '');

-- Graham Lowe ran job 201 in period 3 and was poached (flag 2); Sarah Whitfield took it over in period 4
-- (the other figures as in the sample company database).
INSERT INTO teams_ongoing_jobs (tem_num, joo_jobnum, toj_per, toj_proccomplete, toj_cliret, toj_clipen, toj_clibonus, toj_planlabman, toj_ownlabstart, toj_sublabstart, toj_totlabstart, toj_ownlabti, toj_ownlabnew, toj_ownlabto, toj_ownlabpay, toj_sublabadd, toj_sublabrel, toj_ownlaballoc, toj_sublaballoc, toj_totlaballoc, toj_jobdelay, toj_jobdelayaff, toj_adjjobdelay, toj_inefflabdelay, toj_inefflabovermanning, toj_inefflab, toj_efflab, prd_num, toj_prdname, toj_prjmantakenover, toj_prjmansal, toj_prjmanreloc, toj_prjmanrc, toj_prjmanpc, toj_prjmanpaidoff, toj_prjmanpaygrudgeper, toj_prjmanbonus, toj_prjmanbonuscost, toj_prjmanbasicweighting, toj_prjmanweightingaff, toj_prjmanadjweighting, toj_prjmanresflag, toj_prjmanresdisgrudgeper, toj_descost, toj_expbldcost, toj_expbldcostaff, toj_actbldcost, toj_sitecostlab, toj_minsitecostadj, toj_expsitecost, toj_expsitecostaff, toj_actsitecost, toj_riskcost, toj_riskcostaff, toj_adjriskcost, toj_penalty, toj_addlabtrainingcost, toj_addlabcostom, toj_addlabcostec, toj_addlabownlabpayoff, toj_addlabsubpremium, toj_totcost, toj_expval, toj_expvalaff, toj_actval, toj_actvalaff, toj_meaval, toj_bonusearlycomplete, toj_totval, toj_totprofit, toj_actvalcomp, toj_planpercomp, toj_actpercomp, toj_compsched, toj_compratio, toj_cumulval, toj_cumulcost, toj_cumulprofit) VALUES
(1, 201, 3, 1, 5, 2, 1, 25, 0, 0, 0, 10, 0, 0, 0, 6, 0, 10, 6, 16, 10, 0, 10, 0.6, 0.4, 1, 15, 3, 'Graham Lowe', 0, 14500, 0, 6000, 0, 0, 0, 0, 0, 8, 0, 8.5, 2, 0, 0, 600000, 0.8, 604800, 96000, 15000, 111000, 0, 111000, 49000, 2, 49980, 0, 5000, 1200, 0, 0, 3600, 796080, 781800, -1, 773982, -0.5, 770112, 0, 770112, -25968, 781800, 100, 60, 'O', 0, 770112, 796080, -25968),
(1, 201, 4, 1, 5, 2, 1, 0, 10, 6, 16, 0, 0, 3, 0, 0, 2, 7, 4, 11, 0, 0, 0, 0.4, 0.3, 0.7, 10, 1, 'Sarah Whitfield', 1, 18000, 0, 6000, 12000, 8, 3, 5, 0, 9, 0, 9.5, 0, 0, 0, 400000, -0.5, 398000, 66000, 15000, 81000, 1, 81810, 0, 0, 0, 26060, 0, 900, 0, 0, 2400, 545170, 521200, -1.5, 513382, 0, 513382, 0, 513382, -31788, 1303000, 100, 100, 'O', 2, 1283494, 1341250, -57756);

-- Industry parameters of team 1: the general row, three risk levels, the overhead departments 1-4,
-- project management (5) and two sectors.
INSERT INTO teams_industry_information (tem_num, tii_level, tii_sect, tii_ohno, tii_capbsedeprate, tii_maxinccapbse, tii_capbseliq, tii_bustpaidback, tii_maxnuminvest, tii_invmaxinc, tii_invminobtainben, tii_invbldcostred, tii_invrskcostred, tii_invjobdelayred, tii_overdraftlimit, tii_capalw, tii_eprcost, tii_bankoverdraftrate, tii_bankcreditrate, tii_corptaxrate, tii_maxfwdwrkcbmult, tii_maxnumongoingjobs, tii_newrecruitlimit, tii_costinefflabonsite, tii_costidlelabpool, tii_ownlabtrainingcost, tii_lpo, tii_proccost, tii_lvlrskdesc, tii_lvlrskchanceoccurring, tii_secdesc, tii_secmaxefflaboverman, tii_ohdesc, tii_ohcompsalary, tii_ohagensalary, tii_ohcomprecruittraincost, tii_ohcomppayoffcost, tii_ohcompreloccost, tii_ohcompaddnumempper, tii_ohmaxsecchg) VALUES
(1, 0, 0, 0, 10, 25, 10, '10% and 30%', 3, 500000, 100000, '0.25% to 1%', '0.5% to 2%', '1% to 3%', 2000000, 18, 30000, 8, 2, 20, 3, 6, 20, 12000, 8000, 2000, 4000, 0.25, '', '', '', 0, '', 0, 0, 0, 0, 0, 0, 0),
(1, 1, 0, 0, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'High', '60% - 80%', '', 0, '', 0, 0, 0, 0, 0, 0, 0),
(1, 3, 0, 0, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Low', '5% - 20%', '', 0, '', 0, 0, 0, 0, 0, 0, 0),
(1, 2, 0, 0, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Medium', '30% - 50%', '', 0, '', 0, 0, 0, 0, 0, 0, 0),
(1, 0, 0, 2, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', '', 0, 'Head Office', 45000, 58000, 15, 25, 0, 3, 0),
(1, 0, 0, 1, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', '', 0, 'Marketing', 40000, 52000, 15, 25, 0, 3, 10),
(1, 0, 0, 3, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', '', 0, 'QHSE', 42000, 55000, 15, 25, 0, 2, 0),
(1, 0, 0, 4, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', '', 0, 'Measurement', 40000, 52000, 15, 25, 0, 3, 0),
(1, 0, 0, 5, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', '', 0, 'Project Management', 0, 0, 10, 15, 20, 0, 0),
(1, 0, 2, 0, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', 'Building and Commercial', 20, '', 0, 0, 0, 0, 0, 0, 0),
(1, 0, 1, 0, 0, 0, 0, '', 0, 0, 0, '', '', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', 'Industrial', 15, '', 0, 0, 0, 0, 0, 0, 0),
(2, 0, 0, 0, 99, 99, 99, '', 9, 9, 9, '', '', '', 9, 9, 9, 9, 9, 9, 9, 9, 9, 9, 9, 9, 9, 9, '', '', '', 0, '', 0, 0, 0, 0, 0, 0, 0);

-- ENN news: two headlines in period 3, six in period 5 (two pages), none in periods 1, 2 and 4.
INSERT INTO news_headlines (nh_per, nh_num, img_id, nh_cat, nh_desc, nh_detail) VALUES
(3, 1, 'climate_floods', 'WEATHER', 'Flooding', 'Heavy flooding hits the Midlands.'),
(3, 2, 'labour_wages', 'LABOUR', 'Wages', 'Site wages rise faster than inflation.'),
(5, 1, 'future_outlook_general', 'ECONOMY', 'Outlook', 'Outlook for the year ahead remains positive.'),
(5, 2, 'jobs_bidding', 'MARKETS', 'Competition', 'Competition for medium-sized jobs intensifies.'),
(5, 3, 'jobs_bim', 'TECHNOLOGY', 'BIM', 'Public clients to require BIM.'),
(5, 4, 'energy_gas', 'ENERGY', 'Gas', 'Gas prices fall back.'),
(5, 5, 'climate_cold_weather', 'WEATHER', 'Cold', 'Cold snap expected.'),
(5, 6, 'finance_inflation', 'FINANCE', 'Inflation', 'Inflation edges down.');
