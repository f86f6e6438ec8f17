Partial Class Extracts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Extracts))
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnSummary = New System.Windows.Forms.Button()
        Me.cmbSubjects = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDistrict = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbAPO = New System.Windows.Forms.ComboBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.txtDirectory = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbCircuit = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.btnSummary_All = New System.Windows.Forms.Button()
        Me.cmbCountType = New System.Windows.Forms.ComboBox()
        Me.txtSchoolNumber = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbTerms = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbYears = New System.Windows.Forms.ComboBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgvSummary = New System.Windows.Forms.DataGridView()
        Me.Grade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLearners = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Averages = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fifty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lstdatabase = New System.Windows.Forms.ListBox()
        Me.dgvEverything = New System.Windows.Forms.DataGridView()
        Me.pbCounter = New System.Windows.Forms.ProgressBar()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnExportAll = New System.Windows.Forms.Button()
        Me.txtSchoolNumber_L = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BtnTaskAnalysis = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CmbGrade_T = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CmbTask = New System.Windows.Forms.ComboBox()
        Me.cmbCountType_T = New System.Windows.Forms.ComboBox()
        Me.txtSchoolNumber_T = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CmbTerm_T = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CmbYear_T = New System.Windows.Forms.ComboBox()
        Me.btnBrowse_T = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbCircuit_T = New System.Windows.Forms.ComboBox()
        Me.CmbSubject_T = New System.Windows.Forms.ComboBox()
        Me.txtDirectory_T = New System.Windows.Forms.TextBox()
        Me.cmbDistrict_T = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmbAPO_T = New System.Windows.Forms.ComboBox()
        Me.BtnExportAll_T = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DgvSummaryTask = New System.Windows.Forms.DataGridView()
        Me.Task = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level1_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level2_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level3_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level4_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level5_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level6_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level7_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fifty_T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Avg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalMarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tot_Learners = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total_Absent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lstdatabase_T = New System.Windows.Forms.ListBox()
        Me.DvgEverything_T = New System.Windows.Forms.DataGridView()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.pbCounter_T = New System.Windows.Forms.ProgressBar()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.LearnerAttendance = New System.Windows.Forms.TabPage()
        Me.DgvSummaryABSENTEES = New System.Windows.Forms.DataGridView()
        Me.BtnExportAll_L = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BtntoExcell = New System.Windows.Forms.Button()
        Me.pbCounter_L = New System.Windows.Forms.ProgressBar()
        Me.DgvSummaryAttendance = New System.Windows.Forms.DataGridView()
        Me.Lstdatabase_L = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CmbTerm_L = New System.Windows.Forms.ComboBox()
        Me.BtnGetLearnerAtt = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.txtSchoolNumber_LL = New System.Windows.Forms.TextBox()
        Me.btnBrowse_L = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbCircuit_L = New System.Windows.Forms.ComboBox()
        Me.txtDirectory_L = New System.Windows.Forms.TextBox()
        Me.cmbDistrict_L = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmbAPO_L = New System.Windows.Forms.ComboBox()
        Me.DvgEverything_l = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEverything, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtSchoolNumber_L.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DgvSummaryTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DvgEverything_T, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LearnerAttendance.SuspendLayout()
        CType(Me.DgvSummaryABSENTEES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvSummaryAttendance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DvgEverything_l, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSummary
        '
        resources.ApplyResources(Me.btnSummary, "btnSummary")
        Me.btnSummary.Name = "btnSummary"
        Me.btnSummary.UseVisualStyleBackColor = True
        '
        'cmbSubjects
        '
        Me.cmbSubjects.FormattingEnabled = True
        resources.ApplyResources(Me.cmbSubjects, "cmbSubjects")
        Me.cmbSubjects.Name = "cmbSubjects"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'cmbDistrict
        '
        resources.ApplyResources(Me.cmbDistrict, "cmbDistrict")
        Me.cmbDistrict.FormattingEnabled = True
        Me.cmbDistrict.Name = "cmbDistrict"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'cmbAPO
        '
        resources.ApplyResources(Me.cmbAPO, "cmbAPO")
        Me.cmbAPO.FormattingEnabled = True
        Me.cmbAPO.Name = "cmbAPO"
        '
        'txtDirectory
        '
        resources.ApplyResources(Me.txtDirectory, "txtDirectory")
        Me.txtDirectory.Name = "txtDirectory"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'cmbCircuit
        '
        resources.ApplyResources(Me.cmbCircuit, "cmbCircuit")
        Me.cmbCircuit.FormattingEnabled = True
        Me.cmbCircuit.Name = "cmbCircuit"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.btnSummary_All)
        Me.GroupBox1.Controls.Add(Me.cmbCountType)
        Me.GroupBox1.Controls.Add(Me.txtSchoolNumber)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cmbTerms)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cmbYears)
        Me.GroupBox1.Controls.Add(Me.btnBrowse)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnSummary)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbCircuit)
        Me.GroupBox1.Controls.Add(Me.cmbSubjects)
        Me.GroupBox1.Controls.Add(Me.txtDirectory)
        Me.GroupBox1.Controls.Add(Me.cmbDistrict)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbAPO)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'btnSummary_All
        '
        resources.ApplyResources(Me.btnSummary_All, "btnSummary_All")
        Me.btnSummary_All.Name = "btnSummary_All"
        Me.btnSummary_All.UseVisualStyleBackColor = True
        '
        'cmbCountType
        '
        Me.cmbCountType.FormattingEnabled = True
        Me.cmbCountType.Items.AddRange(New Object() {resources.GetString("cmbCountType.Items"), resources.GetString("cmbCountType.Items1")})
        resources.ApplyResources(Me.cmbCountType, "cmbCountType")
        Me.cmbCountType.Name = "cmbCountType"
        '
        'txtSchoolNumber
        '
        resources.ApplyResources(Me.txtSchoolNumber, "txtSchoolNumber")
        Me.txtSchoolNumber.Name = "txtSchoolNumber"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'cmbTerms
        '
        Me.cmbTerms.FormattingEnabled = True
        Me.cmbTerms.Items.AddRange(New Object() {resources.GetString("cmbTerms.Items"), resources.GetString("cmbTerms.Items1"), resources.GetString("cmbTerms.Items2"), resources.GetString("cmbTerms.Items3")})
        resources.ApplyResources(Me.cmbTerms, "cmbTerms")
        Me.cmbTerms.Name = "cmbTerms"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'cmbYears
        '
        Me.cmbYears.FormattingEnabled = True
        Me.cmbYears.Items.AddRange(New Object() {resources.GetString("cmbYears.Items"), resources.GetString("cmbYears.Items1"), resources.GetString("cmbYears.Items2"), resources.GetString("cmbYears.Items3"), resources.GetString("cmbYears.Items4"), resources.GetString("cmbYears.Items5")})
        resources.ApplyResources(Me.cmbYears, "cmbYears")
        Me.cmbYears.Name = "cmbYears"
        '
        'btnBrowse
        '
        resources.ApplyResources(Me.btnBrowse, "btnBrowse")
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.dgvSummary)
        Me.GroupBox2.Controls.Add(Me.Lstdatabase)
        Me.GroupBox2.Controls.Add(Me.dgvEverything)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'dgvSummary
        '
        Me.dgvSummary.AllowUserToAddRows = False
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSummary.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgvSummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Grade, Me.TLearners, Me.Averages, Me.Level1, Me.Level2, Me.Level3, Me.Level4, Me.Level5, Me.Level6, Me.Level7, Me.Fifty})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSummary.DefaultCellStyle = DataGridViewCellStyle28
        resources.ApplyResources(Me.dgvSummary, "dgvSummary")
        Me.dgvSummary.Name = "dgvSummary"
        Me.dgvSummary.ReadOnly = True
        '
        'Grade
        '
        Me.Grade.DataPropertyName = "Grade"
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.Silver
        Me.Grade.DefaultCellStyle = DataGridViewCellStyle27
        Me.Grade.Frozen = True
        resources.ApplyResources(Me.Grade, "Grade")
        Me.Grade.Name = "Grade"
        Me.Grade.ReadOnly = True
        '
        'TLearners
        '
        Me.TLearners.DataPropertyName = "TLearners"
        resources.ApplyResources(Me.TLearners, "TLearners")
        Me.TLearners.Name = "TLearners"
        Me.TLearners.ReadOnly = True
        '
        'Averages
        '
        Me.Averages.DataPropertyName = "Avrg"
        resources.ApplyResources(Me.Averages, "Averages")
        Me.Averages.Name = "Averages"
        Me.Averages.ReadOnly = True
        '
        'Level1
        '
        Me.Level1.DataPropertyName = "Level 1"
        resources.ApplyResources(Me.Level1, "Level1")
        Me.Level1.Name = "Level1"
        Me.Level1.ReadOnly = True
        '
        'Level2
        '
        Me.Level2.DataPropertyName = "Level 2"
        resources.ApplyResources(Me.Level2, "Level2")
        Me.Level2.Name = "Level2"
        Me.Level2.ReadOnly = True
        '
        'Level3
        '
        Me.Level3.DataPropertyName = "Level 3"
        resources.ApplyResources(Me.Level3, "Level3")
        Me.Level3.Name = "Level3"
        Me.Level3.ReadOnly = True
        '
        'Level4
        '
        Me.Level4.DataPropertyName = "Level 4"
        resources.ApplyResources(Me.Level4, "Level4")
        Me.Level4.Name = "Level4"
        Me.Level4.ReadOnly = True
        '
        'Level5
        '
        Me.Level5.DataPropertyName = "Level 5"
        resources.ApplyResources(Me.Level5, "Level5")
        Me.Level5.Name = "Level5"
        Me.Level5.ReadOnly = True
        '
        'Level6
        '
        Me.Level6.DataPropertyName = "Level 6"
        resources.ApplyResources(Me.Level6, "Level6")
        Me.Level6.Name = "Level6"
        Me.Level6.ReadOnly = True
        '
        'Level7
        '
        Me.Level7.DataPropertyName = "Level 7"
        resources.ApplyResources(Me.Level7, "Level7")
        Me.Level7.Name = "Level7"
        Me.Level7.ReadOnly = True
        '
        'Fifty
        '
        Me.Fifty.DataPropertyName = "Fifty"
        resources.ApplyResources(Me.Fifty, "Fifty")
        Me.Fifty.Name = "Fifty"
        Me.Fifty.ReadOnly = True
        '
        'Lstdatabase
        '
        Me.Lstdatabase.FormattingEnabled = True
        resources.ApplyResources(Me.Lstdatabase, "Lstdatabase")
        Me.Lstdatabase.Name = "Lstdatabase"
        '
        'dgvEverything
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEverything.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvEverything.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvEverything.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.dgvEverything, "dgvEverything")
        Me.dgvEverything.Name = "dgvEverything"
        '
        'pbCounter
        '
        resources.ApplyResources(Me.pbCounter, "pbCounter")
        Me.pbCounter.Name = "pbCounter"
        '
        'btnBack
        '
        resources.ApplyResources(Me.btnBack, "btnBack")
        Me.btnBack.Name = "btnBack"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        resources.ApplyResources(Me.btnExport, "btnExport")
        Me.btnExport.Name = "btnExport"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnExportAll
        '
        resources.ApplyResources(Me.btnExportAll, "btnExportAll")
        Me.btnExportAll.Name = "btnExportAll"
        Me.btnExportAll.UseVisualStyleBackColor = True
        '
        'txtSchoolNumber_L
        '
        Me.txtSchoolNumber_L.Controls.Add(Me.TabPage1)
        Me.txtSchoolNumber_L.Controls.Add(Me.TabPage2)
        Me.txtSchoolNumber_L.Controls.Add(Me.LearnerAttendance)
        Me.txtSchoolNumber_L.Controls.Add(Me.TabPage3)
        resources.ApplyResources(Me.txtSchoolNumber_L, "txtSchoolNumber_L")
        Me.txtSchoolNumber_L.Name = "txtSchoolNumber_L"
        Me.txtSchoolNumber_L.SelectedIndex = 0
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.btnExportAll)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.btnBack)
        Me.TabPage1.Controls.Add(Me.pbCounter)
        Me.TabPage1.Controls.Add(Me.btnExport)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.BtnExportAll_T)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.pbCounter_T)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.BtnTaskAnalysis)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.CmbGrade_T)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.CmbTask)
        Me.GroupBox3.Controls.Add(Me.cmbCountType_T)
        Me.GroupBox3.Controls.Add(Me.txtSchoolNumber_T)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.CmbTerm_T)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.CmbYear_T)
        Me.GroupBox3.Controls.Add(Me.btnBrowse_T)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.cmbCircuit_T)
        Me.GroupBox3.Controls.Add(Me.CmbSubject_T)
        Me.GroupBox3.Controls.Add(Me.txtDirectory_T)
        Me.GroupBox3.Controls.Add(Me.cmbDistrict_T)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.cmbAPO_T)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'BtnTaskAnalysis
        '
        resources.ApplyResources(Me.BtnTaskAnalysis, "BtnTaskAnalysis")
        Me.BtnTaskAnalysis.Name = "BtnTaskAnalysis"
        Me.BtnTaskAnalysis.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'CmbGrade_T
        '
        Me.CmbGrade_T.FormattingEnabled = True
        Me.CmbGrade_T.Items.AddRange(New Object() {resources.GetString("CmbGrade_T.Items"), resources.GetString("CmbGrade_T.Items1"), resources.GetString("CmbGrade_T.Items2"), resources.GetString("CmbGrade_T.Items3"), resources.GetString("CmbGrade_T.Items4"), resources.GetString("CmbGrade_T.Items5"), resources.GetString("CmbGrade_T.Items6"), resources.GetString("CmbGrade_T.Items7"), resources.GetString("CmbGrade_T.Items8"), resources.GetString("CmbGrade_T.Items9"), resources.GetString("CmbGrade_T.Items10"), resources.GetString("CmbGrade_T.Items11")})
        resources.ApplyResources(Me.CmbGrade_T, "CmbGrade_T")
        Me.CmbGrade_T.Name = "CmbGrade_T"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'CmbTask
        '
        Me.CmbTask.FormattingEnabled = True
        resources.ApplyResources(Me.CmbTask, "CmbTask")
        Me.CmbTask.Name = "CmbTask"
        '
        'cmbCountType_T
        '
        Me.cmbCountType_T.FormattingEnabled = True
        Me.cmbCountType_T.Items.AddRange(New Object() {resources.GetString("cmbCountType_T.Items"), resources.GetString("cmbCountType_T.Items1")})
        resources.ApplyResources(Me.cmbCountType_T, "cmbCountType_T")
        Me.cmbCountType_T.Name = "cmbCountType_T"
        '
        'txtSchoolNumber_T
        '
        resources.ApplyResources(Me.txtSchoolNumber_T, "txtSchoolNumber_T")
        Me.txtSchoolNumber_T.Name = "txtSchoolNumber_T"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'CmbTerm_T
        '
        Me.CmbTerm_T.FormattingEnabled = True
        Me.CmbTerm_T.Items.AddRange(New Object() {resources.GetString("CmbTerm_T.Items"), resources.GetString("CmbTerm_T.Items1"), resources.GetString("CmbTerm_T.Items2"), resources.GetString("CmbTerm_T.Items3")})
        resources.ApplyResources(Me.CmbTerm_T, "CmbTerm_T")
        Me.CmbTerm_T.Name = "CmbTerm_T"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'CmbYear_T
        '
        Me.CmbYear_T.FormattingEnabled = True
        Me.CmbYear_T.Items.AddRange(New Object() {resources.GetString("CmbYear_T.Items"), resources.GetString("CmbYear_T.Items1"), resources.GetString("CmbYear_T.Items2"), resources.GetString("CmbYear_T.Items3"), resources.GetString("CmbYear_T.Items4"), resources.GetString("CmbYear_T.Items5")})
        resources.ApplyResources(Me.CmbYear_T, "CmbYear_T")
        Me.CmbYear_T.Name = "CmbYear_T"
        '
        'btnBrowse_T
        '
        resources.ApplyResources(Me.btnBrowse_T, "btnBrowse_T")
        Me.btnBrowse_T.Name = "btnBrowse_T"
        Me.btnBrowse_T.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'cmbCircuit_T
        '
        resources.ApplyResources(Me.cmbCircuit_T, "cmbCircuit_T")
        Me.cmbCircuit_T.FormattingEnabled = True
        Me.cmbCircuit_T.Name = "cmbCircuit_T"
        '
        'CmbSubject_T
        '
        Me.CmbSubject_T.FormattingEnabled = True
        resources.ApplyResources(Me.CmbSubject_T, "CmbSubject_T")
        Me.CmbSubject_T.Name = "CmbSubject_T"
        '
        'txtDirectory_T
        '
        resources.ApplyResources(Me.txtDirectory_T, "txtDirectory_T")
        Me.txtDirectory_T.Name = "txtDirectory_T"
        '
        'cmbDistrict_T
        '
        resources.ApplyResources(Me.cmbDistrict_T, "cmbDistrict_T")
        Me.cmbDistrict_T.FormattingEnabled = True
        Me.cmbDistrict_T.Items.AddRange(New Object() {resources.GetString("cmbDistrict_T.Items")})
        Me.cmbDistrict_T.Name = "cmbDistrict_T"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'cmbAPO_T
        '
        resources.ApplyResources(Me.cmbAPO_T, "cmbAPO_T")
        Me.cmbAPO_T.FormattingEnabled = True
        Me.cmbAPO_T.Name = "cmbAPO_T"
        '
        'BtnExportAll_T
        '
        resources.ApplyResources(Me.BtnExportAll_T, "BtnExportAll_T")
        Me.BtnExportAll_T.Name = "BtnExportAll_T"
        Me.BtnExportAll_T.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.DgvSummaryTask)
        Me.GroupBox4.Controls.Add(Me.Lstdatabase_T)
        Me.GroupBox4.Controls.Add(Me.DvgEverything_T)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'DgvSummaryTask
        '
        Me.DgvSummaryTask.AllowUserToAddRows = False
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvSummaryTask.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.DgvSummaryTask.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSummaryTask.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Task, Me.Level1_T, Me.Level2_T, Me.Level3_T, Me.Level4_T, Me.Level5_T, Me.Level6_T, Me.Level7_T, Me.Fifty_T, Me.Avg, Me.TotalMarks, Me.Tot_Learners, Me.Total_Absent})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvSummaryTask.DefaultCellStyle = DataGridViewCellStyle30
        resources.ApplyResources(Me.DgvSummaryTask, "DgvSummaryTask")
        Me.DgvSummaryTask.Name = "DgvSummaryTask"
        Me.DgvSummaryTask.ReadOnly = True
        '
        'Task
        '
        Me.Task.DataPropertyName = "Task"
        resources.ApplyResources(Me.Task, "Task")
        Me.Task.Name = "Task"
        Me.Task.ReadOnly = True
        '
        'Level1_T
        '
        Me.Level1_T.DataPropertyName = "Level1"
        resources.ApplyResources(Me.Level1_T, "Level1_T")
        Me.Level1_T.Name = "Level1_T"
        Me.Level1_T.ReadOnly = True
        '
        'Level2_T
        '
        Me.Level2_T.DataPropertyName = "Level2"
        resources.ApplyResources(Me.Level2_T, "Level2_T")
        Me.Level2_T.Name = "Level2_T"
        Me.Level2_T.ReadOnly = True
        '
        'Level3_T
        '
        Me.Level3_T.DataPropertyName = "Level3"
        resources.ApplyResources(Me.Level3_T, "Level3_T")
        Me.Level3_T.Name = "Level3_T"
        Me.Level3_T.ReadOnly = True
        '
        'Level4_T
        '
        Me.Level4_T.DataPropertyName = "Level4"
        resources.ApplyResources(Me.Level4_T, "Level4_T")
        Me.Level4_T.Name = "Level4_T"
        Me.Level4_T.ReadOnly = True
        '
        'Level5_T
        '
        Me.Level5_T.DataPropertyName = "Level5"
        resources.ApplyResources(Me.Level5_T, "Level5_T")
        Me.Level5_T.Name = "Level5_T"
        Me.Level5_T.ReadOnly = True
        '
        'Level6_T
        '
        Me.Level6_T.DataPropertyName = "Level6"
        resources.ApplyResources(Me.Level6_T, "Level6_T")
        Me.Level6_T.Name = "Level6_T"
        Me.Level6_T.ReadOnly = True
        '
        'Level7_T
        '
        Me.Level7_T.DataPropertyName = "Level7"
        resources.ApplyResources(Me.Level7_T, "Level7_T")
        Me.Level7_T.Name = "Level7_T"
        Me.Level7_T.ReadOnly = True
        '
        'Fifty_T
        '
        Me.Fifty_T.DataPropertyName = "Fifty"
        resources.ApplyResources(Me.Fifty_T, "Fifty_T")
        Me.Fifty_T.Name = "Fifty_T"
        Me.Fifty_T.ReadOnly = True
        '
        'Avg
        '
        Me.Avg.DataPropertyName = "Avrg"
        resources.ApplyResources(Me.Avg, "Avg")
        Me.Avg.Name = "Avg"
        Me.Avg.ReadOnly = True
        '
        'TotalMarks
        '
        Me.TotalMarks.DataPropertyName = "TotalMarks"
        resources.ApplyResources(Me.TotalMarks, "TotalMarks")
        Me.TotalMarks.Name = "TotalMarks"
        Me.TotalMarks.ReadOnly = True
        '
        'Tot_Learners
        '
        Me.Tot_Learners.DataPropertyName = "Tot_learners"
        resources.ApplyResources(Me.Tot_Learners, "Tot_Learners")
        Me.Tot_Learners.Name = "Tot_Learners"
        Me.Tot_Learners.ReadOnly = True
        '
        'Total_Absent
        '
        Me.Total_Absent.DataPropertyName = "TotAbsent"
        resources.ApplyResources(Me.Total_Absent, "Total_Absent")
        Me.Total_Absent.Name = "Total_Absent"
        Me.Total_Absent.ReadOnly = True
        '
        'Lstdatabase_T
        '
        Me.Lstdatabase_T.FormattingEnabled = True
        resources.ApplyResources(Me.Lstdatabase_T, "Lstdatabase_T")
        Me.Lstdatabase_T.Name = "Lstdatabase_T"
        '
        'DvgEverything_T
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DvgEverything_T.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DvgEverything_T.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DvgEverything_T.DefaultCellStyle = DataGridViewCellStyle32
        resources.ApplyResources(Me.DvgEverything_T, "DvgEverything_T")
        Me.DvgEverything_T.Name = "DvgEverything_T"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'pbCounter_T
        '
        resources.ApplyResources(Me.pbCounter_T, "pbCounter_T")
        Me.pbCounter_T.Name = "pbCounter_T"
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'LearnerAttendance
        '
        resources.ApplyResources(Me.LearnerAttendance, "LearnerAttendance")
        Me.LearnerAttendance.Controls.Add(Me.DgvSummaryABSENTEES)
        Me.LearnerAttendance.Controls.Add(Me.BtnExportAll_L)
        Me.LearnerAttendance.Controls.Add(Me.Button2)
        Me.LearnerAttendance.Controls.Add(Me.BtntoExcell)
        Me.LearnerAttendance.Controls.Add(Me.pbCounter_L)
        Me.LearnerAttendance.Controls.Add(Me.DgvSummaryAttendance)
        Me.LearnerAttendance.Controls.Add(Me.Lstdatabase_L)
        Me.LearnerAttendance.Controls.Add(Me.GroupBox5)
        Me.LearnerAttendance.Controls.Add(Me.DvgEverything_l)
        Me.LearnerAttendance.Name = "LearnerAttendance"
        Me.LearnerAttendance.UseVisualStyleBackColor = True
        '
        'DgvSummaryABSENTEES
        '
        Me.DgvSummaryABSENTEES.AllowUserToAddRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvSummaryABSENTEES.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DgvSummaryABSENTEES.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvSummaryABSENTEES.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DgvSummaryABSENTEES, "DgvSummaryABSENTEES")
        Me.DgvSummaryABSENTEES.Name = "DgvSummaryABSENTEES"
        Me.DgvSummaryABSENTEES.ReadOnly = True
        '
        'BtnExportAll_L
        '
        resources.ApplyResources(Me.BtnExportAll_L, "BtnExportAll_L")
        Me.BtnExportAll_L.Name = "BtnExportAll_L"
        Me.BtnExportAll_L.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BtntoExcell
        '
        resources.ApplyResources(Me.BtntoExcell, "BtntoExcell")
        Me.BtntoExcell.Name = "BtntoExcell"
        Me.BtntoExcell.UseVisualStyleBackColor = True
        '
        'pbCounter_L
        '
        resources.ApplyResources(Me.pbCounter_L, "pbCounter_L")
        Me.pbCounter_L.Name = "pbCounter_L"
        '
        'DgvSummaryAttendance
        '
        Me.DgvSummaryAttendance.AllowUserToAddRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgvSummaryAttendance.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgvSummaryAttendance.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgvSummaryAttendance.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DgvSummaryAttendance, "DgvSummaryAttendance")
        Me.DgvSummaryAttendance.Name = "DgvSummaryAttendance"
        Me.DgvSummaryAttendance.ReadOnly = True
        '
        'Lstdatabase_L
        '
        Me.Lstdatabase_L.FormattingEnabled = True
        resources.ApplyResources(Me.Lstdatabase_L, "Lstdatabase_L")
        Me.Lstdatabase_L.Name = "Lstdatabase_L"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.CmbTerm_L)
        Me.GroupBox5.Controls.Add(Me.BtnGetLearnerAtt)
        Me.GroupBox5.Controls.Add(Me.ComboBox3)
        Me.GroupBox5.Controls.Add(Me.txtSchoolNumber_LL)
        Me.GroupBox5.Controls.Add(Me.btnBrowse_L)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.cmbCircuit_L)
        Me.GroupBox5.Controls.Add(Me.txtDirectory_L)
        Me.GroupBox5.Controls.Add(Me.cmbDistrict_L)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.cmbAPO_L)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'CmbTerm_L
        '
        Me.CmbTerm_L.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("CmbTerm_L.AutoCompleteCustomSource"), resources.GetString("CmbTerm_L.AutoCompleteCustomSource1"), resources.GetString("CmbTerm_L.AutoCompleteCustomSource2"), resources.GetString("CmbTerm_L.AutoCompleteCustomSource3")})
        Me.CmbTerm_L.FormattingEnabled = True
        Me.CmbTerm_L.Items.AddRange(New Object() {resources.GetString("CmbTerm_L.Items"), resources.GetString("CmbTerm_L.Items1"), resources.GetString("CmbTerm_L.Items2"), resources.GetString("CmbTerm_L.Items3")})
        resources.ApplyResources(Me.CmbTerm_L, "CmbTerm_L")
        Me.CmbTerm_L.Name = "CmbTerm_L"
        '
        'BtnGetLearnerAtt
        '
        resources.ApplyResources(Me.BtnGetLearnerAtt, "BtnGetLearnerAtt")
        Me.BtnGetLearnerAtt.Name = "BtnGetLearnerAtt"
        Me.BtnGetLearnerAtt.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        '
        'txtSchoolNumber_LL
        '
        resources.ApplyResources(Me.txtSchoolNumber_LL, "txtSchoolNumber_LL")
        Me.txtSchoolNumber_LL.Name = "txtSchoolNumber_LL"
        '
        'btnBrowse_L
        '
        resources.ApplyResources(Me.btnBrowse_L, "btnBrowse_L")
        Me.btnBrowse_L.Name = "btnBrowse_L"
        Me.btnBrowse_L.UseVisualStyleBackColor = True
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'cmbCircuit_L
        '
        resources.ApplyResources(Me.cmbCircuit_L, "cmbCircuit_L")
        Me.cmbCircuit_L.FormattingEnabled = True
        Me.cmbCircuit_L.Name = "cmbCircuit_L"
        '
        'txtDirectory_L
        '
        resources.ApplyResources(Me.txtDirectory_L, "txtDirectory_L")
        Me.txtDirectory_L.Name = "txtDirectory_L"
        '
        'cmbDistrict_L
        '
        resources.ApplyResources(Me.cmbDistrict_L, "cmbDistrict_L")
        Me.cmbDistrict_L.FormattingEnabled = True
        Me.cmbDistrict_L.Items.AddRange(New Object() {resources.GetString("cmbDistrict_L.Items")})
        Me.cmbDistrict_L.Name = "cmbDistrict_L"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'cmbAPO_L
        '
        resources.ApplyResources(Me.cmbAPO_L, "cmbAPO_L")
        Me.cmbAPO_L.FormattingEnabled = True
        Me.cmbAPO_L.Name = "cmbAPO_L"
        '
        'DvgEverything_l
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DvgEverything_l.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.DvgEverything_l.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DvgEverything_l.DefaultCellStyle = DataGridViewCellStyle31
        resources.ApplyResources(Me.DvgEverything_l, "DvgEverything_l")
        Me.DvgEverything_l.Name = "DvgEverything_l"
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Extracts
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtSchoolNumber_L)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MinimizeBox = False
        Me.Name = "Extracts"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEverything, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtSchoolNumber_L.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DgvSummaryTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DvgEverything_T, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LearnerAttendance.ResumeLayout(False)
        CType(Me.DgvSummaryABSENTEES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvSummaryAttendance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DvgEverything_l, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
