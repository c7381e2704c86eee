' Handles the form's operating modes, fixed screen layout and per-test CSV logging. Picking a
' model in comboBoxModel loads that model's feature flags from the database and fills
' comboBoxVerificationStep with only the test steps those flags allow. Picking a step sets
' formType and shows the matching group box, then changeMode configures the instruments, and
' typeDataSetting and modeConfigSave run in that order. formType is shared state: Save_Csv later
' reads it to choose the log file name and its header. The two camera buttons store the chosen
' device index in WebCamNum or OLEDCamNum.
Imports System.Data.Odbc
Imports M2Mqtt
Imports M2Mqtt.Messages
Imports System.Windows
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.IO
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports MySql.Data.MySqlClient

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one already-formatted row to a daily CSV file chosen by formType. The result is
    ''' inverted: False means the row was written and True means an error was caught. Either way the
    ''' running state is updated as Success (green) or Fail (red).
    ''' </summary>
    Private Function Save_Csv(ByVal SaveData As String) As Boolean
        ' Any runtime error below, including directory creation or file access, jumps to EH, so
        ' the function never throws to its caller.
        On Error GoTo EH
        ' The step is set before any work so a failure is reported against the CSV step.
        TestStep = TestList.CSV

        Dim CsvHeader As String
        Dim CsvLogFilePath As String
        Dim CSVPath As String
        Dim FileWriter As StreamWriter

        ' Logs go under a LogData folder beside the executable, and that folder is created on
        ' first use.
        CSVPath = AppDomain.CurrentDomain.BaseDirectory & "\LogData"

        If Dir(CSVPath, vbDirectory) = "" Then
            MkDir(CSVPath)
        End If

        Select Case formType
            Case formTypeList.full
                CsvHeader =
                    "TestDate,TestTime,PV_SN,FW_VER,Battery_Level,Div_Temp,Cart_Temp," &
                    "HIFU_6850,HIFU_Diff1,HIFU_7000,HIFU_Diff2,HIFU_7150," &
                    "RF_1VRMS,RF_1Freq,RF_2VRMS,RF_2Freq,RF_3VRMS,RF_3Freq," &
                    "MC_PlusWave,MC_PlusVpp,MC_MinusWave,MC_MinusVpp," &
                    "EP_1Vpp,EP_1Freq,EP_1PWidth,EP_1NWidth," &
                    "EP_2Vpp,EP_2Freq,EP_2PWidth,EP_2NWidth," &
                    "EP_3Vpp,EP_3Freq,EP_3PWidth,EP_3NWidth,Test_Result"
                ' The file name is built from year, month and day, none zero-padded, then a suffix
                ' for the form type. A new file, with a new header, therefore starts each calendar
                ' day for each type.
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_ALL.csv"

            Case formTypeList.prdHF
                CsvHeader = "PV_SN,TestDate,TestTime,FW_Ver,BatteryLv,DivTemp,CtTemp," &
                        "HF_R1Value,HF_R2Value,HF_R3Value,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_HF.csv"

            Case formTypeList.prdRFMCEP
                CsvHeader = "PV_SN,TestDate,TestTime,FW_Ver," &
                        "RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq," &
                        "MC_R1Wave,MC_R1Vpp,MC_R1Freq,MC_R2Wave,MC_R2Vpp,MC_R2Freq," &
                        "EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth," &
                        "EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth," &
                        "EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_RF.csv"

            Case formTypeList.iqcRFEP
                CsvHeader = "TestDate,TestTime,FW_Ver,Div_Temp," &
                        "RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq," &
                        "EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth," &
                        "EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth," &
                        "EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_ALTOIQC.csv"

            Case formTypeList.prdRFEP
                CsvHeader = "PV_SN,TestDate,TestTime,FW_Ver,Div_Temp,Cart_Temp,Battery_Level," &
                        "RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq," &
                        "EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth," &
                        "EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth," &
                        "EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_ALTOPD.csv"

            Case formTypeList.iqcHFRFEP
                CsvHeader = "TestDate,TestTime,FW_Ver,Div_Temp," &
                        "HF_R1Value,HF_R2Value,HF_R3Value," &
                        "RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq," &
                        "EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth," &
                        "EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth," &
                        "EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_IQC.csv"

            Case formTypeList.iqcHF
                CsvHeader = "TestDate,TestTime,FW_Ver,Div_Temp," &
                        "HF_R1Value,HF_R2Value,HF_R3Value,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_IQC_HF.csv"

            Case formTypeList.company
                CsvHeader = "TestDate,TestTime,FW_Ver,Div_Temp," &
                        "HF_R1Value,HF_R2Value,HF_R3Value," &
                        "RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq," &
                        "EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth," &
                        "EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth," &
                        "EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_COMPANY.csv"

            ' Both DS HF types write to the same _DS_HF file with the same columns.
            Case formTypeList.iqcDsHF, formTypeList.prdDsHF 'D
                CsvHeader =
                    "TestDate,TestTime,FW_Ver,BatteryLv,DivTemp,CtTemp," &
                    "HF_R1Value,HF_R2Value,HF_R3Value,Test_Result"
                CsvLogFilePath = CSVPath & "\" & Year(Now()) & "_" & Month(Now()) & "_" & DateAndTime.Day(Now()) & "_DS_HF.csv"

            Case Else
                CsvLogFilePath = "Null"
                CsvHeader = "Null"
        End Select

        ' The header is written only when the day's file is first created, so every later row
        ' follows whatever type opened that file. Types that share a file (4 and 8) share its
        ' header.
        If File.Exists(CsvLogFilePath) Then
            ' The second argument True opens the file in append mode, so earlier rows of the day
            ' are kept.
            FileWriter = New StreamWriter(CsvLogFilePath, True)
            FileWriter.WriteLine(SaveData)
        Else
            ' Append mode on a missing file creates it, so this branch differs from the one above
            ' only by writing the header first.
            FileWriter = New StreamWriter(CsvLogFilePath, True)
            FileWriter.WriteLine(CsvHeader)
            FileWriter.WriteLine(SaveData)
        End If
        ' The writer is closed here on the success path, which flushes the rows to disk before the
        ' success state is shown.
        FileWriter.Close()

        TestRunningState(testRunningList.Success, Color.Green)
        Return False

EH:
        ' Err.Description is appended straight after the fixed text, with no separator between
        ' them.
        MsgBox("Logdata save fail!" & Err.Description)
        TestRunningState(testRunningList.Fail, Color.Red)
        Return True
    End Function

    ''' <summary>
    ''' Fills one camera combo box with the names of all DirectShow video input devices. Passing
    ''' True fills cbbWebCam and False fills cbbOLEDCam. Each item's index equals its device's
    ''' position in the collection at scan time, and that index is what the connect buttons store.
    ''' </summary>
    Private Sub WebCamList(ByVal CamType As Boolean)
        Dim CamInfo As New FilterInfoCollection(FilterCategory.VideoInputDevice)

        Dim CameraNumber As Integer
        Dim CameraCB As ComboBox

        If CamType = True Then
            CameraCB = cbbWebCam
        Else
            CameraCB = cbbOLEDCam
        End If

        ' Clearing first means a rescan never keeps stale or duplicate names.
        CameraCB.Items.Clear()

        If CamInfo.Count <> 0 Then
            For CameraNumber = 0 To CamInfo.Count - 1
                CameraCB.Items.Add(CamInfo.Item(CameraNumber).Name)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Works as a two-state toggle keyed on the button text. In the scan state it lists the cameras
    ''' and switches the text to connect. In the connect state it validates the choice and returns
    ''' the text to scan.
    ''' </summary>
    Private Sub btnWebCam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWebCam.Click
        If btnWebCam.Text = "스캔" Then
            WebCamList(True)
            btnWebCam.Text = "연결"
        Else
            ' With nothing selected the button resets to scan, so the user must list the cameras
            ' again.
            If cbbWebCam.SelectedIndex = -1 Then
                btnWebCam.Text = "스캔"
                MsgBox("웹캠을 선택하여 주십시오.", vbExclamation)
            Else
                ' The two selections are compared by device name, so two different cameras that
                ' report the same name are also refused. On refusal the button stays in the
                ' connect state for another try.
                If cbbWebCam.SelectedItem = cbbOLEDCam.SelectedItem Then
                    MsgBox("OLED 측정 카메라와 같습니다. 다른 카메라를 선택하여 주십시오.", vbCritical)
                Else
                    ' Only the combo index is kept. It stays meaningful only while the device
                    ' order matches the order seen at the last scan.
                    WebCamNum = cbbWebCam.SelectedIndex
                    btnWebCam.Text = "스캔"
                    MsgBox("연결 완료", vbInformation)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors btnWebCam_Click for the OLED camera combo, including the same-camera check against
    ''' cbbWebCam, and stores the index in OLEDCamNum.
    ''' </summary>
    Private Sub btnOLEDCam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOLEDCam.Click
        If btnOLEDCam.Text = "스캔" Then
            WebCamList(False)
            btnOLEDCam.Text = "연결"
        Else
            If cbbOLEDCam.SelectedIndex = -1 Then
                btnOLEDCam.Text = "스캔"
                MsgBox("웹캠을 선택하여 주십시오.", vbExclamation)
            Else
                If cbbWebCam.SelectedItem = cbbOLEDCam.SelectedItem Then
                    MsgBox("LED 측정 카메라와 같습니다. 다른 카메라를 선택하여 주십시오.", vbCritical)
                Else
                    OLEDCamNum = cbbOLEDCam.SelectedIndex
                    btnOLEDCam.Text = "스캔"
                    MsgBox("연결 완료", vbInformation)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Title is the program name and version joined with no separator. The form is sized for a
    ''' 1920x1080 screen and then maximized.
    ''' </summary>
    Private Sub MainSetting()
        Me.Text = Program_Name & Program_Version
        Me.Size = New Size(1920, 1080)
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Lays out the top strip in fixed pixels: config box, mode box, then three 170-wide buttons 5
    ''' pixels apart ending at x=1915 on a 1920-wide panel.
    ''' </summary>
    Private Sub TopPositonSet()
        pnMain.Location = New Point(0, 0)
        pnMain.Size = New Size(1920, 1080)

        gpbConfig.Location = New Point(5, 5)
        gpbConfig.Size = New Size(285, 85)

        gbOldMode.Location = New Point(295, 5)
        gbOldMode.Size = New Size(1090, 85)

        btnReStart.Location = New Point(1395, 5)
        btnReStart.Size = New Size(170, 85)

        btnSetup.Location = New Point(1570, 5)
        btnSetup.Size = New Size(170, 85)

        btnEnd.Location = New Point(1745, 5)
        btnEnd.Size = New Size(170, 85)
    End Sub

    ''' <summary>
    ''' Places the barcode field and the info panels in three columns at x=1110, 1370 and 1630, with
    ''' rows 40 pixels apart.
    ''' </summary>
    Private Sub BarcPositionSet()
        txbBarcode.Location = New Point(277, 25)
        txbBarcode.Size = New Size(810, 102)

        lbBarcode.Location = New Point(18, 28)

        pnTDSN.Location = New Point(1110, 15)
        pnDate.Location = New Point(1110, 55)
        pnFreq.Location = New Point(1110, 95)

        pnGrade.Location = New Point(1370, 15)
        pnVer.Location = New Point(1370, 55)
        pnVolt.Location = New Point(1370, 95)

        pnDevTmp.Location = New Point(1630, 15)
        pnCartTmp.Location = New Point(1630, 55)
    End Sub

    ''' <summary>
    ''' Configures the instruments for the current formType and then reopens the barcode field for
    ''' input. btnEnd is disabled for the whole setup so the program cannot be closed
    ''' mid-configuration.
    ''' </summary>
    Private Sub changeMode()
        Dim failSwitch As Boolean = False
        btnEnd.Enabled = False

        Select Case formType
            Case formTypeList.full, formTypeList.iqcHFRFEP
                EquipSetting()
            ' HF modes set up the spectrum instrument. SpecSet returning True means failure, and
            ' StartSwitch is set only on success; on failure it keeps whatever value it had.
            Case formTypeList.iqcHF, formTypeList.iqcDsHF, formTypeList.prdHF, formTypeList.prdDsHF
                If SpecSet() Then
                    txbWindow.AppendText("Spectrum Setting Fail!!" & vbNewLine)
                    failSwitch = True
                Else
                    txbWindow.AppendText("Spectrum Setting Success!!" & vbNewLine)
                End If

                If failSwitch = False Then
                    StartSwitch = True
                End If

            ' RF/EP modes set up the scope the same way through EquipSet, where True again means
            ' failure.
            Case formTypeList.iqcRFEP, formTypeList.prdRFMCEP, formTypeList.prdRFEP, formTypeList.company
                If EquipSet() Then
                    txbWindow.AppendText("Scope Setting Fail!!" & vbNewLine)
                    failSwitch = True

                Else
                    txbWindow.AppendText("Scope Setting Success!!" & vbNewLine)
                End If

                If failSwitch = False Then
                    StartSwitch = True
                End If

            ' Types with no other case use the same EquipSetting path as full mode.
            Case Else
                EquipSetting()
        End Select

        btnEnd.Enabled = True
        ' StartClear runs after every mode change whether setup succeeded or failed.
        StartClear()

        ' Unlocking the barcode box and focusing it makes it ready for the next scanned serial.
        txbBarcode.ReadOnly = False
        txbBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Every listed result and count box sends focus back to the barcode box. A click on a display
    ''' field therefore never takes scanner input away from it.
    ''' </summary>
    Private Sub txbRFresult_gotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbBat.GotFocus, txbTemp.GotFocus, txbHFtest3.GotFocus, txbHFtest2.GotFocus, txbHFtest1.GotFocus, txbHFresult.GotFocus, txbTDreg.GotFocus, txbDBreg.GotFocus, txbRFresult.GotFocus, txbRFtest3.GotFocus, txbRFtest2.GotFocus, txbRFtest1.GotFocus, txbMCresult.GotFocus, txbEPtest3.GotFocus, txbEPtest2.GotFocus, txbEPtest1.GotFocus, txbEPresult.GotFocus, txbNgCount.GotFocus, txbOkCount.GotFocus, txbDayCount.GotFocus
        txbBarcode.Focus()
    End Sub

    ''' <summary>
    ''' The admin checkbox only shows or hides Button1.
    ''' </summary>
    Private Sub chkAdmin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAdmin.CheckedChanged
        If chkAdmin.Checked = True Then
            Button1.Visible = True
        Else
            Button1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Places the step panels in two columns, x=13 and x=548, with rows 145 pixels apart starting
    ''' at y=20. Steps 8 to 10 fill the top of the second column and steps 6 and 7 sit below them.
    ''' </summary>
    Private Sub StatePosition()
        Dim StateBoxPanel(9) As Panel

        gbStep.Location = New Point(5, 240)

        pnStep1.Location = New Point(13, 20)
        pnStep2.Location = New Point(13, 165)
        pnStep3.Location = New Point(13, 310)
        pnStep4.Location = New Point(13, 455)
        pnStep5.Location = New Point(13, 600)

        pnStep8.Location = New Point(548, 20)
        pnStep9.Location = New Point(548, 165)
        pnStep10.Location = New Point(548, 310)

        ' Steps 6 and 7 are placed but disabled, so they show without taking input.
        pnStep6.Location = New Point(548, 455)
        pnStep6.Enabled = False

        pnStep7.Location = New Point(548, 600)
        pnStep7.Enabled = False
    End Sub

    ''' <summary>
    ''' Puts the command log and the Run button in the right-hand column, one above the other, each
    ''' 810 wide.
    ''' </summary>
    Private Sub SituationPosition()
        txbCmdWindow.Location = New Point(1100, 245)
        txbCmdWindow.Size = New Size(810, 440)

        btnRun.Location = New Point(1100, 850)
        btnRun.Size = New Size(810, 135)
    End Sub

    ''' <summary>
    ''' The selected item's Value is the model code and its Key is the model name. All feature flags
    ''' and checkboxes are cleared before the lookup, so a missing row leaves every feature off.
    ''' </summary>
    Private Sub comboBoxModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxModel.SelectedIndexChanged
        If Not comboBoxModel.SelectedIndex = -1 Then
            ModelCode = comboBoxModel.SelectedItem.Value.ToString()
            ModelName = comboBoxModel.SelectedItem.Key.ToString()

            TDUseYn = False
            HifuUseYn = False
            RfUseYn = False
            EpUseYn = False
            McUseYn = False

            checkBoxHfUse.Checked = False
            checkBoxRfUse.Checked = False
            checkBoxEpUse.Checked = False
            checkBoxMcUse.Checked = False

            ' ModelCode is escaped because it is concatenated into the SQL text.
            ' sqlDataQuery(0) to sqlDataQuery(6) below depend on this column order.
            DBCmd = "SELECT DeviceTypeCode, CartTypeName, TDUseYn, HifuUseYn, RfUseYn, EpUseYn, McUseYn FROM " & ApplyModelInfoDB & " WHERE ModelCode = '" & MySqlHelper.EscapeString(ModelCode) & "' LIMIT 1"
            ' Fields are read only when DBQueryReader returns True. Otherwise DeviceTypeCode and
            ' CartTypeName keep their values from the previous model.
            If DBQueryReader(DBCmd) Then
                DeviceTypeCode = sqlDataQuery(0)
                CartTypeName = sqlDataQuery(1)
                ' Only the exact text "Y" enables a feature. TDUseYn has no checkbox, so it
                ' changes state without changing the UI.
                If sqlDataQuery(2) = "Y" Then
                    TDUseYn = True
                End If
                If sqlDataQuery(3) = "Y" Then
                    HifuUseYn = True
                    checkBoxHfUse.Checked = True
                End If
                If sqlDataQuery(4) = "Y" Then
                    RfUseYn = True
                    checkBoxRfUse.Checked = True
                End If
                If sqlDataQuery(5) = "Y" Then
                    EpUseYn = True
                    checkBoxEpUse.Checked = True
                End If
                If sqlDataQuery(6) = "Y" Then
                    McUseYn = True
                    checkBoxMcUse.Checked = True
                End If
            End If

            comboBoxVerificationStep.DisplayMember = "Key"
            comboBoxVerificationStep.ValueMember = "Value"
            ' Clearing the items resets the selected index to -1. The step handler ignores that
            ' index, so no mode change runs until an item is selected again.
            comboBoxVerificationStep.Items.Clear()

            ' For example, a type A model with HF, RF and EP on and MC off gets iqcHFRFEP, prdHF,
            ' prdRFEP and then company. The first of these, iqcHFRFEP, is selected below.
            If DeviceTypeCode = "A" Then
                If HifuUseYn And RfUseYn And EpUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("수입검사(HF/RF/EP)", "iqcHFRFEP"))
                End If
                If HifuUseYn And Not RfUseYn And Not EpUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("수입검사(HF)", "iqcHF"))
                End If
                If Not HifuUseYn And RfUseYn And EpUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("수입검사(RF/EP)", "iqcRFEP"))
                End If
                If HifuUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("생산1(HF측정/정보입력)", "prdHF"))
                End If
                If RfUseYn And EpUseYn And McUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("생산2(RF/MC/EP)", "prdRFMCEP"))
                End If
                If RfUseYn And EpUseYn And Not McUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("생산3(RF/EP)", "prdRFEP"))
                End If
            ElseIf DeviceTypeCode = "D" Then
                If HifuUseYn And Not RfUseYn And Not EpUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("수입검사(DS_HF)", "iqcDsHF"))
                End If
                If HifuUseYn Then
                    comboBoxVerificationStep.Items.Add(New DictionaryEntry("생산5(HF)", "prdDsHF"))
                End If
            End If

            ' The company step depends only on RF and EP, whatever the device type.
            If RfUseYn And EpUseYn Then
                comboBoxVerificationStep.Items.Add(New DictionaryEntry("업체전용(RF/EP)", "company"))
            End If

            ' Selecting index 0 raises SelectedIndexChanged, so choosing a model goes straight on
            ' to configure its first step. When the list is empty, formType and the instruments
            ' stay as they were.
            If comboBoxVerificationStep.Items.Count > 0 Then
                comboBoxVerificationStep.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps the chosen step code to formType and shows its one input group. gbStep is hidden here
    ''' and is not shown again by any case.
    ''' </summary>
    Private Sub comboBoxVerificationStep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxVerificationStep.SelectedIndexChanged
        If Not comboBoxVerificationStep.SelectedIndex = -1 Then
            VerificationStep = comboBoxVerificationStep.SelectedItem.Value.ToString()

            gbIQC.Visible = False
            gbAltoIQC.Visible = False
            gbDSForm.Visible = False
            gbHFTest.Visible = False
            gbRFMCEP.Visible = False
            gbStep.Visible = False

            Select Case VerificationStep
                Case "iqcHFRFEP"
                    gbIQC.Visible = True

                    ' The IQC group is shared by iqcHFRFEP and iqcHF, so its RF and EP panels are
                    ' toggled explicitly. Otherwise a previous iqcHFRFEP run would leave them
                    ' showing for HF-only.
                    pnIQCRF.Visible = True
                    pnIQCRun2.Visible = True

                    pnIQCEP.Visible = True
                    pnIQCRun3.Visible = True

                    formType = formTypeList.iqcHFRFEP
                Case "iqcHF"
                    gbIQC.Visible = True

                    pnIQCRF.Visible = False
                    pnIQCRun2.Visible = False

                    pnIQCEP.Visible = False
                    pnIQCRun3.Visible = False

                    formType = formTypeList.iqcHF
                Case "iqcRFEP"
                    gbAltoIQC.Visible = True
                    formType = formTypeList.iqcRFEP

                Case "iqcDsHF"
                    gbDSForm.Visible = True
                    formType = formTypeList.iqcDsHF

                Case "prdHF"
                    gbHFTest.Visible = True
                    formType = formTypeList.prdHF

                Case "prdRFMCEP"
                    gbRFMCEP.Visible = True
                    formType = formTypeList.prdRFMCEP

                Case "prdRFEP"
                    ' prdRFEP and company reuse the iqcRFEP group, and only formType tells them
                    ' apart.
                    gbAltoIQC.Visible = True
                    formType = formTypeList.prdRFEP

                Case "prdDsHF"
                    gbDSForm.Visible = True
                    formType = formTypeList.prdDsHF

                Case "company"
                    gbAltoIQC.Visible = True
                    formType = formTypeList.company
            End Select

            ' The order is fixed: instruments are set for the new formType, then the type's data
            ' is prepared, then the mode is saved.
            changeMode()
            typeDataSetting()
            modeConfigSave()
        End If
    End Sub

    ''' <summary>
    ''' Both radio buttons raise CheckedChanged when the choice changes. Each handler acts only when
    ''' its own button becomes checked, so one panel is always shown and the other hidden.
    ''' </summary>
    Private Sub rdbStdMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbStdMax.CheckedChanged
        If rdbStdMax.Checked = True Then
            pnStandard_Max.Visible = True
            pnStandard_Al.Visible = False
        End If
    End Sub

    Private Sub rdbStdAl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbStdAl.CheckedChanged
        If rdbStdAl.Checked = True Then
            pnStandard_Max.Visible = False
            pnStandard_Al.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Frees the designer-created components before the base form releases its own resources. The
    ''' Finally block makes the base Dispose run even if the components throw.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
