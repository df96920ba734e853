' Builds a table of values at 50 m steps out to 300 on a form: velocities from a starting speed
' and a bullet weight band, energies from a mass, and flight times. It also provides helpers that
' copy stored readings into the text boxes. Velocities live in shared fields (Vini, Vel50 to
' Vel300) that CalculoVelocidades, CalculoVelocidadesIntroducidas or VelocidadesLeidas fill.
' CalculoEnergia reads those fields, while CalculoVuelo reads the truncated numbers already shown
' in the velocity boxes. Printing runs in a fixed order: CaptureScreen copies the form's screen
' area into memoryImage, then Print raises PrintPage, which draws that bitmap.
Imports System.Drawing.Printing

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Centrar()

        ' Walks the form's controls by index and makes the one named "NombreLista" the active
        ' control, so it holds the focus when the form opens.
        For i As Integer = 0 To 150

            If Me.Controls.Item(i).Name Is "NombreLista" Then

                Me.ActiveControl = Me.Controls.Item(i)

            End If

        Next

        Dim position As Point
        Dim size As Size
        Dim hsScrollBar As New HScrollBar

        ' The print button comes from the field initializer below, which runs before this
        ' constructor body, so it can be placed, sized and added to Controls here.
        position = New Point(654, 410)

        size = New Point(105, 40)

        printButton.Location = position
        printButton.Size = size
        printButton.Text = "IMPRESORA"
        Me.Controls.Add(printButton)

        Borrar = False

        ' The scroll bar, picture and extra labels start hidden and TablaVisor starts disabled, so
        ' only the basic table shows until other code reveals them.
        HScrollBar1.Value = 0
        Wiki.Hide()
        HScrollBar1.Hide()

        PictureBox1.Hide()
        Label23.Hide()
        Label24.Hide()
        Label25.Hide()
        Label26.Hide()
        Label27.Hide()
        Label28.Hide()
        Label29.Hide()
        Label30.Hide()
        Label48.Hide()
        Label49.Hide()
        Label50.Hide()
        TablaVisor.Enabled = False

        MyPath = CurDir() ' Recogemos el directorio actual, para primer punto de acceso al explorador

    End Sub
    ''' <summary>
    ''' Centres the form on the primary screen with integer division: a 1920-pixel-wide screen and
    ''' an 800-pixel-wide form give x = 560.
    ''' </summary>
    Public Sub Centrar()
        Dim x As Integer
        Dim y As Integer
        'determinamos los valores x,y para el formulario
        x = (My.Computer.Screen.Bounds.Width - Me.Width) \ 2
        y = (My.Computer.Screen.Bounds.Height - Me.Height) \ 2
        'asignamos las coordenadas
        Me.Location = New System.Drawing.Point(x, y)
    End Sub
    'private Members

    'Metodo para capturar la imagen que vaya a ser impresa
    Private Sub CaptureScreen()
        'Creates a Graphics objetct for the Form1(this form) iwth the CreateGraphics method
        Dim mygraphics As Graphics = Me.CreateGraphics()

        'Creates a rectangle structure equal to the dimensions of the current form
        Dim s As Size = Me.Size

        'Create in-memory bitmap and its associated Graphics object
        If Me.memoryImage IsNot Nothing Then Me.memoryImage.Dispose()
        ' The bitmap takes the form's size and its Graphics resolution, and any earlier capture is
        ' disposed first so repeated prints do not pile up bitmaps. The pixels are copied from the
        ' screen at the form's position, so whatever is drawn over the form at that moment is
        ' captured too.
        Me.memoryImage = New Bitmap(s.Width, s.Height, mygraphics)

        'Create in-memory bitmap associated with Graphic object
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)

        'Copy the screen into the in-memory bitmapt and clean up
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose() : mygraphics.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the captured bitmap at the page's top-left corner; HasMorePages is never set, so one
    ''' page is printed. memoryImage must already exist, which printButton_Click ensures.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles printDocument1.PrintPage
        e.Graphics.DrawImage(Me.memoryImage, 0, 0)
    End Sub
    Private WithEvents printButton As New Button()
    'Establece la posicion del boton de impresion y evento de impln. Se regis click programada en el botonImpresion

    'Metodo de impresion ...
    Private Sub printButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles printButton.Click
        'Los ordeno y maneja estos mismos mediante su metodo respectivo
        CaptureScreen()
        ' Print raises PrintPage, so CaptureScreen has to run just before it or the page shows a
        ' stale or missing image.
        printDocument1.Print()
    End Sub

    'Metodo WithEvents para que se pueda usar evento de impresion (printDocument1 y papel ..
    Private WithEvents printDocument1 As New PrintDocument()

    Private bMyBrush As New SolidBrush(Color.White)

    ''' <summary>
    ''' Each pass finds the first match of sQuitar and cuts out one character at that position,
    ''' repeating until InStr returns 0. For example, ("1.234.5", ".") gives "12345". With a longer
    ''' sQuitar, only the first character of each match is removed per pass.
    ''' </summary>
    Function QuitarCaracter(ByVal sCadena As String, ByVal sQuitar As String) As String
        Dim res As String = ""
        Dim Posi As Long

        While InStr(sCadena, sQuitar)
            Posi = InStr(sCadena, sQuitar)
            sCadena = Mid(sCadena, 1, Posi - 1) & Mid(sCadena, Posi + 1) ''Excluye el caráter que no me interesa
        End While
        res = sCadena
        QuitarCaracter = res
    End Function

    ''' <summary>
    ''' Runs the loaders in this fixed order; the English set below has no MatrizCañon step.
    ''' </summary>
    Sub CargarMatricesMetricas()
        MatrizDatosMetricos()
        Pasar_DM_a_DMD()
        MatrizCañon()
    End Sub
    Sub CargarMatricesInglesas()
        MatrizDatosIngleses()
        Pasar_DI_a_DID()
    End Sub
    Sub CalculoVelocidades()
        Velocidad0.Text = Vini

        If Not TodoLeido Then

            Vel50 = Vini - 0.0009 * Vini * 50 * 0.375 / CB
            Velocidad50.Text = Fix(Vel50)
            Vel100 = Vini - 0.0009 * Vini * 100 * 0.375 / CB
            Velocidad100.Text = Fix(Vel100)
            Vel150 = Vini - 0.0009 * Vini * 150 * 0.375 / CB
            Velocidad150.Text = Fix(Vel150)
            Vel200 = Vini - 0.0009 * Vini * 200 * 0.375 / CB
            Velocidad200.Text = Fix(Vel200)
            Vel250 = Vini - 0.0009 * Vini * 250 * 0.375 / CB
            Velocidad250.Text = Fix(Vel250)
            Vel300 = Vini - 0.0009 * Vini * 300 * 0.375 / CB
            Velocidad300.Text = Fix(Vel300)

            ' The first block uses k=0.0009 at every distance. The weight bands (below 20, 20 up
            ' to 50, 50 up to 65) then overwrite it with their own k per distance. At 65 grains or
            ' more, the first block's values remain.
            If PesoGrains < 20 Then

                Vel50 = Vini - 0.00095 * Vini * 50 * 0.375 / CB
                Velocidad50.Text = Fix(Vel50)
                Vel100 = Vini - 0.0009 * Vini * 100 * 0.375 / CB
                Velocidad100.Text = Fix(Vel100)
                Vel150 = Vini - 0.00085 * Vini * 150 * 0.375 / CB
                Velocidad150.Text = Fix(Vel150)
                Vel200 = Vini - 0.0008 * Vini * 200 * 0.375 / CB
                Velocidad200.Text = Fix(Vel200)
                Vel250 = Vini - 0.0007 * Vini * 250 * 0.375 / CB
                Velocidad250.Text = Fix(Vel250)
                Vel300 = Vini - 0.00065 * Vini * 300 * 0.375 / CB
                Velocidad300.Text = Fix(Vel300)

            End If

            If PesoGrains >= 20 And PesoGrains < 50 Then

                Vel50 = Vini - 0.00088 * Vini * 50 * 0.375 / CB
                Velocidad50.Text = Fix(Vel50)
                Vel100 = Vini - 0.00081 * Vini * 100 * 0.375 / CB
                Velocidad100.Text = Fix(Vel100)
                Vel150 = Vini - 0.00079 * Vini * 150 * 0.375 / CB
                Velocidad150.Text = Fix(Vel150)
                Vel200 = Vini - 0.00075 * Vini * 200 * 0.375 / CB
                Velocidad200.Text = Fix(Vel200)
                Vel250 = Vini - 0.00073 * Vini * 250 * 0.375 / CB
                Velocidad250.Text = Fix(Vel250)
                Vel300 = Vini - 0.0007 * Vini * 300 * 0.375 / CB
                Velocidad300.Text = Fix(Vel300)

            End If

            If PesoGrains >= 50 And PesoGrains < 65 Then

                Vel50 = Vini - 0.0009 * Vini * 50 * 0.375 / CB
                Velocidad50.Text = Fix(Vel50)
                Vel100 = Vini - 0.00087 * Vini * 100 * 0.375 / CB
                Velocidad100.Text = Fix(Vel100)
                Vel150 = Vini - 0.00085 * Vini * 150 * 0.375 / CB
                Velocidad150.Text = Fix(Vel150)
                Vel200 = Vini - 0.00085 * Vini * 200 * 0.375 / CB
                Velocidad200.Text = Fix(Vel200)
                Vel250 = Vini - 0.0008 * Vini * 250 * 0.375 / CB
                Velocidad250.Text = Fix(Vel250)
                Vel300 = Vini - 0.0008 * Vini * 300 * 0.375 / CB
                Velocidad300.Text = Fix(Vel300)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Each accepted answer is stored in its field and shown truncated. When a later prompt stops
    ''' the entry, the values already entered stay.
    ''' </summary>
    Sub CalculoVelocidadesIntroducidas()
        ' A cancelled, empty or non-numeric answer ends the entry at that prompt.
        Dim Respuesta As String = InputBox("Introduzca velocidad inicial: ")
        If Not IsNumeric(Respuesta) Then Exit Sub
        Vini = Respuesta
        Velocidad0.Text = Vini
        Respuesta = InputBox("Introduzca velocidad a los 50 m.: ")
        If Not IsNumeric(Respuesta) Then Exit Sub
        Vel50 = Respuesta
        Velocidad50.Text = Fix(Vel50)
        Respuesta = InputBox("Introduzca velocidad a los 100 m.: ")
        If Not IsNumeric(Respuesta) Then Exit Sub
        Vel100 = Respuesta
        Velocidad100.Text = Fix(Vel100)
        Respuesta = InputBox("Introduzca velocidad a los 150 m.: ")
        If Not IsNumeric(Respuesta) Then Exit Sub
        Vel150 = Respuesta
        Velocidad150.Text = Fix(Vel150)
        Respuesta = InputBox("Introduzca velocidad a los 200 m.: ")
        If Not IsNumeric(Respuesta) Then Exit Sub
        Vel200 = Respuesta
        Velocidad200.Text = Fix(Vel200)
        Respuesta = InputBox("Introduzca velocidad a los 250 m.: ")
        If Not IsNumeric(Respuesta) Then Exit Sub
        Vel250 = Respuesta
        Velocidad250.Text = Fix(Vel250)
        Respuesta = InputBox("Introduzca velocidad a los 300 m.: ")
        If Not IsNumeric(Respuesta) Then Exit Sub
        Vel300 = Respuesta
        Velocidad300.Text = Fix(Vel300)
    End Sub
    ''' <summary>
    ''' Energy is Masa*v²/2000, truncated, with Masa being the mass text divided by the constant.
    ''' Example: Masa 10 and v 900 give 10*810000/2000 = 4050. An empty mass box leaves every energy
    ''' box unchanged.
    ''' </summary>
    Sub CalculoEnergia()
        If Not MasaGrains.Text = "" Then
            Masa = MasaGrains.Text / 15.432358
            Energia0.Text = Fix(Masa * (Vini ^ 2) / 2000)
            Energia50.Text = Fix(Masa * Vel50 * Vel50 / 2000)
            Energia100.Text = Fix(Masa * Vel100 * Vel100 / 2000)
            Energia150.Text = Fix(Masa * Vel150 * Vel150 / 2000)
            Energia200.Text = Fix(Masa * Vel200 * Vel200 / 2000)
            Energia250.Text = Fix(Masa * Vel250 * Vel250 / 2000)
            Energia300.Text = Fix(Masa * Vel300 * Vel300 / 2000)
        End If
    End Sub
    ''' <summary>
    ''' Each step's time is 2d divided by the start plus end velocity, which is the distance over
    ''' the average speed. Example: Vini 900 and a shown 850 at 50 m give 100/1750, displayed as
    ''' 0.057. Nothing is computed when Vini is 0.
    ''' </summary>
    Sub CalculoVuelo()
        If Not Vini = 0 Then
            ' The commercial and own-cartridge modes check only Velocidad50 for emptiness before
            ' using all six boxes.
            If (RadioButtonComerciales.Checked = True Or RadioButtonMisCartuchos.Checked = True) Then

                If Not Velocidad50.Text = "" Then
                    Vuelo50.Text = Format(100 / (Vini + Velocidad50.Text), "###0.000")
                    Vuelo100.Text = Format(200 / (Vini + Velocidad100.Text), "###0.000")
                    Vuelo150.Text = Format(300 / (Vini + Velocidad150.Text), "###0.000")
                    Vuelo200.Text = Format(400 / (Vini + Velocidad200.Text), "###0.000")
                    Vuelo250.Text = Format(500 / (Vini + Velocidad250.Text), "###0.000")
                    Vuelo300.Text = Format(600 / (Vini + Velocidad300.Text), "###0.000")
                End If

            End If
            ' The English mode uses numerators three times larger and skips each box that is empty
            ' on its own.
            If RadioButtonInglesas.Checked = True Then
                If Not Velocidad50.Text = "" Then Vuelo50.Text = Format(300 / (Vini + Velocidad50.Text), "###0.000")
                If Not Velocidad100.Text = "" Then Vuelo100.Text = Format(600 / (Vini + Velocidad100.Text), "###0.000")
                If Not Velocidad150.Text = "" Then Vuelo150.Text = Format(900 / (Vini + Velocidad150.Text), "###0.000")
                If Not Velocidad200.Text = "" Then Vuelo200.Text = Format(1200 / (Vini + Velocidad200.Text), "###0.000")
                If Not Velocidad250.Text = "" Then Vuelo250.Text = Format(1500 / (Vini + Velocidad250.Text), "###0.000")
                If Not Velocidad300.Text = "" Then Vuelo300.Text = Format(1800 / (Vini + Velocidad300.Text), "###0.000")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows stored velocities without recalculating, truncated the same way as the computed and
    ''' typed paths.
    ''' </summary>
    Sub VelocidadesLeidas()
        Velocidad0.Text = Vini
        Velocidad50.Text = Fix(Vel50)
        Velocidad100.Text = Fix(Vel100)
        Velocidad150.Text = Fix(Vel150)
        Velocidad200.Text = Fix(Vel200)
        Velocidad250.Text = Fix(Vel250)
        Velocidad300.Text = Fix(Vel300)
    End Sub
    ''' <summary>
    ''' Fills the sight height only when the box is empty, so a value the user typed is kept.
    ''' </summary>
    Sub AltVisorLeida()
        If AltVisor.Text = "" Then
            AltVisor.Text = AlturaVisor
        End If

    End Sub
    ''' <summary>
    ''' Copies the stored heights into their boxes as they are, with no truncation or formatting.
    ''' </summary>
    Sub AlturasLeidas()
        Alt50.Text = Altura50
        Alt100.Text = Altura100
        Alt150.Text = Altura150
        Alt200.Text = Altura200
        Alt250.Text = Altura250
        Alt300.Text = Altura300
    End Sub
End Class
