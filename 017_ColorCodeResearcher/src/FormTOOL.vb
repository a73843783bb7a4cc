Option Strict On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field is read and written through a property that Visual Basic
    ''' generates. Assigning a different control to one moves any handlers bound with Handles from
    ''' the old instance to the new one. Until something assigns it, the field is Nothing, and
    ''' touching its members throws NullReferenceException.
    ''' </summary>
    Friend WithEvents rbHSL_L3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_L2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_L1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A control inside a TableLayoutPanel takes its position from the panel's row, column and span
    ''' settings rather than from its own Location, so moving it means changing those settings.
    ''' </summary>
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbHSL_S2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_S1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The hue buttons are declared in the order H4, H5, H2, H3, H1. Declaration order has no
    ''' effect on tab order or on screen position, which come from each control's own properties.
    ''' </summary>
    Friend WithEvents rbHSL_H4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_H5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_H2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_H3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_H1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The rbHSI_ fields follow the same pattern as the rbHSL_ fields: I1 to I3, S1 and S2 here, S3
    ''' further down, and H1 to H5.
    ''' </summary>
    Friend WithEvents rbHSI_I3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_I2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_I1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbHSI_S2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_S1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbHSI_H4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_H5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_H2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_H3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_H1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The third V and S buttons of each series are declared apart from their siblings, so renaming
    ''' or regrouping a series means searching every declaration, not just this block.
    ''' </summary>
    Friend WithEvents rbHSV_V3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_S3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_S3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSI_S3 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TrackBar.Value is an Integer and NumericUpDown.Value is a Decimal, so under Option Strict On
    ''' any copy between them needs an explicit conversion. For example, CInt(12.5D) gives 12 and
    ''' CInt(13.5D) gives 14, because Visual Basic rounds halves to even.
    ''' </summary>
    Friend WithEvents TrackBar_ColorA As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' Setting NumericUpDown.Value outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException. A value computed from another control must be clamped before it
    ''' is assigned.
    ''' </summary>
    Friend WithEvents NumericUpDown_Ax As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_A As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelCMYK_K As System.Windows.Forms.Label
    Friend WithEvents LabelCMYK_Y As System.Windows.Forms.Label
    Friend WithEvents LabelCMYK_M As System.Windows.Forms.Label
    Friend WithEvents LabelCMYK_C As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar.Value follows the same rule: a value outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException, so clamp a derived number first.
    ''' </summary>
    Friend WithEvents TrackBarCMYK_K As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownCMYK_K As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarCMYK_Y As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarCMYK_M As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownYCbCr_r As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarYCbCr_Y As System.Windows.Forms.TrackBar
    Friend WithEvents LabelYCbCr_Y As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel23 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel25 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Radio buttons that share one parent container uncheck each other automatically, so which of
    ''' these options exclude each other depends on where they are placed, not on their names.
    ''' </summary>
    Friend WithEvents rbYPbPr_02 As System.Windows.Forms.RadioButton
    Friend WithEvents rbYPbPr_01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelYPbPr_r As System.Windows.Forms.Label
    Friend WithEvents LabelYPbPr_b As System.Windows.Forms.Label
    Friend WithEvents TrackBarYPbPr_r As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarYPbPr_b As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownYPbPr_Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownYPbPr_b As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownYPbPr_r As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarYPbPr_Y As System.Windows.Forms.TrackBar
    Friend WithEvents LabelYPbPr_Y As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both buttons raise Click, which a handler can bind to through Handles btnINN.Click or
    ''' Handles btnOUT.Click because the fields are WithEvents.
    ''' </summary>
    Friend WithEvents btnINN As System.Windows.Forms.Button
    Friend WithEvents btnOUT As System.Windows.Forms.Button
    Friend WithEvents LabelTXT As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox1.SelectedIndex is -1 when no item is selected, and SelectedItem is then Nothing, so
    ''' code that indexes by the selection must test for -1 first.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' CheckBox.Checked is a Boolean. CheckState also reports Indeterminate when ThreeState is
    ''' True, and Checked is True in that state.
    ''' </summary>
    Friend WithEvents CheckBoxDEBUG As System.Windows.Forms.CheckBox
    Friend WithEvents cbxOUT As System.Windows.Forms.CheckBox
    Friend WithEvents cbxINN As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxYs As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Declared last, so it is the final field a Handles clause or a search through this class will
    ''' reach.
    ''' </summary>
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel

#Region "Global Variables"
    ''' <summary>
    ''' Stays Nothing until something assigns it. Reading Length or indexing it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private sett As String()
    '------------------------------------------------
    'RGB
    '------------------------------------------------
    'RGBx
    '------------------------------------------------
    'RGB Trackbar
    '------------------------------------------------
    'HSV
    '------------------------------------------------
    'HSV Trackbar
    '------------------------------------------------
    'HSL
    '------------------------------------------------
    'HSL Trackbar
    '------------------------------------------------
    'HSI
    '------------------------------------------------
    'HSI Trackbar
    '------------------------------------------------
    'CMYK
    '------------------------------------------------
    'CMYK Trackbar
    '------------------------------------------------
    'XYZ
    '------------------------------------------------
    'XYZ Trackbar
    '------------------------------------------------
    'Lab
    '------------------------------------------------
    'Lab Trackbar
    '------------------------------------------------
    'YUV
    '------------------------------------------------
    'YUV Trackbar
    '------------------------------------------------
    'YCbCr
    '------------------------------------------------
    'YCbCr Trackbar
    '------------------------------------------------
    'YPbPr
    '------------------------------------------------
    'YPbPr Trackbar
#End Region

End Class
