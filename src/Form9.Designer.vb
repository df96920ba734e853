<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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

    Friend WithEvents SALIR As System.Windows.Forms.Button
    Friend WithEvents Imprimir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ListaCartuchos As System.Windows.Forms.FlowLayoutPanel

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListaCartuchos = New System.Windows.Forms.FlowLayoutPanel()
        Me.SALIR = New System.Windows.Forms.Button()
        Me.Imprimir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListaCartuchos.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListaCartuchos
        '
        Me.ListaCartuchos.Controls.Add(Me.SALIR)
        Me.ListaCartuchos.Controls.Add(Me.Imprimir)
        Me.ListaCartuchos.Controls.Add(Me.Label1)
        Me.ListaCartuchos.FlowDirection = System.Windows.Forms.FlowDirection.BottomUp
        Me.ListaCartuchos.Location = New System.Drawing.Point(1066, 12)
        Me.ListaCartuchos.Name = "ListaCartuchos"
        Me.ListaCartuchos.Size = New System.Drawing.Size(97, 238)
        Me.ListaCartuchos.TabIndex = 0
        '
        'SALIR
        '
        Me.SALIR.Location = New System.Drawing.Point(3, 211)
        Me.SALIR.Name = "SALIR"
        Me.SALIR.Size = New System.Drawing.Size(52, 24)
        Me.SALIR.TabIndex = 0
        Me.SALIR.Text = "SALIR"
        Me.SALIR.UseVisualStyleBackColor = True
        '
        'Imprimir
        '
        Me.Imprimir.Location = New System.Drawing.Point(3, 180)
        Me.Imprimir.Name = "Imprimir"
        Me.Imprimir.Size = New System.Drawing.Size(73, 25)
        Me.Imprimir.TabIndex = 1
        Me.Imprimir.Text = "IMPRIMIR"
        Me.Imprimir.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 150)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Para seleccionar un cartucho, pulse en índice de la fila." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para ordenar por cualquier campo, p" & _
            "ulse en la cabecera de la columna." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Form9
        '
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1196, 262)
        Me.Controls.Add(Me.ListaCartuchos)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form9"
        Me.Text = "CALCULADORA DE MONTERÍA. Cartuchos filtrados por denominación."
        Me.ListaCartuchos.ResumeLayout(False)
        Me.ListaCartuchos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
