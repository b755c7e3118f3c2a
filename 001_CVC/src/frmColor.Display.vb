' Shows one colour, given as XYZ values against a reference white, converted into several colour
' spaces on a form, together with on-screen swatches of the colour, the white, the black and an
' adjustable grey. A caller sets the Show properties and then calls one InitializefrmColor
' overload. That call stores the observer, white point and colour in shared fields and runs
' GetAllInfo to fill the value panels; the Load handler later paints the swatches from those same
' fields. The optional Write methods record values from other colour systems, both to display them
' and to pass them on when the diagram window is opened.
Imports System
Imports System.Math
Imports CVC.ColorSpace
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Partial Public Class frmColor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form is first shown. InitializefrmColor must already have set sObs, XYZN, XYZC
    ''' and rgbfct, and ShowWTIndex and ShowLightSource must already be set, because the swatch
    ''' routines called here read all of them.
    ''' </summary>
    Private Sub frmColor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Monitor.AdjustForm(Me)

        Me.ShowIcon = False
        ' The OK button's click goes to a shared close routine rather than to a handler in this
        ' class.
        AddHandler Me.ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose
        Me.SaveFileDialog1.Filter = "CVC files (*.cvc)|*.cvc;"

        ' GetGrey and GetWhite both set lblFS and SimS. With this order, the black swatch's Faked
        ' flag decides what those labels show once loading is done.
        GetGrey()
        GetWhite()
        GetColor()
        ' Until INIZIO is True, text changes on LabelGrigio do not recompute the grey swatch. It
        ' is raised only after the three swatches have been painted once.
        INIZIO = True
        ' Assigning Value from code does not raise the Scroll event, so ScrollBarGrigio_Scroll
        ' does not run for this assignment.
        ScrollBarGrigio.Value = 33

    End Sub

#Region "Pendici"
    ''' <summary>
    ''' Returns every observer-dependent label to a neutral state: all 24 suffix labels are hidden
    ''' and the XYZ, xy, LMS and lms captions are unprimed. VisualizzaPendici calls this first, so
    ''' labelling from an earlier observer never survives a re-initialisation.
    ''' </summary>
    Private Sub ResettaPendici()

        pendice1.Visible = False
        pendice2.Visible = False
        pendice3.Visible = False
        pendice4.Visible = False
        pendice5.Visible = False
        pendice6.Visible = False
        pendice7.Visible = False
        pendice8.Visible = False
        pendice9.Visible = False
        pendice10.Visible = False
        pendice11.Visible = False
        pendice12.Visible = False
        pendice13.Visible = False
        pendice14.Visible = False
        Pendice15.Visible = False
        Pendice16.Visible = False
        pendice17.Visible = False
        pendice18.Visible = False
        pendice19.Visible = False
        pendice20.Visible = False
        pendice21.Visible = False
        pendice22.Visible = False
        pendice23.Visible = False
        pendice24.Visible = False
        lblXl.Text = "X"
        lblYl.Text = "Y"
        LblZl.Text = "Z"
        lblxpl.Text = "x"
        lblypl.Text = "y"
        lblxls.Text = "x"
        lblyls.Text = "y"
        lblLf.Text = "L"
        lblMf.Text = "M"
        lblSf.Text = "S"
        lbllcc.Text = "l"
        lblmcc.Text = "m"
        lblscc.Text = "s"

    End Sub

    ''' <summary>
    ''' Sets the suffix text for the CIE observers: none for CIE '31, "10" for CIE '64, and "SDO" or
    ''' "SDO,10" for the SDO variants. Labels are shown only when a suffix was written; any other
    ''' sObs leaves VisibilitàPendici False and changes nothing.
    ''' </summary>
    Private Sub SetPendiciCIE()

        Dim VisibilitàPendici As Boolean

        Select Case sObs
            Case "CIE '31"
                VisibilitàPendici = False
            Case "CIE '64"
                VisibilitàPendici = True
                pendice1.Text = "10"
                pendice2.Text = "10"
                pendice3.Text = "10"
                pendice4.Text = "10"
                pendice5.Text = "10"
                pendice6.Text = "10"
                pendice7.Text = "10"
                pendice8.Text = "10"
                pendice9.Text = "10"
                pendice10.Text = "10"
                pendice11.Text = "10"
                pendice12.Text = "10"
                pendice13.Text = "10"
                pendice14.Text = "10"
                Pendice15.Text = "10"
                Pendice16.Text = "10"
                pendice17.Text = "10"
                pendice18.Text = "10"
                pendice19.Text = "10"
                pendice20.Text = "10"
                pendice21.Text = "10"
                pendice22.Text = "10"
                pendice23.Text = "10"
                pendice24.Text = "10"
            Case "CIE SDO '31"
                VisibilitàPendici = True
                pendice1.Text = "SDO"
                pendice2.Text = "SDO"
                pendice3.Text = "SDO"
                pendice4.Text = "SDO"
                pendice5.Text = "SDO"
                pendice6.Text = "SDO"
                pendice7.Text = "SDO"
                pendice8.Text = "SDO"
                pendice9.Text = "SDO"
                pendice10.Text = "SDO"
                pendice11.Text = "SDO"
                pendice12.Text = "SDO"
                pendice13.Text = "SDO"
                pendice14.Text = "SDO"
                Pendice15.Text = "SDO"
                Pendice16.Text = "SDO"
                pendice17.Text = "SDO"
                pendice18.Text = "SDO"
                pendice19.Text = "SDO"
                pendice20.Text = "SDO"
                pendice21.Text = "SDO"
                pendice22.Text = "SDO"
                pendice23.Text = "SDO"
                pendice24.Text = "SDO"
            Case "CIE SDO '64"
                VisibilitàPendici = True
                pendice1.Text = "SDO,10"
                pendice2.Text = "SDO,10"
                pendice3.Text = "SDO,10"
                pendice4.Text = "SDO,10"
                pendice5.Text = "SDO,10"
                pendice6.Text = "SDO,10"
                pendice7.Text = "SDO,10"
                pendice8.Text = "SDO,10"
                pendice9.Text = "SDO,10"
                pendice10.Text = "SDO,10"
                pendice11.Text = "SDO,10"
                pendice12.Text = "SDO,10"
                pendice13.Text = "SDO,10"
                pendice14.Text = "SDO,10"
                Pendice15.Text = "SDO,10"
                Pendice16.Text = "SDO,10"
                pendice17.Text = "SDO,10"
                pendice18.Text = "SDO,10"
                pendice19.Text = "SDO,10"
                pendice20.Text = "SDO,10"
                pendice21.Text = "SDO,10"
                pendice22.Text = "SDO,10"
                pendice23.Text = "SDO,10"
                pendice24.Text = "SDO,10"
        End Select
        If VisibilitàPendici = True Then
            pendice1.Visible = True
            pendice2.Visible = True
            pendice3.Visible = True
            pendice4.Visible = True
            pendice5.Visible = True
            pendice6.Visible = True
            pendice7.Visible = True
            pendice8.Visible = True
            pendice9.Visible = True
            pendice10.Visible = True
            pendice11.Visible = True
            pendice12.Visible = True
            pendice13.Visible = True
            pendice14.Visible = True
            Pendice15.Visible = True
            Pendice16.Visible = True
            pendice17.Visible = True
            pendice18.Visible = True
            pendice19.Visible = True
            pendice20.Visible = True
            pendice21.Visible = True
            pendice22.Visible = True
            pendice23.Visible = True
            pendice24.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For VOS, the suffixes stay hidden and the thirteen captions are primed instead. For SS2, the
    ''' first 18 suffixes read "F" and the last six are blank; for SS10 they read "F,10" and "10".
    ''' All 24 labels are made visible for SS2 and SS10, including the blank ones.
    ''' </summary>
    Private Sub SetPendiciFund()
        Dim VisibilitàPendici As Boolean

        Select Case sObs
            Case "VOS XYZ", "VOS LMS"
                VisibilitàPendici = False
                lblXl.Text = "X'"
                lblYl.Text = "Y'"
                LblZl.Text = "Z'"
                lblxpl.Text = "x'"
                lblypl.Text = "y'"
                lblxls.Text = "x'"
                lblyls.Text = "y'"
                lblLf.Text = "L'"
                lblMf.Text = "M'"
                lblSf.Text = "S'"
                lbllcc.Text = "l'"
                lblmcc.Text = "m'"
                lblscc.Text = "s'"
            Case "SS2 XYZ", "SS2 LMS"
                VisibilitàPendici = True
                pendice1.Text = "F"
                pendice2.Text = "F"
                pendice3.Text = "F"
                pendice4.Text = "F"
                pendice5.Text = "F"
                pendice6.Text = "F"
                pendice7.Text = "F"
                pendice8.Text = "F"
                pendice9.Text = "F"
                pendice10.Text = "F"
                pendice11.Text = "F"
                pendice12.Text = "F"
                pendice13.Text = "F"
                pendice14.Text = "F"
                Pendice15.Text = "F"
                Pendice16.Text = "F"
                pendice17.Text = "F"
                pendice18.Text = "F"
                pendice19.Text = ""
                pendice20.Text = ""
                pendice21.Text = ""
                pendice22.Text = ""
                pendice23.Text = ""
                pendice24.Text = ""
            Case "SS10 XYZ", "SS10 LMS"
                VisibilitàPendici = True
                pendice1.Text = "F,10"
                pendice2.Text = "F,10"
                pendice3.Text = "F,10"
                pendice4.Text = "F,10"
                pendice5.Text = "F,10"
                pendice6.Text = "F,10"
                pendice7.Text = "F,10"
                pendice8.Text = "F,10"
                pendice9.Text = "F,10"
                pendice10.Text = "F,10"
                pendice11.Text = "F,10"
                pendice12.Text = "F,10"
                pendice13.Text = "F,10"
                pendice14.Text = "F,10"
                Pendice15.Text = "F,10"
                Pendice16.Text = "F,10"
                pendice17.Text = "F,10"
                pendice18.Text = "F,10"
                pendice19.Text = "10"
                pendice20.Text = "10"
                pendice21.Text = "10"
                pendice22.Text = "10"
                pendice23.Text = "10"
                pendice24.Text = "10"
        End Select

        If VisibilitàPendici = True Then
            pendice1.Visible = True
            pendice2.Visible = True
            pendice3.Visible = True
            pendice4.Visible = True
            pendice5.Visible = True
            pendice6.Visible = True
            pendice7.Visible = True
            pendice8.Visible = True
            pendice9.Visible = True
            pendice10.Visible = True
            pendice11.Visible = True
            pendice12.Visible = True
            pendice13.Visible = True
            pendice14.Visible = True
            Pendice15.Visible = True
            Pendice16.Visible = True
            pendice17.Visible = True
            pendice18.Visible = True
            pendice19.Visible = True
            pendice20.Visible = True
            pendice21.Visible = True
            pendice22.Visible = True
            pendice23.Visible = True
            pendice24.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the suffix labels for the current sObs and titles the values group box. The XYZ and
    ''' LMS variants of each observer share one labelling routine, and only the title tells them
    ''' apart. For example, "SS2 LMS" gives "Colour specification - Stockman-Sharpe Observer". An
    ''' unrecognised sObs leaves sObsName empty while the rest of the title is still written.
    ''' </summary>
    Private Sub VisualizzaPendici()
        Dim sObsName As String = ""
        ResettaPendici()
        Select Case sObs
            Case "CIE '31"
                sObsName = "CIE '31"
                SetPendiciCIE()
            Case "CIE '64"
                sObsName = "CIE '64"
                SetPendiciCIE()
            Case "CIE SDO '31"
                sObsName = "CIE SDO '31"
                SetPendiciCIE()
            Case "CIE SDO '64"
                sObsName = "CIE SDO '64"
                SetPendiciCIE()
            Case "VOS XYZ", "VOS LMS"
                sObsName = "VOS"
                SetPendiciFund()
            Case "SS2 XYZ", "SS2 LMS"
                If sObs = "SS2 XYZ" Then
                    sObsName = "fund CIE 2°"
                Else
                    sObsName = "Stockman-Sharpe"
                End If
                SetPendiciFund()
            Case "SS10 XYZ", "SS10 LMS"
                If sObs = "SS10 XYZ" Then
                    sObsName = "fund CIE 10°"
                Else
                    sObsName = "Stockman-Sharpe 10°"
                End If
                SetPendiciFund()
        End Select
        GBValori.Text = "Colour specification - " & sObsName & " Observer"
    End Sub
