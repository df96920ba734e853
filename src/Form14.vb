Public Class Form14
    ''' <summary>
    ''' Row index kept across PrintPage calls so that each new page continues where the previous
    ''' page stopped.
    ''' </summary>
    Dim i As Integer = 0

    Private Sub Form14_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrintDocument1.Print()
        ' Closed rather than hidden, so the next Show loads it again and prints again.
        Me.Close()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim count As Integer
        Dim linesPerPage As Double
        Dim yPos As Double

        Dim printFont As New Font("Arial", 8)
        Dim hcell As DataGridViewHeaderCell
        Dim column As DataGridViewColumn
        Dim row As DataGridViewRow
        Dim cell As DataGridViewCell
        Dim txt As String
        yPos = e.MarginBounds.Top
        Dim yaxis As Double
        yaxis = 0
        linesPerPage = 0
        count = 0
        txt = ""
        ' Example: a 900-unit margin height with 12.5-unit lines gives 72 lines per page.
        linesPerPage = e.MarginBounds.Height / printFont.GetHeight(e.Graphics)
        ' The list printed is the one that showed this form (Form9 or Form6).
        Dim Lista As DataGridView = Owner.Controls.OfType(Of DataGridView)().First()
        For Each column In Lista.Columns
            hcell = column.HeaderCell
            txt += vbTab + hcell.Value.ToString()
        Next column
        yaxis = yPos + (count * printFont.GetHeight(e.Graphics))
        e.Graphics.DrawString(txt, printFont, Brushes.Black, 10, yaxis)
        ' Skips two lines so that a blank line separates the headings from the first row.
        count += 2
        While count < linesPerPage AndAlso i < Lista.Rows.Count
            row = Lista.Rows(i)
            txt = ""
            For Each cell In row.Cells
                ' A cell with no value adds its tab alone, so the later values stay under their headers.
                txt += vbTab
                If Not cell.Value Is Nothing Then
                    txt += cell.Value.ToString
                End If
            Next cell
            yaxis = yPos + (count * printFont.GetHeight(e.Graphics))
            e.Graphics.DrawString(txt, printFont, Brushes.Black, 10, yaxis)
            count += 1
            i = i + 1
        End While
        If Lista.Rows.Count > i Then
            e.HasMorePages = True

        Else
            e.HasMorePages = False
            ' Reset so that the next print job starts again from the first row.
            i = 0
        End If
        printFont.Dispose()
    End Sub
End Class
