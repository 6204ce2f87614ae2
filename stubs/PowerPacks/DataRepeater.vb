' Stand-in for the Visual Basic Power Packs' DataRepeater, which can't be had here: a scrolling list
' that shows one copy of its ItemTemplate for each row of its DataSource, each copy showing its own
' row through the template controls' bindings.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>One row of a repeater: a copy of the item template.</summary>
    Public Class DataRepeaterItem
        Inherits Panel

        Public Property ItemIndex As Integer
    End Class

    Public Class DataRepeaterItemEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As DataRepeaterItem)
            DataRepeaterItem = item
        End Sub

        Public ReadOnly Property DataRepeaterItem As DataRepeaterItem
    End Class

    ''' <summary>
    ''' Clicking a control in a row makes that row current and raises the template control's Click, so
    ''' the form's handlers run on that row. The rows follow the list's changes, made again on the
    ''' UI thread even when a change comes from a worker thread.
    ''' </summary>
    Public Class DataRepeater
        Inherits FlowLayoutPanel

        Private _dataSource As Object
        Private currency As CurrencyManager
        Private rebuildPending As Boolean
        Private ReadOnly settle As New Timer With {.Interval = 100}

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
            AddHandler settle.Tick, AddressOf Settled
        End Sub

        ''' <summary>The controls, with their bindings, that every row copies.</summary>
        Public ReadOnly Property ItemTemplate As New DataRepeaterItem()

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                If currency IsNot Nothing Then
                    RemoveHandler currency.ListChanged, AddressOf ListChanged
                    RemoveHandler currency.PositionChanged, AddressOf PositionChanged
                End If
                _dataSource = value
                currency = If(TypeOf value Is BindingSource, CType(value, BindingSource).CurrencyManager, CType(BindingContext(value), CurrencyManager))
                AddHandler currency.ListChanged, AddressOf ListChanged
                AddHandler currency.PositionChanged, AddressOf PositionChanged
                Rebuild()
            End Set
        End Property

        ''' <summary>Makes the rows again from the list, then redraws, on the UI thread whoever asks.</summary>
        Public Overrides Sub Refresh()
            If InvokeRequired Then
                BeginInvoke(New MethodInvoker(AddressOf Refresh))
                Return
            End If
            Rebuild()
            MyBase.Refresh()
        End Sub

        ''' <summary>
        ''' A change of the list, on whatever thread: the rows are made again on the UI thread, once the
        ''' list has been still for a moment, so that a list a worker is filling is read when it is whole.
        ''' </summary>
        Private Sub ListChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not IsHandleCreated Then
                Rebuild()
            ElseIf InvokeRequired Then
                BeginInvoke(New EventHandler(AddressOf ListChanged), sender, e)
            Else
                rebuildPending = True
                settle.Stop()
                settle.Start()
            End If
        End Sub

        Private Sub Settled(ByVal sender As Object, ByVal e As EventArgs)
            settle.Stop()
            If rebuildPending Then Rebuild()
        End Sub

        Private Sub PositionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If InvokeRequired Then
                BeginInvoke(New EventHandler(AddressOf ShowCurrent), sender, e)
            Else
                ShowCurrent(sender, e)
            End If
        End Sub

        ''' <summary>Makes the rows again; a list that a worker changed meanwhile is read again afterwards.</summary>
        Private Sub Rebuild()
            rebuildPending = False
            SuspendLayout()
            Dim old = Controls.Cast(Of Control)().ToArray()
            Controls.Clear()
            For Each row As Control In old
                row.Dispose()
            Next
            Try
                If currency IsNot Nothing Then
                    Dim items As Object() = currency.List.Cast(Of Object)().ToArray()
                    For index As Integer = 0 To items.Length - 1
                        Controls.Add(MakeRow(index, items(index)))
                    Next
                    If Not items.SequenceEqual(currency.List.Cast(Of Object)()) Then ListChanged(Me, EventArgs.Empty)
                End If
            Catch ex As Exception When IsHandleCreated
                ListChanged(Me, EventArgs.Empty)
            End Try
            ResumeLayout()
            ShowCurrent(Me, EventArgs.Empty)
        End Sub

        Private Function MakeRow(ByVal index As Integer, ByVal item As Object) As DataRepeaterItem
            Dim row As New DataRepeaterItem With {.ItemIndex = index, .Size = New Size(RowWidth(), ItemTemplate.Height), .Margin = New Padding(0),
                .BorderStyle = BorderStyle.FixedSingle, .ContextMenuStrip = If(ItemTemplate.ContextMenuStrip, ContextMenuStrip)}
            AddHandler row.MouseDown, Sub() MakeCurrent(index)
            For Each template As Control In ItemTemplate.Controls
                row.Controls.Add(Copy(template, index, item))
            Next
            Return row
        End Function

        ''' <summary>A control like the template one, showing the row's values where the template is bound.</summary>
        Private Function Copy(ByVal template As Control, ByVal index As Integer, ByVal item As Object) As Control
            Dim made As Control = CType(Activator.CreateInstance(template.GetType()), Control)
            made.Name = template.Name
            made.Bounds = template.Bounds
            made.Anchor = template.Anchor
            made.Font = template.Font
            made.ForeColor = template.ForeColor
            made.Cursor = template.Cursor
            made.Text = template.Text
            made.ContextMenuStrip = template.ContextMenuStrip
            If TypeOf template Is Label Then CType(made, Label).TextAlign = CType(template, Label).TextAlign
            If TypeOf template Is PictureBox Then
                Dim picture As PictureBox = CType(made, PictureBox)
                picture.Image = CType(template, PictureBox).Image
                picture.SizeMode = CType(template, PictureBox).SizeMode
                picture.BorderStyle = CType(template, PictureBox).BorderStyle
                ' A picture loads before the row shows: an asynchronous load would hold a connection
                ' until the UI thread is free, which a synchronous call of the program's may be waiting for.
                picture.WaitOnLoad = True
            End If
            For Each binding As Binding In template.DataBindings
                Dim field As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(binding.BindingMemberInfo.BindingField, True)
                Dim target As PropertyDescriptor = TypeDescriptor.GetProperties(made).Find(binding.PropertyName, True)
                If field Is Nothing OrElse target Is Nothing Then Continue For
                Dim value As Object = field.GetValue(item)
                If value Is Nothing OrElse Convert.IsDBNull(value) Then
                    value = If(target.PropertyType Is GetType(String), "", Nothing)
                ElseIf target.PropertyType Is GetType(String) Then
                    value = Convert.ToString(value)
                End If
                Try
                    target.SetValue(made, value)
                Catch ex As Exception
                    ' A value the control can't take (a picture that can't be fetched) leaves it as the template has it.
                End Try
            Next
            AddHandler made.MouseDown, Sub() MakeCurrent(index)
            AddHandler made.Click, Sub()
                                       MakeCurrent(index)
                                       InvokeOnClick(template, EventArgs.Empty)
                                   End Sub
            Return made
        End Function

        Private Sub MakeCurrent(ByVal index As Integer)
            If currency IsNot Nothing AndAlso index < currency.Count Then currency.Position = index
        End Sub

        ''' <summary>Marks the current row.</summary>
        Private Sub ShowCurrent(ByVal sender As Object, ByVal e As EventArgs)
            For Each row As DataRepeaterItem In Controls
                row.BackColor = If(currency IsNot Nothing AndAlso row.ItemIndex = currency.Position, SystemColors.GradientInactiveCaption, ItemTemplate.BackColor)
            Next
        End Sub

        Private Function RowWidth() As Integer
            Return Math.Max(ItemTemplate.Width, ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 2)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then settle.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            For Each row As Control In Controls
                row.Width = RowWidth()
            Next
        End Sub
    End Class

End Namespace
