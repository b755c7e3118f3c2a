' Shows computed results on the color form, saves the current color to a text file and copies the
' displayed values to the clipboard. The Write routines store values in shared form fields, set a
' flag and reveal the matching panel. The Save button opens a dialog, and its FileOk handler keeps
' the chosen path and calls SaveCVCFile. SaveCVCFile writes a header, the observer, the neutral
' and color XYZ and a SHOW line; for observers other than the three XYZ ones it also writes an
' OPTIONS line. The clipboard handler joins label texts with newlines, adding sections by the same
' Show flags.
Imports System.Environment

Partial Public Class frmColor
    Inherits System.Windows.Forms.Form

    ' Partial class containing variable declarations
    ' The remaining Sub and Functions of the class can be found in the other frmColor.vb component files

    ' ------------------
    ' Both XYZ Specific 
    ' ------------------

    ' ---------------
    ' DIN99 Specific 
    ' ---------------

    ' --------------------
    ' Munsell/Ostwald Specific 
    ' -------------------- 

    ' ------------
    ' OSA Specific 
    ' ------------

    ' ------------
    ' NCS Specific 
    ' ------------

    ' ------------
    ' OSTW Specific 
    ' ------------

    ' ------------
    ' CMY Specific 
    ' ------------

    ' ------------
    ' Kubelka-Munk Specific 
    ' ------------


    Public Sub WriteCMY(ByVal C As Single, ByVal M As Single, ByVal Y As Single)
        ' ---------------------
        ' Write CMY form colors
        ' --------------------- 
        WCMY = True

        ' The values are kept in form fields at full Single precision, while the labels round to 4
        ' decimals, so 12.345678 shows as "12.3457%".
        PCMY.Visible = True

        Cyan = C
        Magenta = M
        Yellow = Y

        ' The value is not scaled before "%" is appended, so 0.5 shows as "0.5%" and callers must
        ' pass percentages.
        lblCyan.Text = Math.Round(C, 4) & "%"
        lblMagenta.Text = Math.Round(M, 4) & "%"
        lblYellow.Text = Math.Round(Y, 4) & "%"

    End Sub

    ''' <summary>
    ''' Writes to the same InkName1/2 and InkConc1/2 fields as WriteKMS4, so whichever routine runs
    ''' last sets them; only the labels are separate per panel.
    ''' </summary>
    Public Sub WriteKM(ByVal sInk1 As String, ByVal Conc1 As Single, ByVal sInk2 As String, ByVal Conc2 As Single)
        ' ---------------------
        ' Write 2 ink recipe and concentration form 
        ' --------------------- 
        WKM = True

        PKM.Visible = True

        InkName1 = sInk1
        InkConc1 = Conc1
        InkName2 = sInk2
        InkConc2 = Conc2

        lblI1Name.Text = sInk1
        lblI1Conc.Text = Math.Round(Conc1, 4) & "%"
        lblI2Name.Text = sInk2
        lblI2Conc.Text = Math.Round(Conc2, 4) & "%"

    End Sub

    ''' <summary>
    ''' The labels ending in 4 belong to the 4-ink panel, but ink 1 and ink 2 share their fields
    ''' with WriteKM.
    ''' </summary>
    Public Sub WriteKMS4(ByVal sInk1 As String, ByVal Conc1 As Single, ByVal sInk2 As String, ByVal Conc2 As Single, ByVal sInk3 As String, ByVal Conc3 As Single, ByVal sInk4 As String, ByVal Conc4 As Single)
        ' ------------------------------------------------------------
        ' Write 4 ink recipe and concentration form, Spectral Match = 4
        ' ------------------------------------------------------------ 
        WKMS4 = True

        PKMS4.Visible = True

        InkName1 = sInk1
        InkConc1 = Conc1
        InkName2 = sInk2
        InkConc2 = Conc2
        InkName3 = sInk3
        InkConc3 = Conc3
        InkName4 = sInk4
        InkConc4 = Conc4

        lblI1Name4.Text = sInk1
        lblI1Conc4.Text = Math.Round(Conc1, 4) & "%"
        lblI2Name4.Text = sInk2
        lblI2Conc4.Text = Math.Round(Conc2, 4) & "%"
        lblI3Name4.Text = sInk3
        lblI3Conc4.Text = Math.Round(Conc3, 4) & "%"
        lblI4Name4.Text = sInk4
        lblI4Conc4.Text = Math.Round(Conc4, 4) & "%"

    End Sub

    ''' <summary>
    ''' Runs only when the user confirms a file name, so cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' ----------------------------------------------------
        ' Get the save file path from the SaveFileDialog Box
        '  then save the .cvc file to disk 
        ' ---------------------------------------------------- 
        sSaveFilePath = SaveFileDialog1.FileName

        SaveCVCFile(sSaveFilePath)

    End Sub

    ''' <summary>
    ''' The dialog result is ignored here; the save happens in the FileOk handler.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' ----------------------------------
        ' Display the SaveFileDialogBox 
        ' ---------------------------------- 
        SaveFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Uses fixed file number 1, and OpenMode.Output creates the file or truncates an existing one.
    ''' </summary>
    Public Sub SaveCVCFile(ByVal sSaveFilePath As String)
        ' ---------------------
        ' Start File Write
        ' --------------------- 
        FileOpen(1, sSaveFilePath, OpenMode.Output, OpenAccess.Write)

        Dim s As String

        ' Print "OC" header
        s = "OC"
        PrintLine(1, s)

        ' Print Observer
        PrintLine(1, sObs)

        ' Print Neutral XYZ
        s = "NEUT," & XYZN.X.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & XYZN.Y.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & XYZN.Z.ToString(System.Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, s)

        ' Print Color XYZ
        s = "COLOR," & XYZC.X.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & XYZC.Y.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & XYZC.Z.ToString(System.Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, s)

        ' Print Show Options
        Dim xyz As Integer = CInt(ShowXYZv)
        Dim nonxyz As Integer

        ' The three XYZ observers get a two-flag SHOW line with the LMS flag and no OPTIONS line;
        ' every other observer gets three flags plus OPTIONS.
        If sObs <> "VOS XYZ" And
           sObs <> "SS2 XYZ" And
           sObs <> "SS10 XYZ" Then
            ' CInt turns a VB Boolean True into -1 and False into 0, so a line can read
            ' "SHOW,-1,0,-1".
            Dim lab As Integer = CInt(ShowLabLuvv)
            Dim uv As Integer = CInt(Showuvv)
            s = "SHOW," & xyz & "," & lab & "," & uv
            PrintLine(1, s)

            ' --------------------------
            ' Print Munsell/Ostwald
            ' --------------------------
            s = "OPTIONS,"
            ' Only the first set flag in the order Munsell, DIN, OSA, NCS, Ostwald is written, for
            ' example "OPTIONS,M," followed by the patch; with none set the line is "OPTIONS,Z".
            If WMUNSELL Then
                s = s & "M," & sMPatch
            ElseIf WDIN Then
                s = s & "D," & DC.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & TC.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & SC.ToString(System.Globalization.CultureInfo.InvariantCulture)
            ElseIf WOSA Then
                s = s & "O," & LOSA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & gOSA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & jOSA.ToString(System.Globalization.CultureInfo.InvariantCulture)
            ElseIf WNCS Then
                s = s & "N," & HC & "," & swC.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & cC.ToString(System.Globalization.CultureInfo.InvariantCulture)
            ElseIf WOSTW Then
                s = s & "W," & OSTWHue & "," & sOSTWPatch
            Else
                s = s & "Z"
            End If
            PrintLine(1, s)
        Else
            nonxyz = CInt(ShowLMSv)
            s = "SHOW," & xyz & "," & nonxyz
            PrintLine(1, s)
        End If

        ' Closing releases file number 1 before the confirmation message is shown.
        FileClose(1)

        Dim sMsg As String

        sMsg = "File Saved!"

        MessageBox.Show(sMsg, "CVC", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

    End Sub

    Private Sub ButtonCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyToClipboard.Click
        ' ------------------------------------------
        ' Copy color information to Windows clipboard
        ' ------------------------------------------
        Dim NL As String = NewLine
        ' The clipboard is cleared first, so nothing earlier remains if building the text fails.
        My.Computer.Clipboard.Clear()

        Dim clipboardText As String

        ' ---------------
        ' Copy xyYxchych
        ' ---------------

        clipboardText = lblYBig.Text & NL & lblXt.Text & NL & lblZt.Text & NL & lblxch.Text & NL & lblych.Text

        ' ---------------
        ' Copy LabLuv
        ' ---------------
        If ShowLabLuvv Then
            ' Sections are added only when their flag is set, so the line count varies: 5 base
            ' lines, plus 9 for Lab/Luv, 2 for u'v' and 6 for LMS, which gives 22 with all of
            ' them.
            clipboardText = clipboardText & NL & lblLstar.Text & NL & lblastar.Text & NL & lblbstar.Text & NL & lblustar.Text & NL & lblvstar.Text & NL & lblhab.Text & NL & lblCabstar.Text & NL & lblhuv.Text & NL & lblCuvstar.Text
        End If

        ' ---------------
        ' Copy uv'v'
        ' ---------------
        If Showuvv Then
            clipboardText = clipboardText & NL & lbluap.Text & NL & lblvap.Text
        End If

        ' ---------------
        ' Copy LMS
        ' ---------------
        If ShowLMSv Then
            clipboardText = clipboardText & NL & lblL.Text & NL & lblM.Text & NL & lblS.Text & NL & lbllc.Text & NL & lblmc.Text & NL & lblsc.Text
        End If

        ' Uses UnicodeText so the label text keeps any non-ASCII characters.
        My.Computer.Clipboard.SetText(clipboardText, TextDataFormat.UnicodeText)

    End Sub

End Class
