Imports System.Data.SQLite
Imports ICSharpCode
Imports System.Net.Mail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIoddsZobZal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IdRaWCDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoAnoNeDataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn

    ''' <summary>
    ''' The public _ZOBZAL fields can be written by any code holding a reference to the form, and
    ''' nothing here checks them; until assigned, Integer and Long start at 0, Strings at Nothing,
    ''' Booleans at False.
    ''' </summary>
    Public inResOrDet_ZOBZAL As Integer
    ''' <summary>
    ''' Long is 64-bit, so it holds any SQLite INTEGER rowid without overflow.
    ''' </summary>
    Public loIdAutListMatch_ZOBZAL As Long                       'id automaticky vyte z databaze po vlozneni do tabulky
    Public stEventID_ZOBZAL As String
    Public stLeague50_ZOBZAL As String
    Public stSpo3Sta3Sou5Wom3_ZOBZAL As String
    ''' <summary>
    ''' A Date cannot be null; assigning Nothing sets it to the minimum DateTime, so an unset value
    ''' cannot be told apart from that minimum.
    ''' </summary>
    Public daDateTimeMatchUser_ZOBZAL As Date
    Public stMatch50_ZOBZAL As String
    Public boJenAKT_ZOBZAL As Boolean
    Public boRezimZobrKurzu_ZOBZAL As Boolean

    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned, and any member access before then
    ''' throws NullReferenceException.
    ''' </summary>
    Private wcTabGrid As wc_PoleSR

    'konstantu pro index sloupeku, do kterych se zapisuje vysledek
    Private Const byTabGridSlo00tridSl As Integer = 0
    ''' <summary>
    ''' The constants are typed Integer despite the by prefix and run without gaps from 0 to 22;
    ''' byTabGridSloPoc, at 23, is their count, not an index.
    ''' </summary>
    Private Const byTabGridSlo01shSaKa As Integer = 1
    Private Const byTabGridSlo02SaKa4 As Integer = 2
    Private Const byTabGridSlo03typSaz As Integer = 3
    Private Const byTabGridSlo04handic As Integer = 4
    Private Const byTabGridSlo05kon1 As Integer = 5
    Private Const byTabGridSlo06kon0 As Integer = 6
    Private Const byTabGridSlo07kon2 As Integer = 7
    Private Const byTabGridSlo08kon10 As Integer = 8
    Private Const byTabGridSlo09kon02 As Integer = 9
    Private Const byTabGridSlo10kon12 As Integer = 10
    Private Const byTabGridSlo11konP1 As Integer = 11
    Private Const byTabGridSlo12konP2 As Integer = 12
    ''' <summary>
    ''' Indices 13 to 19 follow name order sco2k1, sco2k2, sco2k3, then sco3k0 to sco3k3, and index
    ''' 20 comes next for scoJIN.
    ''' </summary>
    Private Const byTabGridSlo13sco2k1 As Integer = 13
    Private Const byTabGridSlo14sco2k2 As Integer = 14
    Private Const byTabGridSlo15sco2k3 As Integer = 15
    Private Const byTabGridSlo16sco3k0 As Integer = 16
    Private Const byTabGridSlo17sco3k1 As Integer = 17
    Private Const byTabGridSlo18sco3k2 As Integer = 18
    Private Const byTabGridSlo19sco3k3 As Integer = 19
    Private Const byTabGridSlo20scoJIN As Integer = 20
    Private Const byTabGridSlo21idRaWC As Integer = 21
    Private Const byTabGridSlo22stSeznIdAut As Integer = 22
    ''' <summary>
    ''' In VB the array bound is the upper index, so Dim a(byTabGridSloPoc) gives 24 elements, 0 to
    ''' 23; a 23-slot array matching indices 0 to 22 needs byTabGridSloPoc - 1 as its bound.
    ''' </summary>
    Private Const byTabGridSloPoc As Integer = 23

    ''' <summary>
    ''' Starts as Nothing; VB's &amp; operator treats Nothing as an empty string, so concatenating
    ''' it before assignment adds no text.
    ''' </summary>
    Private stCekejteProsim As String

    ''' <summary>
    ''' Starts False and changes only where code assigns it, so a handler that runs during
    ''' construction sees False.
    ''' </summary>
    Private boFormLoaded As Boolean            'pokud je forma nactena
    ''' <summary>
    ''' Byte holds 0 to 255; with VB's default overflow checking, assigning a negative or larger
    ''' value raises OverflowException. Its default 0 matches the first case listed in its comment.
    ''' </summary>
    Private byTrid0akt As Byte                      '0 = serazeno podle datumu casu, 1 = podle Zeme a ligy, 2 = podle Id
    Private byTrid1akt As Byte                      '0 = serazeno podle datumu casu, 1 = podle Zeme a ligy, 2 = podle Id
    ''' <summary>
    ''' Starts at 0 like the other byTrid fields, so every grid's remembered sort begins at the same
    ''' value until assigned.
    ''' </summary>
    Private byTrid2akt As Byte                      'sloupecek, podle ktereho je setrizen
    Private byTrid3akt As Byte                      'sloupecek, podle ktereho je setrizen
    ''' <summary>
    ''' Short starts at 0, the same number as the first tab's index, so before any assignment it
    ''' refers to the first page.
    ''' </summary>
    Private shTabIndPOSLback As Short          'predchozi nastaveny zalozka
    Private stVystup As String
    ''' <summary>
    ''' Typed Short rather than Byte because the values named in its comment include -2, which a
    ''' Byte cannot hold.
    ''' </summary>
    Private shIndSazKanAkt As Short             'pokud je -2 nebo 2 zobrazene, tak jsou to sazky na co je treba dat pozor
    ''' <summary>
    ''' One slot per market type 0 to 262, as in arBLaExchan. Single keeps about seven
    ''' significant digits, so a value like 1.85 is stored as the nearest binary fraction.
    ''' </summary>
    Private arBLoExchan(262) As Single 'pole bud vsech nebo jen cen vsech 'vsech bursovnich sazek
    ''' <summary>
    ''' Same element type and default as the array above; the two names differ in letter order, not
    ''' only in case, so both compile.
    ''' </summary>
    Private aroBlExchan(262) As Single    'pole vsech nabidkovych cen pro 'vsechny bursovni sazky, podle stSeznStEventID_idAut_ZOBZAL a boJenAKT_ZOBZAL
    ''' <summary>
    ''' Private despite the _ZOBZAL suffix shared with the public fields, so only code inside this
    ''' class can change it.
    ''' </summary>
    Private loRadAktSeZa_ZOBZAL As Long   'radek s akt.data (iGrid) prochazenych v seznamu stSeznStEventID_idAut_ZOBZAL
    ''' <summary>
    ''' Nothing until set; VB's = comparison treats Nothing and an empty string as equal, but
    ''' instance methods such as Split called on Nothing throw NullReferenceException.
    ''' </summary>
    Private stSeznStEventID_idAut_ZOBZAL As String      'seznam eventu, ktere jsou v databazi, do kterych mozno vkladat SQLiCmd.Parameters("@IdAut").Value = "...

End Class
