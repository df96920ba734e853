Public Class Form10
    Public ListaBalas() As Registro
    Public TotalReg As Integer

    Public Structure Registro
        Dim CalibrePul As Double
        Dim Calibremm As Double
        Dim Bala As String
        Dim Grains As Double
        Dim Gramos As Double
        Dim Coef As Double
    End Structure
    Public Sub New()
        InitializeComponent()
        HScrollBar1.Value = 100
        HScrollBar1.Hide()

    End Sub

    Private Sub Titulo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Titulo.TextChanged
        NombreBala = Titulo.Text

    End Sub

    Private Sub Titulo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Titulo.KeyPress
        ' Enter moves through the fields in entry order. Gramos is left out of the chain because
        ' it is filled from the grains.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            MasaGrains.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If

    End Sub

    Private Sub MasaGrains_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasaGrains.TextChanged

        ' On a failed conversion, control jumps to L0 with the assignments after the failing line
        ' skipped. Error 13 is a type mismatch; other errors pass without a message.
        On Error GoTo L0
        PesoGrains = MasaGrains.Text
        ' There are 15.432358 grains to a gram. Example: 150 gr gives 9.72 g, shown as "9.7".
        PesoGramos = PesoGrains / 15.432358
        Gramos.Text = Format(PesoGramos, "###0.0")
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub MasaGrains_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MasaGrains.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Calibre.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Gramos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Gramos.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Gramos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gramos.TextChanged


    End Sub

    Private Sub Calibre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Calibre.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            AltVisor.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub altvisor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AltVisor.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            CBalistico.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub cbalistico_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CBalistico.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Velocidad0.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Velocidad0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Velocidad0.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Velocidad50.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Velocidad50_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Velocidad50.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Velocidad100.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Velocidad100_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Velocidad100.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Velocidad150.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Velocidad150_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Velocidad150.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Velocidad200.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Velocidad200_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Velocidad200.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Velocidad250.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Velocidad250_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Velocidad250.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Velocidad300.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Velocidad300_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Velocidad300.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Alt50.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub Calibre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calibre.TextChanged

        On Error GoTo L0
        If Calibre.Text <> "" Then
            diametro = Calibre.Text
            If diametro <> 0 Then
                ' Inches to millimetres to one decimal, as the catalogue gives them, so 0.308 in
                ' gives 7.8. Any calibre under about 0.002 in gives 0.
                diametromm = Math.Round(diametro * 25.4, 1)

            End If
        End If
L0:
        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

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

    Private Sub CBalistico_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBalistico.TextChanged

        On Error GoTo L0
        If CBalistico.Text <> "" Then
            CB = CBalistico.Text
        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Velocidad0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad0.TextChanged

        On Error GoTo L0
        If Velocidad0.Text <> "" Then
            Vini = Velocidad0.Text
            ' Kinetic energy in joules with the mass in grams: g / 1000 * v² / 2 = g * v² / 2000.
            ' Example: 10 g at 800 m/s gives 3200 J, truncated by Fix.
            TextBox1.Text = Fix(Gramos.Text * Vini ^ 2 / 2000)
        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Velocidad50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad50.TextChanged

        On Error GoTo L0
        If Velocidad50.Text <> "" Then
            Vel50 = Velocidad50.Text
            TextBox2.Text = Fix(Gramos.Text * Vel50 ^ 2 / 2000)
        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Velocidad100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad100.TextChanged

        On Error GoTo L0
        If Velocidad100.Text <> "" Then
            Vel100 = Velocidad100.Text
            TextBox3.Text = Fix(Gramos.Text * Vel100 ^ 2 / 2000)
        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Velocidad150_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad150.TextChanged

        On Error GoTo L0
        If Velocidad150.Text <> "" Then
            Vel150 = Velocidad150.Text
            TextBox4.Text = Fix(Gramos.Text * Vel150 ^ 2 / 2000)

        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Velocidad200_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad200.TextChanged

        On Error GoTo L0
        If Velocidad200.Text <> "" Then
            Vel200 = Velocidad200.Text
            TextBox5.Text = Fix(Gramos.Text * Vel200 ^ 2 / 2000)

        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Velocidad250_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad250.TextChanged

        On Error GoTo L0
        If Velocidad250.Text <> "" Then
            Vel250 = Velocidad250.Text
            TextBox6.Text = Fix(Gramos.Text * Vel250 ^ 2 / 2000)
        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Velocidad300_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Velocidad300.TextChanged

        On Error GoTo L0
        If Velocidad300.Text <> "" Then
            Vel300 = Velocidad300.Text
            TextBox7.Text = Fix(Gramos.Text * Vel300 ^ 2 / 2000)
        End If
