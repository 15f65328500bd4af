' Maintains one label-control record, keyed by the company from the settings and code 1, which
' holds six title strings and six tax-included flags. Load copies the settings into globals, and
' Shown sets up the header, the function-key bar and the operator. Shown then counts the record
' and picks new (新規) mode or change (変更) mode, showing the stored values in change mode. Function
' keys reach CntFP_cntFkey_Down: F1 closes the form, F3 reloads the record, F8 switches to delete
' mode, F9 opens the format dialog for the last focused title, and F12 runs the chosen operation.
' After F3 and after F12 the same count-and-load sequence runs again, so the mode follows whether
' the record now exists.
Imports NnsTextBox.NnsTextBox

Public Class mFrmH8402NE

    '------------------------------------------------------------------------------
    ' モジュール名：  処理区分定数
    ' 
    ' モジュール説明：
    '------------------------------------------------------------------------------
    Private mint処理区分 As Integer            ' 処理区分
    Private Const フリー As Integer = 0             ' フリー
    Private Const 新規 As Integer = 1              ' 新規
    Private Const 変更 As Integer = 2               ' 変更
    Private Const 削除 As Integer = 3               ' 削除
    Private Const 出力 As Integer = 4                  ' 出力
    Private Const 印字 As Integer = 5
    Private Const 設定 As Integer = 6

    ''' <summary>
    ''' Enabled state of function keys 1 to 24, indexed by key number. subFkey_Function copies it
    ''' onto the bar, so any change here shows only after that call.
    ''' </summary>
    Private Fkey(24) As Boolean

    ''' <summary>
    ''' Set by pressing F1 or F3 on the bar while an operator error is pending. subTANTO_Get then
    ''' skips the lookup and clears the flag again.
    ''' </summary>
    Private mblnChk_Cancel As Boolean
    ''' <summary>
    ''' Set to True at the start of every operator lookup and cleared only by subTANTO_OK, so it
    ''' stays True after a failed lookup or a wrong password.
    ''' </summary>
    Private mblnERR_On As Boolean
    Private mblnFButton_On As Boolean
    ''' <summary>
    ''' Control that sub処理区分画面設定 focuses when it finishes. It is replaced by the form's active
    ''' control whenever a title box is left; until then it is a new Control that has never been
    ''' placed on the form.
    ''' </summary>
    Private mconCONTROL As System.Windows.Forms.Control = New System.Windows.Forms.Control
    Private mlbl処理区分 As System.Windows.Forms.Label = New System.Windows.Forms.Label


    Private mintBumon As Integer

    Private mintTitleTag As Integer
    Private strTitle As String

    ''' <summary>
    ''' Function-key numbers, matching the indexes of Fkey and of the CntFP arrays. F1 is 1 and F12
    ''' is 12.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const Fフリー As Integer = 5
    Private Const F新規 As Integer = 6
    Private Const F変更 As Integer = 7
    Private Const F削除 As Integer = 8
    Private Const F出力 As Integer = 9
    Private Const F検索 As Integer = 11
    Private Const F実行 As Integer = 12

    ''' <summary>
    ''' Writes the operator code (format "####0"), the operator level and the last CSV write path
    ''' into the settings object before psb共通終了 runs. Only then are the shared connection closed and
    ''' the global objects released.
    ''' </summary>
    Private Sub mFrmH1205MT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        gobjCommDB.Xml初期設定.Xml担当者 = Format$(glngIni担当者, "####0")
        gobjCommDB.Xml初期設定.Xml担当Level = Format$(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
        gobjCommDB.psb共通終了()
        gobjCommDB.mcnnMate.Close()

        gobjCommDB = Nothing
        gobjLBCNT = Nothing
        gobjTanto = Nothing

    End Sub

    ''' <summary>
    ''' The application path must be set on gobjCommDB before pfc共通開始 is called. The window gets no
    ''' control box and cannot be resized.
    ''' </summary>
    Private Sub mFrmH1205MT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load



        gstrVER = "Ver " & ProductVersion

        Me.ControlBox = False
        Me.Text = " "
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

        gstrAPL_PATH = System.Windows.Forms.Application.StartupPath  '実行ファイルのパス

        gobjCommDB.mstrPATH = gstrAPL_PATH

        ' If the common start or the database open fails, the program ends there, before the
        ' settings are read into the globals.
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            MsgBox("プログラム開始できませんでした。強制終了いたします。")

            End
            Return
        End If

        If gobjCommDB.pfcDBOpen() = False Then
            MsgBox("データベースに接続できませんでした。強制終了いたします。")
            End
            Return
        End If

        ' The label-control object and the operator object share the single connection and the
        ' common object opened above.
        gobjLBCNT.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate


        gobjLBCNT.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB


        ' The start date and time are taken from the database clock, not from the local machine.
        gobjCommDB.pfcGetSysdate()
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        ' Each setting is converted with CInt, CLng or CBool, so a setting that is not numeric or
        ' boolean raises an exception here.
        gintIni会社 = CInt(gobjCommDB.Xml初期設定.Xml会社)

        gintIni店舗 = CInt(gobjCommDB.Xml初期設定.Xml店舗)
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = CInt(gobjCommDB.Xml初期設定.Xml端末)
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = CLng(gobjCommDB.Xml初期設定.Xml担当者)
        gintInt複数起動 = CInt(gobjCommDB.Xml初期設定.Xml複数起動)

        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル

        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_READ_Last)

        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = CInt(gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last)

        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG

        gintIni端末Level = CInt(gobjCommDB.Xml初期設定.Xml端末Level)
        gintIni担当Level = CInt(gobjCommDB.Xml初期設定.Xml担当Level)

        gintIniメンテMode = CInt(gobjCommDB.Xml初期設定.XmlメンテMode)

        gblnIni実行chk = CBool(gobjCommDB.Xml初期設定.Xml実行チェック)
        gintIniSuperPassWord = CInt(gobjCommDB.Xml初期設定.XmlSuperPassWord)
        gintIniPrintNo = CInt(gobjCommDB.Xml初期設定.XmlPrintNo)
        gintIni検索 = CInt(gobjCommDB.Xml初期設定.Xml検索)
        gintIni処理店舗 = CInt(gobjCommDB.Xml初期設定.Xml処理店舗)

    End Sub

    Private Sub FrmH1205MT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Dim i As Integer

        ' The title boxes get their handlers here rather than through Handles. Shown runs once, so
        ' each handler is attached only once.
        AddHandler Me.txtラベルタイトル1.Leave, AddressOf subTextBox_Leave
        AddHandler Me.txtラベルタイトル1.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler Me.txtラベルタイトル1.MouseClick, AddressOf subTextBox_MouseClick
        AddHandler Me.txtラベルタイトル2.Leave, AddressOf subTextBox_Leave
        AddHandler Me.txtラベルタイトル2.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler Me.txtラベルタイトル2.MouseClick, AddressOf subTextBox_MouseClick
        AddHandler Me.txtラベルタイトル3.Leave, AddressOf subTextBox_Leave
        AddHandler Me.txtラベルタイトル3.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler Me.txtラベルタイトル3.MouseClick, AddressOf subTextBox_MouseClick
        AddHandler Me.txtラベルタイトル4.Leave, AddressOf subTextBox_Leave
        AddHandler Me.txtラベルタイトル4.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler Me.txtラベルタイトル4.MouseClick, AddressOf subTextBox_MouseClick
        AddHandler Me.txtラベルタイトル5.Leave, AddressOf subTextBox_Leave
        AddHandler Me.txtラベルタイトル5.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler Me.txtラベルタイトル5.MouseClick, AddressOf subTextBox_MouseClick
        AddHandler Me.txtラベルタイトル6.Leave, AddressOf subTextBox_Leave
        AddHandler Me.txtラベルタイトル6.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler Me.txtラベルタイトル6.MouseClick, AddressOf subTextBox_MouseClick

        ' Header entries 0 to 8 hold the screen title, the program ID, the version, and labelled
        ' store, terminal and operator numbers. Entry 9 is later filled with the operator name.
        With CntHP

            .mcntHP_Init()
            CntFP.mcntFP_Init()
            .mcntHP_NAME(0) = "ラベルコントロールメンテ"
            .mcntHP_NAME(1) = gstrPGMID
            .mcntHP_NAME(2) = gstrVER
            .mcntHP_NAME(3) = "店舗番号:"
            .mcntHP_NAME(4) = Format$(gintIni店舗, "####0")
            .mcntHP_NAME(5) = "端末番号:"
            .mcntHP_NAME(6) = Format$(gintIni端末, "####0")
            .mcntHP_NAME(7) = "担当者:"
            .mcntHP_NAME(8) = Format$(glngIni担当者, "####0")

            .mcntHP_Disp()

        End With

        ' Bar layout: F1 ends, F3 cancels, F8 deletes, F9 opens the format dialog, and F12 starts
        ' disabled. Key 9 is written as a literal and equals F出力.
        With CntFP
            .mcntFPintF_FUNC(0) = True
            .mcntFPintF_FUNC(F終了) = True
            .mcntFPstrL_NAME(F終了) = "F1"
            .mcntFPstrB_NAME(F終了) = "終了"
            .mcntFPcolBColor(F終了) = Color.LightCoral
            .mcntFPcolFColor(F終了) = Color.Black

            .mcntFPintF_FUNC(F中止) = True
            .mcntFPstrL_NAME(F中止) = "F3"
            .mcntFPstrB_NAME(F中止) = "中止"
            .mcntFPcolBColor(F中止) = Color.LightPink
            .mcntFPcolFColor(F中止) = Color.Red

            .mcntFPintF_FUNC(Fフリー) = False
            .mcntFPintF_FUNC(F新規) = False
            .mcntFPintF_FUNC(F変更) = False

            .mcntFPintF_FUNC(F削除) = True
            .mcntFPstrL_NAME(F削除) = "F8"
            .mcntFPstrB_NAME(F削除) = "削除"
            .mcntFPcolBColor(F削除) = gcolB削除
            .mcntFPcolFColor(F削除) = gcolF削除

            .mcntFPintF_FUNC(9) = True
            .mcntFPstrL_NAME(9) = "F9"
            .mcntFPstrB_NAME(9) = "ﾌｫｰﾏｯﾄ"
            .mcntFPcolBColor(9) = Color.LightPink
            .mcntFPcolFColor(9) = Color.Red


            .mcntFPintF_FUNC(F実行) = False
            .mcntFPstrL_NAME(F実行) = "F12"
            .mcntFPstrB_NAME(F実行) = "実行"
            .mcntFPcolBColor(F実行) = Color.WhiteSmoke
            .mcntFPcolFColor(F実行) = Color.DarkGreen

            ' The bar's enabled state is copied into Fkey so that subFkey_Function can restore it
            ' later.
            For i = 1 To 24
                Fkey(i) = .mcntFPintF_FUNC(i)
            Next

            .cntsubFP_Disp(1)
        End With


        ' The mode starts as フリー, but sub画面初期化 may replace it from the maintenance-mode setting,
        ' and the record count below sets it once more.
        mint処理区分 = フリー

        sub処理区分画面設定()

        sub画面初期化()

        mblnChk_Cancel = False

        '担当者取得
        Call subTANTO_Get(False)

        ' Rewrites the header code from the global with "####0". For example, subTANTO_OK shows 42
        ' as "00042", and this line turns it back into "42".
        CntHP.mcntHP_NAME(8) = Format$(glngIni担当者, "####0")

        ' A code that is not positive is checked once more. Nothing here asks for another code,
        ' so a code still not positive stays in the header and the screen opens with it.
        If CLng(CntHP.mcntHP_NAME(8)) <= 0 Then
            Call subTANTO_Get(False)
        End If


        Dim intSu As Integer

        ' fncLbcnt_CheckCnt returns -1 on failure. A value above 0 means the record exists; 0
        ' means new mode is used.
        gobjLBCNT.subラベルコントロール_Clear_All()

        gobjLBCNT.mintKaisya = CInt(gobjCommDB.Xml初期設定.Xml会社)
        gobjLBCNT.mintCd = 1

        intSu = gobjLBCNT.fncLbcnt_CheckCnt()

        If intSu = -1 Then

            MsgBox("ラベルコントロールマスタの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")

            Application.Exit()

        End If

        ' Record 0 is cleared and given its key (company and code 1) before fncラベルコントロール_get reads
        ' into it. subラベル内容表示 then shows what was read.
        If intSu > 0 Then
            gobjLBCNT.subラベルコントロール_Clear_All()

            gobjLBCNT.mudtLBCNT(0).mintKAISYA = CInt(gobjCommDB.Xml初期設定.Xml会社)
            gobjLBCNT.mudtLBCNT(0).mintCD = 1

            If gobjLBCNT.fncラベルコントロール_get() = False Then

                MsgBox("ラベルコントロールマスタの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")

                Application.Exit()

            End If

            Me.mint処理区分 = 変更
            sub処理区分画面設定()
            subラベル内容表示()

        Else

            Me.mint処理区分 = 新規
            sub処理区分画面設定()

        End If


        CntHP.mcntHP_Disp()

        Me.txtラベルタイトル1.Focus()


    End Sub
    ''' <summary>
    ''' Pushes Fkey 1 to 24 onto the bar and redraws it. Index 0 is not copied.
    ''' </summary>
    Private Sub subFkey_Function()

        Dim intI As Integer

        For intI = 1 To 24
            CntFP.mcntFPintF_FUNC(intI) = Fkey(intI)
        Next

        CntFP.cntsubFP_Disp(1)


    End Sub
    Private Sub subTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The tag identifies which title box has focus. mintTitleTag and strTitle keep the last
        ' focused title box and its text for the F9 dialog; leaving the box or pressing F9 in it
        ' takes the text again, edits included. Focusing a check box does not change them.
        mintTitleTag = CInt(CType(sender, TextBox).Tag)

        strTitle = (CType(sender, TextBox).Text)

        ' Title boxes carry the even tags 100 to 110, and their check boxes carry the odd tags 101
        ' to 111. Any other tag leaves the hint text unchanged.
        Select Case mintTitleTag
            Case 100
                lblMemo1.Text = "ラベルタイトル（１）を入力してください。"
            Case 102
                lblMemo1.Text = "ラベルタイトル（２）を入力してください。"
            Case 104
                lblMemo1.Text = "ラベルタイトル（３）を入力してください。"
            Case 106
                lblMemo1.Text = "ラベルタイトル（４）を入力してください。"
            Case 108
                lblMemo1.Text = "ラベルタイトル（５）を入力してください。"
            Case 110
                lblMemo1.Text = "ラベルタイトル（６）を入力してください。"
        End Select


    End Sub
    ''' <summary>
    ''' All six check boxes show the same hint, because their tags are the odd values 101 to 111.
    ''' </summary>
    Private Sub subChkBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk1.GotFocus, chk2.GotFocus, chk3.GotFocus, chk4.GotFocus, chk5.GotFocus, chk6.GotFocus


        Select Case CInt(CType(sender, System.Windows.Forms.CheckBox).Tag)
            Case 101, 103, 105, 107, 109, 111
                lblMemo1.Text = "税込表示する場合にチェックしてください"
        End Select


    End Sub
    Private Sub subTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Records the form's active control, which sub処理区分画面設定 focuses again after a mode change.
        mconCONTROL = Me.ActiveControl()


        ' Puts the caret after the last character with nothing selected, so the next entry into
        ' the box does not start with highlighted text.
        CType(sender, NnsTextBox.NnsTextBox).Select(CType(sender, NnsTextBox.NnsTextBox).Text.Length, 0)
        strTitle = CType(sender, NnsTextBox.NnsTextBox).Text

    End Sub
    ''' <summary>
    ''' Empties all titles and flags, enables F1, F3, F8, F9 and F12 again, and clears the pending
    ''' cancel. The callers then set the real mode from the record count.
    ''' </summary>
    Private Sub sub画面初期化()

        Me.txtラベルタイトル1.Text = ""
        Me.txtラベルタイトル2.Text = ""
        Me.txtラベルタイトル3.Text = ""
        Me.txtラベルタイトル4.Text = ""
        Me.txtラベルタイトル5.Text = ""
        Me.txtラベルタイトル6.Text = ""

        Me.chk1.Checked = False
        Me.chk2.Checked = False
        Me.chk3.Checked = False
        Me.chk4.Checked = False
        Me.chk5.Checked = False
        Me.chk6.Checked = False

        Me.Fkey(F終了) = True
        Me.Fkey(F中止) = True
        Me.Fkey(F削除) = True
        Me.Fkey(9) = True
        Me.Fkey(F実行) = True

        subFkey_Function()

        mblnChk_Cancel = False


        ' Setting values below 3 are used directly as the mode. For example, 2 opens in 変更 and 1
        ' in 新規; values of 3 and above leave the mode as it is.
        If gintIniメンテMode < 3 Then

            mint処理区分 = gintIniメンテMode

            sub処理区分画面設定()

        End If

        Me.txtラベルタイトル1.Focus()

        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)


    End Sub
    Private Sub FrmH1205MT_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' A Shift press alone is ignored, so it does not reach the function-key check.
        If e.KeyCode = Keys.ShiftKey Then
            Return
        End If

        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F24 Then

            ' Turns a key code into a key number, since Keys.F1 is 112. For example, F12 is 123,
            ' and 123 - 111 gives 12, which is F実行.
            CntFP.cntFkey_Down_Chk(e.KeyCode - 111)

        ElseIf e.KeyCode = Keys.Up Then
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        ElseIf e.KeyCode = Keys.Down Then

            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If


    End Sub
    Private Sub subForcus実行(ByVal intTabIndex As Integer)

    End Sub

    Private Sub FrmH1205MT_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

    End Sub
    ''' <summary>
    ''' e is False when the mouse leaves a bar button, which resets both flags. When it is True on
    ''' F1 or F3 while an operator error is pending, the cancel flag is set so that the lookup is
    ''' skipped.
    ''' </summary>
    Private Sub CntFP_cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer) Handles CntFP.cntFkey_Mouse

        If e = False Then

            mblnChk_Cancel = False
            mblnFButton_On = False

        Else

            If (F終了 = intI Or F中止 = intI) Then

                If mblnERR_On = True And mblnFButton_On = False Then
                    mblnChk_Cancel = True
                End If

            End If

        End If


    End Sub
    ''' <summary>
    ''' Single dispatch for the keyboard and bar presses of every function key, by key number.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        Select Case e
            Case F終了 ' F1 = 終了

                Me.Close()

            Case F中止 ' F3 =中止 

                ' Reloads the record from the database. Edits on the screen are discarded, and the
                ' mode is chosen again from the record count.
                sub画面初期化()

                Dim intSu As Integer

                gobjLBCNT.subラベルコントロール_Clear_All()

                gobjLBCNT.mudtLBCNT(0).mintKAISYA = CInt(gobjCommDB.Xml初期設定.Xml会社)
                gobjLBCNT.mudtLBCNT(0).mintCD = 1

                intSu = gobjLBCNT.fncLbcnt_CheckCnt()

                If intSu = -1 Then

                    MsgBox("ラベルコントロールマスタの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")

                    Application.Exit()

                End If

                If intSu > 0 Then

                    gobjLBCNT.subラベルコントロール_Clear_All()

                    gobjLBCNT.mudtLBCNT(0).mintKAISYA = CInt(gobjCommDB.Xml初期設定.Xml会社)
                    gobjLBCNT.mudtLBCNT(0).mintCD = 1

                    If gobjLBCNT.fncラベルコントロール_get() = False Then

                        MsgBox("ラベルコントロールマスタの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")

                        Application.Exit()

                    End If

                    Me.mint処理区分 = 変更
                    sub処理区分画面設定()
                    subラベル内容表示()

                Else

                    Me.mint処理区分 = 新規
                    sub処理区分画面設定()

                End If

                Me.txtラベルタイトル1.Focus()


            ' F8 only switches the mode and colours. The record is deleted only when F12 is
            ' pressed.
            Case F削除 ' F8 = 削除

                mint処理区分 = 削除

                sub処理区分画面設定()

            Case 9 ' F9 = フォーマット
                ' If no title box has had focus yet, mintTitleTag is still 0, so mTitleNo is not
                ' set before the dialog opens.
                Dim frm As New mFrmH8402NE_F

                ' The title number comes from the last focused title box, tags 100 to 110 giving
                ' titles 1 to 6.
                Select Case (mintTitleTag)

                    Case 100
                        frm.mTitleNo = 1
                    Case 102
                        frm.mTitleNo = 2
                    Case 104
                        frm.mTitleNo = 3
                    Case 106
                        frm.mTitleNo = 4
                    Case 108
                        frm.mTitleNo = 5
                    Case 110
                        frm.mTitleNo = 6
                End Select
                ' When a title box is still active, its current text is used, including edits not
                ' yet committed by Leave.
                If TypeOf ActiveControl Is NnsTextBox.NnsTextBox Then strTitle = ActiveControl.Text
                frm.mTitle = strTitle


                frm.ShowDialog()

            Case F実行

                ' While NnsErrValueSh is True, F12 only moves focus to the next control, and
                ' nothing is written.
                If NnsErrValueSh Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Exit Select
                End If

                sub実行処理()
        End Select

        e = 0

    End Sub
    Private Sub sub処理区分画面設定()

        ' The 印字 and 設定 values have no case here, so the colours and label stay unchanged for
        ' them. 出力 uses the print colours.
        Select Case Me.mint処理区分

            Case フリー

                Me.BackColor = gcolBフリー
                Me.lbl処理区分.ForeColor = gcolFフリー
                Me.lbl処理区分.Text = gstrフリー処理

            Case 新規

                Me.BackColor = gcolB新規
                Me.lbl処理区分.Text = gstr新規処理
                Me.lbl処理区分.ForeColor = gcolF新規
                Me.lbl処理区分.Text = gstr新規処理

            Case 変更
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
        mconCONTROL.Focus()
    End Sub

    Private Sub subラベル内容表示()


        With gobjLBCNT.mudtLBCNT(0)
            txtラベルタイトル1.Text = .mstrTITLE1
            txtラベルタイトル2.Text = .mstrTITLE2
            txtラベルタイトル3.Text = .mstrTITLE3
            txtラベルタイトル4.Text = .mstrTITLE4
            txtラベルタイトル5.Text = .mstrTITLE5
            txtラベルタイトル6.Text = .mstrTITLE6

            ' Stored flags are integers. For example, 1 times -1 gives -1, which converts to True;
            ' 0 converts to False.
            chk1.Checked = (.mintZEIFLG1 * -1)
            chk2.Checked = (.mintZEIFLG2 * -1)
            chk3.Checked = (.mintZEIFLG3 * -1)
            chk4.Checked = (.mintZEIFLG4 * -1)
            chk5.Checked = (.mintZEIFLG5 * -1)
            chk6.Checked = (.mintZEIFLG6 * -1)


        End With

    End Sub
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)

        Dim lngTANTO As Long

        ' The error flag is raised first and cleared only on success in subTANTO_OK. Every exit
        ' goes through sub終了.
        mblnERR_On = True

        If mblnChk_Cancel Then
            GoTo sub終了
        End If

        ' Takes the operator code from the header text, so non-numeric header text raises an
        ' exception here.
        lngTANTO = CLng(CntHP.mcntHP_NAME(8))

        Dim blnRtn As Boolean

        gobjTanto.mintKAISYA = gintIni会社
        gobjTanto.mlngCD = lngTANTO

        blnRtn = gobjTanto.fncTANTO_Check

        If blnRtn Then

            If blnCheck = False Then
                Call subTANTO_OK(lngTANTO)
            Else
                ' With blnCheck True, an operator whose stored password is not 0 must type the
                ' same number in the password dialog.
                If gobjTanto.mintPassWord = 0 Then
                    Call subTANTO_OK(lngTANTO)
                Else
                    gobjPassWord.ShowDialog()
                    If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                        Call subTANTO_OK(lngTANTO)
                    Else
                        MsgBox("パスワードが違います。担当者入力できません")
                        mblnERR_On = True
                    End If
                End If
            End If

        Else

            ' An unregistered code stays in header entry 8, and only the name in entry 9 shows the
            ' error.
            CntHP.mcntHP_NAME(9) = "担当者未登録"

            mblnERR_On = True

        End If


