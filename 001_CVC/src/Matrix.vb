''' <summary>
''' Builds and serves, per colour-matching observer, the 3x3 matrices that convert a monitor's RGB
''' to XYZ and back, and the share of luminance each primary contributes. It also supplies
''' projective matrices that map chromaticity points onto other diagrams. InitializeMatrix must run
''' before any getter is read. It calls BuildMatrix once for each of seven observer names; each call
''' reads primary and white chromaticities from Monitor.f.Phosphores and stores its results in the
''' shared fields for that name. The getters select by the same strings, accept "LMS" variants that
''' reuse the XYZ results, and return copies of the arrays. ProjectP and ScaleAndTraslateP then
''' carry a point through a chosen projection and onto drawing coordinates.
''' </summary>
Friend Class Matrix

#Region "Structures"

    ''' <summary>
    ''' Fractions of white luminance (Y) produced by the red, green and blue primaries at full
    ''' drive; BuildMatrix divides each by their sum, so the three add to 1.
    ''' </summary>
    Friend Structure struct_Luminance
        Friend Lr As Single
        Friend Lg As Single
        Friend Lb As Single
    End Structure

#End Region

#Region "Definitions"

    ''' <summary>
    ''' One luminance split per observer, filled by BuildMatrix; until then all three members read
    ''' 0.
    ''' </summary>
    Private Shared LCIE31 As struct_Luminance
    Private Shared LCIE64 As struct_Luminance
    Private Shared LCIESDO31 As struct_Luminance
    Private Shared LCIESDO64 As struct_Luminance
    Private Shared LVOS As struct_Luminance
    Private Shared LSS2 As struct_Luminance
    Private Shared LSS10 As struct_Luminance

#End Region

