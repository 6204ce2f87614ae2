Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Data.SqlServerCe
Imports TwittXClient.TwittXClientDataSetTableAdapters
Imports System.Data.Sql
Imports DevExpress.XtraEditors
Imports TwittX

''' <summary>
''' Search dialog that writes its results into frmMain's binding sources and keeps no result state
''' of its own.
''' </summary>
Public Class frmSearch

    ''' <summary>
    ''' Advances the bar one step per tick and turns the timer off once Position reaches Maximum
    ''' (400), so Position never goes past it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            If prgLoad.Position < prgLoad.Properties.Maximum Then
                prgLoad.Position += 1
            Else
                Timer1.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs entirely on the UI thread. Each Thread.Sleep(200) blocks the window for 200 ms before
    ''' the result check.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Try
            cmdSearch.Enabled = False
            ' A position of 100 against the designer Maximum of 400 shows 25% while the search
            ' runs.
            prgLoad.Position = 100

            ' Only an empty box is rejected. A single space passes and matches every row whose
            ' searched column contains a space.
            If txtSearchKeywords.Text = "" Then
                Dim result As DialogResult = XtraMessageBox.Show("Make Sure You Have Entered A Keyword(s) To Search And By Which Method.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                ' Exit Sub still runs the Finally block, so the Search button is re-enabled and
                ' the progress bar reset even when no keyword was given.
                Exit Sub
            ElseIf cboSearchBy.Text = "Search Text" And cboArea.Text = "In Statuses" Then
                Dim adapter As New statusTableAdapter
                ' GetData reads a fresh table from the database on every search, so rows held only
                ' in frmMain's own dataset are not searched. Contains is case-sensitive: "bob"
                ' does not match "Bob".
                Dim dtb As TwittXClientDataSet.statusDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.text.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                ' The sorted view replaces the binding source's DataSource, so frmMain's grid
                ' shows only the matches, newest created_at first.
                frmMain.StatusBindingSource.DataSource = ordView.AsDataView
                '*********************************************

                Thread.Sleep(200)
                ' An empty binding source reports Position -1, which is how a search with no
                ' matches is detected.
                If frmMain.StatusBindingSource.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    ' This branch alone refills frmMain's status table instead of calling
                    ' RemoveFilter; either way the full table goes back in place of the empty view.
                    frmMain.StatusTableAdapter.Fill(frmMain.TwittXClientDataSet.status)
                    frmMain.StatusBindingSource.DataSource = frmMain.TwittXClientDataSet.status
                End If
            ElseIf cboSearchBy.Text = "Search Usernames" And cboArea.Text = "In Statuses" Then
                Dim adapter As New statusTableAdapter
                Dim dtb As TwittXClientDataSet.statusDataTable = adapter.GetData()
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                                Where statusbase.screen_name.Contains(Me.txtSearchKeywords.Text) _
                                Order By statusbase.created_at _
                                Descending Select statusbase

                frmMain.StatusBindingSource.DataSource = ordView.AsDataView
                '*********************************************
                Thread.Sleep(200)
                If frmMain.StatusBindingSource.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.StatusBindingSource.RemoveFilter()
                    frmMain.StatusBindingSource.DataSource = frmMain.TwittXClientDataSet.status
                End If
            ElseIf cboSearchBy.Text = "Search Usernames" And cboArea.Text = "In Direct Messages" Then
                'FILL LOGIC ** CREATING A DATIVEW OBJECT WITH OUR DATA SEARCHED
                Dim adapter As New InboxTableAdapter
                Dim dtb As TwittXClientDataSet.InboxDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.sender_screen_name.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                ' When searching user names in direct messages, rows are matched on
                ' sender_screen_name.
                frmMain.InboxBindingSource1.DataSource = ordView.AsDataView
                '*********************************************
                Thread.Sleep(200)
                'IF THE POSITION OF THE DATAGRID IS LESS THAN 1 THEN I KNOW NO RESULTS WERE FOUND AND INFORMATION WILL BE DISPLAYED
                If frmMain.InboxBindingSource1.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.InboxBindingSource1.RemoveFilter()
                    frmMain.InboxBindingSource1.DataSource = frmMain.TwittXClientDataSet.Inbox
                End If
            ElseIf cboSearchBy.Text = "Search Text" And cboArea.Text = "In Direct Messages" Then
                Dim adapter As New InboxTableAdapter
                Dim dtb As TwittXClientDataSet.InboxDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.text.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                frmMain.InboxBindingSource1.DataSource = ordView.AsDataView
                '*********************************************
                Thread.Sleep(200)
                If frmMain.InboxBindingSource1.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.InboxBindingSource1.RemoveFilter()
                    frmMain.InboxBindingSource1.DataSource = frmMain.TwittXClientDataSet.Inbox
                End If
            ElseIf cboSearchBy.Text = "Search Usernames" And cboArea.Text = "In Sent Messages" Then
                'FILL LOGIC ** CREATING A DATIVEW OBJECT WITH OUR DATA SEARCHED
                Dim adapter As New SentBoxTableAdapter
                ' When searching user names in sent messages, rows are matched on
                ' sender_screen_name as well.
                Dim dtb As TwittXClientDataSet.SentBoxDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.sender_screen_name.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                frmMain.SentBoxBindingSource1.DataSource = ordView.AsDataView
                Thread.Sleep(200)
                'IF THE POSITION OF THE DATAGRID IS LESS THAN 1 THEN I KNOW NO RESULTS WERE FOUND AND INFORMATION WILL BE DISPLAYED
                If frmMain.SentBoxBindingSource1.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.SentBoxBindingSource1.RemoveFilter()
                    frmMain.SentBoxBindingSource1.DataSource = frmMain.TwittXClientDataSet.SentBox
                End If
            ElseIf cboSearchBy.Text = "Search Text" And cboArea.Text = "In Sent Messages" Then
                'FILL LOGIC ** CREATING A DATIVEW OBJECT WITH OUR DATA SEARCHED
                Dim adapter As New SentBoxTableAdapter
                Dim dtb As TwittXClientDataSet.SentBoxDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.text.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                frmMain.SentBoxBindingSource1.DataSource = ordView.AsDataView
                '*********************************************
                Thread.Sleep(200)
                'IF THE POSITION OF THE DATAGRID IS LESS THAN 1 THEN I KNOW NO RESULTS WERE FOUND AND INFORMATION WILL BE DISPLAYED
                If frmMain.SentBoxBindingSource1.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.SentBoxBindingSource1.RemoveFilter()
                    frmMain.SentBoxBindingSource1.DataSource = frmMain.TwittXClientDataSet.SentBox
                End If
            ElseIf cboSearchBy.Text = "Search Usernames" And cboArea.Text = "In Favorites" Then
                'FILL LOGIC ** CREATING A DATIVEW OBJECT WITH OUR DATA SEARCHED
                Dim adapter As New FavoritesTableAdapter
                Dim dtb As TwittXClientDataSet.FavoritesDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.screen_name.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                frmMain.FavoritesBindingSource.DataSource = ordView.AsDataView
                Thread.Sleep(200)
                'IF THE POSITION OF THE DATAGRID IS LESS THAN 1 THEN I KNOW NO RESULTS WERE FOUND AND INFORMATION WILL BE DISPLAYED
                If frmMain.FavoritesBindingSource.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.FavoritesBindingSource.RemoveFilter()
                    frmMain.FavoritesBindingSource.DataSource = frmMain.TwittXClientDataSet.Favorites
                End If
            ElseIf cboSearchBy.Text = "Search Text" And cboArea.Text = "In Favorites" Then
                'FILL LOGIC ** CREATING A DATIVEW OBJECT WITH OUR DATA SEARCHED
                Dim adapter As New FavoritesTableAdapter
                Dim dtb As TwittXClientDataSet.FavoritesDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.text.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                frmMain.FavoritesBindingSource.DataSource = ordView.AsDataView
                '*********************************************
                Thread.Sleep(200)
                'IF THE POSITION OF THE DATAGRID IS LESS THAN 1 THEN I KNOW NO RESULTS WERE FOUND AND INFORMATION WILL BE DISPLAYED
                If frmMain.FavoritesBindingSource.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.FavoritesBindingSource.RemoveFilter()
                    frmMain.FavoritesBindingSource.DataSource = frmMain.TwittXClientDataSet.Favorites
                End If
            ElseIf cboSearchBy.Text = "Search Usernames" And cboArea.Text = "In Mentions / @Replies" Then
                'FILL LOGIC ** CREATING A DATIVEW OBJECT WITH OUR DATA SEARCHED
                Dim adapter As New TweetsTableAdapter
                ' The Mentions / @Replies area reads from the Tweets table.
                Dim dtb As TwittXClientDataSet.TweetsDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.screen_name.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                frmMain.TweetsBindingSource1.DataSource = ordView.AsDataView
                '*********************************************
                Thread.Sleep(200)
                'IF THE POSITION OF THE DATAGRID IS LESS THAN 1 THEN I KNOW NO RESULTS WERE FOUND AND INFORMATION WILL BE DISPLAYED
                If frmMain.TweetsBindingSource1.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.TweetsBindingSource1.RemoveFilter()
                    frmMain.TweetsBindingSource1.DataSource = frmMain.TwittXClientDataSet.Tweets
                End If
            ElseIf cboSearchBy.Text = "Search Text" And cboArea.Text = "In Mentions / @Replies" Then
                'FILL LOGIC ** CREATING A DATIVEW OBJECT WITH OUR DATA SEARCHED
                Dim adapter As New TweetsTableAdapter
                Dim dtb As TwittXClientDataSet.TweetsDataTable = adapter.GetData
                'CREATE A DATAVIEW CONTROLL****
                Dim ordView = From statusbase In dtb _
                            Where statusbase.text.Contains(Me.txtSearchKeywords.Text) _
                            Order By statusbase.created_at _
                            Descending Select statusbase

                frmMain.TweetsBindingSource1.DataSource = ordView.AsDataView
                '*********************************************
                Thread.Sleep(200)
                'IF THE POSITION OF THE DATAGRID IS LESS THAN 1 THEN I KNOW NO RESULTS WERE FOUND AND INFORMATION WILL BE DISPLAYED
                If frmMain.TweetsBindingSource1.Position <= -1 Then
                    Dim result As DialogResult = XtraMessageBox.Show("No Results Were Found.  Please Try Different Keyword And Try Again.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    frmMain.TweetsBindingSource1.RemoveFilter()
                    frmMain.TweetsBindingSource1.DataSource = frmMain.TwittXClientDataSet.Tweets
                End If
            Else
                ' Reached when either combo is blank or holds text that matches none of its items.
                Dim result As DialogResult = XtraMessageBox.Show("Please Make Sure You have Selected Where To Search And By Which Method.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
            End If


        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        Finally
            ' Runs on every exit, including after a swallowed exception, so the Search button
            ' never stays disabled.
            prgLoad.Position = 0
            cmdSearch.Enabled = True
        End Try
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        Try
            ' RemoveFilter clears only the Filter property, so each list's full table also goes back
            ' in place of the view a search set. The calls share one Try, so an exception in one
            ' skips the calls after it.
            frmMain.StatusBindingSource.RemoveFilter()
            frmMain.StatusBindingSource.DataSource = frmMain.TwittXClientDataSet.status
            frmMain.TweetsBindingSource1.RemoveFilter()
            frmMain.TweetsBindingSource1.DataSource = frmMain.TwittXClientDataSet.Tweets
            frmMain.InboxBindingSource1.RemoveFilter()
            frmMain.InboxBindingSource1.DataSource = frmMain.TwittXClientDataSet.Inbox
            frmMain.SentBoxBindingSource1.RemoveFilter()
            frmMain.SentBoxBindingSource1.DataSource = frmMain.TwittXClientDataSet.SentBox
            frmMain.FavoritesBindingSource.RemoveFilter()
            frmMain.FavoritesBindingSource.DataSource = frmMain.TwittXClientDataSet.Favorites
        Catch ex As Exception

        End Try
    End Sub

End Class
