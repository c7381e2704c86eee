' Drives a test jig over a bracketed text protocol and checks a unit's records in a MySQL
' database. Each command function builds a frame such as "[runmc 1,5]" in cmdMessage and sends it
' with SendData. If sending did not fail, it waits for a reply with PollingReceiveData. It returns
' False for the expected reply and True for anything else, so callers read True as an error.
' ParsingData splits a received "[command f1,f2,...]" frame in rxMessage into fields. The database
' functions key their queries on TestData.Test_Serial, escaped by SqlText, and report through
' txbWindow, TestError, dupDATA and TDDataSet.
Imports MySql.Data.MySqlClient

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Supplies the second argument of the runep frame. RunEP reads it at call time, so it has to
    ''' be set before the call.
    ''' </summary>
    Friend WithEvents nudEPFVRun As NumericUpDown
    ''' <summary>
    ''' Supplies the second argument of the runrf frame. RunRF reads it at call time, so it has to
    ''' be set before the call.
    ''' </summary>
    Friend WithEvents nudRFRun As NumericUpDown
    ''' <summary>
    ''' Shows the firmware version that FirmVerCheck reads back. Blue marks a match; red marks a
    ''' mismatch or a failed send.
    ''' </summary>
    Friend WithEvents txbVer As TextBox

    ''' <summary>
    ''' TDCompare compares this against formTypeList to choose which result tables to check for
    ''' same-day records.
    ''' </summary>
    Private formType As Short
    ''' <summary>
    ''' Only its length is read here: a two-character code makes ParsingData return seven fields for
    ''' a wrsconf1 reply instead of five.
    ''' </summary>
    Private ModelCode As String
    ''' <summary>
    ''' Only DeviceOn passes this wait to PollingReceiveData; every other command in this file uses
    ''' JIGDT_Timeout.
    ''' </summary>
    Public JIGON_Timeout As Short
    Public JIGDT_Timeout As Short
    ''' <summary>
    ''' Holds the expected firmware version; FirmVerCheck passes only when the reply equals its Text
    ''' exactly.
    ''' </summary>
    Private FWVerNow As TextBox
    '현재 받은 정보 확인
    Private cmdMessage As String
    '현재 받은 커맨드 확인(문자열)
    Private tmpCmdMessage As String
    '현재 받은 커맨드 확인(문자열)
    '중복 확인 변수
    '테스트 에러 확인
    Private DBCmd As String
    'DB 명령 확인
    Private TestData As TestDataList
    '테스트한 데이터
    '테스트 데이터 배열(SN 별 테스트 데이터)
    '확인된 테스트 단계

    Private Function ParsingData() As String
        ' Only indices 1 to 7 receive fields; indices 0 and 8 stay unused.
        Dim tmpData(8) As String   '수신 문자열 배열화

        Try
            Dim replyCommand As String = "0"
            ' The return type is String, so the Boolean results come back as text. "False" means
            ' nothing was received. "True" means a frame that is not bracketed or whose command is
            ' not listed below.
            If rxMessage = "" Then
                ParsingData = False
            Else
                cmdMessage = ""
                If Mid(rxMessage, 1, 1) = "[" Then      '커맨드 수신일 경우
                    '커맨드 검색
                    cmdMessage = Mid(rxMessage, 2, Len(rxMessage))      '수신 데이터 확인
                    ' The command name ends just before the first space. For "[rdtemp 25,30]" the
                    ' space is at position 8 of rxMessage, so 8 - 2 = 6 characters of cmdMessage
                    ' give "rdtemp". A bracketed frame with no space gives Mid a negative length,
                    ' which throws and lands in the Catch.
                    replyCommand = Mid(cmdMessage, 1, InStr(rxMessage, " ") - 2)  '변환시간 확인
                    ' The field text starts after the space; in the example it is "25,30]".
                    cmdMessage = Mid(rxMessage, InStr(rxMessage, " ") + 1, Len(cmdMessage))
                    ' Each pass cuts one comma-terminated field: for "25,30]", pass 1 yields "25"
                    ' and leaves "30]". Once no comma remains, the last field is read up to "]"
                    ' without shortening cmdMessage. Each later slot up to 7 therefore receives
                    ' that same field.
                    For tmpCount As Integer = 1 To 7
                        If InStr(cmdMessage, ",") <> 0 Then
                            tmpData(tmpCount) = Mid(cmdMessage, 1, InStr(cmdMessage, ",") - 1)      '수신 데이터 배열화
                            cmdMessage = Mid(cmdMessage, InStr(cmdMessage, ",") + 1, Len(cmdMessage))
                        ElseIf InStr(cmdMessage, "]") <> 0 Then
                            tmpData(tmpCount) = Mid(cmdMessage, 1, InStr(cmdMessage, "]") - 1)      '수신 데이터 배열화
                        Else
                            Exit For
                        End If
                    Next
                    ' Clearing rxMessage before returning keeps the same frame from being parsed
                    ' twice.
                    rxMessage = ""
                    ' Each listed command returns only as many fields as its reply carries, joined
                    ' by commas; for example rdtemp gives "25,30".
                    Select Case replyCommand      '변환시간에 따른 작동
                        Case "deviceon"     '딜레이 없는 커맨드
                            Return tmpData(1)
                        Case "entermft"
                            Return tmpData(1)
                        Case "mftmode"
                            Return tmpData(1)
                        Case "runmc"
                            Return tmpData(1)
                        Case "runrf"
                            Return tmpData(1)
                        Case "runep"
                            Return tmpData(1)
                        Case "endmft"
                            Return tmpData(1)
                        Case "runhifu"
                            Return tmpData(1)
                        Case "dsfwver"
                            Return tmpData(1)
                        Case "rdbattlv"
                            Return tmpData(1)
                        Case "rdtemp"
                            Return tmpData(1) + "," + tmpData(2)
                        Case "resetinf"
                            Return tmpData(1)
                        Case "settdsn"
                            Return tmpData(1)
                        Case "settdcnf"
                            Return tmpData(1) + "," + tmpData(2)
                        Case "wrsconf1"
                            If ModelCode.Length = 2 Then
                                Return tmpData(1) + "," + tmpData(2) + "," + tmpData(3) + "," + tmpData(4) + "," + tmpData(5) + "," + tmpData(6) + "," + tmpData(7)
                            Else
                                Return tmpData(1) + "," + tmpData(2) + "," + tmpData(3) + "," + tmpData(4) + "," + tmpData(5)
                            End If
                        Case "runled"
                            Return tmpData(1)
                        Case "setmotor"
                            Return tmpData(1) + "," + tmpData(2) + "," + tmpData(3) + "," + tmpData(4) + "," + tmpData(5)
                        Case "runbuzz"
                            Return tmpData(1)
                    End Select
                End If

                rxMessage = ""
                ParsingData = True
            End If

        Catch ex As Exception
            ' rxMessage is cleared on failure too, and the exception text becomes the return
            ' value.
            rxMessage = ""
            ParsingData = Err.Description
        End Try


    End Function


    ''' <summary>
    ''' Expects the reply "success" and waits with JIGON_Timeout instead of JIGDT_Timeout.
    ''' </summary>
    Private Function DeviceOn() As Boolean
        tmpCmdMessage = "deviceon"
        cmdMessage = "[" & tmpCmdMessage & "]"

        ' A True from SendData counts as a send failure: no reply is awaited and True is returned.
        ' Every command function below follows the same pattern.
        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGON_Timeout)
            If RtnCode = "success" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' TestStep is set to Firmware first. The stored version is cleared so that a failed send
    ''' leaves it empty. The version read back is stored in TestData.Test_Firmware and shown in
    ''' txbVer.
    ''' </summary>
    Private Function FirmVerCheck() As Boolean
        TestStep = TestList.Firmware
        TestData.Test_Firmware = String.Empty
        tmpCmdMessage = "dsfwver"
        cmdMessage = "[" & tmpCmdMessage & "]"

        If SendData(cmdMessage) = True Then
            txbVer.ForeColor = Color.Red
            txbWindow.AppendText("Product Firmware/ JIG Connecter ERROR!" & vbCrLf)
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            TestData.Test_Firmware = PollingReceiveData(JIGDT_Timeout)
            txbVer.Text = TestData.Test_Firmware
            txbVer.Refresh()
            ' The match with FWVerNow.Text is exact and case-sensitive. Either way, the result
            ' state and the elapsed time from MeasureTimeFunc are reported before returning.
            If TestData.Test_Firmware = FWVerNow.Text Then
                txbVer.ForeColor = Color.Blue
                TestRunningState(testRunningList.Success, Color.Green)
                txbWindow.AppendText("Firmware Time(ms) : " & MeasureTimeFunc(False) & vbCrLf)
                Return False 'OK
            Else
                txbVer.ForeColor = Color.Red
                TestRunningState(testRunningList.Fail, Color.Red)
                txbWindow.AppendText("Firmware Time(ms) : " & MeasureTimeFunc(False) & vbCrLf)
                Return True 'ERROR
            End If

        End If
    End Function

    ''' <summary>
    ''' The mode number is the single argument; ModeNum 2 gives "[mftmode 2]".
    ''' </summary>
    Private Function TestMode_On(ModeNum As Short) As Boolean
        tmpCmdMessage = "mftmode"
        cmdMessage = "[" & tmpCmdMessage & " " & ModeNum & "]"

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGDT_Timeout)
            If RtnCode = "sucess" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Function RunHifu(FreqUse As Boolean, Freq As Short, Timeset As Short) As Boolean
        tmpCmdMessage = "runhifu"
        ' FreqUse is sent as 1 or 0: Val gives -1 for True and Math.Abs turns it into 1. FreqUse
        ' True, Freq 3 and Timeset 10 give "[runhifu 1,3,10]".
        cmdMessage = "[" & tmpCmdMessage & " " & Math.Abs(Val(FreqUse)) & "," & Freq & "," & Timeset & "]"

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGDT_Timeout)
            If RtnCode = "sucess" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Function RunRF(runType As Short) As Boolean
        tmpCmdMessage = "runrf"
        ' The second argument comes from nudRFRun; runType 1 with a control value of 5 gives
        ' "[runrf 1,5]".
        cmdMessage = "[" & tmpCmdMessage & " " & runType & "," & nudRFRun.Value & "]"
        Dim RtnCode As String

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            RtnCode = PollingReceiveData(JIGDT_Timeout)
            If RtnCode = "sucess" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Function RunMC(runType As Short, RunTime As Short) As Boolean
        tmpCmdMessage = "runmc"
        ' Both arguments come from the caller; runType 2 with RunTime 30 gives "[runmc 2,30]".
        cmdMessage = "[" & tmpCmdMessage & " " & runType & "," & RunTime & "]"

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGDT_Timeout)
            If RtnCode = "sucess" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Function RunEP(runType As Integer) As Boolean
        tmpCmdMessage = "runep"
        ' The second argument comes from nudEPFVRun, just as RunRF uses nudRFRun.
        cmdMessage = "[" & tmpCmdMessage & " " & runType & "," & nudEPFVRun.Value & "]"

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGDT_Timeout)
            If RtnCode = "sucess" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns the reply as received, not a pass flag, or "conerror" when the send fails. The
    ''' caller has to judge the reading.
    ''' </summary>
    Private Function RunTemp() As String
        tmpCmdMessage = "rdtemp"
        cmdMessage = "[" & tmpCmdMessage & "]"

        If SendData(cmdMessage) = True Then
            Return "conerror"
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGDT_Timeout)

            Return RtnCode
        End If
    End Function

    ''' <summary>
    ''' Like RunTemp, returns the raw battery reply or "conerror" when the send fails.
    ''' </summary>
    Private Function RunBattery() As String
        tmpCmdMessage = "rdbattlv"
        cmdMessage = "[" & tmpCmdMessage & "]"

        If SendData(cmdMessage) = True Then
            Return "conerror"
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGDT_Timeout)

            Return RtnCode
        End If
    End Function

    Private Function LEDRun(ColorNum As Short, OnSet As Boolean) As Boolean
        tmpCmdMessage = "runled"
        ' OnSet becomes 1 or 0 the same way as in RunHifu; ColorNum 2 with OnSet True gives
        ' "[runled 2,1]".
        cmdMessage = "[" & tmpCmdMessage & " " & ColorNum & "," & Math.Abs(Val(OnSet)) & "]"

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            Dim RtnCode As String = PollingReceiveData(JIGDT_Timeout)
            If RtnCode = "sucess" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Function SerialWrite(TDSN As String) As Boolean
        tmpCmdMessage = "settdsn"
        cmdMessage = "[" & tmpCmdMessage & " " & TDSN & "]"
        Dim RtnCode As String

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            RtnCode = PollingReceiveData(JIGDT_Timeout)
            ' The device is expected to echo the serial back. The comparison ignores case, so
            ' "ab12" matches "AB12".
            If RtnCode.ToLower = TDSN.ToLower Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Function FreqWrite(Freq As Short, Power As Short) As Boolean
        tmpCmdMessage = "settdcnf"
        cmdMessage = "[" & tmpCmdMessage & " " & Freq & "," & Power & "]"
        Dim RtnCode As String

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            RtnCode = PollingReceiveData(JIGDT_Timeout)
            ' The two values must come back joined by a comma: Freq 3 with Power 5 passes only on
            ' the reply "3,5".
            If RtnCode = Freq & "," & Power Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Private Function ResetData() As Boolean
        tmpCmdMessage = "resetinf"
        cmdMessage = "[" & tmpCmdMessage & "]"
        Dim RtnCode As String

        delay_run(300)

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            RtnCode = PollingReceiveData(JIGDT_Timeout)
            ' A pause precedes the reset frame. Only the reply "ok" passes, and any other reply is
            ' written to txbWindow for the operator.
            If RtnCode = "ok" Then
                Return False
            Else
                txbWindow.AppendText(RtnCode & vbCrLf)
                Return True
            End If
        End If
    End Function

    Private Function EndTest() As Boolean
        tmpCmdMessage = "endmft"
        cmdMessage = "[" & tmpCmdMessage & "]"
        Dim RtnCode As String

        If SendData(cmdMessage) = True Then
            Return True
        Else
            '반환이 True로 올경우 이상 입니다.
            RtnCode = PollingReceiveData(JIGDT_Timeout)
            ' Only the reply "ok" ends the test mode successfully.
            If RtnCode = "ok" Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Prepares text for a single-quoted MySQL literal by doubling backslashes and single quotes,
    ''' so O'Ne\l becomes O''Ne\\l. The table names in the queries below are concatenated without
    ''' it.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Returns True only when NonTDTableNow has no row for the serial. An existing row, a failed
    ''' query (DBQueryScalar returning "False") or a non-numeric count all return False. Only the
    ''' two failures log a message and set TestError to False.
    ''' </summary>
    Private Function NonTDExist() As Boolean
        DBCmd = "SELECT COUNT(PV_SN) FROM " & NonTDTableNow & " WHERE PV_SN = '" & SqlText(TestData.Test_Serial) & "'"
        Dim tmpString As String = DBQueryScalar(DBCmd)

        If tmpString = "False" Then
            txbWindow.AppendText("DataBase TD DATA Connect Fail!!" & vbCrLf)
            TestError = False
            Return False
        Else
            If Not IsNumeric(tmpString) Then
                txbWindow.AppendText("DataBase TD DATA Numeric Fail!!" & vbCrLf)
                TestError = False
                Return False
            Else
                If Val(tmpString) > 0 Then
                    Return False
                Else
                    Return True
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Mirror of NonTDExist on TDTableNow: returns True when at least one row exists. Every other
    ''' outcome returns False, and each case writes its own log line.
    ''' </summary>
    Private Function TDExist() As Boolean
        DBCmd = "SELECT COUNT(PV_SN) FROM " & TDTableNow & " WHERE PV_SN = '" & SqlText(TestData.Test_Serial) & "'"
        Dim tmpString As String = DBQueryScalar(DBCmd)

        If tmpString = "False" Then
            txbWindow.AppendText("DataBase TD DATA Connect Fail!!" & vbCrLf)
            TestError = False
            Return False
        Else
            If Not IsNumeric(tmpString) Then
                txbWindow.AppendText("DataBase TD DATA Numeric Fail!!" & vbCrLf)
                TestError = False
                Return False
            Else
                If Val(tmpString) < 1 Then
                    txbWindow.AppendText("DataBase TD DATA Exist Fail!!" & vbCrLf)
                    Return False
                Else
                    txbWindow.AppendText("DataBase TD DATA Exist Success!!" & vbCrLf)
                    Return True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Sets dupDATA to a sum of flags for rows dated today: 1 for a match in hfTableNow and 2 for
    ''' rfTableNow. For a full form with today's rows in both tables the sum is 3; with only an RF
    ''' row it is 2.
    ''' </summary>
    Private Sub TDCompare()
        Dim TDTableList() As String
        Dim tmpCount As Short = 0
        dupDATA = 0


        ' The full form and any unlisted type check both tables, prdHF checks only hfTableNow, and
        ' the two RF product types check only rfTableNow.
        If formType = formTypeList.full Then
            TDTableList = {hfTableNow, rfTableNow}
        ElseIf formType = formTypeList.prdHF Then
            TDTableList = {hfTableNow}
        ElseIf formType = formTypeList.prdRFMCEP Or formType = formTypeList.prdRFEP Then
            TDTableList = {rfTableNow}
        Else
            TDTableList = {hfTableNow, rfTableNow}
        End If

        For tmpTD As Integer = 0 To TDTableList.Length - 1
            DBCmd = "SELECT COUNT(PV_SN) FROM " & TDTableList(tmpTD) & " WHERE PV_SN = '" & SqlText(TestData.Test_Serial) & "' AND DATE(TestDate) = CURDATE()"
            ' Val turns a failed query result "False" into 0, so a database failure counts as no
            ' same-day row. CURDATE() is the database server's date.
            Dim sameDayCount As Short = Val(DBQueryScalar(DBCmd))

            If sameDayCount > 0 Then
                If TDTableList(tmpTD) = hfTableNow Then
                    tmpCount = 1
                Else
                    tmpCount = 2
                End If
            Else
                tmpCount = 0
            End If
            dupDATA = dupDATA + tmpCount
        Next
    End Sub

    ''' <summary>
    ''' Loads the serial's raw TestStep from NonTDTableNow, not from TDTableNow as TDTestNG does.
    ''' </summary>
    Private Function StepSearch() As Boolean
        DBCmd = "SELECT TestStep FROM " & NonTDTableNow & " WHERE PV_SN = '" & SqlText(TestData.Test_Serial) & "'"
        TDDataSet(TD_Data.TestStep) = DBQueryScalar(DBCmd)

        ' Returns True when the load fails. Otherwise TDDataSet(TD_Data.TestStep) holds the raw
        ' TestStep value.
        If TDDataSet(TD_Data.TestStep) = "False" Then
            txbWindow.AppendText("DataBase TestStep DATA Load Fail!!" & vbCrLf)
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Loads the serial's row from TDTableNow into TDDataSet. Returns False on success and True
    ''' when DBQueryReader fails.
    ''' </summary>
    Private Function TDTestNG() As Boolean
        DBCmd = "SELECT TestStep,QC_Date,QC_Frequency,QC_Grade,Ct_Power,Ct_Motor_Lv FROM " & TDTableNow & " WHERE PV_SN = '" & SqlText(TestData.Test_Serial) & "'"
        If DBQueryReader(DBCmd) Then
            ' TDDataSet is filled from index 0 in sqlDataQuery's order, so it needs at least as
            ' many slots as sqlDataQuery holds.
            For tmpcount As Integer = 0 To sqlDataQuery.Length - 1
                TDDataSet(tmpcount) = sqlDataQuery(tmpcount)
            Next
            txbWindow.AppendText("DataBase TD DATA Load Success!!" & vbCrLf)
            Return False
        Else
            txbWindow.AppendText("DataBase TD DATA Load Fail!!" & vbCrLf)
            Return True
        End If
    End Function


End Class
