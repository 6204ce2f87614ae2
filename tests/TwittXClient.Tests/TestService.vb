Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The service stand-in on a free loopback port, with My.Settings.TwitterUrl pointed at it, the
''' program's globals logged in as sample_user, and a working folder of its own as the current
''' directory (the program keeps its downloads there).
''' </summary>
Public Class TestService
    Implements IDisposable

    Public Const User As String = "sample_user"
    Public Const Password As String = "YOUR_PASSWORD"
    Public ReadOnly Folder As String = TestStore.NewFolder()
    Private ReadOnly service As ApiService.Service
    Private ReadOnly previousDirectory As String = Environment.CurrentDirectory

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        service = New ApiService.Service(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml"))
        service.Start(port)
        Global.TwittXClient.My.MySettings.Default("TwitterUrl") = "http://127.0.0.1:" & port & "/"
        Globals.myUsername = User
        Globals.myPassword = Password
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>What one of TweetTweet's downloads saves, read back.</summary>
    Public Function Read(ByVal download As Action(Of String)) As XDocument
        download(Folder & "\check.xml")
        Return Saved("check.xml")
    End Function

    ''' <summary>A file the program wrote into the working folder (it names them with a backslash).</summary>
    Public Function Saved(ByVal name As String) As XDocument
        Return XDocument.Load(Path.Combine(Folder, name))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Stop()
        Environment.CurrentDirectory = previousDirectory
        TestStore.RemoveFolder(Folder)
    End Sub
End Class
