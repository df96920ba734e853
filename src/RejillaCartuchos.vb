''' <summary>
''' The grid of the cartridge lists. Mono's DataGridView selects a row when its header is clicked
''' but raises no RowHeaderMouseClick, the event by which the lists send a cartridge to the
''' calculator; under Mono this grid raises it from the click itself.
''' </summary>
Public Class RejillaCartuchos
    Inherits DataGridView

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim Sitio As HitTestInfo = HitTest(e.X, e.Y)
        If Sitio.Type = DataGridViewHitTestType.RowHeader AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            OnRowHeaderMouseClick(New DataGridViewCellMouseEventArgs(-1, Sitio.RowIndex, e.X, e.Y, e))
        End If
    End Sub
End Class
