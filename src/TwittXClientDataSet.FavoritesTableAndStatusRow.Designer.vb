Option Strict Off
Option Explicit On

Partial Public Class TwittXClientDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FavoritesDataTable
        Inherits Global.System.Data.TypedTableBase(Of FavoritesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Is_FollowingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs_Following
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property protectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprotected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property textColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property created_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property indexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tweet_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntweet_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FavoritesRow
            Get
                Return CType(Me.Rows(index),FavoritesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFavoritesRow(ByVal row As FavoritesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFavoritesRow( _
                    ByVal id As String,  _
                    ByVal name As String,  _
                    ByVal screen_name As String,  _
                    ByVal location As String,  _
                    ByVal description As String,  _
                    ByVal profile_image_url As String,  _
                    ByVal followers_count As String,  _
                    ByVal favourites_count As String,  _
                    ByVal statuses_count As String,  _
                    ByVal Is_Following As String,  _
                    ByVal _protected As String,  _
                    ByVal text As String,  _
                    ByVal created_at As String,  _
                    ByVal tweet_id As String) As FavoritesRow
            Dim rowFavoritesRow As FavoritesRow = CType(Me.NewRow,FavoritesRow)
            Dim columnValuesArray() As Object = New Object() {id, name, screen_name, location, description, profile_image_url, followers_count, favourites_count, statuses_count, Is_Following, _protected, text, created_at, Nothing, tweet_id}
            rowFavoritesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFavoritesRow)
            Return rowFavoritesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByindex(ByVal index As Integer) As FavoritesRow
            Return CType(Me.Rows.Find(New Object() {index}),FavoritesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FavoritesDataTable = CType(MyBase.Clone,FavoritesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FavoritesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnname = MyBase.Columns("name")
            Me.columnscreen_name = MyBase.Columns("screen_name")
            Me.columnlocation = MyBase.Columns("location")
            Me.columndescription = MyBase.Columns("description")
            Me.columnprofile_image_url = MyBase.Columns("profile_image_url")
            Me.columnfollowers_count = MyBase.Columns("followers_count")
            Me.columnfavourites_count = MyBase.Columns("favourites_count")
            Me.columnstatuses_count = MyBase.Columns("statuses_count")
            Me.columnIs_Following = MyBase.Columns("Is_Following")
            Me.columnprotected = MyBase.Columns("protected")
            Me.columntext = MyBase.Columns("text")
            Me.columncreated_at = MyBase.Columns("created_at")
            Me.columnindex = MyBase.Columns("index")
            Me.columntweet_id = MyBase.Columns("tweet_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnfollowers_count = New Global.System.Data.DataColumn("followers_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfollowers_count)
            Me.columnfavourites_count = New Global.System.Data.DataColumn("favourites_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfavourites_count)
            Me.columnstatuses_count = New Global.System.Data.DataColumn("statuses_count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatuses_count)
            Me.columnIs_Following = New Global.System.Data.DataColumn("Is_Following", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs_Following)
            Me.columnprotected = New Global.System.Data.DataColumn("protected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnprotected.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "protectedColumn")
            Me.columnprotected.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnprotected")
            Me.columnprotected.ExtendedProperties.Add("Generator_UserColumnName", "protected")
            MyBase.Columns.Add(Me.columnprotected)
            Me.columntext = New Global.System.Data.DataColumn("text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext)
            Me.columncreated_at = New Global.System.Data.DataColumn("created_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columnindex = New Global.System.Data.DataColumn("index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindex)
            Me.columntweet_id = New Global.System.Data.DataColumn("tweet_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntweet_id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnindex}, true))
            Me.columnid.MaxLength = 100
            Me.columnname.MaxLength = 100
            Me.columnscreen_name.MaxLength = 100
            Me.columnlocation.MaxLength = 100
            Me.columndescription.MaxLength = 1200
            Me.columnprofile_image_url.MaxLength = 100
            Me.columnfollowers_count.MaxLength = 100
            Me.columnfavourites_count.MaxLength = 100
            Me.columnstatuses_count.MaxLength = 100
            Me.columnIs_Following.MaxLength = 100
            Me.columnprotected.MaxLength = 100
            Me.columntext.MaxLength = 1500
            Me.columncreated_at.MaxLength = 100
            Me.columnindex.AutoIncrement = true
            Me.columnindex.AutoIncrementSeed = -1
            Me.columnindex.AutoIncrementStep = -1
            Me.columnindex.AllowDBNull = false
            Me.columnindex.ReadOnly = true
            Me.columnindex.Unique = true
            Me.columntweet_id.MaxLength = 550
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFavoritesRow() As FavoritesRow
            Return CType(Me.NewRow,FavoritesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FavoritesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FavoritesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FavoritesRowChanged(Me, New FavoritesRowChangeEvent(CType(e.Row,FavoritesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FavoritesRowChanging(Me, New FavoritesRowChangeEvent(CType(e.Row,FavoritesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FavoritesRowDeleted(Me, New FavoritesRowChangeEvent(CType(e.Row,FavoritesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FavoritesRowDeleting(Me, New FavoritesRowChangeEvent(CType(e.Row,FavoritesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFavoritesRow(ByVal row As FavoritesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TwittXClientDataSet = New TwittXClientDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FavoritesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class statusRow
        Inherits Global.System.Data.DataRow
        
        Private tablestatus As statusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestatus = CType(Me.Table,statusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property index() As Integer
            Get
                Return CType(Me(Me.tablestatus.indexColumn),Integer)
            End Get
            Set
                Me(Me.tablestatus.indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property screen_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.screen_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'screen_name' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.screen_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property location() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.locationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'location' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.locationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profile_image_url() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.profile_image_urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profile_image_url' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.profile_image_urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _protected() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.protectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'protected' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.protectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property followers_count() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.followers_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'followers_count' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.followers_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property friends_count() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.friends_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'friends_count' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.friends_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property favourites_count() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.favourites_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'favourites_count' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.favourites_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statuses_count() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.statuses_countColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statuses_count' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.statuses_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notifications() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.NotificationsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notifications' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.NotificationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Following() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.Is_FollowingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is_Following' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.Is_FollowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property text() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'text' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property created_at() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.created_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.created_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status_id() As String
            Get
                Try 
                    Return CType(Me(Me.tablestatus.status_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status_id' in table 'status' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablestatus.status_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablestatus.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablestatus.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablestatus.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablestatus.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isscreen_nameNull() As Boolean
            Return Me.IsNull(Me.tablestatus.screen_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setscreen_nameNull()
            Me(Me.tablestatus.screen_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocationNull() As Boolean
            Return Me.IsNull(Me.tablestatus.locationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocationNull()
            Me(Me.tablestatus.locationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tablestatus.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptionNull()
            Me(Me.tablestatus.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprofile_image_urlNull() As Boolean
            Return Me.IsNull(Me.tablestatus.profile_image_urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprofile_image_urlNull()
            Me(Me.tablestatus.profile_image_urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_protectedNull() As Boolean
            Return Me.IsNull(Me.tablestatus.protectedColumn)
        End Function
        
    End Class
    
End Class
