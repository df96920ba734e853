Public Class MirasAbiertas

    Dim Dist As Double   ' DISTANCIA EN METROS
    Dim Porcion As Double  ' PORCION DE PUNTO DE MIRA EN CENTIMETROS
    Dim DAP As Double   'DISTANCIA ENTRE ALZA Y PUNTO DE MIRA EN CENTIMETROS

    Dim gMyGraphics As System.Drawing.Graphics  ' Object for my Graphics
    Dim cMyColor As Color   ' Color object
    Dim pMyPen As Pen    ' Pen object
    Dim bMyBrush As New SolidBrush(Color.White)  ' SolidBrush Object
    Dim intPosition As Integer  ' base object position
    Dim intDirection As Integer ' base object direction

    Public Sub New()
        InitializeComponent()
        Label6.Hide()
    End Sub

    Private Sub Resultado_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Resultado.TextChanged

    End Sub


    Private Sub Calculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculo.Click

        ' Val reads the leading number and gives 0 for non-numeric text; a DAP of 0, with no
        ' sight line to divide by, shows no result.
        Dist = (Val(Distancia.Text)) * 1000
        ' Porcion keeps a fraction, so half a unit of front sight gives half the deviation.
        Porcion = (Val(PuntoMira.Text))
        DAP = (Val(DistAlzaPunto.Text)) * 100
        If DAP = 0 Then Exit Sub

        ' With the defaults 100, 1 and 42: 100000 * 1 / 4200 shows "23.8 cm a 100 metros".
        Resultado.Text = Format(Dist * Porcion / DAP, "###0.0") & " cm a " & Distancia.Text & " metros"

        AlzaPunto()

    End Sub

    Private Sub AlzaPunto()
        ' Create graphics object for your form
        Dim gMyGraphics As Graphics = Me.CreateGraphics

        Dim RectangleMiras As New Rectangle(15, 172, 371, 170)
        Dim PlantillaPMira() As Point
        Dim AP3 As New Point(53, 315)
        Dim AP4 As New Point(99, 234)
        Dim AP6 As New Point(132, 234)
        Dim AP7 As New Point(132, 270)
        Dim AP9 As New Point(134, 270)
        Dim AP10 As New Point(155, 198)
        Dim AP12 As New Point(122, 315)
        Dim AP13 As New Point(155, 198)
        Dim AP15 As New Point(188, 315)
        Dim AP18 As New Point(257, 315)
        Dim AP19 As New Point(211, 234)
        Dim AP21 As New Point(178, 234)
        Dim AP22 As New Point(178, 270)
        Dim AP24 As New Point(175, 270)

        ' Punto de Mira Rojo
        Dim P25 As New Point(145, 234)
        Dim P28 As New Point(165, 234)

        gMyGraphics.DrawRectangle(Pens.Black, RectangleMiras)
        ' DrawLines joins the points in this order as one line, so reordering them changes the
        ' sight shape.
        PlantillaPMira = New Point() {AP3, AP4, AP6, AP7, AP9, AP10, AP12, AP13, AP15, AP18, AP19, AP21, AP22, AP24}
        gMyGraphics.DrawLines(Pens.Black, PlantillaPMira)

        Dim PlantillaPMira_Rojo() As Point
        PlantillaPMira_Rojo = New Point() {P25, P28}
        gMyGraphics.DrawLines(Pens.Red, PlantillaPMira_Rojo)


        ' Punto de Mira Rojo Recto Vertical
        Dim P19 As New Point(211, 234)
        Dim P43 As New Point(294, 234)
        Dim PlantillaPMira_RojoRecto_Vertical() As Point
        PlantillaPMira_RojoRecto_Vertical = New Point() {P19, P43}
        gMyGraphics.DrawLines(Pens.Red, PlantillaPMira_RojoRecto_Vertical)

        ' Punto de Mira Rojo Recto Oblicuo
        Dim P13 As New Point(155, 198)
        Dim P44 As New Point(294, 198)
        Dim PlantillaPMira_RojoRecto_Oblicuo() As Point
        PlantillaPMira_RojoRecto_Oblicuo = New Point() {P13, P44}
        gMyGraphics.DrawLines(Pens.Red, PlantillaPMira_RojoRecto_Oblicuo)
        gMyGraphics.Dispose()


        ' Label6 stays hidden from construction until the diagram is first drawn.
        Label6.Show()

    End Sub

    Private Sub MirasAbiertas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salir.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AlzaPunto()
    End Sub
End Class
