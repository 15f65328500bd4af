' Runs the function keys, keyboard navigation and mode switching for a label-format maintenance
' form. Enable flags in Fkey are copied into CntFP, and CntFP reports presses back through its
' cntFkey_Down and cntFkey_Mouse events, which are handled here. Keyboard F1–F24 presses are
' routed into CntFP as well. The cancel key clears the screen, checks whether a label format
' exists, and then sets mint処理区分 to change or new mode. After sub処理区分画面設定 repaints for the current
' mode, focus goes to mconCONTROL, which the text-box Leave handler records.
Partial Public Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    '処理区分

#Region " ファンクション定数 "

    ''' <summary>
    ''' Key numbers are the F-key ordinal that FrmH1205MT_KeyDown computes, so pressing F12 gives 12
    ''' and runs execution.
    ''' </summary>
    Private Const F実行 As Integer = 12

#End Region


    '---------------------------------------------------------------------------
    'メニューのファンクションボタン設定
    '---------------------------------------------------------------------------
    Private Sub subFkey_Function()
        Dim i As Integer

        ' Fkey is copied into CntFP index for index, so it must cover at least indices 1 to 24;
        ' CntFP is then asked to redraw.
        For i = 1 To 24
            CntFP.mcntFPintF_FUNC(i) = Fkey(i)
        Next i

        CntFP.cntsubFP_Disp(1)
    End Sub

    Private Sub subTextBox_GotFocus(sender As Object, e As System.EventArgs)
        lblMemo1.Text = ""
    End Sub

    Private Sub subChkBox_GotFocus(sender As Object, e As System.EventArgs)
        Dim ChkTag As Integer

        ' Tag is an Object and is converted implicitly to Integer here. Only tags 101 to 111 that
        ' are odd show the tax-inclusive hint, and any other tag leaves lblMemo1 as it is.
        ChkTag = DirectCast(sender, CheckBox).Tag

        Select Case ChkTag
            Case 101, 103, 105, 107, 109, 111
                lblMemo1.Text = "税込表示する場合にチェックしてください"

        End Select
    End Sub

    Private Sub subTextBox_Leave(sender As Object, e As System.EventArgs)
        mconCONTROL = Me.ActiveControl
        ' Sets the caret at the end of the text with zero selection length, so the text does not
        ' stay highlighted.
        DirectCast(sender, NnsTextBox.NnsTextBox).Select(DirectCast(sender, NnsTextBox.NnsTextBox).Text.Length, 0)
    End Sub

    Private Sub sub画面初期化()

        Me.Controls("txt縦サイズ").Text = ""
        Me.Controls("txt基準位置").Text = ""
        Me.Controls("txt用紙情報01").Text = ""
        Me.Controls("txt用紙情報02").Text = ""
        Me.Controls("txt用紙情報03").Text = ""
        Me.Controls("txt排出カット").Text = ""

        Dim i As Integer
        For i = 1 To 10
            ' Row controls are found by name with a two-digit suffix, so i = 3 clears txt文字種03,
            ' txt縦位置03 and so on. All ten rows, 01 to 10, must exist under these names.
            Me.Controls("txt文字種" & i.ToString("00")).Text = ""
            Me.Controls("txt縦位置" & i.ToString("00")).Text = ""
            Me.Controls("txt横位置" & i.ToString("00")).Text = ""
            Me.Controls("txt回転" & i.ToString("00")).Text = ""
            Me.Controls("txt文字間" & i.ToString("00")).Text = ""
            Me.Controls("txt縦倍" & i.ToString("00")).Text = ""
            Me.Controls("txt横倍" & i.ToString("00")).Text = ""
            Me.Controls("txtバー高" & i.ToString("00")).Text = ""
            Me.Controls("txtCD" & i.ToString("00")).Text = ""
            Me.Controls("txt印字データ" & i.ToString("00")).Text = ""

        Next
        ' Enables exit, cancel, delete, F9 (help panel) and execute before subFkey_Function sends
        ' the flags to CntFP.
        Fkey(F終了) = True
        Fkey(F中止) = True
        Fkey(F削除) = True
        Fkey(9) = True
        Fkey(F実行) = True

        pnlHelp.Visible = False

        subFkey_Function()

        mblnChk_Cancel = False

        ' An ini mode of 3 or more is not applied, so mint処理区分 and the screen colouring keep their
        ' current state.
        If gintIniメンテMode < 3 Then
            mint処理区分 = gintIniメンテMode
            sub処理区分画面設定()
        End If

        txt縦サイズ.Focus()
        'サンプル　次のコントロールへ
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        '前のコントロールへ
        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)

    End Sub
    Private Sub FrmH1205MT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Shift on its own is ignored, so it does not reach the arrow or function-key branches.
        If e.KeyCode = Windows.Forms.Keys.ShiftKey Then
        ElseIf e.KeyCode >= Windows.Forms.Keys.F1 And e.KeyCode <= Windows.Forms.Keys.F24 Then
            ' F1 to F24 are consecutive Keys values, so F1 maps to 1 and F24 maps to 24.
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        ElseIf e.KeyCode = Windows.Forms.Keys.Up Then
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        ElseIf e.KeyCode = Windows.Forms.Keys.Down Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        End If
    End Sub

    Private Sub subForcus実行(ByVal intTabIndex As Integer)

    End Sub

    Private Sub FrmH1205MT_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub

    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse
        ' A False flag clears both the cancel flag and the button flag. A True flag on exit or
        ' cancel sets mblnChk_Cancel only while mblnERR_On is set and mblnFButton_On is not.
        If Not e Then
            mblnChk_Cancel = False
            mblnFButton_On = False
        Else
            If intI = F終了 Or intI = F中止 Then
                If mblnERR_On And Not mblnFButton_On Then
                    mblnChk_Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Dim intRet As Integer
        If e = F終了 Then
            '終了
            Close()
        ElseIf e = F中止 Then
            sub画面初期化()

            'ラベルフォーマット存在確認
            intRet = gobjLBCNT.fncLbfmt_CheckCnt()
            If intRet = -1 Then
                MsgBox("ラベルフォーマットの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")
                Application.Exit()
                Exit Sub
            ElseIf intRet > 0 Then
                'メニュー
                gobjLBCNT.subラベルフォーマット_Clear_All()
                gobjLBCNT.mintKaisya = gobjCommDB.Xml初期設定.Xml会社
                gobjLBCNT.mintTag = mTitleNo
                If gobjLBCNT.fncラベルフォーマット_get() = False Then
                    MsgBox("ラベルフォーマットの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")
                    Application.Exit()
                    Exit Sub
                End If

                mint処理区分 = 変更
                sub処理区分画面設定()
                subラベル内容表示()
            Else
                mint処理区分 = 新規
                sub処理区分画面設定()
                lblTagNo.Text = "タグ番号:" & mTitleNo.ToString("00")
                lblTitle.Text = mTitle
            End If
            CntHP.mcntHP_Disp()

            txt縦サイズ.Focus()

        ElseIf e = F削除 Then

            '削除
            mint処理区分 = 削除
            sub処理区分画面設定()

        ElseIf e = 9 Then
            pnlHelp.Visible = True
        ElseIf e = F実行 Then

            ' While the shared error flag is set, F12 only moves focus forward and does not run
            ' execution.
            If NnsTextBox.NnsTextBox.NnsErrValueSh Then
                'Tab順
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Else
                '実行処理
                sub実行処理()
            End If

        End If
        ' e is passed ByVal, so this reset changes only the local copy.
        e = 0
    End Sub

