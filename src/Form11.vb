''' <summary>
''' Edits one cartridge record of a tab-separated data file. The constructor reads the record
''' already held in the shared linea and fills the text boxes field by field through Sep_por_tab.
''' GRABAR_Click rereads the whole file at Ruta and finds the record whose 21st field equals the
''' Ident box. It rebuilds that record with 29 fields, adding the millimetre calibre, seven energies
''' and DSG, then writes every record back. Sep_por_tab advances the shared linea on each call, so
''' fields must be read strictly in order. The KeyPress handlers move focus along a fixed chain on
''' Enter and turn "." into a "," keystroke.
''' </summary>
Public Class Form11

    ''' <summary>
    ''' Set from the 21st field when the form opens and from the Ident box on save; being Integer,
    ''' both assignments convert text, which must be numeric.
    ''' </summary>
    Public Identificacion As Integer

    ''' <summary>
    ''' Holds the last field Sep_por_tab returned; after a 21-field walk, that is the record's index
    ''' number.
    ''' </summary>
    Public campo As String
    ''' <summary>
    ''' Counter of the field walk in GRABAR_Click.
    ''' </summary>
    Public i As Integer
    Public j As Long

    ''' <summary>
    ''' The record to edit must already be in linea when the form is created; the constructor
    ''' consumes it and then restores it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' With no record selected the form still opens, but every box is left empty.
        If linea = "" Then
            MsgBox("Seleccione un cartucho para modificar")
            Exit Sub
        End If
        campo = ""
        Dim x As Long = 0
        ' Keeps a copy because the field walk below consumes linea.
        Dim Registro As String = linea

        ' After 21 calls, campo holds the 21st field and linea has lost everything up to it.
        For x = 1 To 21
            Sep_por_tab(linea)
            campo = Sep_por_tabulador
        Next
        ' The assignment converts the field text to Integer, so a non-numeric index field raises a
        ' conversion error here.
        Identificacion = campo

        ' The boxes take the record's fields in Form10's order; the calibre in mm, the energies and
        ' the sectional density have no box here.
        linea = Registro
        ' The Nothing slot still reads field 2, which keeps every later box aligned with its field
        ' number; fields 22 onward stay unread in linea.
        For Each Caja As TextBox In New TextBox() {Calibre, Nothing, Titulo, MasaGrains, Gramos, CBalistico, Velocidad0, Velocidad50, _
            Velocidad100, Velocidad150, Velocidad200, Velocidad250, Velocidad300, AltVisor, Alt50, Alt100, Alt150, Alt200, Alt250, Alt300, Ident}
            Sep_por_tab(linea)
            If Caja IsNot Nothing Then Caja.Text = Sep_por_tabulador
        Next

        MyPath = CurDir()

        If Form2.RadioButtonComerciales.Checked Then
        End If
        If Form2.RadioButtonMisCartuchos.Checked Then
        End If

        NumUltCelda = "AC" & num_Filas
        j = 1

        For x = Primera_Fila To (num_Filas - 1)

            TextLine = ""

        Next

        If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If

        If Err.Number = 53 Then
            MsgBox("Falta el fichero " & RutaCompleta & " en la carpeta.")
            End
        End If
    End Sub

    ''' <summary>
    ''' Returns the text before the first tab in Sep_por_tabulador and leaves the rest after that
    ''' tab in linea; with "7,62" &amp; vbTab &amp; "308" &amp; vbTab &amp; "X" it gives "7,62" and
    ''' leaves "308" &amp; vbTab &amp; "X". Cadena is a copy, so the advance reaches the caller only
    ''' through linea.
    ''' </summary>
    Sub Sep_por_tab(ByVal Cadena As String)
        Sep_por_tabulador = ""

        ' Two tabs in a row hold an empty field, which is returned as "".
        While Len(Cadena) > 0 And Mid(Cadena, 1, 1) <> vbTab
            Sep_por_tabulador = Sep_por_tabulador & Mid(Cadena, 1, 1)
            Cadena = Mid(Cadena, 2)
        End While
        ' With no tab left, Cadena is empty here and linea becomes "", so further calls return "".
        linea = Mid(Cadena, 2)
    End Sub
    Private Sub SALIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALIR.Click
        On Error GoTo fin

        ' The edited file is not reloaded here; the message asks for a restart so the change is
        ' picked up.
        MsgBox("Reinicie la calculadora para cargar los cambios efectuados...")
        Me.Close()
fin:
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
        If Err.Number = 53 Then
            MsgBox("Falta el fichero " & RutaCompleta & " en la carpeta.")
            End
        End If
    End Sub

    Private Sub GRABAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GRABAR.Click
        On Error GoTo fin
        campo = ""

        Identificacion = Ident.Text

        Dim DSG As Double

        MyPath = CurDir()

        ' One record of the file at Ruta a row, each ended by vbCr as Form10 writes it; the
        ' piece after the last vbCr is empty and is not a row.
        Dim Registros() As String = Split(IO.File.ReadAllText(Ruta), vbCr)
        Primera_Fila = 0
        ' Records each ending in vbCr give one more piece than records, so UBound equals the
        ' record count; with 3 records the loop runs over pieces 0 to 2.
        num_Filas = UBound(Registros)
        NumUltCelda = "AC" & num_Filas
        j = 1

        For x As Long = Primera_Fila To (num_Filas - 1)

            TextLine = ""
            ' Grains over 7000 times the calibre squared; 150 grains at 0,308 gives 150 / (7000 ×
            ' 0,094864) ≈ 0,2259. The text boxes are converted implicitly, so they must hold
            ' numbers in the current culture.
            DSG = CDbl(MasaGrains.Text) / (7000 * Calibre.Text ^ 2)

            ' The 21st field is the index number; only the record that has this form's is replaced.
            linea = Registros(x)
            ' Each record is walked from its own start, since linea is reloaded from Registros(x)
            ' first.
            For i = 1 To 21
                Sep_por_tab(linea)
                campo = Sep_por_tabulador
            Next
            ' Plain text comparison: "07" does not match "7". If no record matches, the file is
            ' rewritten unchanged.
            If campo = Ident.Text Then
                Dim Velocidades() As TextBox = {Velocidad0, Velocidad50, Velocidad100, Velocidad150, Velocidad200, Velocidad250, Velocidad300}
                ' The second field is the calibre in millimetres, rounded to one decimal: 0,308 ×
                ' 25,4 = 7,8232, stored as 7,8.
                TextLine = Calibre.Text & vbTab & Math.Round(Calibre.Text * 25.4, 1) & vbTab & Titulo.Text & vbTab & MasaGrains.Text & vbTab & Gramos.Text & vbTab & CBalistico.Text
                For Each Caja As TextBox In Velocidades.Concat({AltVisor, Alt50, Alt100, Alt150, Alt200, Alt250, Alt300, Ident})
                    TextLine = TextLine & vbTab & Caja.Text
                Next
                ' Energies in joules as Form10 computes them: grams times velocity squared over 2000.
                For Each Caja As TextBox In Velocidades
                    ' With 9,7 g at 850 m/s: 9,7 × 722500 / 2000 = 3504,125, truncated by Fix to
                    ' 3504.
                    TextLine = TextLine & vbTab & Fix(Gramos.Text * Caja.Text ^ 2 / 2000)
                Next
                ' DSG closes the record as field 29, matching column AC, the 29th column, used for
                ' NumUltCelda.
                Registros(x) = TextLine & vbTab & DSG
            End If
        Next
        FileOpen(1, Ruta, OpenMode.Output)
        ' Opening for Output empties the file, and Print adds no line ending; because the last
        ' split piece is empty, Join puts back the trailing vbCr after the last record.
        Print(1, Join(Registros, vbCr))
        FileClose(1)
fin:
        ' The fin label is also reached after a successful save, when Err.Number is 0 and no
        ' message shows. Error 53 is VB's file-not-found, and End stops the whole application.
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
        If Err.Number = 53 Then
            MsgBox("Falta el fichero " & RutaCompleta & " en la carpeta.")
            End
        End If


    End Sub

    Private Sub titulo_KeyPress(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.KeyPressEventArgs) _
     Handles Titulo.KeyPress

        ' Enter moves focus from the title to the grains box; any other key passes through.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                MasaGrains.Focus()

            End If
        End If
    End Sub

    Private Sub masagrains_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles MasaGrains.KeyPress

        ' A "." is swallowed and replaced by a sent "," keystroke, so decimals are typed with a
        ' comma; Enter moves on to the grams box.
        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Gramos.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If
        End If
    End Sub


    Private Sub Gramos_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Gramos.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                ' The Enter chain runs grains, grams, calibre, sight height, ballistic
                ' coefficient, then the velocities.
                Calibre.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If
        End If
    End Sub


    Private Sub Calibre_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Calibre.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                AltVisor.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If
        End If
    End Sub


    Private Sub AltVisor_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles AltVisor.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                CBalistico.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If
        End If
    End Sub


    Private Sub Cbalistico_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles CBalistico.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Velocidad0.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Velocidad0_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Velocidad0.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Velocidad50.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Velocidad50_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Velocidad50.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Velocidad100.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Velocidad100_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Velocidad100.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Velocidad150.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Velocidad150_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Velocidad150.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Velocidad200.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Velocidad200_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Velocidad200.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Velocidad250.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Velocidad250_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Velocidad250.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Velocidad300.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Velocidad300_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Velocidad300.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                ' From the last velocity, Enter jumps to Alt50; AltVisor was already visited after
                ' Calibre.
                Alt50.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Alt50_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Alt50.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Alt100.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Alt100_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Alt100.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Alt150.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Alt150_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Alt150.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Alt200.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Alt200_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Alt200.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                Alt250.Focus()

            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Alt250_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Alt250.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Return) Or e.KeyChar = "." Then
            If e.KeyChar = vbCr Then
                e.Handled = True
                ' Alt300 is the end of the chain and has no KeyPress handler of its own.
                Alt300.Focus()
            ElseIf e.KeyChar = "." Then
                e.Handled = True
                SendKeys.Send(",")
            End If

        End If
    End Sub


    Private Sub Titulo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Titulo.TextChanged
    End Sub

    Private Sub AltVisor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AltVisor.TextChanged
    End Sub

    Private Sub MasaGrains_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasaGrains.TextChanged
        Dim valor As Integer
        ' Partly typed text such as "," is not numeric and is left alone.
        If Not IsNumeric(MasaGrains.Text) Then Exit Sub
        ' CInt rounds to a whole number, so "150,6" becomes "151" as soon as it is typed; the mass
        ' is kept in whole grains.
        valor = CInt(MasaGrains.Text)
        MasaGrains.Text = Format(valor, "###0")
    End Sub

    Private Sub Gramos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gramos.TextChanged
        Dim valor As Double
        ' While the user types in the box, the text stays as typed: setting it would move the caret.
        If Not IsNumeric(Gramos.Text) Or Gramos.Focused Then Exit Sub
        ' The formatting applies when the text is set while the box is not focused, as when the
        ' constructor fills it; "9,72" then shows as "9,7".
        valor = CDbl(Gramos.Text)
        ' The value keeps one decimal, with the current culture's decimal separator.
        Gramos.Text = Format(valor, "###0.0")

    End Sub
End Class
