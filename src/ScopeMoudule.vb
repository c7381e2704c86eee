Imports System.Threading
Imports Ivi.Visa.Interop

''' <summary>
''' One session at a time; each ScopeOpen closes the session in myscope and replaces both myMgr
''' and myscope.
''' </summary>
Module ScopeMoudule
    Public myMgr As ResourceManager
    Public myscope As FormattedIO488

    Private strQueryResult As String

    '-----------------------------------------------------------------------
    '  Opens the Scope
    '-----------------------------------------------------------------------
    Public Function ScopeOpen(ScopeID As String, timeoutNum As Integer) As String
        Try
            myscope?.IO?.Close()
            ' Create the IResourceManager instance.
            myMgr = New ResourceManager()

            ' Create the FormattedIO488 instance.
            myscope = New FormattedIO488
            ' The FormattedIO488 doesn't open a session until it is assigned an
            ' IO to use.  It is possible to create multiple FormattedIO488 objects
            ' that each use the same IO session.

            ' Use the ResourceManager to obtain an IO session to the instrument with
            ' the given VISA Address.  IResourceManager.Open returns an object that
            ' implements IMessage, so you may dynamic cast to an IMessage or an
            ' IVisaSession to set timeouts or perform locks.  These operations are
            ' available without casts on IVisaSession2 and IVisaSession3.
            myscope.IO = DirectCast(myMgr, IResourceManager3).Open(ScopeID)

            ' Set the desired I/O timeout:
            myscope.IO.Clear()

            ' VISA timeouts are in milliseconds.
            myscope.IO.Timeout = timeoutNum

            ' Send an identification query by calling the method on myscope.
            strQueryResult = DoQueryString("*IDN?")
            Debug.Print("Identification string: " & strQueryResult & "")

            ' DoQueryString catches its own errors, so a failed query returns "VISA COM Error"
            ' text here rather than "FAIL". "FAIL" only comes from an exception during the open.
            ScopeOpen = strQueryResult

        Catch
            ScopeOpen = "FAIL"
        End Try
    End Function

    ''' <summary>
    ''' Returns False when the reply contains "KEYSIGHT" (case-sensitive). Returns True for any
    ''' other reply or an exception.
    ''' </summary>
    Public Function ScopeRunCk() As Boolean
        Try

            strQueryResult = DoQueryString("*IDN?")

            If (InStr(strQueryResult, "KEYSIGHT") > 0) Then
                ScopeRunCk = False
            Else
                ScopeRunCk = True
            End If

        Catch
            ScopeRunCk = True
        End Try
    End Function

    '-----------------------------------------------------------------------
    '  Sends a command and verifies successful operation on the Scope
    '-----------------------------------------------------------------------
    Public Function DoCommand(command As String) As String
        ' Returns "PASS" or the error text. Every command is followed by an error-queue query,
        ' which adds one extra exchange per call.
        Dim ErrStr As String

        Try
            ' Send the command via the myscope instance.
            myscope.WriteString(command, True)
            ' Verify that the command was valid.
            ErrStr = CheckInstrumentErrors()
            If ErrStr.Replace(" ", "") <> "" Then
                DoCommand = ErrStr
            Else
                DoCommand = "PASS"
            End If
        Catch Ex As Exception
            DoCommand = "VISA COM Error: " & vbCrLf & Err.Number & ", " & Err.Source & "," & Err.Description
        End Try
    End Function

    '-----------------------------------------------------------------------
    '  Sends a query command and returns a string
    '-----------------------------------------------------------------------
    Public Function DoQueryString(query As String) As String
        ' Instrument errors are appended after " / ", so callers parsing a number from the reply
        ' must strip that suffix.
        Dim ErrStr As String
        Try
            ' Send the query command via the myscope instance.
            myscope.WriteString(query, True)
            ' Read the query results from the instrument.
            DoQueryString = myscope.ReadString()
            ' Verify that the query command was valid.
            ErrStr = CheckInstrumentErrors()
            If ErrStr.Replace(" ", "") <> "" Then
                DoQueryString = DoQueryString & " / " & ErrStr
            End If
        Catch Ex As Exception
            DoQueryString = "VISA COM Error: " & vbCrLf & Err.Number & ", " & Err.Source & "," & Err.Description
        End Try


    End Function

    '-----------------------------------------------------------------------
    '  Reports any errors on the instrument
    '-----------------------------------------------------------------------
    Private Function CheckInstrumentErrors() As String
        ' Each :SYSTem:ERRor? reply starts with a numeric code that Val reads, e.g. "-100,..."
        ' gives -100; 0 means the queue is empty. The loop drains the queue but keeps only the
        ' last error.
        Dim strError As String
        Dim strErrors As String = ""

        myscope.WriteString(":SYSTem:ERRor?", True)
        strError = myscope.ReadString()

        While Val(strError) <> 0
            strErrors = "INST Error: " & strError

            myscope.WriteString(":SYSTem:ERRor?", True)
            strError = myscope.ReadString()
        End While

        If strErrors <> "" Then
            MsgBox(strErrors, MsgBoxStyle.Exclamation, "INST Error Messages")
            ' Discards buffered I/O so stale bytes are not read as the reply to the next query.
            myscope.FlushWrite(False)
            myscope.FlushRead()
            Return strErrors
        Else
            Return ""
        End If
    End Function
End Module
