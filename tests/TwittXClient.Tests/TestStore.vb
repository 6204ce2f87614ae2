Imports System.Data.SqlServerCe

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A local store made from the shipped schema in a folder of its own, which the AppDomain names as
''' |DataDirectory| while the test runs, as the program's own folder is at run time.
''' </summary>
Public Class TestStore
    Implements IDisposable

    Public ReadOnly Folder As String = NewFolder()

    ''' <summary>An empty folder of a test's own under the temporary folder.</summary>
    Public Shared Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "twittx-" & Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>Removes a test's folder; one still in use is left behind.</summary>
    Public Shared Sub RemoveFolder(ByVal folder As String)
        Try
            Directory.Delete(folder, True)
        Catch ex As IOException
        End Try
    End Sub

    Public Sub New()
        File.Create(Path.Combine(Folder, "TwittXClient.sdf")).Dispose()
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TwittXClient.sql")))
    End Sub

    ''' <summary>Runs SQL against the store; each pair of arguments after it is a parameter's name and value.</summary>
    Public Shared Sub Execute(ByVal sql As String, ByVal ParamArray nameValues() As Object)
        Using connection As New SqlCeConnection("Data Source=|DataDirectory|\TwittXClient.sdf")
            Dim command As New SqlCeCommand(sql, connection)
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                command.Parameters.Add(New SqlCeParameter(CStr(nameValues(i)), SqlDbType.NVarChar, 100)).Value = nameValues(i + 1)
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        RemoveFolder(Folder)
    End Sub
End Class
