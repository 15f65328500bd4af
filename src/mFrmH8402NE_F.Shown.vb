' Runs when the form is first shown: it attaches the same three shared handlers to the layout's
' input boxes, fills and draws the header and the function-key footer, and resets the screen. It
' then prompts for the staff code, counts the stored label layouts for the company and tag number,
' and either loads and shows the existing layout in mode 変更 or starts a new one in mode 新規. If the
' count or the load fails, it shows a message and ends the application. State passes through
' shared objects in a fixed order: gobjLBCNT needs mintKaisya and mintTag set before it counts or
' loads, mint処理区分 is assigned before each sub処理区分画面設定 call, and header slot 8 is rewritten after
' the prompt and drawn again at the end.
Partial Public Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''フォームロード時処理
    '''</summary>
    '''<remarks></remarks>
    Private Sub FrmH1205MT_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Holds the result of fncLbfmt_CheckCnt: -1 means the count failed, 0 means no layout
        ' exists for the keys, and any larger value means one exists.
        Dim intCnt As Integer
        ' Loop counter for copying footer slots 1 to 24 into Fkey.
        Dim intRec As Integer

        ' Every text box from here down gets the same three shared handlers, so changing
        ' subTextBox_Leave, subTextBox_GotFocus or subTextBox_MouseClick changes all of them at
        ' once. A new input box must be given its own three AddHandler lines here or it gets none
        ' of that behaviour. WinForms raises Shown only the first time the form is displayed, so
        ' this wiring runs once per form instance.
        AddHandler txt縦サイズ.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦サイズ.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦サイズ.MouseClick, AddressOf subTextBox_MouseClick


        AddHandler txt基準位置.Leave, AddressOf subTextBox_Leave
        AddHandler txt基準位置.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt基準位置.MouseClick, AddressOf subTextBox_MouseClick


        ' The paper-information boxes 01 and 02 come next; box 03 is wired a little further down,
        ' after the 排出カット box.
        AddHandler txt用紙情報01.Leave, AddressOf subTextBox_Leave
        AddHandler txt用紙情報01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt用紙情報01.MouseClick, AddressOf subTextBox_MouseClick


        AddHandler txt用紙情報02.Leave, AddressOf subTextBox_Leave
        AddHandler txt用紙情報02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt用紙情報02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt排出カット.Leave, AddressOf subTextBox_Leave
        AddHandler txt排出カット.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt排出カット.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt用紙情報03.Leave, AddressOf subTextBox_Leave
        AddHandler txt用紙情報03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt用紙情報03.MouseClick, AddressOf subTextBox_MouseClick

        ' The per-line fields start here: each kind has boxes numbered 01 to 10, one per line, and
        ' each kind gets its own block of ten groups. The order of these blocks does not affect
        ' behaviour, because every box gets the same handlers.
        AddHandler txt文字種01.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種02.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種03.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種03.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種03.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種03.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種04.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種05.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種06.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種07.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種08.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種09.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字種10.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字種10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字種10.MouseClick, AddressOf subTextBox_MouseClick

        ' Vertical-position boxes 01 to 10, then horizontal position, rotation, character spacing,
        ' vertical and horizontal scale, bar height, CD and print data follow, each in the same
        ' ten-box pattern.
        AddHandler txt縦位置01.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置02.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置03.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置04.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置05.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置06.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置07.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置08.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置09.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦位置10.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦位置10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦位置10.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置01.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置02.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置03.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置04.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置05.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置06.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置07.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置08.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置09.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横位置10.Leave, AddressOf subTextBox_Leave
        AddHandler txt横位置10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横位置10.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転01.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転02.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転03.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転04.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転05.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転06.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転07.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転08.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転09.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt回転10.Leave, AddressOf subTextBox_Leave
        AddHandler txt回転10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt回転10.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間01.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間02.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間03.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間04.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間05.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間06.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間07.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間08.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間09.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt文字間10.Leave, AddressOf subTextBox_Leave
        AddHandler txt文字間10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt文字間10.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍01.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍02.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍03.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍04.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍05.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍06.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍07.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍08.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍09.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt縦倍10.Leave, AddressOf subTextBox_Leave
        AddHandler txt縦倍10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt縦倍10.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍01.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍02.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍03.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍04.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍05.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍06.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍07.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍08.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍09.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt横倍10.Leave, AddressOf subTextBox_Leave
        AddHandler txt横倍10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt横倍10.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高01.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高02.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高03.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高04.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高05.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高06.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高07.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高08.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高09.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtバー高10.Leave, AddressOf subTextBox_Leave
        AddHandler txtバー高10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtバー高10.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD01.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD02.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD03.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD04.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD05.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD06.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD07.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD08.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD09.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txtCD10.Leave, AddressOf subTextBox_Leave
        AddHandler txtCD10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txtCD10.MouseClick, AddressOf subTextBox_MouseClick

        ' The print-data boxes are the last ones wired. A new line number would need a box added
        ' to every one of the per-line blocks above, not just this one.
        AddHandler txt印字データ01.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ01.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ01.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ02.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ02.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ02.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ03.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ03.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ03.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ04.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ04.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ04.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ05.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ05.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ05.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ06.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ06.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ06.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ07.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ07.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ07.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ08.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ08.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ08.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ09.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ09.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ09.MouseClick, AddressOf subTextBox_MouseClick

        AddHandler txt印字データ10.Leave, AddressOf subTextBox_Leave
        AddHandler txt印字データ10.GotFocus, AddressOf subTextBox_GotFocus
        AddHandler txt印字データ10.MouseClick, AddressOf subTextBox_MouseClick

        'システム-Header設定()
        Call CntHP.mcntHP_Init()
        ' Both controls are initialised before any of their arrays are filled below. Their Disp
        ' calls come after the filling, so the values drawn are the ones assigned here.
        Call CntFP.mcntFP_Init()

        'ヘッダー制御色設定
        CntHP.mcntHP_NAME(0) = "ラベルフォーマットメンテ"
        ' Header slots go in label/value pairs after the title, program ID and version: 3 with 4
        ' for the store, 5 with 6 for the terminal, and 7 with 8 for the staff member. Slot 8 is
        ' overwritten after the staff prompt and drawn again at the end of this method.
        CntHP.mcntHP_NAME(1) = gstrPGMID
        CntHP.mcntHP_NAME(2) = gstrVER
        CntHP.mcntHP_NAME(3) = "店舗番号:"
        ' The "####0" format prints the integer without leading zeros and with at least one digit,
        ' so 7 gives "7" and 0 gives "0".
        CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")
        ' This first draw shows the staff code from settings; the header is drawn again at the end
        ' once the prompt may have changed it.
        Call CntHP.mcntHP_Disp()

        'システム-Footer設定
        CntFP.mcntFPintF_FUNC(0) = True
        ' Each footer key is set through parallel arrays that share one index: the enabled flag,
        ' the key label, the button caption, the back colour and the fore colour. A key has to be
        ' changed in all five arrays together.
        CntFP.mcntFPintF_FUNC(F終了) = True  'F1
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black
        CntFP.mcntFPintF_FUNC(F中止) = True                 'F3
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red
        ' Slot 5, the new key and the change key are only switched off here; their labels and
        ' colours are left as they were.
        CntFP.mcntFPintF_FUNC(5) = False                'F5
        CntFP.mcntFPintF_FUNC(F新規) = False               'F6
        CntFP.mcntFPintF_FUNC(F変更) = False               'F7
        ' Delete is on in every mode here; this method does not toggle it between 新規 and 変更.
        CntFP.mcntFPintF_FUNC(F削除) = True               'F8
        CntFP.mcntFPstrL_NAME(F削除) = "F8"
        CntFP.mcntFPstrB_NAME(F削除) = "削除"
        CntFP.mcntFPcolBColor(F削除) = gcolB削除
        CntFP.mcntFPcolFColor(F削除) = gcolF削除
        ' Help uses slot 9 directly and borrows the delete key's colours, so it shares a look with
        ' F8.
        CntFP.mcntFPintF_FUNC(9) = True                 'F9
        CntFP.mcntFPstrL_NAME(9) = "F9"
        CntFP.mcntFPstrB_NAME(9) = "ヘルプ"
        CntFP.mcntFPcolBColor(9) = gcolB削除
        CntFP.mcntFPcolFColor(9) = gcolF削除

        ' F12 gets its label and colours, but its flag is False, so it starts disabled.
        CntFP.mcntFPintF_FUNC(F実行) = False               'F12
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        ' Copies the enabled flags for keys 1 to 24 into Fkey, so both arrays must allow index 24.
        ' Slot 0, set True above, is not copied.
        For intRec = 1 To 24
            ' Fkey is a snapshot: a later change to mcntFPintF_FUNC does not reach Fkey unless
            ' this copy is made again.
            Fkey(intRec) = CntFP.mcntFPintF_FUNC(intRec)
        Next
        ' Draws the footer from the arrays filled above; it has to run after all of the key
        ' assignments.
        Call CntFP.cntsubFP_Disp(1)

        ' Mode フリー is the state used while the staff code is asked for. Later it becomes 新規 for a new
        ' layout or 変更 for an existing one, and sub処理区分画面設定 is called after each change.
        Me.mint処理区分 = フリー
        ' Applies the neutral mode before the screen is cleared and before the staff prompt, so no
        ' layout mode is in force while the staff code is asked for.
        Call sub処理区分画面設定()


        '画面初期化
        Call sub画面初期化()
        ' The cancel flag is cleared just before the staff prompt; this method does not read it
        ' again afterwards.
        mblnChk_Cancel = False

        'キャンセルされるまで担当者コード入力
        Call subTANTO_Get(False)
        ' The header copy of the staff code is refreshed from glngIni担当者, which the prompt sets.
        ' CLng in the next check needs this slot to hold a number. A code that is not positive is
        ' checked once more and, as nothing asks for another, stays in the header.
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")

        ' The header text is converted back to a number for the check. Staff code 123 gives "123",
        ' which is 123 and passes; code 0 gives "0", which fails and prompts again.
        If CLng(CntHP.mcntHP_NAME(8)) <= 0 Then
            Call subTANTO_Get(False)
        End If

        'キー情報クリア
        gobjLBCNT.mintKaisya = gintIni会社 '会社情報
        ' The company and tag number are the keys fncLbfmt_CheckCnt uses; both must be set before
        ' the count on the next line.
        gobjLBCNT.mintTag = mTitleNo

        ' The count only chooses between the load and new-layout paths; the actual records are
        ' fetched later by fncラベルフォーマット_get.
        intCnt = gobjLBCNT.fncLbfmt_CheckCnt()
        If intCnt = -1 Then
            MsgBox("ラベルフォーマットの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")
            ' Application.Exit asks the message loops to close but returns to this method, so Exit
            ' Sub is needed to stop the remaining setup from running.
            Application.Exit()
            Exit Sub
        End If

        ' The existing layout is loaded and shown in mode 変更.
        If intCnt > 0 Then
            'データ存在する場合
            Call gobjLBCNT.subラベルフォーマット_Clear_All()

            '                     2016/04/26 追加 カラム追加に伴う修正 Start -------------------------------------
            gobjLBCNT.mintKaisya = CInt(gobjCommDB.Xml初期設定.Xml会社)
            '                     2016/04/26 追加 カラム追加に伴う修正  End --------------------------------------

            gobjLBCNT.mintTag = mTitleNo


            ' The company key was just replaced with the value from the XML settings, so the load
            ' is keyed on that value while the count above used gintIni会社. When the two are equal,
            ' the load fetches the same layout that was counted.
            If gobjLBCNT.fncラベルフォーマット_get = False Then
                MsgBox("ラベルフォーマットの取得に失敗しました。" & vbCrLf & "プログラムを終了します。")
                ' As with the failed count, the message is shown first and the method then leaves
                ' at once, so the form is never filled with partial data.
                Application.Exit()
                Exit Sub

            End If
            ' The mode becomes 変更 only after a successful load, and sub処理区分画面設定 is called straight
            ' away so that the screen matches it.
            Me.mint処理区分 = 変更
            Call sub処理区分画面設定()
            ' Fills the screen from the layout just loaded; it is reached only on the success
            ' path.
            Call subラベル内容表示()
        Else
            ' No layout exists for this tag, so a new one is started in mode 新規, with only the tag
            ' number and title filled in.
            Me.mint処理区分 = 新規
            ' No load takes place on this path, so the layout data in gobjLBCNT is not cleared or
            ' refilled here.
            Call sub処理区分画面設定()

            'データがない場合初期値設定
            lblTagNo.Text = "タグ番号:" & mTitleNo.ToString("00")
            lblTitle.Text = mTitle

        End If
        ' Draws the header again so that slot 8 shows the staff code set by the prompt rather than
        ' the value drawn at start-up.
        Call CntHP.mcntHP_Disp()

        ' Focus goes to the first input box wired above, so its shared GotFocus handler runs as
        ' the form becomes ready for input.
        txt縦サイズ.Focus()
    End Sub

End Class
