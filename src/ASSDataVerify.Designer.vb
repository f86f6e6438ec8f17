<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ASSDataVerify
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ASSDataVerify))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnLNSNP = New System.Windows.Forms.Button()
        Me.btnEnforceLOLT = New System.Windows.Forms.Button()
        Me.btnPopulation = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnLoltSet = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtCircuit = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtEmisNO = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSchool = New System.Windows.Forms.TextBox()
        Me.txtAPO = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDistrict = New System.Windows.Forms.TextBox()
        Me.chbViewMax = New System.Windows.Forms.CheckBox()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.dgvErrors = New System.Windows.Forms.DataGridView()
        Me.E_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnBrowseSDir = New System.Windows.Forms.Button()
        Me.txtSourceDB = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnExportPDF = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.btnAssCert = New System.Windows.Forms.Button()
        Me.btnUploadDB = New System.Windows.Forms.Button()
        Me.btnApproveLURITS = New System.Windows.Forms.Button()
        Me.cmbTerm = New System.Windows.Forms.ComboBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnLNSNP
        '
        Me.btnLNSNP.BackgroundImage = CType(resources.GetObject("btnLNSNP.BackgroundImage"), System.Drawing.Image)
        Me.btnLNSNP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLNSNP.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLNSNP.Location = New System.Drawing.Point(664, 11)
        Me.btnLNSNP.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLNSNP.Name = "btnLNSNP"
        Me.btnLNSNP.Size = New System.Drawing.Size(104, 21)
        Me.btnLNSNP.TabIndex = 103
        Me.btnLNSNP.Text = "Enforce NSNP"
        Me.btnLNSNP.UseVisualStyleBackColor = True
        '
        'btnEnforceLOLT
        '
        Me.btnEnforceLOLT.BackColor = System.Drawing.Color.DarkGray
        Me.btnEnforceLOLT.BackgroundImage = CType(resources.GetObject("btnEnforceLOLT.BackgroundImage"), System.Drawing.Image)
        Me.btnEnforceLOLT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnforceLOLT.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnforceLOLT.Location = New System.Drawing.Point(664, 65)
        Me.btnEnforceLOLT.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEnforceLOLT.Name = "btnEnforceLOLT"
        Me.btnEnforceLOLT.Size = New System.Drawing.Size(104, 21)
        Me.btnEnforceLOLT.TabIndex = 102
        Me.btnEnforceLOLT.Text = "Enforce LOLT"
        Me.btnEnforceLOLT.UseVisualStyleBackColor = False
        '
        'btnPopulation
        '
        Me.btnPopulation.BackgroundImage = CType(resources.GetObject("btnPopulation.BackgroundImage"), System.Drawing.Image)
        Me.btnPopulation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPopulation.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPopulation.Location = New System.Drawing.Point(664, 38)
        Me.btnPopulation.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPopulation.Name = "btnPopulation"
        Me.btnPopulation.Size = New System.Drawing.Size(104, 21)
        Me.btnPopulation.TabIndex = 101
        Me.btnPopulation.Text = "Population Settings"
        Me.btnPopulation.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.BackgroundImage = CType(resources.GetObject("btnBack.BackgroundImage"), System.Drawing.Image)
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(609, 327)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(90, 21)
        Me.btnBack.TabIndex = 100
        Me.btnBack.Text = "<< Main Menu"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnLoltSet
        '
        Me.btnLoltSet.BackgroundImage = CType(resources.GetObject("btnLoltSet.BackgroundImage"), System.Drawing.Image)
        Me.btnLoltSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoltSet.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoltSet.Location = New System.Drawing.Point(568, 38)
        Me.btnLoltSet.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLoltSet.Name = "btnLoltSet"
        Me.btnLoltSet.Size = New System.Drawing.Size(90, 21)
        Me.btnLoltSet.TabIndex = 99
        Me.btnLoltSet.Text = "LOLT Settings"
        Me.btnLoltSet.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.txtCircuit)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtEmisNO)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtSchool)
        Me.GroupBox2.Controls.Add(Me.txtAPO)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtDistrict)
        Me.GroupBox2.Controls.Add(Me.chbViewMax)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 31)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(555, 60)
        Me.GroupBox2.TabIndex = 98
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "School Details"
        '
        'txtCircuit
        '
        Me.txtCircuit.Location = New System.Drawing.Point(418, 38)
        Me.txtCircuit.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCircuit.Name = "txtCircuit"
        Me.txtCircuit.Size = New System.Drawing.Size(120, 20)
        Me.txtCircuit.TabIndex = 78
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(379, 40)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Circuit:"
        '
        'txtEmisNO
        '
        Me.txtEmisNO.Location = New System.Drawing.Point(54, 15)
        Me.txtEmisNO.Margin = New System.Windows.Forms.Padding(2)
        Me.txtEmisNO.Name = "txtEmisNO"
        Me.txtEmisNO.Size = New System.Drawing.Size(97, 20)
        Me.txtEmisNO.TabIndex = 70
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(10, 17)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Emis No:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(203, 40)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "APO:"
        '
        'txtSchool
        '
        Me.txtSchool.Location = New System.Drawing.Point(236, 15)
        Me.txtSchool.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSchool.Name = "txtSchool"
        Me.txtSchool.Size = New System.Drawing.Size(234, 20)
        Me.txtSchool.TabIndex = 72
        '
        'txtAPO
        '
        Me.txtAPO.Location = New System.Drawing.Point(236, 38)
        Me.txtAPO.Margin = New System.Windows.Forms.Padding(2)
        Me.txtAPO.Name = "txtAPO"
        Me.txtAPO.Size = New System.Drawing.Size(139, 20)
        Me.txtAPO.TabIndex = 76
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(162, 17)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "School Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(9, 41)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "District:"
        '
        'txtDistrict
        '
        Me.txtDistrict.Location = New System.Drawing.Point(54, 39)
        Me.txtDistrict.Margin = New System.Windows.Forms.Padding(2)
        Me.txtDistrict.Name = "txtDistrict"
        Me.txtDistrict.Size = New System.Drawing.Size(141, 20)
        Me.txtDistrict.TabIndex = 74
        '
        'chbViewMax
        '
        Me.chbViewMax.AutoSize = True
        Me.chbViewMax.BackgroundImage = CType(resources.GetObject("chbViewMax.BackgroundImage"), System.Drawing.Image)
        Me.chbViewMax.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chbViewMax.Location = New System.Drawing.Point(485, 11)
        Me.chbViewMax.Margin = New System.Windows.Forms.Padding(2)
        Me.chbViewMax.Name = "chbViewMax"
        Me.chbViewMax.Size = New System.Drawing.Size(70, 17)
        Me.chbViewMax.TabIndex = 95
        Me.chbViewMax.Text = "View Max"
        Me.chbViewMax.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.BackgroundImage = CType(resources.GetObject("btnExport.BackgroundImage"), System.Drawing.Image)
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.Location = New System.Drawing.Point(8, 327)
        Me.btnExport.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(146, 21)
        Me.btnExport.TabIndex = 97
        Me.btnExport.Text = "Export to Excel"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnProcess
        '
        Me.btnProcess.BackgroundImage = CType(resources.GetObject("btnProcess.BackgroundImage"), System.Drawing.Image)
        Me.btnProcess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProcess.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcess.Location = New System.Drawing.Point(568, 65)
        Me.btnProcess.Margin = New System.Windows.Forms.Padding(2)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(90, 21)
        Me.btnProcess.TabIndex = 96
        Me.btnProcess.Text = "Process"
        Me.btnProcess.UseVisualStyleBackColor = True
        '
        'dgvErrors
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvErrors.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvErrors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvErrors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.E_Description, Me.Column1, Me.Column4, Me.Column2, Me.Column3})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvErrors.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvErrors.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.dgvErrors.Location = New System.Drawing.Point(8, 95)
        Me.dgvErrors.Margin = New System.Windows.Forms.Padding(2)
        Me.dgvErrors.Name = "dgvErrors"
        Me.dgvErrors.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.dgvErrors.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvErrors.RowTemplate.Height = 24
        Me.dgvErrors.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvErrors.Size = New System.Drawing.Size(904, 229)
        Me.dgvErrors.TabIndex = 94
        '
        'E_Description
        '
        Me.E_Description.DataPropertyName = "E_Desc"
        Me.E_Description.HeaderText = "Error Description"
        Me.E_Description.Name = "E_Description"
        Me.E_Description.Width = 250
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Location"
        Me.Column1.HeaderText = "Location"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 250
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "Group"
        Me.Column4.HeaderText = "Group"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 120
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "Compare1"
        Me.Column2.HeaderText = "Compare 1"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "Compare2"
        Me.Column3.HeaderText = "Compare 2"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 120
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(1, 11)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Source DB:"
        '
        'btnBrowseSDir
        '
        Me.btnBrowseSDir.BackgroundImage = CType(resources.GetObject("btnBrowseSDir.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowseSDir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseSDir.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseSDir.Location = New System.Drawing.Point(497, 9)
        Me.btnBrowseSDir.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBrowseSDir.Name = "btnBrowseSDir"
        Me.btnBrowseSDir.Size = New System.Drawing.Size(65, 21)
        Me.btnBrowseSDir.TabIndex = 91
        Me.btnBrowseSDir.Text = "Browse"
        Me.btnBrowseSDir.UseVisualStyleBackColor = True
        '
        'txtSourceDB
        '
        Me.txtSourceDB.Location = New System.Drawing.Point(66, 9)
        Me.txtSourceDB.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSourceDB.Name = "txtSourceDB"
        Me.txtSourceDB.Size = New System.Drawing.Size(426, 20)
        Me.txtSourceDB.TabIndex = 92
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.mdb"
        '
        'btnExportPDF
        '
        Me.btnExportPDF.BackgroundImage = CType(resources.GetObject("btnExportPDF.BackgroundImage"), System.Drawing.Image)
        Me.btnExportPDF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportPDF.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportPDF.Location = New System.Drawing.Point(158, 327)
        Me.btnExportPDF.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExportPDF.Name = "btnExportPDF"
        Me.btnExportPDF.Size = New System.Drawing.Size(146, 21)
        Me.btnExportPDF.TabIndex = 104
        Me.btnExportPDF.Text = "Export Report"
        Me.btnExportPDF.UseVisualStyleBackColor = True
        '
        'btnAssCert
        '
        Me.btnAssCert.BackgroundImage = CType(resources.GetObject("btnAssCert.BackgroundImage"), System.Drawing.Image)
        Me.btnAssCert.Enabled = False
        Me.btnAssCert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAssCert.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssCert.Location = New System.Drawing.Point(309, 327)
        Me.btnAssCert.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAssCert.Name = "btnAssCert"
        Me.btnAssCert.Size = New System.Drawing.Size(146, 21)
        Me.btnAssCert.TabIndex = 105
        Me.btnAssCert.Text = "SDV Certificate"
        Me.btnAssCert.UseVisualStyleBackColor = True
        '
        'btnUploadDB
        '
        Me.btnUploadDB.BackgroundImage = CType(resources.GetObject("btnUploadDB.BackgroundImage"), System.Drawing.Image)
        Me.btnUploadDB.Enabled = False
        Me.btnUploadDB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUploadDB.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUploadDB.Location = New System.Drawing.Point(459, 327)
        Me.btnUploadDB.Margin = New System.Windows.Forms.Padding(2)
        Me.btnUploadDB.Name = "btnUploadDB"
        Me.btnUploadDB.Size = New System.Drawing.Size(146, 21)
        Me.btnUploadDB.TabIndex = 106
        Me.btnUploadDB.Text = "Upload Database"
        Me.btnUploadDB.UseVisualStyleBackColor = True
        '
        'btnApproveLURITS
        '
        Me.btnApproveLURITS.BackgroundImage = CType(resources.GetObject("btnApproveLURITS.BackgroundImage"), System.Drawing.Image)
        Me.btnApproveLURITS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApproveLURITS.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApproveLURITS.Location = New System.Drawing.Point(567, 11)
        Me.btnApproveLURITS.Margin = New System.Windows.Forms.Padding(2)
        Me.btnApproveLURITS.Name = "btnApproveLURITS"
        Me.btnApproveLURITS.Size = New System.Drawing.Size(91, 21)
        Me.btnApproveLURITS.TabIndex = 107
        Me.btnApproveLURITS.Text = "LURIT Approve"
        Me.btnApproveLURITS.UseVisualStyleBackColor = True
        '
        'cmbTerm
        '
        Me.cmbTerm.FormattingEnabled = True
        Me.cmbTerm.Items.AddRange(New Object() {"Monthly", "Term 1", "Term 2", "Term 3", "Term 4"})
        Me.cmbTerm.Location = New System.Drawing.Point(789, 39)
        Me.cmbTerm.Name = "cmbTerm"
        Me.cmbTerm.Size = New System.Drawing.Size(65, 21)
        Me.cmbTerm.TabIndex = 108
        Me.cmbTerm.Text = "Term 1"
        '
        'ASSDataVerify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(913, 352)
        Me.Controls.Add(Me.cmbTerm)
        Me.Controls.Add(Me.dgvErrors)
        Me.Controls.Add(Me.btnApproveLURITS)
        Me.Controls.Add(Me.btnUploadDB)
        Me.Controls.Add(Me.btnAssCert)
        Me.Controls.Add(Me.btnExportPDF)
        Me.Controls.Add(Me.btnLNSNP)
        Me.Controls.Add(Me.btnEnforceLOLT)
        Me.Controls.Add(Me.btnPopulation)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnLoltSet)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnBrowseSDir)
        Me.Controls.Add(Me.txtSourceDB)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ASSDataVerify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAMS Reality Check:..ASS Data Verification"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvErrors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnLNSNP As System.Windows.Forms.Button
    Friend WithEvents btnEnforceLOLT As System.Windows.Forms.Button
    Friend WithEvents btnPopulation As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnLoltSet As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCircuit As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtEmisNO As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSchool As System.Windows.Forms.TextBox
    Friend WithEvents txtAPO As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDistrict As System.Windows.Forms.TextBox
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents chbViewMax As System.Windows.Forms.CheckBox
    Friend WithEvents dgvErrors As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents btnBrowseSDir As System.Windows.Forms.Button
    Friend WithEvents txtSourceDB As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnExportPDF As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnAssCert As System.Windows.Forms.Button
    Friend WithEvents E_Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnUploadDB As System.Windows.Forms.Button
    Friend WithEvents btnApproveLURITS As Button
    Friend WithEvents cmbTerm As System.Windows.Forms.ComboBox
End Class
