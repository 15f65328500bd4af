<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mFrmH8402NE
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl部門 = New System.Windows.Forms.Label()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.txtラベルタイトル1 = New NnsTextBox.NnsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtラベルタイトル2 = New NnsTextBox.NnsTextBox()
        Me.txtラベルタイトル3 = New NnsTextBox.NnsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtラベルタイトル4 = New NnsTextBox.NnsTextBox()
        Me.txtラベルタイトル5 = New NnsTextBox.NnsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtラベルタイトル6 = New NnsTextBox.NnsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chk1 = New System.Windows.Forms.CheckBox()
        Me.chk2 = New System.Windows.Forms.CheckBox()
        Me.chk3 = New System.Windows.Forms.CheckBox()
        Me.chk4 = New System.Windows.Forms.CheckBox()
        Me.chk5 = New System.Windows.Forms.CheckBox()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl部門
        '
        Me.lbl部門.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門.Location = New System.Drawing.Point(50, 150)
        Me.lbl部門.Name = "lbl部門"
        Me.lbl部門.Size = New System.Drawing.Size(182, 22)
        Me.lbl部門.TabIndex = 0
        Me.lbl部門.Text = "ラベルタイトル（１）:"
        Me.lbl部門.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(8, 592)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(996, 24)
        Me.lblMemo1.TabIndex = 0
        Me.lblMemo1.Text = "部門コードを入力してください　１－９９９"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.LightGreen
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(4, 60)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(256, 32)
        Me.lbl処理区分.TabIndex = 0
        '
        'txtラベルタイトル1
        '
        Me.txtラベルタイトル1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtラベルタイトル1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtラベルタイトル1.HideSelection = False
        Me.txtラベルタイトル1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtラベルタイトル1.Location = New System.Drawing.Point(238, 151)
        Me.txtラベルタイトル1.MaxLength = 20
        Me.txtラベルタイトル1.Name = "txtラベルタイトル1"
        Me.txtラベルタイトル1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txtラベルタイトル1.NnsDecimal = 0
        Me.txtラベルタイトル1.NnsDefault = ""
        Me.txtラベルタイトル1.NnsErrValue = False
        Me.txtラベルタイトル1.NnsExitCheck = False
        Me.txtラベルタイトル1.NnsFormat = ""
        Me.txtラベルタイトル1.NnsMaxByte = 20
        Me.txtラベルタイトル1.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtラベルタイトル1.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtラベルタイトル1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txtラベルタイトル1.NnsMsg = ""
        Me.txtラベルタイトル1.NnsNextFocus = True
        Me.txtラベルタイトル1.NnsOnlyChar = ""
        Me.txtラベルタイトル1.NnsSelAll = False
        Me.txtラベルタイトル1.Nnsﾏｲﾅｽ = False
        Me.txtラベルタイトル1.Size = New System.Drawing.Size(292, 22)
        Me.txtラベルタイトル1.TabIndex = 100
        Me.txtラベルタイトル1.Tag = "100"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(50, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 22)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "ラベルタイトル（２）:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtラベルタイトル2
        '
        Me.txtラベルタイトル2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtラベルタイトル2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtラベルタイトル2.HideSelection = False
        Me.txtラベルタイトル2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtラベルタイトル2.Location = New System.Drawing.Point(238, 195)
        Me.txtラベルタイトル2.MaxLength = 20
        Me.txtラベルタイトル2.Name = "txtラベルタイトル2"
        Me.txtラベルタイトル2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txtラベルタイトル2.NnsDecimal = 0
        Me.txtラベルタイトル2.NnsDefault = ""
        Me.txtラベルタイトル2.NnsErrValue = False
        Me.txtラベルタイトル2.NnsExitCheck = False
        Me.txtラベルタイトル2.NnsFormat = ""
        Me.txtラベルタイトル2.NnsMaxByte = 20
        Me.txtラベルタイトル2.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtラベルタイトル2.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtラベルタイトル2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txtラベルタイトル2.NnsMsg = "入力は 1-9999 です。"
        Me.txtラベルタイトル2.NnsNextFocus = True
        Me.txtラベルタイトル2.NnsOnlyChar = ""
        Me.txtラベルタイトル2.NnsSelAll = True
        Me.txtラベルタイトル2.Nnsﾏｲﾅｽ = False
        Me.txtラベルタイトル2.Size = New System.Drawing.Size(292, 22)
        Me.txtラベルタイトル2.TabIndex = 102
        Me.txtラベルタイトル2.Tag = "102"
        '
        'txtラベルタイトル3
        '
        Me.txtラベルタイトル3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtラベルタイトル3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtラベルタイトル3.HideSelection = False
        Me.txtラベルタイトル3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtラベルタイトル3.Location = New System.Drawing.Point(238, 239)
        Me.txtラベルタイトル3.MaxLength = 20
        Me.txtラベルタイトル3.Name = "txtラベルタイトル3"
        Me.txtラベルタイトル3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txtラベルタイトル3.NnsDecimal = 0
        Me.txtラベルタイトル3.NnsDefault = ""
        Me.txtラベルタイトル3.NnsErrValue = False
        Me.txtラベルタイトル3.NnsExitCheck = False
        Me.txtラベルタイトル3.NnsFormat = ""
        Me.txtラベルタイトル3.NnsMaxByte = 20
        Me.txtラベルタイトル3.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtラベルタイトル3.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtラベルタイトル3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txtラベルタイトル3.NnsMsg = "入力は 1-9999 です。"
        Me.txtラベルタイトル3.NnsNextFocus = True
        Me.txtラベルタイトル3.NnsOnlyChar = ""
        Me.txtラベルタイトル3.NnsSelAll = True
        Me.txtラベルタイトル3.Nnsﾏｲﾅｽ = False
        Me.txtラベルタイトル3.Size = New System.Drawing.Size(292, 22)
        Me.txtラベルタイトル3.TabIndex = 104
        Me.txtラベルタイトル3.Tag = "104"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 238)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(182, 22)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "ラベルタイトル（３）:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(50, 282)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(182, 22)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "ラベルタイトル（４）:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtラベルタイトル4
        '
        Me.txtラベルタイトル4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtラベルタイトル4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtラベルタイトル4.HideSelection = False
        Me.txtラベルタイトル4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtラベルタイトル4.Location = New System.Drawing.Point(238, 283)
        Me.txtラベルタイトル4.MaxLength = 20
        Me.txtラベルタイトル4.Name = "txtラベルタイトル4"
        Me.txtラベルタイトル4.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txtラベルタイトル4.NnsDecimal = 0
        Me.txtラベルタイトル4.NnsDefault = ""
        Me.txtラベルタイトル4.NnsErrValue = False
        Me.txtラベルタイトル4.NnsExitCheck = False
        Me.txtラベルタイトル4.NnsFormat = ""
        Me.txtラベルタイトル4.NnsMaxByte = 20
        Me.txtラベルタイトル4.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtラベルタイトル4.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtラベルタイトル4.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txtラベルタイトル4.NnsMsg = "入力は 1-9999 です。"
        Me.txtラベルタイトル4.NnsNextFocus = True
        Me.txtラベルタイトル4.NnsOnlyChar = ""
        Me.txtラベルタイトル4.NnsSelAll = True
        Me.txtラベルタイトル4.Nnsﾏｲﾅｽ = False
        Me.txtラベルタイトル4.Size = New System.Drawing.Size(292, 22)
        Me.txtラベルタイトル4.TabIndex = 106
        Me.txtラベルタイトル4.Tag = "106"
        '
        'txtラベルタイトル5
        '
        Me.txtラベルタイトル5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtラベルタイトル5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtラベルタイトル5.HideSelection = False
        Me.txtラベルタイトル5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtラベルタイトル5.Location = New System.Drawing.Point(238, 327)
        Me.txtラベルタイトル5.MaxLength = 20
        Me.txtラベルタイトル5.Name = "txtラベルタイトル5"
        Me.txtラベルタイトル5.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txtラベルタイトル5.NnsDecimal = 0
        Me.txtラベルタイトル5.NnsDefault = ""
        Me.txtラベルタイトル5.NnsErrValue = False
        Me.txtラベルタイトル5.NnsExitCheck = False
        Me.txtラベルタイトル5.NnsFormat = ""
        Me.txtラベルタイトル5.NnsMaxByte = 20
        Me.txtラベルタイトル5.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtラベルタイトル5.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtラベルタイトル5.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txtラベルタイトル5.NnsMsg = ""
        Me.txtラベルタイトル5.NnsNextFocus = True
        Me.txtラベルタイトル5.NnsOnlyChar = ""
        Me.txtラベルタイトル5.NnsSelAll = True
        Me.txtラベルタイトル5.Nnsﾏｲﾅｽ = False
        Me.txtラベルタイトル5.Size = New System.Drawing.Size(292, 22)
        Me.txtラベルタイトル5.TabIndex = 108
        Me.txtラベルタイトル5.Tag = "108"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(50, 326)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 22)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "ラベルタイトル（５）:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtラベルタイトル6
        '
        Me.txtラベルタイトル6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtラベルタイトル6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtラベルタイトル6.HideSelection = False
        Me.txtラベルタイトル6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtラベルタイトル6.Location = New System.Drawing.Point(238, 371)
        Me.txtラベルタイトル6.MaxLength = 20
        Me.txtラベルタイトル6.Name = "txtラベルタイトル6"
        Me.txtラベルタイトル6.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txtラベルタイトル6.NnsDecimal = 0
        Me.txtラベルタイトル6.NnsDefault = ""
        Me.txtラベルタイトル6.NnsErrValue = False
        Me.txtラベルタイトル6.NnsExitCheck = False
        Me.txtラベルタイトル6.NnsFormat = ""
        Me.txtラベルタイトル6.NnsMaxByte = 20
        Me.txtラベルタイトル6.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtラベルタイトル6.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtラベルタイトル6.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txtラベルタイトル6.NnsMsg = ""
        Me.txtラベルタイトル6.NnsNextFocus = True
        Me.txtラベルタイトル6.NnsOnlyChar = ""
        Me.txtラベルタイトル6.NnsSelAll = True
        Me.txtラベルタイトル6.Nnsﾏｲﾅｽ = False
        Me.txtラベルタイトル6.Size = New System.Drawing.Size(292, 22)
        Me.txtラベルタイトル6.TabIndex = 110
        Me.txtラベルタイトル6.Tag = "110"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(50, 370)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(182, 22)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "ラベルタイトル（６）:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.chk1.Location = New System.Drawing.Point(536, 154)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(138, 19)
        Me.chk1.TabIndex = 101
        Me.chk1.Tag = "101"
        Me.chk1.Text = "税込価格を表示"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.chk2.Location = New System.Drawing.Point(536, 197)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(138, 19)
        Me.chk2.TabIndex = 103
        Me.chk2.Tag = "103"
        Me.chk2.Text = "税込価格を表示"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.chk3.Location = New System.Drawing.Point(536, 241)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(138, 19)
        Me.chk3.TabIndex = 105
        Me.chk3.Tag = "105"
        Me.chk3.Text = "税込価格を表示"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.chk4.Location = New System.Drawing.Point(536, 286)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(138, 19)
        Me.chk4.TabIndex = 107
        Me.chk4.Tag = "107"
        Me.chk4.Text = "税込価格を表示"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.chk5.Location = New System.Drawing.Point(536, 329)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(138, 19)
        Me.chk5.TabIndex = 109
        Me.chk5.Tag = "109"
        Me.chk5.Text = "税込価格を表示"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.chk6.Location = New System.Drawing.Point(536, 374)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(138, 19)
        Me.chk6.TabIndex = 111
        Me.chk6.Tag = "111"
        Me.chk6.Text = "税込価格を表示"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(671, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(321, 22)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "※ラベル（１）はセパレータになります"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mFrmH8402NE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.chk5)
        Me.Controls.Add(Me.chk4)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.chk1)
        Me.Controls.Add(Me.txtラベルタイトル6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtラベルタイトル5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtラベルタイトル4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtラベルタイトル3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtラベルタイトル2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.lbl部門)
        Me.Controls.Add(Me.txtラベルタイトル1)
        Me.Controls.Add(Me.CntFP)
        Me.KeyPreview = True
        Me.Name = "mFrmH8402NE"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "H8402NEラベルコントロールメンテナンス"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Private WithEvents txtラベルタイトル1 As NnsTextBox.NnsTextBox
    Friend WithEvents lbl部門 As System.Windows.Forms.Label
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents txtラベルタイトル2 As NnsTextBox.NnsTextBox
    Private WithEvents txtラベルタイトル3 As NnsTextBox.NnsTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents txtラベルタイトル4 As NnsTextBox.NnsTextBox
    Private WithEvents txtラベルタイトル5 As NnsTextBox.NnsTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents txtラベルタイトル6 As NnsTextBox.NnsTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
