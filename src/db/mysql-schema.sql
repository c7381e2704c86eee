-- MySQL / MariaDB schema of the tester. orderTestDB is the connection's database; the records
-- live in telranorTesterDB (the production names the code uses) and telranorTesterServerDB.
CREATE DATABASE IF NOT EXISTS orderTestDB;
CREATE DATABASE IF NOT EXISTS telranorTesterDB;
USE telranorTesterDB;
CREATE TABLE IF NOT EXISTS telranorCartridgeTbl (
  PV_SN VARCHAR(64) PRIMARY KEY,
  TestStep INT DEFAULT 0,
  QC_Date DATE, QC_Frequency VARCHAR(32), QC_Grade VARCHAR(32), Ct_Power VARCHAR(32), Ct_Motor_Lv VARCHAR(32),
  Ct_Model VARCHAR(64), Ct_Type VARCHAR(64), Ct_Frequency VARCHAR(32),
  P1_Date DATE, P1_Time TIME, P1_Model VARCHAR(64), P1_CartType VARCHAR(64), P1_Frequency VARCHAR(32)
);
CREATE TABLE IF NOT EXISTS telranorHFTestTbl (
  PV_SN VARCHAR(64) PRIMARY KEY, TestDate DATE, TestTime TIME, FW_Ver VARCHAR(64),
  BatteryLv DOUBLE, DivTemp DOUBLE, CtTemp DOUBLE, HF_R1Value DOUBLE, HF_R2Value DOUBLE, HF_R3Value DOUBLE
);
CREATE TABLE IF NOT EXISTS telranorRFTestTbl (
  PV_SN VARCHAR(64) PRIMARY KEY, TestDate DATE, TestTime TIME,
  RF_R1Vrms DOUBLE, RF_R1Freq INT, RF_R2Vrms DOUBLE, RF_R2Freq INT, RF_R3Vrms DOUBLE, RF_R3Freq INT,
  MC_R1Wave DOUBLE, MC_R1Vpp DOUBLE, MC_R1Freq DOUBLE, MC_R2Wave DOUBLE, MC_R2Vpp DOUBLE, MC_R2Freq DOUBLE,
  EP_R1Vpp DOUBLE, EP_R1Freq DOUBLE, EP_R1PWidth DOUBLE, EP_R1NWidth DOUBLE, EP_R2Vpp DOUBLE, EP_R2Freq DOUBLE, EP_R2PWidth DOUBLE, EP_R2NWidth DOUBLE, EP_R3Vpp DOUBLE, EP_R3Freq DOUBLE, EP_R3PWidth DOUBLE, EP_R3NWidth DOUBLE
);
CREATE TABLE IF NOT EXISTS telranorMES_PD1Tbl (
  NUMBER INT AUTO_INCREMENT PRIMARY KEY, PD1_Date VARCHAR(10),
  PD1_AltoCnt INT DEFAULT 0,
  PD1_AltoOkCnt INT DEFAULT 0,
  PD1_AltoNgCnt INT DEFAULT 0,
  PD1_MaxHFTotalCnt INT DEFAULT 0,
  PD1_MaxHFOkCnt INT DEFAULT 0,
  PD1_MaxHFNgCnt INT DEFAULT 0,
  PD1_MaxRFTotalCnt INT DEFAULT 0,
  PD1_MaxRFOkCnt INT DEFAULT 0,
  PD1_MaxRFNgCnt INT DEFAULT 0,
  PD1_DevTotalCnt INT DEFAULT 0,
  PD1_DevOkCnt INT DEFAULT 0,
  PD1_DevNgCnt INT DEFAULT 0
);
CREATE TABLE IF NOT EXISTS telranorMES_IQCTbl (
  NUMBER INT AUTO_INCREMENT PRIMARY KEY, IQC_Date VARCHAR(10),
  IQC_MAXTotalCnt INT DEFAULT 0,
  IQC_MAXOkCnt INT DEFAULT 0,
  IQC_MAXNgCnt INT DEFAULT 0,
  IQC_ALTOTotalCnt INT DEFAULT 0,
  IQC_ALTOOkCnt INT DEFAULT 0,
  IQC_ALTONgCnt INT DEFAULT 0,
  IQC_EFFECTTotalCnt INT DEFAULT 0,
  IQC_EFFECTOkCnt INT DEFAULT 0,
  IQC_EFFECTNgCnt INT DEFAULT 0
);
CREATE TABLE IF NOT EXISTS telranorNonTDTbl (
  PV_SN VARCHAR(64) PRIMARY KEY, TestStep INT, P1_DateTime DATETIME, Fw_Ver VARCHAR(64),
  DivTemp DOUBLE, CtTemp DOUBLE, BatteryLv DOUBLE
);
CREATE DATABASE IF NOT EXISTS telranorTesterServerDB;
-- The server database holds the same tables.
CREATE TABLE IF NOT EXISTS telranorTesterServerDB.telranorCartridgeTbl LIKE telranorTesterDB.telranorCartridgeTbl;
CREATE TABLE IF NOT EXISTS telranorTesterServerDB.telranorHFTestTbl LIKE telranorTesterDB.telranorHFTestTbl;
CREATE TABLE IF NOT EXISTS telranorTesterServerDB.telranorRFTestTbl LIKE telranorTesterDB.telranorRFTestTbl;
CREATE TABLE IF NOT EXISTS telranorTesterServerDB.telranorMES_PD1Tbl LIKE telranorTesterDB.telranorMES_PD1Tbl;
CREATE TABLE IF NOT EXISTS telranorTesterServerDB.telranorMES_IQCTbl LIKE telranorTesterDB.telranorMES_IQCTbl;
CREATE TABLE IF NOT EXISTS telranorTesterServerDB.telranorNonTDTbl LIKE telranorTesterDB.telranorNonTDTbl;
-- The model table (mainModelInfoDB): flags are Y or N.
CREATE TABLE IF NOT EXISTS telranorModelInfoTbl (
  ModelCode VARCHAR(16) PRIMARY KEY, ModelName VARCHAR(64), DeviceTypeCode VARCHAR(8), CartTypeName VARCHAR(64),
  TDUseYn CHAR(1) DEFAULT 'N', HifuUseYn CHAR(1) DEFAULT 'N', RfUseYn CHAR(1) DEFAULT 'N', EpUseYn CHAR(1) DEFAULT 'N', McUseYn CHAR(1) DEFAULT 'N'
);
