''' <summary>
''' Rifling twist that a bullet needs, from its calibre and length in inches, by Greenhill's rule.
''' </summary>
Public Class PasoEstria

    Private Sub Calculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculo.Click
        ' A box that is empty or not a number stops at L0 with a type mismatch (error 13) and no
        ' result.
        On Error GoTo L0
        Dim Paso As Double
        Resultado.Text = ""
        ' One turn in 150 × calibre² / length inches: 0,308 and 1,2 give 11,9 in (30,1 cm).
        Paso = 150 * Calibre.Text ^ 2 / Longitud.Text
        Resultado.Text = "1 vuelta en " & Format(Paso, "###0.0") & " pulgadas (" & Format(Paso * 2.54, "###0.0") & " cm)"
L0:
        If Err.Number = 13 Then
            MsgBox(Err.Description)
        End If
    End Sub

    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salir.Click
        Me.Close()
    End Sub
End Class
