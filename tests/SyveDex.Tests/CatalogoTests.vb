Imports System.Linq
Imports SyveDex

''' <summary>
''' Tests of the cartridge lists: loading, sending a row to the calculator, sorting, filtering, the
''' English system and agreement of the stored figures.
''' </summary>
Public Class CatalogoTests
    ''' <summary>
    ''' Metric names are padded with spaces to 81 characters by MostrarTexto, so names are trimmed
    ''' before they are compared.
    ''' </summary>
    Private Shared Function Nombre(ByVal Fila As DataGridViewRow) As String
        Return Trim(Fila.Cells(2).Value)
    End Function

    <Fact>
    Public Sub CartuchosComercialesAbreLaListaMetrica()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Dim Lista As Form7 = Global.SyveDex.My.MyProject.Forms.Form7
                    Assert.True(Lista.Visible)
                    Assert.True(Calc.Wiki.Visible)
                    Assert.Equal("308 WIN 150 gr SP", Nombre(Lista.DataGridView1.Rows(4)))
                    ' Only 12 rows carry a name; any other row is blank.
                    Assert.Equal(12, Lista.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(f) Nombre(f) <> ""))
                End Sub)
    End Sub

    <Fact>
    Public Sub UnaCabeceraDeFilaLlevaElCartuchoALaCalculadora()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, 4)
                    Assert.Equal("308 WIN 150 gr SP", Trim(Calc.Titulo.Text))
                    Assert.Equal({"0,308", "150", "9,7", "0,4", "610", "3,8"}, {Calc.Calibre.Text, Calc.MasaGrains.Text, Calc.Gramos.Text, Calc.CBalistico.Text, Calc.LCañon.Text, Calc.AltVisor.Text})
                    Assert.Equal({"860", "823", "642"}, {Calc.Velocidad0.Text, Calc.Velocidad50.Text, Calc.Velocidad300.Text})
                    ' Muzzle energy is 0,00972 kg × 860² / 2 = 3594 J.
                    Assert.Equal({"3594", "2005"}, {Calc.Energia0.Text, Calc.Energia300.Text})
                    ' These fit distance over the mean speed: 50 / ((860 + 823) / 2) = 0,059.
                    Assert.Equal({"0,059", "0,399"}, {Calc.Vuelo50.Text, Calc.Vuelo300.Text})
                    Assert.Equal({"3,4", "6,8", "-29,4"}, {Calc.Alt50.Text, Calc.Alt100.Text, Calc.Alt300.Text})
                    Assert.Equal({"0", "8", "399"}, {Calc.Adelanto36_0.Text, Calc.Adelanto5_50.Text, Calc.Adelanto36_300.Text})
                    Assert.True(Calc.HScrollBar1.Visible)
                    ' A row without Vo whose prompt is cancelled sends nothing.
                    Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, 20)
                    Assert.Equal({"308 WIN 150 gr SP", "860"}, {Trim(Calc.Titulo.Text), Calc.Velocidad0.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub UnaColumnaNumericaSeOrdenaComoNumeros()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Dim Rejilla As DataGridView = Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1
                    ' Row index -1 addresses the column header, so this sorts by column 3, the
                    ' weight.
                    Gui.ClicCabecera(Rejilla, -1, 3)
                    Dim Pesos = Rejilla.Rows.Cast(Of DataGridViewRow)().Take(13).Select(Function(f) CStr(f.Cells(3).Value)).ToList()
                    ' 100 grains sorts before 130, which text order would not do against 1xx only; 286 is last.
                    Assert.Equal({"100", "130", "150"}, Pesos.Take(3))
                    Assert.Equal("286", Pesos(11))
                    ' The blank row sorts after every figure.
                    Assert.True(Pesos(12) = "")

                    ' Decimals less than 1 apart are in order too, both ways.
                    Dim Coeficientes As String() = {"0,35", "0,36", "0,38", "0,4", "0,4", "0,405", "0,436", "0,45", "0,45", "0,45", "0,45", "0,48"}
                    ' A first click on column 5, the BC, sorts it in ascending order.
                    Gui.ClicCabecera(Rejilla, -1, 5)
                    Assert.Equal(Coeficientes, Rejilla.Rows.Cast(Of DataGridViewRow)().Take(12).Select(Function(f) CStr(f.Cells(5).Value)))
                    ' A sorted row keeps its catalogue index, and with it its barrel (none for row 7).
                    Gui.ClicCabecera(Rejilla, Rejilla.Rows.Cast(Of DataGridViewRow)().First(Function(f) Nombre(f) = "30-06 150 gr SP").Index)
                    ' IndiceGrid still gives the catalogue index 7, whatever the row's place after
                    ' sorting.
                    Assert.Equal({"30-06 150 gr SP", "7", ""}, {Trim(Calc.Titulo.Text), Calc.IndiceGrid.Text, Calc.LCañon.Text})
                    ' A second click on the same column turns the order to descending.
                    Gui.ClicCabecera(Rejilla, -1, 5)
                    ' Blanks are filtered out, as only the figures' order is checked here.
                    Assert.Equal(Coeficientes.Reverse(), Rejilla.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CStr(f.Cells(5).Value)).Where(Function(v) v <> ""))
                End Sub)
    End Sub

    <Fact>
    Public Sub ElFiltroListaLosCartuchosQueContienenElNombre()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    ' The queued "308" answers the filter's prompt. Form9 lists the matches in
                    ' catalogue order.
                    Gui.Respuestas.Enqueue("308")
                    Global.SyveDex.My.MyProject.Forms.Form7.Filtro.PerformClick()
                    Dim Filtrados As DataGridView = Global.SyveDex.My.MyProject.Forms.Form9.DataGridView1
                    Assert.Equal({"308 WIN 150 gr SP", "308 WIN 165 gr BTSP", "308 WIN 180 gr SP"}, Filtrados.Rows.Cast(Of DataGridViewRow)().Select(Function(f) Nombre(f)))
                    ' Row 2 of the filtered grid is the 180 gr cartridge, whose Vo is 790.
                    Gui.ClicCabecera(Filtrados, 2)
                    Assert.Equal("308 WIN 180 gr SP", Trim(Calc.Titulo.Text))
                    Assert.Equal("790", Calc.Velocidad0.Text)

                    Global.SyveDex.My.MyProject.Forms.Form9.Close()
                    Gui.Respuestas.Enqueue("458 LOTT")
                    Global.SyveDex.My.MyProject.Forms.Form7.Filtro.PerformClick()
                    ' A name with no match leaves the filtered grid empty and gives exactly one
                    ' notice.
                    Assert.Equal(0, Global.SyveDex.My.MyProject.Forms.Form9.DataGridView1.Rows.Count)
                    Assert.StartsWith("No existe ningún cartucho que contenga  458 LOTT", Gui.Avisos.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub ElSistemaInglesCambiaLosRotulosYAbreSuLista()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    ' Choosing the English system relabels several forms and opens Form6.
                    Gui.Elegir(Calc.RadioButtonInglesas)
                    Dim Formas = Global.SyveDex.My.MyProject.Forms
                    Assert.Equal({"VELOCITY (fps)", "RETURN", "RETURN", "WEIGHT", "ANY DISTANCE"}, {Calc.Label9.Text, Formas.Form8.Button1.Text, Formas.CajonSastre.Button3.Text, Formas.Form5.Label14.Text, Formas.VISOR.Label28.Text})
                    Assert.True(Formas.Form6.Visible)
                    ' English row 3 holds the cartridge that is row 4 in the metric list.
                    Gui.ClicCabecera(Formas.Form6.DataGridView1, 3)
                    Assert.Equal("308 WIN 150 gr SP", Trim(Calc.Titulo.Text))
                    Assert.Equal({"2820", "2701", "1,5", "0,9"}, {Calc.Velocidad0.Text, Calc.Velocidad50.Text, Calc.AltVisor.Text, Calc.Alt50.Text})
                    ' Time of flight over 150 ft at the mean of 2820 and 2701 fps.
                    Assert.Equal("0,054", Calc.Vuelo50.Text)
                    ' Empty cells of the next cartridge leave no figure of this one.
                    For Each Celda In {12, 19, 27}
                        Formas.Form6.DataGridView1.Rows(4).Cells(Celda).Value = ""
                    Next
                    Gui.ClicCabecera(Formas.Form6.DataGridView1, 4)
                    Assert.Equal({"30-06 165 gr SP", "0", "0", ""}, {Trim(Calc.Titulo.Text), Calc.Velocidad300.Text, Calc.Alt300.Text, Calc.Energia300.Text})

                    ' Going back to the metric list restores the Spanish labels and unchecks
                    ' English.
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Assert.Equal("VELOCIDAD (m/seg)", Calc.Label9.Text)
                    Assert.Equal("VOLVER", Formas.Form8.Button1.Text)
                    Assert.False(Calc.RadioButtonInglesas.Checked)
                End Sub)
    End Sub

    ''' <summary>
    ''' Each sample record agrees with what the calculator computes from its weight, BC and Vo:
    ''' velocities, energies, and elevations at some position of the elevation bar.
    ''' </summary>
    <Fact>
    Public Sub LosRegistrosDeMuestraConcuerdanConLaCalculadora()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Dim Rejilla As DataGridView = Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1
                    ' Each of the 12 catalogue rows is checked in turn.
                    For Fila As Integer = 0 To 11
                        Gui.ClicCabecera(Rejilla, Fila)
                        Dim Celdas = Rejilla.Rows(Fila).Cells
                        Dim Leidas = {Calc.Velocidad300.Text, Calc.Energia0.Text, Calc.Energia300.Text, Calc.Alt100.Text, Calc.Alt300.Text}
                        Module1.TodoLeido = False
                        Calc.CalculoVelocidades()
                        Calc.CalculoEnergia()
                        ' Recomputing from the loaded row must reproduce the stored texts: cell 12
                        ' for V300, and cells 21 and 27 for the energies.
                        Assert.Equal(CStr(Celdas(12).Value), Calc.Velocidad300.Text)
                        Assert.Equal({CStr(Celdas(21).Value), CStr(Celdas(27).Value)}, {Calc.Energia0.Text, Calc.Energia300.Text})
                        Dim Encontrada As Boolean = False
                        ' Steps HScrollBar1 from 0 to 200 until the elevations at 100 and 300
                        ' match cells 15 and 19. A failed search reports the cartridge's name.
                        For Valor As Integer = 0 To 200
                            Gui.Mover(Calc.HScrollBar1, Valor)
                            If Calc.Alt100.Text = CStr(Celdas(15).Value) AndAlso Calc.Alt300.Text = CStr(Celdas(19).Value) Then Encontrada = True : Exit For
                        Next
                        Assert.True(Encontrada, Nombre(Rejilla.Rows(Fila)))
                    Next
                End Sub)
    End Sub
End Class
