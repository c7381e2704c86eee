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

    Public Function Mysql(sql As String) As String
        Dim p As New Diagnostics.Process()
        p.StartInfo = New Diagnostics.ProcessStartInfo("mysql", "-N -B -e """ & sql.Replace("""", "\""") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        p.Start()
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    Public Function Psql(sql As String) As String
        Dim p As New Diagnostics.Process()
        p.StartInfo = New Diagnostics.ProcessStartInfo("su", "postgres -c ""psql -t -A -d mes-data -c \""" & sql & "\""""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        p.Start()
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    ''' <summary>Models of the tests' own: code, name, device type and the HF/RF/EP/MC flags.</summary>
    Public Sub SeedModels()
        Mysql("DELETE FROM telranorTesterDB.telranorModelInfoTbl; INSERT INTO telranorTesterDB.telranorModelInfoTbl VALUES " &
              "('MX','MAX-A','A','HS','Y','Y','Y','Y','Y'),('AL','ALTO','A','AL','N','N','Y','Y','N'),('DS','DUAL','D','DS','N','Y','N','N','N')")
    End Sub

    ''' <summary>Writes the program's Config.ini: the shipped one with the given lines added.</summary>
    Public Sub WriteConfig(ParamArray extra As String())
        Dim shipped As String = File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "..", "src", "Config.ini"))
        File.WriteAllText(Path.Combine(BaseDir(), "Config.ini"), shipped & String.Join(vbLf, extra) & vbLf)
    End Sub
End Module
