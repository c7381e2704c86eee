' Runs SQL against one MySQL server through a single shared connection and command kept for the
' life of the program. Each public call goes through Database_Use, which opens the connection if
' needed and selects orderTestDB, then sets the shared command's text. DBCommand and DBQueryReader
' close the connection when done, while DBQueryScalar leaves it open for the next call to reuse.
' Errors are shown in a message box and turned into a failure return instead of being thrown.
Imports MySql.Data.MySqlClient

Module MySqlMoudule
    ''' <summary>
    ''' The MySQL server: the setting TESTER_MYSQL_SERVER (environment), else the line's server.
    ''' </summary>
    Private ReadOnly LocalHostIP As String = If(Environment.GetEnvironmentVariable("TESTER_MYSQL_SERVER"), "192.168.0.250")
    Private Const DataBaseName As String = "orderTestDB"
    ''' <summary>
    ''' The model table: one row per model with its device type, cartridge type and Y/N flags.
    ''' </summary>
    Public Const mainModelInfoDB As String = "telranorTesterDB.telranorModelInfoTbl"
    Private Const UserName As String = "root"
    Private Const UserPasswrod As String = "<password>"
    Private sqlData As MySqlDataReader
    ''' <summary>
    ''' Flat result of the last DBQueryReader call that returned rows: field values laid out row
    ''' after row.
    ''' </summary>
    Public sqlDataQuery() As Object
    ''' <summary>
    ''' Built once when the module loads, so a change to TESTER_MYSQL_SERVER after that has no
    ''' effect until the program restarts.
    ''' </summary>
    Private Conn As String = "Server=" & LocalHostIP & ";DataBase=" & DataBaseName & ";user=" & UserName & ";password=" & UserPasswrod & ";"
    Private sqlCon As MySqlConnection = New MySqlConnection(Conn)
    Private sqlCmd As New MySqlCommand

    Private Function DBOpen() As Boolean
        Try
            If sqlCon.State <> ConnectionState.Open Then
                sqlCon.Open()
            End If
            Return True
        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return False
        End Try
    End Function

    Private Function DBClose() As Boolean
        Try
            If sqlCon.State = ConnectionState.Open Then
                sqlCon.Close()
            End If
            Return True
        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The result of DBOpen is ignored; if the open failed, ExecuteNonQuery throws, and the catch
    ''' reports it and returns False.
    ''' </summary>
    Private Function Database_Use() As Boolean
        Try
            DBOpen()
            sqlCmd.CommandText = "USE orderTestDB;"
            sqlCmd.Connection = sqlCon
            sqlCmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return False
        End Try
    End Function

    Public Function DBCommand(ByVal cmdStr As String, ByVal ParamArray values() As Object) As Boolean
        Try
            Database_Use()

            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = sqlCon
            ' Values given after the text are its parameters @p0, @p1, ...
            sqlCmd.Parameters.Clear()
            For i As Integer = 0 To values.Length - 1
                sqlCmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            sqlCmd.ExecuteNonQuery()

            DBClose()

            Return True

        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            DBClose()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the first column of the first row as text; on an error it returns the text False,
    ''' which callers must compare against.
    ''' </summary>
    Public Function DBQueryScalar(ByVal cmdStr As String) As String
        Dim result As String
        Try
            Database_Use()

            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = sqlCon
            ' Convert.ToString gives an empty text for a NULL value, where CStr would throw.
            result = Convert.ToString(sqlCmd.ExecuteScalar())

            Return result

        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return "False"
        End Try
    End Function

    ''' <summary>
    ''' Reads every row into sqlDataQuery, growing it by one row's worth of fields per row, and
    ''' returns the total number of values stored. For 3 rows of 4 columns, indexes 0 to 11 are
    ''' filled and 12 is returned, with row r starting at r times 4. With no rows, the array from
    ''' the previous call is left as it was and 0 is returned.
    ''' </summary>
    Public Function DBQueryReader(ByVal cmdStr As String) As Integer
        Dim sqlDataMaxIndex As Integer
        Dim sqlDataFlag As Boolean = True
        Dim dType As String
        Dim val As Object
        Dim j As UInt64
        Try
            Database_Use()

            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = sqlCon
            sqlData = sqlCmd.ExecuteReader()
            sqlDataMaxIndex = sqlData.FieldCount
            Do While sqlData.Read()

                If sqlDataFlag Then
                    ReDim sqlDataQuery(0 To sqlDataMaxIndex - 1)
                    sqlDataFlag = False
                Else
                    ReDim Preserve sqlDataQuery(0 To UBound(sqlDataQuery) + sqlDataMaxIndex)
                End If

                For i As Integer = 0 To sqlDataMaxIndex - 1
                    dType = sqlData.GetDataTypeName(i)
                    ' DATE columns are read as DateTime only when not NULL, since GetDateTime on a
                    ' NULL field throws.
                    If dType = "DATE" AndAlso Not sqlData.IsDBNull(i) Then
                        val = sqlData.GetDateTime(i)
                    Else
                        val = sqlData.GetValue(i)
                    End If

                    ' NULL and empty text are both stored as the text 0, so a caller sees no
                    ' difference between them and a real zero.
                    If DBNull.Value.Equals(val) Or val.Equals(String.Empty) Then
                        sqlDataQuery(j) = "0"
                    Else
                        sqlDataQuery(j) = val
                    End If
                    j += 1
                Next i

            Loop
            DBClose()
            Return j

        Catch ex As Exception
            MsgBox(Err.Description)
            If sqlCon.State = ConnectionState.Open Then
                sqlCon.Close()
            End If
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Builds today's date as year-month-day with fixed widths: month 3 and day 9 become 03 and 09.
    ''' </summary>
    Public Function getNowDate() As String
        Return Format(Year(Now), "0000") & "-" & Format(Month(Now), "00") & "-" & Format(DateAndTime.Day(Now), "00")
    End Function
End Module
