Imports System.Windows.Forms
Imports System.Drawing
Imports CVC
Imports CVC.CVCCommonRoutines
Imports System.Math
Imports System.String

''' <summary>
''' Converts three typed values in the chosen coordinate system to XYZ for the chosen observer, then
''' to a screen colour scaled by the selected illuminant's white.
''' </summary>
Public Class frmFundSystems

    Dim BiancoIlluminante As Color 'è il colore del punto di bianco
    Dim myColor As Color           'è il colore da visualizzare
    Dim RWv As ReferenceWhite.struct_ReferenceWhite
    Dim XYZCol As ColorSpace.struct_XYZ
    Dim RGBCol As ColorSpace.struct_RGB
    Dim RGBfct As Single
    Dim FromIngr As String
    Dim sOss As String
    Dim sIll As String
    Dim INIZIO As Boolean
    Dim frmI As frmIlluminantSpectra

    Private Sub frmVosObserver_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        ComboBoxAddListRW(cmbIlluminant)
        ' Selecting an item here fires the observer handler, which sets sOss while FromIngr is
        ' still unset, so the next lines set both and the labels again.
        cmbObserver.SelectedItem = cmbObserver.Items.Item(0)
        ' Until this is True the illuminant handler does nothing, so filling and preselecting the
        ' list during load neither disables Output nor toggles the draw button.
        INIZIO = True
        FromIngr = "XYZ"
        sOss = "VOS XYZ"
        ChangeLabels(FromIngr, sOss)
        ' Draws an initial result from the default text box values (30, 50, 20) before the user
        ' enters anything.
        Me.ButtonDataEnter_Click(Me, e)
    End Sub
    Private Sub CalculateIlluminant()

        'All'INIZIO la luminanza, Y della sorgente (la Y del bianco)
        'viene posta a 100%. A tale scopo "sotto" alla routine c'è un 
        'file di database con le coordinate tricromatiche Yxy (riferite allo 
        'standard 1931, notarle anche nello strusture del referncewhite) e le 
        'componenti XYZ. Questa viene normalizzata al 100% tramite Yv=100/Y1931
        'e quindi XYZ riferito allo standard 1931 (notarle anche strusture del
        'referncewhite). Si noti che xyY sono proprio quelle e non quelle 
        'trasformate nello standard di sistema, in questo modo possiamo trattare
        'da una parte due (ad es) osservatori fondamentali con diverso bianco, cioè
        'un diverso valore della Y per lo stesso observer, dall'altra uno stesso 
        'observer con illuminante D65 e supplementare come quelli della CIE1974.
        'Dato che in questo progamma si elabora una certa quantità di grandezze, per
        'comodità l'illuminante è stoccato nella struttura ReferenceWhite e quindi si
        'richiama l'illuminante visualizzato con labelIlluminatn come

        sIll = cmbIlluminant.Text

        'Se l'illuminante è scelto da archivio allora
        If sIll = "Handplot" Then
            'calcola il white reference handplot
            RWv = ReferenceWhite.ReferenceWhite(sOss, frmI.CustomReferenceWhiteSpectrum)
            'e lo memorizza come il customreferencewhite per l'uso di archivio
            ReferenceWhite.CustomReferenceWhite = RWv
        Else
            'in tutti gli altri casi calcola il referencewhite e stoccalo nella struttura
            '(continuerà ad al aspettare il bianco nello standard 1931 della sorgente + 
            'normalizzazione ad Y=100%. Variabili locali)

            RWv = ReferenceWhite.ReferenceWhite(sOss, sIll)
        End If

        BiancoIlluminante = RWv.ColorRW
        PBIlluminant.BackColor = BiancoIlluminante

        'con il nuovo sistema per i supplementary
        If RWv.FakedRW Then
            SimW.BackColor = BiancoIlluminante
            SimW.Visible = True
        Else
            SimW.Visible = False
        End If

        'calcola il fattore di scala, v. ColorImeric.pdf
        RGBfct = ColorSpace.RGBFactor(sOss, RWv.CIEColorSystems.XYZ.X, RWv.CIEColorSystems.XYZ.Y, RWv.CIEColorSystems.XYZ.Z)


    End Sub

    Private Sub CalculateColor()

        Select Case FromIngr

            ' Primed names are accepted as the same system as the plain ones.
            Case "XYZ", "X'Y'Z'" : CalculateFromXYZ()
            Case "xyY", "x'y'Y'" : CalculateFromxyY()
            Case "LMS" : CalculateFromLMS()
            Case "lsY", "lsY'" : CalculateFromlsY()

        End Select
        CalculateRGB()
    End Sub
    Private Sub CalculateFromXYZ()

        XYZCol.X = txtPv.Text
        XYZCol.Y = txtSv.Text
        XYZCol.Z = txtTv.Text

    End Sub
    Private Sub CalculateFromxyY()

        ' Text is converted implicitly to Single under the current culture; text that is not a
        ' number throws.
        Dim xx As Single = txtPv.Text
        Dim yy As Single = txtSv.Text
        Dim YY2 As Single = txtTv.Text

        XYZCol = ColorSpace.ConvertxyYToXYZ(xx, yy, YY2)

    End Sub
    Private Sub CalculateFromLMS()

        Dim LL As Single = txtPv.Text
        Dim MM As Single = txtSv.Text
        Dim SS As Single = txtTv.Text

        ' The LMS to XYZ conversion depends on the observer, so the same three values give
        ' different XYZ for each observer.
        XYZCol = ColorSpace.ConvertLMSToXYZ(sOss, LL, MM, SS)

    End Sub
    Private Sub CalculateFromlsY()

        Dim ll As Object = CSng(txtPv.Text)
        Dim ss As Object = CSng(txtSv.Text)
        Dim Y As Object = CSng(txtTv.Text)

        'calcola lms dentro lsy
        Dim myLMS = ColorSpace.ConvertlsYToLMS(ll, ss, Y)
        'poi calcola da quelli XYZ, per il monitor
        XYZCol = ColorSpace.ConvertLMSToXYZ(sOss, myLMS.L, myLMS.M, myLMS.S)

    End Sub
    Private Sub CalculateRGB()

        RGBCol = ColorSpace.ConvertXYZToRGBMonitor(sOss, XYZCol.X, XYZCol.Y, XYZCol.Z, RGBfct)
        ' Color.FromArgb throws unless R, G and B are each 0 to 255, so ConvertXYZToRGBMonitor
        ' must return values in that range.
        myColor = Color.FromArgb(RGBCol.R, RGBCol.G, RGBCol.B)
        PBColor.BackColor = myColor
        ' The icon marks a colour the screen cannot show, while PBColor still shows the returned
        ' approximation.
        If RGBCol.Faked Then
            SimColore.BackColor = myColor
            SimColore.Visible = True
        Else
            SimColore.Visible = False
        End If

    End Sub
    Private Sub ChangeLabels(ByVal ingr As String, ByVal so As String)

        pendice1.Visible = False
        pendice2.Visible = False
        pendice3.Visible = False

        Select Case ingr

            Case "XYZ"

                ' The VOS system is labelled with primed symbols; the fundamental systems use
                ' plain symbols plus small subscript labels.
                If (so = "VOS" Or so = "VOS XYZ") Then
                    lblPv.Text = "X'"
                    lblSv.Text = "Y'"
                    lblTv.Text = "Z'"
                Else
                    lblPv.Text = "X"
                    lblSv.Text = "Y"
                    lblTv.Text = "Z"
                    pendice1.Visible = True
                    pendice2.Visible = True
                    pendice3.Visible = True
                    Select Case sOss
                        Case "SS2 XYZ"
                            pendice1.Text = "F"
                            pendice2.Text = "F"
                            pendice3.Text = "F"
                        Case "SS10 XYZ"
                            pendice1.Text = "F,10"
                            pendice2.Text = "F,10"
                            pendice3.Text = "F,10"
                    End Select

                End If

            Case "xyY"
                If (so = "VOS" Or so = "VOS XYZ") Then
                    lblPv.Text = "x'"
                    lblSv.Text = "y'"
                    lblTv.Text = "Y'"
                Else
                    lblPv.Text = "x"
                    lblSv.Text = "y"
                    lblTv.Text = "Y"
                    pendice1.Visible = True
                    pendice2.Visible = True
                    pendice3.Visible = True
                    Select Case sOss
                        Case "SS2 XYZ"
                            pendice1.Text = "F"
                            pendice2.Text = "F"
                            pendice3.Text = "F"
                        Case "SS10 XYZ"
                            pendice1.Text = "F,10"
                            pendice2.Text = "F,10"
                            pendice3.Text = "F,10"
                    End Select

                End If

            Case "LMS"
                If (so = "VOS" Or so = "VOS XYZ") Then
                    lblPv.Text = "L'"
                    lblSv.Text = "M'"
                    lblTv.Text = "S'"
                Else
                    lblPv.Text = "L"
                    lblSv.Text = "M"
                    lblTv.Text = "S"
                    pendice1.Visible = True
                    pendice2.Visible = True
                    pendice3.Visible = True
                    Select Case sOss
                        Case "SS2 XYZ"
                            pendice1.Text = ""
                            pendice2.Text = ""
                            pendice3.Text = ""
                        Case "SS10 XYZ"
                            pendice1.Text = "10"
                            pendice2.Text = "10"
                            pendice3.Text = "10"
                    End Select
                End If

            Case "lsY"
                If (so = "VOS" Or so = "VOS XYZ") Then
                    lblPv.Text = "l'"
                    lblSv.Text = "s'"
                    lblTv.Text = "Y'"
                Else
                    lblPv.Text = "l"
                    lblSv.Text = "s"
                    lblTv.Text = "Y"

                    pendice1.Visible = True
                    pendice2.Visible = True
                    pendice3.Visible = True

                    Select Case sOss
                        Case "SS2 XYZ"
                            pendice1.Text = ""
                            pendice2.Text = ""
                            pendice3.Text = "F"

                        Case "SS10 XYZ"
                            pendice1.Text = "10"
                            pendice2.Text = "10"
                            pendice3.Text = "F,10"
                    End Select
                End If
        End Select

    End Sub
    Private Sub RBValIngr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles RBXYZ.CheckedChanged, RBxyY.CheckedChanged, RBLMS.CheckedChanged, RBlsY.CheckedChanged

        Dim r As RadioButton = CType(sender, RadioButton)
        ' The radio caption becomes the key for CalculateColor and ChangeLabels, so renaming a
        ' caption breaks both Select Case blocks.
        FromIngr = r.Text
        ChangeLabels(FromIngr, sOss)

    End Sub
    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbObserver.SelectedIndexChanged

        ' Display names are mapped to internal observer keys; any other name passes through
        ' unchanged and matches no key.
        sOss = cmbObserver.Text

        Select Case sOss
            Case "VOS"
                sOss = "VOS XYZ"
            Case "Stockman-Sharpe", "fund CIE 2°"
                sOss = "SS2 XYZ"
            Case "Stockman-Sharpe 10°", "fund CIE 10°"
                sOss = "SS10 XYZ"
        End Select
        ChangeLabels(FromIngr, sOss)
        ButtonOutput.Enabled = False

    End Sub
    Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIlluminant.SelectedIndexChanged

        If Not INIZIO Then Exit Sub
        sIll = cmbIlluminant.Text
        ButtonDrawIlluminant.Visible = False
        If sIll = "Handplot" Then ButtonDrawIlluminant.Visible = True
        ' Output stays off after an illuminant change until Data enter recomputes RWv, so frmColor
        ' never receives a white for a different illuminant than the one selected.
        ButtonOutput.Enabled = False

    End Sub
    Private Sub ButtonDataEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDataEnter.Click

        ' The handplot white is read from the last spectrum dialog; with no dialog opened yet
        ' there is no spectrum to read.
        If sIll = "Handplot" Then
            If IsNothing(frmI) Then
                MessageBox.Show("Handplot illuminant not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If
        ' Order matters: the illuminant sets RWv and RGBfct, which the colour and RGB steps read.
        Call CalculateIlluminant()
        Try
            Call CalculateColor()
        Catch ex As InvalidCastException
            ButtonOutput.Enabled = False
            MessageBox.Show("Invalid value!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Call CalculateRGB()
        ButtonOutput.Enabled = True
    End Sub
    Private Sub ButtonOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutput.Click

        ' Shows the results of the last Data enter, not the current text box values.
        Dim Col As New frmColor
        Col.ShowXYZ = True
        Col.ShowLMS = True
        Col.ShowLightSource = True
        Col.InitializefrmColor(sOss, RWv, XYZCol)
        Col.ShowDialog()

    End Sub
    Private Sub ButtonVisualizzaIlluminante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowIlluminant.Click

        ' A new dialog replaces frmI each time, and only the last one is kept.
        frmI = New frmIlluminantSpectra
        frmI.DrawCustomReferenceWhite = False
        frmI.InitializefrmIlluminantSpectra(sIll)
        frmI.ShowDialog()

    End Sub
    Private Sub ButtonDrawIlluminant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDrawIlluminant.Click

        frmI = New frmIlluminantSpectra
        'In queste forms si inserisce lo spettro da costruire artigianalmente
        frmI.DrawCustomReferenceWhite = True
        frmI.InitializefrmIlluminantSpectra(sIll)
        frmI.ShowDialog()

    End Sub

End Class
