Partial Public Class frmDE
    Inherits System.Windows.Forms.Form

    Public Sub SaveCVCFile(ByVal sSaveFilePath As String)
        ' Output mode overwrites any existing file, and file number 1 must not already be open.
        FileOpen(1, sSaveFilePath, OpenMode.Output, OpenAccess.Write)
        Dim StringtoWrite As String

        ' Line order is the file layout: tag, observer, neutral XYZ, standard then batch XYZ, then
        ' CMC, CIE94 and CIEDE2000 parameters.
        StringtoWrite = "DE"
        PrintLine(1, StringtoWrite)
        PrintLine(1, sObs) 'observer

        StringtoWrite = "NEUT," & Convert.ToString(XYZN.X, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(XYZN.Y, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(XYZN.Z, Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, StringtoWrite)

        StringtoWrite = "COLOR," & Convert.ToString(XYZSt.X, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(XYZSt.Y, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(XYZSt.Z, Globalization.CultureInfo.InvariantCulture) & "," & _
            Convert.ToString(XYZBc.X, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(XYZBc.Y, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(XYZBc.Z, Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, StringtoWrite)

        StringtoWrite = "PF," & Convert.ToString(ColorSpace.DESetting.CMCl, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(ColorSpace.DESetting.CMCc, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(ColorSpace.DESetting.CIE94kL, Globalization.CultureInfo.InvariantCulture) & "," & _
            Convert.ToString(ColorSpace.DESetting.CIE94kC, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(ColorSpace.DESetting.CIE94kH, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(ColorSpace.DESetting.CIEDE00kL, Globalization.CultureInfo.InvariantCulture) & "," & _
            Convert.ToString(ColorSpace.DESetting.CIEDE00kC, Globalization.CultureInfo.InvariantCulture) & "," & Convert.ToString(ColorSpace.DESetting.CIEDE00kH, Globalization.CultureInfo.InvariantCulture)
        PrintLine(1, StringtoWrite)

        FileClose(1)
        MessageBox.Show("File Saved!", "CVC", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Class
