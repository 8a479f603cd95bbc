Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Array bounds in Visual Basic are inclusive, so each array has four entries (0 to 3), one per
    ''' odds slot; this one holds nine strings per slot.
    ''' </summary>
    Dim arImpTexty(3, 8) As String
    Dim arTypKurZakl(3) As Integer
    Dim arPoslBook(3) As Integer
    Dim arPoslExch(3) As Integer
    Dim arJeTo1_Book03(3) As Boolean
    Dim arHodKurOld(3) As Single
    Dim arPocKurzuToCmb(3) As Int16

    ''' <summary>
    ''' With no As clause, this field is typed Object and holds a boxed 998.
    ''' </summary>
    Dim shAktVetaPoc998 = 998

    Dim arBoSelChangeCommited(3) As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
