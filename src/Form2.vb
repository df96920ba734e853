Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    'Formulario que calcula y muestra trayectorias balísticas en Montería

#Region " Código generado por el Diseñador de Windows Forms "

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IndiceGrid As System.Windows.Forms.Label
    Friend WithEvents Retroceso As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents LCañon As System.Windows.Forms.TextBox
    Friend WithEvents COMPARAR1 As System.Windows.Forms.Button
    Friend WithEvents COMPARAR2 As System.Windows.Forms.Button

#End Region

    'creamos todas las variables necesarias
    Dim DistanciaDel0 As Integer
    ''' <summary>
    ''' Dim at class level makes these fields Private to Form2. Only the Public and Friend members
    ''' can be reached from other forms.
    ''' </summary>
    Dim sen2angulo As Double
    Dim X As Double
    Dim Y As Double
    Dim Xusuario As Double
    Dim X50 As Double
    Dim X100 As Double
    Dim X150 As Double
    Dim X200 As Double
    Dim X250 As Double
    Dim X300 As Double
    Dim AlturaUsuario As Double
    Dim Masa As Double
    Dim t As Double
    ''' <summary>
    ''' Public, so code outside the form can set it. A String field starts as Nothing, which VB
    ''' string concatenation with &amp; treats as an empty string.
    ''' </summary>
    Public Sep_por_tabulador As String
    Public Linea As String
    Dim Ruta As String
    ''' <summary>
    ''' VelCalculadora starts as False until some code sets it.
    ''' </summary>
    Public VelCalculadora As Boolean
    Public PendienteTerreno As Double

    ''' <summary>
    ''' These are Integer. A Double stored here is rounded to the nearest whole number, with halves
    ''' going to the even one (2.5 becomes 2, 3.5 becomes 4). A value outside the Integer range
    ''' throws OverflowException.
    ''' </summary>
    Dim x1 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y1 As Integer
    Dim x2 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y2 As Integer
    Dim x3 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y3 As Integer
    Dim x4 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y4 As Integer
    Dim x5 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y5 As Integer
    Dim x6 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y6 As Integer
    Dim x7 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y7 As Integer
    Dim x8 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y8 As Integer
    Dim x9 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y9 As Integer
    Dim x10 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y10 As Integer
    Dim x11 As Integer  'mis coordenadas CurrenX y CurrentY
    Dim y11 As Integer

    ''' <summary>
    ''' Graphics holds a GDI+ handle and implements IDisposable. Dispose the object held here before
    ''' assigning a new one, or the old handle stays open until garbage collection.
    ''' </summary>
    Dim trayectoria As Graphics  'Objeto para recoger el trazado de la trayectoria
    Dim Borrar As Boolean  'Borro el gráfico si ha cambiado algún dato

    ''' <summary>
    ''' A Bitmap is disposable too, so the same rule applies whenever memoryImage is replaced.
    ''' </summary>
    Dim memoryImage As Bitmap
    Dim LaAltura50LeidaEs As Double
    Dim LaAltura100LeidaEs As Double
    Dim LaAltura150LeidaEs As Double
    Dim LaAltura200LeidaEs As Double
    Dim LaAltura250LeidaEs As Double
    Dim LaAltura300LeidaEs As Double
    Dim ComprobarDatos As String
    Dim VerDatos As String
    Dim GradosLaterales As Double
    Dim RadianesLaterales As Double
    Dim Vt As Double
    Dim Vm As Double
    ''' <summary>
    ''' grados holds only whole numbers, unlike Minutos and segundos. A fractional degree value
    ''' stored here is rounded, not truncated.
    ''' </summary>
    Dim grados As Integer 'creamos todas las variables necesarias
    Dim Minutos As Double
    Dim segundos As Double
    ''' <summary>
    ''' Unlike grados, this is a Double, so any fraction of a degree is kept.
    ''' </summary>
    Dim GradosPendiente As Double
    Dim MinutosPendiente As Double
    Dim SegundosPendiente As Double
    Dim NuevaAltura50 As Double
    Dim NuevaAltura100 As Double
    Dim NuevaAltura150 As Double
    Dim NuevaAltura200 As Double
    Dim NuevaAltura250 As Double
    Dim NuevaAltura137 As Double
    Dim NuevaAltura183 As Double
    Dim NuevaAltura274 As Double
    Dim NuevaAltura300 As Double

    ''' <summary>
    ''' Shared, so every Form2 window reads and overwrites this one value. Opening a second instance
    ''' does not get its own copy.
    ''' </summary>
    Public Shared NumEnExcel As Integer
    ''' <summary>
    ''' Shared as well, with the same single value across all instances.
    ''' </summary>
    Public Shared NumEnForm2 As Integer

    'Propiedades para los GDI+
    Private gMyGraphics As Graphics    'Instancia del espacio de dibujo
    'Define los atributos de dibujo.  
    Private cMyColor As Color
    ''' <summary>
    ''' Pen and SolidBrush are disposable as well. Dispose the current one before storing a new one,
    ''' here and in bMyBrush.
    ''' </summary>
    Private pMyPen As Pen
    ''' <summary>
    ''' intPosition and intDirection both start at 0 until assigned.
    ''' </summary>
    Private intPosition As Integer
    Private intDirection As Integer
    ''' <summary>
    ''' ErrorFichero stays Nothing unless an exception object is stored in it. A Catch block does
    ''' not fill this field by itself.
    ''' </summary>
    Private ErrorFichero As System.IO.FileNotFoundException
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is assigned or sized with ReDim.
    ''' Indexing it before that throws NullReferenceException.
    ''' </summary>
    Public ListaBalas() As Form10.Registro
    Public TotalReg As Integer
End Class
