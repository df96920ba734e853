' Draws lead marks and a trajectory sketch on the form's picture boxes, and works out where the
' shot's path crosses the line of sight from the heights typed in the Alt text boxes.
' Dibujo_Adelanto reads each Adelanto box and passes it to Disparo, which draws a cross and circle
' shifted right by that lead; the scroll handler recalculates first and then redraws.
' GraficoTrayectoria plots the heights at 50 m steps as a curve about a horizontal line. PriCero
' and SegunCero fill PrimerCero, SegundoCero and Alt25, fitting a circle through three heights for
' commercial and own cartridges and interpolating straight lines for RadioButtonInglesas. The
' drawing methods share the form fields gMyGraphics, cMyColor, pMyPen and bMyBrush, each setting
' them before use.
Imports System.Drawing.SystemBrushes


Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ' Declarations

    Private Sub Disparo(ByVal grafico As Graphics, ByVal delante As Integer)
        ' gMyGraphics, cMyColor and pMyPen are form-wide fields that GraficoTrayectoria also sets,
        ' so each drawing method assigns them again before use; the pen made here is disposed at
        ' the end.
        gMyGraphics = grafico
        cMyColor = Color.Red
        pMyPen = New Pen(cMyColor, 1)


        Dim puntos() As Point
        Dim p0 As Point
        Dim p1 As Point
        Dim p2 As Point
        Dim p3 As Point
        Dim p4 As Point
        Dim p5 As Point
        Dim delante_disparo As Integer
        Dim izquierda As Integer
        Dim arriba As Integer
        Dim Alto As Integer
        Dim Ancho As Integer

        ' An Integer times a Double gives a Double, and storing it in an Integer rounds halves to
        ' the nearest even: a lead of 50 gives 9 pixels, while 25 gives 4.5 and so 4.
        delante_disparo = delante * 0.18
        p0 = New Point(12 + delante_disparo, 12)
        p1 = New Point(16 + delante_disparo, 12)
        p2 = New Point(20 + delante_disparo, 12)
        p3 = New Point(16 + delante_disparo, 8)
        p4 = New Point(16 + delante_disparo, 12)
        p5 = New Point(16 + delante_disparo, 16)

        ' This order traces one unbroken polyline: across from (12,12) to (20,12), back to the
        ' centre (16,12), up to (16,8), back to the centre and down to (16,16). The result is a
        ' cross centred at (16 + offset, 12) with arms of 4.
        puntos = New Point() {p0, p2, p1, p3, p4, p5}
        gMyGraphics.DrawLines(pMyPen, puntos)

        'Composición circunferencias
        izquierda = 6 + delante_disparo
        arriba = 2
        Alto = 20
        Ancho = 20
        ' A 20 by 20 box with its top-left at (6 + offset, 2) gives a circle of radius 10 centred
        ' at (16 + offset, 12), the same centre as the cross.
        gMyGraphics.DrawEllipse(pMyPen, izquierda, arriba, Alto, Ancho)
        ' Only the pen is disposed here; the Graphics belongs to the caller.
        pMyPen.Dispose()

    End Sub

    ''' <summary>
    ''' Clears one lead drawing to the white of its box.
    ''' </summary>
    Private Sub Limpia_PictureBox(ByVal grafico As Graphics, ByVal ancho As Integer, ByVal alto As Integer)
        ' bMyBrush is a shared form field whose colour GraficoTrayectoria sets to Gainsboro, so
        ' white must be set again before every fill.
        bMyBrush.Color = Color.White
        grafico.FillRectangle(bMyBrush, 0, 0, ancho, alto)
    End Sub

    ''' <summary>
    ''' Draws the aiming mark in each of the 35 boxes, moved ahead by the lead of its own Adelanto
    ''' box: row r is the animal speed (5, 10, 15, 20, 36) and column c the distance (0 to 300).
    ''' </summary>
    Public Sub Dibujo_Adelanto()
        LimpiarJabalies()

        ' Val reads the leading number of the text and returns 0 for blank or non-numeric text,
        ' which leaves the mark at its base place; it accepts only a dot as the decimal sign. The
        ' Double it returns is rounded into Disparo's Integer parameter: "55.6" becomes 56, and 56
        ' × 0.18 = 10.08 gives 10 pixels.
        Disparo(PictureBox_1_1.CreateGraphics(), Val(Adelanto5_0.Text))
        Disparo(PictureBox_1_2.CreateGraphics(), Val(Adelanto5_50.Text))
        Disparo(PictureBox_1_3.CreateGraphics(), Val(Adelanto5_100.Text))
        Disparo(PictureBox_1_4.CreateGraphics(), Val(Adelanto5_150.Text))
        Disparo(PictureBox_1_5.CreateGraphics(), Val(Adelanto5_200.Text))
        Disparo(PictureBox_1_6.CreateGraphics(), Val(Adelanto5_250.Text))
        Disparo(PictureBox_1_7.CreateGraphics(), Val(Adelanto5_300.Text))

        Disparo(PictureBox_2_1.CreateGraphics(), Val(Adelanto10_0.Text))
        Disparo(PictureBox_2_2.CreateGraphics(), Val(Adelanto10_50.Text))
        Disparo(PictureBox_2_3.CreateGraphics(), Val(Adelanto10_100.Text))
        Disparo(PictureBox_2_4.CreateGraphics(), Val(Adelanto10_150.Text))
        Disparo(PictureBox_2_5.CreateGraphics(), Val(Adelanto10_200.Text))
        Disparo(PictureBox_2_6.CreateGraphics(), Val(Adelanto10_250.Text))
        Disparo(PictureBox_2_7.CreateGraphics(), Val(Adelanto10_300.Text))

        Disparo(PictureBox_3_1.CreateGraphics(), Val(Adelanto15_0.Text))
        Disparo(PictureBox_3_2.CreateGraphics(), Val(Adelanto15_50.Text))
        Disparo(PictureBox_3_3.CreateGraphics(), Val(Adelanto15_100.Text))
        Disparo(PictureBox_3_4.CreateGraphics(), Val(Adelanto15_150.Text))
        Disparo(PictureBox_3_5.CreateGraphics(), Val(Adelanto15_200.Text))
        Disparo(PictureBox_3_6.CreateGraphics(), Val(Adelanto15_250.Text))
        Disparo(PictureBox_3_7.CreateGraphics(), Val(Adelanto15_300.Text))

        Disparo(PictureBox_4_1.CreateGraphics(), Val(Adelanto20_0.Text))
        Disparo(PictureBox_4_2.CreateGraphics(), Val(Adelanto20_50.Text))
        Disparo(PictureBox_4_3.CreateGraphics(), Val(Adelanto20_100.Text))
        Disparo(PictureBox_4_4.CreateGraphics(), Val(Adelanto20_150.Text))
        Disparo(PictureBox_4_5.CreateGraphics(), Val(Adelanto20_200.Text))
        Disparo(PictureBox_4_6.CreateGraphics(), Val(Adelanto20_250.Text))
        Disparo(PictureBox_4_7.CreateGraphics(), Val(Adelanto20_300.Text))

        Disparo(PictureBox_5_1.CreateGraphics(), Val(Adelanto36_0.Text))
        Disparo(PictureBox_5_2.CreateGraphics(), Val(Adelanto36_50.Text))
        Disparo(PictureBox_5_3.CreateGraphics(), Val(Adelanto36_100.Text))
        Disparo(PictureBox_5_4.CreateGraphics(), Val(Adelanto36_150.Text))
        Disparo(PictureBox_5_5.CreateGraphics(), Val(Adelanto36_200.Text))
        Disparo(PictureBox_5_6.CreateGraphics(), Val(Adelanto36_250.Text))
        Disparo(PictureBox_5_7.CreateGraphics(), Val(Adelanto36_300.Text))
    End Sub

    Private Sub HScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar3.Scroll
        ' NewValue is assigned first so that HScrollBar3.Value already holds the position being
        ' scrolled to while the calls below run.
        HScrollBar3.Value = e.NewValue
        ' CalculoAdelanto runs before Dibujo_Adelanto, which reads the Adelanto boxes, so the
        ' marks are drawn from values current after the calculation.
        CalculoAdelanto()
        Dibujo_Adelanto()
    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' ReleaseComObject throws when obj is not a COM object. The Catch absorbs that, and
            ' the Finally forces a full garbage collection in either case.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            ' obj is passed ByVal, so setting it to Nothing clears only this parameter and leaves
            ' the caller's reference unchanged.
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Form1 here is the project's default instance, so clicks show that one form rather than
        ' creating a new one each time.
        Form1.Show()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Paints the whole box Gainsboro. It then draws a light green band with a green border, 1062
    ''' wide and 35 high from (10,5), blue verticals near the curve's x places, and a blue
    ''' horizontal at y 26 standing for the line of sight. Last comes a red curve through the seven
    ''' heights.
    ''' </summary>
    Private Sub GraficoTrayectoria(ByVal grafico As Graphics, ByVal ancho As Integer, ByVal alto As Integer)
        Dim puntos() As Point
        Dim p1 As Point
        Dim p2 As Point
        Dim p3 As Point
        Dim p4 As Point
        Dim p5 As Point
        Dim p6 As Point
        Dim p7 As Point
        Dim Lapiz As Pen
        Dim lapizp As Pen
        Dim brush As Brush
        Dim j As Single
        Dim h As Single

        ' x1 to x8 and y1 to y8 are form fields in this method, not locals, so their values
        ' persist afterwards. PriCero and SegunCero declare locals with the same names, which
        ' shadow these fields inside them.
        gMyGraphics = grafico
        cMyColor = Color.Black
        pMyPen = New Pen(cMyColor, 2)

        cMyColor = Color.Gainsboro
        ' This changes the colour of the shared brush, which Limpia_PictureBox resets to white.
        bMyBrush.Color = cMyColor
        gMyGraphics.FillRectangle(bMyBrush, 0, 0, ancho, alto)
        Lapiz = New Pen(System.Drawing.Color.Red, 2)

        lapizp = New Pen(System.Drawing.Color.Green, 1)
        j = 1062
        h = 35
        x8 = 10
        y8 = 5
        gMyGraphics.DrawRectangle(lapizp, x8, y8, j, h)

        brush = System.Drawing.Brushes.LightGreen

        gMyGraphics.FillRectangle(brush, x8, y8, j, h)

        ' Verticals stand at x 10, 179, 358, 537, 716, 895 and 1073, with gaps of 169, then 179,
        ' then 178 at the end. The curve points below use 10 to 1074.
        x1 = 10
        y1 = 0
        x2 = 10
        y2 = 50
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)
        x1 = 10
        y1 = 26
        x2 = 1074
        y2 = 26
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)
        x1 = 179
        y1 = 0
        x2 = 179
        y2 = 50
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)
        x1 = 358
        y1 = 0
        x2 = 358
        y2 = 50
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)
        x1 = 537
        y1 = 0
        x2 = 537
        y2 = 50
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)
        x1 = 716
        y1 = 0
        x2 = 716
        y2 = 50
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)
        x1 = 895
        y1 = 0
        x2 = 895
        y2 = 50
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)
        x1 = 1073
        y1 = 0
        x2 = 1073
        y2 = 50
        gMyGraphics.DrawLine(Pens.Blue, x1, y1, x2, y2)


        x1 = 10
        ' The + and - operators convert the text to numbers, so non-numeric text throws
        ' InvalidCastException. One pixel is one unit of height, and screen y grows downward.
        ' AltVisor is added, so a value of 5 puts the muzzle point at y 31, below the line at 26.
        y1 = 26 + AltVisor.Text
        x2 = 179
        ' Heights are subtracted so that a positive height lies above the line: Alt100 of 4 puts
        ' its point at y 22.
        y2 = 26 - Alt50.Text
        x3 = 358
        y3 = 26 - Alt100.Text
        x4 = 537
        y4 = 26 - Alt150.Text
        x5 = 716
        y5 = 26 - Alt200.Text
        x6 = 895
        y6 = 26 - Alt250.Text
        x7 = 1074
        y7 = 26 - Alt300.Text

        ' Point holds whole pixels, so fractional heights are rounded before the curve is drawn.
        p1 = New Point(x1, y1)

        p2 = New Point(x2, y2)
        p3 = New Point(x3, y3)
        p4 = New Point(x4, y4)
        p5 = New Point(x5, y5)
        p6 = New Point(x6, y6)
        p7 = New Point(x7, y7)


        lapizp.Dispose()
        lapizp = New Pen(Color.Gainsboro, 9)

        puntos = New Point() {p1, p2, p3, p4, p5, p6, p7}
        ' DrawCurve draws a cardinal spline that passes through all seven points in order, bending
        ' smoothly between them rather than joining them with straight segments.
        gMyGraphics.DrawCurve(Lapiz, puntos)
        pMyPen.Dispose() : Lapiz.Dispose() : lapizp.Dispose()
    End Sub


    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Using disposes the Graphics from CreateGraphics once drawing ends. Passing the box's own
        ' width and height makes the Gainsboro fill cover all of it.
        Using Dibujo As Graphics = DibujoTrayectoria.CreateGraphics
            GraficoTrayectoria(Dibujo, DibujoTrayectoria.Width, DibujoTrayectoria.Height)
        End Using
    End Sub

    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click

    End Sub

    ''' <summary>
    ''' Sets the first zero and the height at 25 m, and the second zero when the path falls
    ''' through the line between 50 and 100. Commercial and own cartridges use the circle fit,
    ''' and RadioButtonInglesas uses straight-line interpolation.
    ''' </summary>
    Private Sub PriCero()
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim raizpositiva As Double
        Dim raiznegativa As Double
        Dim amayorcero As Double
        Dim amenorcero As Double
        Dim d As Double
        Dim e As Double
        Dim f As Double
        Dim N As Double

        If RadioButtonComerciales.Checked = True Or RadioButtonMisCartuchos.Checked = True Then
            Dim x0 As Double
            Dim y0 As Double
            Dim x6 As Double
            Dim x7 As Double
            Dim y7 As Double

            Dim X1 As Double
            Dim y1 As Double
            Dim X2 As Double
            Dim z0 As Double
            Dim z6 As Double
            Dim x8 As Double
            Dim y8 As Double
            Dim z7 As Double

            ' The points are the muzzle at (0, -AltVisor), then (50, Alt50) and (100, Alt100),
            ' with the line of sight as y = 0. A circle x² + y² + a·x + b·y + c = 0 through them
            ' is found by subtracting the point equations in pairs, which removes c and leaves two
            ' linear equations in a and b.
            x0 = 0
            y0 = AltVisor.Text * -1
            X1 = 50
            y1 = Alt50.Text
            X2 = 100
            y8 = Alt100.Text
            ' z7, z0 and z6 are x² + y² of each point. x6 and x8 are x differences from the muzzle
            ' point, and x7 and y7 are its y differences.
            z7 = (x0 * x0) + (y0 * y0)
            z0 = (X1 * X1) + (y1 * y1)
            z6 = (X2 * X2) + (y8 * y8)
            x6 = x0 - X1
            x7 = y0 - y1
            x8 = x0 - X2
            y7 = y0 - y8
            ' The divisor is zero when the three points lie on one straight line, where no circle
            ' fits; the Else below then uses a straight-line zero instead.
            If ((x7 * x8) - (y7 * x6)) <> 0 Then
                ' Multiplying the two difference equations by x8 and x6 and subtracting cancels a,
                ' which leaves b over this divisor.
                b = (((z7 * x6) - (x8 * z7) + (z0 * x8) - (z6 * x6))) / ((x7 * x8) - (y7 * x6))
                ' a comes back from the muzzle-to-50 difference, or from the muzzle-to-100
                ' difference when x6 is 0.
                If x6 <> 0 Then
                    a = (z0 - z7 - (b * x7)) / x6
                Else
                    N = b * y7
                    a = ((-N - z7) + z6) / x8
                End If

                ' c follows from putting the muzzle point back into the circle equation.
                c = -(x0 * x0) - (y0 * y0) - (a * x0) - (b * y0)
                ' Setting y = 0 leaves x² + a·x + c = 0, whose two roots are where the circle
                ' crosses the line of sight.
                raizpositiva = (-a + Math.Sqrt((a * a) - (4 * c))) / 2
                raiznegativa = (-a - Math.Sqrt((a * a) - (4 * c))) / 2
                ' The root nearer the muzzle by absolute value is the first zero. "###0.0" keeps
                ' one decimal, so 23.47 shows as 23.5.
                If Math.Abs(raizpositiva) < Math.Abs(raiznegativa) Then
                    PrimerCero.Text = Format(raizpositiva, "###0.0")
                Else
                    PrimerCero.Text = Format(raiznegativa, "###0.0")
                End If
                ' Above the line at 50 m and below it at 100 m, the path falls through it in
                ' between: the far crossing is the second zero, which no window of SegunCero
                ' covers.
                If Alt50.Text >= 0 And Alt100.Text < 0 Then
                    SegundoCero.Text = Format(Math.Max(raizpositiva, raiznegativa), "###0.0")
                End If
                ' A path that just touches the line at 100, below it on both sides, counts as one
                ' zero at 100 for both boxes. This overrides the values set above.
                If Alt50.Text < 0 And Alt100.Text = 0 And Alt150.Text < 0 Then
                    PrimerCero.Text = 100
                    SegundoCero.Text = 100
                End If
                ' Setting x = 25 gives y² + b·y + (625 + 25a + c) = 0. Of the circle's two heights
                ' at 25, the one nearer the line is kept as Alt25.
                amayorcero = (-b + Math.Sqrt((b * b) - (4 * (625 + (25 * a) + c)))) / 2
                amenorcero = (-b - Math.Sqrt((b * b) - (4 * (625 + (25 * a) + c)))) / 2
                If Math.Abs(amayorcero) > Math.Abs(amenorcero) Then
                    Alt25.Text = Format(amenorcero, "###0.0")
                Else
                    Alt25.Text = Format(amayorcero, "###0.0")
                End If
            Else
                ' This reduces to 50·AlturaVisor / (Alt50 + AlturaVisor): the x where a straight
                ' line from -AlturaVisor at 0 to Alt50 at 50 reaches 0. AlturaVisor 5 and Alt50 5
                ' give 25.
                PrimerCero.Text = (50 * Module1.AlturaVisor) / Alt50.Text / (1 + (Module1.AlturaVisor / Alt50.Text))
            End If

        End If
        ' This check sits outside the cartridge branches, so it applies in every mode. When all
        ' six heights are below the line, there is no zero and both boxes are emptied. And
        ' evaluates every operand, and any non-numeric text throws.
        If Alt50.Text < 0 And Alt100.Text < 0 And Alt150.Text < 0 And Alt200.Text < 0 And Alt250.Text < 0 And Alt300.Text < 0 Then
            PrimerCero.Text = ""
            SegundoCero.Text = ""
        End If

        If RadioButtonInglesas.Checked = True Then


            ' Absolute values give distances from the line; the sign tests below decide which
            ' formula uses them.
            d = Math.Abs(CDbl(AltVisor.Text))

            f = Math.Abs(CDbl(Alt50.Text))

            e = Math.Abs(CDbl(Alt100.Text))


            If Alt50.Text < 0 Then
                If Alt100.Text < 0 Then
                    PrimerCero.Text = "No"
                    SegundoCero.Text = "No"
                End If
                If Alt100.Text = 0 Then

                    PrimerCero.Text = 100
                End If
                If Alt100.Text > 0 Then
                    ' 50 + 50·f/(e + f) is the straight-line crossing between 50 and 100: Alt50 of
                    ' -2 and Alt100 of 3 give 50 + 100/5 = 70.
                    PrimerCero.Text = 50 + ((f * 50) / e / (1 + (f / e)))
                End If
            End If
            ' An exact zero gets its own branch, because its absolute value would be a 0 divisor
            ' in the formulas; the zero is then that distance exactly.
            If Alt50.Text = 0 Then

                PrimerCero.Text = 50
            End If
            ' Above the line at 50, the first zero lies before 50; a fall through the line by 100
            ' is the second zero, which no window of SegunCero covers.
            If Alt50.Text > 0 Then
                If Alt100.Text < 0 Then
                    ' 50·d/(d + f) is where a straight line from -AltVisor at 0 to Alt50 at 50
                    ' crosses: AltVisor 4 and Alt50 1 give 200/5 = 40.
                    PrimerCero.Text = (d * 50) / f / (1 + (d / f))
                    SegundoCero.Text = 50 + ((f * 50) / e / (1 + (f / e)))
                End If
                If Alt100.Text = 0 Then
                    PrimerCero.Text = (d * 50) / f / (1 + (d / f))
                    SegundoCero.Text = 100
                End If


                If Alt100.Text > 0 Then
                    PrimerCero.Text = (d * 50) / f / (1 + (d / f))
                End If


            End If
            ' This is the midpoint of the straight line from -AltVisor to Alt50. It is written
            ' without the one-decimal format: AltVisor 4 and Alt50 1 give -1.5.
            Alt25.Text = ((-1 * AltVisor.Text) + Alt50.Text) / 2
        End If

    End Sub


    ''' <summary>
    ''' Finds the second zero, where the path falls back through the line beyond 100. For commercial
    ''' and own cartridges it scans four windows of three heights, 50-100-150 up to 200-250-300. In
    ''' each window whose middle height is on or above the line and whose last is below, it fits a
    ''' circle as PriCero does and takes the larger root. Each window overwrites SegundoCero, so
    ''' with several falls the farthest is kept. RadioButtonInglesas uses straight lines instead.
    ''' </summary>
    Private Sub SegunCero()
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim raizsegundocero As Double
        Dim raizsegundocero1 As Double
        Dim d As Double
        Dim e As Double
        Dim f As Double
        Dim g As Double
        Dim h As Double
        Dim i As Double
        Dim j As Double

        If RadioButtonComerciales.Checked = True Or RadioButtonMisCartuchos.Checked = True Then
            Dim x1 As Double
            Dim y1 As Double
            Dim x2 As Double
            Dim z0 As Double
            Dim z1 As Double
            Dim z6 As Double
            Dim x3 As Double
            Dim z11 As Double
            Dim y3 As Double
            Dim y8 As Double
            Dim x4 As Double
            Dim z7 As Double
            Dim z8 As Double
            Dim z9 As Double
            Dim N As Double


            ' AndAlso stops at the first false test, so Alt150 is not read when Alt100 is below
            ' the line.
            If Alt100.Text >= 0 AndAlso Alt150.Text < 0 Then
                x2 = 50
                y8 = Alt50.Text
                x3 = 100
                y1 = Alt100.Text
                x4 = 150
                y3 = Alt150.Text
                ' z0, z6 and z7 are x² + y² at 50, 100 and 150. z11 and z8 are the x differences
                ' from the first point (-50 and -100), and z1 and z9 are the y differences, so
                ' this is PriCero's solve with the first point as base.
                z0 = (x2 * x2) + (y8 * y8)
                z6 = (x3 * x3) + (y1 * y1)
                z7 = (x4 * x4) + (y3 * y3)
                z11 = x2 - x3
                z1 = y8 - y1
                z8 = x2 - x4
                z9 = y8 - y3
                ' As in the windows below, three heights on one straight line fit no circle.
                If (z1 * z8) - (z9 * z11) <> 0 Then
                    b = ((z0 * z11) - (z8 * z0) + (z6 * z8) - (z7 * z11)) / ((z1 * z8) - (z9 * z11))
                    If z11 <> 0 Then
                        a = ((z6 - z0 - (b * z1)) / z11)
                    Else
                        N = b * z9
                        a = ((-N - z0) + z7) / z8
                    End If
                    c = -(x2 * x2) - (y8 * y8) - (a * x2) - (b * y8)
                    raizsegundocero = (-a + Math.Sqrt((a * a) - (4 * c))) / 2
                    raizsegundocero1 = (-a - Math.Sqrt((a * a) - (4 * c))) / 2
                    ' Both roots are crossings of the line; the larger is the one farther along,
                    ' which is the fall this window looks for.
                    If raizsegundocero > raizsegundocero1 Then
                        SegundoCero.Text = Format(raizsegundocero, "###0.0")
                    Else
                        SegundoCero.Text = Format(raizsegundocero1, "###0.0")
                    End If
                End If
            End If
            ' The same fit shifted one step: heights at 100, 150 and 200, for a fall between 150
            ' and 200.
            If Alt150.Text >= 0 AndAlso Alt200.Text < 0 Then

                x2 = 100
                y8 = Alt100.Text
                x3 = 150
                y1 = Alt150.Text

                x4 = 200
                y3 = Alt200.Text
                z0 = (x2 * x2) + (y8 * y8)
                z6 = (x3 * x3) + (y1 * y1)

                z7 = (x4 * x4) + (y3 * y3)
                z11 = x2 - x3
                z1 = y8 - y1

                z8 = x2 - x4
                z9 = y8 - y3

                If (z1 * z8) - (z9 * z11) <> 0 Then
                    b = ((z0 * z11) - (z8 * z0) + (z6 * z8) - (z7 * z11)) / ((z1 * z8) - (z9 * z11))
                    If z11 <> 0 Then
                        a = ((z6 - z0 - (b * z1)) / z11)
                    Else
                        N = b * z9
                        a = ((-N - z0) + z7) / z8
                    End If
                    c = -(x2 * x2) - (y8 * y8) - (a * x2) - (b * y8)
                    raizsegundocero = (-a + Math.Sqrt((a * a) - (4 * c))) / 2
                    raizsegundocero1 = (-a - Math.Sqrt((a * a) - (4 * c))) / 2
                    If raizsegundocero > raizsegundocero1 Then
                        SegundoCero.Text = Format(raizsegundocero, "###0.0")
                    Else
                        SegundoCero.Text = Format(raizsegundocero1, "###0.0")
                    End If
                End If

            End If
            ' Heights at 150, 200 and 250, for a fall between 200 and 250.
            If Alt200.Text >= 0 AndAlso Alt250.Text < 0 Then

                x2 = 150
                y8 = Alt150.Text
                x3 = 200
                y1 = Alt200.Text

                x4 = 250
                y3 = Alt250.Text
                z0 = (x2 * x2) + (y8 * y8)
                z6 = (x3 * x3) + (y1 * y1)

                z7 = (x4 * x4) + (y3 * y3)
                z11 = x2 - x3
                z1 = y8 - y1

                z8 = x2 - x4
                z9 = y8 - y3
                If (z1 * z8) - (z9 * z11) <> 0 Then
                    b = ((z0 * z11) - (z8 * z0) + (z6 * z8) - (z7 * z11)) / ((z1 * z8) - (z9 * z11))
                    If z11 <> 0 Then
                        a = ((z6 - z0 - (b * z1)) / z11)
                    Else
                        N = b * z9
                        a = ((-N - z0) + z7) / z8
                    End If
                    c = -(x2 * x2) - (y8 * y8) - (a * x2) - (b * y8)
                    raizsegundocero = (-a + Math.Sqrt((a * a) - (4 * c))) / 2
                    raizsegundocero1 = (-a - Math.Sqrt((a * a) - (4 * c))) / 2
                    If raizsegundocero > raizsegundocero1 Then
                        SegundoCero.Text = Format(raizsegundocero, "###0.0")
                    Else
                        SegundoCero.Text = Format(raizsegundocero1, "###0.0")
                    End If
                End If

            End If
            ' Heights at 200, 250 and 300, for a fall between 250 and 300.
            If Alt250.Text >= 0 AndAlso Alt300.Text < 0 Then

                x2 = 200
                y8 = Alt200.Text
                x3 = 250
                y1 = Alt250.Text

                x4 = 300
                y3 = Alt300.Text

                z0 = (x2 * x2) + (y8 * y8)
                z6 = (x3 * x3) + (y1 * y1)

                z7 = (x4 * x4) + (y3 * y3)

                z11 = x2 - x3

                z1 = y8 - y1

                z8 = x2 - x4
                z9 = y8 - y3
                If (z1 * z8) - (z9 * z11) <> 0 Then
                    b = ((z0 * z11) - (z8 * z0) + (z6 * z8) - (z7 * z11)) / ((z1 * z8) - (z9 * z11))
                    If z11 <> 0 Then
                        a = ((z6 - z0 - (b * z1)) / z11)
                    Else
                        N = b * z9
                        a = ((-N - z0) + z7) / z8
                    End If
                    c = -(x2 * x2) - (y8 * y8) - (a * x2) - (b * y8)
                    raizsegundocero = (-a + Math.Sqrt((a * a) - (4 * c))) / 2
                    raizsegundocero1 = (-a - Math.Sqrt((a * a) - (4 * c))) / 2
                    If raizsegundocero > raizsegundocero1 Then
                        SegundoCero.Text = Format(raizsegundocero, "###0.0")
                    Else
                        SegundoCero.Text = Format(raizsegundocero1, "###0.0")
                    End If
                End If

            End If
            ' These fixed cases run after the windows and override them in order. Because the
            ' both-below test for 50 and 100 follows the all-below test, the all-below case ends
            ' with "No" rather than empty boxes.
            If Alt50.Text < 0 And Alt100.Text = 0 And Alt150.Text < 0 Then
                PrimerCero.Text = 100
                SegundoCero.Text = 100
            End If
            If Alt50.Text < 0 And Alt100.Text < 0 And Alt150.Text < 0 And Alt200.Text < 0 And Alt250.Text < 0 And Alt300.Text < 0 Then
                PrimerCero.Text = ""
                SegundoCero.Text = ""
            End If
            If Alt50.Text < 0 And Alt100.Text < 0 Then
                PrimerCero.Text = "No"
                SegundoCero.Text = "No"
            End If
            ' A zero height at 300 makes 300 the second zero, whatever the windows found.
            If Alt300.Text = 0 Then
                SegundoCero.Text = 300
            End If

        End If

        If RadioButtonInglesas.Checked = True Then

            ' The boxes are emptied first, and the tests below then overwrite them in order of
            ' distance, so the last matching test decides.
            If Alt50.Text < 0 And Alt100.Text < 0 And Alt150.Text < 0 And Alt200.Text < 0 And Alt250.Text < 0 And Alt300.Text < 0 Then
                PrimerCero.Text = ""
                SegundoCero.Text = ""
            End If

            d = Math.Abs(CDbl(AltVisor.Text))

            j = Math.Abs(CDbl(Alt50.Text))

            e = Math.Abs(CDbl(Alt100.Text))

            f = Math.Abs(CDbl(Alt150.Text))

            g = Math.Abs(CDbl(Alt200.Text))

            h = Math.Abs(CDbl(Alt250.Text))

            i = Math.Abs(CDbl(Alt300.Text))


            If Alt50.Text < 0 Then
                If Alt100.Text < 0 Then
                    PrimerCero.Text = "No"
                    SegundoCero.Text = "No"
                End If
                If Alt100.Text = 0 And Alt150.Text < 0 Then
                    SegundoCero.Text = 100
                End If
            End If
            If Alt100.Text > 0 And Alt150.Text < 0 Then
                ' 100 + 50·e/(e + f) is the straight-line crossing between 100 and 150: Alt100 of
                ' 2 and Alt150 of -3 give 100 + 100/5 = 120.
                SegundoCero.Text = 100 + ((e * 50) / f / (1 + (e / f)))
            End If
            ' Exact zeros are separate cases, because their absolute value would be the divisor in
            ' the next step's formula.
            If Alt150.Text = 0 Then
                SegundoCero.Text = 150
            End If

            If Alt150.Text > 0 And Alt200.Text < 0 Then
                SegundoCero.Text = 150 + ((f * 50) / g / (1 + (f / g)))
            End If
            If Alt200.Text = 0 Then
                SegundoCero.Text = 200
            End If
            If Alt200.Text > 0 And Alt250.Text < 0 Then
                SegundoCero.Text = 200 + ((g * 50) / h / (1 + (g / h)))
            End If
            If Alt250.Text = 0 Then
                SegundoCero.Text = 250
            End If
            If Alt250.Text > 0 And Alt300.Text < 0 Then
                SegundoCero.Text = 250 + ((h * 50) / i / (1 + (h / i)))
            End If
            ' This runs last, so a zero height at 300 wins over any earlier crossing.
            If Alt300.Text = 0 Then
                SegundoCero.Text = 300
            End If
        End If

    End Sub

    ''' <summary>
    ''' VISOR is used through its default instance, so repeated clicks show the same form.
    ''' </summary>
    Private Sub TablaVisor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablaVisor.Click
        VISOR.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form8.Show()
    End Sub
End Class
