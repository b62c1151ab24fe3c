-- The database of the ICU flow sheet (PostgreSQL).

-- Written by other parts of the hospital system; the flow sheet only reads them.
CREATE TABLE hospital (
    ho_code varchar(10) PRIMARY KEY,
    hospitalname varchar(200) NOT NULL,
    hospitaladdress1 varchar(200),
    hospitaladdress2 varchar(200),
    hospitaladdress3 varchar(200),
    hospitaladdress4 varchar(200),
    hospitalphone varchar(50)
);

CREATE TABLE patient (
    pt_no varchar(20) PRIMARY KEY,
    patientname varchar(200) NOT NULL,
    ptc_sex varchar(10),
    ptn_yearage integer,
    ptn_monthage integer,
    ptn_dayage integer,
    ptd_dob date,
    address1 varchar(200),
    address2 varchar(200),
    address3 varchar(200)
);

CREATE TABLE inpatient (
    ip_no varchar(20) PRIMARY KEY,
    pt_no varchar(20) NOT NULL REFERENCES patient,
    do_code varchar(20),
    admitdate timestamp NOT NULL
);

-- The normal ranges of the vital signs for the patients whose age in years lies in the band.
CREATE TABLE vitals_range (
    vr_agefrom integer NOT NULL,
    vr_ageto integer NOT NULL,
    sbp_norm_min numeric, sbp_norm_max numeric,
    dbp_norm_min numeric, dbp_norm_max numeric,
    pulse_norm_min numeric, pulse_norm_max numeric,
    resp_norm_min numeric, resp_norm_max numeric,
    temp_norm_min numeric, temp_norm_max numeric,
    spo2_norm_min numeric, spo2_norm_max numeric
);

CREATE TABLE item_master (
    it_no varchar(20) PRIMARY KEY,
    itc_desc varchar(200) NOT NULL
);

-- The flow sheet's own entries. Each has its serial, the admission, patient, doctor, user and
-- chart day (icd_date), and the hour it was charted for.
CREATE TABLE icu_vitals (
    vt_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL,
    do_code varchar(20),
    us_code varchar(20),
    mh_code varchar(20),
    vtc_type varchar(2),
    vtd_date timestamp NOT NULL,
    vtn_sbp varchar(20), vtn_dbp varchar(20), vtn_pulse varchar(20), vtn_respiration varchar(20),
    vtn_temprature varchar(20), vtn_spo2 varchar(20), vtn_cvp varchar(20)
);
CREATE INDEX ON icu_vitals (ip_no, vtd_date);

CREATE TABLE icu_medication (
    imn_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    slno integer NOT NULL,
    idd_time timestamp NOT NULL,
    it_no varchar(20) NOT NULL,
    imn_qty numeric NOT NULL
);
CREATE INDEX ON icu_medication (ip_no, idd_time);

CREATE TABLE icu_intake (
    inslno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    slno integer NOT NULL,
    intime timestamp NOT NULL,
    item_oth varchar(20), value_oth numeric,
    out_othitem varchar(20), out_othvalue numeric,
    out_urine numeric, out_ngt numeric
);
CREATE INDEX ON icu_intake (ip_no, intime);

-- The day's intake and output totals of an admission.
CREATE TABLE icu_inout_sum (
    ip_no varchar(20) NOT NULL,
    icd_date date NOT NULL,
    inothsum varchar(20), urinesum numeric, outothsum varchar(20), nasogastricsum numeric,
    PRIMARY KEY (ip_no, icd_date)
);
