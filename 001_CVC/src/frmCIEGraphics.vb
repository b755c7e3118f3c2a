' Declares the state of a Windows Forms form: panels that pair read-out text boxes with caption
' labels, and private fields for bitmaps, a reference white and colour values. Each field here is
' only declared, so it starts as Nothing, False, zero or a default structure until assigned.
' Option Strict On makes the class reject implicit narrowing conversions and late binding, so
' Single, String and Color values must be converted explicitly.
Option Strict On

Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

''' <summary>
''' Classe <c>frmCIEGraphics</c>
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCIEGraphics
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of the class attach to these controls' events through Handles
    ''' clauses, and Friend exposes the controls to the whole assembly; this panel groups three text
    ''' boxes with three labels.
    ''' </summary>
    Friend WithEvents POSA As System.Windows.Forms.Panel
    Friend WithEvents lbljOSA As System.Windows.Forms.TextBox
    Friend WithEvents lblgOSA As System.Windows.Forms.TextBox
    Friend WithEvents lblLOSA As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the lbl prefix, the cyan, magenta and yellow fields are TextBox controls rather than
    ''' Labels.
    ''' </summary>
    Friend WithEvents PCMY As System.Windows.Forms.Panel
    Friend WithEvents lblYellow As System.Windows.Forms.TextBox
    Friend WithEvents lblMagenta As System.Windows.Forms.TextBox
    Friend WithEvents lblCyan As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents POSTW As System.Windows.Forms.Panel
    Friend WithEvents lblPatchName As System.Windows.Forms.TextBox
    Friend WithEvents lblHue As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Two concentration text boxes pair with two name labels here, while PKMS4 repeats the same
    ''' layout for four.
    ''' </summary>
    Friend WithEvents PKM As System.Windows.Forms.Panel
    Friend WithEvents lblI2Conc As System.Windows.Forms.TextBox
    Friend WithEvents lblI1Conc As System.Windows.Forms.TextBox
    Friend WithEvents lblI1Name As System.Windows.Forms.Label
    Friend WithEvents lblI2Name As System.Windows.Forms.Label
    Friend WithEvents PKMS4 As System.Windows.Forms.Panel
    Friend WithEvents lblI4Conc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblI3Conc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblI4Name4 As System.Windows.Forms.Label
    Friend WithEvents lblI3Name4 As System.Windows.Forms.Label
    Friend WithEvents lblI2Conc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblI1Conc4 As System.Windows.Forms.TextBox
    Friend WithEvents lblI1Name4 As System.Windows.Forms.Label
    Friend WithEvents lblI2Name4 As System.Windows.Forms.Label

#Region " Private Declarations "
    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Private Showuvv As Boolean
    Private ShowLabLuvv As Boolean
    ''' <summary>
    ''' There are eleven Bitmap fields, each Nothing until assigned, and Bitmap implements
    ''' IDisposable.
    ''' </summary>
    Private OffBMPCD As System.Drawing.Bitmap
    Private OffBMPLab As System.Drawing.Bitmap
    Private OffBMPLuv As System.Drawing.Bitmap
    Private OffBMPBarY As System.Drawing.Bitmap
    Private OffBMPBarLst As System.Drawing.Bitmap
    Private OffBMPBarD As System.Drawing.Bitmap
    Private OffBMPBarV As System.Drawing.Bitmap
    Private OffBMPBarLOSA As System.Drawing.Bitmap
    Private OffBMPBarCyan As System.Drawing.Bitmap
    Private OffBMPBarMagenta As System.Drawing.Bitmap
    Private OffBMPBarYellow As System.Drawing.Bitmap
    ''' <summary>
    ''' One statement declares both sObs and sRW as String.
    ''' </summary>
    Private sObs, sRW As String
    ''' <summary>
    ''' The reference white is kept together with the XYZN and xyYn structures declared below it.
    ''' </summary>
    Private RWv As ReferenceWhite.struct_ReferenceWhite
    Private XYZN As ColorSpace.struct_XYZ
    Private xyYn As ColorSpace.struct_xyY
    Private Whitev As System.Drawing.Color
    Private Greyv As System.Drawing.Color
    Private rgbfct As Single
    ''' <summary>
    ''' The C-suffixed fields hold a colour in four structures: XYZ, xyY, L*a*b* and L*u*v*.
    ''' </summary>
    Private XYZC As ColorSpace.struct_XYZ
    Private xyYC As ColorSpace.struct_xyY
    Private LabstC As ColorSpace.struct_Labstar
    Private LuvstC As ColorSpace.struct_Luvstar
    Private myColor As System.Drawing.Color
    Private sSaveFilePath As String
    Private tmpSBMP As Bitmap
#End Region 'Private Declarations
End Class
