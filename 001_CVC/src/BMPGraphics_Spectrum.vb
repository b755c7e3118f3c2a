' Plots spectra and level indicators on bitmaps. It draws spectral curves on a 360-780 or 200-1000
' wavelength axis, optionally with an interpolated curve, plus vertical level bars on several
' scales and alternate-row line patterns. Spectral positions follow x = Width - (RefWL - wl) *
' Step5, with RefWL and Step5 fixed for each scale, and heights use a value-to-pixel factor
' derived from a maximum value. As elsewhere in the class, each routine draws into a new bitmap
' and places IBMP on top last. The level-bar routines also clear the new bitmap to a background
' colour first.
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Imaging

Partial Public Class BMPGraphics
#Region "SPECTRUMS AND REFERENCE WHITES"
    ''' <summary>
    ''' Draws a spectrum as a polyline whose segment colours come from the CIE '31 chromaticity
    ''' diagram table, over guide lines at 400-700. Sample i is placed at x = i * Step5, which
    ''' matches the guide-line scale when sample i lies at 360 + i.
    ''' </summary>
    Private Shared Function DrawRW(ByVal IBMP As Bitmap, ByVal sp As Spectrum.struct_Spectrum, ByVal HeightMax As Single, ByVal MainWLColor As Color) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenML As New Pen(MainWLColor, 1.0!)
        Dim i As Int32
        Dim RefWL As Int32 = 780
        Dim StepWL As Int32
        Dim Step5 As Single
        Dim PS, PE As PointF

        'Graph 400-->700 Main WaveLengths 
        Step5 = NewBMP.Width / 420

        PS.Y = NewBMP.Height
        For StepWL = 400 To 700 Step 100
            PS.X = NewBMP.Width - (RefWL - StepWL) * Step5
            GP.DrawLine(PenML, PS.X, 0, PS.X, PS.Y)
        Next

        Dim cdc As CMFCC.struct_ChromaticityDiagram = CMFCC.ChromaticityDiagram("CIE '31")
        ' K maps values to pixels so that HeightMax reaches the top edge. A HeightMax of 0 makes K
        ' positive infinity, which is replaced by 1, so values are then used as raw pixel heights.
        Dim K As Single = NewBMP.Height / HeightMax
        If Single.IsPositiveInfinity(K) Then K = 1.0
        Dim Colorcc As Color = cdc.Colorcc(0)
        PS.X = 0
        PS.Y = NewBMP.Height - sp.Value(0) * K
        Dim IdxWL As Int32
        For IdxWL = 1 To sp.Value.Length - 1
            PE.X = IdxWL * Step5
            PE.Y = NewBMP.Height - sp.Value(IdxWL) * K
            ' The colour index follows the sample index, so the colour table needs at least as
            ' many entries as sp.Value.
            Colorcc = cdc.Colorcc(IdxWL)
            ' A pen is created per segment so each can take its own colour, and it is released
            ' right after use.
            Dim Pen As New Pen(Colorcc, 1)
            GP.DrawLine(Pen, PS, PE)
            Pen.Dispose()
            PS = PE
        Next

        GP.DrawImage(IBMP, 0, 0)
        GP.Dispose()

        Return NewBMP
    End Function

    Public Shared ReadOnly Property ReferenceWhiteBMP(ByVal IBMP As Bitmap, ByVal Spectrum As Spectrum.struct_Spectrum, ByVal HeightMax As Single, ByVal MainWaveLengthColor As Color) As Bitmap
        Get
            Return DrawRW(IBMP, Spectrum, HeightMax, MainWaveLengthColor)
        End Get
    End Property

    Public Shared ReadOnly Property ReferenceWhiteBMP(ByVal IBMP As Bitmap, ByVal Spectrum As Spectrum.struct_Spectrum, ByVal MainWaveLengthColor As Color) As Bitmap
        Get
            ' Scales to the spectrum's own maximum, so its peak touches the top edge.
            Return DrawRW(IBMP, Spectrum, Spectrum.MaxValue, MainWaveLengthColor)
        End Get
    End Property

    Public Shared ReadOnly Property ReferenceWhiteBMP(ByVal IBMP As Bitmap, ByVal sReferenceWhite As String, ByVal HeightMax As Single, ByVal MainWaveLengthColor As Color) As Bitmap
        Get
            ' Reference whites are looked up for the 'CIE '31' observer in both string overloads.
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite("CIE '31", sReferenceWhite)
            Return DrawRW(IBMP, RW.Spectrum, HeightMax, MainWaveLengthColor)
        End Get
    End Property

    Public Shared ReadOnly Property ReferenceWhiteBMP(ByVal IBMP As Bitmap, ByVal sReferenceWhite As String, ByVal MainWaveLengthColor As Color) As Bitmap
        Get
            Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite("CIE '31", sReferenceWhite)
            Return DrawRW(IBMP, RW.Spectrum, RW.Spectrum.MaxValue, MainWaveLengthColor)
        End Get
    End Property

    ''' <summary>
    ''' Draws measured samples as 3-pixel dots placed by their wavelengths and, over them, the
    ''' interpolated spectrum as a line. HeightMax maps to the top edge and is shared by both
    ''' series, so they stay on one scale. A series is skipped when its WaveLength array is Nothing.
    ''' </summary>
    Private Shared Function DrawRW(ByVal IBMP As Bitmap, ByVal SF As Spectrum.struct_Spectrum, ByVal DCSF As Color, ByVal LISF As Spectrum.struct_Spectrum, ByVal DCLI As Color, ByVal HeightMax As Single, ByVal MWLC As Color) As Bitmap
        'HeightMax = Maximum Heigth vertical axis
        'DCSF = Color to draw reference white
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim cdc As CMFCC.struct_ChromaticityDiagram = CMFCC.ChromaticityDiagram("CIE '31")

        Dim wls() As Single = SF.WaveLength
        Dim Vals() As Single = SF.Value
        Dim SerMaxValue As Single = SF.MaxValue
        Dim lwls() As Single = LISF.WaveLength
        Dim lVals() As Single = LISF.Value
        Dim LIMaxValue As Single = LISF.MaxValue

        Dim PenC As New Pen(DCSF, 3.0!)
        Dim B As New SolidBrush(DCSF)
        Dim PenML As New Pen(MWLC, 1.0!)

        ' MaxY is pixels per value unit: Height 300 and HeightMax 150 give 2, so a value of 75 is
        ' drawn at y = 150.
        Dim MaxY As Single = NewBMP.Height / HeightMax
        Dim i, StepWL As Int32
        Dim Step5 As Single

        'Draw main lines
        'Graph 400-->700 Main WaveLengths 
        StepWL = 780
        Step5 = NewBMP.Width / 420
        Dim PZ As PointF
        PZ.Y = NewBMP.Height
        ' StepWL holds the fixed 780 reference here, not a loop counter, so x = Width - (780 - wl)
        ' * Width / 420.
        For i = 400 To 700 Step 100
            PZ.X = NewBMP.Width - (StepWL - i) * Step5
            GP.DrawLine(PenML, PZ.X, 0, PZ.X, PZ.Y)
        Next

        'Draw Sample
        Dim Pos() As PointF
        Dim PS As PointF
        Dim pe As PointF
        Dim PenM As Pen
        ' Only the wavelength array is tested; Vals is read with its own length, so the two arrays
        ' must match in size.
        If Not wls Is Nothing Then
            ReDim Pos(Vals.Length - 1)
            For i = 0 To Vals.Length - 1
                Pos(i).X = NewBMP.Width - (StepWL - wls(i)) * Step5
                Pos(i).Y = NewBMP.Height - Vals(i) * MaxY
                GP.FillEllipse(B, Pos(i).X, Pos(i).Y, 3.0!, 3.0!)
                GP.DrawEllipse(PenC, Pos(i).X, Pos(i).Y, 3.0!, 3.0!)
            Next
        End If


        'Draw Lagrange
        If Not lwls Is Nothing Then

            PenM = New Pen(Color.White, 1.0!)
            PS.X = NewBMP.Width - (StepWL - lwls(0)) * Step5
            PS.Y = NewBMP.Height - lVals(0) * MaxY
            For i = 1 To lVals.Length - 1
                PE.X = NewBMP.Width - (StepWL - lwls(i)) * Step5
                PE.Y = NewBMP.Height - lVals(i) * MaxY
                ' Color.Empty, the default Color value, selects per-segment spectral colours from
                ' the chromaticity table by sample index. Any other colour, even Transparent, is
                ' used for the whole line.
                If DCLI.IsEmpty Then
                    PenM.Color = cdc.Colorcc(i)
                Else
                    PenM.Color = DCLI
                End If
                GP.DrawLine(PenM, PS, PE)
                PS = PE
            Next

        End If

        GP.DrawImage(IBMP, 0, 0)
        GP.Dispose()

        Return NewBMP
    End Function

    Public Shared ReadOnly Property ReferenceWhiteBMP(ByVal IBMP As Bitmap, ByVal Spectrum As Spectrum.struct_Spectrum, ByVal DrawColorRW As Color, ByVal LagrangeInterpolationRW As Spectrum.struct_Spectrum, ByVal DrawColorLI As Color, ByVal HeightMax As Single, ByVal MainWaveLengthColor As Color) As Bitmap
        Get
            Return DrawRW(IBMP, Spectrum, DrawColorRW, LagrangeInterpolationRW, DrawColorLI, HeightMax, MainWaveLengthColor)
        End Get
    End Property


    ''' <summary>
    ''' Plots a spectrum and its interpolation on the 200-1000 axis. Samples inside 360-780 are dots
    ''' in SpectrumColor and those outside use the out-of-range colour, while the interpolation is a
    ''' single polyline. Guide lines, the 360 and 780 markers, the zero line and optional horizontal
    ''' grid lines go beneath them.
    ''' </summary>
    Private Shared Function DrawSpectrum200To1000( _
        ByVal IBMP As Bitmap, _
        ByVal Spectrum As Spectrum.struct_Spectrum, _
        ByVal SpectrumColor As Color, _
        ByVal SpectrumColorOut360and780 As Color, _
        ByVal LagrangeInterpolation As Spectrum.struct_Spectrum, _
        ByVal LagrangeInterpolationColor As Color, _
        ByVal HeightMaxValue As Single, _
        ByVal MainWaveLengthColor As Color, _
        ByVal WaveLength360and780Color As Color, _
        ByVal ZeroLine As Single, _
        ByVal ZeroLineColor As Color, _
        ByVal HGridline As Boolean, _
        ByVal HGridlineColor As Color _
    ) As Bitmap

        'Draw myDraw
        'PenCS: pencil to draw the spectrum
        'PenCL: pencil to draw the Lagrange interpolation
        'MH: maximum heigth
        'PenML: pencil for main wavelength
        'Penst: pencil for WL=360 and WL=780
        'PenZL: pencil for wl=0 corresponding to energy=0
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)


        Dim PenCS As New Pen(SpectrumColor, 3.0!)
        Dim PenCSO As New Pen(SpectrumColorOut360and780, 3.0!)
        Dim B As New SolidBrush(SpectrumColor)
        Dim BO As New SolidBrush(SpectrumColorOut360and780)
        Dim PenCL As New Pen(LagrangeInterpolationColor, 1.0!)
        Dim PenML As New Pen(MainWaveLengthColor, 1.0!)
        Dim Penst As New Pen(WaveLength360and780Color, 1.0!)
        Dim PenZL As New Pen(ZeroLineColor, 1.0!)
        Dim HGL As New Pen(HGridlineColor, 1.0!)

        Dim i, RefWL, StepWL As Int32
        Dim MaxY As Single
        RefWL = 1000
        ' Pixels per value unit above the zero line: Height 300, ZeroLine 20 and HeightMaxValue
        ' 140 give MaxY = 2, so a value of 70 sits at y = 300 - 140 - 20 = 140.
        MaxY = (NewBMP.Height - ZeroLine) / HeightMaxValue
        ' The width spans 800 wavelength units ending at 1000 on the right, so 200 falls at x = 0;
        ' on an 800-pixel bitmap each unit is one pixel.
        Dim Step5 As Single = NewBMP.Width / 800
        Dim PZ As PointF
        PZ.Y = NewBMP.Height
        For StepWL = 300 To 900 Step 100
            PZ.X = NewBMP.Width - (RefWL - StepWL) * Step5
            GP.DrawLine(PenML, PZ.X, 0, PZ.X, PZ.Y)
        Next

        ' The 360 and 780 lines use their own pen and mark the limits that decide which dot colour
        ' a sample gets below.
        PZ.X = NewBMP.Width - (RefWL - 360) * Step5
        GP.DrawLine(Penst, PZ.X, 0, PZ.X, PZ.Y)
        PZ.X = NewBMP.Width - (RefWL - 780) * Step5
        GP.DrawLine(Penst, PZ.X, 0, PZ.X, PZ.Y)

        PZ.Y = NewBMP.Height - ZeroLine
        GP.DrawLine(PenZL, 0, PZ.Y, NewBMP.Width, PZ.Y)

        'Drawing Spectrum
        Dim Pos() As PointF
        Dim PenSS As Pen
        Dim BSS As SolidBrush
        If Not Spectrum.WaveLength Is Nothing Then
            ReDim Pos(Spectrum.Value.Length - 1)
            For i = 0 To Spectrum.Value.Length - 1
                Pos(i).X = NewBMP.Width - (RefWL - Spectrum.WaveLength(i)) * Step5
                Pos(i).Y = NewBMP.Height - Spectrum.Value(i) * MaxY - ZeroLine
                ' Both tests are strict, so samples exactly at 360 or 780 use the in-range
                ' colours.
                If Spectrum.WaveLength(i) < 360.0! Or Spectrum.WaveLength(i) > 780.0! Then
                    PenSS = PenCSO
                    BSS = BO
                Else
                    PenSS = PenCS
                    BSS = B
                End If
                GP.FillEllipse(BSS, Pos(i).X, Pos(i).Y, 3.0!, 3.0!)
                GP.DrawEllipse(PenSS, Pos(i).X, Pos(i).Y, 3.0!, 3.0!)
            Next
        End If


        'Drawing Lagrange
        Dim LGPos() As PointF
        ' Only WaveLength is checked for Nothing. Value sets the point count, so both arrays must
        ' be present and equally long.
        If Not LagrangeInterpolation.WaveLength Is Nothing Then
            ReDim LGPos(LagrangeInterpolation.Value.Length - 1)
            For i = 0 To LagrangeInterpolation.Value.Length - 1
                LGPos(i).X = NewBMP.Width - (RefWL - LagrangeInterpolation.WaveLength(i)) * Step5
                LGPos(i).Y = NewBMP.Height - LagrangeInterpolation.Value(i) * MaxY - ZeroLine
            Next
            GP.DrawLines(PenCL, LGPos)
        End If


        'Dibuja el grid horizontal
        If HGridline Then
            ' Eleven grid lines for values 0 to 100 in steps of 10 on the MaxY scale; lines beyond
            ' the top edge are clipped.
            For i = 0 To 100 Step 10
                Dim PSH As PointF = New PointF(0, NewBMP.Height - (i * MaxY) - 10.0!)
                Dim PEH As PointF = New PointF(NewBMP.Width, NewBMP.Height - (i * MaxY) - 10.0!)

                GP.DrawLine(HGL, PSH, PEH)
            Next
        End If

        GP.DrawImage(IBMP, 0, 0)
        GP.Dispose()

        Return NewBMP
    End Function

    Public Shared ReadOnly Property Spectrum200To1000( _
        ByVal IBMP As Bitmap, _
        ByVal SourceSpectrum As Spectrum.struct_Spectrum, _
        ByVal SourceSpectrumColor As Color, _
        ByVal SpectrumColorOut360and780 As Color, _
        ByVal LagrangeInterpolation As Spectrum.struct_Spectrum, _
        ByVal LagrangeInterpolationColor As Color, _
        ByVal HeightMaxValue As Single, _
        ByVal MainWaveLengthColor As Color, _
        ByVal WaveLength360and780Color As Color, _
        ByVal ZeroLine As Single, _
        ByVal ZeroLineColor As Color, _
        ByVal HGridline As Boolean, _
        ByVal HGridlineColor As Color _
    ) As Bitmap
        Get

            Return DrawSpectrum200To1000( _
                IBMP, _
                SourceSpectrum, _
                SourceSpectrumColor, _
                SpectrumColorOut360and780, _
                LagrangeInterpolation, _
                LagrangeInterpolationColor, _
                HeightMaxValue, _
                MainWaveLengthColor, _
                WaveLength360and780Color, _
                ZeroLine, ZeroLineColor, _
                HGridline, HGridlineColor _
            )
        End Get
    End Property

    Public Shared ReadOnly Property Spectrum200To1000( _
        ByVal IBMP As Bitmap, _
        ByVal SourceSpectrum As Spectrum.struct_Spectrum, _
        ByVal SourceSpectrumColor As Color, _
        ByVal SpectrumColorOut360and780 As Color, _
        ByVal LagrangeInterpolation As Spectrum.struct_Spectrum, _
        ByVal LagrangeInterpolationColor As Color, _
        ByVal HeightMaxValue As Single, _
        ByVal MainWaveLengthColor As Color, _
        ByVal WaveLength360and780Color As Color, _
        ByVal ZeroLine As Single, _
        ByVal ZeroLineColor As Color _
    ) As Bitmap
        Get
            ' Same as the full overload with the horizontal grid switched off; the Transparent
            ' grid colour is not used because HGridline is False.
            Return DrawSpectrum200To1000( _
                IBMP, _
                SourceSpectrum, _
                SourceSpectrumColor, _
                SpectrumColorOut360and780, _
                LagrangeInterpolation, _
                LagrangeInterpolationColor, _
                HeightMaxValue, _
                MainWaveLengthColor, _
                WaveLength360and780Color, _
                ZeroLine, ZeroLineColor, _
                False, Color.Transparent _
            )
        End Get
    End Property

    Public Shared ReadOnly Property Spectrum200To1000( _
        ByVal IBMP As Bitmap, _
        ByVal SourceSpectrum As Spectrum.struct_Spectrum, _
        ByVal SourceSpectrumColor As Color, _
        ByVal SpectrumColorOut360and780 As Color, _
        ByVal LagrangeInterpolation As Spectrum.struct_Spectrum, _
        ByVal LagrangeInterpolationColor As Color, _
        ByVal MainWaveLengthColor As Color, _
        ByVal WaveLength360and780Color As Color, _
        ByVal ZeroLine As Single, _
        ByVal ZeroLineColor As Color _
    ) As Bitmap
        Get
            Dim HeightMaxValue As Single
            ' The larger of the two maxima sets the scale, so the taller of the two series reaches
            ' the top edge. On a tie, the interpolation's value is taken, which is the same
            ' number.
            If SourceSpectrum.MaxValue > LagrangeInterpolation.MaxValue Then
                HeightMaxValue = SourceSpectrum.MaxValue
            Else
                HeightMaxValue = LagrangeInterpolation.MaxValue
            End If

            Return DrawSpectrum200To1000( _
                IBMP, _
                SourceSpectrum, _
                SourceSpectrumColor, _
                SpectrumColorOut360and780, _
                LagrangeInterpolation, _
                LagrangeInterpolationColor, _
                HeightMaxValue, _
                MainWaveLengthColor, _
                WaveLength360and780Color, _
                ZeroLine, ZeroLineColor, _
                False, Color.Transparent _
            )
        End Get
    End Property

