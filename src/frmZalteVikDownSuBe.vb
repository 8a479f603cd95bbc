Imports SredniHodnoty

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates every control assigned to the WithEvents fields below, so none
    ''' of them can be used until this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form releases its window handle and child controls
        ' even if disposing the component container throws.
        Try
            ' The container is only disposed on an explicit Dispose call; when disposing is False
            ' the call comes from finalization, and other managed objects must not be touched
            ' then. It also stays Nothing if the designer added no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a different control to one of them
    ''' moves its Handles-clause event handlers to the new instance automatically.
    ''' </summary>
    Friend WithEvents labPopisSouteze As System.Windows.Forms.Label
    Friend WithEvents butDownload_CalcSureBets As System.Windows.Forms.Button
    Friend WithEvents cmbPopisSouteze As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents labProbiha As System.Windows.Forms.Label
    Friend WithEvents butStop As System.Windows.Forms.Button
    Friend WithEvents GroupBoxKurzy As System.Windows.Forms.GroupBox
    Friend WithEvents chkJen1zapas As System.Windows.Forms.CheckBox
    Friend WithEvents rabKurzyVsech As System.Windows.Forms.RadioButton
    Friend WithEvents rabKurzyJenAkt As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxVYPOCET As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxEXCH As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxKOMB As System.Windows.Forms.GroupBox
    Friend WithEvents optKOMBvyznHand As System.Windows.Forms.RadioButton
    Friend WithEvents optKOMBvcetHand As System.Windows.Forms.RadioButton
    Friend WithEvents optKOMBjenKLAS As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxVYBER As System.Windows.Forms.GroupBox
    Friend WithEvents chkSkupKurKon As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkupKurSco As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents optEXCH0_jenNabidkyBAC As System.Windows.Forms.RadioButton
    Friend WithEvents optEXCH1_pouzNabidka_BL As System.Windows.Forms.RadioButton
    Friend WithEvents optEXCHn_pouzNabidek_BL As System.Windows.Forms.RadioButton
    Friend WithEvents optEXCHa_vcetNabidek_BL As System.Windows.Forms.RadioButton
    Friend WithEvents txtPopisZapasu As System.Windows.Forms.TextBox
    Friend WithEvents labPopisZapasu As System.Windows.Forms.Label
    Friend WithEvents butJenVypocet As System.Windows.Forms.Button
    Friend WithEvents cmbPristiZapasy As System.Windows.Forms.ComboBox
    Friend WithEvents labPristiZapasy As System.Windows.Forms.Label
    Friend WithEvents chkSkupKurGol As System.Windows.Forms.CheckBox
    Friend WithEvents numDownZapasyOd15minUpDo As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtDownZapasyOdHH As System.Windows.Forms.TextBox
    Friend WithEvents lblCasDvoj As System.Windows.Forms.Label
    Friend WithEvents txtDownZapasyOdMM As System.Windows.Forms.TextBox
    Friend WithEvents lblDownZapasyOD As System.Windows.Forms.Label
    Friend WithEvents numDownZapasyOd1minUpDo As System.Windows.Forms.NumericUpDown

#Region "FormVars"
    ''' <summary>
    ''' These two strings start as empty strings, while the other String fields of this form start
    ''' as Nothing until they are assigned.
    ''' </summary>
    Public stLeague50sb As String = ""
    Public stMatch50sb As String = ""


    Public stSpo3Sta3Sou5Wom3sb As String = ""
    ''' <summary>
    ''' Until something assigns it, this enum field holds the member whose value is zero.
    ''' </summary>
    Public enBODSB_RezimZapSout As enBODSB_RezimZapSoutTyp
    Public stBODSB_Spo3Sta3Sou5Wom3 As String
    Public stBODSB_Event_ID As String

    ''' <summary>
    ''' A Long field, so it defaults to 0 until assigned.
    ''' </summary>
    Public loBODSB_IDautListMatch As Long
    Public stBODSB_PopisSouteze As String
    Public stBODSB_PopisZapasu As String

    ''' <summary>
    ''' These Public Boolean settings all default to False, and any code holding a reference to the
    ''' form can read or set them.
    ''' </summary>
    Public boBODSB_ZobrFrmEviSureBets As Boolean
    Public inBODSB_DavkaKomb As Integer

    Public boBODSB_SkupKurKon As Boolean
    Public boBODSB_SkupKurSco As Boolean
    Public boBODSB_KOMBjenKLAS As Boolean
    Public boBODSB_KOMBvyznHand As Boolean
    Public boBODSB_KOMBvcetHand As Boolean
    Public boBODSB_VYBERjenAKTsaka As Boolean

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this form and default to False.
    ''' </summary>
    Dim boFormLoaded As Boolean
    Dim boJenVypocet As Boolean

    ''' <summary>
    ''' Both typed data tables are created by field initializers, which run when the form is
    ''' constructed before InitializeComponent, so they are never Nothing for the life of the form.
    ''' </summary>
    Dim dtListOddsVyb As New ZalteVikSQLiDataSet.ListOddsDataTable
    Dim dtOddsExchVyb As New ZalteVikSQLiDataSet.OddsExchDataTable

    ''' <summary>
    ''' Private like the flags above, and Nothing until first assigned.
    ''' </summary>
    Dim stSeznStEventID_idAutBODSB As String
    Dim stTitleZalteVikDownSuBe As String
#End Region


End Class
