Imports CVC.Monitor
Imports CVC.ColorSpace

Public Class frmRGBSynthesis
    Dim coloreC As Color
    Dim GammaR As Double
    Dim GammaG As Double
    Dim GammaB As Double
    Dim rp As Single
    Dim gp As Single
    Dim bp As Single

    Private Sub frmRGBSynthesis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        AdjustForm(Me)
        Me.ShowIcon = False
        GammaR = f.Gamma.GammaR
        GammaG = f.Gamma.GammaG
        GammaB = f.Gamma.GammaB
        ' Starts the gamma bar at 2.2 before the first ChangeGamma runs.
        SBGamma.Value = 22
        Call Colora()
        ' ChangeGamma must follow Colora: it reads rp, gp and bp, and its colour replaces
        ' Colora's.
        Call ChangeGamma()
    End Sub

    Private Sub SBc_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBcB.Scroll, SBcG.Scroll, SBcR.Scroll
        Call Colora()
        Call ChangeGamma()
    End Sub

    Private Sub Colora()
        lblRC.Text = SBcR.Value
        lblGC.Text = SBcG.Value
        lblBC.Text = SBcB.Value
        rp = SBcR.Value / 255
        gp = SBcG.Value / 255
        bp = SBcB.Value / 255
        ' Normalising to 0..1 first keeps 0 and 255 fixed; 128 with gamma 2.2 gives about 186.
        rp = 255 * rp ^ (1 / GammaR)
        gp = 255 * gp ^ (1 / GammaG)
        bp = 255 * bp ^ (1 / GammaB)
        ' The Single channels are implicitly rounded to Integer here.
        coloreC = Color.FromArgb(rp, gp, bp)
        PBColor.BackColor = coloreC
    End Sub


    Private Sub SBGamma_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBGamma.Scroll
        ' Reuses rp, gp and bp from the last Colora instead of re-reading the channel bars.
        Call ChangeGamma()
    End Sub

    Private Sub ChangeGamma()
        ' The scroll bar spans 5 to 50, so gamma runs from 0.5 to 5.0.
        Dim newGamma As Single = SBGamma.Value / 10
        lblGamma.Text = newGamma
        ' The same gamma is applied to all three channels.
        Dim rgbGammaChanged As struct_RGB = ChangeRGBGamma(rp, gp, bp, newGamma, newGamma, newGamma)
        coloreC = Color.FromArgb(rgbGammaChanged.R, rgbGammaChanged.G, rgbGammaChanged.B)
        PBColor.BackColor = coloreC
    End Sub

End Class
