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
                    ' 100 is 1 degree: 50·sin 1° = 0,87 is added at 50 m and 300·sin 1° = 5,24 at 300 m.
                    Gui.Mover(Calc.HScrollBar1, 100)
                    Assert.Equal({"0,7", "4,3", "8,5", "8,5", "3,6", "-7,0", "-24,2", "20,5", "220,3", "220,3"}, Alturas(Calc))
                    Assert.InRange(Rojo(Calc.DibujoTrayectoria, 358), 26 - 8.5 - 2, 26 - 8.5 + 1)
                    Assert.True(Calc.TablaVisor.Enabled)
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
