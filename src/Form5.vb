''' <summary>
''' Unit conversions in a WinForms form: mass in grams, grains, kilos and pounds; length in metres,
''' feet, yards and inches; energy; speed; and temperature, plus three scaled values computed from
''' the MOAS box as it changes. Each converter group works the same way: pressing Enter in any box
''' reads that box as the source, converts it to every other unit of its group and writes the
''' results back. The class-level Double fields hold the last values computed, and each handler
''' overwrites them. The Libras2 and libraspie handlers both write librasDbl, so after both groups
''' are used it holds whichever was entered last. The MOAS formula depends on which radio button is
''' checked on Form2's default instance, so that form must still exist while this one is open.
''' </summary>
Public Class Form5

    Dim gramosDbl As Double
    Dim granosDbl As Double
    Dim metrosDbl As Double
    Dim piesDbl As Double
    Dim yardasDbl As Double
    Dim KmHDbl As Double
    Dim msegDbl As Double
    Dim cmDbl As Double
    Dim pulgadasDbl As Double
    Dim librasDbl As Double
    Dim juliosDbl As Double
    Dim KilosDbl As Double
    Dim piesSegDbl As Double

    ''' <summary>
    ''' Closes this form, then shows the Form2 default instance again, returning to the screen that
    ''' set the MOAS options.
    ''' </summary>
    Private Sub VOLVER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VOLVER.Click
        Me.Close()
        SyveDex.Form2.Show()
    End Sub

    ''' <summary>
    ''' Recomputes the three results on every keystroke. An empty box clears them.
    ''' </summary>
    Private Sub MOAS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOAS.TextChanged
        If MOAS.Text = "" Then
            MOAS50.Text = ""
            MOAS100.Text = ""
            MOAS200.Text = ""
        End If
        ' Text that is not yet a number, such as a lone sign, leaves the three results as they were.
        If IsNumeric(MOAS.Text) Then
            ' A zero, or neither option checked on Form2, leaves the three results as they were.
            If MOAS.Text <> 0 Then
                ' Both of these options use the divisor 216. For MOAS = 2 the first result is
                ' 314.159 * 2 / 216 = 2.9089, shown as "2.91". The three factors double each time,
                ' so the three results always keep the ratio 1 : 2 : 4.
                If Form2.RadioButtonComerciales.Checked = True Or Form2.RadioButtonMisCartuchos.Checked = True Then
                    MOAS50.Text = Format(314.159 * MOAS.Text / 216, "###0.00")
                    MOAS100.Text = Format(628.318 * MOAS.Text / 216, "###0.00")
                    MOAS200.Text = Format((1256.636 * MOAS.Text / 216), "###0.00")
                End If
                ' This branch multiplies by 36 / 21600, which is 1/600, so the same input gives
                ' smaller results. For MOAS = 2 the first result is 314.159 * 2 / 600 = 1.0472,
                ' shown as "1.05". These two If blocks are independent and are not an If/Else.
                If Form2.RadioButtonInglesas.Checked = True Then
                    MOAS50.Text = Format(314.159 * MOAS.Text * 36 / 21600, "###0.00")
                    MOAS100.Text = Format(628.318 * MOAS.Text * 36 / 21600, "###0.00")
                    MOAS200.Text = Format((1256.636 * MOAS.Text * 36 / 21600), "###0.00")
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Every KeyPress handler below starts the same way. A typed point is swallowed and a comma is
    ''' typed in its place, so the box only ever holds commas as decimal marks. The implicit
    ''' text-to-Double assignments below parse using the current culture.
    ''' </summary>
    Private Sub Gramos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Gramos.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        ' Conversion happens only on Enter, never while typing. Handled = True keeps the Enter key
        ' from reaching the TextBox.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If Gramos.Text <> "" Then
                ' The implicit String-to-Double conversion works because the file relies on
                ' late-bound conversions. Each derived value below is computed from the
                ' full-precision field, not from the rounded text already displayed.
                gramosDbl = Gramos.Text
                ' Example: 10 grams gives 154.32358, shown as "154.32". Kilos are 0.010, shown as
                ' "0.010". Pounds are 0.010 / 0.45359 = 0.022046, shown as "0.022".
                granosDbl = gramosDbl * 15.432358
                Granos.Text = Format(granosDbl, "###0.00")
                KilosDbl = (gramosDbl / 1000)
                kilo.Text = Format(KilosDbl, "###0.000")
                librasDbl = KilosDbl / 0.45359
                Libras2.Text = Format(librasDbl, "###0.000")
            End If
        End If
    End Sub

    Private Sub Granos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Granos.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If Granos.Text <> "" Then
                ' This is the inverse of the grams handler. Dividing by the same 15.432358 keeps a
                ' grams→grains→grams round trip exact up to display rounding.
                granosDbl = Granos.Text
                gramosDbl = granosDbl / 15.432358
                Gramos.Text = Format(gramosDbl, "###0.00")
                KilosDbl = gramosDbl / 1000
                kilo.Text = Format(KilosDbl, "###0.000")
                librasDbl = KilosDbl / 0.45359
                Libras2.Text = Format(librasDbl, "###0.000")
            End If
        End If
    End Sub

    Private Sub kilo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kilo.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If kilo.Text <> "" Then
                ' From kilos, pounds are computed by division and grams by multiplying by 1000.
                ' Grains are then derived from the grams, not from the kilos.
                KilosDbl = kilo.Text
                librasDbl = KilosDbl / 0.45359
                Libras2.Text = Format(librasDbl, "###0.000")
                gramosDbl = KilosDbl * 1000
                Gramos.Text = Format(gramosDbl, "###0.00")
                granosDbl = gramosDbl * 15.432358
                Granos.Text = Format(granosDbl, "###0.00")
            End If
        End If
    End Sub

    Private Sub Libras2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Libras2.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If Libras2.Text <> "" Then
                ' Multiplies by 0.45359, the same factor the other mass handlers divide by, so all
                ' four mass boxes stay mutually consistent.
                librasDbl = Libras2.Text
                KilosDbl = librasDbl * 0.45359
                kilo.Text = Format(KilosDbl, "###0.000")
                gramosDbl = KilosDbl * 1000
                Gramos.Text = Format(gramosDbl, "###0.00")
                granosDbl = gramosDbl * 15.432358
                Granos.Text = Format(granosDbl, "###0.00")
            End If

        End If
    End Sub

    Private Sub metros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles metros.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If metros.Text <> "" Then
                ' Metres are the hub for the length group. The other three length handlers first
                ' convert their input to metres and then derive the rest from that. Example: 1 m
                ' gives 3.2808 ft, 1.0936 yd, and 100 cm / 2.54000508001016 = 39.3700 in.
                metrosDbl = metros.Text
                piesDbl = metrosDbl / 0.3048
                pies2.Text = Format(piesDbl, "###0.0000")
                yardasDbl = metrosDbl * 1.09361329833771
                yardas2.Text = Format(yardasDbl, "###0.0000")
                cmDbl = metrosDbl * 100
                ' The inch step goes through centimetres. The pulgadas handler multiplies by
                ' 0.0254000508001016, which is exactly 2.54000508001016 / 100, so the two
                ' directions invert each other.
                pulgadasDbl = cmDbl / 2.54000508001016
                pulgadas.Text = Format(pulgadasDbl, "###0.0000")
            End If
        End If

    End Sub

    Private Sub pies2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pies2.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If pies2.Text <> "" Then
                piesDbl = pies2.Text
                metrosDbl = piesDbl * 0.3048
                metros.Text = Format(metrosDbl, "###0.0000")
                yardasDbl = metrosDbl * 1.09361329833771
                yardas2.Text = Format(yardasDbl, "###0.0000")
                cmDbl = metrosDbl * 100
                pulgadasDbl = cmDbl / 2.54000508001016
                pulgadas.Text = Format(pulgadasDbl, "###0.0000")
            End If
        End If

    End Sub

    Private Sub yardas2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles yardas2.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If yardas2.Text <> "" Then
                yardasDbl = yardas2.Text
                ' Divides by the yard factor that the metres handler multiplies by.
                metrosDbl = yardasDbl / 1.09361329833771
                metros.Text = Format(metrosDbl, "###0.0000")
                piesDbl = metrosDbl / 0.3048
                pies2.Text = Format(piesDbl, "###0.0000")
                cmDbl = metrosDbl * 100
                pulgadasDbl = cmDbl / 2.54000508001016
                pulgadas.Text = Format(pulgadasDbl, "###0.0000")
            End If
        End If
    End Sub

    Private Sub pulgadas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pulgadas.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If pulgadas.Text <> "" Then
                pulgadasDbl = pulgadas.Text
                metrosDbl = pulgadasDbl * 0.0254000508001016
                metros.Text = Format(metrosDbl, "###0.0000")
                piesDbl = metrosDbl / 0.3048
                pies2.Text = Format(piesDbl, "###0.0000")
                yardasDbl = metrosDbl * 1.09361329833771
                yardas2.Text = Format(yardasDbl, "###0.0000")
            End If

        End If
    End Sub

    Private Sub julios_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles julios.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If julios.Text <> "" Then
                ' Energy is a two-box group. The value goes to librasDbl, the same field the mass
                ' handlers use for pounds.
                juliosDbl = julios.Text
                librasDbl = juliosDbl * 0.737571913261543
                libraspie.Text = Format(librasDbl, "###0.000")
            End If
        End If
    End Sub

    Private Sub libraspie_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles libraspie.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If libraspie.Text <> "" Then
                librasDbl = libraspie.Text
                ' Divides by the factor that julios_KeyPress multiplies by. Example: 10 in julios
                ' gives 7.376; entering 7.376 here gives back 10.000 after rounding.
                juliosDbl = librasDbl / 0.737571913261543
                julios.Text = Format(juliosDbl, "###0.000")
            End If
        End If
    End Sub

    Private Sub Km_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Km.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If Km.Text <> "" Then
                KmHDbl = Km.Text
                ' The value is converted to m/s first (×1000 / 3600), and the third unit is then
                ' derived from m/s. Example: 100 gives 27.777…, shown as "27.8", and 27.777… ×
                ' 3.28084 = 91.13, shown as "91.1".
                msegDbl = KmHDbl * 1000 / 3600
                ms.Text = Format(msegDbl, "###0.0")
                piesSegDbl = msegDbl * 3.28084
                piesseg.Text = Format(piesSegDbl, "###0.0")
            End If
        End If
    End Sub

    Private Sub ms_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ms.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If ms.Text <> "" Then
                msegDbl = ms.Text
                KmHDbl = msegDbl * 3600 / 1000
                Km.Text = Format(KmHDbl, "###0.0")
                ' Unlike the other speed handlers, this one writes the third box directly from the
                ' expression and leaves piesSegDbl unchanged.
                piesseg.Text = Format(msegDbl * 3.28084, "###0.0")
            End If
        End If
    End Sub

    Private Sub piesseg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles piesseg.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If piesseg.Text <> "" Then
                piesSegDbl = piesseg.Text
                ' Divides by 3.28084 to get m/s, the middle step that the Km conversion needs.
                msegDbl = piesSegDbl / 3.28084
                ms.Text = Format(msegDbl, "###0.0")
                KmHDbl = msegDbl * 3600 / 1000
                Km.Text = Format(KmHDbl, "###0.0")
            End If
        End If
    End Sub

    Private Sub CELSIUS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CELSIUS.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If CELSIUS.Text <> "" Then
                ' A lone minus sign, typed as the start of a negative temperature, is skipped
                ' because it is not a number. For example, 25 gives 1.8 * 25 + 32 = 77, shown as
                ' "77.0".
                If CELSIUS.Text <> "-" Then
                    FAHRENHEIT.Text = Format(1.8 * CELSIUS.Text + 32, "###0.0")
                End If
            End If
        End If
    End Sub

    Private Sub FAHRENHEIT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FAHRENHEIT.KeyPress
        If e.KeyChar = "."c Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send(",")
        End If
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            If FAHRENHEIT.Text <> "" Then
                ' Same guard as in the Celsius handler, written as an empty If branch.
                If FAHRENHEIT.Text = "-" Then
                Else
                    ' In VB the / operator always divides as floating point, so 5 / 9 is 0.5556
                    ' and not 0. For example, 212 gives 5/9 * 180 = 100, shown as "100.0".
                    CELSIUS.Text = Format(5 / 9 * (FAHRENHEIT.Text - 32), "###0.0")
                End If
            End If
        End If
    End Sub

End Class
