Imports System.Net

Namespace Global.TwittXFramework.TwittX.Client

    ''' <summary>
    ''' A client of the service's v1 XML API for one account. Each call asks the service at the root
    ''' that My.Settings.TwitterUrl names and turns its XML answer into objects that a BindingSource
    ''' or a grid can show. A failed call throws a WebException carrying the service's own message.
    ''' </summary>
    Public Class Twitter
        Private ReadOnly _userName As String
        Private ReadOnly _password As String
        Private ReadOnly _source As String

        Public Sub New(ByVal userName As String, ByVal password As String)
            Me.New(userName, password, "TwittX")
        End Sub

        Public Sub New(ByVal userName As String, ByVal password As String, ByVal source As String)
            _userName = userName
            _password = password
            _source = source
        End Sub

        ''' <summary>The account's followers and friends.</summary>
        Public ReadOnly Property User As UserMethods
            Get
                Return New UserMethods(Me)
            End Get
        End Property

        ''' <summary>Timelines.</summary>
        Public ReadOnly Property Status As StatusMethods
            Get
                Return New StatusMethods(Me)
            End Get
        End Property

        ''' <summary>Following other users.</summary>
        Public ReadOnly Property Friends As FriendMethods
            Get
                Return New FriendMethods(Me)
            End Get
        End Property

        ''' <summary>True when the service accepts the user name and password, False when it refuses them.</summary>
        Public Shared Function VerifyCredentials(ByVal userName As String, ByVal password As String) As Boolean
            Try
                Call New Twitter(userName, password).Request("account/verify_credentials.xml", "GET")
                Return True
            Catch ex As WebException When TypeOf ex.Response Is HttpWebResponse AndAlso CType(ex.Response, HttpWebResponse).StatusCode = HttpStatusCode.Unauthorized
                Return False
            End Try
        End Function

        ''' <summary>Calls the service and returns its XML answer.</summary>
        Friend Function Request(ByVal path As String, ByVal method As String) As XDocument
            Dim webRequest As HttpWebRequest = CType(Net.WebRequest.Create(Global.TwittXClient.My.MySettings.Default.TwitterUrl & path), HttpWebRequest)
            webRequest.Method = method
            webRequest.Credentials = New NetworkCredential(_userName, _password)
            webRequest.Headers.Add("X-Twitter-Client", _source)
            If method = "POST" Then webRequest.ContentLength = 0
            Try
                Using response As WebResponse = webRequest.GetResponse()
                    Return XDocument.Load(response.GetResponseStream())
                End Using
            Catch ex As WebException When ex.Response IsNot Nothing
                Dim message As String = ex.Message
                Try
                    Dim answer As XDocument = XDocument.Load(ex.Response.GetResponseStream())
                    If answer.Root.<error>.Value <> "" Then message = answer.Root.<error>.Value
                Catch parseError As Exception
                End Try
                Throw New WebException(message, ex, ex.Status, ex.Response)
            End Try
        End Function

        Public Class UserMethods
            Private ReadOnly _client As Twitter

            Friend Sub New(ByVal client As Twitter)
                _client = client
            End Sub

            ''' <summary>The users who follow the account.</summary>
            Public Function Followers() As TwitterUserCollection
                Return TwitterUserCollection.Parse(_client.Request("statuses/followers.xml", "GET"))
            End Function

            ''' <summary>The users the account follows.</summary>
            Public Function Friends() As TwitterUserCollection
                Return TwitterUserCollection.Parse(_client.Request("statuses/friends.xml", "GET"))
            End Function
        End Class

        Public Class StatusMethods
            Private ReadOnly _client As Twitter

            Friend Sub New(ByVal client As Twitter)
                _client = client
            End Sub

            ''' <summary>The statuses of the account and of the users it follows, newest first.</summary>
            Public Function FriendsTimeline() As List(Of TwitterStatus)
                Return TwitterStatus.ParseList(_client.Request("statuses/friends_timeline.xml", "GET"))
            End Function

            ''' <summary>The newest statuses of everyone.</summary>
            Public Function PublicTimeline() As List(Of TwitterStatus)
                Return TwitterStatus.ParseList(_client.Request("statuses/public_timeline.xml", "GET"))
            End Function

            ''' <summary>The statuses of one user, newest first.</summary>
            Public Function Show(ByVal screenName As String) As List(Of TwitterStatus)
                Return TwitterStatus.ParseList(_client.Request("statuses/user_timeline.xml?screen_name=" & Uri.EscapeDataString(screenName), "GET"))
            End Function
        End Class

        Public Class FriendMethods
            Private ReadOnly _client As Twitter

            Friend Sub New(ByVal client As Twitter)
                _client = client
            End Sub

            ''' <summary>Follows the friend's user name and returns that user.</summary>
            Public Function MyFriends(ByVal [friend] As TwitterFriend) As TwitterUser
                Return TwitterUser.Parse(_client.Request("friendships/create/" & Uri.EscapeDataString([friend].UserName) & ".xml", "POST").Root)
            End Function
        End Class
    End Class

End Namespace
