Imports CVC
Imports DORVOVIK.Utility
Imports System.IO
Namespace Global.DORVOVIK
''' <summary>
''' Shared helpers over struct_Spectrum. The structure holds arrays, so passing it ByVal copies only
''' the array references. Any helper that writes into WaveLength or Value also changes the caller's
''' data.
''' </summary>
Public Class Spectrum

#Region "Structure"

    Public Enum eSpectrumTypes
        Generic
        Power
        Reflectance
    End Enum

    'Spectrum structure: 
    'It contains the wavelengths of the measurements, their values, the maximum value, and the Spectrum type. 
    'In addition, if the spectrum can be Daylight, the structure contains information on that.
    Public Structure struct_Spectrum
        Public WaveLength() As Single
        Public WaveStep As Single
        Public WavelengthStart As Single
        Public WavelengthEnd As Single
        Public Value() As Single
        Public MaxValue As Single
        Public SpectrumType As eSpectrumTypes
        Public Daylight As Boolean

        ''' <summary>
        ''' ReDim takes the upper bound, so the count is reduced by one first. New(5) gives five
        ''' entries with indices 0 to 4, and New(0) gives empty arrays. The parameterless form
        ''' leaves both arrays Nothing.
        ''' </summary>
        Public Sub New(ByVal iLength As Integer)
            iLength -= 1
            ReDim WaveLength(iLength)
            ReDim Value(iLength)
        End Sub

    End Structure
#End Region

