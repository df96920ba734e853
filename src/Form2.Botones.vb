' Drives the main calculator window's buttons and its unit-system switch. Choosing a metric source
' (commercial cartridges or the user's own) or the imperial system rewrites the captions of this
' form and of Form8, CajonSastre, Form5 and VISOR into Spanish or English. It then loads that
' system's tables or opens a further form (Form7, Form13 or Form6), and blanks the result boxes
' through LimpiarValores. The three radio buttons keep one another exclusive by hand: each metric
' handler unchecks RadioButtonInglesas, and the imperial handler unchecks both metric ones.
' Comparison is a fixed two-step sequence, COMPARAR1 then COMPARAR2, that copies the displayed
' results into the P and then the S fields before Button6_Click is called.
Imports System.Drawing.Imaging
Imports System.Math
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for both the check and the uncheck of this button. The relabel block is gated on focus
    ''' inside GroupBox2, not on Checked. A change made from code while focus is elsewhere leaves
    ''' the captions alone. While focus is in GroupBox2, the block runs for the uncheck event as
    ''' well as the check.
    ''' </summary>
    Private Sub RadioButtonComerciales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonComerciales.CheckedChanged
        If GroupBox2.ContainsFocus Then

            'CAMBIOS DE IDIOMA EN FUNCIÓN DEL BOTÓN ACTIVO
            Marca.Text = "MARCA-CARTUCHO-TIPO DE BALA" : Label1.Text = "DISTANCIA (m)" : Label9.Text = "VELOCIDAD (m/seg)"
            ' Spanish captions for the metric system. The same assignments are repeated in the
            ' own-cartridges handler below, so a caption change has to be made in both places.
            Label10.Text = "ENERGÍA (julios)" : Label12.Text = "TIEMPO DE VUELO (seg)" : Label3.Text = "DISTANCIA HORIZONTAL (m)"
            Label33.Text = "DISTANCIA REAL o GEOM. (m)" : Trajectory.Text = "Elevación sobre l. visión (cm)" : Label16.Text = "PENDIENTE  TERRENO:"
            Label6.Text = "Altura visor sobre eje cañón:" : Label19.Text = "grados" : Label20.Text = "minutos" : Label21.Text = "segundos"
            Label54.Text = "m" : Label55.Text = "m" : Label62.Text = "VISOR REGULADO A:" : Label45.Text = "Elev. a 25 m. (cm)"

            ' Column headings for the animal speeds of the lead table, in km/h. The Adelanto5_,
            ' Adelanto10_, Adelanto15_, Adelanto20_ and Adelanto36_ boxes cleared in
            ' LimpiarValores carry the same numbers in their names.
            Label8.Text = "5" : Label36.Text = "10" : Label37.Text = "15" : Label38.Text = "20" : Label39.Text = "36"

            ' Label70, Label7, Label64, Label65, Label66 and Label67 are separate labels that read
            ' together as VELOCIDAD DEL ANIMAL EN Km/h. The imperial handler refills the same six
            ' with a different split.
            Label11.Text = "ADELANTO DEL DISPARO (cm)" : Label70.Text = "VELO-" : Label7.Text = "CIDAD" : Label64.Text = " DEL"
            Label65.Text = "ANIMAL" : Label66.Text = "  EN" : Label67.Text = "Km/h" : Label46.Text = "CALIBRE EN PULGADAS" : Label5.Text = "  PESO:"
            Label18.Text = "TRAYECTORIA HORIZONTAL" : Label40.Text = "TRAYECTORIA VERTICAL" : Label63.Text = "DENSIDAD SECCIONAL"
            CoefBal.Text = "COEF. BALÍSTICO" : Label6.Text = "ALTURA VISOR SOBRE EJE CAÑÓN (cm):"

            Button2.Text = "CALCULADORAS TRADICIONALES" : Button5.Text = "AYUDA" : Button1.Text = "SALIR" : printButton.Text = "IMPRESORA"
            TablaVisor.Text = "CREAR TABLA DEL VISOR" : Retroceso.Text = "ENERGÍA DE RETROCESO"
            Button3.Text = "Utilidades"
            Label48.Text = "En rojo la trayectoria del proyectil" : Label49.Text = "Dentro del rectángulo VERDE el proyectil impactaría dentro de zona vital" : Label50.Text = "Escala vertical ampliada 28 veces"
            Label30.Text = "Visual" : Label34.Text = "Ángulo desplazamiento del animal respecto al tiro:"

            'Cambiamos de idioma el form8
            Form8.Button1.Text = "VOLVER" : Form8.Label11.Text = "Velocidad (m/seg)" : Form8.Label18.Text = "Velocidad (m/seg)"
            Form8.Label12.Text = "Energía (julios)" : Form8.Label17.Text = "Energía (julios)" : Form8.Label13.Text = "Trayectoria (cm)"
            Form8.Label16.Text = "Trayectoria (cm)" : Form8.Label14.Text = "Coeficiente Balístico" : Form8.Label15.Text = "Coeficiente Balístico"
            Form8.Label28.Text = "Densidad seccional" : Form8.Label29.Text = "Densidad seccional"

            'Cambiamos de idioma el CajonSastre
            CajonSastre.Calc_CB.Text = "Cálculo del Coeficiente Balístico. Método Velocidad Terminal" : CajonSastre.Button1.Text = "Conversión de unidades"
            CajonSastre.Button3.Text = "VOLVER"

            'Cambios de idioma en Form5
            Form5.Label14.Text = "PESO" : Form5.Label13.Text = "LONGITUD" : Form5.Label43.Text = "ÁNGULOS" : Form5.Label15.Text = "ENERGÍA"
            Form5.Label24.Text = "VELOCIDAD" : Form5.Label38.Text = "TEMPERATURA" : Form5.VOLVER.Text = "VOLVER" : Form5.Label52.Text = "Gramos"
            Form5.Label2.Text = "Libras" : Form5.Label3.Text = "Metros" : Form5.Label5.Text = "Yardas" : Form5.Label6.Text = "Pulgadas"
            Form5.Label4.Text = "Pies" : Form5.Label48.Text = "cm" : Form5.Label49.Text = "cm" : Form5.Label50.Text = "cm" : Form5.Label17.Text = "m"
            Form5.Label18.Text = "m" : Form5.Label19.Text = "m" : Form5.Label7.Text = "Julios" : Form5.Label8.Text = "Libras-pies"
            Form5.Label11.Text = "pies/s"

            TablaVisor.Text = "CREAR TABLA DEL VISOR"
            GroupBox2.Text = "SISTÉMA MÉTRICO" : GroupBox3.Text = "SISTÉMA INGLÉS"
            Me.Text = "CALCULADORA DE MONTERÍA. Corrección del disparo a animales en movimiento. Modificación de la trayectoria del proyectil."

            VISOR.Label1.Text = "CON SU VISOR REGULADO A:" : VISOR.Label2.Text = "metros" : VISOR.Label3.Text = "1 click mueve a 100 m"
            VISOR.Label4.Text = "milimetros"
            VISOR.Label5.Text = "Elevación punto de impacto (sentido H/A)" : VISOR.Label6.Text = "CERO a 50 m" : VISOR.Label7.Text = "CERO a 100 m"
            VISOR.Label8.Text = "CERO a 150 m" : VISOR.Label9.Text = "CERO a 200 m" : VISOR.Label10.Text = "CERO a 250 m"
            VISOR.Label11.Text = "CERO a 300 m"
            VISOR.Label12.Text = "CLICK en sentido" : VISOR.Label15.Text = "CLICK en sentido"
            VISOR.Label17.Text = "CLICK en sentido" : VISOR.Label19.Text = "CLICK en sentido"
            VISOR.Label21.Text = "CLICK en sentido" : VISOR.Label23.Text = "CLICK en sentido"
            VISOR.Label28.Text = "PARA OTRA DISTANCIA"

            RadioButtonInglesas.Text = "Sistema Anglosajón de Unidades"

            ' Both metric sources are enabled again before the result boxes are cleared.
            RadioButtonComerciales.Enabled = True
            RadioButtonMisCartuchos.Enabled = True
            ' Clears the results, so figures computed under the previous captions or for the
            ' previous cartridge are not left beside the new ones.
            Call LimpiarValores()

        End If
        ' The load step depends only on Checked, so it runs once per selection whatever has focus.
        ' Unchecking RadioButtonInglesas raises that button's handler, but that handler acts only
        ' when it is checked, so the handlers do not bounce back and forth. The metric tables are
        ' loaded before Form7 and the Wiki control appear.
        If RadioButtonComerciales.Checked = True Then
            RadioButtonInglesas.Checked = False
            Label51.Visible = False
            Call CargarMatricesMetricas()
            Form7.Show()
            Wiki.Show()
        End If
    End Sub


    ''' <summary>
    ''' Applies the same Spanish captions and clearing as the commercial handler, under the same
    ''' GroupBox2 focus gate.
    ''' </summary>
    Private Sub RadioButtonMisCartuchos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMisCartuchos.CheckedChanged
        If GroupBox2.ContainsFocus Then
            Marca.Text = "MARCA-CARTUCHO-TIPO DE BALA" : Label1.Text = "DISTANCIA (m)" : Label9.Text = "VELOCIDAD (m/seg)"
            Label10.Text = "ENERGÍA (julios)" : Label12.Text = "TIEMPO DE VUELO (seg)" : Label3.Text = "DISTANCIA HORIZONTAL (m)"
            Label33.Text = "DISTANCIA REAL o GEOM. (m)" : Trajectory.Text = "Elevación sobre l. visión (cm)" : Label16.Text = "PENDIENTE  TERRENO:"
            Label6.Text = "Altura visor sobre eje cañón:" : Label19.Text = "grados" : Label20.Text = "minutos" : Label21.Text = "segundos"
            Label54.Text = "m" : Label55.Text = "m" : Label62.Text = "VISOR REGULADO A:" : Label45.Text = "Elev. a 25 m. (cm)"

            Label8.Text = "5" : Label36.Text = "10" : Label37.Text = "15" : Label38.Text = "20" : Label39.Text = "36"

            Label11.Text = "ADELANTO DEL DISPARO (cm)" : Label70.Text = "VELO-" : Label7.Text = "CIDAD" : Label64.Text = " DEL"
            Label65.Text = "ANIMAL" : Label66.Text = "  EN" : Label67.Text = "Km/h" : Label46.Text = "CALIBRE EN PULGADAS" : Label5.Text = "  PESO:"
            Label18.Text = "TRAYECTORIA HORIZONTAL" : Label40.Text = "TRAYECTORIA VERTICAL" : Label63.Text = "DENSIDAD SECCIONAL"
            CoefBal.Text = "COEF. BALÍSTICO" : Label6.Text = "ALTURA VISOR SOBRE EJE CAÑÓN (cm)"

            Button2.Text = "CALCULADORAS TRADICIONALES" : Button5.Text = "AYUDA" : Button1.Text = "SALIR" : printButton.Text = "IMPRESORA"
            TablaVisor.Text = "CREAR TABLA DEL VISOR"
            GroupBox2.Text = "SISTÉMA MÉTRICO" : GroupBox3.Text = "SISTÉMA INGLÉS"
            Me.Text = "CALCULADORA DE MONTERÍA. Corrección del disparo a animales en movimiento. Modificación de la trayectoria del proyectil."
            Retroceso.Text = "ENERGÍA DE RETROCESO"
            Button3.Text = "Utilidades"
            Label48.Text = "En rojo la trayectoria del proyectil"
            Label49.Text = "Dentro del rectángulo VERDE el proyectil impactaría dentro de zona vital"
            Label50.Text = "Escala vertical ampliada 28 veces"
            Label30.Text = "Visual"
            Label34.Text = "Ángulo desplazamiento del animal respecto al tiro:"

            'Cambiamos de idioma el form8
            Form8.Button1.Text = "VOLVER" : Form8.Label11.Text = "Velocidad (m/seg)" : Form8.Label18.Text = "Velocidad (m/seg)"
            Form8.Label12.Text = "Energía (julios)" : Form8.Label17.Text = "Energía (julios)" : Form8.Label13.Text = "Trayectoria (cm)"
            Form8.Label16.Text = "Trayectoria (cm)" : Form8.Label14.Text = "Coeficiente Balístico" : Form8.Label15.Text = "Coeficiente Balístico"
            Form8.Label28.Text = "Densidad seccional" : Form8.Label29.Text = "Densidad seccional"

            'Cambiamos de idioma el CajonSastre
            CajonSastre.Calc_CB.Text = "Cálculo del Coeficiente Balístico. Método Velocidad Terminal" : CajonSastre.Button1.Text = "Conversión de unidades"
            CajonSastre.Button3.Text = "VOLVER"

            'Cambios de idioma en Form5
            Form5.Label14.Text = "PESO" : Form5.Label13.Text = "LONGITUD" : Form5.Label43.Text = "ÁNGULOS" : Form5.Label15.Text = "ENERGÍA"
            Form5.Label24.Text = "VELOCIDAD" : Form5.Label38.Text = "TEMPERATURA" : Form5.VOLVER.Text = "VOLVER" : Form5.Label52.Text = "Gramos"
            Form5.Label2.Text = "Libras" : Form5.Label3.Text = "Metros" : Form5.Label5.Text = "Yardas" : Form5.Label6.Text = "Pulgadas"
            Form5.Label4.Text = "Pies" : Form5.Label48.Text = "cm" : Form5.Label49.Text = "cm" : Form5.Label50.Text = "cm" : Form5.Label17.Text = "m"
            Form5.Label18.Text = "m" : Form5.Label19.Text = "m" : Form5.Label7.Text = "Julios" : Form5.Label8.Text = "Libras-pies"
            Form5.Label11.Text = "pies/s"

            TablaVisor.Text = "CREAR TABLA DEL VISOR"

            VISOR.Label1.Text = "CON SU VISOR REGULADO A:" : VISOR.Label2.Text = "metros" : VISOR.Label3.Text = "1 click mueve a 100 m"
            VISOR.Label4.Text = "milimetros"
            VISOR.Label5.Text = "Elevación punto de impacto (sentido H/A)" : VISOR.Label6.Text = "CERO a 50 m" : VISOR.Label7.Text = "CERO a 100 m"
            VISOR.Label8.Text = "CERO a 150 m" : VISOR.Label9.Text = "CERO a 200 m" : VISOR.Label10.Text = "CERO a 250 m"
            VISOR.Label11.Text = "CERO a 300 m"
            VISOR.Label12.Text = "CLICK en sentido" : VISOR.Label15.Text = "CLICK en sentido"
            VISOR.Label17.Text = "CLICK en sentido" : VISOR.Label19.Text = "CLICK en sentido"
            VISOR.Label21.Text = "CLICK en sentido" : VISOR.Label23.Text = "CLICK en sentido"
            VISOR.Label28.Text = "PARA OTRA DISTANCIA"
            RadioButtonInglesas.Text = "Sistema Anglosajón de Unidades"

            RadioButtonComerciales.Enabled = True
            RadioButtonMisCartuchos.Enabled = True
            Call LimpiarValores()

        End If
        ' On selection this path only unchecks the imperial choice and opens Form13 with Show,
        ' which is modeless. It does not load the metric tables, hide Label51 or show Wiki, as the
        ' commercial path does.
        If RadioButtonMisCartuchos.Checked = True Then

            RadioButtonInglesas.Checked = False
            Form13.Show()

        End If
    End Sub

    ''' <summary>
    ''' Blanks the cartridge identity, the ballistics inputs and the result grid at 0 to 300 in
    ''' steps of 50. The grid covers velocity, energy, flight time, elevation, and the lead at each
    ''' of the five animal speeds. The elevation row has no 0 box, because COMPARAR1 and COMPARAR2
    ''' derive that point from AltVisor, which is cleared here as well. LCañon is not cleared, so
    ''' the barrel length survives a change of source or unit system.
    ''' </summary>
    Private Sub LimpiarValores()

        Titulo.Text = ""
        CBalistico.Text = ""
        Velocidad0.Text = ""
        Velocidad50.Text = ""
        Velocidad100.Text = ""
        Velocidad150.Text = ""
        Velocidad200.Text = ""
        Velocidad250.Text = ""
        Velocidad300.Text = ""
        Energia0.Text = ""
        Energia50.Text = ""
        Energia100.Text = ""
        Energia150.Text = ""
        Energia200.Text = ""
        Energia250.Text = ""
        Energia300.Text = ""
        Vuelo50.Text = ""
        Vuelo100.Text = ""
        Vuelo150.Text = ""
        Vuelo200.Text = ""
        Vuelo250.Text = ""
        Vuelo300.Text = ""
        Calibre.Text = ""
        MasaGrains.Text = ""
        Gramos.Text = ""
        DS.Text = ""
        AltVisor.Text = ""
        ' Lead boxes are named Adelanto<speed>_<distance>, where speed is the km/h heading and
        ' distance is the range column. Adelanto20_150, for example, is the lead for an animal at
        ' 20 km/h at the 150 column.
        Adelanto5_0.Text = ""
        Adelanto5_50.Text = ""
        Adelanto5_100.Text = ""
        Adelanto5_150.Text = ""
        Adelanto5_200.Text = ""
        Adelanto5_250.Text = ""
        Adelanto5_300.Text = ""
        Adelanto10_0.Text = ""
        Adelanto10_50.Text = ""
        Adelanto10_100.Text = ""
        Adelanto10_150.Text = ""
        Adelanto10_200.Text = ""
        Adelanto10_250.Text = ""
        Adelanto10_300.Text = ""
        Adelanto15_0.Text = ""
        Adelanto5_50.Text = ""
        Adelanto15_50.Text = ""
        Adelanto15_100.Text = ""
        Adelanto15_150.Text = ""
        Adelanto15_200.Text = ""
        Adelanto15_250.Text = ""
        Adelanto15_300.Text = ""
        Adelanto20_0.Text = ""
        Adelanto20_50.Text = ""
        Adelanto20_100.Text = ""
        Adelanto20_150.Text = ""
        Adelanto20_200.Text = ""
        Adelanto20_250.Text = ""
        Adelanto20_300.Text = ""
        Adelanto36_0.Text = ""
        Adelanto36_50.Text = ""
        Adelanto36_100.Text = ""
        Adelanto36_150.Text = ""
        Adelanto36_200.Text = ""
        Adelanto36_250.Text = ""
        Adelanto36_300.Text = ""
        Alt50.Text = ""
        Alt100.Text = ""
        Alt150.Text = ""
        Alt200.Text = ""
        Alt250.Text = ""
        Alt300.Text = ""

    End Sub

    ''' <summary>
    ''' Unlike the metric handlers, this relabel has no focus gate. It runs whenever this button
    ''' becomes checked, including from code, and does nothing at all on uncheck.
    ''' </summary>
    Private Sub RadioButtonInglesas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonInglesas.CheckedChanged
        If RadioButtonInglesas.Checked = True Then

            'CAMBIOS DE IDIOMA EN FUNCIÓN DEL BOTÓN ACTIVO
            Marca.Text = "TRADEMARK-CARTRIDGE-BULLET TYPE" : Label1.Text = "RANGE (yards)" : Label9.Text = "VELOCITY (fps)"
            Label10.Text = "ENERGY (ft lbs)" : Label12.Text = "TIME OF FLY (sec.)" : Label3.Text = "HORIZONTAL RANGE (yards)"
            Label33.Text = "REAL RANGE-GEOM (yards)" : Trajectory.Text = "TRAJECTORY (inchs)" : Label16.Text = "SLANT DISTANCE"
            Label6.Text = "      SIGHT HEIGHT (inchs)" : Label19.Text = "degrees" : Label20.Text = "minutes" : Label21.Text = "seconds"
            Label54.Text = "yd" : Label55.Text = "yd" : Label62.Text = "SIGHT REGULATED TO:" : Label45.Text = "Elev. to 25 yd. (inch)"

            ' The six labels that spell the Spanish speed heading here read ANIMAL SPEED IN
            ' miles/hour, with Label70 left empty.
            Label70.Text = "" : Label7.Text = "ANIMAL" : Label64.Text = "SPEED" : Label65.Text = "IN" : Label66.Text = "miles/" : Label67.Text = "hour"

            ' Lead-table headings in mph. They are rounded-down conversions of the km/h headings
            ' 5, 10, 15, 20 and 36, for example 15 ÷ 1.609 ≈ 9.3, giving 9, and 36 ÷ 1.609 ≈ 22.4,
            ' giving 22. The Adelanto boxes keep their km/h names in both systems.
            Label8.Text = "3" : Label36.Text = "6" : Label37.Text = "9" : Label38.Text = "12" : Label39.Text = "22"

            Label11.Text = "ADVANCEMENT SHOOTING (inches)" : Label46.Text = "INCH CALIBER:" : Label5.Text = "WEIGHT"
            Label18.Text = "HORIZONTAL TRAJECTORY" : Label40.Text = "VERTICAL TRAJECTORY" : Label63.Text = "SECTIONAL DENSITY " : CoefBal.Text = "BALLÍSTIC COEF."

            Button2.Text = "TRADITIONAL CALCULATORS" : Button5.Text = "HELP" : Button1.Text = "QUIT" : printButton.Text = "PRINTER"
            TablaVisor.Text = "CREATE TABLE SIGHT" : Retroceso.Text = "RECOIL ENERGY" : GroupBox2.Text = "METRICAL SYSTEM" : GroupBox3.Text = "ENGLISH SYSTEM"
            Button3.Text = "UTILITY"

            Label48.Text = "Red projectile trajectory"
            Label49.Text = "In side the GREEN rectangle projectile would be a mortal inpact"
            Label50.Text = "Vertical scale zoomed 28 times"
            Label30.Text = "Sight line"
            Label34.Text = "Animal displacement angle:"

            'Cambiamos de idioma el Form8
            Form8.Button1.Text = "RETURN" : Form8.Label11.Text = "Velocity (fps)" : Form8.Label18.Text = "Velocity (fps)"
            Form8.Label12.Text = "Energy (ft lbs)" : Form8.Label17.Text = "Energy (ft lbs)" : Form8.Label13.Text = "Trajectory (inchs)"
            Form8.Label16.Text = "Trajectory (inchs)" : Form8.Label14.Text = "Ballistic Coeficient" : Form8.Label15.Text = "Ballistic Coeficient"
            Form8.Label28.Text = "Sectional density" : Form8.Label29.Text = "Sectional density"

            'Cambiamos de idioma el CajonSastre
            CajonSastre.Calc_CB.Text = "Ballistic Coefficient Calculation. Terminal Velocity" : CajonSastre.Button1.Text = "Unit conversion"
            CajonSastre.Button3.Text = "RETURN"

            'Cambios de idioma en Form5
            Form5.Label14.Text = "WEIGHT" : Form5.Label13.Text = "LENGTH" : Form5.Label43.Text = "ANGLES" : Form5.Label15.Text = "ENERGY"
            Form5.Label24.Text = "VELOCITY" : Form5.Label38.Text = "TEMPERATURE" : Form5.VOLVER.Text = "RETURN" : Form5.Label52.Text = "Grams"
            Form5.Label2.Text = "Pounds" : Form5.Label3.Text = "Meters" : Form5.Label5.Text = "Yards" : Form5.Label6.Text = "Inchs"
            Form5.Label4.Text = "Feet" : Form5.Label48.Text = "in" : Form5.Label49.Text = "in" : Form5.Label50.Text = "in" : Form5.Label17.Text = "yd"
            Form5.Label18.Text = "yd" : Form5.Label19.Text = "yd" : Form5.Label7.Text = "Joules" : Form5.Label8.Text = "Foot pounds"
            ' Form5.Label9 is set here to m/s. The metric handlers do not assign it.
            Form5.Label9.Text = "m/s" : Form5.Label11.Text = "f/s"

            TablaVisor.Text = "CREATE TABLE SIGHT"

            VISOR.Label1.Text = "REGULATED SIGHT TO:" : VISOR.Label2.Text = "yardas" : VISOR.Label3.Text = "1 click moving at 100 yd the amount of:"
            VISOR.Label4.Text = "mm"
            VISOR.Label5.Text = "Elev. point of impact (clockwise: H - counter clockwise: A)" : VISOR.Label6.Text = "0 to 50 yd" : VISOR.Label7.Text = "0 to 100 yd"
            VISOR.Label8.Text = "0 to 150 yd" : VISOR.Label9.Text = "0 to 200 yd" : VISOR.Label10.Text = "0 to 250 yd"
            VISOR.Label11.Text = "0 to 300 yd"
            ' The six CLICK en sentido labels on VISOR are blanked rather than translated.
            VISOR.Label12.Text = "" : VISOR.Label15.Text = ""
            VISOR.Label17.Text = "" : VISOR.Label19.Text = ""
            VISOR.Label21.Text = "" : VISOR.Label23.Text = ""
            VISOR.Label28.Text = "ANY DISTANCE"
            RadioButtonInglesas.Text = "Imperial Units"
            Me.Text = "HUNTING CALCULATOR. Corrección of shot animals in motion. Projectile trajectory modification. "
            ' Same sequence as the commercial handler: hide Label51, load the tables, then show a
            ' form and the Wiki control. Here the imperial tables are loaded and Form6 is shown.
            Label51.Visible = False
            Call CargarMatricesInglesas()
            Form6.Show()
            Wiki.Show()
            ' Unchecking the metric buttons raises their CheckedChanged. Their load branches are
            ' skipped because Checked is False, and their relabel branches run only if focus is in
            ' GroupBox2.
            RadioButtonComerciales.Checked = False
            RadioButtonMisCartuchos.Checked = False
            ' Clearing runs after the metric buttons are unchecked, so the boxes are blank once
            ' the switch to imperial units completes.
            Call LimpiarValores()

        End If
    End Sub

    ''' <summary>
    ''' Shows FormRetroceso modelessly, so the calculator stays usable while it is open.
    ''' </summary>
    Private Sub Retroceso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retroceso.Click
        FormRetroceso.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The calculator is the main window, so closing it ends the program.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Wiki control is made visible by the commercial and imperial handlers once their tables
    ''' are loaded. Clicking it opens Form4.
    ''' </summary>
    Private Sub Wiki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wiki.Click
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Keeps the cartridge now on the calculator as the first of the comparison (the P fields of
    ''' Module1), then offers COMPARAR2 for the second.
    ''' </summary>
    Private Sub COMPARAR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPARAR1.Click
        ' Barrel length goes through Val, so an empty or non-numeric box gives 0 and "60cm" gives
        ' 60. The other values are copied from the Text properties as they stand, and only the
        ' title is trimmed. For PT0, the unary minus converts AltVisor.Text to a number, so "4"
        ' yields -4. An empty box cannot be converted and raises an InvalidCastException before
        ' anything is stored.
        PT = Trim(Titulo.Text) : PC = Calibre.Text : PM = MasaGrains.Text : PLC = Val(LCañon.Text) : PAV = AltVisor.Text
        PCB = CBalistico.Text : PDS = DS.Text
        PV0 = Velocidad0.Text : PV50 = Velocidad50.Text : PV100 = Velocidad100.Text : PV150 = Velocidad150.Text : PV200 = Velocidad200.Text : PV250 = Velocidad250.Text : PV300 = Velocidad300.Text
        PE0 = Energia0.Text : PE50 = Energia50.Text : PE100 = Energia100.Text : PE150 = Energia150.Text : PE200 = Energia200.Text : PE250 = Energia250.Text : PE300 = Energia300.Text
        ' The trajectory starts at the sight height below the line of sight.
        PT0 = -AltVisor.Text : PT50 = Alt50.Text : PT100 = Alt100.Text : PT150 = Alt150.Text : PT200 = Alt200.Text : PT250 = Alt250.Text : PT300 = Alt300.Text
        ' Hiding COMPARAR1 and showing COMPARAR2 enforces the order: the second cartridge can be
        ' kept only after the first. The prompt is set in Spanish whatever unit system is active.
        COMPARAR1.Hide()
        COMPARAR2.BackColor = System.Drawing.Color.Yellow
        COMPARAR2.ForeColor = System.Drawing.Color.Blue
        COMPARAR2.Text = "Guardar SEGUNDO cartucho para su comparación"
        COMPARAR2.Show()
    End Sub

    ''' <summary>
    ''' Keeps the cartridge now on the calculator as the second (the S fields) and shows both in
    ''' Form8.
    ''' </summary>
    Private Sub COMPARAR2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPARAR2.Click
        ' Mirrors COMPARAR1 into the S fields. It uses the same Val handling of barrel length and
        ' the same negated sight height for ST0, with the same failure on an empty AltVisor.
        ST = Trim(Titulo.Text) : SC = Calibre.Text : SM = MasaGrains.Text : SLC = Val(LCañon.Text) : SAV = AltVisor.Text
        SCB = CBalistico.Text : SDS = DS.Text
        SV0 = Velocidad0.Text : SV50 = Velocidad50.Text : SV100 = Velocidad100.Text : SV150 = Velocidad150.Text : SV200 = Velocidad200.Text : SV250 = Velocidad250.Text : SV300 = Velocidad300.Text
        SE0 = Energia0.Text : SE50 = Energia50.Text : SE100 = Energia100.Text : SE150 = Energia150.Text : SE200 = Energia200.Text : SE250 = Energia250.Text : SE300 = Energia300.Text
        ST0 = -AltVisor.Text : ST50 = Alt50.Text : ST100 = Alt100.Text : ST150 = Alt150.Text : ST200 = Alt200.Text : ST250 = Alt250.Text : ST300 = Alt300.Text
        COMPARAR2.Hide()
        ' Passes this click's sender and arguments straight on, so Button6_Click runs as if its
        ' own button had been pressed, now that both P and S fields hold data.
        Button6_Click(sender, e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Form10 is shown modelessly, like the other auxiliary forms opened from this window.
        Form10.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' CajonSastre's captions are rewritten by the radio handlers above, so it opens in the
        ' language of the last selected unit system.
        CajonSastre.Show()
    End Sub

    ''' <summary>
    ''' Clicking the grid index does nothing.
    ''' </summary>
    Private Sub IndiceGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndiceGrid.Click

    End Sub


    Private Sub Label68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label68.Click

    End Sub


    ''' <summary>
    ''' No setup runs on load. In this file, captions, tables and result boxes change only through
    ''' the radio handlers and LimpiarValores.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Editing the barrel length triggers nothing. COMPARAR1 and COMPARAR2 read it through Val when
    ''' a cartridge is kept.
    ''' </summary>
    Private Sub LCañon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LCañon.TextChanged

    End Sub

    ''' <summary>
    ''' LimpiarValores blanking Energia0 raises this event, with no effect.
    ''' </summary>
    Private Sub Energia0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Energia0.TextChanged

    End Sub

    Private Sub Alt50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt50.TextChanged

    End Sub

    Private Sub Alt100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt100.TextChanged

    End Sub

    ''' <summary>
    ''' Sectional density edits trigger no recalculation here.
    ''' </summary>
    Private Sub DS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DS.TextChanged

    End Sub

    ''' <summary>
    ''' The title is read, trimmed, by COMPARAR1 and COMPARAR2. Changing it here does nothing.
    ''' </summary>
    Private Sub Titulo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Titulo.TextChanged

    End Sub

    ''' <summary>
    ''' LimpiarValores setting Calibre to an empty string also raises this event, which does
    ''' nothing.
    ''' </summary>
    Private Sub Calibre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calibre.TextChanged

    End Sub
End Class
