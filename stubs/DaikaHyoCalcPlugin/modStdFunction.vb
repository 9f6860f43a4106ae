' Stand-in for the host SDK's general helpers.

Public Module modStdFunction

    ''' <summary>
    ''' Replaces each DBNull field of the row with its column type's empty value ("" or 0), so the
    ''' caller can read it without a null check.
    ''' </summary>
    Public Sub OrValidate(ByVal row As DataRow)
        For Each Column As DataColumn In row.Table.Columns
            If Not IsDBNull(row(Column)) Then Continue For
            If Column.DataType Is GetType(String) Then
                row(Column) = ""
            Else
                row(Column) = Convert.ChangeType(0, Column.DataType)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The column's largest value plus 1, or 1 for an empty table.
    ''' </summary>
    Public Function getNewID(ByVal table As DataTable, ByVal columnName As String) As Integer
        Dim Max As Integer = 0
        For Each Row As DataRow In table.Select()
            Max = Math.Max(Max, CInt(Row(columnName)))
        Next
        Return Max + 1
    End Function

End Module
