Imports System.Linq
Imports SyveDex

''' <summary>
''' Tests the file at Module1.Ruta, whose records each end with a carriage return and hold 29
''' tab-separated fields. Gui.Calculadora deletes the file at the start of each test unless
''' BorrarMisBalas is False.
''' </summary>
Public Class MisCartuchosTests
    ''' <summary>
    ''' Records in the file's own layout: field 2 is the name, 3 the grains, 4 the grams, 5 the BC,
    ''' 6 Vo, 7 the speed at 50 m, 13 the sight height, 19 the height at 300 m, 20 the index number,
    ''' 21 the muzzle energy and 28 the sectional density.
    ''' </summary>
    Private Shared ReadOnly Primero As String = Join({"0,308", "7", "Mi 308 150 gr", "150", "9,7", "0,4", "850", "813", "777", "741", "705", "669", "633", "4", "2,5", "4,2", "2,1", "-3,6", "-13,4", "-27,7", "13", "3503", "3204", "2928", "2662", "2409", "2168", "1941", "0,2261"}, vbTab)
    Private Shared ReadOnly Segundo As String = Join({"0,277", "7", "Mi 270 130 gr", "130", "8,4", "0,43", "900", "863", "827", "791", "755", "719", "683", "4", "1,9", "3,4", "1,3", "-4,1", "-13,3", "-26,3", "14", "3402", "3128", "2872", "2628", "2394", "2171", "1959", "0,2420"}, vbTab)

    Private Shared Function Campos(ByVal Registro As String) As String()
        Return Registro.Split(ChrW(9))
    End Function

    Private Shared Function Registros() As String()
        ' Each record ends with a carriage return, so the split leaves an empty last piece, which
        ' is dropped.
        Return IO.File.ReadAllText(Module1.Ruta).Split(ChrW(13)).Where(Function(r) r <> "").ToArray()
    End Function

    Private Shared Function Lista(ByVal Calc As Form2) As DataGridView
        ' Choosing this radio button opens the list form, whose grid is returned.
        Gui.Elegir(Calc.RadioButtonMisCartuchos)
        Return Global.SyveDex.My.MyProject.Forms.Form13.DataGridView1
    End Function

    Private Shared Sub Escribir(ByVal Calc As Form2, ByVal Nombre As String, Optional ByVal AlturaTrasBarra As String = "")
        ' With Respuestas empty, any InputBox on the way gets an empty answer.
        Gui.Respuestas.Clear()
        Calc.Button2.PerformClick()
        Dim Nueva As Form10 = Global.SyveDex.My.MyProject.Forms.Form10
        Nueva.Titulo.Text = Nombre
        Nueva.MasaGrains.Text = "150"
        Nueva.Calibre.Text = "0,308"
        Nueva.AltVisor.Text = "4"
        Nueva.CBalistico.Text = "0,4"
        Nueva.Velocidad0.Text = "850"
        ' Calcular fills the table from the typed data before the bar at 100 sets the heights.
        ' Button3 then saves.
        Nueva.Button1.PerformClick()
        Gui.Mover(Nueva.HScrollBar1, 100)
        ' A sight height typed after the bar is what field 13 keeps, as the second cartridge below
        ' checks.
        If AlturaTrasBarra <> "" Then Nueva.AltVisor.Text = AlturaTrasBarra
        Nueva.Button3.PerformClick()
    End Sub

    <Fact>
    Public Sub GrabarAnadeElCartuchoAlFicheroYALaLista()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Escribir(Calc, "Mi 308 150 gr")
                    ' Single checks that the first save wrote exactly one record.
                    Dim Registro = Campos(Registros().Single())
                    Assert.Equal(29, Registro.Length)
                    Assert.Equal({"0,308", "7,8", "Mi 308 150 gr", "150", "9,7", "0,4", "850", "814"}, Registro.Take(8))
                    ' Sight height in cm, energies in joules and the sectional density, as the list shows them.
                    Assert.Equal("4", Registro(13))
                    ' Muzzle energy from grams and Vo: Fix(9,7·850²/2000) = Fix(3504,125) = 3504.
                    Assert.Equal(CStr(Fix(9.7 * 850 ^ 2 / 2000)), Registro(21))
                    Assert.StartsWith("0,2258", Registro(28))
                    ' The grid's row for new entries is skipped, and Single checks that the list
                    ' shows just this cartridge.
                    Dim Fila = Lista(Calc).Rows.Cast(Of DataGridViewRow)().Single(Function(f) Not f.IsNewRow)
                    Assert.Equal("Mi 308 150 gr", Fila.Cells(2).Value)
                    Assert.Equal(Registro(20), CStr(Fila.Cells(20).Value))
                    Assert.Equal({"7,8", "9,7"}, {Fila.Cells(1).Value, Fila.Cells(4).Value})
                    ' Chosen in the same session, it fills the calculator as after a restart.
                    Gui.ClicCabecera(Fila.DataGridView, 0)
                    ' The header click loaded the record: the speed at 50 m from field 7, the
                    ' height at 300 m from 19 and the muzzle energy from 21.
                    Assert.Equal({Registro(7), Registro(19), Registro(21)}, {Calc.Velocidad50.Text, Calc.Alt300.Text, Calc.Energia0.Text})

                    ' A second cartridge gets the next index number; its sight height, typed after the
                    ' bar, is kept in cm.
                    Escribir(Calc, "Mi 308 otra", "5")
                    Dim Otro = Campos(Registros()(1))
                    Assert.Equal({CStr(CInt(Registro(20)) + 1), "5"}, {Otro(20), Otro(13)})
                    Assert.Equal("5", Global.SyveDex.My.MyProject.Forms.Form13.DataGridView1.Rows(1).Cells(13).Value)
                End Sub)
    End Sub

    <Fact>
    Public Sub SinNombreFaltanDatosYNoSeGraba()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    ' With an empty name, saving must warn, create no file and leave the grid with
                    ' no data row.
                    Escribir(Calc, "")
                    Assert.Contains("Faltan datos imprescindibles", Gui.Avisos)
                    Assert.False(IO.File.Exists(Module1.Ruta))
                    Assert.Empty(Global.SyveDex.My.MyProject.Forms.Form13.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(f) Not f.IsNewRow))
                End Sub)
    End Sub

    <Fact>
    Public Sub CalcularYLaBarraPidenLosDatosQueFaltan()
        Gui.Run(Sub()
                    Gui.Calculadora().Button2.PerformClick()
                    Dim Nueva As Form10 = Global.SyveDex.My.MyProject.Forms.Form10
                    Nueva.MasaGrains.Text = "150" : Nueva.AltVisor.Text = "4" : Nueva.Velocidad0.Text = "850"
                    ' With no BC the speeds would divide by zero.
                    Nueva.Button1.PerformClick()
                    Assert.Equal({"Faltan datos imprescindibles"}, Gui.Avisos)
                    Assert.Equal("", Nueva.Velocidad50.Text)
                    ' The bar asks for the BC; a cancelled answer leaves it without effect.
                    Gui.Mover(Nueva.HScrollBar1, 90)
                    ' The bar's InputBox got an empty answer, Respuestas having been cleared by
                    ' Calculadora, so no height appears.
                    Assert.Equal("", Nueva.Alt50.Text)
                    ' With a BC and no Vo the bar asks for the data first.
                    Nueva.CBalistico.Text = "0,4" : Nueva.Velocidad0.Text = ""
                    Gui.Mover(Nueva.HScrollBar1, 100)
                    ' Last is used because the earlier warning is still in Avisos.
                    Assert.Equal("Faltan datos imprescindibles o pulse antes Calcular", Gui.Avisos.Last())
                    Assert.Equal("", Nueva.Alt50.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub LaListaLeeElFicheroTambienTrasReiniciar()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    ' Calculadora deleted the file, so the list opens with no rows at all.
                    Assert.Equal(0, Lista(Calc).Rows.Count)
                    ' The third has no energy at the muzzle: its field is empty.
                    IO.File.WriteAllText(Module1.Ruta, Primero & ChrW(13) & Segundo & ChrW(13) & Replace(Primero, "Mi 308 150 gr", "Mi 308 sin En0").Replace("3503", "") & ChrW(13))
                    ' The file was written while the list was open. This call closes every form
                    ' and resets the module but keeps the file, as a restart does.
                    Calc = Gui.Calculadora(BorrarMisBalas:=False)
                    Dim Rejilla As DataGridView = Lista(Calc)
                    Assert.Equal({"Mi 308 150 gr", "Mi 270 130 gr", "Mi 308 sin En0"}, Rejilla.Rows.Cast(Of DataGridViewRow)().Select(Function(f) CStr(f.Cells(2).Value)))
                    ' Only field 21 is empty. The fields after it keep their places.
                    Assert.Equal({"", "3204", "0,2261"}, {Rejilla.Rows(2).Cells(21).Value, Rejilla.Rows(2).Cells(22).Value, Rejilla.Rows(2).Cells(28).Value})
                    Gui.ClicCabecera(Rejilla, 1)
                    Assert.Equal({"Mi 270 130 gr", "0,277", "130", "900", "863", "-26,3", "3402"}, {Calc.Titulo.Text, Calc.Calibre.Text, Calc.MasaGrains.Text, Calc.Velocidad0.Text, Calc.Velocidad50.Text, Calc.Alt300.Text, Calc.Energia0.Text})
                    Assert.Equal("", Calc.LCañon.Text)
                    ' The empty energy is not the last cartridge's.
                    Gui.ClicCabecera(Rejilla, 2)
                    ' Loaded after a record whose muzzle energy was 3402, the empty field clears
                    ' the box instead of keeping that value.
                    Assert.Equal({"", "3204"}, {Calc.Energia0.Text, Calc.Energia50.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub ModificarCambiaSoloEseRegistro()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    ' The file is written before the list opens, so the list reads both records.
                    IO.File.WriteAllText(Module1.Ruta, Primero & ChrW(13) & Segundo & ChrW(13))
                    Dim Rejilla As DataGridView = Lista(Calc)
                    ' The current cell picks the second record for MODIFICAR.
                    Rejilla.CurrentCell = Rejilla.Rows(1).Cells(0)
                    Global.SyveDex.My.MyProject.Forms.Form13.MODIFICAR.PerformClick()
                    Dim Cambio As Form11 = Global.SyveDex.My.MyProject.Forms.Form11
                    Assert.True(Cambio.Visible)
                    Assert.Equal({"Mi 270 130 gr", "130", "8,4", "0,43", "900", "-26,3", "14"}, {Cambio.Titulo.Text, Cambio.MasaGrains.Text, Cambio.Gramos.Text, Cambio.CBalistico.Text, Cambio.Velocidad0.Text, Cambio.Alt300.Text, Cambio.Ident.Text})

                    ' Typed grams stay as typed, and the "." key is taken for the decimal comma.
                    Cambio.Gramos.Focus()
                    Cambio.Gramos.Text = "9"
                    Assert.Equal("9", Cambio.Gramos.Text)
                    ' Tecla returns whether the box's KeyPress handler set Handled for the key.
                    Assert.True(Gui.Tecla(Cambio.Gramos, "."c))
                    Gui.Esperar()
                    Cambio.MasaGrains.Focus()
                    Cambio.MasaGrains.Text = "140"
                    Cambio.Gramos.Text = "9,1"
                    ' With focus on the grains box the grains become 140, then 9,1 is typed in
                    ' grams, and both are saved.
                    Cambio.GRABAR.PerformClick()
                    Assert.Empty(Gui.Avisos)
                    Dim Nuevos = Registros()
                    Assert.Equal(Primero, Nuevos(0))
                    Dim Cambiado = Campos(Nuevos(1))
                    Assert.Equal(29, Cambiado.Length)
                    ' The index stays 14, and the energy follows the new grams: Fix(9,1·900²/2000)
                    ' = Fix(3685,5) = 3685.
                    Assert.Equal({"140", "9,1", "14", CStr(Fix(9.1 * 900 ^ 2 / 2000))}, {Cambiado(3), Cambiado(4), Cambiado(20), Cambiado(21)})
                    Assert.StartsWith("0,260", Cambiado(28))

                    ' After a restart the list shows the new grains read from the file.
                    Calc = Gui.Calculadora(BorrarMisBalas:=False)
                    Assert.Equal("140", Lista(Calc).Rows(1).Cells(3).Value)
                End Sub)
    End Sub
End Class
