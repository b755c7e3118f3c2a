' Shows how an illuminant and one of five reflectance patches combine into CIE XYZ values,
' chromaticity, a screen colour and L, M, S cone responses. At load, every spectral table is
' filled with 61 samples from 400 to 700 nm in 5 nm steps (index k is 395 + 5k nm, and index 0 is
' unused). The two combo boxes set the shared state, Sorg and FSorg for the illuminant and NPatch
' for the patch, and then call VisualizzazioneTotale. That routine draws each curve into an
' off-screen bitmap kept in a field and computes the patch colour; the Paint handlers later redraw
' those stored bitmaps. INIZIO holds back all drawing until Load has finished.
Imports System.Math
Imports CVC.CMFCC
Imports CVC.ColorSpace

Public Class frmTristimulusConeActivation
   ''' <summary>
   ''' Number of spectral samples that each plotting loop walks. It has to match the 61 entries the
   ''' tables fill, because the arrays are declared (61), which gives indices 0 to 61 with 0 left
   ''' empty.
   ''' </summary>
   Private NDIV As Integer = 61
   ''' <summary>
   ''' Colour-matching functions filled by PrendiCMF, one value per 5 nm sample.
   ''' </summary>
   Private Xcmf(61), Ycmf(61), Zcmf(61) As Single
   ''' <summary>
   ''' Illuminant spectra filled by PrendiInfoIlluminanti. Sorg refers to whichever array is
   ''' selected, and FSorg is the vertical scale that the cone-activation plots use for that
   ''' illuminant.
   ''' </summary>
   Private sA(61), sC(61), sD75(61), sF2(61), sF7(61) As Single
   Private sF11(61), sG1(61), sG2(61), sG3(61), sG6(61) As Single
   Private sG7(61), Sorg(61), FSorg As Single
   ''' <summary>
   ''' Peak of the current Sorg, found again on each illuminant redraw. The curve is scaled so that
   ''' this peak reaches the top of its box.
   ''' </summary>
   Private MaxIll As Single
   ''' <summary>
   ''' RFL is indexed (patch 1..5, sample 1..61) and holds reflectance in percent. Ylum, x and y
   ''' hold one luminance and chromaticity triple per patch, indexed like the RFL rows.
   ''' </summary>
   Private RFL(5, 61), x(5), y(5), Ylum(5) As Single
   ''' <summary>
   ''' Row of RFL being shown (1..5), set to the list position plus one.
   ''' </summary>
   Private NPatch As Integer
   ''' <summary>
   ''' wl holds each sample's wavelength in nm. Lcmf, Mcmf and Scmf are the cone sensitivities
   ''' filled by PrendiLMS and used both for plotting and for the activation sums.
   ''' </summary>
   Private wl(61), Lcmf(61), Mcmf(61), Scmf(61) As Single
   ''' <summary>
   ''' Peaks of the L, M and S columns, filled in by PrendiLMS.
   ''' </summary>
   Private Amax, Bmax, Cmax As Single
   ''' <summary>
   ''' Result of the last patch computation, written by CalcolaColorePatch.
   ''' </summary>
   Private XYZCol As CVC.ColorSpace.struct_XYZ
   Private xyYv As CVC.ColorSpace.struct_xyY
   ''' <summary>
   ''' Pen colours for the spectral plots, taken from the chromaticity-diagram data. Each plot reads
   ''' indices 40, 45, ..., 340, so the array must hold at least 341 entries.
   ''' </summary>
   Private ColorePunti() As Color
   Private Const WidthPenna As Integer = 1
   ''' <summary>
   ''' Only NValI is used here: it holds the illuminant name that the Select Case matches.
   ''' </summary>
   Private OldValR, NValR, OldValI, NValI As String
   ''' <summary>
   ''' Base value for FSorg. It is reset to 400 on every illuminant change before FSorg is derived
   ''' from it.
   ''' </summary>
   Private Passo As Single
   ''' <summary>
   ''' Each bitmap keeps the last drawing of one picture box. It is disposed and replaced on every
   ''' redraw and read back by the matching Paint handler.
   ''' </summary>
   Private OffBMPIll As Bitmap
   Private OffBMPRifl As Bitmap
   Private OffBMPL As Bitmap
   Private OffBMPM As Bitmap
   Private OffBMPS As Bitmap
   Private OffBMPAttL As Bitmap
   Private OffBMPAttM As Bitmap
   Private OffBMPAttS As Bitmap
   Private OffGraph As Graphics
   ''' <summary>
   ''' Stays False until Load has filled the tables and chosen the default illuminant. While it is
   ''' False, VisualizzazioneTotale returns at once, so combo events raised during Load draw
   ''' nothing.
   ''' </summary>
   Private INIZIO As Boolean

   ''' <summary>
   ''' The order matters: all tables must be filled before any combo selection can lead to a
   ''' computation, and INIZIO is set only after the default illuminant is in place.
   ''' </summary>
   Private Sub frmTristimulusConeActivation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

      CVC.Monitor.AdjustForm(Me)
      Me.ShowIcon = False
      ' The palette comes from the "CIE '31" diagram data in the shared library. It is read only
      ' through Colorcc.
      Dim ChromaBase As CVC.CMFCC.struct_ChromaticityDiagram = CVC.CMFCC.ChromaticityDiagram("CIE '31")
      ColorePunti = ChromaBase.Colorcc
      PrendiCMF()
      PrendiLMS()
      PrendiInfoCampioniMunsell()
      PrendiInfoIlluminanti()
      ' Selecting this entry can raise the illuminant handler. Because INIZIO is still False, that
      ' only sets Sorg and FSorg and draws nothing; the next lines then set D75 explicitly.
      cmbIlluminant.SelectedItem = cmbIlluminant.Items(2)
      ' FSorg = (400 / 2) / 100 = 2, the same scale the D75 case uses in the illuminant handler.
      Passo = 400
      ' Array assignment copies the reference, so Sorg is the sD75 array itself. No code here
      ' writes through Sorg.
      Sorg = sD75
      FSorg = (Passo / 2) / 100
      ' Setting INIZIO before choosing the patch lets that selection fire the handler, which sets
      ' NPatch to 1 and performs the first full draw.
      INIZIO = True
      ComboBoxRiflessione.SelectedItem = ComboBoxRiflessione.Items(0)
   End Sub

