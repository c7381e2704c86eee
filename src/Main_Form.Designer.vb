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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.
    '코드 편집기에서는 수정하지 마세요.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnMain = New System.Windows.Forms.Panel()
        Me.gpbConfig = New System.Windows.Forms.GroupBox()
        Me.ckbModeV2 = New System.Windows.Forms.CheckBox()
        Me.gbOldMode = New System.Windows.Forms.GroupBox()
        Me.gbMode = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.comboBoxModel = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.comboBoxVerificationStep = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.checkBoxHfUse = New System.Windows.Forms.CheckBox()
        Me.checkBoxRfUse = New System.Windows.Forms.CheckBox()
        Me.checkBoxEpUse = New System.Windows.Forms.CheckBox()
        Me.checkBoxMcUse = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txbTDSNHead = New System.Windows.Forms.TextBox()
        Me.btnReStart = New System.Windows.Forms.Button()
        Me.btnSetup = New System.Windows.Forms.Button()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbBarcode = New System.Windows.Forms.Label()
        Me.txbBarcode = New System.Windows.Forms.TextBox()
        Me.chbUseBarcode = New System.Windows.Forms.CheckBox()
        Me.chbAutoMeasure = New System.Windows.Forms.CheckBox()
        Me.pnTDSN = New System.Windows.Forms.Panel()
        Me.txbTDSN = New System.Windows.Forms.TextBox()
        Me.pnDate = New System.Windows.Forms.Panel()
        Me.txbDate = New System.Windows.Forms.TextBox()
        Me.pnFreq = New System.Windows.Forms.Panel()
        Me.txbFreq = New System.Windows.Forms.TextBox()
        Me.pnGrade = New System.Windows.Forms.Panel()
        Me.txbGrade = New System.Windows.Forms.TextBox()
        Me.pnVer = New System.Windows.Forms.Panel()
        Me.txbVer = New System.Windows.Forms.TextBox()
        Me.pnVolt = New System.Windows.Forms.Panel()
        Me.txbVolt = New System.Windows.Forms.TextBox()
        Me.pnDevTmp = New System.Windows.Forms.Panel()
        Me.txbDevTmp = New System.Windows.Forms.TextBox()
        Me.pnCartTmp = New System.Windows.Forms.Panel()
        Me.txbCartTmp = New System.Windows.Forms.TextBox()
        Me.pnCPUTemp = New System.Windows.Forms.Panel()
        Me.lbCPUTemp = New System.Windows.Forms.Label()
        Me.txbCPUTemp = New System.Windows.Forms.TextBox()
        Me.gbStep = New System.Windows.Forms.GroupBox()
        Me.pnStep1 = New System.Windows.Forms.Panel()
        Me.txbStep1 = New System.Windows.Forms.TextBox()
        Me.pnStep2 = New System.Windows.Forms.Panel()
        Me.txbStep2 = New System.Windows.Forms.TextBox()
        Me.pnStep3 = New System.Windows.Forms.Panel()
        Me.txbStep3 = New System.Windows.Forms.TextBox()
        Me.pnStep4 = New System.Windows.Forms.Panel()
        Me.txbStep4 = New System.Windows.Forms.TextBox()
        Me.pnStep5 = New System.Windows.Forms.Panel()
        Me.txbStep5 = New System.Windows.Forms.TextBox()
        Me.pnStep6 = New System.Windows.Forms.Panel()
        Me.txbStep6 = New System.Windows.Forms.TextBox()
        Me.pnStep7 = New System.Windows.Forms.Panel()
        Me.txbStep7 = New System.Windows.Forms.TextBox()
        Me.pnStep8 = New System.Windows.Forms.Panel()
        Me.txbStep8 = New System.Windows.Forms.TextBox()
        Me.pnStep9 = New System.Windows.Forms.Panel()
        Me.txbStep9 = New System.Windows.Forms.TextBox()
        Me.pnStep10 = New System.Windows.Forms.Panel()
        Me.txbStep10 = New System.Windows.Forms.TextBox()
        Me.gbIQC = New System.Windows.Forms.GroupBox()
        Me.pnIQCHF = New System.Windows.Forms.Panel()
        Me.lbIQCHF = New System.Windows.Forms.Label()
        Me.txbIQCHF = New System.Windows.Forms.TextBox()
        Me.pnIQCRun1 = New System.Windows.Forms.Panel()
        Me.lbIQCHF1 = New System.Windows.Forms.Label()
        Me.txbIQCHF1 = New System.Windows.Forms.TextBox()
        Me.lbIQCHF2 = New System.Windows.Forms.Label()
        Me.txbIQCHF2 = New System.Windows.Forms.TextBox()
        Me.lbIQCHF3 = New System.Windows.Forms.Label()
        Me.txbIQCHF3 = New System.Windows.Forms.TextBox()
        Me.pnIQCRF = New System.Windows.Forms.Panel()
        Me.lbIQCRF = New System.Windows.Forms.Label()
        Me.txbIQCRF = New System.Windows.Forms.TextBox()
        Me.pnIQCRun2 = New System.Windows.Forms.Panel()
        Me.lbIQCRF1 = New System.Windows.Forms.Label()
        Me.txbIQCRF1 = New System.Windows.Forms.TextBox()
        Me.lbIQCRF2 = New System.Windows.Forms.Label()
        Me.txbIQCRF2 = New System.Windows.Forms.TextBox()
        Me.lbIQCRF3 = New System.Windows.Forms.Label()
        Me.txbIQCRF3 = New System.Windows.Forms.TextBox()
        Me.pnIQCEP = New System.Windows.Forms.Panel()
        Me.lbIQCEP = New System.Windows.Forms.Label()
        Me.txbIQCEP = New System.Windows.Forms.TextBox()
        Me.pnIQCRun3 = New System.Windows.Forms.Panel()
        Me.lbIQCEP1 = New System.Windows.Forms.Label()
        Me.txbIQCEP1 = New System.Windows.Forms.TextBox()
        Me.lbIQCEP2 = New System.Windows.Forms.Label()
        Me.txbIQCEP2 = New System.Windows.Forms.TextBox()
        Me.lbIQCEP3 = New System.Windows.Forms.Label()
        Me.txbIQCEP3 = New System.Windows.Forms.TextBox()
        Me.gbAltoIQC = New System.Windows.Forms.GroupBox()
        Me.pnAlIQCRF = New System.Windows.Forms.Panel()
        Me.lbAlIQCRF = New System.Windows.Forms.Label()
        Me.txbAlIQCRF = New System.Windows.Forms.TextBox()
        Me.pnAlIQCRF_state = New System.Windows.Forms.Panel()
        Me.lbAlIQCRF_1 = New System.Windows.Forms.Label()
        Me.txbAlIQCRF_1 = New System.Windows.Forms.TextBox()
        Me.lbAlIQCRF_2 = New System.Windows.Forms.Label()
        Me.txbAlIQCRF_2 = New System.Windows.Forms.TextBox()
        Me.lbAlIQCRF_3 = New System.Windows.Forms.Label()
        Me.txbAlIQCRF_3 = New System.Windows.Forms.TextBox()
        Me.pnAlIQCEP = New System.Windows.Forms.Panel()
        Me.lbAlIQCEP = New System.Windows.Forms.Label()
        Me.txbAlIQCEP = New System.Windows.Forms.TextBox()
        Me.pnAlIQCEP_state = New System.Windows.Forms.Panel()
        Me.lbAlIQCEP_1 = New System.Windows.Forms.Label()
        Me.txbAlIQCEP_1 = New System.Windows.Forms.TextBox()
        Me.lbAlIQCEP_2 = New System.Windows.Forms.Label()
        Me.txbAlIQCEP_2 = New System.Windows.Forms.TextBox()
        Me.lbAlIQCEP_3 = New System.Windows.Forms.Label()
        Me.txbAlIQCEP_3 = New System.Windows.Forms.TextBox()
        Me.pnAlIQCBody = New System.Windows.Forms.Panel()
        Me.lbAlIQCBody = New System.Windows.Forms.Label()
        Me.txbAlIQCBody = New System.Windows.Forms.TextBox()
        Me.pnAlIQCBody_state = New System.Windows.Forms.Panel()
        Me.lbAlIQCBody_1 = New System.Windows.Forms.Label()
        Me.txbAlIQCBody_1 = New System.Windows.Forms.TextBox()
        Me.lbAlIQCBody_2 = New System.Windows.Forms.Label()
        Me.txbAlIQCBody_2 = New System.Windows.Forms.TextBox()
        Me.lbAlIQCBody_3 = New System.Windows.Forms.Label()
        Me.txbAlIQCBody_3 = New System.Windows.Forms.TextBox()
        Me.gbDSForm = New System.Windows.Forms.GroupBox()
        Me.pnDSBasic = New System.Windows.Forms.Panel()
        Me.lbDSBasic = New System.Windows.Forms.Label()
        Me.txbDSBasic = New System.Windows.Forms.TextBox()
        Me.pnDSBasicState = New System.Windows.Forms.Panel()
        Me.lbDSFirm = New System.Windows.Forms.Label()
        Me.txbDSFirm = New System.Windows.Forms.TextBox()
        Me.lbDSBat = New System.Windows.Forms.Label()
        Me.txbDSBat = New System.Windows.Forms.TextBox()
        Me.lbDSTemp = New System.Windows.Forms.Label()
        Me.txbDSTemp = New System.Windows.Forms.TextBox()
        Me.pnDSHifu = New System.Windows.Forms.Panel()
        Me.lbDSHifu = New System.Windows.Forms.Label()
        Me.txbDSHifu = New System.Windows.Forms.TextBox()
        Me.pnDSHifuState = New System.Windows.Forms.Panel()
        Me.lbDSHifu_1 = New System.Windows.Forms.Label()
        Me.txbDSHifu_1 = New System.Windows.Forms.TextBox()
        Me.lbDSHifu_2 = New System.Windows.Forms.Label()
        Me.txbDSHifu_2 = New System.Windows.Forms.TextBox()
        Me.lbDSHifu_3 = New System.Windows.Forms.Label()
        Me.txbDSHifu_3 = New System.Windows.Forms.TextBox()
        Me.pnDSWrite = New System.Windows.Forms.Panel()
        Me.lbDSWrite = New System.Windows.Forms.Label()
        Me.txbDSSave = New System.Windows.Forms.TextBox()
        Me.pnDSWriteState = New System.Windows.Forms.Panel()
        Me.lbDSWrite_1 = New System.Windows.Forms.Label()
        Me.txbDSWrite = New System.Windows.Forms.TextBox()
        Me.lbDSWrite_2 = New System.Windows.Forms.Label()
        Me.txbDSWrite_2 = New System.Windows.Forms.TextBox()
        Me.lbDSWrite_3 = New System.Windows.Forms.Label()
        Me.txbDSWrite_3 = New System.Windows.Forms.TextBox()
        Me.gbHFTest = New System.Windows.Forms.GroupBox()
        Me.pnBat = New System.Windows.Forms.Panel()
        Me.lbBat = New System.Windows.Forms.Label()
        Me.txbBat = New System.Windows.Forms.TextBox()
        Me.pnTemp = New System.Windows.Forms.Panel()
        Me.lbTemp = New System.Windows.Forms.Label()
        Me.txbTemp = New System.Windows.Forms.TextBox()
        Me.pnHF = New System.Windows.Forms.Panel()
        Me.lbHF = New System.Windows.Forms.Label()
        Me.txbHFresult = New System.Windows.Forms.TextBox()
        Me.pnHFtest = New System.Windows.Forms.Panel()
        Me.lbHFtest1 = New System.Windows.Forms.Label()
        Me.txbHFtest1 = New System.Windows.Forms.TextBox()
        Me.lbHFtest2 = New System.Windows.Forms.Label()
        Me.txbHFtest2 = New System.Windows.Forms.TextBox()
        Me.lbHFtest3 = New System.Windows.Forms.Label()
        Me.txbHFtest3 = New System.Windows.Forms.TextBox()
        Me.pnTDreg = New System.Windows.Forms.Panel()
        Me.lbTDreg = New System.Windows.Forms.Label()
        Me.txbTDreg = New System.Windows.Forms.TextBox()
        Me.pnDBreg = New System.Windows.Forms.Panel()
        Me.lbDBreg = New System.Windows.Forms.Label()
        Me.txbDBreg = New System.Windows.Forms.TextBox()
        Me.gbRFMCEP = New System.Windows.Forms.GroupBox()
        Me.pnRF = New System.Windows.Forms.Panel()
        Me.lbRFresult = New System.Windows.Forms.Label()
        Me.txbRFresult = New System.Windows.Forms.TextBox()
        Me.pnRFtest = New System.Windows.Forms.Panel()
        Me.lbRFtest1 = New System.Windows.Forms.Label()
        Me.txbRFtest1 = New System.Windows.Forms.TextBox()
        Me.lbRFtest2 = New System.Windows.Forms.Label()
        Me.txbRFtest2 = New System.Windows.Forms.TextBox()
        Me.lbRFtest3 = New System.Windows.Forms.Label()
        Me.txbRFtest3 = New System.Windows.Forms.TextBox()
        Me.pnMC = New System.Windows.Forms.Panel()
        Me.lbMCresult = New System.Windows.Forms.Label()
        Me.txbMCresult = New System.Windows.Forms.TextBox()
        Me.pnEP = New System.Windows.Forms.Panel()
        Me.lbEPresult = New System.Windows.Forms.Label()
        Me.txbEPresult = New System.Windows.Forms.TextBox()
        Me.pnEPtest = New System.Windows.Forms.Panel()
        Me.lbEPtest1 = New System.Windows.Forms.Label()
        Me.txbEPtest1 = New System.Windows.Forms.TextBox()
        Me.lbEPtest2 = New System.Windows.Forms.Label()
        Me.txbEPtest2 = New System.Windows.Forms.TextBox()
        Me.lbEPtest3 = New System.Windows.Forms.Label()
        Me.txbEPtest3 = New System.Windows.Forms.TextBox()
        Me.gbRunCount = New System.Windows.Forms.GroupBox()
        Me.lbDayCount = New System.Windows.Forms.Label()
        Me.txbDayCount = New System.Windows.Forms.TextBox()
        Me.lbOkCount = New System.Windows.Forms.Label()
        Me.txbOkCount = New System.Windows.Forms.TextBox()
        Me.lbNgCount = New System.Windows.Forms.Label()
        Me.txbNgCount = New System.Windows.Forms.TextBox()
        Me.txbCmdWindow = New System.Windows.Forms.TextBox()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.pnOption = New System.Windows.Forms.Panel()
        Me.rdbSort = New System.Windows.Forms.RadioButton()
        Me.rdbRF = New System.Windows.Forms.RadioButton()
        Me.rdbMC = New System.Windows.Forms.RadioButton()
        Me.gbView = New System.Windows.Forms.GroupBox()
        Me.rdbLed = New System.Windows.Forms.RadioButton()
        Me.rdbTestMode = New System.Windows.Forms.RadioButton()
        Me.gbChkPoint = New System.Windows.Forms.GroupBox()
        Me.gbStandard = New System.Windows.Forms.GroupBox()
        Me.lbMAX = New System.Windows.Forms.Label()
        Me.rdbStdMax = New System.Windows.Forms.RadioButton()
        Me.lbALTO = New System.Windows.Forms.Label()
        Me.rdbStdAl = New System.Windows.Forms.RadioButton()
        Me.pnStandard_Max = New System.Windows.Forms.Panel()
        Me.lbFirmVer = New System.Windows.Forms.Label()
        Me.txbFirmVer = New System.Windows.Forms.TextBox()
        Me.lbBatMin = New System.Windows.Forms.Label()
        Me.txbBatMin = New System.Windows.Forms.TextBox()
        Me.lbBatMax = New System.Windows.Forms.Label()
        Me.txbBatMax = New System.Windows.Forms.TextBox()
        Me.lbTpDevMin = New System.Windows.Forms.Label()
        Me.txbTpDevMin = New System.Windows.Forms.TextBox()
        Me.lbTpDevMax = New System.Windows.Forms.Label()
        Me.txbTpDevMax = New System.Windows.Forms.TextBox()
        Me.lbTpCartMin = New System.Windows.Forms.Label()
        Me.txbTpCartMin = New System.Windows.Forms.TextBox()
        Me.lbTpCartMax = New System.Windows.Forms.Label()
        Me.txbTpCartMax = New System.Windows.Forms.TextBox()
        Me.lbHFOutMin = New System.Windows.Forms.Label()
        Me.txbHFOutMin = New System.Windows.Forms.TextBox()
        Me.lbHFOutMax = New System.Windows.Forms.Label()
        Me.txbHFOutMax = New System.Windows.Forms.TextBox()
        Me.lbHFMin = New System.Windows.Forms.Label()
        Me.txbHFMin = New System.Windows.Forms.TextBox()
        Me.lbRFVRmin1 = New System.Windows.Forms.Label()
        Me.txbRFVRmin1 = New System.Windows.Forms.TextBox()
        Me.lbRFVRmax1 = New System.Windows.Forms.Label()
        Me.txbRFVRmax1 = New System.Windows.Forms.TextBox()
        Me.lbRFVRmin2 = New System.Windows.Forms.Label()
        Me.txbRFVRmin2 = New System.Windows.Forms.TextBox()
        Me.lbRFVRmax2 = New System.Windows.Forms.Label()
        Me.txbRFVRmax2 = New System.Windows.Forms.TextBox()
        Me.lbRFVRmin3 = New System.Windows.Forms.Label()
        Me.txbRFVRmin3 = New System.Windows.Forms.TextBox()
        Me.lbRFVRmax3 = New System.Windows.Forms.Label()
        Me.txbRFVRmax3 = New System.Windows.Forms.TextBox()
        Me.lbMCVPmin = New System.Windows.Forms.Label()
        Me.txbMCVPmin = New System.Windows.Forms.TextBox()
        Me.lbMCVPmax = New System.Windows.Forms.Label()
        Me.txbMCVPmax = New System.Windows.Forms.TextBox()
        Me.lbMCDYmin = New System.Windows.Forms.Label()
        Me.txbMCDYmin = New System.Windows.Forms.TextBox()
        Me.lbMCDYmax = New System.Windows.Forms.Label()
        Me.txbMCDYmax = New System.Windows.Forms.TextBox()
        Me.lbMCFrmin = New System.Windows.Forms.Label()
        Me.txbMCFrmin = New System.Windows.Forms.TextBox()
        Me.lbMCFrmax = New System.Windows.Forms.Label()
        Me.txbMCFrmax = New System.Windows.Forms.TextBox()
        Me.lbEPVPmin = New System.Windows.Forms.Label()
        Me.txbEPVPmin = New System.Windows.Forms.TextBox()
        Me.lbEPVPmax = New System.Windows.Forms.Label()
        Me.txbEPVPmax = New System.Windows.Forms.TextBox()
        Me.lbEPDYmin1 = New System.Windows.Forms.Label()
        Me.txbEPDYmin1 = New System.Windows.Forms.TextBox()
        Me.lbEPDYmax1 = New System.Windows.Forms.Label()
        Me.txbEPDYmax1 = New System.Windows.Forms.TextBox()
        Me.lbEPDYmin2 = New System.Windows.Forms.Label()
        Me.txbEPDYmin2 = New System.Windows.Forms.TextBox()
        Me.lbEPDYmax2 = New System.Windows.Forms.Label()
        Me.txbEPDYmax2 = New System.Windows.Forms.TextBox()
        Me.lbEPDYmin3 = New System.Windows.Forms.Label()
        Me.txbEPDYmin3 = New System.Windows.Forms.TextBox()
        Me.lbEPDYmax3 = New System.Windows.Forms.Label()
        Me.txbEPDYmax3 = New System.Windows.Forms.TextBox()
        Me.lbRHueMin = New System.Windows.Forms.Label()
        Me.txbRHueMin = New System.Windows.Forms.TextBox()
        Me.lbRHueMax = New System.Windows.Forms.Label()
        Me.txbRHueMax = New System.Windows.Forms.TextBox()
        Me.lbRSatMin = New System.Windows.Forms.Label()
        Me.txbRSatMin = New System.Windows.Forms.TextBox()
        Me.lbRSatMax = New System.Windows.Forms.Label()
        Me.txbRSatMax = New System.Windows.Forms.TextBox()
        Me.lbRBgtMin = New System.Windows.Forms.Label()
        Me.txbRBgtMin = New System.Windows.Forms.TextBox()
        Me.lbRBgtMax = New System.Windows.Forms.Label()
        Me.txbRBgtMax = New System.Windows.Forms.TextBox()
        Me.lbYHueMin1 = New System.Windows.Forms.Label()
        Me.txbYHueMin1 = New System.Windows.Forms.TextBox()
        Me.lbYHueMax1 = New System.Windows.Forms.Label()
        Me.txbYHueMax1 = New System.Windows.Forms.TextBox()
        Me.lbYSatMin1 = New System.Windows.Forms.Label()
        Me.txbYSatMin1 = New System.Windows.Forms.TextBox()
        Me.lbYSatMax1 = New System.Windows.Forms.Label()
        Me.txbYSatMax1 = New System.Windows.Forms.TextBox()
        Me.lbYBgtMin1 = New System.Windows.Forms.Label()
        Me.txbYBgtMin1 = New System.Windows.Forms.TextBox()
        Me.lbYBgtMax1 = New System.Windows.Forms.Label()
        Me.txbYBgtMax1 = New System.Windows.Forms.TextBox()
        Me.pnStandard_Al = New System.Windows.Forms.Panel()
        Me.gbFirmVer_AL = New System.Windows.Forms.GroupBox()
        Me.pnFirmVer_AL = New System.Windows.Forms.Panel()
        Me.lbFirmVer_AL = New System.Windows.Forms.Label()
        Me.txbFirmVer_AL = New System.Windows.Forms.TextBox()
        Me.gbOpTmp_AL = New System.Windows.Forms.GroupBox()
        Me.gbTmpDev_AL = New System.Windows.Forms.GroupBox()
        Me.pnTpDevMin_AL = New System.Windows.Forms.Panel()
        Me.lbTpDevMin_AL = New System.Windows.Forms.Label()
        Me.txbTpDevMin_AL = New System.Windows.Forms.TextBox()
        Me.pnTpDevMax_AL = New System.Windows.Forms.Panel()
        Me.lbTpDevMax_AL = New System.Windows.Forms.Label()
        Me.txbTpDevMax_AL = New System.Windows.Forms.TextBox()
        Me.gbTmpCart_AL = New System.Windows.Forms.GroupBox()
        Me.pnTpCartMin_AL = New System.Windows.Forms.Panel()
        Me.lbTpCartMin_AL = New System.Windows.Forms.Label()
        Me.txbTpCartMin_AL = New System.Windows.Forms.TextBox()
        Me.pnTpCartMax_AL = New System.Windows.Forms.Panel()
        Me.lbTpCartMax_AL = New System.Windows.Forms.Label()
        Me.txbTpCartMax_AL = New System.Windows.Forms.TextBox()
        Me.gbOpBat_AL = New System.Windows.Forms.GroupBox()
        Me.pnBatMin_AL = New System.Windows.Forms.Panel()
        Me.lbBatMin_AL = New System.Windows.Forms.Label()
        Me.txbBatMin_AL = New System.Windows.Forms.TextBox()
        Me.pnBatMax_AL = New System.Windows.Forms.Panel()
        Me.lbBatMax_AL = New System.Windows.Forms.Label()
        Me.txbBatMax_AL = New System.Windows.Forms.TextBox()
        Me.gbRFsort_AL = New System.Windows.Forms.GroupBox()
        Me.gbRFVrms1_AL = New System.Windows.Forms.GroupBox()
        Me.pnRFVRmin1_AL = New System.Windows.Forms.Panel()
        Me.lbRFVRmin1_AL = New System.Windows.Forms.Label()
        Me.txbRFVRmin1_AL = New System.Windows.Forms.TextBox()
        Me.pnRFVRmax1_AL = New System.Windows.Forms.Panel()
        Me.lbRFVRmax1_AL = New System.Windows.Forms.Label()
        Me.txbRFVRmax1_AL = New System.Windows.Forms.TextBox()
        Me.gbRFVrms2_AL = New System.Windows.Forms.GroupBox()
        Me.pnRFVRmin2_AL = New System.Windows.Forms.Panel()
        Me.lbRFVRmin2_AL = New System.Windows.Forms.Label()
        Me.txbRFVRmin2_AL = New System.Windows.Forms.TextBox()
        Me.pnRFVRmax2_AL = New System.Windows.Forms.Panel()
        Me.lbRFVRmax2_AL = New System.Windows.Forms.Label()
        Me.txbRFVRmax2_AL = New System.Windows.Forms.TextBox()
        Me.gbRFVrms3_AL = New System.Windows.Forms.GroupBox()
        Me.pnRFVRmin3_AL = New System.Windows.Forms.Panel()
        Me.lbRFVRmin3_AL = New System.Windows.Forms.Label()
        Me.txbRFVRmin3_AL = New System.Windows.Forms.TextBox()
        Me.pnRFVRmax3_AL = New System.Windows.Forms.Panel()
        Me.lbRFVRmax3_AL = New System.Windows.Forms.Label()
        Me.txbRFVRmax3_AL = New System.Windows.Forms.TextBox()
        Me.gbEPsort_AL = New System.Windows.Forms.GroupBox()
        Me.gbEPVpp_AL = New System.Windows.Forms.GroupBox()
        Me.pnEPVPmin_AL = New System.Windows.Forms.Panel()
        Me.lbEPVPmin_AL = New System.Windows.Forms.Label()
        Me.txbEPVPmin_AL = New System.Windows.Forms.TextBox()
        Me.pnEPVPmax_AL = New System.Windows.Forms.Panel()
        Me.lbEPVPmax_AL = New System.Windows.Forms.Label()
        Me.txbEPVPmax_AL = New System.Windows.Forms.TextBox()
        Me.gbEPDuty1_AL = New System.Windows.Forms.GroupBox()
        Me.pnEPDYmin1_AL = New System.Windows.Forms.Panel()
        Me.lbEPDYmin1_AL = New System.Windows.Forms.Label()
        Me.txbEPDYmin1_AL = New System.Windows.Forms.TextBox()
        Me.pnEPDYmax1_AL = New System.Windows.Forms.Panel()
        Me.lbEPDYmax1_AL = New System.Windows.Forms.Label()
        Me.txbEPDYmax1_AL = New System.Windows.Forms.TextBox()
        Me.gbEPDuty2_AL = New System.Windows.Forms.GroupBox()
        Me.pnEPDYmin2_AL = New System.Windows.Forms.Panel()
        Me.lbEPDYmin2_AL = New System.Windows.Forms.Label()
        Me.txbEPDYmin2_AL = New System.Windows.Forms.TextBox()
        Me.pnEPDYmax2_AL = New System.Windows.Forms.Panel()
        Me.lbEPDYmax2_AL = New System.Windows.Forms.Label()
        Me.txbEPDYmax2_AL = New System.Windows.Forms.TextBox()
        Me.gbEPDuty3_AL = New System.Windows.Forms.GroupBox()
        Me.pnEPDYmin3_AL = New System.Windows.Forms.Panel()
        Me.lbEPDYmin3_AL = New System.Windows.Forms.Label()
        Me.txbEPDYmin3_AL = New System.Windows.Forms.TextBox()
        Me.pnEPDYmax3_AL = New System.Windows.Forms.Panel()
        Me.lbEPDYmax3_AL = New System.Windows.Forms.Label()
        Me.txbEPDYmax3_AL = New System.Windows.Forms.TextBox()
        Me.gbBodysort = New System.Windows.Forms.GroupBox()
        Me.gbBDVrms1_AL = New System.Windows.Forms.GroupBox()
        Me.pnBDVRmin1_AL = New System.Windows.Forms.Panel()
        Me.lbBDVRmin1_AL = New System.Windows.Forms.Label()
        Me.txbBDVRmin1_AL = New System.Windows.Forms.TextBox()
        Me.pnBDVRmax1_AL = New System.Windows.Forms.Panel()
        Me.lbBDVRmax1_AL = New System.Windows.Forms.Label()
        Me.txbBDVRmax1_AL = New System.Windows.Forms.TextBox()
        Me.gbBDVrms2_AL = New System.Windows.Forms.GroupBox()
        Me.pnBDVRmin2_AL = New System.Windows.Forms.Panel()
        Me.lbBDVRmin2_AL = New System.Windows.Forms.Label()
        Me.txbBDVRmin2_AL = New System.Windows.Forms.TextBox()
        Me.pnBDVRmax2_AL = New System.Windows.Forms.Panel()
        Me.lbBDVRmax2_AL = New System.Windows.Forms.Label()
        Me.txbBDVRmax2_AL = New System.Windows.Forms.TextBox()
        Me.gbBDVrms3_AL = New System.Windows.Forms.GroupBox()
        Me.pnBDVRmin3_AL = New System.Windows.Forms.Panel()
        Me.lbBDVRmin3_AL = New System.Windows.Forms.Label()
        Me.txbBDVRmin3_AL = New System.Windows.Forms.TextBox()
        Me.pnBDVRmax3_AL = New System.Windows.Forms.Panel()
        Me.lbBDVRmax3_AL = New System.Windows.Forms.Label()
        Me.txbBDVRmax3_AL = New System.Windows.Forms.TextBox()
        Me.gbDSStandard = New System.Windows.Forms.GroupBox()
        Me.gbDSfw_st = New System.Windows.Forms.GroupBox()
        Me.pnDSfw_st = New System.Windows.Forms.Panel()
        Me.lbDSfw_st = New System.Windows.Forms.Label()
        Me.txbDSfw_st = New System.Windows.Forms.TextBox()
        Me.gbDSbat_st = New System.Windows.Forms.GroupBox()
        Me.pnDSbat_stMin = New System.Windows.Forms.Panel()
        Me.lbDSbat_stMin = New System.Windows.Forms.Label()
        Me.txbDSbat_stMin = New System.Windows.Forms.TextBox()
        Me.pnDSbat_stMax = New System.Windows.Forms.Panel()
        Me.lbDSbat_stMax = New System.Windows.Forms.Label()
        Me.txbDSbat_stMax = New System.Windows.Forms.TextBox()
        Me.gbDSTmp_st = New System.Windows.Forms.GroupBox()
        Me.gbDSTmpDe_st = New System.Windows.Forms.GroupBox()
        Me.pnDSTmpDe_stMin = New System.Windows.Forms.Panel()
        Me.lbDSTmpDe_stMin = New System.Windows.Forms.Label()
        Me.txbDSTmpDe_stMin = New System.Windows.Forms.TextBox()
        Me.pnDSTmpDe_stMax = New System.Windows.Forms.Panel()
        Me.lbDSTmpDe_stMax = New System.Windows.Forms.Label()
        Me.txbDSTmpDe_stMax = New System.Windows.Forms.TextBox()
        Me.gbDSTmpCa_st = New System.Windows.Forms.GroupBox()
        Me.pnDSTmpCa_stMin = New System.Windows.Forms.Panel()
        Me.lbDSTmpCa_stMin = New System.Windows.Forms.Label()
        Me.txbDSTmpCa_stMin = New System.Windows.Forms.TextBox()
        Me.pnDSTmpCa_stMax = New System.Windows.Forms.Panel()
        Me.lbDSTmpCa_stMax = New System.Windows.Forms.Label()
        Me.txbDSTmpCa_stMax = New System.Windows.Forms.TextBox()
        Me.gbDShf_st = New System.Windows.Forms.GroupBox()
        Me.gbDShfOut_st = New System.Windows.Forms.GroupBox()
        Me.pnDShfOut_stMin = New System.Windows.Forms.Panel()
        Me.lbDShfOut_stMin = New System.Windows.Forms.Label()
        Me.txbDShfOut_stMin = New System.Windows.Forms.TextBox()
        Me.pnDShfOut_stMax = New System.Windows.Forms.Panel()
        Me.lbDShfOut_stMax = New System.Windows.Forms.Label()
        Me.txbDShfOut_stMax = New System.Windows.Forms.TextBox()
        Me.gbDShfDif_st = New System.Windows.Forms.GroupBox()
        Me.pnDShfDif_st = New System.Windows.Forms.Panel()
        Me.lbDShfDif_st1 = New System.Windows.Forms.Label()
        Me.txbDShfDif_st = New System.Windows.Forms.TextBox()
        Me.lbDShfDif_st2 = New System.Windows.Forms.Label()
        Me.gbDSSub = New System.Windows.Forms.GroupBox()
        Me.pnDSSub_Min = New System.Windows.Forms.Panel()
        Me.lbDSSub_Min = New System.Windows.Forms.Label()
        Me.txbDSSub_Min = New System.Windows.Forms.TextBox()
        Me.pnDSSub_Max = New System.Windows.Forms.Panel()
        Me.lbDSSub_Max = New System.Windows.Forms.Label()
        Me.txbDSSub_Max = New System.Windows.Forms.TextBox()
        Me.gbDSDelay = New System.Windows.Forms.GroupBox()
        Me.pnDSDelay = New System.Windows.Forms.Panel()
        Me.lbDSDelay = New System.Windows.Forms.Label()
        Me.txbDSDelay = New System.Windows.Forms.TextBox()
        Me.gbScopeOption = New System.Windows.Forms.GroupBox()
        Me.lbScTimeout = New System.Windows.Forms.Label()
        Me.nudScTimeout = New System.Windows.Forms.NumericUpDown()
        Me.gbRFOption = New System.Windows.Forms.GroupBox()
        Me.lbRFTrig = New System.Windows.Forms.Label()
        Me.pnRFTrig = New System.Windows.Forms.Panel()
        Me.rdbRFTrAuto = New System.Windows.Forms.RadioButton()
        Me.rdbRFtrNormal = New System.Windows.Forms.RadioButton()
        Me.lbRFtime = New System.Windows.Forms.Label()
        Me.txbRFtime = New System.Windows.Forms.TextBox()
        Me.lbRFUnit = New System.Windows.Forms.Label()
        Me.pnRFUnit = New System.Windows.Forms.Panel()
        Me.rdbRFUnitV = New System.Windows.Forms.RadioButton()
        Me.rdbRFUnitA = New System.Windows.Forms.RadioButton()
        Me.lbRFScale = New System.Windows.Forms.Label()
        Me.nudRFScale = New System.Windows.Forms.NumericUpDown()
        Me.lbRFDelay = New System.Windows.Forms.Label()
        Me.txbRFDelay = New System.Windows.Forms.TextBox()
        Me.lbRFRun = New System.Windows.Forms.Label()
        Me.nudRFRun = New System.Windows.Forms.NumericUpDown()
        Me.lbRFCh = New System.Windows.Forms.Label()
        Me.nudRFCh = New System.Windows.Forms.NumericUpDown()
        Me.lbRFTrgLv = New System.Windows.Forms.Label()
        Me.nudRFTrgLv = New System.Windows.Forms.NumericUpDown()
        Me.gbRFWidth = New System.Windows.Forms.GroupBox()
        Me.gbRFWdtime = New System.Windows.Forms.GroupBox()
        Me.pnRFWdtime = New System.Windows.Forms.Panel()
        Me.lbRFWdtime = New System.Windows.Forms.Label()
        Me.txbRFWdtime = New System.Windows.Forms.TextBox()
        Me.gbRFWdDelay = New System.Windows.Forms.GroupBox()
        Me.pnRFWdDelay = New System.Windows.Forms.Panel()
        Me.lbRFWdDelay = New System.Windows.Forms.Label()
        Me.txbRFWdDelay = New System.Windows.Forms.TextBox()
        Me.gbRFWdTrgLv = New System.Windows.Forms.GroupBox()
        Me.pnRFWdTrgLv = New System.Windows.Forms.Panel()
        Me.lbRFWdTrgLv = New System.Windows.Forms.Label()
        Me.nudRFWdTrgLv = New System.Windows.Forms.NumericUpDown()
        Me.gbRFWdRun = New System.Windows.Forms.GroupBox()
        Me.pnRFWdRun = New System.Windows.Forms.Panel()
        Me.lbRFWdRun = New System.Windows.Forms.Label()
        Me.nudRFWdRun = New System.Windows.Forms.NumericUpDown()
        Me.gbMCoption = New System.Windows.Forms.GroupBox()
        Me.lbMCTrig = New System.Windows.Forms.Label()
        Me.pnMCTrig = New System.Windows.Forms.Panel()
        Me.rdbMCTrAuto = New System.Windows.Forms.RadioButton()
        Me.rdbMCtrNormal = New System.Windows.Forms.RadioButton()
        Me.lbMCFVtime = New System.Windows.Forms.Label()
        Me.txbMCFVtime = New System.Windows.Forms.TextBox()
        Me.lbMCUnit = New System.Windows.Forms.Label()
        Me.pnMCUnit = New System.Windows.Forms.Panel()
        Me.rdbMCUnitV = New System.Windows.Forms.RadioButton()
        Me.rdbMCUnitA = New System.Windows.Forms.RadioButton()
        Me.lbMCScale = New System.Windows.Forms.Label()
        Me.nudMCScale = New System.Windows.Forms.NumericUpDown()
        Me.lbMCFVDelay = New System.Windows.Forms.Label()
        Me.txbMCFVDelay = New System.Windows.Forms.TextBox()
        Me.lbMCFVRun = New System.Windows.Forms.Label()
        Me.nudMCFVRun = New System.Windows.Forms.NumericUpDown()
        Me.lbMCCh = New System.Windows.Forms.Label()
        Me.nudMCCh = New System.Windows.Forms.NumericUpDown()
        Me.lbMCFVTrgLv = New System.Windows.Forms.Label()
        Me.nudMCFVTrgLv = New System.Windows.Forms.NumericUpDown()
        Me.lbMCWdtime = New System.Windows.Forms.Label()
        Me.txbMCWdtime = New System.Windows.Forms.TextBox()
        Me.lbMCWdDelay = New System.Windows.Forms.Label()
        Me.txbMCWdDelay = New System.Windows.Forms.TextBox()
        Me.lbMCWdTrgLv = New System.Windows.Forms.Label()
        Me.nudMCWdTrgLv = New System.Windows.Forms.NumericUpDown()
        Me.lbMCWdRun = New System.Windows.Forms.Label()
        Me.nudMCWdRun = New System.Windows.Forms.NumericUpDown()
        Me.lbEPTrig = New System.Windows.Forms.Label()
        Me.pnEPTrig = New System.Windows.Forms.Panel()
        Me.rdbEPTrAuto = New System.Windows.Forms.RadioButton()
        Me.rdbEPtrNormal = New System.Windows.Forms.RadioButton()
        Me.lbEPFVtime = New System.Windows.Forms.Label()
        Me.txbEPFVtime = New System.Windows.Forms.TextBox()
        Me.lbEPUnit = New System.Windows.Forms.Label()
        Me.pnEPUnit = New System.Windows.Forms.Panel()
        Me.rdbEPUnitV = New System.Windows.Forms.RadioButton()
        Me.rdbEPUnitA = New System.Windows.Forms.RadioButton()
        Me.lbEPScale = New System.Windows.Forms.Label()
        Me.nudEPScale = New System.Windows.Forms.NumericUpDown()
        Me.lbEPFVDelay = New System.Windows.Forms.Label()
        Me.txbEPFVDelay = New System.Windows.Forms.TextBox()
        Me.lbEPFVRun = New System.Windows.Forms.Label()
        Me.nudEPFVRun = New System.Windows.Forms.NumericUpDown()
        Me.lbEPFreq1 = New System.Windows.Forms.Label()
        Me.txbEPFreq1 = New System.Windows.Forms.TextBox()
        Me.lbEPFreq2 = New System.Windows.Forms.Label()
        Me.txbEPFreq2 = New System.Windows.Forms.TextBox()
        Me.lbEPFreq3 = New System.Windows.Forms.Label()
        Me.txbEPFreq3 = New System.Windows.Forms.TextBox()
        Me.lbEPCh = New System.Windows.Forms.Label()
        Me.nudEPCh = New System.Windows.Forms.NumericUpDown()
        Me.lbEPFVTrgLv = New System.Windows.Forms.Label()
        Me.nudEPFVTrgLv = New System.Windows.Forms.NumericUpDown()
        Me.gbEPRe = New System.Windows.Forms.GroupBox()
        Me.pnEPRe = New System.Windows.Forms.Panel()
        Me.lbEPRe = New System.Windows.Forms.Label()
        Me.nudEPRe = New System.Windows.Forms.NumericUpDown()
        Me.gbETC = New System.Windows.Forms.GroupBox()
        Me.lbJgTimeout = New System.Windows.Forms.Label()
        Me.txbJgTimeout = New System.Windows.Forms.TextBox()
        Me.lbJgDelay = New System.Windows.Forms.Label()
        Me.txbJgDelay = New System.Windows.Forms.TextBox()
        Me.lbDTTimeout = New System.Windows.Forms.Label()
        Me.txbDTTimeout = New System.Windows.Forms.TextBox()
        Me.lbStepDelay = New System.Windows.Forms.Label()
        Me.nudStepDelay = New System.Windows.Forms.NumericUpDown()
        Me.lbSaveCk = New System.Windows.Forms.Label()
        Me.nudSaveCk = New System.Windows.Forms.NumericUpDown()
        Me.gbOnRe = New System.Windows.Forms.GroupBox()
        Me.pnOnRe = New System.Windows.Forms.Panel()
        Me.lbOnRe = New System.Windows.Forms.Label()
        Me.nudOnRe = New System.Windows.Forms.NumericUpDown()
        Me.gbJigNum = New System.Windows.Forms.GroupBox()
        Me.nudJigNum = New System.Windows.Forms.NumericUpDown()
        Me.ckbPostgre = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.gbLedOp = New System.Windows.Forms.GroupBox()
        Me.lbWebCam = New System.Windows.Forms.Label()
        Me.cbbWebCam = New System.Windows.Forms.ComboBox()
        Me.btnWebCam = New System.Windows.Forms.Button()
        Me.lbOLEDCam = New System.Windows.Forms.Label()
        Me.cbbOLEDCam = New System.Windows.Forms.ComboBox()
        Me.btnOLEDCam = New System.Windows.Forms.Button()
        Me.lbCamDelay = New System.Windows.Forms.Label()
        Me.txbCamDelay = New System.Windows.Forms.TextBox()
        Me.lbRedCdn_X1 = New System.Windows.Forms.Label()
        Me.txbRedCdn_X1 = New System.Windows.Forms.TextBox()
        Me.lbRedCdn_Y1 = New System.Windows.Forms.Label()
        Me.txbRedCdn_Y1 = New System.Windows.Forms.TextBox()
        Me.lbRedCdn_X2 = New System.Windows.Forms.Label()
        Me.txbRedCdn_X2 = New System.Windows.Forms.TextBox()
        Me.lbRedCdn_Y2 = New System.Windows.Forms.Label()
        Me.txbRedCdn_Y2 = New System.Windows.Forms.TextBox()
        Me.lbYelCdn_X1 = New System.Windows.Forms.Label()
        Me.txbYelCdn_X1 = New System.Windows.Forms.TextBox()
        Me.lbYelCdn_Y1 = New System.Windows.Forms.Label()
        Me.txbYelCdn_Y1 = New System.Windows.Forms.TextBox()
        Me.lbYelCdn_X2 = New System.Windows.Forms.Label()
        Me.txbYelCdn_X2 = New System.Windows.Forms.TextBox()
        Me.lbYelCdn_Y2 = New System.Windows.Forms.Label()
        Me.txbYelCdn_Y2 = New System.Windows.Forms.TextBox()
        Me.lbYelX1 = New System.Windows.Forms.Label()
        Me.txbYelX1 = New System.Windows.Forms.TextBox()
        Me.lbYelY1 = New System.Windows.Forms.Label()
        Me.txbYelY1 = New System.Windows.Forms.TextBox()
        Me.lbYelX2 = New System.Windows.Forms.Label()
        Me.txbYelX2 = New System.Windows.Forms.TextBox()
        Me.lbYelY2 = New System.Windows.Forms.Label()
        Me.txbYelY2 = New System.Windows.Forms.TextBox()
        Me.lbAround = New System.Windows.Forms.Label()
        Me.txbAround = New System.Windows.Forms.TextBox()
        Me.lbInc = New System.Windows.Forms.Label()
        Me.txbInc = New System.Windows.Forms.TextBox()
        Me.gbLedSave = New System.Windows.Forms.GroupBox()
        Me.rdbimgSave = New System.Windows.Forms.RadioButton()
        Me.rdbMatCovert = New System.Windows.Forms.RadioButton()
        Me.gbLedStart = New System.Windows.Forms.GroupBox()
        Me.pnLEDStart = New System.Windows.Forms.Panel()
        Me.lbLEDStart = New System.Windows.Forms.Label()
        Me.nudLEDStart = New System.Windows.Forms.NumericUpDown()
        Me.gbLedRe = New System.Windows.Forms.GroupBox()
        Me.pnLedRe = New System.Windows.Forms.Panel()
        Me.lbLedRe = New System.Windows.Forms.Label()
        Me.nudLedRe = New System.Windows.Forms.NumericUpDown()
        Me.gbSpecOption = New System.Windows.Forms.GroupBox()
        Me.lbSpTimeout = New System.Windows.Forms.Label()
        Me.nudSpTimeout = New System.Windows.Forms.NumericUpDown()
        Me.lbSpan = New System.Windows.Forms.Label()
        Me.txbSpan = New System.Windows.Forms.TextBox()
        Me.lbRBW = New System.Windows.Forms.Label()
        Me.txbRBW = New System.Windows.Forms.TextBox()
        Me.ckbScopeZ = New System.Windows.Forms.CheckBox()
        Me.lbFrStep1 = New System.Windows.Forms.Label()
        Me.txbFrStep1 = New System.Windows.Forms.TextBox()
        Me.lbFrStep2 = New System.Windows.Forms.Label()
        Me.txbFrStep2 = New System.Windows.Forms.TextBox()
        Me.lbFrStep3 = New System.Windows.Forms.Label()
        Me.txbFrStep3 = New System.Windows.Forms.TextBox()
        Me.lbHFRun = New System.Windows.Forms.Label()
        Me.nudHFRun = New System.Windows.Forms.NumericUpDown()
        Me.lbHFCount = New System.Windows.Forms.Label()
        Me.nudHFCount = New System.Windows.Forms.NumericUpDown()
        Me.lbHFwait = New System.Windows.Forms.Label()
        Me.nudHFwait = New System.Windows.Forms.NumericUpDown()
        Me.lbHFStDelay = New System.Windows.Forms.Label()
        Me.txbHFStDelay = New System.Windows.Forms.TextBox()
        Me.lbHFReCnt = New System.Windows.Forms.Label()
        Me.txbHFReCnt = New System.Windows.Forms.TextBox()
        Me.lbHFeffect = New System.Windows.Forms.Label()
        Me.txbHFeffect = New System.Windows.Forms.TextBox()
        Me.lbHFReCkCnt = New System.Windows.Forms.Label()
        Me.txbHFReCkCnt = New System.Windows.Forms.TextBox()
        Me.lbHFLowShot = New System.Windows.Forms.Label()
        Me.txbHFLowShot = New System.Windows.Forms.TextBox()
        Me.gbRefLev = New System.Windows.Forms.GroupBox()
        Me.pnRefLev = New System.Windows.Forms.Panel()
        Me.lbRefLev = New System.Windows.Forms.Label()
        Me.txbHFRefLev = New System.Windows.Forms.TextBox()
        Me.dgvID = New System.Windows.Forms.DataGridView()
        Me.lbRgScName = New System.Windows.Forms.Label()
        Me.txbRgScName = New System.Windows.Forms.TextBox()
        Me.lbRgScID = New System.Windows.Forms.Label()
        Me.txbRgScID = New System.Windows.Forms.TextBox()
        Me.lbRgScType = New System.Windows.Forms.Label()
        Me.cbbRgScType = New System.Windows.Forms.ComboBox()
        Me.btnScRg = New System.Windows.Forms.Button()
        Me.btnScDel = New System.Windows.Forms.Button()
        Me.lbScopeID = New System.Windows.Forms.Label()
        Me.cbbScopeID = New System.Windows.Forms.ComboBox()
        Me.txbScopeID = New System.Windows.Forms.TextBox()
        Me.lbSpecID = New System.Windows.Forms.Label()
        Me.cbbSpecID = New System.Windows.Forms.ComboBox()
        Me.txbSpecID = New System.Windows.Forms.TextBox()
        Me.lbSerial = New System.Windows.Forms.Label()
        Me.cbbSerial = New System.Windows.Forms.ComboBox()
        Me.btnSerial = New System.Windows.Forms.Button()
        Me.lbJgBaudRate = New System.Windows.Forms.Label()
        Me.cbbJgBaudRate = New System.Windows.Forms.ComboBox()
        Me.chkAdmin = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnOpExit = New System.Windows.Forms.Button()
        Me.clmName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JigSerial = New System.IO.Ports.SerialPort(Me.components)
        Me.BarTimer = New System.Windows.Forms.Timer(Me.components)
        Me.pnMain.SuspendLayout()
        Me.gpbConfig.SuspendLayout()
        Me.gbOldMode.SuspendLayout()
        Me.gbMode.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnTDSN.SuspendLayout()
        Me.pnDate.SuspendLayout()
        Me.pnFreq.SuspendLayout()
        Me.pnGrade.SuspendLayout()
        Me.pnVer.SuspendLayout()
        Me.pnVolt.SuspendLayout()
        Me.pnDevTmp.SuspendLayout()
        Me.pnCartTmp.SuspendLayout()
        Me.pnCPUTemp.SuspendLayout()
        Me.gbStep.SuspendLayout()
        Me.pnStep1.SuspendLayout()
        Me.pnStep2.SuspendLayout()
        Me.pnStep3.SuspendLayout()
        Me.pnStep4.SuspendLayout()
        Me.pnStep5.SuspendLayout()
        Me.pnStep6.SuspendLayout()
        Me.pnStep7.SuspendLayout()
        Me.pnStep8.SuspendLayout()
        Me.pnStep9.SuspendLayout()
        Me.pnStep10.SuspendLayout()
        Me.gbIQC.SuspendLayout()
        Me.pnIQCHF.SuspendLayout()
        Me.pnIQCRun1.SuspendLayout()
        Me.pnIQCRF.SuspendLayout()
        Me.pnIQCRun2.SuspendLayout()
        Me.pnIQCEP.SuspendLayout()
        Me.pnIQCRun3.SuspendLayout()
        Me.gbAltoIQC.SuspendLayout()
        Me.pnAlIQCRF.SuspendLayout()
        Me.pnAlIQCRF_state.SuspendLayout()
        Me.pnAlIQCEP.SuspendLayout()
        Me.pnAlIQCEP_state.SuspendLayout()
        Me.pnAlIQCBody.SuspendLayout()
        Me.pnAlIQCBody_state.SuspendLayout()
        Me.gbDSForm.SuspendLayout()
        Me.pnDSBasic.SuspendLayout()
        Me.pnDSBasicState.SuspendLayout()
        Me.pnDSHifu.SuspendLayout()
        Me.pnDSHifuState.SuspendLayout()
        Me.pnDSWrite.SuspendLayout()
        Me.pnDSWriteState.SuspendLayout()
        Me.gbHFTest.SuspendLayout()
        Me.pnBat.SuspendLayout()
        Me.pnTemp.SuspendLayout()
        Me.pnHF.SuspendLayout()
        Me.pnHFtest.SuspendLayout()
        Me.pnTDreg.SuspendLayout()
        Me.pnDBreg.SuspendLayout()
        Me.gbRFMCEP.SuspendLayout()
        Me.pnRF.SuspendLayout()
        Me.pnRFtest.SuspendLayout()
        Me.pnMC.SuspendLayout()
        Me.pnEP.SuspendLayout()
        Me.pnEPtest.SuspendLayout()
        Me.gbRunCount.SuspendLayout()
        Me.pnOption.SuspendLayout()
        Me.gbView.SuspendLayout()
        Me.gbChkPoint.SuspendLayout()
        Me.gbStandard.SuspendLayout()
        Me.pnStandard_Max.SuspendLayout()
        Me.pnStandard_Al.SuspendLayout()
        Me.gbFirmVer_AL.SuspendLayout()
        Me.pnFirmVer_AL.SuspendLayout()
        Me.gbOpTmp_AL.SuspendLayout()
        Me.gbTmpDev_AL.SuspendLayout()
        Me.pnTpDevMin_AL.SuspendLayout()
        Me.pnTpDevMax_AL.SuspendLayout()
        Me.gbTmpCart_AL.SuspendLayout()
        Me.pnTpCartMin_AL.SuspendLayout()
        Me.pnTpCartMax_AL.SuspendLayout()
        Me.gbOpBat_AL.SuspendLayout()
        Me.pnBatMin_AL.SuspendLayout()
        Me.pnBatMax_AL.SuspendLayout()
        Me.gbRFsort_AL.SuspendLayout()
        Me.gbRFVrms1_AL.SuspendLayout()
        Me.pnRFVRmin1_AL.SuspendLayout()
        Me.pnRFVRmax1_AL.SuspendLayout()
        Me.gbRFVrms2_AL.SuspendLayout()
        Me.pnRFVRmin2_AL.SuspendLayout()
        Me.pnRFVRmax2_AL.SuspendLayout()
        Me.gbRFVrms3_AL.SuspendLayout()
        Me.pnRFVRmin3_AL.SuspendLayout()
        Me.pnRFVRmax3_AL.SuspendLayout()
        Me.gbEPsort_AL.SuspendLayout()
        Me.gbEPVpp_AL.SuspendLayout()
        Me.pnEPVPmin_AL.SuspendLayout()
        Me.pnEPVPmax_AL.SuspendLayout()
        Me.gbEPDuty1_AL.SuspendLayout()
        Me.pnEPDYmin1_AL.SuspendLayout()
        Me.pnEPDYmax1_AL.SuspendLayout()
        Me.gbEPDuty2_AL.SuspendLayout()
        Me.pnEPDYmin2_AL.SuspendLayout()
        Me.pnEPDYmax2_AL.SuspendLayout()
        Me.gbEPDuty3_AL.SuspendLayout()
        Me.pnEPDYmin3_AL.SuspendLayout()
        Me.pnEPDYmax3_AL.SuspendLayout()
        Me.gbBodysort.SuspendLayout()
        Me.gbBDVrms1_AL.SuspendLayout()
        Me.pnBDVRmin1_AL.SuspendLayout()
        Me.pnBDVRmax1_AL.SuspendLayout()
        Me.gbBDVrms2_AL.SuspendLayout()
        Me.pnBDVRmin2_AL.SuspendLayout()
        Me.pnBDVRmax2_AL.SuspendLayout()
        Me.gbBDVrms3_AL.SuspendLayout()
        Me.pnBDVRmin3_AL.SuspendLayout()
        Me.pnBDVRmax3_AL.SuspendLayout()
        Me.gbDSStandard.SuspendLayout()
        Me.gbDSfw_st.SuspendLayout()
        Me.pnDSfw_st.SuspendLayout()
        Me.gbDSbat_st.SuspendLayout()
        Me.pnDSbat_stMin.SuspendLayout()
        Me.pnDSbat_stMax.SuspendLayout()
        Me.gbDSTmp_st.SuspendLayout()
        Me.gbDSTmpDe_st.SuspendLayout()
        Me.pnDSTmpDe_stMin.SuspendLayout()
        Me.pnDSTmpDe_stMax.SuspendLayout()
        Me.gbDSTmpCa_st.SuspendLayout()
        Me.pnDSTmpCa_stMin.SuspendLayout()
        Me.pnDSTmpCa_stMax.SuspendLayout()
        Me.gbDShf_st.SuspendLayout()
        Me.gbDShfOut_st.SuspendLayout()
        Me.pnDShfOut_stMin.SuspendLayout()
        Me.pnDShfOut_stMax.SuspendLayout()
        Me.gbDShfDif_st.SuspendLayout()
        Me.pnDShfDif_st.SuspendLayout()
        Me.gbDSSub.SuspendLayout()
        Me.pnDSSub_Min.SuspendLayout()
        Me.pnDSSub_Max.SuspendLayout()
        Me.gbDSDelay.SuspendLayout()
        Me.pnDSDelay.SuspendLayout()
        Me.gbScopeOption.SuspendLayout()
        CType(Me.nudScTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRFOption.SuspendLayout()
        Me.pnRFTrig.SuspendLayout()
        Me.pnRFUnit.SuspendLayout()
        CType(Me.nudRFScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFCh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRFTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRFWidth.SuspendLayout()
        Me.gbRFWdtime.SuspendLayout()
        Me.pnRFWdtime.SuspendLayout()
        Me.gbRFWdDelay.SuspendLayout()
        Me.pnRFWdDelay.SuspendLayout()
        Me.gbRFWdTrgLv.SuspendLayout()
        Me.pnRFWdTrgLv.SuspendLayout()
        CType(Me.nudRFWdTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRFWdRun.SuspendLayout()
        Me.pnRFWdRun.SuspendLayout()
        CType(Me.nudRFWdRun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMCoption.SuspendLayout()
        Me.pnMCTrig.SuspendLayout()
        Me.pnMCUnit.SuspendLayout()
        CType(Me.nudMCScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCFVRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCCh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCFVTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCWdTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMCWdRun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnEPTrig.SuspendLayout()
        Me.pnEPUnit.SuspendLayout()
        CType(Me.nudEPScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPFVRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPCh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEPFVTrgLv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEPRe.SuspendLayout()
        Me.pnEPRe.SuspendLayout()
        CType(Me.nudEPRe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbETC.SuspendLayout()
        CType(Me.nudStepDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSaveCk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOnRe.SuspendLayout()
        Me.pnOnRe.SuspendLayout()
        CType(Me.nudOnRe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbJigNum.SuspendLayout()
        CType(Me.nudJigNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbLedOp.SuspendLayout()
        Me.gbLedSave.SuspendLayout()
        Me.gbLedStart.SuspendLayout()
        Me.pnLEDStart.SuspendLayout()
        CType(Me.nudLEDStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbLedRe.SuspendLayout()
        Me.pnLedRe.SuspendLayout()
        CType(Me.nudLedRe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSpecOption.SuspendLayout()
        CType(Me.nudSpTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHFRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHFCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHFwait, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRefLev.SuspendLayout()
        Me.pnRefLev.SuspendLayout()
        CType(Me.dgvID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnMain
        '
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
        Me.pnMain.Location = New System.Drawing.Point(0, 0)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New System.Drawing.Size(1920, 1080)
        Me.pnMain.TabIndex = 0
        '
        'gpbConfig
        '
        Me.gpbConfig.Controls.Add(Me.ckbModeV2)
        Me.gpbConfig.Location = New System.Drawing.Point(5, 5)
        Me.gpbConfig.Name = "gpbConfig"
        Me.gpbConfig.Size = New System.Drawing.Size(285, 85)
        Me.gpbConfig.TabIndex = 1
        Me.gpbConfig.Text = "설정"
        '
        'ckbModeV2
        '
        Me.ckbModeV2.Location = New System.Drawing.Point(10, 30)
        Me.ckbModeV2.Name = "ckbModeV2"
        Me.ckbModeV2.AutoSize = True
        Me.ckbModeV2.Size = New System.Drawing.Size(156, 24)
        Me.ckbModeV2.TabIndex = 2
        Me.ckbModeV2.Text = "HF 온도 1채널(V2)"
        Me.ckbModeV2.UseVisualStyleBackColor = True
        '
        'gbOldMode
        '
        Me.gbOldMode.Controls.Add(Me.gbMode)
        Me.gbOldMode.Location = New System.Drawing.Point(295, 5)
        Me.gbOldMode.Name = "gbOldMode"
        Me.gbOldMode.Size = New System.Drawing.Size(1090, 85)
        Me.gbOldMode.TabIndex = 3
        Me.gbOldMode.Text = "모델 / 검증 단계"
        '
        'gbMode
        '
        Me.gbMode.Controls.Add(Me.Label7)
        Me.gbMode.Controls.Add(Me.comboBoxModel)
        Me.gbMode.Controls.Add(Me.Label6)
        Me.gbMode.Controls.Add(Me.comboBoxVerificationStep)
        Me.gbMode.Controls.Add(Me.Label8)
        Me.gbMode.Controls.Add(Me.Panel1)
        Me.gbMode.Controls.Add(Me.Panel2)
        Me.gbMode.Location = New System.Drawing.Point(6, 12)
        Me.gbMode.Name = "gbMode"
        Me.gbMode.Size = New System.Drawing.Size(1078, 68)
        Me.gbMode.TabIndex = 4
        Me.gbMode.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Size = New System.Drawing.Size(38, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "모델"
        '
        'comboBoxModel
        '
        Me.comboBoxModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxModel.Location = New System.Drawing.Point(52, 22)
        Me.comboBoxModel.Name = "comboBoxModel"
        Me.comboBoxModel.Size = New System.Drawing.Size(190, 25)
        Me.comboBoxModel.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(248, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Size = New System.Drawing.Size(74, 20)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "검증 단계"
        '
        'comboBoxVerificationStep
        '
        Me.comboBoxVerificationStep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxVerificationStep.Location = New System.Drawing.Point(328, 22)
        Me.comboBoxVerificationStep.Name = "comboBoxVerificationStep"
        Me.comboBoxVerificationStep.Size = New System.Drawing.Size(220, 25)
        Me.comboBoxVerificationStep.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(554, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Size = New System.Drawing.Size(38, 20)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "사용"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.checkBoxHfUse)
        Me.Panel1.Controls.Add(Me.checkBoxRfUse)
        Me.Panel1.Controls.Add(Me.checkBoxEpUse)
        Me.Panel1.Controls.Add(Me.checkBoxMcUse)
        Me.Panel1.Location = New System.Drawing.Point(598, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(194, 30)
        Me.Panel1.TabIndex = 10
        '
        'checkBoxHfUse
        '
        Me.checkBoxHfUse.Location = New System.Drawing.Point(3, 3)
        Me.checkBoxHfUse.AutoCheck = False
        Me.checkBoxHfUse.Name = "checkBoxHfUse"
        Me.checkBoxHfUse.AutoSize = True
        Me.checkBoxHfUse.Size = New System.Drawing.Size(44, 24)
        Me.checkBoxHfUse.TabIndex = 11
        Me.checkBoxHfUse.Text = "HF"
        Me.checkBoxHfUse.UseVisualStyleBackColor = True
        '
        'checkBoxRfUse
        '
        Me.checkBoxRfUse.Location = New System.Drawing.Point(51, 3)
        Me.checkBoxRfUse.AutoCheck = False
        Me.checkBoxRfUse.Name = "checkBoxRfUse"
        Me.checkBoxRfUse.AutoSize = True
        Me.checkBoxRfUse.Size = New System.Drawing.Size(44, 24)
        Me.checkBoxRfUse.TabIndex = 12
        Me.checkBoxRfUse.Text = "RF"
        Me.checkBoxRfUse.UseVisualStyleBackColor = True
        '
        'checkBoxEpUse
        '
        Me.checkBoxEpUse.Location = New System.Drawing.Point(99, 3)
        Me.checkBoxEpUse.AutoCheck = False
        Me.checkBoxEpUse.Name = "checkBoxEpUse"
        Me.checkBoxEpUse.AutoSize = True
        Me.checkBoxEpUse.Size = New System.Drawing.Size(44, 24)
        Me.checkBoxEpUse.TabIndex = 13
        Me.checkBoxEpUse.Text = "EP"
        Me.checkBoxEpUse.UseVisualStyleBackColor = True
        '
        'checkBoxMcUse
        '
        Me.checkBoxMcUse.Location = New System.Drawing.Point(147, 3)
        Me.checkBoxMcUse.AutoCheck = False
        Me.checkBoxMcUse.Name = "checkBoxMcUse"
        Me.checkBoxMcUse.AutoSize = True
        Me.checkBoxMcUse.Size = New System.Drawing.Size(44, 24)
        Me.checkBoxMcUse.TabIndex = 14
        Me.checkBoxMcUse.Text = "MC"
        Me.checkBoxMcUse.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txbTDSNHead)
        Me.Panel2.Location = New System.Drawing.Point(798, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(212, 31)
        Me.Panel2.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Size = New System.Drawing.Size(82, 20)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "TDSN Head"
        '
        'txbTDSNHead
        '
        Me.txbTDSNHead.Location = New System.Drawing.Point(89, 3)
        Me.txbTDSNHead.Name = "txbTDSNHead"
        Me.txbTDSNHead.Size = New System.Drawing.Size(120, 25)
        Me.txbTDSNHead.TabIndex = 17
        '
        'btnReStart
        '
        Me.btnReStart.Location = New System.Drawing.Point(1395, 5)
        Me.btnReStart.Name = "btnReStart"
        Me.btnReStart.Size = New System.Drawing.Size(170, 85)
        Me.btnReStart.TabIndex = 18
        Me.btnReStart.Text = "재시작"
        Me.btnReStart.UseVisualStyleBackColor = True
        '
        'btnSetup
        '
        Me.btnSetup.Location = New System.Drawing.Point(1570, 5)
        Me.btnSetup.Name = "btnSetup"
        Me.btnSetup.Size = New System.Drawing.Size(170, 85)
        Me.btnSetup.TabIndex = 19
        Me.btnSetup.Text = "설정"
        Me.btnSetup.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Location = New System.Drawing.Point(1745, 5)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(170, 85)
        Me.btnEnd.TabIndex = 20
        Me.btnEnd.Text = "종료"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'Panel3
        '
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
        Me.Panel3.Location = New System.Drawing.Point(5, 95)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1910, 140)
        Me.Panel3.TabIndex = 21
        '
        'lbBarcode
        '
        Me.lbBarcode.Font = New System.Drawing.Font("Gulim", 20!, System.Drawing.FontStyle.Bold)
        Me.lbBarcode.Location = New System.Drawing.Point(18, 28)
        Me.lbBarcode.Name = "lbBarcode"
        Me.lbBarcode.AutoSize = True
        Me.lbBarcode.Size = New System.Drawing.Size(52, 20)
        Me.lbBarcode.TabIndex = 22
        Me.lbBarcode.Text = "바코드"
        '
        'txbBarcode
        '
        Me.txbBarcode.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbBarcode.Location = New System.Drawing.Point(277, 25)
        Me.txbBarcode.Name = "txbBarcode"
        Me.txbBarcode.Size = New System.Drawing.Size(810, 102)
        Me.txbBarcode.TabIndex = 23
        '
        'chbUseBarcode
        '
        Me.chbUseBarcode.Location = New System.Drawing.Point(18, 70)
        Me.chbUseBarcode.Name = "chbUseBarcode"
        Me.chbUseBarcode.AutoSize = True
        Me.chbUseBarcode.Size = New System.Drawing.Size(106, 24)
        Me.chbUseBarcode.TabIndex = 24
        Me.chbUseBarcode.Text = "바코드 사용"
        Me.chbUseBarcode.UseVisualStyleBackColor = True
        '
        'chbAutoMeasure
        '
        Me.chbAutoMeasure.Location = New System.Drawing.Point(18, 100)
        Me.chbAutoMeasure.Name = "chbAutoMeasure"
        Me.chbAutoMeasure.AutoSize = True
        Me.chbAutoMeasure.Size = New System.Drawing.Size(92, 24)
        Me.chbAutoMeasure.TabIndex = 25
        Me.chbAutoMeasure.Text = "자동 측정"
        Me.chbAutoMeasure.UseVisualStyleBackColor = True
        '
        'pnTDSN
        '
        Me.pnTDSN.Controls.Add(Me.txbTDSN)
        Me.pnTDSN.Location = New System.Drawing.Point(1110, 15)
        Me.pnTDSN.Name = "pnTDSN"
        Me.pnTDSN.Size = New System.Drawing.Size(246, 31)
        Me.pnTDSN.TabIndex = 26
        '
        'txbTDSN
        '
        Me.txbTDSN.Location = New System.Drawing.Point(3, 3)
        Me.txbTDSN.ReadOnly = True
        Me.txbTDSN.Name = "txbTDSN"
        Me.txbTDSN.Size = New System.Drawing.Size(240, 25)
        Me.txbTDSN.TabIndex = 27
        '
        'pnDate
        '
        Me.pnDate.Controls.Add(Me.txbDate)
        Me.pnDate.Location = New System.Drawing.Point(1110, 55)
        Me.pnDate.Name = "pnDate"
        Me.pnDate.Size = New System.Drawing.Size(246, 31)
        Me.pnDate.TabIndex = 28
        '
        'txbDate
        '
        Me.txbDate.Location = New System.Drawing.Point(3, 3)
        Me.txbDate.ReadOnly = True
        Me.txbDate.Name = "txbDate"
        Me.txbDate.Size = New System.Drawing.Size(240, 25)
        Me.txbDate.TabIndex = 29
        '
        'pnFreq
        '
        Me.pnFreq.Controls.Add(Me.txbFreq)
        Me.pnFreq.Location = New System.Drawing.Point(1110, 95)
        Me.pnFreq.Name = "pnFreq"
        Me.pnFreq.Size = New System.Drawing.Size(246, 31)
        Me.pnFreq.TabIndex = 30
        '
        'txbFreq
        '
        Me.txbFreq.Location = New System.Drawing.Point(3, 3)
        Me.txbFreq.ReadOnly = True
        Me.txbFreq.Name = "txbFreq"
        Me.txbFreq.Size = New System.Drawing.Size(240, 25)
        Me.txbFreq.TabIndex = 31
        '
        'pnGrade
        '
        Me.pnGrade.Controls.Add(Me.txbGrade)
        Me.pnGrade.Location = New System.Drawing.Point(1370, 15)
        Me.pnGrade.Name = "pnGrade"
        Me.pnGrade.Size = New System.Drawing.Size(246, 31)
        Me.pnGrade.TabIndex = 32
        '
        'txbGrade
        '
        Me.txbGrade.Location = New System.Drawing.Point(3, 3)
        Me.txbGrade.ReadOnly = True
        Me.txbGrade.Name = "txbGrade"
        Me.txbGrade.Size = New System.Drawing.Size(240, 25)
        Me.txbGrade.TabIndex = 33
        '
        'pnVer
        '
        Me.pnVer.Controls.Add(Me.txbVer)
        Me.pnVer.Location = New System.Drawing.Point(1370, 55)
        Me.pnVer.Name = "pnVer"
        Me.pnVer.Size = New System.Drawing.Size(246, 31)
        Me.pnVer.TabIndex = 34
        '
        'txbVer
        '
        Me.txbVer.Location = New System.Drawing.Point(3, 3)
        Me.txbVer.ReadOnly = True
        Me.txbVer.Name = "txbVer"
        Me.txbVer.Size = New System.Drawing.Size(240, 25)
        Me.txbVer.TabIndex = 35
        '
        'pnVolt
        '
        Me.pnVolt.Controls.Add(Me.txbVolt)
        Me.pnVolt.Location = New System.Drawing.Point(1370, 95)
        Me.pnVolt.Name = "pnVolt"
        Me.pnVolt.Size = New System.Drawing.Size(246, 31)
        Me.pnVolt.TabIndex = 36
        '
        'txbVolt
        '
        Me.txbVolt.Location = New System.Drawing.Point(3, 3)
        Me.txbVolt.ReadOnly = True
        Me.txbVolt.Name = "txbVolt"
        Me.txbVolt.Size = New System.Drawing.Size(240, 25)
        Me.txbVolt.TabIndex = 37
        '
        'pnDevTmp
        '
        Me.pnDevTmp.Controls.Add(Me.txbDevTmp)
        Me.pnDevTmp.Location = New System.Drawing.Point(1630, 15)
        Me.pnDevTmp.Name = "pnDevTmp"
        Me.pnDevTmp.Size = New System.Drawing.Size(246, 31)
        Me.pnDevTmp.TabIndex = 38
        '
        'txbDevTmp
        '
        Me.txbDevTmp.Location = New System.Drawing.Point(3, 3)
        Me.txbDevTmp.ReadOnly = True
        Me.txbDevTmp.Name = "txbDevTmp"
        Me.txbDevTmp.Size = New System.Drawing.Size(240, 25)
        Me.txbDevTmp.TabIndex = 39
        '
        'pnCartTmp
        '
        Me.pnCartTmp.Controls.Add(Me.txbCartTmp)
        Me.pnCartTmp.Location = New System.Drawing.Point(1630, 55)
        Me.pnCartTmp.Name = "pnCartTmp"
        Me.pnCartTmp.Size = New System.Drawing.Size(246, 31)
        Me.pnCartTmp.TabIndex = 40
        '
        'txbCartTmp
        '
        Me.txbCartTmp.Location = New System.Drawing.Point(3, 3)
        Me.txbCartTmp.ReadOnly = True
        Me.txbCartTmp.Name = "txbCartTmp"
        Me.txbCartTmp.Size = New System.Drawing.Size(240, 25)
        Me.txbCartTmp.TabIndex = 41
        '
        'pnCPUTemp
        '
        Me.pnCPUTemp.Controls.Add(Me.lbCPUTemp)
        Me.pnCPUTemp.Controls.Add(Me.txbCPUTemp)
        Me.pnCPUTemp.Location = New System.Drawing.Point(1630, 95)
        Me.pnCPUTemp.Name = "pnCPUTemp"
        Me.pnCPUTemp.Size = New System.Drawing.Size(234, 31)
        Me.pnCPUTemp.TabIndex = 42
        '
        'lbCPUTemp
        '
        Me.lbCPUTemp.Location = New System.Drawing.Point(3, 3)
        Me.lbCPUTemp.Name = "lbCPUTemp"
        Me.lbCPUTemp.AutoSize = True
        Me.lbCPUTemp.Size = New System.Drawing.Size(34, 20)
        Me.lbCPUTemp.TabIndex = 43
        Me.lbCPUTemp.Text = "CPU"
        '
        'txbCPUTemp
        '
        Me.txbCPUTemp.Location = New System.Drawing.Point(41, 3)
        Me.txbCPUTemp.ReadOnly = True
        Me.txbCPUTemp.Name = "txbCPUTemp"
        Me.txbCPUTemp.Size = New System.Drawing.Size(190, 25)
        Me.txbCPUTemp.TabIndex = 44
        '
        'gbStep
        '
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
        Me.gbStep.Location = New System.Drawing.Point(5, 240)
        Me.gbStep.Name = "gbStep"
        Me.gbStep.Size = New System.Drawing.Size(1085, 745)
        Me.gbStep.TabIndex = 45
        Me.gbStep.Text = "진행 상태"
        '
        'pnStep1
        '
        Me.pnStep1.Controls.Add(Me.txbStep1)
        Me.pnStep1.Location = New System.Drawing.Point(8, 22)
        Me.pnStep1.Name = "pnStep1"
        Me.pnStep1.Size = New System.Drawing.Size(520, 135)
        Me.pnStep1.TabIndex = 46
        '
        'txbStep1
        '
        Me.txbStep1.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep1.ReadOnly = True
        Me.txbStep1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep1.Multiline = True
        Me.txbStep1.Location = New System.Drawing.Point(3, 3)
        Me.txbStep1.Name = "txbStep1"
        Me.txbStep1.Size = New System.Drawing.Size(514, 129)
        Me.txbStep1.TabIndex = 47
        '
        'pnStep2
        '
        Me.pnStep2.Controls.Add(Me.txbStep2)
        Me.pnStep2.Location = New System.Drawing.Point(534, 22)
        Me.pnStep2.Name = "pnStep2"
        Me.pnStep2.Size = New System.Drawing.Size(520, 135)
        Me.pnStep2.TabIndex = 48
        '
        'txbStep2
        '
        Me.txbStep2.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep2.ReadOnly = True
        Me.txbStep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep2.Multiline = True
        Me.txbStep2.Location = New System.Drawing.Point(3, 3)
        Me.txbStep2.Name = "txbStep2"
        Me.txbStep2.Size = New System.Drawing.Size(514, 129)
        Me.txbStep2.TabIndex = 49
        '
        'pnStep3
        '
        Me.pnStep3.Controls.Add(Me.txbStep3)
        Me.pnStep3.Location = New System.Drawing.Point(1060, 22)
        Me.pnStep3.Name = "pnStep3"
        Me.pnStep3.Size = New System.Drawing.Size(520, 135)
        Me.pnStep3.TabIndex = 50
        '
        'txbStep3
        '
        Me.txbStep3.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep3.ReadOnly = True
        Me.txbStep3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep3.Multiline = True
        Me.txbStep3.Location = New System.Drawing.Point(3, 3)
        Me.txbStep3.Name = "txbStep3"
        Me.txbStep3.Size = New System.Drawing.Size(514, 129)
        Me.txbStep3.TabIndex = 51
        '
        'pnStep4
        '
        Me.pnStep4.Controls.Add(Me.txbStep4)
        Me.pnStep4.Location = New System.Drawing.Point(1586, 22)
        Me.pnStep4.Name = "pnStep4"
        Me.pnStep4.Size = New System.Drawing.Size(520, 135)
        Me.pnStep4.TabIndex = 52
        '
        'txbStep4
        '
        Me.txbStep4.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep4.ReadOnly = True
        Me.txbStep4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep4.Multiline = True
        Me.txbStep4.Location = New System.Drawing.Point(3, 3)
        Me.txbStep4.Name = "txbStep4"
        Me.txbStep4.Size = New System.Drawing.Size(514, 129)
        Me.txbStep4.TabIndex = 53
        '
        'pnStep5
        '
        Me.pnStep5.Controls.Add(Me.txbStep5)
        Me.pnStep5.Location = New System.Drawing.Point(2112, 22)
        Me.pnStep5.Name = "pnStep5"
        Me.pnStep5.Size = New System.Drawing.Size(520, 135)
        Me.pnStep5.TabIndex = 54
        '
        'txbStep5
        '
        Me.txbStep5.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep5.ReadOnly = True
        Me.txbStep5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep5.Multiline = True
        Me.txbStep5.Location = New System.Drawing.Point(3, 3)
        Me.txbStep5.Name = "txbStep5"
        Me.txbStep5.Size = New System.Drawing.Size(514, 129)
        Me.txbStep5.TabIndex = 55
        '
        'pnStep6
        '
        Me.pnStep6.Controls.Add(Me.txbStep6)
        Me.pnStep6.Location = New System.Drawing.Point(2638, 22)
        Me.pnStep6.Name = "pnStep6"
        Me.pnStep6.Size = New System.Drawing.Size(520, 135)
        Me.pnStep6.TabIndex = 56
        '
        'txbStep6
        '
        Me.txbStep6.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep6.ReadOnly = True
        Me.txbStep6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep6.Multiline = True
        Me.txbStep6.Location = New System.Drawing.Point(3, 3)
        Me.txbStep6.Name = "txbStep6"
        Me.txbStep6.Size = New System.Drawing.Size(514, 129)
        Me.txbStep6.TabIndex = 57
        '
        'pnStep7
        '
        Me.pnStep7.Controls.Add(Me.txbStep7)
        Me.pnStep7.Location = New System.Drawing.Point(3164, 22)
        Me.pnStep7.Name = "pnStep7"
        Me.pnStep7.Size = New System.Drawing.Size(520, 135)
        Me.pnStep7.TabIndex = 58
        '
        'txbStep7
        '
        Me.txbStep7.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep7.ReadOnly = True
        Me.txbStep7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep7.Multiline = True
        Me.txbStep7.Location = New System.Drawing.Point(3, 3)
        Me.txbStep7.Name = "txbStep7"
        Me.txbStep7.Size = New System.Drawing.Size(514, 129)
        Me.txbStep7.TabIndex = 59
        '
        'pnStep8
        '
        Me.pnStep8.Controls.Add(Me.txbStep8)
        Me.pnStep8.Location = New System.Drawing.Point(3690, 22)
        Me.pnStep8.Name = "pnStep8"
        Me.pnStep8.Size = New System.Drawing.Size(520, 135)
        Me.pnStep8.TabIndex = 60
        '
        'txbStep8
        '
        Me.txbStep8.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep8.ReadOnly = True
        Me.txbStep8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep8.Multiline = True
        Me.txbStep8.Location = New System.Drawing.Point(3, 3)
        Me.txbStep8.Name = "txbStep8"
        Me.txbStep8.Size = New System.Drawing.Size(514, 129)
        Me.txbStep8.TabIndex = 61
        '
        'pnStep9
        '
        Me.pnStep9.Controls.Add(Me.txbStep9)
        Me.pnStep9.Location = New System.Drawing.Point(4216, 22)
        Me.pnStep9.Name = "pnStep9"
        Me.pnStep9.Size = New System.Drawing.Size(520, 135)
        Me.pnStep9.TabIndex = 62
        '
        'txbStep9
        '
        Me.txbStep9.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep9.ReadOnly = True
        Me.txbStep9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep9.Multiline = True
        Me.txbStep9.Location = New System.Drawing.Point(3, 3)
        Me.txbStep9.Name = "txbStep9"
        Me.txbStep9.Size = New System.Drawing.Size(514, 129)
        Me.txbStep9.TabIndex = 63
        '
        'pnStep10
        '
        Me.pnStep10.Controls.Add(Me.txbStep10)
        Me.pnStep10.Location = New System.Drawing.Point(4742, 22)
        Me.pnStep10.Name = "pnStep10"
        Me.pnStep10.Size = New System.Drawing.Size(520, 135)
        Me.pnStep10.TabIndex = 64
        '
        'txbStep10
        '
        Me.txbStep10.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.txbStep10.ReadOnly = True
        Me.txbStep10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbStep10.Multiline = True
        Me.txbStep10.Location = New System.Drawing.Point(3, 3)
        Me.txbStep10.Name = "txbStep10"
        Me.txbStep10.Size = New System.Drawing.Size(514, 129)
        Me.txbStep10.TabIndex = 65
        '
        'gbIQC
        '
        Me.gbIQC.Controls.Add(Me.pnIQCHF)
        Me.gbIQC.Controls.Add(Me.pnIQCRun1)
        Me.gbIQC.Controls.Add(Me.pnIQCRF)
        Me.gbIQC.Controls.Add(Me.pnIQCRun2)
        Me.gbIQC.Controls.Add(Me.pnIQCEP)
        Me.gbIQC.Controls.Add(Me.pnIQCRun3)
        Me.gbIQC.Location = New System.Drawing.Point(5, 240)
        Me.gbIQC.Name = "gbIQC"
        Me.gbIQC.Size = New System.Drawing.Size(1085, 745)
        Me.gbIQC.TabIndex = 66
        Me.gbIQC.Text = "수입검사"
        Me.gbIQC.Visible = False
        '
        'pnIQCHF
        '
        Me.pnIQCHF.Controls.Add(Me.lbIQCHF)
        Me.pnIQCHF.Controls.Add(Me.txbIQCHF)
        Me.pnIQCHF.Location = New System.Drawing.Point(8, 22)
        Me.pnIQCHF.Name = "pnIQCHF"
        Me.pnIQCHF.Size = New System.Drawing.Size(226, 46)
        Me.pnIQCHF.TabIndex = 67
        '
        'lbIQCHF
        '
        Me.lbIQCHF.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCHF.Location = New System.Drawing.Point(3, 3)
        Me.lbIQCHF.Name = "lbIQCHF"
        Me.lbIQCHF.AutoSize = True
        Me.lbIQCHF.Size = New System.Drawing.Size(46, 30)
        Me.lbIQCHF.TabIndex = 68
        Me.lbIQCHF.Text = "HF"
        '
        'txbIQCHF
        '
        Me.txbIQCHF.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCHF.ReadOnly = True
        Me.txbIQCHF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCHF.Location = New System.Drawing.Point(53, 3)
        Me.txbIQCHF.Name = "txbIQCHF"
        Me.txbIQCHF.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCHF.TabIndex = 69
        '
        'pnIQCRun1
        '
        Me.pnIQCRun1.Controls.Add(Me.lbIQCHF1)
        Me.pnIQCRun1.Controls.Add(Me.txbIQCHF1)
        Me.pnIQCRun1.Controls.Add(Me.lbIQCHF2)
        Me.pnIQCRun1.Controls.Add(Me.txbIQCHF2)
        Me.pnIQCRun1.Controls.Add(Me.lbIQCHF3)
        Me.pnIQCRun1.Controls.Add(Me.txbIQCHF3)
        Me.pnIQCRun1.Location = New System.Drawing.Point(240, 22)
        Me.pnIQCRun1.Name = "pnIQCRun1"
        Me.pnIQCRun1.Size = New System.Drawing.Size(722, 46)
        Me.pnIQCRun1.TabIndex = 70
        '
        'lbIQCHF1
        '
        Me.lbIQCHF1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCHF1.Location = New System.Drawing.Point(3, 3)
        Me.lbIQCHF1.Name = "lbIQCHF1"
        Me.lbIQCHF1.AutoSize = True
        Me.lbIQCHF1.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCHF1.TabIndex = 71
        Me.lbIQCHF1.Text = "HF 1"
        '
        'txbIQCHF1
        '
        Me.txbIQCHF1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCHF1.ReadOnly = True
        Me.txbIQCHF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCHF1.Location = New System.Drawing.Point(69, 3)
        Me.txbIQCHF1.Name = "txbIQCHF1"
        Me.txbIQCHF1.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCHF1.TabIndex = 72
        '
        'lbIQCHF2
        '
        Me.lbIQCHF2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCHF2.Location = New System.Drawing.Point(243, 3)
        Me.lbIQCHF2.Name = "lbIQCHF2"
        Me.lbIQCHF2.AutoSize = True
        Me.lbIQCHF2.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCHF2.TabIndex = 73
        Me.lbIQCHF2.Text = "HF 2"
        '
        'txbIQCHF2
        '
        Me.txbIQCHF2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCHF2.ReadOnly = True
        Me.txbIQCHF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCHF2.Location = New System.Drawing.Point(309, 3)
        Me.txbIQCHF2.Name = "txbIQCHF2"
        Me.txbIQCHF2.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCHF2.TabIndex = 74
        '
        'lbIQCHF3
        '
        Me.lbIQCHF3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCHF3.Location = New System.Drawing.Point(483, 3)
        Me.lbIQCHF3.Name = "lbIQCHF3"
        Me.lbIQCHF3.AutoSize = True
        Me.lbIQCHF3.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCHF3.TabIndex = 75
        Me.lbIQCHF3.Text = "HF 3"
        '
        'txbIQCHF3
        '
        Me.txbIQCHF3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCHF3.ReadOnly = True
        Me.txbIQCHF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCHF3.Location = New System.Drawing.Point(549, 3)
        Me.txbIQCHF3.Name = "txbIQCHF3"
        Me.txbIQCHF3.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCHF3.TabIndex = 76
        '
        'pnIQCRF
        '
        Me.pnIQCRF.Controls.Add(Me.lbIQCRF)
        Me.pnIQCRF.Controls.Add(Me.txbIQCRF)
        Me.pnIQCRF.Location = New System.Drawing.Point(8, 74)
        Me.pnIQCRF.Name = "pnIQCRF"
        Me.pnIQCRF.Size = New System.Drawing.Size(226, 46)
        Me.pnIQCRF.TabIndex = 77
        '
        'lbIQCRF
        '
        Me.lbIQCRF.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCRF.Location = New System.Drawing.Point(3, 3)
        Me.lbIQCRF.Name = "lbIQCRF"
        Me.lbIQCRF.AutoSize = True
        Me.lbIQCRF.Size = New System.Drawing.Size(46, 30)
        Me.lbIQCRF.TabIndex = 78
        Me.lbIQCRF.Text = "RF"
        '
        'txbIQCRF
        '
        Me.txbIQCRF.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCRF.ReadOnly = True
        Me.txbIQCRF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCRF.Location = New System.Drawing.Point(53, 3)
        Me.txbIQCRF.Name = "txbIQCRF"
        Me.txbIQCRF.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCRF.TabIndex = 79
        '
        'pnIQCRun2
        '
        Me.pnIQCRun2.Controls.Add(Me.lbIQCRF1)
        Me.pnIQCRun2.Controls.Add(Me.txbIQCRF1)
        Me.pnIQCRun2.Controls.Add(Me.lbIQCRF2)
        Me.pnIQCRun2.Controls.Add(Me.txbIQCRF2)
        Me.pnIQCRun2.Controls.Add(Me.lbIQCRF3)
        Me.pnIQCRun2.Controls.Add(Me.txbIQCRF3)
        Me.pnIQCRun2.Location = New System.Drawing.Point(240, 74)
        Me.pnIQCRun2.Name = "pnIQCRun2"
        Me.pnIQCRun2.Size = New System.Drawing.Size(722, 46)
        Me.pnIQCRun2.TabIndex = 80
        '
        'lbIQCRF1
        '
        Me.lbIQCRF1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCRF1.Location = New System.Drawing.Point(3, 3)
        Me.lbIQCRF1.Name = "lbIQCRF1"
        Me.lbIQCRF1.AutoSize = True
        Me.lbIQCRF1.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCRF1.TabIndex = 81
        Me.lbIQCRF1.Text = "RF 1"
        '
        'txbIQCRF1
        '
        Me.txbIQCRF1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCRF1.ReadOnly = True
        Me.txbIQCRF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCRF1.Location = New System.Drawing.Point(69, 3)
        Me.txbIQCRF1.Name = "txbIQCRF1"
        Me.txbIQCRF1.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCRF1.TabIndex = 82
        '
        'lbIQCRF2
        '
        Me.lbIQCRF2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCRF2.Location = New System.Drawing.Point(243, 3)
        Me.lbIQCRF2.Name = "lbIQCRF2"
        Me.lbIQCRF2.AutoSize = True
        Me.lbIQCRF2.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCRF2.TabIndex = 83
        Me.lbIQCRF2.Text = "RF 2"
        '
        'txbIQCRF2
        '
        Me.txbIQCRF2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCRF2.ReadOnly = True
        Me.txbIQCRF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCRF2.Location = New System.Drawing.Point(309, 3)
        Me.txbIQCRF2.Name = "txbIQCRF2"
        Me.txbIQCRF2.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCRF2.TabIndex = 84
        '
        'lbIQCRF3
        '
        Me.lbIQCRF3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCRF3.Location = New System.Drawing.Point(483, 3)
        Me.lbIQCRF3.Name = "lbIQCRF3"
        Me.lbIQCRF3.AutoSize = True
        Me.lbIQCRF3.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCRF3.TabIndex = 85
        Me.lbIQCRF3.Text = "RF 3"
        '
        'txbIQCRF3
        '
        Me.txbIQCRF3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCRF3.ReadOnly = True
        Me.txbIQCRF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCRF3.Location = New System.Drawing.Point(549, 3)
        Me.txbIQCRF3.Name = "txbIQCRF3"
        Me.txbIQCRF3.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCRF3.TabIndex = 86
        '
        'pnIQCEP
        '
        Me.pnIQCEP.Controls.Add(Me.lbIQCEP)
        Me.pnIQCEP.Controls.Add(Me.txbIQCEP)
        Me.pnIQCEP.Location = New System.Drawing.Point(8, 126)
        Me.pnIQCEP.Name = "pnIQCEP"
        Me.pnIQCEP.Size = New System.Drawing.Size(226, 46)
        Me.pnIQCEP.TabIndex = 87
        '
        'lbIQCEP
        '
        Me.lbIQCEP.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCEP.Location = New System.Drawing.Point(3, 3)
        Me.lbIQCEP.Name = "lbIQCEP"
        Me.lbIQCEP.AutoSize = True
        Me.lbIQCEP.Size = New System.Drawing.Size(46, 30)
        Me.lbIQCEP.TabIndex = 88
        Me.lbIQCEP.Text = "EP"
        '
        'txbIQCEP
        '
        Me.txbIQCEP.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCEP.ReadOnly = True
        Me.txbIQCEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCEP.Location = New System.Drawing.Point(53, 3)
        Me.txbIQCEP.Name = "txbIQCEP"
        Me.txbIQCEP.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCEP.TabIndex = 89
        '
        'pnIQCRun3
        '
        Me.pnIQCRun3.Controls.Add(Me.lbIQCEP1)
        Me.pnIQCRun3.Controls.Add(Me.txbIQCEP1)
        Me.pnIQCRun3.Controls.Add(Me.lbIQCEP2)
        Me.pnIQCRun3.Controls.Add(Me.txbIQCEP2)
        Me.pnIQCRun3.Controls.Add(Me.lbIQCEP3)
        Me.pnIQCRun3.Controls.Add(Me.txbIQCEP3)
        Me.pnIQCRun3.Location = New System.Drawing.Point(240, 126)
        Me.pnIQCRun3.Name = "pnIQCRun3"
        Me.pnIQCRun3.Size = New System.Drawing.Size(722, 46)
        Me.pnIQCRun3.TabIndex = 90
        '
        'lbIQCEP1
        '
        Me.lbIQCEP1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCEP1.Location = New System.Drawing.Point(3, 3)
        Me.lbIQCEP1.Name = "lbIQCEP1"
        Me.lbIQCEP1.AutoSize = True
        Me.lbIQCEP1.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCEP1.TabIndex = 91
        Me.lbIQCEP1.Text = "EP 1"
        '
        'txbIQCEP1
        '
        Me.txbIQCEP1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCEP1.ReadOnly = True
        Me.txbIQCEP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCEP1.Location = New System.Drawing.Point(69, 3)
        Me.txbIQCEP1.Name = "txbIQCEP1"
        Me.txbIQCEP1.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCEP1.TabIndex = 92
        '
        'lbIQCEP2
        '
        Me.lbIQCEP2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCEP2.Location = New System.Drawing.Point(243, 3)
        Me.lbIQCEP2.Name = "lbIQCEP2"
        Me.lbIQCEP2.AutoSize = True
        Me.lbIQCEP2.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCEP2.TabIndex = 93
        Me.lbIQCEP2.Text = "EP 2"
        '
        'txbIQCEP2
        '
        Me.txbIQCEP2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCEP2.ReadOnly = True
        Me.txbIQCEP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCEP2.Location = New System.Drawing.Point(309, 3)
        Me.txbIQCEP2.Name = "txbIQCEP2"
        Me.txbIQCEP2.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCEP2.TabIndex = 94
        '
        'lbIQCEP3
        '
        Me.lbIQCEP3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbIQCEP3.Location = New System.Drawing.Point(483, 3)
        Me.lbIQCEP3.Name = "lbIQCEP3"
        Me.lbIQCEP3.AutoSize = True
        Me.lbIQCEP3.Size = New System.Drawing.Size(62, 30)
        Me.lbIQCEP3.TabIndex = 95
        Me.lbIQCEP3.Text = "EP 3"
        '
        'txbIQCEP3
        '
        Me.txbIQCEP3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbIQCEP3.ReadOnly = True
        Me.txbIQCEP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbIQCEP3.Location = New System.Drawing.Point(549, 3)
        Me.txbIQCEP3.Name = "txbIQCEP3"
        Me.txbIQCEP3.Size = New System.Drawing.Size(170, 40)
        Me.txbIQCEP3.TabIndex = 96
        '
        'gbAltoIQC
        '
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCRF)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCRF_state)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCEP)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCEP_state)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCBody)
        Me.gbAltoIQC.Controls.Add(Me.pnAlIQCBody_state)
        Me.gbAltoIQC.Location = New System.Drawing.Point(5, 240)
        Me.gbAltoIQC.Name = "gbAltoIQC"
        Me.gbAltoIQC.Size = New System.Drawing.Size(1085, 745)
        Me.gbAltoIQC.TabIndex = 97
        Me.gbAltoIQC.Text = "RF / EP"
        Me.gbAltoIQC.Visible = False
        '
        'pnAlIQCRF
        '
        Me.pnAlIQCRF.Controls.Add(Me.lbAlIQCRF)
        Me.pnAlIQCRF.Controls.Add(Me.txbAlIQCRF)
        Me.pnAlIQCRF.Location = New System.Drawing.Point(8, 22)
        Me.pnAlIQCRF.Name = "pnAlIQCRF"
        Me.pnAlIQCRF.Size = New System.Drawing.Size(226, 46)
        Me.pnAlIQCRF.TabIndex = 98
        '
        'lbAlIQCRF
        '
        Me.lbAlIQCRF.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCRF.Location = New System.Drawing.Point(3, 3)
        Me.lbAlIQCRF.Name = "lbAlIQCRF"
        Me.lbAlIQCRF.AutoSize = True
        Me.lbAlIQCRF.Size = New System.Drawing.Size(46, 30)
        Me.lbAlIQCRF.TabIndex = 99
        Me.lbAlIQCRF.Text = "RF"
        '
        'txbAlIQCRF
        '
        Me.txbAlIQCRF.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCRF.ReadOnly = True
        Me.txbAlIQCRF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCRF.Location = New System.Drawing.Point(53, 3)
        Me.txbAlIQCRF.Name = "txbAlIQCRF"
        Me.txbAlIQCRF.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCRF.TabIndex = 100
        '
        'pnAlIQCRF_state
        '
        Me.pnAlIQCRF_state.Controls.Add(Me.lbAlIQCRF_1)
        Me.pnAlIQCRF_state.Controls.Add(Me.txbAlIQCRF_1)
        Me.pnAlIQCRF_state.Controls.Add(Me.lbAlIQCRF_2)
        Me.pnAlIQCRF_state.Controls.Add(Me.txbAlIQCRF_2)
        Me.pnAlIQCRF_state.Controls.Add(Me.lbAlIQCRF_3)
        Me.pnAlIQCRF_state.Controls.Add(Me.txbAlIQCRF_3)
        Me.pnAlIQCRF_state.Location = New System.Drawing.Point(240, 22)
        Me.pnAlIQCRF_state.Name = "pnAlIQCRF_state"
        Me.pnAlIQCRF_state.Size = New System.Drawing.Size(722, 46)
        Me.pnAlIQCRF_state.TabIndex = 101
        '
        'lbAlIQCRF_1
        '
        Me.lbAlIQCRF_1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCRF_1.Location = New System.Drawing.Point(3, 3)
        Me.lbAlIQCRF_1.Name = "lbAlIQCRF_1"
        Me.lbAlIQCRF_1.AutoSize = True
        Me.lbAlIQCRF_1.Size = New System.Drawing.Size(62, 30)
        Me.lbAlIQCRF_1.TabIndex = 102
        Me.lbAlIQCRF_1.Text = "RF 1"
        '
        'txbAlIQCRF_1
        '
        Me.txbAlIQCRF_1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCRF_1.ReadOnly = True
        Me.txbAlIQCRF_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCRF_1.Location = New System.Drawing.Point(69, 3)
        Me.txbAlIQCRF_1.Name = "txbAlIQCRF_1"
        Me.txbAlIQCRF_1.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCRF_1.TabIndex = 103
        '
        'lbAlIQCRF_2
        '
        Me.lbAlIQCRF_2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCRF_2.Location = New System.Drawing.Point(243, 3)
        Me.lbAlIQCRF_2.Name = "lbAlIQCRF_2"
        Me.lbAlIQCRF_2.AutoSize = True
        Me.lbAlIQCRF_2.Size = New System.Drawing.Size(62, 30)
        Me.lbAlIQCRF_2.TabIndex = 104
        Me.lbAlIQCRF_2.Text = "RF 2"
        '
        'txbAlIQCRF_2
        '
        Me.txbAlIQCRF_2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCRF_2.ReadOnly = True
        Me.txbAlIQCRF_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCRF_2.Location = New System.Drawing.Point(309, 3)
        Me.txbAlIQCRF_2.Name = "txbAlIQCRF_2"
        Me.txbAlIQCRF_2.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCRF_2.TabIndex = 105
        '
        'lbAlIQCRF_3
        '
        Me.lbAlIQCRF_3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCRF_3.Location = New System.Drawing.Point(483, 3)
        Me.lbAlIQCRF_3.Name = "lbAlIQCRF_3"
        Me.lbAlIQCRF_3.AutoSize = True
        Me.lbAlIQCRF_3.Size = New System.Drawing.Size(62, 30)
        Me.lbAlIQCRF_3.TabIndex = 106
        Me.lbAlIQCRF_3.Text = "RF 3"
        '
        'txbAlIQCRF_3
        '
        Me.txbAlIQCRF_3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCRF_3.ReadOnly = True
        Me.txbAlIQCRF_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCRF_3.Location = New System.Drawing.Point(549, 3)
        Me.txbAlIQCRF_3.Name = "txbAlIQCRF_3"
        Me.txbAlIQCRF_3.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCRF_3.TabIndex = 107
        '
        'pnAlIQCEP
        '
        Me.pnAlIQCEP.Controls.Add(Me.lbAlIQCEP)
        Me.pnAlIQCEP.Controls.Add(Me.txbAlIQCEP)
        Me.pnAlIQCEP.Location = New System.Drawing.Point(8, 74)
        Me.pnAlIQCEP.Name = "pnAlIQCEP"
        Me.pnAlIQCEP.Size = New System.Drawing.Size(226, 46)
        Me.pnAlIQCEP.TabIndex = 108
        '
        'lbAlIQCEP
        '
        Me.lbAlIQCEP.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCEP.Location = New System.Drawing.Point(3, 3)
        Me.lbAlIQCEP.Name = "lbAlIQCEP"
        Me.lbAlIQCEP.AutoSize = True
        Me.lbAlIQCEP.Size = New System.Drawing.Size(46, 30)
        Me.lbAlIQCEP.TabIndex = 109
        Me.lbAlIQCEP.Text = "EP"
        '
        'txbAlIQCEP
        '
        Me.txbAlIQCEP.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCEP.ReadOnly = True
        Me.txbAlIQCEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCEP.Location = New System.Drawing.Point(53, 3)
        Me.txbAlIQCEP.Name = "txbAlIQCEP"
        Me.txbAlIQCEP.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCEP.TabIndex = 110
        '
        'pnAlIQCEP_state
        '
        Me.pnAlIQCEP_state.Controls.Add(Me.lbAlIQCEP_1)
        Me.pnAlIQCEP_state.Controls.Add(Me.txbAlIQCEP_1)
        Me.pnAlIQCEP_state.Controls.Add(Me.lbAlIQCEP_2)
        Me.pnAlIQCEP_state.Controls.Add(Me.txbAlIQCEP_2)
        Me.pnAlIQCEP_state.Controls.Add(Me.lbAlIQCEP_3)
        Me.pnAlIQCEP_state.Controls.Add(Me.txbAlIQCEP_3)
        Me.pnAlIQCEP_state.Location = New System.Drawing.Point(240, 74)
        Me.pnAlIQCEP_state.Name = "pnAlIQCEP_state"
        Me.pnAlIQCEP_state.Size = New System.Drawing.Size(722, 46)
        Me.pnAlIQCEP_state.TabIndex = 111
        '
        'lbAlIQCEP_1
        '
        Me.lbAlIQCEP_1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCEP_1.Location = New System.Drawing.Point(3, 3)
        Me.lbAlIQCEP_1.Name = "lbAlIQCEP_1"
        Me.lbAlIQCEP_1.AutoSize = True
        Me.lbAlIQCEP_1.Size = New System.Drawing.Size(62, 30)
        Me.lbAlIQCEP_1.TabIndex = 112
        Me.lbAlIQCEP_1.Text = "EP 1"
        '
        'txbAlIQCEP_1
        '
        Me.txbAlIQCEP_1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCEP_1.ReadOnly = True
        Me.txbAlIQCEP_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCEP_1.Location = New System.Drawing.Point(69, 3)
        Me.txbAlIQCEP_1.Name = "txbAlIQCEP_1"
        Me.txbAlIQCEP_1.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCEP_1.TabIndex = 113
        '
        'lbAlIQCEP_2
        '
        Me.lbAlIQCEP_2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCEP_2.Location = New System.Drawing.Point(243, 3)
        Me.lbAlIQCEP_2.Name = "lbAlIQCEP_2"
        Me.lbAlIQCEP_2.AutoSize = True
        Me.lbAlIQCEP_2.Size = New System.Drawing.Size(62, 30)
        Me.lbAlIQCEP_2.TabIndex = 114
        Me.lbAlIQCEP_2.Text = "EP 2"
        '
        'txbAlIQCEP_2
        '
        Me.txbAlIQCEP_2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCEP_2.ReadOnly = True
        Me.txbAlIQCEP_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCEP_2.Location = New System.Drawing.Point(309, 3)
        Me.txbAlIQCEP_2.Name = "txbAlIQCEP_2"
        Me.txbAlIQCEP_2.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCEP_2.TabIndex = 115
        '
        'lbAlIQCEP_3
        '
        Me.lbAlIQCEP_3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCEP_3.Location = New System.Drawing.Point(483, 3)
        Me.lbAlIQCEP_3.Name = "lbAlIQCEP_3"
        Me.lbAlIQCEP_3.AutoSize = True
        Me.lbAlIQCEP_3.Size = New System.Drawing.Size(62, 30)
        Me.lbAlIQCEP_3.TabIndex = 116
        Me.lbAlIQCEP_3.Text = "EP 3"
        '
        'txbAlIQCEP_3
        '
        Me.txbAlIQCEP_3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCEP_3.ReadOnly = True
        Me.txbAlIQCEP_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCEP_3.Location = New System.Drawing.Point(549, 3)
        Me.txbAlIQCEP_3.Name = "txbAlIQCEP_3"
        Me.txbAlIQCEP_3.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCEP_3.TabIndex = 117
        '
        'pnAlIQCBody
        '
        Me.pnAlIQCBody.Controls.Add(Me.lbAlIQCBody)
        Me.pnAlIQCBody.Controls.Add(Me.txbAlIQCBody)
        Me.pnAlIQCBody.Location = New System.Drawing.Point(8, 126)
        Me.pnAlIQCBody.Name = "pnAlIQCBody"
        Me.pnAlIQCBody.Size = New System.Drawing.Size(242, 46)
        Me.pnAlIQCBody.TabIndex = 118
        '
        'lbAlIQCBody
        '
        Me.lbAlIQCBody.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCBody.Location = New System.Drawing.Point(3, 3)
        Me.lbAlIQCBody.Name = "lbAlIQCBody"
        Me.lbAlIQCBody.AutoSize = True
        Me.lbAlIQCBody.Size = New System.Drawing.Size(62, 30)
        Me.lbAlIQCBody.TabIndex = 119
        Me.lbAlIQCBody.Text = "BODY"
        '
        'txbAlIQCBody
        '
        Me.txbAlIQCBody.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCBody.ReadOnly = True
        Me.txbAlIQCBody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCBody.Location = New System.Drawing.Point(69, 3)
        Me.txbAlIQCBody.Name = "txbAlIQCBody"
        Me.txbAlIQCBody.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCBody.TabIndex = 120
        '
        'pnAlIQCBody_state
        '
        Me.pnAlIQCBody_state.Controls.Add(Me.lbAlIQCBody_1)
        Me.pnAlIQCBody_state.Controls.Add(Me.txbAlIQCBody_1)
        Me.pnAlIQCBody_state.Controls.Add(Me.lbAlIQCBody_2)
        Me.pnAlIQCBody_state.Controls.Add(Me.txbAlIQCBody_2)
        Me.pnAlIQCBody_state.Controls.Add(Me.lbAlIQCBody_3)
        Me.pnAlIQCBody_state.Controls.Add(Me.txbAlIQCBody_3)
        Me.pnAlIQCBody_state.Location = New System.Drawing.Point(256, 126)
        Me.pnAlIQCBody_state.Name = "pnAlIQCBody_state"
        Me.pnAlIQCBody_state.Size = New System.Drawing.Size(770, 46)
        Me.pnAlIQCBody_state.TabIndex = 121
        '
        'lbAlIQCBody_1
        '
        Me.lbAlIQCBody_1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCBody_1.Location = New System.Drawing.Point(3, 3)
        Me.lbAlIQCBody_1.Name = "lbAlIQCBody_1"
        Me.lbAlIQCBody_1.AutoSize = True
        Me.lbAlIQCBody_1.Size = New System.Drawing.Size(78, 30)
        Me.lbAlIQCBody_1.TabIndex = 122
        Me.lbAlIQCBody_1.Text = "BODY 1"
        '
        'txbAlIQCBody_1
        '
        Me.txbAlIQCBody_1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCBody_1.ReadOnly = True
        Me.txbAlIQCBody_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCBody_1.Location = New System.Drawing.Point(85, 3)
        Me.txbAlIQCBody_1.Name = "txbAlIQCBody_1"
        Me.txbAlIQCBody_1.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCBody_1.TabIndex = 123
        '
        'lbAlIQCBody_2
        '
        Me.lbAlIQCBody_2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCBody_2.Location = New System.Drawing.Point(259, 3)
        Me.lbAlIQCBody_2.Name = "lbAlIQCBody_2"
        Me.lbAlIQCBody_2.AutoSize = True
        Me.lbAlIQCBody_2.Size = New System.Drawing.Size(78, 30)
        Me.lbAlIQCBody_2.TabIndex = 124
        Me.lbAlIQCBody_2.Text = "BODY 2"
        '
        'txbAlIQCBody_2
        '
        Me.txbAlIQCBody_2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCBody_2.ReadOnly = True
        Me.txbAlIQCBody_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCBody_2.Location = New System.Drawing.Point(341, 3)
        Me.txbAlIQCBody_2.Name = "txbAlIQCBody_2"
        Me.txbAlIQCBody_2.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCBody_2.TabIndex = 125
        '
        'lbAlIQCBody_3
        '
        Me.lbAlIQCBody_3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbAlIQCBody_3.Location = New System.Drawing.Point(515, 3)
        Me.lbAlIQCBody_3.Name = "lbAlIQCBody_3"
        Me.lbAlIQCBody_3.AutoSize = True
        Me.lbAlIQCBody_3.Size = New System.Drawing.Size(78, 30)
        Me.lbAlIQCBody_3.TabIndex = 126
        Me.lbAlIQCBody_3.Text = "BODY 3"
        '
        'txbAlIQCBody_3
        '
        Me.txbAlIQCBody_3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbAlIQCBody_3.ReadOnly = True
        Me.txbAlIQCBody_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbAlIQCBody_3.Location = New System.Drawing.Point(597, 3)
        Me.txbAlIQCBody_3.Name = "txbAlIQCBody_3"
        Me.txbAlIQCBody_3.Size = New System.Drawing.Size(170, 40)
        Me.txbAlIQCBody_3.TabIndex = 127
        '
        'gbDSForm
        '
        Me.gbDSForm.Controls.Add(Me.pnDSBasic)
        Me.gbDSForm.Controls.Add(Me.pnDSBasicState)
        Me.gbDSForm.Controls.Add(Me.pnDSHifu)
        Me.gbDSForm.Controls.Add(Me.pnDSHifuState)
        Me.gbDSForm.Controls.Add(Me.pnDSWrite)
        Me.gbDSForm.Controls.Add(Me.pnDSWriteState)
        Me.gbDSForm.Location = New System.Drawing.Point(5, 240)
        Me.gbDSForm.Name = "gbDSForm"
        Me.gbDSForm.Size = New System.Drawing.Size(1085, 745)
        Me.gbDSForm.TabIndex = 128
        Me.gbDSForm.Text = "DS HF"
        Me.gbDSForm.Visible = False
        '
        'pnDSBasic
        '
        Me.pnDSBasic.Controls.Add(Me.lbDSBasic)
        Me.pnDSBasic.Controls.Add(Me.txbDSBasic)
        Me.pnDSBasic.Location = New System.Drawing.Point(8, 22)
        Me.pnDSBasic.Name = "pnDSBasic"
        Me.pnDSBasic.Size = New System.Drawing.Size(238, 46)
        Me.pnDSBasic.TabIndex = 129
        '
        'lbDSBasic
        '
        Me.lbDSBasic.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSBasic.Location = New System.Drawing.Point(3, 3)
        Me.lbDSBasic.Name = "lbDSBasic"
        Me.lbDSBasic.AutoSize = True
        Me.lbDSBasic.Size = New System.Drawing.Size(58, 30)
        Me.lbDSBasic.TabIndex = 130
        Me.lbDSBasic.Text = "기본"
        '
        'txbDSBasic
        '
        Me.txbDSBasic.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSBasic.ReadOnly = True
        Me.txbDSBasic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSBasic.Location = New System.Drawing.Point(65, 3)
        Me.txbDSBasic.Name = "txbDSBasic"
        Me.txbDSBasic.Size = New System.Drawing.Size(170, 40)
        Me.txbDSBasic.TabIndex = 131
        '
        'pnDSBasicState
        '
        Me.pnDSBasicState.Controls.Add(Me.lbDSFirm)
        Me.pnDSBasicState.Controls.Add(Me.txbDSFirm)
        Me.pnDSBasicState.Controls.Add(Me.lbDSBat)
        Me.pnDSBasicState.Controls.Add(Me.txbDSBat)
        Me.pnDSBasicState.Controls.Add(Me.lbDSTemp)
        Me.pnDSBasicState.Controls.Add(Me.txbDSTemp)
        Me.pnDSBasicState.Location = New System.Drawing.Point(252, 22)
        Me.pnDSBasicState.Name = "pnDSBasicState"
        Me.pnDSBasicState.Size = New System.Drawing.Size(738, 46)
        Me.pnDSBasicState.TabIndex = 132
        '
        'lbDSFirm
        '
        Me.lbDSFirm.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSFirm.Location = New System.Drawing.Point(3, 3)
        Me.lbDSFirm.Name = "lbDSFirm"
        Me.lbDSFirm.AutoSize = True
        Me.lbDSFirm.Size = New System.Drawing.Size(72, 30)
        Me.lbDSFirm.TabIndex = 133
        Me.lbDSFirm.Text = "펌웨어"
        '
        'txbDSFirm
        '
        Me.txbDSFirm.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSFirm.ReadOnly = True
        Me.txbDSFirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSFirm.Location = New System.Drawing.Point(79, 3)
        Me.txbDSFirm.Name = "txbDSFirm"
        Me.txbDSFirm.Size = New System.Drawing.Size(170, 40)
        Me.txbDSFirm.TabIndex = 134
        '
        'lbDSBat
        '
        Me.lbDSBat.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSBat.Location = New System.Drawing.Point(253, 3)
        Me.lbDSBat.Name = "lbDSBat"
        Me.lbDSBat.AutoSize = True
        Me.lbDSBat.Size = New System.Drawing.Size(72, 30)
        Me.lbDSBat.TabIndex = 135
        Me.lbDSBat.Text = "배터리"
        '
        'txbDSBat
        '
        Me.txbDSBat.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSBat.ReadOnly = True
        Me.txbDSBat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSBat.Location = New System.Drawing.Point(329, 3)
        Me.txbDSBat.Name = "txbDSBat"
        Me.txbDSBat.Size = New System.Drawing.Size(170, 40)
        Me.txbDSBat.TabIndex = 136
        '
        'lbDSTemp
        '
        Me.lbDSTemp.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSTemp.Location = New System.Drawing.Point(503, 3)
        Me.lbDSTemp.Name = "lbDSTemp"
        Me.lbDSTemp.AutoSize = True
        Me.lbDSTemp.Size = New System.Drawing.Size(58, 30)
        Me.lbDSTemp.TabIndex = 137
        Me.lbDSTemp.Text = "온도"
        '
        'txbDSTemp
        '
        Me.txbDSTemp.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSTemp.ReadOnly = True
        Me.txbDSTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSTemp.Location = New System.Drawing.Point(565, 3)
        Me.txbDSTemp.Name = "txbDSTemp"
        Me.txbDSTemp.Size = New System.Drawing.Size(170, 40)
        Me.txbDSTemp.TabIndex = 138
        '
        'pnDSHifu
        '
        Me.pnDSHifu.Controls.Add(Me.lbDSHifu)
        Me.pnDSHifu.Controls.Add(Me.txbDSHifu)
        Me.pnDSHifu.Location = New System.Drawing.Point(8, 74)
        Me.pnDSHifu.Name = "pnDSHifu"
        Me.pnDSHifu.Size = New System.Drawing.Size(242, 46)
        Me.pnDSHifu.TabIndex = 139
        '
        'lbDSHifu
        '
        Me.lbDSHifu.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSHifu.Location = New System.Drawing.Point(3, 3)
        Me.lbDSHifu.Name = "lbDSHifu"
        Me.lbDSHifu.AutoSize = True
        Me.lbDSHifu.Size = New System.Drawing.Size(62, 30)
        Me.lbDSHifu.TabIndex = 140
        Me.lbDSHifu.Text = "HIFU"
        '
        'txbDSHifu
        '
        Me.txbDSHifu.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSHifu.ReadOnly = True
        Me.txbDSHifu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSHifu.Location = New System.Drawing.Point(69, 3)
        Me.txbDSHifu.Name = "txbDSHifu"
        Me.txbDSHifu.Size = New System.Drawing.Size(170, 40)
        Me.txbDSHifu.TabIndex = 141
        '
        'pnDSHifuState
        '
        Me.pnDSHifuState.Controls.Add(Me.lbDSHifu_1)
        Me.pnDSHifuState.Controls.Add(Me.txbDSHifu_1)
        Me.pnDSHifuState.Controls.Add(Me.lbDSHifu_2)
        Me.pnDSHifuState.Controls.Add(Me.txbDSHifu_2)
        Me.pnDSHifuState.Controls.Add(Me.lbDSHifu_3)
        Me.pnDSHifuState.Controls.Add(Me.txbDSHifu_3)
        Me.pnDSHifuState.Location = New System.Drawing.Point(256, 74)
        Me.pnDSHifuState.Name = "pnDSHifuState"
        Me.pnDSHifuState.Size = New System.Drawing.Size(722, 46)
        Me.pnDSHifuState.TabIndex = 142
        '
        'lbDSHifu_1
        '
        Me.lbDSHifu_1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSHifu_1.Location = New System.Drawing.Point(3, 3)
        Me.lbDSHifu_1.Name = "lbDSHifu_1"
        Me.lbDSHifu_1.AutoSize = True
        Me.lbDSHifu_1.Size = New System.Drawing.Size(62, 30)
        Me.lbDSHifu_1.TabIndex = 143
        Me.lbDSHifu_1.Text = "6850"
        '
        'txbDSHifu_1
        '
        Me.txbDSHifu_1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSHifu_1.ReadOnly = True
        Me.txbDSHifu_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSHifu_1.Location = New System.Drawing.Point(69, 3)
        Me.txbDSHifu_1.Name = "txbDSHifu_1"
        Me.txbDSHifu_1.Size = New System.Drawing.Size(170, 40)
        Me.txbDSHifu_1.TabIndex = 144
        '
        'lbDSHifu_2
        '
        Me.lbDSHifu_2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSHifu_2.Location = New System.Drawing.Point(243, 3)
        Me.lbDSHifu_2.Name = "lbDSHifu_2"
        Me.lbDSHifu_2.AutoSize = True
        Me.lbDSHifu_2.Size = New System.Drawing.Size(62, 30)
        Me.lbDSHifu_2.TabIndex = 145
        Me.lbDSHifu_2.Text = "7000"
        '
        'txbDSHifu_2
        '
        Me.txbDSHifu_2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSHifu_2.ReadOnly = True
        Me.txbDSHifu_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSHifu_2.Location = New System.Drawing.Point(309, 3)
        Me.txbDSHifu_2.Name = "txbDSHifu_2"
        Me.txbDSHifu_2.Size = New System.Drawing.Size(170, 40)
        Me.txbDSHifu_2.TabIndex = 146
        '
        'lbDSHifu_3
        '
        Me.lbDSHifu_3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSHifu_3.Location = New System.Drawing.Point(483, 3)
        Me.lbDSHifu_3.Name = "lbDSHifu_3"
        Me.lbDSHifu_3.AutoSize = True
        Me.lbDSHifu_3.Size = New System.Drawing.Size(62, 30)
        Me.lbDSHifu_3.TabIndex = 147
        Me.lbDSHifu_3.Text = "7150"
        '
        'txbDSHifu_3
        '
        Me.txbDSHifu_3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSHifu_3.ReadOnly = True
        Me.txbDSHifu_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSHifu_3.Location = New System.Drawing.Point(549, 3)
        Me.txbDSHifu_3.Name = "txbDSHifu_3"
        Me.txbDSHifu_3.Size = New System.Drawing.Size(170, 40)
        Me.txbDSHifu_3.TabIndex = 148
        '
        'pnDSWrite
        '
        Me.pnDSWrite.Controls.Add(Me.lbDSWrite)
        Me.pnDSWrite.Controls.Add(Me.txbDSSave)
        Me.pnDSWrite.Location = New System.Drawing.Point(8, 126)
        Me.pnDSWrite.Name = "pnDSWrite"
        Me.pnDSWrite.Size = New System.Drawing.Size(238, 46)
        Me.pnDSWrite.TabIndex = 149
        '
        'lbDSWrite
        '
        Me.lbDSWrite.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSWrite.Location = New System.Drawing.Point(3, 3)
        Me.lbDSWrite.Name = "lbDSWrite"
        Me.lbDSWrite.AutoSize = True
        Me.lbDSWrite.Size = New System.Drawing.Size(58, 30)
        Me.lbDSWrite.TabIndex = 150
        Me.lbDSWrite.Text = "저장"
        '
        'txbDSSave
        '
        Me.txbDSSave.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSSave.ReadOnly = True
        Me.txbDSSave.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSSave.Location = New System.Drawing.Point(65, 3)
        Me.txbDSSave.Name = "txbDSSave"
        Me.txbDSSave.Size = New System.Drawing.Size(170, 40)
        Me.txbDSSave.TabIndex = 151
        '
        'pnDSWriteState
        '
        Me.pnDSWriteState.Controls.Add(Me.lbDSWrite_1)
        Me.pnDSWriteState.Controls.Add(Me.txbDSWrite)
        Me.pnDSWriteState.Controls.Add(Me.lbDSWrite_2)
        Me.pnDSWriteState.Controls.Add(Me.txbDSWrite_2)
        Me.pnDSWriteState.Controls.Add(Me.lbDSWrite_3)
        Me.pnDSWriteState.Controls.Add(Me.txbDSWrite_3)
        Me.pnDSWriteState.Location = New System.Drawing.Point(252, 126)
        Me.pnDSWriteState.Name = "pnDSWriteState"
        Me.pnDSWriteState.Size = New System.Drawing.Size(742, 46)
        Me.pnDSWriteState.TabIndex = 152
        '
        'lbDSWrite_1
        '
        Me.lbDSWrite_1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSWrite_1.Location = New System.Drawing.Point(3, 3)
        Me.lbDSWrite_1.Name = "lbDSWrite_1"
        Me.lbDSWrite_1.AutoSize = True
        Me.lbDSWrite_1.Size = New System.Drawing.Size(94, 30)
        Me.lbDSWrite_1.TabIndex = 153
        Me.lbDSWrite_1.Text = "정보 입력"
        '
        'txbDSWrite
        '
        Me.txbDSWrite.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSWrite.ReadOnly = True
        Me.txbDSWrite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSWrite.Location = New System.Drawing.Point(101, 3)
        Me.txbDSWrite.Name = "txbDSWrite"
        Me.txbDSWrite.Size = New System.Drawing.Size(170, 40)
        Me.txbDSWrite.TabIndex = 154
        '
        'lbDSWrite_2
        '
        Me.lbDSWrite_2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSWrite_2.Location = New System.Drawing.Point(275, 3)
        Me.lbDSWrite_2.Name = "lbDSWrite_2"
        Me.lbDSWrite_2.AutoSize = True
        Me.lbDSWrite_2.Size = New System.Drawing.Size(58, 30)
        Me.lbDSWrite_2.TabIndex = 155
        Me.lbDSWrite_2.Text = "수량"
        '
        'txbDSWrite_2
        '
        Me.txbDSWrite_2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSWrite_2.ReadOnly = True
        Me.txbDSWrite_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSWrite_2.Location = New System.Drawing.Point(337, 3)
        Me.txbDSWrite_2.Name = "txbDSWrite_2"
        Me.txbDSWrite_2.Size = New System.Drawing.Size(170, 40)
        Me.txbDSWrite_2.TabIndex = 156
        '
        'lbDSWrite_3
        '
        Me.lbDSWrite_3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDSWrite_3.Location = New System.Drawing.Point(511, 3)
        Me.lbDSWrite_3.Name = "lbDSWrite_3"
        Me.lbDSWrite_3.AutoSize = True
        Me.lbDSWrite_3.Size = New System.Drawing.Size(54, 30)
        Me.lbDSWrite_3.TabIndex = 157
        Me.lbDSWrite_3.Text = "CSV"
        '
        'txbDSWrite_3
        '
        Me.txbDSWrite_3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDSWrite_3.ReadOnly = True
        Me.txbDSWrite_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDSWrite_3.Location = New System.Drawing.Point(569, 3)
        Me.txbDSWrite_3.Name = "txbDSWrite_3"
        Me.txbDSWrite_3.Size = New System.Drawing.Size(170, 40)
        Me.txbDSWrite_3.TabIndex = 158
        '
        'gbHFTest
        '
        Me.gbHFTest.Controls.Add(Me.pnBat)
        Me.gbHFTest.Controls.Add(Me.pnTemp)
        Me.gbHFTest.Controls.Add(Me.pnHF)
        Me.gbHFTest.Controls.Add(Me.pnHFtest)
        Me.gbHFTest.Controls.Add(Me.pnTDreg)
        Me.gbHFTest.Controls.Add(Me.pnDBreg)
        Me.gbHFTest.Location = New System.Drawing.Point(5, 240)
        Me.gbHFTest.Name = "gbHFTest"
        Me.gbHFTest.Size = New System.Drawing.Size(1085, 745)
        Me.gbHFTest.TabIndex = 159
        Me.gbHFTest.Text = "생산 HF"
        Me.gbHFTest.Visible = False
        '
        'pnBat
        '
        Me.pnBat.Controls.Add(Me.lbBat)
        Me.pnBat.Controls.Add(Me.txbBat)
        Me.pnBat.Location = New System.Drawing.Point(8, 22)
        Me.pnBat.Name = "pnBat"
        Me.pnBat.Size = New System.Drawing.Size(252, 46)
        Me.pnBat.TabIndex = 160
        '
        'lbBat
        '
        Me.lbBat.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbBat.Location = New System.Drawing.Point(3, 3)
        Me.lbBat.Name = "lbBat"
        Me.lbBat.AutoSize = True
        Me.lbBat.Size = New System.Drawing.Size(72, 30)
        Me.lbBat.TabIndex = 161
        Me.lbBat.Text = "배터리"
        '
        'txbBat
        '
        Me.txbBat.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbBat.ReadOnly = True
        Me.txbBat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbBat.Location = New System.Drawing.Point(79, 3)
        Me.txbBat.Name = "txbBat"
        Me.txbBat.Size = New System.Drawing.Size(170, 40)
        Me.txbBat.TabIndex = 162
        '
        'pnTemp
        '
        Me.pnTemp.Controls.Add(Me.lbTemp)
        Me.pnTemp.Controls.Add(Me.txbTemp)
        Me.pnTemp.Location = New System.Drawing.Point(266, 22)
        Me.pnTemp.Name = "pnTemp"
        Me.pnTemp.Size = New System.Drawing.Size(238, 46)
        Me.pnTemp.TabIndex = 163
        '
        'lbTemp
        '
        Me.lbTemp.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbTemp.Location = New System.Drawing.Point(3, 3)
        Me.lbTemp.Name = "lbTemp"
        Me.lbTemp.AutoSize = True
        Me.lbTemp.Size = New System.Drawing.Size(58, 30)
        Me.lbTemp.TabIndex = 164
        Me.lbTemp.Text = "온도"
        '
        'txbTemp
        '
        Me.txbTemp.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbTemp.ReadOnly = True
        Me.txbTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbTemp.Location = New System.Drawing.Point(65, 3)
        Me.txbTemp.Name = "txbTemp"
        Me.txbTemp.Size = New System.Drawing.Size(170, 40)
        Me.txbTemp.TabIndex = 165
        '
        'pnHF
        '
        Me.pnHF.Controls.Add(Me.lbHF)
        Me.pnHF.Controls.Add(Me.txbHFresult)
        Me.pnHF.Location = New System.Drawing.Point(8, 74)
        Me.pnHF.Name = "pnHF"
        Me.pnHF.Size = New System.Drawing.Size(242, 46)
        Me.pnHF.TabIndex = 166
        '
        'lbHF
        '
        Me.lbHF.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbHF.Location = New System.Drawing.Point(3, 3)
        Me.lbHF.Name = "lbHF"
        Me.lbHF.AutoSize = True
        Me.lbHF.Size = New System.Drawing.Size(62, 30)
        Me.lbHF.TabIndex = 167
        Me.lbHF.Text = "HIFU"
        '
        'txbHFresult
        '
        Me.txbHFresult.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbHFresult.ReadOnly = True
        Me.txbHFresult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbHFresult.Location = New System.Drawing.Point(69, 3)
        Me.txbHFresult.Name = "txbHFresult"
        Me.txbHFresult.Size = New System.Drawing.Size(170, 40)
        Me.txbHFresult.TabIndex = 168
        '
        'pnHFtest
        '
        Me.pnHFtest.Controls.Add(Me.lbHFtest1)
        Me.pnHFtest.Controls.Add(Me.txbHFtest1)
        Me.pnHFtest.Controls.Add(Me.lbHFtest2)
        Me.pnHFtest.Controls.Add(Me.txbHFtest2)
        Me.pnHFtest.Controls.Add(Me.lbHFtest3)
        Me.pnHFtest.Controls.Add(Me.txbHFtest3)
        Me.pnHFtest.Location = New System.Drawing.Point(256, 74)
        Me.pnHFtest.Name = "pnHFtest"
        Me.pnHFtest.Size = New System.Drawing.Size(722, 46)
        Me.pnHFtest.TabIndex = 169
        '
        'lbHFtest1
        '
        Me.lbHFtest1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbHFtest1.Location = New System.Drawing.Point(3, 3)
        Me.lbHFtest1.Name = "lbHFtest1"
        Me.lbHFtest1.AutoSize = True
        Me.lbHFtest1.Size = New System.Drawing.Size(62, 30)
        Me.lbHFtest1.TabIndex = 170
        Me.lbHFtest1.Text = "6850"
        '
        'txbHFtest1
        '
        Me.txbHFtest1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbHFtest1.ReadOnly = True
        Me.txbHFtest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbHFtest1.Location = New System.Drawing.Point(69, 3)
        Me.txbHFtest1.Name = "txbHFtest1"
        Me.txbHFtest1.Size = New System.Drawing.Size(170, 40)
        Me.txbHFtest1.TabIndex = 171
        '
        'lbHFtest2
        '
        Me.lbHFtest2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbHFtest2.Location = New System.Drawing.Point(243, 3)
        Me.lbHFtest2.Name = "lbHFtest2"
        Me.lbHFtest2.AutoSize = True
        Me.lbHFtest2.Size = New System.Drawing.Size(62, 30)
        Me.lbHFtest2.TabIndex = 172
        Me.lbHFtest2.Text = "7000"
        '
        'txbHFtest2
        '
        Me.txbHFtest2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbHFtest2.ReadOnly = True
        Me.txbHFtest2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbHFtest2.Location = New System.Drawing.Point(309, 3)
        Me.txbHFtest2.Name = "txbHFtest2"
        Me.txbHFtest2.Size = New System.Drawing.Size(170, 40)
        Me.txbHFtest2.TabIndex = 173
        '
        'lbHFtest3
        '
        Me.lbHFtest3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbHFtest3.Location = New System.Drawing.Point(483, 3)
        Me.lbHFtest3.Name = "lbHFtest3"
        Me.lbHFtest3.AutoSize = True
        Me.lbHFtest3.Size = New System.Drawing.Size(62, 30)
        Me.lbHFtest3.TabIndex = 174
        Me.lbHFtest3.Text = "7150"
        '
        'txbHFtest3
        '
        Me.txbHFtest3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbHFtest3.ReadOnly = True
        Me.txbHFtest3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbHFtest3.Location = New System.Drawing.Point(549, 3)
        Me.txbHFtest3.Name = "txbHFtest3"
        Me.txbHFtest3.Size = New System.Drawing.Size(170, 40)
        Me.txbHFtest3.TabIndex = 175
        '
        'pnTDreg
        '
        Me.pnTDreg.Controls.Add(Me.lbTDreg)
        Me.pnTDreg.Controls.Add(Me.txbTDreg)
        Me.pnTDreg.Location = New System.Drawing.Point(8, 126)
        Me.pnTDreg.Name = "pnTDreg"
        Me.pnTDreg.Size = New System.Drawing.Size(274, 46)
        Me.pnTDreg.TabIndex = 176
        '
        'lbTDreg
        '
        Me.lbTDreg.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbTDreg.Location = New System.Drawing.Point(3, 3)
        Me.lbTDreg.Name = "lbTDreg"
        Me.lbTDreg.AutoSize = True
        Me.lbTDreg.Size = New System.Drawing.Size(94, 30)
        Me.lbTDreg.TabIndex = 177
        Me.lbTDreg.Text = "정보 입력"
        '
        'txbTDreg
        '
        Me.txbTDreg.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbTDreg.ReadOnly = True
        Me.txbTDreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbTDreg.Location = New System.Drawing.Point(101, 3)
        Me.txbTDreg.Name = "txbTDreg"
        Me.txbTDreg.Size = New System.Drawing.Size(170, 40)
        Me.txbTDreg.TabIndex = 178
        '
        'pnDBreg
        '
        Me.pnDBreg.Controls.Add(Me.lbDBreg)
        Me.pnDBreg.Controls.Add(Me.txbDBreg)
        Me.pnDBreg.Location = New System.Drawing.Point(288, 126)
        Me.pnDBreg.Name = "pnDBreg"
        Me.pnDBreg.Size = New System.Drawing.Size(262, 46)
        Me.pnDBreg.TabIndex = 179
        '
        'lbDBreg
        '
        Me.lbDBreg.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbDBreg.Location = New System.Drawing.Point(3, 3)
        Me.lbDBreg.Name = "lbDBreg"
        Me.lbDBreg.AutoSize = True
        Me.lbDBreg.Size = New System.Drawing.Size(82, 30)
        Me.lbDBreg.TabIndex = 180
        Me.lbDBreg.Text = "DB 저장"
        '
        'txbDBreg
        '
        Me.txbDBreg.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbDBreg.ReadOnly = True
        Me.txbDBreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbDBreg.Location = New System.Drawing.Point(89, 3)
        Me.txbDBreg.Name = "txbDBreg"
        Me.txbDBreg.Size = New System.Drawing.Size(170, 40)
        Me.txbDBreg.TabIndex = 181
        '
        'gbRFMCEP
        '
        Me.gbRFMCEP.Controls.Add(Me.pnRF)
        Me.gbRFMCEP.Controls.Add(Me.pnRFtest)
        Me.gbRFMCEP.Controls.Add(Me.pnMC)
        Me.gbRFMCEP.Controls.Add(Me.pnEP)
        Me.gbRFMCEP.Controls.Add(Me.pnEPtest)
        Me.gbRFMCEP.Location = New System.Drawing.Point(5, 240)
        Me.gbRFMCEP.Name = "gbRFMCEP"
        Me.gbRFMCEP.Size = New System.Drawing.Size(1085, 745)
        Me.gbRFMCEP.TabIndex = 182
        Me.gbRFMCEP.Text = "생산 RF / MC / EP"
        Me.gbRFMCEP.Visible = False
        '
        'pnRF
        '
        Me.pnRF.Controls.Add(Me.lbRFresult)
        Me.pnRF.Controls.Add(Me.txbRFresult)
        Me.pnRF.Location = New System.Drawing.Point(8, 22)
        Me.pnRF.Name = "pnRF"
        Me.pnRF.Size = New System.Drawing.Size(226, 46)
        Me.pnRF.TabIndex = 183
        '
        'lbRFresult
        '
        Me.lbRFresult.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbRFresult.Location = New System.Drawing.Point(3, 3)
        Me.lbRFresult.Name = "lbRFresult"
        Me.lbRFresult.AutoSize = True
        Me.lbRFresult.Size = New System.Drawing.Size(46, 30)
        Me.lbRFresult.TabIndex = 184
        Me.lbRFresult.Text = "RF"
        '
        'txbRFresult
        '
        Me.txbRFresult.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbRFresult.ReadOnly = True
        Me.txbRFresult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbRFresult.Location = New System.Drawing.Point(53, 3)
        Me.txbRFresult.Name = "txbRFresult"
        Me.txbRFresult.Size = New System.Drawing.Size(170, 40)
        Me.txbRFresult.TabIndex = 185
        '
        'pnRFtest
        '
        Me.pnRFtest.Controls.Add(Me.lbRFtest1)
        Me.pnRFtest.Controls.Add(Me.txbRFtest1)
        Me.pnRFtest.Controls.Add(Me.lbRFtest2)
        Me.pnRFtest.Controls.Add(Me.txbRFtest2)
        Me.pnRFtest.Controls.Add(Me.lbRFtest3)
        Me.pnRFtest.Controls.Add(Me.txbRFtest3)
        Me.pnRFtest.Location = New System.Drawing.Point(240, 22)
        Me.pnRFtest.Name = "pnRFtest"
        Me.pnRFtest.Size = New System.Drawing.Size(722, 46)
        Me.pnRFtest.TabIndex = 186
        '
        'lbRFtest1
        '
        Me.lbRFtest1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbRFtest1.Location = New System.Drawing.Point(3, 3)
        Me.lbRFtest1.Name = "lbRFtest1"
        Me.lbRFtest1.AutoSize = True
        Me.lbRFtest1.Size = New System.Drawing.Size(62, 30)
        Me.lbRFtest1.TabIndex = 187
        Me.lbRFtest1.Text = "RF 1"
        '
        'txbRFtest1
        '
        Me.txbRFtest1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbRFtest1.ReadOnly = True
        Me.txbRFtest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbRFtest1.Location = New System.Drawing.Point(69, 3)
        Me.txbRFtest1.Name = "txbRFtest1"
        Me.txbRFtest1.Size = New System.Drawing.Size(170, 40)
        Me.txbRFtest1.TabIndex = 188
        '
        'lbRFtest2
        '
        Me.lbRFtest2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbRFtest2.Location = New System.Drawing.Point(243, 3)
        Me.lbRFtest2.Name = "lbRFtest2"
        Me.lbRFtest2.AutoSize = True
        Me.lbRFtest2.Size = New System.Drawing.Size(62, 30)
        Me.lbRFtest2.TabIndex = 189
        Me.lbRFtest2.Text = "RF 2"
        '
        'txbRFtest2
        '
        Me.txbRFtest2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbRFtest2.ReadOnly = True
        Me.txbRFtest2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbRFtest2.Location = New System.Drawing.Point(309, 3)
        Me.txbRFtest2.Name = "txbRFtest2"
        Me.txbRFtest2.Size = New System.Drawing.Size(170, 40)
        Me.txbRFtest2.TabIndex = 190
        '
        'lbRFtest3
        '
        Me.lbRFtest3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbRFtest3.Location = New System.Drawing.Point(483, 3)
        Me.lbRFtest3.Name = "lbRFtest3"
        Me.lbRFtest3.AutoSize = True
        Me.lbRFtest3.Size = New System.Drawing.Size(62, 30)
        Me.lbRFtest3.TabIndex = 191
        Me.lbRFtest3.Text = "RF 3"
        '
        'txbRFtest3
        '
        Me.txbRFtest3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbRFtest3.ReadOnly = True
        Me.txbRFtest3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbRFtest3.Location = New System.Drawing.Point(549, 3)
        Me.txbRFtest3.Name = "txbRFtest3"
        Me.txbRFtest3.Size = New System.Drawing.Size(170, 40)
        Me.txbRFtest3.TabIndex = 192
        '
        'pnMC
        '
        Me.pnMC.Controls.Add(Me.lbMCresult)
        Me.pnMC.Controls.Add(Me.txbMCresult)
        Me.pnMC.Location = New System.Drawing.Point(8, 74)
        Me.pnMC.Name = "pnMC"
        Me.pnMC.Size = New System.Drawing.Size(226, 46)
        Me.pnMC.TabIndex = 193
        '
        'lbMCresult
        '
        Me.lbMCresult.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbMCresult.Location = New System.Drawing.Point(3, 3)
        Me.lbMCresult.Name = "lbMCresult"
        Me.lbMCresult.AutoSize = True
        Me.lbMCresult.Size = New System.Drawing.Size(46, 30)
        Me.lbMCresult.TabIndex = 194
        Me.lbMCresult.Text = "MC"
        '
        'txbMCresult
        '
        Me.txbMCresult.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbMCresult.ReadOnly = True
        Me.txbMCresult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbMCresult.Location = New System.Drawing.Point(53, 3)
        Me.txbMCresult.Name = "txbMCresult"
        Me.txbMCresult.Size = New System.Drawing.Size(170, 40)
        Me.txbMCresult.TabIndex = 195
        '
        'pnEP
        '
        Me.pnEP.Controls.Add(Me.lbEPresult)
        Me.pnEP.Controls.Add(Me.txbEPresult)
        Me.pnEP.Location = New System.Drawing.Point(8, 126)
        Me.pnEP.Name = "pnEP"
        Me.pnEP.Size = New System.Drawing.Size(226, 46)
        Me.pnEP.TabIndex = 196
        '
        'lbEPresult
        '
        Me.lbEPresult.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbEPresult.Location = New System.Drawing.Point(3, 3)
        Me.lbEPresult.Name = "lbEPresult"
        Me.lbEPresult.AutoSize = True
        Me.lbEPresult.Size = New System.Drawing.Size(46, 30)
        Me.lbEPresult.TabIndex = 197
        Me.lbEPresult.Text = "EP"
        '
        'txbEPresult
        '
        Me.txbEPresult.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbEPresult.ReadOnly = True
        Me.txbEPresult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEPresult.Location = New System.Drawing.Point(53, 3)
        Me.txbEPresult.Name = "txbEPresult"
        Me.txbEPresult.Size = New System.Drawing.Size(170, 40)
        Me.txbEPresult.TabIndex = 198
        '
        'pnEPtest
        '
        Me.pnEPtest.Controls.Add(Me.lbEPtest1)
        Me.pnEPtest.Controls.Add(Me.txbEPtest1)
        Me.pnEPtest.Controls.Add(Me.lbEPtest2)
        Me.pnEPtest.Controls.Add(Me.txbEPtest2)
        Me.pnEPtest.Controls.Add(Me.lbEPtest3)
        Me.pnEPtest.Controls.Add(Me.txbEPtest3)
        Me.pnEPtest.Location = New System.Drawing.Point(240, 126)
        Me.pnEPtest.Name = "pnEPtest"
        Me.pnEPtest.Size = New System.Drawing.Size(722, 46)
        Me.pnEPtest.TabIndex = 199
        '
        'lbEPtest1
        '
        Me.lbEPtest1.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbEPtest1.Location = New System.Drawing.Point(3, 3)
        Me.lbEPtest1.Name = "lbEPtest1"
        Me.lbEPtest1.AutoSize = True
        Me.lbEPtest1.Size = New System.Drawing.Size(62, 30)
        Me.lbEPtest1.TabIndex = 200
        Me.lbEPtest1.Text = "EP 1"
        '
        'txbEPtest1
        '
        Me.txbEPtest1.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbEPtest1.ReadOnly = True
        Me.txbEPtest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEPtest1.Location = New System.Drawing.Point(69, 3)
        Me.txbEPtest1.Name = "txbEPtest1"
        Me.txbEPtest1.Size = New System.Drawing.Size(170, 40)
        Me.txbEPtest1.TabIndex = 201
        '
        'lbEPtest2
        '
        Me.lbEPtest2.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbEPtest2.Location = New System.Drawing.Point(243, 3)
        Me.lbEPtest2.Name = "lbEPtest2"
        Me.lbEPtest2.AutoSize = True
        Me.lbEPtest2.Size = New System.Drawing.Size(62, 30)
        Me.lbEPtest2.TabIndex = 202
        Me.lbEPtest2.Text = "EP 2"
        '
        'txbEPtest2
        '
        Me.txbEPtest2.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbEPtest2.ReadOnly = True
        Me.txbEPtest2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEPtest2.Location = New System.Drawing.Point(309, 3)
        Me.txbEPtest2.Name = "txbEPtest2"
        Me.txbEPtest2.Size = New System.Drawing.Size(170, 40)
        Me.txbEPtest2.TabIndex = 203
        '
        'lbEPtest3
        '
        Me.lbEPtest3.Font = New System.Drawing.Font("Gulim", 14!, System.Drawing.FontStyle.Bold)
        Me.lbEPtest3.Location = New System.Drawing.Point(483, 3)
        Me.lbEPtest3.Name = "lbEPtest3"
        Me.lbEPtest3.AutoSize = True
        Me.lbEPtest3.Size = New System.Drawing.Size(62, 30)
        Me.lbEPtest3.TabIndex = 204
        Me.lbEPtest3.Text = "EP 3"
        '
        'txbEPtest3
        '
        Me.txbEPtest3.Font = New System.Drawing.Font("Gulim", 18!, System.Drawing.FontStyle.Bold)
        Me.txbEPtest3.ReadOnly = True
        Me.txbEPtest3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbEPtest3.Location = New System.Drawing.Point(549, 3)
        Me.txbEPtest3.Name = "txbEPtest3"
        Me.txbEPtest3.Size = New System.Drawing.Size(170, 40)
        Me.txbEPtest3.TabIndex = 205
        '
        'gbRunCount
        '
        Me.gbRunCount.Controls.Add(Me.lbDayCount)
        Me.gbRunCount.Controls.Add(Me.txbDayCount)
        Me.gbRunCount.Controls.Add(Me.lbOkCount)
        Me.gbRunCount.Controls.Add(Me.txbOkCount)
        Me.gbRunCount.Controls.Add(Me.lbNgCount)
        Me.gbRunCount.Controls.Add(Me.txbNgCount)
        Me.gbRunCount.Location = New System.Drawing.Point(1100, 690)
        Me.gbRunCount.Name = "gbRunCount"
        Me.gbRunCount.Size = New System.Drawing.Size(810, 150)
        Me.gbRunCount.TabIndex = 206
        Me.gbRunCount.Text = "오늘 수량"
        '
        'lbDayCount
        '
        Me.lbDayCount.Font = New System.Drawing.Font("Gulim", 16!, System.Drawing.FontStyle.Bold)
        Me.lbDayCount.Location = New System.Drawing.Point(20, 40)
        Me.lbDayCount.Name = "lbDayCount"
        Me.lbDayCount.AutoSize = True
        Me.lbDayCount.Size = New System.Drawing.Size(24, 20)
        Me.lbDayCount.TabIndex = 207
        Me.lbDayCount.Text = "총"
        '
        'txbDayCount
        '
        Me.txbDayCount.Font = New System.Drawing.Font("Gulim", 20!, System.Drawing.FontStyle.Bold)
        Me.txbDayCount.Location = New System.Drawing.Point(90, 35)
        Me.txbDayCount.ReadOnly = True
        Me.txbDayCount.Name = "txbDayCount"
        Me.txbDayCount.Size = New System.Drawing.Size(160, 25)
        Me.txbDayCount.TabIndex = 208
        '
        'lbOkCount
        '
        Me.lbOkCount.Font = New System.Drawing.Font("Gulim", 16!, System.Drawing.FontStyle.Bold)
        Me.lbOkCount.Location = New System.Drawing.Point(280, 40)
        Me.lbOkCount.Name = "lbOkCount"
        Me.lbOkCount.AutoSize = True
        Me.lbOkCount.Size = New System.Drawing.Size(26, 20)
        Me.lbOkCount.TabIndex = 209
        Me.lbOkCount.Text = "OK"
        '
        'txbOkCount
        '
        Me.txbOkCount.Font = New System.Drawing.Font("Gulim", 20!, System.Drawing.FontStyle.Bold)
        Me.txbOkCount.Location = New System.Drawing.Point(350, 35)
        Me.txbOkCount.ReadOnly = True
        Me.txbOkCount.Name = "txbOkCount"
        Me.txbOkCount.Size = New System.Drawing.Size(160, 25)
        Me.txbOkCount.TabIndex = 210
        '
        'lbNgCount
        '
        Me.lbNgCount.Font = New System.Drawing.Font("Gulim", 16!, System.Drawing.FontStyle.Bold)
        Me.lbNgCount.Location = New System.Drawing.Point(540, 40)
        Me.lbNgCount.Name = "lbNgCount"
        Me.lbNgCount.AutoSize = True
        Me.lbNgCount.Size = New System.Drawing.Size(26, 20)
        Me.lbNgCount.TabIndex = 211
        Me.lbNgCount.Text = "NG"
        '
        'txbNgCount
        '
        Me.txbNgCount.Font = New System.Drawing.Font("Gulim", 20!, System.Drawing.FontStyle.Bold)
        Me.txbNgCount.Location = New System.Drawing.Point(610, 35)
        Me.txbNgCount.ReadOnly = True
        Me.txbNgCount.Name = "txbNgCount"
        Me.txbNgCount.Size = New System.Drawing.Size(160, 25)
        Me.txbNgCount.TabIndex = 212
        '
        'txbCmdWindow
        '
        Me.txbCmdWindow.Location = New System.Drawing.Point(1100, 245)
        Me.txbCmdWindow.Multiline = True
        Me.txbCmdWindow.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txbCmdWindow.Name = "txbCmdWindow"
        Me.txbCmdWindow.Size = New System.Drawing.Size(810, 440)
        Me.txbCmdWindow.TabIndex = 213
        '
        'btnRun
        '
        Me.btnRun.Font = New System.Drawing.Font("Gulim", 36!, System.Drawing.FontStyle.Bold)
        Me.btnRun.Location = New System.Drawing.Point(1100, 850)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(810, 135)
        Me.btnRun.TabIndex = 214
        Me.btnRun.Text = "RUN"
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'pnOption
        '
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
        Me.pnOption.Location = New System.Drawing.Point(0, 0)
        Me.pnOption.Name = "pnOption"
        Me.pnOption.Size = New System.Drawing.Size(1920, 1080)
        Me.pnOption.TabIndex = 215
        Me.pnOption.Visible = False
        '
        'rdbSort
        '
        Me.rdbSort.Location = New System.Drawing.Point(10, 10)
        Me.rdbSort.Name = "rdbSort"
        Me.rdbSort.AutoSize = True
        Me.rdbSort.Size = New System.Drawing.Size(106, 24)
        Me.rdbSort.TabIndex = 216
        Me.rdbSort.Text = "검사 포인트"
        Me.rdbSort.UseVisualStyleBackColor = True
        Me.rdbSort.Checked = True
        '
        'rdbRF
        '
        Me.rdbRF.Location = New System.Drawing.Point(160, 10)
        Me.rdbRF.Name = "rdbRF"
        Me.rdbRF.AutoSize = True
        Me.rdbRF.Size = New System.Drawing.Size(80, 24)
        Me.rdbRF.TabIndex = 217
        Me.rdbRF.Text = "RF 설정"
        Me.rdbRF.UseVisualStyleBackColor = True
        '
        'rdbMC
        '
        Me.rdbMC.Location = New System.Drawing.Point(310, 10)
        Me.rdbMC.Name = "rdbMC"
        Me.rdbMC.AutoSize = True
        Me.rdbMC.Size = New System.Drawing.Size(80, 24)
        Me.rdbMC.TabIndex = 218
        Me.rdbMC.Text = "MC 설정"
        Me.rdbMC.UseVisualStyleBackColor = True
        '
        'gbView
        '
        Me.gbView.Controls.Add(Me.rdbLed)
        Me.gbView.Controls.Add(Me.rdbTestMode)
        Me.gbView.Location = New System.Drawing.Point(1115, 2)
        Me.gbView.Name = "gbView"
        Me.gbView.Size = New System.Drawing.Size(400, 42)
        Me.gbView.TabIndex = 219
        Me.gbView.Text = "LED / 테스트 모드"
        '
        'rdbLed
        '
        Me.rdbLed.Location = New System.Drawing.Point(10, 16)
        Me.rdbLed.Name = "rdbLed"
        Me.rdbLed.AutoSize = True
        Me.rdbLed.Size = New System.Drawing.Size(52, 24)
        Me.rdbLed.TabIndex = 220
        Me.rdbLed.Text = "LED"
        Me.rdbLed.UseVisualStyleBackColor = True
        '
        'rdbTestMode
        '
        Me.rdbTestMode.Location = New System.Drawing.Point(150, 16)
        Me.rdbTestMode.Name = "rdbTestMode"
        Me.rdbTestMode.AutoSize = True
        Me.rdbTestMode.Size = New System.Drawing.Size(106, 24)
        Me.rdbTestMode.TabIndex = 221
        Me.rdbTestMode.Text = "테스트 모드"
        Me.rdbTestMode.UseVisualStyleBackColor = True
        Me.rdbTestMode.Checked = True
        '
        'gbChkPoint
        '
        Me.gbChkPoint.Controls.Add(Me.gbStandard)
        Me.gbChkPoint.Location = New System.Drawing.Point(5, 45)
        Me.gbChkPoint.Name = "gbChkPoint"
        Me.gbChkPoint.Size = New System.Drawing.Size(1100, 1000)
        Me.gbChkPoint.TabIndex = 222
        Me.gbChkPoint.Text = "검사 포인트"
        '
        'gbStandard
        '
        Me.gbStandard.Controls.Add(Me.lbMAX)
        Me.gbStandard.Controls.Add(Me.rdbStdMax)
        Me.gbStandard.Controls.Add(Me.lbALTO)
        Me.gbStandard.Controls.Add(Me.rdbStdAl)
        Me.gbStandard.Controls.Add(Me.pnStandard_Max)
        Me.gbStandard.Controls.Add(Me.pnStandard_Al)
        Me.gbStandard.Controls.Add(Me.gbDSStandard)
        Me.gbStandard.Location = New System.Drawing.Point(8, 22)
        Me.gbStandard.Name = "gbStandard"
        Me.gbStandard.Size = New System.Drawing.Size(1076, 865)
        Me.gbStandard.TabIndex = 223
        Me.gbStandard.Text = "판정 기준"
        '
        'lbMAX
        '
        Me.lbMAX.Location = New System.Drawing.Point(8, 22)
        Me.lbMAX.Name = "lbMAX"
        Me.lbMAX.AutoSize = True
        Me.lbMAX.Size = New System.Drawing.Size(34, 20)
        Me.lbMAX.TabIndex = 224
        Me.lbMAX.Text = "MAX"
        '
        'rdbStdMax
        '
        Me.rdbStdMax.Location = New System.Drawing.Point(48, 22)
        Me.rdbStdMax.Name = "rdbStdMax"
        Me.rdbStdMax.AutoSize = True
        Me.rdbStdMax.Size = New System.Drawing.Size(88, 24)
        Me.rdbStdMax.TabIndex = 225
        Me.rdbStdMax.Text = "MAX 기준"
        Me.rdbStdMax.UseVisualStyleBackColor = True
        '
        'lbALTO
        '
        Me.lbALTO.Location = New System.Drawing.Point(142, 22)
        Me.lbALTO.Name = "lbALTO"
        Me.lbALTO.AutoSize = True
        Me.lbALTO.Size = New System.Drawing.Size(42, 20)
        Me.lbALTO.TabIndex = 226
        Me.lbALTO.Text = "ALTO"
        '
        'rdbStdAl
        '
        Me.rdbStdAl.Location = New System.Drawing.Point(190, 22)
        Me.rdbStdAl.Name = "rdbStdAl"
        Me.rdbStdAl.AutoSize = True
        Me.rdbStdAl.Size = New System.Drawing.Size(96, 24)
        Me.rdbStdAl.TabIndex = 227
        Me.rdbStdAl.Text = "ALTO 기준"
        Me.rdbStdAl.UseVisualStyleBackColor = True
        '
        'pnStandard_Max
        '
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
        Me.pnStandard_Max.Location = New System.Drawing.Point(8, 52)
        Me.pnStandard_Max.Name = "pnStandard_Max"
        Me.pnStandard_Max.Size = New System.Drawing.Size(1060, 205)
        Me.pnStandard_Max.TabIndex = 228
        '
        'lbFirmVer
        '
        Me.lbFirmVer.Location = New System.Drawing.Point(3, 7)
        Me.lbFirmVer.Name = "lbFirmVer"
        Me.lbFirmVer.AutoSize = True
        Me.lbFirmVer.Size = New System.Drawing.Size(76, 20)
        Me.lbFirmVer.TabIndex = 229
        Me.lbFirmVer.Text = "Firmware"
        '
        'txbFirmVer
        '
        Me.txbFirmVer.Location = New System.Drawing.Point(79, 3)
        Me.txbFirmVer.Name = "txbFirmVer"
        Me.txbFirmVer.Size = New System.Drawing.Size(90, 25)
        Me.txbFirmVer.TabIndex = 230
        '
        'lbBatMin
        '
        Me.lbBatMin.Location = New System.Drawing.Point(173, 7)
        Me.lbBatMin.Name = "lbBatMin"
        Me.lbBatMin.AutoSize = True
        Me.lbBatMin.Size = New System.Drawing.Size(90, 20)
        Me.lbBatMin.TabIndex = 231
        Me.lbBatMin.Text = "배터리 최소"
        '
        'txbBatMin
        '
        Me.txbBatMin.Location = New System.Drawing.Point(263, 3)
        Me.txbBatMin.Name = "txbBatMin"
        Me.txbBatMin.Size = New System.Drawing.Size(90, 25)
        Me.txbBatMin.TabIndex = 232
        '
        'lbBatMax
        '
        Me.lbBatMax.Location = New System.Drawing.Point(357, 7)
        Me.lbBatMax.Name = "lbBatMax"
        Me.lbBatMax.AutoSize = True
        Me.lbBatMax.Size = New System.Drawing.Size(40, 20)
        Me.lbBatMax.TabIndex = 233
        Me.lbBatMax.Text = "최대"
        '
        'txbBatMax
        '
        Me.txbBatMax.Location = New System.Drawing.Point(397, 3)
        Me.txbBatMax.Name = "txbBatMax"
        Me.txbBatMax.Size = New System.Drawing.Size(90, 25)
        Me.txbBatMax.TabIndex = 234
        '
        'lbTpDevMin
        '
        Me.lbTpDevMin.Location = New System.Drawing.Point(491, 7)
        Me.lbTpDevMin.Name = "lbTpDevMin"
        Me.lbTpDevMin.AutoSize = True
        Me.lbTpDevMin.Size = New System.Drawing.Size(140, 20)
        Me.lbTpDevMin.TabIndex = 235
        Me.lbTpDevMin.Text = "디바이스 온도 최소"
        '
        'txbTpDevMin
        '
        Me.txbTpDevMin.Location = New System.Drawing.Point(631, 3)
        Me.txbTpDevMin.Name = "txbTpDevMin"
        Me.txbTpDevMin.Size = New System.Drawing.Size(90, 25)
        Me.txbTpDevMin.TabIndex = 236
        '
        'lbTpDevMax
        '
        Me.lbTpDevMax.Location = New System.Drawing.Point(725, 7)
        Me.lbTpDevMax.Name = "lbTpDevMax"
        Me.lbTpDevMax.AutoSize = True
        Me.lbTpDevMax.Size = New System.Drawing.Size(40, 20)
        Me.lbTpDevMax.TabIndex = 237
        Me.lbTpDevMax.Text = "최대"
        '
        'txbTpDevMax
        '
        Me.txbTpDevMax.Location = New System.Drawing.Point(765, 3)
        Me.txbTpDevMax.Name = "txbTpDevMax"
        Me.txbTpDevMax.Size = New System.Drawing.Size(90, 25)
        Me.txbTpDevMax.TabIndex = 238
        '
        'lbTpCartMin
        '
        Me.lbTpCartMin.Location = New System.Drawing.Point(3, 36)
        Me.lbTpCartMin.Name = "lbTpCartMin"
        Me.lbTpCartMin.AutoSize = True
        Me.lbTpCartMin.Size = New System.Drawing.Size(140, 20)
        Me.lbTpCartMin.TabIndex = 239
        Me.lbTpCartMin.Text = "카트리지 온도 최소"
        '
        'txbTpCartMin
        '
        Me.txbTpCartMin.Location = New System.Drawing.Point(143, 32)
        Me.txbTpCartMin.Name = "txbTpCartMin"
        Me.txbTpCartMin.Size = New System.Drawing.Size(90, 25)
        Me.txbTpCartMin.TabIndex = 240
        '
        'lbTpCartMax
        '
        Me.lbTpCartMax.Location = New System.Drawing.Point(237, 36)
        Me.lbTpCartMax.Name = "lbTpCartMax"
        Me.lbTpCartMax.AutoSize = True
        Me.lbTpCartMax.Size = New System.Drawing.Size(40, 20)
        Me.lbTpCartMax.TabIndex = 241
        Me.lbTpCartMax.Text = "최대"
        '
        'txbTpCartMax
        '
        Me.txbTpCartMax.Location = New System.Drawing.Point(277, 32)
        Me.txbTpCartMax.Name = "txbTpCartMax"
        Me.txbTpCartMax.Size = New System.Drawing.Size(90, 25)
        Me.txbTpCartMax.TabIndex = 242
        '
        'lbHFOutMin
        '
        Me.lbHFOutMin.Location = New System.Drawing.Point(371, 36)
        Me.lbHFOutMin.Name = "lbHFOutMin"
        Me.lbHFOutMin.AutoSize = True
        Me.lbHFOutMin.Size = New System.Drawing.Size(100, 20)
        Me.lbHFOutMin.TabIndex = 243
        Me.lbHFOutMin.Text = "HF 출력 최소"
        '
        'txbHFOutMin
        '
        Me.txbHFOutMin.Location = New System.Drawing.Point(471, 32)
        Me.txbHFOutMin.Name = "txbHFOutMin"
        Me.txbHFOutMin.Size = New System.Drawing.Size(90, 25)
        Me.txbHFOutMin.TabIndex = 244
        '
        'lbHFOutMax
        '
        Me.lbHFOutMax.Location = New System.Drawing.Point(565, 36)
        Me.lbHFOutMax.Name = "lbHFOutMax"
        Me.lbHFOutMax.AutoSize = True
        Me.lbHFOutMax.Size = New System.Drawing.Size(40, 20)
        Me.lbHFOutMax.TabIndex = 245
        Me.lbHFOutMax.Text = "최대"
        '
        'txbHFOutMax
        '
        Me.txbHFOutMax.Location = New System.Drawing.Point(605, 32)
        Me.txbHFOutMax.Name = "txbHFOutMax"
        Me.txbHFOutMax.Size = New System.Drawing.Size(90, 25)
        Me.txbHFOutMax.TabIndex = 246
        '
        'lbHFMin
        '
        Me.lbHFMin.Location = New System.Drawing.Point(699, 36)
        Me.lbHFMin.Name = "lbHFMin"
        Me.lbHFMin.AutoSize = True
        Me.lbHFMin.Size = New System.Drawing.Size(100, 20)
        Me.lbHFMin.TabIndex = 247
        Me.lbHFMin.Text = "HF 단계 차이"
        '
        'txbHFMin
        '
        Me.txbHFMin.Location = New System.Drawing.Point(799, 32)
        Me.txbHFMin.Name = "txbHFMin"
        Me.txbHFMin.Size = New System.Drawing.Size(90, 25)
        Me.txbHFMin.TabIndex = 248
        '
        'lbRFVRmin1
        '
        Me.lbRFVRmin1.Location = New System.Drawing.Point(893, 36)
        Me.lbRFVRmin1.Name = "lbRFVRmin1"
        Me.lbRFVRmin1.AutoSize = True
        Me.lbRFVRmin1.Size = New System.Drawing.Size(72, 20)
        Me.lbRFVRmin1.TabIndex = 249
        Me.lbRFVRmin1.Text = "RF1 최소"
        '
        'txbRFVRmin1
        '
        Me.txbRFVRmin1.Location = New System.Drawing.Point(965, 32)
        Me.txbRFVRmin1.Name = "txbRFVRmin1"
        Me.txbRFVRmin1.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmin1.TabIndex = 250
        '
        'lbRFVRmax1
        '
        Me.lbRFVRmax1.Location = New System.Drawing.Point(3, 65)
        Me.lbRFVRmax1.Name = "lbRFVRmax1"
        Me.lbRFVRmax1.AutoSize = True
        Me.lbRFVRmax1.Size = New System.Drawing.Size(40, 20)
        Me.lbRFVRmax1.TabIndex = 251
        Me.lbRFVRmax1.Text = "최대"
        '
        'txbRFVRmax1
        '
        Me.txbRFVRmax1.Location = New System.Drawing.Point(43, 61)
        Me.txbRFVRmax1.Name = "txbRFVRmax1"
        Me.txbRFVRmax1.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmax1.TabIndex = 252
        '
        'lbRFVRmin2
        '
        Me.lbRFVRmin2.Location = New System.Drawing.Point(137, 65)
        Me.lbRFVRmin2.Name = "lbRFVRmin2"
        Me.lbRFVRmin2.AutoSize = True
        Me.lbRFVRmin2.Size = New System.Drawing.Size(72, 20)
        Me.lbRFVRmin2.TabIndex = 253
        Me.lbRFVRmin2.Text = "RF2 최소"
        '
        'txbRFVRmin2
        '
        Me.txbRFVRmin2.Location = New System.Drawing.Point(209, 61)
        Me.txbRFVRmin2.Name = "txbRFVRmin2"
        Me.txbRFVRmin2.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmin2.TabIndex = 254
        '
        'lbRFVRmax2
        '
        Me.lbRFVRmax2.Location = New System.Drawing.Point(303, 65)
        Me.lbRFVRmax2.Name = "lbRFVRmax2"
        Me.lbRFVRmax2.AutoSize = True
        Me.lbRFVRmax2.Size = New System.Drawing.Size(40, 20)
        Me.lbRFVRmax2.TabIndex = 255
        Me.lbRFVRmax2.Text = "최대"
        '
        'txbRFVRmax2
        '
        Me.txbRFVRmax2.Location = New System.Drawing.Point(343, 61)
        Me.txbRFVRmax2.Name = "txbRFVRmax2"
        Me.txbRFVRmax2.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmax2.TabIndex = 256
        '
        'lbRFVRmin3
        '
        Me.lbRFVRmin3.Location = New System.Drawing.Point(437, 65)
        Me.lbRFVRmin3.Name = "lbRFVRmin3"
        Me.lbRFVRmin3.AutoSize = True
        Me.lbRFVRmin3.Size = New System.Drawing.Size(72, 20)
        Me.lbRFVRmin3.TabIndex = 257
        Me.lbRFVRmin3.Text = "RF3 최소"
        '
        'txbRFVRmin3
        '
        Me.txbRFVRmin3.Location = New System.Drawing.Point(509, 61)
        Me.txbRFVRmin3.Name = "txbRFVRmin3"
        Me.txbRFVRmin3.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmin3.TabIndex = 258
        '
        'lbRFVRmax3
        '
        Me.lbRFVRmax3.Location = New System.Drawing.Point(603, 65)
        Me.lbRFVRmax3.Name = "lbRFVRmax3"
        Me.lbRFVRmax3.AutoSize = True
        Me.lbRFVRmax3.Size = New System.Drawing.Size(40, 20)
        Me.lbRFVRmax3.TabIndex = 259
        Me.lbRFVRmax3.Text = "최대"
        '
        'txbRFVRmax3
        '
        Me.txbRFVRmax3.Location = New System.Drawing.Point(643, 61)
        Me.txbRFVRmax3.Name = "txbRFVRmax3"
        Me.txbRFVRmax3.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmax3.TabIndex = 260
        '
        'lbMCVPmin
        '
        Me.lbMCVPmin.Location = New System.Drawing.Point(737, 65)
        Me.lbMCVPmin.Name = "lbMCVPmin"
        Me.lbMCVPmin.AutoSize = True
        Me.lbMCVPmin.Size = New System.Drawing.Size(96, 20)
        Me.lbMCVPmin.TabIndex = 261
        Me.lbMCVPmin.Text = "MC Vpp 최소"
        '
        'txbMCVPmin
        '
        Me.txbMCVPmin.Location = New System.Drawing.Point(833, 61)
        Me.txbMCVPmin.Name = "txbMCVPmin"
        Me.txbMCVPmin.Size = New System.Drawing.Size(90, 25)
        Me.txbMCVPmin.TabIndex = 262
        '
        'lbMCVPmax
        '
        Me.lbMCVPmax.Location = New System.Drawing.Point(927, 65)
        Me.lbMCVPmax.Name = "lbMCVPmax"
        Me.lbMCVPmax.AutoSize = True
        Me.lbMCVPmax.Size = New System.Drawing.Size(40, 20)
        Me.lbMCVPmax.TabIndex = 263
        Me.lbMCVPmax.Text = "최대"
        '
        'txbMCVPmax
        '
        Me.txbMCVPmax.Location = New System.Drawing.Point(967, 61)
        Me.txbMCVPmax.Name = "txbMCVPmax"
        Me.txbMCVPmax.Size = New System.Drawing.Size(90, 25)
        Me.txbMCVPmax.TabIndex = 264
        '
        'lbMCDYmin
        '
        Me.lbMCDYmin.Location = New System.Drawing.Point(3, 94)
        Me.lbMCDYmin.Name = "lbMCDYmin"
        Me.lbMCDYmin.AutoSize = True
        Me.lbMCDYmin.Size = New System.Drawing.Size(118, 20)
        Me.lbMCDYmin.TabIndex = 265
        Me.lbMCDYmin.Text = "MC 폭(ms) 최소"
        '
        'txbMCDYmin
        '
        Me.txbMCDYmin.Location = New System.Drawing.Point(121, 90)
        Me.txbMCDYmin.Name = "txbMCDYmin"
        Me.txbMCDYmin.Size = New System.Drawing.Size(90, 25)
        Me.txbMCDYmin.TabIndex = 266
        '
        'lbMCDYmax
        '
        Me.lbMCDYmax.Location = New System.Drawing.Point(215, 94)
        Me.lbMCDYmax.Name = "lbMCDYmax"
        Me.lbMCDYmax.AutoSize = True
        Me.lbMCDYmax.Size = New System.Drawing.Size(40, 20)
        Me.lbMCDYmax.TabIndex = 267
        Me.lbMCDYmax.Text = "최대"
        '
        'txbMCDYmax
        '
        Me.txbMCDYmax.Location = New System.Drawing.Point(255, 90)
        Me.txbMCDYmax.Name = "txbMCDYmax"
        Me.txbMCDYmax.Size = New System.Drawing.Size(90, 25)
        Me.txbMCDYmax.TabIndex = 268
        '
        'lbMCFrmin
        '
        Me.lbMCFrmin.Location = New System.Drawing.Point(349, 94)
        Me.lbMCFrmin.Name = "lbMCFrmin"
        Me.lbMCFrmin.AutoSize = True
        Me.lbMCFrmin.Size = New System.Drawing.Size(114, 20)
        Me.lbMCFrmin.TabIndex = 269
        Me.lbMCFrmin.Text = "MC 주파수 최소"
        '
        'txbMCFrmin
        '
        Me.txbMCFrmin.Location = New System.Drawing.Point(463, 90)
        Me.txbMCFrmin.Name = "txbMCFrmin"
        Me.txbMCFrmin.Size = New System.Drawing.Size(90, 25)
        Me.txbMCFrmin.TabIndex = 270
        '
        'lbMCFrmax
        '
        Me.lbMCFrmax.Location = New System.Drawing.Point(557, 94)
        Me.lbMCFrmax.Name = "lbMCFrmax"
        Me.lbMCFrmax.AutoSize = True
        Me.lbMCFrmax.Size = New System.Drawing.Size(40, 20)
        Me.lbMCFrmax.TabIndex = 271
        Me.lbMCFrmax.Text = "최대"
        '
        'txbMCFrmax
        '
        Me.txbMCFrmax.Location = New System.Drawing.Point(597, 90)
        Me.txbMCFrmax.Name = "txbMCFrmax"
        Me.txbMCFrmax.Size = New System.Drawing.Size(90, 25)
        Me.txbMCFrmax.TabIndex = 272
        '
        'lbEPVPmin
        '
        Me.lbEPVPmin.Location = New System.Drawing.Point(691, 94)
        Me.lbEPVPmin.Name = "lbEPVPmin"
        Me.lbEPVPmin.AutoSize = True
        Me.lbEPVPmin.Size = New System.Drawing.Size(96, 20)
        Me.lbEPVPmin.TabIndex = 273
        Me.lbEPVPmin.Text = "EP Vpp 최소"
        '
        'txbEPVPmin
        '
        Me.txbEPVPmin.Location = New System.Drawing.Point(787, 90)
        Me.txbEPVPmin.Name = "txbEPVPmin"
        Me.txbEPVPmin.Size = New System.Drawing.Size(90, 25)
        Me.txbEPVPmin.TabIndex = 274
        '
        'lbEPVPmax
        '
        Me.lbEPVPmax.Location = New System.Drawing.Point(881, 94)
        Me.lbEPVPmax.Name = "lbEPVPmax"
        Me.lbEPVPmax.AutoSize = True
        Me.lbEPVPmax.Size = New System.Drawing.Size(40, 20)
        Me.lbEPVPmax.TabIndex = 275
        Me.lbEPVPmax.Text = "최대"
        '
        'txbEPVPmax
        '
        Me.txbEPVPmax.Location = New System.Drawing.Point(921, 90)
        Me.txbEPVPmax.Name = "txbEPVPmax"
        Me.txbEPVPmax.Size = New System.Drawing.Size(90, 25)
        Me.txbEPVPmax.TabIndex = 276
        '
        'lbEPDYmin1
        '
        Me.lbEPDYmin1.Location = New System.Drawing.Point(3, 123)
        Me.lbEPDYmin1.Name = "lbEPDYmin1"
        Me.lbEPDYmin1.AutoSize = True
        Me.lbEPDYmin1.Size = New System.Drawing.Size(108, 20)
        Me.lbEPDYmin1.TabIndex = 277
        Me.lbEPDYmin1.Text = "EP1 폭차 최소"
        '
        'txbEPDYmin1
        '
        Me.txbEPDYmin1.Location = New System.Drawing.Point(111, 119)
        Me.txbEPDYmin1.Name = "txbEPDYmin1"
        Me.txbEPDYmin1.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmin1.TabIndex = 278
        '
        'lbEPDYmax1
        '
        Me.lbEPDYmax1.Location = New System.Drawing.Point(205, 123)
        Me.lbEPDYmax1.Name = "lbEPDYmax1"
        Me.lbEPDYmax1.AutoSize = True
        Me.lbEPDYmax1.Size = New System.Drawing.Size(40, 20)
        Me.lbEPDYmax1.TabIndex = 279
        Me.lbEPDYmax1.Text = "최대"
        '
        'txbEPDYmax1
        '
        Me.txbEPDYmax1.Location = New System.Drawing.Point(245, 119)
        Me.txbEPDYmax1.Name = "txbEPDYmax1"
        Me.txbEPDYmax1.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmax1.TabIndex = 280
        '
        'lbEPDYmin2
        '
        Me.lbEPDYmin2.Location = New System.Drawing.Point(339, 123)
        Me.lbEPDYmin2.Name = "lbEPDYmin2"
        Me.lbEPDYmin2.AutoSize = True
        Me.lbEPDYmin2.Size = New System.Drawing.Size(108, 20)
        Me.lbEPDYmin2.TabIndex = 281
        Me.lbEPDYmin2.Text = "EP2 폭차 최소"
        '
        'txbEPDYmin2
        '
        Me.txbEPDYmin2.Location = New System.Drawing.Point(447, 119)
        Me.txbEPDYmin2.Name = "txbEPDYmin2"
        Me.txbEPDYmin2.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmin2.TabIndex = 282
        '
        'lbEPDYmax2
        '
        Me.lbEPDYmax2.Location = New System.Drawing.Point(541, 123)
        Me.lbEPDYmax2.Name = "lbEPDYmax2"
        Me.lbEPDYmax2.AutoSize = True
        Me.lbEPDYmax2.Size = New System.Drawing.Size(40, 20)
        Me.lbEPDYmax2.TabIndex = 283
        Me.lbEPDYmax2.Text = "최대"
        '
        'txbEPDYmax2
        '
        Me.txbEPDYmax2.Location = New System.Drawing.Point(581, 119)
        Me.txbEPDYmax2.Name = "txbEPDYmax2"
        Me.txbEPDYmax2.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmax2.TabIndex = 284
        '
        'lbEPDYmin3
        '
        Me.lbEPDYmin3.Location = New System.Drawing.Point(675, 123)
        Me.lbEPDYmin3.Name = "lbEPDYmin3"
        Me.lbEPDYmin3.AutoSize = True
        Me.lbEPDYmin3.Size = New System.Drawing.Size(108, 20)
        Me.lbEPDYmin3.TabIndex = 285
        Me.lbEPDYmin3.Text = "EP3 폭차 최소"
        '
        'txbEPDYmin3
        '
        Me.txbEPDYmin3.Location = New System.Drawing.Point(783, 119)
        Me.txbEPDYmin3.Name = "txbEPDYmin3"
        Me.txbEPDYmin3.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmin3.TabIndex = 286
        '
        'lbEPDYmax3
        '
        Me.lbEPDYmax3.Location = New System.Drawing.Point(877, 123)
        Me.lbEPDYmax3.Name = "lbEPDYmax3"
        Me.lbEPDYmax3.AutoSize = True
        Me.lbEPDYmax3.Size = New System.Drawing.Size(40, 20)
        Me.lbEPDYmax3.TabIndex = 287
        Me.lbEPDYmax3.Text = "최대"
        '
        'txbEPDYmax3
        '
        Me.txbEPDYmax3.Location = New System.Drawing.Point(917, 119)
        Me.txbEPDYmax3.Name = "txbEPDYmax3"
        Me.txbEPDYmax3.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmax3.TabIndex = 288
        '
        'lbRHueMin
        '
        Me.lbRHueMin.Location = New System.Drawing.Point(3, 152)
        Me.lbRHueMin.Name = "lbRHueMin"
        Me.lbRHueMin.AutoSize = True
        Me.lbRHueMin.Size = New System.Drawing.Size(104, 20)
        Me.lbRHueMin.TabIndex = 289
        Me.lbRHueMin.Text = "Red Hue 최소"
        '
        'txbRHueMin
        '
        Me.txbRHueMin.Location = New System.Drawing.Point(107, 148)
        Me.txbRHueMin.Name = "txbRHueMin"
        Me.txbRHueMin.Size = New System.Drawing.Size(90, 25)
        Me.txbRHueMin.TabIndex = 290
        '
        'lbRHueMax
        '
        Me.lbRHueMax.Location = New System.Drawing.Point(201, 152)
        Me.lbRHueMax.Name = "lbRHueMax"
        Me.lbRHueMax.AutoSize = True
        Me.lbRHueMax.Size = New System.Drawing.Size(40, 20)
        Me.lbRHueMax.TabIndex = 291
        Me.lbRHueMax.Text = "최대"
        '
        'txbRHueMax
        '
        Me.txbRHueMax.Location = New System.Drawing.Point(241, 148)
        Me.txbRHueMax.Name = "txbRHueMax"
        Me.txbRHueMax.Size = New System.Drawing.Size(90, 25)
        Me.txbRHueMax.TabIndex = 292
        '
        'lbRSatMin
        '
        Me.lbRSatMin.Location = New System.Drawing.Point(335, 152)
        Me.lbRSatMin.Name = "lbRSatMin"
        Me.lbRSatMin.AutoSize = True
        Me.lbRSatMin.Size = New System.Drawing.Size(104, 20)
        Me.lbRSatMin.TabIndex = 293
        Me.lbRSatMin.Text = "Red Sat 최소"
        '
        'txbRSatMin
        '
        Me.txbRSatMin.Location = New System.Drawing.Point(439, 148)
        Me.txbRSatMin.Name = "txbRSatMin"
        Me.txbRSatMin.Size = New System.Drawing.Size(90, 25)
        Me.txbRSatMin.TabIndex = 294
        '
        'lbRSatMax
        '
        Me.lbRSatMax.Location = New System.Drawing.Point(533, 152)
        Me.lbRSatMax.Name = "lbRSatMax"
        Me.lbRSatMax.AutoSize = True
        Me.lbRSatMax.Size = New System.Drawing.Size(40, 20)
        Me.lbRSatMax.TabIndex = 295
        Me.lbRSatMax.Text = "최대"
        '
        'txbRSatMax
        '
        Me.txbRSatMax.Location = New System.Drawing.Point(573, 148)
        Me.txbRSatMax.Name = "txbRSatMax"
        Me.txbRSatMax.Size = New System.Drawing.Size(90, 25)
        Me.txbRSatMax.TabIndex = 296
        '
        'lbRBgtMin
        '
        Me.lbRBgtMin.Location = New System.Drawing.Point(667, 152)
        Me.lbRBgtMin.Name = "lbRBgtMin"
        Me.lbRBgtMin.AutoSize = True
        Me.lbRBgtMin.Size = New System.Drawing.Size(104, 20)
        Me.lbRBgtMin.TabIndex = 297
        Me.lbRBgtMin.Text = "Red Bgt 최소"
        '
        'txbRBgtMin
        '
        Me.txbRBgtMin.Location = New System.Drawing.Point(771, 148)
        Me.txbRBgtMin.Name = "txbRBgtMin"
        Me.txbRBgtMin.Size = New System.Drawing.Size(90, 25)
        Me.txbRBgtMin.TabIndex = 298
        '
        'lbRBgtMax
        '
        Me.lbRBgtMax.Location = New System.Drawing.Point(865, 152)
        Me.lbRBgtMax.Name = "lbRBgtMax"
        Me.lbRBgtMax.AutoSize = True
        Me.lbRBgtMax.Size = New System.Drawing.Size(40, 20)
        Me.lbRBgtMax.TabIndex = 299
        Me.lbRBgtMax.Text = "최대"
        '
        'txbRBgtMax
        '
        Me.txbRBgtMax.Location = New System.Drawing.Point(905, 148)
        Me.txbRBgtMax.Name = "txbRBgtMax"
        Me.txbRBgtMax.Size = New System.Drawing.Size(90, 25)
        Me.txbRBgtMax.TabIndex = 300
        '
        'lbYHueMin1
        '
        Me.lbYHueMin1.Location = New System.Drawing.Point(3, 181)
        Me.lbYHueMin1.Name = "lbYHueMin1"
        Me.lbYHueMin1.AutoSize = True
        Me.lbYHueMin1.Size = New System.Drawing.Size(104, 20)
        Me.lbYHueMin1.TabIndex = 301
        Me.lbYHueMin1.Text = "Yel Hue 최소"
        '
        'txbYHueMin1
        '
        Me.txbYHueMin1.Location = New System.Drawing.Point(107, 177)
        Me.txbYHueMin1.Name = "txbYHueMin1"
        Me.txbYHueMin1.Size = New System.Drawing.Size(90, 25)
        Me.txbYHueMin1.TabIndex = 302
        '
        'lbYHueMax1
        '
        Me.lbYHueMax1.Location = New System.Drawing.Point(201, 181)
        Me.lbYHueMax1.Name = "lbYHueMax1"
        Me.lbYHueMax1.AutoSize = True
        Me.lbYHueMax1.Size = New System.Drawing.Size(40, 20)
        Me.lbYHueMax1.TabIndex = 303
        Me.lbYHueMax1.Text = "최대"
        '
        'txbYHueMax1
        '
        Me.txbYHueMax1.Location = New System.Drawing.Point(241, 177)
        Me.txbYHueMax1.Name = "txbYHueMax1"
        Me.txbYHueMax1.Size = New System.Drawing.Size(90, 25)
        Me.txbYHueMax1.TabIndex = 304
        '
        'lbYSatMin1
        '
        Me.lbYSatMin1.Location = New System.Drawing.Point(335, 181)
        Me.lbYSatMin1.Name = "lbYSatMin1"
        Me.lbYSatMin1.AutoSize = True
        Me.lbYSatMin1.Size = New System.Drawing.Size(104, 20)
        Me.lbYSatMin1.TabIndex = 305
        Me.lbYSatMin1.Text = "Yel Sat 최소"
        '
        'txbYSatMin1
        '
        Me.txbYSatMin1.Location = New System.Drawing.Point(439, 177)
        Me.txbYSatMin1.Name = "txbYSatMin1"
        Me.txbYSatMin1.Size = New System.Drawing.Size(90, 25)
        Me.txbYSatMin1.TabIndex = 306
        '
        'lbYSatMax1
        '
        Me.lbYSatMax1.Location = New System.Drawing.Point(533, 181)
        Me.lbYSatMax1.Name = "lbYSatMax1"
        Me.lbYSatMax1.AutoSize = True
        Me.lbYSatMax1.Size = New System.Drawing.Size(40, 20)
        Me.lbYSatMax1.TabIndex = 307
        Me.lbYSatMax1.Text = "최대"
        '
        'txbYSatMax1
        '
        Me.txbYSatMax1.Location = New System.Drawing.Point(573, 177)
        Me.txbYSatMax1.Name = "txbYSatMax1"
        Me.txbYSatMax1.Size = New System.Drawing.Size(90, 25)
        Me.txbYSatMax1.TabIndex = 308
        '
        'lbYBgtMin1
        '
        Me.lbYBgtMin1.Location = New System.Drawing.Point(667, 181)
        Me.lbYBgtMin1.Name = "lbYBgtMin1"
        Me.lbYBgtMin1.AutoSize = True
        Me.lbYBgtMin1.Size = New System.Drawing.Size(104, 20)
        Me.lbYBgtMin1.TabIndex = 309
        Me.lbYBgtMin1.Text = "Yel Bgt 최소"
        '
        'txbYBgtMin1
        '
        Me.txbYBgtMin1.Location = New System.Drawing.Point(771, 177)
        Me.txbYBgtMin1.Name = "txbYBgtMin1"
        Me.txbYBgtMin1.Size = New System.Drawing.Size(90, 25)
        Me.txbYBgtMin1.TabIndex = 310
        '
        'lbYBgtMax1
        '
        Me.lbYBgtMax1.Location = New System.Drawing.Point(865, 181)
        Me.lbYBgtMax1.Name = "lbYBgtMax1"
        Me.lbYBgtMax1.AutoSize = True
        Me.lbYBgtMax1.Size = New System.Drawing.Size(40, 20)
        Me.lbYBgtMax1.TabIndex = 311
        Me.lbYBgtMax1.Text = "최대"
        '
        'txbYBgtMax1
        '
        Me.txbYBgtMax1.Location = New System.Drawing.Point(905, 177)
        Me.txbYBgtMax1.Name = "txbYBgtMax1"
        Me.txbYBgtMax1.Size = New System.Drawing.Size(90, 25)
        Me.txbYBgtMax1.TabIndex = 312
        '
        'pnStandard_Al
        '
        Me.pnStandard_Al.Controls.Add(Me.gbFirmVer_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbOpTmp_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbOpBat_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbRFsort_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbEPsort_AL)
        Me.pnStandard_Al.Controls.Add(Me.gbBodysort)
        Me.pnStandard_Al.Location = New System.Drawing.Point(8, 52)
        Me.pnStandard_Al.Name = "pnStandard_Al"
        Me.pnStandard_Al.Size = New System.Drawing.Size(928, 514)
        Me.pnStandard_Al.TabIndex = 313
        Me.pnStandard_Al.Visible = False
        '
        'gbFirmVer_AL
        '
        Me.gbFirmVer_AL.Controls.Add(Me.pnFirmVer_AL)
        Me.gbFirmVer_AL.Location = New System.Drawing.Point(3, 3)
        Me.gbFirmVer_AL.Name = "gbFirmVer_AL"
        Me.gbFirmVer_AL.Size = New System.Drawing.Size(154, 61)
        Me.gbFirmVer_AL.TabIndex = 314
        Me.gbFirmVer_AL.Text = "Firmware"
        '
        'pnFirmVer_AL
        '
        Me.pnFirmVer_AL.Controls.Add(Me.lbFirmVer_AL)
        Me.pnFirmVer_AL.Controls.Add(Me.txbFirmVer_AL)
        Me.pnFirmVer_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnFirmVer_AL.Name = "pnFirmVer_AL"
        Me.pnFirmVer_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnFirmVer_AL.TabIndex = 315
        '
        'lbFirmVer_AL
        '
        Me.lbFirmVer_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbFirmVer_AL.Name = "lbFirmVer_AL"
        Me.lbFirmVer_AL.AutoSize = True
        Me.lbFirmVer_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbFirmVer_AL.TabIndex = 316
        Me.lbFirmVer_AL.Text = "버전"
        '
        'txbFirmVer_AL
        '
        Me.txbFirmVer_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbFirmVer_AL.Name = "txbFirmVer_AL"
        Me.txbFirmVer_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbFirmVer_AL.TabIndex = 317
        '
        'gbOpTmp_AL
        '
        Me.gbOpTmp_AL.Controls.Add(Me.gbTmpDev_AL)
        Me.gbOpTmp_AL.Controls.Add(Me.gbTmpCart_AL)
        Me.gbOpTmp_AL.Location = New System.Drawing.Point(161, 3)
        Me.gbOpTmp_AL.Name = "gbOpTmp_AL"
        Me.gbOpTmp_AL.Size = New System.Drawing.Size(618, 91)
        Me.gbOpTmp_AL.TabIndex = 318
        Me.gbOpTmp_AL.Text = "온도(℃)"
        '
        'gbTmpDev_AL
        '
        Me.gbTmpDev_AL.Controls.Add(Me.pnTpDevMin_AL)
        Me.gbTmpDev_AL.Controls.Add(Me.pnTpDevMax_AL)
        Me.gbTmpDev_AL.Location = New System.Drawing.Point(8, 22)
        Me.gbTmpDev_AL.Name = "gbTmpDev_AL"
        Me.gbTmpDev_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbTmpDev_AL.TabIndex = 319
        Me.gbTmpDev_AL.Text = "디바이스"
        '
        'pnTpDevMin_AL
        '
        Me.pnTpDevMin_AL.Controls.Add(Me.lbTpDevMin_AL)
        Me.pnTpDevMin_AL.Controls.Add(Me.txbTpDevMin_AL)
        Me.pnTpDevMin_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnTpDevMin_AL.Name = "pnTpDevMin_AL"
        Me.pnTpDevMin_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnTpDevMin_AL.TabIndex = 320
        '
        'lbTpDevMin_AL
        '
        Me.lbTpDevMin_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbTpDevMin_AL.Name = "lbTpDevMin_AL"
        Me.lbTpDevMin_AL.AutoSize = True
        Me.lbTpDevMin_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbTpDevMin_AL.TabIndex = 321
        Me.lbTpDevMin_AL.Text = "최소"
        '
        'txbTpDevMin_AL
        '
        Me.txbTpDevMin_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbTpDevMin_AL.Name = "txbTpDevMin_AL"
        Me.txbTpDevMin_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbTpDevMin_AL.TabIndex = 322
        '
        'pnTpDevMax_AL
        '
        Me.pnTpDevMax_AL.Controls.Add(Me.lbTpDevMax_AL)
        Me.pnTpDevMax_AL.Controls.Add(Me.txbTpDevMax_AL)
        Me.pnTpDevMax_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnTpDevMax_AL.Name = "pnTpDevMax_AL"
        Me.pnTpDevMax_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnTpDevMax_AL.TabIndex = 323
        '
        'lbTpDevMax_AL
        '
        Me.lbTpDevMax_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbTpDevMax_AL.Name = "lbTpDevMax_AL"
        Me.lbTpDevMax_AL.AutoSize = True
        Me.lbTpDevMax_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbTpDevMax_AL.TabIndex = 324
        Me.lbTpDevMax_AL.Text = "최대"
        '
        'txbTpDevMax_AL
        '
        Me.txbTpDevMax_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbTpDevMax_AL.Name = "txbTpDevMax_AL"
        Me.txbTpDevMax_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbTpDevMax_AL.TabIndex = 325
        '
        'gbTmpCart_AL
        '
        Me.gbTmpCart_AL.Controls.Add(Me.pnTpCartMin_AL)
        Me.gbTmpCart_AL.Controls.Add(Me.pnTpCartMax_AL)
        Me.gbTmpCart_AL.Location = New System.Drawing.Point(312, 22)
        Me.gbTmpCart_AL.Name = "gbTmpCart_AL"
        Me.gbTmpCart_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbTmpCart_AL.TabIndex = 326
        Me.gbTmpCart_AL.Text = "카트리지"
        '
        'pnTpCartMin_AL
        '
        Me.pnTpCartMin_AL.Controls.Add(Me.lbTpCartMin_AL)
        Me.pnTpCartMin_AL.Controls.Add(Me.txbTpCartMin_AL)
        Me.pnTpCartMin_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnTpCartMin_AL.Name = "pnTpCartMin_AL"
        Me.pnTpCartMin_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnTpCartMin_AL.TabIndex = 327
        '
        'lbTpCartMin_AL
        '
        Me.lbTpCartMin_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbTpCartMin_AL.Name = "lbTpCartMin_AL"
        Me.lbTpCartMin_AL.AutoSize = True
        Me.lbTpCartMin_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbTpCartMin_AL.TabIndex = 328
        Me.lbTpCartMin_AL.Text = "최소"
        '
        'txbTpCartMin_AL
        '
        Me.txbTpCartMin_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbTpCartMin_AL.Name = "txbTpCartMin_AL"
        Me.txbTpCartMin_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbTpCartMin_AL.TabIndex = 329
        '
        'pnTpCartMax_AL
        '
        Me.pnTpCartMax_AL.Controls.Add(Me.lbTpCartMax_AL)
        Me.pnTpCartMax_AL.Controls.Add(Me.txbTpCartMax_AL)
        Me.pnTpCartMax_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnTpCartMax_AL.Name = "pnTpCartMax_AL"
        Me.pnTpCartMax_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnTpCartMax_AL.TabIndex = 330
        '
        'lbTpCartMax_AL
        '
        Me.lbTpCartMax_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbTpCartMax_AL.Name = "lbTpCartMax_AL"
        Me.lbTpCartMax_AL.AutoSize = True
        Me.lbTpCartMax_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbTpCartMax_AL.TabIndex = 331
        Me.lbTpCartMax_AL.Text = "최대"
        '
        'txbTpCartMax_AL
        '
        Me.txbTpCartMax_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbTpCartMax_AL.Name = "txbTpCartMax_AL"
        Me.txbTpCartMax_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbTpCartMax_AL.TabIndex = 332
        '
        'gbOpBat_AL
        '
        Me.gbOpBat_AL.Controls.Add(Me.pnBatMin_AL)
        Me.gbOpBat_AL.Controls.Add(Me.pnBatMax_AL)
        Me.gbOpBat_AL.Location = New System.Drawing.Point(3, 98)
        Me.gbOpBat_AL.Name = "gbOpBat_AL"
        Me.gbOpBat_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbOpBat_AL.TabIndex = 333
        Me.gbOpBat_AL.Text = "배터리(V)"
        '
        'pnBatMin_AL
        '
        Me.pnBatMin_AL.Controls.Add(Me.lbBatMin_AL)
        Me.pnBatMin_AL.Controls.Add(Me.txbBatMin_AL)
        Me.pnBatMin_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnBatMin_AL.Name = "pnBatMin_AL"
        Me.pnBatMin_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBatMin_AL.TabIndex = 334
        '
        'lbBatMin_AL
        '
        Me.lbBatMin_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBatMin_AL.Name = "lbBatMin_AL"
        Me.lbBatMin_AL.AutoSize = True
        Me.lbBatMin_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBatMin_AL.TabIndex = 335
        Me.lbBatMin_AL.Text = "최소"
        '
        'txbBatMin_AL
        '
        Me.txbBatMin_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBatMin_AL.Name = "txbBatMin_AL"
        Me.txbBatMin_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBatMin_AL.TabIndex = 336
        '
        'pnBatMax_AL
        '
        Me.pnBatMax_AL.Controls.Add(Me.lbBatMax_AL)
        Me.pnBatMax_AL.Controls.Add(Me.txbBatMax_AL)
        Me.pnBatMax_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnBatMax_AL.Name = "pnBatMax_AL"
        Me.pnBatMax_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBatMax_AL.TabIndex = 337
        '
        'lbBatMax_AL
        '
        Me.lbBatMax_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBatMax_AL.Name = "lbBatMax_AL"
        Me.lbBatMax_AL.AutoSize = True
        Me.lbBatMax_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBatMax_AL.TabIndex = 338
        Me.lbBatMax_AL.Text = "최대"
        '
        'txbBatMax_AL
        '
        Me.txbBatMax_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBatMax_AL.Name = "txbBatMax_AL"
        Me.txbBatMax_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBatMax_AL.TabIndex = 339
        '
        'gbRFsort_AL
        '
        Me.gbRFsort_AL.Controls.Add(Me.gbRFVrms1_AL)
        Me.gbRFsort_AL.Controls.Add(Me.gbRFVrms2_AL)
        Me.gbRFsort_AL.Controls.Add(Me.gbRFVrms3_AL)
        Me.gbRFsort_AL.Location = New System.Drawing.Point(3, 163)
        Me.gbRFsort_AL.Name = "gbRFsort_AL"
        Me.gbRFsort_AL.Size = New System.Drawing.Size(922, 91)
        Me.gbRFsort_AL.TabIndex = 340
        Me.gbRFsort_AL.Text = "RF Coil Volt(V)"
        '
        'gbRFVrms1_AL
        '
        Me.gbRFVrms1_AL.Controls.Add(Me.pnRFVRmin1_AL)
        Me.gbRFVrms1_AL.Controls.Add(Me.pnRFVRmax1_AL)
        Me.gbRFVrms1_AL.Location = New System.Drawing.Point(8, 22)
        Me.gbRFVrms1_AL.Name = "gbRFVrms1_AL"
        Me.gbRFVrms1_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbRFVrms1_AL.TabIndex = 341
        Me.gbRFVrms1_AL.Text = "RF 1"
        '
        'pnRFVRmin1_AL
        '
        Me.pnRFVRmin1_AL.Controls.Add(Me.lbRFVRmin1_AL)
        Me.pnRFVRmin1_AL.Controls.Add(Me.txbRFVRmin1_AL)
        Me.pnRFVRmin1_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnRFVRmin1_AL.Name = "pnRFVRmin1_AL"
        Me.pnRFVRmin1_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnRFVRmin1_AL.TabIndex = 342
        '
        'lbRFVRmin1_AL
        '
        Me.lbRFVRmin1_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbRFVRmin1_AL.Name = "lbRFVRmin1_AL"
        Me.lbRFVRmin1_AL.AutoSize = True
        Me.lbRFVRmin1_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbRFVRmin1_AL.TabIndex = 343
        Me.lbRFVRmin1_AL.Text = "최소"
        '
        'txbRFVRmin1_AL
        '
        Me.txbRFVRmin1_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbRFVRmin1_AL.Name = "txbRFVRmin1_AL"
        Me.txbRFVRmin1_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmin1_AL.TabIndex = 344
        '
        'pnRFVRmax1_AL
        '
        Me.pnRFVRmax1_AL.Controls.Add(Me.lbRFVRmax1_AL)
        Me.pnRFVRmax1_AL.Controls.Add(Me.txbRFVRmax1_AL)
        Me.pnRFVRmax1_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnRFVRmax1_AL.Name = "pnRFVRmax1_AL"
        Me.pnRFVRmax1_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnRFVRmax1_AL.TabIndex = 345
        '
        'lbRFVRmax1_AL
        '
        Me.lbRFVRmax1_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbRFVRmax1_AL.Name = "lbRFVRmax1_AL"
        Me.lbRFVRmax1_AL.AutoSize = True
        Me.lbRFVRmax1_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbRFVRmax1_AL.TabIndex = 346
        Me.lbRFVRmax1_AL.Text = "최대"
        '
        'txbRFVRmax1_AL
        '
        Me.txbRFVRmax1_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbRFVRmax1_AL.Name = "txbRFVRmax1_AL"
        Me.txbRFVRmax1_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmax1_AL.TabIndex = 347
        '
        'gbRFVrms2_AL
        '
        Me.gbRFVrms2_AL.Controls.Add(Me.pnRFVRmin2_AL)
        Me.gbRFVrms2_AL.Controls.Add(Me.pnRFVRmax2_AL)
        Me.gbRFVrms2_AL.Location = New System.Drawing.Point(312, 22)
        Me.gbRFVrms2_AL.Name = "gbRFVrms2_AL"
        Me.gbRFVrms2_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbRFVrms2_AL.TabIndex = 348
        Me.gbRFVrms2_AL.Text = "RF 2"
        '
        'pnRFVRmin2_AL
        '
        Me.pnRFVRmin2_AL.Controls.Add(Me.lbRFVRmin2_AL)
        Me.pnRFVRmin2_AL.Controls.Add(Me.txbRFVRmin2_AL)
        Me.pnRFVRmin2_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnRFVRmin2_AL.Name = "pnRFVRmin2_AL"
        Me.pnRFVRmin2_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnRFVRmin2_AL.TabIndex = 349
        '
        'lbRFVRmin2_AL
        '
        Me.lbRFVRmin2_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbRFVRmin2_AL.Name = "lbRFVRmin2_AL"
        Me.lbRFVRmin2_AL.AutoSize = True
        Me.lbRFVRmin2_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbRFVRmin2_AL.TabIndex = 350
        Me.lbRFVRmin2_AL.Text = "최소"
        '
        'txbRFVRmin2_AL
        '
        Me.txbRFVRmin2_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbRFVRmin2_AL.Name = "txbRFVRmin2_AL"
        Me.txbRFVRmin2_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmin2_AL.TabIndex = 351
        '
        'pnRFVRmax2_AL
        '
        Me.pnRFVRmax2_AL.Controls.Add(Me.lbRFVRmax2_AL)
        Me.pnRFVRmax2_AL.Controls.Add(Me.txbRFVRmax2_AL)
        Me.pnRFVRmax2_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnRFVRmax2_AL.Name = "pnRFVRmax2_AL"
        Me.pnRFVRmax2_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnRFVRmax2_AL.TabIndex = 352
        '
        'lbRFVRmax2_AL
        '
        Me.lbRFVRmax2_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbRFVRmax2_AL.Name = "lbRFVRmax2_AL"
        Me.lbRFVRmax2_AL.AutoSize = True
        Me.lbRFVRmax2_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbRFVRmax2_AL.TabIndex = 353
        Me.lbRFVRmax2_AL.Text = "최대"
        '
        'txbRFVRmax2_AL
        '
        Me.txbRFVRmax2_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbRFVRmax2_AL.Name = "txbRFVRmax2_AL"
        Me.txbRFVRmax2_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmax2_AL.TabIndex = 354
        '
        'gbRFVrms3_AL
        '
        Me.gbRFVrms3_AL.Controls.Add(Me.pnRFVRmin3_AL)
        Me.gbRFVrms3_AL.Controls.Add(Me.pnRFVRmax3_AL)
        Me.gbRFVrms3_AL.Location = New System.Drawing.Point(616, 22)
        Me.gbRFVrms3_AL.Name = "gbRFVrms3_AL"
        Me.gbRFVrms3_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbRFVrms3_AL.TabIndex = 355
        Me.gbRFVrms3_AL.Text = "RF 3"
        '
        'pnRFVRmin3_AL
        '
        Me.pnRFVRmin3_AL.Controls.Add(Me.lbRFVRmin3_AL)
        Me.pnRFVRmin3_AL.Controls.Add(Me.txbRFVRmin3_AL)
        Me.pnRFVRmin3_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnRFVRmin3_AL.Name = "pnRFVRmin3_AL"
        Me.pnRFVRmin3_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnRFVRmin3_AL.TabIndex = 356
        '
        'lbRFVRmin3_AL
        '
        Me.lbRFVRmin3_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbRFVRmin3_AL.Name = "lbRFVRmin3_AL"
        Me.lbRFVRmin3_AL.AutoSize = True
        Me.lbRFVRmin3_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbRFVRmin3_AL.TabIndex = 357
        Me.lbRFVRmin3_AL.Text = "최소"
        '
        'txbRFVRmin3_AL
        '
        Me.txbRFVRmin3_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbRFVRmin3_AL.Name = "txbRFVRmin3_AL"
        Me.txbRFVRmin3_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmin3_AL.TabIndex = 358
        '
        'pnRFVRmax3_AL
        '
        Me.pnRFVRmax3_AL.Controls.Add(Me.lbRFVRmax3_AL)
        Me.pnRFVRmax3_AL.Controls.Add(Me.txbRFVRmax3_AL)
        Me.pnRFVRmax3_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnRFVRmax3_AL.Name = "pnRFVRmax3_AL"
        Me.pnRFVRmax3_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnRFVRmax3_AL.TabIndex = 359
        '
        'lbRFVRmax3_AL
        '
        Me.lbRFVRmax3_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbRFVRmax3_AL.Name = "lbRFVRmax3_AL"
        Me.lbRFVRmax3_AL.AutoSize = True
        Me.lbRFVRmax3_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbRFVRmax3_AL.TabIndex = 360
        Me.lbRFVRmax3_AL.Text = "최대"
        '
        'txbRFVRmax3_AL
        '
        Me.txbRFVRmax3_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbRFVRmax3_AL.Name = "txbRFVRmax3_AL"
        Me.txbRFVRmax3_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbRFVRmax3_AL.TabIndex = 361
        '
        'gbEPsort_AL
        '
        Me.gbEPsort_AL.Controls.Add(Me.gbEPVpp_AL)
        Me.gbEPsort_AL.Controls.Add(Me.gbEPDuty1_AL)
        Me.gbEPsort_AL.Controls.Add(Me.gbEPDuty2_AL)
        Me.gbEPsort_AL.Controls.Add(Me.gbEPDuty3_AL)
        Me.gbEPsort_AL.Location = New System.Drawing.Point(3, 258)
        Me.gbEPsort_AL.Name = "gbEPsort_AL"
        Me.gbEPsort_AL.Size = New System.Drawing.Size(922, 158)
        Me.gbEPsort_AL.TabIndex = 362
        Me.gbEPsort_AL.Text = "EP Coil"
        '
        'gbEPVpp_AL
        '
        Me.gbEPVpp_AL.Controls.Add(Me.pnEPVPmin_AL)
        Me.gbEPVpp_AL.Controls.Add(Me.pnEPVPmax_AL)
        Me.gbEPVpp_AL.Location = New System.Drawing.Point(8, 22)
        Me.gbEPVpp_AL.Name = "gbEPVpp_AL"
        Me.gbEPVpp_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbEPVpp_AL.TabIndex = 363
        Me.gbEPVpp_AL.Text = "Vpp(V)"
        '
        'pnEPVPmin_AL
        '
        Me.pnEPVPmin_AL.Controls.Add(Me.lbEPVPmin_AL)
        Me.pnEPVPmin_AL.Controls.Add(Me.txbEPVPmin_AL)
        Me.pnEPVPmin_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnEPVPmin_AL.Name = "pnEPVPmin_AL"
        Me.pnEPVPmin_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPVPmin_AL.TabIndex = 364
        '
        'lbEPVPmin_AL
        '
        Me.lbEPVPmin_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPVPmin_AL.Name = "lbEPVPmin_AL"
        Me.lbEPVPmin_AL.AutoSize = True
        Me.lbEPVPmin_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPVPmin_AL.TabIndex = 365
        Me.lbEPVPmin_AL.Text = "최소"
        '
        'txbEPVPmin_AL
        '
        Me.txbEPVPmin_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPVPmin_AL.Name = "txbEPVPmin_AL"
        Me.txbEPVPmin_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPVPmin_AL.TabIndex = 366
        '
        'pnEPVPmax_AL
        '
        Me.pnEPVPmax_AL.Controls.Add(Me.lbEPVPmax_AL)
        Me.pnEPVPmax_AL.Controls.Add(Me.txbEPVPmax_AL)
        Me.pnEPVPmax_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnEPVPmax_AL.Name = "pnEPVPmax_AL"
        Me.pnEPVPmax_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPVPmax_AL.TabIndex = 367
        '
        'lbEPVPmax_AL
        '
        Me.lbEPVPmax_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPVPmax_AL.Name = "lbEPVPmax_AL"
        Me.lbEPVPmax_AL.AutoSize = True
        Me.lbEPVPmax_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPVPmax_AL.TabIndex = 368
        Me.lbEPVPmax_AL.Text = "최대"
        '
        'txbEPVPmax_AL
        '
        Me.txbEPVPmax_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPVPmax_AL.Name = "txbEPVPmax_AL"
        Me.txbEPVPmax_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPVPmax_AL.TabIndex = 369
        '
        'gbEPDuty1_AL
        '
        Me.gbEPDuty1_AL.Controls.Add(Me.pnEPDYmin1_AL)
        Me.gbEPDuty1_AL.Controls.Add(Me.pnEPDYmax1_AL)
        Me.gbEPDuty1_AL.Location = New System.Drawing.Point(312, 22)
        Me.gbEPDuty1_AL.Name = "gbEPDuty1_AL"
        Me.gbEPDuty1_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbEPDuty1_AL.TabIndex = 370
        Me.gbEPDuty1_AL.Text = "Width 1"
        '
        'pnEPDYmin1_AL
        '
        Me.pnEPDYmin1_AL.Controls.Add(Me.lbEPDYmin1_AL)
        Me.pnEPDYmin1_AL.Controls.Add(Me.txbEPDYmin1_AL)
        Me.pnEPDYmin1_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnEPDYmin1_AL.Name = "pnEPDYmin1_AL"
        Me.pnEPDYmin1_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPDYmin1_AL.TabIndex = 371
        '
        'lbEPDYmin1_AL
        '
        Me.lbEPDYmin1_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPDYmin1_AL.Name = "lbEPDYmin1_AL"
        Me.lbEPDYmin1_AL.AutoSize = True
        Me.lbEPDYmin1_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPDYmin1_AL.TabIndex = 372
        Me.lbEPDYmin1_AL.Text = "최소"
        '
        'txbEPDYmin1_AL
        '
        Me.txbEPDYmin1_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPDYmin1_AL.Name = "txbEPDYmin1_AL"
        Me.txbEPDYmin1_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmin1_AL.TabIndex = 373
        '
        'pnEPDYmax1_AL
        '
        Me.pnEPDYmax1_AL.Controls.Add(Me.lbEPDYmax1_AL)
        Me.pnEPDYmax1_AL.Controls.Add(Me.txbEPDYmax1_AL)
        Me.pnEPDYmax1_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnEPDYmax1_AL.Name = "pnEPDYmax1_AL"
        Me.pnEPDYmax1_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPDYmax1_AL.TabIndex = 374
        '
        'lbEPDYmax1_AL
        '
        Me.lbEPDYmax1_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPDYmax1_AL.Name = "lbEPDYmax1_AL"
        Me.lbEPDYmax1_AL.AutoSize = True
        Me.lbEPDYmax1_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPDYmax1_AL.TabIndex = 375
        Me.lbEPDYmax1_AL.Text = "최대"
        '
        'txbEPDYmax1_AL
        '
        Me.txbEPDYmax1_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPDYmax1_AL.Name = "txbEPDYmax1_AL"
        Me.txbEPDYmax1_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmax1_AL.TabIndex = 376
        '
        'gbEPDuty2_AL
        '
        Me.gbEPDuty2_AL.Controls.Add(Me.pnEPDYmin2_AL)
        Me.gbEPDuty2_AL.Controls.Add(Me.pnEPDYmax2_AL)
        Me.gbEPDuty2_AL.Location = New System.Drawing.Point(616, 22)
        Me.gbEPDuty2_AL.Name = "gbEPDuty2_AL"
        Me.gbEPDuty2_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbEPDuty2_AL.TabIndex = 377
        Me.gbEPDuty2_AL.Text = "Width 2"
        '
        'pnEPDYmin2_AL
        '
        Me.pnEPDYmin2_AL.Controls.Add(Me.lbEPDYmin2_AL)
        Me.pnEPDYmin2_AL.Controls.Add(Me.txbEPDYmin2_AL)
        Me.pnEPDYmin2_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnEPDYmin2_AL.Name = "pnEPDYmin2_AL"
        Me.pnEPDYmin2_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPDYmin2_AL.TabIndex = 378
        '
        'lbEPDYmin2_AL
        '
        Me.lbEPDYmin2_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPDYmin2_AL.Name = "lbEPDYmin2_AL"
        Me.lbEPDYmin2_AL.AutoSize = True
        Me.lbEPDYmin2_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPDYmin2_AL.TabIndex = 379
        Me.lbEPDYmin2_AL.Text = "최소"
        '
        'txbEPDYmin2_AL
        '
        Me.txbEPDYmin2_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPDYmin2_AL.Name = "txbEPDYmin2_AL"
        Me.txbEPDYmin2_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmin2_AL.TabIndex = 380
        '
        'pnEPDYmax2_AL
        '
        Me.pnEPDYmax2_AL.Controls.Add(Me.lbEPDYmax2_AL)
        Me.pnEPDYmax2_AL.Controls.Add(Me.txbEPDYmax2_AL)
        Me.pnEPDYmax2_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnEPDYmax2_AL.Name = "pnEPDYmax2_AL"
        Me.pnEPDYmax2_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPDYmax2_AL.TabIndex = 381
        '
        'lbEPDYmax2_AL
        '
        Me.lbEPDYmax2_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPDYmax2_AL.Name = "lbEPDYmax2_AL"
        Me.lbEPDYmax2_AL.AutoSize = True
        Me.lbEPDYmax2_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPDYmax2_AL.TabIndex = 382
        Me.lbEPDYmax2_AL.Text = "최대"
        '
        'txbEPDYmax2_AL
        '
        Me.txbEPDYmax2_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPDYmax2_AL.Name = "txbEPDYmax2_AL"
        Me.txbEPDYmax2_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmax2_AL.TabIndex = 383
        '
        'gbEPDuty3_AL
        '
        Me.gbEPDuty3_AL.Controls.Add(Me.pnEPDYmin3_AL)
        Me.gbEPDuty3_AL.Controls.Add(Me.pnEPDYmax3_AL)
        Me.gbEPDuty3_AL.Location = New System.Drawing.Point(8, 89)
        Me.gbEPDuty3_AL.Name = "gbEPDuty3_AL"
        Me.gbEPDuty3_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbEPDuty3_AL.TabIndex = 384
        Me.gbEPDuty3_AL.Text = "Width 3"
        '
        'pnEPDYmin3_AL
        '
        Me.pnEPDYmin3_AL.Controls.Add(Me.lbEPDYmin3_AL)
        Me.pnEPDYmin3_AL.Controls.Add(Me.txbEPDYmin3_AL)
        Me.pnEPDYmin3_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnEPDYmin3_AL.Name = "pnEPDYmin3_AL"
        Me.pnEPDYmin3_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPDYmin3_AL.TabIndex = 385
        '
        'lbEPDYmin3_AL
        '
        Me.lbEPDYmin3_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPDYmin3_AL.Name = "lbEPDYmin3_AL"
        Me.lbEPDYmin3_AL.AutoSize = True
        Me.lbEPDYmin3_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPDYmin3_AL.TabIndex = 386
        Me.lbEPDYmin3_AL.Text = "최소"
        '
        'txbEPDYmin3_AL
        '
        Me.txbEPDYmin3_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPDYmin3_AL.Name = "txbEPDYmin3_AL"
        Me.txbEPDYmin3_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmin3_AL.TabIndex = 387
        '
        'pnEPDYmax3_AL
        '
        Me.pnEPDYmax3_AL.Controls.Add(Me.lbEPDYmax3_AL)
        Me.pnEPDYmax3_AL.Controls.Add(Me.txbEPDYmax3_AL)
        Me.pnEPDYmax3_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnEPDYmax3_AL.Name = "pnEPDYmax3_AL"
        Me.pnEPDYmax3_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnEPDYmax3_AL.TabIndex = 388
        '
        'lbEPDYmax3_AL
        '
        Me.lbEPDYmax3_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbEPDYmax3_AL.Name = "lbEPDYmax3_AL"
        Me.lbEPDYmax3_AL.AutoSize = True
        Me.lbEPDYmax3_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbEPDYmax3_AL.TabIndex = 389
        Me.lbEPDYmax3_AL.Text = "최대"
        '
        'txbEPDYmax3_AL
        '
        Me.txbEPDYmax3_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbEPDYmax3_AL.Name = "txbEPDYmax3_AL"
        Me.txbEPDYmax3_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbEPDYmax3_AL.TabIndex = 390
        '
        'gbBodysort
        '
        Me.gbBodysort.Controls.Add(Me.gbBDVrms1_AL)
        Me.gbBodysort.Controls.Add(Me.gbBDVrms2_AL)
        Me.gbBodysort.Controls.Add(Me.gbBDVrms3_AL)
        Me.gbBodysort.Location = New System.Drawing.Point(3, 420)
        Me.gbBodysort.Name = "gbBodysort"
        Me.gbBodysort.Size = New System.Drawing.Size(922, 91)
        Me.gbBodysort.TabIndex = 391
        Me.gbBodysort.Text = "BD Coil Volt(V)"
        '
        'gbBDVrms1_AL
        '
        Me.gbBDVrms1_AL.Controls.Add(Me.pnBDVRmin1_AL)
        Me.gbBDVrms1_AL.Controls.Add(Me.pnBDVRmax1_AL)
        Me.gbBDVrms1_AL.Location = New System.Drawing.Point(8, 22)
        Me.gbBDVrms1_AL.Name = "gbBDVrms1_AL"
        Me.gbBDVrms1_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbBDVrms1_AL.TabIndex = 392
        Me.gbBDVrms1_AL.Text = "BD 1"
        '
        'pnBDVRmin1_AL
        '
        Me.pnBDVRmin1_AL.Controls.Add(Me.lbBDVRmin1_AL)
        Me.pnBDVRmin1_AL.Controls.Add(Me.txbBDVRmin1_AL)
        Me.pnBDVRmin1_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnBDVRmin1_AL.Name = "pnBDVRmin1_AL"
        Me.pnBDVRmin1_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBDVRmin1_AL.TabIndex = 393
        '
        'lbBDVRmin1_AL
        '
        Me.lbBDVRmin1_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBDVRmin1_AL.Name = "lbBDVRmin1_AL"
        Me.lbBDVRmin1_AL.AutoSize = True
        Me.lbBDVRmin1_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBDVRmin1_AL.TabIndex = 394
        Me.lbBDVRmin1_AL.Text = "최소"
        '
        'txbBDVRmin1_AL
        '
        Me.txbBDVRmin1_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBDVRmin1_AL.Name = "txbBDVRmin1_AL"
        Me.txbBDVRmin1_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBDVRmin1_AL.TabIndex = 395
        '
        'pnBDVRmax1_AL
        '
        Me.pnBDVRmax1_AL.Controls.Add(Me.lbBDVRmax1_AL)
        Me.pnBDVRmax1_AL.Controls.Add(Me.txbBDVRmax1_AL)
        Me.pnBDVRmax1_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnBDVRmax1_AL.Name = "pnBDVRmax1_AL"
        Me.pnBDVRmax1_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBDVRmax1_AL.TabIndex = 396
        '
        'lbBDVRmax1_AL
        '
        Me.lbBDVRmax1_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBDVRmax1_AL.Name = "lbBDVRmax1_AL"
        Me.lbBDVRmax1_AL.AutoSize = True
        Me.lbBDVRmax1_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBDVRmax1_AL.TabIndex = 397
        Me.lbBDVRmax1_AL.Text = "최대"
        '
        'txbBDVRmax1_AL
        '
        Me.txbBDVRmax1_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBDVRmax1_AL.Name = "txbBDVRmax1_AL"
        Me.txbBDVRmax1_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBDVRmax1_AL.TabIndex = 398
        '
        'gbBDVrms2_AL
        '
        Me.gbBDVrms2_AL.Controls.Add(Me.pnBDVRmin2_AL)
        Me.gbBDVrms2_AL.Controls.Add(Me.pnBDVRmax2_AL)
        Me.gbBDVrms2_AL.Location = New System.Drawing.Point(312, 22)
        Me.gbBDVrms2_AL.Name = "gbBDVrms2_AL"
        Me.gbBDVrms2_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbBDVrms2_AL.TabIndex = 399
        Me.gbBDVrms2_AL.Text = "BD 2"
        '
        'pnBDVRmin2_AL
        '
        Me.pnBDVRmin2_AL.Controls.Add(Me.lbBDVRmin2_AL)
        Me.pnBDVRmin2_AL.Controls.Add(Me.txbBDVRmin2_AL)
        Me.pnBDVRmin2_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnBDVRmin2_AL.Name = "pnBDVRmin2_AL"
        Me.pnBDVRmin2_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBDVRmin2_AL.TabIndex = 400
        '
        'lbBDVRmin2_AL
        '
        Me.lbBDVRmin2_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBDVRmin2_AL.Name = "lbBDVRmin2_AL"
        Me.lbBDVRmin2_AL.AutoSize = True
        Me.lbBDVRmin2_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBDVRmin2_AL.TabIndex = 401
        Me.lbBDVRmin2_AL.Text = "최소"
        '
        'txbBDVRmin2_AL
        '
        Me.txbBDVRmin2_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBDVRmin2_AL.Name = "txbBDVRmin2_AL"
        Me.txbBDVRmin2_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBDVRmin2_AL.TabIndex = 402
        '
        'pnBDVRmax2_AL
        '
        Me.pnBDVRmax2_AL.Controls.Add(Me.lbBDVRmax2_AL)
        Me.pnBDVRmax2_AL.Controls.Add(Me.txbBDVRmax2_AL)
        Me.pnBDVRmax2_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnBDVRmax2_AL.Name = "pnBDVRmax2_AL"
        Me.pnBDVRmax2_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBDVRmax2_AL.TabIndex = 403
        '
        'lbBDVRmax2_AL
        '
        Me.lbBDVRmax2_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBDVRmax2_AL.Name = "lbBDVRmax2_AL"
        Me.lbBDVRmax2_AL.AutoSize = True
        Me.lbBDVRmax2_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBDVRmax2_AL.TabIndex = 404
        Me.lbBDVRmax2_AL.Text = "최대"
        '
        'txbBDVRmax2_AL
        '
        Me.txbBDVRmax2_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBDVRmax2_AL.Name = "txbBDVRmax2_AL"
        Me.txbBDVRmax2_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBDVRmax2_AL.TabIndex = 405
        '
        'gbBDVrms3_AL
        '
        Me.gbBDVrms3_AL.Controls.Add(Me.pnBDVRmin3_AL)
        Me.gbBDVrms3_AL.Controls.Add(Me.pnBDVRmax3_AL)
        Me.gbBDVrms3_AL.Location = New System.Drawing.Point(616, 22)
        Me.gbBDVrms3_AL.Name = "gbBDVrms3_AL"
        Me.gbBDVrms3_AL.Size = New System.Drawing.Size(298, 61)
        Me.gbBDVrms3_AL.TabIndex = 406
        Me.gbBDVrms3_AL.Text = "BD 3"
        '
        'pnBDVRmin3_AL
        '
        Me.pnBDVRmin3_AL.Controls.Add(Me.lbBDVRmin3_AL)
        Me.pnBDVRmin3_AL.Controls.Add(Me.txbBDVRmin3_AL)
        Me.pnBDVRmin3_AL.Location = New System.Drawing.Point(8, 22)
        Me.pnBDVRmin3_AL.Name = "pnBDVRmin3_AL"
        Me.pnBDVRmin3_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBDVRmin3_AL.TabIndex = 407
        '
        'lbBDVRmin3_AL
        '
        Me.lbBDVRmin3_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBDVRmin3_AL.Name = "lbBDVRmin3_AL"
        Me.lbBDVRmin3_AL.AutoSize = True
        Me.lbBDVRmin3_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBDVRmin3_AL.TabIndex = 408
        Me.lbBDVRmin3_AL.Text = "최소"
        '
        'txbBDVRmin3_AL
        '
        Me.txbBDVRmin3_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBDVRmin3_AL.Name = "txbBDVRmin3_AL"
        Me.txbBDVRmin3_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBDVRmin3_AL.TabIndex = 409
        '
        'pnBDVRmax3_AL
        '
        Me.pnBDVRmax3_AL.Controls.Add(Me.lbBDVRmax3_AL)
        Me.pnBDVRmax3_AL.Controls.Add(Me.txbBDVRmax3_AL)
        Me.pnBDVRmax3_AL.Location = New System.Drawing.Point(152, 22)
        Me.pnBDVRmax3_AL.Name = "pnBDVRmax3_AL"
        Me.pnBDVRmax3_AL.Size = New System.Drawing.Size(138, 31)
        Me.pnBDVRmax3_AL.TabIndex = 410
        '
        'lbBDVRmax3_AL
        '
        Me.lbBDVRmax3_AL.Location = New System.Drawing.Point(3, 3)
        Me.lbBDVRmax3_AL.Name = "lbBDVRmax3_AL"
        Me.lbBDVRmax3_AL.AutoSize = True
        Me.lbBDVRmax3_AL.Size = New System.Drawing.Size(38, 20)
        Me.lbBDVRmax3_AL.TabIndex = 411
        Me.lbBDVRmax3_AL.Text = "최대"
        '
        'txbBDVRmax3_AL
        '
        Me.txbBDVRmax3_AL.Location = New System.Drawing.Point(45, 3)
        Me.txbBDVRmax3_AL.Name = "txbBDVRmax3_AL"
        Me.txbBDVRmax3_AL.Size = New System.Drawing.Size(90, 25)
        Me.txbBDVRmax3_AL.TabIndex = 412
        '
        'gbDSStandard
        '
        Me.gbDSStandard.Controls.Add(Me.gbDSfw_st)
        Me.gbDSStandard.Controls.Add(Me.gbDSbat_st)
        Me.gbDSStandard.Controls.Add(Me.gbDSTmp_st)
        Me.gbDSStandard.Controls.Add(Me.gbDShf_st)
        Me.gbDSStandard.Controls.Add(Me.gbDSSub)
        Me.gbDSStandard.Controls.Add(Me.gbDSDelay)
        Me.gbDSStandard.Location = New System.Drawing.Point(8, 572)
        Me.gbDSStandard.Name = "gbDSStandard"
        Me.gbDSStandard.Size = New System.Drawing.Size(996, 285)
        Me.gbDSStandard.TabIndex = 413
        Me.gbDSStandard.Text = "DS 기준"
        '
        'gbDSfw_st
        '
        Me.gbDSfw_st.Controls.Add(Me.pnDSfw_st)
        Me.gbDSfw_st.Location = New System.Drawing.Point(8, 22)
        Me.gbDSfw_st.Name = "gbDSfw_st"
        Me.gbDSfw_st.Size = New System.Drawing.Size(154, 61)
        Me.gbDSfw_st.TabIndex = 414
        Me.gbDSfw_st.Text = "Firmware"
        '
        'pnDSfw_st
        '
        Me.pnDSfw_st.Controls.Add(Me.lbDSfw_st)
        Me.pnDSfw_st.Controls.Add(Me.txbDSfw_st)
        Me.pnDSfw_st.Location = New System.Drawing.Point(8, 22)
        Me.pnDSfw_st.Name = "pnDSfw_st"
        Me.pnDSfw_st.Size = New System.Drawing.Size(138, 31)
        Me.pnDSfw_st.TabIndex = 415
        '
        'lbDSfw_st
        '
        Me.lbDSfw_st.Location = New System.Drawing.Point(3, 3)
        Me.lbDSfw_st.Name = "lbDSfw_st"
        Me.lbDSfw_st.AutoSize = True
        Me.lbDSfw_st.Size = New System.Drawing.Size(38, 20)
        Me.lbDSfw_st.TabIndex = 416
        Me.lbDSfw_st.Text = "버전"
        '
        'txbDSfw_st
        '
        Me.txbDSfw_st.Location = New System.Drawing.Point(45, 3)
        Me.txbDSfw_st.Name = "txbDSfw_st"
        Me.txbDSfw_st.Size = New System.Drawing.Size(90, 25)
        Me.txbDSfw_st.TabIndex = 417
        '
        'gbDSbat_st
        '
        Me.gbDSbat_st.Controls.Add(Me.pnDSbat_stMin)
        Me.gbDSbat_st.Controls.Add(Me.pnDSbat_stMax)
        Me.gbDSbat_st.Location = New System.Drawing.Point(168, 22)
        Me.gbDSbat_st.Name = "gbDSbat_st"
        Me.gbDSbat_st.Size = New System.Drawing.Size(298, 61)
        Me.gbDSbat_st.TabIndex = 418
        Me.gbDSbat_st.Text = "배터리(V)"
        '
        'pnDSbat_stMin
        '
        Me.pnDSbat_stMin.Controls.Add(Me.lbDSbat_stMin)
        Me.pnDSbat_stMin.Controls.Add(Me.txbDSbat_stMin)
        Me.pnDSbat_stMin.Location = New System.Drawing.Point(8, 22)
        Me.pnDSbat_stMin.Name = "pnDSbat_stMin"
        Me.pnDSbat_stMin.Size = New System.Drawing.Size(138, 31)
        Me.pnDSbat_stMin.TabIndex = 419
        '
        'lbDSbat_stMin
        '
        Me.lbDSbat_stMin.Location = New System.Drawing.Point(3, 3)
        Me.lbDSbat_stMin.Name = "lbDSbat_stMin"
        Me.lbDSbat_stMin.AutoSize = True
        Me.lbDSbat_stMin.Size = New System.Drawing.Size(38, 20)
        Me.lbDSbat_stMin.TabIndex = 420
        Me.lbDSbat_stMin.Text = "최소"
        '
        'txbDSbat_stMin
        '
        Me.txbDSbat_stMin.Location = New System.Drawing.Point(45, 3)
        Me.txbDSbat_stMin.Name = "txbDSbat_stMin"
        Me.txbDSbat_stMin.Size = New System.Drawing.Size(90, 25)
        Me.txbDSbat_stMin.TabIndex = 421
        '
        'pnDSbat_stMax
        '
        Me.pnDSbat_stMax.Controls.Add(Me.lbDSbat_stMax)
        Me.pnDSbat_stMax.Controls.Add(Me.txbDSbat_stMax)
        Me.pnDSbat_stMax.Location = New System.Drawing.Point(152, 22)
        Me.pnDSbat_stMax.Name = "pnDSbat_stMax"
        Me.pnDSbat_stMax.Size = New System.Drawing.Size(138, 31)
        Me.pnDSbat_stMax.TabIndex = 422
        '
        'lbDSbat_stMax
        '
        Me.lbDSbat_stMax.Location = New System.Drawing.Point(3, 3)
        Me.lbDSbat_stMax.Name = "lbDSbat_stMax"
        Me.lbDSbat_stMax.AutoSize = True
        Me.lbDSbat_stMax.Size = New System.Drawing.Size(38, 20)
        Me.lbDSbat_stMax.TabIndex = 423
        Me.lbDSbat_stMax.Text = "최대"
        '
        'txbDSbat_stMax
        '
        Me.txbDSbat_stMax.Location = New System.Drawing.Point(45, 3)
        Me.txbDSbat_stMax.Name = "txbDSbat_stMax"
        Me.txbDSbat_stMax.Size = New System.Drawing.Size(90, 25)
        Me.txbDSbat_stMax.TabIndex = 424
        '
        'gbDSTmp_st
        '
        Me.gbDSTmp_st.Controls.Add(Me.gbDSTmpDe_st)
        Me.gbDSTmp_st.Controls.Add(Me.gbDSTmpCa_st)
        Me.gbDSTmp_st.Location = New System.Drawing.Point(8, 89)
        Me.gbDSTmp_st.Name = "gbDSTmp_st"
        Me.gbDSTmp_st.Size = New System.Drawing.Size(618, 91)
        Me.gbDSTmp_st.TabIndex = 425
        Me.gbDSTmp_st.Text = "온도(℃)"
        '
        'gbDSTmpDe_st
        '
        Me.gbDSTmpDe_st.Controls.Add(Me.pnDSTmpDe_stMin)
        Me.gbDSTmpDe_st.Controls.Add(Me.pnDSTmpDe_stMax)
        Me.gbDSTmpDe_st.Location = New System.Drawing.Point(8, 22)
        Me.gbDSTmpDe_st.Name = "gbDSTmpDe_st"
        Me.gbDSTmpDe_st.Size = New System.Drawing.Size(298, 61)
        Me.gbDSTmpDe_st.TabIndex = 426
        Me.gbDSTmpDe_st.Text = "디바이스"
        '
        'pnDSTmpDe_stMin
        '
        Me.pnDSTmpDe_stMin.Controls.Add(Me.lbDSTmpDe_stMin)
        Me.pnDSTmpDe_stMin.Controls.Add(Me.txbDSTmpDe_stMin)
        Me.pnDSTmpDe_stMin.Location = New System.Drawing.Point(8, 22)
        Me.pnDSTmpDe_stMin.Name = "pnDSTmpDe_stMin"
        Me.pnDSTmpDe_stMin.Size = New System.Drawing.Size(138, 31)
        Me.pnDSTmpDe_stMin.TabIndex = 427
        '
        'lbDSTmpDe_stMin
        '
        Me.lbDSTmpDe_stMin.Location = New System.Drawing.Point(3, 3)
        Me.lbDSTmpDe_stMin.Name = "lbDSTmpDe_stMin"
        Me.lbDSTmpDe_stMin.AutoSize = True
        Me.lbDSTmpDe_stMin.Size = New System.Drawing.Size(38, 20)
        Me.lbDSTmpDe_stMin.TabIndex = 428
        Me.lbDSTmpDe_stMin.Text = "최소"
        '
        'txbDSTmpDe_stMin
        '
        Me.txbDSTmpDe_stMin.Location = New System.Drawing.Point(45, 3)
        Me.txbDSTmpDe_stMin.Name = "txbDSTmpDe_stMin"
        Me.txbDSTmpDe_stMin.Size = New System.Drawing.Size(90, 25)
        Me.txbDSTmpDe_stMin.TabIndex = 429
        '
        'pnDSTmpDe_stMax
        '
        Me.pnDSTmpDe_stMax.Controls.Add(Me.lbDSTmpDe_stMax)
        Me.pnDSTmpDe_stMax.Controls.Add(Me.txbDSTmpDe_stMax)
        Me.pnDSTmpDe_stMax.Location = New System.Drawing.Point(152, 22)
        Me.pnDSTmpDe_stMax.Name = "pnDSTmpDe_stMax"
        Me.pnDSTmpDe_stMax.Size = New System.Drawing.Size(138, 31)
        Me.pnDSTmpDe_stMax.TabIndex = 430
        '
        'lbDSTmpDe_stMax
        '
        Me.lbDSTmpDe_stMax.Location = New System.Drawing.Point(3, 3)
        Me.lbDSTmpDe_stMax.Name = "lbDSTmpDe_stMax"
        Me.lbDSTmpDe_stMax.AutoSize = True
        Me.lbDSTmpDe_stMax.Size = New System.Drawing.Size(38, 20)
        Me.lbDSTmpDe_stMax.TabIndex = 431
        Me.lbDSTmpDe_stMax.Text = "최대"
        '
        'txbDSTmpDe_stMax
        '
        Me.txbDSTmpDe_stMax.Location = New System.Drawing.Point(45, 3)
        Me.txbDSTmpDe_stMax.Name = "txbDSTmpDe_stMax"
        Me.txbDSTmpDe_stMax.Size = New System.Drawing.Size(90, 25)
        Me.txbDSTmpDe_stMax.TabIndex = 432
        '
        'gbDSTmpCa_st
        '
        Me.gbDSTmpCa_st.Controls.Add(Me.pnDSTmpCa_stMin)
        Me.gbDSTmpCa_st.Controls.Add(Me.pnDSTmpCa_stMax)
        Me.gbDSTmpCa_st.Location = New System.Drawing.Point(312, 22)
        Me.gbDSTmpCa_st.Name = "gbDSTmpCa_st"
        Me.gbDSTmpCa_st.Size = New System.Drawing.Size(298, 61)
        Me.gbDSTmpCa_st.TabIndex = 433
        Me.gbDSTmpCa_st.Text = "카트리지"
        '
        'pnDSTmpCa_stMin
        '
        Me.pnDSTmpCa_stMin.Controls.Add(Me.lbDSTmpCa_stMin)
        Me.pnDSTmpCa_stMin.Controls.Add(Me.txbDSTmpCa_stMin)
        Me.pnDSTmpCa_stMin.Location = New System.Drawing.Point(8, 22)
        Me.pnDSTmpCa_stMin.Name = "pnDSTmpCa_stMin"
        Me.pnDSTmpCa_stMin.Size = New System.Drawing.Size(138, 31)
        Me.pnDSTmpCa_stMin.TabIndex = 434
        '
        'lbDSTmpCa_stMin
        '
        Me.lbDSTmpCa_stMin.Location = New System.Drawing.Point(3, 3)
        Me.lbDSTmpCa_stMin.Name = "lbDSTmpCa_stMin"
        Me.lbDSTmpCa_stMin.AutoSize = True
        Me.lbDSTmpCa_stMin.Size = New System.Drawing.Size(38, 20)
        Me.lbDSTmpCa_stMin.TabIndex = 435
        Me.lbDSTmpCa_stMin.Text = "최소"
        '
        'txbDSTmpCa_stMin
        '
        Me.txbDSTmpCa_stMin.Location = New System.Drawing.Point(45, 3)
        Me.txbDSTmpCa_stMin.Name = "txbDSTmpCa_stMin"
        Me.txbDSTmpCa_stMin.Size = New System.Drawing.Size(90, 25)
        Me.txbDSTmpCa_stMin.TabIndex = 436
        '
        'pnDSTmpCa_stMax
        '
        Me.pnDSTmpCa_stMax.Controls.Add(Me.lbDSTmpCa_stMax)
        Me.pnDSTmpCa_stMax.Controls.Add(Me.txbDSTmpCa_stMax)
        Me.pnDSTmpCa_stMax.Location = New System.Drawing.Point(152, 22)
        Me.pnDSTmpCa_stMax.Name = "pnDSTmpCa_stMax"
        Me.pnDSTmpCa_stMax.Size = New System.Drawing.Size(138, 31)
        Me.pnDSTmpCa_stMax.TabIndex = 437
        '
        'lbDSTmpCa_stMax
        '
        Me.lbDSTmpCa_stMax.Location = New System.Drawing.Point(3, 3)
        Me.lbDSTmpCa_stMax.Name = "lbDSTmpCa_stMax"
        Me.lbDSTmpCa_stMax.AutoSize = True
        Me.lbDSTmpCa_stMax.Size = New System.Drawing.Size(38, 20)
        Me.lbDSTmpCa_stMax.TabIndex = 438
        Me.lbDSTmpCa_stMax.Text = "최대"
        '
        'txbDSTmpCa_stMax
        '
        Me.txbDSTmpCa_stMax.Location = New System.Drawing.Point(45, 3)
        Me.txbDSTmpCa_stMax.Name = "txbDSTmpCa_stMax"
        Me.txbDSTmpCa_stMax.Size = New System.Drawing.Size(90, 25)
        Me.txbDSTmpCa_stMax.TabIndex = 439
        '
        'gbDShf_st
        '
        Me.gbDShf_st.Controls.Add(Me.gbDShfOut_st)
        Me.gbDShf_st.Controls.Add(Me.gbDShfDif_st)
        Me.gbDShf_st.Location = New System.Drawing.Point(8, 186)
        Me.gbDShf_st.Name = "gbDShf_st"
        Me.gbDShf_st.Size = New System.Drawing.Size(516, 91)
        Me.gbDShf_st.TabIndex = 440
        Me.gbDShf_st.Text = "HF 출력"
        '
        'gbDShfOut_st
        '
        Me.gbDShfOut_st.Controls.Add(Me.pnDShfOut_stMin)
        Me.gbDShfOut_st.Controls.Add(Me.pnDShfOut_stMax)
        Me.gbDShfOut_st.Location = New System.Drawing.Point(8, 22)
        Me.gbDShfOut_st.Name = "gbDShfOut_st"
        Me.gbDShfOut_st.Size = New System.Drawing.Size(298, 61)
        Me.gbDShfOut_st.TabIndex = 441
        Me.gbDShfOut_st.Text = "2단계 출력"
        '
        'pnDShfOut_stMin
        '
        Me.pnDShfOut_stMin.Controls.Add(Me.lbDShfOut_stMin)
        Me.pnDShfOut_stMin.Controls.Add(Me.txbDShfOut_stMin)
        Me.pnDShfOut_stMin.Location = New System.Drawing.Point(8, 22)
        Me.pnDShfOut_stMin.Name = "pnDShfOut_stMin"
        Me.pnDShfOut_stMin.Size = New System.Drawing.Size(138, 31)
        Me.pnDShfOut_stMin.TabIndex = 442
        '
        'lbDShfOut_stMin
        '
        Me.lbDShfOut_stMin.Location = New System.Drawing.Point(3, 3)
        Me.lbDShfOut_stMin.Name = "lbDShfOut_stMin"
        Me.lbDShfOut_stMin.AutoSize = True
        Me.lbDShfOut_stMin.Size = New System.Drawing.Size(38, 20)
        Me.lbDShfOut_stMin.TabIndex = 443
        Me.lbDShfOut_stMin.Text = "최소"
        '
        'txbDShfOut_stMin
        '
        Me.txbDShfOut_stMin.Location = New System.Drawing.Point(45, 3)
        Me.txbDShfOut_stMin.Name = "txbDShfOut_stMin"
        Me.txbDShfOut_stMin.Size = New System.Drawing.Size(90, 25)
        Me.txbDShfOut_stMin.TabIndex = 444
        '
        'pnDShfOut_stMax
        '
        Me.pnDShfOut_stMax.Controls.Add(Me.lbDShfOut_stMax)
        Me.pnDShfOut_stMax.Controls.Add(Me.txbDShfOut_stMax)
        Me.pnDShfOut_stMax.Location = New System.Drawing.Point(152, 22)
        Me.pnDShfOut_stMax.Name = "pnDShfOut_stMax"
        Me.pnDShfOut_stMax.Size = New System.Drawing.Size(138, 31)
        Me.pnDShfOut_stMax.TabIndex = 445
        '
        'lbDShfOut_stMax
        '
        Me.lbDShfOut_stMax.Location = New System.Drawing.Point(3, 3)
        Me.lbDShfOut_stMax.Name = "lbDShfOut_stMax"
        Me.lbDShfOut_stMax.AutoSize = True
        Me.lbDShfOut_stMax.Size = New System.Drawing.Size(38, 20)
        Me.lbDShfOut_stMax.TabIndex = 446
        Me.lbDShfOut_stMax.Text = "최대"
        '
        'txbDShfOut_stMax
        '
        Me.txbDShfOut_stMax.Location = New System.Drawing.Point(45, 3)
        Me.txbDShfOut_stMax.Name = "txbDShfOut_stMax"
        Me.txbDShfOut_stMax.Size = New System.Drawing.Size(90, 25)
        Me.txbDShfOut_stMax.TabIndex = 447
        '
        'gbDShfDif_st
        '
        Me.gbDShfDif_st.Controls.Add(Me.pnDShfDif_st)
        Me.gbDShfDif_st.Location = New System.Drawing.Point(312, 22)
        Me.gbDShfDif_st.Name = "gbDShfDif_st"
        Me.gbDShfDif_st.Size = New System.Drawing.Size(196, 61)
        Me.gbDShfDif_st.TabIndex = 448
        Me.gbDShfDif_st.Text = "단계 차이"
        '
        'pnDShfDif_st
        '
        Me.pnDShfDif_st.Controls.Add(Me.lbDShfDif_st1)
        Me.pnDShfDif_st.Controls.Add(Me.txbDShfDif_st)
        Me.pnDShfDif_st.Controls.Add(Me.lbDShfDif_st2)
        Me.pnDShfDif_st.Location = New System.Drawing.Point(8, 22)
        Me.pnDShfDif_st.Name = "pnDShfDif_st"
        Me.pnDShfDif_st.Size = New System.Drawing.Size(180, 31)
        Me.pnDShfDif_st.TabIndex = 449
        '
        'lbDShfDif_st1
        '
        Me.lbDShfDif_st1.Location = New System.Drawing.Point(3, 3)
        Me.lbDShfDif_st1.Name = "lbDShfDif_st1"
        Me.lbDShfDif_st1.AutoSize = True
        Me.lbDShfDif_st1.Size = New System.Drawing.Size(38, 20)
        Me.lbDShfDif_st1.TabIndex = 450
        Me.lbDShfDif_st1.Text = "차이"
        '
        'txbDShfDif_st
        '
        Me.txbDShfDif_st.Location = New System.Drawing.Point(45, 3)
        Me.txbDShfDif_st.Name = "txbDShfDif_st"
        Me.txbDShfDif_st.Size = New System.Drawing.Size(90, 25)
        Me.txbDShfDif_st.TabIndex = 451
        '
        'lbDShfDif_st2
        '
        Me.lbDShfDif_st2.Location = New System.Drawing.Point(139, 3)
        Me.lbDShfDif_st2.Name = "lbDShfDif_st2"
        Me.lbDShfDif_st2.AutoSize = True
        Me.lbDShfDif_st2.Size = New System.Drawing.Size(38, 20)
        Me.lbDShfDif_st2.TabIndex = 452
        Me.lbDShfDif_st2.Text = "미만"
        '
        'gbDSSub
        '
        Me.gbDSSub.Controls.Add(Me.pnDSSub_Min)
        Me.gbDSSub.Controls.Add(Me.pnDSSub_Max)
        Me.gbDSSub.Location = New System.Drawing.Point(530, 186)
        Me.gbDSSub.Name = "gbDSSub"
        Me.gbDSSub.Size = New System.Drawing.Size(298, 61)
        Me.gbDSSub.TabIndex = 453
        Me.gbDSSub.Text = "1·3단계 출력"
        '
        'pnDSSub_Min
        '
        Me.pnDSSub_Min.Controls.Add(Me.lbDSSub_Min)
        Me.pnDSSub_Min.Controls.Add(Me.txbDSSub_Min)
        Me.pnDSSub_Min.Location = New System.Drawing.Point(8, 22)
        Me.pnDSSub_Min.Name = "pnDSSub_Min"
        Me.pnDSSub_Min.Size = New System.Drawing.Size(138, 31)
        Me.pnDSSub_Min.TabIndex = 454
        '
        'lbDSSub_Min
        '
        Me.lbDSSub_Min.Location = New System.Drawing.Point(3, 3)
        Me.lbDSSub_Min.Name = "lbDSSub_Min"
        Me.lbDSSub_Min.AutoSize = True
        Me.lbDSSub_Min.Size = New System.Drawing.Size(38, 20)
        Me.lbDSSub_Min.TabIndex = 455
        Me.lbDSSub_Min.Text = "최소"
        '
        'txbDSSub_Min
        '
        Me.txbDSSub_Min.Location = New System.Drawing.Point(45, 3)
        Me.txbDSSub_Min.Name = "txbDSSub_Min"
        Me.txbDSSub_Min.Size = New System.Drawing.Size(90, 25)
        Me.txbDSSub_Min.TabIndex = 456
        '
        'pnDSSub_Max
        '
        Me.pnDSSub_Max.Controls.Add(Me.lbDSSub_Max)
        Me.pnDSSub_Max.Controls.Add(Me.txbDSSub_Max)
        Me.pnDSSub_Max.Location = New System.Drawing.Point(152, 22)
        Me.pnDSSub_Max.Name = "pnDSSub_Max"
        Me.pnDSSub_Max.Size = New System.Drawing.Size(138, 31)
        Me.pnDSSub_Max.TabIndex = 457
        '
        'lbDSSub_Max
        '
        Me.lbDSSub_Max.Location = New System.Drawing.Point(3, 3)
        Me.lbDSSub_Max.Name = "lbDSSub_Max"
        Me.lbDSSub_Max.AutoSize = True
        Me.lbDSSub_Max.Size = New System.Drawing.Size(38, 20)
        Me.lbDSSub_Max.TabIndex = 458
        Me.lbDSSub_Max.Text = "최대"
        '
        'txbDSSub_Max
        '
        Me.txbDSSub_Max.Location = New System.Drawing.Point(45, 3)
        Me.txbDSSub_Max.Name = "txbDSSub_Max"
        Me.txbDSSub_Max.Size = New System.Drawing.Size(90, 25)
        Me.txbDSSub_Max.TabIndex = 459
        '
        'gbDSDelay
        '
        Me.gbDSDelay.Controls.Add(Me.pnDSDelay)
        Me.gbDSDelay.Location = New System.Drawing.Point(834, 186)
        Me.gbDSDelay.Name = "gbDSDelay"
        Me.gbDSDelay.Size = New System.Drawing.Size(154, 61)
        Me.gbDSDelay.TabIndex = 460
        Me.gbDSDelay.Text = "지연(ms)"
        '
        'pnDSDelay
        '
        Me.pnDSDelay.Controls.Add(Me.lbDSDelay)
        Me.pnDSDelay.Controls.Add(Me.txbDSDelay)
        Me.pnDSDelay.Location = New System.Drawing.Point(8, 22)
        Me.pnDSDelay.Name = "pnDSDelay"
        Me.pnDSDelay.Size = New System.Drawing.Size(138, 31)
        Me.pnDSDelay.TabIndex = 461
        '
        'lbDSDelay
        '
        Me.lbDSDelay.Location = New System.Drawing.Point(3, 3)
        Me.lbDSDelay.Name = "lbDSDelay"
        Me.lbDSDelay.AutoSize = True
        Me.lbDSDelay.Size = New System.Drawing.Size(38, 20)
        Me.lbDSDelay.TabIndex = 462
        Me.lbDSDelay.Text = "지연"
        '
        'txbDSDelay
        '
        Me.txbDSDelay.Location = New System.Drawing.Point(45, 3)
        Me.txbDSDelay.Name = "txbDSDelay"
        Me.txbDSDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbDSDelay.TabIndex = 463
        '
        'gbScopeOption
        '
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
        Me.gbScopeOption.Location = New System.Drawing.Point(5, 45)
        Me.gbScopeOption.Name = "gbScopeOption"
        Me.gbScopeOption.Size = New System.Drawing.Size(1100, 560)
        Me.gbScopeOption.TabIndex = 464
        Me.gbScopeOption.Text = "Scope 설정"
        Me.gbScopeOption.Visible = False
        '
        'lbScTimeout
        '
        Me.lbScTimeout.Location = New System.Drawing.Point(8, 26)
        Me.lbScTimeout.Name = "lbScTimeout"
        Me.lbScTimeout.AutoSize = True
        Me.lbScTimeout.Size = New System.Drawing.Size(100, 20)
        Me.lbScTimeout.TabIndex = 465
        Me.lbScTimeout.Text = "Timeout(ms)"
        '
        'nudScTimeout
        '
        Me.nudScTimeout.Location = New System.Drawing.Point(108, 22)
        Me.nudScTimeout.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.nudScTimeout.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudScTimeout.Name = "nudScTimeout"
        Me.nudScTimeout.Size = New System.Drawing.Size(80, 25)
        Me.nudScTimeout.TabIndex = 466
        '
        'gbRFOption
        '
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
        Me.gbRFOption.Location = New System.Drawing.Point(8, 53)
        Me.gbRFOption.Name = "gbRFOption"
        Me.gbRFOption.Size = New System.Drawing.Size(1010, 188)
        Me.gbRFOption.TabIndex = 467
        Me.gbRFOption.Text = "Radio Frequency"
        '
        'lbRFTrig
        '
        Me.lbRFTrig.Location = New System.Drawing.Point(8, 26)
        Me.lbRFTrig.Name = "lbRFTrig"
        Me.lbRFTrig.AutoSize = True
        Me.lbRFTrig.Size = New System.Drawing.Size(54, 20)
        Me.lbRFTrig.TabIndex = 468
        Me.lbRFTrig.Text = "트리거"
        '
        'pnRFTrig
        '
        Me.pnRFTrig.Controls.Add(Me.rdbRFTrAuto)
        Me.pnRFTrig.Controls.Add(Me.rdbRFtrNormal)
        Me.pnRFTrig.Location = New System.Drawing.Point(62, 22)
        Me.pnRFTrig.Name = "pnRFTrig"
        Me.pnRFTrig.Size = New System.Drawing.Size(146, 30)
        Me.pnRFTrig.TabIndex = 469
        '
        'rdbRFTrAuto
        '
        Me.rdbRFTrAuto.Location = New System.Drawing.Point(3, 3)
        Me.rdbRFTrAuto.Name = "rdbRFTrAuto"
        Me.rdbRFTrAuto.AutoSize = True
        Me.rdbRFTrAuto.Size = New System.Drawing.Size(60, 24)
        Me.rdbRFTrAuto.TabIndex = 470
        Me.rdbRFTrAuto.Text = "Auto"
        Me.rdbRFTrAuto.UseVisualStyleBackColor = True
        '
        'rdbRFtrNormal
        '
        Me.rdbRFtrNormal.Location = New System.Drawing.Point(67, 3)
        Me.rdbRFtrNormal.Name = "rdbRFtrNormal"
        Me.rdbRFtrNormal.AutoSize = True
        Me.rdbRFtrNormal.Size = New System.Drawing.Size(76, 24)
        Me.rdbRFtrNormal.TabIndex = 471
        Me.rdbRFtrNormal.Text = "Normal"
        Me.rdbRFtrNormal.UseVisualStyleBackColor = True
        '
        'lbRFtime
        '
        Me.lbRFtime.Location = New System.Drawing.Point(214, 26)
        Me.lbRFtime.Name = "lbRFtime"
        Me.lbRFtime.AutoSize = True
        Me.lbRFtime.Size = New System.Drawing.Size(90, 20)
        Me.lbRFtime.TabIndex = 472
        Me.lbRFtime.Text = "시간 스케일"
        '
        'txbRFtime
        '
        Me.txbRFtime.Location = New System.Drawing.Point(304, 22)
        Me.txbRFtime.Name = "txbRFtime"
        Me.txbRFtime.Size = New System.Drawing.Size(90, 25)
        Me.txbRFtime.TabIndex = 473
        '
        'lbRFUnit
        '
        Me.lbRFUnit.Location = New System.Drawing.Point(400, 26)
        Me.lbRFUnit.Name = "lbRFUnit"
        Me.lbRFUnit.AutoSize = True
        Me.lbRFUnit.Size = New System.Drawing.Size(40, 20)
        Me.lbRFUnit.TabIndex = 474
        Me.lbRFUnit.Text = "단위"
        '
        'pnRFUnit
        '
        Me.pnRFUnit.Controls.Add(Me.rdbRFUnitV)
        Me.pnRFUnit.Controls.Add(Me.rdbRFUnitA)
        Me.pnRFUnit.Location = New System.Drawing.Point(440, 22)
        Me.pnRFUnit.Name = "pnRFUnit"
        Me.pnRFUnit.Size = New System.Drawing.Size(82, 30)
        Me.pnRFUnit.TabIndex = 475
        '
        'rdbRFUnitV
        '
        Me.rdbRFUnitV.Location = New System.Drawing.Point(3, 3)
        Me.rdbRFUnitV.Name = "rdbRFUnitV"
        Me.rdbRFUnitV.AutoSize = True
        Me.rdbRFUnitV.Size = New System.Drawing.Size(36, 24)
        Me.rdbRFUnitV.TabIndex = 476
        Me.rdbRFUnitV.Text = "V"
        Me.rdbRFUnitV.UseVisualStyleBackColor = True
        '
        'rdbRFUnitA
        '
        Me.rdbRFUnitA.Location = New System.Drawing.Point(43, 3)
        Me.rdbRFUnitA.Name = "rdbRFUnitA"
        Me.rdbRFUnitA.AutoSize = True
        Me.rdbRFUnitA.Size = New System.Drawing.Size(36, 24)
        Me.rdbRFUnitA.TabIndex = 477
        Me.rdbRFUnitA.Text = "A"
        Me.rdbRFUnitA.UseVisualStyleBackColor = True
        '
        'lbRFScale
        '
        Me.lbRFScale.Location = New System.Drawing.Point(528, 26)
        Me.lbRFScale.Name = "lbRFScale"
        Me.lbRFScale.AutoSize = True
        Me.lbRFScale.Size = New System.Drawing.Size(54, 20)
        Me.lbRFScale.TabIndex = 478
        Me.lbRFScale.Text = "스케일"
        '
        'nudRFScale
        '
        Me.nudRFScale.Location = New System.Drawing.Point(582, 22)
        Me.nudRFScale.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRFScale.DecimalPlaces = 3
        Me.nudRFScale.Name = "nudRFScale"
        Me.nudRFScale.Size = New System.Drawing.Size(80, 25)
        Me.nudRFScale.TabIndex = 479
        '
        'lbRFDelay
        '
        Me.lbRFDelay.Location = New System.Drawing.Point(668, 26)
        Me.lbRFDelay.Name = "lbRFDelay"
        Me.lbRFDelay.AutoSize = True
        Me.lbRFDelay.Size = New System.Drawing.Size(54, 20)
        Me.lbRFDelay.TabIndex = 480
        Me.lbRFDelay.Text = "딜레이"
        '
        'txbRFDelay
        '
        Me.txbRFDelay.Location = New System.Drawing.Point(722, 22)
        Me.txbRFDelay.Name = "txbRFDelay"
        Me.txbRFDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbRFDelay.TabIndex = 481
        '
        'lbRFRun
        '
        Me.lbRFRun.Location = New System.Drawing.Point(818, 26)
        Me.lbRFRun.Name = "lbRFRun"
        Me.lbRFRun.AutoSize = True
        Me.lbRFRun.Size = New System.Drawing.Size(104, 20)
        Me.lbRFRun.TabIndex = 482
        Me.lbRFRun.Text = "전원 여유시간"
        '
        'nudRFRun
        '
        Me.nudRFRun.Location = New System.Drawing.Point(922, 22)
        Me.nudRFRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudRFRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFRun.Name = "nudRFRun"
        Me.nudRFRun.Size = New System.Drawing.Size(80, 25)
        Me.nudRFRun.TabIndex = 483
        '
        'lbRFCh
        '
        Me.lbRFCh.Location = New System.Drawing.Point(8, 62)
        Me.lbRFCh.Name = "lbRFCh"
        Me.lbRFCh.AutoSize = True
        Me.lbRFCh.Size = New System.Drawing.Size(40, 20)
        Me.lbRFCh.TabIndex = 484
        Me.lbRFCh.Text = "채널"
        '
        'nudRFCh
        '
        Me.nudRFCh.Location = New System.Drawing.Point(48, 58)
        Me.nudRFCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRFCh.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudRFCh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRFCh.Name = "nudRFCh"
        Me.nudRFCh.Size = New System.Drawing.Size(80, 25)
        Me.nudRFCh.TabIndex = 485
        '
        'lbRFTrgLv
        '
        Me.lbRFTrgLv.Location = New System.Drawing.Point(134, 62)
        Me.lbRFTrgLv.Name = "lbRFTrgLv"
        Me.lbRFTrgLv.AutoSize = True
        Me.lbRFTrgLv.Size = New System.Drawing.Size(90, 20)
        Me.lbRFTrgLv.TabIndex = 486
        Me.lbRFTrgLv.Text = "트리거 레벨"
        '
        'nudRFTrgLv
        '
        Me.nudRFTrgLv.Location = New System.Drawing.Point(224, 58)
        Me.nudRFTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudRFTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFTrgLv.DecimalPlaces = 3
        Me.nudRFTrgLv.Name = "nudRFTrgLv"
        Me.nudRFTrgLv.Size = New System.Drawing.Size(80, 25)
        Me.nudRFTrgLv.TabIndex = 487
        '
        'gbRFWidth
        '
        Me.gbRFWidth.Controls.Add(Me.gbRFWdtime)
        Me.gbRFWidth.Controls.Add(Me.gbRFWdDelay)
        Me.gbRFWidth.Controls.Add(Me.gbRFWdTrgLv)
        Me.gbRFWidth.Controls.Add(Me.gbRFWdRun)
        Me.gbRFWidth.Location = New System.Drawing.Point(8, 89)
        Me.gbRFWidth.Name = "gbRFWidth"
        Me.gbRFWidth.Size = New System.Drawing.Size(656, 91)
        Me.gbRFWidth.TabIndex = 488
        Me.gbRFWidth.Text = "순간파형"
        '
        'gbRFWdtime
        '
        Me.gbRFWdtime.Controls.Add(Me.pnRFWdtime)
        Me.gbRFWdtime.Location = New System.Drawing.Point(8, 22)
        Me.gbRFWdtime.Name = "gbRFWdtime"
        Me.gbRFWdtime.Size = New System.Drawing.Size(154, 61)
        Me.gbRFWdtime.TabIndex = 489
        Me.gbRFWdtime.Text = "표시 시간"
        '
        'pnRFWdtime
        '
        Me.pnRFWdtime.Controls.Add(Me.lbRFWdtime)
        Me.pnRFWdtime.Controls.Add(Me.txbRFWdtime)
        Me.pnRFWdtime.Location = New System.Drawing.Point(8, 22)
        Me.pnRFWdtime.Name = "pnRFWdtime"
        Me.pnRFWdtime.Size = New System.Drawing.Size(138, 31)
        Me.pnRFWdtime.TabIndex = 490
        '
        'lbRFWdtime
        '
        Me.lbRFWdtime.Location = New System.Drawing.Point(3, 3)
        Me.lbRFWdtime.Name = "lbRFWdtime"
        Me.lbRFWdtime.AutoSize = True
        Me.lbRFWdtime.Size = New System.Drawing.Size(38, 20)
        Me.lbRFWdtime.TabIndex = 491
        Me.lbRFWdtime.Text = "시간"
        '
        'txbRFWdtime
        '
        Me.txbRFWdtime.Location = New System.Drawing.Point(45, 3)
        Me.txbRFWdtime.Name = "txbRFWdtime"
        Me.txbRFWdtime.Size = New System.Drawing.Size(90, 25)
        Me.txbRFWdtime.TabIndex = 492
        '
        'gbRFWdDelay
        '
        Me.gbRFWdDelay.Controls.Add(Me.pnRFWdDelay)
        Me.gbRFWdDelay.Location = New System.Drawing.Point(168, 22)
        Me.gbRFWdDelay.Name = "gbRFWdDelay"
        Me.gbRFWdDelay.Size = New System.Drawing.Size(168, 61)
        Me.gbRFWdDelay.TabIndex = 493
        Me.gbRFWdDelay.Text = "측정 딜레이"
        '
        'pnRFWdDelay
        '
        Me.pnRFWdDelay.Controls.Add(Me.lbRFWdDelay)
        Me.pnRFWdDelay.Controls.Add(Me.txbRFWdDelay)
        Me.pnRFWdDelay.Location = New System.Drawing.Point(8, 22)
        Me.pnRFWdDelay.Name = "pnRFWdDelay"
        Me.pnRFWdDelay.Size = New System.Drawing.Size(152, 31)
        Me.pnRFWdDelay.TabIndex = 494
        '
        'lbRFWdDelay
        '
        Me.lbRFWdDelay.Location = New System.Drawing.Point(3, 3)
        Me.lbRFWdDelay.Name = "lbRFWdDelay"
        Me.lbRFWdDelay.AutoSize = True
        Me.lbRFWdDelay.Size = New System.Drawing.Size(52, 20)
        Me.lbRFWdDelay.TabIndex = 495
        Me.lbRFWdDelay.Text = "딜레이"
        '
        'txbRFWdDelay
        '
        Me.txbRFWdDelay.Location = New System.Drawing.Point(59, 3)
        Me.txbRFWdDelay.Name = "txbRFWdDelay"
        Me.txbRFWdDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbRFWdDelay.TabIndex = 496
        '
        'gbRFWdTrgLv
        '
        Me.gbRFWdTrgLv.Controls.Add(Me.pnRFWdTrgLv)
        Me.gbRFWdTrgLv.Location = New System.Drawing.Point(342, 22)
        Me.gbRFWdTrgLv.Name = "gbRFWdTrgLv"
        Me.gbRFWdTrgLv.Size = New System.Drawing.Size(156, 61)
        Me.gbRFWdTrgLv.TabIndex = 497
        Me.gbRFWdTrgLv.Text = "Trigger Level"
        '
        'pnRFWdTrgLv
        '
        Me.pnRFWdTrgLv.Controls.Add(Me.lbRFWdTrgLv)
        Me.pnRFWdTrgLv.Controls.Add(Me.nudRFWdTrgLv)
        Me.pnRFWdTrgLv.Location = New System.Drawing.Point(8, 22)
        Me.pnRFWdTrgLv.Name = "pnRFWdTrgLv"
        Me.pnRFWdTrgLv.Size = New System.Drawing.Size(140, 31)
        Me.pnRFWdTrgLv.TabIndex = 498
        '
        'lbRFWdTrgLv
        '
        Me.lbRFWdTrgLv.Location = New System.Drawing.Point(3, 3)
        Me.lbRFWdTrgLv.Name = "lbRFWdTrgLv"
        Me.lbRFWdTrgLv.AutoSize = True
        Me.lbRFWdTrgLv.Size = New System.Drawing.Size(50, 20)
        Me.lbRFWdTrgLv.TabIndex = 499
        Me.lbRFWdTrgLv.Text = "Level"
        '
        'nudRFWdTrgLv
        '
        Me.nudRFWdTrgLv.Location = New System.Drawing.Point(57, 3)
        Me.nudRFWdTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudRFWdTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudRFWdTrgLv.DecimalPlaces = 3
        Me.nudRFWdTrgLv.Name = "nudRFWdTrgLv"
        Me.nudRFWdTrgLv.Size = New System.Drawing.Size(80, 25)
        Me.nudRFWdTrgLv.TabIndex = 500
        '
        'gbRFWdRun
        '
        Me.gbRFWdRun.Controls.Add(Me.pnRFWdRun)
        Me.gbRFWdRun.Location = New System.Drawing.Point(504, 22)
        Me.gbRFWdRun.Name = "gbRFWdRun"
        Me.gbRFWdRun.Size = New System.Drawing.Size(144, 61)
        Me.gbRFWdRun.TabIndex = 501
        Me.gbRFWdRun.Text = "측정 시간"
        '
        'pnRFWdRun
        '
        Me.pnRFWdRun.Controls.Add(Me.lbRFWdRun)
        Me.pnRFWdRun.Controls.Add(Me.nudRFWdRun)
        Me.pnRFWdRun.Location = New System.Drawing.Point(8, 22)
        Me.pnRFWdRun.Name = "pnRFWdRun"
        Me.pnRFWdRun.Size = New System.Drawing.Size(128, 31)
        Me.pnRFWdRun.TabIndex = 502
        '
        'lbRFWdRun
        '
        Me.lbRFWdRun.Location = New System.Drawing.Point(3, 3)
        Me.lbRFWdRun.Name = "lbRFWdRun"
        Me.lbRFWdRun.AutoSize = True
        Me.lbRFWdRun.Size = New System.Drawing.Size(38, 20)
        Me.lbRFWdRun.TabIndex = 503
        Me.lbRFWdRun.Text = "시간"
        '
        'nudRFWdRun
        '
        Me.nudRFWdRun.Location = New System.Drawing.Point(45, 3)
        Me.nudRFWdRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudRFWdRun.Name = "nudRFWdRun"
        Me.nudRFWdRun.Size = New System.Drawing.Size(80, 25)
        Me.nudRFWdRun.TabIndex = 504
        '
        'gbMCoption
        '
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
        Me.gbMCoption.Location = New System.Drawing.Point(8, 53)
        Me.gbMCoption.Name = "gbMCoption"
        Me.gbMCoption.Size = New System.Drawing.Size(1010, 122)
        Me.gbMCoption.TabIndex = 505
        Me.gbMCoption.Text = "Motor Closing"
        Me.gbMCoption.Visible = False
        '
        'lbMCTrig
        '
        Me.lbMCTrig.Location = New System.Drawing.Point(8, 26)
        Me.lbMCTrig.Name = "lbMCTrig"
        Me.lbMCTrig.AutoSize = True
        Me.lbMCTrig.Size = New System.Drawing.Size(54, 20)
        Me.lbMCTrig.TabIndex = 506
        Me.lbMCTrig.Text = "트리거"
        '
        'pnMCTrig
        '
        Me.pnMCTrig.Controls.Add(Me.rdbMCTrAuto)
        Me.pnMCTrig.Controls.Add(Me.rdbMCtrNormal)
        Me.pnMCTrig.Location = New System.Drawing.Point(62, 22)
        Me.pnMCTrig.Name = "pnMCTrig"
        Me.pnMCTrig.Size = New System.Drawing.Size(146, 30)
        Me.pnMCTrig.TabIndex = 507
        '
        'rdbMCTrAuto
        '
        Me.rdbMCTrAuto.Location = New System.Drawing.Point(3, 3)
        Me.rdbMCTrAuto.Name = "rdbMCTrAuto"
        Me.rdbMCTrAuto.AutoSize = True
        Me.rdbMCTrAuto.Size = New System.Drawing.Size(60, 24)
        Me.rdbMCTrAuto.TabIndex = 508
        Me.rdbMCTrAuto.Text = "Auto"
        Me.rdbMCTrAuto.UseVisualStyleBackColor = True
        '
        'rdbMCtrNormal
        '
        Me.rdbMCtrNormal.Location = New System.Drawing.Point(67, 3)
        Me.rdbMCtrNormal.Name = "rdbMCtrNormal"
        Me.rdbMCtrNormal.AutoSize = True
        Me.rdbMCtrNormal.Size = New System.Drawing.Size(76, 24)
        Me.rdbMCtrNormal.TabIndex = 509
        Me.rdbMCtrNormal.Text = "Normal"
        Me.rdbMCtrNormal.UseVisualStyleBackColor = True
        '
        'lbMCFVtime
        '
        Me.lbMCFVtime.Location = New System.Drawing.Point(214, 26)
        Me.lbMCFVtime.Name = "lbMCFVtime"
        Me.lbMCFVtime.AutoSize = True
        Me.lbMCFVtime.Size = New System.Drawing.Size(90, 20)
        Me.lbMCFVtime.TabIndex = 510
        Me.lbMCFVtime.Text = "시간 스케일"
        '
        'txbMCFVtime
        '
        Me.txbMCFVtime.Location = New System.Drawing.Point(304, 22)
        Me.txbMCFVtime.Name = "txbMCFVtime"
        Me.txbMCFVtime.Size = New System.Drawing.Size(90, 25)
        Me.txbMCFVtime.TabIndex = 511
        '
        'lbMCUnit
        '
        Me.lbMCUnit.Location = New System.Drawing.Point(400, 26)
        Me.lbMCUnit.Name = "lbMCUnit"
        Me.lbMCUnit.AutoSize = True
        Me.lbMCUnit.Size = New System.Drawing.Size(40, 20)
        Me.lbMCUnit.TabIndex = 512
        Me.lbMCUnit.Text = "단위"
        '
        'pnMCUnit
        '
        Me.pnMCUnit.Controls.Add(Me.rdbMCUnitV)
        Me.pnMCUnit.Controls.Add(Me.rdbMCUnitA)
        Me.pnMCUnit.Location = New System.Drawing.Point(440, 22)
        Me.pnMCUnit.Name = "pnMCUnit"
        Me.pnMCUnit.Size = New System.Drawing.Size(82, 30)
        Me.pnMCUnit.TabIndex = 513
        '
        'rdbMCUnitV
        '
        Me.rdbMCUnitV.Location = New System.Drawing.Point(3, 3)
        Me.rdbMCUnitV.Name = "rdbMCUnitV"
        Me.rdbMCUnitV.AutoSize = True
        Me.rdbMCUnitV.Size = New System.Drawing.Size(36, 24)
        Me.rdbMCUnitV.TabIndex = 514
        Me.rdbMCUnitV.Text = "V"
        Me.rdbMCUnitV.UseVisualStyleBackColor = True
        '
        'rdbMCUnitA
        '
        Me.rdbMCUnitA.Location = New System.Drawing.Point(43, 3)
        Me.rdbMCUnitA.Name = "rdbMCUnitA"
        Me.rdbMCUnitA.AutoSize = True
        Me.rdbMCUnitA.Size = New System.Drawing.Size(36, 24)
        Me.rdbMCUnitA.TabIndex = 515
        Me.rdbMCUnitA.Text = "A"
        Me.rdbMCUnitA.UseVisualStyleBackColor = True
        '
        'lbMCScale
        '
        Me.lbMCScale.Location = New System.Drawing.Point(528, 26)
        Me.lbMCScale.Name = "lbMCScale"
        Me.lbMCScale.AutoSize = True
        Me.lbMCScale.Size = New System.Drawing.Size(54, 20)
        Me.lbMCScale.TabIndex = 516
        Me.lbMCScale.Text = "스케일"
        '
        'nudMCScale
        '
        Me.nudMCScale.Location = New System.Drawing.Point(582, 22)
        Me.nudMCScale.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMCScale.DecimalPlaces = 3
        Me.nudMCScale.Name = "nudMCScale"
        Me.nudMCScale.Size = New System.Drawing.Size(80, 25)
        Me.nudMCScale.TabIndex = 517
        '
        'lbMCFVDelay
        '
        Me.lbMCFVDelay.Location = New System.Drawing.Point(668, 26)
        Me.lbMCFVDelay.Name = "lbMCFVDelay"
        Me.lbMCFVDelay.AutoSize = True
        Me.lbMCFVDelay.Size = New System.Drawing.Size(54, 20)
        Me.lbMCFVDelay.TabIndex = 518
        Me.lbMCFVDelay.Text = "딜레이"
        '
        'txbMCFVDelay
        '
        Me.txbMCFVDelay.Location = New System.Drawing.Point(722, 22)
        Me.txbMCFVDelay.Name = "txbMCFVDelay"
        Me.txbMCFVDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbMCFVDelay.TabIndex = 519
        '
        'lbMCFVRun
        '
        Me.lbMCFVRun.Location = New System.Drawing.Point(818, 26)
        Me.lbMCFVRun.Name = "lbMCFVRun"
        Me.lbMCFVRun.AutoSize = True
        Me.lbMCFVRun.Size = New System.Drawing.Size(104, 20)
        Me.lbMCFVRun.TabIndex = 520
        Me.lbMCFVRun.Text = "전원 여유시간"
        '
        'nudMCFVRun
        '
        Me.nudMCFVRun.Location = New System.Drawing.Point(922, 22)
        Me.nudMCFVRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudMCFVRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCFVRun.Name = "nudMCFVRun"
        Me.nudMCFVRun.Size = New System.Drawing.Size(80, 25)
        Me.nudMCFVRun.TabIndex = 521
        '
        'lbMCCh
        '
        Me.lbMCCh.Location = New System.Drawing.Point(8, 62)
        Me.lbMCCh.Name = "lbMCCh"
        Me.lbMCCh.AutoSize = True
        Me.lbMCCh.Size = New System.Drawing.Size(40, 20)
        Me.lbMCCh.TabIndex = 522
        Me.lbMCCh.Text = "채널"
        '
        'nudMCCh
        '
        Me.nudMCCh.Location = New System.Drawing.Point(48, 58)
        Me.nudMCCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMCCh.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudMCCh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMCCh.Name = "nudMCCh"
        Me.nudMCCh.Size = New System.Drawing.Size(80, 25)
        Me.nudMCCh.TabIndex = 523
        '
        'lbMCFVTrgLv
        '
        Me.lbMCFVTrgLv.Location = New System.Drawing.Point(134, 62)
        Me.lbMCFVTrgLv.Name = "lbMCFVTrgLv"
        Me.lbMCFVTrgLv.AutoSize = True
        Me.lbMCFVTrgLv.Size = New System.Drawing.Size(90, 20)
        Me.lbMCFVTrgLv.TabIndex = 524
        Me.lbMCFVTrgLv.Text = "트리거 레벨"
        '
        'nudMCFVTrgLv
        '
        Me.nudMCFVTrgLv.Location = New System.Drawing.Point(224, 58)
        Me.nudMCFVTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudMCFVTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCFVTrgLv.DecimalPlaces = 3
        Me.nudMCFVTrgLv.Name = "nudMCFVTrgLv"
        Me.nudMCFVTrgLv.Size = New System.Drawing.Size(80, 25)
        Me.nudMCFVTrgLv.TabIndex = 525
        '
        'lbMCWdtime
        '
        Me.lbMCWdtime.Location = New System.Drawing.Point(310, 62)
        Me.lbMCWdtime.Name = "lbMCWdtime"
        Me.lbMCWdtime.AutoSize = True
        Me.lbMCWdtime.Size = New System.Drawing.Size(104, 20)
        Me.lbMCWdtime.TabIndex = 526
        Me.lbMCWdtime.Text = "순간파형 시간"
        '
        'txbMCWdtime
        '
        Me.txbMCWdtime.Location = New System.Drawing.Point(414, 58)
        Me.txbMCWdtime.Name = "txbMCWdtime"
        Me.txbMCWdtime.Size = New System.Drawing.Size(90, 25)
        Me.txbMCWdtime.TabIndex = 527
        '
        'lbMCWdDelay
        '
        Me.lbMCWdDelay.Location = New System.Drawing.Point(510, 62)
        Me.lbMCWdDelay.Name = "lbMCWdDelay"
        Me.lbMCWdDelay.AutoSize = True
        Me.lbMCWdDelay.Size = New System.Drawing.Size(118, 20)
        Me.lbMCWdDelay.TabIndex = 528
        Me.lbMCWdDelay.Text = "순간파형 딜레이"
        '
        'txbMCWdDelay
        '
        Me.txbMCWdDelay.Location = New System.Drawing.Point(628, 58)
        Me.txbMCWdDelay.Name = "txbMCWdDelay"
        Me.txbMCWdDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbMCWdDelay.TabIndex = 529
        '
        'lbMCWdTrgLv
        '
        Me.lbMCWdTrgLv.Location = New System.Drawing.Point(724, 62)
        Me.lbMCWdTrgLv.Name = "lbMCWdTrgLv"
        Me.lbMCWdTrgLv.AutoSize = True
        Me.lbMCWdTrgLv.Size = New System.Drawing.Size(104, 20)
        Me.lbMCWdTrgLv.TabIndex = 530
        Me.lbMCWdTrgLv.Text = "순간파형 레벨"
        '
        'nudMCWdTrgLv
        '
        Me.nudMCWdTrgLv.Location = New System.Drawing.Point(828, 58)
        Me.nudMCWdTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudMCWdTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMCWdTrgLv.DecimalPlaces = 3
        Me.nudMCWdTrgLv.Name = "nudMCWdTrgLv"
        Me.nudMCWdTrgLv.Size = New System.Drawing.Size(80, 25)
        Me.nudMCWdTrgLv.TabIndex = 531
        '
        'lbMCWdRun
        '
        Me.lbMCWdRun.Location = New System.Drawing.Point(8, 93)
        Me.lbMCWdRun.Name = "lbMCWdRun"
        Me.lbMCWdRun.AutoSize = True
        Me.lbMCWdRun.Size = New System.Drawing.Size(104, 20)
        Me.lbMCWdRun.TabIndex = 532
        Me.lbMCWdRun.Text = "순간파형 측정"
        '
        'nudMCWdRun
        '
        Me.nudMCWdRun.Location = New System.Drawing.Point(112, 89)
        Me.nudMCWdRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudMCWdRun.Name = "nudMCWdRun"
        Me.nudMCWdRun.Size = New System.Drawing.Size(80, 25)
        Me.nudMCWdRun.TabIndex = 533
        '
        'lbEPTrig
        '
        Me.lbEPTrig.Location = New System.Drawing.Point(8, 251)
        Me.lbEPTrig.Name = "lbEPTrig"
        Me.lbEPTrig.AutoSize = True
        Me.lbEPTrig.Size = New System.Drawing.Size(78, 20)
        Me.lbEPTrig.TabIndex = 534
        Me.lbEPTrig.Text = "EP 트리거"
        '
        'pnEPTrig
        '
        Me.pnEPTrig.Controls.Add(Me.rdbEPTrAuto)
        Me.pnEPTrig.Controls.Add(Me.rdbEPtrNormal)
        Me.pnEPTrig.Location = New System.Drawing.Point(86, 247)
        Me.pnEPTrig.Name = "pnEPTrig"
        Me.pnEPTrig.Size = New System.Drawing.Size(146, 30)
        Me.pnEPTrig.TabIndex = 535
        '
        'rdbEPTrAuto
        '
        Me.rdbEPTrAuto.Location = New System.Drawing.Point(3, 3)
        Me.rdbEPTrAuto.Name = "rdbEPTrAuto"
        Me.rdbEPTrAuto.AutoSize = True
        Me.rdbEPTrAuto.Size = New System.Drawing.Size(60, 24)
        Me.rdbEPTrAuto.TabIndex = 536
        Me.rdbEPTrAuto.Text = "Auto"
        Me.rdbEPTrAuto.UseVisualStyleBackColor = True
        '
        'rdbEPtrNormal
        '
        Me.rdbEPtrNormal.Location = New System.Drawing.Point(67, 3)
        Me.rdbEPtrNormal.Name = "rdbEPtrNormal"
        Me.rdbEPtrNormal.AutoSize = True
        Me.rdbEPtrNormal.Size = New System.Drawing.Size(76, 24)
        Me.rdbEPtrNormal.TabIndex = 537
        Me.rdbEPtrNormal.Text = "Normal"
        Me.rdbEPtrNormal.UseVisualStyleBackColor = True
        '
        'lbEPFVtime
        '
        Me.lbEPFVtime.Location = New System.Drawing.Point(238, 251)
        Me.lbEPFVtime.Name = "lbEPFVtime"
        Me.lbEPFVtime.AutoSize = True
        Me.lbEPFVtime.Size = New System.Drawing.Size(90, 20)
        Me.lbEPFVtime.TabIndex = 538
        Me.lbEPFVtime.Text = "시간 스케일"
        '
        'txbEPFVtime
        '
        Me.txbEPFVtime.Location = New System.Drawing.Point(328, 247)
        Me.txbEPFVtime.Name = "txbEPFVtime"
        Me.txbEPFVtime.Size = New System.Drawing.Size(90, 25)
        Me.txbEPFVtime.TabIndex = 539
        '
        'lbEPUnit
        '
        Me.lbEPUnit.Location = New System.Drawing.Point(424, 251)
        Me.lbEPUnit.Name = "lbEPUnit"
        Me.lbEPUnit.AutoSize = True
        Me.lbEPUnit.Size = New System.Drawing.Size(40, 20)
        Me.lbEPUnit.TabIndex = 540
        Me.lbEPUnit.Text = "단위"
        '
        'pnEPUnit
        '
        Me.pnEPUnit.Controls.Add(Me.rdbEPUnitV)
        Me.pnEPUnit.Controls.Add(Me.rdbEPUnitA)
        Me.pnEPUnit.Location = New System.Drawing.Point(464, 247)
        Me.pnEPUnit.Name = "pnEPUnit"
        Me.pnEPUnit.Size = New System.Drawing.Size(82, 30)
        Me.pnEPUnit.TabIndex = 541
        '
        'rdbEPUnitV
        '
        Me.rdbEPUnitV.Location = New System.Drawing.Point(3, 3)
        Me.rdbEPUnitV.Name = "rdbEPUnitV"
        Me.rdbEPUnitV.AutoSize = True
        Me.rdbEPUnitV.Size = New System.Drawing.Size(36, 24)
        Me.rdbEPUnitV.TabIndex = 542
        Me.rdbEPUnitV.Text = "V"
        Me.rdbEPUnitV.UseVisualStyleBackColor = True
        '
        'rdbEPUnitA
        '
        Me.rdbEPUnitA.Location = New System.Drawing.Point(43, 3)
        Me.rdbEPUnitA.Name = "rdbEPUnitA"
        Me.rdbEPUnitA.AutoSize = True
        Me.rdbEPUnitA.Size = New System.Drawing.Size(36, 24)
        Me.rdbEPUnitA.TabIndex = 543
        Me.rdbEPUnitA.Text = "A"
        Me.rdbEPUnitA.UseVisualStyleBackColor = True
        '
        'lbEPScale
        '
        Me.lbEPScale.Location = New System.Drawing.Point(552, 251)
        Me.lbEPScale.Name = "lbEPScale"
        Me.lbEPScale.AutoSize = True
        Me.lbEPScale.Size = New System.Drawing.Size(54, 20)
        Me.lbEPScale.TabIndex = 544
        Me.lbEPScale.Text = "스케일"
        '
        'nudEPScale
        '
        Me.nudEPScale.Location = New System.Drawing.Point(606, 247)
        Me.nudEPScale.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudEPScale.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEPScale.DecimalPlaces = 3
        Me.nudEPScale.Name = "nudEPScale"
        Me.nudEPScale.Size = New System.Drawing.Size(80, 25)
        Me.nudEPScale.TabIndex = 545
        '
        'lbEPFVDelay
        '
        Me.lbEPFVDelay.Location = New System.Drawing.Point(692, 251)
        Me.lbEPFVDelay.Name = "lbEPFVDelay"
        Me.lbEPFVDelay.AutoSize = True
        Me.lbEPFVDelay.Size = New System.Drawing.Size(54, 20)
        Me.lbEPFVDelay.TabIndex = 546
        Me.lbEPFVDelay.Text = "딜레이"
        '
        'txbEPFVDelay
        '
        Me.txbEPFVDelay.Location = New System.Drawing.Point(746, 247)
        Me.txbEPFVDelay.Name = "txbEPFVDelay"
        Me.txbEPFVDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbEPFVDelay.TabIndex = 547
        '
        'lbEPFVRun
        '
        Me.lbEPFVRun.Location = New System.Drawing.Point(842, 251)
        Me.lbEPFVRun.Name = "lbEPFVRun"
        Me.lbEPFVRun.AutoSize = True
        Me.lbEPFVRun.Size = New System.Drawing.Size(104, 20)
        Me.lbEPFVRun.TabIndex = 548
        Me.lbEPFVRun.Text = "전원 여유시간"
        '
        'nudEPFVRun
        '
        Me.nudEPFVRun.Location = New System.Drawing.Point(946, 247)
        Me.nudEPFVRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudEPFVRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudEPFVRun.Name = "nudEPFVRun"
        Me.nudEPFVRun.Size = New System.Drawing.Size(80, 25)
        Me.nudEPFVRun.TabIndex = 549
        '
        'lbEPFreq1
        '
        Me.lbEPFreq1.Location = New System.Drawing.Point(8, 287)
        Me.lbEPFreq1.Name = "lbEPFreq1"
        Me.lbEPFreq1.AutoSize = True
        Me.lbEPFreq1.Size = New System.Drawing.Size(62, 20)
        Me.lbEPFreq1.TabIndex = 550
        Me.lbEPFreq1.Text = "주파수1"
        '
        'txbEPFreq1
        '
        Me.txbEPFreq1.Location = New System.Drawing.Point(70, 283)
        Me.txbEPFreq1.Name = "txbEPFreq1"
        Me.txbEPFreq1.Size = New System.Drawing.Size(90, 25)
        Me.txbEPFreq1.TabIndex = 551
        '
        'lbEPFreq2
        '
        Me.lbEPFreq2.Location = New System.Drawing.Point(166, 287)
        Me.lbEPFreq2.Name = "lbEPFreq2"
        Me.lbEPFreq2.AutoSize = True
        Me.lbEPFreq2.Size = New System.Drawing.Size(62, 20)
        Me.lbEPFreq2.TabIndex = 552
        Me.lbEPFreq2.Text = "주파수2"
        '
        'txbEPFreq2
        '
        Me.txbEPFreq2.Location = New System.Drawing.Point(228, 283)
        Me.txbEPFreq2.Name = "txbEPFreq2"
        Me.txbEPFreq2.Size = New System.Drawing.Size(90, 25)
        Me.txbEPFreq2.TabIndex = 553
        '
        'lbEPFreq3
        '
        Me.lbEPFreq3.Location = New System.Drawing.Point(324, 287)
        Me.lbEPFreq3.Name = "lbEPFreq3"
        Me.lbEPFreq3.AutoSize = True
        Me.lbEPFreq3.Size = New System.Drawing.Size(62, 20)
        Me.lbEPFreq3.TabIndex = 554
        Me.lbEPFreq3.Text = "주파수3"
        '
        'txbEPFreq3
        '
        Me.txbEPFreq3.Location = New System.Drawing.Point(386, 283)
        Me.txbEPFreq3.Name = "txbEPFreq3"
        Me.txbEPFreq3.Size = New System.Drawing.Size(90, 25)
        Me.txbEPFreq3.TabIndex = 555
        '
        'lbEPCh
        '
        Me.lbEPCh.Location = New System.Drawing.Point(482, 287)
        Me.lbEPCh.Name = "lbEPCh"
        Me.lbEPCh.AutoSize = True
        Me.lbEPCh.Size = New System.Drawing.Size(40, 20)
        Me.lbEPCh.TabIndex = 556
        Me.lbEPCh.Text = "채널"
        '
        'nudEPCh
        '
        Me.nudEPCh.Location = New System.Drawing.Point(522, 283)
        Me.nudEPCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEPCh.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudEPCh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudEPCh.Name = "nudEPCh"
        Me.nudEPCh.Size = New System.Drawing.Size(80, 25)
        Me.nudEPCh.TabIndex = 557
        '
        'lbEPFVTrgLv
        '
        Me.lbEPFVTrgLv.Location = New System.Drawing.Point(608, 287)
        Me.lbEPFVTrgLv.Name = "lbEPFVTrgLv"
        Me.lbEPFVTrgLv.AutoSize = True
        Me.lbEPFVTrgLv.Size = New System.Drawing.Size(90, 20)
        Me.lbEPFVTrgLv.TabIndex = 558
        Me.lbEPFVTrgLv.Text = "트리거 레벨"
        '
        'nudEPFVTrgLv
        '
        Me.nudEPFVTrgLv.Location = New System.Drawing.Point(698, 283)
        Me.nudEPFVTrgLv.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.nudEPFVTrgLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudEPFVTrgLv.DecimalPlaces = 3
        Me.nudEPFVTrgLv.Name = "nudEPFVTrgLv"
        Me.nudEPFVTrgLv.Size = New System.Drawing.Size(80, 25)
        Me.nudEPFVTrgLv.TabIndex = 559
        '
        'gbEPRe
        '
        Me.gbEPRe.Controls.Add(Me.pnEPRe)
        Me.gbEPRe.Location = New System.Drawing.Point(784, 283)
        Me.gbEPRe.Name = "gbEPRe"
        Me.gbEPRe.Size = New System.Drawing.Size(144, 61)
        Me.gbEPRe.TabIndex = 560
        Me.gbEPRe.Text = "EP 재시도"
        '
        'pnEPRe
        '
        Me.pnEPRe.Controls.Add(Me.lbEPRe)
        Me.pnEPRe.Controls.Add(Me.nudEPRe)
        Me.pnEPRe.Location = New System.Drawing.Point(8, 22)
        Me.pnEPRe.Name = "pnEPRe"
        Me.pnEPRe.Size = New System.Drawing.Size(128, 31)
        Me.pnEPRe.TabIndex = 561
        '
        'lbEPRe
        '
        Me.lbEPRe.Location = New System.Drawing.Point(3, 3)
        Me.lbEPRe.Name = "lbEPRe"
        Me.lbEPRe.AutoSize = True
        Me.lbEPRe.Size = New System.Drawing.Size(38, 20)
        Me.lbEPRe.TabIndex = 562
        Me.lbEPRe.Text = "횟수"
        '
        'nudEPRe
        '
        Me.nudEPRe.Location = New System.Drawing.Point(45, 3)
        Me.nudEPRe.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudEPRe.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudEPRe.Name = "nudEPRe"
        Me.nudEPRe.Size = New System.Drawing.Size(80, 25)
        Me.nudEPRe.TabIndex = 563
        '
        'gbETC
        '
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
        Me.gbETC.Location = New System.Drawing.Point(5, 610)
        Me.gbETC.Name = "gbETC"
        Me.gbETC.Size = New System.Drawing.Size(1100, 300)
        Me.gbETC.TabIndex = 564
        Me.gbETC.Text = "기타 설정"
        Me.gbETC.Visible = False
        '
        'lbJgTimeout
        '
        Me.lbJgTimeout.Location = New System.Drawing.Point(8, 26)
        Me.lbJgTimeout.Name = "lbJgTimeout"
        Me.lbJgTimeout.AutoSize = True
        Me.lbJgTimeout.Size = New System.Drawing.Size(132, 20)
        Me.lbJgTimeout.TabIndex = 565
        Me.lbJgTimeout.Text = "지그 ON 대기(ms)"
        '
        'txbJgTimeout
        '
        Me.txbJgTimeout.Location = New System.Drawing.Point(140, 22)
        Me.txbJgTimeout.Name = "txbJgTimeout"
        Me.txbJgTimeout.Size = New System.Drawing.Size(90, 25)
        Me.txbJgTimeout.TabIndex = 566
        Me.txbJgTimeout.Text = "3000"
        '
        'lbJgDelay
        '
        Me.lbJgDelay.Location = New System.Drawing.Point(236, 26)
        Me.lbJgDelay.Name = "lbJgDelay"
        Me.lbJgDelay.AutoSize = True
        Me.lbJgDelay.Size = New System.Drawing.Size(146, 20)
        Me.lbJgDelay.TabIndex = 567
        Me.lbJgDelay.Text = "지그 ON 딜레이(ms)"
        '
        'txbJgDelay
        '
        Me.txbJgDelay.Location = New System.Drawing.Point(382, 22)
        Me.txbJgDelay.Name = "txbJgDelay"
        Me.txbJgDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbJgDelay.TabIndex = 568
        Me.txbJgDelay.Text = "500"
        '
        'lbDTTimeout
        '
        Me.lbDTTimeout.Location = New System.Drawing.Point(478, 26)
        Me.lbDTTimeout.Name = "lbDTTimeout"
        Me.lbDTTimeout.AutoSize = True
        Me.lbDTTimeout.Size = New System.Drawing.Size(144, 20)
        Me.lbDTTimeout.TabIndex = 569
        Me.lbDTTimeout.Text = "지그 응답 대기(ms)"
        '
        'txbDTTimeout
        '
        Me.txbDTTimeout.Location = New System.Drawing.Point(622, 22)
        Me.txbDTTimeout.Name = "txbDTTimeout"
        Me.txbDTTimeout.Size = New System.Drawing.Size(90, 25)
        Me.txbDTTimeout.TabIndex = 570
        Me.txbDTTimeout.Text = "3000"
        '
        'lbStepDelay
        '
        Me.lbStepDelay.Location = New System.Drawing.Point(718, 26)
        Me.lbStepDelay.Name = "lbStepDelay"
        Me.lbStepDelay.AutoSize = True
        Me.lbStepDelay.Size = New System.Drawing.Size(122, 20)
        Me.lbStepDelay.TabIndex = 571
        Me.lbStepDelay.Text = "단계 딜레이(ms)"
        '
        'nudStepDelay
        '
        Me.nudStepDelay.Location = New System.Drawing.Point(840, 22)
        Me.nudStepDelay.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudStepDelay.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudStepDelay.Name = "nudStepDelay"
        Me.nudStepDelay.Size = New System.Drawing.Size(80, 25)
        Me.nudStepDelay.TabIndex = 572
        '
        'lbSaveCk
        '
        Me.lbSaveCk.Location = New System.Drawing.Point(926, 26)
        Me.lbSaveCk.Name = "lbSaveCk"
        Me.lbSaveCk.AutoSize = True
        Me.lbSaveCk.Size = New System.Drawing.Size(76, 20)
        Me.lbSaveCk.TabIndex = 573
        Me.lbSaveCk.Text = "저장 확인"
        '
        'nudSaveCk
        '
        Me.nudSaveCk.Location = New System.Drawing.Point(1002, 22)
        Me.nudSaveCk.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSaveCk.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudSaveCk.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudSaveCk.Name = "nudSaveCk"
        Me.nudSaveCk.Size = New System.Drawing.Size(80, 25)
        Me.nudSaveCk.TabIndex = 574
        '
        'gbOnRe
        '
        Me.gbOnRe.Controls.Add(Me.pnOnRe)
        Me.gbOnRe.Location = New System.Drawing.Point(8, 53)
        Me.gbOnRe.Name = "gbOnRe"
        Me.gbOnRe.Size = New System.Drawing.Size(144, 61)
        Me.gbOnRe.TabIndex = 575
        Me.gbOnRe.Text = "전원 ON 재시도"
        '
        'pnOnRe
        '
        Me.pnOnRe.Controls.Add(Me.lbOnRe)
        Me.pnOnRe.Controls.Add(Me.nudOnRe)
        Me.pnOnRe.Location = New System.Drawing.Point(8, 22)
        Me.pnOnRe.Name = "pnOnRe"
        Me.pnOnRe.Size = New System.Drawing.Size(128, 31)
        Me.pnOnRe.TabIndex = 576
        '
        'lbOnRe
        '
        Me.lbOnRe.Location = New System.Drawing.Point(3, 3)
        Me.lbOnRe.Name = "lbOnRe"
        Me.lbOnRe.AutoSize = True
        Me.lbOnRe.Size = New System.Drawing.Size(38, 20)
        Me.lbOnRe.TabIndex = 577
        Me.lbOnRe.Text = "횟수"
        '
        'nudOnRe
        '
        Me.nudOnRe.Location = New System.Drawing.Point(45, 3)
        Me.nudOnRe.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudOnRe.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudOnRe.Name = "nudOnRe"
        Me.nudOnRe.Size = New System.Drawing.Size(80, 25)
        Me.nudOnRe.TabIndex = 578
        '
        'gbJigNum
        '
        Me.gbJigNum.Controls.Add(Me.nudJigNum)
        Me.gbJigNum.Location = New System.Drawing.Point(158, 53)
        Me.gbJigNum.Name = "gbJigNum"
        Me.gbJigNum.Size = New System.Drawing.Size(96, 55)
        Me.gbJigNum.TabIndex = 579
        Me.gbJigNum.Text = "지그 번호"
        '
        'nudJigNum
        '
        Me.nudJigNum.Location = New System.Drawing.Point(8, 22)
        Me.nudJigNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudJigNum.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudJigNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudJigNum.Name = "nudJigNum"
        Me.nudJigNum.Size = New System.Drawing.Size(80, 25)
        Me.nudJigNum.TabIndex = 580
        '
        'ckbPostgre
        '
        Me.ckbPostgre.Location = New System.Drawing.Point(260, 53)
        Me.ckbPostgre.Name = "ckbPostgre"
        Me.ckbPostgre.AutoSize = True
        Me.ckbPostgre.Size = New System.Drawing.Size(144, 24)
        Me.ckbPostgre.TabIndex = 581
        Me.ckbPostgre.Text = "PostgreSQL 저장"
        Me.ckbPostgre.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(410, 53)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Size = New System.Drawing.Size(56, 24)
        Me.CheckBox1.TabIndex = 582
        Me.CheckBox1.Text = "예비"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'gbLedOp
        '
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
        Me.gbLedOp.Location = New System.Drawing.Point(1115, 45)
        Me.gbLedOp.Name = "gbLedOp"
        Me.gbLedOp.Size = New System.Drawing.Size(800, 400)
        Me.gbLedOp.TabIndex = 583
        Me.gbLedOp.Text = "LED 설정"
        Me.gbLedOp.Visible = False
        '
        'lbWebCam
        '
        Me.lbWebCam.Location = New System.Drawing.Point(8, 26)
        Me.lbWebCam.Name = "lbWebCam"
        Me.lbWebCam.AutoSize = True
        Me.lbWebCam.Size = New System.Drawing.Size(86, 20)
        Me.lbWebCam.TabIndex = 584
        Me.lbWebCam.Text = "LED 카메라"
        '
        'cbbWebCam
        '
        Me.cbbWebCam.Location = New System.Drawing.Point(94, 22)
        Me.cbbWebCam.Name = "cbbWebCam"
        Me.cbbWebCam.Size = New System.Drawing.Size(200, 25)
        Me.cbbWebCam.TabIndex = 585
        '
        'btnWebCam
        '
        Me.btnWebCam.Location = New System.Drawing.Point(300, 22)
        Me.btnWebCam.Name = "btnWebCam"
        Me.btnWebCam.Size = New System.Drawing.Size(100, 30)
        Me.btnWebCam.TabIndex = 586
        Me.btnWebCam.Text = "스캔"
        Me.btnWebCam.UseVisualStyleBackColor = True
        '
        'lbOLEDCam
        '
        Me.lbOLEDCam.Location = New System.Drawing.Point(406, 22)
        Me.lbOLEDCam.Name = "lbOLEDCam"
        Me.lbOLEDCam.AutoSize = True
        Me.lbOLEDCam.Size = New System.Drawing.Size(92, 20)
        Me.lbOLEDCam.TabIndex = 587
        Me.lbOLEDCam.Text = "OLED 카메라"
        '
        'cbbOLEDCam
        '
        Me.cbbOLEDCam.Location = New System.Drawing.Point(504, 22)
        Me.cbbOLEDCam.Name = "cbbOLEDCam"
        Me.cbbOLEDCam.Size = New System.Drawing.Size(200, 25)
        Me.cbbOLEDCam.TabIndex = 588
        '
        'btnOLEDCam
        '
        Me.btnOLEDCam.Location = New System.Drawing.Point(8, 58)
        Me.btnOLEDCam.Name = "btnOLEDCam"
        Me.btnOLEDCam.Size = New System.Drawing.Size(100, 30)
        Me.btnOLEDCam.TabIndex = 589
        Me.btnOLEDCam.Text = "스캔"
        Me.btnOLEDCam.UseVisualStyleBackColor = True
        '
        'lbCamDelay
        '
        Me.lbCamDelay.Location = New System.Drawing.Point(8, 98)
        Me.lbCamDelay.Name = "lbCamDelay"
        Me.lbCamDelay.AutoSize = True
        Me.lbCamDelay.Size = New System.Drawing.Size(86, 20)
        Me.lbCamDelay.TabIndex = 590
        Me.lbCamDelay.Text = "LED 딜레이"
        '
        'txbCamDelay
        '
        Me.txbCamDelay.Location = New System.Drawing.Point(94, 94)
        Me.txbCamDelay.Name = "txbCamDelay"
        Me.txbCamDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbCamDelay.TabIndex = 591
        '
        'lbRedCdn_X1
        '
        Me.lbRedCdn_X1.Location = New System.Drawing.Point(190, 98)
        Me.lbRedCdn_X1.Name = "lbRedCdn_X1"
        Me.lbRedCdn_X1.AutoSize = True
        Me.lbRedCdn_X1.Size = New System.Drawing.Size(60, 20)
        Me.lbRedCdn_X1.TabIndex = 592
        Me.lbRedCdn_X1.Text = "Red X1"
        '
        'txbRedCdn_X1
        '
        Me.txbRedCdn_X1.Location = New System.Drawing.Point(250, 94)
        Me.txbRedCdn_X1.Name = "txbRedCdn_X1"
        Me.txbRedCdn_X1.Size = New System.Drawing.Size(90, 25)
        Me.txbRedCdn_X1.TabIndex = 593
        '
        'lbRedCdn_Y1
        '
        Me.lbRedCdn_Y1.Location = New System.Drawing.Point(346, 98)
        Me.lbRedCdn_Y1.Name = "lbRedCdn_Y1"
        Me.lbRedCdn_Y1.AutoSize = True
        Me.lbRedCdn_Y1.Size = New System.Drawing.Size(28, 20)
        Me.lbRedCdn_Y1.TabIndex = 594
        Me.lbRedCdn_Y1.Text = "Y1"
        '
        'txbRedCdn_Y1
        '
        Me.txbRedCdn_Y1.Location = New System.Drawing.Point(374, 94)
        Me.txbRedCdn_Y1.Name = "txbRedCdn_Y1"
        Me.txbRedCdn_Y1.Size = New System.Drawing.Size(90, 25)
        Me.txbRedCdn_Y1.TabIndex = 595
        '
        'lbRedCdn_X2
        '
        Me.lbRedCdn_X2.Location = New System.Drawing.Point(470, 98)
        Me.lbRedCdn_X2.Name = "lbRedCdn_X2"
        Me.lbRedCdn_X2.AutoSize = True
        Me.lbRedCdn_X2.Size = New System.Drawing.Size(28, 20)
        Me.lbRedCdn_X2.TabIndex = 596
        Me.lbRedCdn_X2.Text = "X2"
        '
        'txbRedCdn_X2
        '
        Me.txbRedCdn_X2.Location = New System.Drawing.Point(498, 94)
        Me.txbRedCdn_X2.Name = "txbRedCdn_X2"
        Me.txbRedCdn_X2.Size = New System.Drawing.Size(90, 25)
        Me.txbRedCdn_X2.TabIndex = 597
        '
        'lbRedCdn_Y2
        '
        Me.lbRedCdn_Y2.Location = New System.Drawing.Point(594, 98)
        Me.lbRedCdn_Y2.Name = "lbRedCdn_Y2"
        Me.lbRedCdn_Y2.AutoSize = True
        Me.lbRedCdn_Y2.Size = New System.Drawing.Size(28, 20)
        Me.lbRedCdn_Y2.TabIndex = 598
        Me.lbRedCdn_Y2.Text = "Y2"
        '
        'txbRedCdn_Y2
        '
        Me.txbRedCdn_Y2.Location = New System.Drawing.Point(622, 94)
        Me.txbRedCdn_Y2.Name = "txbRedCdn_Y2"
        Me.txbRedCdn_Y2.Size = New System.Drawing.Size(90, 25)
        Me.txbRedCdn_Y2.TabIndex = 599
        '
        'lbYelCdn_X1
        '
        Me.lbYelCdn_X1.Location = New System.Drawing.Point(8, 129)
        Me.lbYelCdn_X1.Name = "lbYelCdn_X1"
        Me.lbYelCdn_X1.AutoSize = True
        Me.lbYelCdn_X1.Size = New System.Drawing.Size(60, 20)
        Me.lbYelCdn_X1.TabIndex = 600
        Me.lbYelCdn_X1.Text = "Yel X1"
        '
        'txbYelCdn_X1
        '
        Me.txbYelCdn_X1.Location = New System.Drawing.Point(68, 125)
        Me.txbYelCdn_X1.Name = "txbYelCdn_X1"
        Me.txbYelCdn_X1.Size = New System.Drawing.Size(90, 25)
        Me.txbYelCdn_X1.TabIndex = 601
        '
        'lbYelCdn_Y1
        '
        Me.lbYelCdn_Y1.Location = New System.Drawing.Point(164, 129)
        Me.lbYelCdn_Y1.Name = "lbYelCdn_Y1"
        Me.lbYelCdn_Y1.AutoSize = True
        Me.lbYelCdn_Y1.Size = New System.Drawing.Size(28, 20)
        Me.lbYelCdn_Y1.TabIndex = 602
        Me.lbYelCdn_Y1.Text = "Y1"
        '
        'txbYelCdn_Y1
        '
        Me.txbYelCdn_Y1.Location = New System.Drawing.Point(192, 125)
        Me.txbYelCdn_Y1.Name = "txbYelCdn_Y1"
        Me.txbYelCdn_Y1.Size = New System.Drawing.Size(90, 25)
        Me.txbYelCdn_Y1.TabIndex = 603
        '
        'lbYelCdn_X2
        '
        Me.lbYelCdn_X2.Location = New System.Drawing.Point(288, 129)
        Me.lbYelCdn_X2.Name = "lbYelCdn_X2"
        Me.lbYelCdn_X2.AutoSize = True
        Me.lbYelCdn_X2.Size = New System.Drawing.Size(28, 20)
        Me.lbYelCdn_X2.TabIndex = 604
        Me.lbYelCdn_X2.Text = "X2"
        '
        'txbYelCdn_X2
        '
        Me.txbYelCdn_X2.Location = New System.Drawing.Point(316, 125)
        Me.txbYelCdn_X2.Name = "txbYelCdn_X2"
        Me.txbYelCdn_X2.Size = New System.Drawing.Size(90, 25)
        Me.txbYelCdn_X2.TabIndex = 605
        '
        'lbYelCdn_Y2
        '
        Me.lbYelCdn_Y2.Location = New System.Drawing.Point(412, 129)
        Me.lbYelCdn_Y2.Name = "lbYelCdn_Y2"
        Me.lbYelCdn_Y2.AutoSize = True
        Me.lbYelCdn_Y2.Size = New System.Drawing.Size(28, 20)
        Me.lbYelCdn_Y2.TabIndex = 606
        Me.lbYelCdn_Y2.Text = "Y2"
        '
        'txbYelCdn_Y2
        '
        Me.txbYelCdn_Y2.Location = New System.Drawing.Point(440, 125)
        Me.txbYelCdn_Y2.Name = "txbYelCdn_Y2"
        Me.txbYelCdn_Y2.Size = New System.Drawing.Size(90, 25)
        Me.txbYelCdn_Y2.TabIndex = 607
        '
        'lbYelX1
        '
        Me.lbYelX1.Location = New System.Drawing.Point(536, 129)
        Me.lbYelX1.Name = "lbYelX1"
        Me.lbYelX1.AutoSize = True
        Me.lbYelX1.Size = New System.Drawing.Size(68, 20)
        Me.lbYelX1.TabIndex = 608
        Me.lbYelX1.Text = "Yel2 X1"
        '
        'txbYelX1
        '
        Me.txbYelX1.Location = New System.Drawing.Point(604, 125)
        Me.txbYelX1.Name = "txbYelX1"
        Me.txbYelX1.Size = New System.Drawing.Size(90, 25)
        Me.txbYelX1.TabIndex = 609
        '
        'lbYelY1
        '
        Me.lbYelY1.Location = New System.Drawing.Point(8, 160)
        Me.lbYelY1.Name = "lbYelY1"
        Me.lbYelY1.AutoSize = True
        Me.lbYelY1.Size = New System.Drawing.Size(28, 20)
        Me.lbYelY1.TabIndex = 610
        Me.lbYelY1.Text = "Y1"
        '
        'txbYelY1
        '
        Me.txbYelY1.Location = New System.Drawing.Point(36, 156)
        Me.txbYelY1.Name = "txbYelY1"
        Me.txbYelY1.Size = New System.Drawing.Size(90, 25)
        Me.txbYelY1.TabIndex = 611
        '
        'lbYelX2
        '
        Me.lbYelX2.Location = New System.Drawing.Point(132, 160)
        Me.lbYelX2.Name = "lbYelX2"
        Me.lbYelX2.AutoSize = True
        Me.lbYelX2.Size = New System.Drawing.Size(28, 20)
        Me.lbYelX2.TabIndex = 612
        Me.lbYelX2.Text = "X2"
        '
        'txbYelX2
        '
        Me.txbYelX2.Location = New System.Drawing.Point(160, 156)
        Me.txbYelX2.Name = "txbYelX2"
        Me.txbYelX2.Size = New System.Drawing.Size(90, 25)
        Me.txbYelX2.TabIndex = 613
        '
        'lbYelY2
        '
        Me.lbYelY2.Location = New System.Drawing.Point(256, 160)
        Me.lbYelY2.Name = "lbYelY2"
        Me.lbYelY2.AutoSize = True
        Me.lbYelY2.Size = New System.Drawing.Size(28, 20)
        Me.lbYelY2.TabIndex = 614
        Me.lbYelY2.Text = "Y2"
        '
        'txbYelY2
        '
        Me.txbYelY2.Location = New System.Drawing.Point(284, 156)
        Me.txbYelY2.Name = "txbYelY2"
        Me.txbYelY2.Size = New System.Drawing.Size(90, 25)
        Me.txbYelY2.TabIndex = 615
        '
        'lbAround
        '
        Me.lbAround.Location = New System.Drawing.Point(380, 160)
        Me.lbAround.Name = "lbAround"
        Me.lbAround.AutoSize = True
        Me.lbAround.Size = New System.Drawing.Size(76, 20)
        Me.lbAround.TabIndex = 616
        Me.lbAround.Text = "경과 시간"
        '
        'txbAround
        '
        Me.txbAround.Location = New System.Drawing.Point(456, 156)
        Me.txbAround.Name = "txbAround"
        Me.txbAround.Size = New System.Drawing.Size(90, 25)
        Me.txbAround.TabIndex = 617
        '
        'lbInc
        '
        Me.lbInc.Location = New System.Drawing.Point(552, 156)
        Me.lbInc.Name = "lbInc"
        Me.lbInc.AutoSize = True
        Me.lbInc.Size = New System.Drawing.Size(60, 20)
        Me.lbInc.TabIndex = 618
        Me.lbInc.Text = "조정 값"
        '
        'txbInc
        '
        Me.txbInc.Location = New System.Drawing.Point(618, 156)
        Me.txbInc.Name = "txbInc"
        Me.txbInc.Size = New System.Drawing.Size(90, 25)
        Me.txbInc.TabIndex = 619
        '
        'gbLedSave
        '
        Me.gbLedSave.Controls.Add(Me.rdbimgSave)
        Me.gbLedSave.Controls.Add(Me.rdbMatCovert)
        Me.gbLedSave.Location = New System.Drawing.Point(8, 187)
        Me.gbLedSave.Name = "gbLedSave"
        Me.gbLedSave.Size = New System.Drawing.Size(216, 54)
        Me.gbLedSave.TabIndex = 620
        Me.gbLedSave.Text = "이미지 처리"
        '
        'rdbimgSave
        '
        Me.rdbimgSave.Location = New System.Drawing.Point(8, 22)
        Me.rdbimgSave.Name = "rdbimgSave"
        Me.rdbimgSave.AutoSize = True
        Me.rdbimgSave.Size = New System.Drawing.Size(106, 24)
        Me.rdbimgSave.TabIndex = 621
        Me.rdbimgSave.Text = "이미지 저장"
        Me.rdbimgSave.UseVisualStyleBackColor = True
        '
        'rdbMatCovert
        '
        Me.rdbMatCovert.Location = New System.Drawing.Point(120, 22)
        Me.rdbMatCovert.Name = "rdbMatCovert"
        Me.rdbMatCovert.AutoSize = True
        Me.rdbMatCovert.Size = New System.Drawing.Size(88, 24)
        Me.rdbMatCovert.TabIndex = 622
        Me.rdbMatCovert.Text = "Mat 변환"
        Me.rdbMatCovert.UseVisualStyleBackColor = True
        '
        'gbLedStart
        '
        Me.gbLedStart.Controls.Add(Me.pnLEDStart)
        Me.gbLedStart.Location = New System.Drawing.Point(230, 187)
        Me.gbLedStart.Name = "gbLedStart"
        Me.gbLedStart.Size = New System.Drawing.Size(144, 61)
        Me.gbLedStart.TabIndex = 623
        Me.gbLedStart.Text = "검사 대기"
        '
        'pnLEDStart
        '
        Me.pnLEDStart.Controls.Add(Me.lbLEDStart)
        Me.pnLEDStart.Controls.Add(Me.nudLEDStart)
        Me.pnLEDStart.Location = New System.Drawing.Point(8, 22)
        Me.pnLEDStart.Name = "pnLEDStart"
        Me.pnLEDStart.Size = New System.Drawing.Size(128, 31)
        Me.pnLEDStart.TabIndex = 624
        '
        'lbLEDStart
        '
        Me.lbLEDStart.Location = New System.Drawing.Point(3, 3)
        Me.lbLEDStart.Name = "lbLEDStart"
        Me.lbLEDStart.AutoSize = True
        Me.lbLEDStart.Size = New System.Drawing.Size(38, 20)
        Me.lbLEDStart.TabIndex = 625
        Me.lbLEDStart.Text = "시간"
        '
        'nudLEDStart
        '
        Me.nudLEDStart.Location = New System.Drawing.Point(45, 3)
        Me.nudLEDStart.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLEDStart.Name = "nudLEDStart"
        Me.nudLEDStart.Size = New System.Drawing.Size(80, 25)
        Me.nudLEDStart.TabIndex = 626
        '
        'gbLedRe
        '
        Me.gbLedRe.Controls.Add(Me.pnLedRe)
        Me.gbLedRe.Location = New System.Drawing.Point(380, 187)
        Me.gbLedRe.Name = "gbLedRe"
        Me.gbLedRe.Size = New System.Drawing.Size(144, 61)
        Me.gbLedRe.TabIndex = 627
        Me.gbLedRe.Text = "유지 시간"
        '
        'pnLedRe
        '
        Me.pnLedRe.Controls.Add(Me.lbLedRe)
        Me.pnLedRe.Controls.Add(Me.nudLedRe)
        Me.pnLedRe.Location = New System.Drawing.Point(8, 22)
        Me.pnLedRe.Name = "pnLedRe"
        Me.pnLedRe.Size = New System.Drawing.Size(128, 31)
        Me.pnLedRe.TabIndex = 628
        '
        'lbLedRe
        '
        Me.lbLedRe.Location = New System.Drawing.Point(3, 3)
        Me.lbLedRe.Name = "lbLedRe"
        Me.lbLedRe.AutoSize = True
        Me.lbLedRe.Size = New System.Drawing.Size(38, 20)
        Me.lbLedRe.TabIndex = 629
        Me.lbLedRe.Text = "시간"
        '
        'nudLedRe
        '
        Me.nudLedRe.Location = New System.Drawing.Point(45, 3)
        Me.nudLedRe.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLedRe.Name = "nudLedRe"
        Me.nudLedRe.Size = New System.Drawing.Size(80, 25)
        Me.nudLedRe.TabIndex = 630
        '
        'gbSpecOption
        '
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
        Me.gbSpecOption.Location = New System.Drawing.Point(1115, 45)
        Me.gbSpecOption.Name = "gbSpecOption"
        Me.gbSpecOption.Size = New System.Drawing.Size(800, 400)
        Me.gbSpecOption.TabIndex = 631
        Me.gbSpecOption.Text = "Spectrum 설정"
        '
        'lbSpTimeout
        '
        Me.lbSpTimeout.Location = New System.Drawing.Point(8, 26)
        Me.lbSpTimeout.Name = "lbSpTimeout"
        Me.lbSpTimeout.AutoSize = True
        Me.lbSpTimeout.Size = New System.Drawing.Size(100, 20)
        Me.lbSpTimeout.TabIndex = 632
        Me.lbSpTimeout.Text = "Timeout(ms)"
        '
        'nudSpTimeout
        '
        Me.nudSpTimeout.Location = New System.Drawing.Point(108, 22)
        Me.nudSpTimeout.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.nudSpTimeout.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudSpTimeout.Name = "nudSpTimeout"
        Me.nudSpTimeout.Size = New System.Drawing.Size(80, 25)
        Me.nudSpTimeout.TabIndex = 633
        '
        'lbSpan
        '
        Me.lbSpan.Location = New System.Drawing.Point(194, 26)
        Me.lbSpan.Name = "lbSpan"
        Me.lbSpan.AutoSize = True
        Me.lbSpan.Size = New System.Drawing.Size(84, 20)
        Me.lbSpan.TabIndex = 634
        Me.lbSpan.Text = "Span(MHz)"
        '
        'txbSpan
        '
        Me.txbSpan.Location = New System.Drawing.Point(278, 22)
        Me.txbSpan.Name = "txbSpan"
        Me.txbSpan.Size = New System.Drawing.Size(90, 25)
        Me.txbSpan.TabIndex = 635
        Me.txbSpan.Text = "1"
        '
        'lbRBW
        '
        Me.lbRBW.Location = New System.Drawing.Point(374, 26)
        Me.lbRBW.Name = "lbRBW"
        Me.lbRBW.AutoSize = True
        Me.lbRBW.Size = New System.Drawing.Size(76, 20)
        Me.lbRBW.TabIndex = 636
        Me.lbRBW.Text = "RBW(MHz)"
        '
        'txbRBW
        '
        Me.txbRBW.Location = New System.Drawing.Point(450, 22)
        Me.txbRBW.Name = "txbRBW"
        Me.txbRBW.Size = New System.Drawing.Size(90, 25)
        Me.txbRBW.TabIndex = 637
        Me.txbRBW.Text = "0.1"
        '
        'ckbScopeZ
        '
        Me.ckbScopeZ.Location = New System.Drawing.Point(546, 22)
        Me.ckbScopeZ.Name = "ckbScopeZ"
        Me.ckbScopeZ.AutoSize = True
        Me.ckbScopeZ.Size = New System.Drawing.Size(58, 24)
        Me.ckbScopeZ.TabIndex = 638
        Me.ckbScopeZ.Text = "50Ω"
        Me.ckbScopeZ.UseVisualStyleBackColor = True
        '
        'lbFrStep1
        '
        Me.lbFrStep1.Location = New System.Drawing.Point(8, 57)
        Me.lbFrStep1.Name = "lbFrStep1"
        Me.lbFrStep1.AutoSize = True
        Me.lbFrStep1.Size = New System.Drawing.Size(118, 20)
        Me.lbFrStep1.TabIndex = 639
        Me.lbFrStep1.Text = "HF 주파수(kHz)"
        '
        'txbFrStep1
        '
        Me.txbFrStep1.Location = New System.Drawing.Point(126, 53)
        Me.txbFrStep1.Name = "txbFrStep1"
        Me.txbFrStep1.Size = New System.Drawing.Size(90, 25)
        Me.txbFrStep1.TabIndex = 640
        Me.txbFrStep1.Text = "6850"
        '
        'lbFrStep2
        '
        Me.lbFrStep2.Location = New System.Drawing.Point(222, 57)
        Me.lbFrStep2.Name = "lbFrStep2"
        Me.lbFrStep2.AutoSize = True
        Me.lbFrStep2.Size = New System.Drawing.Size(48, 20)
        Me.lbFrStep2.TabIndex = 641
        Me.lbFrStep2.Text = "2단계"
        '
        'txbFrStep2
        '
        Me.txbFrStep2.Location = New System.Drawing.Point(270, 53)
        Me.txbFrStep2.Name = "txbFrStep2"
        Me.txbFrStep2.Size = New System.Drawing.Size(90, 25)
        Me.txbFrStep2.TabIndex = 642
        Me.txbFrStep2.Text = "7000"
        '
        'lbFrStep3
        '
        Me.lbFrStep3.Location = New System.Drawing.Point(366, 57)
        Me.lbFrStep3.Name = "lbFrStep3"
        Me.lbFrStep3.AutoSize = True
        Me.lbFrStep3.Size = New System.Drawing.Size(48, 20)
        Me.lbFrStep3.TabIndex = 643
        Me.lbFrStep3.Text = "3단계"
        '
        'txbFrStep3
        '
        Me.txbFrStep3.Location = New System.Drawing.Point(414, 53)
        Me.txbFrStep3.Name = "txbFrStep3"
        Me.txbFrStep3.Size = New System.Drawing.Size(90, 25)
        Me.txbFrStep3.TabIndex = 644
        Me.txbFrStep3.Text = "7150"
        '
        'lbHFRun
        '
        Me.lbHFRun.Location = New System.Drawing.Point(8, 88)
        Me.lbHFRun.Name = "lbHFRun"
        Me.lbHFRun.AutoSize = True
        Me.lbHFRun.Size = New System.Drawing.Size(100, 20)
        Me.lbHFRun.TabIndex = 645
        Me.lbHFRun.Text = "HF 출력 시간"
        '
        'nudHFRun
        '
        Me.nudHFRun.Location = New System.Drawing.Point(108, 84)
        Me.nudHFRun.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.nudHFRun.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudHFRun.Name = "nudHFRun"
        Me.nudHFRun.Size = New System.Drawing.Size(80, 25)
        Me.nudHFRun.TabIndex = 646
        '
        'lbHFCount
        '
        Me.lbHFCount.Location = New System.Drawing.Point(194, 88)
        Me.lbHFCount.Name = "lbHFCount"
        Me.lbHFCount.AutoSize = True
        Me.lbHFCount.Size = New System.Drawing.Size(76, 20)
        Me.lbHFCount.TabIndex = 647
        Me.lbHFCount.Text = "출력 횟수"
        '
        'nudHFCount
        '
        Me.nudHFCount.Location = New System.Drawing.Point(270, 84)
        Me.nudHFCount.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudHFCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudHFCount.Name = "nudHFCount"
        Me.nudHFCount.Size = New System.Drawing.Size(80, 25)
        Me.nudHFCount.TabIndex = 648
        '
        'lbHFwait
        '
        Me.lbHFwait.Location = New System.Drawing.Point(356, 88)
        Me.lbHFwait.Name = "lbHFwait"
        Me.lbHFwait.AutoSize = True
        Me.lbHFwait.Size = New System.Drawing.Size(72, 20)
        Me.lbHFwait.TabIndex = 649
        Me.lbHFwait.Text = "대기(ms)"
        '
        'nudHFwait
        '
        Me.nudHFwait.Location = New System.Drawing.Point(428, 84)
        Me.nudHFwait.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudHFwait.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudHFwait.Name = "nudHFwait"
        Me.nudHFwait.Size = New System.Drawing.Size(80, 25)
        Me.nudHFwait.TabIndex = 650
        '
        'lbHFStDelay
        '
        Me.lbHFStDelay.Location = New System.Drawing.Point(514, 88)
        Me.lbHFStDelay.Name = "lbHFStDelay"
        Me.lbHFStDelay.AutoSize = True
        Me.lbHFStDelay.Size = New System.Drawing.Size(90, 20)
        Me.lbHFStDelay.TabIndex = 651
        Me.lbHFStDelay.Text = "시작 딜레이"
        '
        'txbHFStDelay
        '
        Me.txbHFStDelay.Location = New System.Drawing.Point(604, 84)
        Me.txbHFStDelay.Name = "txbHFStDelay"
        Me.txbHFStDelay.Size = New System.Drawing.Size(90, 25)
        Me.txbHFStDelay.TabIndex = 652
        Me.txbHFStDelay.Text = "100"
        '
        'lbHFReCnt
        '
        Me.lbHFReCnt.Location = New System.Drawing.Point(8, 119)
        Me.lbHFReCnt.Name = "lbHFReCnt"
        Me.lbHFReCnt.AutoSize = True
        Me.lbHFReCnt.Size = New System.Drawing.Size(78, 20)
        Me.lbHFReCnt.TabIndex = 653
        Me.lbHFReCnt.Text = "HF 재시도"
        '
        'txbHFReCnt
        '
        Me.txbHFReCnt.Location = New System.Drawing.Point(86, 115)
        Me.txbHFReCnt.Name = "txbHFReCnt"
        Me.txbHFReCnt.Size = New System.Drawing.Size(90, 25)
        Me.txbHFReCnt.TabIndex = 654
        Me.txbHFReCnt.Text = "3"
        '
        'lbHFeffect
        '
        Me.lbHFeffect.Location = New System.Drawing.Point(182, 119)
        Me.lbHFeffect.Name = "lbHFeffect"
        Me.lbHFeffect.AutoSize = True
        Me.lbHFeffect.Size = New System.Drawing.Size(40, 20)
        Me.lbHFeffect.TabIndex = 655
        Me.lbHFeffect.Text = "유효"
        '
        'txbHFeffect
        '
        Me.txbHFeffect.Location = New System.Drawing.Point(222, 115)
        Me.txbHFeffect.Name = "txbHFeffect"
        Me.txbHFeffect.Size = New System.Drawing.Size(90, 25)
        Me.txbHFeffect.TabIndex = 656
        Me.txbHFeffect.Text = "3"
        '
        'lbHFReCkCnt
        '
        Me.lbHFReCkCnt.Location = New System.Drawing.Point(318, 119)
        Me.lbHFReCkCnt.Name = "lbHFReCkCnt"
        Me.lbHFReCkCnt.AutoSize = True
        Me.lbHFReCkCnt.Size = New System.Drawing.Size(54, 20)
        Me.lbHFReCkCnt.TabIndex = 657
        Me.lbHFReCkCnt.Text = "재확인"
        '
        'txbHFReCkCnt
        '
        Me.txbHFReCkCnt.Location = New System.Drawing.Point(372, 115)
        Me.txbHFReCkCnt.Name = "txbHFReCkCnt"
        Me.txbHFReCkCnt.Size = New System.Drawing.Size(90, 25)
        Me.txbHFReCkCnt.TabIndex = 658
        Me.txbHFReCkCnt.Text = "3"
        '
        'lbHFLowShot
        '
        Me.lbHFLowShot.Location = New System.Drawing.Point(468, 119)
        Me.lbHFLowShot.Name = "lbHFLowShot"
        Me.lbHFLowShot.AutoSize = True
        Me.lbHFLowShot.Size = New System.Drawing.Size(76, 20)
        Me.lbHFLowShot.TabIndex = 659
        Me.lbHFLowShot.Text = "Low Shot"
        '
        'txbHFLowShot
        '
        Me.txbHFLowShot.Location = New System.Drawing.Point(544, 115)
        Me.txbHFLowShot.Name = "txbHFLowShot"
        Me.txbHFLowShot.Size = New System.Drawing.Size(90, 25)
        Me.txbHFLowShot.TabIndex = 660
        Me.txbHFLowShot.Text = "0"
        '
        'gbRefLev
        '
        Me.gbRefLev.Controls.Add(Me.pnRefLev)
        Me.gbRefLev.Location = New System.Drawing.Point(8, 146)
        Me.gbRefLev.Name = "gbRefLev"
        Me.gbRefLev.Size = New System.Drawing.Size(174, 61)
        Me.gbRefLev.TabIndex = 661
        Me.gbRefLev.Text = "Ref Level"
        '
        'pnRefLev
        '
        Me.pnRefLev.Controls.Add(Me.lbRefLev)
        Me.pnRefLev.Controls.Add(Me.txbHFRefLev)
        Me.pnRefLev.Location = New System.Drawing.Point(8, 22)
        Me.pnRefLev.Name = "pnRefLev"
        Me.pnRefLev.Size = New System.Drawing.Size(158, 31)
        Me.pnRefLev.TabIndex = 662
        '
        'lbRefLev
        '
        Me.lbRefLev.Location = New System.Drawing.Point(3, 3)
        Me.lbRefLev.Name = "lbRefLev"
        Me.lbRefLev.AutoSize = True
        Me.lbRefLev.Size = New System.Drawing.Size(58, 20)
        Me.lbRefLev.TabIndex = 663
        Me.lbRefLev.Text = "Offset"
        '
        'txbHFRefLev
        '
        Me.txbHFRefLev.Location = New System.Drawing.Point(65, 3)
        Me.txbHFRefLev.Name = "txbHFRefLev"
        Me.txbHFRefLev.Size = New System.Drawing.Size(90, 25)
        Me.txbHFRefLev.TabIndex = 664
        Me.txbHFRefLev.Text = "0"
        '
        'dgvID
        '
        Me.dgvID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvID.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmName, Me.clmID, Me.clmType})
        Me.dgvID.Location = New System.Drawing.Point(1115, 455)
        Me.dgvID.Name = "dgvID"
        Me.dgvID.Size = New System.Drawing.Size(520, 220)
        Me.dgvID.TabIndex = 665
        '
        'lbRgScName
        '
        Me.lbRgScName.Location = New System.Drawing.Point(1650, 458)
        Me.lbRgScName.Name = "lbRgScName"
        Me.lbRgScName.AutoSize = True
        Me.lbRgScName.Size = New System.Drawing.Size(52, 20)
        Me.lbRgScName.TabIndex = 666
        Me.lbRgScName.Text = "장비명"
        '
        'txbRgScName
        '
        Me.txbRgScName.Location = New System.Drawing.Point(1720, 455)
        Me.txbRgScName.Name = "txbRgScName"
        Me.txbRgScName.Size = New System.Drawing.Size(190, 25)
        Me.txbRgScName.TabIndex = 667
        '
        'lbRgScID
        '
        Me.lbRgScID.Location = New System.Drawing.Point(1650, 488)
        Me.lbRgScID.Name = "lbRgScID"
        Me.lbRgScID.AutoSize = True
        Me.lbRgScID.Size = New System.Drawing.Size(62, 20)
        Me.lbRgScID.TabIndex = 668
        Me.lbRgScID.Text = "장비 ID"
        '
        'txbRgScID
        '
        Me.txbRgScID.Location = New System.Drawing.Point(1720, 485)
        Me.txbRgScID.Name = "txbRgScID"
        Me.txbRgScID.Size = New System.Drawing.Size(190, 25)
        Me.txbRgScID.TabIndex = 669
        '
        'lbRgScType
        '
        Me.lbRgScType.Location = New System.Drawing.Point(1650, 518)
        Me.lbRgScType.Name = "lbRgScType"
        Me.lbRgScType.AutoSize = True
        Me.lbRgScType.Size = New System.Drawing.Size(38, 20)
        Me.lbRgScType.TabIndex = 670
        Me.lbRgScType.Text = "종류"
        '
        'cbbRgScType
        '
        Me.cbbRgScType.Items.AddRange(New Object() {"scope", "spectrum"})
        Me.cbbRgScType.Location = New System.Drawing.Point(1720, 515)
        Me.cbbRgScType.Name = "cbbRgScType"
        Me.cbbRgScType.Size = New System.Drawing.Size(190, 25)
        Me.cbbRgScType.TabIndex = 671
        '
        'btnScRg
        '
        Me.btnScRg.Location = New System.Drawing.Point(1650, 550)
        Me.btnScRg.Name = "btnScRg"
        Me.btnScRg.Size = New System.Drawing.Size(95, 35)
        Me.btnScRg.TabIndex = 672
        Me.btnScRg.Text = "등록"
        Me.btnScRg.UseVisualStyleBackColor = True
        '
        'btnScDel
        '
        Me.btnScDel.Location = New System.Drawing.Point(1755, 550)
        Me.btnScDel.Name = "btnScDel"
        Me.btnScDel.Size = New System.Drawing.Size(95, 35)
        Me.btnScDel.TabIndex = 673
        Me.btnScDel.Text = "삭제"
        Me.btnScDel.UseVisualStyleBackColor = True
        '
        'lbScopeID
        '
        Me.lbScopeID.Location = New System.Drawing.Point(1115, 693)
        Me.lbScopeID.Name = "lbScopeID"
        Me.lbScopeID.AutoSize = True
        Me.lbScopeID.Size = New System.Drawing.Size(50, 20)
        Me.lbScopeID.TabIndex = 674
        Me.lbScopeID.Text = "Scope"
        '
        'cbbScopeID
        '
        Me.cbbScopeID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbScopeID.Location = New System.Drawing.Point(1215, 690)
        Me.cbbScopeID.Name = "cbbScopeID"
        Me.cbbScopeID.Size = New System.Drawing.Size(250, 25)
        Me.cbbScopeID.TabIndex = 675
        '
        'txbScopeID
        '
        Me.txbScopeID.Location = New System.Drawing.Point(1475, 690)
        Me.txbScopeID.ReadOnly = True
        Me.txbScopeID.Name = "txbScopeID"
        Me.txbScopeID.Size = New System.Drawing.Size(400, 25)
        Me.txbScopeID.TabIndex = 676
        '
        'lbSpecID
        '
        Me.lbSpecID.Location = New System.Drawing.Point(1115, 728)
        Me.lbSpecID.Name = "lbSpecID"
        Me.lbSpecID.AutoSize = True
        Me.lbSpecID.Size = New System.Drawing.Size(74, 20)
        Me.lbSpecID.TabIndex = 677
        Me.lbSpecID.Text = "Spectrum"
        '
        'cbbSpecID
        '
        Me.cbbSpecID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbSpecID.Location = New System.Drawing.Point(1215, 725)
        Me.cbbSpecID.Name = "cbbSpecID"
        Me.cbbSpecID.Size = New System.Drawing.Size(250, 25)
        Me.cbbSpecID.TabIndex = 678
        '
        'txbSpecID
        '
        Me.txbSpecID.Location = New System.Drawing.Point(1475, 725)
        Me.txbSpecID.ReadOnly = True
        Me.txbSpecID.Name = "txbSpecID"
        Me.txbSpecID.Size = New System.Drawing.Size(400, 25)
        Me.txbSpecID.TabIndex = 679
        '
        'lbSerial
        '
        Me.lbSerial.Location = New System.Drawing.Point(1115, 783)
        Me.lbSerial.Name = "lbSerial"
        Me.lbSerial.AutoSize = True
        Me.lbSerial.Size = New System.Drawing.Size(74, 20)
        Me.lbSerial.TabIndex = 680
        Me.lbSerial.Text = "지그 포트"
        '
        'cbbSerial
        '
        Me.cbbSerial.Location = New System.Drawing.Point(1215, 780)
        Me.cbbSerial.Name = "cbbSerial"
        Me.cbbSerial.Size = New System.Drawing.Size(250, 25)
        Me.cbbSerial.TabIndex = 681
        '
        'btnSerial
        '
        Me.btnSerial.Location = New System.Drawing.Point(1475, 776)
        Me.btnSerial.Name = "btnSerial"
        Me.btnSerial.Size = New System.Drawing.Size(120, 32)
        Me.btnSerial.TabIndex = 682
        Me.btnSerial.Text = "스캔"
        Me.btnSerial.UseVisualStyleBackColor = True
        '
        'lbJgBaudRate
        '
        Me.lbJgBaudRate.Location = New System.Drawing.Point(1605, 783)
        Me.lbJgBaudRate.Name = "lbJgBaudRate"
        Me.lbJgBaudRate.AutoSize = True
        Me.lbJgBaudRate.Size = New System.Drawing.Size(38, 20)
        Me.lbJgBaudRate.TabIndex = 683
        Me.lbJgBaudRate.Text = "속도"
        '
        'cbbJgBaudRate
        '
        Me.cbbJgBaudRate.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cbbJgBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbJgBaudRate.Location = New System.Drawing.Point(1655, 780)
        Me.cbbJgBaudRate.Name = "cbbJgBaudRate"
        Me.cbbJgBaudRate.Size = New System.Drawing.Size(150, 25)
        Me.cbbJgBaudRate.TabIndex = 684
        '
        'chkAdmin
        '
        Me.chkAdmin.Location = New System.Drawing.Point(1115, 840)
        Me.chkAdmin.Name = "chkAdmin"
        Me.chkAdmin.AutoSize = True
        Me.chkAdmin.Size = New System.Drawing.Size(70, 24)
        Me.chkAdmin.TabIndex = 685
        Me.chkAdmin.Text = "관리자"
        Me.chkAdmin.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1250, 835)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 35)
        Me.Button1.TabIndex = 686
        Me.Button1.Text = "관리자 기능"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnOpExit
        '
        Me.btnOpExit.Location = New System.Drawing.Point(1650, 950)
        Me.btnOpExit.Name = "btnOpExit"
        Me.btnOpExit.Size = New System.Drawing.Size(260, 80)
        Me.btnOpExit.TabIndex = 687
        Me.btnOpExit.Text = "적용 후 돌아가기"
        Me.btnOpExit.UseVisualStyleBackColor = True
        '
        'clmName
        '
        Me.clmName.HeaderText = "Name"
        Me.clmName.Name = "clmName"
        Me.clmName.Width = 160
        '
        'clmID
        '
        Me.clmID.HeaderText = "ID"
        Me.clmID.Name = "clmID"
        Me.clmID.Width = 160
        '
        'clmType
        '
        Me.clmType.HeaderText = "Type"
        Me.clmType.Name = "clmType"
        Me.clmType.Width = 160
        '
        'JigSerial
        '
        Me.JigSerial.NewLine = Global.Microsoft.VisualBasic.ChrW(10)
        '
        'BarTimer
        '
        Me.BarTimer.Interval = 50
        '
        'Main_Form
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1920, 1080)
        Me.Controls.Add(Me.pnMain)
        Me.Controls.Add(Me.pnOption)
        Me.Name = "Main_Form"
        Me.Text = "Main_Form"
        CType(Me.dgvID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnRefLev.ResumeLayout(False)
        Me.pnRefLev.PerformLayout()
        Me.gbRefLev.ResumeLayout(False)
        Me.gbRefLev.PerformLayout()
        CType(Me.nudHFwait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHFCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHFRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSpTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSpecOption.ResumeLayout(False)
        Me.gbSpecOption.PerformLayout()
        CType(Me.nudLedRe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnLedRe.ResumeLayout(False)
        Me.pnLedRe.PerformLayout()
        Me.gbLedRe.ResumeLayout(False)
        Me.gbLedRe.PerformLayout()
        CType(Me.nudLEDStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnLEDStart.ResumeLayout(False)
        Me.pnLEDStart.PerformLayout()
        Me.gbLedStart.ResumeLayout(False)
        Me.gbLedStart.PerformLayout()
        Me.gbLedSave.ResumeLayout(False)
        Me.gbLedSave.PerformLayout()
        Me.gbLedOp.ResumeLayout(False)
        Me.gbLedOp.PerformLayout()
        CType(Me.nudJigNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbJigNum.ResumeLayout(False)
        Me.gbJigNum.PerformLayout()
        CType(Me.nudOnRe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnOnRe.ResumeLayout(False)
        Me.pnOnRe.PerformLayout()
        Me.gbOnRe.ResumeLayout(False)
        Me.gbOnRe.PerformLayout()
        CType(Me.nudSaveCk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStepDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbETC.ResumeLayout(False)
        Me.gbETC.PerformLayout()
        CType(Me.nudEPRe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnEPRe.ResumeLayout(False)
        Me.pnEPRe.PerformLayout()
        Me.gbEPRe.ResumeLayout(False)
        Me.gbEPRe.PerformLayout()
        CType(Me.nudEPFVTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPCh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPFVRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEPScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnEPUnit.ResumeLayout(False)
        Me.pnEPUnit.PerformLayout()
        Me.pnEPTrig.ResumeLayout(False)
        Me.pnEPTrig.PerformLayout()
        CType(Me.nudMCWdRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCWdTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCFVTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCCh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCFVRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMCScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnMCUnit.ResumeLayout(False)
        Me.pnMCUnit.PerformLayout()
        Me.pnMCTrig.ResumeLayout(False)
        Me.pnMCTrig.PerformLayout()
        Me.gbMCoption.ResumeLayout(False)
        Me.gbMCoption.PerformLayout()
        CType(Me.nudRFWdRun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnRFWdRun.ResumeLayout(False)
        Me.pnRFWdRun.PerformLayout()
        Me.gbRFWdRun.ResumeLayout(False)
        Me.gbRFWdRun.PerformLayout()
        CType(Me.nudRFWdTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnRFWdTrgLv.ResumeLayout(False)
        Me.pnRFWdTrgLv.PerformLayout()
        Me.gbRFWdTrgLv.ResumeLayout(False)
        Me.gbRFWdTrgLv.PerformLayout()
        Me.pnRFWdDelay.ResumeLayout(False)
        Me.pnRFWdDelay.PerformLayout()
        Me.gbRFWdDelay.ResumeLayout(False)
        Me.gbRFWdDelay.PerformLayout()
        Me.pnRFWdtime.ResumeLayout(False)
        Me.pnRFWdtime.PerformLayout()
        Me.gbRFWdtime.ResumeLayout(False)
        Me.gbRFWdtime.PerformLayout()
        Me.gbRFWidth.ResumeLayout(False)
        Me.gbRFWidth.PerformLayout()
        CType(Me.nudRFTrgLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFCh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRFScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnRFUnit.ResumeLayout(False)
        Me.pnRFUnit.PerformLayout()
        Me.pnRFTrig.ResumeLayout(False)
        Me.pnRFTrig.PerformLayout()
        Me.gbRFOption.ResumeLayout(False)
        Me.gbRFOption.PerformLayout()
        CType(Me.nudScTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbScopeOption.ResumeLayout(False)
        Me.gbScopeOption.PerformLayout()
        Me.pnDSDelay.ResumeLayout(False)
        Me.pnDSDelay.PerformLayout()
        Me.gbDSDelay.ResumeLayout(False)
        Me.gbDSDelay.PerformLayout()
        Me.pnDSSub_Max.ResumeLayout(False)
        Me.pnDSSub_Max.PerformLayout()
        Me.pnDSSub_Min.ResumeLayout(False)
        Me.pnDSSub_Min.PerformLayout()
        Me.gbDSSub.ResumeLayout(False)
        Me.gbDSSub.PerformLayout()
        Me.pnDShfDif_st.ResumeLayout(False)
        Me.pnDShfDif_st.PerformLayout()
        Me.gbDShfDif_st.ResumeLayout(False)
        Me.gbDShfDif_st.PerformLayout()
        Me.pnDShfOut_stMax.ResumeLayout(False)
        Me.pnDShfOut_stMax.PerformLayout()
        Me.pnDShfOut_stMin.ResumeLayout(False)
        Me.pnDShfOut_stMin.PerformLayout()
        Me.gbDShfOut_st.ResumeLayout(False)
        Me.gbDShfOut_st.PerformLayout()
        Me.gbDShf_st.ResumeLayout(False)
        Me.gbDShf_st.PerformLayout()
        Me.pnDSTmpCa_stMax.ResumeLayout(False)
        Me.pnDSTmpCa_stMax.PerformLayout()
        Me.pnDSTmpCa_stMin.ResumeLayout(False)
        Me.pnDSTmpCa_stMin.PerformLayout()
        Me.gbDSTmpCa_st.ResumeLayout(False)
        Me.gbDSTmpCa_st.PerformLayout()
        Me.pnDSTmpDe_stMax.ResumeLayout(False)
        Me.pnDSTmpDe_stMax.PerformLayout()
        Me.pnDSTmpDe_stMin.ResumeLayout(False)
        Me.pnDSTmpDe_stMin.PerformLayout()
        Me.gbDSTmpDe_st.ResumeLayout(False)
        Me.gbDSTmpDe_st.PerformLayout()
        Me.gbDSTmp_st.ResumeLayout(False)
        Me.gbDSTmp_st.PerformLayout()
        Me.pnDSbat_stMax.ResumeLayout(False)
        Me.pnDSbat_stMax.PerformLayout()
        Me.pnDSbat_stMin.ResumeLayout(False)
        Me.pnDSbat_stMin.PerformLayout()
        Me.gbDSbat_st.ResumeLayout(False)
        Me.gbDSbat_st.PerformLayout()
        Me.pnDSfw_st.ResumeLayout(False)
        Me.pnDSfw_st.PerformLayout()
        Me.gbDSfw_st.ResumeLayout(False)
        Me.gbDSfw_st.PerformLayout()
        Me.gbDSStandard.ResumeLayout(False)
        Me.gbDSStandard.PerformLayout()
        Me.pnBDVRmax3_AL.ResumeLayout(False)
        Me.pnBDVRmax3_AL.PerformLayout()
        Me.pnBDVRmin3_AL.ResumeLayout(False)
        Me.pnBDVRmin3_AL.PerformLayout()
        Me.gbBDVrms3_AL.ResumeLayout(False)
        Me.gbBDVrms3_AL.PerformLayout()
        Me.pnBDVRmax2_AL.ResumeLayout(False)
        Me.pnBDVRmax2_AL.PerformLayout()
        Me.pnBDVRmin2_AL.ResumeLayout(False)
        Me.pnBDVRmin2_AL.PerformLayout()
        Me.gbBDVrms2_AL.ResumeLayout(False)
        Me.gbBDVrms2_AL.PerformLayout()
        Me.pnBDVRmax1_AL.ResumeLayout(False)
        Me.pnBDVRmax1_AL.PerformLayout()
        Me.pnBDVRmin1_AL.ResumeLayout(False)
        Me.pnBDVRmin1_AL.PerformLayout()
        Me.gbBDVrms1_AL.ResumeLayout(False)
        Me.gbBDVrms1_AL.PerformLayout()
        Me.gbBodysort.ResumeLayout(False)
        Me.gbBodysort.PerformLayout()
        Me.pnEPDYmax3_AL.ResumeLayout(False)
        Me.pnEPDYmax3_AL.PerformLayout()
        Me.pnEPDYmin3_AL.ResumeLayout(False)
        Me.pnEPDYmin3_AL.PerformLayout()
        Me.gbEPDuty3_AL.ResumeLayout(False)
        Me.gbEPDuty3_AL.PerformLayout()
        Me.pnEPDYmax2_AL.ResumeLayout(False)
        Me.pnEPDYmax2_AL.PerformLayout()
        Me.pnEPDYmin2_AL.ResumeLayout(False)
        Me.pnEPDYmin2_AL.PerformLayout()
        Me.gbEPDuty2_AL.ResumeLayout(False)
        Me.gbEPDuty2_AL.PerformLayout()
        Me.pnEPDYmax1_AL.ResumeLayout(False)
        Me.pnEPDYmax1_AL.PerformLayout()
        Me.pnEPDYmin1_AL.ResumeLayout(False)
        Me.pnEPDYmin1_AL.PerformLayout()
        Me.gbEPDuty1_AL.ResumeLayout(False)
        Me.gbEPDuty1_AL.PerformLayout()
        Me.pnEPVPmax_AL.ResumeLayout(False)
        Me.pnEPVPmax_AL.PerformLayout()
        Me.pnEPVPmin_AL.ResumeLayout(False)
        Me.pnEPVPmin_AL.PerformLayout()
        Me.gbEPVpp_AL.ResumeLayout(False)
        Me.gbEPVpp_AL.PerformLayout()
        Me.gbEPsort_AL.ResumeLayout(False)
        Me.gbEPsort_AL.PerformLayout()
        Me.pnRFVRmax3_AL.ResumeLayout(False)
        Me.pnRFVRmax3_AL.PerformLayout()
        Me.pnRFVRmin3_AL.ResumeLayout(False)
        Me.pnRFVRmin3_AL.PerformLayout()
        Me.gbRFVrms3_AL.ResumeLayout(False)
        Me.gbRFVrms3_AL.PerformLayout()
        Me.pnRFVRmax2_AL.ResumeLayout(False)
        Me.pnRFVRmax2_AL.PerformLayout()
        Me.pnRFVRmin2_AL.ResumeLayout(False)
        Me.pnRFVRmin2_AL.PerformLayout()
        Me.gbRFVrms2_AL.ResumeLayout(False)
        Me.gbRFVrms2_AL.PerformLayout()
        Me.pnRFVRmax1_AL.ResumeLayout(False)
        Me.pnRFVRmax1_AL.PerformLayout()
        Me.pnRFVRmin1_AL.ResumeLayout(False)
        Me.pnRFVRmin1_AL.PerformLayout()
        Me.gbRFVrms1_AL.ResumeLayout(False)
        Me.gbRFVrms1_AL.PerformLayout()
        Me.gbRFsort_AL.ResumeLayout(False)
        Me.gbRFsort_AL.PerformLayout()
        Me.pnBatMax_AL.ResumeLayout(False)
        Me.pnBatMax_AL.PerformLayout()
        Me.pnBatMin_AL.ResumeLayout(False)
        Me.pnBatMin_AL.PerformLayout()
        Me.gbOpBat_AL.ResumeLayout(False)
        Me.gbOpBat_AL.PerformLayout()
        Me.pnTpCartMax_AL.ResumeLayout(False)
        Me.pnTpCartMax_AL.PerformLayout()
        Me.pnTpCartMin_AL.ResumeLayout(False)
        Me.pnTpCartMin_AL.PerformLayout()
        Me.gbTmpCart_AL.ResumeLayout(False)
        Me.gbTmpCart_AL.PerformLayout()
        Me.pnTpDevMax_AL.ResumeLayout(False)
        Me.pnTpDevMax_AL.PerformLayout()
        Me.pnTpDevMin_AL.ResumeLayout(False)
        Me.pnTpDevMin_AL.PerformLayout()
        Me.gbTmpDev_AL.ResumeLayout(False)
        Me.gbTmpDev_AL.PerformLayout()
        Me.gbOpTmp_AL.ResumeLayout(False)
        Me.gbOpTmp_AL.PerformLayout()
        Me.pnFirmVer_AL.ResumeLayout(False)
        Me.pnFirmVer_AL.PerformLayout()
        Me.gbFirmVer_AL.ResumeLayout(False)
        Me.gbFirmVer_AL.PerformLayout()
        Me.pnStandard_Al.ResumeLayout(False)
        Me.pnStandard_Al.PerformLayout()
        Me.pnStandard_Max.ResumeLayout(False)
        Me.pnStandard_Max.PerformLayout()
        Me.gbStandard.ResumeLayout(False)
        Me.gbStandard.PerformLayout()
        Me.gbChkPoint.ResumeLayout(False)
        Me.gbChkPoint.PerformLayout()
        Me.gbView.ResumeLayout(False)
        Me.gbView.PerformLayout()
        Me.pnOption.ResumeLayout(False)
        Me.pnOption.PerformLayout()
        Me.gbRunCount.ResumeLayout(False)
        Me.gbRunCount.PerformLayout()
        Me.pnEPtest.ResumeLayout(False)
        Me.pnEPtest.PerformLayout()
        Me.pnEP.ResumeLayout(False)
        Me.pnEP.PerformLayout()
        Me.pnMC.ResumeLayout(False)
        Me.pnMC.PerformLayout()
        Me.pnRFtest.ResumeLayout(False)
        Me.pnRFtest.PerformLayout()
        Me.pnRF.ResumeLayout(False)
        Me.pnRF.PerformLayout()
        Me.gbRFMCEP.ResumeLayout(False)
        Me.gbRFMCEP.PerformLayout()
        Me.pnDBreg.ResumeLayout(False)
        Me.pnDBreg.PerformLayout()
        Me.pnTDreg.ResumeLayout(False)
        Me.pnTDreg.PerformLayout()
        Me.pnHFtest.ResumeLayout(False)
        Me.pnHFtest.PerformLayout()
        Me.pnHF.ResumeLayout(False)
        Me.pnHF.PerformLayout()
        Me.pnTemp.ResumeLayout(False)
        Me.pnTemp.PerformLayout()
        Me.pnBat.ResumeLayout(False)
        Me.pnBat.PerformLayout()
        Me.gbHFTest.ResumeLayout(False)
        Me.gbHFTest.PerformLayout()
        Me.pnDSWriteState.ResumeLayout(False)
        Me.pnDSWriteState.PerformLayout()
        Me.pnDSWrite.ResumeLayout(False)
        Me.pnDSWrite.PerformLayout()
        Me.pnDSHifuState.ResumeLayout(False)
        Me.pnDSHifuState.PerformLayout()
        Me.pnDSHifu.ResumeLayout(False)
        Me.pnDSHifu.PerformLayout()
        Me.pnDSBasicState.ResumeLayout(False)
        Me.pnDSBasicState.PerformLayout()
        Me.pnDSBasic.ResumeLayout(False)
        Me.pnDSBasic.PerformLayout()
        Me.gbDSForm.ResumeLayout(False)
        Me.gbDSForm.PerformLayout()
        Me.pnAlIQCBody_state.ResumeLayout(False)
        Me.pnAlIQCBody_state.PerformLayout()
        Me.pnAlIQCBody.ResumeLayout(False)
        Me.pnAlIQCBody.PerformLayout()
        Me.pnAlIQCEP_state.ResumeLayout(False)
        Me.pnAlIQCEP_state.PerformLayout()
        Me.pnAlIQCEP.ResumeLayout(False)
        Me.pnAlIQCEP.PerformLayout()
        Me.pnAlIQCRF_state.ResumeLayout(False)
        Me.pnAlIQCRF_state.PerformLayout()
        Me.pnAlIQCRF.ResumeLayout(False)
        Me.pnAlIQCRF.PerformLayout()
        Me.gbAltoIQC.ResumeLayout(False)
        Me.gbAltoIQC.PerformLayout()
        Me.pnIQCRun3.ResumeLayout(False)
        Me.pnIQCRun3.PerformLayout()
        Me.pnIQCEP.ResumeLayout(False)
        Me.pnIQCEP.PerformLayout()
        Me.pnIQCRun2.ResumeLayout(False)
        Me.pnIQCRun2.PerformLayout()
        Me.pnIQCRF.ResumeLayout(False)
        Me.pnIQCRF.PerformLayout()
        Me.pnIQCRun1.ResumeLayout(False)
        Me.pnIQCRun1.PerformLayout()
        Me.pnIQCHF.ResumeLayout(False)
        Me.pnIQCHF.PerformLayout()
        Me.gbIQC.ResumeLayout(False)
        Me.gbIQC.PerformLayout()
        Me.pnStep10.ResumeLayout(False)
        Me.pnStep10.PerformLayout()
        Me.pnStep9.ResumeLayout(False)
        Me.pnStep9.PerformLayout()
        Me.pnStep8.ResumeLayout(False)
        Me.pnStep8.PerformLayout()
        Me.pnStep7.ResumeLayout(False)
        Me.pnStep7.PerformLayout()
        Me.pnStep6.ResumeLayout(False)
        Me.pnStep6.PerformLayout()
        Me.pnStep5.ResumeLayout(False)
        Me.pnStep5.PerformLayout()
        Me.pnStep4.ResumeLayout(False)
        Me.pnStep4.PerformLayout()
        Me.pnStep3.ResumeLayout(False)
        Me.pnStep3.PerformLayout()
        Me.pnStep2.ResumeLayout(False)
        Me.pnStep2.PerformLayout()
        Me.pnStep1.ResumeLayout(False)
        Me.pnStep1.PerformLayout()
        Me.gbStep.ResumeLayout(False)
        Me.gbStep.PerformLayout()
        Me.pnCPUTemp.ResumeLayout(False)
        Me.pnCPUTemp.PerformLayout()
        Me.pnCartTmp.ResumeLayout(False)
        Me.pnCartTmp.PerformLayout()
        Me.pnDevTmp.ResumeLayout(False)
        Me.pnDevTmp.PerformLayout()
        Me.pnVolt.ResumeLayout(False)
        Me.pnVolt.PerformLayout()
        Me.pnVer.ResumeLayout(False)
        Me.pnVer.PerformLayout()
        Me.pnGrade.ResumeLayout(False)
        Me.pnGrade.PerformLayout()
        Me.pnFreq.ResumeLayout(False)
        Me.pnFreq.PerformLayout()
        Me.pnDate.ResumeLayout(False)
        Me.pnDate.PerformLayout()
        Me.pnTDSN.ResumeLayout(False)
        Me.pnTDSN.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbMode.ResumeLayout(False)
        Me.gbMode.PerformLayout()
        Me.gbOldMode.ResumeLayout(False)
        Me.gbOldMode.PerformLayout()
        Me.gpbConfig.ResumeLayout(False)
        Me.gpbConfig.PerformLayout()
        Me.pnMain.ResumeLayout(False)
        Me.pnMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbConfig As System.Windows.Forms.GroupBox
    Friend WithEvents btnReStart As System.Windows.Forms.Button
    Friend WithEvents btnSetup As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents lbBarcode As System.Windows.Forms.Label
    Friend WithEvents chbUseBarcode As System.Windows.Forms.CheckBox
    Friend WithEvents chbAutoMeasure As System.Windows.Forms.CheckBox
    Friend WithEvents txbDevTmp As System.Windows.Forms.TextBox
    Friend WithEvents txbCartTmp As System.Windows.Forms.TextBox
    Friend WithEvents gbStep As System.Windows.Forms.GroupBox
    Friend WithEvents txbStep1 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep2 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep3 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep4 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep5 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep6 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep7 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep8 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep9 As System.Windows.Forms.TextBox
    Friend WithEvents txbStep10 As System.Windows.Forms.TextBox
    Friend WithEvents txbCmdWindow As System.Windows.Forms.TextBox
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents rdbSort As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMC As System.Windows.Forms.RadioButton
    Friend WithEvents gbView As System.Windows.Forms.GroupBox
    Friend WithEvents rdbLed As System.Windows.Forms.RadioButton
    Friend WithEvents rdbTestMode As System.Windows.Forms.RadioButton
    Friend WithEvents gbChkPoint As System.Windows.Forms.GroupBox
    Friend WithEvents lbFirmVer As System.Windows.Forms.Label
    Friend WithEvents txbFirmVer As System.Windows.Forms.TextBox
    Friend WithEvents lbBatMin As System.Windows.Forms.Label
    Friend WithEvents txbBatMin As System.Windows.Forms.TextBox
    Friend WithEvents lbBatMax As System.Windows.Forms.Label
    Friend WithEvents txbBatMax As System.Windows.Forms.TextBox
    Friend WithEvents lbTpDevMin As System.Windows.Forms.Label
    Friend WithEvents txbTpDevMin As System.Windows.Forms.TextBox
    Friend WithEvents lbTpDevMax As System.Windows.Forms.Label
    Friend WithEvents txbTpDevMax As System.Windows.Forms.TextBox
    Friend WithEvents lbTpCartMin As System.Windows.Forms.Label
    Friend WithEvents txbTpCartMin As System.Windows.Forms.TextBox
    Friend WithEvents lbTpCartMax As System.Windows.Forms.Label
    Friend WithEvents txbTpCartMax As System.Windows.Forms.TextBox
    Friend WithEvents lbHFOutMin As System.Windows.Forms.Label
    Friend WithEvents txbHFOutMin As System.Windows.Forms.TextBox
    Friend WithEvents lbHFOutMax As System.Windows.Forms.Label
    Friend WithEvents txbHFOutMax As System.Windows.Forms.TextBox
    Friend WithEvents lbHFMin As System.Windows.Forms.Label
    Friend WithEvents txbHFMin As System.Windows.Forms.TextBox
    Friend WithEvents lbRFVRmin1 As System.Windows.Forms.Label
    Friend WithEvents txbRFVRmin1 As System.Windows.Forms.TextBox
    Friend WithEvents lbRFVRmax1 As System.Windows.Forms.Label
    Friend WithEvents txbRFVRmax1 As System.Windows.Forms.TextBox
    Friend WithEvents lbRFVRmin2 As System.Windows.Forms.Label
    Friend WithEvents txbRFVRmin2 As System.Windows.Forms.TextBox
    Friend WithEvents lbRFVRmax2 As System.Windows.Forms.Label
    Friend WithEvents txbRFVRmax2 As System.Windows.Forms.TextBox
    Friend WithEvents lbRFVRmin3 As System.Windows.Forms.Label
    Friend WithEvents txbRFVRmin3 As System.Windows.Forms.TextBox
    Friend WithEvents lbRFVRmax3 As System.Windows.Forms.Label
    Friend WithEvents txbRFVRmax3 As System.Windows.Forms.TextBox
    Friend WithEvents lbMCVPmin As System.Windows.Forms.Label
    Friend WithEvents lbMCVPmax As System.Windows.Forms.Label
    Friend WithEvents lbMCDYmin As System.Windows.Forms.Label
    Friend WithEvents lbMCDYmax As System.Windows.Forms.Label
    Friend WithEvents lbMCFrmin As System.Windows.Forms.Label
    Friend WithEvents lbMCFrmax As System.Windows.Forms.Label
    Friend WithEvents lbEPVPmin As System.Windows.Forms.Label
    Friend WithEvents txbEPVPmin As System.Windows.Forms.TextBox
    Friend WithEvents lbEPVPmax As System.Windows.Forms.Label
    Friend WithEvents txbEPVPmax As System.Windows.Forms.TextBox
    Friend WithEvents lbEPDYmin1 As System.Windows.Forms.Label
    Friend WithEvents txbEPDYmin1 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPDYmax1 As System.Windows.Forms.Label
    Friend WithEvents txbEPDYmax1 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPDYmin2 As System.Windows.Forms.Label
    Friend WithEvents txbEPDYmin2 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPDYmax2 As System.Windows.Forms.Label
    Friend WithEvents txbEPDYmax2 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPDYmin3 As System.Windows.Forms.Label
    Friend WithEvents txbEPDYmin3 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPDYmax3 As System.Windows.Forms.Label
    Friend WithEvents txbEPDYmax3 As System.Windows.Forms.TextBox
    Friend WithEvents lbRHueMin As System.Windows.Forms.Label
    Friend WithEvents txbRHueMin As System.Windows.Forms.TextBox
    Friend WithEvents lbRHueMax As System.Windows.Forms.Label
    Friend WithEvents txbRHueMax As System.Windows.Forms.TextBox
    Friend WithEvents lbRSatMin As System.Windows.Forms.Label
    Friend WithEvents txbRSatMin As System.Windows.Forms.TextBox
    Friend WithEvents lbRSatMax As System.Windows.Forms.Label
    Friend WithEvents txbRSatMax As System.Windows.Forms.TextBox
    Friend WithEvents lbRBgtMin As System.Windows.Forms.Label
    Friend WithEvents txbRBgtMin As System.Windows.Forms.TextBox
    Friend WithEvents lbRBgtMax As System.Windows.Forms.Label
    Friend WithEvents txbRBgtMax As System.Windows.Forms.TextBox
    Friend WithEvents lbYHueMin1 As System.Windows.Forms.Label
    Friend WithEvents txbYHueMin1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYHueMax1 As System.Windows.Forms.Label
    Friend WithEvents txbYHueMax1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYSatMin1 As System.Windows.Forms.Label
    Friend WithEvents txbYSatMin1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYSatMax1 As System.Windows.Forms.Label
    Friend WithEvents txbYSatMax1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYBgtMin1 As System.Windows.Forms.Label
    Friend WithEvents txbYBgtMin1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYBgtMax1 As System.Windows.Forms.Label
    Friend WithEvents txbYBgtMax1 As System.Windows.Forms.TextBox
    Friend WithEvents gbScopeOption As System.Windows.Forms.GroupBox
    Friend WithEvents lbScTimeout As System.Windows.Forms.Label
    Friend WithEvents gbRFOption As System.Windows.Forms.GroupBox
    Friend WithEvents lbRFTrig As System.Windows.Forms.Label
    Friend WithEvents pnRFTrig As System.Windows.Forms.Panel
    Friend WithEvents rdbRFtrNormal As System.Windows.Forms.RadioButton
    Friend WithEvents lbRFtime As System.Windows.Forms.Label
    Friend WithEvents lbRFUnit As System.Windows.Forms.Label
    Friend WithEvents pnRFUnit As System.Windows.Forms.Panel
    Friend WithEvents rdbRFUnitA As System.Windows.Forms.RadioButton
    Friend WithEvents lbRFScale As System.Windows.Forms.Label
    Friend WithEvents lbRFDelay As System.Windows.Forms.Label
    Friend WithEvents lbRFRun As System.Windows.Forms.Label
    Friend WithEvents lbRFCh As System.Windows.Forms.Label
    Friend WithEvents lbRFTrgLv As System.Windows.Forms.Label
    Friend WithEvents gbMCoption As System.Windows.Forms.GroupBox
    Friend WithEvents lbMCTrig As System.Windows.Forms.Label
    Friend WithEvents pnMCTrig As System.Windows.Forms.Panel
    Friend WithEvents rdbMCtrNormal As System.Windows.Forms.RadioButton
    Friend WithEvents lbMCFVtime As System.Windows.Forms.Label
    Friend WithEvents lbMCUnit As System.Windows.Forms.Label
    Friend WithEvents pnMCUnit As System.Windows.Forms.Panel
    Friend WithEvents rdbMCUnitA As System.Windows.Forms.RadioButton
    Friend WithEvents lbMCScale As System.Windows.Forms.Label
    Friend WithEvents lbMCFVDelay As System.Windows.Forms.Label
    Friend WithEvents lbMCFVRun As System.Windows.Forms.Label
    Friend WithEvents lbMCCh As System.Windows.Forms.Label
    Friend WithEvents lbMCFVTrgLv As System.Windows.Forms.Label
    Friend WithEvents lbMCWdtime As System.Windows.Forms.Label
    Friend WithEvents txbMCWdtime As System.Windows.Forms.TextBox
    Friend WithEvents lbMCWdDelay As System.Windows.Forms.Label
    Friend WithEvents txbMCWdDelay As System.Windows.Forms.TextBox
    Friend WithEvents lbMCWdTrgLv As System.Windows.Forms.Label
    Friend WithEvents nudMCWdTrgLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbMCWdRun As System.Windows.Forms.Label
    Friend WithEvents nudMCWdRun As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbEPTrig As System.Windows.Forms.Label
    Friend WithEvents pnEPTrig As System.Windows.Forms.Panel
    Friend WithEvents rdbEPtrNormal As System.Windows.Forms.RadioButton
    Friend WithEvents lbEPFVtime As System.Windows.Forms.Label
    Friend WithEvents lbEPUnit As System.Windows.Forms.Label
    Friend WithEvents pnEPUnit As System.Windows.Forms.Panel
    Friend WithEvents rdbEPUnitA As System.Windows.Forms.RadioButton
    Friend WithEvents lbEPScale As System.Windows.Forms.Label
    Friend WithEvents lbEPFVDelay As System.Windows.Forms.Label
    Friend WithEvents lbEPFVRun As System.Windows.Forms.Label
    Friend WithEvents lbEPFreq1 As System.Windows.Forms.Label
    Friend WithEvents txbEPFreq1 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPFreq2 As System.Windows.Forms.Label
    Friend WithEvents txbEPFreq2 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPFreq3 As System.Windows.Forms.Label
    Friend WithEvents txbEPFreq3 As System.Windows.Forms.TextBox
    Friend WithEvents lbEPCh As System.Windows.Forms.Label
    Friend WithEvents lbEPFVTrgLv As System.Windows.Forms.Label
    Friend WithEvents gbETC As System.Windows.Forms.GroupBox
    Friend WithEvents lbJgTimeout As System.Windows.Forms.Label
    Friend WithEvents txbJgTimeout As System.Windows.Forms.TextBox
    Friend WithEvents lbJgDelay As System.Windows.Forms.Label
    Friend WithEvents txbJgDelay As System.Windows.Forms.TextBox
    Friend WithEvents lbDTTimeout As System.Windows.Forms.Label
    Friend WithEvents txbDTTimeout As System.Windows.Forms.TextBox
    Friend WithEvents lbStepDelay As System.Windows.Forms.Label
    Friend WithEvents nudStepDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbSaveCk As System.Windows.Forms.Label
    Friend WithEvents gbLedOp As System.Windows.Forms.GroupBox
    Friend WithEvents lbWebCam As System.Windows.Forms.Label
    Friend WithEvents cbbWebCam As System.Windows.Forms.ComboBox
    Friend WithEvents btnWebCam As System.Windows.Forms.Button
    Friend WithEvents lbCamDelay As System.Windows.Forms.Label
    Friend WithEvents txbCamDelay As System.Windows.Forms.TextBox
    Friend WithEvents lbRedCdn_X1 As System.Windows.Forms.Label
    Friend WithEvents txbRedCdn_X1 As System.Windows.Forms.TextBox
    Friend WithEvents lbRedCdn_Y1 As System.Windows.Forms.Label
    Friend WithEvents txbRedCdn_Y1 As System.Windows.Forms.TextBox
    Friend WithEvents lbRedCdn_X2 As System.Windows.Forms.Label
    Friend WithEvents txbRedCdn_X2 As System.Windows.Forms.TextBox
    Friend WithEvents lbRedCdn_Y2 As System.Windows.Forms.Label
    Friend WithEvents txbRedCdn_Y2 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelCdn_X1 As System.Windows.Forms.Label
    Friend WithEvents txbYelCdn_X1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelCdn_Y1 As System.Windows.Forms.Label
    Friend WithEvents txbYelCdn_Y1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelCdn_X2 As System.Windows.Forms.Label
    Friend WithEvents txbYelCdn_X2 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelCdn_Y2 As System.Windows.Forms.Label
    Friend WithEvents txbYelCdn_Y2 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelX1 As System.Windows.Forms.Label
    Friend WithEvents txbYelX1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelY1 As System.Windows.Forms.Label
    Friend WithEvents txbYelY1 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelX2 As System.Windows.Forms.Label
    Friend WithEvents txbYelX2 As System.Windows.Forms.TextBox
    Friend WithEvents lbYelY2 As System.Windows.Forms.Label
    Friend WithEvents txbYelY2 As System.Windows.Forms.TextBox
    Friend WithEvents lbAround As System.Windows.Forms.Label
    Friend WithEvents txbAround As System.Windows.Forms.TextBox
    Friend WithEvents txbInc As System.Windows.Forms.TextBox
    Friend WithEvents gbSpecOption As System.Windows.Forms.GroupBox
    Friend WithEvents lbSpTimeout As System.Windows.Forms.Label
    Friend WithEvents lbSpan As System.Windows.Forms.Label
    Friend WithEvents lbRBW As System.Windows.Forms.Label
    Friend WithEvents lbFrStep1 As System.Windows.Forms.Label
    Friend WithEvents lbFrStep2 As System.Windows.Forms.Label
    Friend WithEvents txbFrStep2 As System.Windows.Forms.TextBox
    Friend WithEvents lbFrStep3 As System.Windows.Forms.Label
    Friend WithEvents txbFrStep3 As System.Windows.Forms.TextBox
    Friend WithEvents lbHFRun As System.Windows.Forms.Label
    Friend WithEvents lbHFCount As System.Windows.Forms.Label
    Friend WithEvents lbHFwait As System.Windows.Forms.Label
    Friend WithEvents lbHFStDelay As System.Windows.Forms.Label
    Friend WithEvents lbHFReCnt As System.Windows.Forms.Label
    Friend WithEvents txbHFReCnt As System.Windows.Forms.TextBox
    Friend WithEvents lbHFeffect As System.Windows.Forms.Label
    Friend WithEvents txbHFeffect As System.Windows.Forms.TextBox
    Friend WithEvents lbHFReCkCnt As System.Windows.Forms.Label
    Friend WithEvents txbHFReCkCnt As System.Windows.Forms.TextBox
    Friend WithEvents lbHFLowShot As System.Windows.Forms.Label
    Friend WithEvents txbHFLowShot As System.Windows.Forms.TextBox
    Friend WithEvents dgvID As System.Windows.Forms.DataGridView
    Friend WithEvents lbRgScName As System.Windows.Forms.Label
    Friend WithEvents txbRgScName As System.Windows.Forms.TextBox
    Friend WithEvents lbRgScID As System.Windows.Forms.Label
    Friend WithEvents txbRgScID As System.Windows.Forms.TextBox
    Friend WithEvents lbRgScType As System.Windows.Forms.Label
    Friend WithEvents cbbRgScType As System.Windows.Forms.ComboBox
    Friend WithEvents btnScRg As System.Windows.Forms.Button
    Friend WithEvents btnScDel As System.Windows.Forms.Button
    Friend WithEvents lbScopeID As System.Windows.Forms.Label
    Friend WithEvents cbbScopeID As System.Windows.Forms.ComboBox
    Friend WithEvents lbSpecID As System.Windows.Forms.Label
    Friend WithEvents cbbSpecID As System.Windows.Forms.ComboBox
    Friend WithEvents lbSerial As System.Windows.Forms.Label
    Friend WithEvents cbbSerial As System.Windows.Forms.ComboBox
    Friend WithEvents btnSerial As System.Windows.Forms.Button
    Friend WithEvents lbJgBaudRate As System.Windows.Forms.Label
    Friend WithEvents cbbJgBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents chkAdmin As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnOpExit As System.Windows.Forms.Button
    Friend WithEvents clmName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarTimer As System.Windows.Forms.Timer
End Class
