<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIeviSureBets
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's own disposal run even when releasing the component
        ' container throws an exception.
        Try
            ' The container is released only on an explicit Dispose call, where disposing is True.
            ' During finalization, managed objects are left alone, and the Nothing check covers a
            ' form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base class releases its window handle
            ' and child controls in the same mode.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtKurzMIN As System.Windows.Forms.TextBox
    Friend WithEvents labAND As System.Windows.Forms.Label
    Friend WithEvents labVet As System.Windows.Forms.Label
    Friend WithEvents labKurz As System.Windows.Forms.Label
    Friend WithEvents chkBezSazek2WAY As System.Windows.Forms.CheckBox
    Friend WithEvents COLstEvent_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLdaDateTimeMatchUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLstLeague50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLstMatch50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLinDavkaKomb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLdaDateTimeMatchVyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLsgKoefReturnMAX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLsgKoefReturnMaxN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLsgKoefReturnMax1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLsgKoefReturnMax0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLidAut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLstTypKomb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLstSpo3Sta3Sou5Wom3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLdaDateTimeMatchGMT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLidAutListMatch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COLstParVyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents but1BOOK As System.Windows.Forms.Button

    ''' <summary>
    ''' These Public fields have no initializer, so they start as False or Nothing. Any code holding
    ''' a reference to the form can read or set them once the object exists, even before the form is
    ''' shown.
    ''' </summary>
    Public boCisloDavkyDESC_EvSuBe As Boolean

    Public boRezim_1BOOK As Boolean
    ''' <summary>
    ''' Both String fields start as Nothing rather than holding a string, so calling a String method
    ''' on them before assignment raises NullReferenceException.
    ''' </summary>
    Public stSaka4_1BOOK As String
    Public stSaKaNazUpl_1BOOK As String

    ''' <summary>
    ''' This field starts False for every new instance of the form.
    ''' </summary>
    Dim boFormNaplnen As Boolean


    ''' <summary>
    ''' Int16 holds only -32,768 to 32,767. With Visual Basic's default integer overflow checking,
    ''' assigning a larger value, such as a converted Integer of 40,000, raises OverflowException.
    ''' </summary>
    Dim boMouseDown As Boolean
    Dim shMouseDownY As Int16
    Dim shPanelPocY As Int16

    ''' <summary>
    ''' The same Int16 range applies here, so a value above 32,767 cannot be stored in this field.
    ''' </summary>
    Dim shLastRowA As Int16

    ''' <summary>
    ''' Both Int64 fields start at 0, so before assignment they read as a range from 0 to 0.
    ''' </summary>
    Dim loInDavkaKomb_OD As Int64
    Dim loInDavkaKomb_DO As Int64
    ''' <summary>
    ''' The String field starts as Nothing. The Date field starts at Date.MinValue, which compares
    ''' earlier than any other Date value.
    ''' </summary>
    Dim stDatCasMatchUser_DO As String
    Dim daDatCasMatchUser_DO As Date


    Const byCol_ABCD As Integer = 5

    ''' <summary>
    ''' Both Single fields start at 0 and keep about seven significant digits, so a decimal such as
    ''' 1.95 is stored only approximately. Comparing against an exact boundary can therefore fall on
    ''' either side.
    ''' </summary>
    Dim sgKurzMIN As Single
    Dim sgKurzMAX As Single

    ''' <summary>
    ''' Each of these String fields starts as Nothing for every new form instance and keeps its
    ''' value only while that instance exists.
    ''' </summary>
    Dim stEvent_IDsavA As String
    Dim stMatch50savA As String
    Dim stLeague50savA As String
    Dim stDD_MM_YYYY_HH_MMuserSavA As String
    Dim stParVypSavA As String
    Dim stIdAutListMatchSavA As String

    ''' <summary>
    ''' These two String fields are separate from the group above and likewise start as Nothing.
    ''' </summary>
    Dim stIdAutSureBetsSavAorig As String
    Dim stIdAutSureBetsSavAbook As String

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' InitializeComponent must run here before any control field is used, because every control
    ''' field is Nothing until it creates them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
