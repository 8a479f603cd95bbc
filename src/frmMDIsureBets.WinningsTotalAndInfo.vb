Option Strict Off
Option Explicit On

Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No value is given explicitly, so members number from 0 upward in declaration order.
    ''' </summary>
    Private Enum enErrVTO As Integer
        enErrVTOnone 'bez chyby
        enErrVTOzavo 'nulty vsazek v systemu zavolal chybu
        enErrVTOnenu 'nenulty vsazek v systemu zavolal chybu
        enErrVTOdel0 'deleni nulou
        enErrVTOnezn 'neznamy
    End Enum

    ''' <summary>
    ''' Members number from 0 upward in declaration order, as in enErrVTO.
    ''' </summary>
    Private Enum enSUBErezim As Integer
        enSUBErezVABE 'vabank vsichni
        enSUBErezEVISexi 'exist vsazka na tip
        enSUBErezEVISnew 'neexist vsazka
        enSUBErezKOKU 'kombinatorika koef kurzu
        enSUBErezT1X2 'tipovani vysledku
    End Enum

    ''' <summary>
    ''' The row count comes from shTabTipPocRad, and rows at or past it are skipped. With zero rows
    ''' both stake totals stay 0, so the factor falls back to 1.
    ''' </summary>
    Private Sub SubVypocetCelkVyhraVsaz()
        Dim shINX As Integer 'pocitadlo
        Dim reVsazEUR As Single 'vsazka(-y)
        Dim reCelkVyhra As Single 'celk vyhra v EUR
        Dim stNeboVsaz As String 'text
        Dim shINZ As Integer 'pomocný pocitadlo
        Dim reVyhOs As Single 'pripustna vyhra

        With wcTabTip

            'vypocet COMBI celk vsazka
            reCelkVsazEurCom = 0
            ' Both totals restart at zero, so repeated calls do not accumulate.
            reCelkVsazEurVTO = 0
            For shINX = 0 To 3
                If shINX < shTabTipPocRad Then
                    ' Actual stakes and reCOMBIpripVsazV amounts go into separate totals. Their
                    ' sum is the divisor of every weight in the winnings loop.
                    reVsazEUR = CSng(arTabTipVsazEurSkut(shINX))
                    reCelkVsazEurCom = CSng(reCelkVsazEurCom + reVsazEUR)
                    reCelkVsazEurVTO = CSng(reCelkVsazEurVTO + reCOMBIpripVsazV(shINX))
                End If
            Next

            'vypocet COMBI celk vyhry
            reCelkVyhraEurCom = 0
            reCelkVyhraEurVTO = 0
            For shINX = 0 To 3
                If shINX <= shTabTipPocRad - 1 Then
                    ' A row's weight covers both its actual stake and its reCOMBIpripVsazV part.
                    reVsazEUR = CSng(arTabTipVsazEurSkut(shINX) + reCOMBIpripVsazV(shINX))
                    reVyhOs = 0
                    'odecitani priput vyher OSTATNI
                    For shINZ = 0 To 3
                        If shINZ < shTabTipPocRad Then
                            ' The row's own reCOMBIpripVyhrT is added, while every other slot
                            ' in use contributes its reCOMBIpripVyhrO.
                            If shINZ = shINX Then
                                reVyhOs = CSng(reVyhOs + reCOMBIpripVyhrT(shINZ))
                            Else
                                reVyhOs = CSng(reVyhOs + reCOMBIpripVyhrO(shINZ))
                            End If
                        End If
                    Next
                    ' The text argument is reset before each FceVyhraProTip call.
                    stNeboVsaz = ""
                    ' The reVyhOs amount is taken out of the row's winnings here and booked
                    ' separately into the VTO winnings on the next lines.
                    reCelkVyhra = FceVyhraProTip(shINX, stNeboVsaz, reSkutVsazEurX) - reVyhOs
                    ' Each row's winnings count in proportion to its share of all stakes. For
                    ' example, with stakes 40 and 60, a total of 100 and winnings of 100 on each
                    ' row, this gives 100*40/100 + 100*60/100 = 100.
                    reCelkVyhraEurCom = CSng(reCelkVyhraEurCom + (reCelkVyhra * reVsazEUR / (reCelkVsazEurCom + reCelkVsazEurVTO)))
                    reCelkVyhraEurVTO = CSng(reCelkVyhraEurVTO + (reVyhOs * reVsazEUR / (reCelkVsazEurCom + reCelkVsazEurVTO)))
                End If
            Next

        End With

        'vypocet COMBI celk koef zlodeje
        If reCelkVsazEurCom + reCelkVsazEurVTO = 0 Then
            reCelkKoefZlodCom = 1
        Else
            ' The factor is total winnings over total stakes. For example, winnings of 95 on
            ' stakes of 100 give 0.95, so a value below 1 means the combined bet returns less than
            ' it costs.
            reCelkKoefZlodCom = CSng((reCelkVyhraEurCom + reCelkVyhraEurVTO) / (reCelkVsazEurCom + reCelkVsazEurVTO))
        End If

    End Sub

    ''' <summary>
    ''' Properties are set on the default frmInfoSureBets instance before ShowDialog, which blocks
    ''' until the dialog closes. The top position sums the parent, this form and the group box
    ''' offsets plus 90. CShort raises OverflowException if that sum passes 32767.
    ''' </summary>
    Private Sub butInfoA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInfoA.Click

        'vyvolani info
        With frmInfoSureBets

            'text hlavicky
            .stInfoSB_Title = "INFO - " + FceTextJA("Sázka") + " " + Chr(34) + "A" + Chr(34) + " "

            'pozice formu
            .shInfoSB_Top = CShort(frmMDIparent.Top + Me.Top + grbSazka1.Top + 90)
            ' The left position uses the same sum with an offset of 20 instead of 90.
            .shInfoSB_Left = CShort(frmMDIparent.Left + Me.Left + grbSazka1.Left + 20)

            'nevyuzito v okne
            .shInfoSB_Ind03 = 0

            'info pocet indu
            .shInfoSB_PocInd = CShort(shTabTipPocRad - 1)

            'text match
            .stInfoSB_stMatchDescr = txtMatchDescr.Text

            'text typ_kurzu
            .stLblSAKA_TypKur_HODtext = lblSAKAtypKur0.Text

            'text koeficient
            .stInfoSB_stVyhraDet = txtVyhraDet0.Text

            'zobrazeni info
            .ShowDialog()

        End With

    End Sub

    ''' <summary>
    ''' Works the same way as the handler for A, but for row 1, with grbSazka2, lblSAKAtypKur1 and
    ''' txtVyhraDet1.
    ''' </summary>
    Private Sub butInfoB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInfoB.Click

        'vyvolani info
        With frmInfoSureBets

            'text hlavicky
            .stInfoSB_Title = "INFO - " + FceTextJA("Sázka") + " " + Chr(34) + "B" + Chr(34) + " "

            'pozice formu
            .shInfoSB_Top = CShort(frmMDIparent.Top + Me.Top + grbSazka2.Top + 90)
            .shInfoSB_Left = CShort(frmMDIparent.Left + Me.Left + grbSazka2.Left + 20)

            'nevyuzito v okne
            .shInfoSB_Ind03 = 1

            'info pocet indu
            .shInfoSB_PocInd = CShort(shTabTipPocRad - 1)

            'text match
            .stInfoSB_stMatchDescr = txtMatchDescr.Text

            'text typ_kurzu
            .stLblSAKA_TypKur_HODtext = lblSAKAtypKur1.Text

            'text koeficient
            .stInfoSB_stVyhraDet = txtVyhraDet1.Text

            'zobrazeni info
            .ShowDialog()

        End With

    End Sub

    ''' <summary>
    ''' Works the same way for row 2, using grbSazka3 and the index-2 label and text box.
    ''' </summary>
    Private Sub butInfoC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInfoC.Click

        'vyvolani info
        With frmInfoSureBets

            'text hlavicky
            .stInfoSB_Title = "INFO - " + FceTextJA("Sázka") + " " + Chr(34) + "C" + Chr(34) + " "

            'pozice formu
            .shInfoSB_Top = CShort(frmMDIparent.Top + Me.Top + grbSazka3.Top + 90)
            .shInfoSB_Left = CShort(frmMDIparent.Left + Me.Left + grbSazka3.Left + 20)

            'nevyuzito v okne
            .shInfoSB_Ind03 = 2

            'info pocet indu
            .shInfoSB_PocInd = CShort(shTabTipPocRad - 1)

            'text match
            .stInfoSB_stMatchDescr = txtMatchDescr.Text

            'text typ_kurzu
            .stLblSAKA_TypKur_HODtext = lblSAKAtypKur2.Text

            'text koeficient
            .stInfoSB_stVyhraDet = txtVyhraDet2.Text

            'zobrazeni info
            .ShowDialog()

        End With

    End Sub

    ''' <summary>
    ''' Works the same way for row 3, taking its texts from lblSAKAtypKur3 and txtVyhraDet3 and
    ''' positioning from grbSazka2.
    ''' </summary>
    Private Sub butInfoD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles butInfoD.Click

        'vyvolani info
        With frmInfoSureBets

            'text hlavicky
            .stInfoSB_Title = "INFO - " + FceTextJA("Sázka") + " " + Chr(34) + "D" + Chr(34) + " "

            'pozice formu
            .shInfoSB_Top = CShort(frmMDIparent.Top + Me.Top + grbSazka2.Top + 90)
            .shInfoSB_Left = CShort(frmMDIparent.Left + Me.Left + grbSazka2.Left + 20)

            'nevyuzito v okne
            .shInfoSB_Ind03 = 3

            'info pocet indu
            .shInfoSB_PocInd = CShort(shTabTipPocRad - 1)

            'text match
            .stInfoSB_stMatchDescr = txtMatchDescr.Text

            'text typ_kurzu
            .stLblSAKA_TypKur_HODtext = lblSAKAtypKur3.Text

            'text koeficient
            .stInfoSB_stVyhraDet = txtVyhraDet3.Text

            'zobrazeni info
            .ShowDialog()

        End With

    End Sub

End Class
