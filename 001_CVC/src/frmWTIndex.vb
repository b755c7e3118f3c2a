' Shows a colour's whiteness and tint indices against a white point on a form. Each
' InitializefrmWTI overload fills the shared observer, white XYZ and sample XYZ fields, then calls
' GetAllInfo to compute the indices and fill the labels. Load passes the form to AdjustForm, hides
' its icon and wires ButtonOK's Click to frmClose.
Imports System.Windows.Forms
Imports Base.Observer
Imports Studies.ColorRenderingIndex
Imports Base.ColorSpace
Imports Base.ReferenceWhite

Public Class frmWTIndex

#Region "Friend Custom sub,function..."
    Private Sub frmWTIndex_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call AdjustForm(Me)
        ShowIcon = False
        AddHandler ButtonOK.Click, AddressOf frmClose
    End Sub
#End Region

#Region "All Custom Sub,Function... ReadOnly Sub,Function..."
    Private sObs As String
    Private sRW As String
    Private RWv As struct_ReferenceWhite
    Private XYZN As struct_XYZ
    Private XYZC As struct_XYZ
    Private WTIv As struct_WTI
    Public Sub InitializefrmWTI(sObserver As String, sReferenceWhite As String, XYZColor As struct_XYZ)
        sObs = sObserver
        sRW = sReferenceWhite
        ' The reference white is looked up by observer and name, and its XYZ becomes the white
        ' point.
        RWv = ReferenceWhite.ReferenceWhite(sObs, sReferenceWhite)
        XYZN = RWv.CIEColorSystems.XYZ
        XYZC = XYZColor
        Call GetAllInfo()
    End Sub
    Public Sub InitializefrmWTI(sObserver As String, ReferenceWhite As struct_ReferenceWhite, XYZColor As struct_XYZ)
        sObs = sObserver
        RWv = ReferenceWhite
        XYZN = RWv.CIEColorSystems.XYZ
        XYZC = XYZColor
        Call GetAllInfo()
    End Sub
    Public Sub InitializefrmWTI(sObserver As String, Xn As Single, Yn As Single, Zn As Single, XYZColor As struct_XYZ)
        sObs = sObserver
        ' Only the white XYZ is set here, so RWv and sRW keep whatever an earlier call left;
        ' GetAllInfo reads neither.
        XYZN.X = Xn
        XYZN.Y = Yn
        XYZN.Z = Zn
        XYZC = XYZColor
        Call GetAllInfo()
    End Sub
    Private Sub GetAllInfo()
        GBValori.Text = "Whiteness and Tint Index - " & sObs & " Observer"
        WTIv = ColorSpace.CalculateWTIndex(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
        ' The numeric index values become label text through VB's implicit conversion to String.
        lblW.Text = WTIv.WhitenessIndex
        lblTW.Text = WTIv.TintIndex

        ' An exact match on this observer string switches the subscripts to the 10° form. The
        ' designer hides "F10" and labels the tint "W", and any other observer gets those
        ' defaults back.
        If sObs = "CIE '64" Then
            pendice1.Visible = True
            pendice2.Text = "W,10"
        Else
            pendice1.Visible = False
            pendice2.Text = "W"
        End If
    End Sub
#End Region

End Class
