-- Stand-in for the ORCA database (PostgreSQL database orca): the tables and columns that the
-- search (frmMain.cmdSearch_Click) and the department read (ORCA_Get_Ka_Data) use, no more.
-- Dates are char(8) yyyymmdd; amounts and points are numeric. Loading it again starts afresh.
SET client_min_messages = warning;
DROP TABLE IF EXISTS tbl_ptnum, tbl_ptinf, tbl_pthkninf, tbl_hkncombi, tbl_syunou_main, tbl_syunou_nyuin, tbl_syskanri;

CREATE TABLE tbl_ptnum (
    hospnum integer NOT NULL,
    ptid bigint NOT NULL,
    ptnum char(20) NOT NULL
);

CREATE TABLE tbl_ptinf (
    hospnum integer NOT NULL,
    ptid bigint NOT NULL,
    kananame varchar(100),
    name varchar(100),
    sex char(1),
    birthday char(8),
    home_post char(7),
    home_adrs varchar(200),
    home_banti varchar(200),
    condition_3 char(2),
    renraku_name varchar(100),
    renraku_post char(7),
    renraku_adrs varchar(200),
    renraku_banti varchar(200)
);

CREATE TABLE tbl_pthkninf (
    hospnum integer NOT NULL,
    ptid bigint NOT NULL,
    hknid integer NOT NULL,
    hknjanum char(8)
);

CREATE TABLE tbl_hkncombi (
    hospnum integer NOT NULL,
    ptid bigint NOT NULL,
    hkncombinum integer NOT NULL,
    hknid integer,
    syu_tanseidoname varchar(40),
    koh1_tanseidoname varchar(40),
    nyu_kftnrate numeric(3)
);

CREATE TABLE tbl_syunou_main (
    hospnum integer NOT NULL,
    ptid bigint NOT NULL,
    denpnum integer NOT NULL,
    nyugaikbn char(1) NOT NULL,
    hkncombinum char(4) NOT NULL,
    denpjtikbn char(1) NOT NULL,
    createkbn char(1) NOT NULL,
    skystymd char(8) NOT NULL,
    skyedymd char(8) NOT NULL,
    ssu_hknten numeric(10) NOT NULL DEFAULT 0,
    sdo_hknten numeric(10) NOT NULL DEFAULT 0,
    ztk_hknten numeric(10) NOT NULL DEFAULT 0,
    tyk_hknten numeric(10) NOT NULL DEFAULT 0,
    csy_hknten numeric(10) NOT NULL DEFAULT 0,
    syc_hknten numeric(10) NOT NULL DEFAULT 0,
    sjt_hknten numeric(10) NOT NULL DEFAULT 0,
    msi_hknten numeric(10) NOT NULL DEFAULT 0,
    kns_hknten numeric(10) NOT NULL DEFAULT 0,
    gzu_hknten numeric(10) NOT NULL DEFAULT 0,
    etc_hknten numeric(10) NOT NULL DEFAULT 0,
    ssn_hknten numeric(10) NOT NULL DEFAULT 0,
    hou_hknten numeric(10) NOT NULL DEFAULT 0,
    byr_hknten numeric(10) NOT NULL DEFAULT 0,
    nyn_hknten numeric(10) NOT NULL DEFAULT 0,
    total_hknten numeric(10) NOT NULL DEFAULT 0,
    hkntekmoney numeric(10) NOT NULL DEFAULT 0,
    jihi_1 numeric(10) NOT NULL DEFAULT 0,
    jihi_2 numeric(10) NOT NULL DEFAULT 0,
    jihi_3 numeric(10) NOT NULL DEFAULT 0,
    jihi_4 numeric(10) NOT NULL DEFAULT 0,
    jihi_5 numeric(10) NOT NULL DEFAULT 0,
    jihi_6 numeric(10) NOT NULL DEFAULT 0,
    jihi_7 numeric(10) NOT NULL DEFAULT 0,
    jihi_8 numeric(10) NOT NULL DEFAULT 0,
    jihi_9 numeric(10) NOT NULL DEFAULT 0,
    jihi_10 numeric(10) NOT NULL DEFAULT 0,
    jihi_1_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_2_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_3_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_4_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_5_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_6_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_7_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_8_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_9_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_10_tax numeric(10) NOT NULL DEFAULT 0,
    jihi_total numeric(10) NOT NULL DEFAULT 0,
    jihi_total_tax numeric(10) NOT NULL DEFAULT 0,
    skymoney_tax_sai numeric(10) NOT NULL DEFAULT 0,
    koh_ftn numeric(10) NOT NULL DEFAULT 0,
    chosei numeric(10) NOT NULL DEFAULT 0,
    skymoney numeric(10) NOT NULL DEFAULT 0
);

CREATE TABLE tbl_syunou_nyuin (
    hospnum integer NOT NULL,
    ptid bigint NOT NULL,
    denpnum integer NOT NULL,
    nyugaikbn char(1) NOT NULL,
    rmsagaku numeric(10) NOT NULL DEFAULT 0,
    rmsagaku_tax_sai numeric(10) NOT NULL DEFAULT 0,
    syuskj_ryoyohi numeric(10) NOT NULL DEFAULT 0,
    syuskj_ftn numeric(10) NOT NULL DEFAULT 0,
    ryoyohi_life numeric(10) NOT NULL DEFAULT 0,
    skymoney_life_kei numeric(10) NOT NULL DEFAULT 0,
    byotonum char(2),
    roomnum char(6)
);

-- 管理コード 1005: 診療科
CREATE TABLE tbl_syskanri (
    hospnum integer NOT NULL,
    kanricd char(4) NOT NULL,
    kbncd char(8) NOT NULL,
    kanritbl varchar(500)
);
