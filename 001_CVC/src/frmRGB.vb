' Shows a color's RGB values and a color swatch, starting from either an XYZ color with a white
' point or a ready-made RGB value. Each InitializefrmRGB overload stores its inputs in fields,
' records the source mode and calls GetAllInfo. GetAllInfo computes RGB only for XYZ input, then
' fills the labels and panel. Load wires the OK button to a shared close routine.
Partial Public Class frmRGB
    Private sObs As String
    Private sRW As String
    Private RWv As ReferenceWhite.struct_ReferenceWhite
    Private XYZN As ColorSpace.struct_XYZ
    Private Whitev, Grayv As Drawing.Color
    Private rgbfct As Single
    Private XYZC As ColorSpace.struct_XYZ
    Private myColor As Color
    Private RGBC As ColorSpace.struct_RGB
    ''' <summary>
    ''' Source mode: "1" means RGBC is computed from XYZC and XYZN, and "2" means RGBC was supplied
    ''' directly.
    ''' </summary>
    Private FromIngr As String
    Private Sub frmRGB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        AddHandler ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose
    End Sub
    Public Sub InitializefrmRGB(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal XYZColor As ColorSpace.struct_XYZ)
        FromIngr = CStr(1)
        sObs = sObserver
        sRW = sReferenceWhite
        RWv = ReferenceWhite.ReferenceWhite(sObs, sReferenceWhite)
        XYZN = RWv.CIEColorSystems.XYZ
        XYZC = XYZColor
        GetAllInfo()
    End Sub
    Public Sub InitializefrmRGB(ByVal sObserver As String, ByVal ReferenceWhite As ReferenceWhite.struct_ReferenceWhite, ByVal XYZColor As ColorSpace.struct_XYZ)
        FromIngr = CStr(1)
        sObs = sObserver
        RWv = ReferenceWhite
        XYZN = RWv.CIEColorSystems.XYZ
        XYZC = XYZColor
        GetAllInfo()
    End Sub
    ''' <summary>
    ''' Takes the white point as raw tristimulus values, so RWv and sRW keep whatever values they
    ''' already had.
    ''' </summary>
    Public Sub InitializefrmRGB(ByVal sObserver As String, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal XYZColor As ColorSpace.struct_XYZ)
        FromIngr = CStr(1)
        sObs = sObserver
        XYZN.X = Xn
        XYZN.Y = Yn
        XYZN.Z = Zn
        XYZC = XYZColor
        GetAllInfo()
    End Sub
    Public Sub InitializefrmRGB(ByVal RGBColor As ColorSpace.struct_RGB)
        FromIngr = CStr(2)
        RGBC = RGBColor
        GetAllInfo()
    End Sub
    ''' <summary>
    ''' Relies on an overload having set the fields first. For XYZ input, the RGB factor comes from
    ''' the white point before XYZC is converted.
    ''' </summary>
    Private Sub GetAllInfo()
        If FromIngr <> 2 Then
            rgbfct = ColorSpace.RGBFactor(sObs, XYZN.X, XYZN.Y, XYZN.Z)
            RGBC = ColorSpace.ConvertXYZToRGBMonitor(sObs, XYZC.X, XYZC.Y, XYZC.Z, rgbfct)
        End If

        lblR.Text = CStr(RGBC.R)
        lblG.Text = CStr(RGBC.G)
        lblB.Text = CStr(RGBC.B)
        ' Color.FromArgb throws if any component falls outside 0 to 255.
        myColor = Color.FromArgb(RGBC.R, RGBC.G, RGBC.B)
        PanelColore.BackColor = myColor
        ' Both indicators are set on every call, so reusing the form never leaves a stale Faked
        ' marker visible.
        If RGBC.Faked = True Then
            lblFC.Visible = True
            SimC.Visible = True
        Else
            lblFC.Visible = False
            SimC.Visible = False
        End If
    End Sub
End Class
