' Loads the friends timeline and the direct-message inbox and sent box from XML files in the
' current directory into a local SQL Server Compact database, then mirrors those tables into the
' form's dataset. Each load is split between a BackgroundWorker's DoWork, which writes rows on a
' worker thread, and its RunWorkerCompleted handler, which clears and refills the bound tables on
' the UI thread. Posting an update or a direct message goes through TweetTweet. The Finally of the
' post handler starts the timeline reload, but only when the counter label reads SENT. The shared
' IsAutoUpdate flag decides whether the completion handlers also refresh their DataRepeaters. Two
' editors count characters and lock their send buttons at 141 or more.
Imports System
Imports System.Drawing
Imports System.Threading
Imports System.Xml.Linq
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Web
Imports System.Xml
Imports DevExpress.Utils
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports Telerik.WinControls.UI
Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Reads every status in the timeline file and stores the new ones as a Status row plus a users
    ''' row. Nothing is returned through e, so the completion handler learns of no result or error
    ''' from it.
    ''' </summary>
    Private Sub bwUpdate_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwUpdate.DoWork
        Try
            Dim doc As XDocument
            ' The path depends on Environment.CurrentDirectory, not on the program's folder, so a
            ' changed working directory makes the load fail and go to the catch below.
            doc = XDocument.Load(Environment.CurrentDirectory & "\friends_timeline.xml")
            Dim statusElement = doc.Elements("statuses").Elements("status")
            For Each Status As XElement In statusElement
                ' A new connection is opened and closed for each status, so every row is committed
                ' on its own; Using closes it when an insert throws.
                Using s2 As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
                ' A status already in the table is skipped below, so loading the same file again
                ' (as the reload after a direct message from the Home tab does) lists no status twice.
                Dim query2 As String = "INSERT INTO Status(id, name, text, created_at, screen_name, location, description, profile_image_url, followers_count, friends_count, Is_Following, protected, favourites_count, statuses_count, status_id) Values (@id, @name, @text, @created_at, @screen_name, @location, @description, @profile_image_url, @followers_count, @friends_count, @Is_Following, @protected, @favourites_count, @statuses_count, @status_id)"
                Dim insertCmd2 As New SqlCeCommand(query2, s2)
                insertCmd2.Parameters.Add(New SqlCeParameter("@id", SqlDbType.Int, 60))
                insertCmd2.Parameters.Add(New SqlCeParameter("@text", SqlDbType.NVarChar, 1500))
                insertCmd2.Parameters.Add(New SqlCeParameter("@created_at", SqlDbType.NVarChar, 100))
                insertCmd2.Parameters.Add(New SqlCeParameter("@name", SqlDbType.NVarChar, 100))
                insertCmd2.Parameters.Add(New SqlCeParameter("@screen_name", SqlDbType.NVarChar, 100))
                insertCmd2.Parameters.Add(New SqlCeParameter("@location", SqlDbType.NVarChar, 200))
                insertCmd2.Parameters.Add(New SqlCeParameter("@description", SqlDbType.NVarChar, 3000))
                insertCmd2.Parameters.Add(New SqlCeParameter("@profile_image_url", SqlDbType.NVarChar, 300))
                insertCmd2.Parameters.Add(New SqlCeParameter("@protected", SqlDbType.NVarChar, 300))
                insertCmd2.Parameters.Add(New SqlCeParameter("@followers_count", SqlDbType.Int, 300))
                insertCmd2.Parameters.Add(New SqlCeParameter("@friends_count", SqlDbType.Int, 300))
                insertCmd2.Parameters.Add(New SqlCeParameter("@status_id", SqlDbType.NVarChar, 500))
                insertCmd2.Parameters.Add(New SqlCeParameter("@favourites_count", SqlDbType.Int, 300))
                insertCmd2.Parameters.Add(New SqlCeParameter("@statuses_count", SqlDbType.NVarChar, 300))
                insertCmd2.Parameters.Add(New SqlCeParameter("@Notifications", SqlDbType.NVarChar, 300))
                insertCmd2.Parameters.Add(New SqlCeParameter("@Is_Following", SqlDbType.NVarChar, 300))

                ' On a sequence of elements, VB's Value property gives the text of the first
                ' match, or Nothing when the element is absent. A status missing, for example, its
                ' location element therefore passes Nothing for that parameter rather than failing
                ' here.
                insertCmd2.Parameters("@id").Value = Status.Elements("user").Elements("id").Value
                insertCmd2.Parameters("@text").Value = Status.Elements("text").Value
                insertCmd2.Parameters("@created_at").Value = Status.Elements("created_at").Value
                insertCmd2.Parameters("@name").Value = Status.Elements("user").Elements("name").Value
                insertCmd2.Parameters("@screen_name").Value = Status.Elements("user").Elements("screen_name").Value
                insertCmd2.Parameters("@location").Value = Status.Elements("user").Elements("location").Value
                insertCmd2.Parameters("@description").Value = Status.Elements("user").Elements("description").Value
                insertCmd2.Parameters("@profile_image_url").Value = Status.Elements("user").Elements("profile_image_url").Value
                insertCmd2.Parameters("@protected").Value = Status.Elements("user").Elements("protected").Value
                insertCmd2.Parameters("@followers_count").Value = Status.Elements("user").Elements("followers_count").Value
                insertCmd2.Parameters("@friends_count").Value = Status.Elements("user").Elements("friends_count").Value
                insertCmd2.Parameters("@status_id").Value = Status.Elements("id").Value
                insertCmd2.Parameters("@favourites_count").Value = Status.Elements("user").Elements("favourites_count").Value
                insertCmd2.Parameters("@statuses_count").Value = Status.Elements("user").Elements("statuses_count").Value
                insertCmd2.Parameters("@Notifications").Value = Status.Elements("user").Elements("notifications").Value
                insertCmd2.Parameters("@Is_Following").Value = Status.Elements("user").Elements("following").Value

                ' Each status also gets a users row: its own id, text and reply fields, with the author's
                ' user id in RelationID. StatusUsers joins users.ID to status.status_id, one row per status.
                Dim insertUser As New SqlCeCommand("INSERT INTO users(ID, Text, in_reply_to_user_id, in_reply_to_status_id, RelationID, Created_at) Values (@ID, @Text, @in_reply_to_user_id, @in_reply_to_status_id, @RelationID, @Created_at)", s2)
                insertUser.Parameters.Add(New SqlCeParameter("@ID", SqlDbType.BigInt, 60))
                insertUser.Parameters.Add(New SqlCeParameter("@Text", SqlDbType.NVarChar, 4000))
                insertUser.Parameters.Add(New SqlCeParameter("@in_reply_to_user_id", SqlDbType.NVarChar, 100))
                insertUser.Parameters.Add(New SqlCeParameter("@in_reply_to_status_id", SqlDbType.NVarChar, 100))
                insertUser.Parameters.Add(New SqlCeParameter("@RelationID", SqlDbType.NVarChar, 100))
                insertUser.Parameters.Add(New SqlCeParameter("@Created_at", SqlDbType.NVarChar, 100))
                ' The users row is keyed by the status id from the id element, the same value
                ' written to Status.status_id above. That shared value is what links the two rows.
                insertUser.Parameters("@ID").Value = Status.Elements("id").Value
                insertUser.Parameters("@Text").Value = Status.Elements("text").Value
                insertUser.Parameters("@in_reply_to_user_id").Value = Status.Elements("in_reply_to_user_id").Value
                insertUser.Parameters("@in_reply_to_status_id").Value = Status.Elements("in_reply_to_status_id").Value
                insertUser.Parameters("@RelationID").Value = Status.Elements("user").Elements("id").Value
                insertUser.Parameters("@Created_at").Value = Status.Elements("created_at").Value

                ' The connection is opened only after both commands are fully built. The duplicate
                ' check and both inserts then share it, and the Status and users rows of one
                ' status are written together or both skipped.
                s2.Open()
                Dim stored As New SqlCeCommand("SELECT COUNT(*) FROM Status WHERE status_id = @status_id", s2)
                stored.Parameters.Add(New SqlCeParameter("@status_id", SqlDbType.NVarChar, 500)).Value = Status.Elements("id").Value
                If CInt(stored.ExecuteScalar()) = 0 Then
                    insertCmd2.ExecuteNonQuery()
                    insertUser.ExecuteNonQuery()
                End If
                ' This pauses the worker thread 60 ms per status. A file of 20 statuses adds at
                ' least 1.2 seconds before RunWorkerCompleted runs.
                Threading.Thread.Sleep(60)
                s2.Close()
                End Using
            Next
        Catch ex As Exception
            ' Because the Try encloses the whole loop, the first failing status ends the run.
            ' Statuses before it stay stored, since each used its own connection, and the ones
            ' after it are never read. A missing or malformed file brings up this same message.
            Dim r As DialogResult = XtraMessageBox.Show("Twitter Is Currently Overloaded Or your Account Has Been Suspended.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' This runs on the UI thread once DoWork returns. Since DoWork catches its own errors, it also
    ''' runs after a failed load. It rebuilds the status and StatusUsers tables from the database,
    ''' so in-memory changes such as a row dropped by pbRemove_Click are replaced by what the
    ''' database holds.
    ''' </summary>
    Private Sub bwUpdate_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwUpdate.RunWorkerCompleted
        Try
            txtUpdate.Text = ""
            ' Clearing before Fill makes the table hold exactly the database rows rather than a
            ' merge with what was loaded before.
            TwittXClientDataSet.status.Clear()
            ' This blocks the UI thread for 300 ms before the refill.
            System.Threading.Thread.Sleep(300)
            StatusTableAdapter.Fill(TwittXClientDataSet.status)
            TwittXClientDataSet.StatusUsers.Clear()
            StatusUsersTableAdapter.Fill(TwittXClientDataSet.StatusUsers)
            ' cmdUpdate_Click sets IsAutoUpdate to False before starting this worker, so a manual
            ' post always gets the repeater redrawn. Any other runs redraw only if they leave the
            ' flag False.
            If IsAutoUpdate = False Then
                DataRepeater1.Refresh()
            End If
        Catch exp As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Switches the tab control to the direct-messages page.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, _
ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbDirectMsgs.ItemClick
        Try
            XtraTabControl1.SelectedTabPage = xtbDirectMsgs

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Stores inbox and sent direct messages from two XML files into the Inbox and SentBox tables.
    ''' Each message gets its own connection and is skipped if already stored. Every error is
    ''' swallowed without a message.
    ''' </summary>
    Private Sub bwDirectMsg_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwDirectMsg.DoWork
        Try
            ' Both files are loaded before any row is written. If either is missing or malformed,
            ' neither box gains rows, and the completion handler still refills from the database.
            Dim doc2 As XDocument = XDocument.Load(Environment.CurrentDirectory & "\Direct_Inbox.xml")
            Dim doc3 As XDocument = XDocument.Load(Environment.CurrentDirectory & "\Direct_Sent.xml")
            Dim DirectMsg = From message In doc2.Elements("direct-messages").Elements("direct_message")
            Dim DirectMsg2 = From message3 In doc3.Elements("direct-messages").Elements("direct_message")
            If DirectMsg.Elements("id").Count >= 0 Then
                For Each inboxMessage As XElement In DirectMsg
                    Using S As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
                    Dim query As String = "INSERT INTO Inbox(id, sender, text, recipient_id, created_at, sender_screen_name, recipient_screen_name, profile_image_url, message_id) Values (@id, @sender, @text, @recipient_id, @created_at, @sender_screen_name, @recipient_screen_name, @profile_image_url, @message_id)"
                    Dim insertCmd As New SqlCeCommand(query, S)

                    insertCmd.Parameters.Add(New SqlCeParameter("@id", SqlDbType.NVarChar, 100))
                    insertCmd.Parameters.Add(New SqlCeParameter("@sender", SqlDbType.NVarChar, 100))
                    insertCmd.Parameters.Add(New SqlCeParameter("@text", SqlDbType.NVarChar, 1500))
                    insertCmd.Parameters.Add(New SqlCeParameter("@recipient_id", SqlDbType.NVarChar, 100))
                    insertCmd.Parameters.Add(New SqlCeParameter("@sender_screen_name", SqlDbType.NVarChar, 500))
                    insertCmd.Parameters.Add(New SqlCeParameter("@recipient_screen_name", SqlDbType.NVarChar, 500))
                    insertCmd.Parameters.Add(New SqlCeParameter("@created_at", SqlDbType.NVarChar, 300))
                    insertCmd.Parameters.Add(New SqlCeParameter("@profile_image_url", SqlDbType.NVarChar, 300))
                    insertCmd.Parameters.Add(New SqlCeParameter("@message_id", SqlDbType.NVarChar, 300))


                    insertCmd.Parameters("@created_at").Value = inboxMessage.Elements("created_at").Value
                    ' @id and @message_id both get the message id element. The duplicate check
                    ' below matches on message_id.
                    insertCmd.Parameters("@id").Value = inboxMessage.Elements("id").Value
                    insertCmd.Parameters("@text").Value = inboxMessage.Elements("text").Value
                    insertCmd.Parameters("@sender").Value = inboxMessage.Elements("sender_id").Value
                    insertCmd.Parameters("@recipient_id").Value = inboxMessage.Elements("recipient_id").Value
                    insertCmd.Parameters("@sender_screen_name").Value = inboxMessage.Elements("sender_screen_name").Value
                    insertCmd.Parameters("@recipient_screen_name").Value = inboxMessage.Elements("recipient_screen_name").Value
                    ' Inbox rows take the picture from the sender element, while sent rows take it
                    ' from the recipient element, so each row shows the other party's picture.
                    insertCmd.Parameters("@profile_image_url").Value = inboxMessage.Elements("sender").Elements("profile_image_url").Value
                    insertCmd.Parameters("@message_id").Value = inboxMessage.Elements("id").Value
                    S.Open()
                    ' A message already in the inbox (the same file loaded again) is not inserted twice.
                    Dim stored As New SqlCeCommand("SELECT COUNT(*) FROM Inbox WHERE message_id = @message_id", S)
                    stored.Parameters.Add(New SqlCeParameter("@message_id", SqlDbType.NVarChar, 300)).Value = inboxMessage.Elements("id").Value
                    If CInt(stored.ExecuteScalar()) = 0 Then insertCmd.ExecuteNonQuery()
                    S.Close()
                    End Using
                Next
            End If

            ' Sent messages follow the inbox pattern. The duplicate check here matches on the id
            ' column, because this insert writes no message_id.
            If DirectMsg2.Elements("id").Count >= 0 Then
                For Each sentMessage As XElement In DirectMsg2
                    Using S2 As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
                    Dim query2 As String = "INSERT INTO SentBox(id, sender_id, text, recipient_id, created_at, sender_screen_name, recipient_screen_name, profile_image_url) Values (@id, @sender_id, @text, @recipient_id, @created_at, @sender_screen_name, @recipient_screen_name, @profile_image_url)"
                    Dim insertCmd2 As New SqlCeCommand(query2, S2)
                    insertCmd2.Parameters.Add(New SqlCeParameter("@id", SqlDbType.NVarChar, 100))
                    insertCmd2.Parameters.Add(New SqlCeParameter("@sender_id", SqlDbType.NVarChar, 100))
                    insertCmd2.Parameters.Add(New SqlCeParameter("@text", SqlDbType.NVarChar, 1500))
                    insertCmd2.Parameters.Add(New SqlCeParameter("@recipient_id", SqlDbType.NVarChar, 100))
                    insertCmd2.Parameters.Add(New SqlCeParameter("@sender_screen_name", SqlDbType.NVarChar, 500))
                    insertCmd2.Parameters.Add(New SqlCeParameter("@recipient_screen_name", SqlDbType.NVarChar, 500))
                    insertCmd2.Parameters.Add(New SqlCeParameter("@created_at", SqlDbType.NVarChar, 300))
                    insertCmd2.Parameters.Add(New SqlCeParameter("@profile_image_url", SqlDbType.NVarChar, 300))
                    insertCmd2.Parameters("@created_at").Value = sentMessage.Elements("created_at").Value
                    insertCmd2.Parameters("@id").Value = sentMessage.Elements("id").Value
                    insertCmd2.Parameters("@text").Value = sentMessage.Elements("text").Value
                    insertCmd2.Parameters("@sender_id").Value = sentMessage.Elements("sender_id").Value
                    insertCmd2.Parameters("@recipient_id").Value = sentMessage.Elements("recipient_id").Value
                    insertCmd2.Parameters("@sender_screen_name").Value = sentMessage.Elements("sender_screen_name").Value
                    insertCmd2.Parameters("@recipient_screen_name").Value = sentMessage.Elements("recipient_screen_name").Value
                    insertCmd2.Parameters("@profile_image_url").Value = sentMessage.Elements("recipient").Elements("profile_image_url").Value
                    S2.Open()
                    Dim stored As New SqlCeCommand("SELECT COUNT(*) FROM SentBox WHERE id = @id", S2)
                    stored.Parameters.Add(New SqlCeParameter("@id", SqlDbType.NVarChar, 100)).Value = sentMessage.Elements("id").Value
                    If CInt(stored.ExecuteScalar()) = 0 Then insertCmd2.ExecuteNonQuery()
                    S2.Close()
                    End Using
                Next
            End If
        Catch ex As Exception
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the direct-message worker, even when its DoWork swallowed an
    ''' error. It replaces both dataset tables with the database contents.
    ''' </summary>
    Private Sub bwDirectMsg_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwDirectMsg.RunWorkerCompleted
        Try
            TwittXClientDataSet.Inbox.Clear()
            TwittXClientDataSet.SentBox.Clear()
            InboxTableAdapter.Fill(TwittXClientDataSet.Inbox)
            SentBoxTableAdapter.Fill(TwittXClientDataSet.SentBox)
            ' Same rule as the timeline completion handler: the two repeaters are redrawn only
            ' when IsAutoUpdate is False.
            If IsAutoUpdate = False Then
                DataRepeater2.Refresh()
                DataRepeater3.Refresh()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends the text in txtUpdate either as a direct message or as a public update. It also
    ''' reports the outcome through the txtCharCount label, which the Finally then reads.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Try
            ' The button stays disabled while the synchronous TweetTweet call runs. Whichever
            ' branch or failure occurs, the Finally re-enables it.
            cmdUpdate.Enabled = False
            ' Count gives the number of characters before trimming. A recipient box holding only
            ' spaces still chooses this branch and passes an empty recipient after Trim.
            If txtDirectMessage.Text.Count > 0 Then
                Dim Dupdate As New TweetTweet
                ' The recipient comes from txtDirectMessage, but the body comes from txtUpdate,
                ' the same editor used for public posts.
                Dupdate.DirectMessage(txtDirectMessage.Text.Trim, txtUpdate.Text)
                txtCharCount.ForeColor = Color.Green
                txtCharCount.Text = "SENT"
                Exit Sub
            Else
                Dim theUpdate As New TweetTweet
                ' Posts with the form's stored credentials and the fixed source "TwittX", then
                ' calls GetUpdates(1). This happens before the Finally starts the reload worker.
                theUpdate.PostUpdate(myUsername, myPassword, txtUpdate.Text, "TwittX")
                txtCharCount.ForeColor = Color.Green
                txtCharCount.Text = "SENT"
                GetUpdates(1)
            End If
        Catch ex As Exception
            ' When the send throws, the label never becomes SENT, so the Finally skips the reload.
            XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        Finally
            ' This Finally also runs after the Exit Sub in the direct-message branch, so every
            ' click that sent its text ends by starting the timeline reload, which clears the box.
            ' After a failed send the label does not read SENT and the typed text stays.
            IsAutoUpdate = False
            ' RunWorkerAsync throws on a busy worker. A reload already in progress is left to
            ' finish, and its completion handler still clears txtUpdate.
            If bwUpdate.IsBusy = False And txtCharCount.Text = "SENT" Then
                bwUpdate.RunWorkerAsync()
            End If
            cmdUpdate.Enabled = True
        End Try
    End Sub

    Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click
        Try
            ' RemoveCurrent drops the row at the binding source's current position, which also
            ' takes it out of the status table in the dataset. With an empty list it throws, and
            ' the empty catch ignores the click.
            StatusBindingSource.RemoveCurrent()
            StatusBindingSource.EndEdit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the counter in step with txtUpdate. At 140 characters the button is enabled and the
    ''' count is black. At 141 the button is disabled and the count turns red.
    ''' </summary>
    Private Sub txtUpdate_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUpdate.EditValueChanged
        Try
            Dim CharCount As Integer = txtUpdate.Text.Count
            txtCharCount.Text = CharCount.ToString
            ' The count is of UTF-16 characters, so a character outside the Basic Multilingual
            ' Plane counts as two toward the limit.
            If CharCount >= 141 Then
                cmdUpdate.Enabled = False
                txtCharCount.ForeColor = Color.Red
            Else
                cmdUpdate.Enabled = True
                txtCharCount.ForeColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds a mention of the selected status's author to the update box. If no row is current, the
    ''' cast yields Nothing, and the resulting error is ignored.
    ''' </summary>
    Private Sub pbReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbReply.Click
        Try
            'Create a reference to row.
            Dim row As TwittXClientDataSet.statusRow = DirectCast(StatusBindingSource.Current, DataRowView).Row

            ' The mention is appended with no leading space. For example, box text "hi" and screen
            ' name "abc" become "hi@abc ". The trailing space readies the box for more text, and
            ' the change fires the counter handler above.
            txtUpdate.Text &= "@" & row.screen_name.ToString & " "

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same 141-character rule to the direct-message editor, locking only cmdSendDMsg
    ''' and coloring only txtDMsgChars.
    ''' </summary>
    Private Sub txtDirectMsgTxt_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDirectMsgTxt.EditValueChanged
        Try
            Dim CharCount As Integer = txtDirectMsgTxt.Text.Count
            txtDMsgChars.Text = CharCount.ToString
            If CharCount >= 141 Then
                cmdSendDMsg.Enabled = False
                txtDMsgChars.ForeColor = Color.Red
            Else
                cmdSendDMsg.Enabled = True
                txtDMsgChars.ForeColor = Color.Black
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sends txtDirectMsgTxt to the name chosen in cboDirectFollower, then reloads both message
    ''' boxes whatever the outcome.
    ''' </summary>
    Private Sub cmdSendDMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendDMsg.Click
        Try
            Dim dMsg As New TweetTweet
            ' The recipient is trimmed and the body is sent as typed. The box is not cleared after
            ' sending; cmdClearDirectMsg_Click does that.
            dMsg.TweetDirect(cboDirectFollower.Text.Trim, txtDirectMsgTxt.Text)
            txtDMsgChars.ForeColor = Color.Green
            txtDMsgChars.Text = "SENT"
            Dim r2 As DialogResult = XtraMessageBox.Show("Your Direct Message Has Been Successfully Sent.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Every failure, whatever its cause, shows this same message about the user following
            ' you.
            Dim r As DialogResult = XtraMessageBox.Show("Make Sure This User Is Following You And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)

        Finally
            ' The reload uses the fixed arguments 200 and 1, not the DirectCount and SentPage
            ' values that the refresh button passes.
            GetDirectMsgs(200)
            GetSentDirectMsgs(1)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads both message boxes with the form's DirectCount and SentPage values. Any error is
    ''' ignored.
    ''' </summary>
    Private Sub cmdRefreshDirectMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshDirectMsg.Click
        Try
            GetDirectMsgs(DirectCount)
            GetSentDirectMsgs(SentPage)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    Private Sub cmdClearDirectMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearDirectMsg.Click
        Try
            ' Empties the direct-message editor. Nothing is sent or stored.
            txtDirectMsgTxt.Text = Nothing
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does no work but wait. Anything that follows this worker's completion therefore runs no
    ''' sooner than 600 ms after RunWorkerAsync.
    ''' </summary>
    Private Sub bwLogin_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwLogin.DoWork
        Try
            System.Threading.Thread.Sleep(600)
        Catch ex As Exception

        End Try
    End Sub

End Class
