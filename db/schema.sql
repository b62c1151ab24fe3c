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

-- The patients' lab results, written by the laboratory.
CREATE TABLE lab_result (
    bmc_slno serial PRIMARY KEY,
    pt_no varchar(20) NOT NULL REFERENCES patient,
    pd_code varchar(20),
    inc_desc varchar(200) NOT NULL,
    tsn_result varchar(100),
    bmd_coll timestamp NOT NULL
);

-- The admissions' diabetic charts.
CREATE TABLE diabetic_chart (
    dc_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL REFERENCES inpatient,
    res_time timestamp NOT NULL,
    blood_sugar varchar(20), urine_keto varchar(20), insu_type varchar(100), insu_dose varchar(20)
);

-- The admissions' pain assessments, with the medicine (item) given as intervention.
CREATE TABLE pain_assessment (
    pad_slno serial PRIMARY KEY,
    pt_no varchar(20) NOT NULL,
    ip_no varchar(20) NOT NULL REFERENCES inpatient,
    pad_procname varchar(200),
    pan_painscore varchar(20),
    pan_painscoreintervention varchar(20),
    it_no varchar(20) REFERENCES item_master,
    pad_takendate timestamp NOT NULL,
    pad_takentimeintervention timestamp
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

CREATE TABLE icu_ventilator (
    icn_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    icd_time timestamp NOT NULL,
    icc_mode varchar(50), icn_rate varchar(20), icn_tidalvol varchar(20), icn_beepfirst varchar(20), icn_beepsecond varchar(20),
    icn_fio2 varchar(20), icn_ph varchar(20), icn_pco2 varchar(20), icn_po2 varchar(20), icn_hco3 varchar(20),
    icn_be varchar(20), icn_sao2 varchar(20)
);
CREATE INDEX ON icu_ventilator (ip_no, icd_time);

CREATE TABLE icu_neuro (
    inn_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    ind_time timestamp NOT NULL,
    inc_consciousness varchar(50), inc_glasgowopeneyse varchar(50), inc_glasgowverbalresp varchar(50), inn_glasgowmotorresp varchar(50),
    inc_pupilsizeright varchar(20), inc_pupilsizeleft varchar(20), inc_pupilreaction varchar(50),
    inn_extremitylu integer, inn_extremityru integer, inn_extremityll integer, inn_extremityrl integer,
    inc_reflexes varchar(50)
);
CREATE INDEX ON icu_neuro (ip_no, ind_time);

-- Cardiovascular, respiratory and GI assessment.
CREATE TABLE icu_cardiovascular (
    icn_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    icd_time timestamp NOT NULL,
    icc_color varchar(50), icc_temperature varchar(50), icc_hearsound varchar(50), icc_edema varchar(50), icc_rhythm varchar(50),
    icc_respirations varchar(50), icc_respbreathsound varchar(50), icc_respsputum varchar(50), icc_respcough varchar(50),
    icc_giabdomen varchar(50), icc_gibowelsounds varchar(50)
);
CREATE INDEX ON icu_cardiovascular (ip_no, icd_time);

CREATE TABLE icu_drain (
    idn_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    idd_time timestamp NOT NULL,
    idc_ginasogastric varchar(50), idc_ginasogasdrainage varchar(50), idc_renalurine varchar(50), idc_chesttubes varchar(50),
    idc_drain1 varchar(50), idc_drain2 varchar(50)
);
CREATE INDEX ON icu_drain (ip_no, idd_time);

-- Suction and nursing care.
CREATE TABLE icu_suction (
    isn_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    isd_time timestamp NOT NULL,
    isc_suction varchar(10), isc_cough varchar(10), isc_positioning varchar(10), isc_mouthcare varchar(10), isc_visitstatus varchar(10)
);
CREATE INDEX ON icu_suction (ip_no, isd_time);

-- Invasive lines and incisions of a chart day.
CREATE TABLE icu_invasive (
    iin_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    iic_invasive varchar(500), iic_incisions varchar(500)
);
CREATE INDEX ON icu_invasive (ip_no, icd_date);

-- Peripheral pulses.
CREATE TABLE icu_pulse (
    ipn_slno serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    ipd_time timestamp NOT NULL,
    ipc_radialleft varchar(20), ipc_radialright varchar(20), ipc_posterialleft varchar(20), ipc_posterialright varchar(20),
    ipc_dorsalisleft varchar(20), ipc_dorsalisright varchar(20)
);
CREATE INDEX ON icu_pulse (ip_no, ipd_time);

-- The admission's one chart row of a day: the checklist, diet and orders, ETT and lines, and the
-- clinical condition with the significant events of each shift.
CREATE TABLE icu_chart (
    icn_no serial PRIMARY KEY,
    ip_no varchar(20) NOT NULL, pt_no varchar(20), do_code varchar(20), us_code varchar(20), icd_date date NOT NULL,
    icc_bath varchar(10), icc_foleycare varchar(10), icc_backrub varchar(10), icc_ivtubing varchar(10), icc_ivsite varchar(10),
    icc_et varchar(10), icc_xray varchar(10), icc_arterialline varchar(10), icc_transducer varchar(10), icc_eqyipused varchar(10),
    icc_ivpump varchar(10), icc_pressuremon varchar(10), icc_noninvasive varchar(10), icc_bpcuff varchar(10), icc_tempmon varchar(10),
    icc_cardiac varchar(10), icc_iabp varchar(10), icc_glucometer varchar(10),
    icc_diet varchar(500), icc_specialorder varchar(500), icc_statorders varchar(500),
    icn_ett varchar(20), icc_ettday varchar(20), icc_cvpline varchar(100), icc_cvplineday varchar(20),
    icc_foleyscath varchar(100), icc_foleysday varchar(20), icc_pacingcath varchar(100), icc_pacingcathday varchar(20),
    icc_artline varchar(100), icc_artlineday varchar(20),
    icc_cliniccondition varchar(500), icc_signifmorning varchar(1000), icc_signifafternoon varchar(1000), icc_signifnight varchar(1000),
    UNIQUE (ip_no, icd_date)
);
