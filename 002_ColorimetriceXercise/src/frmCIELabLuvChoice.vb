''' <summary>
''' Lets the user pick a colour space with two radio buttons and a plane from a combo box, storing
''' each choice as a 0 or 1 code in CIES and CMBC. The show button closes this form and opens
''' whichever of four forms matches that pair of codes.
''' </summary>
Public Class frmCIELabLuvChoice
    Dim CMBC As Integer
    Dim CIES As Integer

    Private Sub frmCIELabLuvChoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShowIcon = False
        Me.ComboBoxPlane.SelectedItem = ComboBoxPlane.Items.Item(0)
    End Sub


    Private Sub ButtonShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Me.Close()
        ' If no radio button was ever checked, CIES keeps its default 0, so the Lab forms are
        ' chosen. A combo index outside 0 and 1 matches no branch and opens nothing.
        If CIES = 0 And CMBC = 0 Then
            Dim form1 As New frmCIELabstHAC
            form1.Show()
        ElseIf CIES = 0 And CMBC = 1 Then
            Dim form1 As New frmCIELabstLC
            form1.Show()
        ElseIf CIES = 1 And CMBC = 0 Then
            Dim form1 As New frmCIELuvstHAC
            form1.Show()
        ElseIf CIES = 1 And CMBC = 1 Then
            Dim form1 As New frmCIELuvstLC
            form1.Show()
        End If

    End Sub


    Private Sub ComboBoxPlane_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxPlane.SelectedIndexChanged

        CMBC = ComboBoxPlane.SelectedIndex

    End Sub

    ''' <summary>
    ''' Handles both buttons; if neither is checked, CIES keeps its earlier value.
    ''' </summary>
    Private Sub RBCIE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBLabst.CheckedChanged, RBLuvst.CheckedChanged
        If RBLabst.Checked Then
            CIES = 0
        ElseIf RBLuvst.Checked Then
            CIES = 1
        End If
    End Sub

End Class