' Every path ends here: the header is redrawn and the cancel flag is cleared, so a cancel affects
' only one lookup.
sub終了:
        CntHP.mcntHP_Disp()
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' Accepts the operator: the code is shown zero-padded to five digits (for example 42 becomes
    ''' "00042"), and the global code and level are updated for the closing save. If the first title
    ''' box is disabled, focus moves to the next control after it.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)

        CntHP.mcntHP_NAME(8) = Format$(lngTANTO, "00000")
        CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
        glngIni担当者 = lngTANTO
        gintIni担当Level = gobjTanto.mintLevel

        mblnERR_On = False

        If Me.txtラベルタイトル1.Enabled Then

            Me.txtラベルタイトル1.Focus()

        Else

            Me.SelectNextControl(Me.txtラベルタイトル1, True, True, True, True)

        End If

    End Sub
    ''' <summary>
    ''' Enter on any of the six check boxes moves forward through the tab order like Tab.
    ''' </summary>
    Private Sub chk1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles chk1.KeyDown, chk2.KeyDown, chk3.KeyDown, chk4.KeyDown, chk5.KeyDown, chk6.KeyDown

        Select Case e.KeyCode
            Case Keys.Return
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End Select
    End Sub
    ''' <summary>
    ''' Depth-first search of the child controls. It returns the child that has focus itself, or
    ''' descends into the child that contains the focus. It returns Nothing when no child holds
    ''' focus.
    ''' </summary>
    Public Shared Function GetForcusedControl(ByVal parentControl As Control) As Control
        For Each child As Control In parentControl.Controls

            ' フォーカスあり
            If child.Focused Then
                Return child
            End If

            'フォーカス無し
            If child.ContainsFocus Then
                Dim ret = GetForcusedControl(child)
                If ret IsNot Nothing Then
                    Return ret
                End If
            End If
        Next
        Return Nothing
    End Function
    Private Sub subTextBox_MouseClick(sender As Object, e As MouseEventArgs)

        CType(sender, TextBox).SelectAll()

    End Sub

    ''' <summary>
    ''' Confirmation is asked only when the run-check setting is True. In any mode other than new,
    ''' change or delete the question text is empty.
    ''' </summary>
    Private Sub sub実行処理()
        '新規
        '変更
        '削除
        Dim intSu As Integer

        Dim strMsg As String

        strMsg = ""

        If gblnIni実行chk = False Then
        Else

            If Me.mint処理区分 = 新規 Then

                strMsg = "　新規登録処理　を実行してもいいですか？　"

            ElseIf Me.mint処理区分 = 変更 Then

                strMsg = "　変更登録処理　を実行してもいいですか？　"

            ElseIf Me.mint処理区分 = 削除 Then

                strMsg = "　削除処理　を実行してもいいですか？　"

            End If

            Dim btn As DialogResult = MessageBox.Show(strMsg, "確認", MessageBoxButtons.YesNo)

            If btn = DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim 存在 As Boolean

        Dim blnERR As Boolean

        存在 = gobjLBCNT.fncラベルコントロール_get()

        ' blnERR is True on success. A new record that already exists, or a change or delete of a
        ' missing record, shows a warning and counts as a failure.
        If Me.mint処理区分 = 新規 Then

            If 存在 Then

                MsgBox("すでに登録されています。" & vbCrLf & vbCrLf & "メンテナンス中に他で登録されたと思われます。", MsgBoxStyle.OkOnly, "警告")

                blnERR = False
            Else
                blnERR = fnc新規登録処理()

            End If

        Else

            If 存在 = False Then

                MsgBox("まだ登録されていません。" & vbCrLf & vbCrLf & "メンテナンス中に他で削除されたと思われます。", MsgBoxStyle.OkOnly, "警告")

                blnERR = False

            ElseIf Me.mint処理区分 = 変更 Then
                blnERR = fnc変更処理()
            Else
                blnERR = fnc削除処理()

            End If

        End If

        If blnERR Then
            If Me.mint処理区分 = 新規 Then

                CntFP.mcntFPstrMsg = "新規登録しました。"
            ElseIf Me.mint処理区分 = 変更 Then

                CntFP.mcntFPstrMsg = "変更登録しました。"
            ElseIf Me.mint処理区分 = 削除 Then

                CntFP.mcntFPstrMsg = "削除しました。"
            End If


            ' On success the result message is shown on the bar, with display mode 5.
            CntFP.cntsubFP_Disp(5)
        Else
            MsgBox("ラベルコントロールの登録(削除)に失敗しました。")
        End If

        ' The screen is reset and reloaded after every run. For example, after a successful delete
        ' the count is 0, so the screen returns in new mode.
        sub画面初期化()

        gobjLBCNT.subラベルコントロール_Clear_All()

        gobjLBCNT.mudtLBCNT(0).mintKAISYA = CInt(gobjCommDB.Xml初期設定.Xml会社)
        gobjLBCNT.mudtLBCNT(0).mintCD = 1

        intSu = gobjLBCNT.fncLbcnt_CheckCnt()

        If intSu = -1 Then

            MsgBox("ラベルコントロールマスタの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")

            Application.Exit()

        End If

        If intSu > 0 Then

            gobjLBCNT.subラベルコントロール_Clear_All()

            gobjLBCNT.mudtLBCNT(0).mintKAISYA = CInt(gobjCommDB.Xml初期設定.Xml会社)
            gobjLBCNT.mudtLBCNT(0).mintCD = 1

            If False = gobjLBCNT.fncラベルコントロール_get() Then

                MsgBox("ラベルコントロールマスタの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")

                Application.Exit()

            End If

            Me.mint処理区分 = 変更
            sub処理区分画面設定()
            subラベル内容表示()

        Else

            Me.mint処理区分 = 新規
            sub処理区分画面設定()


        End If

        Me.txtラベルタイトル1.Focus()


    End Sub
    ''' <summary>
    ''' Builds record 0 from scratch, with trimmed titles. Flags are stored as 1 or 0: True is -1 in
    ''' VB, and -1 times -1 gives 1. The terminal number and program ID are recorded as well.
    ''' </summary>
    Private Function fnc新規登録処理() As Boolean

        gobjLBCNT.subラベルコントロール_Clear_All()

        With gobjLBCNT.mudtLBCNT(0)

            .mintKAISYA = gintIni会社
            .mintCD = 1

            .mstrTITLE1 = Trim(txtラベルタイトル1.Text)
            .mstrTITLE2 = Trim(txtラベルタイトル2.Text)
            .mstrTITLE3 = Trim(txtラベルタイトル3.Text)
            .mstrTITLE4 = Trim(txtラベルタイトル4.Text)
            .mstrTITLE5 = Trim(txtラベルタイトル5.Text)
            .mstrTITLE6 = Trim(txtラベルタイトル6.Text)

            .mintZEIFLG1 = (chk1.Checked * -1)
            .mintZEIFLG2 = (chk2.Checked * -1)
            .mintZEIFLG3 = (chk3.Checked * -1)
            .mintZEIFLG4 = (chk4.Checked * -1)
            .mintZEIFLG5 = (chk5.Checked * -1)
            .mintZEIFLG6 = (chk6.Checked * -1)

            .mintTNMTNO = gintIni端末
            .mstrPGMID = gstrPGMID
        End With


        fnc新規登録処理 = gobjLBCNT.fncラベルコントロール_新規()


    End Function
    ''' <summary>
    ''' Record 0 is not cleared here, so fields this method does not set keep the values read by the
    ''' last load. The terminal number is not rewritten.
    ''' </summary>
    Private Function fnc変更処理() As Boolean

        With gobjLBCNT.mudtLBCNT(0)

            .mintKAISYA = gintIni会社
            .mintCD = 1

            .mstrTITLE1 = Trim(txtラベルタイトル1.Text)
            .mstrTITLE2 = Trim(txtラベルタイトル2.Text)
            .mstrTITLE3 = Trim(txtラベルタイトル3.Text)
            .mstrTITLE4 = Trim(txtラベルタイトル4.Text)
            .mstrTITLE5 = Trim(txtラベルタイトル5.Text)
            .mstrTITLE6 = Trim(txtラベルタイトル6.Text)

            .mintZEIFLG1 = (chk1.Checked * -1)
            .mintZEIFLG2 = (chk2.Checked * -1)
            .mintZEIFLG3 = (chk3.Checked * -1)
            .mintZEIFLG4 = (chk4.Checked * -1)
            .mintZEIFLG5 = (chk5.Checked * -1)
            .mintZEIFLG6 = (chk6.Checked * -1)


            .mstrPGMID = gstrPGMID
        End With


        fnc変更処理 = gobjLBCNT.fncラベルコントロール_変更()


    End Function
    ''' <summary>
    ''' Only the key (company and code 1) is placed in the cleared record before the delete call.
    ''' </summary>
    Private Function fnc削除処理() As Boolean

        gobjLBCNT.subラベルコントロール_Clear_All()

        With gobjLBCNT.mudtLBCNT(0)

            .mintKAISYA = gintIni会社
            .mintCD = 1

        End With

        fnc削除処理 = gobjLBCNT.fncラベルコントロール_削除()


    End Function

End Class
