''' <summary>
''' Takes a daylight-simulator spectrum and grades it on two tests, each from A to E. The first is
''' the colour difference of three samples when their total factor (reflected plus fluorescent term)
''' is set against Daybeta under the simulator. The second is the colour difference of five
''' MetStd/MetRefl pairs under the simulator. InitializefrmDSResults must run before the form is
''' shown, because Load reads the spectra it stores and the CMF table it selects. Load then fills
''' both list views and the grade boxes. The buttons only chart stored spectra in a modal window,
''' and BetaT exists only after Load.
''' </summary>
Public Class frmDSResults

    ''' <summary>
    ''' Colour-matching table picked by sOss at initialization. Every integral reads it at 40+5·iL
    ''' next to Sn index iL+20, which is 400+5·iL nm.
    ''' </summary>
    Dim CMF As CMFCC.struct_CMF
    ''' <summary>
    ''' Observer key set to "CIE '64" in InitializefrmDSResults and passed to every Lab/Luv
    ''' conversion, so the CMF table and the conversions always use the same observer.
    ''' </summary>
    Dim sOss As String
    'COMS
    '    Inputs
    '        ISDIll(WL)
    '        Simulated Daylight metameric spectrum (Sn)


    Dim ISDIll As Spectrum.struct_Spectrum ' : ISD illuminant(WL)
    ''' <summary>
    ''' SimDL rescaled by CalculateBetaTotal so that its Y integral over 400–700 nm is 100, on a
    ''' grid of 300+5·index nm.
    ''' </summary>
    Dim Sn As Spectrum.struct_Spectrum 'Sn
    Dim SimDL As Spectrum.struct_Spectrum
    ''' <summary>
    ''' Five metamer spectra each, paired index by index, where index 0 is multiplied with Sn index
    ''' 20 (400 nm).
    ''' </summary>
    Dim MetRefl() As Spectrum.struct_Spectrum
    Dim MetStd() As Spectrum.struct_Spectrum
    ''' <summary>
    ''' Three sample spectra each, indexed on the Sn grid from 300 nm; SampleQ is read only over
    ''' indices 0–32.
    ''' </summary>
    Dim SampleBeta() As Spectrum.struct_Spectrum 'Beta Reflected
    Dim SampleQ() As Spectrum.struct_Spectrum
    Dim SampleF() As Spectrum.struct_Spectrum
    Dim BetaT() As Spectrum.struct_Spectrum 'beta total()
    ''' <summary>
    ''' Three reference spectra whose index 0 is paired with Sn index 20, so they start at 400 nm,
    ''' unlike SampleBeta.
    ''' </summary>
    Dim Daybeta() As Spectrum.struct_Spectrum 'daylight simulator
    ''' <summary>
    ''' White point of the normalized simulator; YnS comes out at 100 (up to rounding) because Sn is
    ''' scaled by the same Y integral.
    ''' </summary>
    Dim XnS As Single
    Dim YnS As Single
    Dim ZnS As Single

    Dim sOpenFilePathSt As String 'the folder with the st files containing the measures files
    Dim XYZSn As ColorSpace.struct_XYZ 'XYZ of simulated daylight

    Dim OffBMP As Bitmap 'the background screen LightArray
    Const Max_WL = 780, Min_WL = 360 'wave length array range
    Const ZEROLINE As Single = 10 'zero line screen LightArray
    Dim INIZIO As Boolean 'to control the load form
    ''' <summary>
    ''' Rebuilt from the "frmDSResults" key on every chart button click before it is passed to the
    ''' spectrum window.
    ''' </summary>
    Dim PBDefaultColor As BMPGraphics.struct_PBColorDefault


    ''' <summary>
    ''' The list views are appended to and never cleared, so the calculation runs once per form
    ''' instance, on Load.
    ''' </summary>
    Private Sub frmDSResults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Monitor.AdjustForm(Me)
        INIZIO = True
        ' Reads SampleF(0) to SampleF(2) over the length of SampleF(0).WaveLength, so all three
        ' must hold at least that many values.
        Call VerifyNormF()
        Call CalculateBetaTotal()
    End Sub

    ''' <summary>
    ''' Stores the arrays as given and selects the CIE 1964 CMF table; nothing is computed here, and
    ''' the form relies on this call having happened before Load.
    ''' </summary>
    Public Sub InitializefrmDSResults(ByVal T6MRefl() As Spectrum.struct_Spectrum, _
                                      ByVal T6MStd() As Spectrum.struct_Spectrum, _
                                      ByVal T7SBeta() As Spectrum.struct_Spectrum, _
                                      ByVal T7SQ() As Spectrum.struct_Spectrum, _
                                      ByVal T7SF() As Spectrum.struct_Spectrum, _
                                      ByVal T8DBeta() As Spectrum.struct_Spectrum, _
                                      ByVal ISD As Spectrum.struct_Spectrum, _
                                      ByVal DLSim As Spectrum.struct_Spectrum)
        sOss = "CIE '64"
        MetRefl = T6MRefl
        MetStd = T6MStd
        SampleBeta = T7SBeta
        SampleQ = T7SQ
        SampleF = T7SF
        Daybeta = T8DBeta

        ISDIll = ISD
        SimDL = DLSim

        CMF = CMFCC.CMF(sOss)
    End Sub

    ''' <summary>
    ''' Sums each of the three SampleF spectra index by index, using the first spectrum's wavelength
    ''' count as the bound.
    ''' </summary>
    Private Sub VerifyNormF()
        Dim iL As Integer
        Dim NumRipetizioni As Integer = SampleF(0).WaveLength.Length
        Dim s1 As Single
        Dim s2 As Single
        Dim s3 As Single
        For iL = 0 To NumRipetizioni - 1
            s1 = s1 + SampleF(0).Value(iL)
            s2 = s2 + SampleF(1).Value(iL)
            s3 = s3 + SampleF(2).Value(iL)
        Next

    End Sub
    ''' <summary>
    ''' Normalizes SimDL into Sn and takes its XYZ as the white point, then builds BetaT for three
    ''' samples. It grades the UV test from the samples and the visible test from five metamer
    ''' pairs, and finally shows the u'v' distance between the Sn and ISD whites.
    ''' </summary>
    Private Sub CalculateBetaTotal()

        Dim s As Single
        Dim NumRipetizioni As Integer
        Dim ab(2) As Single
        Dim iL As Integer
        Dim cB As Integer
        Dim ir As Integer
        Dim X As Single
        Dim Y As Single
        Dim Z As Single
        Dim X1 As Single
        Dim Y1 As Single
        Dim Z1 As Single
        Dim XR As Single
        Dim YR As Single
        Dim ZR As Single
        Dim XD As Single
        Dim YD As Single
        Dim ZD As Single
        Dim X1D As Single
        Dim Y1D As Single
        Dim Z1D As Single
        Dim XR1D As Single
        Dim YR1D As Single
        Dim ZR1D As Single
        Dim YSn As Single
        Dim YISD As Single
        Dim xyY As ColorSpace.struct_xyY
        Dim uvapost0 As ColorSpace.struct_uvapostr
        Dim uvapost As ColorSpace.struct_uvapostr
        Dim Lab(2) As ColorSpace.struct_Labstar
        Dim LabD(2) As ColorSpace.struct_Labstar
        Dim Luv(2) As ColorSpace.struct_Luvstar
        Dim LuvD(2) As ColorSpace.struct_Luvstar
        Dim DE76ab(2) As Single
        Dim DE76uv(2) As Single
        Dim Rg1 As Single
        Dim Rg2 As Single
        Dim X1R As Single
        Dim Y1R As Single
        Dim Z1R As Single
        Dim X1DR As Single
        Dim Y1DR As Single
        Dim Z1DR As Single

        Dim Labr(4) As ColorSpace.struct_Labstar
        Dim LabDr(4) As ColorSpace.struct_Labstar
        Dim Luvr(4) As ColorSpace.struct_Luvstar
        Dim LuvDr(4) As ColorSpace.struct_Luvstar
        Dim DE76abr(4) As Single
        Dim DE76uvr(4) As Single
        Dim Rg1r As Single
        Dim Rg2r As Single
        Dim Rg1rVis As Single
        Dim Rg2rVis As Single
        Dim LVitem As New ListViewItem
        ' Three entries, matching the three samples in SampleBeta, SampleQ, SampleF and Daybeta.
        ReDim BetaT(2)
        ' Y integral of the raw simulator over 400–700 nm (iL 0..60 → Sn indices 20..80), with 5
        ' as the step width; it is the divisor that makes Sn's Y equal 100.
        For iL = 0 To 60
            s = s + SimDL.Value(iL + 20) * CMF.Ycmf(40 + iL * (5)) * 5
        Next
        NumRipetizioni = SimDL.WaveLength.Length
        Sn = New Spectrum.struct_Spectrum(NumRipetizioni)
        For iL = 0 To NumRipetizioni - 1
            ' The grid is fixed at 300 nm plus 5 nm steps regardless of SimDL.WaveLength, so SimDL
            ' must already be sampled that way.
            Sn.WaveLength(iL) = 300 + iL * (5)
            ' Example: if s is 2000 and SimDL is 50 at some index, Sn there is 100·50/2000 = 2.5;
            ' an s of zero would make every value non-finite.
            Sn.Value(iL) = 100 * (SimDL.Value(iL) / s)
            If Sn.Value(iL) > Sn.MaxValue Then
                Sn.MaxValue = Sn.Value(iL)
            End If
        Next
        X = 0 : Y = 0 : Z = 0
        For iL = 0 To 60
            X = X + Sn.Value(iL + 20) * CMF.Xcmf(40 + iL * (5)) * 5
            Y = Y + Sn.Value(iL + 20) * CMF.Ycmf(40 + iL * (5)) * 5
            Z = Z + Sn.Value(iL + 20) * CMF.Zcmf(40 + iL * (5)) * 5
        Next
        ' Kept in fields because every later Lab/Luv conversion, in both the UV and the visible
        ' part, uses this white.
        XnS = X : YnS = Y : ZnS = Z
        xyY = ColorSpace.ConvertXYZToxyY(XnS, YnS, ZnS)
        ' Shows the chromaticity of the normalized simulator to 4 decimals.
        txtSimDLxcc.Text = Math.Round(xyY.x, 4) : txtSimDLycc.Text = Math.Round(xyY.y, 4) ' displays x and y values

        'CALCULATING u0 and v0 of simulated Illuminant
        uvapost0 = ColorSpace.ConvertXYZTouvapostr(XnS, YnS, ZnS)

        For cB = 0 To 2

            ab(cB) = 0
            ' Indices 0–32 are 300–460 nm on the Sn grid, and SampleQ must share that grid. ab(cB)
            ' is the excitation that scales the fluorescent term of BetaT, an integral over 5 nm
            ' steps like every other sum here.
            For iL = 0 To 32
                ab(cB) = ab(cB) + Sn.Value(iL) * SampleQ(cB).Value(iL) * 5
            Next
        Next cB

        For cB = 0 To 2
            ' The loop fills indices 0..80 (300–700 nm), so this size must reach 81. For example,
            ' a SimDL of 97 points (300–780 nm on the 5 nm grid) gives 97−16 = 81.
            BetaT(cB) = New Spectrum.struct_Spectrum(NumRipetizioni - 16)
            BetaT(cB).WavelengthStart = 300
            BetaT(cB).WavelengthEnd = 700
            For iL = 0 To 80
                BetaT(cB).WaveLength(iL) = 300 + iL * (5)
                ' Total factor = reflected SampleBeta plus the excitation ab scaled by SampleF and
                ' divided by the simulator power at the same wavelength.
                BetaT(cB).Value(iL) = SampleBeta(cB).Value(iL) + (ab(cB) * SampleF(cB).Value(iL) / Sn.Value(iL))
                ' Clears a 0/0 result, for example where both Sn and SampleF are zero, so the XYZ
                ' sums and MaxValue stay numeric.
                If Single.IsNaN(BetaT(cB).Value(iL)) Then BetaT(cB).Value(iL) = 0 'elimina l'eventuale NaN
                If BetaT(cB).Value(iL) > BetaT(cB).MaxValue Then
                    BetaT(cB).MaxValue = BetaT(cB).Value(iL)
                End If
            Next
        Next cB

        'per la normalizzazione al 100% degli XYZ
        YSn = 0 : YISD = 0
        ' YSn repeats the sum that scaled Sn, so it is about 100 and 100/YSn is about 1. YISD
        ' gives the matching scale for the ISD illuminant.
        For iL = 0 To 60
            YSn = YSn + Sn.Value(iL + 20) * CMF.Ycmf(40 + iL * (5)) * 5
            YISD = YISD + ISDIll.Value(iL + 20) * CMF.Ycmf(40 + iL * (5)) * 5
        Next

        XR = 0 : YR = 0 : ZR = 0 : X1R = 0 : Y1R = 0 : Z1R = 0
        ' For each sample, XR/YR/ZR integrate BetaT and X1/Y1/Z1 integrate Daybeta, both under Sn.
        ' X1R/Y1R/Z1R integrate Daybeta under ISDIll.
        For cB = 0 To 2
            X1 = 0 : Y1 = 0 : Z1 = 0 : X1R = 0 : Y1R = 0 : Z1R = 0
            XR = 0 : YR = 0 : ZR = 0
            For iL = 0 To 60
                X = BetaT(cB).Value(iL + 20) * Sn.Value(iL + 20) * CMF.Xcmf(40 + iL * (5)) * 5
                Y = BetaT(cB).Value(iL + 20) * Sn.Value(iL + 20) * CMF.Ycmf(40 + iL * (5)) * 5
                Z = BetaT(cB).Value(iL + 20) * Sn.Value(iL + 20) * CMF.Zcmf(40 + iL * (5)) * 5
                XR = XR + X : YR = YR + Y : ZR = ZR + Z

                ' Daybeta is read at iL rather than iL+20, so its own index 0 is aligned with 400
                ' nm.
                XD = Daybeta(cB).Value(iL) * Sn.Value(iL + 20) * CMF.Xcmf(40 + iL * (5)) * 5
                YD = Daybeta(cB).Value(iL) * Sn.Value(iL + 20) * CMF.Ycmf(40 + iL * (5)) * 5
                ZD = Daybeta(cB).Value(iL) * Sn.Value(iL + 20) * CMF.Zcmf(40 + iL * (5)) * 5
                X1 = X1 + XD : Y1 = Y1 + YD : Z1 = Z1 + ZD

                XR1D = Daybeta(cB).Value(iL) * ISDIll.Value(iL + 20) * CMF.Xcmf(40 + iL * (5)) * 5
                YR1D = Daybeta(cB).Value(iL) * ISDIll.Value(iL + 20) * CMF.Ycmf(40 + iL * (5)) * 5
                ZR1D = Daybeta(cB).Value(iL) * ISDIll.Value(iL + 20) * CMF.Zcmf(40 + iL * (5)) * 5
                X1R = X1R + XR1D : Y1R = Y1R + YR1D : Z1R = Z1R + ZR1D

            Next

            ' Each triple is scaled so that its illuminant's Y over 400–700 nm would be 100, which
            ' puts the sample XYZ on the same scale as the white XnS/YnS/ZnS.
            X1R = X1R * (100 / YISD) : Y1R = Y1R * (100 / YISD) : Z1R = Z1R * (100 / YISD)
            X1 = X1 * (100 / YSn) : Y1 = Y1 * (100 / YSn) : Z1 = Z1 * (100 / YSn)
            XR = XR * (100 / YSn) : YR = YR * (100 / YSn) : ZR = ZR * (100 / YSn)

            ' Both colours of the pair are converted against the same simulator white, so the
            ' difference below comes only from Daybeta versus BetaT.
            Lab(cB) = ColorSpace.ConvertXYZToLabstar(sOss, X1, Y1, Z1, XnS, YnS, ZnS) 'CALCULATING Lab star of daylight metameric sample
            LabD(cB) = ColorSpace.ConvertXYZToLabstar(sOss, XR, YR, ZR, XnS, YnS, ZnS) 'CALCULATING Lab star of total metameric sample
            Luv(cB) = ColorSpace.ConvertXYZToLuvstar(sOss, X1, Y1, Z1, XnS, YnS, ZnS) 'CALCULATING Luv star of daylight metameric sample
            LuvD(cB) = ColorSpace.ConvertXYZToLuvstar(sOss, XR, YR, ZR, XnS, YnS, ZnS) 'CALCULATING Luv star of total metameric sample

            ' CIE 1976 colour difference: the Euclidean distance between the two L*a*b* points,
            ' and on the next line between the two L*u*v* points.
            DE76ab(cB) = Math.Sqrt(((Lab(cB).Lstar - LabD(cB).Lstar) ^ 2) + ((Lab(cB).astar - LabD(cB).astar) ^ 2) + ((Lab(cB).bstar - LabD(cB).bstar) ^ 2))
            DE76uv(cB) = Math.Sqrt(((Luv(cB).Lstar - LuvD(cB).Lstar) ^ 2) + ((Luv(cB).ustar - LuvD(cB).ustar) ^ 2) + ((Luv(cB).vstar - LuvD(cB).vstar) ^ 2))


            ' One row per sample, labelled 0 to 2, with both differences rounded to 2 decimals.
            LVitem = New ListViewItem
            With LVitem
                .Text = cB
                .SubItems.Add(Math.Round(DE76ab(cB), 2))
                .SubItems.Add(Math.Round(DE76uv(cB), 2))
            End With
            LVUVReg.Items.Add(LVitem)

        Next cB
        ' Plain means of the three samples; only the L*u*v* mean Rg2 sets the grade.
        Rg1 = (DE76ab(0) + DE76ab(1) + DE76ab(2)) / 3
        Rg2 = (DE76uv(0) + DE76uv(1) + DE76uv(2)) / 3
        ' display in the list view 

        LVitem = New ListViewItem
        With LVitem
            .Text = "average"
            .SubItems.Add(Math.Round(Rg1, 2))
            .SubItems.Add(Math.Round(Rg2, 2))
        End With
        LVUVReg.Items.Add(LVitem)

        ' Assigning a Single to an Integer rounds to the nearest whole number, so the bands meet
        ' without gaps. For example, Rg2 0.654 gives 65 → B, and 0.656 gives 66 → C.
        ir = Rg2 * 100
        ' Bands: below 32 → A, 32–65 → B, 66–130 → C, 131–260 → D, above 260 → E, that is Rg2
        ' below 0.32 up to above 2.60.
        If ir < 32 Then
            txtUVRegGrade.Text = "A"
        ElseIf ir >= 32 And ir <= 65 Then
            txtUVRegGrade.Text = "B"
        ElseIf ir >= 66 And ir <= 130 Then
            txtUVRegGrade.Text = "C"
        ElseIf ir >= 131 And ir <= 260 Then
            txtUVRegGrade.Text = "D"
        ElseIf ir > 260 Then
            txtUVRegGrade.Text = "E"
        End If


        X1R = 0 : Y1R = 0 : Z1R = 0 : X1D = 0 : Y1D = 0 : Z1D = 0
        XR = 0 : YR = 0 : ZR = 0 : XD = 0 : YD = 0 : ZD = 0
        XR1D = 0 : YR1D = 0 : ZR1D = 0
        X1R = 0 : Y1R = 0 : Z1R = 0
        ' Visible test over five metamer pairs. XD/YD/ZD is MetStd under Sn, XR/YR/ZR is MetRefl
        ' under Sn, X1/Y1/Z1 is the ISD white and X1D/Y1D/Z1D is MetStd under ISDIll.
        For cB = 0 To 4
            X1 = 0 : Z1 = 0 : Y1 = 0 : YSn = 0 : YISD = 0
            XR = 0 : YR = 0 : ZR = 0 : X1D = 0 : Y1D = 0 : Z1D = 0 : XD = 0 : YD = 0 : ZD = 0
            For iL = 0 To 60

                ' These sums leave out the factor 5, and so do the sample sums below, so the
                ' 100/YSn scaling gives the same result as it would with 5 on both sides.
                YSn = YSn + CMF.Ycmf(40 + iL * (5)) * Sn.Value(iL + 20)
                YISD = YISD + CMF.Ycmf(40 + iL * (5)) * ISDIll.Value(iL + 20)

                X = MetRefl(cB).Value(iL) * Sn.Value(iL + 20)
                XR1D = X * CMF.Xcmf(40 + iL * (5)) : YR1D = X * CMF.Ycmf(40 + iL * (5)) : ZR1D = X * CMF.Zcmf(40 + iL * (5))
                XR = XR + XR1D : YR = YR + YR1D : ZR = ZR + ZR1D

                X = MetStd(cB).Value(iL) * Sn.Value(iL + 20)
                X1DR = X * CMF.Xcmf(40 + iL * (5)) : Y1DR = X * CMF.Ycmf(40 + iL * (5)) : Z1DR = X * CMF.Zcmf(40 + iL * (5))
                XD = XD + X1DR : YD = YD + Y1DR : ZD = ZD + Z1DR


                ' The ISD white does not depend on cB, so every pass rebuilds the same X1/Y1/Z1;
                ' the last pass leaves it for the u'v' distance at the end.
                X1 = X1 + CMF.Xcmf(40 + iL * (5)) * ISDIll.Value(iL + 20)
                Y1 = Y1 + CMF.Ycmf(40 + iL * (5)) * ISDIll.Value(iL + 20)
                Z1 = Z1 + CMF.Zcmf(40 + iL * (5)) * ISDIll.Value(iL + 20)

                X = MetStd(cB).Value(iL) * ISDIll.Value(iL + 20)
                X1DR = X * CMF.Xcmf(40 + iL * (5)) : Y1DR = X * CMF.Ycmf(40 + iL * (5)) : Z1DR = X * CMF.Zcmf(40 + iL * (5))
                X1D = X1D + X1DR : Y1D = Y1D + Y1DR : Z1D = Z1D + Z1DR
            Next

            ' Y1 here equals YISD, so the ISD white and MetStd under ISD are both put on a Y=100
            ' scale.
            s = 100 / Y1
            X1 = X1 * s : Y1 = Y1 * s : Z1 = Z1 * s
            X1D = X1D * s : Y1D = Y1D * s : Z1D = Z1D * s
            ' Scales both metamers under Sn by the same factor, so their Lab/Luv difference
            ' compares them at equal illumination.
            s = 100 / YSn
            XR = XR * s : YR = YR * s : ZR = ZR * s
            XD = XD * s : YD = YD * s : ZD = ZD * s



            ' Both metamers are converted against the simulator white XnS/YnS/ZnS, the same
            ' reference as in the UV part.
            Labr(cB) = ColorSpace.ConvertXYZToLabstar(sOss, XD, YD, ZD, XnS, YnS, ZnS) 'CALCULATING Lab star of daylight metameric sample
            LabDr(cB) = ColorSpace.ConvertXYZToLabstar(sOss, XR, YR, ZR, XnS, YnS, ZnS) 'CALCULATING Lab star of total metameric sample
            Luvr(cB) = ColorSpace.ConvertXYZToLuvstar(sOss, XD, YD, ZD, XnS, YnS, ZnS) 'CALCULATING Luv star of daylight metameric sample
            LuvDr(cB) = ColorSpace.ConvertXYZToLuvstar(sOss, XR, YR, ZR, XnS, YnS, ZnS) 'CALCULATING Luv star of total metameric sample

            DE76abr(cB) = Math.Sqrt(((Labr(cB).Lstar - LabDr(cB).Lstar) ^ 2) + ((Labr(cB).astar - LabDr(cB).astar) ^ 2) + ((Labr(cB).bstar - LabDr(cB).bstar) ^ 2))
            DE76uvr(cB) = Math.Sqrt(((Luvr(cB).Lstar - LuvDr(cB).Lstar) ^ 2) + ((Luvr(cB).ustar - LuvDr(cB).ustar) ^ 2) + ((Luvr(cB).vstar - LuvDr(cB).vstar) ^ 2))

            LVitem = New ListViewItem
            With LVitem
                .Text = cB
                ' Rounding twice to 2 decimals gives the same result as rounding once.
                .SubItems.Add(Math.Round(Math.Round(DE76abr(cB), 2), 2))
                .SubItems.Add(Math.Round(Math.Round(DE76uvr(cB), 2), 2))
            End With
            LVVisReg.Items.Add(LVitem)

        Next cB

        ' Averaged over all five pairs; the grade below uses the same bands as the UV test but
        ' applies them to Rg2r.
        Rg1r = (DE76abr(0) + DE76abr(1) + DE76abr(2) + DE76abr(3) + DE76abr(4)) / 5
        Rg2r = (DE76uvr(0) + DE76uvr(1) + DE76uvr(2) + DE76uvr(3) + DE76uvr(4)) / 5
        ' display in the list view 

        LVitem = New ListViewItem
        With LVitem
            .Text = "average"
            .SubItems.Add(Math.Round(Rg1r, 2))
            .SubItems.Add(Math.Round(Rg2r, 2))
        End With
        LVVisReg.Items.Add(LVitem)

        ir = Rg2r * 100
        If ir < 32 Then
            txtVisRegGrade.Text = "A"
        ElseIf ir >= 32 And ir <= 65 Then
            txtVisRegGrade.Text = "B"
        ElseIf ir >= 66 And ir <= 130 Then
            txtVisRegGrade.Text = "C"
        ElseIf ir >= 131 And ir <= 260 Then
            txtVisRegGrade.Text = "D"
        ElseIf ir > 260 Then
            txtVisRegGrade.Text = "E"
        End If

        ' X1/Y1/Z1 is the ISD white scaled to Y=100 from the last pass, so this compares the ISD
        ' white with the simulator white uvapost0. X1R is reused only to hold the distance.
        uvapost = ColorSpace.ConvertXYZTouvapostr(X1, Y1, Z1)
        X1R = Math.Sqrt((uvapost0.uapostr - uvapost.uapostr) ^ 2 + (uvapost0.vapostr - uvapost.vapostr) ^ 2)
        txtuvDist.Text = Math.Round(X1R, 3)

    End Sub

    ''' <summary>
    ''' Charts the five metamer reflectances; the maximum is fixed at 1 instead of being taken from
    ''' the data.
    ''' </summary>
    Private Sub ButtonShowNonFlR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowNonFlR.Click
        Dim FrmNVSpcMeas As New frmSpectra2001000
        Dim LegendToShow(4) As String
        ' The same array is passed in both spectrum slots of the chart window.
        Dim maxValore As Single = 1
        LegendToShow(0) = "Metamer 1"
        LegendToShow(1) = "Metamer 2"
        LegendToShow(2) = "Metamer 3"
        LegendToShow(3) = "Metamer 4"
        LegendToShow(4) = "Metamer 5"
        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmDSResults")
        Call FrmNVSpcMeas.InitializefrmSpectra2001000(MetRefl, _
                                                                PBDefaultColor.Spectrum, PBDefaultColor.outSpectrum, MetRefl, _
                                                                PBDefaultColor.LagrangeInterpolation, _
                                                                LegendToShow, maxValore, True)
        Call FrmNVSpcMeas.SetMaxGRLabel(1)
        FrmNVSpcMeas.ShowDialog()
    End Sub

    Private Sub ButtonShowUVRRFBeta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowUVRRFBeta.Click
        Dim FrmNVSpcMeas As New frmSpectra2001000
        Dim LegendToShow(2) As String
        Dim maxValore As Single = 1
        LegendToShow(0) = "Sample 1"
        LegendToShow(1) = "Sample 2"
        LegendToShow(2) = "Sample 3"
        ' Starts from 1, so the chart maximum is never below 1 even if every SampleBeta peak is
        ' lower.
        If SampleBeta(0).MaxValue > maxValore Then maxValore = SampleBeta(0).MaxValue
        If SampleBeta(1).MaxValue > maxValore Then maxValore = SampleBeta(1).MaxValue
        If SampleBeta(2).MaxValue > maxValore Then maxValore = SampleBeta(2).MaxValue
        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmDSResults")
        Call FrmNVSpcMeas.InitializefrmSpectra2001000(SampleBeta, _
                                                                PBDefaultColor.Spectrum, PBDefaultColor.outSpectrum, SampleBeta, _
                                                                PBDefaultColor.LagrangeInterpolation, _
                                        LegendToShow, maxValore, True)
        Call FrmNVSpcMeas.SetMaxGRLabel(1)
        FrmNVSpcMeas.ShowDialog()
    End Sub

    Private Sub ButtonShowUVFRFQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowUVFRFQ.Click
        Dim FrmNVSpcMeas As New frmSpectra2001000
        Dim LegendToShow(2) As String
        ' Starts from 0, so the maximum is exactly the largest MaxValue among the three SampleQ
        ' spectra.
        Dim maxValore As Single = 0
        If SampleQ(0).MaxValue > maxValore Then maxValore = SampleQ(0).MaxValue
        If SampleQ(1).MaxValue > maxValore Then maxValore = SampleQ(1).MaxValue
        If SampleQ(2).MaxValue > maxValore Then maxValore = SampleQ(2).MaxValue
        LegendToShow(0) = "Sample 1"
        LegendToShow(1) = "Sample 2"
        LegendToShow(2) = "Sample 3"
        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmDSResults")
        Call FrmNVSpcMeas.InitializefrmSpectra2001000(SampleQ, _
                                                                PBDefaultColor.Spectrum, PBDefaultColor.outSpectrum, SampleQ, _
                                                                PBDefaultColor.LagrangeInterpolation, _
                                                                LegendToShow, maxValore, True)
        Call FrmNVSpcMeas.SetMaxGRLabel(1)
        FrmNVSpcMeas.ShowDialog()
    End Sub

    Private Sub ButtonShowUVRFEF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowUVRFEF.Click
        Dim FrmNVSpcMeas As New frmSpectra2001000
        Dim LegendToShow(2) As String
        Dim maxValore As Single = 0
        If SampleF(0).MaxValue > maxValore Then maxValore = SampleF(0).MaxValue
        If SampleF(1).MaxValue > maxValore Then maxValore = SampleF(1).MaxValue
        If SampleF(2).MaxValue > maxValore Then maxValore = SampleF(2).MaxValue
        LegendToShow(0) = "Sample 1"
        LegendToShow(1) = "Sample 2"
        LegendToShow(2) = "Sample 3"
        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmDSResults")
        Call FrmNVSpcMeas.InitializefrmSpectra2001000(SampleF, _
                                                                PBDefaultColor.Spectrum, PBDefaultColor.outSpectrum, SampleF, _
                                                                PBDefaultColor.LagrangeInterpolation, _
                                                                LegendToShow, maxValore, True)
        Call FrmNVSpcMeas.SetMaxGRLabel(1)
        FrmNVSpcMeas.ShowDialog()
    End Sub

    Private Sub ButtonShowUVTRFBeta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowUVTRFBeta.Click
        Dim FrmNVSpcMeas As New frmSpectra2001000
        Dim LegendToShow(2) As String
        Dim maxValore As Single = 0
        ' BetaT and its MaxValue values are set only by CalculateBetaTotal, so this button depends
        ' on Load having finished.
        If BetaT(0).MaxValue > maxValore Then maxValore = BetaT(0).MaxValue
        If BetaT(1).MaxValue > maxValore Then maxValore = BetaT(1).MaxValue
        If BetaT(2).MaxValue > maxValore Then maxValore = BetaT(2).MaxValue
        LegendToShow(0) = "Sample 1"
        LegendToShow(1) = "Sample 2"
        LegendToShow(2) = "Sample 3"
        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmDSResults")
        Call FrmNVSpcMeas.InitializefrmSpectra2001000(BetaT, _
                                                                PBDefaultColor.Spectrum, PBDefaultColor.outSpectrum, BetaT, _
                                                                PBDefaultColor.LagrangeInterpolation, _
                                                                LegendToShow, maxValore, True)
        Call FrmNVSpcMeas.SetMaxGRLabel(1)
        FrmNVSpcMeas.ShowDialog()
    End Sub


    ''' <summary>
    ''' Only closes the form; the results are not passed back anywhere.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Appends fixed rows: five metamer rows and an average to LVVisReg, then three sample rows and
    ''' an average to LVUVReg. Because it does not clear the lists, rows added here come after any
    ''' that are already there.
    ''' </summary>
    Private Sub ShowCabledResults()
        Dim LVitem As ListViewItem

        LVitem = New ListViewItem
        With LVitem
            .Text = "1"
            .SubItems.Add(0.249)
            .SubItems.Add(0.414)
        End With
        LVVisReg.Items.Add(LVitem)

        LVitem = New ListViewItem
        With LVitem
            .Text = "2"
            .SubItems.Add(0.267)
            .SubItems.Add(0.397)
        End With
        LVVisReg.Items.Add(LVitem)
        LVitem = New ListViewItem
        With LVitem
            .Text = "3"
            .SubItems.Add(0.208)
            .SubItems.Add(0.216)
        End With
        LVVisReg.Items.Add(LVitem)
        LVitem = New ListViewItem
        With LVitem
            .Text = "4"
            .SubItems.Add(0.226)
            .SubItems.Add(0.361)
        End With
        LVVisReg.Items.Add(LVitem)
        LVitem = New ListViewItem
        With LVitem
            .Text = "5"
            .SubItems.Add(0.429)
            .SubItems.Add(0.502)
        End With
        LVVisReg.Items.Add(LVitem)

        LVitem = New ListViewItem
        With LVitem
            .Text = "average"
            .SubItems.Add(0.276)
            .SubItems.Add(0.378)
        End With
        LVVisReg.Items.Add(LVitem)

        LVitem = New ListViewItem
        With LVitem
            .Text = "1"
            .SubItems.Add(3.825)
            .SubItems.Add(5.997)
        End With
        LVUVReg.Items.Add(LVitem)
        LVitem = New ListViewItem
        With LVitem
            .Text = "2"
            .SubItems.Add(3.17)
            .SubItems.Add(4.975)
        End With
        LVUVReg.Items.Add(LVitem)
        LVitem = New ListViewItem
        With LVitem
            .Text = "3"
            .SubItems.Add(2.609)
            .SubItems.Add(4.06)
        End With
        LVUVReg.Items.Add(LVitem)
        LVitem = New ListViewItem
        With LVitem
            .Text = "average"
            .SubItems.Add(3.202)
            .SubItems.Add(5.01)
        End With
        LVUVReg.Items.Add(LVitem)

    End Sub
End Class
