' Runs the main form's device test stages: power on and end the jig session over serial, MC and EP
' waveform checks through an oscilloscope, and battery and temperature readings. Each stage starts
' its timer with MeasureTimeFunc(True), sets TestStep and a running state, and stores readings in
' TestData before judging them against limits typed into text boxes. A True return means the stage
' stopped. The MC and EP stages still return False when a reading is out of limits and report it
' through TestRunningState only. The battery and temperature stages return True for out-of-limit
' readings too.
Imports System.IO.Ports
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports M2Mqtt
Imports M2Mqtt.Messages
Imports System.Net.Sockets
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The wait that JigRun_On passes to delay_run after DeviceOn succeeds and before the power-on
    ''' time is logged.
    ''' </summary>
    Public JIGON_Delay As Short

    ''' <summary>
    ''' These are the limit boxes for EPTestRun's Vpp check and BatteryTest's inclusive range. Their
    ''' text must convert to a number, or the comparison throws.
    ''' </summary>
    Private EPVppMin As TextBox
    Private EPVppMax As TextBox
    Private BatCapacityMin As TextBox
    Private BatCapacityMax As TextBox

    ''' <summary>
    ''' RunMC receives nudMCFVRun's value on both passes. The txbMC boxes are MCTestRunSp's
    ''' inclusive limits: VP bounds Vpp, Fr bounds frequency and DY bounds the width reading.
    ''' txbVolt shows the battery reading.
    ''' </summary>
    Friend WithEvents nudMCFVRun As System.Windows.Forms.NumericUpDown
    Friend WithEvents txbMCDYmax As System.Windows.Forms.TextBox
    Friend WithEvents txbMCDYmin As System.Windows.Forms.TextBox
    Friend WithEvents txbMCVPmax As System.Windows.Forms.TextBox
    Friend WithEvents txbMCVPmin As System.Windows.Forms.TextBox
    Friend WithEvents txbVolt As System.Windows.Forms.TextBox
    Friend WithEvents txbMCFrmax As System.Windows.Forms.TextBox
    Friend WithEvents txbMCFrmin As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Returns True only when the run is aborted by setup, a scope "error" reply, RunMC failing or
    ''' an exception. An out-of-limit reading returns False and only sets TestRunningState to Fail,
    ''' so the return value alone does not tell a pass from a fail.
    ''' </summary>
    Public Function MCTestRunSp() As Boolean
        Try

            MeasureTimeFunc(True)
            MainTextChange("미세전류 측정중")
            TestStep = TestList.MC
            TestRunningState(testRunningList.Running, Color.Yellow)

            Dim scopeResult As String
            Dim trigStr As String
            trigStr = "NWIDth"
            Dim Fail_checked As Boolean
            Fail_checked = False
            ' Both passes are zeroed first, so an abort part-way through leaves 0 in TestData
            ' rather than the previous unit's readings.
            For i As Integer = 0 To 1
                TestData.Test_MCVpp(i) = 0
                TestData.Test_MCWidth(i) = 0
                TestData.Test_MCFreq(i) = 0
            Next
            ' MC_Setting and TestMode_On use the same convention as the stages here: True means
            ' failure, and the run aborts before any acquisition.
            If MC_Setting() Then
                GoTo RunAbort
            End If
            If TestMode_On(3) Then
                GoTo RunAbort
            End If

            For i As Integer = 0 To 1
                ' Pass 0 measures negative width on the current trigger slope. Pass 1 first sets
                ' the slope to NEG and then measures positive width instead.
                If i = 1 Then
                    If Not TrigSlope_Set("NEG") Then
                        GoTo RunAbort
                    End If
                    trigStr = "PWIDth"
                End If

                ' Arms a single acquisition before RunMC drives the device, so the queries that
                ' follow read that captured trace.
                ScopeMoudule.DoCommand(":Single")

                If RunMC(i, nudMCFVRun.Value) Then
                    GoTo RunAbort
                End If

                ' Any reply containing "error", in any case, aborts the whole run rather than
                ' failing just this pass.
                scopeResult = ScopeMoudule.DoQueryString(":MEASure:" & trigStr & "? CHANnel" & nudMCCh.Value)
                If InStr(1, scopeResult.ToLower, "error") > 0 Then
                    GoTo RunAbort
                End If
                ' ToString("f12") rounds to 12 decimals, and the multiply converts the string back
                ' to a number. For example, a reply of "2.5E-04" becomes 0.25.
                TestData.Test_MCWidth(i) = Convert.ToDouble(scopeResult).ToString("f12") * 1000
                scopeResult = ScopeMoudule.DoQueryString(":MEASure:VPP? CHANnel" & nudMCCh.Value)
                If InStr(1, scopeResult.ToLower, "error") > 0 Then
                    GoTo RunAbort
                End If
                TestData.Test_MCVpp(i) = CSng(Convert.ToDouble(scopeResult).ToString("f12"))
                scopeResult = ScopeMoudule.DoQueryString(":MEASure:FREQuency? CHANnel" & nudMCCh.Value)
                If InStr(1, scopeResult.ToLower, "error") > 0 Then
                    GoTo RunAbort
                End If
                TestData.Test_MCFreq(i) = CSng(Convert.ToDouble(scopeResult).ToString("f12"))

                ' An out-of-limit value on either pass marks the run failed but does not stop the
                ' loop, so both passes are measured and logged. Non-numeric limit text makes CDbl
                ' throw, which ends in the Catch abort.
                If TestData.Test_MCVpp(i) < CDbl(txbMCVPmin.Text) Or TestData.Test_MCVpp(i) > CDbl(txbMCVPmax.Text) Or
                    TestData.Test_MCFreq(i) < CDbl(txbMCFrmin.Text) Or TestData.Test_MCFreq(i) > CDbl(txbMCFrmax.Text) Or
                    TestData.Test_MCWidth(i) < CDbl(txbMCDYmin.Text) Or TestData.Test_MCWidth(i) > CDbl(txbMCDYmax.Text) Then
                    txbWindow.AppendText("Run MC FAIL" & i & " : " & TestData.Test_MCVpp(i) & "/" & TestData.Test_MCFreq(i) & "/" & TestData.Test_MCWidth(i) & vbNewLine)
                    Fail_checked = True
                Else
                    txbWindow.AppendText("Run MC " & i & " : " & TestData.Test_MCVpp(i) & "/" & TestData.Test_MCFreq(i) & "/" & TestData.Test_MCWidth(i) & vbNewLine)
                End If
            Next

            If Fail_checked Then
                TestRunningState(testRunningList.Fail, Color.Red)
                TestError = False
            Else
                TestRunningState(testRunningList.Success, Color.Green)
            End If
            txbWindow.AppendText("MC Test Full Time : " & MeasureTimeFunc(False) & vbNewLine)
        Catch ex As Exception
            txbWindow.AppendText("MC Try Error : " & ex.Message & vbNewLine)
            GoTo RunAbort
        End Try
        ' This line is reached after both passes whether they passed or failed; only the RunAbort
        ' path below returns True.
        Return False
