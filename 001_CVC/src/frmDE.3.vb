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

        StringtoWrite = "NEUT," & XYZN.X & "," & XYZN.Y & "," & XYZN.Z
        PrintLine(1, StringtoWrite)

        StringtoWrite = "COLOR," & XYZSt.X & "," & XYZSt.Y & "," & XYZSt.Z & "," & XYZBc.X & "," & XYZBc.Y & "," & XYZBc.Z
        PrintLine(1, StringtoWrite)

        StringtoWrite = "PF," & ColorSpace.DESetting.CMCl & "," & ColorSpace.DESetting.CMCc & "," & ColorSpace.DESetting.CIE94kL & "," & _
            ColorSpace.DESetting.CIE94kC & "," & ColorSpace.DESetting.CIE94kH & "," & ColorSpace.DESetting.CIEDE00kL & "," & _
            ColorSpace.DESetting.CIEDE00kC & "," & ColorSpace.DESetting.CIEDE00kH
        PrintLine(1, StringtoWrite)

        FileClose(1)
        MessageBox.Show("File Saved!", "CVC", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

End Class
