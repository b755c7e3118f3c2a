''' <summary>
''' Loads the MacAdam ellipse table into a shared structure of parallel arrays, one element per row,
''' taking columns 1 to 5 as centre x, centre y, the two axes and a slope angle. initializeMacAdam
''' must run before MacAdamEllipse is read, because until then the arrays are Nothing.
''' </summary>
Public Class MacAdam

    Public Structure struct_MacAdamEllipse
        Public xPos() As Single
        Public yPos() As Single
        Public aMjAxis() As Single
        Public bMnAxis() As Single
        Public SlopeAngleDg() As Single

        Public Sub New(ByVal iLength As Integer)
            iLength = iLength - 1
            ReDim xPos(iLength)
            ReDim yPos(iLength)
            ReDim aMjAxis(iLength)
            ReDim bMnAxis(iLength)
            ReDim SlopeAngleDg(iLength)
        End Sub
    End Structure

    Private Shared DataSetMacAdamEllipse As System.Data.DataSet
    Private Shared tMacAdamEllipse As struct_MacAdamEllipse

    Public Shared Sub initializeMacAdam()
        GetMacAdamEllipses()
    End Sub

    Private Shared Sub GetMacAdamEllipses()
        Dim sQuery As String = "SELECT [MacAdam Ellipses].* FROM [MacAdam Ellipses]"
        Dim xTempDataView As System.Data.DataView = CVCDatabase.DoSelectQueryDataView(sQuery)
        Dim iLength As Integer = xTempDataView.Count
        ' Sizes every array to the row count; the constructor turns that count into ReDim's upper
        ' bound.
        tMacAdamEllipse = New struct_MacAdamEllipse(iLength)
        Dim i As Integer
        For i = 0 To iLength - 1
            tMacAdamEllipse.xPos(i) = xTempDataView.Item(i).Item(1)
            tMacAdamEllipse.yPos(i) = xTempDataView.Item(i).Item(2)
            tMacAdamEllipse.aMjAxis(i) = xTempDataView.Item(i).Item(3)
            tMacAdamEllipse.bMnAxis(i) = xTempDataView.Item(i).Item(4)
            tMacAdamEllipse.SlopeAngleDg(i) = xTempDataView.Item(i).Item(5)
        Next
    End Sub

    Public Shared ReadOnly Property MacAdamEllipse() As struct_MacAdamEllipse
        Get
            ' The structure is copied on return, but its arrays are shared, so writing into them
            ' changes the cached ellipses.
            Return tMacAdamEllipse
        End Get
    End Property
End Class
