' Shows a web page about the cartridge picked in Form7's grid. The constructor reads the selected
' row's diameter from column 0 and picks a Select Case branch by exact equality; for most
' diameters it also reads the cartridge name from column 2 and tests it against a run of
' substrings, each hit passing a fixed address to WebBrowser1.Navigate through the shared Ruta and
' TestPos fields. Every branch runs all of its tests with no early exit, so a later hit replaces
' an earlier navigation. Runtime errors in the lookup all land on one handler that reports them in
' a message box. The return button closes this form and shows Form2, and Sep_por_tab splits
' tab-separated text into the shared fields Sep_por_tabulador and Linea.
Option Compare Text
''' <summary>
''' Form7 and Form2 are used through their default instances, so the constructor reads the grid row
''' and radio buttons of whichever instances the program is currently using.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Receives the field that Sep_por_tab cuts from the front of its input; it is reset to an
    ''' empty string at the start of each call, so it never carries text over from an earlier call.
    ''' </summary>
    Dim Sep_por_tabulador As String
    ''' <summary>
    ''' After Sep_por_tab runs, holds the text that follows the first field and its closing tab, so
    ''' passing it back in reads the next field.
    ''' </summary>
    Dim Linea As String
    ''' <summary>
    ''' Last address handed to WebBrowser1.Navigate; each matching test overwrites it, so after the
    ''' constructor it holds the address of the final hit, or stays Nothing when no branch
    ''' navigated.
    ''' </summary>
    Dim Ruta As String
    ''' <summary>
    ''' Position returned by InStr for the current test; only whether it is above 0 matters, meaning
    ''' the pattern occurs somewhere in Calibre, and each test overwrites it.
    ''' </summary>
    Dim TestPos As Integer
    ''' <summary>
    ''' Builds the form and does the whole lookup during construction, so the page is chosen once
    ''' per instance and showing another row needs a new instance. Callers always get a form back,
    ''' even when the lookup fails, because every error is handled inside.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' From here on, any runtime error jumps straight to fin and skips the rest of the lookup,
        ' and the form is still built and returned. Lines above this statement are not covered by
        ' it. Error 91 asks for a cartridge at fin; any other error, such as a diameter cell that
        ' CDbl cannot convert, shows its description there, with an empty browser.
        On Error GoTo fin
        Dim DiametroPulgadas As Double
        ' Column 0 of Form7's current row must hold the diameter in inches; a grid with no
        ' selected row leaves CurrentRow as Nothing, which is where error 91 comes from. Because
        ' this read happens before the button caption is set, a failure here also leaves Volver
        ' with its designer text.
        DiametroPulgadas = CDbl(Form7.DataGridView1.CurrentRow.Cells.Item(0).Value)
        Sep_por_tab(Linea)
        ' Both radio buttons are read from Form2 at construction time only, so changing them later
        ' does not relabel a Form4 that is already open. If neither is checked the designer
        ' caption stays; if both were, the second test would win because it runs later.
        If Form2.RadioButtonComerciales.Checked Then Volver.Text = "VOLVER"
        If Form2.RadioButtonInglesas.Checked Then Volver.Text = "RETURN"
        ' Calibre is assigned only inside branches that test names; branches with one fixed
        ' address never read column 2, so any name in the row is ignored there.
        Dim Calibre As String
        Dim Seleccion As String
        ' Each Case compares the Double by exact equality, with no rounding or ranges: a cell
        ' holding 0.224 matches the literal 0.224, while 0.2235 matches none of the values and
        ' falls through to Case Else.
        Select Case DiametroPulgadas
            ' All five tests run against the same Calibre, and one name can hit more than one: "17
            ' Rem Fireball" contains both "17 REM" and "Fireball", so the browser is sent to the
            ' .17 Remington page and then to the Fireball page.
            Case Is = 0.172
                ' Column 2 holds the cartridge name, converted implicitly to String. An empty cell
                ' leaves Calibre as Nothing, so InStr returns 0 and nothing matches. A DBNull
                ' value cannot convert to String, so it raises an error that fin reports.
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "17 HMR"
                ' InStr with CompareMethod.Text ignores case, so "17 hmr" in the grid still
                ' matches; it returns 0 when Calibre does not contain the pattern, and the If then
                ' skips the navigation.
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.17_HMR")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The pattern has a space after 17, so a name written "17Mach" without one does
                ' not match.
                Seleccion = "17 Mach"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.17_HM2")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "17 Hornet"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.17_Hornet")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "17 REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.17_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "Fireball"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.17_Remington_Fireball")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Diameters that have a single page navigate at once without reading column 2, so
            ' every row with this diameter opens the same address whatever its name.
            Case Is = 0.204
                Ruta = ("http://en.wikipedia.org/wiki/.204_Ruger")
                WebBrowser1.Navigate(Ruta)
            ' Same fixed-address form: any row whose diameter is exactly 0.22 opens this address
            ' regardless of the name in column 2.
            Case Is = 0.22
                Ruta = ("http://en.wikipedia.org/wiki/5.45%C3%9739mm")
                WebBrowser1.Navigate(Ruta)
            Case Is = 0.221
                Ruta = ("http://en.wikipedia.org/wiki/.221_Remington_Fireball")
                WebBrowser1.Navigate(Ruta)
            Case Is = 0.222
                Ruta = ("http://en.wikipedia.org/wiki/.222_Remington")
                WebBrowser1.Navigate(Ruta)
            ' 0.221, 0.222 and 0.223 are separate exact values, so a row holding 0.2225 falls past
            ' all three to Case Else.
            Case Is = 0.223
                Ruta = ("http://es.wikipedia.org/wiki/.223_Remington")  'original en inglés
                WebBrowser1.Navigate(Ruta)
            ' The longest list of tests, and all of them run for every 0.224 row. Several pairs
            ' target one page written with and without spaces (5.7x28, 5.6x52, 5.6x57), because
            ' InStr matches characters exactly apart from case: "5.7X28" hits the first form, "5.7
            ' X 28" only the second.
            Case Is = 0.224
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                ' WSSM alone is enough to match, so any 0.224 name with those four letters
                ' together goes to this address.
                Seleccion = "WSSM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = (" http://es.wikipedia.org/wiki/.223_Winchester_Super_Short_Magnum") 'original en inglés
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "5.7x28"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = (" http://es.wikipedia.org/wiki/5,7x28mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "5.7 x 28"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = (" http://es.wikipedia.org/wiki/5,7x28mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Under text comparison "22-250 REM" and the later "22-250 Rem" are the same
                ' pattern, so a name that contains it navigates twice to the same address.
                Seleccion = "22-250 REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.22-250_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' This pair shares its address with the fixed 0.227 branch, so 5.6x52 names reach
                ' the same page from either diameter.
                Seleccion = "5.6x52"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/5.6x52mmR")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "5.6 x 52"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/5.6x52mmR")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' A bare "5.56" also matches every name that contains "5.56 NATO", so such rows
                ' hit this test and the later NATO test, both with one address. A name such as
                ' "5.56 NATO / 223 Rem" also hits "223 Rem" further down, and that later test
                ' decides the page.
                Seleccion = "5.56"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/5.56%C3%9745mm_NATO")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "218 Bee"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.218_Bee")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The name only needs to contain WEATHERBY in any case, so any 0.224 row naming
                ' that maker reaches this page whatever else it says.
                Seleccion = "WEATHERBY"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.224_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "WMR"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.22_Winchester_Magnum_Rimfire")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Matches any name containing Hornet; only the 0.224 diameter keeps this apart
                ' from the 17 Hornet test in the 0.172 branch.
                Seleccion = "Hornet"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.22_Hornet")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Every name that reaches this test has already hit the bare 5.56 test, which sent
                ' the browser to the same address first.
                Seleccion = "5.56 NATO"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/5.56%C3%9745mm_NATO")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "22-250 Rem"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.22-250_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Runs after both 5.56 tests, so for a name that mentions 5.56 and 223 Rem, this
                ' address is the last one handed to the browser.
                Seleccion = "223 Rem"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.223_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "220 Swift"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.220_Swift")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Last pair in the 0.224 branch, so a 5.6x57 name that also contained an earlier
                ' pattern ends on this address.
                Seleccion = "5.6x57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/5.6%C3%9757mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "5.6 x 57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/5.6%C3%9757mm")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Exact 0.227 rows open the same 5.6x52 page that the 0.224 branch picks for 5.6x52
            ' names, without looking at the name.
            Case Is = 0.227
                Ruta = ("http://en.wikipedia.org/wiki/5.6x52mmR")
                WebBrowser1.Navigate(Ruta)
            ' Four tests; a 0.243 name that matches none of them leaves the browser blank and
            ' shows no message, because only Case Else reports a missing page.
            Case Is = 0.243
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                ' The pattern carries a space on each side, so it matches only when the name has
                ' spaces around 6 mm PPC: "Lapua 6 mm PPC USA" hits, but a name that starts or
                ' ends with "6 mm PPC" does not.
                Seleccion = " 6 mm PPC "
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6_mm_PPC")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Needs the whole phrase in this order; "243 WSSM" on its own, without WINCHESTER
                ' in front, does not match.
                Seleccion = "WINCHESTER 243 WSSM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = (" http://en.wikipedia.org/wiki/.243_Winchester_Super_Short_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Only the short form is tested, so a name with "240 Weatherby" spelled out does
                ' not contain "240 Wby" and gets no page in this branch.
                Seleccion = "240 Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.240_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "243 WIN" also matches "243 Winchester", since InStr only needs those characters
                ' to appear somewhere in the name.
                Seleccion = "243 WIN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.243_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Three tests for three different names; "6XC" is short, so any name with those three
            ' characters together, in any case, hits it.
            Case Is = 0.244
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "6 mm REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6_mm_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The spaces around mm are part of the pattern, so "6mm BR" matches neither this
                ' test nor "6 mm REM".
                Seleccion = "6 mm BR"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6_mm_BR_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6XC"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6_mm_XC")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' "257 Wby" and the later bare "WEATHERBY" lead to one page: "257 Wby (Weatherby)"
            ' navigates there twice, and "257 Weatherby Magnum", which does not contain "257 Wby",
            ' reaches it only through the last test.
            Case Is = 0.257
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "257 Roberts"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.257_Roberts")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "257 Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.257_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Position in the name does not matter for InStr, so "Winchester 25 WSSM" matches
                ' as well as "25 WSSM".
                Seleccion = "25 WSSM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.25_Winchester_Super_Short_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "25-06"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.25-06_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "WEATHERBY"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.257_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Only one pattern, in two spellings; a 0.258 row whose name lacks 6.5x52 in both
            ' forms gets no page and no message.
            Case Is = 0.258
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "6.5x52"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5%C3%9752mm_Mannlicher-Carcano")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5 x 52"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5%C3%9752mm_Mannlicher-Carcano")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Most 6.5 metric names are tried with and without spaces around the x; case does not
            ' matter, so "6.5X55" hits the first form, but mixed spacing such as "6.5 x55" hits
            ' neither and leaves that name without a page.
            Case Is = 0.264
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "6.5x54"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_x_54_mm_Mannlicher-Schoenauer")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5 x 54"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_x_54_mm_Mannlicher-Schoenauer")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Checked before the other metric forms, but none of those patterns occurs inside
                ' "6.5-284", so the order does not change the page for this name.
                Seleccion = "6.5-284"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5-284_Norma")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5x55"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_x_55_mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5 x 55"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_x_55_mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5x57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.municion.org/6_5x57R/6_5x57.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5 x 57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.municion.org/6_5x57R/6_5x57.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5x65"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.chuckhawks.com/6-5x65rws.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5 x 65"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.chuckhawks.com/6-5x65rws.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5x68"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_x_68")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5 x 68"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_x_68")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Needs a space after 6.5 followed by JAP; "6.5 Japanese" contains it and hits,
                ' while "6.5mm Jap" does not.
                Seleccion = "6.5 JAP"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_Jap")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Matched as a prefix, so "6.5 Carcano" hits it as well as "6.5 Carc".
                Seleccion = "6.5 CARC"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.ammunitiontogo.com/index.php/cName/rifle-ammo-65-carcano")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "260 REM" and "264 WIN" are tested after the metric names, so a name containing
                ' one of them and a metric pattern ends on the later page.
                Seleccion = "260 REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.260_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "264 WIN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.264_Winchester_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' None of the last three patterns occurs inside an earlier one, so a name matching
                ' only one of them gets that page alone.
                Seleccion = "6.5 Creedmoor"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_Creedmoor")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5mm REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5mm_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.5 Grendel"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.5_Grendel")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' WEATHERBY is tested first and "270 Wby" later, both pointing at one page, so their
            ' order only changes how many times the browser is sent there.
            Case Is = 0.277
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "WEATHERBY"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.270_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "6.8 SPC"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.8_SPC")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "6.8 SPC" and "6.8mm REM" point at different addresses; "6.8mm Rem SPC" contains
                ' "6.8mm REM" but not "6.8 SPC", so only this test fires for it.
                Seleccion = "6.8mm REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/6.8_mm_Remington_SPC")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "270 WIN" also catches "270 Winchester"; "270 WSM" comes later, so a name that
                ' contains both leads to the WSM page.
                Seleccion = "270 WIN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.270_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "270 Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.270_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "270 WSM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.270_WSM")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Eighteen tests. Order matters where names overlap: "7mm Rem. Mag. / 280" hits "7mm
            ' REM. MAG" early and "280" later, and the .280 address from the later test is the one
            ' handed over last.
            Case Is = 0.284
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "7mm-08"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm-08_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The period after REM is required, and because the pattern stops at MAG, "7mm
                ' Rem. Magnum" matches too.
                Seleccion = "7mm REM. MAG"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7mm RUM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm_Remington_Ultra_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7mm Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' A bare "280" matches any name holding those three digits in any position, so it
                ' overrides any earlier hit in the same name unless a later pattern also matches.
                Seleccion = "280"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.280_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7-30"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7-30_Waters")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7mm STW"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm_STW")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The 7x57, 7x64 and 7x65 pairs cover the no-space and spaced spelling of each
                ' metric name.
                Seleccion = "7x57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_x_57_mm_Mauser")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7 x 57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_x_57_mm_Mauser")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7x64"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_x_64")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7 x 64"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_x_64")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7x65"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_x_64")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7 x 65"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_x_64")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7mm WSM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm_WSM")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "7mm SA UltraMag" and "7mm SAUM" share an address, so either spelling in the
                ' name opens it.
                Seleccion = "7mm SA UltraMag"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm_SAUM")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7mm SAUM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7_mm_SAUM")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Two spaces after 7mm and a trailing period are part of the pattern, so "7mm Rem.
                ' Mag." with one space matches only the earlier "7mm REM. MAG" test.
                Seleccion = "7mm  REM. MAG."
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7mm_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The trailing space must be in the name too, so "7mm RemUltra Mag" at the very
                ' end of the text does not match, while "7mm RemUltra Mag 140gr" does.
                Seleccion = "7mm RemUltra Mag "
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7mm_Remington_Ultra_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Exact 0.285 repeats the 7x57, 7x64 and 7x65 names of the 0.284 branch with other
            ' addresses, so the page for those names depends on which of the two diameters the row
            ' stores.
            Case Is = 0.285
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "7x57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7x57mm_Mauser")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7 x 57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7x57mm_Mauser")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7x64"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7x64mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7 x 64"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7x64mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7x65"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.chuckhawks.com/7x65R.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7 x 65"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.chuckhawks.com/7x65R.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
            Case Is = 0.286
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "7x33"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7x33mm_Sako")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7 x 33"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7x33mm_Sako")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' 0.301 and 0.311 navigate to the same fixed address, and neither reads the name.
            Case Is = 0.301
                Ruta = ("http://en.wikipedia.org/wiki/7.65%C3%9753mm_Argentine")
                WebBrowser1.Navigate(Ruta)
            Case Is = 0.306
                Ruta = ("http://en.wikipedia.org/wiki/7.5_x_55_Schmidt_Rubin")
                WebBrowser1.Navigate(Ruta)
            ' Twenty-four tests run for every 0.308 row. "300 Wby" occurs inside "300 Wby Mag", so
            ' such names hit both tests with one address; "300 WSM" and "300 Win. Short Magnum"
            ' are two spellings of one page.
            Case Is = 0.308
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "307 WIN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.307_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "30-378"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.30-378_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "30-06" is tested in the 0.312 branch too, with the same address, so this name
                ' gets one page from either diameter.
                Seleccion = "30-06"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.30-06_Springfield")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "30-30"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.30-30_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "30 Carbine"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.30_Carbine")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 Whisper"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Whisper")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 Savage"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Savage")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "30 TC"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.chuckhawks.com/30_t-c_first_look.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Written with spaces, so "30R Blaser" does not match.
                Seleccion = "30 R BLASER"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.30_R_Blaser")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The period after WIN is required; "300 Win Mag" without it matches neither this
                ' nor "300 WinMag", which needs the two words joined.
                Seleccion = "300 WIN. MAG"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Winchester_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 RCM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Ruger_Compact_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 WinMag"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Winchester_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Every name that reaches this has already hit "300 Wby" above, which uses the
                ' same address, so the browser is sent there twice.
                Seleccion = "300 Wby Mag"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "30-40 Krag"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.30-40_Krag")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 WSM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_WSM")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 Win. Short Magnum"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_WSM")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 SAUM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Remington_SA_Ultra_Mag")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "300 RUM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_Remington_Ultra_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The pattern is one word after 300, so "300 Blaser Mag" with a space does not
                ' match.
                Seleccion = "300 BLASERMAG"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.blaser.de/index.php?id=510&L=2")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "308 Marlin Express"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.308_Marlin_Express")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "308 WIN" also catches "308 Winchester", since only those characters need to
                ' appear.
                Seleccion = "308 WIN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.308_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Comes after "308 WIN", so a name that mentions both ends on this page.
                Seleccion = "308 NORMA MAG"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.308_Norma_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Last test in the branch: a name that contains 300 AAC and also an earlier
                ' pattern ends with this address.
                Seleccion = "300 AAC"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/300_AAC_Blackout_(7.62%C3%9735mm)")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' The 7.62x53R pair needs the letter R at the end; text comparison still lets
            ' "7.62x53r" through.
            Case Is = 0.309
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "300 H&H MAG"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.300_H%26H_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7.62x53R"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62x53mmR")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7.62 x 53R"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62x53mmR")
                    WebBrowser1.Navigate(Ruta)
                End If
            Case Is = 0.311
                Ruta = ("http://en.wikipedia.org/wiki/7.65%C3%9753mm_Argentine")
                WebBrowser1.Navigate(Ruta)
            Case Is = 0.312
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "30-06"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.30-06_Springfield")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7.62x39"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62%C3%9739mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7.62 x 39"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62%C3%9739mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' No R closes this pattern, so "7.62x54R" and "7.62x54mmR" both contain it and
                ' hit.
                Seleccion = "7.62x54"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62_x_54_mm_R")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7.62 x 54"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62_x_54_mm_R")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "303 British"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.303_British")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Matched as a prefix, so "7.7 Japanese" hits it as well.
                Seleccion = "7.7 JAP"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.norma.cc/en/Products/Hunting/77-Japanese/")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' This pair repeats the earlier "7.62x39" patterns. Because it comes later, the page
                ' set here is the one that stays for those names, so it is the same page.
                Seleccion = "7.62x39"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62%C3%9739mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "7.62 x 39"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62%C3%9739mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Last test, so a name that also contained an earlier 7.62 pattern ends on this
                ' address.
                Seleccion = "7.62 RUSSIAN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/7.62_Russian")
                    WebBrowser1.Navigate(Ruta)
                End If
            Case Is = 0.321
                Ruta = ("http://en.wikipedia.org/wiki/.32_Winchester_Special")
                WebBrowser1.Navigate(Ruta)
            ' 8x57, 8 x 57 and 8mm Mauser share one address, so a name with more than one of these
            ' spellings is sent there more than once.
            Case Is = 0.323
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "8.2x53R"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.municion.org/8/8_2x53R.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "8.2 x 53R"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.municion.org/8/8_2x53R.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "325 WSM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.325_Winchester_Short_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "8x57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/8_x_57_IS")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "8 x 57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/8_x_57_IS")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "8mm Mauser"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/8_x_57_IS")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' 8x60 and 8x68 each come in two spellings and lead to their own addresses; "8x6"
                ' alone matches neither.
                Seleccion = "8x60"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.municion.org/8x60Rs/8x60S.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "8 x 60"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.municion.org/8x60Rs/8x60S.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "8x68"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/8x68mm_S")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "8 x 68"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/8x68mm_S")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Both periods are part of the pattern; "8mm Rem Mag" without them gets no page in
                ' this branch.
                Seleccion = "8mm REM. MAG."
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/8_mm_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Nine tests, each a full name with its number, so a 0.338 name needs one of these
            ' exact spellings, apart from case, to get a page.
            Case Is = 0.338
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "338-06"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338-06_A-Square")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The trailing space means the name must continue with a space after 378: "338-378
                ' Wby" hits, a name ending in "338-378" does not.
                Seleccion = "338-378 "
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338-378_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "340 Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.340_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "338 Marlin"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338_Marlin_Express")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "338 RCM" and "338 RUM" differ by one letter, and InStr needs every character
                ' apart from case, so neither catches the other.
                Seleccion = "338 RCM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338_Ruger_Compact_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "338 WIN. MAG."
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338_Winchester_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "338 Federal"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338_Federal")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "338 RUM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338_Remington_Ultra_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Last test, so a name with "338 Lapua" and an earlier pattern ends on this page.
                Seleccion = "338 Lapua"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.338_Lapua_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
            Case Is = 0.358
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "35 Rem"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.35_Remington")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "35 Whelen"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.35_Whelen")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Trailing space again: "350 Remington Mag" at the end of the name misses this
                ' test, while the 0.359 branch uses the shorter "350 REM" for the same address.
                Seleccion = "350 Remington Mag "
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.350_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "357 MAG" also matches "357 Magnum", since only the first three letters of the
                ' word are tested.
                Seleccion = "357 MAG"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.357_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "358 WIN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.358_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Single test: any 0.359 name containing "350 REM" reaches the same page as the 0.358
            ' branch's Remington Magnum test.
            Case Is = 0.359
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "350 REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.350_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Only the no-space forms are tested here, so "9.3 x 62" matches none of these
            ' patterns and leaves the browser blank.
            Case Is = 0.366
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "370 Sako"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.ammunitiontogo.com/index.php/cName/rifle-ammo-370-sako-magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "9.3x53" occurs inside "9.3x53R", so that spelling is covered too.
                Seleccion = "9.3x53"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/9%C3%9753mmR")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "9.3x66"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.chuckhawks.com/9-3x66_Sako.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "9.3x62"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/9.3x62mm")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "9.3x74"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/9.3x74mmR")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The capital X makes no difference under CompareMethod.Text, so "9.3x57" in the
                ' grid matches as well.
                Seleccion = "9.3X57"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.norma.cc/en/Ammunition-Academy/Loading-Data/93x57/")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "9.3X64"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/9.3x64mm_Brenneke")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Short patterns such as H&H, Ruger, Flanged and RUM match anywhere in the name, case
            ' ignored, so one name can reach several of them; the last hit in this order decides
            ' the page, as in "375 Ruger / H&H", which ends on the Ruger address.
            Case Is = 0.375
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "38-55"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.38-55_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' 375 Wby and 378 Wby differ in one digit, so each matches only names with its own
                ' number.
                Seleccion = "375 Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.375_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "378 Wby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.378_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The ampersand is written as %26 in the address, while the pattern itself uses a
                ' plain &.
                Seleccion = "H&H"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.375_Holland_%26_Holland_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "Ruger"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.375_Ruger")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "Flanged"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/Nitro_Express")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' RUM is tested last, so a name containing both RUM and H&H ends on this address
                ' even though H&H matched first.
                Seleccion = "RUM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.375_Remington_Ultra_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
            Case Is = 0.376
                Ruta = ("http://en.wikipedia.org/wiki/.376_Steyr")
                WebBrowser1.Navigate(Ruta)
            ' 0.405 and 0.411 each have one fixed address and ignore the name.
            Case Is = 0.405
                Ruta = ("http://en.wikipedia.org/wiki/.450/400_Nitro_Express")
                WebBrowser1.Navigate(Ruta)
            Case Is = 0.411
                Ruta = ("http://en.wikipedia.org/wiki/.405_Winchester")
                WebBrowser1.Navigate(Ruta)
            ' Needs "WEATHERBY .416" in that order, with the dot; "416 Weatherby" matches none of
            ' the four tests.
            Case Is = 0.416
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "WEATHERBY .416"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.416_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Both periods are needed, and nothing else is tested for this page, so any 0.416
                ' name carrying "REM. MAG." lands here, whatever comes before it.
                Seleccion = "REM. MAG."
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.416_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' Rigby and Ruger both match anywhere in the name; a name with both ends on the
                ' Ruger page because that test runs last.
                Seleccion = "Rigby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.416_Rigby")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "Ruger"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.416_Ruger")
                    WebBrowser1.Navigate(Ruta)
                End If
            Case Is = 0.423
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "Jeffery"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.404_Jeffery")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "404 RIMLESS"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/404_Rimless_Nitro_Express")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' "Marlin" alone is enough, so any 0.429 name containing that word goes to this one
            ' page.
            Case Is = 0.429
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "Marlin"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.444_Marlin")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "44-40 WIN" also matches "44-40 Winchester".
                Seleccion = "44-40 WIN"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.44-40_Winchester")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The leading space means the name must have a space right before 44: "Remington
                ' 44 Rem Mag" hits, while ".44 Rem Mag" and a name starting with "44 REM" do not.
                Seleccion = " 44 REM"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.44_Remington_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Nine tests. WEATHERBY sends any 0.458 name containing it to an address that none of
            ' the numbered tests use, and "500/416" needs the slash, so "500-416" does not match.
            Case Is = 0.458
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                Seleccion = "45-70"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.45-70")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' The 450 tests share the "450 " start but each needs its full second word, so
                ' none of them catches another.
                Seleccion = "450 Marlin"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.450_Marlin")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "450 Bushmaster"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.450_Bushmaster")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "450 Rigby"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.450_Rigby")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "458 WIN. MAG."
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.458_Winchester_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "Lott"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.458_Lott")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "450 Nitro"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.450_Nitro_Express")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "WEATHERBY"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.460_Weatherby_Magnum")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "500/416"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://www.municion.org/41/500-416Ne.htm")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' 0.475 and 0.505 navigate to fixed pages without reading the name.
            Case Is = 0.475
                Ruta = ("http://en.wikipedia.org/wiki/.470_Nitro_Express")
                WebBrowser1.Navigate(Ruta)
            Case Is = 0.505
                Ruta = ("http://en.wikipedia.org/wiki/.505_Gibbs")
                WebBrowser1.Navigate(Ruta)
            ' A stored 0.510 is the same Double as 0.51, so it still matches this case.
            Case Is = 0.51
                Calibre = Form7.DataGridView1.CurrentRow.Cells.Item(2).Value
                ' "500 Nitro" and "500 Jeffery" share the "500 " start but need their full words,
                ' so neither catches the other.
                Seleccion = "500 Nitro"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.500_Nitro_Express")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "50 BMG"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.50_BMG")
                    WebBrowser1.Navigate(Ruta)
                End If
                ' "50 BMG" and "50 Caliber" lead to one address, so either spelling in the name
                ' opens it.
                Seleccion = "50 Caliber"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.50_BMG")
                    WebBrowser1.Navigate(Ruta)
                End If
                Seleccion = "500 Jeffery"
                TestPos = InStr(Calibre, Seleccion, CompareMethod.Text)
                If TestPos > 0 Then
                    Ruta = ("http://en.wikipedia.org/wiki/.500_Jeffery")
                    WebBrowser1.Navigate(Ruta)
                End If
            ' Reached only when the diameter equals none of the listed values. The message appears
            ' while the constructor is still running, before the caller can show the form, and the
            ' browser stays empty.
            Case Else
                MsgBox("No hay información en este momento")
        End Select