L0:

        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Alt50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt50.TextChanged

        On Error GoTo L0
        Altura50 = Alt50.Text
L0:

        ' A lone leading minus cannot convert yet. The message is held back so negative values can
        ' be typed.
        If Err.Number = 13 Then
            If Mid(Alt50.Text, 1, 1) <> "-" Then
                MsgBox(Err.Description)
            End If
        End If
    End Sub

    Private Sub Alt100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt100.TextChanged

        On Error GoTo L0
        Altura100 = Alt100.Text
L0:

        If Err.Number = 13 Then
            If Mid(Alt100.Text, 1, 1) <> "-" Then
                MsgBox(Err.Description)
            End If
        End If
    End Sub

    Private Sub Alt150_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt150.TextChanged

        On Error GoTo L0
        Altura150 = Alt150.Text
L0:

        If Err.Number = 13 Then
            If Mid(Alt150.Text, 1, 1) <> "-" Then
                MsgBox(Err.Description)
            End If

        End If
    End Sub

    Private Sub Alt200_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt200.TextChanged

        On Error GoTo L0
        Altura200 = Alt200.Text
L0:

        If Err.Number = 13 Then
            If Mid(Alt200.Text, 1, 1) <> "-" Then
                MsgBox(Err.Description)
            End If

        End If
    End Sub

    Private Sub Alt250_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt250.TextChanged

        On Error GoTo L0
        Altura250 = Alt250.Text
L0:

        If Err.Number = 13 Then
            If Mid(Alt250.Text, 1, 1) <> "-" Then
                MsgBox(Err.Description)
            End If
        End If
    End Sub

    Private Sub Alt300_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alt300.TextChanged

        On Error GoTo L0
        Altura300 = Alt300.Text

