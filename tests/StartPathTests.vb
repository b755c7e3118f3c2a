Imports ColorimetriceXercise

Public Class StartPathTests

    <Fact>
    Public Sub LoadCVCEnablesTheMenuAndOpensAnExercise()
        Dim frm = StartPath.Main()
        ' Every top menu item is expected to be enabled after Main, which builds the shared main
        ' window and runs LoadCVC only once.
        Assert.All(frm.MainMenuStrip.Items.Cast(Of ToolStripItem), Sub(m) Assert.True(m.Enabled))
        StartPath.ClickMenu("Colour atlases", "Munsell atlas")
        ' OpenForm pumps pending messages first, so the atlas window's Load has run before Visible
        ' is checked.
        Dim Atlas = StartPath.OpenForm(Of frmMunsellAtlas)()
        Assert.True(Atlas.Visible)
        Atlas.Close()
    End Sub

End Class
