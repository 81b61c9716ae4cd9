-- Sample data for the start command: one hospital whose sender id receives the sample files in stubs/inbox.

INSERT INTO eclaim_settings (param_name, param_value) VALUES
    ('DHALoginName', 'hospital01'),
    ('DHALoginPassword', 'secret01'),
    ('MultiHospital', 'N');

INSERT INTO hospital (hoc_code, hoc_name, head1, hoc_phone, hoc_senderid) VALUES
    ('H01', 'City General Hospital', 'PO Box 1234, Dubai', 'Tel +971 4 000 0000', 'MF1234');

INSERT INTO app_user (user_code, user_name) VALUES
    ('admin', 'Admin User');

INSERT INTO payer (payer_code, payer_name, payer_type) VALUES
    ('TPA001', 'Gulf Health Administrators', 'TPA'),
    ('TPA002', 'Care Claims Services', 'TPA'),
    ('INS001', 'Emirates Mutual Insurance', 'INSURANCE');

INSERT INTO denial_code (denial_code, description) VALUES
    ('MNEC-003', 'Service is not clinically indicated based on good clinical practice'),
    ('CODE-010', 'Activity/diagnosis inconsistent with clinician specialty'),
    ('AUTH-001', 'Prior approval is required and was not obtained');

INSERT INTO submitted_claim (hoc_code, claim_id, module, bill_no, bill_date) VALUES
    ('H01', 'CLM1001', 'OP', 'OPB-5001', '2026-10-28'),
    ('H01', 'CLM1002', 'OP', 'OPB-5002', '2026-10-29'),
    ('H01', 'CLM1003', 'IP', 'IPB-7001', '2026-11-02'),
    ('H01', 'CLM1004', 'OP', 'OPB-5010', '2026-11-20');
