' Partial Windows Forms class that declares the form's designer controls and its colour data. The
' controls are a radio button, panels, a picture box, labels and a horizontal scroll bar. The
' fields hold a reference white, XYZ, xyY, L*a*b* and LHabCab values for two colours, plus a
' difference result and its settings. None of these fields gets an initial value here.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RBNonvis As System.Windows.Forms.RadioButton
    Friend WithEvents PanelLabels As System.Windows.Forms.Panel
    Friend WithEvents SimS As System.Windows.Forms.PictureBox
    Friend WithEvents lblFS As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents LabelSeparation As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents SBSeparation As System.Windows.Forms.HScrollBar
    Friend WithEvents PanelSeparation As System.Windows.Forms.Panel


#Region "Form variables"
    Private FromIngr As String
#End Region


    Dim sObs As String
    Dim sRW As String
    Dim rgbfct As Single

    Dim RWv As ReferenceWhite.struct_ReferenceWhite

    Dim XYZN As ColorSpace.struct_XYZ
    Dim XYZSt As ColorSpace.struct_XYZ
    Dim XYZBc As ColorSpace.struct_XYZ

    Dim xyYN As ColorSpace.struct_xyY
    Dim Greyv As Color
    Dim LabstSt As ColorSpace.struct_Labstar
    Dim LabstBc As ColorSpace.struct_Labstar

    Dim LHabCabstSt As ColorSpace.struct_LHabCabstar
    Dim LHabCabstBc As ColorSpace.struct_LHabCabstar

    Dim DEV As ColorSpace.struct_DE
    Dim wDES As ColorSpace.struct_DESetting

    Dim sSaveFilePath As String
    ''' <summary>
    ''' As a Const, this value is fixed at compile time and cannot be changed at run time.
    ''' </summary>
    Const Oleari As Boolean = False

    ''' <summary>
    ''' This is the only Public field, so code outside the form can read and set it.
    ''' </summary>
    Public INIZIO As Boolean

End Class
