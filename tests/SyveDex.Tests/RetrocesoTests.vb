Imports SyveDex

Public Class RetrocesoTests
    <Fact>
    Public Sub ElRetrocesoSaleDeBalaVelocidadPolvoraYArma()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, 4)
                    Calc.Retroceso.PerformClick()
                    Dim Retroceso As FormRetroceso = Global.SyveDex.My.MyProject.Forms.FormRetroceso
                    ' Form7's grid is clicked at column 4 before the recoil form is opened, and
                    ' the form is expected to arrive pre-filled with 150, 860 and 50 in its
                    ' bullet, velocity and powder boxes.
                    Assert.Equal({"150", "860", "50"}, {Retroceso.Grains.Text, Retroceso.VelBala.Text, Retroceso.Polvora.Text})
                    ' The rifle's weight is still empty: it is reported.
                    Retroceso.Calculo.PerformClick()
                    Assert.Single(Gui.Avisos)
                    ' A 7,716 lb rifle recoils at (150 + 1,5·50)·2821,5 fps / 7000 / 7,716 = 11,75 fps: 3,6 m/s.
                    Retroceso.Arma.Text = "3,5"
                    Retroceso.Calculo.PerformClick()
                    Assert.Equal({"3,6", "16,6", "22,4"}, {Retroceso.VelocRetro.Text, Retroceso.Resultado.Text, Retroceso.Resultado2.Text})
                    ' A heavier rifle and less powder both lower recoil: (150 + 1,5·45)·2821,5 /
                    ' 7000 / 8,818 lb = 9,94 fps, about 3,0 m/s.
                    Retroceso.Arma.Text = "4" : Retroceso.Polvora.Text = "45"
                    Retroceso.Calculo.PerformClick()
                    Assert.Equal({"3,0", "13,5", "18,4"}, {Retroceso.VelocRetro.Text, Retroceso.Resultado.Text, Retroceso.Resultado2.Text})

                    Retroceso.Button1.PerformClick()
                    ' After Button1, the calculator switches to imperial units and the recoil form
                    ' is reopened without clicking a grid header again, so its calculation adds a
                    ' second notice.
                    Gui.Elegir(Calc.RadioButtonInglesas)
                    Calc.Retroceso.PerformClick()
                    Global.SyveDex.My.MyProject.Forms.FormRetroceso.Calculo.PerformClick()
                    Assert.Equal(2, Gui.Avisos.Count)
                End Sub)
    End Sub
End Class