' Shared exit for setup failures, scope error replies, RunMC failure and exceptions. It marks the
' stage failed and stops the timer.
RunAbort:
        txbWindow.AppendText("Run MC FAIL" & vbNewLine)
        TestRunningState(testRunningList.Fail, Color.Red)
        TestError = False
        MeasureTimeFunc(False)
        Return True
    End Function

    ''' <summary>
    ''' Calls EndTest up to maxRetries + 1 = 3 times; a True result means that attempt failed.
    ''' Between failures it waits 1 s and flushes both serial buffers, so stale bytes from the
    ''' failed exchange are not read as the next reply. After the third failure it falls back to
    ''' ForceJigShutdown. Nothing is returned, so callers cannot tell how it ended.
    ''' </summary>
    Private Sub Jig_End()
        Dim maxRetries As Integer = 2

        For retryCount As Integer = 0 To maxRetries
            txbWindow.AppendText($"JIG 종료 시도 {retryCount + 1}/{maxRetries + 1}" & vbNewLine)

            If EndTest() = True Then
                txbWindow.AppendText($"JIG Serial Test End : FAIL (시도 {retryCount + 1})" & vbNewLine)

                If retryCount < maxRetries Then
                    Thread.Sleep(1000)
                    If JigSerial IsNot Nothing AndAlso JigSerial.IsOpen Then
                        JigSerial.DiscardInBuffer()
                        JigSerial.DiscardOutBuffer()
                        Thread.Sleep(200)
                    End If
                    Continue For
                Else
                    txbWindow.AppendText("JIG 정상 종료 실패 - 강제 종료 실행" & vbNewLine)
                    ForceJigShutdown()
                    Exit For
                End If
            Else
                txbWindow.AppendText("JIG Serial Test End : Success" & vbNewLine)
                Exit For
            End If
        Next
    End Sub


    ''' <summary>
    ''' If JigSerial is Nothing or closed, this only logs. Otherwise it sends each end command,
    ''' ignoring failures of single commands, then closes the port and reopens it after 1 s.
    ''' Exceptions are logged here rather than passed back to Jig_End.
    ''' </summary>
    Private Sub ForceJigShutdown()
        Try
            txbWindow.AppendText("강제 JIG 종료 시작" & vbNewLine)

            If JigSerial IsNot Nothing AndAlso JigSerial.IsOpen Then
                Dim forceEndCommands As String() = {"[endmft]"}

                For Each endCmd In forceEndCommands
                    Try
                        SendData(endCmd)
                        ' The 500 ms pause after each command comes before the port is closed
                        ' below.
                        Thread.Sleep(500)
                        txbWindow.AppendText($"강제 종료 명령 전송: {endCmd}" & vbNewLine)
                    Catch
                        ' 개별 명령 실패는 무시
                    End Try
                Next

                ' 시리얼 포트 강제 재설정
                Try
                    ' The name and baud rate are read before Close and written back before Open,
                    ' so the reopened port uses the same ones.
                    Dim portName As String = JigSerial.PortName
                    Dim baudRate As Integer = JigSerial.BaudRate

                    JigSerial.Close()
                    Thread.Sleep(1000)

                    JigSerial.PortName = portName
                    JigSerial.BaudRate = baudRate
                    JigSerial.Open()

                    txbWindow.AppendText("시리얼 포트 재연결 완료" & vbNewLine)
                Catch ex As Exception
                    txbWindow.AppendText($"시리얼 포트 재연결 실패: {ex.Message}" & vbNewLine)
                End Try
            End If

        Catch ex As Exception
            txbWindow.AppendText($"강제 종료 중 오류: {ex.Message}" & vbNewLine)
        End Try
    End Sub


    ''' <summary>
    ''' Measures three EP channels in order, giving each up to nudEPRe.Value + 1 attempts; a setting
    ''' of 2 allows 3 tries. Each attempt checks Vpp, then frequency, then the width difference, and
    ''' the first passing attempt marks the channel SUCCESS. Returns False when it runs to the end,
    ''' pass or fail, and True only through RunFail or RunAbort.
    ''' </summary>
    Public Function EPTestRun() As Boolean
        Dim scopeResult As String
        Dim fail_checked As Boolean

        ' Declared at function scope rather than as the For variable, so the RunFail label can
        ' still read the channel index.
        Dim i As Short = 0
        Try
            TestStep = TestList.EP
            MeasureTimeFunc(True)
            MainTextChange("EP 측정중")
            TestRunningState(testRunningList.Running, Color.Yellow)

            fail_checked = False

            ' ReDim without Preserve creates new arrays with indices 0 to 2, one slot per channel,
            ' replacing whatever TestData held.
            ReDim TestData.Test_EPVpp(2)
            ReDim TestData.Test_EPFreq(2)
            ReDim TestData.Test_EPPWidth(2)
            ReDim TestData.Test_EPNWidth(2)

            For idx As Integer = 0 To 2
                TestData.Test_EPVpp(idx) = 0
                TestData.Test_EPFreq(idx) = 0
                TestData.Test_EPPWidth(idx) = 0
                TestData.Test_EPNWidth(idx) = 0
            Next
            If EP_Setting() Then
                GoTo RunAbort
            End If
            If TestMode_On(4) Then
                GoTo RunAbort
            End If

            For i = 0 To 2
                For j As Decimal = 0 To nudEPRe.Value
                    epTestState(i)
                    ScopeMoudule.DoCommand(":Single")
                    ' Val turns the channel's set frequency into a number and gives 0 for
                    ' non-numeric text instead of throwing. A True result from RunEP jumps to
                    ' RunFail and marks this channel FAIL.
                    If RunEP(Val(EPFreq(i).Text)) Then
                        GoTo RunFail
                    End If

                    scopeResult = ScopeMoudule.DoQueryString(":MEASure:VPP? CHANnel" & nudEPCh.Value)
                    If InStr(1, scopeResult.ToLower, "error") > 0 Then
                        GoTo RunFail
                    End If
                    TestData.Test_EPVpp(i) = CSng(Convert.ToDouble(scopeResult).ToString("f12"))
                    ' A Vpp outside limits fails the channel on the attempt it happens, not only
                    ' on the last one, and ends its attempts. The limit text is converted to a
                    ' number for the compare, so non-numeric text throws and goes to the Catch.
                    If TestData.Test_EPVpp(i) < EPVppMin.Text Or TestData.Test_EPVpp(i) > EPVppMax.Text Then
                        txbWindow.AppendText("Run EP VPP FAIL" & i & " : " & TestData.Test_EPVpp(i) & vbNewLine)
                        epTestFail(i)
                        fail_checked = True
                        Exit For
                    Else
                        scopeResult = ScopeMoudule.DoQueryString(":MEASure:FREQuency? CHANnel" & nudEPCh.Value)
                        If InStr(1, scopeResult.ToLower, "error") > 0 Then
                            GoTo RunFail
                        End If
                        ' The reading and the set value are both divided by 10000 and rounded to
                        ' whole numbers before comparing. For example, a set value of 100000 gives
                        ' 10; a reading of 104000 gives 10.4, rounds to 10 and passes, while
                        ' 106000 gives 10.6, rounds to 11 and fails. Math.Round rounds exact
                        ' halves to even. The stored value stays divided.
                        TestData.Test_EPFreq(i) = Convert.ToDouble(scopeResult).ToString("f12") / 10000
                        If Math.Round(TestData.Test_EPFreq(i), 0) <> Math.Round(CSng(EPFreq(i).Text) / 10000, 0) Then
                            txbWindow.AppendText("Run EP FREQ FAIL" & i & " : " & TestData.Test_EPFreq(i) & vbNewLine)
                            ' A frequency miss fails the channel only on the last attempt. Earlier
                            ' misses go to the next attempt without reading the widths.
                            If j = nudEPRe.Value Then
                                epTestFail(i)
                                fail_checked = True
                            End If
                        Else
                            scopeResult = ScopeMoudule.DoQueryString(":MEASure:NWIDth? CHANnel" & nudEPCh.Value)
                            If InStr(1, scopeResult.ToLower, "error") > 0 Then
                                GoTo RunFail
                            End If
                            ' Both widths are scaled by 1000000. For example, replies of 5.2E-05
                            ' and 4.8E-05 become 52 and 48.
                            TestData.Test_EPNWidth(i) = Convert.ToDouble(scopeResult).ToString("f12") * 1000000
                            scopeResult = ScopeMoudule.DoQueryString(":MEASure:PWIDth? CHANnel" & nudEPCh.Value)
                            If InStr(1, scopeResult.ToLower, "error") > 0 Then
                                GoTo RunFail
                            End If
                            TestData.Test_EPPWidth(i) = Convert.ToDouble(scopeResult).ToString("f12") * 1000000
                            ' The check uses the absolute difference between the positive and
                            ' negative widths, not either width alone. With 52 and 48 the
                            ' difference is 4, which must lie within EPWidthMin(i) to
                            ' EPWidthMax(i) inclusive. Val reads non-numeric limit text as 0.
                            If Math.Abs(TestData.Test_EPPWidth(i) - TestData.Test_EPNWidth(i)) < Val(EPWidthMin(i).Text) Or Math.Abs(TestData.Test_EPPWidth(i) - TestData.Test_EPNWidth(i)) > Val(EPWidthMax(i).Text) Then
                                txbWindow.AppendText("Run EP WIDTH FAIL" & i & " : " & TestData.Test_EPNWidth(i) & "/" & TestData.Test_EPPWidth(i) & vbNewLine)
                                ' As with frequency, only the final attempt fails the channel;
                                ' earlier width misses retry.
                                If j = nudEPRe.Value Then
                                    epTestFail(i)
                                    fail_checked = True
                                    Exit For
                                End If
                            Else
                                txbWindow.AppendText("Run EP " & i & " : " & TestData.Test_EPVpp(i) & "/" & TestData.Test_EPFreq(i) & "/" & TestData.Test_EPNWidth(i) & "/" & TestData.Test_EPPWidth(i) & vbNewLine)
                                epTestSuccess(i)
                                Exit For
                            End If
                        End If
                    End If
                Next
                ' A failed channel ends the run here, so later channels are not measured and their
                ' boxes keep whatever they showed before.
                If fail_checked Then
                    Exit For
                End If
            Next

            If fail_checked Then
                TestRunningState(testRunningList.Fail, Color.Red)
                TestError = False
            Else
                TestRunningState(testRunningList.Success, Color.Green)
            End If
            txbWindow.AppendText("EP Test Full Time : " & MeasureTimeFunc(False) & vbNewLine)

            EPTestRun = False
            Exit Function
        Catch ex As Exception
            txbWindow.AppendText("EP Try Error : " & ex.Message & " : " & vbNewLine)

            GoTo RunAbort
        End Try
' Entered with i still set to the channel in progress, so that channel's box is shown as FAIL.
' Setup failures and exceptions jump straight to RunAbort, which leaves the channel boxes
' alone.
RunFail:
        epTestFail(i)
RunAbort:
        txbWindow.AppendText("Run EP FAIL" & vbNewLine)
        TestRunningState(testRunningList.Fail, Color.Red)
        TestError = False
        MeasureTimeFunc(False)
        EPTestRun = True
    End Function

    ''' <summary>
    ''' Chooses the box set by formType: prdRFMCEP uses txbEPtest, prdRFEP, iqcRFEP and company use
    ''' txbAlIQCEP_, and every other form type uses txbIQCEP. A cnt other than 0 or 1 goes to the
    ''' third box. Refresh repaints at once instead of waiting for the message loop.
    ''' </summary>
    Private Sub epTestState(ByVal cnt As Short)
        If formType = formTypeList.prdRFMCEP Then
            If cnt = 0 Then
                txbEPtest1.Text = "진행중"
                txbEPtest1.BackColor = Color.Yellow
                txbEPtest1.Refresh()
            ElseIf cnt = 1 Then
                txbEPtest2.Text = "진행중"
                txbEPtest2.BackColor = Color.Yellow
                txbEPtest2.Refresh()
            Else
                txbEPtest3.Text = "진행중"
                txbEPtest3.BackColor = Color.Yellow
                txbEPtest3.Refresh()
            End If
        ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.iqcRFEP Or formType = formTypeList.company Then
            If cnt = 0 Then
                txbAlIQCEP_1.Text = "진행중"
                txbAlIQCEP_1.BackColor = Color.Yellow
                txbAlIQCEP_1.Refresh()
            ElseIf cnt = 1 Then
                txbAlIQCEP_2.Text = "진행중"
                txbAlIQCEP_2.BackColor = Color.Yellow
                txbAlIQCEP_2.Refresh()
            Else
                txbAlIQCEP_3.Text = "진행중"
                txbAlIQCEP_3.BackColor = Color.Yellow
                txbAlIQCEP_3.Refresh()
            End If
        Else
            If cnt = 0 Then
                txbIQCEP1.Text = "진행중"
                txbIQCEP1.BackColor = Color.Yellow
                txbIQCEP1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCEP2.Text = "진행중"
                txbIQCEP2.BackColor = Color.Yellow
                txbIQCEP2.Refresh()
            Else
                txbIQCEP3.Text = "진행중"
                txbIQCEP3.BackColor = Color.Yellow
                txbIQCEP3.Refresh()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Uses the same box mapping as epTestState to show FAIL in red. It is called for a failed
    ''' channel and from the RunFail label.
    ''' </summary>
    Private Sub epTestFail(ByVal cnt As Short)
        If formType = formTypeList.prdRFMCEP Then
            If cnt = 0 Then
                txbEPtest1.Text = "FAIL"
                txbEPtest1.BackColor = Color.Red
                txbEPtest1.Refresh()
            ElseIf cnt = 1 Then
                txbEPtest2.Text = "FAIL"
                txbEPtest2.BackColor = Color.Red
                txbEPtest2.Refresh()
            Else
                txbEPtest3.Text = "FAIL"
                txbEPtest3.BackColor = Color.Red
                txbEPtest3.Refresh()
            End If
        ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.iqcRFEP Or formType = formTypeList.company Then
            If cnt = 0 Then
                txbAlIQCEP_1.Text = "FAIL"
                txbAlIQCEP_1.BackColor = Color.Red
                txbAlIQCEP_1.Refresh()
            ElseIf cnt = 1 Then
                txbAlIQCEP_2.Text = "FAIL"
                txbAlIQCEP_2.BackColor = Color.Red
                txbAlIQCEP_2.Refresh()
            Else
                txbAlIQCEP_3.Text = "FAIL"
                txbAlIQCEP_3.BackColor = Color.Red
                txbAlIQCEP_3.Refresh()
            End If
        Else
            If cnt = 0 Then
                txbIQCEP1.Text = "FAIL"
                txbIQCEP1.BackColor = Color.Red
                txbIQCEP1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCEP2.Text = "FAIL"
                txbIQCEP2.BackColor = Color.Red
                txbIQCEP2.Refresh()
            Else
                txbIQCEP3.Text = "FAIL"
                txbIQCEP3.BackColor = Color.Red
                txbIQCEP3.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same box mapping as epTestState to show SUCCESS in green when a channel attempt
    ''' passes.
    ''' </summary>
    Private Sub epTestSuccess(ByVal cnt As Short)
        If formType = formTypeList.prdRFMCEP Then
            If cnt = 0 Then
                txbEPtest1.Text = "SUCCESS"
                txbEPtest1.BackColor = Color.Green
                txbEPtest1.Refresh()
            ElseIf cnt = 1 Then
                txbEPtest2.Text = "SUCCESS"
                txbEPtest2.BackColor = Color.Green
                txbEPtest2.Refresh()
            Else
                txbEPtest3.Text = "SUCCESS"
                txbEPtest3.BackColor = Color.Green
                txbEPtest3.Refresh()
            End If
        ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.iqcRFEP Or formType = formTypeList.company Then
            If cnt = 0 Then
                txbAlIQCEP_1.Text = "SUCCESS"
                txbAlIQCEP_1.BackColor = Color.Green
                txbAlIQCEP_1.Refresh()
            ElseIf cnt = 1 Then
                txbAlIQCEP_2.Text = "SUCCESS"
                txbAlIQCEP_2.BackColor = Color.Green
                txbAlIQCEP_2.Refresh()
            Else
                txbAlIQCEP_3.Text = "SUCCESS"
                txbAlIQCEP_3.BackColor = Color.Green
                txbAlIQCEP_3.Refresh()
            End If
        Else
            If cnt = 0 Then
                txbIQCEP1.Text = "SUCCESS"
                txbIQCEP1.BackColor = Color.Green
                txbIQCEP1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCEP2.Text = "SUCCESS"
                txbIQCEP2.BackColor = Color.Green
                txbIQCEP2.Refresh()
            Else
                txbIQCEP3.Text = "SUCCESS"
                txbIQCEP3.BackColor = Color.Green
                txbIQCEP3.Refresh()
            End If
        End If
    End Sub

    '전원 지그 신호 전송
    Private Function JigRun_On() As Boolean
        ' Returns True on failure, after showing the operator a message box. Returns False after
        ' the JIGON_Delay wait once DeviceOn succeeds.
        Try
            MeasureTimeFunc(True)
            TestStep = TestList.Start
            MainTextChange("전원 ON")
            ' Jig_End runs only when TestMode_On(0) returns False, which is the success result
            ' elsewhere in this file, so the jig session is ended before DeviceOn is tried.
            If TestMode_On(0) = False Then
                Jig_End()
            End If
            If DeviceOn() Then
                txbWindow.AppendText("JIG Product Device ON : FAIL" & vbNewLine)
                MsgBox("제품과의 연결이 올바르지 않습니다. 연결 상태를 확인하여 주십시오.", MsgBoxStyle.Critical, Program_Name & Program_Version)
                MeasureTimeFunc(False)
                Return True
            End If
            delay_run(JIGON_Delay)
            txbWindow.AppendText("JIG On Full Time(ms) : " & MeasureTimeFunc(False) & vbNewLine)
        Catch ex As Exception
            txbWindow.AppendText("JIG Product Device ON : FAIL" & vbNewLine)
            MsgBox("JIG ON_오류 발생 ! : " & ex.Message, MsgBoxStyle.Critical)
            Return True
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reads the battery value from RunBattery, shows it in txbVolt and passes when it lies within
    ''' BatCapacityMin to BatCapacityMax inclusive. Unlike MC and EP, an out-of-range reading
    ''' returns True, the same as a connection error.
    ''' </summary>
    Private Function BatteryTest() As Boolean
        MeasureTimeFunc(True)
        MainTextChange("배터리 측정중")
        TestStep = TestList.Battey
        TestRunningState(testRunningList.Running, Color.Yellow)
        ' Reset before the read, so a failed read leaves 0 rather than the previous reading.
        TestData.Test_Battery = 0
        Try
            Dim Bat_Data As String
            Bat_Data = RunBattery()
            ' "conerror" is the connection-failure reply from RunBattery. It is checked before
            ' CSng, which would throw on it.
            If Bat_Data = "conerror" Then
                txbWindow.AppendText("JIG Serial Battery Test Connect Error " & vbNewLine)
                TestRunningState(testRunningList.Fail, Color.Red)
                MeasureTimeFunc(False)
                Return True
            End If
            TestData.Test_Battery = CSng(Bat_Data)
            txbVolt.Text = TestData.Test_Battery
            If TestData.Test_Battery >= CSng(BatCapacityMin.Text) And TestData.Test_Battery <= CSng(BatCapacityMax.Text) Then
                txbVolt.ForeColor = Color.Blue
                TestRunningState(testRunningList.Success, Color.Green)
                txbWindow.AppendText("Battery Volt Check : " & MeasureTimeFunc(False) & vbNewLine)
                Return False
            Else
                txbVolt.ForeColor = Color.Red
                TestRunningState(testRunningList.Fail, Color.Red)
                txbWindow.AppendText("Battery Volt Check FAIL : " & MeasureTimeFunc(False) & vbNewLine)
                Return True
            End If
        Catch ex As InvalidCastException
            txbWindow.AppendText("JIG Serial Battery Test Min Or Max Result Error : TimeOut" & vbNewLine)
            TestRunningState(testRunningList.Fail, Color.Red)
            MeasureTimeFunc(False)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Reads a comma-separated temperature reply, stores each field in TestData.Test_Temperature
    ''' and shows it in TempSet, then applies the limits that TempCheck selects. Returns True on a
    ''' connection error, a malformed reply or an out-of-range value. There is no Try here, so a
    ''' non-numeric field or limit text throws out to the caller.
    ''' </summary>
    Private Function TempTest() As Boolean
        Dim fail_checked As Boolean
        Dim Temp_Data As String
        Dim Temp_Field As String

        MeasureTimeFunc(True)
        MainTextChange("온도 데이터 측정중")
        TestStep = TestList.Temp
        TestRunningState(testRunningList.Running, Color.Yellow)

        Temp_Data = RunTemp()
        If Temp_Data = "conerror" Then
            MsgBox("제품과의 연결이 올바르지 않습니다. 연결 상태를 확인하여 주십시오.", MsgBoxStyle.Critical, Program_Name & Program_Version)
            MeasureTimeFunc(False)
            TestRunningState(testRunningList.Fail, Color.Red)
            Return True
        End If
        fail_checked = False
        Dim values As String() = Split(Temp_Data, ",")
        Dim upper_val As Short = UBound(values)
        ' Only replies with 2 or 3 fields are accepted (UBound 1 or 2). A single value or four or
        ' more fields is treated as a connection fault.
        If (upper_val <> 0) And (upper_val = 1 Or upper_val = 2) Then
            For i As Integer = 0 To upper_val
                ' Fields are taken from the front. "25.3,30.1,28.0" gives "25.3" with "30.1,28.0"
                ' left, then "30.1" with "28.0" left, and the last field is the whole remainder.
                If i = upper_val Then
                    Temp_Field = Mid(Temp_Data, 1, Temp_Data.Length)
                Else
                    Temp_Field = Mid(Temp_Data, 1, InStr(Temp_Data, ",") - 1)
                    Temp_Data = Mid(Temp_Data, InStr(Temp_Data, ",") + 1, Temp_Data.Length)
                End If

                ' A field longer than five characters is stored as 0 instead of being parsed; for
                ' example, "-12.345" has 7 characters and becomes 0. That 0 fails unless the
                ' limits strictly bracket 0.
                If Temp_Field.Length > 5 Then
                    TestData.Test_Temperature(i) = 0
                Else
                    TestData.Test_Temperature(i) = CDbl(Temp_Field)
                End If
                TempSet(i).Text = TestData.Test_Temperature(i)
            Next
        Else
            txbWindow.AppendText("Temperature Test Connecter Error : " & vbNewLine)
            MeasureTimeFunc(False)
            TestRunningState(testRunningList.Fail, Color.Red)
            Return True
        End If
        ' When TempCheck is True, only the DivTemp slot is judged, and the CartTemp slot in
        ' TestData is zeroed afterwards while its box still shows the parsed value. Otherwise
        ' slots 0 and 1 are judged, and a third field, if present, is stored and shown but not
        ' judged.
        If TempCheck() Then
            ' The bounds are exclusive, unlike the MC and battery checks: a value equal to the min
            ' or max fails. For example, a min of 20 and a reading of 20 turns red.
            If TestData.Test_Temperature(TempData.DivTemp) <= CSng(TmpMin(TempData.DivTemp).Text) Or TestData.Test_Temperature(TempData.DivTemp) >= CSng(TmpMax(TempData.DivTemp).Text) Then
                TempSet(TempData.DivTemp).ForeColor = Color.Red
                fail_checked = True
            Else
                TempSet(TempData.DivTemp).ForeColor = Color.Blue
            End If
            TestData.Test_Temperature(TempData.CartTemp) = 0
        Else
            For i As Integer = 0 To 1
                If TestData.Test_Temperature(i) <= CSng(TmpMin(i).Text) Or TestData.Test_Temperature(i) >= CSng(TmpMax(i).Text) Then
                    TempSet(i).ForeColor = Color.Red
                    fail_checked = True
                Else
                    TempSet(i).ForeColor = Color.Blue
                End If
            Next
        End If
        TempSet(TempData.DivTemp).Refresh()
        TempSet(TempData.CartTemp).Refresh()
        If fail_checked Then
            txbWindow.AppendText("Temperature Full Time : " & MeasureTimeFunc(False) & vbNewLine)
            TestRunningState(testRunningList.Fail, Color.Red)
            Return True
        Else
            txbWindow.AppendText("Temperature Full Time : " & MeasureTimeFunc(False) & vbNewLine)
            TestRunningState(testRunningList.Success, Color.Green)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Decides whether TempTest judges only the DivTemp reading. iqcHFRFEP, iqcRFEP, iqcHF, iqcDsHF
    ''' and prdDsHF give True; prdHF gives True only when ckbModeV2 is checked; every other form
    ''' type gives False.
    ''' </summary>
    Private Function TempCheck() As Boolean
        If formType = formTypeList.iqcHFRFEP Or formType = formTypeList.iqcRFEP Or formType = formTypeList.iqcHF Then
            Return True
        ElseIf formType = formTypeList.prdHF Or formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
            If ckbModeV2.Checked Or formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If


    End Function
End Class
