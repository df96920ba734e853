Public Class FormRetroceso


    Public ResultadoEnLibrasPie As Double

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Centrar ampliacion
        Form2.Centrar()

        ' Recoger valores de la vitola y velocidad
        Grains.Text = Form2.MasaGrains.Text
        VelBala.Text = Form2.Velocidad0.Text


        ' Bloquear la caja de texto 
        Grains.Enabled = False
        VelBala.Enabled = False


        ' Only these two options change the labels. If neither is checked, the designer's Spanish
        ' texts stay.
        If (Form2.RadioButtonInglesas.Checked = True) Then
            Label8.Text = "RECOIL ENERGY APPROXIMATE"
            Label1.Text = "Weight of the bullet in grains"
            Label2.Text = "Velocity in muzzle (fps)"
            Label3.Text = "Powder in grains"
            Label5.Text = "Gun weight in pounds"
            Calculo.Text = "¡¡CALCULATE RECOIL!!"
            Label6.Text = "Recoil in ft.-lb"
            Label7.Text = "Recoil in joules"
            Label4.Text = "Velocity (fps)"
        End If

        If (Form2.RadioButtonComerciales.Checked = True) Then
            Label8.Text = "CÁLCULO APROXIMADO DEL RETROCESO"
            Label1.Text = "Peso de la bala en grains"
            Label2.Text = "Velocidad inicial en m/seg"
            Label3.Text = "Peso pólvora en grains"
            Label5.Text = "Peso del arma en Kg"
            Calculo.Text = "CALCULAR ¡¡CULATAZO!!"
            Label6.Text = "Retroceso en ft.-lb"
            Label7.Text = "Retroceso en julios"
            Label4.Text = "Velocidad (m/seg)"
        End If

    End Sub


    ''' <summary>
    ''' Enter is swallowed, and a dot is replaced by a typed comma, so the weight reaches
    ''' Calculo_Click with a comma decimal separator.
    ''' </summary>
    Private Sub arma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Arma.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
        ElseIf e.KeyChar = "."c Then
            'La inversa no funcionaba
            e.Handled = True
            SendKeys.Send(",")
        End If

    End Sub

    Private Sub Calculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculo.Click

        ' A box that does not convert, such as the empty weight, jumps to L0 with a type mismatch
        ' (error 13), which is reported.
        On Error GoTo L0
        Dim Peso As Double
        Dim PesoArma As Double

        Dim FactorPolvora As Double = 1.5
        Dim EnergiaPolvora As Double
        Dim RetrocesoEnLibrasPie As Double
        Dim RetrocesoEnPies As Double
        Dim RetrocesoEnJulios As Double

        ' Imperial: 225400 is 7000 grains per pound times 32.2, and the powder counts at 1.5 times
        ' muzzle velocity. Example: a 150 gr bullet at 2800 fps with 50 gr of powder in an 8 lb
        ' gun gives 2.795, a recoil of about 11.25 fps, 15.7 ft-lb and 21.3 J.
        If (Form2.RadioButtonInglesas.Checked = True) Then

            ' The text is converted to Double under the current culture. Empty or non-numeric
            ' input goes to L0, and a zero weight gives Infinity or NaN instead of an error.
            PesoArma = Arma.Text

            ' Cuanta energía de pólvora añadida
            EnergiaPolvora = ((Grains.Text * VelBala.Text) + (Polvora.Text * FactorPolvora * VelBala.Text)) / 225400

            ' La energia comunicada por la explosión es igual a la energía cinetica del arma por lo tanto el retroceso es
            RetrocesoEnPies = 32.2 * EnergiaPolvora / PesoArma

            ' y la energía en el retroceso

            RetrocesoEnLibrasPie = (PesoArma * Math.Pow(RetrocesoEnPies, 2)) / 64.4
            VelocRetro.Text = Format(RetrocesoEnPies, "#0.0")

            Resultado.Text = Format(RetrocesoEnLibrasPie, "#0.0")

            ' 1.356 converts ft-lb to joules.
            RetrocesoEnJulios = RetrocesoEnLibrasPie * 1.356

            Resultado2.Text = Format(RetrocesoEnJulios, "#0.0")

        Else

            ' Metric: the inputs become fps and pounds so the imperial formula applies. Only the
            ' recoil speed is shown back in m/s; the energy stays in ft-lb.
            Peso = Arma.Text

            ' El peso de la cajita arma pasado a libras
            PesoArma = Peso * 2.2046341

            ' La energia aplicada a la explosion
            EnergiaPolvora = ((Grains.Text * (VelBala.Text * 3.28084)) + (Polvora.Text * FactorPolvora * (VelBala.Text * 3.28084))) / 225400

            ' La energia comunicada por la explosión es igual a la energía cinetica del arma por lo tanto el retroceso es
            RetrocesoEnPies = 32.2 * EnergiaPolvora / PesoArma

            VelocRetro.Text = Format(RetrocesoEnPies / 3.28084, "#0.0")

            ' y la energía en el retroceso
            RetrocesoEnLibrasPie = PesoArma * (Math.Pow(RetrocesoEnPies, 2)) / 64.4

            Resultado.Text = Format(RetrocesoEnLibrasPie, "#0.0")

            RetrocesoEnJulios = RetrocesoEnLibrasPie * 1.356
            Resultado2.Text = Format(RetrocesoEnJulios, "#0.0")

        End If
L0:
        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If

    End Sub

    Private Sub Resultado_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resultado.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FormRetroceso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
