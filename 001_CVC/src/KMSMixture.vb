''' <summary>
''' Computes colors of pigments and pigment mixtures with the Kubelka-Munk model, reading color
''' matching functions per observer and illuminant and per-sample absorption and scattering values
''' from database tables held in shared DataSets. InitializeKMSMixture must run first: it loads the
''' two color matching tables and the pigment table, then uses them to build the 50% tints that
''' PigmentColor50 returns. GetPigment and the mixture functions share one path: mix absorption and
''' scattering linearly by concentration, turn K/S into reflectance, weight each sample by a color
''' matching row offset by two, sum to X, Y, Z, then hand off to ColorSpace and ReferenceWhite for
''' chromaticity and a monitor RGB color. The two-pigment functions return a strip of
''' concentrations, the four-pigment function a triangular grid with optional surface correction.
''' </summary>
Public Class KMSMixture

#Region "Declarations KMS O31W"

    ' DataSet with CIE cmf functions for D65, D55, IlluminantE, CWF, A and B 
    ' according CIE '31 observer
    '
    Private Shared DataSetKMScmf31 As DataSet
    '
    ' DataSet with CIE cmf functions for D65, D55, IlluminantE, CWF, A and B 
    ' according CIE '64 observer
    '
    Private Shared DataSetKMScmf64 As DataSet

#End Region

    ''' <summary>
    ''' Order matters: GetKMScmf and GetPigment read the DataSets loaded by the first two calls, and
    ''' GetAllPigmentsColor50 calls the mixture function, which uses both, so it has to come last.
    ''' </summary>
    Public Shared Sub InitializeKMSMixture()

        ' Store DataSetKMScmf31 and DataSetKMScmf64 from KMS O31W and KMS O64W
        '
        GetDSKMScmf()

        ' Store DataSetPigment with the Absorption and Scattering functions from KMS Pigment
        '
        GetDSKMSPigments()

        ' Store tPigmentColor50 with the 50% color of each Pigment
        '
        GetAllPigmentsColor50()

    End Sub

    Private Shared Sub GetDSKMScmf()

        ' Put the CIE cmf functions from different observers in DataSetKMScmf31
        '
        Dim sCmd As String = "SELECT [KMS O31W].* FROM [KMS O31W]"
        ' Each table holds rows for several illuminants; GetKMScmf picks them by the Ill column
        ' and reads columns 1 to 4 by position, so the column order of these tables matters.
        DataSetKMScmf31 = CVCDatabase.DoSelectQuery(sCmd)

        ' Put the CIE cmf functions from different observers in DataSetKMScmf64
        '
        sCmd = "SELECT [KMS O64W].* FROM [KMS O64W]"
        DataSetKMScmf64 = CVCDatabase.DoSelectQuery(sCmd)

    End Sub

    ''' <summary>
    ''' Returns the color matching rows for one observer and illuminant in view order, the order the
    ''' summing loops rely on when they pair pigment samples with these rows. Only the strings "CIE
    ''' '31" and "CIE '64" select a DataSet, so callers must pass one of these two.
    ''' </summary>
    Private Shared Function GetKMScmf(ByVal sObserver As String, ByVal sIlluminant As String) As struct_KMScmf

        ' Return the inputfunctions (x,y,z)
        '
        Dim dsKMScmf As DataSet
        Select Case sObserver
            Case "CIE '31"
                dsKMScmf = DataSetKMScmf31
            Case "CIE '64"
                dsKMScmf = DataSetKMScmf64
            Case Else
                dsKMScmf = Nothing
        End Select

        Dim dtKMScmf = New DataTable

        dtKMScmf = dsKMScmf.Tables(0)
        Dim dv As New DataView(dtKMScmf)
        ' The illuminant name is matched exactly against the Ill column, e.g. "D65".
        dv.RowFilter = "Ill='" & sIlluminant & "'"
        Dim i, imax As Integer
        imax = dv.Count()

        ' With no matching rows the function returns Nothing, which for this structure means a
        ' default value whose arrays are Nothing.
        If imax = 0 Or imax = 0 Then
            GetKMScmf = Nothing
        Else
            Dim tKMScmf As New struct_KMScmf(imax)

            ' The step is set to 10 here rather than derived from the wavelength column.
            tKMScmf.KMSWaveStep = 10

            For i = 0 To imax - 1
                tKMScmf.KMSWaveLength(i) = CType(dv(i)(1), Integer)
                ' The X, Y, Z values are kept as strings and converted to Double at each use in
                ' the summing loops.
                tKMScmf.KMSXcmf(i) = CType(dv(i)(2), String)
                tKMScmf.KMSYcmf(i) = CType(dv(i)(3), String)
                tKMScmf.KMSZcmf(i) = CType(dv(i)(4), String)
            Next i

            dtKMScmf = Nothing
            dv = Nothing

            GetKMScmf = tKMScmf
        End If

    End Function

#Region "DataSet KMS Pigments"

    ''' <summary>
    ''' Holds the KMS Pigment table; GetPigment filters its first table by the Pigment column and
    ''' reads absorption and scattering from columns 3 and 4 by position.
    ''' </summary>
    Private Shared DataSetPigment As DataSet

