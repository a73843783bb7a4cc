' Declares the fields of a Windows Forms window: event-bound controls (a picture box, panels,
' labels, a tooltip, a timer, a tray icon and a context menu with many items), then public and
' private option, size, point and flag fields for other code to read and write. Dispose releases
' the designer's component container and then lets the base form release the rest.
Imports System
Imports System.Threading
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32 '2013 0213追加

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	'Windows フォーム デザイナーで必要です。
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Each control is declared WithEvents, so any method of this class with a matching Handles
	''' clause is wired to its events, and the wiring follows whatever object is assigned to the
	''' field.
	''' </summary>
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel_TitleBar As System.Windows.Forms.Panel
	Friend WithEvents TableLayoutPanel_Control As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents Label_ControlMaximize As System.Windows.Forms.Label
	Friend WithEvents Label_ControlMinimize As System.Windows.Forms.Label
	Friend WithEvents Label_ControlClose As System.Windows.Forms.Label
	Friend WithEvents Label_ControlTitlebar As System.Windows.Forms.Label
	Friend WithEvents Label_ControlIcon As System.Windows.Forms.Label
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
	Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents ToolStripMenuItem_Settings As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents ToolStripMenuItem_Maximize As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_Minimize As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_Normalize As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_EXIT As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_Exterior As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_Window As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents ToolStripMenuItem_WindowSize As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WEV As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WEH As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WindowLocatiion As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WMU As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WMD As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WMR As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WML As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_TitleBar As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_TSKB As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_OuterFrame As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_Darker As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_Brighter As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents ToolStripMenuItem_TitleBarOrNot As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_TitleBarDetail As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WindowShapes As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WSE As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WSR As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents ToolStripMenuItem_WS1 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem_WS2 As System.Windows.Forms.ToolStripMenuItem
	''' <summary>
	''' These six panels are typed by the short name Panel, so they need System.Windows.Forms to be
	''' imported at project level.
	''' </summary>
	Friend WithEvents Panel_B As Panel
	Friend WithEvents Panel_L As Panel
	Friend WithEvents Panel_R As Panel
	Friend WithEvents Panel1 As Panel
	Friend WithEvents Panel_TR As Panel
	Friend WithEvents Panel_TL As Panel

	''' <summary>
	''' The fields from here down are not initialised where they are declared, so each starts at its
	''' type default (False, 0 or Nothing) until other code sets it.
	''' </summary>
	Public debugSW As Boolean
	''' <summary>
	''' As a dynamic array with no bounds given, this is Nothing until it is assigned, so indexing
	''' it first throws.
	''' </summary>
	Public settei() As String
	Public myAppFolder As String
	Public FormSW As Boolean
	''' <summary>
	''' Size and Point are value types, so these six fields start as (0,0) rather than Nothing and
	''' can be compared or read at once.
	''' </summary>
	Public PMSZ As Size
	Public MXSZ As Size
	Public WASZ As Size
	Public DPT As Point
	Public XPT As Point
	Public WPT As Point
	Public optTAB As Integer
	Public optCHKsz As Boolean
	Public optNUMszW As Integer
	Public optNUMszH As Integer

	Public optCHKpt As Boolean
	Public optRBTpLT As Boolean
	Public optRBTpCT As Boolean
	Public optNUMptX As Integer
	Public optNUMptY As Integer

	Public optCHKct As Boolean
	Public optRBTctD As Boolean
	Public optRBTctX As Boolean
	Public optRBTctW As Boolean
	''' <summary>
	''' A Color field starts as Color.Empty, which is not the same value as Color.Black.
	''' </summary>
	Public optCOLOR As Color
	''' <summary>
	''' A Double field starts at 0.
	''' </summary>
	Public optOPACITY As Double
	Public optFrameHINT As Boolean
	Public optOptionHINT As Boolean
	''' <summary>
	''' Holds a set of menu items together so they can be reached by index; it is Nothing until an
	''' array is assigned.
	''' </summary>
	Private tsWS() As ToolStripMenuItem
	''' <summary>
	''' Dim at class level declares a private field, the same as Private.
	''' </summary>
	Dim naga As Integer

	Private MinimumFirst As Boolean
	Private VistaXP As Boolean
	Public OSverSW As String
	Private Initialized As Boolean
	Public Cancelled As Boolean
	Public Merchandised As Boolean

	Private TitleHeight As Integer

	Public Win10sw As Boolean

	Private ww As Integer
	Private bw As Integer
	Private bh As Integer

	Private restartSW As Boolean

	Public WdMinSz As Size
	Public WdMaxSz As Size
	Public WdIniSz As Size

	Private _Minimized As Boolean

	Public wdsw As Boolean
	Public wdct As Integer
	Public elsw As Boolean
	Public chou As Integer
	Public tann As Integer
	Public chou_v As Integer
	Public tann_v As Integer
	Public ptsw As Boolean
	Public tmsw As Boolean
	Public tbsw As Boolean
	Public mgsw As Boolean
	Public dmsw As Boolean
	Public otsw As Boolean

	Public wdcl As Color

	Public curr As Point

	Private GUIDEnum As Integer

	Public PCsw As Boolean
	Public PLsw As Boolean

	Private ACTV As Boolean

	Public d2_ESCAPE As Boolean

	Public F2Avail As Boolean

	Private mousePoint As Point
	Private CTXMS As Boolean

	Private beforeMinimizeStateMax As Boolean

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' The Finally block makes the base Dispose run even when disposing the component container
		' throws.
		Try
			' disposing is False on the finalizer path, where managed objects must not be touched,
			' so the container is disposed only on an explicit Dispose. The null check covers a
			' form whose container was never created.
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			' The base Form call releases the window handle and disposes the child controls, so it
			' has to run on both the True and the False path.
			MyBase.Dispose(disposing)
		End Try
	End Sub
End Class