L0:

        If Err.Number = 13 Then
            If Mid(Alt300.Text, 1, 1) <> "-" Then
                MsgBox(Err.Description)
            End If
        End If
    End Sub

    Private Sub Alt50_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Alt50.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Alt100.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub ALT100_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Alt100.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Alt150.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub ALT150_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Alt150.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Alt200.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub ALT200_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Alt200.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Alt250.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub ALT250_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Alt250.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Alt300.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub ALT300_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Alt300.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Button3.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub
    Private Sub Button3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button3.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then  'Si la tecla pulsada es Enter 
            e.Handled = True 'Evitamos que se envíe la tecla 
            Button2.Focus() 'Nos vamos al siguiente campo
        ElseIf e.KeyChar = "." Then
            e.Handled = True
            SendKeys.Send(",")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Without a coefficient the speeds would divide by zero.
        If CBalistico.Text = "" Then
            MsgBox("Faltan datos imprescindibles")
            Exit Sub
        End If
        ' The bar stays hidden until the speeds exist. It gets focus so that arrow keys change the
        ' angle and raise Scroll.
        HScrollBar1.Show()
        CalcVelocidades()
        HScrollBar1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        With Form13
            .DataGridView1.AllowUserToAddRows = True

            ' The sight height in cm: the box, whether or not the bar has run since it was typed,
            ' or 3.81 when it is empty.
            If AltVisor.Text = "" Then
                AlturaVisor = 3.81
            Else
                AlturaVisor = AltVisor.Text
            End If


            If CBalistico.Text = "" Then
                CB = 0
            End If
            Dim i As Integer
            NumId = 0
            ' The new id is one more than the largest id found in column 21 of rows 1 to UBound -
            ' 1 and in the list of my cartridges. With no rows scanned it becomes 1.
            For i = 1 To UBound(DatosMetricos) - 1
                If DatosMetricosDesmenuzados(i, 21) > NumId Then
                    NumId = DatosMetricosDesmenuzados(i, 21)
                End If
            Next
            For Each Fila As DataGridViewRow In .DataGridView1.Rows
                If Val(Fila.Cells(20).Value) > NumId Then NumId = Val(Fila.Cells(20).Value)
            Next
            NumId = NumId + 1

            If Titulo.Text = "" Or MasaGrains.Text = "" Or Gramos.Text = "" Or Calibre.Text = "" Or Velocidad0.Text = "" Then
                MsgBox("Faltan datos imprescindibles")
            Else

                ' The speed and elevation boxes are filled by Calcular and by moving the bar, so
                ' all of them must hold text before a row is filled.
                If Velocidad50.Text <> "" And Velocidad100.Text <> "" And Velocidad150.Text <> "" And Velocidad200.Text <> "" And Velocidad250.Text <> "" And Velocidad300.Text <> "" And _
                    Alt50.Text <> "" And Alt100.Text <> "" And Alt150.Text <> "" And Alt200.Text <> "" And Alt250.Text <> "" And Alt300.Text <> "" Then

                    ' With AllowUserToAddRows on, the grid keeps a blank new-row line at the end. The row
                    ' just added therefore sits at Count - 2, which is why j - 1 is used below.
                    .DataGridView1.Rows.Add()
                    Dim j As Integer = .DataGridView1.Rows.Count - 1
                    .DataGridView1.Rows(j - 1).Cells(0).Value = diametro
                    .DataGridView1.Rows(j - 1).Cells(1).Value = Format(diametromm, "###0.0")
                    .DataGridView1.Rows(j - 1).Cells(2).Value = NombreBala
                    .DataGridView1.Rows(j - 1).Cells(3).Value = Format(PesoGrains, "####")
                    .DataGridView1.Rows(j - 1).Cells(4).Value = Format(PesoGramos, "###0.0")
                    .DataGridView1.Rows(j - 1).Cells(5).Value = CB
                    .DataGridView1.Rows(j - 1).Cells(6).Value = Format(Vini, "####")
                    .DataGridView1.Rows(j - 1).Cells(7).Value = Vel50
                    .DataGridView1.Rows(j - 1).Cells(8).Value = Vel100
                    .DataGridView1.Rows(j - 1).Cells(9).Value = Vel150
                    .DataGridView1.Rows(j - 1).Cells(10).Value = Vel200
                    .DataGridView1.Rows(j - 1).Cells(11).Value = Vel250
                    .DataGridView1.Rows(j - 1).Cells(12).Value = Vel300
                    .DataGridView1.Rows(j - 1).Cells(13).Value = AlturaVisor
                    .DataGridView1.Rows(j - 1).Cells(14).Value = Altura50
                    .DataGridView1.Rows(j - 1).Cells(15).Value = Altura100
                    .DataGridView1.Rows(j - 1).Cells(16).Value = Altura150
                    .DataGridView1.Rows(j - 1).Cells(17).Value = Altura200
                    .DataGridView1.Rows(j - 1).Cells(18).Value = Altura250
                    .DataGridView1.Rows(j - 1).Cells(19).Value = Altura300
                    .DataGridView1.Rows(j - 1).Cells(20).Value = NumId
                    .DataGridView1.Rows(j - 1).Cells(21).Value = TextBox1.Text
                    .DataGridView1.Rows(j - 1).Cells(22).Value = TextBox2.Text
                    .DataGridView1.Rows(j - 1).Cells(23).Value = TextBox3.Text
                    .DataGridView1.Rows(j - 1).Cells(24).Value = TextBox4.Text
                    .DataGridView1.Rows(j - 1).Cells(25).Value = TextBox5.Text
                    .DataGridView1.Rows(j - 1).Cells(26).Value = TextBox6.Text
                    .DataGridView1.Rows(j - 1).Cells(27).Value = TextBox7.Text
                    Dim DSG As Double
                    ' Sectional density is grains / 7000 (pounds) over the calibre squared in
                    ' inches. Example: 150 gr at 0.308 in gives about 0.226.
                    DSG = MasaGrains.Text / (7000 * Calibre.Text ^ 2)
                    .DataGridView1.Rows(j - 1).Cells(28).Value = DSG
                    ' The list holds text, as when it is read from the file: the row-header click compares
                    ' its cells with "".
                    For Each Celda As DataGridViewCell In .DataGridView1.Rows(j - 1).Cells
                        Celda.Value = CStr(Celda.Value)
                    Next
                    ' The record is written only once it is complete, with the row's id, sight height,
                    ' energies and sectional density.
                    ' File number 1 is used directly, so it must not be open elsewhere when this runs.
                    FileOpen(1, Ruta, OpenMode.Append)
                    ' The record is 29 tab-separated fields ending in a carriage return. Any reader of this
                    ' file depends on this exact field order.
                    NuevaBala = diametro & vbTab & diametromm & vbTab & NombreBala & vbTab & PesoGrains & vbTab & Format(PesoGramos, "###0.0") & vbTab & CB & vbTab & _
                    Vini & vbTab & Vel50 & vbTab & Vel100 & vbTab & Vel150 & vbTab & Vel200 & vbTab & Vel250 & vbTab & Vel300 & vbTab & AlturaVisor & vbTab & Altura50 & vbTab & _
                    Altura100 & vbTab & Altura150 & vbTab & Altura200 & vbTab & Altura250 & vbTab & Altura300 & vbTab & NumId & vbTab & TextBox1.Text & vbTab & TextBox2.Text & vbTab & TextBox3.Text & vbTab & _
                    TextBox4.Text & vbTab & TextBox5.Text & vbTab & TextBox6.Text & vbTab & TextBox7.Text & vbTab & DSG & vbCr
                    ' A record is only written when both diameters are non-zero, which includes the calibres
                    ' that round to 0 mm.
                    If diametro <> 0 And diametromm <> 0 Then
                        Print(1, NuevaBala)
                    End If
                    FileClose(1)
                    HScrollBar1.Show()
                    NuevaBala = ""

                Else
                    MsgBox("Faltan datos imprescindibles o pulse antes Calcular")
                    ' Leaving here keeps the form open, with nothing written to the file.
                    Exit Sub
                End If
            End If
        End With
        Me.Close()

    End Sub

    Sub CalcVelocidades()        'Calcula las Velocidades a distintas distancias
        'Aproximación 2
        Vel50 = Vini - 0.0009 * Vini * 50 * 0.375 / CB

        ' Writing the box fires Velocidad50_TextChanged. That reloads Vel50 from the truncated
        ' text and recomputes the 50 m energy, so 732.5 is stored as 732.
        Velocidad50.Text = Fix(Vel50)

        'Aproximación 2
        Vel100 = Vini - 0.0009 * Vini * 100 * 0.375 / CB

        Velocidad100.Text = Fix(Vel100)

        'Aproximación 2
        Vel150 = Vini - 0.0009 * Vini * 150 * 0.375 / CB

        Velocidad150.Text = Fix(Vel150)

        'Aproximación 2
        Vel200 = Vini - 0.0009 * Vini * 200 * 0.375 / CB

        Velocidad200.Text = Fix(Vel200)

        'Aproximación 2
        Vel250 = Vini - 0.0009 * Vini * 250 * 0.375 / CB

        Velocidad250.Text = Fix(Vel250)
        'Aproximación 2
        Vel300 = Vini - 0.0009 * Vini * 300 * 0.375 / CB
        Velocidad300.Text = Fix(Vel300)


        ' The first block sets the values used from 65 grains up. Lighter bullets have them
        ' overwritten by the matching weight band below, with k changing per distance.
        If PesoGrains < 20 Then      'Tabla según libros de balística
            'Aproximación 2
            Vel50 = Vini - 0.00095 * Vini * 50 * 0.375 / CB

            Velocidad50.Text = Fix(Vel50)
            'Aproximación 2
            Vel100 = Vini - 0.0009 * Vini * 100 * 0.375 / CB

            Velocidad100.Text = Fix(Vel100)
            'Aproximación 2
            Vel150 = Vini - 0.00085 * Vini * 150 * 0.375 / CB

            Velocidad150.Text = Fix(Vel150)
            'Aproximación 2
            Vel200 = Vini - 0.0008 * Vini * 200 * 0.375 / CB

            Velocidad200.Text = Fix(Vel200)
            'Aproximación 2
            Vel250 = Vini - 0.0007 * Vini * 250 * 0.375 / CB

            Velocidad250.Text = Fix(Vel250)
            'Aproximación 2
            Vel300 = Vini - 0.00065 * Vini * 300 * 0.375 / CB
            Velocidad300.Text = Fix(Vel300)



        End If

        If PesoGrains >= 20 And PesoGrains < 50 Then
            'Aproximación 2
            Vel50 = Vini - 0.00088 * Vini * 50 * 0.375 / CB

            Velocidad50.Text = Fix(Vel50)
            'Aproximación 2
            Vel100 = Vini - 0.00081 * Vini * 100 * 0.375 / CB

            Velocidad100.Text = Fix(Vel100)
            'Aproximación 2
            Vel150 = Vini - 0.00079 * Vini * 150 * 0.375 / CB

            Velocidad150.Text = Fix(Vel150)
            'Aproximación 2
            Vel200 = Vini - 0.00075 * Vini * 200 * 0.375 / CB

            Velocidad200.Text = Fix(Vel200)
            'Aproximación 2
            Vel250 = Vini - 0.00073 * Vini * 250 * 0.375 / CB

            Velocidad250.Text = Fix(Vel250)
            'Aproximación 2
            Vel300 = Vini - 0.0007 * Vini * 300 * 0.375 / CB

            Velocidad300.Text = Fix(Vel300)
        End If

        If PesoGrains >= 50 And PesoGrains < 65 Then
            ' Tabla según libros de balística
            'Aproximación 2
            Vel50 = Vini - 0.0009 * Vini * 50 * 0.375 / CB

            Velocidad50.Text = Fix(Vel50)
            'Aproximación 2
            Vel100 = Vini - 0.00087 * Vini * 100 * 0.375 / CB

            Velocidad100.Text = Fix(Vel100)
            'Aproximación 2
            Vel150 = Vini - 0.00085 * Vini * 150 * 0.375 / CB

            Velocidad150.Text = Fix(Vel150)
            'Aproximación 2
            Vel200 = Vini - 0.00085 * Vini * 200 * 0.375 / CB

            Velocidad200.Text = Fix(Vel200)
            'Aproximación 2
            Vel250 = Vini - 0.0008 * Vini * 250 * 0.375 / CB

            Velocidad250.Text = Fix(Vel250)
            'Aproximación 2
            Vel300 = Vini - 0.0008 * Vini * 300 * 0.375 / CB

            Velocidad300.Text = Fix(Vel300)
        End If
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        'inputbox : Muestra un cuadro de diálogo desde el que se pide al usuario que escriba el texto o valor numérico que ha de devolverlo la función
        If CBalistico.Text <> "" Then
            CB = CBalistico.Text
        Else
            ' Whatever is typed here becomes CB for this pass and for later CalcVelocidades runs;
            ' a cancelled, empty or non-numeric answer leaves the bar without effect.
            Dim Respuesta As String = InputBox("Introduzca el Coeficiente Balístico: ")
            If Not IsNumeric(Respuesta) Then Exit Sub
            CB = Respuesta


        End If
        If Velocidad0.Text = "" Then
            MsgBox("Faltan datos imprescindibles o pulse antes Calcular")
            Exit Sub
        End If
        Vini = Velocidad0.Text
        If AltVisor.Text = "" Then
            ' Assigning the box fires AltVisor_TextChanged before the next line sets AlturaVisor
            ' again. A zero height then triggers the warning below.
            AltVisor.Text = 0
        End If
        ' The sight height is kept in metres and negative because the sight sits above the bore. A
        ' box value of 5 gives -0.05.
        AlturaVisor = -AltVisor.Text / 100 'Altura del visor respecto al Arma
        Dim Minutos, Segundos As Double
        Dim Veli As Double
        Dim Vmedia As Double
        Dim Tiempo As Double
        Dim Distancia As Double
        Veli = Vini - 0.0009 * Vini * Distancia * 0.375 / CB
        Vmedia = (Vini + Veli) / 2

        If AlturaVisor = 0 Then
            MsgBox("¡ADVERTENCIA! No existe altura del visor.", MsgBoxStyle.Critical + _
           MsgBoxStyle.OkOnly)
        End If

        ' The bar runs from 0 to 200 and is read in thousandths of a degree, so elevation spans 0
        ' to 0.2°. The starting value of 100 gives 0.1°.
        AnguloElevacion = HScrollBar1.Value / 1000  'Ángulo de elevación del Arma.
        Segundos = AnguloElevacion * 3600 'Convertimos el ángulo a segundos
        ' The backslash is integer division, so 0.1° gives 360 seconds and 6 whole minutes.
        Minutos = Segundos \ 60
        ' Converts degrees to radians; doubling and dividing by 360 is the same as dividing by
        ' 180.
        AnguloElevacion = (AnguloElevacion * 2) * Math.PI / 360 'ángulo de elevación de grados a radianes
        SenoAngElev = Math.Sin(AnguloElevacion)
        CosenoAngElev = Math.Cos(AnguloElevacion)
        Tangente = SenoAngElev / CosenoAngElev

        Distancia = 50
        ' Flight time is distance over the mean of the muzzle speed and a linearly reduced speed.
        ' The loss term here, 0.35625 * 0.001, equals 0.00095 * 0.375. Example: Vini 800, CB 0.4,
        ' 100 m gives 80 / (640 - 28.5), about 0.131 s.
        Tiempo = 2 * Distancia * CB / (2 * Vini * CB - 0.35625 * 0.001 * Vini * Distancia)
        Veli = Vini - 0.0009 * Vini * Distancia * 0.375 / CB
        Vmedia = (Vini + Veli) / 2
        ' Rise is the vertical part of the mean speed times the time, minus g/2 * t² (4.9 = 9.8 /
        ' 2), plus the negative sight height, all in metres. Example: 0.1°, Vmedia 766, t 0.131
        ' and a 5 cm sight give about 0.175 - 0.084 - 0.05 = 0.041 m.
        Altura50 = Vmedia * SenoAngElev * Tiempo - 4.9 * Tiempo ^ 2 + AlturaVisor
        ' Metres to centimetres, so the 0.041 m example shows as 4.1 in the box.
        Altura50 = Altura50 * 100

        Distancia = 100
        Tiempo = 2 * Distancia * CB / (2 * Vini * CB - 0.35625 * 0.001 * Vini * Distancia)
        Veli = Vini - 0.0009 * Vini * Distancia * 0.375 / CB
        Vmedia = (Vini + Veli) / 2
        Altura100 = Vmedia * SenoAngElev * Tiempo - 4.9 * Tiempo ^ 2 + AlturaVisor
        Altura100 = Altura100 * 100

        Distancia = 150
        Tiempo = 2 * Distancia * CB / (2 * Vini * CB - 0.35625 * 0.001 * Vini * Distancia)
        Veli = Vini - 0.0009 * Vini * Distancia * 0.375 / CB
        Vmedia = (Vini + Veli) / 2
        Altura150 = Vmedia * SenoAngElev * Tiempo - 4.9 * Tiempo ^ 2 + AlturaVisor
        Altura150 = Altura150 * 100

        Distancia = 200
        Tiempo = 2 * Distancia * CB / (2 * Vini * CB - 0.35625 * 0.001 * Vini * Distancia)
        Veli = Vini - 0.0009 * Vini * Distancia * 0.375 / CB
        Vmedia = (Vini + Veli) / 2
        Altura200 = Vmedia * SenoAngElev * Tiempo - 4.9 * Tiempo ^ 2 + AlturaVisor
        Altura200 = Altura200 * 100


        Distancia = 250
        Tiempo = 2 * Distancia * CB / (2 * Vini * CB - 0.35625 * 0.001 * Vini * Distancia)
        Veli = Vini - 0.0009 * Vini * Distancia * 0.375 / CB
        Vmedia = (Vini + Veli) / 2
        Altura250 = Vmedia * SenoAngElev * Tiempo - 4.9 * Tiempo ^ 2 + AlturaVisor
        Altura250 = Altura250 * 100

        Distancia = 300
        Tiempo = 2 * Distancia * CB / (2 * Vini * CB - 0.35625 * 0.001 * Vini * Distancia)
        Veli = Vini - 0.0009 * Vini * Distancia * 0.375 / CB
        Vmedia = (Vini + Veli) / 2
        Altura300 = Vmedia * SenoAngElev * Tiempo - 4.9 * Tiempo ^ 2 + AlturaVisor


        Altura300 = Altura300 * 100


        Alt50.Text = Format(Altura50, "###0.0")
        Alt100.Text = Format(Altura100, "###0.0")
        Alt150.Text = Format(Altura150, "###0.0")
        Alt200.Text = Format(Altura200, "###0.0")
        Alt250.Text = Format(Altura250, "###0.0")
        Alt300.Text = Format(Altura300, "###0.0")


    End Sub

    Private Sub Form10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form2.RadioButtonComerciales.Checked = True Then

        End If



    End Sub

End Class
