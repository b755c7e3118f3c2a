' Paints colorimetry graphics onto bitmaps: wavelength guide lines, colour matching function
' curves, chromaticity loci, gamut triangles, grids, ellipses and colour bands. Every drawing
' routine follows one pattern. It creates a blank bitmap the size of IBMP, draws its own elements
' first, then paints IBMP over them at (0, 0) and returns the new bitmap. The new elements
' therefore show only where IBMP is transparent, and callers build a picture by feeding each
' result into the next call. Public members are read-only parameterised properties, or shared
' functions, that forward to private Draw routines. Diagram points pass through
' Matrix.GetProjectionMatrix, Matrix.ProjectP and Matrix.ScaleAndTraslateP, while spectral plots
' map wavelength to x against a fixed reference.
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Imaging


''' <summary>
''' This routine includes all bitmap paint methods needed for all data related to colorimetry.
''' Since paint work is a continuos work to improve the routines and realize new ones
''' Re-evaluation of this part of code it will be made from time to time.
''' </summary>

Public Class BMPGraphics

#Region "GENERAL METHODS"

    ''' <summary>
    ''' Fills a same-size bitmap with BackGroundColor and then draws IBMP over it. Only IBMP's
    ''' transparent or semi-transparent pixels reveal the new colour. IBMP is only read, never drawn
    ''' into.
    ''' </summary>
    Public Shared Function ChangeBMPBackGround(ByVal IBMP As Bitmap, ByVal BackGroundColor As Color) As Bitmap


        ' The result takes IBMP's width and height. A new Bitmap(width, height) is 32-bit ARGB and
        ' starts transparent, which is what lets layers show through in the routines of this
        ' class.
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)


        ' Clear must come before DrawImage; in the other order the background colour would wipe
        ' out IBMP's pixels.
        GP.Clear(BackGroundColor)
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP


    End Function


    ''' <summary>
    ''' Layers IBMP on top of OnBMP. The result has IBMP's size, so any part of OnBMP beyond it is
    ''' cut off, and a smaller OnBMP leaves the rest transparent under IBMP.
    ''' </summary>
    Public Shared Function DrawImageOnImageBMP(ByVal IBMP As Bitmap, ByVal OnBMP As Bitmap) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        ' The order sets the stacking: OnBMP drawn first is the bottom layer, and IBMP drawn
        ' second covers it wherever IBMP is opaque.
        GP.DrawImage(OnBMP, 0, 0)
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP


    End Function

    ''' <summary>
    ''' Plots one point as a filled disc with a 1-pixel outline under IBMP. P is sent through the
    ''' projection named by sProjection and then through ScaleAndTraslateP with CentroXY and Scale
    ''' before drawing.
    ''' </summary>
    Public Shared Function DrawPointFromCenterBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal P As PointF, ByVal PSize As Single, ByVal PColor As Color, ByVal PBorderColor As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim SB As New SolidBrush(PColor)
        Dim Pen As New Pen(PBorderColor, 1.0!)

        Dim PN As PointF
        Dim ProjMCIE As Single(,) = New Single(3, 3) {}

        ' sProjection is passed as given. The property wrappers that make sProjection optional
        ' pass Nothing straight through to this call.
        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)

        PN = P
        ' Order matters here. ProjectP receives the raw input coordinates, and only its result is
        ' scaled and moved relative to CentroXY.
        PN = Matrix.ProjectP(PN, ProjMCIE)
        PN = Matrix.ScaleAndTraslateP(PN, CentroXY, Scale)

        ' The disc is centred on PN by offsetting the bounding box by half its size: PN = (100,
        ' 50) with PSize = 6 gives the box (97, 47, 6, 6). The fill is painted before the outline
        ' so the border stays visible.
        GP.FillEllipse(SB, PN.X - PSize / 2, PN.Y - PSize / 2, PSize, PSize)
        GP.DrawEllipse(Pen, PN.X - PSize / 2, PN.Y - PSize / 2, PSize, PSize)
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    ''' <summary>
    ''' Same placement as the overload above; only the outline width differs.
    ''' </summary>
    Public Shared Function DrawPointFromCenterBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal P As PointF, ByVal PSize As Single, ByVal PColor As Color, ByVal PBorderSize As Single, ByVal PBorderColor As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim SB As New SolidBrush(PColor)
        ' The pen width is PBorderSize, and GDI+ centres the pen on the circle's edge, so half of
        ' a wide border extends beyond the PSize disc.
        Dim Pen As New Pen(PBorderColor, PBorderSize)

        Dim PN As PointF
        Dim ProjMCIE As Single(,) = New Single(3, 3) {}

        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)

        PN = P
        PN = Matrix.ProjectP(PN, ProjMCIE)
        PN = Matrix.ScaleAndTraslateP(PN, CentroXY, Scale)

        GP.FillEllipse(SB, PN.X - PSize / 2, PN.Y - PSize / 2, PSize, PSize)
        GP.DrawEllipse(Pen, PN.X - PSize / 2, PN.Y - PSize / 2, PSize, PSize)
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    ''' <summary>
    ''' Plots a series of points. With bConnected, each point is joined to the previous one before
    ''' its own disc is painted, so the discs sit on top of the joining segments.
    ''' </summary>
    Public Shared Function DrawPointFromCenterBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal P As PointF(), ByVal PSize As Single, ByVal PColor As Color, ByVal PBorderColor As Color, ByVal Scale As Single, ByVal bConnected As Boolean, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim SB As New SolidBrush(PColor)
        Dim Pen As New Pen(PBorderColor, 1.0!)
        Dim PenConnLine As New Pen(Color.Black, 1.0!)
        Dim PN1 As PointF
        Dim PN As PointF
        Dim ProjMCIE As Single(,) = New Single(3, 3) {}

        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)
        Dim i As Int32
        ' Each element is transformed the same way as in the single-point overload. An empty array
        ' skips the loop, leaving only IBMP on a transparent background.
        For i = 0 To P.Length - 1
            PN = P(i)
            PN = Matrix.ProjectP(PN, ProjMCIE)
            PN = Matrix.ScaleAndTraslateP(PN, CentroXY, Scale)
            ' PN1 still holds the previous transformed point here. The i > 0 test stops the first
            ' point from being joined to PN1's default (0, 0). The segment is drawn with the
            ' border pen.
            If bConnected And i > 0 Then
                GP.DrawLine(Pen, PN1, PN)
            End If
            GP.FillEllipse(SB, PN.X - PSize / 2, PN.Y - PSize / 2, PSize, PSize)
            GP.DrawEllipse(Pen, PN.X - PSize / 2, PN.Y - PSize / 2, PSize, PSize)
            ' Keep this point in pixel coordinates, so the next iteration can connect to it
            ' without transforming it again.
            PN1 = PN
        Next
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function


    ''' <summary>
    ''' Places a point given as r, g fractions of a three-primary mix. b is taken as 1 - r - g, the
    ''' triple is multiplied by the 3x3 matrix MT (indices 0..2) to give X, Y, Z, and x = X/(X+Y+Z),
    ''' y = Y/(X+Y+Z) is plotted. Unlike the other overloads, no projection step is applied.
    ''' </summary>
    Public Shared Function DrawPointFromCenterBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal MT As Single(,), ByVal P As PointF, ByVal PSize As Single, ByVal PColor As Color, ByVal PBorderColor As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim SB As New SolidBrush(PColor)
        Dim Pen As New Pen(PBorderColor, 1.0!)
        Dim PN1 As PointF

        Dim i As Int32
        Dim PS As PointF

        'From RGB to xy
        Dim Rg As Single = P.X
        Dim Gg As Single = P.Y
        ' Example: with MT as the identity and P = (0.3, 0.4), b = 0.3, so X = 0.3, Y = 0.4, Z =
        ' 0.3. The sum is 1 and the plotted point is (0.3, 0.4) before scaling.
        Dim Bg As Single = 1.0! - Rg - Gg
        Dim Xg As Single = MT(0, 0) * Rg + MT(0, 1) * Gg + MT(0, 2) * Bg
        Dim Yg As Single = MT(1, 0) * Rg + MT(1, 1) * Gg + MT(1, 2) * Bg
        Dim Zg As Single = MT(2, 0) * Rg + MT(2, 1) * Gg + MT(2, 2) * Bg

        ' If X + Y + Z is zero, the Single division gives NaN or infinity rather than an
        ' exception.
        PN1.X = Xg / (Xg + Yg + Zg)
        PN1.Y = Yg / (Xg + Yg + Zg)

        PS = Matrix.ScaleAndTraslateP(PN1, CentroXY, Scale)

        GP.FillEllipse(SB, PS.X - PSize / 2, PS.Y - PSize / 2, PSize, PSize)
        GP.DrawEllipse(Pen, PS.X - PSize / 2, PS.Y - PSize / 2, PSize, PSize)
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function


#End Region

#Region "MULTI PURPOSE"
    ''' <summary>
    ''' Draws vertical guide lines at 400, 500, 600 and 700 on a horizontal scale where the bitmap
    ''' width spans 420 wavelength units, with 780 on the right edge and 360 at x = 0.
    ''' </summary>
    Private Shared Function DrawMWL(ByVal IBMP As Bitmap, ByVal MWLC As Color) As Bitmap
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenML As New Pen(MWLC, 1.0!)
        Dim i As Int32
        Dim RefWL As Int32 = 780
        Dim Step5 As Single
        Dim PS As PointF

        'Graph 400-->700 Main WaveLengths 

        Dim StepWL As Int32
        ' Step5 is pixels per unit, and x = Width - (780 - wl) * Width / 420. For a 420-pixel-wide
        ' bitmap the lines fall at x = 40, 140, 240 and 340. The division is floating-point, so
        ' narrow bitmaps still get fractional positions.
        Step5 = NewBMP.Width / 420
        PS.Y = NewBMP.Height
        For StepWL = 400 To 700 Step 100
            PS.X = NewBMP.Width - (RefWL - StepWL) * Step5
            GP.DrawLine(PenML, PS.X, 0, PS.X, PS.Y)
        Next

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP

    End Function


    ''' <summary>
    ''' Read-only parameterised property that acts as a function: every read builds a fresh bitmap,
    ''' so two reads give two separate bitmaps.
    ''' </summary>
    Public Shared ReadOnly Property MainWavelengthsBMP(ByVal IBMP As Bitmap, ByVal MainWaveLengthColor As Color) As Bitmap
        Get
            Return DrawMWL(IBMP, MainWaveLengthColor)
        End Get
    End Property


    ''' <summary>
    ''' Variant on a 200-1000 scale: the width covers 800 units with 1000 on the right edge. Main
    ''' lines go every 100 from 300 to 900 in MWLC, and two extra lines at 360 and 780 use SWLC.
    ''' </summary>
    Private Shared Function DrawMWL(ByVal IBMP As Bitmap, ByVal MWLC As Color, ByVal SWLC As Color) As Bitmap
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenML As New Pen(MWLC, 1.0!)
        Dim PenSL As New Pen(SWLC, 1.0!)
        'Graph 300-->900 Main WaveLengths 
        Dim i As Int32
        Dim RefWL As Int32 = 1000
        Dim StepWL As Int32
        ' For an 800-pixel width, Step5 is 1, giving x = 100 for 300, x = 160 for 360, x = 580 for
        ' 780 and x = 700 for 900.
        Dim Step5 As Single = NewBMP.Width / 800

        Dim PS As PointF
        PS.Y = NewBMP.Height
        For StepWL = 300 To 900 Step 100
            PS.X = NewBMP.Width - (RefWL - StepWL) * Step5
            GP.DrawLine(PenML, PS.X, 0, PS.X, PS.Y)
        Next

        ' These lines are drawn after the main lines with their own pen. Neither 360 nor 780 is a
        ' multiple of 100, so they never coincide with a main line.
        PS.X = NewBMP.Width - (RefWL - 360) * Step5
        GP.DrawLine(PenSL, PS.X, 0, PS.X, PS.Y)
        PS.X = NewBMP.Width - (RefWL - 780) * Step5
        GP.DrawLine(PenSL, PS.X, 0, PS.X, PS.Y)

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP

    End Function


    Public Shared ReadOnly Property MainWaveLengthsBMP(ByVal IBMP As Bitmap, ByVal MainWaveLengthColor As Color, ByVal WaveLength360and780Color As Color) As Bitmap
        Get
            Return DrawMWL(IBMP, MainWaveLengthColor, WaveLength360and780Color)

        End Get
    End Property


    ''' <summary>
    ''' Same as the 300-900 variant, plus a horizontal zero line whose position ZeroLine is measured
    ''' in pixels up from the bottom edge.
    ''' </summary>
    Private Shared Function DrawMWL(ByVal IBMP As Bitmap, ByVal MWLC As Color, ByVal SWLC As Color, ByVal ZeroLine As Single, ByVal ZC As Color) As Bitmap
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenML As New Pen(MWLC, 1.0!)
        Dim PenSL As New Pen(SWLC, 1.0!)
        Dim PenZL As New Pen(ZC, 1.0!)
        'Graph 300-->900 Main WaveLengths 
        Dim i As Int32
        Dim RefWL As Int32 = 1000
        Dim StepWL As Int32
        Dim Step5 As Single = NewBMP.Width / 800

        Dim PS As PointF
        PS.Y = NewBMP.Height
        For StepWL = 300 To 900 Step 100
            PS.X = NewBMP.Width - (RefWL - StepWL) * Step5
            GP.DrawLine(PenML, PS.X, 0, PS.X, PS.Y)
        Next

        PS.X = NewBMP.Width - (RefWL - 360) * Step5
        GP.DrawLine(PenSL, PS.X, 0, PS.X, PS.Y)
        PS.X = NewBMP.Width - (RefWL - 780) * Step5
        GP.DrawLine(PenSL, PS.X, 0, PS.X, PS.Y)

        ' Example: ZeroLine = 20 on a 300-pixel-high bitmap draws the line across row 280.
        PS.Y = NewBMP.Height - ZeroLine
        GP.DrawLine(PenZL, 0, PS.Y, NewBMP.Width, PS.Y)

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP

    End Function


    Public Shared ReadOnly Property MainWaveLengthsBMP(ByVal IBMP As Bitmap, ByVal MainWaveLengthColor As Color, ByVal WaveLength360and780Color As Color, ByVal ZeroLine As Single, ByVal ZeroLineColor As Color) As Bitmap
        Get
            Return DrawMWL(IBMP, MainWaveLengthColor, WaveLength360and780Color, ZeroLine, ZeroLineColor)
        End Get
    End Property


    ''' <summary>
    ''' Builds two sets of colour bands and a ring. RCX colours stack as horizontal bands in the
    ''' upper half of the bitmap, between x = FX and x = TX. RCY colours become vertical bands
    ''' across the full width, between y = FY and y = TY. A black circle of diameter Height - 2 goes
    ''' over both, and IBMP over everything.
    ''' </summary>
    Private Shared Function DrawNGSquare(ByVal IBMP As Bitmap, ByVal RCX As Color(), ByVal FX As Single, ByVAl TX As Single, ByVal RCY As Color(), ByVal FY As Single, ByVAl TY As Single) As Bitmap
        'Draw Nagel Square
        'RCX: range color of X axis
        'FX Min value X axis
        'TX Max Value X axis
        'RCY: range color of Y axis
        'FY Min value Y axis
        'TY Max Value Y axis
        '(Positive values for vertical axis towars down)
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        ' An array with no elements makes StepW infinite through floating-point division, but the
        ' loop then runs zero times. A Nothing array throws when its Length is read.
        Dim TN As Int32 = RCX.Length
        Dim i As Int32
        Dim PenC As Pen
        Dim PS1 As PointF
        Dim PS2 As PointF
        ' The upper half of the height is shared among the colours: Height 200 with 5 colours
        ' gives 20-pixel bands on y = 0, 20, 40, 60 and 80. Each band is one line whose pen is
        ' StepW wide, centred on that y.
        Dim StepW As Single = NewBMP.Height / 2 / TN
        For i = 0 To TN - 1
            PenC = New Pen(RCX(i), StepW)
            PS1 = New PointF(FX, i * StepW)
            PS2 = New PointF(TX, i * StepW)
            GP.DrawLine(PenC, PS1, PS2)
        Next


        ' The vertical bands are drawn after the horizontal ones, so they cover them where the two
        ' overlap. Here StepW is Width divided by the number of colours, e.g. 400 pixels and 8
        ' colours give 50-pixel bands.
        TN = RCY.Length
        StepW = NewBMP.Width / TN
        For i = 0 To TN - 1
            PenC = New Pen(RCY(i), StepW)
            PS1 = New PointF(i * StepW, FY)
            PS2 = New PointF(i * StepW, TY)
            GP.DrawLine(PenC, PS1, PS2)
        Next

        'Draw the circle
        Dim PC As PointF
        Dim P As PointF
        Dim Diam As Single
        Dim Scale As Single

        ' The circle's centre is whatever ScaleAndTraslateP returns for the origin, given the
        ' bitmap's middle as centre and a scale of 1.
        PC = New PointF(NewBMP.Width / 2, NewBMP.Height / 2)
        P = New PointF(0, 0)
        Scale = 1.0!
        P = Matrix.ScaleAndTraslateP(P, PC, Scale)
        Diam = NewBMP.Height - 2

        PenC = New Pen(Color.Black, 4)
        ' The 4-pixel black ring is drawn after both band sets, so it lies over them.
        GP.DrawEllipse(PenC, P.X - Diam / 2, P.Y - Diam / 2, Diam, Diam)
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP

    End Function

    Public Shared ReadOnly Property DrawNagelSquare(ByVal IBMP As Bitmap, ByVal RangeColorX As Color(), ByVal FromX As Single, ByVal ToX As Single, ByVal RangeColorY As Color(), ByVal FromY As Single, ByVal ToY As Single) As Bitmap
        Get
            Return DrawNGSquare(IBMP, RangeColorX, FromX, ToX, RangeColorY, FromY, ToY)
        End Get
    End Property

    ''' <summary>
    ''' Horizontal bands stacked from the top. Colour i fills a strip Height / RC.Length thick
    ''' between x = FX and x = TX, e.g. 4 colours on a 100-pixel bitmap give strips centred on y =
    ''' 0, 25, 50 and 75.
    ''' </summary>
    Private Shared Function DrawHbar(ByVal IBMP As Bitmap, ByVal RC As Color(), ByVal FX As Single, ByVal TX As Single) As Bitmap
        'Draw an Horizontal bar
        'RC: range color from left to right
        'FX Min value from left to right
        'TX Max Value from left to right
        '(Positive values for vertical axis towards down)
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim TN As Int32 = RC.Length
        Dim i As Int32
        Dim PenC As Pen
        Dim PS1 As PointF
        Dim PS2 As PointF
        Dim StepW As Single = NewBMP.Height / TN
        For i = 0 To TN - 1
            PenC = New Pen(RC(i), StepW)
            PS1 = New PointF(FX, i * StepW)
            PS2 = New PointF(TX, i * StepW)
            GP.DrawLine(PenC, PS1, PS2)
        Next
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP

    End Function

    Public Shared ReadOnly Property DrawHorizontalBar(ByVal IBMP As Bitmap, ByVal RangeColor As Color(), ByVal FromX As Single, ByVal ToX As Single) As Bitmap
        Get
            Return DrawHbar(IBMP, RangeColor, FromX, ToX)
        End Get
    End Property

    ''' <summary>
    ''' Vertical counterpart of DrawHbar. Colour i is a column Width / RC.Length wide, centred on x
    ''' = i * StepW and spanning FY to TY. For 300 pixels and 3 colours the columns sit at x = 0,
    ''' 100 and 200.
    ''' </summary>
    Private Shared Function DrawVBar(ByVal IBMP As Bitmap, ByVal RC As Color(), ByVal FY As Single, ByVal TY As Single) As Bitmap
        'Draw a Vertical band
        'RC: range color from top to down
        'FY: Min value on top
        'TY: Max value on down
        'Positive values for vertical axis towars down
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim TN As Int32 = RC.Length
        Dim i As Int32
        Dim PenC As Pen
        Dim PS1 As PointF
        Dim PS2 As PointF
        Dim StepW As Single = NewBMP.Width / TN
        For i = 0 To TN - 1
            PenC = New Pen(RC(i), StepW)
            PS1 = New PointF(i * StepW, FY)
            PS2 = New PointF(i * StepW, TY)
            GP.DrawLine(PenC, PS1, PS2)
        Next
        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP

    End Function

    Public Shared ReadOnly Property DrawVerticalBar(ByVal IBMP As Bitmap, ByVal RangeColor As Color(), ByVal FromY As Single, ByVal ToY As Single) As Bitmap
        Get
            Return DrawVBar(IBMP, RangeColor, FromY, ToY)
        End Get
    End Property

#End Region

#Region "COLOR MATCHING FUNCTIONS"

    ''' <summary>
    ''' Plots the named observer's three colour matching functions after a linear transform by M.
    ''' Row 0 of the result is drawn in red, row 1 in green and row 2 in blue. The vertical scale
    ''' lets the largest transformed value of any function reach the top edge. Guide lines at
    ''' 400-700 and a zero line go underneath, and bwl adds wavelength markers.
    ''' </summary>
    Private Shared Function DrawCMF(ByVal IBMP As Bitmap, ByVal sObserver As String, ByVal M As Single(,), ByVal bwl As Boolean, ByVal MWLC As Color, ByVal ZeroLine As Single, ByVal ZC As Color) As Bitmap
        'M must be the matrix to convert ABC to XYZ for colour matching functions XYZ
        'M muss die matrix sein, die ABC nach XYZ konvertiert für die Farbö


        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)
        ' The table comes from the observer name. Ycmf, Zcmf and WaveLength are read at the
        ' indices of Xcmf, so they must be at least as long as Xcmf.
        Dim CMF As CMFCC.struct_CMF = CMFCC.CMF(sObserver)

        Dim i, kWl, ii As Int32

        Dim RefWL As Int32 = 780

        Dim StepWL As Int32
        Dim N As Int32 = CMF.Xcmf.Length

        Dim ax(N - 1) As Single
        Dim ay(N - 1) As Single
        Dim az(N - 1) As Single
        Dim Step5 As Single
        Dim MaxY As Single
        Dim SW As Single = 0.0!
        Dim Pen As Pen
        Dim Brush As SolidBrush
        For i = 0 To N - 1
            ' Each new function is a weighted sum of the X, Y and Z samples, using the weights in
            ' row 0, 1 or 2 of M. Only M(0..2, 0..2) is read.
            ax(i) = M(0, 0) * CMF.Xcmf(i) + M(0, 1) * CMF.Ycmf(i) + M(0, 2) * CMF.Zcmf(i)
            ay(i) = M(1, 0) * CMF.Xcmf(i) + M(1, 1) * CMF.Ycmf(i) + M(1, 2) * CMF.Zcmf(i)
            az(i) = M(2, 0) * CMF.Xcmf(i) + M(2, 1) * CMF.Ycmf(i) + M(2, 2) * CMF.Zcmf(i)
            ' SW starts at 0 and only positive values raise it, so it ends as the largest
            ' transformed value across all three functions. If no value is positive, SW stays 0
            ' and MaxY becomes infinite.
            If ax(i) > SW Then SW = ax(i)
            If ay(i) > SW Then SW = ay(i)
            If az(i) > SW Then SW = az(i)
        Next

        StepWL = 780
        Step5 = NewBMP.Width / 420
        ' MaxY is pixels per value unit above the zero line. Height 300, ZeroLine 20 and SW 2 give
        ' MaxY = 140, so a value of 2 maps to y = 300 - 280 - 20 = 0 (the top edge) and 0 maps to
        ' the zero line at row 280.
        MaxY = (NewBMP.Height - ZeroLine) / SW

        Dim PenZL As New Pen(ZC, 1.0!)
        Dim PenML As New Pen(MWLC, 1.0!)
        Dim PZ, PW As PointF

        ' The guide lines use the same 360-780 mapping as DrawMWL: x = Width - (780 - wl) * Width
        ' / 420.
        PZ.Y = NewBMP.Height
        For i = 400 To 700 Step 100
            PZ.X = NewBMP.Width - (780 - i) * Step5
            GP.DrawLine(PenML, PZ.X, 0, PZ.X, PZ.Y)
        Next

        PZ.Y = NewBMP.Height - ZeroLine
        GP.DrawLine(PenZL, 0, PZ.Y, NewBMP.Width, PZ.Y)


        Pen = New Pen(Color.Red, 1.0!)
        Brush = New SolidBrush(Color.Red)
        i = 0
        ' StepWL labels sample kWl as 360 + kWl. It starts at 361 for kWl = 1 and rises by one per
        ' sample, but only while bwl is set.
        StepWL = 361
        PZ.X = 0
        ' The first sample is pinned at x = 0, the 360 position of the axis, and the curve starts
        ' from that point.
        PZ.Y = IBMP.Height - ax(i) * MaxY - ZeroLine

        For kWl = i + 1 To N - 1
            ' Later samples take x from their own wavelength; on a 420-pixel bitmap a sample at
            ' 500 lands at x = 140.
            PW.X = NewBMP.Width - (RefWL - CMF.WaveLength(kWl)) * Step5
            PW.Y = IBMP.Height - ax(kWl) * MaxY - ZeroLine
            GP.DrawLine(Pen, PZ, PW)
            If bwl Then
                ' Labels divisible by 5 get a 4-pixel marker, and labels divisible by 100 get an
                ' extra 8-pixel one. With labels of 360 + kWl, sample 40 (label 400) gets both.
                If (StepWL Mod 5 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
                    GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
                End If
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                    GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
                End If
                StepWL += 1
            End If
            PZ = PW
        Next
        
        ' The green and blue passes repeat the red one, reading ay and az and resetting StepWL and
        ' the starting point.
        Pen = New Pen(Color.Green, 1.0!)
        Brush = New SolidBrush(Color.Green)

        i = 0
        StepWL = 361
        PZ.X = 0
        PZ.Y = IBMP.Height - ay(i) * MaxY - ZeroLine

        For kWl = i + 1 To N - 1
            PW.X = NewBMP.Width - (RefWL - CMF.WaveLength(kWl)) * Step5
            PW.Y = IBMP.Height - ay(kWl) * MaxY - ZeroLine
            GP.DrawLine(Pen, PZ, PW)
            If bwl Then
                If (StepWL Mod 5 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
                    GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
                End If
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                    GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
                End If
                StepWL += 1
            End If
            PZ = PW
        Next

        Pen = New Pen(Color.Blue, 1.0!)
        Brush = New SolidBrush(Color.Blue)
        i = 0
        StepWL = 361
        PZ.X = 0
        PZ.Y = IBMP.Height - az(i) * MaxY - ZeroLine

        For kWl = i + 1 To N - 1
            PW.X = NewBMP.Width - (RefWL - CMF.WaveLength(kWl)) * Step5
            PW.Y = IBMP.Height - az(kWl) * MaxY - ZeroLine
            GP.DrawLine(Pen, PZ, PW)
            If bwl Then
                If (StepWL Mod 5 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
                    GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
                End If
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                    GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
                End If
                StepWL += 1
            End If
            PZ = PW
        Next


        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP
    End Function

    Public Shared ReadOnly Property CMFBMP(ByVal IBMP As Bitmap, ByVal sObserver As String, ByVal bWlDotted As Boolean, ByVal MainWaveLengthColor As Color, ByVal ZeroLine As Single, ByVal ZeroLineColor As Color) As Bitmap
        Get
            ' The identity as M, indexed (0..2, 0..2) as DrawCMF reads it (the projection matrices are 1-based).
            Return DrawCMF(IBMP, sObserver, New Single(,) {{1, 0, 0}, {0, 1, 0}, {0, 0, 1}}, bWlDotted, MainWaveLengthColor, ZeroLine, ZeroLineColor)
        End Get
    End Property

    ''' <summary>
    ''' MABCToXYZ must be indexed 0..2 in both dimensions, since DrawCMF reads M(0..2, 0..2). A
    ''' larger array is accepted, but only its top-left 3x3 block is used.
    ''' </summary>
    Public Shared ReadOnly Property CMFBMP(ByVal IBMP As Bitmap, ByVal sObserver As String, ByVal MABCToXYZ As Single(,), ByVal bWlDotted As Boolean, ByVal MainWaveLengthColor As Color, ByVal ZeroLine As Single, ByVal ZeroLineColor As Color) As Bitmap
        Get

            Return DrawCMF(IBMP, sObserver, MABCToXYZ, bWlDotted, MainWaveLengthColor, ZeroLine, ZeroLineColor)
        End Get
    End Property

    ''' <summary>
    ''' Plots the three functions of CMF as given, with HMax as the value that reaches the top edge.
    ''' With bwl every sample gets a small marker. A larger one goes where StepWL, the plotted
    ''' sample's wavelength counted by CMF.WaveStep from 360, is a multiple of 100; with step 5 that
    ''' is 400, 500, 600 and 700.
    ''' </summary>
    Private Shared Function DrawCMF(ByVal IBMP As Bitmap, ByVal CMF As CMFCC.struct_CMF, ByVal HMax As Single, ByVal bwl As Boolean, ByVal MWLC As Color, ByVal ZeroLine As Single, ByVal ZC As Color) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim i, kWl, N, ii As Integer

        Dim PenZL As New Pen(ZC, 1.0!)
        Dim PenML As New Pen(MWLC, 1.0!)
        Dim PZ, PW As PointF

        Dim RefWL As Int32 = 780
        Dim StepWL As Int32
        Dim Step5 As Single = NewBMP.Width / 420
        Dim MaxY As Single

        PZ.Y = NewBMP.Height
        For StepWL = 400 To 700 Step 100
            PZ.X = NewBMP.Width - (780 - StepWL) * Step5
            GP.DrawLine(PenML, PZ.X, 0, PZ.X, PZ.Y)
        Next

        PZ.Y = NewBMP.Height - ZeroLine
        GP.DrawLine(PenZL, 0, PZ.Y, NewBMP.Width, PZ.Y)
        ' Here the vertical scale comes from the caller: HMax maps to the top edge, and values
        ' above HMax run past it.
        MaxY = (NewBMP.Height - ZeroLine) / HMax

        N = CMF.Xcmf.Length
        Step5 = NewBMP.Width / 420

        Dim Pen As Pen = New Pen(Color.Red, 1.0!)
        Dim Brush As SolidBrush = New SolidBrush(Color.Red)
        i = 0
        ' The loop starts at sample 1, hence the first label of 360 + WaveStep. The counter moves
        ' only inside the bwl branch, which is also the only place the loop reads it.
        StepWL = 360 + CMF.WaveStep
        PZ.X = 0
        ' Sample 0 is pinned at x = 0, the 360 position, while later samples use their own
        ' wavelengths.
        PZ.Y = IBMP.Height - CMF.Xcmf(i) * MaxY - ZeroLine

        For kWl = i + 1 To N - 1
            ' x = Width - (780 - wl) * Width / 420: on a 420-pixel bitmap, wl = 365 maps to x = 5
            ' and wl = 780 to the right edge.
            PW.X = NewBMP.Width - (RefWL - CMF.WaveLength(kWl)) * Step5
            PW.Y = IBMP.Height - CMF.Xcmf(kWl) * MaxY - ZeroLine
            GP.DrawLine(Pen, PZ, PW)
            If bwl Then
                GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
                GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                    GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
                End If
                StepWL += CMF.WaveStep
            End If
            PZ = PW
        Next


        Pen = New Pen(Color.Green, 1.0!)
        Brush = New SolidBrush(Color.Green)
        i = 0
        StepWL = 360 + CMF.WaveStep
        PZ.X = 0
        PZ.Y = IBMP.Height - CMF.Ycmf(i) * MaxY - ZeroLine

        For kWl = i + 1 To N - 1
            PW.X = NewBMP.Width - (RefWL - CMF.WaveLength(kWl)) * Step5
            PW.Y = IBMP.Height - CMF.Ycmf(kWl) * MaxY - ZeroLine
            GP.DrawLine(Pen, PZ, PW)
            If bwl Then
                GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
                GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                    GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
                End If
                StepWL += CMF.WaveStep
            End If
            PZ = PW
        Next

        Pen = New Pen(Color.Blue, 1.0!)
        Brush = New SolidBrush(Color.Blue)
        i = 0
        StepWL = 360 + CMF.WaveStep
        PZ.X = 0
        PZ.Y = IBMP.Height - CMF.Zcmf(i) * MaxY - ZeroLine

        For kWl = i + 1 To N - 1
            PW.X = NewBMP.Width - (RefWL - CMF.WaveLength(kWl)) * Step5
            PW.Y = IBMP.Height - CMF.Zcmf(kWl) * MaxY - ZeroLine
            GP.DrawLine(Pen, PZ, PW)
            If bwl Then
                GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
                GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                    GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
                End If
                StepWL += CMF.WaveStep
            End If
            PZ = PW
        Next


        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP
    End Function


    ''' <summary>
    ''' HeightMaxValue becomes HMax, so plots drawn with the same value share an identical vertical
    ''' scale.
    ''' </summary>
    Public Shared ReadOnly Property CMFBMP(ByVal IBMP As Bitmap, ByVal CMF As CMFCC.struct_CMF, ByVal HeightMaxValue As Single, ByVal bWlDotted As Boolean, ByVal MainWaveLengthColor As Color, ByVal ZeroLine As Single, ByVal ZeroLineColor As Color) As Bitmap
        Get
            Return DrawCMF(IBMP, CMF, HeightMaxValue, bWlDotted, MainWaveLengthColor, ZeroLine, ZeroLineColor)
        End Get
    End Property

    ''' <summary>
    ''' Compares sampled functions with interpolated ones. Each CMF sample after the first is shown
    ''' as a dot, with a larger dot at multiples of 100, placed by a running wavelength counter
    ''' rather than by CMF.WaveLength. Each non-null component of LICMF is drawn as a continuous
    ''' polyline over the same axes. HMax sets the value that reaches the top edge.
    ''' </summary>
    Public Shared Function DrawCMF(ByVal IBMP As Bitmap, ByVal CMF As CMFCC.struct_CMF, ByVal LICMF As CMFCC.struct_CMF, ByVal HMax As Single, ByVal MWLC As Color, ByVal ZeroLine As Single, ByVal ZC As Color) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim i, kWl, NX, NW, ii As Integer

        'Draw Zero Line
        Dim PenZL As New Pen(ZC, 1.0!)
        Dim PenML As New Pen(MWLC, 1.0!)
        Dim PZ, PW As PointF

        Dim RefWL As Int32 = 780
        Dim StepWL As Int32
        Dim Step5 As Single = NewBMP.Width / 420
        Dim MaxY As Single

        PZ.Y = NewBMP.Height
        For StepWL = 400 To 700 Step 100
            PZ.X = NewBMP.Width - (780 - StepWL) * Step5
            GP.DrawLine(PenML, PZ.X, 0, PZ.X, PZ.Y)
        Next

        PZ.Y = NewBMP.Height - ZeroLine
        GP.DrawLine(PenZL, 0, PZ.Y, NewBMP.Width, PZ.Y)
        ' The sample dots and the interpolated lines share MaxY, so their heights can be compared
        ' directly.
        MaxY = (NewBMP.Height - ZeroLine) / HMax

        'Draw colour matching functions
        NX = CMF.WaveLength.Length
        Step5 = NewBMP.Width / 420

        Dim Pen As Pen = New Pen(Color.Red, 1.0!)
        Dim Brush As SolidBrush = New SolidBrush(Color.Red)
        i = 0
        StepWL = 360
        PZ.X = 0
        PZ.Y = IBMP.Height - CMF.Xcmf(i) * MaxY - ZeroLine
        ' The counter gives the x position: sample kWl is placed at 360 + kWl * WaveStep. With
        ' WaveStep 5, sample 1 sits at 365, which is x = 5 on a 420-pixel bitmap. This matches
        ' CMF.WaveLength only when that array also starts at 360 with the same step.
        StepWL += CMF.WaveStep
        For kWl = i + 1 To NX - 1
            PW.X = NewBMP.Width - (RefWL - StepWL) * Step5
            PW.Y = IBMP.Height - CMF.Xcmf(kWl) * MaxY - ZeroLine
            ' Only dots are drawn for the sampled functions. No segment joins them, so the
            ' continuous shapes come from the interpolated curves drawn afterwards.
            GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
            GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
            If (StepWL Mod 100 = 0) Then
                GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
            End If
            StepWL += CMF.WaveStep
            PZ = PW
        Next


        Pen = New Pen(Color.Green, 1.0!)
        Brush = New SolidBrush(Color.Green)
        i = 0
        StepWL = 360
        PZ.X = 0
        PZ.Y = IBMP.Height - CMF.Ycmf(i) * MaxY - ZeroLine
        StepWL += CMF.WaveStep
        For kWl = i + 1 To NX - 1
            PW.X = NewBMP.Width - (RefWL - StepWL) * Step5
            PW.Y = IBMP.Height - CMF.Ycmf(kWl) * MaxY - ZeroLine
            GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
            GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
            If (StepWL Mod 100 = 0) Then
                GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
            End If
            StepWL += CMF.WaveStep
            PZ = PW
        Next

        Pen = New Pen(Color.Blue, 1.0!)
        Brush = New SolidBrush(Color.Blue)
        i = 0
        StepWL = 360
        PZ.X = 0
        PZ.Y = IBMP.Height - CMF.Zcmf(i) * MaxY - ZeroLine
        StepWL += CMF.WaveStep
        For kWl = i + 1 To NX - 1
            PW.X = NewBMP.Width - (RefWL - StepWL) * Step5
            PW.Y = IBMP.Height - CMF.Zcmf(kWl) * MaxY - ZeroLine
            GP.FillEllipse(Brush, PW.X - 2, PW.Y - 2, 4, 4)
            GP.DrawEllipse(Pen, PW.X - 2, PW.Y - 2, 4, 4)
            If (StepWL Mod 100 = 0) Then
                GP.FillEllipse(Brush, PW.X - 4, PW.Y - 4, 8, 8)
                GP.DrawEllipse(Pen, PW.X - 4, PW.Y - 4, 8, 8)
            End If
            StepWL += CMF.WaveStep
            PZ = PW
        Next


        'Draw Lagrange interpolation of colour matching functions
        NW = LICMF.WaveLength.Length

        'Graph Red Color Matching functions
        Dim PenW As Pen = New Pen(Color.Red, 1.0!)
        Dim Points() As PointF
        ' Each component is checked separately, so an interpolation with only some functions
        ' filled still draws those. WaveLength is read without a check and sets the length of all
        ' three point arrays.
        If Not LICMF.Xcmf Is Nothing Then
            ReDim Points(NW - 1)
            For ii = 0 To NW - 1
                Points(ii).X = NewBMP.Width - (RefWL - LICMF.WaveLength(ii)) * Step5
                Points(ii).Y = NewBMP.Height - LICMF.Xcmf(ii) * MaxY - ZeroLine
            Next
            ' DrawLines joins all NW points in array order, so the wavelengths need to be in
            ' ascending order for the line to run left to right without doubling back.
            GP.DrawLines(PenW, Points)
        End If


        PenW = New Pen(Color.Green, 1.0!)
        If Not LICMF.Ycmf Is Nothing Then
            ReDim Points(NW - 1)
            For ii = 0 To NW - 1
                Points(ii).X = NewBMP.Width - (RefWL - LICMF.WaveLength(ii)) * Step5
                Points(ii).Y = NewBMP.Height - LICMF.Ycmf(ii) * MaxY - ZeroLine
            Next
            GP.DrawLines(PenW, Points)
        End If


        PenW = New Pen(Color.Blue, 1.0!)
        If Not LICMF.Zcmf Is Nothing Then
            ReDim Points(NW - 1)
            For ii = 0 To NW - 1
                Points(ii).X = NewBMP.Width - (RefWL - LICMF.WaveLength(ii)) * Step5
                Points(ii).Y = NewBMP.Height - LICMF.Zcmf(ii) * MaxY - ZeroLine
            Next
            GP.DrawLines(PenW, Points)
        End If

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP
    End Function

    Public Shared ReadOnly Property CMFBMP(ByVal IBMP As Bitmap, ByVal CMF As CMFCC.struct_CMF, ByVal LagrangeInterpolationCMF As CMFCC.struct_CMF, ByVal HeightMaxValue As Single, ByVal MainWaveLengthColor As Color, ByVal ZeroLine As Single, ByVal ZeroLineColor As Color) As Bitmap
        Get
            Return DrawCMF(IBMP, CMF, LagrangeInterpolationCMF, HeightMaxValue, MainWaveLengthColor, ZeroLine, ZeroLineColor)
        End Get
    End Property

#End Region

#Region "CHROMATICITY DIAGRAMS"
    ''' <summary>
    ''' Draws the observer's spectrum locus as a closed outline. Chromaticity table entries from the
    ''' observer's start index to its end index are projected, scaled around CentroXY and joined in
    ''' order, and the last point is joined back to the first. With bwl, markers are added using the
    ''' table index as the offset from 360.
    ''' </summary>
    Private Shared Function DrawCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DC As Color, ByVal Scale As Single, ByVal sProjection As String, ByVal bwl As Boolean) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)
        Dim CDC As CMFCC.struct_ChromaticityDiagram = CMFCC.ChromaticityDiagram(sObserver)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim B As New SolidBrush(DC)

        Dim i, StepWL As Int32
        Dim PS0, PS, PE As PointF
        Dim CInit, N, CFinal As Int32

        Dim ProjMCIE As Single(,) = New Single(3, 3) {}
        ' Known observer names set the wavelength range. Any other name, Nothing included, leaves
        ' CInit and CFinal at 0, so sj and si stay 0 and the loop visits only index 0.
        Select Case sObserver
            Case "CIE '31"
                CInit = 360
                CFinal = 780
            Case "CIE '64"
                CInit = 360
                CFinal = 780
            Case "CIE SDO '31"
                CInit = 360
                CFinal = 780
            Case "CIE SDO '64"
                CInit = 360
                CFinal = 780
            Case "VOS XYZ"
                CInit = 390
                CFinal = 780
            Case "SS2 XYZ"
                CInit = 390
                CFinal = 780
            Case "SS10 XYZ"
                CInit = 390
                CFinal = 780

        End Select

        Dim sj, si As Int32
        ' The arithmetic treats index n as 360 + n. A start at 390 skips the first 30 entries, and
        ' an end at 780 stops at index 420 inclusive (830 would stop at 470). For 'CIE '31' this
        ' walks indices 0 to 420, which is 421 points.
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

        Dim CN As Int32 = CFinal - CInit + 1

        ' The projection matrix is fetched once and applied to every locus point.
        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)

        For N = sj To si
            PE.X = CDC.xcc(N)
            PE.Y = CDC.ycc(N)
            PE = Matrix.ProjectP(PE, ProjMCIE)
            PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
            ' The first point is only remembered: PS keeps it for the closing segment, and PS0
            ' holds the previous point for each following segment.
            If N = sj Then
                PS0 = PE
                PS = PS0
            Else
                GP.DrawLine(PenCD, PS0, PE)
            End If
            If bwl Then
                ' N + 360 is the wavelength label, so markers fall every 5 and every 100 on the
                ' index grid. For 'VOS XYZ' the first marked point is index 30 (label 390).
                StepWL = N + 360
                If (StepWL Mod 5 = 0) Then
                    GP.FillEllipse(B, PE.X - 2, PE.Y - 2, 4, 4)
                    GP.DrawEllipse(PenCD, PE.X - 2, PE.Y - 2, 4, 4)
                End If
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(B, PE.X - 4, PE.Y - 4, 8, 8)
                    GP.DrawEllipse(PenCD, PE.X - 4, PE.Y - 4, 8, 8)
                End If
                StepWL += 1
            End If
            PS0 = PE
        Next
        ' The closing segment runs from the last point back to the first, bridging the two ends of
        ' the locus.
        GP.DrawLine(PenCD, PS0, PS)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function


    ''' <summary>
    ''' When omitted, sProjection is Nothing and bMainWlDotted is False; both pass to DrawCD
    ''' unchanged.
    ''' </summary>
    Public Shared ReadOnly Property CromaticityDiagramBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DrawColor As Color, ByVal Scale As Single, Optional ByVal sProjection As String = Nothing, Optional ByVal bMainWlDotted As Boolean = False) As Bitmap
        Get
            Return DrawCD(IBMP, CentroXY, sObserver, DrawColor, Scale, sProjection, bMainWlDotted)
        End Get
    End Property

    ''' <summary>
    ''' Draws axes crossing at CentroXY. A horizontal line runs across the whole width and a
    ''' vertical one across the whole height, each with 31 ticks 8 pixels long, spaced 0.1 * Scale
    ''' apart.
    ''' </summary>
    Private Shared Function DrawAxisCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PenCDA As New Pen(DC, 1.0!)

        Dim PS, PE As PointF
        Dim i As Int32

        PS.X = 0
        PS.Y = CentroXY.Y
        PE.X = IBMP.Width
        PE.Y = CentroXY.Y
        GP.DrawLine(PenCDA, PS, PE)
        ' Tick i sits at offset 0.1 * Scale * (i - 15), so the ticks run from -1.4 to +1.6 axis
        ' units. With Scale 400 that is one tick every 40 pixels from CentroXY.X - 560 to
        ' CentroXY.X + 640; ticks beyond the bitmap are clipped.
        For i = 1 To 31
            PS.X = CentroXY.X + 0.1 * Scale * (i - 15)
            PS.Y = CentroXY.Y - 4
            PE.X = CentroXY.X + 0.1 * Scale * (i - 15)
            PE.Y = CentroXY.Y + 4
            GP.DrawLine(PenCDA, PS, PE)
        Next

        PS.X = CentroXY.X
        PS.Y = 0
        PE.X = CentroXY.X
        PE.Y = IBMP.Height
        GP.DrawLine(PenCDA, PS, PE)
        ' The vertical ticks use the same offsets in y. Screen y grows downward, so positive
        ' offsets lie below the centre.
        For i = 1 To 31
            PS.X = CentroXY.X - 4
            PS.Y = CentroXY.Y + 0.1 * Scale * (i - 15)
            PE.X = CentroXY.X + 4
            PE.Y = CentroXY.Y + 0.1 * Scale * (i - 15)
            GP.DrawLine(PenCDA, PS, PE)
        Next

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property AxisCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawAxisCD(IBMP, CentroXY, DrawColor, Scale)
        End Get
    End Property


    ''' <summary>
    ''' Draws a right triangle with its corner at CentroXY and sides of Scale pixels. Each vertex
    ''' gets a 4-pixel square marker before the three sides are drawn.
    ''' </summary>
    Private Shared Function DrawTriangleFrameCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PenCDA As New Pen(DC, 1.0!)
        Dim PR, PG, PB As PointF
        Dim PS, PE As PointF
        Dim i As Int32

        PS.X = CentroXY.X
        PS.Y = CentroXY.Y
        ' PG lies Scale pixels to the right of the centre, and PB lies Scale pixels above it
        ' (screen y grows downward).
        PE.X = CentroXY.X + Scale
        PE.Y = CentroXY.Y
        PR = PS
        PG = PE

        PS.X = CentroXY.X
        PS.Y = CentroXY.Y
        PE.X = CentroXY.X
        PE.Y = CentroXY.Y - Scale
        PB = PE

        PS.X = CentroXY.X + Scale
        PS.Y = CentroXY.Y
        PE.X = CentroXY.X
        PE.Y = CentroXY.Y - Scale

        ' Marker colours: the right vertex PG is red, the top vertex PB green and the corner PR
        ' blue.
        GP.DrawRectangle(Pens.Red, PG.X - 2, PG.Y - 2, 4, 4)
        GP.FillRectangle(Brushes.Red, PG.X - 2, PG.Y - 2, 4, 4)

        GP.DrawRectangle(Pens.Green, PB.X - 2, PB.Y - 2, 4, 4)
        GP.FillRectangle(Brushes.Green, PB.X - 2, PB.Y - 2, 4, 4)

        GP.DrawRectangle(Pens.Blue, PR.X - 2, PR.Y - 2, 4, 4)
        GP.FillRectangle(Brushes.Blue, PR.X - 2, PR.Y - 2, 4, 4)

        ' The sides are drawn after the markers, so they cross over them.
        GP.DrawLine(PenCDA, PR, PG)
        GP.DrawLine(PenCDA, PR, PB)
        GP.DrawLine(PenCDA, PB, PG)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property TriangleFrameCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawTriangleFrameCD(IBMP, CentroXY, DrawColor, Scale)
        End Get
    End Property


    ''' <summary>
    ''' Draws a triangular grid in r, g coordinates with r + g no larger than 1. It consists of the
    ''' hypotenuse from (0, 1) to (1, 0), lines of constant r and lines of constant g in steps of
    ''' 0.1. Every point passes through the projection and the scaling before it is drawn.
    ''' </summary>
    Private Shared Function DrawNetOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DC As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PS, PE As PointF
        Dim i As Int32
        Dim j As Int32
        Dim N As Int32
        Dim r As Single
        Dim g As Single
        Dim b As Single

        Dim ProjMCIE As Single(,) = New Single(3, 3) {}
        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)

        ' b is computed as 1 - r - g throughout, but only r and g are plotted.
        r = 0.0!
        g = 1.0!
        b = 1.0! - r - g
        PS.X = r
        PS.Y = g
        PS = Matrix.ProjectP(PS, ProjMCIE)
        PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)

        r = 1.0!
        g = 0.0!
        b = 1.0! - r - g
        PE.X = r
        PE.Y = g
        PE = Matrix.ProjectP(PE, ProjMCIE)
        PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)

        ' The hypotenuse r + g = 1 is drawn separately, because neither loop below produces a
        ' segment along it.
        GP.DrawLine(PenCD, PS, PE)

        ' Line i holds r = 0.1 * (i - 1) fixed and walks g from 0 up to 1 - r in 12 - i points.
        ' For example, i = 3 gives r = 0.2 and g = 0 to 0.8 in 9 points. For i = 11 there is a
        ' single point and no segment.
        For i = 1 To 11
            N = 11 - i + 1
            For j = 1 To N
                r = 0.1 * (i - 1)
                g = 0.1 * (j - 1)
                b = 1.0! - r - g
                ' The first point of each line only seeds PS. Each later point draws a segment
                ' from PS and then becomes the new PS.
                If j = 1 Then
                    PS.X = r
                    PS.Y = g
                    PS = Matrix.ProjectP(PS, ProjMCIE)
                    PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
                Else
                    PE.X = r
                    PE.Y = g
                    PE = Matrix.ProjectP(PE, ProjMCIE)
                    PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
                    GP.DrawLine(PenCD, PS, PE)
                    PS = PE
                End If
            Next
        Next

        ' Same construction with the roles swapped: line j holds g fixed and walks r from 0 to 1 -
        ' g.
        For j = 1 To 11
            N = 11 - j + 1
            For i = 1 To N
                g = 0.1 * (j - 1)
                r = 0.1 * (i - 1)
                b = 1.0! - r - g
                If i = 1 Then
                    PS.X = r
                    PS.Y = g
                    PS = Matrix.ProjectP(PS, ProjMCIE)
                    PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
                Else
                    PE.X = r
                    PE.Y = g
                    PE = Matrix.ProjectP(PE, ProjMCIE)
                    PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
                    GP.DrawLine(PenCD, PS, PE)
                    PS = PE
                End If
            Next
        Next


        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property NetOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DrawColor As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap
        Get
            Return DrawNetOnCD(IBMP, CentroXY, DrawColor, Scale, sProjection)
        End Get
    End Property

    ''' <summary>
    ''' Marks a monitor's three primaries on the chromaticity diagram and joins them into a
    ''' triangle. The observer string selects which stored set of red, green and blue chromaticities
    ''' is read.
    ''' </summary>
    Private Shared Function DrawMGOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DC As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PR, PG, PB As PointF
        Dim ProjMCIE As Single(,) = New Single(3, 3) {}

        ' Names without a case here, including 'CIE SDO '31' and 'CIE SDO '64', leave all three
        ' points at (0, 0), so the three markers coincide at the transformed origin.
        Select Case sObserver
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

            Case "VOS XYZ"
                PR.X = Monitor.f.Phosphores.xRVOS
                PR.Y = Monitor.f.Phosphores.yRVOS
                PG.X = Monitor.f.Phosphores.xGVOS
                PG.Y = Monitor.f.Phosphores.yGVOS
                PB.X = Monitor.f.Phosphores.xBVOS
                PB.Y = Monitor.f.Phosphores.yBVOS
            Case "SS2 XYZ"
                PR.X = Monitor.f.Phosphores.xRSS2
                PR.Y = Monitor.f.Phosphores.yRSS2
                PG.X = Monitor.f.Phosphores.xGSS2
                PG.Y = Monitor.f.Phosphores.yGSS2
                PB.X = Monitor.f.Phosphores.xBSS2
                PB.Y = Monitor.f.Phosphores.yBSS2
            Case "SS10 XYZ"
                PR.X = Monitor.f.Phosphores.xRSS10
                PR.Y = Monitor.f.Phosphores.yRSS10
                PG.X = Monitor.f.Phosphores.xGSS10
                PG.Y = Monitor.f.Phosphores.yGSS10
                PB.X = Monitor.f.Phosphores.xBSS10
                PB.Y = Monitor.f.Phosphores.yBSS10

        End Select


        ' Projection comes before scaling, as for the locus points in DrawCD, so the triangle
        ' shares that routine's placement for equal sProjection, CentroXY and Scale.
        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)

        PR = Matrix.ProjectP(PR, ProjMCIE)
        PG = Matrix.ProjectP(PG, ProjMCIE)
        PB = Matrix.ProjectP(PB, ProjMCIE)

        PR = Matrix.ScaleAndTraslateP(PR, CentroXY, Scale)
        PG = Matrix.ScaleAndTraslateP(PG, CentroXY, Scale)
        PB = Matrix.ScaleAndTraslateP(PB, CentroXY, Scale)


        Dim Pen As Pen
        Dim Brush As SolidBrush

        ' Each marker is a 4-pixel circle outlined with a 4-pixel pen centred on its edge, so the
        ' visible dot is about 8 pixels across.
        Pen = New Pen(Color.Red, 4.0!)
        Brush = New SolidBrush(Color.Red)
        GP.DrawEllipse(Pen, PR.X - 2, PR.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PR.X - 2, PR.Y - 2, 4, 4)

        Pen = New Pen(Color.Green, 4.0!)
        Brush = New SolidBrush(Color.Green)
        GP.DrawEllipse(Pen, PG.X - 2, PG.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PG.X - 2, PG.Y - 2, 4, 4)

        Pen = New Pen(Color.Blue, 4.0!)
        Brush = New SolidBrush(Color.Blue)
        GP.DrawEllipse(Pen, PB.X - 2, PB.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PB.X - 2, PB.Y - 2, 4, 4)

        ' The sides are drawn after the markers in DC, so they cross over the dots.
        GP.DrawLine(PenCD, PR.X, PR.Y, PG.X, PG.Y)
        GP.DrawLine(PenCD, PG.X, PG.Y, PB.X, PB.Y)
        GP.DrawLine(PenCD, PB.X, PB.Y, PR.X, PR.Y)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP

    End Function

    ''' <summary>
    ''' Variant with explicit chromaticities. The points are only scaled and translated, with no
    ''' projection step, so they must already be in the plotting coordinates the diagram uses.
    ''' </summary>
    Private Shared Function DrawMGOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal xR As Single, ByVal yR As Single, ByVal xG As Single, ByVal yG As Single, ByVal xB As Single, ByVal yB As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PR As PointF
        PR.X = xR
        PR.Y = yR
        Dim PG As PointF
        PG.X = xG
        PG.Y = yG
        Dim PB As PointF
        PB.X = xB
        PB.Y = yB

        PR = Matrix.ScaleAndTraslateP(PR, CentroXY, Scale)
        PG = Matrix.ScaleAndTraslateP(PG, CentroXY, Scale)
        PB = Matrix.ScaleAndTraslateP(PB, CentroXY, Scale)


        Dim Pen As Pen
        Dim Brush As SolidBrush

        Pen = New Pen(Color.Red, 4.0!)
        Brush = New SolidBrush(Color.Red)
        GP.DrawEllipse(Pen, PR.X - 2, PR.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PR.X - 2, PR.Y - 2, 4, 4)

        Pen = New Pen(Color.Green, 4.0!)
        Brush = New SolidBrush(Color.Green)
        GP.DrawEllipse(Pen, PG.X - 2, PG.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PG.X - 2, PG.Y - 2, 4, 4)

        Pen = New Pen(Color.Blue, 4.0!)
        Brush = New SolidBrush(Color.Blue)
        GP.DrawEllipse(Pen, PB.X - 2, PB.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PB.X - 2, PB.Y - 2, 4, 4)

        GP.DrawLine(PenCD, PR.X, PR.Y, PG.X, PG.Y)
        GP.DrawLine(PenCD, PG.X, PG.Y, PB.X, PB.Y)
        GP.DrawLine(PenCD, PB.X, PB.Y, PR.X, PR.Y)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP

    End Function

    Public Shared ReadOnly Property MonitorGammutOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DrawColor As Color, ByVal Scale As Single, Optional ByVal sProjection As String = Nothing) As Bitmap
        Get
            Return DrawMGOnCD(IBMP, CentroXY, sObserver, DrawColor, Scale, sProjection)
        End Get
    End Property

    Public Shared ReadOnly Property MonitorGammutOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal xR As Single, ByVal yR As Single, ByVal xG As Single, ByVal yG As Single, ByVal xB As Single, ByVal yB As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawMGOnCD(IBMP, CentroXY, sObserver, xR, yR, xG, yG, xB, yB, DrawColor, Scale)
        End Get
    End Property

    ''' <summary>
    ''' Paints the monitor's displayable colours over the chromaticity plane. A 400 x 400 grid of
    ''' (x, y) values from 0.0025 to 1 is converted at luminance Ylum to XYZ and then to monitor
    ''' RGB. Each grid point whose conversion is not flagged Faked becomes a 2-pixel dot in its own
    ''' colour.
    ''' </summary>
    Private Shared Function ColorMGOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal Ylum As Int32, ByVal Scale As Single, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim si, sj, Ni As Int32
        Dim sx, sy As Single
        Dim PenCD As Pen
        Dim B As SolidBrush
        Dim PX As PointF
        Dim CC As ColorSpace.struct_XYZ
        Dim RGBC As ColorSpace.struct_RGB
        Dim Color As Drawing.Color
        Dim ProjMCIE As Single(,) = New Single(3, 3) {}

        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)

        ' Ni sets the density. 400 steps give 0.0025 per step and 160,000 conversions per call,
        ' and the cost grows with the square of Ni.
        Ni = 400
        For si = 1 To Ni
            sx = si / Ni
            For sj = 1 To Ni
                sy = sj / Ni
                PX.X = sx
                PX.Y = sy
                ' The pixel position goes through the projection, while the colour conversion
                ' below uses the unprojected sx and sy.
                PX = Matrix.ProjectP(PX, ProjMCIE)
                PX = Matrix.ScaleAndTraslateP(PX, CentroXY, Scale)
                ' Every grid point is treated as chromaticity (sx, sy), including points where sx
                ' + sy exceeds 1. Whether those convert is decided by the Faked flag.
                CC = ColorSpace.ConvertxyYToXYZ(sx, sy, Ylum)
                RGBC = ColorSpace.ConvertXYZToRGBMonitor(sObserver, CC.X, CC.Y, CC.Z)
                If Not RGBC.Faked Then
                    ' Color.FromArgb accepts only 0..255 per channel and throws otherwise, so any
                    ' conversion that passes the Faked test must already be in that range.
                    Color = System.Drawing.Color.FromArgb(RGBC.R, RGBC.G, RGBC.B)
                    PenCD = New Pen(Color, 2.0!)
                    B = New SolidBrush(Color)
                    GP.DrawEllipse(PenCD, PX.X - 1, PX.Y - 1, 2, 2)
                    GP.FillEllipse(B, PX.X - 1, PX.Y - 1, 2, 2)
                    ' Pen and brush are released for each dot, because a new pair is created for
                    ' each of up to 160,000 points.
                    PenCD.Dispose()
                    B.Dispose()
                End If
            Next
        Next

        GP.DrawImage(IBMP, 0, 0)
        GP.Dispose()

        Return NewBMP

    End Function

    Public Shared ReadOnly Property ColorGammutOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal Ylum As Int32, ByVal Scale As Single, Optional ByVal sProjection As String = Nothing) As Bitmap
        Get
            Return ColorMGOnCD(IBMP, CentroXY, sObserver, Ylum, Scale, sProjection)
        End Get
    End Property

    ''' <summary>
    ''' Draws the Planck locus as a black polyline through every stored point. Each point is
    ''' projected and scaled like the other diagram elements.
    ''' </summary>
    Private Shared Function DrawPLOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DC As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PS, PE As PointF
        Dim i, N As Int32
        Dim PL As Planck.struct_PlanckLine = Planck.PlanckLine
        Dim ProjMCIE As Single(,) = New Single(3, 3) {}

        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)


        Dim PenPL As New Pen(Color.Black, 1.0!)
        ' The point count comes from XPlanck, and YPlanck is read at the same indices.
        N = PL.XPlanck.Length
        For i = 0 To N - 1
            PE.X = PL.XPlanck(i)
            PE.Y = PL.YPlanck(i)
            PE = Matrix.ProjectP(PE, ProjMCIE)
            PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
            ' No segment is drawn for the first point; afterwards PS carries the previous pixel
            ' position.
            If i > 0 Then
                GP.DrawLine(PenPL, PS, PE)
            End If
            PS = PE
        Next

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property PlanckLineOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DrawColor As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap
        Get
            Return DrawPLOnCD(IBMP, CentroXY, DrawColor, Scale, sProjection)
        End Get
    End Property

    ''' <summary>
    ''' Draws each stored ellipse as a small cross at its centre plus a closed 47-point outline.
    ''' Each outline point is computed in the ellipse's own axes from semi-axes A and B and rotated
    ''' by the slope angle. The point is then pulled toward the centre to one hundredth of its
    ''' offset, and finally projected and scaled like the other diagram points.
    ''' </summary>
    Private Shared Function DrawMAEOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DC As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PS, PE, M1, M2 As PointF
        Dim j, i As Int32
        Dim MAE As MacAdam.struct_MacAdamEllipse = MacAdam.MacAdamEllipse

        Dim Pen As New Pen(DC, 1.0!)
        Dim ProjMCIE As Single(,) = New Single(3, 3) {}
        ProjMCIE = Matrix.GetProjectionMatrix(sProjection)

        Dim A, B, [AS], BS, ST, CT As Single
        ' Stored slope angles are in degrees and are converted to radians for Sin and Cos.
        Dim dg2rd As Single = PI / 180

        Dim th, ths, SPS As Single
        Dim xM, yM, xP, yP, xx, yy As Single
        For j = 0 To MAE.SlopeAngleDg.Length - 1
            A = MAE.aMjAxis(j)
            B = MAE.bMnAxis(j)
            [AS] = Pow(A, 2)
            BS = Pow(B, 2)
            ST = Sin(MAE.SlopeAngleDg(j) * dg2rd)
            CT = Cos(MAE.SlopeAngleDg(j) * dg2rd)
            xP = MAE.xPos(j)
            yP = MAE.yPos(j)
            xM = xP
            yM = yP
            ' The cross marks the centre with two 6-pixel strokes through the transformed centre
            ' point.
            M2.X = xM
            M2.Y = yM
            M2 = Matrix.ProjectP(M2, ProjMCIE)
            M2 = Matrix.ScaleAndTraslateP(M2, CentroXY, Scale)
            M1.X = M2.X
            M1.Y = M2.Y - 3
            PS = M1
            PE.X = M2.X
            PE.Y = M2.Y + 3
            GP.DrawLine(Pen, PS, PE)
            M1.X = M2.X - 3
            M1.Y = M2.Y
            PS = M1
            PE.X = M2.X + 3
            PE.Y = M2.Y
            GP.DrawLine(Pen, PS, PE)

            For i = 2 To 48
                ' The angle runs from 0 to 2π in 46 steps of π/23. Because 23 is odd, no step
                ' lands exactly on π/2 or 3π/2, so the tangent never becomes infinite.
                th = (i - 2) * PI / 23
                ths = Sin(th) / Cos(th)
                SPS = [AS] * Pow(ths, 2) + BS
                ' For the ellipse x²/A² + y²/B² = 1 cut by the ray y = x·tan(th), |x| = A·B /
                ' √(A²·tan²(th) + B²) and |y| = |x·tan(th)|. Example: A = 2, B = 1 and th = 0 give
                ' xx = 2 and yy = 0.
                xx = A * B / Sqrt(SPS)
                yy = xx * Abs(ths)

                ' The tangent loses the quadrant, so the signs are restored by index. i = 2 to 13
                ' covers angles up to 11π/23 (first quadrant), 14 to 25 up to π (second), 26 to 36
                ' up to 34π/23 (third) and 37 to 48 the rest (fourth).
                If i < 14 Then
                    xP = xx
                    yP = yy
                End If
                If i >= 14 And i < 26 Then
                    xP = -xx
                    yP = yy
                End If
                If i >= 26 And i < 37 Then
                    xP = -xx
                    yP = -yy
                End If
                If i >= 37 Then
                    xP = xx
                    yP = -yy
                End If

                ' Rotation about the centre by the slope angle: at a slope of 90°, an offset of
                ' (2, 0) becomes (0, 2).
                xM = MAE.xPos(j) + xP * CT - yP * ST
                yM = MAE.yPos(j) + xP * ST + yP * CT

                ' Only one hundredth of the rotated offset is kept, so an offset of 2 in the
                ' stored units is plotted 0.02 from the centre.
                xP = MAE.xPos(j) + (xM - MAE.xPos(j)) * 0.01
                yP = MAE.yPos(j) + (yM - MAE.yPos(j)) * 0.01
                M2.X = xP
                M2.Y = yP
                M2 = Matrix.ProjectP(M2, ProjMCIE)
                M2 = Matrix.ScaleAndTraslateP(M2, CentroXY, Scale)
                ' Index 2 only seeds the start point. The last point, at 2π, coincides with it and
                ' closes the outline.
                If i = 2 Then
                    PS = M2
                Else
                    GP.DrawLine(Pen, PS, M2)
                End If
                PS = M2
            Next

        Next

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property MacAdamEllipsesOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DrawColor As Color, ByVal Scale As Single, ByVal sProjection As String) As Bitmap
        Get
            Return DrawMAEOnCD(IBMP, CentroXY, DrawColor, Scale, sProjection)
        End Get
    End Property


    ''' <summary>
    ''' Draws 24 hue lines from the DIN patch data. For each hue k, patches 1 to 16 are read with a
    ''' third argument of 0. Each patch reported as PatchOK is joined to the previous good one in xy
    ''' chromaticity, with optional dots. Hue 1 uses S1C and all other hues use DC, and no
    ''' projection is applied.
    ''' </summary>
    Private Shared Function DrawDINFarbtonOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DC As Color, ByVal S1C As Color, ByVal Scale As Single, ByVal bDotted As Boolean) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim CC As DIN.struct_DINPatch
        Dim PenColor As New Pen(DC, 1.0!)
        Dim Brush As New SolidBrush(DC)
        Dim Pen1 As New Pen(S1C, 1.0!)
        Dim Brush1 As New SolidBrush(S1C)
        Dim MPen As Pen
        Dim MBrush As SolidBrush

        Dim PS, PE As PointF
        Dim k, j, i As Int32

        For k = 1 To 24
            ' The start point is reset for each hue, so no segment links one hue's last patch to
            ' the next hue.
            PS.X = 0.0
            PS.Y = 0.0
            If k = 1 Then
                MPen = Pen1
                MBrush = Brush1
            Else
                MPen = PenColor
                MBrush = Brush
            End If
            For j = 1 To 16
                CC = DIN.DINPatch(k, j, 0.0!)
                ' Patches that are not PatchOK are skipped without breaking the line; the next
                ' good patch joins the last good one.
                If CC.PatchOK Then
                    If j = 1 Then
                        PS.X = CC.CIEColorSystems.xyY.x
                        PS.Y = CC.CIEColorSystems.xyY.y
                        PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
                        If bDotted Then
                            GP.FillEllipse(MBrush, PS.X - 2, PS.Y - 2, 4, 4)
                            GP.DrawEllipse(MPen, PS.X - 2, PS.Y - 2, 4, 4)
                        End If

                    Else
                        PE.X = CC.CIEColorSystems.xyY.x
                        PE.Y = CC.CIEColorSystems.xyY.y
                        PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
                        If bDotted Then
                            GP.FillEllipse(MBrush, PE.X - 2, PE.Y - 2, 4, 4)
                            GP.DrawEllipse(MPen, PE.X - 2, PE.Y - 2, 4, 4)
                        End If
                        GP.DrawLine(MPen, PS, PE)
                        PS = PE
                    End If
                End If

            Next

        Next

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP
    End Function

    Public Shared ReadOnly Property DINFarbtonOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DrawColor As Color, ByVal Saettigung1Color As Color, ByVal Scale As Single, ByVal bDotted As Boolean) As Bitmap
        Get
            Return DrawDINFarbtonOnCD(IBMP, CentroXY, DrawColor, Saettigung1Color, Scale, bDotted)
        End Get
    End Property


    ''' <summary>
    ''' Draws closed rings, one for each j from 1 to 7. Within a ring the 24 hue patches are joined
    ''' in hue order, and the last good point is joined back to the first hue's point S1.
    ''' </summary>
    Private Shared Function DrawDINSaettigungOnCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DC As Color, ByVal Scale As Single, ByVal bDotted As Boolean) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim CC As DIN.struct_DINPatch
        Dim PenColor As New Pen(DC, 1.0!)
        Dim Brush As New SolidBrush(DC)
        Dim S1 As PointF
        Dim PS, PE As PointF
        Dim i, j As Int32

        For j = 1 To 7

            PS.X = 0.0
            PS.Y = 0.0

            For i = 1 To 24
                CC = DIN.DINPatch(i, j, 0.0!)
                If CC.PatchOK Then
                    If i = 1 Then
                        PS.X = CC.CIEColorSystems.xyY.x
                        PS.Y = CC.CIEColorSystems.xyY.y
                        PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
                        If bDotted Then
                            GP.FillEllipse(Brush, PS.X - 2, PS.Y - 2, 4, 4)
                            GP.DrawEllipse(PenColor, PS.X - 2, PS.Y - 2, 4, 4)
                        End If
                        ' S1 remembers the first hue's point so the ring can be closed after the
                        ' last hue.
                        S1 = PS
                    Else
                        PE.X = CC.CIEColorSystems.xyY.x
                        PE.Y = CC.CIEColorSystems.xyY.y
                        PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
                        If bDotted Then
                            GP.FillEllipse(Brush, PE.X - 2, PE.Y - 2, 4, 4)
                            GP.DrawEllipse(PenColor, PE.X - 2, PE.Y - 2, 4, 4)
                        End If
                        GP.DrawLine(PenColor, PS, PE)
                        PS = PE
                    End If
                End If

            Next

            ' The closing segment runs from the last drawn point back to hue 1 of this ring.
            GP.DrawLine(PenColor, PS, S1)

        Next

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP
    End Function

    Public Shared ReadOnly Property DINSaettigungOnCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal DrawColor As Color, ByVal Scale As Single, ByVal bDotted As Boolean) As Bitmap
        Get
            Return DrawDINSaettigungOnCD(IBMP, CentroXY, DrawColor, Scale, bDotted)
        End Get
    End Property

