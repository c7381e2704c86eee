''' <summary>Connecting the jig and the rules of its line protocol.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA), NonParallelizable>
Public Class JigTests
    ''' <summary>
    ''' The window under test. Begin opens a fresh one for every test and Finish closes it, so no
    ''' port or field state carries over from one test to the next.
    ''' </summary>
    Private f As Main_Form

    ''' <summary>
    ''' Models, config and jig settings are written before OpenMain, so they are already in place
    ''' when the window starts and reads them.
    ''' </summary>
    <SetUp> Public Sub Begin()
        SeedModels()
        WriteConfig()
        JigSettings()
        f = OpenMain()
    End Sub

    <TearDown> Public Sub Finish()
        f.Close()
    End Sub

    <Test> Public Sub The_port_scan_lists_the_jig_and_connecting_needs_a_chosen_port()
        f.btnSetup.PerformClick()
        f.btnSerial.PerformClick()
        Assert.That(f.cbbSerial.Items, Has.Member("/dev/ttyUSB90"))
        Assert.That(f.btnSerial.Text, [Is].EqualTo("연결"))
        ' The button still shows its connect caption, and no port has been chosen yet. Clicking
        ' now should only raise the choose-a-port message and open nothing.
        f.btnSerial.PerformClick()
        Assert.That(Messages, Has.Member("포트를 선택하여 주십시오."))
        f.cbbSerial.SelectedItem = "/dev/ttyUSB90"
        f.btnSerial.PerformClick()
        Assert.That(f.txbCmdWindow.Text, Does.Contain("JIG Serial Port Open!!"))
        ' Opening is confirmed in two ways: by the command-window line, and by the port being open
        ' at 19200 baud.
        Assert.That(f.JigSerial.IsOpen And f.JigSerial.BaudRate = 19200, [Is].True)
    End Sub

    ''' <summary>
    ''' Puts the reply and the model code straight into the form's private rxMessage and ModelCode
    ''' fields by reflection, then calls ParsingData. This tests the parsing without a round trip to
    ''' the jig.
    ''' </summary>
    Private Function Parse(reply As String, modelCode As String) As String
        f.GetType().GetField("rxMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, reply)
        f.GetType().GetField("ModelCode", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, modelCode)
        Return CStr(Invoke(f, "ParsingData"))
    End Function

    <Test> Public Sub ParsingData_reads_each_reply_form()
        Assert.That(Parse("[rdbattlv 3.9]", "AL"), [Is].EqualTo("3.9"))
        Assert.That(Parse("[rdtemp 25.0,26.0]", "AL"), [Is].EqualTo("25.0,26.0"))
        ' A wrsconf1 reply is returned whole after the command word: seven fields under AL here,
        ' five under ALT.
        Assert.That(Parse("[wrsconf1 a,b,c,d,e,f,g]", "AL"), [Is].EqualTo("a,b,c,d,e,f,g"))
        Assert.That(Parse("[wrsconf1 a,b,c,d,e]", "ALT"), [Is].EqualTo("a,b,c,d,e"))
        ' An unknown command word gives the text "True", not an empty result.
        Assert.That(Parse("[nosuch 1]", "AL"), [Is].EqualTo("True"))
    End Sub

    <Test> Public Sub A_silent_jig_times_out_and_a_closed_port_refuses_to_send()
        ' SendData gives True with the port closed, alongside the port-not-open message. Once the
        ' port is open it gives False, even when the jig stays silent.
        Assert.That(Invoke(f, "SendData", "[deviceon]"), [Is].True)
        Assert.That(Messages, Has.Member("통신 포트가 열리지 않았습니다."))
        ConnectJig(f)
        JigSettings("silent=deviceon")
        Assert.That(Invoke(f, "SendData", "[deviceon]"), [Is].False)
        ' With a silent jig, PollingReceiveData returns the text "timeout" when its wait runs out.
        Assert.That(Invoke(f, "PollingReceiveData", 300L), [Is].EqualTo("timeout"))
        ' Restoring the default jig settings brings replies back, so rdbattlv is answered and
        ' parsed to 3.9.
        JigSettings()
        Invoke(f, "SendData", "[rdbattlv]")
        Assert.That(Invoke(f, "PollingReceiveData", 2000L), [Is].EqualTo("3.9"))
    End Sub
End Class
