' Shows and saves a monitor's chromaticity settings as 56 x/y text boxes, in seven groups of red,
' green, blue and white pairs, plus a model name. On load, and after each monitor switch,
' CaricaInfo copies the values from f.Phosphores and f.Model into the boxes. Save sends every
' box's text to WriteMonitorPhosphores and WriteMonitorModel, then calls InitializeMonitor and
' BuildAllMatrix. Three fields shared by the handlers decide two things: whether closing asks for
' confirmation, and which combo entry Cancel restores.
Option Explicit On

Public Class frmSetupMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only between a Save click and the next edit or monitor switch; cmdOK_Click reads it to
    ''' decide whether to ask before closing.
    ''' </summary>
    Private Salvataggio As Boolean
    ''' <summary>
    ''' Stays False until the first CaricaInfo finishes, so combo selection changes made while the
    ''' form is being filled are not treated as user switches.
    ''' </summary>
    Private INIZIO As Boolean
    ''' <summary>
    ''' Combo index to fall back to on Cancel or on leaving without saving; it is set at load and
    ''' again after each save.
    ''' </summary>
    Private MUI As Integer

    ''' <summary>
    ''' AdjustForm runs first so the form is adjusted before any values are loaded into it.
    ''' </summary>
    Private Sub frmMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call AdjustForm(Me)
        Me.ShowIcon = False
        ' Captured before CaricaInfo, so a later monitor switch does not move this restore point.
        MUI = f.ComboIndex
        Call CaricaInfo()
    End Sub

    ''' <summary>
    ''' Fills every box from f.Phosphores. Each assignment raises TextChanged, which clears
    ''' Salvataggio, so a reload always counts as unsaved.
    ''' </summary>
    Private Sub CaricaInfo()
        txtxRCIE31.Text = f.Phosphores.xRCIE31
        txtyRCIE31.Text = f.Phosphores.yRCIE31
        txtxGCIE31.Text = f.Phosphores.xGCIE31
        txtyGCIE31.Text = f.Phosphores.yGCIE31
        txtxBCIE31.Text = f.Phosphores.xBCIE31
        txtyBCIE31.Text = f.Phosphores.yBCIE31
        txtxWCIE31.Text = f.Phosphores.xWCIE31
        txtyWCIE31.Text = f.Phosphores.yWCIE31

        txtxRCIE64.Text = f.Phosphores.xRCIE64
        txtyRCIE64.Text = f.Phosphores.yRCIE64
        txtxGCIE64.Text = f.Phosphores.xGCIE64
        txtyGCIE64.Text = f.Phosphores.yGCIE64
        txtxBCIE64.Text = f.Phosphores.xBCIE64
        txtyBCIE64.Text = f.Phosphores.yBCIE64
        txtxWCIE64.Text = f.Phosphores.xWCIE64
        txtyWCIE64.Text = f.Phosphores.yWCIE64

        txtxRCIESDO31.Text = f.Phosphores.xRCIESDO31
        txtyRCIESDO31.Text = f.Phosphores.yRCIESDO31
        txtxGCIESDO31.Text = f.Phosphores.xGCIESDO31
        txtyGCIESDO31.Text = f.Phosphores.yGCIESDO31
        txtxBCIESDO31.Text = f.Phosphores.xBCIESDO31
        txtyBCIESDO31.Text = f.Phosphores.yBCIESDO31
        txtxWCIESDO31.Text = f.Phosphores.xWCIESDO31
        txtyWCIESDO31.Text = f.Phosphores.yWCIESDO31

        txtxRCIESDO64.Text = f.Phosphores.xRCIESDO64
        txtyRCIESDO64.Text = f.Phosphores.yRCIESDO64
        txtxGCIESDO64.Text = f.Phosphores.xGCIESDO64
        txtyGCIESDO64.Text = f.Phosphores.yGCIESDO64
        txtxBCIESDO64.Text = f.Phosphores.xBCIESDO64
        txtyBCIESDO64.Text = f.Phosphores.yBCIESDO64
        txtxWCIESDO64.Text = f.Phosphores.xWCIESDO64
        txtyWCIESDO64.Text = f.Phosphores.yWCIESDO64

        txtxRVOS.Text = f.Phosphores.xRVOS
        txtyRVOS.Text = f.Phosphores.yRVOS
        txtxGVOS.Text = f.Phosphores.xGVOS
        txtyGVOS.Text = f.Phosphores.yGVOS
        txtxBVOS.Text = f.Phosphores.xBVOS
        txtyBVOS.Text = f.Phosphores.yBVOS
        txtxWVOS.Text = f.Phosphores.xWVOS
        txtyWVOS.Text = f.Phosphores.yWVOS

        txtxRSS2.Text = f.Phosphores.xRSS2
        txtyRSS2.Text = f.Phosphores.yRSS2
        txtxGSS2.Text = f.Phosphores.xGSS2
        txtyGSS2.Text = f.Phosphores.yGSS2
        txtxBSS2.Text = f.Phosphores.xBSS2
        txtyBSS2.Text = f.Phosphores.yBSS2
        txtxWSS2.Text = f.Phosphores.xWSS2
        txtyWSS2.Text = f.Phosphores.yWSS2

        txtxRSS10.Text = f.Phosphores.xRSS10
        txtyRSS10.Text = f.Phosphores.yRSS10
        txtxGSS10.Text = f.Phosphores.xGSS10
        txtyGSS10.Text = f.Phosphores.yGSS10
        txtxBSS10.Text = f.Phosphores.xBSS10
        txtyBSS10.Text = f.Phosphores.yBSS10
        txtxWSS10.Text = f.Phosphores.xWSS10
        txtyWSS10.Text = f.Phosphores.yWSS10

        ' On the first call INIZIO is still False, so any SelectedIndexChanged raised by this
        ' assignment is ignored by the handler's guard.
        ComboMonitor.SelectedItem = ComboMonitor.Items(f.ComboIndex)

        ' For the sRGB entry the coordinate group and model panel are hidden and a note is shown;
        ' any other entry shows the values and the model text.
        If ComboMonitor.Text = "sRGB" Then
            GroupBoxValori.Visible = False
            lblNote.Visible = True
            PanelModel.Visible = False
        Else
            GroupBoxValori.Visible = True
            lblNote.Visible = False
            txtModel.Text = f.Model
            PanelModel.Visible = True
        End If

        ' Set only at the end, so the combo assignment above cannot start a reload during the
        ' initial fill.
        INIZIO = True
    End Sub

    ''' <summary>
    ''' Ignored until INIZIO is True. After that, each user switch runs ChangeMonitor and
    ''' GetMonitorData for the chosen entry before the boxes are refreshed from f.
    ''' </summary>
    Private Sub ComboMonitor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboMonitor.SelectedIndexChanged
        If INIZIO Then
            Salvataggio = False
            ' Order matters: the boxes are refreshed only after both calls, so they show the new
            ' entry's data. Reversing the steps would show the previous monitor's values.
            Call ChangeMonitor(ComboMonitor.Text)
            Call GetMonitorData()
            Call CaricaInfo()
        End If
    End Sub

    ''' <summary>
    ''' One handler covers all 56 coordinate boxes and the model box; any change to any of them
    ''' marks the form as unsaved.
    ''' </summary>
    Private Sub txtValori_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            txtxRCIE31.TextChanged, txtyRCIE31.TextChanged, txtxGCIE31.TextChanged, txtyGCIE31.TextChanged, _
            txtxBCIE31.TextChanged, txtyBCIE31.TextChanged, txtxWCIE31.TextChanged, txtyWCIE31.TextChanged, _
            txtxRCIE64.TextChanged, txtyRCIE64.TextChanged, txtxGCIE64.TextChanged, txtyGCIE64.TextChanged, _
            txtxBCIE64.TextChanged, txtyBCIE64.TextChanged, txtxWCIE64.TextChanged, txtyWCIE64.TextChanged, _
            txtxRCIESDO31.TextChanged, txtyRCIESDO31.TextChanged, txtxGCIESDO31.TextChanged, txtyGCIESDO31.TextChanged, _
            txtxBCIESDO31.TextChanged, txtyBCIESDO31.TextChanged, txtxWCIESDO31.TextChanged, txtyWCIESDO31.TextChanged, _
            txtxRCIESDO64.TextChanged, txtyRCIESDO64.TextChanged, txtxGCIESDO64.TextChanged, txtyGCIESDO64.TextChanged, _
            txtxBCIESDO64.TextChanged, txtyBCIESDO64.TextChanged, txtxWCIESDO64.TextChanged, txtyWCIESDO64.TextChanged, _
            txtxRVOS.TextChanged, txtyRVOS.TextChanged, txtxGVOS.TextChanged, txtyGVOS.TextChanged, _
            txtxBVOS.TextChanged, txtyBVOS.TextChanged, txtxWVOS.TextChanged, txtyWVOS.TextChanged, _
            txtxRSS2.TextChanged, txtyRSS2.TextChanged, txtxGSS2.TextChanged, txtyGSS2.TextChanged, _
            txtxBSS2.TextChanged, txtyBSS2.TextChanged, txtxWSS2.TextChanged, txtyWSS2.TextChanged, _
            txtxRSS10.TextChanged, txtyRSS10.TextChanged, txtxGSS10.TextChanged, txtyGSS10.TextChanged, _
            txtxBSS10.TextChanged, txtyBSS10.TextChanged, txtxWSS10.TextChanged, txtyWSS10.TextChanged, _
            txtModel.TextChanged
        Salvataggio = False
    End Sub

    ''' <summary>
    ''' Salvataggio is set before SalvaInfo. SalvaInfo changes no text box, so the flag stays True
    ''' until a later edit or switch.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Salvataggio = True
        Call SalvaInfo()
        ' Makes the entry just saved the new restore point. For example, after switching from
        ' index 2 to 4 and saving, Cancel restores 4, not 2.
        MUI = f.ComboIndex
    End Sub

    Private Sub SalvaInfo()
        ' For sRGB nothing is written, because its values are hidden. InitializeMonitor and
        ' BuildAllMatrix still run, and the confirmation message is still shown.
        If ComboMonitor.Text <> "sRGB" Then
            ' The texts are passed as typed, with no parsing or range checks here. Argument order
            ' follows the groups above: red, green, blue and white x/y for each group in turn.
            WriteMonitorPhosphores(txtxRCIE31.Text, txtyRCIE31.Text, _
                                    txtxGCIE31.Text, txtyGCIE31.Text, _
                                    txtxBCIE31.Text, txtyBCIE31.Text, _
                                    txtxWCIE31.Text, txtyWCIE31.Text, _
                                    txtxRCIE64.Text, txtyRCIE64.Text, _
                                    txtxGCIE64.Text, txtyGCIE64.Text, _
                                    txtxBCIE64.Text, txtyBCIE64.Text, _
                                    txtxWCIE64.Text, txtyWCIE64.Text, _
                                    txtxRCIESDO31.Text, txtyRCIESDO31.Text, _
                                    txtxGCIESDO31.Text, txtyGCIESDO31.Text, _
                                    txtxBCIESDO31.Text, txtyBCIESDO31.Text, _
                                    txtxWCIESDO31.Text, txtyWCIESDO31.Text, _
                                    txtxRCIESDO64.Text, txtyRCIESDO64.Text, _
                                    txtxGCIESDO64.Text, txtyGCIESDO64.Text, _
                                    txtxBCIESDO64.Text, txtyBCIESDO64.Text, _
                                    txtxWCIESDO64.Text, txtyWCIESDO64.Text, _
                                    txtxRVOS.Text, txtyRVOS.Text, _
                                    txtxGVOS.Text, txtyGVOS.Text, _
                                    txtxBVOS.Text, txtyBVOS.Text, _
                                    txtxWVOS.Text, txtyWVOS.Text, _
                                    txtxRSS2.Text, txtyRSS2.Text, _
                                    txtxGSS2.Text, txtyGSS2.Text, _
                                    txtxBSS2.Text, txtyBSS2.Text, _
                                    txtxWSS2.Text, txtyWSS2.Text, _
                                    txtxRSS10.Text, txtyRSS10.Text, _
                                    txtxGSS10.Text, txtyGSS10.Text, _
                                    txtxBSS10.Text, txtyBSS10.Text, _
                                    txtxWSS10.Text, txtyWSS10.Text)

            WriteMonitorModel(txtModel.Text)
        End If

        ' Runs after the writes, so the monitor setup and the matrices are rebuilt from the data
        ' just saved.
        Call InitializeMonitor()
        Call BuildAllMatrix()

        MessageBox.Show("Monitor data saved!", "", MessageBoxButtons.OK)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Salvataggio is cleared by any later edit or monitor switch, so those prompt again.
        If Salvataggio = False Then
            ' Leaving without saving needs an explicit Yes; No keeps the dialog open with the
            ' edits in place.
            Dim MessageBoxButton As DialogResult
            MessageBoxButton = MessageBox.Show("Are you sure you want to exit without saving?", "", MessageBoxButtons.YesNo)

            If MessageBoxButton = Windows.Forms.DialogResult.Yes Then
                Me.Close()
                ComboMonitor.SelectedItem = ComboMonitor.Items(MUI)
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes without any check, whatever Salvataggio holds, and sets the combo back to the MUI
    ''' entry.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        ComboMonitor.SelectedItem = ComboMonitor.Items(MUI)
    End Sub

    ''' <summary>
    ''' Inside each Using block the local f shadows the outer f, and the modal form is disposed once
    ''' ShowDialog returns.
    ''' </summary>
    Private Sub ButtonShowMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowMatrix.Click
        Using f As New frmShowMatrix
            f.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonShowSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowSettings.Click
        Using f As New frmShowSettings
            f.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonShowGamut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowGamut.Click
        Using f As New frmShowGamut
            f.ShowDialog()
        End Using
    End Sub

End Class
