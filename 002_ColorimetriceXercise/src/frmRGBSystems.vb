''' <summary>
''' Controls, their defaults and the form layout are set in InitializeComponent.
''' </summary>
Public Class frmRGBSystems


    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click


    End Sub

End Class
