Imports System.Drawing.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'コントロールID

    Friend WithEvents ButtonAdvance As System.Windows.Forms.Button
    ''' <summary>
    ''' Every field is WithEvents, so a Handles clause naming it follows whichever control the field
    ''' holds. Assigning a new control moves those handlers to the new instance and unhooks the old
    ''' one. Setting a field to Nothing leaves its handlers with no event source.
    ''' </summary>
    Friend WithEvents Label_Arrow As System.Windows.Forms.Label
    ''' <summary>
    ''' None of these fields has an initializer, so each holds Nothing until another part of this
    ''' partial Form1 assigns a control to it. Reading a member before then throws
    ''' NullReferenceException. Friend lets any code in the same assembly reach the field, not only
    ''' Form1.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage shows its controls only after it has been added to a TabControl's TabPages
    ''' collection. Declaring the field does not place it on the form.
    ''' </summary>
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A SplitContainer always holds exactly two panels, Panel1 and Panel2. Child controls go into
    ''' one of those panels, not into the container itself.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' A TableLayoutPanel places its children by row and column. A control added without an
    ''' explicit cell goes into the next free cell in order.
    ''' </summary>
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_Track2Value As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value must stay between its Minimum and Maximum. Assigning a number outside
    ''' that range throws ArgumentOutOfRangeException instead of clamping.
    ''' </summary>
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer_OpenClose As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanelEUDC As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' When nothing is selected, a ListBox reports SelectedIndex as -1 and SelectedItem as Nothing,
    ''' so code that reads the selection must handle that empty case.
    ''' </summary>
    Friend WithEvents ListBoxFonts As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_EudcOFF3 As System.Windows.Forms.Button
    Friend WithEvents Button_EudcON3 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxHINT4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_EudcReset3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_Description As System.Windows.Forms.Label
    Friend WithEvents ButtonDGVDN As System.Windows.Forms.Button
    Friend WithEvents ButtonDGVUP As System.Windows.Forms.Button
    Friend WithEvents Label_IndicatorALL As System.Windows.Forms.Label
    Friend WithEvents Label_ShiftJIS As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share one parent container and have AutoCheck on exclude each other.
    ''' Checking one clears the others, and CheckedChanged fires on both the cleared button and the
    ''' newly checked one.
    ''' </summary>
    Friend WithEvents RadioButton_Unicode As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ShiftJIS As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Unicode As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' CheckedChanged fires when the user clicks and also when code sets Checked, so its handlers
    ''' run for changes made in code too.
    ''' </summary>
    Friend WithEvents CheckBoxMode As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_IndicatorEudc As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_IndicatorFont As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting SelectedIndex from code raises SelectedIndexChanged just as a user's pick does. An
    ''' index of -1 means no item is selected.
    ''' </summary>
    Friend WithEvents ComboBoxFonts As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel_IndicatorSelect As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_EudcFileName As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label_ALLFileName As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonLBLnm As System.Windows.Forms.Button
    Friend WithEvents LabelPUA As System.Windows.Forms.Label
    Friend WithEvents ButtonLBLDN As System.Windows.Forms.Button
    Friend WithEvents ButtonLBLUP As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_DescRefresh As System.Windows.Forms.Button
    Friend WithEvents Button_Hint As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_DescFolderOpen As System.Windows.Forms.Button
    Friend WithEvents Button_DescFileOpen As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel23 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ComboBox_DescDefaultFont As System.Windows.Forms.ComboBox
    Friend WithEvents Button_DescSearch As System.Windows.Forms.Button
    Friend WithEvents CheckBox_DescSize As System.Windows.Forms.CheckBox
    Friend WithEvents Button_DescClear As System.Windows.Forms.Button
    ''' <summary>
    ''' TextChanged fires for every change to Text, whether typed or assigned in code, so a handler
    ''' tied to it runs once for each character typed.
    ''' </summary>
    Friend WithEvents TextBox_DescSearch As System.Windows.Forms.TextBox
End Class
