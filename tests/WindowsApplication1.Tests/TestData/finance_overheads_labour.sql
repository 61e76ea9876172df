-- Rows for the financial, overhead and labour decision screens (team 1, current period 5; period 4 for review).

INSERT INTO investments (inv_num, inv_name, inv_desc, inv_profile, inv_usefrom, inv_bustperiod) VALUES
(1, 'Modular Systems Ltd', 'Off-site manufacture of building components', 'A growing manufacturer.', 1, 0),
(2, 'SafeSite Analytics', 'Site safety monitoring software', 'Software that reduces accidents on site.', 1, 0),
(4, 'Plant Hire Direct', 'Construction plant hire', 'A hire company offering discounts to its shareholders.', 1, 0);

INSERT INTO investment_history (inv_num, invh_per, invh_return, invh_comment, invh_amtinvested, invh_retvalue) VALUES
(1, 4, 2, 'Highly successful', 0, 0),
(2, 4, 1.5, 'Quite successful', 0, 0),
(4, 4, 0.5, 'Up and Down', 0, 0);

INSERT INTO teams_investments (tem_num, ti_per, inv_num, ti_initialvalue, ti_incinvest, ti_redinvest, ti_reqvalue, ti_goesbust, ti_bustvalue, ti_return, ti_retvalue, ti_finalvalue, ti_redinbuildcost, ti_redinriskcost, ti_redinjobdelay) VALUES
(1, 4, 1, 500000, 0, 0, 500000, 0, 0, 2, 10000, 500000, 0, 0, 0),
(1, 4, 2, 300000, 0, 0, 300000, 0, 0, 1.5, 4500, 300000, 0, 0, 0);

INSERT INTO teams_decisions_investments (tem_num, tdi_per, inv_num, tdi_name, tdi_desc, tdi_initialvalue, tdi_incinvest, tdi_redinvest, tdi_reqvalue) VALUES
(1, 5, 1, 'Modular Systems Ltd', 'Off-site manufacture of building components', 500000, 0, 0, 500000),
(1, 5, 2, 'SafeSite Analytics', 'Site safety monitoring software', 300000, 0, 0, 300000);

INSERT INTO teams_decisions_overheads (tem_num, tdoh_per, tdoh_ohno, tdoh_desc, tdoh_curcompnumstaff, tdoh_reqcompnumstaff, tdoh_reqagennumstaff, tdoh_ohcompaddnumempper, tdoh_ohmaxsecchg) VALUES
(1, 4, 1, 'Marketing', 4, 4, 0, 3, 10),
(1, 4, 2, 'Head Office', 6, 7, 1, 3, 10),
(1, 4, 3, 'QHSE', 3, 4, 0, 2, 10),
(1, 4, 4, 'Measurement', 4, 5, 1, 3, 10),
(1, 5, 1, 'Marketing', 4, 4, 0, 3, 10),
(1, 5, 2, 'Head Office', 7, 7, 0, 3, 10),
(1, 5, 3, 'QHSE', 4, 4, 0, 2, 10),
(1, 5, 4, 'Measurement', 5, 5, 0, 3, 10);

