Imports System.Linq
Imports SyveDex

Public Class VisorTests
    <Fact>
    Public Sub LaTablaDelVisorDaClicsYSentidoPorDistancia()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, 4)
                    Gui.Mover(Calc.HScrollBar1, 0)
                    Calc.TablaVisor.PerformClick()
                    Dim Visor As VISOR = Global.SyveDex.My.MyProject.Forms.VISOR
                    Dim Clics = Function() {Visor.NClick50, Visor.NClick100, Visor.NClick150, Visor.NClick200, Visor.NClick250, Visor.NClick300}.Select(Function(c) c.Text)
                    Dim Sentidos = Function() {Visor.Label13, Visor.Label14, Visor.Label16, Visor.Label18, Visor.Label20, Visor.Label22}.Select(Function(c) c.Text)
                    Assert.True(Visor.Visible)
                    Assert.Equal("200,6", Visor.Regulado.Text)

                    ' The "." key is taken for the decimal comma.
                    Visor.Clickmm.Focus()
                    Assert.True(Gui.Tecla(Visor.Clickmm, "."c))
                    Gui.Esperar()
                    ' Heights 3,4 6,8 5,9 0,1 -11,4 -29,4 cm; a 10 mm click at 100 m is 5 mm at 50 m.
                    Gui.Intro(Visor.Clickmm, "10")
                    Assert.Equal({"7", "7", "4", "0", "5", "10"}, Clics())
                    Assert.Equal({"ANTIHORARIO", "ANTIHORARIO", "ANTIHORARIO", "NO MOVER", "HORARIO", "HORARIO"}, Sentidos())
                    Assert.Equal("3", Visor.MOAS.Text)

                    ' An empty fraction changes nothing.
                    Gui.Intro(Visor.MOAS, "")
                    Assert.Equal("10", Visor.Clickmm.Text)
                    ' 1/4 MOA is 7,27 mm at 100 m; with A raising the impact, a high shot turns clockwise.
                    Visor.Sentido.Text = "A"
                    Gui.Intro(Visor.MOAS, "4")
                    Assert.Equal("7,27", Visor.Clickmm.Text)
                    Assert.Equal({"9", "9", "5", "0", "6", "13"}, Clics())
                    Assert.Equal({"HORARIO", "HORARIO", "HORARIO", "", "ANTIHORARIO", "ANTIHORARIO"}, Sentidos())

                    ' 75 m lies halfway between 3,4 and 6,8: 5,1 cm; 225 m between 0,1 and -11,4: -5,65 cm.
                    Visor.DistUsuario.Text = "75"
                    Assert.Equal({"9", "CLICK EN SENTIDO HORARIO"}, {Visor.NClick_usu.Text, Trim(Visor.Label26.Text)})
                    Visor.DistUsuario.Text = "225"
                    Assert.Equal({"3", "CLICK EN SENTIDO ANTIHORARIO"}, {Visor.NClick_usu.Text, Trim(Visor.Label26.Text)})
                End Sub)
    End Sub

    <Fact>
    Public Sub EnElSistemaInglesElClicMueveACienYardas()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonInglesas)
                    Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form6.DataGridView1, 3)
                    Dim Visor As VISOR = Global.SyveDex.My.MyProject.Forms.VISOR
                    Visor.Show()
                    ' Heights 0,9 2,0 1,8 0,0 -3,6 -9,2 inches; a 10 mm click at 100 yd is 5 mm at 50 yd.
                    Gui.Intro(Visor.Clickmm, "10")
                    Assert.Equal({"5", "5", "3", "0", "4", "8"}, {Visor.NClick50, Visor.NClick100, Visor.NClick150, Visor.NClick200, Visor.NClick250, Visor.NClick300}.Select(Function(c) c.Text))
                    ' 75 yd lies halfway between 0,9 and 2,0 inches: 1,45 inches, 36,8 mm over 7,5 mm.
                    Visor.DistUsuario.Text = "75"
                    Assert.Equal("5", Visor.NClick_usu.Text)
                End Sub)
    End Sub
End Class
