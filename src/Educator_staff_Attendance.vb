' Declares the fields of a Windows form that shows educator and staff attendance and leave records
' in grids. It holds the grid columns, buttons, form-level datasets and an export database path.
' The constructor builds the controls, and Dispose releases the designer's component container
' before the base form cleans up.
Imports System.Data
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports System.Web.Mail
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Educator_staff_Attendance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Columns and buttons are declared WithEvents, so handler methods elsewhere in the class can
    ''' attach to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnUploadStaff As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Columns with the Uploaded suffix cover a record's number, initials, surname, leave type,
    ''' start and end dates, days and a barcode ID.
    ''' </summary>
    Friend WithEvents PersalNoUploaded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntialsUploaded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurnameUploaded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeaveTypeUploaded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDateUploaded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnddateUploaded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaysUploaded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarcodeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnPrintManifest_Staff As System.Windows.Forms.Button
    Friend WithEvents btnPrintCredit As System.Windows.Forms.Button
    ''' <summary>
    ''' The plain-named column set and the Staff-suffixed set below match one for one and in the
    ''' same order: three check box columns (approve, saved, uploaded) followed by nine text
    ''' columns.
    ''' </summary>
    Friend WithEvents Approve As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Saved As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Uploaded As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PersalNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FullName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Surname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeaveType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateStart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApproveStaff As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SavedStaff As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UploadedStaff As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PersalNoStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FullnameStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurnameStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDNumberStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeaveTypeStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateStartStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndDateStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaysStaff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents creditsStaff As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These datasets are created once with the form and are shared by all of its methods, so their
    ''' tables persist between calls unless they are cleared.
    ''' </summary>
    Dim strSourceDB As String
    Dim dsEducators As New DataSet
    Dim dsStaff As New DataSet
    Dim dsSavedLeaves As New DataSet
    Dim dsUploadedAttendance As New DataSet
    Dim dsUploadedLeaves As New DataSet
    Dim chkvalue As Integer
    Dim libr As New Library
    ''' <summary>
    ''' This initializer runs when the form is constructed, before the body of New. It captures
    ''' MyVar.strEmisCode at that moment, so a code of "123" fixes the path as
    ''' C:\ExportData\EducatorAttendance123.mdb. A later change to the code does not update the
    ''' path.
    ''' </summary>
    Dim strPath As String = "C:\ExportData\EducatorAttendance" & MyVar.strEmisCode & ".mdb"

    ''' <summary>
    ''' InitializeComponent must run first so that every control field is set before any handler
    ''' touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the component container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call, and only when it exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