#End Region


#Region "CIELAB"

    ''' <summary>
    ''' Draws a circle of diameter iDiameter about CentroXY and a radius toward the angle of the
    ''' named hue. Angles move in 9° steps (π/20): Y is at 90° (up), R at 0° (right), B at 270°
    ''' (down) and G at 180° (left). Each 10 steps between two named hues move the angle 9°
    ''' clockwise, e.g. Y10R is at 81°.
    ''' </summary>
    Private Shared Function DrawNCSAngle(ByVal IBMP As Bitmap, ByVal sHue As String, ByVal CentroXY As PointF, ByVal iDiameter As Single, ByVal DC As Color) As Bitmap
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim Step5 As Single = PI / 20.0!
        Dim a As Single
        ' An unmatched name leaves a at 0, so the radius points toward R.
        Select Case sHue
            Case "Y"
                a = PI - Step5 * 10
            Case "Y10R"
                a = PI - Step5 * 11
            Case "Y20R"
                a = PI - Step5 * 12
            Case "Y30R"
                a = PI - Step5 * 13
            Case "Y40R"
                a = PI - Step5 * 14
            Case "Y50R"
                a = PI - Step5 * 15
            Case "Y60R"
                a = PI - Step5 * 16
            Case "Y70R"
                a = PI - Step5 * 17
            Case "Y80R"
                a = PI - Step5 * 18
            Case "Y90R"
                a = PI - Step5 * 19

            Case "R"
                a = 0.0
            Case "R10B"
                a = 2 * PI - Step5 * 1
            Case "R20B"
                a = 2 * PI - Step5 * 2
            Case "R30B"
                a = 2 * PI - Step5 * 3
            Case "R40B"
                a = 2 * PI - Step5 * 4
            Case "R50B"
                a = 2 * PI - Step5 * 5
            Case "R60B"
                a = 2 * PI - Step5 * 6
            Case "R70B"
                a = 2 * PI - Step5 * 7
            Case "R80B"
                a = 2 * PI - Step5 * 8
            Case "R90B"
                a = 2 * PI - Step5 * 9

            Case "B"
                a = 2 * PI - Step5 * 10
            Case "B10G"
                a = 2 * PI - Step5 * 11
            Case "B20G"
                a = 2 * PI - Step5 * 12
            Case "B30G"
                a = 2 * PI - Step5 * 13
            Case "B40G"
                a = 2 * PI - Step5 * 14
            Case "B50G"
                a = 2 * PI - Step5 * 15
            Case "B60G"
                a = 2 * PI - Step5 * 16
            Case "B70G"
                a = 2 * PI - Step5 * 17
            Case "B80G"
                a = 2 * PI - Step5 * 18
            Case "B90G"
                a = 2 * PI - Step5 * 19

            Case "G"
                a = PI
            Case "G10Y"
                a = PI - Step5 * 1
            Case "G20Y"
                a = PI - Step5 * 2
            Case "G30Y"
                a = PI - Step5 * 3
            Case "G40Y"
                a = PI - Step5 * 4
            Case "G50Y"
                a = PI - Step5 * 5
            Case "G60Y"
                a = PI - Step5 * 6
            Case "G70Y"
                a = PI - Step5 * 7
            Case "G80Y"
                a = PI - Step5 * 8
            Case "G90Y"
                a = PI - Step5 * 9


        End Select

        ' Sin is subtracted because screen y grows downward. For 'Y' (a = π/2) and diameter 100,
        ' the end point lies 50 pixels straight above the centre.
        Dim PS As New PointF(CentroXY.X + (iDiameter / 2) * Cos(a), CentroXY.Y - (iDiameter / 2) * Sin(a))
        Dim Pen As New Pen(DC, 1.0!)
        GP.DrawEllipse(Pen, CentroXY.X - iDiameter / 2, CentroXY.Y - iDiameter / 2, iDiameter, iDiameter)
        GP.DrawLine(Pen, CentroXY, PS)

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP
    End Function


    Public Shared ReadOnly Property NCSAngle(ByVal IBMP As Bitmap, ByVal sHue As String, ByVal CentroXY As PointF, ByVal iDiameter As Single, ByVal DC As Color) As Bitmap
        Get
            Return DrawNCSAngle(IBMP, sHue, CentroXY, iDiameter, DC)
        End Get
    End Property