#End Region

#Region "Subroutines Accessible to the Other Forms"

    ''' <summary>
    ''' This overload looks up the reference white by name for the chosen observer, keeping the name
    ''' in sRW and the resulting record in RWv. The white point XYZN comes from that record. The
    ''' Show properties must be set before this call, since GetAllInfo reads them.
    ''' </summary>
    Public Sub InitializefrmColor _
        (ByVal sObserver As String, _
        ByVal sReferenceWhite As String, _
        ByVal XYZColor As struct_XYZ)

        Dim CIECSv As ColorSpace.struct_CIEColorSystems

        sObs = sObserver
        sRW = sReferenceWhite
        RWv = ReferenceWhite.ReferenceWhite(sObs, sReferenceWhite)
        CIECSv = RWv.CIEColorSystems
        XYZN = CIECSv.XYZ
        XYZC = XYZColor

        GetAllInfo()

    End Sub

    ''' <summary>
    ''' Takes an already resolved reference-white record; it sets RWv and XYZN but leaves sRW as it
    ''' was.
    ''' </summary>
    Public Sub InitializefrmColor _
          (ByVal sObserver As String, _
          ByVal ReferenceWhite As ReferenceWhite.struct_ReferenceWhite, _
          ByVal XYZColor As struct_XYZ)

        Dim CIECSv As ColorSpace.struct_CIEColorSystems
        sObs = sObserver
        RWv = ReferenceWhite
        CIECSv = RWv.CIEColorSystems
        XYZN = CIECSv.XYZ
        XYZC = XYZColor

        GetAllInfo()

    End Sub

    ''' <summary>
    ''' Takes the white point directly as three numbers; RWv and sRW are not touched, so only XYZN
    ''' carries the white.
    ''' </summary>
    Public Sub InitializefrmColor _
           (ByVal sObserver As String, _
           ByVal Xn As Single, _
           ByVal Yn As Single, _
           ByVal Zn As Single, _
           ByVal XYZColor As struct_XYZ)

        sObs = sObserver
        XYZN.X = Xn
        XYZN.Y = Yn
        XYZN.Z = Zn
        XYZC = XYZColor

        GetAllInfo()

    End Sub

#End Region

    ''' <summary>
    ''' Fills the numeric panels from XYZC and XYZN. It first derives rgbfct from the white point,
    ''' which GetGrey and GetColor later pass to the monitor conversion, and then relabels for the
    ''' observer. Each GoTo skips one section when its Show flag is False, leaving that panel's
    ''' visibility unchanged; the last check exits instead. Values are rounded to four decimals and
    ''' reach Text through implicit conversion.
    ''' </summary>
    Private Sub GetAllInfo()

        Dim xyYv As struct_xyY
        Dim xyzccv As struct_xyzcc
        Dim Labstarv As struct_Labstar
        Dim Luvstarv As struct_Luvstar
        Dim LHabCabstarv As struct_LHabCabstar
        Dim LHuvCuvstarv As struct_LHuvCuvstar
        Dim LMSv As struct_LMS
        Dim lmsccv As struct_lmscc
        Dim uvapostrv As struct_uvapostr
        Dim CTv As Planck.struct_ColorTemperature

        rgbfct = RGBFactor(sObs, XYZN.X, XYZN.Y, XYZN.Z)

        VisualizzaPendici()

        ' Colour temperature is computed only for the CIE '31 observer; for every other observer,
        ' GBPlanck is not made visible here.
        If sObs = "CIE '31" Then
            xyYv = ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)
            CTv = Planck.CalculateColorTemperature(sObs, xyYv.x, xyYv.y)
            GBPlanck.Visible = True
            ' When LIM05 is True, PanelTCsim replaces the temperature panel. Otherwise the text is
            ' "> 25000 K" if O25000 is set, "< 800 K" if U800 is non-zero, and Tc with " K" in
            ' every other case; O25000 is checked first.
            If CTv.LIM05 = True Then
                PanelTC.Visible = False
                PanelTCsim.Visible = True
            Else
                PanelTC.Visible = True
                PanelTCsim.Visible = False
                If CTv.O25000 = True Then lblTC.Text = "> 25000 K" _
                Else If CTv.U800 <> 0 Then lblTC.Text = "< 800 K" _
                Else lblTC.Text = CTv.Tc & " K"
            End If
        End If

        If ShowXYZv = False Then GoTo seguente1

        ' XYZ and its xyz chromaticity need no white point.
        xyzccv = ConvertXYZToxyzcc(XYZC.X, XYZC.Y, XYZC.Z)
        lblYBig.Text = Round(XYZC.Y, 4)
        lblXt.Text = Round(XYZC.X, 4)
        lblZt.Text = Round(XYZC.Z, 4)
        lblxch.Text = Round(xyzccv.xcc, 4)
        lblych.Text = Round(xyzccv.ycc, 4)
        PXYZ.Visible = True

