Imports System.IO
Imports Npgsql

''' <summary>What the forms rest on in the components: the settings file, failed reads, line order.</summary>
Public Class ComponentTests

    <Fact>
    Public Sub StartFailsWithoutTheSettingsFileAndOpenWithoutTheDatabase()
        Dim common As New clsCommDB.mclsCommDB With {.mstrPATH = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())}
        Assert.False(common.pfc共通開始(Nothing))
        WriteSettings("Xmlオラクル", "Host=localhost;Port=1;Username=h8402ne")
        common.mstrPATH = Application.StartupPath
        Assert.True(common.pfc共通開始(Nothing))
        Assert.Equal("本店", common.Xml初期設定.Xml名称)
        Assert.False(common.pfcDBOpen())
    End Sub

    <Fact>
    Public Sub ReadsAndWritesWithoutTheDatabaseFailAsTheFormsExpect()
        Dim labels As New clsLBCNT.mclsLBCNT With {.mcnnMate = New NpgsqlConnection("Host=localhost;Port=1;Username=h8402ne")}
        Assert.Equal(-1, labels.fncLbcnt_CheckCnt())
        Assert.False(labels.fncラベルコントロール_get())
        Assert.False(labels.fncラベルフォーマット_get())
        Assert.False(labels.fncラベルコントロール_新規())
        Assert.False(New clsTANTO.mclsTANTO With {.mcnnMate = labels.mcnnMate, .mintKAISYA = 1, .mlngCD = 1}.fncTANTO_Check())
    End Sub

    <Fact>
    Public Sub FormatLinesAreReadInLineOrder()
        Reset()
        Sql("INSERT INTO LBFMT SELECT 1, 4, l, '', '', '', '', '', '', l::text, '', '', '', '', '', '', '', '', '', 1, 'SEED' FROM generate_series(10, 1, -1) l")
        Using connection As New NpgsqlConnection(Setting("Xmlオラクル"))
            connection.Open()
            Dim labels As New clsLBCNT.mclsLBCNT With {.mcnnMate = connection, .mintKaisya = 1, .mintTag = 4}
            Assert.True(labels.fncラベルフォーマット_get())
            Assert.Equal(Enumerable.Range(1, 10).Select(Function(l) CStr(l)), labels.mDBTable.Rows.Cast(Of DataRow).Select(Function(row) CStr(row("FIELD_INFO01"))))
        End Using
    End Sub
End Class
