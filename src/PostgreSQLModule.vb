' Runs SQL against the MES PostgreSQL database through one shared Npgsql connection and command,
' following the same pattern as the MySQL module. Its open and close helpers report failure by
' returning True and success by returning False, and the query functions stop with a message when
' pgDBOpen returns True. Reader results are flattened into pgDataQuery row after row, the same way
' the MySQL reader fills sqlDataQuery.
Imports Npgsql
Module PostgreSQLModule
    ''' <summary>
    ''' The MES host: the setting TESTER_PG_HOST (environment), else the line's host.
    ''' </summary>
    Private ReadOnly pgHost As String = If(Environment.GetEnvironmentVariable("TESTER_PG_HOST"), "mes-db.example")
    Private pgSqlCon As NpgsqlConnection = New NpgsqlConnection("Host=" & pgHost & ";Username=mes_user;Password=<password>;Database=mes-data")
    Private sqlCmd As New NpgsqlCommand
    Private sqlData As NpgsqlDataReader
    Public pgDataQuery() As Object
    ''' <summary>
    ''' Returns False when the connection is open, including when it already was, and True when
    ''' opening threw, after showing the error.
    ''' </summary>
    Public Function pgDBOpen() As Boolean
        Try

            If pgSqlCon.State <> ConnectionState.Open Then
                pgSqlCon.Open()
            End If
            Return False
        Catch ex As Exception
            MsgBox("PostgreSQL Command Error:" & vbCrLf & ex.Message)
            Return True
        End Try

    End Function
    Private Function pgDBClose() As Boolean
        Try
            If pgSqlCon.State = ConnectionState.Open Then
                pgSqlCon.Close()
            End If
            Return False
        Catch ex As Exception
            MsgBox("PostgreSQL Command Error:" & vbCrLf & ex.Message)
            Return True
        End Try
    End Function
    ''' <summary>
    ''' The result of pgDBOpen is not checked here; a failed open makes ExecuteNonQuery throw, and
    ''' the catch closes the connection and returns False.
    ''' </summary>
    Public Function pgDBCommand(ByVal cmdStr As String) As Boolean
        Try
            pgDBOpen()

            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = pgSqlCon
            sqlCmd.ExecuteNonQuery()

            pgDBClose()

            Return True

        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & ex.Message)
            pgDBClose()
            Return False
        End Try
    End Function

    Public Function pgDBQueryScalar(ByVal cmdStr As String) As String
        Dim result As String
        Try

            ' Return 0 in a String function gives the text 0 here, while an exception gives the
            ' text False.
            If pgDBOpen() Then
                MsgBox("DB 연결을 진행할 수 없습니다.", MsgBoxStyle.Critical)
                Return 0
            End If

            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = pgSqlCon
            ' CStr of a NULL result throws, so a NULL value ends in the catch and returns False.
            result = CStr(sqlCmd.ExecuteScalar())

            Return result

        Catch ex As Exception
            MsgBox("MySQL Command Error:" & vbCrLf & Err.Description)
            Return "False"
        End Try
    End Function

    ''' <summary>
    ''' Fills pgDataQuery row after row and returns the number of values stored, like DBQueryReader;
    ''' for 2 rows of 5 columns it returns 10.
    ''' </summary>
    Public Function pgDBQueryReader(ByVal cmdStr As String) As Integer
        Dim j As UInt64
        Try
            Dim pgDataMaxIndex As Integer
            Dim pgDataFlag As Boolean = True

            If pgDBOpen() Then
                MsgBox("DB 연결을 진행할 수 없습니다.", MsgBoxStyle.Critical)
                Return 0
            End If

            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = pgSqlCon
            sqlData = sqlCmd.ExecuteReader()
            pgDataMaxIndex = sqlData.FieldCount
            Do While sqlData.Read()


                If pgDataFlag Then
                    ReDim pgDataQuery(0 To pgDataMaxIndex - 1)
                    pgDataFlag = False
                Else
                    ReDim Preserve pgDataQuery(0 To UBound(pgDataQuery) + pgDataMaxIndex)
                End If

                Dim val As Object
                Dim dType As String
                For i As Integer = 0 To pgDataMaxIndex - 1
                    '값에 대한 Type가 DateTime일 경우 'DBNull.VATL'을 이용한 유효성을 체크할 수 없음
                    'DBNull.VALUE의 경우 'DATE'가 아닌 'ACCOUNTID'같은 char형식에서 null일 경우 반환됨.
                    dType = sqlData.GetDataTypeName(i)
                    ' Unlike the MySQL reader, DATE columns are read here without a NULL check
                    ' first.
                    If dType = "DATE" Then
                        val = sqlData.GetDateTime(i)
                    Else
                        val = sqlData.GetValue(i)
                    End If

                    If DBNull.Value.Equals(val) Or val.Equals(String.Empty) Then
                        pgDataQuery(j) = "0"
                    Else
                        pgDataQuery(j) = val
                    End If
                    j += 1
                Next i

            Loop
            ' A failed close returns 0 even though pgDataQuery was already filled, so callers see
            ' no rows.
            If pgDBClose() Then
                MsgBox("DB 연결 종료를 진행할 수 없습니다.", MsgBoxStyle.Critical)
                Return 0
            End If
            Return j

        Catch ex As Exception
            MsgBox(ex.Message)
            If pgSqlCon.State = ConnectionState.Open Then
                pgSqlCon.Close()
            End If
            Return 0
        End Try

    End Function
End Module
