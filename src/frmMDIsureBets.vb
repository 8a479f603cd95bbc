Imports System.Data.SqlClient
Imports System.Threading
Imports System.Data.SQLite
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing. As an IContainer, it lets components added to it be disposed together
    ''' through a single Dispose call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grbKorVsaz As System.Windows.Forms.GroupBox
    Friend WithEvents cmdVyrovnat As System.Windows.Forms.Button
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    ''' <summary>
    ''' cmdVsazCelkKOEF and cmdVsazCelkSUMA share the KOEF and SUMA stems with the flags
    ''' boDesCisKOEF and boDesCisSUMA declared further down, which relate to txtDesCislo.
    ''' </summary>
    Friend WithEvents cmdVsazCelkKOEF As System.Windows.Forms.Button
    Friend WithEvents lblDesCislo As System.Windows.Forms.Label
    Friend WithEvents txtDesCislo As System.Windows.Forms.TextBox
    Friend WithEvents cmdVsazCelkSUMA As System.Windows.Forms.Button
    ''' <summary>
    ''' The step buttons come in Plu and Min pairs for 001, 01, 1, 3, 5 and 10, twelve buttons in
    ''' all, so each pair needs matching handling on both sides.
    ''' </summary>
    Friend WithEvents cmd001Plu As System.Windows.Forms.Button
    Friend WithEvents panJednVkl As System.Windows.Forms.Panel
    ''' <summary>
    ''' Radio buttons that share a parent container are mutually exclusive. When the choice moves
    ''' between two such buttons, CheckedChanged fires on both of them, once for the one losing the
    ''' check and once for the one gaining it.
    ''' </summary>
    Friend WithEvents optJednVklEUR As System.Windows.Forms.RadioButton
    Friend WithEvents optJednVklProc As System.Windows.Forms.RadioButton
    Friend WithEvents cmd001Min As System.Windows.Forms.Button
    Friend WithEvents cmd1Min As System.Windows.Forms.Button
    Friend WithEvents cmd1Plu As System.Windows.Forms.Button
    Friend WithEvents cmd01Min As System.Windows.Forms.Button
    Friend WithEvents cmd01Plu As System.Windows.Forms.Button
    Friend WithEvents cmd10Min As System.Windows.Forms.Button
    Friend WithEvents cmd10Plu As System.Windows.Forms.Button
    Friend WithEvents cmd5Min As System.Windows.Forms.Button
    Friend WithEvents cmd5Plu As System.Windows.Forms.Button
    Friend WithEvents cmd3Min As System.Windows.Forms.Button
    Friend WithEvents cmd3Plu As System.Windows.Forms.Button
    Friend WithEvents txtVstup As System.Windows.Forms.TextBox
    Friend WithEvents lblVstup As System.Windows.Forms.Label
    ''' <summary>
    ''' A second NumericUpDown for each numbered set, again holding a Decimal value confined to its
    ''' own Minimum and Maximum.
    ''' </summary>
    Friend WithEvents numUpDoVsazVto0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDoVsazVto1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDoVsazVto2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUpDoVsazVto3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtVyhraDet0 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhraDet1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhraDet2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVyhraDet3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shares its stem with the Integer inTipVyhratJenVklad_03 declared below, which reads 0 until
    ''' code assigns it.
    ''' </summary>
    Friend WithEvents txtTipVyhratJEN_VKLAD_03 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The T1X2 group has one load button and two save buttons, while the EVIS group declared next
    ''' has only its two save buttons.
    ''' </summary>
    Friend WithEvents GroupBoxT1X2 As System.Windows.Forms.GroupBox
    Friend WithEvents butNactiT1X2 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxEVIS As System.Windows.Forms.GroupBox
    Friend WithEvents butUlozJakoEVIS As System.Windows.Forms.Button
    Friend WithEvents butUlozEVIS As System.Windows.Forms.Button
    Friend WithEvents butUlozJakoT1X2 As System.Windows.Forms.Button
    Friend WithEvents butUlozT1X2 As System.Windows.Forms.Button
    Friend WithEvents lblIDzapasu As System.Windows.Forms.Label
    ''' <summary>
    ''' lblSAKAtypKur1 is declared apart from its siblings 0, 2 and 3. Field declaration order alone
    ''' does not affect where the labels appear or which group holds them.
    ''' </summary>
    Friend WithEvents lblSAKAtypKur1 As System.Windows.Forms.Label

    Friend WithEvents lblSAKAtypKur0 As System.Windows.Forms.Label
    Friend WithEvents lblSAKAtypKur2 As System.Windows.Forms.Label
    Friend WithEvents lblSAKAtypKur3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Four info buttons are lettered A to D rather than numbered 0 to 3 like the grouped sets.
    ''' </summary>
    Friend WithEvents butInfoA As System.Windows.Forms.Button
    Friend WithEvents butInfoB As System.Windows.Forms.Button
    Friend WithEvents butInfoC As System.Windows.Forms.Button
    Friend WithEvents butInfoD As System.Windows.Forms.Button

    Friend WithEvents txtLeague50 As System.Windows.Forms.TextBox
    Friend WithEvents lblLeague50 As System.Windows.Forms.Label

    ''' <summary>
    ''' Public, so any code holding a reference to the form can change it. It reads False until
    ''' assigned.
    ''' </summary>
    Public boUSEarKurBookmaSURE As Boolean

    'pro Export_EVIStoSURE(ByVal boExportNAZAPIS):
    Public loIdAutExist_EVIS As Long
    ''' <summary>
    ''' Both content strings start as Nothing. String.IsNullOrEmpty covers both an unset field and
    ''' one that holds an empty read.
    ''' </summary>
    Public stObsahVstupSouboru_EVIStoSUREexi As String
    Public stObsahVstupSouboru_EVIStoSUREnew As String

    'pro Import_VALUtoSURE a Import_VSTUKOKUtoSURE:
    Public stObsahVstupSouboru_VALUtoSURE As String
    ''' <summary>
    ''' A String field starts as Nothing rather than an empty string, so calling Length or Split on
    ''' it throws NullReferenceException until a value is stored.
    ''' </summary>
    Public stObsahVstupSouboru_VSTUKOKUtoSURE As String
    'pro Import_VSTUt1X2toSURE:
    Public stObsahVstupSouboru_VSTUt1X2toSURE As String

    'pro instalaci Sure Bets:
    Public stVstupniParam_SURE As String
    ''' <summary>
    ''' Like the other public strings here, it is Nothing until assigned and can be overwritten by
    ''' any code that holds the form.
    ''' </summary>
    Public stVstupniSouborSURE As String
    Public st1BOOK_SURE As String

    ''' <summary>
    ''' Private, so only code inside this class can set the title text held here.
    ''' </summary>
    Private stTitleSureBets As String


    Private inTipVyhratJenVklad_03 As Integer

    'pro instalaci Sure Bets:

    ''' <summary>
    ''' Despite the ar prefix, these are scalar Single fields, not arrays. A Single keeps about
    ''' seven significant digits, so 123456.789 is stored as 123456.7890625 and prints as 123456.8
    ''' with default formatting.
    ''' </summary>
    Private arVsazMeEURold As Single 'EUR - index je 0 
    Private arVsazMeGBPold As Single 'GBP - index je 1 
    Private arVsazMeUSDold As Single 'USD - index je 2 
    Private arVsazMeCU4old As Single 'CU4 - index je 3 
    ''' <summary>
    ''' Same EUR, GBP, USD and CU4 stems as above with Vto added. They are also Single and start at
    ''' 0, so each needs its own assignment.
    ''' </summary>
    Private arVsazMeVtoEURold As Single 'EUR - index je 0 
    Private arVsazMeVtoGBPold As Single 'GBP - index je 1 
    Private arVsazMeVtoUSDold As Single 'USD - index je 2 
    Private arVsazMeVtoCU4old As Single 'CU4 - index je 3 
    ''' <summary>
    ''' A field of an enum type starts at the enum's zero value, even when no member of the enum is
    ''' declared with the value 0.
    ''' </summary>
    Private enErrStrVyhToSng As enErrVTO 'pro vymezeni chyby ve funkci StrVyhToSng()

    'sw zmeny sazeni:
    Private enSUBErezimAkt As enSUBErezim

    'pro ulozeni Vsaz, Vyh pri preinstalaci z EXCELu (prepoctu):
    Private stVsazMeSav As String
    ''' <summary>
    ''' These saved strings start as Nothing. With the Visual Basic = operator, Nothing compares
    ''' equal to an empty string, while String.Equals does not treat the two as equal.
    ''' </summary>
    Private stKod_MeSav As String
    Private stVsaz_VtoSav As String
    Private stVyhT_VtoSav As String
    Private stVyhO_VtoSav As String
    Private stVstupniSouborSUREsav As String

    ''' <summary>
    ''' All three flags start as False, so until code sets them the form counts as not filled and
    ''' neither the KOEF nor the SUMA flag is raised.
    ''' </summary>
    Private boFormNaplnen As Boolean 'jestlize je true, tak je form Naplnen 
    Private boDesCisKOEF As Boolean  'jestlize je true, tak de cis byl vytvoren Koeficienty 
    Private boDesCisSUMA As Boolean  'jestlize je true, tak de cis byl vytvoren Vsazky 

    'pro odchyceni zmeny hodnoty Kurzu(txtHodKur_) 

    'ochr.code:
    Private reCelkVsazEurCom As Single 'pro posl.Vsazeni na poslVsazKup.
    ''' <summary>
    ''' Totals kept as Single accumulate rounding error. For example, adding 0.1 ten times in Single
    ''' gives about 1.0000001 rather than exactly 1, so comparing totals for exact equality can
    ''' fail.
    ''' </summary>
    Private reCelkVyhraEurCom As Single ','' ''
    Private reCelkKoefZlodCom As Single ','' ''

    ''' <summary>
    ''' A separate pair of Single totals with the VTO stem, held apart from the Com totals above and
    ''' likewise starting at 0.
    ''' </summary>
    Private reCelkVsazEurVTO As Single 'pro posl.Vsazeni na Vtory
    Private reCelkVyhraEurVTO As Single ','' ''
    ''' <summary>
    ''' Both flags start as False, and each is an independent Boolean.
    ''' </summary>
    Private boUlozenaKombT1X2 As Boolean 'true - pokud napln.Kombin.se soub.typu T1X2
    Private boUlozenaKombEVIS As Boolean 'true - pokud napln.Kombin.se soub.typu EVIS

    ''' <summary>
    ''' A Boolean that starts as False.
    ''' </summary>
    Private boZmenaFrm As Boolean 'informace v status bar indikuje,findDesCisloCombination()
    ' stCombCode: c:\tmp\T1X2\00.=--=.#-csv takze boZmenaFrm je na TRUE
    ' (zmena formu tj.txtMatchDescr za posledniuloz.kombin.
    ' nebo novy zapis jako novy  pres push JakoT1X2.
    ' Nakonec je pred vyvol.findDesCislo() vycleneno nutne inicial.boZmenaFrm na FALSE()

    Private boUpravenoProScreen As Boolean ' zajistuje,ze EventHandlery(..._SelectedIndexChanged,
    ' ..._SelectedValueChanged jsou odpojeny a po naplneni Controls pro screen znovu pripojeny. 
    Private inCelkemLeftSav As Integer 'pro ulozeni inCelkemLeft pri provadeni Stornovani

    'pro naplneni cmb_TypKur(), tady je navazano na hl.cmb cmbBoEx(0)

    '31.10.2013 - instalace
    Private stRetIndSaKa_enTKshow_IndRad As String

    ''' <summary>
    ''' A Short ranges from -32768 to 32767. Under the default Visual Basic overflow checks,
    ''' arithmetic that goes past those bounds throws OverflowException.
    ''' </summary>
    Private shAktVetaKurzNul As Short

    'pro signalizaci,ze EventHandleri na SelChangeCommited mohou byt vyvolany
    'pro Alt Tab:


End Class
