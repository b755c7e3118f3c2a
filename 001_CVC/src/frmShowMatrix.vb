''' <summary>
''' Dialog that shows the 3x3 XYZ-to-RGB matrix for the observer picked in a combo box and fills
''' nine text boxes whenever the choice changes; on load it selects the first item, which triggers
''' the first fill.
''' </summary>
Public Class frmShowMatrix

    Private Sub frmShowMatrix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdjustForm(Me)
        Me.ShowIcon = False

        AddHandler ButtonOK.Click, AddressOf frmClose
        ' Setting SelectedItem raises SelectedIndexChanged, so the boxes are filled on open; with
        ' an empty list Items(0) throws.
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)

    End Sub

    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged
        Dim mt As Single(,)
        Dim matrixName As String

        ' Several labels share one matrix name, e.g. "fund CIE" and "Stockman-Sharpe" both give
        ' "SS2 XYZ"; other labels pass through unchanged.
        Select Case ComboBoxOsservatore.Text
            Case "VOS"
                matrixName = "VOS XYZ"
            Case "Stockman-Sharpe", "fund CIE"
                matrixName = "SS2 XYZ"
            Case "Stockman-Sharpe 10°", "fund CIE 10°"
                matrixName = "SS10 XYZ"
            Case Else
                matrixName = ComboBoxOsservatore.Text
        End Select

        mt = Matrix.MatrixXYZToRGB(matrixName)

        ' The first index picks the X/Y/Z row and the second the R/G/B column, so mt(1, 2) fills
        ' txtYB.
        txtXR.Text = mt(0, 0).ToString
        txtXG.Text = mt(0, 1).ToString
        txtXB.Text = mt(0, 2).ToString
        txtYR.Text = mt(1, 0).ToString
        txtYG.Text = mt(1, 1).ToString
        txtYB.Text = mt(1, 2).ToString
        txtZR.Text = mt(2, 0).ToString
        txtZG.Text = mt(2, 1).ToString
        txtZB.Text = mt(2, 2).ToString

    End Sub

End Class
