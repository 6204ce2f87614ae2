' Fills grid controls on this form with account data fetched through the TwittX client. On load it
' binds followers, friends and one user's statuses to three grids using a fixed account. The first
' button rebinds the first two grids to the friends and public timelines, using the name and
' password typed into the two text boxes. The second button shows each follower in turn. Every
' handler catches exceptions and shows only their message.
Imports TwittXFramework
Public Class frmClassTest
    Dim TUsers As New List(Of TwittXFramework.TwittX.Client.TwitterUser)()
    Dim TStatus As New List(Of TwittXFramework.TwittX.Client.TwitterStatus)()
    Dim GroupShip As Dictionary(Of TwittX.Client.TwitterUser, IEnumerable(Of TwittX.Client.TwitterStatus))

 
    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        GetClassData()
    End Sub


    ''' <summary>
    ''' Each timeline comes from its own client built from the same credentials; if the first call
    ''' throws, the second is skipped and grid 2 keeps its earlier data.
    ''' </summary>
    Public Sub GetClassData()
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim twitter As New TwittX.Client.Twitter(TextEdit1.Text, TextEdit2.Text, "TwittX Unleashed")
            Me.GridControl1.DataSource = twitter.Status.FriendsTimeline()

            Dim twitter2 As New TwittX.Client.Twitter(TextEdit1.Text, TextEdit2.Text, "TwittX Unleashed")
            Me.GridControl2.DataSource = twitter2.Status.PublicTimeline()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error")
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Dim tw As New TwittX.Client.Twitter(TextEdit1.Text, TextEdit2.Text, "TwittX Unleashed")
            Dim u As TwittX.Client.TwitterUserCollection = tw.User.Followers()
            ' One modal box per follower, so the user must dismiss each before the next appears.
            For Each T As Object In u
                MessageBox.Show(T.ToString())
            Next

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error")
        End Try
    End Sub

    Private Sub frmClassTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ' The three calls run in order, so an exception in one leaves every later grid bound to
        ' its previous source.
        Try

            Dim twitter As New TwittX.Client.Twitter("sample_user", "YOUR_PASSWORD", "TwittX Unleashed")
            Me.GridControl1.DataSource = twitter.User.Followers()

            Dim twitter2 As New TwittX.Client.Twitter("sample_user", "YOUR_PASSWORD", "TwittX Unleashed")
            Me.GridControl2.DataSource = twitter2.User.Friends()

            Dim twitter3 As New TwittX.Client.Twitter("sample_user", "YOUR_PASSWORD", "TwittX Unleashed")
            Me.GridControl3.DataSource = twitter3.Status.Show("sample_user")


        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged
        Me.BindingSource1.DataSource = GroupShip
    End Sub


End Class
