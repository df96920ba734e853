<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MirasAbiertas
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DistAlzaPunto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Distancia = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PuntoMira = New System.Windows.Forms.TextBox()
        Me.Resultado = New System.Windows.Forms.TextBox()
        Me.Calculo = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Salir = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Distancia entre Alza y Punto de Mira en cm"
        '
        'DistAlzaPunto
        '
        Me.DistAlzaPunto.Location = New System.Drawing.Point(343, 89)
        Me.DistAlzaPunto.Name = "DistAlzaPunto"
        Me.DistAlzaPunto.Size = New System.Drawing.Size(28, 20)
        Me.DistAlzaPunto.TabIndex = 1
        Me.DistAlzaPunto.Text = "42"
        Me.DistAlzaPunto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Distancia de disparo en metros"
        '
        'Distancia
        '
        Me.Distancia.Location = New System.Drawing.Point(334, 63)
        Me.Distancia.Name = "Distancia"
        Me.Distancia.Size = New System.Drawing.Size(37, 20)
        Me.Distancia.TabIndex = 3
        Me.Distancia.Text = "100"
        Me.Distancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(52, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Porción de Punto de Mira en MILIMETROS"
        '
        'PuntoMira
        '
        Me.PuntoMira.Location = New System.Drawing.Point(343, 38)
        Me.PuntoMira.Name = "PuntoMira"
        Me.PuntoMira.Size = New System.Drawing.Size(28, 20)
        Me.PuntoMira.TabIndex = 5
        Me.PuntoMira.Text = "1"
        Me.PuntoMira.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Resultado
        '
        Me.Resultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resultado.Location = New System.Drawing.Point(186, 130)
        Me.Resultado.Name = "Resultado"
        Me.Resultado.Size = New System.Drawing.Size(162, 22)
        Me.Resultado.TabIndex = 6
        '
        'Calculo
        '
        Me.Calculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculo.Location = New System.Drawing.Point(55, 125)
        Me.Calculo.Name = "Calculo"
        Me.Calculo.Size = New System.Drawing.Size(109, 32)
        Me.Calculo.TabIndex = 8
        Me.Calculo.Text = "RESULTADO"
        Me.Calculo.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(382, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "DESVIACIÓN DEL DISPARO POR COGER MAS O MENOS PUNTO DE MIRA"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "P ->"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(291, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 42)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "P"
        '
        'Salir
        '
        Me.Salir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salir.Location = New System.Drawing.Point(282, 346)
        Me.Salir.Name = "Salir"
        Me.Salir.Size = New System.Drawing.Size(88, 28)
        Me.Salir.TabIndex = 12
        Me.Salir.Text = "SALIR"
        Me.Salir.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(15, 346)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 26)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Ayuda"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MirasAbiertas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 385)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Salir)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Calculo)
        Me.Controls.Add(Me.Resultado)
        Me.Controls.Add(Me.PuntoMira)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Distancia)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DistAlzaPunto)
        Me.Controls.Add(Me.Label1)
        Me.Name = "MirasAbiertas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MirasAbiertas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DistAlzaPunto As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Distancia As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PuntoMira As System.Windows.Forms.TextBox
    Friend WithEvents Resultado As System.Windows.Forms.TextBox
    Friend WithEvents Calculo As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Salir As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
