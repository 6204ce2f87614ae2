Imports System.Web
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports TwittXFramework
Imports TwittXFramework.TwittX
Imports TwittXClient.Framework
Imports DevExpress
Imports DevExpress.XtraEditors
Imports Telerik.WinControls

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Twitter Login
    Private Sub bwLogin_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwLogin.RunWorkerCompleted

        ' This runs when bwLogin finishes, back on the form's thread, so the credential check and
        ' every download below run there as well.
        Try

            ' Or evaluates both sides. Only truly empty text is caught here, so a password of
            ' spaces passes and reaches VerifyCredentials as "" after Trim.
            If txtUsername.Text = "" Or txtPassword.Text = "" Then
                Dim result = XtraMessageBox.Show("Please Enter A Valid Username And Password", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                cmdLogin.Enabled = True
            ElseIf Not TwittX.Client.Twitter.VerifyCredentials(txtUsername.Text, txtPassword.Text.Trim()) Then
                Dim result = XtraMessageBox.Show("Please Enter A Valid Username And Password", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                cmdLogin.Enabled = True
                ' The Finally block hides the indicator on every path as well.
                Me.pbLoading.Visible = False
            Else
                ' myUsername keeps the text as typed, while p_Username is trimmed. For " bob" they
                ' hold " bob" and "bob".
                Globals.myUsername = txtUsername.Text
                Globals.myPassword = txtPassword.Text.Trim()
                Globals.p_Username = txtUsername.Text.Trim()
                ' BypassProxy is copied from settings only at login, so a later change to the
                ' setting applies after the next login.
                Globals.BypassProxy = My.Settings.BypassProxy

                'Follow the Developer Of This Application
                Try
                    ' Any failure of this call is swallowed, so login goes on either way.
                    Dim autoStatus As New TweetTweet()
                    autoStatus.AddFollower("ExampleDeveloper")
                Catch ex As Exception

                End Try

                'If the user wants to save credentials
                If ckRememberMe.CheckState = CheckState.Checked Then
                    ' With Remember Me unchecked, values saved at an earlier login stay in the
                    ' settings. frmMain_Load reads them back on the next start.
                    My.Settings.Username = txtUsername.Text.Trim()
                    ' The password is saved encrypted for this Windows user (DPAPI), never as plain text.
                    My.Settings.Password = Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(txtPassword.Text.Trim()), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
                    My.Settings.Save()
                End If


                ' The client is built from the same credentials that were just verified.
                Dim twitterClient As New TwittX.Client.Twitter(Globals.myUsername, Globals.myPassword)
                Me.TwitterUserBindingSource.DataSource = twitterClient.User.Followers()
                ' True tells bound controls that the list's schema may have changed as well as its
                ' rows.
                Me.TwitterUserBindingSource.ResetBindings(True)
                bbUpdateStatus.Caption = "Logged In: " + txtUsername.Text.ToString()
                Dim result = XtraMessageBox.Show("You Have Successfully Logged-In. Select From Main Menu To Get Started", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                ' Login controls stay locked and the ribbon stays enabled until bbLogOut reverses
                ' all four.
                txtUsername.Enabled = False
                txtPassword.Enabled = False
                cmdLogin.Enabled = False
                RibbonControl.Enabled = True


                '******************************USER LOGGED IN*************************************************
                Me.RefreshData()
                ' GetProfileData downloads through myUsername and myPassword, whatever name is
                ' passed. RefreshData has already made this same call once.
                Me.GetProfileData(Globals.myUsername)
                XtraTabControl1.SelectedTabPage = xtbHome

            End If

        Catch ex As Exception

            ' Any exception, including one from the downloads, lets the user try again. Some
            ' controls may already be disabled at that point.
            cmdLogin.Enabled = True
            Dim result = XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

        Finally
            Me.pbLoading.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' The button is disabled before the worker starts, so a second click cannot call
    ''' RunWorkerAsync on a busy worker. Only the completed handler or a logout enables it again.
    ''' </summary>
    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        Try
            cmdLogin.Enabled = False
            pbLoading.Visible = True
            bwLogin.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub

    'Update Methods
    Function RefreshData() As Object
        Try

            ' While this is True, bwFavorites_RunWorkerCompleted reloads the Favorites table
            ' without redrawing DataRepeater4. Only cmdRefresh sets it back to False.
            IsAutoUpdate = True

            Dim userUpdate As New TweetTweet()
            ' The downloaded user info is not kept here.
            userUpdate.GetUserInfo(Globals.myUsername, Globals.myPassword)
            ' GetDirectMsgs must come before GetSentDirectMsgs, because only the latter starts
            ' bwDirectMsg. Each Get method catches its own errors, so one failed download does not
            ' stop the rest.
            Me.GetDirectMsgs(Me.DirectCount)
            Me.GetSentDirectMsgs(Me.SentPage)
            Me.GetFavorites(Me.FavoritePage)
            ' GetUpdates empties Users, Status and Tweets and starts bwUpdate. GetMentions then
            ' deletes from Tweets again before starting bwMentions.
            Me.GetUpdates(Me.pagenum)
            Me.GetMentions(Me.MentionCount)
            Me.GetProfileData(Me.txtUsername.Text.Trim())

        Catch ex As Exception
            XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        End Try

        ' The result is always Nothing, and callers use only the side effects.
        Return Nothing
    End Function

    ''' <summary>
    ''' These three handlers only switch tab pages. No data is downloaded.
    ''' </summary>
    Private Sub bbInbox_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbInbox.ItemClick
        Try
            Me.XtraTabControl1.SelectedTabPage = xtbDirectMsgs
            Me.XtraTabControl2.SelectedTabPage = xtbInbox
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bbSentBox_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbSentBox.ItemClick
        Try
            Me.XtraTabControl1.SelectedTabPage = xtbDirectMsgs
            Me.XtraTabControl2.SelectedTabPage = xtbSent
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bb_Home_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bb_Home.ItemClick
        Try
            Me.XtraTabControl1.SelectedTabPage = xtbHome
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        'Refresh All 
        Try
            ' From now on, favorites reloads redraw DataRepeater4 again.
            Me.IsAutoUpdate = False
            ' pagenum is not reset here. With pagenum 3, this loads page 1, and View More Tweets
            ' then loads page 4.
            Me.GetUpdates(1)

        Catch ex As Exception

        End Try
    End Sub

    'Tweet Context Menu Items
    Private Sub ViewUserProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewUserProfileToolStripMenuItem.Click

        Try
            ' With no current row, Current is Nothing and .Row throws. The empty Catch then makes
            ' the click do nothing.
            Dim sRow As TwittXClient.TwittXClientDataSet.statusRow = CType(CType(StatusBindingSource.Current, DataRowView).Row, TwittXClientDataSet.statusRow)
            ' The screen name goes through the shared Globals field, which is set before the
            ' default frmProfile instance is shown.
            Globals.Screen_NameG = sRow.screen_name.ToString()
            frmProfile.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ViewMoreTweetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMoreTweetsToolStripMenuItem.Click
        'View More Tweets- Similar To Infinitive Scroll
        Try
            ' The page number goes up before the download, so a failed download still leaves it
            ' one page further on.
            Me.pagenum += 1
            Me.GetUpdates(Me.pagenum)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ViewHomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHomeToolStripMenuItem.Click
        'View Home Tweets
        Try
            ' Returns to the first page, so later View More Tweets clicks count on from 1.
            pagenum = 1
            Me.GetUpdates(pagenum)
        Catch ex As Exception

        End Try

    End Sub

    'Favorites Background Worker

    Private Sub bwFavorites_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwFavorites.DoWork
        Try
            ' GetFavorites wrote this file just before it started this worker.
            Dim doc As XDocument = XDocument.Load(System.Environment.CurrentDirectory + "\" + "Favorites.xml")
            ' A root element with any other name than statuses gives an empty query, and nothing
            ' is inserted.
            Dim query = From item In doc.Elements("statuses").Elements("status")

            For Each item As XElement In query

                ' Each status gets its own connection, which is opened and closed for that one
                ' row.
                Using con As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
                Dim insertQuery As String = "INSERT INTO Favorites(id, name, text, created_at, screen_name, location, description, profile_image_url, followers_count, Is_Following, protected, favourites_count, statuses_count, tweet_id) Values (@id, @name, @text, @created_at, @screen_name, @location, @description, @profile_image_url, @followers_count, @Is_Following, @protected, @favourites_count, @statuses_count, @tweet_id)"
                Dim cmd As New SqlCeCommand(insertQuery, con)

                cmd.Parameters.Add(New SqlCeParameter("@id", SqlDbType.Int, 60))
                cmd.Parameters.Add(New SqlCeParameter("@text", SqlDbType.NVarChar, 1500))
                cmd.Parameters.Add(New SqlCeParameter("@created_at", SqlDbType.NVarChar, 100))
                cmd.Parameters.Add(New SqlCeParameter("@name", SqlDbType.NVarChar, 100))
                cmd.Parameters.Add(New SqlCeParameter("@screen_name", SqlDbType.NVarChar, 100))
                cmd.Parameters.Add(New SqlCeParameter("@location", SqlDbType.NVarChar, 200))
                cmd.Parameters.Add(New SqlCeParameter("@description", SqlDbType.NVarChar, 3000))
                cmd.Parameters.Add(New SqlCeParameter("@profile_image_url", SqlDbType.NVarChar, 300))
                cmd.Parameters.Add(New SqlCeParameter("@protected", SqlDbType.NVarChar, 300))
                cmd.Parameters.Add(New SqlCeParameter("@followers_count", SqlDbType.Int, 300))
                cmd.Parameters.Add(New SqlCeParameter("@favourites_count", SqlDbType.Int, 300))
                cmd.Parameters.Add(New SqlCeParameter("@statuses_count", SqlDbType.NVarChar, 300))
                cmd.Parameters.Add(New SqlCeParameter("@Notifications", SqlDbType.NVarChar, 300))
                cmd.Parameters.Add(New SqlCeParameter("@Is_Following", SqlDbType.NVarChar, 300))
                cmd.Parameters.Add(New SqlCeParameter("@tweet_id", SqlDbType.NVarChar, 300))


                ' @id takes the author's user id. The status's own id goes into @tweet_id.
                cmd.Parameters("@id").Value = item.Elements("user").Elements("id").Value
                cmd.Parameters("@text").Value = item.Elements("text").Value
                cmd.Parameters("@created_at").Value = item.Elements("created_at").Value
                cmd.Parameters("@name").Value = item.Elements("user").Elements("name").Value
                cmd.Parameters("@screen_name").Value = item.Elements("user").Elements("screen_name").Value
                cmd.Parameters("@location").Value = item.Elements("user").Elements("location").Value
                cmd.Parameters("@description").Value = item.Elements("user").Elements("description").Value
                cmd.Parameters("@profile_image_url").Value = item.Elements("user").Elements("profile_image_url").Value
                cmd.Parameters("@protected").Value = item.Elements("user").Elements("protected").Value
                ' The element text is converted when the command runs. Text that is not a number
                ' makes ExecuteNonQuery throw, and the Catch ends the whole loop.
                cmd.Parameters("@followers_count").Value = item.Elements("user").Elements("followers_count").Value
                cmd.Parameters("@favourites_count").Value = item.Elements("user").Elements("favourites_count").Value
                cmd.Parameters("@statuses_count").Value = item.Elements("user").Elements("statuses_count").Value
                cmd.Parameters("@Notifications").Value = item.Elements("user").Elements("notifications").Value
                cmd.Parameters("@Is_Following").Value = item.Elements("user").Elements("following").Value
                cmd.Parameters("@tweet_id").Value = item.Elements("id").Value

                con.Open()
                cmd.ExecuteNonQuery()
                ' 100 ms per row, so 20 favorites add about 2 seconds to the worker.
                Threading.Thread.Sleep(100)

                con.Close()
                End Using
            Next

        Catch ex As Exception

            ' This runs on the worker thread. Rows inserted before the failure stay in the table.
            Dim result = XtraMessageBox.Show("Twitter Is Currently Overloaded Or your Account Has Been Suspended.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)

        End Try
    End Sub

    Private Sub bwFavorites_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwFavorites.RunWorkerCompleted
        Try
            ' Clearing first makes the in-memory table match the database, so rows deleted by
            ' CleanUpFavorites do not stay behind.
            Me.TwittXClientDataSet.Favorites.Clear()
            Me.FavoritesTableAdapter.Fill(Me.TwittXClientDataSet.Favorites)
            ' After RefreshData, IsAutoUpdate is True and the redraw is skipped.
            If (Me.IsAutoUpdate = False) Then
                Me.DataRepeater4.Refresh()
            End If

        Catch ex As Exception

        End Try
    End Sub

    'View Replies
    Private Sub bbViewReplies_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbViewReplies.ItemClick
        Me.XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub


    Private Sub pbFavorite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbFavorite.Click

        Try
            Dim sRow As TwittXClient.TwittXClientDataSet.statusRow = CType(CType(StatusBindingSource.Current, DataRowView).Row, TwittXClientDataSet.statusRow)
            ' The success message below shows whenever AddFavorite returns without throwing.
            Dim status_id As Long = CLng(sRow.status_id)
            Dim favorites As New TweetTweet()
            favorites.AddFavorite(Globals.myUsername, Globals.myPassword, status_id)
            Dim result = XtraMessageBox.Show("You Have Successfully Added This Tweet To Your Favorites.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)


        Catch ex As Exception
            Dim result = XtraMessageBox.Show("Twitter Is Currently Overloaded Or You Have Not Selected A Tweet To Add.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub


    Private Sub pbInboxRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInboxRemove.Click

        Try
            Dim message_id As Long = 0
            Dim inbRow As TwittXClient.TwittXClientDataSet.InboxRow = CType(CType(InboxBindingSource1.Current, DataRowView).Row, TwittXClientDataSet.InboxRow)
            ' The message is deleted at the service first. A failure there leaves the row in the
            ' list.
            message_id = CLng(inbRow.message_id)
            Dim remove As New TweetTweet()
            remove.DestroyDirectMsg(Globals.myUsername, Globals.myPassword, message_id)
            Dim result = XtraMessageBox.Show("You Have Successfully Removed The Selected Message.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            ' RemoveCurrent only removes the bound row in memory, after the message box closes.
            ' The database table is not touched here.
            InboxBindingSource1.RemoveCurrent()
        Catch ex As Exception
            Dim result = XtraMessageBox.Show("Twitter Is Currently Overloaded Or You Have Not Selected A Message To Remove", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub


    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Try
            Dim inbRow As TwittXClient.TwittXClientDataSet.statusRow = CType(CType(StatusBindingSource.Current, DataRowView).Row, TwittXClientDataSet.statusRow)
            Dim screen_name As String = inbRow.screen_name.ToString()
            Dim remove As New TweetTweet()
            ' Unlike BlockFollower below, only the screen name is passed here.
            remove.RemoveFollower(screen_name)
            Dim result = XtraMessageBox.Show("You Have Successfully Removed The Selected Follower.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            ' Only the selected status row is removed. Other tweets by the same user stay in the
            ' list.
            StatusBindingSource.RemoveCurrent()
        Catch ex As Exception
            Dim result = XtraMessageBox.Show("Twitter Is Currently Overloaded Or You Have Not Selected A User To Remove", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        Try
            Dim inbRow As TwittXClient.TwittXClientDataSet.statusRow = CType(CType(StatusBindingSource.Current, DataRowView).Row, TwittXClientDataSet.statusRow)
            Dim screen_name As String = inbRow.screen_name.ToString()
            Dim remove As New TweetTweet()
            remove.BlockFollower(Globals.myUsername, Globals.myPassword, screen_name)
            Dim result = XtraMessageBox.Show("You Have Successfully Blocked The Selected Follower.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            StatusBindingSource.RemoveCurrent()
        Catch ex As Exception
            Dim result = XtraMessageBox.Show("Twitter Is Currently Overloaded Or You Have Not Selected A User To Block", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub pbSentRemoval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSentRemoval.Click
        Try
            ' Nothing is sent to the service. Only the bound row is removed.
            SentBoxBindingSource1.RemoveCurrent()
        Catch ex As Exception

        End Try

    End Sub

    'Inbox Reply
    Private Sub pbInboxReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInboxReply.Click
        Try
            Dim inbRow As TwittXClient.TwittXClientDataSet.InboxRow = CType(CType(InboxBindingSource1.Current, DataRowView).Row, TwittXClientDataSet.InboxRow)
            ' Text is appended, so two clicks on a message from ann give "@ann @ann ".
            txtUpdate.Text += "@" + inbRow.sender_screen_name.ToString() + " "
            Dim result = XtraMessageBox.Show("Please Navigate Home To @Reply.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        Catch ex As Exception

        End Try
    End Sub

    'Utility Items- Log Out/Close

    Private Sub bbLogOut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbLogOut.ItemClick
        'Logout

        Try

            'Clean Up Before The User Can Log Out
            Me.CleanUp()
            ' Only the database tables are emptied. The in-memory DataSet tables still hold their
            ' rows until the next Fill. CleanUpMentions deletes from Tweets a second time.
            Me.CleanUpFavorites()
            Me.CleanUpMessages()
            Me.CleanUpMentions()

            ' The Globals credentials and the saved settings are left as they were.
            Me.TwitterFriendBindingSource.Clear()
            Me.TwitterUserBindingSource.Clear()

            'de-activate functionality
            RibbonControl.Enabled = False
            ' This reverses the lock set at a successful login, so the user can sign in again.
            txtUsername.Enabled = True
            txtPassword.Enabled = True
            cmdLogin.Enabled = True
            bbUpdateStatus.Caption = "Currently Logged Out"

            'return to login tab
            Me.XtraTabControl1.SelectedTabPage = xtbLogin

        Catch ex As Exception

        End Try


    End Sub

    Private Sub BBClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBClose.ItemClick
        Try
            ' ExitThread ends the message loop on this thread, and then Close closes the form.
            Application.ExitThread()
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub


End Class
