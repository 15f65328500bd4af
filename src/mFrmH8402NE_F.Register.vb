' Copies the label layout typed into this form into ten record slots held by gobjLBCNT and
' registers each slot in turn. fnc新規登録処理 first clears all slots. Then, for slots 1 to 10, it fills
' in the company, the title number, six paper values and ten field values taken from the text
' boxes, adds the terminal and program id, and calls fncラベルフォーマット_新規 with the slot number. Slot n
' always reads the text boxes whose names end in the two-digit n. The first registration that
' returns False ends the function with False; otherwise it returns True after slot 10.
Partial Public Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    '******************************************************************************
    '関数名 ：新規登録処理()
    '機能　 ：項目テーブルに次のテーブルの値を登録する
    '       ：　　①項目テーブル
    '引数　 ：なし
    '戻り値 ：True  - 登録成功
    '　　　 ：False - 登録失敗
    '******************************************************************************
    Private Function fnc新規登録処理() As Boolean

        ' intLoop is both the index into mudtLBFMT and the Select Case key that picks which row of
        ' text boxes to read. Its range of 1 to 10 must therefore match the ten cases below, or
        ' extra slots would get no field values assigned.
        Dim intLoop As Integer
        ' Holds the result of each slot's registration. It is only compared with False and then
        ' returned unchanged, so a failure always yields False.
        Dim blnRtn As Boolean

        '▼'20171015 ラベルフォーマットテーブル項目初期化
        gobjLBCNT.subラベルフォーマット_Clear_All()
        '▲'20171015 ラベルフォーマットテーブル項目初期化

        For intLoop = 1 To 10

            '▼'20171015 ラベルフォーマットテーブル項目退避
            With gobjLBCNT.mudtLBFMT(intLoop)

                'データの設定
                .mintKAISYA = gintIni会社
                ' Every slot gets the same company and title number, so all ten records registered
                ' in one run share these two values.
                .mintTag = Me.mTitleNo
                ' The six paper values are read again for every slot, so each of the ten records
                ' repeats them. Trim strips leading and trailing spaces before the text is stored.
                .mstrYOUSI_INFO01 = Trim(Me.txt縦サイズ.Text)
                .mstrYOUSI_INFO02 = Trim(Me.txt基準位置.Text)
                .mstrYOUSI_INFO03 = Trim(Me.txt用紙情報01.Text)
                .mstrYOUSI_INFO04 = Trim(Me.txt用紙情報02.Text)
                .mstrYOUSI_INFO05 = Trim(Me.txt用紙情報03.Text)
                .mstrYOUSI_INFO06 = Trim(Me.txt排出カット.Text)

                ' Chooses the row of text boxes for this slot by its suffix. For example, intLoop
                ' = 3 copies txt文字種03 through txt印字データ03 into mstrFIELD_INFO01 through
                ' mstrFIELD_INFO10.
                Select Case intLoop

                    ' Each case uses the same order: 文字種, 縦位置, 横位置, 回転, 文字間, 縦倍, 横倍, バー高, CD and
                    ' 印字データ go to FIELD_INFO01 through FIELD_INFO10. A new column must be added at
                    ' the same position in all ten cases, or slots will store it under different
                    ' field numbers.
                    Case 1
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種01.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置01.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置01.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転01.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間01.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍01.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍01.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高01.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD01.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ01.Text)

                    Case 2
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種02.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置02.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置02.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転02.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間02.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍02.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍02.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高02.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD02.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ02.Text)

                    Case 3
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種03.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置03.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置03.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転03.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間03.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍03.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍03.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高03.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD03.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ03.Text)

                    Case 4
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種04.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置04.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置04.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転04.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間04.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍04.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍04.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高04.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD04.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ04.Text)

                    Case 5
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種05.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置05.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置05.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転05.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間05.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍05.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍05.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高05.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD05.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ05.Text)

                    Case 6
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種06.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置06.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置06.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転06.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間06.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍06.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍06.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高06.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD06.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ06.Text)

                    Case 7
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種07.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置07.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置07.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転07.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間07.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍07.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍07.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高07.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD07.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ07.Text)

                    Case 8
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種08.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置08.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置08.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転08.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間08.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍08.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍08.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高08.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD08.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ08.Text)

                    Case 9
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種09.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置09.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置09.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転09.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間09.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍09.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍09.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高09.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD09.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ09.Text)

                    ' This is the last row. Adding an eleventh row needs a new case here and a
                    ' higher loop bound in the For statement, and mudtLBFMT must accept index 11.
                    Case 10
                        .mstrFIELD_INFO01 = Trim(Me.txt文字種10.Text)
                        .mstrFIELD_INFO02 = Trim(Me.txt縦位置10.Text)
                        .mstrFIELD_INFO03 = Trim(Me.txt横位置10.Text)
                        .mstrFIELD_INFO04 = Trim(Me.txt回転10.Text)
                        .mstrFIELD_INFO05 = Trim(Me.txt文字間10.Text)
                        .mstrFIELD_INFO06 = Trim(Me.txt縦倍10.Text)
                        .mstrFIELD_INFO07 = Trim(Me.txt横倍10.Text)
                        .mstrFIELD_INFO08 = Trim(Me.txtバー高10.Text)
                        .mstrFIELD_INFO09 = Trim(Me.txtCD10.Text)
                        .mstrFIELD_INFO10 = Trim(Me.txt印字データ10.Text)

                End Select

                ' The terminal and program id are set after the field values and just before the
                ' registration call, so every record passed to fncラベルフォーマット_新規 carries them. The
                ' call then receives intLoop, which tells it which slot to register. If it returns
                ' False, the function returns at once, and any slots registered earlier in the
                ' loop are not undone here.
                .mintTNMTNO = gintIni端末
                ' gstrPGMID is a global, so each of the ten records gets the same program id.
                .mstrPGMID = gstrPGMID

                'ラベルフォーマットテーブルを作成
                blnRtn = gobjLBCNT.fncラベルフォーマット_新規(intLoop)

                '失敗ならFalseを返す
                If blnRtn = False Then
                    'False終了
                    Return blnRtn
                End If

            End With

        Next
        ' Reached only when all ten calls to fncラベルフォーマット_新規 returned True. An early return leaves
        ' the remaining higher-numbered slots filled only as far as the clear left them.
        Return True
    End Function

End Class
