Imports System.Drawing.Printing
Public Class ImpresoraMetricos
    ''' <summary>
    ''' Next grid row to print. It is kept as a field so each PrintPage call resumes where the
    ''' previous page stopped.
    ''' </summary>
    Dim i As Integer = 0
    ''' <summary>
    ''' Print raises PrintPage for every page before it returns, so the form is closed only after
    ''' printing has been sent.
    ''' </summary>
    Private Sub ImpresoraMetricos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Para que se haga un click automático del PrintDocument1 al cargar el formulario
        PrintDocument1.Print()
        ' Cierra este formulario, para que el siguiente Show lo cargue e imprima de nuevo
        Me.Close()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As Object, _
                 ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                 Handles PrintDocument1.PrintPage

        Dim printFont As New Font("Arial", 8)
        Dim GridRow As DataGridViewRow
        Dim topMargin As Double = e.MarginBounds.Top
        Dim yPos As Double = 0
        ' Lines that fit between the margins, e.g. 900 / 14 gives about 64.
        Dim linesPerPage As Double = 0
        ' Lines already used on this page; starting at 0 puts the headers on the top margin.
        Dim lineCount As Integer = 0
        Dim tempStr As String = ""

        ' Calculamos el número de líneas disponibles en una página
        '*********************************************************
        linesPerPage = e.MarginBounds.Height / printFont.GetHeight(e.Graphics)

        ' Print Page Header Text
        '*******************************************************
        For Each column As DataGridViewColumn In Form7.DataGridView1.Columns

            ' Crear cadena con los nombres de los Encabezados de cada columna de cada fila (Nº Disparo, Medida..)
            ' ----------------------------------------------------------------------------------------------------
            Dim headerCell As DataGridViewHeaderCell
            headerCell = column.HeaderCell

            tempStr = tempStr & vbTab & headerCell.Value.ToString
        Next

        ' Imprimir los Encabezados de cada columna
        ' -----------------------------------------------------------------------------------------
        yPos = topMargin + (lineCount * printFont.GetHeight(e.Graphics))
        e.Graphics.DrawString(tempStr, printFont, Brushes.Black, 10, yPos)

        ' Deja una línea en blanco tras los Encabezados
        lineCount = lineCount + 2

        ' Print each GridRow until there are no more Rows or until you have reached the bottom
        ' ************************************************************************************
        While lineCount < linesPerPage _
                 AndAlso i < Form7.DataGridView1.Rows.Count

            GridRow = Form7.DataGridView1.Rows(i)
            tempStr = "" ' modifica el valor junto a cada Encabezado de cada Row

            For Each rowCell As DataGridViewCell In GridRow.Cells

                ' modificar el valor junto al encabezado
                ' A cell with no value adds its tab alone, so the later values stay under their headers.
                tempStr = tempStr & vbTab
                If Not rowCell.Value Is Nothing Then
                    tempStr = tempStr & rowCell.Value.ToString
                End If

            Next

            ' Calcula la posición de cada GridRow
            ' ------------------------------------------------------
            yPos = topMargin + (lineCount * printFont.GetHeight(e.Graphics))
            e.Graphics.DrawString(tempStr, printFont, Brushes.Black, 10, yPos)

            lineCount = lineCount + 1

            ' Advance only after drawing, so no row is repeated or skipped between pages.
            i += 1

        End While

        ' Compara i para ver si hay más lineas
        '----------------------------------------
        If i < Form7.DataGridView1.Rows.Count Then

            ' indica que debe imprimir más páginas
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Reset so a later print starts again from the first row.
            i = 0
        End If
        printFont.Dispose()

    End Sub

End Class
