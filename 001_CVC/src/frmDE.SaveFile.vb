Partial Public Class frmDE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current colour-difference setup to sSaveFilePath as comma-separated text. Every
    ''' number uses the invariant culture, so the decimal separator is always a point and can't
    ''' clash with the comma between fields.
    ''' </summary>
    Public Sub SaveCVCFile(ByVal sSaveFilePath As String)
        ' Output mode overwrites any existing file, and file number 1 must not already be open.
        FileOpen(1, sSaveFilePath, OpenMode.Output, OpenAccess.Write)
        Dim StringtoWrite As String

        ' Line order is the file layout: tag, observer, neutral XYZ, standard then batch XYZ, then
        ' CMC, CIE94 and CIEDE2000 parameters.
        StringtoWrite = "DE"
        ' The "DE" tag goes first, so a reader of the file can tell this layout from other kinds
        ' of colour file.
        PrintLine(1, StringtoWrite)
        ' The observer name is written as stored, with no field prefix, so its position as the
        ' second line is the only thing that identifies it.
        PrintLine(1, sObs) 'observer

        StringtoWrite = "NEUT," & XYZN.X.ToString(Globalization.CultureInfo.InvariantCulture) & "," & XYZN.Y.ToString(Globalization.CultureInfo.InvariantCulture) & "," & XYZN.Z.ToString(Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, StringtoWrite)

        ' Six values on one line: the standard's X, Y, Z, then the batch's X, Y, Z.
        StringtoWrite = "COLOR," & XYZSt.X.ToString(Globalization.CultureInfo.InvariantCulture) & "," & XYZSt.Y.ToString(Globalization.CultureInfo.InvariantCulture) & "," & XYZSt.Z.ToString(Globalization.CultureInfo.InvariantCulture) & "," & _
            XYZBc.X.ToString(Globalization.CultureInfo.InvariantCulture) & "," & XYZBc.Y.ToString(Globalization.CultureInfo.InvariantCulture) & "," & XYZBc.Z.ToString(Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, StringtoWrite)

        ' Eight parameters in a fixed order: CMC l and c, CIE94 kL, kC and kH, then CIEDE2000 kL,
        ' kC and kH.
        StringtoWrite = "PF," & ColorSpace.DESetting.CMCl.ToString(Globalization.CultureInfo.InvariantCulture) & "," & ColorSpace.DESetting.CMCc.ToString(Globalization.CultureInfo.InvariantCulture) & "," & ColorSpace.DESetting.CIE94kL.ToString(Globalization.CultureInfo.InvariantCulture) & "," & _
            ColorSpace.DESetting.CIE94kC.ToString(Globalization.CultureInfo.InvariantCulture) & "," & ColorSpace.DESetting.CIE94kH.ToString(Globalization.CultureInfo.InvariantCulture) & "," & ColorSpace.DESetting.CIEDE00kL.ToString(Globalization.CultureInfo.InvariantCulture) & "," & _
            ColorSpace.DESetting.CIEDE00kC.ToString(Globalization.CultureInfo.InvariantCulture) & "," & ColorSpace.DESetting.CIEDE00kH.ToString(Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, StringtoWrite)

        ' Closing flushes the output and frees file number 1, so a later FileOpen(1, ...) can
        ' succeed.
        FileClose(1)
        ' Reached only after every line is written and the file is closed.
        MessageBox.Show("File Saved!", "CVC", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Class
