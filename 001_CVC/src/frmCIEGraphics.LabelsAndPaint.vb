' Shows colour-conversion results on the form's panels and keeps the offscreen bitmaps that its
' picture boxes display. Each Write method makes its panel visible and fills its labels, rounding
' numbers to four decimals; the OSA and CMY methods also build a bitmap the size of each bar box,
' have BMPGraphics draw a level bar into it, and paint it at once through CreateGraphics. Those
' bitmap fields are shared with the Paint handlers, which redraw them whenever a box repaints, and
' with the save buttons. VisualizzaPendici reads sObs to choose the group box title and calls
' SetPendiciCIE, which labels and shows the 22 pendice labels; ResettaPendici hides all of them.
Partial Public Class frmCIEGraphics
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rounds L, g and j to four decimals and assigns the numbers to Text through implicit
    ''' conversion, so 1.234567 is shown as "1.2346". Only L drives the level bar.
    ''' </summary>
    Public Sub WriteOSA(ByVal L As Single, ByVal g As Single, ByVal j As Single)
        POSA.Visible = True
        lblLOSA.Text = Math.Round(L, 4)
        lblgOSA.Text = Math.Round(g, 4)
        lbljOSA.Text = Math.Round(j, 4)
        PBAROSA.Visible = True
        ' The new bitmap is sized to the box, so drawing at 0,0 covers the box exactly. The field
        ' is then replaced by whatever OSALLevelBarBMP returns, and that is the bitmap
        ' PBBARLOSA_Paint redraws later.
        OffBMPBarLOSA = New Bitmap(PBBarLOSA.Width, PBBarLOSA.Height)

        OffBMPBarLOSA = BMPGraphics.OSALLevelBarBMP(OffBMPBarLOSA, L, Color.Black, Color.White, Color.Blue)

        ' Drawing through CreateGraphics shows the bar at once but does not persist; when the box
        ' is invalidated, PBBARLOSA_Paint redraws it from OffBMPBarLOSA. Clearing to black first
        ' hides the previous bar. Dispose releases the Graphics object.
        Dim g2 As System.Drawing.Graphics = PBBarLOSA.CreateGraphics
        g2.Clear(Color.Black)
        g2.DrawImage(OffBMPBarLOSA, 0, 0)
        g2.Dispose()
    End Sub

    ''' <summary>
    ''' H is shown unchanged as text, while sw and c are rounded to four decimals. No bar is drawn
    ''' for this panel.
    ''' </summary>
    Public Sub WriteNCS(ByVal H As String, ByVal sw As Single, ByVal c As Single)
        PNCS.Visible = True
        lblHNCS.Text = H
        lblsNCS.Text = Math.Round(sw, 4)
        lblcNCS.Text = Math.Round(c, 4)
    End Sub

    ''' <summary>
    ''' The integer Hue reaches the label's Text through implicit conversion.
    ''' </summary>
    Public Sub WriteOSTW(ByVal Hue As Integer, ByVal sPatchName As String)
        POSTW.Visible = True
        lblHue.Text = Hue
        lblPatchName.Text = sPatchName
    End Sub

    ''' <summary>
    ''' Each value is rounded and given a "%" suffix, so 12.345678 becomes "12.3457%". BringToFront
    ''' raises PCMY above any controls that overlap it.
    ''' </summary>
    Public Sub WriteCMY(ByVal C As Single, ByVal M As Single, ByVal Y As Single)
        PCMY.Visible = True
        lblCyan.Text = Math.Round(C, 4) & "%"
        lblMagenta.Text = Math.Round(M, 4) & "%"
        lblYellow.Text = Math.Round(Y, 4) & "%"
        PCMY.BringToFront()
        PBARCMY.Visible = True
        OffBMPBarCyan = New Bitmap(PBBarCyan.Width, PBBarCyan.Height)
        ' Each bar follows the OSA pattern, calling LevelBarBMP with a different second colour per
        ' channel. The returned bitmap is kept in the field that the matching Paint handler
        ' redraws.
        OffBMPBarCyan = BMPGraphics.LevelBarBMP(OffBMPBarCyan, C, Color.Black, Color.Cyan, Color.Green)
        OffBMPBarMagenta = New Bitmap(PBBarMagenta.Width, PBBarMagenta.Height)
        OffBMPBarMagenta = BMPGraphics.LevelBarBMP(OffBMPBarMagenta, M, Color.Black, Color.Magenta, Color.Green)
        OffBMPBarYellow = New Bitmap(PBBarYellow.Width, PBBarYellow.Height)
        OffBMPBarYellow = BMPGraphics.LevelBarBMP(OffBMPBarYellow, Y, Color.Black, Color.Yellow, Color.Green)

        ' The single variable g is reused for all three boxes, and each Graphics object is
        ' disposed before g is reassigned.
        Dim g As System.Drawing.Graphics = PBBarCyan.CreateGraphics
        g.Clear(Color.Black)
        g.DrawImage(OffBMPBarCyan, 0, 0)
        g.Dispose()

        g = PBBarMagenta.CreateGraphics
        g.Clear(Color.Black)
        g.DrawImage(OffBMPBarMagenta, 0, 0)
        g.Dispose()

        g = PBBarYellow.CreateGraphics
        g.Clear(Color.Black)
        g.DrawImage(OffBMPBarYellow, 0, 0)
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Shows two ink names unchanged and their concentrations rounded to four decimals with "%"
    ''' appended.
    ''' </summary>
    Public Sub WriteKM(ByVal sInk1 As String, ByVal Conc1 As Single, ByVal sInk2 As String, ByVal Conc2 As Single)
        PKM.Visible = True
        lblI1Name.Text = sInk1
        lblI1Conc.Text = Math.Round(Conc1, 4) & "%"
        lblI2Name.Text = sInk2
        lblI2Conc.Text = Math.Round(Conc2, 4) & "%"
    End Sub

    ''' <summary>
    ''' Four-ink variant of WriteKM that fills its own panel, PKMS4, with the same formatting.
    ''' </summary>
    Public Sub WriteKMS4(ByVal sInk1 As String, ByVal Conc1 As Single, ByVal sInk2 As String, ByVal Conc2 As Single, ByVal sInk3 As String, ByVal Conc3 As Single, ByVal sInk4 As String, ByVal Conc4 As Single)
        PKMS4.Visible = True
        lblI1Name4.Text = sInk1
        lblI1Conc4.Text = Math.Round(Conc1, 4) & "%"
        lblI2Name4.Text = sInk2
        lblI2Conc4.Text = Math.Round(Conc2, 4) & "%"
        lblI3Name4.Text = sInk3
        lblI3Conc4.Text = Math.Round(Conc3, 4) & "%"
        lblI4Name4.Text = sInk4
        lblI4Conc4.Text = Math.Round(Conc4, 4) & "%"
    End Sub

    ''' <summary>
    ''' Only visibility is reset; the texts stay as SetPendiciCIE last set them.
    ''' </summary>
    Private Sub ResettaPendici()
        pendice1.Visible = False
        pendice2.Visible = False
        pendice3.Visible = False
        pendice4.Visible = False
        pendice5.Visible = False
        pendice6.Visible = False
        pendice7.Visible = False
        pendice8.Visible = False
        pendice9.Visible = False
        pendice10.Visible = False
        pendice11.Visible = False
        pendice12.Visible = False
        pendice13.Visible = False
        pendice14.Visible = False
        pendice15.Visible = False
        pendice16.Visible = False
        pendice17.Visible = False
        pendice18.Visible = False
        pendice19.Visible = False
        pendice20.Visible = False
        pendice21.Visible = False
        pendice22.Visible = False
    End Sub

    ''' <summary>
    ''' Ok starts False. It is set to True only in the three cases that also write texts, so "CIE
    ''' '31" and any unmatched sObs leave every label's text and visibility unchanged. Labels that
    ''' are already visible stay visible unless ResettaPendici is called first. For example, sObs =
    ''' "CIE SDO '64" gives all 22 labels the text "SDO,10" and then shows them.
    ''' </summary>
    Private Sub SetPendiciCIE()
        Dim Ok As Boolean
        Select Case sObs
            Case "CIE '31"
                Ok = False
            Case "CIE '64"
                Ok = True
                pendice1.Text = "10"
                pendice2.Text = "10"
                pendice3.Text = "10"
                pendice4.Text = "10"
                pendice5.Text = "10"
                pendice6.Text = "10"
                pendice7.Text = "10"
                pendice8.Text = "10"
                pendice9.Text = "10"
                pendice10.Text = "10"
                pendice11.Text = "10"
                pendice12.Text = "10"
                pendice13.Text = "10"
                pendice14.Text = "10"
                pendice15.Text = "10"
                pendice16.Text = "10"
                pendice17.Text = "10"
                pendice18.Text = "10"
                pendice19.Text = "10"
                pendice20.Text = "10"
                pendice21.Text = "10"
                pendice22.Text = "10"

            Case "CIE SDO '31"
                Ok = True
                pendice1.Text = "SDO"
                pendice2.Text = "SDO"
                pendice3.Text = "SDO"
                pendice4.Text = "SDO"
                pendice5.Text = "SDO"
                pendice6.Text = "SDO"
                pendice7.Text = "SDO"
                pendice8.Text = "SDO"
                pendice9.Text = "SDO"
                pendice10.Text = "SDO"
                pendice11.Text = "SDO"
                pendice12.Text = "SDO"
                pendice13.Text = "SDO"
                pendice14.Text = "SDO"
                pendice15.Text = "SDO"
                pendice16.Text = "SDO"
                pendice17.Text = "SDO"
                pendice18.Text = "SDO"
                pendice19.Text = "SDO"
                pendice20.Text = "SDO"
                pendice21.Text = "SDO"
                pendice22.Text = "SDO"
            Case "CIE SDO '64"
                Ok = True
                pendice1.Text = "SDO,10"
                pendice2.Text = "SDO,10"
                pendice3.Text = "SDO,10"
                pendice4.Text = "SDO,10"
                pendice5.Text = "SDO,10"
                pendice6.Text = "SDO,10"
                pendice7.Text = "SDO,10"
                pendice8.Text = "SDO,10"
                pendice9.Text = "SDO,10"
                pendice10.Text = "SDO,10"
                pendice11.Text = "SDO,10"
                pendice12.Text = "SDO,10"
                pendice13.Text = "SDO,10"
                pendice14.Text = "SDO,10"
                pendice15.Text = "SDO,10"
                pendice16.Text = "SDO,10"
                pendice17.Text = "SDO,10"
                pendice18.Text = "SDO,10"
                pendice19.Text = "SDO,10"
                pendice20.Text = "SDO,10"
                pendice21.Text = "SDO,10"
                pendice22.Text = "SDO,10"
        End Select
        ' Making the labels visible only after all texts are set means no label appears with a
        ' stale text from an earlier observer.
        If Ok = True Then
            pendice1.Visible = True
            pendice2.Visible = True
            pendice3.Visible = True
            pendice4.Visible = True
            pendice5.Visible = True
            pendice6.Visible = True
            pendice7.Visible = True
            pendice8.Visible = True
            pendice9.Visible = True
            pendice10.Visible = True
            pendice11.Visible = True
            pendice12.Visible = True
            pendice13.Visible = True
            pendice14.Visible = True
            pendice15.Visible = True
            pendice16.Visible = True
            pendice17.Visible = True
            pendice18.Visible = True
            pendice19.Visible = True
            pendice20.Visible = True
            pendice21.Visible = True
            pendice22.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Title stays "" when sObs matches no case, and SetPendiciCIE is then skipped, so the group
    ''' box reads " Observer" with a leading space.
    ''' </summary>
    Public Sub VisualizzaPendici()
        Dim Title As String = ""
        Select Case sObs
            Case "CIE '31"
                Title = "CIE '31"
                SetPendiciCIE()
            Case "CIE '64"
                Title = "CIE '64"
                SetPendiciCIE()
            Case "CIE SDO '31"
                Title = "CIE SDO '31"
                SetPendiciCIE()
            Case "CIE SDO '64"
                Title = "CIE SDO '64"
                SetPendiciCIE()
        End Select

        ' Only pendice1 to pendice6 get the Greyv background, whatever the observer; the other
        ' sixteen keep their current BackColor.
        pendice1.BackColor = Greyv
        pendice2.BackColor = Greyv
        pendice3.BackColor = Greyv
        pendice4.BackColor = Greyv
        pendice5.BackColor = Greyv
        pendice6.BackColor = Greyv
        GBValori.Text = Title & " " & "Observer"
    End Sub


    ''' <summary>
    ''' Exits while OffBMPCD is Nothing, so a repaint before any result has been drawn paints
    ''' nothing and does not fail. The bitmap is drawn unscaled from the top-left corner.
    ''' </summary>
    Private Sub PBCD_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBCD.Paint
        If OffBMPCD Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPCD, 0, 0)
    End Sub

    ''' <summary>
    ''' Redraws the stored Lab bitmap whenever the box repaints, and draws nothing until that bitmap
    ''' exists.
    ''' </summary>
    Private Sub PBLab_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBLab.Paint
        If OffBMPLab Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPLab, 0, 0)
    End Sub

    ''' <summary>
    ''' Redraws the stored Luv bitmap whenever the box repaints, and draws nothing until that bitmap
    ''' exists.
    ''' </summary>
    Private Sub PBLuv_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBLuv.Paint
        If OffBMPLuv Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPLuv, 0, 0)
    End Sub


    ''' <summary>
    ''' Repaints the last stored bar bitmap unscaled, and draws nothing while that field is still
    ''' Nothing.
    ''' </summary>
    Private Sub PBBARY_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarY.Paint
        If OffBMPBarY Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarY, 0, 0)
    End Sub

    ''' <summary>
    ''' Repaints the last stored bar bitmap unscaled, and draws nothing while that field is still
    ''' Nothing.
    ''' </summary>
    Private Sub PBBARLst_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarLst.Paint
        If OffBMPBarLst Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarLst, 0, 0)
    End Sub

    ''' <summary>
    ''' Repaints the last stored bar bitmap unscaled, and draws nothing while that field is still
    ''' Nothing.
    ''' </summary>
    Private Sub PBBARD_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarD.Paint
        If OffBMPBarD Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarD, 0, 0)
    End Sub

    ''' <summary>
    ''' Repaints the last stored bar bitmap unscaled, and draws nothing while that field is still
    ''' Nothing.
    ''' </summary>
    Private Sub PBBARV_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarV.Paint
        If OffBMPBarV Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarV, 0, 0)
    End Sub
    ''' <summary>
    ''' Restores the OSA bar that WriteOSA painted through CreateGraphics, which would otherwise be
    ''' lost on the next repaint.
    ''' </summary>
    Private Sub PBBARLOSA_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarLOSA.Paint
        If OffBMPBarLOSA Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarLOSA, 0, 0)
    End Sub

    ''' <summary>
    ''' Restores the cyan bar drawn by WriteCMY after the box is invalidated.
    ''' </summary>
    Private Sub PBBarCyan_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarCyan.Paint
        If OffBMPBarCyan Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarCyan, 0, 0)

    End Sub

    ''' <summary>
    ''' Restores the magenta bar drawn by WriteCMY after the box is invalidated.
    ''' </summary>
    Private Sub PBBarMagenta_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarMagenta.Paint
        If OffBMPBarMagenta Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarMagenta, 0, 0)
    End Sub

    ''' <summary>
    ''' Restores the yellow bar drawn by WriteCMY after the box is invalidated.
    ''' </summary>
    Private Sub PBBarYellow_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarYellow.Paint
        If OffBMPBarYellow Is Nothing Then Exit Sub
        'Display the offscreen bitmap
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPBarYellow, 0, 0)
    End Sub

    ''' <summary>
    ''' Passes the same bitmap that PBCD_Paint displays to SaveImage, so the saved image matches
    ''' what is on screen.
    ''' </summary>
    Private Sub ButtonSaveCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCD.Click
        Call SaveImage(OffBMPCD)
    End Sub

    ''' <summary>
    ''' Saves the bitmap that PBLab_Paint displays.
    ''' </summary>
    Private Sub ButtonSaveLAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveLAB.Click
        Call SaveImage(OffBMPLab)
    End Sub

    ''' <summary>
    ''' Saves the bitmap that PBLuv_Paint displays.
    ''' </summary>
    Private Sub ButtonSaveLUV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveLUV.Click
        Call SaveImage(OffBMPLuv)

    End Sub



End Class
