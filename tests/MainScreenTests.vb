''' <summary>The label control maintenance screen, driven as the program runs it.</summary>
Public Class MainScreenTests

    ''' <summary>
    ''' The insert is positional, so it depends on the LBCNT column order. '前面', '裏面', three empty
    ''' titles and '特売' fill titles 1 to 6. The flags 1,0,0,0,0,1 become chk1 to chk6, 7 is the
    ''' terminal number kept by an edit, and 'SEED' is a program id that F12 overwrites.
    ''' FormatDialogTests uses this row as well.
    ''' </summary>
    Friend Const StoredRow As String = "INSERT INTO LBCNT VALUES (1, 1, '前面', '裏面', '', '', '', '特売', 1, 0, 0, 0, 0, 1, 7, 'SEED')"

    <Fact>
    Public Sub StartReadsTheSettingsAndShowsHeaderKeysAndNewMode()
        Reset()
        WithMain(
            Sub(main)
                ' Where skips index 2, the version text, which is checked separately with
                ' StartsWith. The other nine header names must appear in this exact order.
                Assert.Equal({"ラベルコントロールメンテ", "H8402NE", "店舗番号:", "1", "端末番号:", "1", "担当者:", "1", "管理者"},
                             main.CntHP.mcntHP_NAME.Where(Function(name, i) i <> 2))
                Assert.True(Shows(main.CntHP, "管理者"))
                Assert.StartsWith("Ver ", main.CntHP.mcntHP_NAME(2))
                ' Each key caption is the key name, a line break and its label. Splitting at the
                ' carriage return gives the name used to find the button. Both the full caption
                ' and Enabled are checked, and the key is passed as the failure message.
                For Each key In {"F1" & vbCrLf & "終了", "F3" & vbCrLf & "中止", "F8" & vbCrLf & "削除", "F9" & vbCrLf & "ﾌｫｰﾏｯﾄ", "F12" & vbCrLf & "実行"}
                    Assert.True(KeyButton(main, key.Split(CChar(vbCr))(0)).Text = key AndAlso KeyButton(main, key.Split(CChar(vbCr))(0)).Enabled, key)
                Next
                Assert.Equal("[ 新規処理 ]", main.lbl処理区分.Text)
                Assert.Equal("", Box(main, "txtラベルタイトル1").Text)
                Assert.Equal(1, gintIni会社)
                Assert.False(gblnIni実行chk)
                Assert.Equal(Setting("Xmlオラクル"), gstrIniオラクル)
                ' The start date must equal the database's current local date written as a
                ' YYYYMMDD integer.
                Assert.Equal(CInt(Sql("SELECT to_char(LOCALTIMESTAMP, 'YYYYMMDD')::int")), gintSTART_Date)
                Assert.Equal(ConnectionState.Open, gobjLBCNT.mcnnMate.State)
                ' Assert.Same requires the two globals to share one connection object, not just
                ' two connections to the same database.
                Assert.Same(gobjCommDB.mcnnMate, gobjTanto.mcnnMate)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartShowsAStoredRecordInChangeMode()
        Reset()
        Sql(StoredRow)
        WithMain(
            Sub(main)
                Assert.Equal("[ 変更処理 ]", main.lbl処理区分.Text)
                Assert.Equal("前面", Box(main, "txtラベルタイトル1").Text)
                Assert.Equal("特売", Box(main, "txtラベルタイトル6").Text)
                ' These checked states follow the 1,0,0,0,0,1 flags of the stored row.
                Assert.Equal({True, False, False, False, False, True}, {main.chk1, main.chk2, main.chk3, main.chk4, main.chk5, main.chk6}.Select(Function(c) c.Checked))
            End Sub)
    End Sub

    <Fact>
    Public Sub F12StoresANewRecord()
        Reset()
        WithMain(
            Sub(main)
                Focus(main, "txtラベルタイトル1")
                Type(main, "前面")
                Focus(main, "txtラベルタイトル2")
                Type(main, "裏面")
                main.chk3.Checked = True
                Press(main, Keys.F12)
                ' A new record gets ZEIFLG3 = 1 from chk3, 0 for the unchecked flags, terminal 1
                ' and the program id.
                Assert.Equal("前面|裏面|0|0|1|1|H8402NE", Sql("SELECT concat_ws('|', TITLE1, TITLE2, ZEIFLG1, ZEIFLG2, ZEIFLG3, TNMTNO, PGMID) FROM LBCNT WHERE KAISYA = 1 AND CD = 1"))
                Assert.True(Shows(main.CntFP, "新規登録しました。"))
                Assert.Equal("[ 変更処理 ]", main.lbl処理区分.Text)
                Assert.Equal("裏面", Box(main, "txtラベルタイトル2").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub F12StoresTheEditsOfAStoredRecord()
        Reset()
        Sql(StoredRow)
        WithMain(
            Sub(main)
                Focus(main, "txtラベルタイトル1")
                Box(main, "txtラベルタイトル1").SelectAll()
                Type(main, "表")
                main.chk1.Checked = False
                Press(main, Keys.F12)
                ' An edit writes ZEIFLG1 = 0 from the cleared chk1 and keeps ZEIFLG6 = 1 and
                ' terminal 7 from the stored row. It replaces 'SEED' with the program id.
                Assert.Equal("表|0|1|7|H8402NE", Sql("SELECT concat_ws('|', TITLE1, ZEIFLG1, ZEIFLG6, TNMTNO, PGMID) FROM LBCNT"))
                Assert.True(Shows(main.CntFP, "変更登録しました。"))
            End Sub)
    End Sub

    <Fact>
    Public Sub F8ThenF12DeletesTheRecord()
        Reset()
        Sql(StoredRow)
        WithMain(
            Sub(main)
                Press(main, Keys.F8)
                Assert.Equal("[ 削除処理 ]", main.lbl処理区分.Text)
                Press(main, Keys.F12)
                Assert.Equal(0L, Sql("SELECT COUNT(*) FROM LBCNT"))
                Assert.True(Shows(main.CntFP, "削除しました。"))
                Assert.Equal("[ 新規処理 ]", main.lbl処理区分.Text)
                Assert.Equal("", Box(main, "txtラベルタイトル1").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub F3DropsUnsavedEdits()
        Reset()
        Sql(StoredRow)
        WithMain(
            Sub(main)
                Focus(main, "txtラベルタイトル2")
                Type(main, "追加")
                main.chk1.Checked = False
                ' F3 reloads the stored row, so the appended text and the cleared check are both
                ' undone.
                Press(main, Keys.F3)
                Assert.Equal("裏面", Box(main, "txtラベルタイトル2").Text)
                Assert.True(main.chk1.Checked)
                Assert.Equal("[ 変更処理 ]", main.lbl処理区分.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WithTheExecuteCheckF12AsksAndNoLeavesTheData()
        ' This turns the execute check on, so each F12 raises a confirmation box that WhileModal
        ' answers.
        Reset("Xml実行チェック", "True")
        WithMain(
            Sub(main)
                Focus(main, "txtラベルタイトル1")
                Type(main, "前面")
                WhileModal(Sub() Press(main, Keys.F12), Sub(box) box.DialogResult = DialogResult.No, "確認")
                ' Answering No stores nothing but keeps the typed title, so the same F12 can be
                ' repeated and answered Yes.
                Assert.Equal(0L, Sql("SELECT COUNT(*) FROM LBCNT"))
                Assert.Equal("前面", Box(main, "txtラベルタイトル1").Text)
                WhileModal(Sub() Press(main, Keys.F12), Sub(box) box.DialogResult = DialogResult.Yes, "確認")
                Assert.Equal("前面", Sql("SELECT TITLE1 FROM LBCNT"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnUnknownOperatorIsShownUnregisteredAndTheScreenStillWorks()
        For Each code In {"42", "0"}
            Reset("Xml担当者", code)
            ' Code 0 once kept both screens checking it for ever: the run ends rather than hang.
            Using watchdog As New Threading.Timer(Sub(state) Environment.FailFast("the operator check hangs"), Nothing, 60000, Threading.Timeout.Infinite)
                WithMain(
                    Sub(main)
                        ' Header index 8 shows the configured code as given, and index 9 shows the
                        ' unregistered text instead of a name.
                        Assert.Equal(code, main.CntHP.mcntHP_NAME(8))
                        Assert.Equal("担当者未登録", main.CntHP.mcntHP_NAME(9))
                        Focus(main, "txtラベルタイトル1")
                        Type(main, "前面")
                        Press(main, Keys.F12)
                        Assert.Equal("前面", Sql("SELECT TITLE1 FROM LBCNT"))
                        ' The format dialog's header must show the same unregistered text.
                        WithFormat(main, "txtラベルタイトル1", Sub(format) Assert.Equal("担当者未登録", format.CntHP.mcntHP_NAME(9)))
                    End Sub)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub F1ClosesWritesTheOperatorBackAndClosesTheConnection()
        ' Level 0 and a CSV path are seeded before start. On F1 the operator becomes "1" and the
        ' level "9", and the path is written back unchanged.
        Reset("Xml担当Level", "0", "XmlCSV_WRITE_PATHLast", "/tmp/last")
        WithMain(
            Sub(main)
                ' The connection is captured before F1 so its state can still be read once the
                ' screen has closed.
                Dim connection = gobjCommDB.mcnnMate
                Press(main, Keys.F1)
                Assert.True(main.IsDisposed OrElse Not main.Visible)
                Assert.Equal({"1", "9", "/tmp/last"}, {Setting("Xml担当者"), Setting("Xml担当Level"), Setting("XmlCSV_WRITE_PATHLast")})
                Assert.Equal(ConnectionState.Closed, connection.State)
            End Sub)
    End Sub

    <Fact>
    Public Sub F9OnATitleOpensItsFormatOnTheSameConnection()
        Reset()
        Sql(StoredRow)
        StoreLayout(2)
        WithMain(
            Sub(main)
                Dim connection = gobjCommDB.mcnnMate
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Assert.Equal("タグ番号:01", format.lblTagNo.Text)
                        Assert.Equal("前面", format.lblTitle.Text)
                        ' Only tag 2 has a layout, so tag 1 opens in new mode while still showing
                        ' the stored title.
                        Assert.Equal("[ 新規処理 ]", format.lbl処理区分.Text)
                        Assert.Equal("ラベルフォーマットメンテ", format.CntHP.mcntHP_NAME(0))
                        Assert.Equal("管理者", format.CntHP.mcntHP_NAME(9))
                        ' The dialog must reuse the main screen's open connection rather than
                        ' replace it.
                        Assert.Same(connection, gobjCommDB.mcnnMate)
                        Assert.Equal(ConnectionState.Open, connection.State)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub F9OnTheSixthTitleOpensTag06()
        Reset()
        WithMain(
            Sub(main)
                ' Title n opens tag n as two digits, so the sixth title gives "06".
                WithFormat(main, "txtラベルタイトル6", Sub(format) Assert.Equal("タグ番号:06", format.lblTagNo.Text))
            End Sub)
    End Sub
End Class
