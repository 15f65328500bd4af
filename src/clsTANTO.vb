Imports Npgsql

Namespace Global.clsTANTO

    ''' <summary>
    ''' Operator master (table TANTO): finds an operator by company and code.
    ''' </summary>
    Public Class mclsTANTO

        ''' <summary>
        ''' This class does not open or assign the connection, so the caller must set it to an open
        ''' connection first.
        ''' </summary>
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB

        Public mintKAISYA As Integer                    ' 会社
        Public mlngCD As Long                           ' 担当者コード
        Public mstrTANTO_Name As String                 ' 担当者名
        Public mintLevel As Integer                     ' 担当Level
        Public mintPassWord As Integer                  ' パスワード

        ''' <summary>True when the operator exists, filling name, level and password.</summary>
        Public Function fncTANTO_Check() As Boolean
            Try
                Using cmd As New NpgsqlCommand("SELECT TANTO_NAME, TANTO_LEVEL, PASSWORD FROM TANTO WHERE KAISYA = @KAISYA AND CD = @CD", mcnnMate)
                    cmd.Parameters.AddWithValue("KAISYA", mintKAISYA)
                    cmd.Parameters.AddWithValue("CD", mlngCD)
                    Using rdr As NpgsqlDataReader = cmd.ExecuteReader()
                        ' When no operator matches, the name, level and password keep the values
                        ' of an earlier call.
                        If Not rdr.Read() Then
                            Return False
                        End If
                        ' GetString and GetInt32 throw on a NULL or a mismatched type, and the
                        ' Catch returns False. A name assigned before the throw keeps its new
                        ' value.
                        mstrTANTO_Name = rdr.GetString(0)
                        mintLevel = rdr.GetInt32(1)
                        mintPassWord = rdr.GetInt32(2)
                    End Using
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
End Namespace
