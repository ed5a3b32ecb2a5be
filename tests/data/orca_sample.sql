-- Sample bills for the ORCA database stand-in (stubs/orca/orca.sql), used by the tests and for
-- trying the program. 2026/11: 入院請求 for 00001 and 00123, 退院請求 for 00002 (sent to the
-- contact address); not found by a November search: 00001's October bill, a cancelled bill
-- (denpjtikbn 3), an outpatient bill (nyugaikbn 2) and one of createkbn 3.
TRUNCATE tbl_ptnum, tbl_ptinf, tbl_pthkninf, tbl_hkncombi, tbl_syunou_main, tbl_syunou_nyuin, tbl_syskanri;

INSERT INTO tbl_ptnum VALUES (1, 1, '00001'), (1, 2, '00002'), (1, 3, '00123');

INSERT INTO tbl_ptinf VALUES
 (1, 1, 'ヤマダ タロウ', '山田 太郎', '1', '19700401', '1000001', '東京都千代田区千代田', '1-1', '00', '', '', '', ''),
 (1, 2, 'イトウ ハナコ', '伊藤 花子', '2', '19450815', '5300001', '大阪府大阪市北区梅田', '2-2', '01', '伊藤 一郎', '4600001', '愛知県名古屋市中区三の丸', '3-3'),
 (1, 3, 'ウエノ ジロウ', '上野 次郎', '1', '19890108', '0600001', '北海道札幌市中央区北一条西', '4-4', '00', '', '', '', '');

INSERT INTO tbl_pthkninf VALUES (1, 1, 1, '01130012'), (1, 2, 2, '39131011'), (1, 3, 3, '06139992');

INSERT INTO tbl_hkncombi VALUES
 (1, 1, 1, 1, '国保', '', 30),
 (1, 2, 1, 2, '後期高齢', '', 10),
 (1, 3, 2, 3, '協会', '', 30);

INSERT INTO tbl_syunou_main (hospnum, ptid, denpnum, nyugaikbn, hkncombinum, denpjtikbn, createkbn, skystymd, skyedymd,
  ssu_hknten, kns_hknten, nyn_hknten, total_hknten, hkntekmoney, jihi_1, jihi_1_tax, jihi_2, jihi_2_tax,
  jihi_total, jihi_total_tax, skymoney_tax_sai, koh_ftn, chosei, skymoney) VALUES
 (1, 1, 101, '1', '0001', '1', '2', '20261101', '20261130', 290, 1200, 30000, 31490, 94470, 1000, 100, 500, 50, 1500, 150, 150, 0, 0, 45000),
 (1, 1, 102, '1', '0001', '1', '2', '20261001', '20261031', 0, 0, 10000, 10000, 30000, 0, 0, 0, 0, 0, 0, 0, 0, 0, 30000),
 (1, 2, 201, '1', '0001', '1', '1', '20261110', '20261120', 0, 800, 12000, 12800, 14400, 2000, 200, 0, 0, 2000, 200, 200, 0, -10, 18000),
 (1, 2, 202, '1', '0001', '3', '1', '20261110', '20261120', 0, 0, 1000, 1000, 1000, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1000),
 (1, 2, 203, '2', '0001', '1', '1', '20261115', '20261115', 0, 0, 1000, 1000, 1000, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1000),
 (1, 3, 301, '1', '0002', '1', '2', '20261101', '20261130', 0, 300, 20000, 20300, 60900, 0, 0, 0, 0, 0, 0, 0, 0, 0, 26100),
 (1, 3, 302, '1', '0002', '1', '3', '20261101', '20261130', 0, 0, 1000, 1000, 1000, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1000);

INSERT INTO tbl_syunou_nyuin (hospnum, ptid, denpnum, nyugaikbn, rmsagaku, syuskj_ryoyohi, syuskj_ftn, byotonum, roomnum) VALUES
 (1, 1, 101, '1', 3000, 19200, 13800, '01', '010305'),
 (1, 1, 102, '1', 0, 0, 0, '01', '010305'),
 (1, 2, 201, '1', 0, 6400, 4600, '02', '02A01'),
 (1, 2, 202, '1', 0, 0, 0, '02', '02A01'),
 (1, 2, 203, '2', 0, 0, 0, '02', '02A01'),
 (1, 3, 301, '1', 0, 19200, 13800, '01', '010412'),
 (1, 3, 302, '1', 0, 0, 0, '01', '010412');

INSERT INTO tbl_syskanri VALUES (1, '1005', '01', '内科'), (1, '1005', '02', '外科'), (1, '1005', '09', '整形外科');
