' Stands in for ListViewEx (ListViewEx.ListViewEx, ListViewEx.SubItemEventArgs), an outside ListView
' with in-place editing of sub-items: a click on a cell (a double click with DoubleClickActivation)
' raises SubItemClicked; StartEditing puts an editor control over the cell, and when the editor is
' left or Enter is pressed its text is written back into the cell (Escape leaves the cell as it was).
Namespace ListViewEx

    Public Class SubItemEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As ListViewItem, ByVal subItem As Integer)
            Me.Item = item
            Me.SubItem = subItem
        End Sub

        Public ReadOnly Property Item As ListViewItem
        Public ReadOnly Property SubItem As Integer
    End Class

    Public Delegate Sub SubItemEventHandler(ByVal sender As Object, ByVal e As SubItemEventArgs)

    Public Class ListViewEx
        Inherits ListView

        Public Property DoubleClickActivation As Boolean
        Public Event SubItemClicked As SubItemEventHandler

        Private editor As Control
        Private editItem As ListViewItem
        Private editSubItem As Integer

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Not DoubleClickActivation Then ClickCell(e.Location)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If DoubleClickActivation Then ClickCell(e.Location)
        End Sub

        Private Sub ClickCell(ByVal location As Point)
            Dim hit As ListViewHitTestInfo = HitTest(location)
            If hit.Item Is Nothing OrElse hit.SubItem Is Nothing Then Return
            RaiseEvent SubItemClicked(Me, New SubItemEventArgs(hit.Item, hit.Item.SubItems.IndexOf(hit.SubItem)))
        End Sub

        Public Sub StartEditing(ByVal c As Control, ByVal item As ListViewItem, ByVal subItem As Integer)
            EndEditing(True)
            ' The cell in list coordinates: the row, from the left of the columns shown before it.
            Dim row As Rectangle = item.GetBounds(ItemBoundsPortion.Entire)
            Dim left As Integer = row.Left
            For Each column As ColumnHeader In Columns
                If column.DisplayIndex < Columns(subItem).DisplayIndex Then left += column.Width
            Next
            c.Bounds = c.Parent.RectangleToClient(RectangleToScreen(New Rectangle(left, row.Top, Columns(subItem).Width, row.Height)))
            c.Text = item.SubItems(subItem).Text
            c.Visible = True
            c.BringToFront()
            c.Focus()
            editor = c
            editItem = item
            editSubItem = subItem
            AddHandler c.Leave, AddressOf Editor_Leave
            AddHandler c.KeyPress, AddressOf Editor_KeyPress
        End Sub

        Private Sub Editor_Leave(ByVal sender As Object, ByVal e As EventArgs)
            EndEditing(True)
        End Sub

        Private Sub Editor_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            If e.KeyChar = ChrW(Keys.Enter) OrElse e.KeyChar = ChrW(Keys.Escape) Then
                e.Handled = True
                EndEditing(e.KeyChar = ChrW(Keys.Enter))
            End If
        End Sub

        Private Sub EndEditing(ByVal accept As Boolean)
            If editor Is Nothing Then Return
            RemoveHandler editor.Leave, AddressOf Editor_Leave
            RemoveHandler editor.KeyPress, AddressOf Editor_KeyPress
            If accept Then editItem.SubItems(editSubItem).Text = editor.Text
            editor.Visible = False
            editor = Nothing
            editItem = Nothing
        End Sub

    End Class

End Namespace
