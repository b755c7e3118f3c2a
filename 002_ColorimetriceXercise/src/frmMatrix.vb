''' <summary>
''' Computes, from the chromaticities of three primaries A, B, C and a white point, the 3×3 matrix
''' that turns their tristimulus values into XYZ, its inverse and the luminance equation, and shows
''' them in text boxes. The calculate click reads the inputs into fields and derives each z as 1 − x
''' − y. CalcolaMatrici then finds each primary's scale factor by Cramer's rule, builds Ti, inverts
''' it into Td and writes the results. The graph and colour-matching buttons pass the raw
''' chromaticities, the white point before normalization, Td and an observer key mapped from the
''' combo text to other forms. Changing the observer rewrites the subscript and coordinate labels
''' through VisualizzaPendici.
''' </summary>
Public Class frmMatrix
    Dim xR, yR As Single
    Dim xG, yG As Single
    Dim xB, yB As Single
    Dim zR, zG, zB As Single
    ''' <summary>
    ''' These start as white chromaticities; after CalcolaMatrici they hold the white's XYZ scaled
    ''' so that yW is 1.
    ''' </summary>
    Dim xW, yW, zW As Single
    ''' <summary>
    ''' These are copies of the white chromaticity saved before normalization, for the graph forms.
    ''' </summary>
    Dim PxW, PyW As Single 'Punto di bianco
    ''' <summary>
    ''' Declared with upper bound 3, so each array is 4×4, but only indices 0 to 2 are used.
    ''' </summary>
    Dim Ti(3, 3) As Single
    Dim Td(3, 3) As Single
    Dim sOss As String

    Private Sub frmMatrix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Imposta lo schermo
        CVC.Monitor.AdjustForm(Me)

        'Toglie l'icona dalla barra del titolo
        Me.ShowIcon = False

        ' Setting SelectedItem raises SelectedIndexChanged, which sets sOss and the labels before
        ' the first calculation runs on the default text box values.
        Me.ComboBoxOsservatore.SelectedItem = Me.ComboBoxOsservatore.Items.Item(0)

        Call ButtonCalcola_Click(Me, e)
    End Sub

    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        'Acquisizione parametri
        xR = CSng(txtAx.Text)
        yR = CSng(txtAy.Text)
        xG = CSng(txtBx.Text)
        yG = CSng(txtBy.Text)
        xB = CSng(txtCx.Text)
        yB = CSng(txtCy.Text)

        ' Chromaticities sum to one, so the third coordinate is derived: x = 0.64 and y = 0.33
        ' give z = 0.03.
        zR = 1 - xR - yR
        zG = 1 - xG - yG
        zB = 1 - xB - yB

        'Punto di bianco
        xW = CSng(txtxW.Text)
        yW = CSng(txtyW.Text)
        zW = 1 - xW - yW

        ' This must follow the re-read of the white fields, because CalcolaMatrici overwrites them
        ' with the normalized white, and a second call without reloading would divide again.
        Call CalcolaMatrici()
    End Sub

    Private Sub CalcolaMatrici()
        'Alias delle coordinate cromatiche
        Dim cxR As Single = xR
        Dim cyR As Single = yR
        Dim czR As Single = zR
        Dim cxG As Single = xG
        Dim cyG As Single = yG
        Dim czG As Single = zG
        Dim cxB As Single = xB
        Dim cyB As Single = yB
        Dim czB As Single = zB

        'Normalizza il bianco
        PxW = xW
        PyW = yW
        ' Scales the white so that Y = 1: x = 0.3127 and y = 0.3290 give X ≈ 0.9505 and Z ≈
        ' 1.0891. A yW of zero gives infinities, because Single division does not throw.
        xW /= yW
        zW /= yW
        yW = 1

        'Calcola il determinante di D
        Dim d As Single

        ' Determinant of the matrix whose rows are the primaries' (x, y, z). It is zero when the
        ' three chromaticity points are collinear, and the divisions below then yield infinity or
        ' NaN.
        d = cxR * (cyG * czB - czG * cyB) - cyR * (cxG * czB - czG * cxB) + czR * (cxG * cyB - cyG * cxB)

        'Calcola il determinante di Da
        Dim da As Single

        ' da, db and dc are Cramer's rule numerators: each replaces one primary's row with the
        ' white's (X, Y, Z). After dividing by d they are the factors with da·A + db·B + dc·C
        ' equal to the white.
        da = xW * (cyG * czB - czG * cyB)
        da -= yW * (cxG * czB - czG * cxB)
        da += zW * (cxG * cyB - cyG * cxB)

        'Calcola il determinante di Db
        Dim db As Single

        db = cxR * (yW * czB - zW * cyB)
        db -= cyR * (xW * czB - zW * cxB)
        db += czR * (xW * cyB - yW * cxB)

        'Calcola il determinante di Dc
        Dim dc As Single

        dc = cxR * (cyG * zW - czG * yW)
        dc -= cyR * (cxG * zW - czG * xW)
        dc += czR * (cxG * yW - cyG * xW)

        da /= d
        db /= d
        dc /= d

        ' Each primary's chromaticity times its factor gives its XYZ at unit drive, and these
        ' become the columns of Ti.
        Dim ar As Single = cxR * da
        Dim br As Single = cyR * da
        Dim cr As Single = czR * da
        Dim ag As Single = cxG * db
        Dim bg As Single = cyG * db
        Dim cg As Single = czG * db
        Dim ab As Single = cxB * dc
        Dim bb As Single = cyB * dc
        Dim cb As Single = czB * dc

        'Pone i valori nella matrice
        Ti.SetValue(ar, 0, 0)
        Ti.SetValue(ag, 0, 1)
        Ti.SetValue(ab, 0, 2)
        Ti.SetValue(br, 1, 0)
        Ti.SetValue(bg, 1, 1)
        Ti.SetValue(bb, 1, 2)
        Ti.SetValue(cr, 2, 0)
        Ti.SetValue(cg, 2, 1)
        Ti.SetValue(cb, 2, 2)

        ' Con i valori di matrice Ti
        ' Calcola matrice inversa Td
        'Calcola il determinante di Ti
        Dim detTi As Single

        ' Cofactor expansion along the first column.
        detTi = Ti(0, 0) * (Ti(1, 1) * Ti(2, 2) - Ti(2, 1) * Ti(1, 2))
        detTi += Ti(1, 0) * (Ti(2, 1) * Ti(0, 2) - Ti(0, 1) * Ti(2, 2))
        detTi += Ti(2, 0) * (Ti(0, 1) * Ti(1, 2) - Ti(1, 1) * Ti(0, 2))

        'aggiunta di Ti divisa per il determinante
        Td(0, 0) = (Ti(1, 1) * Ti(2, 2) - Ti(1, 2) * Ti(2, 1)) / detTi
        Td(1, 0) = -(Ti(1, 0) * Ti(2, 2) - Ti(1, 2) * Ti(2, 0)) / detTi
        Td(2, 0) = (Ti(1, 0) * Ti(2, 1) - Ti(2, 0) * Ti(1, 1)) / detTi

        Td(0, 1) = -(Ti(0, 1) * Ti(2, 2) - Ti(0, 2) * Ti(2, 1)) / detTi
        Td(1, 1) = (Ti(0, 0) * Ti(2, 2) - Ti(0, 2) * Ti(2, 0)) / detTi
        Td(2, 1) = -(Ti(0, 0) * Ti(2, 1) - Ti(0, 1) * Ti(2, 0)) / detTi

        Td(0, 2) = (Ti(0, 1) * Ti(1, 2) - Ti(1, 1) * Ti(0, 2)) / detTi
        Td(1, 2) = -(Ti(0, 0) * Ti(1, 2) - Ti(0, 2) * Ti(1, 0)) / detTi
        Td(2, 2) = (Ti(0, 0) * Ti(1, 1) - Ti(0, 1) * Ti(1, 0)) / detTi

        'Visualizza la prima matrice
        txtXR.Text = CStr(Ti(0, 0))
        txtXG.Text = CStr(Ti(0, 1))
        txtXB.Text = CStr(Ti(0, 2))
        txtYR.Text = CStr(Ti(1, 0))
        txtYG.Text = CStr(Ti(1, 1))
        txtYB.Text = CStr(Ti(1, 2))
        txtZR.Text = CStr(Ti(2, 0))
        txtZG.Text = CStr(Ti(2, 1))
        txtZB.Text = CStr(Ti(2, 2))

        'Visualizza la seconda matrice
        txtXRI.Text = CStr(Td(0, 0))
        txtXGI.Text = CStr(Td(0, 1))
        txtXBI.Text = CStr(Td(0, 2))
        txtYRI.Text = CStr(Td(1, 0))
        txtYGI.Text = CStr(Td(1, 1))
        txtYBI.Text = CStr(Td(1, 2))
        txtZRI.Text = CStr(Td(2, 0))
        txtZGI.Text = CStr(Td(2, 1))
        txtZBI.Text = CStr(Td(2, 2))

        'Visualizza il fattore di luminanza
        Dim Y As Single = br + bg + bb

        Dim A As Single = br / Y
        Dim B As Single = bg / Y
        Dim C As Single = bb / Y

        ' CStr formats with the current culture, so the decimal separator in the equation follows
        ' the system setting.
        Dim sEq As String = CStr(A) + "*A+" + CStr(B) + "*B+" + CStr(C) + "*C"
        Me.lblEquation.Text = sEq
    End Sub

    Private Sub ButtonGrafici_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGrafici.Click
        Dim Frm As New frmMCMGraph

        ' Only the Stockman-Sharpe, fund and VOS names are remapped. CIE names and any other text
        ' pass through unchanged, because the empty Case branches do nothing.
        sOss = Me.ComboBoxOsservatore.Text

        Select Case sOss
            Case "CIE '31", "CIE SDO '31"
            Case "CIE '64", "CIE SDO '64"
            Case "Stockman-Sharpe", "fund CIE 2°"
                sOss = "SS2 XYZ"
            Case "Stockman-Sharpe 10°", "fund CIE 10°"
                sOss = "SS10 XYZ"
            Case "VOS"
                sOss = "VOS XYZ"

        End Select

        ' Passes the entered chromaticities, not the scaled primaries, together with the white
        ' before normalization and the inverse matrix.
        Frm.InitializefrmMCMGraph(sOss, xR, yR, xG, yG, xB, yB, PxW, PyW, Td)
        Frm.Show()
    End Sub


    Private Sub ButtonCMF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCMF.Click
        Dim Frm As New frmMCMcmf

        ' Same mapping as the graph button, so a new observer name has to be added in both
        ' handlers.
        sOss = Me.ComboBoxOsservatore.Text

        Select Case sOss
            Case "CIE '31", "CIE SDO '31"
            Case "CIE '64", "CIE SDO '64"
            Case "Stockman-Sharpe", "fund CIE 2°"
                sOss = "SS2 XYZ"
            Case "Stockman-Sharpe 10°", "fund CIE 10°"
                sOss = "SS10 XYZ"
            Case "VOS"
                sOss = "VOS XYZ"

        End Select

        Frm.InitializefrmMCMcmf(sOss, xR, yR, xG, yG, xB, yB, PxW, PyW, Td)
        Frm.Show()

    End Sub


    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged
        ' Stores the raw combo text, which the label methods compare against the display names.
        sOss = Me.ComboBoxOsservatore.Text
        Call VisualizzaPendici()
    End Sub

    ''' <summary>
    ''' Restores the plain labels so that subscripts left by the previous observer do not remain.
    ''' </summary>
    Private Sub ResettaPendici()
        Me.pendice1.Text = "A"
        Me.pendice2.Text = "A"
        Me.pendice3.Text = "B"
        Me.pendice4.Text = "B"
        Me.pendice5.Text = "C"
        Me.pendice6.Text = "C"
        Me.pendicenx.Text = "n"
        Me.pendiceny.Text = "n"

        Me.lblxa.Text = "x"
        Me.lblya.Text = "y"
        Me.lblxb.Text = "x"
        Me.lblyb.Text = "y"
        Me.lblxc.Text = "x"
        Me.lblyc.Text = "y"
        Me.lblxn.Text = "x"
        Me.lblyn.Text = "y"
    End Sub

    Private Sub SetPendiciCIE()
        ' CIE '31 has an empty branch and keeps the labels just reset.
        Select Case sOss
            Case "CIE '31"
            Case "CIE '64"
                Me.pendice1.Text = "10,A"
                Me.pendice2.Text = "10,A"
                Me.pendice3.Text = "10,B"
                Me.pendice4.Text = "10,B"
                Me.pendice5.Text = "10,C"
                Me.pendice6.Text = "10,C"
                Me.pendicenx.Text = "10,n"
                Me.pendiceny.Text = "10,n"
            Case "CIE SDO '31"
                Me.pendice1.Text = "SDO,A"
                Me.pendice2.Text = "SDO,A"
                Me.pendice3.Text = "SDO,B"
                Me.pendice4.Text = "SDO,B"
                Me.pendice5.Text = "SDO,C"
                Me.pendice6.Text = "SDO,C"
                Me.pendicenx.Text = "SDO,n"
                Me.pendiceny.Text = "SDO,n"
            Case "CIE SDO '64"
                Me.pendice1.Text = "SDO,10,A"
                Me.pendice2.Text = "SDO,10,A"
                Me.pendice3.Text = "SDO,10,B"
                Me.pendice4.Text = "SDO,10,B"
                Me.pendice5.Text = "SDO,10,C"
                Me.pendice6.Text = "SDO,10,C"
                Me.pendicenx.Text = "SDO,10,n"
                Me.pendiceny.Text = "SDO,10,n"
        End Select
    End Sub

    Private Sub SetPendiciFund()
        Select Case sOss
            ' VOS changes only the coordinate letters to primed ones; the two fund cases change
            ' only the subscripts.
            Case "VOS"
                Me.lblxa.Text = "x'"
                Me.lblya.Text = "y'"
                Me.lblxb.Text = "x'"
                Me.lblyb.Text = "y'"
                Me.lblxc.Text = "x'"
                Me.lblyc.Text = "y'"
                Me.lblxn.Text = "x'"
                Me.lblyn.Text = "y'"
            Case "fund CIE 2°"
                Me.pendice1.Text = "F,A"
                Me.pendice2.Text = "F,A"
                Me.pendice3.Text = "F,B"
                Me.pendice4.Text = "F,B"
                Me.pendice5.Text = "F,C"
                Me.pendice6.Text = "F,C"
                Me.pendicenx.Text = "F,n"
                Me.pendiceny.Text = "F,n"
            Case "fund CIE 10°"
                Me.pendice1.Text = "F,10,A"
                Me.pendice2.Text = "F,10,A"
                Me.pendice3.Text = "F,10,B"
                Me.pendice4.Text = "F,10,B"
                Me.pendice5.Text = "F,10,C"
                Me.pendice6.Text = "F,10,C"
                Me.pendicenx.Text = "F,10,n"
                Me.pendiceny.Text = "F,10,n"
        End Select

    End Sub

    Private Sub VisualizzaPendici()
        ' The reset must come first because each setter changes only some labels. The
        ' Stockman-Sharpe names match no case and keep the reset labels.
        Call ResettaPendici()

        Select Case sOss
            Case "CIE '31"
                Call SetPendiciCIE()
            Case "CIE '64"
                Call SetPendiciCIE()
            Case "CIE SDO '31"
                Call SetPendiciCIE()
            Case "CIE SDO '64"
                Call SetPendiciCIE()
            Case "VOS"
                Call SetPendiciFund()
            Case "fund CIE 2°"
                Call SetPendiciFund()
            Case "fund CIE 10°"
                Call SetPendiciFund()
        End Select
    End Sub
End Class
