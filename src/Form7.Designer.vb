<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents SALIR As System.Windows.Forms.Button
    Friend WithEvents Filtro As System.Windows.Forms.Button
    Friend WithEvents COMPARACION As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label69 As System.Windows.Forms.Label

    Friend WithEvents Label1 As System.Windows.Forms.Label
    

    Private startingSize As Size
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent1()
        Me.components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "Form7"
    End Sub
    Public Sub New()
        MyBase.New()
        'This call is required by designer.
        Me.InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        AddDirections()
        AddHandler Load, AddressOf InitializeDataGridView
    End Sub

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ListaCartuchos As System.Windows.Forms.FlowLayoutPanel

    Friend WithEvents Button7 As System.Windows.Forms.Button = New System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button = New System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button = New System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button = New System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button = New System.Windows.Forms.Button
    Private Sub InitializeComponent()
        Me.ListaCartuchos = New System.Windows.Forms.FlowLayoutPanel
        Me.SALIR = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Filtro = New System.Windows.Forms.Button
        Me.COMPARACION = New System.Windows.Forms.Button
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListaCartuchos.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListaCartuchos
        '
        Me.ListaCartuchos.AutoSize = True
        Me.ListaCartuchos.Controls.Add(Me.SALIR)
        Me.ListaCartuchos.Controls.Add(Me.Button1)
        Me.ListaCartuchos.Controls.Add(Me.Filtro)
        Me.ListaCartuchos.Controls.Add(Me.COMPARACION)
        Me.ListaCartuchos.FlowDirection = System.Windows.Forms.FlowDirection.BottomUp
        Me.ListaCartuchos.Location = New System.Drawing.Point(1140, 12)
        Me.ListaCartuchos.Name = "ListaCartuchos"
        Me.ListaCartuchos.Size = New System.Drawing.Size(125, 287)
        Me.ListaCartuchos.TabIndex = 0
        '
        'SALIR
        '
        Me.SALIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SALIR.Location = New System.Drawing.Point(3, 261)
        Me.SALIR.Name = "SALIR"
        Me.SALIR.Size = New System.Drawing.Size(67, 23)
        Me.SALIR.TabIndex = 1
        Me.SALIR.Text = "SALIR"
        Me.SALIR.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(3, 228)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 27)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "IMPRIMIR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Filtro
        '
        Me.Filtro.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Filtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filtro.ForeColor = System.Drawing.Color.Yellow
        Me.Filtro.Location = New System.Drawing.Point(3, 199)
        Me.Filtro.Name = "Filtro"
        Me.Filtro.Size = New System.Drawing.Size(67, 23)
        Me.Filtro.TabIndex = 2
        Me.Filtro.Text = "FILTRO"
        Me.Filtro.UseVisualStyleBackColor = False
        '
        'COMPARACION
        '
        Me.COMPARACION.BackColor = System.Drawing.Color.DarkRed
        Me.COMPARACION.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMPARACION.ForeColor = System.Drawing.SystemColors.Control
        Me.COMPARACION.Location = New System.Drawing.Point(3, 162)
        Me.COMPARACION.Name = "COMPARACION"
        Me.COMPARACION.Size = New System.Drawing.Size(119, 31)
        Me.COMPARACION.TabIndex = 3
        Me.COMPARACION.Text = "COMPARACIÓN"
        Me.COMPARACION.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.DarkRed
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label69.Location = New System.Drawing.Point(389, 72)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(419, 166)
        Me.Label69.TabIndex = 333
        Me.Label69.Text = "Label69"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGreen
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(398, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(419, 166)
        Me.Label1.TabIndex = 334
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Form7
        '
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1269, 311)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.ListaCartuchos)
        Me.Location = New System.Drawing.Point(0, 280)
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CALCULADORA DE MONTERÍA. Listado de Cartuchos. Sistéma métrico."
        Me.ListaCartuchos.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
