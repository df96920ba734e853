Imports System.Linq
Imports System.Reflection
Imports SyveDex

''' <summary>
''' Tests of the calculator window: how it starts, how it closes, its encyclopedia lookup, its
''' linked fields and its help.
''' </summary>
Public Class CalculadoraTests
    <Fact>
    Public Sub ElProgramaArrancaEnLaCalculadora()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Dim App As New Global.SyveDex.My.MyApplication()
                    ' Runs the non-public OnCreateMainForm by reflection, as the application start
                    ' does, then reads the MainForm it set.
                    GetType(Global.SyveDex.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App, Nothing)
                    Assert.Same(Calc, GetType(Global.SyveDex.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(App))

                    ' Every non-public instance field of a Control type must be set, so no
                    ' declared control is left without its object.
                    Assert.True(Calc.Controls.Count >= 151)
                    For Each Campo As FieldInfo In GetType(Form2).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                        If GetType(Control).IsAssignableFrom(Campo.FieldType) Then Assert.NotNull(Campo.GetValue(Calc))
                    Next
                    ' No source of cartridges is chosen when the program starts.
                    Assert.False(Calc.RadioButtonComerciales.Checked Or Calc.RadioButtonMisCartuchos.Checked Or Calc.RadioButtonInglesas.Checked)
                    Assert.Same(Calc.GroupBox2, Calc.RadioButtonMisCartuchos.Parent)
                    Assert.Equal("VELOCIDAD (m/seg)", Calc.Label9.Text)
                    Assert.Equal(New Point(654, 410), Calc.Controls.OfType(Of Button)().Single(Function(b) b.Text = "IMPRESORA").Location)
                    Dim Pantalla As Rectangle = Screen.PrimaryScreen.Bounds
                    ' The form is centred on the primary screen with integer halves: a screen 1920
                    ' wide and a form 800 wide give Left = 560.
                    Assert.Equal(New Point((Pantalla.Width - Calc.Width) \ 2, (Pantalla.Height - Calc.Height) \ 2), Calc.Location)
                End Sub)
    End Sub

    <Fact>
    Public Sub SalirTerminaElPrograma()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Calc.Button1.PerformClick()
                    ' The calculator is the main window: closing it ends the program.
                    Assert.True(Calc.IsDisposed)
                End Sub)
    End Sub

    <Fact>
    Public Sub WikiBuscaLaPaginaDelCartuchoElegido()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    ' The header click on row 4 sends that cartridge to the calculator, so Wiki
                    ' has a selection.
                    Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, 4)
                    Calc.Wiki.PerformClick()
                    Dim Pagina As Form4 = Global.SyveDex.My.MyProject.Forms.Form4
                    Assert.True(Pagina.Visible)
                    ' Ruta is a private field of Form4, read by reflection, that holds the address
                    ' built for the cartridge.
                    Assert.Equal("http://en.wikipedia.org/wiki/.308_Winchester", GetType(Form4).GetField("Ruta", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Pagina))

                    Pagina.Volver.PerformClick()
                    ' Each cartridge its own page, where two names share a diameter.
                    Dim Rejilla As DataGridView = Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1
                    For Each Cartucho In {({"0,312", "7.62x39 123 gr FMJ", "http://en.wikipedia.org/wiki/7.62%C3%9739mm"}), ({"0,338", "338 RCM 225 gr SP", "http://en.wikipedia.org/wiki/.338_Ruger_Compact_Magnum"})}
                        ' Row 20 gets a diameter in cell 0 and a name in cell 2. Making it the
                        ' current row, with no header click, is what points Wiki at it.
                        Rejilla.Rows(20).Cells(0).Value = Cartucho(0) : Rejilla.Rows(20).Cells(2).Value = Cartucho(1)
                        Rejilla.CurrentCell = Rejilla.Rows(20).Cells(0)
                        Calc.Wiki.PerformClick()
                        Assert.Equal(Cartucho(2), GetType(Form4).GetField("Ruta", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Global.SyveDex.My.MyProject.Forms.Form4))
                        Global.SyveDex.My.MyProject.Forms.Form4.Volver.PerformClick()
                    Next
                    ' Once the list is closed with SALIR, Wiki raises exactly one notice and opens
                    ' no page.
                    Global.SyveDex.My.MyProject.Forms.Form7.SALIR.PerformClick()
                    Calc.Wiki.PerformClick()
                    Assert.Equal("Seleccione un cartucho ", Gui.Avisos.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub PesoAlturaDelVisorYVelocidad300SiguenASusGemelos()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Calc.MasaGrains.Text = "150"
                    ' 150 grains × 0,0648 = 9,72 g, shown with one decimal.
                    Assert.Equal("9,7", Calc.Gramos.Text)
                    ' Under 20 grains CalculoVelocidades takes the light-bullet losses.
                    Calc.MasaGrains.Text = "15"
                    Calc.CBalistico.Text = "0,2"
                    Calc.Velocidad0.Text = "1000"
                    ' Both velocities are recomputed on each text change from the weight, the BC
                    ' and Vo.
                    Assert.Equal({"910", "634"}, {Calc.Velocidad50.Text, Calc.Velocidad300.Text})
                    Calc.AltVisor.Text = "4,5"
                    ' The typed text reaches the shared AlturaVisor as the number 4,5, with a
                    ' decimal comma.
                    Assert.Equal(4.5, Module1.AlturaVisor)
                    Calc.MasaGrains.Text = "ciento"
                    ' A weight that is not a number gives exactly one notice.
                    Assert.Single(Gui.Avisos)
                    Calc.VelCalculadora = True
                    Calc.Velocidad300.Text = "600"
                    Assert.False(Calc.Velocidad50.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub UnPesoNuevoRecalculaVelocidadesYEnergias()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    ' A row without data asks for Vo and the sight height.
                    Gui.Respuestas.Enqueue("800") : Gui.Respuestas.Enqueue("4")
                    Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, 20)
                    Calc.MasaGrains.Text = "150"
                    Calc.CBalistico.Text = "0,4"
                    ' Changing the weight recomputes grams and energy: 180 × 0,0648 = 11,664 g,
                    ' and 0,011664 × 800² / 2 = 3732 J.
                    Calc.MasaGrains.Text = "180"
                    Assert.Equal({"11,7", "3732"}, {Calc.Gramos.Text, Calc.Energia0.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub AyudaAbreLaAyudaEnPdf()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    ' Button5 shows Form1. The text is then pulled from ayuda.pdf beside the
                    ' program with pdftotext, and each section heading must appear in it.
                    Calc.Button5.PerformClick()
                    Assert.True(Global.SyveDex.My.MyProject.Forms.Form1.Visible)
                    Dim Pdf As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), "ayuda.pdf")
                    Dim Texto As String = Gui.Poppler("pdftotext", """" & Pdf & """ -")
                    For Each Ventana In {"AYUDA", "Cartuchos comerciales", "Mis cartuchos", "CALCULADORAS TRADICIONALES", "TABLA DEL VISOR", "RETROCESO", "Utilidades", "COMPARACIÓN", "FILTRO"}
                        Assert.Contains(Ventana, Texto)
                    Next
                End Sub)
    End Sub
End Class
