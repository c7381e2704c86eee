''' <summary>The config file: the settings it gives at start and the mode it keeps.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA), NonParallelizable>
Public Class ConfigTests
    ''' <summary>
    ''' SeedModels replaces the model table with the tests' three models before each test, so a
    ''' model name such as "ALTO" always finds the same row whatever earlier tests left behind.
    ''' </summary>
    <SetUp> Public Sub Begin()
        SeedModels()
    End Sub

    <Test> Public Sub The_start_fills_the_fields_and_the_devices_from_the_file()
        ' Two shipped values are changed so that values read from the file differ from the shipped
        ' ones: DSSubMax 12 becomes 13.5 and RFVRmin2_AL 1.0 becomes 1.1. Replace only acts if the
        ' shipped text holds these exact strings.
        WriteConfigText(ShippedConfig().Replace("DSSubMax=12", "DSSubMax=13.5").Replace("RFVRmin2_AL=1.0", "RFVRmin2_AL=1.1"))
        Dim f As Main_Form = OpenMain()
        Assert.That({f.txbFirmVer.Text, f.txbRFVRmin2_AL.Text, f.txbDSSub_Max.Text, f.txbEPFreq3.Text}, [Is].EqualTo({"V1.0.3", "1.1", "13.5", "150000"}))
        Assert.That(f.nudEPCh.Value, [Is].EqualTo(2))
        Assert.That(f.rdbRFtrNormal.Checked And f.rdbimgSave.Checked, [Is].True)
        Assert.That(f.txbScopeID.Text, [Is].EqualTo("USB0::0x2A8D::0x1797::SIM0001::INSTR"))
        Assert.That(f.txbSpecID.Text, [Is].EqualTo("USB0::0x0699::0x0001::SIM0002::INSTR"))
        Assert.That(f.cbbWebCam.SelectedItem, [Is].EqualTo("USB Camera A"))
        f.Close()
    End Sub

    <Test> Public Sub The_chosen_model_and_step_come_back_after_a_restart()
        WriteConfig()
        Dim f As Main_Form = OpenMain()
        SelectModel(f, "ALTO")
        SelectStep(f, "prdRFEP")
        ' A fresh Main_Form stands for the restart, so only state kept outside the first form can
        ' carry the model and step across.
        f.Close()
        f = OpenMain()
        Assert.That(f.comboBoxModel.Text, [Is].EqualTo("ALTO"))
        Assert.That(f.comboBoxVerificationStep.SelectedItem.Value, [Is].EqualTo("prdRFEP"))
        Assert.That(f.gbAltoIQC.Visible, [Is].True)
        f.Close()
    End Sub

    <Test> Public Sub An_image_text_that_is_neither_kind_is_reported_and_changes_nothing()
        ' "PHOTO" is neither image kind, so the start reports it in a message box whose text the
        ' helpers' timer adds to Messages.
        WriteConfigText(ShippedConfig().Replace("Image=SAVE", "Image=PHOTO"))
        Dim f As Main_Form = OpenMain()
        Assert.That(Messages, Has.Member("이미지 처리 방식에 관련하여 잘못된 데이터가 저장되었습니다."))
        Assert.That(f.rdbimgSave.Checked Or f.rdbMatCovert.Checked, [Is].False)
        f.Close()
    End Sub
End Class
