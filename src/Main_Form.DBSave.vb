Imports System.IO.Ports
Imports MySql.Data.MySqlClient
Imports uPLibrary.Networking.M2Mqtt
Imports AForge.Video.DirectShow
Imports AForge.Video
Imports AForge
Imports System.Drawing.Imaging
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' pnMain and pnOption are swapped by the setup and option-exit buttons. Each is moved to (6,
    ''' 1) before it is shown, so both occupy the same place.
    ''' </summary>
    Friend WithEvents pnOption As Panel
    Friend WithEvents pnMain As Panel

#Region "Variable"

    ''' <summary>
    ''' Together with CartTypeName, written into the Ct_ and P1_ columns of the TD table by dbHFSave
    ''' and DBSave.
    ''' </summary>
    Private ModelName As String
    Private CartTypeName As String
#End Region
#Region "Test setup to save db"
    ''' <summary>
    ''' Upserts RF, MC and EP values into rfTableNow by PV_SN and sets processNum. It then writes
    ''' processNum into TestStep of the TD table, making up to nudSaveCk write/read-back attempts.
    ''' Returns True only when a read-back matches. Every other path shows Fail, sets TestError
    ''' False and returns False.
    ''' </summary>
    Private Function dbRFSave() As Boolean
        MeasureTimeFunc(True)

        MainTextChange("DB입력중..")
        TestStep = TestList.DBWrite
        TestRunningState(testRunningList.Running, Color.Yellow)
        Dim chker As Boolean = False
        ''''''''''''''''''''''''''''''''
        ''RF DB 처리
        ''R-F Table Save Num:27, num 0
        DBCmd = "SELECT EXISTS(SELECT 1 FROM " & rfTableNow & " WHERE PV_SN='" & TestData.Test_Serial & "') AS A;"

        'EXISTS로 해당 바코드의 열이 있는지를 알아내고 DBQueryScalar로 읽어내면 된다. 
        Dim isExist As Boolean = DBQueryScalar(DBCmd)
        ' An existing row is overwritten with this run's values; otherwise a new row is inserted.
        ' The same choice selects Re or New for processNum.
        If isExist = True Then
            DBCmd = "UPDATE " & rfTableNow & " SET TestDate='" & NowDate & "',TestTime='" & NowTime &
                    "',RF_R1Vrms='" & TestData.Test_RFVRMS(0) & "',RF_R1Freq='" & TestData.Test_RFFreq(0) &
                    "',RF_R2Vrms='" & TestData.Test_RFVRMS(1) & "',RF_R2Freq='" & TestData.Test_RFFreq(1) &
                    "',RF_R3Vrms='" & TestData.Test_RFVRMS(2) & "',RF_R3Freq='" & TestData.Test_RFFreq(2) &
                    "',MC_R1Wave='" & TestData.Test_MCWidth(0) & "',MC_R1Vpp='" & TestData.Test_MCVpp(0) &
                    "',MC_R1Freq='" & TestData.Test_MCFreq(0) & "',MC_R2Wave='" & TestData.Test_MCWidth(1) &
                    "',MC_R2Vpp='" & TestData.Test_MCVpp(1) & "',MC_R2Freq='" & TestData.Test_MCFreq(1) &
                    "',EP_R1Vpp='" & TestData.Test_EPVpp(0) & "',EP_R1Freq='" & TestData.Test_EPFreq(0) &
                    "',EP_R1PWidth='" & TestData.Test_EPPWidth(0) & "',EP_R1NWidth='" & TestData.Test_EPNWidth(0) &
                    "',EP_R2Vpp='" & TestData.Test_EPVpp(1) & "',EP_R2Freq='" & TestData.Test_EPFreq(1) &
                    "',EP_R2PWidth='" & TestData.Test_EPPWidth(1) & "',EP_R2NWidth='" & TestData.Test_EPNWidth(1) &
                    "',EP_R3Vpp='" & TestData.Test_EPVpp(2) & "',EP_R3Freq='" & TestData.Test_EPFreq(2) &
                    "',EP_R3PWidth='" & TestData.Test_EPPWidth(2) & "',EP_R3NWidth='" & TestData.Test_EPNWidth(2) & "' WHERE PV_SN = '" & TestData.Test_Serial & "'"
            If TestError = False Then
                processNum = TestStepList.RF_ReFail
            Else
                processNum = TestStepList.RF_ReSuc
            End If
        Else
            DBCmd = "INSERT INTO " & rfTableNow & "(PV_SN,TestDate,TestTime,RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq,MC_R1Wave,MC_R1Vpp,MC_R1Freq,MC_R2Wave,MC_R2Vpp,MC_R2Freq,EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth,EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth,EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth) VALUE ('" & TestData.Test_Serial & "','" & NowDate & "','" & NowTime &
                    "','" & TestData.Test_RFVRMS(0) & "','" & TestData.Test_RFFreq(0) &
                    "','" & TestData.Test_RFVRMS(1) & "','" & TestData.Test_RFFreq(1) &
                    "','" & TestData.Test_RFVRMS(2) & "','" & TestData.Test_RFFreq(2) &
                    "','" & TestData.Test_MCWidth(0) & "','" & TestData.Test_MCVpp(0) &
                    "','" & TestData.Test_MCFreq(0) & "','" & TestData.Test_MCWidth(1) &
                    "','" & TestData.Test_MCVpp(1) & "','" & TestData.Test_MCFreq(1) &
                    "','" & TestData.Test_EPVpp(0) & "','" & TestData.Test_EPFreq(0) &
                    "','" & TestData.Test_EPPWidth(0) & "','" & TestData.Test_EPNWidth(0) &
                    "','" & TestData.Test_EPVpp(1) & "','" & TestData.Test_EPFreq(1) &
                    "','" & TestData.Test_EPPWidth(1) & "','" & TestData.Test_EPNWidth(1) &
                    "','" & TestData.Test_EPVpp(2) & "','" & TestData.Test_EPFreq(2) &
                    "','" & TestData.Test_EPPWidth(2) & "','" & TestData.Test_EPNWidth(2) & "')"
            If TestError = False Then
                processNum = TestStepList.RF_NewFail
            Else
                processNum = TestStepList.RF_NewSuc
            End If
        End If
        '스텝 먼저 입력 후 완료.
        If DBCommand(DBCmd) = True Then
            ' Exits early on a failed write, with chker still False, or on the first read-back
            ' that equals processNum.
            For i As Decimal = 1 To nudSaveCk.Value
                chker = False
                DBCmd = "UPDATE " & TDTableNow & " SET TestStep='" & processNum & "' WHERE PV_SN = '" & TestData.Test_Serial & "'"
                If DBCommand(DBCmd) = False Then
                    Exit For
                End If
                DBCmd = "SELECT TestStep FROM " & TDTableNow & " WHERE PV_SN = '" & TestData.Test_Serial & "'"
                Dim nowStep As Short = Val(DBQueryScalar(DBCmd))
                If nowStep = processNum Then
                    chker = True
                    Exit For
                End If
            Next
            ' Success needs both the rfTableNow write and a confirmed TestStep.
            If chker = True Then
                txbWindow.AppendText("DataBase Save Full Time : " & MeasureTimeFunc(False) & vbCrLf)
                TestRunningState(testRunningList.Success, Color.Green)
                Return True
            End If
        End If

        ' Reached when the first write fails, when a TestStep write fails, or when no attempt
        ' reads back the expected step.
        txbWindow.AppendText("DataBase Save FAIL" & vbCrLf)
        MeasureTimeFunc(False)
        TestRunningState(testRunningList.Fail, Color.Red)
        TestError = False
        Return False
    End Function
    ''' <summary>
    ''' Same pattern as dbRFSave for the HF row in hfTableNow: firmware, battery, two temperatures
    ''' and three HF values. The TD table update also stamps model, cart type, frequency and P1
    ''' date/time, and it runs only for prdHF and prdRFMCEP. Other form types succeed as soon as the
    ''' HF row is written.
    ''' </summary>
    Private Function dbHFSave() As Boolean
        MeasureTimeFunc(True)

        MainTextChange("DB입력중..")
        TestStep = TestList.DBWrite
        TestRunningState(testRunningList.Running, Color.Yellow)
        Dim chker As Boolean = False
        processNum = 0
        ''''''''''''''''''''''''''''''''
        ''HF 처리 
        DBCmd = "SELECT EXISTS(SELECT 1 FROM " & hfTableNow & " WHERE PV_SN='" & TestData.Test_Serial & "') AS A;"
        Dim isExist As Boolean = DBQueryScalar(DBCmd)
        If isExist = True Then
            '기존의 시리얼 번호가 존재할경우 update 진행
            '바코드 데이터 포함
            DBCmd = "UPDATE " & hfTableNow & " SET " &
                        "TestDate = '" & NowDate & "', " &
                        "TestTime = '" & NowTime & "', " &
                        "FW_Ver = '" & TestData.Test_Firmware & "', " &
                        "BatteryLv = '" & TestData.Test_Battery & "', " &
                        "DivTemp = '" & TestData.Test_Temperature(TempData.DivTemp) & "', " &
                        "CtTemp = '" & TestData.Test_Temperature(TempData.CartTemp) & "', " &
                        "HF_R1Value = '" & TestData.Test_HFData(0) & "', " &
                        "HF_R2Value = '" & TestData.Test_HFData(1) & "', " &
                        "HF_R3Value = '" & TestData.Test_HFData(2) & "'" &
                        " WHERE PV_SN = '" & TestData.Test_Serial & "'"
            ' TestError False picks the HF fail step for a re-test, and the insert branch below
            ' does the same for a new unit.
            If TestError = False Then
                '실패 시
                processNum = TestStepList.HF_ReFail
            Else
                '성공 시
                processNum = TestStepList.HF_ReSuc
            End If
        Else
            '없을 경우
            DBCmd = "INSERT INTO " & hfTableNow & "(PV_SN,TestDate,TestTime,FW_Ver,BatteryLv,DivTemp,CtTemp,HF_R1Value,HF_R2Value,HF_R3Value) VALUE(" &
                        "'" & TestData.Test_Serial & "','" &
                        NowDate & "','" &
                        NowTime & "','" &
                        TestData.Test_Firmware & "','" &
                        TestData.Test_Battery & "','" &
                        TestData.Test_Temperature(TempData.DivTemp) & "','" &
                        TestData.Test_Temperature(TempData.CartTemp) & "','" &
                        TestData.Test_HFData(0) & "','" &
                        TestData.Test_HFData(1) & "','" &
                        TestData.Test_HFData(2) & "')"
            If TestError = False Then
                processNum = TestStepList.HF_NEWFail
            Else
                processNum = TestStepList.HF_NewSuc
            End If
        End If

        ' processNum is written to the TD table only after the HF row itself was saved.
        If DBCommand(DBCmd) = True Then
            If formType = formTypeList.prdHF Or formType = formTypeList.prdRFMCEP Then
                '스텝 먼저 입력 후 완료.
                For i As Decimal = 1 To nudSaveCk.Value
                    chker = False
                    DBCmd = "UPDATE " & TDTableNow & " SET TestStep='" & processNum & "', " &
                            "Ct_Model='" & ModelName & "', " &
                            "Ct_Type='" & CartTypeName & "'," &
                            "Ct_Frequency='" & TDDataSet(TD_Data.Freq) & "'," &
                            "P1_Date='" & NowDate & "'," &
                            "P1_Time='" & NowTime & "'," &
                            "P1_Model='" & ModelName & "'," &
                            "P1_CartType='" & CartTypeName & "'," &
                            "P1_Frequency='" & TDDataSet(TD_Data.Freq) & "' WHERE PV_SN = '" & TestData.Test_Serial & "'"
                    If DBCommand(DBCmd) = False Then
                        Exit For
                    End If
                    DBCmd = "SELECT TestStep FROM " & TDTableNow & " WHERE PV_SN = '" & TestData.Test_Serial & "'"
                    Dim nowStep As String = DBQueryScalar(DBCmd)
                    ' The read-back is compared through Val, so non-numeric text becomes 0 and
                    ' never matches a step code.
                    If Val(nowStep) = processNum Then
                        chker = True
                        Exit For
                    End If
                Next
            Else
                ' No TD confirmation is done for other form types, so the HF write alone counts as
                ' success.
                chker = True
            End If

            If chker = True Then
                txbWindow.AppendText("DataBase Save Full Time : " & MeasureTimeFunc(False) & vbCrLf)
                TestRunningState(testRunningList.Success, Color.Green)
                Return True
            End If
        End If

        txbWindow.AppendText("DataBase Save FAIL" & vbCrLf)
        MeasureTimeFunc(False)
        TestRunningState(testRunningList.Fail, Color.Red)
        TestError = False
        Return False
    End Function

    ''' <summary>
    ''' Writes the HF row, then the RF/MC/EP row, then stamps the TD row with RF_NewSuc and the
    ''' model fields, confirming by read-back, and finally appends a CSV line. The result is
    ''' inverted: True on any failure, False only when every write, CSV included, succeeded. It sets
    ''' neither processNum nor any lamp.
    ''' </summary>
    Private Function DBSave() As Boolean
        MeasureTimeFunc(True)

        ' These locals shadow the NowDate and NowTime used by the other routines. This method
        ' stamps its own yyyy-MM-dd date and 24-hour HH:mm:ss time.
        Dim NowDate As String = Format(Now, "yyyy") & "-" & Format(Now, "MM") & "-" & Format(Now, "dd")
        Dim NowTime As String = Format(Now, "HH") & ":" & Format(Now, "mm") & ":" & Format(Now, "ss")


        '##############################################################
        '바코드 및 Firmware, Battery, Temp, HFvalue, Interval DB입력
        '##############################################################
        DBCmd = "SELECT EXISTS(SELECT 1 FROM " & hfTableNow & " WHERE PV_SN='" & TestData.Test_Serial & "') AS A;"

        Dim isExist As Boolean = DBQueryScalar(DBCmd)
        ' As in dbHFSave, an existing serial is updated and a new one inserted. No processNum is
        ' chosen here.
        If isExist = True Then
            '기존의 시리얼 번호가 존재할경우 update 진행
            '바코드 데이터 포함
            DBCmd = "UPDATE " & hfTableNow & " SET " &
                        "TestDate = '" & NowDate & "', " &
                        "TestTime = '" & NowTime & "', " &
                        "FW_Ver = '" & TestData.Test_Firmware & "', " &
                        "BatteryLv = '" & TestData.Test_Battery & "', " &
                        "DivTemp = '" & TestData.Test_Temperature(TempData.DivTemp) & "', " &
                        "CtTemp = '" & TestData.Test_Temperature(TempData.CartTemp) & "', " &
                        "HF_R1Value = '" & TestData.Test_HFData(0) & "', " &
                        "HF_R2Value = '" & TestData.Test_HFData(1) & "', " &
                        "HF_R3Value = '" & TestData.Test_HFData(2) & "'" &
                        " WHERE PV_SN = '" & TestData.Test_Serial & "'"

        Else
            '없을 경우

            DBCmd = "INSERT INTO " & hfTableNow & "(PV_SN,TestDate,TestTime,FW_Ver,BatteryLv,DivTemp,CtTemp,HF_R1Value,HF_R2Value,HF_R3Value) VALUE(" &
                        "'" & TestData.Test_Serial & "','" &
                        NowDate & "','" &
                        NowTime & "','" &
                        TestData.Test_Firmware & "','" &
                        TestData.Test_Battery & "','" &
                        TestData.Test_Temperature(TempData.DivTemp) & "','" &
                        TestData.Test_Temperature(TempData.CartTemp) & "','" &
                        TestData.Test_HFData(0) & "','" &
                        TestData.Test_HFData(1) & "','" &
                        TestData.Test_HFData(2) & "')"
        End If
        ' A failed write returns at once. Rows already written by earlier steps stay in place.
        If DBCommand(DBCmd) = False Then
            txbWindow.AppendText("DataBase Save : FAIL" & vbCrLf)
            Return True
        End If

        '##############################################################
        '바코드 및 R(x)_MC, EP, RF span DB입력
        '##############################################################
        DBCmd = "SELECT EXISTS(SELECT 1 FROM " & rfTableNow & " WHERE PV_SN='" & TestData.Test_Serial & "') AS A;"

        isExist = DBQueryScalar(DBCmd)
        If isExist = True Then
            'MC, EP, RF span update
            DBCmd = "UPDATE " & rfTableNow & " SET TestDate='" & NowDate & "',TestTime='" & NowTime &
                    "',RF_R1Vrms='" & TestData.Test_RFVRMS(0) & "',RF_R1Freq='" & TestData.Test_RFFreq(0) &
                    "',RF_R2Vrms='" & TestData.Test_RFVRMS(1) & "',RF_R2Freq='" & TestData.Test_RFFreq(1) &
                    "',RF_R3Vrms='" & TestData.Test_RFVRMS(2) & "',RF_R3Freq='" & TestData.Test_RFFreq(2) &
                    "',MC_R1Wave='" & TestData.Test_MCWidth(0) & "',MC_R1Vpp='" & TestData.Test_MCVpp(0) &
                    "',MC_R1Freq='" & TestData.Test_MCFreq(0) & "',MC_R2Wave='" & TestData.Test_MCWidth(1) &
                    "',MC_R2Vpp='" & TestData.Test_MCVpp(1) & "',MC_R2Freq='" & TestData.Test_MCFreq(1) &
                    "',EP_R1Vpp='" & TestData.Test_EPVpp(0) & "',EP_R1Freq='" & TestData.Test_EPFreq(0) &
                    "',EP_R1PWidth='" & TestData.Test_EPPWidth(0) & "',EP_R1NWidth='" & TestData.Test_EPNWidth(0) &
                    "',EP_R2Vpp='" & TestData.Test_EPVpp(1) & "',EP_R2Freq='" & TestData.Test_EPFreq(1) &
                    "',EP_R2PWidth='" & TestData.Test_EPPWidth(1) & "',EP_R2NWidth='" & TestData.Test_EPNWidth(1) &
                    "',EP_R3Vpp='" & TestData.Test_EPVpp(2) & "',EP_R3Freq='" & TestData.Test_EPFreq(2) &
                    "',EP_R3PWidth='" & TestData.Test_EPPWidth(2) & "',EP_R3NWidth='" & TestData.Test_EPNWidth(2) & "' WHERE PV_SN = '" & TestData.Test_Serial & "'"
        Else
            DBCmd = "INSERT INTO " & rfTableNow & "(PV_SN,TestDate,TestTime,RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq,MC_R1Wave,MC_R1Vpp,MC_R1Freq,MC_R2Wave,MC_R2Vpp,MC_R2Freq,EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth,EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth,EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth) VALUE ('" & TestData.Test_Serial & "','" & NowDate & "','" & NowTime &
                    "','" & TestData.Test_RFVRMS(0) & "','" & TestData.Test_RFFreq(0) &
                    "','" & TestData.Test_RFVRMS(1) & "','" & TestData.Test_RFFreq(1) &
                    "','" & TestData.Test_RFVRMS(2) & "','" & TestData.Test_RFFreq(2) &
                    "','" & TestData.Test_MCWidth(0) & "','" & TestData.Test_MCVpp(0) &
                    "','" & TestData.Test_MCFreq(0) & "','" & TestData.Test_MCWidth(1) &
                    "','" & TestData.Test_MCVpp(1) & "','" & TestData.Test_MCFreq(1) &
                    "','" & TestData.Test_EPVpp(0) & "','" & TestData.Test_EPFreq(0) &
                    "','" & TestData.Test_EPPWidth(0) & "','" & TestData.Test_EPNWidth(0) &
                    "','" & TestData.Test_EPVpp(1) & "','" & TestData.Test_EPFreq(1) &
                    "','" & TestData.Test_EPPWidth(1) & "','" & TestData.Test_EPNWidth(1) &
                    "','" & TestData.Test_EPVpp(2) & "','" & TestData.Test_EPFreq(2) &
                    "','" & TestData.Test_EPPWidth(2) & "','" & TestData.Test_EPNWidth(2) & "')"
        End If
        ' The RF row is written only after the HF row succeeded.
        If DBCommand(DBCmd) = False Then
            txbWindow.AppendText("DataBase Save : FAIL" & vbCrLf)
            Return True
        End If

        '##############################################################
        'csv에 같이 입력할 내용 제작 ->HF, RF 동시
        Dim CsvAddData As String

        '##############################################################
        'Testdata to Savedb
        '##############################################################
        For i As Decimal = 0 To nudSaveCk.Value - 1
            ' Always writes RF_NewSuc, whatever TestError holds. With nudSaveCk at 0 this loop
            ' does not run, and the method carries on to the success log and the CSV.
            DBCmd = "Update " & TDTableNow & " SET TestStep = '" & TestStepList.RF_NewSuc &
                    "', Ct_Model = '" & ModelName &
                    "', Ct_Type = '" & CartTypeName &
                    "',Ct_Frequency = '" & TDDataSet(TD_Data.Freq) &
                    "', P1_Date = '" & NowDate &
                    "', P1_Time = '" & NowTime &
                    "', P1_Model = '" & ModelName &
                    "', P1_CartType = '" & CartTypeName &
                    "', P1_Frequency = '" & TDDataSet(TD_Data.Freq) &
                    "' WHERE PV_SN = '" & TestData.Test_Serial & "'"
            If DBCommand(DBCmd) = False Then
                txbWindow.AppendText("DataBase Save : FAIL" & vbCrLf)
                Return True
            End If

            'trigger를 생성해 TestStep listener를 작동하게함.
            DBCmd = "SELECT TestStep FROM " & TDTableNow & " WHERE PV_SN = '" & TestData.Test_Serial & "'"
            ' The read-back confirms the stored step, and a match ends the retries.
            Dim TestStepNum As Short = Val(DBQueryScalar(DBCmd))
            If TestStepNum = TestStepList.RF_NewSuc Then Exit For
            ' With nudSaveCk 3, i runs 0, 1, 2. If the third read-back still differs, the check at
            ' i = 2 logs FAIL and returns True.
            If i = nudSaveCk.Value - 1 Then txbWindow.AppendText("DataBase Save : FAIL" & vbCrLf) : Return True
        Next
        '----------완료 후 출력-----------'
        txbWindow.AppendText("[" & MeasureTimeFunc(False) & "ms] DataBase Save : Success" & vbCrLf)
        ' The timer is restarted, so the CSV time is logged separately from the DB time.
        MeasureTimeFunc(True)

        ' CSV column order: date, time, serial, firmware, battery, the two temperatures, then the
        ' three HF values with the step 1-2 and 2-3 intervals between them. RF Vrms/frequency
        ' pairs follow, then MC width and Vpp for two sets without MC frequency, then three EP
        ' sets of Vpp, frequency, positive and negative width.
        CsvAddData = NowDate & "," & NowTime & "," & TestData.Test_Serial & "," &
                TestData.Test_Firmware & "," &
                TestData.Test_Battery & "," &
                TestData.Test_Temperature(TempData.DivTemp) & "," & TestData.Test_Temperature(TempData.CartTemp) & "," &
                TestData.Test_HFData(0) & "," & TestData.Test_HFInterval(HifuTest_Diff.Step1_2) & "," &
                TestData.Test_HFData(1) & "," & TestData.Test_HFInterval(HifuTest_Diff.Step2_3) & "," &
                TestData.Test_HFData(2) & "," & TestData.Test_RFVRMS(0) & "," &
                TestData.Test_RFFreq(0) & "," & TestData.Test_RFVRMS(1) & "," &
                TestData.Test_RFFreq(1) & "," & TestData.Test_RFVRMS(2) & "," &
                TestData.Test_RFFreq(2) & "," & TestData.Test_MCWidth(0) & "," &
                TestData.Test_MCVpp(0) & "," & TestData.Test_MCWidth(1) & "," &
                TestData.Test_MCVpp(1) & "," & TestData.Test_EPVpp(0) & "," &
                TestData.Test_EPFreq(0) & "," & TestData.Test_EPPWidth(0) & "," &
                TestData.Test_EPNWidth(0) & "," & TestData.Test_EPVpp(1) & "," &
                TestData.Test_EPFreq(1) & "," & TestData.Test_EPPWidth(1) & "," &
                TestData.Test_EPNWidth(1) & "," & TestData.Test_EPVpp(2) & "," &
                TestData.Test_EPFreq(2) & "," & TestData.Test_EPPWidth(2) & "," &
                TestData.Test_EPNWidth(2) & ""
        ' True from Save_Csv is treated as failure, in line with this method's inverted result.
        If Save_Csv(CsvAddData) = True Then
            txbWindow.AppendText("CSV Data Save : FAIL" & vbCrLf)
            Return True
        End If
        txbWindow.AppendText("[" & MeasureTimeFunc(False) & "ms] CSV Data Save : Success" & vbCrLf)

        Return False
    End Function

#End Region
#Region "Option Setting"
    ''' <summary>
    ''' The End statement stops the application at once.
    ''' </summary>
    Private Sub btnEnd_Click(sender As Object, e As EventArgs) Handles btnEnd.Click
        End
    End Sub
    ''' <summary>
    ''' Swaps the main panel for the options panel at the same location.
    ''' </summary>
    Private Sub btnSetup_Click(sender As Object, e As EventArgs) Handles btnSetup.Click
        pnOption.Location = New Point(6, 1)

        pnMain.Visible = False
        pnOption.Visible = True
    End Sub
    ''' <summary>
    ''' Returns to the main panel and reloads settings through loadLocalFile, Data_Setting and
    ''' changeMode, in that order. Only then is barcode input made writable again and focused.
    ''' </summary>
    Private Sub btnOpExit_Click(sender As Object, e As EventArgs) Handles btnOpExit.Click
        pnMain.Location = New Point(6, 1)

        pnMain.Visible = True
        pnOption.Visible = False

        loadLocalFile()
        Data_Setting()
        changeMode()
        txbBarcode.ReadOnly = False
        txbBarcode.Focus()

    End Sub
#End Region

End Class
