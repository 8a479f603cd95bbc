Imports System.Threading
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Math


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIvaluBets
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public plain field, so any code holding a reference to the form can change it at any time,
    ''' with no setter to validate the value or announce the change. It starts False.
    ''' </summary>
    Public boUSEarKurBookmaVALU As Boolean

    ''' <summary>
    ''' Private, so only this class can read or write it. It holds the default value of
    ''' enRezimPocKurzy until assigned.
    ''' </summary>
    Private enRezPocKurzyAkt As enRezimPocKurzy

    ''' <summary>
    ''' Private string that is Nothing until assigned. Its place among the LAY controls is only
    ''' declaration order and has no effect on behavior.
    ''' </summary>
    Private stTitleValuBets As String
    Friend WithEvents txtCistyKurz3 As System.Windows.Forms.TextBox
    Friend WithEvents labCistyKurz3 As System.Windows.Forms.Label
    Friend WithEvents txtCistyKurz4 As System.Windows.Forms.TextBox
    Friend WithEvents labCistyKurz4 As System.Windows.Forms.Label
    Friend WithEvents txtCistyKurz5 As System.Windows.Forms.TextBox
    Friend WithEvents labCistyKurz5 As System.Windows.Forms.Label
    Friend WithEvents txtCistyKurz7 As System.Windows.Forms.TextBox
    Friend WithEvents labCistyKurz7 As System.Windows.Forms.Label
    Friend WithEvents txtCistyKurz6 As System.Windows.Forms.TextBox
    Friend WithEvents labCistyKurz6 As System.Windows.Forms.Label
    ''' <summary>
    ''' labRov exists for each group 0 to 7 and for the BAC and LAY sets, ten labels in all,
    ''' declared out of index order.
    ''' </summary>
    Friend WithEvents labRov0 As System.Windows.Forms.Label
    Friend WithEvents labRovBAC As System.Windows.Forms.Label
    Friend WithEvents labRovLAY As System.Windows.Forms.Label
    Friend WithEvents labRov1 As System.Windows.Forms.Label
    Friend WithEvents labRov2 As System.Windows.Forms.Label
    Friend WithEvents labRov3 As System.Windows.Forms.Label
    Friend WithEvents labRov4 As System.Windows.Forms.Label
    Friend WithEvents labRov5 As System.Windows.Forms.Label
    Friend WithEvents labRov6 As System.Windows.Forms.Label
    Friend WithEvents labRov7 As System.Windows.Forms.Label
    Friend WithEvents butNuluj As System.Windows.Forms.Button

    ''' <summary>
    ''' These public fields can be written by any code holding the form, before or after it is
    ''' shown. The strings start as Nothing, so calling String members on them before assignment
    ''' throws a NullReferenceException. VB's = operator and Len treat Nothing as an empty string.
    ''' </summary>
    Public stVstupniParam_VALU As String
    Public stVstupniSouborVALU As String
    Public stLeague50_VALU As String
    ''' <summary>
    ''' Holds DateTime.MinValue until assigned. Code that needs to know whether a date was supplied
    ''' can compare it against that value.
    ''' </summary>
    Public daDateTimeMatchUser_VALU As DateTime
    Public stMatch50_VALU As String
    ''' <summary>
    ''' Long that stays 0 until assigned.
    ''' </summary>
    Public loIdAutListMatch_VALU As Long
    ''' <summary>
    ''' Private string that starts as Nothing. VB's = operator treats Nothing as equal to an empty
    ''' string, so a first comparison of this field against an empty value finds them equal.
    ''' </summary>
    Private stZaklTypKurzuOld As String
    ''' <summary>
    ''' Two-dimensional Integer array that is Nothing until it is allocated with ReDim or assigned.
    ''' Indexing it before then throws a NullReferenceException. ReDim without Preserve discards the
    ''' values it already held, and GetUpperBound(0) and GetUpperBound(1) give the bounds of each
    ''' dimension.
    ''' </summary>
    Private arSaveTypKurzu(,) As Integer
    ''' <summary>
    ''' Follows the same allocation rules as arSaveTypKurzu. Its String elements are Nothing after
    ''' allocation until they are filled.
    ''' </summary>
    Private arImpTexty(,) As String
    ''' <summary>
    ''' Private Boolean that starts False until set.
    ''' </summary>
    Private boZaklTypKurDom As Boolean
    ''' <summary>
    ''' Private Boolean that starts False. Only code in this class can set it.
    ''' </summary>
    Private boFormNaplnen As Boolean
End Class
