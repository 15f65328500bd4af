' Partial form class that shows and saves one numbered label format: a tag header, six paper
' settings and ten print fields, each field with ten columns. subラベル内容表示 copies the rows held in
' gobjLBCNT.mDBTable into the text boxes. subTANTO_Get and subTANTO_OK look up the operator number
' typed into the CntHP header, check it and accept it. sub実行処理 confirms, then runs an insert,
' change or delete depending on mint処理区分, resets the screen and reloads the format. After
' reloading it sets mint処理区分 to 変更 when a format now exists and to 新規 when none does, and it
' redraws the header and the first input box through CntHP and CntFP.
Partial Public Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from gobjLBCNT.mDBTable, which must already be loaded. Row n-1 goes to the
    ''' text boxes whose names end in the two-digit number n, so the table needs at least ten rows.
    ''' With fewer, Rows(i - 1) raises an exception partway through, and the boxes for the earlier
    ''' rows are already filled.
    ''' </summary>
    Private Sub subラベル内容表示()
        ' The "00" format pads the number to two digits: mTitleNo 7 shows "タグ番号:07", and 12 shows
        ' "タグ番号:12".
        lblTagNo.Text = "タグ番号:" + mTitleNo.ToString("00")
        lblTitle.Text = mTitle

        ' i runs from 1 to 10 and selects both the row index (i - 1) and the numbered set of
        ' boxes. For example, i = 3 reads row 2 into txt文字種03 through txt印字データ03.
        For i As Integer = 1 To 10
            ' The same table object is read on every pass. Only the local variable changes, so the
            ' loop never reloads data.
            Dim tbl As DataTable = gobjLBCNT.mDBTable

            Select Case i
                Case 1
                    ' The six YOUSI_INFO boxes are shared and are rewritten on every pass, so the
                    ' paper settings left on screen come from the last row, row index 9. This
                    ' depends on every row carrying the same paper values.
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    ' FIELD_INFO01 to FIELD_INFO10 go, in order, to character type, vertical
                    ' position, horizontal position, rotation, spacing, height scale, width scale,
                    ' bar height, CD and print data for this row. A DBNull value shows as an empty
                    ' string through ToString.
                    txt文字種01.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置01.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置01.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転01.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間01.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍01.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍01.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高01.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD01.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ01.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 2
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種02.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置02.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置02.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転02.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間02.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍02.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍02.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高02.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD02.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ02.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 3
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種03.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置03.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置03.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転03.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間03.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍03.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍03.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高03.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD03.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ03.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 4
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種04.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置04.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置04.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転04.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間04.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍04.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍04.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高04.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD04.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ04.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 5
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種05.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置05.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置05.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転05.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間05.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍05.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍05.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高05.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD05.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ05.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 6
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種06.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置06.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置06.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転06.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間06.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍06.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍06.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高06.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD06.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ06.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 7
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種07.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置07.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置07.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転07.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間07.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍07.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍07.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高07.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD07.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ07.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 8
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種08.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置08.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置08.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転08.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間08.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍08.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍08.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高08.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD08.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ08.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 9
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種09.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置09.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置09.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転09.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間09.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍09.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍09.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高09.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD09.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ09.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
                Case 10
                    txt縦サイズ.Text = tbl.Rows(i - 1).Item("YOUSI_INFO01").ToString         '2013/10/17
                    txt基準位置.Text = tbl.Rows(i - 1).Item("YOUSI_INFO02").ToString     '2014/10/03
                    txt用紙情報01.Text = tbl.Rows(i - 1).Item("YOUSI_INFO03").ToString     '2014/10/03
                    txt用紙情報02.Text = tbl.Rows(i - 1).Item("YOUSI_INFO04").ToString     '2014/10/03
                    txt用紙情報03.Text = tbl.Rows(i - 1).Item("YOUSI_INFO05").ToString     '2014/10/03
                    txt排出カット.Text = tbl.Rows(i - 1).Item("YOUSI_INFO06").ToString    '2014/10/03
                    txt文字種10.Text = tbl.Rows(i - 1).Item("FIELD_INFO01").ToString
                    txt縦位置10.Text = tbl.Rows(i - 1).Item("FIELD_INFO02").ToString
                    txt横位置10.Text = tbl.Rows(i - 1).Item("FIELD_INFO03").ToString
                    txt回転10.Text = tbl.Rows(i - 1).Item("FIELD_INFO04").ToString
                    txt文字間10.Text = tbl.Rows(i - 1).Item("FIELD_INFO05").ToString
                    txt縦倍10.Text = tbl.Rows(i - 1).Item("FIELD_INFO06").ToString
                    txt横倍10.Text = tbl.Rows(i - 1).Item("FIELD_INFO07").ToString
                    txtバー高10.Text = tbl.Rows(i - 1).Item("FIELD_INFO08").ToString
                    txtCD10.Text = tbl.Rows(i - 1).Item("FIELD_INFO09").ToString
                    txt印字データ10.Text = tbl.Rows(i - 1).Item("FIELD_INFO10").ToString
            End Select
            ' Clears only the local reference. The table itself stays in gobjLBCNT for later use.
            tbl = Nothing
        Next

    End Sub

    '---------------------------------------------------------------------
    ' 機能      : 担当者取得＆担当者名セット
    ' 返り値    : なし
    '---------------------------------------------------------------------
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        ' The error flag is set first, so every path except subTANTO_OK leaves it True. That
        ' includes a cancelled entry, an unknown operator and a wrong password.
        mblnERR_On = True
        ' When mblnChk_Cancel is set, the lookup is skipped entirely. The header is still redrawn
        ' and the cancel flag is cleared below.
        If mblnChk_Cancel = False Then
            Dim lngTANTO As Long
            Dim blnOK As Boolean
            ' CLng raises an exception if header slot 8 holds text that is not numeric. No check
            ' comes before this call.
            lngTANTO = CLng(CntHP.mcntHP_NAME(8))
            ' Company and code must be set on gobjTanto before fncTANTO_Check runs, because the
            ' check reads both. On success it also supplies the name, level and password used
            ' below.
            gobjTanto.mintKAISYA = gintIni会社
            gobjTanto.mlngCD = lngTANTO
            blnOK = gobjTanto.fncTANTO_Check
            If blnOK = True Then
                ' blnCheck False accepts the operator without any password prompt.
                If blnCheck = False Then       'パスワードのチェックしない
                    Call subTANTO_OK(lngTANTO)
                ElseIf gobjTanto.mintPassWord = 0 Then              'パスワードのチェックしない
                    Call subTANTO_OK(lngTANTO)
                Else
                    ' The dialog is modal, so the comparison below runs only after it closes. The
                    ' entered value is then read from gobjPassWord.mintPassWord.
                    gobjPassWord.ShowDialog()
                    If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                        Call subTANTO_OK(lngTANTO)
                    Else
                        ' On a mismatch the operator fields and the globals keep their previous
                        ' values, and the error flag stays True.
                        MsgBox("パスワードが違います。担当者入力できません")
                        mblnERR_On = True
                    End If
                End If
            Else
                ' Only the name slot is overwritten. The typed number stays in slot 8, so the user
                ' can see which code was rejected.
                CntHP.mcntHP_NAME(9) = "担当者未登録"
                mblnERR_On = True
            End If
        End If
        ' Runs on every path, so the header shows whichever name, message or unchanged values the
        ' branches above left in mcntHP_NAME.
        CntHP.mcntHP_Disp()
        mblnChk_Cancel = False
    End Sub

    '---------------------------------------------------------------------
    ' 機能      : 担当者ＯＫ
    ' 返り値    : なし
    '---------------------------------------------------------------------
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        ' Stores the code back as five digits, for example 42 becomes "00042", so the header shows
        ' a normalised value whatever was typed.
        CntHP.mcntHP_NAME(8) = Format(lngTANTO, "00000")
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        ' These globals hold the accepted operator and level for the rest of the program.
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel
        ' This is the only place in the shown code that clears the error flag set by subTANTO_Get.
        mblnERR_On = False
        ' Moves the cursor into the first field's character-type box when that box can take input.
        If txt文字種01.Enabled = True Then
            txt文字種01.Focus()
        Else
            ' When the first box is disabled, focus goes to the next tab-stop control after it.
            ' The arguments mean forward, tab stops only, nested controls included, and wrap
            ' around at the end.
            Call SelectNextControl(txt文字種01, True, True, True, True)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hides the help panel. It does nothing else.
        pnlHelp.Visible = False
    End Sub

    Private Sub subTextBox_MouseClick(sender As Object, e As MouseEventArgs)
        ' Selects the whole text on a click, so typing replaces the old value. CType raises an
        ' exception if the sender is not a TextBox.
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Runs the save for the current mode, then rebuilds the screen from the database. Processing
    ''' continues after a failed save, so the screen always resets and mint処理区分 is recomputed from
    ''' what is stored now.
    ''' </summary>
    Private Sub sub実行処理()

        ' The confirmation step depends on the gblnIni実行chk setting. When that setting is False,
        ' the save starts immediately.
        If gblnIni実行chk = True Then
            '確認メッセージ
            Dim strMSG As String = ""
            ' For any mode other than 新規, 変更 and 削除, the message stays empty.
            If mint処理区分 = 新規 Then
                strMSG = "　新規登録処理　を実行してもいいですか？　"
            ElseIf mint処理区分 = 変更 Then
                strMSG = "　変更登録処理　を実行してもいいですか？　"
            ElseIf mint処理区分 = 削除 Then
                strMSG = "　削除処理　を実行してもいいですか？　"
            End If

            ' Only a No answer stops the save. Yes, or any other result, lets it proceed.
            Dim msgRes As DialogResult = MessageBox.Show(strMSG, "確認", MessageBoxButtons.YesNo)
            If msgRes = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim blnChk As Boolean
        ' Fetches the stored format for the current company and tag before saving. Only the 新規
        ' branch uses the result, to detect a duplicate.
        blnChk = gobjLBCNT.fncラベルフォーマット_get

        Dim blnRtn As Boolean

        If mint処理区分 = 新規 Then

            If blnChk = True Then

                ' Any row found means the format was saved between loading the screen and pressing
                ' execute. The insert is refused so the existing rows are not duplicated.
                If gobjLBCNT.mDBTable.Rows.Count > 0 Then
                    MsgBox("すでに登録されています。" + vbNewLine + vbNewLine + "メンテナンス中に他で登録されたと思われます。", MsgBoxStyle.OkOnly, "警告")
                    blnRtn = False
                Else
                    ' The insert runs only when the fetch succeeded and returned no rows.
                    blnRtn = fnc新規登録処理()
                End If

            Else
                MsgBox("ラベルフォーマットの取得に失敗しました。", MsgBoxStyle.OkOnly, "警告")
                blnRtn = False
            End If

        ElseIf mint処理区分 = 変更 Then
            ' The change branch runs without looking at the fetch result.
            blnRtn = fnc変更処理()

        Else
            ' Any mode other than 新規 or 変更 falls through to delete.
            blnRtn = fnc削除処理()
        End If

        ' The success message depends on the mode and is shown through CntFP with display code 5.
        ' Any failure shows one shared message instead.
        If blnRtn = True Then
            If mint処理区分 = 新規 Then
                CntFP.mcntFPstrMsg = "新規登録しました。"
            ElseIf mint処理区分 = 変更 Then
                CntFP.mcntFPstrMsg = "変更登録しました。"
            ElseIf mint処理区分 = 削除 Then
                CntFP.mcntFPstrMsg = "削除しました。"

            End If
            CntFP.cntsubFP_Disp(5)
        Else
            MsgBox("ラベルコントロールの登録(削除)に失敗しました。")
        End If

        ' The screen is reset whether the save succeeded or failed.
        Call sub画面初期化()

        Dim intChkCnt As Integer
        ' The return value drives three cases. -1 means the count itself failed, more than 0 means
        ' a format exists, and 0 means none exists.
        intChkCnt = gobjLBCNT.fncLbfmt_CheckCnt

        ' A failed count is treated as fatal, and the application is asked to close.
        If intChkCnt = -1 Then
            MsgBox("ラベルフォーマットの取得に失敗しました。" + vbNewLine + "プログラムを終了します。")
            System.Windows.Forms.Application.Exit()
            ' Application.Exit only asks the message loops to stop and returns to the caller. Exit
            ' Sub is needed so the reload code below does not run.
            Exit Sub
        ElseIf intChkCnt > 0 Then

            ' Cached format data is cleared before refilling, so no rows from before the save
            ' remain after a delete or change.
            gobjLBCNT.subラベルフォーマット_Clear_All()

            ' The company comes from the XML initial settings, and the tag from this form's title
            ' number. These are the keys used to reload the format.
            gobjLBCNT.mintKaisya = CInt(gobjCommDB.Xml初期設定.Xml会社)
            gobjLBCNT.mintTag = mTitleNo

            ' Reloads mDBTable, which subラベル内容表示 then reads. If this reload fails, the program
            ' closes the same way as a failed count.
            If gobjLBCNT.fncラベルフォーマット_get = False Then    'ラベルフォーマットの取得
                MsgBox("ラベルフォーマットの取得に失敗しました。" + vbNewLine + "プログラムを終了します。")
                System.Windows.Forms.Application.Exit()
                Exit Sub
            End If

            ' A stored format exists, so the form switches to change mode and shows the reloaded
            ' rows.
            mint処理区分 = 変更
            Call sub処理区分画面設定()
            Call subラベル内容表示()

        Else
            ' No format is stored, for example after a delete, so the form switches to new-entry
            ' mode. Only the tag number and title are written back, and no rows are loaded.
            mint処理区分 = 新規
            Call sub処理区分画面設定()
            lblTagNo.Text = "タグ番号:" + mTitleNo.ToString("00")
            lblTitle.Text = mTitle

        End If

        ' The header is redrawn and the cursor returns to the first paper setting in both
        ' branches.
        CntHP.mcntHP_Disp()
        txt縦サイズ.Focus()


    End Sub

End Class
