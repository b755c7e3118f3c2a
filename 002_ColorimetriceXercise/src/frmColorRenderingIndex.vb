' Computes CIE colour rendering indices for a light source over fourteen samples named in Munsell
' notation, and shows per-sample and averaged results in a form. ButtonCalcola_Click drives the
' work in a fixed order: it loads colour-matching functions for the chosen observer, builds a
' 360–780 nm test spectrum from the library, a file or a hand-drawn curve, and optionally divides
' it by a tile reflectance. It then finds the correlated colour temperature, builds a Planckian or
' daylight reference, and renders every sample under both sources. Nearly all intermediate results
' live in form fields that later steps read, so the steps cannot be reordered. The Next and Back
' buttons walk the sample list, redrawing the reflectance graph and the two rendered swatches from
' the stored results.
Imports CVC
Imports CVC.Monitor
Imports CVC.ColorSpace
Imports System.ComponentModel
Imports CVC.ReferenceWhite
Imports CVC.CVCCommonRoutines
Imports CVC.LightSource
Imports CVC.Utility
Imports CVC.Spectrum
Imports CVC.CMFCC
Imports CVC.BMPGraphics
Imports CVC.Munsell.MunsellRender

''' <summary>
''' Every per-wavelength loop here reads arrays by position 0..420 and treats position i as 360 + i
''' nm, so the spectra and the colour-matching functions must all share that 421-point grid.
''' </summary>
Public Class frmColorRenderingIndex
    'Indice di Resa Cromatica CIE

    Private sOpenFilePath As String     'percorso al file srg da aprire
    ''' <summary>
    ''' Set by the illuminant combo whenever "From File ..." is chosen; decides whether
    ''' ButtonCalcola reads the spectrum file or asks the library.
    ''' </summary>
    Private FromFile As Boolean 'illuminante letto da file

    ''' <summary>
    ''' Filled from CMF(sOss) at the start of each calculation, so a change of observer takes effect
    ''' only on the next calculation.
    ''' </summary>
    Private Xcmf(), Ycmf(), Zcmf() As Single    'funzioni colorimetriche standard

    Private WlSorg() As Single          'elenco delle lunghezze d'onda
    Private Sorg() As Single            'spettri da leggere e interpolare
    ''' <summary>
    ''' When the largest value read from the file is 1 or less, the spectrum is rescaled so that
    ''' this maximum becomes 100.
    ''' </summary>
    Private MaxSorg As Single           'massimo spettro

    Private MaxSorgLI As Single         'max spettro interpolato

    Private InterpTest As struct_Spectrum                 'Lagrange Interpolation sorgente test necessaria a razionalizzare lo spettro e le funzioni colorimetriche
    Private InterpRef As struct_Spectrum                  'Lagrange Interpolation sorgente di riferimento
    Private InterpSWT As struct_Spectrum                  'Lagrange Interpolation SWT
    ''' <summary>
    ''' The spectrum used for all colour sums: InterpTest itself in direct-light mode, or InterpTest
    ''' divided point by point by the tile in reflected-light mode.
    ''' </summary>
    Private InterpTestTOT As struct_Spectrum              'Lagrange totale da testare
    ''' <summary>
    ''' Taken from InterpRef once the reference illuminant has been built.
    ''' </summary>
    Private InterpRefTOT As struct_Spectrum               'Lagrange totale di riferimento

    Private xccTI, yccTI, zccTI As Single    'coordinate di cromaticità CIE colore test illuminante
    Private UT, VT As Single      'coordinate uniformi diagramma u,v colore test illuminante
    Private xPLANCK, yPLANCK, zPLANCK As Single        'coordinate di cromaticità Planck
    Private xD, yD As Single   'coordinate di cromaticità CIE illuminanti CIE D
    Private xBB, yBB As Single  'coordinate di cromaticità planckiana
    ''' <summary>
    ''' Overwritten by CalcolaTc with each probe temperature, while TC keeps the rounded search
    ''' result that picks the reference type.
    ''' </summary>
    Private TT As Single        'Temperatura Corr Col Test
    Private TC As Single        'Temperatura Corr Col Rif

    ''' <summary>
    ''' Indices 0–7 feed the eight-sample average and 0–13 the fourteen-sample average; the same
    ''' index selects the list row, the bitmap and the MPTest/MPRif entry.
    ''' </summary>
    Private sPatchTest(13) As String   'elenco etichette MP Test
    Private MaxPatchRender(13) As Single    'Max spettro per ogni patch Test renderizzato
    Private WlPatchRenderSp() As Integer                            'Spettro renderizzato
    Private PatchRenderSp() As Single
    Private MaxPatchRenderLI(13) As Single    'Max spettro Lagrange Interpolation per ogni patch Test renderizzato
    Private WlPatchRenderSpLI() As Integer                      'Spettro renderizzato interpolato
    Private PatchRenderSpLI() As Single

    ''' <summary>
    ''' Ra and Rap are running sums of per-sample indices; CRI, CRIall, CRIp and CRIpall are the
    ''' rounded averages taken when the sum reaches sample 7 and sample 13.
    ''' </summary>
    Private Ra, Ri, Rap, Rip, CRI, CRIall, CRIp, CRIpall As Single

    Private ColorePunti() As Color      'definizione colori dei punti
    Private Const WidthPenna As Integer = 1     'spessore riga

    ''' <summary>
    ''' White-point XYZ of the test and reference sources with Y scaled to 100; passed to frmColor
    ''' and, with the matching RGB factor, to the monitor conversion in DisegnAll.
    ''' </summary>
    Private XYZIllTest, XYZIllRif As struct_XYZ
    Private RGBfctTest, RGBfctRif As Single

    Private OffGraph As Graphics                 'virtual screen
    ''' <summary>
    ''' One bitmap per sample, drawn at load by VisualizzaRiflessionePatch and reused by DisegnAll
    ''' and PBGR_Paint.
    ''' </summary>
    Private PatchMPBMP(13) As Bitmap
    Private OffBMPill As Bitmap
    Private OffGraphill As Graphics
    Private OffBMPBill As Bitmap                 ' spettro Bill
    ''' <summary>
    ''' Fakedv keeps the Faked flag from the last monitor conversion of that sample, so the colour
    ''' buttons can refuse to open a detail window for it.
    ''' </summary>
    Private Structure struct_Patch
        Dim Pic As PictureBox
        Dim XYZv As struct_XYZ
        Dim Fakedv As Boolean
    End Structure

    Private MPTest(13), MPRif(13) As struct_Patch
    ''' <summary>
    ''' Zero-based index of the displayed sample; the Next and Back buttons keep it between 0 and
    ''' 13.
    ''' </summary>
    Private CurrentMPn As Integer          'numero patch visualizzata MP 

    Private SWTile As struct_SWTile

    ''' <summary>
    ''' Set by the direct/reflected light radio buttons; when True, Tavoletta divides the test
    ''' spectrum by the tile reflectance.
    ''' </summary>
    Private UseSWTile As Boolean
    Private sOpenFilePathSWTile As String     'percorso al file txt
    ''' <summary>
    ''' "SWTILEConFile" makes Tavoletta read the tile from file; any other value makes it ask the
    ''' library through CalcolaSWTile.
    ''' </summary>
    Private sSourceSWTile As String

    Private WlSWT() As Single          'elenco delle lunghezze d'onda
    Private SWT() As Single            'spettri da leggere e interpolare
    Private MaxSWT As Single           'massimo spettro

    Private WlSWTLI() As Integer          'elenco delle lunghezze d'onda
    Private SWTLI() As Single            'spettri da leggere e interpolare
    Private MaxSWTLI As Single           'massimo spettro

    ''' <summary>
    ''' Set by CalcolaTc: LIM05 when the test point lies more than 0.05 from the Planckian locus in
    ''' u,v, LIML when the search is already past the isotemperature line on its first pass, LIMH
    ''' when Tc exceeds 25000 K. Any of them replaces the index table with a warning.
    ''' </summary>
    Private LIM05, LIML, LIMH As Boolean

    Private MaxGr As Single 'massimo riflesso grafico

    ''' <summary>
    ''' Supplies the hand-drawn spectrum read by CalcolaIllTest and displays the spectra; replaced
    ''' by ButtonDrawIlluminant and at the end of each calculation.
    ''' </summary>
    Private frmG As frmIlluminantSpectra
    ''' <summary>
    ''' Fills the combos and the fourteen sample labels, draws their reflectance bitmaps, then sets
    ''' INIZIO and runs a first calculation. The bitmaps must exist before the first DisegnAll reads
    ''' PatchMPBMP.
    ''' </summary>
    Private Sub frmIndiceResa_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load

        AdjustForm(Me)
        ShowIcon = False
        'lista illuminanti
        ComboBoxAddListRW(cmbIlluminant)
        cmbIlluminant.Items.Add("From File ...")

        'listatavolette
        Dim n, i As Integer
        ' Each tile name is followed by a final "From File ..." entry whose selection opens the
        ' tile file dialog.
        Dim listatavolette() As String = ListSWTile
        n = listatavolette.Length
        For i = 0 To n - 1
            ComboBoxSWTile.Items.Add(listatavolette(i))
        Next
        ComboBoxSWTile.Items.Add("From File ...")

        ButtonIndietro.Image = frmMainInterface.ImageList1.Images(21)
        ButtonAvanti.Image = frmMainInterface.ImageList1.Images(22)

        sPatchTest(0) = "7.5 R/6/4"
        sPatchTest(1) = "5 Y/6/4"
        sPatchTest(2) = "5 GY/6/8"
        sPatchTest(3) = "2.5 G/6/6"
        sPatchTest(4) = "10 BG/6/4"
        sPatchTest(5) = "5 PB/6/8"
        sPatchTest(6) = "2.5 P/6/8"
        sPatchTest(7) = "10 P/6/8"
        sPatchTest(8) = "4.5 R/4/13"
        sPatchTest(9) = "5 Y/8/13"
        sPatchTest(10) = "4.5 G/5/8"
        sPatchTest(11) = "3 PB/3/11"
        sPatchTest(12) = "5 YR/8/4"
        sPatchTest(13) = "5 GY/4/4"

        ' Draws all fourteen bitmaps; later calculations re-read the sample spectra but never
        ' redraw these bitmaps.
        PrendiImmRifl()


        FromFile = False
        CurrentMPn = 0
        AddHandler PBGR.Paint, AddressOf PBGR_Paint

        ' Selected before INIZIO is set; the observer handler does not test INIZIO, so sOss is
        ' already filled when the first calculation runs.
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)
        ' Set before the illuminant selection below, so the illuminant handler runs for it; every
        ' handler that tests INIZIO ignores changes made while it is still False.
        INIZIO = True

        cmbIlluminant.SelectedItem = cmbIlluminant.Items(5)
        ButtonCalcola_Click(Me, e)

    End Sub
    Private INIZIO As Boolean

    ''' <summary>
    ''' Stores the observer name, which picks the colour-matching functions, the RGB factors and the
    ''' subscript labels.
    ''' </summary>
    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged
        sOss = ComboBoxOsservatore.Text
        VisualizzaPendici()
    End Sub
    Private sOss As String
    ''' <summary>
    ''' Hides all six subscript labels first, so only SetPendiciCIE can make them visible again.
    ''' </summary>
    Private Sub VisualizzaPendici()
        ResettaPendici()

        Select Case sOss
            Case "CIE '31"
                SetPendiciCIE()
            Case "CIE '64"
                SetPendiciCIE()
        End Select

    End Sub

    Private Sub ResettaPendici()

        pedice1.Visible = False
        pedice2.Visible = False
        pedice3.Visible = False
        pedice4.Visible = False
        pedice5.Visible = False
        pedice6.Visible = False

    End Sub
    ''' <summary>
    ''' Only "CIE '64" sets the labels to "10" and shows them; "CIE '31" and any other text return
    ''' early, leaving them hidden by ResettaPendici.
    ''' </summary>
    Private Sub SetPendiciCIE()

        Dim visib As Boolean

        Select Case sOss
            Case "CIE '31"
                visib = False
                Exit Sub
            Case "CIE '64"
                visib = True
            Case Else
                Exit Sub
        End Select

        pedice1.Text = "10"
        pedice2.Text = "10"
        pedice3.Text = "10"
        pedice4.Text = "10"
        pedice5.Text = "10"
        pedice6.Text = "10"

        If visib Then
            pedice1.Visible = True
            pedice2.Visible = True
            pedice3.Visible = True
            pedice4.Visible = True
            pedice5.Visible = True
            pedice6.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' PrendiPatchRifleRender must run before each drawing because it leaves that sample's spectrum
    ''' in PatchRenderSp, which VisualizzaRiflessionePatch plots.
    ''' </summary>
    Private Sub PrendiImmRifl()
        Dim i As Integer
        For i = 0 To 13
            PrendiPatchRifleRender(i, sPatchTest(i))
            VisualizzaRiflessionePatch(i)
        Next
    End Sub

    ''' <summary>
    ''' Reads the file, interpolates over a range widened to include 360–780 nm, then trims to
    ''' 360–780 so the result lines up with the colour-matching functions. Returns False when the
    ''' read failed, signalled by WlSorg being Nothing.
    ''' </summary>
    Private Function CalcolaIllTestFromFile() As Boolean

        PrendiValoriFile()
        If WlSorg Is Nothing Then Return False

        Dim InterpTestFS As struct_Spectrum
        'LetaggiaSpettro
        Dim wlI, wlE As Integer
        ' A file covering 380–730 nm gives wlI 360 and wlE 780; one covering 300–830 nm gives 300
        ' and 830, so all measured points take part in the interpolation before trimming.
        wlI = If(WlSorg(0) > 360, 360, CInt(WlSorg(0)))
        wlE = If(WlSorg(WlSorg.Length - 1) > 780, CInt(WlSorg(WlSorg.Length - 1)), 780)

        InterpTestFS = GetLagrangeInterpolation(WlSorg, Sorg, wlI, wlE)
        'subsampled da 360 a 780
        Dim Interp360a780 As struct_Spectrum
        Interp360a780 = SubsampleSpectrum(InterpTestFS, 360, 780)

        InterpTest.WaveLength = Interp360a780.WaveLength
        InterpTest.Value = Interp360a780.Value
        InterpTest.MaxValue = Interp360a780.MaxValue
        Return True

    End Function

    ''' <summary>
    ''' Expects a count followed by that many wavelength/value pairs, read with Input on file number
    ''' 1. Any read error shows a message, closes the file and sets WlSorg to Nothing, the failure
    ''' signal the caller checks.
    ''' </summary>
    Private Sub PrendiValoriFile()
        Dim a As Integer
        Dim wli As Single
        Dim Sor As Single

        On Error GoTo errorhandler

        FileOpen(1, sOpenFilePath, OpenMode.Input, OpenAccess.Read)


        Input(1, a)
        ReDim WlSorg(a - 1), Sorg(a - 1)
        MaxSorg = 0
        Dim i As Integer
        For i = 0 To a - 1
            Input(1, wli) : WlSorg(i) = wli
            Input(1, Sor) : Sorg(i) = Sor
            If Sorg(i) > MaxSorg Then MaxSorg = Sorg(i)
        Next i
        FileClose(1)
        ' Values that never exceed 1 are taken as fractions and rescaled to a peak of 100.
        If MaxSorg <= 1 Then NormalizzaSorgenteaCento()

        Exit Sub

