Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbInc As Label
    Friend WithEvents btnOLEDCam As Button
    Friend WithEvents lbOLEDCam As Label
    Friend WithEvents cbbOLEDCam As ComboBox
    Friend WithEvents gbLedSave As GroupBox
    Friend WithEvents rdbMatCovert As RadioButton
    Friend WithEvents rdbimgSave As RadioButton
    Friend WithEvents gbLedStart As GroupBox
    Friend WithEvents pnLEDStart As Panel
    Friend WithEvents nudLEDStart As NumericUpDown
    Friend WithEvents lbLEDStart As Label
    Friend WithEvents gbLedRe As GroupBox
    Friend WithEvents pnLedRe As Panel
    Friend WithEvents nudLedRe As NumericUpDown
    Friend WithEvents lbLedRe As Label
    Friend WithEvents gbRFWidth As GroupBox
    Friend WithEvents gbRFWdtime As GroupBox
    Friend WithEvents pnRFWdtime As Panel
    Friend WithEvents txbRFWdtime As TextBox
    Friend WithEvents lbRFWdtime As Label
    Friend WithEvents gbRFWdRun As GroupBox
    Friend WithEvents pnRFWdRun As Panel
    Friend WithEvents nudRFWdRun As NumericUpDown
    Friend WithEvents lbRFWdRun As Label
    Friend WithEvents gbRFWdDelay As GroupBox
    Friend WithEvents pnRFWdDelay As Panel
    Friend WithEvents txbRFWdDelay As TextBox
    Friend WithEvents lbRFWdDelay As Label
    Friend WithEvents gbRFWdTrgLv As GroupBox
    Friend WithEvents pnRFWdTrgLv As Panel
    Friend WithEvents nudRFWdTrgLv As NumericUpDown
    Friend WithEvents lbRFWdTrgLv As Label
    Friend WithEvents gbRFFrVp As GroupBox
    Friend WithEvents pnFreq As Panel
    Friend WithEvents pnDevTmp As Panel
    Friend WithEvents pnCartTmp As Panel
    Friend WithEvents pnDate As Panel
    Friend WithEvents pnTDSN As Panel
    Friend WithEvents pnGrade As Panel
    Friend WithEvents pnVer As Panel
    Friend WithEvents pnVolt As Panel
    Friend WithEvents pnStep7 As Panel
    Friend WithEvents pnStep6 As Panel
    Friend WithEvents pnStep10 As Panel
    Friend WithEvents pnStep9 As Panel
    Friend WithEvents pnStep8 As Panel
    Friend WithEvents pnStep5 As Panel
    Friend WithEvents pnStep4 As Panel
    Friend WithEvents pnStep3 As Panel
    Friend WithEvents pnStep2 As Panel
    Friend WithEvents pnStep1 As Panel
    Friend WithEvents gbHFTest As GroupBox
    Friend WithEvents pnBat As Panel
    Friend WithEvents lbBat As Label
    Friend WithEvents txbBat As TextBox
    Friend WithEvents gbOldMode As GroupBox
    Friend WithEvents rdbRFMCEP As RadioButton
    Friend WithEvents rdbHF As RadioButton
    Friend WithEvents rdbAll As RadioButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents gbRFMCEP As GroupBox
    Friend WithEvents pnTemp As Panel
    Friend WithEvents lbTemp As Label
    Friend WithEvents txbTemp As TextBox
    Friend WithEvents pnHFtest As Panel
    Friend WithEvents lbHFtest3 As Label
    Friend WithEvents txbHFtest3 As TextBox
    Friend WithEvents lbHFtest2 As Label
    Friend WithEvents txbHFtest2 As TextBox
    Friend WithEvents lbHFtest1 As Label
    Friend WithEvents txbHFtest1 As TextBox
    Friend WithEvents pnHF As Panel
    Friend WithEvents lbHF As Label
    Friend WithEvents txbHFresult As TextBox
    Friend WithEvents pnTDreg As Panel

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnMain = New Panel()
        Me.gpbConfig = New GroupBox()
        Me.ckbModeV2 = New CheckBox()
        Me.gbOldMode = New GroupBox()
        Me.gbMode = New GroupBox()
        Me.Label7 = New Label()
        Me.comboBoxModel = New ComboBox()
        Me.Label6 = New Label()
        Me.comboBoxVerificationStep = New ComboBox()
        Me.Label8 = New Label()
        Me.Panel1 = New Panel()
        Me.checkBoxHfUse = New CheckBox()
        Me.checkBoxRfUse = New CheckBox()
        Me.checkBoxEpUse = New CheckBox()
        Me.checkBoxMcUse = New CheckBox()
        Me.Panel2 = New Panel()
        Me.Label3 = New Label()
        Me.txbTDSNHead = New TextBox()
        Me.btnReStart = New Button()
        Me.btnSetup = New Button()
        Me.btnEnd = New Button()
        Me.Panel3 = New Panel()
        Me.lbBarcode = New Label()
        Me.txbBarcode = New TextBox()
        Me.chbUseBarcode = New CheckBox()
        Me.chbAutoMeasure = New CheckBox()
        Me.pnTDSN = New Panel()
        Me.txbTDSN = New TextBox()
        Me.pnDate = New Panel()
        Me.txbDate = New TextBox()
        Me.pnFreq = New Panel()
        Me.txbFreq = New TextBox()
        Me.pnGrade = New Panel()
        Me.txbGrade = New TextBox()
        Me.pnVer = New Panel()
        Me.txbVer = New TextBox()
        Me.pnVolt = New Panel()
        Me.txbVolt = New TextBox()
        Me.pnDevTmp = New Panel()
        Me.txbDevTmp = New TextBox()
        Me.pnCartTmp = New Panel()
        Me.txbCartTmp = New TextBox()
        Me.pnCPUTemp = New Panel()
        Me.lbCPUTemp = New Label()
        Me.txbCPUTemp = New TextBox()
        Me.gbStep = New GroupBox()
        Me.pnStep1 = New Panel()
        Me.txbStep1 = New TextBox()
        Me.pnStep2 = New Panel()
        Me.txbStep2 = New TextBox()
        Me.pnStep3 = New Panel()
        Me.txbStep3 = New TextBox()
        Me.pnStep4 = New Panel()
        Me.txbStep4 = New TextBox()
        Me.pnStep5 = New Panel()
        Me.txbStep5 = New TextBox()
        Me.pnStep6 = New Panel()
        Me.txbStep6 = New TextBox()
        Me.pnStep7 = New Panel()
        Me.txbStep7 = New TextBox()
        Me.pnStep8 = New Panel()
        Me.txbStep8 = New TextBox()
        Me.pnStep9 = New Panel()
        Me.txbStep9 = New TextBox()
        Me.pnStep10 = New Panel()
        Me.txbStep10 = New TextBox()
        Me.gbIQC = New GroupBox()
        Me.pnIQCHF = New Panel()
        Me.lbIQCHF = New Label()
        Me.txbIQCHF = New TextBox()
        Me.pnIQCRun1 = New Panel()
        Me.lbIQCHF1 = New Label()
        Me.txbIQCHF1 = New TextBox()
        Me.lbIQCHF2 = New Label()
        Me.txbIQCHF2 = New TextBox()
        Me.lbIQCHF3 = New Label()
        Me.txbIQCHF3 = New TextBox()
        Me.pnIQCRF = New Panel()
        Me.lbIQCRF = New Label()
        Me.txbIQCRF = New TextBox()
        Me.pnIQCRun2 = New Panel()
        Me.lbIQCRF1 = New Label()
        Me.txbIQCRF1 = New TextBox()
        Me.lbIQCRF2 = New Label()
        Me.txbIQCRF2 = New TextBox()
        Me.lbIQCRF3 = New Label()
        Me.txbIQCRF3 = New TextBox()
        Me.pnIQCEP = New Panel()
        Me.lbIQCEP = New Label()
        Me.txbIQCEP = New TextBox()
        Me.pnIQCRun3 = New Panel()
        Me.lbIQCEP1 = New Label()
        Me.txbIQCEP1 = New TextBox()
        Me.lbIQCEP2 = New Label()
        Me.txbIQCEP2 = New TextBox()
        Me.lbIQCEP3 = New Label()
        Me.txbIQCEP3 = New TextBox()
        Me.gbAltoIQC = New GroupBox()
        Me.pnAlIQCRF = New Panel()
        Me.lbAlIQCRF = New Label()
        Me.txbAlIQCRF = New TextBox()
        Me.pnAlIQCRF_state = New Panel()
        Me.lbAlIQCRF_1 = New Label()
        Me.txbAlIQCRF_1 = New TextBox()
        Me.lbAlIQCRF_2 = New Label()
        Me.txbAlIQCRF_2 = New TextBox()
        Me.lbAlIQCRF_3 = New Label()
        Me.txbAlIQCRF_3 = New TextBox()
        Me.pnAlIQCEP = New Panel()
        Me.lbAlIQCEP = New Label()
        Me.txbAlIQCEP = New TextBox()
        Me.pnAlIQCEP_state = New Panel()
        Me.lbAlIQCEP_1 = New Label()
        Me.txbAlIQCEP_1 = New TextBox()
        Me.lbAlIQCEP_2 = New Label()
        Me.txbAlIQCEP_2 = New TextBox()
        Me.lbAlIQCEP_3 = New Label()
        Me.txbAlIQCEP_3 = New TextBox()
        Me.pnAlIQCBody = New Panel()
        Me.lbAlIQCBody = New Label()
        Me.txbAlIQCBody = New TextBox()
        Me.pnAlIQCBody_state = New Panel()
        Me.lbAlIQCBody_1 = New Label()
        Me.txbAlIQCBody_1 = New TextBox()
        Me.lbAlIQCBody_2 = New Label()
        Me.txbAlIQCBody_2 = New TextBox()
        Me.lbAlIQCBody_3 = New Label()
        Me.txbAlIQCBody_3 = New TextBox()
        Me.gbDSForm = New GroupBox()
        Me.pnDSBasic = New Panel()
        Me.lbDSBasic = New Label()
        Me.txbDSBasic = New TextBox()
        Me.pnDSBasicState = New Panel()
        Me.lbDSFirm = New Label()
        Me.txbDSFirm = New TextBox()
        Me.lbDSBat = New Label()
        Me.txbDSBat = New TextBox()
        Me.lbDSTemp = New Label()
        Me.txbDSTemp = New TextBox()
        Me.pnDSHifu = New Panel()
        Me.lbDSHifu = New Label()
        Me.txbDSHifu = New TextBox()
        Me.pnDSHifuState = New Panel()
        Me.lbDSHifu_1 = New Label()
        Me.txbDSHifu_1 = New TextBox()
        Me.lbDSHifu_2 = New Label()
        Me.txbDSHifu_2 = New TextBox()
        Me.lbDSHifu_3 = New Label()
        Me.txbDSHifu_3 = New TextBox()
        Me.pnDSWrite = New Panel()
        Me.lbDSWrite = New Label()
        Me.txbDSSave = New TextBox()
        Me.pnDSWriteState = New Panel()
        Me.lbDSWrite_1 = New Label()
        Me.txbDSWrite = New TextBox()
        Me.lbDSWrite_2 = New Label()
        Me.txbDSWrite_2 = New TextBox()
        Me.lbDSWrite_3 = New Label()
        Me.txbDSWrite_3 = New TextBox()
        Me.gbHFTest = New GroupBox()
        Me.pnBat = New Panel()
        Me.lbBat = New Label()
        Me.txbBat = New TextBox()
        Me.pnTemp = New Panel()
        Me.lbTemp = New Label()
        Me.txbTemp = New TextBox()
        Me.pnHF = New Panel()
        Me.lbHF = New Label()
        Me.txbHFresult = New TextBox()
        Me.pnHFtest = New Panel()
        Me.lbHFtest1 = New Label()
        Me.txbHFtest1 = New TextBox()
        Me.lbHFtest2 = New Label()
        Me.txbHFtest2 = New TextBox()
        Me.lbHFtest3 = New Label()
        Me.txbHFtest3 = New TextBox()
        Me.pnTDreg = New Panel()
        Me.lbTDreg = New Label()
        Me.txbTDreg = New TextBox()
        Me.pnDBreg = New Panel()
        Me.lbDBreg = New Label()
        Me.txbDBreg = New TextBox()
        Me.gbRFMCEP = New GroupBox()
        Me.pnRF = New Panel()
        Me.lbRFresult = New Label()
        Me.txbRFresult = New TextBox()
        Me.pnRFtest = New Panel()
        Me.lbRFtest1 = New Label()
        Me.txbRFtest1 = New TextBox()
        Me.lbRFtest2 = New Label()
        Me.txbRFtest2 = New TextBox()
        Me.lbRFtest3 = New Label()
        Me.txbRFtest3 = New TextBox()
        Me.pnMC = New Panel()
        Me.lbMCresult = New Label()
        Me.txbMCresult = New TextBox()
        Me.pnEP = New Panel()
        Me.lbEPresult = New Label()
        Me.txbEPresult = New TextBox()
        Me.pnEPtest = New Panel()
        Me.lbEPtest1 = New Label()
        Me.txbEPtest1 = New TextBox()
        Me.lbEPtest2 = New Label()
        Me.txbEPtest2 = New TextBox()
        Me.lbEPtest3 = New Label()
        Me.txbEPtest3 = New TextBox()
        Me.gbRunCount = New GroupBox()
        Me.lbDayCount = New Label()
        Me.txbDayCount = New TextBox()
        Me.lbOkCount = New Label()
        Me.txbOkCount = New TextBox()
        Me.lbNgCount = New Label()
        Me.txbNgCount = New TextBox()
        Me.txbCmdWindow = New TextBox()
        Me.btnRun = New Button()
        Me.pnOption = New Panel()
        Me.rdbSort = New RadioButton()
        Me.rdbRF = New RadioButton()
        Me.rdbMC = New RadioButton()
        Me.gbView = New GroupBox()
        Me.rdbLed = New RadioButton()
        Me.rdbTestMode = New RadioButton()
        Me.gbChkPoint = New GroupBox()
        Me.gbStandard = New GroupBox()
        Me.lbMAX = New Label()
        Me.rdbStdMax = New RadioButton()
        Me.lbALTO = New Label()
        Me.rdbStdAl = New RadioButton()
        Me.pnStandard_Max = New Panel()
        Me.lbFirmVer = New Label()
        Me.txbFirmVer = New TextBox()
        Me.lbBatMin = New Label()
        Me.txbBatMin = New TextBox()
        Me.lbBatMax = New Label()
        Me.txbBatMax = New TextBox()
        Me.lbTpDevMin = New Label()
        Me.txbTpDevMin = New TextBox()
        Me.lbTpDevMax = New Label()
        Me.txbTpDevMax = New TextBox()
        Me.lbTpCartMin = New Label()
        Me.txbTpCartMin = New TextBox()
        Me.lbTpCartMax = New Label()
        Me.txbTpCartMax = New TextBox()
        Me.lbHFOutMin = New Label()
        Me.txbHFOutMin = New TextBox()
        Me.lbHFOutMax = New Label()
        Me.txbHFOutMax = New TextBox()
        Me.lbHFMin = New Label()
        Me.txbHFMin = New TextBox()
        Me.lbRFVRmin1 = New Label()
        Me.txbRFVRmin1 = New TextBox()
        Me.lbRFVRmax1 = New Label()
        Me.txbRFVRmax1 = New TextBox()
        Me.lbRFVRmin2 = New Label()
        Me.txbRFVRmin2 = New TextBox()
        Me.lbRFVRmax2 = New Label()
        Me.txbRFVRmax2 = New TextBox()
        Me.lbRFVRmin3 = New Label()
        Me.txbRFVRmin3 = New TextBox()
        Me.lbRFVRmax3 = New Label()
        Me.txbRFVRmax3 = New TextBox()
        Me.lbMCVPmin = New Label()
        Me.txbMCVPmin = New TextBox()
        Me.lbMCVPmax = New Label()
        Me.txbMCVPmax = New TextBox()
        Me.lbMCDYmin = New Label()
        Me.txbMCDYmin = New TextBox()
        Me.lbMCDYmax = New Label()
        Me.txbMCDYmax = New TextBox()
        Me.lbMCFrmin = New Label()
        Me.txbMCFrmin = New TextBox()
        Me.lbMCFrmax = New Label()
        Me.txbMCFrmax = New TextBox()
        Me.lbEPVPmin = New Label()
        Me.txbEPVPmin = New TextBox()
        Me.lbEPVPmax = New Label()
        Me.txbEPVPmax = New TextBox()
        Me.lbEPDYmin1 = New Label()
        Me.txbEPDYmin1 = New TextBox()
        Me.lbEPDYmax1 = New Label()
        Me.txbEPDYmax1 = New TextBox()
        Me.lbEPDYmin2 = New Label()
        Me.txbEPDYmin2 = New TextBox()
        Me.lbEPDYmax2 = New Label()
        Me.txbEPDYmax2 = New TextBox()
        Me.lbEPDYmin3 = New Label()
        Me.txbEPDYmin3 = New TextBox()
        Me.lbEPDYmax3 = New Label()
        Me.txbEPDYmax3 = New TextBox()
        Me.lbRHueMin = New Label()
        Me.txbRHueMin = New TextBox()
        Me.lbRHueMax = New Label()
        Me.txbRHueMax = New TextBox()
        Me.lbRSatMin = New Label()
        Me.txbRSatMin = New TextBox()
        Me.lbRSatMax = New Label()
        Me.txbRSatMax = New TextBox()
        Me.lbRBgtMin = New Label()
        Me.txbRBgtMin = New TextBox()
        Me.lbRBgtMax = New Label()
        Me.txbRBgtMax = New TextBox()
        Me.lbYHueMin1 = New Label()
        Me.txbYHueMin1 = New TextBox()
        Me.lbYHueMax1 = New Label()
        Me.txbYHueMax1 = New TextBox()
        Me.lbYSatMin1 = New Label()
        Me.txbYSatMin1 = New TextBox()
        Me.lbYSatMax1 = New Label()
        Me.txbYSatMax1 = New TextBox()
        Me.lbYBgtMin1 = New Label()
        Me.txbYBgtMin1 = New TextBox()
        Me.lbYBgtMax1 = New Label()
        Me.txbYBgtMax1 = New TextBox()
        Me.pnStandard_Al = New Panel()
        Me.gbFirmVer_AL = New GroupBox()
        Me.pnFirmVer_AL = New Panel()
        Me.lbFirmVer_AL = New Label()
        Me.txbFirmVer_AL = New TextBox()
        Me.gbOpTmp_AL = New GroupBox()
        Me.gbTmpDev_AL = New GroupBox()
        Me.pnTpDevMin_AL = New Panel()
        Me.lbTpDevMin_AL = New Label()
        Me.txbTpDevMin_AL = New TextBox()
        Me.pnTpDevMax_AL = New Panel()
        Me.lbTpDevMax_AL = New Label()
        Me.txbTpDevMax_AL = New TextBox()
        Me.gbTmpCart_AL = New GroupBox()
        Me.pnTpCartMin_AL = New Panel()
        Me.lbTpCartMin_AL = New Label()
        Me.txbTpCartMin_AL = New TextBox()
        Me.pnTpCartMax_AL = New Panel()
        Me.lbTpCartMax_AL = New Label()
        Me.txbTpCartMax_AL = New TextBox()
        Me.gbOpBat_AL = New GroupBox()
        Me.pnBatMin_AL = New Panel()
        Me.lbBatMin_AL = New Label()
        Me.txbBatMin_AL = New TextBox()
        Me.pnBatMax_AL = New Panel()
        Me.lbBatMax_AL = New Label()
        Me.txbBatMax_AL = New TextBox()
        Me.gbRFsort_AL = New GroupBox()
        Me.gbRFVrms1_AL = New GroupBox()
        Me.pnRFVRmin1_AL = New Panel()
        Me.lbRFVRmin1_AL = New Label()
        Me.txbRFVRmin1_AL = New TextBox()
        Me.pnRFVRmax1_AL = New Panel()
        Me.lbRFVRmax1_AL = New Label()
        Me.txbRFVRmax1_AL = New TextBox()
        Me.gbRFVrms2_AL = New GroupBox()
        Me.pnRFVRmin2_AL = New Panel()
        Me.lbRFVRmin2_AL = New Label()
        Me.txbRFVRmin2_AL = New TextBox()
        Me.pnRFVRmax2_AL = New Panel()
        Me.lbRFVRmax2_AL = New Label()
        Me.txbRFVRmax2_AL = New TextBox()
        Me.gbRFVrms3_AL = New GroupBox()
        Me.pnRFVRmin3_AL = New Panel()
        Me.lbRFVRmin3_AL = New Label()
        Me.txbRFVRmin3_AL = New TextBox()
        Me.pnRFVRmax3_AL = New Panel()
        Me.lbRFVRmax3_AL = New Label()
        Me.txbRFVRmax3_AL = New TextBox()
        Me.gbEPsort_AL = New GroupBox()
        Me.gbEPVpp_AL = New GroupBox()
        Me.pnEPVPmin_AL = New Panel()
        Me.lbEPVPmin_AL = New Label()
        Me.txbEPVPmin_AL = New TextBox()
        Me.pnEPVPmax_AL = New Panel()
        Me.lbEPVPmax_AL = New Label()
        Me.txbEPVPmax_AL = New TextBox()
        Me.gbEPDuty1_AL = New GroupBox()
        Me.pnEPDYmin1_AL = New Panel()
        Me.lbEPDYmin1_AL = New Label()
        Me.txbEPDYmin1_AL = New TextBox()
        Me.pnEPDYmax1_AL = New Panel()
        Me.lbEPDYmax1_AL = New Label()
        Me.txbEPDYmax1_AL = New TextBox()
        Me.gbEPDuty2_AL = New GroupBox()
        Me.pnEPDYmin2_AL = New Panel()
        Me.lbEPDYmin2_AL = New Label()
        Me.txbEPDYmin2_AL = New TextBox()
        Me.pnEPDYmax2_AL = New Panel()
        Me.lbEPDYmax2_AL = New Label()
        Me.txbEPDYmax2_AL = New TextBox()
        Me.gbEPDuty3_AL = New GroupBox()
        Me.pnEPDYmin3_AL = New Panel()
        Me.lbEPDYmin3_AL = New Label()
        Me.txbEPDYmin3_AL = New TextBox()
        Me.pnEPDYmax3_AL = New Panel()
        Me.lbEPDYmax3_AL = New Label()
        Me.txbEPDYmax3_AL = New TextBox()
        Me.gbBodysort = New GroupBox()
        Me.gbBDVrms1_AL = New GroupBox()
        Me.pnBDVRmin1_AL = New Panel()
        Me.lbBDVRmin1_AL = New Label()
        Me.txbBDVRmin1_AL = New TextBox()
        Me.pnBDVRmax1_AL = New Panel()
        Me.lbBDVRmax1_AL = New Label()
        Me.txbBDVRmax1_AL = New TextBox()
        Me.gbBDVrms2_AL = New GroupBox()
        Me.pnBDVRmin2_AL = New Panel()
        Me.lbBDVRmin2_AL = New Label()
        Me.txbBDVRmin2_AL = New TextBox()
        Me.pnBDVRmax2_AL = New Panel()
        Me.lbBDVRmax2_AL = New Label()
        Me.txbBDVRmax2_AL = New TextBox()
        Me.gbBDVrms3_AL = New GroupBox()
        Me.pnBDVRmin3_AL = New Panel()
        Me.lbBDVRmin3_AL = New Label()
        Me.txbBDVRmin3_AL = New TextBox()
        Me.pnBDVRmax3_AL = New Panel()
        Me.lbBDVRmax3_AL = New Label()
        Me.txbBDVRmax3_AL = New TextBox()
        Me.gbDSStandard = New GroupBox()
        Me.gbDSfw_st = New GroupBox()
        Me.pnDSfw_st = New Panel()
        Me.lbDSfw_st = New Label()
        Me.txbDSfw_st = New TextBox()
        Me.gbDSbat_st = New GroupBox()
        Me.pnDSbat_stMin = New Panel()
        Me.lbDSbat_stMin = New Label()
        Me.txbDSbat_stMin = New TextBox()
        Me.pnDSbat_stMax = New Panel()
        Me.lbDSbat_stMax = New Label()
        Me.txbDSbat_stMax = New TextBox()
        Me.gbDSTmp_st = New GroupBox()
        Me.gbDSTmpDe_st = New GroupBox()
        Me.pnDSTmpDe_stMin = New Panel()
        Me.lbDSTmpDe_stMin = New Label()
        Me.txbDSTmpDe_stMin = New TextBox()
        Me.pnDSTmpDe_stMax = New Panel()
        Me.lbDSTmpDe_stMax = New Label()
        Me.txbDSTmpDe_stMax = New TextBox()
        Me.gbDSTmpCa_st = New GroupBox()
        Me.pnDSTmpCa_stMin = New Panel()
        Me.lbDSTmpCa_stMin = New Label()
        Me.txbDSTmpCa_stMin = New TextBox()
        Me.pnDSTmpCa_stMax = New Panel()
        Me.lbDSTmpCa_stMax = New Label()
        Me.txbDSTmpCa_stMax = New TextBox()
        Me.gbDShf_st = New GroupBox()
        Me.gbDShfOut_st = New GroupBox()
        Me.pnDShfOut_stMin = New Panel()
        Me.lbDShfOut_stMin = New Label()
        Me.txbDShfOut_stMin = New TextBox()
        Me.pnDShfOut_stMax = New Panel()
        Me.lbDShfOut_stMax = New Label()
        Me.txbDShfOut_stMax = New TextBox()
        Me.gbDShfDif_st = New GroupBox()
        Me.pnDShfDif_st = New Panel()
        Me.lbDShfDif_st1 = New Label()
        Me.txbDShfDif_st = New TextBox()
        Me.lbDShfDif_st2 = New Label()
        Me.gbDSSub = New GroupBox()
        Me.pnDSSub_Min = New Panel()
        Me.lbDSSub_Min = New Label()
        Me.txbDSSub_Min = New TextBox()
        Me.pnDSSub_Max = New Panel()
        Me.lbDSSub_Max = New Label()
        Me.txbDSSub_Max = New TextBox()
        Me.gbDSDelay = New GroupBox()
        Me.pnDSDelay = New Panel()
        Me.lbDSDelay = New Label()
        Me.txbDSDelay = New TextBox()
        Me.gbScopeOption = New GroupBox()
        Me.lbScTimeout = New Label()
        Me.nudScTimeout = New NumericUpDown()
        Me.gbRFOption = New GroupBox()
        Me.lbRFTrig = New Label()
        Me.pnRFTrig = New Panel()
        Me.rdbRFTrAuto = New RadioButton()
        Me.rdbRFtrNormal = New RadioButton()
        Me.lbRFtime = New Label()
        Me.txbRFtime = New TextBox()
        Me.lbRFUnit = New Label()
        Me.pnRFUnit = New Panel()
        Me.rdbRFUnitV = New RadioButton()
        Me.rdbRFUnitA = New RadioButton()
        Me.lbRFScale = New Label()
        Me.nudRFScale = New NumericUpDown()
        Me.lbRFDelay = New Label()
        Me.txbRFDelay = New TextBox()
        Me.lbRFRun = New Label()
        Me.nudRFRun = New NumericUpDown()
        Me.lbRFCh = New Label()
        Me.nudRFCh = New NumericUpDown()
        Me.lbRFTrgLv = New Label()
        Me.nudRFTrgLv = New NumericUpDown()
        Me.gbRFWidth = New GroupBox()
        Me.gbRFWdtime = New GroupBox()
        Me.pnRFWdtime = New Panel()
        Me.lbRFWdtime = New Label()
        Me.txbRFWdtime = New TextBox()
        Me.gbRFWdDelay = New GroupBox()
        Me.pnRFWdDelay = New Panel()
        Me.lbRFWdDelay = New Label()
        Me.txbRFWdDelay = New TextBox()
        Me.gbRFWdTrgLv = New GroupBox()
        Me.pnRFWdTrgLv = New Panel()
        Me.lbRFWdTrgLv = New Label()
        Me.nudRFWdTrgLv = New NumericUpDown()
        Me.gbRFWdRun = New GroupBox()
        Me.pnRFWdRun = New Panel()
        Me.lbRFWdRun = New Label()
        Me.nudRFWdRun = New NumericUpDown()
        Me.gbMCoption = New GroupBox()
        Me.lbMCTrig = New Label()
        Me.pnMCTrig = New Panel()
        Me.rdbMCTrAuto = New RadioButton()
        Me.rdbMCtrNormal = New RadioButton()
        Me.lbMCFVtime = New Label()
        Me.txbMCFVtime = New TextBox()
        Me.lbMCUnit = New Label()
        Me.pnMCUnit = New Panel()
        Me.rdbMCUnitV = New RadioButton()
        Me.rdbMCUnitA = New RadioButton()
        Me.lbMCScale = New Label()
        Me.nudMCScale = New NumericUpDown()
        Me.lbMCFVDelay = New Label()
        Me.txbMCFVDelay = New TextBox()
        Me.lbMCFVRun = New Label()
        Me.nudMCFVRun = New NumericUpDown()
        Me.lbMCCh = New Label()
        Me.nudMCCh = New NumericUpDown()
        Me.lbMCFVTrgLv = New Label()
        Me.nudMCFVTrgLv = New NumericUpDown()
        Me.lbMCWdtime = New Label()
        Me.txbMCWdtime = New TextBox()
        Me.lbMCWdDelay = New Label()
        Me.txbMCWdDelay = New TextBox()
        Me.lbMCWdTrgLv = New Label()
        Me.nudMCWdTrgLv = New NumericUpDown()
        Me.lbMCWdRun = New Label()
        Me.nudMCWdRun = New NumericUpDown()
        Me.lbEPTrig = New Label()
        Me.pnEPTrig = New Panel()
        Me.rdbEPTrAuto = New RadioButton()
        Me.rdbEPtrNormal = New RadioButton()
        Me.lbEPFVtime = New Label()
        Me.txbEPFVtime = New TextBox()
        Me.lbEPUnit = New Label()
        Me.pnEPUnit = New Panel()
        Me.rdbEPUnitV = New RadioButton()
        Me.rdbEPUnitA = New RadioButton()
        Me.lbEPScale = New Label()
        Me.nudEPScale = New NumericUpDown()
        Me.lbEPFVDelay = New Label()
        Me.txbEPFVDelay = New TextBox()
        Me.lbEPFVRun = New Label()
        Me.nudEPFVRun = New NumericUpDown()
        Me.lbEPFreq1 = New Label()
        Me.txbEPFreq1 = New TextBox()
        Me.lbEPFreq2 = New Label()
        Me.txbEPFreq2 = New TextBox()
        Me.lbEPFreq3 = New Label()
        Me.txbEPFreq3 = New TextBox()
        Me.lbEPCh = New Label()
        Me.nudEPCh = New NumericUpDown()
        Me.lbEPFVTrgLv = New Label()
        Me.nudEPFVTrgLv = New NumericUpDown()
        Me.gbEPRe = New GroupBox()
        Me.pnEPRe = New Panel()
        Me.lbEPRe = New Label()
        Me.nudEPRe = New NumericUpDown()
        Me.gbETC = New GroupBox()
        Me.lbJgTimeout = New Label()
        Me.txbJgTimeout = New TextBox()
        Me.lbJgDelay = New Label()
        Me.txbJgDelay = New TextBox()
        Me.lbDTTimeout = New Label()
        Me.txbDTTimeout = New TextBox()
        Me.lbStepDelay = New Label()
        Me.nudStepDelay = New NumericUpDown()
        Me.lbSaveCk = New Label()
        Me.nudSaveCk = New NumericUpDown()
        Me.gbOnRe = New GroupBox()
        Me.pnOnRe = New Panel()
        Me.lbOnRe = New Label()
        Me.nudOnRe = New NumericUpDown()
        Me.gbJigNum = New GroupBox()
        Me.nudJigNum = New NumericUpDown()
        Me.ckbPostgre = New CheckBox()
        Me.CheckBox1 = New CheckBox()
        Me.gbLedOp = New GroupBox()
        Me.lbWebCam = New Label()
        Me.cbbWebCam = New ComboBox()
        Me.btnWebCam = New Button()
        Me.lbOLEDCam = New Label()
        Me.cbbOLEDCam = New ComboBox()
        Me.btnOLEDCam = New Button()
        Me.lbCamDelay = New Label()
        Me.txbCamDelay = New TextBox()
        Me.lbRedCdn_X1 = New Label()
        Me.txbRedCdn_X1 = New TextBox()
        Me.lbRedCdn_Y1 = New Label()
        Me.txbRedCdn_Y1 = New TextBox()
        Me.lbRedCdn_X2 = New Label()
        Me.txbRedCdn_X2 = New TextBox()
        Me.lbRedCdn_Y2 = New Label()
        Me.txbRedCdn_Y2 = New TextBox()
        Me.lbYelCdn_X1 = New Label()
        Me.txbYelCdn_X1 = New TextBox()
        Me.lbYelCdn_Y1 = New Label()
        Me.txbYelCdn_Y1 = New TextBox()
        Me.lbYelCdn_X2 = New Label()
        Me.txbYelCdn_X2 = New TextBox()
        Me.lbYelCdn_Y2 = New Label()
        Me.txbYelCdn_Y2 = New TextBox()
        Me.lbYelX1 = New Label()
        Me.txbYelX1 = New TextBox()
        Me.lbYelY1 = New Label()
        Me.txbYelY1 = New TextBox()
        Me.lbYelX2 = New Label()
        Me.txbYelX2 = New TextBox()
        Me.lbYelY2 = New Label()
        Me.txbYelY2 = New TextBox()
        Me.lbAround = New Label()
        Me.txbAround = New TextBox()
        Me.lbInc = New Label()
        Me.txbInc = New TextBox()
        Me.gbLedSave = New GroupBox()
        Me.rdbimgSave = New RadioButton()
        Me.rdbMatCovert = New RadioButton()
        Me.gbLedStart = New GroupBox()
        Me.pnLEDStart = New Panel()
        Me.lbLEDStart = New Label()
        Me.nudLEDStart = New NumericUpDown()
        Me.gbLedRe = New GroupBox()
        Me.pnLedRe = New Panel()
        Me.lbLedRe = New Label()
        Me.nudLedRe = New NumericUpDown()
        Me.gbSpecOption = New GroupBox()
        Me.lbSpTimeout = New Label()
        Me.nudSpTimeout = New NumericUpDown()
        Me.lbSpan = New Label()
        Me.txbSpan = New TextBox()
        Me.lbRBW = New Label()
        Me.txbRBW = New TextBox()
        Me.ckbScopeZ = New CheckBox()
        Me.lbFrStep1 = New Label()
        Me.txbFrStep1 = New TextBox()
        Me.lbFrStep2 = New Label()
        Me.txbFrStep2 = New TextBox()
        Me.lbFrStep3 = New Label()
        Me.txbFrStep3 = New TextBox()
        Me.lbHFRun = New Label()
        Me.nudHFRun = New NumericUpDown()
        Me.lbHFCount = New Label()
        Me.nudHFCount = New NumericUpDown()
        Me.lbHFwait = New Label()
        Me.nudHFwait = New NumericUpDown()
        Me.lbHFStDelay = New Label()
        Me.txbHFStDelay = New TextBox()
        Me.lbHFReCnt = New Label()
        Me.txbHFReCnt = New TextBox()
        Me.lbHFeffect = New Label()
        Me.txbHFeffect = New TextBox()
        Me.lbHFReCkCnt = New Label()
        Me.txbHFReCkCnt = New TextBox()
        Me.lbHFLowShot = New Label()
        Me.txbHFLowShot = New TextBox()
        Me.gbRefLev = New GroupBox()
        Me.pnRefLev = New Panel()
        Me.lbRefLev = New Label()
        Me.txbHFRefLev = New TextBox()
        Me.dgvID = New DataGridView()
        Me.lbRgScName = New Label()
        Me.txbRgScName = New TextBox()
        Me.lbRgScID = New Label()
        Me.txbRgScID = New TextBox()
        Me.lbRgScType = New Label()
        Me.cbbRgScType = New ComboBox()
        Me.btnScRg = New Button()
        Me.btnScDel = New Button()
        Me.lbScopeID = New Label()
        Me.cbbScopeID = New ComboBox()
        Me.txbScopeID = New TextBox()
        Me.lbSpecID = New Label()
        Me.cbbSpecID = New ComboBox()
        Me.txbSpecID = New TextBox()
        Me.lbSerial = New Label()
        Me.cbbSerial = New ComboBox()
        Me.btnSerial = New Button()
        Me.lbJgBaudRate = New Label()
        Me.cbbJgBaudRate = New ComboBox()
        Me.chkAdmin = New CheckBox()
        Me.Button1 = New Button()
        Me.btnOpExit = New Button()
        Me.clmName = New DataGridViewTextBoxColumn()
        Me.clmID = New DataGridViewTextBoxColumn()
        Me.clmType = New DataGridViewTextBoxColumn()
        Me.JigSerial = New System.IO.Ports.SerialPort(Me.components)
        Me.BarTimer = New Timer(Me.components)
        CType(Me.nudScTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFCh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFWdTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFWdRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCFVRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCCh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCFVTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCWdTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCWdRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPFVRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPCh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPFVTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPRe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStepDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSaveCk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOnRe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudJigNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLEDStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLedRe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSpTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHFRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHFCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHFwait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnMain.Controls.Add(Me.gpbConfig)
        Me.pnMain.Controls.Add(Me.gbOldMode)
        Me.pnMain.Controls.Add(Me.btnReStart)
        Me.pnMain.Controls.Add(Me.btnSetup)
        Me.pnMain.Controls.Add(Me.btnEnd)
        Me.pnMain.Controls.Add(Me.Panel3)
        Me.pnMain.Controls.Add(Me.gbStep)
        Me.pnMain.Controls.Add(Me.gbIQC)
        Me.pnMain.Controls.Add(Me.gbAltoIQC)
        Me.pnMain.Controls.Add(Me.gbDSForm)
        Me.pnMain.Controls.Add(Me.gbHFTest)
        Me.pnMain.Controls.Add(Me.gbRFMCEP)
        Me.pnMain.Controls.Add(Me.gbRunCount)
        Me.pnMain.Controls.Add(Me.txbCmdWindow)
        Me.pnMain.Controls.Add(Me.btnRun)
        Me.pnMain.Location = New Point(0, 0)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New Size(1920, 1080)
        Me.gpbConfig.Controls.Add(Me.ckbModeV2)
        Me.gpbConfig.Location = New Point(5, 5)
        Me.gpbConfig.Name = "gpbConfig"
        Me.gpbConfig.Size = New Size(285, 85)
        Me.gpbConfig.Text = "설정"
        Me.ckbModeV2.Location = New Point(10, 30)
        Me.ckbModeV2.Name = "ckbModeV2"
        Me.ckbModeV2.AutoSize = True
        Me.ckbModeV2.Size = New Size(156, 24)
        Me.ckbModeV2.Text = "HF 온도 1채널(V2)"
        Me.gbOldMode.Controls.Add(Me.gbMode)
        Me.gbOldMode.Location = New Point(295, 5)
        Me.gbOldMode.Name = "gbOldMode"
        Me.gbOldMode.Size = New Size(1090, 85)
        Me.gbOldMode.Text = "모델 / 검증 단계"
        Me.gbMode.Controls.Add(Me.Label7)
        Me.gbMode.Controls.Add(Me.comboBoxModel)
        Me.gbMode.Controls.Add(Me.Label6)
        Me.gbMode.Controls.Add(Me.comboBoxVerificationStep)
        Me.gbMode.Controls.Add(Me.Label8)
        Me.gbMode.Controls.Add(Me.Panel1)
        Me.gbMode.Controls.Add(Me.Panel2)
        Me.gbMode.Location = New Point(6, 12)
        Me.gbMode.Name = "gbMode"
        Me.gbMode.Size = New Size(1078, 68)
        Me.gbMode.Text = ""
        Me.Label7.Location = New Point(8, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Size = New Size(38, 20)
        Me.Label7.Text = "모델"
        Me.comboBoxModel.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comboBoxModel.Location = New Point(52, 22)
        Me.comboBoxModel.Name = "comboBoxModel"
        Me.comboBoxModel.Size = New Size(190, 25)
        Me.Label6.Location = New Point(248, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Size = New Size(74, 20)
        Me.Label6.Text = "검증 단계"
        Me.comboBoxVerificationStep.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comboBoxVerificationStep.Location = New Point(328, 22)
        Me.comboBoxVerificationStep.Name = "comboBoxVerificationStep"
        Me.comboBoxVerificationStep.Size = New Size(220, 25)
        Me.Label8.Location = New Point(554, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Size = New Size(38, 20)
        Me.Label8.Text = "사용"
        Me.Panel1.Controls.Add(Me.checkBoxHfUse)
        Me.Panel1.Controls.Add(Me.checkBoxRfUse)
        Me.Panel1.Controls.Add(Me.checkBoxEpUse)
        Me.Panel1.Controls.Add(Me.checkBoxMcUse)
        Me.Panel1.Location = New Point(598, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(194, 30)
        Me.checkBoxHfUse.Location = New Point(3, 3)
        Me.checkBoxHfUse.AutoCheck = False
        Me.checkBoxHfUse.Name = "checkBoxHfUse"
        Me.checkBoxHfUse.AutoSize = True
        Me.checkBoxHfUse.Size = New Size(44, 24)
        Me.checkBoxHfUse.Text = "HF"
        Me.checkBoxRfUse.Location = New Point(51, 3)
        Me.checkBoxRfUse.AutoCheck = False
        Me.checkBoxRfUse.Name = "checkBoxRfUse"
        Me.checkBoxRfUse.AutoSize = True
        Me.checkBoxRfUse.Size = New Size(44, 24)
        Me.checkBoxRfUse.Text = "RF"
        Me.checkBoxEpUse.Location = New Point(99, 3)
        Me.checkBoxEpUse.AutoCheck = False
        Me.checkBoxEpUse.Name = "checkBoxEpUse"
        Me.checkBoxEpUse.AutoSize = True
        Me.checkBoxEpUse.Size = New Size(44, 24)
        Me.checkBoxEpUse.Text = "EP"
        Me.checkBoxMcUse.Location = New Point(147, 3)
        Me.checkBoxMcUse.AutoCheck = False
        Me.checkBoxMcUse.Name = "checkBoxMcUse"
        Me.checkBoxMcUse.AutoSize = True
        Me.checkBoxMcUse.Size = New Size(44, 24)
        Me.checkBoxMcUse.Text = "MC"
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txbTDSNHead)
        Me.Panel2.Location = New Point(798, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Size(212, 31)
        Me.Label3.Location = New Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Size = New Size(82, 20)
        Me.Label3.Text = "TDSN Head"
        Me.txbTDSNHead.Location = New Point(89, 3)
        Me.txbTDSNHead.Name = "txbTDSNHead"
        Me.txbTDSNHead.Size = New Size(120, 25)
        Me.txbTDSNHead.Text = "TD"
        Me.btnReStart.Location = New Point(1395, 5)
        Me.btnReStart.Name = "btnReStart"
        Me.btnReStart.Size = New Size(170, 85)
        Me.btnReStart.Text = "재시작"
        Me.btnSetup.Location = New Point(1570, 5)
        Me.btnSetup.Name = "btnSetup"
        Me.btnSetup.Size = New Size(170, 85)
        Me.btnSetup.Text = "설정"
        Me.btnEnd.Location = New Point(1745, 5)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New Size(170, 85)
        Me.btnEnd.Text = "종료"
        Me.Panel3.Controls.Add(Me.lbBarcode)
        Me.Panel3.Controls.Add(Me.txbBarcode)
        Me.Panel3.Controls.Add(Me.chbUseBarcode)
        Me.Panel3.Controls.Add(Me.chbAutoMeasure)
        Me.Panel3.Controls.Add(Me.pnTDSN)
        Me.Panel3.Controls.Add(Me.pnDate)
        Me.Panel3.Controls.Add(Me.pnFreq)
        Me.Panel3.Controls.Add(Me.pnGrade)
        Me.Panel3.Controls.Add(Me.pnVer)
        Me.Panel3.Controls.Add(Me.pnVolt)
        Me.Panel3.Controls.Add(Me.pnDevTmp)
        Me.Panel3.Controls.Add(Me.pnCartTmp)
        Me.Panel3.Controls.Add(Me.pnCPUTemp)
        Me.Panel3.Location = New Point(5, 95)
        Me.Panel3.BorderStyle = BorderStyle.FixedSingle
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Size(1910, 140)
        Me.lbBarcode.Font = New Font("Gulim", 20!, FontStyle.Bold)
        Me.lbBarcode.Location = New Point(18, 28)
        Me.lbBarcode.Name = "lbBarcode"
        Me.lbBarcode.AutoSize = True
        Me.lbBarcode.Size = New Size(52, 20)
        Me.lbBarcode.Text = "바코드"
        Me.txbBarcode.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbBarcode.Location = New Point(277, 25)
        Me.txbBarcode.Name = "txbBarcode"
        Me.txbBarcode.Size = New Size(810, 102)
        Me.chbUseBarcode.Location = New Point(18, 70)
        Me.chbUseBarcode.Name = "chbUseBarcode"
        Me.chbUseBarcode.AutoSize = True
        Me.chbUseBarcode.Size = New Size(106, 24)
        Me.chbUseBarcode.Text = "바코드 사용"
        Me.chbUseBarcode.Checked = True
        Me.chbAutoMeasure.Location = New Point(18, 100)
        Me.chbAutoMeasure.Name = "chbAutoMeasure"
        Me.chbAutoMeasure.AutoSize = True
        Me.chbAutoMeasure.Size = New Size(92, 24)
        Me.chbAutoMeasure.Text = "자동 측정"
        Me.pnTDSN.Controls.Add(Me.txbTDSN)
        Me.pnTDSN.Location = New Point(1110, 15)
        Me.pnTDSN.Name = "pnTDSN"
        Me.pnTDSN.Size = New Size(246, 31)
        Me.txbTDSN.Location = New Point(3, 3)
        Me.txbTDSN.ReadOnly = True
        Me.txbTDSN.Name = "txbTDSN"
        Me.txbTDSN.Size = New Size(240, 25)
        Me.pnDate.Controls.Add(Me.txbDate)
        Me.pnDate.Location = New Point(1110, 55)
        Me.pnDate.Name = "pnDate"
        Me.pnDate.Size = New Size(246, 31)
        Me.txbDate.Location = New Point(3, 3)
        Me.txbDate.ReadOnly = True
        Me.txbDate.Name = "txbDate"
        Me.txbDate.Size = New Size(240, 25)
        Me.pnFreq.Controls.Add(Me.txbFreq)
        Me.pnFreq.Location = New Point(1110, 95)
        Me.pnFreq.Name = "pnFreq"
        Me.pnFreq.Size = New Size(246, 31)
        Me.txbFreq.Location = New Point(3, 3)
        Me.txbFreq.ReadOnly = True
        Me.txbFreq.Name = "txbFreq"
        Me.txbFreq.Size = New Size(240, 25)
        Me.pnGrade.Controls.Add(Me.txbGrade)
        Me.pnGrade.Location = New Point(1370, 15)
        Me.pnGrade.Name = "pnGrade"
        Me.pnGrade.Size = New Size(246, 31)
        Me.txbGrade.Location = New Point(3, 3)
        Me.txbGrade.ReadOnly = True
        Me.txbGrade.Name = "txbGrade"
        Me.txbGrade.Size = New Size(240, 25)
        Me.pnVer.Controls.Add(Me.txbVer)
        Me.pnVer.Location = New Point(1370, 55)
        Me.pnVer.Name = "pnVer"
        Me.pnVer.Size = New Size(246, 31)
        Me.txbVer.Location = New Point(3, 3)
        Me.txbVer.ReadOnly = True
        Me.txbVer.Name = "txbVer"
        Me.txbVer.Size = New Size(240, 25)
        Me.pnVolt.Controls.Add(Me.txbVolt)
        Me.pnVolt.Location = New Point(1370, 95)
        Me.pnVolt.Name = "pnVolt"
        Me.pnVolt.Size = New Size(246, 31)
        Me.txbVolt.Location = New Point(3, 3)
        Me.txbVolt.ReadOnly = True
        Me.txbVolt.Name = "txbVolt"
        Me.txbVolt.Size = New Size(240, 25)
        Me.pnDevTmp.Controls.Add(Me.txbDevTmp)
        Me.pnDevTmp.Location = New Point(1630, 15)
        Me.pnDevTmp.Name = "pnDevTmp"
        Me.pnDevTmp.Size = New Size(246, 31)
        Me.txbDevTmp.Location = New Point(3, 3)
        Me.txbDevTmp.ReadOnly = True
        Me.txbDevTmp.Name = "txbDevTmp"
        Me.txbDevTmp.Size = New Size(240, 25)
        Me.pnCartTmp.Controls.Add(Me.txbCartTmp)
        Me.pnCartTmp.Location = New Point(1630, 55)
        Me.pnCartTmp.Name = "pnCartTmp"
        Me.pnCartTmp.Size = New Size(246, 31)
        Me.txbCartTmp.Location = New Point(3, 3)
        Me.txbCartTmp.ReadOnly = True
        Me.txbCartTmp.Name = "txbCartTmp"
        Me.txbCartTmp.Size = New Size(240, 25)
        Me.pnCPUTemp.Controls.Add(Me.lbCPUTemp)
        Me.pnCPUTemp.Controls.Add(Me.txbCPUTemp)
        Me.pnCPUTemp.Location = New Point(1630, 95)
        Me.pnCPUTemp.Name = "pnCPUTemp"
        Me.pnCPUTemp.Size = New Size(234, 31)
        Me.lbCPUTemp.Location = New Point(3, 3)
        Me.lbCPUTemp.Name = "lbCPUTemp"
        Me.lbCPUTemp.AutoSize = True
        Me.lbCPUTemp.Size = New Size(34, 20)
        Me.lbCPUTemp.Text = "CPU"
        Me.txbCPUTemp.Location = New Point(41, 3)
        Me.txbCPUTemp.ReadOnly = True
        Me.txbCPUTemp.Name = "txbCPUTemp"
        Me.txbCPUTemp.Size = New Size(190, 25)
        Me.gbStep.Controls.Add(Me.pnStep1)
        Me.gbStep.Controls.Add(Me.pnStep2)
        Me.gbStep.Controls.Add(Me.pnStep3)
        Me.gbStep.Controls.Add(Me.pnStep4)
        Me.gbStep.Controls.Add(Me.pnStep5)
        Me.gbStep.Controls.Add(Me.pnStep6)
        Me.gbStep.Controls.Add(Me.pnStep7)
        Me.gbStep.Controls.Add(Me.pnStep8)
        Me.gbStep.Controls.Add(Me.pnStep9)
        Me.gbStep.Controls.Add(Me.pnStep10)
        Me.gbStep.Location = New Point(5, 240)
        Me.gbStep.Name = "gbStep"
        Me.gbStep.Size = New Size(1085, 745)
        Me.gbStep.Text = "진행 상태"
        Me.pnStep1.Controls.Add(Me.txbStep1)
        Me.pnStep1.Location = New Point(8, 22)
        Me.pnStep1.Name = "pnStep1"
        Me.pnStep1.Size = New Size(520, 135)
        Me.txbStep1.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep1.ReadOnly = True
        Me.txbStep1.TextAlign = HorizontalAlignment.Center
        Me.txbStep1.Multiline = True
        Me.txbStep1.Location = New Point(3, 3)
        Me.txbStep1.Name = "txbStep1"
        Me.txbStep1.Size = New Size(514, 129)
        Me.pnStep2.Controls.Add(Me.txbStep2)
        Me.pnStep2.Location = New Point(534, 22)
        Me.pnStep2.Name = "pnStep2"
        Me.pnStep2.Size = New Size(520, 135)
        Me.txbStep2.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep2.ReadOnly = True
        Me.txbStep2.TextAlign = HorizontalAlignment.Center
        Me.txbStep2.Multiline = True
        Me.txbStep2.Location = New Point(3, 3)
        Me.txbStep2.Name = "txbStep2"
        Me.txbStep2.Size = New Size(514, 129)
        Me.pnStep3.Controls.Add(Me.txbStep3)
        Me.pnStep3.Location = New Point(1060, 22)
        Me.pnStep3.Name = "pnStep3"
        Me.pnStep3.Size = New Size(520, 135)
        Me.txbStep3.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep3.ReadOnly = True
        Me.txbStep3.TextAlign = HorizontalAlignment.Center
        Me.txbStep3.Multiline = True
        Me.txbStep3.Location = New Point(3, 3)
        Me.txbStep3.Name = "txbStep3"
        Me.txbStep3.Size = New Size(514, 129)
        Me.pnStep4.Controls.Add(Me.txbStep4)
        Me.pnStep4.Location = New Point(1586, 22)
        Me.pnStep4.Name = "pnStep4"
        Me.pnStep4.Size = New Size(520, 135)
        Me.txbStep4.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep4.ReadOnly = True
        Me.txbStep4.TextAlign = HorizontalAlignment.Center
        Me.txbStep4.Multiline = True
        Me.txbStep4.Location = New Point(3, 3)
        Me.txbStep4.Name = "txbStep4"
        Me.txbStep4.Size = New Size(514, 129)
        Me.pnStep5.Controls.Add(Me.txbStep5)
        Me.pnStep5.Location = New Point(2112, 22)
        Me.pnStep5.Name = "pnStep5"
        Me.pnStep5.Size = New Size(520, 135)
        Me.txbStep5.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep5.ReadOnly = True
        Me.txbStep5.TextAlign = HorizontalAlignment.Center
        Me.txbStep5.Multiline = True
        Me.txbStep5.Location = New Point(3, 3)
        Me.txbStep5.Name = "txbStep5"
        Me.txbStep5.Size = New Size(514, 129)
        Me.pnStep6.Controls.Add(Me.txbStep6)
        Me.pnStep6.Location = New Point(2638, 22)
        Me.pnStep6.Name = "pnStep6"
        Me.pnStep6.Size = New Size(520, 135)
        Me.txbStep6.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep6.ReadOnly = True
        Me.txbStep6.TextAlign = HorizontalAlignment.Center
        Me.txbStep6.Multiline = True
        Me.txbStep6.Location = New Point(3, 3)
        Me.txbStep6.Name = "txbStep6"
        Me.txbStep6.Size = New Size(514, 129)
        Me.pnStep7.Controls.Add(Me.txbStep7)
        Me.pnStep7.Location = New Point(3164, 22)
        Me.pnStep7.Name = "pnStep7"
        Me.pnStep7.Size = New Size(520, 135)
        Me.txbStep7.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep7.ReadOnly = True
        Me.txbStep7.TextAlign = HorizontalAlignment.Center
        Me.txbStep7.Multiline = True
        Me.txbStep7.Location = New Point(3, 3)
        Me.txbStep7.Name = "txbStep7"
        Me.txbStep7.Size = New Size(514, 129)
        Me.pnStep8.Controls.Add(Me.txbStep8)
        Me.pnStep8.Location = New Point(3690, 22)
        Me.pnStep8.Name = "pnStep8"
        Me.pnStep8.Size = New Size(520, 135)
        Me.txbStep8.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep8.ReadOnly = True
        Me.txbStep8.TextAlign = HorizontalAlignment.Center
        Me.txbStep8.Multiline = True
        Me.txbStep8.Location = New Point(3, 3)
        Me.txbStep8.Name = "txbStep8"
        Me.txbStep8.Size = New Size(514, 129)
        Me.pnStep9.Controls.Add(Me.txbStep9)
        Me.pnStep9.Location = New Point(4216, 22)
        Me.pnStep9.Name = "pnStep9"
        Me.pnStep9.Size = New Size(520, 135)
        Me.txbStep9.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep9.ReadOnly = True
        Me.txbStep9.TextAlign = HorizontalAlignment.Center
        Me.txbStep9.Multiline = True
        Me.txbStep9.Location = New Point(3, 3)
        Me.txbStep9.Name = "txbStep9"
        Me.txbStep9.Size = New Size(514, 129)
        Me.pnStep10.Controls.Add(Me.txbStep10)
        Me.pnStep10.Location = New Point(4742, 22)
        Me.pnStep10.Name = "pnStep10"
        Me.pnStep10.Size = New Size(520, 135)
        Me.txbStep10.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.txbStep10.ReadOnly = True
        Me.txbStep10.TextAlign = HorizontalAlignment.Center
        Me.txbStep10.Multiline = True
        Me.txbStep10.Location = New Point(3, 3)
        Me.txbStep10.Name = "txbStep10"
        Me.txbStep10.Size = New Size(514, 129)
        Me.gbIQC.Controls.Add(Me.pnIQCHF)
        Me.gbIQC.Controls.Add(Me.pnIQCRun1)
        Me.gbIQC.Controls.Add(Me.pnIQCRF)
        Me.gbIQC.Controls.Add(Me.pnIQCRun2)
        Me.gbIQC.Controls.Add(Me.pnIQCEP)
        Me.gbIQC.Controls.Add(Me.pnIQCRun3)
        Me.gbIQC.Location = New Point(5, 240)
        Me.gbIQC.Name = "gbIQC"
        Me.gbIQC.Size = New Size(1085, 745)
        Me.gbIQC.Text = "수입검사"
        Me.gbIQC.Visible = False
        Me.pnIQCHF.Controls.Add(Me.lbIQCHF)
        Me.pnIQCHF.Controls.Add(Me.txbIQCHF)
        Me.pnIQCHF.Location = New Point(8, 22)
        Me.pnIQCHF.Name = "pnIQCHF"
        Me.pnIQCHF.Size = New Size(226, 46)
        Me.lbIQCHF.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCHF.Location = New Point(3, 3)
        Me.lbIQCHF.Name = "lbIQCHF"
        Me.lbIQCHF.AutoSize = True
        Me.lbIQCHF.Size = New Size(46, 30)
        Me.lbIQCHF.Text = "HF"
        Me.txbIQCHF.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCHF.ReadOnly = True
        Me.txbIQCHF.TextAlign = HorizontalAlignment.Center
        Me.txbIQCHF.Location = New Point(53, 3)
        Me.txbIQCHF.Name = "txbIQCHF"
        Me.txbIQCHF.Size = New Size(170, 40)
        Me.pnIQCRun1.Controls.Add(Me.lbIQCHF1)
        Me.pnIQCRun1.Controls.Add(Me.txbIQCHF1)
        Me.pnIQCRun1.Controls.Add(Me.lbIQCHF2)
        Me.pnIQCRun1.Controls.Add(Me.txbIQCHF2)
        Me.pnIQCRun1.Controls.Add(Me.lbIQCHF3)
        Me.pnIQCRun1.Controls.Add(Me.txbIQCHF3)
        Me.pnIQCRun1.Location = New Point(240, 22)
        Me.pnIQCRun1.Name = "pnIQCRun1"
        Me.pnIQCRun1.Size = New Size(722, 46)
        Me.lbIQCHF1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCHF1.Location = New Point(3, 3)
        Me.lbIQCHF1.Name = "lbIQCHF1"
        Me.lbIQCHF1.AutoSize = True
        Me.lbIQCHF1.Size = New Size(62, 30)
        Me.lbIQCHF1.Text = "HF 1"
        Me.txbIQCHF1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCHF1.ReadOnly = True
        Me.txbIQCHF1.TextAlign = HorizontalAlignment.Center
        Me.txbIQCHF1.Location = New Point(69, 3)
        Me.txbIQCHF1.Name = "txbIQCHF1"
        Me.txbIQCHF1.Size = New Size(170, 40)
        Me.lbIQCHF2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCHF2.Location = New Point(243, 3)
        Me.lbIQCHF2.Name = "lbIQCHF2"
        Me.lbIQCHF2.AutoSize = True
        Me.lbIQCHF2.Size = New Size(62, 30)
        Me.lbIQCHF2.Text = "HF 2"
        Me.txbIQCHF2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCHF2.ReadOnly = True
        Me.txbIQCHF2.TextAlign = HorizontalAlignment.Center
        Me.txbIQCHF2.Location = New Point(309, 3)
        Me.txbIQCHF2.Name = "txbIQCHF2"
        Me.txbIQCHF2.Size = New Size(170, 40)
        Me.lbIQCHF3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCHF3.Location = New Point(483, 3)
        Me.lbIQCHF3.Name = "lbIQCHF3"
        Me.lbIQCHF3.AutoSize = True
        Me.lbIQCHF3.Size = New Size(62, 30)
        Me.lbIQCHF3.Text = "HF 3"
        Me.txbIQCHF3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCHF3.ReadOnly = True
        Me.txbIQCHF3.TextAlign = HorizontalAlignment.Center
        Me.txbIQCHF3.Location = New Point(549, 3)
        Me.txbIQCHF3.Name = "txbIQCHF3"
        Me.txbIQCHF3.Size = New Size(170, 40)
        Me.pnIQCRF.Controls.Add(Me.lbIQCRF)
        Me.pnIQCRF.Controls.Add(Me.txbIQCRF)
        Me.pnIQCRF.Location = New Point(8, 74)
        Me.pnIQCRF.Name = "pnIQCRF"
        Me.pnIQCRF.Size = New Size(226, 46)
        Me.lbIQCRF.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCRF.Location = New Point(3, 3)
        Me.lbIQCRF.Name = "lbIQCRF"
        Me.lbIQCRF.AutoSize = True
        Me.lbIQCRF.Size = New Size(46, 30)
        Me.lbIQCRF.Text = "RF"
        Me.txbIQCRF.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCRF.ReadOnly = True
        Me.txbIQCRF.TextAlign = HorizontalAlignment.Center
        Me.txbIQCRF.Location = New Point(53, 3)
        Me.txbIQCRF.Name = "txbIQCRF"
        Me.txbIQCRF.Size = New Size(170, 40)
        Me.pnIQCRun2.Controls.Add(Me.lbIQCRF1)
        Me.pnIQCRun2.Controls.Add(Me.txbIQCRF1)
        Me.pnIQCRun2.Controls.Add(Me.lbIQCRF2)
        Me.pnIQCRun2.Controls.Add(Me.txbIQCRF2)
        Me.pnIQCRun2.Controls.Add(Me.lbIQCRF3)
        Me.pnIQCRun2.Controls.Add(Me.txbIQCRF3)
        Me.pnIQCRun2.Location = New Point(240, 74)
        Me.pnIQCRun2.Name = "pnIQCRun2"
        Me.pnIQCRun2.Size = New Size(722, 46)
        Me.lbIQCRF1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCRF1.Location = New Point(3, 3)
        Me.lbIQCRF1.Name = "lbIQCRF1"
        Me.lbIQCRF1.AutoSize = True
        Me.lbIQCRF1.Size = New Size(62, 30)
        Me.lbIQCRF1.Text = "RF 1"
        Me.txbIQCRF1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCRF1.ReadOnly = True
        Me.txbIQCRF1.TextAlign = HorizontalAlignment.Center
        Me.txbIQCRF1.Location = New Point(69, 3)
        Me.txbIQCRF1.Name = "txbIQCRF1"
        Me.txbIQCRF1.Size = New Size(170, 40)
        Me.lbIQCRF2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCRF2.Location = New Point(243, 3)
        Me.lbIQCRF2.Name = "lbIQCRF2"
        Me.lbIQCRF2.AutoSize = True
        Me.lbIQCRF2.Size = New Size(62, 30)
        Me.lbIQCRF2.Text = "RF 2"
        Me.txbIQCRF2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCRF2.ReadOnly = True
        Me.txbIQCRF2.TextAlign = HorizontalAlignment.Center
        Me.txbIQCRF2.Location = New Point(309, 3)
        Me.txbIQCRF2.Name = "txbIQCRF2"
        Me.txbIQCRF2.Size = New Size(170, 40)
        Me.lbIQCRF3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCRF3.Location = New Point(483, 3)
        Me.lbIQCRF3.Name = "lbIQCRF3"
        Me.lbIQCRF3.AutoSize = True
        Me.lbIQCRF3.Size = New Size(62, 30)
        Me.lbIQCRF3.Text = "RF 3"
        Me.txbIQCRF3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCRF3.ReadOnly = True
        Me.txbIQCRF3.TextAlign = HorizontalAlignment.Center
        Me.txbIQCRF3.Location = New Point(549, 3)
        Me.txbIQCRF3.Name = "txbIQCRF3"
        Me.txbIQCRF3.Size = New Size(170, 40)
        Me.pnIQCEP.Controls.Add(Me.lbIQCEP)
        Me.pnIQCEP.Controls.Add(Me.txbIQCEP)
        Me.pnIQCEP.Location = New Point(8, 126)
        Me.pnIQCEP.Name = "pnIQCEP"
        Me.pnIQCEP.Size = New Size(226, 46)
        Me.lbIQCEP.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCEP.Location = New Point(3, 3)
        Me.lbIQCEP.Name = "lbIQCEP"
        Me.lbIQCEP.AutoSize = True
        Me.lbIQCEP.Size = New Size(46, 30)
        Me.lbIQCEP.Text = "EP"
        Me.txbIQCEP.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCEP.ReadOnly = True
        Me.txbIQCEP.TextAlign = HorizontalAlignment.Center
        Me.txbIQCEP.Location = New Point(53, 3)
        Me.txbIQCEP.Name = "txbIQCEP"
        Me.txbIQCEP.Size = New Size(170, 40)
        Me.pnIQCRun3.Controls.Add(Me.lbIQCEP1)
        Me.pnIQCRun3.Controls.Add(Me.txbIQCEP1)
        Me.pnIQCRun3.Controls.Add(Me.lbIQCEP2)
        Me.pnIQCRun3.Controls.Add(Me.txbIQCEP2)
        Me.pnIQCRun3.Controls.Add(Me.lbIQCEP3)
        Me.pnIQCRun3.Controls.Add(Me.txbIQCEP3)
        Me.pnIQCRun3.Location = New Point(240, 126)
        Me.pnIQCRun3.Name = "pnIQCRun3"
        Me.pnIQCRun3.Size = New Size(722, 46)
        Me.lbIQCEP1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCEP1.Location = New Point(3, 3)
        Me.lbIQCEP1.Name = "lbIQCEP1"
        Me.lbIQCEP1.AutoSize = True
        Me.lbIQCEP1.Size = New Size(62, 30)
        Me.lbIQCEP1.Text = "EP 1"
        Me.txbIQCEP1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCEP1.ReadOnly = True
        Me.txbIQCEP1.TextAlign = HorizontalAlignment.Center
        Me.txbIQCEP1.Location = New Point(69, 3)
        Me.txbIQCEP1.Name = "txbIQCEP1"
        Me.txbIQCEP1.Size = New Size(170, 40)
        Me.lbIQCEP2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCEP2.Location = New Point(243, 3)
        Me.lbIQCEP2.Name = "lbIQCEP2"
        Me.lbIQCEP2.AutoSize = True
        Me.lbIQCEP2.Size = New Size(62, 30)
        Me.lbIQCEP2.Text = "EP 2"
        Me.txbIQCEP2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCEP2.ReadOnly = True
        Me.txbIQCEP2.TextAlign = HorizontalAlignment.Center
        Me.txbIQCEP2.Location = New Point(309, 3)
        Me.txbIQCEP2.Name = "txbIQCEP2"
        Me.txbIQCEP2.Size = New Size(170, 40)
        Me.lbIQCEP3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbIQCEP3.Location = New Point(483, 3)
        Me.lbIQCEP3.Name = "lbIQCEP3"
        Me.lbIQCEP3.AutoSize = True
        Me.lbIQCEP3.Size = New Size(62, 30)
        Me.lbIQCEP3.Text = "EP 3"
        Me.txbIQCEP3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbIQCEP3.ReadOnly = True
        Me.txbIQCEP3.TextAlign = HorizontalAlignment.Center
        Me.txbIQCEP3.Location = New Point(549, 3)
        Me.txbIQCEP3.Name = "txbIQCEP3"
        Me.txbIQCEP3.Size = New Size(170, 40)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCRF)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCRF_state)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCEP)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCEP_state)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCBody)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCBody_state)
        Me.gbAltoIQC.Location = New Point(5, 240)
        Me.gbAltoIQC.Name = "gbAltoIQC"
        Me.gbAltoIQC.Size = New Size(1085, 745)
        Me.gbAltoIQC.Text = "RF / EP"
        Me.gbAltoIQC.Visible = False
        Me.pnAlIQCRF.Controls.Add(Me.lbAlIQCRF)
        Me.pnAlIQCRF.Controls.Add(Me.txbAlIQCRF)
        Me.pnAlIQCRF.Location = New Point(8, 22)
        Me.pnAlIQCRF.Name = "pnAlIQCRF"
        Me.pnAlIQCRF.Size = New Size(226, 46)
        Me.lbAlIQCRF.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCRF.Location = New Point(3, 3)
        Me.lbAlIQCRF.Name = "lbAlIQCRF"
        Me.lbAlIQCRF.AutoSize = True
        Me.lbAlIQCRF.Size = New Size(46, 30)
        Me.lbAlIQCRF.Text = "RF"
        Me.txbAlIQCRF.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCRF.ReadOnly = True
        Me.txbAlIQCRF.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCRF.Location = New Point(53, 3)
        Me.txbAlIQCRF.Name = "txbAlIQCRF"
        Me.txbAlIQCRF.Size = New Size(170, 40)
        Me.pnAlIQCRF_state.Controls.Add(Me.lbAlIQCRF_1)
        Me.pnAlIQCRF_state.Controls.Add(Me.txbAlIQCRF_1)
        Me.pnAlIQCRF_state.Controls.Add(Me.lbAlIQCRF_2)
        Me.pnAlIQCRF_state.Controls.Add(Me.txbAlIQCRF_2)
        Me.pnAlIQCRF_state.Controls.Add(Me.lbAlIQCRF_3)
        Me.pnAlIQCRF_state.Controls.Add(Me.txbAlIQCRF_3)
        Me.pnAlIQCRF_state.Location = New Point(240, 22)
        Me.pnAlIQCRF_state.Name = "pnAlIQCRF_state"
        Me.pnAlIQCRF_state.Size = New Size(722, 46)
        Me.lbAlIQCRF_1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCRF_1.Location = New Point(3, 3)
        Me.lbAlIQCRF_1.Name = "lbAlIQCRF_1"
        Me.lbAlIQCRF_1.AutoSize = True
        Me.lbAlIQCRF_1.Size = New Size(62, 30)
        Me.lbAlIQCRF_1.Text = "RF 1"
        Me.txbAlIQCRF_1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCRF_1.ReadOnly = True
        Me.txbAlIQCRF_1.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCRF_1.Location = New Point(69, 3)
        Me.txbAlIQCRF_1.Name = "txbAlIQCRF_1"
        Me.txbAlIQCRF_1.Size = New Size(170, 40)
        Me.lbAlIQCRF_2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCRF_2.Location = New Point(243, 3)
        Me.lbAlIQCRF_2.Name = "lbAlIQCRF_2"
        Me.lbAlIQCRF_2.AutoSize = True
        Me.lbAlIQCRF_2.Size = New Size(62, 30)
        Me.lbAlIQCRF_2.Text = "RF 2"
        Me.txbAlIQCRF_2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCRF_2.ReadOnly = True
        Me.txbAlIQCRF_2.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCRF_2.Location = New Point(309, 3)
        Me.txbAlIQCRF_2.Name = "txbAlIQCRF_2"
        Me.txbAlIQCRF_2.Size = New Size(170, 40)
        Me.lbAlIQCRF_3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCRF_3.Location = New Point(483, 3)
        Me.lbAlIQCRF_3.Name = "lbAlIQCRF_3"
        Me.lbAlIQCRF_3.AutoSize = True
        Me.lbAlIQCRF_3.Size = New Size(62, 30)
        Me.lbAlIQCRF_3.Text = "RF 3"
        Me.txbAlIQCRF_3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCRF_3.ReadOnly = True
        Me.txbAlIQCRF_3.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCRF_3.Location = New Point(549, 3)
        Me.txbAlIQCRF_3.Name = "txbAlIQCRF_3"
        Me.txbAlIQCRF_3.Size = New Size(170, 40)
        Me.pnAlIQCEP.Controls.Add(Me.lbAlIQCEP)
        Me.pnAlIQCEP.Controls.Add(Me.txbAlIQCEP)
        Me.pnAlIQCEP.Location = New Point(8, 74)
        Me.pnAlIQCEP.Name = "pnAlIQCEP"
        Me.pnAlIQCEP.Size = New Size(226, 46)
        Me.lbAlIQCEP.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCEP.Location = New Point(3, 3)
        Me.lbAlIQCEP.Name = "lbAlIQCEP"
        Me.lbAlIQCEP.AutoSize = True
        Me.lbAlIQCEP.Size = New Size(46, 30)
        Me.lbAlIQCEP.Text = "EP"
        Me.txbAlIQCEP.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCEP.ReadOnly = True
        Me.txbAlIQCEP.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCEP.Location = New Point(53, 3)
        Me.txbAlIQCEP.Name = "txbAlIQCEP"
        Me.txbAlIQCEP.Size = New Size(170, 40)
        Me.pnAlIQCEP_state.Controls.Add(Me.lbAlIQCEP_1)
        Me.pnAlIQCEP_state.Controls.Add(Me.txbAlIQCEP_1)
        Me.pnAlIQCEP_state.Controls.Add(Me.lbAlIQCEP_2)
        Me.pnAlIQCEP_state.Controls.Add(Me.txbAlIQCEP_2)
        Me.pnAlIQCEP_state.Controls.Add(Me.lbAlIQCEP_3)
        Me.pnAlIQCEP_state.Controls.Add(Me.txbAlIQCEP_3)
        Me.pnAlIQCEP_state.Location = New Point(240, 74)
        Me.pnAlIQCEP_state.Name = "pnAlIQCEP_state"
        Me.pnAlIQCEP_state.Size = New Size(722, 46)
        Me.lbAlIQCEP_1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCEP_1.Location = New Point(3, 3)
        Me.lbAlIQCEP_1.Name = "lbAlIQCEP_1"
        Me.lbAlIQCEP_1.AutoSize = True
        Me.lbAlIQCEP_1.Size = New Size(62, 30)
        Me.lbAlIQCEP_1.Text = "EP 1"
        Me.txbAlIQCEP_1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCEP_1.ReadOnly = True
        Me.txbAlIQCEP_1.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCEP_1.Location = New Point(69, 3)
        Me.txbAlIQCEP_1.Name = "txbAlIQCEP_1"
        Me.txbAlIQCEP_1.Size = New Size(170, 40)
        Me.lbAlIQCEP_2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCEP_2.Location = New Point(243, 3)
        Me.lbAlIQCEP_2.Name = "lbAlIQCEP_2"
        Me.lbAlIQCEP_2.AutoSize = True
        Me.lbAlIQCEP_2.Size = New Size(62, 30)
        Me.lbAlIQCEP_2.Text = "EP 2"
        Me.txbAlIQCEP_2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCEP_2.ReadOnly = True
        Me.txbAlIQCEP_2.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCEP_2.Location = New Point(309, 3)
        Me.txbAlIQCEP_2.Name = "txbAlIQCEP_2"
        Me.txbAlIQCEP_2.Size = New Size(170, 40)
        Me.lbAlIQCEP_3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCEP_3.Location = New Point(483, 3)
        Me.lbAlIQCEP_3.Name = "lbAlIQCEP_3"
        Me.lbAlIQCEP_3.AutoSize = True
        Me.lbAlIQCEP_3.Size = New Size(62, 30)
        Me.lbAlIQCEP_3.Text = "EP 3"
        Me.txbAlIQCEP_3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCEP_3.ReadOnly = True
        Me.txbAlIQCEP_3.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCEP_3.Location = New Point(549, 3)
        Me.txbAlIQCEP_3.Name = "txbAlIQCEP_3"
        Me.txbAlIQCEP_3.Size = New Size(170, 40)
        Me.pnAlIQCBody.Controls.Add(Me.lbAlIQCBody)
        Me.pnAlIQCBody.Controls.Add(Me.txbAlIQCBody)
        Me.pnAlIQCBody.Location = New Point(8, 126)
        Me.pnAlIQCBody.Name = "pnAlIQCBody"
        Me.pnAlIQCBody.Size = New Size(242, 46)
        Me.lbAlIQCBody.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCBody.Location = New Point(3, 3)
        Me.lbAlIQCBody.Name = "lbAlIQCBody"
        Me.lbAlIQCBody.AutoSize = True
        Me.lbAlIQCBody.Size = New Size(62, 30)
        Me.lbAlIQCBody.Text = "BODY"
        Me.txbAlIQCBody.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCBody.ReadOnly = True
        Me.txbAlIQCBody.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCBody.Location = New Point(69, 3)
        Me.txbAlIQCBody.Name = "txbAlIQCBody"
        Me.txbAlIQCBody.Size = New Size(170, 40)
        Me.pnAlIQCBody_state.Controls.Add(Me.lbAlIQCBody_1)
        Me.pnAlIQCBody_state.Controls.Add(Me.txbAlIQCBody_1)
        Me.pnAlIQCBody_state.Controls.Add(Me.lbAlIQCBody_2)
        Me.pnAlIQCBody_state.Controls.Add(Me.txbAlIQCBody_2)
        Me.pnAlIQCBody_state.Controls.Add(Me.lbAlIQCBody_3)
        Me.pnAlIQCBody_state.Controls.Add(Me.txbAlIQCBody_3)
        Me.pnAlIQCBody_state.Location = New Point(256, 126)
        Me.pnAlIQCBody_state.Name = "pnAlIQCBody_state"
        Me.pnAlIQCBody_state.Size = New Size(770, 46)
        Me.lbAlIQCBody_1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCBody_1.Location = New Point(3, 3)
        Me.lbAlIQCBody_1.Name = "lbAlIQCBody_1"
        Me.lbAlIQCBody_1.AutoSize = True
        Me.lbAlIQCBody_1.Size = New Size(78, 30)
        Me.lbAlIQCBody_1.Text = "BODY 1"
        Me.txbAlIQCBody_1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCBody_1.ReadOnly = True
        Me.txbAlIQCBody_1.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCBody_1.Location = New Point(85, 3)
        Me.txbAlIQCBody_1.Name = "txbAlIQCBody_1"
        Me.txbAlIQCBody_1.Size = New Size(170, 40)
        Me.lbAlIQCBody_2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCBody_2.Location = New Point(259, 3)
        Me.lbAlIQCBody_2.Name = "lbAlIQCBody_2"
        Me.lbAlIQCBody_2.AutoSize = True
        Me.lbAlIQCBody_2.Size = New Size(78, 30)
        Me.lbAlIQCBody_2.Text = "BODY 2"
        Me.txbAlIQCBody_2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCBody_2.ReadOnly = True
        Me.txbAlIQCBody_2.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCBody_2.Location = New Point(341, 3)
        Me.txbAlIQCBody_2.Name = "txbAlIQCBody_2"
        Me.txbAlIQCBody_2.Size = New Size(170, 40)
        Me.lbAlIQCBody_3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbAlIQCBody_3.Location = New Point(515, 3)
        Me.lbAlIQCBody_3.Name = "lbAlIQCBody_3"
        Me.lbAlIQCBody_3.AutoSize = True
        Me.lbAlIQCBody_3.Size = New Size(78, 30)
        Me.lbAlIQCBody_3.Text = "BODY 3"
        Me.txbAlIQCBody_3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbAlIQCBody_3.ReadOnly = True
        Me.txbAlIQCBody_3.TextAlign = HorizontalAlignment.Center
        Me.txbAlIQCBody_3.Location = New Point(597, 3)
        Me.txbAlIQCBody_3.Name = "txbAlIQCBody_3"
        Me.txbAlIQCBody_3.Size = New Size(170, 40)
        Me.gbDSForm.Controls.Add(Me.pnDSBasic)
        Me.gbDSForm.Controls.Add(Me.pnDSBasicState)
        Me.gbDSForm.Controls.Add(Me.pnDSHifu)
        Me.gbDSForm.Controls.Add(Me.pnDSHifuState)
        Me.gbDSForm.Controls.Add(Me.pnDSWrite)
        Me.gbDSForm.Controls.Add(Me.pnDSWriteState)
        Me.gbDSForm.Location = New Point(5, 240)
        Me.gbDSForm.Name = "gbDSForm"
        Me.gbDSForm.Size = New Size(1085, 745)
        Me.gbDSForm.Text = "DS HF"
        Me.gbDSForm.Visible = False
        Me.pnDSBasic.Controls.Add(Me.lbDSBasic)
        Me.pnDSBasic.Controls.Add(Me.txbDSBasic)
        Me.pnDSBasic.Location = New Point(8, 22)
        Me.pnDSBasic.Name = "pnDSBasic"
        Me.pnDSBasic.Size = New Size(238, 46)
        Me.lbDSBasic.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSBasic.Location = New Point(3, 3)
        Me.lbDSBasic.Name = "lbDSBasic"
        Me.lbDSBasic.AutoSize = True
        Me.lbDSBasic.Size = New Size(58, 30)
        Me.lbDSBasic.Text = "기본"
        Me.txbDSBasic.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSBasic.ReadOnly = True
        Me.txbDSBasic.TextAlign = HorizontalAlignment.Center
        Me.txbDSBasic.Location = New Point(65, 3)
        Me.txbDSBasic.Name = "txbDSBasic"
        Me.txbDSBasic.Size = New Size(170, 40)
        Me.pnDSBasicState.Controls.Add(Me.lbDSFirm)
        Me.pnDSBasicState.Controls.Add(Me.txbDSFirm)
        Me.pnDSBasicState.Controls.Add(Me.lbDSBat)
        Me.pnDSBasicState.Controls.Add(Me.txbDSBat)
        Me.pnDSBasicState.Controls.Add(Me.lbDSTemp)
        Me.pnDSBasicState.Controls.Add(Me.txbDSTemp)
        Me.pnDSBasicState.Location = New Point(252, 22)
        Me.pnDSBasicState.Name = "pnDSBasicState"
        Me.pnDSBasicState.Size = New Size(738, 46)
        Me.lbDSFirm.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSFirm.Location = New Point(3, 3)
        Me.lbDSFirm.Name = "lbDSFirm"
        Me.lbDSFirm.AutoSize = True
        Me.lbDSFirm.Size = New Size(72, 30)
        Me.lbDSFirm.Text = "펌웨어"
        Me.txbDSFirm.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSFirm.ReadOnly = True
        Me.txbDSFirm.TextAlign = HorizontalAlignment.Center
        Me.txbDSFirm.Location = New Point(79, 3)
        Me.txbDSFirm.Name = "txbDSFirm"
        Me.txbDSFirm.Size = New Size(170, 40)
        Me.lbDSBat.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSBat.Location = New Point(253, 3)
        Me.lbDSBat.Name = "lbDSBat"
        Me.lbDSBat.AutoSize = True
        Me.lbDSBat.Size = New Size(72, 30)
        Me.lbDSBat.Text = "배터리"
        Me.txbDSBat.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSBat.ReadOnly = True
        Me.txbDSBat.TextAlign = HorizontalAlignment.Center
        Me.txbDSBat.Location = New Point(329, 3)
        Me.txbDSBat.Name = "txbDSBat"
        Me.txbDSBat.Size = New Size(170, 40)
        Me.lbDSTemp.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSTemp.Location = New Point(503, 3)
        Me.lbDSTemp.Name = "lbDSTemp"
        Me.lbDSTemp.AutoSize = True
        Me.lbDSTemp.Size = New Size(58, 30)
        Me.lbDSTemp.Text = "온도"
        Me.txbDSTemp.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSTemp.ReadOnly = True
        Me.txbDSTemp.TextAlign = HorizontalAlignment.Center
        Me.txbDSTemp.Location = New Point(565, 3)
        Me.txbDSTemp.Name = "txbDSTemp"
        Me.txbDSTemp.Size = New Size(170, 40)
        Me.pnDSHifu.Controls.Add(Me.lbDSHifu)
        Me.pnDSHifu.Controls.Add(Me.txbDSHifu)
        Me.pnDSHifu.Location = New Point(8, 74)
        Me.pnDSHifu.Name = "pnDSHifu"
        Me.pnDSHifu.Size = New Size(242, 46)
        Me.lbDSHifu.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSHifu.Location = New Point(3, 3)
        Me.lbDSHifu.Name = "lbDSHifu"
        Me.lbDSHifu.AutoSize = True
        Me.lbDSHifu.Size = New Size(62, 30)
        Me.lbDSHifu.Text = "HIFU"
        Me.txbDSHifu.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSHifu.ReadOnly = True
        Me.txbDSHifu.TextAlign = HorizontalAlignment.Center
        Me.txbDSHifu.Location = New Point(69, 3)
        Me.txbDSHifu.Name = "txbDSHifu"
        Me.txbDSHifu.Size = New Size(170, 40)
        Me.pnDSHifuState.Controls.Add(Me.lbDSHifu_1)
        Me.pnDSHifuState.Controls.Add(Me.txbDSHifu_1)
        Me.pnDSHifuState.Controls.Add(Me.lbDSHifu_2)
        Me.pnDSHifuState.Controls.Add(Me.txbDSHifu_2)
        Me.pnDSHifuState.Controls.Add(Me.lbDSHifu_3)
        Me.pnDSHifuState.Controls.Add(Me.txbDSHifu_3)
        Me.pnDSHifuState.Location = New Point(256, 74)
        Me.pnDSHifuState.Name = "pnDSHifuState"
        Me.pnDSHifuState.Size = New Size(722, 46)
        Me.lbDSHifu_1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSHifu_1.Location = New Point(3, 3)
        Me.lbDSHifu_1.Name = "lbDSHifu_1"
        Me.lbDSHifu_1.AutoSize = True
        Me.lbDSHifu_1.Size = New Size(62, 30)
        Me.lbDSHifu_1.Text = "6850"
        Me.txbDSHifu_1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSHifu_1.ReadOnly = True
        Me.txbDSHifu_1.TextAlign = HorizontalAlignment.Center
        Me.txbDSHifu_1.Location = New Point(69, 3)
        Me.txbDSHifu_1.Name = "txbDSHifu_1"
        Me.txbDSHifu_1.Size = New Size(170, 40)
        Me.lbDSHifu_2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSHifu_2.Location = New Point(243, 3)
        Me.lbDSHifu_2.Name = "lbDSHifu_2"
        Me.lbDSHifu_2.AutoSize = True
        Me.lbDSHifu_2.Size = New Size(62, 30)
        Me.lbDSHifu_2.Text = "7000"
        Me.txbDSHifu_2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSHifu_2.ReadOnly = True
        Me.txbDSHifu_2.TextAlign = HorizontalAlignment.Center
        Me.txbDSHifu_2.Location = New Point(309, 3)
        Me.txbDSHifu_2.Name = "txbDSHifu_2"
        Me.txbDSHifu_2.Size = New Size(170, 40)
        Me.lbDSHifu_3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSHifu_3.Location = New Point(483, 3)
        Me.lbDSHifu_3.Name = "lbDSHifu_3"
        Me.lbDSHifu_3.AutoSize = True
        Me.lbDSHifu_3.Size = New Size(62, 30)
        Me.lbDSHifu_3.Text = "7150"
        Me.txbDSHifu_3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSHifu_3.ReadOnly = True
        Me.txbDSHifu_3.TextAlign = HorizontalAlignment.Center
        Me.txbDSHifu_3.Location = New Point(549, 3)
        Me.txbDSHifu_3.Name = "txbDSHifu_3"
        Me.txbDSHifu_3.Size = New Size(170, 40)
        Me.pnDSWrite.Controls.Add(Me.lbDSWrite)
        Me.pnDSWrite.Controls.Add(Me.txbDSSave)
        Me.pnDSWrite.Location = New Point(8, 126)
        Me.pnDSWrite.Name = "pnDSWrite"
        Me.pnDSWrite.Size = New Size(238, 46)
        Me.lbDSWrite.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSWrite.Location = New Point(3, 3)
        Me.lbDSWrite.Name = "lbDSWrite"
        Me.lbDSWrite.AutoSize = True
        Me.lbDSWrite.Size = New Size(58, 30)
        Me.lbDSWrite.Text = "저장"
        Me.txbDSSave.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSSave.ReadOnly = True
        Me.txbDSSave.TextAlign = HorizontalAlignment.Center
        Me.txbDSSave.Location = New Point(65, 3)
        Me.txbDSSave.Name = "txbDSSave"
        Me.txbDSSave.Size = New Size(170, 40)
        Me.pnDSWriteState.Controls.Add(Me.lbDSWrite_1)
        Me.pnDSWriteState.Controls.Add(Me.txbDSWrite)
        Me.pnDSWriteState.Controls.Add(Me.lbDSWrite_2)
        Me.pnDSWriteState.Controls.Add(Me.txbDSWrite_2)
        Me.pnDSWriteState.Controls.Add(Me.lbDSWrite_3)
        Me.pnDSWriteState.Controls.Add(Me.txbDSWrite_3)
        Me.pnDSWriteState.Location = New Point(252, 126)
        Me.pnDSWriteState.Name = "pnDSWriteState"
        Me.pnDSWriteState.Size = New Size(742, 46)
        Me.lbDSWrite_1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSWrite_1.Location = New Point(3, 3)
        Me.lbDSWrite_1.Name = "lbDSWrite_1"
        Me.lbDSWrite_1.AutoSize = True
        Me.lbDSWrite_1.Size = New Size(94, 30)
        Me.lbDSWrite_1.Text = "정보 입력"
        Me.txbDSWrite.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSWrite.ReadOnly = True
        Me.txbDSWrite.TextAlign = HorizontalAlignment.Center
        Me.txbDSWrite.Location = New Point(101, 3)
        Me.txbDSWrite.Name = "txbDSWrite"
        Me.txbDSWrite.Size = New Size(170, 40)
        Me.lbDSWrite_2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSWrite_2.Location = New Point(275, 3)
        Me.lbDSWrite_2.Name = "lbDSWrite_2"
        Me.lbDSWrite_2.AutoSize = True
        Me.lbDSWrite_2.Size = New Size(58, 30)
        Me.lbDSWrite_2.Text = "수량"
        Me.txbDSWrite_2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSWrite_2.ReadOnly = True
        Me.txbDSWrite_2.TextAlign = HorizontalAlignment.Center
        Me.txbDSWrite_2.Location = New Point(337, 3)
        Me.txbDSWrite_2.Name = "txbDSWrite_2"
        Me.txbDSWrite_2.Size = New Size(170, 40)
        Me.lbDSWrite_3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDSWrite_3.Location = New Point(511, 3)
        Me.lbDSWrite_3.Name = "lbDSWrite_3"
        Me.lbDSWrite_3.AutoSize = True
        Me.lbDSWrite_3.Size = New Size(54, 30)
        Me.lbDSWrite_3.Text = "CSV"
        Me.txbDSWrite_3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDSWrite_3.ReadOnly = True
        Me.txbDSWrite_3.TextAlign = HorizontalAlignment.Center
        Me.txbDSWrite_3.Location = New Point(569, 3)
        Me.txbDSWrite_3.Name = "txbDSWrite_3"
        Me.txbDSWrite_3.Size = New Size(170, 40)
        Me.gbHFTest.Controls.Add(Me.pnBat)
        Me.gbHFTest.Controls.Add(Me.pnTemp)
        Me.gbHFTest.Controls.Add(Me.pnHF)
        Me.gbHFTest.Controls.Add(Me.pnHFtest)
        Me.gbHFTest.Controls.Add(Me.pnTDreg)
        Me.gbHFTest.Controls.Add(Me.pnDBreg)
        Me.gbHFTest.Location = New Point(5, 240)
        Me.gbHFTest.Name = "gbHFTest"
        Me.gbHFTest.Size = New Size(1085, 745)
        Me.gbHFTest.Text = "생산 HF"
        Me.gbHFTest.Visible = False
        Me.pnBat.Controls.Add(Me.lbBat)
        Me.pnBat.Controls.Add(Me.txbBat)
        Me.pnBat.Location = New Point(8, 22)
        Me.pnBat.Name = "pnBat"
        Me.pnBat.Size = New Size(252, 46)
        Me.lbBat.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbBat.Location = New Point(3, 3)
        Me.lbBat.Name = "lbBat"
        Me.lbBat.AutoSize = True
        Me.lbBat.Size = New Size(72, 30)
        Me.lbBat.Text = "배터리"
        Me.txbBat.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbBat.ReadOnly = True
        Me.txbBat.TextAlign = HorizontalAlignment.Center
        Me.txbBat.Location = New Point(79, 3)
        Me.txbBat.Name = "txbBat"
        Me.txbBat.Size = New Size(170, 40)
        Me.pnTemp.Controls.Add(Me.lbTemp)
        Me.pnTemp.Controls.Add(Me.txbTemp)
        Me.pnTemp.Location = New Point(266, 22)
        Me.pnTemp.Name = "pnTemp"
        Me.pnTemp.Size = New Size(238, 46)
        Me.lbTemp.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbTemp.Location = New Point(3, 3)
        Me.lbTemp.Name = "lbTemp"
        Me.lbTemp.AutoSize = True
        Me.lbTemp.Size = New Size(58, 30)
        Me.lbTemp.Text = "온도"
        Me.txbTemp.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbTemp.ReadOnly = True
        Me.txbTemp.TextAlign = HorizontalAlignment.Center
        Me.txbTemp.Location = New Point(65, 3)
        Me.txbTemp.Name = "txbTemp"
        Me.txbTemp.Size = New Size(170, 40)
        Me.pnHF.Controls.Add(Me.lbHF)
        Me.pnHF.Controls.Add(Me.txbHFresult)
        Me.pnHF.Location = New Point(8, 74)
        Me.pnHF.Name = "pnHF"
        Me.pnHF.Size = New Size(242, 46)
        Me.lbHF.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbHF.Location = New Point(3, 3)
        Me.lbHF.Name = "lbHF"
        Me.lbHF.AutoSize = True
        Me.lbHF.Size = New Size(62, 30)
        Me.lbHF.Text = "HIFU"
        Me.txbHFresult.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbHFresult.ReadOnly = True
        Me.txbHFresult.TextAlign = HorizontalAlignment.Center
        Me.txbHFresult.Location = New Point(69, 3)
        Me.txbHFresult.Name = "txbHFresult"
        Me.txbHFresult.Size = New Size(170, 40)
        Me.pnHFtest.Controls.Add(Me.lbHFtest1)
        Me.pnHFtest.Controls.Add(Me.txbHFtest1)
        Me.pnHFtest.Controls.Add(Me.lbHFtest2)
        Me.pnHFtest.Controls.Add(Me.txbHFtest2)
        Me.pnHFtest.Controls.Add(Me.lbHFtest3)
        Me.pnHFtest.Controls.Add(Me.txbHFtest3)
        Me.pnHFtest.Location = New Point(256, 74)
        Me.pnHFtest.Name = "pnHFtest"
        Me.pnHFtest.Size = New Size(722, 46)
        Me.lbHFtest1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbHFtest1.Location = New Point(3, 3)
        Me.lbHFtest1.Name = "lbHFtest1"
        Me.lbHFtest1.AutoSize = True
        Me.lbHFtest1.Size = New Size(62, 30)
        Me.lbHFtest1.Text = "6850"
        Me.txbHFtest1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbHFtest1.ReadOnly = True
        Me.txbHFtest1.TextAlign = HorizontalAlignment.Center
        Me.txbHFtest1.Location = New Point(69, 3)
        Me.txbHFtest1.Name = "txbHFtest1"
        Me.txbHFtest1.Size = New Size(170, 40)
        Me.lbHFtest2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbHFtest2.Location = New Point(243, 3)
        Me.lbHFtest2.Name = "lbHFtest2"
        Me.lbHFtest2.AutoSize = True
        Me.lbHFtest2.Size = New Size(62, 30)
        Me.lbHFtest2.Text = "7000"
        Me.txbHFtest2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbHFtest2.ReadOnly = True
        Me.txbHFtest2.TextAlign = HorizontalAlignment.Center
        Me.txbHFtest2.Location = New Point(309, 3)
        Me.txbHFtest2.Name = "txbHFtest2"
        Me.txbHFtest2.Size = New Size(170, 40)
        Me.lbHFtest3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbHFtest3.Location = New Point(483, 3)
        Me.lbHFtest3.Name = "lbHFtest3"
        Me.lbHFtest3.AutoSize = True
        Me.lbHFtest3.Size = New Size(62, 30)
        Me.lbHFtest3.Text = "7150"
        Me.txbHFtest3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbHFtest3.ReadOnly = True
        Me.txbHFtest3.TextAlign = HorizontalAlignment.Center
        Me.txbHFtest3.Location = New Point(549, 3)
        Me.txbHFtest3.Name = "txbHFtest3"
        Me.txbHFtest3.Size = New Size(170, 40)
        Me.pnTDreg.Controls.Add(Me.lbTDreg)
        Me.pnTDreg.Controls.Add(Me.txbTDreg)
        Me.pnTDreg.Location = New Point(8, 126)
        Me.pnTDreg.Name = "pnTDreg"
        Me.pnTDreg.Size = New Size(274, 46)
        Me.lbTDreg.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbTDreg.Location = New Point(3, 3)
        Me.lbTDreg.Name = "lbTDreg"
        Me.lbTDreg.AutoSize = True
        Me.lbTDreg.Size = New Size(94, 30)
        Me.lbTDreg.Text = "정보 입력"
        Me.txbTDreg.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbTDreg.ReadOnly = True
        Me.txbTDreg.TextAlign = HorizontalAlignment.Center
        Me.txbTDreg.Location = New Point(101, 3)
        Me.txbTDreg.Name = "txbTDreg"
        Me.txbTDreg.Size = New Size(170, 40)
        Me.pnDBreg.Controls.Add(Me.lbDBreg)
        Me.pnDBreg.Controls.Add(Me.txbDBreg)
        Me.pnDBreg.Location = New Point(288, 126)
        Me.pnDBreg.Name = "pnDBreg"
        Me.pnDBreg.Size = New Size(262, 46)
        Me.lbDBreg.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbDBreg.Location = New Point(3, 3)
        Me.lbDBreg.Name = "lbDBreg"
        Me.lbDBreg.AutoSize = True
        Me.lbDBreg.Size = New Size(82, 30)
        Me.lbDBreg.Text = "DB 저장"
        Me.txbDBreg.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbDBreg.ReadOnly = True
        Me.txbDBreg.TextAlign = HorizontalAlignment.Center
        Me.txbDBreg.Location = New Point(89, 3)
        Me.txbDBreg.Name = "txbDBreg"
        Me.txbDBreg.Size = New Size(170, 40)
        Me.gbRFMCEP.Controls.Add(Me.pnRF)
        Me.gbRFMCEP.Controls.Add(Me.pnRFtest)
        Me.gbRFMCEP.Controls.Add(Me.pnMC)
        Me.gbRFMCEP.Controls.Add(Me.pnEP)
        Me.gbRFMCEP.Controls.Add(Me.pnEPtest)
        Me.gbRFMCEP.Location = New Point(5, 240)
        Me.gbRFMCEP.Name = "gbRFMCEP"
        Me.gbRFMCEP.Size = New Size(1085, 745)
        Me.gbRFMCEP.Text = "생산 RF / MC / EP"
        Me.gbRFMCEP.Visible = False
        Me.pnRF.Controls.Add(Me.lbRFresult)
        Me.pnRF.Controls.Add(Me.txbRFresult)
        Me.pnRF.Location = New Point(8, 22)
        Me.pnRF.Name = "pnRF"
        Me.pnRF.Size = New Size(226, 46)
        Me.lbRFresult.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbRFresult.Location = New Point(3, 3)
        Me.lbRFresult.Name = "lbRFresult"
        Me.lbRFresult.AutoSize = True
        Me.lbRFresult.Size = New Size(46, 30)
        Me.lbRFresult.Text = "RF"
        Me.txbRFresult.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbRFresult.ReadOnly = True
        Me.txbRFresult.TextAlign = HorizontalAlignment.Center
        Me.txbRFresult.Location = New Point(53, 3)
        Me.txbRFresult.Name = "txbRFresult"
        Me.txbRFresult.Size = New Size(170, 40)
        Me.pnRFtest.Controls.Add(Me.lbRFtest1)
        Me.pnRFtest.Controls.Add(Me.txbRFtest1)
        Me.pnRFtest.Controls.Add(Me.lbRFtest2)
        Me.pnRFtest.Controls.Add(Me.txbRFtest2)
        Me.pnRFtest.Controls.Add(Me.lbRFtest3)
        Me.pnRFtest.Controls.Add(Me.txbRFtest3)
        Me.pnRFtest.Location = New Point(240, 22)
        Me.pnRFtest.Name = "pnRFtest"
        Me.pnRFtest.Size = New Size(722, 46)
        Me.lbRFtest1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbRFtest1.Location = New Point(3, 3)
        Me.lbRFtest1.Name = "lbRFtest1"
        Me.lbRFtest1.AutoSize = True
        Me.lbRFtest1.Size = New Size(62, 30)
        Me.lbRFtest1.Text = "RF 1"
        Me.txbRFtest1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbRFtest1.ReadOnly = True
        Me.txbRFtest1.TextAlign = HorizontalAlignment.Center
        Me.txbRFtest1.Location = New Point(69, 3)
        Me.txbRFtest1.Name = "txbRFtest1"
        Me.txbRFtest1.Size = New Size(170, 40)
        Me.lbRFtest2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbRFtest2.Location = New Point(243, 3)
        Me.lbRFtest2.Name = "lbRFtest2"
        Me.lbRFtest2.AutoSize = True
        Me.lbRFtest2.Size = New Size(62, 30)
        Me.lbRFtest2.Text = "RF 2"
        Me.txbRFtest2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbRFtest2.ReadOnly = True
        Me.txbRFtest2.TextAlign = HorizontalAlignment.Center
        Me.txbRFtest2.Location = New Point(309, 3)
        Me.txbRFtest2.Name = "txbRFtest2"
        Me.txbRFtest2.Size = New Size(170, 40)
        Me.lbRFtest3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbRFtest3.Location = New Point(483, 3)
        Me.lbRFtest3.Name = "lbRFtest3"
        Me.lbRFtest3.AutoSize = True
        Me.lbRFtest3.Size = New Size(62, 30)
        Me.lbRFtest3.Text = "RF 3"
        Me.txbRFtest3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbRFtest3.ReadOnly = True
        Me.txbRFtest3.TextAlign = HorizontalAlignment.Center
        Me.txbRFtest3.Location = New Point(549, 3)
        Me.txbRFtest3.Name = "txbRFtest3"
        Me.txbRFtest3.Size = New Size(170, 40)
        Me.pnMC.Controls.Add(Me.lbMCresult)
        Me.pnMC.Controls.Add(Me.txbMCresult)
        Me.pnMC.Location = New Point(8, 74)
        Me.pnMC.Name = "pnMC"
        Me.pnMC.Size = New Size(226, 46)
        Me.lbMCresult.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbMCresult.Location = New Point(3, 3)
        Me.lbMCresult.Name = "lbMCresult"
        Me.lbMCresult.AutoSize = True
        Me.lbMCresult.Size = New Size(46, 30)
        Me.lbMCresult.Text = "MC"
        Me.txbMCresult.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbMCresult.ReadOnly = True
        Me.txbMCresult.TextAlign = HorizontalAlignment.Center
        Me.txbMCresult.Location = New Point(53, 3)
        Me.txbMCresult.Name = "txbMCresult"
        Me.txbMCresult.Size = New Size(170, 40)
        Me.pnEP.Controls.Add(Me.lbEPresult)
        Me.pnEP.Controls.Add(Me.txbEPresult)
        Me.pnEP.Location = New Point(8, 126)
        Me.pnEP.Name = "pnEP"
        Me.pnEP.Size = New Size(226, 46)
        Me.lbEPresult.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbEPresult.Location = New Point(3, 3)
        Me.lbEPresult.Name = "lbEPresult"
        Me.lbEPresult.AutoSize = True
        Me.lbEPresult.Size = New Size(46, 30)
        Me.lbEPresult.Text = "EP"
        Me.txbEPresult.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbEPresult.ReadOnly = True
        Me.txbEPresult.TextAlign = HorizontalAlignment.Center
        Me.txbEPresult.Location = New Point(53, 3)
        Me.txbEPresult.Name = "txbEPresult"
        Me.txbEPresult.Size = New Size(170, 40)
        Me.pnEPtest.Controls.Add(Me.lbEPtest1)
        Me.pnEPtest.Controls.Add(Me.txbEPtest1)
        Me.pnEPtest.Controls.Add(Me.lbEPtest2)
        Me.pnEPtest.Controls.Add(Me.txbEPtest2)
        Me.pnEPtest.Controls.Add(Me.lbEPtest3)
        Me.pnEPtest.Controls.Add(Me.txbEPtest3)
        Me.pnEPtest.Location = New Point(240, 126)
        Me.pnEPtest.Name = "pnEPtest"
        Me.pnEPtest.Size = New Size(722, 46)
        Me.lbEPtest1.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbEPtest1.Location = New Point(3, 3)
        Me.lbEPtest1.Name = "lbEPtest1"
        Me.lbEPtest1.AutoSize = True
        Me.lbEPtest1.Size = New Size(62, 30)
        Me.lbEPtest1.Text = "EP 1"
        Me.txbEPtest1.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbEPtest1.ReadOnly = True
        Me.txbEPtest1.TextAlign = HorizontalAlignment.Center
        Me.txbEPtest1.Location = New Point(69, 3)
        Me.txbEPtest1.Name = "txbEPtest1"
        Me.txbEPtest1.Size = New Size(170, 40)
        Me.lbEPtest2.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbEPtest2.Location = New Point(243, 3)
        Me.lbEPtest2.Name = "lbEPtest2"
        Me.lbEPtest2.AutoSize = True
        Me.lbEPtest2.Size = New Size(62, 30)
        Me.lbEPtest2.Text = "EP 2"
        Me.txbEPtest2.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbEPtest2.ReadOnly = True
        Me.txbEPtest2.TextAlign = HorizontalAlignment.Center
        Me.txbEPtest2.Location = New Point(309, 3)
        Me.txbEPtest2.Name = "txbEPtest2"
        Me.txbEPtest2.Size = New Size(170, 40)
        Me.lbEPtest3.Font = New Font("Gulim", 14!, FontStyle.Bold)
        Me.lbEPtest3.Location = New Point(483, 3)
        Me.lbEPtest3.Name = "lbEPtest3"
        Me.lbEPtest3.AutoSize = True
        Me.lbEPtest3.Size = New Size(62, 30)
        Me.lbEPtest3.Text = "EP 3"
        Me.txbEPtest3.Font = New Font("Gulim", 18!, FontStyle.Bold)
        Me.txbEPtest3.ReadOnly = True
        Me.txbEPtest3.TextAlign = HorizontalAlignment.Center
        Me.txbEPtest3.Location = New Point(549, 3)
        Me.txbEPtest3.Name = "txbEPtest3"
        Me.txbEPtest3.Size = New Size(170, 40)
        Me.gbRunCount.Controls.Add(Me.lbDayCount)
        Me.gbRunCount.Controls.Add(Me.txbDayCount)
        Me.gbRunCount.Controls.Add(Me.lbOkCount)
        Me.gbRunCount.Controls.Add(Me.txbOkCount)
        Me.gbRunCount.Controls.Add(Me.lbNgCount)
        Me.gbRunCount.Controls.Add(Me.txbNgCount)
        Me.gbRunCount.Location = New Point(1100, 690)
        Me.gbRunCount.Name = "gbRunCount"
        Me.gbRunCount.Size = New Size(810, 150)
        Me.gbRunCount.Text = "오늘 수량"
        Me.lbDayCount.Font = New Font("Gulim", 16!, FontStyle.Bold)
        Me.lbDayCount.Location = New Point(20, 40)
        Me.lbDayCount.Name = "lbDayCount"
        Me.lbDayCount.AutoSize = True
        Me.lbDayCount.Size = New Size(24, 20)
        Me.lbDayCount.Text = "총"
        Me.txbDayCount.Font = New Font("Gulim", 20!, FontStyle.Bold)
        Me.txbDayCount.Location = New Point(90, 35)
        Me.txbDayCount.ReadOnly = True
        Me.txbDayCount.Name = "txbDayCount"
        Me.txbDayCount.Size = New Size(160, 25)
        Me.lbOkCount.Font = New Font("Gulim", 16!, FontStyle.Bold)
        Me.lbOkCount.Location = New Point(280, 40)
        Me.lbOkCount.Name = "lbOkCount"
        Me.lbOkCount.AutoSize = True
        Me.lbOkCount.Size = New Size(26, 20)
        Me.lbOkCount.Text = "OK"
        Me.txbOkCount.Font = New Font("Gulim", 20!, FontStyle.Bold)
        Me.txbOkCount.Location = New Point(350, 35)
        Me.txbOkCount.ReadOnly = True
        Me.txbOkCount.Name = "txbOkCount"
        Me.txbOkCount.Size = New Size(160, 25)
        Me.lbNgCount.Font = New Font("Gulim", 16!, FontStyle.Bold)
        Me.lbNgCount.Location = New Point(540, 40)
        Me.lbNgCount.Name = "lbNgCount"
        Me.lbNgCount.AutoSize = True
        Me.lbNgCount.Size = New Size(26, 20)
        Me.lbNgCount.Text = "NG"
        Me.txbNgCount.Font = New Font("Gulim", 20!, FontStyle.Bold)
        Me.txbNgCount.Location = New Point(610, 35)
        Me.txbNgCount.ReadOnly = True
        Me.txbNgCount.Name = "txbNgCount"
        Me.txbNgCount.Size = New Size(160, 25)
        Me.txbCmdWindow.Location = New Point(1100, 245)
        Me.txbCmdWindow.Multiline = True
        Me.txbCmdWindow.ScrollBars = ScrollBars.Vertical
        Me.txbCmdWindow.Name = "txbCmdWindow"
        Me.txbCmdWindow.Size = New Size(810, 440)
        Me.btnRun.Font = New Font("Gulim", 36!, FontStyle.Bold)
        Me.btnRun.Location = New Point(1100, 850)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New Size(810, 135)
        Me.btnRun.Text = "RUN"
        Me.pnOption.Controls.Add(Me.rdbSort)
        Me.pnOption.Controls.Add(Me.rdbRF)
        Me.pnOption.Controls.Add(Me.rdbMC)
        Me.pnOption.Controls.Add(Me.gbView)
        Me.pnOption.Controls.Add(Me.gbChkPoint)
        Me.pnOption.Controls.Add(Me.gbScopeOption)
        Me.pnOption.Controls.Add(Me.gbETC)
        Me.pnOption.Controls.Add(Me.gbLedOp)
        Me.pnOption.Controls.Add(Me.gbSpecOption)
        Me.pnOption.Controls.Add(Me.dgvID)
        Me.pnOption.Controls.Add(Me.lbRgScName)
        Me.pnOption.Controls.Add(Me.txbRgScName)
        Me.pnOption.Controls.Add(Me.lbRgScID)
        Me.pnOption.Controls.Add(Me.txbRgScID)
        Me.pnOption.Controls.Add(Me.lbRgScType)
        Me.pnOption.Controls.Add(Me.cbbRgScType)
        Me.pnOption.Controls.Add(Me.btnScRg)
        Me.pnOption.Controls.Add(Me.btnScDel)
        Me.pnOption.Controls.Add(Me.lbScopeID)
        Me.pnOption.Controls.Add(Me.cbbScopeID)
        Me.pnOption.Controls.Add(Me.txbScopeID)
        Me.pnOption.Controls.Add(Me.lbSpecID)
        Me.pnOption.Controls.Add(Me.cbbSpecID)
        Me.pnOption.Controls.Add(Me.txbSpecID)
        Me.pnOption.Controls.Add(Me.lbSerial)
        Me.pnOption.Controls.Add(Me.cbbSerial)
        Me.pnOption.Controls.Add(Me.btnSerial)
        Me.pnOption.Controls.Add(Me.lbJgBaudRate)
        Me.pnOption.Controls.Add(Me.cbbJgBaudRate)
        Me.pnOption.Controls.Add(Me.chkAdmin)
        Me.pnOption.Controls.Add(Me.Button1)
        Me.pnOption.Controls.Add(Me.btnOpExit)
        Me.pnOption.Location = New Point(0, 0)
        Me.pnOption.Name = "pnOption"
        Me.pnOption.Size = New Size(1920, 1080)
        Me.pnOption.Visible = False
        Me.rdbSort.Location = New Point(10, 10)
        Me.rdbSort.Name = "rdbSort"
        Me.rdbSort.AutoSize = True
        Me.rdbSort.Size = New Size(106, 24)
        Me.rdbSort.Text = "검사 포인트"
        Me.rdbSort.Checked = True
        Me.rdbRF.Location = New Point(160, 10)
        Me.rdbRF.Name = "rdbRF"
        Me.rdbRF.AutoSize = True
        Me.rdbRF.Size = New Size(80, 24)
        Me.rdbRF.Text = "RF 설정"
        Me.rdbMC.Location = New Point(310, 10)
        Me.rdbMC.Name = "rdbMC"
        Me.rdbMC.AutoSize = True
        Me.rdbMC.Size = New Size(80, 24)
        Me.rdbMC.Text = "MC 설정"
        Me.gbView.Controls.Add(Me.rdbLed)
        Me.gbView.Controls.Add(Me.rdbTestMode)
        Me.gbView.Location = New Point(1115, 2)
        Me.gbView.Name = "gbView"
        Me.gbView.Size = New Size(400, 42)
        Me.gbView.Text = "LED / 테스트 모드"
        Me.rdbLed.Location = New Point(10, 16)
        Me.rdbLed.Name = "rdbLed"
        Me.rdbLed.AutoSize = True
        Me.rdbLed.Size = New Size(52, 24)
        Me.rdbLed.Text = "LED"
        Me.rdbTestMode.Location = New Point(150, 16)
        Me.rdbTestMode.Name = "rdbTestMode"
        Me.rdbTestMode.AutoSize = True
        Me.rdbTestMode.Size = New Size(106, 24)
        Me.rdbTestMode.Text = "테스트 모드"
        Me.rdbTestMode.Checked = True
        Me.gbChkPoint.Controls.Add(Me.gbStandard)
        Me.gbChkPoint.Location = New Point(5, 45)
        Me.gbChkPoint.Name = "gbChkPoint"
        Me.gbChkPoint.Size = New Size(1100, 1000)
        Me.gbChkPoint.Text = "검사 포인트"
        Me.gbStandard.Controls.Add(Me.lbMAX)
        Me.gbStandard.Controls.Add(Me.rdbStdMax)
        Me.gbStandard.Controls.Add(Me.lbALTO)
        Me.gbStandard.Controls.Add(Me.rdbStdAl)
        Me.gbStandard.Controls.Add(Me.pnStandard_Max)
        Me.gbStandard.Controls.Add(Me.pnStandard_Al)
        Me.gbStandard.Controls.Add(Me.gbDSStandard)
        Me.gbStandard.Location = New Point(8, 22)
        Me.gbStandard.Name = "gbStandard"
        Me.gbStandard.Size = New Size(1076, 865)
        Me.gbStandard.Text = "판정 기준"
        Me.lbMAX.Location = New Point(8, 22)
        Me.lbMAX.Name = "lbMAX"
        Me.lbMAX.AutoSize = True
        Me.lbMAX.Size = New Size(34, 20)
        Me.lbMAX.Text = "MAX"
        Me.rdbStdMax.Location = New Point(48, 22)
        Me.rdbStdMax.Name = "rdbStdMax"
        Me.rdbStdMax.AutoSize = True
        Me.rdbStdMax.Size = New Size(88, 24)
        Me.rdbStdMax.Text = "MAX 기준"
        Me.lbALTO.Location = New Point(142, 22)
        Me.lbALTO.Name = "lbALTO"
        Me.lbALTO.AutoSize = True
        Me.lbALTO.Size = New Size(42, 20)
        Me.lbALTO.Text = "ALTO"
        Me.rdbStdAl.Location = New Point(190, 22)
        Me.rdbStdAl.Name = "rdbStdAl"
        Me.rdbStdAl.AutoSize = True
        Me.rdbStdAl.Size = New Size(96, 24)
        Me.rdbStdAl.Text = "ALTO 기준"
        Me.pnStandard_Max.Controls.Add(Me.lbFirmVer)
        Me.pnStandard_Max.Controls.Add(Me.txbFirmVer)
        Me.pnStandard_Max.Controls.Add(Me.lbBatMin)
        Me.pnStandard_Max.Controls.Add(Me.txbBatMin)
        Me.pnStandard_Max.Controls.Add(Me.lbBatMax)
        Me.pnStandard_Max.Controls.Add(Me.txbBatMax)
        Me.pnStandard_Max.Controls.Add(Me.lbTpDevMin)
        Me.pnStandard_Max.Controls.Add(Me.txbTpDevMin)
        Me.pnStandard_Max.Controls.Add(Me.lbTpDevMax)
        Me.pnStandard_Max.Controls.Add(Me.txbTpDevMax)
        Me.pnStandard_Max.Controls.Add(Me.lbTpCartMin)
        Me.pnStandard_Max.Controls.Add(Me.txbTpCartMin)
        Me.pnStandard_Max.Controls.Add(Me.lbTpCartMax)
        Me.pnStandard_Max.Controls.Add(Me.txbTpCartMax)
        Me.pnStandard_Max.Controls.Add(Me.lbHFOutMin)
        Me.pnStandard_Max.Controls.Add(Me.txbHFOutMin)
        Me.pnStandard_Max.Controls.Add(Me.lbHFOutMax)
        Me.pnStandard_Max.Controls.Add(Me.txbHFOutMax)
        Me.pnStandard_Max.Controls.Add(Me.lbHFMin)
        Me.pnStandard_Max.Controls.Add(Me.txbHFMin)
        Me.pnStandard_Max.Controls.Add(Me.lbRFVRmin1)
        Me.pnStandard_Max.Controls.Add(Me.txbRFVRmin1)
        Me.pnStandard_Max.Controls.Add(Me.lbRFVRmax1)
        Me.pnStandard_Max.Controls.Add(Me.txbRFVRmax1)
        Me.pnStandard_Max.Controls.Add(Me.lbRFVRmin2)
        Me.pnStandard_Max.Controls.Add(Me.txbRFVRmin2)
        Me.pnStandard_Max.Controls.Add(Me.lbRFVRmax2)
        Me.pnStandard_Max.Controls.Add(Me.txbRFVRmax2)
        Me.pnStandard_Max.Controls.Add(Me.lbRFVRmin3)
        Me.pnStandard_Max.Controls.Add(Me.txbRFVRmin3)
        Me.pnStandard_Max.Controls.Add(Me.lbRFVRmax3)
        Me.pnStandard_Max.Controls.Add(Me.txbRFVRmax3)
        Me.pnStandard_Max.Controls.Add(Me.lbMCVPmin)
        Me.pnStandard_Max.Controls.Add(Me.txbMCVPmin)
        Me.pnStandard_Max.Controls.Add(Me.lbMCVPmax)
        Me.pnStandard_Max.Controls.Add(Me.txbMCVPmax)
        Me.pnStandard_Max.Controls.Add(Me.lbMCDYmin)
        Me.pnStandard_Max.Controls.Add(Me.txbMCDYmin)
        Me.pnStandard_Max.Controls.Add(Me.lbMCDYmax)
        Me.pnStandard_Max.Controls.Add(Me.txbMCDYmax)
        Me.pnStandard_Max.Controls.Add(Me.lbMCFrmin)
        Me.pnStandard_Max.Controls.Add(Me.txbMCFrmin)
        Me.pnStandard_Max.Controls.Add(Me.lbMCFrmax)
        Me.pnStandard_Max.Controls.Add(Me.txbMCFrmax)
        Me.pnStandard_Max.Controls.Add(Me.lbEPVPmin)
        Me.pnStandard_Max.Controls.Add(Me.txbEPVPmin)
        Me.pnStandard_Max.Controls.Add(Me.lbEPVPmax)
        Me.pnStandard_Max.Controls.Add(Me.txbEPVPmax)
        Me.pnStandard_Max.Controls.Add(Me.lbEPDYmin1)
        Me.pnStandard_Max.Controls.Add(Me.txbEPDYmin1)
        Me.pnStandard_Max.Controls.Add(Me.lbEPDYmax1)
        Me.pnStandard_Max.Controls.Add(Me.txbEPDYmax1)
        Me.pnStandard_Max.Controls.Add(Me.lbEPDYmin2)
        Me.pnStandard_Max.Controls.Add(Me.txbEPDYmin2)
        Me.pnStandard_Max.Controls.Add(Me.lbEPDYmax2)
        Me.pnStandard_Max.Controls.Add(Me.txbEPDYmax2)
        Me.pnStandard_Max.Controls.Add(Me.lbEPDYmin3)
        Me.pnStandard_Max.Controls.Add(Me.txbEPDYmin3)
        Me.pnStandard_Max.Controls.Add(Me.lbEPDYmax3)
        Me.pnStandard_Max.Controls.Add(Me.txbEPDYmax3)
        Me.pnStandard_Max.Controls.Add(Me.lbRHueMin)
        Me.pnStandard_Max.Controls.Add(Me.txbRHueMin)
        Me.pnStandard_Max.Controls.Add(Me.lbRHueMax)
        Me.pnStandard_Max.Controls.Add(Me.txbRHueMax)
        Me.pnStandard_Max.Controls.Add(Me.lbRSatMin)
        Me.pnStandard_Max.Controls.Add(Me.txbRSatMin)
        Me.pnStandard_Max.Controls.Add(Me.lbRSatMax)
        Me.pnStandard_Max.Controls.Add(Me.txbRSatMax)
        Me.pnStandard_Max.Controls.Add(Me.lbRBgtMin)
        Me.pnStandard_Max.Controls.Add(Me.txbRBgtMin)
        Me.pnStandard_Max.Controls.Add(Me.lbRBgtMax)
        Me.pnStandard_Max.Controls.Add(Me.txbRBgtMax)
        Me.pnStandard_Max.Controls.Add(Me.lbYHueMin1)
        Me.pnStandard_Max.Controls.Add(Me.txbYHueMin1)
        Me.pnStandard_Max.Controls.Add(Me.lbYHueMax1)
        Me.pnStandard_Max.Controls.Add(Me.txbYHueMax1)
        Me.pnStandard_Max.Controls.Add(Me.lbYSatMin1)
        Me.pnStandard_Max.Controls.Add(Me.txbYSatMin1)
        Me.pnStandard_Max.Controls.Add(Me.lbYSatMax1)
        Me.pnStandard_Max.Controls.Add(Me.txbYSatMax1)
        Me.pnStandard_Max.Controls.Add(Me.lbYBgtMin1)
        Me.pnStandard_Max.Controls.Add(Me.txbYBgtMin1)
        Me.pnStandard_Max.Controls.Add(Me.lbYBgtMax1)
        Me.pnStandard_Max.Controls.Add(Me.txbYBgtMax1)
        Me.pnStandard_Max.Location = New Point(8, 52)
        Me.pnStandard_Max.Name = "pnStandard_Max"
        Me.pnStandard_Max.Size = New Size(1060, 205)
        Me.lbFirmVer.Location = New Point(3, 7)
        Me.lbFirmVer.Name = "lbFirmVer"
        Me.lbFirmVer.AutoSize = True
        Me.lbFirmVer.Size = New Size(76, 20)
        Me.lbFirmVer.Text = "Firmware"
        Me.txbFirmVer.Location = New Point(79, 3)
        Me.txbFirmVer.Name = "txbFirmVer"
        Me.txbFirmVer.Size = New Size(90, 25)
        Me.lbBatMin.Location = New Point(173, 7)
        Me.lbBatMin.Name = "lbBatMin"
        Me.lbBatMin.AutoSize = True
        Me.lbBatMin.Size = New Size(90, 20)
        Me.lbBatMin.Text = "배터리 최소"
        Me.txbBatMin.Location = New Point(263, 3)
        Me.txbBatMin.Name = "txbBatMin"
        Me.txbBatMin.Size = New Size(90, 25)
        Me.lbBatMax.Location = New Point(357, 7)
        Me.lbBatMax.Name = "lbBatMax"
        Me.lbBatMax.AutoSize = True
        Me.lbBatMax.Size = New Size(40, 20)
        Me.lbBatMax.Text = "최대"
        Me.txbBatMax.Location = New Point(397, 3)
        Me.txbBatMax.Name = "txbBatMax"
        Me.txbBatMax.Size = New Size(90, 25)
        Me.lbTpDevMin.Location = New Point(491, 7)
        Me.lbTpDevMin.Name = "lbTpDevMin"
        Me.lbTpDevMin.AutoSize = True
        Me.lbTpDevMin.Size = New Size(140, 20)
        Me.lbTpDevMin.Text = "디바이스 온도 최소"
        Me.txbTpDevMin.Location = New Point(631, 3)
        Me.txbTpDevMin.Name = "txbTpDevMin"
        Me.txbTpDevMin.Size = New Size(90, 25)
        Me.lbTpDevMax.Location = New Point(725, 7)
        Me.lbTpDevMax.Name = "lbTpDevMax"
        Me.lbTpDevMax.AutoSize = True
        Me.lbTpDevMax.Size = New Size(40, 20)
        Me.lbTpDevMax.Text = "최대"
        Me.txbTpDevMax.Location = New Point(765, 3)
        Me.txbTpDevMax.Name = "txbTpDevMax"
        Me.txbTpDevMax.Size = New Size(90, 25)
        Me.lbTpCartMin.Location = New Point(3, 36)
        Me.lbTpCartMin.Name = "lbTpCartMin"
        Me.lbTpCartMin.AutoSize = True
        Me.lbTpCartMin.Size = New Size(140, 20)
        Me.lbTpCartMin.Text = "카트리지 온도 최소"
        Me.txbTpCartMin.Location = New Point(143, 32)
        Me.txbTpCartMin.Name = "txbTpCartMin"
        Me.txbTpCartMin.Size = New Size(90, 25)
        Me.lbTpCartMax.Location = New Point(237, 36)
        Me.lbTpCartMax.Name = "lbTpCartMax"
        Me.lbTpCartMax.AutoSize = True
        Me.lbTpCartMax.Size = New Size(40, 20)
        Me.lbTpCartMax.Text = "최대"
        Me.txbTpCartMax.Location = New Point(277, 32)
        Me.txbTpCartMax.Name = "txbTpCartMax"
        Me.txbTpCartMax.Size = New Size(90, 25)
        Me.lbHFOutMin.Location = New Point(371, 36)
        Me.lbHFOutMin.Name = "lbHFOutMin"
        Me.lbHFOutMin.AutoSize = True
        Me.lbHFOutMin.Size = New Size(100, 20)
        Me.lbHFOutMin.Text = "HF 출력 최소"
        Me.txbHFOutMin.Location = New Point(471, 32)
        Me.txbHFOutMin.Name = "txbHFOutMin"
        Me.txbHFOutMin.Size = New Size(90, 25)
        Me.lbHFOutMax.Location = New Point(565, 36)
        Me.lbHFOutMax.Name = "lbHFOutMax"
        Me.lbHFOutMax.AutoSize = True
        Me.lbHFOutMax.Size = New Size(40, 20)
        Me.lbHFOutMax.Text = "최대"
        Me.txbHFOutMax.Location = New Point(605, 32)
        Me.txbHFOutMax.Name = "txbHFOutMax"
        Me.txbHFOutMax.Size = New Size(90, 25)
        Me.lbHFMin.Location = New Point(699, 36)
        Me.lbHFMin.Name = "lbHFMin"
        Me.lbHFMin.AutoSize = True
        Me.lbHFMin.Size = New Size(100, 20)
        Me.lbHFMin.Text = "HF 단계 차이"
        Me.txbHFMin.Location = New Point(799, 32)
        Me.txbHFMin.Name = "txbHFMin"
        Me.txbHFMin.Size = New Size(90, 25)
        Me.lbRFVRmin1.Location = New Point(893, 36)
        Me.lbRFVRmin1.Name = "lbRFVRmin1"
        Me.lbRFVRmin1.AutoSize = True
        Me.lbRFVRmin1.Size = New Size(72, 20)
        Me.lbRFVRmin1.Text = "RF1 최소"
        Me.txbRFVRmin1.Location = New Point(965, 32)
        Me.txbRFVRmin1.Name = "txbRFVRmin1"
        Me.txbRFVRmin1.Size = New Size(90, 25)
        Me.lbRFVRmax1.Location = New Point(3, 65)
        Me.lbRFVRmax1.Name = "lbRFVRmax1"
        Me.lbRFVRmax1.AutoSize = True
        Me.lbRFVRmax1.Size = New Size(40, 20)
        Me.lbRFVRmax1.Text = "최대"
        Me.txbRFVRmax1.Location = New Point(43, 61)
        Me.txbRFVRmax1.Name = "txbRFVRmax1"
        Me.txbRFVRmax1.Size = New Size(90, 25)
        Me.lbRFVRmin2.Location = New Point(137, 65)
        Me.lbRFVRmin2.Name = "lbRFVRmin2"
        Me.lbRFVRmin2.AutoSize = True
        Me.lbRFVRmin2.Size = New Size(72, 20)
        Me.lbRFVRmin2.Text = "RF2 최소"
        Me.txbRFVRmin2.Location = New Point(209, 61)
        Me.txbRFVRmin2.Name = "txbRFVRmin2"
        Me.txbRFVRmin2.Size = New Size(90, 25)
        Me.lbRFVRmax2.Location = New Point(303, 65)
        Me.lbRFVRmax2.Name = "lbRFVRmax2"
        Me.lbRFVRmax2.AutoSize = True
        Me.lbRFVRmax2.Size = New Size(40, 20)
        Me.lbRFVRmax2.Text = "최대"
        Me.txbRFVRmax2.Location = New Point(343, 61)
        Me.txbRFVRmax2.Name = "txbRFVRmax2"
        Me.txbRFVRmax2.Size = New Size(90, 25)
        Me.lbRFVRmin3.Location = New Point(437, 65)
        Me.lbRFVRmin3.Name = "lbRFVRmin3"
        Me.lbRFVRmin3.AutoSize = True
        Me.lbRFVRmin3.Size = New Size(72, 20)
        Me.lbRFVRmin3.Text = "RF3 최소"
        Me.txbRFVRmin3.Location = New Point(509, 61)
        Me.txbRFVRmin3.Name = "txbRFVRmin3"
        Me.txbRFVRmin3.Size = New Size(90, 25)
        Me.lbRFVRmax3.Location = New Point(603, 65)
        Me.lbRFVRmax3.Name = "lbRFVRmax3"
        Me.lbRFVRmax3.AutoSize = True
        Me.lbRFVRmax3.Size = New Size(40, 20)
        Me.lbRFVRmax3.Text = "최대"
        Me.txbRFVRmax3.Location = New Point(643, 61)
        Me.txbRFVRmax3.Name = "txbRFVRmax3"
        Me.txbRFVRmax3.Size = New Size(90, 25)
        Me.lbMCVPmin.Location = New Point(737, 65)
        Me.lbMCVPmin.Name = "lbMCVPmin"
        Me.lbMCVPmin.AutoSize = True
        Me.lbMCVPmin.Size = New Size(96, 20)
        Me.lbMCVPmin.Text = "MC Vpp 최소"
        Me.txbMCVPmin.Location = New Point(833, 61)
        Me.txbMCVPmin.Name = "txbMCVPmin"
        Me.txbMCVPmin.Size = New Size(90, 25)
        Me.lbMCVPmax.Location = New Point(927, 65)
        Me.lbMCVPmax.Name = "lbMCVPmax"
        Me.lbMCVPmax.AutoSize = True
        Me.lbMCVPmax.Size = New Size(40, 20)
        Me.lbMCVPmax.Text = "최대"
        Me.txbMCVPmax.Location = New Point(967, 61)
        Me.txbMCVPmax.Name = "txbMCVPmax"
        Me.txbMCVPmax.Size = New Size(90, 25)
        Me.lbMCDYmin.Location = New Point(3, 94)
        Me.lbMCDYmin.Name = "lbMCDYmin"
        Me.lbMCDYmin.AutoSize = True
        Me.lbMCDYmin.Size = New Size(118, 20)
        Me.lbMCDYmin.Text = "MC 폭(ms) 최소"
        Me.txbMCDYmin.Location = New Point(121, 90)
        Me.txbMCDYmin.Name = "txbMCDYmin"
        Me.txbMCDYmin.Size = New Size(90, 25)
        Me.lbMCDYmax.Location = New Point(215, 94)
        Me.lbMCDYmax.Name = "lbMCDYmax"
        Me.lbMCDYmax.AutoSize = True
        Me.lbMCDYmax.Size = New Size(40, 20)
        Me.lbMCDYmax.Text = "최대"
        Me.txbMCDYmax.Location = New Point(255, 90)
        Me.txbMCDYmax.Name = "txbMCDYmax"
        Me.txbMCDYmax.Size = New Size(90, 25)
        Me.lbMCFrmin.Location = New Point(349, 94)
        Me.lbMCFrmin.Name = "lbMCFrmin"
        Me.lbMCFrmin.AutoSize = True
        Me.lbMCFrmin.Size = New Size(114, 20)
        Me.lbMCFrmin.Text = "MC 주파수 최소"
        Me.txbMCFrmin.Location = New Point(463, 90)
        Me.txbMCFrmin.Name = "txbMCFrmin"
        Me.txbMCFrmin.Size = New Size(90, 25)
        Me.lbMCFrmax.Location = New Point(557, 94)
        Me.lbMCFrmax.Name = "lbMCFrmax"
        Me.lbMCFrmax.AutoSize = True
        Me.lbMCFrmax.Size = New Size(40, 20)
        Me.lbMCFrmax.Text = "최대"
        Me.txbMCFrmax.Location = New Point(597, 90)
        Me.txbMCFrmax.Name = "txbMCFrmax"
        Me.txbMCFrmax.Size = New Size(90, 25)
        Me.lbEPVPmin.Location = New Point(691, 94)
        Me.lbEPVPmin.Name = "lbEPVPmin"
        Me.lbEPVPmin.AutoSize = True
        Me.lbEPVPmin.Size = New Size(96, 20)
        Me.lbEPVPmin.Text = "EP Vpp 최소"
        Me.txbEPVPmin.Location = New Point(787, 90)
        Me.txbEPVPmin.Name = "txbEPVPmin"
        Me.txbEPVPmin.Size = New Size(90, 25)
        Me.lbEPVPmax.Location = New Point(881, 94)
        Me.lbEPVPmax.Name = "lbEPVPmax"
        Me.lbEPVPmax.AutoSize = True
        Me.lbEPVPmax.Size = New Size(40, 20)
        Me.lbEPVPmax.Text = "최대"
        Me.txbEPVPmax.Location = New Point(921, 90)
        Me.txbEPVPmax.Name = "txbEPVPmax"
        Me.txbEPVPmax.Size = New Size(90, 25)
        Me.lbEPDYmin1.Location = New Point(3, 123)
        Me.lbEPDYmin1.Name = "lbEPDYmin1"
        Me.lbEPDYmin1.AutoSize = True
        Me.lbEPDYmin1.Size = New Size(108, 20)
        Me.lbEPDYmin1.Text = "EP1 폭차 최소"
        Me.txbEPDYmin1.Location = New Point(111, 119)
        Me.txbEPDYmin1.Name = "txbEPDYmin1"
        Me.txbEPDYmin1.Size = New Size(90, 25)
        Me.lbEPDYmax1.Location = New Point(205, 123)
        Me.lbEPDYmax1.Name = "lbEPDYmax1"
        Me.lbEPDYmax1.AutoSize = True
        Me.lbEPDYmax1.Size = New Size(40, 20)
        Me.lbEPDYmax1.Text = "최대"
        Me.txbEPDYmax1.Location = New Point(245, 119)
        Me.txbEPDYmax1.Name = "txbEPDYmax1"
        Me.txbEPDYmax1.Size = New Size(90, 25)
        Me.lbEPDYmin2.Location = New Point(339, 123)
        Me.lbEPDYmin2.Name = "lbEPDYmin2"
        Me.lbEPDYmin2.AutoSize = True
        Me.lbEPDYmin2.Size = New Size(108, 20)
        Me.lbEPDYmin2.Text = "EP2 폭차 최소"
        Me.txbEPDYmin2.Location = New Point(447, 119)
        Me.txbEPDYmin2.Name = "txbEPDYmin2"
        Me.txbEPDYmin2.Size = New Size(90, 25)
        Me.lbEPDYmax2.Location = New Point(541, 123)
        Me.lbEPDYmax2.Name = "lbEPDYmax2"
        Me.lbEPDYmax2.AutoSize = True
        Me.lbEPDYmax2.Size = New Size(40, 20)
        Me.lbEPDYmax2.Text = "최대"
        Me.txbEPDYmax2.Location = New Point(581, 119)
        Me.txbEPDYmax2.Name = "txbEPDYmax2"
        Me.txbEPDYmax2.Size = New Size(90, 25)
        Me.lbEPDYmin3.Location = New Point(675, 123)
        Me.lbEPDYmin3.Name = "lbEPDYmin3"
        Me.lbEPDYmin3.AutoSize = True
        Me.lbEPDYmin3.Size = New Size(108, 20)
        Me.lbEPDYmin3.Text = "EP3 폭차 최소"
        Me.txbEPDYmin3.Location = New Point(783, 119)
        Me.txbEPDYmin3.Name = "txbEPDYmin3"
        Me.txbEPDYmin3.Size = New Size(90, 25)
        Me.lbEPDYmax3.Location = New Point(877, 123)
        Me.lbEPDYmax3.Name = "lbEPDYmax3"
        Me.lbEPDYmax3.AutoSize = True
        Me.lbEPDYmax3.Size = New Size(40, 20)
        Me.lbEPDYmax3.Text = "최대"
        Me.txbEPDYmax3.Location = New Point(917, 119)
        Me.txbEPDYmax3.Name = "txbEPDYmax3"
        Me.txbEPDYmax3.Size = New Size(90, 25)
        Me.lbRHueMin.Location = New Point(3, 152)
        Me.lbRHueMin.Name = "lbRHueMin"
        Me.lbRHueMin.AutoSize = True
        Me.lbRHueMin.Size = New Size(104, 20)
        Me.lbRHueMin.Text = "Red Hue 최소"
        Me.txbRHueMin.Location = New Point(107, 148)
        Me.txbRHueMin.Name = "txbRHueMin"
        Me.txbRHueMin.Size = New Size(90, 25)
        Me.lbRHueMax.Location = New Point(201, 152)
        Me.lbRHueMax.Name = "lbRHueMax"
        Me.lbRHueMax.AutoSize = True
        Me.lbRHueMax.Size = New Size(40, 20)
        Me.lbRHueMax.Text = "최대"
        Me.txbRHueMax.Location = New Point(241, 148)
        Me.txbRHueMax.Name = "txbRHueMax"
        Me.txbRHueMax.Size = New Size(90, 25)
        Me.lbRSatMin.Location = New Point(335, 152)
        Me.lbRSatMin.Name = "lbRSatMin"
        Me.lbRSatMin.AutoSize = True
        Me.lbRSatMin.Size = New Size(104, 20)
        Me.lbRSatMin.Text = "Red Sat 최소"
        Me.txbRSatMin.Location = New Point(439, 148)
        Me.txbRSatMin.Name = "txbRSatMin"
        Me.txbRSatMin.Size = New Size(90, 25)
        Me.lbRSatMax.Location = New Point(533, 152)
        Me.lbRSatMax.Name = "lbRSatMax"
        Me.lbRSatMax.AutoSize = True
        Me.lbRSatMax.Size = New Size(40, 20)
        Me.lbRSatMax.Text = "최대"
        Me.txbRSatMax.Location = New Point(573, 148)
        Me.txbRSatMax.Name = "txbRSatMax"
        Me.txbRSatMax.Size = New Size(90, 25)
        Me.lbRBgtMin.Location = New Point(667, 152)
        Me.lbRBgtMin.Name = "lbRBgtMin"
        Me.lbRBgtMin.AutoSize = True
        Me.lbRBgtMin.Size = New Size(104, 20)
        Me.lbRBgtMin.Text = "Red Bgt 최소"
        Me.txbRBgtMin.Location = New Point(771, 148)
        Me.txbRBgtMin.Name = "txbRBgtMin"
        Me.txbRBgtMin.Size = New Size(90, 25)
        Me.lbRBgtMax.Location = New Point(865, 152)
        Me.lbRBgtMax.Name = "lbRBgtMax"
        Me.lbRBgtMax.AutoSize = True
        Me.lbRBgtMax.Size = New Size(40, 20)
        Me.lbRBgtMax.Text = "최대"
        Me.txbRBgtMax.Location = New Point(905, 148)
        Me.txbRBgtMax.Name = "txbRBgtMax"
        Me.txbRBgtMax.Size = New Size(90, 25)
        Me.lbYHueMin1.Location = New Point(3, 181)
        Me.lbYHueMin1.Name = "lbYHueMin1"
        Me.lbYHueMin1.AutoSize = True
        Me.lbYHueMin1.Size = New Size(104, 20)
        Me.lbYHueMin1.Text = "Yel Hue 최소"
        Me.txbYHueMin1.Location = New Point(107, 177)
        Me.txbYHueMin1.Name = "txbYHueMin1"
        Me.txbYHueMin1.Size = New Size(90, 25)
        Me.lbYHueMax1.Location = New Point(201, 181)
        Me.lbYHueMax1.Name = "lbYHueMax1"
        Me.lbYHueMax1.AutoSize = True
        Me.lbYHueMax1.Size = New Size(40, 20)
        Me.lbYHueMax1.Text = "최대"
        Me.txbYHueMax1.Location = New Point(241, 177)
        Me.txbYHueMax1.Name = "txbYHueMax1"
        Me.txbYHueMax1.Size = New Size(90, 25)
        Me.lbYSatMin1.Location = New Point(335, 181)
        Me.lbYSatMin1.Name = "lbYSatMin1"
        Me.lbYSatMin1.AutoSize = True
        Me.lbYSatMin1.Size = New Size(104, 20)
        Me.lbYSatMin1.Text = "Yel Sat 최소"
        Me.txbYSatMin1.Location = New Point(439, 177)
        Me.txbYSatMin1.Name = "txbYSatMin1"
        Me.txbYSatMin1.Size = New Size(90, 25)
        Me.lbYSatMax1.Location = New Point(533, 181)
        Me.lbYSatMax1.Name = "lbYSatMax1"
        Me.lbYSatMax1.AutoSize = True
        Me.lbYSatMax1.Size = New Size(40, 20)
        Me.lbYSatMax1.Text = "최대"
        Me.txbYSatMax1.Location = New Point(573, 177)
        Me.txbYSatMax1.Name = "txbYSatMax1"
        Me.txbYSatMax1.Size = New Size(90, 25)
        Me.lbYBgtMin1.Location = New Point(667, 181)
        Me.lbYBgtMin1.Name = "lbYBgtMin1"
        Me.lbYBgtMin1.AutoSize = True
        Me.lbYBgtMin1.Size = New Size(104, 20)
        Me.lbYBgtMin1.Text = "Yel Bgt 최소"
        Me.txbYBgtMin1.Location = New Point(771, 177)
        Me.txbYBgtMin1.Name = "txbYBgtMin1"
        Me.txbYBgtMin1.Size = New Size(90, 25)
        Me.lbYBgtMax1.Location = New Point(865, 181)
        Me.lbYBgtMax1.Name = "lbYBgtMax1"
        Me.lbYBgtMax1.AutoSize = True
        Me.lbYBgtMax1.Size = New Size(40, 20)
        Me.lbYBgtMax1.Text = "최대"
        Me.txbYBgtMax1.Location = New Point(905, 177)
        Me.txbYBgtMax1.Name = "txbYBgtMax1"
        Me.txbYBgtMax1.Size = New Size(90, 25)
        Me.pnStandard_Al.Controls.Add(Me.gbFirmVer_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbOpTmp_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbOpBat_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbRFsort_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbEPsort_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbBodysort)
        Me.pnStandard_Al.Location = New Point(8, 52)
        Me.pnStandard_Al.Name = "pnStandard_Al"
        Me.pnStandard_Al.Size = New Size(928, 514)
        Me.pnStandard_Al.Visible = False
        Me.gbFirmVer_AL.Controls.Add(Me.pnFirmVer_AL)
        Me.gbFirmVer_AL.Location = New Point(3, 3)
        Me.gbFirmVer_AL.Name = "gbFirmVer_AL"
        Me.gbFirmVer_AL.Size = New Size(154, 61)
        Me.gbFirmVer_AL.Text = "Firmware"
        Me.pnFirmVer_AL.Controls.Add(Me.lbFirmVer_AL)
        Me.pnFirmVer_AL.Controls.Add(Me.txbFirmVer_AL)
        Me.pnFirmVer_AL.Location = New Point(8, 22)
        Me.pnFirmVer_AL.Name = "pnFirmVer_AL"
        Me.pnFirmVer_AL.Size = New Size(138, 31)
        Me.lbFirmVer_AL.Location = New Point(3, 3)
        Me.lbFirmVer_AL.Name = "lbFirmVer_AL"
        Me.lbFirmVer_AL.AutoSize = True
        Me.lbFirmVer_AL.Size = New Size(38, 20)
        Me.lbFirmVer_AL.Text = "버전"
        Me.txbFirmVer_AL.Location = New Point(45, 3)
        Me.txbFirmVer_AL.Name = "txbFirmVer_AL"
        Me.txbFirmVer_AL.Size = New Size(90, 25)
        Me.gbOpTmp_AL.Controls.Add(Me.gbTmpDev_AL)
        Me.gbOpTmp_AL.Controls.Add(Me.gbTmpCart_AL)
        Me.gbOpTmp_AL.Location = New Point(161, 3)
        Me.gbOpTmp_AL.Name = "gbOpTmp_AL"
        Me.gbOpTmp_AL.Size = New Size(618, 91)
        Me.gbOpTmp_AL.Text = "온도(℃)"
        Me.gbTmpDev_AL.Controls.Add(Me.pnTpDevMin_AL)
        Me.gbTmpDev_AL.Controls.Add(Me.pnTpDevMax_AL)
        Me.gbTmpDev_AL.Location = New Point(8, 22)
        Me.gbTmpDev_AL.Name = "gbTmpDev_AL"
        Me.gbTmpDev_AL.Size = New Size(298, 61)
        Me.gbTmpDev_AL.Text = "디바이스"
        Me.pnTpDevMin_AL.Controls.Add(Me.lbTpDevMin_AL)
        Me.pnTpDevMin_AL.Controls.Add(Me.txbTpDevMin_AL)
        Me.pnTpDevMin_AL.Location = New Point(8, 22)
        Me.pnTpDevMin_AL.Name = "pnTpDevMin_AL"
        Me.pnTpDevMin_AL.Size = New Size(138, 31)
        Me.lbTpDevMin_AL.Location = New Point(3, 3)
        Me.lbTpDevMin_AL.Name = "lbTpDevMin_AL"
        Me.lbTpDevMin_AL.AutoSize = True
        Me.lbTpDevMin_AL.Size = New Size(38, 20)
        Me.lbTpDevMin_AL.Text = "최소"
        Me.txbTpDevMin_AL.Location = New Point(45, 3)
        Me.txbTpDevMin_AL.Name = "txbTpDevMin_AL"
        Me.txbTpDevMin_AL.Size = New Size(90, 25)
        Me.pnTpDevMax_AL.Controls.Add(Me.lbTpDevMax_AL)
        Me.pnTpDevMax_AL.Controls.Add(Me.txbTpDevMax_AL)
        Me.pnTpDevMax_AL.Location = New Point(152, 22)
        Me.pnTpDevMax_AL.Name = "pnTpDevMax_AL"
        Me.pnTpDevMax_AL.Size = New Size(138, 31)
        Me.lbTpDevMax_AL.Location = New Point(3, 3)
        Me.lbTpDevMax_AL.Name = "lbTpDevMax_AL"
        Me.lbTpDevMax_AL.AutoSize = True
        Me.lbTpDevMax_AL.Size = New Size(38, 20)
        Me.lbTpDevMax_AL.Text = "최대"
        Me.txbTpDevMax_AL.Location = New Point(45, 3)
        Me.txbTpDevMax_AL.Name = "txbTpDevMax_AL"
        Me.txbTpDevMax_AL.Size = New Size(90, 25)
        Me.gbTmpCart_AL.Controls.Add(Me.pnTpCartMin_AL)
        Me.gbTmpCart_AL.Controls.Add(Me.pnTpCartMax_AL)
        Me.gbTmpCart_AL.Location = New Point(312, 22)
        Me.gbTmpCart_AL.Name = "gbTmpCart_AL"
        Me.gbTmpCart_AL.Size = New Size(298, 61)
        Me.gbTmpCart_AL.Text = "카트리지"
        Me.pnTpCartMin_AL.Controls.Add(Me.lbTpCartMin_AL)
        Me.pnTpCartMin_AL.Controls.Add(Me.txbTpCartMin_AL)
        Me.pnTpCartMin_AL.Location = New Point(8, 22)
        Me.pnTpCartMin_AL.Name = "pnTpCartMin_AL"
        Me.pnTpCartMin_AL.Size = New Size(138, 31)
        Me.lbTpCartMin_AL.Location = New Point(3, 3)
        Me.lbTpCartMin_AL.Name = "lbTpCartMin_AL"
        Me.lbTpCartMin_AL.AutoSize = True
        Me.lbTpCartMin_AL.Size = New Size(38, 20)
        Me.lbTpCartMin_AL.Text = "최소"
        Me.txbTpCartMin_AL.Location = New Point(45, 3)
        Me.txbTpCartMin_AL.Name = "txbTpCartMin_AL"
        Me.txbTpCartMin_AL.Size = New Size(90, 25)
        Me.pnTpCartMax_AL.Controls.Add(Me.lbTpCartMax_AL)
        Me.pnTpCartMax_AL.Controls.Add(Me.txbTpCartMax_AL)
        Me.pnTpCartMax_AL.Location = New Point(152, 22)
        Me.pnTpCartMax_AL.Name = "pnTpCartMax_AL"
        Me.pnTpCartMax_AL.Size = New Size(138, 31)
        Me.lbTpCartMax_AL.Location = New Point(3, 3)
        Me.lbTpCartMax_AL.Name = "lbTpCartMax_AL"
        Me.lbTpCartMax_AL.AutoSize = True
        Me.lbTpCartMax_AL.Size = New Size(38, 20)
        Me.lbTpCartMax_AL.Text = "최대"
        Me.txbTpCartMax_AL.Location = New Point(45, 3)
        Me.txbTpCartMax_AL.Name = "txbTpCartMax_AL"
        Me.txbTpCartMax_AL.Size = New Size(90, 25)
        Me.gbOpBat_AL.Controls.Add(Me.pnBatMin_AL)
        Me.gbOpBat_AL.Controls.Add(Me.pnBatMax_AL)
        Me.gbOpBat_AL.Location = New Point(3, 98)
        Me.gbOpBat_AL.Name = "gbOpBat_AL"
        Me.gbOpBat_AL.Size = New Size(298, 61)
        Me.gbOpBat_AL.Text = "배터리(V)"
        Me.pnBatMin_AL.Controls.Add(Me.lbBatMin_AL)
        Me.pnBatMin_AL.Controls.Add(Me.txbBatMin_AL)
        Me.pnBatMin_AL.Location = New Point(8, 22)
        Me.pnBatMin_AL.Name = "pnBatMin_AL"
        Me.pnBatMin_AL.Size = New Size(138, 31)
        Me.lbBatMin_AL.Location = New Point(3, 3)
        Me.lbBatMin_AL.Name = "lbBatMin_AL"
        Me.lbBatMin_AL.AutoSize = True
        Me.lbBatMin_AL.Size = New Size(38, 20)
        Me.lbBatMin_AL.Text = "최소"
        Me.txbBatMin_AL.Location = New Point(45, 3)
        Me.txbBatMin_AL.Name = "txbBatMin_AL"
        Me.txbBatMin_AL.Size = New Size(90, 25)
        Me.pnBatMax_AL.Controls.Add(Me.lbBatMax_AL)
        Me.pnBatMax_AL.Controls.Add(Me.txbBatMax_AL)
        Me.pnBatMax_AL.Location = New Point(152, 22)
        Me.pnBatMax_AL.Name = "pnBatMax_AL"
        Me.pnBatMax_AL.Size = New Size(138, 31)
        Me.lbBatMax_AL.Location = New Point(3, 3)
        Me.lbBatMax_AL.Name = "lbBatMax_AL"
        Me.lbBatMax_AL.AutoSize = True
        Me.lbBatMax_AL.Size = New Size(38, 20)
        Me.lbBatMax_AL.Text = "최대"
        Me.txbBatMax_AL.Location = New Point(45, 3)
        Me.txbBatMax_AL.Name = "txbBatMax_AL"
        Me.txbBatMax_AL.Size = New Size(90, 25)
        Me.gbRFsort_AL.Controls.Add(Me.gbRFVrms1_AL)
        Me.gbRFsort_AL.Controls.Add(Me.gbRFVrms2_AL)
        Me.gbRFsort_AL.Controls.Add(Me.gbRFVrms3_AL)
        Me.gbRFsort_AL.Location = New Point(3, 163)
        Me.gbRFsort_AL.Name = "gbRFsort_AL"
        Me.gbRFsort_AL.Size = New Size(922, 91)
        Me.gbRFsort_AL.Text = "RF Coil Volt(V)"
        Me.gbRFVrms1_AL.Controls.Add(Me.pnRFVRmin1_AL)
        Me.gbRFVrms1_AL.Controls.Add(Me.pnRFVRmax1_AL)
        Me.gbRFVrms1_AL.Location = New Point(8, 22)
        Me.gbRFVrms1_AL.Name = "gbRFVrms1_AL"
        Me.gbRFVrms1_AL.Size = New Size(298, 61)
        Me.gbRFVrms1_AL.Text = "RF 1"
        Me.pnRFVRmin1_AL.Controls.Add(Me.lbRFVRmin1_AL)
        Me.pnRFVRmin1_AL.Controls.Add(Me.txbRFVRmin1_AL)
        Me.pnRFVRmin1_AL.Location = New Point(8, 22)
        Me.pnRFVRmin1_AL.Name = "pnRFVRmin1_AL"
        Me.pnRFVRmin1_AL.Size = New Size(138, 31)
        Me.lbRFVRmin1_AL.Location = New Point(3, 3)
        Me.lbRFVRmin1_AL.Name = "lbRFVRmin1_AL"
        Me.lbRFVRmin1_AL.AutoSize = True
        Me.lbRFVRmin1_AL.Size = New Size(38, 20)
        Me.lbRFVRmin1_AL.Text = "최소"
        Me.txbRFVRmin1_AL.Location = New Point(45, 3)
        Me.txbRFVRmin1_AL.Name = "txbRFVRmin1_AL"
        Me.txbRFVRmin1_AL.Size = New Size(90, 25)
        Me.pnRFVRmax1_AL.Controls.Add(Me.lbRFVRmax1_AL)
        Me.pnRFVRmax1_AL.Controls.Add(Me.txbRFVRmax1_AL)
        Me.pnRFVRmax1_AL.Location = New Point(152, 22)
        Me.pnRFVRmax1_AL.Name = "pnRFVRmax1_AL"
        Me.pnRFVRmax1_AL.Size = New Size(138, 31)
        Me.lbRFVRmax1_AL.Location = New Point(3, 3)
        Me.lbRFVRmax1_AL.Name = "lbRFVRmax1_AL"
        Me.lbRFVRmax1_AL.AutoSize = True
        Me.lbRFVRmax1_AL.Size = New Size(38, 20)
        Me.lbRFVRmax1_AL.Text = "최대"
        Me.txbRFVRmax1_AL.Location = New Point(45, 3)
        Me.txbRFVRmax1_AL.Name = "txbRFVRmax1_AL"
        Me.txbRFVRmax1_AL.Size = New Size(90, 25)
        Me.gbRFVrms2_AL.Controls.Add(Me.pnRFVRmin2_AL)
        Me.gbRFVrms2_AL.Controls.Add(Me.pnRFVRmax2_AL)
        Me.gbRFVrms2_AL.Location = New Point(312, 22)
        Me.gbRFVrms2_AL.Name = "gbRFVrms2_AL"
        Me.gbRFVrms2_AL.Size = New Size(298, 61)
        Me.gbRFVrms2_AL.Text = "RF 2"
        Me.pnRFVRmin2_AL.Controls.Add(Me.lbRFVRmin2_AL)
        Me.pnRFVRmin2_AL.Controls.Add(Me.txbRFVRmin2_AL)
        Me.pnRFVRmin2_AL.Location = New Point(8, 22)
        Me.pnRFVRmin2_AL.Name = "pnRFVRmin2_AL"
        Me.pnRFVRmin2_AL.Size = New Size(138, 31)
        Me.lbRFVRmin2_AL.Location = New Point(3, 3)
        Me.lbRFVRmin2_AL.Name = "lbRFVRmin2_AL"
        Me.lbRFVRmin2_AL.AutoSize = True
        Me.lbRFVRmin2_AL.Size = New Size(38, 20)
        Me.lbRFVRmin2_AL.Text = "최소"
        Me.txbRFVRmin2_AL.Location = New Point(45, 3)
        Me.txbRFVRmin2_AL.Name = "txbRFVRmin2_AL"
        Me.txbRFVRmin2_AL.Size = New Size(90, 25)
        Me.pnRFVRmax2_AL.Controls.Add(Me.lbRFVRmax2_AL)
        Me.pnRFVRmax2_AL.Controls.Add(Me.txbRFVRmax2_AL)
        Me.pnRFVRmax2_AL.Location = New Point(152, 22)
        Me.pnRFVRmax2_AL.Name = "pnRFVRmax2_AL"
        Me.pnRFVRmax2_AL.Size = New Size(138, 31)
        Me.lbRFVRmax2_AL.Location = New Point(3, 3)
        Me.lbRFVRmax2_AL.Name = "lbRFVRmax2_AL"
        Me.lbRFVRmax2_AL.AutoSize = True
        Me.lbRFVRmax2_AL.Size = New Size(38, 20)
        Me.lbRFVRmax2_AL.Text = "최대"
        Me.txbRFVRmax2_AL.Location = New Point(45, 3)
        Me.txbRFVRmax2_AL.Name = "txbRFVRmax2_AL"
        Me.txbRFVRmax2_AL.Size = New Size(90, 25)
        Me.gbRFVrms3_AL.Controls.Add(Me.pnRFVRmin3_AL)
        Me.gbRFVrms3_AL.Controls.Add(Me.pnRFVRmax3_AL)
        Me.gbRFVrms3_AL.Location = New Point(616, 22)
        Me.gbRFVrms3_AL.Name = "gbRFVrms3_AL"
        Me.gbRFVrms3_AL.Size = New Size(298, 61)
        Me.gbRFVrms3_AL.Text = "RF 3"
        Me.pnRFVRmin3_AL.Controls.Add(Me.lbRFVRmin3_AL)
        Me.pnRFVRmin3_AL.Controls.Add(Me.txbRFVRmin3_AL)
        Me.pnRFVRmin3_AL.Location = New Point(8, 22)
        Me.pnRFVRmin3_AL.Name = "pnRFVRmin3_AL"
        Me.pnRFVRmin3_AL.Size = New Size(138, 31)
        Me.lbRFVRmin3_AL.Location = New Point(3, 3)
        Me.lbRFVRmin3_AL.Name = "lbRFVRmin3_AL"
        Me.lbRFVRmin3_AL.AutoSize = True
        Me.lbRFVRmin3_AL.Size = New Size(38, 20)
        Me.lbRFVRmin3_AL.Text = "최소"
        Me.txbRFVRmin3_AL.Location = New Point(45, 3)
        Me.txbRFVRmin3_AL.Name = "txbRFVRmin3_AL"
        Me.txbRFVRmin3_AL.Size = New Size(90, 25)
        Me.pnRFVRmax3_AL.Controls.Add(Me.lbRFVRmax3_AL)
        Me.pnRFVRmax3_AL.Controls.Add(Me.txbRFVRmax3_AL)
        Me.pnRFVRmax3_AL.Location = New Point(152, 22)
        Me.pnRFVRmax3_AL.Name = "pnRFVRmax3_AL"
        Me.pnRFVRmax3_AL.Size = New Size(138, 31)
        Me.lbRFVRmax3_AL.Location = New Point(3, 3)
        Me.lbRFVRmax3_AL.Name = "lbRFVRmax3_AL"
        Me.lbRFVRmax3_AL.AutoSize = True
        Me.lbRFVRmax3_AL.Size = New Size(38, 20)
        Me.lbRFVRmax3_AL.Text = "최대"
        Me.txbRFVRmax3_AL.Location = New Point(45, 3)
        Me.txbRFVRmax3_AL.Name = "txbRFVRmax3_AL"
        Me.txbRFVRmax3_AL.Size = New Size(90, 25)
        Me.gbEPsort_AL.Controls.Add(Me.gbEPVpp_AL)
        Me.gbEPsort_AL.Controls.Add(Me.gbEPDuty1_AL)
        Me.gbEPsort_AL.Controls.Add(Me.gbEPDuty2_AL)
        Me.gbEPsort_AL.Controls.Add(Me.gbEPDuty3_AL)
        Me.gbEPsort_AL.Location = New Point(3, 258)
        Me.gbEPsort_AL.Name = "gbEPsort_AL"
        Me.gbEPsort_AL.Size = New Size(922, 158)
        Me.gbEPsort_AL.Text = "EP Coil"
        Me.gbEPVpp_AL.Controls.Add(Me.pnEPVPmin_AL)
        Me.gbEPVpp_AL.Controls.Add(Me.pnEPVPmax_AL)
        Me.gbEPVpp_AL.Location = New Point(8, 22)
        Me.gbEPVpp_AL.Name = "gbEPVpp_AL"
        Me.gbEPVpp_AL.Size = New Size(298, 61)
        Me.gbEPVpp_AL.Text = "Vpp(V)"
        Me.pnEPVPmin_AL.Controls.Add(Me.lbEPVPmin_AL)
        Me.pnEPVPmin_AL.Controls.Add(Me.txbEPVPmin_AL)
        Me.pnEPVPmin_AL.Location = New Point(8, 22)
        Me.pnEPVPmin_AL.Name = "pnEPVPmin_AL"
        Me.pnEPVPmin_AL.Size = New Size(138, 31)
        Me.lbEPVPmin_AL.Location = New Point(3, 3)
        Me.lbEPVPmin_AL.Name = "lbEPVPmin_AL"
        Me.lbEPVPmin_AL.AutoSize = True
        Me.lbEPVPmin_AL.Size = New Size(38, 20)
        Me.lbEPVPmin_AL.Text = "최소"
        Me.txbEPVPmin_AL.Location = New Point(45, 3)
        Me.txbEPVPmin_AL.Name = "txbEPVPmin_AL"
        Me.txbEPVPmin_AL.Size = New Size(90, 25)
        Me.pnEPVPmax_AL.Controls.Add(Me.lbEPVPmax_AL)
        Me.pnEPVPmax_AL.Controls.Add(Me.txbEPVPmax_AL)
        Me.pnEPVPmax_AL.Location = New Point(152, 22)
        Me.pnEPVPmax_AL.Name = "pnEPVPmax_AL"
        Me.pnEPVPmax_AL.Size = New Size(138, 31)
        Me.lbEPVPmax_AL.Location = New Point(3, 3)
        Me.lbEPVPmax_AL.Name = "lbEPVPmax_AL"
        Me.lbEPVPmax_AL.AutoSize = True
        Me.lbEPVPmax_AL.Size = New Size(38, 20)
        Me.lbEPVPmax_AL.Text = "최대"
        Me.txbEPVPmax_AL.Location = New Point(45, 3)
        Me.txbEPVPmax_AL.Name = "txbEPVPmax_AL"
        Me.txbEPVPmax_AL.Size = New Size(90, 25)
        Me.gbEPDuty1_AL.Controls.Add(Me.pnEPDYmin1_AL)
        Me.gbEPDuty1_AL.Controls.Add(Me.pnEPDYmax1_AL)
        Me.gbEPDuty1_AL.Location = New Point(312, 22)
        Me.gbEPDuty1_AL.Name = "gbEPDuty1_AL"
        Me.gbEPDuty1_AL.Size = New Size(298, 61)
        Me.gbEPDuty1_AL.Text = "Width 1"
        Me.pnEPDYmin1_AL.Controls.Add(Me.lbEPDYmin1_AL)
        Me.pnEPDYmin1_AL.Controls.Add(Me.txbEPDYmin1_AL)
        Me.pnEPDYmin1_AL.Location = New Point(8, 22)
        Me.pnEPDYmin1_AL.Name = "pnEPDYmin1_AL"
        Me.pnEPDYmin1_AL.Size = New Size(138, 31)
        Me.lbEPDYmin1_AL.Location = New Point(3, 3)
        Me.lbEPDYmin1_AL.Name = "lbEPDYmin1_AL"
        Me.lbEPDYmin1_AL.AutoSize = True
        Me.lbEPDYmin1_AL.Size = New Size(38, 20)
        Me.lbEPDYmin1_AL.Text = "최소"
        Me.txbEPDYmin1_AL.Location = New Point(45, 3)
        Me.txbEPDYmin1_AL.Name = "txbEPDYmin1_AL"
        Me.txbEPDYmin1_AL.Size = New Size(90, 25)
        Me.pnEPDYmax1_AL.Controls.Add(Me.lbEPDYmax1_AL)
        Me.pnEPDYmax1_AL.Controls.Add(Me.txbEPDYmax1_AL)
        Me.pnEPDYmax1_AL.Location = New Point(152, 22)
        Me.pnEPDYmax1_AL.Name = "pnEPDYmax1_AL"
        Me.pnEPDYmax1_AL.Size = New Size(138, 31)
        Me.lbEPDYmax1_AL.Location = New Point(3, 3)
        Me.lbEPDYmax1_AL.Name = "lbEPDYmax1_AL"
        Me.lbEPDYmax1_AL.AutoSize = True
        Me.lbEPDYmax1_AL.Size = New Size(38, 20)
        Me.lbEPDYmax1_AL.Text = "최대"
        Me.txbEPDYmax1_AL.Location = New Point(45, 3)
        Me.txbEPDYmax1_AL.Name = "txbEPDYmax1_AL"
        Me.txbEPDYmax1_AL.Size = New Size(90, 25)
        Me.gbEPDuty2_AL.Controls.Add(Me.pnEPDYmin2_AL)
        Me.gbEPDuty2_AL.Controls.Add(Me.pnEPDYmax2_AL)
        Me.gbEPDuty2_AL.Location = New Point(616, 22)
        Me.gbEPDuty2_AL.Name = "gbEPDuty2_AL"
        Me.gbEPDuty2_AL.Size = New Size(298, 61)
        Me.gbEPDuty2_AL.Text = "Width 2"
        Me.pnEPDYmin2_AL.Controls.Add(Me.lbEPDYmin2_AL)
        Me.pnEPDYmin2_AL.Controls.Add(Me.txbEPDYmin2_AL)
        Me.pnEPDYmin2_AL.Location = New Point(8, 22)
        Me.pnEPDYmin2_AL.Name = "pnEPDYmin2_AL"
        Me.pnEPDYmin2_AL.Size = New Size(138, 31)
        Me.lbEPDYmin2_AL.Location = New Point(3, 3)
        Me.lbEPDYmin2_AL.Name = "lbEPDYmin2_AL"
        Me.lbEPDYmin2_AL.AutoSize = True
        Me.lbEPDYmin2_AL.Size = New Size(38, 20)
        Me.lbEPDYmin2_AL.Text = "최소"
        Me.txbEPDYmin2_AL.Location = New Point(45, 3)
        Me.txbEPDYmin2_AL.Name = "txbEPDYmin2_AL"
        Me.txbEPDYmin2_AL.Size = New Size(90, 25)
        Me.pnEPDYmax2_AL.Controls.Add(Me.lbEPDYmax2_AL)
        Me.pnEPDYmax2_AL.Controls.Add(Me.txbEPDYmax2_AL)
        Me.pnEPDYmax2_AL.Location = New Point(152, 22)
        Me.pnEPDYmax2_AL.Name = "pnEPDYmax2_AL"
        Me.pnEPDYmax2_AL.Size = New Size(138, 31)
        Me.lbEPDYmax2_AL.Location = New Point(3, 3)
        Me.lbEPDYmax2_AL.Name = "lbEPDYmax2_AL"
        Me.lbEPDYmax2_AL.AutoSize = True
        Me.lbEPDYmax2_AL.Size = New Size(38, 20)
        Me.lbEPDYmax2_AL.Text = "최대"
        Me.txbEPDYmax2_AL.Location = New Point(45, 3)
        Me.txbEPDYmax2_AL.Name = "txbEPDYmax2_AL"
        Me.txbEPDYmax2_AL.Size = New Size(90, 25)
        Me.gbEPDuty3_AL.Controls.Add(Me.pnEPDYmin3_AL)
        Me.gbEPDuty3_AL.Controls.Add(Me.pnEPDYmax3_AL)
        Me.gbEPDuty3_AL.Location = New Point(8, 89)
        Me.gbEPDuty3_AL.Name = "gbEPDuty3_AL"
        Me.gbEPDuty3_AL.Size = New Size(298, 61)
        Me.gbEPDuty3_AL.Text = "Width 3"
        Me.pnEPDYmin3_AL.Controls.Add(Me.lbEPDYmin3_AL)
        Me.pnEPDYmin3_AL.Controls.Add(Me.txbEPDYmin3_AL)
        Me.pnEPDYmin3_AL.Location = New Point(8, 22)
        Me.pnEPDYmin3_AL.Name = "pnEPDYmin3_AL"
        Me.pnEPDYmin3_AL.Size = New Size(138, 31)
        Me.lbEPDYmin3_AL.Location = New Point(3, 3)
        Me.lbEPDYmin3_AL.Name = "lbEPDYmin3_AL"
        Me.lbEPDYmin3_AL.AutoSize = True
        Me.lbEPDYmin3_AL.Size = New Size(38, 20)
        Me.lbEPDYmin3_AL.Text = "최소"
        Me.txbEPDYmin3_AL.Location = New Point(45, 3)
        Me.txbEPDYmin3_AL.Name = "txbEPDYmin3_AL"
        Me.txbEPDYmin3_AL.Size = New Size(90, 25)
        Me.pnEPDYmax3_AL.Controls.Add(Me.lbEPDYmax3_AL)
        Me.pnEPDYmax3_AL.Controls.Add(Me.txbEPDYmax3_AL)
        Me.pnEPDYmax3_AL.Location = New Point(152, 22)
        Me.pnEPDYmax3_AL.Name = "pnEPDYmax3_AL"
        Me.pnEPDYmax3_AL.Size = New Size(138, 31)
        Me.lbEPDYmax3_AL.Location = New Point(3, 3)
        Me.lbEPDYmax3_AL.Name = "lbEPDYmax3_AL"
        Me.lbEPDYmax3_AL.AutoSize = True
        Me.lbEPDYmax3_AL.Size = New Size(38, 20)
        Me.lbEPDYmax3_AL.Text = "최대"
        Me.txbEPDYmax3_AL.Location = New Point(45, 3)
        Me.txbEPDYmax3_AL.Name = "txbEPDYmax3_AL"
        Me.txbEPDYmax3_AL.Size = New Size(90, 25)
        Me.gbBodysort.Controls.Add(Me.gbBDVrms1_AL)
        Me.gbBodysort.Controls.Add(Me.gbBDVrms2_AL)
        Me.gbBodysort.Controls.Add(Me.gbBDVrms3_AL)
        Me.gbBodysort.Location = New Point(3, 420)
        Me.gbBodysort.Name = "gbBodysort"
        Me.gbBodysort.Size = New Size(922, 91)
        Me.gbBodysort.Text = "BD Coil Volt(V)"
        Me.gbBDVrms1_AL.Controls.Add(Me.pnBDVRmin1_AL)
        Me.gbBDVrms1_AL.Controls.Add(Me.pnBDVRmax1_AL)
        Me.gbBDVrms1_AL.Location = New Point(8, 22)
        Me.gbBDVrms1_AL.Name = "gbBDVrms1_AL"
        Me.gbBDVrms1_AL.Size = New Size(298, 61)
        Me.gbBDVrms1_AL.Text = "BD 1"
        Me.pnBDVRmin1_AL.Controls.Add(Me.lbBDVRmin1_AL)
        Me.pnBDVRmin1_AL.Controls.Add(Me.txbBDVRmin1_AL)
        Me.pnBDVRmin1_AL.Location = New Point(8, 22)
        Me.pnBDVRmin1_AL.Name = "pnBDVRmin1_AL"
        Me.pnBDVRmin1_AL.Size = New Size(138, 31)
        Me.lbBDVRmin1_AL.Location = New Point(3, 3)
        Me.lbBDVRmin1_AL.Name = "lbBDVRmin1_AL"
        Me.lbBDVRmin1_AL.AutoSize = True
        Me.lbBDVRmin1_AL.Size = New Size(38, 20)
        Me.lbBDVRmin1_AL.Text = "최소"
        Me.txbBDVRmin1_AL.Location = New Point(45, 3)
        Me.txbBDVRmin1_AL.Name = "txbBDVRmin1_AL"
        Me.txbBDVRmin1_AL.Size = New Size(90, 25)
        Me.pnBDVRmax1_AL.Controls.Add(Me.lbBDVRmax1_AL)
        Me.pnBDVRmax1_AL.Controls.Add(Me.txbBDVRmax1_AL)
        Me.pnBDVRmax1_AL.Location = New Point(152, 22)
        Me.pnBDVRmax1_AL.Name = "pnBDVRmax1_AL"
        Me.pnBDVRmax1_AL.Size = New Size(138, 31)
        Me.lbBDVRmax1_AL.Location = New Point(3, 3)
        Me.lbBDVRmax1_AL.Name = "lbBDVRmax1_AL"
        Me.lbBDVRmax1_AL.AutoSize = True
        Me.lbBDVRmax1_AL.Size = New Size(38, 20)
        Me.lbBDVRmax1_AL.Text = "최대"
        Me.txbBDVRmax1_AL.Location = New Point(45, 3)
        Me.txbBDVRmax1_AL.Name = "txbBDVRmax1_AL"
        Me.txbBDVRmax1_AL.Size = New Size(90, 25)
        Me.gbBDVrms2_AL.Controls.Add(Me.pnBDVRmin2_AL)
        Me.gbBDVrms2_AL.Controls.Add(Me.pnBDVRmax2_AL)
        Me.gbBDVrms2_AL.Location = New Point(312, 22)
        Me.gbBDVrms2_AL.Name = "gbBDVrms2_AL"
        Me.gbBDVrms2_AL.Size = New Size(298, 61)
        Me.gbBDVrms2_AL.Text = "BD 2"
        Me.pnBDVRmin2_AL.Controls.Add(Me.lbBDVRmin2_AL)
        Me.pnBDVRmin2_AL.Controls.Add(Me.txbBDVRmin2_AL)
        Me.pnBDVRmin2_AL.Location = New Point(8, 22)
        Me.pnBDVRmin2_AL.Name = "pnBDVRmin2_AL"
        Me.pnBDVRmin2_AL.Size = New Size(138, 31)
        Me.lbBDVRmin2_AL.Location = New Point(3, 3)
        Me.lbBDVRmin2_AL.Name = "lbBDVRmin2_AL"
        Me.lbBDVRmin2_AL.AutoSize = True
        Me.lbBDVRmin2_AL.Size = New Size(38, 20)
        Me.lbBDVRmin2_AL.Text = "최소"
        Me.txbBDVRmin2_AL.Location = New Point(45, 3)
        Me.txbBDVRmin2_AL.Name = "txbBDVRmin2_AL"
        Me.txbBDVRmin2_AL.Size = New Size(90, 25)
        Me.pnBDVRmax2_AL.Controls.Add(Me.lbBDVRmax2_AL)
        Me.pnBDVRmax2_AL.Controls.Add(Me.txbBDVRmax2_AL)
        Me.pnBDVRmax2_AL.Location = New Point(152, 22)
        Me.pnBDVRmax2_AL.Name = "pnBDVRmax2_AL"
        Me.pnBDVRmax2_AL.Size = New Size(138, 31)
        Me.lbBDVRmax2_AL.Location = New Point(3, 3)
        Me.lbBDVRmax2_AL.Name = "lbBDVRmax2_AL"
        Me.lbBDVRmax2_AL.AutoSize = True
        Me.lbBDVRmax2_AL.Size = New Size(38, 20)
        Me.lbBDVRmax2_AL.Text = "최대"
        Me.txbBDVRmax2_AL.Location = New Point(45, 3)
        Me.txbBDVRmax2_AL.Name = "txbBDVRmax2_AL"
        Me.txbBDVRmax2_AL.Size = New Size(90, 25)
        Me.gbBDVrms3_AL.Controls.Add(Me.pnBDVRmin3_AL)
        Me.gbBDVrms3_AL.Controls.Add(Me.pnBDVRmax3_AL)
        Me.gbBDVrms3_AL.Location = New Point(616, 22)
        Me.gbBDVrms3_AL.Name = "gbBDVrms3_AL"
        Me.gbBDVrms3_AL.Size = New Size(298, 61)
        Me.gbBDVrms3_AL.Text = "BD 3"
        Me.pnBDVRmin3_AL.Controls.Add(Me.lbBDVRmin3_AL)
        Me.pnBDVRmin3_AL.Controls.Add(Me.txbBDVRmin3_AL)
        Me.pnBDVRmin3_AL.Location = New Point(8, 22)
        Me.pnBDVRmin3_AL.Name = "pnBDVRmin3_AL"
        Me.pnBDVRmin3_AL.Size = New Size(138, 31)
        Me.lbBDVRmin3_AL.Location = New Point(3, 3)
        Me.lbBDVRmin3_AL.Name = "lbBDVRmin3_AL"
        Me.lbBDVRmin3_AL.AutoSize = True
        Me.lbBDVRmin3_AL.Size = New Size(38, 20)
        Me.lbBDVRmin3_AL.Text = "최소"
        Me.txbBDVRmin3_AL.Location = New Point(45, 3)
        Me.txbBDVRmin3_AL.Name = "txbBDVRmin3_AL"
        Me.txbBDVRmin3_AL.Size = New Size(90, 25)
        Me.pnBDVRmax3_AL.Controls.Add(Me.lbBDVRmax3_AL)
        Me.pnBDVRmax3_AL.Controls.Add(Me.txbBDVRmax3_AL)
        Me.pnBDVRmax3_AL.Location = New Point(152, 22)
        Me.pnBDVRmax3_AL.Name = "pnBDVRmax3_AL"
        Me.pnBDVRmax3_AL.Size = New Size(138, 31)
        Me.lbBDVRmax3_AL.Location = New Point(3, 3)
        Me.lbBDVRmax3_AL.Name = "lbBDVRmax3_AL"
        Me.lbBDVRmax3_AL.AutoSize = True
        Me.lbBDVRmax3_AL.Size = New Size(38, 20)
        Me.lbBDVRmax3_AL.Text = "최대"
        Me.txbBDVRmax3_AL.Location = New Point(45, 3)
        Me.txbBDVRmax3_AL.Name = "txbBDVRmax3_AL"
        Me.txbBDVRmax3_AL.Size = New Size(90, 25)
        Me.gbDSStandard.Controls.Add(Me.gbDSfw_st)
        Me.gbDSStandard.Controls.Add(Me.gbDSbat_st)
        Me.gbDSStandard.Controls.Add(Me.gbDSTmp_st)
        Me.gbDSStandard.Controls.Add(Me.gbDShf_st)
        Me.gbDSStandard.Controls.Add(Me.gbDSSub)
        Me.gbDSStandard.Controls.Add(Me.gbDSDelay)
        Me.gbDSStandard.Location = New Point(8, 572)
        Me.gbDSStandard.Name = "gbDSStandard"
        Me.gbDSStandard.Size = New Size(996, 285)
        Me.gbDSStandard.Text = "DS 기준"
        Me.gbDSfw_st.Controls.Add(Me.pnDSfw_st)
        Me.gbDSfw_st.Location = New Point(8, 22)
        Me.gbDSfw_st.Name = "gbDSfw_st"
        Me.gbDSfw_st.Size = New Size(154, 61)
        Me.gbDSfw_st.Text = "Firmware"
        Me.pnDSfw_st.Controls.Add(Me.lbDSfw_st)
        Me.pnDSfw_st.Controls.Add(Me.txbDSfw_st)
        Me.pnDSfw_st.Location = New Point(8, 22)
        Me.pnDSfw_st.Name = "pnDSfw_st"
        Me.pnDSfw_st.Size = New Size(138, 31)
        Me.lbDSfw_st.Location = New Point(3, 3)
        Me.lbDSfw_st.Name = "lbDSfw_st"
        Me.lbDSfw_st.AutoSize = True
        Me.lbDSfw_st.Size = New Size(38, 20)
        Me.lbDSfw_st.Text = "버전"
        Me.txbDSfw_st.Location = New Point(45, 3)
        Me.txbDSfw_st.Name = "txbDSfw_st"
        Me.txbDSfw_st.Size = New Size(90, 25)
        Me.gbDSbat_st.Controls.Add(Me.pnDSbat_stMin)
        Me.gbDSbat_st.Controls.Add(Me.pnDSbat_stMax)
        Me.gbDSbat_st.Location = New Point(168, 22)
        Me.gbDSbat_st.Name = "gbDSbat_st"
        Me.gbDSbat_st.Size = New Size(298, 61)
        Me.gbDSbat_st.Text = "배터리(V)"
        Me.pnDSbat_stMin.Controls.Add(Me.lbDSbat_stMin)
        Me.pnDSbat_stMin.Controls.Add(Me.txbDSbat_stMin)
        Me.pnDSbat_stMin.Location = New Point(8, 22)
        Me.pnDSbat_stMin.Name = "pnDSbat_stMin"
        Me.pnDSbat_stMin.Size = New Size(138, 31)
        Me.lbDSbat_stMin.Location = New Point(3, 3)
        Me.lbDSbat_stMin.Name = "lbDSbat_stMin"
        Me.lbDSbat_stMin.AutoSize = True
        Me.lbDSbat_stMin.Size = New Size(38, 20)
        Me.lbDSbat_stMin.Text = "최소"
        Me.txbDSbat_stMin.Location = New Point(45, 3)
        Me.txbDSbat_stMin.Name = "txbDSbat_stMin"
        Me.txbDSbat_stMin.Size = New Size(90, 25)
        Me.pnDSbat_stMax.Controls.Add(Me.lbDSbat_stMax)
        Me.pnDSbat_stMax.Controls.Add(Me.txbDSbat_stMax)
        Me.pnDSbat_stMax.Location = New Point(152, 22)
        Me.pnDSbat_stMax.Name = "pnDSbat_stMax"
        Me.pnDSbat_stMax.Size = New Size(138, 31)
        Me.lbDSbat_stMax.Location = New Point(3, 3)
        Me.lbDSbat_stMax.Name = "lbDSbat_stMax"
        Me.lbDSbat_stMax.AutoSize = True
        Me.lbDSbat_stMax.Size = New Size(38, 20)
        Me.lbDSbat_stMax.Text = "최대"
        Me.txbDSbat_stMax.Location = New Point(45, 3)
        Me.txbDSbat_stMax.Name = "txbDSbat_stMax"
        Me.txbDSbat_stMax.Size = New Size(90, 25)
        Me.gbDSTmp_st.Controls.Add(Me.gbDSTmpDe_st)
        Me.gbDSTmp_st.Controls.Add(Me.gbDSTmpCa_st)
        Me.gbDSTmp_st.Location = New Point(8, 89)
        Me.gbDSTmp_st.Name = "gbDSTmp_st"
        Me.gbDSTmp_st.Size = New Size(618, 91)
        Me.gbDSTmp_st.Text = "온도(℃)"
        Me.gbDSTmpDe_st.Controls.Add(Me.pnDSTmpDe_stMin)
        Me.gbDSTmpDe_st.Controls.Add(Me.pnDSTmpDe_stMax)
        Me.gbDSTmpDe_st.Location = New Point(8, 22)
        Me.gbDSTmpDe_st.Name = "gbDSTmpDe_st"
        Me.gbDSTmpDe_st.Size = New Size(298, 61)
        Me.gbDSTmpDe_st.Text = "디바이스"
        Me.pnDSTmpDe_stMin.Controls.Add(Me.lbDSTmpDe_stMin)
        Me.pnDSTmpDe_stMin.Controls.Add(Me.txbDSTmpDe_stMin)
        Me.pnDSTmpDe_stMin.Location = New Point(8, 22)
        Me.pnDSTmpDe_stMin.Name = "pnDSTmpDe_stMin"
        Me.pnDSTmpDe_stMin.Size = New Size(138, 31)
        Me.lbDSTmpDe_stMin.Location = New Point(3, 3)
        Me.lbDSTmpDe_stMin.Name = "lbDSTmpDe_stMin"
        Me.lbDSTmpDe_stMin.AutoSize = True
        Me.lbDSTmpDe_stMin.Size = New Size(38, 20)
        Me.lbDSTmpDe_stMin.Text = "최소"
        Me.txbDSTmpDe_stMin.Location = New Point(45, 3)
        Me.txbDSTmpDe_stMin.Name = "txbDSTmpDe_stMin"
        Me.txbDSTmpDe_stMin.Size = New Size(90, 25)
        Me.pnDSTmpDe_stMax.Controls.Add(Me.lbDSTmpDe_stMax)
        Me.pnDSTmpDe_stMax.Controls.Add(Me.txbDSTmpDe_stMax)
        Me.pnDSTmpDe_stMax.Location = New Point(152, 22)
        Me.pnDSTmpDe_stMax.Name = "pnDSTmpDe_stMax"
        Me.pnDSTmpDe_stMax.Size = New Size(138, 31)
        Me.lbDSTmpDe_stMax.Location = New Point(3, 3)
        Me.lbDSTmpDe_stMax.Name = "lbDSTmpDe_stMax"
        Me.lbDSTmpDe_stMax.AutoSize = True
        Me.lbDSTmpDe_stMax.Size = New Size(38, 20)
        Me.lbDSTmpDe_stMax.Text = "최대"
        Me.txbDSTmpDe_stMax.Location = New Point(45, 3)
        Me.txbDSTmpDe_stMax.Name = "txbDSTmpDe_stMax"
        Me.txbDSTmpDe_stMax.Size = New Size(90, 25)
        Me.gbDSTmpCa_st.Controls.Add(Me.pnDSTmpCa_stMin)
        Me.gbDSTmpCa_st.Controls.Add(Me.pnDSTmpCa_stMax)
        Me.gbDSTmpCa_st.Location = New Point(312, 22)
        Me.gbDSTmpCa_st.Name = "gbDSTmpCa_st"
        Me.gbDSTmpCa_st.Size = New Size(298, 61)
        Me.gbDSTmpCa_st.Text = "카트리지"
        Me.pnDSTmpCa_stMin.Controls.Add(Me.lbDSTmpCa_stMin)
        Me.pnDSTmpCa_stMin.Controls.Add(Me.txbDSTmpCa_stMin)
        Me.pnDSTmpCa_stMin.Location = New Point(8, 22)
        Me.pnDSTmpCa_stMin.Name = "pnDSTmpCa_stMin"
        Me.pnDSTmpCa_stMin.Size = New Size(138, 31)
        Me.lbDSTmpCa_stMin.Location = New Point(3, 3)
        Me.lbDSTmpCa_stMin.Name = "lbDSTmpCa_stMin"
        Me.lbDSTmpCa_stMin.AutoSize = True
        Me.lbDSTmpCa_stMin.Size = New Size(38, 20)
        Me.lbDSTmpCa_stMin.Text = "최소"
        Me.txbDSTmpCa_stMin.Location = New Point(45, 3)
        Me.txbDSTmpCa_stMin.Name = "txbDSTmpCa_stMin"
        Me.txbDSTmpCa_stMin.Size = New Size(90, 25)
        Me.pnDSTmpCa_stMax.Controls.Add(Me.lbDSTmpCa_stMax)
        Me.pnDSTmpCa_stMax.Controls.Add(Me.txbDSTmpCa_stMax)
        Me.pnDSTmpCa_stMax.Location = New Point(152, 22)
        Me.pnDSTmpCa_stMax.Name = "pnDSTmpCa_stMax"
        Me.pnDSTmpCa_stMax.Size = New Size(138, 31)
        Me.lbDSTmpCa_stMax.Location = New Point(3, 3)
        Me.lbDSTmpCa_stMax.Name = "lbDSTmpCa_stMax"
        Me.lbDSTmpCa_stMax.AutoSize = True
        Me.lbDSTmpCa_stMax.Size = New Size(38, 20)
        Me.lbDSTmpCa_stMax.Text = "최대"
        Me.txbDSTmpCa_stMax.Location = New Point(45, 3)
        Me.txbDSTmpCa_stMax.Name = "txbDSTmpCa_stMax"
        Me.txbDSTmpCa_stMax.Size = New Size(90, 25)
        Me.gbDShf_st.Controls.Add(Me.gbDShfOut_st)
        Me.gbDShf_st.Controls.Add(Me.gbDShfDif_st)
        Me.gbDShf_st.Location = New Point(8, 186)
        Me.gbDShf_st.Name = "gbDShf_st"
        Me.gbDShf_st.Size = New Size(516, 91)
        Me.gbDShf_st.Text = "HF 출력"
        Me.gbDShfOut_st.Controls.Add(Me.pnDShfOut_stMin)
        Me.gbDShfOut_st.Controls.Add(Me.pnDShfOut_stMax)
        Me.gbDShfOut_st.Location = New Point(8, 22)
        Me.gbDShfOut_st.Name = "gbDShfOut_st"
        Me.gbDShfOut_st.Size = New Size(298, 61)
        Me.gbDShfOut_st.Text = "2단계 출력"
        Me.pnDShfOut_stMin.Controls.Add(Me.lbDShfOut_stMin)
        Me.pnDShfOut_stMin.Controls.Add(Me.txbDShfOut_stMin)
        Me.pnDShfOut_stMin.Location = New Point(8, 22)
        Me.pnDShfOut_stMin.Name = "pnDShfOut_stMin"
        Me.pnDShfOut_stMin.Size = New Size(138, 31)
        Me.lbDShfOut_stMin.Location = New Point(3, 3)
        Me.lbDShfOut_stMin.Name = "lbDShfOut_stMin"
        Me.lbDShfOut_stMin.AutoSize = True
        Me.lbDShfOut_stMin.Size = New Size(38, 20)
        Me.lbDShfOut_stMin.Text = "최소"
        Me.txbDShfOut_stMin.Location = New Point(45, 3)
        Me.txbDShfOut_stMin.Name = "txbDShfOut_stMin"
        Me.txbDShfOut_stMin.Size = New Size(90, 25)
        Me.pnDShfOut_stMax.Controls.Add(Me.lbDShfOut_stMax)
        Me.pnDShfOut_stMax.Controls.Add(Me.txbDShfOut_stMax)
        Me.pnDShfOut_stMax.Location = New Point(152, 22)
        Me.pnDShfOut_stMax.Name = "pnDShfOut_stMax"
        Me.pnDShfOut_stMax.Size = New Size(138, 31)
        Me.lbDShfOut_stMax.Location = New Point(3, 3)
        Me.lbDShfOut_stMax.Name = "lbDShfOut_stMax"
        Me.lbDShfOut_stMax.AutoSize = True
        Me.lbDShfOut_stMax.Size = New Size(38, 20)
        Me.lbDShfOut_stMax.Text = "최대"
        Me.txbDShfOut_stMax.Location = New Point(45, 3)
        Me.txbDShfOut_stMax.Name = "txbDShfOut_stMax"
        Me.txbDShfOut_stMax.Size = New Size(90, 25)
        Me.gbDShfDif_st.Controls.Add(Me.pnDShfDif_st)
        Me.gbDShfDif_st.Location = New Point(312, 22)
        Me.gbDShfDif_st.Name = "gbDShfDif_st"
        Me.gbDShfDif_st.Size = New Size(196, 61)
        Me.gbDShfDif_st.Text = "단계 차이"
        Me.pnDShfDif_st.Controls.Add(Me.lbDShfDif_st1)
        Me.pnDShfDif_st.Controls.Add(Me.txbDShfDif_st)
        Me.pnDShfDif_st.Controls.Add(Me.lbDShfDif_st2)
        Me.pnDShfDif_st.Location = New Point(8, 22)
        Me.pnDShfDif_st.Name = "pnDShfDif_st"
        Me.pnDShfDif_st.Size = New Size(180, 31)
        Me.lbDShfDif_st1.Location = New Point(3, 3)
        Me.lbDShfDif_st1.Name = "lbDShfDif_st1"
        Me.lbDShfDif_st1.AutoSize = True
        Me.lbDShfDif_st1.Size = New Size(38, 20)
        Me.lbDShfDif_st1.Text = "차이"
        Me.txbDShfDif_st.Location = New Point(45, 3)
        Me.txbDShfDif_st.Name = "txbDShfDif_st"
        Me.txbDShfDif_st.Size = New Size(90, 25)
        Me.lbDShfDif_st2.Location = New Point(139, 3)
        Me.lbDShfDif_st2.Name = "lbDShfDif_st2"
        Me.lbDShfDif_st2.AutoSize = True
        Me.lbDShfDif_st2.Size = New Size(38, 20)
        Me.lbDShfDif_st2.Text = "미만"
        Me.gbDSSub.Controls.Add(Me.pnDSSub_Min)
        Me.gbDSSub.Controls.Add(Me.pnDSSub_Max)
        Me.gbDSSub.Location = New Point(530, 186)
        Me.gbDSSub.Name = "gbDSSub"
        Me.gbDSSub.Size = New Size(298, 61)
        Me.gbDSSub.Text = "1·3단계 출력"
        Me.pnDSSub_Min.Controls.Add(Me.lbDSSub_Min)
        Me.pnDSSub_Min.Controls.Add(Me.txbDSSub_Min)
        Me.pnDSSub_Min.Location = New Point(8, 22)
        Me.pnDSSub_Min.Name = "pnDSSub_Min"
        Me.pnDSSub_Min.Size = New Size(138, 31)
        Me.lbDSSub_Min.Location = New Point(3, 3)
        Me.lbDSSub_Min.Name = "lbDSSub_Min"
        Me.lbDSSub_Min.AutoSize = True
        Me.lbDSSub_Min.Size = New Size(38, 20)
        Me.lbDSSub_Min.Text = "최소"
        Me.txbDSSub_Min.Location = New Point(45, 3)
        Me.txbDSSub_Min.Name = "txbDSSub_Min"
        Me.txbDSSub_Min.Size = New Size(90, 25)
        Me.pnDSSub_Max.Controls.Add(Me.lbDSSub_Max)
        Me.pnDSSub_Max.Controls.Add(Me.txbDSSub_Max)
        Me.pnDSSub_Max.Location = New Point(152, 22)
        Me.pnDSSub_Max.Name = "pnDSSub_Max"
        Me.pnDSSub_Max.Size = New Size(138, 31)
        Me.lbDSSub_Max.Location = New Point(3, 3)
        Me.lbDSSub_Max.Name = "lbDSSub_Max"
        Me.lbDSSub_Max.AutoSize = True
        Me.lbDSSub_Max.Size = New Size(38, 20)
        Me.lbDSSub_Max.Text = "최대"
        Me.txbDSSub_Max.Location = New Point(45, 3)
        Me.txbDSSub_Max.Name = "txbDSSub_Max"
        Me.txbDSSub_Max.Size = New Size(90, 25)
        Me.gbDSDelay.Controls.Add(Me.pnDSDelay)
        Me.gbDSDelay.Location = New Point(834, 186)
        Me.gbDSDelay.Name = "gbDSDelay"
        Me.gbDSDelay.Size = New Size(154, 61)
        Me.gbDSDelay.Text = "지연(ms)"
        Me.pnDSDelay.Controls.Add(Me.lbDSDelay)
        Me.pnDSDelay.Controls.Add(Me.txbDSDelay)
        Me.pnDSDelay.Location = New Point(8, 22)
        Me.pnDSDelay.Name = "pnDSDelay"
        Me.pnDSDelay.Size = New Size(138, 31)
        Me.lbDSDelay.Location = New Point(3, 3)
        Me.lbDSDelay.Name = "lbDSDelay"
        Me.lbDSDelay.AutoSize = True
        Me.lbDSDelay.Size = New Size(38, 20)
        Me.lbDSDelay.Text = "지연"
        Me.txbDSDelay.Location = New Point(45, 3)
        Me.txbDSDelay.Name = "txbDSDelay"
        Me.txbDSDelay.Size = New Size(90, 25)
        Me.gbScopeOption.Controls.Add(Me.lbScTimeout)
        Me.gbScopeOption.Controls.Add(Me.nudScTimeout)
        Me.gbScopeOption.Controls.Add(Me.gbRFOption)
        Me.gbScopeOption.Controls.Add(Me.gbMCoption)
        Me.gbScopeOption.Controls.Add(Me.lbEPTrig)
        Me.gbScopeOption.Controls.Add(Me.pnEPTrig)
        Me.gbScopeOption.Controls.Add(Me.lbEPFVtime)
        Me.gbScopeOption.Controls.Add(Me.txbEPFVtime)
        Me.gbScopeOption.Controls.Add(Me.lbEPUnit)
        Me.gbScopeOption.Controls.Add(Me.pnEPUnit)
        Me.gbScopeOption.Controls.Add(Me.lbEPScale)
        Me.gbScopeOption.Controls.Add(Me.nudEPScale)
        Me.gbScopeOption.Controls.Add(Me.lbEPFVDelay)
        Me.gbScopeOption.Controls.Add(Me.txbEPFVDelay)
        Me.gbScopeOption.Controls.Add(Me.lbEPFVRun)
        Me.gbScopeOption.Controls.Add(Me.nudEPFVRun)
        Me.gbScopeOption.Controls.Add(Me.lbEPFreq1)
        Me.gbScopeOption.Controls.Add(Me.txbEPFreq1)
        Me.gbScopeOption.Controls.Add(Me.lbEPFreq2)
        Me.gbScopeOption.Controls.Add(Me.txbEPFreq2)
        Me.gbScopeOption.Controls.Add(Me.lbEPFreq3)
        Me.gbScopeOption.Controls.Add(Me.txbEPFreq3)
        Me.gbScopeOption.Controls.Add(Me.lbEPCh)
        Me.gbScopeOption.Controls.Add(Me.nudEPCh)
        Me.gbScopeOption.Controls.Add(Me.lbEPFVTrgLv)
        Me.gbScopeOption.Controls.Add(Me.nudEPFVTrgLv)
        Me.gbScopeOption.Controls.Add(Me.gbEPRe)
        Me.gbScopeOption.Location = New Point(5, 45)
        Me.gbScopeOption.Name = "gbScopeOption"
        Me.gbScopeOption.Size = New Size(1100, 560)
        Me.gbScopeOption.Text = "Scope 설정"
        Me.gbScopeOption.Visible = False
        Me.lbScTimeout.Location = New Point(8, 26)
        Me.lbScTimeout.Name = "lbScTimeout"
        Me.lbScTimeout.AutoSize = True
        Me.lbScTimeout.Size = New Size(100, 20)
        Me.lbScTimeout.Text = "Timeout(ms)"
        Me.nudScTimeout.Location = New Point(108, 22)
        Me.nudScTimeout.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.nudScTimeout.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudScTimeout.Name = "nudScTimeout"
        Me.nudScTimeout.Size = New Size(80, 25)
        Me.gbRFOption.Controls.Add(Me.lbRFTrig)
        Me.gbRFOption.Controls.Add(Me.pnRFTrig)
        Me.gbRFOption.Controls.Add(Me.lbRFtime)
        Me.gbRFOption.Controls.Add(Me.txbRFtime)
        Me.gbRFOption.Controls.Add(Me.lbRFUnit)
        Me.gbRFOption.Controls.Add(Me.pnRFUnit)
        Me.gbRFOption.Controls.Add(Me.lbRFScale)
        Me.gbRFOption.Controls.Add(Me.nudRFScale)
        Me.gbRFOption.Controls.Add(Me.lbRFDelay)
        Me.gbRFOption.Controls.Add(Me.txbRFDelay)
        Me.gbRFOption.Controls.Add(Me.lbRFRun)
        Me.gbRFOption.Controls.Add(Me.nudRFRun)
        Me.gbRFOption.Controls.Add(Me.lbRFCh)
        Me.gbRFOption.Controls.Add(Me.nudRFCh)
        Me.gbRFOption.Controls.Add(Me.lbRFTrgLv)
        Me.gbRFOption.Controls.Add(Me.nudRFTrgLv)
        Me.gbRFOption.Controls.Add(Me.gbRFWidth)
        Me.gbRFOption.Location = New Point(8, 53)
        Me.gbRFOption.Name = "gbRFOption"
        Me.gbRFOption.Size = New Size(1010, 188)
        Me.gbRFOption.Text = "Radio Frequency"
        Me.lbRFTrig.Location = New Point(8, 26)
        Me.lbRFTrig.Name = "lbRFTrig"
        Me.lbRFTrig.AutoSize = True
        Me.lbRFTrig.Size = New Size(54, 20)
        Me.lbRFTrig.Text = "트리거"
        Me.pnRFTrig.Controls.Add(Me.rdbRFTrAuto)
        Me.pnRFTrig.Controls.Add(Me.rdbRFtrNormal)
        Me.pnRFTrig.Location = New Point(62, 22)
        Me.pnRFTrig.Name = "pnRFTrig"
        Me.pnRFTrig.Size = New Size(146, 30)
        Me.rdbRFTrAuto.Location = New Point(3, 3)
        Me.rdbRFTrAuto.Name = "rdbRFTrAuto"
        Me.rdbRFTrAuto.AutoSize = True
        Me.rdbRFTrAuto.Size = New Size(60, 24)
        Me.rdbRFTrAuto.Text = "Auto"
        Me.rdbRFtrNormal.Location = New Point(67, 3)
        Me.rdbRFtrNormal.Name = "rdbRFtrNormal"
        Me.rdbRFtrNormal.AutoSize = True
        Me.rdbRFtrNormal.Size = New Size(76, 24)
        Me.rdbRFtrNormal.Text = "Normal"
        Me.lbRFtime.Location = New Point(214, 26)
        Me.lbRFtime.Name = "lbRFtime"
        Me.lbRFtime.AutoSize = True
        Me.lbRFtime.Size = New Size(90, 20)
        Me.lbRFtime.Text = "시간 스케일"
        Me.txbRFtime.Location = New Point(304, 22)
        Me.txbRFtime.Name = "txbRFtime"
        Me.txbRFtime.Size = New Size(90, 25)
        Me.lbRFUnit.Location = New Point(400, 26)
        Me.lbRFUnit.Name = "lbRFUnit"
        Me.lbRFUnit.AutoSize = True
        Me.lbRFUnit.Size = New Size(40, 20)
        Me.lbRFUnit.Text = "단위"
        Me.pnRFUnit.Controls.Add(Me.rdbRFUnitV)
        Me.pnRFUnit.Controls.Add(Me.rdbRFUnitA)
        Me.pnRFUnit.Location = New Point(440, 22)
        Me.pnRFUnit.Name = "pnRFUnit"
        Me.pnRFUnit.Size = New Size(82, 30)
        Me.rdbRFUnitV.Location = New Point(3, 3)
        Me.rdbRFUnitV.Name = "rdbRFUnitV"
        Me.rdbRFUnitV.AutoSize = True
        Me.rdbRFUnitV.Size = New Size(36, 24)
        Me.rdbRFUnitV.Text = "V"
        Me.rdbRFUnitA.Location = New Point(43, 3)
        Me.rdbRFUnitA.Name = "rdbRFUnitA"
        Me.rdbRFUnitA.AutoSize = True
        Me.rdbRFUnitA.Size = New Size(36, 24)
        Me.rdbRFUnitA.Text = "A"
        Me.lbRFScale.Location = New Point(528, 26)
        Me.lbRFScale.Name = "lbRFScale"
        Me.lbRFScale.AutoSize = True
        Me.lbRFScale.Size = New Size(54, 20)
        Me.lbRFScale.Text = "스케일"
        Me.nudRFScale.Location = New Point(582, 22)
        Me.nudRFScale.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRFScale.DecimalPlaces = 3
        Me.nudRFScale.Name = "nudRFScale"
        Me.nudRFScale.Size = New Size(80, 25)
        Me.lbRFDelay.Location = New Point(668, 26)
        Me.lbRFDelay.Name = "lbRFDelay"
        Me.lbRFDelay.AutoSize = True
        Me.lbRFDelay.Size = New Size(54, 20)
        Me.lbRFDelay.Text = "딜레이"
        Me.txbRFDelay.Location = New Point(722, 22)
        Me.txbRFDelay.Name = "txbRFDelay"
        Me.txbRFDelay.Size = New Size(90, 25)
        Me.lbRFRun.Location = New Point(818, 26)
        Me.lbRFRun.Name = "lbRFRun"
        Me.lbRFRun.AutoSize = True
        Me.lbRFRun.Size = New Size(104, 20)
        Me.lbRFRun.Text = "전원 여유시간"
        Me.nudRFRun.Location = New Point(922, 22)
        Me.nudRFRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudRFRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFRun.Name = "nudRFRun"
        Me.nudRFRun.Size = New Size(80, 25)
        Me.lbRFCh.Location = New Point(8, 62)
        Me.lbRFCh.Name = "lbRFCh"
        Me.lbRFCh.AutoSize = True
        Me.lbRFCh.Size = New Size(40, 20)
        Me.lbRFCh.Text = "채널"
        Me.nudRFCh.Location = New Point(48, 58)
        Me.nudRFCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRFCh.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudRFCh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRFCh.Name = "nudRFCh"
        Me.nudRFCh.Size = New Size(80, 25)
        Me.lbRFTrgLv.Location = New Point(134, 62)
        Me.lbRFTrgLv.Name = "lbRFTrgLv"
        Me.lbRFTrgLv.AutoSize = True
        Me.lbRFTrgLv.Size = New Size(90, 20)
        Me.lbRFTrgLv.Text = "트리거 레벨"
        Me.nudRFTrgLv.Location = New Point(224, 58)
        Me.nudRFTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudRFTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFTrgLv.DecimalPlaces = 3
        Me.nudRFTrgLv.Name = "nudRFTrgLv"
        Me.nudRFTrgLv.Size = New Size(80, 25)
        Me.gbRFWidth.Controls.Add(Me.gbRFWdtime)
        Me.gbRFWidth.Controls.Add(Me.gbRFWdDelay)
        Me.gbRFWidth.Controls.Add(Me.gbRFWdTrgLv)
        Me.gbRFWidth.Controls.Add(Me.gbRFWdRun)
        Me.gbRFWidth.Location = New Point(8, 89)
        Me.gbRFWidth.Name = "gbRFWidth"
        Me.gbRFWidth.Size = New Size(656, 91)
        Me.gbRFWidth.Text = "순간파형"
        Me.gbRFWdtime.Controls.Add(Me.pnRFWdtime)
        Me.gbRFWdtime.Location = New Point(8, 22)
        Me.gbRFWdtime.Name = "gbRFWdtime"
        Me.gbRFWdtime.Size = New Size(154, 61)
        Me.gbRFWdtime.Text = "표시 시간"
        Me.pnRFWdtime.Controls.Add(Me.lbRFWdtime)
        Me.pnRFWdtime.Controls.Add(Me.txbRFWdtime)
        Me.pnRFWdtime.Location = New Point(8, 22)
        Me.pnRFWdtime.Name = "pnRFWdtime"
        Me.pnRFWdtime.Size = New Size(138, 31)
        Me.lbRFWdtime.Location = New Point(3, 3)
        Me.lbRFWdtime.Name = "lbRFWdtime"
        Me.lbRFWdtime.AutoSize = True
        Me.lbRFWdtime.Size = New Size(38, 20)
        Me.lbRFWdtime.Text = "시간"
        Me.txbRFWdtime.Location = New Point(45, 3)
        Me.txbRFWdtime.Name = "txbRFWdtime"
        Me.txbRFWdtime.Size = New Size(90, 25)
        Me.gbRFWdDelay.Controls.Add(Me.pnRFWdDelay)
        Me.gbRFWdDelay.Location = New Point(168, 22)
        Me.gbRFWdDelay.Name = "gbRFWdDelay"
        Me.gbRFWdDelay.Size = New Size(168, 61)
        Me.gbRFWdDelay.Text = "측정 딜레이"
        Me.pnRFWdDelay.Controls.Add(Me.lbRFWdDelay)
        Me.pnRFWdDelay.Controls.Add(Me.txbRFWdDelay)
        Me.pnRFWdDelay.Location = New Point(8, 22)
        Me.pnRFWdDelay.Name = "pnRFWdDelay"
        Me.pnRFWdDelay.Size = New Size(152, 31)
        Me.lbRFWdDelay.Location = New Point(3, 3)
        Me.lbRFWdDelay.Name = "lbRFWdDelay"
        Me.lbRFWdDelay.AutoSize = True
        Me.lbRFWdDelay.Size = New Size(52, 20)
        Me.lbRFWdDelay.Text = "딜레이"
        Me.txbRFWdDelay.Location = New Point(59, 3)
        Me.txbRFWdDelay.Name = "txbRFWdDelay"
        Me.txbRFWdDelay.Size = New Size(90, 25)
        Me.gbRFWdTrgLv.Controls.Add(Me.pnRFWdTrgLv)
        Me.gbRFWdTrgLv.Location = New Point(342, 22)
        Me.gbRFWdTrgLv.Name = "gbRFWdTrgLv"
        Me.gbRFWdTrgLv.Size = New Size(156, 61)
        Me.gbRFWdTrgLv.Text = "Trigger Level"
        Me.pnRFWdTrgLv.Controls.Add(Me.lbRFWdTrgLv)
        Me.pnRFWdTrgLv.Controls.Add(Me.nudRFWdTrgLv)
        Me.pnRFWdTrgLv.Location = New Point(8, 22)
        Me.pnRFWdTrgLv.Name = "pnRFWdTrgLv"
        Me.pnRFWdTrgLv.Size = New Size(140, 31)
        Me.lbRFWdTrgLv.Location = New Point(3, 3)
        Me.lbRFWdTrgLv.Name = "lbRFWdTrgLv"
        Me.lbRFWdTrgLv.AutoSize = True
        Me.lbRFWdTrgLv.Size = New Size(50, 20)
        Me.lbRFWdTrgLv.Text = "Level"
        Me.nudRFWdTrgLv.Location = New Point(57, 3)
        Me.nudRFWdTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudRFWdTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFWdTrgLv.DecimalPlaces = 3
        Me.nudRFWdTrgLv.Name = "nudRFWdTrgLv"
        Me.nudRFWdTrgLv.Size = New Size(80, 25)
        Me.gbRFWdRun.Controls.Add(Me.pnRFWdRun)
        Me.gbRFWdRun.Location = New Point(504, 22)
        Me.gbRFWdRun.Name = "gbRFWdRun"
        Me.gbRFWdRun.Size = New Size(144, 61)
        Me.gbRFWdRun.Text = "측정 시간"
        Me.pnRFWdRun.Controls.Add(Me.lbRFWdRun)
        Me.pnRFWdRun.Controls.Add(Me.nudRFWdRun)
        Me.pnRFWdRun.Location = New Point(8, 22)
        Me.pnRFWdRun.Name = "pnRFWdRun"
        Me.pnRFWdRun.Size = New Size(128, 31)
        Me.lbRFWdRun.Location = New Point(3, 3)
        Me.lbRFWdRun.Name = "lbRFWdRun"
        Me.lbRFWdRun.AutoSize = True
        Me.lbRFWdRun.Size = New Size(38, 20)
        Me.lbRFWdRun.Text = "시간"
        Me.nudRFWdRun.Location = New Point(45, 3)
        Me.nudRFWdRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudRFWdRun.Name = "nudRFWdRun"
        Me.nudRFWdRun.Size = New Size(80, 25)
        Me.gbMCoption.Controls.Add(Me.lbMCTrig)
        Me.gbMCoption.Controls.Add(Me.pnMCTrig)
        Me.gbMCoption.Controls.Add(Me.lbMCFVtime)
        Me.gbMCoption.Controls.Add(Me.txbMCFVtime)
        Me.gbMCoption.Controls.Add(Me.lbMCUnit)
        Me.gbMCoption.Controls.Add(Me.pnMCUnit)
        Me.gbMCoption.Controls.Add(Me.lbMCScale)
        Me.gbMCoption.Controls.Add(Me.nudMCScale)
        Me.gbMCoption.Controls.Add(Me.lbMCFVDelay)
        Me.gbMCoption.Controls.Add(Me.txbMCFVDelay)
        Me.gbMCoption.Controls.Add(Me.lbMCFVRun)
        Me.gbMCoption.Controls.Add(Me.nudMCFVRun)
        Me.gbMCoption.Controls.Add(Me.lbMCCh)
        Me.gbMCoption.Controls.Add(Me.nudMCCh)
        Me.gbMCoption.Controls.Add(Me.lbMCFVTrgLv)
        Me.gbMCoption.Controls.Add(Me.nudMCFVTrgLv)
        Me.gbMCoption.Controls.Add(Me.lbMCWdtime)
        Me.gbMCoption.Controls.Add(Me.txbMCWdtime)
        Me.gbMCoption.Controls.Add(Me.lbMCWdDelay)
        Me.gbMCoption.Controls.Add(Me.txbMCWdDelay)
        Me.gbMCoption.Controls.Add(Me.lbMCWdTrgLv)
        Me.gbMCoption.Controls.Add(Me.nudMCWdTrgLv)
        Me.gbMCoption.Controls.Add(Me.lbMCWdRun)
        Me.gbMCoption.Controls.Add(Me.nudMCWdRun)
        Me.gbMCoption.Location = New Point(8, 53)
        Me.gbMCoption.Name = "gbMCoption"
        Me.gbMCoption.Size = New Size(1010, 122)
        Me.gbMCoption.Text = "Motor Closing"
        Me.gbMCoption.Visible = False
        Me.lbMCTrig.Location = New Point(8, 26)
        Me.lbMCTrig.Name = "lbMCTrig"
        Me.lbMCTrig.AutoSize = True
        Me.lbMCTrig.Size = New Size(54, 20)
        Me.lbMCTrig.Text = "트리거"
        Me.pnMCTrig.Controls.Add(Me.rdbMCTrAuto)
        Me.pnMCTrig.Controls.Add(Me.rdbMCtrNormal)
        Me.pnMCTrig.Location = New Point(62, 22)
        Me.pnMCTrig.Name = "pnMCTrig"
        Me.pnMCTrig.Size = New Size(146, 30)
        Me.rdbMCTrAuto.Location = New Point(3, 3)
        Me.rdbMCTrAuto.Name = "rdbMCTrAuto"
        Me.rdbMCTrAuto.AutoSize = True
        Me.rdbMCTrAuto.Size = New Size(60, 24)
        Me.rdbMCTrAuto.Text = "Auto"
        Me.rdbMCtrNormal.Location = New Point(67, 3)
        Me.rdbMCtrNormal.Name = "rdbMCtrNormal"
        Me.rdbMCtrNormal.AutoSize = True
        Me.rdbMCtrNormal.Size = New Size(76, 24)
        Me.rdbMCtrNormal.Text = "Normal"
        Me.lbMCFVtime.Location = New Point(214, 26)
        Me.lbMCFVtime.Name = "lbMCFVtime"
        Me.lbMCFVtime.AutoSize = True
        Me.lbMCFVtime.Size = New Size(90, 20)
        Me.lbMCFVtime.Text = "시간 스케일"
        Me.txbMCFVtime.Location = New Point(304, 22)
        Me.txbMCFVtime.Name = "txbMCFVtime"
        Me.txbMCFVtime.Size = New Size(90, 25)
        Me.lbMCUnit.Location = New Point(400, 26)
        Me.lbMCUnit.Name = "lbMCUnit"
        Me.lbMCUnit.AutoSize = True
        Me.lbMCUnit.Size = New Size(40, 20)
        Me.lbMCUnit.Text = "단위"
        Me.pnMCUnit.Controls.Add(Me.rdbMCUnitV)
        Me.pnMCUnit.Controls.Add(Me.rdbMCUnitA)
        Me.pnMCUnit.Location = New Point(440, 22)
        Me.pnMCUnit.Name = "pnMCUnit"
        Me.pnMCUnit.Size = New Size(82, 30)
        Me.rdbMCUnitV.Location = New Point(3, 3)
        Me.rdbMCUnitV.Name = "rdbMCUnitV"
        Me.rdbMCUnitV.AutoSize = True
        Me.rdbMCUnitV.Size = New Size(36, 24)
        Me.rdbMCUnitV.Text = "V"
        Me.rdbMCUnitA.Location = New Point(43, 3)
        Me.rdbMCUnitA.Name = "rdbMCUnitA"
        Me.rdbMCUnitA.AutoSize = True
        Me.rdbMCUnitA.Size = New Size(36, 24)
        Me.rdbMCUnitA.Text = "A"
        Me.lbMCScale.Location = New Point(528, 26)
        Me.lbMCScale.Name = "lbMCScale"
        Me.lbMCScale.AutoSize = True
        Me.lbMCScale.Size = New Size(54, 20)
        Me.lbMCScale.Text = "스케일"
        Me.nudMCScale.Location = New Point(582, 22)
        Me.nudMCScale.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMCScale.DecimalPlaces = 3
        Me.nudMCScale.Name = "nudMCScale"
        Me.nudMCScale.Size = New Size(80, 25)
        Me.lbMCFVDelay.Location = New Point(668, 26)
        Me.lbMCFVDelay.Name = "lbMCFVDelay"
        Me.lbMCFVDelay.AutoSize = True
        Me.lbMCFVDelay.Size = New Size(54, 20)
        Me.lbMCFVDelay.Text = "딜레이"
        Me.txbMCFVDelay.Location = New Point(722, 22)
        Me.txbMCFVDelay.Name = "txbMCFVDelay"
        Me.txbMCFVDelay.Size = New Size(90, 25)
        Me.lbMCFVRun.Location = New Point(818, 26)
        Me.lbMCFVRun.Name = "lbMCFVRun"
        Me.lbMCFVRun.AutoSize = True
        Me.lbMCFVRun.Size = New Size(104, 20)
        Me.lbMCFVRun.Text = "전원 여유시간"
        Me.nudMCFVRun.Location = New Point(922, 22)
        Me.nudMCFVRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudMCFVRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCFVRun.Name = "nudMCFVRun"
        Me.nudMCFVRun.Size = New Size(80, 25)
        Me.lbMCCh.Location = New Point(8, 62)
        Me.lbMCCh.Name = "lbMCCh"
        Me.lbMCCh.AutoSize = True
        Me.lbMCCh.Size = New Size(40, 20)
        Me.lbMCCh.Text = "채널"
        Me.nudMCCh.Location = New Point(48, 58)
        Me.nudMCCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMCCh.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudMCCh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMCCh.Name = "nudMCCh"
        Me.nudMCCh.Size = New Size(80, 25)
        Me.lbMCFVTrgLv.Location = New Point(134, 62)
        Me.lbMCFVTrgLv.Name = "lbMCFVTrgLv"
        Me.lbMCFVTrgLv.AutoSize = True
        Me.lbMCFVTrgLv.Size = New Size(90, 20)
        Me.lbMCFVTrgLv.Text = "트리거 레벨"
        Me.nudMCFVTrgLv.Location = New Point(224, 58)
        Me.nudMCFVTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudMCFVTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCFVTrgLv.DecimalPlaces = 3
        Me.nudMCFVTrgLv.Name = "nudMCFVTrgLv"
        Me.nudMCFVTrgLv.Size = New Size(80, 25)
        Me.lbMCWdtime.Location = New Point(310, 62)
        Me.lbMCWdtime.Name = "lbMCWdtime"
        Me.lbMCWdtime.AutoSize = True
        Me.lbMCWdtime.Size = New Size(104, 20)
        Me.lbMCWdtime.Text = "순간파형 시간"
        Me.txbMCWdtime.Location = New Point(414, 58)
        Me.txbMCWdtime.Name = "txbMCWdtime"
        Me.txbMCWdtime.Size = New Size(90, 25)
        Me.lbMCWdDelay.Location = New Point(510, 62)
        Me.lbMCWdDelay.Name = "lbMCWdDelay"
        Me.lbMCWdDelay.AutoSize = True
        Me.lbMCWdDelay.Size = New Size(118, 20)
        Me.lbMCWdDelay.Text = "순간파형 딜레이"
        Me.txbMCWdDelay.Location = New Point(628, 58)
        Me.txbMCWdDelay.Name = "txbMCWdDelay"
        Me.txbMCWdDelay.Size = New Size(90, 25)
        Me.lbMCWdTrgLv.Location = New Point(724, 62)
        Me.lbMCWdTrgLv.Name = "lbMCWdTrgLv"
        Me.lbMCWdTrgLv.AutoSize = True
        Me.lbMCWdTrgLv.Size = New Size(104, 20)
        Me.lbMCWdTrgLv.Text = "순간파형 레벨"
        Me.nudMCWdTrgLv.Location = New Point(828, 58)
        Me.nudMCWdTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudMCWdTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCWdTrgLv.DecimalPlaces = 3
        Me.nudMCWdTrgLv.Name = "nudMCWdTrgLv"
        Me.nudMCWdTrgLv.Size = New Size(80, 25)
        Me.lbMCWdRun.Location = New Point(8, 93)
        Me.lbMCWdRun.Name = "lbMCWdRun"
        Me.lbMCWdRun.AutoSize = True
        Me.lbMCWdRun.Size = New Size(104, 20)
        Me.lbMCWdRun.Text = "순간파형 측정"
        Me.nudMCWdRun.Location = New Point(112, 89)
        Me.nudMCWdRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudMCWdRun.Name = "nudMCWdRun"
        Me.nudMCWdRun.Size = New Size(80, 25)
        Me.lbEPTrig.Location = New Point(8, 251)
        Me.lbEPTrig.Name = "lbEPTrig"
        Me.lbEPTrig.AutoSize = True
        Me.lbEPTrig.Size = New Size(78, 20)
        Me.lbEPTrig.Text = "EP 트리거"
        Me.pnEPTrig.Controls.Add(Me.rdbEPTrAuto)
        Me.pnEPTrig.Controls.Add(Me.rdbEPtrNormal)
        Me.pnEPTrig.Location = New Point(86, 247)
        Me.pnEPTrig.Name = "pnEPTrig"
        Me.pnEPTrig.Size = New Size(146, 30)
        Me.rdbEPTrAuto.Location = New Point(3, 3)
        Me.rdbEPTrAuto.Name = "rdbEPTrAuto"
        Me.rdbEPTrAuto.AutoSize = True
        Me.rdbEPTrAuto.Size = New Size(60, 24)
        Me.rdbEPTrAuto.Text = "Auto"
        Me.rdbEPtrNormal.Location = New Point(67, 3)
        Me.rdbEPtrNormal.Name = "rdbEPtrNormal"
        Me.rdbEPtrNormal.AutoSize = True
        Me.rdbEPtrNormal.Size = New Size(76, 24)
        Me.rdbEPtrNormal.Text = "Normal"
        Me.lbEPFVtime.Location = New Point(238, 251)
        Me.lbEPFVtime.Name = "lbEPFVtime"
        Me.lbEPFVtime.AutoSize = True
        Me.lbEPFVtime.Size = New Size(90, 20)
        Me.lbEPFVtime.Text = "시간 스케일"
        Me.txbEPFVtime.Location = New Point(328, 247)
        Me.txbEPFVtime.Name = "txbEPFVtime"
        Me.txbEPFVtime.Size = New Size(90, 25)
        Me.lbEPUnit.Location = New Point(424, 251)
        Me.lbEPUnit.Name = "lbEPUnit"
        Me.lbEPUnit.AutoSize = True
        Me.lbEPUnit.Size = New Size(40, 20)
        Me.lbEPUnit.Text = "단위"
        Me.pnEPUnit.Controls.Add(Me.rdbEPUnitV)
        Me.pnEPUnit.Controls.Add(Me.rdbEPUnitA)
        Me.pnEPUnit.Location = New Point(464, 247)
        Me.pnEPUnit.Name = "pnEPUnit"
        Me.pnEPUnit.Size = New Size(82, 30)
        Me.rdbEPUnitV.Location = New Point(3, 3)
        Me.rdbEPUnitV.Name = "rdbEPUnitV"
        Me.rdbEPUnitV.AutoSize = True
        Me.rdbEPUnitV.Size = New Size(36, 24)
        Me.rdbEPUnitV.Text = "V"
        Me.rdbEPUnitA.Location = New Point(43, 3)
        Me.rdbEPUnitA.Name = "rdbEPUnitA"
        Me.rdbEPUnitA.AutoSize = True
        Me.rdbEPUnitA.Size = New Size(36, 24)
        Me.rdbEPUnitA.Text = "A"
        Me.lbEPScale.Location = New Point(552, 251)
        Me.lbEPScale.Name = "lbEPScale"
        Me.lbEPScale.AutoSize = True
        Me.lbEPScale.Size = New Size(54, 20)
        Me.lbEPScale.Text = "스케일"
        Me.nudEPScale.Location = New Point(606, 247)
        Me.nudEPScale.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudEPScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEPScale.DecimalPlaces = 3
        Me.nudEPScale.Name = "nudEPScale"
        Me.nudEPScale.Size = New Size(80, 25)
        Me.lbEPFVDelay.Location = New Point(692, 251)
        Me.lbEPFVDelay.Name = "lbEPFVDelay"
        Me.lbEPFVDelay.AutoSize = True
        Me.lbEPFVDelay.Size = New Size(54, 20)
        Me.lbEPFVDelay.Text = "딜레이"
        Me.txbEPFVDelay.Location = New Point(746, 247)
        Me.txbEPFVDelay.Name = "txbEPFVDelay"
        Me.txbEPFVDelay.Size = New Size(90, 25)
        Me.lbEPFVRun.Location = New Point(842, 251)
        Me.lbEPFVRun.Name = "lbEPFVRun"
        Me.lbEPFVRun.AutoSize = True
        Me.lbEPFVRun.Size = New Size(104, 20)
        Me.lbEPFVRun.Text = "전원 여유시간"
        Me.nudEPFVRun.Location = New Point(946, 247)
        Me.nudEPFVRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudEPFVRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudEPFVRun.Name = "nudEPFVRun"
        Me.nudEPFVRun.Size = New Size(80, 25)
        Me.lbEPFreq1.Location = New Point(8, 287)
        Me.lbEPFreq1.Name = "lbEPFreq1"
        Me.lbEPFreq1.AutoSize = True
        Me.lbEPFreq1.Size = New Size(62, 20)
        Me.lbEPFreq1.Text = "주파수1"
        Me.txbEPFreq1.Location = New Point(70, 283)
        Me.txbEPFreq1.Name = "txbEPFreq1"
        Me.txbEPFreq1.Size = New Size(90, 25)
        Me.lbEPFreq2.Location = New Point(166, 287)
        Me.lbEPFreq2.Name = "lbEPFreq2"
        Me.lbEPFreq2.AutoSize = True
        Me.lbEPFreq2.Size = New Size(62, 20)
        Me.lbEPFreq2.Text = "주파수2"
        Me.txbEPFreq2.Location = New Point(228, 283)
        Me.txbEPFreq2.Name = "txbEPFreq2"
        Me.txbEPFreq2.Size = New Size(90, 25)
        Me.lbEPFreq3.Location = New Point(324, 287)
        Me.lbEPFreq3.Name = "lbEPFreq3"
        Me.lbEPFreq3.AutoSize = True
        Me.lbEPFreq3.Size = New Size(62, 20)
        Me.lbEPFreq3.Text = "주파수3"
        Me.txbEPFreq3.Location = New Point(386, 283)
        Me.txbEPFreq3.Name = "txbEPFreq3"
        Me.txbEPFreq3.Size = New Size(90, 25)
        Me.lbEPCh.Location = New Point(482, 287)
        Me.lbEPCh.Name = "lbEPCh"
        Me.lbEPCh.AutoSize = True
        Me.lbEPCh.Size = New Size(40, 20)
        Me.lbEPCh.Text = "채널"
        Me.nudEPCh.Location = New Point(522, 283)
        Me.nudEPCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEPCh.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudEPCh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEPCh.Name = "nudEPCh"
        Me.nudEPCh.Size = New Size(80, 25)
        Me.lbEPFVTrgLv.Location = New Point(608, 287)
        Me.lbEPFVTrgLv.Name = "lbEPFVTrgLv"
        Me.lbEPFVTrgLv.AutoSize = True
        Me.lbEPFVTrgLv.Size = New Size(90, 20)
        Me.lbEPFVTrgLv.Text = "트리거 레벨"
        Me.nudEPFVTrgLv.Location = New Point(698, 283)
        Me.nudEPFVTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudEPFVTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudEPFVTrgLv.DecimalPlaces = 3
        Me.nudEPFVTrgLv.Name = "nudEPFVTrgLv"
        Me.nudEPFVTrgLv.Size = New Size(80, 25)
        Me.gbEPRe.Controls.Add(Me.pnEPRe)
        Me.gbEPRe.Location = New Point(784, 283)
        Me.gbEPRe.Name = "gbEPRe"
        Me.gbEPRe.Size = New Size(144, 61)
        Me.gbEPRe.Text = "EP 재시도"
        Me.pnEPRe.Controls.Add(Me.lbEPRe)
        Me.pnEPRe.Controls.Add(Me.nudEPRe)
        Me.pnEPRe.Location = New Point(8, 22)
        Me.pnEPRe.Name = "pnEPRe"
        Me.pnEPRe.Size = New Size(128, 31)
        Me.lbEPRe.Location = New Point(3, 3)
        Me.lbEPRe.Name = "lbEPRe"
        Me.lbEPRe.AutoSize = True
        Me.lbEPRe.Size = New Size(38, 20)
        Me.lbEPRe.Text = "횟수"
        Me.nudEPRe.Location = New Point(45, 3)
        Me.nudEPRe.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudEPRe.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudEPRe.Name = "nudEPRe"
        Me.nudEPRe.Size = New Size(80, 25)
        Me.gbETC.Controls.Add(Me.lbJgTimeout)
        Me.gbETC.Controls.Add(Me.txbJgTimeout)
        Me.gbETC.Controls.Add(Me.lbJgDelay)
        Me.gbETC.Controls.Add(Me.txbJgDelay)
        Me.gbETC.Controls.Add(Me.lbDTTimeout)
        Me.gbETC.Controls.Add(Me.txbDTTimeout)
        Me.gbETC.Controls.Add(Me.lbStepDelay)
        Me.gbETC.Controls.Add(Me.nudStepDelay)
        Me.gbETC.Controls.Add(Me.lbSaveCk)
        Me.gbETC.Controls.Add(Me.nudSaveCk)
        Me.gbETC.Controls.Add(Me.gbOnRe)
        Me.gbETC.Controls.Add(Me.gbJigNum)
        Me.gbETC.Controls.Add(Me.ckbPostgre)
        Me.gbETC.Controls.Add(Me.CheckBox1)
        Me.gbETC.Location = New Point(5, 610)
        Me.gbETC.Name = "gbETC"
        Me.gbETC.Size = New Size(1100, 300)
        Me.gbETC.Text = "기타 설정"
        Me.gbETC.Visible = False
        Me.lbJgTimeout.Location = New Point(8, 26)
        Me.lbJgTimeout.Name = "lbJgTimeout"
        Me.lbJgTimeout.AutoSize = True
        Me.lbJgTimeout.Size = New Size(132, 20)
        Me.lbJgTimeout.Text = "지그 ON 대기(ms)"
        Me.txbJgTimeout.Location = New Point(140, 22)
        Me.txbJgTimeout.Name = "txbJgTimeout"
        Me.txbJgTimeout.Size = New Size(90, 25)
        Me.txbJgTimeout.Text = "3000"
        Me.lbJgDelay.Location = New Point(236, 26)
        Me.lbJgDelay.Name = "lbJgDelay"
        Me.lbJgDelay.AutoSize = True
        Me.lbJgDelay.Size = New Size(146, 20)
        Me.lbJgDelay.Text = "지그 ON 딜레이(ms)"
        Me.txbJgDelay.Location = New Point(382, 22)
        Me.txbJgDelay.Name = "txbJgDelay"
        Me.txbJgDelay.Size = New Size(90, 25)
        Me.txbJgDelay.Text = "500"
        Me.lbDTTimeout.Location = New Point(478, 26)
        Me.lbDTTimeout.Name = "lbDTTimeout"
        Me.lbDTTimeout.AutoSize = True
        Me.lbDTTimeout.Size = New Size(144, 20)
        Me.lbDTTimeout.Text = "지그 응답 대기(ms)"
        Me.txbDTTimeout.Location = New Point(622, 22)
        Me.txbDTTimeout.Name = "txbDTTimeout"
        Me.txbDTTimeout.Size = New Size(90, 25)
        Me.txbDTTimeout.Text = "3000"
        Me.lbStepDelay.Location = New Point(718, 26)
        Me.lbStepDelay.Name = "lbStepDelay"
        Me.lbStepDelay.AutoSize = True
        Me.lbStepDelay.Size = New Size(122, 20)
        Me.lbStepDelay.Text = "단계 딜레이(ms)"
        Me.nudStepDelay.Location = New Point(840, 22)
        Me.nudStepDelay.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudStepDelay.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudStepDelay.Name = "nudStepDelay"
        Me.nudStepDelay.Size = New Size(80, 25)
        Me.lbSaveCk.Location = New Point(926, 26)
        Me.lbSaveCk.Name = "lbSaveCk"
        Me.lbSaveCk.AutoSize = True
        Me.lbSaveCk.Size = New Size(76, 20)
        Me.lbSaveCk.Text = "저장 확인"
        Me.nudSaveCk.Location = New Point(1002, 22)
        Me.nudSaveCk.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSaveCk.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudSaveCk.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudSaveCk.Name = "nudSaveCk"
        Me.nudSaveCk.Size = New Size(80, 25)
        Me.gbOnRe.Controls.Add(Me.pnOnRe)
        Me.gbOnRe.Location = New Point(8, 53)
        Me.gbOnRe.Name = "gbOnRe"
        Me.gbOnRe.Size = New Size(144, 61)
        Me.gbOnRe.Text = "전원 ON 재시도"
        Me.pnOnRe.Controls.Add(Me.lbOnRe)
        Me.pnOnRe.Controls.Add(Me.nudOnRe)
        Me.pnOnRe.Location = New Point(8, 22)
        Me.pnOnRe.Name = "pnOnRe"
        Me.pnOnRe.Size = New Size(128, 31)
        Me.lbOnRe.Location = New Point(3, 3)
        Me.lbOnRe.Name = "lbOnRe"
        Me.lbOnRe.AutoSize = True
        Me.lbOnRe.Size = New Size(38, 20)
        Me.lbOnRe.Text = "횟수"
        Me.nudOnRe.Location = New Point(45, 3)
        Me.nudOnRe.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudOnRe.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudOnRe.Name = "nudOnRe"
        Me.nudOnRe.Size = New Size(80, 25)
        Me.gbJigNum.Controls.Add(Me.nudJigNum)
        Me.gbJigNum.Location = New Point(158, 53)
        Me.gbJigNum.Name = "gbJigNum"
        Me.gbJigNum.Size = New Size(96, 55)
        Me.gbJigNum.Text = "지그 번호"
        Me.nudJigNum.Location = New Point(8, 22)
        Me.nudJigNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudJigNum.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudJigNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudJigNum.Name = "nudJigNum"
        Me.nudJigNum.Size = New Size(80, 25)
        Me.ckbPostgre.Location = New Point(260, 53)
        Me.ckbPostgre.Name = "ckbPostgre"
        Me.ckbPostgre.AutoSize = True
        Me.ckbPostgre.Size = New Size(144, 24)
        Me.ckbPostgre.Text = "PostgreSQL 저장"
        Me.CheckBox1.Location = New Point(410, 53)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Size = New Size(56, 24)
        Me.CheckBox1.Text = "예비"
        Me.gbLedOp.Controls.Add(Me.lbWebCam)
        Me.gbLedOp.Controls.Add(Me.cbbWebCam)
        Me.gbLedOp.Controls.Add(Me.btnWebCam)
        Me.gbLedOp.Controls.Add(Me.lbOLEDCam)
        Me.gbLedOp.Controls.Add(Me.cbbOLEDCam)
        Me.gbLedOp.Controls.Add(Me.btnOLEDCam)
        Me.gbLedOp.Controls.Add(Me.lbCamDelay)
        Me.gbLedOp.Controls.Add(Me.txbCamDelay)
        Me.gbLedOp.Controls.Add(Me.lbRedCdn_X1)
        Me.gbLedOp.Controls.Add(Me.txbRedCdn_X1)
        Me.gbLedOp.Controls.Add(Me.lbRedCdn_Y1)
        Me.gbLedOp.Controls.Add(Me.txbRedCdn_Y1)
        Me.gbLedOp.Controls.Add(Me.lbRedCdn_X2)
        Me.gbLedOp.Controls.Add(Me.txbRedCdn_X2)
        Me.gbLedOp.Controls.Add(Me.lbRedCdn_Y2)
        Me.gbLedOp.Controls.Add(Me.txbRedCdn_Y2)
        Me.gbLedOp.Controls.Add(Me.lbYelCdn_X1)
        Me.gbLedOp.Controls.Add(Me.txbYelCdn_X1)
        Me.gbLedOp.Controls.Add(Me.lbYelCdn_Y1)
        Me.gbLedOp.Controls.Add(Me.txbYelCdn_Y1)
        Me.gbLedOp.Controls.Add(Me.lbYelCdn_X2)
        Me.gbLedOp.Controls.Add(Me.txbYelCdn_X2)
        Me.gbLedOp.Controls.Add(Me.lbYelCdn_Y2)
        Me.gbLedOp.Controls.Add(Me.txbYelCdn_Y2)
        Me.gbLedOp.Controls.Add(Me.lbYelX1)
        Me.gbLedOp.Controls.Add(Me.txbYelX1)
        Me.gbLedOp.Controls.Add(Me.lbYelY1)
        Me.gbLedOp.Controls.Add(Me.txbYelY1)
        Me.gbLedOp.Controls.Add(Me.lbYelX2)
        Me.gbLedOp.Controls.Add(Me.txbYelX2)
        Me.gbLedOp.Controls.Add(Me.lbYelY2)
        Me.gbLedOp.Controls.Add(Me.txbYelY2)
        Me.gbLedOp.Controls.Add(Me.lbAround)
        Me.gbLedOp.Controls.Add(Me.txbAround)
        Me.gbLedOp.Controls.Add(Me.lbInc)
        Me.gbLedOp.Controls.Add(Me.txbInc)
        Me.gbLedOp.Controls.Add(Me.gbLedSave)
        Me.gbLedOp.Controls.Add(Me.gbLedStart)
        Me.gbLedOp.Controls.Add(Me.gbLedRe)
        Me.gbLedOp.Location = New Point(1115, 45)
        Me.gbLedOp.Name = "gbLedOp"
        Me.gbLedOp.Size = New Size(800, 400)
        Me.gbLedOp.Text = "LED 설정"
        Me.gbLedOp.Visible = False
        Me.lbWebCam.Location = New Point(8, 26)
        Me.lbWebCam.Name = "lbWebCam"
        Me.lbWebCam.AutoSize = True
        Me.lbWebCam.Size = New Size(86, 20)
        Me.lbWebCam.Text = "LED 카메라"
        Me.cbbWebCam.Location = New Point(94, 22)
        Me.cbbWebCam.Name = "cbbWebCam"
        Me.cbbWebCam.Size = New Size(200, 25)
        Me.btnWebCam.Location = New Point(300, 22)
        Me.btnWebCam.Name = "btnWebCam"
        Me.btnWebCam.Size = New Size(100, 30)
        Me.btnWebCam.Text = "스캔"
        Me.lbOLEDCam.Location = New Point(406, 22)
        Me.lbOLEDCam.Name = "lbOLEDCam"
        Me.lbOLEDCam.AutoSize = True
        Me.lbOLEDCam.Size = New Size(92, 20)
        Me.lbOLEDCam.Text = "OLED 카메라"
        Me.cbbOLEDCam.Location = New Point(504, 22)
        Me.cbbOLEDCam.Name = "cbbOLEDCam"
        Me.cbbOLEDCam.Size = New Size(200, 25)
        Me.btnOLEDCam.Location = New Point(8, 58)
        Me.btnOLEDCam.Name = "btnOLEDCam"
        Me.btnOLEDCam.Size = New Size(100, 30)
        Me.btnOLEDCam.Text = "스캔"
        Me.lbCamDelay.Location = New Point(8, 98)
        Me.lbCamDelay.Name = "lbCamDelay"
        Me.lbCamDelay.AutoSize = True
        Me.lbCamDelay.Size = New Size(86, 20)
        Me.lbCamDelay.Text = "LED 딜레이"
        Me.txbCamDelay.Location = New Point(94, 94)
        Me.txbCamDelay.Name = "txbCamDelay"
        Me.txbCamDelay.Size = New Size(90, 25)
        Me.lbRedCdn_X1.Location = New Point(190, 98)
        Me.lbRedCdn_X1.Name = "lbRedCdn_X1"
        Me.lbRedCdn_X1.AutoSize = True
        Me.lbRedCdn_X1.Size = New Size(60, 20)
        Me.lbRedCdn_X1.Text = "Red X1"
        Me.txbRedCdn_X1.Location = New Point(250, 94)
        Me.txbRedCdn_X1.Name = "txbRedCdn_X1"
        Me.txbRedCdn_X1.Size = New Size(90, 25)
        Me.lbRedCdn_Y1.Location = New Point(346, 98)
        Me.lbRedCdn_Y1.Name = "lbRedCdn_Y1"
        Me.lbRedCdn_Y1.AutoSize = True
        Me.lbRedCdn_Y1.Size = New Size(28, 20)
        Me.lbRedCdn_Y1.Text = "Y1"
        Me.txbRedCdn_Y1.Location = New Point(374, 94)
        Me.txbRedCdn_Y1.Name = "txbRedCdn_Y1"
        Me.txbRedCdn_Y1.Size = New Size(90, 25)
        Me.lbRedCdn_X2.Location = New Point(470, 98)
        Me.lbRedCdn_X2.Name = "lbRedCdn_X2"
        Me.lbRedCdn_X2.AutoSize = True
        Me.lbRedCdn_X2.Size = New Size(28, 20)
        Me.lbRedCdn_X2.Text = "X2"
        Me.txbRedCdn_X2.Location = New Point(498, 94)
        Me.txbRedCdn_X2.Name = "txbRedCdn_X2"
        Me.txbRedCdn_X2.Size = New Size(90, 25)
        Me.lbRedCdn_Y2.Location = New Point(594, 98)
        Me.lbRedCdn_Y2.Name = "lbRedCdn_Y2"
        Me.lbRedCdn_Y2.AutoSize = True
        Me.lbRedCdn_Y2.Size = New Size(28, 20)
        Me.lbRedCdn_Y2.Text = "Y2"
        Me.txbRedCdn_Y2.Location = New Point(622, 94)
        Me.txbRedCdn_Y2.Name = "txbRedCdn_Y2"
        Me.txbRedCdn_Y2.Size = New Size(90, 25)
        Me.lbYelCdn_X1.Location = New Point(8, 129)
        Me.lbYelCdn_X1.Name = "lbYelCdn_X1"
        Me.lbYelCdn_X1.AutoSize = True
        Me.lbYelCdn_X1.Size = New Size(60, 20)
        Me.lbYelCdn_X1.Text = "Yel X1"
        Me.txbYelCdn_X1.Location = New Point(68, 125)
        Me.txbYelCdn_X1.Name = "txbYelCdn_X1"
        Me.txbYelCdn_X1.Size = New Size(90, 25)
        Me.lbYelCdn_Y1.Location = New Point(164, 129)
        Me.lbYelCdn_Y1.Name = "lbYelCdn_Y1"
        Me.lbYelCdn_Y1.AutoSize = True
        Me.lbYelCdn_Y1.Size = New Size(28, 20)
        Me.lbYelCdn_Y1.Text = "Y1"
        Me.txbYelCdn_Y1.Location = New Point(192, 125)
        Me.txbYelCdn_Y1.Name = "txbYelCdn_Y1"
        Me.txbYelCdn_Y1.Size = New Size(90, 25)
        Me.lbYelCdn_X2.Location = New Point(288, 129)
        Me.lbYelCdn_X2.Name = "lbYelCdn_X2"
        Me.lbYelCdn_X2.AutoSize = True
        Me.lbYelCdn_X2.Size = New Size(28, 20)
        Me.lbYelCdn_X2.Text = "X2"
        Me.txbYelCdn_X2.Location = New Point(316, 125)
        Me.txbYelCdn_X2.Name = "txbYelCdn_X2"
        Me.txbYelCdn_X2.Size = New Size(90, 25)
        Me.lbYelCdn_Y2.Location = New Point(412, 129)
        Me.lbYelCdn_Y2.Name = "lbYelCdn_Y2"
        Me.lbYelCdn_Y2.AutoSize = True
        Me.lbYelCdn_Y2.Size = New Size(28, 20)
        Me.lbYelCdn_Y2.Text = "Y2"
        Me.txbYelCdn_Y2.Location = New Point(440, 125)
        Me.txbYelCdn_Y2.Name = "txbYelCdn_Y2"
        Me.txbYelCdn_Y2.Size = New Size(90, 25)
        Me.lbYelX1.Location = New Point(536, 129)
        Me.lbYelX1.Name = "lbYelX1"
        Me.lbYelX1.AutoSize = True
        Me.lbYelX1.Size = New Size(68, 20)
        Me.lbYelX1.Text = "Yel2 X1"
        Me.txbYelX1.Location = New Point(604, 125)
        Me.txbYelX1.Name = "txbYelX1"
        Me.txbYelX1.Size = New Size(90, 25)
        Me.lbYelY1.Location = New Point(8, 160)
        Me.lbYelY1.Name = "lbYelY1"
        Me.lbYelY1.AutoSize = True
        Me.lbYelY1.Size = New Size(28, 20)
        Me.lbYelY1.Text = "Y1"
        Me.txbYelY1.Location = New Point(36, 156)
        Me.txbYelY1.Name = "txbYelY1"
        Me.txbYelY1.Size = New Size(90, 25)
        Me.lbYelX2.Location = New Point(132, 160)
        Me.lbYelX2.Name = "lbYelX2"
        Me.lbYelX2.AutoSize = True
        Me.lbYelX2.Size = New Size(28, 20)
        Me.lbYelX2.Text = "X2"
        Me.txbYelX2.Location = New Point(160, 156)
        Me.txbYelX2.Name = "txbYelX2"
        Me.txbYelX2.Size = New Size(90, 25)
        Me.lbYelY2.Location = New Point(256, 160)
        Me.lbYelY2.Name = "lbYelY2"
        Me.lbYelY2.AutoSize = True
        Me.lbYelY2.Size = New Size(28, 20)
        Me.lbYelY2.Text = "Y2"
        Me.txbYelY2.Location = New Point(284, 156)
        Me.txbYelY2.Name = "txbYelY2"
        Me.txbYelY2.Size = New Size(90, 25)
        Me.lbAround.Location = New Point(380, 160)
        Me.lbAround.Name = "lbAround"
        Me.lbAround.AutoSize = True
        Me.lbAround.Size = New Size(76, 20)
        Me.lbAround.Text = "경과 시간"
        Me.txbAround.Location = New Point(456, 156)
        Me.txbAround.Name = "txbAround"
        Me.txbAround.Size = New Size(90, 25)
        Me.lbInc.Location = New Point(552, 156)
        Me.lbInc.Name = "lbInc"
        Me.lbInc.AutoSize = True
        Me.lbInc.Size = New Size(60, 20)
        Me.lbInc.Text = "조정 값"
        Me.txbInc.Location = New Point(618, 156)
        Me.txbInc.Name = "txbInc"
        Me.txbInc.Size = New Size(90, 25)
        Me.gbLedSave.Controls.Add(Me.rdbimgSave)
        Me.gbLedSave.Controls.Add(Me.rdbMatCovert)
        Me.gbLedSave.Location = New Point(8, 187)
        Me.gbLedSave.Name = "gbLedSave"
        Me.gbLedSave.Size = New Size(216, 54)
        Me.gbLedSave.Text = "이미지 처리"
        Me.rdbimgSave.Location = New Point(8, 22)
        Me.rdbimgSave.Name = "rdbimgSave"
        Me.rdbimgSave.AutoSize = True
        Me.rdbimgSave.Size = New Size(106, 24)
        Me.rdbimgSave.Text = "이미지 저장"
        Me.rdbMatCovert.Location = New Point(120, 22)
        Me.rdbMatCovert.Name = "rdbMatCovert"
        Me.rdbMatCovert.AutoSize = True
        Me.rdbMatCovert.Size = New Size(88, 24)
        Me.rdbMatCovert.Text = "Mat 변환"
        Me.gbLedStart.Controls.Add(Me.pnLEDStart)
        Me.gbLedStart.Location = New Point(230, 187)
        Me.gbLedStart.Name = "gbLedStart"
        Me.gbLedStart.Size = New Size(144, 61)
        Me.gbLedStart.Text = "검사 대기"
        Me.pnLEDStart.Controls.Add(Me.lbLEDStart)
        Me.pnLEDStart.Controls.Add(Me.nudLEDStart)
        Me.pnLEDStart.Location = New Point(8, 22)
        Me.pnLEDStart.Name = "pnLEDStart"
        Me.pnLEDStart.Size = New Size(128, 31)
        Me.lbLEDStart.Location = New Point(3, 3)
        Me.lbLEDStart.Name = "lbLEDStart"
        Me.lbLEDStart.AutoSize = True
        Me.lbLEDStart.Size = New Size(38, 20)
        Me.lbLEDStart.Text = "시간"
        Me.nudLEDStart.Location = New Point(45, 3)
        Me.nudLEDStart.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLEDStart.Name = "nudLEDStart"
        Me.nudLEDStart.Size = New Size(80, 25)
        Me.gbLedRe.Controls.Add(Me.pnLedRe)
        Me.gbLedRe.Location = New Point(380, 187)
        Me.gbLedRe.Name = "gbLedRe"
        Me.gbLedRe.Size = New Size(144, 61)
        Me.gbLedRe.Text = "유지 시간"
        Me.pnLedRe.Controls.Add(Me.lbLedRe)
        Me.pnLedRe.Controls.Add(Me.nudLedRe)
        Me.pnLedRe.Location = New Point(8, 22)
        Me.pnLedRe.Name = "pnLedRe"
        Me.pnLedRe.Size = New Size(128, 31)
        Me.lbLedRe.Location = New Point(3, 3)
        Me.lbLedRe.Name = "lbLedRe"
        Me.lbLedRe.AutoSize = True
        Me.lbLedRe.Size = New Size(38, 20)
        Me.lbLedRe.Text = "시간"
        Me.nudLedRe.Location = New Point(45, 3)
        Me.nudLedRe.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLedRe.Name = "nudLedRe"
        Me.nudLedRe.Size = New Size(80, 25)
        Me.gbSpecOption.Controls.Add(Me.lbSpTimeout)
        Me.gbSpecOption.Controls.Add(Me.nudSpTimeout)
        Me.gbSpecOption.Controls.Add(Me.lbSpan)
        Me.gbSpecOption.Controls.Add(Me.txbSpan)
        Me.gbSpecOption.Controls.Add(Me.lbRBW)
        Me.gbSpecOption.Controls.Add(Me.txbRBW)
        Me.gbSpecOption.Controls.Add(Me.ckbScopeZ)
        Me.gbSpecOption.Controls.Add(Me.lbFrStep1)
        Me.gbSpecOption.Controls.Add(Me.txbFrStep1)
        Me.gbSpecOption.Controls.Add(Me.lbFrStep2)
        Me.gbSpecOption.Controls.Add(Me.txbFrStep2)
        Me.gbSpecOption.Controls.Add(Me.lbFrStep3)
        Me.gbSpecOption.Controls.Add(Me.txbFrStep3)
        Me.gbSpecOption.Controls.Add(Me.lbHFRun)
        Me.gbSpecOption.Controls.Add(Me.nudHFRun)
        Me.gbSpecOption.Controls.Add(Me.lbHFCount)
        Me.gbSpecOption.Controls.Add(Me.nudHFCount)
        Me.gbSpecOption.Controls.Add(Me.lbHFwait)
        Me.gbSpecOption.Controls.Add(Me.nudHFwait)
        Me.gbSpecOption.Controls.Add(Me.lbHFStDelay)
        Me.gbSpecOption.Controls.Add(Me.txbHFStDelay)
        Me.gbSpecOption.Controls.Add(Me.lbHFReCnt)
        Me.gbSpecOption.Controls.Add(Me.txbHFReCnt)
        Me.gbSpecOption.Controls.Add(Me.lbHFeffect)
        Me.gbSpecOption.Controls.Add(Me.txbHFeffect)
        Me.gbSpecOption.Controls.Add(Me.lbHFReCkCnt)
        Me.gbSpecOption.Controls.Add(Me.txbHFReCkCnt)
        Me.gbSpecOption.Controls.Add(Me.lbHFLowShot)
        Me.gbSpecOption.Controls.Add(Me.txbHFLowShot)
        Me.gbSpecOption.Controls.Add(Me.gbRefLev)
        Me.gbSpecOption.Location = New Point(1115, 45)
        Me.gbSpecOption.Name = "gbSpecOption"
        Me.gbSpecOption.Size = New Size(800, 400)
        Me.gbSpecOption.Text = "Spectrum 설정"
        Me.lbSpTimeout.Location = New Point(8, 26)
        Me.lbSpTimeout.Name = "lbSpTimeout"
        Me.lbSpTimeout.AutoSize = True
        Me.lbSpTimeout.Size = New Size(100, 20)
        Me.lbSpTimeout.Text = "Timeout(ms)"
        Me.nudSpTimeout.Location = New Point(108, 22)
        Me.nudSpTimeout.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.nudSpTimeout.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudSpTimeout.Name = "nudSpTimeout"
        Me.nudSpTimeout.Size = New Size(80, 25)
        Me.lbSpan.Location = New Point(194, 26)
        Me.lbSpan.Name = "lbSpan"
        Me.lbSpan.AutoSize = True
        Me.lbSpan.Size = New Size(84, 20)
        Me.lbSpan.Text = "Span(MHz)"
        Me.txbSpan.Location = New Point(278, 22)
        Me.txbSpan.Name = "txbSpan"
        Me.txbSpan.Size = New Size(90, 25)
        Me.txbSpan.Text = "1"
        Me.lbRBW.Location = New Point(374, 26)
        Me.lbRBW.Name = "lbRBW"
        Me.lbRBW.AutoSize = True
        Me.lbRBW.Size = New Size(76, 20)
        Me.lbRBW.Text = "RBW(MHz)"
        Me.txbRBW.Location = New Point(450, 22)
        Me.txbRBW.Name = "txbRBW"
        Me.txbRBW.Size = New Size(90, 25)
        Me.txbRBW.Text = "0.1"
        Me.ckbScopeZ.Location = New Point(546, 22)
        Me.ckbScopeZ.Name = "ckbScopeZ"
        Me.ckbScopeZ.AutoSize = True
        Me.ckbScopeZ.Size = New Size(58, 24)
        Me.ckbScopeZ.Text = "50Ω"
        Me.lbFrStep1.Location = New Point(8, 57)
        Me.lbFrStep1.Name = "lbFrStep1"
        Me.lbFrStep1.AutoSize = True
        Me.lbFrStep1.Size = New Size(118, 20)
        Me.lbFrStep1.Text = "HF 주파수(kHz)"
        Me.txbFrStep1.Location = New Point(126, 53)
        Me.txbFrStep1.Name = "txbFrStep1"
        Me.txbFrStep1.Size = New Size(90, 25)
        Me.txbFrStep1.Text = "6850"
        Me.lbFrStep2.Location = New Point(222, 57)
        Me.lbFrStep2.Name = "lbFrStep2"
        Me.lbFrStep2.AutoSize = True
        Me.lbFrStep2.Size = New Size(48, 20)
        Me.lbFrStep2.Text = "2단계"
        Me.txbFrStep2.Location = New Point(270, 53)
        Me.txbFrStep2.Name = "txbFrStep2"
        Me.txbFrStep2.Size = New Size(90, 25)
        Me.txbFrStep2.Text = "7000"
        Me.lbFrStep3.Location = New Point(366, 57)
        Me.lbFrStep3.Name = "lbFrStep3"
        Me.lbFrStep3.AutoSize = True
        Me.lbFrStep3.Size = New Size(48, 20)
        Me.lbFrStep3.Text = "3단계"
        Me.txbFrStep3.Location = New Point(414, 53)
        Me.txbFrStep3.Name = "txbFrStep3"
        Me.txbFrStep3.Size = New Size(90, 25)
        Me.txbFrStep3.Text = "7150"
        Me.lbHFRun.Location = New Point(8, 88)
        Me.lbHFRun.Name = "lbHFRun"
        Me.lbHFRun.AutoSize = True
        Me.lbHFRun.Size = New Size(100, 20)
        Me.lbHFRun.Text = "HF 출력 시간"
        Me.nudHFRun.Location = New Point(108, 84)
        Me.nudHFRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudHFRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudHFRun.Name = "nudHFRun"
        Me.nudHFRun.Size = New Size(80, 25)
        Me.lbHFCount.Location = New Point(194, 88)
        Me.lbHFCount.Name = "lbHFCount"
        Me.lbHFCount.AutoSize = True
        Me.lbHFCount.Size = New Size(76, 20)
        Me.lbHFCount.Text = "출력 횟수"
        Me.nudHFCount.Location = New Point(270, 84)
        Me.nudHFCount.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudHFCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudHFCount.Name = "nudHFCount"
        Me.nudHFCount.Size = New Size(80, 25)
        Me.lbHFwait.Location = New Point(356, 88)
        Me.lbHFwait.Name = "lbHFwait"
        Me.lbHFwait.AutoSize = True
        Me.lbHFwait.Size = New Size(72, 20)
        Me.lbHFwait.Text = "대기(ms)"
        Me.nudHFwait.Location = New Point(428, 84)
        Me.nudHFwait.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudHFwait.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudHFwait.Name = "nudHFwait"
        Me.nudHFwait.Size = New Size(80, 25)
        Me.lbHFStDelay.Location = New Point(514, 88)
        Me.lbHFStDelay.Name = "lbHFStDelay"
        Me.lbHFStDelay.AutoSize = True
        Me.lbHFStDelay.Size = New Size(90, 20)
        Me.lbHFStDelay.Text = "시작 딜레이"
        Me.txbHFStDelay.Location = New Point(604, 84)
        Me.txbHFStDelay.Name = "txbHFStDelay"
        Me.txbHFStDelay.Size = New Size(90, 25)
        Me.txbHFStDelay.Text = "100"
        Me.lbHFReCnt.Location = New Point(8, 119)
        Me.lbHFReCnt.Name = "lbHFReCnt"
        Me.lbHFReCnt.AutoSize = True
        Me.lbHFReCnt.Size = New Size(78, 20)
        Me.lbHFReCnt.Text = "HF 재시도"
        Me.txbHFReCnt.Location = New Point(86, 115)
        Me.txbHFReCnt.Name = "txbHFReCnt"
        Me.txbHFReCnt.Size = New Size(90, 25)
        Me.txbHFReCnt.Text = "3"
        Me.lbHFeffect.Location = New Point(182, 119)
        Me.lbHFeffect.Name = "lbHFeffect"
        Me.lbHFeffect.AutoSize = True
        Me.lbHFeffect.Size = New Size(40, 20)
        Me.lbHFeffect.Text = "유효"
        Me.txbHFeffect.Location = New Point(222, 115)
        Me.txbHFeffect.Name = "txbHFeffect"
        Me.txbHFeffect.Size = New Size(90, 25)
        Me.txbHFeffect.Text = "3"
        Me.lbHFReCkCnt.Location = New Point(318, 119)
        Me.lbHFReCkCnt.Name = "lbHFReCkCnt"
        Me.lbHFReCkCnt.AutoSize = True
        Me.lbHFReCkCnt.Size = New Size(54, 20)
        Me.lbHFReCkCnt.Text = "재확인"
        Me.txbHFReCkCnt.Location = New Point(372, 115)
        Me.txbHFReCkCnt.Name = "txbHFReCkCnt"
        Me.txbHFReCkCnt.Size = New Size(90, 25)
        Me.txbHFReCkCnt.Text = "3"
        Me.lbHFLowShot.Location = New Point(468, 119)
        Me.lbHFLowShot.Name = "lbHFLowShot"
        Me.lbHFLowShot.AutoSize = True
        Me.lbHFLowShot.Size = New Size(76, 20)
        Me.lbHFLowShot.Text = "Low Shot"
        Me.txbHFLowShot.Location = New Point(544, 115)
        Me.txbHFLowShot.Name = "txbHFLowShot"
        Me.txbHFLowShot.Size = New Size(90, 25)
        Me.txbHFLowShot.Text = "0"
        Me.gbRefLev.Controls.Add(Me.pnRefLev)
        Me.gbRefLev.Location = New Point(8, 146)
        Me.gbRefLev.Name = "gbRefLev"
        Me.gbRefLev.Size = New Size(174, 61)
        Me.gbRefLev.Text = "Ref Level"
        Me.pnRefLev.Controls.Add(Me.lbRefLev)
        Me.pnRefLev.Controls.Add(Me.txbHFRefLev)
        Me.pnRefLev.Location = New Point(8, 22)
        Me.pnRefLev.Name = "pnRefLev"
        Me.pnRefLev.Size = New Size(158, 31)
        Me.lbRefLev.Location = New Point(3, 3)
        Me.lbRefLev.Name = "lbRefLev"
        Me.lbRefLev.AutoSize = True
        Me.lbRefLev.Size = New Size(58, 20)
        Me.lbRefLev.Text = "Offset"
        Me.txbHFRefLev.Location = New Point(65, 3)
        Me.txbHFRefLev.Name = "txbHFRefLev"
        Me.txbHFRefLev.Size = New Size(90, 25)
        Me.txbHFRefLev.Text = "0"
        Me.dgvID.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvID.Columns.AddRange(New DataGridViewColumn() {Me.clmName, Me.clmID, Me.clmType})
        Me.dgvID.Location = New Point(1115, 455)
        Me.dgvID.Name = "dgvID"
        Me.dgvID.Size = New Size(520, 220)
        Me.lbRgScName.Location = New Point(1650, 458)
        Me.lbRgScName.Name = "lbRgScName"
        Me.lbRgScName.AutoSize = True
        Me.lbRgScName.Size = New Size(52, 20)
        Me.lbRgScName.Text = "장비명"
        Me.txbRgScName.Location = New Point(1720, 455)
        Me.txbRgScName.Name = "txbRgScName"
        Me.txbRgScName.Size = New Size(190, 25)
        Me.lbRgScID.Location = New Point(1650, 488)
        Me.lbRgScID.Name = "lbRgScID"
        Me.lbRgScID.AutoSize = True
        Me.lbRgScID.Size = New Size(62, 20)
        Me.lbRgScID.Text = "장비 ID"
        Me.txbRgScID.Location = New Point(1720, 485)
        Me.txbRgScID.Name = "txbRgScID"
        Me.txbRgScID.Size = New Size(190, 25)
        Me.lbRgScType.Location = New Point(1650, 518)
        Me.lbRgScType.Name = "lbRgScType"
        Me.lbRgScType.AutoSize = True
        Me.lbRgScType.Size = New Size(38, 20)
        Me.lbRgScType.Text = "종류"
        Me.cbbRgScType.Items.AddRange(New Object() {"scope", "spectrum"})
        Me.cbbRgScType.Location = New Point(1720, 515)
        Me.cbbRgScType.Name = "cbbRgScType"
        Me.cbbRgScType.Size = New Size(190, 25)
        Me.btnScRg.Location = New Point(1650, 550)
        Me.btnScRg.Name = "btnScRg"
        Me.btnScRg.Size = New Size(95, 35)
        Me.btnScRg.Text = "등록"
        Me.btnScDel.Location = New Point(1755, 550)
        Me.btnScDel.Name = "btnScDel"
        Me.btnScDel.Size = New Size(95, 35)
        Me.btnScDel.Text = "삭제"
        Me.lbScopeID.Location = New Point(1115, 693)
        Me.lbScopeID.Name = "lbScopeID"
        Me.lbScopeID.AutoSize = True
        Me.lbScopeID.Size = New Size(50, 20)
        Me.lbScopeID.Text = "Scope"
        Me.cbbScopeID.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cbbScopeID.Location = New Point(1215, 690)
        Me.cbbScopeID.Name = "cbbScopeID"
        Me.cbbScopeID.Size = New Size(250, 25)
        Me.txbScopeID.Location = New Point(1475, 690)
        Me.txbScopeID.ReadOnly = True
        Me.txbScopeID.Name = "txbScopeID"
        Me.txbScopeID.Size = New Size(400, 25)
        Me.lbSpecID.Location = New Point(1115, 728)
        Me.lbSpecID.Name = "lbSpecID"
        Me.lbSpecID.AutoSize = True
        Me.lbSpecID.Size = New Size(74, 20)
        Me.lbSpecID.Text = "Spectrum"
        Me.cbbSpecID.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cbbSpecID.Location = New Point(1215, 725)
        Me.cbbSpecID.Name = "cbbSpecID"
        Me.cbbSpecID.Size = New Size(250, 25)
        Me.txbSpecID.Location = New Point(1475, 725)
        Me.txbSpecID.ReadOnly = True
        Me.txbSpecID.Name = "txbSpecID"
        Me.txbSpecID.Size = New Size(400, 25)
        Me.lbSerial.Location = New Point(1115, 783)
        Me.lbSerial.Name = "lbSerial"
        Me.lbSerial.AutoSize = True
        Me.lbSerial.Size = New Size(74, 20)
        Me.lbSerial.Text = "지그 포트"
        Me.cbbSerial.Location = New Point(1215, 780)
        Me.cbbSerial.Name = "cbbSerial"
        Me.cbbSerial.Size = New Size(250, 25)
        Me.btnSerial.Location = New Point(1475, 776)
        Me.btnSerial.Name = "btnSerial"
        Me.btnSerial.Size = New Size(120, 32)
        Me.btnSerial.Text = "스캔"
        Me.lbJgBaudRate.Location = New Point(1605, 783)
        Me.lbJgBaudRate.Name = "lbJgBaudRate"
        Me.lbJgBaudRate.AutoSize = True
        Me.lbJgBaudRate.Size = New Size(38, 20)
        Me.lbJgBaudRate.Text = "속도"
        Me.cbbJgBaudRate.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cbbJgBaudRate.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cbbJgBaudRate.Location = New Point(1655, 780)
        Me.cbbJgBaudRate.Name = "cbbJgBaudRate"
        Me.cbbJgBaudRate.Size = New Size(150, 25)
        Me.chkAdmin.Location = New Point(1115, 840)
        Me.chkAdmin.Name = "chkAdmin"
        Me.chkAdmin.AutoSize = True
        Me.chkAdmin.Size = New Size(70, 24)
        Me.chkAdmin.Text = "관리자"
        Me.Button1.Location = New Point(1250, 835)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(150, 35)
        Me.Button1.Text = "관리자 기능"
        Me.Button1.Visible = False
        Me.btnOpExit.Location = New Point(1650, 950)
        Me.btnOpExit.Name = "btnOpExit"
        Me.btnOpExit.Size = New Size(260, 80)
        Me.btnOpExit.Text = "적용 후 돌아가기"
        Me.clmName.HeaderText = "Name"
        Me.clmName.Name = "clmName"
        Me.clmName.Width = 160
        Me.clmID.HeaderText = "ID"
        Me.clmID.Name = "clmID"
        Me.clmID.Width = 160
        Me.clmType.HeaderText = "Type"
        Me.clmType.Name = "clmType"
        Me.clmType.Width = 160
        Me.JigSerial.NewLine = Global.Microsoft.VisualBasic.ChrW(10)
        Me.BarTimer.Interval = 50
        Me.AutoScaleMode = AutoScaleMode.None
        Me.ClientSize = New Size(1920, 1080)
        Me.Controls.Add(Me.pnMain)
        Me.Controls.Add(Me.pnOption)
        Me.Name = "Main_Form"
        Me.Text = "Main_Form"
        CType(Me.dgvID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHFwait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHFCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHFRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSpTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLedRe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLEDStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudJigNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOnRe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSaveCk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStepDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPRe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPFVTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPCh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPFVRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCWdRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCWdTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCFVTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCCh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCFVRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFWdRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFWdTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFCh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudScTimeout, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents gpbConfig As GroupBox
    Friend WithEvents btnReStart As Button
    Friend WithEvents btnSetup As Button
    Friend WithEvents btnEnd As Button
    Friend WithEvents lbBarcode As Label
    Friend WithEvents chbUseBarcode As CheckBox
    Friend WithEvents chbAutoMeasure As CheckBox
    Friend WithEvents txbDevTmp As TextBox
    Friend WithEvents txbCartTmp As TextBox
    Friend WithEvents gbStep As GroupBox
    Friend WithEvents txbStep1 As TextBox
    Friend WithEvents txbStep2 As TextBox
    Friend WithEvents txbStep3 As TextBox
    Friend WithEvents txbStep4 As TextBox
    Friend WithEvents txbStep5 As TextBox
    Friend WithEvents txbStep6 As TextBox
    Friend WithEvents txbStep7 As TextBox
    Friend WithEvents txbStep8 As TextBox
    Friend WithEvents txbStep9 As TextBox
    Friend WithEvents txbStep10 As TextBox
    Friend WithEvents txbCmdWindow As TextBox
    Friend WithEvents btnRun As Button
    Friend WithEvents rdbSort As RadioButton
    Friend WithEvents rdbRF As RadioButton
    Friend WithEvents rdbMC As RadioButton
    Friend WithEvents gbView As GroupBox
    Friend WithEvents rdbLed As RadioButton
    Friend WithEvents rdbTestMode As RadioButton
    Friend WithEvents gbChkPoint As GroupBox
    Friend WithEvents lbFirmVer As Label
    Friend WithEvents txbFirmVer As TextBox
    Friend WithEvents lbBatMin As Label
    Friend WithEvents txbBatMin As TextBox
    Friend WithEvents lbBatMax As Label
    Friend WithEvents txbBatMax As TextBox
    Friend WithEvents lbTpDevMin As Label
    Friend WithEvents txbTpDevMin As TextBox
    Friend WithEvents lbTpDevMax As Label
    Friend WithEvents txbTpDevMax As TextBox
    Friend WithEvents lbTpCartMin As Label
    Friend WithEvents txbTpCartMin As TextBox
    Friend WithEvents lbTpCartMax As Label
    Friend WithEvents txbTpCartMax As TextBox
    Friend WithEvents lbHFOutMin As Label
    Friend WithEvents txbHFOutMin As TextBox
    Friend WithEvents lbHFOutMax As Label
    Friend WithEvents txbHFOutMax As TextBox
    Friend WithEvents lbHFMin As Label
    Friend WithEvents txbHFMin As TextBox
    Friend WithEvents lbRFVRmin1 As Label
    Friend WithEvents txbRFVRmin1 As TextBox
    Friend WithEvents lbRFVRmax1 As Label
    Friend WithEvents txbRFVRmax1 As TextBox
    Friend WithEvents lbRFVRmin2 As Label
    Friend WithEvents txbRFVRmin2 As TextBox
    Friend WithEvents lbRFVRmax2 As Label
    Friend WithEvents txbRFVRmax2 As TextBox
    Friend WithEvents lbRFVRmin3 As Label
    Friend WithEvents txbRFVRmin3 As TextBox
    Friend WithEvents lbRFVRmax3 As Label
    Friend WithEvents txbRFVRmax3 As TextBox
    Friend WithEvents lbMCVPmin As Label
    Friend WithEvents lbMCVPmax As Label
    Friend WithEvents lbMCDYmin As Label
    Friend WithEvents lbMCDYmax As Label
    Friend WithEvents lbMCFrmin As Label
    Friend WithEvents lbMCFrmax As Label
    Friend WithEvents lbEPVPmin As Label
    Friend WithEvents txbEPVPmin As TextBox
    Friend WithEvents lbEPVPmax As Label
    Friend WithEvents txbEPVPmax As TextBox
    Friend WithEvents lbEPDYmin1 As Label
    Friend WithEvents txbEPDYmin1 As TextBox
    Friend WithEvents lbEPDYmax1 As Label
    Friend WithEvents txbEPDYmax1 As TextBox
    Friend WithEvents lbEPDYmin2 As Label
    Friend WithEvents txbEPDYmin2 As TextBox
    Friend WithEvents lbEPDYmax2 As Label
    Friend WithEvents txbEPDYmax2 As TextBox
    Friend WithEvents lbEPDYmin3 As Label
    Friend WithEvents txbEPDYmin3 As TextBox
    Friend WithEvents lbEPDYmax3 As Label
    Friend WithEvents txbEPDYmax3 As TextBox
    Friend WithEvents lbRHueMin As Label
    Friend WithEvents txbRHueMin As TextBox
    Friend WithEvents lbRHueMax As Label
    Friend WithEvents txbRHueMax As TextBox
    Friend WithEvents lbRSatMin As Label
    Friend WithEvents txbRSatMin As TextBox
    Friend WithEvents lbRSatMax As Label
    Friend WithEvents txbRSatMax As TextBox
    Friend WithEvents lbRBgtMin As Label
    Friend WithEvents txbRBgtMin As TextBox
    Friend WithEvents lbRBgtMax As Label
    Friend WithEvents txbRBgtMax As TextBox
    Friend WithEvents lbYHueMin1 As Label
    Friend WithEvents txbYHueMin1 As TextBox
    Friend WithEvents lbYHueMax1 As Label
    Friend WithEvents txbYHueMax1 As TextBox
    Friend WithEvents lbYSatMin1 As Label
    Friend WithEvents txbYSatMin1 As TextBox
    Friend WithEvents lbYSatMax1 As Label
    Friend WithEvents txbYSatMax1 As TextBox
    Friend WithEvents lbYBgtMin1 As Label
    Friend WithEvents txbYBgtMin1 As TextBox
    Friend WithEvents lbYBgtMax1 As Label
    Friend WithEvents txbYBgtMax1 As TextBox
    Friend WithEvents gbScopeOption As GroupBox
    Friend WithEvents lbScTimeout As Label
    Friend WithEvents gbRFOption As GroupBox
    Friend WithEvents lbRFTrig As Label
    Friend WithEvents pnRFTrig As Panel
    Friend WithEvents rdbRFtrNormal As RadioButton
    Friend WithEvents lbRFtime As Label
    Friend WithEvents lbRFUnit As Label
    Friend WithEvents pnRFUnit As Panel
    Friend WithEvents rdbRFUnitA As RadioButton
    Friend WithEvents lbRFScale As Label
    Friend WithEvents lbRFDelay As Label
    Friend WithEvents lbRFRun As Label
    Friend WithEvents lbRFCh As Label
    Friend WithEvents lbRFTrgLv As Label
    Friend WithEvents gbMCoption As GroupBox
    Friend WithEvents lbMCTrig As Label
    Friend WithEvents pnMCTrig As Panel
    Friend WithEvents rdbMCtrNormal As RadioButton
    Friend WithEvents lbMCFVtime As Label
    Friend WithEvents lbMCUnit As Label
    Friend WithEvents pnMCUnit As Panel
    Friend WithEvents rdbMCUnitA As RadioButton
    Friend WithEvents lbMCScale As Label
    Friend WithEvents lbMCFVDelay As Label
    Friend WithEvents lbMCFVRun As Label
    Friend WithEvents lbMCCh As Label
    Friend WithEvents lbMCFVTrgLv As Label
    Friend WithEvents lbMCWdtime As Label
    Friend WithEvents txbMCWdtime As TextBox
    Friend WithEvents lbMCWdDelay As Label
    Friend WithEvents txbMCWdDelay As TextBox
    Friend WithEvents lbMCWdTrgLv As Label
    Friend WithEvents nudMCWdTrgLv As NumericUpDown
    Friend WithEvents lbMCWdRun As Label
    Friend WithEvents nudMCWdRun As NumericUpDown
    Friend WithEvents lbEPTrig As Label
    Friend WithEvents pnEPTrig As Panel
    Friend WithEvents rdbEPtrNormal As RadioButton
    Friend WithEvents lbEPFVtime As Label
    Friend WithEvents lbEPUnit As Label
    Friend WithEvents pnEPUnit As Panel
    Friend WithEvents rdbEPUnitA As RadioButton
    Friend WithEvents lbEPScale As Label
    Friend WithEvents lbEPFVDelay As Label
    Friend WithEvents lbEPFVRun As Label
    Friend WithEvents lbEPFreq1 As Label
    Friend WithEvents txbEPFreq1 As TextBox
    Friend WithEvents lbEPFreq2 As Label
    Friend WithEvents txbEPFreq2 As TextBox
    Friend WithEvents lbEPFreq3 As Label
    Friend WithEvents txbEPFreq3 As TextBox
    Friend WithEvents lbEPCh As Label
    Friend WithEvents lbEPFVTrgLv As Label
    Friend WithEvents gbETC As GroupBox
    Friend WithEvents lbJgTimeout As Label
    Friend WithEvents txbJgTimeout As TextBox
    Friend WithEvents lbJgDelay As Label
    Friend WithEvents txbJgDelay As TextBox
    Friend WithEvents lbDTTimeout As Label
    Friend WithEvents txbDTTimeout As TextBox
    Friend WithEvents lbStepDelay As Label
    Friend WithEvents nudStepDelay As NumericUpDown
    Friend WithEvents lbSaveCk As Label
    Friend WithEvents gbLedOp As GroupBox
    Friend WithEvents lbWebCam As Label
    Friend WithEvents cbbWebCam As ComboBox
    Friend WithEvents btnWebCam As Button
    Friend WithEvents lbCamDelay As Label
    Friend WithEvents txbCamDelay As TextBox
    Friend WithEvents lbRedCdn_X1 As Label
    Friend WithEvents txbRedCdn_X1 As TextBox
    Friend WithEvents lbRedCdn_Y1 As Label
    Friend WithEvents txbRedCdn_Y1 As TextBox
    Friend WithEvents lbRedCdn_X2 As Label
    Friend WithEvents txbRedCdn_X2 As TextBox
    Friend WithEvents lbRedCdn_Y2 As Label
    Friend WithEvents txbRedCdn_Y2 As TextBox
    Friend WithEvents lbYelCdn_X1 As Label
    Friend WithEvents txbYelCdn_X1 As TextBox
    Friend WithEvents lbYelCdn_Y1 As Label
    Friend WithEvents txbYelCdn_Y1 As TextBox
    Friend WithEvents lbYelCdn_X2 As Label
    Friend WithEvents txbYelCdn_X2 As TextBox
    Friend WithEvents lbYelCdn_Y2 As Label
    Friend WithEvents txbYelCdn_Y2 As TextBox
    Friend WithEvents lbYelX1 As Label
    Friend WithEvents txbYelX1 As TextBox
    Friend WithEvents lbYelY1 As Label
    Friend WithEvents txbYelY1 As TextBox
    Friend WithEvents lbYelX2 As Label
    Friend WithEvents txbYelX2 As TextBox
    Friend WithEvents lbYelY2 As Label
    Friend WithEvents txbYelY2 As TextBox
    Friend WithEvents lbAround As Label
    Friend WithEvents txbAround As TextBox
    Friend WithEvents txbInc As TextBox
    Friend WithEvents gbSpecOption As GroupBox
    Friend WithEvents lbSpTimeout As Label
    Friend WithEvents lbSpan As Label
    Friend WithEvents lbRBW As Label
    Friend WithEvents lbFrStep1 As Label
    Friend WithEvents lbFrStep2 As Label
    Friend WithEvents txbFrStep2 As TextBox
    Friend WithEvents lbFrStep3 As Label
    Friend WithEvents txbFrStep3 As TextBox
    Friend WithEvents lbHFRun As Label
    Friend WithEvents lbHFCount As Label
    Friend WithEvents lbHFwait As Label
    Friend WithEvents lbHFStDelay As Label
    Friend WithEvents lbHFReCnt As Label
    Friend WithEvents txbHFReCnt As TextBox
    Friend WithEvents lbHFeffect As Label
    Friend WithEvents txbHFeffect As TextBox
    Friend WithEvents lbHFReCkCnt As Label
    Friend WithEvents txbHFReCkCnt As TextBox
    Friend WithEvents lbHFLowShot As Label
    Friend WithEvents txbHFLowShot As TextBox
    Friend WithEvents dgvID As DataGridView
    Friend WithEvents lbRgScName As Label
    Friend WithEvents txbRgScName As TextBox
    Friend WithEvents lbRgScID As Label
    Friend WithEvents txbRgScID As TextBox
    Friend WithEvents lbRgScType As Label
    Friend WithEvents cbbRgScType As ComboBox
    Friend WithEvents btnScRg As Button
    Friend WithEvents btnScDel As Button
    Friend WithEvents lbScopeID As Label
    Friend WithEvents cbbScopeID As ComboBox
    Friend WithEvents lbSpecID As Label
    Friend WithEvents cbbSpecID As ComboBox
    Friend WithEvents lbSerial As Label
    Friend WithEvents cbbSerial As ComboBox
    Friend WithEvents btnSerial As Button
    Friend WithEvents lbJgBaudRate As Label
    Friend WithEvents cbbJgBaudRate As ComboBox
    Friend WithEvents chkAdmin As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents btnOpExit As Button
    Friend WithEvents clmName As DataGridViewTextBoxColumn
    Friend WithEvents clmID As DataGridViewTextBoxColumn
    Friend WithEvents clmType As DataGridViewTextBoxColumn
    Friend WithEvents BarTimer As Timer
End Class