#Region " [処理区分]画面初期設定 "
    '********************************************************************************
    '　概　要：[処理区分]画面初期設定
    '　引  数：
    '　戻り値：
    '　備  考：
    '********************************************************************************
    Private Sub sub処理区分画面設定()

        ' Each mode sets the form background colour and the text and colour of lbl処理区分. A value
        ' with no matching case leaves all three unchanged.
        Select Case mint処理区分
            Case フリー
                'フリー処理
                Me.BackColor = gcolBフリー
                Me.lbl処理区分.ForeColor = gcolFフリー
                Me.lbl処理区分.Text = gstrフリー処理
            Case 新規
                '新規
                Me.BackColor = gcolB新規
                Me.lbl処理区分.Text = gstr新規処理
                Me.lbl処理区分.ForeColor = gcolF新規
                Me.lbl処理区分.Text = gstr新規処理

            Case 変更
                '変更
                Me.BackColor = gcolB変更
                Me.lbl処理区分.Text = gstr新規処理
                Me.lbl処理区分.ForeColor = gcolF変更
                Me.lbl処理区分.Text = gstr変更処理

            Case 削除
                Me.BackColor = gcolB削除
                Me.lbl処理区分.Text = gstr新規処理
                Me.lbl処理区分.ForeColor = gcolF削除
                Me.lbl処理区分.Text = gstr削除処理

            Case 出力
                Me.BackColor = gcolB印字
                Me.lbl処理区分.Text = gstr印字処理
                Me.lbl処理区分.ForeColor = gcolF印字
                Me.lbl処理区分.Text = gstr印字処理
        End Select


        ' mconCONTROL must already be set, either by subTextBox_Leave or elsewhere, before this
        ' focus call runs.
        mconCONTROL.Focus()

    End Sub
#End Region

End Class
