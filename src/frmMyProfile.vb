' A profile editor form that loads the user's details from Users_Info.xml and pushes edits through
' TwittXClient.TwitterProfile calls. The Load handler fills the p_ and Profile_ variables from the
' XML, then copies them into the text boxes. Each update button checks its fields are non-empty,
' calls one UpdateProfile method and reports success, or shows a generic warning when the call
' throws. An image upload goes click, file dialog, then bwSavePImage: DoWork uploads the chosen
' file and RunWorkerCompleted reports the result through e.Error. The auto-update setting is
' written both to My.Settings and to frmMain's timer.
Imports System.Drawing.Imaging
Imports System.Xml
Imports System.Xml.Linq
Imports System.Data.SqlServerCe
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Infragistics.Win.Misc
Public Class frmMyProfile
    Private Sub cmdUpdateProImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateProImg.Click
        Try
            ' DoWork reads ofdProfileImage.FileName, so the dialog has to close with OK before the
            ' worker starts. Cancelling leaves without showing the loading indicator.
            If ofdProfileImage.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            pbLoading.Visible = True
            ' BackgroundWorker throws if it is already busy, so a second click during an upload
            ' lands in the Catch below.
            bwSavePImage.RunWorkerAsync()

        Catch ex As Exception
            Dim qmUpdateFailed As DialogResult = XtraMessageBox.Show("Twitter Is Currently Overloaded Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        End Try

    End Sub
    Private Sub cmdUpdateColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateColors.Click
        Try
            ' Only emptiness is checked, and on the untrimmed text, so a field holding only spaces
            ' passes and reaches the call as an empty string after Trim.
            If txtLinkColor.Text = "" Or txtProfileBackColor.Text = "" Or txtSideBarBorder.Text = "" Or txtSideBarFill.Text = "" Or txtTextColor.Text = "" Then
                Dim msgPlease As DialogResult
                msgPlease = XtraMessageBox.Show("Please Enter A Correct HTML Color Code. (e.g #FFFFFF)", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
                Exit Sub
            Else
                Dim uColors As New TwittXClient.TwitterProfile.UpdateProfile
                ' The arguments go as background, text, link, sidebar fill, sidebar border, which
                ' differs from the order the check above uses; the callee's parameter order
                ' decides which colour is which.
                uColors.UpdateProfileColors(txtProfileBackColor.Text.Trim, txtTextColor.Text.Trim, txtLinkColor.Text.Trim, txtSideBarFill.Text.Trim, txtSideBarBorder.Text.Trim)
                Dim msgComplete As DialogResult
                msgComplete = XtraMessageBox.Show("Your Profile Color Changes Have Been Successfully Updated", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ' Any exception from the update call ends here, so the success message is never shown
            ' after a failure.
            Dim msgInvalid As DialogResult
            msgInvalid = XtraMessageBox.Show("Please Verify All Information Entered Is Correct And Try Again", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try

    End Sub
    Private Sub cmdUpdateDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateDevice.Click
        Try
            ' Whatever text the combo holds is sent as typed; nothing checks it against the list
            ' items.
            If cboDevice.Text = "" Then
                Dim msgPlease As DialogResult
                msgPlease = XtraMessageBox.Show("Please Select A Valid Device And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
                Exit Sub
            Else
                Dim uDevice As New TwittXClient.TwitterProfile.UpdateProfile
                uDevice.Updatedevice(cboDevice.Text)
                Dim msgComplete As DialogResult
                msgComplete = XtraMessageBox.Show("Your Device Settings Have Been Successfully Saved.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            Dim msgInvalid As DialogResult
            msgInvalid = XtraMessageBox.Show("Please Verify That You Have Selected A Device And Try Again", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub frmMyProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The path comes from the process's current directory, not the executable's folder. A
            ' missing or malformed file throws into the empty Catch and leaves every field blank.
            Dim DB As XDocument = XDocument.Load(String.Concat(Environment.CurrentDirectory, "\Users_Info.xml"))
            ' XDocument.Elements looks only at the root element, so this matches only when the
            ' root itself is named user, giving zero or one result.
            Dim p_User = From p In DB.Elements("user")

            For Each info In p_User
                ' The VB XML Value property returns Nothing when the child element is absent, so
                ' missing tags leave the variables as Nothing rather than throwing.
                p_Name = info.<name>.Value
                p_Username = info.<screen_name>.Value
                p_Followers = info.<followers_count>.Value
                p_Followings = info.<friends_count>.Value
                Profile_Back_Color = info.<Profile_Background_Color>.Value
                ' In VB, Nothing = "" is True, so both a missing and an empty background colour
                ' default to #000000; the other colours get no default.
                If Profile_Back_Color = "" Then
                    Profile_Back_Color = "#000000"
                End If
                Profile_Text_Color = info.<profile_text_color>.Value
                Profile_Link_Color = info.<profile_link_color>.Value
                Profile_Sidebar_Fill = info.<profile_sidebar_fill_color>.Value
                Profile_Sidebar_Border = info.<profile_sidebar_border_color>.Value
                p_Description = info.<description>.Value
                p_Location = info.<location>.Value
                p_URL = info.<url>.Value
                ' Email is never read from the file, so txtEmailAdd always starts empty and must
                ' be typed before cmdUpdateProfile will accept the form.
                p_EmailAdd = Nothing
                p_ImageURL = info.<profile_image_url>.Value
            Next
            txtLinkColor.Text = Profile_Link_Color
            txtProfileBackColor.Text = Profile_Back_Color
            txtSideBarFill.Text = Profile_Sidebar_Fill
            txtSideBarBorder.Text = Profile_Sidebar_Border
            txtTextColor.Text = Profile_Text_Color
            txtName.Text = p_Name
            txtLocation.Text = p_Location
            txtEmailAdd.Text = p_EmailAdd
            txtDescription.Text = p_Description
            txtWebsite.Text = p_URL
            Dim getImage As New TweetTweet
            ' This image fetch runs last, so if it throws, the text boxes are already filled and
            ' only the picture stays empty.
            pbProfileImage.Image = getImage.BitmapFromWeb(p_ImageURL)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmdUpdateProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateProfile.Click
        Try
            ' All five fields are required, email included, even though the form never prefills
            ' email.
            If txtName.Text = "" Or txtLocation.Text = "" Or txtDescription.Text = "" Or txtEmailAdd.Text = "" Or txtWebsite.Text = "" Then
                Dim msgProvideAll As DialogResult
                msgProvideAll = XtraMessageBox.Show("Please Make Sure You Fill In All Required Fields.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                Exit Sub
            Else
                Dim uProfile As New TwittXClient.TwitterProfile.UpdateProfile
                ' The stored myUsername and myPassword are sent along with the edited fields, in
                ' the order location, name, description, email, website.
                uProfile.UpdateLocationDesc(myUsername, myPassword, txtLocation.Text, txtName.Text, txtDescription.Text, txtEmailAdd.Text, txtWebsite.Text)
                Dim msgComplete As DialogResult
                msgComplete = XtraMessageBox.Show("Your Profile Has Been Successfully Updated.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            Dim msgInvalid As DialogResult
            msgInvalid = XtraMessageBox.Show("Please Verify All Information Entered Is Correct And Try Again", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub bbSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbSave.ItemClick
        Try
            Dim mSave As DialogResult
            ' Only a message is shown; this handler writes nothing.
            mSave = XtraMessageBox.Show("All Setting Have Been Saved You Can Now Close Profile Editor", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            Dim mClose As DialogResult
            mClose = XtraMessageBox.Show("Are You Sure You Want To Close Profile Editor Window?", Application.ProductName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            ' No and Cancel both leave the window open.
            If mClose = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub bbCancel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbCancel.ItemClick
        Try
            Dim mCancel As DialogResult
            mCancel = XtraMessageBox.Show("Are you Sure you Want To Cancel All Changes Made To Your Profile?", Application.ProductName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If mCancel = Windows.Forms.DialogResult.Yes Then
                ' Only a confirmation is shown; the text boxes keep their current values.
                mCancel = XtraMessageBox.Show("All Changes Have Been Canceled.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            Else

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the profile text fields only; the colour fields have their own button below.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try
            txtDescription.Text = ""
            txtEmailAdd.Text = ""
            txtName.Text = ""
            txtLocation.Text = ""
            txtWebsite.Text = ""

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmdClearColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearColors.Click
        Try
            txtProfileBackColor.Text = ""
            txtLinkColor.Text = ""
            txtSideBarBorder.Text = ""
            txtSideBarFill.Text = ""
            txtTextColor.Text = ""

        Catch ex As Exception

        End Try
    End Sub
    Private Sub bbSaveSettings_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbSaveSettings.ItemClick
        Try
            ' CBool turns any non-zero value into True, e.g. 60000 gives AutoEnabled True and
            ' interval 60000, and 0 gives False.
            My.Settings.AutoEnabled = CBool(cboInterval.EditValue)
            ' The interval is changed only for a positive value; a negative one, e.g. -5, still
            ' enables the timer with its old interval while -5 is stored.
            If CInt(cboInterval.EditValue) > 0 Then frmMain.tmAutoUpdate.Interval = CInt(cboInterval.EditValue)
            My.Settings.AutoInterval = CInt(cboInterval.EditValue)
            frmMain.tmAutoUpdate.Enabled = True
            My.Settings.Save()
            ' For 0 the timer was just enabled above, so it is switched off here and the disabled
            ' state is saved again.
            If cboInterval.EditValue = 0 Then
                frmMain.tmAutoUpdate.Enabled = False
                My.Settings.AutoEnabled = False
                My.Settings.Save()
            End If
            Dim p_Saved As DialogResult
            p_Saved = XtraMessageBox.Show("All Auto Update Settings Have Been Updated.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        Catch ex As Exception

        Finally
            ' This also runs when a conversion above throws, e.g. on a non-numeric EditValue, in
            ' which case CBool fails first and the stored settings stay unchanged.
            My.Settings.Save()
            My.Settings.Reload()

        End Try

    End Sub
    Private Sub bwSavePImage_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwSavePImage.DoWork
        ' A failed upload is passed on, so RunWorkerCompleted finds it in e.Error.
        Try
            Dim upLoadImage As New TwittXClient.TwitterProfile.ImageUploader
            upLoadImage.UploadMyImage(ofdProfileImage.FileName)

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub bwSavePImage_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwSavePImage.RunWorkerCompleted
        Try
            ' The indicator is hidden before branching, so it goes away whether the upload failed
            ' or succeeded.
            pbLoading.Visible = False
            Dim pImageSave As DialogResult
            ' Any exception rethrown from DoWork arrives here as e.Error, and every such failure
            ' is reported with the same overload message.
            If e.Error IsNot Nothing Then
                pImageSave = XtraMessageBox.Show("Twitter Is Currently Overloaded Please Try Again Later.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            Else
                pImageSave = XtraMessageBox.Show("Your Profile Image Has Been Successfully Updated", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            End If


        Catch ex As Exception

        End Try

    End Sub

End Class
