''' <summary>
''' The list of my cartridges, read from the file at Ruta in the record that Form10 writes. A click
''' on a row header sends that cartridge to Form2 as the metric list does.
''' </summary>
Public Class Form13

    Public Sub New()
        InitializeComponent()

        ' Form10 may add a row before the list is shown, so the columns exist from the start.
        For Each Nombre As String In New String() {"inch C", "Cal mm", "Fabricante y Cartucho", "Grains", "Gramos", "CB", "Vo", _
            "V50", "V100", "V150", "V200", "V250", "V300", "Visor", "Elv50", "Elv100", "Elv150", "Elv200", "Elv250", "Elv300", _
            "IN", "En0", "En50", "En100", "En150", "En200", "En250", "En300", "DS"}
            DataGridView1.Columns.Add(Nombre, Nombre)
            DataGridView1.Columns(Nombre).Width = 60
        Next
        DataGridView1.Columns(2).Width = 260

        ' Form10 ends each record with vbCr, which LineInput takes as the end of a line. With no
        ' file yet the list is empty.
        If IO.File.Exists(Ruta) Then
            FileOpen(1, Ruta, OpenMode.Input)
            Do While Not EOF(1)
                linea = LineInput(1)
                If linea <> "" Then
                    Dim Fila As Integer = DataGridView1.Rows.Add()
                    For Columna As Integer = 0 To 28
                        Sep_por_tab(linea)
                        DataGridView1.Rows(Fila).Cells(Columna).Value = Sep_por_tabulador
                    Next
                End If
            Loop
            FileClose(1)
        End If
    End Sub

    Private Sub DataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick
        Form7.dataGridView1_RowHeaderMouseClick(sender, e)
    End Sub

    ''' <summary>
    ''' Puts the selected row's record in linea, where Form11 reads it.
    ''' </summary>
    Private Sub MODIFICAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MODIFICAR.Click
        linea = ""
        If DataGridView1.CurrentRow IsNot Nothing Then
            For Each Celda As DataGridViewCell In DataGridView1.CurrentRow.Cells
                linea = linea & Celda.Value & vbTab
            Next
        End If
        Form11.Show()
    End Sub

    Private Sub SALIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALIR.Click
        Me.Close()
    End Sub
End Class
