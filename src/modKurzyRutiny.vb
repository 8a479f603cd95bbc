Partial Module modKurzyRutiny

    ' definice podporovanych noznamu kurzovych typu [Kurzy]
    ' omezeni vyct. typu kursu v db.
    Public shTypKursuMaxAkt As Short = 262 ' aktualni max. typ kursu beroucich v uvahu omezenim db.
    ''' <summary>
    ''' Defines contiguous numbered odds-type ranges for each market group, arrays indexed directly
    ''' by odds-type number, and a lay-tag check. The ranges chain from 3 to 262, so each type
    ''' belongs to exactly one group.
    ''' </summary>
    Public Const shTypKursuMinAkt = 3 ' zatim bez informace o zahajovacim kurzu. (kdy hodnota je u zameny)
    Public Const shTypKursuMaxDef = 262 '  maximalni MOZNE cislo typu kursu v zaznamu skupiny.
    ' ...test ktere predpokladana (aktualne nactena nektera) hodnota by mela byt viditelna.
    Public arKurTest(shTypKursuMaxDef) As Single '   hodnota kursu ......         

    ' rozsahy kurzu pro jednotlive skupiny kurzu
    Public Const shTypKursuSco_od = 3
    Public Const shTypKursu1X2_od = 36
    Public Const shTypKursuAsi2od = 116
    Public Const shTypKursuAsi2do = 177
    Public Const shTypKursuGol_od = 178
    Public Const shTypKursuGol_do = 262

    ' Ktery kursu je menene v editacnim okne pro kursy.
    Public inTypKurzuAkt As Integer

    Public arSkupKursuNaz(5) As String
    Public Enum enSkupKursu As Integer ' skupiny kurzu, poradi jako arSkupKursuNaz
        enSkupKursuSco = 0
        enSkupKursu1X2 = 1
        enSkupKursuAsi2 = 2
        enSkupKursuHan3 = 3
        enSkupKursuGol = 4
    End Enum
    Private wcKurzyGB As wc_PoleSR
    Private Const byKurzyGBSlo0stKurzGBdeci = 0 ' SLOUPEC 0= DESETINNA CAST GB BEZ STRIPU
    Private Const byKurzyGBSlo1stKurzGBzlom = 1 ' SLOUPEC 1= "ZLOMKOVÁ ČÁST" "GRAFICKY GB BEZ STRIPU"
    Private Const byKurzyGBSloPoc = 2 '2= POČÁTEČNÍ "BUKVA" VE STRIPU =

    Public arMarketTypNaz(6) As String

    ''' <summary>
    ''' Bounds 0 to shTypKursuMaxDef give 263 slots, so odds type n sits at index n.
    ''' </summary>
    Public arTypKurBase(shTypKursuMaxDef) As Short '  vyznacene typy kursu
    Public arTypKurOsta(shTypKursuMaxDef) As Short '  vyznacene typy kursu
    Public arTypKurPreferShow(shTypKursuMaxDef) As Short '  vyznacene typy kursu
    Public arTypKurShow(shTypKursuMaxDef) As Short  '  vyznacene typy kursu
    Public arTypKur_Bac(shTypKursuMaxDef) As Short
    Public arTypKur_Lay(shTypKursuMaxDef) As Short
    Public Function FceBacLay_ProtiKurz(ByVal stBAC_LAY3 As String) As Boolean

        ' Needed because InStr with an empty search string returns 1, which would report a lay.
        If Trim(stBAC_LAY3) = "" Then Return False

        ' Case-insensitive substring test against the pattern, so "lay", "->B" and even "|" return
        ' True.
        Return InStr("LAY|->B", stBAC_LAY3, CompareMethod.Text) > 0

    End Function

End Module
