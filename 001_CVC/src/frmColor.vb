' Declares part of the frmColor form: WithEvents controls for a fourth set of ink names and
' concentrations, plus private fields, usable only inside the class, that hold color values,
' display toggles and settings for several color systems.
Option Explicit On


Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmColor
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblI4Name4 As System.Windows.Forms.Label
    Friend WithEvents lblI3Name4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the lbl prefix, these two are TextBox controls, so the concentrations they show can
    ''' be edited rather than only displayed; WithEvents lets Handles clauses bind to their events.
    ''' </summary>
    Friend WithEvents lblI2Conc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblI1Conc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblI1Name4 As System.Windows.Forms.Label
    Friend WithEvents lblI2Name4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Like every String field here, these hold Nothing until assigned.
    ''' </summary>
    Private sObs As String
    Private sRW As String
    Private RWv As ReferenceWhite.struct_ReferenceWhite
    Private XYZN As ColorSpace.struct_XYZ
    Private Whitev As System.Drawing.Color
    Private Blackv As System.Drawing.Color
    Private Greyv As System.Drawing.Color
    Private xyYN As ColorSpace.struct_xyY
    Private TCN As Planck.struct_ColorTemperature
    Private rgbfct As Single
    Private XYZC As ColorSpace.struct_XYZ
    Private myColor As System.Drawing.Color
    Private RGBC As ColorSpace.struct_RGB
    ''' <summary>
    ''' The Show flags start as False when the form is created, because VB sets Boolean fields to
    ''' False by default.
    ''' </summary>
    Private ShowXYZv As Boolean
    Private Showuvv As Boolean
    Private ShowLabLuvv As Boolean
    Private ShowLMSv As Boolean
    Private ShowWTIv As Boolean
    Private ShowLSv As Boolean
    Private WDIN As Boolean
    ''' <summary>
    ''' Single fields such as DC, TC and SC start at 0 until assigned.
    ''' </summary>
    Private DC As Single
    Private TC As Single
    Private SC As Single
    Private WMUNSELL As Boolean
    Private sMPatch As String
    Private WOSA As Boolean
    Private LOSA As Single
    Private gOSA As Single
    Private jOSA As Single
    Private WNCS As Boolean
    Private HC As String
    Private swC As Single
    Private cC As Single
    Private WOSTW As Boolean
    Private OSTWHue As Integer
    Private sOSTWPatch As String
    Private WCMY As Boolean
    Private Cyan As Single
    Private Magenta As Single
    Private Yellow As Single
    Private WKM As Boolean
    Private WKMS4 As Boolean
    Private InkName1 As String
    Private InkName2 As String
    Private InkName3 As String
    Private InkName4 As String
    Private InkConc1 As Single
    Private InkConc2 As Single
    Private InkConc3 As Single
    Private InkConc4 As Single
    Private sSaveFilePath As String
    ''' <summary>
    ''' INIZIO is the only Public field declared here, so code outside the class can read and set
    ''' it.
    ''' </summary>
    Public INIZIO As Boolean

End Class