seguente1:
        If ShowLabLuvv = False Then GoTo seguente2

        ' Lab, Luv and both hue/chroma forms are relative to the white XYZN. Hue angles get a
        ' degree sign, so a Hab of 123.45678 is shown as 123.4568°.
        Labstarv = ConvertXYZToLabstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
        lblLstar.Text = Round(Labstarv.Lstar, 4)
        lblastar.Text = Round(Labstarv.astar, 4)
        lblbstar.Text = Round(Labstarv.bstar, 4)
        Luvstarv = ConvertXYZToLuvstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
        lblustar.Text = Round(Luvstarv.ustar, 4)
        lblvstar.Text = Round(Luvstarv.vstar, 4)
        LHabCabstarv = ConvertXYZToLHabCabstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
        lblhab.Text = Round(LHabCabstarv.Hab, 4) & "°"
        lblCabstar.Text = Round(LHabCabstarv.Cabstar, 4)
        LHuvCuvstarv = ConvertXYZToLHuvCuvstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
        lblhuv.Text = Round(LHuvCuvstarv.Huv, 4) & "°"
        lblCuvstar.Text = Round(LHuvCuvstarv.Cuvstar, 4)
        PLAB.Visible = True
seguente2:
        If ShowLMSv = False Then GoTo seguente3

        ' LMS and lms are passed the observer but not the white point.
        LMSv = ConvertXYZToLMS(sObs, XYZC.X, XYZC.Y, XYZC.Z)
        lblL.Text = Round(LMSv.L, 4)
        lblM.Text = Round(LMSv.M, 4)
        lblS.Text = Round(LMSv.S, 4)
        lmsccv = ConvertXYZTolmscc(sObs, XYZC.X, XYZC.Y, XYZC.Z)
        lbllc.Text = Round(lmsccv.lcc, 4)
        lblmc.Text = Round(lmsccv.mcc, 4)
        lblsc.Text = Round(lmsccv.scc, 4)
        PLMS.Visible = True

