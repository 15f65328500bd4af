''' <summary>The label format dialog, opened by F9 on the main screen as the program opens it.</summary>
Public Class FormatDialogTests

    ' The boxes of a line, in the order of its fields FIELD_INFO01 to 10
    Private Shared ReadOnly LineBoxes() As String = {"txt文字種", "txt縦位置", "txt横位置", "txt回転", "txt文字間", "txt縦倍", "txt横倍", "txtバー高", "txtCD", "txt印字データ"}
    Private Shared ReadOnly PaperBoxes() As String = {"txt縦サイズ", "txt基準位置", "txt用紙情報01", "txt用紙情報02", "txt用紙情報03", "txt排出カット"}

    <Fact>
    Public Sub AStoredLayoutOpensInChangeModeWithEveryBoxFilled()
        Reset()
        StoreLayout(2)
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル2",
                    Sub(format)
                        Assert.Equal("[ 変更処理 ]", format.lbl処理区分.Text)
                        Assert.Equal("タグ番号:02", format.lblTagNo.Text)
                        Assert.Equal({"1", "2", "3", "4", "5", "6"}, PaperBoxes.Select(Function(name) Box(format, name).Text))
                        For line As Integer = 1 To 10
                            For field As Integer = 1 To 10
                                Assert.Equal(CStr(line * 100 + field), Box(format, LineBoxes(field - 1) & line.ToString("00")).Text)
                            Next
                        Next
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub F12StoresANewLayoutOfTenLines()
        Reset()
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Focus(format, "txt縦サイズ")
                        Type(format, "50")
                        Focus(format, "txt文字種03")
                        Type(format, "123")
                        Focus(format, "txt印字データ10")
                        Type(format, "9999")
                        Press(format, Keys.F12)
                        ' All ten LINE_NO rows must exist, including lines that were left blank.
                        ' Each row is keyed by company 1, tag 1 (from the first title), terminal 1
                        ' and the program id. YOUSI_INFO01 must carry the "50" typed into txt縦サイズ.
                        ' string_agg joins the line numbers in order, so a missing or duplicate
                        ' line changes the string.
                        Assert.Equal("1 2 3 4 5 6 7 8 9 10", Sql("SELECT string_agg(LINE_NO::text, ' ' ORDER BY LINE_NO) FROM LBFMT WHERE KAISYA = 1 AND TAG = 1 AND YOUSI_INFO01 = '50' AND TNMTNO = 1 AND PGMID = 'H8402NE'"))
                        ' This query has no tag or company filter, so it relies on LBFMT holding
                        ' only the layout stored just above.
                        Assert.Equal("123", Sql("SELECT FIELD_INFO01 FROM LBFMT WHERE LINE_NO = 3"))
                        Assert.Equal("9999", Sql("SELECT FIELD_INFO10 FROM LBFMT WHERE LINE_NO = 10"))
                        Assert.True(Shows(format.CntFP, "新規登録しました。"))
                        ' A successful new store switches the dialog to change mode. A second F12
                        ' would then update the rows instead of inserting them.
                        Assert.Equal("[ 変更処理 ]", format.lbl処理区分.Text)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub F12StoresTheEditsOfAStoredLayout()
        Reset()
        StoreLayout(1)
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Box(format, "txt縦位置05").Clear()
                        Focus(format, "txt縦位置05")
                        Type(format, "42")
                        Press(format, Keys.F12)
                        Assert.Equal("42", Sql("SELECT FIELD_INFO02 FROM LBFMT WHERE LINE_NO = 5"))
                        Assert.Equal("402", Sql("SELECT FIELD_INFO02 FROM LBFMT WHERE LINE_NO = 4"))
                        Assert.True(Shows(format.CntFP, "変更登録しました。"))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub F8ThenF12DeletesTheLayoutOfItsTagOnly()
        Reset()
        StoreLayout(1)
        ' A second layout under tag 3 checks that the delete is limited to tag 1, which is the tag
        ' of the first title.
        StoreLayout(3)
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Press(format, Keys.F8)
                        Assert.Equal("[ 削除処理 ]", format.lbl処理区分.Text)
                        Press(format, Keys.F12)
                        ' DISTINCT TAG leaves just "3", so every tag 1 row went and the tag 3 rows
                        ' stayed.
                        Assert.Equal("3", Sql("SELECT string_agg(DISTINCT TAG::text, ' ') FROM LBFMT"))
                        Assert.True(Shows(format.CntFP, "削除しました。"))
                        Assert.Equal("[ 新規処理 ]", format.lbl処理区分.Text)
                        ' After the delete the dialog is back in new mode with empty line boxes,
                        ' so F12 would insert again.
                        Assert.Equal("", Box(format, "txt文字種01").Text)
                        Assert.Equal("", Box(format, "txtCD01").Text)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub AfterAFormatDeleteTheMainScreenStoresItsChangeOnTheFirstF12()
        Reset()
        Sql(MainScreenTests.StoredRow)
        StoreLayout(1)
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Press(format, Keys.F8)
                        Press(format, Keys.F12)
                        Press(format, Keys.F1)
                    End Sub)
                ' COUNT(*) comes back as a 64-bit integer, hence 0L.
                Assert.Equal(0L, Sql("SELECT COUNT(*) FROM LBFMT"))
                ' The record's key is still there, or the F12 below stops on a warning box
                Assert.Equal(1, gobjLBCNT.mudtLBCNT(0).mintCD)
                Focus(main, "txtラベルタイトル2")
                ' Selecting everything first makes the typed text replace the stored title rather
                ' than mix with it.
                Box(main, "txtラベルタイトル2").SelectAll()
                Type(main, "表")
                Press(main, Keys.F12)
                Assert.Equal("表", Sql("SELECT TITLE2 FROM LBCNT"))
                Assert.True(Shows(main.CntFP, "変更登録しました。"))
            End Sub)
    End Sub

    <Fact>
    Public Sub F3ReloadsTheStoredLayout()
        Reset()
        StoreLayout(1)
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Box(format, "txtCD02").Text = ""
                        Press(format, Keys.F3)
                        Assert.Equal("209", Box(format, "txtCD02").Text)
                        Assert.Equal("[ 変更処理 ]", format.lbl処理区分.Text)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub F1ClosesTheDialogAndTheMainScreenGoesOn()
        Reset()
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Press(format, Keys.F1)
                        ' Either disposing or hiding the dialog counts as closed.
                        Assert.True(format.IsDisposed OrElse Not format.Visible)
                    End Sub)
                ' Typing and storing on the main screen afterwards shows that control has returned
                ' to it.
                Focus(main, "txtラベルタイトル1")
                Type(main, "前面")
                Press(main, Keys.F12)
                Assert.Equal("前面", Sql("SELECT TITLE1 FROM LBCNT"))
            End Sub)
    End Sub

    <Fact>
    Public Sub F9ShowsTheHelpPictureAndCloseHidesIt()
        Reset()
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Assert.False(format.pnlHelp.Visible)
                        Press(format, Keys.F9)
                        Assert.True(format.pnlHelp.Visible)
                        Assert.NotNull(format.PictureBox1.Image)
                        ' The help panel's close is triggered through Button1's click handler.
                        format.Button1.PerformClick()
                        Assert.False(format.pnlHelp.Visible)
                    End Sub)
            End Sub)
    End Sub
End Class
