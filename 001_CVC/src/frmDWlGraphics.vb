''' <summary>
''' Plots a chromaticity diagram for the chosen observer and works out, for one or two test colours
''' against a neutral point, the dominant and complementary wavelengths and the excitation and
''' colorimetric purities. One of the three InitializefrmDWlGraphics overloads stores the neutral
''' (N) and test (Q) coordinates, sets scale and origin, and calls GetAllInfo. GetAllInfo draws
''' axes, reference locus, labels and points into the off-screen bitmap OffBMP, then calls
''' CalcolaOndaDominante once per pair. PrendiCMFeDiagCrom must fill WL, Xcmf, Ycmf and Zcmf before
''' CalcolaOndaDominante reads them, and all drawing steps share OffBMP, OffGraph, CentroXY and FS.
''' The Paint handler and the save button only reuse the finished OffBMP.
''' </summary>
Public Class frmDWlGraphics
    Dim myPen As Pen
    ''' <summary>
    ''' Wavelengths and colour-matching values copied from the observer's table, plus one closing
    ''' slot at index Npcmf that repeats a starting sample so the last locus segment closes the
    ''' curve.
    ''' </summary>
    Dim WL() As Single
    Dim Xcmf() As Single
    Dim Ycmf() As Single
    Dim Zcmf() As Single
    Dim Npcmf As Integer
    Dim NpDC As Integer
    Dim sObs As String
    ''' <summary>
    ''' The "a" fields are the first neutral/test chromaticity pair and the "b" fields the second;
    ''' the b pair is read only when TwoWL is True.
    ''' </summary>
    Dim xNSa As Single
    Dim yNSa As Single
    Dim xQSa As Single
    Dim yQSa As Single
    Dim xNSb As Single
    Dim yNSb As Single
    Dim xQSb As Single
    Dim yQSb As Single
    ''' <summary>
    ''' Interpolated wavelength and x, y of each point where the N–Q line meets the locus; slots 0
    ''' and 1 are read afterwards, and with three slots a scan must find no more than three
    ''' crossings.
    ''' </summary>
    Dim wld(2) As Single
    Dim xcros(2) As Single
    Dim ycros(2) As Single
    ''' <summary>
    ''' Plot origin in pixels: a chromaticity (x, y) is drawn at (CentroXY.X + x·FS, CentroXY.Y −
    ''' y·FS), so with origin (50, 490) and FS = 570 the point (0.3, 0.3) lands at pixel (221, 319).
    ''' </summary>
    Dim CentroXY As PointF
    Dim FS As Integer
    ''' <summary>
    ''' Off-screen image that every drawing step writes into; the axis and reference helpers return
    ''' bitmaps that are stored back here, so OffGraph is re-created from it before later drawing.
    ''' </summary>
    Dim OffBMP As Bitmap
    Dim OffGraph As Graphics
    Dim INIZIO As Boolean
    ''' <summary>
    ''' True when a second pair is analysed, which also fills the second result group.
    ''' </summary>
    Dim TwoWL As Boolean
    Dim Wlnumber As Integer
    Dim sSaveFilePath As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                 Handles MyBase.Load
        Call Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler PBGrafico.Paint, AddressOf PBGrafico_Paint
        ' OK closes the form through the shared close routine.
        AddHandler ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose
        INIZIO = True

    End Sub

    ''' <summary>
    ''' Single-colour case: stores one neutral/test pair, leaves the group titles blank, and after
    ''' drawing copies the input coordinates into the repeat-value boxes.
    ''' </summary>
    Public Sub InitializefrmDWlGraphics( _
                        ByVal sObserver As String, _
                        ByVal xccna As Single, _
                        ByVal yccna As Single, _
                        ByVal xccqa As Single, _
                        ByVal yccqa As Single _
                        )
        sObs = sObserver
        xNSa = xccna
        yNSa = yccna
        xQSa = xccqa
        yQSa = yccqa

        ' Scale and origin must be set before GetAllInfo, because every drawing step maps
        ' chromaticities through them.
        FS = 570
        CentroXY.X = 50
        CentroXY.Y = 490
        TwoWL = False
        GBWlOD1.Text = ""
        GBWlOD2.Text = ""
        PanelCWL1.Visible = True
        PanelCCWL1.Visible = True

        ' GetAllInfo reads all the fields set above, so it must come after them.
        GetAllInfo()
        GBRepeatValue.Visible = True
        txtxN.Text = xccna
        txtyN.Text = yccna
        txtxC.Text = xccqa
        txtyC.Text = yccqa

    End Sub

    ''' <summary>
    ''' Two test colours measured against one shared neutral point.
    ''' </summary>
    Public Sub InitializefrmDWlGraphics( _
                    ByVal sObserver As String, _
                    ByVal xccna As Single, _
                    ByVal yccna As Single, _
                    ByVal xccqa As Single, _
                    ByVal yccqa As Single, _
                    ByVal xccqb As Single, _
                    ByVal yccqb As Single _
                    )
        sObs = sObserver
        xNSa = xccna
        yNSa = yccna
        xQSa = xccqa
        yQSa = yccqa
        xQSb = xccqb
        yQSb = yccqb
        ' The b neutral is copied from the a neutral, so both N–Q lines start at the same point.
        xNSb = xNSa
        yNSb = yNSa
        FS = 570
        CentroXY.X = 50
        CentroXY.Y = 490
        TwoWL = True
        GBWlOD1.Text = "First achromatic appearance"
        GBWlOD2.Text = "Second achromatic appearance"
        ' In two-colour mode these panels are hidden and only the two result groups stay.
        PanelCWL1.Visible = False
        PanelCCWL1.Visible = False
        PanelCWL2.Visible = False
        PanelCCWL2.Visible = False
        GetAllInfo()

    End Sub

    ''' <summary>
    ''' Two test colours, each measured against its own neutral point.
    ''' </summary>
    Public Sub InitializefrmDWlGraphics( _
                       ByVal sObserver As String, _
                       ByVal xccna As Single, _
                       ByVal yccna As Single, _
                       ByVal xccqa As Single, _
                       ByVal yccqa As Single, _
                       ByVal xccnb As Single, _
                       ByVal yccnb As Single, _
                       ByVal xccqb As Single, _
                       ByVal yccqb As Single _
                       )
        sObs = sObserver
        xNSa = xccna
        yNSa = yccna
        xQSa = xccqa
        yQSa = yccqa
        xNSb = xccnb
        yNSb = yccnb
        xQSb = xccqb
        yQSb = yccqb

        FS = 570
        CentroXY.X = 50
        CentroXY.Y = 490
        TwoWL = True
        GBWlOD1.Text = "First achromatic appearance"
        GBWlOD2.Text = "Second achromatic appearance"
        PanelCWL1.Visible = False
        PanelCCWL1.Visible = False
        PanelCWL2.Visible = False
        PanelCCWL2.Visible = False

        GetAllInfo()

    End Sub

    Private Sub GetAllInfo()
        ' A fresh bitmap sized to PBGrafico is made on every call, so the picture is rebuilt from
        ' scratch.
        OffBMP = New Bitmap(PBGrafico.Width, PBGrafico.Height)
        OffGraph = Graphics.FromImage(OffBMP)

        ' Annulla dati
        txtOD1.Text = ""
        ' Result boxes are cleared first because some branches of CalcolaOndaDominante leave a box
        ' untouched, and an old value would otherwise stay visible.
        txtCOD1.Text = ""
        txtPE1.Text = ""
        txtPC1.Text = ""
        txtOD2.Text = ""
        txtCOD2.Text = ""
        txtPE2.Text = ""
        txtPC2.Text = ""

        ' Disegna assi
        Call VisualizzaAssi()
        ' Disegna grafico
        Call PrendiCMFeDiagCrom()
        ' Disegna riferimento
        Call DrawxyYReference()

        ' Disegna pendici
        Call VisualizzaPendici()
        ' Visualizza RG
        Call VisualizzaValxyQeN(xNSa, yNSa, xQSa, yQSa)
        ' Calcola Onda Dominante e Onda Compl. e Purezze
        Call CalcolaOndaDominante(xNSa, yNSa, xQSa, yQSa, 1)


        ' Visualizza RG
        If TwoWL Then
            ' The second result group is shown only in two-colour mode; otherwise it keeps its
            ' designer visibility.
            GBWlOD2.Visible = True
            Call VisualizzaValxyQeN(xNSb, yNSb, xQSb, yQSb)
            ' Calcola Onda Dominante e Onda Compl. e Purezze
            Call CalcolaOndaDominante(xNSb, yNSb, xQSb, yQSb, 2)

        End If


        ' Paints the finished bitmap at once; later repaints come from PBGrafico_Paint.
        Dim de As Graphics = PBGrafico.CreateGraphics
        de.Clear(Color.White)
        de.DrawImage(OffBMP, 0, 0)
    End Sub

    ''' <summary>
    ''' The first CMF sample that is not zero-padded: 20 (380 nm) for "VOS XYZ", 30 (390 nm) for the
    ''' fund observers, 0 otherwise.
    ''' </summary>
    Private Function PrimoCampione() As Integer
        If sObs = "VOS XYZ" Then Return 20
        If sObs = "SS2 XYZ" Or sObs = "SS10 XYZ" Then Return 30
        Return 0
    End Function

    ''' <summary>
    ''' Copies the observer's CMF table into the form arrays and appends the closing sample that
    ''' CalcolaOndaDominante uses as its final segment end.
    ''' </summary>
    Private Sub PrendiCMFeDiagCrom()
        Dim d As CMFCC.struct_CMF = CMFCC.CMF(sObs)
        Npcmf = d.WaveLength.Length
        ' ReDim to Npcmf gives Npcmf + 1 slots (0 to Npcmf); the extra slot lets
        ' CalcolaOndaDominante read index i + 1 for i up to Npcmf − 1.
        ReDim WL(Npcmf)
        ReDim Xcmf(Npcmf)
        ReDim Ycmf(Npcmf)
        ReDim Zcmf(Npcmf)
        Dim i As Integer
        For i = 0 To Npcmf - 1
            WL(i) = d.WaveLength(i)
            Xcmf(i) = d.Xcmf(i)
            Ycmf(i) = d.Ycmf(i)
            Zcmf(i) = d.Zcmf(i)
        Next

        ' The closing values repeat the first sample that is not zero-padded (20 for "VOS XYZ", 30
        ' for the fund observers) and sample 0 otherwise; this must agree with the start index used
        ' in CalcolaOndaDominante.
        Dim k As Integer = PrimoCampione()
        If k > 0 Then
            WL(Npcmf) = WL(k)
            Xcmf(Npcmf) = Xcmf(k)
            Ycmf(Npcmf) = Ycmf(k)
            Zcmf(Npcmf) = Zcmf(k)
        Else
            WL(Npcmf) = WL(1)
            Xcmf(Npcmf) = Xcmf(0)
            Ycmf(Npcmf) = Ycmf(0)
            Zcmf(Npcmf) = Zcmf(0)
        End If

    End Sub

    ''' <summary>
    ''' Intersects the straight line through N and Q with each segment of the locus, then picks
    ''' which crossing is the dominant one, computes the purities, fills the boxes of group wlnum (1
    ''' or 2) and marks the crossings on the bitmap.
    ''' </summary>
    Private Sub CalcolaOndaDominante(ByVal xN As Single, _
                                      ByVal yN As Single, _
                                      ByVal xQ As Single, _
                                      ByVal yQ As Single, _
                                      ByVal wlnum As Integer)
        ' Re-created so drawing targets the bitmap now held in OffBMP, which earlier steps
        ' replace.
        OffGraph = Graphics.FromImage(OffBMP)
        Dim i As Integer
        ' Local copy of Npcmf; the last segment runs from sample Npcmf − 1 to the closing sample
        ' at Npcmf.
        Dim NpDC As Integer = Npcmf
        Dim indice As Integer = 0
        Dim m As Single
        Dim q As Single
        Dim Z As Single

        Dim x1 As Single
        Dim y1 As Single
        Dim x2 As Single
        Dim y2 As Single
        Dim tot As Single
        Dim x0 As Single
        Dim y0 As Single
        Dim m2 As Single
        Dim q2 As Single

        Dim ss1 As Single
        Dim ss2 As Single
        Dim ss3 As Single
        Dim ss4 As Single

        Dim ss As SolidBrush

        ' Non-vertical N–Q line, written as y = m·x + q.
        If xQ - xN <> 0 Then
            m = (yQ - yN) / (xQ - xN)
            q = yN - xN * m
            Dim limiteinferiore As Integer = PrimoCampione()
            ' Segments are scanned in wavelength order, so crossing 0 is met on the earlier
            ' segment and crossing 1 on the later one; the code below relies on that order. For
            ' zero-padded observers the scan starts at PrimoCampione, the sample repeated as the closing point.
            For i = limiteinferiore To NpDC - 1
                ' When a sample's total is zero, x1 and y1 keep their values from the previous
                ' segment; starting at PrimoCampione keeps padded zero samples out of the scan.
                tot = Xcmf(i) + Ycmf(i) + Zcmf(i)
                If tot <> 0 Then
                    x1 = Xcmf(i) / tot
                    y1 = Ycmf(i) / tot
                End If
                Z = Xcmf(i + 1) + Ycmf(i + 1) + Zcmf(i + 1)
                If Z <> 0 Then
                    x2 = Xcmf(i + 1) / Z
                    y2 = Ycmf(i + 1) / Z
                End If
                ' Vertical locus segment: the crossing is at x = x1 and is accepted when the
                ' line's y there lies between y1 and y2.
                If x1 = x2 Then
                    x0 = x1
                    y0 = m * x0 + q
                    ss1 = y0 - y1
                    ss2 = y0 - y2
                    If ss1 * ss2 <= 0 Then
                        ' The fraction ss1 / (y2 − y1) runs from 0 to 1 along the segment and is
                        ' added to WL(i) as the interpolated wavelength.
                        wld(indice) = WL(i) + ss1 / (y2 - y1)
                        xcros(indice) = x0
                        ycros(indice) = y0
                        indice = indice + 1
                    End If
                Else
                    m2 = (y2 - y1) / (x2 - x1)
                    q2 = y1 - x1 * m2
                    ' Solves m·x + q = m2·x + q2 for x. A segment parallel to the line gives an
                    ' infinite or NaN x0 in Single arithmetic, the test below then fails, and no
                    ' crossing is recorded.
                    x0 = (q2 - q) / (m - m2)
                    y0 = m * x0 + q
                    ss1 = x0 - x1
                    ss2 = x0 - x2
                    ' A product ≤ 0 means x0 lies between x1 and x2, endpoints included. Example:
                    ' x1 = 0.2, x2 = 0.3, x0 = 0.25 gives ss1 = 0.05 and ss2 = −0.05, so the
                    ' crossing is kept with wavelength WL(i) + 0.5.
                    If ss1 * ss2 <= 0 Then
                        wld(indice) = WL(i) + ss1 / (x2 - x1)
                        xcros(indice) = x0
                        ycros(indice) = y0
                        indice = indice + 1
                    End If
                End If
            Next i
        Else
            ' Vertical N–Q line: every crossing has x = xN, vertical locus segments are skipped,
            ' and this scan starts at sample 0.
            For i = 0 To NpDC - 1
                tot = Xcmf(i) + Ycmf(i) + Zcmf(i)
                If tot <> 0 Then x1 = Xcmf(i) / tot
                If tot <> 0 Then y1 = Ycmf(i) / tot
                Z = Xcmf(i + 1) + Ycmf(i + 1) + Zcmf(i + 1)
                If Z <> 0 Then x2 = Xcmf(i + 1) / Z
                If Z <> 0 Then y2 = Ycmf(i + 1) / Z
                If x1 <> x2 Then
                    m2 = (y2 - y1) / (x2 - x1)
                    q2 = y1 - x1 * m2
                    x0 = xN
                    y0 = m2 * x0 + q2
                    ss1 = x0 - x1
                    ss2 = x0 - x2
                    If ss1 * ss2 <= 0 Then
                        wld(indice) = WL(i) + ss1 / (x2 - x1)
                        xcros(indice) = x0
                        ycros(indice) = y0
                        indice = indice + 1
                    End If
                End If
            Next i
        End If
        ' Draws the chord between the two crossings in a 2-pixel black line.
        myPen = New Pen(Color.Black, 2)
        OffGraph.DrawLine(myPen, CentroXY.X + xcros(0) * FS, CentroXY.Y - ycros(0) * FS, CentroXY.X + _
        xcros(1) * FS, CentroXY.Y - ycros(1) * FS)
        myPen = New Pen(Color.Black, 1)
        ' ss1 and ss2 are the distances from Q and from N to crossing 0, ss3 is from N to crossing
        ' 1, and ss4 is the N–Q distance used as the numerator of both purities.
        ss1 = Math.Sqrt((xQ - xcros(0)) ^ 2 + (yQ - ycros(0)) ^ 2)
        ss2 = Math.Sqrt((xN - xcros(0)) ^ 2 + (yN - ycros(0)) ^ 2)
        ss3 = Math.Sqrt((xN - xcros(1)) ^ 2 + (yN - ycros(1)) ^ 2)
        ss4 = Math.Sqrt((xN - xQ) ^ 2 + (yN - yQ) ^ 2)

        ' When Q is no farther from crossing 0 than N is, Q lies on the side of crossing 0, so
        ' crossing 0 is dominant and crossing 1 complementary.
        If ss1 <= ss2 Then
            If wlnum = 1 Then
                txtOD1.Text = (Math.Round((wld(0)), 4))
            Else
                txtOD2.Text = (Math.Round((wld(0)), 4))
            End If
            ' Excitation purity is |NQ| over the distance from N to the dominant crossing, and
            ' colorimetric purity scales it by y of that crossing over yQ. Example: 0.1 / 0.4 =
            ' 0.25, then 0.25 · 0.6 / 0.4 = 0.375.
            Dim pe As Single = ss4 / ss2
            Dim pc As Single = pe * ycros(0) / yQ
            If wlnum = 1 Then
                txtPE1.Text = (Math.Round(pe, 4))
                txtPC1.Text = (Math.Round(pc, 4))
            Else
                txtPE2.Text = (Math.Round(pe, 4))
                txtPC2.Text = (Math.Round(pc, 4))
            End If


            ' Green marks the dominant crossing and blue the complementary one, each as an 8-pixel
            ' circle centred on the point.
            ss = New SolidBrush(Color.Green)
            OffGraph.FillEllipse(ss, CentroXY.X + xcros(0) * FS - 4, CentroXY.Y - ycros(0) * FS - 4, 8, 8)
            OffGraph.DrawEllipse(myPen, CentroXY.X + xcros(0) * FS - 4, CentroXY.Y - ycros(0) * FS - 4, 8, 8)

            If wlnum = 1 Then
                txtxOD1.Text = (Math.Round((xcros(0)), 4))
                txtyOD1.Text = (Math.Round((ycros(0)), 4))
            Else
                txtxOD2.Text = (Math.Round((xcros(0)), 4))
                txtyOD2.Text = (Math.Round((ycros(0)), 4))
            End If

            ss = New SolidBrush(Color.Blue)
            OffGraph.FillEllipse(ss, CentroXY.X + xcros(1) * FS - 4, CentroXY.Y - ycros(1) * FS - 4, 8, 8)
            OffGraph.DrawEllipse(myPen, CentroXY.X + xcros(1) * FS - 4, CentroXY.Y - ycros(1) * FS - 4, 8, 8)

            txtxCOD1.Text = (Math.Round((xcros(1)), 4))
            txtyCOD1.Text = (Math.Round((ycros(1)), 4))

            ' A wavelength past the last real sample means the crossing fell on the closing
            ' segment, so no complementary wavelength is shown.
            If wld(1) <= WL(NpDC - 1) Then
                If wlnum = 1 Then
                    txtCOD1.Text = (Math.Round((wld(1)), 4))
                Else
                    txtCOD2.Text = (Math.Round((wld(1)), 4))
                End If
            End If
        Else
            'Visualizza OD
            If wld(1) <= WL(NpDC - 1) Then
                If wlnum = 1 Then
                    txtOD1.Text = (Math.Round((wld(1)), 4))
                Else
                    txtOD2.Text = (Math.Round((wld(1)), 4))
                End If
                Dim pe As Single = ss4 / ss3
                Dim pc As Single = pe * ycros(1) / yQ
                If wlnum = 1 Then
                    txtPE1.Text = (Math.Round(pe, 4))
                    txtPC1.Text = (Math.Round(pc, 4))
                    txtCOD1.Text = (Math.Round((wld(0)), 4))
                Else
                    txtPE2.Text = (Math.Round(pe, 4))
                    txtPC2.Text = (Math.Round(pc, 4))
                    txtCOD2.Text = (Math.Round((wld(0)), 4))
                End If

                myPen = New Pen(Color.Green, 1)
                ss = New SolidBrush(Color.Green)
                OffGraph.FillEllipse(ss, CentroXY.X + xcros(1) * FS - 4, CentroXY.Y - ycros(1) * FS - 4, 8, 8)
                OffGraph.DrawEllipse(myPen, CentroXY.X + xcros(1) * FS - 4, CentroXY.Y - ycros(1) * FS - 4, 8, 8)

                If wlnum = 1 Then
                    txtxOD1.Text = (Math.Round((xcros(1)), 4))
                    txtyOD1.Text = (Math.Round((ycros(1)), 4))
                Else
                    txtxOD2.Text = (Math.Round((xcros(1)), 4))
                    txtyOD2.Text = (Math.Round((ycros(1)), 4))
                End If

                ss = New SolidBrush(Color.Blue)
                OffGraph.FillEllipse(ss, CentroXY.X + xcros(0) * FS - 4, CentroXY.Y - ycros(0) * FS - 4, 8, 8)
                OffGraph.DrawEllipse(myPen, CentroXY.X + xcros(0) * FS - 4, CentroXY.Y - ycros(0) * FS - 4, 8, 8)

                If wlnum = 1 Then
                    txtxCOD1.Text = (Math.Round((xcros(0)), 4))
                    txtyCOD1.Text = (Math.Round((ycros(0)), 4))
                Else
                    txtxCOD2.Text = (Math.Round((xcros(0)), 4))
                    txtyCOD2.Text = (Math.Round((ycros(0)), 4))
                End If

            Else
                ' Crossing 1 is on the closing segment, so only the complementary wavelength from
                ' crossing 0 is filled and the dominant box stays empty from the clearing in
                ' GetAllInfo; purity is still measured against crossing 1.
                If wlnum = 1 Then
                    txtCOD1.Text = (Math.Round((wld(0)), 4))
                Else
                    txtCOD2.Text = (Math.Round((wld(0)), 4))
                End If
                Dim pe As Single = ss4 / ss3
                Dim pc As Single = pe * ycros(1) / yQ
                If wlnum = 1 Then
                    txtPE1.Text = (Math.Round(pe, 4))
                    txtPC1.Text = (Math.Round(pc, 4))
                Else
                    txtPE2.Text = (Math.Round(pe, 4))
                    txtPC2.Text = (Math.Round(pc, 4))
                End If

                ss = New SolidBrush(Color.Green)
                OffGraph.FillEllipse(ss, CentroXY.X + xcros(1) * FS - 4, CentroXY.Y - ycros(1) * FS - 4, 8, 8)
                OffGraph.DrawEllipse(myPen, CentroXY.X + xcros(1) * FS - 4, CentroXY.Y - ycros(1) * FS - 4, 8, 8)

                If wlnum = 1 Then
                    txtxOD1.Text = (Math.Round((xcros(1)), 4))
                    txtyOD1.Text = (Math.Round((ycros(1)), 4))
                Else
                    txtxOD2.Text = (Math.Round((xcros(1)), 4))
                    txtyOD2.Text = (Math.Round((ycros(1)), 4))
                End If

                ss = New SolidBrush(Color.Blue)
                OffGraph.FillEllipse(ss, CentroXY.X + xcros(0) * FS - 4, CentroXY.Y - ycros(0) * FS - 4, 8, 8)
                OffGraph.DrawEllipse(myPen, CentroXY.X + xcros(0) * FS - 4, CentroXY.Y - ycros(0) * FS - 4, 8, 8)
                If wlnum = 1 Then
                    txtxCOD1.Text = (Math.Round((xcros(0)), 4))
                    txtyCOD1.Text = (Math.Round((ycros(0)), 4))
                Else
                    txtxCOD2.Text = (Math.Round((xcros(0)), 4))
                    txtyCOD2.Text = (Math.Round((ycros(0)), 4))
                End If
            End If
        End If

    End Sub

    Private Sub DrawxyYReference()
        ' The locus diagram is drawn first and the monitor gamut on top of it; both calls return
        ' the bitmap that replaces OffBMP.
        OffBMP = CromaticityDiagramBMP(OffBMP, CentroXY, sObs, Color.Black, FS, Nothing, False)
        OffBMP = MonitorGammutOnCDBMP(OffBMP, CentroXY, sObs, Color.Black, FS, Nothing)
    End Sub


    Private Sub VisualizzaValxyQeN(ByVal xN As Single, _
                                   ByVal yN As Single, _
                                   ByVal xQ As Single, _
                                   ByVal yQ As Single)
        OffGraph = Graphics.FromImage(OffBMP)
        myPen = New Pen(Color.Black, 1)

        ' Luminance is fixed at 100 so only the chromaticity sets each point's display colour.
        Const Y As Single = 100

        ' *** Visualizza n
        Dim XYZN As ColorSpace.struct_XYZ
        XYZN = ColorSpace.ConvertxyYToXYZ(xN, yN, Y)
        Dim RGBN As ColorSpace.struct_RGB
        RGBN = ColorSpace.ConvertXYZToRGBMonitor(sObs, XYZN.X, XYZN.Y, XYZN.Z)
        Dim cn As Color = Color.FromArgb(RGBN.R, RGBN.G, RGBN.B)
        Dim ss As New SolidBrush(cn)
        ' 10-pixel circle; the −5 offset centres it on the plotted chromaticity.
        OffGraph.FillEllipse(ss, CentroXY.X + xN * FS - 5, CentroXY.Y - yN * FS - 5, 10, 10)
        OffGraph.DrawEllipse(myPen, CentroXY.X + xN * FS - 5, CentroXY.Y - yN * FS - 5, 10, 10)

        ' *** Visualizza q
        Dim Kn As Single
        Kn = ColorSpace.RGBFactor(sObs, XYZN.X, XYZN.Y, XYZN.Z)

        Dim XYZQ As ColorSpace.struct_XYZ
        XYZQ = ColorSpace.ConvertxyYToXYZ(xQ, yQ, Y)
        Dim RGBQ As ColorSpace.struct_RGB
        RGBQ = ColorSpace.ConvertXYZToRGBMonitor(sObs, XYZQ.X, XYZQ.Y, XYZQ.Z)
        Dim cq As Color = Color.FromArgb(RGBQ.R, RGBQ.G, RGBQ.B)

        ss = New SolidBrush(cq)
        OffGraph.FillEllipse(ss, CentroXY.X + xQ * FS - 5, CentroXY.Y - yQ * FS - 5, 10, 10)
        OffGraph.DrawEllipse(myPen, CentroXY.X + xQ * FS - 5, CentroXY.Y - yQ * FS - 5, 10, 10)
    End Sub

    Private Sub VisualizzaAssi()
        ' The axis helper returns the bitmap that replaces OffBMP, so axes lie under every later
        ' layer.
        OffBMP = AxisCDBMP(OffBMP, CentroXY, Color.Black, FS)
    End Sub

    ''' <summary>
    ''' Restores the default labels: subscripts hidden, plain x and y, and "n" on the neutral-point
    ''' labels. The observer-specific setters only change what differs from this.
    ''' </summary>
    Private Sub ResettaPendici()
        pendice1.Visible = False
        pendice2.Visible = False
        pendice3.Visible = False
        pendice4.Visible = False
        pendice5.Visible = False
        pendice6.Visible = False

        lblxd1.Text = "x"
        lblyd1.Text = "y"

        lblxd2.Text = "x"
        lblyd2.Text = "y"

        pendiceccx.Visible = False
        pendiceccy.Visible = False
        pendicenx.Visible = True
        pendiceny.Visible = True

        pendicenx.Text = "n"
        pendiceny.Text = "n"

        lblxcc.Text = "x"
        lblycc.Text = "y"

        lblxn.Text = "x"
        lblyn.Text = "y"
    End Sub

    Private Sub SetPendiciCIE()
        Dim bVisualizzato As Boolean
        ' CIE '31 keeps the plain labels; any observer not listed also leaves bVisualizzato False,
        ' so no subscript is shown.
        Select Case sObs
            Case "CIE '31"
                bVisualizzato = False
            Case "CIE '64"
                bVisualizzato = True
                pendice1.Text = "10"
                pendice2.Text = "10"
                pendice3.Text = "10"
                pendice4.Text = "10"
                pendice5.Text = "10"
                pendice6.Text = "10"
                pendiceccx.Text = "10"
                pendiceccy.Text = "10"
                pendicenx.Text = "10,n"
                pendiceny.Text = "10,n"
            Case "CIE SDO '31"
                bVisualizzato = True
                pendice1.Text = "SDO"
                pendice2.Text = "SDO"
                pendice3.Text = "SDO"
                pendice4.Text = "SDO"
                pendice5.Text = "SDO"
                pendice6.Text = "SDO"
                pendiceccx.Text = "SDO"
                pendiceccy.Text = "SDO"
                pendicenx.Text = "SDO,n"
                pendiceny.Text = "SDO,n"
            Case "CIE SDO '64"
                bVisualizzato = True
                pendice1.Text = "SDO,10"
                pendice2.Text = "SDO,10"
                pendice3.Text = "SDO,10"
                pendice4.Text = "SDO,10"
                pendice5.Text = "SDO,10"
                pendice6.Text = "SDO,10"
                pendiceccx.Text = "SDO,10"
                pendiceccy.Text = "SDO,10"
                pendicenx.Text = "SDO,10"
                pendiceny.Text = "SDO,10"
        End Select
        If bVisualizzato Then
            pendice1.Visible = True
            pendice2.Visible = True
            pendice3.Visible = True
            pendice4.Visible = True
            pendice5.Visible = True
            pendice6.Visible = True
            pendiceccx.Visible = True
            pendiceccy.Visible = True
        End If


    End Sub
    Private Sub SetPendiciFund()
        Dim bVisualizzato As Boolean
        Select Case sObs
            ' The VOS observers use primed x', y' labels and show no subscripts.
            Case "VOS XYZ", "VOS LMS"
                bVisualizzato = False

                lblxd1.Text = "x'"
                lblyd1.Text = "y'"

                lblxd2.Text = "x'"
                lblyd2.Text = "y'"

                lblxcc.Text = "x'"
                lblycc.Text = "y'"

                lblxn.Text = "x'"
                lblyn.Text = "y'"

            Case "SS2 XYZ", "SS2 LMS"
                bVisualizzato = True
                pendice1.Text = "F"
                pendice2.Text = "F"
                pendice3.Text = "F"
                pendice4.Text = "F"
                pendice5.Text = "F"
                pendice6.Text = "F"
                pendiceccx.Text = "F"
                pendiceccy.Text = "F"
                pendicenx.Text = "F"
                pendiceny.Text = "F"

            Case "SS10 XYZ", "SS10 LMS"
                bVisualizzato = True
                pendice1.Text = "F,10"
                pendice2.Text = "F,10"
                pendice3.Text = "F,10"
                pendice4.Text = "F,10"
                pendice5.Text = "F,10"
                pendice6.Text = "F,10"
                pendiceccx.Text = "F,10"
                pendiceccy.Text = "F,10"
                pendicenx.Text = "F,10"
                pendiceny.Text = "F,10"
        End Select

        If bVisualizzato Then
            pendice1.Visible = True
            pendice2.Visible = True
            pendice3.Visible = True
            pendice4.Visible = True
            pendice5.Visible = True
            pendice6.Visible = True
            pendiceccx.Visible = True
            pendiceccy.Visible = True
        End If
    End Sub

    Private Sub VisualizzaPendici()
        Dim sObserverKind As String = ""
        ' Azzera tutto
        Call ResettaPendici()

        ' Resets the labels, then applies the setter for the observer family; an observer matching
        ' no case keeps the reset labels.
        Select Case sObs
            Case "CIE '31"
                sObserverKind = "CIE '31"
                Call SetPendiciCIE()
            Case "CIE '64"
                sObserverKind = "CIE '64"
                Call SetPendiciCIE()
            Case "CIE SDO '31"
                sObserverKind = "CIE SDO '31"
                Call SetPendiciCIE()
            Case "CIE SDO '64"
                sObserverKind = "CIE SDO '64"
                Call SetPendiciCIE()
            Case "VOS XYZ", "VOS LMS"
                sObserverKind = "VOS"
                Call SetPendiciFund()
            Case "SS2 XYZ", "SS2 LMS"
                If sObs = "SS2 XYZ" Then
                    sObserverKind = "fund CIE 2°"
                Else
                    sObserverKind = "Stockman-Sharpe"
                End If
                Call SetPendiciFund()
            Case "SS10 XYZ", "SS10 LMS"
                If sObs = "SS10 XYZ" Then
                    sObserverKind = "fund CIE 10°"
                Else
                    sObserverKind = "Stockman-Sharpe 10°"
                End If
                Call SetPendiciFund()
        End Select

    End Sub

    Private Sub PBGrafico_Paint(ByVal sender As System.Object, _
                                ByVal e As System.Windows.Forms.PaintEventArgs) _
                                Handles PBGrafico.Paint
        ' Paint can arrive before any Initialize call has built the bitmap.
        If OffBMP Is Nothing Then Return
        Dim pw As Graphics = e.Graphics
        pw.DrawImage(OffBMP, 0, 0)
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Saves the composed off-screen bitmap, the same image that is painted on screen.
        SaveImage(OffBMP)
    End Sub

End Class
