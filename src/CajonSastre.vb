' Estimates a ballistic coefficient from two velocities measured a known distance apart, and opens
' a few other tool forms. Each velocity is mapped to a value by a formula chosen by velocity band.
' The coefficient is the distance in feet divided by the difference of the two mapped values,
' minus 0.02. Calc_CB_Click asks for the inputs by InputBox and shows the result, converting
' metric entries to feet units when Form2 has RadioButtonComerciales or RadioButtonMisCartuchos
' checked. CalcularCoefBal and CalcularCoefBalInglesas apply the same bands to the shared fields
' VelIni and VelA50 over a fixed distance and leave the result in CoBa, while Sep_por_tab takes
' one tab-separated field off a text row.
Imports System.Math
Public Class CajonSastre

    ''' <summary>
    ''' VelIni and VelA50 are the inputs of CalcularCoefBal and CalcularCoefBalInglesas; the first
    ''' treats them as m/s and converts them, the second uses them unchanged as fps.
    ''' </summary>
    Public Tvuelo, VelIni, VelA50 As Double
    Public FilaCB_0 As Integer
    ''' <summary>
    ''' CoBa receives the coefficient from CalcularCoefBal or CalcularCoefBalInglesas, so it only
    ''' holds a result after one of them has run with VelIni and VelA50 already set.
    ''' </summary>
    Public CoBa As Double

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form5.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Calc_CB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc_CB.Click

        ' The metric options and RadioButtonInglesas are tested by separate Ifs, so with none of
        ' them checked the click does nothing.
        If Form2.RadioButtonComerciales.Checked = True Or Form2.RadioButtonMisCartuchos.Checked = True Then

            Dim CB, Crono_D, Vel0, VelC, V2, V1, V1s, V2s, LogV1, LogV2 As Double
            ' An empty, cancelled or non-numeric InputBox answer ends the calculation, with no
            ' coefficient shown.
            Dim Respuesta As String = InputBox("Distancia al cronógrafo en metros")
            If Not IsNumeric(Respuesta) Then Exit Sub
            Crono_D = CType(Respuesta, Double)
            ' Dividing by 0.3048 turns metres into feet, and multiplying by 3.28084 below turns
            ' m/s into fps, so the bands and constants are always applied in feet units.
            Crono_D = Crono_D / 0.3048
            Respuesta = InputBox("Velocidad inicial en m/sg")
            If Not IsNumeric(Respuesta) Then Exit Sub
            Vel0 = CType(Respuesta, Double)
            Vel0 = Vel0 * 3.28084
            Respuesta = InputBox("Velocidad en el cronógrafo en m/sg")
            If Not IsNumeric(Respuesta) Then Exit Sub
            VelC = CType(Respuesta, Double)
            VelC = VelC * 3.28084
            ' Both velocities pass through the same bands from fastest to slowest. An edge value
            ' such as 2600 matches two Ifs, and the later, lower band overwrites the result.
            ' Neighbouring bands nearly agree at their shared edge: 970 gives about 11798.05 from
            ' the cubic form and 11798.06 from the reciprocal form.
            If Vel0 >= 2600 Then
                V1s = 21789.89 - (546.6879482953588 * (Vel0 ^ (0.45)))
            End If
            If VelC >= 2600 Then
                V2s = 21789.89 - (546.6879482953588 * (VelC ^ (0.45)))
            End If
            If Vel0 >= 1800 And Vel0 <= 2600 Then
                V1s = 31227.1 - (2671.043125452638 * (Vel0 ^ (0.3)))
            End If
            If VelC >= 1800 And VelC <= 2600 Then
                V2s = 31227.1 - (2671.043125452638 * (VelC ^ (0.3)))
            End If
            ' Base-10 logarithms are built from natural logs; they are computed for every input
            ' but only read by the two log-form bands.
            LogV1 = ((Log(Vel0)) / Log(10))
            LogV2 = ((Log(VelC)) / Log(10))
            If VelC >= 1370 And VelC <= 1800 Then
                V2s = 62875.33 - (17496.698169616877 * LogV2)
            End If
            If Vel0 >= 1370 And Vel0 <= 1800 Then
                V1s = 62875.33 - (17496.698169616877 * LogV1)
            End If
            If VelC >= 1230 And VelC <= 1370 Then
                V2s = 10449552.685972087 / (VelC ^ (1)) + 365.69
            End If
            If Vel0 >= 1230 And Vel0 <= 1370 Then
                V1s = 10449552.685972087 / (Vel0 ^ (1)) + 365.69
            End If
            If VelC >= 970 And VelC <= 1230 Then
                V2s = (5260263504655.169) / (VelC ^ (3)) + 6034.48
            End If
            If Vel0 >= 970 And Vel0 <= 1230 Then
                V1s = (5260263504655.169) / (Vel0 ^ (3)) + 6034.48
            End If
            If VelC >= 790 And VelC <= 970 Then
                V2s = (16848335.4220143666) * (1 / (VelC ^ (1))) - 5571.36
            End If
            If Vel0 >= 790 And Vel0 <= 970 Then
                V1s = (16848335.4220143666) * (1 / (Vel0 ^ (1))) - 5571.36
            End If
            If Vel0 > 0 And Vel0 <= 790 Then
                V1s = 158436.8 - (49240.70927654962 * LogV1)
            End If
            If VelC > 0 And VelC <= 790 Then
                V2s = 158436.8 - (49240.70927654962 * LogV2)
            End If
            ' In every band the mapped value rises as velocity falls, so the denominator is
            ' positive when the chronograph velocity is below the initial one. Equal velocities
            ' make it zero, and Double division then gives Infinity rather than raising an error.
            CB = Crono_D / (V2s - V1s) - 0.02
            MsgBox("Coeficiente Balistico - Metodo Velocidad Terminal = " & CB)

        End If

        If Form2.RadioButtonInglesas.Checked = True Then
            Dim CB, Crono_D, Vel0, VelC, V2, V1, V1s, V2s, LogV1, LogV2 As Double
            Dim Respuesta As String = InputBox("Distance chronographs (yds)")
            If Not IsNumeric(Respuesta) Then Exit Sub
            Crono_D = CType(Respuesta, Double)
            ' Yards times 3 gives feet; in this branch the velocities are already in fps and are
            ' not converted.
            Crono_D = Crono_D * 3
            Respuesta = InputBox("Muzzle velocity (fsp)")
            If Not IsNumeric(Respuesta) Then Exit Sub
            Vel0 = CType(Respuesta, Double)
            Respuesta = InputBox("Terminal velocity in chronograph (fps)")
            If Not IsNumeric(Respuesta) Then Exit Sub
            VelC = CType(Respuesta, Double)
            If Vel0 >= 2600 Then
                V1s = 21789.89 - (546.6879482953588 * (Vel0 ^ (0.45)))
            End If
            If VelC >= 2600 Then
                V2s = 21789.89 - (546.6879482953588 * (VelC ^ (0.45)))
            End If
            If Vel0 >= 1800 And Vel0 <= 2600 Then
                V1s = 31227.1 - (2671.043125452638 * (Vel0 ^ (0.3)))
            End If
            If VelC >= 1800 And VelC <= 2600 Then
                V2s = 31227.1 - (2671.043125452638 * (VelC ^ (0.3)))
            End If
            LogV1 = ((Log(Vel0)) / Log(10))
            LogV2 = ((Log(VelC)) / Log(10))
            If VelC >= 1370 And VelC <= 1800 Then
                V2s = 62875.33 - (17496.698169616877 * LogV2)
            End If
            If Vel0 >= 1370 And Vel0 <= 1800 Then
                V1s = 62875.33 - (17496.698169616877 * LogV1)
            End If
            If VelC >= 1230 And VelC <= 1370 Then
                V2s = 10449552.685972087 / (VelC ^ (1)) + 365.69
            End If
            If Vel0 >= 1230 And Vel0 <= 1370 Then
                V1s = 10449552.685972087 / (Vel0 ^ (1)) + 365.69
            End If
            If VelC >= 970 And VelC <= 1230 Then
                V2s = (5260263504655.169) / (VelC ^ (3)) + 6034.48
            End If
            If Vel0 >= 970 And Vel0 <= 1230 Then
                V1s = (5260263504655.169) / (Vel0 ^ (3)) + 6034.48
            End If
            If VelC >= 790 And VelC <= 970 Then
                V2s = (16848335.4220143666) * (1 / (VelC ^ (1))) - 5571.36
            End If
            If Vel0 >= 790 And Vel0 <= 970 Then
                V1s = (16848335.4220143666) * (1 / (Vel0 ^ (1))) - 5571.36
            End If
            If Vel0 >= 0 And Vel0 <= 790 Then
                V1s = 158436.8 - (49240.70927654962 * LogV1)
            End If
            If VelC >= 0 And VelC <= 790 Then
                V2s = 158436.8 - (49240.70927654962 * LogV2)
            End If
            ' Example: 50 yd gives 150 ft. An initial 1000 fps falls in the cubic band:
            ' 5260263504655.169 / 1e9 + 6034.48 ≈ 11294.74. A chronograph 900 fps falls in the
            ' reciprocal band: 18720.37 − 5571.36 ≈ 13149.01. So CB ≈ 150 / 1854.27 − 0.02 ≈
            ' 0.0609.
            CB = Crono_D / (V2s - V1s) - 0.02
            MsgBox("Ballistic Coeffient by Terminal velocity= " & CB)

        End If

    End Sub
    Private Sub CalcularCoefBal()
        Dim CB, crono_D, Vel_0, vel_C, V2, V1, V1s, V2s, LogV1, LogV2 As Double
        ' 164.04199475065616 equals 50 / 0.3048, that is 50 m expressed in feet, used with VelIni
        ' and VelA50 converted from m/s below.
        crono_D = 164.04199475065616
        Vel_0 = VelIni
        Vel_0 = Vel_0 * 3.28084
        vel_C = VelA50
        vel_C = vel_C * 3.28084
        ' These are the same band formulas and constants as in Calc_CB_Click, applied after the
        ' unit conversion above.
        If Vel_0 > 2600 Then
            V1s = 21789.89 - (546.6879482953588 * (Vel_0 ^ (0.45)))
        End If
        If vel_C > 2600 Then
            V2s = 21789.89 - (546.6879482953588 * (vel_C ^ (0.45)))
        End If
        If Vel_0 > 1800 And Vel_0 < 2600 Then
            V1s = 31227.1 - (2671.043125452638 * (Vel_0 ^ (0.3)))
        End If
        If vel_C > 1800 And vel_C < 2600 Then
            V2s = 31227.1 - (2671.043125452638 * (vel_C ^ (0.3)))
        End If
        LogV1 = ((Log(Vel_0)) / Log(10))
        LogV2 = ((Log(vel_C)) / Log(10))

        If vel_C > 1370 And vel_C < 1800 Then
            V2s = 62875.33 - (17496.698169616877 * LogV2)
        End If
        If Vel_0 > 1370 And Vel_0 < 1800 Then
            V1s = 62875.33 - (17496.698169616877 * LogV1)
        End If
        If vel_C > 1230 And vel_C < 1370 Then
            V2s = 10449552.685972087 / (vel_C ^ (1)) + 365.69
        End If
        If Vel_0 > 1230 And Vel_0 < 1370 Then
            V1s = 10449552.685972087 / (Vel_0 ^ (1)) + 365.69
        End If
        If vel_C > 970 And vel_C < 1230 Then
            V2s = (5260263504655.169) / (vel_C ^ (3)) + 6034.48
        End If
        If Vel_0 > 970 And Vel_0 < 1230 Then
            V1s = (5260263504655.169) / (Vel_0 ^ (3)) + 6034.48
        End If
        If vel_C > 790 And vel_C < 970 Then
            V2s = (16848335.4220143666) * (1 / (vel_C ^ (1))) - 5571.36
        End If
        If Vel_0 > 790 And Vel_0 < 970 Then
            V1s = (16848335.4220143666) * (1 / (Vel_0 ^ (1))) - 5571.36
        End If
        If Vel_0 > 0 And Vel_0 < 790 Then
            V1s = 158436.8 - (49240.70927654962 * LogV1)
        End If
        If vel_C > 0 And vel_C < 790 Then
            V2s = 158436.8 - (49240.70927654962 * LogV2)
        End If
        CB = crono_D / (V2s - V1s) - 0.02
        ' The result is stored rather than shown, so any display is left to whatever reads CoBa
        ' afterwards.
        CoBa = CB
    End Sub
    Private Sub CalcularCoefBalInglesas()
        Dim CB, crono_D, Vel_0, vel_C, V2, V1, V1s, V2s, LogV1, LogV2 As Double
        ' 150 ft equals 50 yd; VelIni and VelA50 are used as fps with no conversion.
        crono_D = 150
        Vel_0 = VelIni
        vel_C = VelA50
        If Vel_0 >= 2600 Then
            V1s = 21789.89 - (546.6879482953588 * (Vel_0 ^ (0.45)))
        End If
        If vel_C >= 2600 Then
            V2s = 21789.89 - (546.6879482953588 * (vel_C ^ (0.45)))
        End If
        If Vel_0 >= 1800 And Vel_0 <= 2600 Then
            V1s = 31227.1 - (2671.043125452638 * (Vel_0 ^ (0.3)))
        End If
        If vel_C >= 1800 And vel_C <= 2600 Then
            V2s = 31227.1 - (2671.043125452638 * (vel_C ^ (0.3)))
        End If
        LogV1 = ((Log(Vel_0)) / Log(10))
        LogV2 = ((Log(vel_C)) / Log(10))

        If vel_C >= 1370 And vel_C <= 1800 Then
            V2s = 62875.33 - (17496.698169616877 * LogV2)
        End If
        If Vel_0 >= 1370 And Vel_0 <= 1800 Then
            V1s = 62875.33 - (17496.698169616877 * LogV1)
        End If
        If vel_C >= 1230 And vel_C <= 1370 Then
            V2s = 10449552.685972087 / (vel_C ^ (1)) + 365.69
        End If
        If Vel_0 >= 1230 And Vel_0 <= 1370 Then
            V1s = 10449552.685972087 / (Vel_0 ^ (1)) + 365.69
        End If
        If vel_C >= 970 And vel_C <= 1230 Then
            V2s = (5260263504655.169) / (vel_C ^ (3)) + 6034.48
        End If
        If Vel_0 >= 970 And Vel_0 <= 1230 Then
            V1s = (5260263504655.169) / (Vel_0 ^ (3)) + 6034.48
        End If
        If vel_C >= 790 And vel_C <= 970 Then
            V2s = (16848335.4220143666) * (1 / (vel_C ^ (1))) - 5571.36
        End If
        If Vel_0 >= 790 And Vel_0 <= 970 Then
            V1s = (16848335.4220143666) * (1 / (Vel_0 ^ (1))) - 5571.36
        End If
        If Vel_0 > 0 And Vel_0 <= 790 Then
            V1s = 158436.8 - (49240.70927654962 * LogV1)
        End If
        If vel_C > 0 And vel_C <= 790 Then
            V2s = 158436.8 - (49240.70927654962 * LogV2)
        End If
        CB = crono_D / (V2s - V1s) - 0.02
        ' The coefficient overwrites CoBa, the same field CalcularCoefBal writes, so the last
        ' routine to run decides its value.
        CoBa = CB
    End Sub
    'Procedimiento para convertir fila (string) de XLS a vector de dobles
    Public Sub Sep_por_tab(ByVal Cadena As String)
        ' Sep_por_tabulador and linea are shared state kept outside this method: the first
        ' receives the extracted field, the second the rest of the row after the tab that ends it.
        Sep_por_tabulador = ""
        ' Leading tabs are skipped, so consecutive tabs never produce an empty field. And does not
        ' short-circuit, but Mid on an empty string returns "" and raises no error.
        Do While Len(Cadena) > 0 And Mid(Cadena, 1, 1) = vbTab
            Cadena = Mid(Cadena, 2)
        Loop
        Do While Len(Cadena) > 0 And Mid(Cadena, 1, 1) <> vbTab
            Sep_por_tabulador = Sep_por_tabulador & Mid(Cadena, 1, 1)
            Cadena = Mid(Cadena, 2)
        Loop
        ' Example: vbTab & "12" & vbTab & "3.5" gives Sep_por_tabulador "12" and linea "3.5". With
        ' no tab after the field, linea becomes "" because Mid past the end returns "". Cadena is
        ' ByVal, so only linea carries the remainder back.
        linea = Mid(Cadena, 2)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PasoEstria.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MirasAbiertas.Show()
    End Sub

    ''' <summary>
    ''' Nothing is initialised on load, so the public fields stay at zero until a caller assigns
    ''' them.
    ''' </summary>
    Private Sub CajonSastre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
