-- Demo data: patient P1001 with three dental visits, patient P1002 with none. The file store's
-- addresses come from psql's variables http_url and ftp_url; the start command sets them.

INSERT INTO hospital VALUES
    ('H01', 'City Dental Hospital', '12 Harbour Road, Port City', '+1 555 0100', 'Y'),
    ('H02', 'Sea View Dental Clinic', '4 Beach Lane, Port City', '+1 555 0200', 'N');

INSERT INTO hospital_settings VALUES (:'http_url', :'ftp_url', 'dental', 'dental');

INSERT INTO doctor VALUES
    ('D01', 'Dr.', 'Asha Menon', 'BDS, MDS', 'Periodontics', 'Consultant:');

INSERT INTO scanned_file_path VALUES (1, :'http_url', :'ftp_url', 'dental', 'dental');

INSERT INTO patient VALUES
    ('P1001', 'MR.', 'JOHN SMITH', '7 Hill Street', 'Port City', 'North Region', NULL, 'M', '1980-03-15',
     '555 1234', '555 2468', 'john.smith@example.com', '555 9876', 'Referral', 'Canadian', 'None', 'North',
     'Engineer', 'Married', 'Mary Smith', 'Wife', '2020-01-10', 1),
    ('P1002', 'MS.', 'ANNA LEE', '3 Park Avenue', NULL, NULL, NULL, 'F', '1992-07-01',
     NULL, NULL, NULL, '555 4321', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, '2024-05-02', NULL);

INSERT INTO insurance VALUES ('INS5001', 'Harbour Mutual');

INSERT INTO visit VALUES
    ('P1001', 'V3', 'D01', 'INS5001', 'GOLD'),
    ('P1001', 'V2', 'D01', '', ''),
    ('P1001', 'V1', 'D01', '', '');

INSERT INTO op_consult VALUES
    (1003, 'P1001', 'V3', 'D01', 'H01', '2026-11-20', 'Y', 'N'),
    (1002, 'P1001', 'V2', 'D01', 'H02', '2026-10-05', 'Y', 'N'),
    (1001, 'P1001', 'V1', 'D01', 'H01', '2026-08-12', 'Y', 'N');

INSERT INTO procedure_master VALUES
    ('P01', 'Resin composite, two surfaces, posterior', 'D2392', 1500.00),
    ('P02', 'Periodontal scaling and root planing, per quadrant', 'D4341', 2200.00),
    ('P03', 'Extraction, erupted tooth', 'D7140', 900.00);

INSERT INTO scheme_tariff VALUES ('GOLD', 'P01', 1200.00), ('GOLD', 'P02', 1800.00);

INSERT INTO dental_order (pt_no, vn_slno, do_code, tooth_no, surface, pr_code, qty, order_date, remarks) VALUES
    ('P1001', 'V3', 'D01', '16', 'MO', 'P01', 1, '2026-11-20', 'Recurrent caries under old filling'),
    ('P1001', 'V3', 'D01', 'UR', '', 'P02', 1, '2026-11-20', NULL),
    ('P1001', 'V2', 'D01', '26', 'OD', 'P01', 1, '2026-10-05', NULL),
    ('P1001', 'V1', 'D01', '38', '', 'P03', 1, '2026-08-12', 'Partially erupted');

INSERT INTO icd_master VALUES
    ('K02.52', 'Dental caries on pit and fissure surface penetrating into dentin'),
    ('K05.311', 'Chronic periodontitis, localized, moderate'),
    ('K01.1', 'Impacted teeth');

INSERT INTO dental_diagnosis (opn_key, pt_no, do_code, tooth_no, surface, icd_code, icd_level, icd_type) VALUES
    (1003, 'P1001', 'D01', '16', 'MO', 'K02.52', 1, 2),
    (1003, 'P1001', 'D01', 'UR', '', 'K05.311', 2, 1),
    (1001, 'P1001', 'D01', '38', '', 'K01.1', 1, 2);

INSERT INTO ref_hospital VALUES ('R01', 'Northside General Hospital');

INSERT INTO dental_exam (opn_key, pt_no, vn_slno, do_code, pcc_treatmentplan, pcc_prevtreatmentplan,
                         ubuc_rpoc1, ubuc_rpoc2, ubuc_lpoc1, ubuc_rrec1, lbuc_rpoc3, upal_lpoc2, lling_rrec4, ubucpal_rmob1, llingbuc_lmob2) VALUES
    (1003, 'P1001', 'V3', 'D01', 'Scaling of the upper right quadrant, then a composite on 16.',
     'Oral hygiene instruction.', 4, 5, 3, 1, 4, 3, 2, 1, 1),
    (1002, 'P1001', 'V2', 'D01', 'Composite on 26.', NULL, 0, 0, 0, 0, 0, 0, 0, 0, 0);

INSERT INTO dental_exam_entry (opn_key, pt_no, vn_slno, do_code, pcc_exammination, rh_code, pcc_prevexaminremarks,
                               lym_symm, lym_swel, lym_pain, lym_oth, io_lips, io_cheeks, io_tonque, gst_entry, ps_color,
                               p_bleeding, p_supression, p_pocketing,
                               pcn_ubucexam_rpoc1, pcn_ubucexam_lpoc8, pcn_lbucexam_rrec2, pcn_upalexam_rpoc5, pcn_llingexam_lrec1,
                               pcn_ubucpalexam_lmob3, pcn_llingbucexam_rmob6) VALUES
    (1003, 'P1001', 'V3', 'D01', 'Bleeding gums on brushing for two months.', 'R01', 'Scaling done elsewhere in 2024.',
     'N', 'Y', 'Y', NULL, 'Normal', 'Normal', 'Coated', 'Inflamed interdental papillae', 'Red',
     'Y', 'N', 'Y', 5, 4, 2, 3, 1, 1, 2);
