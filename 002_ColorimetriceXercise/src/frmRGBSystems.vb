''' <summary>
''' Controls, their defaults and the form layout are set in InitializeComponent.
''' </summary>
Public Class frmRGBSystems

    ''' <summary>
    ''' Reference white for the chosen observer and illuminant, refreshed on each calculation and
    ''' passed on to frmColor by ButtonColore_Click.
    ''' </summary>
    Private RWv As CVC.ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' XYZ result of the last calculation; ButtonColore_Click reads it after calling
    ''' ButtonCalcola_Click.
    ''' </summary>
    Private XYZCol As CVC.ColorSpace.struct_XYZ
    ''' <summary>
    ''' Observer text from the combo box, passed to every library conversion so they all use the
    ''' same observer.
    ''' </summary>
    Private sOss As String
    Private FromIngr As String 'From which space input

    Private Sub frmRGBSystems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        ShowIcon = False
        'ask for light (reference whites), as frmCIESystems does: 
        CVC.CVCCommonRoutines.ComboBoxAddListRW(cmbIlluminant)
        ' Choosing the first observer raises SelectedIndexChanged, so the subscript labels start
        ' in step with the combo box.
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)
        ListViewRGB.View = View.Details
        ' Matches RBLabstar, checked at design time before its text is set.
        FromIngr = "L*a*b*"
    End Sub

    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        ' The same library calls as frmCIESystems' Data enter; CSng throws on empty or non-numeric text.
        sOss = ComboBoxOsservatore.Text
        ' The white's XYZ, read into N on the next line, is the normalising white for the Lab and
        ' Luv conversions and for RGBFactor.
        RWv = CVC.ReferenceWhite.ReferenceWhite(sOss, cmbIlluminant.Text)
        Dim N As CVC.ColorSpace.struct_XYZ = RWv.CIEColorSystems.XYZ
        Dim v1 As Single = CSng(txtPv.Text), v2 As Single = CSng(txtSv.Text), v3 As Single = CSng(txtTv.Text)
        ' If FromIngr matches no case, XYZCol keeps its value from the previous calculation. The
        ' polar forms are first turned into their Cartesian Lab or Luv values, then follow the
        ' same path.
        Select Case FromIngr
            Case "XYZ" : XYZCol.X = v1 : XYZCol.Y = v2 : XYZCol.Z = v3
            Case "xyY" : XYZCol = CVC.ColorSpace.ConvertxyYToXYZ(v1, v2, v3)
            Case "L*a*b*" : XYZCol = CVC.ColorSpace.ConvertLabstarToXYZ(sOss, v1, v2, v3, N.X, N.Y, N.Z)
            Case "L*u*v*" : XYZCol = CVC.ColorSpace.ConvertLuvstarToXYZ(sOss, v1, v2, v3, N.X, N.Y, N.Z)
            Case "L*habCab*"
                Dim lab As CVC.ColorSpace.struct_Labstar = CVC.ColorSpace.ConvertLHabCabstarToLabstar(v1, v2, v3)
                XYZCol = CVC.ColorSpace.ConvertLabstarToXYZ(sOss, lab.Lstar, lab.astar, lab.bstar, N.X, N.Y, N.Z)
            Case "L*huvCuv*"
                Dim Luv As CVC.ColorSpace.struct_Luvstar = CVC.ColorSpace.ConvertLHuvCuvstarToLuvstar(v1, v2, v3)
                XYZCol = CVC.ColorSpace.ConvertLuvstarToXYZ(sOss, Luv.Lstar, Luv.ustar, Luv.vstar, N.X, N.Y, N.Z)
        End Select
        ' Every input space ends in XYZ, so this single conversion to monitor RGB, scaled by a
        ' factor built from the same white, serves all six cases.
        Dim RGBCol As CVC.ColorSpace.struct_RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(sOss, XYZCol.X, XYZCol.Y, XYZCol.Z, CVC.ColorSpace.RGBFactor(sOss, N.X, N.Y, N.Z))
        ' Color.FromArgb accepts only components from 0 to 255, so the library's RGB values must
        ' already lie in that range.
        PictureBoxColore.BackColor = System.Drawing.Color.FromArgb(RGBCol.R, RGBCol.G, RGBCol.B)
        ' A colour the monitor cannot show is flagged by the marker over the swatch.
        SimColore.BackColor = PictureBoxColore.BackColor : SimColore.Visible = RGBCol.Faked
        ColumnValore.Text = CVC.Monitor.f.Type
        ' Clearing first keeps the list at three rows, R, G and B, however many times the button
        ' is pressed.
        ListViewRGB.Items.Clear()
        ListViewRGB.Items.Add("R").SubItems.Add(CStr(RGBCol.R))
        ListViewRGB.Items.Add("G").SubItems.Add(CStr(RGBCol.G))
        ListViewRGB.Items.Add("B").SubItems.Add(CStr(RGBCol.B))
    End Sub

    Private Sub ButtonColore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColore.Click
        ' Recalculating first makes sOss, RWv and XYZCol match the current inputs. If the
        ' conversion throws, the dialog is never opened.
        ButtonCalcola_Click(sender, e)
        Dim frmC As New CVC.frmColor
        frmC.ShowXYZ = True
        frmC.ShowLABLUV = True
        frmC.Showuv = True
        frmC.ShowLightSource = True
        frmC.InitializefrmColor(sOss, RWv, XYZCol)
        frmC.ShowDialog()
    End Sub

    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged
        ' The subscript 10 marks the CIE '64 values, as in frmCIESystems.
        pendice1.Visible = (ComboBoxOsservatore.Text = "CIE '64") : pendice2.Visible = pendice1.Visible : pendice3.Visible = pendice1.Visible
    End Sub

    Private Sub RBValIngr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBXYZ.CheckedChanged, RBxyY.CheckedChanged, RBLabstar.CheckedChanged, RBLuvstar.CheckedChanged, RBLHabCabstar.CheckedChanged, RBLHuvCuv.CheckedChanged
        ' The button text is the key for ButtonCalcola_Click, as in frmCIESystems.
        FromIngr = CType(sender, System.Windows.Forms.RadioButton).Text
        ' Only the labels change here. The text boxes keep their values, and those values are read
        ' in the new space on the next calculation.
        Select Case FromIngr
            Case "XYZ" : lblPv.Text = "X" : lblSv.Text = "Y" : lblTv.Text = "Z"
            Case "xyY" : lblPv.Text = "x" : lblSv.Text = "y" : lblTv.Text = "Y"
            Case "L*a*b*" : lblPv.Text = "L*" : lblSv.Text = "a*" : lblTv.Text = "b*"
            Case "L*u*v*" : lblPv.Text = "L*" : lblSv.Text = "u*" : lblTv.Text = "v*"
            Case "L*habCab*" : lblPv.Text = "L*" : lblSv.Text = "hab" : lblTv.Text = "Cab*"
            Case "L*huvCuv*" : lblPv.Text = "L*" : lblSv.Text = "huv" : lblTv.Text = "Cuv*"
        End Select
    End Sub

End Class
