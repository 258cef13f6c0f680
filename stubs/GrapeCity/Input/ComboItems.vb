' Stand-in for GrapeCity InputMan (GrapeCity.Win.Input): the item list of a combo box.

Namespace GrapeCity.Win.Input

    Partial Public Class Combo

        Private _items As ComboItemCollection

        ''' <summary>The items shown in the list.</summary>
        Public Shadows ReadOnly Property Items As ComboItemCollection
            Get
                If _items Is Nothing Then _items = New ComboItemCollection(Me, MyBase.Items)
                Return _items
            End Get
        End Property

        ''' <summary>A combo bound to a data source lists ComboItems made from its rows: the text of DisplayMember, the value
        ''' of ValueMember (the pages read Items(0).Value and select with SelectedItem = Items(0)).</summary>
        Friend Function BoundItem(ByVal row As Object) As ComboItem
            Return New BoundComboItem With {.Text = GetItemText(row), .Value = FilterItemOnProperty(row, ValueMember), .Row = row}
        End Function

        ''' <summary>The selected item (of a bound list, its ComboItem: SelectedItem.Content); an item of a bound list
        ''' (Items(i)) selects its row.</summary>
        Public Shadows Property SelectedItem As Object
            Get
                If DataSource IsNot Nothing AndAlso MyBase.SelectedItem IsNot Nothing AndAlso Not TypeOf MyBase.SelectedItem Is ListItemBase Then Return BoundItem(MyBase.SelectedItem)
                Return MyBase.SelectedItem
            End Get
            Set(ByVal value As Object)
                Dim bound = TryCast(value, BoundComboItem)
                MyBase.SelectedItem = If(bound Is Nothing, value, bound.Row)
            End Set
        End Property

        Private _lastIndex As Integer = -1

        Protected Overrides Sub OnEnter(e As EventArgs)
            _lastIndex = SelectedIndex
            MyBase.OnEnter(e)
        End Sub

        ''' <summary>A pick of a hidden item (Visible False) goes back to the item picked before.</summary>
        Protected Overrides Sub OnSelectionChangeCommitted(e As EventArgs)
            Dim item = TryCast(SelectedItem, ComboItem)
            If item IsNot Nothing AndAlso Not item.Visible Then
                SelectedIndex = _lastIndex
                Return
            End If
            _lastIndex = SelectedIndex
            MyBase.OnSelectionChangeCommitted(e)
        End Sub

    End Class

    ''' <summary>The items of a combo box: objects or ComboItems, also added as (description, text, value).</summary>
    Public Class ComboItemCollection
        Implements IEnumerable

        Private ReadOnly owner As Combo
        Private ReadOnly inner As ComboBox.ObjectCollection

        Friend Sub New(ByVal owner As Combo, ByVal inner As ComboBox.ObjectCollection)
            Me.owner = owner
            Me.inner = inner
        End Sub

        Default Public Property Item(ByVal index As Integer) As Object
            Get
                If owner.DataSource IsNot Nothing AndAlso Not TypeOf inner(index) Is ListItemBase Then Return owner.BoundItem(inner(index))
                Return inner(index)
            End Get
            Set(ByVal value As Object)
                inner(index) = value
            End Set
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return inner.Count
            End Get
        End Property

        ''' <summary>Adds an item; a string becomes an item showing it (its Content), as the pages read SelectedItem.Content.</summary>
        Public Function Add(ByVal item As Object) As Integer
            If TypeOf item Is String Then Return inner.Add(New ComboItem With {.Content = CStr(item)})
            Return inner.Add(item)
        End Function

        ''' <summary>Adds an item (image, text shown, description), as ComboItem's arguments run; the description (a code the
        ''' callers read back as Items(i).Description) is also the value the list finds the item by (FindObject).</summary>
        Public Function Add(ByVal image As Object, ByVal text As String, ByVal description As Object) As Integer
            Return inner.Add(New ComboItem(0, image, text, description, description))
        End Function

        Public Sub AddRange(ByVal items As Object())
            inner.AddRange(items)
        End Sub

        Public Sub Clear()
            inner.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return inner.GetEnumerator()
        End Function

    End Class

    ''' <summary>An item of a bound combo's list, with the data row it stands for.</summary>
    Friend Class BoundComboItem
        Inherits ComboItem
        Public Property Row As Object
    End Class

End Namespace
