Option Explicit On
Partial Public Class frmMDIoddsZobZal
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Builds the sort key or display text for the second column. When byTRI_2x is 0, the result is
    ''' stSAKA4 plus a type marker. Any other value gives the odds from stKURZ33hr,
    ''' commission-adjusted for shIND_BookExch and mapped by FceKurz33sest so they sort in reverse.
    ''' </summary>
    Private Function FceTridSl2(ByVal byTRI_2x As Byte, ByVal stSAKA4 As String, ByVal shIND_BookExch As Short,
                                ByVal stTYP_SAZ As String, ByVal stKURZ33hr As String) As String

        ' 20140502 AspSl V _POLE_toGridBK_Clear _POLE_toGridEX_Clear.
        Dim stTRI2 As String = Mid(stTYP_SAZ, 1, 4).ToUpper
        ' Only the first four characters of stTYP_SAZ, upper-cased, decide between the book and
        ' exchange forms. So "book" and "BOOKxyz" both count as book.
        Dim stTRI2Ret As String
        If byTRI_2x = 0 Then 'sloupec 2
            If stTRI2 = "BOOK" Then
                ' A leading space (code 32) sorts before the hyphen (code 45) used for other
                ' types. In an ordinal ascending sort, book rows therefore come before exchange
                ' rows with the same stSAKA4.
                stTRI2Ret = " " + stSAKA4 + " "
            Else
                ' Other types get a hyphen prefix and a trailing digit: "0" when the sixth
                ' character of stTYP_SAZ is "=", and "1" otherwise. Example: stSAKA4 "AB12" with
                ' "EXCH=" at positions 1 to 6 gives "-AB120", so the "=" variant sorts ahead of
                ' the others with the same stSAKA4.
                stTRI2Ret = "-" + stSAKA4 + CStr(IIf(Mid(stTYP_SAZ, 6, 1) = "=", "0", "1"))
            End If
        Else '19/20140502 zmena kurz z BAC na CI ADSK.
            ' The six-digit odds are first converted with the book or exchange commission by
            ' FceKurz33hrTo33ci. The digits are then swapped for letters, so that ascending text
            ' order lists the highest odds first. Example: "001500" becomes "JJIEJJ".
            stTRI2Ret = FceKurz33sest(FceKurz33hrTo33ci(stKURZ33hr, shIND_BookExch))
        End If
        FceTridSl2 = stTRI2Ret
    End Function
    ''' <summary>
    ''' Returns True when the group key of grid row loRAD_AKT differs from that of the next row,
    ''' telling the caller that the two rows belong to different groups. Row loRAD_AKT + 1 must
    ''' exist in wcTabGrid, because it is always read.
    ''' </summary>
    Private Function FceVlozitRadek3(ByVal byTRI_3x As Byte, ByVal loRAD_AKT As Long) As Boolean
        Dim boVlozitRadek As Boolean = False
        Dim shTrid3VlozAk As Short
        Dim shTrid3VlozDp As Short
        Dim stTrid3VlozAk As String
        Dim stTrid3VlozDp As String
        With wcTabGrid
            If byTRI_3x = 0 Then 'sloupec 1
                ' In the column-1 mode, both cells go through CShort, so a non-numeric value in
                ' column 1 raises a conversion error instead of returning False.
                shTrid3VlozAk = CShort(.rPOLE(1, loRAD_AKT))
                shTrid3VlozDp = CShort(.rPOLE(1, loRAD_AKT + 1))
                ' Example: rows with column-1 values 3 and 3 give False. Values 3 and 4 give True.
                boVlozitRadek = (shTrid3VlozAk <> shTrid3VlozDp)
            Else 'sloupec 4 TYP_TRI cele /2
                ' The column-4 mode compares only the first two characters. This is the same width
                ' FceTridSl3 cuts stGOA_ to. Rows whose column-4 text differs only after those two
                ' characters count as the same group.
                stTrid3VlozAk = Mid(.rPOLE(4, loRAD_AKT), 1, 2)
                stTrid3VlozDp = Mid(.rPOLE(4, loRAD_AKT + 1), 1, 2)
                ' Mid on a cell shorter than two characters returns what is there, so an empty
                ' cell compares as an empty string and does not raise an error.
                boVlozitRadek = (stTrid3VlozAk <> stTrid3VlozDp)
            End If
        End With
        FceVlozitRadek3 = boVlozitRadek
    End Function
    ''' <summary>
    ''' Builds the key or text for the third column. Before byTRI_3x is checked, stGOA_ is cut to
    ''' its first two characters (an empty stGOA_ stays empty). Mode 0 puts stSAKA4 first, mode 1
    ''' puts stGOA_ first, and any other value puts stGOA_ before the reverse-sortable adjusted
    ''' odds.
    ''' </summary>
    Private Function FceTridSl3(ByVal byTRI_3x As Byte, ByVal stSAKA4 As String, ByVal shIND_BookExch As Short,
                                ByVal stTYP_SAZ As String, ByVal stGOA_ As String, ByVal stKURZ33hr As String) As String

        ' 20140516 AspSl V _POLE_toGridBK_Clear _POLE_toGridEX_Clear.
        If stGOA_ <> "" Then stGOA_ = Mid(stGOA_, 1, 2)
        ' Unlike FceTridSl2, the book test below compares the whole of stTYP_SAZ,
        ' case-sensitively. Only the exact string "BOOK" gets the space marker; anything else gets
        ' the hyphen.
        Dim stTRI3Ret As String
        '20140502 AspSl V _POLE_toGridBK_Clear _POLE_toGridEX_Clear.
        If byTRI_3x = 0 Then 'sloupec 3
            ' Example for mode 0: stSAKA4 "AB12", stGOA_ "XYZ" (cut to "XY") and type "BOOK" give
            ' " AB12XY". The same input with another type gives "-AB12XY", which sorts after it.
            If stTYP_SAZ = "BOOK" Then
                stTRI3Ret = " " + stSAKA4 + stGOA_
            Else
                stTRI3Ret = "-" + stSAKA4 + stGOA_
            End If
        ElseIf byTRI_3x = 1 Then 'sloupec 4 TYP_TRI cele /2
            ' In mode 1 the two-character stGOA_ leads, so rows group by it first. Within each
            ' group, book rows precede exchange rows, because the space sorts before the hyphen.
            If stTYP_SAZ = "BOOK" Then
                stTRI3Ret = stGOA_ + " " + stSAKA4
            Else
                stTRI3Ret = stGOA_ + "-" + stSAKA4
            End If
        Else   '19/20140502 zmena kurz z BAC na CI ADSK.
            ' Here the key is stGOA_ followed by the letter-mapped adjusted odds. Within each
            ' stGOA_ group, ascending sort then gives descending odds.
            stTRI3Ret = stGOA_ + FceKurz33sest(FceKurz33hrTo33ci(stKURZ33hr, shIND_BookExch))
        End If
        FceTridSl3 = stTRI3Ret
    End Function


    ''' <summary>
    ''' All option handlers follow this pattern: skip until the form is loaded, skip the unchecking
    ''' event, store the index in the group's field, and re-sort that group.
    ''' </summary>
    Private Sub optTri0a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0a.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        ' CheckedChanged fires both on the button that loses its check and on the one that gains
        ' it. Returning on the unchecked one makes each click sort once, not twice.
        If Not optTri0a.Checked Then Exit Sub
        byTrid0akt = 0
        ' The first argument is the group number taken from the button name. The second is the
        ' index just stored, so the sort routine and the field always agree.
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub

    Private Sub optTri0b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0b.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0b.Checked Then Exit Sub
        byTrid0akt = 1
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub

    Private Sub optTri0c_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0c.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0c.Checked Then Exit Sub
        byTrid0akt = 2
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub

    Private Sub optTri0d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0d.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0d.Checked Then Exit Sub
        byTrid0akt = 3
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub
    Private Sub optTri0e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0e.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0e.Checked Then Exit Sub
        byTrid0akt = 4
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub
    Private Sub optTri0f_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0f.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0f.Checked Then Exit Sub
        byTrid0akt = 5
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub
    Private Sub optTri0g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0g.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0g.Checked Then Exit Sub
        byTrid0akt = 6
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub
    Private Sub optTri0h_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0h.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0h.Checked Then Exit Sub
        byTrid0akt = 7
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub
    Private Sub optTri0i_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri0i.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri0i.Checked Then Exit Sub
        byTrid0akt = 8
        Call SubSortWcTab_EXPto_WorXxxN(0, byTrid0akt)
    End Sub
    '1
    Private Sub optTri1a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1a.CheckedChanged
        ' Group 1 uses the same guards as group 0 but has ten choices, a to j, mapped to indexes 0
        ' to 9.
        If Not boFormLoaded Then Exit Sub
        If Not optTri1a.Checked Then Exit Sub
        byTrid1akt = 0
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1b.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1b.Checked Then Exit Sub
        byTrid1akt = 1
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1c_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1c.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1c.Checked Then Exit Sub
        byTrid1akt = 2
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1d.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1d.Checked Then Exit Sub
        byTrid1akt = 3
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1e.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1e.Checked Then Exit Sub
        byTrid1akt = 4
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1f_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1f.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1f.Checked Then Exit Sub
        byTrid1akt = 5
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1g.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1g.Checked Then Exit Sub
        byTrid1akt = 6
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1h_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1h.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1h.Checked Then Exit Sub
        byTrid1akt = 7
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1i_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1i.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1i.Checked Then Exit Sub
        byTrid1akt = 8
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    Private Sub optTri1j_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri1j.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri1j.Checked Then Exit Sub
        byTrid1akt = 9
        Call SubSortWcTab_EXPto_WorXxxN(1, byTrid1akt)
    End Sub
    '2
    Private Sub optTri2a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2a.CheckedChanged
        ' Group 2 has eighteen choices. Buttons a to j send 0 to 9 directly, and k to r send 10 to
        ' 17 through the constants and one literal.
        If Not boFormLoaded Then Exit Sub
        If Not optTri2a.Checked Then Exit Sub
        byTrid2akt = 0
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2b.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2b.Checked Then Exit Sub
        byTrid2akt = 1
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2c_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2c.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2c.Checked Then Exit Sub
        byTrid2akt = 2
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2d.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2d.Checked Then Exit Sub
        byTrid2akt = 3
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2e.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2e.Checked Then Exit Sub
        byTrid2akt = 4
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2f_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2f.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2f.Checked Then Exit Sub
        byTrid2akt = 5
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2g.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2g.Checked Then Exit Sub
        byTrid2akt = 6
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2h_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2h.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2h.Checked Then Exit Sub
        byTrid2akt = 7
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2i_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2i.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2i.Checked Then Exit Sub
        byTrid2akt = 8
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2j_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2j.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2j.Checked Then Exit Sub
        byTrid2akt = 9
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2k_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2k.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2k.Checked Then Exit Sub
        ' byTabGridSlo10kon12 is an Integer constant. Assigning it to the Byte field works because
        ' its value, 10, fits the Byte range. The same holds for the other constants up to 17.
        byTrid2akt = byTabGridSlo10kon12
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2l_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2l.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2l.Checked Then Exit Sub
        byTrid2akt = byTabGridSlo11konP1
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2m_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2m.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2m.Checked Then Exit Sub
        byTrid2akt = byTabGridSlo12konP2
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2n_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2n.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2n.Checked Then Exit Sub
        byTrid2akt = byTabGridSlo13sco2k1
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2o_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2o.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2o.Checked Then Exit Sub
        byTrid2akt = byTabGridSlo14sco2k2
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2p_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2p.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2p.Checked Then Exit Sub
        byTrid2akt = byTabGridSlo15sco2k3
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2q_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2q.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2q.Checked Then Exit Sub
        ' Index 16 has no named constant, so the value is written inline. It keeps the run 10 to
        ' 17 unbroken between optTri2p and optTri2r.
        byTrid2akt = 16 '16poz
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    Private Sub optTri2r_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri2r.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri2r.Checked Then Exit Sub
        byTrid2akt = byTabGridSlo17sco3k1
        Call SubSortWcTab_EXPto_WorXxxN(2, byTrid2akt)
    End Sub
    ' 3
    Private Sub optTri3a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri3a.CheckedChanged
        ' Group 3 has seven choices, a to g, mapped to indexes 0 to 6.
        If Not boFormLoaded Then Exit Sub
        If Not optTri3a.Checked Then Exit Sub
        byTrid3akt = 0
        Call SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
    End Sub
    Private Sub optTri3b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri3b.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri3b.Checked Then Exit Sub
        byTrid3akt = 1
        Call SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
    End Sub
    Private Sub optTri3c_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri3c.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri3c.Checked Then Exit Sub
        byTrid3akt = 2
        Call SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
    End Sub
    Private Sub optTri3d_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri3d.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri3d.Checked Then Exit Sub
        byTrid3akt = 3
        Call SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
    End Sub
    Private Sub optTri3e_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri3e.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri3e.Checked Then Exit Sub
        byTrid3akt = 4
        Call SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
    End Sub
    Private Sub optTri3f_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri3f.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri3f.Checked Then Exit Sub
        byTrid3akt = 5
        Call SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
    End Sub
    Private Sub optTri3g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTri3g.CheckedChanged
        If Not boFormLoaded Then Exit Sub
        If Not optTri3g.Checked Then Exit Sub
        byTrid3akt = 6
        Call SubSortWcTab_EXPto_WorXxxN(3, byTrid3akt)
    End Sub

    ''' <summary>
    ''' Tells whether any of up to eight ENtk slots has a positive first column in arKurBookma. A
    ''' zero argument marks an unused slot and is skipped without being read.
    ''' </summary>
    Private Function FceAsp1kurBookma(ByVal enTK1 As modKurzyRutiny.ENtk, ByVal enTK2 As modKurzyRutiny.ENtk, ByVal enTK3 As modKurzyRutiny.ENtk, ByVal enTK4 As modKurzyRutiny.ENtk, ByVal enTK5 As modKurzyRutiny.ENtk, ByVal enTK6 As modKurzyRutiny.ENtk, ByVal enTK7 As modKurzyRutiny.ENtk, ByVal enTK8 As modKurzyRutiny.ENtk)
        ' 20120702
        FceAsp1kurBookma = True
        ' The result is preset to True, so the first slot that holds a value above zero ends the
        ' search with True. Later slots are not read after that.
        If enTK1 <> 0 Then
            If arKurBookma(enTK1, 0) > 0 Then Exit Function
        End If
        If enTK2 <> 0 Then
            If arKurBookma(enTK2, 0) > 0 Then Exit Function
        End If
        If enTK3 <> 0 Then
            If arKurBookma(enTK3, 0) > 0 Then Exit Function
        End If
        If enTK4 <> 0 Then
            If arKurBookma(enTK4, 0) > 0 Then Exit Function
        End If
        If enTK5 <> 0 Then
            If arKurBookma(enTK5, 0) > 0 Then Exit Function
        End If
        If enTK6 <> 0 Then
            If arKurBookma(enTK6, 0) > 0 Then Exit Function
        End If
        If enTK7 <> 0 Then
            If arKurBookma(enTK7, 0) > 0 Then Exit Function
        End If
        If enTK8 <> 0 Then
            If arKurBookma(enTK8, 0) > 0 Then Exit Function
        End If
        ' Reached only when every non-zero slot held 0 or less in column 0, or when all eight
        ' arguments were zero.
        FceAsp1kurBookma = False
    End Function
    ''' <summary>
    ''' Same test as FceAsp1kurBookma, with the same skip-on-zero and early-True rules, but it reads
    ''' arBLaExchan.
    ''' </summary>
    Private Function FceAsp1BLaExchan(ByVal enTK1 As modKurzyRutiny.ENtk, ByVal enTK2 As modKurzyRutiny.ENtk, ByVal enTK3 As modKurzyRutiny.ENtk, ByVal enTK4 As modKurzyRutiny.ENtk, ByVal enTK5 As modKurzyRutiny.ENtk, ByVal enTK6 As modKurzyRutiny.ENtk, Optional ByVal enTK7 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK8 As modKurzyRutiny.ENtk = 0)
        ' 20120731
        FceAsp1BLaExchan = True
        If enTK1 <> 0 Then
            If arBLaExchan(enTK1, 0) > 0 Then Exit Function
        End If
        If enTK2 <> 0 Then
            If arBLaExchan(enTK2, 0) > 0 Then Exit Function
        End If
        If enTK3 <> 0 Then
            If arBLaExchan(enTK3, 0) > 0 Then Exit Function
        End If
        If enTK4 <> 0 Then
            If arBLaExchan(enTK4, 0) > 0 Then Exit Function
        End If
        If enTK5 <> 0 Then
            If arBLaExchan(enTK5, 0) > 0 Then Exit Function
        End If
        If enTK6 <> 0 Then
            If arBLaExchan(enTK6, 0) > 0 Then Exit Function
        End If
        If enTK7 <> 0 Then
            If arBLaExchan(enTK7, 0) > 0 Then Exit Function
        End If
        If enTK8 <> 0 Then
            If arBLaExchan(enTK8, 0) > 0 Then Exit Function
        End If
        FceAsp1BLaExchan = False
    End Function
    ''' <summary>
    ''' Same eight-slot test again, this time against ar_BlExchan. It returns True on the first
    ''' non-zero slot whose column 0 is positive, and False otherwise.
    ''' </summary>
    Private Function FceAsp1_BlExchan(ByVal enTK1 As modKurzyRutiny.ENtk, ByVal enTK2 As modKurzyRutiny.ENtk, ByVal enTK3 As modKurzyRutiny.ENtk, ByVal enTK4 As modKurzyRutiny.ENtk, ByVal enTK5 As modKurzyRutiny.ENtk, ByVal enTK6 As modKurzyRutiny.ENtk, Optional ByVal enTK7 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK8 As modKurzyRutiny.ENtk = 0)
        ' 20171220
        FceAsp1_BlExchan = True
        If enTK1 <> 0 Then
            If ar_BlExchan(enTK1, 0) > 0 Then Exit Function
        End If
        If enTK2 <> 0 Then
            If ar_BlExchan(enTK2, 0) > 0 Then Exit Function
        End If
        If enTK3 <> 0 Then
            If ar_BlExchan(enTK3, 0) > 0 Then Exit Function
        End If
        If enTK4 <> 0 Then
            If ar_BlExchan(enTK4, 0) > 0 Then Exit Function
        End If
        If enTK5 <> 0 Then
            If ar_BlExchan(enTK5, 0) > 0 Then Exit Function
        End If
        If enTK6 <> 0 Then
            If ar_BlExchan(enTK6, 0) > 0 Then Exit Function
        End If
        If enTK7 <> 0 Then
            If ar_BlExchan(enTK7, 0) > 0 Then Exit Function
        End If
        If enTK8 <> 0 Then
            If ar_BlExchan(enTK8, 0) > 0 Then Exit Function
        End If
        FceAsp1_BlExchan = False
    End Function
    ''' <summary>
    ''' Turns odds into the six-digit text used by the key builders: three integer digits and three
    ''' decimal digits, without the separator. Example: 1.5 formats as "001.500" and returns
    ''' "001500". Position 4, the separator for the current culture, is skipped.
    ''' </summary>
    Private Function FceKurzHrSgToHr33(ByVal sgKURZ As Single) As String
        Dim stKURZ As String = Format(sgKURZ, "000.000")
        FceKurzHrSgToHr33 = Mid(stKURZ, 1, 3) + Mid(stKURZ, 5, 3)
    End Function
    ''' <summary>
    ''' Builds the same six-digit text as FceKurzHrSgToHr33, then appends a three-character back or
    ''' lay tag from enDOS_KUR and the original odds formatted by FceNumToStr4N. FceKurzHr33zobCiHr
    ''' reads this layout back as positions 1 to 6, then 7 to 9, then 10 onward.
    ''' </summary>
    Private Function FceKurzHrSgToHr33BLor(ByVal sgKURZ As Single, ByVal enDOS_KUR As modClipDownImpo.enDosadHodKurTyp, ByVal sgKURZ_ORIG As Single) As String
        ' 20171113 upravit dle potreby pip LiZo az na prumer.
        Dim stBLor As String = ""
        Dim stORIG As String = ""
        ' An enDOS_KUR value not listed below leaves the tag empty. The original odds then start
        ' at position 7 instead of 10.
        Select Case enDOS_KUR
            Case modClipDownImpo.enDosadHodKurTyp.enDosKurzBacHod
                stBLor = "BAC"
            Case modClipDownImpo.enDosadHodKurTyp.enDosKurzLapHod
                stBLor = "LAY"
            Case modClipDownImpo.enDosadHodKurTyp.enDosKurzBanHod
                stBLor = "->B"
            Case modClipDownImpo.enDosadHodKurTyp.enDosKurzLanHod
                stBLor = "->L"
        End Select
        stORIG = modDataRutiny.FceNumToStr4N(sgKURZ_ORIG)
        Dim stKURZ As String = Format(sgKURZ, "000.000")
        ' Example: odds 2.0 with enDosKurzLapHod give "002000LAY" followed by the FceNumToStr4N
        ' text of sgKURZ_ORIG.
        FceKurzHrSgToHr33BLor = Mid(stKURZ, 1, 3) + Mid(stKURZ, 5, 3) + stBLor + stORIG
    End Function
    ''' <summary>
    ''' Reads the first six characters as odds in thousandths. Through the module routines, it
    ''' applies the exchange commission or the book conversion chosen by shIND_SaKa, and returns the
    ''' result in the same six-digit form. Anything after position 6, such as a back or lay tag, is
    ''' dropped.
    ''' </summary>
    Private Function FceKurz33hrTo33ci(ByVal stKurz33 As String, ByVal shIND_SaKa As Short) As String
        '20140502 AspSl V _POLE_toGridBK_Clear _POLE_toGridEX_Clear.
        stKurz33 = Mid(stKurz33, 1, 6)
        Dim loKURZku As Integer
        Dim sgKurzHrProp As Single
        Dim sgKurzAktCiProp As Single
        Dim stKurzAktCiZob As String
        ' Empty text, all zeros, and (below) text that fails to parse as an integer all return
        ' "000000". After FceKurz33sest this becomes "JJJJJJ", which sorts after every real odds
        ' key.
        If stKurz33 = "" Or stKurz33 = "000000" Then
            FceKurz33hrTo33ci = "000000"
        ElseIf modDataRutiny.FceIntegerTryParseOK(stKurz33, loKURZku, 0) = False Then
            FceKurz33hrTo33ci = "000000"
        Else
            ' Example: "001500" parses to 1500, and 1500 × 0.001 gives 1.5.
            sgKurzHrProp = CSng(loKURZku * 0.001)
            ' Exchange indexes use FceHrBACtoCiBAC with the rate from FceSazKanTaxShIn. Book
            ' indexes pass the index itself to FceHrKURZtoCiKURZbook.
            If modBookExchCurr.FceSaKaIsExchan(shIND_SaKa) Then
                sgKurzAktCiProp = modKurzyRutiny.FceHrBACtoCiBAC(sgKurzHrProp, modBookExchCurr.FceSazKanTaxShIn(shIND_SaKa))
            Else
                sgKurzAktCiProp = modKurzyRutiny.FceHrKURZtoCiKURZbook(sgKurzHrProp, shIND_SaKa)
            End If
            ' Reformats the converted value with the same slicing as FceKurzHrSgToHr33, so the
            ' result fits the six-character key width.
            stKurzAktCiZob = Format(sgKurzAktCiProp, "000.000")
            FceKurz33hrTo33ci = Mid(stKurzAktCiZob, 1, 3) + Mid(stKurzAktCiZob, 5, 3)
        End If
    End Function
    ''' <summary>
    ''' Builds the display text for one cell from the tagged odds string. An empty, all-zero or
    ''' unparseable value shows as an empty string. Book odds show the adjusted value, with the raw
    ''' value in parentheses only when the two differ. Exchange odds always show the adjusted value
    ''' with a bracketed companion.
    ''' </summary>
    Private Function FceKurzHr33zobCiHr(ByVal stKurz33_BL As String, ByVal shIND_SaKa As Short) As String
        '20120508 zrusen loKURZsi_duP a uz se nepouzivaji prepocty normovaneho kuru na povoleny.
        '20111019 pouzije se pri tisku "PrintCiHrHOD" v zobrazeni a pripadne se porovna s "PrintHrHOD". 
        ' 20111014 C:\VBP\FCE_KsR_3.bas 'FceKurzHr33zobCiHr'
        stKurz33_BL = Trim(stKurz33_BL)
        Dim loKURZku As Integer
        Dim sgKURZHR As Single
        Dim sgKURZBC As Single
        Dim stKurzAkZob As String
        Dim shKurz33delk As Short
        Dim stBellesEXlay As String
        Dim stBELLESlay As String
        stBELLESlay = ""
        stBellesEXlay = ""
        ' The length is taken after Trim. A value padded with spaces is measured on its real
        ' content, so the positions used below line up with FceKurzHr33zobCiHr's input layout.
        shKurz33delk = CShort(stKurz33_BL.Length)
        ' The constant 10 is used here as a character position: everything from position 10 onward
        ' is the original odds appended by FceKurzHrSgToHr33BLor.
        If shKurz33delk > 9 Then stBELLESlay = Mid(stKurz33_BL, byTabGridSlo10kon12)
        ' Positions 7 to 9 hold the three-character back or lay tag when the string is longer than
        ' six characters.
        If shKurz33delk > 6 Then stBellesEXlay = Mid(stKurz33_BL, 7, 3) 'LIZ
        ' The numeric part is cut back to its six digits before parsing, so the tag and the
        ' original odds cannot affect the value.
        stKurz33_BL = Mid(stKurz33_BL, 1, 6)
        If stKurz33_BL = "" Or stKurz33_BL = "000000" Then
            FceKurzHr33zobCiHr = ""
        ElseIf modDataRutiny.FceIntegerTryParseOK(stKurz33_BL, loKURZku, 0) = False Then
            FceKurzHr33zobCiHr = ""
        Else
            ' Example: "002000LAY…" keeps "002000", which parses to 2000 and becomes 2.0.
            sgKURZHR = CSng(loKURZku * 0.001)
            ' The book branch compares the adjusted and raw odds. When the conversion leaves the
            ' value unchanged, only one number is shown, without parentheses.
            If modBookExchCurr.FceSaKaIsExchan(shIND_SaKa) = False Then 'BOOK
                sgKURZBC = modKurzyRutiny.FceHrKURZtoCiKURZbook(sgKURZHR, shIND_SaKa)
                stKurzAkZob = modDataRutiny.FceNumToStr4N(sgKURZHR)
                ' Example: raw 2.0 adjusted to 1.95 shows "1.95 (2.0)" in the format of
                ' FceNumToStr4N. If both values are 2.0, it shows just the single formatted
                ' number.
                If sgKURZBC <> sgKURZHR Then 'male cislo znaci ze je k dispozici normovany
                    stKurzAkZob = modDataRutiny.FceNumToStr4N(sgKURZBC) + " (" + stKurzAkZob + ")"
                End If
            Else                                            '20120508 BLOK Ex
                ' For exchange indexes the adjusted value is always computed from the six-digit
                ' odds, whatever tag follows them.
                sgKURZBC = modKurzyRutiny.FceHrBACtoCiBAC(sgKURZHR, modBookExchCurr.FceSazKanTaxShIn(shIND_SaKa))
                ' Only the "->B" and "LAY" tags replace the bracketed value with the original odds
                ' stored from position 10. "BAC", "->L" and untagged values keep the six-digit
                ' odds in the brackets.
                If stBellesEXlay = "->B" Or stBellesEXlay = "LAY" Then 'LIZ
                    ' sgKURZHR is overwritten by parsing the trailing text, with 0.0F given as the
                    ' default. The return value of the parse is not checked.
                    modDataRutiny.FceSingleTryParseOK(stBELLESlay, sgKURZHR, 0.0F)
                    stKurzAkZob = modDataRutiny.FceNumToStr4N(sgKURZHR)
                Else
                    stKurzAkZob = modDataRutiny.FceNumToStr4N(sgKURZHR)
                End If
                ' Exchange cells always show two numbers. Example: tag "LAY" with original 2.1 and
                ' adjusted 1.98 shows "1.98 (2.1)" in FceNumToStr4N format.
                stKurzAkZob = modDataRutiny.FceNumToStr4N(sgKURZBC) + " (" + stKurzAkZob + ")"
            End If
            FceKurzHr33zobCiHr = stKurzAkZob
        End If
    End Function
    ''' <summary>
    ''' Swaps each digit for a letter in reverse order (0→J, 1→I, …, 9→A). A larger number therefore
    ''' becomes an earlier string, and an ascending text sort lists odds from highest to lowest.
    ''' Example: "003250" becomes "JJGHEJ", which sorts before "001500" mapped to "JJIEJJ".
    ''' Characters that are not digits pass through unchanged.
    ''' </summary>
    Private Function FceKurz33sest(ByVal stKurz33 As String) As String
        '20140502 AspSl V _POLE_toGridBK_Clear _POLE_toGridEX_Clear.
        FceKurz33sest = Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(stKurz33, "0", "J"), "1", "I"), "2", "H"), "3", "G"), "4", "F"), "5", "E"), "6", "D"), "7", "C"), "8", "B"), "9", "A")
    End Function

End Class
