' Holds part of a Windows Forms class: a block of Boolean flags that all start False, and the
' Dispose override that releases the form's component container before the base form cleans up.
' Option Strict On makes this file reject implicit narrowing conversions and late binding, so
' every conversion must be written out.
Option Strict On
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

#Region "FIELDS DECLARATION"
    ''' <summary>
    ''' Starts False, like every other flag in this region; the code here never changes it.
    ''' </summary>
    Private init As Boolean = False
    ''' <summary>
    ''' The flags come in pairs for each channel of ARGB, HSV, HSL, HSI, CMYK, XYZ, Lab, YUV, YCbCr
    ''' and YPbPr: a Numeric..._Operation flag and an Operating... flag.
    ''' </summary>
    Private NumericA_Operation As Boolean = False
    Private NumericR_Operation As Boolean = False
    Private NumericG_Operation As Boolean = False
    Private NumericB_Operation As Boolean = False
    ''' <summary>
    ''' NumericRGB_Operation and RGB_Control have no matching Operating... flag.
    ''' </summary>
    Private NumericRGB_Operation As Boolean = False
    Private RGB_Control As Boolean = False
    ''' <summary>
    ''' The Ax, Rx, Gx and Bx flags also lack an Operating... counterpart, unlike the A, R, G and B
    ''' pairs above.
    ''' </summary>
    Private NumericAx_Operation As Boolean = False
    Private NumericRx_Operation As Boolean = False
    Private NumericGx_Operation As Boolean = False
    Private NumericBx_Operation As Boolean = False
    Private OperatingA As Boolean = False
    Private OperatingR As Boolean = False
    Private OperatingG As Boolean = False
    Private OperatingB As Boolean = False
    Private NumericHSV_H_Operation As Boolean = False
    Private NumericHSV_S_Operation As Boolean = False
    Private NumericHSV_V_Operation As Boolean = False
    Private OperatingHSV_H As Boolean = False
    Private OperatingHSV_S As Boolean = False
    Private OperatingHSV_V As Boolean = False
    Private NumericHSL_H_Operation As Boolean = False
    Private NumericHSL_S_Operation As Boolean = False
    Private NumericHSL_L_Operation As Boolean = False
    Private OperatingHSL_H As Boolean = False
    Private OperatingHSL_S As Boolean = False
    Private OperatingHSL_L As Boolean = False
    Private NumericHSI_H_Operation As Boolean = False
    Private NumericHSI_S_Operation As Boolean = False
    Private NumericHSI_I_Operation As Boolean = False
    Private OperatingHSI_H As Boolean = False
    Private OperatingHSI_S As Boolean = False
    Private OperatingHSI_I As Boolean = False
    Private NumericCMYK_C_Operation As Boolean = False
    Private NumericCMYK_M_Operation As Boolean = False
    Private NumericCMYK_Y_Operation As Boolean = False
    Private NumericCMYK_K_Operation As Boolean = False
    Private OperatingCMYK_C As Boolean = False
    Private OperatingCMYK_M As Boolean = False
    Private OperatingCMYK_Y As Boolean = False
    Private OperatingCMYK_K As Boolean = False
    Private NumericXYZ_X_Operation As Boolean = False
    Private NumericXYZ_Y_Operation As Boolean = False
    Private NumericXYZ_Z_Operation As Boolean = False
    Private OperatingXYZ_X As Boolean = False
    Private OperatingXYZ_Y As Boolean = False
    Private OperatingXYZ_Z As Boolean = False
    Private NumericLab_L_Operation As Boolean = False
    Private NumericLab_a_Operation As Boolean = False
    Private NumericLab_b_Operation As Boolean = False
    Private OperatingLab_L As Boolean = False
    Private OperatingLab_a As Boolean = False
    Private OperatingLab_b As Boolean = False
    Private NumericYUV_Y_Operation As Boolean = False
    Private NumericYUV_U_Operation As Boolean = False
    Private NumericYUV_V_Operation As Boolean = False
    Private OperatingYUV_Y As Boolean = False
    Private OperatingYUV_U As Boolean = False
    Private OperatingYUV_V As Boolean = False
    Private NumericYCbCr_Y_Operation As Boolean = False
    Private NumericYCbCr_b_Operation As Boolean = False
    Private NumericYCbCr_r_Operation As Boolean = False
    Private OperatingYCbCr_Y As Boolean = False
    Private OperatingYCbCr_b As Boolean = False
    Private OperatingYCbCr_r As Boolean = False
    Private NumericYPbPr_Y_Operation As Boolean = False
    Private NumericYPbPr_b_Operation As Boolean = False
    Private NumericYPbPr_r_Operation As Boolean = False
    Private OperatingYPbPr_Y As Boolean = False
    Private OperatingYPbPr_b As Boolean = False
    Private OperatingYPbPr_r As Boolean = False
#End Region

    'Richiesto da Progettazione Windows Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched. The Nothing check covers a form whose container was
            ' never created.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes every component registered in it.
                components.Dispose()
            End If
        Finally
            ' The base Form then releases its window handle and child controls; it runs last so
            ' that the form's own cleanup finishes first.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
