Namespace Global.TwittXFramework.TwittX.Client

    ''' <summary>A user of the service, as its XML describes one.</summary>
    Public Class TwitterUser
        Public Property ID As Long
        Public Property UserName As String
        Public Property ScreenName As String
        Public Property Location As String
        Public Property TimeZone As String
        Public Property Description As String
        Public Property ProfileImageUri As Uri
        Public Property ProfileUri As Uri
        Public Property IsProtected As Boolean
        Public Property NumberOfFollowers As Integer
        Public Property Friends_count As Integer
        ''' <summary>The user's latest status, where the service sends one.</summary>
        Public Property Status As TwitterStatus

        ''' <summary>
        ''' Builds a user from one user element. A missing child element gives Nothing for text, 0
        ''' for numbers (through Number) and Nothing for addresses (through Address). A count above
        ''' Integer.MaxValue, such as 3000000000, still passes Number but makes CInt throw
        ''' OverflowException.
        ''' </summary>
        Friend Shared Function Parse(ByVal user As XElement) As TwitterUser
            ' IsProtected is True only for the exact text "true", so "True" or a missing element
            ' gives False.
            Dim parsed As New TwitterUser With {
                .ID = Number(user.<id>.Value),
                .UserName = user.<name>.Value,
                .ScreenName = user.<screen_name>.Value,
                .Location = user.<location>.Value,
                .TimeZone = user.<time_zone>.Value,
                .Description = user.<description>.Value,
                .ProfileImageUri = Address(user.<profile_image_url>.Value),
                .ProfileUri = Address(user.<url>.Value),
                .IsProtected = (user.<protected>.Value = "true"),
                .NumberOfFollowers = CInt(Number(user.<followers_count>.Value)),
                .Friends_count = CInt(Number(user.<friends_count>.Value))}
            ' The status gets this user as its author, so TwitterStatus.Parse does not parse a
            ' user again. Only the first status child is read.
            If user.<status>.Any() Then parsed.Status = TwitterStatus.Parse(user.<status>.First(), parsed)
            Return parsed
        End Function

        ''' <summary>
        ''' TryParse leaves value at 0 when it fails, so Nothing, "" or "12a" all give 0, just like
        ''' a real zero.
        ''' </summary>
        Friend Shared Function Number(ByVal text As String) As Long
            Dim value As Long
            Long.TryParse(text, value)
            Return value
        End Function

        ''' <summary>
        ''' Only absolute URIs are kept. Relative, empty or missing text leaves value as Nothing.
        ''' </summary>
        Private Shared Function Address(ByVal text As String) As Uri
            Dim value As Uri = Nothing
            Uri.TryCreate(text, UriKind.Absolute, value)
            Return value
        End Function

        ''' <summary>Who the user is: "Name (@screen_name)".</summary>
        Public Overrides Function ToString() As String
            ' Nothing fields concatenate as empty text, so a user with no names shows as " (@)".
            Return UserName & " (@" & ScreenName & ")"
        End Function
    End Class

    ''' <summary>One status: its text, when and from where it was sent, and its author.</summary>
    Public Class TwitterStatus
        Public Property ID As Long
        Public Property Text As String
        Public Property Source As String
        Public Property CreatedAt As String
        Public Property User As TwitterUser

        ''' <summary>
        ''' A non-Nothing author is used as is. With Nothing, the nested user element is parsed
        ''' instead, and that user may carry its own first status.
        ''' </summary>
        Friend Shared Function Parse(ByVal status As XElement, ByVal author As TwitterUser) As TwitterStatus
            Dim parsed As New TwitterStatus With {
                .ID = TwitterUser.Number(status.<id>.Value),
                .Text = status.<text>.Value,
                .Source = status.<source>.Value,
                .CreatedAt = status.<created_at>.Value,
                .User = author}
            If author Is Nothing AndAlso status.<user>.Any() Then parsed.User = TwitterUser.Parse(status.<user>.First())
            Return parsed
        End Function

        Friend Shared Function ParseList(ByVal answer As XDocument) As List(Of TwitterStatus)
            ' Only status elements directly under the root are read, and each one takes its author
            ' from its own user element.
            Return answer.Root.<status>.Select(Function(status) Parse(status, Nothing)).ToList()
        End Function

        Public Overrides Function ToString() As String
            ' For screen name "bob" and text "hi" this gives "@bob: hi". With no user it gives
            ' just the text.
            Return If(User Is Nothing, "", "@" & User.ScreenName & ": ") & Text
        End Function
    End Class

    ''' <summary>A list of users that a BindingSource or a grid can show.</summary>
    Public Class TwitterUserCollection
        Inherits List(Of TwitterUser)

        Friend Shared Function Parse(ByVal answer As XDocument) As TwitterUserCollection
            Dim users As New TwitterUserCollection()
            ' Only user elements directly under the root are read. Any other root gives an empty
            ' collection.
            users.AddRange(answer.Root.<user>.Select(Function(user) TwitterUser.Parse(user)))
            Return users
        End Function
    End Class

    ''' <summary>A user to follow, named by UserName.</summary>
    Public Class TwitterFriend
        Public Property UserName As String
    End Class

End Namespace