errorhandler:
        MessageBox.Show("Error Reading File")
        FileClose(1)
        WlSorg = Nothing

    End Sub

    ''' <summary>
    ''' Example: with MaxSorg 0.8, a value of 0.4 becomes 50 and 0.8 becomes 100.
    ''' </summary>
    Private Sub NormalizzaSorgenteaCento()      'condizione per ricalcolo dello spettro

        Dim y As Integer
        Dim x As Integer = Sorg.Length
        For y = 0 To x - 1
            Sorg(y) = 100 * (Sorg(y) / MaxSorg)         '----> ridefinzone SORG
        Next
    End Sub

    ''' <summary>
    ''' "Handplot" needs a spectrum already drawn in frmG, otherwise it shows an error and returns
    ''' False; every other name is looked up in the library together with the observer.
    ''' </summary>
    Private Function CalcolaIllTest() As Boolean

        'prendi lo spettro dell'illuminante
        Dim srt As struct_Spectrum
        Dim srtr As struct_ReferenceWhite

        Select Case cmbIlluminant.Text
            Case "Handplot"
                If IsNothing(frmG) OrElse IsNothing(frmG.CustomReferenceWhiteSpectrum.WaveLength) Then
                    MessageBox.Show("Handplot illuminant not defined!", "", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

        End Select

        Select Case cmbIlluminant.Text
            Case "Handplot"
                srtr = CVC.ReferenceWhite.ReferenceWhite(sOss, frmG.CustomReferenceWhiteSpectrum)
                CustomReferenceWhite = srtr

            Case Else
                srtr = CVC.ReferenceWhite.ReferenceWhite(sOss, cmbIlluminant.Text)
        End Select
        srt = srtr.Spectrum

        InterpTest.WaveLength = srt.WaveLength
        InterpTest.Value = srt.Value
        InterpTest.MaxValue = srt.MaxValue
        Return True

    End Function
    ''' <summary>
    ''' Sums the illuminant times each colour-matching function at the same index, scales the result
    ''' to Y = 100, then derives chromaticity and CIE 1960 u,v.
    ''' </summary>
    Private Sub CalcolaCromIllTest()

        Dim X, Y, Z As Single
        Dim xccyccT As struct_xyzcc

        'calcolo integrale prodotto interpolazione dell'illuminante per funzione colorimetrica
        Dim i As Integer
        For i = 0 To InterpTestTOT.WaveLength.Length - 1
            X = X + (InterpTestTOT.Value(i) * Xcmf(i))
            Y = Y + (InterpTestTOT.Value(i) * Ycmf(i))
            Z = Z + (InterpTestTOT.Value(i) * Zcmf(i))
        Next i
        ' Scaling to Y = 100 makes XYZIllTest and the RGB factor independent of the spectrum's
        ' absolute level.
        X = (X / Y) * 100
        Z = (Z / Y) * 100
        Y = 100

        XYZIllTest.X = X
        XYZIllTest.Y = Y
        XYZIllTest.Z = Z
        RGBfctTest = RGBFactor(sOss, X, Y, Z)

        xccyccT = ConvertXYZToxyzcc(X, Y, Z)

        xccTI = xccyccT.xcc
        yccTI = xccyccT.ycc
        zccTI = xccyccT.zcc

        'visualizzazione
        lblxTI.Text = Math.Round(xccTI, 4)
        lblyTI.Text = Math.Round(yccTI, 4)

        ' Example: x 0.3128, y 0.3292 give denominator 6.3248, u 0.1978, v 0.3123. UT and VT are
        ' the target of the Tc search and the test white point in CalcolaIndici.
        UT = (4 * xccTI) / (-2 * xccTI + 12 * yccTI + 3)
        VT = (6 * yccTI) / (-2 * xccTI + 12 * yccTI + 3)

    End Sub

    ''' <summary>
    ''' Below 5000 K the reference is Planckian, otherwise daylight; its chromaticity is then turned
    ''' into XYZ with Y = 100. Example: x 0.3128, y 0.3292 give X 95.02 and Z 108.75.
    ''' </summary>
    Private Sub CalcolaIlluminanteRiferimento()

        Dim X, Y, Z, X0, Y0 As Single
        'coordinate triacromatiche illuminante riferimento
        If TC < 5000 Then
            ' TT holds the temperature of the last probe made by CalcolaTc's search.
            CalcolaIllRifPlanckiano(TT)
            X0 = xBB
            Y0 = yBB
        Else
            CalcolaIllRifDayLight()
            X0 = xD
            Y0 = yD
        End If
        X = (100 * X0) / Y0
        Y = 100
        Z = (100 * (1 - X0 - Y0)) / Y0

        XYZIllRif.X = X
        XYZIllRif.Y = Y
        XYZIllRif.Z = Z
        RGBfctRif = RGBFactor(sOss, X, Y, Z)

    End Sub

    ''' <summary>
    ''' Builds a daylight spectrum as S0 + M2·S1 + M3·S2 from the library basis, with weights
    ''' derived from xD and yD (M1 is only their common divisor), then interpolates it over 360–780
    ''' nm.
    ''' </summary>
    Private Sub CalcolaIllRifDayLight()
        lblIllRif.Text = "Daylight"
        Dim Op0(), Op1(), Op2() As Double
        Dim SRD() As Single
        Dim MaxSRD As Single
        Dim M1 As Double
        Dim i, n As Integer

        Dim srtds As struct_SpectrumDayLight
        srtds = SpectrumDayLight

        'prendo illuminante dal DB
        n = srtds.WaveLength.Length

        ReDim Op0(n - 1), Op1(n - 1), Op2(n - 1)
        ReDim SRD(n - 1)

        Dim Wl() As Single

        ReDim Wl(n - 1)

        'preparo i dati 
        For i = 0 To n - 1
            Wl(i) = srtds.WaveLength(i)
            Op0(i) = srtds.S0(i)
            Op1(i) = srtds.S1(i)
            Op2(i) = srtds.S2(i)
        Next

        Dim srt As struct_Spectrum

        'prima parte calcolo xD per TC compreso tra 4000 e 7000
        If 4000 <= TC And TC <= 7000 Then
            Dim x1, x2, x3 As Double
            x1 = TC / 1000
            x2 = x1 * x1
            x3 = x2 * x1
            xD = (-4.607 / x3) + (2.9678 / x2) + ((0.09911) / x1) + 0.244063
        End If
        'seconda parte calcolo xD per TC compreso tra 7000 e 25000
        If 7000 < TC And TC <= 25000 Then
            Dim x1, x2, x3 As Double
            x1 = TC / 1000
            x2 = x1 * x1
            x3 = x2 * x1
            xD = (-2.0064 / x3) + (1.9018 / x2) + (0.24748 / x1) + 0.23704
        End If

        ' yD  deve soddisfare yD = -3xD^2 + 2.87 xD - 0.275
        yD = -3 * xD ^ 2 + (2.87 * xD) - 0.275

        ' M1 = (0.0241 + 0.2562 xD - 0.7341 yD)
        M1 = 0.0241 + (0.2562 * xD) - (0.7341 * yD)

        ' M2 = (-1.3515 - 1.7703 xD + 5.9114 yD)/ M1
        Dim M2 As Double
        M2 = (-1.3515 - (1.7703 * xD) + (5.9114 * yD)) / M1

        ' M3 = (0.0300 - 31.4424 xD + 30.0717 yD)/ M1
        Dim M3 As Double
        M3 = (0.03 - (31.4424 * xD) + (30.0717 * yD)) / M1

        'Modifica riflessione del riferimento come da specifiche CIE
        MaxSRD = 0
        For i = 0 To n - 1
            SRD(i) = Op0(i) + M2 * Op1(i) + M3 * Op2(i)
            If SRD(i) > MaxSRD Then MaxSRD = SRD(i)
        Next

        srt = GetLagrangeInterpolation(Wl, SRD, 360, 780)

        InterpRef.WaveLength = srt.WaveLength
        InterpRef.Value = srt.Value
        InterpRef.MaxValue = srt.MaxValue

        lbllxr.Visible = True
        lbllyr.Visible = True

        lblxRI.Visible = True
        lblyRI.Visible = True

        lblxRI.Text = Math.Round(xD, 4)
        lblyRI.Text = Math.Round(yD, 4)

    End Sub

    ''' <summary>
    ''' Planck's law in relative form, with n in micrometres: exp(1/(n·zenit)) equals
    ''' exp(14388/(λ·T)). Each value is divided by the one at 560 nm, so position 200 (560 nm) is
    ''' exactly 100.
    ''' </summary>
    Private Sub CalcolaIllRifPlanckiano(ByVal TT As Single)
        lblIllRif.Text = "Planckian"

        ' Subscripts 5 and 6 belong to the reference chromaticity labels, which this branch hides.
        pedice5.Visible = False
        pedice6.Visible = False
        ' riarrangiamento a causa dell' eliminazione della pendice al ref di Planck
        'the white point of a diffuser is close enough to the black 
        'relationship in order to use the black body relationship as the reference. 
        Dim uu(420) As Integer  'lunghezze d'onda 360 780 multipli di 1
        Dim a As Integer
        Dim Riflessione(420) As Single
        Dim MaxPlan As Single
        Dim zenit, cc2, D, n, Drif As Single
        Dim i As Integer

        zenit = TT / 14388
        'valore di riferimento a 560 nm
        n = 0.56
        cc2 = (Math.Exp(1 / (n * zenit))) - 1
        D = (1 / (n ^ 5)) / cc2
        Drif = D
        For i = 0 To 420
            a = 360 + i
            uu(i) = a
            n = (360 + i) / 1000    'lunghezza d'onda
            cc2 = (Math.Exp(1 / (n * zenit))) - 1 'calcolo planckiano
            D = (1 / (n ^ 5)) / cc2

            Riflessione(i) = D / Drif * 100    'vettore in percentuale
            'At this stage we have the spectral 
            'reflectance of the reference diffuser which matches the radiance of the black 
            ' body closely enough in the near UV and Visible

            If Riflessione(i) > MaxPlan Then MaxPlan = Riflessione(i)
        Next i

        InterpRef.WaveLength = ConvertFIntegerToSingle(uu)
        InterpRef.Value = Riflessione
        InterpRef.MaxValue = MaxPlan

        lbllxr.Visible = False
        lbllyr.Visible = False

        lblxRI.Visible = False
        lblyRI.Visible = False

        lblxRI.Text = ""
        lblyRI.Text = ""

    End Sub

    ''' <summary>
    ''' Searches the temperature whose Planckian isotemperature line passes through the test point
    ''' UT, VT. It steps TC forward, and each time the test changes sign it steps back and reduces
    ''' the step, until the cosine test is below 1e-8. It then rounds TC, sets the limit flags and
    ''' measures the distance from the locus.
    ''' </summary>
    Private Sub CalcolaTc()

        Dim dtc, dtc0 As Double
        Dim test As Double
        Dim p, u, v, d1, p0 As Double
        Dim i, i1, i2, k, m As Integer

        'prima calcola la Tc corrente molto affinata
        Dim us(3), vs(3) As Single
        LIM05 = False
        LIML = False
        LIMH = False
        dtc = 1.0#
        dtc0 = 2000
        ' The first pass adds dtc0, so the search starts at 800 K.
        TC = -1200
        test = 1000
        Do Until Math.Abs(test) < 0.00000001
            ' i is 1 only on the first pass: k is 0 before the inner loop first runs and is left
            ' at 4 by it afterwards.
            i = k + 1
            If dtc = 1 Then
                If i > 5 Then
                    dtc0 = 5
                End If
            End If
            TC = TC + dtc0
            p0 = TC - 2
            For k = 1 To 3
                ' Probes TC-1, TC and TC+1; the middle probe supplies xBB and yBB.
                TT = p0 + k
                PrendixyPlanck(TT)
                ' cromaticità di planck
                d1 = (-2 * xPLANCK) + (12 * yPLANCK) + 3
                us(k) = ((4 * xPLANCK) / d1)                ' coordinate u,v
                vs(k) = ((6 * yPLANCK) / d1)
                If k = 2 Then xBB = xPLANCK               ' cromaticita della planckiana
                If k = 2 Then yBB = yPLANCK
            Next k

            'calcolo test =  cos BUT UTpp-Ut  qui '----------------------------------------------------
            u = Math.Sqrt(((vs(2) - VT) ^ 2 + (us(2) - UT) ^ 2))
            v = Math.Sqrt(((us(3) - us(1)) ^ 2 + (vs(3) - vs(1)) ^ 2))
            p = (vs(2) - VT) * (vs(3) - vs(1)) + (us(2) - UT) * (us(3) - us(1))
            test = p / (u * v)
            ' Assigning the cosine to an Integer rounds it to -1, 0 or 1; the loop stops after
            ' more than 20 consecutive passes with the same rounded value.
            i1 = test
            If m = i1 Then i2 = i2 + 1 Else i2 = 0
            m = i1
            If i2 > 20 Then Exit Do
            'definizione limite inferiore e superiore
            If i = 1 Then
                If test > 0 Then LIML = True
            Else
                ' When the test turns positive the search has overshot: it steps back one step and
                ' quarters the step, so 2000, 500, 125, 31.25 K and so on.
                If test > 0 Then
                    dtc = -1
                    TC = TC - dtc0
                    dtc0 = dtc0 / 4
                End If
            End If
        Loop
        ' Rounded half up to whole kelvin, as the Fortran INT(TC + 0.5) did: 6503.2 gives 6503.
        TC = Int(TC + 0.5)
        'definizione limite superiore 

        If TC > 25000 Then
            LIMH = True
            GBR.Visible = False
        Else
            GBR.Visible = True
        End If

        lblTC.Text = TC & " K"

        lblxP.Text = Math.Round(xPLANCK, 4)
        lblyP.Text = Math.Round(yPLANCK, 4)
        'limite di 0.05 nel diagramma di Mccamy

        Dim x0, y0, d05uv As Single

        ' Example: locus point u 0.2000, v 0.3100 and test point 0.2000, 0.3700 are 0.06 apart,
        ' which sets LIM05.
        x0 = (4 * xPLANCK) / ((-2 * xPLANCK) + (12 * yPLANCK) + 3)
        y0 = (6 * yPLANCK) / ((-2 * xPLANCK) + (12 * yPLANCK) + 3)
        d05uv = Math.Sqrt(((UT - x0) ^ 2) + ((VT - y0) ^ 2))

        If d05uv > 0.05 Then LIM05 = True

    End Sub

    ''' <summary>
    ''' Integrates the Planck spectrum at TT with the colour-matching functions; xPLANCK and yPLANCK
    ''' end as chromaticity, while zPLANCK keeps the raw Z sum.
    ''' </summary>
    Private Sub PrendixyPlanck(ByVal TT As Single)
        Dim n2, C2, D, n As Single
        Dim SommaXYZ As Single
        Dim i As Integer

        C2 = TT / 14388
        xPLANCK = 0
        yPLANCK = 0
        zPLANCK = 0

        For i = 0 To 420
            n = (360 + i) / 1000    'lunghezza d'onda
            n2 = (Math.Exp(1 / (n * C2))) - 1 'calcolo planckiano
            D = (1 / (n ^ 5)) / n2
            xPLANCK = xPLANCK + D * Xcmf(i)
            yPLANCK = yPLANCK + D * Ycmf(i)
            zPLANCK = zPLANCK + D * Zcmf(i)
        Next i
        SommaXYZ = xPLANCK + yPLANCK + zPLANCK
        xPLANCK = xPLANCK / SommaXYZ
        yPLANCK = yPLANCK / SommaXYZ
    End Sub

    ''' <summary>
    ''' Fetches one sample's rendered spectrum, keeps it raw in PatchRenderSp for the graph, and
    ''' keeps an interpolated copy in PatchRenderSpLI for CalcolaIndici. These shared fields hold
    ''' only the most recent sample; the maxima are kept per sample.
    ''' </summary>
    Private Sub PrendiPatchRifleRender(ByVal nbox As Integer, _
                                        ByVal spn As String)

        Dim srt As struct_RenderSpectrumMP = MunsellPatchRenderSpectrum(spn)

        WlPatchRenderSp = srt.WaveLength

        PatchRenderSp = srt.Render
        MaxPatchRender(nbox) = srt.MaxRender

        Dim InterpPatchRef As struct_Spectrum

        Dim wlI, wlE As Integer
        ' Same range widening as for the source file: the start never exceeds 360 and the end is
        ' never below 780.
        wlI = If(srt.WaveLength(0) > 360, 360, srt.WaveLength(0))
        wlE = If(srt.WaveLength(srt.WaveLength.Length - 1) > 780, _
                    srt.WaveLength(srt.WaveLength.Length - 1), 780)

        InterpPatchRef = GetLagrangeInterpolation(ConvertFIntegerToSingle _
                        (srt.WaveLength), srt.Render, wlI, wlE)

        MaxSorgLI = InterpPatchRef.MaxValue


        WlPatchRenderSpLI = ConvertFSingleToInteger(InterpPatchRef.WaveLength)

        PatchRenderSpLI = InterpPatchRef.Value
        MaxPatchRenderLI(nbox) = InterpPatchRef.MaxValue

    End Sub
    ''' <summary>
    ''' Computes Ri (no adaptation) and Rip (with chromatic adaptation) for one sample from sums
    ''' under the test and reference sources, stores both rendered XYZ values and adds a list row.
    ''' It reads PatchRenderSpLI, so PrendiPatchRifleRender for the same sample must run just before
    ''' it.
    ''' </summary>
    Private Sub CalcolaIndici(ByVal nbox As Integer, ByVal spn As String)
        Ri = 0        'resetto indice
        Rip = 0

        Dim x0, y0 As Single
        Dim deltaRi As Single       'utili nei calcoli corrente
        Dim deltaRip As Single      'utili nei calcoli v.maggiorata
        Dim listitem As ListViewItem

        'calcolo coordinate del ref
        If TC < 5000 Then
            'xo, yo sono di blackbody
            x0 = xBB
            y0 = yBB
        Else
            x0 = xD
            y0 = yD
        End If

        'coordinate uniformi
        Dim u0 As Single = (4 * x0) / ((-2 * x0) + (12 * y0) + 3)
        Dim v0 As Single = (6 * y0) / ((-2 * x0) + (12 * y0) + 3)

        'parametri c, d dell'illuminante di riferimento e di test
        Dim cr As Single = (4 - u0 - (10 * v0)) / v0
        Dim dr As Single = (0.404 - (1.481 * u0) + (1.708 * v0)) / v0
        Dim ct As Single = (4 - UT - (10 * VT)) / VT
        Dim dt As Single = (0.404 - (1.481 * UT) + (1.708 * VT)) / VT

        Dim k As Single = 0
        Dim l As Single = 0
        Dim m As Single = 0
        Dim xn As Single = 0
        Dim yn As Single = 0
        Dim zn As Single = 0
        Dim YnT As Single = 0
        Dim YnR As Single = 0
        Dim RiflI As Single = 0
        Dim t As Integer
        Dim nWl As Integer = 421

        'for every nm, integrate Sorgenti*Riferimento*Color*Ytest or Ytrif
        For t = 0 To nWl - 1
            'carica spettri
            RiflI = PatchRenderSpLI(t)
            k = k + (InterpTestTOT.Value(t) * RiflI * Xcmf(t))
            l = l + (InterpTestTOT.Value(t) * RiflI * Ycmf(t))
            m = m + (InterpTestTOT.Value(t) * RiflI * Zcmf(t))
            YnT = YnT + (InterpTestTOT.Value(t) * Ycmf(t))
            xn = xn + (InterpRefTOT.Value(t) * RiflI * Xcmf(t))
            yn = yn + (InterpRefTOT.Value(t) * RiflI * Ycmf(t))
            zn = zn + (InterpRefTOT.Value(t) * RiflI * Zcmf(t))
            YnR = YnR + (InterpRefTOT.Value(t) * Ycmf(t))
        Next

        'calcolo coordinate uniformi
        Dim usT As Single = (4 * k) / (k + (15 * l) + (3 * m))
        Dim vsT As Single = (6 * l) / (k + (15 * l) + (3 * m))

        k = (k * 100) / YnT
        l = (l * 100) / YnT
        m = (m * 100) / YnT
        Dim us As Single = (4 * xn) / (xn + (15 * yn) + (3 * zn))
        Dim vs As Single = (6 * yn) / (xn + (15 * yn) + (3 * zn))

        xn = (xn * 100) / YnR
        yn = (yn * 100) / YnR
        zn = (zn * 100) / YnR

        MPTest(nbox).XYZv.X = k
        MPTest(nbox).XYZv.Y = l
        MPTest(nbox).XYZv.Z = m
        MPRif(nbox).XYZv.X = xn
        MPRif(nbox).XYZv.Y = yn
        MPRif(nbox).XYZv.Z = zn

        'calcolo delta Ri per la prima colonna della tabella
        Dim r As Single = 1 / 3
        ' W* = 25·Y^(1/3) − 17; for Y 30 this gives about 60.68.
        Dim Wt As Single = (25 * (l ^ r)) - 17
        ' The unadapted column compares the sample under test light with the test white UT, VT,
        ' and under reference light with u0, v0.
        Dim a1 As Single = 13 * Wt * (usT - UT)
        Dim a2 As Single = 13 * Wt * (vsT - VT)

        Dim Wr As Single = (25 * (yn ^ r)) - 17
        Dim b1 As Single = 13 * Wr * (us - u0)
        Dim b2 As Single = 13 * Wr * (vs - v0)

        deltaRi = Math.Sqrt(((b1 - a1) ^ 2) + ((b2 - a2) ^ 2) + ((Wr - Wt) ^ 2))
        ' Example: a colour difference of 2 gives Ri 100 − 9.2 = 90.8.
        Ri = 100 - (4.6 * deltaRi)

        ' Ra accumulates across calls, so samples must be processed in order 0 to 13 after Ra has
        ' been reset.
        Ra = Ra + Ri

        ' Rounded half up: a sum of 652 over 8 samples gives 81.5 -> 82, and 64.2 gives 64.
        If nbox = 7 Then CRI = Int(Ra / (7 + 1) + 0.5)
        If nbox = 13 Then CRIall = Int(Ra / (13 + 1) + 0.5)

        'calcolo deltaRip colonna con adattamento cromatico
        Dim rd As Single = dr / dt
        Dim rc As Single = cr / ct

        ' Adaptation: the sample's c and d are scaled by the reference/test ratios and turned back
        ' into u,v, then compared with the reference white u0, v0.
        Dim csi As Single = (4 - usT - (10 * vsT)) / vsT
        Dim dsi As Single = (0.404 - (1.481 * usT) + (1.708 * vsT)) / vsT
        Dim ck As Single = csi * rc
        Dim dk As Single = dsi * rd
        Dim den As Single = 16.518 + (1.481 * ck) - dk
        Dim uki As Single = (10.872 + (0.404 * ck) - (4 * dk)) / den
        Dim vki As Single = 5.52 / den

        a1 = 13 * Wt * (uki - u0)
        a2 = 13 * Wt * (vki - v0)

        Wr = (25 * (yn ^ r)) - 17
        b1 = 13 * Wr * (us - u0)
        b2 = 13 * Wr * (vs - v0)

        deltaRip = Math.Sqrt(((b1 - a1) ^ 2) + ((b2 - a2) ^ 2) + ((Wr - Wt) ^ 2))
        Rip = 100 - (4.6 * deltaRip)

        Rap = Rap + Rip

        If nbox = 7 Then CRIp = Int(Rap / (7 + 1) + 0.5)
        If nbox = 13 Then CRIpall = Int(Rap / (13 + 1) + 0.5)

        listitem = New ListViewItem
        listitem.Text = spn

        ' Int(x + 0.5) rounds half up: 90.5 gives 91, and −3.4 gives Int(−2.9) = −3.
        listitem.SubItems.Add("" & Int(Ri + 0.5))
        listitem.SubItems.Add("" & Int(Rip + 0.5))
        LVCRI.Items.Add(listitem)

    End Sub

    Private Sub OpenFileDialogSWTile_FileOk(ByVal sender As System.Object, _
            ByVal e As System.ComponentModel.CancelEventArgs) Handles _
        OpenFileDialogSWTile.FileOk

        ' Stored for PrendiValoriFileSWT; the label shows the chosen path.
        sOpenFilePathSWTile = OpenFileDialogSWTile.FileName
        lblOpenFileNameSWTile.Text = sOpenFilePathSWTile

    End Sub

    Private Sub PreparaPanelFileSWTile()

        OpenFileDialogSWTile.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same layout as the source file, on file number 2. A count of 0 skips reading and runs into
    ''' the error block, which shows the message and sets WlSWT to Nothing.
    ''' </summary>
    Private Sub PrendiValoriFileSWT()
        Dim a As Integer
        Dim wli As Single
        Dim Sor As Single

        On Error GoTo errorhandler

        FileOpen(2, sOpenFilePathSWTile, OpenMode.Input, OpenAccess.Read)

        Input(2, a)
        If a = 0 Then

        Else
            ReDim WlSWT(a - 1), SWT(a - 1)
            MaxSWT = 0
            Dim i As Integer
            For i = 0 To a - 1
                Input(2, wli) : WlSWT(i) = wli
                Input(2, Sor) : SWT(i) = Sor
                If SWT(i) > MaxSWT Then MaxSWT = SWT(i)
            Next i
            ' Fractions are multiplied by 100, not rescaled to a peak: 0.45 becomes 45.
            If MaxSWT <= 1 Then MoltiplicaPerCentoSWT()
            FileClose(2)
            Exit Sub
        End If

