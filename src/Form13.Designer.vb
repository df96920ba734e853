<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
    Friend WithEvents MODIFICAR As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ListaCartuchos As System.Windows.Forms.FlowLayoutPanel

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListaCartuchos = New System.Windows.Forms.FlowLayoutPanel()
        Me.SALIR = New System.Windows.Forms.Button()
        Me.MODIFICAR = New System.Windows.Forms.Button()
        Me.DataGridView1 = New SyveDex.RejillaCartuchos()
        Me.ListaCartuchos.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListaCartuchos
        '
        Me.ListaCartuchos.Controls.Add(Me.SALIR)
        Me.ListaCartuchos.Controls.Add(Me.MODIFICAR)
        Me.ListaCartuchos.FlowDirection = System.Windows.Forms.FlowDirection.BottomUp
        Me.ListaCartuchos.Location = New System.Drawing.Point(1140, 12)
        Me.ListaCartuchos.Name = "ListaCartuchos"
        Me.ListaCartuchos.Size = New System.Drawing.Size(125, 287)
        Me.ListaCartuchos.TabIndex = 1
        '
        'SALIR
        '
        Me.SALIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SALIR.Name = "SALIR"
        Me.SALIR.Size = New System.Drawing.Size(100, 27)
        Me.SALIR.TabIndex = 1
        Me.SALIR.Text = "SALIR"
        Me.SALIR.UseVisualStyleBackColor = True
        '
        'MODIFICAR
        '
        Me.MODIFICAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODIFICAR.Name = "MODIFICAR"
        Me.MODIFICAR.Size = New System.Drawing.Size(100, 27)
        Me.MODIFICAR.TabIndex = 2
        Me.MODIFICAR.Text = "MODIFICAR"
        Me.MODIFICAR.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1116, 287)
        Me.DataGridView1.TabIndex = 0
        '
        'Form13
        '
        Me.ClientSize = New System.Drawing.Size(1269, 311)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ListaCartuchos)
        Me.Location = New System.Drawing.Point(0, 280)
        Me.Name = "Form13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CALCULADORA DE MONTERÍA. Listado de mis cartuchos."
        Me.ListaCartuchos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
