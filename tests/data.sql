-- The rows that other parts of the hospital system write, for the tests.
INSERT INTO hospital VALUES ('H1', 'St Test General Hospital', '12 Ward Road', 'Block B', 'Testville', 'TS1 2AB', '0100 200 300');
INSERT INTO patient VALUES
    ('PT1', 'ANNA ADULT', 'F', 45, 3, 0, '1981-09-02', '1 First Street', 'Flat 2', 'Testville'),
    ('PT2', 'CARL CHILD', 'M', 6, 0, 0, '2020-05-01', '9 Second Street', NULL, NULL);
INSERT INTO inpatient VALUES ('IP1', 'PT1', 'D1', '2026-12-10 09:30'), ('IP2', 'PT2', 'D1', '2026-12-11 14:00');
INSERT INTO vitals_range VALUES
    (0, 12, 90, 110, 55, 75, 70, 120, 18, 30, 36.5, 37.5, 95, 100),
    (13, 150, 100, 140, 60, 90, 60, 100, 12, 20, 36.1, 37.2, 94, 100);
INSERT INTO item_master VALUES ('IT1', 'Normal saline 0.9%'), ('IT2', 'Dextrose 5%'), ('IT3', 'Paracetamol 1 g');
INSERT INTO lab_result (pt_no, pd_code, inc_desc, tsn_result, bmd_coll) VALUES
    ('PT1', 'BIO', 'Serum potassium', '4.1', '2026-11-10 05:30'),
    ('PT1', 'BIO', 'Serum sodium', '139', '2026-11-10 07:15'),
    ('PT1', 'HEM', 'Haemoglobin', '11.2', '2026-11-11 05:59'),
    ('PT1', 'HEM', 'Platelets', '210', '2026-11-11 06:00'),
    ('PT2', 'BIO', 'Serum sodium', '141', '2026-11-10 09:00');
INSERT INTO diabetic_chart (ip_no, res_time, blood_sugar, urine_keto, insu_type, insu_dose) VALUES
    ('IP1', '2026-11-12 22:00', '210', 'Nil', 'Actrapid', '6'),
    ('IP1', '2026-11-12 08:00', '180', 'Trace', 'Actrapid', '4'),
    ('IP1', '2026-11-13 07:00', '150', 'Nil', NULL, NULL),
    ('IP2', '2026-11-12 10:00', '95', 'Nil', NULL, NULL);
INSERT INTO pain_assessment (pt_no, ip_no, pad_procname, pan_painscore, pan_painscoreintervention, it_no, pad_takendate, pad_takentimeintervention) VALUES
    ('PT1', 'IP1', 'Numeric rating scale', '7', '3', 'IT3', '2026-11-14 09:00', '2026-11-14 10:00'),
    ('PT1', 'IP1', 'Numeric rating scale', '2', NULL, NULL, '2026-11-15 05:00', NULL),
    ('PT1', 'IP1', 'Numeric rating scale', '5', NULL, NULL, '2026-11-15 06:30', NULL);
