<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIparent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs InitializeComponent before anything else, so whatever it sets up exists before the form
    ''' is shown; code added to this constructor belongs after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form implements IDisposable
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs if disposing the components
        ' container throws, so the form's own window resources are released either way.
        Try
            ' Components are disposed only on an explicit Dispose (disposing True), not from the
            ' finalizer path; the IsNot Nothing check covers a form with no container created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call comes last, after this form's own components are released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As Friend WithEvents fields, these controls can be wired to handlers with Handles clauses,
    ''' and assigning a new object to a field moves those handlers onto the new object.
    ''' </summary>
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Oprogramu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNastaveni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuNastroje As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuKoefNavrat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSlovnik As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuJisteSazky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrepKurzuSazkBurz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrepKurzuRuznForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAsiaHand As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSystSazky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuViceCest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVyhodneSazky As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuExch As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' txtVer is the only Button among these fields; every other control field here is a menu, tool
    ''' strip, separator or tooltip item.
    ''' </summary>
    Friend WithEvents txtVer As System.Windows.Forms.Button
    Friend WithEvents MenuEviSazek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Ouzivateli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAktualniKurzy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeznamZapasu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCasovaZona As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Twenty-four time-zone items are declared: Mi1 to Mi11 and Pl0 to Pl12, with the Mi11, Pl11
    ''' and Pl12 fields declared apart from the rest.
    ''' </summary>
    Friend WithEvents MenuTimeZoneMi10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZoneMi11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTimeZonePl12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuKurzyProZapasy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLetniCas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuImportKurzu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuInternet_ZalteVik As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStaty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStatyAFR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStatyAME As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStatyASI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStatyEUR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSoutTeam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSoutTeamFOO As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSoutTeamHOC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAktualizaceSoftware1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAktualizaceSoftware2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDownloadKurzuProSoutez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuJisteSazkyObecne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDownloadJisteSazkyProSoutez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEvidenceJistychSazek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVypocetJisteSazkyProZapas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVyhodneSazkyObecne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVyhodneSazkyProZapas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDownloadJisteSazkyProPristiZapasy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVypocetJisteSazkyProSoutez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVypocetJisteSazkyProPristiZapasy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuJenDownSuBeProSoutez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEviKombinaciSazek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEviJistychSazek As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEvidenceJistychSazek_1BOOK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEviJistychSazek_1BOOK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDownloadKurzuProPristiZapasy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuJenDownSuBeProPristiZapasy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNastOdd1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNastOdd2 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A public flag that any code holding this form can read or set; as a Boolean field it starts
    ''' as False until something assigns it.
    ''' </summary>
    Public boJen1Form As Boolean
    ''' <summary>
    ''' The parent's minimum of 1024 by 715 is larger than every child minimum below: the widest
    ''' child minimum is 1021 (slovnik) and the tallest is 688 (slovnik).
    ''' </summary>
    Public Const inFrmMDIparentMinSizeWidth As Integer = 1024
    Public Const inFrmMDIparentMinSizeHeight As Integer = 715
    '...'  frmMDIbook 
    Public Const inFrmMDIbookMinSizeWidth As Integer = 714
    ''' <summary>
    ''' Like most windows here, book has a minimum width but no maximum width constant, so only its
    ''' height is bounded on both sides, from 350 to 1999.
    ''' </summary>
    Public Const inFrmMDIbookMinSizeHeight As Integer = 350
    Public Const inFrmMDIbookMaxSizeHeight As Integer = 1999
    '...'  frmMDIcurr 
    Public Const inFrmMDIcurrMinSizeWidth As Integer = 619
    ''' <summary>
    ''' Min and max height are both 340, so a height kept within these bounds can only be exactly
    ''' 340; only the width has room to change, from 619 up.
    ''' </summary>
    Public Const inFrmMDIcurrMinSizeHeight As Integer = 340
    Public Const inFrmMDIcurrMaxSizeHeight As Integer = 340
    '...'  frmMDIeviSazek 
    Public Const inFrmMDIeviSazekMinSizeWidth As Integer = 980
    ''' <summary>
    ''' eviSazek needs at least 980 by 651, and its height may grow to the shared 1999 ceiling.
    ''' </summary>
    Public Const inFrmMDIeviSazekMinSizeHeight As Integer = 651
    Public Const inFrmMDIeviSazekMaxSizeHeight As Integer = 1999
    '...'  frmMDIeviSureBets 
    Public Const inFrmMDIeviSureBetsMinSizeWidth As Integer = 980 'OK 1012 981 980 970
    ''' <summary>
    ''' Same minimum width as eviSazek (980) but 5 pixels less minimum height (646 against 651).
    ''' </summary>
    Public Const inFrmMDIeviSureBetsMinSizeHeight As Integer = 646
    Public Const inFrmMDIeviSureBetsMaxSizeHeight As Integer = 1999
    '...'  frmMDIexch 
    Public Const inFrmMDIexchMinSizeWidth As Integer = 714
    ''' <summary>
    ''' At 150, exch has the smallest minimum height of all the windows listed here, while sharing
    ''' the 714 minimum width with book.
    ''' </summary>
    Public Const inFrmMDIexchMinSizeHeight As Integer = 150
    Public Const inFrmMDIexchMaxSizeHeight As Integer = 1999
    '...'  frmMDIseznZapa 
    Public Const inFrmMDIseznZapaMinSizeWidth As Integer = 1002   'OK 1010 1009 1000 961
    ''' <summary>
    ''' seznZapa and oddsZobZal have the same 1002 minimum width; their minimum heights differ by 2
    ''' (649 and 647).
    ''' </summary>
    Public Const inFrmMDIseznZapaMinSizeHeight As Integer = 649    'OK
    Public Const inFrmMDIseznZapaMaxSizeHeight As Integer = 1999
    '...'  frmMDIslovnik 
    Public Const inFrmMDIslovnikMinSizeWidth As Integer = 1021   'OK 1010 1009 1000 961
    ''' <summary>
    ''' slovnik has the largest minimum size of any child here, 1021 by 688, which is still within
    ''' the parent's 1024 by 715 minimum.
    ''' </summary>
    Public Const inFrmMDIslovnikMinSizeHeight As Integer = 688    'OK
    Public Const inFrmMDIslovnikMaxSizeHeight As Integer = 1999
    '...'  frmMDIsouMuz 
    Public Const inFrmMDIsouMuzMinSizeWidth As Integer = 650
    ''' <summary>
    ''' souMuz, souMuzDet and states share a minimum height of 630 and the 1999 maximum, and differ
    ''' only in minimum width (650, 487 and 550).
    ''' </summary>
    Public Const inFrmMDIsouMuzMinSizeHeight As Integer = 630
    Public Const inFrmMDIsouMuzMaxSizeHeight As Integer = 1999
    '...'  frmMDIsouMuzDet 
    Public Const inFrmMDIsouMuzDetMinSizeWidth As Integer = 487     '487  482 (493 = chyba)
    ''' <summary>
    ''' Values above 487 are already noted on this line; the constant as used is 487.
    ''' </summary>
    Public Const inFrmMDIsouMuzDetMinSizeHeight As Integer = 630  'OK
    Public Const inFrmMDIsouMuzDetMaxSizeHeight As Integer = 1999
    '...'  frmMDIstates 
    Public Const inFrmMDIstatesMinSizeWidth As Integer = 550
    ''' <summary>
    ''' The value in force is 630, matching souMuz and souMuzDet.
    ''' </summary>
    Public Const inFrmMDIstatesMinSizeHeight As Integer = 630   'OK (v ini 631 576 579 630)
    Public Const inFrmMDIstatesMaxSizeHeight As Integer = 1999
    '...'  frmMDIvstuKoKu 
    Public Const inFrmMDIvstuKoKuMinSizeWidth As Integer = 990   'OK 1988 1100 1000 989
    ''' <summary>
    ''' vstuKoKu needs at least 990 by 648.
    ''' </summary>
    Public Const inFrmMDIvstuKoKuMinSizeHeight As Integer = 648    'OK
    Public Const inFrmMDIvstuKoKuMaxSizeHeight As Integer = 1999
    '...'  frmMDIasiaHand
    Private arFrmMDIasiaHand(3) As frmMDIasiaHand
    Public Const inFrmMDIasiaHandMinSizeWidth As Integer = 418  'OK
    ''' <summary>
    ''' Minimum and maximum height are both 390, fixing the height of a window kept within them.
    ''' </summary>
    Public Const inFrmMDIasiaHandMinSizeHeight As Integer = 390      'OK (frmMDIasiaHand.Designer)
    Public Const inFrmMDIasiaHandMaxSizeHeight As Integer = 390
    '...'  frmMDIkoefNavr 
    Private arFrmMDIkoefNavr(3) As frmMDIkoefNavr
    Public Const inFrmMDIkoefNavrMinSizeWidth As Integer = 514
    Public Const inFrmMDIkoefNavrMinSizeHeight As Integer = 420
    Public Const inFrmMDIkoefNavrMaxSizeHeight As Integer = 420
    '...'  frmMDIoddsZobrExch 
    Private arFrmMDIoddsZobrExch(3) As frmMDIoddsZobrExch
    Public Const inFrmMDIoddsZobrExchMinSizeWidth As Integer = 849    'OK 1850 1865 1850
    Public Const inFrmMDIoddsZobrExchMinSizeHeight As Integer = 468    'OK
    Public Const inFrmMDIoddsZobrExchMaxSizeHeight As Integer = 1999    'OK
    '...'  frmMDIoddsZobrZal
    Private arFrmMDIoddsZobZal(3) As frmMDIoddsZobZal
    Public Const inFrmMDIoddsZobZalMinSizeWidth As Integer = 1002    'OK 1010 1009 1000 961
    Public Const inFrmMDIoddsZobZalMinSizeHeight As Integer = 647   'OK 647
    Public Const inFrmMDIoddsZobZalMaxSizeHeight As Integer = 1999    'OK
    '...'  frmMDIprepExch 
    Private arFrmMDIprepExch(3) As frmMDIprepExch
    ''' <summary>
    ''' At 275, prepExch has the smallest minimum width of every window listed here.
    ''' </summary>
    Public Const inFrmMDIprepExchMinSizeWidth As Integer = 275  'OK 280
    Public Const inFrmMDIprepExchMinSizeHeight As Integer = 344
    Public Const inFrmMDIprepExchMaxSizeHeight As Integer = 1999
    '...'  frmMDIruznForm
    Private arFrmMDIruznForm(3) As frmMDIruznForm
    Public Const inFrmMDIruznFormMinSizeWidth As Integer = 377  'OK 377
    ''' <summary>
    ''' Minimum and maximum height are both 391, fixing its height.
    ''' </summary>
    Public Const inFrmMDIruznFormMinSizeHeight As Integer = 391
    Public Const inFrmMDIruznFormMaxSizeHeight As Integer = 391
    '...'  frmMDIsureBets 
    Private arFrmMDIsureBets(3) As frmMDIsureBets
    Public Const inFrmMDIsureBetsMinSizeWidth As Integer = 1004    'OK 1010 1009 1000 961
    ''' <summary>
    ''' Min and max height are both 483; sureBets and valuBets share the 1004 minimum width, the
    ''' widest among the fixed-height windows.
    ''' </summary>
    Public Const inFrmMDIsureBetsMinSizeHeight As Integer = 483    'OK 483
    Public Const inFrmMDIsureBetsMaxSizeHeight As Integer = 483    'OK
    '...'  frmMDIsystSazky
    Private arFrmMDIsystSazky(3) As frmMDIsystSazky
    Public Const inFrmMDIsystSazkyMinSizeWidth As Integer = 324   'OK 325
    ''' <summary>
    ''' At 292, systSazky has the smallest fixed height of all windows whose minimum and maximum
    ''' heights are equal, next to 300 for viceCest.
    ''' </summary>
    Public Const inFrmMDIsystSazkyMinSizeHeight As Integer = 292  'OK 308
    Public Const inFrmMDIsystSazkyMaxSizeHeight As Integer = 292  'OK
    '...'  frmMDIvaluBets 
    Private arFrmMDIvaluBets(3) As frmMDIvaluBets
    Public Const inFrmMDIvaluBetsMinSizeWidth As Integer = 1004    'OK 1010 1009 1000 961
    ''' <summary>
    ''' Minimum and maximum height are both 605, the tallest of the fixed heights here.
    ''' </summary>
    Public Const inFrmMDIvaluBetsMinSizeHeight As Integer = 605    'OK 605 601
    Public Const inFrmMDIvaluBetsMaxSizeHeight As Integer = 605    'OK
    '...'  frmMDIviceCest 
    Private arFrmMDIviceCest(3) As frmMDIviceCest
    ''' <summary>
    ''' Minimum and maximum height are both 300, so only the width can change, from 500 up.
    ''' </summary>
    Public Const inFrmMDIviceCestMinSizeWidth As Integer = 500
    Public Const inFrmMDIviceCestMinSizeHeight As Integer = 300    'pocita sa v cMultCest ignoruj
    Public Const inFrmMDIviceCestMaxSizeHeight As Integer = 300
    '...'  frmMDIvyhSazky1Book 
    Private arFrmMDIvyhSazky1Book(3) As frmMDIvyhSazky1Book
    ''' <summary>
    ''' Its height may range from 640 to the shared 1999 ceiling, with a minimum width of 860.
    ''' </summary>
    Public Const inFrmMDIvyhSazky1BookMinSizeWidth As Integer = 860   'OK 1850 1865 1850
    Public Const inFrmMDIvyhSazky1BookMinSizeHeight As Integer = 640    'OK
    Public Const inFrmMDIvyhSazky1BookMaxSizeHeight As Integer = 1999    'OK

End Class