#Region "Calcola cmf e cono-fundamentals"
   ''' <summary>
   ''' Fills the X, Y and Z colour-matching functions of the 1931 CIE observer. Index 1 is 400 nm
   ''' and index 61 is 700 nm.
   ''' </summary>
   Private Sub PrendiCMF()

      Xcmf(1) = 0.01431F : Ycmf(1) = 0.000396F : Zcmf(1) = 0.06785001F
      Xcmf(2) = 0.02319F : Ycmf(2) = 0.00064F : Zcmf(2) = 0.1102F
      Xcmf(3) = 0.04351F : Ycmf(3) = 0.00121F : Zcmf(3) = 0.2074F
      Xcmf(4) = 0.07763F : Ycmf(4) = 0.00218F : Zcmf(4) = 0.3713F
      Xcmf(5) = 0.13438F : Ycmf(5) = 0.004F : Zcmf(5) = 0.6456F
      Xcmf(6) = 0.21477F : Ycmf(6) = 0.0073F : Zcmf(6) = 1.03905F
      Xcmf(7) = 0.2839F : Ycmf(7) = 0.0116F : Zcmf(7) = 1.3856F
      Xcmf(8) = 0.3285F : Ycmf(8) = 0.01684F : Zcmf(8) = 1.62296F
      Xcmf(9) = 0.34828F : Ycmf(9) = 0.023F : Zcmf(9) = 1.74706F
      Xcmf(10) = 0.34806F : Ycmf(10) = 0.0298F : Zcmf(10) = 1.7826F
      Xcmf(11) = 0.3362F : Ycmf(11) = 0.038F : Zcmf(11) = 1.77211F
      Xcmf(12) = 0.3187F : Ycmf(12) = 0.048F : Zcmf(12) = 1.7441F
      Xcmf(13) = 0.2908F : Ycmf(13) = 0.06F : Zcmf(13) = 1.6692F
      Xcmf(14) = 0.2511F : Ycmf(14) = 0.0739F : Zcmf(14) = 1.5281F
      Xcmf(15) = 0.19536F : Ycmf(15) = 0.09098F : Zcmf(15) = 1.28764F
      Xcmf(16) = 0.1421F : Ycmf(16) = 0.1126F : Zcmf(16) = 1.0419F
      Xcmf(17) = 0.09564F : Ycmf(17) = 0.13902F : Zcmf(17) = 0.8129501F
      Xcmf(18) = 0.05795001F : Ycmf(18) = 0.1693F : Zcmf(18) = 0.6162F
      Xcmf(19) = 0.03201F : Ycmf(19) = 0.20802F : Zcmf(19) = 0.46518F
      Xcmf(20) = 0.0147F : Ycmf(20) = 0.2586F : Zcmf(20) = 0.3533F
      Xcmf(21) = 0.0049F : Ycmf(21) = 0.323F : Zcmf(21) = 0.272F
      Xcmf(22) = 0.0024F : Ycmf(22) = 0.4073F : Zcmf(22) = 0.2123F
      Xcmf(23) = 0.0093F : Ycmf(23) = 0.503F : Zcmf(23) = 0.1582F
      Xcmf(24) = 0.0291F : Ycmf(24) = 0.6082F : Zcmf(24) = 0.1117F
      Xcmf(25) = 0.06327F : Ycmf(25) = 0.71F : Zcmf(25) = 0.07824999F
      Xcmf(26) = 0.1096F : Ycmf(26) = 0.7932F : Zcmf(26) = 0.05725001F
      Xcmf(27) = 0.1655F : Ycmf(27) = 0.862F : Zcmf(27) = 0.04216F
      Xcmf(28) = 0.2257499F : Ycmf(28) = 0.9148501F : Zcmf(28) = 0.02984F
      Xcmf(29) = 0.2904F : Ycmf(29) = 0.954F : Zcmf(29) = 0.0203F
      Xcmf(30) = 0.3597F : Ycmf(30) = 0.9803F : Zcmf(30) = 0.0134F
      Xcmf(31) = 0.4334499F : Ycmf(31) = 0.9949501F : Zcmf(31) = 0.008749999F
      ' Index 32 is 555 nm, where Y reaches its peak of 1.0. Z falls to zero from index 51 (650
      ' nm) onwards.
      Xcmf(32) = 0.5120501F : Ycmf(32) = 1.0F : Zcmf(32) = 0.005749999F
      Xcmf(33) = 0.5945F : Ycmf(33) = 0.995F : Zcmf(33) = 0.0039F
      Xcmf(34) = 0.6784F : Ycmf(34) = 0.9786F : Zcmf(34) = 0.002749999F
      Xcmf(35) = 0.7621F : Ycmf(35) = 0.952F : Zcmf(35) = 0.0021F
      Xcmf(36) = 0.8425F : Ycmf(36) = 0.9154F : Zcmf(36) = 0.0018F
      Xcmf(37) = 0.9163F : Ycmf(37) = 0.87F : Zcmf(37) = 0.001650001F
      Xcmf(38) = 0.9786F : Ycmf(38) = 0.8163F : Zcmf(38) = 0.0014F
      Xcmf(39) = 1.0263F : Ycmf(39) = 0.757F : Zcmf(39) = 0.0011F
      Xcmf(40) = 1.0567F : Ycmf(40) = 0.6949F : Zcmf(40) = 0.001F
      Xcmf(41) = 1.0622F : Ycmf(41) = 0.631F : Zcmf(41) = 0.0008F
      Xcmf(42) = 1.0456F : Ycmf(42) = 0.5668F : Zcmf(42) = 0.0006F
      Xcmf(43) = 1.0026F : Ycmf(43) = 0.503F : Zcmf(43) = 0.00034F
      Xcmf(44) = 0.9384F : Ycmf(44) = 0.4412F : Zcmf(44) = 0.00024F
      Xcmf(45) = 0.8544499F : Ycmf(45) = 0.381F : Zcmf(45) = 0.00019F
      Xcmf(46) = 0.7514F : Ycmf(46) = 0.321F : Zcmf(46) = 0.0001F
      Xcmf(47) = 0.6424F : Ycmf(47) = 0.265F : Zcmf(47) = 4.999999E-05F
      Xcmf(48) = 0.5419F : Ycmf(48) = 0.217F : Zcmf(48) = 0.00003F
      Xcmf(49) = 0.4479F : Ycmf(49) = 0.175F : Zcmf(49) = 0.00002F
      Xcmf(50) = 0.3608F : Ycmf(50) = 0.1382F : Zcmf(50) = 0.00001F
      Xcmf(51) = 0.2835F : Ycmf(51) = 0.107F : Zcmf(51) = 0F
      Xcmf(52) = 0.2187F : Ycmf(52) = 0.0816F : Zcmf(52) = 0F
      Xcmf(53) = 0.1649F : Ycmf(53) = 0.061F : Zcmf(53) = 0F
      Xcmf(54) = 0.1212F : Ycmf(54) = 0.04458F : Zcmf(54) = 0F
      Xcmf(55) = 0.0874F : Ycmf(55) = 0.032F : Zcmf(55) = 0F
      Xcmf(56) = 0.0636F : Ycmf(56) = 0.0232F : Zcmf(56) = 0F
      Xcmf(57) = 0.04677F : Ycmf(57) = 0.017F : Zcmf(57) = 0F
      Xcmf(58) = 0.0329F : Ycmf(58) = 0.01192F : Zcmf(58) = 0F
      Xcmf(59) = 0.0227F : Ycmf(59) = 0.00821F : Zcmf(59) = 0F
      Xcmf(60) = 0.01584F : Ycmf(60) = 0.005723F : Zcmf(60) = 0F
      Xcmf(61) = 0.01135916F : Ycmf(61) = 0.004102F : Zcmf(61) = 0F

   End Sub

   ''' <summary>
   ''' Fills the wavelength axis and the L, M, S cone sensitivities on the same 61-sample grid as
   ''' the colour-matching functions. The S column matches Zcmf almost exactly over the whole range.
   ''' </summary>
   Private Sub PrendiLMS()
      ' Each row also stores its wavelength: wl(k) = 395 + 5k, so row 1 is 400 nm.
      wl(1) = 400.0 : Lcmf(1) = 0.0003960059 : Mcmf(1) = 0.0003959603 : Scmf(1) = 0.06785003
      wl(2) = 405.0 : Lcmf(2) = 0.0006365558 : Mcmf(2) = 0.0006628036 : Scmf(2) = 0.1102
      wl(3) = 410.0 : Lcmf(3) = 0.001193815 : Mcmf(3) = 0.001317163 : Scmf(3) = 0.2074001
      wl(4) = 415.0 : Lcmf(4) = 0.002131772 : Mcmf(4) = 0.002499316 : Scmf(4) = 0.3713001
      wl(5) = 420.0 : Lcmf(5) = 0.00386256 : Mcmf(5) = 0.004909987 : Scmf(5) = 0.6456002
      wl(6) = 425.0 : Lcmf(6) = 0.006925584 : Mcmf(6) = 0.00977901 : Scmf(6) = 1.03905
      wl(7) = 430.0 : Lcmf(7) = 0.01082213 : Mcmf(7) = 0.01675025 : Scmf(7) = 1.3856
      wl(8) = 435.0 : Lcmf(8) = 0.01546607 : Mcmf(8) = 0.02593681 : Scmf(8) = 1.62296
      wl(9) = 440.0 : Lcmf(9) = 0.02087694 : Mcmf(9) = 0.03705677 : Scmf(9) = 1.74706
      wl(10) = 445.0 : Lcmf(10) = 0.02677107 : Mcmf(10) = 0.04985457 : Scmf(10) = 1.782601
      wl(11) = 450.0 : Lcmf(11) = 0.03383737 : Mcmf(11) = 0.0655608 : Scmf(11) = 1.77211
      wl(12) = 455.0 : Lcmf(12) = 0.04246197 : Mcmf(12) = 0.08466734 : Scmf(12) = 1.7441
      wl(13) = 460.0 : Lcmf(13) = 0.05292459 : Mcmf(13) = 0.1068464 : Scmf(13) = 1.6692
      wl(14) = 465.0 : Lcmf(14) = 0.0653115 : Mcmf(14) = 0.1307646 : Scmf(14) = 1.5281
      wl(15) = 470.0 : Lcmf(15) = 0.08101351 : Mcmf(15) = 0.1569682 : Scmf(15) = 1.28764
      wl(16) = 475.0 : Lcmf(16) = 0.1012531 : Mcmf(16) = 0.1877278 : Scmf(16) = 1.0419

      wl(17) = 480.0 : Lcmf(17) = 0.1262596 : Mcmf(17) = 0.2235066 : Scmf(17) = 0.8129503
      wl(18) = 485.0 : Lcmf(18) = 0.1550606 : Mcmf(18) = 0.2635789 : Scmf(18) = 0.6162001
      wl(19) = 490.0 : Lcmf(19) = 0.1919951 : Mcmf(19) = 0.3141209 : Scmf(19) = 0.4651801
      wl(20) = 495.0 : Lcmf(20) = 0.2401699 : Mcmf(20) = 0.3806256 : Scmf(20) = 0.3533001
      wl(21) = 500.0 : Lcmf(21) = 0.3014815 : Mcmf(21) = 0.4654746 : Scmf(21) = 0.272
      wl(22) = 505.0 : Lcmf(22) = 0.3817869 : Mcmf(22) = 0.5762224 : Scmf(22) = 0.2123
      wl(23) = 510.0 : Lcmf(23) = 0.4734361 : Mcmf(23) = 0.6987425 : Scmf(23) = 0.1581999
      wl(24) = 515.0 : Lcmf(24) = 0.5748507 : Mcmf(24) = 0.8290061 : Scmf(24) = 0.1116999
      wl(25) = 520.0 : Lcmf(25) = 0.673871 : Mcmf(25) = 0.9492102 : Scmf(25) = 0.07824987
      wl(26) = 525.0 : Lcmf(26) = 0.7559953 : Mcmf(26) = 1.039533 : Scmf(26) = 0.05724987
      wl(27) = 530.0 : Lcmf(27) = 0.8251033 : Mcmf(27) = 1.106293 : Scmf(27) = 0.04215985
      wl(28) = 535.0 : Lcmf(28) = 0.8794116 : Mcmf(28) = 1.149488 : Scmf(28) = 0.02983983
      wl(29) = 540.0 : Lcmf(29) = 0.9210482 : Mcmf(29) = 1.172174 : Scmf(29) = 0.02029983
      wl(30) = 545.0 : Lcmf(30) = 0.9508356 : Mcmf(30) = 1.175384 : Scmf(30) = 0.01339982
      wl(31) = 550.0 : Lcmf(31) = 0.9698989 : Mcmf(31) = 1.160814 : Scmf(31) = 0.008749817
      wl(32) = 555.0 : Lcmf(32) = 0.9802105 : Mcmf(32) = 1.131025 : Scmf(32) = 0.005749817
      wl(33) = 560.0 : Lcmf(33) = 0.9812832 : Mcmf(33) = 1.085819 : Scmf(33) = 0.003899821
      wl(34) = 565.0 : Lcmf(34) = 0.9716802 : Mcmf(34) = 1.024416 : Scmf(34) = 0.002749825
      wl(35) = 570.0 : Lcmf(35) = 0.9524224 : Mcmf(35) = 0.9492029 : Scmf(35) = 0.002099833
      wl(36) = 575.0 : Lcmf(36) = 0.9234839 : Mcmf(36) = 0.8618756 : Scmf(36) = 0.001799843
      wl(37) = 580.0 : Lcmf(37) = 0.8857703 : Mcmf(37) = 0.7655843 : Scmf(37) = 0.001649855
      wl(38) = 585.0 : Lcmf(38) = 0.8394143 : Mcmf(38) = 0.6632588 : Scmf(38) = 0.001399866
      wl(39) = 590.0 : Lcmf(39) = 0.7867488 : Mcmf(39) = 0.5600326 : Scmf(39) = 0.001099879
      wl(40) = 595.0 : Lcmf(40) = 0.7302254 : Mcmf(40) = 0.4610094 : Scmf(40) = 0.0009998918
      wl(41) = 600.0 : Lcmf(41) = 0.6702614 : Mcmf(41) = 0.371049 : Scmf(41) = 0.0007999044
      wl(42) = 605.0 : Lcmf(42) = 0.6084679 : Mcmf(42) = 0.2909152 : Scmf(42) = 0.0005999166
      wl(43) = 610.0 : Lcmf(43) = 0.5452062 : Mcmf(43) = 0.2235516 : Scmf(43) = 0.0003399279
      wl(44) = 615.0 : Lcmf(44) = 0.4823479 : Mcmf(44) = 0.1687585 : Scmf(44) = 0.0002399383
      wl(45) = 620.0 : Lcmf(45) = 0.4196183 : Mcmf(45) = 0.1253071 : Scmf(45) = 0.0001899479
      wl(46) = 625.0 : Lcmf(46) = 0.355742 : Mcmf(46) = 0.09097254 : Scmf(46) = 0.00009995695
      wl(47) = 630.0 : Lcmf(47) = 0.2952266 : Mcmf(47) = 0.06486859 : Scmf(47) = 0.00004996503
      wl(48) = 635.0 : Lcmf(48) = 0.2428613 : Mcmf(48) = 0.04577161 : Scmf(48) = 0.0000299718
      wl(49) = 640.0 : Lcmf(49) = 0.1966174 : Mcmf(49) = 0.03187065 : Scmf(49) = 0.00001997755
      wl(50) = 645.0 : Lcmf(50) = 0.1557675 : Mcmf(50) = 0.02188539 : Scmf(50) = 0.000009982457
      ' From 650 nm onward the S values are tiny negatives of order 1e-8. In the sums and plots
      ' they count as zero.
      wl(51) = 650.0 : Lcmf(51) = 0.1208922 : Mcmf(51) = 0.01501958 : Scmf(51) = -0.00000001347327
      wl(52) = 655.0 : Lcmf(52) = 0.09236918 : Mcmf(52) = 0.01029702 : Scmf(52) = -0.00000001020798
      wl(53) = 660.0 : Lcmf(53) = 0.0691492 : Mcmf(53) = 0.007043919 : Scmf(53) = -0.000000007593146
      wl(54) = 665.0 : Lcmf(54) = 0.05058372 : Mcmf(54) = 0.004829223 : Scmf(54) = -0.000000005530784
      wl(55) = 670.0 : Lcmf(55) = 0.03633761 : Mcmf(55) = 0.003280563 : Scmf(55) = -0.000000003959298
      wl(56) = 675.0 : Lcmf(56) = 0.02636121 : Mcmf(56) = 0.002269549 : Scmf(56) = -0.000000002864192
      wl(57) = 680.0 : Lcmf(57) = 0.01932806 : Mcmf(57) = 0.001585886 : Scmf(57) = -0.000000002094297
      wl(58) = 685.0 : Lcmf(58) = 0.01355979 : Mcmf(58) = 0.001062895 : Scmf(58) = -0.000000001465631
      wl(59) = 690.0 : Lcmf(59) = 0.009342209 : Mcmf(59) = 0.0007136188 : Scmf(59) = -0.000000001008398
      wl(60) = 695.0 : Lcmf(60) = 0.006513381 : Mcmf(60) = 0.0004898706 : Scmf(60) = -0.0000000007024921
      wl(61) = 700.0 : Lcmf(61) = 0.004668912 : Mcmf(61) = 0.0003484639 : Scmf(61) = -0.0000000005033625
      ' Peaks taken from the columns above: L is 0.9812832 at index 33 (560 nm), M is 1.175384 at
      ' index 30 (545 nm) and S is 1.782601 at index 10 (445 nm). All three stay below 2, the
      ' full-height value of the sensitivity plots.
      Amax = 0.9812832 : Bmax = 1.175384 : Cmax = 1.782601

   End Sub

    ''' <summary>
    ''' Fills the eleven illuminant spectra on the 5 nm grid. sA, sD75 and sG2 equal 100 at index 33
    ''' (560 nm), and sG3, sG6 and sG7 equal 100 at index 36 (575 nm). The scales differ widely
    ''' between illuminants, which is why the illuminant handler picks a separate FSorg for each
    ''' one.
    ''' </summary>
    Private Sub PrendiInfoIlluminanti()
        'Passo 400-700 nm 

        sA(1) = 14.71 : sC(1) = 63.3 : sD75(1) = 101.93 : sF2(1) = 3.44 : sF7(1) = 6.15 : sF11(1) = 1.29
        ' sG1 is almost zero everywhere except a narrow band around index 39 (590 nm), where it
        ' reaches 1000. That is why its FSorg is the smallest.
        sG1(1) = 0.0 : sG2(1) = 9.22 : sG3(1) = 7.71 : sG6(1) = 108.19 : sG7(1) = 102.81

        sA(2) = 16.15 : sC(2) = 71.81 : sD75(2) = 106.91 : sF2(2) = 15.69 : sF7(2) = 19.37 : sF11(2) = 12.68
        sG1(2) = 0.2 : sG2(2) = 11.37 : sG3(2) = 121.05 : sG6(2) = 123.74 : sG7(2) = 100.4

        sA(3) = 17.68 : sC(3) = 80.6 : sD75(3) = 111.89 : sF2(3) = 3.85 : sF7(3) = 7.37 : sF11(3) = 1.59
        sG1(3) = 0.0 : sG2(3) = 11.84 : sG3(3) = 61.57 : sG6(3) = 125.42 : sG7(3) = 100.84

        sA(4) = 19.29 : sC(4) = 89.53 : sD75(4) = 112.35 : sF2(4) = 3.74 : sF7(4) = 7.05 : sF11(4) = 1.79
        sG1(4) = 0.0 : sG2(4) = 13.33 : sG3(4) = 5.73 : sG6(4) = 123.88 : sG7(4) = 101.45

        sA(5) = 20.99 : sC(5) = 98.1 : sD75(5) = 112.8 : sF2(5) = 4.19 : sF7(5) = 7.71 : sF11(5) = 2.46
        sG1(5) = 0.0 : sG2(5) = 15.39 : sG3(5) = 3.67 : sG6(5) = 125.56 : sG7(5) = 102.57

        sA(6) = 22.79 : sC(6) = 105.8 : sD75(6) = 107.94 : sF2(6) = 4.62 : sF7(6) = 8.41 : sF11(6) = 3.33
        sG1(6) = 0.1 : sG2(6) = 16.95 : sG3(6) = 4.29 : sG6(6) = 116.39 : sG7(6) = 101.94

        sA(7) = 24.67 : sC(7) = 112.4 : sD75(7) = 103.09 : sF2(7) = 5.06 : sF7(7) = 9.15 : sF11(7) = 4.49
        sG1(7) = 0.1 : sG2(7) = 19.3 : sG3(7) = 6.26 : sG6(7) = 89.57 : sG7(7) = 101.29

        sA(8) = 26.64 : sC(8) = 117.75 : sD75(8) = 112.14 : sF2(8) = 34.98 : sF7(8) = 44.14 : sF11(8) = 33.94
        sG1(8) = 0.0 : sG2(8) = 23.7 : sG3(8) = 168.75 : sG6(8) = 122.69 : sG7(8) = 101.54

        sA(9) = 28.7 : sC(9) = 121.5 : sD75(9) = 121.2 : sF2(9) = 11.81 : sF7(9) = 17.52 : sF11(9) = 12.13
        sG1(9) = 0.0 : sG2(9) = 25.45 : sG3(9) = 140.57 : sG6(9) = 120.03 : sG7(9) = 103.74

        sA(10) = 30.85 : sC(10) = 123.45 : sD75(10) = 127.1 : sF2(10) = 6.27 : sF7(10) = 11.35 : sF11(10) = 6.95
        sG1(10) = 0.0 : sG2(10) = 23.26 : sG3(10) = 5.84 : sG6(10) = 71.29 : sG7(10) = 103.67

        sA(11) = 33.09 : sC(11) = 124.0 : sD75(11) = 133.01 : sF2(11) = 6.63 : sF7(11) = 12.0 : sF11(11) = 7.19
        sG1(11) = 0.0 : sG2(11) = 38.22 : sG3(11) = 3.86 : sG6(11) = 65.93 : sG7(11) = 110.3

        sA(12) = 35.41 : sC(12) = 123.6 : sD75(12) = 132.68 : sF2(12) = 6.93 : sF7(12) = 12.58 : sF11(12) = 7.12
        sG1(12) = 0.0 : sG2(12) = 27.95 : sG3(12) = 3.22 : sG6(12) = 73.25 : sG7(12) = 112.78

        sA(13) = 37.81 : sC(13) = 123.1 : sD75(13) = 132.36 : sF2(13) = 7.19 : sF7(13) = 13.08 : sF11(13) = 6.72
        sG1(13) = 0.0 : sG2(13) = 19.25 : sG3(13) = 2.84 : sG6(13) = 80.53 : sG7(13) = 116.52

        sA(14) = 40.3 : sC(14) = 123.3 : sD75(14) = 129.84 : sF2(14) = 7.4 : sF7(14) = 13.45 : sF11(14) = 6.13
        sG1(14) = 0.1 : sG2(14) = 54.71 : sG3(14) = 2.72 : sG6(14) = 72.48 : sG7(14) = 129.56

        sA(15) = 42.87 : sC(15) = 123.8 : sD75(15) = 127.32 : sF2(15) = 7.54 : sF7(15) = 13.71 : sF11(15) = 5.46
        sG1(15) = 0.1 : sG2(15) = 57.56 : sG3(15) = 2.74 : sG6(15) = 66.65 : sG7(15) = 141.07

        sA(16) = 45.52 : sC(16) = 124.09 : sD75(16) = 127.06 : sF2(16) = 7.62 : sF7(16) = 13.88 : sF11(16) = 4.79
        sG1(16) = 0.0 : sG2(16) = 25.63 : sG3(16) = 3.0 : sG6(16) = 67.82 : sG7(16) = 126.45

        sA(17) = 48.24 : sC(17) = 123.9 : sD75(17) = 126.8 : sF2(17) = 7.65 : sF7(17) = 13.95 : sF11(17) = 5.66
        sG1(17) = 0.0 : sG2(17) = 9.94 : sG3(17) = 2.77 : sG6(17) = 66.6 : sG7(17) = 115.94

        sA(18) = 51.04 : sC(18) = 122.92 : sD75(18) = 122.29 : sF2(18) = 7.62 : sF7(18) = 13.93 : sF11(18) = 14.29
        sG1(18) = 0.1 : sG2(18) = 7.81 : sG3(18) = 3.1 : sG6(18) = 59.4 : sG7(18) = 118.42

        sA(19) = 53.91 : sC(19) = 120.7 : sD75(19) = 117.78 : sF2(19) = 7.62 : sF7(19) = 13.82 : sF11(19) = 14.96
        sG1(19) = 0.0 : sG2(19) = 12.68 : sG3(19) = 5.24 : sG6(19) = 60.43 : sG7(19) = 111.75

        sA(20) = 56.85 : sC(20) = 116.9 : sD75(20) = 117.19 : sF2(20) = 7.45 : sF7(20) = 13.64 : sF11(20) = 8.97
        sG1(20) = 0.3 : sG2(20) = 73.42 : sG3(20) = 6.11 : sG6(20) = 62.92 : sG7(20) = 113.67

        sA(21) = 59.86 : sC(21) = 112.1 : sD75(21) = 116.59 : sF2(21) = 7.28 : sF7(21) = 13.43 : sF11(21) = 4.72
        sG1(21) = 0.7 : sG2(21) = 150.21 : sG3(21) = 2.88 : sG6(21) = 64.03 : sG7(21) = 105.17

        sA(22) = 62.93 : sC(22) = 106.98 : sD75(22) = 115.15 : sF2(22) = 7.15 : sF7(22) = 13.25 : sF11(22) = 2.33
        sG1(22) = 0.0 : sG2(22) = 22.1 : sG3(22) = 2.58 : sG6(22) = 68.89 : sG7(22) = 103.88

        sA(23) = 66.06 : sC(23) = 102.3 : sD75(23) = 113.7 : sF2(23) = 7.05 : sF7(23) = 13.08 : sF11(23) = 1.47
        sG1(23) = 0.0 : sG2(23) = 13.02 : sG3(23) = 2.39 : sG6(23) = 57.96 : sG7(23) = 102.9

        sA(24) = 69.25 : sC(24) = 98.81 : sD75(24) = 111.18 : sF2(24) = 7.04 : sF7(24) = 12.93 : sF11(24) = 1.1
        sG1(24) = 0.2 : sG2(24) = 39.88 : sG3(24) = 2.58 : sG6(24) = 57.28 : sG7(24) = 102.71

        sA(25) = 72.5 : sC(25) = 96.9 : sD75(25) = 108.66 : sF2(25) = 7.16 : sF7(25) = 12.78 : sF11(25) = 0.89
        sG1(25) = 0.1 : sG2(25) = 18.38 : sG3(25) = 2.28 : sG6(25) = 54.24 : sG7(25) = 102.29

        sA(26) = 75.79 : sC(26) = 96.78 : sD75(26) = 109.55 : sF2(26) = 7.47 : sF7(26) = 12.6 : sF11(26) = 0.83
        sG1(26) = 0.0 : sG2(26) = 11.27 : sG3(26) = 2.43 : sG6(26) = 50.74 : sG7(26) = 101.9

        sA(27) = 79.13 : sC(27) = 98.0 : sD75(27) = 110.44 : sF2(27) = 8.04 : sF7(27) = 12.44 : sF11(27) = 1.18
        sG1(27) = 0.1 : sG2(27) = 11.97 : sG3(27) = 2.53 : sG6(27) = 52.25 : sG7(27) = 101.54

        sA(28) = 82.52 : sC(28) = 99.94 : sD75(28) = 108.37 : sF2(28) = 8.88 : sF7(28) = 12.33 : sF11(28) = 4.9
        sG1(28) = 0.1 : sG2(28) = 12.91 : sG3(28) = 3.67 : sG6(28) = 53.26 : sG7(28) = 101.47

        sA(29) = 85.95 : sC(29) = 102.1 : sD75(29) = 106.29 : sF2(29) = 10.01 : sF7(29) = 12.26 : sF11(29) = 39.59
        sG1(29) = 0.1 : sG2(29) = 15.01 : sG3(29) = 4.29 : sG6(29) = 56.32 : sG7(29) = 101.12

        sA(30) = 89.41 : sC(30) = 103.95 : sD75(30) = 105.6 : sF2(30) = 24.88 : sF7(30) = 29.52 : sF11(30) = 72.84
        sG1(30) = 0.1 : sG2(30) = 24.05 : sG3(30) = 195.18 : sG6(30) = 114.85 : sG7(30) = 101.43

        sA(31) = 92.91 : sC(31) = 105.2 : sD75(31) = 104.9 : sF2(31) = 16.64 : sF7(31) = 17.05 : sF11(31) = 32.61
        sG1(31) = 0.1 : sG2(31) = 60.75 : sG3(31) = 181.63 : sG6(31) = 119.19 : sG7(31) = 100.98

        sA(32) = 96.44 : sC(32) = 105.67 : sD75(32) = 102.45 : sF2(32) = 14.59 : sF7(32) = 12.44 : sF11(32) = 7.52
        sG1(32) = 0.2 : sG2(32) = 86.9 : sG3(32) = 6.93 : sG6(32) = 59.24 : sG7(32) = 100.75

        sA(33) = 100.0 : sC(33) = 105.3 : sD75(33) = 100.0 : sF2(33) = 16.16 : sF7(33) = 12.58 : sF11(33) = 2.83
        sG1(33) = 0.2 : sG2(33) = 100.0 : sG3(33) = 3.74 : sG6(33) = 56.91 : sG7(33) = 100.44

        sA(34) = 103.58 : sC(34) = 104.11 : sD75(34) = 97.81 : sF2(34) = 17.56 : sF7(34) = 12.72 : sF11(34) = 1.96
        sG1(34) = 2.1 : sG2(34) = 274.28 : sG3(34) = 3.5 : sG6(34) = 62.96 : sG7(34) = 100.28

        sA(35) = 107.18 : sC(35) = 102.3 : sD75(35) = 95.62 : sF2(35) = 18.62 : sF7(35) = 12.83 : sF11(35) = 1.67
        sG1(35) = 8.1 : sG2(35) = 638.7 : sG3(35) = 3.79 : sG6(35) = 65.18 : sG7(35) = 100.19

        sA(36) = 110.8 : sC(36) = 100.15 : sD75(36) = 94.91 : sF2(36) = 21.47 : sF7(36) = 15.46 : sF11(36) = 4.43
        sG1(36) = 1.3 : sG2(36) = 317.64 : sG3(36) = 100.0 : sG6(36) = 100.0 : sG7(36) = 100.0

        sA(37) = 114.44 : sC(37) = 97.8 : sD75(37) = 94.21 : sF2(37) = 22.79 : sF7(37) = 16.75 : sF11(37) = 11.28
        sG1(37) = 1.4 : sG2(37) = 468.03 : sG3(37) = 292.87 : sG6(37) = 158.96 : sG7(37) = 99.86

        sA(38) = 118.08 : sC(38) = 95.43 : sD75(38) = 90.6 : sF2(38) = 19.29 : sF7(38) = 12.83 : sF11(38) = 14.76
        sG1(38) = 131.8 : sG2(38) = 524.92 : sG3(38) = 39.62 : sG6(38) = 81.58 : sG7(38) = 100.47

        ' sG1(39) = 1000 is the largest value in any table, so with G1 selected MaxIll is 1000 and
        ' the rest of its curve sits near the bottom of the box.
        sA(39) = 121.73 : sC(39) = 93.2 : sD75(39) = 87.0 : sF2(39) = 18.66 : sF7(39) = 12.67 : sF11(39) = 12.73
        sG1(39) = 1000.0 : sG2(39) = 157.99 : sG3(39) = 4.23 : sG6(39) = 82.42 : sG7(39) = 100.33

        sA(40) = 125.39 : sC(40) = 91.22 : sD75(40) = 87.11 : sF2(40) = 17.73 : sF7(40) = 12.45 : sF11(40) = 9.74
        sG1(40) = 150.6 : sG2(40) = 521.0 : sG3(40) = 3.38 : sG6(40) = 72.41 : sG7(40) = 99.04

        sA(41) = 129.04 : sC(41) = 89.7 : sD75(41) = 87.23 : sF2(41) = 16.54 : sF7(41) = 12.19 : sF11(41) = 7.33
        sG1(41) = 2.0 : sG2(41) = 663.2 : sG3(41) = 2.74 : sG6(41) = 74.44 : sG7(41) = 97.17

        sA(42) = 132.7 : sC(42) = 88.83 : sD75(42) = 86.68 : sF2(42) = 15.21 : sF7(42) = 11.89 : sF11(42) = 9.72
        sG1(42) = 1.3 : sG2(42) = 505.88 : sG3(42) = 2.97 : sG6(42) = 62.19 : sG7(42) = 96.65

        sA(43) = 136.35 : sC(43) = 88.4 : sD75(43) = 86.14 : sF2(43) = 13.8 : sF7(43) = 11.6 : sF11(43) = 55.27
        sG1(43) = 1.3 : sG2(43) = 373.87 : sG3(43) = 2.78 : sG6(43) = 61.75 : sG7(43) = 96.84

        sA(44) = 139.99 : sC(44) = 88.19 : sD75(44) = 84.86 : sF2(44) = 12.36 : sF7(44) = 11.35 : sF11(44) = 42.58
        sG1(44) = 3.5 : sG2(44) = 372.5 : sG3(44) = 3.1 : sG6(44) = 61.0 : sG7(44) = 98.5

        sA(45) = 143.62 : sC(45) = 88.1 : sD75(45) = 83.58 : sF2(45) = 10.95 : sF7(45) = 11.12 : sF11(45) = 13.18
        sG1(45) = 1.9 : sG2(45) = 272.75 : sG3(45) = 2.65 : sG6(45) = 60.76 : sG7(45) = 100.21

        sA(46) = 147.24 : sC(46) = 88.06 : sD75(46) = 81.16 : sF2(46) = 9.65 : sF7(46) = 10.95 : sF11(46) = 13.16
        sG1(46) = 0.6 : sG2(46) = 188.67 : sG3(46) = 3.51 : sG6(46) = 62.91 : sG7(46) = 99.91

        sA(47) = 150.84 : sC(47) = 88.0 : sD75(47) = 78.75 : sF2(47) = 8.4 : sF7(47) = 10.76 : sF11(47) = 12.26
        sG1(47) = 0.6 : sG2(47) = 160.93 : sG3(47) = 2.67 : sG6(47) = 55.78 : sG7(47) = 97.8

        sA(48) = 154.42 : sC(48) = 87.86 : sD75(48) = 78.59 : sF2(48) = 7.32 : sF7(48) = 10.42 : sF11(48) = 5.11
        sG1(48) = 0.8 : sG2(48) = 141.89 : sG3(48) = 2.91 : sG6(48) = 50.61 : sG7(48) = 96.84

        sA(49) = 157.98 : sC(49) = 87.8 : sD75(49) = 78.43 : sF2(49) = 6.31 : sF7(49) = 10.11 : sF11(49) = 2.07
        sG1(49) = 1.8 : sG2(49) = 127.07 : sG3(49) = 2.66 : sG6(49) = 52.97 : sG7(49) = 98.92

        sA(50) = 161.52 : sC(50) = 87.99 : sD75(50) = 76.61 : sF2(50) = 5.43 : sF7(50) = 10.04 : sF11(50) = 2.34
        sG1(50) = 0.6 : sG2(50) = 115.0 : sG3(50) = 2.76 : sG6(50) = 49.83 : sG7(50) = 99.18

        sA(51) = 165.03 : sC(51) = 88.2 : sD75(51) = 74.8 : sF2(51) = 4.68 : sF7(51) = 10.02 : sF11(51) = 3.58
        sG1(51) = 0.7 : sG2(51) = 104.1 : sG3(51) = 2.66 : sG6(51) = 46.82 : sG7(51) = 101.99

        sA(52) = 168.51 : sC(52) = 88.2 : sD75(52) = 74.56 : sF2(52) = 4.02 : sF7(52) = 10.11 : sF11(52) = 3.01
        sG1(52) = 0.4 : sG2(52) = 98.04 : sG3(52) = 2.78 : sG6(52) = 47.96 : sG7(52) = 98.78

        sA(53) = 171.96 : sC(53) = 87.9 : sD75(53) = 74.32 : sF2(53) = 3.45 : sF7(53) = 9.87 : sF11(53) = 2.48
        sG1(53) = 0.3 : sG2(53) = 91.55 : sG3(53) = 2.68 : sG6(53) = 56.13 : sG7(53) = 97.14

        sA(54) = 175.38 : sC(54) = 87.22 : sD75(54) = 74.87 : sF2(54) = 2.96 : sF7(54) = 8.65 : sF11(54) = 2.14
        sG1(54) = 0.2 : sG2(54) = 85.0 : sG3(54) = 2.81 : sG6(54) = 53.38 : sG7(54) = 98.43

        sA(55) = 178.77 : sC(55) = 86.3 : sD75(55) = 75.42 : sF2(55) = 2.55 : sF7(55) = 7.27 : sF11(55) = 1.54
        sG1(55) = 0.5 : sG2(55) = 92.9 : sG3(55) = 2.96 : sG6(55) = 67.89 : sG7(55) = 100.3

        sA(56) = 182.12 : sC(56) = 85.3 : sD75(56) = 73.5 : sF2(56) = 2.19 : sF7(56) = 6.44 : sF11(56) = 1.33
        sG1(56) = 0.2 : sG2(56) = 90.94 : sG3(56) = 3.18 : sG6(56) = 73.25 : sG7(56) = 101.29

        sA(57) = 185.43 : sC(57) = 84.0 : sD75(57) = 71.58 : sF2(57) = 1.89 : sF7(57) = 5.83 : sF11(57) = 1.46
        sG1(57) = 0.0 : sG2(57) = 73.27 : sG3(57) = 2.75 : sG6(57) = 47.32 : sG7(57) = 101.97

        sA(58) = 188.7 : sC(58) = 82.21 : sD75(58) = 67.71 : sF2(58) = 1.64 : sF7(58) = 5.41 : sF11(58) = 1.94
        sG1(58) = 0.0 : sG2(58) = 56.0 : sG3(58) = 2.95 : sG6(58) = 50.08 : sG7(58) = 109.55

        sA(59) = 191.93 : sC(59) = 80.2 : sD75(59) = 63.85 : sF2(59) = 1.53 : sF7(59) = 5.04 : sF11(59) = 2.0
        sG1(59) = 0.1 : sG2(59) = 45.52 : sG3(59) = 6.51 : sG6(59) = 44.96 : sG7(59) = 110.88

        sA(60) = 195.12 : sC(60) = 78.24 : sD75(60) = 64.46 : sF2(60) = 1.27 : sF7(60) = 4.57 : sF11(60) = 1.2
        sG1(60) = 0.5 : sG2(60) = 41.23 : sG3(60) = 5.19 : sG6(60) = 56.34 : sG7(60) = 102.08

        sA(61) = 198.26 : sC(61) = 76.3 : sD75(61) = 65.08 : sF2(61) = 1.1 : sF7(61) = 4.12 : sF11(61) = 1.35
        sG1(61) = 0.2 : sG2(61) = 38.28 : sG3(61) = 2.82 : sG6(61) = 69.68 : sG7(61) = 94.49

    End Sub
    ''' <summary>
    ''' Fills five reflectance curves in percent, one RFL row per patch. Only the Y, x, y values
    ''' below are listed separately; the XYZ values are recomputed from RFL under the chosen
    ''' illuminant.
    ''' </summary>
    Private Sub PrendiInfoCampioniMunsell()

        'Passo 400-700 nm
        RFL(1, 1) = 25.97 : RFL(2, 1) = 7.23 : RFL(3, 1) = 18.25 : RFL(4, 1) = 33.9 : RFL(5, 1) = 37.72
        ' Even-numbered samples are the mean of their neighbours. For example, RFL(1,2) = (25.97 +
        ' 31.86) / 2 = 28.915, so these rows were filled at 10 nm and interpolated linearly to 5
        ' nm.
        RFL(1, 2) = 28.915 : RFL(2, 2) = 7.365 : RFL(3, 2) = 19.995 : RFL(4, 2) = 41.995 : RFL(5, 2) = 48.6
        RFL(1, 3) = 31.86 : RFL(2, 3) = 7.5 : RFL(3, 3) = 21.74 : RFL(4, 3) = 50.09 : RFL(5, 3) = 59.48
        RFL(1, 4) = 31.995 : RFL(2, 4) = 7.435 : RFL(3, 4) = 22.39 : RFL(4, 4) = 53.39 : RFL(5, 4) = 64.37
        RFL(1, 5) = 32.13 : RFL(2, 5) = 7.37 : RFL(3, 5) = 23.04 : RFL(4, 5) = 56.69 : RFL(5, 5) = 69.26
        RFL(1, 6) = 31.685 : RFL(2, 6) = 7.325 : RFL(3, 6) = 23.53 : RFL(4, 6) = 58.05 : RFL(5, 6) = 69.62
        RFL(1, 7) = 31.24 : RFL(2, 7) = 7.28 : RFL(3, 7) = 24.02 : RFL(4, 7) = 59.41 : RFL(5, 7) = 69.98
        RFL(1, 8) = 30.995 : RFL(2, 8) = 7.275 : RFL(3, 8) = 24.66 : RFL(4, 8) = 61.02 : RFL(5, 8) = 69.305
        RFL(1, 9) = 30.75 : RFL(2, 9) = 7.27 : RFL(3, 9) = 25.3 : RFL(4, 9) = 62.63 : RFL(5, 9) = 68.63
        RFL(1, 10) = 30.48 : RFL(2, 10) = 7.35 : RFL(3, 10) = 26.295 : RFL(4, 10) = 64.14 : RFL(5, 10) = 67.43
        RFL(1, 11) = 30.21 : RFL(2, 11) = 7.43 : RFL(3, 11) = 27.29 : RFL(4, 11) = 65.65 : RFL(5, 11) = 66.23
        RFL(1, 12) = 29.86 : RFL(2, 12) = 7.535 : RFL(3, 12) = 28.815 : RFL(4, 12) = 67.14 : RFL(5, 12) = 64.47
        RFL(1, 13) = 29.51 : RFL(2, 13) = 7.64 : RFL(3, 13) = 30.34 : RFL(4, 13) = 68.63 : RFL(5, 13) = 62.71
        RFL(1, 14) = 29.43 : RFL(2, 14) = 8.0 : RFL(3, 14) = 33.135 : RFL(4, 14) = 70.1 : RFL(5, 14) = 60.655
        RFL(1, 15) = 29.35 : RFL(2, 15) = 8.36 : RFL(3, 15) = 35.93 : RFL(4, 15) = 71.57 : RFL(5, 15) = 58.6
        RFL(1, 16) = 28.84 : RFL(2, 16) = 9.315001 : RFL(3, 16) = 39.89 : RFL(4, 16) = 72.755 : RFL(5, 16) = 56.81
        RFL(1, 17) = 28.33 : RFL(2, 17) = 10.27 : RFL(3, 17) = 43.85 : RFL(4, 17) = 73.94 : RFL(5, 17) = 55.02
        RFL(1, 18) = 27.205 : RFL(2, 18) = 12.42 : RFL(3, 18) = 47.72 : RFL(4, 18) = 74.21001 : RFL(5, 18) = 53.055
        RFL(1, 19) = 26.08 : RFL(2, 19) = 14.57 : RFL(3, 19) = 51.59 : RFL(4, 19) = 74.48 : RFL(5, 19) = 51.09
        RFL(1, 20) = 25.36 : RFL(2, 20) = 18.3 : RFL(3, 20) = 54.75 : RFL(4, 20) = 73.525 : RFL(5, 20) = 48.96
        RFL(1, 21) = 24.64 : RFL(2, 21) = 22.03 : RFL(3, 21) = 57.91 : RFL(4, 21) = 72.57 : RFL(5, 21) = 46.83
        RFL(1, 22) = 24.62 : RFL(2, 22) = 26.365 : RFL(3, 22) = 59.645 : RFL(4, 22) = 70.945 : RFL(5, 22) = 45.315
        RFL(1, 23) = 24.6 : RFL(2, 23) = 30.7 : RFL(3, 23) = 61.38 : RFL(4, 23) = 69.32 : RFL(5, 23) = 43.8
        RFL(1, 24) = 24.19 : RFL(2, 24) = 33.84 : RFL(3, 24) = 61.515 : RFL(4, 24) = 66.89 : RFL(5, 24) = 42.565
        RFL(1, 25) = 23.78 : RFL(2, 25) = 36.98 : RFL(3, 25) = 61.65 : RFL(4, 25) = 64.46 : RFL(5, 25) = 41.33
        RFL(1, 26) = 22.885 : RFL(2, 26) = 38.51 : RFL(3, 26) = 60.74 : RFL(4, 26) = 61.6 : RFL(5, 26) = 40.05
        RFL(1, 27) = 21.99 : RFL(2, 27) = 40.04 : RFL(3, 27) = 59.83 : RFL(4, 27) = 58.74 : RFL(5, 27) = 38.77
        RFL(1, 28) = 22.025 : RFL(2, 28) = 40.8 : RFL(3, 28) = 58.27 : RFL(4, 28) = 55.495 : RFL(5, 28) = 38.02
        RFL(1, 29) = 22.06 : RFL(2, 29) = 41.56 : RFL(3, 29) = 56.71 : RFL(4, 29) = 52.25 : RFL(5, 29) = 37.27
        RFL(1, 30) = 24.185 : RFL(2, 30) = 42.385 : RFL(3, 30) = 54.52 : RFL(4, 30) = 48.825 : RFL(5, 30) = 37.3
        RFL(1, 31) = 26.31 : RFL(2, 31) = 43.21 : RFL(3, 31) = 52.33 : RFL(4, 31) = 45.4 : RFL(5, 31) = 37.33
        RFL(1, 32) = 31.495 : RFL(2, 32) = 44.645 : RFL(3, 32) = 49.75 : RFL(4, 32) = 42.015 : RFL(5, 32) = 37.65
        RFL(1, 33) = 36.68 : RFL(2, 33) = 46.08 : RFL(3, 33) = 47.17 : RFL(4, 33) = 38.63 : RFL(5, 33) = 37.97
        RFL(1, 34) = 43.15 : RFL(2, 34) = 47.62 : RFL(3, 34) = 44.445 : RFL(4, 34) = 35.78 : RFL(5, 34) = 37.91
        RFL(1, 35) = 49.62 : RFL(2, 35) = 49.16 : RFL(3, 35) = 41.72 : RFL(4, 35) = 32.93 : RFL(5, 35) = 37.85
        RFL(1, 36) = 55.52 : RFL(2, 36) = 50.12 : RFL(3, 36) = 39.025 : RFL(4, 36) = 30.86 : RFL(5, 36) = 37.615
        RFL(1, 37) = 61.42 : RFL(2, 37) = 51.08 : RFL(3, 37) = 36.33 : RFL(4, 37) = 28.79 : RFL(5, 37) = 37.38
        RFL(1, 38) = 65.6 : RFL(2, 38) = 51.595 : RFL(3, 38) = 33.615 : RFL(4, 38) = 27.425 : RFL(5, 38) = 37.97
        RFL(1, 39) = 69.78 : RFL(2, 39) = 52.11 : RFL(3, 39) = 30.9 : RFL(4, 39) = 26.06 : RFL(5, 39) = 38.56
        RFL(1, 40) = 71.71 : RFL(2, 40) = 52.405 : RFL(3, 40) = 28.185 : RFL(4, 40) = 24.895 : RFL(5, 40) = 40.64
        RFL(1, 41) = 73.64 : RFL(2, 41) = 52.7 : RFL(3, 41) = 25.47 : RFL(4, 41) = 23.73 : RFL(5, 41) = 42.72
        RFL(1, 42) = 74.335 : RFL(2, 42) = 52.905 : RFL(3, 42) = 23.25 : RFL(4, 42) = 22.925 : RFL(5, 42) = 45.71
        RFL(1, 43) = 75.03 : RFL(2, 43) = 53.11 : RFL(3, 43) = 21.03 : RFL(4, 43) = 22.12 : RFL(5, 43) = 48.7
        RFL(1, 44) = 75.16 : RFL(2, 44) = 53.1 : RFL(3, 44) = 19.535 : RFL(4, 44) = 21.69 : RFL(5, 44) = 50.855
        RFL(1, 45) = 75.29 : RFL(2, 45) = 53.09 : RFL(3, 45) = 18.04 : RFL(4, 45) = 21.26 : RFL(5, 45) = 53.01
        RFL(1, 46) = 75.37 : RFL(2, 46) = 53.23 : RFL(3, 46) = 17.18 : RFL(4, 46) = 21.125 : RFL(5, 46) = 54.805
        RFL(1, 47) = 75.45 : RFL(2, 47) = 53.37 : RFL(3, 47) = 16.32 : RFL(4, 47) = 20.99 : RFL(5, 47) = 56.6
        RFL(1, 48) = 75.53 : RFL(2, 48) = 53.48 : RFL(3, 48) = 15.665 : RFL(4, 48) = 21.005 : RFL(5, 48) = 58.97
        RFL(1, 49) = 75.61 : RFL(2, 49) = 53.59 : RFL(3, 49) = 15.01 : RFL(4, 49) = 21.02 : RFL(5, 49) = 61.34
        RFL(1, 50) = 75.625 : RFL(2, 50) = 53.715 : RFL(3, 50) = 14.435 : RFL(4, 50) = 21.245 : RFL(5, 50) = 64.37
        RFL(1, 51) = 75.64 : RFL(2, 51) = 53.84 : RFL(3, 51) = 13.86 : RFL(4, 51) = 21.47 : RFL(5, 51) = 67.4
        RFL(1, 52) = 75.49 : RFL(2, 52) = 53.885 : RFL(3, 52) = 13.48 : RFL(4, 52) = 21.785 : RFL(5, 52) = 70.44
        RFL(1, 53) = 75.34 : RFL(2, 53) = 53.93 : RFL(3, 53) = 13.1 : RFL(4, 53) = 22.1 : RFL(5, 53) = 73.48
        RFL(1, 54) = 75.05499 : RFL(2, 54) = 53.93 : RFL(3, 54) = 12.885 : RFL(4, 54) = 22.13 : RFL(5, 54) = 75.89
        RFL(1, 55) = 74.77 : RFL(2, 55) = 53.93 : RFL(3, 55) = 12.67 : RFL(4, 55) = 22.16 : RFL(5, 55) = 78.3
        RFL(1, 56) = 74.535 : RFL(2, 56) = 53.96 : RFL(3, 56) = 12.655 : RFL(4, 56) = 21.865 : RFL(5, 56) = 80.16
        RFL(1, 57) = 74.3 : RFL(2, 57) = 53.99 : RFL(3, 57) = 12.64 : RFL(4, 57) = 21.57 : RFL(5, 57) = 82.02
        RFL(1, 58) = 74.125 : RFL(2, 58) = 54.025 : RFL(3, 58) = 12.88 : RFL(4, 58) = 21.15 : RFL(5, 58) = 83.175
        RFL(1, 59) = 73.95 : RFL(2, 59) = 54.06 : RFL(3, 59) = 13.12 : RFL(4, 59) = 20.73 : RFL(5, 59) = 84.33
        RFL(1, 60) = 73.83 : RFL(2, 60) = 54.225 : RFL(3, 60) = 13.53 : RFL(4, 60) = 20.185 : RFL(5, 60) = 85.295
        RFL(1, 61) = 73.71 : RFL(2, 61) = 54.39 : RFL(3, 61) = 13.94 : RFL(4, 61) = 19.64 : RFL(5, 61) = 86.26

        ' Per-patch luminance and chromaticity with the hue noted in Italian. These values are
        ' stored but never compared with what CalcolaColorePatch computes.
        Ylum(1) = 41.59291 : x(1) = 0.410632 : y(1) = 0.3330146 'rossa 5R
        Ylum(2) = 40.69772 : x(2) = 0.442892 : y(2) = 0.452323 'giallo 5Y
        Ylum(3) = 44.14454 : x(3) = 0.2798741 : y(3) = 0.4111093 'verde 5G
        Ylum(4) = 45.80717 : x(4) = 0.2304611 : y(4) = 0.3038695 'blu 5B
        Ylum(5) = 43.3369 : x(5) = 0.2929943 : y(5) = 0.2756644 'viola 5P

    End Sub
#End Region

#Region "Calcolo"
   ''' <summary>
   ''' Integrates reflectance × illuminant against the X, Y, Z and L, M, S curves for patch NPatch.
   ''' It shows the cone shares as percentages and the chromaticity, and it paints the patch colour.
   ''' It reads Sorg and NPatch, so both must be set first.
   ''' </summary>
   Private Sub CalcolaColorePatch()
      Dim SpX, SpY, SpZ, YW As Single
      Dim facc As Boolean
      Dim color As Color
      Dim rgbVALR As struct_RGB
      Dim SL, SM, SS, SSs As Single

      '400 nm->700 nm ad intervalli di 5 nm
      Dim i As Integer

      ' YW is the Y of a perfect white (reflectance 100 %) under Sorg. It is passed to the RGB
      ' conversion as the reference level. The local starts at 0 because VB initialises a Single
      ' to 0.
      For i = 1 To 61
         YW = YW + (Ycmf(i) * Sorg(i))
      Next i

      SpX = 0
      SpY = 0
      SpZ = 0
      SL = 0
      SM = 0
      SS = 0

      ' Each term divides RFL by 100 to turn percent into a 0..1 factor. Example at 560 nm (i =
      ' 33) for patch 1 under D75: 0.9812832 × 0.3668 × 100 ≈ 36.0 is added to SL.
      For i = 1 To 61
         SpX = SpX + (Xcmf(i) * RFL(NPatch, i) / 100 * Sorg(i))
         SpY = SpY + (Ycmf(i) * RFL(NPatch, i) / 100 * Sorg(i))
         SpZ = SpZ + (Zcmf(i) * RFL(NPatch, i) / 100 * Sorg(i))
         SL = SL + (Lcmf(i) * RFL(NPatch, i) / 100 * Sorg(i))
         SM = SM + (Mcmf(i) * RFL(NPatch, i) / 100 * Sorg(i))
         SS = SS + (Scmf(i) * RFL(NPatch, i) / 100 * Sorg(i))
      Next

      ' The cone values are shown as shares of their total. Each share is rounded separately by
      ' CInt (to the nearest integer, with halves going to the even one), so the three labels can
      ' add up to 99 or 101 instead of 100.
      SSs = SL + SM + SS
      ' For example, SL = 40, SM = 45 and SS = 15 give SSs = 100 and the labels 40, 45 and 15. The
      ' labels receive Single values through implicit string conversion.
      SL = CInt(SL / SSs * 100)
      SM = CInt(SM / SSs * 100)
      SS = CInt(SS / SSs * 100)
      lblAL.Text = SL
      lblAM.Text = SM
      lblAS.Text = SS

      XYZCol.X = SpX
      XYZCol.Y = SpY
      XYZCol.Z = SpZ

      ' Chromaticity comes from the raw sums. The scale of the sums cancels in x = X / (X + Y +
      ' Z), so it does not need YW.
      xyYv = ConvertXYZToxyY(SpX, SpY, SpZ)
      lblxch.Text = Math.Round(xyYv.x, 7)
      lblych.Text = Math.Round(xyYv.y, 7)

      ' The conversion receives YW so it can relate the patch's Y to the white's Y. Its Faked flag
      ' decides below whether SimColore is shown.
      rgbVALR = ConvertXYZToRGBMonitorNormalized("CIE '31", SpX, SpY, SpZ, YW)
      facc = rgbVALR.Faked
      color = Color.FromArgb(rgbVALR.R, rgbVALR.G, rgbVALR.B)
      PictureBoxColore.BackColor = color

      ' SimColore gets the same colour as PictureBoxColore and is visible only while the converter
      ' sets Faked.
      If facc = True Then
         SimColore.BackColor = color
         SimColore.Visible = True
      Else
         SimColore.Visible = False
      End If

   End Sub
