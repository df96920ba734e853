''' <summary>
''' The grid of the cartridge lists. Mono's DataGridView selects a row when its header is clicked
''' but neither makes it the current row (which Form4 reads) nor raises RowHeaderMouseClick, the
''' event by which the lists send a cartridge to the calculator; under Mono this grid does both.
''' Mono's DataGridView sorts a column without raising SortCompare, and holds numbers less than 1
''' apart as equal; under Mono this grid sorts the rows again through the list's SortCompare
''' handler, as Windows Forms does, and rows that it holds equal keep their order.
''' </summary>
Public Class RejillaCartuchos
    Inherits DataGridView

    Public Overrides Sub Sort(ByVal Columna As DataGridViewColumn, ByVal Orden As System.ComponentModel.ListSortDirection)
        MyBase.Sort(Columna, Orden)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        Dim Signo As Integer = If(Orden = System.ComponentModel.ListSortDirection.Ascending, 1, -1)
        Dim Comparar As Comparison(Of DataGridViewRow) =
            Function(Fila1, Fila2)
                Dim Celdas As New DataGridViewSortCompareEventArgs(Columna, Fila1.Cells(Columna.Index).Value, Fila2.Cells(Columna.Index).Value, Fila1.Index, Fila2.Index)
                OnSortCompare(Celdas)
                If Celdas.Handled AndAlso Celdas.SortResult <> 0 Then Return Signo * Celdas.SortResult
                Return Fila1.Index - Fila2.Index
            End Function
        ' Mono's own column sort goes through this same method of the row collection.
        GetType(DataGridViewRowCollection).GetMethod("Sort", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Rows, {Comparer(Of DataGridViewRow).Create(Comparar)})
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim Sitio As HitTestInfo = HitTest(e.X, e.Y)
        If Sitio.Type = DataGridViewHitTestType.RowHeader AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            CurrentCell = Rows(Sitio.RowIndex).Cells(If(CurrentCell Is Nothing, 0, CurrentCell.ColumnIndex))
            OnRowHeaderMouseClick(New DataGridViewCellMouseEventArgs(-1, Sitio.RowIndex, e.X, e.Y, e))
        End If
    End Sub
End Class

''' <summary>
''' The calculator's unit-system buttons. Mono checks a radio button as soon as it is entered,
''' before the focus is in it, so the calculator's handlers, which tell the user's choice by the
''' focus in its group, would miss it; under Mono this button is checked by the click, after the
''' focus, as on Windows.
''' </summary>
Public Class BotonDeSistema
    Inherits RadioButton

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.OnEnter(e)
    End Sub
End Class
