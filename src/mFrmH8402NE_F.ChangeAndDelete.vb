' Saves or deletes a label format through the shared gobjLBCNT component, using values the user
' entered on this form. Both routines first clear the component's mudtLBFMT buffer, then fill it
' with values taken from the form. Change fills slots 1 to 10 and saves each one right after
' filling it. Delete fills only slot 0 and issues a single call. Each returns True or False, taken
' from the component's result.
Option Explicit On
Option Strict On

Partial Public Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

#Region " フォームコントロールイベント処理(個別) "

#End Region

#Region " DB処理 "
    ''----------------------------------
    '' 変更処理
    ''----------------------------------
    Private Function fnc変更処理() As Boolean
        ' The result starts as False, so the Exit Function on a failed row returns False without
        ' setting it again.
        fnc変更処理 = False

        ' フォーマット処理
        gobjLBCNT.subラベルフォーマット_Clear_All()

        ' Slots 1 to 10 match the numbered text-box rows 01 to 10. Slot 0 is used only by delete.
        ' For example, i = 3 reads txt文字種03 through txt印字データ03.
        For i As Integer = 1 To 10
            With gobjLBCNT.mudtLBFMT(i)
                .mintKAISYA = gintIni会社
                .mintTag = mTitleNo
                ' The paper settings come from one set of text boxes, so all ten slots get
                ' identical copies alongside their own field row.
                .mstrYOUSI_INFO01 = Trim(txt縦サイズ.Text)
                .mstrYOUSI_INFO02 = Trim(txt基準位置.Text)
                .mstrYOUSI_INFO03 = Trim(txt用紙情報01.Text)
                .mstrYOUSI_INFO04 = Trim(txt用紙情報02.Text)
                .mstrYOUSI_INFO05 = Trim(txt用紙情報03.Text)
                .mstrYOUSI_INFO06 = Trim(txt排出カット.Text)
                ' The loop index selects which numbered row of controls is read. Adding an
                ' eleventh row would need both a larger loop bound and another Case.
                Select Case i
                    Case 1
                        ' Trim drops leading and trailing spaces, so an all-space box is saved as
                        ' an empty string.
                        .mstrFIELD_INFO01 = Trim(txt文字種01.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置01.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置01.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転01.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間01.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍01.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍01.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高01.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD01.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ01.Text)
                    Case 2
                        .mstrFIELD_INFO01 = Trim(txt文字種02.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置02.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置02.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転02.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間02.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍02.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍02.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高02.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD02.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ02.Text)
                    Case 3
                        .mstrFIELD_INFO01 = Trim(txt文字種03.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置03.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置03.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転03.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間03.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍03.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍03.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高03.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD03.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ03.Text)
                    Case 4
                        .mstrFIELD_INFO01 = Trim(txt文字種04.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置04.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置04.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転04.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間04.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍04.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍04.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高04.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD04.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ04.Text)
                    Case 5
                        .mstrFIELD_INFO01 = Trim(txt文字種05.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置05.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置05.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転05.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間05.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍05.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍05.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高05.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD05.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ05.Text)
                    Case 6
                        .mstrFIELD_INFO01 = Trim(txt文字種06.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置06.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置06.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転06.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間06.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍06.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍06.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高06.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD06.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ06.Text)
                    Case 7
                        .mstrFIELD_INFO01 = Trim(txt文字種07.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置07.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置07.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転07.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間07.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍07.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍07.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高07.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD07.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ07.Text)
                    Case 8
                        .mstrFIELD_INFO01 = Trim(txt文字種08.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置08.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置08.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転08.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間08.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍08.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍08.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高08.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD08.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ08.Text)
                    Case 9
                        .mstrFIELD_INFO01 = Trim(txt文字種09.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置09.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置09.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転09.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間09.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍09.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍09.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高09.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD09.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ09.Text)
                    Case 10
                        .mstrFIELD_INFO01 = Trim(txt文字種10.Text)
                        .mstrFIELD_INFO02 = Trim(txt縦位置10.Text)
                        .mstrFIELD_INFO03 = Trim(txt横位置10.Text)
                        .mstrFIELD_INFO04 = Trim(txt回転10.Text)
                        .mstrFIELD_INFO05 = Trim(txt文字間10.Text)
                        .mstrFIELD_INFO06 = Trim(txt縦倍10.Text)
                        .mstrFIELD_INFO07 = Trim(txt横倍10.Text)
                        .mstrFIELD_INFO08 = Trim(txtバー高10.Text)
                        .mstrFIELD_INFO09 = Trim(txtCD10.Text)
                        .mstrFIELD_INFO10 = Trim(txt印字データ10.Text)
                End Select
                ' The terminal and program ID are stamped onto each row from the module's globals,
                ' not taken from the form.
                .mintTNMTNO = gintIni端末
                .mstrPGMID = gstrPGMID
            End With

            ' 変更処理実行
            fnc変更処理 = gobjLBCNT.fncラベルフォーマット_変更(i)
            If fnc変更処理 = False Then
                Exit Function
            End If
        Next

        ' True is reached only after all ten calls have succeeded.
        Return True
    End Function

    ''----------------------------------
    '' 削除処理
    ''----------------------------------
    Private Function fnc削除処理() As Boolean

        ' フォーマット情報初期化
        gobjLBCNT.subラベルフォーマット_Clear_All()

        ' Only the company and mTitleNo are set, in slot 0. Unlike the change loop, no field rows
        ' or index are passed, so these two values are all this routine supplies to the delete
        ' call.
        With gobjLBCNT.mudtLBFMT(0)
            .mintKAISYA = gintIni会社
            .mintTag = mTitleNo
        End With

        ' 削除処理実行
        fnc削除処理 = gobjLBCNT.fncラベルフォーマット_削除()
        If fnc削除処理 = False Then
            Exit Function
        End If
    End Function

#End Region

End Class
