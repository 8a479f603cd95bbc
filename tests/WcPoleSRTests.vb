''' <summary>
''' The table rules the odds, sure-bet, dictionary and start jobs rest on, through wc_PoleSR filled
''' the way the program fills it (InitSR, AddSR, row CountSR - 1).
''' </summary>
Public Class WcPoleSRTests

    Private Shared Function FceTab(ByVal inPocSlo As Integer, ByVal ParamArray arRadky()() As Object) As wc_PoleSR
        Dim wcTab As New wc_PoleSR
        wcTab.InitSR(inPocSlo, 5, 5)
        For Each arRad In arRadky
            wcTab.AddSR()
            For inSlo As Integer = 0 To arRad.Length - 1
                wcTab(inSlo, wcTab.CountSR - 1) = arRad(inSlo)
            Next
        Next
        Return wcTab
    End Function

    Private Shared Function FceSloupec(ByVal wcTab As wc_PoleSR, ByVal inSlo As Integer) As String
        Dim stVysl As String = ""
        For loRad As Long = 0 To wcTab.CountSR - 1
            stVysl &= wcTab(inSlo, loRad) & "|"
        Next
        Return stVysl
    End Function

    <Fact>
    Public Sub FindSR_PrvniRadekSeStejnymTextemJinakMinusJedna()
        ' Column 2 holds event rows written as Long or as CStr(Long); keys come as Long or String.
        Dim wcTab As wc_PoleSR = FceTab(3, {"A", "", 12L}, {"B", "", "37"}, {"C", "", 37L})
        Assert.Equal(1L, wcTab.FindSR(2, 37L))
        Assert.Equal(0L, wcTab.FindSR(2, "12"))
        Assert.Equal(-1L, wcTab.FindSR(2, "3"))
        Assert.Equal(-1L, wcTab.FindSR(0, "b"))
        ' An unwritten cell matches "" and nothing else.
        Assert.Equal(0L, wcTab.FindSR(1, ""))
    End Sub

    <Fact>
    Public Sub SortSR_VzestupneBinarneCeleRadkyStabilne()
        ' Bookmaker keys " name " come before exchange keys "-name" (space sorts before "-").
        Dim wcTab As wc_PoleSR = FceTab(2, {"-Betx", "e1"}, {" Zeta ", "b1"}, {" Alfa ", "b2"}, {"-Betx", "e2"}, {" alfa ", "b3"})
        wcTab.SortSR(0, 0, -999)
        Assert.Equal(" Alfa | Zeta | alfa |-Betx|-Betx|", FceSloupec(wcTab, 0))
        Assert.Equal("b2|b1|b3|e1|e2|", FceSloupec(wcTab, 1))

        ' Fixed-width odds keys; SortSR(col) sorts the whole table like (col, 0, -999).
        wcTab = FceTab(6, {"", "", "", "", "", "0010"}, {"", "", "", "", "", "0002"}, {"", "", "", "", "", "0100"})
        wcTab.SortSR(5)
        Assert.Equal("0002|0010|0100|", FceSloupec(wcTab, 5))
    End Sub

    <Fact>
    Public Sub SortVicSlSR_ZapornyKlicSestupneDruhyKlicVRamciPrvniho()
        ' (2, -5): runs of equal event row, the highest net price of each run first.
        Dim wcTab As wc_PoleSR = FceTab(6, {"X", "", "7", "", "", "012001.900"}, {"Y", "", "12", "", "", "012002.425"},
                                        {"Z", "", "7", "", "", "012002.100"}, {"W", "", "12", "", "", "012001.500"})
        wcTab.SortVicSlSR(2, -5)
        Assert.Equal("Y|W|Z|X|", FceSloupec(wcTab, 0))

        ' (-4, 256) on the 6-column combo table: column 4 descending, 256 is no column; the
        ' unpriced rows ("    998", "    997") come after the priced ones.
        wcTab = FceTab(6, {"1", "", "", "", "  2.050"}, {"-997", "", "", "", "    998"}, {"2", "", "", "", " 12.500"},
                       {"3", "", "", "", "    997"}, {"4", "", "", "", "  2.100"})
        wcTab.SortVicSlSR(-4, 256)
        Assert.Equal("2|4|1|-997|3|", FceSloupec(wcTab, 0))
    End Sub

    <Fact>
    Public Sub RemoveEmptyInitSR_RadkyOdebranePoradiZachovane()
        ' Walking backwards and removing, as the sure-bet combo does, keeps the unread rows in place.
        Dim wcTab As wc_PoleSR = FceTab(2, {"a"}, {"b"}, {"c"}, {"d"})
        For loRad As Long = wcTab.CountSR - 1 To 0 Step -1
            If wcTab(0, loRad) = "b" OrElse wcTab(0, loRad) = "d" Then wcTab.RemoveSR(loRad, True)
        Next
        Assert.Equal("a|c|", FceSloupec(wcTab, 0))

        ' EmptySR keeps the columns: the next AddSR row is empty and FindSR no longer sees old rows.
        wcTab.EmptySR()
        wcTab.AddSR()
        Assert.Equal(1L, wcTab.CountSR)
        Assert.Equal("", wcTab(0, 0))
        Assert.Equal(-1L, wcTab.FindSR(0, "c"))

        ' InitSR again drops the rows; the start reads rows 0 and 1 of wcTabIndTxt before any AddSR.
        wcTab.InitSR(14, 5, 5)
        Assert.Equal(0L, wcTab.CountSR)
        Assert.Equal("", wcTab(13, 1))
    End Sub

End Class
