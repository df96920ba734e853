Partial Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents MasaGrains As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Gramos As System.Windows.Forms.TextBox
    Friend WithEvents Marca As System.Windows.Forms.Label
    Friend WithEvents Velocidad0 As System.Windows.Forms.TextBox
    Friend WithEvents Velocidad300 As System.Windows.Forms.TextBox
    Friend WithEvents Velocidad250 As System.Windows.Forms.TextBox
    Friend WithEvents Velocidad200 As System.Windows.Forms.TextBox
    Friend WithEvents Velocidad150 As System.Windows.Forms.TextBox
    Friend WithEvents Velocidad100 As System.Windows.Forms.TextBox
    Friend WithEvents Velocidad50 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Distancia300 As System.Windows.Forms.Label
    Friend WithEvents Distancia250 As System.Windows.Forms.Label
    Friend WithEvents Distancia200 As System.Windows.Forms.Label
    Friend WithEvents Distancia150 As System.Windows.Forms.Label
    Friend WithEvents Distancia100 As System.Windows.Forms.Label
    Friend WithEvents Distancia50 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Titulo As System.Windows.Forms.TextBox
    Friend WithEvents Vuelo300 As System.Windows.Forms.TextBox
    Friend WithEvents Vuelo250 As System.Windows.Forms.TextBox
    Friend WithEvents Vuelo200 As System.Windows.Forms.TextBox
    Friend WithEvents Vuelo150 As System.Windows.Forms.TextBox
    Friend WithEvents Vuelo100 As System.Windows.Forms.TextBox
    Friend WithEvents Vuelo50 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Energia0 As System.Windows.Forms.TextBox
    Friend WithEvents Energia300 As System.Windows.Forms.TextBox
    Friend WithEvents Energia250 As System.Windows.Forms.TextBox
    Friend WithEvents Energia200 As System.Windows.Forms.TextBox
    Friend WithEvents Energia150 As System.Windows.Forms.TextBox
    Friend WithEvents Energia100 As System.Windows.Forms.TextBox
    Friend WithEvents Energia50 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AltVisor As System.Windows.Forms.TextBox
    Friend WithEvents Alt50 As System.Windows.Forms.TextBox
    Friend WithEvents Trajectory As System.Windows.Forms.Label
    Friend WithEvents CoefBal As System.Windows.Forms.Label
    Friend WithEvents CBalistico As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Adelanto5_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Adelanto10_0 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto15_0 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto20_0 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto36_0 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto36_50 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto20_50 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto15_50 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto10_50 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto5_50 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto36_100 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto20_100 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto15_100 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto10_100 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto5_100 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto36_150 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto20_150 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto15_150 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto10_150 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto5_150 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto36_200 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto20_200 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto15_200 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto10_200 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto5_200 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto36_250 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto20_250 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto15_250 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto10_250 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto5_250 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto36_300 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto20_300 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto15_300 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto10_300 As System.Windows.Forms.TextBox
    Friend WithEvents Adelanto5_300 As System.Windows.Forms.TextBox
    Friend WithEvents Alt100 As System.Windows.Forms.TextBox
    Friend WithEvents Alt150 As System.Windows.Forms.TextBox
    Friend WithEvents Alt200 As System.Windows.Forms.TextBox
    Friend WithEvents Alt250 As System.Windows.Forms.TextBox
    Friend WithEvents Alt300 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents GradosTerreno As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents MinutosTerreno As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SegundosTerreno As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TantoPorCiento As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Real150 As System.Windows.Forms.TextBox
    Friend WithEvents Real100 As System.Windows.Forms.TextBox
    Friend WithEvents Real50 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Real300 As System.Windows.Forms.TextBox
    Friend WithEvents Real250 As System.Windows.Forms.TextBox
    Friend WithEvents Real200 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Wiki As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GrLaterales As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Calibre As System.Windows.Forms.TextBox
    Friend WithEvents Prueba2 As System.Windows.Forms.TextBox
    Friend WithEvents Prueba3 As System.Windows.Forms.TextBox
    Friend WithEvents Prueba4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_1_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_1_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_1_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_1_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_1_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_1_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_2_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_2_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_2_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_3_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_3_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_3_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_3_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_3_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_3_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_3_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_4_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_4_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_4_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_4_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_4_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_4_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_4_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_5_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_5_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_5_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_5_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_5_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_5_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_5_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Venado As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DibujoTrayectoria As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents PrimerCero As System.Windows.Forms.TextBox
    Friend WithEvents SegundoCero As System.Windows.Forms.TextBox
    Friend WithEvents TablaVisor As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents DS As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonInglesas As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonComerciales As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMisCartuchos As System.Windows.Forms.RadioButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Alt25 As System.Windows.Forms.TextBox

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.IndiceGrid = New System.Windows.Forms.Label()
        Me.Retroceso = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.LCañon = New System.Windows.Forms.TextBox()
        Me.COMPARAR1 = New System.Windows.Forms.Button()
        Me.COMPARAR2 = New System.Windows.Forms.Button()
        Me.MasaGrains = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Gramos = New System.Windows.Forms.TextBox()
        Me.Marca = New System.Windows.Forms.Label()
        Me.Velocidad0 = New System.Windows.Forms.TextBox()
        Me.Velocidad300 = New System.Windows.Forms.TextBox()
        Me.Velocidad250 = New System.Windows.Forms.TextBox()
        Me.Velocidad200 = New System.Windows.Forms.TextBox()
        Me.Velocidad150 = New System.Windows.Forms.TextBox()
        Me.Velocidad100 = New System.Windows.Forms.TextBox()
        Me.Velocidad50 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Distancia300 = New System.Windows.Forms.Label()
        Me.Distancia250 = New System.Windows.Forms.Label()
        Me.Distancia200 = New System.Windows.Forms.Label()
        Me.Distancia150 = New System.Windows.Forms.Label()
        Me.Distancia100 = New System.Windows.Forms.Label()
        Me.Distancia50 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Titulo = New System.Windows.Forms.TextBox()
        Me.Vuelo300 = New System.Windows.Forms.TextBox()
        Me.Vuelo250 = New System.Windows.Forms.TextBox()
        Me.Vuelo200 = New System.Windows.Forms.TextBox()
        Me.Vuelo150 = New System.Windows.Forms.TextBox()
        Me.Vuelo100 = New System.Windows.Forms.TextBox()
        Me.Vuelo50 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Energia0 = New System.Windows.Forms.TextBox()
        Me.Energia300 = New System.Windows.Forms.TextBox()
        Me.Energia250 = New System.Windows.Forms.TextBox()
        Me.Energia200 = New System.Windows.Forms.TextBox()
        Me.Energia150 = New System.Windows.Forms.TextBox()
        Me.Energia100 = New System.Windows.Forms.TextBox()
        Me.Energia50 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AltVisor = New System.Windows.Forms.TextBox()
        Me.Alt50 = New System.Windows.Forms.TextBox()
        Me.Trajectory = New System.Windows.Forms.Label()
        Me.CoefBal = New System.Windows.Forms.Label()
        Me.CBalistico = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Adelanto5_0 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Adelanto10_0 = New System.Windows.Forms.TextBox()
        Me.Adelanto15_0 = New System.Windows.Forms.TextBox()
        Me.Adelanto20_0 = New System.Windows.Forms.TextBox()
        Me.Adelanto36_0 = New System.Windows.Forms.TextBox()
        Me.Adelanto36_50 = New System.Windows.Forms.TextBox()
        Me.Adelanto20_50 = New System.Windows.Forms.TextBox()
        Me.Adelanto15_50 = New System.Windows.Forms.TextBox()
        Me.Adelanto10_50 = New System.Windows.Forms.TextBox()
        Me.Adelanto5_50 = New System.Windows.Forms.TextBox()
        Me.Adelanto36_100 = New System.Windows.Forms.TextBox()
        Me.Adelanto20_100 = New System.Windows.Forms.TextBox()
        Me.Adelanto15_100 = New System.Windows.Forms.TextBox()
        Me.Adelanto10_100 = New System.Windows.Forms.TextBox()
        Me.Adelanto5_100 = New System.Windows.Forms.TextBox()
        Me.Adelanto36_150 = New System.Windows.Forms.TextBox()
        Me.Adelanto20_150 = New System.Windows.Forms.TextBox()
        Me.Adelanto15_150 = New System.Windows.Forms.TextBox()
        Me.Adelanto10_150 = New System.Windows.Forms.TextBox()
        Me.Adelanto5_150 = New System.Windows.Forms.TextBox()
        Me.Adelanto36_200 = New System.Windows.Forms.TextBox()
        Me.Adelanto20_200 = New System.Windows.Forms.TextBox()
        Me.Adelanto15_200 = New System.Windows.Forms.TextBox()
        Me.Adelanto10_200 = New System.Windows.Forms.TextBox()
        Me.Adelanto5_200 = New System.Windows.Forms.TextBox()
        Me.Adelanto36_250 = New System.Windows.Forms.TextBox()
        Me.Adelanto20_250 = New System.Windows.Forms.TextBox()
        Me.Adelanto15_250 = New System.Windows.Forms.TextBox()
        Me.Adelanto10_250 = New System.Windows.Forms.TextBox()
        Me.Adelanto5_250 = New System.Windows.Forms.TextBox()
        Me.Adelanto36_300 = New System.Windows.Forms.TextBox()
        Me.Adelanto20_300 = New System.Windows.Forms.TextBox()
        Me.Adelanto15_300 = New System.Windows.Forms.TextBox()
        Me.Adelanto10_300 = New System.Windows.Forms.TextBox()
        Me.Adelanto5_300 = New System.Windows.Forms.TextBox()
        Me.Alt100 = New System.Windows.Forms.TextBox()
        Me.Alt150 = New System.Windows.Forms.TextBox()
        Me.Alt200 = New System.Windows.Forms.TextBox()
        Me.Alt250 = New System.Windows.Forms.TextBox()
        Me.Alt300 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.GradosTerreno = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.MinutosTerreno = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SegundosTerreno = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TantoPorCiento = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Real150 = New System.Windows.Forms.TextBox()
        Me.Real100 = New System.Windows.Forms.TextBox()
        Me.Real50 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Real300 = New System.Windows.Forms.TextBox()
        Me.Real250 = New System.Windows.Forms.TextBox()
        Me.Real200 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Wiki = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GrLaterales = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Calibre = New System.Windows.Forms.TextBox()
        Me.Prueba2 = New System.Windows.Forms.TextBox()
        Me.Prueba3 = New System.Windows.Forms.TextBox()
        Me.Prueba4 = New System.Windows.Forms.TextBox()
        Me.PictureBox_1_4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_1_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_1_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_1_3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_1_5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_1_6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_1_7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_2_7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_2_6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_2_5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_2_3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_2_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_2_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_2_4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_3_7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_3_6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_3_5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_3_3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_3_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_3_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_3_4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_4_7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_4_6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_4_5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_4_3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_4_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_4_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_4_4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_5_7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_5_6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_5_5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_5_3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_5_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_5_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_5_4 = New System.Windows.Forms.PictureBox()
        Me.Venado = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DibujoTrayectoria = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PrimerCero = New System.Windows.Forms.TextBox()
        Me.SegundoCero = New System.Windows.Forms.TextBox()
        Me.TablaVisor = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.DS = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.RadioButtonInglesas = New SyveDex.BotonDeSistema()
        Me.RadioButtonComerciales = New SyveDex.BotonDeSistema()
        Me.RadioButtonMisCartuchos = New SyveDex.BotonDeSistema()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Alt25 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'IndiceGrid
        '
        Me.IndiceGrid.AutoSize = True
        Me.IndiceGrid.Location = New System.Drawing.Point(850, 79)
        Me.IndiceGrid.Name = "IndiceGrid"
        '
        'Retroceso
        '
        Me.Retroceso.Location = New System.Drawing.Point(1020, 260)
        Me.Retroceso.Name = "Retroceso"
        Me.Retroceso.Size = New System.Drawing.Size(172, 36)
        Me.Retroceso.TabIndex = 107
        Me.Retroceso.Text = "ENERGÍA DE RETROCESO"
        Me.Retroceso.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonComerciales)
        Me.GroupBox2.Controls.Add(Me.RadioButtonMisCartuchos)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 64)
        Me.GroupBox2.TabIndex = 300
        Me.GroupBox2.Text = "SISTÉMA MÉTRICO"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButtonInglesas)
        Me.GroupBox3.Location = New System.Drawing.Point(246, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(260, 64)
        Me.GroupBox3.TabIndex = 301
        Me.GroupBox3.Text = "SISTÉMA INGLÉS"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DarkRed
        Me.Label51.Location = New System.Drawing.Point(520, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(480, 40)
        Me.Label51.Text = "Elija el sistema de unidades y el tipo de cartucho para empezar"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(832, 109)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "CAÑÓN (mm)"
        '
        'LCañon
        '
        Me.LCañon.Location = New System.Drawing.Point(920, 106)
        Me.LCañon.Name = "LCañon"
        Me.LCañon.Size = New System.Drawing.Size(50, 20)
        Me.LCañon.TabIndex = 6
        Me.LCañon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COMPARAR1
        '
        Me.COMPARAR1.Location = New System.Drawing.Point(1020, 424)
        Me.COMPARAR1.Name = "COMPARAR1"
        Me.COMPARAR1.Size = New System.Drawing.Size(172, 48)
        Me.COMPARAR1.TabIndex = 111
        Me.COMPARAR1.Text = "Guardar PRIMER cartucho para su comparación"
        Me.COMPARAR1.UseVisualStyleBackColor = True
        Me.COMPARAR1.Visible = False
        '
        'COMPARAR2
        '
        Me.COMPARAR2.Location = New System.Drawing.Point(1020, 424)
        Me.COMPARAR2.Name = "COMPARAR2"
        Me.COMPARAR2.Size = New System.Drawing.Size(172, 48)
        Me.COMPARAR2.TabIndex = 112
        Me.COMPARAR2.Text = "Guardar SEGUNDO cartucho para su comparación"
        Me.COMPARAR2.UseVisualStyleBackColor = True
        Me.COMPARAR2.Visible = False
        '
        'MasaGrains
        '
        Me.MasaGrains.Location = New System.Drawing.Point(282, 106)
        Me.MasaGrains.Name = "MasaGrains"
        Me.MasaGrains.Size = New System.Drawing.Size(50, 20)
        Me.MasaGrains.TabIndex = 2
        Me.MasaGrains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(226, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "  PESO:"
        '
        'Gramos
        '
        Me.Gramos.Location = New System.Drawing.Point(382, 106)
        Me.Gramos.Name = "Gramos"
        Me.Gramos.Size = New System.Drawing.Size(45, 20)
        Me.Gramos.TabIndex = 3
        Me.Gramos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Marca
        '
        Me.Marca.AutoSize = True
        Me.Marca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marca.Location = New System.Drawing.Point(8, 79)
        Me.Marca.Name = "Marca"
        Me.Marca.Text = "MARCA-CARTUCHO-TIPO DE BALA"
        '
        'Velocidad0
        '
        Me.Velocidad0.Location = New System.Drawing.Point(279, 162)
        Me.Velocidad0.Name = "Velocidad0"
        Me.Velocidad0.Size = New System.Drawing.Size(70, 20)
        Me.Velocidad0.TabIndex = 30
        Me.Velocidad0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad300
        '
        Me.Velocidad300.Location = New System.Drawing.Point(927, 162)
        Me.Velocidad300.Name = "Velocidad300"
        Me.Velocidad300.Size = New System.Drawing.Size(70, 20)
        Me.Velocidad300.TabIndex = 36
        Me.Velocidad300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad250
        '
        Me.Velocidad250.Location = New System.Drawing.Point(819, 162)
        Me.Velocidad250.Name = "Velocidad250"
        Me.Velocidad250.Size = New System.Drawing.Size(70, 20)
        Me.Velocidad250.TabIndex = 35
        Me.Velocidad250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad200
        '
        Me.Velocidad200.Location = New System.Drawing.Point(711, 162)
        Me.Velocidad200.Name = "Velocidad200"
        Me.Velocidad200.Size = New System.Drawing.Size(70, 20)
        Me.Velocidad200.TabIndex = 34
        Me.Velocidad200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad150
        '
        Me.Velocidad150.Location = New System.Drawing.Point(603, 162)
        Me.Velocidad150.Name = "Velocidad150"
        Me.Velocidad150.Size = New System.Drawing.Size(70, 20)
        Me.Velocidad150.TabIndex = 33
        Me.Velocidad150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad100
        '
        Me.Velocidad100.Location = New System.Drawing.Point(495, 162)
        Me.Velocidad100.Name = "Velocidad100"
        Me.Velocidad100.Size = New System.Drawing.Size(70, 20)
        Me.Velocidad100.TabIndex = 32
        Me.Velocidad100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad50
        '
        Me.Velocidad50.Location = New System.Drawing.Point(387, 162)
        Me.Velocidad50.Name = "Velocidad50"
        Me.Velocidad50.Size = New System.Drawing.Size(70, 20)
        Me.Velocidad50.TabIndex = 31
        Me.Velocidad50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "VELOCIDAD (m/seg)"
        '
        'Distancia300
        '
        Me.Distancia300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia300.Location = New System.Drawing.Point(906, 138)
        Me.Distancia300.Name = "Distancia300"
        Me.Distancia300.Size = New System.Drawing.Size(108, 18)
        Me.Distancia300.Text = "300"
        Me.Distancia300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia250
        '
        Me.Distancia250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia250.Location = New System.Drawing.Point(798, 138)
        Me.Distancia250.Name = "Distancia250"
        Me.Distancia250.Size = New System.Drawing.Size(108, 18)
        Me.Distancia250.Text = "250"
        Me.Distancia250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia200
        '
        Me.Distancia200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia200.Location = New System.Drawing.Point(690, 138)
        Me.Distancia200.Name = "Distancia200"
        Me.Distancia200.Size = New System.Drawing.Size(108, 18)
        Me.Distancia200.Text = "200"
        Me.Distancia200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia150
        '
        Me.Distancia150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia150.Location = New System.Drawing.Point(582, 138)
        Me.Distancia150.Name = "Distancia150"
        Me.Distancia150.Size = New System.Drawing.Size(108, 18)
        Me.Distancia150.Text = "150"
        Me.Distancia150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia100
        '
        Me.Distancia100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia100.Location = New System.Drawing.Point(474, 138)
        Me.Distancia100.Name = "Distancia100"
        Me.Distancia100.Size = New System.Drawing.Size(108, 18)
        Me.Distancia100.Text = "100"
        Me.Distancia100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia50
        '
        Me.Distancia50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia50.Location = New System.Drawing.Point(366, 138)
        Me.Distancia50.Name = "Distancia50"
        Me.Distancia50.Size = New System.Drawing.Size(108, 18)
        Me.Distancia50.Text = "50"
        Me.Distancia50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(258, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 18)
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "DISTANCIA (m)"
        '
        'Titulo
        '
        Me.Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.Location = New System.Drawing.Point(258, 76)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(530, 20)
        Me.Titulo.TabIndex = 0
        '
        'Vuelo300
        '
        Me.Vuelo300.Location = New System.Drawing.Point(927, 210)
        Me.Vuelo300.Name = "Vuelo300"
        Me.Vuelo300.Size = New System.Drawing.Size(70, 20)
        Me.Vuelo300.TabIndex = 49
        Me.Vuelo300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vuelo250
        '
        Me.Vuelo250.Location = New System.Drawing.Point(819, 210)
        Me.Vuelo250.Name = "Vuelo250"
        Me.Vuelo250.Size = New System.Drawing.Size(70, 20)
        Me.Vuelo250.TabIndex = 48
        Me.Vuelo250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vuelo200
        '
        Me.Vuelo200.Location = New System.Drawing.Point(711, 210)
        Me.Vuelo200.Name = "Vuelo200"
        Me.Vuelo200.Size = New System.Drawing.Size(70, 20)
        Me.Vuelo200.TabIndex = 47
        Me.Vuelo200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vuelo150
        '
        Me.Vuelo150.Location = New System.Drawing.Point(603, 210)
        Me.Vuelo150.Name = "Vuelo150"
        Me.Vuelo150.Size = New System.Drawing.Size(70, 20)
        Me.Vuelo150.TabIndex = 46
        Me.Vuelo150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vuelo100
        '
        Me.Vuelo100.Location = New System.Drawing.Point(495, 210)
        Me.Vuelo100.Name = "Vuelo100"
        Me.Vuelo100.Size = New System.Drawing.Size(70, 20)
        Me.Vuelo100.TabIndex = 45
        Me.Vuelo100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vuelo50
        '
        Me.Vuelo50.Location = New System.Drawing.Point(387, 210)
        Me.Vuelo50.Name = "Vuelo50"
        Me.Vuelo50.Size = New System.Drawing.Size(70, 20)
        Me.Vuelo50.TabIndex = 44
        Me.Vuelo50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "TIEMPO DE VUELO (seg)"
        '
        'Energia0
        '
        Me.Energia0.Location = New System.Drawing.Point(279, 186)
        Me.Energia0.Name = "Energia0"
        Me.Energia0.Size = New System.Drawing.Size(70, 20)
        Me.Energia0.TabIndex = 37
        Me.Energia0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia300
        '
        Me.Energia300.Location = New System.Drawing.Point(927, 186)
        Me.Energia300.Name = "Energia300"
        Me.Energia300.Size = New System.Drawing.Size(70, 20)
        Me.Energia300.TabIndex = 43
        Me.Energia300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia250
        '
        Me.Energia250.Location = New System.Drawing.Point(819, 186)
        Me.Energia250.Name = "Energia250"
        Me.Energia250.Size = New System.Drawing.Size(70, 20)
        Me.Energia250.TabIndex = 42
        Me.Energia250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia200
        '
        Me.Energia200.Location = New System.Drawing.Point(711, 186)
        Me.Energia200.Name = "Energia200"
        Me.Energia200.Size = New System.Drawing.Size(70, 20)
        Me.Energia200.TabIndex = 41
        Me.Energia200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia150
        '
        Me.Energia150.Location = New System.Drawing.Point(603, 186)
        Me.Energia150.Name = "Energia150"
        Me.Energia150.Size = New System.Drawing.Size(70, 20)
        Me.Energia150.TabIndex = 40
        Me.Energia150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia100
        '
        Me.Energia100.Location = New System.Drawing.Point(495, 186)
        Me.Energia100.Name = "Energia100"
        Me.Energia100.Size = New System.Drawing.Size(70, 20)
        Me.Energia100.TabIndex = 39
        Me.Energia100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia50
        '
        Me.Energia50.Location = New System.Drawing.Point(387, 186)
        Me.Energia50.Name = "Energia50"
        Me.Energia50.Size = New System.Drawing.Size(70, 20)
        Me.Energia50.TabIndex = 38
        Me.Energia50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "ENERGÍA (julios)"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(258, 336)
        Me.HScrollBar1.LargeChange = 10
        Me.HScrollBar1.Maximum = 209
        Me.HScrollBar1.SmallChange = 1
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(560, 18)
        Me.HScrollBar1.TabIndex = 63
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 259)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "ALTURA VISOR SOBRE EJE CAÑÓN (cm):"
        '
        'AltVisor
        '
        Me.AltVisor.Location = New System.Drawing.Point(279, 256)
        Me.AltVisor.Name = "AltVisor"
        Me.AltVisor.Size = New System.Drawing.Size(70, 20)
        Me.AltVisor.TabIndex = 50
        Me.AltVisor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt50
        '
        Me.Alt50.Location = New System.Drawing.Point(387, 256)
        Me.Alt50.Name = "Alt50"
        Me.Alt50.Size = New System.Drawing.Size(70, 20)
        Me.Alt50.TabIndex = 51
        Me.Alt50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Trajectory
        '
        Me.Trajectory.AutoSize = True
        Me.Trajectory.Location = New System.Drawing.Point(8, 237)
        Me.Trajectory.Name = "Trajectory"
        Me.Trajectory.Text = "Elevación sobre l. visión (cm)"
        '
        'CoefBal
        '
        Me.CoefBal.AutoSize = True
        Me.CoefBal.Location = New System.Drawing.Point(452, 109)
        Me.CoefBal.Name = "CoefBal"
        Me.CoefBal.Text = "COEF. BALÍSTICO"
        '
        'CBalistico
        '
        Me.CBalistico.Location = New System.Drawing.Point(566, 106)
        Me.CBalistico.Name = "CBalistico"
        Me.CBalistico.Size = New System.Drawing.Size(55, 20)
        Me.CBalistico.TabIndex = 4
        Me.CBalistico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(120, 530)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "VELO-"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(222, 509)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 16)
        Me.Label8.Text = "5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Adelanto5_0
        '
        Me.Adelanto5_0.Location = New System.Drawing.Point(260, 506)
        Me.Adelanto5_0.Name = "Adelanto5_0"
        Me.Adelanto5_0.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto5_0.TabIndex = 69
        Me.Adelanto5_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 465)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "ADELANTO DEL DISPARO (cm)"
        '
        'Adelanto10_0
        '
        Me.Adelanto10_0.Location = New System.Drawing.Point(260, 552)
        Me.Adelanto10_0.Name = "Adelanto10_0"
        Me.Adelanto10_0.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto10_0.TabIndex = 76
        Me.Adelanto10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto15_0
        '
        Me.Adelanto15_0.Location = New System.Drawing.Point(260, 598)
        Me.Adelanto15_0.Name = "Adelanto15_0"
        Me.Adelanto15_0.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto15_0.TabIndex = 83
        Me.Adelanto15_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto20_0
        '
        Me.Adelanto20_0.Location = New System.Drawing.Point(260, 644)
        Me.Adelanto20_0.Name = "Adelanto20_0"
        Me.Adelanto20_0.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto20_0.TabIndex = 90
        Me.Adelanto20_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto36_0
        '
        Me.Adelanto36_0.Location = New System.Drawing.Point(260, 690)
        Me.Adelanto36_0.Name = "Adelanto36_0"
        Me.Adelanto36_0.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto36_0.TabIndex = 97
        Me.Adelanto36_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto36_50
        '
        Me.Adelanto36_50.Location = New System.Drawing.Point(368, 690)
        Me.Adelanto36_50.Name = "Adelanto36_50"
        Me.Adelanto36_50.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto36_50.TabIndex = 98
        Me.Adelanto36_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto20_50
        '
        Me.Adelanto20_50.Location = New System.Drawing.Point(368, 644)
        Me.Adelanto20_50.Name = "Adelanto20_50"
        Me.Adelanto20_50.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto20_50.TabIndex = 91
        Me.Adelanto20_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto15_50
        '
        Me.Adelanto15_50.Location = New System.Drawing.Point(368, 598)
        Me.Adelanto15_50.Name = "Adelanto15_50"
        Me.Adelanto15_50.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto15_50.TabIndex = 84
        Me.Adelanto15_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto10_50
        '
        Me.Adelanto10_50.Location = New System.Drawing.Point(368, 552)
        Me.Adelanto10_50.Name = "Adelanto10_50"
        Me.Adelanto10_50.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto10_50.TabIndex = 77
        Me.Adelanto10_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto5_50
        '
        Me.Adelanto5_50.Location = New System.Drawing.Point(368, 506)
        Me.Adelanto5_50.Name = "Adelanto5_50"
        Me.Adelanto5_50.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto5_50.TabIndex = 70
        Me.Adelanto5_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto36_100
        '
        Me.Adelanto36_100.Location = New System.Drawing.Point(476, 690)
        Me.Adelanto36_100.Name = "Adelanto36_100"
        Me.Adelanto36_100.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto36_100.TabIndex = 99
        Me.Adelanto36_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto20_100
        '
        Me.Adelanto20_100.Location = New System.Drawing.Point(476, 644)
        Me.Adelanto20_100.Name = "Adelanto20_100"
        Me.Adelanto20_100.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto20_100.TabIndex = 92
        Me.Adelanto20_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto15_100
        '
        Me.Adelanto15_100.Location = New System.Drawing.Point(476, 598)
        Me.Adelanto15_100.Name = "Adelanto15_100"
        Me.Adelanto15_100.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto15_100.TabIndex = 85
        Me.Adelanto15_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto10_100
        '
        Me.Adelanto10_100.Location = New System.Drawing.Point(476, 552)
        Me.Adelanto10_100.Name = "Adelanto10_100"
        Me.Adelanto10_100.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto10_100.TabIndex = 78
        Me.Adelanto10_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto5_100
        '
        Me.Adelanto5_100.Location = New System.Drawing.Point(476, 506)
        Me.Adelanto5_100.Name = "Adelanto5_100"
        Me.Adelanto5_100.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto5_100.TabIndex = 71
        Me.Adelanto5_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto36_150
        '
        Me.Adelanto36_150.Location = New System.Drawing.Point(584, 690)
        Me.Adelanto36_150.Name = "Adelanto36_150"
        Me.Adelanto36_150.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto36_150.TabIndex = 100
        Me.Adelanto36_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto20_150
        '
        Me.Adelanto20_150.Location = New System.Drawing.Point(584, 644)
        Me.Adelanto20_150.Name = "Adelanto20_150"
        Me.Adelanto20_150.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto20_150.TabIndex = 93
        Me.Adelanto20_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto15_150
        '
        Me.Adelanto15_150.Location = New System.Drawing.Point(584, 598)
        Me.Adelanto15_150.Name = "Adelanto15_150"
        Me.Adelanto15_150.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto15_150.TabIndex = 86
        Me.Adelanto15_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto10_150
        '
        Me.Adelanto10_150.Location = New System.Drawing.Point(584, 552)
        Me.Adelanto10_150.Name = "Adelanto10_150"
        Me.Adelanto10_150.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto10_150.TabIndex = 79
        Me.Adelanto10_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto5_150
        '
        Me.Adelanto5_150.Location = New System.Drawing.Point(584, 506)
        Me.Adelanto5_150.Name = "Adelanto5_150"
        Me.Adelanto5_150.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto5_150.TabIndex = 72
        Me.Adelanto5_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto36_200
        '
        Me.Adelanto36_200.Location = New System.Drawing.Point(692, 690)
        Me.Adelanto36_200.Name = "Adelanto36_200"
        Me.Adelanto36_200.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto36_200.TabIndex = 101
        Me.Adelanto36_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto20_200
        '
        Me.Adelanto20_200.Location = New System.Drawing.Point(692, 644)
        Me.Adelanto20_200.Name = "Adelanto20_200"
        Me.Adelanto20_200.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto20_200.TabIndex = 94
        Me.Adelanto20_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto15_200
        '
        Me.Adelanto15_200.Location = New System.Drawing.Point(692, 598)
        Me.Adelanto15_200.Name = "Adelanto15_200"
        Me.Adelanto15_200.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto15_200.TabIndex = 87
        Me.Adelanto15_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto10_200
        '
        Me.Adelanto10_200.Location = New System.Drawing.Point(692, 552)
        Me.Adelanto10_200.Name = "Adelanto10_200"
        Me.Adelanto10_200.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto10_200.TabIndex = 80
        Me.Adelanto10_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto5_200
        '
        Me.Adelanto5_200.Location = New System.Drawing.Point(692, 506)
        Me.Adelanto5_200.Name = "Adelanto5_200"
        Me.Adelanto5_200.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto5_200.TabIndex = 73
        Me.Adelanto5_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto36_250
        '
        Me.Adelanto36_250.Location = New System.Drawing.Point(800, 690)
        Me.Adelanto36_250.Name = "Adelanto36_250"
        Me.Adelanto36_250.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto36_250.TabIndex = 102
        Me.Adelanto36_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto20_250
        '
        Me.Adelanto20_250.Location = New System.Drawing.Point(800, 644)
        Me.Adelanto20_250.Name = "Adelanto20_250"
        Me.Adelanto20_250.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto20_250.TabIndex = 95
        Me.Adelanto20_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto15_250
        '
        Me.Adelanto15_250.Location = New System.Drawing.Point(800, 598)
        Me.Adelanto15_250.Name = "Adelanto15_250"
        Me.Adelanto15_250.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto15_250.TabIndex = 88
        Me.Adelanto15_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto10_250
        '
        Me.Adelanto10_250.Location = New System.Drawing.Point(800, 552)
        Me.Adelanto10_250.Name = "Adelanto10_250"
        Me.Adelanto10_250.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto10_250.TabIndex = 81
        Me.Adelanto10_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto5_250
        '
        Me.Adelanto5_250.Location = New System.Drawing.Point(800, 506)
        Me.Adelanto5_250.Name = "Adelanto5_250"
        Me.Adelanto5_250.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto5_250.TabIndex = 74
        Me.Adelanto5_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto36_300
        '
        Me.Adelanto36_300.Location = New System.Drawing.Point(908, 690)
        Me.Adelanto36_300.Name = "Adelanto36_300"
        Me.Adelanto36_300.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto36_300.TabIndex = 103
        Me.Adelanto36_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto20_300
        '
        Me.Adelanto20_300.Location = New System.Drawing.Point(908, 644)
        Me.Adelanto20_300.Name = "Adelanto20_300"
        Me.Adelanto20_300.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto20_300.TabIndex = 96
        Me.Adelanto20_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto15_300
        '
        Me.Adelanto15_300.Location = New System.Drawing.Point(908, 598)
        Me.Adelanto15_300.Name = "Adelanto15_300"
        Me.Adelanto15_300.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto15_300.TabIndex = 89
        Me.Adelanto15_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto10_300
        '
        Me.Adelanto10_300.Location = New System.Drawing.Point(908, 552)
        Me.Adelanto10_300.Name = "Adelanto10_300"
        Me.Adelanto10_300.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto10_300.TabIndex = 82
        Me.Adelanto10_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Adelanto5_300
        '
        Me.Adelanto5_300.Location = New System.Drawing.Point(908, 506)
        Me.Adelanto5_300.Name = "Adelanto5_300"
        Me.Adelanto5_300.Size = New System.Drawing.Size(50, 20)
        Me.Adelanto5_300.TabIndex = 75
        Me.Adelanto5_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt100
        '
        Me.Alt100.Location = New System.Drawing.Point(495, 256)
        Me.Alt100.Name = "Alt100"
        Me.Alt100.Size = New System.Drawing.Size(70, 20)
        Me.Alt100.TabIndex = 52
        Me.Alt100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt150
        '
        Me.Alt150.Location = New System.Drawing.Point(603, 256)
        Me.Alt150.Name = "Alt150"
        Me.Alt150.Size = New System.Drawing.Size(70, 20)
        Me.Alt150.TabIndex = 53
        Me.Alt150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt200
        '
        Me.Alt200.Location = New System.Drawing.Point(711, 256)
        Me.Alt200.Name = "Alt200"
        Me.Alt200.Size = New System.Drawing.Size(70, 20)
        Me.Alt200.TabIndex = 54
        Me.Alt200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt250
        '
        Me.Alt250.Location = New System.Drawing.Point(819, 256)
        Me.Alt250.Name = "Alt250"
        Me.Alt250.Size = New System.Drawing.Size(70, 20)
        Me.Alt250.TabIndex = 55
        Me.Alt250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt300
        '
        Me.Alt300.Location = New System.Drawing.Point(927, 256)
        Me.Alt300.Name = "Alt300"
        Me.Alt300.Size = New System.Drawing.Size(70, 20)
        Me.Alt300.TabIndex = 56
        Me.Alt300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 339)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "ELEVACIÓN DEL ARMA"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2)
        Me.GroupBox1.Controls.Add(Me.GradosTerreno)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.MinutosTerreno)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.SegundosTerreno)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.TantoPorCiento)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 390)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(620, 64)
        Me.GroupBox1.TabIndex = 302
        Me.GroupBox1.Text = ""
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(166, 12)
        Me.HScrollBar2.LargeChange = 3600
        Me.HScrollBar2.Maximum = 165599
        Me.HScrollBar2.SmallChange = 60
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(440, 17)
        Me.HScrollBar2.TabIndex = 0
        '
        'GradosTerreno
        '
        Me.GradosTerreno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GradosTerreno.Location = New System.Drawing.Point(8, 37)
        Me.GradosTerreno.Name = "GradosTerreno"
        Me.GradosTerreno.Size = New System.Drawing.Size(44, 18)
        Me.GradosTerreno.Text = "0"
        Me.GradosTerreno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(196, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "minutos"
        '
        'MinutosTerreno
        '
        Me.MinutosTerreno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MinutosTerreno.Location = New System.Drawing.Point(148, 37)
        Me.MinutosTerreno.Name = "MinutosTerreno"
        Me.MinutosTerreno.Size = New System.Drawing.Size(44, 18)
        Me.MinutosTerreno.Text = "0"
        Me.MinutosTerreno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(56, 39)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "grados"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(336, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "segundos"
        '
        'SegundosTerreno
        '
        Me.SegundosTerreno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SegundosTerreno.Location = New System.Drawing.Point(288, 37)
        Me.SegundosTerreno.Name = "SegundosTerreno"
        Me.SegundosTerreno.Size = New System.Drawing.Size(44, 18)
        Me.SegundosTerreno.Text = "0"
        Me.SegundosTerreno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(476, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "%"
        '
        'TantoPorCiento
        '
        Me.TantoPorCiento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TantoPorCiento.Location = New System.Drawing.Point(428, 37)
        Me.TantoPorCiento.Name = "TantoPorCiento"
        Me.TantoPorCiento.Size = New System.Drawing.Size(44, 18)
        Me.TantoPorCiento.Text = "0"
        Me.TantoPorCiento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(-2, 816)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 14)
        Me.Label23.Text = "0"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(167, 816)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 14)
        Me.Label24.Text = "50"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(346, 816)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 14)
        Me.Label25.Text = "100"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(525, 816)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 14)
        Me.Label26.Text = "150"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(704, 816)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 14)
        Me.Label27.Text = "200"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(883, 816)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 14)
        Me.Label28.Text = "250"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(1061, 816)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 14)
        Me.Label29.Text = "300"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(1094, 781)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Visual"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1020, 140)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(172, 36)
        Me.Button2.TabIndex = 104
        Me.Button2.Text = "CALCULADORAS TRADICIONALES"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Real150
        '
        Me.Real150.Enabled = False
        Me.Real150.Location = New System.Drawing.Point(603, 306)
        Me.Real150.Name = "Real150"
        Me.Real150.Size = New System.Drawing.Size(70, 20)
        Me.Real150.TabIndex = 59
        Me.Real150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real100
        '
        Me.Real100.Enabled = False
        Me.Real100.Location = New System.Drawing.Point(495, 306)
        Me.Real100.Name = "Real100"
        Me.Real100.Size = New System.Drawing.Size(70, 20)
        Me.Real100.TabIndex = 58
        Me.Real100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real50
        '
        Me.Real50.Enabled = False
        Me.Real50.Location = New System.Drawing.Point(387, 306)
        Me.Real50.Name = "Real50"
        Me.Real50.Size = New System.Drawing.Size(70, 20)
        Me.Real50.TabIndex = 57
        Me.Real50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Enabled = False
        Me.Label33.Location = New System.Drawing.Point(8, 309)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "DISTANCIA REAL o GEOM. (m)"
        '
        'Real300
        '
        Me.Real300.Enabled = False
        Me.Real300.Location = New System.Drawing.Point(927, 306)
        Me.Real300.Name = "Real300"
        Me.Real300.Size = New System.Drawing.Size(70, 20)
        Me.Real300.TabIndex = 62
        Me.Real300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real250
        '
        Me.Real250.Enabled = False
        Me.Real250.Location = New System.Drawing.Point(819, 306)
        Me.Real250.Name = "Real250"
        Me.Real250.Size = New System.Drawing.Size(70, 20)
        Me.Real250.TabIndex = 61
        Me.Real250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Real200
        '
        Me.Real200.Enabled = False
        Me.Real200.Location = New System.Drawing.Point(711, 306)
        Me.Real200.Name = "Real200"
        Me.Real200.Size = New System.Drawing.Size(70, 20)
        Me.Real200.TabIndex = 60
        Me.Real200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(366, 285)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 16)
        Me.Label4.Text = "50"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 285)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "DISTANCIA HORIZONTAL (m)"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(474, 285)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 16)
        Me.Label13.Text = "100"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(582, 285)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 16)
        Me.Label14.Text = "150"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(690, 285)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 16)
        Me.Label15.Text = "200"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(798, 285)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 16)
        Me.Label31.Text = "250"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(906, 285)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(108, 16)
        Me.Label32.Text = "300"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Wiki
        '
        Me.Wiki.Location = New System.Drawing.Point(1020, 300)
        Me.Wiki.Name = "Wiki"
        Me.Wiki.Size = New System.Drawing.Size(172, 36)
        Me.Wiki.TabIndex = 108
        Me.Wiki.Text = "Wiki"
        Me.Wiki.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "PENDIENTE  TERRENO:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1020, 180)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(172, 36)
        Me.Button3.TabIndex = 105
        Me.Button3.Text = "Utilidades"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Location = New System.Drawing.Point(640, 463)
        Me.HScrollBar3.LargeChange = 10
        Me.HScrollBar3.Maximum = 99
        Me.HScrollBar3.SmallChange = 1
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(220, 17)
        Me.HScrollBar3.TabIndex = 67
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(300, 465)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Ángulo desplazamiento del animal respecto al tiro:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(912, 465)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "°"
        '
        'GrLaterales
        '
        Me.GrLaterales.Location = New System.Drawing.Point(868, 461)
        Me.GrLaterales.Name = "GrLaterales"
        Me.GrLaterales.Size = New System.Drawing.Size(40, 20)
        Me.GrLaterales.TabIndex = 68
        Me.GrLaterales.Text = "0"
        Me.GrLaterales.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(222, 555)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 16)
        Me.Label36.Text = "10"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(222, 647)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 16)
        Me.Label38.Text = "20"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(222, 693)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 16)
        Me.Label39.Text = "36"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(800, 79)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Nº"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(8, 109)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "CALIBRE EN PULGADAS"
        '
        'Calibre
        '
        Me.Calibre.Location = New System.Drawing.Point(158, 106)
        Me.Calibre.Name = "Calibre"
        Me.Calibre.Size = New System.Drawing.Size(60, 20)
        Me.Calibre.TabIndex = 1
        Me.Calibre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Prueba2
        '
        Me.Prueba2.Location = New System.Drawing.Point(1100, 720)
        Me.Prueba2.Name = "Prueba2"
        Me.Prueba2.Size = New System.Drawing.Size(25, 20)
        Me.Prueba2.Visible = False
        '
        'Prueba3
        '
        Me.Prueba3.Location = New System.Drawing.Point(1130, 720)
        Me.Prueba3.Name = "Prueba3"
        Me.Prueba3.Size = New System.Drawing.Size(25, 20)
        Me.Prueba3.Visible = False
        '
        'Prueba4
        '
        Me.Prueba4.Location = New System.Drawing.Point(1160, 720)
        Me.Prueba4.Name = "Prueba4"
        Me.Prueba4.Size = New System.Drawing.Size(25, 20)
        Me.Prueba4.Visible = False
        '
        'PictureBox_1_4
        '
        Me.PictureBox_1_4.BackColor = System.Drawing.Color.White
        Me.PictureBox_1_4.Location = New System.Drawing.Point(584, 527)
        Me.PictureBox_1_4.Name = "PictureBox_1_4"
        Me.PictureBox_1_4.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_1_1
        '
        Me.PictureBox_1_1.BackColor = System.Drawing.Color.White
        Me.PictureBox_1_1.Location = New System.Drawing.Point(260, 527)
        Me.PictureBox_1_1.Name = "PictureBox_1_1"
        Me.PictureBox_1_1.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_1_2
        '
        Me.PictureBox_1_2.BackColor = System.Drawing.Color.White
        Me.PictureBox_1_2.Location = New System.Drawing.Point(368, 527)
        Me.PictureBox_1_2.Name = "PictureBox_1_2"
        Me.PictureBox_1_2.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_1_3
        '
        Me.PictureBox_1_3.BackColor = System.Drawing.Color.White
        Me.PictureBox_1_3.Location = New System.Drawing.Point(476, 527)
        Me.PictureBox_1_3.Name = "PictureBox_1_3"
        Me.PictureBox_1_3.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_1_5
        '
        Me.PictureBox_1_5.BackColor = System.Drawing.Color.White
        Me.PictureBox_1_5.Location = New System.Drawing.Point(692, 527)
        Me.PictureBox_1_5.Name = "PictureBox_1_5"
        Me.PictureBox_1_5.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_1_6
        '
        Me.PictureBox_1_6.BackColor = System.Drawing.Color.White
        Me.PictureBox_1_6.Location = New System.Drawing.Point(800, 527)
        Me.PictureBox_1_6.Name = "PictureBox_1_6"
        Me.PictureBox_1_6.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_1_7
        '
        Me.PictureBox_1_7.BackColor = System.Drawing.Color.White
        Me.PictureBox_1_7.Location = New System.Drawing.Point(908, 527)
        Me.PictureBox_1_7.Name = "PictureBox_1_7"
        Me.PictureBox_1_7.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_2_7
        '
        Me.PictureBox_2_7.BackColor = System.Drawing.Color.White
        Me.PictureBox_2_7.Location = New System.Drawing.Point(908, 573)
        Me.PictureBox_2_7.Name = "PictureBox_2_7"
        Me.PictureBox_2_7.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_2_6
        '
        Me.PictureBox_2_6.BackColor = System.Drawing.Color.White
        Me.PictureBox_2_6.Location = New System.Drawing.Point(800, 573)
        Me.PictureBox_2_6.Name = "PictureBox_2_6"
        Me.PictureBox_2_6.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_2_5
        '
        Me.PictureBox_2_5.BackColor = System.Drawing.Color.White
        Me.PictureBox_2_5.Location = New System.Drawing.Point(692, 573)
        Me.PictureBox_2_5.Name = "PictureBox_2_5"
        Me.PictureBox_2_5.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_2_3
        '
        Me.PictureBox_2_3.BackColor = System.Drawing.Color.White
        Me.PictureBox_2_3.Location = New System.Drawing.Point(476, 573)
        Me.PictureBox_2_3.Name = "PictureBox_2_3"
        Me.PictureBox_2_3.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_2_2
        '
        Me.PictureBox_2_2.BackColor = System.Drawing.Color.White
        Me.PictureBox_2_2.Location = New System.Drawing.Point(368, 573)
        Me.PictureBox_2_2.Name = "PictureBox_2_2"
        Me.PictureBox_2_2.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_2_1
        '
        Me.PictureBox_2_1.BackColor = System.Drawing.Color.White
        Me.PictureBox_2_1.Location = New System.Drawing.Point(260, 573)
        Me.PictureBox_2_1.Name = "PictureBox_2_1"
        Me.PictureBox_2_1.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_2_4
        '
        Me.PictureBox_2_4.BackColor = System.Drawing.Color.White
        Me.PictureBox_2_4.Location = New System.Drawing.Point(584, 573)
        Me.PictureBox_2_4.Name = "PictureBox_2_4"
        Me.PictureBox_2_4.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_3_7
        '
        Me.PictureBox_3_7.BackColor = System.Drawing.Color.White
        Me.PictureBox_3_7.Location = New System.Drawing.Point(908, 619)
        Me.PictureBox_3_7.Name = "PictureBox_3_7"
        Me.PictureBox_3_7.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_3_6
        '
        Me.PictureBox_3_6.BackColor = System.Drawing.Color.White
        Me.PictureBox_3_6.Location = New System.Drawing.Point(800, 619)
        Me.PictureBox_3_6.Name = "PictureBox_3_6"
        Me.PictureBox_3_6.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_3_5
        '
        Me.PictureBox_3_5.BackColor = System.Drawing.Color.White
        Me.PictureBox_3_5.Location = New System.Drawing.Point(692, 619)
        Me.PictureBox_3_5.Name = "PictureBox_3_5"
        Me.PictureBox_3_5.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_3_3
        '
        Me.PictureBox_3_3.BackColor = System.Drawing.Color.White
        Me.PictureBox_3_3.Location = New System.Drawing.Point(476, 619)
        Me.PictureBox_3_3.Name = "PictureBox_3_3"
        Me.PictureBox_3_3.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_3_2
        '
        Me.PictureBox_3_2.BackColor = System.Drawing.Color.White
        Me.PictureBox_3_2.Location = New System.Drawing.Point(368, 619)
        Me.PictureBox_3_2.Name = "PictureBox_3_2"
        Me.PictureBox_3_2.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_3_1
        '
        Me.PictureBox_3_1.BackColor = System.Drawing.Color.White
        Me.PictureBox_3_1.Location = New System.Drawing.Point(260, 619)
        Me.PictureBox_3_1.Name = "PictureBox_3_1"
        Me.PictureBox_3_1.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_3_4
        '
        Me.PictureBox_3_4.BackColor = System.Drawing.Color.White
        Me.PictureBox_3_4.Location = New System.Drawing.Point(584, 619)
        Me.PictureBox_3_4.Name = "PictureBox_3_4"
        Me.PictureBox_3_4.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_4_7
        '
        Me.PictureBox_4_7.BackColor = System.Drawing.Color.White
        Me.PictureBox_4_7.Location = New System.Drawing.Point(908, 665)
        Me.PictureBox_4_7.Name = "PictureBox_4_7"
        Me.PictureBox_4_7.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_4_6
        '
        Me.PictureBox_4_6.BackColor = System.Drawing.Color.White
        Me.PictureBox_4_6.Location = New System.Drawing.Point(800, 665)
        Me.PictureBox_4_6.Name = "PictureBox_4_6"
        Me.PictureBox_4_6.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_4_5
        '
        Me.PictureBox_4_5.BackColor = System.Drawing.Color.White
        Me.PictureBox_4_5.Location = New System.Drawing.Point(692, 665)
        Me.PictureBox_4_5.Name = "PictureBox_4_5"
        Me.PictureBox_4_5.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_4_3
        '
        Me.PictureBox_4_3.BackColor = System.Drawing.Color.White
        Me.PictureBox_4_3.Location = New System.Drawing.Point(476, 665)
        Me.PictureBox_4_3.Name = "PictureBox_4_3"
        Me.PictureBox_4_3.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_4_2
        '
        Me.PictureBox_4_2.BackColor = System.Drawing.Color.White
        Me.PictureBox_4_2.Location = New System.Drawing.Point(368, 665)
        Me.PictureBox_4_2.Name = "PictureBox_4_2"
        Me.PictureBox_4_2.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_4_1
        '
        Me.PictureBox_4_1.BackColor = System.Drawing.Color.White
        Me.PictureBox_4_1.Location = New System.Drawing.Point(260, 665)
        Me.PictureBox_4_1.Name = "PictureBox_4_1"
        Me.PictureBox_4_1.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_4_4
        '
        Me.PictureBox_4_4.BackColor = System.Drawing.Color.White
        Me.PictureBox_4_4.Location = New System.Drawing.Point(584, 665)
        Me.PictureBox_4_4.Name = "PictureBox_4_4"
        Me.PictureBox_4_4.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_5_7
        '
        Me.PictureBox_5_7.BackColor = System.Drawing.Color.White
        Me.PictureBox_5_7.Location = New System.Drawing.Point(908, 711)
        Me.PictureBox_5_7.Name = "PictureBox_5_7"
        Me.PictureBox_5_7.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_5_6
        '
        Me.PictureBox_5_6.BackColor = System.Drawing.Color.White
        Me.PictureBox_5_6.Location = New System.Drawing.Point(800, 711)
        Me.PictureBox_5_6.Name = "PictureBox_5_6"
        Me.PictureBox_5_6.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_5_5
        '
        Me.PictureBox_5_5.BackColor = System.Drawing.Color.White
        Me.PictureBox_5_5.Location = New System.Drawing.Point(692, 711)
        Me.PictureBox_5_5.Name = "PictureBox_5_5"
        Me.PictureBox_5_5.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_5_3
        '
        Me.PictureBox_5_3.BackColor = System.Drawing.Color.White
        Me.PictureBox_5_3.Location = New System.Drawing.Point(476, 711)
        Me.PictureBox_5_3.Name = "PictureBox_5_3"
        Me.PictureBox_5_3.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_5_2
        '
        Me.PictureBox_5_2.BackColor = System.Drawing.Color.White
        Me.PictureBox_5_2.Location = New System.Drawing.Point(368, 711)
        Me.PictureBox_5_2.Name = "PictureBox_5_2"
        Me.PictureBox_5_2.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_5_1
        '
        Me.PictureBox_5_1.BackColor = System.Drawing.Color.White
        Me.PictureBox_5_1.Location = New System.Drawing.Point(260, 711)
        Me.PictureBox_5_1.Name = "PictureBox_5_1"
        Me.PictureBox_5_1.Size = New System.Drawing.Size(104, 24)
        '
        'PictureBox_5_4
        '
        Me.PictureBox_5_4.BackColor = System.Drawing.Color.White
        Me.PictureBox_5_4.Location = New System.Drawing.Point(584, 711)
        Me.PictureBox_5_4.Name = "PictureBox_5_4"
        Me.PictureBox_5_4.Size = New System.Drawing.Size(104, 24)
        '
        'Venado
        '
        Me.Venado.Location = New System.Drawing.Point(1150, 700)
        Me.Venado.Name = "Venado"
        Me.Venado.Size = New System.Drawing.Size(40, 40)
        Me.Venado.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1020, 340)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(172, 36)
        Me.Button5.TabIndex = 109
        Me.Button5.Text = "AYUDA"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DibujoTrayectoria
        '
        Me.DibujoTrayectoria.BackColor = System.Drawing.Color.Gainsboro
        Me.DibujoTrayectoria.Location = New System.Drawing.Point(8, 762)
        Me.DibujoTrayectoria.Name = "DibujoTrayectoria"
        Me.DibujoTrayectoria.Size = New System.Drawing.Size(1080, 52)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(1150, 762)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 52)
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.Location = New System.Drawing.Point(8, 836)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "En rojo la trayectoria del proyectil"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Green
        Me.Label49.Location = New System.Drawing.Point(240, 836)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Dentro del rectángulo VERDE el proyectil impactaría dentro de zona vital"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(760, 836)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Escala vertical ampliada 28 veces"
        '
        'PrimerCero
        '
        Me.PrimerCero.Location = New System.Drawing.Point(158, 364)
        Me.PrimerCero.Name = "PrimerCero"
        Me.PrimerCero.Size = New System.Drawing.Size(55, 20)
        Me.PrimerCero.TabIndex = 64
        Me.PrimerCero.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SegundoCero
        '
        Me.SegundoCero.Location = New System.Drawing.Point(244, 364)
        Me.SegundoCero.Name = "SegundoCero"
        Me.SegundoCero.Size = New System.Drawing.Size(55, 20)
        Me.SegundoCero.TabIndex = 65
        Me.SegundoCero.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TablaVisor
        '
        Me.TablaVisor.Location = New System.Drawing.Point(1020, 220)
        Me.TablaVisor.Name = "TablaVisor"
        Me.TablaVisor.Size = New System.Drawing.Size(172, 36)
        Me.TablaVisor.TabIndex = 106
        Me.TablaVisor.Text = "CREAR TABLA DEL VISOR"
        Me.TablaVisor.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(334, 109)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "grains"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(429, 109)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "g"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(215, 367)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "m"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(301, 367)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "m"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(222, 601)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 16)
        Me.Label37.Text = "15"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 660)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 32)
        Me.Label18.Text = "TRAYECTORIA HORIZONTAL"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 744)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "TRAYECTORIA VERTICAL"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(258, 486)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(108, 16)
        Me.Label42.Text = "0"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(366, 486)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(108, 16)
        Me.Label43.Text = "50"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(474, 486)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(108, 16)
        Me.Label44.Text = "100"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(582, 486)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(108, 16)
        Me.Label47.Text = "150"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(690, 486)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(108, 16)
        Me.Label56.Text = "200"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(798, 486)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(108, 16)
        Me.Label57.Text = "250"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(906, 486)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(108, 16)
        Me.Label58.Text = "300"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(1100, 740)
        Me.Label59.Name = "Label59"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(1100, 740)
        Me.Label60.Name = "Label60"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(1100, 740)
        Me.Label61.Name = "Label61"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1020, 380)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(172, 36)
        Me.Button1.TabIndex = 110
        Me.Button1.Text = "SALIR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 367)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "VISOR REGULADO A:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(630, 109)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "DENSIDAD SECCIONAL"
        '
        'DS
        '
        Me.DS.Location = New System.Drawing.Point(768, 106)
        Me.DS.Name = "DS"
        Me.DS.Size = New System.Drawing.Size(55, 20)
        Me.DS.TabIndex = 5
        Me.DS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(120, 548)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "CIDAD"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(120, 566)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = " DEL"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(120, 584)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "ANIMAL"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(120, 602)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "  EN"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(120, 620)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "Km/h"
        '
        'RadioButtonInglesas
        '
        Me.RadioButtonInglesas.AutoSize = True
        Me.RadioButtonInglesas.Location = New System.Drawing.Point(12, 28)
        Me.RadioButtonInglesas.Name = "RadioButtonInglesas"
        Me.RadioButtonInglesas.TabIndex = 22
        Me.RadioButtonInglesas.Text = "Sistema Anglosajón de Unidades"
        Me.RadioButtonInglesas.UseVisualStyleBackColor = True
        '
        'RadioButtonComerciales
        '
        Me.RadioButtonComerciales.AutoSize = True
        Me.RadioButtonComerciales.Location = New System.Drawing.Point(12, 18)
        Me.RadioButtonComerciales.Name = "RadioButtonComerciales"
        Me.RadioButtonComerciales.TabIndex = 20
        Me.RadioButtonComerciales.Text = "Cartuchos comerciales"
        Me.RadioButtonComerciales.UseVisualStyleBackColor = True
        '
        'RadioButtonMisCartuchos
        '
        Me.RadioButtonMisCartuchos.AutoSize = True
        Me.RadioButtonMisCartuchos.Location = New System.Drawing.Point(12, 40)
        Me.RadioButtonMisCartuchos.Name = "RadioButtonMisCartuchos"
        Me.RadioButtonMisCartuchos.TabIndex = 21
        Me.RadioButtonMisCartuchos.Text = "Mis cartuchos"
        Me.RadioButtonMisCartuchos.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(344, 367)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Elev. a 25 m. (cm)"
        '
        'Alt25
        '
        Me.Alt25.Location = New System.Drawing.Point(470, 364)
        Me.Alt25.Name = "Alt25"
        Me.Alt25.Size = New System.Drawing.Size(55, 20)
        Me.Alt25.TabIndex = 66
        Me.Alt25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form2
        '
        Me.ClientSize = New System.Drawing.Size(1200, 860)
        Me.Controls.Add(Me.IndiceGrid)
        Me.Controls.Add(Me.Retroceso)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.LCañon)
        Me.Controls.Add(Me.COMPARAR1)
        Me.Controls.Add(Me.COMPARAR2)
        Me.Controls.Add(Me.MasaGrains)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Gramos)
        Me.Controls.Add(Me.Marca)
        Me.Controls.Add(Me.Velocidad0)
        Me.Controls.Add(Me.Velocidad300)
        Me.Controls.Add(Me.Velocidad250)
        Me.Controls.Add(Me.Velocidad200)
        Me.Controls.Add(Me.Velocidad150)
        Me.Controls.Add(Me.Velocidad100)
        Me.Controls.Add(Me.Velocidad50)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Distancia300)
        Me.Controls.Add(Me.Distancia250)
        Me.Controls.Add(Me.Distancia200)
        Me.Controls.Add(Me.Distancia150)
        Me.Controls.Add(Me.Distancia100)
        Me.Controls.Add(Me.Distancia50)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.Vuelo300)
        Me.Controls.Add(Me.Vuelo250)
        Me.Controls.Add(Me.Vuelo200)
        Me.Controls.Add(Me.Vuelo150)
        Me.Controls.Add(Me.Vuelo100)
        Me.Controls.Add(Me.Vuelo50)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Energia0)
        Me.Controls.Add(Me.Energia300)
        Me.Controls.Add(Me.Energia250)
        Me.Controls.Add(Me.Energia200)
        Me.Controls.Add(Me.Energia150)
        Me.Controls.Add(Me.Energia100)
        Me.Controls.Add(Me.Energia50)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AltVisor)
        Me.Controls.Add(Me.Alt50)
        Me.Controls.Add(Me.Trajectory)
        Me.Controls.Add(Me.CoefBal)
        Me.Controls.Add(Me.CBalistico)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Adelanto5_0)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Adelanto10_0)
        Me.Controls.Add(Me.Adelanto15_0)
        Me.Controls.Add(Me.Adelanto20_0)
        Me.Controls.Add(Me.Adelanto36_0)
        Me.Controls.Add(Me.Adelanto36_50)
        Me.Controls.Add(Me.Adelanto20_50)
        Me.Controls.Add(Me.Adelanto15_50)
        Me.Controls.Add(Me.Adelanto10_50)
        Me.Controls.Add(Me.Adelanto5_50)
        Me.Controls.Add(Me.Adelanto36_100)
        Me.Controls.Add(Me.Adelanto20_100)
        Me.Controls.Add(Me.Adelanto15_100)
        Me.Controls.Add(Me.Adelanto10_100)
        Me.Controls.Add(Me.Adelanto5_100)
        Me.Controls.Add(Me.Adelanto36_150)
        Me.Controls.Add(Me.Adelanto20_150)
        Me.Controls.Add(Me.Adelanto15_150)
        Me.Controls.Add(Me.Adelanto10_150)
        Me.Controls.Add(Me.Adelanto5_150)
        Me.Controls.Add(Me.Adelanto36_200)
        Me.Controls.Add(Me.Adelanto20_200)
        Me.Controls.Add(Me.Adelanto15_200)
        Me.Controls.Add(Me.Adelanto10_200)
        Me.Controls.Add(Me.Adelanto5_200)
        Me.Controls.Add(Me.Adelanto36_250)
        Me.Controls.Add(Me.Adelanto20_250)
        Me.Controls.Add(Me.Adelanto15_250)
        Me.Controls.Add(Me.Adelanto10_250)
        Me.Controls.Add(Me.Adelanto5_250)
        Me.Controls.Add(Me.Adelanto36_300)
        Me.Controls.Add(Me.Adelanto20_300)
        Me.Controls.Add(Me.Adelanto15_300)
        Me.Controls.Add(Me.Adelanto10_300)
        Me.Controls.Add(Me.Adelanto5_300)
        Me.Controls.Add(Me.Alt100)
        Me.Controls.Add(Me.Alt150)
        Me.Controls.Add(Me.Alt200)
        Me.Controls.Add(Me.Alt250)
        Me.Controls.Add(Me.Alt300)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Real150)
        Me.Controls.Add(Me.Real100)
        Me.Controls.Add(Me.Real50)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Real300)
        Me.Controls.Add(Me.Real250)
        Me.Controls.Add(Me.Real200)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Wiki)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.HScrollBar3)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.GrLaterales)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Calibre)
        Me.Controls.Add(Me.Prueba2)
        Me.Controls.Add(Me.Prueba3)
        Me.Controls.Add(Me.Prueba4)
        Me.Controls.Add(Me.PictureBox_1_4)
        Me.Controls.Add(Me.PictureBox_1_1)
        Me.Controls.Add(Me.PictureBox_1_2)
        Me.Controls.Add(Me.PictureBox_1_3)
        Me.Controls.Add(Me.PictureBox_1_5)
        Me.Controls.Add(Me.PictureBox_1_6)
        Me.Controls.Add(Me.PictureBox_1_7)
        Me.Controls.Add(Me.PictureBox_2_7)
        Me.Controls.Add(Me.PictureBox_2_6)
        Me.Controls.Add(Me.PictureBox_2_5)
        Me.Controls.Add(Me.PictureBox_2_3)
        Me.Controls.Add(Me.PictureBox_2_2)
        Me.Controls.Add(Me.PictureBox_2_1)
        Me.Controls.Add(Me.PictureBox_2_4)
        Me.Controls.Add(Me.PictureBox_3_7)
        Me.Controls.Add(Me.PictureBox_3_6)
        Me.Controls.Add(Me.PictureBox_3_5)
        Me.Controls.Add(Me.PictureBox_3_3)
        Me.Controls.Add(Me.PictureBox_3_2)
        Me.Controls.Add(Me.PictureBox_3_1)
        Me.Controls.Add(Me.PictureBox_3_4)
        Me.Controls.Add(Me.PictureBox_4_7)
        Me.Controls.Add(Me.PictureBox_4_6)
        Me.Controls.Add(Me.PictureBox_4_5)
        Me.Controls.Add(Me.PictureBox_4_3)
        Me.Controls.Add(Me.PictureBox_4_2)
        Me.Controls.Add(Me.PictureBox_4_1)
        Me.Controls.Add(Me.PictureBox_4_4)
        Me.Controls.Add(Me.PictureBox_5_7)
        Me.Controls.Add(Me.PictureBox_5_6)
        Me.Controls.Add(Me.PictureBox_5_5)
        Me.Controls.Add(Me.PictureBox_5_3)
        Me.Controls.Add(Me.PictureBox_5_2)
        Me.Controls.Add(Me.PictureBox_5_1)
        Me.Controls.Add(Me.PictureBox_5_4)
        Me.Controls.Add(Me.Venado)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DibujoTrayectoria)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.PrimerCero)
        Me.Controls.Add(Me.SegundoCero)
        Me.Controls.Add(Me.TablaVisor)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.DS)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Alt25)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CALCULADORA DE MONTERÍA. Corrección del disparo a animales en movimiento. Modificación de la trayectoria del proyectil."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
