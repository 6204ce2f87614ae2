Option Strict Off
Option Explicit On

Partial Public Class TwittXClientDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SentBoxDataTable
        Inherits Global.System.Data.TypedTableBase(Of SentBoxRow)
        
        Public Event SentBoxRowChanged As SentBoxRowChangeEventHandler
        
        Public Event SentBoxRowDeleting As SentBoxRowChangeEventHandler
        
        Public Event SentBoxRowDeleted As SentBoxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSentBoxRow(ByVal row As SentBoxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSentBoxRow(ByVal id As String, ByVal sender_id As String, ByVal text As String, ByVal recipient_id As String, ByVal created_at As String, ByVal sender_screen_name As String, ByVal recipient_screen_name As String, ByVal profile_image_url As String) As SentBoxRow
            Dim rowSentBoxRow As SentBoxRow = CType(Me.NewRow,SentBoxRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id, sender_id, text, recipient_id, created_at, sender_screen_name, recipient_screen_name, profile_image_url}
            rowSentBoxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSentBoxRow)
            Return rowSentBoxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByindex(ByVal index As Integer) As SentBoxRow
            Return CType(Me.Rows.Find(New Object() {index}),SentBoxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SentBoxDataTable = CType(MyBase.Clone,SentBoxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SentBoxDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnindex = MyBase.Columns("index")
            Me.columnid = MyBase.Columns("id")
            Me.columnsender_id = MyBase.Columns("sender_id")
            Me.columntext = MyBase.Columns("text")
            Me.columnrecipient_id = MyBase.Columns("recipient_id")
            Me.columncreated_at = MyBase.Columns("created_at")
            Me.columnsender_screen_name = MyBase.Columns("sender_screen_name")
            Me.columnrecipient_screen_name = MyBase.Columns("recipient_screen_name")
            Me.columnprofile_image_url = MyBase.Columns("profile_image_url")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnindex = New Global.System.Data.DataColumn("index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindex)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnsender_id = New Global.System.Data.DataColumn("sender_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsender_id)
            Me.columntext = New Global.System.Data.DataColumn("text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext)
            Me.columnrecipient_id = New Global.System.Data.DataColumn("recipient_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipient_id)
            Me.columncreated_at = New Global.System.Data.DataColumn("created_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columnsender_screen_name = New Global.System.Data.DataColumn("sender_screen_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsender_screen_name)
            Me.columnrecipient_screen_name = New Global.System.Data.DataColumn("recipient_screen_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipient_screen_name)
            Me.columnprofile_image_url = New Global.System.Data.DataColumn("profile_image_url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofile_image_url)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnindex}, true))
            Me.columnindex.AutoIncrement = true
            Me.columnindex.AutoIncrementSeed = -1
            Me.columnindex.AutoIncrementStep = -1
            Me.columnindex.AllowDBNull = false
            Me.columnindex.ReadOnly = true
            Me.columnindex.Unique = true
            Me.columnid.MaxLength = 100
            Me.columnsender_id.MaxLength = 100
            Me.columntext.MaxLength = 1500
            Me.columnrecipient_id.MaxLength = 100
            Me.columncreated_at.MaxLength = 100
            Me.columnsender_screen_name.MaxLength = 500
            Me.columnrecipient_screen_name.MaxLength = 500
            Me.columnprofile_image_url.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSentBoxRow() As SentBoxRow
            Return CType(Me.NewRow,SentBoxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SentBoxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SentBoxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SentBoxRowChangedEvent) Is Nothing) Then
                RaiseEvent SentBoxRowChanged(Me, New SentBoxRowChangeEvent(CType(e.Row,SentBoxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SentBoxRowChangingEvent) Is Nothing) Then
                RaiseEvent SentBoxRowChanging(Me, New SentBoxRowChangeEvent(CType(e.Row,SentBoxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SentBoxRowDeletedEvent) Is Nothing) Then
                RaiseEvent SentBoxRowDeleted(Me, New SentBoxRowChangeEvent(CType(e.Row,SentBoxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SentBoxRowDeletingEvent) Is Nothing) Then
                RaiseEvent SentBoxRowDeleting(Me, New SentBoxRowChangeEvent(CType(e.Row,SentBoxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSentBoxRow(ByVal row As SentBoxRow)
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
            attribute2.FixedValue = "SentBoxDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InboxDataTable
        Inherits Global.System.Data.TypedTableBase(Of InboxRow)
        
        Private columnindex As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnsender As Global.System.Data.DataColumn
        
        Private columntext As Global.System.Data.DataColumn
        
        Private columnrecipient_id As Global.System.Data.DataColumn
        
        Private columncreated_at As Global.System.Data.DataColumn
        
        Private columnsender_screen_name As Global.System.Data.DataColumn
        
        Private columnrecipient_screen_name As Global.System.Data.DataColumn
        
        Private columnprofile_image_url As Global.System.Data.DataColumn
        
        Private columnmessage_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Inbox"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property senderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsender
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property message_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmessage_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InboxRow
            Get
                Return CType(Me.Rows(index),InboxRow)
            End Get
        End Property
        
        Public Event InboxRowChanging As InboxRowChangeEventHandler
        
        Public Event InboxRowChanged As InboxRowChangeEventHandler
        
        Public Event InboxRowDeleting As InboxRowChangeEventHandler
        
        Public Event InboxRowDeleted As InboxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInboxRow(ByVal row As InboxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInboxRow(ByVal ID As String, ByVal sender As String, ByVal text As String, ByVal recipient_id As String, ByVal created_at As String, ByVal sender_screen_name As String, ByVal recipient_screen_name As String, ByVal profile_image_url As String, ByVal message_id As String) As InboxRow
            Dim rowInboxRow As InboxRow = CType(Me.NewRow,InboxRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ID, sender, text, recipient_id, created_at, sender_screen_name, recipient_screen_name, profile_image_url, message_id}
            rowInboxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInboxRow)
            Return rowInboxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByindex(ByVal index As Integer) As InboxRow
            Return CType(Me.Rows.Find(New Object() {index}),InboxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InboxDataTable = CType(MyBase.Clone,InboxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InboxDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnindex = MyBase.Columns("index")
            Me.columnID = MyBase.Columns("ID")
            Me.columnsender = MyBase.Columns("sender")
            Me.columntext = MyBase.Columns("text")
            Me.columnrecipient_id = MyBase.Columns("recipient_id")
            Me.columncreated_at = MyBase.Columns("created_at")
            Me.columnsender_screen_name = MyBase.Columns("sender_screen_name")
            Me.columnrecipient_screen_name = MyBase.Columns("recipient_screen_name")
            Me.columnprofile_image_url = MyBase.Columns("profile_image_url")
            Me.columnmessage_id = MyBase.Columns("message_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnindex = New Global.System.Data.DataColumn("index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindex)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnsender = New Global.System.Data.DataColumn("sender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsender)
            Me.columntext = New Global.System.Data.DataColumn("text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntext)
            Me.columnrecipient_id = New Global.System.Data.DataColumn("recipient_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipient_id)
            Me.columncreated_at = New Global.System.Data.DataColumn("created_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_at)
            Me.columnsender_screen_name = New Global.System.Data.DataColumn("sender_screen_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsender_screen_name)
            Me.columnrecipient_screen_name = New Global.System.Data.DataColumn("recipient_screen_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipient_screen_name)
            Me.columnprofile_image_url = New Global.System.Data.DataColumn("profile_image_url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofile_image_url)
            Me.columnmessage_id = New Global.System.Data.DataColumn("message_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmessage_id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnindex}, true))
            Me.columnindex.AutoIncrement = true
            Me.columnindex.AutoIncrementSeed = -1
            Me.columnindex.AutoIncrementStep = -1
            Me.columnindex.AllowDBNull = false
            Me.columnindex.ReadOnly = true
            Me.columnindex.Unique = true
            Me.columnID.MaxLength = 100
            Me.columnsender.MaxLength = 100
            Me.columntext.MaxLength = 1500
            Me.columnrecipient_id.MaxLength = 100
            Me.columncreated_at.MaxLength = 100
            Me.columnsender_screen_name.MaxLength = 100
            Me.columnrecipient_screen_name.MaxLength = 100
            Me.columnprofile_image_url.MaxLength = 500
            Me.columnmessage_id.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInboxRow() As InboxRow
            Return CType(Me.NewRow,InboxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InboxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InboxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InboxRowChangedEvent) Is Nothing) Then
                RaiseEvent InboxRowChanged(Me, New InboxRowChangeEvent(CType(e.Row,InboxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InboxRowChangingEvent) Is Nothing) Then
                RaiseEvent InboxRowChanging(Me, New InboxRowChangeEvent(CType(e.Row,InboxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InboxRowDeletedEvent) Is Nothing) Then
                RaiseEvent InboxRowDeleted(Me, New InboxRowChangeEvent(CType(e.Row,InboxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InboxRowDeletingEvent) Is Nothing) Then
                RaiseEvent InboxRowDeleting(Me, New InboxRowChangeEvent(CType(e.Row,InboxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInboxRow(ByVal row As InboxRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
