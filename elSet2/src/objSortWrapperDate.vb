''' <summary>
''' For column 1 only, rewrites the sort text as fixed-width year-to-second digits so that plain
''' text comparison orders the dates chronologically.
''' </summary>
Public Class objSortWrapperDate
    Inherits SortWrapper

    Public DateTime As Date

    Public Sub New(ByVal MyItem As ListViewItem, ByVal MyColumn As Integer)
        MyBase.New(MyItem, MyColumn)

        If MyColumn = 1 Then
            ' CDate throws when the cell text is not a date.
            DateTime = CDate(MyItem.SubItems(MyColumn).Text)
            ' Zero-padding keeps widths equal; for example, month 3 becomes "03" so it sorts
            ' before "11".
            sortItem.SubItems(MyColumn).Text = Format(DateTime.Year, "0000") & Format(DateTime.Month, "00") & Format(DateTime.Day, "00") & Format(DateTime.Hour, "00") & Format(DateTime.Minute, "00") & Format(DateTime.Second, "00")
        End If


    End Sub
End Class
