Imports System.IO
Imports Npgsql

''' <summary>What the forms rest on in the components: the settings file and failed reads.</summary>
Public Class ComponentTests

    <Fact>
    Public Sub StartFailsWithoutTheSettingsFileAndOpenWithoutTheDatabase()
        ' A new GUID-named folder under the temp path holds no settings file, so starting fails
        ' there. Pointing mstrPATH at StartupPath, where WriteSettings puts Setting.xml, lets it
        ' succeed.
        Dim common As New clsCommDB.mclsCommDB With {.mstrPATH = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())}
        Assert.False(common.pfc共通開始(Nothing))
        ' The connection string points at port 1 on localhost, where opening is expected to fail,
        ' so pfcDBOpen returns False while the settings still load.
        WriteSettings("Xmlオラクル", "Host=localhost;Port=1;Username=h8402ne")
        common.mstrPATH = Application.StartupPath
        Assert.True(common.pfc共通開始(Nothing))
        Assert.Equal("本店", common.Xml初期設定.Xml名称)
        Assert.False(common.pfcDBOpen())
    End Sub

    <Fact>
    Public Sub ReadsAndWritesWithoutTheDatabaseFailAsTheFormsExpect()
        Dim labels As New clsLBCNT.mclsLBCNT With {.mcnnMate = New NpgsqlConnection("Host=localhost;Port=1;Username=h8402ne")}
        ' With the connection failing, the count returns -1, and each get, insert and check
        ' returns False rather than throwing.
        Assert.Equal(-1, labels.fncLbcnt_CheckCnt())
        Assert.False(labels.fncラベルコントロール_get())
        Assert.False(labels.fncラベルフォーマット_get())
        Assert.False(labels.fncラベルコントロール_新規())
        Assert.False(New clsTANTO.mclsTANTO With {.mcnnMate = labels.mcnnMate, .mintKAISYA = 1, .mlngCD = 1}.fncTANTO_Check())
    End Sub
End Class
