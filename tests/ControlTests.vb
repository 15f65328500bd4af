''' <summary>The input boxes, the function-key bar and the password dialog, on the forms that use them.</summary>
Public Class ControlTests

    <Fact>
    Public Sub ATitleTakesAtMostTwentyBytes()
        Reset()
        WithMain(
            Sub(main)
                Focus(main, "txtラベルタイトル1")
                ' Each of these eleven full-width kana takes two bytes, so ten of them fill the
                ' twenty-byte limit and the eleventh is refused.
                Type(main, "あいうえおかきくけこさ")
                Assert.Equal("あいうえおかきくけこ", Box(main, "txtラベルタイトル1").Text)
                Focus(main, "txtラベルタイトル2")
                ' Two ASCII letters and six half-width kana take one byte each, eight bytes in
                ' all, so six full-width kana fill the remaining twelve bytes and しす are dropped.
                Type(main, "ab" & "ｱｲｳｴｵｶ" & "かきくけこさしす")
                Assert.Equal("abｱｲｳｴｵｶかきくけこさ", Box(main, "txtラベルタイトル2").Text)
                Type(main, "1")
                ' The box holds fourteen characters but already twenty bytes, so a one-byte digit
                ' is refused too, because the limit counts bytes and not characters.
                Assert.Equal(14, Box(main, "txtラベルタイトル2").TextLength)
            End Sub)
    End Sub

    <Fact>
    Public Sub NumericBoxesTakeDigitsOnlyAndEnterMovesOn()
        Reset()
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Focus(format, "txt縦位置01")
                        Type(format, "1a-2３4")
                        Assert.Equal("124", Box(format, "txt縦位置01").Text)
                        Press(format, Keys.Enter)
                        Assert.Same(Box(format, "txt横位置01"), format.ActiveControl)
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub ANumberOutOfItsRangeHoldsF12UntilItIsMended()
        Reset()
        WithMain(
            Sub(main)
                WithFormat(main, "txtラベルタイトル1",
                    Sub(format)
                        Focus(format, "txt縦サイズ")
                        Box(format, "txt縦サイズ").Text = "x"
                        Focus(format, "txt基準位置")
                        Assert.True(NnsTextBox.NnsTextBox.NnsErrValueSh)
                        Press(format, Keys.F12)
                        ' An empty LBFMT shows that F12 saved nothing while the error flag was
                        ' set.
                        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM LBFMT"))
                        Assert.NotSame(Box(format, "txt基準位置"), format.ActiveControl)
                        Focus(format, "txt縦サイズ")
                        Box(format, "txt縦サイズ").Text = "99"
                        Focus(format, "txt基準位置")
                        Assert.False(NnsTextBox.NnsTextBox.NnsErrValueSh)
                        Press(format, Keys.F12)
                        ' Once the value is mended, the same F12 saves ten rows, one per line.
                        Assert.Equal(10L, Sql("SELECT COUNT(*) FROM LBFMT"))
                    End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub AKeyRunsFromItsButtonAndNotWhileDisabled()
        Reset()
        WithMain(
            Sub(main)
                ' Setting slot 8 False and redrawing through cntsubFP_Disp(1) disables the F8
                ' button. A pressed F8 must then be ignored, and only after the slot is True again
                ' does the button's click change the mode label.
                main.CntFP.mcntFPintF_FUNC(8) = False
                main.CntFP.cntsubFP_Disp(1)
                Assert.False(KeyButton(main, "F8").Enabled)
                Press(main, Keys.F8)
                Assert.Equal("[ 新規処理 ]", main.lbl処理区分.Text)
                main.CntFP.mcntFPintF_FUNC(8) = True
                main.CntFP.cntsubFP_Disp(1)
                KeyButton(main, "F8").PerformClick()
                ' Pump lets pending window messages run before the label is read.
                Pump()
                Assert.Equal("[ 削除処理 ]", main.lbl処理区分.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ThePasswordDialogReturnsTheTypedNumber()
        Reset()
        ' ShowDialog blocks until the dialog closes, so WhileModal's timer finds the form by its
        ' title パスワード and types into it from inside the modal loop.
        WhileModal(Sub() gobjPassWord.ShowDialog(),
                   Sub(dialog)
                       dialog.Controls.OfType(Of TextBox).Single().Focus()
                       Type(dialog, "1234")
                       dialog.Controls.OfType(Of Button).Single().PerformClick()
                   End Sub, "パスワード")
        Assert.Equal(1234, gobjPassWord.mintPassWord)
    End Sub
End Class
