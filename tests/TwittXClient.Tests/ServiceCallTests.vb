Imports System.Drawing
Imports System.Net
Imports TwittXClient.Framework
Imports TwittXClient.TwitterProfile
Imports TwittXFramework.TwittX.Client

''' <summary>Each online job of TweetTweet, UpdateProfile, ImageUploader and the framework, against the service stand-in.</summary>
Public Class ServiceCallTests
    Implements IDisposable

    Private ReadOnly service As New TestService()
    Private ReadOnly tweet As New TweetTweet()

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Dispose()
    End Sub

    ''' <summary>
    ''' Collects the text of every status under the saved document's root, in document order.
    ''' </summary>
    Private Function Texts(ByVal saved As XDocument) As String()
        Return saved.Root.<status>.<text>.Select(Function(t) t.Value).ToArray()
    End Function

    <Fact>
    Public Sub APostShowsFirstInTheFriendsTimelineAndInTheMentionedUsersMentions()
        Assert.True(tweet.PostUpdate(TestService.User, TestService.Password, "fish & chips #soon @ann_reader", "TwittX"))

        ' The third argument is the page: page 1 holds 20 statuses with the new post first, page 2
        ' holds 9.
        tweet.GetFriendTimeline(TestService.User, TestService.Password, 1, service.Folder & "\friends_timeline.xml")
        Assert.Equal("fish & chips #soon @ann_reader", Texts(service.Saved("friends_timeline.xml")).First())
        Assert.Equal(20, Texts(service.Saved("friends_timeline.xml")).Length)
        tweet.GetFriendTimeline(TestService.User, TestService.Password, 2, service.Folder & "\friends_timeline.xml")
        Assert.Equal(9, Texts(service.Saved("friends_timeline.xml")).Length)

        ' Fetched as ann_reader with a count of 200; the post that mentions her comes first.
        tweet.GetMentions("ann_reader", "annpass", 200, service.Folder & "\Mentions.xml")
        Assert.Equal("fish & chips #soon @ann_reader", Texts(service.Saved("Mentions.xml")).First())

        ' PostTweet is run with the proxy bypassed and no proxy address set.
        Globals.BypassProxy = True
        Globals.ProxyServerAdd = Nothing
        ' The plus sign, ampersand and accented letters must come back unchanged in the timeline.
        tweet.PostTweet(TestService.User, TestService.Password, "tea + cake & crème brûlée")
        tweet.GetFriendTimeline(TestService.User, TestService.Password, 1, service.Folder & "\friends_timeline.xml")
        Assert.Equal("tea + cake & crème brûlée", Texts(service.Saved("friends_timeline.xml")).First())
        ' A wrong password makes PostTweet throw a WebException.
        Assert.Throws(Of WebException)(Sub() tweet.PostTweet(TestService.User, "wrong", "not posted"))
    End Sub

    <Fact>
    Public Sub ADirectMessageReachesTheInboxAndTheSentBoxUntilItIsDestroyed()
        tweet.DirectMessage("ann_reader", "see you at eight & bring the book")
        tweet.GetSentMessages(TestService.User, TestService.Password, 1, service.Folder & "\Direct_Sent.xml")
        Dim sent = service.Saved("Direct_Sent.xml").Root.<direct_message>.First()
        Assert.Equal("see you at eight & bring the book", sent.<text>.Value)
        Assert.Equal("ann_reader", sent.<recipient_screen_name>.Value)

        tweet.GetDirectMessages("ann_reader", "annpass", 200, service.Folder & "\Direct_Inbox.xml")
        ' The same message id shows up first in the recipient's inbox.
        Assert.Equal(sent.<id>.Value, service.Saved("Direct_Inbox.xml").Root.<direct_message>.First().<id>.Value)

        ' The id text is converted with CLng because DestroyDirectMsg takes it as a Long.
        tweet.DestroyDirectMsg(TestService.User, TestService.Password, CLng(sent.<id>.Value))
        tweet.GetSentMessages(TestService.User, TestService.Password, 1, service.Folder & "\Direct_Sent.xml")
        Assert.DoesNotContain(sent.<id>.Value, service.Saved("Direct_Sent.xml").Root.<direct_message>.<id>.Select(Function(i) i.Value))
    End Sub

    <Fact>
    Public Sub ADirectMessageToAUserWhoDoesNotFollowIsRefused()
        Dim refused = Assert.Throws(Of WebException)(Sub() tweet.TweetDirect("SampleUser01", "hello"))
        ' The service answers with HTTP 403, which surfaces as the WebException's response status.
        Assert.Equal(HttpStatusCode.Forbidden, CType(refused.Response, HttpWebResponse).StatusCode)
    End Sub

    <Fact>
    Public Sub AFavoriteIsListedUntilItIsDestroyed()
        tweet.AddFavorite(TestService.User, TestService.Password, 1020)
        tweet.GetFavorites(TestService.User, TestService.Password, 1, service.Folder & "\Favorites.xml")
        ' With 1 as the third argument, the first listed favorite is the one just added.
        Assert.Equal("1020", service.Saved("Favorites.xml").Root.<status>.First().<id>.Value)
        ' With 0 as the third argument, 20 favorites come back.
        tweet.GetFavorites(TestService.User, TestService.Password, 0, service.Folder & "\Favorites.xml")
        Assert.Equal(20, service.Saved("Favorites.xml").Root.<status>.Count())

        tweet.DestroyFavorite(TestService.User, TestService.Password, 1020)
        tweet.GetFavorites(TestService.User, TestService.Password, 1, service.Folder & "\Favorites.xml")
        Assert.NotEqual("1020", service.Saved("Favorites.xml").Root.<status>.First().<id>.Value)
    End Sub

    <Fact>
    Public Sub FollowUnfollowAndBlockChangeWhoTheUserFollows()
        ' The framework client checks each change separately from the TweetTweet calls that make
        ' it.
        Dim client As New Twitter(TestService.User, TestService.Password)
        tweet.FollowUser("SampleUser01")
        Assert.Contains("SampleUser01", client.User.Friends().Select(Function(u) u.ScreenName))
        tweet.RemoveFollower("SampleUser01")
        Assert.DoesNotContain("SampleUser01", client.User.Friends().Select(Function(u) u.ScreenName))
        ' Following an unknown screen name throws a WebException.
        Assert.Throws(Of WebException)(Function() tweet.FollowUser("nobody_by_that_name"))

        Globals.BypassProxy = True
        Assert.True(tweet.AddFollower("ExampleDeveloper"))
        Assert.Contains("ExampleDeveloper", client.User.Friends().Select(Function(u) u.ScreenName))
        Assert.True(tweet.BlockFollower(TestService.User, TestService.Password, "bob_writer"))
        ' Blocking bob_writer removes him from both the followers and the friends lists.
        Assert.DoesNotContain("bob_writer", client.User.Followers().Select(Function(u) u.ScreenName))
        Assert.DoesNotContain("bob_writer", client.User.Friends().Select(Function(u) u.ScreenName))
    End Sub

    <Fact>
    Public Sub ProfileColoursDeviceAndImageComeBackFromUsersShow()
        ' All changes are made first; one GetUserInfo below then reads them all back together.
        Dim update As New UpdateProfile()
        update.UpdateLocationDesc(TestService.User, TestService.Password, "Lisbon", "Sam Ple", "Books & tea #reading", "sam@example.org", "http://sam.example")
        update.UpdateProfileColors("112233", "445566", "778899", "aabbcc", "ddeeff")
        update.Updatedevice("SMS")
        Dim picture As String = Path.Combine(service.Folder, "me.png")
        Using image As New Bitmap(30, 20)
            image.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Call New ImageUploader().UploadMyImage(picture)

        tweet.GetUserInfo(TestService.User, TestService.Password)
        Dim user = service.Saved("Users_Info.xml").Root
        Assert.Equal({"Sam Ple", "Lisbon", "Books & tea #reading", "http://sam.example"}, {user.<name>.Value, user.<location>.Value, user.<description>.Value, user.<url>.Value})
        Assert.Equal({"112233", "445566", "778899", "aabbcc", "ddeeff"}, {user.<Profile_Background_Color>.Value, user.<profile_text_color>.Value, user.<profile_link_color>.Value, user.<profile_sidebar_fill_color>.Value, user.<profile_sidebar_border_color>.Value})
        Assert.Equal("sms", user.<device>.Value)
        ' The image is stored under the user's folder as MyTwittXImg, digits, .png.
        Assert.Matches("/profile_images/sample_user/MyTwittXImg\d+\.png$", user.<profile_image_url>.Value)
        ' The 30 by 20 size shows the uploaded picture is what that address serves.
        Dim served As Bitmap = tweet.BitmapFromWeb(user.<profile_image_url>.Value)
        Assert.Equal(New Size(30, 20), served.Size)

        Dim other As String = Path.Combine(service.Folder, "other.png")
        Using image As New Bitmap(12, 8)
            image.Save(other, Imaging.ImageFormat.Png)
        End Using
        Call New MyProfile().NewImage(other, TestService.User)
        ' No GetUserInfo comes in between, so the test expects NewImage itself to leave a
        ' refreshed Users_Info.xml.
        Assert.Equal(New Size(12, 8), tweet.BitmapFromWeb(service.Saved("Users_Info.xml").Root.<profile_image_url>.Value).Size)
        ' UpdateImage puts the first picture back; a fresh GetUserInfo then shows it at 30 by 20.
        Call New MyProfile().UpdateImage(picture, TestService.User)
        tweet.GetUserInfo(TestService.User, TestService.Password)
        Assert.Equal(New Size(30, 20), tweet.BitmapFromWeb(service.Saved("Users_Info.xml").Root.<profile_image_url>.Value).Size)
    End Sub

    <Fact>
    Public Sub CredentialsAreCheckedAndARefusalCarriesTheServicesMessage()
        Assert.True(Twitter.VerifyCredentials(TestService.User, TestService.Password))
        Assert.False(Twitter.VerifyCredentials(TestService.User, "wrong"))
        ' The refusal is a WebException whose Message is the service's own error text.
        Dim refused = Assert.Throws(Of WebException)(Function() New Twitter(TestService.User, "wrong").Status.FriendsTimeline())
        Assert.Equal("Could not authenticate you.", refused.Message)
    End Sub

    <Fact>
    Public Sub TheFrameworkListsFollowersFriendsAndTimelinesAndFollowsAFriend()
        Dim client As New Twitter(TestService.User, TestService.Password, "TwittX Unleashed")
        ' Sorted ordinally, so the uppercase name comes before the lowercase ones regardless of
        ' the service's order.
        Assert.Equal({"ExampleDeveloper", "ann_reader", "bob_writer"}, client.User.Followers().Select(Function(u) u.ScreenName).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray())
        Dim ann As TwitterUser = client.User.Friends().Single(Function(u) u.ScreenName = "ann_reader")
        Assert.Equal("Ann Reader (@ann_reader)", ann.ToString())
        Assert.Equal("Book club meets on Friday.", ann.Status.Text)
        Assert.Equal(20, client.Status.FriendsTimeline().Count)
        Assert.Contains("ExampleDeveloper", client.Status.PublicTimeline().Select(Function(s) s.User.ScreenName))
        Assert.True(client.Status.Show("bob_writer").All(Function(s) s.User.ScreenName = "bob_writer"))

        ' MyFriends follows the named user; the friends list then includes SampleUser01.
        client.Friends.MyFriends(New TwitterFriend With {.UserName = "SampleUser01"})
        Assert.Contains("SampleUser01", client.User.Friends().Select(Function(u) u.ScreenName))
    End Sub
End Class
