<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form esreemplaza a Dispose para limpiar la lista de componentes.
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
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.VOLVER = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.MOAS = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.MOAS50 = New System.Windows.Forms.TextBox
        Me.MOAS100 = New System.Windows.Forms.TextBox
        Me.MOAS200 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Gramos = New System.Windows.Forms.TextBox
        Me.Granos = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.kilo = New System.Windows.Forms.TextBox
        Me.Libras2 = New System.Windows.Forms.TextBox
        Me.metros = New System.Windows.Forms.TextBox
        Me.pies2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.yardas2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.pulgadas = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.julios = New System.Windows.Forms.TextBox
        Me.libraspie = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ms = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Km = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.piesseg = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CELSIUS = New System.Windows.Forms.TextBox
        Me.FAHRENHEIT = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(37, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(361, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "LONGITUD"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(37, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(361, 16)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "PESO"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(36, 223)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(362, 16)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "ENERGÍA"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(36, 294)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(371, 16)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "VELOCIDAD"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VOLVER
        '
        Me.VOLVER.Location = New System.Drawing.Point(311, 411)
        Me.VOLVER.Name = "VOLVER"
        Me.VOLVER.Size = New System.Drawing.Size(113, 33)
        Me.VOLVER.TabIndex = 60
        Me.VOLVER.Text = "VOLVER"
        Me.VOLVER.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(100, -1)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(254, 13)
        Me.Label37.TabIndex = 69
        Me.Label37.Text = "Conversión de Unidades utilizadas en la Calculadora"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(40, 363)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(359, 16)
        Me.Label38.TabIndex = 70
        Me.Label38.Text = "TEMPERATURA"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(36, 151)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(362, 16)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = "ÁNGULOS"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(39, 167)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 16)
        Me.Label44.TabIndex = 80
        Me.Label44.Text = "MOAS"
        '
        'MOAS
        '
        Me.MOAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOAS.Location = New System.Drawing.Point(40, 187)
        Me.MOAS.Name = "MOAS"
        Me.MOAS.Size = New System.Drawing.Size(46, 22)
        Me.MOAS.TabIndex = 81
        Me.MOAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(102, 168)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(33, 16)
        Me.Label45.TabIndex = 82
        Me.Label45.Text = "a 50"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(179, 167)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 16)
        Me.Label46.TabIndex = 83
        Me.Label46.Text = "a 100"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(275, 167)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 16)
        Me.Label47.TabIndex = 84
        Me.Label47.Text = "a 200"
        '
        'MOAS50
        '
        Me.MOAS50.Enabled = False
        Me.MOAS50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOAS50.Location = New System.Drawing.Point(102, 187)
        Me.MOAS50.Name = "MOAS50"
        Me.MOAS50.Size = New System.Drawing.Size(45, 22)
        Me.MOAS50.TabIndex = 85
        Me.MOAS50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MOAS100
        '
        Me.MOAS100.Enabled = False
        Me.MOAS100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOAS100.Location = New System.Drawing.Point(182, 189)
        Me.MOAS100.Name = "MOAS100"
        Me.MOAS100.Size = New System.Drawing.Size(48, 22)
        Me.MOAS100.TabIndex = 86
        Me.MOAS100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MOAS200
        '
        Me.MOAS200.Enabled = False
        Me.MOAS200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOAS200.Location = New System.Drawing.Point(278, 189)
        Me.MOAS200.Name = "MOAS200"
        Me.MOAS200.Size = New System.Drawing.Size(49, 22)
        Me.MOAS200.TabIndex = 87
        Me.MOAS200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(147, 190)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(26, 16)
        Me.Label48.TabIndex = 88
        Me.Label48.Text = "cm"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(234, 190)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(26, 16)
        Me.Label49.TabIndex = 89
        Me.Label49.Text = "cm"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(333, 190)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 16)
        Me.Label50.TabIndex = 90
        Me.Label50.Text = "cm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(39, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(54, 16)
        Me.Label52.TabIndex = 92
        Me.Label52.Text = "gramos"
        '
        'Gramos
        '
        Me.Gramos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gramos.Location = New System.Drawing.Point(39, 47)
        Me.Gramos.Name = "Gramos"
        Me.Gramos.Size = New System.Drawing.Size(65, 22)
        Me.Gramos.TabIndex = 93
        Me.Gramos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Granos
        '
        Me.Granos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Granos.Location = New System.Drawing.Point(122, 47)
        Me.Granos.Name = "Granos"
        Me.Granos.Size = New System.Drawing.Size(65, 22)
        Me.Granos.TabIndex = 94
        Me.Granos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(129, 28)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(47, 16)
        Me.Label53.TabIndex = 95
        Me.Label53.Text = "Grains"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(221, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 16)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Kg."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(297, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "Libras"
        '
        'kilo
        '
        Me.kilo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kilo.Location = New System.Drawing.Point(206, 47)
        Me.kilo.Name = "kilo"
        Me.kilo.Size = New System.Drawing.Size(65, 22)
        Me.kilo.TabIndex = 98
        Me.kilo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Libras2
        '
        Me.Libras2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Libras2.Location = New System.Drawing.Point(290, 47)
        Me.Libras2.Name = "Libras2"
        Me.Libras2.Size = New System.Drawing.Size(65, 22)
        Me.Libras2.TabIndex = 99
        Me.Libras2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'metros
        '
        Me.metros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.metros.Location = New System.Drawing.Point(40, 116)
        Me.metros.Name = "metros"
        Me.metros.Size = New System.Drawing.Size(65, 22)
        Me.metros.TabIndex = 100
        Me.metros.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pies2
        '
        Me.pies2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pies2.Location = New System.Drawing.Point(290, 116)
        Me.pies2.Name = "pies2"
        Me.pies2.Size = New System.Drawing.Size(65, 22)
        Me.pies2.TabIndex = 101
        Me.pies2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "metros"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(308, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 16)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "pies"
        '
        'yardas2
        '
        Me.yardas2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yardas2.Location = New System.Drawing.Point(122, 116)
        Me.yardas2.Name = "yardas2"
        Me.yardas2.Size = New System.Drawing.Size(65, 22)
        Me.yardas2.TabIndex = 104
        Me.yardas2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(129, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 16)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = "yardas"
        '
        'pulgadas
        '
        Me.pulgadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pulgadas.Location = New System.Drawing.Point(206, 116)
        Me.pulgadas.Name = "pulgadas"
        Me.pulgadas.Size = New System.Drawing.Size(65, 22)
        Me.pulgadas.TabIndex = 106
        Me.pulgadas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(206, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 16)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "pulgadas"
        '
        'julios
        '
        Me.julios.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.julios.Location = New System.Drawing.Point(39, 258)
        Me.julios.Name = "julios"
        Me.julios.Size = New System.Drawing.Size(65, 22)
        Me.julios.TabIndex = 108
        Me.julios.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'libraspie
        '
        Me.libraspie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.libraspie.Location = New System.Drawing.Point(138, 258)
        Me.libraspie.Name = "libraspie"
        Me.libraspie.Size = New System.Drawing.Size(65, 22)
        Me.libraspie.TabIndex = 109
        Me.libraspie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(39, 239)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 16)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "Julios"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(136, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 16)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "Libras pie"
        '
        'ms
        '
        Me.ms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ms.Location = New System.Drawing.Point(136, 329)
        Me.ms.Name = "ms"
        Me.ms.Size = New System.Drawing.Size(65, 22)
        Me.ms.TabIndex = 112
        Me.ms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(157, 310)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 16)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "m/s"
        '
        'Km
        '
        Me.Km.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Km.Location = New System.Drawing.Point(43, 329)
        Me.Km.Name = "Km"
        Me.Km.Size = New System.Drawing.Size(65, 22)
        Me.Km.TabIndex = 114
        Me.Km.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(47, 310)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 16)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = "Km/h"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(226, 310)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 16)
        Me.Label11.TabIndex = 116
        Me.Label11.Text = "pies/seg."
        '
        'piesseg
        '
        Me.piesseg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.piesseg.Location = New System.Drawing.Point(225, 329)
        Me.piesseg.Name = "piesseg"
        Me.piesseg.Size = New System.Drawing.Size(65, 22)
        Me.piesseg.TabIndex = 117
        Me.piesseg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(40, 392)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 118
        Me.Label12.Text = "º CELSIUS"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(159, 392)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 16)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "º FAHRENHEIT"
        '
        'CELSIUS
        '
        Me.CELSIUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CELSIUS.Location = New System.Drawing.Point(43, 411)
        Me.CELSIUS.Name = "CELSIUS"
        Me.CELSIUS.Size = New System.Drawing.Size(65, 22)
        Me.CELSIUS.TabIndex = 120
        Me.CELSIUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FAHRENHEIT
        '
        Me.FAHRENHEIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAHRENHEIT.Location = New System.Drawing.Point(162, 411)
        Me.FAHRENHEIT.Name = "FAHRENHEIT"
        Me.FAHRENHEIT.Size = New System.Drawing.Size(65, 22)
        Me.FAHRENHEIT.TabIndex = 121
        Me.FAHRENHEIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(130, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 16)
        Me.Label17.TabIndex = 122
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(221, 168)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 16)
        Me.Label18.TabIndex = 123
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(316, 167)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 16)
        Me.Label19.TabIndex = 124
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 465)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.FAHRENHEIT)
        Me.Controls.Add(Me.CELSIUS)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.piesseg)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Km)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ms)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.libraspie)
        Me.Controls.Add(Me.julios)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pulgadas)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.yardas2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pies2)
        Me.Controls.Add(Me.metros)
        Me.Controls.Add(Me.Libras2)
        Me.Controls.Add(Me.kilo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Granos)
        Me.Controls.Add(Me.Gramos)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.MOAS200)
        Me.Controls.Add(Me.MOAS100)
        Me.Controls.Add(Me.MOAS50)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.MOAS)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.VOLVER)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Name = "Form5"
        Me.Text = "Balística de Montería"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents VOLVER As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents MOAS As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents MOAS50 As System.Windows.Forms.TextBox
    Friend WithEvents MOAS100 As System.Windows.Forms.TextBox
    Friend WithEvents MOAS200 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Gramos As System.Windows.Forms.TextBox
    Friend WithEvents Granos As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents kilo As System.Windows.Forms.TextBox
    Friend WithEvents Libras2 As System.Windows.Forms.TextBox
    Friend WithEvents metros As System.Windows.Forms.TextBox
    Friend WithEvents pies2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents yardas2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pulgadas As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents julios As System.Windows.Forms.TextBox
    Friend WithEvents libraspie As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ms As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Km As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents piesseg As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CELSIUS As System.Windows.Forms.TextBox
    Friend WithEvents FAHRENHEIT As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