errorhandler:
        MessageBox.Show("Error Reading File")
        FileClose(2)
        WlSWT = Nothing
    End Sub

    ''' <summary>
    ''' In reflected-light mode, gets the tile reflectance from file or library, resamples it over
    ''' 360–780 nm and divides the test spectrum by it into InterpTestTOT. Returns False only when
    ''' the tile file could not be read.
    ''' </summary>
    Private Function Tavoletta(ByVal sOss As String, ByVal sIll As String, _
                ByVal sSWTile As String) As Boolean

        If UseSWTile = True Then

            ' calcola interpolazione della tavoletta e dell' illuminante tra 360 e 780
            If sSourceSWTile = "SWTILEConFile" Then
                PrendiValoriFileSWT()
                If WlSWT Is Nothing Then Return False
            Else
                ' The caller passes "EE" as the illuminant name together with the observer and
                ' tile name.
                CalcolaSWTile(sOss, sIll, sSWTile)
            End If

            CalcolaLagrangeInterpolationSWT()

            ' dividi i vettori e crea nuove pendici 
            Dim i As Integer
            ' Each test sample is divided by the tile reflectance at the same index; both run
            ' from 360 to 780 nm. A zero reflectance gives an infinite Single.
            For i = 0 To InterpTest.WaveLength.Length - 1
                InterpTestTOT.WaveLength(i) = InterpTest.WaveLength(i)
                InterpTestTOT.Value(i) = InterpTest.Value(i) / InterpSWT.Value(i)
                If InterpTestTOT.Value(i) > InterpTestTOT.MaxValue Then InterpTestTOT.MaxValue = InterpTestTOT.Value(i)
            Next

        Else
            InterpTestTOT = InterpTest
        End If
        Return True

    End Function
    ''' <summary>
    ''' Copies the library tile's wavelengths into WlSWT and takes its reflection and maximum as the
    ''' tile spectrum.
    ''' </summary>
    Private Sub CalcolaSWTile(ByVal sOss As String, ByVal sIll As String, _
                    ByVal sSWTile As String)
        Dim i As Integer

        SWTile = CVC.LightSource.SWTile(sOss, sIll, sSWTile)

        'calcola il la lunghezza d'onda
        Dim TotWL As Integer = SWTile.Spectrum.WaveLength.Length

        ReDim WlSWT(TotWL - 1)
        For i = 0 To TotWL - 1
            WlSWT(i) = SWTile.Spectrum.WaveLength(i)
        Next
        SWT = SWTile.Spectrum.Reflection
        MaxSWT = SWTile.Spectrum.MaxReflection

    End Sub

    Private Sub MoltiplicaPerCentoSWT()      'condizione per ricalcolo dello spettro

        Dim y As Integer
        Dim x As Integer = SWT.Length
        For y = 0 To x - 1
            SWT(y) = 100 * (SWT(y))         'ridefinizione SWT
        Next
    End Sub

    ''' <summary>
    ''' Below 200 nm it only shows the warning and carries on. The range is widened as for the
    ''' source, then trimmed to 360–780 so indices match InterpTest.
    ''' </summary>
    Private Sub CalcolaLagrangeInterpolationSWT()

        If WlSWT(0) < 200 Then MessageBox.Show _
            ("Unable to execute Interpolation, " & _
             "minimum wavelength must be 200 nm o greater!", _
                "", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Dim wlI, wlE As Integer
        wlI = If(WlSWT(0) > 360, 360, CInt(WlSWT(0)))
        wlE = If(WlSWT(WlSWT.Length - 1) > 780, CInt(WlSWT(WlSWT.Length - 1)), 780)

        InterpSWT = GetLagrangeInterpolation(WlSWT, SWT, wlI, wlE)
        InterpSWT = SubsampleSpectrum(InterpSWT, 360, 780)

        WlSWTLI = ConvertFSingleToInteger(InterpSWT.WaveLength)
        SWTLI = InterpSWT.Value
        MaxSWTLI = InterpSWT.MaxValue

    End Sub

    ''' <summary>
    ''' Draws two white lines at a third and two thirds of the width, then the raw sample spectrum
    ''' across the whole width. RaporV equals the height, so a reflectance of 1 reaches the top edge
    ''' and 0.5 the middle.
    ''' </summary>
    Private Sub VisualizzaRiflessionePatch(ByVal nbox As Integer)

        PatchMPBMP(nbox) = New Bitmap(PBGR.Width, PBGR.Height)

        OffGraph = Graphics.FromImage(PatchMPBMP(nbox))

        'disegna spettro patch

        Dim ptI, ptF As PointF

        'create pen color
        Dim myBrush As New Pen(Color.White, 1)
        Dim almxx As Single
        Dim almyy As Single
        almxx = PBGR.Width / 3
        almyy = PBGR.Height
        OffGraph.DrawLine(myBrush, 1 * almxx, 0, 1 * almxx, almyy)
        OffGraph.DrawLine(myBrush, 2 * almxx, 0, 2 * almxx, almyy)

        Dim RaporV, RaporH As Single
        Dim i As Integer
        RaporH = PBGR.Width / PatchRenderSp.Length
        RaporV = PBGR.Height / 1
        ptI.X = 0
        ptI.Y = PBGR.Height - PatchRenderSp(0) * RaporV
        For i = 1 To PatchRenderSp.Length - 1
            ptF.X = i * RaporH
            ptF.Y = PBGR.Height - PatchRenderSp(i) * RaporV
            OffGraph.DrawLine(myBrush, ptI, ptF)
            ptI = ptF
        Next
        ' Also puts the bitmap on screen at once; the kept bitmap serves later repaints.
        OffGraph = PBGR.CreateGraphics
        OffGraph.DrawImage(PatchMPBMP(nbox), 0, 0)

    End Sub

    ''' <summary>
    ''' Runs the whole calculation once Load has set INIZIO; each step leaves results in fields read
    ''' by the next, and the progress bar advances between steps.
    ''' </summary>
    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        If INIZIO = False Then Exit Sub

        ProgressBar1.Visible = True
        ProgressBar1.BringToFront()
        CurrentMPn = 0
        ButtonIndietro.Enabled = False
        Dim xyzcmf As struct_CMF = CMF(sOss)
        Xcmf = xyzcmf.Xcmf
        Ycmf = xyzcmf.Ycmf
        Zcmf = xyzcmf.Zcmf

        LVCRI.Items.Clear()
        ' Reset because CalcolaIndici adds each sample's index to these sums.
        Ra = 0
        Rap = 0
        CRI = 0

        Dim IllOK As Boolean
        If FromFile = True Then
            IllOK = CalcolaIllTestFromFile()
        Else
            IllOK = CalcolaIllTest()
        End If
        ' The tile step runs only if the illuminant step succeeded; any failure hides the progress
        ' bar, disables Next and stops.
        If IllOK Then IllOK = Tavoletta(sOss, "EE", ComboBoxSWTile.Text)
        If Not IllOK Then ProgressBar1.Visible = False : ButtonAvanti.Enabled = False : Exit Sub
        CalcolaCromIllTest()
        ProgressBar1.Value = 10
        ProgressBar1.Value = 20
        CalcolaTc()
        ProgressBar1.Value = 30
        CalcolaIlluminanteRiferimento()
        ProgressBar1.Value = 40
        ProgressBar1.Value = 50


        InterpRefTOT = InterpRef

        ' Checked in this order, so a chromatic light is reported even when Tc is also out of
        ' range; any flag shows the warning panel instead of the values.
        If LIM05 = True Then
            PBValori.Visible = False
            PanelTCsim.Visible = True
            lblWarningTC.Text = "Chromatic light"
        ElseIf LIML = True Then
            PBValori.Visible = False
            PanelTCsim.Visible = True
            lblWarningTC.Text = "Tc lower than 800 K"
        ElseIf LIMH = True Then
            PBValori.Visible = False
            PanelTCsim.Visible = True
            lblWarningTC.Text = "Tc greater than 25000 K"
        Else

            PanelTCsim.Visible = False
            PBValori.Visible = True

            'gestione calcolo indici CCCRI
            Dim i As Integer
            ' Each sample's spectrum is fetched just before its indices, because CalcolaIndici
            ' reads the shared interpolated spectrum.
            For i = 0 To 13
                PrendiPatchRifleRender(i, sPatchTest(i))
                CalcolaIndici(i, sPatchTest(i))
                ProgressBar1.Value = 60 + (10 * i)
            Next
            ' Summary rows come after the fourteen sample rows, so rows 0–13 keep matching the
            ' sample indices used by Next and Back.
            Dim listitem As New ListViewItem
            listitem.Text = "Ra8"
            listitem.SubItems.Add("" & CRI)
            listitem.SubItems.Add("" & CRIp)
            LVCRI.Items.Add(listitem)
            listitem = New ListViewItem
            listitem.Text = "Ra14"
            listitem.SubItems.Add("" & CRIall)
            listitem.SubItems.Add("" & CRIpall)
            LVCRI.Items.Add(listitem)

            'evidenzia la patch
            listitem = LVCRI.Items(0)
            ' Row 0 is highlighted because CurrentMPn was reset to 0 at the start.
            listitem.SubItems(0).BackColor = Color.LightGray

            ButtonAvanti.Enabled = True
            GBR.Text = sPatchTest(0)
        End If

        DisegnAll()

        ProgressBar1.Value = 200

        ' frmG is replaced after every completed calculation, so ButtonShowIllSpectra always finds
        ' a form.
        frmG = New frmIlluminantSpectra()

        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' FromFile is set whether or not the dialog was confirmed; the file path is whatever
    ''' OpenFileDialog1_FileOk last stored.
    ''' </summary>
    Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles cmbIlluminant.SelectedIndexChanged
        If INIZIO = False Then
            Exit Sub
        End If

        lblOpenFilename.Visible = False

        If cmbIlluminant.Text = "From File ..." Then
            Me.OpenFileDialog1.ShowDialog()
            FromFile = True
        Else
            FromFile = False
        End If

        ButtonDrawIlluminant.Visible = False
        If cmbIlluminant.Text = "Handplot" Then ButtonDrawIlluminant.Visible = True
    End Sub
    ''' <summary>
    ''' Chooses between a tile file and a library tile; choosing a library tile clears the stored
    ''' file path and label.
    ''' </summary>
    Private Sub ComboBoxSWTile_SelectedIndexChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles ComboBoxSWTile.SelectedIndexChanged

        If INIZIO = False Then Exit Sub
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
    ''' Reflected light shows the tile combo, selects its first entry (whose handler then sets
    ''' sSourceSWTile) and turns on tile division.
    ''' </summary>
    Private Sub RBDLRL_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles RBDirectLight.CheckedChanged, _
            RBReflectedLight.CheckedChanged

        If INIZIO = False Then Exit Sub

        'tavoletta
        If RBReflectedLight.Checked = True Then
            ComboBoxSWTile.Visible = True
            ComboBoxSWTile.SelectedItem = ComboBoxSWTile.Items(0)
            UseSWTile = True
        Else
            ComboBoxSWTile.Visible = False
            UseSWTile = False
        End If

    End Sub


    ''' <summary>
    ''' Moves the highlight from the current row to the next and redraws; Next is disabled on
    ''' reaching 13, so the summary rows are never selected.
    ''' </summary>
    Private Sub ButtonAvanti_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ButtonAvanti.Click

        Dim listitem As New ListViewItem
        Dim j As Integer

        j = CurrentMPn
        CurrentMPn = CurrentMPn + 1
        listitem = LVCRI.Items(j)
        listitem.SubItems(0).BackColor = Color.White
        listitem = LVCRI.Items(CurrentMPn)
        listitem.SubItems(0).BackColor = Color.LightGray
        LVCRI.EnsureVisible(CurrentMPn)

        GBR.Text = sPatchTest(CurrentMPn)
        If CurrentMPn = 13 Then ButtonAvanti.Enabled = False
        ButtonIndietro.Enabled = True 'in tutti gli altri casi
        DisegnAll()
    End Sub

    ''' <summary>
    ''' Mirror of ButtonAvanti_Click: moves one row back and disables Back at row 0.
    ''' </summary>
    Private Sub ButtonIndietro_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ButtonIndietro.Click

        Dim listitem As New ListViewItem
        Dim j As Integer

        j = CurrentMPn
        CurrentMPn = CurrentMPn - 1
        listitem = LVCRI.Items(j)
        listitem.SubItems(0).BackColor = Color.White
        listitem = LVCRI.Items(CurrentMPn)
        listitem.SubItems(0).BackColor = Color.LightGray
        LVCRI.EnsureVisible(CurrentMPn)

        GBR.Text = sPatchTest(CurrentMPn)
        If CurrentMPn = 0 Then ButtonIndietro.Enabled = False
        ButtonAvanti.Enabled = True 'in tutti gli altri casi
        DisegnAll()
    End Sub

    ''' <summary>
    ''' Shows the current sample's bitmap, then converts its test and reference XYZ to monitor
    ''' colours with each source's RGB factor.
    ''' </summary>
    Private Sub DisegnAll()

        Dim offgraph As Graphics    'virtual screen
        offgraph = PBGR.CreateGraphics
        offgraph.Clear(PBGR.BackColor)

        'disegna riflessione corrente
        offgraph.DrawImage(PatchMPBMP(CurrentMPn), 0, 0)
        ' Under Mono a CreateGraphics drawing made during a long handler (Data enter) is lost, so
        ' the picture box is also repainted from the kept bitmap by PBGR_Paint.
        PBGR.Invalidate()

        'crea il colore
        Dim MyColor As Color
        Dim X, Y, Z As Single
        'calcola il colore Test

        X = MPTest(CurrentMPn).XYZv.X
        Y = MPTest(CurrentMPn).XYZv.Y
        Z = MPTest(CurrentMPn).XYZv.Z
        Dim RGBT As struct_RGB = ConvertXYZToRGBMonitor(sOss, X, Y, Z, RGBfctTest)
        MyColor = Color.FromArgb(RGBT.R, RGBT.G, RGBT.B)


        MPTest(CurrentMPn).Fakedv = RGBT.Faked

        ' When the conversion reports Faked, the swatch is left transparent and a label is shown
        ' instead of the colour.
        If RGBT.Faked = True Then
            PMTest.BackColor = Color.Transparent

            lblSimTest.Visible = True
            lblSimTest.BringToFront()
        Else

            lblSimTest.Visible = False
            PMTest.BackColor = MyColor
            PMTest.BringToFront()
        End If


        'calcola il colore ref

        X = MPRif(CurrentMPn).XYZv.X
        Y = MPRif(CurrentMPn).XYZv.Y
        Z = MPRif(CurrentMPn).XYZv.Z
        Dim RGBR As struct_RGB = ConvertXYZToRGBMonitor(sOss, X, Y, Z, RGBfctRif)

        MyColor = Color.FromArgb(RGBR.R, RGBR.G, RGBR.B)

        MPRif(CurrentMPn).Fakedv = RGBR.Faked

        If RGBR.Faked = True Then
            PMRif.BackColor = Color.Transparent

            lblSimRif.Visible = True
            lblSimRif.BringToFront()
        Else

            lblSimRif.Visible = False
            PMRif.BackColor = MyColor
            PMRif.BringToFront()
        End If


    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, _
            ByVal e As System.ComponentModel.CancelEventArgs) _
                Handles OpenFileDialog1.FileOk

        ' Stores the source file path that PrendiValoriFile opens on the next calculation.
        sOpenFilePath = OpenFileDialog1.FileName
        lblOpenFilename.Visible = True
        lblOpenFilename.Text = sOpenFilePath

    End Sub

    ''' <summary>
    ''' Opens a detail window with the test white and the sample's test-rendered XYZ; does nothing
    ''' when the last conversion was Faked.
    ''' </summary>
    Private Sub ButtonColoreTest_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ButtonColoreTest.Click
        If MPTest(CurrentMPn).Fakedv = True Then Exit Sub
        Dim frm1 As New frmColor
        frm1.ShowXYZ = True
        frm1.ShowLABLUV = True
        frm1.Showuv = True
        frm1.ShowLightSource = True
        frm1.InitializefrmColor(sOss, XYZIllTest.X, XYZIllTest.Y, _
                XYZIllTest.Z, MPTest(CurrentMPn).XYZv)

        frm1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same as the test button, but uses the reference white and the reference-rendered XYZ.
    ''' </summary>
    Private Sub ButtonColoreRif_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ButtonColoreRif.Click
        If MPRif(CurrentMPn).Fakedv = True Then Exit Sub
        Dim frm1 As New frmColor
        frm1.ShowXYZ = True
        frm1.ShowLABLUV = True
        frm1.Showuv = True
        frm1.ShowLightSource = True
        frm1.InitializefrmColor(sOss, XYZIllRif.X, XYZIllRif.Y, _
                XYZIllRif.Z, MPRif(CurrentMPn).XYZv)

        frm1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Repaints the current sample's bitmap and does nothing until that bitmap has been drawn.
    ''' </summary>
    Private Sub PBGR_Paint(ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBGR.Paint

        If PatchMPBMP(CurrentMPn) Is Nothing Then Exit Sub

        Dim offgraph As Graphics    'virtual screen
        offgraph = e.Graphics
        offgraph.DrawImage(PatchMPBMP(CurrentMPn), 0, 0)

    End Sub

    Private Sub PictureBoxIlluminante_Paint(ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs)

        If OffBMPill Is Nothing Then Exit Sub

        Dim offgraph As Graphics    'virtual screen
        offgraph = e.Graphics
        offgraph.DrawImage(OffBMPill, 0, 0)
    End Sub

    ''' <summary>
    ''' Draws the test spectrum and then the reference spectrum into one bitmap sized to frmG's
    ''' graph, and shows it with the test maximum as the scale label.
    ''' </summary>
    Private Sub ButtonShowIllSpectra_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ButtonShowIllSpectra.Click

        OffBMPBill = New Bitmap(frmG.PBGraphicWidth, frmG.PBGraphicHeight)

        OffBMPBill = ReferenceWhiteBMP(OffBMPBill, InterpTest, _
                InterpTest.MaxValue, Color.Gray)
        OffBMPBill = ReferenceWhiteBMP(OffBMPBill, Nothing, Nothing, _
                InterpRef, Color.Silver, InterpRef.MaxValue, Color.Gray)

        frmG.DrawCustomReferenceWhite = False
        frmG.InitializefrmIlluminantSpectra(OffBMPBill)
        frmG.SetMaIllLabel(InterpTest.MaxValue)

        frmG.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens a fresh frmG in drawing mode; the spectrum drawn there is what CalcolaIllTest reads
    ''' for "Handplot".
    ''' </summary>
    Private Sub ButtonDrawIlluminant_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles ButtonDrawIlluminant.Click
        frmG = New frmIlluminantSpectra()
        frmG.DrawCustomReferenceWhite = True
        frmG.InitializefrmIlluminantSpectra(cmbIlluminant.Text)
        frmG.ShowDialog()

    End Sub

End Class
