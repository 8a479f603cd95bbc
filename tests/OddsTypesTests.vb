' Checks that the odds routines invert each other. Each odds type between shTypKursuMinAkt and
' shTypKursuMaxDef must come back from its text, and FKK's code must decode back through
' FceDekodKurz. Each conversion from decimal odds to the GB, US, MA, HK and IN formats must return
' the same value. The language and decimal-separator globals these routines read are set first,
' and the language is put back in Finally so later tests see it unchanged.
Imports ZalteVik.modKurzyRutiny

' Typy kurzu (ENtk) jako text a zpet, kodovani kurzu FKK pro OddsExch/ListOdds, prepocty formatu kurzu.
Public Class OddsTypesTests

    <Fact>
    Public Sub TypKurzu_TextAZpet_VsechnyTypy()
        For inTyp As Integer = shTypKursuMinAkt To shTypKursuMaxDef
            Assert.Equal(inTyp, CInt(FceTextToTypKur(FceTypKurText(inTyp))))
        Next
        ' nemecky text tipu ("Tipp1", "Tipp1 |1/2") se cte zpet na stejny typ
        Dim enJazykPuv As enJazyk = enJazykAkt
        Try
            ' Only the 1X2 range is checked in German, because those are the types whose German
            ' text carries the tip form.
            enJazykAkt = enJazyk.enJazykDE
            For inTyp As Integer = shTypKursu1X2_od To shTypKursu1X2_do
                Assert.Equal(inTyp, CInt(FceTextToTypKur(FceTypKurText(inTyp))))
            Next
        Finally
            enJazykAkt = enJazykPuv
        End Try
    End Sub

    <Fact>
    Public Sub FKK_JeInverzniKFceDekodKurz()
        ' The shared decimal separator is set to the current culture's own before any encoding, so
        ' FKK and FceDekodKurz agree on it whatever an earlier test left there.
        modDataRutiny.chOddelDMok = CChar(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
        Assert.Equal("8K501", FKK(1.85F))
        For Each sgKurz As Single In {1.85F, 2.375F, 0.5F, 12.5F, 150.0F, 1000.0F}
            Assert.Equal(sgKurz, FceDekodKurz(FKK(sgKurz)))
        Next
        Assert.Equal(10.0F, FceDekodKurz(FKK(9.99996F)))  ' zaokrouhleni prida celou cislici
        Assert.Equal("0", FKK(0))
        Assert.Equal(0.0F, FceDekodKurz(FKK(0)))
    End Sub

    <Fact>
    Public Sub FormatyKurzu_EUtamAZpet()
        SubInitWcKurzyGB()
        Assert.Equal("3/2", FceKurzEUtoGB(2.5)) : Assert.Equal(2.5, FceKurzGBtoEU("3/2", 3))
        Assert.Equal("1/2", FceKurzEUtoGB(1.5)) : Assert.Equal(1.5, FceKurzGBtoEU("1/2", 3))
        ' US odds below 2.0 are negative: 1.5 gives -100/(1.5-1) = -200, and 2.5 gives (2.5-1)*100
        ' = 150. MA, HK and IN follow the same split, e.g. IN for 1.5 is -1/0.5 = -2.
        Assert.Equal(-200.0, FceKurzEUtoUS(1.5, 3)) : Assert.Equal(1.5, FceKurzUStoEU(-200, 3))
        Assert.Equal(150.0, FceKurzEUtoUS(2.5, 3)) : Assert.Equal(2.5, FceKurzUStoEU(150, 3))
        Assert.Equal(0.8, FceKurzEUtoMA(1.8, 3)) : Assert.Equal(1.8, FceKurzMAtoEU(0.8, 3))
        Assert.Equal(-0.5, FceKurzEUtoMA(3.0, 3)) : Assert.Equal(3.0, FceKurzMAtoEU(-0.5, 3))
        Assert.Equal(1.5, FceKurzEUtoHK(2.5, 3)) : Assert.Equal(2.5, FceKurzHKtoEU(1.5, 3))
        Assert.Equal(-2.0, FceKurzEUtoIN(1.5, 3)) : Assert.Equal(1.5, FceKurzINtoEU(-2, 3))
        Assert.Equal(2.0, FceKurzEUtoIN(3.0, 3)) : Assert.Equal(3.0, FceKurzINtoEU(2, 3))
    End Sub

End Class
