#Region "Namespace Imports"
Imports System
Imports System.IO
Imports System.Text
Imports System.Net
Imports System.Web
Imports System.Threading
Imports System.Xml
#End Region

Namespace Framework
#Region "TwittX API Client Class"

''' <summary>
''' Twitter Client Class
''' </summary>
<Serializable()> Public Class TweetTweet

#Region "Globals"
    Public login As Boolean = False
#End Region

#Region "Properties"
    Public Property ProxyServer()
        Get
            Return Globals.ProxyServerAdd
        End Get
        Set(ByVal value)
            'assign the value to the proxy server address
            Globals.ProxyServerAdd = CStr(value)
        End Set
    End Property
#End Region

#Region "Methods"

    ''' <summary>
    ''' PostTweet() - This Method Adds Tweets To Users/Updates" 's Twitter
    ''' </summary>
    ''' <param name="username">' USER ACCOUNT Username</param>
    ''' <param name="password">' USER ACCOUNT Password</param>
    ''' <param name="tweet">' USER ACCOUNT Tweet</param>
    ''' <remarks>Expects 3 strings</remarks>
    Public Sub PostTweet(ByVal username As String, ByVal password As String, ByVal tweet As String)
        Try
            tweet = HttpUtility.UrlEncode(tweet) & "&source=TwittX_Reloaded"

            Dim credentials As String = Convert.ToBase64String((Encoding.UTF8.GetBytes(username + ":" + password)))
            Dim postData As Byte() = Encoding.ASCII.GetBytes(("status=" + tweet))

            Dim request As HttpWebRequest = CType(WebRequest.Create(My.Settings.TwitterUrl & "statuses/update.xml"), HttpWebRequest)


            If BypassProxy = False Then
                ' Create Proxy Server Url
                Dim uri As New Uri(ProxyServer.ToString)
                Dim proxy As New WebProxy(uri)
                proxy.BypassProxyOnLocal = False
                request.Proxy = proxy
            End If


            request.Method = "POST"
            request.Headers.Add("Authorization", ("Basic " + credentials))
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = postData.Length
            Dim stream As Stream = request.GetRequestStream
            stream.Write(postData, 0, postData.Length)
            stream.Close()
            ' Reading the answer completes the post; a refusal or a network error reaches the caller.
            request.GetResponse().Close()

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' GetUserImage() - Returns a User's Profile Percture
    ''' </summary>
    ''' <param name="username">Expects 1 string</param>
    ''' <returns>Returns a Bitmap Image</returns>
    Public Function GetUserImage(ByVal username As String) As Bitmap
        Try
            Dim URL As String, photoBMP As Bitmap
            Dim StartAT As Integer = 0
            Dim EndAt As Integer = 0


            URL = My.Settings.TwitterUrl & username


            Dim request As HttpWebRequest = WebRequest.Create(URL)
            request.Method = "GET"

            Dim response As WebResponse = request.GetResponse
            Dim reader As New StreamReader(response.GetResponseStream, System.Text.Encoding.UTF8)


            Dim recievedHTML As String = reader.ReadToEnd
            reader.Close()
            response.Close()

            StartAT = recievedHTML.IndexOf("profile-image", 0)
            StartAT = recievedHTML.IndexOf("src=""", StartAT) + "src=""".Length
            EndAt = recievedHTML.IndexOf("""", StartAT)


            Dim URL2 As String = String.Empty

            For i As Integer = StartAT To EndAt - 1
                URL2 += recievedHTML(i)
            Next


            request = WebRequest.Create(URL2)
            request.Method = "GET"
            response = request.GetResponse
            ' The bitmap reads from a copy of the answer, which lives as long as the bitmap does.
            Dim copy As New MemoryStream()
            response.GetResponseStream.CopyTo(copy)
            photoBMP = New Bitmap(copy)
            response.Close()

            Return photoBMP
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    'This function takes input as the url of the image and returns a system.drawing.bitmap
    Public Function BitmapFromWeb(ByVal URL As String) As Bitmap
        Try
            Dim request As HttpWebRequest = WebRequest.Create(URL)
            request.Method = "GET"
            Dim response As HttpWebResponse = request.GetResponse
            Dim copy As New MemoryStream()
            response.GetResponseStream.CopyTo(copy)
            Dim photoBMP As New Bitmap(copy)
            response.Close()
            Return photoBMP
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' TweetDirect() - Send A Direct Messages to a Specified Twitter User.
    ''' <remarks>Expects 2 Strings, ReceiverID,Message </remarks>
    ''' </summary>
    Public Function TweetDirect(ByVal rUsername As String, ByVal rMessage As String)
        Dim sMessage As String = String.Empty
        Dim reponseString As String = String.Empty

        sMessage = String.Format(My.Settings.TwitterUrl & "direct_messages/new.xml?user={0}&text={1}", rUsername, HttpUtility.UrlEncode(rMessage))
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(sMessage), HttpWebRequest)
        request.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"



        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())
        reponseString = readStream.ReadToEnd()
        readStream.Close()

        Return response.StatusCode = HttpStatusCode.OK
    End Function


    ''' <summary>
    ''' IsFollowing() - Is Account Following 'username2'
    ''' <remarks> Expects 2 Strings,Your Username, User Account</remarks>
    ''' </summary>
    Public Function IsFollowing(ByVal username1 As String, ByVal username2 As String)
        Dim requestUrl As String = My.Settings.TwitterUrl & "friendships/exists.xml?user_a=" + username1 + "&user_b=" + username2
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)
        request.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)

        Return doc.GetElementsByTagName("friends")(0).InnerText
    End Function

    ''' <summary>
    ''' AddFollower() - Tries to Add a Follower to the user's session
    ''' <remarks>Expects A string, the user account</remarks>
    ''' </summary>
    Public Function AddFollower(ByVal username As String)
        Dim strRequestURL As String = String.Empty
        Dim strResponse As String = String.Empty


        strRequestURL = My.Settings.TwitterUrl & "friendships/create/" & username & ".xml"


        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(strRequestURL), HttpWebRequest)

        If BypassProxy = False Then
            Dim uri As New Uri(ProxyServer.ToString)
            Dim proxy As New WebProxy(uri)
            proxy.BypassProxyOnLocal = False
            request.Proxy = proxy
        End If



        request.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"

        Dim screenname As String = String.Format("{0}.xml", username)
        request.ContentLength = screenname.Length


        Dim stream As Stream = request.GetRequestStream()
        stream.Write(Encoding.ASCII.GetBytes(screenname), 0, screenname.Length)
        stream.Close()


        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())
        strResponse = readStream.ReadToEnd()
        readStream.Close()

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' Follow A Username
    ''' </summary>
    ''' <param name="User">Specifies The Username you want to follow</param>
    Public Function FollowUser(ByVal User As String)
        Dim uri = String.Format(My.Settings.TwitterUrl & "friendships/create/{0}.xml", User)

        Dim URI1 As New Uri(uri)
        PerformWebRequest(URI1, "POST")

        Return Nothing
    End Function

    Public Function DirectMessage(ByVal userID As String, ByVal message As String)
        Dim apiURL = String.Format(My.Settings.TwitterUrl & "direct_messages/new.xml?user={0}&text={1}", userID, HttpUtility.UrlEncode(message))

        Dim URI As New Uri(apiURL)
        PerformWebRequest(URI, "POST")

        Return Nothing
    End Function


    ''' <summary>
    ''' RemoveFollower() - Try Removing A User from your follower List
    ''' </summary>
    Public Function RemoveFollower(ByVal rUsername As String)
        Dim apiURL = String.Format(My.Settings.TwitterUrl & "friendships/destroy/{0}.xml", rUsername)

        Dim URI As New Uri(apiURL)
        PerformWebRequest(URI, "POST")

        Return Nothing
    End Function

    ''' <summary>
    ''' Gets the Most Recent Direct Messages Sent to User
    ''' </summary>
    Public Function GetDirectMessages(ByVal rUsername As String, ByVal Count As String)
        Dim apiURL = String.Format(My.Settings.TwitterUrl & "direct_messages.xml?count={0}", Count)

        Dim URI As New Uri(apiURL)
        PerformWebRequest(URI, "GET")

        Return Nothing
    End Function

    ''' <summary>
    ''' AddFavorite() - Add A Status As Favorite
    ''' </summary>
    Public Function AddFavorite(ByVal Username As String, ByVal Password As String, ByVal StatusId As Long)
        Dim uri = String.Format(My.Settings.TwitterUrl & "favorites/create/{0}.xml", StatusId)

        Dim URI1 As New Uri(uri)
        PerformWebRequest(URI1, "POST")

        Return Nothing
    End Function

    ''' <summary>
    ''' DestroyFavorite - The method does the Opposite of Add Favorite()
    ''' </summary>
    Public Function DestroyFavorite(ByVal Username As String, ByVal Password As String, ByVal StatusId As Long)
        Dim uri = String.Format(My.Settings.TwitterUrl & "favorites/destroy/{0}.xml", StatusId)

        Dim URI1 As New Uri(uri)
        PerformWebRequest(URI1, "POST")

        Return Nothing
    End Function

    ''' <summary>
    ''' DestroyDirectMsg() - Tries To Delete a Receive/Sent Direct Message
    ''' </summary>
    Public Function DestroyDirectMsg(ByVal Username As String, ByVal Password As String, ByVal Message_Id As Long)
        Dim uri = String.Format(My.Settings.TwitterUrl & "direct_messages/destroy/{0}.xml", Message_Id)

        Dim URI1 As New Uri(uri)
        PerformWebRequest(URI1, "POST")

        Return Nothing
    End Function

    ''' <summary>
    ''' PerformWebRequest() - Performs Specified API Calls
    ''' </summary>
    Public Function PerformWebRequest(ByVal URI As Uri, ByVal HTTPMethod As String)
        Dim srResponse As StreamReader
        Dim request As HttpWebRequest = CType(WebRequest.Create(URI), HttpWebRequest)
        ' Use the specified HTTP method
        request.Method = HTTPMethod
        request.MaximumAutomaticRedirections = 4
        request.MaximumResponseHeadersLength = 4
        ' Don't transmit request body
        request.ContentLength = 0
        ' Set account or validating credentials
        request.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
        Try
            ' Get HTTP reply
            Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Dim dataStream As Stream = response.GetResponseStream()
            srResponse = New StreamReader(dataStream, System.Text.Encoding.UTF8)
            Dim s As String = srResponse.ReadToEnd()

            response.Close()
            srResponse.Close()

        Catch ex As Exception
            My.Application.Log.WriteEntry(ex.ToString, TraceEventType.Critical, 6198)
            Throw
        End Try

        Return Nothing
    End Function


    ''' <summary>
    ''' DestroyFollower - DESTROY THE FOLLOWER
    ''' </summary>
    Public Function DestroyFollower(ByVal username As String)
        Dim strRequestURL As String = String.Empty
        Dim strResponse As String = String.Empty

        strRequestURL = String.Format(My.Settings.TwitterUrl & "friendships/destroy/{0}.xml", username)

        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(strRequestURL), HttpWebRequest)


        request.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"

        If BypassProxy = False Then
            ' Create Proxy Server Url
            Dim uri As New Uri(ProxyServer.ToString)
            Dim proxy As New WebProxy(uri)
            proxy.BypassProxyOnLocal = False
            request.Proxy = proxy
        End If


        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())
        strResponse = readStream.ReadToEnd()
        readStream.Close()

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' MyRate() - How Many Calls Does The User Have Left?
    ''' </summary>
    Public Function MyRate(ByVal username As String, ByVal password As String)
        Dim requestUrl As String = My.Settings.TwitterUrl & "account/rate_limit_status.xml"
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)

        Return doc.GetElementsByTagName("remaining-hits")(0).InnerText + " " + doc.GetElementsByTagName("reset-time")(0).InnerText
    End Function

    ''' <summary>
    ''' BlockFollower() - Tries to Block a User from Following you
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="BlockUserID">[String] User You Are Atempting to BLOCK</param>
    ''' <remarks>Returns 200, OK</remarks>
    Public Function BlockFollower(ByVal username As String, ByVal password As String, ByVal BlockUserID As String)
        Dim strRequestURL As String = String.Empty
        Dim strResponse As String = String.Empty

        strRequestURL = String.Format(My.Settings.TwitterUrl & "blocks/create/{0}.xml", BlockUserID)

        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(strRequestURL), HttpWebRequest)
        If BypassProxy = False Then
            ' Create Proxy Server Url
            Dim uri As New Uri(ProxyServer.ToString)
            Dim proxy As New WebProxy(uri)
            proxy.BypassProxyOnLocal = False
            request.Proxy = proxy
        End If

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())
        strResponse = readStream.ReadToEnd()
        readStream.Close()

        Return response.StatusCode = HttpStatusCode.OK
    End Function


    ''' <summary>
    ''' GetFriendTimeline() - Get User's Friend Timeline
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="Page">[Integer] Status Count</param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    ''' <remarks>Status Count Returns 200, OK</remarks>
    Public Function GetFriendTimeline(ByVal username As String, ByVal password As String, ByVal Page As Integer, ByVal SaveLocation As String)

        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "statuses/friends_timeline.xml?page={0}", Page)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()


        Dim EndAt As Integer = reponseString.IndexOf("</statuses>") + 11
        reponseString.Insert(37, "<dsTimeline>")
        reponseString.Insert(EndAt, "</dsTimeline>")


        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' GetFriendTimelineCount() - Get User's Friend Timeline by Count
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="Count">[Integer] Status Count</param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    ''' <remarks>Status Count Returns 200, OK</remarks>
    Public Function GetFriendTimelineCount(ByVal username As String, ByVal password As String, ByVal Count As Integer, ByVal SaveLocation As String)

        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "statuses/friends_timeline.xml?Count={0}", Count)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' Get_Favorites() - Get A User's List Of Favorites
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="PageNum">[Integer] Page Count</param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    ''' <remarks>PageNum Returns 200, OK</remarks>
    Public Function GetFavorites(ByVal username As String, ByVal password As String, ByVal PageNum As Integer, ByVal SaveLocation As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "favorites.xml?page={0}", PageNum)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)

        Return response.StatusCode = HttpStatusCode.OK
    End Function


    ''' <summary>
    ''' GetMentions() - Get A User's Mentions
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="Count">[Integer] Results Count</param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    ''' <remarks>Count Returns 200, OK</remarks>
    Public Function GetMentions(ByVal username As String, ByVal password As String, ByVal Count As Integer, ByVal SaveLocation As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "statuses/mentions.xml?count={0}", Count)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' Post Status Update
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="UpdateTXT">[String] User's Status Update/Post</param>
    ''' <param name="Source">[String] Client Used</param>
    ''' <remarks>Update Returns 200, OK</remarks>
    Public Function PostUpdate(ByVal username As String, ByVal password As String, ByVal UpdateTXT As String, ByVal Source As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "statuses/update.xml?status={0}&source={1}", HttpUtility.UrlEncode(UpdateTXT), Source)
        Dim request1 As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        If request1.Timeout >= 220000 Then
            Return Nothing
        End If

        request1.Headers.Add("X-Twitter-Client", "TwittX_Reloaded")
        request1.Headers.Add("X-Twitter-Version", "v1.6")
        request1.Headers.Add("X-Twitter-URL", "http://app.example")

        request1.Credentials = New NetworkCredential(username, password)
        request1.Method = "POST"
        request1.ContentType = "application/x-www-form-urlencoded"

        Dim response As HttpWebResponse = TryCast(request1.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())
        Dim responseString As String = readStream.ReadToEnd()
        readStream.Close()

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' AddFollower() - Attempts To Add Another User As A Friend To Follow
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="ScreenName">[String] Screenname of the user.. </param>
    ''' <param name="Notify">[True/False] Wheter or not to enable notifications</param>
    Public Function AddFollowerNotify(ByVal username As String, ByVal password As String, ByVal ScreenName As String, ByVal Notify As Boolean)
        Dim requestURL As String = String.Empty
        requestURL = String.Format(My.Settings.TwitterUrl & "friendships/create/{0}.xml?&follow={1}", ScreenName, Notify)


        Dim uri1 As New Uri(requestURL)
        PerformWebRequest(uri1, "POST")

        Return Nothing
    End Function


    ''' <summary>
    ''' WhosFollowingMe() -  Pulls a list of numeric user IDs for every user following a specified user.
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="ScreenName">[String] Screenname of the user.. </param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    Public Function WhosFollowingMe(ByVal username As String, ByVal password As String, ByVal ScreenName As String, ByVal SaveLocation As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "followers/ids.xml?screen_name={0}", ScreenName)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)


        Return response.StatusCode = HttpStatusCode.OK
    End Function


    ''' <summary>
    ''' ImFollowing() - Get The IDs Of The Users A User Follows
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="ScreenName">[String] Screenname of the user.. </param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    ''' <remarks>Returns a List of ID's for ALLL the users that the specified user follows</remarks>
    Public Function ImFollowing(ByVal username As String, ByVal password As String, ByVal ScreenName As String, ByVal SaveLocation As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "friends/ids.xml?screen_name={0}", ScreenName)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)


        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' Get_Direct_Messages() - Get The Latest Direct Messages Sent To The User
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="Count">[Integer] Results Count</param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    ''' <returns>User's List Of Direct Messages Sent To Session User</returns>
    ''' </summary>
    Public Function GetDirectMessages(ByVal username As String, ByVal password As String, ByVal Count As Integer, ByVal SaveLocation As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "direct_messages.xml?count={0}", Count)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' GetSentMessages() -  Get Sent Direct Messages
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="Page">[Integer] Page Number</param>
    ''' <param name="SaveLocation">Desired Save Location</param>
    Public Function GetSentMessages(ByVal username As String, ByVal password As String, ByVal Page As Integer, ByVal SaveLocation As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "direct_messages/sent.xml?page={0}", Page)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)

        Return response.StatusCode = HttpStatusCode.OK
    End Function


    ''' <summary>
    ''' Get User's Info Store In an XML File
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    Public Function GetUserInfo(ByVal username As String, ByVal password As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "users/show.xml?screen_name={0}", username)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(System.Environment.CurrentDirectory + "\Users_Info.xml")

        Return response.StatusCode = HttpStatusCode.OK
    End Function


#End Region
End Class

Public Class SearchTwitter
#Region "Methods"
    ''' <summary>
    ''' SearchWords() - Search Twitter For Particular Words
    ''' </summary>
    ''' <param name="username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    Public Function SearchWords(ByVal username As String, ByVal password As String, ByVal SearchPhrase As String, ByVal SaveLocation As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "search.atom?q={0}", SearchPhrase)
        Dim request As HttpWebRequest = TryCast(HttpWebRequest.Create(requestUrl), HttpWebRequest)

        request.Credentials = New NetworkCredential(username, password)
        request.Method = "GET"

        Dim response As HttpWebResponse = TryCast(request.GetResponse(), HttpWebResponse)
        Dim readStream As New StreamReader(response.GetResponseStream())

        Dim reponseString As String = readStream.ReadToEnd()
        readStream.Close()
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(SaveLocation)

        Return response.StatusCode = HttpStatusCode.OK
    End Function

    ''' <summary>
    ''' GetAtomFeed() - Get a Twitter Search Atom feed
    ''' Don't use API to just search on twitter instead. 
    ''' Use Atom XML Request to do that. You can use URLEncode the keywords/keyphrase before 
    ''' using it in the request URL. '' * Returns a string of Atom XML which contains the Results
    ''' </summary>
    ''' <param name="Username">[String] Your Username</param>
    ''' <param name="password">[String] Your Password</param>
    ''' <param name="location">[String] URI of the Search History/Query</param>
    ''' <returns>[XML] Atom XML Data</returns>
    Public Function GetAtomFeed(ByVal Username As String, ByVal password As String, ByVal location As String)
        If location = Nothing Then
            Return MessageBox.Show("Invalid Or No Location has been Entered")
        Else
            Dim webClient As WebClient = New WebClient()

            '' Add Twitter User Credentials
            webClient.Credentials = New NetworkCredential(Username, password)

            Dim stream As Stream = webClient.OpenRead(location)
            Dim streamReader As StreamReader = New StreamReader(stream)
            Dim response As String = streamReader.ReadToEnd

            stream.Close()

            Return response
        End If
    End Function
#End Region
End Class

Public Class MyProfile
#Region "Methods"
    ''' <summary>
    ''' Updates A User's Twitter Profile Image
    ''' </summary>
    ''' <param name="File">File Location</param>
    ''' <param name="mUsername">User's Username</param>
    Public Function UpdateImage(ByVal File As String, ByVal mUsername As String)
        Dim uri1 As New Uri(My.Settings.TwitterUrl & "account/update_profile_image.xml")
        FileWebRequest(uri1, File, "POST")

        Return Nothing
    End Function

    ''' <summary>
    ''' NewImage() Tries to Update A User's Profile Image
    ''' </summary>
    Public Function NewImage(ByVal FileName As String, ByVal Username As String)
        Dim requestUrl As String = String.Format(My.Settings.TwitterUrl & "account/update_profile_image.xml")
        Dim RewriteFile As Byte()
        Dim Request As System.Net.HttpWebRequest = DirectCast(Net.WebRequest.Create(requestUrl), Net.HttpWebRequest)
        ' The file goes as the "image" field of a multipart body, under the user's credentials.
        Dim bound As String = Guid.NewGuid().ToString()
        Request.ContentType = "multipart/form-data; boundary=" & bound
        Request.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)
        Request.Method = "POST"
        Request.AllowWriteStreamBuffering = True

        Dim requestStream As System.IO.Stream = Request.GetRequestStream
        RewriteFile = My.Computer.FileSystem.ReadAllBytes(FileName)
        Dim head As Byte() = Encoding.UTF8.GetBytes("--" & bound & vbCrLf & "Content-Disposition: form-data; name=""image""; filename=""" & Path.GetFileName(FileName) & """" & vbCrLf & vbCrLf)
        Dim tail As Byte() = Encoding.ASCII.GetBytes(vbCrLf & "--" & bound & "--" & vbCrLf)
        requestStream.Write(head, 0, head.Length)
        requestStream.Write(RewriteFile, 0, RewriteFile.Length)
        requestStream.Write(tail, 0, tail.Length)
        requestStream.Close()
        Dim Response As HttpWebResponse = DirectCast(Request.GetResponse, HttpWebResponse)

        Dim responseReader As New System.IO.StreamReader(Response.GetResponseStream)

        Dim reponseString As String = responseReader.ReadToEnd
        responseReader.Close()

        ' The answer is the updated user, kept where GetUserInfo keeps it.
        Dim doc As New XmlDocument()
        doc.LoadXml(reponseString)
        doc.Save(System.Environment.CurrentDirectory + "\Users_Info.xml")

        Return Nothing
    End Function

    ''' <summary>
    ''' Performs the HTTP Request With Files
    ''' USED FOR UPLOADING IMAGES
    ''' </summary>
    Public Function FileWebRequest(ByVal URI As Uri, ByVal FileName As String, ByVal HTTPMethod As String)
        Dim bytes() As Byte
        Dim response As HttpWebResponse
        Dim srResponse As StreamReader


        Dim request As HttpWebRequest = CType(WebRequest.Create(URI), HttpWebRequest)


        request.Method = HTTPMethod
        request.MaximumAutomaticRedirections = 4
        request.MaximumResponseHeadersLength = 4
        request.Credentials = New NetworkCredential(Globals.myUsername, Globals.myPassword)


        bytes = My.Computer.FileSystem.ReadAllBytes(FileName)
        ' The file goes as the "image" field of a multipart body, whose length is sent first.
        Dim bound As String = Guid.NewGuid().ToString()
        request.ContentType = "multipart/form-data; boundary=" & bound
        Dim head As Byte() = Encoding.UTF8.GetBytes("--" & bound & vbCrLf & "Content-Disposition: form-data; name=""image""; filename=""" & Path.GetFileName(FileName) & """" & vbCrLf & vbCrLf)
        Dim tail As Byte() = Encoding.ASCII.GetBytes(vbCrLf & "--" & bound & "--" & vbCrLf)
        request.ContentLength = head.Length + bytes.Length + tail.Length
        Dim requestStream As Stream = request.GetRequestStream
        requestStream.Write(head, 0, head.Length)
        requestStream.Write(bytes, 0, bytes.Length)
        requestStream.Write(tail, 0, tail.Length)
        Thread.Sleep(300)
        requestStream.Close()

        Try
            ' Get HTTP reply
            response = CType(request.GetResponse(), HttpWebResponse)


            Dim dataStream As Stream = response.GetResponseStream()
            srResponse = New StreamReader(dataStream, System.Text.Encoding.UTF8)
            Dim s As String = srResponse.ReadToEnd

            response.Close()
            srResponse.Close()
        Catch ex As Exception
            My.Application.Log.WriteEntry(ex.ToString, TraceEventType.Critical, 6198)
            Throw
        End Try

        Return Nothing
    End Function
#End Region
End Class
#End Region
End Namespace
