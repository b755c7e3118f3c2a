Imports System.Math
Imports System.Drawing
Imports System.Drawing.Imaging

Partial Public Class BMPGraphics


#Region "CIELABSystem and CIELUVSystem"

    ''' <summary>
    ''' Shared grid for CIELAB and CIELUV: a dot lattice, three concentric circles around CentroXY
    ''' and four axis half-lines in AC.
    ''' </summary>
    Private Shared Function DrawCIELS(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal LstarCHR As Single, ByVal DC As Color, ByVal AC As Color, ByVal Scale As Single) As Bitmap


        ' The result has IBMP's size. The grid is drawn into it first, and IBMP is painted over it
        ' at the end, so the input image covers the grid wherever its pixels are opaque.
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)
        Dim i, j, k As Single
        Dim MPS, Mp1, MP2 As PointF
        Dim PenA As Pen = New Pen(DC, 1.0!)
        Dim PenC As Pen = New Pen(AC, 1.0!)


        'Draw system of points
        For i = 0.0 To 21.0
            ' The dot lattice is counted from the bitmap's top-left corner, not from CentroXY. i
            ' and j run 0 to 21 inclusive, giving 22 × 22 dots spaced 10 × Scale pixels apart;
            ' with Scale 2 the last row and column sit at 420 px.
            MP2.X = 0.0 + i * 10 * Scale
            For j = 0.0 To 21.0
                MP2.Y = 0.0 + j * 10 * Scale
                ' Each dot is a 2 × 2 ellipse, offset by 1 so that it is centred on the lattice
                ' point.
                GP.DrawEllipse(PenA, MP2.X - 1, MP2.Y - 1, 2, 2)
            Next
        Next


        'Draw concentric circles
        Dim LS, w, W1, W2, H1, H2 As Single
        ' Ring spacing in chroma units. LstarCHR 60 gives 22, so the circles sit at 22, 44 and 66
        ' units times Scale.
        LS = (LstarCHR / 3) + 2
        For i = 1 To 3
            ' The bounding box for ring i starts one radius (i × LS × Scale) up and left of
            ' CentroXY, and its width and height are twice that radius, so the ellipse is a circle
            ' centred on CentroXY. With LS 22 and Scale 2, ring 3 has a 132 px radius in a 264 px
            ' box.
            MPS.X = CentroXY.X - i * LS * Scale
            MPS.Y = CentroXY.Y - i * LS * Scale
            W1 = 2 * i * LS * Scale
            W2 = 2 * i * LS * Scale
            GP.DrawEllipse(PenA, MPS.X, MPS.Y, W1, W2)
        Next


        'Draw radial lines
        For i = 0 To 36
            ' 0.17453… is π / 18, 10° in radians. Only i = 9, 18, 27 and 36 are drawn, giving 90°,
            ' 180°, 270° and 360°, each as long as the outer circle's radius. Screen y grows
            ' downward, so 90° points down.
            If i = 9 Or i = 18 Or i = 27 Or i = 36 Then
                ' At i = 36 the angle is 2π, so that line runs along +x; i = 18 runs along −x.
                ' Together the four lines make a cross through CentroXY, and the Single counter
                ' holds these whole values exactly, so the equality tests match.
                MP2.X = CentroXY.X + LS * Cos(0.17453292519943295 * i) * Scale * 3
                MP2.Y = CentroXY.Y + LS * Sin(0.17453292519943295 * i) * Scale * 3
                GP.DrawLine(PenC, CentroXY, MP2)
            End If
        Next


        ' The input goes over the grid, so the order matters: drawing the grid after this line
        ' would put it on top of the image instead.
        GP.DrawImage(IBMP, 0, 0)

        ' The pens and Graphics are released here, but NewBMP is returned, and the caller owns it
        ' and must dispose it.
        PenA.Dispose()
        PenC.Dispose()
        GP.Dispose()
        Return NewBMP
    End Function

    ''' <summary>
    ''' This property and CIELABSystemBMP's CIELUV twin pass identical arguments to DrawCIELS, so
    ''' both return the same grid; each Get builds a new bitmap.
    ''' </summary>
    Public Shared ReadOnly Property CIELABSystemBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal LstarCHR As Single, ByVal DrawColor As Color, ByVal MainAxisColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawCIELS(IBMP, CentroXY, LstarCHR, DrawColor, MainAxisColor, Scale)
        End Get
    End Property

    Public Shared ReadOnly Property CIELUVSystemBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal LstarCHR As Single, ByVal DrawColor As Color, ByVal MainAxisColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawCIELS(IBMP, CentroXY, LstarCHR, DrawColor, MainAxisColor, Scale)
        End Get
    End Property


    ''' <summary>
    ''' Outlines the monitor gamut on a plane of constant luminance YBigCHR, with Xn, Yn, Zn as the
    ''' white point. The plot is in a*, b* when sCIELtype is "CIELAB" and in u*, v* for any other
    ''' value.
    ''' </summary>
    Private Shared Function DrawMGOnCIELS(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YBigCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DC As Color, ByVal Scale As Single, ByVal sCIELtype As String) As Bitmap

        ' As in DrawCIELS, the outline is drawn first and IBMP is painted over it last.
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PR, PG, PB, PS, PE As PointF

        Dim k As Int32
        Dim xR As Single
        Dim yR As Single
        Dim zR As Single
        Dim XC As Single
        Dim YC As Single
        Dim ZC As Single
        Dim LabC As ColorSpace.struct_Labstar
        Dim LuvC As ColorSpace.struct_Luvstar

        ' Observer names here are "VOS", "SS2" and "SS10", not the "... XYZ" forms used in DrawCD.
        ' Any other name leaves all primaries at (0, 0).
        Select Case sObserver
            ' PR, PG and PB are the x, y chromaticities of the red, green and blue primaries, read
            ' from Monitor.f.Phosphores for the chosen observer; they are the corners of the
            ' triangle that is traced below.
            Case "CIE '31"
                PR.X = Monitor.f.Phosphores.xRCIE31
                PR.Y = Monitor.f.Phosphores.yRCIE31
                PG.X = Monitor.f.Phosphores.xGCIE31
                PG.Y = Monitor.f.Phosphores.yGCIE31
                PB.X = Monitor.f.Phosphores.xBCIE31
                PB.Y = Monitor.f.Phosphores.yBCIE31
            Case "CIE '64"
                PR.X = Monitor.f.Phosphores.xRCIE64
                PR.Y = Monitor.f.Phosphores.yRCIE64
                PG.X = Monitor.f.Phosphores.xGCIE64
                PG.Y = Monitor.f.Phosphores.yGCIE64
                PB.X = Monitor.f.Phosphores.xBCIE64
                PB.Y = Monitor.f.Phosphores.yBCIE64

            Case "VOS"
                PR.X = Monitor.f.Phosphores.xRVOS
                PR.Y = Monitor.f.Phosphores.yRVOS
                PG.X = Monitor.f.Phosphores.xGVOS
                PG.Y = Monitor.f.Phosphores.yGVOS
                PB.X = Monitor.f.Phosphores.xBVOS
                PB.Y = Monitor.f.Phosphores.yBVOS
            Case "SS2"
                PR.X = Monitor.f.Phosphores.xRSS2
                PR.Y = Monitor.f.Phosphores.yRSS2
                PG.X = Monitor.f.Phosphores.xGSS2
                PG.Y = Monitor.f.Phosphores.yGSS2
                PB.X = Monitor.f.Phosphores.xBSS2
                PB.Y = Monitor.f.Phosphores.yBSS2
            Case "SS10"
                PR.X = Monitor.f.Phosphores.xRSS10
                PR.Y = Monitor.f.Phosphores.yRSS10
                PG.X = Monitor.f.Phosphores.xGSS10
                PG.Y = Monitor.f.Phosphores.yGSS10
                PB.X = Monitor.f.Phosphores.xBSS10
                PB.Y = Monitor.f.Phosphores.yBSS10

        End Select


        ' Each edge is sampled at 11 points, because a straight edge in x, y becomes a curve in
        ' CIELAB or CIELUV.
        For k = 1 To 11
            ' This linear interpolation goes from PR to PG in tenths: k = 1 gives PR and k = 11
            ' gives PG. With PR.X 0.64 and PG.X 0.30, k = 6 gives 0.64 − 0.034 × 5 = 0.47.
            xR = PR.X + (PG.X - PR.X) / 10 * (k - 1)
            yR = PR.Y + (PG.Y - PR.Y) / 10 * (k - 1)
            ' Converts x, y and Y to XYZ: X = x Y / y and Z = (1 - x - y) Y / y. For x 0.3, y 0.6
            ' and Y 50, this gives X = 25 and Z ≈ 8.33.
            XC = xR * YBigCHR / yR
            YC = YBigCHR
            ' yR is a divisor here and above. In Single arithmetic a zero yR gives infinity or
            ' NaN, not an exception; that happens for every sample when all primaries stay at (0,
            ' 0).
            ZC = (1 - xR - yR) * YBigCHR / yR
            ' Any value other than "CIELAB" takes the CIELUV branch, and the wrappers pass
            ' "CIELAB" or "CIELUV". Both conversions take the same observer and white point.
            If sCIELtype = "CIELAB" Then
                LabC = ColorSpace.ConvertXYZToLabstar(sObserver, XC, YC, ZC, Xn, Yn, Zn)
                PS.X = LabC.astar
                PS.Y = LabC.bstar
            Else
                LuvC = ColorSpace.ConvertXYZToLuvstar(sObserver, XC, YC, ZC, Xn, Yn, Zn)
                PS.X = LuvC.ustar
                PS.Y = LuvC.vstar
            End If

            ' The colour-space pair is mapped to bitmap coordinates around CentroXY with Scale,
            ' the same mapping every drawing here uses, so overlays built by different methods
            ' line up.
            PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
            ' PE holds the previous point, so the first sample only starts the edge.
            If k > 1 Then
                GP.DrawLine(PenCD, PE, PS)
            End If
            PE = PS
        Next

        ' Green to blue edge.
        For k = 1 To 11
            ' The first sample of this edge is PG again, the last point of the red–green edge, so
            ' PE already holds it and the k > 1 test skips a zero-length line.
            xR = PG.X + (PB.X - PG.X) / 10 * (k - 1)
            yR = PG.Y + (PB.Y - PG.Y) / 10 * (k - 1)
            XC = xR * YBigCHR / yR
            YC = YBigCHR
            ZC = (1 - xR - yR) * YBigCHR / yR
            If sCIELtype = "CIELAB" Then
                LabC = ColorSpace.ConvertXYZToLabstar(sObserver, XC, YC, ZC, Xn, Yn, Zn)
                PS.X = LabC.astar
                PS.Y = LabC.bstar
            Else
                LuvC = ColorSpace.ConvertXYZToLuvstar(sObserver, XC, YC, ZC, Xn, Yn, Zn)
                PS.X = LuvC.ustar
                PS.Y = LuvC.vstar
            End If

            PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
            If k > 1 Then
                GP.DrawLine(PenCD, PE, PS)
            End If
            PE = PS
        Next

        ' Blue back to red, closing the triangle.
        For k = 1 To 11
            ' k = 11 returns to PR, which closes the outline without a separate closing line.
            xR = PB.X + (PR.X - PB.X) / 10 * (k - 1)
            yR = PB.Y + (PR.Y - PB.Y) / 10 * (k - 1)
            XC = xR * YBigCHR / yR
            YC = YBigCHR
            ZC = (1 - xR - yR) * YBigCHR / yR
            If sCIELtype = "CIELAB" Then
                LabC = ColorSpace.ConvertXYZToLabstar(sObserver, XC, YC, ZC, Xn, Yn, Zn)
                PS.X = LabC.astar
                PS.Y = LabC.bstar
            Else
                LuvC = ColorSpace.ConvertXYZToLuvstar(sObserver, XC, YC, ZC, Xn, Yn, Zn)
                PS.X = LuvC.ustar
                PS.Y = LuvC.vstar
            End If

            PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
            If k > 1 Then
                GP.DrawLine(PenCD, PE, PS)
            End If
            PE = PS
        Next


        ' The order matters here too: IBMP is drawn over the gamut outline.
        GP.DrawImage(IBMP, 0, 0)

        PenCD.Dispose()
        GP.Dispose()
        Return NewBMP

    End Function


#Region "OTHER EQUAL LUM PLANS"
    ''' <summary>
    ''' Two overloads exist for each gamut plot. This one finds Xn, Yn and Zn by reference-white
    ''' name for the observer, and the next takes them directly.
    ''' </summary>
    Public Shared ReadOnly Property MonitorGammutOnCIELABBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal YBigCHR As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            ' Looks up the white point by name for the given observer.
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            ' The white point's X, Y and Z become Xn, Yn and Zn for the conversion, and "CIELAB"
            ' selects a*, b* as the plot axes.
            Return DrawMGOnCIELS(IBMP, CentroXY, sObserver, YBigCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale, "CIELAB")
        End Get
    End Property

    Public Shared ReadOnly Property MonitorGammutOnCIELABBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YBigCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawMGOnCIELS(IBMP, CentroXY, sObserver, YBigCHR, Xn, Yn, Zn, DrawColor, Scale, "CIELAB")
        End Get
    End Property


    ''' <summary>
    ''' This is the same lookup as the CIELAB overload, with "CIELUV" selecting u*, v* as the plot
    ''' axes.
    ''' </summary>
    Public Shared ReadOnly Property MonitorGammutOnCIELUVBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal YBigCHR As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            Return DrawMGOnCIELS(IBMP, CentroXY, sObserver, YBigCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale, "CIELUV")
        End Get
    End Property

    Public Shared ReadOnly Property MonitorGammutOnCIELUVBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YBigCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawMGOnCIELS(IBMP, CentroXY, sObserver, YBigCHR, Xn, Yn, Zn, DrawColor, Scale, "CIELUV")
        End Get
    End Property

#End Region


#End Region

#Region "CIELUV system on CIELab system"

    ''' <summary>
    ''' CIELUV axes and circles at L* = LstarCHR, with each point converted into CIELAB and plotted
    ''' in a*, b*.
    ''' </summary>
    Private Shared Function DrawLUVOnLAB(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap


        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)
        Dim i, j As Single
        Dim MPS, Mp1, MP2 As PointF
        Dim PenA As Pen
        Dim KS As Single



        'Draw system of points
        'Draw u axis
        PenA = New Pen(DC, 1.0!)
        ' Same ring spacing as DrawCIELS, so the two drawings overlay; LstarCHR 60 gives 22.
        KS = (LstarCHR / 3) + 2
        Dim KcSs, KcUs As Single
        ' Here j is the fixed v* = 0 for the u* sweep; it is reused below as the angle counter of
        ' the rings.
        j = 0.0!

        ' Axis points are KcSs apart for k - 11 = -10..10, so each axis reaches ±3.3 × KS, just
        ' past the outer circle at 3 × KS. With LstarCHR 60 the step is 7.26 and the ends are at
        ' ±72.6, against a radius of 66.
        KcSs = KS * 3.3 / 10.0
        Dim k As Int32
        Dim KcGs As Single 'g asixe
        For k = 1 To 21
            KcUs = KcSs * (k - 11)
            ' Each sample (L*, u*, 0) is converted to CIELAB with the same observer and white. A
            ' straight u* axis may not stay straight in a*, b*, so it is drawn as 20 short
            ' segments.
            Dim LabC As ColorSpace.struct_Labstar = ColorSpace.ConvertLuvstarToLabstar(sObserver, LstarCHR, KcUs, j, Xn, Yn, Zn)
            Mp2.X = LabC.astar
            Mp2.Y = LabC.bstar
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            ' The first sample only seeds MPS, and each later sample is joined to the one before
            ' it.
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next

        'Draw v axis
        i = 0.0!
        ' v* axis, with u* fixed at 0.
        For k = 1 To 21
            ' i = 0 is the fixed u* for this sweep; i is then reused as the ring counter.
            KcGs = KcSs * (k - 11)
            Dim LabC As ColorSpace.struct_Labstar = ColorSpace.ConvertLuvstarToLabstar(sObserver, LstarCHR, i, KcGs, Xn, Yn, Zn)
            Mp2.X = LabC.astar
            Mp2.Y = LabC.bstar
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next


        'Draw concentric circles 
        For i = 1 To 3 'n
            ' The j = 1 branch overwrites MPS before any line is drawn, so no segment joins the
            ' end of one ring to the start of the next.
            MPS.X = 0.0
            MPS.Y = 0.0
            MP2.X = 0.0
            MP2.Y = 0.0
            ' Ring i has radius i × KS in u*, v*, the same radii as the circles in DrawCIELS; with
            ' LstarCHR 60 the radii are 22, 44 and 66.
            Dim KcRS As Single = i * KS 'radio
            ' 37 points from 10° to 370°; the last repeats the first so the curve closes. The
            ' circle is sampled because it is no longer round after conversion.
            For j = 1 To 37 'radio
                ' The angle is in radians: j = 9 gives π/2, and j = 37 gives 370°, which lands on
                ' the j = 1 point again.
                Dim Thrd As Single = j * 10 * PI / 180.0
                KcUs = KcRS * Cos(Thrd)
                KcGs = KcRS * Sin(Thrd)
                Dim LabC As ColorSpace.struct_Labstar = ColorSpace.ConvertLuvstarToLabstar(sObserver, LstarCHR, KcUs, KcGs, Xn, Yn, Zn)
                Mp2.X = LabC.astar
                Mp2.Y = LabC.bstar
                MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
                If j = 1 Then
                    MPS = MP2
                Else
                    GP.DrawLine(PenA, MPS, MP2)
                End If
                MPS = MP2
            Next
        Next


        ' IBMP is drawn last, over the converted axes and rings.
        GP.DrawImage(IBMP, 0, 0)

        PenA.Dispose()
        GP.Dispose()
        Return NewBMP
    End Function

    ''' <summary>
    ''' This overload takes the white point as Xn, Yn and Zn; the next finds it by reference-white
    ''' name.
    ''' </summary>
    Public Shared ReadOnly Property CIELUVOnCIELABBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawLUVOnLAB(IBMP, CentroXY, sObserver, LstarCHR, Xn, Yn, Zn, DrawColor, Scale)
        End Get
    End Property

    ''' <summary>
    ''' The white is looked up by name for the observer, and its X, Y and Z are passed on as Xn, Yn
    ''' and Zn.
    ''' </summary>
    Public Shared ReadOnly Property CIELUVOnCIELABBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal sReferenceWhite As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            Return DrawLUVOnLAB(IBMP, CentroXY, sObserver, LstarCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale)
        End Get
    End Property
#End Region

#Region "CIELAB system on CIELUV system"

    ''' <summary>
    ''' Mirror of DrawLUVOnLAB: CIELAB axes and circles at L* = LstarCHR, plotted in u*, v*.
    ''' </summary>
    Private Shared Function DrawLABOnLUV(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap


        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)
        Dim i, j As Single
        Dim MPS, Mp1, MP2 As PointF
        Dim PenA As Pen
        Dim KS As Single
        'Draw system of points
        'Draw a axis
        PenA = New Pen(DC, 1.0!)
        KS = (LstarCHR / 3) + 2
        Dim KcSs, KcAS As Single
        ' j = 0 is the fixed b* for the a* sweep, and later the angle counter of the rings.
        j = 0.0!

        KcSs = KS * 3.3 / 10.0
        Dim LuvC As ColorSpace.struct_Luvstar
        Dim k As Int32
        Dim KcBs As Single 'g asixe
        ' The first pass varies a* with b* = 0; the second varies b* with a* = 0.
        For k = 1 To 21
            KcAS = KcSs * (k - 11)
            ' Each (L*, a*, 0) sample is converted to u*, v* with the same observer and white, and
            ' neighbouring samples are joined by short segments, because the axis may bend.
            LuvC = ColorSpace.ConvertLabstarToLuvstar(sObserver, LstarCHR, KcAS, j, Xn, Yn, Zn)
            Mp2.X = LuvC.ustar
            Mp2.Y = LuvC.vstar
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next

        'Draw b axis
        i = 0.0!
        ' i = 0 is the fixed a* while b* runs from −10 to +10 steps of KcSs.
        For k = 1 To 21
            KcBs = KcSs * (k - 11)
            LuvC = ColorSpace.ConvertLabstarToLuvstar(sObserver, LstarCHR, i, KcBs, Xn, Yn, Zn)
            Mp2.X = LuvC.ustar
            Mp2.Y = LuvC.vstar
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next


        'Draw concentric circles 
        For i = 1 To 3 'n
            MPS.X = 0.0
            MPS.Y = 0.0
            MP2.X = 0.0
            MP2.Y = 0.0
            ' Ring i has radius i × KS in a*, b* before conversion, and it is sampled every 10° as
            ' in DrawLUVOnLAB.
            Dim KcRS As Single = i * KS 'radio
            For j = 1 To 37 'radio
                Dim Thrd As Single = j * 10 * PI / 180.0
                KcAS = KcRS * Cos(Thrd)
                KcBs = KcRS * Sin(Thrd)
                LuvC = ColorSpace.ConvertLabstarToLuvstar(sObserver, LstarCHR, KcAS, KcBs, Xn, Yn, Zn)
                Mp2.X = LuvC.ustar
                Mp2.Y = LuvC.vstar
                MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
                If j = 1 Then
                    MPS = MP2
                Else
                    GP.DrawLine(PenA, MPS, MP2)
                End If
                MPS = MP2
            Next
        Next


        ' IBMP is drawn last, over the CIELAB lines.
        GP.DrawImage(IBMP, 0, 0)

        PenA.Dispose()
        GP.Dispose()
        Return NewBMP
    End Function

    ''' <summary>
    ''' This overload takes Xn, Yn and Zn directly.
    ''' </summary>
    Public Shared ReadOnly Property CIELABOnCIELUVBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawLABOnLUV(IBMP, CentroXY, sObserver, LstarCHR, Xn, Yn, Zn, DrawColor, Scale)
        End Get
    End Property

    Public Shared ReadOnly Property CIELABOnCIELUVBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal sReferenceWhite As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            ' The white is found by name for the observer, and its XYZ are passed on as Xn, Yn and
            ' Zn.
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            Return DrawLABOnLUV(IBMP, CentroXY, sObserver, LstarCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale)
        End Get
    End Property
#End Region


#Region "CHROMATICITY DIAGRAM xY ON CIELAB SYSTEM"

    ''' <summary>
    ''' Spectrum locus at luminance YbigCHR, plotted in a*, b* and closed from the last wavelength
    ''' back to the first. The observer name here is "VOS", not "VOS XYZ"; the index rule follows
    ''' DrawCD.
    ''' </summary>
    Private Shared Function DrawCDOnLAB(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YbigCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        ' The locus tables xcc and ycc come from CMFCC for the observer, and N indexes them
        ' directly.
        Dim CDC As CMFCC.struct_ChromaticityDiagram = CMFCC.ChromaticityDiagram(sObserver)

        Dim PS0, PS, PE As PointF
        Dim CInit, N, CFinal As Int32
        ' A name not listed leaves CInit and CFinal at 0, so sj and si stay 0 as well; the loop
        ' then runs once at N = 0, and the closing line has zero length.
        Select Case sObserver
            Case "CIE '31"
                CInit = 360
                CFinal = 780
            Case "CIE '64"
                CInit = 360
                CFinal = 780
            Case "VOS"
                CInit = 390
                CFinal = 780
            Case "SS2 XYZ"
                CInit = 390
                CFinal = 780
            Case "SS10 XYZ"
                CInit = 390
                CFinal = 780

        End Select

        Dim CN As Int32 = CFinal - CInit + 1

        Dim sj, si As Int32
        ' Index N stands for wavelength 360 + N nm: 390 gives sj = 30 and 780 gives si = 420. With
        ' "VOS" the loop draws indices 30 to 420, which is 391 points.
        If CInit = 360 Then
            sj = 0
        ElseIf CInit = 390 Then
            sj = 30
        End If
        If CFinal = 780 Then
            si = 420
        ElseIf CFinal = 830 Then
            si = 470
        End If

        For N = sj To si
            ' Each locus chromaticity is lifted to XYZ at the fixed luminance YbigCHR and then
            ' converted to a*, b* with the given white.
            Dim XYZC As ColorSpace.struct_XYZ = ColorSpace.ConvertxyYToXYZ(CDC.xcc(N), CDC.ycc(N), YbigCHR)
            Dim LabC As ColorSpace.struct_Labstar = ColorSpace.ConvertXYZToLabstar(sObserver, XYZC.X, XYZC.Y, XYZC.Z, Xn, Yn, Zn)
            PE.X = LabC.astar
            PE.Y = LabC.bstar
            PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
            ' The first point seeds PS0 and is kept in PS, so the locus can be closed after the
            ' loop.
            If N = sj Then
                PS0 = PE
                PS = PS0
            Else
                GP.DrawLine(PenCD, PS0, PE)
            End If
            PS0 = PE
        Next
        ' PE now holds the last wavelength's point, and this straight segment joins it back to the
        ' first.
        GP.DrawLine(PenCD, PS, PE)


        ' IBMP is drawn last, over the locus.
        GP.DrawImage(IBMP, 0, 0)

        PenCD.Dispose()
        GP.Dispose()
        Return NewBMP
    End Function

    ''' <summary>
    ''' This overload takes Xn, Yn and Zn directly; the next finds them by reference-white name.
    ''' </summary>
    Public Shared ReadOnly Property CDOnLABBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YbigCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawCDOnLAB(IBMP, CentroXY, sObserver, YbigCHR, Xn, Yn, Zn, DrawColor, Scale)
        End Get
    End Property

    Public Shared ReadOnly Property CDOnLABBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YbigCHR As Single, ByVal sReferenceWhite As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            ' The named white's XYZ become the Xn, Yn and Zn passed to DrawCDOnLAB.
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            Return DrawCDOnLAB(IBMP, CentroXY, sObserver, YbigCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale)
        End Get
    End Property
#End Region


#Region "CHROMATICITY DIAGRAM xY ON CIELUV SYSTEM"

    ''' <summary>
    ''' Same as DrawCDOnLAB, plotted in u*, v*.
    ''' </summary>
    Private Shared Function DrawCDOnLUV(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YbigCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        ' The same tables and the same index rule as DrawCDOnLAB are used; only the final
        ' conversion differs.
        Dim CDC As CMFCC.struct_ChromaticityDiagram = CMFCC.ChromaticityDiagram(sObserver)

        Dim PS0, PS, PE As PointF
        Dim CInit, N, CFinal As Int32
        Select Case sObserver
            Case "CIE '31"
                CInit = 360
                CFinal = 780
            Case "CIE '64"
                CInit = 360
                CFinal = 780
            Case "VOS"
                CInit = 390
                CFinal = 780
            Case "SS2 XYZ"
                CInit = 390
                CFinal = 780
            Case "SS10 XYZ"
                CInit = 390
                CFinal = 780

        End Select

        Dim CN As Int32 = CFinal - CInit + 1

        Dim sj, si As Int32
        ' Here too N = wavelength − 360, so 360 to 780 nm covers indices 0 to 420.
        If CInit = 360 Then
            sj = 0
        ElseIf CInit = 390 Then
            sj = 30
        End If
        If CFinal = 780 Then
            si = 420
        ElseIf CFinal = 830 Then
            si = 470
        End If

        For N = sj To si
            Dim XYZC As ColorSpace.struct_XYZ = ColorSpace.ConvertxyYToXYZ(CDC.xcc(N), CDC.ycc(N), YbigCHR)
            ' Each locus point at luminance YbigCHR is converted to u*, v* instead of a*, b*.
            Dim LuvC As ColorSpace.struct_Luvstar = ColorSpace.ConvertXYZToLuvstar(sObserver, XYZC.X, XYZC.Y, XYZC.Z, Xn, Yn, Zn)
            PE.X = LuvC.ustar
            PE.Y = LuvC.vstar
            PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
            If N = sj Then
                PS0 = PE
                PS = PS0
            Else
                GP.DrawLine(PenCD, PS0, PE)
            End If
            PS0 = PE
        Next
        ' This closes the locus from the last sampled wavelength back to the first.
        GP.DrawLine(PenCD, PS, PE)


        ' IBMP is painted over the locus.
        GP.DrawImage(IBMP, 0, 0)

        PenCD.Dispose()
        GP.Dispose()
        Return NewBMP
    End Function

    ''' <summary>
    ''' This overload takes Xn, Yn and Zn directly.
    ''' </summary>
    Public Shared ReadOnly Property CDOnLUVBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YbigCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawCDOnLUV(IBMP, CentroXY, sObserver, YbigCHR, Xn, Yn, Zn, DrawColor, Scale)
        End Get
    End Property

    Public Shared ReadOnly Property CDOnLUVBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal YbigCHR As Single, ByVal sReferenceWhite As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            ' The named white is looked up for the observer and passed as Xn, Yn and Zn.
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            Return DrawCDOnLUV(IBMP, CentroXY, sObserver, YbigCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale)
        End Get
    End Property
#End Region

#Region "CIELAB plan on CHROMATICITY DIAGRAM, plan (x,y)"

    ''' <summary>
    ''' CIELAB axes and circles at L* = LstarCHR. Each point is converted to XYZ and then to x, y,
    ''' and plotted on the chromaticity plane without projection.
    ''' </summary>
    Private Shared Function DrawLABOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap


        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)
        Dim i, j As Single
        Dim MPS, Mp1, MP2 As PointF
        Dim PenA As Pen
        Dim KS As Single


        'Draw system of points
        'Draw b axis
        PenA = New Pen(DC, 1.0!)
        KS = (LstarCHR / 3) + 2
        Dim KcSs, KcAS As Single
        ' j = 0 is the fixed b* while a* is swept, and later the angle counter.
        j = 0.0!

        KcSs = KS * 3.3 / 10.0
        Dim XYZC As ColorSpace.struct_XYZ
        Dim Labc As ColorSpace.struct_xyY
        Dim k As Int32
        Dim KcBs As Single 'g asixe
        ' This first pass varies a* with b* = 0; the second varies b* with a* = 0.
        For k = 1 To 21
            KcAS = KcSs * (k - 11)

            ' Each CIELAB sample goes to XYZ and then to xyY, and only the chromaticity x, y is
            ' plotted, so luminance does not move the point.
            XYZC = ColorSpace.ConvertLabstarToXYZ(sObserver, LstarCHR, KcAS, j, Xn, Yn, Zn)
            Labc = ColorSpace.ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)
            MP2.X = Labc.x
            MP2.Y = Labc.y
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next

        'Draw a axis
        i = 0.0!
        ' i = 0 is the fixed a* while b* runs over the same 21 steps.
        For k = 1 To 21
            KcBs = KcSs * (k - 11)
            XYZC = ColorSpace.ConvertLabstarToXYZ(sObserver, LstarCHR, i, KcBs, Xn, Yn, Zn)
            Labc = ColorSpace.ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)
            MP2.X = Labc.x
            MP2.Y = Labc.y
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next


        'Draw concentric circles 
        For i = 1 To 3 'n
            MPS.X = 0.0
            MPS.Y = 0.0
            MP2.X = 0.0
            MP2.Y = 0.0
            ' The ring radius is i × KS in a*, b*. After conversion to x, y the ring is generally
            ' not a circle, so it is drawn as 36 segments.
            Dim KcRS As Single = i * KS 'radio
            For j = 1 To 37 'radio
                Dim Thrd As Single = j * 10 * PI / 180.0
                KcAS = KcRS * Cos(Thrd)
                KcBs = KcRS * Sin(Thrd)
                XYZC = ColorSpace.ConvertLabstarToXYZ(sObserver, LstarCHR, KcAS, KcBs, Xn, Yn, Zn)
                Labc = ColorSpace.ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)
                MP2.X = Labc.x
                MP2.Y = Labc.y
                MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
                If j = 1 Then
                    MPS = MP2
                Else
                    GP.DrawLine(PenA, MPS, MP2)
                End If
                MPS = MP2
            Next
        Next


        ' IBMP is drawn last, over the mapped lines.
        GP.DrawImage(IBMP, 0, 0)

        PenA.Dispose()
        GP.Dispose()
        Return NewBMP
    End Function

    ''' <summary>
    ''' This overload takes Xn, Yn and Zn directly.
    ''' </summary>
    Public Shared ReadOnly Property CIELABOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawLABOnCD(IBMP, CentroXY, sObserver, LstarCHR, Xn, Yn, Zn, DrawColor, Scale)
        End Get
    End Property

    Public Shared ReadOnly Property CIELABOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal sReferenceWhite As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            ' The white is found by name and its XYZ are passed as Xn, Yn and Zn.
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            Return DrawLABOnCD(IBMP, CentroXY, sObserver, LstarCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale)
        End Get
    End Property
#End Region


#Region "CIELUV plan on CHROMATICITY DIAGRAM, plan (x,y)"

    ''' <summary>
    ''' Same as DrawLABOnCD, starting from CIELUV u*, v*.
    ''' </summary>
    Private Shared Function DrawLUVOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap


        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)
        Dim i, j As Single
        Dim MPS, Mp1, MP2 As PointF
        Dim PenA As Pen
        Dim KS As Single
        'Draw system of points
        'drawv axix
        PenA = New Pen(DC, 1.0!)
        KS = (LstarCHR / 3) + 2
        Dim KcSs, KcAS As Single
        ' j = 0 is the fixed v* for the u* sweep, and later the angle counter.
        j = 0.0!

        KcSs = KS * 3.3 / 10.0
        Dim k As Int32
        Dim KcBs As Single 'g asixe
        Dim XYZC As ColorSpace.struct_XYZ
        Dim Labc As ColorSpace.struct_xyY
        ' The first pass varies u* with v* = 0; the second varies v* with u* = 0.
        For k = 1 To 21
            KcAS = KcSs * (k - 11)
            ' Each CIELUV sample (L*, u*, 0) goes to XYZ and then to xyY, and x, y become the
            ' point.
            XYZC = ColorSpace.ConvertLuvstarToXYZ(sObserver, LstarCHR, KcAS, j, Xn, Yn, Zn)
            Labc = ColorSpace.ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)
            MP2.X = Labc.x
            MP2.Y = Labc.y
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next

        'Draw b axis
        i = 0.0!
        For k = 1 To 21
            KcBs = KcSs * (k - 11)
            ' i = 0 holds u* while v* is swept.
            XYZC = ColorSpace.ConvertLuvstarToXYZ(sObserver, LstarCHR, i, KcBs, Xn, Yn, Zn)
            Labc = ColorSpace.ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)
            MP2.X = Labc.x
            MP2.Y = Labc.y
            MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
            If k = 1 Then
                MPS = MP2
            Else
                GP.DrawLine(PenA, MPS, MP2)
            End If
            MPS = MP2
        Next


        'Draw concentric circles 
        For i = 1 To 3 'n
            MPS.X = 0.0
            MPS.Y = 0.0
            MP2.X = 0.0
            MP2.Y = 0.0
            ' The ring radius is i × KS in u*, v*, the same radii used in DrawLUVOnLAB, so the two
            ' plots are comparable.
            Dim KcRS As Single = i * KS 'radio
            For j = 1 To 37 'radio
                Dim Thrd As Single = j * 10 * PI / 180.0
                KcAS = KcRS * Cos(Thrd)
                KcBs = KcRS * Sin(Thrd)
                XYZC = ColorSpace.ConvertLuvstarToXYZ(sObserver, LstarCHR, KcAS, KcBs, Xn, Yn, Zn)
                Labc = ColorSpace.ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)
                MP2.X = Labc.x
                MP2.Y = Labc.y
                MP2 = Matrix.ScaleAndTraslateP(MP2, CentroXY, Scale)
                If j = 1 Then
                    MPS = MP2
                Else
                    GP.DrawLine(PenA, MPS, MP2)
                End If
                MPS = MP2
            Next
        Next

        ' IBMP is painted over the mapped CIELUV lines.
        GP.DrawImage(IBMP, 0, 0)

        PenA.Dispose()
        GP.Dispose()
        Return NewBMP
    End Function

    ''' <summary>
    ''' This overload takes Xn, Yn and Zn directly.
    ''' </summary>
    Public Shared ReadOnly Property CIELUVOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawLUVOnCD(IBMP, CentroXY, sObserver, LstarCHR, Xn, Yn, Zn, DrawColor, Scale)
        End Get
    End Property

    Public Shared ReadOnly Property CIELUVOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal LstarCHR As Single, ByVal sReferenceWhite As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            ' The white is looked up by name for the observer, and its XYZ become Xn, Yn and Zn.
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
            Return DrawLUVOnCD(IBMP, CentroXY, sObserver, LstarCHR, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z, DrawColor, Scale)
        End Get
    End Property
#End Region

End Class
