Imports Ivi.Visa.Interop

''' <summary>
''' The spectrum analyser's session, open beside the scope's. It goes through ScopeMoudule's
''' functions with the analyser's session put in place of the scope's for the one call, so both
''' instruments share the same error check and replies.
''' </summary>
Module SpecMoudule
    Public specMgr As ResourceManager
    Public mySpec As FormattedIO488

    ''' <summary>
    ''' Returns the identification reply, or "FAIL" when the analyser cannot be opened.
    ''' </summary>
    Public Function SpecOpen(SpecID As String, timeoutNum As Integer) As String
        Dim scopeMgr As ResourceManager = myMgr
        Dim scope As FormattedIO488 = myscope
        Try
            ' The analyser's last session is the one ScopeOpen closes.
            myscope = mySpec
            SpecOpen = ScopeOpen(SpecID, timeoutNum)
            specMgr = myMgr
            mySpec = myscope
        Finally
            myMgr = scopeMgr
            myscope = scope
        End Try
    End Function

    ''' <summary>
    ''' Returns "PASS" or the error text, as DoCommand does for the scope.
    ''' </summary>
    Public Function RunCommand(command As String) As String
        Return OnSpec(Function() DoCommand(command))
    End Function

    Public Function SpecQueryStr(query As String) As String
        Return OnSpec(Function() DoQueryString(query))
    End Function

    Private Function OnSpec(work As Func(Of String)) As String
        Dim scope As FormattedIO488 = myscope
        myscope = mySpec
        Try
            Return work()
        Finally
            myscope = scope
        End Try
    End Function
End Module
