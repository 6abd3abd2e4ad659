' Orders DataGridView rows by the text of their second cell, using the first cell's text to break
' ties, and reverses that order when built with a descending sort order.
Imports System
Imports System.Collections
Imports System.Windows.Forms
Public Class RowComparer
    Implements IComparer
    Private sortOrderModifier As Integer = 1

    ''' <summary>
    ''' Any order other than Descending, including None, leaves the modifier at 1, so rows sort
    ''' ascending.
    ''' </summary>
    Public Sub New(ByVal sortOrder As SortOrder)
        If sortOrder = SortOrder.Descending Then
            sortOrderModifier = -1
        ElseIf sortOrder = SortOrder.Ascending Then
            sortOrderModifier = 1
        End If
    End Sub


    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
    Implements IComparer.Compare
        Dim DataGridViewRow1 As DataGridViewRow = CType(x, DataGridViewRow)
        Dim DataGridViewRow2 As DataGridViewRow = CType(y, DataGridViewRow)

        ' Sort based on the second column.
        Dim CompareResult As Integer
        CompareResult = String.Compare( _
            DataGridViewRow1.Cells(1).Value.ToString(), _
            DataGridViewRow2.Cells(1).Value.ToString())

        ' If these are equal, sort based on the first column.
        If CompareResult = 0 Then
            CompareResult = String.Compare( _
                DataGridViewRow1.Cells(0).Value.ToString(), _
                DataGridViewRow2.Cells(0).Value.ToString())
        End If
        ' A modifier of -1 flips the sign, so a row that would come first in ascending order comes
        ' last.
        Return CompareResult * sortOrderModifier
    End Function
End Class
