' Runs the HIFU and RF stages of a test from the main form and shows each step's result in the set
' of boxes that matches the current form type. HFTestRun drives three HIFU steps through the
' spectrum analyser and reads a marker level for each step. It checks each level against limits
' from the form, then checks the differences between neighbouring steps against a range. RFTestRun
' drives three RF outputs through the scope and checks each one's RMS voltage and frequency. Each
' run uses its own State, Fail and Success helpers to colour the boxes, and shares TestData,
' TestStep, TestError and txbWindow with the rest of the form. Both functions return True only
' when the sequence is abandoned part way, and False once all three steps are measured, whether or
' not the limits passed.
Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lower limit for each HIFU marker reading on forms other than the DS ones. It is read with
    ''' Val, so empty or non-numeric text counts as 0.
    ''' </summary>
    Public HF_OutMIN As TextBox
    Public HF_OutMax As TextBox
    ''' <summary>
    ''' Largest allowed difference between neighbouring HIFU steps. It is compared by absolute
    ''' value, so a negative entry acts like its positive.
    ''' </summary>
    Public HF_OutRange As TextBox

    ''' <summary>
    ''' Passed unchanged as the third argument of RunHifu on every repeat of every step.
    ''' </summary>
    Friend WithEvents nudHFRun As NumericUpDown
    ''' <summary>
    ''' Number of RunHifu repeats per step before the marker is read. A value of 0 gives the loop no
    ''' passes, so the marker is read straight after setup.
    ''' </summary>
    Friend WithEvents nudHFCount As NumericUpDown
    ''' <summary>
    ''' Delay handed to delay_run after each RunHifu repeat.
    ''' </summary>
    Friend WithEvents nudHFwait As NumericUpDown
    ''' <summary>
    ''' Text handed to delay_run once per step, after the instruments are set up and before the
    ''' first repeat.
    ''' </summary>
    Friend WithEvents txbHFStDelay As TextBox

    ''' <summary>
    ''' Returns True if the sequence is abandoned because test mode, an instrument command or
    ''' RunHifu fails. Returns False once all three readings are taken; pass or fail is then shown
    ''' only through TestRunningState and the step boxes.
    ''' </summary>
    Public Function HFTestRun() As Boolean
        ' The True call here is paired with a False call on every exit path. Only the completed
        ' path logs the value that call returns.
        MeasureTimeFunc(True)
        MainTextChange("HIFU 측정중")
        TestStep = TestList.HIFU

        TestRunningState(testRunningList.Running, Color.Yellow)

        Dim ErrorCheck As Boolean = False

        ' Holds the step in progress so that RunFail marks the right box. The test-mode exit
        ' leaves it at 0 but never reads it.
        Dim CNT As Int16 = 0
        Dim Loop_Count As Int16 = CShort(nudHFCount.Value)

        ' Readings 0 to 2 and intervals 0 to 1 are zeroed, so an abandoned run leaves zeros
        ' instead of the previous run's values for the steps it never reached.
        For i = 0 To 2
            TestData.Test_HFData(i) = 0
            If i < 2 Then
                TestData.Test_HFInterval(i) = 0
            End If
        Next

        ' A True result from TestMode_On means entry failed. RunEnd is used rather than RunFail
        ' because no step box is marked as measuring yet.
        If TestMode_On(TestType.Code_HiFU) Then
            txbWindow.AppendText("TestMode_Microcurrent Entrance Fail: " & TestType.Code_HiFU & vbCrLf)
            GoTo RunEnd
        End If

        For i = 0 To 2
            CNT = i

            ' The step's box is set to measuring before any instrument command, so the operator
            ' can see which step is active.
            hfTestState(i)

            ' Over GPIB only a reset is sent. Otherwise the centre frequency is set to
            ' HifuStep(i), the trace is cleared and max hold is set. A False from any of these
            ' abandons the run through RunFail.
            If ConnectSelect = ConnectList.GPIB Then


                If TektronixReset() = False Then
                    txbWindow.AppendText("Spectrum Reset Fail :" & i & vbCrLf)
                    GoTo RunFail
                End If

            Else
                If SpecFreq_Set(HifuStep(i)) = False Then
                    txbWindow.AppendText("Spectrum Center Frequence Fail :" & i & vbCrLf)
                    GoTo RunFail
                End If

                If Clear_Set() = False Then ' 스펙트럼 Trace Clear (마커 설정 전 반드시 실행해야 함)
                    txbWindow.AppendText("Spectrum Trace Clear Fail : " & i & vbCrLf)
                    GoTo RunFail
                End If

                If MaxHold_Set() = False Then
                    txbWindow.AppendText("Spectrum Trace MaxHold Fail : " & i & vbCrLf)
                    GoTo RunFail
                End If

                txbWindow.AppendText("Run Hifu setting : " & i & vbCrLf)
            End If

            delay_run(txbHFStDelay.Text)

            ' Every repeat uses the same HifuStep(i) frequency. The marker is queried only after
            ' the last repeat and its wait.
            For j = 0 To Loop_Count - 1

                ' For RunHifu, True means failure, which is the opposite of the instrument setters
                ' above, where False is failure.
                If RunHifu(False, HifuStep(i), nudHFRun.Value) Then
                    txbWindow.AppendText("Run Hifu Fail : " & i & vbCrLf)
                    GoTo RunFail
                Else
                    txbWindow.AppendText("Run Hifu freq : " & HifuStep(i) & vbCrLf)
                    txbWindow.AppendText("Run HIFU Success : " & i & vbCrLf)
                End If
                delay_run(nudHFwait.Value)
            Next

            ' The marker is set up only after all repeats, and MARKer1 Y is then queried.
            If CalMarker_Set() = False Then
                txbWindow.AppendText("Spectrum CALCulate Marker Fail : " & i & vbCrLf)
                GoTo RunFail
            End If

            TestData.Test_HFData(i) = Math.Round(Convert.ToDouble(SpecQueryStr(":CALCulate:MARKer1:Y?")), 3)

            If formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
                ' On the DS forms, steps 1 and 3 (indexes 0 and 2) use the DSSub limits and step
                ' 2 uses the DShfOut_st limits. Other forms use HF_OutMIN and HF_OutMax for all
                ' three.
                If i Mod 2 = 0 Then
                    ' Both bounds are inclusive. With limits 10 and 12, readings of 10.0 and 12.0
                    ' pass and 12.001 fails. A failed step is recorded but the remaining steps are
                    ' still measured.
                    If TestData.Test_HFData(i) < Val(txbDSSub_Min.Text) Or TestData.Test_HFData(i) > Val(txbDSSub_Max.Text) Then
                        txbWindow.AppendText("Run Hifu Fail " & i & " : " & TestData.Test_HFData(i) & vbCrLf)
                        hfTestFail(i)
                        ErrorCheck = True
                    Else
                        txbWindow.AppendText("Run Hifu " & i & " : " & TestData.Test_HFData(i) & vbCrLf)
                        hfTestSuccess(i)
                    End If
                Else
                    ' This is the middle step on the DS forms, checked against its own pair of
                    ' limits. The bounds are inclusive, as for the outer steps.
                    If TestData.Test_HFData(i) < Val(txbDShfOut_stMin.Text) Or TestData.Test_HFData(i) > Val(txbDShfOut_stMax.Text) Then
                        txbWindow.AppendText("Run Hifu Fail " & i & " : " & TestData.Test_HFData(i) & vbCrLf)
                        hfTestFail(i)
                        ErrorCheck = True
                    Else
                        txbWindow.AppendText("Run Hifu " & i & " : " & TestData.Test_HFData(i) & vbCrLf)
                        hfTestSuccess(i)
                    End If
                End If
            Else
                txbWindow.AppendText("Run Hifu setting : " & TestData.Test_HFData(i) & vbCrLf)
                ' Inclusive bounds, as on the DS forms. Empty limit boxes read as 0, so any
                ' nonzero reading fails.
                If TestData.Test_HFData(i) < Val(HF_OutMIN.Text) Or TestData.Test_HFData(i) > Val(HF_OutMax.Text) Then
                    txbWindow.AppendText("Run Hifu Fail " & i & " : " & TestData.Test_HFData(i) & vbCrLf)
                    hfTestFail(i)
                    ErrorCheck = True
                Else
                    txbWindow.AppendText("Run Hifu " & i & " : " & TestData.Test_HFData(i) & vbCrLf)
                    hfTestSuccess(i)
                End If
            End If
        Next

        ' For the DS forms only one step difference is kept and the other is forced to zero. If
        ' step 1 reads above or equal to step 3, interval 0 is step 1 minus step 2. Otherwise
        ' interval 1 is step 2 minus step 3. Example: 10.0, 12.5, 9.0 gives -2.5 and 0, while 9.0,
        ' 12.5, 10.0 gives 0 and 2.5.
        If formType = formTypeList.prdDsHF Or formType = formTypeList.iqcDsHF Then
            If TestData.Test_HFData(0) > TestData.Test_HFData(2) Then
                TestData.Test_HFInterval(HifuTest_Diff.Step1_2) = TestData.Test_HFData(0) - TestData.Test_HFData(1)
                txbWindow.AppendText("Run Hifu Step1 - Step2 : " & TestData.Test_HFInterval(HifuTest_Diff.Step1_2) & vbCrLf)
                TestData.Test_HFInterval(HifuTest_Diff.Step2_3) = 0
                txbWindow.AppendText("Run Hifu Step2 - Step3 : " & TestData.Test_HFInterval(HifuTest_Diff.Step2_3) & vbCrLf)
            ElseIf TestData.Test_HFData(0) = TestData.Test_HFData(2) Then
                TestData.Test_HFInterval(HifuTest_Diff.Step1_2) = TestData.Test_HFData(0) - TestData.Test_HFData(1)
                txbWindow.AppendText("Run Hifu Step1 - Step2 : " & TestData.Test_HFInterval(HifuTest_Diff.Step1_2) & vbCrLf)
                TestData.Test_HFInterval(HifuTest_Diff.Step2_3) = 0
                txbWindow.AppendText("Run Hifu Step2 - Step3 : " & TestData.Test_HFInterval(HifuTest_Diff.Step2_3) & vbCrLf)
            Else
                TestData.Test_HFInterval(HifuTest_Diff.Step1_2) = 0
                txbWindow.AppendText("Run Hifu Step1 - Step2 : " & TestData.Test_HFInterval(HifuTest_Diff.Step1_2) & vbCrLf)
                TestData.Test_HFInterval(HifuTest_Diff.Step2_3) = TestData.Test_HFData(1) - TestData.Test_HFData(2)
                txbWindow.AppendText("Run Hifu Step2 - Step3 : " & TestData.Test_HFInterval(HifuTest_Diff.Step2_3) & vbCrLf)
            End If
        Else
            ' Other forms keep both signed differences. For example, 10.0, 12.5, 9.0 gives -2.5
            ' and 3.5.
            TestData.Test_HFInterval(HifuTest_Diff.Step1_2) = TestData.Test_HFData(0) - TestData.Test_HFData(1)
            txbWindow.AppendText("Run Hifu Step1 - Step2 : " & TestData.Test_HFInterval(HifuTest_Diff.Step1_2) & vbCrLf)
            TestData.Test_HFInterval(HifuTest_Diff.Step2_3) = TestData.Test_HFData(1) - TestData.Test_HFData(2)
            txbWindow.AppendText("Run Hifu Step2 - Step3 : " & TestData.Test_HFInterval(HifuTest_Diff.Step2_3) & vbCrLf)
        End If


        ' Like the other limits, Val gives 0 for an empty or non-numeric range, so every interval
        ' fails it instead of the run throwing.
        If Math.Abs(TestData.Test_HFInterval(HifuTest_Diff.Step1_2)) >= Math.Abs(Val(HF_OutRange.Text)) Or Math.Abs(TestData.Test_HFInterval(HifuTest_Diff.Step2_3)) >= Math.Abs(Val(HF_OutRange.Text)) Then
            ' The range test is strict, so a difference equal to the range fails. With a range of
            ' 3.0, intervals of -2.5 and 3.5 fail on the second, while -2.5 and 0 pass. On the DS
            ' forms the interval forced to zero passes whenever the range is nonzero.
            txbWindow.AppendText("Run Hifu Range Value Fail" & vbCrLf)
            ErrorCheck = True
        End If

        ' Any step outside its limits or any interval outside the range gives an overall Fail. The
        ' function still returns False because all three steps were measured.
        If ErrorCheck Then
            TestRunningState(testRunningList.Fail, Color.Red)
            TestError = False
        Else
            TestRunningState(testRunningList.Success, Color.Green)
        End If

        txbWindow.AppendText("Hifu Test Full Time : " & MeasureTimeFunc(False) & vbCrLf)
        ' False tells the caller that the whole sequence ran, and the result is in the running
        ' state.
        Return False

' Reached from an instrument or RunHifu failure inside the step loop. It marks step CNT as failed,
' then falls through to RunEnd.
RunFail:
        hfTestFail(CNT)
' Shared tail with the test-mode exit. It stops timing without logging the time, sets the overall
' state to Fail, and returns True.
RunEnd:
        MeasureTimeFunc(False)
        TestError = False
        TestRunningState(testRunningList.Fail, Color.Red)
        Return True

    End Function

    ''' <summary>
    ''' Maps step index 0, 1 and 2 to boxes 1, 2 and 3 of the panel for the current form: prdHF, the
    ''' DS forms, or otherwise the IQC boxes. Refresh repaints the box at once instead of waiting
    ''' for the next paint message.
    ''' </summary>
    Private Sub hfTestState(cnt As Int16)
        If formType = formTypeList.prdHF Then
            ' Any cnt other than 0 or 1 goes to box 3. The same holds for the Fail and Success
            ' helpers.
            If cnt = 0 Then
                txbHFtest1.Text = "측정중"
                txbHFtest1.BackColor = Color.Yellow
                txbHFtest1.Refresh()
            ElseIf cnt = 1 Then
                txbHFtest2.Text = "측정중"
                txbHFtest2.BackColor = Color.Yellow
                txbHFtest2.Refresh()
            Else
                txbHFtest3.Text = "측정중"
                txbHFtest3.BackColor = Color.Yellow
                txbHFtest3.Refresh()
            End If
        ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
            If cnt = 0 Then
                txbDSHifu_1.Text = "측정중"
                txbDSHifu_1.BackColor = Color.Yellow
                txbDSHifu_1.Refresh()
            ElseIf cnt = 1 Then
                txbDSHifu_2.Text = "측정중"
                txbDSHifu_2.BackColor = Color.Yellow
                txbDSHifu_2.Refresh()
            Else
                txbDSHifu_3.Text = "측정중"
                txbDSHifu_3.BackColor = Color.Yellow
                txbDSHifu_3.Refresh()
            End If
        Else
            If cnt = 0 Then
                txbIQCHF1.Text = "측정중"
                txbIQCHF1.BackColor = Color.Yellow
                txbIQCHF1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCHF2.Text = "측정중"
                txbIQCHF2.BackColor = Color.Yellow
                txbIQCHF2.Refresh()
            Else
                txbIQCHF3.Text = "측정중"
                txbIQCHF3.BackColor = Color.Yellow
                txbIQCHF3.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same box mapping as hfTestState but writes FAIL on red. HFTestRun calls it for a
    ''' limit failure and from RunFail for the step held in CNT.
    ''' </summary>
    Private Sub hfTestFail(cnt As Int16)
        If formType = formTypeList.prdHF Then
            If cnt = 0 Then
                txbHFtest1.Text = "FAIL"
                txbHFtest1.BackColor = Color.Red
                txbHFtest1.Refresh()
            ElseIf cnt = 1 Then
                txbHFtest2.Text = "FAIL"
                txbHFtest2.BackColor = Color.Red
                txbHFtest2.Refresh()
            Else
                txbHFtest3.Text = "FAIL"
                txbHFtest3.BackColor = Color.Red
                txbHFtest3.Refresh()
            End If
        ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
            If cnt = 0 Then
                txbDSHifu_1.Text = "FAIL"
                txbDSHifu_1.BackColor = Color.Red
                txbDSHifu_1.Refresh()
            ElseIf cnt = 1 Then
                txbDSHifu_2.Text = "FAIL"
                txbDSHifu_2.BackColor = Color.Red
                txbDSHifu_2.Refresh()
            Else
                txbDSHifu_3.Text = "FAIL"
                txbDSHifu_3.BackColor = Color.Red
                txbDSHifu_3.Refresh()
            End If
        Else
            If cnt = 0 Then
                txbIQCHF1.Text = "FAIL"
                txbIQCHF1.BackColor = Color.Red
                txbIQCHF1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCHF2.Text = "FAIL"
                txbIQCHF2.BackColor = Color.Red
                txbIQCHF2.Refresh()
            Else
                txbIQCHF3.Text = "FAIL"
                txbIQCHF3.BackColor = Color.Red
                txbIQCHF3.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same box mapping as hfTestState but writes SUCCESS on green. It is called only when
    ''' a reading is inside its limits.
    ''' </summary>
    Private Sub hfTestSuccess(cnt As Int16)
        If formType = formTypeList.prdHF Then
            If cnt = 0 Then
                txbHFtest1.Text = "SUCCESS"
                txbHFtest1.BackColor = Color.Green
                txbHFtest1.Refresh()
            ElseIf cnt = 1 Then
                txbHFtest2.Text = "SUCCESS"
                txbHFtest2.BackColor = Color.Green
                txbHFtest2.Refresh()
            Else
                txbHFtest3.Text = "SUCCESS"
                txbHFtest3.BackColor = Color.Green
                txbHFtest3.Refresh()
            End If
        ElseIf formType = formTypeList.iqcDsHF Or formType = formTypeList.prdDsHF Then
            If cnt = 0 Then
                txbDSHifu_1.Text = "SUCCESS"
                txbDSHifu_1.BackColor = Color.Green
                txbDSHifu_1.Refresh()
            ElseIf cnt = 1 Then
                txbDSHifu_2.Text = "SUCCESS"
                txbDSHifu_2.BackColor = Color.Green
                txbDSHifu_2.Refresh()
            Else
                txbDSHifu_3.Text = "SUCCESS"
                txbDSHifu_3.BackColor = Color.Green
                txbDSHifu_3.Refresh()
            End If
        Else
            If cnt = 0 Then
                txbIQCHF1.Text = "SUCCESS"
                txbIQCHF1.BackColor = Color.Green
                txbIQCHF1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCHF2.Text = "SUCCESS"
                txbIQCHF2.BackColor = Color.Green
                txbIQCHF2.Refresh()
            Else
                txbIQCHF3.Text = "SUCCESS"
                txbIQCHF3.BackColor = Color.Green
                txbIQCHF3.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Measures RF indexes 2, 1 and 0 in that order. It returns True if the scope setup, test mode,
    ''' RunRF or a query fails or throws. It returns False once all three indexes are measured, even
    ''' if some failed their limits.
    ''' </summary>
    Public Function RFTestRun() As Boolean
        ' Read only by RunFail, and every jump to RunFail happens inside the loop after ch is set.
        Dim ch As Int16 = 0

        Try
            MeasureTimeFunc(True)
            MainTextChange("RF 측정중")
            TestStep = TestList.RF

            TestRunningState(testRunningList.Running, Color.Yellow)

            Dim scopeResult As String = String.Empty
            Dim ErrorCheck As Boolean = False

            '---------채널마다 TEST 결과가 달라지는 문제가 있어 결과 변수명 확인하여 수정.
            For i = 0 To 2
                ' Cleared so that an abandoned run does not leave the previous run's values for
                ' indexes it never reached.
                TestData.Test_RFVRMS(i) = 0.0
                TestData.Test_RFFreq(i) = 0
            Next

            ' RF_Setting and TestMode_On both report failure as True. Both go to RunAbort, which
            ' skips rfTestFail because no box is marked yet.
            If RF_Setting() = True Then
                txbWindow.AppendText("RF Scope Setting Fail: " & TestType.Code_RF & vbCrLf)
                GoTo RunAbort
            End If

            If TestMode_On(TestType.Code_RF) Then
                txbWindow.AppendText("TestMode_Microcurrent Entrance Fail: " & TestType.Code_RF & vbCrLf)
                GoTo RunAbort
            End If


            ' The loop runs downward, so index 2 is measured first and appears in box 1 through
            ' the rf helpers.
            For i = 2 To 0 Step -1
                Dim rfCode As Int16 = 0
                ch = i

                If formType = formTypeList.prdRFEP Or formType = formTypeList.company Then
                    ' prdRFEP and company send codes 6, 4 and 2 for indexes 2, 1 and 0. Other
                    ' forms send the index itself.
                    rfCode = i * 2 + 2
                Else
                    rfCode = i
                End If

                ' The box is marked before the scope command, so the active index is visible while
                ' RunRF runs.
                rfTestState(i)

                ' The scope gets :Single before each RunRF, so every index has its own command
                ' before it is measured.
                ScopeMoudule.DoCommand(":Single")

                ' For RunRF, True means failure. The current index is then marked failed through
                ' RunFail.
                If RunRF(rfCode) Then
                    GoTo RunFail
                End If

                scopeResult = ScopeMoudule.DoQueryString(":MEASure:VRMS? CHANnel" & nudRFCh.Value) 'Trim 사용 불필요 set 입력 뒤 return 값이라 빈거 없음
                ' A reply containing "error" in any letter case counts as a failure. nudRFCh
                ' selects the channel for both the VRMS and frequency queries.
                If InStr(1, scopeResult.ToLower, "error") > 0 Then GoTo RunFail

                ' The parsed value is stored as fixed 12-decimal text. The limit comparison below
                ' converts it back to a number.
                TestData.Test_RFVRMS(i) = Convert.ToDouble(scopeResult).ToString("f12")

                scopeResult = ScopeMoudule.DoQueryString(":MEASure:FREQuency? CHANnel" & nudRFCh.Value)
                If InStr(1, scopeResult.ToLower, "error") > 0 Then GoTo RunFail

                ' The division converts the f12 text back to a number, and Math.Round rounds to
                ' whole MHz. For example, a reply of 2.0004E+06 becomes 2.0004 and then 2.
                TestData.Test_RFFreq(i) = Math.Round(Convert.ToDouble(scopeResult).ToString("f12") / 1000000)

                ' The VRMS limits come from RF_VRMSMin(i) and RF_VRMSMax(i) through CSng, and both
                ' bounds are inclusive. The frequency must round to i + 1, which is 1, 2 and 3 MHz
                ' for indexes 0, 1 and 2. So a reading of 2 passes only at index 1. Limit text
                ' that CSng cannot parse throws and is handled by the Catch.
                If TestData.Test_RFVRMS(i) < CSng(RF_VRMSMin(i).Text) Or TestData.Test_RFVRMS(i) > CSng(RF_VRMSMax(i).Text) _
                   Or Not Math.Round(TestData.Test_RFFreq(i), 0) = i + 1 Then

                    txbWindow.AppendText("Run RF FAIL" & i & " : " & TestData.Test_RFVRMS(i) & "/" & TestData.Test_RFFreq(i) & vbCrLf)
                    rfTestFail(i)
                    ErrorCheck = True
                Else
                    txbWindow.AppendText("Run RF " & i & " : " & TestData.Test_RFVRMS(i) & "/" & TestData.Test_RFFreq(i) & vbCrLf)
                    rfTestSuccess(i)
                End If
            Next

            ' Any index that fails gives an overall Fail, but the function still returns False
            ' because all indexes were measured.
            If ErrorCheck Then
                TestRunningState(testRunningList.Fail, Color.Red)
                TestError = False
            Else
                TestRunningState(testRunningList.Success, Color.Green)
            End If

            txbWindow.AppendText("RF Test Full Time : " & MeasureTimeFunc(False) & vbCrLf)

            Return False
        Catch ex As Exception
            ' Covers exceptions from parsing a scope reply, from limit text, or from the helpers.
            ' It goes to RunAbort, so the box of the index in progress stays marked as measuring.
            txbWindow.AppendText("Run RF Try Error : " & ex.Message & vbCrLf)
            GoTo RunAbort
        End Try

' Reached from a RunRF failure or a scope error reply. It marks the index in ch as failed, then
' falls through to RunAbort.
RunFail:
        rfTestFail(ch)
' Shared tail for the setup, test-mode and exception exits. It logs the failure, sets the overall
' state to Fail, stops timing and returns True.
RunAbort:
        txbWindow.AppendText("Run RF FAIL" & vbCrLf)
        TestRunningState(testRunningList.Fail, Color.Red)
        TestError = False
        MeasureTimeFunc(False)
        Return True
    End Function

    ''' <summary>
    ''' Index 2 is shown in box 1 and index 0 in box 3, matching RFTestRun measuring from 2 down.
    ''' Form types other than prdRFMCEP, prdRFEP, company and iqcRFEP use the IQC boxes.
    ''' </summary>
    Private Sub rfTestState(cnt As Int16)
        ' prdRFMCEP uses the RFtest boxes. Any cnt other than 2 or 1 goes to box 3 here and in the
        ' Fail and Success helpers.
        If formType = formTypeList.prdRFMCEP Then
            If cnt = 2 Then
                txbRFtest1.Text = "측정중"
                txbRFtest1.BackColor = Color.Yellow
                txbRFtest1.Refresh()
            ElseIf cnt = 1 Then
                txbRFtest2.Text = "측정중"
                txbRFtest2.BackColor = Color.Yellow
                txbRFtest2.Refresh()
            Else
                txbRFtest3.Text = "측정중"
                txbRFtest3.BackColor = Color.Yellow
                txbRFtest3.Refresh()
            End If
        ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.company Or formType = formTypeList.iqcRFEP Then
            If cnt = 2 Then
                txbAlIQCRF_1.Text = "측정중"
                txbAlIQCRF_1.BackColor = Color.Yellow
                txbAlIQCRF_1.Refresh()
            ElseIf cnt = 1 Then
                txbAlIQCRF_2.Text = "측정중"
                txbAlIQCRF_2.BackColor = Color.Yellow
                txbAlIQCRF_2.Refresh()
            Else
                txbAlIQCRF_3.Text = "측정중"
                txbAlIQCRF_3.BackColor = Color.Yellow
                txbAlIQCRF_3.Refresh()
            End If

        Else
            If cnt = 2 Then
                txbIQCRF1.Text = "측정중"
                txbIQCRF1.BackColor = Color.Yellow
                txbIQCRF1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCRF2.Text = "측정중"
                txbIQCRF2.BackColor = Color.Yellow
                txbIQCRF2.Refresh()
            Else
                txbIQCRF3.Text = "측정중"
                txbIQCRF3.BackColor = Color.Yellow
                txbIQCRF3.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same box mapping as rfTestState but writes FAIL on red. RFTestRun calls it for
    ''' limit failures and from RunFail.
    ''' </summary>
    Private Sub rfTestFail(cnt As Int16)
        If formType = formTypeList.prdRFMCEP Then
            If cnt = 2 Then
                txbRFtest1.Text = "FAIL"
                txbRFtest1.BackColor = Color.Red
                txbRFtest1.Refresh()
            ElseIf cnt = 1 Then
                txbRFtest2.Text = "FAIL"
                txbRFtest2.BackColor = Color.Red
                txbRFtest2.Refresh()
            Else
                txbRFtest3.Text = "FAIL"
                txbRFtest3.BackColor = Color.Red
                txbRFtest3.Refresh()
            End If
        ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.company Or formType = formTypeList.iqcRFEP Then
            If cnt = 2 Then
                txbAlIQCRF_1.Text = "FAIL"
                txbAlIQCRF_1.BackColor = Color.Red
                txbAlIQCRF_1.Refresh()
            ElseIf cnt = 1 Then
                txbAlIQCRF_2.Text = "FAIL"
                txbAlIQCRF_2.BackColor = Color.Red
                txbAlIQCRF_2.Refresh()
            Else
                txbAlIQCRF_3.Text = "FAIL"
                txbAlIQCRF_3.BackColor = Color.Red
                txbAlIQCRF_3.Refresh()
            End If
        Else
            If cnt = 2 Then
                txbIQCRF1.Text = "FAIL"
                txbIQCRF1.BackColor = Color.Red
                txbIQCRF1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCRF2.Text = "FAIL"
                txbIQCRF2.BackColor = Color.Red
                txbIQCRF2.Refresh()
            Else
                txbIQCRF3.Text = "FAIL"
                txbIQCRF3.BackColor = Color.Red
                txbIQCRF3.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same box mapping as rfTestState but writes SUCCESS on green, for an index whose
    ''' voltage and frequency both pass.
    ''' </summary>
    Private Sub rfTestSuccess(cnt As Int16)
        If formType = formTypeList.prdRFMCEP Then
            If cnt = 2 Then
                txbRFtest1.Text = "SUCCESS"
                txbRFtest1.BackColor = Color.Green
                txbRFtest1.Refresh()
            ElseIf cnt = 1 Then
                txbRFtest2.Text = "SUCCESS"
                txbRFtest2.BackColor = Color.Green
                txbRFtest2.Refresh()
            Else
                txbRFtest3.Text = "SUCCESS"
                txbRFtest3.BackColor = Color.Green
                txbRFtest3.Refresh()
            End If
        ElseIf formType = formTypeList.prdRFEP Or formType = formTypeList.company Or formType = formTypeList.iqcRFEP Then
            If cnt = 2 Then
                txbAlIQCRF_1.Text = "SUCCESS"
                txbAlIQCRF_1.BackColor = Color.Green
                txbAlIQCRF_1.Refresh()
            ElseIf cnt = 1 Then
                txbAlIQCRF_2.Text = "SUCCESS"
                txbAlIQCRF_2.BackColor = Color.Green
                txbAlIQCRF_2.Refresh()
            Else
                txbAlIQCRF_3.Text = "SUCCESS"
                txbAlIQCRF_3.BackColor = Color.Green
                txbAlIQCRF_3.Refresh()
            End If
        Else
            If cnt = 2 Then
                txbIQCRF1.Text = "SUCCESS"
                txbIQCRF1.BackColor = Color.Green
                txbIQCRF1.Refresh()
            ElseIf cnt = 1 Then
                txbIQCRF2.Text = "SUCCESS"
                txbIQCRF2.BackColor = Color.Green
                txbIQCRF2.Refresh()
            Else
                txbIQCRF3.Text = "SUCCESS"
                txbIQCRF3.BackColor = Color.Green
                txbIQCRF3.Refresh()
            End If
        End If
    End Sub
End Class
