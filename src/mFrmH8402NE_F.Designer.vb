Partial Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl部門 = New System.Windows.Forms.Label()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.txt文字種01 = New NnsTextBox.NnsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt文字種02 = New NnsTextBox.NnsTextBox()
        Me.txt文字種03 = New NnsTextBox.NnsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt文字種04 = New NnsTextBox.NnsTextBox()
        Me.txt文字種05 = New NnsTextBox.NnsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt文字種06 = New NnsTextBox.NnsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTagNo = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt縦位置01 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置06 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置05 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置04 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置03 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置02 = New NnsTextBox.NnsTextBox()
        Me.txt横位置06 = New NnsTextBox.NnsTextBox()
        Me.txt横位置05 = New NnsTextBox.NnsTextBox()
        Me.txt横位置04 = New NnsTextBox.NnsTextBox()
        Me.txt横位置03 = New NnsTextBox.NnsTextBox()
        Me.txt横位置02 = New NnsTextBox.NnsTextBox()
        Me.txt横位置01 = New NnsTextBox.NnsTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt回転06 = New NnsTextBox.NnsTextBox()
        Me.txt回転05 = New NnsTextBox.NnsTextBox()
        Me.txt回転04 = New NnsTextBox.NnsTextBox()
        Me.txt回転03 = New NnsTextBox.NnsTextBox()
        Me.txt回転02 = New NnsTextBox.NnsTextBox()
        Me.txt回転01 = New NnsTextBox.NnsTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt文字間06 = New NnsTextBox.NnsTextBox()
        Me.txt文字間05 = New NnsTextBox.NnsTextBox()
        Me.txt文字間04 = New NnsTextBox.NnsTextBox()
        Me.txt文字間03 = New NnsTextBox.NnsTextBox()
        Me.txt文字間02 = New NnsTextBox.NnsTextBox()
        Me.txt文字間01 = New NnsTextBox.NnsTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt縦倍06 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍05 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍04 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍03 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍02 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍01 = New NnsTextBox.NnsTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt排出カット = New NnsTextBox.NnsTextBox()
        Me.txt用紙情報02 = New NnsTextBox.NnsTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt用紙情報01 = New NnsTextBox.NnsTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt基準位置 = New NnsTextBox.NnsTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt縦サイズ = New NnsTextBox.NnsTextBox()
        Me.txt用紙情報03 = New NnsTextBox.NnsTextBox()
        Me.txt横倍06 = New NnsTextBox.NnsTextBox()
        Me.txt横倍05 = New NnsTextBox.NnsTextBox()
        Me.txt横倍04 = New NnsTextBox.NnsTextBox()
        Me.txt横倍03 = New NnsTextBox.NnsTextBox()
        Me.txt横倍02 = New NnsTextBox.NnsTextBox()
        Me.txt横倍01 = New NnsTextBox.NnsTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtバー高06 = New NnsTextBox.NnsTextBox()
        Me.txtバー高05 = New NnsTextBox.NnsTextBox()
        Me.txtバー高04 = New NnsTextBox.NnsTextBox()
        Me.txtバー高03 = New NnsTextBox.NnsTextBox()
        Me.txtバー高02 = New NnsTextBox.NnsTextBox()
        Me.txtバー高01 = New NnsTextBox.NnsTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt印字データ01 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ06 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ05 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ04 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ03 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ02 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ10 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ09 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ08 = New NnsTextBox.NnsTextBox()
        Me.txt印字データ07 = New NnsTextBox.NnsTextBox()
        Me.txtバー高10 = New NnsTextBox.NnsTextBox()
        Me.txtバー高09 = New NnsTextBox.NnsTextBox()
        Me.txtバー高08 = New NnsTextBox.NnsTextBox()
        Me.txtバー高07 = New NnsTextBox.NnsTextBox()
        Me.txt横倍10 = New NnsTextBox.NnsTextBox()
        Me.txt横倍09 = New NnsTextBox.NnsTextBox()
        Me.txt横倍08 = New NnsTextBox.NnsTextBox()
        Me.txt横倍07 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍10 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍09 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍08 = New NnsTextBox.NnsTextBox()
        Me.txt縦倍07 = New NnsTextBox.NnsTextBox()
        Me.txt文字間10 = New NnsTextBox.NnsTextBox()
        Me.txt文字間09 = New NnsTextBox.NnsTextBox()
        Me.txt文字間08 = New NnsTextBox.NnsTextBox()
        Me.txt文字間07 = New NnsTextBox.NnsTextBox()
        Me.txt回転10 = New NnsTextBox.NnsTextBox()
        Me.txt回転09 = New NnsTextBox.NnsTextBox()
        Me.txt回転08 = New NnsTextBox.NnsTextBox()
        Me.txt回転07 = New NnsTextBox.NnsTextBox()
        Me.txt横位置10 = New NnsTextBox.NnsTextBox()
        Me.txt横位置09 = New NnsTextBox.NnsTextBox()
        Me.txt横位置08 = New NnsTextBox.NnsTextBox()
        Me.txt横位置07 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置10 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置09 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置07 = New NnsTextBox.NnsTextBox()
        Me.txt縦位置08 = New NnsTextBox.NnsTextBox()
        Me.txt文字種10 = New NnsTextBox.NnsTextBox()
        Me.txt文字種09 = New NnsTextBox.NnsTextBox()
        Me.txt文字種08 = New NnsTextBox.NnsTextBox()
        Me.txt文字種07 = New NnsTextBox.NnsTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtCD07 = New NnsTextBox.NnsTextBox()
        Me.txtCD08 = New NnsTextBox.NnsTextBox()
        Me.txtCD09 = New NnsTextBox.NnsTextBox()
        Me.txtCD10 = New NnsTextBox.NnsTextBox()
        Me.txtCD06 = New NnsTextBox.NnsTextBox()
        Me.txtCD05 = New NnsTextBox.NnsTextBox()
        Me.txtCD04 = New NnsTextBox.NnsTextBox()
        Me.txtCD03 = New NnsTextBox.NnsTextBox()
        Me.txtCD02 = New NnsTextBox.NnsTextBox()
        Me.txtCD01 = New NnsTextBox.NnsTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pnlHelp = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlHelp.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl部門
        '
        Me.lbl部門.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門.Location = New System.Drawing.Point(10, 188)
        Me.lbl部門.Name = "lbl部門"
        Me.lbl部門.Size = New System.Drawing.Size(115, 22)
        Me.lbl部門.TabIndex = 0
        Me.lbl部門.Text = "フィールド01"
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
        'txt文字種01
        '
        Me.txt文字種01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種01.HideSelection = False
        Me.txt文字種01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種01.Location = New System.Drawing.Point(131, 189)
        Me.txt文字種01.MaxLength = 3
        Me.txt文字種01.Name = "txt文字種01"
        Me.txt文字種01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt文字種01.NnsDecimal = 0
        Me.txt文字種01.NnsDefault = ""
        Me.txt文字種01.NnsErrValue = False
        Me.txt文字種01.NnsExitCheck = False
        Me.txt文字種01.NnsFormat = "000"
        Me.txt文字種01.NnsMaxByte = 3
        Me.txt文字種01.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt文字種01.NnsMsg = "1-999まで入力可能です"
        Me.txt文字種01.NnsNextFocus = True
        Me.txt文字種01.NnsOnlyChar = ""
        Me.txt文字種01.NnsSelAll = True
        Me.txt文字種01.Nnsﾏｲﾅｽ = False
        Me.txt文字種01.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種01.TabIndex = 106
        Me.txt文字種01.Tag = "106"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 220)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 22)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "フィールド02"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt文字種02
        '
        Me.txt文字種02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種02.HideSelection = False
        Me.txt文字種02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種02.Location = New System.Drawing.Point(131, 221)
        Me.txt文字種02.MaxLength = 3
        Me.txt文字種02.Name = "txt文字種02"
        Me.txt文字種02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt文字種02.NnsDecimal = 0
        Me.txt文字種02.NnsDefault = ""
        Me.txt文字種02.NnsErrValue = False
        Me.txt文字種02.NnsExitCheck = False
        Me.txt文字種02.NnsFormat = "000"
        Me.txt文字種02.NnsMaxByte = 3
        Me.txt文字種02.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt文字種02.NnsMsg = "入力は 1-9999 です。"
        Me.txt文字種02.NnsNextFocus = True
        Me.txt文字種02.NnsOnlyChar = ""
        Me.txt文字種02.NnsSelAll = True
        Me.txt文字種02.Nnsﾏｲﾅｽ = False
        Me.txt文字種02.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種02.TabIndex = 116
        Me.txt文字種02.Tag = "116"
        '
        'txt文字種03
        '
        Me.txt文字種03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種03.HideSelection = False
        Me.txt文字種03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種03.Location = New System.Drawing.Point(131, 253)
        Me.txt文字種03.MaxLength = 3
        Me.txt文字種03.Name = "txt文字種03"
        Me.txt文字種03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt文字種03.NnsDecimal = 0
        Me.txt文字種03.NnsDefault = ""
        Me.txt文字種03.NnsErrValue = False
        Me.txt文字種03.NnsExitCheck = False
        Me.txt文字種03.NnsFormat = "000"
        Me.txt文字種03.NnsMaxByte = 3
        Me.txt文字種03.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt文字種03.NnsMsg = "入力は 1-9999 です。"
        Me.txt文字種03.NnsNextFocus = True
        Me.txt文字種03.NnsOnlyChar = ""
        Me.txt文字種03.NnsSelAll = True
        Me.txt文字種03.Nnsﾏｲﾅｽ = False
        Me.txt文字種03.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種03.TabIndex = 126
        Me.txt文字種03.Tag = "126"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 252)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 22)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "フィールド03"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 284)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 22)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "フィールド04"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt文字種04
        '
        Me.txt文字種04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種04.HideSelection = False
        Me.txt文字種04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種04.Location = New System.Drawing.Point(131, 285)
        Me.txt文字種04.MaxLength = 3
        Me.txt文字種04.Name = "txt文字種04"
        Me.txt文字種04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt文字種04.NnsDecimal = 0
        Me.txt文字種04.NnsDefault = ""
        Me.txt文字種04.NnsErrValue = False
        Me.txt文字種04.NnsExitCheck = False
        Me.txt文字種04.NnsFormat = "000"
        Me.txt文字種04.NnsMaxByte = 3
        Me.txt文字種04.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt文字種04.NnsMsg = "入力は 1-9999 です。"
        Me.txt文字種04.NnsNextFocus = True
        Me.txt文字種04.NnsOnlyChar = ""
        Me.txt文字種04.NnsSelAll = True
        Me.txt文字種04.Nnsﾏｲﾅｽ = False
        Me.txt文字種04.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種04.TabIndex = 137
        Me.txt文字種04.Tag = "137"
        '
        'txt文字種05
        '
        Me.txt文字種05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種05.HideSelection = False
        Me.txt文字種05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種05.Location = New System.Drawing.Point(131, 317)
        Me.txt文字種05.MaxLength = 3
        Me.txt文字種05.Name = "txt文字種05"
        Me.txt文字種05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt文字種05.NnsDecimal = 0
        Me.txt文字種05.NnsDefault = ""
        Me.txt文字種05.NnsErrValue = False
        Me.txt文字種05.NnsExitCheck = False
        Me.txt文字種05.NnsFormat = "000"
        Me.txt文字種05.NnsMaxByte = 3
        Me.txt文字種05.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt文字種05.NnsMsg = ""
        Me.txt文字種05.NnsNextFocus = True
        Me.txt文字種05.NnsOnlyChar = ""
        Me.txt文字種05.NnsSelAll = True
        Me.txt文字種05.Nnsﾏｲﾅｽ = False
        Me.txt文字種05.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種05.TabIndex = 148
        Me.txt文字種05.Tag = "148"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 316)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 22)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "フィールド05"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt文字種06
        '
        Me.txt文字種06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種06.HideSelection = False
        Me.txt文字種06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種06.Location = New System.Drawing.Point(131, 349)
        Me.txt文字種06.MaxLength = 3
        Me.txt文字種06.Name = "txt文字種06"
        Me.txt文字種06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt文字種06.NnsDecimal = 0
        Me.txt文字種06.NnsDefault = ""
        Me.txt文字種06.NnsErrValue = False
        Me.txt文字種06.NnsExitCheck = False
        Me.txt文字種06.NnsFormat = "000"
        Me.txt文字種06.NnsMaxByte = 3
        Me.txt文字種06.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt文字種06.NnsMsg = ""
        Me.txt文字種06.NnsNextFocus = True
        Me.txt文字種06.NnsOnlyChar = ""
        Me.txt文字種06.NnsSelAll = True
        Me.txt文字種06.Nnsﾏｲﾅｽ = False
        Me.txt文字種06.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種06.TabIndex = 159
        Me.txt文字種06.Tag = "159"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 348)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 22)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "フィールド06"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTagNo
        '
        Me.lblTagNo.BackColor = System.Drawing.Color.Transparent
        Me.lblTagNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTagNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTagNo.Location = New System.Drawing.Point(10, 104)
        Me.lblTagNo.Name = "lblTagNo"
        Me.lblTagNo.Size = New System.Drawing.Size(104, 22)
        Me.lblTagNo.TabIndex = 112
        Me.lblTagNo.Text = "タグ番号:NN"
        Me.lblTagNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(120, 104)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(195, 22)
        Me.lblTitle.TabIndex = 113
        Me.lblTitle.Text = "ラベルタイトル"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(131, 164)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 22)
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "文字種"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(195, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 22)
        Me.Label9.TabIndex = 115
        Me.Label9.Text = "縦位置"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt縦位置01
        '
        Me.txt縦位置01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置01.HideSelection = False
        Me.txt縦位置01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置01.Location = New System.Drawing.Point(195, 189)
        Me.txt縦位置01.MaxLength = 4
        Me.txt縦位置01.Name = "txt縦位置01"
        Me.txt縦位置01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt縦位置01.NnsDecimal = 0
        Me.txt縦位置01.NnsDefault = ""
        Me.txt縦位置01.NnsErrValue = False
        Me.txt縦位置01.NnsExitCheck = False
        Me.txt縦位置01.NnsFormat = "0000"
        Me.txt縦位置01.NnsMaxByte = 4
        Me.txt縦位置01.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt縦位置01.NnsMsg = ""
        Me.txt縦位置01.NnsNextFocus = True
        Me.txt縦位置01.NnsOnlyChar = ""
        Me.txt縦位置01.NnsSelAll = True
        Me.txt縦位置01.Nnsﾏｲﾅｽ = False
        Me.txt縦位置01.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置01.TabIndex = 107
        Me.txt縦位置01.Tag = "107"
        '
        'txt縦位置06
        '
        Me.txt縦位置06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置06.HideSelection = False
        Me.txt縦位置06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置06.Location = New System.Drawing.Point(195, 349)
        Me.txt縦位置06.MaxLength = 4
        Me.txt縦位置06.Name = "txt縦位置06"
        Me.txt縦位置06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt縦位置06.NnsDecimal = 0
        Me.txt縦位置06.NnsDefault = ""
        Me.txt縦位置06.NnsErrValue = False
        Me.txt縦位置06.NnsExitCheck = False
        Me.txt縦位置06.NnsFormat = "0000"
        Me.txt縦位置06.NnsMaxByte = 4
        Me.txt縦位置06.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt縦位置06.NnsMsg = ""
        Me.txt縦位置06.NnsNextFocus = True
        Me.txt縦位置06.NnsOnlyChar = ""
        Me.txt縦位置06.NnsSelAll = True
        Me.txt縦位置06.Nnsﾏｲﾅｽ = False
        Me.txt縦位置06.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置06.TabIndex = 160
        Me.txt縦位置06.Tag = "160"
        '
        'txt縦位置05
        '
        Me.txt縦位置05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置05.HideSelection = False
        Me.txt縦位置05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置05.Location = New System.Drawing.Point(195, 317)
        Me.txt縦位置05.MaxLength = 4
        Me.txt縦位置05.Name = "txt縦位置05"
        Me.txt縦位置05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt縦位置05.NnsDecimal = 0
        Me.txt縦位置05.NnsDefault = ""
        Me.txt縦位置05.NnsErrValue = False
        Me.txt縦位置05.NnsExitCheck = False
        Me.txt縦位置05.NnsFormat = "0000"
        Me.txt縦位置05.NnsMaxByte = 4
        Me.txt縦位置05.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt縦位置05.NnsMsg = ""
        Me.txt縦位置05.NnsNextFocus = True
        Me.txt縦位置05.NnsOnlyChar = ""
        Me.txt縦位置05.NnsSelAll = True
        Me.txt縦位置05.Nnsﾏｲﾅｽ = False
        Me.txt縦位置05.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置05.TabIndex = 150
        Me.txt縦位置05.Tag = "150"
        '
        'txt縦位置04
        '
        Me.txt縦位置04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置04.HideSelection = False
        Me.txt縦位置04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置04.Location = New System.Drawing.Point(195, 285)
        Me.txt縦位置04.MaxLength = 4
        Me.txt縦位置04.Name = "txt縦位置04"
        Me.txt縦位置04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt縦位置04.NnsDecimal = 0
        Me.txt縦位置04.NnsDefault = ""
        Me.txt縦位置04.NnsErrValue = False
        Me.txt縦位置04.NnsExitCheck = False
        Me.txt縦位置04.NnsFormat = "0000"
        Me.txt縦位置04.NnsMaxByte = 4
        Me.txt縦位置04.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt縦位置04.NnsMsg = ""
        Me.txt縦位置04.NnsNextFocus = True
        Me.txt縦位置04.NnsOnlyChar = ""
        Me.txt縦位置04.NnsSelAll = True
        Me.txt縦位置04.Nnsﾏｲﾅｽ = False
        Me.txt縦位置04.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置04.TabIndex = 138
        Me.txt縦位置04.Tag = "138"
        '
        'txt縦位置03
        '
        Me.txt縦位置03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置03.HideSelection = False
        Me.txt縦位置03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置03.Location = New System.Drawing.Point(195, 253)
        Me.txt縦位置03.MaxLength = 4
        Me.txt縦位置03.Name = "txt縦位置03"
        Me.txt縦位置03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt縦位置03.NnsDecimal = 0
        Me.txt縦位置03.NnsDefault = ""
        Me.txt縦位置03.NnsErrValue = False
        Me.txt縦位置03.NnsExitCheck = False
        Me.txt縦位置03.NnsFormat = "0000"
        Me.txt縦位置03.NnsMaxByte = 4
        Me.txt縦位置03.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt縦位置03.NnsMsg = "入力は 1-9999 です。"
        Me.txt縦位置03.NnsNextFocus = True
        Me.txt縦位置03.NnsOnlyChar = ""
        Me.txt縦位置03.NnsSelAll = True
        Me.txt縦位置03.Nnsﾏｲﾅｽ = False
        Me.txt縦位置03.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置03.TabIndex = 127
        Me.txt縦位置03.Tag = "127"
        '
        'txt縦位置02
        '
        Me.txt縦位置02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置02.HideSelection = False
        Me.txt縦位置02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置02.Location = New System.Drawing.Point(195, 221)
        Me.txt縦位置02.MaxLength = 4
        Me.txt縦位置02.Name = "txt縦位置02"
        Me.txt縦位置02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt縦位置02.NnsDecimal = 0
        Me.txt縦位置02.NnsDefault = ""
        Me.txt縦位置02.NnsErrValue = False
        Me.txt縦位置02.NnsExitCheck = False
        Me.txt縦位置02.NnsFormat = "0000"
        Me.txt縦位置02.NnsMaxByte = 4
        Me.txt縦位置02.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt縦位置02.NnsMsg = "入力は 1-9999 です。"
        Me.txt縦位置02.NnsNextFocus = True
        Me.txt縦位置02.NnsOnlyChar = ""
        Me.txt縦位置02.NnsSelAll = True
        Me.txt縦位置02.Nnsﾏｲﾅｽ = False
        Me.txt縦位置02.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置02.TabIndex = 117
        Me.txt縦位置02.Tag = "102"
        '
        'txt横位置06
        '
        Me.txt横位置06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置06.HideSelection = False
        Me.txt横位置06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置06.Location = New System.Drawing.Point(259, 349)
        Me.txt横位置06.MaxLength = 3
        Me.txt横位置06.Name = "txt横位置06"
        Me.txt横位置06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt横位置06.NnsDecimal = 0
        Me.txt横位置06.NnsDefault = ""
        Me.txt横位置06.NnsErrValue = False
        Me.txt横位置06.NnsExitCheck = False
        Me.txt横位置06.NnsFormat = "000"
        Me.txt横位置06.NnsMaxByte = 3
        Me.txt横位置06.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt横位置06.NnsMsg = ""
        Me.txt横位置06.NnsNextFocus = True
        Me.txt横位置06.NnsOnlyChar = ""
        Me.txt横位置06.NnsSelAll = True
        Me.txt横位置06.Nnsﾏｲﾅｽ = False
        Me.txt横位置06.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置06.TabIndex = 161
        Me.txt横位置06.Tag = "161"
        '
        'txt横位置05
        '
        Me.txt横位置05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置05.HideSelection = False
        Me.txt横位置05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置05.Location = New System.Drawing.Point(259, 317)
        Me.txt横位置05.MaxLength = 3
        Me.txt横位置05.Name = "txt横位置05"
        Me.txt横位置05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt横位置05.NnsDecimal = 0
        Me.txt横位置05.NnsDefault = ""
        Me.txt横位置05.NnsErrValue = False
        Me.txt横位置05.NnsExitCheck = False
        Me.txt横位置05.NnsFormat = "000"
        Me.txt横位置05.NnsMaxByte = 3
        Me.txt横位置05.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt横位置05.NnsMsg = ""
        Me.txt横位置05.NnsNextFocus = True
        Me.txt横位置05.NnsOnlyChar = ""
        Me.txt横位置05.NnsSelAll = True
        Me.txt横位置05.Nnsﾏｲﾅｽ = False
        Me.txt横位置05.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置05.TabIndex = 151
        Me.txt横位置05.Tag = "151"
        '
        'txt横位置04
        '
        Me.txt横位置04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置04.HideSelection = False
        Me.txt横位置04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置04.Location = New System.Drawing.Point(259, 285)
        Me.txt横位置04.MaxLength = 3
        Me.txt横位置04.Name = "txt横位置04"
        Me.txt横位置04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt横位置04.NnsDecimal = 0
        Me.txt横位置04.NnsDefault = ""
        Me.txt横位置04.NnsErrValue = False
        Me.txt横位置04.NnsExitCheck = False
        Me.txt横位置04.NnsFormat = "000"
        Me.txt横位置04.NnsMaxByte = 3
        Me.txt横位置04.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt横位置04.NnsMsg = "入力は 1-9999 です。"
        Me.txt横位置04.NnsNextFocus = True
        Me.txt横位置04.NnsOnlyChar = ""
        Me.txt横位置04.NnsSelAll = True
        Me.txt横位置04.Nnsﾏｲﾅｽ = False
        Me.txt横位置04.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置04.TabIndex = 139
        Me.txt横位置04.Tag = "139"
        '
        'txt横位置03
        '
        Me.txt横位置03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置03.HideSelection = False
        Me.txt横位置03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置03.Location = New System.Drawing.Point(259, 253)
        Me.txt横位置03.MaxLength = 3
        Me.txt横位置03.Name = "txt横位置03"
        Me.txt横位置03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt横位置03.NnsDecimal = 0
        Me.txt横位置03.NnsDefault = ""
        Me.txt横位置03.NnsErrValue = False
        Me.txt横位置03.NnsExitCheck = False
        Me.txt横位置03.NnsFormat = "000"
        Me.txt横位置03.NnsMaxByte = 3
        Me.txt横位置03.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt横位置03.NnsMsg = "入力は 1-9999 です。"
        Me.txt横位置03.NnsNextFocus = True
        Me.txt横位置03.NnsOnlyChar = ""
        Me.txt横位置03.NnsSelAll = True
        Me.txt横位置03.Nnsﾏｲﾅｽ = False
        Me.txt横位置03.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置03.TabIndex = 128
        Me.txt横位置03.Tag = "128"
        '
        'txt横位置02
        '
        Me.txt横位置02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置02.HideSelection = False
        Me.txt横位置02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置02.Location = New System.Drawing.Point(259, 221)
        Me.txt横位置02.MaxLength = 3
        Me.txt横位置02.Name = "txt横位置02"
        Me.txt横位置02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt横位置02.NnsDecimal = 0
        Me.txt横位置02.NnsDefault = ""
        Me.txt横位置02.NnsErrValue = False
        Me.txt横位置02.NnsExitCheck = False
        Me.txt横位置02.NnsFormat = "000"
        Me.txt横位置02.NnsMaxByte = 3
        Me.txt横位置02.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt横位置02.NnsMsg = "入力は 1-9999 です。"
        Me.txt横位置02.NnsNextFocus = True
        Me.txt横位置02.NnsOnlyChar = ""
        Me.txt横位置02.NnsSelAll = True
        Me.txt横位置02.Nnsﾏｲﾅｽ = False
        Me.txt横位置02.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置02.TabIndex = 118
        Me.txt横位置02.Tag = "118"
        '
        'txt横位置01
        '
        Me.txt横位置01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置01.HideSelection = False
        Me.txt横位置01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置01.Location = New System.Drawing.Point(259, 189)
        Me.txt横位置01.MaxLength = 3
        Me.txt横位置01.Name = "txt横位置01"
        Me.txt横位置01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt横位置01.NnsDecimal = 0
        Me.txt横位置01.NnsDefault = ""
        Me.txt横位置01.NnsErrValue = False
        Me.txt横位置01.NnsExitCheck = False
        Me.txt横位置01.NnsFormat = "000"
        Me.txt横位置01.NnsMaxByte = 3
        Me.txt横位置01.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txt横位置01.NnsMsg = ""
        Me.txt横位置01.NnsNextFocus = True
        Me.txt横位置01.NnsOnlyChar = ""
        Me.txt横位置01.NnsSelAll = True
        Me.txt横位置01.Nnsﾏｲﾅｽ = False
        Me.txt横位置01.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置01.TabIndex = 108
        Me.txt横位置01.Tag = "108"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(259, 164)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 22)
        Me.Label10.TabIndex = 122
        Me.Label10.Text = "横位置"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt回転06
        '
        Me.txt回転06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt回転06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt回転06.HideSelection = False
        Me.txt回転06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt回転06.Location = New System.Drawing.Point(323, 349)
        Me.txt回転06.MaxLength = 1
        Me.txt回転06.Name = "txt回転06"
        Me.txt回転06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUM
        Me.txt回転06.NnsDecimal = 0
        Me.txt回転06.NnsDefault = ""
        Me.txt回転06.NnsErrValue = False
        Me.txt回転06.NnsExitCheck = False
        Me.txt回転06.NnsFormat = "0"
        Me.txt回転06.NnsMaxByte = 1
        Me.txt回転06.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