#End Region

#Region "DRAW LEVEL BARS"
    ''' <summary>
    ''' Draws a bottom-up level bar for values on a 0-100 scale over 20 evenly spaced tick lines.
    ''' Unlike the plot routines, the new bitmap is first cleared to BGC.
    ''' </summary>
    Private Shared Function DrawLB(ByVal IBMP As Bitmap, ByVal lValue As Single, ByVal BGC As Color, ByVal LC As Color, ByVal TC As Color) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)
        GP.Clear(BGC)

        'Draw level
        Dim PE, PS As PointF
        Dim Pen As New Pen(LC, 1.0!)
        Dim BB As New SolidBrush(LC)
        ' Step5 is pixels per unit: Height 200 gives 2, so lValue 25 makes a bar 50 pixels tall
        ' whose top is at y = 150.
        Dim Step5 As Single = NewBMP.Height / 100
        PS.X = 0
        PS.Y = NewBMP.Height - lValue * Step5
        Dim R(0) As RectangleF
        Dim SR As New SizeF(NewBMP.Width, lValue * Step5)
        R(0) = New RectangleF(PS, SR)
        GP.DrawRectangles(Pen, R)
        GP.FillRectangles(BB, R)

        'Draw Ticks
        Dim PenT As New Pen(TC, 1.0!)
        Dim nv As Int32 = 20
        Dim StepV As Single = NewBMP.Height / nv
        Dim i As Int32
        ' Tick i is at Height - i * Height / 20, so the last tick (i = 20) lies on the top row and
        ' none is drawn at the bottom edge.
        For i = 1 To 20
            PS.X = 0
            PS.Y = NewBMP.Height - i * StepV
            PE.X = NewBMP.Width
            PE.Y = NewBMP.Height - i * StepV
            GP.DrawLine(PenT, PS, PE)

        Next

        GP.DrawImage(IBMP, 0, 0)

        GP.Dispose()
        Return NewBMP
    End Function

    Public Shared ReadOnly Property LevelBarBMP(ByVal IBMP As Bitmap, ByVal lValue As Single, ByVal BackgroundColor As Color, ByVal LevelColor As Color, ByVal TickColor As Color) As Bitmap
        Get
            Return DrawLB(IBMP, lValue, BackgroundColor, LevelColor, TickColor)
        End Get
    End Property
    ''' <summary>
    ''' Level bar on a 0-10 scale that grows downward from the top edge: Height 200 and lDunkelstufe
    ''' 3 fill rows 0 to 60. The ticks still divide the height into 20.
    ''' </summary>
    Private Shared Function DrawDunkelstufeLB(ByVal IBMP As Bitmap, ByVal lValue As Single, ByVal BGC As Color, ByVal LC As Color, ByVal TC As Color) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)
        GP.Clear(BGC)

        'Draw level
        Dim PE, PS As PointF
        Dim Pen As New Pen(LC, 1.0!)
        Dim BB As New SolidBrush(LC)
        Dim Step5 As Single = NewBMP.Height / 10
        PS.X = 0
        PS.Y = 0
        Dim R(0) As RectangleF
        Dim SR As New SizeF(NewBMP.Width, lValue * Step5)
        R(0) = New RectangleF(PS, SR)
        GP.DrawRectangles(Pen, R)
        GP.FillRectangles(BB, R)

        'Draw Ticks
        Dim PenT As New Pen(TC, 1.0!)
        Dim nv As Int32 = 20
        Dim StepV As Single = NewBMP.Height / nv
        Dim i As Int32
        For i = 1 To 20
            PS.X = 0
            PS.Y = NewBMP.Height - i * StepV
            PE.X = NewBMP.Width
            PE.Y = NewBMP.Height - i * StepV
            GP.DrawLine(PenT, PS, PE)

        Next

        GP.DrawImage(IBMP, 0, 0)

        GP.Dispose()
        Return NewBMP
    End Function

    Public Shared ReadOnly Property DINDunkelstufeLevelBarBMP(ByVal IBMP As Bitmap, ByVal lDunkelstufe As Single, ByVal BackgroundColor As Color, ByVal LevelColor As Color, ByVal TickColor As Color) As Bitmap
        Get
            Return DrawDunkelstufeLB(IBMP, lDunkelstufe, BackgroundColor, LevelColor, TickColor)
        End Get
    End Property

    ''' <summary>
    ''' Bottom-up bar on a 0-10 scale with 10 ticks, one per unit: Height 200 and lValue 7 give a
    ''' 140-pixel bar from y = 60 down to the bottom.
    ''' </summary>
    Private Shared Function DrawValueLB(ByVal IBMP As Bitmap, ByVal lValue As Single, ByVal BGC As Color, ByVal LC As Color, ByVal TC As Color) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)
        GP.Clear(BGC)

        'Draw level
        Dim PE, PS As PointF
        Dim Pen As New Pen(LC, 1.0!)
        Dim BB As New SolidBrush(LC)
        Dim Step5 As Single = NewBMP.Height / 10
        PS.X = 0
        PS.Y = NewBMP.Height - lValue * Step5
        Dim R(0) As RectangleF
        Dim SR As New SizeF(NewBMP.Width, lValue * Step5)
        R(0) = New RectangleF(PS, SR)
        GP.DrawRectangles(Pen, R)
        GP.FillRectangles(BB, R)

        'Draw Ticks
        Dim PenT As New Pen(TC, 1.0!)
        Dim nv As Int32 = 10
        Dim StepV As Single = NewBMP.Height / nv
        Dim i As Int32
        For i = 1 To 10
            PS.X = 0
            PS.Y = NewBMP.Height - i * StepV
            PE.X = NewBMP.Width
            PE.Y = NewBMP.Height - i * StepV
            GP.DrawLine(PenT, PS, PE)

        Next

        GP.DrawImage(IBMP, 0, 0)

        GP.Dispose()
        Return NewBMP
    End Function

    Public Shared ReadOnly Property MunsellValueLevelBarBMP(ByVal IBMP As Bitmap, ByVal lValue As Single, ByVal BackgroundColor As Color, ByVal LevelColor As Color, ByVal TickColor As Color) As Bitmap
        Get
            Return DrawValueLB(IBMP, lValue, BackgroundColor, LevelColor, TickColor)
        End Get
    End Property

    ''' <summary>
    ''' Bar for a signed value around a reference line placed 8 of 20 steps above the bottom.
    ''' Positive values grow upward from the line and negative values downward, so the range that
    ''' fits is -8 to +12.
    ''' </summary>
    Private Shared Function DrawLOSALB(ByVal IBMP As Bitmap, ByVal lValue As Single, ByVal BGC As Color, ByVal LC As Color, ByVal TC As Color) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)
        GP.Clear(BGC)


        Dim PE, PS As PointF
        Dim Pen As New Pen(LC, 1.0!)
        Dim BB As New SolidBrush(LC)
        Dim Step5 As Single = NewBMP.Height / 20
        Dim PR As PointF
        PR.X = 0
        ' For Height 200, Step5 is 10 and the reference line is at y = 120. lValue 3 fills y = 90
        ' to 120, and lValue -5 fills y = 120 to 170.
        PR.Y = NewBMP.Height - 8 * Step5
        PS.X = 0
        Dim lV As Single = Abs(lValue)
        If lValue < 0 Then
            PS.Y = PR.Y
        Else
            PS.Y = PR.Y - lV * Step5
        End If
        Dim R(0) As RectangleF
        ' The height uses the absolute value, so the rectangle's size is non-negative; the sign
        ' decides only whether it starts above the reference or at it.
        Dim SR As New SizeF(NewBMP.Width, lV * Step5)
        R(0) = New RectangleF(PS, SR)
        GP.DrawRectangles(Pen, R)
        GP.FillRectangles(BB, R)

        'Draw Ticks
        Dim PenT As New Pen(TC, 1.0!)
        Dim PenM As New Pen(TC, 3.0!)
        Dim nv As Int32 = 20
        Dim StepV As Single = NewBMP.Height / nv
        Dim i As Int32
        For i = 1 To 20
            PS.X = 0
            PS.Y = NewBMP.Height - i * StepV
            PE.X = NewBMP.Width
            PE.Y = NewBMP.Height - i * StepV
            GP.DrawLine(PenT, PS, PE)
            ' Tick 8 coincides with the reference row computed above and is drawn again with the
            ' 3-pixel pen, marking where a value of zero sits.
            If i = 8 Then
                GP.DrawLine(PenM, PS, PE)
            End If
        Next

        GP.DrawImage(IBMP, 0, 0)

        GP.Dispose()
        Return NewBMP

    End Function

    Public Shared ReadOnly Property OSALLevelBarBMP(ByVal IBMP As Bitmap, ByVal lLOSA As Single, ByVal BackgroundColor As Color, ByVal LevelColor As Color, ByVal TickColor As Color) As Bitmap
        Get
            Return DrawLOSALB(IBMP, lLOSA, BackgroundColor, LevelColor, TickColor)
        End Get
    End Property

#End Region

#Region "GAMMA CORRECTION LINES"

    ''' <summary>
    ''' Draws a 1-pixel line on every other row, even rows 0, 2, 4 and so on when Even is set and
    ''' odd rows otherwise, giving an alternating line pattern under IBMP.
    ''' </summary>
    Private Shared Function DrawLines(ByVal IBMP As Bitmap, ByVal LineColor As Color, ByVal Even As Boolean) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim Pen As New Pen(LineColor, 1.0!)
        Dim i As Int32
        Dim Hei As Int32 = NewBMP.Height
        ' Hei / 2 is a floating-point limit converted to Integer with banker's rounding, e.g. 7 /
        ' 2 = 3.5 becomes 4. The loop can therefore reach a row at or past the bottom, and such
        ' lines fall outside the bitmap.
        For i = 0 To Hei / 2
            If Even Then
                GP.DrawLine(Pen, 0, i * 2, NewBMP.Width, i * 2)
            Else
                GP.DrawLine(Pen, 0, i * 2 + 1, NewBMP.Width, i * 2 + 1)
            End If

        Next

        GP.DrawImage(IBMP, 0, 0)
        GP.Dispose()

        Return NewBMP
    End Function

    Public Shared ReadOnly Property GammaLines(ByVal IBMP As Bitmap, ByVal LineColor As Color, ByVal Even As Boolean) As Bitmap
        Get
            Return DrawLines(IBMP, LineColor, Even)
        End Get
    End Property


#End Region

End Class
