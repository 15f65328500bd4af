Imports System.IO
Imports System.Xml.Serialization
Imports Npgsql

Namespace Global.clsCommDB

    ''' <summary>
    ''' The settings of the settings file, one String a setting.
    ''' </summary>
    Public Class Xml初期設定
        Public Property Xml会社 As String
        Public Property Xml店舗 As String
        Public Property Xml名称 As String
        Public Property Xml端末 As String
        Public Property Xml端末名称 As String
        Public Property Xml担当者 As String
        Public Property Xml複数起動 As String
        Public Property Xmlオラクル As String             ' データベースの接続文字列
        Public Property XmlCSV_READ_PATH As String
        Public Property XmlCSV_READ_PATHLast As String
        Public Property XmlCSV_READ_Last As String
        Public Property XmlCSV_WRITE_PATH As String
        Public Property XmlCSV_WRITE_PATHLast As String
        Public Property XmlCSV_WRITE_Last As String
        Public Property XmlEXCEL_PATH As String
        Public Property XmlPDF_PATH As String
        Public Property XmlLOG_PATH As String
        Public Property XmlLOG As String
        Public Property Xml端末Level As String
        Public Property Xml担当Level As String
        Public Property XmlメンテMode As String
        Public Property Xml実行チェック As String
        Public Property XmlSuperPassWord As String
        Public Property XmlPrintNo As String
        Public Property Xml検索 As String
        Public Property Xml処理店舗 As String
    End Class

    ''' <summary>
    ''' Common part of the programs: the settings file in mstrPATH, the database connection and
    ''' the server's date and time.
    ''' </summary>
    Public Class mclsCommDB

        Private Const mstrXML As String = "Setting.xml"        ' 設定ファイル

        Public mstrPATH As String
        Public Xml初期設定 As New Global.clsCommDB.Xml初期設定
        Public mcnnMate As New NpgsqlConnection
        Public mintSYSDATE As Integer                           ' yyyymmdd
        Public mintSYSDATE_Time As Integer                      ' hhmmss

        Public ReadOnly Property CommConnection As NpgsqlConnection
            Get
                Return mcnnMate
            End Get
        End Property

        ''' <summary>Reads the settings file in mstrPATH; False when it cannot be read.</summary>
        Public Function pfc共通開始(ByVal objForm As Object) As Boolean
            Try
                Using stmXML As New FileStream(Path.Combine(mstrPATH, mstrXML), FileMode.Open, FileAccess.Read)
                    Xml初期設定 = CType(New XmlSerializer(GetType(Global.clsCommDB.Xml初期設定)).Deserialize(stmXML), Global.clsCommDB.Xml初期設定)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Writes the settings back to the settings file.</summary>
        Public Sub psb共通終了()
            Try
                Using stmXML As New FileStream(Path.Combine(mstrPATH, mstrXML), FileMode.Create)
                    Call New XmlSerializer(GetType(Global.clsCommDB.Xml初期設定)).Serialize(stmXML, Xml初期設定)
                End Using
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>Opens mcnnMate with the connection string of Xmlオラクル; False when it cannot.</summary>
        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate.ConnectionString = Xml初期設定.Xmlオラクル
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Reads the server's date and time into mintSYSDATE and mintSYSDATE_Time.</summary>
        Public Function pfcGetSysdate() As Boolean
            Try
                Using cmd As New NpgsqlCommand("SELECT LOCALTIMESTAMP(0)", mcnnMate)
                    Dim dtmNow As Date = CDate(cmd.ExecuteScalar())
                    mintSYSDATE = CInt(dtmNow.ToString("yyyyMMdd"))
                    mintSYSDATE_Time = CInt(dtmNow.ToString("HHmmss"))
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
End Namespace
