Partial Public Class TwittXClientDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class statusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_protectedNull()
            Me(Me.tablestatus.protectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfollowers_countNull() As Boolean
            Return Me.IsNull(Me.tablestatus.followers_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfollowers_countNull()
            Me(Me.tablestatus.followers_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfriends_countNull() As Boolean
            Return Me.IsNull(Me.tablestatus.friends_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfriends_countNull()
            Me(Me.tablestatus.friends_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfavourites_countNull() As Boolean
            Return Me.IsNull(Me.tablestatus.favourites_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfavourites_countNull()
            Me(Me.tablestatus.favourites_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstatuses_countNull() As Boolean
            Return Me.IsNull(Me.tablestatus.statuses_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstatuses_countNull()
            Me(Me.tablestatus.statuses_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotificationsNull() As Boolean
            Return Me.IsNull(Me.tablestatus.NotificationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotificationsNull()
            Me(Me.tablestatus.NotificationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_FollowingNull() As Boolean
            Return Me.IsNull(Me.tablestatus.Is_FollowingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_FollowingNull()
            Me(Me.tablestatus.Is_FollowingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstextNull() As Boolean
            Return Me.IsNull(Me.tablestatus.textColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettextNull()
            Me(Me.tablestatus.textColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscreated_atNull() As Boolean
            Return Me.IsNull(Me.tablestatus.created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcreated_atNull()
            Me(Me.tablestatus.created_atColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstatus_idNull() As Boolean
            Return Me.IsNull(Me.tablestatus.status_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstatus_idNull()
            Me(Me.tablestatus.status_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class usersRow
        Inherits Global.System.Data.DataRow
        
        Private tableusers As usersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableusers = CType(Me.Table,usersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property index() As Integer
            Get
                Return CType(Me(Me.tableusers.indexColumn),Integer)
            End Get
            Set
                Me(Me.tableusers.indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableusers.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusers.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableusers.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text' in table 'users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusers.TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property in_reply_to_user_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableusers.in_reply_to_user_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'in_reply_to_user_id' in table 'users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusers.in_reply_to_user_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property in_reply_to_status_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableusers.in_reply_to_status_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'in_reply_to_status_id' in table 'users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusers.in_reply_to_status_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableusers.RelationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelationID' in table 'users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusers.RelationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Created_at() As String
            Get
                Try 
                    Return CType(Me(Me.tableusers.Created_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created_at' in table 'users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableusers.Created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableusers.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableusers.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableusers.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextNull()
            Me(Me.tableusers.TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isin_reply_to_user_idNull() As Boolean
            Return Me.IsNull(Me.tableusers.in_reply_to_user_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setin_reply_to_user_idNull()
            Me(Me.tableusers.in_reply_to_user_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isin_reply_to_status_idNull() As Boolean
            Return Me.IsNull(Me.tableusers.in_reply_to_status_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setin_reply_to_status_idNull()
            Me(Me.tableusers.in_reply_to_status_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelationIDNull() As Boolean
            Return Me.IsNull(Me.tableusers.RelationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelationIDNull()
            Me(Me.tableusers.RelationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreated_atNull() As Boolean
            Return Me.IsNull(Me.tableusers.Created_atColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreated_atNull()
            Me(Me.tableusers.Created_atColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StatusUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatusUsers As StatusUsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatusUsers = CType(Me.Table,StatusUsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'index' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property screen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.screen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'screen_name' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.screen_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property location() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.locationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'location' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.locationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile_image_url() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.profile_image_urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile_image_url' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.profile_image_urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _protected() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.protectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'protected' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.protectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property followers_count() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.followers_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'followers_count' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.followers_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property in_reply_to_user_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.in_reply_to_user_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'in_reply_to_user_id' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.in_reply_to_user_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property in_reply_to_status_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.in_reply_to_status_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'in_reply_to_status_id' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.in_reply_to_status_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.RelationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelationID' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.RelationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property friends_count() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.friends_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'friends_count' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.friends_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property favourites_count() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.favourites_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'favourites_count' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.favourites_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statuses_count() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.statuses_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statuses_count' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.statuses_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notifications() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.NotificationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notifications' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.NotificationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Following() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.Is_FollowingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is_Following' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.Is_FollowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.Expr1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.Expr2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Created_at() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusUsers.Created_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created_at' in table 'StatusUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusUsers.Created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindexNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.indexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindexNull()
            Me(Me.tableStatusUsers.indexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableStatusUsers.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tableStatusUsers.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isscreen_nameNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.screen_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setscreen_nameNull()
            Me(Me.tableStatusUsers.screen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocationNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.locationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocationNull()
            Me(Me.tableStatusUsers.locationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableStatusUsers.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprofile_image_urlNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.profile_image_urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprofile_image_urlNull()
            Me(Me.tableStatusUsers.profile_image_urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_protectedNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.protectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_protectedNull()
            Me(Me.tableStatusUsers.protectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfollowers_countNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.followers_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfollowers_countNull()
            Me(Me.tableStatusUsers.followers_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextNull()
            Me(Me.tableStatusUsers.TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isin_reply_to_user_idNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.in_reply_to_user_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setin_reply_to_user_idNull()
            Me(Me.tableStatusUsers.in_reply_to_user_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isin_reply_to_status_idNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.in_reply_to_status_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setin_reply_to_status_idNull()
            Me(Me.tableStatusUsers.in_reply_to_status_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelationIDNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.RelationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelationIDNull()
            Me(Me.tableStatusUsers.RelationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfriends_countNull() As Boolean
            Return Me.IsNull(Me.tableStatusUsers.friends_countColumn)
        End Function
        
    End Class
    
End Class
