Imports System.Data.SqlServerCe
Imports TwittXFramework
Imports System.Data.SqlClient
Imports Infragistics.Win.Misc
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpellChecker
Imports DevExpress.XtraSpellChecker.Parser
Imports System.Xml
Imports System.Windows.Forms
Imports System.Web
Imports System.IO

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub bbUpdateStaus_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbUpdateStaus.ItemClick
        Try
            If bwRefreshData.IsBusy Then
            Else
                ' A second click during a refresh is ignored for the same reason. Any exception
                ' raised while starting the worker ends up in the over-capacity message below.
                bwRefreshData.RunWorkerAsync()
            End If
        Catch ex As Exception
            Dim msgResult As System.Windows.Forms.DialogResult
            msgResult = XtraMessageBox.Show("Twitter Is Over Capacity Please Try Again Later... ", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        End Try


    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The tables are filled from the local database first, so the bound lists show the last
            ' stored data before any new download, even when a later step of the load fails.
            Me.FavoritesTableAdapter.Fill(Me.TwittXClientDataSet.Favorites)
            Me.TweetsTableAdapter.Fill(Me.TwittXClientDataSet.Tweets)
            Me.InboxTableAdapter.Fill(Me.TwittXClientDataSet.Inbox)
            Me.SentBoxTableAdapter.Fill(Me.TwittXClientDataSet.SentBox)
            Me.StatusUsersTableAdapter.Fill(Me.TwittXClientDataSet.StatusUsers)
            Me.UsersTableAdapter.Fill(Me.TwittXClientDataSet.users)
            Me.StatusTableAdapter.Fill(Me.TwittXClientDataSet.status)
            txtUsername.Focus()
            ' The login boxes are filled from the saved settings, and an empty setting leaves the
            ' box empty.
            txtUsername.Text = My.Settings.Username

            'this is language code of current spell checker  language
            Dim lCultureInfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-us")

            'Specify dictionary and the grammar file used correction
            Dim lspellCheckerISpellDictionaryEng As SpellCheckerISpellDictionary = New SpellCheckerISpellDictionary(Environment.CurrentDirectory & "\american.xlg", Environment.CurrentDirectory & "\english.aff", lCultureInfo)
            ' The dictionary is loaded before it is added, so it is ready when checking starts.
            lspellCheckerISpellDictionaryEng.Load()

            ' With shared dictionaries off, only the dictionaries added to this checker are used
            ' for checking.
            SpellChecker1.UseSharedDictionaries = False

            SpellChecker1.Dictionaries.Add(lspellCheckerISpellDictionaryEng)
            ' The password is saved encrypted for this Windows user (see the login). It is read last,
            ' so a saved value that can't be read leaves only its own box empty.
            If My.Settings.Password <> "" Then txtPassword.Text = System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(My.Settings.Password), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub StatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the value being edited in the focused control. EndEdit then pushes it
        ' into the current row, and UpdateAll writes every changed table at once.
        Me.Validate()
        Me.StatusBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TwittXClientDataSet)

    End Sub

    Function GetUpdates(ByVal PageNum As Integer)
        Try
            ' The local tables are emptied only after the download, so a failed download keeps
            ' them as they were and says so below.
            Dim tweet2 As New TweetTweet
            tweet2.GetFriendTimeline(myUsername, myPassword, PageNum, Environment.CurrentDirectory + "\friends_timeline.xml")
            CleanUp()
            ' RunWorkerAsync throws InvalidOperationException on a worker that is still running,
            ' so a busy worker is left alone.
            If bwUpdate.IsBusy Then
            Else
                bwUpdate.RunWorkerAsync()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        End Try

        ' There is no declared return type, so the result is an Object that is always Nothing.
        ' Callers rely only on the side effects.
        Return Nothing

    End Function
    Function GetFavorites(ByVal PageNum As Integer)
        Try
            'This Procedure is responsible for Pulling Favortied Tweets
            Dim tweet2 As New TweetTweet
            tweet2.GetFavorites(myUsername, myPassword, PageNum, Environment.CurrentDirectory + "\Favorites.xml")
            CleanUpFavorites()
            ' The favorites worker turns the downloaded Favorites.xml into the Favorites table,
            ' whoever asks for the page: the login, the refresh or the paging buttons.
            If bwFavorites.IsBusy = False Then
                bwFavorites.RunWorkerAsync()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Count is passed on to the download unchanged, and no worker is started here.
    ''' </summary>
    Function GetDirectMsgs(ByVal Count As Integer)
        Try
            Dim tweet2 As New TweetTweet
            tweet2.GetDirectMessages(myUsername, myPassword, Count, Environment.CurrentDirectory + "\Direct_Inbox.xml")
            CleanUpMessages()

        Catch ex As Exception
            XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        End Try
        Return Nothing

    End Function


    Function GetSentDirectMsgs(ByVal PageNumber As Integer)
        Try
            ' GetDirectMsgs already emptied Inbox and SentBox. Clearing them again only touches
            ' the tables, so Direct_Inbox.xml from that call is kept. Call GetDirectMsgs first,
            ' because only this method starts the worker.
            Dim tweet2 As New TweetTweet
            tweet2.GetSentMessages(myUsername, myPassword, PageNumber, Environment.CurrentDirectory + "\Direct_Sent.xml")
            CleanUpMessages()
        Catch ex As Exception
            XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        Finally
            ' This is in Finally, so the direct-message worker starts even when the download
            ' failed. It then works from whatever files are already on disk, and skips the
            ' messages that the tables already hold.
            If bwDirectMsg.IsBusy Then
            Else
                bwDirectMsg.RunWorkerAsync()
            End If
        End Try
        Return Nothing
    End Function
    Function GetProfileData(ByVal Username As String)
        Try
            Dim tweet2 As New TweetTweet
            tweet2.GetUserInfo(myUsername, myPassword)
        Catch ex As Exception

        End Try
        Return Nothing


    End Function
    Function GetMentions(ByVal Count As Integer)
        Try
            Dim tweet2 As New TweetTweet
            tweet2.GetMentions(myUsername, myPassword, Count, Environment.CurrentDirectory + "\Mentions.xml")
            CleanUpMentions()
            If bwMentions.IsBusy = False Then
                bwMentions.RunWorkerAsync()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("There Was An Error With Your Request Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        End Try
        Return Nothing

    End Function

    Function CleanUp()

        ' Each cleanup opens its own connection. Finally closes it even when Open or a delete
        ' failed.
        Dim conn As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
        Try
            Dim Delteusers As New SqlCeCommand("DELETE FROM Users", conn)
            Dim Deletstatus As New SqlCeCommand("DELETE FROM Status", conn)
            Dim Deletetweets As New SqlCeCommand("DELETE FROM Tweets", conn)
            conn.Open()
            ' The three deletes are not in a transaction. A failure partway leaves the earlier
            ' tables cleared and the later ones intact.
            Delteusers.ExecuteNonQuery()
            Deletstatus.ExecuteNonQuery()
            Deletetweets.ExecuteNonQuery()
        Catch ex As Exception
            'Silent Errors are always good :P
        Finally
            conn.Close()
        End Try
        Return Nothing
    End Function
    Function CleanUpMessages()

        Dim conn As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
        Try
            Dim InboxDelete As New SqlCeCommand("DELETE FROM Inbox", conn)
            Dim OutboxDelete As New SqlCeCommand("DELETE FROM SentBox", conn)
            conn.Open()
            InboxDelete.ExecuteNonQuery()
            OutboxDelete.ExecuteNonQuery()


        Catch ex As Exception
            'Silent Errors are always good :P
        Finally
            conn.Close()
        End Try
        Return Nothing
    End Function
    Function CleanUpFavorites()

        Dim conn As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
        Try
            Dim favoritesDelete As New SqlCeCommand("DELETE FROM Favorites", conn)
            conn.Open()
            favoritesDelete.ExecuteNonQuery()


        Catch ex As Exception
            'Silent Errors are always good :P
        Finally
            conn.Close()
        End Try
        Return Nothing
    End Function
    Function CleanUpMentions()

        Dim conn As New SqlCeConnection(My.Settings.TwittXClientConnectionString)
        Try
            Dim mentionsDelte As New SqlCeCommand("DELETE FROM Tweets", conn)
            conn.Open()
            mentionsDelte.ExecuteNonQuery()


        Catch ex As Exception
            'Silent Errors are always good :P
        Finally
            conn.Close()
        End Try
        Return Nothing
    End Function

    Private Sub DataRepeater1_DrawItem(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.PowerPacks.DataRepeaterItemEventArgs)
        Try
            If e.DataRepeaterItem.ItemIndex Mod 2 = 0 Then
            Else
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
