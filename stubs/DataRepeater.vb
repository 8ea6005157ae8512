' Stand-in for Microsoft.VisualBasic.PowerPacks.DataRepeater, which can't be had here. It lists one
' item for each record of DataSource and DataMember in a scrolling panel: each item holds copies of
' ItemTemplate's controls, laid out as in the template, and shows its record through the template
' controls' own DataBindings, where they are bound to the same list as the repeater. The current
' item follows the data source's position.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class DataRepeater
        Inherits System.Windows.Forms.Panel

        Private _dataSource As Object
        Private _dataMember As String = ""
        Private WithEvents manager As System.Windows.Forms.CurrencyManager
        Private ReadOnly items As New List(Of System.Windows.Forms.Panel)

        Public ReadOnly Property ItemTemplate As New System.Windows.Forms.Panel
        ''' <summary>
        ''' This stub stores these two flags but never reads them, whereas the library's repeater
        ''' uses them to allow or block the user from adding and deleting items.
        ''' </summary>
        Public Property AllowUserToAddItems As Boolean = True
        Public Property AllowUserToDeleteItems As Boolean = True

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = value
                Bind()
            End Set
        End Property

        Public Property CurrentItemIndex As Integer
            Get
                Return manager.Position
            End Get
            Set(value As Integer)
                manager.Position = value
            End Set
        End Property

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Bind()
        End Sub

        Private Sub Bind()
            If _dataSource Is Nothing OrElse BindingContext Is Nothing Then Return
            manager = CType(BindingContext(_dataSource, _dataMember), System.Windows.Forms.CurrencyManager)
            FillItems()
        End Sub

        Private Sub manager_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles manager.ListChanged
            FillItems()
        End Sub

        Private Sub manager_PositionChanged(sender As Object, e As EventArgs) Handles manager.PositionChanged
            ShowCurrentItem()
        End Sub

        Private Sub FillItems()
            SuspendLayout()
            For Each item As System.Windows.Forms.Panel In items
                Controls.Remove(item)
                item.Dispose()
            Next
            items.Clear()
            For i As Integer = 0 To manager.Count - 1
                Dim item As New System.Windows.Forms.Panel With {
                    .Bounds = New System.Drawing.Rectangle(New System.Drawing.Point(0, i * ItemTemplate.Height + AutoScrollPosition.Y), ItemTemplate.Size),
                    .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
                For Each template As System.Windows.Forms.Control In ItemTemplate.Controls
                    Dim copy As System.Windows.Forms.Control = CType(Activator.CreateInstance(template.GetType()), System.Windows.Forms.Control)
                    copy.Name = template.Name
                    copy.AutoSize = template.AutoSize
                    copy.Bounds = template.Bounds
                    copy.Text = template.Text
                    For Each binding As System.Windows.Forms.Binding In template.DataBindings
                        ' A binding to another list than the repeater's shows that list's current record.
                        Dim source As System.Windows.Forms.CurrencyManager = CType(BindingContext(binding.DataSource, binding.BindingMemberInfo.BindingPath), System.Windows.Forms.CurrencyManager)
                        Dim field As System.ComponentModel.PropertyDescriptor = source.GetItemProperties().Find(binding.BindingMemberInfo.BindingField, True)
                        If field IsNot Nothing Then
                            ' Each value is copied once, when the items are built. Unlike the
                            ' library's repeater, whose current item stays bound, edits typed into
                            ' a copy never reach the data. A changed record shows up only after a
                            ' ListChanged refill.
                            CallByName(copy, binding.PropertyName, CallType.Let, field.GetValue(If(source Is manager, manager.List(i), source.Current)))
                        End If
                    Next
                    item.Controls.Add(copy)
                Next
                items.Add(item)
                Controls.Add(item)
            Next
            ResumeLayout()
            ShowCurrentItem()
        End Sub

        Private Sub ShowCurrentItem()
            For i As Integer = 0 To items.Count - 1
                items(i).BackColor = If(i = manager.Position, System.Drawing.SystemColors.Highlight, System.Drawing.SystemColors.Control)
            Next
            If manager.Position >= 0 AndAlso manager.Position < items.Count Then ScrollControlIntoView(items(manager.Position))
        End Sub
    End Class
End Namespace
