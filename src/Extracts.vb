' Partial designer half of a Windows Forms window that declares its controls: combo boxes and text
' boxes for filter input, buttons, data grids and their text columns, a progress bar and tab
' pages. The constructor runs InitializeComponent, and Dispose releases the designer's component
' container before handing off to the base form. Each form instance also creates its own Library
' object and empty DataSet, which other partial code of the class can share. The Imports line lets
' Office interop types be named by a shorter path.
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Extracts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls declared below stay Nothing until InitializeComponent builds them, so this call
    ''' must come before any code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if disposing the component container
        ' throws.
        Try
            ' When disposing is False the call comes from the finalizer, so other managed objects
            ' are left alone. components is Nothing when no designer component was ever added.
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
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents CmbSubject_T As System.Windows.Forms.ComboBox
    Friend WithEvents txtDirectory_T As System.Windows.Forms.TextBox
    Friend WithEvents cmbDistrict_T As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbAPO_T As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These columns, declared as plain fields, hold text cells only.
    ''' </summary>
    Friend WithEvents Task As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Level1_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Level2_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Level3_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Level4_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Level5_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Level6_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Level7_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fifty_T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Avg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalMarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tot_Learners As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total_Absent As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Controls on this tab appear to carry the _L suffix.
    ''' </summary>
    Friend WithEvents LearnerAttendance As System.Windows.Forms.TabPage
    Friend WithEvents Lstdatabase_L As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnGetLearnerAtt As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtSchoolNumber_LL As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse_L As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbCircuit_L As System.Windows.Forms.ComboBox
    Friend WithEvents txtDirectory_L As System.Windows.Forms.TextBox
    Friend WithEvents cmbDistrict_L As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmbAPO_L As System.Windows.Forms.ComboBox
    Friend WithEvents DgvSummaryAttendance As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A progress bar's Value must stay within its Minimum and Maximum, or setting it throws.
    ''' </summary>
    Friend WithEvents pbCounter_L As System.Windows.Forms.ProgressBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtntoExcell As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CmbTerm_L As System.Windows.Forms.ComboBox
    Friend WithEvents BtnExportAll_L As System.Windows.Forms.Button
    Friend WithEvents DvgEverything_l As System.Windows.Forms.DataGridView
    Friend WithEvents btnSummary_All As System.Windows.Forms.Button
    Friend WithEvents DgvSummaryABSENTEES As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Created once for each form instance, when the form is constructed.
    ''' </summary>
    Dim libr As New Library()
    ''' <summary>
    ''' Starts with no tables, and the same DataSet is kept for the form's lifetime.
    ''' </summary>
    Dim dsSummary As New DataSet

End Class
