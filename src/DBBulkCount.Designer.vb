<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBBulkCount
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DBBulkCount))
        Me.btnBrowseSource = New System.Windows.Forms.Button
        Me.Txtpath = New System.Windows.Forms.TextBox
        Me.Lstdatabase = New System.Windows.Forms.ListBox
        Me.gbDisplay = New System.Windows.Forms.GroupBox
        Me.dgvCertificate = New System.Windows.Forms.DataGridView
        Me.EmisCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SchoolNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RegionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DistrictDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CircuitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LearnerNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LearnerPromoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LearnerClassDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LuritsApprovedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AsignSubjectsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ResultDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLoad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sace = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvCount = New System.Windows.Forms.DataGridView
        Me.District = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.APo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Circuit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmisNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.School = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrincipalCell = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LearnerTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LearnerClass = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LearnerAssign = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lurits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PatchVersion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Subject = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbOptions = New System.Windows.Forms.GroupBox
        Me.cmbTerm = New System.Windows.Forms.ComboBox
        Me.chkCertificate = New System.Windows.Forms.CheckBox
        Me.BtnCountValidate = New System.Windows.Forms.Button
        Me.chbViewMax = New System.Windows.Forms.CheckBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.btnProvCert = New System.Windows.Forms.Button
        Me.btnDistrictCert = New System.Windows.Forms.Button
        Me.btnCircuitCert = New System.Windows.Forms.Button
        Me.BtNDuplicates = New System.Windows.Forms.Button
        Me.CertificateDS = New SAMSCheckToolTORBETIX.CertificateDS
        Me.DQCriteriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DQCriteriaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbDisplay.SuspendLayout()
        CType(Me.dgvCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOptions.SuspendLayout()
        CType(Me.CertificateDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DQCriteriaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DQCriteriaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBrowseSource
        '
        Me.btnBrowseSource.BackgroundImage = CType(resources.GetObject("btnBrowseSource.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowseSource.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseSource.Location = New System.Drawing.Point(934, 13)
        Me.btnBrowseSource.Name = "btnBrowseSource"
        Me.btnBrowseSource.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseSource.TabIndex = 1
        Me.btnBrowseSource.Text = "Browse"
        Me.btnBrowseSource.UseVisualStyleBackColor = True
        '
        'Txtpath
        '
        Me.Txtpath.Location = New System.Drawing.Point(6, 16)
        Me.Txtpath.Name = "Txtpath"
        Me.Txtpath.Size = New System.Drawing.Size(904, 20)
        Me.Txtpath.TabIndex = 2
        '
        'Lstdatabase
        '
        Me.Lstdatabase.FormattingEnabled = True
        Me.Lstdatabase.Location = New System.Drawing.Point(5, 19)
        Me.Lstdatabase.Name = "Lstdatabase"
        Me.Lstdatabase.Size = New System.Drawing.Size(336, 329)
        Me.Lstdatabase.TabIndex = 3
        '
        'gbDisplay
        '
        Me.gbDisplay.BackgroundImage = CType(resources.GetObject("gbDisplay.BackgroundImage"), System.Drawing.Image)
        Me.gbDisplay.Controls.Add(Me.dgvCertificate)
        Me.gbDisplay.Controls.Add(Me.dgvCount)
        Me.gbDisplay.Controls.Add(Me.Lstdatabase)
        Me.gbDisplay.Location = New System.Drawing.Point(8, 88)
        Me.gbDisplay.Name = "gbDisplay"
        Me.gbDisplay.Size = New System.Drawing.Size(1007, 358)
        Me.gbDisplay.TabIndex = 4
        Me.gbDisplay.TabStop = False
        '
        'dgvCertificate
        '
        Me.dgvCertificate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCertificate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmisCodeDataGridViewTextBoxColumn, Me.SchoolNameDataGridViewTextBoxColumn, Me.RegionDataGridViewTextBoxColumn, Me.DistrictDataGridViewTextBoxColumn, Me.CircuitDataGridViewTextBoxColumn, Me.LearnerNoDataGridViewTextBoxColumn, Me.LearnerPromoDataGridViewTextBoxColumn, Me.LearnerClassDataGridViewTextBoxColumn, Me.LuritsApprovedDataGridViewTextBoxColumn, Me.AsignSubjectsDataGridViewTextBoxColumn, Me.ResultDataGridViewTextBoxColumn, Me.TLoad, Me.Sace})
        Me.dgvCertificate.Location = New System.Drawing.Point(351, 20)
        Me.dgvCertificate.Name = "dgvCertificate"
        Me.dgvCertificate.RowTemplate.Height = 24
        Me.dgvCertificate.Size = New System.Drawing.Size(724, 328)
        Me.dgvCertificate.TabIndex = 4
        Me.dgvCertificate.Visible = False
        '
        'EmisCodeDataGridViewTextBoxColumn
        '
        Me.EmisCodeDataGridViewTextBoxColumn.DataPropertyName = "EmisCode"
        Me.EmisCodeDataGridViewTextBoxColumn.HeaderText = "EmisCode"
        Me.EmisCodeDataGridViewTextBoxColumn.Name = "EmisCodeDataGridViewTextBoxColumn"
        '
        'SchoolNameDataGridViewTextBoxColumn
        '
        Me.SchoolNameDataGridViewTextBoxColumn.DataPropertyName = "SchoolName"
        Me.SchoolNameDataGridViewTextBoxColumn.HeaderText = "School Name"
        Me.SchoolNameDataGridViewTextBoxColumn.Name = "SchoolNameDataGridViewTextBoxColumn"
        '
        'RegionDataGridViewTextBoxColumn
        '
        Me.RegionDataGridViewTextBoxColumn.DataPropertyName = "Region"
        Me.RegionDataGridViewTextBoxColumn.HeaderText = "Region"
        Me.RegionDataGridViewTextBoxColumn.Name = "RegionDataGridViewTextBoxColumn"
        '
        'DistrictDataGridViewTextBoxColumn
        '
        Me.DistrictDataGridViewTextBoxColumn.DataPropertyName = "District"
        Me.DistrictDataGridViewTextBoxColumn.HeaderText = "District"
        Me.DistrictDataGridViewTextBoxColumn.Name = "DistrictDataGridViewTextBoxColumn"
        '
        'CircuitDataGridViewTextBoxColumn
        '
        Me.CircuitDataGridViewTextBoxColumn.DataPropertyName = "Circuit"
        Me.CircuitDataGridViewTextBoxColumn.HeaderText = "Circuit"
        Me.CircuitDataGridViewTextBoxColumn.Name = "CircuitDataGridViewTextBoxColumn"
        '
        'LearnerNoDataGridViewTextBoxColumn
        '
        Me.LearnerNoDataGridViewTextBoxColumn.DataPropertyName = "LearnerNo"
        Me.LearnerNoDataGridViewTextBoxColumn.HeaderText = "Learner No"
        Me.LearnerNoDataGridViewTextBoxColumn.Name = "LearnerNoDataGridViewTextBoxColumn"
        '
        'LearnerPromoDataGridViewTextBoxColumn
        '
        Me.LearnerPromoDataGridViewTextBoxColumn.DataPropertyName = "LearnerPromo"
        Me.LearnerPromoDataGridViewTextBoxColumn.HeaderText = "No Promotion"
        Me.LearnerPromoDataGridViewTextBoxColumn.Name = "LearnerPromoDataGridViewTextBoxColumn"
        '
        'LearnerClassDataGridViewTextBoxColumn
        '
        Me.LearnerClassDataGridViewTextBoxColumn.DataPropertyName = "LearnerClass"
        Me.LearnerClassDataGridViewTextBoxColumn.HeaderText = "Class"
        Me.LearnerClassDataGridViewTextBoxColumn.Name = "LearnerClassDataGridViewTextBoxColumn"
        '
        'LuritsApprovedDataGridViewTextBoxColumn
        '
        Me.LuritsApprovedDataGridViewTextBoxColumn.DataPropertyName = "LuritsApproved"
        Me.LuritsApprovedDataGridViewTextBoxColumn.HeaderText = "Lurits Approved"
        Me.LuritsApprovedDataGridViewTextBoxColumn.Name = "LuritsApprovedDataGridViewTextBoxColumn"
        '
        'AsignSubjectsDataGridViewTextBoxColumn
        '
        Me.AsignSubjectsDataGridViewTextBoxColumn.DataPropertyName = "AsignSubjects"
        Me.AsignSubjectsDataGridViewTextBoxColumn.HeaderText = "Subjects"
        Me.AsignSubjectsDataGridViewTextBoxColumn.Name = "AsignSubjectsDataGridViewTextBoxColumn"
        '
        'ResultDataGridViewTextBoxColumn
        '
        Me.ResultDataGridViewTextBoxColumn.DataPropertyName = "Result"
        Me.ResultDataGridViewTextBoxColumn.HeaderText = "Result"
        Me.ResultDataGridViewTextBoxColumn.Name = "ResultDataGridViewTextBoxColumn"
        '
        'TLoad
        '
        Me.TLoad.DataPropertyName = "TLoad"
        Me.TLoad.HeaderText = "Teaching Load"
        Me.TLoad.Name = "TLoad"
        '
        'Sace
        '
        Me.Sace.DataPropertyName = "SaceNo"
        Me.Sace.HeaderText = "Sace #"
        Me.Sace.Name = "Sace"
        '
        'dgvCount
        '
        Me.dgvCount.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCount.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.District, Me.APo, Me.Circuit, Me.EmisNo, Me.School, Me.PrincipalCell, Me.Email, Me.LearnerTotal, Me.LearnerClass, Me.LearnerAssign, Me.Lurits, Me.PatchVersion, Me.Subject})
        Me.dgvCount.Location = New System.Drawing.Point(347, 19)
        Me.dgvCount.Name = "dgvCount"
        Me.dgvCount.ReadOnly = True
        Me.dgvCount.RowTemplate.Height = 24
        Me.dgvCount.Size = New System.Drawing.Size(723, 328)
        Me.dgvCount.TabIndex = 0
        '
        'District
        '
        Me.District.DataPropertyName = "District"
        Me.District.HeaderText = "District"
        Me.District.Name = "District"
        Me.District.ReadOnly = True
        '
        'APo
        '
        Me.APo.DataPropertyName = "Region"
        Me.APo.HeaderText = "APO"
        Me.APo.Name = "APo"
        Me.APo.ReadOnly = True
        '
        'Circuit
        '
        Me.Circuit.DataPropertyName = "Circuit"
        Me.Circuit.HeaderText = "Circuit"
        Me.Circuit.Name = "Circuit"
        Me.Circuit.ReadOnly = True
        '
        'EmisNo
        '
        Me.EmisNo.DataPropertyName = "EmisCode"
        Me.EmisNo.HeaderText = "Emis No"
        Me.EmisNo.Name = "EmisNo"
        Me.EmisNo.ReadOnly = True
        Me.EmisNo.Width = 75
        '
        'School
        '
        Me.School.DataPropertyName = "SchoolName"
        Me.School.HeaderText = "School Name"
        Me.School.Name = "School"
        Me.School.ReadOnly = True
        '
        'PrincipalCell
        '
        Me.PrincipalCell.DataPropertyName = "PrincipalCell"
        Me.PrincipalCell.HeaderText = "PrincipalCell"
        Me.PrincipalCell.Name = "PrincipalCell"
        Me.PrincipalCell.ReadOnly = True
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        '
        'LearnerTotal
        '
        Me.LearnerTotal.DataPropertyName = "Total_learners"
        Me.LearnerTotal.HeaderText = "Learner Total"
        Me.LearnerTotal.Name = "LearnerTotal"
        Me.LearnerTotal.ReadOnly = True
        Me.LearnerTotal.Width = 50
        '
        'LearnerClass
        '
        Me.LearnerClass.DataPropertyName = "Learners_No_Class"
        Me.LearnerClass.HeaderText = "Learners No Class"
        Me.LearnerClass.Name = "LearnerClass"
        Me.LearnerClass.ReadOnly = True
        Me.LearnerClass.Width = 70
        '
        'LearnerAssign
        '
        Me.LearnerAssign.DataPropertyName = "Learners_No_Assign"
        Me.LearnerAssign.HeaderText = "Learner Not Assign"
        Me.LearnerAssign.Name = "LearnerAssign"
        Me.LearnerAssign.ReadOnly = True
        Me.LearnerAssign.Width = 80
        '
        'Lurits
        '
        Me.Lurits.DataPropertyName = "LURITS_Not_Approved"
        Me.Lurits.HeaderText = "Lurits"
        Me.Lurits.Name = "Lurits"
        Me.Lurits.ReadOnly = True
        Me.Lurits.Width = 45
        '
        'PatchVersion
        '
        Me.PatchVersion.DataPropertyName = "PatchVersion"
        Me.PatchVersion.HeaderText = "Patch"
        Me.PatchVersion.Name = "PatchVersion"
        Me.PatchVersion.ReadOnly = True
        Me.PatchVersion.Width = 45
        '
        'Subject
        '
        Me.Subject.DataPropertyName = "Subjects_No"
        Me.Subject.HeaderText = "No Subjects"
        Me.Subject.Name = "Subject"
        Me.Subject.ReadOnly = True
        Me.Subject.Width = 70
        '
        'gbOptions
        '
        Me.gbOptions.BackgroundImage = CType(resources.GetObject("gbOptions.BackgroundImage"), System.Drawing.Image)
        Me.gbOptions.Controls.Add(Me.cmbTerm)
        Me.gbOptions.Controls.Add(Me.chkCertificate)
        Me.gbOptions.Controls.Add(Me.btnBrowseSource)
        Me.gbOptions.Controls.Add(Me.BtnCountValidate)
        Me.gbOptions.Controls.Add(Me.chbViewMax)
        Me.gbOptions.Controls.Add(Me.Txtpath)
        Me.gbOptions.Location = New System.Drawing.Point(8, 11)
        Me.gbOptions.Name = "gbOptions"
        Me.gbOptions.Size = New System.Drawing.Size(1009, 76)
        Me.gbOptions.TabIndex = 5
        Me.gbOptions.TabStop = False
        '
        'cmbTerm
        '
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.Items.AddRange(New Object() {"Monthly", "Term 1", "Term 2", "Term 3", "Term 4"})
        Me.cmbTerm.Location = New System.Drawing.Point(767, 43)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(65, 21)
        Me.cmbTerm.TabIndex = 74
        Me.cmbTerm.Text = "Term 1"
        '
        'chkCertificate
        '
        Me.chkCertificate.AutoSize = True
        Me.chkCertificate.BackgroundImage = CType(resources.GetObject("chkCertificate.BackgroundImage"), System.Drawing.Image)
        Me.chkCertificate.Checked = True
        Me.chkCertificate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCertificate.Location = New System.Drawing.Point(838, 45)
        Me.chkCertificate.Name = "chkCertificate"
        Me.chkCertificate.Size = New System.Drawing.Size(73, 17)
        Me.chkCertificate.TabIndex = 73
        Me.chkCertificate.Text = "Certificate"
        Me.chkCertificate.UseVisualStyleBackColor = True
        '
        'BtnCountValidate
        '
        Me.BtnCountValidate.BackgroundImage = CType(resources.GetObject("BtnCountValidate.BackgroundImage"), System.Drawing.Image)
        Me.BtnCountValidate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCountValidate.Location = New System.Drawing.Point(934, 42)
        Me.BtnCountValidate.Name = "BtnCountValidate"
        Me.BtnCountValidate.Size = New System.Drawing.Size(75, 23)
        Me.BtnCountValidate.TabIndex = 3
        Me.BtnCountValidate.Text = "Count"
        Me.BtnCountValidate.UseVisualStyleBackColor = True
        '
        'chbViewMax
        '
        Me.chbViewMax.AutoSize = True
        Me.chbViewMax.BackgroundImage = CType(resources.GetObject("chbViewMax.BackgroundImage"), System.Drawing.Image)
        Me.chbViewMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chbViewMax.Location = New System.Drawing.Point(6, 49)
        Me.chbViewMax.Name = "chbViewMax"
        Me.chbViewMax.Size = New System.Drawing.Size(69, 17)
        Me.chbViewMax.TabIndex = 71
        Me.chbViewMax.Text = "View Max"
        Me.chbViewMax.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(14, 452)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(335, 23)
        Me.ProgressBar1.TabIndex = 6
        '
        'btnBack
        '
        Me.btnBack.BackgroundImage = CType(resources.GetObject("btnBack.BackgroundImage"), System.Drawing.Image)
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(1013, 453)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(116, 23)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "<< Main Menu"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.BackgroundImage = CType(resources.GetObject("btnExport.BackgroundImage"), System.Drawing.Image)
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(766, 452)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(116, 23)
        Me.btnExport.TabIndex = 7
        Me.btnExport.Text = "Export To Excel"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnProvCert
        '
        Me.btnProvCert.BackgroundImage = CType(resources.GetObject("btnProvCert.BackgroundImage"), System.Drawing.Image)
        Me.btnProvCert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProvCert.Location = New System.Drawing.Point(625, 452)
        Me.btnProvCert.Name = "btnProvCert"
        Me.btnProvCert.Size = New System.Drawing.Size(116, 23)
        Me.btnProvCert.TabIndex = 8
        Me.btnProvCert.Text = "Provincial Certificate"
        Me.btnProvCert.UseVisualStyleBackColor = True
        '
        'btnDistrictCert
        '
        Me.btnDistrictCert.BackgroundImage = CType(resources.GetObject("btnDistrictCert.BackgroundImage"), System.Drawing.Image)
        Me.btnDistrictCert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDistrictCert.Location = New System.Drawing.Point(490, 453)
        Me.btnDistrictCert.Name = "btnDistrictCert"
        Me.btnDistrictCert.Size = New System.Drawing.Size(116, 23)
        Me.btnDistrictCert.TabIndex = 9
        Me.btnDistrictCert.Text = "District Certificate"
        Me.btnDistrictCert.UseVisualStyleBackColor = True
        '
        'btnCircuitCert
        '
        Me.btnCircuitCert.BackgroundImage = CType(resources.GetObject("btnCircuitCert.BackgroundImage"), System.Drawing.Image)
        Me.btnCircuitCert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCircuitCert.Location = New System.Drawing.Point(355, 453)
        Me.btnCircuitCert.Name = "btnCircuitCert"
        Me.btnCircuitCert.Size = New System.Drawing.Size(116, 23)
        Me.btnCircuitCert.TabIndex = 10
        Me.btnCircuitCert.Text = "Circuit Certificate"
        Me.btnCircuitCert.UseVisualStyleBackColor = True
        '
        'BtNDuplicates
        '
        Me.BtNDuplicates.BackgroundImage = CType(resources.GetObject("BtNDuplicates.BackgroundImage"), System.Drawing.Image)
        Me.BtNDuplicates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtNDuplicates.Location = New System.Drawing.Point(888, 453)
        Me.BtNDuplicates.Name = "BtNDuplicates"
        Me.BtNDuplicates.Size = New System.Drawing.Size(116, 23)
        Me.BtNDuplicates.TabIndex = 11
        Me.BtNDuplicates.Text = "View Duplicates"
        Me.BtNDuplicates.UseVisualStyleBackColor = True
        '
        'CertificateDS
        '
        Me.CertificateDS.DataSetName = "CertificateDS"
        Me.CertificateDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DQCriteriaBindingSource
        '
        Me.DQCriteriaBindingSource.DataMember = "DQCriteria"
        Me.DQCriteriaBindingSource.DataSource = Me.CertificateDS
        '
        'DQCriteriaBindingSource1
        '
        Me.DQCriteriaBindingSource1.DataMember = "DQCriteria"
        Me.DQCriteriaBindingSource1.DataSource = Me.CertificateDS
        '
        'DBBulkCount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1136, 482)
        Me.Controls.Add(Me.BtNDuplicates)
        Me.Controls.Add(Me.btnCircuitCert)
        Me.Controls.Add(Me.btnDistrictCert)
        Me.Controls.Add(Me.btnProvCert)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.gbOptions)
        Me.Controls.Add(Me.gbDisplay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DBBulkCount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Bulk Count"
        Me.gbDisplay.ResumeLayout(False)
        CType(Me.dgvCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOptions.ResumeLayout(False)
        Me.gbOptions.PerformLayout()
        CType(Me.CertificateDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DQCriteriaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DQCriteriaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBrowseSource As System.Windows.Forms.Button
    Friend WithEvents Txtpath As System.Windows.Forms.TextBox
    Friend WithEvents Lstdatabase As System.Windows.Forms.ListBox
    Friend WithEvents gbDisplay As System.Windows.Forms.GroupBox
    Friend WithEvents gbOptions As System.Windows.Forms.GroupBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BtnCountValidate As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents chbViewMax As System.Windows.Forms.CheckBox
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnProvCert As System.Windows.Forms.Button
    Friend WithEvents btnDistrictCert As System.Windows.Forms.Button
    Friend WithEvents dgvCount As System.Windows.Forms.DataGridView
    Friend WithEvents District As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents APo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Circuit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmisNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents School As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrincipalCell As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LearnerTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LearnerClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LearnerAssign As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lurits As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatchVersion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkCertificate As System.Windows.Forms.CheckBox
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
    Friend WithEvents dgvCertificate As System.Windows.Forms.DataGridView
    Friend WithEvents CertificateDS As SAMSCheckToolTORBETIX.CertificateDS
    Friend WithEvents DQCriteriaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DQCriteriaBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnCircuitCert As System.Windows.Forms.Button
    Friend WithEvents BtNDuplicates As System.Windows.Forms.Button
    Friend WithEvents EmisCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchoolNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistrictDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CircuitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LearnerNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LearnerPromoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LearnerClassDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LuritsApprovedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AsignSubjectsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLoad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sace As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
