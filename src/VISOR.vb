''' <summary>
''' Turns the heights that Form2 holds for the distances 50 to 300 into sight-adjustment clicks. For
''' each distance it shows a click count and a turning direction, and it does the same for one extra
''' distance that the user types in, using a height interpolated from the table. The click size is
''' entered either in millimetres at 100 (Clickmm) or as the denominator of a fraction of a minute
''' of angle (MOAS), and pressing Enter in one box fills the other and refreshes the rows. Sentido
''' holds the letter A or H, which decides how the sign of a count maps to clockwise or
''' counter-clockwise. Form2's radio buttons choose between the metric and the imperial (inch and
''' yard) formulas and labels, and the signed counts and the last typed distance and height are kept
''' in fields shared by the handlers. Printing first copies the form's area of the screen into a
''' bitmap and then draws that bitmap as a single page.
''' </summary>
Public Class VISOR

    ''' <summary>
    ''' All eight fields are Double. a50…a300 hold the signed, rounded click counts for each table
    ''' distance and keep their values between key presses. Xusuario and AlturaUsuario keep the last
    ''' valid typed distance and its interpolated height across calls to HallarElvUsuario.
    ''' </summary>
    Dim Xusuario, AlturaUsuario, a50, a100, a150, a200, a250, a300 As Double
    ''' <summary>
    ''' Shared scratch value. Clickmm_KeyPress stores clicks per minute of angle in it, while
    ''' MOAS_KeyPress stores the reciprocal of the typed denominator.
    ''' </summary>
    Dim MOAS_DBL As Double

    ''' <summary>
    ''' Regulado is copied from Form2's default instance once, at construction, so later edits on
    ''' Form2 do not reach an open VISOR.
    ''' </summary>
    Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Regulado.Text = Form2.SegundoCero.Text
        Label29.Text = "Rifle, munición, etc."
        Label32.Text = "Visor:"
    End Sub

    ''' <summary>
    ''' Counts are computed only when Enter is pressed, but the unit-dependent labels below are
    ''' rewritten on every key that reaches this box.
    ''' </summary>
    Private Sub Clickmm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Clickmm.KeyPress
        ' Metric branch. Heights are scaled by 10 to millimetres and distances are in metres.
        If Form2.RadioButtonComerciales.Checked Or Form2.RadioButtonMisCartuchos.Checked Then
            Label25.Text = "m.  girar"
            Label26.Text = "CLICK en sentido"

            ' The outer test admits only Enter and the dot. Keys.Enter converts to character 13,
            ' the same as vbCr, which is how the inner test separates the two keys.
            If e.KeyChar = Convert.ToChar(Keys.Enter) Or e.KeyChar = "." Then
                If e.KeyChar = vbCr Then
                    e.Handled = True
                    If Not Clickmm.Text = "" Then
                        ' Gives the number of clicks in one minute of angle at 100 m. For example,
                        ' a 7.27 mm click gives 29.0888 / 7.27 ≈ 4.0, shown as "4". The text is
                        ' converted to Double implicitly, so a non-numeric entry raises a
                        ' conversion error here.
                        MOAS_DBL = 29.08882086657216 / Clickmm.Text
                        MOAS.Text = Format(MOAS_DBL, "###0")
                    End If

                    If Not Clickmm.Text = "" Then
                        ' At D m one click moves the impact Clickmm × D / 100 mm. Example: a
                        ' height of -2 at 50 with a 7 mm click gives -20 / 3.5 ≈ -5.71, which
                        ' rounds to -6 and is shown as 6. Math.Round rounds halves to even, so 2.5
                        ' becomes 2. The sign is kept in a50 for the direction below.
                        a50 = Math.Round(Form2.Alt50.Text * 10 / (50 * (Clickmm.Text) / 100))
                        ' Only the magnitude is displayed; the direction goes to the paired label.
                        NClick50.Text = Math.Abs(a50)
                        a100 = Math.Round(Form2.Alt100.Text * 10 / (100 * (Clickmm.Text) / 100))
                        NClick100.Text = Math.Abs(a100)
                        a150 = Math.Round(Form2.Alt150.Text * 10 / (150 * (Clickmm.Text) / 100))
                        NClick150.Text = Math.Abs(a150)
                        a200 = Math.Round(Form2.Alt200.Text * 10 / (200 * (Clickmm.Text) / 100))
                        NClick200.Text = Math.Abs(a200)
                        a250 = Math.Round(Form2.Alt250.Text * 10 / (250 * (Clickmm.Text) / 100))
                        NClick250.Text = Math.Abs(a250)
                        a300 = Math.Round(Form2.Alt300.Text * 10 / (300 * (Clickmm.Text) / 100))
                        NClick300.Text = Math.Abs(a300)

                        ' With A, a positive count means clockwise and a negative one
                        ' counter-clockwise, while H reverses this. Zero gives "do not move" for
                        ' either letter. UCase lets a lower-case letter work as well. Any other
                        ' letter leaves the label as it was.
                        If UCase(Sentido.Text) = "A" Then
                            If a50 > 0 Then
                                Label13.Text = "HORARIO"
                            End If
                            If a50 = 0 Then
                                Label13.Text = "NO MOVER"
                            End If
                            If a50 < 0 Then
                                Label13.Text = "ANTIHORARIO"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a50 > 0 Then
                                Label13.Text = "ANTIHORARIO"
                            End If
                            If a50 = 0 Then
                                Label13.Text = "NO MOVER"
                            End If
                            If a50 < 0 Then
                                Label13.Text = "HORARIO"
                            End If
                        End If

                        ' The same mapping is repeated for 100, 150, 200, 250 and 300, writing to
                        ' Label14, Label16, Label18, Label20 and Label22 in turn.
                        If UCase(Sentido.Text) = "A" Then
                            If a100 > 0 Then
                                Label14.Text = "HORARIO"
                            End If
                            If a100 = 0 Then
                                Label14.Text = "NO MOVER"
                            End If
                            If a100 < 0 Then
                                Label14.Text = "ANTIHORARIO"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a100 > 0 Then
                                Label14.Text = "ANTIHORARIO"
                            End If
                            If a100 = 0 Then
                                Label14.Text = "NO MOVER"
                            End If
                            If a100 < 0 Then
                                Label14.Text = "HORARIO"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a150 > 0 Then
                                Label16.Text = "HORARIO"
                            End If
                            If a150 = 0 Then
                                Label16.Text = "NO MOVER"
                            End If
                            If a150 < 0 Then
                                Label16.Text = "ANTIHORARIO"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a150 > 0 Then
                                Label16.Text = "ANTIHORARIO"
                            End If
                            If a150 = 0 Then
                                Label16.Text = "NO MOVER"
                            End If
                            If a150 < 0 Then
                                Label16.Text = "HORARIO"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a200 > 0 Then
                                Label18.Text = "HORARIO"
                            End If
                            If a200 = 0 Then
                                Label18.Text = "NO MOVER"
                            End If
                            If a200 < 0 Then
                                Label18.Text = "ANTIHORARIO"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a200 > 0 Then
                                Label18.Text = "ANTIHORARIO"
                            End If
                            If a200 = 0 Then
                                Label18.Text = "NO MOVER"
                            End If
                            If a200 < 0 Then
                                Label18.Text = "HORARIO"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a250 > 0 Then
                                Label20.Text = "HORARIO"
                            End If
                            If a250 = 0 Then
                                Label20.Text = "NO MOVER"
                            End If
                            If a250 < 0 Then
                                Label20.Text = "ANTIHORARIO"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a250 > 0 Then
                                Label20.Text = "ANTIHORARIO"
                            End If
                            If a250 = 0 Then
                                Label20.Text = "NO MOVER"
                            End If
                            If a250 < 0 Then
                                Label20.Text = "HORARIO"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a300 > 0 Then
                                Label22.Text = "HORARIO"
                            End If
                            If a300 = 0 Then
                                Label22.Text = "NO MOVER"
                            End If
                            If a300 < 0 Then
                                Label22.Text = "ANTIHORARIO"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a300 > 0 Then
                                Label22.Text = "ANTIHORARIO"
                            End If
                            If a300 = 0 Then
                                Label22.Text = "NO MOVER"
                            End If
                            If a300 < 0 Then
                                Label22.Text = "HORARIO"
                            End If
                        End If

                    End If
                ElseIf e.KeyChar = "." Then
                    ' The dot is swallowed and a comma is injected in its place. SendKeys raises
                    ' KeyPress again with ',', which matches neither test, so the comma reaches
                    ' the box normally.
                    e.Handled = True
                    System.Windows.Forms.SendKeys.Send(",")
                End If
            End If
        End If

        ' Imperial branch. The English captions are set on every key press, before any check of
        ' the key.
        If Form2.RadioButtonInglesas.Checked Then
            Label1.Text = "REGULATED SIGHT TO:"
            Label2.Text = "yardas"
            Label3.Text = "1 click moving at 100 yd the amount of:"
            Label4.Text = "mm"
            Label5.Text = "Elev. point of impact (clockwise: H - counter clockwise: A)"
            Label6.Text = "0 to 50 yd"
            Label7.Text = "0 to 100 yd"
            Label8.Text = "0 to 150 yd"
            Label9.Text = "0 to 200 yd" : Label10.Text = "0 to 250 yd" : Label11.Text = "0 to 300 yd"

            If e.KeyChar = Convert.ToChar(Keys.Enter) Or e.KeyChar = "." Then
                If e.KeyChar = vbCr Then
                    e.Handled = True
                    ' At 100 yd one minute of angle is about 26.598 mm, so a 6.65 mm click gives
                    ' 26.598 / 6.65 ≈ 4.0, shown as "4".
                    If Not Clickmm.Text = "" Then
                        ' One minute of angle is 29.09 mm at 100 m, and 0.9144 times that at 100 yd.
                        MOAS_DBL = 29.08882086657216 * 0.9144 / Clickmm.Text
                        MOAS.Text = Format(MOAS_DBL, "###0")
                    End If
                    If Not Clickmm.Text = "" Then

                        ' The click moves the impact Clickmm mm at 100 yd, so D / 100 times that at D
                        ' yd, and the heights in inches are 25.4 mm each. Example: height 2 at 50 yd
                        ' with a 10 mm click gives 50.8 / 5 ≈ 10.2, rounded to 10.
                        a50 = Math.Round((Form2.Alt50.Text * 25.4) / (50 * (Clickmm.Text) / 100))
                        ' Only the magnitude is shown; the signed value drives the direction
                        ' labels below.
                        NClick50.Text = Math.Abs(a50)
                        a100 = Math.Round((Form2.Alt100.Text * 25.4) / (100 * (Clickmm.Text) / 100))
                        NClick100.Text = Math.Abs(a100)
                        a150 = Math.Round((Form2.Alt150.Text * 25.4) / (150 * (Clickmm.Text) / 100))
                        NClick150.Text = Math.Abs(a150)
                        a200 = Math.Round((Form2.Alt200.Text * 25.4) / (200 * (Clickmm.Text) / 100))
                        NClick200.Text = Math.Abs(a200)
                        a250 = Math.Round((Form2.Alt250.Text * 25.4) / (250 * (Clickmm.Text) / 100))
                        NClick250.Text = Math.Abs(a250)
                        a300 = Math.Round((Form2.Alt300.Text * 25.4) / (300 * (Clickmm.Text) / 100))
                        NClick300.Text = Math.Abs(a300)

                        ' The companion labels of the six rows and Label26 are cleared only here,
                        ' that is, after Enter with a non-empty Clickmm in imperial mode.
                        Label12.Text = "" : Label15.Text = "" : Label17.Text = "" : Label19.Text = "" : Label21.Text = "" : Label23.Text = ""
                        Label26.Text = ""
                        Label25.Text = "yd turn"
                        Label28.Text = "FOR ANY DISTANCE"
                        Impresora.Text = "PRINTER"
                        salir.Text = "CLOSE"

                        ' The mapping is the same as in the metric branch, with English texts:
                        ' with A, positive means clockwise; with H, positive means
                        ' counter-clockwise; and zero means do not turn. The next five blocks
                        ' repeat it for the rows from 100 to 300 yd.
                        If UCase(Sentido.Text) = "A" Then
                            If a50 > 0 Then
                                Label13.Text = "CLICK CLOCKWISE"
                            End If
                            If a50 = 0 Then
                                Label13.Text = "NOT TURN"
                            End If
                            If a50 < 0 Then
                                Label13.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a50 > 0 Then
                                Label13.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                            If a50 = 0 Then
                                Label13.Text = "NOT TURN"
                            End If
                            If a50 < 0 Then
                                Label13.Text = "CLICK CLOCKWISE"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a100 > 0 Then
                                Label14.Text = "CLICK CLOCKWISE"
                            End If
                            If a100 = 0 Then
                                Label14.Text = "NOT TURN"
                            End If
                            If a100 < 0 Then
                                Label14.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a100 > 0 Then
                                Label14.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                            If a100 = 0 Then
                                Label14.Text = "NOT TURN"
                            End If
                            If a100 < 0 Then
                                Label14.Text = "CLICK CLOCKWISE"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a150 > 0 Then
                                Label16.Text = "CLICK CLOCKWISE"
                            End If
                            If a150 = 0 Then
                                Label16.Text = "NOT TURN"
                            End If
                            If a150 < 0 Then
                                Label16.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a150 > 0 Then
                                Label16.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                            If a150 = 0 Then
                                Label16.Text = "NOT TURN"
                            End If
                            If a150 < 0 Then
                                Label16.Text = "CLICK CLOCKWISE"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a200 > 0 Then
                                Label18.Text = "CLICK CLOCKWISE"
                            End If
                            If a200 = 0 Then
                                Label18.Text = "NOT TURN"
                            End If
                            If a200 < 0 Then
                                Label18.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a200 > 0 Then
                                Label18.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                            If a200 = 0 Then
                                Label18.Text = "NOT TURN"
                            End If
                            If a200 < 0 Then
                                Label18.Text = "CLICK CLOCKWISE"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a250 > 0 Then
                                Label20.Text = "CLICK CLOCKWISE"
                            End If
                            If a250 = 0 Then
                                Label20.Text = "NOT TURN"
                            End If
                            If a250 < 0 Then
                                Label20.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a250 > 0 Then
                                Label20.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                            If a250 = 0 Then
                                Label20.Text = "NOT TURN"
                            End If
                            If a250 < 0 Then
                                Label20.Text = "CLICK CLOCKWISE"
                            End If
                        End If

                        If UCase(Sentido.Text) = "A" Then
                            If a300 > 0 Then
                                Label22.Text = "CLICK CLOCKWISE"
                            End If
                            If a300 = 0 Then
                                Label22.Text = "NOT TURN"
                            End If
                            If a300 < 0 Then
                                Label22.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                        End If
                        If UCase(Sentido.Text) = "H" Then
                            If a300 > 0 Then
                                Label22.Text = "CLICK COUNTER CLOCKWISE"
                            End If
                            If a300 = 0 Then
                                Label22.Text = "NOT TURN"
                            End If
                            If a300 < 0 Then
                                Label22.Text = "CLICK CLOCKWISE"
                            End If
                        End If
                    End If
                ElseIf e.KeyChar = "." Then
                    e.Handled = True
                    ' Same dot-to-comma swap as in the metric branch.
                    System.Windows.Forms.SendKeys.Send(",")
                    Exit Sub
                End If
            End If
        End If
    End Sub

    Private Sub Sentido_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sentido.TextChanged

    End Sub

    ''' <summary>
    ''' Runs on every change, so typing "150" evaluates "1", "15" and "150" in turn, and each of
    ''' them overwrites the stored distance and the displayed count.
    ''' </summary>
    Private Sub DistUsuario_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DistUsuario.TextChanged
        HallarElvUsuario()
    End Sub

    ''' <summary>
    ''' Interpolates the height at the typed distance from the 50-step table on Form2 and turns it
    ''' into a signed click count and a direction, shown in NClick_usu and Label26.
    ''' </summary>
    Private Sub HallarElvUsuario()
        If IsNumeric(DistUsuario.Text) Then

            ' An empty box, or one that holds no number yet such as a lone sign, leaves Xusuario
            ' and AlturaUsuario from the previous call. A distance over 300 updates Xusuario but
            ' keeps the old height. In both cases the click count below is still recomputed.
            Xusuario = DistUsuario.Text
            ' Distances below 100 use the line through the 50 and 100 points, so anything under 50
            ' is extrapolated. Example: with Alt50 = 2 and Alt100 = 4, a distance of 75 gives 25 ×
            ' 2 / 50 + 2 = 3, and 20 gives -30 × 2 / 50 + 2 = 0.8. A negative distance matches no
            ' band and keeps the previous height.
            If Xusuario >= 0 And Xusuario < 100 Then
                AlturaUsuario = ((Xusuario - 50) * (Form2.Alt100.Text - Form2.Alt50.Text)) / 50 + Form2.Alt50.Text
            End If
            ' Each band includes its lower bound and excludes its upper one, so 150 falls in the
            ' 150–200 band. The heights come from Form2's text boxes and are converted to numbers
            ' implicitly.
            If Xusuario >= 100 And Xusuario < 150 Then
                AlturaUsuario = ((Xusuario - 100) * (Form2.Alt150.Text - Form2.Alt100.Text)) / 50 + Form2.Alt100.Text
                If Mid(Form2.Titulo.Text, 1, 9) = "REMINGTON" And Xusuario > 136 And Xusuario < 138 Then
                    Altura137 = 0
                End If
            End If
            If Xusuario >= 150 And Xusuario < 200 Then
                AlturaUsuario = ((Xusuario - 150) * (Form2.Alt200.Text - Form2.Alt150.Text)) / 50 + Form2.Alt150.Text
            End If
            If Xusuario >= 200 And Xusuario < 250 Then
                AlturaUsuario = ((Xusuario - 200) * (Form2.Alt250.Text - Form2.Alt200.Text)) / 50 + Form2.Alt200.Text
            End If
            If Xusuario >= 250 And Xusuario < 300 Then
                AlturaUsuario = ((Xusuario - 250) * (Form2.Alt300.Text - Form2.Alt250.Text)) / 50 + Form2.Alt250.Text
            End If
            ' The last band excludes 300, so that distance takes the table value directly.
            If Xusuario = 300 Then
                AlturaUsuario = Form2.Alt300.Text
            End If
            If Xusuario > 300 Then
                ' The message appears on every change that leaves a value above 300, for example
                ' on the third digit of "350" and again on "3500".
                MsgBox("Distancia superior a las contempladas en esta calculadora.")
            End If

        End If

        ' A distance of 0 gives no click count.
        If Not Clickmm.Text = "" And Xusuario <> 0 Then
            ' Signed count for the typed distance.
            Dim a_usu As Double
            ' Same click formula as the fixed rows, with the typed distance in place of 50–300.
            ' With height 1 at 75 and a 10 mm click, 10 / 7.5 ≈ 1.33 gives 1 click; in the imperial
            ' system the height is in inches, 25.4 mm each.
            a_usu = Math.Round(AlturaUsuario * If(Form2.RadioButtonInglesas.Checked, 25.4, 10) / (Xusuario * (Clickmm.Text) / 100))
            ' Only the magnitude is shown; the direction is written to Label26.
            NClick_usu.Text = Math.Abs(a_usu)

            ' The If picks the letter that means clockwise for this sign: A when the count is zero
            ' or positive, H when it is negative. This matches the table rows, except that a zero
            ' count still gets a direction. A letter other than A or H leaves Label26 unchanged.
            If Form2.RadioButtonComerciales.Checked Or Form2.RadioButtonMisCartuchos.Checked Then
                If UCase(Sentido.Text) = If(a_usu < 0, "H", "A") Then
                    Label26.Text = "CLICK EN SENTIDO HORARIO" : Label27.Text = ""
                End If
                If UCase(Sentido.Text) = If(a_usu < 0, "A", "H") Then
                    Label26.Text = "CLICK EN SENTIDO ANTIHORARIO " : Label27.Text = ""
                End If
            End If

            ' Same selection with English texts.
            If Form2.RadioButtonInglesas.Checked Then
                If UCase(Sentido.Text) = If(a_usu < 0, "H", "A") Then
                    Label26.Text = "CLICK CLOCKWISE " : Label27.Text = ""
                End If
                If UCase(Sentido.Text) = If(a_usu < 0, "A", "H") Then
                    Label26.Text = "CLICK COUNTER CLOCKWISE" : Label27.Text = ""
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Bitmap of the form's screen area that PrintPage draws. It is Nothing until the first capture
    ''' and is replaced on each print.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Copies the screen pixels under the form's outer bounds, title bar and borders included,
    ''' because Me.Size and Me.Location describe the whole window. Anything lying over the form at
    ''' that moment is captured too.
    ''' </summary>
    Private Sub CaptureScreen()
        ' Create a graphics object from the current form
        ' using the CreateGraphics method which lets you
        ' create a graphics object from the current form.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        ' Releases the bitmap from the previous print before a new one is assigned.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()

        ' Create a rectangle from the size of the current
        ' form and assign the form's height and width to
        ' the rectangle's height and width respectively.
        Dim s As Size = Me.Size

        ' Create a bitmap object 'memoryImage'. Assign the 
        ' form's height and width to the bitmap image's
        ' height and width.
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)

        ' Create a graphics object from the 'memoryImage'
        ' bitmap image using the Graphics.FromImage()method.
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)

        ' Take a snapshot of the current form and save
        ' it in 'memoryGraphics' which is inturn saved
        ' in 'memoryImage'.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        ' Both Graphics objects are released here; the bitmap itself stays alive for PrintPage.
        memoryGraphics.Dispose() : myGraphics.Dispose()
    End Sub


    ''' <summary>
    ''' HasMorePages is not set and stays false, so the job always has exactly one page.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument1.PrintPage

        ' Draw the image stored from the 'CaptureScreen' function
        ' onto the printer. 'PrintDocument1'  is the PrintDocument 
        ' object that is used in the 'printButton_Click()' method.
        e.Graphics.DrawImage(memoryImage, 0, 0)

    End Sub


    ''' <summary>
    ''' Handles the Impresora button, which reads "PRINTER" in imperial mode.
    ''' </summary>
    Private Sub printButton_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Impresora.Click

        ' Call the 'CaptureScreen' method prior to calling 
        ' 'PrintDocument1'.  This stores an image of the
        ' current form in the 'memoryImage' bitmap image
        ' that is used to draw this image in the 
        ' 'printDocument1_PrintPage' function.
        CaptureScreen()

        ' PrintDocument1' records the image in the first
        ' page of the printed document using the bitmap
        ' image recorded in the 'CaptureScreen' function.
        PrintDocument1.Print()

    End Sub

    ''' <summary>
    ''' Reverse entry: the user types the denominator of a fraction of a minute of angle, and the
    ''' handler writes the matching millimetre click into Clickmm, then refreshes the six rows.
    ''' </summary>
    Private Sub MOAS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MOAS.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                ' MOAS holds the denominator, so 4 gives 1/4 × 29.0888 = 7.27, written back to
                ' Clickmm with two decimals. A zero, or a box without a number, skips the
                ' reciprocal, and Clickmm keeps its previous value.
                If IsNumeric(MOAS.Text) AndAlso MOAS.Text <> 0 Then
                    ' Implicit conversion of MOAS.Text. The IsNumeric and zero test just above
                    ' guards both this line and the division.
                    MOAS_DBL = 1 / MOAS.Text
                    ' The value is rounded to two decimals before it is written back, so the
                    ' counts below use the rounded text. For example, a denominator of 4 gives
                    ' 7.27, and a height of 3 at 100 then gives 30 / 7.27 ≈ 4.13, or 4 clicks.
                    Clickmm.Text = Format(MOAS_DBL * 29.08882086657216, "###0.00")
                End If

                ' The rows are recomputed from whatever Clickmm holds, even when the reciprocal
                ' was skipped. The counts use the ×10 metric scaling of Clickmm_KeyPress.
                If Not Clickmm.Text = "" Then
                    a50 = Math.Round(Form2.Alt50.Text * 10 / (50 * (Clickmm.Text) / 100))
                    NClick50.Text = Math.Abs(a50)
                    a100 = Math.Round(Form2.Alt100.Text * 10 / (100 * (Clickmm.Text) / 100))
                    NClick100.Text = Math.Abs(a100)
                    a150 = Math.Round(Form2.Alt150.Text * 10 / (150 * (Clickmm.Text) / 100))
                    NClick150.Text = Math.Abs(a150)
                    a200 = Math.Round(Form2.Alt200.Text * 10 / (200 * (Clickmm.Text) / 100))
                    NClick200.Text = Math.Abs(a200)
                    a250 = Math.Round(Form2.Alt250.Text * 10 / (250 * (Clickmm.Text) / 100))
                    NClick250.Text = Math.Abs(a250)
                    a300 = Math.Round(Form2.Alt300.Text * 10 / (300 * (Clickmm.Text) / 100))
                    NClick300.Text = Math.Abs(a300)


                    ' A two-way test: a letter matching the sign gives "HORARIO", and everything
                    ' else, including a letter that is neither A nor H, gives "ANTIHORARIO".
                    If UCase(Sentido.Text) = If(a50 < 0, "H", "A") Then
                        Label13.Text = "HORARIO"
                    Else
                        Label13.Text = "ANTIHORARIO"
                    End If

                    If UCase(Sentido.Text) = If(a100 < 0, "H", "A") Then
                        Label14.Text = "HORARIO"
                    Else
                        Label14.Text = "ANTIHORARIO"
                    End If

                    If UCase(Sentido.Text) = If(a150 < 0, "H", "A") Then
                        Label16.Text = "HORARIO"
                    Else
                        Label16.Text = "ANTIHORARIO"
                    End If

                    If UCase(Sentido.Text) = If(a200 < 0, "H", "A") Then
                        Label18.Text = "HORARIO"
                    Else
                        Label18.Text = "ANTIHORARIO"
                    End If

                    If UCase(Sentido.Text) = If(a250 < 0, "H", "A") Then
                        Label20.Text = "HORARIO"
                    Else
                        Label20.Text = "ANTIHORARIO"
                    End If

                    If UCase(Sentido.Text) = If(a300 < 0, "H", "A") Then
                        Label22.Text = "HORARIO"
                    Else
                        Label22.Text = "ANTIHORARIO"
                    End If

                    ' Zero counts are blanked after the direction labels are written. If these
                    ' blocks ran first, a zero row would be left showing "ANTIHORARIO". Each block
                    ' clears the row's direction label and its companion.
                    If a50 = 0 Then
                        Label12.Text = ""
                        Label13.Text = ""
                    End If

                    If a100 = 0 Then
                        Label15.Text = ""
                        Label14.Text = ""
                    End If

                    If a150 = 0 Then
                        Label16.Text = ""
                        Label17.Text = ""
                    End If

                    If a200 = 0 Then
                        Label18.Text = ""
                        Label19.Text = ""
                    End If

                    If a250 = 0 Then
                        Label20.Text = ""
                        Label21.Text = ""
                    End If

                    If a300 = 0 Then
                        Label23.Text = ""
                        Label22.Text = ""
                    End If

                End If

            ElseIf e.KeyChar = "." Then
                ' The dot is swallowed and replaced by a comma, as in Clickmm_KeyPress.
                e.Handled = True
                System.Windows.Forms.SendKeys.Send(",")
                Exit Sub
            End If
        End If
    End Sub

End Class
