Imports System.Reflection

''' <summary>
''' Shared pieces of the tests: answers the program's message boxes (a Mono message box is a form
''' of its own) and records their texts, runs the window, and reaches the databases and files the
''' program writes.
''' </summary>
Public Module Helpers
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents answerer As Timer

    Public Sub AnswerDialogs()
        Messages.Clear()
        Answer = DialogResult.OK
        If answerer Is Nothing Then
            answerer = New Timer With {.Interval = 50}
            answerer.Start()
        End If
    End Sub

    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Messages.Add(text)
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Public Function BaseDir() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    ''' <summary>Opens the window as the program does and waits for its start to finish.</summary>
    Public Function OpenMain() As Main_Form
        AnswerDialogs()
        Dim f As New Main_Form()
        f.Show()
        Pump(300)
        Return f
    End Function

    Public Sub Pump(ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Function Field(f As Object, name As String) As Object
        Return f.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>Runs a database client and returns what it printed.</summary>
    Private Function Client(tool As String, args As String) As String
        Dim p As New Diagnostics.Process()
        p.StartInfo = New Diagnostics.ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        p.Start()
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    Public Function Mysql(sql As String) As String
        Return Client("mysql", "-N -B -e """ & sql.Replace("""", "\""") & """")
    End Function

    Public Function Psql(sql As String) As String
        Return Client("su", "postgres -c ""psql -t -A -d mes-data -c \""" & sql & "\""""")
    End Function

    ''' <summary>Models of the tests' own: code, name, device type and the HF/RF/EP/MC flags.</summary>
    Public Sub SeedModels()
        Mysql("DELETE FROM telranorTesterDB.telranorModelInfoTbl; INSERT INTO telranorTesterDB.telranorModelInfoTbl VALUES " &
              "('MX','MAX-A','A','HS','Y','Y','Y','Y','Y'),('AL','ALTO','A','AL','N','N','Y','Y','N'),('DS','DUAL','D','DS','N','Y','N','N','N')")
    End Sub

    Public Function ShippedConfig() As String
        Return File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "..", "src", "Config.ini"))
    End Function

    ''' <summary>Writes the program's Config.ini.</summary>
    Public Sub WriteConfigText(text As String)
        File.WriteAllText(Path.Combine(BaseDir(), "Config.ini"), text)
    End Sub

    Public Sub WriteConfig()
        WriteConfigText(ShippedConfig())
    End Sub

    Public Function Invoke(f As Object, name As String, ParamArray args As Object()) As Object
        Return f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Function
End Module

''' <summary>Drives the window as a user does.</summary>
Public Module Window
    Public Sub SelectModel(f As Main_Form, name As String)
        For i = 0 To f.comboBoxModel.Items.Count - 1
            If f.comboBoxModel.Items(i).Key = name Then f.comboBoxModel.SelectedIndex = i
        Next
        Pump(100)
    End Sub

    Public Function Steps(f As Main_Form) As String()
        Return f.comboBoxVerificationStep.Items.Cast(Of DictionaryEntry)().Select(Function(d) CStr(d.Value)).ToArray()
    End Function

    Public Sub SelectStep(f As Main_Form, stepName As String)
        f.comboBoxVerificationStep.SelectedIndex = Array.IndexOf(Steps(f), stepName)
        Pump(100)
    End Sub

    ''' <summary>Option panel: scan the ports, choose the jig's line, connect, and return.</summary>
    Public Sub ConnectJig(f As Main_Form)
        f.btnSetup.PerformClick()
        f.btnSerial.PerformClick()
        f.cbbSerial.SelectedItem = "/dev/ttyUSB90"
        f.btnSerial.PerformClick()
        f.btnOpExit.PerformClick()
        Pump(100)
    End Sub

    ''' <summary>Types the start text into the barcode box and presses Run.</summary>
    Public Sub Run(f As Main_Form, startText As String)
        f.chbUseBarcode.Checked = False
        f.txbBarcode.Text = startText
        f.btnRun.PerformClick()
        Pump(100)
    End Sub

    Public Function JigTranscript() As String
        Dim p As String = Environment.GetEnvironmentVariable("JIG_SIM_TRANSCRIPT")
        Return If(File.Exists(p), File.ReadAllText(p), "")
    End Function

    Public Function InstrumentTranscript() As String
        Dim p As String = Environment.GetEnvironmentVariable("VISA_SIM_TRANSCRIPT")
        Return If(File.Exists(p), File.ReadAllText(p), "")
    End Function

    ''' <summary>Jig readings for the next commands (firmware, battery, temp, refuse, silent); a new transcript.</summary>
    Public Sub JigSettings(ParamArray lines As String())
        File.WriteAllText(Environment.GetEnvironmentVariable("JIG_SIM_TRANSCRIPT"), "")
        File.WriteAllText(Environment.GetEnvironmentVariable("JIG_SIM_FILE"),
            String.Join(vbLf, lines) & vbLf & "transcript=" & Environment.GetEnvironmentVariable("JIG_SIM_TRANSCRIPT") & vbLf)
    End Sub

    ''' <summary>The instrument answers of the tests' own file: the shipped ones, the given query lines replacing theirs.</summary>
    Public Sub InstrumentAnswers(ParamArray lines As String())
        Dim shipped As String() = File.ReadAllLines(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "..", "stubs", "instruments.ini"))
        Dim keys As String() = lines.Select(Function(l) l.Split("="c)(0)).ToArray()
        Dim result As New List(Of String)(shipped.Where(Function(l) Not keys.Contains(l.Split("="c)(0))))
        Dim scope As Integer = result.FindIndex(Function(l) l.StartsWith("[USB0::0x2A8D"))
        Dim spec As Integer = result.FindIndex(Function(l) l.StartsWith("[USB0::0x0699"))
        result.InsertRange(spec + 1, lines.Where(Function(l) l.StartsWith(":CALC")))
        result.InsertRange(scope + 1, lines.Where(Function(l) Not l.StartsWith(":CALC")))
        Dim target As String = Path.Combine(BaseDir(), "instruments.ini")
        Environment.SetEnvironmentVariable("VISA_SIM_FILE", target)
        File.WriteAllLines(target, result)
        File.SetLastWriteTimeUtc(target, DateTime.UtcNow)
    End Sub

    ''' <summary>The last line of today's CSV of that kind, split, with the header's field count.</summary>
    Public Function CsvLast(kind As String, ByRef headerFields As Integer) As String()
        Dim p As String = Path.Combine(BaseDir(), "LogData", Now.Year & "_" & Now.Month & "_" & Now.Day & "_" & kind & ".csv")
        Dim lines As String() = File.ReadAllLines(p)
        headerFields = lines(0).Split(","c).Length
        Return lines(lines.Length - 1).Split(","c)
    End Function
End Module
