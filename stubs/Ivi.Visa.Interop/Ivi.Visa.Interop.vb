' Stand-in for the instrument I/O library (Ivi.Visa.Interop), which no package registry serves.
' The oscilloscope and the spectrum analyser are devices: this library plays them. Only the
' members the tester calls are here.
'
' Settings (environment variables):
'   VISA_SIM_FILE        the answers: a section "[resource]" per VISA resource, and under it lines
'                        "query=reply1|reply2|..." given in turn, the last one repeating. A
'                        resource without a section cannot be opened. ":SYSTem:ERRor?" answers
'                        +0,"No error" unless its section lists errors. Lines starting with # are
'                        comments. The file is read again whenever it changes.
'   VISA_SIM_TRANSCRIPT  a file to which every line written to an instrument is appended as
'                        "resource<TAB>line".
Imports System.Collections.Generic
Imports System.IO

Namespace Ivi.Visa.Interop

    Public Interface IMessage
        Sub Clear()
        Property Timeout As Integer
        Sub WriteLine(data As String)
        Function ReadLine() As String
        Sub DiscardReplies()
        Sub Close()
    End Interface

    Public Interface IResourceManager3
        Function Open(ResourceName As String) As IMessage
    End Interface

    Public Class ResourceManager
        Implements IResourceManager3

        Public Function Open(ResourceName As String) As IMessage Implements IResourceManager3.Open
            If SimulatedInstruments.Section(ResourceName) Is Nothing Then
                Throw New System.Runtime.InteropServices.COMException("VI_ERROR_RSRC_NFOUND: " & ResourceName)
            End If
            Return New SimulatedSession(ResourceName)
        End Function
    End Class

    ''' <summary>The answer file, read again when it changes; counters start anew with it.</summary>
    Friend Module SimulatedInstruments
        Private loadedStamp As DateTime = DateTime.MinValue
        Private loadedPath As String = Nothing
        Private sections As New Dictionary(Of String, Dictionary(Of String, String()))(StringComparer.OrdinalIgnoreCase)
        Private served As New Dictionary(Of String, Integer)

        Private Sub Reload()
            Dim path As String = Environment.GetEnvironmentVariable("VISA_SIM_FILE")
            If String.IsNullOrEmpty(path) OrElse Not File.Exists(path) Then
                sections.Clear()
                loadedPath = Nothing
                Return
            End If
            Dim stamp As DateTime = File.GetLastWriteTimeUtc(path)
            If path = loadedPath AndAlso stamp = loadedStamp AndAlso sections.Count > 0 Then Return
            sections.Clear()
            served.Clear()
            Dim current As Dictionary(Of String, String()) = Nothing
            For Each raw As String In File.ReadAllLines(path)
                Dim line As String = raw.Trim()
                If line = "" OrElse line.StartsWith("#") Then Continue For
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    current = New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
                    sections(line.Substring(1, line.Length - 2).Trim()) = current
                ElseIf current IsNot Nothing AndAlso line.Contains("=") Then
                    Dim eq As Integer = line.IndexOf("="c)
                    current(line.Substring(0, eq).Trim()) = line.Substring(eq + 1).Split("|"c)
                End If
            Next
            loadedPath = path
            loadedStamp = stamp
        End Sub

        Public Function Section(resource As String) As Dictionary(Of String, String())
            SyncLock sections
                Reload()
                Dim found As Dictionary(Of String, String()) = Nothing
                sections.TryGetValue(resource, found)
                Return found
            End SyncLock
        End Function

        ''' <summary>The next reply to a query, or Nothing when the instrument would not answer.</summary>
        Public Function NextReply(resource As String, query As String) As String
            Dim answers As Dictionary(Of String, String()) = Section(resource)
            SyncLock sections
                Dim replies As String() = Nothing
                If answers Is Nothing OrElse Not answers.TryGetValue(query, replies) Then
                    If query.Equals(":SYSTem:ERRor?", StringComparison.OrdinalIgnoreCase) Then Return "+0,""No error"""
                    Return Nothing
                End If
                Dim key As String = resource & vbTab & query
                Dim n As Integer = 0
                served.TryGetValue(key, n)
                served(key) = n + 1
                Return replies(Math.Min(n, replies.Length - 1))
            End SyncLock
        End Function

        Public Sub Record(resource As String, line As String)
            Dim path As String = Environment.GetEnvironmentVariable("VISA_SIM_TRANSCRIPT")
            If String.IsNullOrEmpty(path) Then Return
            SyncLock sections
                File.AppendAllText(path, resource & vbTab & line & Environment.NewLine)
            End SyncLock
        End Sub
    End Module

    Friend Class SimulatedSession
        Implements IMessage

        Private ReadOnly resource As String
        Private ReadOnly pending As New Queue(Of String)
        Private closed As Boolean

        Public Sub New(resourceName As String)
            resource = resourceName
        End Sub

        Public Property Timeout As Integer = 2000 Implements IMessage.Timeout

        Public Sub Clear() Implements IMessage.Clear
            pending.Clear()
        End Sub

        Public Sub DiscardReplies() Implements IMessage.DiscardReplies
            pending.Clear()
        End Sub

        ''' <summary>A closed session takes no more writes.</summary>
        Public Sub Close() Implements IMessage.Close
            closed = True
            pending.Clear()
        End Sub

        Public Sub WriteLine(data As String) Implements IMessage.WriteLine
            If closed Then Throw New System.Runtime.InteropServices.COMException("VI_ERROR_INV_OBJECT: the session is closed.")
            SimulatedInstruments.Record(resource, data)
            If data.Contains("?") Then
                Dim reply As String = SimulatedInstruments.NextReply(resource, data.Trim())
                If reply IsNot Nothing Then pending.Enqueue(reply)
            End If
        End Sub

        Public Function ReadLine() As String Implements IMessage.ReadLine
            If pending.Count = 0 Then
                Throw New System.Runtime.InteropServices.COMException("VI_ERROR_TMO: Timeout expired before operation completed.")
            End If
            Return pending.Dequeue()
        End Function
    End Class

    Public Class FormattedIO488
        Public Property IO As IMessage

        Public Sub WriteString(data As String, Optional flushAndEND As Boolean = True)
            IO.WriteLine(data)
        End Sub

        Public Function ReadString() As String
            Return IO.ReadLine() & vbLf
        End Function

        Public Sub FlushWrite(Optional sendEND As Boolean = False)
        End Sub

        Public Sub FlushRead()
            IO.DiscardReplies()
        End Sub
    End Class

End Namespace
