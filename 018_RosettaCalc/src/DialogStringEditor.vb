' Declares fields for a designer-managed Windows Forms dialog as one part of a partial class, with
' no methods or initialization here. Buttons of type ButtonEx and many Labels sit alongside
' TabPage and TableLayoutPanel fields. Two parallel groups of undo fields, one prefixed tbx and
' one prefixed rtb, each pair a UnDn array with two Long positions and a Boolean flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to each control's events with Handles clauses,
    ''' and those bindings follow the field: assigning a new instance moves them to it. Friend
    ''' access also exposes every control to other code in the same assembly.
    ''' </summary>
    Friend WithEvents ButtonEx_LRM As ButtonEx
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_LRE As ButtonEx
    Friend WithEvents ButtonEx_RLE As ButtonEx
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_ZWNJ As ButtonEx
    Friend WithEvents ButtonEx_ZWJ As ButtonEx
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_ZWSP As ButtonEx
    Friend WithEvents ButtonEx_HSP As ButtonEx
    Friend WithEvents ButtonEx_THSP As ButtonEx
    Friend WithEvents ButtonEx_PSP As ButtonEx
    Friend WithEvents ButtonEx_FSP As ButtonEx
    Friend WithEvents ButtonEx_6MSP As ButtonEx
    Friend WithEvents ButtonEx_4MSP As ButtonEx
    Friend WithEvents ButtonEx_3MSP As ButtonEx
    Friend WithEvents ButtonEx_EMSP As ButtonEx
    Friend WithEvents ButtonEx_ENSP As ButtonEx
    Friend WithEvents ButtonEx_MQSP As ButtonEx
    Friend WithEvents ButtonEx_NQSP As ButtonEx
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_IDSP As ButtonEx
    Friend WithEvents ButtonEx_MMSP As ButtonEx
    Friend WithEvents ButtonEx_NNBSP As ButtonEx
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_NBSP As ButtonEx
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_30FC As ButtonEx
    Friend WithEvents ButtonEx_2043 As ButtonEx
    Friend WithEvents ButtonEx_2E3B As ButtonEx
    Friend WithEvents ButtonEx_2E3A As ButtonEx
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_2015 As ButtonEx
    Friend WithEvents ButtonEx_2014 As ButtonEx
    Friend WithEvents ButtonEx_2013 As ButtonEx
    Friend WithEvents ButtonEx_2011 As ButtonEx
    Friend WithEvents ButtonEx_2010 As ButtonEx
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_002D As ButtonEx
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_2012 As ButtonEx
    Friend WithEvents ButtonEx_00AD As ButtonEx
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_FSI As ButtonEx
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_PDI As ButtonEx
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents ButtonEx_RLI As ButtonEx
    Friend WithEvents ButtonEx_LRI As ButtonEx
    Friend WithEvents Label77 As System.Windows.Forms.Label

    ''' <summary>
    ''' Undo history for the tbx editor. Because the array is declared without bounds, it stays
    ''' Nothing until ReDim sizes it, so any read before that must allow for Nothing.
    ''' </summary>
    Private tbxUndoTable() As UnDn
    ''' <summary>
    ''' Like the other Long fields here, this starts at 0, so before any assignment both the undo
    ''' position and the text position refer to 0.
    ''' </summary>
    Private tbxUndoPossition As Long
    Private tbxTextPossition As Long
    ''' <summary>
    ''' Starts as False, so no text change is recorded until code sets it.
    ''' </summary>
    Private tbxTextchangeFlag As Boolean
    ''' <summary>
    ''' The same four-field pattern repeated for the rtb editor, so each editor keeps its own array,
    ''' positions and flag, and changes in one do not disturb the other's undo state.
    ''' </summary>
    Private rtbUndoTable() As UnDn
    Private rtbUndoPossition As Long
    Private rtbTextPossition As Long
    Private rtbTextchangeFlag As Boolean

End Class
