' Shows a colour-difference comparison between a standard and a batch colour under one observer
' and reference white. Each InitializefrmDE overload stores the inputs in shared form fields and
' sets FromIngr to 1 (XYZ given) or 2 (L*a*b* and L*C*h given). It then calls GetAllInfo, which
' derives the missing colour space and the ΔE values and fills the labels, and GetColor, which
' paints both swatches. The Load handler draws the grey surround and the white chromaticity from
' those same fields. The scroll bars and radio buttons later adjust only the grey panels.
Partial Public Class frmDE
    Inherits System.Windows.Forms.Form

    Private Sub frmDE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetGrey and GetWhite below read XYZN, sObs and rgbfct, which an InitializefrmDE overload
        ' sets, so one of those overloads has to run before the form loads for the grey and white
        ' readouts to match the chosen white.
        Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        ' The OK button is wired here in code rather than through a Handles clause, so its click
        ' runs the shared close routine.
        AddHandler ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose


        Me.SaveFileDialog1.Filter = "CVC files (*.cvc)|*.cvc;"

        GetGrey()
        GetWhite()
        ' Both label TextChanged handlers redraw only once this flag is True, so nothing is
        ' recomputed from scroll bar changes before the initial grey has been drawn.
        INIZIO = True
        ScrollBarGrigio.Value = 33
        SBSeparation.Value = 180
        ' Setting a scroll bar's Value from code does not raise its Scroll event, so the
        ' separation panel is sized by this direct call rather than through LabelSeparation.
        PutSeparation()

    End Sub

    ''' <summary>
    ''' Public routine to initialize the form
    ''' </summary>
    Public Sub InitializefrmDE(ByVal sObserver As String, ByVal sReferenceWhite As String, _
                             ByVal XYZStandard As struct_XYZ, ByVal XYZBatch As struct_XYZ, _
                             ByVal DESetting As struct_DESetting)

        ' FromIngr = 1 tells GetAllInfo that XYZ was supplied and L*a*b* / L*C*h must be derived
        ' from it.
        FromIngr = 1
        sObs = sObserver
        sRW = sReferenceWhite
        ' The white is looked up by observer and name, and its XYZ becomes the normalising white
        ' used by every later conversion.
        RWv = ReferenceWhite.ReferenceWhite(sObs, sReferenceWhite)
        XYZN = RWv.CIEColorSystems.XYZ
        XYZSt = XYZStandard
        XYZBc = XYZBatch
        wDES = DESetting
        GetAllInfo()
        GetColor()
    End Sub

    Public Sub InitializefrmDE(ByVal sObserver As String, ByVal ReferenceWhite As struct_ReferenceWhite, _
                             ByVal XYZStandard As struct_XYZ, ByVal XYZBatch As struct_XYZ, _
                             ByVal DESetting As struct_DESetting)
        ' Same as the named-white overload, except the caller passes the reference-white structure
        ' directly and sRW is not set.
        FromIngr = 1
        sObs = sObserver
        RWv = ReferenceWhite
        XYZN = RWv.CIEColorSystems.XYZ
        XYZSt = XYZStandard
        XYZBc = XYZBatch
        wDES = DESetting
        GetAllInfo()
        GetColor()

    End Sub

    ''' <summary>
    ''' Only XYZN is set here; RWv and sRW keep whatever values they already had.
    ''' </summary>
    Public Sub InitializefrmDE(ByVal sObserver As String, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, _
                             ByVal XYZStandard As struct_XYZ, ByVal XYZBatch As struct_XYZ, _
                             ByVal DESetting As struct_DESetting)

        FromIngr = 1
        sObs = sObserver
        XYZN.X = Xn
        XYZN.Y = Yn
        XYZN.Z = Zn
        XYZSt = XYZStandard
        XYZBc = XYZBatch
        wDES = DESetting
        GetAllInfo()
        GetColor()
    End Sub

    Public Sub InitializefrmDE(ByVal sObserver As String, ByVal sReferenceWhite As String, _
                             ByVal LabstarStandard As struct_Labstar, _
                             ByVal LHabCabstarStandard As struct_LHabCabstar, _
                             ByVal LabstarBatch As struct_Labstar, _
                             ByVal LHabCabstarBatch As struct_LHabCabstar, _
                             ByVal DESetting As struct_DESetting)
        ' FromIngr = 2 tells GetAllInfo to derive XYZ from the supplied L*a*b*; the supplied L*C*h
        ' values are used as given and are not recomputed.
        FromIngr = 2
        sObs = sObserver
        sRW = sReferenceWhite
        RWv = ReferenceWhite.ReferenceWhite(sObs, sReferenceWhite)
        XYZN = RWv.CIEColorSystems.XYZ

        LabstSt = LabstarStandard
        LHabCabstSt = LHabCabstarStandard
        LabstBc = LabstarBatch
        LHabCabstBc = LHabCabstarBatch

        wDES = DESetting
        GetAllInfo()
        ' GetColor must follow GetAllInfo because for FromIngr = 2 the XYZ it converts to RGB is
        ' only filled in by GetAllInfo.
        GetColor()
    End Sub

    Public Sub InitializefrmDE(ByVal sObserver As String, ByVal ReferenceWhite As struct_ReferenceWhite, _
                             ByVal LabstarStandard As struct_Labstar, _
                             ByVal LHabCabstarStandard As struct_LHabCabstar, _
                             ByVal LabstarBatch As struct_Labstar, _
                             ByVal LHabCabstarBatch As struct_LHabCabstar, _
                             ByVal DESetting As struct_DESetting)

        FromIngr = 2
        sObs = sObserver
        RWv = ReferenceWhite
        XYZN = RWv.CIEColorSystems.XYZ

        LabstSt = LabstarStandard
        LHabCabstSt = LHabCabstarStandard
        LabstBc = LabstarBatch
        LHabCabstBc = LHabCabstarBatch

        wDES = DESetting
        GetAllInfo()
        GetColor()
    End Sub

    Public Sub InitializefrmDE(ByVal sObserver As String, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, _
                             ByVal LabstarStandard As struct_Labstar, _
                             ByVal LHabCabstarStandard As struct_LHabCabstar, _
                             ByVal LabstarBatch As struct_Labstar, _
                             ByVal LHabCabstarBatch As struct_LHabCabstar, _
                             ByVal DESetting As struct_DESetting)
        FromIngr = 2
        sObs = sObserver
        XYZN.X = Xn
        XYZN.Y = Yn
        XYZN.Z = Zn
        LabstSt = LabstarStandard
        LHabCabstSt = LHabCabstarStandard
        LabstBc = LabstarBatch
        LHabCabstBc = LHabCabstarBatch

        wDES = DESetting
        GetAllInfo()
        GetColor()
    End Sub
    ''' <summary>
    ''' Completes the missing colour representation for the standard and the batch, computes the ΔE
    ''' set, and writes every value to the labels, all rounded to 4 decimals.
    ''' </summary>
    Private Sub GetAllInfo()
        GBValori.Text = "ΔE - " & sObs & " Observer"
        ' VisualizzaPendici rewrites GBValori's caption to the observer name followed by "
        ' Observer", so the caption set on the line above does not remain visible.
        VisualizzaPendici()

        If FromIngr = 1 Then
            ' The standard and the batch are both normalised against the same white XYZN, so their
            ' L*a*b* values are comparable.
            LabstSt = ConvertXYZToLabstar(sObs, XYZSt.X, XYZSt.Y, XYZSt.Z, XYZN.X, XYZN.Y, XYZN.Z)
            LHabCabstSt = ConvertLabstarToLHabCabstar(LabstSt.Lstar, LabstSt.astar, LabstSt.bstar)
            LabstBc = ConvertXYZToLabstar(sObs, XYZBc.X, XYZBc.Y, XYZBc.Z, XYZN.X, XYZN.Y, XYZN.Z)
            LHabCabstBc = ConvertLabstarToLHabCabstar(LabstBc.Lstar, LabstBc.astar, LabstBc.bstar)

        Else
            XYZSt = ConvertLabstarToXYZ(sObs, LabstSt.Lstar, LabstSt.astar, LabstSt.bstar, XYZN.X, XYZN.Y, XYZN.Z)
            XYZBc = ConvertLabstarToXYZ(sObs, LabstBc.Lstar, LabstBc.astar, LabstBc.bstar, XYZN.X, XYZN.Y, XYZN.Z)

        End If

        If FromIngr = 1 Then
            ' The difference routine is chosen by the input kind: from XYZ for FromIngr = 1, or
            ' from the given L*a*b* and hue/chroma for FromIngr = 2, with the same CMC, CIE94 and
            ' CIEDE2000 weighting factors in both cases.
            DEV = ConvertXYZToDE(sObs, XYZSt.X, XYZSt.Y, XYZSt.Z, XYZBc.X, XYZBc.Y, XYZBc.Z, XYZN.X, XYZN.Y, XYZN.Z, _
                                wDES.CMCl, wDES.CMCc, wDES.CIE94kL, wDES.CIE94kC, wDES.CIE94kH, wDES.CIEDE00kL, wDES.CIEDE00kC, wDES.CIEDE00kH)

        Else
            DEV = ConvertLabHabCabstarToDE(LabstSt.Lstar, LabstSt.astar, LabstSt.bstar, LHabCabstSt.Hab, LHabCabstSt.Cabstar, LabstBc.Lstar, LabstBc.astar, LabstBc.bstar, _
                                            LHabCabstBc.Hab, LHabCabstBc.Cabstar, wDES.CMCl, wDES.CMCc, wDES.CIE94kL, wDES.CIE94kC, wDES.CIE94kH, wDES.CIEDE00kL, wDES.CIEDE00kC, wDES.CIEDE00kH)
        End If


        ' The weighting factors are shown exactly as passed in DESetting, without rounding.
        lblCMCl.Text = wDES.CMCl
        lblCMCc.Text = wDES.CMCc

        lblCIE94kL.Text = wDES.CIE94kL
        lblCIE94kC.Text = wDES.CIE94kC
        lblCIE94kH.Text = wDES.CIE94kH

        lblCIEDE00kL.Text = wDES.CIEDE00kL
        lblCIEDE00kC.Text = wDES.CIEDE00kC
        lblCIEDE00kH.Text = wDES.CIEDE00kH

        ' Math.Round to 4 places, so for example 1.234567 is shown as 1.2346.
        lblCIE76.Text = Math.Round(DEV.CIE76, 4)
        lblCIE94.Text = Math.Round(DEV.CIE94, 4)
        lblCMC.Text = Math.Round(DEV.CMC, 4)
        lblCIEDE00.Text = Math.Round(DEV.CIEDE00, 4)

        Dim xyYt As struct_xyzcc
        Dim xyYc As struct_xyzcc

        'Standard
        xyYt = ConvertXYZToxyzcc(XYZSt.X, XYZSt.Y, XYZSt.Z)

        lblYbigSt.Text = Math.Round(XYZSt.Y, 4)
        lblXtSt.Text = Math.Round(XYZSt.X, 4)
        lblZtSt.Text = Math.Round(XYZSt.Z, 4)
        lblxchSt.Text = Math.Round(xyYt.xcc, 4)
        lblychSt.Text = Math.Round(xyYt.ycc, 4)
        lblLstarSt.Text = Math.Round(LabstSt.Lstar, 4)
        lblastarSt.Text = Math.Round(LabstSt.astar, 4)
        lblbstarSt.Text = Math.Round(LabstSt.bstar, 4)
        lblHabSt.Text = Math.Round(LHabCabstSt.Hab, 4) & "°"
        lblCabstarSt.Text = Math.Round(LHabCabstSt.Cabstar, 4)

        'Batch
        xyYc = ConvertXYZToxyzcc(XYZBc.X, XYZBc.Y, XYZBc.Z)

        lblYbigBc.Text = Math.Round(XYZBc.Y, 4)
        lblXtBc.Text = Math.Round(XYZBc.X, 4)
        lblZtBc.Text = Math.Round(XYZBc.Z, 4)
        lblxchBc.Text = Math.Round(xyYc.xcc, 4)
        lblychBc.Text = Math.Round(xyYc.ycc, 4)
        lblLstarBc.Text = Math.Round(LabstBc.Lstar, 4)
        lblastarBc.Text = Math.Round(LabstBc.astar, 4)
        lblbstarBc.Text = Math.Round(LabstBc.bstar, 4)
        lblHabBc.Text = Math.Round(LHabCabstBc.Hab, 4) & "°"
        lblCabstarBc.Text = Math.Round(LHabCabstBc.Cabstar, 4)

        'Deviations
        lblYbigD.Text = Math.Round(XYZSt.Y - XYZBc.Y, 4)
        lblXtD.Text = Math.Round(XYZSt.X - XYZBc.X, 4)
        lblZtD.Text = Math.Round(XYZSt.Z - XYZBc.Z, 4)
        lblxchD.Text = Math.Round(xyYt.xcc - xyYc.xcc, 4)
        lblychD.Text = Math.Round(xyYt.ycc - xyYc.ycc, 4)
        lblLstarD.Text = Math.Round(LabstSt.Lstar - LabstBc.Lstar, 4)
        lblastarD.Text = Math.Round(LabstSt.astar - LabstBc.astar, 4)
        lblbstarD.Text = Math.Round(LabstSt.bstar - LabstBc.bstar, 4)
        ' The hue difference is a plain subtraction with no wrap at 360°, so hues of 350° and 10°
        ' show 340°.
        lblHabD.Text = Math.Round(LHabCabstSt.Hab - LHabCabstBc.Hab, 4) & "°"
        lblCabstarD.Text = Math.Round(LHabCabstSt.Cabstar - LHabCabstBc.Cabstar, 4)


    End Sub
    ''' <summary>
    ''' Shows the x,y chromaticity of the reference white and makes the light group visible.
    ''' </summary>
    Private Sub GetWhite()
        xyYN = ConvertXYZToxyY(XYZN.X, XYZN.Y, XYZN.Z)

        lblxN.Text = Math.Round(xyYN.x, 4)
        lblyN.Text = Math.Round(xyYN.y, 4)

        GBLight.Visible = True

    End Sub

    Private Sub GetColor()

        ' rgbfct depends only on the observer and the white, and it is stored in a field so
        ' GetGrey can reuse it for the grey panels.
        rgbfct = RGBFactor(sObs, XYZN.X, XYZN.Y, XYZN.Z)

        Dim RGBSmpl As struct_RGB
        Dim RGBBatch As struct_RGB

        RGBSmpl = ConvertXYZToRGBMonitor(sObs, XYZSt.X, XYZSt.Y, XYZSt.Z, rgbfct)
        RGBBatch = ConvertXYZToRGBMonitor(sObs, XYZBc.X, XYZBc.Y, XYZBc.Z, rgbfct)

        ' CInt rounds each channel, and Color.FromArgb throws if any channel falls outside 0–255,
        ' so the RGB conversion must return in-range values.
        Dim Sampl As System.Drawing.Color = Color.FromArgb(CInt(RGBSmpl.R), CInt(RGBSmpl.G), CInt(RGBSmpl.B))
        Dim Batch As System.Drawing.Color = Color.FromArgb(CInt(RGBBatch.R), CInt(RGBBatch.G), CInt(RGBBatch.B))

        PBSt.BackColor = Sampl
        PBBc.BackColor = Batch

        ' When the conversion flags the colour as Faked, the marker label and indicator take the
        ' swatch colour and are shown; otherwise they are hidden.
        If RGBSmpl.Faked Then
            lblFCSt.BackColor = Sampl
            SimCSt.BackColor = Sampl

            lblFCSt.Visible = True
            SimCSt.Visible = True

        Else
            lblFCSt.Visible = False
            SimCSt.Visible = False

        End If

        If RGBBatch.Faked Then
            lblFCBc.BackColor = Batch
            SimCBc.BackColor = Batch

            lblFCBc.Visible = True
            SimCBc.Visible = True

        Else
            lblFCBc.Visible = False
            SimCBc.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Builds a neutral grey as a percentage of the white, set by ScrollBarGrigio: at 33 with a
    ''' white Y of 100, the grey has Y = 33, and X and Z are scaled the same way.
    ''' </summary>
    Private Sub GetGrey()
        Dim XYZt As struct_XYZ
        XYZt.X = XYZN.X / 100! * ScrollBarGrigio.Value
        XYZt.Y = XYZN.Y / 100! * ScrollBarGrigio.Value
        XYZt.Z = XYZN.Z / 100! * ScrollBarGrigio.Value

        Dim RGB As struct_RGB
        ' This uses rgbfct from the last GetColor call, so the grey is rendered with the same
        ' white-based factors as the swatches.
        RGB = ConvertXYZToRGBMonitor(sObs, XYZt.X, XYZt.Y, XYZt.Z, rgbfct)

        Greyv = Color.FromArgb(CInt(RGB.R), CInt(RGB.G), CInt(RGB.B))

        PanelGrigio.BackColor = Greyv
        ' The separation panel shares the grey so it blends with the surround between the
        ' swatches.
        PanelSeparation.BackColor = Greyv

        ' A Faked flag on the grey shows its own marker pair, separate from the swatch markers.
        If RGB.Faked Then
            lblFS.Visible = True
            SimS.Visible = True
        Else
            lblFS.Visible = False
            SimS.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Hides all 22 suffix labels (pendice1–20, 31 and 32).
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
        pendice15.Visible = False
        pendice16.Visible = False
        pendice17.Visible = False
        pendice18.Visible = False
        pendice19.Visible = False
        pendice20.Visible = False

        pendice31.Visible = False
        pendice32.Visible = False

    End Sub
    ''' <summary>
    ''' Writes a suffix for the observer onto every suffix label: "10" for CIE '64, "SDO" for CIE
    ''' SDO '31 and "SDO,10" for CIE SDO '64.
    ''' </summary>
    Private Sub SetPendiciCIE()

        Dim Pendici As Boolean
        ' Matching is exact and case-sensitive, so any other observer string leaves Pendici False.
        Select Case sObs
            Case "CIE '31"
                Pendici = False
            Case "CIE '64"

                Pendici = True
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
                pendice15.Text = "10"
                pendice16.Text = "10"
                pendice17.Text = "10"
                pendice18.Text = "10"
                pendice19.Text = "10"
                pendice20.Text = "10"
                pendice31.Text = "10"
                pendice32.Text = "10"
            Case "CIE SDO '31"

                Pendici = True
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
                pendice15.Text = "SDO"
                pendice16.Text = "SDO"
                pendice17.Text = "SDO"
                pendice18.Text = "SDO"
                pendice19.Text = "SDO"
                pendice20.Text = "SDO"
                pendice31.Text = "SDO"
                pendice32.Text = "SDO"

            Case "CIE SDO '64"

                Pendici = True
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
                pendice15.Text = "SDO,10"
                pendice16.Text = "SDO,10"
                pendice17.Text = "SDO,10"
                pendice18.Text = "SDO,10"
                pendice19.Text = "SDO,10"
                pendice20.Text = "SDO,10"
                pendice31.Text = "SDO,10"
                pendice32.Text = "SDO,10"

        End Select

        ' Labels are turned on for a suffixed observer; for CIE '31 or an unrecognised observer
        ' they are hidden by ResettaPendici.
        If Pendici Then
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
            pendice15.Visible = True
            pendice16.Visible = True
            pendice17.Visible = True
            pendice18.Visible = True
            pendice19.Visible = True
            pendice20.Visible = True

            pendice31.Visible = True
            pendice32.Visible = True
        Else
            ResettaPendici()
        End If
    End Sub
    ''' <summary>
    ''' Sets the suffix labels and the group caption from the observer; CIE stays empty for an
    ''' unrecognised observer, so the caption becomes just " Observer".
    ''' </summary>
    Public Sub VisualizzaPendici()
        Dim CIE As String = ""
        Select Case sObs
            Case "CIE '31"
                CIE = "CIE '31"
            Case "CIE '64"
                CIE = "CIE '64"
            Case "CIE SDO '31"
                CIE = "CIE SDO '31"
            Case "CIE SDO '64"
                CIE = "CIE SDO '64"
        End Select

        SetPendiciCIE()

        GBValori.Text = CIE & " Observer"

    End Sub
    Private Sub ScrollBarGrigio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ' Scrolling updates only the label; the label's TextChanged handler does the redraw.
        LabelGrigio.Text = ScrollBarGrigio.Value

    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged


        ' The redraw is skipped until Load has set INIZIO.
        If INIZIO = True Then
            GetGrey()
        End If

    End Sub

    ''' <summary>
    ''' This one handler serves both radio buttons, so unchecking one and checking the other raises
    ''' it twice, and each call reads RBVis to decide visibility.
    ''' </summary>
    Private Sub RBVis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBVis.CheckedChanged, RBNonvis.CheckedChanged

        If RBVis.Checked = True Then

            PanelBarra.Visible = True

            PanelGrigio.Visible = True
            PanelSeparation.Visible = True


        Else
            PanelBarra.Visible = False
            PanelGrigio.Visible = False
            PanelSeparation.Visible = False

        End If

    End Sub


    ''' <summary>
    ''' Sizes the separation panel and centres it on the batch swatch's left edge.
    ''' </summary>
    Private Sub PutSeparation()
        Dim Separation As Single = SBSeparation.Value
        ' An odd width is raised to the next even number (181 becomes 182), so half the width is a
        ' whole number of pixels.
        If Separation Mod 2 <> 0 Then Separation = Separation + 1

        PanelSeparation.Size = New System.Drawing.Size(Separation, PanelGrigio.Height)
        ' For example, with a width of 180 and PBBc at X = 400, the panel starts at 400 − 90 + 1 =
        ' 311.
        PanelSeparation.Location = New System.Drawing.Point(PBBc.Location.X - Separation / 2! + 1!, PanelGrigio.Location.Y)

    End Sub
    Private Sub SBSeparation_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBSeparation.Scroll
        LabelSeparation.Text = SBSeparation.Value
    End Sub

    ''' <summary>
    ''' This handler is driven by LabelSeparation, which only SBSeparation_Scroll updates.
    ''' </summary>
    Private Sub LabelSeparazione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelSeparation.TextChanged
        If INIZIO = True Then
            PutSeparation()

        End If

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' FileOk fires only after the user confirms a name; the path is kept in sSaveFilePath
        ' before the file is written.
        sSaveFilePath = SaveFileDialog1.FileName
        SaveCVCFile(sSaveFilePath)

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' The return value is ignored because saving happens in the FileOk handler.
        SaveFileDialog1.ShowDialog()
    End Sub
End Class
