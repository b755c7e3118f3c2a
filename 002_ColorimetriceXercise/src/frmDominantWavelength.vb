''' <summary>
''' Collects a white-point chromaticity (xN, yN), a colour chromaticity (xC, yC) and an observer
''' choice, then hands them to CVC.frmDWlGraphics for the dominant-wavelength plot. When the
''' observer changes, VisualizzaPendici first calls ResettaPendici to restore the default caption
''' labels, then calls SetPendiciCIE or SetPendiciFund to add observer-specific subscripts. Both of
''' those read the shared sOss field, so sOss must be set before they run. On compute, the inputs
''' are validated, the observer name is mapped to a dataset key, and the graphics dialog is shown
''' modally and then disposed.
''' </summary>
Public Class frmDominantWavelength


    Dim myPen As Pen

    Dim WL() As Single
    Dim Xcmf() As Single
    Dim Ycmf() As Single
    Dim Zcmf() As Single
    Dim Npcmf As Integer
    Dim NpDC As Integer
    Dim sOss As String
    Dim xN As Single, yN As Single
    Dim xQ As Single, yQ As Single

    Dim wld(2) As Single, xcros(2) As Single, ycros(2) As Single
    Dim CentroXY As PointF
    Dim FS As Integer
    Private OffBMP As Bitmap
    Private OffGraph As Graphics
    Private INIZIO As Boolean
    Private sSaveFilePath As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items.Item(0)
        INIZIO = True
        ' sOss is assigned only in the selection-change handler and in the compute handler. If
        ' neither has run, sOss is Nothing, no Case matches, and only the reset labels appear.
        Call VisualizzaPendici()
    End Sub

    'click menu osservatore standard
    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged
        sOss = ComboBoxOsservatore.Text
        Call VisualizzaPendici()
    End Sub

    ''' <summary>
    ''' Restores the default captions: observer subscripts hidden, "n" subscripts shown on the
    ''' white-point labels, plain x/y text. This must run before the Set methods, because they only
    ''' turn subscripts on and never hide them.
    ''' </summary>
    Private Sub ResettaPendici()

        pendiceccx.Visible = False
        pendiceccy.Visible = False
        pendicenx.Visible = True
        pendiceny.Visible = True

        pendicenx.Text = "n"
        pendiceny.Text = "n"

        lblxcc.Text = "x"
        lblycc.Text = "y"

        lblxn.Text = "x"
        lblyn.Text = "y"

    End Sub

    ''' <summary>
    ''' "CIE '31" leaves OKPen False, so the colour subscripts stay hidden and the white point keeps
    ''' "n". For example, "CIE SDO '64" shows "SDO,10" on the colour labels and "SDO,10,n" on the
    ''' white-point labels.
    ''' </summary>
    Private Sub SetPendiciCIE()

        Dim OKPen As Boolean
        OKPen = False

        Select Case sOss
            Case "CIE '31"
                OKPen = False
            Case "CIE '64"
                OKPen = True
                pendiceccx.Text = "10"
                pendiceccy.Text = "10"
                pendicenx.Text = "10,n"
                pendiceny.Text = "10,n"
            Case "CIE SDO '31"
                OKPen = True
                pendiceccx.Text = "SDO"
                pendiceccy.Text = "SDO"
                pendicenx.Text = "SDO,n"
                pendiceny.Text = "SDO,n"
            Case "CIE SDO '64"
                OKPen = True
                pendiceccx.Text = "SDO,10"
                pendiceccy.Text = "SDO,10"
                pendicenx.Text = "SDO,10,n"
                pendiceny.Text = "SDO,10,n"
        End Select

        If OKPen = True Then

            pendiceccx.Visible = True
            pendiceccy.Visible = True


        End If

    End Sub

    ''' <summary>
    ''' "VOS" adds no subscripts and only primes the captions (x', y'). The fundamentals entries
    ''' replace the white-point "n" with "F" or "F,10" tags.
    ''' </summary>
    Private Sub SetPendiciFund()

        Dim OKPen As Boolean

        OKPen = False

        Select Case sOss
            Case "VOS"
                OKPen = False
                lblxcc.Text = "x'"
                lblycc.Text = "y'"
                lblxn.Text = "x'"
                lblyn.Text = "y'"
            Case "fund CIE 2°"
                OKPen = True
                pendiceccx.Text = "F"
                pendiceccy.Text = "F"
                pendicenx.Text = "F"
                pendiceny.Text = "F"
            Case "fund CIE 10°"
                OKPen = True
                pendiceccx.Text = "F,10"
                pendiceccy.Text = "F,10"
                pendicenx.Text = "F,10"
                pendiceny.Text = "F,10"
        End Select

        If OKPen = True Then

            pendiceccx.Visible = True
            pendiceccy.Visible = True


        End If


    End Sub

    Private Sub VisualizzaPendici()

        Dim s As String
        s = ""

        Call ResettaPendici()

        ' Any other name, such as "Stockman-Sharpe", falls through and keeps the defaults set by
        ' ResettaPendici.
        Select Case sOss
            Case "CIE '31"
                Call SetPendiciCIE()
            Case "CIE '64"
                Call SetPendiciCIE()
            Case "CIE SDO '31"
                Call SetPendiciCIE()
            Case "CIE SDO '64"
                Call SetPendiciCIE()
            Case "VOS"
                Call SetPendiciFund()
            Case "fund CIE 2°"
                Call SetPendiciFund()
            Case "fund CIE 10°"
                Call SetPendiciFund()
        End Select


    End Sub

    'comando computa
    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        ' All four fields are checked before any CSng conversion runs. One non-numeric field
        ' aborts the click without creating a dialog.
        If Not (IsNumeric(txtxN.Text) AndAlso IsNumeric(txtyN.Text) AndAlso IsNumeric(txtxC.Text) AndAlso IsNumeric(txtyC.Text)) Then
            MessageBox.Show("Input values must be numeric!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim MyDomWaveXYCalc As New CVC.frmDWlGraphics
        sOss = ComboBoxOsservatore.Text
        'assegno in maniera opportuna la stringa osservatore e ottengo i clcoli per il grafico
        Select Case sOss
            Case "CIE '31"

            Case "CIE '64"

            Case "CIE SDO '31"

            Case "CIE SDO '64"

            Case "Stockman-Sharpe"
                sOss = "SS2 XYZ"
            Case "fund CIE 2°"
                sOss = "SS2 XYZ"
            Case "Stockman-Sharpe 10°"
                sOss = "SS10 XYZ"
            Case "fund CIE 10°"
                sOss = "SS10 XYZ"
            Case "VOS"
                sOss = "VOS XYZ"

        End Select

        ' CSng reads the text with the current culture's decimal separator.
        Call MyDomWaveXYCalc.InitializefrmDWlGraphics(sOss, CSng(txtxN.Text), CSng(txtyN.Text), CSng(txtxC.Text), CSng(txtyC.Text))
        ' ShowDialog blocks until the plot is closed. A form shown modally is not disposed on
        ' close, so Dispose releases it here.
        MyDomWaveXYCalc.ShowDialog()
        MyDomWaveXYCalc.Dispose()


    End Sub

End Class
