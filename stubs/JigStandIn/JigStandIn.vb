' Stand-in for the test jig (a device): opens the far end of the tester's serial line and answers
' each bracket command in the form the tester's callers accept, one line each way.
'   JigStandIn.exe <serial port> <settings file>
' The settings file, read again for every command, gives the device's readings and behaviour:
'   firmware=V1.0.3   battery=3.9   temp=25.0,26.0   (device,cartridge[,cpu])
'   refuse=runrf,runbuzz   commands answered with "fail"
'   silent=deviceon        commands left unanswered
'   transcript=<file>      every line received (<) and sent (>) is appended there
' settdsn, settdcnf and wrsconf1 echo what they were sent.
Imports System.IO
Imports System.IO.Ports

Module JigStandIn
    Private settingsFile As String

    Sub Main(args As String())
        settingsFile = args(1)
        Dim port As New SerialPort(args(0), 115200) With {.NewLine = vbLf, .ReadTimeout = SerialPort.InfiniteTimeout}
        port.Open()
        Do
            Dim request As String = port.ReadLine().Trim()
            If request = "" Then Continue Do
            Dim settings As Dictionary(Of String, String) = ReadSettings()
            Record(settings, "< " & request)
            Dim reply As String = Answer(request, settings)
            If reply IsNot Nothing Then
                port.WriteLine(reply)
                Record(settings, "> " & reply)
            End If
        Loop
    End Sub

    Private Function ReadSettings() As Dictionary(Of String, String)
        Dim settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"firmware", "V1.0.3"}, {"battery", "3.9"}, {"temp", "25.0,26.0"}, {"refuse", ""}, {"silent", ""}}
        If File.Exists(settingsFile) Then
            For Each line As String In File.ReadAllLines(settingsFile)
                If line.Contains("=") Then settings(line.Split("="c)(0).Trim()) = line.Substring(line.IndexOf("="c) + 1).Trim()
            Next
        End If
        Return settings
    End Function

    Private Sub Record(settings As Dictionary(Of String, String), line As String)
        If settings.ContainsKey("transcript") Then File.AppendAllText(settings("transcript"), line & vbLf)
    End Sub

    ''' <summary>The reply line to "[name]" or "[name a,b]", or Nothing to stay silent.</summary>
    Private Function Answer(request As String, settings As Dictionary(Of String, String)) As String
        Dim body As String = request.Trim("["c, "]"c)
        Dim name As String = body.Split(" "c)(0)
        Dim args As String = If(body.Contains(" "), body.Substring(body.IndexOf(" "c) + 1), "")
        If settings("silent").Split(","c).Contains(name) Then Return Nothing
        Dim value As String
        If settings("refuse").Split(","c).Contains(name) Then
            value = "fail"
        Else
            Select Case name
                Case "deviceon" : value = "success"
                Case "mftmode", "runhifu", "runrf", "runmc", "runep", "runled", "runbuzz" : value = "sucess"
                Case "dsfwver" : value = settings("firmware")
                Case "rdbattlv" : value = settings("battery")
                Case "rdtemp" : value = settings("temp")
                Case "settdsn", "settdcnf", "wrsconf1" : value = args
                Case "resetinf", "endmft" : value = "ok"
                Case Else : value = "error"
            End Select
        End If
        Return "[" & name & " " & value & "]"
    End Function
End Module
