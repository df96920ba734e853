' Form7 lists a catalogue of cartridges in a sortable grid and passes the chosen one to Form2 for
' its ballistic displays. When the grid is built, AddColumns names 29 columns and copies 1840 rows
' from DatosMetricosDesmenuzados, and then PopulateRows stamps each row header with the row's
' place in that table. Sorting goes through CompareEx, which orders numbers numerically and puts
' them before text. A click on a row header copies the row's cells into Form2's boxes and shared
' variables such as Vini, Vel50 to Vel300, Altura50 to Altura300, AlturaVisor and DSeccional, runs
' Form2's calculation routines and then shows Form2.
Partial Public Class Form7

    ''' <summary>
    ''' Builds the help text as one string broken by Environment.NewLine, so that AutoSize makes the
    ''' label tall enough for every line before it is placed among the ListaCartuchos controls.
    ''' </summary>
    Private Sub AddDirections()
        Dim lab As Label = New Label()
        lab.AutoSize = True
        Dim lc As String = Environment.NewLine
        lab.Text = "Para ordenar los cartuchos" & lc & "por algún criterio" & lc & "por ejemplo: " & lc & "mayor velocidad inicial," & lc & "mejor Coeficiente Balístico" & lc & "etc." & lc & "pulse en la cabecera" & lc & "de la columna deseada." & lc & lc & "Si desea obtener los cartuchos" & lc & "por su denominación total" & lc & "o parcial, por ejemplo:" & lc & "30-06, REMINGTON, etc." & lc & "pulse el botón FILTRO" & lc & lc & "PARA SELECCIONAR UN CARTUCHO" & lc & lc & "PULSE EN LA 1ª COLUMNA (Indice)" & lc & lc & "Para cerrar esta ventana," & lc & "pulse el botón SALIR."
        Me.ListaCartuchos.Controls.Add(lab)
    End Sub

    ''' <summary>
    ''' Runs the message loop with a new Form7 as the main form, so closing Form7 ends that loop.
    ''' </summary>
    Shared Sub Main()
        Application.Run(New Form7)
    End Sub

    ''' <summary>
    ''' Load handler: creates the grid in the room left of the buttons, then fills it.
    ''' </summary>
    Private Sub InitializeDataGridView(ByVal sender As Object, ByVal e As EventArgs)
        DataGridView1 = New RejillaCartuchos()
        ' With no blank new-row line, the grid holds exactly the 1840 rows filled and numbered
        ' below.
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.Location = New Point(12, 12)
        ' The grid starts 12 px in from the left and top and leaves the same 12 px before
        ' ListaCartuchos and the bottom edge; for example, with ListaCartuchos.Left at 800 the
        ' grid is 776 px wide and ends at 788.
        DataGridView1.Size = New Size(ListaCartuchos.Left - 24, ClientSize.Height - 24)
        Me.Controls.Add(DataGridView1)
        ' AddColumns has to run first because it sets RowCount, and PopulateRows numbers only the
        ' rows that already exist.
        AddColumns()
        PopulateRows()
    End Sub

    Private Sub AddColumns()

        ' Both counts are set before any Columns(n) or Rows(n) is touched, because those indexes
        ' exist only after these assignments; 29 and 1840 match the loop bounds below.
        DataGridView1.ColumnCount = 29
        DataGridView1.RowCount = 1840
        DataGridView1.ColumnHeadersVisible = True

        ' Formato de la cabecera del grid. ****ok
        Dim nFormat As New DataGridViewCellStyle()
        nFormat.BackColor = Color.Aqua
        nFormat.Font = New Font("Verdana", 8, FontStyle.Bold)
        DataGridView1.ColumnHeadersDefaultCellStyle = nFormat

        DataGridView1.Columns(0).Width = 55
        DataGridView1.Columns(1).Width = 30
        DataGridView1.Columns(2).Width = 260
        ' The name column is left out of sorting, so a click on its header does nothing; the help
        ' text sends name searches to the FILTRO button instead.
        DataGridView1.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(3).Width = 60
        DataGridView1.Columns(4).Width = 60
        DataGridView1.Columns(5).Width = 60
        DataGridView1.Columns(6).Width = 60
        DataGridView1.Columns(7).Width = 60
        DataGridView1.Columns(8).Width = 60
        DataGridView1.Columns(9).Width = 60
        DataGridView1.Columns(10).Width = 60
        DataGridView1.Columns(11).Width = 60
        DataGridView1.Columns(12).Width = 60
        DataGridView1.Columns(13).Width = 60
        DataGridView1.Columns(14).Width = 60
        DataGridView1.Columns(15).Width = 60
        DataGridView1.Columns(16).Width = 60
        DataGridView1.Columns(17).Width = 60
        DataGridView1.Columns(18).Width = 60
        DataGridView1.Columns(19).Width = 60
        DataGridView1.Columns(20).Width = 60
        DataGridView1.Columns(21).Width = 60
        DataGridView1.Columns(22).Width = 60
        DataGridView1.Columns(23).Width = 60
        DataGridView1.Columns(24).Width = 60
        DataGridView1.Columns(25).Width = 60
        DataGridView1.Columns(26).Width = 60
        DataGridView1.Columns(27).Width = 60
        DataGridView1.Columns(28).Width = 60
        ' The click handler reads cells by index (0 to 28), not by these names, so a new column
        ' order has to be matched there.
        DataGridView1.Columns(0).Name = "inch C"
        DataGridView1.Columns(1).Name = "Cal mm"
        Dim txt As String
        txt = "Fabricante y Cartucho"
        ' The caption for the name column passes through MostrarTexto before it is used, unlike
        ' the literal names around it.
        txt = MostrarTexto(txt)
        DataGridView1.Columns(2).Name = txt
        DataGridView1.Columns(3).Name = "Grains"
        DataGridView1.Columns(4).Name = "Gramos"
        DataGridView1.Columns(5).Name = "CB"
        DataGridView1.Columns(6).Name = "Vo"
        DataGridView1.Columns(7).Name = "V50"
        DataGridView1.Columns(8).Name = "V100"
        DataGridView1.Columns(9).Name = "V150"
        DataGridView1.Columns(10).Name = "V200"
        DataGridView1.Columns(11).Name = "V250"
        DataGridView1.Columns(12).Name = "V300"
        DataGridView1.Columns(13).Name = "Visor"
        DataGridView1.Columns(14).Name = "Elv50"
        DataGridView1.Columns(15).Name = "Elv100"
        DataGridView1.Columns(16).Name = "Elv150"
        DataGridView1.Columns(17).Name = "Elv200"
        DataGridView1.Columns(18).Name = "Elv250"
        DataGridView1.Columns(19).Name = "Elv300"
        DataGridView1.Columns(20).Name = "IN"
        DataGridView1.Columns(21).Name = "En0"
        DataGridView1.Columns(22).Name = "En50"
        DataGridView1.Columns(23).Name = "En100"
        DataGridView1.Columns(24).Name = "En150"
        DataGridView1.Columns(25).Name = "En200"
        DataGridView1.Columns(26).Name = "En250"
        DataGridView1.Columns(27).Name = "En300"
        DataGridView1.Columns(28).Name = "DS"

        Dim fila As Integer
        Dim columna As Integer
        ' The source table is indexed from 1 in both dimensions: grid row 0, cell 0 gets
        ' DatosMetricosDesmenuzados(1, 1), and grid row 1839, cell 28 gets (1840, 29).
        For fila = 0 To 1839 Step 1
            For columna = 1 To 29 Step 1
                DataGridView1.Rows(fila).Cells((columna - 1)).Value = DatosMetricosDesmenuzados(fila + 1, columna)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Every comparison the grid makes while sorting goes through CompareEx, and setting Handled
    ''' tells the grid to use that result instead of its own comparison.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, _
    ByVal e As DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        ' Try to sort based on the cells in the current column.
        e.SortResult = CompareEx(e.CellValue1, e.CellValue2)
        e.Handled = True
    End Sub


    ''' <summary>
    ''' Two numeric values compare as numbers, so "9" sorts before "10", although a text comparison
    ''' would put "10" first. A number sorts before any non-numeric value, and two texts use
    ''' String.Compare. Any exception in these steps ends in the Catch, and the pair is then treated
    ''' as equal.
    ''' </summary>
    Private Function CompareEx(ByVal s1 As Object, ByVal s2 As Object) As Integer
        Try
            Dim v1 As String, v2 As String, b1 As Boolean, b2 As Boolean
            v1 = s1
            v2 = s2
            ' Identical values return 0 at once, before any parsing.
            If s1 = s2 Then Return 0

            ' An empty cell is not numeric, so in ascending order it falls after every number.
            b1 = IsNumeric(v1)
            b2 = IsNumeric(v2)
            If b1 And b2 Then
                If Double.Parse(s1) > Double.Parse(s2) Then
                    Return 1
                ElseIf Double.Parse(s1) < Double.Parse(s2) Then
                    Return -1
                Else
                    Return 0
                End If
            End If

            ' A numeric s1 against text returns -1, and the reverse returns 1; this is what keeps
            ' all numbers in one block ahead of the text.
            If b1 And Not b2 Then Return -1
            If Not b1 And b2 Then Return 1

            Return String.Compare(s1, s2)
        Catch ex As Exception
        End Try
        Return 0
    End Function


    Friend Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick
        ' The row is read from the grid that was clicked: this list's, or Form13's for my cartridges.
        Dim DataGridView1 As DataGridView = sender

        ' In row-header selection mode, setting Selected highlights the whole clicked row.
        DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
        DataGridView1.Rows(e.RowIndex).Selected = True

        ' The header holds the row's place in the catalogue, which a sort does not change; the list
        ' of my cartridges sets none, and gives the row's place.
        My.Forms.Form2.IndiceGrid.Text = If(DataGridView1.Rows(e.RowIndex).HeaderCell.Value, DataGridView1.Rows(e.RowIndex).Index)
        My.Forms.Form2.Label51.Visible = False
        My.Forms.Form2.HScrollBar1.Show()

        Dim Valor As String

        ' Cell 6 is Vo and cell 7 is V50. An empty Vo clears both flags. A Vo with an empty V50
        ' sets only VelIniLeida. Only when both are filled are both flags true, and only then is
        ' the full row loaded below. A Nothing cell compares equal to "" here.
        Valor = DataGridView1.Rows(e.RowIndex).Cells(6).Value
        If Valor = "" Then
            TodoLeido = False
            VelIniLeida = False
        Else
            VelIniLeida = True
            Valor = DataGridView1.Rows(e.RowIndex).Cells(7).Value
            If Valor = "" Then
                TodoLeido = False
            Else
                TodoLeido = True
            End If
        End If

        ' Si el cartucho aún no ha sido elegido, leemos algunos parámetros iniciales,
        ' lo hacemos con los del grid para presentar
        ' algo en principio y que el visor funcione. ****ok

        If VelIniLeida = False Then
            ' Only reached when the chosen row has no Vo, so the user supplies the starting values
            ' by hand.
            ' A cancelled, empty or non-numeric answer ends the choice here.
            Dim Respuesta As String = InputBox("¿Velocidad inicial: ?")
            If Not IsNumeric(Respuesta) Then Exit Sub
            ' The answer passed IsNumeric, so its conversion to Vini succeeds.
            Vini = Respuesta
            Respuesta = InputBox("¿Altura del visor en cm.: ?")
            If Not IsNumeric(Respuesta) Then Exit Sub
            AlturaVisor = CDbl(Respuesta)
            ' From the typed values Form2 computes velocities, energy, flight and lead, in that
            ' order, because the row has no figures to copy.
            My.Forms.Form2.AltVisor.Text = AlturaVisor
            My.Forms.Form2.CalculoVelocidades()
            My.Forms.Form2.CalculoEnergia()
            My.Forms.Form2.CalculoVuelo()
            My.Forms.Form2.CalculoAdelanto()
        End If

        'INSERTADO ESTE NUEVO IF PARA CONTROLAR EL PROBLEMA POR EL QUE APARECIAN LOS CARTUCHOS
        'DE 1 SOLO ELEMENTO CUANDO SE MANEJABA LA BARRA DE DESPLAZAMIENTO HORIZONTAL***********
        If VelIniLeida = True And TodoLeido = True Then

            ' Cells 0, 2, 3, 4 and 5 hold calibre in inches, the name, the mass in grains and in
            ' grams, and the ballistic coefficient; they go to Form2 as text.
            My.Forms.Form2.Calibre.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value
            My.Forms.Form2.Titulo.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            My.Forms.Form2.MasaGrains.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
            My.Forms.Form2.Gramos.Text = DataGridView1.Rows(e.RowIndex).Cells(4).Value
            My.Forms.Form2.CBalistico.Text = DataGridView1.Rows(e.RowIndex).Cells(5).Value

            ' Cañon is indexed from 1, like the catalogue table, so my cartridges have none; the
            ' header holds the row's place in the table, whatever the sort. A value of 0 leaves
            ' LCañon with whatever it showed before.
            If sender Is Me.DataGridView1 AndAlso Cañon(DataGridView1.Rows(e.RowIndex).HeaderCell.Value + 1) <> 0 Then
                My.Forms.Form2.LCañon.Text = Cañon(DataGridView1.Rows(e.RowIndex).HeaderCell.Value + 1)
            End If

            If DataGridView1.Rows(e.RowIndex).Cells(6).Value = "" Then

                Vini = InputBox("¿Velocidad inicial: ?")
                TodoLeido = False
                My.Forms.Form2.CalculoVelocidades()

            Else
                ' On this path the speeds come from the table, so CalculoVelocidades and
                ' CalculoEnergia are not called, unlike on the manual-entry path.
                Vini = DataGridView1.Rows(e.RowIndex).Cells(6).Value
                ' An empty cell leaves its figure at 0, or its box empty, not at the last cartridge's.
                Vel50 = 0 : Vel100 = 0 : Vel150 = 0 : Vel200 = 0 : Vel250 = 0 : Vel300 = 0
                Altura50 = 0 : Altura100 = 0 : Altura150 = 0 : Altura200 = 0 : Altura250 = 0 : Altura300 = 0
                With My.Forms.Form2
                    .Energia0.Text = "" : .Energia50.Text = "" : .Energia100.Text = "" : .Energia150.Text = "" : .Energia200.Text = "" : .Energia250.Text = "" : .Energia300.Text = ""
                End With
                ' Each downrange speed is taken only from a filled cell; for example, a row with
                ' V250 and V300 blank leaves Vel250 and Vel300 at the 0 set above.
                If DataGridView1.Rows(e.RowIndex).Cells(7).Value <> "" Then Vel50 = DataGridView1.Rows(e.RowIndex).Cells(7).Value
                If DataGridView1.Rows(e.RowIndex).Cells(8).Value <> "" Then Vel100 = DataGridView1.Rows(e.RowIndex).Cells(8).Value
                If DataGridView1.Rows(e.RowIndex).Cells(9).Value <> "" Then Vel150 = DataGridView1.Rows(e.RowIndex).Cells(9).Value
                If DataGridView1.Rows(e.RowIndex).Cells(10).Value <> "" Then Vel200 = DataGridView1.Rows(e.RowIndex).Cells(10).Value
                If DataGridView1.Rows(e.RowIndex).Cells(11).Value <> "" Then Vel250 = DataGridView1.Rows(e.RowIndex).Cells(11).Value
                If DataGridView1.Rows(e.RowIndex).Cells(12).Value <> "" Then Vel300 = DataGridView1.Rows(e.RowIndex).Cells(12).Value
                ' A negative scope height is made positive, so -3.8 becomes 3.8. AlturaVisor is
                ' not reset above, so an empty Visor cell keeps the previous cartridge's value.
                If DataGridView1.Rows(e.RowIndex).Cells(13).Value <> "" Then
                    AlturaVisor = DataGridView1.Rows(e.RowIndex).Cells(13).Value
                    AlturaVisor = Math.Abs(AlturaVisor)
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(14).Value <> "" Then
                    Altura50 = DataGridView1.Rows(e.RowIndex).Cells(14).Value
                    TodoLeido = True
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(15).Value <> "" Then Altura100 = DataGridView1.Rows(e.RowIndex).Cells(15).Value
                If DataGridView1.Rows(e.RowIndex).Cells(16).Value <> "" Then Altura150 = DataGridView1.Rows(e.RowIndex).Cells(16).Value
                If DataGridView1.Rows(e.RowIndex).Cells(17).Value <> "" Then Altura200 = DataGridView1.Rows(e.RowIndex).Cells(17).Value
                If DataGridView1.Rows(e.RowIndex).Cells(18).Value <> "" Then Altura250 = DataGridView1.Rows(e.RowIndex).Cells(18).Value
                If DataGridView1.Rows(e.RowIndex).Cells(19).Value <> "" Then Altura300 = DataGridView1.Rows(e.RowIndex).Cells(19).Value

                If DataGridView1.Rows(e.RowIndex).Cells(21).Value <> "" Then My.Forms.Form2.Energia0.Text = DataGridView1.Rows(e.RowIndex).Cells(21).Value
                If DataGridView1.Rows(e.RowIndex).Cells(22).Value <> "" Then My.Forms.Form2.Energia50.Text = DataGridView1.Rows(e.RowIndex).Cells(22).Value
                If DataGridView1.Rows(e.RowIndex).Cells(23).Value <> "" Then My.Forms.Form2.Energia100.Text = DataGridView1.Rows(e.RowIndex).Cells(23).Value
                If DataGridView1.Rows(e.RowIndex).Cells(24).Value <> "" Then My.Forms.Form2.Energia150.Text = DataGridView1.Rows(e.RowIndex).Cells(24).Value
                If DataGridView1.Rows(e.RowIndex).Cells(25).Value <> "" Then My.Forms.Form2.Energia200.Text = DataGridView1.Rows(e.RowIndex).Cells(25).Value
                If DataGridView1.Rows(e.RowIndex).Cells(26).Value <> "" Then My.Forms.Form2.Energia250.Text = DataGridView1.Rows(e.RowIndex).Cells(26).Value
                If DataGridView1.Rows(e.RowIndex).Cells(27).Value <> "" Then My.Forms.Form2.Energia300.Text = DataGridView1.Rows(e.RowIndex).Cells(27).Value

                ' DSeccional is parsed from the box once the cell has been copied there; an empty
                ' DS cell leaves both the box and DSeccional as they were.
                If DataGridView1.Rows(e.RowIndex).Cells(28).Value <> "" Then
                    My.Forms.Form2.DS.Text = DataGridView1.Rows(e.RowIndex).Cells(28).Value
                    DSeccional = CDbl(My.Forms.Form2.DS.Text)
                End If


                ' These run only after all the shared values above have been set, and they come
                ' before CalculoVuelo and CalculoAdelanto.
                My.Forms.Form2.VelocidadesLeidas()
                My.Forms.Form2.AltVisorLeida()
                My.Forms.Form2.AlturasLeidas()

                My.Forms.Form2.CalculoVuelo()
                My.Forms.Form2.CalculoAdelanto()
            End If
        End If

        'PULSADO(VOLVIENDO A PULSAR) SOBRE LA CÉLULA RELATIVA AL CATUCHO ELEGIDO, ****ok
        'CONSEGUIMOS QUE LAS COORDENADAS DEL DIBUJO DEL VISOR APAREZCAN
        'SITUADA EN SU SITIO ORIGINAL, EN ALGUNOS CASOS, LAS COORDENADAS SE
        'CORREN UNOS PIXELS HACIA LA DERECHA. CUELGA EL PROGRAMA.
        '*****************************************************************************
        My.Forms.Form2.Dibujo_Adelanto()
        '*****************************************************************************

        My.Forms.Form2.PrimerCero.Text = ""
        ' Both zero-distance boxes, PrimerCero just above and this one, start empty for every
        ' cartridge chosen.
        My.Forms.Form2.SegundoCero.Text = ""

        ' Form2 is shown on every path that gets this far, including a row with Vo but no V50,
        ' where only the index is passed; a cancelled manual entry left the handler earlier and
        ' shows nothing.
        My.Forms.Form2.Focus()
        My.Forms.Form2.Show()

    End Sub

    ''' <summary>
    ''' Each header gets its row's index as text, from "0" to "1839". The click handler adds 1 to
    ''' reach Cañon's 1-based entries, so header "41" selects Cañon(42), which belongs to the table
    ''' row copied into grid row 41.
    ''' </summary>
    Private Sub PopulateRows()
        Dim number As String
        For Each Row As DataGridViewRow In DataGridView1.Rows
            number = Row.Index
            Row.HeaderCell.Value = number
        Next
        ' The header column is widened to fit the longest number, "1839".
        DataGridView1.AutoResizeRowHeadersWidth( _
            DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)
    End Sub

    ''' <summary>
    ''' The button's TabIndex is the number of controls already in ListaCartuchos, so buttons tab in
    ''' the order they are added; with a label and one button already there, the next button gets 2.
    ''' </summary>
    Private Sub AddButton(ByVal button As Button, ByVal buttonLabel As String)
        button.Text = buttonLabel
        'Set the AutoSize property to True so that the button
        'automatically resizes to accommodate the button's text.
        button.AutoSize = True
        button.TabIndex = Me.ListaCartuchos.Controls.Count
        Me.ListaCartuchos.Controls.Add(button)
    End Sub

    ''' <summary>
    ''' The caller's variable is flipped in place through ByRef; the function's own return value is
    ''' never assigned, so it is False.
    ''' </summary>
    Private Shared Function Toggle(ByRef toggleThis As Boolean) As Boolean
        toggleThis = Not toggleThis
    End Function

    Private Sub SALIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALIR.Click
        ' Only Form7 closes; Form2 and any other open forms stay as they are.
        Me.Close()
    End Sub

    Private Sub Filtro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filtro.Click
        ' Shows the default Form9 instance, which the help text describes as the filter by full or
        ' partial cartridge name.
        My.Forms.Form9.Show()
    End Sub

    Private Sub COMPARACION_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPARACION.Click
        ' The comparison steps only start here: the instructions appear and Form2's COMPARAR1
        ' button is shown in yellow and blue, and saving the first cartridge is left to that
        ' button on Form2.
        Label69.Visible = True
        Label69.Text = "Elija el PRIMER cartucho para comparar. En la pantalla principal, pónga los parámetros de elevación que desee y pulse el botón de -GUARDAR EL PRIMER CARTUCHO PARA COMPARACIÓN-."
        My.Forms.Form2.COMPARAR1.Visible = True
        My.Forms.Form2.COMPARAR1.BackColor = System.Drawing.Color.Yellow
        My.Forms.Form2.COMPARAR1.ForeColor = System.Drawing.Color.Blue
        My.Forms.Form2.COMPARAR1.Text = "Guardar PRIMER cartucho para su comparación"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first Show runs the form's Load, and the Hide right after keeps the form out of
        ' sight.
        My.Forms.ImpresoraMetricos.Show()
        My.Forms.ImpresoraMetricos.Hide()

    End Sub
End Class
