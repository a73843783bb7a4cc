<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched. The Nothing check covers a form whose container was
            ' never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form still releases its window handle and child controls
            ' even if disposing the component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelPoints As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButtonOUT As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonINN As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxFeedBack As System.Windows.Forms.CheckBox

#Region "Variables Miembro"

    'the datasets/datatables/datarows/and dataviews for Palette
    Dim ds As DataSet = New DataSet
    ''' <summary>
    ''' One table, rebuilt on every draw; the row and the view stay Nothing until a draw assigns them.
    ''' </summary>
    Dim dt As DataTable = ds.Tables.Add("テーブル")
    Dim dr As DataRow
    Dim dv As DataView
    'svc () variables for Color Collection
    Dim svc0, svc1, svc2 As Color
    'tooltipText for DataGridViewSC
    Dim tooltiptext As String
    'allow for initialization verification on new 
    'on resize
    Dim Initialized As Boolean

    'to underligh things to be done
    Dim ShownCompleted As Boolean

    'openfiledialog filenames
    Dim sett() As String

    'to prevent crash from bad custom-colorcollection.txt file
    Dim FileError As Boolean

    '#Variables for changing the Numeric1/Trackbar1 states/values
    Dim Numeric1_Operation As Boolean
    ''' <summary>
    ''' Booleans start False, so before any handler changes them these flags read as not operating.
    ''' </summary>
    Dim Operating1 As Boolean
    Dim DGVrowsOut As Boolean

    ''' <summary>
    ''' cH holds Color.Empty until assigned. IsEmpty detects that state, and it is not equal to
    ''' Color.Black under =, since Black has full alpha.
    ''' </summary>
    Dim cH As Color
    Dim r As Single
    ''' <summary>
    ''' PCH and PAL start as Nothing, so indexing or looping over them before they are assigned or
    ''' ReDim'd throws NullReferenceException.
    ''' </summary>
    Dim PCH() As Color
    Dim PAL() As Color
    ''' <summary>
    ''' These flags for the H controls also start False, matching the Numeric1/Trackbar1 pair above.
    ''' </summary>
    Dim NumericH_Operation As Boolean
    Dim OperatingH As Boolean

    '#picturebox1 events variables
    'Mouse down,move/up
    'points of cP in picturebox
    Dim pb1CP As PointF

#End Region

End Class
