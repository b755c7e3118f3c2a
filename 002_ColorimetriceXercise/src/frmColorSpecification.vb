' Computes CIE XYZ tristimulus values for either a light source or a reflecting body, chosen from
' built-in lists, drawn by hand or read from a text file, and displays the spectra and resulting
' colour. Each Visualizza run dispatches on FromIngr: it loads the spectrum, resamples it onto
' 360–780 nm with Lagrange interpolation, optionally divides it by a reference tile, then
' integrates it against the observer's colour-matching functions. Combo and radio handlers only
' update shared fields (FromIngr, UseSWTile, sSourceSWTile, sOss, file paths), which the next run
' reads. The INIZIO flag stays False until Load has filled the lists, so handlers that touch frmG
' or the tile controls do nothing during setup.
Option Explicit On

Imports System.ComponentModel
Imports CVC
Imports CVC.Monitor
Imports CVC.CVCCommonRoutines

Public Class frmColorSpecification

    ''' <summary>
    ''' Set to True at the end of Load; until then the radio, tile and SwitchHP handlers return at
    ''' once, so selections made while the form is being filled run no side effects.
    ''' </summary>
    Private INIZIO As Boolean

    Private ColorePunti() As Color

    ''' <summary>
    ''' The last spectrum looked up or computed for a light source; only its Spectrum member is
    ''' copied into WlSorg, Sorg and MaxSorg.
    ''' </summary>
    Private SLightSource As LightSource.struct_LightSource

    Private SNonSelfluminousBody As LightSource.struct_NonSelfluminousBody

    Private SWTile As LightSource.struct_SWTile

    ''' <summary>
    ''' Observer key passed to every LightSource, ReferenceWhite and CMFCC lookup; it must be set
    ''' (by the observer combo handler) before any calculation runs.
    ''' </summary>
    Private sOss As String

    ''' <summary>
    ''' Reference white for the body paths; its spectrum feeds SpectrIll and its XYZ becomes XYZN.
    ''' </summary>
    Private Ill As ReferenceWhite.struct_ReferenceWhite
    Private MaxIll As Single

    ''' <summary>
    ''' Weighting applied per wavelength in CalcolaXYZt: all ones on the light-source paths, the
    ''' illuminant spectrum on the body paths.
    ''' </summary>
    Private SpectrIll() As Single

    Private PG() As PointF          ' punti grafico della funzione
    Private PGLI() As PointF          ' punti grafico della funzione interpolata con Lagrange
    Private OffBMP As Bitmap
    Private OffBmpIll As Bitmap
    Private OffGraph As Graphics
    Private OffGraphIll As Graphics
    ''' <summary>
    ''' Selects the calculation path: "SorgenteLuce", "SorgenteLuceConFile", "CorpoOpaco" or
    ''' "CorpoOpacoConFile"; both ButtonVisualizza_Click and CorsaFinale branch on it.
    ''' </summary>
    Private FromIngr As String
    Private sOpenFilePath As String 'Nome del file 
    Private sSourceType As String

    Private Vnorm As Integer

    Private WlSorg() As Single 'vettore lunghezze d'onda delle sorgenti luce 
    ''' <summary>
    ''' Raw sample values of the current source or body, aligned index by index with WlSorg; on the
    ''' body paths these are reflectances in percent.
    ''' </summary>
    Private Sorg() As Single 'vettore della potenza della Sorgente luce 
    Private MaxSorg As Single 'valore massimo della sorgente luce in input 
    Private MaxSorgNC As Single 'valore massimo della sorgente luce originale (prima di moltiplicarlo per 100) 
    Private Xcmf() As Single 'vettore dei valori della cmf asse X 
    Private Ycmf() As Single 'vettore dei valori della cmf asse Y 
    Private Zcmf() As Single 'vettore dei valori della cmf asse Z 

    ''' <summary>
    ''' Running sums of the tristimulus integrals, divided by the normalising factor at the end of
    ''' CalcolaXYZt.
    ''' </summary>
    Private XnS As Single
    Private YnS As Single
    Private ZnS As Single

    ''' <summary>
    ''' Integer wavelengths of the resampled spectrum, produced by CalcolaLagrangeInterpolation.
    ''' </summary>
    Private WlSorgLI() As Integer 'vettore LI-lunghezze d'onda delle sorgenti luce 
    Private SorgLI() As Single 'vettore LI-della potenza della Sorgente luce 
    Private MaxSorgLI As Single 'LI-valore massimo della sorgente luce in input 

    ''' <summary>
    ''' Source or body spectrum after interpolation and subsampling to 360–780 nm.
    ''' </summary>
    Private InterpSorg As Spectrum.struct_Spectrum
    Private InterpSWT As Spectrum.struct_Spectrum
    ''' <summary>
    ''' Spectrum actually integrated: InterpSorg itself, or InterpSorg divided by InterpSWT when the
    ''' tile is in use.
    ''' </summary>
    Private InterpTot As Spectrum.struct_Spectrum

    ''' <summary>
    ''' Computed colour; XYZN holds the illuminant white and is only set on the body paths.
    ''' </summary>
    Private XYZC As ColorSpace.struct_XYZ
    Private XYZN As ColorSpace.struct_XYZ

    Private sSaveFileName As String
    Private sSaveFilePath As String 'Nome del file 

    ''' <summary>
    ''' True only while reflected light is selected; Tavoletta then divides the source by the tile
    ''' reflectance.
    ''' </summary>
    Private UseSWTile As Boolean     ' il flag della tavoletta è attivo(true) o no 
    Private sOpenFilePathSWTile As String 'Nome del file 
    ''' <summary>
    ''' "TILE" at start, "SWTILE" for a list tile, "SWTILEConFile" for a tile read from file; only
    ''' the last value makes Tavoletta read a file.
    ''' </summary>
    Private sSourceSWTile As String 'Non si riferisce al pannello PanelLight 

    ''' <summary>
    ''' Tile samples; a file tile is scaled to percent when its maximum is at most 1.
    ''' </summary>
    Private WlSWT() As Single 'vettore lunghezze d'onda della tavoletta tipo sw 
    Private SWT() As Single 'vettore della riflettanza della sw 
    Private MaxSWT As Single 'valore massimo della riflettanza della sw 
    Private WlSWTLI() As Integer 'vettore LI-lunghezze d'onda della tavoletta 
    Private SWTLI() As Single 'vettore LI-della riflettanza della tavoletta 
    Private MaxSWTLI As Single 'LI-valore massimo riflettanza della tavoletta 

    ''' <summary>
    ''' Interpolated spectra are always cut to this 360–780 nm window, so index 0 of the resampled
    ''' arrays corresponds to 360 nm.
    ''' </summary>
    Private Const Max_WL = 780 ' Maximum WaveLength (nm) 
    Private Const Min_WL = 360 ' Minimum WaveLength (nm) 
    ''' <summary>
    ''' Passed to every BMPGraphics call as the offset of the baseline in the plots.
    ''' </summary>
    Private Const ZEROLINE As Single = 10

    ''' <summary>
    ''' Plot ceiling: MaxSorg for a light source, a fixed 100 for reflectances in percent.
    ''' </summary>
    Private MaxGr As Single

    ''' <summary>
    ''' Recreated before each plot; its Custom* members supply the hand-drawn spectra and bitmaps
    ''' read by the Handplot branches.
    ''' </summary>
    Private frmG As frmSpectra2001000
    ''' <summary>
    ''' Stays Nothing until one of the illuminant buttons opens it, which is how the Handplot
    ''' illuminant check detects that nothing was drawn.
    ''' </summary>
    Private frmI As frmIlluminantSpectra

    ''' <summary>
    ''' Fills every list, puts "From File ..." last in each, selects defaults, then runs a first
    ''' calculation.
    ''' </summary>
    Private Sub frmColorSpecification_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        AdjustForm(Me)
        ShowIcon = False

        ComboBoxAddListRW(cmbIlluminant)

        Dim i As Integer

        Dim SL() As String = LightSource.ListLightSource
        Dim dim1 As Integer = SL.Length
        For i = 0 To dim1 - 1
            ComboBoxSorgenteLuce.Items.Add(SL(i))
        Next
        ' The literal "From File ..." is compared against in the selection handlers to switch to
        ' the file-reading paths.
        ComboBoxSorgenteLuce.Items.Add("From File ...")

        Dim NS() As String = LightSource.ListNonSelfluminousBody
        dim1 = NS.Length
        For i = 0 To dim1 - 1
            ComboBoxCorpoOpaco.Items.Add(NS(i))
        Next
        ComboBoxCorpoOpaco.Items.Add("From File ...")

        Dim SW() As String = LightSource.ListSWTile
        dim1 = SW.Length
        For i = 0 To dim1 - 1
            ComboBoxSWTile.Items.Add(SW(i))
        Next
        ComboBoxSWTile.Items.Add("From File ...")

        ' The observer is selected first because its handler sets sOss, which the calculation
        ' launched below needs.
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items.Item(0)
        ComboBoxSorgenteLuce.SelectedItem = ComboBoxSorgenteLuce.Items.Item(0)

        ' Selecting the first source above already fired its handler; FromIngr and the tile flags
        ' are set again here so the first run always starts from a list light source without a
        ' tile.
        FromIngr = "SorgenteLuce"

        UseSWTile = False
        sSourceSWTile = "TILE"

        ' Raising INIZIO before the first run lets SwitchHP and the guarded handlers act from now
        ' on.
        INIZIO = True
        ButtonVisualizza_Click(Me, e)

    End Sub

    ''' <summary>
    ''' Runs the path chosen by FromIngr after clearing the interpolated spectra left by the
    ''' previous run; the progress bar steps are fixed values, not measured progress.
    ''' </summary>
    Private Sub ButtonVisualizza_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonVisualizza.Click
        ProgressBar1.Visible = True

        'Pulizia variabili
        InterpSorg = Nothing
        InterpSWT = Nothing
        InterpTot = Nothing

        ProgressBar1.Value = 10

        ProgressBar1.Value = 20

        ' Any other FromIngr value runs nothing and only hides the progress bar.
        If FromIngr = "SorgenteLuce" Then
            PartenzaDaSorgenteLuce()

        ElseIf FromIngr = "CorpoOpaco" Then
            PartenzaDaCorpoOpaco()

        ElseIf FromIngr = "SorgenteLuceConFile" Then
            PartenzaDaSorgenteLuceConFile()

        ElseIf FromIngr = "CorpoOpacoConFile" Then
            PartenzaDaCorpoOpacoConFile()

        End If

        ProgressBar1.Value = 30

        ProgressBar1.Value = 40

        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Light source from the list or hand-drawn: interpolate, optionally divide by the tile, then
    ''' integrate with unit weighting.
    ''' </summary>
    Private Sub PartenzaDaSorgenteLuce()

        Dim sSorgLuce As String = ComboBoxSorgenteLuce.Text
        Dim sIll As String = "EE"

        ' A hand-drawn source with no wavelengths stops the run before any calculation.
        If sSorgLuce = "Handplot" Then
            If IsNothing(frmG.CustomLightSourceSpectrum.WaveLength) Then
                MessageBox.Show("Handplot light source not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return

            End If
        End If

        CalcolaSorgenteluce(sSorgLuce)
        CalcolaLagrangeInterpolation()

        ' The tile for a light source is looked up under the equal-energy key "EE".
        Tavoletta(sIll, ComboBoxSWTile.Text)
        ' Tavoletta leaves InterpTot without values when the tile file cannot be read, so nothing
        ' is integrated.
        If InterpTot.Value Is Nothing Then Return

        ' 421 ones, one per nanometre from 360 to 780, so the integral weighs only the source and
        ' the colour-matching functions.
        ReDim SpectrIll(420)
        Dim j As Integer
        For j = 0 To 420
            SpectrIll(j) = 1
        Next

        CorsaFinale("UNO")
    End Sub

    ''' <summary>
    ''' Body path: the spectrum is a reflectance that is computed for the selected illuminant and
    ''' integrated weighted by that illuminant.
    ''' </summary>
    Private Sub PartenzaDaCorpoOpaco()

        Dim sIll As String = cmbIlluminant.Text

        Dim sSorgOpaca As String = ComboBoxCorpoOpaco.Text
        If sSorgOpaca = "Handplot" Then
            If IsNothing(frmG.CustomNonSelfluminousBodySpectrum.WaveLength) Then
                MessageBox.Show("Handplot light source not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        End If

        ' A hand-drawn illuminant only exists after the illuminant window has been opened, so frmI
        ' being Nothing means nothing was drawn.
        If sIll = "Handplot" Then
            If IsNothing(frmI) Then
                MessageBox.Show("Handplot illuminant not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        End If

        'Veramente partenza da sorgente luce: il riferimento ad Ill
        CalcolaSpettroIlluminante(sIll)

        'Sorg
        CalcolaCorpoOpaco(sIll, ComboBoxCorpoOpaco.Text)

        ' The tile is never applied to a body, so the interpolated reflectance is integrated
        ' directly.
        CalcolaLagrangeInterpolation()

        InterpTot = InterpSorg

        CorsaFinale(sIll)

    End Sub

    ''' <summary>
    ''' Same as PartenzaDaSorgenteLuce, but the samples come from the chosen file; a failed read
    ''' leaves WlSorg Nothing and ends the run.
    ''' </summary>
    Private Sub PartenzaDaSorgenteLuceConFile()
        PrendiValoriFile()
        If WlSorg Is Nothing Then Return
        CalcolaLagrangeInterpolation()

        Dim sIll As String = "EE"

        Tavoletta(sIll, ComboBoxSWTile.Text)
        If InterpTot.Value Is Nothing Then Return

        ReDim SpectrIll(420)
        Dim j As Integer
        For j = 0 To 420
            SpectrIll(j) = 1
        Next

        CorsaFinale("UNO")

    End Sub


    ''' <summary>
    ''' Body read from file; the file values are scaled to percent in PrendiValoriFile when their
    ''' maximum is at most 1.
    ''' </summary>
    Private Sub PartenzaDaCorpoOpacoConFile()
        Dim sIll As String = cmbIlluminant.Text

        If sIll = "Handplot" Then
            If IsNothing(frmI) Then
                MessageBox.Show("Handplot illuminant not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        End If

        PrendiValoriFile()
        If WlSorg Is Nothing Then Return
        CalcolaLagrangeInterpolation()

        InterpTot = InterpSorg

        ' The illuminant is computed after interpolation here, but before CorsaFinale, which needs
        ' SpectrIll and XYZN.
        CalcolaSpettroIlluminante(sIll)

        CorsaFinale(sIll)


    End Sub

    ''' <summary>
    ''' Builds InterpTot from InterpSorg, dividing wavelength by wavelength by the interpolated tile
    ''' reflectance when UseSWTile is set.
    ''' </summary>
    Private Sub Tavoletta(ByVal sIll As String, ByVal sSWTile As String)


        'La tavoletta tipo sw ha significato solo in riflessione, 
        'non in trasmissione. La luce non può attraversare la tavoletta 
        'tipo sw. Nel caso in esame la sorgente luminosa agisce direttamente 
        'sul corpo opaco e non interagisce con la tavoletta di riferimento 
        'tipo sw 

        'Tale dominio di validità può essere abbastanza puerile se si 
        'tiene conto che, nei confronti della fisica, la grandezza che si 
        'misura con il colore risulta, in generale, una attribuzione 
        'soggettiva, variabile con l'osservatore e con le condizioni di 
        'osservazione. Come si è visto precedentemente, le funzioni 
        'spettrali da associare alla grandezza luce unificano le percezioni in 
        'un indice colorimetrico utile tanto per la caratterizzazione dei 
        'sistemi ottici, quanto per la corrispondenza con le grandezze 
        'soggettive della percezione. 

        If UseSWTile = True Then
            ' Either path fills WlSWT and SWT; a failed file read leaves WlSWT Nothing and returns
            ' before InterpTot is rebuilt.
            If sSourceSWTile = "SWTILEConFile" Then PrendiValoriFileSWT() Else CalcolaSWTile(sIll, sSWTile)
            If WlSWT Is Nothing Then Return

            CalcolaLagrangeInterpolationSWT()

            Dim i As Integer
            ' Both interpolated spectra are subsampled to the same 360–780 window, so they are
            ' walked with one shared index.
            Dim MaxWL As Integer = InterpSorg.WaveLength.Length
            InterpTot = New Spectrum.struct_Spectrum(MaxWL)

            For i = 0 To MaxWL - 1
                InterpTot.WaveLength(i) = InterpSorg.WaveLength(i)
                ' Example: a source value of 80 at a wavelength where the tile reflects 40 gives
                ' 2; MaxValue tracks the largest quotient.
                InterpTot.Value(i) = InterpSorg.Value(i) / InterpSWT.Value(i)
                If InterpTot.Value(i) > InterpTot.MaxValue Then InterpTot.MaxValue = InterpTot.Value(i)
            Next

        Else
            ' Without a tile, InterpTot and InterpSorg are the same spectrum.
            InterpTot = InterpSorg

        End If

    End Sub

    ''' <summary>
    ''' Shared tail of every path: load the colour-matching functions, integrate, plot, optionally
    ''' save, then enable the result buttons.
    ''' </summary>
    Private Sub CorsaFinale(ByVal sIll As String)
        PrendiCMF()
        ' Needs InterpTot, SpectrIll and the CMF arrays already set, which is why it follows
        ' PrendiCMF and the path-specific steps.
        CalcolaXYZt()

        If FromIngr = "SorgenteLuce" Then
            VisualizzaSpettroSorgenteLuce()

        ElseIf FromIngr = "CorpoOpaco" Then
            VisualizzaRiflettanzaCorpoOpaco()

        ElseIf FromIngr = "SorgenteLuceConFile" Then
            VisualizzaSpettroSorgenteLuce()

        ElseIf FromIngr = "CorpoOpacoConFile" Then
            VisualizzaRiflettanzaCorpoOpaco()

        End If

        ' The saved spectrum is InterpTot, so with a tile it is the divided spectrum.
        If CBSaveLI.Checked Then
            SalvaValoriLIFile()
        End If

        ButtonShowDataSpectra.Enabled = True
        ButtonVisualizzaIlluminante.Enabled = True

        ButtonOutput.Enabled = True
    End Sub

    ''' <summary>
    ''' Converts fractional values to percent in place, e.g. 0.85 becomes 85.
    ''' </summary>
    Private Sub MoltiplicaPerCento()
        Dim j As Integer
        Dim dimSorg As Integer = Sorg.Length
        For j = 0 To dimSorg - 1

            Sorg(j) = 100 * Sorg(j)
        Next
    End Sub

    ''' <summary>
    ''' A hand-drawn spectrum from frmG is also written to LightSource.CustomLightSource; either way
    ''' the result is copied into the shared sample fields.
    ''' </summary>
    Private Sub CalcolaSorgenteluce(ByVal sSorgLuce As String)

        If sSorgLuce = "Handplot" Then
            SLightSource = LightSource.LightSource(sOss, frmG.CustomLightSourceSpectrum)
            LightSource.CustomLightSource = SLightSource

        Else
            SLightSource = LightSource.LightSource(sOss, sSorgLuce)

        End If

        WlSorg = SLightSource.Spectrum.WaveLength
        Sorg = SLightSource.Spectrum.Value
        MaxSorg = SLightSource.Spectrum.MaxValue

    End Sub

    ''' <summary>
    ''' Like CalcolaSorgenteluce, but the body spectrum also depends on the illuminant key sIll.
    ''' </summary>
    Private Sub CalcolaCorpoOpaco(ByVal sIll As String, ByVal sSorgOpaca As String)

        If sSorgOpaca = "Handplot" Then
            SNonSelfluminousBody = LightSource.NonSelfluminousBody(sOss, sIll, frmG.CustomNonSelfluminousBodySpectrum)
            LightSource.CustomNonSelfluminousBody = SNonSelfluminousBody

        Else
            SNonSelfluminousBody = LightSource.NonSelfluminousBody(sOss, sIll, sSorgOpaca)
        End If

        WlSorg = SNonSelfluminousBody.Spectrum.WaveLength
        Sorg = SNonSelfluminousBody.Spectrum.Value
        MaxSorg = SNonSelfluminousBody.Spectrum.MaxValue


    End Sub

    ''' <summary>
    ''' The wavelengths are copied element by element into a new WlSWT array of the same length; the
    ''' reflectances are assigned directly.
    ''' </summary>
    Private Sub CalcolaSWTile(ByVal sIll As String, ByVal sSWTile As String)

        SWTile = LightSource.SWTile(sOss, sIll, sSWTile)

        Dim i As Integer

        Dim Nlambda As Integer = SWTile.Spectrum.WaveLength.Length
        ReDim WlSWT(Nlambda - 1)

        For i = 0 To Nlambda - 1
            WlSWT(i) = SWTile.Spectrum.WaveLength(i)
        Next

        SWT = SWTile.Spectrum.Reflection
        MaxSWT = SWTile.Spectrum.MaxReflection

    End Sub

    Private Sub MoltiplicaPerCentoSWT()
        Dim j As Integer
        Dim dim1 As Integer = SWT.Length
        For j = 0 To dim1 - 1
            SWT(j) = 100 * SWT(j)
        Next
    End Sub

    ''' <summary>
    ''' Sets SpectrIll, MaxIll and XYZN for the chosen illuminant or the hand-drawn one held by
    ''' frmI.
    ''' </summary>
    Private Sub CalcolaSpettroIlluminante(ByVal sIll As String)


        If sIll = "Handplot" Then
            'sOss è globale
            Ill = ReferenceWhite.ReferenceWhite(sOss, frmI.CustomReferenceWhiteSpectrum)
            ReferenceWhite.CustomReferenceWhite = Ill
        Else
            Ill = ReferenceWhite.ReferenceWhite(sOss, sIll)

        End If

        SpectrIll = Ill.Spectrum.Value
        MaxIll = Ill.Spectrum.MaxValue
        XYZN = Ill.CIEColorSystems.XYZ

    End Sub

    ''' <summary>
    ''' Interpolation range starts at 360 nm or the first sample, whichever is lower, and ends at
    ''' 780 nm or the last sample, whichever is higher.
    ''' </summary>
    Private Sub CalcolaLagrangeInterpolation()

        If WlSorg(0) < 200 Then MessageBox.Show("Unable to execute Interpolation, minimum wavelength must be 200 nm o greater!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Dim iMinWL, iMaxWL As Integer

        ' Example: samples from 380 to 730 nm give a range of 360–780; samples from 300 to 830
        ' give 300–830.
        If WlSorg(0) > Min_WL Then
            iMinWL = Min_WL
        Else
            iMinWL = CInt(WlSorg(0))
        End If

        Dim imax As Integer = WlSorg.Length - 1
        If WlSorg(imax) > Max_WL Then
            iMaxWL = CInt(WlSorg(imax))
        Else
            iMaxWL = Max_WL
        End If

        ' The range can be wider than the samples, so values are produced outside the measured
        ' wavelengths too.
        InterpSorg = Spectrum.GetLagrangeInterpolation(WlSorg, Sorg, iMinWL, iMaxWL)
        ' The result is then cut back to exactly 360–780 nm, so every interpolated spectrum has
        ' the same length and start.
        InterpSorg = Spectrum.SubsampleSpectrum(InterpSorg, Min_WL, Max_WL)
        WlSorgLI = Utility.ConvertFSingleToInteger(InterpSorg.WaveLength)
        SorgLI = InterpSorg.Value
        MaxSorgLI = InterpSorg.MaxValue

    End Sub

    ''' <summary>
    ''' Same range rule and resampling as CalcolaLagrangeInterpolation, applied to the tile samples.
    ''' </summary>
    Private Sub CalcolaLagrangeInterpolationSWT()

        If WlSWT(0) < 200 Then MessageBox.Show("Unable to execute Interpolation, minimum wavelength must be 200 nm o greater!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Dim iMinWL, iMaxWL As Integer

        If WlSWT(0) > Min_WL Then
            iMinWL = Min_WL
        Else
            iMinWL = CInt(WlSWT(0))
        End If

        Dim imax As Integer = WlSWT.Length - 1
        If WlSWT(imax) > Max_WL Then
            iMaxWL = CInt(WlSWT(imax))
        Else
            iMaxWL = Max_WL
        End If

        InterpSWT = Spectrum.GetLagrangeInterpolation(WlSWT, SWT, iMinWL, iMaxWL)
        InterpSWT = Spectrum.SubsampleSpectrum(InterpSWT, Min_WL, Max_WL)
        WlSWTLI = Utility.ConvertFSingleToInteger(InterpSWT.WaveLength)
        SWTLI = InterpSWT.Value
        MaxSWTLI = InterpSWT.MaxValue

    End Sub

    ''' <summary>
    ''' The colour-matching functions depend only on the selected observer.
    ''' </summary>
    Private Sub PrendiCMF()

        Dim CMF As CMFCC.struct_CMF = CMFCC.CMF(sOss)   'A SECONDA DELL'OSSERVATORE 
        Xcmf = CMF.Xcmf
        Ycmf = CMF.Ycmf
        Zcmf = CMF.Zcmf

    End Sub

    ''' <summary>
    ''' Sums spectrum × weighting × colour-matching function over wavelength, then normalises so Y
    ''' is on a 0–100 scale.
    ''' </summary>
    Private Sub CalcolaXYZt()
        Dim t, nlam As Integer
        Dim ynorm As Double

        nlam = WlSorg.Length

        ' Index of 360 nm in the total spectrum; the loops index SpectrIll and the CMF arrays from
        ' 0 while InterpTot is offset by it, so all are treated as starting at 360 nm.
        Dim ind400 As Integer = Utility.FindWavelengthIndex(Utility.ConvertFSingleToInteger(InterpTot.WaveLength), Min_WL)

        XnS = 0 'coordinate tristimolari della sorgente 
        YnS = 0
        ZnS = 0

        ' Offsets 40 to 340 from 360 nm cover 400–700 nm at one-nanometre steps; the other option
        ' covers 0 to 420, i.e. 360–780 nm.
        If RB400700.Checked Then
            t = 40

            Do While t <= 340
                XnS = XnS + (InterpTot.Value(ind400 + t)) * SpectrIll(t) * Xcmf(t)
                YnS = YnS + (InterpTot.Value(ind400 + t)) * SpectrIll(t) * Ycmf(t)
                ZnS = ZnS + (InterpTot.Value(ind400 + t)) * SpectrIll(t) * Zcmf(t)
                ynorm = ynorm + Ycmf(t) * SpectrIll(t)

                t = t + 1

            Loop

        ElseIf RB360780.Checked Then
            t = 0
            Do While t <= 420
                XnS = XnS + (InterpTot.Value(ind400 + t)) * SpectrIll(t) * Xcmf(t)
                YnS = YnS + (InterpTot.Value(ind400 + t)) * SpectrIll(t) * Ycmf(t)
                ZnS = ZnS + (InterpTot.Value(ind400 + t)) * SpectrIll(t) * Zcmf(t)
                ynorm = ynorm + Ycmf(t) * SpectrIll(t)

                t = t + 1

            Loop
        End If

        ' For a light source the factor is YnS/100, so Y comes out as exactly 100: with YnS = 250
        ' and XnS = 240, ynorm is 2.5 and X is 96.
        If FromIngr = "SorgenteLuce" Or FromIngr = "SorgenteLuceConFile" Then
            ynorm = YnS / 100

        End If

        ' For a body ynorm is the sum of the illuminant-weighted y function, so a flat 50 %
        ' reflectance gives Y = 50.
        XnS = XnS / ynorm
        YnS = YnS / ynorm
        ZnS = ZnS / ynorm

        ' The structure is reset first so no member from the previous run remains.
        XYZC = Nothing
        XYZC.X = XnS
        XYZC.Y = YnS
        XYZC.Z = ZnS

    End Sub

    ''' <summary>
    ''' Draws the raw samples and the interpolated curve into OffBMP, scaled to the source maximum;
    ''' the bitmap is shown later by ButtonShowDataSpectra.
    ''' </summary>
    Private Sub VisualizzaSpettroSorgenteLuce()

        Dim SW As Spectrum.struct_Spectrum
        SW.WaveLength = WlSorg
        SW.Value = Sorg
        SW.MaxValue = MaxSorg

        MaxGr = MaxSorg
        frmG = New frmSpectra2001000

        OffBMP = New Bitmap(frmG.PBGraphicWidth, frmG.PBGraphicHeight)

        OffBMP = BMPGraphics.Spectrum200To1000(OffBMP, _
        SW, Color.OrangeRed, Color.Red, _
        InterpSorg, Color.DarkRed, SW.MaxValue, _
        Color.LightGray, Color.Gray, ZEROLINE, Color.LightGray, _
        False, Color.Transparent)

    End Sub

    ''' <summary>
    ''' Same plot for reflectances, with a fixed scale of 100 since body values are in percent.
    ''' </summary>
    Private Sub VisualizzaRiflettanzaCorpoOpaco()

        Dim SW As Spectrum.struct_Spectrum
        SW.WaveLength = WlSorg
        SW.Value = Sorg
        SW.MaxValue = MaxSorg

        MaxGr = 100

        frmG = New frmSpectra2001000

        OffBMP = New Bitmap(frmG.PBGraphicWidth, frmG.PBGraphicHeight)

        OffBMP = BMPGraphics.Spectrum200To1000(OffBMP, _
      SW, Color.PaleTurquoise, Color.DarkTurquoise, _
      InterpSorg, Color.RoyalBlue, MaxGr, _
      Color.LightGray, Color.Gray, ZEROLINE, Color.LightGray, _
      True, Color.LightGray)


    End Sub

    ''' <summary>
    ''' Only records the chosen path; the file is read when the next calculation runs.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As CancelEventArgs) Handles OpenFileDialog1.FileOk
        sOpenFilePath = OpenFileDialog1.FileName
        lblOpenFileName.Text = sOpenFilePath
    End Sub

    Private Sub PreparaPanelFile()
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads a file holding a pair count followed by wavelength and value pairs, all through the
    ''' Visual Basic Input function on file number 1.
    ''' </summary>
    Private Sub PrendiValoriFile()

        Dim MaxA As Integer
        Dim i As Integer
        Dim Ascissa, OrdinataV As Single


        ' Any read error jumps to ErrorHandler, which closes the file and sets WlSorg to Nothing
        ' as the failure signal callers test.
        On Error GoTo ErrorHandler


        FileOpen(1, sOpenFilePath, OpenMode.Input, OpenAccess.Read)
        Input(1, MaxA)      'Numero di coppie di dati (wavelength & power) 

        ' A count of zero is treated as a read error.
        If MaxA = 0 Then GoTo ErrorHandler

        ReDim WlSorg(MaxA - 1)
        ReDim Sorg(MaxA - 1)
        MaxSorg = 0

        For i = 0 To MaxA - 1
            Input(1, Ascissa)
            WlSorg(i) = Ascissa

            Input(1, OrdinataV)
            Sorg(i) = OrdinataV

            If Sorg(i) > MaxSorg Then
                MaxSorg = Sorg(i)
            End If
        Next

        ' Only body files are scaled; a light-source file keeps its values even when all are at
        ' most 1.
        If MaxSorg <= 1 And FromIngr = "CorpoOpacoConFile" Then
            MoltiplicaPerCento()
        End If

        FileClose(1)
        Exit Sub

