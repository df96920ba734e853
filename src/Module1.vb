' Module members are shared program-wide state, reachable by unqualified name from any code in the
' project and alive for the whole run.
Partial Module Module1
    Public NumeroRegistros As Integer
    Public AnguloElevacion As Double
    Public SenoAngElev As Double
    Public CosenoAngElev As Double
    Public Tangente As Double
    Public FactorCorreccion As Double, i As Long
    Public MyPath As String
    Public RutaCompleta As String
    Public NumeroFilasAmostrar As Integer
    Public NumUltCelda As String
    ''' <summary>
    ''' With one trailing As clause, Visual Basic gives every name in the list that type, so all six
    ''' are Double.
    ''' </summary>
    Public diametro, diametromm, PesoGrains, PesoGramos, AlturaVisor, CB As Double
    Public Vini As Integer
    Public Vel50, Vel100, Vel150, Vel200, Vel250, Vel300 As Double
    ''' <summary>
    ''' Besides the steps of 50, this set holds three extra suffixes: 137, 183 and 274.
    ''' </summary>
    Public Altura50, Altura100, Altura150, Altura200, Altura250, Altura137, Altura183, Altura274, Altura300 As Double
    Public Ene0, Ene50, Ene100, Ene150, Ene200, Ene250, Ene300 As Double
    Public DS As Double
    Public NuevaBala As String
    Public Ruta As String = "c:\Balistica de Monteria\MisBalas.txt"
    Public NombreBala, TextLine, Sep_por_tabulador, linea As String
    ''' <summary>
    ''' An upper bound of 1841 gives 1842 slots, and the split array below keeps one row per slot
    ''' with 30 columns, indexes 0 to 29.
    ''' </summary>
    Public DatosMetricos(1841) As String
    Public DatosMetricosDesmenuzados(1841, 29) As String
    Public Cañon(1840) As String
    Public CañonDesmenuzados(1840, 1) As String
    ''' <summary>
    ''' These 906 slots are typed Object, unlike the String arrays.
    ''' </summary>
    Public DatosIngleses(905) As Object
    Public varMatriz As Object
    Public DatosInglesesDesmenuzados(905, 29) As String
    Public Primera_Fila As Integer
    Public Primera_Column As Integer
    Public num_Filas As Integer
    Public num_Col As Integer
    Public SegundoCeroIni, NuevoSegundoCero As Double
    Public TodoLeido As Boolean
    Public VelIniLeida As Boolean
    Public DSeccional As Double
    Public LongitudStringBala As Integer
    Public NumId As Integer

    ''' <summary>
    ''' The P and S blocks mirror each other, with one Double per suffix from 0 to 300 in steps of
    ''' 50.
    ''' </summary>
    Public PV0, PV50, PV100, PV150, PV200, PV250, PV300 As Double
    Public SV0, SV50, SV100, SV150, SV200, SV250, SV300 As Double
    Public PE0, PE50, PE100, PE150, PE200, PE250, PE300 As Double
    Public SE0, SE50, SE100, SE150, SE200, SE250, SE300 As Double
    Public PT0, PT50, PT100, PT150, PT200, PT250, PT300 As Double
    Public ST0, ST50, ST100, ST150, ST200, ST250, ST300 As Double
    Public PCB, PDS As Double
    Public SCB, SDS As Double
    Public PT As String
    Public PC As Double
    Public PM As Double
    Public PLC As Double
    Public ST As String
    Public SC As Double
    Public SM As Double
    Public SLC As Double
    Public PAV As Double
    Public SAV As Double
End Module
