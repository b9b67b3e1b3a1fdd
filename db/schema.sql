-- The tables that the Dental Ordering Summary reads. Flags are 'Y'/'N'; chart readings are
-- whole numbers, 0 when not recorded.

CREATE TABLE hospital (
    mhc_code    varchar(10) PRIMARY KEY,
    mhc_desc    varchar(100) NOT NULL,
    mhc_address varchar(200) NOT NULL DEFAULT '',
    mhc_phone   varchar(30) NOT NULL DEFAULT '',
    mhc_main    char(1) NOT NULL DEFAULT 'N'
);

-- One row: where the patient file store is when a patient has no store of its own.
CREATE TABLE hospital_settings (
    web_image_path varchar(200) NOT NULL,
    ftp_image_path varchar(200) NOT NULL,
    ftp_user_name  varchar(50) NOT NULL,
    ftp_password   varchar(50) NOT NULL
);

CREATE TABLE doctor (
    do_code          varchar(10) PRIMARY KEY,
    do_salutation    varchar(10) NOT NULL DEFAULT '',
    do_name          varchar(100) NOT NULL,
    do_qualification varchar(100) NOT NULL DEFAULT '',
    do_department    varchar(100) NOT NULL DEFAULT '',
    do_doclabel      varchar(30) NOT NULL DEFAULT ''
);

CREATE TABLE scanned_file_path (
    sfn_pathid        integer PRIMARY KEY,
    sfc_httppath      varchar(200),
    sfc_ftppath       varchar(200),
    sfc_ftppathusname varchar(50),
    sfc_ftppathpwd    varchar(50)
);

CREATE TABLE patient (
    pt_no               varchar(20) PRIMARY KEY,
    ptc_title           varchar(10) NOT NULL DEFAULT '',
    ptc_ptname          varchar(100) NOT NULL,
    ptc_loadd1          varchar(100),
    ptc_loadd2          varchar(100),
    ptc_loadd3          varchar(100),
    ptc_loadd4          varchar(100),
    ptc_sex             char(1) NOT NULL,
    ptd_dob             date,
    ptc_lophone         varchar(30),
    ptc_workphone       varchar(30),
    ptc_email           varchar(100),
    ptc_mobile          varchar(30),
    sourceofinformation varchar(50),
    ptc_nationality     varchar(50),
    religion            varchar(50),
    region              varchar(50),
    occupation          varchar(50),
    marritalstatus      varchar(20),
    nextofkin           varchar(100),
    kinrelation         varchar(30),
    ptd_date            date,
    sfn_pathid          integer REFERENCES scanned_file_path
);

CREATE TABLE insurance (
    ins_slno    varchar(20) PRIMARY KEY,
    ins_company varchar(100) NOT NULL
);

CREATE TABLE visit (
    pt_no     varchar(20) NOT NULL REFERENCES patient,
    vn_slno   varchar(20) NOT NULL,
    do_code   varchar(10) NOT NULL REFERENCES doctor,
    vn_insno  varchar(20) NOT NULL DEFAULT '',
    vn_scheme varchar(10) NOT NULL DEFAULT '',
    PRIMARY KEY (pt_no, vn_slno, do_code)
);

CREATE TABLE op_consult (
    opn_key    bigint PRIMARY KEY,
    pt_no      varchar(20) NOT NULL REFERENCES patient,
    vn_slno    varchar(20) NOT NULL,
    do_code    varchar(10) NOT NULL REFERENCES doctor,
    opc_mhcode varchar(10),
    opc_date   date NOT NULL,
    opc_dental char(1) NOT NULL DEFAULT 'Y',
    opc_cancel char(1) NOT NULL DEFAULT 'N'
);

-- The standard tariff, and the tariffs of the insurance schemes.
CREATE TABLE procedure_master (
    pr_code varchar(10) PRIMARY KEY,
    pr_desc varchar(200) NOT NULL,
    pr_cpt  varchar(10) NOT NULL,
    pr_rate numeric(10, 2) NOT NULL
);

CREATE TABLE scheme_tariff (
    scheme_code varchar(10) NOT NULL,
    pr_code     varchar(10) NOT NULL REFERENCES procedure_master,
    st_rate     numeric(10, 2) NOT NULL,
    PRIMARY KEY (scheme_code, pr_code)
);