seguente3:
        If Showuvv = False Then Exit Sub

        ' u' and v' are computed from the colour alone.
        uvapostrv = ConvertXYZTouvapostr(XYZC.X, XYZC.Y, XYZC.Z)
        lbluap.Text = Round(uvapostrv.uapostr, 4)
        lblvap.Text = Round(uvapostrv.vapostr, 4)
        Puv.Visible = True

    End Sub

#Region "Elementi accessibili"

    ''' <summary>
    ''' The Show properties only store flags. They take effect when GetAllInfo or the Load handler
    ''' runs, so they must be set before InitializefrmColor or before the form is shown.
    ''' </summary>
    Public WriteOnly Property ShowXYZ() As Boolean
        Set(ByVal Value As Boolean)
            ShowXYZv = Value
        End Set
    End Property

    Public WriteOnly Property Showuv() As Boolean
        Set(ByVal Value As Boolean)
            Showuvv = Value
        End Set
    End Property

    Public WriteOnly Property ShowLABLUV() As Boolean
        Set(ByVal Value As Boolean)
            ShowLabLuvv = Value
        End Set
    End Property

    Public WriteOnly Property ShowLMS() As Boolean
        Set(ByVal Value As Boolean)
            ShowLMSv = Value
        End Set
    End Property

    ''' <summary>
    ''' Read only in GetWhite, so it matters only if set before the form loads.
    ''' </summary>
    Public WriteOnly Property ShowWTIndex() As Boolean
        Set(ByVal Value As Boolean)
            ShowWTIv = Value
        End Set
    End Property

    Public WriteOnly Property ShowLightSource() As Boolean
        Set(ByVal Value As Boolean)
            ShowLSv = Value
        End Set
    End Property

    ''' <summary>
    ''' Hides the swatches, the grey slider panel, the diagram button and the labels, then shrinks
    ''' the form to 430 by 310 pixels so that only the value panels remain.
    ''' </summary>
    Public Sub HideColorPanels()
        PanelBianco.Visible = False
        PanelGrigio.Visible = False
        PanelNero.Visible = False
        PanelBarra.Visible = False
        ButtonDiagrammi.Visible = False
        PanelLabels.Visible = False
        Me.Size = New Drawing.Size(430, 310)
    End Sub

#End Region

    ''' <summary>
    ''' Paints the white swatch from XYZN and the black swatch from XYZ 0,0,0. Unlike GetGrey and
    ''' GetColor, it calls the monitor conversion without rgbfct. Color.FromArgb throws unless each
    ''' component lies from 0 to 255, so the conversion must stay in that range.
    ''' </summary>
    Private Sub GetWhite()

        Dim RGBNv, RGBBv As struct_RGB
        Dim WhiteColorv, BlackColorv As Color

        RGBNv = ConvertXYZToRGBMonitor(sObs, XYZN.X, XYZN.Y, XYZN.Z)
        WhiteColorv = Color.FromArgb(RGBNv.R, RGBNv.G, RGBNv.B)
        RGBBv = ConvertXYZToRGBMonitor(sObs, 0, 0, 0)
        BlackColorv = Color.FromArgb(RGBBv.R, RGBBv.G, RGBBv.B)

        Whitev = WhiteColorv
        Blackv = BlackColorv
        PanelBianco.BackColor = Whitev
        PanelNero.BackColor = Blackv

        ' Only the black conversion's Faked flag drives lblFS and SimS here; the white's is not
        ' consulted.
        If RGBBv.Faked = True Then
            lblFS.Visible = True
            SimS.Visible = True
        Else
            lblFS.Visible = False
            SimS.Visible = False
        End If

        ' ButtonWTI is shown here and never hidden, so it keeps its designer visibility when
        ' ShowWTIv is False.
        If ShowWTIv = True Then ButtonWTI.Visible = True

        ' The light-source group, showing the white's x and y rounded to four decimals, appears
        ' only when ShowLSv is True; otherwise xyYN is not updated.
        If ShowLSv = False Then Exit Sub

        xyYN = ConvertXYZToxyY(XYZN.X, XYZN.Y, XYZN.Z)
        lblxN.Text = Round(xyYN.x, 4)
        lblyN.Text = Round(xyYN.y, 4)
        GBLight.Visible = True

    End Sub

    ''' <summary>
    ''' Builds the grey as the white point scaled by the scroll bar value taken as a percentage.
    ''' With XYZN.Y = 100 and a value of 33, Yg = 100 / 100 * 33 = 33; X and Z scale alike, so the
    ''' grey keeps the white's chromaticity.
    ''' </summary>
    Private Sub GetGrey()
        Dim Xg, Yg, Zg As Single
        Dim RGBGv As struct_RGB
        Dim GreyColorv As Color

        Xg = XYZN.X / 100 * ScrollBarGrigio.Value
        Yg = XYZN.Y / 100 * ScrollBarGrigio.Value
        Zg = XYZN.Z / 100 * ScrollBarGrigio.Value
        RGBGv = ConvertXYZToRGBMonitor(sObs, Xg, Yg, Zg, rgbfct)
        GreyColorv = Color.FromArgb(RGBGv.R, RGBGv.G, RGBGv.B)

        Greyv = GreyColorv
        PanelGrigio.BackColor = Greyv

        ' Overwrites whatever lblFS and SimS state an earlier GetWhite call left.
        If RGBGv.Faked = True Then
            lblFS.Visible = True
            SimS.Visible = True
        Else
            lblFS.Visible = False
            SimS.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Converts the colour with rgbfct and keeps both the RGB record and the Color in fields; the
    ''' same colour fills all three picture boxes.
    ''' </summary>
    Private Sub GetColor()
        RGBC = ConvertXYZToRGBMonitor(sObs, XYZC.X, XYZC.Y, XYZC.Z, rgbfct)
        myColor = Color.FromArgb(RGBC.R, RGBC.G, RGBC.B)
        PictureBoxColore1.BackColor = myColor
        PictureBoxColore2.BackColor = myColor
        PictureBoxColore3.BackColor = myColor

        If RGBC.Faked = True Then
            lblFC.Visible = True
            SimC.Visible = True
        Else
            lblFC.Visible = False
            SimC.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the new position into Value and mirrors it in LabelGrigio, whose TextChanged handler
    ''' then recomputes the grey.
    ''' </summary>
    Private Sub ScrollBarGrigio_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ScrollBarGrigio.Value = e.NewValue
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub

    ''' <summary>
    ''' Ignored until the Load handler sets INIZIO, so no grey is computed before the swatches are
    ''' first painted.
    ''' </summary>
    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        If INIZIO = False Then Exit Sub
        GetGrey()
    End Sub

    ''' <summary>
    ''' Opens a modal diagram window chosen by observer: the six VOS, SS2 and SS10 variants get
    ''' frmFundGraphics, and every other value gets frmCIEGraphics. A form shown with ShowDialog is
    ''' not disposed on closing, hence the explicit Dispose after each.
    ''' </summary>
    Private Sub ButtonDiagrammi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDiagrammi.Click

        Select Case sObs

            Case "VOS LMS", "SS2 LMS", "SS10 LMS", "VOS XYZ", "SS2 XYZ", "SS10 XYZ"

                Dim frmFundGraphicsv As New frmFundGraphics

                frmFundGraphicsv.InitializefrmVOSGraphics(sObs, XYZN.X, XYZN.Y, XYZN.Z, XYZC)

                frmFundGraphicsv.ShowDialog()
                frmFundGraphicsv.Dispose()

            Case Else

                Dim frmCIEGraphicsv As New frmCIEGraphics

                ' The Show flags are passed before InitializefrmCIEGraphics. Each W flag that is
                ' True forwards the values stored for that colour system, so the diagram can show
                ' them too.
                frmCIEGraphicsv.ShowLABLUV = ShowLabLuvv
                frmCIEGraphicsv.Showuv = Showuvv
                frmCIEGraphicsv.InitializefrmCIEGraphics(sObs, XYZN.X, XYZN.Y, XYZN.Z, XYZC)
                If WDIN = True Then frmCIEGraphicsv.WriteDIN(DC, TC, SC)
                If WMUNSELL = True Then frmCIEGraphicsv.WriteMunsell(sMPatch)
                If WOSA = True Then frmCIEGraphicsv.WriteOSA(LOSA, gOSA, jOSA)
                If WNCS = True Then frmCIEGraphicsv.WriteNCS(HC, swC, cC)
                If WOSTW = True Then frmCIEGraphicsv.WriteOSTW(OSTWHue, sOSTWPatch)
                If WCMY = True Then frmCIEGraphicsv.WriteCMY(Cyan, Magenta, Yellow)
                If WKM = True Then frmCIEGraphicsv.WriteKM(InkName1, InkConc1, InkName2, InkConc2)
                If WKMS4 = True Then frmCIEGraphicsv.WriteKMS4(InkName1, InkConc1, InkName2, InkConc2, InkName3, InkConc3, InkName4, InkConc4)
                frmCIEGraphicsv.ShowDialog()
                frmCIEGraphicsv.Dispose()

        End Select

    End Sub

    ''' <summary>
    ''' Each click opens a new, modeless RGB window seeded with the same observer, white point and
    ''' colour.
    ''' </summary>
    Private Sub ButtonMRGB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMRGB.Click

        Dim frmRGBv As New frmRGB

        frmRGBv.InitializefrmRGB(sObs, XYZN.X, XYZN.Y, XYZN.Z, XYZC)
        frmRGBv.Show()

    End Sub

    ''' <summary>
    ''' Each click opens a new, modeless window with the observer, white point and colour. The
    ''' button is only made visible when ShowWTIndex was set before loading.
    ''' </summary>
    Private Sub ButtonWTI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWTI.Click

        Dim frmWTIndexv As New frmWTIndex

        frmWTIndexv.InitializefrmWTI(sObs, XYZN.X, XYZN.Y, XYZN.Z, XYZC)
        frmWTIndexv.Show()

    End Sub

