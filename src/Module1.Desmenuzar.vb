' Splits the tab-separated catalogue lines in DatosMetricos and DatosIngleses into two-dimensional
' arrays, one row per line and 29 columns. Sep_por_tab takes the next field from the shared
' variable linea into Sep_por_tabulador and writes the rest back to linea, so the fields must be
' read strictly left to right. Columns 1–2 and 4–29 are stored as numbers and column 3 as text.
Partial Module Module1

    Sub Pasar_DM_a_DMD()
        Dim Temp As Double, tmp As String, cont As Integer
        ' Rows begin at index 1 and stop one short of the upper bound, and each row keeps its
        ' source index.
        For i = 1 To UBound(DatosMetricos) - 1
            linea = DatosMetricos(i)
            Sep_por_tab(linea)
            ' The Double round-trip makes the field numeric; non-numeric text throws here. An empty
            ' field is left empty, as the lists read "" as a figure the catalogue lacks.
            If Sep_por_tabulador <> "" Then Temp = Sep_por_tabulador : DatosMetricosDesmenuzados(i, 1) = Temp
            Sep_por_tab(linea)
            If Sep_por_tabulador <> "" Then Temp = Sep_por_tabulador : DatosMetricosDesmenuzados(i, 2) = Temp
            Sep_por_tab(linea)
            tmp = Sep_por_tabulador
            ' Only the metric description is padded to a fixed width.
            tmp = MostrarTexto(tmp)
            DatosMetricosDesmenuzados(i, 3) = tmp
            For cont = 4 To 29
                Sep_por_tab(linea)
                If Sep_por_tabulador <> "" Then Temp = Sep_por_tabulador : DatosMetricosDesmenuzados(i, cont) = Temp
            Next cont
        Next i
    End Sub

    Function MostrarTexto(ByVal Frase As String) As String
        Dim cont As Integer, long_tex As Integer
        long_tex = Len(Frase)
        ' The loop runs 81 − length times. A 70-character text gains 11 spaces, which makes 81. A
        ' text of 81 characters or more is returned unchanged.
        For cont = 0 To (80 - long_tex)
            Application.DoEvents()
            Frase += " "
            Application.DoEvents()
        Next cont
        MostrarTexto = Frase
    End Function

    Sub Pasar_DI_a_DID()
        Dim Temp As Double, tmp As String, cont As Integer
        For i = 1 To UBound(DatosIngleses) - 1
            linea = DatosIngleses(i)
            Sep_por_tab(linea)
            If Sep_por_tabulador <> "" Then Temp = Sep_por_tabulador : DatosInglesesDesmenuzados(i, 1) = Temp
            Sep_por_tab(linea)
            If Sep_por_tabulador <> "" Then Temp = Sep_por_tabulador : DatosInglesesDesmenuzados(i, 2) = Temp
            Sep_por_tab(linea)
            tmp = Sep_por_tabulador
            ' Unlike the metric data, the English description is stored without padding.
            DatosInglesesDesmenuzados(i, 3) = tmp
            For cont = 4 To 29
                Sep_por_tab(linea)
                If Sep_por_tabulador <> "" Then Temp = Sep_por_tabulador : DatosInglesesDesmenuzados(i, cont) = Temp
            Next cont
        Next i
    End Sub

    Sub Sep_por_tab(ByVal Cadena As String)
        Sep_por_tabulador = ""
        ' Two tabs in a row hold an empty field, which yields "" and keeps later columns in place.
        Do While Len(Cadena) > 0 And Mid(Cadena, 1, 1) <> vbTab
            Sep_por_tabulador = Sep_por_tabulador & Mid(Cadena, 1, 1)
            Cadena = Mid(Cadena, 2)
        Loop
        ' Skips the tab. When no tab was found, linea becomes "", so every later field reads as
        ' empty.
        linea = Mid(Cadena, 2)
    End Sub
End Module
