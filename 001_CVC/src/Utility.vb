''' <summary>
''' Gathers shared helpers for the colour program: converting arrays between Integer and Single,
''' looking up wavelengths and checking spectra for negative values, computing tristimulus XYZ, and
''' loading a saved file into a form. Both XYZ routines resample the input spectrum onto a 360 to
''' 780 grid with Spectrum.GetLagrangeInterpolation followed by Spectrum.SubsampleSpectrum. They
''' fetch observer tables from CMFCC.CMF and sum products index by index. The reference-white
''' overload of XYZNSLObjectFromSpectrum looks up the white spectrum and passes it to the spectrum
''' overload. OpenCVCFile reads fields strictly in file order and hands them to frmDE or frmColor
''' depending on the first field; all members are Shared and the class holds no fields.
''' </summary>
Public Class Utility

    '-----------------------------------------------------------------------------------------------------
    'This method will change a integer array to a single array...
    Public Shared Function ConvertFIntegerToSingle(ByVal FI() As Integer) As Single()
        '
        ' Move the data
        '
        Dim n As Integer
        Dim i2 As Integer
        Dim result() As Single
        ' An empty input gives n = 0, and ReDim to 0 To -1 yields an empty array, so the loop runs
        ' zero times; a Nothing input fails at FI.Length.
        n = FI.Length
        ReDim result(0 To n - 1)
        i2 = n - 1
        For i = 0 To i2
            ' Each Integer widens implicitly to Single, which holds integers exactly only up to
            ' 2^24 in magnitude, so 16777217 becomes 16777216.
            result(i) = FI(i)
        Next
        Return result
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method will change a single array to a integer array...
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function ConvertFSingleToInteger(ByVal FS() As Single) As Integer()
        '
        ' Move and round the data
        Dim n As Integer
        Dim result() As Integer
        ' As in the method above, an empty input returns an empty array and Nothing fails at the
        ' Length call.
        n = FS.Length
        '
        ReDim result(0 To n - 1)
        For i = 0 To n - 1
            ' CInt rounds to the nearest integer and sends exact halves to the even neighbour, so
            ' 2.5 becomes 2 and 3.5 becomes 4; a value outside the Integer range raises
            ' OverflowException.
            result(i) = CInt(FS(i))
        Next
        Return result
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method will find the index for a certain wavelength value...
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function FindWavelengthIndex(ByVal WLs() As Integer, ByVal WavelengthValue As Integer) As Integer
        Dim length As Integer
        Dim WL As Integer
        Dim eindindex As Integer
        ' -1 is the result when no element equals WavelengthValue, so callers must test for it
        ' before using the result as an index.
        eindindex = -1
        length = WLs.Length
        For k = 0 To length - 1
            WL = WLs(k)
            If WL = WavelengthValue Then
                eindindex = k
                ' Returning at the first match means that with duplicates the lowest index wins,
                ' e.g. WLs = {380, 390, 390} with 390 gives 1.
                Return eindindex
            End If
        Next
        Return eindindex
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method will find negative values...
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function FindNegativeValue(ByVal P() As Single) As Boolean
        Dim i, length As Integer
        Dim Exceeds As Boolean
        Exceeds = False
        length = P.Length
        ' The loop does not stop at the first negative; the result is True if any element is below
        ' zero and False for an empty array.
        For i = 0 To length - 1
            If P(i) < 0 Then 'values are in %R or %T, smaller than 0 is not possible
                Exceeds = True
            End If
        Next
        Return Exceeds
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method will find negative values...
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function FindNegativeValue(ByVal Wl() As Single, ByVal P() As Single, ByVal Wlstart As Integer, ByVal Wlend As Integer) As Boolean
        Dim i, length As Integer
        Dim Exceeds As Boolean
        Exceeds = False
        length = P.Length
        ' The loop length comes from P while Wl is read at the same index, so Wl needs at least as
        ' many elements as P.
        For i = 0 To length - 1
            ' Both bounds are inclusive: with Wlstart 400 and Wlend 700, entries at exactly 400 or
            ' 700 are checked and 399 is not; VB's And evaluates both comparisons.
            If Wl(i) >= Wlstart And Wl(i) <= Wlend Then
                If P(i) < 0 Then 'values are in %R or %T, smaller than 0 is not possible
                    Exceeds = True
                End If
            End If
        Next
        Return Exceeds
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method converts a XYZ value for a CMF...
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function XYZLightSourceFromSpectrum(ByVal sObserver As String, _
                                                      ByVal LightSource As Spectrum.struct_Spectrum, _
                                                      ByVal Only400700 As Boolean) As ColorSpace.struct_XYZ
        Dim XYZ As ColorSpace.struct_XYZ
        Dim SameWL As Spectrum.struct_Spectrum

        Dim WL, WLen, indstart, indend As Integer 'indstart, indend: integer values begin endpoint...
        Dim XL, YL, ZL, ZoneYL As Single
        Dim StartWavelength As Integer
        Dim EndWavelength As Integer

        'calculate subsample by using the Lagrange method...
        'Begin and EndWavelength from the Lightsource should be decreased or increased to a integer value...
        If LightSource.Value(0) > 360 Then
            StartWavelength = 360
        Else
            StartWavelength = CInt(LightSource.Value(0))
        End If
        'EndWavelength
        If LightSource.Value(LightSource.Value.Length - 1) > 780 Then
            EndWavelength = CInt(LightSource.Value(LightSource.Value.Length - 1))
        Else
            EndWavelength = 780
        End If
        ' Interpolation runs over the widened range and SubsampleSpectrum then trims it to 360 to
        ' 780; the loop below reads the CMF tables and the spectrum at the same index, so both are
        ' used as if on this one grid.
        SameWL = Spectrum.GetLagrangeInterpolation(LightSource, StartWavelength, EndWavelength)
        SameWL = Spectrum.SubsampleSpectrum(SameWL, 360, 780)

        WLen = SameWL.WaveLength.Length

        Dim CMF As CMFCC.struct_CMF
        CMF = CMFCC.CMF(sObserver)

        ' Compute XYZ values...
        '
        If Only400700 Then
            indstart = 40 : indend = 340
        Else
            indstart = 0 : indend = WLen - 1
        End If

        XL = 0 : YL = 0 : ZL = 0 : ZoneYL = 0
        For WL = indstart To indend
            XL = XL + CMF.Xcmf(WL) * SameWL.Value(WL)
            YL = YL + CMF.Ycmf(WL) * SameWL.Value(WL)
            ZL = ZL + CMF.Zcmf(WL) * SameWL.Value(WL)
            ZoneYL = ZoneYL + CMF.Ycmf(WL)
        Next

        ' ZoneYL is set to one hundredth of the summed Y, so the divisions below scale Y to 100
        ' and X and Z in proportion: sums X = 47.5 and Y = 50 give ZoneYL = 0.5, X = 95 and Y =
        ' 100. A zero Y sum gives Infinity or NaN in Single arithmetic, not an exception.
        ZoneYL = YL / 100

        XL = XL / ZoneYL
        YL = YL / ZoneYL
        ZL = ZL / ZoneYL

        XYZ.X = XL
        XYZ.Y = YL
        XYZ.Z = ZL

        Return XYZ
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method converts a XYZ value for a NSLObject from a certain referencewhite and CMF....
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function XYZNSLObjectFromSpectrum(ByVal sObserver As String, _
                                                 ByVal sReferenceWhite As String, _
                                                 ByVal OpaqueSource As Spectrum.struct_Spectrum, _
                                                 ByVal Only400700 As Boolean) As ColorSpace.struct_XYZ
        Dim XYZ As ColorSpace.struct_XYZ

        Dim RefWhite As ReferenceWhite.struct_ReferenceWhite
        ' The white is looked up by observer and name together, and its Spectrum field goes to the
        ' overload below, which does all the computation.
        RefWhite = Global.CVC.ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        XYZ = XYZNSLObjectFromSpectrum(sObserver, RefWhite.Spectrum, OpaqueSource, Only400700)
        Return XYZ
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method converts a XYZ value for a NSLObject from a certain referencewhite and CMF....
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function XYZNSLObjectFromSpectrum(ByVal sObserver As String, _
                                                 ByVal SpectrumReferenceWhite As Spectrum.struct_Spectrum, _
                                                 ByVal OpaqueSource As Spectrum.struct_Spectrum, _
                                                 ByVal Only400700 As Boolean) As ColorSpace.struct_XYZ
        Dim XYZ As ColorSpace.struct_XYZ
        Dim SummationObject As Spectrum.struct_Spectrum
        Dim SameWL As Spectrum.struct_Spectrum

        Dim WL, WLen, indstart, indend As Integer 'indstart, indend: integer values begin endpoint...
        Dim XL, YL, ZL, ZoneYL As Single
        Dim StartWavelength As Integer
        Dim EndWavelength As Integer

        'calculate subsample by using the Lagrange method...
        'Begin and EndWavelength from the Lightsource should be decreased or increased to a integer value...
        If OpaqueSource.Value(0) > 360 Then
            StartWavelength = 360
        Else
            StartWavelength = CInt(OpaqueSource.Value(0))
        End If
        'EndWavelength
        If OpaqueSource.Value(OpaqueSource.Value.Length - 1) > 780 Then
            EndWavelength = CInt(OpaqueSource.Value(OpaqueSource.Value.Length - 1))
        Else
            EndWavelength = 780
        End If
        SameWL = Spectrum.GetLagrangeInterpolation(OpaqueSource, StartWavelength, EndWavelength)
        SameWL = Spectrum.SubsampleSpectrum(SameWL, 360, 780)

        ' The reference white is interpolated straight onto 360 to 780 without the subsample step
        ' applied to the sample, and is then read with the same index WL as the sample and the CMF
        ' tables.
        SummationObject = Spectrum.GetLagrangeInterpolation(SpectrumReferenceWhite, 360, 780) 'spectrumobject in horizon mode...
        WLen = SameWL.WaveLength.Length

        Dim CMF As CMFCC.struct_CMF
        CMF = CMFCC.CMF(sObserver)

        ' So, we are dealing with an opaque...
        ' Compute XYZ values...
        '
        If Only400700 Then
            indstart = 40 : indend = 340
        Else
            indstart = 0 : indend = WLen - 1
        End If

        XL = 0 : YL = 0 : ZL = 0 : ZoneYL = 0
        For WL = indstart To indend
            XL = XL + CMF.Xcmf(WL) * SummationObject.Value(WL) * SameWL.Value(WL)
            YL = YL + CMF.Ycmf(WL) * SummationObject.Value(WL) * SameWL.Value(WL)
            ZL = ZL + CMF.Zcmf(WL) * SummationObject.Value(WL) * SameWL.Value(WL)
            ' ZoneYL sums the y curve weighted by the white alone, so a sample of constant value v
            ' comes out with Y = v: a reflectance of 100 everywhere gives Y = 100, and one of 1
            ' gives Y = 1.
            ZoneYL = ZoneYL + CMF.Ycmf(WL) * SummationObject.Value(WL)
        Next

        ' If ZoneYL is zero, these divisions give Infinity or NaN in Single arithmetic rather than
        ' raising an exception.
        XL = XL / ZoneYL
        YL = YL / ZoneYL
        ZL = ZL / ZoneYL

        XYZ.X = XL
        XYZ.Y = YL
        XYZ.Z = ZL

        Return XYZ
    End Function
    '-----------------------------------------------------------------------------------------------------
    'This method opens a CVC file...
    '-----------------------------------------------------------------------------------------------------
    Public Shared Sub OpenCVCFile(ByVal sOpenFilePath As String)

        'XYZ...
        Dim X1 As Single
        Dim Y1 As Single
        Dim Z1 As Single

        Dim SpectrumKind As Single
        Dim Distance As Single 'distance from LSB or BW
        Dim Angle As Single

        Dim ShowXYZ As Integer
        Dim ShowLABLUV As Integer 'showLABLUV
        Dim Showuv As Integer 'show uv, only  for uvp diagrams...

        'DIN99 or OSA or NCS or OSTW...
        Dim Coord1 As Single
        Dim Coord2 As Single
        Dim Coord3 As Single

        Dim ElemX As Single
        Dim ElemY As Single
        Dim ElemZ As Single

        'for DE....
        Dim CMCl As Single
        Dim CMCc As Single
        Dim CIE94kL As Single
        Dim CIE94kC As Single
        Dim CIE94kH As Single
        Dim CIEDE00kL As Single
        Dim CIEDE00kC As Single
        Dim CIEDE00kH As Single

        ' Both forms are created up front, but only the one chosen by the first field is
        ' initialised and shown.
        Dim newfrmColor As New frmColor
        Dim newfrmDE As New frmDE

        Dim Filenumber As Integer
        ' The fixed number 1 identifies the open file in every Input call and in FileClose.
        Filenumber = 1

        'will open IO file...
        FileOpen(Filenumber, sOpenFilePath, OpenMode.Input, OpenAccess.Read)
        Try

        Dim DEsetting As ColorSpace.struct_DESetting
        Dim ReferenceXYZ As ColorSpace.struct_XYZ

        Dim sFrmName As String = ""
        Dim sSpectrumName As String = ""
        Dim sLine As String = ""
        Dim sType As String = ""
        Dim sNotation As String = ""

        ' Input reads the fields in sequence, so the order of these calls must match the order in
        ' which the file was written; sLine takes a field whose value is never used and is reused
        ' the same way below.
        Input(Filenumber, sFrmName)
        Input(Filenumber, sSpectrumName)
        Input(Filenumber, sLine)

        ' SpectrumKind, Distance and Angle pass unchanged to whichever form is initialised.
        Input(Filenumber, SpectrumKind)
        Input(Filenumber, Distance)
        Input(Filenumber, Angle)
        Input(Filenumber, sLine)

        Input(Filenumber, X1)
        Input(Filenumber, Y1)
        Input(Filenumber, Z1)

        Dim SampleIOXYZ As ColorSpace.struct_XYZ

        SampleIOXYZ.X = X1
        SampleIOXYZ.Y = Y1
        SampleIOXYZ.Z = Z1


        ' The first field decides the layout of the rest: "DE" is followed by a reference XYZ and
        ' eight weighting factors, and any other value by the display flags and notation for
        ' frmColor.
        If sFrmName = "DE" Then
            'read the referencewhite....
            Input(Filenumber, ElemX)
            Input(Filenumber, ElemY)
            Input(Filenumber, ElemZ)

            ReferenceXYZ.X = ElemX
            ReferenceXYZ.Y = ElemY
            ReferenceXYZ.Z = ElemZ

            'read the color difference....
            Input(Filenumber, sLine)

            Input(Filenumber, CMCl)
            Input(Filenumber, CMCc)
            Input(Filenumber, CIE94kL)

            Input(Filenumber, CIE94kC)
            Input(Filenumber, CIE94kH)
            Input(Filenumber, CIEDE00kL)
            Input(Filenumber, CIEDE00kC)
            Input(Filenumber, CIEDE00kH)


            ' The eight factors are gathered into one DESetting structure so InitializefrmDE
            ' receives them as a single argument.
            DEsetting.CMCl = CMCl
            DEsetting.CMCc = CMCc
            DEsetting.CIE94kL = CIE94kL

            DEsetting.CIE94kC = CIE94kC
            DEsetting.CIE94kH = CIE94kH
            DEsetting.CIEDE00kL = CIEDE00kL
            DEsetting.CIEDE00kC = CIEDE00kC
            DEsetting.CIEDE00kH = CIEDE00kH

            newfrmDE.InitializefrmDE(sSpectrumName, _
                                                          SpectrumKind, _
                                                          Distance, _
                                                          Angle, _
                                                          SampleIOXYZ, _
                                                          ReferenceXYZ, _
                                                          DEsetting)

            ' Show does not block, so control returns here and the Finally block closes the file
            ' while the form stays open.
            newfrmDE.Show()
            newfrmDE.BringToFront()
            newfrmDE.Focus()
        Else 'as usual...
            Input(Filenumber, sLine)

            Input(Filenumber, ShowXYZ)

            ' CBool turns the Integer flags from the file into Booleans: 0 gives False and any
            ' other value True.
            newfrmColor.ShowXYZ = CBool(ShowXYZ)

            Input(Filenumber, ShowLABLUV)
            ' For the three XYZ-named spectra the file holds no uv flag and no notation block, and
            ' the second flag drives ShowLMS instead of ShowLABLUV.
            If sSpectrumName <> "VOS XYZ" And _
                sSpectrumName <> "SS2 XYZ" And _
                sSpectrumName <> "SS10 XYZ" Then
                Input(Filenumber, Showuv)
                newfrmColor.ShowXYZ = CBool(ShowXYZ)
                newfrmColor.ShowLABLUV = CBool(ShowLABLUV)
                newfrmColor.Showuv = CBool(Showuv)
                'Local coordinate system / distance LSB/Bw / coordinatesystem / value / Type if ColorSpace = vos/ativ / CMFCC / Beginspectrum / Byte
                Input(Filenumber, sLine)
                Input(Filenumber, sType)

                ' The single letter picks the notation block: M reads one string, D and O three
                ' numbers, N a string and two numbers, W a number and a string; any other letter
                ' reads nothing more and calls no Write method.
                If sType = "M" Then
                    Input(Filenumber, sNotation)
                    newfrmColor.WriteMunsell(sNotation)
                ElseIf sType = "D" Then
                    Input(Filenumber, Coord1)
                    Input(Filenumber, Coord2)
                    Input(Filenumber, Coord3)

                    newfrmColor.WriteDIN(Coord1, Coord2, Coord3)
                ElseIf sType = "O" Then
                    Input(Filenumber, Coord1)
                    Input(Filenumber, Coord2)
                    Input(Filenumber, Coord3)

                    newfrmColor.WriteOSA(Coord1, Coord2, Coord3)
                ElseIf sType = "N" Then
                    ' In this branch the NCS string goes into sNotation, and Coord1 keeps whatever
                    ' value it already held.
                    Input(Filenumber, sNotation)
                    Input(Filenumber, Coord2)
                    Input(Filenumber, Coord3)

                    newfrmColor.WriteNCS(sNotation, Coord2, Coord3)
                ElseIf sType = "W" Then
                    Input(Filenumber, Coord2)
                    Input(Filenumber, sNotation)
                    ' CInt rounds the Single read into Coord2 before WriteOSTW, with exact halves
                    ' going to the even neighbour.
                    newfrmColor.WriteOSTW(CInt(Coord2), sNotation)
                End If
            Else
                newfrmColor.ShowLMS = CBool(ShowLABLUV)
            End If

            ' The flags and the notation are set on the form before InitializefrmColor receives
            ' the fields shared with the DE path.
            newfrmColor.InitializefrmColor(sSpectrumName, _
                                                          SpectrumKind, _
                                                          Distance, _
                                                          Angle, _
                                                          SampleIOXYZ)

            newfrmColor.Show()
            newfrmColor.BringToFront()
            newfrmColor.Focus()
        End If
        ' Closes the file only after all reads are done, because the forms take their values
        ' during the reads above; a read that fails closes it too.
        Finally
            FileClose(Filenumber)
        End Try


    End Sub
    '-----------------------------------------------------------------------------------------------------
    'This method will show the spectra...
    '-----------------------------------------------------------------------------------------------------
    Public Shared Sub ShowSpectra()
        ' Each call creates and shows a new, separate spectra window, and since Show does not
        ' block the method returns at once.
        Dim SpectraForm As New frmSpectra
        SpectraForm.Show() 'for showing the spectra...
    End Sub
End Class
