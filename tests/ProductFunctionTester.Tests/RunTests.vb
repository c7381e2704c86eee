''' <summary>The runs of the nine verification steps, through the window, the jig and the instruments.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA), NonParallelizable>
Public Class RunTests
    Private f As Main_Form

    <SetUp> Public Sub Begin()
        SeedModels()
        Mysql("INSERT INTO telranorTesterDB.telranorModelInfoTbl VALUES ('HF','HIFU-G','A','HG','N','Y','N','N','N')")
        Mysql("DELETE FROM telranorTesterDB.telranorMES_PD1Tbl; DELETE FROM telranorTesterDB.telranorMES_IQCTbl; DELETE FROM telranorTesterDB.telranorHFTestTbl; DELETE FROM telranorTesterDB.telranorRFTestTbl; DELETE FROM telranorTesterDB.telranorNonTDTbl; DELETE FROM telranorTesterDB.telranorCartridgeTbl")
        Mysql("INSERT INTO telranorTesterDB.telranorCartridgeTbl (PV_SN, TestStep, QC_Date, QC_Frequency, QC_Grade, Ct_Power, Ct_Motor_Lv) VALUES ('TD0001', 11, '2026-12-01', '7000', 'A', '40', '3')")
        Psql("DELETE FROM prods; DELETE FROM pcbs")
        If Directory.Exists(Path.Combine(BaseDir(), "LogData")) Then Directory.Delete(Path.Combine(BaseDir(), "LogData"), True)
        JigSettings()
        InstrumentAnswers()
        WriteConfig("[Setting]", "ckbPostgre=Y")
        f = OpenMain()
        ConnectJig(f)
    End Sub

    <TearDown> Public Sub Finish()
        f.Close()
        Pump(100)
    End Sub

    Private Sub Choose(model As String, stepName As String)
        SelectModel(f, model)
        SelectStep(f, stepName)
    End Sub

    <Test> Public Sub Step3_iqcRFEP_passes_and_keeps_its_records()
        Choose("ALTO", "iqcRFEP")
        Run(f, "[START]")
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 합  격"), String.Join("|", Messages) & f.txbCmdWindow.Text)
        Dim header As Integer
        Dim line As String() = CsvLast("ALTOIQC", header)
        Assert.That(line.Length, [Is].EqualTo(header))
        Assert.That(Psql("SELECT count(*) FROM pcbs"), [Is].EqualTo("1"))
        Assert.That(f.txbOkCount.Text, [Is].EqualTo("1"))
    End Sub
    Private Sub AssertPass(kind As String)
        Assert.That(f.txbBarcode.Text, [Is].EqualTo(" 합  격"), String.Join("|", Messages) & f.txbCmdWindow.Text)
        Dim header As Integer
        Dim line As String() = CsvLast(kind, header)
        Assert.That(line.Length, [Is].EqualTo(header))
        Assert.That(line.Last(), [Is].EqualTo("True"))
        Assert.That(f.txbDayCount.Text, [Is].EqualTo("1"))
        Assert.That(f.txbOkCount.Text, [Is].EqualTo("1"))
    End Sub

    <Test> Public Sub Step1_iqcHFRFEP_passes()
        Choose("MAX-A", "iqcHFRFEP")
        Run(f, "[START]")
        AssertPass("IQC")
        Assert.That(Mysql("SELECT IQC_MAXTotalCnt, IQC_MAXOkCnt FROM telranorTesterDB.telranorMES_IQCTbl"), [Is].EqualTo("1" & vbTab & "1"))
    End Sub

    <Test> Public Sub Step2_iqcHF_passes()
        Choose("HIFU-G", "iqcHF")
        Run(f, "[START]")
        AssertPass("IQC")
        Assert.That(Mysql("SELECT IQC_EFFECTTotalCnt FROM telranorTesterDB.telranorMES_IQCTbl"), [Is].EqualTo("1"))
    End Sub

    <Test> Public Sub Step4_iqcDsHF_passes()
        Choose("DUAL", "iqcDsHF")
        Run(f, "[START]")
        AssertPass("DS_HF")
        Assert.That(f.txbDSWrite.Text, [Is].EqualTo("O K"))
        Assert.That(JigTranscript(), Does.Contain("[wrsconf1 ,DS," & Format(Now, "yyyy-MM-dd") & ",1,V1.0.3,DS,3.9]"))
    End Sub

    <Test> Public Sub Step5_prdHF_passes_from_a_cartridge_barcode()
        Choose("MAX-A", "prdHF")
        Run(f, "TD0001")
        AssertPass("HF")
        Assert.That(f.txbFreq.Text, [Is].EqualTo("7000"))
        Assert.That(JigTranscript(), Does.Contain("[settdcnf 7000,40]"))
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
End Class
