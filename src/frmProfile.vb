Imports DevExpress.XtraEditors

''' <summary>
''' Shows the profile of the user that Globals.Screen_NameG names, as the framework reads it from
''' that user's statuses.
''' </summary>
Public Class frmProfile

    ''' <summary>
    ''' Each opening of the form builds a new client from the credentials in Globals and makes one
    ''' request.
    ''' </summary>
    Private Sub frmProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim twitter As New TwittXFramework.TwittX.Client.Twitter(Globals.myUsername, Globals.myPassword)
            ' The user is taken from the first status that Status.Show returns, so an empty result
            ' makes First throw and lands in the Catch below.
            Dim user As TwittXFramework.TwittX.Client.TwitterUser = twitter.Status.Show(Globals.Screen_NameG).First().User
            Me.Text = user.UserName & " - User Profile"
            lblName.Text = user.UserName
            lblScreenName.Text = "@" & user.ScreenName
            lblLocation.Text = user.Location
            lblDescription.Text = user.Description
            lblFollowers.Text = "Followers: " & user.NumberOfFollowers
            lblFriends.Text = "Following: " & user.Friends_count
            ' The image is fetched last, so if this fails the labels above are already filled.
            pbProfileImage.Image = New TweetTweet().BitmapFromWeb(user.ProfileImageUri.ToString())
        Catch ex As Exception
            ' Every exception raised in the Try gets this one warning, and the form stays open.
            Dim result As DialogResult = XtraMessageBox.Show("Twitter Is Currently Overloaded Or This User's Profile Is Not Available.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub

End Class
