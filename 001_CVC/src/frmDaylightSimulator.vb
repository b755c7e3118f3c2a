''' <summary>
''' Compares a daylight simulator's spectrum, read from a chosen file, with the CIE daylight
''' illuminant picked in cmbIlluminant, and hands both to a spectra viewer and to a results form. On
''' load it fetches the reference tables once into fields: five metamers, three samples, four
''' per-illuminant T8 tables and four illuminant spectra. It also fills the illuminant list, and the
''' selection handler keeps sIll in step with that list. ButtonCalcola copies and interpolates the
''' chosen illuminant, then reads and interpolates the selected file. After that it enables the
''' viewer and output buttons, because both read the spectra and the sIll that the calculation
''' leaves in the fields.
''' </summary>
Public Class frmDaylightSimulator
    'CMF
    Private cmf As CMFCC.struct_CMF
    ''' <summary>
    ''' Observer name passed to CMFCC.CMF at load; the table loaders below pass their own literal
    ''' observer string instead of reading this field.
    ''' </summary>
    Private sOss As String
    'Illuminante
    Private sIll As String
    'Tavola 6 Metameri
    Private T6M1 As DaylightSimulator.struct_T6Metamer
    ''' <summary>
    ''' T6M1 to T6M5 hold the five metamer records; ButtonOutput takes from each the reflectance
    ''' column matching sIll and, regardless of sIll, its Std column.
    ''' </summary>
    Private T6M2 As DaylightSimulator.struct_T6Metamer
    Private T6M3 As DaylightSimulator.struct_T6Metamer
    Private T6M4 As DaylightSimulator.struct_T6Metamer
    Private T6M5 As DaylightSimulator.struct_T6Metamer
    'Tavola 7 Sample
    Private T7S1 As DaylightSimulator.struct_T7Sample
    ''' <summary>
    ''' T7S1 to T7S3 supply the betaR, Q and F columns shown in the results, none of which depend on
    ''' the chosen illuminant.
    ''' </summary>
    Private T7S2 As DaylightSimulator.struct_T7Sample
    Private T7S3 As DaylightSimulator.struct_T7Sample
    'Tavola 8D
    Private T8D50 As DaylightSimulator.struct_T8D
    ''' <summary>
    ''' Of the four T8 tables only the one whose suffix matches sIll is read by ButtonOutput, and
    ''' from it all three T8DR columns are taken.
    ''' </summary>
    Private T8D55 As DaylightSimulator.struct_T8D
    Private T8D65 As DaylightSimulator.struct_T8D
    Private T8D75 As DaylightSimulator.struct_T8D
    'Illuminante SD
    Private ISD50 As DaylightSimulator.struct_ISD
    ''' <summary>
    ''' Illuminant spectra kept as loaded; CalcolaSpettroIlluminante clones the one named by sIll
    ''' into FileISD instead of working on these directly.
    ''' </summary>
    Private ISD55 As DaylightSimulator.struct_ISD
    Private ISD65 As DaylightSimulator.struct_ISD
    Private ISD75 As DaylightSimulator.struct_ISD
    'FileDaylightSimulatore
    Private FileDLSim As Spectrum.struct_Spectrum
    'FileIllumnante
    Private FileISD As Spectrum.struct_Spectrum
    'Interpolazione
    Private FileDLSimLagr As Spectrum.struct_Spectrum
    ''' <summary>
    ''' Interpolated curves over the ranges worked out in CalcolaSpettroIlluminante and
    ''' PrendiStandard; the viewer draws them next to the raw FileISD and FileDLSim.
    ''' </summary>
    Private FileISDLagr As Spectrum.struct_Spectrum
    'Nome del file aperto
    Private sOpenFilePathSt As String
    'XYZDL 
    Private XYZDL As ColorSpace.struct_XYZ
    'XYZIll
    Private XYZIll As ColorSpace.struct_XYZ

    Private OffBMP As Bitmap

    ''' <summary>
    ''' Band every interpolation range must cover: a spectrum lying inside 360 to 780 nm is widened
    ''' to these limits, while one reaching past them keeps its own end points.
    ''' </summary>
    Private Const Max_WL As Integer = 780, Min_WL As Integer = 360
    Private Const ZEROLINE As Single = 10.0!
    ''' <summary>
    ''' Gate for the illuminant combo handler; it stays False until Load has filled the list, so
    ''' earlier index changes never write sIll.
    ''' </summary>
    Private INIZIO As Boolean

    ''' <summary>
    ''' Colour set rebuilt from the form name each time the spectra viewer is opened.
    ''' </summary>
    Private PBDefaultColor As BMPGraphics.struct_PBColorDefault

    Private Sub frmDaylightSimulator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ShowIcon = False

        Monitor.AdjustForm(Me)

        Dim i, iUbound As Integer
        'Osservatore
        sOss = "CIE '64"
        cmf = CMFCC.CMF(sOss)
        'Carica  eTavola 6 Metameri 
        GetT6Metamers()
        'Carica la Tavola 7 Sample 
        GetT7Samples()
        'Carica la Tavola 8D
        GetT8Ds()
        'Carica gli spettri dei ISD
        GetISDs()

        'CaricaComboBox 
        For i = 0 To DaylightSimulator.ListIllSD.Length - 1
            ' The combo keeps the order of ListIllSD, so item 0 of that list becomes the initial
            ' illuminant.
            cmbIlluminant.Items.Add(DaylightSimulator.ListIllSD(i))
        Next

        ' Must come before the next line: assigning SelectedItem raises SelectedIndexChanged,
        ' which stores sIll only when INIZIO is True, and sIll drives every Select Case in this
        ' form.
        INIZIO = True
        Me.cmbIlluminant.SelectedItem = cmbIlluminant.Items(0)

    End Sub

    ''' <summary>
    ''' Drops every loaded file name; the spectra fields keep their last values, but with both
    ''' buttons disabled the user has to add a file and calculate again before viewing or output.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        'lo Standard non è selezionato si azzera la comboBox
        cmbStandard.Items.Clear()

        ButtonShowSpectra.Enabled = False
        ButtonOutput.Enabled = False

    End Sub



    ''' <summary>
    ''' Each table loader runs once from Load; the click handlers only read the fields they fill.
    ''' </summary>
    Private Sub GetT6Metamers()
        T6M1 = DaylightSimulator.T6Metamer("CIE' 64", "T6_Metamer1")
        T6M2 = DaylightSimulator.T6Metamer("CIE' 64", "T6_Metamer2")
        T6M3 = DaylightSimulator.T6Metamer("CIE' 64", "T6_Metamer3")
        T6M4 = DaylightSimulator.T6Metamer("CIE' 64", "T6_Metamer4")
        T6M5 = DaylightSimulator.T6Metamer("CIE' 64", "T6_Metamer5")
    End Sub

    Private Sub GetT7Samples()
        T7S1 = DaylightSimulator.T7Sample("CIE' 64", "T7_Sample1")
        T7S2 = DaylightSimulator.T7Sample("CIE' 64", "T7_Sample2")
        T7S3 = DaylightSimulator.T7Sample("CIE' 64", "T7_Sample3")

    End Sub

    Private Sub GetT8Ds()
        T8D50 = DaylightSimulator.T8D("CIE' 64", "T8_D50")
        T8D55 = DaylightSimulator.T8D("CIE' 64", "T8_D55")
        T8D65 = DaylightSimulator.T8D("CIE' 64", "T8_D65")
        T8D75 = DaylightSimulator.T8D("CIE' 64", "T8_D75")

    End Sub

    Private Sub GetISDs()
        ISD50 = DaylightSimulator.IllSD("CIE' 64", "D50")
        ISD55 = DaylightSimulator.IllSD("CIE' 64", "D55")
        ISD65 = DaylightSimulator.IllSD("CIE' 64", "D65")
        ISD75 = DaylightSimulator.IllSD("CIE' 64", "D75")

    End Sub

    ''' <summary>
    ''' Stores the combo text; the Select Case blocks in this form act only on the texts D50, D55,
    ''' D65 and D75.
    ''' </summary>
    Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIlluminant.SelectedIndexChanged
        If INIZIO = False Then
            Exit Sub
        End If

        'Riprende L'illuminante da camera oscura
        sIll = cmbIlluminant.Text

    End Sub

    ''' <summary>
    ''' The chosen file is handled in FileOk, which is raised only when the user confirms a file, so
    ''' cancelling the dialog adds nothing.
    ''' </summary>
    Private Sub ButtonFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFile.Click

        OpenFileDialog1.ShowDialog()

    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        Dim NomeFile As String

        NomeFile = OpenFileDialog1.FileName
        ' Items.Add does not check for duplicates, so picking the same file twice lists its path
        ' twice.
        cmbStandard.Items.Add(NomeFile)

        ControlloCMB()

    End Sub

    ''' <summary>
    ''' Auto-selects only when the list has just received its first entry; with two or more files
    ''' the current selection is kept and the user picks one.
    ''' </summary>
    Private Sub ControlloCMB()
        Dim NumItem As Integer
        NumItem = cmbStandard.Items.Count
        If NumItem = 1 Then
            Me.cmbStandard.SelectedItem = cmbStandard.Items(0)
        End If
    End Sub

    ''' <summary>
    ''' Without a selected standard nothing is computed and both buttons keep their current state.
    ''' </summary>
    Private Sub ButtonCalcola_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        'provenienti da file
        If cmbStandard.SelectedItem Is Nothing Then Exit Sub
        IniziaDaFile()

        ButtonShowSpectra.Enabled = True
        ButtonOutput.Enabled = True

    End Sub
    ''' <summary>
    ''' The illuminant is prepared before the file is read; both finish before the caller enables
    ''' the viewer and output buttons.
    ''' </summary>
    Private Sub IniziaDaFile()

        'Legge lo standard
        sOpenFilePathSt = CStr(cmbStandard.SelectedItem)

        CalcolaSpettroIlluminante()

        'standard
        PrendiStandard()

    End Sub

    ''' <summary>
    ''' Fills FileISD from the illuminant named by sIll and interpolates it into FileISDLagr over a
    ''' range covering at least 360 to 780 nm.
    ''' </summary>
    Private Sub CalcolaSpettroIlluminante()

        Dim Min_WL_St, Max_WL_St As Integer

        ' Texts other than the four cases match nothing, and FileISD then keeps whatever an
        ' earlier calculation left in it.
        Select Case sIll
            Case "D50"
                'prende Spettro dell'illuminante da 300-830 step 5nm 
                FileISD.WaveLength = CType(ISD50.Spectrum.WaveLength.Clone, Single())
                FileISD.Value = CType(ISD50.Spectrum.Power.Clone, Single())
                FileISD.MaxValue = ISD50.Spectrum.MaxPower

            Case "D55"
                'prende Spettro dell'illuminante da 300-830 step 5nm 
                FileISD.WaveLength = CType(ISD55.Spectrum.WaveLength.Clone, Single())
                FileISD.Value = CType(ISD55.Spectrum.Power.Clone, Single())
                FileISD.MaxValue = ISD55.Spectrum.MaxPower

            Case "D65"
                'prende Spettro dell'illuminante da 300-830 step 5nm 
                FileISD.WaveLength = CType(ISD65.Spectrum.WaveLength.Clone, Single())
                FileISD.Value = CType(ISD65.Spectrum.Power.Clone, Single())
                FileISD.MaxValue = ISD65.Spectrum.MaxPower

            Case "D75"
                'prende Spettro dell'illuminante da 300-830 step 5nm 
                FileISD.WaveLength = CType(ISD75.Spectrum.WaveLength.Clone, Single())
                FileISD.Value = CType(ISD75.Spectrum.Power.Clone, Single())
                FileISD.MaxValue = ISD75.Spectrum.MaxPower
        End Select
        'Controlla la lunghezza d'onda minima dello standard
        '***************************************************
        If FileISD.WaveLength(0) > Min_WL Then
            'lo spettro dello standard non parte da 360 quindi lo spettro vero e proprio comincia dal nundo
            'quindi (360 - 780 nm)
            Min_WL_St = Min_WL 'InizializzaNundo
        Else
            ' CInt rounds to nearest with ties to even, so a first wavelength of 357.5 becomes
            ' 358.
            Min_WL_St = CInt(FileISD.WaveLength(0))
        End If

        'Controlla la lunghezza d'onda Massima dello standard
        '****************************************************
        If FileISD.WaveLength(FileISD.WaveLength.Length - 1) > Max_WL Then
            'lo spettro dello standard va oltre 780 quindi si prende la sua lunghezza d'onda massima
            Max_WL_St = CInt(FileISD.WaveLength(FileISD.WaveLength.Length - 1))
        Else
            Max_WL_St = Max_WL 'FinisceCon780
        End If

        ' The range passed on is the union of the data's own span and the 360 to 780 band, with
        ' end points converted to whole nanometres.
        FileISDLagr = Spectrum.GetLagrangeInterpolation(FileISD, Min_WL_St, Max_WL_St)

    End Sub

    ''' <summary>
    ''' Reads the selected file into FileDLSim and applies the same range rule as for the illuminant
    ''' before interpolating into FileDLSimLagr.
    ''' </summary>
    Private Sub PrendiStandard()

        'Prende lo Standard
        FileDLSim = Spectrum.ReadSpectrumFromFile(sOpenFilePathSt, False)

        Dim Min_WL_St, Max_WL_St As Integer

        'Controlla la lunghezza d'onda minima dello standard
        '***************************************************
        If FileDLSim.WaveLength(0) > Min_WL Then
            'lo spettro dello standard non parte da 360 quindi lo spettro vero e proprio comincia dal nundo
            'quindi (360 - 780 nm)
            Min_WL_St = Min_WL 'InizializzaNundo
        Else
            Min_WL_St = CInt(FileDLSim.WaveLength(0))
        End If


        'Controlla la lunghezza d'onda Massima dello standard
        '****************************************************
        If FileDLSim.WaveLength(FileDLSim.WaveLength.Length - 1) > Max_WL Then
            'lo spettro dello standard va oltre 780 quindi si prende la sua lunghezza d'onda massima
            Max_WL_St = CInt(FileDLSim.WaveLength(FileDLSim.WaveLength.Length - 1))
        Else
            Max_WL_St = Max_WL 'FinisceCon780
        End If

        ' Example: a file measured from 380 to 730 nm is interpolated over 360 to 780; one from
        ' 350 to 800 keeps 350 to 800.
        FileDLSimLagr = Spectrum.GetLagrangeInterpolation(FileDLSim, Min_WL_St, Max_WL_St)

    End Sub

    ''' <summary>
    ''' Opens the viewer with the illuminant and simulator curves, raw and interpolated, on one
    ''' shared scale.
    ''' </summary>
    Private Sub ButtonShowDataSpectra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShowSpectra.Click

        'Mmax del campione
        Dim MaxValue As Single

        Dim frmSimulatorSpectra2001000 As frmSpectra2001000

        'dichiarazione variabili
        Dim Spectra(1) As Spectrum.struct_Spectrum
        Dim Interpolation(1) As Spectrum.struct_Spectrum
        Dim Title(1) As String

        frmSimulatorSpectra2001000 = New frmSpectra2001000

        ' Index 0 is the illuminant and index 1 the simulator, in Spectra, Interpolation and Title
        ' alike, so the three arrays must stay in this order.
        Spectra(0) = FileISD
        Spectra(1) = FileDLSim

        Interpolation(0) = FileISDLagr
        Interpolation(1) = FileDLSimLagr

        Title(0) = cmbIlluminant.Text
        Title(1) = "Daylight Simulator"

        ' An empty wavelength array means no calculation has filled that spectrum yet, and the
        ' viewer is then not shown.
        If (FileDLSim.WaveLength Is Nothing) Or _
           (FileISD.WaveLength Is Nothing) Then

            Exit Sub
        End If

        ' Both curves share one vertical scale set by the larger maximum; for maxima 117.8 and
        ' 95.0 the scale is 117.8.
        If FileDLSim.MaxValue > FileISD.MaxValue Then
            MaxValue = FileDLSim.MaxValue
        Else
            MaxValue = FileISD.MaxValue
        End If


        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmDaylightSimulator")

        frmSimulatorSpectra2001000.InitializefrmSpectra2001000(Spectra, _
                                                    PBDefaultColor.Spectrum, _
                                                    PBDefaultColor.outSpectrum, _
                                                    Interpolation, _
                                                    PBDefaultColor.LagrangeInterpolation, _
                                                    Title, MaxValue, False)

        frmSimulatorSpectra2001000.SetMaxGRLabel(MaxValue)
        ' Shown modally, so Dispose runs only after the user closes the viewer.
        frmSimulatorSpectra2001000.ShowDialog()
        frmSimulatorSpectra2001000.Dispose()

    End Sub

    ''' <summary>
    ''' Gathers the reference columns that match sIll, plus the illuminant-independent ones, and
    ''' passes them with both raw spectra to the results form.
    ''' </summary>
    Private Sub ButtonOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutput.Click

        Dim frmDSResults As frmDSResults

        ' Five metamer slots for reflectance and for Std, three sample slots for each of betaR, Q
        ' and F, and three T8 columns.
        Dim T6R(4), T6Std(4), T7betaR(2), T7Q(2), T7F(2), T8DT8DR(2) As Spectrum.struct_Spectrum

        ' Each metamer keeps its own wavelength array but takes the reflectance column for sIll;
        ' arrays are assigned by reference here, not copied.
        Select Case sIll
            Case "D50"
                'RiflettanzaD50
                T6R(0).WaveLength = T6M1.Spectrum.WaveLength
                T6R(0).Value = T6M1.Spectrum.ReflectionD50
                T6R(0).MaxValue = T6M1.Spectrum.MaxReflectionD50

                T6R(1).WaveLength = T6M2.Spectrum.WaveLength
                T6R(1).Value = T6M2.Spectrum.ReflectionD50
                T6R(1).MaxValue = T6M2.Spectrum.MaxReflectionD50

                T6R(2).WaveLength = T6M3.Spectrum.WaveLength
                T6R(2).Value = T6M3.Spectrum.ReflectionD50
                T6R(2).MaxValue = T6M3.Spectrum.MaxReflectionD50

                T6R(3).WaveLength = T6M4.Spectrum.WaveLength
                T6R(3).Value = T6M4.Spectrum.ReflectionD50
                T6R(3).MaxValue = T6M4.Spectrum.MaxReflectionD50

                T6R(4).WaveLength = T6M5.Spectrum.WaveLength
                T6R(4).Value = T6M5.Spectrum.ReflectionD50
                T6R(4).MaxValue = T6M5.Spectrum.MaxReflectionD50

            Case "D55"
                'RiflettanzaD55
                T6R(0).WaveLength = T6M1.Spectrum.WaveLength
                T6R(0).Value = T6M1.Spectrum.ReflectionD55
                T6R(0).MaxValue = T6M1.Spectrum.MaxReflectionD55

                T6R(1).WaveLength = T6M2.Spectrum.WaveLength
                T6R(1).Value = T6M2.Spectrum.ReflectionD55
                T6R(1).MaxValue = T6M2.Spectrum.MaxReflectionD55

                T6R(2).WaveLength = T6M3.Spectrum.WaveLength
                T6R(2).Value = T6M3.Spectrum.ReflectionD55
                T6R(2).MaxValue = T6M3.Spectrum.MaxReflectionD55

                T6R(3).WaveLength = T6M4.Spectrum.WaveLength
                T6R(3).Value = T6M4.Spectrum.ReflectionD55
                T6R(3).MaxValue = T6M4.Spectrum.MaxReflectionD55

                T6R(4).WaveLength = T6M5.Spectrum.WaveLength
                T6R(4).Value = T6M5.Spectrum.ReflectionD55
                T6R(4).MaxValue = T6M5.Spectrum.MaxReflectionD55

            Case "D65"
                'RiflettanzaD65
                T6R(0).WaveLength = T6M1.Spectrum.WaveLength
                T6R(0).Value = T6M1.Spectrum.ReflectionD65
                T6R(0).MaxValue = T6M1.Spectrum.MaxReflectionD65

                T6R(1).WaveLength = T6M2.Spectrum.WaveLength
                T6R(1).Value = T6M2.Spectrum.ReflectionD65
                T6R(1).MaxValue = T6M2.Spectrum.MaxReflectionD65

                T6R(2).WaveLength = T6M3.Spectrum.WaveLength
                T6R(2).Value = T6M3.Spectrum.ReflectionD65
                T6R(2).MaxValue = T6M3.Spectrum.MaxReflectionD65

                T6R(3).WaveLength = T6M4.Spectrum.WaveLength
                T6R(3).Value = T6M4.Spectrum.ReflectionD65
                T6R(3).MaxValue = T6M4.Spectrum.MaxReflectionD65

                T6R(4).WaveLength = T6M5.Spectrum.WaveLength
                T6R(4).Value = T6M5.Spectrum.ReflectionD65
                T6R(4).MaxValue = T6M5.Spectrum.MaxReflectionD65

            Case "D75"
                'RiflettanzaD75
                T6R(0).WaveLength = T6M1.Spectrum.WaveLength
                T6R(0).Value = T6M1.Spectrum.ReflectionD75
                T6R(0).MaxValue = T6M1.Spectrum.MaxReflectionD75

                T6R(1).WaveLength = T6M2.Spectrum.WaveLength
                T6R(1).Value = T6M2.Spectrum.ReflectionD75
                T6R(1).MaxValue = T6M2.Spectrum.MaxReflectionD75

                T6R(2).WaveLength = T6M3.Spectrum.WaveLength
                T6R(2).Value = T6M3.Spectrum.ReflectionD75
                T6R(2).MaxValue = T6M3.Spectrum.MaxReflectionD75

                T6R(3).WaveLength = T6M4.Spectrum.WaveLength
                T6R(3).Value = T6M4.Spectrum.ReflectionD75
                T6R(3).MaxValue = T6M4.Spectrum.MaxReflectionD75

                T6R(4).WaveLength = T6M5.Spectrum.WaveLength
                T6R(4).Value = T6M5.Spectrum.ReflectionD75
                T6R(4).MaxValue = T6M5.Spectrum.MaxReflectionD75
        End Select

        'deviazioneStandard
        T6Std(0).WaveLength = T6M1.Spectrum.WaveLength
        T6Std(0).Value = T6M1.Spectrum.Std
        T6Std(0).MaxValue = T6M1.Spectrum.MaxStd

        T6Std(1).WaveLength = T6M2.Spectrum.WaveLength
        T6Std(1).Value = T6M2.Spectrum.Std
        T6Std(1).MaxValue = T6M2.Spectrum.MaxStd

        T6Std(2).WaveLength = T6M3.Spectrum.WaveLength
        T6Std(2).Value = T6M3.Spectrum.Std
        T6Std(2).MaxValue = T6M3.Spectrum.MaxStd

        T6Std(3).WaveLength = T6M4.Spectrum.WaveLength
        T6Std(3).Value = T6M4.Spectrum.Std
        T6Std(3).MaxValue = T6M4.Spectrum.MaxStd

        T6Std(4).WaveLength = T6M5.Spectrum.WaveLength
        T6Std(4).Value = T6M5.Spectrum.Std
        T6Std(4).MaxValue = T6M5.Spectrum.MaxStd

        '
        T7betaR(0).WaveLength = T7S1.Spectrum.WaveLength
        T7betaR(0).Value = T7S1.Spectrum.betaR
        T7betaR(0).MaxValue = T7S1.Spectrum.MaxbetaR

        T7betaR(1).WaveLength = T7S2.Spectrum.WaveLength
        T7betaR(1).Value = T7S2.Spectrum.betaR
        T7betaR(1).MaxValue = T7S2.Spectrum.MaxbetaR

        T7betaR(2).WaveLength = T7S3.Spectrum.WaveLength
        T7betaR(2).Value = T7S3.Spectrum.betaR
        T7betaR(2).MaxValue = T7S3.Spectrum.MaxbetaR

        '
        T7Q(0).WaveLength = T7S1.Spectrum.WaveLength
        T7Q(0).Value = T7S1.Spectrum.Q
        T7Q(0).MaxValue = T7S1.Spectrum.MaxQ

        T7Q(1).WaveLength = T7S2.Spectrum.WaveLength
        T7Q(1).Value = T7S2.Spectrum.Q
        T7Q(1).MaxValue = T7S2.Spectrum.MaxQ

        T7Q(2).WaveLength = T7S3.Spectrum.WaveLength
        T7Q(2).Value = T7S3.Spectrum.Q
        T7Q(2).MaxValue = T7S3.Spectrum.MaxQ

        '
        T7F(0).WaveLength = T7S1.Spectrum.WaveLength
        T7F(0).Value = T7S1.Spectrum.F
        T7F(0).MaxValue = T7S1.Spectrum.MaxF

        T7F(1).WaveLength = T7S2.Spectrum.WaveLength
        T7F(1).Value = T7S2.Spectrum.F
        T7F(1).MaxValue = T7S2.Spectrum.MaxF

        T7F(2).WaveLength = T7S3.Spectrum.WaveLength
        T7F(2).Value = T7S3.Spectrum.F
        T7F(2).MaxValue = T7S3.Spectrum.MaxF

        'T8D
        Select Case sIll
            Case "D50"
                'T8D50
                '*******************************
                'riflettanzda D50
                T8DT8DR(0).WaveLength = T8D50.Spectrum.WaveLength
                T8DT8DR(0).Value = T8D50.Spectrum.T8DR1
                T8DT8DR(0).MaxValue = T8D50.Spectrum.MaxT8DR1

                'riflettanza D55
                T8DT8DR(1).WaveLength = T8D50.Spectrum.WaveLength
                T8DT8DR(1).Value = T8D50.Spectrum.T8DR2
                T8DT8DR(1).MaxValue = T8D50.Spectrum.MaxT8DR2

                'riflettanzda D65
                T8DT8DR(2).WaveLength = T8D50.Spectrum.WaveLength
                T8DT8DR(2).Value = T8D50.Spectrum.T8DR3
                T8DT8DR(2).MaxValue = T8D50.Spectrum.MaxT8DR3

            Case "D55"
                'T8D55
                '*******************************
                'riflettanza D50
                T8DT8DR(0).WaveLength = T8D55.Spectrum.WaveLength
                T8DT8DR(0).Value = T8D55.Spectrum.T8DR1
                T8DT8DR(0).MaxValue = T8D55.Spectrum.MaxT8DR1

                'riflettanza D55
                T8DT8DR(1).WaveLength = T8D55.Spectrum.WaveLength
                T8DT8DR(1).Value = T8D55.Spectrum.T8DR2
                T8DT8DR(1).MaxValue = T8D55.Spectrum.MaxT8DR2

                'riflettanza D65
                T8DT8DR(2).WaveLength = T8D55.Spectrum.WaveLength
                T8DT8DR(2).Value = T8D55.Spectrum.T8DR3
                T8DT8DR(2).MaxValue = T8D55.Spectrum.MaxT8DR3

            Case "D65"
                'T8D65
                '*******************************
                'riflettanzda D50
                T8DT8DR(0).WaveLength = T8D65.Spectrum.WaveLength
                T8DT8DR(0).Value = T8D65.Spectrum.T8DR1
                T8DT8DR(0).MaxValue = T8D65.Spectrum.MaxT8DR1

                'riflettanzda D55
                T8DT8DR(1).WaveLength = T8D65.Spectrum.WaveLength
                T8DT8DR(1).Value = T8D65.Spectrum.T8DR2
                T8DT8DR(1).MaxValue = T8D65.Spectrum.MaxT8DR2

                'riflettanzda D65
                T8DT8DR(2).WaveLength = T8D65.Spectrum.WaveLength
                T8DT8DR(2).Value = T8D65.Spectrum.T8DR3
                T8DT8DR(2).MaxValue = T8D65.Spectrum.MaxT8DR3

            Case "D75"
                'T8D75
                '*******************************
                'riflettanzda D50
                T8DT8DR(0).WaveLength = T8D75.Spectrum.WaveLength
                T8DT8DR(0).Value = T8D75.Spectrum.T8DR1
                T8DT8DR(0).MaxValue = T8D75.Spectrum.MaxT8DR1

                'riflettanzda D55
                T8DT8DR(1).WaveLength = T8D75.Spectrum.WaveLength
                T8DT8DR(1).Value = T8D75.Spectrum.T8DR2
                T8DT8DR(1).MaxValue = T8D75.Spectrum.MaxT8DR2

                'riflettanzda D65
                T8DT8DR(2).WaveLength = T8D75.Spectrum.WaveLength
                T8DT8DR(2).Value = T8D75.Spectrum.T8DR3
                T8DT8DR(2).MaxValue = T8D75.Spectrum.MaxT8DR3

        End Select

        ' The results form receives the six column arrays together with the raw illuminant and
        ' simulator spectra, then is shown modally and disposed once closed.
        frmDSResults = New frmDSResults

        Call frmDSResults.InitializefrmDSResults(T6R, T6Std, T7betaR, T7Q, T7F, T8DT8DR, FileISD, FileDLSim)
        frmDSResults.ShowDialog()
        frmDSResults.Dispose()

    End Sub

End Class
