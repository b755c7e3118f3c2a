' Computes the correlated color temperature of a chromaticity by searching along the blackbody
' locus, and also keeps a locus table loaded from the database. The search in CalcCT calls
' GetxyPlanck repeatedly. GetxyPlanck integrates Planck's law against the observer's color
' matching functions and leaves its result in shared fields that CalcCT then reads. Because those
' fields are shared, CalculateColorTemperature resets them before each search. InitializePlanck
' must run before PlanckLine is read.
Option Strict On

Public Class Planck

   Public Structure struct_PlanckLine
      Public XPlanck() As Single
      Public YPlanck() As Single
      ''' <summary>
      ''' VB array sizes are upper bounds, so the length is reduced by one to get exactly iLength
      ''' elements.
      ''' </summary>
      Public Sub New(ByVal iLength As Integer)
         iLength -= 1
         XPlanck = New Single(iLength) {}
         YPlanck = New Single(iLength) {}
      End Sub
   End Structure

   Public Structure struct_ColorTemperature
      Public Tc As Single
      Public xPlanck As Single
      Public yPlanck As Single
      Public U800 As Single
      Public O25000 As Boolean
      Public LIM05 As Boolean
   End Structure

   ''' <summary>
   ''' Shared working state: GetxyPlanck writes xPLANCK, yPLANCK and zPLANCK, and CalcCT writes TT
   ''' and TC as it steps.
   ''' </summary>
   Private Shared tPlanckLine As struct_PlanckLine
   Private Shared xPLANCK As Single
   Private Shared yPLANCK As Single
   Private Shared zPLANCK As Single
   Private Shared TT As Single
   Private Shared TC As Single

   Public Shared Sub InitializePlanck()
      GetPlanckLine()
   End Sub

   'Data Initialization Routines
   Private Shared Sub GetPlanckLine()
      Dim sQueryStatement As String
      sQueryStatement = "SELECT [Planck Line].* FROM [Planck Line]"
      Dim DataViewPlanck As System.Data.DataView
      DataViewPlanck = CVCDatabase.DoSelectQueryDataView(sQueryStatement)
      Dim iNumberOfRows As Integer
      iNumberOfRows = DataViewPlanck.Count
      tPlanckLine = New struct_PlanckLine(iNumberOfRows)
      Dim L As Integer
      For L = 0 To iNumberOfRows - 1
         ' Column 1 is taken as x and column 2 as y of each locus point, kept in table order.
         tPlanckLine.XPlanck(L) = CType(DataViewPlanck.Item(L).Item(1), Single)
         tPlanckLine.YPlanck(L) = CType(DataViewPlanck.Item(L).Item(2), Single)
      Next L
   End Sub

   'Print Routines
   Shared ReadOnly Property PlanckLine() As struct_PlanckLine
      Get
         PlanckLine = tPlanckLine
      End Get
   End Property

   Shared Function CalculateColorTemperature(ByVal sObs As String, ByVal x As Single, ByVal y As Single) As struct_ColorTemperature
      xPLANCK = 0.0F
      yPLANCK = 0.0F
      zPLANCK = 0.0F
      TT = 0.0F
      TC = 0.0F
      CalculateColorTemperature = CalcCT(sObs, x, y)
   End Function

   ''' <summary>
   ''' Converts x,y to CIE 1960 u,v, then steps the temperature upward from 800 K in 2000 K strides.
   ''' At each step it evaluates the locus at TC-1, TC and TC+1 and computes T, the cosine between
   ''' the line from the target to the locus point and the locus tangent. T reaches zero where that
   ''' line is perpendicular to the locus, which is the closest locus point. When T turns positive,
   ''' the step is undone and the stride is divided by 4, for example 2000, then 500, then 125 K.
   ''' </summary>
   Shared Function CalcCT(ByVal sObs As String, ByVal xt As Single, ByVal yt As Single) As struct_ColorTemperature
      Dim tColorTemperature As struct_ColorTemperature
      Dim dd, aa, bb, cc, T, At, Bt, Denom, e As Single
      Dim X3(3) As Single
      Dim Y3(3) As Single
      dd = 1.0F - xt - yt
      aa = 4.0F * xt / (-2.0F * xt + 12.0F * yt + 3.0F)
      bb = 6.0F * yt / (-2.0F * xt + 12.0F * yt + 3.0F)
      Dim Y As Integer
      Dim I, K As Integer
      Dim chk As Boolean
      Dim IRunsum As Integer = 0
      Dim IRun As Integer = 0
      Dim ISum1 As Integer
      Y = 1
      cc = 2000.0F
      TC = -1200.0F
      T = 1000.0F
      Do
         ' The loop stops once the cosine is essentially zero; T starts at 1000 only so that the
         ' first pass runs.
         If Math.Abs(T) < 0.00001 Then Exit Do

         I = K + 1

         If Y = 1 Then
            If I > 5 Then cc = 5.0F
         End If

         TC += cc
         At = TC - 2.0F

         For K = 1 To 3
            TT = At + K
            GetxyPlanck(sObs, TT)
            Denom = -2.0F * xPLANCK + 12.0F * yPLANCK + 3.0F
            X3(K) = 4.0F * xPLANCK / Denom
            Y3(K) = 6.0F * yPLANCK / Denom
            If K = 2 Then
               Bt = xPLANCK
               dd = yPLANCK
            End If
         Next K

         dd = CType(Math.Sqrt((Y3(2) - bb) ^ 2 + (X3(2) - aa) ^ 2), Single)
         e = CType(Math.Sqrt((X3(3) - X3(1)) ^ 2 + (Y3(3) - Y3(1)) ^ 2), Single)
         T = (Y3(2) - bb) * (Y3(3) - Y3(1)) + (X3(2) - aa) * (X3(3) - X3(1))
         T = T / (dd * e)

         ' A zero length in the denominator gives infinity or NaN, which is counted as 0 here.
         chk = Single.IsInfinity(T) Or Single.IsNaN(T)
         If chk Then
            IRunsum = 0
         Else
            IRunsum = CInt(T)
         End If

         ' ISum1 counts consecutive passes whose cosine rounds to the same integer; more than 20
         ' such passes ends a search that does not reach the tolerance.
         If IRun = IRunsum Then
            ISum1 += 1
         Else
            ISum1 = 0
         End If

         IRun = IRunsum

         If ISum1 > 20 Then Exit Do

         If I = 1 Then
            ' A positive cosine at the first probe of 800 K sets U800 to -1, and the search keeps
            ' stepping upward without undoing that step.
            If T > 0.0F Then tColorTemperature.U800 = -1.0F
         Else
            If T > 0.0F Then
               Y = -1
               TC -= cc
               cc /= 4.0F
            End If
         End If
      Loop

      TC = CInt(TC)

      If TC > 25000.0F Then tColorTemperature.O25000 = True

      tColorTemperature.Tc = TC

      ' These hold the chromaticity from the last GetxyPlanck call, which is at TC+1 of the final
      ' pass.
      tColorTemperature.xPlanck = xPLANCK
      tColorTemperature.yPlanck = yPLANCK

      Dim DeltaUV As Single
      Dim a3, b3 As Single
      a3 = 4.0F * xPLANCK / (-2.0F * xPLANCK + 12.0F * yPLANCK + 3.0F)
      b3 = 6.0F * yPLANCK / (-2.0F * xPLANCK + 12.0F * yPLANCK + 3.0F)
      DeltaUV = CType(Math.Sqrt((aa - a3) ^ 2 + (bb - b3) ^ 2), Single)
      ' LIM05 marks a target that lies more than 0.05 from that locus point in u,v.
      If DeltaUV > 0.05 Then tColorTemperature.LIM05 = True

      CalcCT = tColorTemperature
   End Function

   ''' <summary>
   ''' Applies Planck's law over 0.360 to 0.780 µm in 1 nm steps, so CMF index aa is paired with
   ''' 360+aa nm and the CMF arrays need at least 421 entries. Constant factors are dropped because
   ''' only the normalized x and y are used; zPLANCK stays unnormalized.
   ''' </summary>
   Private Shared Sub GetxyPlanck(ByVal sObs As String, ByVal TT As Single)
      Dim tCMF As CMFCC.struct_CMF
      tCMF = CMFCC.CMF(sObs)
      'Results from Planck's Law
      Dim c2, exy, ExpTemp, SPD As Single
      Dim aa As Integer
      ' c2 here is the temperature divided by 14388 µm·K, so 1/(λ·c2) equals 14388/(λT), the
      ' exponent in Planck's law.
      c2 = TT / 14388.0F
      xPLANCK = 0.0F
      yPLANCK = 0.0F
      zPLANCK = 0.0F
      For aa = 0 To 420
         exy = CType((360 + aa) / 1000.0, Single)
         ExpTemp = CType(Math.Exp(1.0F / (exy * c2)) - 1.0, Single)
         SPD = CType(1.0 / Math.Pow(exy, 5.0) / ExpTemp, Single)
         xPLANCK = xPLANCK + SPD * tCMF.Xcmf(aa)
         yPLANCK = yPLANCK + SPD * tCMF.Ycmf(aa)
         zPLANCK = zPLANCK + SPD * tCMF.Zcmf(aa)
      Next aa
      Dim sum As Single
      sum = xPLANCK + yPLANCK + zPLANCK
      xPLANCK = xPLANCK / sum
      yPLANCK = yPLANCK / sum
   End Sub

End Class
