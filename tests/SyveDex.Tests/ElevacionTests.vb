Imports SyveDex

Public Class ElevacionTests
    ''' <summary>
    ''' Top row of the red trajectory in column x of the drawing as it stands on the screen, or -1.
    ''' </summary>
    Private Shared Function Rojo(ByVal Dibujo As PictureBox, ByVal x As Integer) As Integer
        Using Foto As Bitmap = Gui.Foto(Dibujo)
            For y As Integer = 0 To Foto.Height - 1
                Dim c As Color = Foto.GetPixel(x, y)
                If c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80 Then Return y
            Next
        End Using
        Return -1
    End Function

    ''' <summary>
    ''' Heights at 25 to 300 m, the two zeros and the zero the sight table shows.
    ''' </summary>
    Private Shared Function Alturas(ByVal Calc As Form2) As String()
        Return {Calc.Alt25.Text, Calc.Alt50.Text, Calc.Alt100.Text, Calc.Alt150.Text, Calc.Alt200.Text, Calc.Alt250.Text, Calc.Alt300.Text, Calc.PrimerCero.Text, Calc.SegundoCero.Text, Global.SyveDex.My.MyProject.Forms.VISOR.Regulado.Text}
    End Function

    ''' <summary>
    ''' Chooses a row of the metric list with the list moved off the calculator. Row 12 has no Vo, so
    ''' it asks for 800 m/s and a 4 cm sight, and then the weight and BC are typed.
    ''' </summary>
    Private Shared Function Elegido(ByVal Fila As Integer) As Form2
        Dim Calc As Form2 = Gui.Calculadora()
        Gui.Elegir(Calc.RadioButtonComerciales)
        Global.SyveDex.My.MyProject.Forms.Form7.Left = Screen.PrimaryScreen.Bounds.Width
        Gui.Esperar()
        If Fila = 12 Then Gui.Respuestas.Enqueue("800") : Gui.Respuestas.Enqueue("4")
        Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, Fila)
        If Fila = 12 Then Calc.MasaGrains.Text = "150" : Calc.CBalistico.Text = "0,4"
        Return Calc
    End Function

    <Fact>
    Public Sub LaBarraDeElevacionCorrigeLasAlturasDelRegistroYSusCeros()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Elegido(4)
                    Gui.Mover(Calc.HScrollBar1, 0)
                    Assert.Equal({"0,3", "3,4", "6,8", "5,9", "0,1", "-11,4", "-29,4", "23,1", "200,6", "200,6"}, Alturas(Calc))
                    Assert.InRange(Rojo(Calc.DibujoTrayectoria, 179), 26 - 3.4 - 2, 26 - 3.4 + 1)
                    ' 1 is 0,01 degree: 50 m·sin 0,01° = 0,87 cm is added at 50 m and 5,24 cm at 300 m.
                    Gui.Mover(Calc.HScrollBar1, 1)
                    Assert.Equal({"0,7", "4,3", "8,5", "8,5", "3,6", "-7,0", "-24,2", "20,5", "220,3", "220,3"}, Alturas(Calc))
                    Assert.InRange(Rojo(Calc.DibujoTrayectoria, 358), 26 - 8.5 - 2, 26 - 8.5 + 1)
                    Assert.True(Calc.TablaVisor.Enabled)
                End Sub)
    End Sub

    ''' <summary>
    ''' Zeros of records whose heights the bar at 0 keeps as they are: my cartridges in the metric
    ''' system, a row of the imperial list in the other.
    ''' </summary>
    <Fact>
    Public Sub LosCerosDeUnRegistroSalenDeSusAlturas()
        Gui.Run(Sub()
                    Dim Registro = Function(Nombre As String, Alturas As String) Join({"0,308", "7,8", Nombre, "150", "9,7", "0,4", "850", "813", "777", "741", "705", "669", "633", "4", Alturas, "13", "3503", "3204", "2928", "2662", "2409", "2168", "1941", "0,2261"}, vbTab)
                    IO.File.WriteAllText(Module1.Ruta, Registro("Recta", Join({"5", "1", "-3", "-7", "-11", "-15"}, vbTab)) & ChrW(13) & Registro("Corta", Join({"2", "-1", "-6", "-13", "-22", "-33"}, vbTab)) & ChrW(13))
                    Dim Calc As Form2 = Gui.Calculadora(BorrarMisBalas:=False)
                    Gui.Elegir(Calc.RadioButtonMisCartuchos)
                    Dim Rejilla As DataGridView = Global.SyveDex.My.MyProject.Forms.Form13.DataGridView1
                    ' 5, 1 and -3 cm lie on one line, which fits no circle: no second zero, not a non-number.
                    Gui.ClicCabecera(Rejilla, 0)
                    Gui.Mover(Calc.HScrollBar1, 0)
                    Assert.Equal("", Calc.SegundoCero.Text)
                    ' Above the line at 50 m and below it at 100 m: both zeros lie before 100 m.
                    Gui.ClicCabecera(Rejilla, 1)
                    Gui.Mover(Calc.HScrollBar1, 0)
                    Assert.Equal({"23,8", "92,7"}, {Calc.PrimerCero.Text, Calc.SegundoCero.Text})

                    Gui.Elegir(Calc.RadioButtonInglesas)
                    Dim Lista As DataGridView = Global.SyveDex.My.MyProject.Forms.Form6.DataGridView1
                    For Celda As Integer = 14 To 19
                        Lista.Rows(3).Cells(Celda).Value = {"2", "-1", "-6", "-13", "-22", "-33"}(Celda - 14)
                    Next
                    Gui.ClicCabecera(Lista, 3)
                    Gui.Mover(Calc.HScrollBar1, 0)
                    ' From -1,5 to 2 in the first zero is 50·1,5 / 3,5 yd; from 2 to -1 the second 50 + 50·2 / 3.
                    Assert.Equal(21.43, CDbl(Calc.PrimerCero.Text), 2)
                    Assert.Equal(83.33, CDbl(Calc.SegundoCero.Text), 2)
                    ' 0,01 degree raises 50 yd by 50·sin 0,01°·36 = 0,31 inches.
                    Gui.Mover(Calc.HScrollBar1, 1)
                    Assert.Equal("2,3", Calc.Alt50.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub SinVoLaBarraLeeMilesimasDeGradoYAvisaSinVisor()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Elegido(12)
                    Assert.Equal({"800", "4"}, {Calc.Velocidad0.Text, Calc.AltVisor.Text})
                    Gui.Mover(Calc.HScrollBar1, 100)
                    Assert.Equal({"-0,1", "2,7", "5,1", "2,5", "-5,8", "-20,7", "-43,0", "25,8", "169,2", "169,2"}, Alturas(Calc))
                    Assert.InRange(Rojo(Calc.DibujoTrayectoria, 179), 26 - 2.7 - 2, 26 - 2.7 + 1)
                    Gui.Mover(Calc.HScrollBar2, 72000)
                    Assert.Equal({"2,7", "-43,0", "53", "319"}, {Calc.Alt50.Text, Calc.Alt300.Text, Calc.Real50.Text, Calc.Real300.Text})
                    ' At 0,2 degrees the path stays above the line to 300 m: no second zero.
                    Gui.Mover(Calc.HScrollBar1, 200)
                    Assert.Equal({"4,3", "11,5", "22,6", "28,8", "29,3", "23,2", "9,8", "11,6", "", ""}, Alturas(Calc))
                    Assert.Empty(Gui.Avisos)

                    Calc.AltVisor.Text = ""
                    Gui.Mover(Calc.HScrollBar1, 150)
                    Assert.Equal({"¡ADVERTENCIA! No existe altura del visor."}, Gui.Avisos)
                    Assert.Equal({"0", "11,1"}, {Calc.AltVisor.Text, Calc.Alt50.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub LaBarraDePendienteDaAnguloPorcentajeYDistanciasReales()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Elegido(4)
                    Dim Pendiente = Function() {Calc.GradosTerreno.Text, Calc.MinutosTerreno.Text, Calc.SegundosTerreno.Text, Calc.TantoPorCiento.Text}
                    Dim Reales = Function() {Calc.Real50.Text, Calc.Real100.Text, Calc.Real150.Text, Calc.Real200.Text, Calc.Real250.Text, Calc.Real300.Text}
                    Gui.Mover(Calc.HScrollBar2, 4530)
                    Assert.Equal({"1", "15", "30", "2"}, Pendiente())
                    Assert.Equal({"50", "100", "150", "200", "250", "300"}, Reales())
                    Assert.True(Calc.Real50.Enabled)
                    Gui.Mover(Calc.HScrollBar2, 72000)
                    Assert.Equal({"20", "0", "0", "36"}, Pendiente())
                    Assert.Equal({"53", "106", "159", "212", "266", "319"}, Reales())
                    Gui.Mover(Calc.HScrollBar2, 162000)
                    Assert.Equal({"45", "0", "0", "100"}, Pendiente())
                    Assert.Equal("424", Calc.Real300.Text)
                    Assert.Equal({"3,4", "-29,4"}, {Calc.Alt50.Text, Calc.Alt300.Text})
                    Gui.Mover(Calc.HScrollBar2, 0)
                    Assert.False(Calc.Real50.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub UnNuevoCBoVoRecalculaVelocidadesEnergiasVuelosYAdelantos()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Elegido(12)
                    Dim Tabla = Function() {Calc.Velocidad50.Text, Calc.Velocidad300.Text, Calc.Energia0.Text, Calc.Energia300.Text, Calc.Vuelo50.Text, Calc.Vuelo300.Text, Calc.Adelanto36_300.Text}
                    ' V300 = 800 - 0,0009·800·300·0,375 / 0,4 = 597,5.
                    Assert.Equal({"766", "597", "3110", "1735", "0,064", "0,429", "429"}, Tabla())
                    Calc.CBalistico.Text = "0,3"
                    Assert.Equal({"755", "530", "3110", "1365", "0,064", "0,451", "451"}, Tabla())
                    Calc.Velocidad0.Text = "900"
                    Assert.Equal({"849", "596", "3936", "1727", "0,057", "0,401", "401"}, Tabla())
                End Sub)
    End Sub
End Class