#Region "Writings"

    ''' <summary>
    ''' Each Write method sets its W flag, shows its panel and stores its arguments in fields so
    ''' ButtonDiagrammi_Click can resend them. Calling it again replaces the stored values.
    ''' </summary>
    Public Sub WriteDIN(ByVal D As Single, ByVal T As Single, ByVal S As Single)

        WDIN = True
        PDIN.Visible = True
        DC = D
        TC = T
        SC = S

        lblDunkelstufe.Text = Round(D, 4)
        lblFarbton.Text = Round(T, 4)
        lblSaettigung.Text = Round(S, 4)

    End Sub

    Public Sub WriteMunsell(ByVal sPatchName As String)

        WMUNSELL = True
        PMUNSELL.Visible = True
        sMPatch = sPatchName
        lblPatch.Text = sPatchName

    End Sub

    Public Sub WriteOSA(ByVal L As Single, ByVal g As Single, ByVal j As Single)
        WOSA = True
        POSA.Visible = True
        LOSA = L
        gOSA = g
        jOSA = j
        lblLOSA.Text = Round(L, 4)
        lblgOSA.Text = Round(g, 4)
        lbljOSA.Text = Round(j, 4)
    End Sub

    ''' <summary>
    ''' The hue argument is a string and is shown as given; only the two numeric values are rounded.
    ''' </summary>
    Public Sub WriteNCS(ByVal H As String, ByVal sw As Single, ByVal c As Single)
        WNCS = True
        PNCS.Visible = True
        HC = H
        swC = sw
        cC = c
        lblHNCS.Text = HC
        lblsNCS.Text = Round(swC, 4)
        lblcNCS.Text = Round(cC, 4)
    End Sub

    ''' <summary>
    ''' The hue is an integer and is shown without rounding.
    ''' </summary>
    Public Sub WriteOSTW(ByVal Hue As Integer, ByVal sPatchName As String)
        WOSTW = True
        POSTW.Visible = True
        OSTWHue = Hue
        sOSTWPatch = sPatchName
        lblHue.Text = Hue
        lblPatchName.Text = sPatchName
    End Sub

#End Region

End Class
