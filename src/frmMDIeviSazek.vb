Imports System.Data.SQLite 'používá ADO.net 2.0
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIeviSazek
    Inherits System.Windows.Forms.Form

    Friend WithEvents StVyhTVTOBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StVyhOVTOBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StCodeCurVTOBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DbVsazVTOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DbPrAfVTOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StVyhTVTOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StVyhOVTOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StCodeCurVTOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The public _ES fields can be read and written by any code holding a reference to this form
    ''' instance. Together they mirror one combination row: match data first, then a thirteen-field
    ''' group per bet A to D. Until assigned, this Date holds Date.MinValue.
    ''' </summary>
    Public daMatchStart_ES As Date
    Public stLeague50_ES As String
    Public stMatchDescr_ES As String
    Public stMatchDescr3_ES As String
    ''' <summary>
    ''' Single keeps only about seven significant digits. An odds value of 1.85 stored here becomes
    ''' 1.85000002384185791015625 when widened to Double, so exact equality tests against Double
    ''' values can fail.
    ''' </summary>
    Public reKoefSum_ES As Single
    ''' <summary>
    ''' Unlike the coefficient fields, amounts use Double, which keeps about fifteen significant
    ''' digits.
    ''' </summary>
    Public reVkladCelk_ES As Double
    Public reKoefMax_ES As Single
    Public reKoefMin_ES As Single
    ''' <summary>
    ''' Long is 64-bit, wider than the Int32 used for idAutMatch_ES below.
    ''' </summary>
    Public loIdAutListMatch_ES As Long
    Public stSaKa5A_ES As String
    ''' <summary>
    ''' Short holds -32768 to 32767. Assigning a larger number raises OverflowException under Visual
    ''' Basic's default integer overflow checks.
    ''' </summary>
    Public inTypKurNumZaklA_ES As Short
    Public inTypKurNumAktA_ES As Short
    Public stBacLay3AktA_ES As String
    ''' <summary>
    ''' Single like the coefficients, so odds of 1.85 carry the same tiny error when widened to
    ''' Double.
    ''' </summary>
    Public reOddTickA_ES As Single
    Public dbAmountCurTickA_ES As Double
    ''' <summary>
    ''' Byte holds 0 to 255. Converting a negative value or one above 255 raises OverflowException.
    ''' Converting a fraction rounds half to even, so CByte(2.5) gives 2 and CByte(3.5) gives 4.
    ''' </summary>
    Public byCheckUpDoA_ES As Byte
    Public stCodeCurTickA_ES As String
    ''' <summary>
    ''' Each bet's VTO fields hold two Double amounts followed by three strings. String fields start
    ''' as Nothing: calling a method on one before it is assigned raises NullReferenceException,
    ''' while Visual Basic's = operator and Len treat Nothing as an empty string.
    ''' </summary>
    Public dbVsazVTOA_ES As Double
    Public dbPrAfVTOA_ES As Double
    Public stVyhT_VTOA_ES As String
    Public stVyhO_VTOA_ES As String
    Public stCodeCurVTOA_ES As String
    ''' <summary>
    ''' Bet B repeats bet A's thirteen fields with the same types in the same order, and bets C and
    ''' D follow the same pattern. Code that copies a row into these fields must keep all four
    ''' groups in step.
    ''' </summary>
    Public stSaKa5B_ES As String
    Public inTypKurNumZaklB_ES As Short
    Public inTypKurNumAktB_ES As Short
    Public stBacLay3AktB_ES As String
    Public reOddTickB_ES As Single
    Public dbAmountCurTickB_ES As Double
    Public byCheckUpDoB_ES As Byte
    Public stCodeCurTickB_ES As String
    Public dbVsazVTOB_ES As Double
    Public dbPrAfVTOB_ES As Double
    Public stVyhT_VTOB_ES As String
    Public stVyhO_VTOB_ES As String
    Public stCodeCurVTOB_ES As String
    Public stSaKa5C_ES As String
    Public inTypKurNumZaklC_ES As Short
    Public inTypKurNumAktC_ES As Short
    Public stBacLay3AktC_ES As String
    Public reOddTickC_ES As Single
    Public dbAmountCurTickC_ES As Double
    Public byCheckUpDoC_ES As Byte
    Public stCodeCurTickC_ES As String
    Public dbVsazVTOC_ES As Double
    Public dbPrAfVTOC_ES As Double
    Public stVyhT_VTOC_ES As String
    Public stVyhO_VTOC_ES As String
    Public stCodeCurVTOC_ES As String
    Public stSaKa5D_ES As String
    Public inTypKurNumZaklD_ES As Short
    Public inTypKurNumAktD_ES As Short
    Public stBacLay3AktD_ES As String
    Public reOddTickD_ES As Single
    Public dbAmountCurTickD_ES As Double
    Public byCheckUpDoD_ES As Byte
    Public stCodeCurTickD_ES As String
    Public dbVsazVTOD_ES As Double
    Public dbPrAfVTOD_ES As Double
    Public stVyhT_VTOD_ES As String
    Public stVyhO_VTOD_ES As String
    Public stCodeCurVTOD_ES As String
    ''' <summary>
    ''' Int32 and the Integer below are the same type. Assigning the Long list-match id to a field
    ''' like this raises OverflowException for values above 2,147,483,647 instead of wrapping.
    ''' </summary>
    Public idAutMatch_ES As Int32
    Public inTipVyhratJenVklad_03_ES As Integer
    ''' <summary>
    ''' A Boolean class field starts False when the form is constructed and stays False until code
    ''' sets it.
    ''' </summary>
    Dim boFormNaplnen As Boolean 'True až je form kompletně naplněn daty
    ''' <summary>
    ''' Starts as Nothing. Assigning Nothing to a control's Text property shows empty text rather
    ''' than raising an error.
    ''' </summary>
    Dim stCekejteProsim As String  'hláška "Čekejte prosím, naplňuji datagrid..."
    '
    '


End Class
