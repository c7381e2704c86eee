Option Explicit On
Option Strict On
Imports MySql.Data.MySqlClient

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    'Application Data
    Private XMoveCrd As Short
    ''' <summary>
    ''' Together with XMoveCrd, holds the point computed by ImageLocation. After clamping, X lies in
    ''' 0..640 and Y in 0..480.
    ''' </summary>
    Private YMoveCrd As Short
    ''' <summary>
    ''' Step code from TestStepList chosen by the save routines: new test or re-test, success or
    ''' fail. The save routines write it into the TestStep column and read it back to confirm, and
    ''' RFReCount reads it to decide which counter to move.
    ''' </summary>
    Private processNum As TestStepList

    ''' <summary>
    ''' The TD result boxes below are filled by TDDataSearch only after the serial's TD record
    ''' passes its checks.
    ''' </summary>
    Friend WithEvents txbTDSN As System.Windows.Forms.TextBox
    Friend WithEvents txbDate As System.Windows.Forms.TextBox
    Friend WithEvents txbGrade As System.Windows.Forms.TextBox
    Friend WithEvents txbFreq As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its Value sets how many write-then-read-back attempts the save routines make on TestStep. In
    ''' dbAltoSave, dbRFSave and dbHFSave a Value of 0 runs no attempt, so the confirmation flag
    ''' stays False and the save is reported as failed.
    ''' </summary>
    Friend WithEvents nudSaveCk As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Adds one to the day total, then one to NG or OK depending on TestError. Here TestError False
    ''' counts as NG. The counts live only as text in the boxes and are parsed with Val, so empty or
    ''' non-numeric text counts from 0. Example: day "12" and NG "3" with TestError False become
    ''' "13" and "4".
    ''' </summary>
    Private Sub IQCReCount()
        txbDayCount.Text = CStr(Val(txbDayCount.Text) + 1)
        If TestError = False Then
            txbNgCount.Text = CStr(Val(txbNgCount.Text) + 1)
        Else
            txbOkCount.Text = CStr(Val(txbOkCount.Text) + 1)
        End If
    End Sub
    ''' <summary>
    ''' dupDATA 0 is a first count: the total and either OK or NG each go up by one, chosen by
    ''' processNum. Otherwise the total is left alone and a unit can only move between OK and NG.
    ''' Because it reads processNum, it reflects whatever step the last save routine chose.
    ''' </summary>
    Private Sub RFReCount()
        If dupDATA = 0 Then
            txbDayCount.Text = CStr(Val(txbDayCount.Text) + 1)
            If processNum = TestStepList.RF_NewSuc Or processNum = TestStepList.RF_ReSuc Then
                txbOkCount.Text = CStr(Val(txbOkCount.Text) + 1)
            Else
                txbNgCount.Text = CStr(Val(txbNgCount.Text) + 1)
            End If
        Else
            ' The previously stored step was a fail. Only a change to success moves one from NG to
            ' OK. Example: stored RF_NewFail and now RF_ReSuc turns OK 5 and NG 2 into 6 and 1,
            ' leaving the total unchanged. Fail followed by fail changes nothing.
            If Val(TDDataSet(TD_Data.TestStep)) = TestStepList.RF_NewFail Or Val(TDDataSet(TD_Data.TestStep)) = TestStepList.RF_ReFail Then
                If processNum = TestStepList.RF_NewSuc Or processNum = TestStepList.RF_ReSuc Then
                    txbOkCount.Text = CStr(Val(txbOkCount.Text) + 1)
                    txbNgCount.Text = CStr(Val(txbNgCount.Text) - 1)
                End If
            Else
                ' Any other stored step. Only a change to a fail moves one from OK to NG; success
                ' followed by success changes nothing.
                If processNum = TestStepList.RF_NewFail Or processNum = TestStepList.RF_ReFail Then
                    txbOkCount.Text = CStr(Val(txbOkCount.Text) - 1)
                    txbNgCount.Text = CStr(Val(txbNgCount.Text) + 1)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the three counter boxes into today's row of the counter table, picking the column set
    ''' from formType. The result is inverted: True means the write failed, and False means success.
    ''' Form types without a column set also return False, so callers cannot tell them apart from
    ''' success.
    ''' </summary>
    Private Function CountUpdate() As Boolean
        If formType = formTypeList.prdRFEP Then
            DBCmd = "UPDATE " & pd1CntTableNow & " SET PD1_AltoCnt = '" & txbDayCount.Text & "', PD1_AltoOkCnt = '" & txbOkCount.Text & _
                "', PD1_AltoNgCnt = '" & txbNgCount.Text & "' WHERE PD1_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.prdHF Then
            DBCmd = "UPDATE " & pd1CntTableNow & " SET PD1_MaxHFTotalCnt = '" & txbDayCount.Text & "', PD1_MaxHFOkCnt = '" & txbOkCount.Text & _
                "', PD1_MaxHFNgCnt = '" & txbNgCount.Text & "' WHERE PD1_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.prdRFMCEP Then
            DBCmd = "UPDATE " & pd1CntTableNow & " SET PD1_MaxRFTotalCnt = '" & txbDayCount.Text & "', PD1_MaxRFOkCnt = '" & txbOkCount.Text & _
                "', PD1_MaxRFNgCnt = '" & txbNgCount.Text & "' WHERE PD1_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.iqcHFRFEP Then
            DBCmd = "UPDATE " & iqcCntTableNow & " SET IQC_MAXTotalCnt = '" & txbDayCount.Text & "', IQC_MAXOkCnt = '" & txbOkCount.Text & _
                "', IQC_MAXNgCnt = '" & txbNgCount.Text & "' WHERE IQC_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.iqcRFEP Then
            DBCmd = "UPDATE " & iqcCntTableNow & " SET IQC_ALTOTotalCnt = '" & txbDayCount.Text & "', IQC_ALTOOkCnt = '" & txbOkCount.Text & _
                "', IQC_ALTONgCnt = '" & txbNgCount.Text & "' WHERE IQC_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.iqcHF Then
            DBCmd = "UPDATE " & iqcCntTableNow & " SET IQC_EFFECTTotalCnt = '" & txbDayCount.Text & "', IQC_EFFECTOkCnt = '" & txbOkCount.Text & _
                "', IQC_EFFECTNgCnt = '" & txbNgCount.Text & "' WHERE IQC_Date = '" & NowDate & "'"
        ElseIf formType = formTypeList.prdDsHF Then
            ' prdDsHF passes the box values and date as arguments for @p0..@p3 instead of building
            ' the text. Not keeps the same inverted result as the other branches.
            Return Not DBCommand("UPDATE " & pd1CntTableNow & " SET PD1_DevTotalCnt = @p0, PD1_DevOkCnt = @p1, PD1_DevNgCnt = @p2 WHERE PD1_Date = @p3",
                                 txbDayCount.Text, txbOkCount.Text, txbNgCount.Text, NowDate)
        Else
            ' The other types keep no day counts in the counter tables.
            Return False
        End If
        ' DBCommand reports success with True, so the result is flipped to fit this function's
        ' True-means-failure convention.
        If DBCommand(DBCmd) = True Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Loads the TD record for the current serial and shows its date, frequency and grade. Returns
    ''' True when the test must stop: no record, TDTestNG reporting NG, or a stored TestStep of 1.
    ''' Returns False when the record can be used. MeasureTimeFunc(True) starts the timing, and
    ''' every exit calls MeasureTimeFunc(False).
    ''' </summary>
    Private Function TDDataSearch() As Boolean
        MeasureTimeFunc(True)
        ' TDCompare runs only when a record exists, and TDTestNG is checked after it.
        If TDExist() = True Then
            TDCompare()
            If TDTestNG() = True Then
                MsgBox("해당 시리얼 번호는 데이터가 존재하지 않습니다. TD 수입검사 진행 여부를 확인하여 주십시오.", MsgBoxStyle.Critical, Program_Name & Program_Version)
                MeasureTimeFunc(False)
                Return True
            Else
                ' A stored TestStep of 1 stops the test with a message. CDbl throws if the stored
                ' field is not numeric text.
                If CDbl(TDDataSet(TD_Data.TestStep)) = 1 Then
                    MsgBox("전류측정을 진행하지 않은 TD 시리얼 번호입니다. 전류측정을 진행하여 주십시오.", MsgBoxStyle.Critical, Program_Name & Program_Version)
                    MeasureTimeFunc(False)
                    Return True
                Else
                    txbTDSN.Text = TestData.Test_Serial
                    txbTDSN.Refresh()
                    txbDate.Text = TDDataSet(TD_Data.TestDate)
                    txbDate.Refresh()
                    txbFreq.Text = TDDataSet(TD_Data.Freq)
                    txbFreq.Refresh()
                    txbGrade.Text = TDDataSet(TD_Data.Grade)
                    txbGrade.Refresh()
                    ' Only this path logs the elapsed time. The stop paths call
                    ' MeasureTimeFunc(False) without using its value.
                    txbWindow.AppendText("TD Data Time(s) : " & CStr(MeasureTimeFunc(False)) & vbCrLf)
                    Return False
                End If
            End If
        Else
            MsgBox("TD 데이터가 존재하지 않습니다. 성적서를 등록하여 주십시오.", MsgBoxStyle.Exclamation, Program_Name & Program_Version)
            MeasureTimeFunc(False)
            Return True
        End If
    End Function
    ''' <summary>
    ''' Picks a point around the base LED coordinate for ColorCode. NowNum 0 is the base itself.
    ''' NowNum 1 to 4 shift one axis by ReCnt (+X, +Y, -X, -Y), and 5 to 8 shift both axes
    ''' diagonally. Example: base (100, 50), NowNum 7, ReCnt 10 gives (90, 60).
    ''' </summary>
    Private Sub ImageLocation(ColorCode As Short, NowNum As Short, ReCnt As Integer)
        ' Reset first, so a NowNum outside 0 to 8 ends at (0, 0) instead of keeping the previous
        ' point.
        XMoveCrd = 0
        YMoveCrd = 0
        Select Case NowNum
            Case 0
                XMoveCrd = LedCoordinate(ColorCode, 0)
                YMoveCrd = LedCoordinate(ColorCode, 1)
            Case 1
                ' Adding the Integer ReCnt widens the sum to Integer, so under Option Strict
                ' CShort is needed. It throws OverflowException if the sum leaves the Short range.
                XMoveCrd = CShort(LedCoordinate(ColorCode, 0) + ReCnt)
                YMoveCrd = LedCoordinate(ColorCode, 1)
            Case 2
                XMoveCrd = LedCoordinate(ColorCode, 0)
                YMoveCrd = CShort(LedCoordinate(ColorCode, 1) + ReCnt)
            Case 3
                XMoveCrd = CShort(LedCoordinate(ColorCode, 0) - ReCnt)
                YMoveCrd = LedCoordinate(ColorCode, 1)
            Case 4
                XMoveCrd = LedCoordinate(ColorCode, 0)
                YMoveCrd = CShort(LedCoordinate(ColorCode, 1) - ReCnt)
            Case 5
                XMoveCrd = CShort(LedCoordinate(ColorCode, 0) + ReCnt)
                YMoveCrd = CShort(LedCoordinate(ColorCode, 1) - ReCnt)
            Case 6
                XMoveCrd = CShort(LedCoordinate(ColorCode, 0) + ReCnt)
                YMoveCrd = CShort(LedCoordinate(ColorCode, 1) + ReCnt)
            Case 7
                XMoveCrd = CShort(LedCoordinate(ColorCode, 0) - ReCnt)
                YMoveCrd = CShort(LedCoordinate(ColorCode, 1) + ReCnt)
            Case 8
                XMoveCrd = CShort(LedCoordinate(ColorCode, 0) - ReCnt)
                YMoveCrd = CShort(LedCoordinate(ColorCode, 1) - ReCnt)
        End Select
        ' Clamp into the 640x480 frame, edges included. Example: X -5 becomes 0 and Y 500 becomes
        ' 480.
        If XMoveCrd < 0 Then XMoveCrd = 0
        If YMoveCrd < 0 Then YMoveCrd = 0
        If XMoveCrd > 640 Then XMoveCrd = 640
        If YMoveCrd > 480 Then YMoveCrd = 480
    End Sub
    ''' <summary>
    ''' Marks the textRunning entry for the current TestStep. TestStep must be a valid index into
    ''' textRunning.
    ''' </summary>
    Private Sub SuccessRunning()
        textRunning(TestStep).Text = "O K"
        textRunning(TestStep).BackColor = Color.Green
    End Sub
    Private Sub ErrorRunning()
        textRunning(TestStep).Text = "F A I L"
        textRunning(TestStep).BackColor = Color.Red
    End Sub
    ''' <summary>
    ''' Finds the status box for the pair of TestStep and formType, then shows testState(stateType)
    ''' in bColor. Any pair without a box on this form sets result False, and nothing is drawn.
    ''' Example: TestList.MC on a prdHF form draws nothing.
    ''' </summary>
    Private Sub TestRunningState(ByVal stateType As testRunningList, ByVal bColor As Color)
        ' Placeholder only. It is replaced when a match is found, and it is never changed when
        ' result is False.
        Dim targetLamp As New TextBox
        Dim result As Boolean = True
        Select Case TestStep
            Case TestList.Firmware
                If formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                    targetLamp = txbDSFirm
                Else
                    result = False
                End If
            Case TestList.Battey
                If formType = formTypeList.prdHF Then
                    targetLamp = txbBat
                ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                    targetLamp = txbDSBat
                Else
                    result = False
                End If
            Case TestList.Temp
                If formType = formTypeList.prdHF Then
                    targetLamp = txbTemp
                ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                    targetLamp = txbDSTemp
                Else
                    result = False
                End If
            Case TestList.HIFU
                If formType = formTypeList.prdHF Then
                    targetLamp = txbHFresult
                ElseIf formType = formTypeList.iqcHFRFEP Or formType = formTypeList.iqcHF Then
                    targetLamp = txbIQCHF
                ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                    targetLamp = txbDSHifu
                Else
                    result = False
                End If
            Case TestList.RF
                If formType = formTypeList.prdRFMCEP Then
                    targetLamp = txbRFresult
                ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.iqcRFEP Or formType = formTypeList.company Then
                    targetLamp = txbAlIQCRF
                ElseIf formType = formTypeList.iqcHFRFEP Then
                    targetLamp = txbIQCRF
                Else
                    result = False
                End If
            Case TestList.MC
                If formType = formTypeList.prdRFMCEP Then
                    targetLamp = txbMCresult
                Else
                    result = False
                End If
            Case TestList.EP
                If formType = formTypeList.prdRFMCEP Then
                    targetLamp = txbEPresult
                ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.iqcRFEP Or formType = formTypeList.company Then
                    targetLamp = txbAlIQCEP
                ElseIf formType = formTypeList.iqcHFRFEP Then
                    targetLamp = txbIQCEP
                Else
                    result = False
                End If
            Case TestList.DataWrite
                If formType = formTypeList.prdHF Then
                    targetLamp = txbTDreg
                ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                    targetLamp = txbDSWrite
                Else
                    result = False
                End If
            Case TestList.DBWrite
                If formType = formTypeList.prdHF Then
                    targetLamp = txbDBreg
                Else
                    result = False
                End If
            Case TestList.COUNT
                If formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                    targetLamp = txbDSWrite_2
                Else
                    result = False
                End If
            Case TestList.CSV
                If formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                    targetLamp = txbDSWrite_3
                Else
                    result = False
                End If
            Case Else
                result = False
        End Select
        ' Refresh repaints at once, so the new state shows while the calling test step is still
        ' running.
        If result = True Then
            targetLamp.Text = testState(stateType)
            targetLamp.BackColor = bColor
            targetLamp.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' FailMain, SuccessMain and MainTextChange all use the barcode box as the main verdict
    ''' display: red for fail, green for pass, yellow-green for a progress message. Each one
    ''' repaints immediately.
    ''' </summary>
    Private Sub FailMain()
        txbBarcode.Text = " 불  합  격"
        txbBarcode.BackColor = Color.Red
        txbBarcode.Refresh()
    End Sub
    Private Sub SuccessMain()
        txbBarcode.Text = " 합  격"
        txbBarcode.BackColor = Color.Green
        txbBarcode.Refresh()
    End Sub
    Private Sub MainTextChange(ByVal ChangeText As String)
        txbBarcode.Text = ChangeText
        txbBarcode.BackColor = Color.GreenYellow
        txbBarcode.Refresh()
    End Sub
    ''' <summary>
    ''' Escapes a value for use inside a single-quoted MySQL literal with MySqlHelper.EscapeString,
    ''' and turns Nothing into an empty string. dbAltoSave passes the serial and firmware through
    ''' it.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return MySqlHelper.EscapeString(value)
    End Function
    ''' <summary>
    ''' Busy-waits until the deadline while pumping messages with DoEvents, so the form keeps
    ''' painting and handling input. The milliseconds are turned into seconds: 1500 gives a wait of
    ''' 1.5 s. Other events, clicks included, can run during the wait.
    ''' </summary>
    Private Sub delay_run(ByVal millisecond As Double)
        Dim x As Date
        x = Now.AddSeconds(millisecond / 1000.0)
        While Now <= x
            Application.DoEvents()
        End While
    End Sub
    ''' <summary>
    ''' Runs only for prdRFEP. It upserts the RF/EP measurements by PV_SN and picks processNum. It
    ''' then records the step in the NonTD table: an INSERT when the TD TestStep field is "11",
    ''' otherwise an UPDATE that is read back up to nudSaveCk times. Any other form type does
    ''' nothing and returns True. Every failure jumps to SaveFail.
    ''' </summary>
    Private Function dbAltoSave() As Boolean
        Dim isExist As Boolean
        If formType = formTypeList.prdRFEP Then
            MeasureTimeFunc(True)
            MainTextChange("DB입력중..")
            TestStep = TestList.DBWrite
            TestRunningState(testRunningList.Running, Color.Yellow)
            Dim serialNo As String = SqlLiteral(TestData.Test_Serial)
            Dim firmware As String = SqlLiteral(TestData.Test_Firmware)
            DBCmd = "SELECT EXISTS(SELECT 1 FROM " & rfTableNow & " WHERE PV_SN='" & serialNo & "') AS A;"
            ' The EXISTS query yields 1 or 0, and CBool turns it into the choice between update
            ' and insert. That choice also decides Re or New in processNum.
            isExist = CBool(DBQueryScalar(DBCmd))
            If isExist = True Then
                DBCmd = "UPDATE " & rfTableNow & " SET TestDate='" & NowDate & "',TestTime='" & NowTime & "',RF_R1Vrms='" & TestData.Test_RFVRMS(0) & _
                "',RF_R1Freq='" & TestData.Test_RFFreq(0) & "',RF_R2Vrms='" & TestData.Test_RFVRMS(1) & _
                "',RF_R2Freq='" & TestData.Test_RFFreq(1) & "',RF_R3Vrms='" & TestData.Test_RFVRMS(2) & "',RF_R3Freq='" & TestData.Test_RFFreq(2) & _
                "',EP_R1Vpp='" & TestData.Test_EPVpp(0) & "',EP_R1Freq='" & TestData.Test_EPFreq(0) & "',EP_R1PWidth='" & TestData.Test_EPPWidth(0) & _
                "',EP_R1NWidth='" & TestData.Test_EPNWidth(0) & "',EP_R2Vpp='" & TestData.Test_EPVpp(1) & "',EP_R2Freq='" & TestData.Test_EPFreq(1) & _
                "',EP_R2PWidth='" & TestData.Test_EPPWidth(1) & "',EP_R2NWidth='" & TestData.Test_EPNWidth(1) & "',EP_R3Vpp='" & TestData.Test_EPVpp(2) & _
                "',EP_R3Freq='" & TestData.Test_EPFreq(2) & "',EP_R3PWidth='" & TestData.Test_EPPWidth(2) & "',EP_R3NWidth='" & TestData.Test_EPNWidth(2) & _
                "' WHERE PV_SN = '" & serialNo & "'"
                ' TestError False records a fail step, matching the OK/NG mapping used by the
                ' counters.
                If TestError = False Then
                    processNum = TestStepList.RF_ReFail
                Else
                    processNum = TestStepList.RF_ReSuc
                End If
            Else
                DBCmd = "INSERT INTO " & rfTableNow & "(PV_SN,TestDate,TestTime,RF_R1Vrms,RF_R1Freq,RF_R2Vrms,RF_R2Freq,RF_R3Vrms,RF_R3Freq,EP_R1Vpp,EP_R1Freq,EP_R1PWidth,EP_R1NWidth," & _
                    "EP_R2Vpp,EP_R2Freq,EP_R2PWidth,EP_R2NWidth,EP_R3Vpp,EP_R3Freq,EP_R3PWidth,EP_R3NWidth) VALUE ('" & serialNo & "','" & _
                    NowDate & "','" & NowTime & "','" & TestData.Test_RFVRMS(0) & "','" & TestData.Test_RFFreq(0) & "','" & TestData.Test_RFVRMS(1) & "','" & TestData.Test_RFFreq(1) & _
                    "','" & TestData.Test_RFVRMS(2) & "','" & TestData.Test_RFFreq(2) & "','" & TestData.Test_EPVpp(0) & "','" & TestData.Test_EPFreq(0) & _
                    "','" & TestData.Test_EPPWidth(0) & "','" & TestData.Test_EPNWidth(0) & "','" & TestData.Test_EPVpp(1) & "','" & TestData.Test_EPFreq(1) & _
                    "','" & TestData.Test_EPPWidth(1) & "','" & TestData.Test_EPNWidth(1) & "','" & TestData.Test_EPVpp(2) & "','" & TestData.Test_EPFreq(2) & _
                    "','" & TestData.Test_EPPWidth(2) & "','" & TestData.Test_EPNWidth(2) & "')"
                If TestError = False Then
                    processNum = TestStepList.RF_NewFail
                Else
                    processNum = TestStepList.RF_NewSuc
                End If
            End If
            ' Logs the chosen command and step code before running it.
            txbWindow.AppendText("DataBase Save FAIL" & DBCmd & "//" & CStr(processNum) & vbCrLf)
            If DBCommand(DBCmd) = False Then GoTo SaveFail
            ' The TD step text decides the NonTD write: exactly "11" inserts a new row, and any
            ' other value updates the row for this serial.
            If TDDataSet(TD_Data.TestStep) = "11" Then
                DBCmd = "INSERT INTO " & NonTDTableNow & "(TestStep,PV_SN,P1_DateTime,Fw_Ver,DivTemp,CtTemp,BatteryLv) VALUES('" & CStr(processNum) & "','" & _
                    serialNo & "','" & NowDate & " " & NowTime & "','" & firmware & "','" & TestData.Test_Temperature(TempData.DivTemp) & "','" & TestData.Test_Temperature(TempData.CartTemp) & "','" & TestData.Test_Battery & "')"
                txbWindow.AppendText("DataBase Save FAIL" & DBCmd & vbCrLf)
                If DBCommand(DBCmd) = False Then GoTo SaveFail
            Else
                Dim nextSave As Boolean = False
                ' The counter is Decimal because nudSaveCk.Value is Decimal. Each pass writes,
                ' reads TestStep back, and stops at the first match.
                For i As Decimal = 1 To nudSaveCk.Value Step 1
                    nextSave = False
                    DBCmd = "UPDATE " & NonTDTableNow & " SET TestStep = '" & CStr(processNum) & "', P1_DateTime = '" & NowDate & " " & NowTime & "', Fw_Ver = '" & firmware & "', " & _
                        "DivTemp = '" & TestData.Test_Temperature(TempData.DivTemp) & "', CtTemp = '" & TestData.Test_Temperature(TempData.CartTemp) & "', BatteryLv = '" & TestData.Test_Battery & "' WHERE PV_SN = '" & serialNo & "'"
                    txbWindow.AppendText("DataBase Save FAIL" & DBCmd & vbCrLf)
                    If DBCommand(DBCmd) = False Then GoTo SaveFail
                    DBCmd = "SELECT TestStep FROM " & NonTDTableNow & " WHERE PV_SN = '" & serialNo & "'"
                    ' Val makes non-numeric read-back text 0, which never equals a step code, so
                    ' the loop tries again.
                    Dim nowStep As Short = CShort(Val(DBQueryScalar(DBCmd)))
                    txbWindow.AppendText("DataBase Save FAIL" & DBCmd & "//" & CStr(nowStep) & "//" & CStr(processNum) & vbCrLf)
                    If nowStep = processNum Then
                        nextSave = True
                        Exit For
                    End If
                Next
                ' All attempts used without a match counts as a failed save.
                If nextSave = False Then GoTo SaveFail
            End If
            txbWindow.AppendText("DataBase Save Full Time : " & CStr(MeasureTimeFunc(False)) & vbCrLf)
            TestRunningState(testRunningList.Success, Color.Green)
        End If
        ' Reached after a confirmed prdRFEP save and also for every other form type, which skip
        ' all work here.
        Return True
' Failure tail: logs, stops timing, shows Fail on the DB lamp, and sets TestError False so the
' unit counts as failed.
SaveFail:
        txbWindow.AppendText("DataBase Save FAIL" & vbCrLf)
        MeasureTimeFunc(False)
        TestRunningState(testRunningList.Fail, Color.Red)
        TestError = False
        Return False
    End Function

End Class
