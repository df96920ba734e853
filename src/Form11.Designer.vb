<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
        Me.Etiqueta1er0 = New System.Windows.Forms.Label()
        Me.Alt50 = New System.Windows.Forms.TextBox()
        Me.Alt100 = New System.Windows.Forms.TextBox()
        Me.Alt150 = New System.Windows.Forms.TextBox()
        Me.Alt200 = New System.Windows.Forms.TextBox()
        Me.Alt250 = New System.Windows.Forms.TextBox()
        Me.Alt300 = New System.Windows.Forms.TextBox()
        Me.Calibre = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CBalistico = New System.Windows.Forms.TextBox()
        Me.CoefBal = New System.Windows.Forms.Label()
        Me.AltVisor = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MasaGrains = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Gramos = New System.Windows.Forms.TextBox()
        Me.MasaG = New System.Windows.Forms.Label()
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
        Me.GRABAR = New System.Windows.Forms.Button()
        Me.SALIR = New System.Windows.Forms.Button()
        Me.Ident = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Etiqueta1er0
        '
        Me.Etiqueta1er0.AutoSize = True
        Me.Etiqueta1er0.BackColor = System.Drawing.SystemColors.Window
        Me.Etiqueta1er0.Location = New System.Drawing.Point(48, 222)
        Me.Etiqueta1er0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Etiqueta1er0.Name = "Etiqueta1er0"
        Me.Etiqueta1er0.Size = New System.Drawing.Size(93, 13)
        Me.Etiqueta1er0.TabIndex = 309
        Me.Etiqueta1er0.Text = "ELEVACIÓN  (cm)"
        '
        'Alt50
        '
        Me.Alt50.BackColor = System.Drawing.SystemColors.Window
        Me.Alt50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alt50.Location = New System.Drawing.Point(248, 214)
        Me.Alt50.Margin = New System.Windows.Forms.Padding(4)
        Me.Alt50.Name = "Alt50"
        Me.Alt50.Size = New System.Drawing.Size(55, 22)
        Me.Alt50.TabIndex = 308
        Me.Alt50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt100
        '
        Me.Alt100.BackColor = System.Drawing.SystemColors.Window
        Me.Alt100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alt100.Location = New System.Drawing.Point(310, 213)
        Me.Alt100.Margin = New System.Windows.Forms.Padding(4)
        Me.Alt100.Name = "Alt100"
        Me.Alt100.Size = New System.Drawing.Size(55, 22)
        Me.Alt100.TabIndex = 310
        Me.Alt100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt150
        '
        Me.Alt150.BackColor = System.Drawing.SystemColors.Window
        Me.Alt150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alt150.Location = New System.Drawing.Point(370, 214)
        Me.Alt150.Margin = New System.Windows.Forms.Padding(4)
        Me.Alt150.Name = "Alt150"
        Me.Alt150.Size = New System.Drawing.Size(55, 22)
        Me.Alt150.TabIndex = 311
        Me.Alt150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt200
        '
        Me.Alt200.BackColor = System.Drawing.SystemColors.Window
        Me.Alt200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alt200.Location = New System.Drawing.Point(433, 213)
        Me.Alt200.Margin = New System.Windows.Forms.Padding(4)
        Me.Alt200.Name = "Alt200"
        Me.Alt200.Size = New System.Drawing.Size(55, 22)
        Me.Alt200.TabIndex = 312
        Me.Alt200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt250
        '
        Me.Alt250.BackColor = System.Drawing.SystemColors.Window
        Me.Alt250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alt250.Location = New System.Drawing.Point(497, 213)
        Me.Alt250.Margin = New System.Windows.Forms.Padding(4)
        Me.Alt250.Name = "Alt250"
        Me.Alt250.Size = New System.Drawing.Size(55, 22)
        Me.Alt250.TabIndex = 313
        Me.Alt250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alt300
        '
        Me.Alt300.BackColor = System.Drawing.SystemColors.Window
        Me.Alt300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alt300.Location = New System.Drawing.Point(566, 213)
        Me.Alt300.Margin = New System.Windows.Forms.Padding(4)
        Me.Alt300.Name = "Alt300"
        Me.Alt300.Size = New System.Drawing.Size(54, 22)
        Me.Alt300.TabIndex = 314
        Me.Alt300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Calibre
        '
        Me.Calibre.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calibre.Location = New System.Drawing.Point(141, 113)
        Me.Calibre.Margin = New System.Windows.Forms.Padding(4)
        Me.Calibre.Name = "Calibre"
        Me.Calibre.Size = New System.Drawing.Size(65, 24)
        Me.Calibre.TabIndex = 307
        Me.Calibre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(48, 114)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 16)
        Me.Label46.TabIndex = 306
        Me.Label46.Text = "CALIBRE(in):"
        '
        'CBalistico
        '
        Me.CBalistico.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBalistico.Location = New System.Drawing.Point(566, 108)
        Me.CBalistico.Margin = New System.Windows.Forms.Padding(4)
        Me.CBalistico.Name = "CBalistico"
        Me.CBalistico.Size = New System.Drawing.Size(55, 24)
        Me.CBalistico.TabIndex = 305
        Me.CBalistico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CoefBal
        '
        Me.CoefBal.AutoSize = True
        Me.CoefBal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoefBal.Location = New System.Drawing.Point(434, 113)
        Me.CoefBal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CoefBal.Name = "CoefBal"
        Me.CoefBal.Size = New System.Drawing.Size(132, 16)
        Me.CoefBal.TabIndex = 304
        Me.CoefBal.Text = "Coeficiente Balístico:"
        '
        'AltVisor
        '
        Me.AltVisor.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltVisor.Location = New System.Drawing.Point(374, 110)
        Me.AltVisor.Margin = New System.Windows.Forms.Padding(4)
        Me.AltVisor.Name = "AltVisor"
        Me.AltVisor.Size = New System.Drawing.Size(52, 24)
        Me.AltVisor.TabIndex = 303
        Me.AltVisor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(226, 113)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 16)
        Me.Label6.TabIndex = 302
        Me.Label6.Text = "Altura del visor en cms."
        '
        'MasaGrains
        '
        Me.MasaGrains.BackColor = System.Drawing.SystemColors.Window
        Me.MasaGrains.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasaGrains.Location = New System.Drawing.Point(282, 67)
        Me.MasaGrains.Margin = New System.Windows.Forms.Padding(6)
        Me.MasaGrains.Name = "MasaGrains"
        Me.MasaGrains.Size = New System.Drawing.Size(58, 24)
        Me.MasaGrains.TabIndex = 301
        Me.MasaGrains.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(217, 71)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 18)
        Me.Label5.TabIndex = 300
        Me.Label5.Text = "Granos:"
        '
        'Gramos
        '
        Me.Gramos.BackColor = System.Drawing.SystemColors.Window
        Me.Gramos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gramos.Location = New System.Drawing.Point(469, 67)
        Me.Gramos.Margin = New System.Windows.Forms.Padding(6)
        Me.Gramos.Name = "Gramos"
        Me.Gramos.Size = New System.Drawing.Size(54, 24)
        Me.Gramos.TabIndex = 299
        Me.Gramos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MasaG
        '
        Me.MasaG.AutoSize = True
        Me.MasaG.BackColor = System.Drawing.Color.Transparent
        Me.MasaG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasaG.ForeColor = System.Drawing.Color.Black
        Me.MasaG.Location = New System.Drawing.Point(402, 70)
        Me.MasaG.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.MasaG.Name = "MasaG"
        Me.MasaG.Size = New System.Drawing.Size(67, 18)
        Me.MasaG.TabIndex = 298
        Me.MasaG.Text = "Gramos:"
        '
        'Marca
        '
        Me.Marca.AutoSize = True
        Me.Marca.BackColor = System.Drawing.Color.Transparent
        Me.Marca.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Marca.ForeColor = System.Drawing.Color.Black
        Me.Marca.Location = New System.Drawing.Point(128, 34)
        Me.Marca.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Marca.Name = "Marca"
        Me.Marca.Size = New System.Drawing.Size(78, 20)
        Me.Marca.TabIndex = 297
        Me.Marca.Text = "Cartucho:"
        '
        'Velocidad0
        '
        Me.Velocidad0.BackColor = System.Drawing.SystemColors.Window
        Me.Velocidad0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad0.Location = New System.Drawing.Point(187, 182)
        Me.Velocidad0.Margin = New System.Windows.Forms.Padding(6)
        Me.Velocidad0.Name = "Velocidad0"
        Me.Velocidad0.Size = New System.Drawing.Size(55, 22)
        Me.Velocidad0.TabIndex = 296
        Me.Velocidad0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad300
        '
        Me.Velocidad300.BackColor = System.Drawing.SystemColors.Window
        Me.Velocidad300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad300.Location = New System.Drawing.Point(567, 182)
        Me.Velocidad300.Margin = New System.Windows.Forms.Padding(6)
        Me.Velocidad300.Name = "Velocidad300"
        Me.Velocidad300.Size = New System.Drawing.Size(55, 22)
        Me.Velocidad300.TabIndex = 295
        Me.Velocidad300.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad250
        '
        Me.Velocidad250.BackColor = System.Drawing.SystemColors.Window
        Me.Velocidad250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad250.Location = New System.Drawing.Point(500, 181)
        Me.Velocidad250.Margin = New System.Windows.Forms.Padding(6)
        Me.Velocidad250.Name = "Velocidad250"
        Me.Velocidad250.Size = New System.Drawing.Size(55, 22)
        Me.Velocidad250.TabIndex = 294
        Me.Velocidad250.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad200
        '
        Me.Velocidad200.BackColor = System.Drawing.SystemColors.Window
        Me.Velocidad200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad200.Location = New System.Drawing.Point(436, 181)
        Me.Velocidad200.Margin = New System.Windows.Forms.Padding(6)
        Me.Velocidad200.Name = "Velocidad200"
        Me.Velocidad200.Size = New System.Drawing.Size(55, 22)
        Me.Velocidad200.TabIndex = 293
        Me.Velocidad200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad150
        '
        Me.Velocidad150.BackColor = System.Drawing.SystemColors.Window
        Me.Velocidad150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad150.Location = New System.Drawing.Point(374, 181)
        Me.Velocidad150.Margin = New System.Windows.Forms.Padding(6)
        Me.Velocidad150.Name = "Velocidad150"
        Me.Velocidad150.Size = New System.Drawing.Size(55, 22)
        Me.Velocidad150.TabIndex = 292
        Me.Velocidad150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad100
        '
        Me.Velocidad100.BackColor = System.Drawing.SystemColors.Window
        Me.Velocidad100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad100.Location = New System.Drawing.Point(308, 181)
        Me.Velocidad100.Margin = New System.Windows.Forms.Padding(6)
        Me.Velocidad100.Name = "Velocidad100"
        Me.Velocidad100.Size = New System.Drawing.Size(55, 22)
        Me.Velocidad100.TabIndex = 291
        Me.Velocidad100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Velocidad50
        '
        Me.Velocidad50.BackColor = System.Drawing.SystemColors.Window
        Me.Velocidad50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Velocidad50.Location = New System.Drawing.Point(248, 182)
        Me.Velocidad50.Margin = New System.Windows.Forms.Padding(6)
        Me.Velocidad50.Name = "Velocidad50"
        Me.Velocidad50.Size = New System.Drawing.Size(55, 22)
        Me.Velocidad50.TabIndex = 290
        Me.Velocidad50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(46, 185)
        Me.Label9.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 13)
        Me.Label9.TabIndex = 289
        Me.Label9.Text = "VELOCIDAD (m/seg)"
        '
        'Distancia300
        '
        Me.Distancia300.BackColor = System.Drawing.Color.Transparent
        Me.Distancia300.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia300.ForeColor = System.Drawing.Color.Black
        Me.Distancia300.Location = New System.Drawing.Point(568, 154)
        Me.Distancia300.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Distancia300.Name = "Distancia300"
        Me.Distancia300.Size = New System.Drawing.Size(56, 15)
        Me.Distancia300.TabIndex = 288
        Me.Distancia300.Text = "300"
        Me.Distancia300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia250
        '
        Me.Distancia250.BackColor = System.Drawing.Color.Transparent
        Me.Distancia250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia250.ForeColor = System.Drawing.Color.Black
        Me.Distancia250.Location = New System.Drawing.Point(499, 153)
        Me.Distancia250.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Distancia250.Name = "Distancia250"
        Me.Distancia250.Size = New System.Drawing.Size(56, 15)
        Me.Distancia250.TabIndex = 287
        Me.Distancia250.Text = "250"
        Me.Distancia250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia200
        '
        Me.Distancia200.BackColor = System.Drawing.Color.Transparent
        Me.Distancia200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia200.ForeColor = System.Drawing.Color.Black
        Me.Distancia200.Location = New System.Drawing.Point(437, 154)
        Me.Distancia200.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Distancia200.Name = "Distancia200"
        Me.Distancia200.Size = New System.Drawing.Size(56, 15)
        Me.Distancia200.TabIndex = 286
        Me.Distancia200.Text = "200"
        Me.Distancia200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia150
        '
        Me.Distancia150.BackColor = System.Drawing.Color.Transparent
        Me.Distancia150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia150.ForeColor = System.Drawing.Color.Black
        Me.Distancia150.Location = New System.Drawing.Point(380, 153)
        Me.Distancia150.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Distancia150.Name = "Distancia150"
        Me.Distancia150.Size = New System.Drawing.Size(56, 15)
        Me.Distancia150.TabIndex = 285
        Me.Distancia150.Text = "150"
        Me.Distancia150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia100
        '
        Me.Distancia100.BackColor = System.Drawing.Color.Transparent
        Me.Distancia100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia100.ForeColor = System.Drawing.Color.Black
        Me.Distancia100.Location = New System.Drawing.Point(310, 153)
        Me.Distancia100.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Distancia100.Name = "Distancia100"
        Me.Distancia100.Size = New System.Drawing.Size(56, 15)
        Me.Distancia100.TabIndex = 284
        Me.Distancia100.Text = "100"
        Me.Distancia100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Distancia50
        '
        Me.Distancia50.BackColor = System.Drawing.Color.Transparent
        Me.Distancia50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Distancia50.ForeColor = System.Drawing.Color.Black
        Me.Distancia50.Location = New System.Drawing.Point(250, 154)
        Me.Distancia50.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Distancia50.Name = "Distancia50"
        Me.Distancia50.Size = New System.Drawing.Size(56, 15)
        Me.Distancia50.TabIndex = 283
        Me.Distancia50.Text = "50"
        Me.Distancia50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(188, 154)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 282
        Me.Label2.Text = "0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(48, 158)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 281
        Me.Label1.Text = "DISTANCIAS (m.)"
        '
        'Titulo
        '
        Me.Titulo.BackColor = System.Drawing.SystemColors.Window
        Me.Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.Location = New System.Drawing.Point(207, 31)
        Me.Titulo.Margin = New System.Windows.Forms.Padding(6)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(352, 24)
        Me.Titulo.TabIndex = 280
        Me.Titulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GRABAR
        '
        Me.GRABAR.Location = New System.Drawing.Point(212, 256)
        Me.GRABAR.Name = "GRABAR"
        Me.GRABAR.Size = New System.Drawing.Size(115, 31)
        Me.GRABAR.TabIndex = 315
        Me.GRABAR.Text = "GRABAR"
        Me.GRABAR.UseVisualStyleBackColor = True
        '
        'SALIR
        '
        Me.SALIR.Location = New System.Drawing.Point(408, 256)
        Me.SALIR.Name = "SALIR"
        Me.SALIR.Size = New System.Drawing.Size(115, 31)
        Me.SALIR.TabIndex = 316
        Me.SALIR.Text = "SALIR"
        Me.SALIR.UseVisualStyleBackColor = True
        '
        'Ident
        '
        Me.Ident.BackColor = System.Drawing.SystemColors.Window
        Me.Ident.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ident.Location = New System.Drawing.Point(566, 260)
        Me.Ident.Margin = New System.Windows.Forms.Padding(4)
        Me.Ident.Name = "Ident"
        Me.Ident.Size = New System.Drawing.Size(54, 22)
        Me.Ident.TabIndex = 317
        Me.Ident.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 302)
        Me.Controls.Add(Me.Ident)
        Me.Controls.Add(Me.SALIR)
        Me.Controls.Add(Me.GRABAR)
        Me.Controls.Add(Me.Etiqueta1er0)
        Me.Controls.Add(Me.Alt50)
        Me.Controls.Add(Me.Alt100)
        Me.Controls.Add(Me.Alt150)
        Me.Controls.Add(Me.Alt200)
        Me.Controls.Add(Me.Alt250)
        Me.Controls.Add(Me.Alt300)
        Me.Controls.Add(Me.Calibre)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.CBalistico)
        Me.Controls.Add(Me.CoefBal)
        Me.Controls.Add(Me.AltVisor)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.MasaGrains)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Gramos)
        Me.Controls.Add(Me.MasaG)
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
        Me.Name = "Form11"
        Me.Text = "MODIFICACIÓN DE UN CARTUCHO EXISTENTE"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Etiqueta1er0 As System.Windows.Forms.Label
    Friend WithEvents Alt50 As System.Windows.Forms.TextBox
    Friend WithEvents Alt100 As System.Windows.Forms.TextBox
    Friend WithEvents Alt150 As System.Windows.Forms.TextBox
    Friend WithEvents Alt200 As System.Windows.Forms.TextBox
    Friend WithEvents Alt250 As System.Windows.Forms.TextBox
    Friend WithEvents Alt300 As System.Windows.Forms.TextBox
    Friend WithEvents Calibre As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents CBalistico As System.Windows.Forms.TextBox
    Friend WithEvents CoefBal As System.Windows.Forms.Label
    Friend WithEvents AltVisor As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MasaGrains As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Gramos As System.Windows.Forms.TextBox
    Friend WithEvents MasaG As System.Windows.Forms.Label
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
    Friend WithEvents GRABAR As System.Windows.Forms.Button
    Friend WithEvents SALIR As System.Windows.Forms.Button
    Friend WithEvents Ident As System.Windows.Forms.TextBox
End Class
