Option Strict Off
Option Explicit On

Partial Public Class TwittXClientDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StatusUsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfriends_countNull()
            Me(Me.tableStatusUsers.friends_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfavourites_countNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.favourites_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfavourites_countNull()
            Me(Me.tableStatusUsers.favourites_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstatuses_countNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.statuses_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstatuses_countNull()
            Me(Me.tableStatusUsers.statuses_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotificationsNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.NotificationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotificationsNull()
            Me(Me.tableStatusUsers.NotificationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_FollowingNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.Is_FollowingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_FollowingNull()
            Me(Me.tableStatusUsers.Is_FollowingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableStatusUsers.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr2Null()
            Me(Me.tableStatusUsers.Expr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreated_atNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.Created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreated_atNull()
            Me(Me.tableStatusUsers.Created_atColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SentBoxRow
        Inherits Global.System.Data.DataRow
        
        Private tableSentBox As SentBoxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSentBox = CType(Me.Table,SentBoxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property index() As Integer
            Get
                Return CType(Me(Me.tableSentBox.indexColumn),Integer)
            End Get
            Set
                Me(Me.tableSentBox.indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sender_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.sender_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sender_id' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.sender_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property text() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'text' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recipient_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.recipient_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recipient_id' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.recipient_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property created_at() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.created_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sender_screen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.sender_screen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sender_screen_name' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.sender_screen_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recipient_screen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.recipient_screen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recipient_screen_name' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.recipient_screen_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile_image_url() As String
            Get
                Try 
                    Return CType(Me(Me.tableSentBox.profile_image_urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile_image_url' in table 'SentBox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSentBox.profile_image_urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableSentBox.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issender_idNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.sender_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsender_idNull()
            Me(Me.tableSentBox.sender_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstextNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettextNull()
            Me(Me.tableSentBox.textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrecipient_idNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.recipient_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrecipient_idNull()
            Me(Me.tableSentBox.recipient_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscreated_atNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcreated_atNull()
            Me(Me.tableSentBox.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issender_screen_nameNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.sender_screen_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsender_screen_nameNull()
            Me(Me.tableSentBox.sender_screen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrecipient_screen_nameNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.recipient_screen_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrecipient_screen_nameNull()
            Me(Me.tableSentBox.recipient_screen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprofile_image_urlNull() As Boolean
            Return Me.IsNull(Me.tableSentBox.profile_image_urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprofile_image_urlNull()
            Me(Me.tableSentBox.profile_image_urlColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InboxRow
        Inherits Global.System.Data.DataRow
        
        Private tableInbox As InboxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInbox = CType(Me.Table,InboxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property index() As Integer
            Get
                Return CType(Me(Me.tableInbox.indexColumn),Integer)
            End Get
            Set
                Me(Me.tableInbox.indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sender() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.senderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sender' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.senderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property text() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'text' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recipient_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.recipient_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recipient_id' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.recipient_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property created_at() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.created_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sender_screen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.sender_screen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sender_screen_name' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.sender_screen_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recipient_screen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.recipient_screen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recipient_screen_name' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.recipient_screen_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile_image_url() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.profile_image_urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile_image_url' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.profile_image_urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property message_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableInbox.message_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'message_id' in table 'Inbox' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInbox.message_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableInbox.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableInbox.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssenderNull() As Boolean
            Return Me.IsNull(Me.tableInbox.senderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsenderNull()
            Me(Me.tableInbox.senderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstextNull() As Boolean
            Return Me.IsNull(Me.tableInbox.textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettextNull()
            Me(Me.tableInbox.textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrecipient_idNull() As Boolean
            Return Me.IsNull(Me.tableInbox.recipient_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrecipient_idNull()
            Me(Me.tableInbox.recipient_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscreated_atNull() As Boolean
            Return Me.IsNull(Me.tableInbox.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcreated_atNull()
            Me(Me.tableInbox.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issender_screen_nameNull() As Boolean
            Return Me.IsNull(Me.tableInbox.sender_screen_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsender_screen_nameNull()
            Me(Me.tableInbox.sender_screen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrecipient_screen_nameNull() As Boolean
            Return Me.IsNull(Me.tableInbox.recipient_screen_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrecipient_screen_nameNull()
            Me(Me.tableInbox.recipient_screen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprofile_image_urlNull() As Boolean
            Return Me.IsNull(Me.tableInbox.profile_image_urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprofile_image_urlNull()
            Me(Me.tableInbox.profile_image_urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismessage_idNull() As Boolean
            Return Me.IsNull(Me.tableInbox.message_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmessage_idNull()
            Me(Me.tableInbox.message_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TweetsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTweets As TweetsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTweets = CType(Me.Table,TweetsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTweets.IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property text() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'text' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property created_at() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.created_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property screen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.screen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'screen_name' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.screen_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property location() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.locationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'location' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.locationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile_image_url() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.profile_image_urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile_image_url' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.profile_image_urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property followers_count() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.followers_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'followers_count' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.followers_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property friends_count() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.friends_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'friends_count' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.friends_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Following() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.Is_FollowingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is_Following' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.Is_FollowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _protected() As String
            Get
                Try 
                    Return CType(Me(Me.tableTweets.protectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'protected' in table 'Tweets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTweets.protectedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
