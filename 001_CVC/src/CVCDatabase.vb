' Wraps one SQLite file that sits beside the executable. Every query first builds a fresh
' connection through OpenDatabase and stores it and its adapter in shared fields. It then runs and
' closes again, so no connection stays open between calls. Select results come back either as a
' DataSet holding one table named "Data" or as a DataView over that table. Updates run as
' non-query commands.
Imports System.Data
Imports Mono.Data.Sqlite

''' <summary>
''' Static helpers over one SQLite file. Every failure is reported in a message box and swallowed,
''' never passed to the caller.
''' </summary>
Public Class CVCDatabase

    Private Shared DataBaseProviderPath As String
    Private Shared DataBaseDiskPath As String
    Private Shared DataBaseConnection As SqliteConnection
    Private Shared DBDataAdapter As SqliteDataAdapter

    ''' <summary>
    ''' Creates a new, unopened connection on each call. The file must sit next to the executable;
    ''' a missing file is reported when the connection opens, not created empty.
    ''' </summary>
    Public Shared Sub OpenDatabase()

        Try
            DataBaseDiskPath = IO.Path.Combine(Application.StartupPath, "CVC2015.db")
            DataBaseProviderPath = "Data Source=" & DataBaseDiskPath & ";FailIfMissing=True"
            DataBaseConnection = New SqliteConnection(DataBaseProviderPath)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns Nothing when the failure happens before the DataSet is created. If Fill fails, it
    ''' returns a DataSet whose "Data" table may hold no rows, so callers reading Tables(0) must
    ''' expect both cases.
    ''' </summary>
    Public Shared Function DoSelectQuery(ByVal sSQLQuery As String) As DataSet

        Dim DBDataSet As DataSet = Nothing
        Dim DBCMD As SqliteCommand

        Try
            OpenDatabase()
            DBCMD = New SqliteCommand(sSQLQuery, DataBaseConnection)
            DBDataAdapter = New SqliteDataAdapter(DBCMD)
            DBDataAdapter.SelectCommand = DBCMD
            DBDataSet = New DataSet
            DBDataSet.Tables.Add("Data")
            ' Fill opens the closed connection itself and closes it again when done, so no
            ' explicit Open is needed here.
            DBDataAdapter.Fill(DBDataSet, "Data")
            DBCMD.Connection.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        DoSelectQuery = DBDataSet
    End Function

    ''' <summary>
    ''' Follows the same steps as DoSelectQuery, but any failure yields Nothing instead of a
    ''' DataSet.
    ''' </summary>
    Public Shared Function DoSelectQueryDataView(ByVal sSQLQuery As String) As System.Data.DataView

        Dim DBDataSet As DataSet = Nothing
        Dim DBCMD As SqliteCommand
        Dim dataT As DataTable = Nothing
        Dim tDataView As DataView = Nothing

        Try
            OpenDatabase()
            DBCMD = New SqliteCommand(sSQLQuery, DataBaseConnection)
            DBDataAdapter = New SqliteDataAdapter(DBCMD)
            DBDataAdapter.SelectCommand = DBCMD
            DBDataSet = New DataSet
            DBDataSet.Tables.Add("Data")
            DBDataAdapter.Fill(DBDataSet, "Data")
            DBCMD.Connection.Close()
            dataT = New DataTable
            dataT = DBDataSet.Tables(0)
            tDataView = New DataView(dataT)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return tDataView
    End Function

    Public Shared Sub DoUpdateQuery(ByVal sSQLQuery As String)

        Dim DBCMD As SqliteCommand

        Try
            OpenDatabase()
            DBCMD = New SqliteCommand(sSQLQuery, DataBaseConnection)
            DBDataAdapter = New SqliteDataAdapter(DBCMD)
            DBDataAdapter.UpdateCommand = DBCMD
            ' ExecuteNonQuery needs an open connection, unlike Fill, so the connection is opened
            ' here. The Finally block closes it even when the command fails.
            DBCMD.Connection.Open()
            DBCMD.ExecuteNonQuery()
            DBCMD.Connection.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If DataBaseConnection IsNot Nothing Then DataBaseConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Searches the array in order and returns the index of the first element equal to sName, or -1
    ''' when none matches or the array is empty. For example, {"A","B","B"} with "B" gives 1.
    ''' ListName must not be Nothing, because Length is read outside any error handling.
    ''' </summary>
    Public Shared Function FindIDinList(ByVal ListName() As String, ByVal sName As String) As Integer

        Dim i As Integer
        Dim ub As Integer = ListName.Length
        Dim IDListName As Integer = -1

        For i = 0 To ub - 1
            If ListName(i) = sName Then
                IDListName = i
                FindIDinList = IDListName
                Exit Function
            End If
        Next
        FindIDinList = IDListName
    End Function

    Public Shared Sub ShwowDatabase()

        On Error GoTo L0

        Exit Sub

L0:
        MessageBox.Show(Err.Description)

    End Sub

End Class
