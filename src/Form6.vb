Imports System
Imports System.Windows.Forms
Imports System.Drawing


Public Class Form6
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ListaCartuchos As System.Windows.Forms.FlowLayoutPanel
    Private startingSize As Size

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddDirections()

        ' Grid setup is deferred to the Load event, so it runs after InitializeComponent has
        ' created the designer controls.
        AddHandler Load, AddressOf InitializeDataGridView
    End Sub
    'Para que no me rechine la compilación
    Private Sub AddDirections()

    End Sub

    ''' <summary>
    ''' This entry point runs the cartridge list on its own as the application's main form.
    ''' </summary>
    Shared Sub Main()
        Application.Run(New Form6())
    End Sub


    ''' <summary>
    ''' Load handler: creates the grid in the room left of the buttons and the help text, then fills it.
    ''' </summary>
    Private Sub InitializeDataGridView(ByVal sender As Object, ByVal e As EventArgs)
        DataGridView1 = New RejillaCartuchos()
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.Location = New Point(12, 12)
        DataGridView1.Size = New Size(Label1.Left - 24, ClientSize.Height - 24)
        Me.Controls.Add(DataGridView1)
        AddColumns()
        PopulateRows()
    End Sub

    Private Sub AddColumns()
        ' Número de columnas y de filas.
        DataGridView1.ColumnCount = 29
        ' This must stay equal to the upper bound of the loop below plus one. The loop writes to
        ' Rows(850), so fewer rows would make it fail.
        DataGridView1.RowCount = 851
        ' Add column header, modify the column header style.
        DataGridView1.ColumnHeadersVisible = True

        ' Modify the column header style.
        Dim columnHeaderStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        columnHeaderStyle2.BackColor = Color.Aqua
        columnHeaderStyle2.Font = New Font("Verdana", 8, FontStyle.Bold)
        DataGridView1.ColumnHeadersDefaultCellStyle = columnHeaderStyle2


        'Establecemos los anchos de columnas

        DataGridView1.Columns(0).Width = 55
        DataGridView1.Columns(1).Width = 55
        ' Column 2 holds the maker and cartridge name, so it is wider than the numeric columns.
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

        'Añadimos los literales a las cabeceras de las columnas
        DataGridView1.Columns(0).Name = "inch C"
        DataGridView1.Columns(1).Name = "Cal mm"
        DataGridView1.Columns(2).Name = "Fabricante y Cartucho"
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

        For i As Integer = 0 To 850
            For j As Integer = 1 To 29
                ' DatosInglesesDesmenuzados is read from index 1 in both dimensions while the grid
                ' counts from 0. For example, grid row 0, cell 0 takes (1, 1), and grid row 850,
                ' cell 28 takes (851, 29).
                DataGridView1.Rows(i).Cells(j - 1).Value = DatosInglesesDesmenuzados(i + 1, j)
            Next
        Next

        Dim saltoLinea As String = Environment.NewLine
        ' The help text explains that clicking a column header sorts by that column, which relies
        ' on the SortCompare handler.
        Label1.Text = "Para ordenar los cartuchos" & saltoLinea & "por algún criterio" & _
            saltoLinea & "por ejemplo: " & saltoLinea & "mayor velocidad inicial," & saltoLinea & _
            "mejor Coeficiente Balístico" & saltoLinea & "etc." & saltoLinea & "pulse en la cabecera" & _
            saltoLinea & "de la columna deseada." & saltoLinea & saltoLinea & "Para cerrar esta ventana," & _
            saltoLinea & "pulse el botón SALIR."
    End Sub


    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare

        ' Values that both read as numbers are compared as Doubles, so "9" comes before "10". A
        ' plain text comparison would put "10" first.
        If IsNumeric(e.CellValue1) And IsNumeric(e.CellValue2) Then
            If (Double.Parse(e.CellValue1) > Double.Parse(e.CellValue2)) Then
                e.SortResult = 1
            ElseIf (Double.Parse(e.CellValue1) < Double.Parse(e.CellValue2)) Then
                e.SortResult = -1
            Else
                e.SortResult = 0
            End If
        Else
            ' This handles the case where at least one value is not numeric, for example an empty
            ' cell or a name.
            e.SortResult = CompareEx(e.CellValue1, e.CellValue2)
        End If
        ' Marking the event handled makes the grid use SortResult instead of its own comparison.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' This orders numbers before text and orders text by String.Compare. Equal values give 0, and
    ''' so does any exception raised while comparing.
    ''' </summary>
    Private Function CompareEx(ByVal s1 As Object, ByVal s2 As Object) As Integer
        Try
            'LE PASO VALORES STRING
            Dim str1 As String = s1
            Dim str2 As String = s2
            ' HAGO QUE SIRVA TAMBIEN PARA COMPARAR SIN REPETICIONES
            If (s1 = s2) Then Return 0
            Dim a As Boolean = IsNumeric(str1)
            Dim b As Boolean = IsNumeric(str2)
            'SI ES UNA COMPARACION ENTRE NUMEROS
            If a And b Then
                If (Double.Parse(s1) > Double.Parse(s2)) Then
                    Return 1
                ElseIf (Double.Parse(s1) < Double.Parse(s2)) Then
                    Return -1
                Else
                    Return 0
                End If
                'SI ES UNA COMPARACION ENTRE NUMEROS Y CADENAS
            ElseIf a And Not b Then
                ' A numeric value always sorts ahead of a non-numeric one in ascending order, so
                ' empty cells go after all the numbers.
                Return -1
            ElseIf Not a And b Then
                Return 1
            Else
                'SI LO QUE SE COMPARA ES CADENAS
                Return String.Compare(str1, str2)
            End If
        Catch ex As Exception
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' This runs only for clicks on the row header. It loads the chosen cartridge into Form2,
    ''' prompting for values the row does not hold.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick


        ' Se puede seleccionar la fila por clicar en la cabecera
        DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

        ' Obtenemos la fila seleccionada para porcesarla.
        ' OJO. La rutina debe ser llamada solo cuando cargamos el código y no por ejemplo desde VelInicial.

        DataGridView1.Rows(e.RowIndex).Selected = True

        ' The header holds the row's place in the table, which a sort does not change.
        Form2.IndiceGrid.Text = DataGridView1.Rows(e.RowIndex).HeaderCell.Value
        Form2.Label51.Visible = False ' para desactivar el aviso de primera vez.
        Form2.HScrollBar1.Show()    ' Hacemos que se visualice la barra de selección de distancias.

        ' *** Trataremos que se cargue toda la taba con la información del cartucho seleccionado

        Dim a As String = DataGridView1.Rows(e.RowIndex).Cells(6).Value ' Velocidad inicial
        ' Vo and V50 decide the path taken. With no Vo, the user is prompted. With Vo and V50, the
        ' whole row is loaded. With Vo but no V50, neither the prompt nor the load below runs.
        If a = "" Then ' Si no está informada:
            TodoLeido = False
            VelIniLeida = False
        Else 'Si lo está a añadimos el resto de la información que en caso de estar vacía
            'siempre contendrá ""
            VelIniLeida = True
            'TENER EN CUENTA QUE OBLIGAMOS A LA EXISTENCIA DE VELOCIDADES EN LOS PUNTOS 50 Y 100
            a = DataGridView1.Rows(e.RowIndex).Cells(7).Value ' Velocidad a los 50 metros
            If a = "" Then
                TodoLeido = False ' por ello si no hay VI de 50 avisamos de que no hay todo leido
            Else
                TodoLeido = True
            End If
        End If 'Fin de si hay VI
        'nos preguntará la vel inicial y la altura del visor antes de leer los valores mínimos exigidos
        'CASO 1: no está leído VI
        If VelIniLeida = False Then
            ' Nó tenemos información de velocidad inicial, solamente de que el cartucho
            ' está seleccionado.
            ' Necesitamos la velocidad inicial rogándole al usuario que teclee una
            ' estimación.

            ' Recuperamos la vel inicial directamente oor si acaso luego la necesitará el programa
            ' mientras no sea leida de los datos almacenados
            ' A cancelled, empty or non-numeric answer ends the choice here.
            Dim Respuesta As String = InputBox("¿Velocidad inicial: ?")
            If Not IsNumeric(Respuesta) Then Exit Sub
            Vini = Respuesta
            ' Solicitando datos de la Altura al Visor
            Respuesta = InputBox("¿Altura del visor en cm.: ?")
            If Not IsNumeric(Respuesta) Then Exit Sub
            AlturaVisor = Respuesta
            ' AltVisor has to hold the height before CalculoVelocidades runs, as the comment below
            ' notes.
            Form2.AltVisor.Text = AlturaVisor

            Form2.CalculoVelocidades() ' Deberá HABER ALMACENADO AlturaVisor en el label Altvisor
            Form2.CalculoEnergia()
            Form2.CalculoVuelo()
            Form2.CalculoAdelanto()
        End If ' si no está información de velocidad inicial
        ' Sólo nos hace falta comprobar que estén todos los datos de velocidades,
        ' alturas aunque estas últimas sean las de por defecto definidas en
        ' Form2.ModuloAlturasyOtrasVariables()
        '

        If VelIniLeida And TodoLeido Then 'All_read 'Entonces me lo carga todo
            'con los datos leidos en la tabla
            Form2.Calibre.Text = (DataGridView1.Rows(e.RowIndex).Cells(0).Value) ' calibre
            Form2.Titulo.Text = (DataGridView1.Rows(e.RowIndex).Cells(2).Value) 'titulo
            Form2.MasaGrains.Text = (DataGridView1.Rows(e.RowIndex).Cells(3).Value) ' Grains
            Form2.Gramos.Text = (DataGridView1.Rows(e.RowIndex).Cells(4).Value) ' Gramos
            Form2.CBalistico.Text = (DataGridView1.Rows(e.RowIndex).Cells(5).Value) ' CB

            'velocidades (van a mi grid 6 a 19)
            If (DataGridView1.Rows(e.RowIndex).Cells(6).Value = "") Then ' Solicitando velocidad inical, porque no está informada
                ' Nó tenemos información de velocidad inicial, solamente de que el cartucho
                ' está seleccionado. Necesitamos la velocidad inicial rogándole al usuario que
                ' no teclee una estimación de la velocidad inical, lo que traerá consecuencias
                ' en todos los cálculos, si ésta superase al valor real, y sirve para estimación
                ' si fuese inferior al valor real.

                Vini = InputBox("¿Velocidad inicial: ?") ' si es negativo mostrara un warning
                TodoLeido = False
                Form2.CalculoVelocidades() ' Nos debe tener informado el Label CalculoVelocidades
            Else 'Todas las velocidades han sido leidas
                Vini = DataGridView1.Rows(e.RowIndex).Cells(6).Value
                ' Each figure is written only when its cell is not empty. An empty cell leaves it
                ' at 0, or its box empty, not at the last cartridge's.
                Vel50 = 0 : Vel100 = 0 : Vel150 = 0 : Vel200 = 0 : Vel250 = 0 : Vel300 = 0
                Altura50 = 0 : Altura100 = 0 : Altura150 = 0 : Altura200 = 0 : Altura250 = 0 : Altura300 = 0
                Form2.Energia0.Text = "" : Form2.Energia50.Text = "" : Form2.Energia100.Text = "" : Form2.Energia150.Text = "" : Form2.Energia200.Text = "" : Form2.Energia250.Text = "" : Form2.Energia300.Text = ""
                If (DataGridView1.Rows(e.RowIndex).Cells(7).Value) <> "" Then Vel50 = DataGridView1.Rows(e.RowIndex).Cells(7).Value '50
                If (DataGridView1.Rows(e.RowIndex).Cells(8).Value) <> "" Then Vel100 = DataGridView1.Rows(e.RowIndex).Cells(8).Value '100
                If (DataGridView1.Rows(e.RowIndex).Cells(9).Value) <> "" Then Vel150 = DataGridView1.Rows(e.RowIndex).Cells(9).Value '150
                If (DataGridView1.Rows(e.RowIndex).Cells(10).Value) <> "" Then Vel200 = DataGridView1.Rows(e.RowIndex).Cells(10).Value '200
                If (DataGridView1.Rows(e.RowIndex).Cells(11).Value) <> "" Then Vel250 = DataGridView1.Rows(e.RowIndex).Cells(11).Value '250
                If (DataGridView1.Rows(e.RowIndex).Cells(12).Value) <> "" Then Vel300 = DataGridView1.Rows(e.RowIndex).Cells(12).Value '300
                ' Camino del visor
                If (DataGridView1.Rows(e.RowIndex).Cells(13).Value) <> "" Then  ' Altura del visor
                    AlturaVisor = DataGridView1.Rows(e.RowIndex).Cells(13).Value
                    ' This stores the sight height as a positive number whatever sign the table
                    ' uses. For example, -4.5 becomes 4.5.
                    AlturaVisor = System.Math.Abs(AlturaVisor)
                End If

                'Camino de la trayectoria
                ' ==============================
                ' El segundo bucle Elvs50 es el que pone a True TodoLeido
                If (DataGridView1.Rows(e.RowIndex).Cells(14).Value) <> "" Then
                    Altura50 = DataGridView1.Rows(e.RowIndex).Cells(14).Value '50
                    TodoLeido = True
                End If
                If (DataGridView1.Rows(e.RowIndex).Cells(15).Value) <> "" Then Altura100 = DataGridView1.Rows(e.RowIndex).Cells(15).Value '100
                If (DataGridView1.Rows(e.RowIndex).Cells(16).Value) <> "" Then Altura150 = DataGridView1.Rows(e.RowIndex).Cells(16).Value '150
                If (DataGridView1.Rows(e.RowIndex).Cells(17).Value) <> "" Then Altura200 = DataGridView1.Rows(e.RowIndex).Cells(17).Value '200
                If (DataGridView1.Rows(e.RowIndex).Cells(18).Value) <> "" Then Altura250 = DataGridView1.Rows(e.RowIndex).Cells(18).Value '250
                If (DataGridView1.Rows(e.RowIndex).Cells(19).Value) <> "" Then Altura300 = DataGridView1.Rows(e.RowIndex).Cells(19).Value '300

                'Energia
                If (DataGridView1.Rows(e.RowIndex).Cells(21).Value) <> "" Then Form2.Energia0.Text = DataGridView1.Rows(e.RowIndex).Cells(21).Value '0
                If (DataGridView1.Rows(e.RowIndex).Cells(22).Value) <> "" Then Form2.Energia50.Text = DataGridView1.Rows(e.RowIndex).Cells(22).Value '50
                If (DataGridView1.Rows(e.RowIndex).Cells(23).Value) <> "" Then Form2.Energia100.Text = DataGridView1.Rows(e.RowIndex).Cells(23).Value
                If (DataGridView1.Rows(e.RowIndex).Cells(24).Value) <> "" Then Form2.Energia150.Text = DataGridView1.Rows(e.RowIndex).Cells(24).Value
                If (DataGridView1.Rows(e.RowIndex).Cells(25).Value) <> "" Then Form2.Energia200.Text = DataGridView1.Rows(e.RowIndex).Cells(25).Value
                If (DataGridView1.Rows(e.RowIndex).Cells(26).Value) <> "" Then Form2.Energia250.Text = DataGridView1.Rows(e.RowIndex).Cells(26).Value
                If (DataGridView1.Rows(e.RowIndex).Cells(27).Value) <> "" Then Form2.Energia300.Text = DataGridView1.Rows(e.RowIndex).Cells(27).Value '300

                'Diámetro seccional
                If (DataGridView1.Rows(e.RowIndex).Cells(28).Value) <> "" Then
                    Form2.DS.Text = DataGridView1.Rows(e.RowIndex).Cells(28).Value
                    ' DSeccional is taken from the label after it has been set, so both hold the
                    ' same text.
                    DSeccional = Form2.DS.Text

                End If

                ' Tenemos que llamar a los métodos que llevan a cabo las mediciones. Como tendremos
                ' ya todos los valores leidos de los datos almacenados a través de la variable de
                ' estado TodoLeido = True
                ' Ahora tambiém debereos tener cargadas las velocidades en las variables de
                ' VelocidadesLeida (Vel50 a Vel300) por ello tenemos que informar de estado de
                ' velocidades leidas o no.
                Form2.VelocidadesLeidas()

                Form2.AltVisorLeida()

                ' Las alturas no son las de modo predefinido
                Form2.AlturasLeidas()

                ' Y ya sólo nos queda ir llamando a los procedemientos de calculo de vuelo y
                ' adelanto según procede.

                Form2.CalculoVuelo()
                Form2.CalculoAdelanto()
            End If  'SI TODO LEIDO
        End If ' SI TODO LEIDO O LO QUE LEI DE ALTURAS O LO QUE NO ME BASTA CON VEL INI
        'Para colocar en OK el control de adelanto
        Form2.Dibujo_Adelanto()
        ' Both zero labels are cleared on every selection, whichever branch ran above.
        Form2.PrimerCero.Text = ""
        Form2.SegundoCero.Text = ""

        ' Form2 is brought forward after the load, so the calculator shows the selected cartridge.
        Form2.Focus()
        Form2.Show()

    End Sub

    'PARA PONER NÚMERO A CADA FILAS EN EL GRID
    Private Sub PopulateRows()
        Dim I As String
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' The header shows the zero-based row index, the same number that IndiceGrid receives
            ' for that row.
            I = row.Index
            row.HeaderCell.Value = I
        Next

        ' Then resize the row headers to fit their content.
        DataGridView1.AutoResizeRowHeadersWidth(DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)

    End Sub

    Private Sub AddButton(ByVal button As Button, ByVal buttonLabel As String)
        button.Text = buttonLabel
        button.AutoSize = True
        button.TabIndex = ListaCartuchos.Controls.Count
        ListaCartuchos.Controls.Add(button)
    End Sub

    Private Shared Function Toggle(ByRef toggleThis As Boolean) As Boolean
        toggleThis = Not toggleThis
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing returns to the other open forms, and a cartridge already loaded into Form2 stays
        ' there.
        Me.Close()
    End Sub

    ''' <summary>
    ''' This prints this list through Form14's default instance, which it owns.
    ''' </summary>
    Private Sub Impresora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Impresora.Click
        Form14.Show(Me)
    End Sub
End Class
