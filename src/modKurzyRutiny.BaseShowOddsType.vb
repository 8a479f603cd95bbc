Option Compare Binary
Option Explicit On
Option Strict On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Module modKurzyRutiny

    ' Vracia typ kurzu, ktory vstupuje do vypoctov
    'enTYP - Typ kurzu, z ktoreho sa robi prevod na BASE alebo SHOW tip
    'BASE tip - vypoctovy kurz z ktoreho sa odvodzuje pre zadany typ kurzu SHOW
    'SHOW tip - kurz implfikovany z BASEtk kurzu naformatovany do zobrazovacieho formatu
    'Priklad: ak bol na vstupe dany typ kurzu enKon1, potom navratova Fce vrati bud enKonH0110
    'enOSTAtk - vracia navratovy kurz OSTATNEHO tipu (varianta deviga Over/Under na vstupe)
    'enBACtk - vracia navratovy stav, ci existoval typ BACk, ktory do BASEtk vstupoval
    'True - podspodny kurz ma k dispozicii-existuje
    'False - podspodny kurz NEMA k dispozicii-neexistuje
    'enLAYtk - vracia navratovy stav, ci existoval typ LAYtk, ktory vstupuje do SHOWtk
    'True - vrchny kurz ma k dispozicii-existuje
    'False - vrchny kurz NEMA k dispozicii-neexistuje
    Public Function FceDejBaseShowTypKurViceEX(ByVal enTYP As ENtk, ByRef enBASEtk As ENtk, ByRef enSHOWtk As ENtk, Optional ByRef enOSTAtk As ENtk = CType(-1, ENtk), Optional ByRef enBACtk As ENtk = CType(-1, ENtk), Optional ByRef enLAYtk As ENtk = CType(-1, ENtk)) As Boolean
    ' Default je nepritomnost podspodneho a vrchneho kurzu
    FceDejBaseShowTypKurViceEX = False
    ' Each of the five locals feeds exactly one output after the Select: enHOR1tk goes to
    ' enBASEtk, enDOL0tk to enSHOWtk, enDOL1tk to enOSTAtk, enDOL2tk to enBACtk and enHOR2tk to
    ' enLAYtk. All start at the sentinel CType(-1, ENtk), which means no related type, so a Case
    ' that doesn't assign a local leaves it at -1.
    Dim enDOL1tk As ENtk = CType(-1, ENtk)
    ' In every Case, enDOL2tk is either left at -1 or set to the input type itself, so enBACtk
    ' never names a different type than enTYP.
    Dim enDOL2tk As ENtk = CType(-1, ENtk)
    ' When enDOL0tk is still -1 after the Select, it is replaced by enTYP, so the show type falls
    ' back to the input.
    Dim enDOL0tk As ENtk = CType(-1, ENtk)
    ' When enHOR1tk is still -1 after the Select, it is replaced by enTYP, so the base type falls
    ' back to the input.
    Dim enHOR1tk As ENtk = CType(-1, ENtk)
    ' enHOR2tk names a partner type or stays -1. Examples of partners are the other half of a
    ' _1/_2 pair, the plain score for an N score, and enKon2 for enKon10.
    Dim enHOR2tk As ENtk = CType(-1, ENtk)
    ' With this handler, a runtime error in a later statement doesn't leave the function;
    ' execution resumes at the next statement, and the output assignments at the end still run.
    On Error Resume Next
    ' There is no Case Else, and Visual Basic cases don't fall through. Any ENtk value not listed
    ' here therefore behaves like the empty Cases: base and show become enTYP, the other three
    ' outputs become -1, and the result stays False.
    Select Case enTYP
        ' For the sixteen N score types, the assignments to -1 only restate the starting sentinel,
        ' so base and show fall back to the input and only enLAYtk carries a value. For example,
        ' enSco1k2N gives enBASEtk = enSHOWtk = enSco1k2N, enOSTAtk = enBACtk = -1, enLAYtk =
        ' enSco1k2, and the result is False.
        Case ENtk.enSco0k0N
            'Vrati ZAP - S0k0
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            ' The link from an N score to its plain score runs one way only: the plain score Cases
            ' below set enHOR2tk to -1, so enSco0k0 never reports enSco0k0N back.
            enHOR2tk = ENtk.enSco0k0
        Case ENtk.enSco0k1N
            'Vrati ZAP - S0k1
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco0k1
        Case ENtk.enSco0k2N
            'Vrati ZAP - S0k2
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco0k2
        Case ENtk.enSco0k3N
            'Vrati ZAP - S0k3
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco0k3

        ' These Cases follow the same pattern as the home-0 block, with the first digit as the
        ' home count and the second as the away count, each listed from 0 to 3.
        Case ENtk.enSco1k0N
            'Vrati ZAP - S1k0
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco1k0
        Case ENtk.enSco1k1N
            'Vrati ZAP - S1k1
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco1k1
        Case ENtk.enSco1k2N
            'Vrati ZAP - S1k2
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco1k2
        Case ENtk.enSco1k3N
            'Vrati ZAP - S1k3
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco1k3

        Case ENtk.enSco2k0N
            'Vrati ZAP - S2k0
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco2k0
        Case ENtk.enSco2k1N
            'Vrati ZAP - S2k1
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco2k1
        Case ENtk.enSco2k2N
            'Vrati ZAP - S2k2
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco2k2
        Case ENtk.enSco2k3N
            'Vrati ZAP - S2k3
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco2k3

        Case ENtk.enSco3k0N
            'Vrati ZAP - S3k0
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco3k0
        Case ENtk.enSco3k1N
            'Vrati ZAP - S3k1
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco3k1
        Case ENtk.enSco3k2N
            'Vrati ZAP - S3k2
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco3k2
        Case ENtk.enSco3k3N
            'Vrati ZAP - S3k3
            enHOR1tk = CType(-1, ENtk)
            enDOL0tk = CType(-1, ENtk)
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enSco3k3
            
        ' For the plain scores, the base and show assignments give the same values the fallback
        ' would give; the assignment that matters is enDOL2tk. For example, enSco2k1 gives
        ' enBASEtk = enSHOWtk = enBACtk = enSco2k1, enOSTAtk = enLAYtk = -1, and the result is
        ' False.
        Case ENtk.enSco0k0
            'Nic sa nemeni - S0k0
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco0k1
            'Nic sa nemeni - S0k1
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco0k2
            'Nic sa nemeni - S0k2
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco0k3
            'Nic sa nemeni - S0k3
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
            
        Case ENtk.enSco1k0
            'Nic sa nemeni - S1k0
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco1k1
            'Nic sa nemeni - S1k1
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco1k2
            'Nic sa nemeni - S1k2
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco1k3
            'Nic sa nemeni - S1k3
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)

        Case ENtk.enSco2k0
            'Nic sa nemeni - S2k0
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco2k1
            'Nic sa nemeni - S2k1
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco2k2
            'Nic sa nemeni - S2k2
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco2k3
            'Nic sa nemeni - S2k3
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)

        Case ENtk.enSco3k0
            'Nic sa nemeni - S3k0
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco3k1
            'Nic sa nemeni - S3k1
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco3k2
            'Nic sa nemeni - S3k2
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
        Case ENtk.enSco3k3
            'Nic sa nemeni - S3k3
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
            
        ' enScoJin is mapped exactly like a plain score: it is its own base, show and BAC type,
        ' and it has no LAY partner.
        Case ENtk.enScoJin
            'Nic sa nemeni
            enHOR1tk = enTYP
            enDOL0tk = enTYP
            enDOL2tk = enTYP
            enHOR2tk = CType(-1, ENtk)
            
        ' This Case is the first of those that return True. Across the whole Select, the result
        ' becomes True in exactly the Cases that also assign enDOL1tk, so a True result means
        ' enOSTAtk holds a real type. For example, enKon1 gives base enKonH0110, show enKon1, OSTA
        ' enKonH0a_1, BAC enKon1 and LAY -1.
        Case ENtk.enKon1
            ' Assigning to the function name sets the value returned at End Function; later
            ' statements in this Case don't change it.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH0110
            enDOL0tk = ENtk.enKon1
            enDOL1tk = ENtk.enKonH0a_1
            enDOL2tk = ENtk.enKon1
            enHOR2tk = CType(-1, ENtk)
        '1X2 main
        Case ENtk.enKon0
            ' enKon0 has no base or OSTA partner: base falls back to enKon0, show and BAC are
            ' enKon0, OSTA and LAY are -1, and the result is False.
            enDOL2tk = ENtk.enKon0
            enDOL0tk = ENtk.enKon0
        Case ENtk.enKon2
            ' enKon2 mirrors enKon1 on the other side: base enKonH1002, show enKon2 and OSTA
            ' enKonHa0_2. enKonH1002 and enKonHa0_2 map back to the same base but swap show and
            ' OSTA.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH1002
            enDOL0tk = ENtk.enKon2
            enDOL1tk = ENtk.enKonHa0_2
            enDOL2tk = ENtk.enKon2
            enHOR2tk = CType(-1, ENtk)
        ' enKon10 leaves enDOL2tk at -1, so enBACtk is -1 here. Instead it sets enHOR2tk, so
        ' enLAYtk names enKon2. enKon02 below does the same with enKon1.
        Case ENtk.enKon10
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH101
            enDOL0tk = ENtk.enKon10
            enDOL1tk = ENtk.enKonHa0_1
            enDOL2tk = CType(-1, ENtk)
            ' This LAY link is one way: the enKon2 Case sets enHOR2tk to -1, so enKon2 doesn't
            ' point back to enKon10.
            enHOR2tk = ENtk.enKon2
        Case ENtk.enKon02
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH012
            enDOL0tk = ENtk.enKon02
            enDOL1tk = ENtk.enKonH0a_2
            enDOL2tk = CType(-1, ENtk)
            enHOR2tk = ENtk.enKon1
        Case ENtk.enKon12
            ' enKon12 is handled like enKon0: it maps to itself for base, show and BAC, has no
            ' OSTA or LAY, and returns False.
            enDOL2tk = ENtk.enKon12
            enDOL0tk = ENtk.enKon12
        '1x2
        Case ENtk.enKonH101
            ' enKonH101 is its own base, with show enKonHa0_1 and OSTA enKon10; BAC and LAY stay
            ' -1. enKonHa0_1 gives the same three values plus BAC and LAY, while enKon10 keeps the
            ' base but swaps show and OSTA.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH101
            enDOL0tk = ENtk.enKonHa0_1
            enDOL1tk = ENtk.enKon10
        Case ENtk.enKonH1010
            ' A four-digit type doesn't map to itself as base. enKonH1010 gets base enKonH201,
            ' show enKonHb0_1 and OSTA enKonH1010, which are the same three values as the
            ' enKonH201 Case. The same sharing holds for enKonH0210 with enKonH011, enKonH2002
            ' with enKonH102, and enKonH0102 with enKonH022.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH201
            enDOL0tk = ENtk.enKonHb0_1
            enDOL1tk = ENtk.enKonH1010
        ' An empty Case matches its value and then leaves the Select. The comment lines below it
        ' sit inside this empty body, so enKonH100 never reaches the enKonH1002 code; it gets the
        ' identity base and show, and False.
        Case ENtk.enKonH100
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH1002
            ' enKonH1002 relates to enKon2 and enKonHa0_2 in the same way that enKonH101 relates
            ' to enKon10 and enKonHa0_1.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH1002
            enDOL0tk = ENtk.enKonHa0_2
            enDOL1tk = ENtk.enKon2
        Case ENtk.enKonH1012
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH102
            ' enKonH102 is its own base, with show enKonHb0_2 and OSTA enKonH2002; the enKonH2002
            ' Case returns the same three values.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH102
            enDOL0tk = ENtk.enKonHb0_2
            enDOL1tk = ENtk.enKonH2002
        Case ENtk.enKonH011
            ' enKonH011 and enKonH0210 return identical base, show and OSTA, and so does
            ' enKonH0b_1, which also fills BAC and LAY.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH011
            enDOL0tk = ENtk.enKonH0b_1
            enDOL1tk = ENtk.enKonH0210
        Case ENtk.enKonH0110
            ' For enKonH0110, show and OSTA appear in the opposite order from enKon1: here show is
            ' enKonH0a_1 and OSTA is enKon1.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH0110
            enDOL0tk = ENtk.enKonH0a_1
            enDOL1tk = ENtk.enKon1
        Case ENtk.enKonH010
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0102
            ' enKonH0102 takes enKonH022 as its base, so it and the enKonH022 Case give the same
            ' triple: enKonH022, enKonH0b_2, enKonH0102.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH022
            enDOL0tk = ENtk.enKonH0b_2
            enDOL1tk = ENtk.enKonH0102
        Case ENtk.enKonH0112
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH012
            ' enKonH012, enKon02 and enKonH0a_2 all share base enKonH012.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH012
            enDOL0tk = ENtk.enKonH0a_2
            enDOL1tk = ENtk.enKon02
        Case ENtk.enKonH021
            ' enKonH021 is its own base, with show enKonH0c_1 and OSTA enKonH0310; enKonH0310 and
            ' enKonH0c_1 give the same base.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH021
            enDOL0tk = ENtk.enKonH0c_1
            enDOL1tk = ENtk.enKonH0310
        Case ENtk.enKonH0210
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH011
            enDOL0tk = ENtk.enKonH0b_1
            enDOL1tk = ENtk.enKonH0210
        Case ENtk.enKonH020
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0202
            ' enKonH0202 takes enKonH032 as its base, with show enKonH0c_2, matching the enKonH032
            ' Case.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH032
            enDOL0tk = ENtk.enKonH0c_2
            enDOL1tk = ENtk.enKonH0202
        Case ENtk.enKonH0212
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH022
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH022
            enDOL0tk = ENtk.enKonH0b_2
            enDOL1tk = ENtk.enKonH0102
        Case ENtk.enKonH201
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH201
            enDOL0tk = ENtk.enKonHb0_1
            enDOL1tk = ENtk.enKonH1010
        Case ENtk.enKonH2010
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH301
            enDOL0tk = ENtk.enKonHc0_1
            enDOL1tk = ENtk.enKonH2010
        Case ENtk.enKonH200
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH2002
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH102
            enDOL0tk = ENtk.enKonHb0_2
            enDOL1tk = ENtk.enKonH2002
        Case ENtk.enKonH2012
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH202
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH202
            enDOL0tk = ENtk.enKonHc0_2
            enDOL1tk = ENtk.enKonH3002
        Case ENtk.enKonH031
            FceDejBaseShowTypKurViceEX = True
            ' From here on, several types use the base itself as show rather than a lettered type.
            ' enKonH031 gives base = show = enKonH031, and enKonH0410 gives base = show =
            ' enKonH031 with OSTA enKonH0410.
            enHOR1tk = ENtk.enKonH031
            enDOL0tk = ENtk.enKonH031
            enDOL1tk = ENtk.enKonH0410
        Case ENtk.enKonH0310
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH021
            enDOL0tk = ENtk.enKonH0c_1
            enDOL1tk = ENtk.enKonH0310
        Case ENtk.enKonH030
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0302
            ' enKonH0302 gives base = show = enKonH042 and OSTA enKonH0302, the same values as the
            ' enKonH042 Case.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH042
            enDOL0tk = ENtk.enKonH042
            enDOL1tk = ENtk.enKonH0302
        Case ENtk.enKonH0312
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH032
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH032
            enDOL0tk = ENtk.enKonH0c_2
            enDOL1tk = ENtk.enKonH0202
        Case ENtk.enKonH301
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH301
            ' enKonH301 still uses a lettered show type, enKonHc0_1, and its OSTA is enKonH2010,
            ' matching the enKonH2010 Case.
            enDOL0tk = ENtk.enKonHc0_1
            enDOL1tk = ENtk.enKonH2010
        Case ENtk.enKonH3010
            FceDejBaseShowTypKurViceEX = True
            ' enKonH3010 gives base = show = enKonH401 and OSTA enKonH3010, the same values as the
            ' enKonH401 Case.
            enHOR1tk = ENtk.enKonH401
            enDOL0tk = ENtk.enKonH401
            enDOL1tk = ENtk.enKonH3010
        Case ENtk.enKonH300
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH3002
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH202
            enDOL0tk = ENtk.enKonHc0_2
            enDOL1tk = ENtk.enKonH3002
        Case ENtk.enKonH3012
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH302
            FceDejBaseShowTypKurViceEX = True
            ' enKonH302 is its own base and show, with OSTA enKonH4002; enKonH4002 points back to
            ' it with the same triple.
            enHOR1tk = ENtk.enKonH302
            enDOL0tk = ENtk.enKonH302
            enDOL1tk = ENtk.enKonH4002
        Case ENtk.enKonH041
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH041
            enDOL0tk = ENtk.enKonH041
            ' enKonH041 and enKonH0510 give the same triple: base = show = enKonH041, OSTA
            ' enKonH0510.
            enDOL1tk = ENtk.enKonH0510
        Case ENtk.enKonH0410
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH031
            enDOL0tk = ENtk.enKonH031
            enDOL1tk = ENtk.enKonH0410
        Case ENtk.enKonH040
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0402
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH052
            enDOL0tk = ENtk.enKonH052
            enDOL1tk = ENtk.enKonH0402
        Case ENtk.enKonH0412
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH042
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH042
            enDOL0tk = ENtk.enKonH042
            enDOL1tk = ENtk.enKonH0302
        Case ENtk.enKonH401
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH401
            enDOL0tk = ENtk.enKonH401
            enDOL1tk = ENtk.enKonH3010
        Case ENtk.enKonH4010
            FceDejBaseShowTypKurViceEX = True
            ' enKonH4010 gives base = show = enKonH501 and OSTA enKonH4010, the same as the
            ' enKonH501 Case.
            enHOR1tk = ENtk.enKonH501
            enDOL0tk = ENtk.enKonH501
            enDOL1tk = ENtk.enKonH4010
        Case ENtk.enKonH400
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH4002
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH302
            enDOL0tk = ENtk.enKonH302
            enDOL1tk = ENtk.enKonH4002
        Case ENtk.enKonH4012
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH402
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH402
            enDOL0tk = ENtk.enKonH402
            enDOL1tk = ENtk.enKonH5002
        Case ENtk.enKonH051
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH051
            enDOL0tk = ENtk.enKonH051
            ' enKonH051 has OSTA enKonH0610, and the enKonH0610 Case maps back to base = show =
            ' enKonH051.
            enDOL1tk = ENtk.enKonH0610
        Case ENtk.enKonH0510
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH041
            enDOL0tk = ENtk.enKonH041
            enDOL1tk = ENtk.enKonH0510
        Case ENtk.enKonH050
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0502
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH062
            enDOL0tk = ENtk.enKonH062
            enDOL1tk = ENtk.enKonH0502
        Case ENtk.enKonH0512
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH052
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH052
            enDOL0tk = ENtk.enKonH052
            enDOL1tk = ENtk.enKonH0402
        Case ENtk.enKonH501
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH501
            enDOL0tk = ENtk.enKonH501
            enDOL1tk = ENtk.enKonH4010
        Case ENtk.enKonH5010
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH601
            enDOL0tk = ENtk.enKonH601
            enDOL1tk = ENtk.enKonH5010
        Case ENtk.enKonH500
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH5002
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH402
            enDOL0tk = ENtk.enKonH402
            enDOL1tk = ENtk.enKonH5002
        Case ENtk.enKonH5012
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH502
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH502
            enDOL0tk = ENtk.enKonH502
            enDOL1tk = ENtk.enKonH6002
        ' enKonH061 has an empty body, so it maps only to itself with False, even though
        ' enKonH0610 and enKonH051 name enKonH051 rather than enKonH061.
        Case ENtk.enKonH061
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0610
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH051
            enDOL0tk = ENtk.enKonH051
            enDOL1tk = ENtk.enKonH0610
        ' enKonH060, enKonH0602 and enKonH0612 all have empty bodies: base and show become the
        ' input, the other outputs are -1, and the result is False.
        Case ENtk.enKonH060
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0602
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0612
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH062
            ' enKonH062 is its own base and show, with OSTA enKonH0502; enKonH0502 returns the
            ' same triple.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH062
            enDOL0tk = ENtk.enKonH062
            enDOL1tk = ENtk.enKonH0502
        Case ENtk.enKonH601
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH601
            enDOL0tk = ENtk.enKonH601
            enDOL1tk = ENtk.enKonH5010
        ' enKonH6010 and enKonH600 have empty bodies and get the identity mapping, although
        ' enKonH5010 and enKonH601 name enKonH601 as their base.
        Case ENtk.enKonH6010
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH600
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH6002
            ' enKonH6002 gives base = show = enKonH502 and OSTA enKonH6002, the same as the
            ' enKonH502 Case.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH502
            enDOL0tk = ENtk.enKonH502
            enDOL1tk = ENtk.enKonH6002
        ' enKonH6012 and enKonH602 have empty bodies and fall to the identity mapping with False.
        Case ENtk.enKonH6012
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH602
        'Frakcie NEPATRIA GOLOM
        '1x2
        Case ENtk.enKonH00_1
            ' The unlettered half-pairs (H00, H01, H10, H02, H20 and onward to H60) are their own
            ' base, show and BAC type, with LAY set to the other half and no OSTA. For example,
            ' enKonH00_1 gives base = show = BAC = enKonH00_1, LAY enKonH00_2, and False.
            enHOR1tk = ENtk.enKonH00_1
            enDOL0tk = ENtk.enKonH00_1
            enDOL2tk = ENtk.enKonH00_1
            ' The pairing is mutual: enKonH00_2 names enKonH00_1 as LAY, so either half leads to
            ' the other.
            enHOR2tk = ENtk.enKonH00_2
        Case ENtk.enKonH00_2
            enHOR1tk = ENtk.enKonH00_2
            enDOL0tk = ENtk.enKonH00_2
            enDOL2tk = ENtk.enKonH00_2
            enHOR2tk = ENtk.enKonH00_1
        Case ENtk.enKonH0a_1
            ' Only the lettered half-pairs set all five locals and return True. For example,
            ' enKonH0a_1 gives base enKonH0110, show enKonH0a_1, OSTA enKon1, BAC enKonH0a_1 and
            ' LAY enKonH0a_2.
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH0110
            enDOL0tk = ENtk.enKonH0a_1
            enDOL1tk = ENtk.enKon1
            enDOL2tk = ENtk.enKonH0a_1
            enHOR2tk = ENtk.enKonH0a_2
        Case ENtk.enKonH0a_2
            FceDejBaseShowTypKurViceEX = True
            ' The two halves of a lettered pair have different bases: enKonH0a_2 uses enKonH012
            ' and OSTA enKon02, while enKonH0a_1 uses enKonH0110.
            enHOR1tk = ENtk.enKonH012
            enDOL0tk = ENtk.enKonH0a_2
            enDOL1tk = ENtk.enKon02
            enDOL2tk = ENtk.enKonH0a_2
            enHOR2tk = ENtk.enKonH0a_1
        Case ENtk.enKonHa0_1
            FceDejBaseShowTypKurViceEX = True
            ' enKonHa0_1 shares base enKonH101 with enKonH101 and enKon10, and its LAY is
            ' enKonHa0_2.
            enHOR1tk = ENtk.enKonH101
            enDOL0tk = ENtk.enKonHa0_1
            enDOL1tk = ENtk.enKon10
            enDOL2tk = ENtk.enKonHa0_1
            enHOR2tk = ENtk.enKonHa0_2
        Case ENtk.enKonHa0_2
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH1002
            enDOL0tk = ENtk.enKonHa0_2
            enDOL1tk = ENtk.enKon2
            enDOL2tk = ENtk.enKonHa0_2
            enHOR2tk = ENtk.enKonHa0_1
        Case ENtk.enKonH01_1
            enHOR1tk = ENtk.enKonH01_1
            enDOL0tk = ENtk.enKonH01_1
            enDOL2tk = ENtk.enKonH01_1
            enHOR2tk = ENtk.enKonH01_2
        Case ENtk.enKonH01_2
            enHOR1tk = ENtk.enKonH01_2
            enDOL0tk = ENtk.enKonH01_2
            enDOL2tk = ENtk.enKonH01_2
            enHOR2tk = ENtk.enKonH01_1
        Case ENtk.enKonH10_1
            enHOR1tk = ENtk.enKonH10_1
            enDOL0tk = ENtk.enKonH10_1
            enDOL2tk = ENtk.enKonH10_1
            enHOR2tk = ENtk.enKonH10_2
        Case ENtk.enKonH10_2
            enHOR1tk = ENtk.enKonH10_2
            enDOL0tk = ENtk.enKonH10_2
            enDOL2tk = ENtk.enKonH10_2
            enHOR2tk = ENtk.enKonH10_1
        Case ENtk.enKonH0b_1
            FceDejBaseShowTypKurViceEX = True
            ' The b-level pairs link to the three- and four-digit types at the next step:
            ' enKonH0b_1 gives base enKonH011 and OSTA enKonH0210, and enKonH0b_2 gives base
            ' enKonH022 and OSTA enKonH0102.
            enHOR1tk = ENtk.enKonH011
            enDOL0tk = ENtk.enKonH0b_1
            enDOL1tk = ENtk.enKonH0210
            enDOL2tk = ENtk.enKonH0b_1
            enHOR2tk = ENtk.enKonH0b_2
        Case ENtk.enKonH0b_2
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH022
            enDOL0tk = ENtk.enKonH0b_2
            enDOL1tk = ENtk.enKonH0102
            enDOL2tk = ENtk.enKonH0b_2
            enHOR2tk = ENtk.enKonH0b_1
        Case ENtk.enKonHb0_1
            FceDejBaseShowTypKurViceEX = True
            ' enKonHb0_1 gives base enKonH201 and OSTA enKonH1010, the same triple as enKonH201
            ' and enKonH1010, plus BAC itself and LAY enKonHb0_2.
            enHOR1tk = ENtk.enKonH201
            enDOL0tk = ENtk.enKonHb0_1
            enDOL1tk = ENtk.enKonH1010
            enDOL2tk = ENtk.enKonHb0_1
            enHOR2tk = ENtk.enKonHb0_2
        Case ENtk.enKonHb0_2
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH102
            enDOL0tk = ENtk.enKonHb0_2
            enDOL1tk = ENtk.enKonH2002
            enDOL2tk = ENtk.enKonHb0_2
            enHOR2tk = ENtk.enKonHb0_1
        Case ENtk.enKonH02_1
            enHOR1tk = ENtk.enKonH02_1
            enDOL0tk = ENtk.enKonH02_1
            enDOL2tk = ENtk.enKonH02_1
            enHOR2tk = ENtk.enKonH02_2
        Case ENtk.enKonH02_2
            enHOR1tk = ENtk.enKonH02_2
            enDOL0tk = ENtk.enKonH02_2
            enDOL2tk = ENtk.enKonH02_2
            enHOR2tk = ENtk.enKonH02_1
        Case ENtk.enKonH20_1
            enHOR1tk = ENtk.enKonH20_1
            enDOL0tk = ENtk.enKonH20_1
            enDOL2tk = ENtk.enKonH20_1
            enHOR2tk = ENtk.enKonH20_2
        Case ENtk.enKonH20_2
            enHOR1tk = ENtk.enKonH20_2
            enDOL0tk = ENtk.enKonH20_2
            enDOL2tk = ENtk.enKonH20_2
            enHOR2tk = ENtk.enKonH20_1
        Case ENtk.enKonH0c_1
            FceDejBaseShowTypKurViceEX = True
            ' The c-level pairs work the same way: enKonH0c_1 gives base enKonH021 and OSTA
            ' enKonH0310, and enKonH0c_2 gives base enKonH032 and OSTA enKonH0202.
            enHOR1tk = ENtk.enKonH021
            enDOL0tk = ENtk.enKonH0c_1
            enDOL1tk = ENtk.enKonH0310
            enDOL2tk = ENtk.enKonH0c_1
            enHOR2tk = ENtk.enKonH0c_2
        Case ENtk.enKonH0c_2
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH032
            enDOL0tk = ENtk.enKonH0c_2
            enDOL1tk = ENtk.enKonH0202
            enDOL2tk = ENtk.enKonH0c_2
            enHOR2tk = ENtk.enKonH0c_1
        Case ENtk.enKonHc0_1
            FceDejBaseShowTypKurViceEX = True
            ' enKonHc0_1 gives base enKonH301 and OSTA enKonH2010, and enKonHc0_2 gives base
            ' enKonH202 and OSTA enKonH3002, each with the other as LAY.
            enHOR1tk = ENtk.enKonH301
            enDOL0tk = ENtk.enKonHc0_1
            enDOL1tk = ENtk.enKonH2010
            enDOL2tk = ENtk.enKonHc0_1
            enHOR2tk = ENtk.enKonHc0_2
        Case ENtk.enKonHc0_2
            FceDejBaseShowTypKurViceEX = True
            enHOR1tk = ENtk.enKonH202
            enDOL0tk = ENtk.enKonHc0_2
            enDOL1tk = ENtk.enKonH3002
            enDOL2tk = ENtk.enKonHc0_2
            enHOR2tk = ENtk.enKonHc0_1
        Case ENtk.enKonH03_1
            ' These follow the unlettered pattern at level 3 and up: the type maps to itself for
            ' base, show and BAC, its pair partner is LAY, and the result is False.
            enHOR1tk = ENtk.enKonH03_1
            enDOL0tk = ENtk.enKonH03_1
            enDOL2tk = ENtk.enKonH03_1
            enHOR2tk = ENtk.enKonH03_2
        Case ENtk.enKonH03_2
            enHOR1tk = ENtk.enKonH03_2
            enDOL0tk = ENtk.enKonH03_2
            enDOL2tk = ENtk.enKonH03_2
            enHOR2tk = ENtk.enKonH03_1
        Case ENtk.enKonH30_1
            enHOR1tk = ENtk.enKonH30_1
            enDOL0tk = ENtk.enKonH30_1
            enDOL2tk = ENtk.enKonH30_1
            enHOR2tk = ENtk.enKonH30_2
        Case ENtk.enKonH30_2
            enHOR1tk = ENtk.enKonH30_2
            enDOL0tk = ENtk.enKonH30_2
            enDOL2tk = ENtk.enKonH30_2
            enHOR2tk = ENtk.enKonH30_1
        Case ENtk.enKonH04_1
            enHOR1tk = ENtk.enKonH04_1
            enDOL0tk = ENtk.enKonH04_1
            enDOL2tk = ENtk.enKonH04_1
            enHOR2tk = ENtk.enKonH04_2
        Case ENtk.enKonH04_2
            enHOR1tk = ENtk.enKonH04_2
            enDOL0tk = ENtk.enKonH04_2
            enDOL2tk = ENtk.enKonH04_2
            enHOR2tk = ENtk.enKonH04_1
        Case ENtk.enKonH40_1
            enHOR1tk = ENtk.enKonH40_1
            enDOL0tk = ENtk.enKonH40_1
            enDOL2tk = ENtk.enKonH40_1
            enHOR2tk = ENtk.enKonH40_2
        Case ENtk.enKonH40_2
            enHOR1tk = ENtk.enKonH40_2
            enDOL0tk = ENtk.enKonH40_2
            enDOL2tk = ENtk.enKonH40_2
            enHOR2tk = ENtk.enKonH40_1
        Case ENtk.enKonH05_1
            enHOR1tk = ENtk.enKonH05_1
            enDOL0tk = ENtk.enKonH05_1
            enDOL2tk = ENtk.enKonH05_1
            enHOR2tk = ENtk.enKonH05_2
        Case ENtk.enKonH05_2
            enHOR1tk = ENtk.enKonH05_2
            enDOL0tk = ENtk.enKonH05_2
            enDOL2tk = ENtk.enKonH05_2
            enHOR2tk = ENtk.enKonH05_1
        Case ENtk.enKonH50_1
            enHOR1tk = ENtk.enKonH50_1
            enDOL0tk = ENtk.enKonH50_1
            enDOL2tk = ENtk.enKonH50_1
            enHOR2tk = ENtk.enKonH50_2
        Case ENtk.enKonH50_2
            enHOR1tk = ENtk.enKonH50_2
            enDOL0tk = ENtk.enKonH50_2
            enDOL2tk = ENtk.enKonH50_2
            enHOR2tk = ENtk.enKonH50_1
        Case ENtk.enKonH06_1
            enHOR1tk = ENtk.enKonH06_1
            enDOL0tk = ENtk.enKonH06_1
            enDOL2tk = ENtk.enKonH06_1
            enHOR2tk = ENtk.enKonH06_2
        Case ENtk.enKonH06_2
            enHOR1tk = ENtk.enKonH06_2
            enDOL0tk = ENtk.enKonH06_2
            enDOL2tk = ENtk.enKonH06_2
            enHOR2tk = ENtk.enKonH06_1
        Case ENtk.enKonH60_1
            enHOR1tk = ENtk.enKonH60_1
            enDOL0tk = ENtk.enKonH60_1
            enDOL2tk = ENtk.enKonH60_1
            enHOR2tk = ENtk.enKonH60_2
        Case ENtk.enKonH60_2
            enHOR1tk = ENtk.enKonH60_2
            enDOL0tk = ENtk.enKonH60_2
            enDOL2tk = ENtk.enKonH60_2
            enHOR2tk = ENtk.enKonH60_1
        ' Every Case from enKonH0p_1 through enKonHu0_2, and enKonP1 and enKonP2 as well, has an
        ' empty body, so each of these maps only to itself with False.
        Case ENtk.enKonH0p_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0p_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHp0_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHp0_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0q_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0q_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHq0_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHq0_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0r_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0r_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHr0_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHr0_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0s_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0s_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHs0_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHs0_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0t_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0t_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHt0_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHt0_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0u_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonH0u_2
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHu0_1
        'Frakcie NEPATRIA GOLOM
        Case ENtk.enKonHu0_2
        'Frakcie NEPATRIA GOLOM
        'Partial Score P1
        Case ENtk.enKonP1
        'Frakcie NEPATRIA GOLOM
        'Partial Score P2
        Case ENtk.enKonP2
        'Frakcie NEPATRIA GOLOM
        'GOALS 0+
        Case ENtk.enGoalsM0p
        ' Every goals Case from here to the end of the Select has an empty body. Each goals type
        ' therefore leaves all five locals at -1 and gets base = show = input with False, which is
        ' the same result it would get with no Case at all.
        Case ENtk.enGoalsV0p
        'GOALS 0,T
        Case ENtk.enGoalsM0t
        Case ENtk.enGoalsV0t
        'GOALS 1,2,3,4,5,6,7,8,9
        Case ENtk.enGoalsM1_
        Case ENtk.enGoalsR1_
        Case ENtk.enGoalsV1_
        Case ENtk.enGoalsM1c
        Case ENtk.enGoalsV1c
        Case ENtk.enGoalsM1p
        Case ENtk.enGoalsV1p
        Case ENtk.enGoalsM1t
        Case ENtk.enGoalsV1t
        Case ENtk.enGoalsN1_
        Case ENtk.enGoalsM2_
        Case ENtk.enGoalsR2_
        Case ENtk.enGoalsV2_
        Case ENtk.enGoalsM2c
        Case ENtk.enGoalsV2c
        Case ENtk.enGoalsM2p
        Case ENtk.enGoalsV2p
        Case ENtk.enGoalsM2t
        Case ENtk.enGoalsV2t
        Case ENtk.enGoalsN2_
        ' The M, R, V, c, p, t and N variants for each goal count are all handled identically,
        ' since none of them assigns anything.
        Case ENtk.enGoalsM3_
        Case ENtk.enGoalsR3_
        Case ENtk.enGoalsV3_
        Case ENtk.enGoalsM3c
        Case ENtk.enGoalsV3c
        Case ENtk.enGoalsM3p
        Case ENtk.enGoalsV3p
        Case ENtk.enGoalsM3t
        Case ENtk.enGoalsV3t
        Case ENtk.enGoalsN3_
        Case ENtk.enGoalsM4_
        Case ENtk.enGoalsR4_
        Case ENtk.enGoalsV4_
        Case ENtk.enGoalsM4c
        Case ENtk.enGoalsV4c
        Case ENtk.enGoalsM4p
        Case ENtk.enGoalsV4p
        Case ENtk.enGoalsM4t
        Case ENtk.enGoalsV4t
        Case ENtk.enGoalsN4_
        Case ENtk.enGoalsM5_
        Case ENtk.enGoalsR5_
        Case ENtk.enGoalsV5_
        Case ENtk.enGoalsM5c
        Case ENtk.enGoalsV5c
        Case ENtk.enGoalsM5p
        Case ENtk.enGoalsV5p
        Case ENtk.enGoalsM5t
        Case ENtk.enGoalsV5t
        Case ENtk.enGoalsN5_
        Case ENtk.enGoalsM6_
        Case ENtk.enGoalsR6_
        Case ENtk.enGoalsV6_
        Case ENtk.enGoalsM6c
        Case ENtk.enGoalsV6c
        Case ENtk.enGoalsM6p
        Case ENtk.enGoalsV6p
        Case ENtk.enGoalsM6t
        Case ENtk.enGoalsV6t
        Case ENtk.enGoalsN6_
        ' The 7, 8 and 9 groups list fewer variants than the lower counts, but unlisted variants
        ' reach the same identity result through the missing Case Else.
        Case ENtk.enGoalsM7_
        Case ENtk.enGoalsR7_
        Case ENtk.enGoalsV7_
        Case ENtk.enGoalsM7p
        Case ENtk.enGoalsV7p
        Case ENtk.enGoalsN7_
        Case ENtk.enGoalsM8_
        Case ENtk.enGoalsR8_
        Case ENtk.enGoalsV8_
        Case ENtk.enGoalsM8p
        Case ENtk.enGoalsV8p
        Case ENtk.enGoalsN8_
        Case ENtk.enGoalsM9_
        Case ENtk.enGoalsR9_
        Case ENtk.enGoalsV9_
        Case ENtk.enGoalsM9p
        Case ENtk.enGoalsV9p
        Case ENtk.enGoalsN9_
        'GOALS GoalsBands 1_2,2_3,3_4
        Case ENtk.enGoals1_2
        ' The band types end the Select and, like the other goals Cases, leave every local at -1.
        Case ENtk.enGoals2_3
        Case ENtk.enGoals3_4
    End Select
    ' Because of this fallback, enBASEtk is -1 only when enTYP itself is -1. Empty Cases, N
    ' scores, enKon0 and enKon12 all get their base from here.
    If enHOR1tk = CType(-1, ENtk) Then
        enHOR1tk = enTYP
    End If
    ' enBASEtk is ByRef, so this writes the caller's variable directly.
    enBASEtk = enHOR1tk
    ' The same fallback applies to the show type, so enSHOWtk equals enTYP whenever a Case didn't
    ' name a separate show type.
    If enDOL0tk = CType(-1, ENtk) Then
        enDOL0tk = enTYP
    End If
    enSHOWtk = enDOL0tk
    ' The OSTA, BAC and LAY outputs get no fallback, so callers must test them against CType(-1,
    ' ENtk). When a caller omits one of these optional ByRef arguments, Visual Basic passes a
    ' temporary holding the default value, and the write here is discarded.
    enOSTAtk = enDOL1tk
    ' enBACtk ends up either equal to enTYP or -1, as set in the Select.
    enBACtk = enDOL2tk
    ' enLAYtk carries the partner type for pairs, N scores and double-chance types, and is -1
    ' everywhere else.
    enLAYtk = enHOR2tk
    End Function

End Module
