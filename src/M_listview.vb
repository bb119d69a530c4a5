''' <summary>
''' Column totals for the list screens: a DataGridView column, or a ListView column whose cells
''' hold numbers formatted as money ("1,500.00"). Cells that are empty or not a number count as 0.
''' </summary>
Module M_listview
    Public Function Sum_Column_DataGridView(ByVal dgv As DataGridView, ByVal columnIndex As Integer) As Double
        Dim total As Double = 0
        For Each row As DataGridViewRow In dgv.Rows
            Dim value As Object = row.Cells(columnIndex).Value
            If value IsNot Nothing AndAlso Not IsDBNull(value) Then total += ToNumber(value.ToString())
        Next
        Return total
    End Function

    Public Function Sum_Column_Currency(ByVal lv As ListView, ByVal columnIndex As Integer) As Double
        Dim total As Double = 0
        For Each item As ListViewItem In lv.Items
            If columnIndex < item.SubItems.Count Then total += ToNumber(item.SubItems(columnIndex).Text)
        Next
        Return total
    End Function

    Private Function ToNumber(ByVal text As String) As Double
        Dim number As Double
        If Double.TryParse(text.Trim(), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, number) Then Return number
        Return 0
    End Function
End Module
