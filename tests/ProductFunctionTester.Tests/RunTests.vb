''' <summary>The runs of the nine verification steps, through the window, the jig and the instruments.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA), NonParallelizable>
Public Class RunTests
    ''' <summary>
    ''' The window for the current test. Finish closes it and then pumps messages briefly, so
    ''' handlers run by the close finish before the next setup.
    ''' </summary>
    Private f As Main_Form

    <SetUp> Public Sub Begin()
        SeedModels()
        ' Adds model HF, shown as HIFU-G, on top of the seeded models so the iqcHF step can be
        ' chosen.
        Mysql("INSERT INTO telranorTesterDB.telranorModelInfoTbl VALUES ('HF','HIFU-G','A','HG','N','Y','N','N','N')")
        ' Empties every record and count table, so each run's counts and rows start from zero and
        ' the pass checks can expect exactly 1.
        Mysql("DELETE FROM telranorTesterDB.telranorMES_PD1Tbl; DELETE FROM telranorTesterDB.telranorMES_IQCTbl; DELETE FROM telranorTesterDB.telranorHFTestTbl; DELETE FROM telranorTesterDB.telranorRFTestTbl; DELETE FROM telranorTesterDB.telranorNonTDTbl; DELETE FROM telranorTesterDB.telranorCartridgeTbl")
        ' One cartridge row feeds the cartridge-barcode steps: TD0001 at TestStep 11, with
        ' frequency 7000 and power 40. Step5 expects 7000 and 40 to reach the jig as settdcnf.
        Mysql("INSERT INTO telranorTesterDB.telranorCartridgeTbl (PV_SN, TestStep, QC_Date, QC_Frequency, QC_Grade, Ct_Power, Ct_Motor_Lv) VALUES ('TD0001', 11, '2026-12-01', '7000', 'A', '40', '3')")
        Psql("DELETE FROM prods; DELETE FROM pcbs")
        ' Removing LogData lets a test tell whether a run wrote its CSV logs or never did.
        If Directory.Exists(Path.Combine(BaseDir(), "LogData")) Then Directory.Delete(Path.Combine(BaseDir(), "LogData"), True)
        JigSettings()
        InstrumentAnswers()
        WriteConfig()
        f = OpenMain()
        ' With this box checked, runs also write their pcbs and prods rows, which several tests
        ' then query.
        f.ckbPostgre.Checked = True
        ConnectJig(f)
    End Sub

    <TearDown> Public Sub Finish()
        f.Close()
        Pump(100)
    End Sub

    ''' <summary>
    ''' The model is chosen before the step, because the steps offered depend on the chosen model.
    ''' </summary>
    Private Sub Choose(model As String, stepName As String)
        SelectModel(f, model)
        SelectStep(f, stepName)
    End Sub

    <Test> Public Sub Step3_iqcRFEP_passes_and_keeps_its_records()
        Choose("ALTO", "iqcRFEP")
        Run(f, "[START]")
        ' The assert message joins the dialog texts and the command window, so a failed run shows
        ' why it failed.
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 합  격"), String.Join("|", Messages) & f.txbCmdWindow.Text)
        Dim header As Integer
        ' CsvLast returns the last row of the day's log named by kind, and sets header to that
        ' log's column count. Equal lengths mean the row has one cell per column.
        Dim line As String() = CsvLast("ALTOIQC", header)
        Assert.That(line.Length, [Is].EqualTo(header))
        Assert.That(Psql("SELECT count(*) FROM pcbs"), [Is].EqualTo("1"))
        Assert.That(f.txbOkCount.Text, [Is].EqualTo("1"))
    End Sub
    ''' <summary>
    ''' The shared pass check: the pass text, a full log row ending "True", and day and OK counts of
    ''' 1. This holds because every test starts on emptied tables.
    ''' </summary>
    Private Sub AssertPass(kind As String)
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 합  격"), String.Join("|", Messages) & f.txbCmdWindow.Text)
        Dim header As Integer
        Dim line As String() = CsvLast(kind, header)
        Assert.That(line.Length, [Is].EqualTo(header))
        Assert.That(line.Last(), [Is].EqualTo("True"))
        Assert.That(f.txbDayCount.Text, [Is].EqualTo("1"))
        Assert.That(f.txbOkCount.Text, [Is].EqualTo("1"))
    End Sub
    ''' <summary>
    ''' The fail check looks only at the fail text and the "False" at the end of the last log row.
    ''' Callers check the counts where they matter.
    ''' </summary>
    Private Sub AssertFail(kind As String)
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 불  합  격"), String.Join("|", Messages) & f.txbCmdWindow.Text)
        Dim header As Integer
        Assert.That(CsvLast(kind, header).Last(), [Is].EqualTo("False"))
    End Sub

    <Test> Public Sub Step1_iqcHFRFEP_passes()
        Choose("MAX-A", "iqcHFRFEP")
        Run(f, "[START]")
        AssertPass("IQC")
        ' A MAX-A IQC run is counted in the IQC_MAX columns. The two values come back joined by a
        ' tab.
        Assert.That(Mysql("SELECT IQC_MAXTotalCnt, IQC_MAXOkCnt FROM telranorTesterDB.telranorMES_IQCTbl"), [Is].EqualTo("1" & vbTab & "1"))
    End Sub

    <Test> Public Sub Step2_iqcHF_passes()
        Choose("HIFU-G", "iqcHF")
        Run(f, "[START]")
        AssertPass("IQC_HF")
        Assert.That(Mysql("SELECT IQC_EFFECTTotalCnt FROM telranorTesterDB.telranorMES_IQCTbl"), [Is].EqualTo("1"))
    End Sub

    <Test> Public Sub Step4_iqcDsHF_passes()
        Choose("DUAL", "iqcDsHF")
        Run(f, "[START]")
        AssertPass("DS_HF")
        Assert.That(f.txbDSWrite.Text, [Is].EqualTo("O K"))
        ' The jig must have received a wrsconf1 line built from the DS model and today's date.
        Assert.That(JigTranscript(), Does.Contain("[wrsconf1 ,DS," & Format(Now, "yyyy-MM-dd") & ",1,V1.0.3,DS,3.9]"))
    End Sub

    <Test> Public Sub Step5_prdHF_passes_from_a_cartridge_barcode()
        Choose("MAX-A", "prdHF")
        ' A cartridge barcode starts the run in place of "[START]". The frequency then comes from
        ' the TD0001 row.
        Run(f, "TD0001")
        AssertPass("HF")
        Assert.That(f.txbFreq.Text, [Is].EqualTo("7000"))
        Assert.That(JigTranscript(), Does.Contain("[settdcnf 7000,40]"))
        ' The HF pass moves TestStep from 11 to 21. An RF pass gives 23, and a same-day RF rerun
        ' gives 27.
        Assert.That(Mysql("SELECT TestStep FROM telranorTesterDB.telranorCartridgeTbl WHERE PV_SN = 'TD0001'"), [Is].EqualTo("21"))
        Assert.That(Mysql("SELECT HF_R2Value FROM telranorTesterDB.telranorHFTestTbl WHERE PV_SN = 'TD0001'"), [Is].EqualTo("10.5"))
        Assert.That(Mysql("SELECT PD1_MaxHFOkCnt FROM telranorTesterDB.telranorMES_PD1Tbl"), [Is].EqualTo("1"))
    End Sub

    <Test> Public Sub Step6_prdRFMCEP_passes_from_a_cartridge_barcode()
        Choose("MAX-A", "prdRFMCEP")
        Run(f, "TD0001")
        AssertPass("RF")
        Assert.That(f.txbMCresult.Text, [Is].EqualTo("O K"))
        Assert.That(Mysql("SELECT TestStep FROM telranorTesterDB.telranorCartridgeTbl WHERE PV_SN = 'TD0001'"), [Is].EqualTo("23"))
        Assert.That(Mysql("SELECT MC_R1Vpp FROM telranorTesterDB.telranorRFTestTbl WHERE PV_SN = 'TD0001'"), [Is].EqualTo("5"))
        Assert.That(Mysql("SELECT PD1_MaxRFOkCnt FROM telranorTesterDB.telranorMES_PD1Tbl"), [Is].EqualTo("1"))
    End Sub

    <Test> Public Sub Step7_prdRFEP_passes_and_records_the_unit()
        Choose("ALTO", "prdRFEP")
        Run(f, "[START]")
        AssertPass("ALTOPD")
        ' For the first ALTO unit on emptied tables, the expected serial is AL plus today's yyMMdd
        ' plus 010001.
        Dim serial As String = "AL" & Format(Now, "yyMMdd") & "010001"
        Assert.That(Mysql("SELECT TestStep FROM telranorTesterDB.telranorNonTDTbl WHERE PV_SN = '" & serial & "'"), [Is].EqualTo("23"))
        Assert.That(Psql("SELECT p2_result FROM prods WHERE td_serial = '" & serial & "'"), [Is].EqualTo("True"))
        Assert.That(Mysql("SELECT PD1_AltoOkCnt FROM telranorTesterDB.telranorMES_PD1Tbl"), [Is].EqualTo("1"))
    End Sub

    <Test> Public Sub Step8_prdDsHF_passes()
        Choose("DUAL", "prdDsHF")
        Run(f, "[START]")
        AssertPass("DS_HF")
        Assert.That(Mysql("SELECT PD1_DevTotalCnt, PD1_DevOkCnt FROM telranorTesterDB.telranorMES_PD1Tbl"), [Is].EqualTo("1" & vbTab & "1"))
    End Sub

    <Test> Public Sub Step9_company_passes()
        Choose("ALTO", "company")
        Run(f, "[START]")
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 합  격"), String.Join("|", Messages) & f.txbCmdWindow.Text)
        Dim header As Integer
        Assert.That(CsvLast("COMPANY", header).Length, [Is].EqualTo(header))
    End Sub
    <Test> Public Sub Choosing_a_step_sets_the_instruments_up_and_shows_its_counts()
        ' Seeds today's ALTO IQC counts as 5, 4 and 1. Choosing the step must show them without a
        ' run.
        Mysql("INSERT INTO telranorTesterDB.telranorMES_IQCTbl (IQC_Date, IQC_ALTOTotalCnt, IQC_ALTOOkCnt, IQC_ALTONgCnt) VALUES ('" & Format(Now, "yyyy-MM-dd") & "', 5, 4, 1)")
        ' Emptying the instrument transcript means the next checks only see commands sent by this
        ' choice.
        File.WriteAllText(Environment.GetEnvironmentVariable("VISA_SIM_TRANSCRIPT"), "")
        Choose("ALTO", "iqcRFEP")
        Assert.That(InstrumentTranscript(), Does.Contain("SIM0001::INSTR" & vbTab & "*RST").And.Contain(":MEASure:VRMS DISPlay,DC,CHANnel1"))
        Assert.That({f.txbDayCount.Text, f.txbOkCount.Text, f.txbNgCount.Text}, [Is].EqualTo({"5", "4", "1"}))
        Choose("DUAL", "iqcDsHF")
        Assert.That(InstrumentTranscript(), Does.Contain("SIM0002::INSTR" & vbTab & ":FREQuency:CENTer 6850kHz"))
        ' StartSwitch stays True after a set-up that went through. The last test shows it False
        ' after a refused command.
        Assert.That(Field(f, "StartSwitch"), [Is].True)
        File.WriteAllText(Environment.GetEnvironmentVariable("VISA_SIM_TRANSCRIPT"), "")
        ' ReStart repeats the set-up, so the bandwidth command is sent again.
        f.btnReStart.PerformClick()
        Assert.That(InstrumentTranscript(), Does.Contain(":BANDwidth:AUTO OFF"))
    End Sub

    <Test> Public Sub A_scan_starts_each_unit_by_the_barcode_timer()
        Choose("ALTO", "iqcRFEP")
        For unit As Integer = 1 To 2
            InstrumentAnswers()
            ' The start text is typed in two pieces, like a scanner. The barcode timer, not a Run
            ' call, must pick it up, and Pump gives it time to fire and finish the unit.
            f.txbBarcode.AppendText("[")
            f.txbBarcode.AppendText("START]")
            Pump(3000)
            Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 합  격"), f.txbCmdWindow.Text)
            ' The day count goes 1 and then 2, so each scan ran as its own unit.
            Assert.That(f.txbDayCount.Text, [Is].EqualTo(CStr(unit)))
        Next
    End Sub

    <Test> Public Sub A_reading_outside_its_limit_fails_the_stage_and_the_unit()
        ' Setting channel 2's peak-to-peak reading to 20.0 puts it outside its limit. Both EP
        ' boxes show fail while RF stays OK, and the unit fails.
        InstrumentAnswers(":MEASure:VPP? CHANnel2=20.0")
        Choose("ALTO", "iqcRFEP")
        Run(f, "[START]")
        Assert.That({f.txbAlIQCEP.Text, f.txbAlIQCEP_1.Text, f.txbAlIQCRF.Text}, [Is].EqualTo({"F A I L", "FAIL", "O K"}))
        AssertFail("ALTOIQC")
        Assert.That(f.txbNgCount.Text, [Is].EqualTo("1"))
    End Sub

    <Test> Public Sub A_refused_jig_command_ends_the_run_without_records()
        ' With deviceon refused, the run stops at power-on. The jig still gets endmft but never
        ' rdtemp, no LogData folder is made, and the day count stays 0.
        JigSettings("refuse=deviceon")
        Choose("HIFU-G", "iqcHF")
        Run(f, "[START]")
        Assert.That(Messages, Has.Member("제품과의 연결이 올바르지 않습니다. 연결 상태를 확인하여 주십시오."))
        Assert.That(JigTranscript(), Does.Contain("< [endmft]").And.Not.Contain("< [rdtemp]"))
        Assert.That(Directory.Exists(Path.Combine(BaseDir(), "LogData")), [Is].False)
        Assert.That(f.txbDayCount.Text, [Is].EqualTo("0"))
    End Sub

    ''' <summary>
    ''' Each of three guards ends a run with its own message: wrong start text, a closed jig port,
    ''' and an empty scope entry in the config. The last guard also shows the fail text.
    ''' </summary>
    <Test> Public Sub A_wrong_start_text_a_closed_jig_or_unset_instruments_end_with_their_message()
        Choose("HIFU-G", "iqcHF")
        Run(f, "[STOP]")
        Assert.That(Messages.Last(), [Is].EqualTo("잘못된 시작 명령어를 입력하였습니다."))
        f.JigSerial.Close()
        Run(f, "[START]")
        Assert.That(Messages.Last(), [Is].EqualTo("지그를 연결한 후 동작하여 주십시오."))
        ' The changed config needs a new window, so the old one is closed and a fresh one is
        ' opened and connected to the jig.
        f.Close()
        WriteConfigText(ShippedConfig().Replace("Scope=Scope SIM", "Scope="))
        f = OpenMain()
        ConnectJig(f)
        Choose("ALTO", "prdRFEP")
        Run(f, "[START]")
        Assert.That(Messages.Last(), [Is].EqualTo("스코프와 스펙트럼을 연결한 후 동작하여 주십시오."))
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 불  합  격"))
    End Sub

    <Test> Public Sub A_second_run_of_a_serial_on_the_same_day_moves_the_counts_as_RFReCount_says()
        ' A channel 3 reading of 9.0 fails the MC stage on the first run. The same-day rerun then
        ' moves the unit from NG to OK instead of adding a second unit, so Day stays 1, OK 1, NG
        ' 0, and TestStep ends at 27.
        InstrumentAnswers(":MEASure:VPP? CHANnel3=9.0")
        Choose("MAX-A", "prdRFMCEP")
        Run(f, "TD0001")
        Assert.That({f.txbDayCount.Text, f.txbOkCount.Text, f.txbNgCount.Text, f.txbMCresult.Text}, [Is].EqualTo({"1", "0", "1", "F A I L"}))
        InstrumentAnswers()
        Run(f, "TD0001")
        Assert.That({f.txbDayCount.Text, f.txbOkCount.Text, f.txbNgCount.Text}, [Is].EqualTo({"1", "1", "0"}))
        Assert.That(Mysql("SELECT TestStep FROM telranorTesterDB.telranorCartridgeTbl WHERE PV_SN = 'TD0001'"), [Is].EqualTo("27"))
        Assert.That(Mysql("SELECT PD1_MaxRFTotalCnt, PD1_MaxRFOkCnt, PD1_MaxRFNgCnt FROM telranorTesterDB.telranorMES_PD1Tbl"), [Is].EqualTo("1" & vbTab & "1" & vbTab & "0"))
    End Sub

    <Test> Public Sub The_PD_records_keep_one_row_per_serial()
        Dim serial As String = "AL" & Format(Now, "yyMMdd") & "010001"
        ' Failed rows already stored for this serial must be updated in place. Afterwards one
        ' prods row with True and one NonTD row at 23 remain.
        Psql("INSERT INTO prods (td_serial, p2_result) VALUES ('" & serial & "', 'False')")
        Mysql("INSERT INTO telranorTesterDB.telranorNonTDTbl (PV_SN, TestStep) VALUES ('" & serial & "', 24)")
        Choose("ALTO", "prdRFEP")
        Run(f, "[START]")
        Assert.That(Psql("SELECT count(*), min(p2_result) FROM prods"), [Is].EqualTo("1|True"))
        Assert.That(Mysql("SELECT count(*), min(TestStep) FROM telranorTesterDB.telranorNonTDTbl"), [Is].EqualTo("1" & vbTab & "23"))
    End Sub

    <Test> Public Sub A_unit_stopped_at_power_on_or_by_its_temperature_is_recorded_as_failed()
        ' A first temperature of 99.0 stops the IQC unit, and it is still recorded as failed in
        ' the log, the NG count and pcbs. The company step also fails on this temperature, and on
        ' a refused deviceon.
        JigSettings("temp=99.0,26.0")
        Choose("ALTO", "iqcRFEP")
        Run(f, "[START]")
        AssertFail("ALTOIQC")
        Assert.That({f.txbNgCount.Text, Psql("SELECT test_result FROM pcbs")}, [Is].EqualTo({"1", "False"}))
        Choose("ALTO", "company")
        Run(f, "[START]")
        AssertFail("COMPANY")
        JigSettings("refuse=deviceon")
        Run(f, "[START]")
        AssertFail("COMPANY")
    End Sub

    <Test> Public Sub A_refused_RF_run_fails_the_unit()
        JigSettings("refuse=runrf")
        Choose("ALTO", "prdRFEP")
        Run(f, "[START]")
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 불  합  격"), f.txbCmdWindow.Text)
        Assert.That(Psql("SELECT p2_result FROM prods"), [Is].EqualTo("False"))
    End Sub

    <Test> Public Sub An_empty_HF_range_limit_fails_the_unit()
        Choose("HIFU-G", "iqcHF")
        ' An empty HF minimum does not end the run; it fails the unit.
        f.txbHFMin.Text = ""
        Run(f, "[START]")
        AssertFail("IQC_HF")
    End Sub

    <Test> Public Sub A_company_log_that_cannot_be_written_is_reported_once()
        ' A directory sitting at the company log's file path makes writing that log fail.
        Dim blocked As String = Path.Combine(BaseDir(), "LogData", Now.Year & "_" & Now.Month & "_" & Now.Day & "_COMPANY.csv")
        Directory.CreateDirectory(blocked)
        ' Lets a run that keeps retrying end after the third report.
        Dim unblock As New Timer With {.Interval = 100}
        AddHandler unblock.Tick, Sub() If Messages.Where(Function(m) m.StartsWith("Logdata save fail!")).Count() >= 3 AndAlso Directory.Exists(blocked) Then Directory.Delete(blocked)
        unblock.Start()
        Choose("ALTO", "company")
        Run(f, "[START]")
        unblock.Stop()
        ' Exactly one report is expected. The timer only keeps a run that repeats the report from
        ' hanging the test.
        Assert.That(Messages.Where(Function(m) m.StartsWith("Logdata save fail!")).Count(), [Is].EqualTo(1))
    End Sub

    <Test> Public Sub A_failed_record_lookup_fails_the_PD_unit()
        ' Moving the RF table away makes the record lookup fail. Finally moves it back even if the
        ' run throws, so later tests still find it.
        Mysql("RENAME TABLE telranorTesterDB.telranorRFTestTbl TO telranorTesterDB.telranorRFTestTbl_away")
        Try
            Choose("ALTO", "prdRFEP")
            Run(f, "[START]")
        Finally
            Mysql("RENAME TABLE telranorTesterDB.telranorRFTestTbl_away TO telranorTesterDB.telranorRFTestTbl")
        End Try
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 불  합  격"), f.txbCmdWindow.Text)
    End Sub

    <Test> Public Sub A_bad_RF_scope_setting_fails_the_scope_set_up()
        Choose("ALTO", "iqcRFEP")
        ' An empty RF time still lets the scope set-up go through, so StartSwitch stays True.
        f.txbRFtime.Text = ""
        f.btnReStart.PerformClick()
        Assert.That(Field(f, "StartSwitch"), [Is].True, f.txbCmdWindow.Text)
        f.txbRFtime.Text = "0.001"
        ' The ninth command of the set-up, RF_Setting's first, is refused.
        InstrumentAnswers(":SYSTem:ERRor?=+0|+0|+0|+0|+0|+0|+0|+0|-221,""Settings conflict""|+0")
        f.btnReStart.PerformClick()
        ' The refused command leaves StartSwitch False, and the failure is the last line of the
        ' command window.
        Assert.That(Field(f, "StartSwitch"), [Is].False, f.txbCmdWindow.Text)
        Assert.That(f.txbCmdWindow.Text, Does.EndWith("Scope Setting Fail!!" & vbNewLine))
    End Sub
End Class
