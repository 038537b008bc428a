Imports Npgsql

''' <summary>
''' One connection, command and reader are shared by every caller, so calls must not overlap.
''' </summary>
Module PostgreSQLModule
    ''' <summary>
    ''' A single connection shared by every function below; each call opens it, uses it and closes
    ''' it again.
    ''' </summary>
    Private pgSqlCon As New NpgsqlConnection("Host=mes-db.example;Username=mes_user;Password=<password>;Database=mes-data")
    Private sqlCmd As New NpgsqlCommand
    Private sqlData As NpgsqlDataReader
    ''' <summary>
    ''' Holds the last query result as one flat array, row by row: the cell in row r and column c
    ''' sits at index r times the column count plus c, so with 3 columns, row 1 column 0 is at index
    ''' 3.
    ''' </summary>
    Public pgDataQuery() As Object

    '*************************************************************************
    'pgDBOpen: DB Open
    'Old ID: DBOpen
    '*************************************************************************
    Public Function pgDBOpen() As Boolean
        Try
            ' Opening only when the connection is not already open lets callers call this
            ' repeatedly without error.
            If pgSqlCon.State <> ConnectionState.Open Then
                pgSqlCon.Open()
            End If
            ' Here False means success and True means failure, and pgDBClose follows the same
            ' convention.
            Return False
        Catch ex As Exception
            MsgBox("PostgreSQL Command Error:" + vbCrLf + Err.Description)
            Return True
        End Try
    End Function

    '*************************************************************************
    'pgDBClose: DB Close
    'Old ID: DBClose
    '*************************************************************************
    Private Function pgDBClose() As Boolean
        Try
            If pgSqlCon.State = ConnectionState.Open Then
                pgSqlCon.Close()
            End If
            Return False
        Catch ex As Exception
            MsgBox("PostgreSQL Command Error:" + vbCrLf + Err.Description)
            Return True
        End Try
    End Function

    '*************************************************************************
    'pgDBCommand: SQL Command Function 
    '*************************************************************************
    Public Function pgDBCommand(cmdStr As String) As Boolean
        Try

            ' The open result is ignored, so a failed open surfaces as an exception from
            ' ExecuteNonQuery and lands in the Catch block.
            Call pgDBOpen()
            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = pgSqlCon
            sqlCmd.ExecuteNonQuery()
            Call pgDBClose()
            ' Unlike pgDBOpen and pgDBClose, this function returns True for success.
            Return True
        Catch ex As Exception
            MsgBox("MySQL Command Error:" + vbCrLf + Err.Description)
            Call pgDBClose()
            Return False
        End Try
    End Function


    '*************************************************************************
    'pgDBQueryReader: Database Query 결과를 pgDataQuery 배열에 담고 읽은 항목 수를 리턴한다
    'Old ID: 없음 
    '*************************************************************************
    Public Function pgDBQueryReader(cmdStr As String) As Integer
        Try
            Dim dataColumsCnt As Integer
            Dim dataColumnName As String
            Dim dataColumn As Object
            Dim dataRxRow As ULong
            Dim startRow As Boolean = True


            ' True from pgDBOpen signals that the connection could not be opened.
            If pgDBOpen() = True Then
                MsgBox("DB 연결을 진행할 수 없습니다.", MsgBoxStyle.Critical)
                Return 0
            End If
            sqlCmd.CommandText = cmdStr
            sqlCmd.Connection = pgSqlCon
            sqlData = sqlCmd.ExecuteReader(CommandBehavior.Default)
            dataColumsCnt = sqlData.FieldCount

            Do While sqlData.Read()

                ' With no rows, pgDataQuery keeps its previous contents and 0 is returned.
                If startRow Then
                    ' The first row sizes the array to exactly one row of columns, discarding any
                    ' earlier result.
                    ReDim pgDataQuery(dataColumsCnt - 1)
                    startRow = False
                Else
                    ' Each further row grows the array by one row while keeping earlier cells.
                    ' With 3 columns the upper bound goes from 2 to 5 on the second row.
                    ReDim Preserve pgDataQuery(UBound(pgDataQuery) + dataColumsCnt)
                End If

                For i = 0 To dataColumsCnt - 1
                    ' Columns whose reported type name equals "DATE" are read through GetDateTime,
                    ' and all others through GetValue.
                    dataColumnName = sqlData.GetDataTypeName(i)
                    If dataColumnName = "DATE" Then
                        dataColumn = sqlData.GetDateTime(i)
                    Else
                        dataColumn = sqlData.GetValue(i)
                    End If

                    ' NULL and empty-string values are both stored as "0".
                    If (System.DBNull.Value.Equals(dataColumn) Or dataColumn.Equals(String.Empty)) Then
                        pgDataQuery(CInt(dataRxRow)) = "0"
                    Else
                        pgDataQuery(CInt(dataRxRow)) = dataColumn
                    End If
                    ' This counter runs over cells, not rows, and also serves as the next write
                    ' index into pgDataQuery.
                    dataRxRow += 1
                Next
            Loop
            ' A failed close returns 0 even though cells were already read.
            If pgDBClose() = True Then
                MsgBox("DB 연결 종료를 진행할 수 없습니다.", MsgBoxStyle.Critical)
                Return 0
            End If
            ' The result is a cell count, so 2 rows of 3 columns return 6, and callers must divide
            ' by the column count to get rows.
            Return CInt(dataRxRow)
        Catch ex As Exception
            MsgBox(Err.Description)
            ' The connection is closed directly here rather than through pgDBClose, and 0 is
            ' returned even if some cells were already stored.
            If pgSqlCon.State = ConnectionState.Open Then
                pgSqlCon.Close()
            End If
            Return 0
        End Try
    End Function

End Module
