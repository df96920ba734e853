''' <summary>
''' The grid of the cartridge lists. Mono's DataGridView selects a row when its header is clicked
''' but neither makes it the current row (which Form4 reads) nor raises RowHeaderMouseClick, the
''' event by which the lists send a cartridge to the calculator; under Mono this grid does both.
''' </summary>
Public Class RejillaCartuchos
    Inherits DataGridView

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
