Option Strict Off
Option Explicit On

Partial Public Class TwittXClientDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StatusUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatusUsersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StatusUsers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property screen_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnscreen_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property locationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property profile_image_urlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofile_image_url
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property protectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprotected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property followers_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfollowers_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property in_reply_to_user_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnin_reply_to_user_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property in_reply_to_status_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnin_reply_to_status_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RelationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property friends_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfriends_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property favourites_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfavourites_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statuses_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatuses_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotificationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotifications
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Is_FollowingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs_Following
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Created_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatusUsersRow
            Get
                Return CType(Me.Rows(index),StatusUsersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStatusUsersRow(ByVal row As StatusUsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStatusUsersRow( _
                    ByVal index As Integer,  _
                    ByVal id As String,  _
                    ByVal name As String,  _
                    ByVal screen_name As String,  _
                    ByVal location As String,  _
                    ByVal description As String,  _
                    ByVal profile_image_url As String,  _
                    ByVal _protected As String,  _
                    ByVal followers_count As String,  _
                    ByVal Text As String,  _
                    ByVal in_reply_to_user_id As String,  _
                    ByVal in_reply_to_status_id As String,  _
                    ByVal RelationID As String,  _
                    ByVal friends_count As String,  _
                    ByVal favourites_count As String,  _
                    ByVal statuses_count As String,  _
                    ByVal Notifications As String,  _
                    ByVal Is_Following As String,  _
                    ByVal Expr1 As Integer,  _
                    ByVal Expr2 As Long,  _
                    ByVal Created_at As String) As StatusUsersRow
            Dim rowStatusUsersRow As StatusUsersRow = CType(Me.NewRow,StatusUsersRow)
            Dim columnValuesArray() As Object = New Object() {index, id, name, screen_name, location, description, profile_image_url, _protected, followers_count, Text, in_reply_to_user_id, in_reply_to_status_id, RelationID, friends_count, favourites_count, statuses_count, Notifications, Is_Following, Expr1, Expr2, Created_at}
            rowStatusUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStatusUsersRow)
            Return rowStatusUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatusUsersDataTable = CType(MyBase.Clone,StatusUsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatusUsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnindex = MyBase.Columns("index")
            Me.columnid = MyBase.Columns("id")
            Me.columnname = MyBase.Columns("name")
            Me.columnscreen_name = MyBase.Columns("screen_name")
            Me.columnlocation = MyBase.Columns("location")
            Me.columndescription = MyBase.Columns("description")
            Me.columnprofile_image_url = MyBase.Columns("profile_image_url")
            Me.columnprotected = MyBase.Columns("protected")
            Me.columnfollowers_count = MyBase.Columns("followers_count")
            Me.columnText = MyBase.Columns("Text")
            Me.columnin_reply_to_user_id = MyBase.Columns("in_reply_to_user_id")
            Me.columnin_reply_to_status_id = MyBase.Columns("in_reply_to_status_id")
            Me.columnRelationID = MyBase.Columns("RelationID")
            Me.columnfriends_count = MyBase.Columns("friends_count")
            Me.columnfavourites_count = MyBase.Columns("favourites_count")
            Me.columnstatuses_count = MyBase.Columns("statuses_count")
            Me.columnNotifications = MyBase.Columns("Notifications")
            Me.columnIs_Following = MyBase.Columns("Is_Following")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnCreated_at = MyBase.Columns("Created_at")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnindex = New Global.System.Data.DataColumn("index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindex)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnscreen_name = New Global.System.Data.DataColumn("screen_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscreen_name)
            Me.columnlocation = New Global.System.Data.DataColumn("location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocation)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnprofile_image_url = New Global.System.Data.DataColumn("profile_image_url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofile_image_url)
            Me.columnprotected = New Global.System.Data.DataColumn("protected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnprotected.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "protectedColumn")
            Me.columnprotected.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnprotected")
            Me.columnprotected.ExtendedProperties.Add("Generator_UserColumnName", "protected")
            MyBase.Columns.Add(Me.columnprotected)
            Me.columnfollowers_count = New Global.System.Data.DataColumn("followers_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfollowers_count)
            Me.columnText = New Global.System.Data.DataColumn("Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText)
            Me.columnin_reply_to_user_id = New Global.System.Data.DataColumn("in_reply_to_user_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin_reply_to_user_id)
            Me.columnin_reply_to_status_id = New Global.System.Data.DataColumn("in_reply_to_status_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin_reply_to_status_id)
            Me.columnRelationID = New Global.System.Data.DataColumn("RelationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationID)
            Me.columnfriends_count = New Global.System.Data.DataColumn("friends_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfriends_count)
            Me.columnfavourites_count = New Global.System.Data.DataColumn("favourites_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfavourites_count)
            Me.columnstatuses_count = New Global.System.Data.DataColumn("statuses_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatuses_count)
            Me.columnNotifications = New Global.System.Data.DataColumn("Notifications", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotifications)
            Me.columnIs_Following = New Global.System.Data.DataColumn("Is_Following", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs_Following)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnCreated_at = New Global.System.Data.DataColumn("Created_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_at)
            Me.columnindex.ReadOnly = true
            Me.columnid.ReadOnly = true
            Me.columnid.MaxLength = 100
            Me.columnname.ReadOnly = true
            Me.columnname.MaxLength = 100
            Me.columnscreen_name.ReadOnly = true
            Me.columnscreen_name.MaxLength = 500
            Me.columnlocation.ReadOnly = true
            Me.columnlocation.MaxLength = 100
            Me.columndescription.ReadOnly = true
            Me.columndescription.MaxLength = 2000
            Me.columnprofile_image_url.ReadOnly = true
            Me.columnprofile_image_url.MaxLength = 2500
            Me.columnprotected.ReadOnly = true
            Me.columnprotected.MaxLength = 100
            Me.columnfollowers_count.ReadOnly = true
            Me.columnfollowers_count.MaxLength = 500
            Me.columnText.ReadOnly = true
            Me.columnText.MaxLength = 4000
            Me.columnin_reply_to_user_id.ReadOnly = true
            Me.columnin_reply_to_user_id.MaxLength = 100
            Me.columnin_reply_to_status_id.ReadOnly = true
            Me.columnin_reply_to_status_id.MaxLength = 100
            Me.columnRelationID.ReadOnly = true
            Me.columnRelationID.MaxLength = 100
            Me.columnfriends_count.ReadOnly = true
            Me.columnfriends_count.MaxLength = 500
            Me.columnfavourites_count.ReadOnly = true
            Me.columnfavourites_count.MaxLength = 500
            Me.columnstatuses_count.ReadOnly = true
            Me.columnstatuses_count.MaxLength = 500
            Me.columnNotifications.ReadOnly = true
            Me.columnNotifications.MaxLength = 100
            Me.columnIs_Following.ReadOnly = true
            Me.columnIs_Following.MaxLength = 100
            Me.columnExpr1.ReadOnly = true
            Me.columnExpr2.ReadOnly = true
            Me.columnCreated_at.ReadOnly = true
            Me.columnCreated_at.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStatusUsersRow() As StatusUsersRow
            Return CType(Me.NewRow,StatusUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatusUsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatusUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.StatusUsersRowChangedEvent) Is Nothing) Then
                RaiseEvent StatusUsersRowChanged(Me, New StatusUsersRowChangeEvent(CType(e.Row,StatusUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StatusUsersRowChangingEvent) Is Nothing) Then
                RaiseEvent StatusUsersRowChanging(Me, New StatusUsersRowChangeEvent(CType(e.Row,StatusUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StatusUsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent StatusUsersRowDeleted(Me, New StatusUsersRowChangeEvent(CType(e.Row,StatusUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StatusUsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent StatusUsersRowDeleting(Me, New StatusUsersRowChangeEvent(CType(e.Row,StatusUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStatusUsersRow(ByVal row As StatusUsersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TwittXClientDataSet = New TwittXClientDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StatusUsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub StatusUsersDataTable_ColumnChanging( _
                    ByVal sender As Object,  _
                    ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.locationColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SentBoxDataTable
        Inherits Global.System.Data.TypedTableBase(Of SentBoxRow)
        
        Private columnindex As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnsender_id As Global.System.Data.DataColumn
        
        Private columntext As Global.System.Data.DataColumn
        
        Private columnrecipient_id As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columnsender_screen_name As Global.System.Data.DataColumn
        
        Private columnrecipient_screen_name As Global.System.Data.DataColumn
        
        Private columnprofile_image_url As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SentBox"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sender_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsender_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recipient_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecipient_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property created_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sender_screen_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsender_screen_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property recipient_screen_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecipient_screen_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property profile_image_urlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofile_image_url
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SentBoxRow
            Get
                Return CType(Me.Rows(index),SentBoxRow)
            End Get
        End Property
        
        Public Event SentBoxRowChanging As SentBoxRowChangeEventHandler
        
    End Class
    
End Class
