-- The tests' own data. T100 has three dental visits: 501 (insured, with orders, diagnoses, both
-- charts and an examination entry), 502 (not insured, charts of zeros with a treatment plan and
-- an examination text) and 503 (another doctor, nothing recorded). T200 has no visits. T300 has
-- no file store of its own and one visit at no hospital. psql's variables http_url and ftp_url
-- give the file store.

INSERT INTO hospital VALUES
    ('H1', 'North Clinic', '1 North Road', '555 0001', 'Y'),
    ('H2', 'South Clinic', '9 South Road', '555 0002', 'N');

INSERT INTO hospital_settings VALUES (:'http_url' || '/settings', :'ftp_url', 'dental', 'dental');

INSERT INTO doctor VALUES
    ('D1', 'Dr.', 'Alan Reed', 'BDS', 'Oral Surgery', 'Consultant:'),
    ('D2', 'Dr.', 'Beth Cole', 'MDS', 'Orthodontics', '');

INSERT INTO scanned_file_path VALUES (1, :'http_url', :'ftp_url', 'dental', 'dental');

INSERT INTO patient VALUES
    ('T100', 'MR.', 'TOM TEST', 'Line 1', 'Line 2', 'Line 3', NULL, 'M', '1970-01-31', '111', '333', 't@example.com',
     '222', 'Walk-in', 'Irish', 'None', 'West', 'Teacher', 'Single', 'Kim Test', 'Sister', '2019-02-03', 1),
    ('T200', 'MS.', 'NORA NONE', NULL, NULL, NULL, NULL, 'F', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL,
     NULL, NULL, NULL, NULL, NULL, NULL),
    ('T300', 'MR.', 'SAM STORE', NULL, NULL, NULL, NULL, 'M', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL,
     NULL, NULL, NULL, NULL, NULL, NULL);

INSERT INTO insurance VALUES ('INS1', 'Test Mutual');

INSERT INTO visit VALUES
    ('T100', 'K1', 'D1', 'INS1', 'SILV'),
    ('T100', 'K2', 'D1', '', 'SILV'),
    ('T100', 'K3', 'D2', '', ''),
    ('T300', 'K9', 'D1', '', '');

INSERT INTO op_consult VALUES
    (501, 'T100', 'K1', 'D1', 'H1', '2026-06-10', 'Y', 'N'),
    (502, 'T100', 'K2', 'D1', 'H2', '2026-05-01', 'Y', 'N'),
    (503, 'T100', 'K3', 'D2', 'H1', '2026-04-01', 'Y', 'N'),
    (504, 'T100', 'K4', 'D1', 'H1', '2026-07-01', 'N', 'N'),
    (505, 'T100', 'K5', 'D1', 'H1', '2026-07-02', 'Y', 'Y'),
    (509, 'T300', 'K9', 'D1', NULL, '2026-03-03', 'Y', 'N');

INSERT INTO procedure_master VALUES
    ('PR1', 'Crown <porcelain>', 'C100', 100.00),
    ('PR2', 'Filling', 'C200', 50.00);

INSERT INTO scheme_tariff VALUES ('SILV', 'PR1', 80.00);

INSERT INTO dental_order (pt_no, vn_slno, do_code, tooth_no, surface, pr_code, qty, order_date, remarks) VALUES
    ('T100', 'K1', 'D1', '11', 'M', 'PR1', 2, '2026-06-10', 'Check <bite>'),
    ('T100', 'K1', 'D1', '12', 'D', 'PR2', 1, '2026-06-11', NULL),
    ('T100', 'K2', 'D1', '21', 'O', 'PR1', 1, '2026-05-01', NULL),
    ('T300', 'K9', 'D1', '31', '', 'PR2', 1, '2026-03-03', NULL);

INSERT INTO icd_master VALUES ('K02.1', 'Caries of dentine'), ('K05.2', 'Acute periodontitis');

INSERT INTO dental_diagnosis (opn_key, pt_no, do_code, tooth_no, surface, icd_code, icd_level, icd_type) VALUES
    (501, 'T100', 'D1', '11', 'M', 'K02.1', 1, 1),
    (501, 'T100', 'D1', '12', 'D', 'K05.2', 2, 2);

INSERT INTO ref_hospital VALUES ('RH1', 'County Hospital');

INSERT INTO dental_exam (opn_key, pt_no, vn_slno, do_code, pcc_treatmentplan, pcc_prevtreatmentplan) VALUES
    (501, 'T100', 'K1', 'D1', 'Plan A', NULL),
    (502, 'T100', 'K2', 'D1', 'Plan B', 'Plan before B'),
    (503, 'T100', 'K3', 'D2', NULL, NULL);

INSERT INTO dental_exam (opn_key, pt_no, vn_slno, do_code, ubuc_rpoc1) VALUES (509, 'T300', 'K9', 'D1', 1);

INSERT INTO dental_exam_entry (opn_key, pt_no, vn_slno, do_code, pcc_exammination, rh_code, pcc_prevexaminremarks,
                               lym_symm, lym_swel, lym_pain, lym_oth, io_lips, io_tonque, gst_entry, ps_archi,
                               p_bleeding, p_supression, p_pocketing) VALUES
    (501, 'T100', 'K1', 'D1', 'Exam <b>text</b>', 'RH1', 'Earlier exam', 'N', 'Y', 'Y', 'Nodes firm', 'Dry', 'Coated',
     'Soft', 'Flat', 'N', 'Y', 'Y'),
    (502, 'T100', 'K2', 'D1', 'Only text', NULL, NULL, 'N', 'N', 'N', NULL, NULL, NULL, NULL, NULL, 'N', 'N', 'N'),
    (503, 'T100', 'K3', 'D2', NULL, NULL, NULL, 'N', 'N', 'N', NULL, NULL, NULL, NULL, NULL, 'N', 'N', 'N'),
    (509, 'T300', 'K9', 'D1', NULL, NULL, NULL, 'Y', 'N', 'Y', NULL, NULL, NULL, NULL, NULL, 'Y', 'N', 'Y');

-- Every reading of visit 501 differs: in the order's chart 1 to 160, in the examination's 201 to
-- 360, in the columns' order in the schema.
DO $$
DECLARE
    col record;
BEGIN
    FOR col IN SELECT column_name, table_name, row_number() OVER (PARTITION BY table_name ORDER BY ordinal_position) AS n
               FROM information_schema.columns
               WHERE table_name IN ('dental_exam', 'dental_exam_entry') AND data_type = 'integer' LOOP
        EXECUTE format('UPDATE %I SET %I = $1 WHERE opn_key = 501', col.table_name, col.column_name)
            USING col.n + CASE WHEN col.table_name = 'dental_exam' THEN 0 ELSE 200 END;
    END LOOP;
END
$$;
