Imports TwittXClient.Framework
Imports TwittXFramework.TwittX.Client
Imports Settings = TwittXClient.My.MySettings

''' <summary>Each job of the main window, through its own handlers, against the service stand-in.</summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets a fresh MainWindow with its own
    ''' store, service folder and shown form.
    ''' </summary>
    Private ReadOnly window As New MainWindow()
    ''' <summary>
    ''' Acts on the service directly, as another account or to read lists back, without going
    ''' through the form.
    ''' </summary>
    Private ReadOnly tweet As New TweetTweet()
    Private ReadOnly form As frmMain = window.Form
    ''' <summary>
    ''' These four settings are captured before the test changes them; Dispose writes them back.
    ''' </summary>
    Private ReadOnly savedUser As String = Settings.Default.Username
    Private ReadOnly savedPassword As String = Settings.Default.Password
    Private ReadOnly savedInterval As Integer = Settings.Default.AutoInterval
    Private ReadOnly savedEnabled As Boolean = Settings.Default.AutoEnabled

    Public Sub Dispose() Implements IDisposable.Dispose
        ' MainWindow.Dispose first waits until no worker is busy, so no worker can still read the
        ' settings when they are restored below.
        window.Dispose()
        Settings.Default.Username = savedUser
        Settings.Default.Password = savedPassword
        Settings.Default.AutoInterval = savedInterval
        Settings.Default.AutoEnabled = savedEnabled
        ' Saving keeps the restored values from being left changed on disk for later runs.
        Settings.Default.Save()
    End Sub

    Private Function Friends() As IEnumerable(Of String)
        ' Reads sample_user's friends from the service, independently of what the form shows.
        Return New Twitter(TestService.User, TestService.Password).User.Friends().Select(Function(u) u.ScreenName)
    End Function

    Private Function ServiceFavorites() As IEnumerable(Of String)
        ' Read hands the lambda a file path to fill and returns the parsed XML. These are the
        ' status ids on page 1 of sample_user's favorites, and callers use First() as the newest.
        Return window.Service.Read(Sub(file) tweet.GetFavorites(TestService.User, TestService.Password, 1, file)).Root.<status>.<id>.Select(Function(i) i.Value)
    End Function

    Private Function ServiceSent() As IEnumerable(Of String)
        ' Texts of sample_user's sent direct messages; callers take First() as the message just
        ' sent.
        Return window.Service.Read(Sub(file) tweet.GetSentMessages(TestService.User, TestService.Password, 1, file)).Root.<direct_message>.<text>.Select(Function(t) t.Value)
    End Function

    ''' <summary>Runs the handler while the service can't be reached, and returns the message it showed.</summary>
    Private Function Offline(ByVal handler As String) As String
        Dim live As String = Settings.Default.TwitterUrl
        ' Points the service address at port 1 on the local machine, where a connection is
        ' expected to fail. The original address is kept in live.
        Settings.Default("TwitterUrl") = "http://127.0.0.1:1/"
        Try
            window.Handle(handler)
            ' The condition is always true, so this only waits until every worker has finished.
            window.WaitUntil(Function() True)
        Finally
            ' Restores the address even if the handler throws, so later steps reach the service
            ' again.
            Settings.Default("TwitterUrl") = live
        End Try
        Return window.Shown.Last()
    End Function

    <Fact>
    Public Sub AtStartTheLoginBoxesHoldWhatALoginWithRememberMeSaved()
        ' With Remember Me checked, a successful login saves the username and password settings.
        form.ckRememberMe.Checked = True
        window.LogIn()
        ' The saved password setting must not contain the plain password. Yet the next form shows
        ' it in the box, so that form turns the stored value back into the password.
        Assert.DoesNotContain(TestService.Password, Settings.Default.Password)
        Using nextStart As New frmMain()
            nextStart.Show()
            Assert.Equal(TestService.User, nextStart.txtUsername.Text)
            Assert.Equal(TestService.Password, nextStart.txtPassword.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutItsDictionaryTheWindowStillShowsTheStoredListsAndSaysWhatIsMissing()
        ' The MainWindow constructor copied both dictionary files into this folder, so the next
        ' form finds one of them missing.
        File.Delete(Path.Combine(window.Service.Folder, "english.aff"))
        TestStore.Execute("INSERT INTO status(id, screen_name, text, status_id) VALUES (@id, @name, @text, @status)", "@id", "4", "@name", "ann_reader", "@text", "Book club meets on Friday.", "@status", "1033")
        ' A second form loads the stored lists even without the dictionary, and its message box
        ' (recorded in Shown) names the missing file.
        Using nextStart As New frmMain()
            nextStart.Show()
            Application.DoEvents()
            Assert.Equal("Book club meets on Friday.", nextStart.TwittXClientDataSet.status.Single().text)
            Assert.Contains("english.aff", window.Shown.Last())
        End Using
    End Sub

    <Fact>
    Public Sub LogInRefusesBlankAndWrongCredentialsThenLoadsEveryList()
        ' Posts as ann_reader before the login, so the timeline that loads includes this status.
        tweet.PostUpdate("ann_reader", "annpass", "A status whose id is past 32 bits.", "web")
        ' The text boxes start empty, which gives the first refusal.
        window.Handle("cmdLogin_Click")
        window.WaitUntil(Function() window.Shown.Count = 1)
        form.txtUsername.Text = TestService.User
        form.txtPassword.Text = "wrong"
        window.Handle("cmdLogin_Click")
        window.WaitUntil(Function() window.Shown.Count = 2)
        ' Blank and wrong credentials show the same text, and the ribbon stays locked.
        Assert.Equal({"Please Enter A Valid Username And Password", "Please Enter A Valid Username And Password"}, window.Shown)
        Assert.False(form.RibbonControl.Enabled)

        form.txtPassword.Text = TestService.Password
        window.Handle("cmdLogin_Click")
        ' Waits for all three lists: 20 timeline rows, 20 favorites and 5 mentions.
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count = 20 AndAlso form.TwittXClientDataSet.Favorites.Count = 20 AndAlso form.TwittXClientDataSet.Tweets.Count = 5)
        Assert.Equal("You Have Successfully Logged-In. Select From Main Menu To Get Started", window.Shown.Last())
        Assert.Equal("Logged In: sample_user", form.bbUpdateStatus.Caption)
        Assert.True(form.RibbonControl.Enabled)
        Assert.Same(form.xtbHome, form.XtraTabControl1.SelectedTabPage)
        ' The three accounts from the followers list fill both the recipient combo and
        ' DataRepeater6.
        Assert.Equal(3, form.cboDirectFollower.Items.Count)
        Assert.Equal(3, form.DataRepeater6.Controls.Count)
        Assert.Equal(20, form.DataRepeater1.Controls.Count)
        ' The grid on this tab fills once the tab is shown and messages are pumped. Its rows must
        ' match the status table as sorted "name: text" lines.
        form.XtraTabControl1.SelectedTabPage = form.XtraTabPage3
        Application.DoEvents()
        Assert.Equal(form.TwittXClientDataSet.status.Select(Function(row) row.screen_name & ": " & row.text).OrderBy(Function(line) line),
                     form.StatusUsersGridControl.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells("colscreen_name").Value & ": " & row.Cells("colText").Value).OrderBy(Function(line) line))
        Assert.Equal(4, form.TwittXClientDataSet.Inbox.Count)
        Assert.Equal(2, form.TwittXClientDataSet.SentBox.Count)
        ' The login leaves a Users_Info.xml in the service folder that holds the logged-in screen
        ' name.
        Assert.Equal("sample_user", window.Service.Saved("Users_Info.xml").Root.<screen_name>.Value)
        Assert.Contains("ExampleDeveloper", Friends())
    End Sub

    <Fact>
    Public Sub TheTimelineShowsPagesFromTheFirstAndViewMoreTurnsToTheNext()
        window.LogIn()
        ' Reads the newest status straight from the service to compare with the first repeater
        ' row.
        Dim newest As String = New Twitter(TestService.User, TestService.Password).Status.FriendsTimeline().First().Text
        Assert.Equal(newest, MainWindow.Shows(form.DataRepeater1, form.Label4).First())

        ' The first View More loads the next page, which holds 11 rows. With 20 on page one, the
        ' timeline holds 31, so a second View More finds an empty page.
        window.Handle("ViewMoreTweetsToolStripMenuItem_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count = 11)
        window.Handle("ViewMoreTweetsToolStripMenuItem_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count = 0)
        window.Handle("ViewHomeToolStripMenuItem_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count = 20)
        ' Emptying the in-memory table first makes the reload by Refresh visible.
        form.TwittXClientDataSet.status.Clear()
        window.Handle("cmdRefresh_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count = 20 AndAlso form.DataRepeater1.Controls.Count = 20)
        Assert.Equal(newest, form.TwittXClientDataSet.status(0).text)

        ' A failed refresh shows the error, and the store still holds the 20 rows from before.
        Assert.Equal("There Was An Error With Your Request Please Try Again Later.", Offline("cmdRefresh_Click"))
        Assert.Equal(20, New TwittXClientDataSetTableAdapters.statusTableAdapter().GetData().Count)
    End Sub

    <Fact>
    Public Sub AnUpdateIsCountedPostedOrSentToTheRecipientAndCleared()
        window.LogIn()
        ' 141 characters is one over the limit, so the counter turns red and the Update button is
        ' disabled.
        form.txtUpdate.Text = New String("a"c, 141)
        Assert.Equal("141", form.txtCharCount.Text)
        Assert.Equal(Drawing.Color.Red, form.txtCharCount.ForeColor)
        Assert.False(form.cmdUpdate.Enabled)
        ' "Fish & chips #friday" is 20 characters, so the counter reads 20 and the button is
        ' enabled again.
        form.txtUpdate.Text = "Fish & chips #friday"
        Assert.Equal("20", form.txtCharCount.Text)
        Assert.True(form.cmdUpdate.Enabled)

        window.Handle("cmdUpdate_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count > 0 AndAlso form.TwittXClientDataSet.status(0).text = "Fish & chips #friday")
        ' The new status must reach the table first and then the first repeater row.
        window.WaitUntil(Function() MainWindow.Shows(form.DataRepeater1, form.Label4).FirstOrDefault() = "Fish & chips #friday")

        form.txtUpdate.Text = "Posted with Enter."
        ' Enter in the update box posts the text just as the Update button does.
        window.Handle("txtUpdate_KeyDown", New KeyEventArgs(Keys.Enter))
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count > 0 AndAlso form.TwittXClientDataSet.status(0).text = "Posted with Enter.")

        ' A recipient in txtDirectMessage turns Update into a direct message. The counter shows
        ' SENT at once, the timeline keeps its 20 rows and the box is cleared.
        form.txtDirectMessage.Text = "ann_reader"
        form.txtUpdate.Text = "See you there."
        window.Handle("cmdUpdate_Click")
        Assert.Equal("SENT", form.txtCharCount.Text)
        window.WaitUntil(Function() True)
        Assert.Equal("See you there.", ServiceSent().First())
        Assert.Equal(20, form.TwittXClientDataSet.status.Count)
        Assert.Equal("", form.txtUpdate.Text)

        form.txtDirectMessage.Text = ""
        form.txtUpdate.Text = "A draft written offline."
        ' A failed post keeps the draft in the box.
        Assert.Equal("There Was An Error With Your Request Please Try Again Later.", Offline("cmdUpdate_Click"))
        Assert.Equal("A draft written offline.", form.txtUpdate.Text)
        form.txtDirectMessage.Text = "ann_reader"
        window.Handle("cmdClearMessageBox_Click")
        Assert.Equal({"", ""}, {form.txtUpdate.Text, form.txtDirectMessage.Text})
    End Sub

    <Fact>
    Public Sub OnASelectedStatusReplyRetweetAndRemoveWorkOnThatRow()
        window.LogIn()
        ' Handlers act on the binding source's Current row, so selecting by position stands in for
        ' a click on that row.
        MainWindow.SelectRow(form.StatusBindingSource, "screen_name", "bob_writer")
        Dim text As String = CType(CType(form.StatusBindingSource.Current, DataRowView).Row, TwittXClientDataSet.statusRow).text
        window.Handle("pbReply_Click")
        Assert.Equal("@bob_writer ", form.txtUpdate.Text)
        ' Retweet replaces the reply text with "RT @bob_writer " followed by the status text.
        window.Handle("ToolStripMenuItem3_Click")
        Assert.Equal("RT @bob_writer " & text, form.txtUpdate.Text)
        window.Handle("pbRemove_Click")
        ' Removing the selected status takes the repeater from 20 rows to 19.
        window.WaitUntil(Function() form.DataRepeater1.Controls.Count = 19)
        Assert.DoesNotContain(text, MainWindow.Shows(form.DataRepeater1, form.Label4))
    End Sub

    <Fact>
    Public Sub OnASelectedStatusFavoriteUnfollowAndBlockReachTheService()
        ' Ensures ann_reader has a status in the timeline to select.
        tweet.PostUpdate("ann_reader", "annpass", "Saved you a seat at the reading.", "web")
        window.LogIn()
        MainWindow.SelectRow(form.StatusBindingSource, "screen_name", "ann_reader")
        Dim statusId As String = CType(CType(form.StatusBindingSource.Current, DataRowView).Row, TwittXClientDataSet.statusRow).status_id
        window.Handle("pbFavorite_Click")
        Assert.Equal(statusId, ServiceFavorites().First())

        ' ToolStripMenuItem1 unfollows the selected user. ToolStripMenuItem2 then blocks
        ' bob_writer, who must leave both friends and followers.
        window.Handle("ToolStripMenuItem1_Click")
        Assert.DoesNotContain("ann_reader", Friends())
        MainWindow.SelectRow(form.StatusBindingSource, "screen_name", "bob_writer")
        window.Handle("ToolStripMenuItem2_Click")
        Assert.DoesNotContain("bob_writer", Friends())
        Assert.DoesNotContain("bob_writer", New Twitter(TestService.User, TestService.Password).User.Followers().Select(Function(u) u.ScreenName))
        Assert.Equal({"You Have Successfully Added This Tweet To Your Favorites.", "You Have Successfully Removed The Selected Follower.", "You Have Successfully Blocked The Selected Follower."}, window.Shown)
        ' The status list goes from the 20 loaded rows to 18, while the inbox keeps its 4.
        Assert.Equal(18, form.StatusBindingSource.Count)
        Assert.Equal(4, form.InboxBindingSource1.Count)
    End Sub

    <Fact>
    Public Sub ViewUserProfileShowsThatUsersProfile()
        window.LogIn()
        MainWindow.SelectRow(form.StatusBindingSource, "screen_name", "ann_reader")
        ' The profile form is found in OpenForms after Handle returns. It was therefore shown
        ' without being modal, since the dialog timer closes any modal form it can't answer.
        window.Handle("ViewUserProfileToolStripMenuItem_Click")
        Dim profile As frmProfile = Application.OpenForms.OfType(Of frmProfile)().Single()
        Try
            Assert.Equal("ann_reader", Globals.Screen_NameG)
            Assert.Equal({"Ann Reader", "@ann_reader", "Dublin", "Followers: 2", "Following: 3"},
                         {profile.lblName.Text, profile.lblScreenName.Text, profile.lblLocation.Text, profile.lblFollowers.Text, profile.lblFriends.Text})
            Assert.Equal("Reads everything, writes a little.", profile.lblDescription.Text)
            Assert.NotNull(profile.pbProfileImage.Image)
        Finally
            ' Closed in Finally so the profile form doesn't outlive a failing test.
            profile.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DirectMessagesOpenSendDeleteReplyAndRemove()
        ' DirectMessage takes no credentials, so the shared login globals are set to ann_reader
        ' first to send as that account.
        Globals.myUsername = "ann_reader"
        Globals.myPassword = "annpass"
        tweet.DirectMessage(TestService.User, "Running late, save me a seat.")
        window.LogIn()
        window.Handle("BarButtonItem1_ItemClick")
        Assert.Same(form.xtbDirectMsgs, form.XtraTabControl1.SelectedTabPage)
        window.Handle("bbSentBox_ItemClick")
        Assert.Same(form.xtbSent, form.XtraTabControl2.SelectedTabPage)
        window.Handle("bbInbox_ItemClick")
        Assert.Same(form.xtbInbox, form.XtraTabControl2.SelectedTabPage)

        form.cboDirectFollower.SelectedIndex = form.cboDirectFollower.FindStringExact("ann_reader")
        form.txtDirectMsgTxt.Text = "Bring the novel & tea #friday"
        ' "Bring the novel & tea #friday" is 29 characters.
        Assert.Equal("29", form.txtDMsgChars.Text)
        window.Handle("cmdSendDMsg_Click")
        window.WaitUntil(Function() MainWindow.Shows(form.DataRepeater3, form.Label11).FirstOrDefault() = "Bring the novel & tea #friday")
        ' SampleUser01 isn't a follower, so the service refuses and the second message in Shown
        ' says so.
        form.cboDirectFollower.Text = "SampleUser01"
        window.Handle("cmdSendDMsg_Click")
        window.WaitUntil(Function() True)
        Assert.Equal({"Your Direct Message Has Been Successfully Sent.", "Make Sure This User Is Following You And Try Again."}, window.Shown)
        window.Handle("cmdClearDirectMsg_Click")
        Assert.Equal("", form.txtDirectMsgTxt.Text)

        ' After loading, Current is the first inbox row, which the reply and remove handlers use.
        Dim first = CType(CType(form.InboxBindingSource1.Current, DataRowView).Row, TwittXClientDataSet.InboxRow)
        Dim firstId As String = first.message_id
        window.Handle("pbInboxReply_Click")
        Assert.Equal("@" & first.sender_screen_name & " ", form.txtUpdate.Text)
        window.Handle("pbInboxRemove_Click")
        ' Reads up to 200 messages so the removed id would be found if it were still on the
        ' service.
        Dim inbox = window.Service.Read(Sub(file) tweet.GetDirectMessages(TestService.User, TestService.Password, 200, file))
        Assert.DoesNotContain(firstId, inbox.Root.<direct_message>.<id>.Select(Function(i) i.Value))
        Assert.Equal(4, form.InboxBindingSource1.Count)
        window.Handle("pbSentRemoval_Click")
        ' The sent box held 2 at login, 3 after the message above, and 2 again after the removal.
        Assert.Equal(2, form.SentBoxBindingSource1.Count)

        window.Handle("cmdRefreshDirectMsg_Click")
        ' The refresh reloads the sent box from the service, back to 3 rows.
        window.WaitUntil(Function() form.TwittXClientDataSet.SentBox.Count = 3 AndAlso form.DataRepeater2.Controls.Count = 4)
        ' Running the worker a second time must leave 4 and 3, so reloading replaces rows instead
        ' of adding them.
        form.bwDirectMsg.RunWorkerAsync()
        window.WaitUntil(Function() True)
        Assert.Equal({4, 3}, {form.TwittXClientDataSet.Inbox.Count, form.TwittXClientDataSet.SentBox.Count})
    End Sub

    <Fact>
    Public Sub MentionsLoadAndTheirReplyFavoriteRemoveAndPostWork()
        ' This post mentions sample_user, so the mentions list loads 6 rows instead of 5.
        tweet.PostUpdate("ann_reader", "annpass", "@sample_user saved you a seat", "web")
        window.LogIn()
        window.Handle("bbAtReplies_ItemClick")
        Assert.Same(form.XtraTabPage1, form.XtraTabControl1.SelectedTabPage)
        Assert.Equal(6, form.DataRepeater5.Controls.Count)
        Assert.All(MainWindow.Shows(form.DataRepeater5, form.Label24), Sub(text) Assert.Contains("@sample_user", text))

        Dim first = CType(CType(form.TweetsBindingSource1.Current, DataRowView).Row, TwittXClientDataSet.TweetsRow)
        window.Handle("pbMentionReply_Click")
        Assert.Equal("@" & first.screen_name & " ", form.txtMentionUpdate.Text)
        ' The mention counter shows the length of the reply text.
        Assert.Equal(CStr(form.txtMentionUpdate.Text.Length), form.txtMentionChar.Text)
        window.Handle("pbMentionFav_Click")
        Assert.Equal(first.mention_id, ServiceFavorites().First())
        window.Handle("pbRemoveMention_Click")
        ' Removing the current mention takes the list from 6 rows to 5.
        Assert.Equal(5, form.TweetsBindingSource1.Count)
        window.Handle("cmdMentionClear_Click")
        Assert.Equal("", form.txtMentionUpdate.Text)

        form.txtMentionDirect.Text = "bob_writer"
        form.txtMentionUpdate.Text = "Draft read, it is good."
        ' With a recipient set, this sends a direct message; with the recipient empty, the next
        ' one posts a status.
        window.Handle("cmdMentionUpdate_Click")
        Assert.Equal("Draft read, it is good.", ServiceSent().First())
        form.txtMentionDirect.Text = ""
        form.txtMentionUpdate.Text = "Thanks @ann_reader"
        window.Handle("cmdMentionUpdate_Click")
        Assert.Equal("", form.txtMentionUpdate.Text)
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count > 0 AndAlso form.TwittXClientDataSet.status(0).text = "Thanks @ann_reader")
        Dim mentions = window.Service.Read(Sub(file) tweet.GetMentions(TestService.User, TestService.Password, 200, file))
        ' The local mentions must match the service's ids, compared as sorted lists.
        Assert.Equal(mentions.Root.<status>.<id>.Select(Function(i) i.Value).OrderBy(Function(id) id), form.TweetsBindingSource1.Cast(Of DataRowView)().Select(Function(row) CStr(row("mention_id"))).OrderBy(Function(id) id))
        window.Handle("pbRemoveMention_Click")
        window.Handle("cmdRefreshMentions_Click")
        ' The refresh brings back the mention removed just above, so the count returns to 6.
        window.WaitUntil(Function() form.TweetsBindingSource1.Count = 6)
        form.bwMentions.RunWorkerAsync()
        window.WaitUntil(Function() True)
        Assert.Equal(6, form.TwittXClientDataSet.Tweets.Count)

        form.txtMentionUpdate.Text = "Written while offline"
        ' A failed post keeps the draft in the mention box.
        Assert.Equal("There Was An Error With Your Request Please Try Again Later.", Offline("cmdMentionUpdate_Click"))
        Assert.Equal("Written while offline", form.txtMentionUpdate.Text)
    End Sub

    <Fact>
    Public Sub FavoritesLoadAtLoginTurnPagesAndRemoveAndReply()
        window.LogIn()
        window.Handle("bbViewReplies_ItemClick")
        Assert.Same(form.XtraTabPage2, form.XtraTabControl1.SelectedTabPage)
        Dim firstPage = form.TwittXClientDataSet.Favorites.Select(Function(f) f.tweet_id).ToArray()
        ' Page one of favorites matches the service in order.
        Assert.Equal(ServiceFavorites(), firstPage)

        ' Page two holds 3 favorites, so the service has 23. Previous returns to 20, and going
        ' past page two gives an empty page.
        window.Handle("cmdFavnext_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.Favorites.Count = 3 AndAlso form.DataRepeater4.Controls.Count = 3)
        window.Handle("cmdFavprevious_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.Favorites.Count = 20)
        window.Handle("cmdFavnext_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.Favorites.Count = 3)
        window.Handle("cmdFavnext_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.Favorites.Count = 0)
        ' With no row on the empty page, Remove shows the first message listed in the last assert.
        window.Handle("pbRemoveFav_Click")
        window.Handle("cmdFavHome_Click")
        window.WaitUntil(Function() form.TwittXClientDataSet.Favorites.Count = 20)
        Assert.Equal(firstPage, form.TwittXClientDataSet.Favorites.Select(Function(f) f.tweet_id).ToArray())

        Dim first = CType(CType(form.FavoritesBindingSource.Current, DataRowView).Row, TwittXClientDataSet.FavoritesRow)
        Dim firstId As String = first.tweet_id
        ' Reply from Favorites fills txtUpdate but also shows the "navigate Home" message, the
        ' second entry in Shown.
        window.Handle("pbFavReply_Click")
        Assert.Equal("@" & first.screen_name & " ", form.txtUpdate.Text)
        ' Offline, the removal fails with the same text as having nothing selected, and all 20
        ' rows stay.
        Assert.Equal("Twitter Is Currently Overloaded Or You Have Not Selected A Tweet To Remove.", Offline("pbRemoveFav_Click"))
        Assert.Equal(20, form.FavoritesBindingSource.Count)
        window.Handle("pbRemoveFav_Click")
        Assert.DoesNotContain(firstId, ServiceFavorites())
        Assert.Equal(19, form.FavoritesBindingSource.Count)
        Assert.Equal({"Twitter Is Currently Overloaded Or You Have Not Selected A Tweet To Remove.", "To Send This @ Reply You Must navigate Home.", "Twitter Is Currently Overloaded Or You Have Not Selected A Tweet To Remove.", "You Have Successfully Removed This Tweet From Your Favorites."}, window.Shown)
    End Sub

    <Fact>
    Public Sub FollowersAndFriendsShowAndTheLoginPageFollowsTheSampleAccount()
        window.LogIn()
        ' Ordinal sorting puts the capitalized ExampleDeveloper before the lowercase names.
        Assert.Equal({"ExampleDeveloper", "ann_reader", "bob_writer"}, MainWindow.Shows(form.DataRepeater6, form.Label32).OrderBy(Function(n) n, StringComparer.Ordinal))
        window.Handle("bgbFollowers_ItemClick")
        Assert.Same(form.XtraTabPage4, form.XtraTabControl1.SelectedTabPage)
        ' The followers list fills after the tab switch, so the test waits for its 3 rows.
        window.WaitUntil(Function() form.DataRepeater7.Controls.Count = 3)
        Assert.Contains("Reads everything, writes a little.", MainWindow.Shows(form.DataRepeater7, form.lblFriendDesc))

        window.Handle("pbFollow_Click")
        window.Handle("pbBBlockFollower_Click")
        window.Handle("pbRemoveeFriend_Click")
        ' Follow, Block and Remove on this page each show the same unavailable message.
        Assert.Equal(3, window.Shown.Where(Function(text) text = "This Feature Is Currently Unavailable. Check Our Blog For More Information").Count())
        ' SimpleButton3 on the login page makes sample_user follow SampleUser01.
        window.Handle("SimpleButton3_Click")
        Assert.Contains("SampleUser01", Friends())
    End Sub

    <Fact>
    Public Sub RefreshAllAndTheTimerReloadTheListsAndSavedIntervalsTakeEffectAtTheNextStart()
        window.LogIn()
        tweet.PostUpdate("ann_reader", "annpass", "Fresh news @sample_user", "web")
        ' Refresh All reloads both the timeline and the mentions; ann_reader's new mention brings
        ' the mentions to 6.
        window.Handle("bbUpdateStaus_ItemClick")
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count > 0 AndAlso form.TwittXClientDataSet.status(0).text = "Fresh news @sample_user" AndAlso form.TwittXClientDataSet.Tweets.Count = 6)
        window.WaitUntil(Function() MainWindow.Shows(form.DataRepeater1, form.Label4).FirstOrDefault() = "Fresh news @sample_user")

        tweet.PostUpdate("bob_writer", "bobpass", "Even fresher", "web")
        window.Handle("tmAutoUpdate_Tick")
        ' The alert form is found open, so the tick shows it without a modal loop.
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.Text = "TwittX Update Alert")
        window.WaitUntil(Function() form.TwittXClientDataSet.status.Count > 0 AndAlso form.TwittXClientDataSet.status(0).text = "Even fresher")

        ' The form is never shown here, so the saved interval and enabled flag must take effect
        ' while it is created. Dispose restores both settings.
        Settings.Default.AutoInterval = 250000
        Settings.Default.AutoEnabled = True
        Using nextStart As New frmMain()
            Assert.Equal(250000, nextStart.tmAutoUpdate.Interval)
            Assert.True(nextStart.tmAutoUpdate.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LogOutEmptiesTheStoreAndLocksTheRibbonAndCloseEndsTheProgram()
        window.LogIn()
        window.Handle("bbLogOut_ItemClick")
        ' Logging out empties every stored table, not just the lists on screen.
        Assert.Equal(0, New TwittXClientDataSetTableAdapters.statusTableAdapter().GetData().Count)
        Assert.Equal(0, New TwittXClientDataSetTableAdapters.FavoritesTableAdapter().GetData().Count)
        Assert.Equal(0, New TwittXClientDataSetTableAdapters.InboxTableAdapter().GetData().Count)
        Assert.Equal(0, New TwittXClientDataSetTableAdapters.TweetsTableAdapter().GetData().Count)
        Assert.Equal(0, form.TwitterUserBindingSource.Count)
        Assert.False(form.RibbonControl.Enabled)
        Assert.True(form.cmdLogin.Enabled)
        Assert.Same(form.xtbLogin, form.XtraTabControl1.SelectedTabPage)
        Assert.Equal("Currently Logged Out", form.bbUpdateStatus.Caption)

        window.Handle("BBClose_ItemClick")
        ' Close either disposes the form or leaves it hidden; both count as ended.
        Assert.True(form.IsDisposed OrElse Not form.Visible)
    End Sub
End Class
