' Sets up the key-top settings dialog when it loads. It gathers the designer's buttons, radio
' buttons and labels into arrays, restores the previous choices from Dialog2.TenKeyTops, and
' builds two one-row grids of ten values each. The label arrays run parallel to the radio arrays,
' so one index stored in the settings picks both a choice and the label whose colours the first
' grid takes. TenKeyTops is read in two passes, one before and one after the grids are bound. An
' empty TenKeyTops leaves the colours of the first plain label and the font of the list's selected
' item.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports RosettaCalc.KEI
Imports Microsoft.Win32

Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the form loads, and the order of its steps matters. The control arrays are filled
    ''' before anything indexes them, the list is filled before the stored item is searched for, and
    ''' the grids are bound before the second pass sets the input mode, the three extension groups
    ''' and the other buttons' font.
    ''' </summary>
    Private Sub DialogKeyTop_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '2011.10.28(金) ボタンのちらつき防止
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        ' DoubleBuffer paints into an off-screen buffer. It works together with UserPaint and
        ' AllPaintingInWmPaint, set next, which let the form paint itself and fold the background
        ' erase into the WM_PAINT pass. ResizeRedraw above repaints the whole form on every resize
        ' rather than only the newly exposed strip.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Holds 17 calculator keys: the four operators, the decimal point, the sign key, equals
        ' and the ten digits. The array is filled first, so ColorButtonsSet, called next, finds it
        ' ready if it uses it.
        colorBtns = New Button() {ExButtonL_plus, ExButtonL_minus, ExButtonL_kakeru, ExButtonL_waru, _
                                                  ExButtonL_period, ExButtonSS_plusminus, ExButtonL_equal, _
                                                  ExButtonL_0zero, ExButtonL_1one, ExButtonL_2two, ExButtonL_3three, _
                                                  ExButtonL_4four, ExButtonL_5five, ExButtonL_6six, ExButtonL_7seven, _
                                                  ExButtonL_8eight, ExButtonL_9nine}
        ' Called only after colorBtns is assigned, so any use it makes of the array sees all 17
        ' buttons.
        Call ColorButtonsSet()

        '○ToolTip描画時のイベント
        AddHandler ToolTip1.Popup, AddressOf ToolTip1_Popup
        ' ToolTip1 raises Draw only while its OwnerDraw property is True. Popup comes before each
        ' display, where the tip's size can still be changed.
        AddHandler ToolTip1.Draw, AddressOf ToolTip1_Draw

        ' Gives the key table the same background colour as the matching panel on Dialog2, reached
        ' through its default form instance.
        TableLayoutPanel_dentakuKeys.BackColor = Dialog2.TableLayoutPanelImitateBase.BackColor

        '10キーの配列の初期化
        Me.EXbL = New ExButtonL() {ExButtonL_0zero, _
                                   ExButtonL_1one, _
                                   ExButtonL_2two, _
                                   ExButtonL_3three, _
                                   ExButtonL_4four, _
                                   ExButtonL_5five, _
                                   ExButtonL_6six, _
                                   ExButtonL_7seven, _
                                   ExButtonL_8eight, _
                                   ExButtonL_9nine, _
                                   ExButtonL_period}

        'その他の機能ボタンの配列の初期化
        Me.EXxL = New Button() {ExButtonL_AC, _
                                ExButtonL_C, _
                                ExButtonL_BS, _
                                ExButtonSS_plusminus, _
                                ExButtonL_plus, _
                                ExButtonL_minus, _
                                ExButtonL_kakeru, _
                                ExButtonL_waru, _
                                ExButtonL_equal, _
                                ExButtonSS_MRC, _
                                ExButtonS_Mplus, _
                                ExButtonS_Mminus}

        '通常文字が選択されているラジオボタンを配列に組み込む
        Me.RBAL = New RadioButton() {RBxL00, _
                                        RBxL01, _
                                        RBxL02, _
                                        RBxL03, _
                                        RBxL04, _
                                        RBxL05, _
                                        RBxL06, _
                                        RBxL07, _
                                        RBxL08, _
                                        RBxL09, _
                                        RBxL10, _
                                        RBxL11, _
                                        RBxL12, _
                                        RBxL13, _
                                        RBxL14, _
                                        RBxL15, _
                                        RBxL16, _
                                        RBxL17, _
                                        RBxL18, _
                                        RBxL19, _
                                        RBxL20, _
                                        RBxL21, _
                                        RBxL22, _
                                        RBxL23, _
                                        RBxL24, _
                                        RBxL25, _
                                        RBxL26, _
                                        RBxL27, _
                                        RBxL28, _
                                        RBxL29, _
                                        RBxL30, _
                                        RBxL31, _
                                        RBxL32, _
                                        RBxL33, _
                                        RBxL34, _
                                        RBxL35, _
                                        RBxL36, _
                                        RBxL37, _
                                        RBxL38, _
                                        RBxL39, _
                                        RBxL40, _
                                        RBxL41, _
                                        RBxL42, _
                                        RBxL43, _
                                        RBxL44, _
                                        RBxL45, _
                                        RBxL46, _
                                        RBxL47, _
                                        RBxL48, _
                                        RBxL49, _
                                        RBxL50, _
                                        RBxL51, _
                                        RBxL52, _
                                        RBxL53, _
                                        RBxL54, _
                                        RBxL55, _
                                        RBxL56, _
                                        RBxL57, _
                                        RBxL58, _
                                        RBxL59, _
                                        RBxL60, _
                                        RBxL61, _
                                        RBxL62, _
                                        RBxL63, _
                                        RBxL64, _
                                        RBxL65, _
                                        RBxx01, _
                                        RBxx20, _
                                        RBxx02, _
                                        RBxx21, _
                                        RBxx03, _
                                        RBxx22, _
                                        RBxx23, _
                                        RBxx04, _
                                        RBxx24, _
                                        RBxx05, _
                                        RBxx25, _
                                        RBxx26, _
                                        RBxx06, _
                                        RBxx07, _
                                        RBxx27, _
                                        RBxx08, _
                                        RBxx28, _
                                        RBxx09, _
                                        RBxx10, _
                                        RBxx11, _
                                        RBxx29, _
                                        RBxx12, _
                                        RBxx13, _
                                        RBxx30, _
                                        RBxx31, _
                                        RBxx32, _
                                        RBxx33, _
                                        RBxx34, _
                                        RBxx14, _
                                        RBxx15, _
                                        RBxx16, _
                                        RBxx35, _
                                        RBxx17, _
                                        RBxx18, _
                                        RBxx36, _
                                        RBxx19, _
                                        RBxx37, _
                                        RBxx38, _
                                        RBxx39, _
                                        RBxx40, _
                                        RBxx41, _
                                        RBxx42, _
                                        RBxx43, _
                                        RBxx44, _
                                        RBxx45, _
                                        RBxx46, _
                                        RBxx47, _
                                        RBxx48, _
                                        RBxx49, _
                                        RBxx50, _
                                        RBxx51, _
                                        RBxx52, _
                                        RBxx53, _
                                        RBxx54, _
                                        RBxx55, _
                                        RBxx56, _
                                        RBxx57, _
                                        RBxx58, _
                                        RBxx59, _
                                        RBxx60, _
                                        RBxx61, _
                                        RBxx62, _
                                        RBxx63, _
                                        RBxx64, _
                                        RBxx65, _
                                        RBxx66, _
                                        RBxx67, _
                                        RBxx68, _
                                        RBxx69, _
                                        RBxx70, _
                                        RBxx71, _
                                        RBxx72, _
                                        RBxx73, _
                                        RBxx74, _
                                        RBxx75, _
                                        RBxx76, _
                                        RBxx77, _
                                        RBxx78, _
                                        RBxx79, _
                                        RBxx80, _
                                        RBxx81, _
                                        RBxx82, _
                                        RBxx83, _
                                        RBxx84, _
                                        RBxx85, _
                                        RBxx86, _
                                        RBxx87, _
                                        RBxx88, _
                                        RBxx89, _
                                        RBxx90, _
                                        RBxx91, _
                                        RBxy00, _
                                        RBxy01, _
                                        RBxy02, _
                                        RBxy03, _
                                        RBxy04, _
                                        RBxy05, _
                                        RBxy06, _
                                        RBxy07, _
                                        RBxy08}

        ' Holds the same 66 plain-character buttons that open RBAL, in the same order. An index
        ' below 66 therefore means the same button in RBxL, in RBAL and, through LBxL, the same
        ' label.
        Me.RBxL = New RadioButton() {RBxL00, _
                                        RBxL01, _
                                        RBxL02, _
                                        RBxL03, _
                                        RBxL04, _
                                        RBxL05, _
                                        RBxL06, _
                                        RBxL07, _
                                        RBxL08, _
                                        RBxL09, _
                                        RBxL10, _
                                        RBxL11, _
                                        RBxL12, _
                                        RBxL13, _
                                        RBxL14, _
                                        RBxL15, _
                                        RBxL16, _
                                        RBxL17, _
                                        RBxL18, _
                                        RBxL19, _
                                        RBxL20, _
                                        RBxL21, _
                                        RBxL22, _
                                        RBxL23, _
                                        RBxL24, _
                                        RBxL25, _
                                        RBxL26, _
                                        RBxL27, _
                                        RBxL28, _
                                        RBxL29, _
                                        RBxL30, _
                                        RBxL31, _
                                        RBxL32, _
                                        RBxL33, _
                                        RBxL34, _
                                        RBxL35, _
                                        RBxL36, _
                                        RBxL37, _
                                        RBxL38, _
                                        RBxL39, _
                                        RBxL40, _
                                        RBxL41, _
                                        RBxL42, _
                                        RBxL43, _
                                        RBxL44, _
                                        RBxL45, _
                                        RBxL46, _
                                        RBxL47, _
                                        RBxL48, _
                                        RBxL49, _
                                        RBxL50, _
                                        RBxL51, _
                                        RBxL52, _
                                        RBxL53, _
                                        RBxL54, _
                                        RBxL55, _
                                        RBxL56, _
                                        RBxL57, _
                                        RBxL58, _
                                        RBxL59, _
                                        RBxL60, _
                                        RBxL61, _
                                        RBxL62, _
                                        RBxL63, _
                                        RBxL64, _
                                        RBxL65}

        ' Holds 66 labels paired by index with RBxL. For example, LBxL(50) is LBxL500, the label
        ' for RBxL50. The settings code below takes the grid colours from the label at the stored
        ' index.
        Me.LBxL = New Label() {LBxL000, _
                                LBxL010, _
                                LBxL020, _
                                LBxL030, _
                                LBxL040, _
                                LBxL050, _
                                LBxL060, _
                                LBxL070, _
                                LBxL080, _
                                LBxL090, _
                                LBxL100, _
                                LBxL110, _
                                LBxL120, _
                                LBxL130, _
                                LBxL140, _
                                LBxL150, _
                                LBxL160, _
                                LBxL170, _
                                LBxL180, _
                                LBxL190, _
                                LBxL200, _
                                LBxL210, _
                                LBxL220, _
                                LBxL230, _
                                LBxL240, _
                                LBxL250, _
                                LBxL260, _
                                LBxL270, _
                                LBxL280, _
                                LBxL290, _
                                LBxL300, _
                                LBxL310, _
                                LBxL320, _
                                LBxL330, _
                                LBxL340, _
                                LBxL350, _
                                LBxL360, _
                                LBxL370, _
                                LBxL380, _
                                LBxL390, _
                                LBxL400, _
                                LBxL410, _
                                LBxL420, _
                                LBxL430, _
                                LBxL440, _
                                LBxL450, _
                                LBxL460, _
                                LBxL470, _
                                LBxL480, _
                                LBxL490, _
                                LBxL500, _
                                LBxL510, _
                                LBxL520, _
                                LBxL530, _
                                LBxL540, _
                                LBxL550, _
                                LBxL560, _
                                LBxL570, _
                                LBxL580, _
                                LBxL590, _
                                LBxL600, _
                                LBxL610, _
                                LBxL620, _
                                LBxL630, _
                                LBxL640, _
                                LBxL650}

        'デフォルト表示用のラジオボタン
        Me.RBdp = New RadioButton() {Rbtn1, Rbtn2, Rbtn3, Rbtn4, Rbtn5, _
                                     Rbtn6, Rbtn7, Rbtn8}

        'お気に入りからのキー入力か、リストからキー入力かを決定
        Me.RBsc = New RadioButton() {RadioButtonSelect, RadioButtonInput}

        '特殊文字が選択されているラジオボタンを配列に組み込む
        Me.RBxx = New RadioButton() {RBxx01, _
                                        RBxx20, _
                                        RBxx02, _
                                        RBxx21, _
                                        RBxx03, _
                                        RBxx22, _
                                        RBxx23, _
                                        RBxx04, _
                                        RBxx24, _
                                        RBxx05, _
                                        RBxx25, _
                                        RBxx26, _
                                        RBxx06, _
                                        RBxx07, _
                                        RBxx27, _
                                        RBxx08, _
                                        RBxx28, _
                                        RBxx09, _
                                        RBxx10, _
                                        RBxx11, _
                                        RBxx29, _
                                        RBxx12, _
                                        RBxx13, _
                                        RBxx30, _
                                        RBxx31, _
                                        RBxx32, _
                                        RBxx33, _
                                        RBxx34, _
                                        RBxx14, _
                                        RBxx15, _
                                        RBxx16, _
                                        RBxx35, _
                                        RBxx17, _
                                        RBxx18, _
                                        RBxx36, _
                                        RBxx19, _
                                        RBxx37, _
                                        RBxx38, _
                                        RBxx39, _
                                        RBxx40, _
                                        RBxx41, _
                                        RBxx42, _
                                        RBxx43, _
                                        RBxx44, _
                                        RBxx45, _
                                        RBxx46, _
                                        RBxx47, _
                                        RBxx48, _
                                        RBxx49, _
                                        RBxx50, _
                                        RBxx51, _
                                        RBxx52, _
                                        RBxx53, _
                                        RBxx54, _
                                        RBxx55, _
                                        RBxx56, _
                                        RBxx57, _
                                        RBxx58, _
                                        RBxx59, _
                                        RBxx60, _
                                        RBxx61, _
                                        RBxx62, _
                                        RBxx63, _
                                        RBxx64, _
                                        RBxx65, _
                                        RBxx66, _
                                        RBxx67, _
                                        RBxx68, _
                                        RBxx69, _
                                        RBxx70, _
                                        RBxx71, _
                                        RBxx72, _
                                        RBxx73, _
                                        RBxx74, _
                                        RBxx75, _
                                        RBxx76, _
                                        RBxx77, _
                                        RBxx78, _
                                        RBxx79, _
                                        RBxx80, _
                                        RBxx81, _
                                        RBxx82, _
                                        RBxx83, _
                                        RBxx84, _
                                        RBxx85, _
                                        RBxx86, _
                                        RBxx87, _
                                        RBxx88, _
                                        RBxx89, _
                                        RBxx90, _
                                        RBxx91, _
                                        RBxy00, _
                                        RBxy01, _
                                        RBxy02, _
                                        RBxy03, _
                                        RBxy04, _
                                        RBxy05, _
                                        RBxy06, _
                                        RBxy07, _
                                        RBxy08}

        ' Holds 100 labels in the same unsorted order as RBxx: LBxx010 beside RBxx01, then LBxx200
        ' beside RBxx20, and so on. The order must match RBxx and the tail of RBAL exactly, or a
        ' stored index would colour the grid from the wrong label.
        Me.LBxx = New Label() {LBxx010, _
                                LBxx200, _
                                LBxx020, _
                                LBxx210, _
                                LBxx030, _
                                LBxx220, _
                                LBxx230, _
                                LBxx040, _
                                LBxx240, _
                                LBxx050, _
                                LBxx250, _
                                LBxx260, _
                                LBxx060, _
                                LBxx070, _
                                LBxx270, _
                                LBxx080, _
                                LBxx280, _
                                LBxx090, _
                                LBxx100, _
                                LBxx110, _
                                LBxx290, _
                                LBxx120, _
                                LBxx130, _
                                LBxx300, _
                                LBxx310, _
                                LBxx320, _
                                LBxx330, _
                                LBxx340, _
                                LBxx140, _
                                LBxx150, _
                                LBxx160, _
                                LBxx350, _
                                LBxx170, _
                                LBxx180, _
                                LBxx360, _
                                LBxx190, _
                                LBxx370, _
                                LBxx380, _
                                LBxx390, _
                                LBxx400, _
                                LBxx410, _
                                LBxx420, _
                                LBxx430, _
                                LBxx440, _
                                LBxx450, _
                                LBxx460, _
                                LBxx470, _
                                LBxx480, _
                                LBxx490, _
                                LBxx500, _
                                LBxx510, _
                                LBxx520, _
                                LBxx530, _
                                LBxx540, _
                                LBxx550, _
                                LBxx560, _
                                LBxx570, _
                                LBxx580, _
                                LBxx590, _
                                LBxx600, _
                                LBxx610, _
                                LBxx620, _
                                LBxx630, _
                                LBxx640, _
                                LBxx650, _
                                LBxx660, _
                                LBxx670, _
                                LBxx680, _
                                LBxx690, _
                                LBxx700, _
                                LBxx710, _
                                LBxx720, _
                                LBxx730, _
                                LBxx740, _
                                LBxx750, _
                                LBxx760, _
                                LBxx770, _
                                LBxx780, _
                                LBxx790, _
                                LBxx800, _
                                LBxx810, _
                                LBxx820, _
                                LBxx830, _
                                LBxx840, _
                                LBxx850, _
                                LBxx860, _
                                LBxx870, _
                                LBxx880, _
                                LBxx890, _
                                LBxx900, _
                                LBxx910, _
                                LBxy000, _
                                LBxy010, _
                                LBxy020, _
                                LBxy030, _
                                LBxy040, _
                                LBxy050, _
                                LBxy060, _
                                LBxy070, _
                                LBxy080}

        'ユーザー拡張(通常/裏面)の初期化
        Me.RBbs = New RadioButton() {RBExBS0, RBExBS1, RBExBS2}
        ' RBcl and RBac, like RBbs above, hold three choices each. The second settings pass checks
        ' the one whose Text equals field 9 or field 10, and the group whose Text equals field 8
        ' for RBbs.
        Me.RBcl = New RadioButton() {RBExCL0, RBExCL1, RBExCL2}
        Me.RBac = New RadioButton() {RBExCA0, RBExCA1, RBExCA2}

        '特定外字の初期化
        Me.TokuteiGaijiRBS = New RadioButton() {RBxL50, _
                                                RBxL57, _
                                                RBxL58, _
                                                RBxL59, _
                                                RBxL60, _
                                                RBxL61, _
                                                RBxL62, _
                                                RBxL63, _
                                                RBxL64, _
                                                RBxL65}
        ' These indexed assignments need TokuteiGaijiLBS to be an outer array that already has at
        ' least ten slots. Row k holds the ten labels for TokuteiGaijiRBS(k). For example, row 0
        ' holds LBxL500 to LBxL509 for RBxL50. The first label of each row is also the one LBxL
        ' holds at that button's index.
        TokuteiGaijiLBS(0) = New Label() {LBxL500, LBxL501, LBxL502, LBxL503, LBxL504, LBxL505, LBxL506, LBxL507, LBxL508, LBxL509}
        TokuteiGaijiLBS(1) = New Label() {LBxL570, LBxL571, LBxL572, LBxL573, LBxL574, LBxL575, LBxL576, LBxL577, LBxL578, LBxL579}
        TokuteiGaijiLBS(2) = New Label() {LBxL580, LBxL581, LBxL582, LBxL583, LBxL584, LBxL585, LBxL586, LBxL587, LBxL588, LBxL589}
        TokuteiGaijiLBS(3) = New Label() {LBxL590, LBxL591, LBxL592, LBxL593, LBxL594, LBxL595, LBxL596, LBxL597, LBxL598, LBxL599}
        TokuteiGaijiLBS(4) = New Label() {LBxL600, LBxL601, LBxL602, LBxL603, LBxL604, LBxL605, LBxL606, LBxL607, LBxL608, LBxL609}
        TokuteiGaijiLBS(5) = New Label() {LBxL610, LBxL611, LBxL612, LBxL613, LBxL614, LBxL615, LBxL616, LBxL617, LBxL618, LBxL619}
        TokuteiGaijiLBS(6) = New Label() {LBxL620, LBxL621, LBxL622, LBxL623, LBxL624, LBxL625, LBxL626, LBxL627, LBxL628, LBxL629}
        TokuteiGaijiLBS(7) = New Label() {LBxL630, LBxL631, LBxL632, LBxL633, LBxL634, LBxL635, LBxL636, LBxL637, LBxL638, LBxL639}
        TokuteiGaijiLBS(8) = New Label() {LBxL640, LBxL641, LBxL642, LBxL643, LBxL644, LBxL645, LBxL646, LBxL647, LBxL648, LBxL649}
        TokuteiGaijiLBS(9) = New Label() {LBxL650, LBxL651, LBxL652, LBxL653, LBxL654, LBxL655, LBxL656, LBxL657, LBxL658, LBxL659}

        'マイ外字の初期化
        Me.MyGaijiRBS = New RadioButton() {RBxx39, _
                                           RBxx42, _
                                           RBxx43, _
                                           RBxx44, _
                                           RBxx45, _
                                           RBxx46, _
                                           RBxx48, _
                                           RBxx49, _
                                           RBxx50, _
                                           RBxx51, _
                                           RBxx55, _
                                           RBxx56, _
                                           RBxx57, _
                                           RBxx62, _
                                           RBxx63, _
                                           RBxx64, _
                                           RBxx65, _
                                           RBxx68, _
                                           RBxx70, _
                                           RBxx72, _
                                           RBxx78, _
                                           RBxx81, _
                                           RBxx82, _
                                           RBxx83, _
                                           RBxx84, _
                                           RBxx87, _
                                           RBxx88, _
                                           RBxx89, _
                                           RBxx90, _
                                           RBxx91}

        ' Thirty rows follow, one for each entry of MyGaijiRBS, filled into a MyGaijiLBS that must
        ' already have 30 slots. Each row's label numbers start with its button's number. For
        ' example, MyGaijiRBS(6) is RBxx48 and row 6 is LBxx480 to LBxx489.
        MyGaijiLBS(0) = New Label() {LBxx390, LBxx391, LBxx392, LBxx393, LBxx394, LBxx395, LBxx396, LBxx397, LBxx398, LBxx399}
        MyGaijiLBS(1) = New Label() {LBxx420, LBxx421, LBxx422, LBxx423, LBxx424, LBxx425, LBxx426, LBxx427, LBxx428, LBxx429}
        MyGaijiLBS(2) = New Label() {LBxx430, LBxx431, LBxx432, LBxx433, LBxx434, LBxx435, LBxx436, LBxx437, LBxx438, LBxx439}
        MyGaijiLBS(3) = New Label() {LBxx440, LBxx441, LBxx442, LBxx443, LBxx444, LBxx445, LBxx446, LBxx447, LBxx448, LBxx449}
        MyGaijiLBS(4) = New Label() {LBxx450, LBxx451, LBxx452, LBxx453, LBxx454, LBxx455, LBxx456, LBxx457, LBxx458, LBxx459}
        MyGaijiLBS(5) = New Label() {LBxx460, LBxx461, LBxx462, LBxx463, LBxx464, LBxx465, LBxx466, LBxx467, LBxx468, LBxx469}
        MyGaijiLBS(6) = New Label() {LBxx480, LBxx481, LBxx482, LBxx483, LBxx484, LBxx485, LBxx486, LBxx487, LBxx488, LBxx489}
        MyGaijiLBS(7) = New Label() {LBxx490, LBxx491, LBxx492, LBxx493, LBxx494, LBxx495, LBxx496, LBxx497, LBxx498, LBxx499}
        MyGaijiLBS(8) = New Label() {LBxx500, LBxx501, LBxx502, LBxx503, LBxx504, LBxx505, LBxx506, LBxx507, LBxx508, LBxx509}
        MyGaijiLBS(9) = New Label() {LBxx510, LBxx511, LBxx512, LBxx513, LBxx514, LBxx515, LBxx516, LBxx517, LBxx518, LBxx519}
        MyGaijiLBS(10) = New Label() {LBxx550, LBxx551, LBxx552, LBxx553, LBxx554, LBxx555, LBxx556, LBxx557, LBxx558, LBxx559}
        MyGaijiLBS(11) = New Label() {LBxx560, LBxx561, LBxx562, LBxx563, LBxx564, LBxx565, LBxx566, LBxx567, LBxx568, LBxx569}
        MyGaijiLBS(12) = New Label() {LBxx570, LBxx571, LBxx572, LBxx573, LBxx574, LBxx575, LBxx576, LBxx577, LBxx578, LBxx579}
        MyGaijiLBS(13) = New Label() {LBxx620, LBxx621, LBxx622, LBxx623, LBxx624, LBxx625, LBxx626, LBxx627, LBxx628, LBxx629}
        MyGaijiLBS(14) = New Label() {LBxx630, LBxx631, LBxx632, LBxx633, LBxx634, LBxx635, LBxx636, LBxx637, LBxx638, LBxx639}
        MyGaijiLBS(15) = New Label() {LBxx640, LBxx641, LBxx642, LBxx643, LBxx644, LBxx645, LBxx646, LBxx647, LBxx648, LBxx649}
        MyGaijiLBS(16) = New Label() {LBxx650, LBxx651, LBxx652, LBxx653, LBxx654, LBxx655, LBxx656, LBxx657, LBxx658, LBxx659}
        MyGaijiLBS(17) = New Label() {LBxx680, LBxx681, LBxx682, LBxx683, LBxx684, LBxx685, LBxx686, LBxx687, LBxx688, LBxx689}
        MyGaijiLBS(18) = New Label() {LBxx700, LBxx701, LBxx702, LBxx703, LBxx704, LBxx705, LBxx706, LBxx707, LBxx708, LBxx709}
        MyGaijiLBS(19) = New Label() {LBxx720, LBxx721, LBxx722, LBxx723, LBxx724, LBxx725, LBxx726, LBxx727, LBxx728, LBxx729}
        MyGaijiLBS(20) = New Label() {LBxx780, LBxx781, LBxx782, LBxx783, LBxx784, LBxx785, LBxx786, LBxx787, LBxx788, LBxx789}
        MyGaijiLBS(21) = New Label() {LBxx810, LBxx811, LBxx812, LBxx813, LBxx814, LBxx815, LBxx816, LBxx817, LBxx818, LBxx819}
        MyGaijiLBS(22) = New Label() {LBxx820, LBxx821, LBxx822, LBxx823, LBxx824, LBxx825, LBxx826, LBxx827, LBxx828, LBxx829}
        MyGaijiLBS(23) = New Label() {LBxx830, LBxx831, LBxx832, LBxx833, LBxx834, LBxx835, LBxx836, LBxx837, LBxx838, LBxx839}
        MyGaijiLBS(24) = New Label() {LBxx840, LBxx841, LBxx842, LBxx843, LBxx844, LBxx845, LBxx846, LBxx847, LBxx848, LBxx849}
        MyGaijiLBS(25) = New Label() {LBxx870, LBxx871, LBxx872, LBxx873, LBxx874, LBxx875, LBxx876, LBxx877, LBxx878, LBxx879}
        MyGaijiLBS(26) = New Label() {LBxx880, LBxx881, LBxx882, LBxx883, LBxx884, LBxx885, LBxx886, LBxx887, LBxx888, LBxx889}
        MyGaijiLBS(27) = New Label() {LBxx890, LBxx891, LBxx892, LBxx893, LBxx894, LBxx895, LBxx896, LBxx897, LBxx898, LBxx899}
        MyGaijiLBS(28) = New Label() {LBxx900, LBxx901, LBxx902, LBxx903, LBxx904, LBxx905, LBxx906, LBxx907, LBxx908, LBxx909}
        MyGaijiLBS(29) = New Label() {LBxx910, LBxx911, LBxx912, LBxx913, LBxx914, LBxx915, LBxx916, LBxx917, LBxx918, LBxx919}

        '各テーブルのインイニシャライズ
        Call ListBox1_Initialize()

        ' Raised only after every array above exists and the list has been filled, and before any
        ' stored setting is applied to the controls.
        Initialized = True

        ' strArrayN receives the fields of TenKeyTops and strArrayF the parts of one field.
        ' currentRow and currentColumn are reused as counters through the rest of the method.
        ' strfa and strna stay empty unless the settings name fonts for the two grids.
        Dim strArrayF As String()
        Dim strArrayN As String()
        Dim currentRow As Integer
        Dim currentColumn As Integer
        Dim strfa As String = ""
        Dim strna As String = ""

        ' These fields of TenKeyTops are used: 0 is the combined radio index, 1 is the RBdp index,
        ' 2 is a ListBox1 item, 3 and 4 are the ten values of each grid, 5 is the input-mode flag,
        ' 6 and 7 are the grid font names, 8 to 10 are the texts of the chosen RBbs, RBcl and RBac
        ' buttons, and 11 is passed to OtherButtonsFontSet. A record with fewer than twelve fields
        ' throws IndexOutOfRangeException.
        If Dialog2.TenKeyTops <> "" Then
            ' The record is split on the full-width underscore, so fields 3 and 4 can keep their
            ' own parts joined by the half-width "_".
            strArrayN = Dialog2.TenKeyTops.Split("＿"c)
            ' CInt throws InvalidCastException if field 0 is not numeric. A negative value or one
            ' of 166 or more fails when it is used as an index below.
            currentRow = CInt(strArrayN(0))
            ' Field 0 indexes the combined RBAL order. Values 0 to 65 select an LBxL label. Higher
            ' values are shifted into LBxx. For example, 70 is not below 66, so currentRow becomes
            ' 4 and LBxx(4) is LBxx030, the label for RBxx03, which sits at position 70 of RBAL.
            If CDbl(strArrayN(0)) < Me.LBxL.Length Then
                ' Normal and selected cells get the same colours, so a selected cell in the
                ' character grid looks the same as an unselected one.
                DataGridViewSC.RowsDefaultCellStyle.BackColor = Me.LBxL(currentRow).BackColor
                DataGridViewSC.RowsDefaultCellStyle.ForeColor = Me.LBxL(currentRow).ForeColor
                DataGridViewSC.DefaultCellStyle.SelectionBackColor = Me.LBxL(currentRow).BackColor
                DataGridViewSC.DefaultCellStyle.SelectionForeColor = Me.LBxL(currentRow).ForeColor
            Else
                ' Removes the 66 plain entries so that currentRow indexes LBxx, which follows the
                ' order of the RBxx part of RBAL.
                currentRow -= Me.LBxL.Length
                DataGridViewSC.RowsDefaultCellStyle.BackColor = Me.LBxx(currentRow).BackColor
                DataGridViewSC.RowsDefaultCellStyle.ForeColor = Me.LBxx(currentRow).ForeColor
                DataGridViewSC.DefaultCellStyle.SelectionBackColor = Me.LBxx(currentRow).BackColor
                DataGridViewSC.DefaultCellStyle.SelectionForeColor = Me.LBxx(currentRow).ForeColor
            End If
            ' Field 1 must be 0 to 7 because RBdp holds eight buttons.
            Me.RBdp(CInt(strArrayN(1))).Checked = True
            ' Searches the list for the item equal to field 2. The comparison of the Object item
            ' with the String uses late binding.
            For currentColumn = 0 To ListBox1.Items.Count - 1
                If Me.ListBox1.Items(currentColumn) = strArrayN(2) Then
                    Me.ListBox1.SelectedIndex = currentColumn
                    ' Setting the counter to Count makes Next step past the limit, which ends the
                    ' loop at the first match. If no item matches, the list's selection stays as
                    ' it was.
                    currentColumn = Me.ListBox1.Items.Count
                End If
            Next
            ' Field 3 holds the character grid's values split on the half-width underscore. The
            ' copy runs for SCNM.Length entries, so fewer parts than that throws
            ' IndexOutOfRangeException, and extra parts are ignored.
            strArrayF = strArrayN(3).Split("_"c)
            For currentColumn = 0 To Me.SCNM.Length - 1
                Me.SCNM(currentColumn) = strArrayF(currentColumn)
            Next
            ' Field 4 fills TKNM for the number grid by the same rule as SCNM above.
            strArrayF = strArrayN(4).Split("_"c)
            For currentColumn = 0 To Me.TKNM.Length - 1
                Me.TKNM(currentColumn) = strArrayF(currentColumn)
            Next
            ' An empty field 6 or 7 leaves strfa or strna empty. The grid's font then comes from
            ' the list's selected item.
            strfa = strArrayN(6)
            strna = strArrayN(7)
        Else
            ' With no stored settings, both colour pairs come from the first plain label, LBxL(0).
            DataGridViewSC.RowsDefaultCellStyle.BackColor = Me.LBxL(0).BackColor
            DataGridViewSC.RowsDefaultCellStyle.ForeColor = Me.LBxL(0).ForeColor
            DataGridViewSC.DefaultCellStyle.SelectionBackColor = Me.LBxL(0).BackColor
            DataGridViewSC.DefaultCellStyle.SelectionForeColor = Me.LBxL(0).ForeColor
        End If

        ' The grid's columns and the table's rows and columns are cleared first. Then the ten
        ' columns can be added again without a DuplicateNameException if the table was already
        ' built.
        Me.DataGridViewSC.Columns.Clear()
        Me.dtTblSC.Clear()
        Me.dtTblSC.Rows.Clear()
        Me.dtTblSC.Columns.Clear()
        ' Ten string columns named "0" to "9" give one cell for each stored value. The copy loop
        ' below reads SCNM by column index, so SCNM must hold at least ten entries.
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("0", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("1", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("2", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("3", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("4", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("5", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("6", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("7", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("8", GetType(String)))
        Me.dtTblSC.Columns.Add(New System.Data.DataColumn("9", GetType(String)))

        ' NewRow gives a detached row with the table's ten columns. It joins the table only when
        ' Rows.Add runs below.
        dtRowSC = Me.dtTblSC.NewRow()

        For currentColumn = 0 To Me.dtTblSC.Columns.Count - 1
            ' Calling ToString on an SCNM element that is still Nothing would throw
            ' NullReferenceException here.
            dtRowSC(currentColumn) = Me.SCNM(currentColumn).ToString
        Next

        Me.dtTblSC.Rows.Add(dtRowSC)

        ' The single row takes up the grid's height less 19 pixels, so it fills the grid without
        ' rows scrolling.
        Me.DataGridViewSC.RowTemplate.Height = Me.DataGridViewSC.Height - 19

        Try
            ' The view is built over the table named "SelectedChars" in dtSetSC. The empty filter
            ' and empty sort keep all current rows in table order.
            dtViewSC = New DataView(dtSetSC.Tables("SelectedChars"), "", "", DataViewRowState.CurrentRows)
            DataGridViewSC.DataSource = dtViewSC
        Catch ex As Exception
            ' Any failure while building or binding the view is reported in a message box.
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Thread.Abort on the current thread raises ThreadAbortException, so none of the
            ' remaining set-up runs.
            Threading.Thread.CurrentThread.Abort()
        End Try

        ' Binding can leave a cell selected, so the selection is cleared and no cell is
        ' highlighted when the dialog opens.
        DataGridViewSC.ClearSelection()

        If strfa = "" Then
            ' This depends on ListBox1 having a selected item. If SelectedItem is Nothing,
            ' ToString throws NullReferenceException. The item's text is used as a font family
            ' name at 18 points.
            fa = New System.Drawing.Font(Me.ListBox1.SelectedItem.ToString, 18)
        Else
            fa = New System.Drawing.Font(strfa, 18)
        End If

        ' fa is later pointed at a new Font for the number grid, so this grid keeps the font
        ' object assigned here.
        Me.DataGridViewSC.RowsDefaultCellStyle.Font = fa
        Me.DataGridViewSC.RowsDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' The headers are centred and sorting is switched off, so clicking a header cannot reorder
        ' the grid.
        For Each dgvc As DataGridViewColumn In DataGridViewSC.Columns
            dgvc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvc.SortMode = DataGridViewColumnSortMode.NotSortable
        Next dgvc

        ' Holds twenty labels: LBxx180 to LBxx189 and LBxx360 to LBxx369.
        Dim lbxa As Label() = New Label() {Me.LBxx180, Me.LBxx181, Me.LBxx182, Me.LBxx183, Me.LBxx184, _
                                           Me.LBxx185, Me.LBxx186, Me.LBxx187, Me.LBxx188, Me.LBxx189, _
                                           Me.LBxx360, Me.LBxx361, Me.LBxx362, Me.LBxx363, Me.LBxx364, _
                                           Me.LBxx365, Me.LBxx366, Me.LBxx367, Me.LBxx368, Me.LBxx369}

        ' Gets a new value on each pass of the loop below, so its first value is only a
        ' placeholder.
        Dim temp_font As Font = lbxa(0).Font

        For currentColumn = 0 To lbxa.Length - 1
            ' Each label gets its own Font with the name and size of the first label's font but
            ' Regular style, which removes any bold or italic. After the first pass, lbxa(0) is
            ' already Regular, and its name and size stay the same.
            temp_font = New Font(lbxa(0).Font.Name, lbxa(0).Font.Size, FontStyle.Regular)
            lbxa(currentColumn).Font = temp_font
        Next


        ' Builds the number grid the same way as the character grid, with ten string columns and
        ' one row, but takes its values from TKNM.
        Me.DataGridViewNB.Columns.Clear()
        Me.dtTblNB.Clear()
        Me.dtTblNB.Rows.Clear()
        Me.dtTblNB.Columns.Clear()
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("0", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("1", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("2", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("3", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("4", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("5", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("6", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("7", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("8", GetType(String)))
        Me.dtTblNB.Columns.Add(New System.Data.DataColumn("9", GetType(String)))

        ' A detached row that is filled from TKNM and then added as the table's only row.
        dtRowNB = Me.dtTblNB.NewRow()

        For currentColumn = 0 To Me.dtTblNB.Columns.Count - 1
            dtRowNB(currentColumn) = Me.TKNM(currentColumn).ToString
        Next

        Me.dtTblNB.Rows.Add(dtRowNB)

        ' Sized the same way as the character grid so that the single row fills this grid.
        Me.DataGridViewNB.RowTemplate.Height = Me.DataGridViewNB.Height - 19

        Try
            ' The view is built over the table named "CalcNumbers" in dtSetNB. A failure is
            ' handled the same way as for the character grid.
            dtViewNB = New DataView(dtSetNB.Tables("CalcNumbers"), "", "", DataViewRowState.CurrentRows)
            DataGridViewNB.DataSource = dtViewNB
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Threading.Thread.CurrentThread.Abort()
        End Try

        ' Field 7 chooses this grid's font. If it is empty, the list's selected item is used
        ' again, with the same need for a selection.
        If strna = "" Then
            fa = New System.Drawing.Font(Me.ListBox1.SelectedItem.ToString, 18)
        Else
            fa = New System.Drawing.Font(strna, 18)
        End If

        Me.DataGridViewNB.RowsDefaultCellStyle.Font = fa
        Me.DataGridViewNB.RowsDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Unlike the character grid, the first cell of the number grid is made current, which also
        ' selects it. The indexer throws ArgumentOutOfRangeException if the view has no column or
        ' no row.
        Me.DataGridViewNB.CurrentCell = Me.DataGridViewNB.Item(0, 0)

        For Each dgvc As DataGridViewColumn In DataGridViewNB.Columns
            dgvc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgvc.SortMode = DataGridViewColumnSortMode.NotSortable
        Next dgvc

        ' The second pass over the same record reads the fields that set the input mode, the three
        ' extension groups and the other buttons' font.
        If Dialog2.TenKeyTops <> "" Then
            strArrayN = Dialog2.TenKeyTops.Split("＿"c)
            ' Field 5 equal to "0" selects RadioButtonSelect. Any other value, including an empty
            ' one, selects RadioButtonInput.
            If strArrayN(5) = "0" Then
                RadioButtonSelect.Checked = True
                RadioButtonInput.Checked = False
            Else
                RadioButtonSelect.Checked = False
                RadioButtonInput.Checked = True
            End If

            ' Field 8 is matched against the buttons' Text. Exit For stops at the first match. If
            ' no button matches, the group keeps its current state.
            For currentColumn = 0 To Me.RBbs.Length - 1
                If Me.RBbs(currentColumn).Text = strArrayN(8) Then
                    Me.RBbs(currentColumn).Checked = True
                    Exit For
                End If
            Next
            ' Field 9 selects the RBcl button with the same text, by the same matching rule.
            For currentColumn = 0 To Me.RBcl.Length - 1
                If Me.RBcl(currentColumn).Text = strArrayN(9) Then
                    Me.RBcl(currentColumn).Checked = True
                    Exit For
                End If
            Next
            ' Field 10 selects the RBac button with the same text, by the same matching rule.
            For currentColumn = 0 To Me.RBac.Length - 1
                If Me.RBac(currentColumn).Text = strArrayN(10) Then
                    Me.RBac(currentColumn).Checked = True
                    Exit For
                End If
            Next

            ' Field 11 is passed as it stands. This is the highest field read, so a record must
            ' have at least twelve fields.
            Call OtherButtonsFontSet(strArrayN(11))

        End If

        ' ThreeState lets a user click cycle through Indeterminate as well as Checked and
        ' Unchecked, matching the three-state value copied from Dialog2.
        Me.CheckBoxSetteiToolTip.ThreeState = True
        Me.CheckBoxSetteiToolTip.CheckState = Dialog2.CheckBoxSetteiToolTip.CheckState

        ' Runs after all the arrays are built and the grids are bound, just before the waiting
        ' dialog is hidden.
        Call TokuteiGaiji_TextInit()

        Call MyGaiji_TextInit()
        '表示中ならば非表示へ
        If DialogWaiting.Visible = True Then DialogWaiting.Visible = False
    End Sub

End Class
