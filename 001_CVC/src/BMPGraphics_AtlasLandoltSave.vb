' Adds three more features to the shared bitmap class: an axis pair with arrowheads and evenly
' spaced ticks, a two-tone field with a ring-shaped C figure, and wrappers over Bitmap.Save. The
' drawing routines use the same layering as the rest of the class, drawing first and placing IBMP
' on top, and they dispose their Graphics objects before returning. A structure holds a named set
' of default plot colours.
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Imaging


Partial Public Class BMPGraphics


    ''' <param name="IBMP">Input bitmap.</param>
    ''' <param name="OriginX">X position for origin.</param>
    ''' <param name="OriginY">Y position for origin.</param>
    ''' <param name="LengthWidth">Length of first square in horizontal direction.</param>
    ''' <param name="LengthHeight">Length of first square in vertical direction.</param>
    ''' <param name="NumberStepX">Number for squares in horizontal direction.</param>
    ''' <param name="NumberStepY">Number for squares in vertical direction.</param>
    ''' <param name="TickX">Tick in horizontal direction.</param>
    ''' <param name="TickY">Tick in vertical direction.</param>
    ''' <param name="Gap">Gap to separate the Tick</param>
    ''' <param name="AxisColor">Color for the gap.</param>
    ''' <param name="ReverseY">Direction of Y axis</param>
    ''' <param name="OffsetFirsTick">Offset in the first tick.</param>
    Private Shared Function DrawAtlasAxis(ByVal IBMP As Bitmap, ByVal OriginX As Single, ByVal OriginY As Single, _
                                          ByVal LengthWidth As Single, ByVal LengthHeight As Single, _
                                          ByVal NumberStepX As Integer, ByVal NumberStepY As Integer, _
                                          ByVal TickX As Single, ByVal TickY As Single, ByVal Gap As Integer, _
                                          ByVal AxisColor As Color, ByVal ReverseY As Boolean, ByVal OffsetFirsTick As Integer) As Bitmap

        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)

        Dim i, j, k, vyo, vyf, vxo, vxf, vyc, vxc As Integer

        Dim GPen As Pen = New Pen(AxisColor)


        'Vertical Axis
        vxo = CInt(OriginX)
        vyo = CInt(OriginY)
        ' The vertical axis rises LengthHeight pixels above the origin, since screen y grows
        ' downward.
        GP.DrawLine(GPen, vxo, vyo, vxo, vyo - LengthHeight)
        ' ReverseY puts the arrowhead at the origin with its tip pointing down. Otherwise a V with
        ' its tip at the top end points up.
        If ReverseY Then
            GP.DrawLine(GPen, vxo, vyo, vxo - 4, vyo - 4)
            GP.DrawLine(GPen, vxo, vyo, vxo + 4, vyo - 4)
        Else
            GP.DrawLine(GPen, vxo, vyo - LengthHeight, vxo - 4, vyo - LengthHeight + 4)
            GP.DrawLine(GPen, vxo, vyo - LengthHeight, vxo + 4, vyo - LengthHeight + 4)
        End If

        'Horizontal Axis
        GP.DrawLine(GPen, vxo, vyo, vxo + LengthWidth, vyo)
        ' The arrowhead at the right end of the horizontal axis reaches 4 pixels back along the
        ' axis and 4 pixels to each side.
        GP.DrawLine(GPen, vxo + LengthWidth, vyo, vxo + LengthWidth - 4, vyo - 4)
        GP.DrawLine(GPen, vxo + LengthWidth, vyo, vxo + LengthWidth - 4, vyo + 4)


        'Draw ticks
        vyc = vyo - 4
        vyf = vyo + 4

        For k = 0 To NumberStepX
            ' Tick k sits at origin + OffsetFirsTick + k * (TickX + Gap) + Gap / 2, and
            ' NumberStepX + 1 ticks are drawn because k starts at 0. Example: origin 10, offset 5,
            ' TickX 20 and Gap 4 give x = 17, 41, 65 and so on. CInt rounds halves to the even
            ' neighbour, which matters when Gap is odd.
            vxc = CInt(vxo + OffsetFirsTick + k * (TickX + Gap) + Gap / 2)
            vxf = CInt(vxo + OffsetFirsTick + k * (TickX + Gap) + Gap / 2)
            GP.DrawLine(GPen, vxc, vyc, vxf, vyf)
        Next

        vxc = vxo - 4
        vxf = vxo + 4
        For j = 0 To NumberStepY
            ' The vertical ticks mirror the horizontal ones, counting upward from the origin with
            ' TickY as the spacing term, and each is 8 pixels wide across the axis.
            vyc = CInt(vyo - OffsetFirsTick - j * (TickY + Gap) - Gap / 2)
            vyf = CInt(vyo - OffsetFirsTick - j * (TickY + Gap) - Gap / 2)
            GP.DrawLine(GPen, vxc, vyc, vxf, vyf)
        Next

        GP.DrawImage(IBMP, 0, 0)
        GPen.Dispose()
        GP.Dispose()

        Return NewBMP
    End Function


    Public Shared ReadOnly Property AtlasAxis(ByVal IBMP As Bitmap, ByVal OriginX As Single, ByVal OriginY As Single, _
                                          ByVal LengthWidth As Single, ByVal LengthHeight As Single, _
                                          ByVal NumberStepX As Integer, ByVal NumberStepY As Integer, _
                                          ByVal TickX As Single, ByVal TickY As Single, ByVal Gap As Integer, _
                                          ByVal AxisColor As Color, ByVal ReverseY As Boolean, ByVal OffsetFirsTick As Integer) As Bitmap
        Get
            Return DrawAtlasAxis(IBMP, OriginX, OriginY, LengthWidth, LengthHeight, NumberStepX, NumberStepY, TickX, TickY, Gap, AxisColor, ReverseY, OffsetFirsTick)
        End Get


    End Property


    ''' <summary>
    ''' Paints the upper half of the bitmap in UpC and the lower half in LwC. A ring of outer radius
    ''' 240 and inner radius 130 pixels is then painted about the bitmap's centre. Finally a
    ''' 60-pixel-tall strip over the ring's left side is repainted in the two half colours, which
    ''' opens the gap of the C.
    ''' </summary>
    Private Shared Function DrawLandoltC(ByVal IBMP As Bitmap, ByVal UpC As Color, ByVal LwC As Color, ByVal CC As Color) As Bitmap
        Dim NewBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim GP As Graphics = Graphics.FromImage(NewBMP)


        Dim hr, hp, x, y, CXY, xi, xs, ya, yb, yg, yf As Integer
        Dim LupRR, LlwRR, LcirRR, LcirRE As RectangleF
        Dim LCS As New Drawing2D.GraphicsPath

        ' All sizes are fixed in pixels, so the whole ring fits only when the bitmap is at least
        ' 480 pixels wide and tall.
        hr = CInt(IBMP.Height / 2)
        CXY = IBMP.Width
        yg = 130
        yf = 240
        yb = 60
        LupRR = New RectangleF(0, 0, CXY, hr)
        LlwRR = New RectangleF(0, hr, CXY, hr)
        Dim Brush As SolidBrush = New SolidBrush(UpC)
        GP.FillRectangle(Brush, LupRR)
        Brush.Dispose()
        Brush = New SolidBrush(LwC)
        GP.FillRectangle(Brush, LlwRR)
        Brush.Dispose()


        ' The inner arc is added with a negative sweep in the same figure. Under the path's
        ' default alternate fill, the inner disc stays unfilled and only the ring is painted.
        LCS.AddArc(CInt(CXY / 2 - yf), hr - yf, 2 * yf, 2 * yf, 0, 360)
        LCS.AddArc(CInt(CXY / 2 - yg), hr - yg, 2 * yg, 2 * yg, 0, -360)
        LCS.CloseFigure()
        Brush = New SolidBrush(CC)
        GP.FillPath(Brush, LCS)
        Brush.Dispose()
        LCS.Dispose()

        ' Each strip runs from the ring's outer left edge to the centre, 30 pixels above or below
        ' the midline. Each uses the colour of the half it lies in, so the gap blends into the
        ' background.
        LcirRE = New RectangleF(CInt(CXY / 2 - yf), CInt(hr - yb / 2), yf, CInt(yb / 2))
        LcirRR = New RectangleF(CInt(CXY / 2 - yf), hr, yf, CInt(yb / 2))
        Brush = New SolidBrush(UpC)
        GP.FillRectangle(Brush, LcirRE)
        Brush.Dispose()
        Brush = New SolidBrush(LwC)
        GP.FillRectangle(Brush, LcirRR)
        Brush.Dispose()


        ' IBMP still goes on top, so the figure shows only where IBMP is transparent.
        GP.DrawImage(IBMP, 0, 0)
        GP.Dispose()
        Return NewBMP
    End Function

    Public Shared ReadOnly Property LandoltC(ByVal IBMP As Bitmap, ByVal UpperColor As Color, ByVal LowerColor As Color, ByVal LandoltCColor As Color) As Bitmap
        Get
            Return DrawLandoltC(IBMP, UpperColor, LowerColor, LandoltCColor)
        End Get
    End Property


    ''' <summary>
    ''' Without a format argument, the encoding is chosen from the image itself, not from the file
    ''' name's extension.
    ''' </summary>
    Public Shared Sub SaveBMPGraphics(ByVal IBMP As Bitmap, ByVal sSavePathFileName As String)
        IBMP.Save(sSavePathFileName)        
    End Sub

    ''' <summary>
    ''' The format is given explicitly, independent of the file name.
    ''' </summary>
    Public Shared Sub SaveBMPGraphics(ByVal IBMP As Bitmap, ByVal sSavePathFileName As String, ByVal IFormat As Imaging.ImageFormat)
        IBMP.Save(sSavePathFileName, IFormat)
    End Sub

    Public Shared Sub SaveBMPGraphics( _
        ByVal IBMP As Bitmap, _
        ByVal sSavePathFileName As String, _
        ByVal ICodec As Imaging.ImageCodecInfo, _
        ByVal ICodecParams As Imaging.EncoderParameters _
    )
        IBMP.Save(sSavePathFileName, ICodec, ICodecParams)
    End Sub

    ''' <summary>
    ''' Bundle of named plot colours. Only the constructor that takes a name fills it; a
    ''' default-initialised value has Nothing arrays and empty colours.
    ''' </summary>
    Public Structure struct_PBColorDefault

        Public PBName As String
        Public BackGround As Color
        Public MainWavelength As Color
        Public Wavelength360And780 As Color
        Public Spectrum() As Color
        Public outSpectrum() As Color
        Public LagrangeInterpolation() As Color

        Public Sub New(ByVal sName As String)

            ' ReDim (10) gives 11 entries, indices 0 to 10. Only 0 to 8 are assigned below, so
            ' entries 9 and 10 keep the default Color value, whose IsEmpty is true; that is the
            ' same test DrawRW uses to switch to spectral colours.
            ReDim Spectrum(10)
            ReDim outSpectrum(10)
            ReDim LagrangeInterpolation(10)

            PBName = sName
            BackGround = Color.White
            MainWavelength = Color.DarkGray
            Wavelength360And780 = Color.Black

            Spectrum(0) = Color.OrangeRed
            Spectrum(1) = Color.PaleTurquoise
            Spectrum(2) = Color.PaleGoldenrod
            Spectrum(3) = Color.LightGreen
            Spectrum(4) = Color.LightSalmon
            Spectrum(5) = Color.LightSkyBlue
            Spectrum(6) = Color.LightYellow
            Spectrum(7) = Color.LightSeaGreen
            Spectrum(8) = Color.LightPink
            outSpectrum(0) = Color.Red
            outSpectrum(1) = Color.Turquoise
            outSpectrum(2) = Color.Goldenrod
            outSpectrum(3) = Color.Green
            outSpectrum(4) = Color.Salmon
            outSpectrum(5) = Color.SkyBlue
            outSpectrum(6) = Color.Yellow
            outSpectrum(7) = Color.SeaGreen
            outSpectrum(8) = Color.Pink

            LagrangeInterpolation(0) = Color.DarkRed
            LagrangeInterpolation(1) = Color.DarkTurquoise
            LagrangeInterpolation(2) = Color.DarkGoldenrod
            LagrangeInterpolation(3) = Color.DarkGreen
            LagrangeInterpolation(4) = Color.DarkSalmon
            LagrangeInterpolation(5) = Color.SkyBlue
            LagrangeInterpolation(6) = Color.Gold
            LagrangeInterpolation(7) = Color.DarkSeaGreen
            LagrangeInterpolation(8) = Color.DeepPink

        End Sub

    End Structure


End Class
