' Fills a grid of labels with lead values and provides two helpers that split tab-separated text
' one field at a time. The lead values come from the angle on HScrollBar3 and the flight-time text
' boxes for each distance. CalculoAdelanto sets the shared fields GradosLaterales and
' RadianesLaterales before reading them, picks a formula based on which radio button is checked,
' and leaves the grid alone while Vini is 0. The tab helpers return results through shared fields:
' the field goes to Sep_por_tabulador and the rest of the string goes to Linea or ComprobarDatos,
' so a caller walks a line by passing that rest back in.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub CalculoAdelanto()
        ' The label is refreshed from the scroll bar before the Vini check, so the shown angle
        ' follows the bar even when no leads are computed.
        GradosLaterales = HScrollBar3.Value
        ' Converts degrees to radians; for example, 60 gives π/3, whose cosine of 0.5 halves every
        ' lead below, and 90 makes them all 0 after Fix.
        RadianesLaterales = GradosLaterales * 2 * Math.PI / 360
        GrLaterales.Text = GradosLaterales

        ' When Vini is 0 the method stops here, and the grid keeps whatever it showed last.
        If Vini = 0 Then
            Exit Sub
        End If
        ' The first column is zero for every row in both unit branches, and also when no radio
        ' button is checked.
        Adelanto5_0.Text = 0
        Adelanto10_0.Text = 0
        Adelanto15_0.Text = 0
        Adelanto20_0.Text = 0
        Adelanto36_0.Text = 0
        ' Each cell is the row factor (5, 10, 15, 20, 36) times 5/18 times the column's flight
        ' time times 100 times the cosine, truncated toward zero by Fix. For example, row 10 with
        ' flight time 0.2 and angle 0 gives 10*5/18*0.2*100 ≈ 55.56, shown as 55. The Text values
        ' are converted implicitly, so text that is not numeric raises an exception.
        If RadioButtonComerciales.Checked = True Or RadioButtonMisCartuchos.Checked = True Then
            ' Only Vuelo50 is tested here; when it is empty, nothing in this branch is written and
            ' the cells keep their earlier values.
            If Vuelo50.Text <> "" Then
                Adelanto5_50.Text = Fix(5 * 5 / 18 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto10_50.Text = Fix(10 * 5 / 18 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto15_50.Text = Fix(15 * 5 / 18 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto20_50.Text = Fix(20 * 5 / 18 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto36_50.Text = Fix(36 * 5 / 18 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto5_100.Text = Fix(5 * 5 / 18 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto10_100.Text = Fix(10 * 5 / 18 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto15_100.Text = Fix(15 * 5 / 18 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto20_100.Text = Fix(20 * 5 / 18 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto36_100.Text = Fix(36 * 5 / 18 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto5_150.Text = Fix(5 * 5 / 18 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto10_150.Text = Fix(10 * 5 / 18 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto15_150.Text = Fix(15 * 5 / 18 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto20_150.Text = Fix(20 * 5 / 18 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto36_150.Text = Fix(36 * 5 / 18 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto5_200.Text = Fix(5 * 5 / 18 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto10_200.Text = Fix(10 * 5 / 18 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto15_200.Text = Fix(15 * 5 / 18 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto20_200.Text = Fix(20 * 5 / 18 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto36_200.Text = Fix(36 * 5 / 18 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto5_250.Text = Fix(5 * 5 / 18 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto10_250.Text = Fix(10 * 5 / 18 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto15_250.Text = Fix(15 * 5 / 18 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto20_250.Text = Fix(20 * 5 / 18 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto36_250.Text = Fix(36 * 5 / 18 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto5_300.Text = Fix(5 * 5 / 18 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto10_300.Text = Fix(10 * 5 / 18 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto15_300.Text = Fix(15 * 5 / 18 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto20_300.Text = Fix(20 * 5 / 18 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales))
                Adelanto36_300.Text = Fix(36 * 5 / 18 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales))
            End If
        End If
        ' This is a separate If rather than an ElseIf, so if both conditions hold, this later
        ' branch overwrites the cells. Each cell is a fixed row constant times the flight time
        ' times 100 times the cosine, divided by 2.54 before Fix. The constants 2.68224, 4.02336
        ' and 5.36448 are 2, 3 and 4 times 1.34112. For example, 1.34112 with flight time 0.2 at
        ' angle 0 gives 1.34112*0.2*100/2.54 ≈ 10.56, shown as 10.
        If RadioButtonInglesas.Checked = True Then
            If Vuelo50.Text <> "" Then
                Adelanto5_50.Text = Fix(1.34112 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto10_50.Text = Fix(2.68224 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto15_50.Text = Fix(4.02336 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto20_50.Text = Fix(5.36448 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto36_50.Text = Fix(9.83488 * Vuelo50.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto5_100.Text = Fix(1.34112 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto10_100.Text = Fix(2.68224 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto15_100.Text = Fix(4.02336 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto20_100.Text = Fix(5.36448 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto36_100.Text = Fix(9.83488 * Vuelo100.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto5_150.Text = Fix(1.34112 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto10_150.Text = Fix(2.68224 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto15_150.Text = Fix(4.02336 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto20_150.Text = Fix(5.36448 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto36_150.Text = Fix(9.83488 * Vuelo150.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto5_200.Text = Fix(1.34112 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto10_200.Text = Fix(2.68224 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto15_200.Text = Fix(4.02336 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto20_200.Text = Fix(5.36448 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto36_200.Text = Fix(9.83488 * Vuelo200.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto5_250.Text = Fix(1.34112 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto10_250.Text = Fix(2.68224 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto15_250.Text = Fix(4.02336 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto20_250.Text = Fix(5.36448 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto36_250.Text = Fix(9.83488 * Vuelo250.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto5_300.Text = Fix(1.34112 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto10_300.Text = Fix(2.68224 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto15_300.Text = Fix(4.02336 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto20_300.Text = Fix(5.36448 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
                Adelanto36_300.Text = Fix(9.83488 * Vuelo300.Text * 100 * Math.Cos(RadianesLaterales) / 2.54)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the first run of non-tab characters in Cadena into Sep_por_tabulador and puts the
    ''' text after the tab that ended it into Linea. For example, Tab &amp; "abc" &amp; Tab &amp;
    ''' "de" gives "abc" and "de". Because leading tabs are skipped, an empty field between
    ''' consecutive tabs is never returned; when no tab remains, Linea becomes empty.
    ''' </summary>
    Public Sub Sep_por_tab(ByVal Cadena As String)
        Sep_por_tabulador = ""
        ' VB's And does not short-circuit, so Mid runs even on an empty string; it returns an
        ' empty string there, and the loop ends.
        While Len(Cadena) > 0 And (Mid(Cadena, 1, 1) = vbTab)
            Cadena = Mid(Cadena, 2)
        End While
        While Len(Cadena) > 0 And (Not Mid(Cadena, 1, 1) = vbTab)
            Sep_por_tabulador = Sep_por_tabulador + Mid(Cadena, 1, 1)
            Cadena = Mid(Cadena, 2)
        End While
        ' Taking Mid from position 2 drops the tab that stopped the loop above.
        Linea = Mid(Cadena, 2)
    End Sub
    ''' <summary>
    ''' Parses the same way as Sep_por_tab, but the remainder goes to ComprobarDatos, so Linea from
    ''' an ongoing Sep_por_tab walk is not overwritten.
    ''' </summary>
    Public Sub Sep_por_tab_Comprobacion(ByVal Cadena As String)
        Sep_por_tabulador = ""
        While Len(Cadena) > 0 And (Mid(Cadena, 1, 1) = vbTab)
            Cadena = Mid(Cadena, 2)
        End While
        While Len(Cadena) > 0 And (Not Mid(Cadena, 1, 1) = vbTab)
            Sep_por_tabulador = Sep_por_tabulador + Mid(Cadena, 1, 1)
            Cadena = Mid(Cadena, 2)
        End While

        ComprobarDatos = Mid(Cadena, 2)
    End Sub
End Class