#Region "Spectral Manipulation Functions"
    'Extracts a Spectrum from the start index to end index of a given Spectrum. This is used in Mondrian generation 
    Public Shared Function ExtractSpectrum(ByVal SpectrumInput As struct_Spectrum, ByVal FromIndex As Integer, ByVal ToIndex As Integer) As struct_Spectrum
        Dim lPoint As Integer
        ' Both indices are inclusive, so FromIndex 2 and ToIndex 5 give 4 points. Both must lie
        ' inside the input arrays.
        Dim lNewLength As Integer = ToIndex - FromIndex + 1
        Dim ExtractedSpectrum As New struct_Spectrum(lNewLength)

        ' Because the maximum starts at 0, a spectrum with only negative values reports MaxValue
        ' 0. WaveStep, SpectrumType and Daylight are not copied and keep their defaults.
        ExtractedSpectrum.MaxValue = 0
        For lPoint = 0 To lNewLength - 1
            ExtractedSpectrum.WaveLength(lPoint) = SpectrumInput.WaveLength(FromIndex + lPoint)
            ExtractedSpectrum.Value(lPoint) = SpectrumInput.Value(FromIndex + lPoint)
            If ExtractedSpectrum.Value(lPoint) > ExtractedSpectrum.MaxValue Then ExtractedSpectrum.MaxValue = ExtractedSpectrum.Value(lPoint)

        Next
        ExtractedSpectrum.WavelengthStart = ExtractedSpectrum.WaveLength(0)
        ExtractedSpectrum.WavelengthEnd = ExtractedSpectrum.WaveLength(lNewLength - 1)

        Return ExtractedSpectrum
    End Function

    'Samples the given Spectrum from the start wavelength to the end wavelength, given the spectrum has wavelength
    'information, otherwise it will sample in the index. This is used when sampling the reflectance spectra 
    'for the MacAdam Ellipse visualization and for computing the surfaces for the Munsell samples
    Public Shared Function SubsampleSpectrum(ByVal SpectrumInput As struct_Spectrum, ByVal StartWavelenght As Integer, ByVal EndWavelength As Integer) As struct_Spectrum
        Dim lPoint As Integer
        ' The length is the wavelength span, not a count of input points. For example, 400 to 700
        ' gives 301 entries, one per unit of wavelength.
        Dim lNewLength As Integer = EndWavelength - StartWavelenght + 1    'Length of extracted spectrum

        Dim SubSampledSpectrum As New struct_Spectrum(lNewLength)
        SubSampledSpectrum.MaxValue = 0
        ' Start and end record the requested wavelengths, not the wavelengths found in the input.
        SubSampledSpectrum.WavelengthStart = StartWavelenght
        SubSampledSpectrum.WavelengthEnd = EndWavelength

        'Extracts sub sample points in range and copies it in the data
        Dim lCounter As Integer = 0    'index of delta wavelength 
        Dim FromIndex As Integer = FindWavelengthIndex(ConvertFSingleToInteger(SpectrumInput.WaveLength), StartWavelenght)
        Dim ToIndex As Integer = FindWavelengthIndex(ConvertFSingleToInteger(SpectrumInput.WaveLength), EndWavelength)
        For lPoint = FromIndex To ToIndex ' Subsamples the spectrum
            SubSampledSpectrum.WaveLength(lCounter) = SpectrumInput.WaveLength(lPoint)
            SubSampledSpectrum.Value(lCounter) = SpectrumInput.Value(lPoint)
            If SubSampledSpectrum.Value(lCounter) > SubSampledSpectrum.MaxValue Then SubSampledSpectrum.MaxValue = SubSampledSpectrum.Value(lCounter)
            lCounter += 1
        Next
        Return SubSampledSpectrum
    End Function

    'Compresses the spectrum from the Spectrum start point to the Spectrum end point.
    Public Shared Function CompressSpectrum(ByVal SpectrumInput As struct_Spectrum, ByVal StartPoint As Integer, ByVal EndPoint As Integer) As struct_Spectrum
        Dim lPoint As Integer
        ' StartPoint and EndPoint index the input arrays rather than naming wavelengths, so both
        ' must lie inside them.
        Dim lNewLength As Integer = EndPoint - StartPoint + 1
        Dim lCounter As Integer
        Dim CompressedSpectrum As New struct_Spectrum(lNewLength)

        CompressedSpectrum.MaxValue = 0
        CompressedSpectrum.WavelengthStart = StartPoint
        CompressedSpectrum.WavelengthEnd = EndPoint
        lCounter = 0

        For lPoint = StartPoint To EndPoint
            CompressedSpectrum.WaveLength(lCounter) = SpectrumInput.WaveLength(lPoint)
            CompressedSpectrum.Value(lCounter) = SpectrumInput.Value(lPoint)
            If CompressedSpectrum.Value(lCounter) > CompressedSpectrum.MaxValue Then CompressedSpectrum.MaxValue = CompressedSpectrum.Value(lCounter)
            lCounter += 1
        Next
        Return CompressedSpectrum
    End Function

    'Sorts the given spectrum in ascending wavelength order. 
    Public Shared Function SortSpectrum(ByVal InputSpectrum As struct_Spectrum) As struct_Spectrum
        Dim lPoint As Integer
        Dim lPoint2 As Integer
        Dim lLength As Integer = InputSpectrum.WaveLength.Length
        Dim lWavelength1 As Integer
        Dim lWavelength2 As Integer
        Dim lValue1 As Single
        Dim lValue2 As Single

        ' Exchange sort, quadratic in the number of points. Wavelengths are compared after
        ' conversion to Integer, which rounds to nearest, so 500.2 and 500.4 compare equal and
        ' keep their order.
        For lPoint = 0 To lLength - 1
            For lPoint2 = lPoint + 1 To lLength - 1
                lWavelength1 = CType(InputSpectrum.WaveLength(lPoint), Integer)
                lWavelength2 = CType(InputSpectrum.WaveLength(lPoint2), Integer)
                lValue1 = InputSpectrum.Value(lPoint)
                lValue2 = InputSpectrum.Value(lPoint2)

                If (lWavelength1 > lWavelength2) Then ' do swapping
                    Dim sWaveTemp As Single = InputSpectrum.WaveLength(lPoint)
                    InputSpectrum.WaveLength(lPoint) = InputSpectrum.WaveLength(lPoint2)
                    InputSpectrum.WaveLength(lPoint2) = sWaveTemp
                    InputSpectrum.Value(lPoint) = lValue2
                    InputSpectrum.Value(lPoint2) = lValue1
                End If
            Next
        Next
        ' The input arrays were reordered in place, so the caller's spectrum is sorted too and
        ' shares the arrays returned here.
        Return InputSpectrum
    End Function

    'Performs Lagrange Interpolation on the inputed Spectrum
    Public Shared Function GetLagrangeInterpolation(ByVal InputSpectrum As struct_Spectrum, ByVal StartWaveLength As Integer, ByVal EndWaveLength As Integer) As struct_Spectrum
        ' Resamples at a step of 1 from StartWaveLength to EndWaveLength inclusive. Input
        ' wavelengths must ascend and the requested range must lie inside them. Each output point
        ' comes from the cubic through four neighbouring input points.
        Dim lPoint As Integer
        Dim lNewPoint As Integer
        Dim lOldLength As Integer
        Dim lNewLength As Integer
        Dim lIndex As Integer
        Dim lStep As Integer

        Dim datax() As Single
        Dim datay() As Single

        Dim x01 As Single
        Dim x02 As Single
        Dim x03 As Single
        Dim x04 As Single

        Dim y01 As Single
        Dim y02 As Single
        Dim y03 As Single
        Dim y04 As Single

        Dim lagX2 As Single

        Dim leg1 As Single
        Dim leg2 As Single
        Dim leg3 As Single
        Dim leg4 As Single

        Dim den21 As Single
        Dim den22 As Single
        Dim den23 As Single
        Dim den24 As Single

        Dim cfp As Single
        Dim denominator As Single


        'Check and get inputed data
        If InputSpectrum.WaveLength Is Nothing Then
            ' Returning Nothing from a Structure function gives a default struct with Nothing
            ' arrays and zero fields, so callers test WaveLength rather than the result.
            Return Nothing
        End If

        datax = InputSpectrum.WaveLength
        datay = InputSpectrum.Value

        ' lOldLength is the last index, not the count, so the check fires below five points. The
        ' message is followed by returning Nothing.
        lOldLength = datax.Length - 1
        If lOldLength < 4 Then
            MessageBox.Show("You need more than 4 points!", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End If

        'We assume that xStartNew and xEndNew are inside the spectral range defined by the first and the last points
        Dim xStartNew As Single
        Dim xEndNew As Single

        ' The output count includes both ends at step 1, so 380 to 780 gives 401 points.
        xStartNew = StartWaveLength
        xEndNew = EndWaveLength
        ' Let's find the length of new spectrum
        lNewLength = xEndNew - xStartNew + 1

        cfp = 0  ' "cfp" stands for "current fat point"

        ' Set new spectrum data information
        Dim NewSpectrum As New struct_Spectrum(lNewLength)
        NewSpectrum.WavelengthStart = xStartNew
        NewSpectrum.WavelengthEnd = xEndNew
        ' MaxValue keeps its default 0 and only grows, so an all-negative result reports 0.
        NewSpectrum.WaveStep = 1
        ' lNewPoint is the current index of a new data point in new data array
        lNewPoint = 0

        ' Lagrange inerpolation has local character:
        ' We take PATCHES of FOUR points, then
        ' Find every patches interpolation value
        ' Also We use local Lagrangian coordinate : "lagX2"

        For lPoint = 1 To lOldLength - 2
            ' x01, x02, x03 and 04 are coordinates of points
            x01 = datax(lPoint - 1)
            ' Patch lPoint uses points lPoint-1 to lPoint+2. It normally fills only the middle
            ' interval, from Int(x02) up to Int(x03)-1, where the cubic has a point on each side.
            y01 = datay(lPoint - 1)
            x02 = datax(lPoint)
            y02 = datay(lPoint)
            x03 = datax(lPoint + 1)
            y03 = datay(lPoint + 1)
            x04 = datax(lPoint + 2)
            y04 = datay(lPoint + 2)

            ' The next line is to avoid division by zero in...
            ' den1 = (Int(x02)-Int(x01))*(Int(x02)-Int(x03))
            ' if Int(x02)-Int(x03)=0 and division by zero is undefined

            ' Let's assume that x02=1.5, x01=0.7, x03=1.4. In this case Int(x01)
            ' is equal to 0,and lint(x02) are equivalent,
            ' and this may lead to the division by zero.
            ' To avoid this we do the following:
            If Int(x03) = Int(x02) Then
                ' most likely we almost autputed the value with
                ' wrong coordinates
                Continue For
            End If

            If lPoint = 1 Then  ' for the first patch
                'If first patch then calculating yInterpolationStart
                ' and lenght of new data array
                lagX2 = xStartNew
                ' The first patch also covers everything before x02. With inputs every 5 from 380
                ' and xStartNew 380, lIndex is 390 - 380 = 10, filling 380 to 389.
                lIndex = Int(x03) - xStartNew

            ElseIf lPoint = lOldLength - 2 Then    ' for the last patch
                lagX2 = Int(x02)
                ' The last patch runs past x03 up to xEndNew inclusive, which is why 1 is added.
                ' With x02 = 770 and xEndNew 780 it writes 11 points.
                lIndex = xEndNew - Int(x02) + 1

            Else  ' for all other patches
                lagX2 = Int(x02)
                ' Middle patches fill one input interval: x02 = 400 and x03 = 405 give 400 to 404.
                ' The next patch starts at 405, so no wavelength is written twice.
                lIndex = Int(x03) - Int(x02)

            End If

            'INTERPOLATION

            For lStep = 0 To lIndex - 1

                cfp = lagX2 + lStep
                'leaving if interpolation data are finished
                If cfp > xEndNew Then GoTo InterpolationDone
                'skipping points before the requested start
                If cfp < xStartNew Then Continue For

                ' Let's find leg1, leg2, leg3 and leg4 for every value of cfp
                leg1 = (cfp - x02) * (cfp - x03) * (cfp - x04)
                leg2 = (cfp - x01) * (cfp - x03) * (cfp - x04)
                leg3 = (cfp - x01) * (cfp - x02) * (cfp - x04)
                leg4 = (cfp - x01) * (cfp - x02) * (cfp - x03)

                ' Den is denominator of interpolation terms
                den21 = (x01 - x02) * (x01 - x03) * (x01 - x04)
                den22 = (x02 - x01) * (x02 - x03) * (x02 - x04)
                den23 = (x03 - x01) * (x03 - x02) * (x03 - x04)
                den24 = (x04 - x01) * (x04 - x02) * (x04 - x03)
                ' A zero denominator only shows a message, and the Single divisions below then
                ' give infinity or NaN instead of throwing. A zero arises only when two of the
                ' four wavelengths are equal.
                If den21 = 0 Or den22 = 0 Or den23 = 0 Or den24 = 0 Then MessageBox.Show("Denominator equal to 0!")


                ' Lagrange form: each y is weighted by a factor that is 1 at its own x and 0 at
                ' the other three x values. The result therefore passes exactly through all four
                ' input points.
                denominator = y01 * leg1 / den21 + _
                                y02 * leg2 / den22 + _
                                y03 * leg3 / den23 + _
                                y04 * leg4 / den24

                'WRITING NEW DATA POINTS FOR OUTPUT SPECTRUM

                ' we fill yInterpolation(lNewPoint)
                NewSpectrum.WaveLength(lNewPoint) = cfp
                NewSpectrum.Value(lNewPoint) = denominator

                'Adjust the maximum Value in the spectrum
                If denominator > NewSpectrum.MaxValue Then NewSpectrum.MaxValue = denominator

                'Increment counter on new array
                lNewPoint += 1

                'Stop when new array is full
                If lNewPoint > lNewLength - 1 Then
                    GoTo InterpolationDone
                End If

            Next lStep    ' "INTERPOLATING" cycle internal loop (on cfp)
        Next lPoint    ' "INTERPOLATING" external (on lPoint) loop

InterpolationDone:
        ' The final slot is always rewritten as one step past its neighbour, holding the
        ' neighbour's value, whatever the loops left there. This needs at least two output points;
        ' a one-point range indexes -1 and throws.
        NewSpectrum.WaveLength(lNewLength - 1) = NewSpectrum.WaveLength(lNewLength - 2) + 1
        NewSpectrum.Value(lNewLength - 1) = NewSpectrum.Value(lNewLength - 2)

        Return NewSpectrum

    End Function

    'Calls the primary GetLagrangeInterpolation function for waveleghts and values 
    Public Shared Function GetLagrangeInterpolation(ByVal Wavelengths As Single(), ByVal Values As Single(), ByVal StartWaveLength As Integer, ByVal EndWaveLength As Integer) As struct_Spectrum
        ' The caller's arrays are used directly; the interpolation only reads them.
        Dim DummySpectrum As New struct_Spectrum
        DummySpectrum.WaveLength = Wavelengths
        DummySpectrum.Value = Values
        DummySpectrum = GetLagrangeInterpolation(DummySpectrum, StartWaveLength, EndWaveLength)

        Return DummySpectrum
    End Function

    'Calls the primary GetLagrangeInterpolation function for Color Matching Funtions 
    Public Shared Function GetLagrangeInterpolation(ByVal CMF As CMFCC.struct_CMF, ByVal StartWaveLength As Integer, ByVal EndWaveLength As Integer) As CMFCC.struct_CMF
        Dim DummySpectrumX As New struct_Spectrum
        DummySpectrumX.WaveLength = ConvertFIntegerToSingle(CMF.WaveLength)
        DummySpectrumX.Value = CMF.Xcmf
        DummySpectrumX = GetLagrangeInterpolation(DummySpectrumX, StartWaveLength, EndWaveLength)

        Dim DummySpectrumY As New struct_Spectrum
        DummySpectrumY.WaveLength = ConvertFIntegerToSingle(CMF.WaveLength)
        DummySpectrumY.Value = CMF.Ycmf
        DummySpectrumY = GetLagrangeInterpolation(DummySpectrumY, StartWaveLength, EndWaveLength)

        Dim DummySpectrumZ As New struct_Spectrum
        DummySpectrumZ.WaveLength = ConvertFIntegerToSingle(CMF.WaveLength)
        DummySpectrumZ.Value = CMF.Zcmf
        DummySpectrumZ = GetLagrangeInterpolation(DummySpectrumZ, StartWaveLength, EndWaveLength)

        Dim InterpolatedCMF As New CMFCC.struct_CMF
        ' The three channels are interpolated on the same wavelength grid, so X's wavelengths
        ' serve for all three.
        InterpolatedCMF.WaveLength = ConvertFSingleToInteger(DummySpectrumX.WaveLength)
        InterpolatedCMF.Xcmf = DummySpectrumX.Value
        InterpolatedCMF.MaxXcmf = DummySpectrumX.MaxValue
        InterpolatedCMF.Ycmf = DummySpectrumY.Value
        InterpolatedCMF.MaxYcmf = DummySpectrumY.MaxValue
        InterpolatedCMF.Zcmf = DummySpectrumZ.Value
        InterpolatedCMF.MaxZcmf = DummySpectrumZ.MaxValue

        Return InterpolatedCMF
    End Function

#End Region

#Region "I/O Spectrum Functions"

    'Spectrum files need to be in the following format:
    'First line indicates number of samples in the file
    'Other lines are written as"wavelength, vaue" 
    Public Shared Function ReadSpectrumFromFile(ByVal sOpenFilePath As String, ByVal MultiplyValueBy100 As Boolean) As struct_Spectrum
        Dim iLength As Integer
        Dim lSamplePoint As Integer
        Dim NewSpectrum As struct_Spectrum
        Dim lWaveLength As Single
        Dim lValue As Single

        If sOpenFilePath Is Nothing Then
            Return Nothing
        End If

        If sOpenFilePath.Length < 1 Then
            Return Nothing
        End If

        ' File number 1 is fixed and shared across the application by the VB file functions, so no
        ' other file may hold number 1 while this runs.
        FileOpen(1, sOpenFilePath, OpenMode.Input, OpenAccess.Read) 'We open the file for reading only
        Try
        ' Input splits fields on commas and spaces, so the "wavelength , value" lines written by
        ' SaveSpectrum read back as two numbers.
        Input(1, iLength)       'Input() reads from a sequential file, assigns its values to variables and moves the file pointer 
        ' A zero count returns a default struct with Nothing arrays. The file is closed first so
        ' number 1 is free again.
        If iLength = 0 Then
            FileClose(1)
            Return Nothing
        End If

        NewSpectrum = New struct_Spectrum(iLength)
        NewSpectrum.MaxValue = 0

        For lSamplePoint = 0 To iLength - 1
            Input(1, lWaveLength)
            NewSpectrum.WaveLength(lSamplePoint) = lWaveLength
            Input(1, lValue)
            NewSpectrum.Value(lSamplePoint) = lValue

            If NewSpectrum.Value(lSamplePoint) > NewSpectrum.MaxValue Then NewSpectrum.MaxValue = NewSpectrum.Value(lSamplePoint)
        Next

        ' Values are scaled only when none exceeds 1, treating them as fractions to turn into
        ' percent: 0.42 becomes 42. A file of all zeros or negatives also passes this test.
        If (NewSpectrum.MaxValue <= 1) And (MultiplyValueBy100) Then
            NewSpectrum = MultiplyBy100(NewSpectrum)
        End If

        ' Start and end come from the first and last lines, so they are the range limits only when
        ' the file is in ascending order.
        NewSpectrum.WavelengthStart = NewSpectrum.WaveLength(0)
        NewSpectrum.WavelengthEnd = NewSpectrum.WaveLength(iLength - 1)

        Catch
            FileClose(1)
            Throw
        End Try
        FileClose(1)
        Return NewSpectrum
    End Function

    'Multiplies the value of spectrum by 100, given that the values are normalized between 0 and 1
    Private Shared Function MultiplyBy100(ByVal s As struct_Spectrum) As struct_Spectrum
        Dim i As Integer

        Dim iLength As Integer = s.Value.Length

        For i = 0 To iLength - 1
            s.Value(i) = 100 * s.Value(i)
        Next i
        Return s
    End Function

    'Saves the spectrum into a file to the requested type
    Public Shared Sub SaveSpectrum(ByVal sSaveFilePath As String, ByVal Spectrum As struct_Spectrum)
        Dim lBufferString As String
        Dim lSample As Integer
        Dim lSpectrumLength As Integer

        ' File number 2 is fixed, as number 1 is for reading. OpenMode.Output replaces any
        ' existing file.
        FileOpen(2, sSaveFilePath, OpenMode.Output) 'We open (or create) an empty, write only, file
        'return the number of elements in the list
        lSpectrumLength = Spectrum.WaveLength.Length

        ' The count line first and the "wavelength , value" lines after it match what
        ' ReadSpectrumFromFile expects.
        PrintLine(2, Trim(CType(lSpectrumLength, String)))    'We print first "sampling number" of the Spectrum
        'Writes the individual lines to the file 
        For lSample = 0 To lSpectrumLength - 1
            'write wavelength, value
            lBufferString = CType(Spectrum.WaveLength(lSample), String) + " , " + CType(Spectrum.Value(lSample), String)
            PrintLine(2, lBufferString)
        Next
        FileClose(2)

    End Sub
#End Region

End Class
End Namespace
