' Runs the one-time start-up of the color library. A load form tracks a fixed sequence of module
' initializers on a 0–300 progress bar. When the sequence finishes, the caller's form is stored in
' the shared frmC. All steps run on the calling thread, so the load form repaints only when it is
' refreshed. The DIN, FarnsworthTest and NCS initializers call into ColorSpace and ReferenceWhite,
' which are set up earlier in this sequence, so keep that order when adding or moving steps.
Imports System.Windows.Forms

Public Class CVC
    Private Shared WithEvents TGC As System.Timers.Timer
    Friend Shared WithEvents frmC As Form

    Public Shared Sub initializeCVC(ByVal frmCaller As Form, ByVal bShowLoad As Boolean)

        Application.EnableVisualStyles()

        ' The load form is always built and updated; bShowLoad only decides whether it becomes
        ' visible, and it is closed at the end either way.
        Dim frm As New frmCVCLoad

        If bShowLoad = True Then
            frm.Show()
        End If
        frm.ProgressBar1.Maximum = 300
        frm.ProgressBar1.Value = 0

        frm.lblLoad.Text = "Configuration"
        ' Refresh repaints at once; without it the new label text would not appear while the
        ' initializers block the thread.
        frm.Refresh()

        Monitor.InitializeMonitor()
        frm.ProgressBar1.Value = 10

        Matrix.InitializeMatrix()
        frm.ProgressBar1.Value = 20

        frm.lblLoad.Text = "Data"
        frm.Refresh()

        ColorSpace.InitializeColorSpace()
        frm.ProgressBar1.Value = 30

        CMFCC.initializeCMFCC()
        frm.ProgressBar1.Value = 40

        SSFR.InitializeSSFR()
        frm.ProgressBar1.Value = 50

        ReferenceWhite.InitializeReferenceWhite()
        frm.ProgressBar1.Value = 60

        LightSource.InitializeLightSource()
        frm.ProgressBar1.Value = 70

        MacAdam.initializeMacAdam()
        frm.ProgressBar1.Value = 80

        Planck.InitializePlanck()
        frm.ProgressBar1.Value = 90

        Munsell.InitializeMunsell()
        frm.ProgressBar1.Value = 100

        Munsell.MunsellRender.InitializeMunsellRender()
        frm.ProgressBar1.Value = 110

        DIN.InitializeDIN()
        frm.ProgressBar1.Value = 120

        FarnsworthTest.InitializeFarnsworthTest()
        frm.ProgressBar1.Value = 130

        KMSMixture.InitializeKMSMixture()
        frm.ProgressBar1.Value = 140

        OSA.InitializeOSA()
        frm.ProgressBar1.Value = 150

        NCS.InitializeNCS()
        frm.ProgressBar1.Value = 200

        Ostwald.InitializeOstwald()
        frm.ProgressBar1.Value = 250

        DaylightSimulator.InitializeDaylightSimulator()
        frm.ProgressBar1.Value = 260


        frm.ProgressBar1.Value = 300
        frm.Close()

        ' Assigned only after every initializer has returned, so frmC stays unchanged if any of
        ' them throws.
        CVC.frmC = frmCaller

    End Sub

    Public Shared Sub ShowAbout()
        Dim frm As New frmAbout

        frm.Show()

    End Sub

End Class
