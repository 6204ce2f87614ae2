''' <summary>The main window, created as the program creates it, over a local store of its own.</summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' Both fields are set when xUnit creates the instance, before the test changes the current
    ''' directory.
    ''' </summary>
    Private ReadOnly store As New TestStore()
    Private ReadOnly previousDirectory As String = Environment.CurrentDirectory

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Restores the directory that the test changed, so later tests resolve relative paths as
        ' before.
        Environment.CurrentDirectory = previousDirectory
        store.Dispose()
    End Sub

    <Fact>
    Public Sub OnLoadItLoadsTheDictionaryAndShowsWhatTheLocalStoreHolds()
        TestStore.Execute("INSERT INTO status(id, name, screen_name, text, created_at, status_id) VALUES (@id, @name, @screen, @text, @at, @status)",
                          "@id", "4", "@name", "Ann Reader", "@screen", "ann_reader", "@text", "Book club meets on Friday.", "@at", "2026-12-02 04:21:00", "@status", "1031")
        ' @id is bound to both ID and message_id, so the inbox row's two keys hold the same value.
        TestStore.Execute("INSERT INTO Inbox(ID, sender_screen_name, text, message_id) VALUES (@id, @from, @text, @id)", "@id", "501", "@from", "ann_reader", "@text", "Are you coming?")
        TestStore.Execute("INSERT INTO Favorites(id, screen_name, text, tweet_id) VALUES (@id, @name, @text, @tweet)", "@id", "5", "@name", "bob_writer", "@text", "Chapter three is done.", "@tweet", "1002")
        ' Relative paths resolve against the current directory, so the form looks for its files in
        ' the folder the tests run from.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory

        Using form As New frmMain()
            form.Show()
            ' DoEvents lets Load and any queued messages run before the checks.
            Application.DoEvents()

            Assert.True(Assert.Single(form.SpellChecker1.Dictionaries).Words.ContainsKey("tweet"))
            ' One status row in the store gives exactly one repeater row, and Assert.Single
            ' returns it.
            Dim row As Control = Assert.Single(form.DataRepeater1.Controls.Cast(Of Control)())
            Assert.Equal("Book club meets on Friday.", row.Controls.Cast(Of Control)().Single(Function(c) c.Name = "Label4").Text)
            Assert.Equal("Are you coming?", form.TwittXClientDataSet.Inbox.Single().text)
            Assert.Equal("1002", form.TwittXClientDataSet.Favorites.Single().tweet_id)
            Assert.Single(form.DataRepeater4.Controls.Cast(Of Control)())
            ' The ribbon stays disabled until someone logs in.
            Assert.False(form.RibbonControl.Enabled)
        End Using
    End Sub
End Class
