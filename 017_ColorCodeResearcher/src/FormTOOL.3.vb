Option Explicit On
Option Strict On
Option Infer Off

Imports System.Drawing
Imports System.Windows.Forms
Imports System.Math


Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

#Region "Input Output Tab"

#Region "HSL"

#End Region

#Region "HSI"

#End Region

#Region "HSV"

#End Region

#Region "Alpha"

#End Region

#Region "CMYK"

#End Region

#End Region

End Class
