''' <summary>
''' Shows the cartridges from Form7's grid whose name in column 2 contains text the user types, and
''' passes the one picked by its row header to Form2. On Load the handler builds a new grid.
''' AddColumns then asks for the text, counts the matches and sizes the grid. Filtrar copies the
''' matching rows in source order, and PopulateRows numbers them. Contador links the two scans: it
''' first holds the match count that sets RowCount, then serves as the write index, so both scans
''' must use the same test. A row header click fills shared ballistic values and Form2's boxes from
''' that row, or asks for speed and sight height when the row has none, then runs Form2's routines
''' and shows it.
''' </summary>
Public Class Form9

    ''' <summary>
    ''' Name of the source row being tested, overwritten on each pass of both scans.
    ''' </summary>
    Public Nombre As String
    ''' <summary>
    ''' Match count after AddColumns' scan, then the next free row during Filtrar; after Filtrar it
    ''' equals RowCount again.
    ''' </summary>
    Public Contador As Integer
    ''' <summary>
    ''' Search text typed by the user, matched without regard to case.
    ''' </summary>
    Public ParteNombre As String
    Public LongParteNombre As Integer
    Private startingSize As Size

    ''' <summary>
    ''' The grid is built in the Load handler rather than here, so the search prompt appears when
    ''' the form is first loaded, not when it is constructed.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler Load, AddressOf InitializeDataGridView
    End Sub

    ''' <summary>
    ''' Starts the message loop with a new Form7 as the main form; the loop ends when that form
    ''' closes.
    ''' </summary>
    Public Shared Sub Main()
        Application.Run(New Form7)
    End Sub

    ''' <summary>
    ''' Load handler: creates the grid in the room left of the buttons, then fills it.
    ''' </summary>
    Private Sub InitializeDataGridView(ByVal sender As Object, ByVal e As EventArgs)
        ' DataGridView1 carries Handles clauses, so assigning a new object here moves the
        ' SortCompare and RowHeaderMouseClick handlers onto this grid.
        DataGridView1 = New RejillaCartuchos()
        ' Without the blank new-row line, the row count is exactly the number of matches, and it
        ' stays 0 when nothing matches.
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.Location = New Point(12, 12)
        ' Leaves a 12-pixel margin on every side: with ListaCartuchos.Left at 700, the width is
        ' 676 and the right edge sits at 688, 12 pixels short of the buttons.
        DataGridView1.Size = New Size(ListaCartuchos.Left - 24, ClientSize.Height - 24)
        Me.Controls.Add(DataGridView1)
        AddColumns()
        ' With no name found there are no rows to number.
        If DataGridView1.Rows.Count > 0 Then PopulateRows()
    End Sub

    Private Sub AddColumns()
        ' Columns are created before RowCount is set further down, because the grid needs columns
        ' before it can take rows. The 29 columns match the 29 cells Filtrar copies.
        DataGridView1.ColumnCount = 29
        ' A cancelled box also returns an empty string. In VB, InStr matches an empty search text
        ' at the start, so an empty answer selects every row whose name is not empty.
        ParteNombre = InputBox("Introduzca su nombre o parte del mismo (por ejemplo: 7,62x65: ")
        ' Lets the short form typed by users match names written as "7mm-08".
        If ParteNombre = "7-08" Then
            ParteNombre = "7mm-08"
        End If

        LongParteNombre = ParteNombre.Length
        Contador = 0
        Dim i As Integer
        ' Scans a fixed 1840 rows of Form7's default-instance grid, so that grid must hold at
        ' least that many rows.
        For i = 0 To 1839
            Nombre = Form7.DataGridView1.Rows.Item(i).Cells(2).Value
            ' Both sides are uppercased, so "mm" matches "7MM-08". An answer of "7,62" matches any
            ' name containing "7,62x65".
            If InStr(1, UCase(Nombre), UCase(ParteNombre), vbBinaryCompare) <> 0 Then
                Contador = Contador + 1
            End If
        Next i

        ' With no matches, RowCount is never set and the grid stays empty. The form is hidden
        ' rather than closed, and the Load handler then skips row numbering.
        If Contador = 0 Then
            MsgBox("No existe ningún cartucho que contenga  " & ParteNombre & "  Cambie el punto por la coma o viceversa")
            Me.Hide()
            Exit Sub
        End If
        'Establecer el número total de filas.
        DataGridView1.RowCount = Contador
        ' Hacer visibles las cabeceras de las columnas.
        DataGridView1.ColumnHeadersVisible = True
        ' Establecer el cuadro de estilo para las celdas de cabecera de las columnas.
        Dim columnHeaderStyle As New DataGridViewCellStyle()
        columnHeaderStyle.BackColor = Color.Aqua
        columnHeaderStyle.Font = New Font("Verdana", 8, FontStyle.Bold)
        DataGridView1.ColumnHeadersDefaultCellStyle = columnHeaderStyle

        ' Anchura de las columnas
        DataGridView1.Columns(0).Width = 55
        DataGridView1.Columns(1).Width = 30
        DataGridView1.Columns(2).Width = 260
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


        'Rotulación de columnas

        DataGridView1.Columns(0).Name = "inch C"
        DataGridView1.Columns(1).Name = "Cal mm"

        Dim titcartucho As String = "Fabricante y Cartucho"
        ' Only this header passes through Module1.MostrarTexto; the other headers are set as
        ' literal text.
        titcartucho = Module1.MostrarTexto(titcartucho)
        DataGridView1.Columns(2).Name = titcartucho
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
        ' Runs after RowCount equals the match count, so every Rows.Item(Contador) written there
        ' already exists.
        Filtrar()
    End Sub
    Private Sub Filtrar()
        ' Restarts at 0 so Contador becomes the destination row. The test below must stay
        ' identical to AddColumns' test, or the writes overrun or underfill the rows created.
        Contador = 0
        Dim i As Integer
        For i = 0 To 1839
            Nombre = Form7.DataGridView1.Rows.Item(i).Cells(2).Value
            If InStr(1, UCase(Nombre), UCase(ParteNombre), vbBinaryCompare) <> 0 Then
                ' Cells are copied by position, so Form7's grid must use the same 29-column
                ' layout. Matches keep their source order.
                DataGridView1.Rows.Item(Contador).Cells(0).Value = Form7.DataGridView1.Rows.Item(i).Cells(0).Value
                DataGridView1.Rows.Item(Contador).Cells(1).Value = Form7.DataGridView1.Rows.Item(i).Cells(1).Value
                DataGridView1.Rows.Item(Contador).Cells(2).Value = Form7.DataGridView1.Rows.Item(i).Cells(2).Value
                DataGridView1.Rows.Item(Contador).Cells(3).Value = Form7.DataGridView1.Rows.Item(i).Cells(3).Value
                DataGridView1.Rows.Item(Contador).Cells(4).Value = Form7.DataGridView1.Rows.Item(i).Cells(4).Value
                DataGridView1.Rows.Item(Contador).Cells(5).Value = Form7.DataGridView1.Rows.Item(i).Cells(5).Value
                DataGridView1.Rows.Item(Contador).Cells(6).Value = Form7.DataGridView1.Rows.Item(i).Cells(6).Value
                DataGridView1.Rows.Item(Contador).Cells(7).Value = Form7.DataGridView1.Rows.Item(i).Cells(7).Value
                DataGridView1.Rows.Item(Contador).Cells(8).Value = Form7.DataGridView1.Rows.Item(i).Cells(8).Value
                DataGridView1.Rows.Item(Contador).Cells(9).Value = Form7.DataGridView1.Rows.Item(i).Cells(9).Value
                DataGridView1.Rows.Item(Contador).Cells(10).Value = Form7.DataGridView1.Rows.Item(i).Cells(10).Value
                DataGridView1.Rows.Item(Contador).Cells(11).Value = Form7.DataGridView1.Rows.Item(i).Cells(11).Value
                DataGridView1.Rows.Item(Contador).Cells(12).Value = Form7.DataGridView1.Rows.Item(i).Cells(12).Value
                DataGridView1.Rows.Item(Contador).Cells(13).Value = Form7.DataGridView1.Rows.Item(i).Cells(13).Value
                DataGridView1.Rows.Item(Contador).Cells(14).Value = Form7.DataGridView1.Rows.Item(i).Cells(14).Value
                DataGridView1.Rows.Item(Contador).Cells(15).Value = Form7.DataGridView1.Rows.Item(i).Cells(15).Value
                DataGridView1.Rows.Item(Contador).Cells(16).Value = Form7.DataGridView1.Rows.Item(i).Cells(16).Value
                DataGridView1.Rows.Item(Contador).Cells(17).Value = Form7.DataGridView1.Rows.Item(i).Cells(17).Value
                DataGridView1.Rows.Item(Contador).Cells(18).Value = Form7.DataGridView1.Rows.Item(i).Cells(18).Value
                DataGridView1.Rows.Item(Contador).Cells(19).Value = Form7.DataGridView1.Rows.Item(i).Cells(19).Value
                DataGridView1.Rows.Item(Contador).Cells(20).Value = Form7.DataGridView1.Rows.Item(i).Cells(20).Value
                DataGridView1.Rows.Item(Contador).Cells(21).Value = Form7.DataGridView1.Rows.Item(i).Cells(21).Value
                DataGridView1.Rows.Item(Contador).Cells(22).Value = Form7.DataGridView1.Rows.Item(i).Cells(22).Value
                DataGridView1.Rows.Item(Contador).Cells(23).Value = Form7.DataGridView1.Rows.Item(i).Cells(23).Value
                DataGridView1.Rows.Item(Contador).Cells(24).Value = Form7.DataGridView1.Rows.Item(i).Cells(24).Value
                DataGridView1.Rows.Item(Contador).Cells(25).Value = Form7.DataGridView1.Rows.Item(i).Cells(25).Value
                DataGridView1.Rows.Item(Contador).Cells(26).Value = Form7.DataGridView1.Rows.Item(i).Cells(26).Value
                DataGridView1.Rows.Item(Contador).Cells(27).Value = Form7.DataGridView1.Rows.Item(i).Cells(27).Value
                DataGridView1.Rows.Item(Contador).Cells(28).Value = Form7.DataGridView1.Rows.Item(i).Cells(28).Value

                Contador = Contador + 1
            End If

        Next i
        ' Reached only when at least one row matched, since the zero-match path hides the form and
        ' returns earlier.
        Me.Show()
    End Sub
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        ' Setting Handled makes the grid use CompareEx's result instead of its own comparison.
        e.SortResult = CompareEx(e.CellValue1, e.CellValue2)

        e.Handled = True

    End Sub
    ''' <summary>
    ''' Orders numeric cells by value and places them before non-numeric ones; two non-numeric cells
    ''' fall back to string order. Any exception lands in the empty Catch, and the function then
    ''' returns 0, which treats the pair as equal.
    ''' </summary>
    Private Function CompareEx(ByVal s1 As Object, ByVal s2 As Object) As Integer
        Try
            Dim str1 As String = CStr(s1)
            Dim str2 As String = CStr(s2)

            If s1 = s2 Then
                Return 0
            End If

            Dim num1 As Boolean = IsNumeric(str1)
            Dim num2 As Boolean = IsNumeric(str2)

            ' "30" against "270" gives -1 here, while a string comparison would put "270" first.
            If (num1 And num2) Then

                If Double.Parse(s1) > Double.Parse(s2) Then
                    Return 1
                ElseIf Double.Parse(s1) < Double.Parse(s2) Then
                    Return -1
                Else
                    Return 0
                End If

            ElseIf (num1 And Not num2) Then
                Return -1
            ElseIf (Not num1 And num2) Then
                Return 1
            End If

            ' Culture-aware string comparison, reached only when neither value is numeric.
            Return [String].Compare(CStr(s1), CStr(s2))
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' The flags set below come from cell 6 (Vo) and cell 7 (V50). They choose one of three paths.
    ''' With no Vo, the user is asked for speed and sight height. With both Vo and V50, every value
    ''' is read from the row. With Vo but no V50, both blocks are skipped and Form2 is only redrawn
    ''' and shown.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick

        DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
        DataGridView1.Rows(e.RowIndex).Selected = True
        ' Index equals e.RowIndex, the row's current position in the grid, which changes after a
        ' sort.
        Form2.IndiceGrid.Text = DataGridView1.Rows(e.RowIndex).Index
        Form2.Label51.Visible = False
        Form2.HScrollBar1.Show()

        Dim textparaleer As String
        ' Empty cells, and cells whose Value is Nothing, compare equal to "" in VB, so both count
        ' as not read.
        textparaleer = DataGridView1.Rows(e.RowIndex).Cells(6).Value

        If textparaleer = "" Then
            TodoLeido = False
            VelIniLeida = False
        Else
            VelIniLeida = True
            textparaleer = DataGridView1.Rows(e.RowIndex).Cells(7).Value

            If textparaleer = "" Then
                TodoLeido = False
            Else
                TodoLeido = True
            End If

        End If

        ' Runs only when the row has no initial speed. The two answers go into shared variables
        ' before Form2's calculations run.
        If VelIniLeida = False Then
            ' A cancelled, empty or non-numeric answer ends the choice here.
            Dim Respuesta As String = InputBox("¿Velocidad inicial: ?")
            If Not IsNumeric(Respuesta) Then Exit Sub
            Vini = Respuesta
            Respuesta = InputBox("¿Altura del visor en cm.: ?")
            If Not IsNumeric(Respuesta) Then Exit Sub
            AlturaVisor = Respuesta
            Form2.AltVisor.Text = AlturaVisor
            Form2.CalculoVelocidades()
            Form2.CalculoEnergia()
            Form2.CalculoVuelo()
            Form2.CalculoAdelanto()
        End If

        If VelIniLeida And TodoLeido Then

            Form2.Calibre.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value

            Form2.Titulo.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value 'Fabricante y cartucho

            Form2.MasaGrains.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
            Form2.Gramos.Text = DataGridView1.Rows(e.RowIndex).Cells(4).Value
            Form2.CBalistico.Text = DataGridView1.Rows(e.RowIndex).Cells(5).Value

            If DataGridView1.Rows(e.RowIndex).Cells(6).Value = "" Then
                Vini = InputBox("¿Velocidad inicial: ?")
                TodoLeido = False
                Form2.CalculoVelocidades()

            Else
                ' Each value below is copied only when its cell is non-empty. An empty cell leaves
                ' a speed, height or energy at 0, or its box empty, not at the last cartridge's.
                Vini = DataGridView1.Rows(e.RowIndex).Cells(6).Value
                Vel50 = 0 : Vel100 = 0 : Vel150 = 0 : Vel200 = 0 : Vel250 = 0 : Vel300 = 0
                Altura50 = 0 : Altura100 = 0 : Altura150 = 0 : Altura200 = 0 : Altura250 = 0 : Altura300 = 0
                Form2.Energia0.Text = "" : Form2.Energia50.Text = "" : Form2.Energia100.Text = "" : Form2.Energia150.Text = "" : Form2.Energia200.Text = "" : Form2.Energia250.Text = "" : Form2.Energia300.Text = ""
                If DataGridView1.Rows(e.RowIndex).Cells(7).Value <> "" Then
                    Vel50 = DataGridView1.Rows(e.RowIndex).Cells(7).Value
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(8).Value <> "" Then

                    Vel100 = DataGridView1.Rows(e.RowIndex).Cells(8).Value
                End If

                If DataGridView1.Rows(e.RowIndex).Cells(9).Value <> "" Then

                    Vel150 = DataGridView1.Rows(e.RowIndex).Cells(9).Value
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(10).Value <> "" Then

                    Vel200 = DataGridView1.Rows(e.RowIndex).Cells(10).Value
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(11).Value <> "" Then

                    Vel250 = DataGridView1.Rows(e.RowIndex).Cells(11).Value
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(12).Value <> "" Then

                    Vel300 = DataGridView1.Rows(e.RowIndex).Cells(12).Value
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(13).Value <> "" Then

                    ' Math.Abs turns a stored sight height of -4 into 4, so the sign in the cell
                    ' does not matter.
                    AlturaVisor = DataGridView1.Rows(e.RowIndex).Cells(13).Value
                    AlturaVisor = Math.Abs(AlturaVisor)
                End If

                If DataGridView1.Rows(e.RowIndex).Cells(14).Value <> "" Then

                    Altura50 = DataGridView1.Rows(e.RowIndex).Cells(14).Value
                    TodoLeido = True


                End If
                If DataGridView1.Rows(e.RowIndex).Cells(15).Value <> "" Then
                    Altura100 = DataGridView1.Rows(e.RowIndex).Cells(15).Value
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(16).Value <> "" Then
                    Altura150 = DataGridView1.Rows(e.RowIndex).Cells(16).Value
                End If
                If DataGridView1.Rows(e.RowIndex).Cells(17).Value <> "" Then
                    Altura200 = DataGridView1.Rows(e.RowIndex).Cells(17).Value
                End If

                If DataGridView1.Rows(e.RowIndex).Cells(18).Value <> "" Then
                    Altura250 = DataGridView1.Rows(e.RowIndex).Cells(18).Value

                End If
                If DataGridView1.Rows(e.RowIndex).Cells(19).Value <> "" Then

                    Altura300 = DataGridView1.Rows(e.RowIndex).Cells(19).Value

                End If


                ' Cell 20 ("IN") is not read on this path.
                If DataGridView1.Rows(e.RowIndex).Cells(21).Value <> "" Then

                    Form2.Energia0.Text = DataGridView1.Rows(e.RowIndex).Cells(21).Value

                End If
                If DataGridView1.Rows(e.RowIndex).Cells(22).Value <> "" Then

                    Form2.Energia50.Text = DataGridView1.Rows(e.RowIndex).Cells(22).Value

                End If
                If DataGridView1.Rows(e.RowIndex).Cells(23).Value <> "" Then

                    Form2.Energia100.Text = DataGridView1.Rows(e.RowIndex).Cells(23).Value

                End If
                If DataGridView1.Rows(e.RowIndex).Cells(24).Value <> "" Then

                    Form2.Energia150.Text = DataGridView1.Rows(e.RowIndex).Cells(24).Value

                End If
                If DataGridView1.Rows(e.RowIndex).Cells(25).Value <> "" Then

                    Form2.Energia200.Text = DataGridView1.Rows(e.RowIndex).Cells(25).Value

                End If
                If DataGridView1.Rows(e.RowIndex).Cells(26).Value <> "" Then

                    Form2.Energia250.Text = DataGridView1.Rows(e.RowIndex).Cells(26).Value

                End If

                If DataGridView1.Rows(e.RowIndex).Cells(27).Value <> "" Then

                    Form2.Energia300.Text = DataGridView1.Rows(e.RowIndex).Cells(27).Value

                End If
                ' DS and AlturaVisor are not cleared above, so an empty cell keeps the previous
                ' cartridge's value in Form2.DS, DSeccional and AlturaVisor.
                If DataGridView1.Rows(e.RowIndex).Cells(28).Value <> "" Then

                    Form2.DS.Text = DataGridView1.Rows(e.RowIndex).Cells(28).Value 'DS
                    DSeccional = Form2.DS.Text 'Variable en Module para cambio en UNIDADES

                End If
                ' Runs only after every shared value for this row has been assigned, so each Form2
                ' routine sees the new cartridge and not a mix with the old one.
                Form2.VelocidadesLeidas()
                Form2.AltVisorLeida()
                Form2.AlturasLeidas()
                Form2.CalculoVuelo()
                Form2.CalculoAdelanto()

            End If
        End If
        ' Runs on every path that gets this far, including the Vo-without-V50 case. Only a
        ' non-numeric answer to the prompts returns before this point.
        Form2.Dibujo_Adelanto()
        ' Both zero boxes are emptied, so nothing from the previous cartridge is shown for them.
        Form2.PrimerCero.Text = ""
        Form2.SegundoCero.Text = ""
        Form2.Focus()
        Form2.Show()

    End Sub

    Private Sub PopulateRows()
        Dim s As String
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' The header shows the row's index at numbering time. Header cells belong to their
            ' rows, so after a sort the numbers move with the rows and no longer match their
            ' positions.
            s = row.Index
            row.HeaderCell.Value = s
        Next
        ' Widens the header column to fit the longest number, for example four digits when there
        ' are more than 1000 matches.
        DataGridView1.AutoResizeRowHeadersWidth(DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)
    End Sub
    Private Sub AddButton(ByVal button As Button, ByVal buttonLabel As String)
        button.Text = buttonLabel
        button.AutoSize = True
        ' Using the current control count as the tab index puts each new button after those
        ' already in ListaCartuchos.
        button.TabIndex = ListaCartuchos.Controls.Count
        ListaCartuchos.Controls.Add(button)

    End Sub
    ''' <summary>
    ''' ByRef makes the flip change the caller's variable in place.
    ''' </summary>
    Private Shared Function Toggle(ByRef toggleThis As Boolean) As Boolean
        toggleThis = Not toggleThis
    End Function

    Private Sub Imprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Imprimir.Click
        ' Passing Me makes this form the owner, so Form14 stays in front of it and closes with it.
        Form14.Show(Me)
    End Sub

    Private Sub SALIR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SALIR.Click
        Me.Close()

    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Label1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Label1.Click

    End Sub
End Class
