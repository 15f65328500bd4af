' Declares the designer half of a Windows Forms screen: its controls, the form-level state it
' shares, and its constructor and disposal. The controls are WithEvents fields, including a head
' panel, a function-key panel, labels, a help panel, a button and a picture box. The fields are
' Nothing until the constructor runs InitializeComponent. Private fields hold the processing mode,
' the per-key enable flags and several control flags, and constants give the mode codes and
' function-key numbers.
Imports cntHaedPanel
Imports cntFkeyPanel
Imports NnsTextBox     'テキスト数制限
Imports clsCommDB
Imports clsLBCNT_NE

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose, when disposing is
        ' True. On the finalizer path, where disposing is False, the managed components are left
        ' alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own window resources are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lbl部門 As System.Windows.Forms.Label
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTagNo As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents pnlHelp As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Private mint処理区分 As Integer                         '// 処理区分

    ''' <summary>
    ''' Processing-mode codes run from 0 to 4 with no gaps.
    ''' </summary>
    Const フリー As Integer = 0
    Const 新規 As Integer = 1
    Const 変更 As Integer = 2
    Const 削除 As Integer = 3
    Const 出力 As Integer = 4

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 25 flags with indices 0 to 24. Each key number
    ''' below (1, 3, 6, 7, 8, 9) falls inside that range.
    ''' </summary>
    Dim Fkey(24) As Boolean                                 '// アクションキーボタン制御
    Dim mblnChk_Cancel As Boolean                           '// 終了操作判断フラグ
    Dim mblnERR_On As Boolean                               '// ErrorProvider検出時制御フラグ
    Dim mblnFButton_On As Boolean                           '// ファンクションキーによる処理開始除外フラグ
    Dim mconCONTROL As New Control                          '// ErrorProvider設定用コントロール
    Dim mlbl処理区分 As New Label                           '// 処理区分表示 

    Private mintBumon As Integer
    Public mTitleNo As Integer
    Public mTitle As String

    ''' <summary>
    ''' Function-key numbers index into Fkey. No constant is defined for keys 2, 4 or 5.
    ''' </summary>
    Const F終了 As Integer = 1
    Const F中止 As Integer = 3
    Const F新規 As Integer = 6
    Const F変更 As Integer = 7
    Const F削除 As Integer = 8
    Const F出力 As Integer = 9

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because every WithEvents
    ''' field stays Nothing until it has been called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
