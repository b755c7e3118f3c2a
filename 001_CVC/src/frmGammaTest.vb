''' <summary>
''' Shows a gamma test chart with ten picture-box patches each for red, green, blue and white, and
''' lets one scrollbar move all four gammas together. The caller fills gammat and gaint before the
''' form loads. Load sets the scrollbar and the per-channel offsets from them, collects the patches
''' into myPics, hooks their Paint events and calls colora. Scrolling rewrites gammat from the
''' offsets and recolours, so the adjusted gammas stay in gammat.
''' </summary>
Public Class frmGammaTest
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Blocks of ten: 0-9 red, 10-19 green, 20-29 blue, 30-39 white. colora and Patch_Paint depend
    ''' on this order, and gammat and gaint use the same channel order.
    ''' </summary>
    Friend myPics(39) As PictureBox
    Friend gammat(3) As Single
    Friend gaint(3) As Single
    Friend offsett(3) As Single
    ''' <summary>
    ''' Each channel's gamma times 100 minus the scrollbar's starting value, so one scroll position
    ''' gives four gammas that keep their differences.
    ''' </summary>
    Friend deltat(3) As Single
    Dim Even As Boolean
    Dim VR As Integer

    Private Sub frmGammaTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler ButtonOK.Click, AddressOf frmClose
        Dim H As Integer = PBRosso1.Height
        Even = True
        VR = Monitor.f.CurrentSettings.VerticalRefresh
        ' The bar starts at the smallest gamma times 100, and its range extends 300 (a gamma of
        ' 3.00) above that.
        ScrollBarGamma.Value = gammat(0) * 100
        If gammat(1) < ScrollBarGamma.Value / 100 Then ScrollBarGamma.Value = gammat(1) * 100
        If gammat(2) < ScrollBarGamma.Value / 100 Then ScrollBarGamma.Value = gammat(2) * 100
        If gammat(3) < ScrollBarGamma.Value / 100 Then ScrollBarGamma.Value = gammat(3) * 100
        ScrollBarGamma.Maximum = ScrollBarGamma.Value + 300
        ' With gammas 2.2, 2.0, 2.4 and 2.1, the bar starts at 200 and deltat becomes 20, 0, 40,
        ' 10.
        deltat(0) = gammat(0) * 100 - ScrollBarGamma.Value
        deltat(1) = gammat(1) * 100 - ScrollBarGamma.Value
        deltat(2) = gammat(2) * 100 - ScrollBarGamma.Value
        deltat(3) = gammat(3) * 100 - ScrollBarGamma.Value

        LabelGammaRosso.Text = gammat(0).ToString("#0.00")
        LabelGammaVerde.Text = gammat(1).ToString("#0.00")
        LabelGammaBlu.Text = gammat(2).ToString("#0.00")
        LabelGammaBianco.Text = gammat(3).ToString("#0.00")
        LabelGainRosso.Text = gaint(0).ToString("#0.000")
        LabelGainVerde.Text = gaint(1).ToString("#0.000")
        LabelGainBlu.Text = gaint(2).ToString("#0.000")
        LabelGainBianco.Text = gaint(3).ToString("#0.000")
        myPics(0) = PBRosso1
        myPics(1) = PBRosso2
        myPics(2) = PBRosso3
        myPics(3) = PBRosso4
        myPics(4) = PBRosso5
        myPics(5) = PBRosso6
        myPics(6) = PBRosso7
        myPics(7) = PBRosso8
        myPics(8) = PBRosso9
        myPics(9) = PBRosso10
        myPics(10) = PBVerde1
        myPics(11) = PBVerde2
        myPics(12) = PBVerde3
        myPics(13) = PBVerde4
        myPics(14) = PBVerde5
        myPics(15) = PBVerde6
        myPics(16) = PBVerde7
        myPics(17) = PBVerde8
        myPics(18) = PBVerde9
        myPics(19) = PBVerde10
        myPics(20) = PBBlu1
        myPics(21) = PBBlu2
        myPics(22) = PBBlu3
        myPics(23) = PBBlu4
        myPics(24) = PBBlu5
        myPics(25) = PBBlu6
        myPics(26) = PBBlu7
        myPics(27) = PBBlu8
        myPics(28) = PBBlu9
        myPics(29) = PBBlu10
        myPics(30) = PBBianco1
        myPics(31) = PBBianco2
        myPics(32) = PBBianco3
        myPics(33) = PBBianco4
        myPics(34) = PBBianco5
        myPics(35) = PBBianco6
        myPics(36) = PBBianco7
        myPics(37) = PBBianco8
        myPics(38) = PBBianco9
        myPics(39) = PBBianco10
        ' A Paint on any patch runs Patch_Paint, which redraws every even patch, not only the
        ' sender.
        For I As Integer = 0 To 39
            AddHandler myPics(I).Paint, AddressOf Patch_Paint
        Next
        colora()
    End Sub

    Private Sub Patch_Paint(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Draws through CreateGraphics on the even patches only, so the black GammaLines pattern
        ' lies over the BackColor set by colora while the odd patches stay solid.
        For I As Integer = 0 To 39 Step 2
            Using tela As New Bitmap(myPics(I).Width, myPics(I).Height)
                Using grafica As Bitmap = BMPGraphics.GammaLines(tela, Color.Black, Even)
                    Using gr As Graphics = myPics(I).CreateGraphics()
                        gr.DrawImage(grafica, 0, 0)
                    End Using
                End Using
            End Using
        Next
    End Sub

    Private Sub colora()
        Dim ris As Single
        For I As Integer = 1 To 5
            ' The level 1/2^(I-1) is 1, 0.5, 0.25, 0.125 or 0.0625 on the even patches. It is
            ' raised to 1/gamma, and its distance below 1 is then divided by gain. With gain 1 and
            ' gamma 2.2, I = 2 gives 0.5^(1/2.2) ≈ 0.73, about 186 of 255.
            ris = 1 + 1 / gaint(0) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(0)) - 1)
            ' Color.FromArgb throws if ris * 255 falls outside 0 to 255, so gain and gamma must
            ' keep every level in that range.
            myPics((I - 1) * 2).BackColor = Color.FromArgb(ris * 255, 0, 0)
        Next
        ' Odd patch 2j+1 gets half the level of even patch 2j. For example, I = 2 puts 0.5 on
        ' patch 1, next to level 1 on patch 0.
        For I As Integer = 2 To 6
            ris = 1 + 1 / gaint(0) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(0)) - 1)
            myPics(I * 2 - 3).BackColor = Color.FromArgb(ris * 255, 0, 0)
        Next
        For I As Integer = 1 To 5
            ris = 1 + 1 / gaint(1) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(1)) - 1)
            myPics(10 + (I - 1) * 2).BackColor = Color.FromArgb(0, ris * 255, 0)
        Next
        For I As Integer = 2 To 6
            ris = 1 + 1 / gaint(1) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(1)) - 1)
            myPics(10 + I * 2 - 3).BackColor = Color.FromArgb(0, ris * 255, 0)
        Next
        For I As Integer = 1 To 5
            ris = 1 + 1 / gaint(2) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(2)) - 1)
            myPics(20 + (I - 1) * 2).BackColor = Color.FromArgb(0, 0, ris * 255)
        Next
        For I As Integer = 2 To 6
            ris = 1 + 1 / gaint(2) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(2)) - 1)
            myPics(20 + I * 2 - 3).BackColor = Color.FromArgb(0, 0, ris * 255)
        Next
        For I As Integer = 1 To 5
            ris = 1 + 1 / gaint(3) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(3)) - 1)
            ' White uses the same value for all three components.
            myPics(30 + (I - 1) * 2).BackColor = Color.FromArgb(ris * 255, ris * 255, ris * 255)
        Next
        For I As Integer = 2 To 6
            ris = 1 + 1 / gaint(3) * ((1 / 2 ^ (I - 1)) ^ (1 / gammat(3)) - 1)
            myPics(30 + I * 2 - 3).BackColor = Color.FromArgb(ris * 255, ris * 255, ris * 255)
        Next
    End Sub

    Private Sub ScrollBarGamma_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGamma.Scroll

        For I As Integer = 0 To 3
            ' Continuing the example, moving the bar to 250 gives gammas of 2.7, 2.5, 2.9 and 2.6.
            gammat(I) = (e.NewValue + deltat(I)) / 100
        Next
        LabelGammaRosso.Text = gammat(0).ToString("#0.00")
        LabelGammaVerde.Text = gammat(1).ToString("#0.00")
        LabelGammaBlu.Text = gammat(2).ToString("#0.00")
        LabelGammaBianco.Text = gammat(3).ToString("#0.00")
        colora()
    End Sub

End Class
