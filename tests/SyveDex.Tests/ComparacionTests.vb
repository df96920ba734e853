Imports SyveDex

''' <summary>
''' Tests of the comparison between two chosen cartridges in Form8.
''' </summary>
Public Class ComparacionTests
    <Fact>
    Public Sub DosCartuchosElegidosSeComparanEnForm8()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Dim Lista As Form7 = Global.SyveDex.My.MyProject.Forms.Form7
                    ' After COMPARACION, COMPARAR1 takes the first cartridge and hides itself, and
                    ' COMPARAR2 takes the second and opens Form8.
                    Lista.COMPARACION.PerformClick()
                    Gui.ClicCabecera(Lista.DataGridView1, 4)
                    Calc.COMPARAR1.PerformClick()
                    Assert.False(Calc.COMPARAR1.Visible)
                    Assert.True(Calc.COMPARAR2.Visible)
                    Gui.ClicCabecera(Lista.DataGridView1, 11)
                    Calc.COMPARAR2.PerformClick()

                    Dim Comparacion As Form8 = Global.SyveDex.My.MyProject.Forms.Form8
                    Assert.True(Comparacion.Visible)
                    ' Densidad1 is the sectional density: 150 / 7000 / 0,308² = 0,226. For the
                    ' second cartridge, 286 / 7000 / 0,366² = 0,305.
                    Assert.Equal({"308 WIN 150 gr SP", "0,308", "150", "610", "860", "3594", "-3,8", "6,8", "0,4", "0,226"},
                                 {Trim(Comparacion.TITULO1.Text), Comparacion.CALIBRE.Text, Comparacion.PESO1.Text, Comparacion.CAÑON1.Text, Comparacion.Vel_0.Text, Comparacion.Energia_0.Text, Comparacion.Tray_0.Text, Comparacion.Tray_100.Text, Comparacion.Coefic.Text, Comparacion.Densidad1.Text})
                    Assert.Equal({"9.3x62 286 gr SP", "0,366", "286", "700", "503", "2345", "-48,1", "0,36", "0,305"},
                                 {Trim(Comparacion.TITULO2.Text), Comparacion.CALIBRE2.Text, Comparacion.PESO2.Text, Comparacion.Velo_0.Text, Comparacion.Velo_300.Text, Comparacion.Ener_300.Text, Comparacion.Traye_300.Text, Comparacion.Coeficiente.Text, Comparacion.Densidad2.Text})

                    ' GRÁFICO draws the first in red and the second in blue.
                    Gui.Esperar()
                    ' Every third column is sampled top to bottom, and one strongly red and one
                    ' strongly blue pixel must appear.
                    Comparacion.Grafico.PerformClick()
                    Using Imagen As Bitmap = Gui.Foto(Comparacion.DibujoTrayectoria)
                        Dim Colores As New List(Of Color)
                        For x As Integer = 0 To Imagen.Width - 1 Step 3
                            For y As Integer = 0 To Imagen.Height - 1
                                Colores.Add(Imagen.GetPixel(x, y))
                            Next
                        Next
                        Assert.Contains(Colores, Function(c) c.R > 200 And c.G < 80 And c.B < 80)
                        Assert.Contains(Colores, Function(c) c.B > 200 And c.R < 80 And c.G < 80)
                    End Using

                    ' Button1 closes Form8, which leaves it disposed.
                    Comparacion.Button1.PerformClick()
                    Assert.True(Comparacion.IsDisposed)
                End Sub)
    End Sub
End Class