ErrorHandler:
        MessageBox.Show("Error Reading File")
        FileClose(1)
        WlSorg = Nothing
        Exit Sub

    End Sub

    ''' <summary>
    ''' Unchecks saving and forgets the save path; every handler that changes the input calls it, so
    ''' a saved file always matches the settings that produced it.
    ''' </summary>
    Private Sub TogliSave()
        CBSaveLI.Checked = False
        lblSaveFileName.Text = ""
        sSaveFilePath = ""
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As CancelEventArgs) Handles SaveFileDialog1.FileOk
        sSaveFilePath = SaveFileDialog1.FileName
        lblSaveFileName.Text = sSaveFilePath
    End Sub

    ''' <summary>
    ''' Writes InterpTot to the path chosen in the save dialog.
    ''' </summary>
    Private Sub SalvaValoriLIFile()
        Spectrum.SaveSpectrum(sSaveFilePath, InterpTot)

    End Sub

    Private Sub OpenFileDialogSWTile_FileOk(ByVal sender As Object, ByVal e As CancelEventArgs) Handles OpenFileDialogSWTile.FileOk
        sOpenFilePathSWTile = OpenFileDialogSWTile.FileName
        lblOpenFileNameSWTile.Text = sOpenFilePathSWTile
    End Sub

    Private Sub PreparaPanelFileSWTile()

        OpenFileDialogSWTile.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same format as PrendiValoriFile on file number 2; tile values at most 1 are always scaled to
    ''' percent.
    ''' </summary>
    Private Sub PrendiValoriFileSWT()


        Dim MaxA As Integer
        Dim i As Integer
        Dim Ascissa, OrdinataV As Single

        On Error GoTo ErrorHandler


        FileOpen(2, sOpenFilePathSWTile, OpenMode.Input, OpenAccess.Read)
        Input(2, MaxA)

        If MaxA = 0 Then GoTo ErrorHandler

        ReDim WlSWT(MaxA - 1)
        ReDim SWT(MaxA - 1)
        MaxSWT = 0

        For i = 0 To MaxA - 1
            Input(2, Ascissa)
            WlSWT(i) = Ascissa

            Input(2, OrdinataV)
            SWT(i) = OrdinataV

            If SWT(i) > MaxSWT Then
                MaxSWT = SWT(i)
            End If
        Next

        If MaxSWT <= 1 Then
            MoltiplicaPerCentoSWT()
        End If

        FileClose(2)
        Exit Sub

ErrorHandler:
        MessageBox.Show("Error Reading File")
        FileClose(2)
        WlSWT = Nothing
        Exit Sub

    End Sub

    ''' <summary>
    ''' Switches between list and file light sources; it is not guarded by INIZIO, so it also runs
    ''' while Load selects the first item.
    ''' </summary>
    Private Sub ComboBoxSorgenteLuce_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxSorgenteLuce.SelectedIndexChanged

        TogliSave()

        ButtonOutput.Enabled = False
        ButtonDrawDataSpectra.Visible = False
        ButtonShowDataSpectra.Enabled = False

        ' The file dialog opens immediately; the path is only stored if the user confirms it.
        sSourceType = "SorgenteLuce"

        If ComboBoxSorgenteLuce.Text = "From File ..." Then
            PreparaPanelFile()
            FromIngr = "SorgenteLuceConFile"

        Else
            sOpenFilePath = ""
            lblOpenFileName.Text = ""
            lblOpenFileNameSWTile.Text = ""

            FromIngr = "SorgenteLuce"
            If ComboBoxSorgenteLuce.Text = "Handplot" Then
                ButtonDrawDataSpectra.Visible = True
            End If
        End If

        ' SwitchHP returns at once until INIZIO is True.
        SwitchHP()

    End Sub

    ''' <summary>
    ''' Same as the light-source handler, for the body list.
    ''' </summary>
    Private Sub ComboBoxCorpoOpaco_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxCorpoOpaco.SelectedIndexChanged

        TogliSave()

        ButtonOutput.Enabled = False
        ButtonDrawDataSpectra.Visible = False
        ButtonShowDataSpectra.Enabled = False

        sSourceType = "CorpoOpaco"

        If ComboBoxCorpoOpaco.Text = "From File ..." Then
            PreparaPanelFile()
            FromIngr = "CorpoOpacoConFile"

        Else
            sOpenFilePath = ""
            lblOpenFileName.Text = ""
            lblOpenFileNameSWTile.Text = ""

            FromIngr = "CorpoOpaco"
            If ComboBoxCorpoOpaco.Text = "Handplot" Then
                ButtonDrawDataSpectra.Visible = True
            End If
        End If

        SwitchHP()

    End Sub

    ''' <summary>
    ''' Handles both radio buttons, so one switch fires it twice, once for the button unchecked and
    ''' once for the one checked; each run rebuilds the panel from the checked state.
    ''' </summary>
    Private Sub RBSorgente_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBCorpoOpaco.CheckedChanged, RBSorgenteLuce.CheckedChanged

        If Not INIZIO Then Exit Sub
        TogliSave()

        ButtonDrawDataSpectra.Visible = False
        ButtonShowDataSpectra.Enabled = False

        ' Everything specific to either mode is hidden first and only the checked mode's controls
        ' are shown again.
        PanelLight.Visible = False
        ComboBoxCorpoOpaco.Visible = False
        GBIlluminante.Visible = False

        If RBSorgenteLuce.Checked = True Then
            PanelLight.Visible = True
            ButtonVisualizzaIlluminante.Visible = False
            ButtonDrawIlluminant.Visible = False
            ComboBoxSorgenteLuce.SelectedItem = ComboBoxSorgenteLuce.Items.Item(0)

            RBDirectLight.Checked = True
            RBReflectedLight.Checked = False
            ComboBoxSWTile.Visible = False

            UseSWTile = False
            sSourceSWTile = "TILE"

            FromIngr = "SorgenteLuce"


        ElseIf RBCorpoOpaco.Checked = True Then

            ButtonVisualizzaIlluminante.Visible = True

            ComboBoxCorpoOpaco.Visible = True
            ComboBoxCorpoOpaco.SelectedItem = ComboBoxCorpoOpaco.Items.Item(0)

            GBIlluminante.Visible = True
            ' Choosing a body also selects a fixed entry of the illuminant list, which fires the
            ' illuminant handler.
            cmbIlluminant.SelectedItem = cmbIlluminant.Items.Item(5)
            FromIngr = "CorpoOpaco"

        End If

        SwitchHP()

        ButtonOutput.Enabled = False

    End Sub

    ''' <summary>
    ''' Tells frmG which kind of hand-drawn spectrum it should accept, based on the checked mode and
    ''' its combo text.
    ''' </summary>
    Private Sub SwitchHP()
        If Not INIZIO Then Exit Sub

        frmG.DrawCustomLightSource = False
        frmG.DrawCustomNonSelfluminousBody = False

        If RBSorgenteLuce.Checked Then

            If ComboBoxSorgenteLuce.Text = "Handplot" Then
                frmG.DrawCustomLightSource = True
            End If

        ElseIf RBCorpoOpaco.Checked Then

            If ComboBoxCorpoOpaco.Text = "Handplot" Then
                frmG.DrawCustomNonSelfluminousBody = True

            End If

        End If

    End Sub

    Private Sub CBSaveLI_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBSaveLI.CheckedChanged

        If CBSaveLI.Checked Then SaveFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Maps display names of the cone-fundamental observers to the keys used by the lookup
    ''' routines; other names are used unchanged.
    ''' </summary>
    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged

        sOss = ComboBoxOsservatore.Text
        Select Case sOss
            Case "VOS"
                sOss = "VOS XYZ"

            Case "Stockman-Sharpe", "fund CIE 2°"
                sOss = "SS2 XYZ"

            Case "Stockman-Sharpe 10°", "fund CIE 10°"
                sOss = "SS10 XYZ"
        End Select

        TogliSave()

        ButtonOutput.Enabled = False
    End Sub

    ''' <summary>
    ''' Changing the illuminant invalidates the current result and the illuminant view until the
    ''' next calculation.
    ''' </summary>
    Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbIlluminant.SelectedIndexChanged

        TogliSave()

        ButtonOutput.Enabled = False

        ButtonDrawIlluminant.Visible = False
        ButtonVisualizzaIlluminante.Enabled = False 'Visualizzato quando è cliccato sul RBCorpoOpaco

        If cmbIlluminant.Text = "Handplot" Then
            ButtonDrawIlluminant.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Only reflected light enables the tile; switching back disables it without clearing the tile
    ''' source selection.
    ''' </summary>
    Private Sub RBDLRL_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBDirectLight.CheckedChanged, RBReflectedLight.CheckedChanged

        If Not INIZIO Then Exit Sub

        TogliSave()

        If RBReflectedLight.Checked Then
            ComboBoxSWTile.Visible = True
            ComboBoxSWTile.SelectedItem = ComboBoxSWTile.Items.Item(0)
            UseSWTile = True
        Else
            ComboBoxSWTile.Visible = False
            UseSWTile = False
        End If
    End Sub

    ''' <summary>
    ''' Chooses where Tavoletta gets the tile: a file or the list entry.
    ''' </summary>
    Private Sub ComboBoxSWTile_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxSWTile.SelectedIndexChanged

        If Not INIZIO Then Exit Sub

        TogliSave()

        If ComboBoxSWTile.Text = "From File ..." Then
            PreparaPanelFileSWTile()
            sSourceSWTile = "SWTILEConFile"
        Else
            sOpenFilePathSWTile = ""
            lblOpenFileNameSWTile.Text = ""
            sSourceSWTile = "SWTILE"

        End If

    End Sub


    ''' <summary>
    ''' Opens the result window; a light source is passed as its own reference, a body is passed
    ''' with the illuminant white XYZN as reference.
    ''' </summary>
    Private Sub ButtonColore_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOutput.Click

        Dim ill As String = cmbIlluminant.Text

        Dim frm As New frmColor
        frm.ShowXYZ = True

        If RBSorgenteLuce.Checked Then

            ' The three cone-fundamental keys show LMS; every other observer shows Lab, Luv and
            ' uv.
            Select Case sOss
                Case "VOS XYZ", "SS2 XYZ", "SS10 XYZ"
                    frm.ShowLMS = True

                Case Else

                    frm.ShowLABLUV = True
                    frm.Showuv = True

            End Select

            frm.InitializefrmColor(sOss, XYZC.X, XYZC.Y, XYZC.Z, XYZC)

        Else

            frm.ShowLightSource = True

            Select Case sOss
                Case "VOS XYZ", "SS2 XYZ", "SS10 XYZ"
                    frm.ShowLMS = True

                Case Else

                    frm.ShowLABLUV = True
                    frm.Showuv = True

            End Select

            ' The whiteness-tint option is only offered under D65.
            If ill = "D65" Then frm.ShowWTIndex = True

            frm.InitializefrmColor(sOss, XYZN.X, XYZN.Y, XYZN.Z, XYZC)

        End If

        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the selected illuminant without drawing; the new frmI also satisfies the Handplot
    ''' check in the body paths.
    ''' </summary>
    Private Sub ButtonVisualizzaIlluminante_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonVisualizzaIlluminante.Click

        frmI = New frmIlluminantSpectra
        frmI.DrawCustomReferenceWhite = False
        frmI.InitializefrmIlluminantSpectra(cmbIlluminant.Text)
        frmI.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the illuminant window in drawing mode, replacing any previous frmI.
    ''' </summary>
    Private Sub ButtonDrawIlluminant_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDrawIlluminant.Click

        frmI = New frmIlluminantSpectra
        frmI.DrawCustomReferenceWhite = True
        frmI.InitializefrmIlluminantSpectra(cmbIlluminant.Text)
        frmI.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows the bitmap from the last calculation, or the hand-drawn one when a combo is on
    ''' Handplot.
    ''' </summary>
    Private Sub ButtonShowDataSpectra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonShowDataSpectra.Click


        frmG = New frmSpectra2001000
        frmG.DrawCustomLightSource = False
        frmG.DrawCustomNonSelfluminousBody = False

        ' Both combos are tested, so when both say Handplot the body bitmap wins.
        If ComboBoxSorgenteLuce.Text = "Handplot" Then
            OffBMP = frmG.CustomLightSourceBMP
            If IsNothing(OffBMP) Then
                MessageBox.Show("Handplot light source not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        End If


        If ComboBoxCorpoOpaco.Text = "Handplot" Then
            OffBMP = frmG.CustomNonSelfluminousBodyBMP
            If IsNothing(OffBMP) Then
                MessageBox.Show("Handplot non selfluminous color not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        End If

        frmG.InitializefrmSpectra2001000(OffBMP, False)

        ' The label shows MaxSorg even for bodies, whose plot is scaled to 100.
        frmG.SetMaxGRLabel(MaxSorg)

        frmG.ShowDialog()


    End Sub

    ''' <summary>
    ''' Opens an empty wavelength grid for drawing a spectrum; results are disabled until a new
    ''' calculation is run.
    ''' </summary>
    Private Sub ButtonDrawDataSpectra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDrawDataSpectra.Click

        ButtonShowDataSpectra.Enabled = False

        frmG = New frmSpectra2001000
        OffBMP = New Bitmap(frmG.PBGraphicWidth, frmG.PBGraphicHeight)
        OffBMP = BMPGraphics.MainWaveLengthsBMP(OffBMP, Color.White, Color.LightGray, ZEROLINE, Color.White)

        If RBSorgenteLuce.Checked Then
            frmG.DrawCustomLightSource = True
        ElseIf RBCorpoOpaco.Checked Then

            frmG.DrawCustomNonSelfluminousBody = True

        End If

        frmG.InitializefrmSpectra2001000(OffBMP, True)


        frmG.ShowDialog()


    End Sub


End Class
