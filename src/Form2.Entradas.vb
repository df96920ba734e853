Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the elevation bar moves. It rebuilds the height table and the trajectory drawing,
    ''' then calls PriCero and SegunCero, so the zero boxes are emptied first and stale zeros never
    ''' sit beside new heights.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll

        PrimerCero.Clear()
        SegundoCero.Clear()
        TablaVisor.Enabled = True
        PictureBox1.Show()
        Label23.Show()
        Label24.Show()
        Label25.Show()
        Label26.Show()
        Label27.Show()
        Label28.Show()
        Label29.Show()
        Label30.Show()
        Label48.Show()
        Label49.Show()
        Label50.Show()
        ' The rise X · sin, in metres (yards in the imperial system), is added to heights in cm
        ' (inches) when a loaded table is moved, so it is scaled by 100 (36).
        FactorCorreccion = If(RadioButtonInglesas.Checked, 36, 100)


        '''''''''''''''''''''''''' DATOS DE PARTIDA ''''''''''''''''''''''''''''''''''''''''''

        CB = CBalistico.Text
        Vini = Velocidad0.Text
        ' An empty sight-height box is written back as 0 so the conversion just below has a
        ' number. That write also fires AltVisor_TextChanged.
        If AltVisor.Text = "" Then
            AltVisor.Text = 0
        End If
        ' The sight height is typed in cm. Dividing by 100 gives metres, and the minus sign makes
        ' it an offset added to every height, so a 4 cm sight adds -0.04 m.
        AlturaVisor = -(AltVisor.Text) / 100
        ' This Vt and Vm use whatever distance X held from the previous pass. The branch below
        ' recomputes both for each distance, and CB is a divisor in each formula, so a zero
        ' coefficient gives infinities.
        Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
        Vm = (Vini + Vt) / 2

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''' TERRENO ''''''''''''''''''''''''''''''''''''''
        PendienteTerreno = HScrollBar2.Value / 3600
        ' The slope bar counts arc-seconds, so Value/3600 is degrees. The grade is tan of that
        ' times 100, rounded to six places and then truncated: 16200 s = 4.5° gives 7.87, shown as
        ' 7.
        TantoPorCiento.Text = Fix(Math.Round(Math.Tan((PendienteTerreno * Math.PI) / 180) * 100, 6))
        GradosPendiente = Fix(PendienteTerreno)
        GradosTerreno.Text = GradosPendiente
        ' Minutes come from the truncated fraction of a degree, and seconds are whatever remains
        ' of Value: 5000 gives 1.3889°, so 1°, 23′ and 5000 − 3600 − 1380 = 20″.
        MinutosPendiente = Fix((PendienteTerreno - GradosPendiente) * 60)
        SegundosPendiente = HScrollBar2.Value - ((GradosPendiente * 3600) + (MinutosPendiente * 60))
        MinutosTerreno.Text = MinutosPendiente
        SegundosTerreno.Text = SegundosPendiente


        If TodoLeido = False Then

            ' A zero sight height only raises a warning; the calculation still goes on with a zero
            ' offset.
            If AlturaVisor = 0 Then
                MsgBox("¡ADVERTENCIA! No existe altura del visor.", MsgBoxStyle.Critical)

            End If

            ' In this branch the bar counts thousandths of a degree, so Value 1500 means 1.5°.
            ' CLng rounds the seconds before the integer division into minutes.
            AnguloElevacion = HScrollBar1.Value() / 1000
            segundos = (AnguloElevacion * 3600)
            Minutos = CLng(segundos) \ 60

            ' Converted to radians for Math.Sin and Math.Cos. sen2angulo is sin 2θ from the
            ' double-angle identity and Tangente is sin/cos; all are left in class fields.
            AnguloElevacion = AnguloElevacion * 2 * Math.PI / 360
            SenoAngElev = Math.Sin(AnguloElevacion)
            CosenoAngElev = Math.Cos(AnguloElevacion)
            sen2angulo = 2 * SenoAngElev * CosenoAngElev
            Tangente = SenoAngElev / CosenoAngElev

            '''''''''CALCULO SIN LA CORRECCION DEL TERRENO''''''''''''''''''''''''''
            ''''''''''''''''''''''''DISTANCIA 050 m'''''''''''''''''''''''''''''''''
            X = 50
            ' Dividing through by 2·CB gives t = X / (Vini·(1 − 0.000178125·X/CB)), the distance
            ' over a velocity that falls linearly with distance and with the inverse of CB.
            t = (2 * X * CB) / (2 * Vini * CB - 0.00035625 * Vini * X)
            'vt = velocidad final a v050
            Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
            'vm = es la velpcidad media 
            Vm = (Vini + Vt) / 2
            'alt050 es la altura medida con respecto al cero natural 
            Altura50 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            'altura en cm -entre 1 y 3 milesimas es altura del visor no hay que tenerla en cuenta
            Altura50 = Altura50 * 100
            ''''''''''''''''''''''''''DISTANCIA 100 m''''''''''''''''''''''''''''''''''''
            X = 100
            ' For Vini 800 and CB 0.4 at 100 m: t = 80 / (640 − 28.5) = 0.1308 s, Vt = 800 − 67.5
            ' = 732.5 and Vm = 766.25. Gravity then drops 4.9·t² = 0.084 m, so at zero elevation
            ' with a 4 cm sight the height is about −12.4 cm.
            t = (2 * X * CB) / (2 * Vini * CB - 0.00035625 * Vini * X)
            Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
            Vm = (Vini + Vt) / 2
            ' The rise along the bore at the mean velocity, minus free fall with g taken as 9.8
            ' m/s², plus the sight offset, all in metres before the scaling to cm.
            Altura100 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura100 = Altura100 * 100
            '''''''''CALCULO SIN LA CORRECCION DEL TERRENO'''''''''''''''''''''''''''''''
            ''''''''''''''''''''''''''DISTANCIA 150 m''''''''''''''''''''''''''''''''''''
            X = 150
            t = (2 * X * CB) / (2 * Vini * CB - 0.00035625 * Vini * X)
            Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura150 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura150 = Altura150 * 100
            ''''''''''''''''''''''''''DISTANCIA 200 m'''''''''''''''''
            X = 200
            t = (2 * X * CB) / (2 * Vini * CB - 0.00035625 * Vini * X)
            Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura200 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura200 = Altura200 * 100
            '''''''''CALCULO SIN LA CORRECCION DEL TERRENO''''''''''''''''''''''''''''''''
            ''''''''''''''''''''''''''DISTANCIA 250 m''''''''''''''''''''''''''''
            X = 250
            t = (2 * X * CB) / (2 * Vini * CB - 0.00035625 * Vini * X)
            Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura250 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura250 = Altura250 * 100
            ''''''''''''''''''''''''''DISTANCIA 300 m''''''''''''''''''''''''''''''''''''
            X = 300
            ' Every distance repeats the same three formulas with only X changed. A change to the
            ' model has to be made in all six blocks here and in the six of HScrollBar2_Scroll.
            t = (2 * X * CB) / (2 * Vini * CB - 0.00035625 * Vini * X)
            Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura300 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura300 = Altura300 * 100

            ' "###0.0" shows one decimal and at least one integer digit. These texts are what the
            ' sign tests in the loaded-table branch read on a later move.
            Alt50.Text = Format(Altura50, "###0.0")
            Alt100.Text = Format(Altura100, "###0.0")
            Alt150.Text = Format(Altura150, "###0.0")
            Alt200.Text = Format(Altura200, "###0.0")
            Alt250.Text = Format(Altura250, "###0.0")
            Alt300.Text = Format(Altura300, "###0.0")

            ' Redraws the trajectory on a Graphics taken from the control, only after all six
            ' heights are in place.
            GraficoTrayectoria(DibujoTrayectoria.CreateGraphics(), DibujoTrayectoria.Width, DibujoTrayectoria.Height)


        Else

            ' With a loaded table the bar is read in hundredths of a degree, so the same Value
            ' gives ten times the angle of the other branch. For example, Value 150 gives 1.5°,
            ' split by truncation into 1° and 30′.
            AnguloElevacion = HScrollBar1.Value / 100
            grados = CInt(Fix(AnguloElevacion))
            Minutos = Fix((AnguloElevacion - grados) * 60)
            segundos = (AnguloElevacion * 3600)
            AnguloElevacion = AnguloElevacion * 2 * Math.PI / 360
            SenoAngElev = Math.Sin(AnguloElevacion)
            CosenoAngElev = Math.Cos(AnguloElevacion)
            sen2angulo = 2 * SenoAngElev * CosenoAngElev
            Tangente = SenoAngElev / CosenoAngElev


            ''''''''''''CALCULO SIN LA CORRECION DEL TERRENO''''''''''''''''''''''''
            'DISTANCIA A 050 m
            X = 50
            ' The held heights are not recomputed; each is raised by X·sin θ times the unit
            ' factor. For example, 100 m at 0.5° adds 100 · 0.008727 · 100 = 87.3 cm in metric.
            NuevaAltura50 = Altura50 + X * SenoAngElev * FactorCorreccion

            ''''''''''''CALCULO SIN LA CORRECION DEL TERRENO'''''''''''''''''''''''''
            'DISTANCIA A 100 m
            X = 100
            NuevaAltura100 = Altura100 + X * SenoAngElev * FactorCorreccion

            ''''''''''''CALCULO SIN LA CORRECION DEL TERRENO'''''''''''''''''''''''''
            'DISTANCIA A 150 m
            X = 150
            NuevaAltura150 = Altura150 + X * SenoAngElev * FactorCorreccion

            ''''''''''''CALCULO SIN LA CORRECION DEL TERRENO''''''''''''''''''''''''
            'DISTANCIA A 200 m
            X = 200
            NuevaAltura200 = Altura200 + X * SenoAngElev * FactorCorreccion

            ''''''''''''CALCULO SIN LA CORRECION DEL TERRENO''''''''''''''''''''''''
            'DISTANCIA A 250 m
            X = 250
            NuevaAltura250 = Altura250 + X * SenoAngElev * FactorCorreccion

            ' Mid is 1-based, so this compares the first nine characters of the title. Only this
            ' prefix and the one tested below get extra points.
            If Mid(Titulo.Text, 1, 9) = "REMINGTON" Then
                ' The signs of the shown heights locate a crossing of zero between 100 and 150 m.
                ' In that case 137 is taken as a point of height 0 and shifted like the others.
                ' Math.Sign returns an Integer, compared here with the Double 1 or −1.
                If Math.Sign(CDbl(Alt100.Text)) = CDbl("1") And Math.Sign(CDbl(Alt150.Text)) = CDbl("-1") Then

                    X = 137
                    Altura137 = 0.0#
                    NuevaAltura137 = Altura137 + X * SenoAngElev * FactorCorreccion
                End If

                ' Same test one interval further: a crossing between 150 and 200 m adds the point
                ' at 183 with height 0.
                If Math.Sign(CDbl(Alt150.Text)) = CDbl("1") And Math.Sign(CDbl(Alt200.Text)) = CDbl("-1") Then

                    X = 183
                    Altura183 = 0.0#
                    NuevaAltura183 = Altura183 + X * SenoAngElev * FactorCorreccion
                End If

            End If

            ' For this prefix the point at 274 is added with height 0 every time, with no sign
            ' test.
            If Mid(Titulo.Text, 1, 9) = "WEATHERBY" Then

                X = 274
                Altura274 = 0.0#
                NuevaAltura274 = Altura274 + X * SenoAngElev * FactorCorreccion

            End If

            ''''''''''CALCULO SIN LA CORRECION DEL TERRENO''''''''''''''''''''''''
            ' DISTANCIA A 300 m
            X = 300
            NuevaAltura300 = Altura300 + X * SenoAngElev * FactorCorreccion

            ' Only the six standard distances are shown. The extra points stay in their fields for
            ' other code to read.
            Alt50.Text = Format(NuevaAltura50, "###0.0")
            Alt100.Text = Format(NuevaAltura100, "###0.0")
            Alt150.Text = Format(NuevaAltura150, "###0.0")
            Alt200.Text = Format(NuevaAltura200, "###0.0")
            Alt250.Text = Format(NuevaAltura250, "###0.0")
            Alt300.Text = Format(NuevaAltura300, "###0.0")

            PrimerCero.Text = ""
            SegundoCero.Text = ""

            GraficoTrayectoria(DibujoTrayectoria.CreateGraphics(), DibujoTrayectoria.Width, DibujoTrayectoria.Height)

        End If

        ' The zero routines run after the table and drawing are updated, and the second-zero text
        ' is copied to VISOR.Regulado only after both have run.
        PriCero()
        SegunCero()


        VISOR.Regulado.Text = SegundoCero.Text

    End Sub

    ''' <summary>
    ''' Runs when the slope bar moves. It switches which labels and slope-distance boxes are active,
    ''' updates the grade readout and recomputes the slope distances. Without a loaded table, it
    ''' also recomputes the heights.
    ''' </summary>
    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        ' These locals hide any class-level fields with the same names, so the degree, minute and
        ' second values computed here do not reach other methods.
        Dim GradosPendiente, Minutos, MinutosPendiente, segundos, SegundosPendiente As Double
        Dim Vt, Vm As Double

        ' A non-zero slope enables the Real boxes and Label33 and disables the other labels. A
        ' slope of zero reverses every one of these settings.
        If HScrollBar2.Value <> 0 Then


            'SISTEMA INTERNACIONAL METROS Y GRADOS

            Label3.Enabled = False
            Label32.Enabled = False
            Label31.Enabled = False
            Label15.Enabled = False
            Label14.Enabled = False
            Label13.Enabled = False
            Label4.Enabled = False
            Label33.Enabled = True
            Real50.Enabled = True
            Real100.Enabled = True
            Real150.Enabled = True
            Real200.Enabled = True
            Real250.Enabled = True
            Real300.Enabled = True
        Else
            Label3.Enabled = True
            Label32.Enabled = True
            Label31.Enabled = True
            Label15.Enabled = True
            Label14.Enabled = True
            Label13.Enabled = True
            Label4.Enabled = True
            Label33.Enabled = False
            Real50.Enabled = False
            Real100.Enabled = False
            Real150.Enabled = False
            Real200.Enabled = False
            Real250.Enabled = False
            Real300.Enabled = False

        End If

        CB = CBalistico.Text
        Vini = Velocidad0.Text

        ' Same conversion as in the elevation handler: the box holds cm, and the field keeps
        ' negative metres.
        AlturaVisor = -(AltVisor.Text) / 100
        Vt = Vini - 0.0009 * Vini * X * 0.375 / CB
        Vm = (Vini + Vt) / 2

        '''''''''''''' TERRENO ''''''''''''''''''''''''''''''''''''''''''''''''''
        PendienteTerreno = HScrollBar2.Value / 3600
        TantoPorCiento.Text = Fix(Math.Round(Math.Tan((PendienteTerreno * Math.PI) / 180) * 100, 6))
        GradosPendiente = Fix(PendienteTerreno)
        GradosTerreno.Text = GradosPendiente
        MinutosPendiente = Fix((PendienteTerreno - GradosPendiente) * 60)
        SegundosPendiente = HScrollBar2.Value - ((GradosPendiente * 3600) + (MinutosPendiente * 60))
        MinutosTerreno.Text = MinutosPendiente
        SegundosTerreno.Text = SegundosPendiente


        AnguloElevacion = HScrollBar1.Value / 1000
        segundos = AnguloElevacion * 3600

        ' The \ operator rounds the Double seconds to Long before dividing, so 5399.6 s gives 5400
        ' \ 60 = 90.
        Minutos = segundos \ 60
        AnguloElevacion = AnguloElevacion * 2 * Math.PI / 360
        SenoAngElev = Math.Sin(AnguloElevacion)
        CosenoAngElev = Math.Cos(AnguloElevacion)
        sen2angulo = 2 * SenoAngElev * CosenoAngElev
        Tangente = SenoAngElev / CosenoAngElev

        If TodoLeido = False Then

            ''''''''''''CALCULO SIN LA MASCARA'''''''''''''''''''''''''''''''''''''

            'DISTANCIA A 050 metros

            Real50.Text = Fix(Math.Abs(50 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            ' The heights use the same model as the elevation handler, with the distance written
            ' as a literal. The slope changes only the Real boxes, not these heights.
            t = (2 * 50 * CB) / (2 * Vini * CB - 0.00035625 * Vini * 50)
            Vt = Vini - 0.0009 * Vini * 50 * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura50 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura50 = Altura50 * 100

            'DISTANCIA A 100 metros

            Real100.Text = Fix(Math.Abs(100 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            t = (2 * 100 * CB) / (2 * Vini * CB - 0.00035625 * Vini * 100)
            Vt = Vini - 0.0009 * Vini * 100 * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura100 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura100 = Altura100 * 100

            'DISTANCIA A 150 metros

            Real150.Text = Fix(Math.Abs(150 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            t = (2 * 150 * CB) / (2 * Vini * CB - 0.00035625 * Vini * 150)
            Vt = Vini - 0.0009 * Vini * 150 * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura150 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura150 = Altura150 * 100


            'DISTANCIA A 200 metros

            Real200.Text = Fix(Math.Abs(200 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            t = (2 * 200 * CB) / (2 * Vini * CB - 0.00035625 * Vini * 200)
            Vt = Vini - 0.0009 * Vini * 200 * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura200 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura200 = Altura200 * 100

            'DISTANCIA A 250 metros

            Real250.Text = Fix(Math.Abs(250 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            t = (2 * 250 * CB) / (2 * Vini * CB - 0.00035625 * Vini * 250)
            Vt = Vini - 0.0009 * Vini * 250 * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura250 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura250 = Altura250 * 100


            'DISTANCIA A 300 metros

            Real300.Text = Fix(Math.Abs(300 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            t = (2 * 300 * CB) / (2 * Vini * CB - 0.00035625 * Vini * 300)
            Vt = Vini - 0.0009 * Vini * 300 * 0.375 / CB
            Vm = (Vini + Vt) / 2
            Altura300 = Vm * SenoAngElev * t - 4.9 * (t ^ 2) + AlturaVisor
            Altura300 = Altura300 * 100

            ' Unlike the elevation handler, no trajectory redraw or zero recalculation follows
            ' here.
            Alt50.Text = Format(Altura50, "###0.0")
            Alt100.Text = Format(Altura100, "###0.0")
            Alt150.Text = Format(Altura150, "###0.0")
            Alt200.Text = Format(Altura200, "###0.0")
            Alt250.Text = Format(Altura250, "###0.0")
            Alt300.Text = Format(Altura300, "###0.0")


        Else

            ' With a loaded table, only the angle fields and the slope distances are refreshed,
            ' and the held heights stay as they are.
            AnguloElevacion = HScrollBar1.Value / 100
            grados = CInt(Fix(AnguloElevacion))
            Minutos = Fix((AnguloElevacion - grados) * 60)
            segundos = (AnguloElevacion * 3600)
            AnguloElevacion = AnguloElevacion * 2 * Math.PI / 360
            SenoAngElev = Math.Sin(AnguloElevacion)
            CosenoAngElev = Math.Cos(AnguloElevacion)
            sen2angulo = 2 * SenoAngElev * CosenoAngElev
            Tangente = SenoAngElev / CosenoAngElev

            ' The slope distance is the horizontal distance over the cosine of the slope, with π
            ' taken as 3.14159, made positive and truncated. For example, 100 m at 30° gives 100 /
            ' 0.8660 = 115.47, shown as 115.
            Real50.Text = Fix(Math.Abs(50 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            Real100.Text = Fix(Math.Abs(100 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            Real150.Text = Fix(Math.Abs(150 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            Real200.Text = Fix(Math.Abs(200 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            Real250.Text = Fix(Math.Abs(250 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))
            Real300.Text = Fix(Math.Abs(300 / (Math.Cos((PendienteTerreno * 3.14159) / 180))))

        End If

    End Sub

    ''' <summary>
    ''' Velocity edits are ignored while a table is loaded. Otherwise an empty box counts as 0, and
    ''' a zero velocity stops before any recalculation, because comparing a Double with Nothing
    ''' compares it with 0.
    ''' </summary>
    Private Sub Velocidad0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad0.TextChanged

        If TodoLeido Then
            Exit Sub
        End If
        If Velocidad0.Text = "" Then
            Vini = 0
        Else
            Vini = CDbl(Velocidad0.Text)
        End If

        If Vini = Nothing Then
            Exit Sub
        End If

        If MasaGrains.Text <> "" Then
            ' The grams are also worked out here, from grains / 15.432358, into Masa, and the same
            ' figure is shown in Gramos.
            Masa = CDbl(MasaGrains.Text) / 15.432358
            Gramos.Text = Format(Masa, "###0.0")
        End If

        ' The four routines run in this order once Vini, CB and the weight are in their fields.
        ' The weight and coefficient handlers repeat the same sequence.
        CalculoVelocidades()
        CalculoEnergia()
        CalculoVuelo()
        CalculoAdelanto()

        Exit Sub

    End Sub

    ''' <summary>
    ''' Each velocity box, 50 to 300, applies the same rule on every edit: Velocidad50 is locked
    ''' while VelCalculadora is set and editable otherwise.
    ''' </summary>
    Private Sub Velocidad300_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad300.TextChanged

        If VelCalculadora Then
            Velocidad50.Enabled = False
        Else
            Velocidad50.Enabled = True
        End If

    End Sub

    Private Sub Velocidad250_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad250.TextChanged

        If VelCalculadora Then
            Velocidad50.Enabled = False
        Else
            Velocidad50.Enabled = True
        End If

    End Sub

    Private Sub Velocidad200_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad200.TextChanged

        If VelCalculadora Then
            Velocidad50.Enabled = False
        Else
            Velocidad50.Enabled = True
        End If
    End Sub

    Private Sub Velocidad150_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad150.TextChanged

        If VelCalculadora Then
            Velocidad50.Enabled = False
        Else
            Velocidad50.Enabled = True
        End If

    End Sub

    Private Sub Velocidad100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad100.TextChanged

        If VelCalculadora Then
            Velocidad50.Enabled = False
        Else
            Velocidad50.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Editing Velocidad50 itself also applies the rule, so text set on it while VelCalculadora is
    ''' true leaves it disabled.
    ''' </summary>
    Private Sub Velocidad50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad50.TextChanged

        If VelCalculadora Then
            Velocidad50.Enabled = False
        Else
            Velocidad50.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The weight in grains gives PesoGrains, whose bands CalculoVelocidades reads, and the grams.
    ''' </summary>
    Private Sub MasaGrains_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasaGrains.TextChanged

        ' A number that does not convert jumps to L0 with a type mismatch (error 13). The box
        ' emptied by LimpiarValores is not an error.
        On Error GoTo L0
        If MasaGrains.Text <> "" Then
            PesoGrains = MasaGrains.Text
            ' 150 gr gives 9.72 g, shown as "9,7".
            PesoGramos = PesoGrains / 15.432358
            Gramos.Text = Format(PesoGramos, "###0.0")
            ' As with the BC: once there is a velocity, the figures follow the new weight.
            If Vini <> Nothing Then
                CalculoVelocidades()
                CalculoEnergia()
                CalculoVuelo()
                CalculoAdelanto()
            End If
        End If
' Without an error, control also reaches L0, where Err.Number is 0 and nothing is shown. Other
' error numbers reach L0 and show no message.
L0:
        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    ''' <summary>
    ''' Stores the typed sight height as entered, in positive cm. The scroll handlers rebuild the
    ''' field as negative metres from the same box before using it. An empty box leaves the field
    ''' unchanged.
    ''' </summary>
    Private Sub AltVisor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltVisor.TextChanged

        On Error GoTo L0
        If AltVisor.Text <> "" Then
            AlturaVisor = AltVisor.Text
        End If
L0:
        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    ''' <summary>
    ''' An empty box leaves CB at its last value. Otherwise CB takes the new value, and the four
    ''' calculations rerun only if a non-zero velocity is set.
    ''' </summary>
    Private Sub CBalistico_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBalistico.TextChanged

        If CBalistico.Text = "" Then

            Exit Sub

        End If

        CB = CDbl(CBalistico.Text)

        If Vini = Nothing Then

            Exit Sub

        End If

        CalculoVelocidades()
        CalculoEnergia()
        CalculoVuelo()
        CalculoAdelanto()

    End Sub

    ''' <summary>
    ''' Clears each box of the grid, rows 1 to 5 by columns 1 to 7, through Limpia_PictureBox with
    ''' that box's own Graphics, width and height.
    ''' </summary>
    Sub LimpiarJabalies()

        Limpia_PictureBox(PictureBox_1_1.CreateGraphics(), PictureBox_1_1.Width, PictureBox_1_1.Height)
        Limpia_PictureBox(PictureBox_1_2.CreateGraphics(), PictureBox_1_2.Width, PictureBox_1_2.Height)
        Limpia_PictureBox(PictureBox_1_3.CreateGraphics(), PictureBox_1_3.Width, PictureBox_1_3.Height)
        Limpia_PictureBox(PictureBox_1_4.CreateGraphics(), PictureBox_1_4.Width, PictureBox_1_4.Height)
        Limpia_PictureBox(PictureBox_1_5.CreateGraphics(), PictureBox_1_5.Width, PictureBox_1_5.Height)
        Limpia_PictureBox(PictureBox_1_6.CreateGraphics(), PictureBox_1_6.Width, PictureBox_1_6.Height)
        Limpia_PictureBox(PictureBox_1_7.CreateGraphics(), PictureBox_1_7.Width, PictureBox_1_7.Height)

        Limpia_PictureBox(PictureBox_2_1.CreateGraphics(), PictureBox_2_1.Width, PictureBox_2_1.Height)
        Limpia_PictureBox(PictureBox_2_2.CreateGraphics(), PictureBox_2_2.Width, PictureBox_2_2.Height)
        Limpia_PictureBox(PictureBox_2_3.CreateGraphics(), PictureBox_2_3.Width, PictureBox_2_3.Height)
        Limpia_PictureBox(PictureBox_2_4.CreateGraphics(), PictureBox_2_4.Width, PictureBox_2_4.Height)
        Limpia_PictureBox(PictureBox_2_5.CreateGraphics(), PictureBox_2_5.Width, PictureBox_2_5.Height)
        Limpia_PictureBox(PictureBox_2_6.CreateGraphics(), PictureBox_2_6.Width, PictureBox_2_6.Height)
        Limpia_PictureBox(PictureBox_2_7.CreateGraphics(), PictureBox_2_7.Width, PictureBox_2_7.Height)

        Limpia_PictureBox(PictureBox_3_1.CreateGraphics(), PictureBox_3_1.Width, PictureBox_3_1.Height)
        Limpia_PictureBox(PictureBox_3_2.CreateGraphics(), PictureBox_3_2.Width, PictureBox_3_2.Height)
        Limpia_PictureBox(PictureBox_3_3.CreateGraphics(), PictureBox_3_3.Width, PictureBox_3_3.Height)
        Limpia_PictureBox(PictureBox_3_4.CreateGraphics(), PictureBox_3_4.Width, PictureBox_3_4.Height)
        Limpia_PictureBox(PictureBox_3_5.CreateGraphics(), PictureBox_3_5.Width, PictureBox_3_5.Height)
        Limpia_PictureBox(PictureBox_3_6.CreateGraphics(), PictureBox_3_6.Width, PictureBox_3_6.Height)
        Limpia_PictureBox(PictureBox_3_7.CreateGraphics(), PictureBox_3_7.Width, PictureBox_3_7.Height)

        Limpia_PictureBox(PictureBox_4_1.CreateGraphics(), PictureBox_4_1.Width, PictureBox_4_1.Height)
        Limpia_PictureBox(PictureBox_4_2.CreateGraphics(), PictureBox_4_2.Width, PictureBox_4_2.Height)
        Limpia_PictureBox(PictureBox_4_3.CreateGraphics(), PictureBox_4_3.Width, PictureBox_4_3.Height)
        Limpia_PictureBox(PictureBox_4_4.CreateGraphics(), PictureBox_4_4.Width, PictureBox_4_4.Height)
        Limpia_PictureBox(PictureBox_4_5.CreateGraphics(), PictureBox_4_5.Width, PictureBox_4_5.Height)
        Limpia_PictureBox(PictureBox_4_6.CreateGraphics(), PictureBox_4_6.Width, PictureBox_4_6.Height)
        Limpia_PictureBox(PictureBox_4_7.CreateGraphics(), PictureBox_4_7.Width, PictureBox_4_7.Height)

        Limpia_PictureBox(PictureBox_5_1.CreateGraphics(), PictureBox_5_1.Width, PictureBox_5_1.Height)
        Limpia_PictureBox(PictureBox_5_2.CreateGraphics(), PictureBox_5_2.Width, PictureBox_5_2.Height)
        Limpia_PictureBox(PictureBox_5_3.CreateGraphics(), PictureBox_5_3.Width, PictureBox_5_3.Height)
        Limpia_PictureBox(PictureBox_5_4.CreateGraphics(), PictureBox_5_4.Width, PictureBox_5_4.Height)
        Limpia_PictureBox(PictureBox_5_5.CreateGraphics(), PictureBox_5_5.Width, PictureBox_5_5.Height)
        Limpia_PictureBox(PictureBox_5_6.CreateGraphics(), PictureBox_5_6.Width, PictureBox_5_6.Height)
        Limpia_PictureBox(PictureBox_5_7.CreateGraphics(), PictureBox_5_7.Width, PictureBox_5_7.Height)

    End Sub

End Class
