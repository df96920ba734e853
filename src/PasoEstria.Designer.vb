<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasoEstria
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Calibre = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Longitud = New System.Windows.Forms.TextBox()
        Me.Calculo = New System.Windows.Forms.Button()
        Me.Resultado = New System.Windows.Forms.TextBox()
        Me.Salir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "PASO DE ESTRÍA QUE NECESITA LA BALA (REGLA DE GREENHILL)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Calibre de la bala en pulgadas"
        '
        'Calibre
        '
        Me.Calibre.Location = New System.Drawing.Point(320, 43)
        Me.Calibre.Name = "Calibre"
        Me.Calibre.Size = New System.Drawing.Size(60, 20)
        Me.Calibre.TabIndex = 2
        Me.Calibre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Longitud de la bala en pulgadas"
        '
        'Longitud
        '
        Me.Longitud.Location = New System.Drawing.Point(320, 71)
        Me.Longitud.Name = "Longitud"
        Me.Longitud.Size = New System.Drawing.Size(60, 20)
        Me.Longitud.TabIndex = 4
        Me.Longitud.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Calculo
        '
        Me.Calculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calculo.Location = New System.Drawing.Point(15, 106)
        Me.Calculo.Name = "Calculo"
        Me.Calculo.Size = New System.Drawing.Size(109, 32)
        Me.Calculo.TabIndex = 5
        Me.Calculo.Text = "RESULTADO"
        Me.Calculo.UseVisualStyleBackColor = True
        '
        'Resultado
        '
        Me.Resultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resultado.Location = New System.Drawing.Point(134, 111)
        Me.Resultado.Name = "Resultado"
        Me.Resultado.ReadOnly = True
        Me.Resultado.Size = New System.Drawing.Size(300, 22)
        Me.Resultado.TabIndex = 6
        '
        'Salir
        '
        Me.Salir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salir.Location = New System.Drawing.Point(346, 152)
        Me.Salir.Name = "Salir"
        Me.Salir.Size = New System.Drawing.Size(88, 28)
        Me.Salir.TabIndex = 7
        Me.Salir.Text = "SALIR"
        Me.Salir.UseVisualStyleBackColor = True
        '
        'PasoEstria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 192)
        Me.Controls.Add(Me.Salir)
        Me.Controls.Add(Me.Resultado)
        Me.Controls.Add(Me.Calculo)
        Me.Controls.Add(Me.Longitud)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Calibre)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Name = "PasoEstria"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paso de estría"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Calibre As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Longitud As System.Windows.Forms.TextBox
    Friend WithEvents Calculo As System.Windows.Forms.Button
    Friend WithEvents Resultado As System.Windows.Forms.TextBox
    Friend WithEvents Salir As System.Windows.Forms.Button
End Class
