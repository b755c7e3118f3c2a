''' <summary>
''' Lets the user edit the measured colour of eight inks (C, M, Y, R, G, B, K and W), each as three
''' components in one of six colour spaces, and save them through ScreenPlatePrinting.UserInkSPP.
''' The caller passes a struct_UserInk to InitializeUserInks, which fills the 24 text boxes and
''' stores the colour space index iCS. The Load handler then reads iCS to check the matching radio
''' button. The radio handler relabels every component and keeps iCS and sqlCS in step, so the save
''' writes the space that is shown together with the typed values. The Salvataggio flag decides
''' whether OK asks before closing.
''' </summary>
Public Class frmUserInks

    Dim iObs As Integer
    Dim iIll As Integer

    ''' <summary>
    ''' sCS holds the Text of the radio button that last raised CheckedChanged. iCS holds the colour
    ''' space index 0 to 5, using the same numbering in Load, in the radio handler and in the save.
    ''' </summary>
    Dim sCS As String, iCS As String
    ''' <summary>
    ''' Observer text passed to WriteUserInk. It is assigned only inside SalvaInfo.
    ''' </summary>
    Dim sqlObs As String
    ''' <summary>
    ''' Colour space tag sent to WriteUserInk together with iCS. It is set in Load and in the radio
    ''' handler, and each case pairs one index with one tag.
    ''' </summary>
    Dim sqlCS As String

    ''' <summary>
    ''' Becomes True after the first Save click and is never reset, so OK stops asking even if
    ''' fields are edited after saving.
    ''' </summary>
    Dim Salvataggio As Boolean

    Dim INIZIO As Boolean

    Private Sub frmUserInks_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.ShowIcon = False

        INIZIO = True

        ' Turns the stored index into a checked radio button and its tag, for example 2 gives
        ' RBLabstar and "CIELAB". An index outside 0 to 5 matches no case, leaving the designer's
        ' radio state and sqlCS unset.
        Select Case iCS
            Case 0
                RBXYZ.Checked = True
                sqlCS = "XYZ"
            Case 1
                RBxyY.Checked = True
                sqlCS = "xyY"
            Case 2
                RBLabstar.Checked = True
                sqlCS = "CIELAB"
            Case 3
                RBLuvstar.Checked = True
                sqlCS = "CIELUV"
            Case 4
                RBLHabCabstar.Checked = True
                sqlCS = "LHABCAB"
            Case 5
                RBLHuvCuvstar.Checked = True
                sqlCS = "LHUVCUV"
        End Select

    End Sub

    ''' <summary>
    ''' Must run before the form is shown, because Load reads the iCS set here. Component 1, 2 and 3
    ''' of each ink go to the Pv, Sv and Tv boxes of that ink's row.
    ''' </summary>
    Public Sub InitializeUserInks(ByVal UICS As ScreenPlatePrinting.UserInkSPP.struct_UserInk)
        iObs = UICS.iObs
        iIll = UICS.iIll
        iCS = UICS.iCspace

        txtPvC.Text = UICS.C1
        txtSvC.Text = UICS.C2
        txtTvC.Text = UICS.C3

        txtPvM.Text = UICS.M1
        txtSvM.Text = UICS.M2
        txtTvM.Text = UICS.M3

        txtPvY.Text = UICS.Y1
        txtSvY.Text = UICS.Y2
        txtTvY.Text = UICS.Y3

        txtPvR.Text = UICS.R1
        txtSvR.Text = UICS.R2
        txtTvR.Text = UICS.R3

        txtPvG.Text = UICS.G1
        txtSvG.Text = UICS.G2
        txtTvG.Text = UICS.G3

        txtPvB.Text = UICS.B1
        txtSvB.Text = UICS.B2
        txtTvB.Text = UICS.B3

        txtPvK.Text = UICS.K1
        txtSvK.Text = UICS.K2
        txtTvK.Text = UICS.K3

        txtPvW.Text = UICS.W1
        txtSvW.Text = UICS.W2
        txtTvW.Text = UICS.W3

    End Sub

    ''' <summary>
    ''' Shared by all six colour space buttons and chosen by the button's Text, so the Case strings
    ''' must match those captions exactly. Unmatched text changes nothing. It does not test Checked,
    ''' so it also runs for the button being cleared, and the values left are from whichever call
    ''' comes last.
    ''' </summary>
    Private Sub RBValIngr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBxyY.CheckedChanged, RBXYZ.CheckedChanged, RBLHuvCuvstar.CheckedChanged, RBLHabCabstar.CheckedChanged, RBLuvstar.CheckedChanged, RBLabstar.CheckedChanged
        Dim rbSender As RadioButton = CType(sender, RadioButton)
        sCS = rbSender.Text

        'imposta le etichette e prepara la variabile di controllo del colorspace
        Select Case sCS
            ' Each case sets the same three labels on all eight ink rows and ends by setting
            ' sqlCS. For example, choosing "L*a*b*" gives iCS 2, labels L*, a* and b*, and sqlCS
            ' "CIELAB".
            Case "XYZ"
                iCS = 0
                lblPvC.Text = "X"
                lblSvC.Text = "Y"
                lblTvC.Text = "Z"
                lblPvM.Text = "X"
                lblSvM.Text = "Y"
                lblTvM.Text = "Z"
                lblPvY.Text = "X"
                lblSvY.Text = "Y"
                lblTvY.Text = "Z"
                lblPvR.Text = "X"
                lblSvR.Text = "Y"
                lblTvR.Text = "Z"
                lblPvG.Text = "X"
                lblSvG.Text = "Y"
                lblTvG.Text = "Z"
                lblPvB.Text = "X"
                lblSvB.Text = "Y"
                lblTvB.Text = "Z"
                lblPvK.Text = "X"
                lblSvK.Text = "Y"
                lblTvK.Text = "Z"
                lblPvW.Text = "X"
                lblSvW.Text = "Y"
                lblTvW.Text = "Z"
                sqlCS = "XYZ"

            Case "xyY"
                iCS = 1
                lblPvC.Text = "x"
                lblSvC.Text = "y"
                lblTvC.Text = "Y"
                lblPvM.Text = "x"
                lblSvM.Text = "y"
                lblTvM.Text = "Y"
                lblPvY.Text = "x"
                lblSvY.Text = "y"
                lblTvY.Text = "Y"
                lblPvR.Text = "x"
                lblSvR.Text = "y"
                lblTvR.Text = "Y"
                lblPvG.Text = "x"
                lblSvG.Text = "y"
                lblTvG.Text = "Y"
                lblPvB.Text = "x"
                lblSvB.Text = "y"
                lblTvB.Text = "Y"
                lblPvK.Text = "x"
                lblSvK.Text = "y"
                lblTvK.Text = "Y"
                lblPvW.Text = "x"
                lblSvW.Text = "y"
                lblTvW.Text = "Y"
                sqlCS = "xyY"

            Case "L*a*b*"
                iCS = 2
                lblPvC.Text = "L*"
                lblSvC.Text = "a*"
                lblTvC.Text = "b*"
                lblPvM.Text = "L*"
                lblSvM.Text = "a*"
                lblTvM.Text = "b*"
                lblPvY.Text = "L*"
                lblSvY.Text = "a*"
                lblTvY.Text = "b*"
                lblPvR.Text = "L*"
                lblSvR.Text = "a*"
                lblTvR.Text = "b*"
                lblPvG.Text = "L*"
                lblSvG.Text = "a*"
                lblTvG.Text = "b*"
                lblPvB.Text = "L*"
                lblSvB.Text = "a*"
                lblTvB.Text = "b*"
                lblPvK.Text = "L*"
                lblSvK.Text = "a*"
                lblTvK.Text = "b*"
                lblPvW.Text = "L*"
                lblSvW.Text = "a*"
                lblTvW.Text = "b*"
                sqlCS = "CIELAB"

            Case "L*u*v*"
                iCS = 3
                lblPvC.Text = "L*"
                lblSvC.Text = "u*"
                lblTvC.Text = "v*"
                lblPvM.Text = "L*"
                lblSvM.Text = "u*"
                lblTvM.Text = "v*"
                lblPvY.Text = "L*"
                lblSvY.Text = "u*"
                lblTvY.Text = "v*"
                lblPvR.Text = "L*"
                lblSvR.Text = "u*"
                lblTvR.Text = "v*"
                lblPvG.Text = "L*"
                lblSvG.Text = "u*"
                lblTvG.Text = "v*"
                lblPvB.Text = "L*"
                lblSvB.Text = "u*"
                lblTvB.Text = "v*"
                lblPvK.Text = "L*"
                lblSvK.Text = "u*"
                lblTvK.Text = "v*"
                lblPvW.Text = "L*"
                lblSvW.Text = "u*"
                lblTvW.Text = "v*"
                sqlCS = "CIELUV"

            ' The hue label goes on the second column and the chroma label on the third, so values
            ' must be typed in that order for the polar spaces.
            Case "L*habCab*"
                iCS = 4
                lblPvC.Text = "L*"
                lblSvC.Text = "hab"
                lblTvC.Text = "Cab*"
                lblPvM.Text = "L*"
                lblSvM.Text = "hab"
                lblTvM.Text = "Cab*"
                lblPvY.Text = "L*"
                lblSvY.Text = "hab"
                lblTvY.Text = "Cab*"
                lblPvR.Text = "L*"
                lblSvR.Text = "hab"
                lblTvR.Text = "Cab*"
                lblPvG.Text = "L*"
                lblSvG.Text = "hab"
                lblTvG.Text = "Cab*"
                lblPvB.Text = "L*"
                lblSvB.Text = "hab"
                lblTvB.Text = "Cab*"
                lblPvK.Text = "L*"
                lblSvK.Text = "hab"
                lblTvK.Text = "Cab*"
                lblPvW.Text = "L*"
                lblSvW.Text = "hab"
                lblTvW.Text = "Cab*"
                sqlCS = "LHABCAB"

            Case "L*huvCuv*"
                iCS = 5
                lblPvC.Text = "L*"
                lblSvC.Text = "huv"
                lblTvC.Text = "Cuv*"
                lblPvM.Text = "L*"
                lblSvM.Text = "huv"
                lblTvM.Text = "Cuv*"
                lblPvY.Text = "L*"
                lblSvY.Text = "huv"
                lblTvY.Text = "Cuv*"
                lblPvR.Text = "L*"
                lblSvR.Text = "huv"
                lblTvR.Text = "Cuv*"
                lblPvG.Text = "L*"
                lblSvG.Text = "huv"
                lblTvG.Text = "Cuv*"
                lblPvB.Text = "L*"
                lblSvB.Text = "huv"
                lblTvB.Text = "Cuv*"
                lblPvK.Text = "L*"
                lblSvK.Text = "huv"
                lblTvK.Text = "Cuv*"
                lblPvW.Text = "L*"
                lblSvW.Text = "huv"
                lblTvW.Text = "Cuv*"
                sqlCS = "LHUVCUV"

        End Select

    End Sub

    Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If INIZIO = False Then

        End If

    End Sub

    ''' <summary>
    ''' The flag is set before saving, so the OK prompt is skipped from now on.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Salvataggio = True
        SalvaInfo()
    End Sub

    ''' <summary>
    ''' Sends the current colour space and the 24 component texts, in ink order C, M, Y, R, G, B, K,
    ''' W with three components each, exactly as typed. No parsing or range check happens here. The
    ''' observer and illuminant values are fixed and not taken from iObs or iIll.
    ''' </summary>
    Private Sub SalvaInfo()

        sqlObs = "CIE ''31"

        ScreenPlatePrinting.UserInkSPP.WriteUserInk(sqlObs, CStr(0), "D50", CStr(3), sqlCS, iCS, txtPvC.Text, txtSvC.Text, txtTvC.Text, _
                                                                                            txtPvM.Text, txtSvM.Text, txtTvM.Text, _
                                                                                            txtPvY.Text, txtSvY.Text, txtTvY.Text, _
                                                                                            txtPvR.Text, txtSvR.Text, txtTvR.Text, _
                                                                                            txtPvG.Text, txtSvG.Text, txtTvG.Text, _
                                                                                            txtPvB.Text, txtSvB.Text, txtTvB.Text, _
                                                                                            txtPvK.Text, txtSvK.Text, txtTvK.Text, _
                                                                                            txtPvW.Text, txtSvW.Text, txtTvW.Text)

        ' Runs only after WriteUserInk has returned, and before the confirmation message is shown.
        ScreenPlatePrinting.UserInkSPP.InitializeUserInkSPP()
        MessageBox.Show("User ink setting saved!", "", MessageBoxButtons.OK)
    End Sub

    ''' <summary>
    ''' Before any save, OK asks for confirmation. No leaves the form open with its edits, and Yes
    ''' closes it. After a save, OK closes at once.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If Salvataggio = False Then
            Dim mb As DialogResult
            mb = MessageBox.Show("Are you sure you want to exit without saving?", "", MessageBoxButtons.YesNo)

            If mb = Windows.Forms.DialogResult.Yes Then Close()
        Else

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes at once without asking, discarding any unsaved edits, unlike OK.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
