Imports System.Data
Imports System.Data.OleDb
Imports System.Data.DataTable
Partial Public Class Extracts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the district choices from SchoolInfo and the subject choices only from subjects with
    ''' Selected = 1.
    ''' </summary>
    Private Sub Extracts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dvs As New DataSet
        Dim DvsSubjects As New DataSet
        Dim ApoDG As New DataSet

        Dim SqlSubjects As String
        Dim SqlApoDistrict As String



        ' Distinct keeps each subject name to one entry even when it occurs in several rows.
        SqlSubjects = "Select Distinct [Name] from Subjects Where Selected = 1"
        SqlApoDistrict = ("Select Distinct DISTRICT from SchoolInfo")


        ApoDG = GetData(SqlApoDistrict)
        DvsSubjects = GetData(SqlSubjects)

        ' One district result feeds the three district boxes, so they always offer the same values.
        loadData(ApoDG, cmbDistrict)
        loadData(ApoDG, Me.cmbDistrict_T)
        loadData(ApoDG, Me.cmbDistrict_L)
        loadData(DvsSubjects, cmbSubjects)
    End Sub
    ''' <summary>
    ''' Clearing first keeps files from an earlier pick out of the new lists. Only the exact text
    ''' "Multiple" in the clicked tab's count type selects a folder; any other value opens a single file.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click, btnBrowse_T.Click, btnBrowse_L.Click
        Dim cmbType As ComboBox = cmbCountType
        If sender Is btnBrowse_T Then cmbType = cmbCountType_T
        If sender Is btnBrowse_L Then cmbType = ComboBox3

        Reset()
        If cmbType.Text = "Multiple" Then
            If FolderBrowserDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            ' The same path goes into all three directory boxes so every tab shows one shared
            ' source.
            txtDirectory.Text = FolderBrowserDialog1.SelectedPath
            txtDirectory_T.Text = FolderBrowserDialog1.SelectedPath
            txtDirectory_L.Text = FolderBrowserDialog1.SelectedPath
            ' The folder is read from txtDirectory, so that box must be set before this call.
            GetFilesDirectory()
        Else
            If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            txtDirectory.Text = OpenFileDialog1.FileName
            txtDirectory_T.Text = OpenFileDialog1.FileName
            Lstdatabase.Items.Add(OpenFileDialog1.FileName)
            Lstdatabase_T.Items.Add(OpenFileDialog1.FileName)
            Lstdatabase_L.Items.Add(OpenFileDialog1.FileName)
            txtDirectory_L.Text = OpenFileDialog1.FileName
        End If

    End Sub
    ''' <summary>
    ''' Empties the three file lists and the filter boxes. Of the progress bars, only pbCounter is
    ''' set back to zero.
    ''' </summary>
    Private Sub Reset()
        Lstdatabase.Items.Clear()
        Lstdatabase_L.Items.Clear()
        Lstdatabase_T.Items.Clear()
        pbCounter.Value = 0

        ' Under Mono, Text = "" keeps the selected index, so choosing the same item again would raise no event.
        For Each cmb As ComboBox In {cmbDistrict, cmbAPO, cmbCircuit, cmbAPO_T, cmbCircuit_T, cmbDistrict_T, CmbGrade_T, CmbSubject_T}
            cmb.SelectedIndex = -1
        Next
        cmbDistrict.Text = ""
        cmbAPO.Text = ""
        cmbCircuit.Text = ""
        cmbAPO_T.Text = ""
        cmbCircuit_T.Text = ""
        cmbDistrict_T.Text = ""
        CmbGrade_T.Text = ""
        CmbSubject_T.Text = ""
    End Sub
    ''' <summary>
    ''' Each file that passes is added to all three lists in the same order, so an index means the
    ''' same file in each list.
    ''' </summary>
    Sub GetFilesDirectory()
        ' GetFiles without a search option reads only the files directly in the folder, not those
        ' in subfolders.
        Dim files() As String = System.IO.Directory.GetFiles(txtDirectory.Text)
        Dim file As String
        Dim fileX As String

        For Each file In files
            fileX = file
            ' Only the file's extension is compared, ignoring case, so ".MDB" also passes.
            If System.IO.Path.GetExtension(fileX).Equals(".mdb", StringComparison.OrdinalIgnoreCase) Then

                Lstdatabase.Items.Add(file)
                Lstdatabase_T.Items.Add(file)
                Lstdatabase_L.Items.Add(file)
            End If
        Next file
    End Sub
End Class