INSERT INTO teams_decisions_sectors (tem_num, tds_per, tds_sect, tds_desc, tds_curmaohsplit, tds_reqmaohsplit, tds_curcountrypreference, tds_reqcountrypreference, tds_curjobsizepreference, tds_reqjobsizepreference) VALUES
(1, 4, 1, 'Industrial', 15, 10, 'No preference', 'No preference', 'Prefer small jobs', 'Prefer small jobs'),
(1, 4, 2, 'Building and Commercial', 20, 20, 'Prefer UK jobs', 'Prefer UK jobs', 'Prefer medium jobs', 'Prefer medium jobs'),
(1, 4, 3, 'Transport', 25, 30, 'No preference', 'No preference', 'Prefer large jobs', 'Prefer large jobs'),
(1, 4, 4, 'Energy', 20, 20, 'Prefer UK jobs', 'Prefer UK jobs', 'No preference', 'Prefer large jobs'),
(1, 4, 5, 'Water and Sewage', 20, 20, 'Prefer Overseas jobs', 'Prefer Overseas jobs', 'Prefer medium jobs', 'Prefer medium jobs'),
(1, 5, 1, 'Industrial', 10, 10, 'No preference', 'No preference', 'Prefer small jobs', 'Prefer small jobs'),
(1, 5, 2, 'Building and Commercial', 20, 20, 'Prefer UK jobs', 'Prefer UK jobs', 'Prefer medium jobs', 'Prefer medium jobs'),
(1, 5, 3, 'Transport', 30, 30, 'No preference', 'No preference', 'Prefer large jobs', 'Prefer large jobs'),
(1, 5, 4, 'Energy', 20, 20, 'Prefer UK jobs', 'Prefer UK jobs', 'Prefer large jobs', 'Prefer large jobs'),
(1, 5, 5, 'Water and Sewage', 20, 20, 'Prefer Overseas jobs', 'Prefer Overseas jobs', 'Prefer medium jobs', 'Prefer medium jobs');

INSERT INTO jobs_on_offer (joo_jobnum, joo_per, cou_id, joo_type, joo_bimmodelused, joo_sizedesc, joo_approxval, joo_dur, joo_desc, joo_loc, joo_sect, joo_sectdesc, cli_name, joo_estlabman) VALUES
(103, 1, 'UK', 'DB', 0, 'Large', 9000000, 4, 'Gas turbine hall', 'Hull', 4, 'Energy', 'Northern Power', 175),
(301, 4, 'FR', 'BO', 0, 'Medium', 6000000, 3, 'Wind farm substation', 'Lille', 4, 'Energy', 'Vent du Nord', 122),
(302, 4, 'UK', 'BO', 0, 'Small', 1700000, 2, 'Sewage works upgrade', 'York', 5, 'Water and Sewage', 'Yorkshire Water Board', 32);

INSERT INTO teams_jobs_identified (tem_num, joo_jobnum, tji_per, tji_bid, tji_valratio) VALUES
(1, 103, 1, 9600000, 54857),
(1, 301, 4, 6334000, 51918),
(1, 302, 4, 1772000, 55375);

INSERT INTO teams_decisions_ongoing_jobs (tem_num, joo_jobnum, tdo_per, tdo_country, tdo_sectdesc, tdo_plandur, tdo_remainingstatus, tdo_progressstatus, tdo_curper, tdo_curpertext, tdo_curprdnum, tdo_curprdname, tdo_curprdcountry, tdo_reqprdnum, tdo_reqprdname, tdo_reqprdcountry, tdo_newthisperiod, tdo_prjmanbonus, tdo_totplanlab, tdo_ownlabstart, tdo_sublabstart, tdo_totlabstart, tdo_ownlabti, tdo_ownlabnew, tdo_ownlabto, tdo_ownlabpay, tdo_sublabadd, tdo_sublabrel, tdo_ownlaballoc, tdo_sublaballoc, tdo_totlaballoc) VALUES
(1, 103, 5, 'UK', 'Energy', 4, '2 planned periods left', 'Behind schedule', 3, '3rd period', 4, 'Aisling Byrne', 'IE', 4, 'Aisling Byrne', 'IE', 0, 0, '44', 28, 18, 46, 0, 0, 0, 0, 0, 0, 28, 18, 46),
(1, 301, 5, 'FR', 'Energy', 3, '3 planned periods left', 'Not started', 1, '1st period', 0, '', '', 0, '', '', 0, 0, '41', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
(1, 302, 5, 'UK', 'Water and Sewage', 2, '2 planned periods left', 'Not started', 1, '1st period', 0, '', '', 0, '', '', 0, 0, '16', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
