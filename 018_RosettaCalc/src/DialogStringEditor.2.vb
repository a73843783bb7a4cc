Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

#Region "Variables"
#Region "Declaration"
    Dim InitBaseColor As System.Drawing.Color = System.Drawing.Color.Black
    Dim InitTextColor As System.Drawing.Color = System.Drawing.Color.Black
    Dim InitTextFont As System.Drawing.Font = System.Windows.Forms.SystemInformation.MenuFont
    Dim TimerSW As String = ""
#End Region '#Region "Declaration"
#End Region '#Region "Variables"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form still releases its own resources even when
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
