Imports SyveDex

''' <summary>
''' Tests of the unit converter, each pair checked both ways.
''' </summary>
Public Class ConversionTests
    <Fact>
    Public Sub CadaParDeUnidadesSeConvierteEnAmbosSentidos()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    ' Button3 opens CajonSastre, and its Button1 opens the converter Form5.
                    Calc.Button3.PerformClick()
                    Global.SyveDex.My.MyProject.Forms.CajonSastre.Button1.PerformClick()
                    Dim F As Form5 = Global.SyveDex.My.MyProject.Forms.Form5
                    Dim Masas = Function() {F.Gramos.Text, F.Granos.Text, F.kilo.Text, F.Libras2.Text}
                    Dim Longitudes = Function() {F.metros.Text, F.pies2.Text, F.yardas2.Text, F.pulgadas.Text}
                    ' The typed box keeps its text as entered. The others are refilled with their
                    ' own decimals: grains two, kilos three.
                    Gui.Intro(F.Gramos, "10")
                    ' 10 g × 15,4324 = 154,32 gr, 0,010 kg and 0,022 lb.
                    Assert.Equal({"10", "154,32", "0,010", "0,022"}, Masas())
                    Gui.Intro(F.Granos, "150")
                    Assert.Equal({"9,72", "150", "0,010", "0,021"}, Masas())
                    Gui.Intro(F.kilo, "1")
                    Assert.Equal({"1000,00", "15432,36", "1", "2,205"}, Masas())
                    Gui.Intro(F.Libras2, "1")
                    Assert.Equal({"453,59", "0,454"}, {F.Gramos.Text, F.kilo.Text})
                    Gui.Intro(F.metros, "100")
                    ' Lengths show four decimals: 100 m / 0,3048 = 328,0840 ft.
                    Assert.Equal({"100", "328,0840", "109,3613", "3937,0000"}, Longitudes())
                    Gui.Intro(F.pies2, "300")
                    Assert.Equal({"91,4400", "300", "100,0000"}, {F.metros.Text, F.pies2.Text, F.yardas2.Text})
                    Gui.Intro(F.yardas2, "100")
                    Assert.Equal({"91,4400", "300,0000", "100"}, {F.metros.Text, F.pies2.Text, F.yardas2.Text})
                    Gui.Intro(F.pulgadas, "3937")
                    Assert.Equal("100,0000", F.metros.Text)
                    Gui.Intro(F.julios, "1000")
                    Assert.Equal("737,572", F.libraspie.Text)
                    Gui.Intro(F.libraspie, "100")
                    Assert.Equal("135,580", F.julios.Text)
                    Gui.Intro(F.Km, "100")
                    ' 100 km/h / 3,6 = 27,8 m/s.
                    Assert.Equal({"27,8", "91,1"}, {F.ms.Text, F.piesseg.Text})
                    Gui.Intro(F.ms, "10")
                    Assert.Equal({"36,0", "32,8"}, {F.Km.Text, F.piesseg.Text})
                    Gui.Intro(F.piesseg, "100")
                    Assert.Equal({"30,5", "109,7"}, {F.ms.Text, F.Km.Text})
                    Gui.Intro(F.CELSIUS, "20")
                    ' 20 × 9 / 5 + 32 = 68,0.
                    Assert.Equal("68,0", F.FAHRENHEIT.Text)
                    Gui.Intro(F.FAHRENHEIT, "212")
                    Assert.Equal("100,0", F.CELSIUS.Text)
                    ' One minute of angle is 2,91 cm at 100 m.
                    F.MOAS.Text = "1"
                    ' One MOA is 2,909 cm at 100 m, so each figure scales with the count and the
                    ' distance. At 200 m, 4 × 5,818 = 23,27, not 4 × 5,82.
                    Assert.Equal({"1,45", "2,91", "5,82"}, {F.MOAS50.Text, F.MOAS100.Text, F.MOAS200.Text})
                    F.MOAS.Text = "4"
                    Assert.Equal({"5,82", "11,64", "23,27"}, {F.MOAS50.Text, F.MOAS100.Text, F.MOAS200.Text})
                    ' A sign alone is not a number yet.
                    F.MOAS.Text = "-"
                    ' The results keep their previous values, with no notice.
                    Assert.Equal("5,82", F.MOAS50.Text)
                End Sub)
    End Sub
End Class
