Public Class Form1

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim Ficheroayuda As String

        ' Absolute path; the help PDF must be at exactly this location.
        Ficheroayuda = "C:\Balistica de Monteria\ayuda.pdf"
        WebBrowser1.Navigate(Ficheroayuda)
    End Sub


End Class
