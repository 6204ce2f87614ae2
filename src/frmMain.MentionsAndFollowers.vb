' Handles the main form's events for mentions, favorites, friends and the timed refresh. Mentions
' are read from a Mentions.xml file in the working directory: the bwMentions worker copies each
' status into the Tweets table of the local SQL Server Compact database, and its completion
' handler refills that table so the bound repeater shows them. Sends from the mention box or the
' home box go through TweetTweet and then start a worker to reload data. The IsAutoUpdate flag is
' set by the timer before bwRefreshData runs and cleared when that worker finishes or after an
' Enter send; while it is set, the mentions completion handler leaves the repeater refresh to
' bwRefreshData. Most handlers catch every exception and either drop it or show a fixed message.
Imports System.Data.SqlServerCe
Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs on the background worker's thread. Any exception, from the file load or from any single
    ''' status, ends the whole loop, so later statuses in the file are not stored on that run.
    ''' </summary>
    Private Sub bwMentions_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwMentions.DoWork
        Try
            ' The path is built from the process's current directory, so the file found depends on
            ' where the program was started; a missing or malformed file throws straight into the
            ' catch below.
            Dim xmlMentions As XDocument = XDocument.Load(Environment.CurrentDirectory & "\Mentions.xml")
            ' On an XDocument the <statuses> axis matches the root element only when it has that
            ' name; any other root gives an empty sequence and nothing is inserted.
            Dim xmlTweets = From status In xmlMentions.<statuses>.<status>
            ' Each loop item is one status; the author fields are read from its <user> child.
            For Each tweet As XElement In xmlTweets
                ' Each status gets its own connection, opened and closed around a single insert
                ' with no transaction, so rows written before a failure stay in the database; Using
                ' closes the connection when the insert throws.
                Using con As SqlCeConnection = New SqlCeConnection(My.Settings.TwittXClientConnectionString)
                Dim insertQuery As String = "INSERT INTO Tweets(id, name, text, created_at, screen_name, location, description, profile_image_url, followers_count, friends_count, Is_Following, protected, url, mention_id) Values (@id, @name, @text, @created_at, @screen_name, @location, @description, @profile_image_url, @followers_count, @friends_count, @Is_Following, @protected, @url, @mention_id)"
                Dim InsertCmd As SqlCeCommand = New SqlCeCommand(insertQuery, con)

                ' Sizes are given for every parameter but the values set below are all strings;
                ' the two Int parameters and @id are converted when the command runs, so a
                ' non-numeric value there throws and ends the loop.
                InsertCmd.Parameters.Add(New SqlCeParameter("@id", SqlDbType.Int, 60))
                InsertCmd.Parameters.Add(New SqlCeParameter("@text", SqlDbType.NVarChar, 1500))
                InsertCmd.Parameters.Add(New SqlCeParameter("@created_at", SqlDbType.NVarChar, 100))
                InsertCmd.Parameters.Add(New SqlCeParameter("@name", SqlDbType.NVarChar, 100))
                InsertCmd.Parameters.Add(New SqlCeParameter("@screen_name", SqlDbType.NVarChar, 100))
                InsertCmd.Parameters.Add(New SqlCeParameter("@location", SqlDbType.NVarChar, 200))
                InsertCmd.Parameters.Add(New SqlCeParameter("@description", SqlDbType.NVarChar, 3000))
                InsertCmd.Parameters.Add(New SqlCeParameter("@profile_image_url", SqlDbType.NVarChar, 500))
                InsertCmd.Parameters.Add(New SqlCeParameter("@protected", SqlDbType.NVarChar, 300))
                InsertCmd.Parameters.Add(New SqlCeParameter("@followers_count", SqlDbType.Int, 300))
                InsertCmd.Parameters.Add(New SqlCeParameter("@friends_count", SqlDbType.Int, 300))
                InsertCmd.Parameters.Add(New SqlCeParameter("@url", SqlDbType.NVarChar, 500))
                InsertCmd.Parameters.Add(New SqlCeParameter("@mention_id", SqlDbType.NVarChar, 300))
                InsertCmd.Parameters.Add(New SqlCeParameter("@Is_Following", SqlDbType.NVarChar, 300))


                ' Each .Value on an Elements sequence reads the first matching element and yields
                ' Nothing when none exists. @id gets the author's user id, while the status's own
                ' id goes to @mention_id, which is the key the duplicate check uses.
                InsertCmd.Parameters("@id").Value = tweet.Elements("user").Elements("id").Value
                InsertCmd.Parameters("@text").Value = tweet.Elements("text").Value
                InsertCmd.Parameters("@created_at").Value = tweet.Elements("created_at").Value
                InsertCmd.Parameters("@name").Value = tweet.Elements("user").Elements("name").Value
                InsertCmd.Parameters("@screen_name").Value = tweet.Elements("user").Elements("screen_name").Value
                InsertCmd.Parameters("@location").Value = tweet.Elements("user").Elements("location").Value
                InsertCmd.Parameters("@description").Value = tweet.Elements("user").Elements("description").Value
                InsertCmd.Parameters("@profile_image_url").Value = tweet.Elements("user").Elements("profile_image_url").Value
                InsertCmd.Parameters("@protected").Value = tweet.Elements("user").Elements("protected").Value
                InsertCmd.Parameters("@followers_count").Value = tweet.Elements("user").Elements("followers_count").Value
                InsertCmd.Parameters("@friends_count").Value = tweet.Elements("user").Elements("friends_count").Value
                InsertCmd.Parameters("@url").Value = tweet.Elements("user").Elements("url").Value
                InsertCmd.Parameters("@mention_id").Value = tweet.Elements("id").Value
                InsertCmd.Parameters("@Is_Following").Value = tweet.Elements("user").Elements("following").Value

                ' The connection is opened only after every parameter is filled, so a failure
                ' while reading the XML never leaves it open.
                con.Open()
                ' A mention already in the table (the same file loaded again) is not inserted twice.
                Dim stored As New SqlCeCommand("SELECT COUNT(*) FROM Tweets WHERE mention_id = @mention_id", con)
                ' The count uses the same status id as @mention_id; for a status whose id is
                ' already in one row the count is 1 and the insert is skipped.
                stored.Parameters.Add(New SqlCeParameter("@mention_id", SqlDbType.NVarChar, 300)).Value = tweet.Elements("id").Value
                If CInt(stored.ExecuteScalar()) = 0 Then InsertCmd.ExecuteNonQuery()
                ' Pauses 100 ms per status on the worker thread, so a file of 20 statuses spends
                ' at least 2 seconds here.
                Threading.Thread.Sleep(100)
                con.Close()
                End Using
            Next
        Catch ex As Exception
            ' The chosen button is stored in Result but never read; the same message is shown
            ' whatever went wrong.
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Twitter Is Currently Overloaded Or your Account Has Been Suspended.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    Private Sub cmdRefreshMentions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshMentions.Click
        Try
            ' Any exception from GetMentions is dropped without a message.
            Call GetMentions(200)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub txtMentionUpdate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMentionUpdate.EditValueChanged
        Try
            ' Count runs over the string's characters, so the counter shows the text length,
            ' including spaces.
            Dim intLen As Integer = txtMentionUpdate.Text.Count
            txtMentionChar.Text = intLen.ToString
            ' Up to 140 characters the send button stays enabled; at 141 or more it is disabled
            ' and the count turns red, e.g. 140 keeps it black, 141 turns it red.
            If intLen >= 141 Then
                cmdMentionUpdate.Enabled = False
                txtMentionChar.ForeColor = Color.Red
            Else
                cmdMentionUpdate.Enabled = True
                txtMentionChar.ForeColor = Color.Black
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub cmdMentionClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMentionClear.Click
        Try
            txtMentionUpdate.Text = ""
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread once bwMentions ends, whether or not DoWork failed. Clearing before
    ''' the fill makes the table match the database exactly, so rows inserted by the worker appear
    ''' and locally removed rows come back.
    ''' </summary>
    Private Sub bwMentions_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwMentions.RunWorkerCompleted
        Try
            Me.TwittXClientDataSet.Tweets.Clear()
            Me.TweetsTableAdapter.Fill(Me.TwittXClientDataSet.Tweets)
            ' During a timed update bwRefreshData_RunWorkerCompleted refreshes all five repeaters
            ' itself, so this refresh is left to it.
            If IsAutoUpdate = False Then
                DataRepeater5.Refresh()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub pbMentionReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMentionReply.Click
        Try
            ' With no current row, Current is Nothing and the cast or the Row access throws; the
            ' empty catch turns that into no action.
            Dim rowView As DataRowView = TweetsBindingSource1.Current
            Dim SelectedRow As TwittXClientDataSet.TweetsRow = rowView.Row
            ' The mention is appended, not substituted: with the box holding "hi" and screen name
            ' "abc" the text becomes "hi@abc ".
            txtMentionUpdate.Text += "@" & SelectedRow.screen_name.ToString & " "
        Catch ex As Exception

        End Try
    End Sub
    Private Sub pbMentionFav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMentionFav.Click
        Try
            Dim rowView As DataRowView = TweetsBindingSource1.Current
            Dim SelectedRow As TwittXClientDataSet.TweetsRow = rowView.Row
            ' mention_id is stored as text, so CLng converts it; a value that is not a whole
            ' number throws and the second message below is shown.
            Dim TweetID As Long = CLng(SelectedRow.mention_id)
            Dim TweetMe As New Framework.TweetTweet
            TweetMe.AddFavorite(Globals.myUsername, Globals.myPassword, TweetID)
            ' Reached only when AddFavorite returned without throwing.
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("You Have Successfully Added This Tweet To Your Favorites.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Twitter Is Currently Overloaded Or You Have Not Selected A Tweet To Add.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    Private Sub pbRemoveMention_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemoveMention.Click
        Try
            ' Removes the row only from the bound table; this handler sends no delete to the
            ' database, so the next Clear and Fill after bwMentions completes brings it back.
            TweetsBindingSource1.RemoveCurrent()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cmdMentionUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMentionUpdate.Click
        Try
            ' Disabled for the whole send so a second click cannot post twice; the Finally below
            ' enables it again on every path.
            cmdMentionUpdate.Enabled = False
            ' Any character in the recipient box chooses the direct message path; text of only
            ' spaces still does, and Trim then leaves an empty recipient.
            If txtMentionDirect.Text.Count > 0 Then
                Dim TweetMe As New Framework.TweetTweet
                TweetMe.DirectMessage(txtMentionDirect.Text.Trim, txtMentionUpdate.Text)
                txtMentionChar.ForeColor = Color.Green
                txtMentionChar.Text = "SENT"
            Else
                Dim TweetMe As New Framework.TweetTweet
                TweetMe.PostUpdate(Globals.myUsername, Globals.myPassword, txtMentionUpdate.Text, "TwittX")
                txtMentionChar.ForeColor = Color.Green
                txtMentionChar.Text = "SENT"
                ' After a plain update, both the home updates and the mentions are reloaded; a
                ' direct message reloads neither.
                Call GetUpdates(1)
                Call GetMentions(200)
            End If
            ' The typed text is cleared only once it was sent; a failed send keeps it.
            txtMentionUpdate.Text = ""
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        Finally
            If bwMentions.IsBusy = False And bwRefreshData.IsBusy Then
                bwMentions.RunWorkerAsync()
            End If
            cmdMentionUpdate.Enabled = True
        End Try
    End Sub
    Private Sub bbAtReplies_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbAtReplies.ItemClick
        Try
            XtraTabControl1.SelectedTabPage = XtraTabPage1
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The page number has no upper bound here; from page 3 a click asks for page 4.
    ''' </summary>
    Private Sub cmdFavnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFavnext.Click
        Try
            FavPageNum = FavPageNum + 1
            GetFavorites(FavPageNum)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cmdFavprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFavprevious.Click
        Try
            ' The page never goes below 1; on page 1 a click reloads page 1.
            If FavPageNum > 1 Then FavPageNum = FavPageNum - 1
            GetFavorites(FavPageNum)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cmdFavHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFavHome.Click
        Try
            GetFavorites(1)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub pbRemoveFav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemoveFav.Click
        Try
            Dim rowView As DataRowView = FavoritesBindingSource.Current
            Dim SelectedRow As TwittXClientDataSet.FavoritesRow = rowView.Row
            Dim TweetMe As New Framework.TweetTweet
            ' tweet_id goes through CLng, so a non-numeric stored value throws and shows the
            ' failure message.
            TweetMe.DestroyFavorite(Globals.myUsername, Globals.myPassword, CLng(SelectedRow.tweet_id))
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("You Have Successfully Removed This Tweet From Your Favorites.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
            ' Only a favorite that the service removed leaves the local list.
            FavoritesBindingSource.RemoveCurrent()
        Catch ex As Exception
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Twitter Is Currently Overloaded Or You Have Not Selected A Tweet To Remove.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    Private Sub pbFavReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbFavReply.Click
        Try
            Dim rowView As DataRowView = FavoritesBindingSource.Current
            Dim SelectedRow As TwittXClientDataSet.FavoritesRow = rowView.Row
            ' Fills the home tab's update box, not the mention box; the message tells the user
            ' where the reply is sent from.
            txtUpdate.Text += "@" & SelectedRow.screen_name.ToString & " "
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("To Send This @ Reply You Must navigate Home.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub bbSettings_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbSettings.ItemClick
        Try
            frmMyProfile.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub bbSearch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbSearch.ItemClick
        Try
            frmSearch.Show()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub bwRefreshData_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwRefreshData.DoWork
        Try

            ' Runs on the worker thread; exceptions are dropped, so the completion handler below
            ' always runs its refresh.
            Call RefreshData()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub bwRefreshData_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwRefreshData.RunWorkerCompleted
        Try
            DataRepeater1.Refresh()
            DataRepeater2.Refresh()
            DataRepeater3.Refresh()
            DataRepeater4.Refresh()
            DataRepeater5.Refresh()
        Catch ex As Exception

        Finally
            ' Cleared on every completion, so the next mentions completion refreshes DataRepeater5
            ' itself again.
            IsAutoUpdate = False
        End Try
    End Sub
    Private Sub cmdClearMessageBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearMessageBox.Click
        Try
            txtUpdate.Text = ""
            txtDirectMessage.Text = ""
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tmAutoUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmAutoUpdate.Tick
        Try
            ' A tick while a refresh is still running is skipped rather than queued.
            If bwRefreshData.IsBusy = False Then
                ' The alert is shown before the worker starts, so it appears while the data is
                ' still being loaded.
                Dim sA As New Infragistics.Win.Misc.UltraDesktopAlertShowWindowInfo("TwittX Update Alert", "All Of Your twitter data Has Been Updated. Remember You Can Set How Often You Want TwittX To Check For New Updates.")
                sA.Sound = My.Resources.Windows_XP_Ringin
                sA.Image = My.Resources.bird_group_16
                UltraDesktopAlert1.Show(sA)
                ' Set before the worker starts, so a mentions completion during the refresh skips
                ' its own repeater refresh.
                IsAutoUpdate = True
                bwRefreshData.RunWorkerAsync()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Has no Try, so the WebException that Request throws on a refused call, carrying the
        ' service's error text when it sent one, reaches the click event's caller.
        Dim tweet As New TwittXFramework.TwittX.Client.Twitter(Globals.myUsername, Globals.myPassword)
        Dim newfriendmessage As New TwittXFramework.TwittX.Client.TwitterFriend
        newfriendmessage.UserName = "SampleUser01"
        ' Sends a POST to friendships/create/ with the escaped user name; the TwitterUser it
        ' returns is not used.
        tweet.Friends.MyFriends(newfriendmessage)
    End Sub
    Private Sub bgbFollowers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bgbFollowers.ItemClick
        ' Position is -1 while the binding source has no rows, so the list is fetched only until
        ' it holds at least one user; later clicks just switch tabs. An empty answer keeps
        ' Position at -1, so the next click asks again.
        If TwitterFriendBindingSource.Position <= -1 Then
            Try
                Dim TweetMe As New TwittXFramework.TwittX.Client.Twitter(Globals.myUsername, Globals.myPassword)
                ' User.Friends() requests statuses/friends.xml, the users the account follows, and
                ' binds the parsed collection.
                TwitterFriendBindingSource.DataSource = TweetMe.User.Friends()
                TwitterFriendBindingSource.ResetBindings(True)
                XtraTabControl1.SelectedTabPage = XtraTabPage4
            Catch ex As Exception

            End Try
        Else
            XtraTabControl1.SelectedTabPage = XtraTabPage4
        End If
    End Sub
    ''' <summary>
    ''' Only shows a notice; the follow and remove-friend handlers below do the same.
    ''' </summary>
    Private Sub pbBBlockFollower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBBlockFollower.Click
        Try
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("This Feature Is Currently Unavailable. Check Our Blog For More Information", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub pbFollow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbFollow.Click
        Try
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("This Feature Is Currently Unavailable. Check Our Blog For More Information", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub pbRemoveeFriend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemoveeFriend.Click
        Try
            Dim Result As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("This Feature Is Currently Unavailable. Check Our Blog For More Information", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            Dim rowView As DataRowView = StatusBindingSource.Current
            Dim SelectedRow As TwittXClientDataSet.statusRow = rowView.Row
            ' Replaces the home box's text rather than appending: screen name "abc" and text "hi"
            ' give "RT @abc hi".
            txtUpdate.Text = "RT @" & SelectedRow.screen_name.ToString & " " & SelectedRow.text.ToString
        Catch ex As Exception

        End Try
    End Sub
    Private Sub bbNavTwitterAutoPost_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbNavTwitterAutoPost.ItemClick
        Try
            ' Opens the web address with the system's default handler; a failure to start it is
            ' dropped.
            Process.Start("http://www.scheduledposts.example")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtUpdate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUpdate.KeyDown
        ' Only the Enter key sends; other keys fall through with no action.
        If e.KeyValue = Keys.Enter Then
            Try
                cmdUpdate.Enabled = False
                ' Same choice as the mention send: any character in the recipient box makes it a
                ' direct message, otherwise a public update.
                If txtDirectMessage.Text.Count > 0 Then
                    Dim TweetMe As New Framework.TweetTweet
                    TweetMe.DirectMessage(txtDirectMessage.Text.Trim, txtUpdate.Text)
                    txtCharCount.ForeColor = Color.Green
                    txtCharCount.Text = "SENT"

                Else
                    Dim TweetMe As New Framework.TweetTweet
                    TweetMe.PostUpdate(Globals.myUsername, Globals.myPassword, txtUpdate.Text, "TwittX")
                    txtCharCount.ForeColor = Color.Green
                    txtCharCount.Text = "SENT"
                    ' Unlike the mention send, only the home updates are reloaded here, not the
                    ' mentions.
                    Call GetUpdates(1)

                End If
            Catch ex As Exception
                DevExpress.XtraEditors.XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Finally
                ' Cleared after every Enter send, so the next mentions completion refreshes
                ' DataRepeater5 again.
                IsAutoUpdate = False
                ' The update worker is started after every send that went through, unless it is
                ' already running; after a failed send the typed text stays.
                If bwUpdate.IsBusy = False And txtCharCount.Text = "SENT" Then
                    bwUpdate.RunWorkerAsync()
                End If
                cmdUpdate.Enabled = True
            End Try
        End If
    End Sub
End Class
