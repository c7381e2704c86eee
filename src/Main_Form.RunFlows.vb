' Runs one test cycle on a unit in the jig when the Run button is clicked: the click clears the
' last unit's state, then picks one of four flows by formType. Each flow checks the scope/spectrum
' switch, the jig serial port and the scanned start input, in that order. It then powers the unit
' on with retries and a firmware check, runs its measurement stages in a fixed order, and writes
' results to PostgreSQL, the counters and a CSV line before it shows pass or fail. The flows share
' TestData for the readings, TestError (True means pass, and a failing stage sets it False) and
' the NowDate/NowTime stamp, so StartClear must run before any flow. Each flow ends by clearing
' the scope I/O and logging the time elapsed since MeasureTimeAll(True); flows that reached
' power-on also call Jig_End to switch the unit off.
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Imports System.Text

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set outside these flows. When False, every flow stops before touching the jig and shows the
    ''' scope/spectrum connection message.
    ''' </summary>
    Dim StartSwitch As Boolean

    ''' <summary>
    ''' Holds the value MeasureTimeAll(True) returns at the start of each flow; the closing log line
    ''' asks MeasureTimeAll(False) for the elapsed time.
    ''' </summary>
    Dim StartTime As Long

    ''' <summary>
    ''' Stamped once per unit by StartClear, so every record of one run (CSV line and database rows)
    ''' carries the same date and time, even if the run takes several seconds.
    ''' </summary>
    Dim NowDate As String
    Dim NowTime As String

    ''' <summary>
    ''' The scan input. The flows read it as the "[START]" command, or for prdHF/prdRFMCEP as the
    ''' unit serial. ClearBoxes skips it, so the scanned text survives the reset before a run.
    ''' </summary>
    Friend WithEvents txbBarcode As TextBox
