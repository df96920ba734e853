' Shows two cartridges' data side by side and draws their trajectories on one picture. On load,
' the form copies stored values into the two group boxes. Clicking Grafico clears the drawing
' surface, draws a yellow grid and the first cartridge's red curve, then draws the second
' cartridge's blue curve over it. Both curves are read back from the label texts with CDbl, so the
' drawing depends on what Load placed there. formatear, Sep_por_tab and QuitarCaracter are
' standalone string helpers, and Sep_por_tab reports through the Sep_por_tabulador and Linea
' fields.
Imports System.IO

Public Class Form8
    Private AlturaVisor As Double, DistanciaDel0 As Integer, sen2angulo As Double, X As Double, Y As Double
    Public Vini As Integer
    Private Xusuario As Double, X50 As Double, X100 As Double, X150 As Double, X200 As Double, X250 As Double, X300 As Double
    Private AlturaUsuario As Double, Altura50 As Double, Altura100 As Double, Altura150 As Double, Altura200 As Double, Altura250 As Double, Altura137 As Double, Altura183 As Double, Altura274 As Double, Altura300 As Double
    Private Masa As Double, Vel50 As Double, Vel100 As Double, Vel150 As Double, Vel200 As Double, Vel250 As Double, Vel300 As Double
    Private t As Double
    Private TextLine As String
    Private CB As Double
    Private Sep_por_tabulador As String
    Public Linea As String
    Private NombreBala As String, PesoGrains As Double, PesoGramos As Double, diametro As Double, diametromm As Double
    Private Ruta As String
    Public VelCalculadora As Boolean
    Public PendienteTerreno As Double
    Private x1 As Integer, y1 As Integer
    Private x2 As Integer, y2 As Integer
    Private x3 As Integer, y3 As Integer
    Private x4 As Integer, y4 As Integer
    Private x5 As Integer, y5 As Integer
    Private x6 As Integer, y6 As Integer
    Private x7 As Integer, y7 As Integer
    Private trayectoria As Graphics
    Private Borrar As Boolean
    Private memoryImage As Bitmap
    Public TodoLeido As Boolean
    Public VelIniLeida As Boolean
    Private LaAltura50LeidaEs As Double, LaAltura100LeidaEs As Double, LaAltura150LeidaEs As Double, LaAltura200LeidaEs As Double, LaAltura250LeidaEs As Double, LaAltura300LeidaEs As Double
    Private ComprobarDatos As String, VerDatos As String
    Private GradosLaterales As Double, RadianesLaterales As Double
    Private Vt As Double, Vm As Double, grados As Integer, Minutos As Double, segundos As Double
    Private GradosPendiente As Double, MinutosPendiente As Double, SegundosPendiente As Double
    Private NuevaAltura50 As Double, NuevaAltura100 As Double, NuevaAltura150 As Double, NuevaAltura200 As Double, NuevaAltura250 As Double
    Private NuevaAltura137 As Double, NuevaAltura183 As Double, NuevaAltura274 As Double, NuevaAltura300 As Double
    Public Shared NumEnExcel As Integer, NumEnForm2 As Integer
    Private gMyGraphics As Graphics
    Private cMyColor As Color
    Private pMyPen As Pen
    Private bMyBrush As New SolidBrush(Color.White)
    Private intPosition As Integer
    Private intDirection As Integer
    Private ErrorFichero As FileNotFoundException

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Dim HScrollBar As New HScrollBar()
    End Sub

    ''' <summary>
    ''' The first cartridge kept by Form2.COMPARAR1 (the P fields) fills GroupBox1, the second (the S
    ''' fields) GroupBox2.
    ''' </summary>
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values are copied as text without any conversion. The drawing routines later parse
        ' Energia_0, Ener_0 and every Tray/Traye label with CDbl, so a blank or non-numeric value
        ' here makes Grafico_Click throw.
        TITULO1.Text = PT : CALIBRE.Text = PC : PESO1.Text = PM : CAÑON1.Text = PLC : Coefic.Text = PCB : Densidad1.Text = PDS
        Vel_0.Text = PV0 : Vel_50.Text = PV50 : Vel_100.Text = PV100 : Vel_150.Text = PV150 : Vel_200.Text = PV200 : Vel_250.Text = PV250 : Vel_300.Text = PV300
        Energia_0.Text = PE0 : Energia_50.Text = PE50 : Energia_100.Text = PE100 : Energia_150.Text = PE150 : Energia_200.Text = PE200 : Energia_250.Text = PE250 : Energia_300.Text = PE300
        Tray_0.Text = PT0 : Tray_50.Text = PT50 : Tray_100.Text = PT100 : Tray_150.Text = PT150 : Tray_200.Text = PT200 : Tray_250.Text = PT250 : Tray_300.Text = PT300
        TITULO2.Text = ST : CALIBRE2.Text = SC : PESO2.Text = SM : CAÑON2.Text = SLC : Coeficiente.Text = SCB : Densidad2.Text = SDS
        Velo_0.Text = SV0 : Velo_50.Text = SV50 : Velo_100.Text = SV100 : Velo_150.Text = SV150 : Velo_200.Text = SV200 : Velo_250.Text = SV250 : Velo_300.Text = SV300
        Ener_0.Text = SE0 : Ener_50.Text = SE50 : Ener_100.Text = SE100 : Ener_150.Text = SE150 : Ener_200.Text = SE200 : Ener_250.Text = SE250 : Ener_300.Text = SE300
        Traye_0.Text = ST0 : Traye_50.Text = ST50 : Traye_100.Text = ST100 : Traye_150.Text = ST150 : Traye_200.Text = ST200 : Traye_250.Text = ST250 : Traye_300.Text = ST300
    End Sub

    ''' <summary>
    ''' Draws the shared grid and the first curve. The x positions are fixed pixels roughly 179
    ''' apart, one per distance column, so the picture does not scale with ancho or alto.
    ''' </summary>
    Private Sub GraficoTrayectoria1(ByVal grafico As System.Drawing.Graphics, ByVal ancho As Integer, ByVal alto As Integer)
        gMyGraphics = grafico
        Dim myPointsArray() As Point
        ' Fix truncates the muzzle energy in thousands, so 2850 gives a 2-pixel pen, and any
        ' energy below 1000 gives a width of 0.
        Dim Anchopluma As Integer = Fix(CDbl(Energia_0.Text) / 1000)
        Dim myPen As Pen = New Pen(Color.Red, Anchopluma)
        Dim Mypen1 As Pen = New Pen(Color.Green, 1)
        'DIBUJAR LINEAS EN EL PLANO
        x1 = 10 : y1 = 0
        x2 = 10 : y2 = 50
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        x1 = 10 : y1 = 26
        x2 = 1074 : y2 = 26
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        x1 = 179 : y1 = 0
        x2 = 179 : y2 = 50
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        x1 = 358 : y1 = 0
        x2 = 358 : y2 = 50
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        x1 = 537 : y1 = 0
        x2 = 537 : y2 = 50
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        x1 = 716 : y1 = 0
        x2 = 716 : y2 = 50
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        x1 = 895 : y1 = 0
        x2 = 895 : y2 = 50
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        x1 = 1073 : y1 = 0
        x2 = 1073 : y2 = 50
        gMyGraphics.DrawLine(Pens.Yellow, x1, y1, x2, y2)
        ' Subtracting from 26 plots positive values above the baseline, because y grows downward
        ' in GDI+. Assigning the Double to an Integer rounds half to even, so a value of 3.5 gives
        ' y = 22.5, which is stored as 22.
        x1 = 10 : y1 = 26 - CDbl(Tray_0.Text)
        x2 = 179 : y2 = 26 - CDbl(Tray_50.Text)
        x3 = 358 : y3 = 26 - CDbl(Tray_100.Text)
        x4 = 537 : y4 = 26 - CDbl(Tray_150.Text)
        x5 = 716 : y5 = 26 - CDbl(Tray_200.Text)
        x6 = 895 : y6 = 26 - CDbl(Tray_250.Text)
        x7 = 1074 : y7 = 26 - CDbl(Tray_300.Text)
        Dim Piinicial As Point = New Point(x1, y1)
        Dim Pi1 As Point = New Point(x2, y2)
        Dim Pi2 As Point = New Point(x3, y3)
        Dim Pi3 As Point = New Point(x4, y4)
        Dim Pi4 As Point = New Point(x5, y5)
        Dim Pi5 As Point = New Point(x6, y6)
        Dim Pifinal As Point = New Point(x7, y7)
        Dim myPen3 As Pen = New Pen(Color.Gainsboro, 9)
        myPointsArray = New Point() {Piinicial, Pi1, Pi2, Pi3, Pi4, Pi5, Pifinal}
        ' DrawCurve fits a cardinal spline that passes through all seven points, so the line bends
        ' smoothly between the measured distances rather than joining them with straight segments.
        gMyGraphics.DrawCurve(myPen, myPointsArray)
        ' Only the pens created here are disposed; the Graphics object belongs to the caller's
        ' Using block.
        myPen.Dispose() : Mypen1.Dispose() : myPen3.Dispose()
    End Sub

    ''' <summary>
    ''' Draws no grid and relies on GraficoTrayectoria1 having drawn one on the same surface first.
    ''' It uses the same x positions and baseline so both curves line up column by column.
    ''' </summary>
    Private Sub GraficoTrayectoria2(ByVal grafico As System.Drawing.Graphics, ByVal ancho As Integer, ByVal alto As Integer)
        gMyGraphics = grafico
        Dim myPointsArray() As Point
        Dim Anchopluma As Integer
        Dim Mypen1 As Pen = New Pen(Color.Green, 1)
        Anchopluma = Fix(CDbl(Ener_0.Text) / 1000)
        Dim myPen As Pen = New Pen(Color.Blue, Anchopluma)
        x1 = 10 : y1 = 26 - CDbl(Traye_0.Text)
        x2 = 179 : y2 = 26 - CDbl(Traye_50.Text)
        x3 = 358 : y3 = 26 - CDbl(Traye_100.Text)
        x4 = 537 : y4 = 26 - CDbl(Traye_150.Text)
        x5 = 716 : y5 = 26 - CDbl(Traye_200.Text)
        x6 = 895 : y6 = 26 - CDbl(Traye_250.Text)
        x7 = 1074 : y7 = 26 - CDbl(Traye_300.Text)
        Dim Piinicial As Point = New Point(x1, y1)
        Dim Pi1 As Point = New Point(x2, y2)
        Dim Pi2 As Point = New Point(x3, y3)
        Dim Pi3 As Point = New Point(x4, y4)
        Dim Pi4 As Point = New Point(x5, y5)
        Dim Pi5 As Point = New Point(x6, y6)
        Dim Pifinal As Point = New Point(x7, y7)
        Dim myPen3 As Pen = New Pen(Color.Gainsboro, 9)
        myPointsArray = New Point() {Piinicial, Pi1, Pi2, Pi3, Pi4, Pi5, Pifinal}
        gMyGraphics.DrawCurve(myPen, myPointsArray)
        myPen.Dispose() : Mypen1.Dispose() : myPen3.Dispose()
    End Sub

    ''' <summary>
    ''' Pads S on the right with spaces up to NuevaL characters; for example, "abc" with 5 gives
    ''' "abc  ". A string that is already as long or longer comes back unchanged, never cut.
    ''' </summary>
    Public Function formatear(ByVal S As String, ByVal NuevaL As Integer) As String
        Dim Espacios As Integer
        Espacios = NuevaL - Len(S)
        If Espacios > 0 Then
            For i As Integer = 1 To Espacios
                S = S + " "
            Next
        End If
        formatear = S
    End Function

    ''' <summary>
    ''' Takes the first tab-delimited field from Cadena and leaves the rest in Linea, so repeated
    ''' calls on Linea peel off fields one at a time. For "A&lt;tab&gt;&lt;tab&gt;B" the first call
    ''' gives "A" and leaves "&lt;tab&gt;B", and the next call strips that tab and gives "B", so
    ''' empty fields are skipped, never returned.
    ''' </summary>
    Public Sub Sep_por_tab(ByVal Cadena As String)	' Procedimiento que separa la cadena por tabuladores
        Sep_por_tabulador = ""	' Inicializamos la cadena separada por tabuladores

        ' Eliminamos los tabuladores que hay al principio de la cadena

        While Len(Cadena) > 0 And Mid(Cadena, 1, 1) = vbTab
            Cadena = Mid(Cadena, 2)
        End While

        ' Cogemos una palabra de la cadena

        While (Len(Cadena) > 0 And Mid(Cadena, 1, 1) <> vbTab)
            Sep_por_tabulador = Sep_por_tabulador & Mid(Cadena, 1, 1)
            Cadena = Mid(Cadena, 2)
        End While
        ' Mid from position 2 drops only the single tab that ended the field; any further tabs are
        ' removed by the next call's leading loop.
        Linea = Mid(Cadena, 2)	' La línea es ella menos la palabra, eliminando los tabuladores sobrantes
    End Sub

    ''' <summary>
    ''' Removes every occurrence of sQuitar from sCadena and returns what is left. Each pass cuts
    ''' out just one character at the match position, so a longer sQuitar loses only its first
    ''' character each time. For example, "ab" in "xaby" gives "xby", after which no "ab" remains.
    ''' </summary>
    Public Function QuitarCaracter(ByVal sCadena As String, ByVal sQuitar As String) As String

        'EN ESTE PROCEDIMIENTO SE DESCOMPONE LA CADENA DE ARRAY Y SE ELIMINA EL CARACTER INDEFINIDO
        'Si paso el comodin '.' Le quita este caracter ya que si va despues de un asterisco. Xej. '*.txt'. Se queda '*txt' de esta forma lo acepta
        Dim nPosicion As Long, sNuevaCadena As String
        sNuevaCadena = ""
        Do While InStr(sCadena, sQuitar) <> 0
            nPosicion = InStr(sCadena, sQuitar)
            sCadena = Mid(sCadena, 1, nPosicion - 1) & Mid(sCadena, nPosicion + 1)
        Loop
        sNuevaCadena = sCadena
        QuitarCaracter = sNuevaCadena
    End Function

    ''' <summary>
    ''' Hides the form first so it vanishes at once, then closes it, which disposes it and its
    ''' controls.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub Grafico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grafico.Click
        ' Drawing through CreateGraphics is not kept by the control, so anything that repaints
        ' DibujoTrayectoria erases the curves until the button is clicked again.
        Using Dibujo As Graphics = DibujoTrayectoria.CreateGraphics()
            ' Clearing to lime removes the curves from an earlier click before the grid is
            ' redrawn.
            Dibujo.Clear(Color.Lime)
            ' The order matters: the first call draws the grid, and the second call's blue curve
            ' is painted over the red one wherever they overlap.
            GraficoTrayectoria1(Dibujo, DibujoTrayectoria.Width, DibujoTrayectoria.Height)
            GraficoTrayectoria2(Dibujo, DibujoTrayectoria.Width, DibujoTrayectoria.Height)
        End Using
    End Sub

    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Vel_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Vel_0.TextChanged

    End Sub

    Private Sub Tray_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tray_0.TextChanged

    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
