Partial Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text boxes are Private, so only this form reads or writes them. Labels and panels are
    ''' Friend, so other code in the same assembly can reach them. The two-digit suffix is the
    ''' printed line, and fields sharing a suffix describe the same line.
    ''' </summary>
    Private WithEvents txt文字種01 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Each box is found by the tests through form.Controls with this field's name and then cast to
    ''' TextBox. A box's Name must therefore match its field name, and NnsTextBox must remain a
    ''' TextBox, for those lookups to work.
    ''' </summary>
    Private WithEvents txt文字種02 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種03 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種04 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種05 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種06 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Declaration order here does not set screen or tab order. Those come from the properties set
    ''' when the controls are built.
    ''' </summary>
    Private WithEvents txt縦位置01 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' The txt縦位置 boxes accept digits only. Typing 1a-2３4 into txt縦位置01 leaves 124, because the
    ''' letter, the minus sign and the full-width digit are all dropped, and Enter then moves focus
    ''' to txt横位置01, the next box on the same line.
    ''' </summary>
    Private WithEvents txt縦位置06 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置05 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置04 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置03 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置02 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class attach to these boxes, and
    ''' assigning a different box to one of these fields moves those handlers from the old box to
    ''' the new one.
    ''' </summary>
    Private WithEvents txt横位置06 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置05 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置04 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置03 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置02 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置01 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転06 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転05 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転04 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転03 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転02 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転01 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間06 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間05 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間04 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間03 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間02 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間01 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍06 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍05 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍04 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍03 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍02 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍01 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' The paper, reference position, size and cut fields hold one value for the whole layout, not
    ''' one per printed line.
    ''' </summary>
    Private WithEvents txt排出カット As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' txt排出カット, txt用紙情報01 to 03, txt基準位置 and txt縦サイズ are the six single-value boxes here, and
    ''' every other box in this class carries a line suffix from 01 to 10.
    ''' </summary>
    Private WithEvents txt用紙情報02 As NnsTextBox.NnsTextBox
    Private WithEvents txt用紙情報01 As NnsTextBox.NnsTextBox
    Private WithEvents txt基準位置 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Range checks report through NnsTextBox.NnsErrValueSh, a flag on the type rather than on a
    ''' box. After x is entered in txt縦サイズ and focus moves to txt基準位置, the flag is set, F12 stores
    ''' nothing and focus is not left on txt基準位置; after 99 the flag is clear and F12 stores the
    ''' layout. One bad box therefore blocks the whole save, and Reset clears the flag between
    ''' tests.
    ''' </summary>
    Private WithEvents txt縦サイズ As NnsTextBox.NnsTextBox
    Private WithEvents txt用紙情報03 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍06 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍05 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍04 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍03 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍02 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍01 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高06 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高05 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高04 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高03 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高02 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高01 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ01 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ06 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ05 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ04 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ03 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ02 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Print data has fields up to suffix 10, so code that loops over lines by suffix cannot assume
    ''' every column stops at 06.
    ''' </summary>
    Private WithEvents txt印字データ10 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Every one of the ten per-line columns, not only print data, has boxes 07 to 10, so each
    ''' printed line from 01 to 10 has a full set of ten boxes.
    ''' </summary>
    Private WithEvents txt印字データ09 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ08 As NnsTextBox.NnsTextBox
    Private WithEvents txt印字データ07 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高10 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高09 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高08 As NnsTextBox.NnsTextBox
    Private WithEvents txtバー高07 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍10 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍09 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍08 As NnsTextBox.NnsTextBox
    Private WithEvents txt横倍07 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍10 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍09 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍08 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦倍07 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間10 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間09 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間08 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字間07 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転10 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転09 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転08 As NnsTextBox.NnsTextBox
    Private WithEvents txt回転07 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置10 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置09 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置08 As NnsTextBox.NnsTextBox
    Private WithEvents txt横位置07 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置10 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置09 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置07 As NnsTextBox.NnsTextBox
    Private WithEvents txt縦位置08 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種10 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種09 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種08 As NnsTextBox.NnsTextBox
    Private WithEvents txt文字種07 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' A successful F12 save writes ten LBFMT rows, one per suffix. StoreLayout seeds rows of the
    ''' same shape: ten lines per tag, each carrying ten per-line values after the six paper values.
    ''' </summary>
    Private WithEvents txtCD07 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD08 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD09 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD10 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD06 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD05 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD04 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD03 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD02 As NnsTextBox.NnsTextBox
    Private WithEvents txtCD01 As NnsTextBox.NnsTextBox

End Class
