''' <summary>The window's jobs: start, model choice, option views, equipment, cameras, admin.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA), NonParallelizable>
Public Class WindowTests
    ''' <summary>
    ''' The window under test, opened by Begin and closed by Finish for each test.
    ''' </summary>
    Private f As Main_Form

    <SetUp> Public Sub Begin()
        SeedModels()
        WriteConfig()
        ' This month's TestCount CSV, holding today's count of 17, is written before the window
        ' opens, so the start can load it into todayCount.
        Dim counts As String = Path.Combine(BaseDir(), "TestCount")
        Directory.CreateDirectory(counts)
        File.WriteAllText(Path.Combine(counts, Format(Now, "yyyy_MM") & ".csv"), "TestDate,Count" & vbCrLf & Format(Now, "yyyy-MM-dd") & ",17" & vbCrLf)
        f = OpenMain()
    End Sub

    <TearDown> Public Sub Finish()
        f.Close()
    End Sub

    <Test> Public Sub Start_logs_the_database_check_and_loads_models_settings_and_count()
        ' Starting logs both the database check and the settings load, and sizes the main panel to
        ' 1920 by 1080.
        Assert.That(f.txbCmdWindow.Text, Does.Contain("DataBase Connection Success!!").And.Contain("Data Setting Loading Success"))
        Assert.That(f.pnMain.Size, [Is].EqualTo(New Drawing.Size(1920, 1080)))
        ' Only MAX-A, ALTO and DUAL are offered. The check ignores order.
        Assert.That(f.comboBoxModel.Items.Cast(Of DictionaryEntry)().Select(Function(d) d.Key), [Is].EquivalentTo({"MAX-A", "ALTO", "DUAL"}))
        Assert.That(f.txbTDSNHead.Text, [Is].EqualTo("TD"))
        Assert.That(Field(f, "todayCount"), [Is].EqualTo(17))
    End Sub

    <Test> Public Sub A_model_offers_the_steps_its_type_and_flags_allow()
        SelectModel(f, "MAX-A")
        ' The steps follow the model: four for MAX-A, three for ALTO, and only the two DS steps
        ' for DUAL. The use boxes follow too: all four for MAX-A, only HF for DUAL.
        Assert.That(Steps(f), [Is].EqualTo({"iqcHFRFEP", "prdHF", "prdRFMCEP", "company"}))
        Assert.That({f.checkBoxHfUse.Checked, f.checkBoxRfUse.Checked, f.checkBoxEpUse.Checked, f.checkBoxMcUse.Checked}, [Is].All.True)
        SelectModel(f, "ALTO")
        Assert.That(Steps(f), [Is].EqualTo({"iqcRFEP", "prdRFEP", "company"}))
        SelectModel(f, "DUAL")
        Assert.That(Steps(f), [Is].EqualTo({"iqcDsHF", "prdDsHF"}))
        Assert.That({f.checkBoxHfUse.Checked, f.checkBoxRfUse.Checked, f.checkBoxEpUse.Checked, f.checkBoxMcUse.Checked}, [Is].EqualTo({True, False, False, False}))
        ' DUAL also shows the DS group in place of the ALTO IQC group.
        Assert.That(f.gbDSForm.Visible And Not f.gbAltoIQC.Visible, [Is].True)
    End Sub

    <Test> Public Sub The_option_radio_buttons_switch_the_views_and_exit_returns()
        f.btnSetup.PerformClick()
        Assert.That(f.pnOption.Visible And Not f.pnMain.Visible, [Is].True)
        ' Each option radio button shows its own groups and hides the others. RF shows the scope
        ' and RF groups, but not MC or the check points.
        f.rdbRF.Checked = True
        Assert.That({f.gbScopeOption.Visible, f.gbRFOption.Visible, f.gbMCoption.Visible, f.gbChkPoint.Visible}, [Is].EqualTo({True, True, False, False}))
        f.rdbMC.Checked = True
        Assert.That({f.gbRFOption.Visible, f.gbMCoption.Visible}, [Is].EqualTo({False, True}))
        ' Sort followed by the ALTO standard shows the check points and the ALTO standard panel,
        ' and hides the MAX panel and the ETC group.
        f.rdbSort.Checked = True
        f.rdbStdAl.Checked = True
        Assert.That({f.gbChkPoint.Visible, f.gbETC.Visible, f.pnStandard_Al.Visible, f.pnStandard_Max.Visible}, [Is].EqualTo({True, False, True, False}))
        f.rdbLed.Checked = True
        Assert.That({f.gbLedOp.Visible, f.gbSpecOption.Visible}, [Is].EqualTo({True, False}))
        ' Exit hides the options and shows the main panel again.
        f.btnOpExit.PerformClick()
        Assert.That(f.pnMain.Visible And Not f.pnOption.Visible, [Is].True)
    End Sub

    <Test> Public Sub A_device_is_registered_into_the_grid_and_deleted_from_it()
        f.btnSetup.PerformClick()
        ' Registering with no name only raises the missing-name message and adds nothing.
        f.btnScRg.PerformClick()
        Assert.That(Messages, Has.Member("장비명을 입력하지 않았습니다."))
        f.txbRgScName.Text = "Scope B"
        f.txbRgScID.Text = "USB0::B::INSTR"
        f.cbbRgScType.SelectedItem = "scope"
        f.btnScRg.PerformClick()
        ' Picking a registered device by name fills in its resource ID.
        f.cbbScopeID.SelectedItem = "Scope B"
        Assert.That(f.txbScopeID.Text, [Is].EqualTo("USB0::B::INSTR"))
        f.txbRgScName.Text = "Scope C"
        f.txbRgScID.Text = "USB0::C::INSTR"
        f.cbbRgScType.SelectedItem = "scope"
        f.btnScRg.PerformClick()
        f.dgvID.ClearSelection()
        ' These are the two rows above the last one, where Scope B and Scope C were added. With
        ' Answer set to Yes, the confirmation is accepted and both go from the grid and the scope
        ' list, leaving Scope SIM and 3 rows.
        f.dgvID.Rows(f.dgvID.Rows.Count - 2).Selected = True
        f.dgvID.Rows(f.dgvID.Rows.Count - 3).Selected = True
        Answer = DialogResult.Yes
        f.btnScDel.PerformClick()
        Assert.That(f.cbbScopeID.Items, Has.No.Member("Scope B").And.No.Member("Scope C").And.Member("Scope SIM"))
        Assert.That(f.dgvID.Rows.Count, [Is].EqualTo(3))
    End Sub

    <Test> Public Sub An_analyser_off_board_0_is_reported_as_not_found()
        f.btnSetup.PerformClick()
        f.txbRgScName.Text = "Serial analyser"
        ' An ASRL1 resource chosen as the spectrum device is reported as not found when the
        ' options are closed.
        f.txbRgScID.Text = "ASRL1::INSTR"
        f.cbbRgScType.SelectedItem = "spectrum"
        f.btnScRg.PerformClick()
        f.cbbSpecID.SelectedItem = "Serial analyser"
        f.btnOpExit.PerformClick()
        Assert.That(Messages, Has.Member("연결된 Spectrum 이 존재하지 않습니다. 연결을 확인하여 주십시오."))
    End Sub

    <Test> Public Sub The_LED_and_OLED_cameras_are_scanned_and_never_the_same()
        f.btnSetup.PerformClick()
        f.rdbLed.Checked = True
        ' The first click scans and lists the two cameras. A click with a camera chosen stores its
        ' index.
        f.btnWebCam.PerformClick()
        Assert.That(f.cbbWebCam.Items, [Is].EqualTo({"USB Camera A", "USB Camera B"}))
        f.cbbWebCam.SelectedIndex = 1
        f.btnWebCam.PerformClick()
        Assert.That(Field(f, "WebCamNum"), [Is].EqualTo(1))
        f.btnOLEDCam.PerformClick()
        f.cbbOLEDCam.SelectedIndex = 1
        ' The OLED camera may not use the LED camera's index 1, so it is refused. Index 0 is then
        ' accepted.
        f.btnOLEDCam.PerformClick()
        Assert.That(Messages.Last(), Does.StartWith("LED 측정 카메라와 같습니다"))
        f.cbbOLEDCam.SelectedIndex = 0
        f.btnOLEDCam.PerformClick()
        Assert.That(Field(f, "OLEDCamNum"), [Is].EqualTo(0))
    End Sub

    <Test> Public Sub The_admin_box_shows_Button1()
        f.btnSetup.PerformClick()
        ' The admin box controls whether Button1 is visible, both on and off.
        f.chkAdmin.Checked = True
        Assert.That(f.Button1.Visible, [Is].True)
        f.chkAdmin.Checked = False
        Assert.That(f.Button1.Visible, [Is].False)
    End Sub
End Class
