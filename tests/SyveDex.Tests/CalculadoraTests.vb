Imports System.Linq
Imports System.Reflection
Imports SyveDex

Public Class CalculadoraTests
    <Fact>
    Public Sub ElProgramaArrancaEnLaCalculadora()
        Gui.Run(Sub()
                    Dim Calc As Form2 = Gui.Calculadora()
                    Dim App As New Global.SyveDex.My.MyApplication()
                    GetType(Global.SyveDex.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App, Nothing)
                    Assert.Same(Calc, GetType(Global.SyveDex.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(App))

                    Assert.True(Calc.Controls.Count >= 151)
                    For Each Campo As FieldInfo In GetType(Form2).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                        If GetType(Control).IsAssignableFrom(Campo.FieldType) Then Assert.NotNull(Campo.GetValue(Calc))
                    Next
                    Assert.False(Calc.RadioButtonComerciales.Checked Or Calc.RadioButtonMisCartuchos.Checked Or Calc.RadioButtonInglesas.Checked)
                    Assert.Same(Calc.GroupBox2, Calc.RadioButtonMisCartuchos.Parent)
                    Assert.Equal("VELOCIDAD (m/seg)", Calc.Label9.Text)
                    Assert.Equal(New Point(654, 410), Calc.Controls.OfType(Of Button)().Single(Function(b) b.Text = "IMPRESORA").Location)
                    Dim Pantalla As Rectangle = Screen.PrimaryScreen.Bounds
                    Assert.Equal(New Point((Pantalla.Width - Calc.Width) \ 2, (Pantalla.Height - Calc.Height) \ 2), Calc.Location)
                End Sub)
    End Sub
End Class
