Imports TwittXClient.TwittXClientDataSetTableAdapters

''' <summary>Rows put into each table of the local store come back through its table adapter.</summary>
Public Class LocalStoreTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the test class for each test, so every test starts with a
    ''' store of its own and nothing leaks from one test into the next.
    ''' </summary>
    Private ReadOnly store As New TestStore()

    ''' <summary>
    ''' Runs after each test and disposes the store that this test's instance created.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        store.Dispose()
    End Sub

    <Fact>
    Public Sub MentionsInsertedThroughTheAdapterComeBackThroughFillAndGetData()
        Dim adapter As New TweetsTableAdapter()
        ' All 14 values are given. The first is the Id (7) and the last is the mention_id ("700");
        ' the later asserts read both back.
        adapter.Insert(7, "hello @sample_user", "Mon", "Seven", "seven", "here", "about", "http://x/7.png", 1, 2, "true", "false", "http://seven", "700")
        ' Nothing leaves the optional columns null, which the IslocationNull check on row 1
        ' depends on.
        adapter.Insert(8, "second", "Tue", "Eight", "eight", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "800")

        Dim data As New TwittXClientDataSet()
        ' Fill returns the number of rows it loaded. The checks that follow index rows 0 and 1, so
        ' they rely on the adapter returning Id 7 before Id 8.
        Assert.Equal(2, adapter.Fill(data.Tweets))
        ' The fourth value ("Seven") and the fifth ("seven") differ only in case, so this check
        ' proves screen_name came from the fifth value.
        Assert.Equal("seven", data.Tweets(0).screen_name)
        Assert.Equal(7, data.Tweets(0).Id)
        Assert.Equal("700", data.Tweets(0).mention_id)
        Assert.True(data.Tweets(1).IslocationNull())
        ' GetData builds a new table instead of filling one, and it must yield the same
        ' mention_ids in the same order as Fill.
        Assert.Equal(New String() {"700", "800"}, adapter.GetData().Select(Function(r) r.mention_id).ToArray())
    End Sub

    <Fact>
    Public Sub StatusAndInboxRowsWrittenByTheirAdaptersComeBack()
        Dim data As New TwittXClientDataSet()
        ' Rows added to the data set are in the Added state, so Update below turns each one into
        ' an insert.
        data.status.AddstatusRow("3", "Three", "three", "", "", "", "false", "5", "6", "7", "8", "", "true", "status text", "Wed", "300")
        data.Inbox.AddInboxRow("41", "3", "a message", "1", "Thu", "three", "sample_user", "http://x/3.png", "41")
        ' Update returns the number of rows it wrote: one status row here, and one inbox row on
        ' the next line.
        Assert.Equal(1, New statusTableAdapter().Update(data.status))
        Assert.Equal(1, New InboxTableAdapter().Update(data.Inbox))

        ' A new adapter reads from the store rather than from the in-memory table, so this proves
        ' the rows were really written.
        Dim status = New statusTableAdapter().GetData()
        Assert.Equal("300", status.Single().status_id)
        Assert.Equal("status text", status.Single().text)
        Dim inbox As New TwittXClientDataSet.InboxDataTable()
        ' A Visual Basic statement can't start with a New expression, so Call is needed to run
        ' Fill on a fresh adapter.
        Call New InboxTableAdapter().Fill(inbox)
        Assert.Equal("three", inbox.Single().sender_screen_name)
        Assert.Equal("41", New InboxTableAdapter().GetData().Single().message_id)
    End Sub

    <Fact>
    Public Sub SentBoxFavoritesAndUsersRowsComeBack()
        ' Execute takes the SQL followed by alternating parameter names and values. The rows go in
        ' directly, so this test checks only the reading side of these three adapters.
        TestStore.Execute("INSERT INTO SentBox(id, text, recipient_screen_name) VALUES (@id, @text, @to)", "@id", "51", "@text", "sent", "@to", "three")
        TestStore.Execute("INSERT INTO Favorites(id, screen_name, text, tweet_id) VALUES (@id, @name, @text, @tweet)", "@id", "3", "@name", "three", "@text", "liked", "@tweet", "300")
        TestStore.Execute("INSERT INTO users(ID, Text, RelationID) VALUES (@id, @text, @rel)", "@id", "9", "@text", "user status", "@rel", "3")

        Dim data As New TwittXClientDataSet()
        Call New SentBoxTableAdapter().Fill(data.SentBox)
        Call New FavoritesTableAdapter().Fill(data.Favorites)
        Call New usersTableAdapter().Fill(data.users)
        Assert.Equal("three", data.SentBox.Single().recipient_screen_name)
        Assert.Equal("300", data.Favorites.Single().tweet_id)
        ' The ID was inserted as the text "9" but comes back as the integer 9 through the typed
        ' row.
        Assert.Equal(9, data.users.Single().ID)
        Assert.Equal("sent", New SentBoxTableAdapter().GetData().Single().text)
        Assert.Equal("liked", New FavoritesTableAdapter().GetData().Single().text)
    End Sub

    <Fact>
    Public Sub StatusUsersJoinsEachStatusWithItsOwnUsersRow()
        TestStore.Execute("INSERT INTO status(id, screen_name, status_id) VALUES (@id, @name, @status)", "@id", "3", "@name", "three", "@status", "30")
        TestStore.Execute("INSERT INTO status(id, screen_name, status_id) VALUES (@id, @name, @status)", "@id", "3", "@name", "three", "@status", "31")
        TestStore.Execute("INSERT INTO status(id, screen_name, status_id) VALUES (@id, @name, @status)", "@id", "4", "@name", "four", "@status", "40")
        ' Users 30 and 31 match statuses 30 and 31 by ID, while user 91 matches no status_id; both
        ' status 40 and user 91 point only at id 4.
        TestStore.Execute("INSERT INTO users(ID, Text, RelationID, Created_at) VALUES (@id, @text, @rel, @at)", "@id", "30", "@text", "first", "@rel", "3", "@at", "Fri")
        TestStore.Execute("INSERT INTO users(ID, Text, RelationID, Created_at) VALUES (@id, @text, @rel, @at)", "@id", "31", "@text", "second", "@rel", "3", "@at", "Sat")
        TestStore.Execute("INSERT INTO users(ID, Text, RelationID) VALUES (@id, @text, @rel)", "@id", "91", "@text", "nobody", "@rel", "4")

        Dim joined As New TwittXClientDataSet.StatusUsersDataTable()
        Call New StatusUsersTableAdapter().Fill(joined)
        ' Only two joined rows are expected, 30 with "first" and 31 with "second", so the join
        ' pairs status_id with users.ID. A join on RelationID would give five rows. Sorting
        ' removes any dependence on the join's row order.
        Assert.Equal({"1 three first 30 Fri", "2 three second 31 Sat"},
                     joined.Select(Function(row) row.index & " " & row.screen_name & " " & row.Text & " " & row.Expr2 & " " & row.Created_at).OrderBy(Function(line) line))
    End Sub

    <Fact>
    Public Sub UpdateAllWritesARemovedStatusBackToTheStore()
        TestStore.Execute("INSERT INTO status(id, screen_name) VALUES (@id, @name)", "@id", "3", "@name", "three")
        TestStore.Execute("INSERT INTO status(id, screen_name) VALUES (@id, @name)", "@id", "4", "@name", "four")
        Dim data As New TwittXClientDataSet()
        Dim adapter As New statusTableAdapter()
        adapter.Fill(data.status)
        ' Delete only marks the row as Deleted, which lets UpdateAll send a delete. The test
        ' assumes row 0 is id 3, because "four" must remain.
        data.status(0).Delete()

        ' Only the status adapter is given, and UpdateAll's return value of 1 counts the single
        ' deleted row.
        Dim manager As New TableAdapterManager() With {.statusTableAdapter = adapter}
        Assert.Equal(1, manager.UpdateAll(data))
        Assert.Equal("four", adapter.GetData().Single().screen_name)
    End Sub
End Class
