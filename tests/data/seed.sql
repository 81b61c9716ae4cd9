-- Data of the tests: hospital H01 receives as MF1234; H02 is a second hospital of the same installation.
INSERT INTO eclaim_settings (param_name, param_value) VALUES
    ('DHALoginName', 'hospital01'), ('DHALoginPassword', 'secret01'), ('MultiHospital', 'N');
INSERT INTO hospital (hoc_code, hoc_name, head1, hoc_phone, hoc_senderid) VALUES
    ('H01', 'Test Hospital', 'Test Street 1', 'Tel 111', 'MF1234'),
    ('H02', 'Second Hospital', 'Test Street 2', 'Tel 222', 'MF5678');
INSERT INTO app_user (user_code, user_name) VALUES ('u1', 'Test User');
INSERT INTO payer (payer_code, payer_name, payer_type) VALUES
    ('TPA001', 'Test TPA', 'TPA'), ('INS001', 'Test Insurance', 'INSURANCE');
INSERT INTO denial_code (denial_code, description) VALUES
    ('MNEC-003', 'Not clinically indicated'), ('AUTH-001', 'Prior approval required');
INSERT INTO submitted_claim (hoc_code, claim_id, module, bill_no, bill_date) VALUES
    ('H01', 'C-1', 'OP', 'B-1', '2026-11-01'), ('H02', 'C-2', 'IP', 'B-2', '2026-11-02');
