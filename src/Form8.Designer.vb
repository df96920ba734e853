<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
    Inherits System.Windows.Forms.Form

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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Densidad2 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Coeficiente = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Traye_300 = New System.Windows.Forms.TextBox
        Me.Traye_250 = New System.Windows.Forms.TextBox
        Me.Traye_200 = New System.Windows.Forms.TextBox
        Me.Traye_150 = New System.Windows.Forms.TextBox
        Me.Traye_100 = New System.Windows.Forms.TextBox
        Me.Traye_50 = New System.Windows.Forms.TextBox
        Me.Traye_0 = New System.Windows.Forms.TextBox
        Me.Ener_300 = New System.Windows.Forms.TextBox
        Me.Velo_300 = New System.Windows.Forms.TextBox
        Me.Ener_250 = New System.Windows.Forms.TextBox
        Me.Velo_250 = New System.Windows.Forms.TextBox
        Me.Ener_200 = New System.Windows.Forms.TextBox
        Me.Velo_200 = New System.Windows.Forms.TextBox
        Me.Ener_150 = New System.Windows.Forms.TextBox
        Me.Velo_150 = New System.Windows.Forms.TextBox
        Me.Ener_100 = New System.Windows.Forms.TextBox
        Me.Velo_100 = New System.Windows.Forms.TextBox
        Me.Ener_50 = New System.Windows.Forms.TextBox
        Me.Velo_50 = New System.Windows.Forms.TextBox
        Me.Ener_0 = New System.Windows.Forms.TextBox
        Me.Velo_0 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.DibujoTrayectoria = New System.Windows.Forms.PictureBox
        Me.Grafico = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Vel_0 = New System.Windows.Forms.TextBox
        Me.Energia_0 = New System.Windows.Forms.TextBox
        Me.Vel_50 = New System.Windows.Forms.TextBox
        Me.Energia_50 = New System.Windows.Forms.TextBox
        Me.Vel_100 = New System.Windows.Forms.TextBox
        Me.Energia_100 = New System.Windows.Forms.TextBox
        Me.Vel_150 = New System.Windows.Forms.TextBox
        Me.Energia_150 = New System.Windows.Forms.TextBox
        Me.Vel_200 = New System.Windows.Forms.TextBox
        Me.Energia_200 = New System.Windows.Forms.TextBox
        Me.Vel_250 = New System.Windows.Forms.TextBox
        Me.Energia_250 = New System.Windows.Forms.TextBox
        Me.Vel_300 = New System.Windows.Forms.TextBox
        Me.Energia_300 = New System.Windows.Forms.TextBox
        Me.Tray_0 = New System.Windows.Forms.TextBox
        Me.Tray_50 = New System.Windows.Forms.TextBox
        Me.Tray_100 = New System.Windows.Forms.TextBox
        Me.Tray_150 = New System.Windows.Forms.TextBox
        Me.Tray_200 = New System.Windows.Forms.TextBox
        Me.Tray_250 = New System.Windows.Forms.TextBox
        Me.Tray_300 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Coefic = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Densidad1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Marca = New System.Windows.Forms.Label
        Me.TITULO1 = New System.Windows.Forms.TextBox
        Me.CALIBRE = New System.Windows.Forms.TextBox
        Me.PESO1 = New System.Windows.Forms.TextBox
        Me.CAÑON1 = New System.Windows.Forms.TextBox
        Me.CAÑON2 = New System.Windows.Forms.TextBox
        Me.PESO2 = New System.Windows.Forms.TextBox
        Me.CALIBRE2 = New System.Windows.Forms.TextBox
        Me.TITULO2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.DibujoTrayectoria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CAÑON2)
        Me.GroupBox2.Controls.Add(Me.PESO2)
        Me.GroupBox2.Controls.Add(Me.CALIBRE2)
        Me.GroupBox2.Controls.Add(Me.TITULO2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Densidad2)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Coeficiente)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Traye_300)
        Me.GroupBox2.Controls.Add(Me.Traye_250)
        Me.GroupBox2.Controls.Add(Me.Traye_200)
        Me.GroupBox2.Controls.Add(Me.Traye_150)
        Me.GroupBox2.Controls.Add(Me.Traye_100)
        Me.GroupBox2.Controls.Add(Me.Traye_50)
        Me.GroupBox2.Controls.Add(Me.Traye_0)
        Me.GroupBox2.Controls.Add(Me.Ener_300)
        Me.GroupBox2.Controls.Add(Me.Velo_300)
        Me.GroupBox2.Controls.Add(Me.Ener_250)
        Me.GroupBox2.Controls.Add(Me.Velo_250)
        Me.GroupBox2.Controls.Add(Me.Ener_200)
        Me.GroupBox2.Controls.Add(Me.Velo_200)
        Me.GroupBox2.Controls.Add(Me.Ener_150)
        Me.GroupBox2.Controls.Add(Me.Velo_150)
        Me.GroupBox2.Controls.Add(Me.Ener_100)
        Me.GroupBox2.Controls.Add(Me.Velo_100)
        Me.GroupBox2.Controls.Add(Me.Ener_50)
        Me.GroupBox2.Controls.Add(Me.Velo_50)
        Me.GroupBox2.Controls.Add(Me.Ener_0)
        Me.GroupBox2.Controls.Add(Me.Velo_0)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Location = New System.Drawing.Point(617, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(610, 281)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SEGUNDO CARTUCHO"
        '
        'Densidad2
        '
        Me.Densidad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Densidad2.Location = New System.Drawing.Point(467, 227)
        Me.Densidad2.Name = "Densidad2"
        Me.Densidad2.Size = New System.Drawing.Size(47, 22)
        Me.Densidad2.TabIndex = 70
        Me.Densidad2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(294, 233)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(154, 19)
        Me.Label29.TabIndex = 69
        Me.Label29.Text = "Densidad seccional:"
        '
        'Coeficiente
        '
        Me.Coeficiente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coeficiente.Location = New System.Drawing.Point(180, 227)
        Me.Coeficiente.Name = "Coeficiente"
        Me.Coeficiente.Size = New System.Drawing.Size(77, 22)
        Me.Coeficiente.TabIndex = 68
        Me.Coeficiente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 233)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(154, 19)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "Coeficiente Balístico:"
        '
        'Traye_300
        '
        Me.Traye_300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traye_300.Location = New System.Drawing.Point(525, 196)
        Me.Traye_300.Name = "Traye_300"
        Me.Traye_300.Size = New System.Drawing.Size(47, 22)
        Me.Traye_300.TabIndex = 61
        Me.Traye_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Traye_250
        '
        Me.Traye_250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traye_250.Location = New System.Drawing.Point(467, 196)
        Me.Traye_250.Name = "Traye_250"
        Me.Traye_250.Size = New System.Drawing.Size(47, 22)
        Me.Traye_250.TabIndex = 66
        Me.Traye_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Traye_200
        '
        Me.Traye_200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traye_200.Location = New System.Drawing.Point(401, 196)
        Me.Traye_200.Name = "Traye_200"
        Me.Traye_200.Size = New System.Drawing.Size(47, 22)
        Me.Traye_200.TabIndex = 65
        Me.Traye_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Traye_150
        '
        Me.Traye_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traye_150.Location = New System.Drawing.Point(337, 196)
        Me.Traye_150.Name = "Traye_150"
        Me.Traye_150.Size = New System.Drawing.Size(47, 22)
        Me.Traye_150.TabIndex = 64
        Me.Traye_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Traye_100
        '
        Me.Traye_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traye_100.Location = New System.Drawing.Point(274, 196)
        Me.Traye_100.Name = "Traye_100"
        Me.Traye_100.Size = New System.Drawing.Size(47, 22)
        Me.Traye_100.TabIndex = 63
        Me.Traye_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Traye_50
        '
        Me.Traye_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traye_50.Location = New System.Drawing.Point(210, 196)
        Me.Traye_50.Name = "Traye_50"
        Me.Traye_50.Size = New System.Drawing.Size(47, 22)
        Me.Traye_50.TabIndex = 62
        Me.Traye_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Traye_0
        '
        Me.Traye_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Traye_0.Location = New System.Drawing.Point(154, 196)
        Me.Traye_0.Name = "Traye_0"
        Me.Traye_0.Size = New System.Drawing.Size(47, 22)
        Me.Traye_0.TabIndex = 60
        Me.Traye_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ener_300
        '
        Me.Ener_300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ener_300.Location = New System.Drawing.Point(525, 166)
        Me.Ener_300.Name = "Ener_300"
        Me.Ener_300.Size = New System.Drawing.Size(47, 22)
        Me.Ener_300.TabIndex = 54
        Me.Ener_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velo_300
        '
        Me.Velo_300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velo_300.Location = New System.Drawing.Point(525, 140)
        Me.Velo_300.Name = "Velo_300"
        Me.Velo_300.Size = New System.Drawing.Size(47, 22)
        Me.Velo_300.TabIndex = 48
        Me.Velo_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ener_250
        '
        Me.Ener_250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ener_250.Location = New System.Drawing.Point(467, 166)
        Me.Ener_250.Name = "Ener_250"
        Me.Ener_250.Size = New System.Drawing.Size(47, 22)
        Me.Ener_250.TabIndex = 59
        Me.Ener_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velo_250
        '
        Me.Velo_250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velo_250.Location = New System.Drawing.Point(467, 140)
        Me.Velo_250.Name = "Velo_250"
        Me.Velo_250.Size = New System.Drawing.Size(47, 22)
        Me.Velo_250.TabIndex = 52
        Me.Velo_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ener_200
        '
        Me.Ener_200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ener_200.Location = New System.Drawing.Point(401, 166)
        Me.Ener_200.Name = "Ener_200"
        Me.Ener_200.Size = New System.Drawing.Size(47, 22)
        Me.Ener_200.TabIndex = 58
        Me.Ener_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velo_200
        '
        Me.Velo_200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velo_200.Location = New System.Drawing.Point(401, 140)
        Me.Velo_200.Name = "Velo_200"
        Me.Velo_200.Size = New System.Drawing.Size(47, 22)
        Me.Velo_200.TabIndex = 51
        Me.Velo_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ener_150
        '
        Me.Ener_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ener_150.Location = New System.Drawing.Point(337, 166)
        Me.Ener_150.Name = "Ener_150"
        Me.Ener_150.Size = New System.Drawing.Size(47, 22)
        Me.Ener_150.TabIndex = 57
        Me.Ener_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velo_150
        '
        Me.Velo_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velo_150.Location = New System.Drawing.Point(337, 140)
        Me.Velo_150.Name = "Velo_150"
        Me.Velo_150.Size = New System.Drawing.Size(47, 22)
        Me.Velo_150.TabIndex = 50
        Me.Velo_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ener_100
        '
        Me.Ener_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ener_100.Location = New System.Drawing.Point(274, 166)
        Me.Ener_100.Name = "Ener_100"
        Me.Ener_100.Size = New System.Drawing.Size(47, 22)
        Me.Ener_100.TabIndex = 56
        Me.Ener_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velo_100
        '
        Me.Velo_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velo_100.Location = New System.Drawing.Point(274, 140)
        Me.Velo_100.Name = "Velo_100"
        Me.Velo_100.Size = New System.Drawing.Size(47, 22)
        Me.Velo_100.TabIndex = 49
        Me.Velo_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ener_50
        '
        Me.Ener_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ener_50.Location = New System.Drawing.Point(210, 166)
        Me.Ener_50.Name = "Ener_50"
        Me.Ener_50.Size = New System.Drawing.Size(47, 22)
        Me.Ener_50.TabIndex = 55
        Me.Ener_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velo_50
        '
        Me.Velo_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velo_50.Location = New System.Drawing.Point(210, 140)
        Me.Velo_50.Name = "Velo_50"
        Me.Velo_50.Size = New System.Drawing.Size(47, 22)
        Me.Velo_50.TabIndex = 47
        Me.Velo_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ener_0
        '
        Me.Ener_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ener_0.Location = New System.Drawing.Point(154, 166)
        Me.Ener_0.Name = "Ener_0"
        Me.Ener_0.Size = New System.Drawing.Size(47, 22)
        Me.Ener_0.TabIndex = 53
        Me.Ener_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velo_0
        '
        Me.Velo_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velo_0.Location = New System.Drawing.Point(154, 140)
        Me.Velo_0.Name = "Velo_0"
        Me.Velo_0.Size = New System.Drawing.Size(47, 22)
        Me.Velo_0.TabIndex = 46
        Me.Velo_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 202)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(154, 19)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Trayectoria (cm):"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 172)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(154, 19)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "Energía (julios):"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 141)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 19)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Velocidad (m/seg):"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(133, 13)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "Distancia:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(536, 116)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 13)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "300 "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(478, 116)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 13)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "250 "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(412, 116)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 13)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "200 "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(348, 116)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 13)
        Me.Label23.TabIndex = 38
        Me.Label23.Text = "150 "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(285, 116)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 13)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "100 "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(227, 116)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 13)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "50 "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(177, 116)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 13)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "0 "
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(649, 426)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "VOLVER"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(1105, 420)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(141, 28)
        Me.Label27.TabIndex = 200
        Me.Label27.Text = "J. Pérez Ruiz 2013"
        '
        'DibujoTrayectoria
        '
        Me.DibujoTrayectoria.BackColor = System.Drawing.Color.Lime
        Me.DibujoTrayectoria.Location = New System.Drawing.Point(86, 338)
        Me.DibujoTrayectoria.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DibujoTrayectoria.Name = "DibujoTrayectoria"
        Me.DibujoTrayectoria.Size = New System.Drawing.Size(1099, 57)
        Me.DibujoTrayectoria.TabIndex = 280
        Me.DibujoTrayectoria.TabStop = False
        '
        'Grafico
        '
        Me.Grafico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grafico.Location = New System.Drawing.Point(499, 426)
        Me.Grafico.Name = "Grafico"
        Me.Grafico.Size = New System.Drawing.Size(83, 26)
        Me.Grafico.TabIndex = 281
        Me.Grafico.Text = "GRÁFICO"
        Me.Grafico.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(250, 398)
        Me.Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 21)
        Me.Label30.TabIndex = 283
        Me.Label30.Text = "50"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(418, 398)
        Me.Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 21)
        Me.Label31.TabIndex = 284
        Me.Label31.Text = "100"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(597, 398)
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 21)
        Me.Label32.TabIndex = 285
        Me.Label32.Text = "150"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(776, 398)
        Me.Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 21)
        Me.Label33.TabIndex = 286
        Me.Label33.Text = "200"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(954, 398)
        Me.Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 21)
        Me.Label34.TabIndex = 287
        Me.Label34.Text = "250"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(1147, 398)
        Me.Label35.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 21)
        Me.Label35.TabIndex = 288
        Me.Label35.Text = "300"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(83, 398)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 21)
        Me.Label36.TabIndex = 282
        Me.Label36.Text = "0 "
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(84, 319)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(335, 16)
        Me.Label37.TabIndex = 37
        Me.Label37.Text = "EN ROJO TRAYECTORIA PRIMER CARTUCHO"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(836, 319)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(349, 16)
        Me.Label38.TabIndex = 71
        Me.Label38.Text = "EN AZUL TRAYECTORIA SEGUNDO CARTUCHO"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(441, 319)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(374, 16)
        Me.Label39.TabIndex = 289
        Me.Label39.Text = "GRUESO DEL TRAZO EN FUNCIÓN DE LA ENERGÍA"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(9, 356)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 16)
        Me.Label40.TabIndex = 290
        Me.Label40.Text = "VISUAL ->"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(194, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "0 "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(244, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "50 "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(302, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "100 "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(365, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "150 "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(429, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "200 "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(495, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "250 "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(553, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "300 "
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(23, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Distancia:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 142)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(154, 19)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Velocidad (m/seg):"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(23, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(154, 19)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Energía (julios):"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(23, 199)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(154, 19)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Trayectoria (cm):"
        '
        'Vel_0
        '
        Me.Vel_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vel_0.Location = New System.Drawing.Point(171, 141)
        Me.Vel_0.Name = "Vel_0"
        Me.Vel_0.Size = New System.Drawing.Size(47, 22)
        Me.Vel_0.TabIndex = 13
        Me.Vel_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia_0
        '
        Me.Energia_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energia_0.Location = New System.Drawing.Point(171, 169)
        Me.Energia_0.Name = "Energia_0"
        Me.Energia_0.Size = New System.Drawing.Size(47, 22)
        Me.Energia_0.TabIndex = 19
        Me.Energia_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel_50
        '
        Me.Vel_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vel_50.Location = New System.Drawing.Point(227, 141)
        Me.Vel_50.Name = "Vel_50"
        Me.Vel_50.Size = New System.Drawing.Size(47, 22)
        Me.Vel_50.TabIndex = 14
        Me.Vel_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia_50
        '
        Me.Energia_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energia_50.Location = New System.Drawing.Point(227, 169)
        Me.Energia_50.Name = "Energia_50"
        Me.Energia_50.Size = New System.Drawing.Size(47, 22)
        Me.Energia_50.TabIndex = 21
        Me.Energia_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel_100
        '
        Me.Vel_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vel_100.Location = New System.Drawing.Point(291, 141)
        Me.Vel_100.Name = "Vel_100"
        Me.Vel_100.Size = New System.Drawing.Size(47, 22)
        Me.Vel_100.TabIndex = 15
        Me.Vel_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia_100
        '
        Me.Energia_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energia_100.Location = New System.Drawing.Point(291, 169)
        Me.Energia_100.Name = "Energia_100"
        Me.Energia_100.Size = New System.Drawing.Size(47, 22)
        Me.Energia_100.TabIndex = 22
        Me.Energia_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel_150
        '
        Me.Vel_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vel_150.Location = New System.Drawing.Point(354, 141)
        Me.Vel_150.Name = "Vel_150"
        Me.Vel_150.Size = New System.Drawing.Size(47, 22)
        Me.Vel_150.TabIndex = 16
        Me.Vel_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia_150
        '
        Me.Energia_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energia_150.Location = New System.Drawing.Point(354, 169)
        Me.Energia_150.Name = "Energia_150"
        Me.Energia_150.Size = New System.Drawing.Size(47, 22)
        Me.Energia_150.TabIndex = 23
        Me.Energia_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel_200
        '
        Me.Vel_200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vel_200.Location = New System.Drawing.Point(418, 141)
        Me.Vel_200.Name = "Vel_200"
        Me.Vel_200.Size = New System.Drawing.Size(47, 22)
        Me.Vel_200.TabIndex = 17
        Me.Vel_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia_200
        '
        Me.Energia_200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energia_200.Location = New System.Drawing.Point(418, 169)
        Me.Energia_200.Name = "Energia_200"
        Me.Energia_200.Size = New System.Drawing.Size(47, 22)
        Me.Energia_200.TabIndex = 24
        Me.Energia_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel_250
        '
        Me.Vel_250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vel_250.Location = New System.Drawing.Point(484, 141)
        Me.Vel_250.Name = "Vel_250"
        Me.Vel_250.Size = New System.Drawing.Size(47, 22)
        Me.Vel_250.TabIndex = 18
        Me.Vel_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia_250
        '
        Me.Energia_250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energia_250.Location = New System.Drawing.Point(484, 169)
        Me.Energia_250.Name = "Energia_250"
        Me.Energia_250.Size = New System.Drawing.Size(47, 22)
        Me.Energia_250.TabIndex = 25
        Me.Energia_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel_300
        '
        Me.Vel_300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vel_300.Location = New System.Drawing.Point(542, 141)
        Me.Vel_300.Name = "Vel_300"
        Me.Vel_300.Size = New System.Drawing.Size(47, 22)
        Me.Vel_300.TabIndex = 14
        Me.Vel_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Energia_300
        '
        Me.Energia_300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Energia_300.Location = New System.Drawing.Point(542, 169)
        Me.Energia_300.Name = "Energia_300"
        Me.Energia_300.Size = New System.Drawing.Size(47, 22)
        Me.Energia_300.TabIndex = 20
        Me.Energia_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tray_0
        '
        Me.Tray_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tray_0.Location = New System.Drawing.Point(171, 199)
        Me.Tray_0.Name = "Tray_0"
        Me.Tray_0.Size = New System.Drawing.Size(47, 22)
        Me.Tray_0.TabIndex = 26
        Me.Tray_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tray_50
        '
        Me.Tray_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tray_50.Location = New System.Drawing.Point(227, 199)
        Me.Tray_50.Name = "Tray_50"
        Me.Tray_50.Size = New System.Drawing.Size(47, 22)
        Me.Tray_50.TabIndex = 28
        Me.Tray_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tray_100
        '
        Me.Tray_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tray_100.Location = New System.Drawing.Point(291, 199)
        Me.Tray_100.Name = "Tray_100"
        Me.Tray_100.Size = New System.Drawing.Size(47, 22)
        Me.Tray_100.TabIndex = 29
        Me.Tray_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tray_150
        '
        Me.Tray_150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tray_150.Location = New System.Drawing.Point(354, 199)
        Me.Tray_150.Name = "Tray_150"
        Me.Tray_150.Size = New System.Drawing.Size(47, 22)
        Me.Tray_150.TabIndex = 30
        Me.Tray_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tray_200
        '
        Me.Tray_200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tray_200.Location = New System.Drawing.Point(418, 199)
        Me.Tray_200.Name = "Tray_200"
        Me.Tray_200.Size = New System.Drawing.Size(47, 22)
        Me.Tray_200.TabIndex = 31
        Me.Tray_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tray_250
        '
        Me.Tray_250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tray_250.Location = New System.Drawing.Point(484, 199)
        Me.Tray_250.Name = "Tray_250"
        Me.Tray_250.Size = New System.Drawing.Size(47, 22)
        Me.Tray_250.TabIndex = 32
        Me.Tray_250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tray_300
        '
        Me.Tray_300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tray_300.Location = New System.Drawing.Point(542, 199)
        Me.Tray_300.Name = "Tray_300"
        Me.Tray_300.Size = New System.Drawing.Size(47, 22)
        Me.Tray_300.TabIndex = 27
        Me.Tray_300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(23, 233)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(154, 19)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Coeficiente Balístico:"
        '
        'Coefic
        '
        Me.Coefic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coefic.Location = New System.Drawing.Point(197, 227)
        Me.Coefic.Name = "Coefic"
        Me.Coefic.Size = New System.Drawing.Size(77, 22)
        Me.Coefic.TabIndex = 34
        Me.Coefic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(302, 233)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(154, 19)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Densidad seccional:"
        '
        'Densidad1
        '
        Me.Densidad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Densidad1.Location = New System.Drawing.Point(484, 227)
        Me.Densidad1.Name = "Densidad1"
        Me.Densidad1.Size = New System.Drawing.Size(47, 22)
        Me.Densidad1.TabIndex = 36
        Me.Densidad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CAÑON1)
        Me.GroupBox1.Controls.Add(Me.PESO1)
        Me.GroupBox1.Controls.Add(Me.CALIBRE)
        Me.GroupBox1.Controls.Add(Me.TITULO1)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Marca)
        Me.GroupBox1.Controls.Add(Me.Densidad1)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Coefic)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Tray_300)
        Me.GroupBox1.Controls.Add(Me.Tray_250)
        Me.GroupBox1.Controls.Add(Me.Tray_200)
        Me.GroupBox1.Controls.Add(Me.Tray_150)
        Me.GroupBox1.Controls.Add(Me.Tray_100)
        Me.GroupBox1.Controls.Add(Me.Tray_50)
        Me.GroupBox1.Controls.Add(Me.Tray_0)
        Me.GroupBox1.Controls.Add(Me.Energia_300)
        Me.GroupBox1.Controls.Add(Me.Vel_300)
        Me.GroupBox1.Controls.Add(Me.Energia_250)
        Me.GroupBox1.Controls.Add(Me.Vel_250)
        Me.GroupBox1.Controls.Add(Me.Energia_200)
        Me.GroupBox1.Controls.Add(Me.Vel_200)
        Me.GroupBox1.Controls.Add(Me.Energia_150)
        Me.GroupBox1.Controls.Add(Me.Vel_150)
        Me.GroupBox1.Controls.Add(Me.Energia_100)
        Me.GroupBox1.Controls.Add(Me.Vel_100)
        Me.GroupBox1.Controls.Add(Me.Energia_50)
        Me.GroupBox1.Controls.Add(Me.Vel_50)
        Me.GroupBox1.Controls.Add(Me.Energia_0)
        Me.GroupBox1.Controls.Add(Me.Vel_0)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(610, 281)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PRIMER CARTUCHO"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(440, 53)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(73, 13)
        Me.Label68.TabIndex = 333
        Me.Label68.Text = "CAÑÓN (mm):"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(8, 51)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 15)
        Me.Label46.TabIndex = 332
        Me.Label46.Text = "Calibre en pulgadas:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(236, 49)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 331
        Me.Label1.Text = "Peso (GRAINS):"
        '
        'Marca
        '
        Me.Marca.AutoSize = True
        Me.Marca.BackColor = System.Drawing.Color.Transparent
        Me.Marca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marca.ForeColor = System.Drawing.Color.Black
        Me.Marca.Location = New System.Drawing.Point(8, 25)
        Me.Marca.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Marca.Name = "Marca"
        Me.Marca.Size = New System.Drawing.Size(202, 15)
        Me.Marca.TabIndex = 330
        Me.Marca.Text = "MARCA-CARTUCHO-TIPO DE BALA"
        '
        'TITULO1
        '
        Me.TITULO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITULO1.Location = New System.Drawing.Point(227, 18)
        Me.TITULO1.Name = "TITULO1"
        Me.TITULO1.Size = New System.Drawing.Size(362, 22)
        Me.TITULO1.TabIndex = 334
        Me.TITULO1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CALIBRE
        '
        Me.CALIBRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALIBRE.Location = New System.Drawing.Point(134, 46)
        Me.CALIBRE.Name = "CALIBRE"
        Me.CALIBRE.Size = New System.Drawing.Size(84, 22)
        Me.CALIBRE.TabIndex = 335
        Me.CALIBRE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PESO1
        '
        Me.PESO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PESO1.Location = New System.Drawing.Point(336, 46)
        Me.PESO1.Name = "PESO1"
        Me.PESO1.Size = New System.Drawing.Size(77, 22)
        Me.PESO1.TabIndex = 336
        Me.PESO1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAÑON1
        '
        Me.CAÑON1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAÑON1.Location = New System.Drawing.Point(512, 48)
        Me.CAÑON1.Name = "CAÑON1"
        Me.CAÑON1.Size = New System.Drawing.Size(77, 22)
        Me.CAÑON1.TabIndex = 337
        Me.CAÑON1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CAÑON2
        '
        Me.CAÑON2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAÑON2.Location = New System.Drawing.Point(510, 48)
        Me.CAÑON2.Name = "CAÑON2"
        Me.CAÑON2.Size = New System.Drawing.Size(77, 22)
        Me.CAÑON2.TabIndex = 345
        Me.CAÑON2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PESO2
        '
        Me.PESO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PESO2.Location = New System.Drawing.Point(334, 46)
        Me.PESO2.Name = "PESO2"
        Me.PESO2.Size = New System.Drawing.Size(77, 22)
        Me.PESO2.TabIndex = 344
        Me.PESO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CALIBRE2
        '
        Me.CALIBRE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALIBRE2.Location = New System.Drawing.Point(132, 46)
        Me.CALIBRE2.Name = "CALIBRE2"
        Me.CALIBRE2.Size = New System.Drawing.Size(84, 22)
        Me.CALIBRE2.TabIndex = 343
        Me.CALIBRE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TITULO2
        '
        Me.TITULO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITULO2.Location = New System.Drawing.Point(225, 18)
        Me.TITULO2.Name = "TITULO2"
        Me.TITULO2.Size = New System.Drawing.Size(362, 22)
        Me.TITULO2.TabIndex = 342
        Me.TITULO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(438, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 341
        Me.Label2.Text = "CAÑÓN (mm):"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 51)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 15)
        Me.Label41.TabIndex = 340
        Me.Label41.Text = "Calibre en pulgadas:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(234, 49)
        Me.Label42.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(94, 15)
        Me.Label42.TabIndex = 339
        Me.Label42.Text = "Peso (GRAINS):"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(6, 25)
        Me.Label43.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(202, 15)
        Me.Label43.TabIndex = 338
        Me.Label43.Text = "MARCA-CARTUCHO-TIPO DE BALA"
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1254, 455)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Grafico)
        Me.Controls.Add(Me.DibujoTrayectoria)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comparación de Cartuchos"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DibujoTrayectoria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Coeficiente As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Traye_300 As System.Windows.Forms.TextBox
    Friend WithEvents Traye_250 As System.Windows.Forms.TextBox
    Friend WithEvents Traye_200 As System.Windows.Forms.TextBox
    Friend WithEvents Traye_150 As System.Windows.Forms.TextBox
    Friend WithEvents Traye_100 As System.Windows.Forms.TextBox
    Friend WithEvents Traye_50 As System.Windows.Forms.TextBox
    Friend WithEvents Traye_0 As System.Windows.Forms.TextBox
    Friend WithEvents Ener_300 As System.Windows.Forms.TextBox
    Friend WithEvents Velo_300 As System.Windows.Forms.TextBox
    Friend WithEvents Ener_250 As System.Windows.Forms.TextBox
    Friend WithEvents Velo_250 As System.Windows.Forms.TextBox
    Friend WithEvents Ener_200 As System.Windows.Forms.TextBox
    Friend WithEvents Velo_200 As System.Windows.Forms.TextBox
    Friend WithEvents Ener_150 As System.Windows.Forms.TextBox
    Friend WithEvents Velo_150 As System.Windows.Forms.TextBox
    Friend WithEvents Ener_100 As System.Windows.Forms.TextBox
    Friend WithEvents Velo_100 As System.Windows.Forms.TextBox
    Friend WithEvents Ener_50 As System.Windows.Forms.TextBox
    Friend WithEvents Velo_50 As System.Windows.Forms.TextBox
    Friend WithEvents Ener_0 As System.Windows.Forms.TextBox
    Friend WithEvents Velo_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Densidad2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents DibujoTrayectoria As System.Windows.Forms.PictureBox
    Friend WithEvents Grafico As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Vel_0 As System.Windows.Forms.TextBox
    Friend WithEvents Energia_0 As System.Windows.Forms.TextBox
    Friend WithEvents Vel_50 As System.Windows.Forms.TextBox
    Friend WithEvents Energia_50 As System.Windows.Forms.TextBox
    Friend WithEvents Vel_100 As System.Windows.Forms.TextBox
    Friend WithEvents Energia_100 As System.Windows.Forms.TextBox
    Friend WithEvents Vel_150 As System.Windows.Forms.TextBox
    Friend WithEvents Energia_150 As System.Windows.Forms.TextBox
    Friend WithEvents Vel_200 As System.Windows.Forms.TextBox
    Friend WithEvents Energia_200 As System.Windows.Forms.TextBox
    Friend WithEvents Vel_250 As System.Windows.Forms.TextBox
    Friend WithEvents Energia_250 As System.Windows.Forms.TextBox
    Friend WithEvents Vel_300 As System.Windows.Forms.TextBox
    Friend WithEvents Energia_300 As System.Windows.Forms.TextBox
    Friend WithEvents Tray_0 As System.Windows.Forms.TextBox
    Friend WithEvents Tray_50 As System.Windows.Forms.TextBox
    Friend WithEvents Tray_100 As System.Windows.Forms.TextBox
    Friend WithEvents Tray_150 As System.Windows.Forms.TextBox
    Friend WithEvents Tray_200 As System.Windows.Forms.TextBox
    Friend WithEvents Tray_250 As System.Windows.Forms.TextBox
    Friend WithEvents Tray_300 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Coefic As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Densidad1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Marca As System.Windows.Forms.Label
    Friend WithEvents TITULO1 As System.Windows.Forms.TextBox
    Friend WithEvents CALIBRE As System.Windows.Forms.TextBox
    Friend WithEvents PESO1 As System.Windows.Forms.TextBox
    Friend WithEvents CAÑON1 As System.Windows.Forms.TextBox
    Friend WithEvents CAÑON2 As System.Windows.Forms.TextBox
    Friend WithEvents PESO2 As System.Windows.Forms.TextBox
    Friend WithEvents CALIBRE2 As System.Windows.Forms.TextBox
    Friend WithEvents TITULO2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
End Class