#Region "Function"
    ''' <summary>
    ''' Flow for formType company. It runs the temperature, battery, RF and EP stages and writes
    ''' only a local CSV line. Unlike the other flows, a power-on or firmware failure here still
    ''' goes to the CSV save and the fail display.
    ''' </summary>
    Private Sub CompanyFunction()
        StartTime = MeasureTimeAll(True)

        ' The checks are nested in order: the scope/spectrum switch, then the jig port, then the
        ' start text. Each failure shows its own message and no jig command is sent.
        If StartSwitch Then
            If JigSerial.IsOpen Then
                txbWindow.AppendText("-1.OK" & vbCrLf)
                If txbBarcode.Text = "[START]" Then
                    ' The loop runs from 0 to nudOnRe.Value inclusive, so nudOnRe = 2 allows up to
                    ' three power-on attempts. A failing FirmVerCheck with a first firmware byte
                    ' of 57 or more retries until the last attempt. A passing FirmVerCheck leaves
                    ' through Exit For into the stages. If nudOnRe.Value is below zero, the loop
                    ' body never runs and the stages start directly.
                    For i As Decimal = 0 To nudOnRe.Value
                        ' These step functions return True when the run has to stop. A True result
                        ' marks the unit failed and jumps to the save section instead of going on
                        ' to the next step.
                        If JigRun_On() Then
                            TestError = False
                            GoTo CSVSave
                        Else
                            If FirmVerCheck() Then
                                ' Encoding.Unicode is UTF-16 little-endian, so firmwareBytes(0) is
                                ' the low byte of the first firmware character. An empty firmware
                                ' string gives an empty array, and this index throws.
                                Dim firmwareBytes() As Byte = Encoding.Unicode.GetBytes(TestData.Test_Firmware)
                                ' A first byte below 57 fails at once with the firmware message,
                                ' on any attempt; no further attempt is made.
                                If firmwareBytes(0) < 57 Then
                                    MsgBox("잘못된 펌웨어 버전입니다. 버전을 확인하여 주십시오.", vbCritical, (Program_Name & Program_Version))
                                    TestError = False
                                    GoTo CSVSave
                                Else
                                    ' Only the last attempt (i equal to nudOnRe.Value) gives up
                                    ' with the power-on failure message. Earlier attempts fall
                                    ' through to the next iteration and call JigRun_On again.
                                    If i = nudOnRe.Value Then
                                        MsgBox("전원 ON에 실패하였습니다. 다시 시도하여 주십시오.", vbCritical, (Program_Name & Program_Version))
                                        TestError = False
                                        GoTo CSVSave
                                    End If
                                End If
                            Else
                                Exit For
                            End If
                        End If
                    Next
                    ' Temperature and battery failures mark the unit failed here. RFTestRun and
                    ' EPTestRun jump to the save with TestError left as it stands at that point.
                    If TempTest() Then TestError = False : GoTo CSVSave
                    If BatteryTest() Then TestError = False : GoTo CSVSave
                    If RFTestRun() Then GoTo CSVSave
                    If EPTestRun() Then GoTo CSVSave
CSVSave:
                    ' Save_Csv returns True on failure and has already reported it.
                    Jig_End()
                    ' Field order: date, time, firmware, device temperature, the three HF values
                    ' joined by commas, three RF VRMS/frequency pairs, three EP groups of Vpp,
                    ' frequency, positive and negative width, and finally TestError as the text
                    ' True or False. Stages that did not run leave the zeros that StartClear put
                    ' in their arrays.
                    Dim CSVCont As String = NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & TestData.Test_Temperature(TempData.DivTemp) & "," & String.Join(",", TestData.Test_HFData) & "," & TestData.Test_RFVRMS(0) & "," & TestData.Test_RFFreq(0) & "," & TestData.Test_RFVRMS(1) & "," & TestData.Test_RFFreq(1) & "," & TestData.Test_RFVRMS(2) & "," & TestData.Test_RFFreq(2) & "," & TestData.Test_EPVpp(0) & "," & TestData.Test_EPFreq(0) & "," & TestData.Test_EPPWidth(0) & "," & TestData.Test_EPNWidth(0) & "," & TestData.Test_EPVpp(1) & "," & TestData.Test_EPFreq(1) & "," & TestData.Test_EPPWidth(1) & "," & TestData.Test_EPNWidth(1) & "," & TestData.Test_EPVpp(2) & "," & TestData.Test_EPFreq(2) & "," & TestData.Test_EPPWidth(2) & "," & TestData.Test_EPNWidth(2) & "," & TestError
                    ' A CSV failure is only logged. The pass/fail display below still follows
                    ' TestError alone.
                    If Save_Csv(CSVCont) Then
                        txbWindow.AppendText("CSV Data Save : FAIL" & vbCrLf)
                    End If
                    If TestError = False Then
                        FailMain()
                    Else
                        SuccessMain()
                    End If

                Else
                    ' A wrong start text shows only a message. Unlike the port and switch
                    ' failures, FailMain is not called, and the jig is never powered on, so
                    ' Jig_End is not called either.
                    MsgBox("잘못된 시작 명령어를 입력하였습니다.", vbExclamation, (Program_Name & Program_Version))
                End If

            Else
                FailMain()
                MsgBox("지그를 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version))
            End If
        Else
            FailMain()
            MsgBox("스코프와 스펙트럼을 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version))
        End If
        ' Reached on every path, including start-string and connection errors, so the scope I/O is
        ' cleared after each attempt, when a scope session was opened.
        myscope?.IO?.Clear()
        txbWindow.AppendText("[" & CStr(MeasureTimeAll(False)) & "ms] Test Play" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Production flow for RF/EP units. After power-on, AltoDataSetting builds the serial and
    ''' checks the unit's earlier step. The temperature, battery, RF and EP stages follow, then
    ''' DataWriteAL stores the unit's data in the device. The saves are chained: PostgreSQL row,
    ''' dbAltoSave, counters, then CSV. A failed save shows fail and skips every save after it.
    ''' </summary>
    Private Sub AltoFunctionPD()
        StartTime = MeasureTimeAll(True)            '시작시간 값 체크
        If StartSwitch Then                         '스코프와 스펙 연결되어 있는지 sw체크
            If JigSerial.IsOpen Then                '시리얼포트 확인하여 체크
                ' A wrong start text jumps to EndLine and skips Jig_End, because no power-on has
                ' happened yet.
                If txbBarcode.Text <> "[START]" Then '시작 문자열 확인
                    MsgBox("잘못된 시작 명령어를 입력하였습니다.", vbExclamation, (Program_Name & Program_Version)) : GoTo EndLine
                End If
                ' Same retry loop as the company flow. Here, however, a power-on or firmware
                ' failure jumps to NextLine, which only powers off: no database or CSV record is
                ' written and neither FailMain nor SuccessMain runs.
                For i As Decimal = 0 To nudOnRe.Value           '펌웨어 체크 ON/_OFF 테스트
                    If JigRun_On() Then GoTo NextLine        'ON명령어 호출
                    If FirmVerCheck() Then             '펌웨어 버전이 맞다면
                        Dim firmwareBytes() As Byte = Encoding.Unicode.GetBytes(TestData.Test_Firmware)
                        If firmwareBytes(0) < 57 Then
                            MsgBox("잘못된 펌웨어 버전입니다. 버전을 확인하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo NextLine
                        Else    '아니면 다시 진행
                            If i = nudOnRe.Value Then
                                MsgBox("전원 ON에 실패하였습니다. 다시 시도하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo NextLine    '아니면 다시 진행
                            End If
                        End If
                    Else
                        Exit For    '아니면 펌웨어 체크실패
                    End If
                Next
                ' A True from AltoDataSetting (the unit's step check stopped the run) ends the run
                ' through NextLine, with no records and no result display.
                If AltoDataSetting() = True Then
                    TestError = False
                    GoTo NextLine
                End If
                If TempTest() Then
                    TestError = False
                    GoTo DBSave
                End If          '온도 테스트
                If BatteryTest() Then
                    TestError = False
                    GoTo DBSave
                End If        '배터리 테스트
                If RFTestRun() Then
                    TestError = False
                    GoTo DBSave
                End If          'RF 테스트
                If EPTestRun() Then
                    TestError = False
                    GoTo DBSave
                End If          '덴트 업/다운 테스트
                ' Reached only when every stage passed. A failed write in the device still goes on
                ' to the saves, with the unit marked failed.
                If DataWriteAL() Then
                    TestError = False
                    GoTo DBSave
                End If      '전원 OFF후 시리얼 체크, 입력한 정보 리턴
DBSave:
                ' Each save runs only if the one before it succeeded. The CSV line is written
                ' last, after the counters have moved.
                If ALPD_PostReg() = True Then
                    If dbAltoSave() = True Then
                        If CountChanage() Then
                            ' Differs from the company line: it starts with the serial, adds the
                            ' cartridge temperature and battery, and carries no HF values.
                            Dim recoder As String = TestData.Test_Serial & "," & NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & TestData.Test_Temperature(TempData.DivTemp) & "," & TestData.Test_Temperature(TempData.CartTemp) & "," & TestData.Test_Battery & "," & TestData.Test_RFVRMS(0) & "," & TestData.Test_RFFreq(0) & "," & TestData.Test_RFVRMS(1) & "," & TestData.Test_RFFreq(1) & "," & TestData.Test_RFVRMS(2) & "," & TestData.Test_RFFreq(2) & "," & TestData.Test_EPVpp(0) & "," & TestData.Test_EPFreq(0) & "," & TestData.Test_EPPWidth(0) & "," & TestData.Test_EPNWidth(0) & "," & TestData.Test_EPVpp(1) & "," & TestData.Test_EPFreq(1) & "," & TestData.Test_EPPWidth(1) & "," & TestData.Test_EPNWidth(1) & "," & TestData.Test_EPVpp(2) & "," & TestData.Test_EPFreq(2) & "," & TestData.Test_EPPWidth(2) & "," & TestData.Test_EPNWidth(2) & "," & TestError            '테스트 수치 로그파일 기록
                            ' When the CSV save fails, only the log line is written; neither
                            ' FailMain nor SuccessMain runs for this unit.
                            If Save_Csv(recoder) Then
                                txbWindow.AppendText("CSV Data Save : FAIL" & vbCrLf)
                            Else
                                If TestError = False Then
                                    FailMain()
                                Else
                                    SuccessMain()
                                End If
                            End If
                        Else
                            FailMain()
                        End If
                    Else
                        FailMain()
                    End If
                Else
                    FailMain()
                End If
' Also reached by falling through after the saves, so every run that reached power-on ends with
' the unit switched off.
NextLine:
                Jig_End()                   '전원 OFF
            Else
                FailMain()                  '컴포트가 그냥 열려있지 않으면
                MsgBox("지그를 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version))
            End If
        Else
            FailMain()                      '스코프와 스펙이 연결이 안되어 있는지 확인
            MsgBox("스코프와 스펙트럼을 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version))
        End If
EndLine:
        myscope?.IO?.Clear()
        txbWindow.AppendText("[" & CStr(MeasureTimeAll(False)) & "ms] Test Play" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Writes the unit's phase-2 readings to the prods table, keyed by td_serial. It first asks
    ''' whether a row exists, then updates it or inserts a new one. It returns pgDBCommand's result
    ''' unchanged, and True when ckbPostgre is unchecked, so the PD save chain can go on without the
    ''' database.
    ''' </summary>
    Private Function ALPD_PostReg() As Boolean
        If ckbPostgre.Checked = True Then
            ' Single quotes in the serial are doubled so the value stays inside its SQL literal;
            ' for example AB'1 becomes 'AB''1'. The query returns one boolean column, which CBool
            ' turns into dbCheck.
            DBCmd = "select exists(select 1 from prods where td_serial = '" & Replace(TestData.Test_Serial, "'", "''") & "') AS A;"
            Dim dbCheck As Boolean = CBool(pgDBQueryScalar(DBCmd))

            If dbCheck = True Then
                ' Every p2_ column is overwritten and updated_at is set to NOW(), while created_at
                ' is left alone. A retested unit therefore keeps its first creation time and holds
                ' only its latest phase-2 results. TestError goes in as the text True or False.
                DBCmd = "UPDATE prods SET td_serial = '" & Replace(TestData.Test_Serial, "'", "''") & "', p2_jignum = '" & nudJigNum.Value & "', p2_testdate = '" & NowDate & "', p2_testtime = '" & NowTime & "', p2_result = '" & TestError & "', p2_rf1_vrms = '" & TestData.Test_RFVRMS(0) & "', p2_rf1_freq = '" & TestData.Test_RFFreq(0) & "', p2_rf2_vrms = '" & TestData.Test_RFVRMS(1) & "', p2_rf2_freq = '" & TestData.Test_RFFreq(1) & "', p2_rf3_vrms = '" & TestData.Test_RFVRMS(2) & "', p2_rf3_freq = '" & TestData.Test_RFFreq(2) & "', p2_mc1_vpp = '" & TestData.Test_MCVpp(0) & "', p2_mc1_freq = '" & TestData.Test_MCFreq(0) & "',p2_mc1_width = '" & TestData.Test_MCWidth(0) & "',p2_mc2_vpp = '" & TestData.Test_MCVpp(1) & "', p2_mc2_freq = '" & TestData.Test_MCFreq(1) & "',p2_mc2_width = '" & TestData.Test_MCWidth(1) & "',p2_ep1_vpp = '" & TestData.Test_EPVpp(0) & "',p2_ep1_freq = '" & TestData.Test_EPFreq(0) & "',p2_ep1_pwidth = '" & TestData.Test_EPPWidth(0) & "',p2_ep1_nwidth = '" & TestData.Test_EPNWidth(0) & "',p2_ep2_vpp = '" & TestData.Test_EPVpp(1) & "',p2_ep2_freq = '" & TestData.Test_EPFreq(1) & "',p2_ep2_pwidth = '" & TestData.Test_EPPWidth(1) & "',p2_ep2_nwidth = '" & TestData.Test_EPNWidth(1) & "',p2_ep3_vpp = '" & TestData.Test_EPVpp(2) & "',p2_ep3_freq = '" & TestData.Test_EPFreq(2) & "',p2_ep3_pwidth = '" & TestData.Test_EPPWidth(2) & "', p2_ep3_nwidth = '" & TestData.Test_EPNWidth(2) & "', updated_at = NOW() WHERE td_serial = '" & Replace(TestData.Test_Serial, "'", "''") & "';"
            Else
                ' A new row gets created_at and updated_at from the same NOW() call in the
                ' database.
                DBCmd = "INSERT INTO prods(td_serial, p2_jignum, p2_testdate, p2_testtime, p2_result, p2_rf1_vrms, p2_rf1_freq, p2_rf2_vrms, p2_rf2_freq, p2_rf3_vrms, p2_rf3_freq, p2_mc1_vpp, p2_mc1_freq,p2_mc1_width, p2_mc2_vpp, p2_mc2_freq, p2_mc2_width, p2_ep1_vpp, p2_ep1_freq, p2_ep1_pwidth, p2_ep1_nwidth, p2_ep2_vpp, p2_ep2_freq, p2_ep2_pwidth, p2_ep2_nwidth, p2_ep3_vpp, p2_ep3_freq, p2_ep3_pwidth, p2_ep3_nwidth, created_at, updated_at) VALUES('" & Replace(TestData.Test_Serial, "'", "''") & "', '" & nudJigNum.Value & "', '" & NowDate & "', '" & NowTime & "','" & TestError & "', '" & TestData.Test_RFVRMS(0) & "', '" & TestData.Test_RFFreq(0) & "', '" & TestData.Test_RFVRMS(1) & "', '" & TestData.Test_RFFreq(1) & "', '" & TestData.Test_RFVRMS(2) & "', '" & TestData.Test_RFFreq(2) & "', '" & TestData.Test_MCVpp(0) & "', '" & TestData.Test_MCFreq(0) & "', '" & TestData.Test_MCWidth(0) & "','" & TestData.Test_MCVpp(1) & "', '" & TestData.Test_MCFreq(1) & "', '" & TestData.Test_MCWidth(1) & "','" & TestData.Test_EPVpp(0) & "','" & TestData.Test_EPFreq(0) & "','" & TestData.Test_EPPWidth(0) & "','" & TestData.Test_EPNWidth(0) & "','" & TestData.Test_EPVpp(1) & "','" & TestData.Test_EPFreq(1) & "','" & TestData.Test_EPPWidth(1) & "','" & TestData.Test_EPNWidth(1) & "','" & TestData.Test_EPVpp(2) & "','" & TestData.Test_EPFreq(2) & "','" & TestData.Test_EPPWidth(2) & "','" & TestData.Test_EPNWidth(2) & "',NOW(),NOW());"
            End If

            If pgDBCommand(DBCmd) Then
                Return True
            Else
                Return False
            End If
        Else
            ' Returns True with the database switched off, so dbAltoSave, the counters and the CSV
            ' save still run.
            Return True
        End If
    End Function

    ''' <summary>
    ''' IQC flow for RF/EP boards, with buzzer checks between stages. The order is buzzer 0 after
    ''' power-on, temperature, RF, buzzer 1, EP, then buzzer 2. A buzzer failure powers off with no
    ''' records and no result display. A stage failure still goes to DBSave, where the board is
    ''' counted and saved.
    ''' </summary>
    Private Sub altoFunctionIQC()
        StartTime = MeasureTimeAll(True)            '시작시간 값 체크
        If StartSwitch Then                         '스코프와 스펙 연결되어 있는지 sw체크
            If JigSerial.IsOpen Then                '시리얼포트 확인하여 체크
                ' A wrong start text ends at EndLine without powering on or calling FailMain.
                If txbBarcode.Text <> "[START]" Then '시작 문자열 확인
                    MsgBox("잘못된 시작 명령어를 입력하였습니다.", vbExclamation, (Program_Name & Program_Version)) : GoTo EndLine
                End If
                For i As Decimal = 0 To nudOnRe.Value           '펌웨어 체크 ON/_OFF 테스트
                    If JigRun_On() Then GoTo NextLine        'ON명령어 호출
                    If FirmVerCheck() Then             '펌웨어 버전이 맞다면
                        Dim firmwareBytes() As Byte = Encoding.Unicode.GetBytes(TestData.Test_Firmware)
                        If firmwareBytes(0) < 57 Then
                            MsgBox("잘못된 펌웨어 버전입니다. 버전을 확인하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo NextLine
                        Else    '아니면 다시 진행
                            If i = nudOnRe.Value Then
                                MsgBox("전원 ON에 실패하였습니다. 다시 시도하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo NextLine    '아니면 다시 진행
                            End If
                        End If
                    Else
                        Exit For    '아니면 펌웨어 체크실패
                    End If
                Next
                ' A failing buzzer command jumps to NextLine; the readings taken so far are not
                ' saved.
                If BuzzerTestFunc(0) Then
                    TestError = False
                    GoTo NextLine
                End If
                delay_run(100)      '부저 테스트
                ' A stage that stops the run marks the unit failed and goes on to its records and
                ' the result display.
                If TempTest() Then TestError = False : GoTo DBSave         '온도 테스트
                If RFTestRun() Then TestError = False : GoTo DBSave          'RF 테스트
                If BuzzerTestFunc(1) Then
                    TestError = False
                    GoTo NextLine
                End If
                delay_run(100)      '부저 테스트
                If EPTestRun() Then TestError = False : GoTo DBSave          '덴트 업/다운 테스트
                If BuzzerTestFunc(2) Then
                    TestError = False
                    GoTo NextLine
                End If
DBSave:
                ' Counts every board that reaches DBSave, pass or fail. ALIQC_PostReg writes this
                ' value as board_num, so with todayCount at 0 the first saved board gets 1.
                todayCount += 1
                ' A True from saveLocalFile skips PostgreSQL, the CSV line, the counters and the
                ' result display, and only powers off.
                If saveLocalFile() Then GoTo NextLine
            Else
                ' Unlike the other flows, a closed jig port or an off switch shows only the
                ' message; FailMain is not called here.
                MsgBox("지그를 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo EndLine
            End If
        Else
            MsgBox("스코프와 스펙트럼을 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo EndLine
        End If
        ' Reached when the stages ran or stopped the run, and saveLocalFile returned False.
        If ALIQC_PostReg() Then
            txbWindow.AppendText("PostgreSQL Data Save : OK" & vbCrLf)
            ' Has no serial, battery or HF fields: date, time, firmware, device temperature, RF
            ' pairs, EP groups and TestError.
            Dim recoder As String = NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & TestData.Test_Temperature(TempData.DivTemp) & "," & TestData.Test_RFVRMS(0) & "," & TestData.Test_RFFreq(0) & "," & TestData.Test_RFVRMS(1) & "," & TestData.Test_RFFreq(1) & "," & TestData.Test_RFVRMS(2) & "," & TestData.Test_RFFreq(2) & "," & TestData.Test_EPVpp(0) & "," & TestData.Test_EPFreq(0) & "," & TestData.Test_EPPWidth(0) & "," & TestData.Test_EPNWidth(0) & "," & TestData.Test_EPVpp(1) & "," & TestData.Test_EPFreq(1) & "," & TestData.Test_EPPWidth(1) & "," & TestData.Test_EPNWidth(1) & "," & TestData.Test_EPVpp(2) & "," & TestData.Test_EPFreq(2) & "," & TestData.Test_EPPWidth(2) & "," & TestData.Test_EPNWidth(2) & "," & TestError            '테스트 수치 로그파일 기록
            If Save_Csv(recoder) Then
                txbWindow.AppendText("CSV Data Save : FAIL" & vbCrLf)
                FailMain()
            Else
                txbWindow.AppendText("CSV Data Save : OK" & vbCrLf)
                ' The counters move only after both PostgreSQL and the CSV line were saved. A
                ' counter save failure shows fail even for a passing board.
                If CountChanage() Then      '입력한 숫자 증가시키기
                    txbWindow.AppendText("Run Count Change Save : OK" & vbCrLf)
                    If TestError = False Then
                        FailMain()
                    Else
                        SuccessMain()
                    End If
                Else
                    txbWindow.AppendText("Run Count Change Save : FAIL" & vbCrLf)
                    FailMain()
                End If
            End If
        Else
            txbWindow.AppendText("PostgreSQL Data Save : FAIL" & vbCrLf)
            FailMain()
        End If

' Also reached by falling through after the saves, so each run that reached power-on ends with
' Jig_End.
NextLine:
        Jig_End()
EndLine:
        myscope?.IO?.Clear()
        txbWindow.AppendText("[" & CStr(MeasureTimeAll(False)) & "ms] Test Play" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Inserts one pcbs row per tested board. There is no existence check, so each run adds a row,
    ''' and boards are told apart by board_num (todayCount), date and time. Firmware quotes are
    ''' doubled for the SQL literal. Returns True when ckbPostgre is unchecked.
    ''' </summary>
    Private Function ALIQC_PostReg() As Boolean
        If ckbPostgre.Checked = True Then
            DBCmd = "INSERT INTO pcbs(
                                      jig_num
                                    , test_date
                                    , test_time
                                    , board_num
                                    , test_result
                                    , fw_ver
                                    , rf1_vrms
                                    , rf1_freq
                                    , rf2_vrms
                                    , rf2_freq
                                    , rf3_vrms
                                    , rf3_freq
                                    , ep1_vpp
                                    , ep1_freq
                                    , ep1_pwidth
                                    , ep1_nwidth
                                    , ep2_vpp
                                    , ep2_freq
                                    , ep2_pwidth
                                    , ep2_nwidth
                                    , ep3_vpp
                                    , ep3_freq
                                    , ep3_pwidth
                                    , ep3_nwidth
                                    , created_at, updated_at) " &
                "VALUES('" & nudJigNum.Value & "', '" & NowDate & "', '" & NowTime & "', '" & CStr(todayCount) & "', '" & TestError & "', '" & Replace(TestData.Test_Firmware, "'", "''") & "', '" & TestData.Test_RFVRMS(0) & "', '" & TestData.Test_RFFreq(0) & "', '" & TestData.Test_RFVRMS(1) & "', '" & TestData.Test_RFFreq(1) & "', '" & TestData.Test_RFVRMS(2) & "', '" & TestData.Test_RFFreq(2) & "', '" & TestData.Test_EPVpp(0) & "', '" & TestData.Test_EPFreq(0) & "', '" & TestData.Test_EPPWidth(0) & "', '" & TestData.Test_EPNWidth(0) & "', '" & TestData.Test_EPVpp(1) & "', '" & TestData.Test_EPFreq(1) & "', '" & TestData.Test_EPPWidth(1) & "', '" & TestData.Test_EPNWidth(1) & "', '" & TestData.Test_EPVpp(2) & "', '" & TestData.Test_EPFreq(2) & "', '" & TestData.Test_EPPWidth(2) & "', '" & TestData.Test_EPNWidth(2) & "', NOW(), NOW());"
            ' The result of pgDBCommand passes through unchanged; a False makes altoFunctionIQC
            ' show the database failure and FailMain.
            If pgDBCommand(DBCmd) Then
                Return True
            Else
                Return False
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Clears the last unit's results before the next: the state boxes, the unit's readings (sized
    ''' for what the stages and the CSV lines index), TestError back to True (pass), and the date
    ''' and time of the records.
    ''' </summary>
    Private Sub StartClear()
        ' Each listed container is cleared recursively by ClearBoxes, so text boxes nested in
        ' inner panels are reset too.
        For Each box As Control In {gbStep, gbIQC, gbAltoIQC, gbDSForm, gbHFTest, gbRFMCEP, Panel3}
            ClearBoxes(box)
        Next
        ' New Single(2) {} holds three zeros (indices 0 to 2) and New Single(1) {} holds two. A
        ' stage that never ran therefore writes 0 into the CSV and database fields it would have
        ' filled, rather than the last unit's value.
        TestData = New TestDataList With {.Test_Serial = "", .Test_Firmware = "",
            .Test_Temperature = New Double(2) {}, .Test_HFData = New Double(2) {}, .Test_HFInterval = New Single(1) {},
            .Test_RFVRMS = New Single(2) {}, .Test_RFFreq = New Short(2) {}, .Test_RFPWidth = New Single(2) {},
            .Test_RFNWidth = New Single(2) {}, .Test_MCVpp = New Single(1) {}, .Test_MCWidth = New Single(1) {},
            .Test_MCFreq = New Single(1) {}, .Test_EPVpp = New Single(2) {}, .Test_EPFreq = New Single(2) {},
            .Test_EPPWidth = New Single(2) {}, .Test_EPNWidth = New Single(2) {}}
        ' The unit counts as passing until some stage or save sets this False.
        TestError = True
        NowDate = Format(Now, "yyyy-MM-dd")
        NowTime = Format(Now, "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Walks the control tree depth first. Every TextBox except txbBarcode gets empty text and the
    ''' default window background. Any other control with children is searched in turn. Labels and
    ''' other leaf controls are left as they are.
    ''' </summary>
    Private Sub ClearBoxes(parent As Control)
        For Each c As Control In parent.Controls
            If TypeOf c Is TextBox And Not c Is txbBarcode Then
                c.Text = ""
                c.BackColor = SystemColors.Window
            ElseIf c.HasChildren Then
                ClearBoxes(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the flow of the chosen verification step, then waits for the next scan.
    ''' </summary>
    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        StartClear()
        ' Clicking with a formType not listed here only clears the state; no flow runs.
        Select Case formType
            Case formTypeList.iqcRFEP
                altoFunctionIQC()
            Case formTypeList.prdRFEP
                AltoFunctionPD()
            Case formTypeList.company
                CompanyFunction()
            Case formTypeList.iqcHFRFEP, formTypeList.iqcHF, formTypeList.iqcDsHF, formTypeList.prdHF, formTypeList.prdRFMCEP, formTypeList.prdDsHF
                StepFunction()
        End Select
        ' Runs after every flow, whatever its result, so the form waits with the cursor in the
        ' scan box for the next unit.
        TestStep = TestList.Wait
        txbBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Flow of the steps 1, 2, 4, 5, 6 and 8, in the form of the flows above: start checks, power-on
    ''' with retries, the step's stages, then its records, counts and CSV line. Steps 5 and 6 start
    ''' from a cartridge barcode and its TD data, the others from "[START]".
    ''' </summary>
    Private Sub StepFunction()
        StartTime = MeasureTimeAll(True)
        ' The checks are flat here and exit through GoTo, in the same order as the other flows.
        ' Neither failure reaches Jig_End, because power-on has not started.
        If StartSwitch = False Then
            FailMain()
            MsgBox("스코프와 스펙트럼을 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo EndLine
        End If
        If JigSerial.IsOpen = False Then
            FailMain()
            MsgBox("지그를 연결한 후 동작하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo EndLine
        End If
        ' For prdHF and prdRFMCEP, the scan must pass CheckTDSNHead. The trimmed scan then becomes
        ' the serial, and TDDataSearch loads that unit's TD data. A True from TDDataSearch shows
        ' fail and ends without powering on.
        If formType = formTypeList.prdHF Or formType = formTypeList.prdRFMCEP Then
            If CheckTDSNHead() = False Then
                MsgBox("잘못된 시작 명령어를 입력하였습니다.", vbExclamation, (Program_Name & Program_Version)) : GoTo EndLine
            End If
            TestData.Test_Serial = txbBarcode.Text.Trim()
            If TDDataSearch() Then
                FailMain() : GoTo EndLine
            End If
        ElseIf txbBarcode.Text <> "[START]" Then
            MsgBox("잘못된 시작 명령어를 입력하였습니다.", vbExclamation, (Program_Name & Program_Version)) : GoTo EndLine
        End If
        ' The same retry loop as the other flows. Failures jump to NextLine, which powers off
        ' without records or a result display.
        For i As Decimal = 0 To nudOnRe.Value
            If JigRun_On() Then GoTo NextLine
            If FirmVerCheck() Then
                Dim firmwareBytes() As Byte = Encoding.Unicode.GetBytes(TestData.Test_Firmware)
                If firmwareBytes(0) < 57 Then
                    MsgBox("잘못된 펌웨어 버전입니다. 버전을 확인하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo NextLine
                ElseIf i = nudOnRe.Value Then
                    MsgBox("전원 ON에 실패하였습니다. 다시 시도하여 주십시오.", vbCritical, (Program_Name & Program_Version)) : GoTo NextLine
                End If
            Else
                Exit For
            End If
        Next
        ' A stage that stops the run marks the unit failed and goes on to its records.
        If formType = formTypeList.iqcDsHF Or formType = formTypeList.prdHF Or formType = formTypeList.prdDsHF Then
            If BatteryTest() Then TestError = False : GoTo Save
        End If
        If formType <> formTypeList.prdRFMCEP Then
            If TempTest() Then TestError = False : GoTo Save
            If HFTestRun() Then GoTo Save
        End If
        If formType = formTypeList.iqcHFRFEP Or formType = formTypeList.prdRFMCEP Then
            If RFTestRun() Then GoTo Save
            ' AndAlso keeps MCTestRunSp from running at all for iqcHFRFEP.
            If formType = formTypeList.prdRFMCEP AndAlso MCTestRunSp() Then GoTo Save
            If EPTestRun() Then GoTo Save
        End If
        If formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
            If DataWriteAL() Then TestError = False : GoTo Save
        ElseIf formType = formTypeList.prdHF Then
            MeasureTimeFunc(True)
            MainTextChange("정보 입력중")
            TestStep = TestList.DataWrite
            TestRunningState(testRunningList.Running, Color.Yellow)
            ' OrElse stops at the first write that returns True, so ResetData must succeed before
            ' the serial is written, and the serial before the frequency and power. Those two come
            ' from the TD data through Val, which reads the leading number of the text, so "12abc"
            ' gives 12 and a non-numeric text gives 0.
            If ResetData() OrElse SerialWrite(TestData.Test_Serial) OrElse FreqWrite(Val(TDDataSet(TD_Data.Freq)), Val(TDDataSet(TD_Data.power))) Then
                TestRunningState(testRunningList.Fail, Color.Red)
                TestError = False
            Else
                TestRunningState(testRunningList.Success, Color.Green)
            End If
            txbWindow.AppendText("TD Data Write Time(ms) : " & MeasureTimeFunc(False) & vbCrLf)
        End If
Save:
        ' Only the two production types write to their databases here. The return values are not
        ' checked, so a failed database save does not change the result.
        If formType = formTypeList.prdHF Then
            dbHFSave()
        ElseIf formType = formTypeList.prdRFMCEP Then
            dbRFSave()
        End If
        TestStep = TestList.COUNT
        ' Every run that reaches Save moves the counters. A counter save failure marks the unit
        ' failed.
        If CountChanage() Then
            TestRunningState(testRunningList.Success, Color.Green)
        Else
            TestRunningState(testRunningList.Fail, Color.Red)
            TestError = False
        End If
        ' EP starts with its own comma, so it is appended directly after RF with no separator in
        ' between.
        Dim HF As String = String.Join(",", TestData.Test_HFData)
        Dim RF As String = TestData.Test_RFVRMS(0) & "," & TestData.Test_RFFreq(0) & "," & TestData.Test_RFVRMS(1) & "," & TestData.Test_RFFreq(1) & "," & TestData.Test_RFVRMS(2) & "," & TestData.Test_RFFreq(2)
        Dim EP As String = ""
        For n As Integer = 0 To 2
            EP &= "," & TestData.Test_EPVpp(n) & "," & TestData.Test_EPFreq(n) & "," & TestData.Test_EPPWidth(n) & "," & TestData.Test_EPNWidth(n)
        Next
        Dim recoder As String
        ' Case Else covers iqcDsHF and prdDsHF, the only other types routed to this flow; both get
        ' the battery-and-two-temperature layout without a serial.
        Select Case formType
            Case formTypeList.iqcHFRFEP
                recoder = NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & TestData.Test_Temperature(TempData.DivTemp) & "," & HF & "," & RF & EP
            Case formTypeList.iqcHF
                recoder = NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & TestData.Test_Temperature(TempData.DivTemp) & "," & HF
            Case formTypeList.prdHF
                recoder = TestData.Test_Serial & "," & NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & TestData.Test_Battery & "," & TestData.Test_Temperature(TempData.DivTemp) & "," & TestData.Test_Temperature(TempData.CartTemp) & "," & HF
            Case formTypeList.prdRFMCEP
                recoder = TestData.Test_Serial & "," & NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & RF
                ' Each MC channel is written as width, Vpp, frequency, an order different from the
                ' database columns (Vpp, frequency, width).
                For n As Integer = 0 To 1
                    recoder &= "," & TestData.Test_MCWidth(n) & "," & TestData.Test_MCVpp(n) & "," & TestData.Test_MCFreq(n)
                Next
                recoder &= EP
            Case Else
                recoder = NowDate & "," & NowTime & "," & TestData.Test_Firmware & "," & TestData.Test_Battery & "," & TestData.Test_Temperature(TempData.DivTemp) & "," & TestData.Test_Temperature(TempData.CartTemp) & "," & HF
        End Select
        ' TestError is always the last field. A CSV failure forces the fail display even when
        ' every stage passed.
        If Save_Csv(recoder & "," & TestError) Then
            txbWindow.AppendText("CSV Data Save : FAIL" & vbCrLf)
            FailMain()
        ElseIf TestError = False Then
            FailMain()
        Else
            SuccessMain()
        End If
NextLine:
        Jig_End()
EndLine:
        myscope?.IO?.Clear()
        txbWindow.AppendText("[" & CStr(MeasureTimeAll(False)) & "ms] Test Play" & vbCrLf)
    End Sub

    ''' <summary>
    ''' PD data before the tests: the unit's serial (model code, date, jig number and the day's next
    ''' count), its step so far from the NonTD table ("11" when it has no row yet) and whether it was
    ''' already recorded today. True ends the run.
    ''' </summary>
    Private Function AltoDataSetting() As Boolean
        ' Example: jig number 3 gives "03", and a day count text of "41" gives "0042"; an empty or
        ' non-numeric count reads as 0 through Val and gives "0001". The serial is built before
        ' any save, so it assumes txbDayCount still holds the count of the last saved unit.
        TestData.Test_Serial = ModelCode & Format(Now, "yyMMdd") & Format(nudJigNum.Value, "00") & Format(Val(txbDayCount.Text) + 1, "0000")
        txbWindow.AppendText("Serial : " & TestData.Test_Serial & vbCrLf)
        ' When NonTDExist is False, StepSearch runs, and a True from it ends the run before
        ' TDCompare. TDCompare runs in both of the other cases.
        If NonTDExist() Then
            TDDataSet(TD_Data.TestStep) = "11"
        ElseIf StepSearch() Then
            Return True
        End If
        TDCompare()
        Return False
    End Function

    ''' <summary>
    ''' Writes the unit's data to the device (wrsconf1: serial, model, date, jig, firmware, and for a
    ''' two-letter model code the cartridge type and battery) and checks the echo. True = fail.
    ''' </summary>
    Private Function DataWriteAL() As Boolean
        MeasureTimeFunc(True)
        MainTextChange("정보 입력중")
        TestStep = TestList.DataWrite
        TestRunningState(testRunningList.Running, Color.Yellow)
        Dim fields As String = TestData.Test_Serial & "," & ModelCode & "," & NowDate & "," & nudJigNum.Value & "," & TestData.Test_Firmware
        ' With a two-letter model code, the line has seven comma-separated fields instead of five.
        If ModelCode.Length = 2 Then fields &= "," & CartTypeName & "," & TestData.Test_Battery
        tmpCmdMessage = "wrsconf1"
        ' tmpCmdMessage and cmdMessage are shared with the other jig commands and must be set
        ' before SendData. The line sent has the form "[wrsconf1 serial,model,date,jig,firmware]".
        cmdMessage = "[" & tmpCmdMessage & " " & fields & "]"
        ' AndAlso reads a reply only when SendData returned False (sent). The reply must equal the
        ' fields text exactly, without the brackets or the command word; any other reply or a send
        ' failure falls through to the fail path.
        If SendData(cmdMessage) = False AndAlso PollingReceiveData(JIGDT_Timeout) = fields Then
            TestRunningState(testRunningList.Success, Color.Green)
            txbWindow.AppendText("Data Write Time(ms) : " & MeasureTimeFunc(False) & vbCrLf)
            Return False
        End If
        TestRunningState(testRunningList.Fail, Color.Red)
        txbWindow.AppendText("Data Write FAIL : " & MeasureTimeFunc(False) & vbCrLf)
        Return True
    End Function

    ''' <summary>
    ''' Moves the day's counters on screen (RFReCount for the RF records, IQCReCount for the rest) and
    ''' saves them. True = saved.
    ''' </summary>
    Private Function CountChanage() As Boolean
        ' Only prdRFMCEP and prdRFEP use RFReCount. Every other type, the IQC flows and the
        ' company flow included, moves the IQC counters.
        If formType = formTypeList.prdRFMCEP Or formType = formTypeList.prdRFEP Then
            RFReCount()
        Else
            IQCReCount()
        End If
        ' CountUpdate returns True on failure, so the result is negated to keep this function's
        ' True = saved.
        Return Not CountUpdate()
    End Function

    ''' <summary>
    ''' Sounds the jig's buzzer (0, 1 or 2). True = fail.
    ''' </summary>
    Private Function BuzzerTestFunc(buzzNum As Short) As Boolean
        tmpCmdMessage = "runbuzz"
        ' For example, buzzNum 1 sends "[runbuzz 1]".
        cmdMessage = "[" & tmpCmdMessage & " " & buzzNum & "]"
        If SendData(cmdMessage) = True Then
            Return True
        End If
        ' Only a reply equal to "sucess", spelled that way, passes. Any other text, including
        ' whatever PollingReceiveData returns after its timeout, counts as a failure.
        Return PollingReceiveData(JIGDT_Timeout) <> "sucess"
    End Function
#End Region
End Class