#End Region

#Region "ABC DIAGRAMS AND FUNDAMENTAL REFERENCE FRAME"

    ''' <summary>
    ''' Draws a chromaticity locus in another primary system. Each of the observer's (X, Y, Z)
    ''' samples is multiplied by M and normalised so the three components sum to 1. The first two
    ''' components are then plotted from index 20 to the last sample, and the outline is closed back
    ''' to the start.
    ''' </summary>
    Private Shared Function DrawABCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal M As Single(,), ByVal DC As Color, ByVal Scale As Single, ByVal bwl As Boolean) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)
        ' Samples come from the observer name. Ycmf and Zcmf are read up to the length of Xcmf.
        Dim CMF As CMFCC.struct_CMF = CMFCC.CMF(sObserver)

        Dim i, kWl, iStart As Int32
        Dim N As Int32 = CMF.Xcmf.Length
        Dim StepWL As Int32

        Dim ax(N - 1) As Single
        Dim ay(N - 1) As Single
        Dim az(N - 1) As Single
        Dim SW As Single
        Dim Pen As Pen
        Dim Brush As SolidBrush
        Dim PS, PE, P0 As PointF

        For i = 0 To N - 1
            ax(i) = M(0, 0) * CMF.Xcmf(i) + M(0, 1) * CMF.Ycmf(i) + M(0, 2) * CMF.Zcmf(i)
            ay(i) = M(1, 0) * CMF.Xcmf(i) + M(1, 1) * CMF.Ycmf(i) + M(1, 2) * CMF.Zcmf(i)
            az(i) = M(2, 0) * CMF.Xcmf(i) + M(2, 1) * CMF.Ycmf(i) + M(2, 2) * CMF.Zcmf(i)
            ' Normalising divides by the component sum; a sample whose transformed sum is 0 gives
            ' NaN or infinity rather than an exception.
            SW = ax(i) + ay(i) + az(i)
            ax(i) = ax(i) / SW
            ay(i) = ay(i) / SW
            az(i) = az(i) / SW
        Next

        Pen = New Pen(DC, 1.0!)
        Brush = New SolidBrush(DC)
        N = ax.Length
        ' Index 20 is labelled 380, so the arithmetic treats index n as 360 + n. With bwl, markers
        ' follow that label, every 5 and every 100.
        iStart = 20
        StepWL = 380
        PS.X = ax(iStart)
        PS.Y = ay(iStart)
        PS = Matrix.ScaleAndTraslateP(PS, CentroXY, Scale)
        P0 = PS

        For kWl = iStart To N - 1
            PE.X = ax(kWl)
            PE.Y = ay(kWl)
            PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
            GP.DrawLine(Pen, PS, PE)
            If bwl Then
                If (StepWL Mod 5 = 0) Then
                    GP.FillEllipse(Brush, PE.X - 2, PE.Y - 2, 4, 4)
                    GP.DrawEllipse(Pen, PE.X - 2, PE.Y - 2, 4, 4)
                End If
                If (StepWL Mod 100 = 0) Then
                    GP.FillEllipse(Brush, PE.X - 4, PE.Y - 4, 8, 8)
                    GP.DrawEllipse(Pen, PE.X - 4, PE.Y - 4, 8, 8)
                End If
                StepWL += 1
            End If
            PS = PE
        Next
        ' PE holds the last point at this stage, and the segment back to P0 closes the outline.
        GP.DrawLine(Pen, PE, P0)

        GP.DrawImage(IBMP, 0, 0)
        Return NewBMP
    End Function

    Public Shared ReadOnly Property ABCDiagramBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal MXYZToABC As Single(,), ByVal DrawColor As Color, ByVal Scale As Single, ByVal bMainWlDotted As Boolean) As Bitmap
        Get
            Return DrawABCD(IBMP, CentroXY, sObserver, MXYZToABC, DrawColor, Scale, bMainWlDotted)
        End Get
    End Property


    ''' <summary>
    ''' Draws the triangle of the three unit primaries as seen through M. The triples (r, g, b) =
    ''' (0, 0, 1), (1, 0, 0) and (0, 1, 0) are each multiplied by M, turned into chromaticities and
    ''' scaled about CentroXY.
    ''' </summary>
    Private Shared Function DrawTriangleFrameABCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal M As Single(,), ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PR, PG, PB As PointF
        Dim PenCDA As New Pen(DC, 1.0!)

        Dim Rg As Single = 0.0!
        Dim Gg As Single = 0.0!
        ' With M as the identity, the blue corner lands at (0, 0), red at (1, 0) and green at (0,
        ' 1) before scaling.
        Dim Bg As Single = 1.0! - Rg - Gg
        Dim Xg As Single = M(0, 0) * Rg + M(0, 1) * Gg + M(0, 2) * Bg
        Dim Yg As Single = M(1, 0) * Rg + M(1, 1) * Gg + M(1, 2) * Bg
        Dim Zg As Single = M(2, 0) * Rg + M(2, 1) * Gg + M(2, 2) * Bg
        PB.X = Xg / (Xg + Yg + Zg)
        PB.Y = Yg / (Xg + Yg + Zg)
        PB = Matrix.ScaleAndTraslateP(PB, CentroXY, Scale)

        Rg = 1.0!
        Gg = 0.0!
        Bg = 1.0! - Rg - Gg
        Xg = M(0, 0) * Rg + M(0, 1) * Gg + M(0, 2) * Bg
        Yg = M(1, 0) * Rg + M(1, 1) * Gg + M(1, 2) * Bg
        Zg = M(2, 0) * Rg + M(2, 1) * Gg + M(2, 2) * Bg
        PR.X = Xg / (Xg + Yg + Zg)
        PR.Y = Yg / (Xg + Yg + Zg)
        PR = Matrix.ScaleAndTraslateP(PR, CentroXY, Scale)

        Rg = 0.0!
        Gg = 1.0!
        Bg = 1.0! - Rg - Gg
        Xg = M(0, 0) * Rg + M(0, 1) * Gg + M(0, 2) * Bg
        Yg = M(1, 0) * Rg + M(1, 1) * Gg + M(1, 2) * Bg
        Zg = M(2, 0) * Rg + M(2, 1) * Gg + M(2, 2) * Bg
        PG.X = Xg / (Xg + Yg + Zg)
        PG.Y = Yg / (Xg + Yg + Zg)
        PG = Matrix.ScaleAndTraslateP(PG, CentroXY, Scale)

        GP.DrawRectangle(Pens.Red, PR.X - 2, PR.Y - 2, 4, 4)
        GP.FillRectangle(Brushes.Red, PR.X - 2, PR.Y - 2, 4, 4)

        GP.DrawRectangle(Pens.Green, PG.X - 2, PG.Y - 2, 4, 4)
        GP.FillRectangle(Brushes.Green, PG.X - 2, PG.Y - 2, 4, 4)

        GP.DrawRectangle(Pens.Blue, PB.X - 2, PB.Y - 2, 4, 4)
        GP.FillRectangle(Brushes.Blue, PB.X - 2, PB.Y - 2, 4, 4)

        GP.DrawLine(PenCDA, PB, PR)
        GP.DrawLine(PenCDA, PB, PG)
        GP.DrawLine(PenCDA, PG, PR)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property TriangleFrameABCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal MXYZToABC As Single(,), ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawTriangleFrameABCD(IBMP, CentroXY, MXYZToABC, DrawColor, Scale)
        End Get
    End Property


    ''' <summary>
    ''' Marks three given xy chromaticities in the system defined by M. Each point is completed with
    ''' z = 1 - x - y, multiplied by M and renormalised before scaling, so the same primaries can be
    ''' shown in any such frame.
    ''' </summary>
    Private Shared Function DrawMGOnABCD(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal M As Single(,), ByVal xR As Single, ByVal yR As Single, ByVal xG As Single, ByVal yG As Single, ByVal xB As Single, ByVal yB As Single, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PR, PG, PB As PointF
        Dim PenCDA As New Pen(DC, 1.0!)

        ' Example: with M as the identity, xR = 0.6 and yR = 0.3 give zR = 0.1. The sum is 1, so
        ' the point stays at (0.6, 0.3).
        Dim zR As Single = 1.0! - xR - yR
        Dim zG, zB As Single
        Dim XT As Single = M(0, 0) * xR + M(0, 1) * yR + M(0, 2) * zR
        Dim YT As Single = M(1, 0) * xR + M(1, 1) * yR + M(1, 2) * zR
        Dim ZT As Single = M(2, 0) * xR + M(2, 1) * yR + M(2, 2) * zR
        PR.X = XT / (XT + YT + ZT)
        PR.Y = YT / (XT + YT + ZT)
        PR = Matrix.ScaleAndTraslateP(PR, CentroXY, Scale)

        zG = 1.0! - xG - yG
        XT = M(0, 0) * xG + M(0, 1) * yG + M(0, 2) * zG
        YT = M(1, 0) * xG + M(1, 1) * yG + M(1, 2) * zG
        ZT = M(2, 0) * xG + M(2, 1) * yG + M(2, 2) * zG
        PG.X = XT / (XT + YT + ZT)
        PG.Y = YT / (XT + YT + ZT)
        PG = Matrix.ScaleAndTraslateP(PG, CentroXY, Scale)

        zB = 1.0! - xB - yB
        XT = M(0, 0) * xB + M(0, 1) * yB + M(0, 2) * zB
        YT = M(1, 0) * xB + M(1, 1) * yB + M(1, 2) * zB
        ZT = M(2, 0) * xB + M(2, 1) * yB + M(2, 2) * zB
        PB.X = XT / (XT + YT + ZT)
        PB.Y = YT / (XT + YT + ZT)
        PB = Matrix.ScaleAndTraslateP(PB, CentroXY, Scale)

        GP.DrawEllipse(Pens.Red, PR.X - 2, PR.Y - 2, 4, 4)
        GP.FillEllipse(Brushes.Red, PR.X - 2, PR.Y - 2, 4, 4)

        GP.DrawEllipse(Pens.Green, PG.X - 2, PG.Y - 2, 4, 4)
        GP.FillEllipse(Brushes.Green, PG.X - 2, PG.Y - 2, 4, 4)

        GP.DrawEllipse(Pens.Blue, PB.X - 2, PB.Y - 2, 4, 4)
        GP.FillEllipse(Brushes.Blue, PB.X - 2, PB.Y - 2, 4, 4)

        ' The sides are drawn after the markers, in the order blue-red, blue-green, green-red.
        GP.DrawLine(PenCDA, PB, PR)
        GP.DrawLine(PenCDA, PB, PG)
        GP.DrawLine(PenCDA, PG, PR)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property MonitorGammutOnABCDBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal MXYZToABC As Single(,), ByVal xR As Single, ByVal yR As Single, ByVal xG As Single, ByVal yG As Single, ByVal xB As Single, ByVal yB As Single, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawMGOnABCD(IBMP, CentroXY, sObserver, MXYZToABC, xR, yR, xG, yG, xB, yB, DrawColor, Scale)
        End Get
    End Property


    ''' <summary>
    ''' Draws a square frame of side Scale, extending right of and up from CentroXY. Inside it goes
    ''' the closed locus of l against s from the observer's reference-frame table, using the same
    ''' index-range rules as the XYZ locus.
    ''' </summary>
    Private Shared Function DrawFRF(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim N As Int32
        Dim PenCD As New Pen(DC, 1.0!)
        Dim PS, PE, P0 As PointF
        Dim CInit, CFinal As Int32

        'Draw the frame
        PS.X = CentroXY.X
        PS.Y = CentroXY.Y
        PE.X = CentroXY.X
        PE.Y = CentroXY.Y - Scale
        ' The frame is built from four separate lines: up from CentroXY, right from it, then the
        ' right edge and the top edge.
        GP.DrawLine(PenCD, PS, PE)
        PS.X = CentroXY.X
        PS.Y = CentroXY.Y
        PE.X = CentroXY.X + Scale
        PE.Y = CentroXY.Y
        GP.DrawLine(PenCD, PS, PE)
        PS.X = CentroXY.X + Scale
        PS.Y = CentroXY.Y
        PE.X = CentroXY.X + Scale
        PE.Y = CentroXY.Y - Scale
        GP.DrawLine(PenCD, PS, PE)
        PS.X = CentroXY.X + Scale
        PS.Y = CentroXY.Y - Scale
        PE.X = CentroXY.X
        PE.Y = CentroXY.Y - Scale
        GP.DrawLine(PenCD, PS, PE)

        Dim FRF As SSFR.struct_FRF = CType(SSFR.FundamentalReferenceFrame(sObserver), SSFR.struct_FRF)

        ' Only the three LMS observer names set a range. Any other name leaves CInit and CFinal at
        ' 0, so the loop visits index 0 alone.
        Select Case sObserver
            Case "VOS LMS"
                CInit = 390
                CFinal = 780
            Case "SS2 LMS"
                CInit = 390
                CFinal = 780
            Case "SS10 LMS"
                CInit = 390
                CFinal = 780
        End Select

        Dim sj, si As Int32
        If CInit = 360 Then
            sj = 0
        ElseIf CInit = 390 Then
            ' Index n stands for 360 + n, so a start at 390 is index 30 and an end at 780 is index
            ' 420.
            sj = 30
        End If
        If CFinal = 780 Then
            si = 420
        ElseIf CFinal = 830 Then
            si = 470
        End If

        For N = sj To si
            PE.X = FRF.lcc(N)
            PE.Y = FRF.scc(N)
            PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
            If N = sj Then
                PS = PE
                P0 = PS
            Else
                GP.DrawLine(PenCD, PS, PE)
            End If
            GP.DrawLine(PenCD, PS, PE)
            PS = PE
        Next
        ' The closing segment runs back to the first point.
        GP.DrawLine(PenCD, PS, P0)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property FundamentalReferenceFrameBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawFRF(IBMP, CentroXY, sObserver, DrawColor, Scale)
        End Get
    End Property


    ''' <summary>
    ''' Transfers the Planck locus into the l, s frame. Each stored (x, y) point gets z = 1 - x - y
    ''' and is converted for the observer with ConvertxyzccTolmscc, and the l and s results are
    ''' joined as a polyline.
    ''' </summary>
    Private Shared Function DrawPLOnFRF(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PS, PE As PointF
        Dim PL As Planck.struct_PlanckLine = Planck.PlanckLine
        Dim PenPL As New Pen(Color.Black, 1.0!)
        Dim i As Int32
        Dim N As Int32 = PL.XPlanck.Length
        Dim LMSC As ColorSpace.struct_lmscc
        Dim xc, yc, zc As Single

        For i = 0 To N - 1
            xc = PL.XPlanck(i)
            yc = PL.YPlanck(i)
            zc = 1.0! - xc - yc
            ' The conversion receives the observer name along with the point, so the same Planck
            ' data yields different curves for different observers.
            LMSC = ColorSpace.ConvertxyzccTolmscc(sObserver, xc, yc, zc)
            PE.X = LMSC.lcc
            PE.Y = LMSC.scc
            PE = Matrix.ScaleAndTraslateP(PE, CentroXY, Scale)
            If i > 0 Then
                GP.DrawLine(PenPL, PS, PE)
            End If
            PS = PE
        Next

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property PlanckLineOnFRFBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawPLOnFRF(IBMP, CentroXY, sObserver, DrawColor, Scale)
        End Get
    End Property


    ''' <summary>
    ''' Shows the monitor primaries for an LMS observer in the l, s frame. The selected xy
    ''' chromaticities are converted like the Planck points and drawn as markers joined into a
    ''' triangle.
    ''' </summary>
    Private Shared Function DrawMGOnFRF(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DC As Color, ByVal Scale As Single) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics
        GP = Graphics.FromImage(NewBMP)

        Dim PenCD As New Pen(DC, 1.0!)
        Dim PR, PG, PB As PointF
        Dim xR, yR, xG, yG, xB, yB As Single
        Dim LMSC As ColorSpace.struct_lmscc

        Select Case sObserver
            Case "VOS LMS"
                xR = Monitor.f.Phosphores.xRVOS
                yR = Monitor.f.Phosphores.yRVOS
                xG = Monitor.f.Phosphores.xGVOS
                yG = Monitor.f.Phosphores.yGVOS
                xB = Monitor.f.Phosphores.xBVOS
                yB = Monitor.f.Phosphores.yBVOS
            Case "SS2 LMS"
                xR = Monitor.f.Phosphores.xRSS2
                yR = Monitor.f.Phosphores.yRSS2
                xG = Monitor.f.Phosphores.xGSS2
                yG = Monitor.f.Phosphores.yGSS2
                xB = Monitor.f.Phosphores.xBSS2
                yB = Monitor.f.Phosphores.yBSS2
            Case "SS10 LMS"
                xR = Monitor.f.Phosphores.xRSS10
                yR = Monitor.f.Phosphores.yRSS10
                xG = Monitor.f.Phosphores.xGSS10
                yG = Monitor.f.Phosphores.yGSS10
                xB = Monitor.f.Phosphores.xBSS10
                yB = Monitor.f.Phosphores.yBSS10
        End Select

        ' An unmatched observer name leaves all six inputs at 0, and they still go through the
        ' conversion.
        LMSC = ColorSpace.ConvertxyzccTolmscc(sObserver, xR, yR, 1.0! - xR - yR)
        PR.X = LMSC.lcc
        PR.Y = LMSC.scc
        LMSC = ColorSpace.ConvertxyzccTolmscc(sObserver, xG, yG, 1.0! - xG - yG)
        PG.X = LMSC.lcc
        PG.Y = LMSC.scc
        LMSC = ColorSpace.ConvertxyzccTolmscc(sObserver, xB, yB, 1.0! - xB - yB)
        PB.X = LMSC.lcc
        PB.Y = LMSC.scc

        PR = Matrix.ScaleAndTraslateP(PR, CentroXY, Scale)
        PG = Matrix.ScaleAndTraslateP(PG, CentroXY, Scale)
        PB = Matrix.ScaleAndTraslateP(PB, CentroXY, Scale)

        Dim Pen As Pen
        Dim Brush As SolidBrush

        Pen = New Pen(Color.Red, 4.0!)
        Brush = New SolidBrush(Color.Red)
        GP.DrawEllipse(Pen, PR.X - 2, PR.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PR.X - 2, PR.Y - 2, 4, 4)

        Pen = New Pen(Color.Green, 4.0!)
        Brush = New SolidBrush(Color.Green)
        GP.DrawEllipse(Pen, PG.X - 2, PG.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PG.X - 2, PG.Y - 2, 4, 4)

        Pen = New Pen(Color.Blue, 4.0!)
        Brush = New SolidBrush(Color.Blue)
        GP.DrawEllipse(Pen, PB.X - 2, PB.Y - 2, 4, 4)
        GP.FillEllipse(Brush, PB.X - 2, PB.Y - 2, 4, 4)

        GP.DrawLine(PenCD, PR.X, PR.Y, PG.X, PG.Y)
        GP.DrawLine(PenCD, PG.X, PG.Y, PB.X, PB.Y)
        GP.DrawLine(PenCD, PB.X, PB.Y, PR.X, PR.Y)

        GP.DrawImage(IBMP, 0, 0)

        Return NewBMP
    End Function

    Public Shared ReadOnly Property MonitorGammutOnFRFBMP(ByVal IBMP As Bitmap, ByVal CentroXY As PointF, ByVal sObserver As String, ByVal DrawColor As Color, ByVal Scale As Single) As Bitmap
        Get
            Return DrawMGOnFRF(IBMP, CentroXY, sObserver, DrawColor, Scale)
        End Get
    End Property

#End Region

End Class
