' Stand-in for the microblogging service's v1 XML API, which can't be reached from here. It serves,
' on loopback (a small HTTP/1.1 server over TcpListener), only the endpoints the program calls, over real state (users, statuses, direct
' messages, favorites, follows, blocks, profiles, images) seeded from seed.xml, with Basic
' authentication, answering in the XML shapes the program reads.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Collections.Specialized
Imports System.Net.Sockets
Imports System.Threading
Imports System.Web

Namespace ApiService

    Public Class Account
        Public Id As Long
        Public ScreenName, Password, Name, Location, Description, Url, TimeZone, Email As String
        Public Device As String = "none"
        ''' <summary>Background, text, link, sidebar fill and sidebar border, as bare hex digits.</summary>
        Public Colors() As String
        Public ReadOnly Following As New HashSet(Of Long)()
        Public ReadOnly Blocked As New HashSet(Of Long)()
        ''' <summary>Favorite status ids, the newest favorite last.</summary>
        Public ReadOnly Favorites As New List(Of Long)()
        Public ImageName As String = "default.png"
        Public Image As Byte()
    End Class

    Public Class Post
        Public Id As Long
        Public UserId As Long
        Public Text, Source As String
        Public CreatedAt As Date
    End Class

    Public Class Message
        Public Id As Long
        Public SenderId, RecipientId As Long
        Public Text As String
        Public CreatedAt As Date
    End Class

    ''' <summary>An answer other than 200: its status code and the service's message.</summary>
    Public Class ServiceError
        Inherits Exception
        Public ReadOnly Code As Integer

        Public Sub New(ByVal code As Integer, ByVal message As String)
            MyBase.New(message)
            Me.Code = code
        End Sub
    End Class

    ''' <summary>One HTTP request as it came over the socket.</summary>
    Public Class Request
        Public Method, Path, Host, ContentType, Authorization As String
        Public Query As NameValueCollection
        Public Body As Byte() = {}

        ''' <summary>
        ''' Reads the request line, the headers and a body of Content-Length bytes; Nothing when the
        ''' client has closed the connection. A POST with neither
        ''' Content-Length nor a body, as Mono's HttpWebRequest sends one, has an empty body. The fields
        ''' of a form-encoded body join those of the query string.
        ''' </summary>
        Public Shared Function Read(ByVal stream As Stream) As Request
            Dim head As New List(Of Byte)()
            Do
                Dim one As Integer = stream.ReadByte()
                If one < 0 Then Return Nothing
                head.Add(CByte(one))
            Loop Until head.Count >= 4 AndAlso head(head.Count - 1) = 10 AndAlso head(head.Count - 2) = 13 AndAlso head(head.Count - 3) = 10
            Dim lines() As String = Encoding.ASCII.GetString(head.ToArray()).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim target() As String = lines(0).Split(" "c)
            Dim request As New Request With {.Method = target(0)}
            Dim question As Integer = target(1).IndexOf("?"c)
            request.Path = Uri.UnescapeDataString(If(question < 0, target(1), target(1).Substring(0, question)).TrimStart("/"c))
            request.Query = HttpUtility.ParseQueryString(If(question < 0, "", target(1).Substring(question + 1)))
            Dim length As Integer = 0
            For Each line As String In lines.Skip(1)
                Dim colon As Integer = line.IndexOf(":"c)
                Dim value As String = line.Substring(colon + 1).Trim()
                Select Case line.Substring(0, colon).ToLowerInvariant()
                    Case "host" : request.Host = value
                    Case "content-type" : request.ContentType = value
                    Case "authorization" : request.Authorization = value
                    Case "content-length" : length = CInt(value)
                End Select
            Next
            request.Body = New Byte(length - 1) {}
            Dim offset As Integer = 0
            While offset < length
                Dim count As Integer = stream.Read(request.Body, offset, length - offset)
                If count = 0 Then Exit While
                offset += count
            End While
            If If(request.ContentType, "").StartsWith("application/x-www-form-urlencoded") Then request.Query.Add(HttpUtility.ParseQueryString(Encoding.ASCII.GetString(request.Body)))
            Return request
        End Function
    End Class

    Public Class Service
        Private Const PageSize As Integer = 20
        ''' <summary>Every XML answer opens with it, as the service's do (the program counts on its length).</summary>
        Private Const Declaration As String = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbLf
        Private ReadOnly accounts As New List(Of Account)()
        Private ReadOnly posts As New List(Of Post)()
        Private ReadOnly messages As New List(Of Message)()
        Private ReadOnly gate As New Object()
        Private listener As TcpListener

        ''' <summary>Loads the users, follows, statuses, messages and favorites of a seed file.</summary>
        Public Sub New(ByVal seedFile As String)
            Dim seed As XDocument = XDocument.Load(seedFile)
            For Each user In seed.Root.<user>
                accounts.Add(New Account With {.Id = CLng(user.@id), .ScreenName = user.@screen_name, .Password = user.@password,
                    .Name = user.@name, .Location = user.@location, .Description = user.@description, .Url = user.@url,
                    .TimeZone = user.@time_zone, .Email = "", .Colors = user.@colors.Split(" "c)})
            Next
            For Each pair In seed.Root.<follow>
                Find(pair.@who).Following.Add(Find(pair.@whom).Id)
            Next
            For Each status In seed.Root.<status>
                posts.Add(New Post With {.Id = CLng(status.@id), .UserId = Find(status.@by).Id, .Text = status.Value, .Source = "web", .CreatedAt = Date.Parse(status.@at)})
            Next
            For Each message In seed.Root.<message>
                messages.Add(New Message With {.Id = CLng(message.@id), .SenderId = Find(message.@from).Id, .RecipientId = Find(message.@to).Id, .Text = message.Value, .CreatedAt = Date.Parse(message.@at)})
            Next
            For Each favorite In seed.Root.<favorite>
                Find(favorite.@who).Favorites.Add(CLng(favorite.@status))
            Next
        End Sub

        ''' <summary>Serves http://127.0.0.1:port/ until Stop; each connection is answered on a pool thread.</summary>
        Public Sub Start(ByVal port As Integer)
            listener = New TcpListener(IPAddress.Loopback, port)
            listener.Start()
            Dim loopThread As New Thread(
                Sub()
                    Try
                        While True
                            Dim client As TcpClient = listener.AcceptTcpClient()
                            ThreadPool.QueueUserWorkItem(Sub() Answer(client))
                        End While
                    Catch ex As SocketException
                    End Try
                End Sub)
            loopThread.IsBackground = True
            loopThread.Start()
        End Sub

        Public Sub [Stop]()
            listener.Stop()
        End Sub

        ''' <summary>
        ''' Answers the one request of a connection. The body runs to the end of the connection, without a
        ''' Content-Length: Mono's HttpWebRequest gives a connection back to its pool only once it has read
        ''' to the end, and the program leaves the answers to refused requests unclosed.
        ''' </summary>
        Private Sub Answer(ByVal client As TcpClient)
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Dim request As Request = Request.Read(stream)
                If request Is Nothing Then Return
                Dim code As Integer = 200
                Dim contentType As String = "application/xml; charset=utf-8"
                Dim body As Byte()
                Try
                    Dim result As Object
                    SyncLock gate
                        result = Route(request)
                    End SyncLock
                    If TypeOf result Is Byte() Then
                        body = CType(result, Byte())
                        contentType = "image/png"
                    Else
                        body = Encoding.UTF8.GetBytes(Declaration & CType(result, XElement).ToString())
                    End If
                Catch ex As ServiceError
                    code = ex.Code
                    body = Encoding.UTF8.GetBytes(Declaration & New XElement("hash", New XElement("request", "/" & request.Path), New XElement("error", ex.Message)).ToString())
                End Try
                Dim head As String = "HTTP/1.1 " & code & " " & CType(code, HttpStatusCode).ToString() & vbCrLf &
                    "Content-Type: " & contentType & vbCrLf & "Connection: close" & vbCrLf &
                    If(code = 401, "WWW-Authenticate: Basic realm=""Service API""" & vbCrLf, "") & vbCrLf
                Dim headBytes As Byte() = Encoding.ASCII.GetBytes(head)
                stream.Write(headBytes, 0, headBytes.Length)
                stream.Write(body, 0, body.Length)
            End Using
        End Sub

        Private Function Route(ByVal request As Request) As Object
            Dim root As String = "http://" & request.Host & "/"
            Dim path As String = request.Path.TrimEnd("/"c)
            If path.EndsWith(".xml") Then path = path.Substring(0, path.Length - 4)
            Dim query = request.Query
            Dim part() As String = path.Split("/"c)

            ' Open to everyone.
            Select Case path
                Case "statuses/public_timeline"
                    Return Statuses(Timeline(Function(p) True).Take(PageSize), Nothing, root)
                Case "users/show"
                    Return UserXml(Find(query("screen_name")), Nothing, root, True)
            End Select
            If part(0) = "profile_images" AndAlso part.Length = 3 Then Return ProfileImage(Find(part(1)))

            Dim viewer As Account = Authenticate(request)
            Select Case path
                Case "account/verify_credentials"
                    Return UserXml(viewer, viewer, root, True)
                Case "statuses/friends_timeline"
                    ' Only page is read here; a count or since_id, which the service honours on
                    ' this call, is ignored, so every page holds at most twenty statuses.
                    Return Statuses(Paged(Timeline(Function(p) p.UserId = viewer.Id OrElse viewer.Following.Contains(p.UserId)), query("page")), viewer, root)
                Case "statuses/user_timeline"
                    Dim author As Account = Find(query("screen_name"))
                    Return Statuses(Paged(Timeline(Function(p) p.UserId = author.Id), query("page")), viewer, root)
                Case "statuses/mentions"
                    Dim mention As String = "@" & viewer.ScreenName
                    ' Here a status is a mention when its text contains @name anywhere, ignoring
                    ' case, so @ann also matches text holding @anna, whereas the service matched
                    ' whole screen names.
                    Return Statuses(Timeline(Function(p) p.Text.IndexOf(mention, StringComparison.OrdinalIgnoreCase) >= 0).Take(Count(query("count"))), viewer, root)
                Case "statuses/update"
                    Dim post As New Post With {.Id = posts.Select(Function(p) p.Id).DefaultIfEmpty(1000).Max() + 1, .UserId = viewer.Id,
                        .Text = If(query("status"), ""), .Source = If(query("source"), "web"), .CreatedAt = Date.UtcNow}
                    posts.Add(post)
                    Return StatusXml(post, viewer, root)
                Case "statuses/followers"
                    ' All followers come back in one list and any page parameter is ignored,
                    ' whereas the service sent them a hundred per page.
                    Return Users(accounts.Where(Function(a) a.Following.Contains(viewer.Id)), viewer, root)
                Case "statuses/friends"
                    Return Users(accounts.Where(Function(a) viewer.Following.Contains(a.Id)), viewer, root)
                Case "favorites"
                    Dim favorites = viewer.Favorites.AsEnumerable().Reverse().Select(Function(id) posts.FirstOrDefault(Function(p) p.Id = id)).Where(Function(p) p IsNot Nothing)
                    Return Statuses(Paged(favorites, query("page")), viewer, root)
                Case "direct_messages"
                    Return MessageList(messages.Where(Function(m) m.RecipientId = viewer.Id).OrderByDescending(Function(m) m.CreatedAt).Take(Count(query("count"))), root)
                Case "direct_messages/sent"
                    Return MessageList(Paged(messages.Where(Function(m) m.SenderId = viewer.Id).OrderByDescending(Function(m) m.CreatedAt), query("page")), root)
                Case "direct_messages/new"
                    Dim recipient As Account = Find(query("user"))
                    If Not recipient.Following.Contains(viewer.Id) Then Throw New ServiceError(403, "You cannot send messages to users who are not following you.")
                    Dim message As New Message With {.Id = messages.Select(Function(m) m.Id).DefaultIfEmpty(500).Max() + 1, .SenderId = viewer.Id,
                        .RecipientId = recipient.Id, .Text = If(query("text"), ""), .CreatedAt = Date.UtcNow}
                    messages.Add(message)
                    Return MessageXml(message, root)
                Case "account/update_profile_colors"
                    Dim keys() As String = {"Profile_Background_Color", "Profile_Text_Color", "Profile_Link_Color", "Profile_Sidebar_Fill_Color", "Profile_Sidebar_Border_Color"}
                    For i As Integer = 0 To keys.Length - 1
                        If query(keys(i)) <> "" Then viewer.Colors(i) = query(keys(i)).TrimStart("#"c)
                    Next
                    Return UserXml(viewer, viewer, root, False)
                Case "account/update_delivery_device"
                    Dim device As String = If(query("device"), "").ToLowerInvariant()
                    If Not {"sms", "im", "none"}.Contains(device) Then Throw New ServiceError(403, "Device must be sms, im or none.")
                    viewer.Device = device
                    Return UserXml(viewer, viewer, root, False)
                Case "account/update_profile"
                    If query("name") <> "" Then viewer.Name = query("name")
                    If query("email") <> "" Then viewer.Email = query("email")
                    If query("url") <> "" Then viewer.Url = query("url")
                    If query("location") <> "" Then viewer.Location = query("location")
                    If query("description") <> "" Then viewer.Description = query("description")
                    Return UserXml(viewer, viewer, root, False)
                Case "account/update_profile_image"
                    ReceiveImage(viewer, request)
                    Return UserXml(viewer, viewer, root, False)
            End Select

            If part.Length = 3 Then
                Select Case part(0) & "/" & part(1)
                    Case "favorites/create"
                        Dim post As Post = FindPost(part(2))
                        If Not viewer.Favorites.Contains(post.Id) Then viewer.Favorites.Add(post.Id)
                        Return StatusXml(post, viewer, root)
                    Case "favorites/destroy"
                        Dim post As Post = FindPost(part(2))
                        viewer.Favorites.Remove(post.Id)
                        Return StatusXml(post, viewer, root)
                    Case "direct_messages/destroy"
                        Dim message As Message = messages.FirstOrDefault(Function(m) m.Id.ToString() = part(2) AndAlso (m.SenderId = viewer.Id OrElse m.RecipientId = viewer.Id))
                        If message Is Nothing Then Throw New ServiceError(404, "No direct message with that ID found.")
                        messages.Remove(message)
                        Return MessageXml(message, root)
                    Case "friendships/create"
                        Return Follow(viewer, Find(part(2)), root)
                    Case "friendships/destroy"
                        Dim other As Account = Find(part(2))
                        viewer.Following.Remove(other.Id)
                        Return UserXml(other, viewer, root, False)
                    Case "blocks/create"
                        Dim other As Account = Find(part(2))
                        viewer.Blocked.Add(other.Id)
                        viewer.Following.Remove(other.Id)
                        other.Following.Remove(viewer.Id)
                        Return UserXml(other, viewer, root, False)
                End Select
            End If
            Throw New ServiceError(404, "This method does not exist.")
        End Function

        ''' <summary>The account that the request's Basic credentials name; 401 (with a challenge) otherwise.</summary>
        Private Function Authenticate(ByVal request As Request) As Account
            Dim header As String = request.Authorization
            If header Is Nothing OrElse Not header.StartsWith("Basic ", StringComparison.OrdinalIgnoreCase) Then
                Throw New ServiceError(401, "Could not authenticate you.")
            End If
            Dim pair As String = Encoding.UTF8.GetString(Convert.FromBase64String(header.Substring(6).Trim()))
            Dim colon As Integer = pair.IndexOf(":"c)
            Dim account As Account = Nothing
            If colon > 0 Then account = accounts.FirstOrDefault(Function(a) String.Equals(a.ScreenName, pair.Substring(0, colon), StringComparison.OrdinalIgnoreCase))
            If account Is Nothing OrElse account.Password <> pair.Substring(colon + 1) Then Throw New ServiceError(401, "Could not authenticate you.")
            Return account
        End Function

        ''' <summary>A user by screen name or id; 404 when there is none.</summary>
        Private Function Find(ByVal name As String) As Account
            Dim account As Account = accounts.FirstOrDefault(Function(a) String.Equals(a.ScreenName, name, StringComparison.OrdinalIgnoreCase) OrElse a.Id.ToString() = name)
            If account Is Nothing Then Throw New ServiceError(404, "Not found")
            Return account
        End Function

        Private Function ByIdOrNothing(ByVal id As Long) As Account
            Return accounts.FirstOrDefault(Function(a) a.Id = id)
        End Function

        Private Function FindPost(ByVal id As String) As Post
            Dim post As Post = posts.FirstOrDefault(Function(p) p.Id.ToString() = id)
            If post Is Nothing Then Throw New ServiceError(404, "No status found with that ID.")
            Return post
        End Function

        Private Function Follow(ByVal viewer As Account, ByVal other As Account, ByVal root As String) As XElement
            If other.Blocked.Contains(viewer.Id) Then Throw New ServiceError(403, "Could not follow user: you have been blocked.")
            If other.Id <> viewer.Id Then viewer.Following.Add(other.Id)
            Return UserXml(other, viewer, root, False)
        End Function

        ''' <summary>Statuses that pass the test, newest first.</summary>
        Private Function Timeline(ByVal test As Func(Of Post, Boolean)) As IEnumerable(Of Post)
            Return posts.Where(test).OrderByDescending(Function(p) p.CreatedAt).ThenByDescending(Function(p) p.Id)
        End Function

        ''' <summary>One page of twenty; a missing page or a page below 1 is the first.</summary>
        Private Shared Function Paged(Of T)(ByVal items As IEnumerable(Of T), ByVal page As String) As IEnumerable(Of T)
            Dim number As Integer
            If Not Integer.TryParse(page, number) OrElse number < 1 Then number = 1
            Return items.Skip((number - 1) * PageSize).Take(PageSize)
        End Function

        ''' <summary>How many to send: count, 20 when missing, at most 200.</summary>
        Private Shared Function Count(ByVal requested As String) As Integer
            Dim number As Integer
            If Not Integer.TryParse(requested, number) OrElse number < 1 Then number = PageSize
            Return Math.Min(number, 200)
        End Function

        Private Shared Function Stamp(ByVal time As Date) As String
            ' Times go out as year-month-day and 24-hour clock without a zone, unlike the
            ' service's XML, which writes the weekday, month name, time, UTC offset and year.
            Return time.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        Private Function Statuses(ByVal items As IEnumerable(Of Post), ByVal viewer As Account, ByVal root As String) As XElement
            Return New XElement("statuses", New XAttribute("type", "array"), items.Select(Function(p) StatusXml(p, viewer, root)))
        End Function

        Private Function StatusXml(ByVal post As Post, ByVal viewer As Account, ByVal root As String) As XElement
            Return New XElement("status", StatusFields(post, viewer), UserXml(ByIdOrNothing(post.UserId), viewer, root, False))
        End Function

        Private Function StatusFields(ByVal post As Post, ByVal viewer As Account) As Object()
            ' truncated is always false and both in_reply_to fields are always empty here, while
            ' the service fills them from the status.
            Return {New XElement("created_at", Stamp(post.CreatedAt)), New XElement("id", post.Id), New XElement("text", post.Text),
                New XElement("source", post.Source), New XElement("truncated", "false"),
                New XElement("in_reply_to_status_id"), New XElement("in_reply_to_user_id"),
                New XElement("favorited", (viewer IsNot Nothing AndAlso viewer.Favorites.Contains(post.Id)).ToString().ToLowerInvariant())}
        End Function

        Private Function Users(ByVal items As IEnumerable(Of Account), ByVal viewer As Account, ByVal root As String) As XElement
            Return New XElement("users", New XAttribute("type", "array"), items.Select(Function(a) UserXml(a, viewer, root, True)))
        End Function

        ''' <summary>A user's fields, under the element names the program reads; with the latest status when asked.</summary>
        Private Function UserXml(ByVal account As Account, ByVal viewer As Account, ByVal root As String, ByVal withStatus As Boolean) As XElement
            Dim user As New XElement("user", UserFields(account, viewer, root))
            If Not withStatus Then Return user
            Dim latest As Post = Timeline(Function(p) p.UserId = account.Id).FirstOrDefault()
            If latest IsNot Nothing Then user.Add(New XElement("status", StatusFields(latest, viewer)))
            Return user
        End Function

        Private Function UserFields(ByVal account As Account, ByVal viewer As Account, ByVal root As String) As Object()
            ' protected and notifications are always false here, where the service reports each
            ' account's setting, and the background colour goes out as Profile_Background_Color,
            ' capitalised unlike the service's profile_background_color and the other colour
            ' elements.
            Return {New XElement("id", account.Id), New XElement("name", account.Name), New XElement("screen_name", account.ScreenName),
                New XElement("location", account.Location), New XElement("description", account.Description),
                New XElement("profile_image_url", root & "profile_images/" & account.ScreenName & "/" & account.ImageName),
                New XElement("url", account.Url), New XElement("protected", "false"),
                New XElement("followers_count", accounts.Where(Function(a) a.Following.Contains(account.Id)).Count()),
                New XElement("Profile_Background_Color", account.Colors(0)), New XElement("profile_text_color", account.Colors(1)),
                New XElement("profile_link_color", account.Colors(2)), New XElement("profile_sidebar_fill_color", account.Colors(3)),
                New XElement("profile_sidebar_border_color", account.Colors(4)),
                New XElement("friends_count", account.Following.Count), New XElement("favourites_count", account.Favorites.Count),
                New XElement("time_zone", account.TimeZone), New XElement("statuses_count", posts.Where(Function(p) p.UserId = account.Id).Count()),
                New XElement("notifications", "false"),
                New XElement("following", (viewer IsNot Nothing AndAlso viewer.Following.Contains(account.Id)).ToString().ToLowerInvariant()),
                New XElement("device", account.Device)}
        End Function

        Private Function MessageList(ByVal items As IEnumerable(Of Message), ByVal root As String) As XElement
            Return New XElement("direct-messages", New XAttribute("type", "array"), items.Select(Function(m) MessageXml(m, root)))
        End Function

        Private Function MessageXml(ByVal message As Message, ByVal root As String) As XElement
            Dim sender As Account = ByIdOrNothing(message.SenderId)
            Dim recipient As Account = ByIdOrNothing(message.RecipientId)
            Return New XElement("direct_message", New XElement("id", message.Id), New XElement("sender_id", sender.Id),
                New XElement("text", message.Text), New XElement("recipient_id", recipient.Id), New XElement("created_at", Stamp(message.CreatedAt)),
                New XElement("sender_screen_name", sender.ScreenName), New XElement("recipient_screen_name", recipient.ScreenName),
                New XElement("sender", UserFields(sender, Nothing, root)), New XElement("recipient", UserFields(recipient, Nothing, root)))
        End Function

        ''' <summary>
        ''' Takes the image out of a multipart body with one part, the form field "image": its part
        ''' headers end at the first blank line, and the bytes run, one character each in ISO-8859-1,
        ''' to the line break before the closing boundary (lines end as the sender's platform ends them).
        ''' </summary>
        Private Shared Sub ReceiveImage(ByVal account As Account, ByVal request As Request)
            If request.ContentType Is Nothing OrElse request.ContentType.IndexOf("boundary=", StringComparison.OrdinalIgnoreCase) < 0 Then Throw New ServiceError(403, "The image must be sent as multipart/form-data.")
            Dim boundary As String = request.ContentType.Substring(request.ContentType.IndexOf("boundary=", StringComparison.OrdinalIgnoreCase) + 9).Trim(""""c)
            Dim body As String = Encoding.GetEncoding("iso-8859-1").GetString(request.Body)
            Dim headersEnd As Integer = body.IndexOf(vbLf & vbLf)
            Dim crlfEnd As Integer = body.IndexOf(vbCrLf & vbCrLf)
            Dim dataStart As Integer = headersEnd + 2
            If crlfEnd >= 0 AndAlso (headersEnd < 0 OrElse crlfEnd < headersEnd) Then
                headersEnd = crlfEnd
                dataStart = crlfEnd + 4
            End If
            Dim dataEnd As Integer = body.LastIndexOf(vbLf & "--" & boundary & "--")
            If dataEnd > 0 AndAlso body(dataEnd - 1) = vbCr Then dataEnd -= 1
            If headersEnd < 0 OrElse dataEnd < dataStart Then Throw New ServiceError(403, "The image could not be read.")
            Dim headers As String = body.Substring(0, headersEnd)
            ' The part's Content-Disposition is "form-data", with the parameter name="image".
            Dim disposition() As String = headers.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(line) line.StartsWith("Content-Disposition:", StringComparison.OrdinalIgnoreCase)).Select(Function(line) line.Substring(20).Split(";"c).Select(Function(part) part.Trim()).ToArray()).FirstOrDefault()
            If disposition Is Nothing OrElse disposition(0) <> "form-data" OrElse Not disposition.Contains("name=""image""") Then Throw New ServiceError(403, "The image field is missing.")
            Dim nameStart As Integer = headers.IndexOf("filename=""")
            If nameStart < 0 Then Throw New ServiceError(403, "The image has no file name.")
            nameStart += 10
            account.ImageName = Path.GetFileName(headers.Substring(nameStart, headers.IndexOf(""""c, nameStart) - nameStart))
            account.Image = Encoding.GetEncoding("iso-8859-1").GetBytes(body.Substring(dataStart, dataEnd - dataStart))
        End Sub

        ''' <summary>The user's uploaded image, else a square of the user's background colour.</summary>
        Private Shared Function ProfileImage(ByVal account As Account) As Byte()
            If account.Image IsNot Nothing Then Return account.Image
            Using picture As New Bitmap(48, 48), canvas As Graphics = Graphics.FromImage(picture), stream As New MemoryStream()
                canvas.Clear(ColorTranslator.FromHtml("#" & account.Colors(0)))
                picture.Save(stream, ImageFormat.Png)
                Return stream.ToArray()
            End Using
        End Function
    End Class

    Module Program
        ''' <summary>ApiService [port]: serves the seed beside the program on 127.0.0.1 (port 8088 by default).</summary>
        Sub Main(ByVal args() As String)
            Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8088)
            Dim service As New Service(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.xml"))
            service.Start(port)
            Console.WriteLine("Service stand-in on http://127.0.0.1:" & port & "/")
            Thread.Sleep(Timeout.Infinite)
        End Sub
    End Module

End Namespace