#End Region

#Region "Visualizzazione"
   ''' <summary>
   ''' Plots the current Sorg across the full box width, scaled so that its peak touches the top,
   ''' and records the peak in MaxIll and its label.
   ''' </summary>
   Private Sub VisualizzaIlluminante()
      'e la luminanza massima deve essere PictureBoxIlluminante.Height
      'inizio con un semplice sfondo nero senza scala.

      If OffBMPIll IsNot Nothing Then OffBMPIll.Dispose()
      OffBMPIll = New Bitmap(PictureBoxIlluminante.Width, PictureBoxIlluminante.Height)

      Dim Igraph As Graphics = Graphics.FromImage(OffBMPIll)
      Dim penna As Pen = New Pen(Color.White, WidthPenna)
      Dim MaxV, DeltaXMax, aMaxIlll, LargApp As Single
      ' The white guide lines sit at one and two thirds of the width. Sample k is drawn at (k − 1)
      ' × Width / 61, so these lines fall close to the 500 nm (k = 21) and 600 nm (k = 41)
      ' samples.
      LargApp = PictureBoxIlluminante.Width / 3
      MaxV = PictureBoxIlluminante.Height
      Igraph.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
      Igraph.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

      ' Spacing between samples. The last sample lands at 60/61 of the width, not at the right
      ' edge.
      DeltaXMax = PictureBoxIlluminante.Width / NDIV
      'Trovo il massimo I di y con cui suddividere la picturebox
      'trovo il massimo valore della Sorg
      MaxIll = 0

      Dim K As Integer
      For K = 1 To NDIV
         If Sorg(K) > MaxIll Then
            MaxIll = Sorg(K)
         End If
      Next
      LabelMaxIlluminante.Text = MaxIll

      ' Pixels per illuminant unit. For D75 the peak is sD75(11) = 133.01 at 450 nm; with a
      ' 200-pixel box the scale is about 1.504, so the value 100 at 560 nm is drawn at y ≈ 200 −
      ' 150.4 = 49.6.
      aMaxIlll = PictureBoxIlluminante.Height / MaxIll
      Dim PointF1, PointF2 As PointF
      'faccio partire il colore da violetto
      Dim D, i As Integer
      Dim coloreS As Color
      ' The palette index advances by 5 per sample, from 40 at 400 nm to 340 at 700 nm, so each
      ' segment takes the colour of its end sample.
      D = 40
      For i = 1 To NDIV
         PointF2.X = (i - 1) * DeltaXMax
         PointF2.Y = PictureBoxIlluminante.Height - (Sorg(i) * aMaxIlll)
         ' A new pen is built for each sample's colour, and the previous pen is disposed first so
         ' that only one pen is held at a time.
         coloreS = ColorePunti(D)
         penna.Dispose()
         penna = New Pen(coloreS, WidthPenna)
         ' The first sample only seeds PointF1. Segments start from the second sample, so 61
         ' samples produce 60 segments.
         If i > 1 Then
            Igraph.DrawLine(penna, PointF1, PointF2)
         End If
         D = D + 5
         PointF1 = PointF2
      Next

      ' Draws the finished bitmap at once. The Paint handler redraws OffBMPIll whenever the box is
      ' repainted later; under Mono the CreateGraphics drawing is lost, so each box is invalidated.
      penna.Dispose()
      Igraph.Dispose()
      Igraph = PictureBoxIlluminante.CreateGraphics()
      Igraph.Clear(PictureBoxIlluminante.BackColor)
      Igraph.DrawImage(OffBMPIll, 0, 0)
      Igraph.Dispose()
      PictureBoxIlluminante.Invalidate()


   End Sub
    ''' <summary>
    ''' Plots the reflectance row of patch NPatch in the same layout as the illuminant plot, using a
    ''' fixed vertical range of 0 to 100 %.
    ''' </summary>
    Private Sub VisualizzaRiflessione()
      'per il patch I
      'moltiplico la riflessione a 400 nm per la MaxVal in Y
      'e traccio la linea fino a 700 nm

      Dim PointF1, PointF2 As PointF
        Dim DeltaXMax As Single
        Dim aMaxR As Single

        ' Reflectance is in percent, so 100 % reaches the top. For example, RFL(5,61) = 86.26 in a
        ' 200-pixel box is drawn at y = 200 − 172.52 = 27.48.
        aMaxR = PictureBoxGraficoRiflessione.Height / 100
        If OffBMPRifl IsNot Nothing Then OffBMPRifl.Dispose()
        OffBMPRifl = New Bitmap(PictureBoxGraficoRiflessione.Width, PictureBoxGraficoRiflessione.Height)

      Dim Igraph As Graphics = Graphics.FromImage(OffBMPRifl)
      Dim penna As Pen = New Pen(Color.White, WidthPenna)
      Dim MaxV, LargApp As Single
      LargApp = PictureBoxGraficoRiflessione.Width / 3
      MaxV = PictureBoxGraficoRiflessione.Height
      Igraph.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
      Igraph.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

      DeltaXMax = PictureBoxGraficoRiflessione.Width / NDIV
      Dim K, D As Integer
      Dim coloreS As Color

      D = 40
      For K = 1 To NDIV
         PointF2.X = ((K - 1) * DeltaXMax)
         PointF2.Y = PictureBoxGraficoRiflessione.Height - (RFL(NPatch, K) * aMaxR)
         coloreS = ColorePunti(D)
         penna.Dispose()
         penna = New Pen(coloreS, WidthPenna)
         If K > 1 Then
            Igraph.DrawLine(penna, PointF1, PointF2)
         End If
         D = D + 5
         PointF1 = PointF2
      Next

      penna.Dispose()
      Igraph.Dispose()
      Igraph = PictureBoxGraficoRiflessione.CreateGraphics()
      Igraph.Clear(PictureBoxGraficoRiflessione.BackColor)
      Igraph.DrawImage(OffBMPRifl, 0, 0)
      Igraph.Dispose()
      PictureBoxGraficoRiflessione.Invalidate()


   End Sub

   ''' <summary>
   ''' Draws the L, M and S sensitivity curves, each in its own box and off-screen bitmap. These
   ''' depend only on the fixed tables, yet they are redrawn on every full refresh.
   ''' </summary>
   Private Sub VisualizzaSensibilitàConi()
      Dim PointF1, PointF2 As PointF
      Dim DeltaXMax, aMaxc As Single
      Dim K, D As Integer
      Dim coloreS As Color
      Dim penna As Pen

        If OffBMPL IsNot Nothing Then OffBMPL.Dispose()
        OffBMPL = New Bitmap(PictureBoxL.Width, PictureBoxL.Height)

      Dim GraphL As Graphics = Graphics.FromImage(OffBMPL)
      penna = New Pen(Color.White, WidthPenna)
      Dim MaxV, LargApp As Single
      LargApp = PictureBoxL.Width / 3
      MaxV = PictureBoxL.Height
      GraphL.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
      GraphL.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

      DeltaXMax = PictureBoxL.Width / NDIV
      ' A value of 2 reaches the top of the box. The peaks of 0.98, 1.18 and 1.78 therefore fill
      ' about half, 59 % and 89 % of the height.
      aMaxc = PictureBoxL.Height / 2
      'faccio partire il colore da violetto
      D = 40
      For K = 1 To NDIV
         PointF2.X = (K - 1) * DeltaXMax
         PointF2.Y = PictureBoxL.Height - (Lcmf(K) * aMaxc)
         coloreS = ColorePunti(D)
         penna.Dispose()
         penna = New Pen(coloreS, WidthPenna)
         If K > 1 Then
            GraphL.DrawLine(penna, PointF1, PointF2)
         End If
         D = D + 5
         PointF1 = PointF2
      Next

      penna.Dispose()
      GraphL.Dispose()
      GraphL = PictureBoxL.CreateGraphics()
      GraphL.Clear(PictureBoxL.BackColor)
      GraphL.DrawImage(OffBMPL, 0, 0)
      GraphL.Dispose()
      PictureBoxL.Invalidate()

      ' PointF1 still holds the last point of the L curve, and the K > 1 test below stops it from
      ' being joined to the first M point.
      If OffBMPM IsNot Nothing Then OffBMPM.Dispose()
      OffBMPM = New Bitmap(PictureBoxM.Width, PictureBoxM.Height)

      Dim GraphM As Graphics = Graphics.FromImage(OffBMPM)
      penna = New Pen(Color.White, WidthPenna)
      LargApp = PictureBoxM.Width / 3
      MaxV = PictureBoxM.Height
      GraphM.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
      GraphM.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

      DeltaXMax = PictureBoxM.Width / NDIV
      aMaxc = PictureBoxM.Height / 2
      'faccio partire il colore da violetto
      D = 40
        For K = 1 To NDIV
            PointF2.X = (K - 1) * DeltaXMax
            PointF2.Y = PictureBoxM.Height - (Mcmf(K) * aMaxc)
            coloreS = ColorePunti(D)
            penna.Dispose()
            penna = New Pen(coloreS, WidthPenna)
            If K > 1 Then
                GraphM.DrawLine(penna, PointF1, PointF2)
            End If
            D = D + 5
            PointF1 = PointF2
        Next

      penna.Dispose()
      GraphM.Dispose()
      GraphM = PictureBoxM.CreateGraphics()
      GraphM.Clear(PictureBoxM.BackColor)
      GraphM.DrawImage(OffBMPM, 0, 0)
      GraphM.Dispose()
      PictureBoxM.Invalidate()

      ' The S curve uses the same scale. Its tiny negative values above 650 nm map a fraction of a
      ' pixel below the bottom edge.
      If OffBMPS IsNot Nothing Then OffBMPS.Dispose()
      OffBMPS = New Bitmap(PictureBoxS.Width, PictureBoxS.Height)

      Dim GraphS As Graphics = Graphics.FromImage(OffBMPS)
      penna = New Pen(Color.White, WidthPenna)
      LargApp = PictureBoxS.Width / 3
      MaxV = PictureBoxS.Height
      GraphS.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
      GraphS.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

      DeltaXMax = PictureBoxS.Width / NDIV
      aMaxc = PictureBoxS.Height / 2
      'faccio partire il colore da violetto
      D = 40
        For K = 1 To NDIV
            PointF2.X = (K - 1) * DeltaXMax
            PointF2.Y = PictureBoxS.Height - (Scmf(K) * aMaxc)
            coloreS = ColorePunti(D)
            penna.Dispose()
            penna = New Pen(coloreS, WidthPenna)
            If K > 1 Then
                GraphS.DrawLine(penna, PointF1, PointF2)
            End If
            D = D + 5
            PointF1 = PointF2
        Next

      penna.Dispose()
      GraphS.Dispose()
      GraphS = PictureBoxS.CreateGraphics()
      GraphS.Clear(PictureBoxS.BackColor)
      GraphS.DrawImage(OffBMPS, 0, 0)
      GraphS.Dispose()
      PictureBoxS.Invalidate()

   End Sub

   ''' <summary>
   ''' Plots, for each cone type, the product that CalcolaColorePatch sums: sensitivity ×
   ''' reflectance fraction × illuminant at each sample. The area under each curve is what becomes
   ''' that cone's percentage.
   ''' </summary>
   Private Sub VisualizzaAttivazioneConi()

      Dim PointF1, PointF2 As PointF
      Dim DeltaXMax As Single

      Dim K As Integer
      Dim MaxV, LargApp As Single
      Dim coloreS As Color
      Dim penna As Pen
      Dim AL, AM, [AS] As Single

      If OffBMPAttL IsNot Nothing Then OffBMPAttL.Dispose()
      OffBMPAttL = New Bitmap(PictureBoxAttivazioneL.Width, PictureBoxAttivazioneL.Height)

      Dim GraphL As Graphics = Graphics.FromImage(OffBMPAttL)
      penna = New Pen(Color.White, WidthPenna)
      LargApp = PictureBoxAttivazioneL.Width / 3
      MaxV = PictureBoxAttivazioneL.Height
      GraphL.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
      GraphL.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

      DeltaXMax = PictureBoxAttivazioneL.Width / NDIV
      ' These curves use fixed red, green and blue pens instead of the spectral palette. A new pen
      ' replaces the grid pen before the curve is drawn.
      coloreS = Color.Red
      penna = New Pen(coloreS, WidthPenna)
      For K = 1 To NDIV
         AL = Lcmf(K) * RFL(NPatch, K) / 100 * Sorg(K)
         PointF2.X = (K - 1) * DeltaXMax
         ' Height scale is FSorg / 1.5. Example for patch 1 under D75 at 560 nm: 36.0 × 2 / 1.5 ≈
         ' 48 pixels above the bottom. For G1 (FSorg = 1/3), a value near 549 at 590 nm gives
         ' about 122 pixels.
         PointF2.Y = PictureBoxAttivazioneL.Height - (AL * FSorg / 1.5)
         If K > 1 Then
            GraphL.DrawLine(penna, PointF1, PointF2)
         End If
         PointF1 = PointF2
      Next

      GraphL.Dispose()
      GraphL = PictureBoxAttivazioneL.CreateGraphics()
      GraphL.Clear(PictureBoxAttivazioneL.BackColor)
      GraphL.DrawImage(OffBMPAttL, 0, 0)
      GraphL.Dispose()
      PictureBoxAttivazioneL.Invalidate()

      If OffBMPAttM IsNot Nothing Then OffBMPAttM.Dispose()
      OffBMPAttM = New Bitmap(PictureBoxAttivazioneM.Width, PictureBoxAttivazioneM.Height)

      Dim GraphM As Graphics = Graphics.FromImage(OffBMPAttM)
      penna = New Pen(Color.White, WidthPenna)
      LargApp = PictureBoxAttivazioneM.Width / 3
      MaxV = PictureBoxAttivazioneM.Height
      GraphM.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
      GraphM.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

      DeltaXMax = PictureBoxAttivazioneM.Width / NDIV
      coloreS = Color.Green
      penna = New Pen(coloreS, WidthPenna)
      For K = 1 To NDIV
         AM = Mcmf(K) * RFL(NPatch, K) / 100 * Sorg(K)
         PointF2.X = (K - 1) * DeltaXMax
         PointF2.Y = PictureBoxAttivazioneM.Height - (AM * FSorg / 1.5)
         If K > 1 Then
            GraphM.DrawLine(penna, PointF1, PointF2)
         End If
         PointF1 = PointF2
      Next

      GraphM.Dispose()
      GraphM = PictureBoxAttivazioneM.CreateGraphics()
      GraphM.Clear(PictureBoxAttivazioneM.BackColor)
      GraphM.DrawImage(OffBMPAttM, 0, 0)
      GraphM.Dispose()
      PictureBoxAttivazioneM.Invalidate()

            If OffBMPAttS IsNot Nothing Then OffBMPAttS.Dispose()
            OffBMPAttS = New Bitmap(PictureBoxAttivazioneS.Width, PictureBoxAttivazioneS.Height)

      Dim GraphS As Graphics = Graphics.FromImage(OffBMPAttS)
            penna = New Pen(Color.White, WidthPenna)

            LargApp = PictureBoxAttivazioneS.Width / 3
            MaxV = PictureBoxAttivazioneS.Height
            GraphS.DrawLine(penna, 1 * LargApp, 0, 1 * LargApp, MaxV)
            GraphS.DrawLine(penna, 2 * LargApp, 0, 2 * LargApp, MaxV)

            DeltaXMax = PictureBoxAttivazioneS.Width / NDIV
            coloreS = Color.Blue
            penna = New Pen(coloreS, WidthPenna)
            For K = 1 To NDIV
                [AS] = (Scmf(K) * RFL(NPatch, K) / 100 * Sorg(K))
                PointF2.X = (K - 1) * DeltaXMax
                PointF2.Y = PictureBoxAttivazioneS.Height - ([AS] * FSorg / 1.5)
                If K > 1 Then
                    GraphS.DrawLine(penna, PointF1, PointF2)
                End If
                PointF1 = PointF2
            Next

            GraphS.Dispose()
            GraphS = PictureBoxAttivazioneS.CreateGraphics()
            GraphS.Clear(PictureBoxAttivazioneS.BackColor)
            GraphS.DrawImage(OffBMPAttS, 0, 0)
            GraphS.Dispose()
            PictureBoxAttivazioneS.Invalidate()

    End Sub

   ''' <summary>
   ''' Full refresh after any selection. It redraws the illuminant and reflectance plots, recomputes
   ''' the patch colour, redraws the sensitivity and activation plots, and moves the progress bar
   ''' through 20, 40, 60 and 80 % before hiding it.
   ''' </summary>
   Private Sub VisualizzazioneTotale()

      ' Combo events fired during Load arrive before the tables and defaults are ready. This guard
      ' turns them into no-ops.
      If INIZIO = False Then Exit Sub

      ProgressBar1.Visible = True
      VisualizzaIlluminante()
      ProgressBar1.Value = 20
      VisualizzaRiflessione()
      ProgressBar1.Value = 40

      ' Runs between the plots because it depends only on Sorg and NPatch, which both plot groups
      ' also read. Its labels and colour box are updated within the same refresh.
      CalcolaColorePatch()
      VisualizzaSensibilitàConi()
      ProgressBar1.Value = 60
      VisualizzaAttivazioneConi()
      ProgressBar1.Value = 80
      ProgressBar1.Visible = False
   End Sub

   ''' <summary>
   ''' Maps list position 0 to RFL row 1, because row 0 of RFL is never filled. The list therefore
   ''' has to stay within the five filled rows.
   ''' </summary>
   Private Sub ComboBoxRiflessione_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxRiflessione.SelectedIndexChanged
      'salva nuovo valore
      NPatch = ComboBoxRiflessione.SelectedIndex + 1
      VisualizzazioneTotale()

   End Sub
   ''' <summary>
   ''' Points Sorg at the illuminant table matching the selected name and derives FSorg, the scale
   ''' for the activation plots. Any name not listed leaves Sorg and FSorg unchanged.
   ''' </summary>
   Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbIlluminant.SelectedIndexChanged
      'salva nuovo valore
      NValI = cmbIlluminant.Text
      Passo = 400
      ' The divisors keep the activation curves inside their boxes for spectra of very different
      ' size: FSorg is 2 for A, C and D75, 10 for F2 and F7, 5 for F11, 1/3 for G1, 1/2 for G2,
      ' 4/3 for G3, and 2.5 for G6 and G7.
      Select Case NValI
         Case "A"
            Sorg = sA
            FSorg = (Passo / 2) / 100
         Case "C"
            Sorg = sC
            FSorg = (Passo / 2) / 100
         Case "D75"
            Sorg = sD75
            FSorg = (Passo / 2) / 100
         Case "F2"
            Sorg = sF2
            ' F2 peaks at 34.98 at 435 nm, far below D75's values, so its activations are
            ' stretched 5 times more than D75's (10 instead of 2).
            FSorg = (Passo / 2) / 20
         Case "F7"
            Sorg = sF7
            FSorg = (Passo / 2) / 20
         Case "F11"
            Sorg = sF11
            FSorg = (Passo / 2) / 40
         Case "G1"
            Sorg = sG1
            ' FSorg = 400 / 1200 = 1/3, the smallest scale, matching sG1's peak of 1000 at 590 nm.
            FSorg = Passo / (400 * 3)
         Case "G2"
            Sorg = sG2
            FSorg = Passo / (400 * 2)
         Case "G3"
            Sorg = sG3
            FSorg = (Passo / 2) / 150
         Case "G6"
            Sorg = sG6
            FSorg = (Passo / 2) / 80
         Case "G7"
            Sorg = sG7
            FSorg = (Passo / 2) / 80
      End Select
      VisualizzazioneTotale()

   End Sub

   ''' <summary>
   ''' Each Paint handler copies its stored bitmap onto the box. Until the first full refresh the
   ''' bitmap is Nothing, so the handler draws nothing and the box shows only its background.
   ''' </summary>
   Private Sub PictureBoxIlluminante_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxIlluminante.Paint
      Dim Igraph As Graphics
      If OffBMPIll Is Nothing Then Exit Sub
      Igraph = e.Graphics
      Igraph.DrawImage(OffBMPIll, 0, 0)
   End Sub

   Private Sub PictureBoxGraficoRiflessione_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxGraficoRiflessione.Paint
      Dim Rgraph As Graphics
      If OffBMPRifl Is Nothing Then Exit Sub
      Rgraph = e.Graphics
      Rgraph.DrawImage(OffBMPRifl, 0, 0)

   End Sub
   Private Sub PictureBoxL_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxL.Paint
      Dim GraphL As Graphics
      If OffBMPL Is Nothing Then Exit Sub
      GraphL = e.Graphics
      GraphL.DrawImage(OffBMPL, 0, 0)

   End Sub

   Private Sub PictureBoxM_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxM.Paint
      Dim GraphM As Graphics
      If OffBMPM Is Nothing Then Exit Sub
      GraphM = e.Graphics
      GraphM.DrawImage(OffBMPM, 0, 0)

   End Sub
   Private Sub PictureBoxS_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxS.Paint
      Dim GraphS As Graphics
      If OffBMPS Is Nothing Then Exit Sub
      GraphS = e.Graphics
      GraphS.DrawImage(OffBMPS, 0, 0)

   End Sub

   Private Sub PictureBoxAttivazioneL_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxAttivazioneL.Paint
      Dim GraphL As Graphics
      If OffBMPAttL Is Nothing Then Exit Sub
      GraphL = e.Graphics
      GraphL.DrawImage(OffBMPAttL, 0, 0)
   End Sub

   Private Sub PictureBoxAttivazioneM_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxAttivazioneM.Paint
      Dim GraphM As Graphics
      If OffBMPAttM Is Nothing Then Exit Sub
      GraphM = e.Graphics
      GraphM.DrawImage(OffBMPAttM, 0, 0)
   End Sub
   Private Sub PictureBoxAttivazioneS_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxAttivazioneS.Paint
      Dim GraphS As Graphics
      If OffBMPAttS Is Nothing Then Exit Sub
      GraphS = e.Graphics
      GraphS.DrawImage(OffBMPAttS, 0, 0)
   End Sub

#End Region

End Class
