<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIseznZapa
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is always disposed, even if disposing the
        ' component container throws.
        Try
            ' Owned components are released only when disposing is True, meaning Dispose was
            ' called from code. AndAlso skips the Nothing check when disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases the window handle and the child controls, so this call has to
            ' run last, after the owned components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents labAktuNaplLIMA2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents butRegStaDel As System.Windows.Forms.Button
    Friend WithEvents labPopSta As System.Windows.Forms.Label
    Friend WithEvents panDownload_ZalteVikLIMA As System.Windows.Forms.Panel
    Friend WithEvents labDownload_ZalteVikLIMA As System.Windows.Forms.Label
    Friend WithEvents butDownload_ZalteVikLIMAfoo As System.Windows.Forms.Button
    Friend WithEvents butDownload_ZalteVikLIMAhoc As System.Windows.Forms.Button
    ''' <summary>
    ''' In the typed-dataset pattern, ListMatchTableAdapter fills the ListMatch table of this
    ''' dataset and ListMatchBindingSource passes it on to a bound control. A new adapter or dataset
    ''' instance would therefore not refresh what is shown.
    ''' </summary>
    Friend WithEvents ZalteVikSQLiDataSet As ZalteVik.ZalteVikSQLiDataSet
    Friend WithEvents ListMatchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ListMatchTableAdapter As ZalteVik.ZalteVikSQLiDataSetTableAdapters.ListMatchTableAdapter
    Friend WithEvents TableAdapterManager As ZalteVik.ZalteVikSQLiDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' These column fields follow the designer's ListMatch column names, and the digits in the
    ''' names are kept exactly as they stand.
    ''' </summary>
    Friend WithEvents idAut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stEvent_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents daDateTimeMatchUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stSport3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stLeague50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shPrio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stMatch50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stStates19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReKoefReturnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StOrder50DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn


    ''' <summary>
    ''' A class-level Dim is Private, so these working fields are visible only inside
    ''' frmMDIseznZapa.
    ''' </summary>
    Dim stTitleSeznZapa As String                     'Title-Top-Heading seznZapa - list of matches I watch / match 50 chars
    Dim stCekejteProsim As String                   'CEKEJTE provadim vyber
    Dim boFormLoaded As Boolean             'POTREBUJI vedet jak dlouho trvalo Load-frmMDItweak
    Dim stSeznIdAut_SpoStaSouWom As String                  'primary key to acces different records each from different aut
    Dim stObs__IndexDown As String                  'clicked cel but has not been released = Mouse-Up
    ''' <summary>
    ''' Unlike the Dim fields, this one is Public, so code outside the form can read or set the list
    ''' mode.
    ''' </summary>
    Public enRezimSeznZapa_SEZA As enRezimSeznZapa          'rezimy seznamu Zapasu

    Public Enum enRezimSeznZapa                             'rezimy seznamu Zapasu - nastavuje frmMDIparent
        enRezimSeznZapa_SeznZapa
        enRezimSeznZapa_KurzyProZapa
        enRezimSeznZapa_VyhSazProZapa
        enRezimSeznZapa_JisSazProZapa
    End Enum

    Private Enum enTypCinnSZ                                'typ cinnosti v dgSubMenu - skryty 2. sloupec
        enTypCinnZrusRad00 = 0
        enTypCinnDownKurzSout02 = 2
        enTypCinnDownKurzZapa03 = 3
        enTypCinnOddsZobrAll05 = 5
        enTypCinnValuBetsZap06 = 6
        enTypCinnValuBetsLea07 = 7
        enTypCinnSureBetsZap08 = 8
        enTypCinnSureBetsLea09 = 9
        enTypCinnZrusKurzZapa10 = 10
        enTypCinnZrusKurzSout11 = 11
    End Enum

    Public loPocOddsMin_SEZA As Long        'Je treba na jedno misto zmenit pro SESAZ i SesaHan   NEAKTUALNI

    'gridSort
    Dim shColLast As Short                              'The last cell which user has entered
    ''' <summary>
    ''' Short caps the stored index at 32767, and with VB overflow checking enabled, storing a
    ''' larger row index throws OverflowException.
    ''' </summary>
    Dim shRowLast As Short                      ' "
    ''' <summary>
    ''' As a Byte, the priority column index can only be 0 to 255.
    ''' </summary>
    Dim byColPrio As Byte

    'Click-and-Drag-connect-chce nejpr ulozit poc coord GRID a pak na tu souvislost se sklikem sel. nahore
    Dim loGridPocX As Long
    ''' <summary>
    ''' In VB.NET, Long is 64-bit, so the Integer X and Y of a Point widen into these fields without
    ''' any loss.
    ''' </summary>
    Dim loGridPocY As Long
    Dim loFormMousPosiPocX As Long
    Dim loFormMousPosiPocY As Long
    ''' <summary>
    ''' The start point and the current point of a drag are kept separately, so the distance moved
    ''' is the current point minus the start point in each axis.
    ''' </summary>
    Dim mFormMousePositionPoc As System.Drawing.Point
    Dim mFormMousePositionAkt As System.Drawing.Point


    'to be LOADED again
    Dim stX As String
    ''' <summary>
    ''' Like the other fields in this group, this holds a single value for one row, so a later save
    ''' overwrites the earlier one.
    ''' </summary>
    Dim daDateTimeMatchUserY As DateTime
    Dim stMatch50y As String
    Dim stLeague50y As String
    Dim stEvent_IDy As String
    ''' <summary>
    ''' The name matches the idAut grid column, which makes this the auto-number key of one
    ''' ListMatch row.
    ''' </summary>
    Dim loIdAutListMatchY As Long
    Dim stSpo3Sta3Sou5Wom3y As String

End Class
