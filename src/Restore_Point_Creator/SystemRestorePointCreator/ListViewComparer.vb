' Orders ListView rows by the text of one column, comparing numerically when both cells parse as
' numbers, otherwise as dates when both parse as dates, otherwise as strings. Descending order
' swaps the operands. The column and direction are fixed at construction, so changing either means
' building a new comparer.
Imports System.Windows.Forms

Namespace Restore_Point_Creator.SystemRestorePointCreator
  Class ListViewComparer
    Implements IComparer

    Private m_ColumnNumber As Integer
    Private m_SortOrder As SortOrder

    Public Sub New(ByVal column_number As Integer, ByVal sort_order As SortOrder)
      m_ColumnNumber = column_number
      m_SortOrder = sort_order
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare

      Dim x_item As ListViewItem = DirectCast(x, ListViewItem)
      Dim y_item As ListViewItem = DirectCast(y, ListViewItem)

      Dim item1 As String

      ' A row with too few subitems is treated as empty text, so short rows sort instead of
      ' throwing.
      If x_item.SubItems.Count <= m_ColumnNumber Then
        item1 = ""
      Else
        item1 = x_item.SubItems(m_ColumnNumber).Text
      End If

      Dim item2 As String

      If y_item.SubItems.Count <= m_ColumnNumber Then
        item2 = ""
      Else
        item2 = y_item.SubItems(m_ColumnNumber).Text
      End If

      ' Any order other than Ascending, including None, sorts descending.
      If m_SortOrder = SortOrder.Ascending Then
        ' With "10" and "9", this compares 10 to 9 and puts "9" first, whereas a string comparison
        ' would put "10" first.
        If IsNumeric(item1) And IsNumeric(item2) Then
          Return CDbl(item1).CompareTo(CDbl(item2))
        ElseIf IsDate(item1) And IsDate(item2) Then
          Return Date.Parse(item1).CompareTo(Date.Parse(item2))
        Else
          ' A number paired with a date, or any non-matching pair, falls through to the string
          ' comparison.
          Return String.Compare(item1, item2)
        End If
      Else
        If IsNumeric(item1) And IsNumeric(item2) Then
          Return CDbl(item2).CompareTo(CDbl(item1))
        ElseIf IsDate(item1) And IsDate(item2) Then
          Return Date.Parse(item2).CompareTo(Date.Parse(item1))
        Else
          Return String.Compare(item2, item1)
        End If
      End If
    End Function
  End Class
End Namespace