#Region "Class Objects"

    ''' <summary>
    ''' Declared 4x4 (bounds 0 to 3), but BuildMatrix replaces each with its own array whose used
    ''' cells are 0 to 2; before InitializeMatrix they are all-zero arrays.
    ''' </summary>
    Private Shared MCIE31XYZToRGB(3, 3) As Single
    Private Shared MCIE64XYZToRGB(3, 3) As Single
    Private Shared MCIESDO31XYZToRGB(3, 3) As Single
    Private Shared MCIESDO64XYZToRGB(3, 3) As Single
    Private Shared MVOSXYZToRGB(3, 3) As Single
    Private Shared MSS2XYZToRGB(3, 3) As Single
    Private Shared MSS10XYZToRGB(3, 3) As Single

    ''' <summary>
    ''' RGB-to-XYZ matrices: column j holds the XYZ of primary j at full drive, scaled so RGB
    ''' (1,1,1) yields the white point with Y = 1. Each is the inverse of the matching XYZ-to-RGB
    ''' field above.
    ''' </summary>
    Private Shared MCIE31RGBToXYZ(3, 3) As Single
    Private Shared MCIE64RGBToXYZ(3, 3) As Single
    Private Shared MCIESDO31RGBToXYZ(3, 3) As Single
    Private Shared MCIESDO64RGBToXYZ(3, 3) As Single
    Private Shared MVOSRGBToXYZ(3, 3) As Single
    Private Shared MSS2RGBToXYZ(3, 3) As Single
    Private Shared MSS10RGBToXYZ(3, 3) As Single

#End Region

#Region "Class Methods"

#Region "Public Methods"

    ''' <summary>
    ''' Call once after Monitor.f.Phosphores holds its chromaticities and before any property below
    ''' is read; calling it again recomputes everything from the current values.
    ''' </summary>
    Friend Shared Sub InitializeMatrix()
        BuildAllMatrix()
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' These seven names are the only ones BuildMatrix stores, and the getters' "LMS" aliases read
    ''' the XYZ entries built here.
    ''' </summary>
    Friend Shared Sub BuildAllMatrix()
        BuildMatrix("CIE '31")
        BuildMatrix("CIE '64")
        BuildMatrix("CIE SDO '31")
        BuildMatrix("CIE SDO '64")
        BuildMatrix("VOS XYZ")
        BuildMatrix("SS2 XYZ")
        BuildMatrix("SS10 XYZ")
    End Sub

    ''' <summary>
    ''' Builds both matrices and the luminance split for one observer. A name not listed leaves
    ''' every coordinate at 0, so the arithmetic yields non-finite values and the final Select
    ''' stores nothing.
    ''' </summary>
    Friend Shared Sub BuildMatrix(ByVal sObserver As String)

        Dim xR, yR, xG, yG, xB, yB, xW, yW, zR, zG, zB, zW As Single
        Dim MRGBToXYZ(,), MXYZToRGB(,), Norm, a11, a12, a13, a21, a22, a23, a31, a32, a33, a1, a2, a3, A, b2, b3 As Single
        Dim yyy As Single

        Select Case sObserver
            Case "CIE '31"
                xR = Monitor.f.Phosphores.xRCIE31 : yR = Monitor.f.Phosphores.yRCIE31
                xG = Monitor.f.Phosphores.xGCIE31 : yG = Monitor.f.Phosphores.yGCIE31
                xB = Monitor.f.Phosphores.xBCIE31 : yB = Monitor.f.Phosphores.yBCIE31
                xW = Monitor.f.Phosphores.xWCIE31 : yW = Monitor.f.Phosphores.yWCIE31
            Case "CIE '64"
                xR = Monitor.f.Phosphores.xRCIE64 : yR = Monitor.f.Phosphores.yRCIE64
                xG = Monitor.f.Phosphores.xGCIE64 : yG = Monitor.f.Phosphores.yGCIE64
                xB = Monitor.f.Phosphores.xBCIE64 : yB = Monitor.f.Phosphores.yBCIE64
                xW = Monitor.f.Phosphores.xWCIE64 : yW = Monitor.f.Phosphores.yWCIE64
            Case "CIE SDO '31"
                xR = Monitor.f.Phosphores.xRCIESDO31 : yR = Monitor.f.Phosphores.yRCIESDO31
                xG = Monitor.f.Phosphores.xGCIESDO31 : yG = Monitor.f.Phosphores.yGCIESDO31
                xB = Monitor.f.Phosphores.xBCIESDO31 : yB = Monitor.f.Phosphores.yBCIESDO31
                xW = Monitor.f.Phosphores.xWCIESDO31 : yW = Monitor.f.Phosphores.yWCIESDO31
            Case "CIE SDO '64"
                xR = Monitor.f.Phosphores.xRCIESDO64 : yR = Monitor.f.Phosphores.yRCIESDO64
                xG = Monitor.f.Phosphores.xGCIESDO64 : yG = Monitor.f.Phosphores.yGCIESDO64
                xB = Monitor.f.Phosphores.xBCIESDO64 : yB = Monitor.f.Phosphores.yBCIESDO64
                xW = Monitor.f.Phosphores.xWCIESDO64 : yW = Monitor.f.Phosphores.yWCIESDO64
            Case "VOS XYZ"
                xR = Monitor.f.Phosphores.xRVOS : yR = Monitor.f.Phosphores.yRVOS
                xG = Monitor.f.Phosphores.xGVOS : yG = Monitor.f.Phosphores.yGVOS
                xB = Monitor.f.Phosphores.xBVOS : yB = Monitor.f.Phosphores.yBVOS
                xW = Monitor.f.Phosphores.xWVOS : yW = Monitor.f.Phosphores.yWVOS
            Case "SS2 XYZ"
                xR = Monitor.f.Phosphores.xRSS2 : yR = Monitor.f.Phosphores.yRSS2
                xG = Monitor.f.Phosphores.xGSS2 : yG = Monitor.f.Phosphores.yGSS2
                xB = Monitor.f.Phosphores.xBSS2 : yB = Monitor.f.Phosphores.yBSS2
                xW = Monitor.f.Phosphores.xWSS2 : yW = Monitor.f.Phosphores.yWSS2
            Case "SS10 XYZ"
                xR = Monitor.f.Phosphores.xRSS10 : yR = Monitor.f.Phosphores.yRSS10
                xG = Monitor.f.Phosphores.xGSS10 : yG = Monitor.f.Phosphores.yGSS10
                xB = Monitor.f.Phosphores.xBSS10 : yB = Monitor.f.Phosphores.yBSS10
                xW = Monitor.f.Phosphores.xWSS10 : yW = Monitor.f.Phosphores.yWSS10
        End Select

        ' Chromaticities sum to 1, so z is implied; for example, white (0.3, 0.4) gives zW = 0.3.
        zR = 1 - xR - yR : zG = 1 - xG - yG : zB = 1 - xB - yB : zW = 1 - xW - yW

        ' Turns the white chromaticity into XYZ with Y = 1: continuing the example, X = 0.3/0.4 =
        ' 0.75 and Z = 0.3/0.4 = 0.75. Both divisions must run before yW is overwritten with 1.
        xW = xW / yW : zW = zW / yW : yW = 1

        'Colores primarios de tubo
        ReDim MRGBToXYZ(3, 3)
        ' New arrays on every call are needed because the shared fields end up holding these same
        ' references, not copies.
        ReDim MXYZToRGB(3, 3)

        'Primera Fila
        a11 = xR : a12 = xG : a13 = xB
        'Segunda Fila
        a21 = yR : a22 = yG : a23 = yB
        'Tercera Fila
        a31 = zR : a32 = zG : a33 = zB
        ' Determinant of the primaries' chromaticity matrix (columns R, G, B), expanded along the
        ' first column. Collinear primaries make it 0, and Single division then gives infinities
        ' or NaN instead of an exception.
        Norm = a11 * (a22 * a33 - a32 * a23) - a21 * (a12 * a33 - a32 * a13) + a31 * (a12 * a23 - a22 * a13)

        ' Cramer's rule for P·(A, b2, b3) = white XYZ: this numerator is the determinant with the
        ' red column replaced by the white point. A, b2 and b3 say how much of each primary's (x,
        ' y, z) is needed for full RGB to add up to white.
        a1 = xW * (a22 * a33 - a32 * a23)
        a1 = a1 - yW * (a12 * a33 - a32 * a13)
        a1 = a1 + zW * (a12 * a23 - a22 * a13)
        A = a1 / Norm

        ' Same rule with the green column replaced by the white point.
        a2 = xR * (yW * a33 - zW * a23)
        a2 = a2 - yR * (xW * a33 - zW * a13)
        a2 = a2 + zR * (xW * a23 - yW * a13)
        b2 = a2 / Norm

        ' Same rule with the blue column replaced by the white point.
        a3 = xR * (a22 * zW - a32 * yW)
        a3 = a3 - yR * (a12 * zW - a32 * xW)
        a3 = a3 + zR * (a12 * yW - a22 * xW)
        b3 = a3 / Norm

        ' Scales each column of P by its primary's factor, so MRGBToXYZ times (1,1,1) equals (xW,
        ' 1, zW).
        MRGBToXYZ(0, 0) = a11 * A
        MRGBToXYZ(0, 1) = a12 * b2
        MRGBToXYZ(0, 2) = a13 * b3

        MRGBToXYZ(1, 0) = a21 * A
        MRGBToXYZ(1, 1) = a22 * b2
        MRGBToXYZ(1, 2) = a23 * b3

        MRGBToXYZ(2, 0) = a31 * A
        MRGBToXYZ(2, 1) = a32 * b2
        MRGBToXYZ(2, 2) = a33 * b3

        ' Determinant of MRGBToXYZ, again by first-column expansion, needed to invert it.
        Norm = (MRGBToXYZ(0, 0) * (MRGBToXYZ(1, 1) * MRGBToXYZ(2, 2) - MRGBToXYZ(2, 1) * MRGBToXYZ(1, 2))) + (MRGBToXYZ(1, 0) * (MRGBToXYZ(2, 1) * MRGBToXYZ(0, 2) - MRGBToXYZ(0, 1) * MRGBToXYZ(2, 2))) + (MRGBToXYZ(2, 0) * (MRGBToXYZ(0, 1) * MRGBToXYZ(1, 2) - MRGBToXYZ(1, 1) * MRGBToXYZ(0, 2)))

        ' Inverse as adjugate over determinant: entry (i,j) is the cofactor of (j,i), with signs
        ' alternating in a checkerboard.
        MXYZToRGB(0, 0) = ((MRGBToXYZ(1, 1) * MRGBToXYZ(2, 2) - MRGBToXYZ(1, 2) * MRGBToXYZ(2, 1)) / Norm)
        MXYZToRGB(1, 0) = -((MRGBToXYZ(1, 0) * MRGBToXYZ(2, 2) - MRGBToXYZ(1, 2) * MRGBToXYZ(2, 0)) / Norm)
        MXYZToRGB(2, 0) = ((MRGBToXYZ(1, 0) * MRGBToXYZ(2, 1) - MRGBToXYZ(2, 0) * MRGBToXYZ(1, 1)) / Norm)

        MXYZToRGB(0, 1) = -((MRGBToXYZ(0, 1) * MRGBToXYZ(2, 2) - MRGBToXYZ(0, 2) * MRGBToXYZ(2, 1)) / Norm)
        MXYZToRGB(1, 1) = ((MRGBToXYZ(0, 0) * MRGBToXYZ(2, 2) - MRGBToXYZ(0, 2) * MRGBToXYZ(2, 0)) / Norm)
        MXYZToRGB(2, 1) = -((MRGBToXYZ(0, 0) * MRGBToXYZ(2, 1) - MRGBToXYZ(0, 1) * MRGBToXYZ(2, 0)) / Norm)

        MXYZToRGB(0, 2) = ((MRGBToXYZ(0, 1) * MRGBToXYZ(1, 2) - MRGBToXYZ(1, 1) * MRGBToXYZ(0, 2)) / Norm)
        MXYZToRGB(1, 2) = -((MRGBToXYZ(0, 0) * MRGBToXYZ(1, 2) - MRGBToXYZ(0, 2) * MRGBToXYZ(1, 0)) / Norm)
        MXYZToRGB(2, 2) = ((MRGBToXYZ(0, 0) * MRGBToXYZ(1, 1) - MRGBToXYZ(0, 1) * MRGBToXYZ(1, 0)) / Norm)

        ' Row 1 gives the Y each primary contributes; its sum is white's Y, which is 1 by
        ' construction apart from rounding, and dividing by it keeps Lr+Lg+Lb at 1. Example: a row
        ' of (0.2, 0.7, 0.1) gives Lr = 0.2.
        yyy = MRGBToXYZ(1, 0) + MRGBToXYZ(1, 1) + MRGBToXYZ(1, 2)

        ' Stores the local arrays by reference in the observer's fields; the getters clone them,
        ' so callers cannot alter these.
        Select Case sObserver
            Case "CIE '31"
                MCIE31XYZToRGB = MXYZToRGB
                MCIE31RGBToXYZ = MRGBToXYZ
                LCIE31 = New struct_Luminance
                LCIE31.Lr = MRGBToXYZ(1, 0) / yyy
                LCIE31.Lg = MRGBToXYZ(1, 1) / yyy
                LCIE31.Lb = MRGBToXYZ(1, 2) / yyy
            Case "CIE '64"
                MCIE64XYZToRGB = MXYZToRGB
                MCIE64RGBToXYZ = MRGBToXYZ
                LCIE64 = New struct_Luminance
                LCIE64.Lr = MRGBToXYZ(1, 0) / yyy
                LCIE64.Lg = MRGBToXYZ(1, 1) / yyy
                LCIE64.Lb = MRGBToXYZ(1, 2) / yyy
            Case "CIE SDO '31"
                MCIESDO31XYZToRGB = MXYZToRGB
                MCIESDO31RGBToXYZ = MRGBToXYZ
                LCIESDO31 = New struct_Luminance
                LCIESDO31.Lr = MRGBToXYZ(1, 0) / yyy
                LCIESDO31.Lg = MRGBToXYZ(1, 1) / yyy
                LCIESDO31.Lb = MRGBToXYZ(1, 2) / yyy
            Case "CIE SDO '64"
                MCIESDO64XYZToRGB = MXYZToRGB
                MCIESDO64RGBToXYZ = MRGBToXYZ
                LCIESDO64 = New struct_Luminance
                LCIESDO64.Lr = MRGBToXYZ(1, 0) / yyy
                LCIESDO64.Lg = MRGBToXYZ(1, 1) / yyy
                LCIESDO64.Lb = MRGBToXYZ(1, 2) / yyy
            Case "VOS XYZ"
                MVOSXYZToRGB = MXYZToRGB
                MVOSRGBToXYZ = MRGBToXYZ
                LVOS = New struct_Luminance
                LVOS.Lr = MRGBToXYZ(1, 0) / yyy
                LVOS.Lg = MRGBToXYZ(1, 1) / yyy
                LVOS.Lb = MRGBToXYZ(1, 2) / yyy
            Case "SS2 XYZ"
                MSS2XYZToRGB = MXYZToRGB
                MSS2RGBToXYZ = MRGBToXYZ
                LSS2 = New struct_Luminance
                LSS2.Lr = MRGBToXYZ(1, 0) / yyy
                LSS2.Lg = MRGBToXYZ(1, 1) / yyy
                LSS2.Lb = MRGBToXYZ(1, 2) / yyy
            Case "SS10 XYZ"
                MSS10XYZToRGB = MXYZToRGB
                MSS10RGBToXYZ = MRGBToXYZ
                LSS10 = New struct_Luminance
                LSS10.Lr = MRGBToXYZ(1, 0) / yyy
                LSS10.Lg = MRGBToXYZ(1, 1) / yyy
                LSS10.Lb = MRGBToXYZ(1, 2) / yyy
        End Select

    End Sub

#End Region

#Region "Friend Methods"

    ''' <summary>
    ''' Returns a copy, so callers may modify the result freely. An LMS name maps to the XYZ matrix
    ''' of the same observer, and any other unknown name returns Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property MatrixXYZToRGB(ByVal sObserver As String) As Single(,)
        Get
            Select Case sObserver
                Case "CIE '31" : Return MCIE31XYZToRGB.Clone
                Case "CIE '64" : Return MCIE64XYZToRGB.Clone
                Case "CIE SDO '31" : Return MCIESDO31XYZToRGB.Clone
                Case "CIE SDO '64" : Return MCIESDO64XYZToRGB.Clone
                Case "VOS XYZ", "VOS LMS" : Return MVOSXYZToRGB.Clone
                Case "SS2 XYZ", "SS2 LMS" : Return MSS2XYZToRGB.Clone
                Case "SS10 XYZ", "SS10 LMS" : Return MSS10XYZToRGB.Clone
                Case Else : Return Nothing
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Same lookup as MatrixXYZToRGB but for the forward direction, with Nothing for unknown names.
    ''' </summary>
    Friend Shared ReadOnly Property MatrixRGBToXYZ(ByVal sObserver As String) As Single(,)
        Get
            Select Case sObserver
                Case "CIE '31" : Return MCIE31RGBToXYZ.Clone
                Case "CIE '64" : Return MCIE64RGBToXYZ.Clone
                Case "CIE SDO '31" : Return MCIESDO31RGBToXYZ.Clone
                Case "CIE SDO '64" : Return MCIESDO64RGBToXYZ.Clone
                Case "VOS XYZ", "VOS LMS" : Return MVOSRGBToXYZ.Clone
                Case "SS2 XYZ", "SS2 LMS" : Return MSS2RGBToXYZ.Clone
                Case "SS10 XYZ", "SS10 LMS" : Return MSS10RGBToXYZ.Clone
                Case Else : Return Nothing
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Unlike the matrix getters, an unknown name falls through with no Return, which gives a
    ''' zeroed structure instead of Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property Luminance(ByVal sObserver As String) As struct_Luminance
        Get
            Select Case sObserver
                Case "CIE '31" : Return LCIE31
                Case "CIE '64" : Return LCIE64
                Case "CIE SDO '31" : Return LCIESDO31
                Case "CIE SDO '64" : Return LCIESDO64
                Case "VOS XYZ", "VOS LMS" : Return LVOS
                Case "SS2 XYZ", "SS2 LMS" : Return LSS2
                Case "SS10 XYZ", "SS10 LMS" : Return LSS10
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Returns a 4x4 array filled at 1-based indices 1 to 3, unlike the conversion matrices' 0 to
    ''' 2, and ProjectP reads it the same way. Rows 1 and 2 are numerator coefficients and row 3 the
    ''' denominator for a point (x, y, 1). An unmatched Choice leaves every cell 0.
    ''' </summary>
    Friend Shared Function GetProjectionMatrix(ByVal Choice As String) As Single(,)
        Dim MMs(3, 3) As Single
        Dim r_max, r_min, g_max As Single
        ' Nothing, or either CIE 1931 xy name, selects the identity; ProjectP then returns (x, y)
        ' unchanged because the denominator is 1.
        If Choice = "(x,y) CIE (1931)" Or Choice = "CIE '31" Or Choice = Nothing Then
            r_max = 450 : r_min = 200 : g_max = 400
            MMs(1, 1) = 1 : MMs(1, 2) = 0 : MMs(1, 3) = 0
            MMs(2, 1) = 0 : MMs(2, 2) = 1 : MMs(2, 3) = 0
            MMs(3, 1) = 0 : MMs(3, 2) = 0 : MMs(3, 3) = 1
        End If
        If Choice = "(r,g) CIE (1931)" Then
            r_max = 200 : r_min = 350 : g_max = 410
            MMs(1, 1) = 2.83267 : MMs(1, 2) = -0.428419 : MMs(1, 3) = -0.46809
            MMs(2, 1) = -0.6039 : MMs(2, 2) = 1.33765 : MMs(2, 3) = 0.08875
            MMs(3, 1) = 1.22477 : MMs(3, 2) = -0.11439 : MMs(3, 3) = 0.629871
        End If
        If Choice = "Judd (1935)" Then
            r_max = 500 : r_min = 50 : g_max = 400
            MMs(1, 1) = 2.776 : MMs(1, 2) = 2.1543 : MMs(1, 3) = -0.1192
            MMs(2, 1) = -2.9446 : MMs(2, 2) = 5.0322 : MMs(2, 3) = 0.8283
            MMs(3, 1) = -1 : MMs(3, 2) = 6.3553 : MMs(3, 3) = 1.5405
        End If
        If Choice = "Breckenridge-Schaub (1939)" Then
            r_max = 500 : r_min = 336 : g_max = 150
            MMs(1, 1) = -0.7403 : MMs(1, 2) = -1.35203 : MMs(1, 3) = 0.70001
            MMs(2, 1) = 3.197 : MMs(2, 2) = -1.55045 : MMs(2, 3) = -0.54884
            MMs(3, 1) = 1 : MMs(3, 2) = -7.05336 : MMs(3, 3) = -1.64023
        End If
        If Choice = "Farnsworth (1944)" Then
            r_max = 400 : r_min = 200 : g_max = 400
            MMs(1, 1) = 0.66 : MMs(1, 2) = 0 : MMs(1, 3) = 0
            MMs(2, 1) = 0 : MMs(2, 2) = 1.2666 : MMs(2, 3) = 0
            MMs(3, 1) = 0 : MMs(3, 2) = 1 : MMs(3, 3) = 0.2666
        End If
        If Choice = "Hunter (1941)" Then
            r_max = 500 : r_min = 280 : g_max = 150
            MMs(1, 1) = 2.4266 : MMs(1, 2) = -1.3631 : MMs(1, 3) = -0.3214
            MMs(2, 1) = 0.571 : MMs(2, 2) = 1.2447 : MMs(2, 3) = -0.5708
            MMs(3, 1) = 1 : MMs(3, 2) = 2.2633 : MMs(3, 3) = 1.1054
        End If
        If Choice = "MacAdam (1937)" Then
            r_max = 1000 : r_min = 20 : g_max = 400
            MMs(1, 1) = 4 : MMs(1, 2) = 0 : MMs(1, 3) = 0
            MMs(2, 1) = 0 : MMs(2, 2) = 6 : MMs(2, 3) = 0
            MMs(3, 1) = -2 : MMs(3, 2) = 12 : MMs(3, 3) = 3
        End If
        If Choice = "Neugebauer (1949)" Then
            r_max = 1000 : r_min = 220 : g_max = 400
            MMs(1, 1) = 4.421 : MMs(1, 2) = -2.5263 : MMs(1, 3) = -0.6316
            MMs(2, 1) = -0.6316 : MMs(2, 2) = 2.2105 : MMs(2, 3) = 0.9473
            MMs(3, 1) = -2 : MMs(3, 2) = 12 : MMs(3, 3) = 3
        End If
        If Choice = "OSA (1963)" Then
            r_max = 600 : r_min = 50 : g_max = 400
            MMs(1, 1) = 0.4661 : MMs(1, 2) = 0.1593 : MMs(1, 3) = 0
            MMs(2, 1) = 0 : MMs(2, 2) = 0.6581 : MMs(2, 3) = 0
            MMs(3, 1) = -0.1574 : MMs(3, 2) = 1 : MMs(3, 3) = 0.2424
        End If
        If Choice = "Sugiyama-Fukuda (1959)" Then
            r_max = 800 : r_min = 200 : g_max = 410
            MMs(1, 1) = 0.23 : MMs(1, 2) = 0 : MMs(1, 3) = 0
            MMs(2, 1) = 0 : MMs(2, 2) = 0.6 : MMs(2, 3) = 0
            MMs(3, 1) = -0.038 : MMs(3, 2) = 1 : MMs(3, 3) = 0.163
        End If
        ' Worked through ProjectP: (x, y) = (0.3, 0.3) gives a denominator of -0.6 + 3.6 + 3 = 6,
        ' so the result is 1.2/6 = 0.2 and 2.7/6 = 0.45.
        If Choice = "(u',v') CIE (1976)" Then
            r_max = 650 : r_min = 100 : g_max = 410
            MMs(1, 1) = 4 : MMs(1, 2) = 0 : MMs(1, 3) = 0
            MMs(2, 1) = 0 : MMs(2, 2) = 9 : MMs(2, 3) = 0
            MMs(3, 1) = -2 : MMs(3, 2) = 12 : MMs(3, 3) = 3
        End If
        Return MMs
    End Function

#End Region

#End Region

#Region "Projection"

    ''' <summary>
    ''' Applies MTR as a projective transform of (P.X, P.Y, 1) and divides by the third row's
    ''' result. A zero denominator, such as one from an all-zero matrix, gives infinite or NaN
    ''' coordinates.
    ''' </summary>
    Friend Shared Function ProjectP(ByVal P As PointF, ByVal MTR As Single(,)) As PointF
        Dim x, y, r As Single
        ProjectP = New PointF
        r = MTR(3, 1) * P.X + MTR(3, 2) * P.Y + MTR(3, 3)
        x = MTR(1, 1) * P.X + MTR(1, 2) * P.Y + MTR(1, 3)
        y = MTR(2, 1) * P.X + MTR(2, 2) * P.Y + MTR(2, 3)
        ProjectP.X = x / r
        ProjectP.Y = y / r
    End Function

    ''' <summary>
    ''' Places a projected point for drawing: Scale stretches it, CentroXY marks the origin, and Y
    ''' is subtracted because drawing Y grows downward. Example: (0.2, 0.45) with centre (100, 400)
    ''' and scale 500 becomes (200, 175).
    ''' </summary>
    Friend Shared Function ScaleAndTraslateP(ByVal P As PointF, ByVal CentroXY As PointF, ByVal Scale As Single) As PointF
        Return New PointF(CentroXY.X + P.X * Scale, CentroXY.Y - P.Y * Scale)
    End Function

#End Region

End Class
