Imports System.Linq
Imports SyveDex

Public Class UtilidadesTests
    <Fact>
    Public Sub UtilidadesAbreElCajonYSusBotonesSusVentanas()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    ' Button3 on the calculator opens the CajonSastre form; the test then checks
                    ' that buttons 1, 2 and 4 open their windows and that button 3 disposes the
                    ' form itself.
                    Calc.Button3.PerformClick()
                    Dim Formas = Global.SyveDex.My.MyProject.Forms
                    Dim Cajon As CajonSastre = Formas.CajonSastre
                    Assert.True(Cajon.Visible)
                    Cajon.Button1.PerformClick()
                    Cajon.Button2.PerformClick()
                    Cajon.Button4.PerformClick()
                    Assert.True(Formas.Form5.Visible And Formas.MirasAbiertas.Visible And Formas.PasoEstria.Visible)
                    Cajon.Button3.PerformClick()
                    Assert.True(Cajon.IsDisposed)
                End Sub)
    End Sub

    <Fact>
    Public Sub PasoDeEstriaPorGreenhill()
        Gui.Run(Sub()
                    Gui.Calculadora()
                    Dim Paso As PasoEstria = Global.SyveDex.My.MyProject.Forms.PasoEstria
                    Paso.Show()
                    ' By Greenhill, 150·0,308²/1,2 = 11,86 inches per turn, and ×2,54 gives 30,1
                    ' cm; the second pair gives 150·0,264²/1,35 = 7,74 inches, or 19,7 cm.
                    Paso.Calibre.Text = "0,308" : Paso.Longitud.Text = "1,2"
                    Paso.Calculo.PerformClick()
                    Assert.Equal("1 vuelta en 11,9 pulgadas (30,1 cm)", Paso.Resultado.Text)
                    Paso.Calibre.Text = "0,264" : Paso.Longitud.Text = "1,35"
                    Paso.Calculo.PerformClick()
                    Assert.Equal("1 vuelta en 7,7 pulgadas (19,7 cm)", Paso.Resultado.Text)

                    ' With an empty length, the result text is cleared and exactly one notice is
                    ' raised.
                    Paso.Longitud.Text = ""
                    Paso.Calculo.PerformClick()
                    Assert.Equal("", Paso.Resultado.Text)
                    Assert.Single(Gui.Avisos)
                End Sub)
    End Sub

    <Fact>
    Public Sub CoeficienteBalisticoPorVelocidadTerminal()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Calc.Button3.PerformClick()
                    ' The answers are queued in groups of three, one distance and two velocities
                    ' per click, so twelve answers cover four clicks and the fifth click finds the
                    ' queue empty.
                    For Each Respuesta In {"100", "860", "787", "100", "860", "700", "100", "450", "400", "100", "400", "330"}
                        Gui.Respuestas.Enqueue(Respuesta)
                    Next
                    Dim Cajon As CajonSastre = Global.SyveDex.My.MyProject.Forms.CajonSastre
                    ' The fifth time no distance is given: no coefficient is shown.
                    For Vez As Integer = 1 To 5
                        Cajon.Calc_CB.PerformClick()
                    Next
                    Assert.Equal(4, Gui.Avisos.Count)
                    ' Each notice is split at "=", and CDbl parses the text after it under the
                    ' current culture, so the decimal comma is read correctly.
                    Dim Coeficientes = Gui.Avisos.Select(Function(a) CDbl(a.Split("="c)(1))).ToList()
                    Assert.StartsWith("Coeficiente Balistico - Metodo Velocidad Terminal = ", Gui.Avisos(0))
                    ' A bullet that keeps more of its velocity over the same 100 m has the higher BC.
                    Assert.InRange(Coeficientes(0), 0.3, 0.6)
                    ' 860 to 787 m/s loses 73 m/s, while 860 to 700 loses 160, so the first
                    ' coefficient must be the larger of the two.
                    Assert.True(Coeficientes(0) > Coeficientes(1) And Coeficientes(1) > 0)
                    ' 400 m/s is 1312 fps and 330 m/s 1083 fps, in the bands between 970 and 1370 fps.
                    Assert.InRange(Coeficientes(2), 0.33, 0.35)
                    ' The drop from 400 to 330 m/s is larger than the drop from 450 to 400 over
                    ' the same 100 m, so this coefficient comes out about half the previous one.
                    Assert.InRange(Coeficientes(3), 0.15, 0.17)
                End Sub)
    End Sub
End Class
