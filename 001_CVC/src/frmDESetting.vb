''' <summary>
''' A dialog that shows and edits weighting factors for the CMC, CIE94 and CIEDE2000 color
''' difference formulas. On load, it fills its text boxes from ColorSpace.DESetting. Saving writes
''' the text back through ColorSpace and reinitializes it. A flag records whether a save has
''' happened, and OK checks it before closing.
''' </summary>
Public Class frmDESetting

    Private Sub frmDESetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Monitor.AdjustForm(Me)
        CaricaInfo()

    End Sub
    ''' <summary>
    ''' The boxes start with the current ColorSpace.DESetting values, so the user edits the factors
    ''' already in use.
    ''' </summary>
    Private Sub CaricaInfo()

        txtCMCl.Text = ColorSpace.DESetting.CMCl
        txtCMCc.Text = ColorSpace.DESetting.CMCc

        txtCIE94kL.Text = ColorSpace.DESetting.CIE94kL
        txtCIE94kC.Text = ColorSpace.DESetting.CIE94kC
        txtCIE94kH.Text = ColorSpace.DESetting.CIE94kH

        txtCIEDE00kL.Text = ColorSpace.DESetting.CIEDE00kL
        txtCIEDE00kC.Text = ColorSpace.DESetting.CIEDE00kC
        txtCIEDE00kH.Text = ColorSpace.DESetting.CIEDE00kH

    End Sub
    ''' <summary>
    ''' Set on the first save and never cleared, so edits made after a save close without a prompt.
    ''' </summary>
    Dim Salvataggio As Boolean
    Dim INIZIO As Boolean
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Salvataggio = True
        SalvaInfo()
    End Sub
    Private Sub SalvaInfo()
        ' The raw text box strings are passed as they are. InitializeColorSpace is called only
        ' after the write, so it runs after the new factors are stored.
        ColorSpace.WriteDESetting(txtCMCl.Text, txtCMCc.Text, txtCIE94kL.Text, txtCIE94kC.Text, txtCIE94kH.Text, txtCIEDE00kL.Text, txtCIEDE00kC.Text, txtCIEDE00kH.Text)
        ColorSpace.InitializeColorSpace()
        MessageBox.Show("DE setting saved!", "", MessageBoxButtons.OK)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' OK asks for confirmation only when nothing has been saved since the form opened.
        ' Answering No keeps the form open.
        If Salvataggio = False Then
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to exit without saving?", "", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Cancel closes at once, without the unsaved-changes prompt that OK shows.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
