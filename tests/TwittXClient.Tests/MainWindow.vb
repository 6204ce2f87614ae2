Imports System.Reflection
Imports System.Threading

''' <summary>
''' frmMain as the program makes it (its default instance), over a local store of its own and the
''' service stand-in, with every message box it shows answered (Answer) and its text kept (Shown),
''' and every file dialog answered with FileToOpen;
''' any other dialog fails the handler that shows it.
''' </summary>
Public Class MainWindow
    Implements IDisposable

    Public ReadOnly Store As New TestStore()
    Public ReadOnly Service As New TestService()
    Public ReadOnly Form As frmMain
    Public ReadOnly Shown As New List(Of String)()
    Public Answer As DialogResult = DialogResult.OK
    Public FileToOpen As String
    Private unanswered As String
    Private ReadOnly answering As New Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        For Each name As String In {"american.xlg", "english.aff"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(Service.Folder, name))
        Next
        AddHandler answering.Tick, AddressOf AnswerDialogs
        answering.Start()
        Form = Global.TwittXClient.My.MyProject.Forms.frmMain
        Form.Show()
        Application.DoEvents()
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToArray()
            If box.GetType().Name = "MessageBoxForm" Then
                Shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.DialogResult = Answer
            ElseIf box.GetType().Name = "DialogForm" AndAlso FileToOpen IsNot Nothing Then
                Dim owner As Object = box.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), ComboBox).Text = FileToOpen
                GetType(FileDialog).GetMethod("OnClickOpenSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(owner, {Nothing, EventArgs.Empty})
            Else
                ' Nothing here answers it: it is closed, and the handler that showed it fails.
                unanswered = box.Text
                box.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>Runs one of the event handlers of the main form (or of another screen), as its control or ribbon item does.</summary>
    Public Sub Handle(ByVal handler As String, Optional ByVal e As EventArgs = Nothing, Optional ByVal screen As Form = Nothing)
        screen = If(screen, Form)
        If e Is Nothing AndAlso handler.EndsWith("_ItemClick") Then e = New DevExpress.XtraBars.ItemClickEventArgs(Nothing)
        unanswered = Nothing
        screen.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(screen, {screen, If(e, EventArgs.Empty)})
        If unanswered IsNot Nothing Then Throw New InvalidOperationException(handler & " showed """ & unanswered & """, which the test does not answer.")
    End Sub

    ''' <summary>Pumps the message loop until the condition holds and no worker runs.</summary>
    Public Sub WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 40)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            Thread.Sleep(20)
            Application.DoEvents()
            Try
                If Not Busy() AndAlso condition() Then Return
            Catch ex As Exception When TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is InvalidOperationException
                ' A worker is still writing the table that the condition reads.
            End Try
        Loop Until Date.Now > limit
        Throw New TimeoutException("The window never reached the state the test waits for.")
    End Sub

    Public Function Busy() As Boolean
        Return {Form.bwLogin, Form.bwUpdate, Form.bwDirectMsg, Form.bwFavorites, Form.bwMentions, Form.bwRefreshData}.Any(Function(worker) worker.IsBusy)
    End Function

    ''' <summary>Logs in as sample_user through the login tab and waits until every list has loaded.</summary>
    Public Sub LogIn()
        Form.txtUsername.Text = TestService.User
        Form.txtPassword.Text = TestService.Password
        Handle("cmdLogin_Click")
        WaitUntil(Function() Form.RibbonControl.Enabled AndAlso Form.TwittXClientDataSet.status.Count > 0 AndAlso Form.TwittXClientDataSet.Favorites.Count > 0)
        Shown.Clear()
    End Sub

    ''' <summary>The texts that a repeater's rows show in the copies of one template control.</summary>
    Public Shared Function Shows(ByVal repeater As Control, ByVal templateControl As Control) As String()
        Return repeater.Controls.Cast(Of Control)().Select(Function(row) row.Controls(templateControl.Name).Text).ToArray()
    End Function

    ''' <summary>Makes the row of the list whose column holds the value current, as a click on it does.</summary>
    Public Shared Sub SelectRow(ByVal list As BindingSource, ByVal column As String, ByVal value As String)
        list.Position = list.Cast(Of DataRowView)().ToList().FindIndex(Function(row) CStr(row(column)) = value)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            WaitUntil(Function() True)
        Finally
            Form.Dispose()
            answering.Dispose()
            Service.Dispose()
            Store.Dispose()
        End Try
    End Sub
End Class
