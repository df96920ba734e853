Imports SyveDex

Public Class MirasTests
    <Fact>
    Public Sub LasMirasAbiertasDanLaDesviacionYSuDibujo()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Calc.Button3.PerformClick()
                    Global.SyveDex.My.MyProject.Forms.CajonSastre.Button2.PerformClick()
                    Dim Miras As MirasAbiertas = Global.SyveDex.My.MyProject.Forms.MirasAbiertas
                    Gui.Esperar()
                    ' 1 mm more of front sight over 42 cm of sight line is 100 m · 1 / 420 = 23,8 cm.
                    Miras.Calculo.PerformClick()
                    Assert.Equal("23,8 cm a 100 metros", Miras.Resultado.Text)
                    Using Foto As Bitmap = Gui.Foto(Miras)
                        ' The red bead and the two red lines carried to the P mark, inside a black frame.
                        For Each p In {New Point(155, 234), New Point(250, 234), New Point(250, 198)}
                            Assert.Equal(Color.Red.ToArgb(), Foto.GetPixel(p.X, p.Y).ToArgb())
                        Next
                        Assert.Equal(Color.Black.ToArgb(), Foto.GetPixel(15, 250).ToArgb())
                    End Using
                    Assert.True(Miras.Label6.Visible)

                    Miras.Distancia.Text = "200" : Miras.PuntoMira.Text = "2" : Miras.DistAlzaPunto.Text = "60"
                    Miras.Calculo.PerformClick()
                    Assert.Equal("66,7 cm a 200 metros", Miras.Resultado.Text)
                    ' Half a millimetre gives half of that.
                    Miras.PuntoMira.Text = "0.5"
                    Miras.Calculo.PerformClick()
                    Assert.Equal("16,7 cm a 200 metros", Miras.Resultado.Text)
                End Sub)
    End Sub
End Class