' Reached both by the jump from On Error and by falling out of the Select; on the plain path
' Err.Number is 0, so neither message appears.
fin:
        If Err.Number = 91 Then 'Variable de Objeto no establecida
            MsgBox("Seleccione un cartucho ")
        ElseIf Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
    ''' <summary>
    ''' Cuts the first tab-delimited field from Cadena. Example: TAB &amp; "ab" &amp; TAB &amp; "cd"
    ''' &amp; TAB &amp; "e" gives Sep_por_tabulador = "ab" and Linea = "cd" &amp; TAB &amp; "e", and
    ''' a second call on that Linea gives "cd". Cadena is ByVal, so results come back only through
    ''' the two fields.
    ''' </summary>
    Sub Sep_por_tab(ByVal Cadena As String)
        Sep_por_tabulador = ""
        ' Because leading tabs are skipped, empty fields vanish: "a" & TAB & TAB & "b" yields "a"
        ' and leaves TAB & "b", and the next call skips that tab and yields "b". And does not
        ' short-circuit, so Mid also runs on an empty Cadena, returns an empty string, and the
        ' test fails.
        Do While Len(Cadena) > 0 And Mid(Cadena, 1, 1) = vbTab  '9 = Tabulador
            Cadena = Mid(Cadena, 2)
        Loop
        ' Copies one character per pass; text with no tab at all moves whole into
        ' Sep_por_tabulador, leaving Cadena empty.
        Do While Len(Cadena) > 0 And Not Mid(Cadena, 1, 1) = vbTab
            Sep_por_tabulador = Sep_por_tabulador & Mid(Cadena, 1, 1)
            Cadena = Mid(Cadena, 2)
        Loop
        ' Starting Mid at 2 drops the tab that ended the field; when the field ran to the end of
        ' the text, Cadena is empty, Linea becomes an empty string, and a further call returns an
        ' empty field.
        Linea = Mid(Cadena, 2)
    End Sub

    ''' <summary>
    ''' Close runs first, and the handler keeps going to call Show, so Form2's default instance
    ''' comes back with the radio-button state it had before.
    ''' </summary>
    Private Sub Volver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Volver.Click
        Me.Close()
        Form2.Show()
    End Sub
End Class
