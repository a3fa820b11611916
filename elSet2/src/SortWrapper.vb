''' <summary>
''' One list row, sorted by the text of one column. sortItem is a copy of the row, so a subclass may
''' rewrite its text into a sortable form; Item stays the row itself.
''' </summary>
Public Class SortWrapper
    Public Item As ListViewItem
    Public sortItem As ListViewItem
    Public sortColumn As Integer

    Public Sub New(ByVal MyItem As ListViewItem, ByVal MyColumn As Integer)
        Item = MyItem
        sortItem = CType(MyItem.Clone(), ListViewItem)
        sortColumn = MyColumn
    End Sub

    Public ReadOnly Property Text As String
        Get
            Return sortItem.SubItems(sortColumn).Text
        End Get
    End Property

    ''' <summary>
    ''' Puts the rows of the list in the order of the column's text; column 1 is a date.
    ''' </summary>
    Public Shared Sub SortList(ByVal List As ListView, ByVal Column As Integer)
        Dim Rows As New List(Of SortWrapper)
        For Each Row As ListViewItem In List.Items
            Rows.Add(If(Column = 1, New objSortWrapperDate(Row, Column), New SortWrapper(Row, Column)))
        Next
        List.BeginUpdate()
        List.Items.Clear()
        For Each Row As SortWrapper In Rows.OrderBy(Function(r) r.Text, StringComparer.Ordinal)
            List.Items.Add(Row.Item)
        Next
        List.EndUpdate()
    End Sub
End Class
