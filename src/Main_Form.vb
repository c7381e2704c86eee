Imports System.IO.Ports

Partial Public Class Main_Form
    Inherits Form

    Dim Program_Name As String = "DUALSONIC_Multi_Function_Tester Ver."
    Dim Program_Version As String = "2.0.4"
    '기존 DB 테이블 정보
    Dim TDTable As String = "telranorTesterDB.telranorCartridgeTbl"
    Dim TDTestTable As String = "telranorTesterServerDB.telranorCartridgeTbl"

    Dim hfDataTable As String = "telranorTesterDB.telranorHFTestTbl"
    Dim hfDataTestTable As String = "telranorTesterServerDB.telranorHFTestTbl"

    Dim rfDataTable As String = "telranorTesterDB.telranorRFTestTbl"
    Dim rfDataTestTable As String = "telranorTesterServerDB.telranorRFTestTbl"

    Dim pd1CntTable As String = "telranorTesterDB.telranorMES_PD1Tbl"
    Dim pd1CntTestTable As String = "telranorTesterServerDB.telranorMES_PD1Tbl"

    Dim iqcCntTable As String = "telranorTesterDB.telranorMES_IQCTbl"
    Dim iqcCntTestTable As String = "telranorTesterServerDB.telranorMES_IQCTbl"

    Dim NonTDTable As String = "telranorTesterDB.telranorNonTDTbl"
    Dim NonTDTestTable As String = "telranorTesterServerDB.telranorNonTDTbl"

    ''' <summary>
    ''' Field initializers run in declaration order, so these take the production names declared
    ''' above. The queries use these Now fields; the TestTable names are not read here.
    ''' </summary>
    Dim TDTableNow As String = TDTable
    Dim hfTableNow As String = hfDataTable
    Dim rfTableNow As String = rfDataTable

    Dim pd1CntTableNow As String = pd1CntTable
    Dim iqcCntTableNow As String = iqcCntTable

    Dim NonTDTableNow As String = NonTDTable

    Dim ApplyModelInfoDB As String = mainModelInfoDB
    Dim modeSaveSwitch As Boolean = False
    ''' <summary>
    ''' Filled in Data_Setting: 0 is Running, 1 is FAIL, 2 is OK.
    ''' </summary>
    Dim testState(2) As String
    ''' <summary>
    ''' SpecConnectSelect loops over exactly two entries, so its loop bound must match this size.
    ''' </summary>
    Dim ConnectName(1) As String

    '주사용 설비에 대한 선언. USE : 사용 설비 선언. Ver : 사용자가 장비에 대해 지정할 수 있으므로 확장성 확보.
    Dim TDUseYn As Boolean = False
    Dim HifuUseYn As Boolean = False
    Dim RfUseYn As Boolean = False
    Dim EpUseYn As Boolean = False
    Dim McUseYn As Boolean = False

    '제폼 검사를 위한 LED 좌표 및 색 범위 선언. 3개 초과의 색은 표시할 가능성이 없으나, 만약 필요하다면 다시 수정이 필요하다.
    Dim LedColorName(1) As String
    Dim LedCoordinate(1, 1) As Short, LedCoordinate2(1, 1) As Short
    Dim LedHueMin(1) As TextBox
    Dim LedHueMax(1) As TextBox
    Dim LedSaturMin(1) As TextBox
    Dim LedSaturMax(1) As TextBox
    Dim LedBrightMin(1) As TextBox
    Dim LedBrightMax(1) As TextBox
    Dim LedData(1, 2) As Short

    Dim RF_VRMSMax(2) As TextBox                                                                    'Config Form 파일을 읽어서 정보를 담을 객체 : RF(V)
    Dim RF_VRMSMin(2) As TextBox                                                                    'Config Form 파일을 읽어서 정보를 담을 객체 : RF(V)
    Dim MC_VPPtxb(2) As TextBox                                                                     'Config Form 파일을 읽어서 정보를 담을 객체 : MC(V)
    Dim MC_Widthtxb(2) As TextBox                                                                   'Config Form 파일을 읽어서 정보를 담을 객체 : MC(W)
    Dim EP_VPPtxb(2) As TextBox                                                                     'Config Form 파일을 읽어서 정보를 담을 객체 : EP(VPP)
    Dim EP_FREQtxb(2) As TextBox                                                                    'Config Form 파일을 읽어서 정보를 담을 객체 : EP(FREQ)
    Dim HF_Outtxb(HFTest_Count) As TextBox                                                          'Config Form 파일을 읽어서 정보를 담을 객체 : HF(Out)
    ''' <summary>
    ''' Index 0 is never set; entries 1 to 10 match txbStep1 to txbStep10.
    ''' </summary>
    Dim textRunning(10) As TextBox
    Dim EPFreq(2) As TextBox
    Dim EPWidthMin(2) As TextBox
    Dim EPWidthMax(2) As TextBox
    Dim dupDATA As Short = 0

    Dim TestError As Boolean = False

    Dim DataSaveName(10) As String                                                  '송신한 데이터를 저장할 문자열 변수
    Dim TDDataSet(5) As String

    ''' <summary>
    ''' txbBarcode_TextChanged handles scans only while TestStep is TestList.Wait, so this start
    ''' value lets barcodes be read straight after load.
    ''' </summary>
    Dim TestStep As Integer = TestList.Wait

    Dim HifuStep(4) As Short
    Dim HFTest_Count As Integer = 2
    Dim TmpMin(1) As TextBox
    Dim TmpMax(1) As TextBox
    Dim TempSet(2) As TextBox

    Dim mqttBroker As String = String.Empty
    Dim mqttTopic As String = String.Empty

    Dim todayCount As Short = 1

    Dim InputCnt As Integer = 0
    Dim TDSNHeadArray() As String = {}
    Dim StepDelay As Integer
    Dim HFRunCount As Short
    Dim HFDataValid As Short
    Dim HFReCkCount As Short
    Dim HFLowShot As Short
    Dim ParaComport As String
    Dim WebCamNum As Integer = -1
    Dim OLEDCamNum As Integer = -1
    Dim ScopeList() As String = {}
    Dim SpecList() As String = {}
    Dim DeviceTypeCode As String
    Dim VerificationStep As String
    ''' <summary>
    ''' The two image-handling texts of the config file that LED_LoadTxb case 12 accepts.
    ''' </summary>
    Const ImgSave As String = "SAVE"
    Const ImgCvt As String = "CONVERT"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Chooses which set of form text boxes supplies the limits: the _AL set for formType 3 and 7,
    ''' the DS set for 4 and 8, and the default set otherwise. The arrays hold the TextBox itself,
    ''' so later edits to a box are seen without calling this again.
    ''' </summary>
    Private Sub typeDataSetting()
        If formType = formTypeList.iqcRFEP Or formType = formTypeList.prdRFEP Then
            TmpMin(TempData.DivTemp) = txbTpDevMin_AL '디바이스 온도 최소
            TmpMin(TempData.CartTemp) = txbTpCartMin_AL '카트리지 온도 최소
            TmpMax(TempData.DivTemp) = txbTpDevMax_AL 'txbTpDevMax 디바이스 온도 최대
            TmpMax(TempData.CartTemp) = txbTpCartMax_AL 'txbTpCartMax 카트리지 온도 최대


            RF_VRMSMin(0) = txbRFVRmin1_AL 'CONFIG.txbRFVRmin1
            RF_VRMSMin(1) = txbRFVRmin2_AL 'CONFIG.txbRFVRmin2
            RF_VRMSMin(2) = txbRFVRmin3_AL 'CONFIG.txbRFVRmin3
            RF_VRMSMax(0) = txbRFVRmax1_AL 'CONFIG.txbRFVRmax1
            RF_VRMSMax(1) = txbRFVRmax2_AL 'CONFIG.txbRFVRmax2
            RF_VRMSMax(2) = txbRFVRmax3_AL 'CONFIG.txbRFVRmax3

            EPVppMin = txbEPVPmin_AL 'txbEPVPmin; EP(Vpp) 최소
            EPVppMax = txbEPVPmax_AL 'txbEPVPmax; EP(Vpp) 최대
            EPWidthMin(0) = txbEPDYmin1_AL 'txbEPDYmin1
            EPWidthMin(1) = txbEPDYmin2_AL 'txbEPDYmin2
            EPWidthMin(2) = txbEPDYmin3_AL 'txbEPDYmin3
            EPWidthMax(0) = txbEPDYmax1_AL
            EPWidthMax(1) = txbEPDYmax2_AL
            EPWidthMax(2) = txbEPDYmax3_AL

            FWVerNow = txbFirmVer_AL
            BatCapacityMin = txbBatMin_AL
            BatCapacityMax = txbBatMax_AL
        ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
            TmpMin(TempData.DivTemp) = txbDSTmpDe_stMin
            TmpMin(TempData.CartTemp) = txbDSTmpCa_stMin
            TmpMax(TempData.DivTemp) = txbDSTmpDe_stMax
            TmpMax(TempData.CartTemp) = txbDSTmpCa_stMax

            BatCapacityMin = txbDSbat_stMin
            BatCapacityMax = txbDSbat_stMax

            FWVerNow = txbDSfw_st
            HF_OutMIN = txbDShfOut_stMin
            HF_OutMax = txbDShfOut_stMax
            HF_OutRange = txbDShfDif_st
        Else
            HF_OutMIN = txbHFOutMin 'txbHFOutMin; HF 출력 최소
            HF_OutMax = txbHFOutMax 'txbHFOutMax : HF 출력 최대
            HF_OutRange = txbHFMin 'txbHFMin; 주파수 주입 간격
            TmpMin(TempData.DivTemp) = txbTpDevMin 'txbTpDevMin 디바이스 온도 최소
            TmpMin(TempData.CartTemp) = txbTpCartMin 'txbTpCartMin 카트리지 온도 최소
            TmpMax(TempData.DivTemp) = txbTpDevMax 'txbTpDevMax 디바이스 온도 최대
            TmpMax(TempData.CartTemp) = txbTpCartMax 'txbTpCartMax 카트리지 온도 최대

            RF_VRMSMin(0) = txbRFVRmin1 'CONFIG.txbRFVRmin1
            RF_VRMSMin(1) = txbRFVRmin2 'CONFIG.txbRFVRmin2
            RF_VRMSMin(2) = txbRFVRmin3 'CONFIG.txbRFVRmin3
            RF_VRMSMax(0) = txbRFVRmax1 'CONFIG.txbRFVRmax1
            RF_VRMSMax(1) = txbRFVRmax2 'CONFIG.txbRFVRmax2
            RF_VRMSMax(2) = txbRFVRmax3 'CONFIG.txbRFVRmax3

            EPVppMin = txbEPVPmin 'txbEPVPmin; EP(Vpp) 최소
            EPVppMax = txbEPVPmax 'txbEPVPmax; EP(Vpp) 최대
            EPWidthMin(0) = txbEPDYmin1 'txbEPDYmin1
            EPWidthMin(1) = txbEPDYmin2 'txbEPDYmin2
            EPWidthMin(2) = txbEPDYmin3 'txbEPDYmin3
            EPWidthMax(0) = txbEPDYmax1
            EPWidthMax(1) = txbEPDYmax2
            EPWidthMax(2) = txbEPDYmax3

            FWVerNow = txbFirmVer
            BatCapacityMin = txbBatMin
            BatCapacityMax = txbBatMax
        End If

        ' formType 9 keeps no daily counts. On any count error the display falls back to 0.
        If formType <> formTypeList.company Then
            If todayCountSet() Then
                txbWindow.AppendText("Today Count Setting Error ! " & vbCrLf)
                txbDayCount.Text = "0"
                txbOkCount.Text = "0"
                txbNgCount.Text = "0"
            End If
        End If
    End Sub


    Public Sub Data_Setting()
        typeDataSetting()

        testState(testRunningList.Running) = "Running"
        testState(testRunningList.Fail) = "F A I L"
        testState(testRunningList.Success) = "O K"

        'JIGON Duty Set
        HifuStep(HifuTest_Step.Step1) = CShort(txbFrStep1.Text) 'txbFrStep1 : JIGON duty Step1
        HifuStep(HifuTest_Step.Step2) = CShort(txbFrStep2.Text) 'txbFrStep2 : JIGON duty Step2
        HifuStep(HifuTest_Step.step3) = CShort(txbFrStep3.Text) 'txbFrStep3 : JIGON duty Step3
        ' Steps 4 and 5 are fixed and not read from the form; the strings are converted to Short
        ' on assignment.
        HifuStep(HifuTest_Step.step4) = "7100" 'dutystep 4
        HifuStep(HifuTest_Step.step5) = "7150" 'dutystep 5

        '장비(PAM) Temp SET
        TempSet(TempData.DivTemp) = txbDevTmp
        TempSet(TempData.CartTemp) = txbCartTmp
        TempSet(TempData.CPUTemp) = txbCPUTemp

        'HF+MC+RFID PC 측에서 정보 주입 RF(V)
        EPFreq(0) = txbEPFreq1 'txbEPFreq1
        EPFreq(1) = txbEPFreq2 'txbEPFreq2
        EPFreq(2) = txbEPFreq3 'txbEPFreq3


        textRunning(1) = txbStep1 'txbStep1
        textRunning(2) = txbStep2 'txbStep2
        textRunning(3) = txbStep3 'txbStep3
        textRunning(4) = txbStep4 'txbStep4
        textRunning(5) = txbStep5 'txbStep5
        textRunning(6) = txbStep6 'txbStep6
        textRunning(7) = txbStep7 'txbStep7
        textRunning(8) = txbStep8 'txbStep8
        textRunning(9) = txbStep9 'txbStep9
        textRunning(10) = txbStep10 'txbStep10

        '제품 계측점 명칭 설정 및 카메라에서 사용할 좌표 및 색 범위 지정. 코드 확장이 어렵기 때문에 이후 수정 필수
        'RED, YELLOW 
        LedColorName(0) = "Red"
        LedColorName(1) = "Yellow"

        'RED, YELLOW : X & Y. 2개까지밖에 추가가 안되며, 만약 3개 이상 필요하다면 추가 수정 필요.
        LedCoordinate(0, 0) = Val(txbRedCdn_X1.Text)
        LedCoordinate(0, 1) = Val(txbRedCdn_Y1.Text)
        LedCoordinate(1, 0) = Val(txbYelCdn_X1.Text)
        LedCoordinate(1, 1) = Val(txbYelCdn_Y1.Text)

        'RED, YELLOW : X & Y. 2개까지밖에 추가가 안되며, 만약 3개 이상 필요하다면 추가 수정 필요.
        LedCoordinate2(0, 0) = Val(txbYelX1.Text)
        LedCoordinate2(0, 1) = Val(txbYelY1.Text)
        LedCoordinate2(1, 0) = Val(txbYelX2.Text)
        LedCoordinate2(1, 1) = Val(txbYelY2.Text)

        LedHueMin(0) = txbRHueMin
        LedHueMin(1) = txbYHueMin1
        LedHueMax(0) = txbRHueMax
        LedHueMax(1) = txbYHueMax1
        LedSaturMin(0) = txbRSatMin
        LedSaturMin(1) = txbYSatMin1
        LedSaturMax(0) = txbRSatMax
        LedSaturMax(1) = txbYSatMax1
        LedBrightMin(0) = txbRBgtMin
        LedBrightMin(1) = txbYBgtMin1
        LedBrightMax(0) = txbRBgtMax
        LedBrightMax(1) = txbYBgtMax1

        'Jig를 통한 On/off 및 시간 설정
        JIGON_Timeout = CShort(txbJgTimeout.Text)
        JIGON_Delay = CShort(txbJgDelay.Text)
        JIGDT_Timeout = CShort(txbDTTimeout.Text)
        StepDelay = CInt(nudStepDelay.Text)
        HFRunCount = CShort(txbHFReCnt.Text)
        HFDataValid = CShort(txbHFeffect.Text)
        HFReCkCount = CShort(txbHFReCkCnt.Text)
        HFLowShot = CShort(txbHFLowShot.Text)
        ' e.g. "AB/CD" gives {"AB", "CD"}. CheckTDSNHead accepts a barcode containing any of them
        ' anywhere in its text.
        TDSNHeadArray = txbTDSNHead.Text.Split("/"c)
    End Sub
    Private Sub SetInputCnt() '바코드 카운터 설정 함수
        InputCnt = 10
        BarTimer.Enabled = True
    End Sub
    Private Sub chbUseBarcode_CheckedChanged(sender As Object, e As EventArgs) Handles chbUseBarcode.CheckedChanged
        txbBarcode.Focus()
    End Sub
    Private Sub BarTimer_Tick(sender As Object, e As EventArgs) Handles BarTimer.Tick
        ' BarTimer counts 10 ticks from the first character and then checks the whole text once. A
        ' run starts only if the text holds a TDSNHead entry or "[START]".
        If InputCnt = 0 Then
            BarTimer.Enabled = False
            If txbBarcode.Text.Replace(" ", "") <> "" Or chbAutoMeasure.Checked = True Then
                If CheckTDSNHead() = True Or InStr(txbBarcode.Text, "[START]") > 0 Then
                    btnRun_Click(sender, e)
                End If
                txbBarcode.Focus()
            Else
                btnRun.Focus()
            End If
            txbBarcode.Refresh()
            btnRun.Refresh()
        Else
            InputCnt -= 1
        End If
    End Sub
    Private Sub txbBarcode_TextChanged(sender As Object, e As EventArgs) Handles txbBarcode.TextChanged
        ' Only the first character of a scan is handled here. After SetInputCnt, InputCnt is
        ' nonzero, so later characters just accumulate in the box until BarTimer counts down.
        If InputCnt = 0 And chbUseBarcode.Checked = True Then
            If TestStep = TestList.Wait Then
                Dim SNfull As String = txbBarcode.Text
                txbCmdWindow.AppendText(SNfull)
                If Len(SNfull) > 1 Then
                    ' Keeps only the newest character, e.g. leftover "AB12345" followed by a new
                    ' "X" becomes "X", so each scan starts from an empty box.
                    SNfull = Mid(SNfull, Len(SNfull), 1)
                    ' Clear and AppendText raise this handler again. The nested call from Clear
                    ' sees empty text and sets InputCnt to 10, so the re-added character is
                    ' ignored instead of restarting the scan.
                    txbBarcode.Clear()
                    txbBarcode.AppendText(SNfull)
                End If
                SetInputCnt()
            End If
        End If
    End Sub
    Private Sub txbBarcode_Click(sender As Object, e As EventArgs) Handles txbBarcode.Click
        txbBarcode.BackColor = Color.White
        If chbUseBarcode.Checked = False Then
            txbBarcode.Clear()
        End If
    End Sub
    Private Function CheckTDSNHead() As Boolean
        For Each header As String In TDSNHeadArray
            If InStr(txbBarcode.Text, header) > 0 Then
                Return True
            End If
        Next
        Return False
    End Function
    Private Sub Main_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PositionSetting()

        ' txbWindow must be set before any logging, including TestDBCon below.
        txbWindow = txbCmdWindow
        txbWindow.AppendText("Config Data Loading...." & vbCrLf)

        WebCamNum = -1

        ConnectName(ConnectList.USB) = "USB"
        ConnectName(ConnectList.GPIB) = "GPIB"

        TestDBCon()
        ComboBoxSetting()
        ConfigIniLoad()
        loadLocalFile()
        txbWindow.AppendText("Config Data Loading Success" & vbCrLf)
        txbWindow.AppendText("Data Setting Loading...." & vbCrLf)
        ' Runs after the config loads, since it reads limits and timings from the form's text
        ' boxes.
        Data_Setting()
        txbWindow.AppendText("Data Setting Loading Success" & vbCrLf)
        dgvID.Font = New Font("함초롱바탕", 11.25F, FontStyle.Bold)

        ' Set only after all loading steps above have finished.
        modeSaveSwitch = True

        txbBarcode.Focus()
    End Sub
    Private Sub ComboBoxSetting()
        Dim modelTmpS As String, modelTmpC As String
        Dim mdlDBMax As Short
        Dim mdlDBMin As Integer
        comboBoxModel.Items.Clear()
        comboBoxModel.DisplayMember = "Key"
        comboBoxModel.ValueMember = "Value"

        DBCmd = "SELECT ModelName, ModelCode FROM " & ApplyModelInfoDB & " GROUP BY ModelCode"
        If DBQueryReader(DBCmd) Then
            ' sqlDataQuery holds name and code alternately, so 6 values give 3 models and k runs
            ' from 0 to 2. An empty array gives -1 and adds nothing.
            mdlDBMax = sqlDataQuery.Length / 2 - 1
            mdlDBMin = 0
            For k As Integer = 0 To mdlDBMax
                For cntQ As Integer = 0 To 1
                    If cntQ = 0 Then
                        modelTmpS = sqlDataQuery(mdlDBMin)
                    ElseIf cntQ = 1 Then
                        modelTmpC = sqlDataQuery(mdlDBMin)
                    End If
                    mdlDBMin += 1
                Next
                ' Key is shown and Value holds the code, matching DisplayMember and ValueMember
                ' above.
                comboBoxModel.Items.Add(New DictionaryEntry(modelTmpS, modelTmpC))
            Next
        End If
        ' Sets the displayed text even if no item has that name.
        comboBoxModel.Text = "MAXIMUM"
    End Sub
    ''' <summary>
    ''' Returns True on failure and False once the three counts are shown.
    ''' </summary>
    Private Function todayCountSet() As Boolean
        Dim todayCountSwitch1 As Boolean = False
        ' The date is stored as yyyy-MM-dd text and matched exactly in the WHERE clauses.
        NowDate = Format(Now(), "yyyy-MM-dd")
        '오늘 짜리 데이터가 있는지 체크 혹은 삽입
        If formType = formTypeList.iqcHFRFEP Or formType = formTypeList.iqcRFEP Or formType = formTypeList.iqcHF Then
            DBCmd = "SELECT COUNT(NUMBER) FROM " & iqcCntTableNow & " WHERE IQC_Date = '" & NowDate & "'"
            If Val(DBQueryScalar(DBCmd)) = 0 Then
                DBCmd = "INSERT INTO " & iqcCntTableNow & " (IQC_Date) VALUES ('" & NowDate & "')"
                If DBCommand(DBCmd) = False Then
                    todayCountSet = True
                    Exit Function
                End If
            End If
        Else
            DBCmd = "SELECT COUNT(NUMBER) FROM " & pd1CntTableNow & " WHERE PD1_Date = '" & NowDate & "'"
            If Val(DBQueryScalar(DBCmd)) = 0 Then
                DBCmd = "INSERT INTO " & pd1CntTableNow & " (PD1_Date) VALUES ('" & NowDate & "')"
                If DBCommand(DBCmd) = False Then
                    todayCountSet = True
                    Exit Function
                End If
            End If
        End If

        '모델 별 DB 정보 읽어오기.
        If formType = formTypeList.prdRFEP Then
            DBCmd = "SELECT PD1_AltoCnt,PD1_AltoOkCnt,PD1_AltoNgCnt FROM " & pd1CntTableNow & " WHERE PD1_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.prdHF Then
            DBCmd = "SELECT PD1_MaxHFTotalCnt,PD1_MaxHFOkCnt,PD1_MaxHFNgCnt FROM " & pd1CntTableNow & " WHERE PD1_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.prdRFMCEP Then
            DBCmd = "SELECT PD1_MaxRFTotalCnt,PD1_MaxRFOkCnt,PD1_MaxRFNgCnt FROM " & pd1CntTableNow & " WHERE PD1_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.prdDsHF Then
            DBCmd = "SELECT PD1_DevTotalCnt,PD1_DevOkCnt,PD1_DevNgCnt FROM " & pd1CntTableNow & " WHERE PD1_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.iqcHFRFEP Then
            DBCmd = "SELECT IQC_MAXTotalCnt,IQC_MAXOkCnt,IQC_MAXNgCnt FROM " & iqcCntTableNow & " WHERE IQC_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.iqcRFEP Then
            DBCmd = "SELECT IQC_ALTOTotalCnt,IQC_ALTOOkCnt,IQC_ALTONgCnt FROM " & iqcCntTableNow & " WHERE IQC_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.iqcHF Then
            DBCmd = "SELECT IQC_EFFECTTotalCnt,IQC_EFFECTOkCnt,IQC_EFFECTNgCnt FROM " & iqcCntTableNow & " WHERE IQC_Date = '" & NowDate & "'"
        Else
            todayCountSwitch1 = True
        End If

        ' Only formTypes 1, 2, 3, 5, 6, 7 and 8 have count columns. Any other type, 4 for one,
        ' falls through to True after the day row has been ensured, and the caller then shows
        ' zeros.
        If todayCountSwitch1 = False Then '임시 스위치가 False이면 (무결점 조건)
            If DBQueryReader(DBCmd) Then
                ' Columns come back in select order: total, OK, NG.
                txbDayCount.Text = sqlDataQuery(0)
                txbOkCount.Text = sqlDataQuery(1)
                txbNgCount.Text = sqlDataQuery(2)
                todayCountSet = False
                Exit Function
            Else
                todayCountSet = True
                Exit Function
            End If
        End If
        '모델별 별도의 처리가 필요하다면 위에 case별로 처리할 수 있도록 추가 및 수정.
        todayCountSet = True
        Exit Function
    End Function
    Private Sub PositionSetting()
        MainSetting()
        TopPositonSet()

        BarcPositionSet()

        StatePosition()
        SituationPosition()
    End Sub
    Private Sub TestDBCon()
        DBCmd = "select database()"
        ' The scalar helper's result is compared with the text "False" to detect a failed query.
        If DBQueryScalar(DBCmd) = "False" Then
            txbWindow.AppendText("DataBase Connection Error!!" & vbCrLf)
        Else
            txbWindow.AppendText("DataBase Connection Success!!" & vbCrLf)
        End If
    End Sub
    Private Sub btnReStart_Click(sender As Object, e As EventArgs) Handles btnReStart.Click
        StartSwitch = False
        loadLocalFile()

        Data_Setting()
        changeMode()
        txbBarcode.Focus()
    End Sub
    Private Sub EquipSetting()
        Dim SpecError As Boolean = False
        ' EquipSet and SpecSet return True on failure. Both always run, so each result is logged.
        ' StartSwitch becomes True only if both pass and is never cleared here.
        If EquipSet() Then
            txbWindow.AppendText("Scope Setting Fail!!" & vbCrLf)
            SpecError = True
        Else
            txbWindow.AppendText("Scope Setting Success!!" & vbCrLf)
        End If
        If SpecSet() Then
            txbWindow.AppendText("Spectrum Setting Fail!!" & vbCrLf)
            SpecError = True
        Else
            txbWindow.AppendText("Spectrum Setting Success!!" & vbCrLf)
        End If

        If SpecError = False Then
            StartSwitch = True
        End If

    End Sub
    Private Sub btnSerial_Click(sender As Object, e As EventArgs) Handles btnSerial.Click
        '버튼 클릭시 텍스트가 '스캔'일 경우 ComPort 스캔을 시작
        '스캔 후 텍스트가 '연결'일 경우 : COMPORT가 존재하면 바로 IF로 이동. 존재하지 않으면 메세지 출력
        '스캔 후 텍스트가 '스캔'일 경우 : 아무 기능 실행 없음. <== 반복 실행될 여지가 있으므로 작성
        If btnSerial.Text = "스캔" Then
            If LoadComportName() = True Then
                btnSerial.Text = "연결"
            End If
        Else '스캔 완료 후 클릭한 후 실행
            '스캔 버튼으로 변경 후 바코드를 리더기에 읽혀주지만 calss가 변환되지 않아 M2MQtt.Net에서 문제가 발생. txbBarcode.focus() 추가.
            If cbbSerial.SelectedIndex = -1 Then
                MsgBox("포트를 선택하여 주십시오.", MsgBoxStyle.Exclamation, Program_Name & Program_Version)
            Else
                ' Closed first so OpenSerial does not take its already-open branch and refuse the
                ' new settings.
                If JigSerial.IsOpen Then
                    JigSerial.Close()
                End If
                If cbbJgBaudRate.SelectedIndex = -1 Then
                    ' Falls back to the second baud entry when none is chosen.
                    cbbJgBaudRate.SelectedIndex = 1
                End If
                ParaComport = CStr(cbbSerial.SelectedItem)
                OpenSerial(CInt(cbbJgBaudRate.SelectedItem))
                btnSerial.Text = "스캔"
                txbBarcode.Focus()
            End If
        End If
    End Sub
    Private Function LoadComportName() As Boolean
        Try
            Dim ComportName As String()
            Dim CoutComport As Integer
            cbbSerial.Items.Clear()
            ComportName = IO.Ports.SerialPort.GetPortNames()

            For CoutComport = 0 To ComportName.Length - 1
                cbbSerial.Items.Add(ComportName(CoutComport))
            Next

            cbbSerial.Text = "Select!"
            ' Returns True even when no port exists; the list is then empty.
            Return True
        Catch ex As Exception
            MsgBox("COM 포트 에러" & vbCrLf, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, "DUALSONIC Cartridge Film Pressing")
            Return False
        End Try
    End Function
    Private Sub OpenSerial(baudNum As Integer)
        Try
            If JigSerial.IsOpen = False Then
                With JigSerial
                    .PortName = ParaComport '포트이름
                    .BaudRate = baudNum ' 속도(9600, 14400 등등)
                    .DataBits = 8 ' 데이터비트 8bit
                    .Parity = Ports.Parity.None ' 패리티비트
                    .StopBits = Ports.StopBits.One ' 정지 비트
                    .Handshake = Ports.Handshake.None ' 흐름제어
                    ' In SerialPort, a ReadTimeout of 0 makes a read with no data waiting fail at
                    ' once rather than block. WriteTimeout is 1 ms.
                    .ReadTimeout = 0 '읽기 타임아웃
                    .WriteTimeout = 1 '쓰기 타임아웃
                End With

                JigSerial.Open() ' 시리얼 포트를 연다

                txbWindow.AppendText("JIG Serial Port Open!!" & vbCrLf)
            Else
                MsgBox("열려있는 시리얼 포트가 존재합니다! 시리얼 포트를 끊고 다시 설정하여 주십시오." & vbCrLf,
                      MsgBoxStyle.Critical, "DUALSONIC Cartridge Film Pressing")
            End If
        Catch ex As Exception
            MsgBox("COM 포트 에러" & vbCrLf, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical, "DUALSONIC Cartridge Film Pressing")
        End Try
    End Sub

    Private Function SpecConnectSelect(SpecID As String) As Short
        Dim Temp As String
        Dim cnt As Integer
        If InStr(1, SpecID, "0:") = 0 Then
            Return -1
        End If
        ' Takes the text before the first "0:", e.g. "GPIB0::..." gives "GPIB" and returns 1. An
        ' empty ID, one without "0:" or an unmatched prefix returns -1. Relies on ConnectName
        ' being filled in Main_Form_Load.
        Temp = Mid(SpecID, 1, InStr(1, SpecID, "0:") - 1)
        cnt = 0
        Do
            If Temp = ConnectName(cnt) Then
                Return CShort(cnt)
            End If
            cnt += 1
        Loop While cnt < ConnectList.MAXConnect
        Return -1
    End Function

End Class
