-- Rows for the measuring-performance tests (tests/.../Performance): the team's status at the end of
-- each history period 1-4 (as in the sample company database) and some world events. With base.sql
-- this is the state while period 5 is being decided. performance_period5.sql adds period 5's results.

-- we_num 0 marks a row that is not a world event (left out of the screen).
INSERT INTO teams_world_events (tem_num, twe_per, we_num, joo_jobnum, img_id, twe_impactdetail, twe_impactcat, twe_impactnature, twe_impactfurtherinfo) VALUES
(1, 3, 4, 103, 'climate_floods', 'Flooding closed the site of job 103 for a week.', 'Job costs', 'Adverse', 'The lost time added to the cost of job 103.'),
(1, 4, 6, 201, 'labour_visa', 'Tighter visa rules made it harder to recruit overseas labour for job 201.', 'Labour', 'Adverse', 'More subcontract labour had to be used.'),
(1, 4, 7, 0, 'finance_shares', 'A rally in construction shares lifted the company share price.', 'Share price', 'Beneficial', 'The share price rose by 1%.'),
(1, 4, 8, 0, 'energy_gas', 'Gas prices fell back after a mild autumn.', 'Job costs', 'Beneficial', 'Site running costs were a little lower.'),
(1, 4, 0, 0, 'misc_', 'No further world events this period.', 'Job costs', 'Adverse', '');
