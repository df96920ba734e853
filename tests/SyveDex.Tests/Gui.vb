Imports System.Collections.Concurrent
Imports System.Linq
Imports System.Reflection
Imports System.Threading

' Every test drives the same windows on one thread, so they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' window work on one thread, as the program runs: My.Forms keeps its default
''' instances per thread. Every InputBox is answered from Respuestas and every MsgBox is read into
''' Avisos and accepted, so no modal box waits for a person.
''' </summary>
Public Module Gui
    Private ReadOnly Cola As New BlockingCollection(Of Action)
    Private Hilo As Thread
    Public ReadOnly Respuestas As New Queue(Of String)
    Public ReadOnly Avisos As New List(Of String)
    Public ReadOnly Carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "SyveDex.Tests." & Process.GetCurrentProcess().Id)

    Public Sub Run(ByVal accion As Action)
        SyncLock Cola
            If Hilo Is Nothing Then
                Hilo = New Thread(AddressOf Bucle)
                Hilo.IsBackground = True
                Hilo.SetApartmentState(ApartmentState.STA)
                Hilo.Start()
            End If
        End SyncLock
        Dim fallo As Exception = Nothing
        Dim hecho As New ManualResetEventSlim()
        Cola.Add(Sub()
                     Try
                         accion()
                         Application.DoEvents()
                     Catch ex As Exception
                         fallo = ex
                     Finally
                         hecho.Set()
                     End Try
                 End Sub)
        If Not hecho.Wait(180000) Then Throw New TimeoutException("The window thread did not answer")
        If fallo IsNot Nothing Then Throw New Exception(fallo.ToString(), fallo)
    End Sub

    Private Sub Bucle()
        ' Ruta names a file of that literal name in the working directory, so each run gets its own.
        IO.Directory.CreateDirectory(Carpeta)
        Environment.CurrentDirectory = Carpeta
        Dim Reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Reloj.Tick, AddressOf Contestar
        Reloj.Start()
        For Each a As Action In Cola.GetConsumingEnumerable()
            a()
        Next
    End Sub

    Private Sub Contestar(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim texto As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If texto IsNot Nothing Then
                Avisos.Add(CStr(texto.GetValue(f)))
            Else
                Dim caja As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                If caja IsNot Nothing Then caja.Text = If(Respuestas.Count > 0, Respuestas.Dequeue(), "")
            End If
            f.DialogResult = DialogResult.OK
        Next
    End Sub

    ''' <summary>
    ''' Starts as the program starts: no window of an earlier test left, the module's numbers and
    ''' flags at zero, no file of my cartridges, and the calculator shown.
    ''' </summary>
    Public Function Calculadora(Optional ByVal BorrarMisBalas As Boolean = True) As SyveDex.Form2
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Dim Formas As Object = SyveDex.My.MyProject.Forms
        For Each p As PropertyInfo In Formas.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Formas, Nothing)
        Next
        For Each c As FieldInfo In GetType(SyveDex.Form2).Assembly.GetType("SyveDex.Module1").GetFields()
            If c.FieldType.IsValueType Then c.SetValue(Nothing, Activator.CreateInstance(c.FieldType))
        Next
        SyveDex.Module1.linea = ""
        If BorrarMisBalas Then IO.File.Delete(SyveDex.Module1.Ruta)
        Respuestas.Clear()
        Avisos.Clear()
        Dim Calc As SyveDex.Form2 = SyveDex.My.MyProject.Forms.Form2
        Calc.Show()
        Application.DoEvents()
        Return Calc
    End Function

    ''' <summary>
    ''' Clicks a radio button as a person does: the focus goes to it, then it is checked.
    ''' </summary>
    Public Sub Elegir(ByVal Boton As RadioButton)
        Boton.FindForm().Activate()
        Application.DoEvents()
        Boton.Focus()
        Boton.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a grid's row header or column header through the grid's own mouse handling.
    ''' </summary>
    Public Sub ClicCabecera(ByVal Rejilla As DataGridView, ByVal Fila As Integer, Optional ByVal Columna As Integer = -1)
        Rejilla.FirstDisplayedScrollingRowIndex = Math.Max(Fila, 0)
        Application.DoEvents()
        Dim r As Rectangle = Rejilla.GetCellDisplayRectangle(Columna, Fila, False)
        Dim ev As New MouseEventArgs(MouseButtons.Left, 1, r.X + 4, r.Y + r.Height \ 2, 0)
        For Each Metodo As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Rejilla, {ev})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Lets the windows paint what the X server asked for, as a person's pause would.
    ''' </summary>
    Public Sub Esperar(Optional ByVal Milisegundos As Integer = 500)
        Dim Fin As Date = Now.AddMilliseconds(Milisegundos)
        Do While Now < Fin
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' What a control shows on the screen, drawings made with CreateGraphics included.
    ''' </summary>
    Public Function Foto(ByVal Control As Control) As Bitmap
        Dim Imagen As New Bitmap(Control.Width, Control.Height)
        Using g As Graphics = Graphics.FromImage(Imagen)
            g.CopyFromScreen(Control.PointToScreen(Point.Empty), Point.Empty, Control.Size)
        End Using
        Return Imagen
    End Function

    ''' <summary>
    ''' Runs a print job and returns the PDF that the printer stand-in (CUPS with a cups-pdf queue as the
    ''' default printer) makes of it in ~/PDF.
    ''' </summary>
    Public Function Impreso(ByVal Imprimir As Action) As String
        Dim Carpeta As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
        IO.Directory.CreateDirectory(Carpeta)
        Dim Antes As New HashSet(Of String)(IO.Directory.GetFiles(Carpeta, "*.pdf"))
        Imprimir()
        Dim Fin As Date = Now.AddSeconds(60)
        Do While Now < Fin
            Esperar(1000)
            For Each Pdf As String In IO.Directory.GetFiles(Carpeta, "*.pdf")
                If Not Antes.Contains(Pdf) AndAlso New IO.FileInfo(Pdf).Length > 0 Then
                    Esperar(1000)
                    Return Pdf
                End If
            Next
        Loop
        Throw New TimeoutException("No PDF came from the printer")
    End Function

    ''' <summary>
    ''' What a poppler tool (pdftotext, pdfimages) writes about a PDF.
    ''' </summary>
    Public Function Poppler(ByVal Herramienta As String, ByVal Argumentos As String) As String
        Dim Proceso As Process = Process.Start(New ProcessStartInfo(Herramienta, Argumentos) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Texto As String = Proceso.StandardOutput.ReadToEnd()
        Proceso.WaitForExit()
        Return Texto
    End Function

    ''' <summary>
    ''' Moves a scroll bar as its thumb does, raising Scroll with the new value.
    ''' </summary>
    Public Sub Mover(ByVal Barra As ScrollBar, ByVal Valor As Integer)
        Dim ev As New ScrollEventArgs(ScrollEventType.ThumbPosition, Barra.Value, Valor)
        Barra.Value = Valor
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Barra, {ev})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Presses one key in a box, raising KeyPress as the keyboard does, and tells whether the box's
    ''' handler took it.
    ''' </summary>
    Public Function Tecla(ByVal Caja As TextBox, ByVal Caracter As Char) As Boolean
        Dim ev As New KeyPressEventArgs(Caracter)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caja, {ev})
        Application.DoEvents()
        Return ev.Handled
    End Function

    ''' <summary>
    ''' Types a text into a box and presses Enter, raising KeyPress as the keyboard does.
    ''' </summary>
    Public Sub Intro(ByVal Caja As TextBox, ByVal Texto As String)
        Caja.Text = Texto
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Caja, {New KeyPressEventArgs(ChrW(13))})
        Application.DoEvents()
    End Sub
End Module
