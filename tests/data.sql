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
