' Partial designer half of the LTSM Windows Form: the constructor builds the controls, Dispose
' releases the designer's component container before the base form, and form-level fields hold
' paths, datasets, flags, budget totals and ISBN arrays shared by the form's other code.
Imports System.Windows.Forms.MessageBox
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.String
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Configuration.ConfigurationManager

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LTSM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, since the designer code
    ''' assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if releasing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Special_Budget As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCatalogPath As System.Windows.Forms.TextBox
    Friend WithEvents pgUploads As System.Windows.Forms.ProgressBar

#Region "System Setup Variables"
    Dim libr As New Library
    Dim strSourceDB As String
    Dim strLTSMdb As String
    Dim strLTSMCatalogPath As String
    Dim strPath As String
    Dim strManufacture As String
    Dim dsGrade As New DataSet
    Dim dsSubjects As New DataSet
    Dim dsEducators As New DataSet
    Dim dsBookTypes As New DataSet
    Dim dsStationery As New DataSet
    Dim dsStationeryOrder As New DataSet
    Dim boolSub As Boolean
    Dim boolBooks As Boolean
    Dim boolLink As Boolean
    Dim dbNextFBudget As Double
    Dim dbCurrentFBudget As Double
    ''' <summary>
    ''' VB gives the upper bound, so this holds 10001 entries, indices 0 to 10000; the next array
    ''' holds 20001.
    ''' </summary>
    Dim intISBN(10000) As Integer
    Dim intISBNSup(20000) As Integer
    Dim intISBNIndex As Integer = 0
    Dim dbAmountSpentTB As Double
    Dim dbAmountSpentSup As Double
    Dim balanceTextBooks As Double
    ''' <summary>
    ''' Despite its name this is a Boolean, starting False.
    ''' </summary>
    Dim intINventoryCheck As Boolean = False

#End Region

End Class
