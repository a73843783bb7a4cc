' Holds the design-time part of an options window: a tabbed layout with size and point spinners,
' centering radio buttons, burst, autosave and sound settings, ARGB color trackbars and spinners,
' and a brightness trackbar. Every control is a Friend WithEvents field, so methods of this class
' can bind to their events with Handles clauses. The class also keeps Boolean flags, window and
' process handles, and image state. It declares user32 and dwmapi imports for finding, activating,
' restoring and checking windows. No method bodies appear here.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one detaches Handles-bound
    ''' handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NumericUpDownSizeWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSizeHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonCTR2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPointY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPointX As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxPOINT As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSIZE As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxCENTER As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonCenterW As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCenterD As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxBURST As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAUTOSAVE As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSound As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelSZ As System.Windows.Forms.Label
    Friend WithEvents LabelPT As System.Windows.Forms.Label
    ''' <summary>
    ''' The ToolTip is a component rather than a control, so it shows text for other controls
    ''' without taking a place in any layout panel.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RadioButtonCenterX As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonSound As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSound As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButtonPointCT As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPointLT As System.Windows.Forms.RadioButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ButtonDialogPicture As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonColorDialog As System.Windows.Forms.Button
    ''' <summary>
    ''' ColorDialog is also a component; ShowDialog returns DialogResult.OK only when the user
    ''' confirms a color.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal while TrackBar.Value is an Integer, so pairing a spinner
    ''' with a trackbar needs an explicit conversion each way. Setting either value outside its
    ''' Minimum..Maximum range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown_Bx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Gx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Rx As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ColorB As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_ColorG As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_R As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ColorR As System.Windows.Forms.TrackBar
    Friend WithEvents Button_ColorTrackSync As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' TrackBar_ColorA and NumericUpDown_A form a fourth pair beside R, G and B. A Color built from
    ''' them with Color.FromArgb rejects any component outside 0 to 255.
    ''' </summary>
    Friend WithEvents TrackBar_ColorA As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_A As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LabelColorSample As System.Windows.Forms.Label
    Friend WithEvents ButtonWindow As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ButtonPastSize As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Brightness has the same trackbar-and-spinner pairing as the color channels, with the same
    ''' Decimal-to-Integer conversion between the two values.
    ''' </summary>
    Friend WithEvents TrackBarBrightness As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownBrightness As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel

    ''' <summary>
    ''' At class level, Dim declares a Private field. This flag starts as False.
    ''' </summary>
    Dim attatchsw As Boolean

    ''' <summary>
    ''' All three RadioButton arrays stay Nothing until they are assigned, so indexing or looping
    ''' over one before that throws NullReferenceException.
    ''' </summary>
    Dim rbPMs() As RadioButton
    Dim rbBWs() As RadioButton
    Dim rbSMs() As RadioButton

    ''' <summary>
    ''' These Boolean fields all start as False. A flag that is set and then cleared around a
    ''' programmatic Value change lets a ValueChanged handler tell its own updates from the user's.
    ''' </summary>
    Private init As Boolean
    Private NumericA_Operation As Boolean
    Private NumericR_Operation As Boolean
    Private NumericG_Operation As Boolean
    Private NumericB_Operation As Boolean
    Private NumericRGB_Operation As Boolean
    Private RGB_Control As Boolean

    Private NumericRx_Operation As Boolean
    Private NumericGx_Operation As Boolean
    Private NumericBx_Operation As Boolean

    Private OperatingA As Boolean
    Private OperatingR As Boolean
    Private OperatingG As Boolean
    Private OperatingB As Boolean


    'フォームが作り直しかどうか
    Private INNoutSIDE As Boolean

    ''' <summary>
    ''' Integer fields start at 0. IntPtr fields start at IntPtr.Zero, which user32 functions treat
    ''' as no window.
    ''' </summary>
    Private myThreadProcessId As Integer
    Private myProcess As Process
    Private myProcessID As Integer
    Private myHandle As IntPtr
    Private OldWindowHandle As IntPtr

    ''' <summary>
    ''' Process and Image references start as Nothing and must be checked before use.
    ''' </summary>
    Private targetProcess As Process
    Private targetProcessID As Integer
    Private targetProcessName As String
    ''' <summary>
    ''' targetWindowHandle is the only Public field among the state fields, so code outside the
    ''' class can read and write it directly.
    ''' </summary>
    Public targetWindowHandle As IntPtr

    'ピクチャ
    Private MyPicIMG As Image
    'ピクチャサイズ
    Private MyPicSIZ As Size
    ''' <summary>
    ''' A Single ratio computed as height divided by width gives Infinity or NaN when width is 0.
    ''' </summary>
    Private MyPicHRT As Single


    'ガンマ反転
    Private ReverseGAMMA As Boolean
    Private SimulIMG As Image
    ''' <summary>
    ''' A Date field starts at DateTime.MinValue. Subtracting it from the current time therefore
    ''' gives a very large TimeSpan until it is first assigned.
    ''' </summary>
    Private beforeDT As Date


    ''' <summary>
    ''' A Declare without a charset modifier marshals Strings as ANSI. Passing Nothing for either
    ''' argument matches any class or title. The result is IntPtr.Zero when no top-level window
    ''' matches.
    ''' </summary>
    Private Declare Function FindWindow Lib "user32.dll" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Private Declare Function GetForegroundWindow Lib "user32.dll" () As IntPtr
    ''' <summary>
    ''' Returns nonzero when the window was brought to the foreground. Windows may refuse the
    ''' change, and the function then returns 0.
    ''' </summary>
    Private Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hWnd As IntPtr) As Integer
    ''' <summary>
    ''' The return value is the identifier of the thread that created the window. The owning process
    ''' identifier is written through the ByRef argument, and both are 0 for an invalid handle.
    ''' </summary>
    Private Declare Function GetWindowThreadProcessId Lib "user32.dll" (ByVal hwnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    ''' <summary>
    ''' Joins the input state of the two threads when fAttach is True. A later call with the same
    ''' identifiers and False separates them again; without it, the threads keep sharing focus and
    ''' key state.
    ''' </summary>
    Private Declare Function AttachThreadInput Lib "user32.dll" (ByVal idAttach As Integer, ByVal idAttachTo As Integer, ByVal fAttach As Boolean) As Boolean

    ''' <summary>
    ''' Posts the show request to the window's own thread and returns without waiting for it to be
    ''' handled. nCmdShow takes the Win32 SW_ values, for example 9 for SW_RESTORE.
    ''' </summary>
    Private Declare Function ShowWindowAsync Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
    ''' <summary>
    ''' Returns True while the window is minimized; a minimized window has to be restored before its
    ''' contents can be seen.
    ''' </summary>
    Private Declare Function IsIconic Lib "user32.dll" (ByVal hWnd As IntPtr) As Boolean

    ''' <summary>
    ''' With PreserveSig set to False, a failing HRESULT is raised as an exception, and the native
    ''' BOOL out parameter becomes the Boolean return value. The call throws DllNotFoundException
    ''' where dwmapi.dll is absent.
    ''' </summary>
    <DllImport("dwmapi.dll", PreserveSig:=False)> _
    Private Shared Function DwmIsCompositionEnabled() As Boolean
    End Function

End Class
