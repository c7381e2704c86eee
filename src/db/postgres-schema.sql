-- PostgreSQL schema of the MES database mes-data: prods (one row per serial, PD flow) and pcbs
-- (one row per IQC run).
CREATE TABLE IF NOT EXISTS prods (
  id SERIAL PRIMARY KEY, td_serial TEXT UNIQUE, p2_jignum INTEGER, p2_testdate DATE, p2_testtime TIME, p2_result TEXT,
  p2_rf1_vrms DOUBLE PRECISION, p2_rf1_freq INTEGER, p2_rf2_vrms DOUBLE PRECISION, p2_rf2_freq INTEGER, p2_rf3_vrms DOUBLE PRECISION, p2_rf3_freq INTEGER,
  p2_mc1_vpp DOUBLE PRECISION, p2_mc1_freq DOUBLE PRECISION, p2_mc1_width DOUBLE PRECISION, p2_mc2_vpp DOUBLE PRECISION, p2_mc2_freq DOUBLE PRECISION, p2_mc2_width DOUBLE PRECISION,
  p2_ep1_vpp DOUBLE PRECISION, p2_ep1_freq DOUBLE PRECISION, p2_ep1_pwidth DOUBLE PRECISION, p2_ep1_nwidth DOUBLE PRECISION, p2_ep2_vpp DOUBLE PRECISION, p2_ep2_freq DOUBLE PRECISION, p2_ep2_pwidth DOUBLE PRECISION, p2_ep2_nwidth DOUBLE PRECISION, p2_ep3_vpp DOUBLE PRECISION, p2_ep3_freq DOUBLE PRECISION, p2_ep3_pwidth DOUBLE PRECISION, p2_ep3_nwidth DOUBLE PRECISION,
  created_at TIMESTAMP, updated_at TIMESTAMP
);
CREATE TABLE IF NOT EXISTS pcbs (
  id SERIAL PRIMARY KEY, jig_num INTEGER, test_date DATE, test_time TIME, board_num INTEGER, test_result TEXT, fw_ver TEXT,
  rf1_vrms DOUBLE PRECISION, rf1_freq INTEGER, rf2_vrms DOUBLE PRECISION, rf2_freq INTEGER, rf3_vrms DOUBLE PRECISION, rf3_freq INTEGER,
  ep1_vpp DOUBLE PRECISION, ep1_freq DOUBLE PRECISION, ep1_pwidth DOUBLE PRECISION, ep1_nwidth DOUBLE PRECISION, ep2_vpp DOUBLE PRECISION, ep2_freq DOUBLE PRECISION, ep2_pwidth DOUBLE PRECISION, ep2_nwidth DOUBLE PRECISION, ep3_vpp DOUBLE PRECISION, ep3_freq DOUBLE PRECISION, ep3_pwidth DOUBLE PRECISION, ep3_nwidth DOUBLE PRECISION,
  created_at TIMESTAMP, updated_at TIMESTAMP
);
