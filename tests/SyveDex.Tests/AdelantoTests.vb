Imports System.Linq
Imports SyveDex

''' <summary>
''' Tests of the lead grid: that each lead box draws its aiming mark at the matching place, and that
''' the animal's angle scales every lead.
''' </summary>
Public Class AdelantoTests
    ''' <summary>
    ''' Row speeds for rows 1 to 5; a box name joins a speed and a distance, so 36 and 300 give
    ''' Adelanto36_300.
    ''' </summary>
    Private Shared ReadOnly Velocidades As Integer() = {5, 10, 15, 20, 36}

    ''' <summary>
    ''' The name is looked up in Calc.Controls by key, so the box must sit directly on the form.
    ''' </summary>
    Private Shared Function Caja(ByVal Calc As Form2, ByVal Velocidad As Integer, ByVal Distancia As Integer) As TextBox
        Return Calc.Controls("Adelanto" & Velocidad & "_" & Distancia)
    End Function

    ''' <summary>
    ''' Left edge of the red aiming mark as it stands on the screen, or -1 with no mark.
    ''' </summary>
    Private Shared Function Marca(ByVal Dibujo As PictureBox) As Integer
        Using Imagen As Bitmap = Gui.Foto(Dibujo)
            ' Scanning column by column makes the first red pixel found lie in the leftmost column
            ' of the mark. Any strongly red pixel counts, not only pure red.
            For x As Integer = 0 To Imagen.Width - 1
                For y As Integer = 0 To Imagen.Height - 1
                    Dim c As Color = Imagen.GetPixel(x, y)
                    If c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80 Then Return x
                Next
            Next
        End Using
        Return -1
    End Function

    ''' <summary>
    ''' Leaves the calculator loaded with catalogue row 4 of the commercial list.
    ''' </summary>
    Private Shared Function Elegido() As Form2
        Dim Calc As Form2 = Gui.Calculadora()
        Gui.Elegir(Calc.RadioButtonComerciales)
        ' The list is moved off the calculator so that the drawings stand in view.
        Global.SyveDex.My.MyProject.Forms.Form7.Left = Screen.PrimaryScreen.Bounds.Width
        Gui.Esperar()
        Gui.ClicCabecera(Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1, 4)
        Return Calc
    End Function

    <Fact>
    Public Sub CadaCasillaDibujaLaMarcaConSuAdelanto()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Elegido()
                    For Fila As Integer = 1 To 5
                        For Columna As Integer = 1 To 7
                            ' Columns 1 to 7 map to the distances 0 to 300 in steps of 50. For
                            ' example, row 5 and column 7 read Adelanto36_300, whose text becomes
                            ' an Integer.
                            Dim Adelanto As Integer = Caja(Calc, Velocidades(Fila - 1), (Columna - 1) * 50).Text
                            Dim Dibujo As PictureBox = Calc.Controls("PictureBox_" & Fila & "_" & Columna)
                            ' Disparo's circle starts 6 px in and moves 0.18 px per cm of lead.
                            Assert.Equal(6 + CInt(Adelanto * 0.18), Marca(Dibujo))
                        Next
                    Next
                    ' The mark lies furthest right at the highest speed and the longest distance:
                    ' it passes both row 5 at 50 m and row 1 at 300 m.
                    Assert.True(Marca(Calc.PictureBox_5_7) > Marca(Calc.PictureBox_5_2) AndAlso Marca(Calc.PictureBox_5_7) > Marca(Calc.PictureBox_1_7))
                End Sub)
    End Sub

    <Fact>
    Public Sub ElAnguloDelAnimalReduceLosAdelantosConElCoseno()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Elegido()
                    ' Only the distances from 50 to 300 are kept, as the lead at distance 0 is
                    ' already 0.
                    Dim Antes As New Dictionary(Of TextBox, Integer)
                    For Each v In Velocidades
                        For d As Integer = 50 To 300 Step 50
                            Antes(Caja(Calc, v, d)) = Caja(Calc, v, d).Text
                        Next
                    Next
                    ' At 60 degrees the cosine is 0,5, so each lead halves. The range of one
                    ' either way allows for rounding: 399 gives 399 \ 2 = 199, which accepts 198
                    ' to 200.
                    Gui.Mover(Calc.HScrollBar3, 60)
                    Assert.Equal("60", Calc.GrLaterales.Text)
                    For Each Par In Antes
                        Assert.InRange(CInt(Par.Key.Text), Par.Value \ 2 - 1, Par.Value \ 2 + 1)
                    Next
                    Assert.Equal(6 + CInt(CInt(Calc.Adelanto36_300.Text) * 0.18), Marca(Calc.PictureBox_5_7))

                    ' At 90 degrees the cosine is 0, so every lead reads "0" and the mark goes
                    ' back to its start at 6 px.
                    Gui.Mover(Calc.HScrollBar3, 90)
                    Assert.True(Antes.Keys.All(Function(c) c.Text = "0"))
                    Assert.Equal(6, Marca(Calc.PictureBox_5_7))
                End Sub)
    End Sub
End Class
