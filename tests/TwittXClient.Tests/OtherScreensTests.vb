Imports TwittXClient.Framework
Imports TwittXClient.TwittXClientDataSetTableAdapters
Imports Settings = TwittXClient.My.MySettings

''' <summary>The profile editor, the search dialog and the framework's test screen, through their own handlers.</summary>
Public Class OtherScreensTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh MainWindow per test; the helpers below drive it: Run compares its Shown list before
    ''' and after a handler, and UserShown uses its Service to read saved files.
    ''' </summary>
    Private ReadOnly window As New MainWindow()
    Private ReadOnly tweet As New TweetTweet()
    ''' <summary>
    ''' Read when the test class is built, and xUnit builds one instance per test, so these hold the
    ''' values from before each test and Dispose writes them back.
    ''' </summary>
    Private ReadOnly savedInterval As Integer = Settings.Default.AutoInterval
    Private ReadOnly savedEnabled As Boolean = Settings.Default.AutoEnabled

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form list is copied with ToArray first because disposing a form removes it from
        ' Application.OpenForms, which would break the enumeration; the main form is left out
        ' here.
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f IsNot frmMain).ToArray()
            screen.Dispose()
        Next
        window.Dispose()
        ' The auto-update test changes both settings and saves them, so they are restored and
        ' saved again; otherwise later tests would start with that test's values.
        Settings.Default.AutoInterval = savedInterval
        Settings.Default.AutoEnabled = savedEnabled
        Settings.Default.Save()
    End Sub

    ''' <summary>
    ''' Returns the newest message the handler shows, or Nothing if none appears; callers assert on
    ''' Nothing when a handler must stay silent.
    ''' </summary>
    Private Function Run(ByVal screen As Form, ByVal handler As String, Optional ByVal e As EventArgs = Nothing) As String
        Dim before As Integer = window.Shown.Count
        window.Handle(handler, e, screen)
        window.WaitUntil(Function() True)
        ' For example, if Shown held 2 messages and the handler adds one, the count is 3 > 2 and
        ' the last entry is returned; if it stays at 2, Nothing is returned.
        Return If(window.Shown.Count > before, window.Shown.Last(), Nothing)
    End Function

    Private Function UserShown() As XElement
        ' The fetch leaves Users_Info.xml in the service's folder; its root is the user element
        ' the asserts query, so each call reads what the service now holds.
        tweet.GetUserInfo(TestService.User, TestService.Password)
        Return window.Service.Saved("Users_Info.xml").Root
    End Function

    Private Function OpenProfileEditor() As frmMyProfile
        window.LogIn()
        window.Handle("bbSettings_ItemClick")
        ' Single throws if no editor opened or more than one did, so each test must open exactly
        ' one editor.
        Return Application.OpenForms.OfType(Of frmMyProfile)().Single()
    End Function

    <Fact>
    Public Sub TheProfileEditorLoadsTheSavedProfileAndSendsProfileColoursAndDevice()
        Dim editor As frmMyProfile = OpenProfileEditor()
        ' The e-mail box starts empty, which is what makes the first update below fail.
        Assert.Equal({"Sample User", "Springfield", "Trying out the desktop client.", "http://sample.example", ""},
                     {editor.txtName.Text, editor.txtLocation.Text, editor.txtDescription.Text, editor.txtWebsite.Text, editor.txtEmailAdd.Text})
        Assert.Equal({"9ae4e8", "0000ff", "000000", "e0ff92", "87bc44"},
                     {editor.txtProfileBackColor.Text, editor.txtLinkColor.Text, editor.txtTextColor.Text, editor.txtSideBarFill.Text, editor.txtSideBarBorder.Text})
        Assert.NotNull(editor.pbProfileImage.Image)

        ' Sent with the blank e-mail, the update is refused with the required-fields message;
        ' filling the e-mail on the next line is what lets the second attempt through.
        Assert.Equal("Please Make Sure You Fill In All Required Fields.", Run(editor, "cmdUpdateProfile_Click"))
        editor.txtEmailAdd.Text = "sam@example.org"
        ' The ampersand and hash check that the location survives the round trip to the service
        ' unchanged.
        editor.txtLocation.Text = "Lisbon & Porto #pt"
        Assert.Equal("Your Profile Has Been Successfully Updated.", Run(editor, "cmdUpdateProfile_Click"))
        Assert.Equal("Lisbon & Porto #pt", UserShown().<location>.Value)

        editor.txtTextColor.Text = ""
        ' An empty colour box is refused before anything is sent.
        Assert.Equal("Please Enter A Correct HTML Color Code. (e.g #FFFFFF)", Run(editor, "cmdUpdateColors_Click"))
        ' Entered with a leading '#', but the assert below expects "123456", so the hash is
        ' dropped before the value reaches the service.
        editor.txtTextColor.Text = "#123456"
        editor.txtSideBarBorder.Text = "abcdef"
        Assert.Equal("Your Profile Color Changes Have Been Successfully Updated", Run(editor, "cmdUpdateColors_Click"))
        ' UserShown runs twice here, fetching the profile again for each value.
        Assert.Equal({"123456", "abcdef"}, {UserShown().<profile_text_color>.Value, UserShown().<profile_sidebar_border_color>.Value})

        ' With no device chosen yet, the handler gives the select-a-device message.
        Assert.Equal("Please Select A Valid Device And Try Again.", Run(editor, "cmdUpdateDevice_Click"))
        editor.cboDevice.Text = "Pager"
        ' "Pager" gives a different refusal, so an unlisted name is caught by a separate check.
        Assert.Equal("Please Verify That You Have Selected A Device And Try Again", Run(editor, "cmdUpdateDevice_Click"))
        editor.cboDevice.Text = "IM"
        Assert.Equal("Your Device Settings Have Been Successfully Saved.", Run(editor, "cmdUpdateDevice_Click"))
        ' "IM" comes back lower-cased as "im".
        Assert.Equal("im", UserShown().<device>.Value)
    End Sub

    <Fact>
    Public Sub TheChosenPictureIsUploadedAndServedAtTheProfileImageAddress()
        Dim editor As frmMyProfile = OpenProfileEditor()
        ' Mono's file dialog makes thumbnails of the images in the folder it lists on a thread that holds a lock
        ' while it waits for the UI thread, and closing the dialog takes that lock: an answer given meanwhile
        ' waits for ever. So the dialog lists the working folder, which holds no image, and the picture lies below it.
        editor.ofdProfileImage.InitialDirectory = window.Service.Folder
        window.FileToOpen = Path.Combine(Directory.CreateDirectory(Path.Combine(window.Service.Folder, "pictures")).FullName, "portrait.png")
        ' A 40 by 30 picture, so the size read back from the profile image address proves that
        ' this file was the one uploaded and served.
        Using picture As New Drawing.Bitmap(40, 30)
            picture.Save(window.FileToOpen, Drawing.Imaging.ImageFormat.Png)
        End Using
        Run(editor, "cmdUpdateProImg_Click")
        ' The upload runs on the bwSavePImage background worker, and the loading indicator stays
        ' visible while it works.
        Assert.True(editor.pbLoading.Visible)
        ' Both conditions are needed: the worker has finished and its result message has been
        ' shown.
        window.WaitUntil(Function() Not editor.bwSavePImage.IsBusy AndAlso window.Shown.Count > 0)
        Assert.False(editor.pbLoading.Visible)
        Assert.Equal("Your Profile Image Has Been Successfully Updated", window.Shown.Last())
        Assert.Equal(New Drawing.Size(40, 30), tweet.BitmapFromWeb(UserShown().<profile_image_url>.Value).Size)

        Dim live As String = Settings.Default.TwitterUrl
        ' Nothing listens on port 1 of the loopback address, so the next upload's connection
        ' fails; the Finally block puts the real address back so later calls reach the service.
        Settings.Default("TwitterUrl") = "http://127.0.0.1:1/"
        Try
            editor.bwSavePImage.RunWorkerAsync()
            ' More than one message is awaited because the successful upload's message is already
            ' in the list.
            window.WaitUntil(Function() Not editor.bwSavePImage.IsBusy AndAlso window.Shown.Count > 1)
        Finally
            Settings.Default("TwitterUrl") = live
        End Try
        ' A failed connection is reported with the overloaded message.
        Assert.Equal("Twitter Is Currently Overloaded Please Try Again Later.", window.Shown.Last())
    End Sub

    <Fact>
    Public Sub AutoUpdateSettingsSetTheMainWindowsTimerAndTheOtherButtonsDoWhatTheySay()
        Dim editor As frmMyProfile = OpenProfileEditor()
        ' 250000 milliseconds; the assert below expects the same number in both the main window's
        ' timer and the saved setting.
        editor.cboInterval.EditValue = 250000
        Assert.Equal("All Auto Update Settings Have Been Updated.", Run(editor, "bbSaveSettings_ItemClick"))
        Assert.Equal({250000, 250000}, {window.Form.tmAutoUpdate.Interval, Settings.Default.AutoInterval})
        Assert.True(window.Form.tmAutoUpdate.Enabled AndAlso Settings.Default.AutoEnabled)
        ' An interval of 0 turns auto-update off: both the timer and the saved flag end up
        ' disabled.
        editor.cboInterval.EditValue = 0
        Assert.Equal("All Auto Update Settings Have Been Updated.", Run(editor, "bbSaveSettings_ItemClick"))
        Assert.False(window.Form.tmAutoUpdate.Enabled OrElse Settings.Default.AutoEnabled)

        Assert.Equal("All Setting Have Been Saved You Can Now Close Profile Editor", Run(editor, "bbSave_ItemClick"))
        ' Answer supplies the reply to the confirmation that cancelling asks for.
        window.Answer = DialogResult.Yes
        Assert.Equal("All Changes Have Been Canceled.", Run(editor, "bbCancel_ItemClick"))
        Run(editor, "cmdClear_Click")
        Run(editor, "cmdClearColors_Click")
        ' The two clear buttons together empty every profile and colour box.
        Assert.True({editor.txtName, editor.txtLocation, editor.txtEmailAdd, editor.txtWebsite, editor.txtProfileBackColor, editor.txtLinkColor, editor.txtTextColor, editor.txtSideBarFill, editor.txtSideBarBorder}.All(Function(box) box.Text = ""))
        ' The description box is checked on its own, apart from the other boxes.
        Assert.Equal("", editor.txtDescription.Text)
        window.Answer = DialogResult.No
        ' Answering No to the close question keeps the editor open; only Yes disposes it.
        Run(editor, "BarButtonItem2_ItemClick")
        Assert.False(editor.IsDisposed)
        window.Answer = DialogResult.Yes
        Run(editor, "BarButtonItem2_ItemClick")
        Assert.True(editor.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachSearchFiltersItsListToTheMatchingRowsNewestFirst()
        window.LogIn()
        window.Handle("bbSearch_ItemClick")
        Dim search As frmSearch = Application.OpenForms.OfType(Of frmSearch)().Single()
        Dim form As frmMain = window.Form
        ' Each tuple is (search by, area, keyword, list's binding source, column searched, all
        ' rows of that table).
        Dim cases = {
            ("Search Text", "In Statuses", "book", form.StatusBindingSource, "text", New statusTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Usernames", "In Statuses", "ann", form.StatusBindingSource, "screen_name", New statusTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Text", "In Favorites", "story", form.FavoritesBindingSource, "text", New FavoritesTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Usernames", "In Favorites", "bob", form.FavoritesBindingSource, "screen_name", New FavoritesTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Text", "In Direct Messages", "draft", form.InboxBindingSource1, "text", New InboxTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Usernames", "In Direct Messages", "ann", form.InboxBindingSource1, "sender_screen_name", New InboxTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Text", "In Sent Messages", "read", form.SentBoxBindingSource1, "text", New SentBoxTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Usernames", "In Sent Messages", "sample", form.SentBoxBindingSource1, "sender_screen_name", New SentBoxTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Text", "In Mentions / @Replies", "testing", form.TweetsBindingSource1, "text", New TweetsTableAdapter().GetData().Cast(Of DataRow)()),
            ("Search Usernames", "In Mentions / @Replies", "Example", form.TweetsBindingSource1, "screen_name", New TweetsTableAdapter().GetData().Cast(Of DataRow)())}
        For Each c In cases
            search.txtSearchKeywords.Text = c.Item3
            search.cboSearchBy.Text = c.Item1
            search.cboArea.Text = c.Item2
            ' The expected rows are those whose column contains the keyword (an ordinal,
            ' case-sensitive match), ordered by the created_at text descending, reduced to their
            ' index values.
            Dim expected = c.Item6.Where(Function(row) CStr(row(c.Item5)).Contains(c.Item3)).OrderByDescending(Function(row) CStr(row("created_at"))).Select(Function(row) CStr(row("index"))).ToArray()
            ' A successful search shows no message, so Run returns Nothing.
            Assert.Null(Run(search, "cmdSearch_Click"))
            ' This makes sure each case matches at least one row; an empty result would prove
            ' nothing.
            Assert.NotEmpty(expected)
            Assert.Equal(expected, c.Item4.Cast(Of DataRowView)().Select(Function(row) CStr(row("index"))).ToArray())
            Assert.Equal(0, search.prgLoad.Position)
        Next
        ' The status repeater must finish drawing every row before the reset.
        window.WaitUntil(Function() form.DataRepeater1.Controls.Count = form.StatusBindingSource.Count)
        Run(search, "cmdReset_Click")
        ' The reset brings every list back to its full row count.
        Assert.Equal({20, 20, 4, 2, 5}, {form.StatusBindingSource.Count, form.FavoritesBindingSource.Count, form.InboxBindingSource1.Count, form.SentBoxBindingSource1.Count, form.TweetsBindingSource1.Count})

        search.txtSearchKeywords.Text = "no such words"
        Assert.Equal("No Results Were Found.  Please Try Different Keyword And Try Again.", Run(search, "cmdSearch_Click"))
        ' The area is still the last case's mentions list; a search with no match leaves it
        ' unfiltered at 5 rows.
        Assert.Equal(5, form.TweetsBindingSource1.Count)
        For Each by As String In {"Search Text", "Search Usernames"}
            search.cboSearchBy.Text = by
            search.cboArea.Text = "In Statuses"
            Assert.Equal("No Results Were Found.  Please Try Different Keyword And Try Again.", Run(search, "cmdSearch_Click"))
            Assert.Equal(20, form.StatusBindingSource.Count)
        Next
        search.cboArea.Text = ""
        ' With no area chosen, the handler refuses even though a keyword is present.
        Assert.Equal("Please Make Sure You have Selected Where To Search And By Which Method.", Run(search, "cmdSearch_Click"))
        search.txtSearchKeywords.Text = ""
        ' With the keyword also empty, the keyword message is given instead.
        Assert.Equal("Make Sure You Have Entered A Keyword(s) To Search And By Which Method.", Run(search, "cmdSearch_Click"))
        ' A filter set directly on the source is cleared by the reset too.
        form.InboxBindingSource1.Filter = "sender_screen_name = 'ann_reader'"
        Run(search, "cmdReset_Click")
        Assert.True(String.IsNullOrEmpty(form.InboxBindingSource1.Filter))
        Assert.True(search.cmdSearch.Enabled)
    End Sub

    <Fact>
    Public Sub TheClassTestScreenShowsTheFrameworksListsAndTheServicesRefusal()
        Using screen As New frmClassTest()
            screen.Show()
            ' DoEvents lets the form's load work run before the grids are read.
            Application.DoEvents()
            ' Before any login the first grid holds three items.
            Assert.Equal(3, CType(screen.GridControl1.DataSource, IList).Count)
            Assert.Equal({"ann_reader", "bob_writer"}, CType(screen.GridControl2.DataSource, IList).Cast(Of TwittXFramework.TwittX.Client.TwitterUser)().Select(Function(u) u.ScreenName))
            Assert.True(CType(screen.GridControl3.DataSource, IList).Cast(Of TwittXFramework.TwittX.Client.TwitterStatus)().All(Function(s) s.User.ScreenName = "sample_user"))

            screen.TextEdit1.Text = TestService.User
            screen.TextEdit2.Text = TestService.Password
            Run(screen, "SimpleButton1_Click")
            ' With valid credentials both grids fill to 20 rows.
            Assert.Equal(20, screen.GridControl1.Rows.Count)
            Assert.Equal(20, screen.GridControl2.Rows.Count)
            Run(screen, "SimpleButton2_Click")
            ' The whole Shown list is compared, so the login click showed nothing and the second
            ' button showed exactly these three users' ToString texts, in this order.
            Assert.Equal({"Example Developer (@ExampleDeveloper)", "Ann Reader (@ann_reader)", "Bob Writer (@bob_writer)"}, window.Shown.ToArray())

            screen.TextEdit2.Text = "wrong"
            Assert.Equal("Could not authenticate you.", Run(screen, "SimpleButton1_Click"))
        End Using
    End Sub
End Class