CREATE TABLE dental_order (
    order_slno serial PRIMARY KEY,
    pt_no      varchar(20) NOT NULL,
    vn_slno    varchar(20) NOT NULL,
    do_code    varchar(10) NOT NULL,
    tooth_no   varchar(10) NOT NULL,
    surface    varchar(20) NOT NULL DEFAULT '',
    pr_code    varchar(10) NOT NULL REFERENCES procedure_master,
    qty        integer NOT NULL DEFAULT 1,
    order_date date NOT NULL,
    remarks    varchar(500)
);

CREATE TABLE icd_master (
    icd_code varchar(10) PRIMARY KEY,
    icd_desc varchar(200) NOT NULL
);

-- icd_level 1 is the principal diagnosis; icd_type 1 is provisional, else final.
CREATE TABLE dental_diagnosis (
    diag_slno serial PRIMARY KEY,
    opn_key   bigint NOT NULL REFERENCES op_consult,
    pt_no     varchar(20) NOT NULL,
    do_code   varchar(10) NOT NULL,
    tooth_no  varchar(10) NOT NULL,
    surface   varchar(20) NOT NULL DEFAULT '',
    icd_code  varchar(10) NOT NULL REFERENCES icd_master,
    icd_level integer NOT NULL,
    icd_type  integer NOT NULL
);

CREATE TABLE ref_hospital (
    rh_code  varchar(10) PRIMARY KEY,
    rhc_desc varchar(100) NOT NULL
);

-- The periodontal chart recorded with the order.
CREATE TABLE dental_exam (
    opn_key               bigint PRIMARY KEY REFERENCES op_consult,
    pt_no                 varchar(20) NOT NULL,
    vn_slno               varchar(20) NOT NULL,
    do_code               varchar(10) NOT NULL,
    pcc_treatmentplan     text,
    pcc_prevtreatmentplan text
);

-- The examination entry, with its own periodontal chart.
CREATE TABLE dental_exam_entry (
    opn_key               bigint PRIMARY KEY REFERENCES op_consult,
    pt_no                 varchar(20) NOT NULL,
    vn_slno               varchar(20) NOT NULL,
    do_code               varchar(10) NOT NULL,
    pcc_exammination      text,
    rh_code               varchar(10),
    pcc_prevexaminremarks text,
    lym_symm              char(1) NOT NULL DEFAULT 'N',
    lym_swel              char(1) NOT NULL DEFAULT 'N',
    lym_pain              char(1) NOT NULL DEFAULT 'N',
    lym_oth               text,
    io_lips               text,
    io_cheeks             text,
    io_tonque             text,
    io_pharynx            text,
    io_fom                text,
    io_others             text,
    gst_entry             text,
    ps_color              text,
    ps_margins            text,
    ps_papillae           text,
    ps_consistancy        text,
    ps_archi              text,
    p_bleeding            char(1) NOT NULL DEFAULT 'N',
    p_supression          char(1) NOT NULL DEFAULT 'N',
    p_pocketing           char(1) NOT NULL DEFAULT 'N'
);

-- The 160 readings of each chart: pocket depth and recession of each tooth, right 1-8 and
-- left 1-8, on the upper buccal, lower buccal, upper palatal and lower lingual sides, and the
-- mobility of each upper and lower tooth. In dental_exam_entry the names carry EXAM.
DO $$
DECLARE
    side text;
    reading text;
    tooth integer;
BEGIN
    FOR tooth IN 1..8 LOOP
        FOREACH side IN ARRAY ARRAY['ubuc', 'lbuc', 'upal', 'lling'] LOOP
            FOREACH reading IN ARRAY ARRAY['rpoc', 'lpoc', 'rrec', 'lrec'] LOOP
                EXECUTE format('ALTER TABLE dental_exam ADD COLUMN %I integer NOT NULL DEFAULT 0', side || '_' || reading || tooth);
                EXECUTE format('ALTER TABLE dental_exam_entry ADD COLUMN %I integer NOT NULL DEFAULT 0', 'pcn_' || side || 'exam_' || reading || tooth);
            END LOOP;
        END LOOP;
        FOREACH side IN ARRAY ARRAY['ubucpal', 'llingbuc'] LOOP
            FOREACH reading IN ARRAY ARRAY['rmob', 'lmob'] LOOP
                EXECUTE format('ALTER TABLE dental_exam ADD COLUMN %I integer NOT NULL DEFAULT 0', side || '_' || reading || tooth);
                EXECUTE format('ALTER TABLE dental_exam_entry ADD COLUMN %I integer NOT NULL DEFAULT 0', 'pcn_' || side || 'exam_' || reading || tooth);
            END LOOP;
        END LOOP;
    END LOOP;
END
$$;