#End Region

    Private Shared Sub GetDSKMSPigments()

        ' Absorption and Scattering functions of all pigments
        '
        Dim sCmd As String = "SELECT [KMS Pigment].* FROM [KMS Pigment]"
        DataSetPigment = CVCDatabase.DoSelectQuery(sCmd)

    End Sub

    ''' <summary>
    ''' Computes the pigment anew on every read; nothing is cached between calls.
    ''' </summary>
    Public Shared ReadOnly Property Pigment(ByVal sObserver As String, ByVal sIlluminant As String, ByVal sPigment As String) As struct_Pigment

        Get
            ' Return a Pigment-structure
            '
            Pigment = GetPigment(sObserver, sIlluminant, sPigment)

        End Get

    End Property

    ''' <summary>
    ''' Builds the undiluted pigment: for each of its table rows it turns absorption K and
    ''' scattering S into reflectance, sums X, Y, Z against the color matching rows, and converts
    ''' them into the CIE systems and a monitor color. If no row matches sPigment it returns a
    ''' default structure with Nothing arrays; the mixture functions read AbsorptionP.Length, so
    ''' they need a pigment name that exists in the table.
    ''' </summary>
    Private Shared Function GetPigment(ByVal sObserver As String, ByVal sIlluminant As String, ByVal sPigment As String) As struct_Pigment

        ' Return a Pigment-structure
        '
        Dim tKMScmf As struct_KMScmf = GetKMScmf(sObserver, sIlluminant)

        Dim dtPigment = New DataTable

        dtPigment = DataSetPigment.Tables(0)
        Dim dv As New DataView(dtPigment)
        ' Rows are used in view order, which the pairing with the color matching rows below
        ' assumes to be the same wavelength order.
        dv.RowFilter = "Pigment='" & sPigment & "'"
        Dim i, imax As Integer
        Dim iWidth As Integer

        imax = dv.Count()
        If imax = 0 Or imax = 0 Then
            GetPigment = Nothing
        Else
            Dim tPigment As New struct_Pigment(imax)

            tPigment.NameP = sPigment

            If imax > 421 Then
                iWidth = 421
            Else
                iWidth = imax
            End If

            Dim dAbs As Single

            Dim X, Y, Z As Single
            For i = 0 To imax - 1

                tPigment.AbsorptionP(i) = CType(dv(i)(3), Single)

                tPigment.ScatteringP(i) = CType(dv(i)(4), Single)

                ' dAbs is the Kubelka-Munk ratio K/S; a zero scattering value makes it infinite,
                ' since Single division does not throw.
                dAbs = tPigment.AbsorptionP(i) / tPigment.ScatteringP(i)
                ' 1/(1 + a + sqrt(a² + 2a)) equals 1 + a - sqrt(a² + 2a), the reflectance of an
                ' opaque layer, written as a reciprocal so two nearly equal terms are not
                ' subtracted. For a = 0.5: sqrt(1.25) = 1.118, 1 + 0.5 + 1.118 = 2.618, R = 0.382;
                ' a = 0 gives R = 1.
                tPigment.ReflectionP(i) = 1 / (1 + dAbs + Math.Sqrt(Math.Pow(dAbs, 2) + 2 * dAbs))

                ' Pigment sample i is weighted by color matching row i + 2, so the illuminant
                ' needs at least two more rows than the pigment has samples; X, Y and Z are plain
                ' sums, not normalized here.
                X += tPigment.ReflectionP(i) * CType(tKMScmf.KMSXcmf(i + 2), Double)
                Y += tPigment.ReflectionP(i) * CType(tKMScmf.KMSYcmf(i + 2), Double)
                Z += tPigment.ReflectionP(i) * CType(tKMScmf.KMSZcmf(i + 2), Double)

            Next i

            tPigment.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(X, Y, Z)

            ' Get the RGB-factor for the used monitor
            '
            Dim tRW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sIlluminant)
            ' The factor is derived from the reference white X, Y, Z of the same observer and
            ' illuminant and is passed to every RGB conversion in this class.
            Dim RGBFactor As Single = ColorSpace.RGBFactor(sObserver, tRW.CIEColorSystems.XYZ.X, tRW.CIEColorSystems.XYZ.Y, tRW.CIEColorSystems.XYZ.Z)

            ' X,Y,Z to R,G,B
            '
            tPigment.RGBP = ColorSpace.ConvertXYZToRGBMonitor(sObserver, tPigment.CIEColorSystems.XYZ.X, tPigment.CIEColorSystems.XYZ.Y, tPigment.CIEColorSystems.XYZ.Z, RGBFactor)

            ' Color.FromArgb throws ArgumentException for components outside 0 to 255, so this
            ' relies on ConvertXYZToRGBMonitor returning values in that range.
            tPigment.ColorP = Color.FromArgb(tPigment.RGBP.R, tPigment.RGBP.G, tPigment.RGBP.B)

            ' The Faked flag from the RGB conversion is carried along so callers can tell
            ' converted colors apart.
            tPigment.FakedP = tPigment.RGBP.Faked

            GetPigment = tPigment

        End If


        dtPigment = Nothing
        dv = Nothing

    End Function

    ''' <summary>
    ''' Filled once by GetAllPigmentsColor50 and returned by PigmentColor50; before
    ''' InitializeKMSMixture runs its fields hold default values.
    ''' </summary>
    Private Shared tPigmentColor50 As struct_PigmentColor50

    ''' <summary>
    ''' Each pigment is mixed half and half with WHITE a under CIE '31 and D65 through the
    ''' six-argument GetKMS2PigmentsMixture, whose single result sits at index 0; WHITE a mixed with
    ''' itself therefore gives its own color.
    ''' </summary>
    Private Shared Sub GetAllPigmentsColor50()

        Dim strIM As struct_KMSMix2

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "WHITE a", "WHITE a", 50, 50)
        tPigmentColor50.WhiteaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.WhiteaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "WHITE b", "WHITE a", 50, 50)
        tPigmentColor50.WhitebPC.Color = strIM.ColorIM(0)
        tPigmentColor50.WhitebPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW a", "WHITE a", 50, 50)
        tPigmentColor50.YellowaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW b", "WHITE a", 50, 50)
        tPigmentColor50.YellowbPC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowbPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW c", "WHITE a", 50, 50)
        tPigmentColor50.YellowcPC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowcPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW d", "WHITE a", 50, 50)
        tPigmentColor50.YellowdPC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowdPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW e", "WHITE a", 50, 50)
        tPigmentColor50.YellowePC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowePC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW f", "WHITE a", 50, 50)
        tPigmentColor50.YellowfPC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowfPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW g", "WHITE a", 50, 50)
        tPigmentColor50.YellowgPC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowgPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "YELLOW h", "WHITE a", 50, 50)
        tPigmentColor50.YellowhPC.Color = strIM.ColorIM(0)
        tPigmentColor50.YellowhPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "ORANGE a", "WHITE a", 50, 50)
        tPigmentColor50.OrangeaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.OrangeaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "ORANGE b", "WHITE a", 50, 50)
        tPigmentColor50.OrangebPC.Color = strIM.ColorIM(0)
        tPigmentColor50.OrangebPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "ORANGE c", "WHITE a", 50, 50)
        tPigmentColor50.OrangecPC.Color = strIM.ColorIM(0)
        tPigmentColor50.OrangecPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "RED a", "WHITE a", 50, 50)
        tPigmentColor50.RedaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.RedaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "RED b", "WHITE a", 50, 50)
        tPigmentColor50.RedbPC.Color = strIM.ColorIM(0)
        tPigmentColor50.RedbPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "RED c", "WHITE a", 50, 50)
        tPigmentColor50.RedcPC.Color = strIM.ColorIM(0)
        tPigmentColor50.RedcPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "RED d", "WHITE a", 50, 50)
        tPigmentColor50.ReddPC.Color = strIM.ColorIM(0)
        tPigmentColor50.ReddPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "BORDEAUX a", "WHITE a", 50, 50)
        tPigmentColor50.BordeauxaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.BordeauxaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "BORDEAUX b", "WHITE a", 50, 50)
        tPigmentColor50.BordeauxbPC.Color = strIM.ColorIM(0)
        tPigmentColor50.BordeauxbPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "VIOLET a", "WHITE a", 50, 50)
        tPigmentColor50.VioletaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.VioletaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "VIOLET b", "WHITE a", 50, 50)
        tPigmentColor50.VioletbPC.Color = strIM.ColorIM(0)
        tPigmentColor50.VioletbPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "BLUE a", "WHITE a", 50, 50)
        tPigmentColor50.BlueaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.BlueaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "BLUE b", "WHITE a", 50, 50)
        tPigmentColor50.BluebPC.Color = strIM.ColorIM(0)
        tPigmentColor50.BluebPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "GREEN a", "WHITE a", 50, 50)
        tPigmentColor50.GreenaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.GreenaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "GREEN b", "WHITE a", 50, 50)
        tPigmentColor50.GreenbPC.Color = strIM.ColorIM(0)
        tPigmentColor50.GreenbPC.Faked = strIM.FakedIM(0)

        ' The black pigments are tinted with WHITE a too, so their stored colors are the 50%
        ' tints, not the pure pigments.
        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "BLACK a", "WHITE a", 50, 50)
        tPigmentColor50.BlackaPC.Color = strIM.ColorIM(0)
        tPigmentColor50.BlackaPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "BLACK b", "WHITE a", 50, 50)
        tPigmentColor50.BlackbPC.Color = strIM.ColorIM(0)
        tPigmentColor50.BlackbPC.Faked = strIM.FakedIM(0)

        strIM = GetKMS2PigmentsMixture("CIE '31", "D65", "BLACK c", "WHITE a", 50, 50)
        tPigmentColor50.BlackcPC.Color = strIM.ColorIM(0)
        tPigmentColor50.BlackcPC.Faked = strIM.FakedIM(0)

    End Sub

    ''' <summary>
    ''' Returns the structure by value, so callers get a copy and cannot change the shared one.
    ''' </summary>
    Public Shared ReadOnly Property PigmentColor50 As struct_PigmentColor50

        ' Return the structure with the 50% colors of all pigments
        '
        Get
            Return tPigmentColor50
        End Get
    End Property

    ''' <summary>
    ''' Computes eleven mixtures of two pigments, pigment 1 from 0% to 100% in 10% steps with
    ''' pigment 2 making up the rest, and stores per step the concentrations, ln(K/S) and
    ''' reflectance per sample, X, Y, Z, chromaticity and monitor color. The sample count comes from
    ''' pigment 1, so pigment 2 needs at least as many samples.
    ''' </summary>
    Public Shared Function GetKMS2PigmentsMixture(ByVal sObserver As String, ByVal sIlluminant As String, ByVal sPigment1 As String, ByVal sPigment2 As String) As struct_KMSMix2

        ' Arbitrary concentrations (I1Conc+I2Conc=1)
        '
        ' Get the Pigments
        '
        ' 1st
        '
        Dim tP1 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment1)

        Dim dA1(tP1.AbsorptionP.Length - 1) As Single
        Dim dS1(tP1.ScatteringP.Length - 1) As Single

        dA1 = tP1.AbsorptionP.Clone
        dS1 = tP1.ScatteringP.Clone

        ' 2nd
        '
        Dim tP2 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment2)

        Dim dA2(tP2.AbsorptionP.Length - 1) As Single
        Dim dS2(tP2.ScatteringP.Length - 1) As Single

        dA2 = tP2.AbsorptionP.Clone
        dS2 = tP2.ScatteringP.Clone

        Dim iTotaalAantal As Integer
        Dim iWidth As Integer
        iTotaalAantal = tP1.AbsorptionP.Length
        If iTotaalAantal > 421 Then
            iWidth = 421
        Else
            iWidth = iTotaalAantal
        End If

        Dim tKMScmf As struct_KMScmf = GetKMScmf(sObserver, sIlluminant)

        ' Eleven rows, one per step n = 0..10; the constructor does not reduce j, so ReflIM and
        ' LogFIM get iTotaalAantal + 1 columns and the last column stays 0.
        Dim tKMSMix As struct_KMSMix2 = New struct_KMSMix2(11, iTotaalAantal)
        tKMSMix.NameIM = sPigment1 & "  " & sPigment2

        Dim tRW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sIlluminant)
        Dim RGBFactor As Single = ColorSpace.RGBFactor(sObserver, tRW.CIEColorSystems.XYZ.X, tRW.CIEColorSystems.XYZ.Y, tRW.CIEColorSystems.XYZ.Z)

        ' Arbitrary concentration from 0% --> 100% with steps of 10%
        '
        Dim n, i As Integer
        Dim dI1Conc, dI2Conc As Single
        Dim dKStar, dSStar, dA As Single
        Dim X, Y, Z As Single
        For n = 0 To 10

            ' 0.1 * n is computed in Double and narrowed to Single, so n = 3 gives 0.3 and dI2Conc
            ' 0.7, up to Single rounding.
            dI1Conc = 0.1 * n
            dI2Conc = 1 - dI1Conc

            ' The sums are reset for each step because the inner loop accumulates into them.
            X = 0.0
            Y = 0.0
            Z = 0.0

            ' Wavelength
            '
            ' Absorption and scatter coefficient
            '
            tKMSMix.I1Conc(n) = dI1Conc
            tKMSMix.I2Conc(n) = dI2Conc

            For i = 0 To iTotaalAantal - 1

                ' Two-constant Kubelka-Munk mixing: mixture K and S are concentration-weighted
                ' sums. Example: K1 = 2, S1 = 1, K2 = 0, S2 = 1 at n = 3 give K* = 0.6, S* = 1,
                ' K/S = 0.6.
                dKStar = dI1Conc * dA1(i) + dI2Conc * dA2(i)
                dSStar = dI1Conc * dS1(i) + dI2Conc * dS2(i)
                dA = dKStar / dSStar

                ' Math.Log of a zero ratio gives negative infinity, e.g. where both absorptions
                ' are zero at a sample.
                tKMSMix.LogFIM(n, i) = Math.Log(dA)
                ' Reflection
                '
                dA = 1 / (1 + dA + Math.Sqrt(Math.Pow(dA, 2) + 2 * dA))
                ' dA now holds the reflectance, not K/S; for K/S = 0.6: sqrt(0.36 + 1.2) = 1.249,
                ' 1 + 0.6 + 1.249 = 2.849, R = 0.351.
                tKMSMix.ReflIM(n, i) = dA

                X += dA * CType(tKMScmf.KMSXcmf(i + 2), Double)
                Y += dA * CType(tKMScmf.KMSYcmf(i + 2), Double)
                Z += dA * CType(tKMScmf.KMSZcmf(i + 2), Double)

            Next i

            tKMSMix.XYZIM(n).X = X
            tKMSMix.XYZIM(n).Y = Y
            tKMSMix.XYZIM(n).Z = Z

            ' Chromaticity divides by X + Y + Z; a zero sum gives NaN, since Single division does
            ' not throw.
            tKMSMix.xyzccIM(n).xcc = X / (X + Y + Z)
            tKMSMix.xyzccIM(n).ycc = Y / (X + Y + Z)
            tKMSMix.xyzccIM(n).zcc = Z / (X + Y + Z)

            ' X,Y,Z to R,G,B
            '
            Dim tRGB As ColorSpace.struct_RGB = ColorSpace.ConvertXYZToRGBMonitor(sObserver, X, Y, Z, RGBFactor)

            ' One monitor color per concentration step, in step order matching I1Conc and I2Conc.
            tKMSMix.ColorIM(n) = Color.FromArgb(tRGB.R, tRGB.G, tRGB.B)
            tKMSMix.FakedIM(n) = tRGB.Faked

        Next n

        GetKMS2PigmentsMixture = tKMSMix


    End Function

    ''' <summary>
    ''' Computes one mixture at the given percentages with the same mixing, reflectance and summing
    ''' steps as the eleven-step overload, storing everything at index 0. The percentages are not
    ''' checked to add up to 100; 50 and 50 give concentrations 0.5 and 0.5 and a name ending in
    ''' "(50%,50%)".
    ''' </summary>
    Public Shared Function GetKMS2PigmentsMixture(ByVal sObserver As String, ByVal sIlluminant As String, ByVal sPigment1 As String, ByVal sPigment2 As String, ByVal iConcPigment1 As Integer, ByVal iConcPigment2 As Integer) As struct_KMSMix2

        ' Concentrations are percentages and iConcPig1+iConcPig2 = 100
        '
        Dim tP1 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment1)

        Dim dA1(tP1.AbsorptionP.Length - 1) As Single
        Dim dS1(tP1.ScatteringP.Length - 1) As Single

        dA1 = tP1.AbsorptionP.Clone
        dS1 = tP1.ScatteringP.Clone

        ' 2nd
        '
        Dim tP2 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment2)

        Dim dA2(tP2.AbsorptionP.Length - 1) As Single
        Dim dS2(tP2.ScatteringP.Length - 1) As Single

        dA2 = tP2.AbsorptionP.Clone
        dS2 = tP2.ScatteringP.Clone

        Dim iTotaalAantal As Integer
        Dim iWidth As Integer
        iTotaalAantal = tP1.AbsorptionP.Length
        If iTotaalAantal > 421 Then
            iWidth = 421
        Else
            iWidth = iTotaalAantal
        End If

        Dim tKMScmf As struct_KMScmf = GetKMScmf(sObserver, sIlluminant)

        Dim tKMSMix As struct_KMSMix2 = New struct_KMSMix2(1, iTotaalAantal)
        tKMSMix.NameIM = sPigment1 & "  " & sPigment2 & "(" & CType(iConcPigment1, String) & "%," & CType(iConcPigment2, String) & "%)"


        Dim n As Integer
        Dim dI1Conc, dI2Conc As Single
        Dim dKStar, dSStar, dA As Single
        Dim X, Y, Z As Single

        X = 0.0
        Y = 0.0
        Z = 0.0

        ' The / operator is floating division in Visual Basic, so 35 becomes 0.35, not 0.
        dI1Conc = CType(iConcPigment1 / 100, Single)
        dI2Conc = CType(iConcPigment2 / 100, Single)

        ' Wavelength
        '
        ' Absorption and scatter coefficient
        '
        tKMSMix.I1Conc(0) = dI1Conc
        tKMSMix.I2Conc(0) = dI2Conc

        ' Here n walks the samples, not concentration steps.
        For n = 0 To iTotaalAantal - 1

            dKStar = dI1Conc * dA1(n) + dI2Conc * dA2(n)
            dSStar = dI1Conc * dS1(n) + dI2Conc * dS2(n)
            dA = dKStar / dSStar

            tKMSMix.LogFIM(0, n) = Math.Log(dA)
            ' Reflection
            '
            dA = 1 / (1 + dA + Math.Sqrt(Math.Pow(dA, 2) + 2 * dA))
            tKMSMix.ReflIM(0, n) = dA

            X += dA * CType(tKMScmf.KMSXcmf(n + 2), Double)
            Y += dA * CType(tKMScmf.KMSYcmf(n + 2), Double)
            Z += dA * CType(tKMScmf.KMSZcmf(n + 2), Double)

        Next n

        tKMSMix.XYZIM(0).X = X
        tKMSMix.XYZIM(0).Y = Y
        tKMSMix.XYZIM(0).Z = Z

        tKMSMix.xyzccIM(0).xcc = X / (X + Y + Z)
        tKMSMix.xyzccIM(0).ycc = Y / (X + Y + Z)
        tKMSMix.xyzccIM(0).zcc = Z / (X + Y + Z)

        ' Unlike the eleven-step overload, the reference white and factor are fetched after the
        ' sums; they do not depend on them, so the order has no effect on the result.
        Dim tRW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sIlluminant)
        Dim RGBFactor As Single = ColorSpace.RGBFactor(sObserver, tRW.CIEColorSystems.XYZ.X, tRW.CIEColorSystems.XYZ.Y, tRW.CIEColorSystems.XYZ.Z)

        ' X,Y,Z to R,G,B
        '
        Dim tRGB As ColorSpace.struct_RGB = ColorSpace.ConvertXYZToRGBMonitor(sObserver, X, Y, Z, RGBFactor)

        tKMSMix.ColorIM(0) = Color.FromArgb(tRGB.R, tRGB.G, tRGB.B)
        tKMSMix.FakedIM(0) = tRGB.Faked

        GetKMS2PigmentsMixture = tKMSMix


    End Function

    ''' <summary>
    ''' Builds a triangular grid of four-pigment mixtures: pigment 4 is fixed at iPercPigment4
    ''' percent, pigments 1 to 3 share the remainder in 5% steps, and reflectance gets a Saunderson
    ''' surface correction from the refractive index with an optional specular part. Results are
    ''' indexed (pigment 2 step, pigment 1 step); the sample count comes from pigment 1, so the
    ''' other three pigments need at least as many samples.
    ''' </summary>
    Public Shared Function GetKMS4PigmentsMixture(ByVal sObserver As String, ByVal sIlluminant As String, ByVal sPigment1 As String, ByVal sPigment2 As String, ByVal sPigment3 As String, ByVal sPigment4 As String, ByVal iPercPigment4 As Integer, ByVal SpecularC As Boolean, ByVal dRefractionIndex As Single) As struct_KMSMix4

        ' Get the Pigments
        '
        ' 1st
        '
        Dim tP1 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment1)

        Dim dA1(tP1.AbsorptionP.Length - 1) As Single
        Dim dS1(tP1.ScatteringP.Length - 1) As Single

        dA1 = tP1.AbsorptionP.Clone
        dS1 = tP1.ScatteringP.Clone

        ' 2nd
        '
        Dim tP2 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment2)

        Dim dA2(tP2.AbsorptionP.Length - 1) As Single
        Dim dS2(tP2.ScatteringP.Length - 1) As Single

        dA2 = tP2.AbsorptionP.Clone
        dS2 = tP2.ScatteringP.Clone

        ' 3th
        '
        Dim tP3 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment3)

        Dim dA3(tP3.AbsorptionP.Length - 3) As Single
        Dim dS3(tP3.ScatteringP.Length - 3) As Single

        dA3 = tP3.AbsorptionP.Clone
        dS3 = tP3.ScatteringP.Clone

        ' 4th
        '
        Dim tP4 As struct_Pigment = GetPigment(sObserver, sIlluminant, sPigment4)

        Dim dA4(tP4.AbsorptionP.Length - 3) As Single
        Dim dS4(tP4.ScatteringP.Length - 3) As Single

        dA4 = tP4.AbsorptionP.Clone
        dS4 = tP4.ScatteringP.Clone

        Dim iTotaalAantal As Integer
        iTotaalAantal = tP1.AbsorptionP.Length

        Dim tKMScmf As struct_KMScmf = GetKMScmf(sObserver, sIlluminant)

        Dim tRW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sIlluminant)
        Dim RGBFactor As Single = ColorSpace.RGBFactor(sObserver, tRW.CIEColorSystems.XYZ.X, tRW.CIEColorSystems.XYZ.Y, tRW.CIEColorSystems.XYZ.Z)

        Dim dI1Conc, dI2Conc, dI3Conc, dI4Conc As Single

        Dim n, n4, n3, n2, n1 As Integer
        Dim dA, dS, dARefl As Single
        Dim X, Y, Z As Single

        ' Concentration Pigment 4
        '
        dI4Conc = CType(iPercPigment4 / 100, Single)

        ' Reflected Angle
        '
        Dim iSpecularC As Integer
        ' iSpecularC multiplies the surface reflectance term below: 1 adds it (specular included),
        ' 0 leaves it out.
        If SpecularC = False Then
            iSpecularC = 0
        Else
            iSpecularC = 1
        End If
        ' dg is a fixed internal reflectance for light inside the layer, used as k2 in the
        ' correction.
        Dim dg As Single = 0.4
        ' Fresnel reflectance at normal incidence, ((n - 1)/(n + 1))²; n = 1.5 gives 0.25 / 6.25 =
        ' 0.04.
        Dim dPs As Single = Math.Pow(dRefractionIndex - 1, 2) / Math.Pow(dRefractionIndex + 1, 2)

        ' A 21 by 21 grid; only cells with n1 + n of at most 20 are filled, the rest keep default
        ' values (empty color, False, 0).
        Dim tKMSMix As struct_KMSMix4 = New struct_KMSMix4(21, 21)
        tKMSMix.NameIM = sPigment1 & "  " & sPigment2 & "  " & sPigment3 & "  " & sPigment4

        For n = 0 To 20

            n4 = 20 - (n + 1)
            ' n3 = 21 - n, so the inner loop runs n1 = 0..20 - n and pigments 1 and 2 together
            ' never exceed the full 1-3 share.
            n3 = 22 - (n + 1)

            For n1 = 0 To n3 - 1

                ' Concentration Pigment 1,2,3
                '
                dI1Conc = CType(n * 0.05, Single)
                dI2Conc = CType(n1 * 0.05, Single)
                ' Pigment 3 takes what is left of the 1-3 share, e.g. n = 4 and n1 = 6 give 0.2,
                ' 0.3 and 0.5.
                dI3Conc = 1 - dI1Conc - dI2Conc

                ' Scaling by 1 - dI4Conc makes all four sum to 1: with iPercPigment4 = 20 the
                ' example becomes 0.16, 0.24, 0.40 and 0.20.
                dI1Conc = dI1Conc * (1 - dI4Conc)
                dI2Conc = dI2Conc * (1 - dI4Conc)
                dI3Conc = dI3Conc * (1 - dI4Conc)

                ' Indices are (n1, n), the pigment 2 step first, the same order used for every
                ' result array.
                tKMSMix.I1Conc(n1, n) = dI1Conc
                tKMSMix.I2Conc(n1, n) = dI2Conc
                tKMSMix.I3Conc(n1, n) = dI3Conc
                tKMSMix.I4Conc(n1, n) = dI4Conc

                X = 0.0
                Y = 0.0
                Z = 0.0

                For n2 = 0 To iTotaalAantal - 1
                    dA = dI1Conc * dA1(n2) + dI2Conc * dA2(n2) + dI3Conc * dA3(n2) + dI4Conc * dA4(n2)
                    dS = dI1Conc * dS1(n2) + dI2Conc * dS2(n2) + dI3Conc * dS3(n2) + dI4Conc * dS4(n2)
                    dA /= dS
                    ' Reflection
                    '
                    dARefl = 1 + dA + Math.Sqrt(Math.Pow(dA, 2) + 2 * dA)
                    dA = 1 / dARefl
                    ' Saunderson correction R' = k1 + (1 - k1)(1 - k2)R/(1 - k2 R) with k1 = dPs
                    ' and k2 = dg, k1 added only when specular is included. For R = 0.5 and dPs =
                    ' 0.04: 0.96 × 0.6 × 0.5 / 0.8 = 0.36, plus 0.04 gives 0.40.
                    dA = iSpecularC * dPs + ((1 - dPs) * (1 - dg) * dA / (1 - dg * dA))

                    X += dA * CType(tKMScmf.KMSXcmf(n2 + 2), Double)
                    Y += dA * CType(tKMScmf.KMSYcmf(n2 + 2), Double)
                    Z += dA * CType(tKMScmf.KMSZcmf(n2 + 2), Double)

                Next n2

                tKMSMix.XYZIM(n1, n).X = X
                tKMSMix.XYZIM(n1, n).Y = Y
                tKMSMix.XYZIM(n1, n).Z = Z

                tKMSMix.xyzccIM(n1, n).xcc = X / (X + Y + Z)
                tKMSMix.xyzccIM(n1, n).ycc = Y / (X + Y + Z)
                tKMSMix.xyzccIM(n1, n).zcc = Z / (X + Y + Z)

                ' X,Y,Z to R,G,B
                '
                Dim tRGB As ColorSpace.struct_RGB = ColorSpace.ConvertXYZToRGBMonitor(sObserver, X, Y, Z, RGBFactor)

                tKMSMix.ColorIM(n1, n) = Color.FromArgb(tRGB.R, tRGB.G, tRGB.B)
                ' ErrorL0 from the RGB conversion is stored next to Faked for each grid cell.
                tKMSMix.ErrorIM(n1, n) = tRGB.ErrorL0
                tKMSMix.FakedIM(n1, n) = tRGB.Faked

            Next n1

        Next n

        GetKMS4PigmentsMixture = tKMSMix


    End Function

#Region "Structures"

    ''' <summary>
    ''' Color matching rows for one observer and illuminant; the constructor allocates i entries
    ''' indexed 0 to i - 1.
    ''' </summary>
    Private Structure struct_KMScmf
        Dim KMSWaveLength() As Integer
        ''' <summary>
        ''' Stored as strings as read from the table and converted to Double where they are summed.
        ''' </summary>
        Dim KMSXcmf() As String
        Dim KMSYcmf() As String
        Dim KMSZcmf() As String
        Dim KMSWaveStep As Integer
        Public Sub New(ByVal i As Integer)

            Const iBegin As Integer = 0
            i = i - 1

            ReDim KMSWaveLength(iBegin To i)
            ReDim KMSXcmf(iBegin To i)
            ReDim KMSYcmf(iBegin To i)
            ReDim KMSZcmf(iBegin To i)

        End Sub
    End Structure

    ''' <summary>
    ''' One pigment: the three arrays hold one value per table row in row order, filled by
    ''' GetPigment, together with its X, Y, Z systems and monitor color.
    ''' </summary>
    Public Structure struct_Pigment
        Dim NameP As String
        Dim AbsorptionP() As Single
        Dim ScatteringP() As Single
        Dim ReflectionP() As Single
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim RGBP As ColorSpace.struct_RGB
        Dim ColorP As System.Drawing.Color
        Dim FakedP As Boolean
        Public Sub New(ByVal i As Integer)

            Const iBegin As Integer = 0
            i = i - 1

            ReDim AbsorptionP(iBegin To i)
            ReDim ScatteringP(iBegin To i)
            ReDim ReflectionP(iBegin To i)

        End Sub
    End Structure


    ''' <summary>
    ''' Results for a strip of two-pigment mixtures: the one-dimensional arrays have one entry per
    ''' concentration step, and ReflIM and LogFIM are indexed (step, sample).
    ''' </summary>
    Public Structure struct_KMSMix2
        Dim NameIM As String
        Dim ColorIM() As Color
        Dim FakedIM() As Boolean
        Dim XYZIM() As ColorSpace.struct_XYZ
        Dim xyzccIM() As ColorSpace.struct_xyzcc
        Dim ReflIM(,) As Single
        Dim LogFIM(,) As Single
        Dim I1Conc() As Single
        Dim I2Conc() As Single

        Public Sub New(ByVal i As Integer, ByVal j As Integer)

            Const iBegin As Integer = 0

            i = i - 1
            ReDim ColorIM(iBegin To i)
            ReDim FakedIM(iBegin To i)
            ReDim XYZIM(iBegin To i)
            ReDim xyzccIM(iBegin To i)
            ReDim ReflIM(iBegin To i, iBegin To j)
            ReDim LogFIM(iBegin To i, iBegin To j)
            ReDim I1Conc(iBegin To i)
            ReDim I2Conc(iBegin To i)


        End Sub
    End Structure

    ''' <summary>
    ''' Results for the four-pigment grid: every array is i by j, indexed (pigment 2 step, pigment 1
    ''' step) by GetKMS4PigmentsMixture.
    ''' </summary>
    Public Structure struct_KMSMix4
        Dim NameIM As String
        Dim ColorIM(,) As Color
        Dim XYZIM(,) As ColorSpace.struct_XYZ
        Dim xyzccIM(,) As ColorSpace.struct_xyzcc
        Dim ErrorIM(,) As Boolean
        Dim FakedIM(,) As Boolean
        Dim I1Conc(,) As Single
        Dim I2Conc(,) As Single
        Dim I3Conc(,) As Single
        Dim I4Conc(,) As Single

        Public Sub New(ByVal i As Integer, ByVal j As Integer)

            Const iBegin As Integer = 0

            i = i - 1
            j = j - 1
            ReDim ColorIM(iBegin To i, iBegin To j)
            ReDim XYZIM(iBegin To i, iBegin To j)
            ReDim xyzccIM(iBegin To i, iBegin To j)
            ReDim ErrorIM(iBegin To i, iBegin To j)
            ReDim FakedIM(iBegin To i, iBegin To j)
            ReDim I1Conc(iBegin To i, iBegin To j)
            ReDim I2Conc(iBegin To i, iBegin To j)
            ReDim I3Conc(iBegin To i, iBegin To j)
            ReDim I4Conc(iBegin To i, iBegin To j)

        End Sub
    End Structure

    ''' <summary>
    ''' One 50% tint with WHITE a per pigment name, filled field by field by GetAllPigmentsColor50.
    ''' </summary>
    Public Structure struct_PigmentColor50
        Dim WhiteaPC As ColorSpace.struct_ColorPlus
        Dim WhitebPC As ColorSpace.struct_ColorPlus
        Dim YellowaPC As ColorSpace.struct_ColorPlus
        Dim YellowbPC As ColorSpace.struct_ColorPlus
        Dim YellowcPC As ColorSpace.struct_ColorPlus
        Dim YellowdPC As ColorSpace.struct_ColorPlus
        Dim YellowePC As ColorSpace.struct_ColorPlus
        Dim YellowfPC As ColorSpace.struct_ColorPlus
        Dim YellowgPC As ColorSpace.struct_ColorPlus
        Dim YellowhPC As ColorSpace.struct_ColorPlus
        Dim OrangeaPC As ColorSpace.struct_ColorPlus
        Dim OrangebPC As ColorSpace.struct_ColorPlus
        Dim OrangecPC As ColorSpace.struct_ColorPlus
        Dim RedaPC As ColorSpace.struct_ColorPlus
        Dim RedbPC As ColorSpace.struct_ColorPlus
        Dim RedcPC As ColorSpace.struct_ColorPlus
        Dim ReddPC As ColorSpace.struct_ColorPlus
        Dim BordeauxaPC As ColorSpace.struct_ColorPlus
        Dim BordeauxbPC As ColorSpace.struct_ColorPlus
        Dim VioletaPC As ColorSpace.struct_ColorPlus
        Dim VioletbPC As ColorSpace.struct_ColorPlus
        Dim BlueaPC As ColorSpace.struct_ColorPlus
        Dim BluebPC As ColorSpace.struct_ColorPlus
        Dim GreenaPC As ColorSpace.struct_ColorPlus
        Dim GreenbPC As ColorSpace.struct_ColorPlus
        Dim BlackaPC As ColorSpace.struct_ColorPlus
        Dim BlackbPC As ColorSpace.struct_ColorPlus
        Dim BlackcPC As ColorSpace.struct_ColorPlus
    End Structure

#End Region

End Class
