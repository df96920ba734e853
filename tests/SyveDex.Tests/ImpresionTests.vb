Imports System.Linq
Imports SyveDex

''' <summary>
''' Each print button sends its job to the printer stand-in, and the PDF made of it is read back.
''' </summary>
Public Class ImpresionTests
    ''' <summary>
    ''' pdftotext with -layout keeps each printed row on one text line with its columns spaced out,
    ''' and the final "-" sends the text to standard output, which Poppler reads and returns.
    ''' </summary>
    Private Shared Function Texto(ByVal Pdf As String) As String
        Return Gui.Poppler("pdftotext", "-layout """ & Pdf & """ -")
    End Function

    ''' <summary>
    ''' Width and height of the one picture in the PDF, as pdfimages lists it.
    ''' </summary>
    Private Shared Function Imagen(ByVal Pdf As String) As Size
        ' pdfimages -list writes a header line and a dashed rule before one line per picture. Once
        ' empty pieces are dropped, index 2 is the first picture, and its space-separated fields 3
        ' and 4 are its width and height.
        Dim Linea As String() = Gui.Poppler("pdfimages", "-list """ & Pdf & """").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)(2).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        ' The two strings become the Size's integers by VB's implicit conversion.
        Return New Size(Linea(3), Linea(4))
    End Function

    <Fact>
    Public Sub LaCalculadoraImprimeSuImagen()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Esperar()
                    ' Single finds the one button captioned IMPRESORA and throws if there is none
                    ' or more than one. The printed picture must have the window's size.
                    Dim Pdf As String = Gui.Impreso(Sub() Calc.Controls.OfType(Of Button)().Single(Function(b) b.Text = "IMPRESORA").PerformClick())
                    Assert.Equal(Calc.Size, Imagen(Pdf))
                End Sub)
    End Sub

    <Fact>
    Public Sub ElListadoMetricoImprimeSusCartuchos()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    Dim Celda As DataGridViewCell = Global.SyveDex.My.MyProject.Forms.Form7.DataGridView1.Rows(4).Cells(3)
                    Celda.Value = ""
                    ' Impreso notes the PDFs already in the folder before the click, so this job
                    ' and the second one below each come back as their own new file.
                    Dim Impresion As String = Texto(Gui.Impreso(Sub() Global.SyveDex.My.MyProject.Forms.Form7.Button1.PerformClick()))
                    Assert.Contains("Fabricante y Cartucho", Impresion)
                    ' Assert.Matches takes a regular expression, so the space followed by +
                    ' matches the whole run of spaces that -layout puts before 165.
                    Assert.Matches("308 WIN 165 gr BTSP +165 10,7 0,45 820 789", Impresion)
                    Assert.Contains("9.3x62 286 gr SP", Impresion)
                    ' A second print is a second job. A cell with no value prints as an empty one.
                    Celda.Value = Nothing
                    Dim Segunda As String = Texto(Gui.Impreso(Sub() Global.SyveDex.My.MyProject.Forms.Form7.Button1.PerformClick()))
                    Assert.Contains("8x57 JS 196 gr SP", Segunda)
                    ' First throws if no line of the page holds that name. The line must read the
                    ' same in both prints.
                    Dim Fila = Function(Pagina As String) Pagina.Split(ChrW(10)).First(Function(l) l.Contains("308 WIN 150 gr SP"))
                    Assert.Equal(Fila(Impresion), Fila(Segunda))
                End Sub)
    End Sub

    <Fact>
    Public Sub ElListadoFiltradoImprimeSoloLosSuyos()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonComerciales)
                    ' The filter asks for its text through an InputBox, which Gui's timer answers
                    ' from Respuestas, so 30-06 must be queued before the click.
                    Gui.Respuestas.Enqueue("30-06")
                    Global.SyveDex.My.MyProject.Forms.Form7.Filtro.PerformClick()
                    Dim Impresion As String = Texto(Gui.Impreso(Sub() Global.SyveDex.My.MyProject.Forms.Form9.Imprimir.PerformClick()))
                    Assert.Matches("30-06 150 gr SP +150 9,7 0,4 890", Impresion)
                    Assert.Contains("30-06 180 gr SP", Impresion)
                    Assert.DoesNotContain("308 WIN", Impresion)
                End Sub)
    End Sub

    <Fact>
    Public Sub ElListadoInglesImprimeLosSuyos()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Gui.Elegir(Calc.RadioButtonInglesas)
                    Dim Impresion As String = Texto(Gui.Impreso(Sub() Global.SyveDex.My.MyProject.Forms.Form6.Impresora.PerformClick()))
                    Assert.Matches("308 WIN 150 gr SP +150 9,7 0,4 2820", Impresion)
                    Assert.Contains("7mm REM. MAG 160 gr SP", Impresion)
                End Sub)
    End Sub

    <Fact>
    Public Sub LaTablaDelVisorImprimeSuImagen()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Dim Tabla As VISOR = Global.SyveDex.My.MyProject.Forms.VISOR
                    ' The sight table is shown and given time to paint before its print button is
                    ' pressed, and its printed picture must have the form's size.
                    Tabla.Show()
                    Gui.Esperar()
                    Assert.Equal(Tabla.Size, Imagen(Gui.Impreso(Sub() Tabla.Impresora.PerformClick())))
                End Sub)
    End Sub
End Class
