-- Project manager decisions (EiFrmTemDecJobpPrj) for team 1 in period 5: Tom Okafor and Priya Raman in
-- the idle pool at the start of the period (and still there this period), Aisling Byrne on job 103 and
-- Martin Keller on job 202 (bonus 5 %), jobs 301 and 302 without a manager, and two managers free at
-- the agency (Sarah Whitfield, Claire Dubois).

INSERT INTO countrys (cou_id, img_id, cou_name, cou_profile, cou_beingused, cou_numjobs, cou_subcost) VALUES
('UK', 'flag_uk', 'United Kingdom', 'Home market.', 1, 2, 1),
('IE', 'flag_ireland', 'Ireland', 'Growing demand around Dublin and Cork.', 1, 0, 1.05),
('FR', 'flag_france', 'France', 'Large transport and energy programmes.', 1, 1, 1.1),
('DE', 'flag_germany', 'Germany', 'Industrial clients with demanding quality standards.', 1, 0, 1.12),
('QA', 'flag_qatar', 'Qatar', 'Infrastructure spending linked to national plans.', 1, 1, 1.22);

INSERT INTO project_managers_details (prd_num, prd_name, cou_id, prd_age, prd_qualifications, prd_salary, prd_profile, prd_joindate, prd_employer, prd_duplicate, prd_dupfrom, prd_unavailable, prd_unavailablereason) VALUES
(1, 'Sarah Whitfield', 'UK', 44, 'BSc Civil Engineering, MICE', 72000, 'Steady and well-organised; good with clients.', 1, 0, 0, 0, '', ''),
(2, 'Tom Okafor', 'UK', 38, 'MEng, CEng', 68000, 'Energetic; strong on programme control.', 1, 0, 0, 0, '', ''),
(4, 'Aisling Byrne', 'IE', 41, 'BEng, MIEI', 66000, 'Calm under pressure, good record on large jobs.', 1, 0, 0, 0, '', ''),
(5, 'Priya Raman', 'UK', 35, 'MSc Construction Management', 64000, 'Commercially sharp, strong on cost control.', 1, 0, 0, 0, '', ''),
(6, 'Martin Keller', 'DE', 49, 'Dipl.-Ing.', 75000, 'Methodical; excellent on industrial projects.', 1, 0, 0, 0, '', ''),
(7, 'Claire Dubois', 'FR', 46, 'Ingenieur ENPC', 74000, 'Experienced on energy projects.', 1, 0, 0, 0, '', '');

INSERT INTO teams_decisions_idle_project_manager_pool (tem_num, tdip_per, prd_num, tdip_start, tdip_prdname, tdip_prdcountry, tdip_newthisperiod) VALUES
(1, 5, 2, 1, 'Tom Okafor', 'UK', 0),
(1, 5, 5, 1, 'Priya Raman', 'UK', 0),
(1, 5, 2, 0, 'Tom Okafor', 'UK', 0),
(1, 5, 5, 0, 'Priya Raman', 'UK', 0);

INSERT INTO teams_decisions_ongoing_jobs (tem_num, joo_jobnum, tdo_per, tdo_country, tdo_sectdesc, tdo_plandur, tdo_remainingstatus, tdo_progressstatus, tdo_curper, tdo_curpertext, tdo_curprdnum, tdo_curprdname, tdo_curprdcountry, tdo_reqprdnum, tdo_reqprdname, tdo_reqprdcountry, tdo_newthisperiod, tdo_prjmanbonus, tdo_totplanlab, tdo_ownlabstart, tdo_sublabstart, tdo_totlabstart, tdo_ownlabti, tdo_ownlabnew, tdo_ownlabto, tdo_ownlabpay, tdo_sublabadd, tdo_sublabrel, tdo_ownlaballoc, tdo_sublaballoc, tdo_totlaballoc) VALUES
(1, 103, 5, 'UK', 'Energy', 4, '2 planned periods left', 'Behind schedule', 3, '3rd period', 4, 'Aisling Byrne', 'IE', 4, 'Aisling Byrne', 'IE', 0, 0, '44', 28, 18, 46, 0, 0, 0, 0, 0, 0, 28, 18, 46),
(1, 202, 5, 'QA', 'Transport', 4, '3 planned periods left', 'Ahead of schedule', 2, '2nd period', 6, 'Martin Keller', 'DE', 6, 'Martin Keller', 'DE', 0, 5, '58', 40, 27, 67, 0, 0, 0, 0, 0, 0, 40, 27, 67),
(1, 301, 5, 'FR', 'Energy', 3, '3 planned periods left', 'Not started', 1, '1st period', 0, '', '', 0, '', '', 0, 0, '41', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0),
(1, 302, 5, 'UK', 'Water and Sewage', 2, '2 planned periods left', 'Not started', 1, '1st period', 0, '', '', 0, '', '', 0, 0, '16', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
