Partial Class Educator_staff_Attendance
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Educator_staff_Attendance))
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TbEducator = New System.Windows.Forms.TabControl()
        Me.TbEducators = New System.Windows.Forms.TabPage()
        Me.btnPrintCredit = New System.Windows.Forms.Button()
        Me.RdbLeave = New System.Windows.Forms.RadioButton()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.Rdb_Attendance = New System.Windows.Forms.RadioButton()
        Me.btnPrintManifest = New System.Windows.Forms.Button()
        Me.btnUpdateEducatorInfo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpTransDate = New System.Windows.Forms.DateTimePicker()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.dgvLeave = New System.Windows.Forms.DataGridView()
        Me.Approve = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Saved = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Uploaded = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PersalNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Surname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LeaveType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.TbStaff = New System.Windows.Forms.TabPage()
        Me.btnPrintManifest_Staff = New System.Windows.Forms.Button()
        Me.btnUploadStaff = New System.Windows.Forms.Button()
        Me.RdbLeave_Staff = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnSaveStaff = New System.Windows.Forms.Button()
        Me.chkSelectAll_Staff = New System.Windows.Forms.CheckBox()
        Me.RdbAttendanceStaff = New System.Windows.Forms.RadioButton()
        Me.btnUpdateStaffInfo = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpTransDateStaff = New System.Windows.Forms.DateTimePicker()
        Me.btnPrintStaff = New System.Windows.Forms.Button()
        Me.dgvLeave_Staff = New System.Windows.Forms.DataGridView()
        Me.ApproveStaff = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SavedStaff = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UploadedStaff = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PersalNoStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullnameStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SurnameStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDNumberStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LeaveTypeStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateStartStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndDateStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaysStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.creditsStaff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnGo_Staff = New System.Windows.Forms.Button()
        Me.UploadedLeave = New System.Windows.Forms.TabPage()
        Me.BtnReverse = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpEnddate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpStartdate = New System.Windows.Forms.DateTimePicker()
        Me.BtnGo_Uploads = New System.Windows.Forms.Button()
        Me.dgvLeave_Uploaded = New System.Windows.Forms.DataGridView()
        Me.PersalNoUploaded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntialsUploaded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SurnameUploaded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LeaveTypeUploaded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDateUploaded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnddateUploaded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaysUploaded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarcodeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Movement = New System.Windows.Forms.TabPage()
        Me.Dgv_Termination = New System.Windows.Forms.DataGridView()
        Me.Persal_t = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SunameNames = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TerminationReason = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TerminationDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RdButtonStaff = New System.Windows.Forms.RadioButton()
        Me.RdButtonEducators = New System.Windows.Forms.RadioButton()
        Me.BtnPrintTermination = New System.Windows.Forms.Button()
        Me.SaveTermination = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpMovDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbEducators = New System.Windows.Forms.ComboBox()
        Me.btnDoneT = New System.Windows.Forms.Button()
        Me.cmbReason = New System.Windows.Forms.ComboBox()
        Me.TbEducator.SuspendLayout()
        Me.TbEducators.SuspendLayout()
        CType(Me.dgvLeave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbStaff.SuspendLayout()
        CType(Me.dgvLeave_Staff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UploadedLeave.SuspendLayout()
        CType(Me.dgvLeave_Uploaded, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Movement.SuspendLayout()
        CType(Me.Dgv_Termination, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TbEducator
        '
        Me.TbEducator.Controls.Add(Me.TbEducators)
        Me.TbEducator.Controls.Add(Me.TbStaff)
        Me.TbEducator.Controls.Add(Me.UploadedLeave)
        Me.TbEducator.Controls.Add(Me.Movement)
        Me.TbEducator.Location = New System.Drawing.Point(16, 15)
        Me.TbEducator.Margin = New System.Windows.Forms.Padding(4)
        Me.TbEducator.Name = "TbEducator"
        Me.TbEducator.SelectedIndex = 0
        Me.TbEducator.Size = New System.Drawing.Size(1452, 545)
        Me.TbEducator.TabIndex = 0
        '
        'TbEducators
        '
        Me.TbEducators.BackgroundImage = CType(resources.GetObject("TbEducators.BackgroundImage"), System.Drawing.Image)
        Me.TbEducators.Controls.Add(Me.btnPrintCredit)
        Me.TbEducators.Controls.Add(Me.RdbLeave)
        Me.TbEducators.Controls.Add(Me.btnDone)
        Me.TbEducators.Controls.Add(Me.btnSave)
        Me.TbEducators.Controls.Add(Me.chkSelectAll)
        Me.TbEducators.Controls.Add(Me.Rdb_Attendance)
        Me.TbEducators.Controls.Add(Me.btnPrintManifest)
        Me.TbEducators.Controls.Add(Me.btnUpdateEducatorInfo)
        Me.TbEducators.Controls.Add(Me.Label1)
        Me.TbEducators.Controls.Add(Me.dtpTransDate)
        Me.TbEducators.Controls.Add(Me.btnPrint)
        Me.TbEducators.Controls.Add(Me.btnUpload)
        Me.TbEducators.Controls.Add(Me.dgvLeave)
        Me.TbEducators.Controls.Add(Me.btnGo)
        Me.TbEducators.Location = New System.Drawing.Point(4, 25)
        Me.TbEducators.Margin = New System.Windows.Forms.Padding(4)
        Me.TbEducators.Name = "TbEducators"
        Me.TbEducators.Padding = New System.Windows.Forms.Padding(4)
        Me.TbEducators.Size = New System.Drawing.Size(1444, 516)
        Me.TbEducators.TabIndex = 0
        Me.TbEducators.Text = "Educators"
        Me.TbEducators.UseVisualStyleBackColor = True
        '
        'btnPrintCredit
        '
        Me.btnPrintCredit.BackgroundImage = CType(resources.GetObject("btnPrintCredit.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintCredit.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintCredit.Location = New System.Drawing.Point(935, 14)
        Me.btnPrintCredit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrintCredit.Name = "btnPrintCredit"
        Me.btnPrintCredit.Size = New System.Drawing.Size(192, 28)
        Me.btnPrintCredit.TabIndex = 46
        Me.btnPrintCredit.Text = "Print Leave Credits"
        Me.btnPrintCredit.UseVisualStyleBackColor = True
        '
        'RdbLeave
        '
        Me.RdbLeave.AutoSize = True
        Me.RdbLeave.Location = New System.Drawing.Point(617, 21)
        Me.RdbLeave.Margin = New System.Windows.Forms.Padding(4)
        Me.RdbLeave.Name = "RdbLeave"
        Me.RdbLeave.Size = New System.Drawing.Size(68, 21)
        Me.RdbLeave.TabIndex = 45
        Me.RdbLeave.TabStop = True
        Me.RdbLeave.Text = "Leave"
        Me.RdbLeave.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.BackgroundImage = CType(resources.GetObject("btnDone.BackgroundImage"), System.Drawing.Image)
        Me.btnDone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDone.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.Location = New System.Drawing.Point(936, 478)
        Me.btnDone.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(192, 28)
        Me.btnDone.TabIndex = 43
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(8, 478)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(224, 28)
        Me.btnSave.TabIndex = 42
        Me.btnSave.Text = "Save Leave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.BackgroundImage = CType(resources.GetObject("chkSelectAll.BackgroundImage"), System.Drawing.Image)
        Me.chkSelectAll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSelectAll.Location = New System.Drawing.Point(13, 20)
        Me.chkSelectAll.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(88, 21)
        Me.chkSelectAll.TabIndex = 41
        Me.chkSelectAll.Text = "Select All"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'Rdb_Attendance
        '
        Me.Rdb_Attendance.AutoSize = True
        Me.Rdb_Attendance.Location = New System.Drawing.Point(699, 20)
        Me.Rdb_Attendance.Margin = New System.Windows.Forms.Padding(4)
        Me.Rdb_Attendance.Name = "Rdb_Attendance"
        Me.Rdb_Attendance.Size = New System.Drawing.Size(101, 21)
        Me.Rdb_Attendance.TabIndex = 44
        Me.Rdb_Attendance.TabStop = True
        Me.Rdb_Attendance.Text = "Attendance"
        Me.Rdb_Attendance.UseVisualStyleBackColor = True
        '
        'btnPrintManifest
        '
        Me.btnPrintManifest.BackgroundImage = CType(resources.GetObject("btnPrintManifest.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintManifest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintManifest.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintManifest.Location = New System.Drawing.Point(704, 478)
        Me.btnPrintManifest.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrintManifest.Name = "btnPrintManifest"
        Me.btnPrintManifest.Size = New System.Drawing.Size(224, 28)
        Me.btnPrintManifest.TabIndex = 40
        Me.btnPrintManifest.Text = "Print Leave Control Sheet"
        Me.btnPrintManifest.UseVisualStyleBackColor = True
        '
        'btnUpdateEducatorInfo
        '
        Me.btnUpdateEducatorInfo.BackgroundImage = CType(resources.GetObject("btnUpdateEducatorInfo.BackgroundImage"), System.Drawing.Image)
        Me.btnUpdateEducatorInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateEducatorInfo.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateEducatorInfo.Location = New System.Drawing.Point(1135, 13)
        Me.btnUpdateEducatorInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateEducatorInfo.Name = "btnUpdateEducatorInfo"
        Me.btnUpdateEducatorInfo.Size = New System.Drawing.Size(192, 28)
        Me.btnUpdateEducatorInfo.TabIndex = 39
        Me.btnUpdateEducatorInfo.Text = "Update Educators Info"
        Me.btnUpdateEducatorInfo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(127, 21)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Transaction Date:"
        '
        'dtpTransDate
        '
        Me.dtpTransDate.Location = New System.Drawing.Point(281, 18)
        Me.dtpTransDate.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpTransDate.Name = "dtpTransDate"
        Me.dtpTransDate.Size = New System.Drawing.Size(265, 22)
        Me.dtpTransDate.TabIndex = 35
        '
        'btnPrint
        '
        Me.btnPrint.BackgroundImage = CType(resources.GetObject("btnPrint.BackgroundImage"), System.Drawing.Image)
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(495, 478)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(201, 28)
        Me.btnPrint.TabIndex = 34
        Me.btnPrint.Text = "Print Leave Form"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnUpload
        '
        Me.btnUpload.BackgroundImage = CType(resources.GetObject("btnUpload.BackgroundImage"), System.Drawing.Image)
        Me.btnUpload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpload.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.Location = New System.Drawing.Point(240, 478)
        Me.btnUpload.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(247, 28)
        Me.btnUpload.TabIndex = 33
        Me.btnUpload.Text = "Upload Leave/ Attendance"
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'dgvLeave
        '
        Me.dgvLeave.AllowUserToAddRows = False
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle69.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeave.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle69
        Me.dgvLeave.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLeave.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Approve, Me.Saved, Me.Uploaded, Me.PersalNo, Me.FullName, Me.Surname, Me.IDNumber, Me.LeaveType, Me.DateStart, Me.EndDate, Me.Days, Me.Credits})
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvLeave.DefaultCellStyle = DataGridViewCellStyle71
        Me.dgvLeave.Location = New System.Drawing.Point(11, 49)
        Me.dgvLeave.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvLeave.Name = "dgvLeave"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeave.RowHeadersDefaultCellStyle = DataGridViewCellStyle72
        Me.dgvLeave.RowTemplate.Height = 24
        Me.dgvLeave.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLeave.Size = New System.Drawing.Size(1316, 421)
        Me.dgvLeave.TabIndex = 32
        '
        'Approve
        '
        Me.Approve.FalseValue = ""
        Me.Approve.HeaderText = "Approve"
        Me.Approve.Name = "Approve"
        Me.Approve.TrueValue = True
        Me.Approve.Width = 50
        '
        'Saved
        '
        Me.Saved.HeaderText = "Saved"
        Me.Saved.Name = "Saved"
        Me.Saved.ReadOnly = True
        Me.Saved.Width = 50
        '
        'Uploaded
        '
        Me.Uploaded.HeaderText = "Uploaded"
        Me.Uploaded.Name = "Uploaded"
        Me.Uploaded.ReadOnly = True
        Me.Uploaded.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Uploaded.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Uploaded.Width = 70
        '
        'PersalNo
        '
        Me.PersalNo.DataPropertyName = "PersalNumber"
        Me.PersalNo.HeaderText = "Persal No"
        Me.PersalNo.Name = "PersalNo"
        Me.PersalNo.ReadOnly = True
        '
        'FullName
        '
        Me.FullName.DataPropertyName = "Initials"
        Me.FullName.HeaderText = "Initial"
        Me.FullName.Name = "FullName"
        Me.FullName.ReadOnly = True
        Me.FullName.Width = 40
        '
        'Surname
        '
        Me.Surname.DataPropertyName = "SName"
        Me.Surname.HeaderText = "Surname"
        Me.Surname.Name = "Surname"
        Me.Surname.ReadOnly = True
        Me.Surname.Width = 120
        '
        'IDNumber
        '
        Me.IDNumber.DataPropertyName = "IDNumber"
        Me.IDNumber.HeaderText = "Id Number"
        Me.IDNumber.Name = "IDNumber"
        Me.IDNumber.ReadOnly = True
        '
        'LeaveType
        '
        Me.LeaveType.DataPropertyName = "LType"
        Me.LeaveType.HeaderText = "Leave Type"
        Me.LeaveType.Name = "LeaveType"
        Me.LeaveType.ReadOnly = True
        '
        'DateStart
        '
        Me.DateStart.DataPropertyName = "DateStart"
        Me.DateStart.HeaderText = "Start Date"
        Me.DateStart.Name = "DateStart"
        Me.DateStart.ReadOnly = True
        '
        'EndDate
        '
        Me.EndDate.DataPropertyName = "DateEnd"
        Me.EndDate.HeaderText = "End Date"
        Me.EndDate.Name = "EndDate"
        '
        'Days
        '
        Me.Days.DataPropertyName = "LDays"
        Me.Days.HeaderText = "Day"
        Me.Days.Name = "Days"
        Me.Days.ReadOnly = True
        Me.Days.Width = 50
        '
        'Credits
        '
        Me.Credits.DataPropertyName = "Credits"
        Me.Credits.HeaderText = "Credits"
        Me.Credits.Name = "Credits"
        Me.Credits.ReadOnly = True
        Me.Credits.Width = 50
        '
        'btnGo
        '
        Me.btnGo.BackgroundImage = CType(resources.GetObject("btnGo.BackgroundImage"), System.Drawing.Image)
        Me.btnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGo.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.Location = New System.Drawing.Point(556, 16)
        Me.btnGo.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(53, 28)
        Me.btnGo.TabIndex = 37
        Me.btnGo.Text = "Go"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'TbStaff
        '
        Me.TbStaff.BackgroundImage = CType(resources.GetObject("TbStaff.BackgroundImage"), System.Drawing.Image)
        Me.TbStaff.Controls.Add(Me.btnPrintManifest_Staff)
        Me.TbStaff.Controls.Add(Me.btnUploadStaff)
        Me.TbStaff.Controls.Add(Me.RdbLeave_Staff)
        Me.TbStaff.Controls.Add(Me.Button1)
        Me.TbStaff.Controls.Add(Me.btnSaveStaff)
        Me.TbStaff.Controls.Add(Me.chkSelectAll_Staff)
        Me.TbStaff.Controls.Add(Me.RdbAttendanceStaff)
        Me.TbStaff.Controls.Add(Me.btnUpdateStaffInfo)
        Me.TbStaff.Controls.Add(Me.Label5)
        Me.TbStaff.Controls.Add(Me.dtpTransDateStaff)
        Me.TbStaff.Controls.Add(Me.btnPrintStaff)
        Me.TbStaff.Controls.Add(Me.dgvLeave_Staff)
        Me.TbStaff.Controls.Add(Me.btnGo_Staff)
        Me.TbStaff.Location = New System.Drawing.Point(4, 25)
        Me.TbStaff.Margin = New System.Windows.Forms.Padding(4)
        Me.TbStaff.Name = "TbStaff"
        Me.TbStaff.Padding = New System.Windows.Forms.Padding(4)
        Me.TbStaff.Size = New System.Drawing.Size(1444, 516)
        Me.TbStaff.TabIndex = 1
        Me.TbStaff.Text = "Staff "
        Me.TbStaff.UseVisualStyleBackColor = True
        '
        'btnPrintManifest_Staff
        '
        Me.btnPrintManifest_Staff.BackgroundImage = CType(resources.GetObject("btnPrintManifest_Staff.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintManifest_Staff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintManifest_Staff.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintManifest_Staff.Location = New System.Drawing.Point(720, 478)
        Me.btnPrintManifest_Staff.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrintManifest_Staff.Name = "btnPrintManifest_Staff"
        Me.btnPrintManifest_Staff.Size = New System.Drawing.Size(224, 28)
        Me.btnPrintManifest_Staff.TabIndex = 61
        Me.btnPrintManifest_Staff.Text = "Print Leave Control Sheet"
        Me.btnPrintManifest_Staff.UseVisualStyleBackColor = True
        '
        'btnUploadStaff
        '
        Me.btnUploadStaff.BackgroundImage = CType(resources.GetObject("btnUploadStaff.BackgroundImage"), System.Drawing.Image)
        Me.btnUploadStaff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUploadStaff.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUploadStaff.Location = New System.Drawing.Point(236, 478)
        Me.btnUploadStaff.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUploadStaff.Name = "btnUploadStaff"
        Me.btnUploadStaff.Size = New System.Drawing.Size(247, 28)
        Me.btnUploadStaff.TabIndex = 60
        Me.btnUploadStaff.Text = "Upload Leave/ Attendance"
        Me.btnUploadStaff.UseVisualStyleBackColor = True
        '
        'RdbLeave_Staff
        '
        Me.RdbLeave_Staff.AutoSize = True
        Me.RdbLeave_Staff.Location = New System.Drawing.Point(611, 22)
        Me.RdbLeave_Staff.Margin = New System.Windows.Forms.Padding(4)
        Me.RdbLeave_Staff.Name = "RdbLeave_Staff"
        Me.RdbLeave_Staff.Size = New System.Drawing.Size(68, 21)
        Me.RdbLeave_Staff.TabIndex = 59
        Me.RdbLeave_Staff.TabStop = True
        Me.RdbLeave_Staff.Text = "Leave"
        Me.RdbLeave_Staff.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(952, 478)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(192, 28)
        Me.Button1.TabIndex = 57
        Me.Button1.Text = "Done"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnSaveStaff
        '
        Me.btnSaveStaff.BackgroundImage = CType(resources.GetObject("btnSaveStaff.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveStaff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveStaff.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveStaff.Location = New System.Drawing.Point(4, 478)
        Me.btnSaveStaff.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSaveStaff.Name = "btnSaveStaff"
        Me.btnSaveStaff.Size = New System.Drawing.Size(224, 28)
        Me.btnSaveStaff.TabIndex = 56
        Me.btnSaveStaff.Text = "Save Leave"
        Me.btnSaveStaff.UseVisualStyleBackColor = True
        '
        'chkSelectAll_Staff
        '
        Me.chkSelectAll_Staff.AutoSize = True
        Me.chkSelectAll_Staff.BackgroundImage = CType(resources.GetObject("chkSelectAll_Staff.BackgroundImage"), System.Drawing.Image)
        Me.chkSelectAll_Staff.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSelectAll_Staff.Location = New System.Drawing.Point(7, 21)
        Me.chkSelectAll_Staff.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSelectAll_Staff.Name = "chkSelectAll_Staff"
        Me.chkSelectAll_Staff.Size = New System.Drawing.Size(88, 21)
        Me.chkSelectAll_Staff.TabIndex = 55
        Me.chkSelectAll_Staff.Text = "Select All"
        Me.chkSelectAll_Staff.UseVisualStyleBackColor = True
        '
        'RdbAttendanceStaff
        '
        Me.RdbAttendanceStaff.AutoSize = True
        Me.RdbAttendanceStaff.Location = New System.Drawing.Point(692, 21)
        Me.RdbAttendanceStaff.Margin = New System.Windows.Forms.Padding(4)
        Me.RdbAttendanceStaff.Name = "RdbAttendanceStaff"
        Me.RdbAttendanceStaff.Size = New System.Drawing.Size(101, 21)
        Me.RdbAttendanceStaff.TabIndex = 58
        Me.RdbAttendanceStaff.TabStop = True
        Me.RdbAttendanceStaff.Text = "Attendance"
        Me.RdbAttendanceStaff.UseVisualStyleBackColor = True
        '
        'btnUpdateStaffInfo
        '
        Me.btnUpdateStaffInfo.BackgroundImage = CType(resources.GetObject("btnUpdateStaffInfo.BackgroundImage"), System.Drawing.Image)
        Me.btnUpdateStaffInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateStaffInfo.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateStaffInfo.Location = New System.Drawing.Point(985, 17)
        Me.btnUpdateStaffInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateStaffInfo.Name = "btnUpdateStaffInfo"
        Me.btnUpdateStaffInfo.Size = New System.Drawing.Size(192, 28)
        Me.btnUpdateStaffInfo.TabIndex = 53
        Me.btnUpdateStaffInfo.Text = "Update Staff Info"
        Me.btnUpdateStaffInfo.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(120, 22)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Transaction Date:"
        '
        'dtpTransDateStaff
        '
        Me.dtpTransDateStaff.Location = New System.Drawing.Point(275, 20)
        Me.dtpTransDateStaff.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpTransDateStaff.Name = "dtpTransDateStaff"
        Me.dtpTransDateStaff.Size = New System.Drawing.Size(265, 22)
        Me.dtpTransDateStaff.TabIndex = 49
        '
        'btnPrintStaff
        '
        Me.btnPrintStaff.BackgroundImage = CType(resources.GetObject("btnPrintStaff.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintStaff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintStaff.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintStaff.Location = New System.Drawing.Point(491, 478)
        Me.btnPrintStaff.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrintStaff.Name = "btnPrintStaff"
        Me.btnPrintStaff.Size = New System.Drawing.Size(224, 28)
        Me.btnPrintStaff.TabIndex = 48
        Me.btnPrintStaff.Text = "Print Leave Form"
        Me.btnPrintStaff.UseVisualStyleBackColor = True
        '
        'dgvLeave_Staff
        '
        Me.dgvLeave_Staff.AllowUserToAddRows = False
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle75.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeave_Staff.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle75
        Me.dgvLeave_Staff.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLeave_Staff.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ApproveStaff, Me.SavedStaff, Me.UploadedStaff, Me.PersalNoStaff, Me.FullnameStaff, Me.SurnameStaff, Me.IDNumberStaff, Me.LeaveTypeStaff, Me.DateStartStaff, Me.EndDateStaff, Me.DaysStaff, Me.creditsStaff})
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvLeave_Staff.DefaultCellStyle = DataGridViewCellStyle76
        Me.dgvLeave_Staff.Location = New System.Drawing.Point(4, 50)
        Me.dgvLeave_Staff.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvLeave_Staff.Name = "dgvLeave_Staff"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle77.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeave_Staff.RowHeadersDefaultCellStyle = DataGridViewCellStyle77
        Me.dgvLeave_Staff.RowTemplate.Height = 24
        Me.dgvLeave_Staff.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLeave_Staff.Size = New System.Drawing.Size(1323, 420)
        Me.dgvLeave_Staff.TabIndex = 46
        '
        'ApproveStaff
        '
        Me.ApproveStaff.FalseValue = ""
        Me.ApproveStaff.HeaderText = "Approve"
        Me.ApproveStaff.Name = "ApproveStaff"
        Me.ApproveStaff.Width = 50
        '
        'SavedStaff
        '
        Me.SavedStaff.HeaderText = "Saved"
        Me.SavedStaff.Name = "SavedStaff"
        Me.SavedStaff.ReadOnly = True
        Me.SavedStaff.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SavedStaff.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'UploadedStaff
        '
        Me.UploadedStaff.HeaderText = "Uploaded"
        Me.UploadedStaff.Name = "UploadedStaff"
        Me.UploadedStaff.ReadOnly = True
        '
        'PersalNoStaff
        '
        Me.PersalNoStaff.DataPropertyName = "PersalNumber"
        Me.PersalNoStaff.HeaderText = "Persal No"
        Me.PersalNoStaff.Name = "PersalNoStaff"
        Me.PersalNoStaff.ReadOnly = True
        '
        'FullnameStaff
        '
        Me.FullnameStaff.DataPropertyName = "Initials"
        Me.FullnameStaff.HeaderText = "Initial"
        Me.FullnameStaff.Name = "FullnameStaff"
        Me.FullnameStaff.ReadOnly = True
        Me.FullnameStaff.Width = 40
        '
        'SurnameStaff
        '
        Me.SurnameStaff.DataPropertyName = "SName"
        Me.SurnameStaff.HeaderText = "Surname"
        Me.SurnameStaff.Name = "SurnameStaff"
        Me.SurnameStaff.ReadOnly = True
        Me.SurnameStaff.Width = 120
        '
        'IDNumberStaff
        '
        Me.IDNumberStaff.DataPropertyName = "IDNumber"
        Me.IDNumberStaff.HeaderText = "ID Number"
        Me.IDNumberStaff.Name = "IDNumberStaff"
        Me.IDNumberStaff.ReadOnly = True
        '
        'LeaveTypeStaff
        '
        Me.LeaveTypeStaff.DataPropertyName = "LType"
        Me.LeaveTypeStaff.HeaderText = "Leave Type"
        Me.LeaveTypeStaff.Name = "LeaveTypeStaff"
        Me.LeaveTypeStaff.ReadOnly = True
        '
        'DateStartStaff
        '
        Me.DateStartStaff.DataPropertyName = "DateStart"
        Me.DateStartStaff.HeaderText = "Start Date"
        Me.DateStartStaff.Name = "DateStartStaff"
        Me.DateStartStaff.ReadOnly = True
        '
        'EndDateStaff
        '
        Me.EndDateStaff.DataPropertyName = "DateEnd"
        Me.EndDateStaff.HeaderText = "End Date"
        Me.EndDateStaff.Name = "EndDateStaff"
        '
        'DaysStaff
        '
        Me.DaysStaff.DataPropertyName = "LDays"
        Me.DaysStaff.HeaderText = "Day"
        Me.DaysStaff.Name = "DaysStaff"
        Me.DaysStaff.ReadOnly = True
        Me.DaysStaff.Width = 50
        '
        'creditsStaff
        '
        Me.creditsStaff.DataPropertyName = "Credits"
        Me.creditsStaff.HeaderText = "Credits"
        Me.creditsStaff.Name = "creditsStaff"
        Me.creditsStaff.ReadOnly = True
        Me.creditsStaff.Width = 50
        '
        'btnGo_Staff
        '
        Me.btnGo_Staff.BackgroundImage = CType(resources.GetObject("btnGo_Staff.BackgroundImage"), System.Drawing.Image)
        Me.btnGo_Staff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGo_Staff.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo_Staff.Location = New System.Drawing.Point(549, 17)
        Me.btnGo_Staff.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGo_Staff.Name = "btnGo_Staff"
        Me.btnGo_Staff.Size = New System.Drawing.Size(53, 28)
        Me.btnGo_Staff.TabIndex = 51
        Me.btnGo_Staff.Text = "Go"
        Me.btnGo_Staff.UseVisualStyleBackColor = True
        '
        'UploadedLeave
        '
        Me.UploadedLeave.BackgroundImage = CType(resources.GetObject("UploadedLeave.BackgroundImage"), System.Drawing.Image)
        Me.UploadedLeave.Controls.Add(Me.BtnReverse)
        Me.UploadedLeave.Controls.Add(Me.Button2)
        Me.UploadedLeave.Controls.Add(Me.Label10)
        Me.UploadedLeave.Controls.Add(Me.dtpEnddate)
        Me.UploadedLeave.Controls.Add(Me.Label9)
        Me.UploadedLeave.Controls.Add(Me.dtpStartdate)
        Me.UploadedLeave.Controls.Add(Me.BtnGo_Uploads)
        Me.UploadedLeave.Controls.Add(Me.dgvLeave_Uploaded)
        Me.UploadedLeave.Location = New System.Drawing.Point(4, 25)
        Me.UploadedLeave.Margin = New System.Windows.Forms.Padding(4)
        Me.UploadedLeave.Name = "UploadedLeave"
        Me.UploadedLeave.Padding = New System.Windows.Forms.Padding(4)
        Me.UploadedLeave.Size = New System.Drawing.Size(1444, 516)
        Me.UploadedLeave.TabIndex = 2
        Me.UploadedLeave.Text = "Uploaded Leaves"
        Me.UploadedLeave.UseVisualStyleBackColor = True
        '
        'BtnReverse
        '
        Me.BtnReverse.BackgroundImage = CType(resources.GetObject("BtnReverse.BackgroundImage"), System.Drawing.Image)
        Me.BtnReverse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReverse.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReverse.Location = New System.Drawing.Point(443, 18)
        Me.BtnReverse.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnReverse.Name = "BtnReverse"
        Me.BtnReverse.Size = New System.Drawing.Size(156, 28)
        Me.BtnReverse.TabIndex = 49
        Me.BtnReverse.Text = "Reverse Leave"
        Me.BtnReverse.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(607, 18)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 28)
        Me.Button2.TabIndex = 48
        Me.Button2.Text = "Done"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(20, 54)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 17)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "End Date:"
        '
        'dtpEnddate
        '
        Me.dtpEnddate.Location = New System.Drawing.Point(107, 54)
        Me.dtpEnddate.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpEnddate.Name = "dtpEnddate"
        Me.dtpEnddate.Size = New System.Drawing.Size(265, 22)
        Me.dtpEnddate.TabIndex = 46
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 21)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 17)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Start Date:"
        '
        'dtpStartdate
        '
        Me.dtpStartdate.Location = New System.Drawing.Point(107, 22)
        Me.dtpStartdate.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpStartdate.Name = "dtpStartdate"
        Me.dtpStartdate.Size = New System.Drawing.Size(265, 22)
        Me.dtpStartdate.TabIndex = 42
        Me.dtpStartdate.Value = New Date(2014, 1, 1, 0, 0, 0, 0)
        '
        'BtnGo_Uploads
        '
        Me.BtnGo_Uploads.BackColor = System.Drawing.Color.Transparent
        Me.BtnGo_Uploads.BackgroundImage = CType(resources.GetObject("BtnGo_Uploads.BackgroundImage"), System.Drawing.Image)
        Me.BtnGo_Uploads.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGo_Uploads.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGo_Uploads.Location = New System.Drawing.Point(381, 18)
        Me.BtnGo_Uploads.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnGo_Uploads.Name = "BtnGo_Uploads"
        Me.BtnGo_Uploads.Size = New System.Drawing.Size(53, 28)
        Me.BtnGo_Uploads.TabIndex = 44
        Me.BtnGo_Uploads.Text = "Go"
        Me.BtnGo_Uploads.UseVisualStyleBackColor = False
        '
        'dgvLeave_Uploaded
        '
        Me.dgvLeave_Uploaded.AllowUserToAddRows = False
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle82.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle82.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle82.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeave_Uploaded.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle82
        Me.dgvLeave_Uploaded.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLeave_Uploaded.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PersalNoUploaded, Me.IntialsUploaded, Me.SurnameUploaded, Me.LeaveTypeUploaded, Me.StartDateUploaded, Me.EnddateUploaded, Me.DaysUploaded, Me.BarcodeID})
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvLeave_Uploaded.DefaultCellStyle = DataGridViewCellStyle83
        Me.dgvLeave_Uploaded.Location = New System.Drawing.Point(4, 86)
        Me.dgvLeave_Uploaded.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvLeave_Uploaded.Name = "dgvLeave_Uploaded"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvLeave_Uploaded.RowHeadersDefaultCellStyle = DataGridViewCellStyle84
        Me.dgvLeave_Uploaded.RowTemplate.Height = 24
        Me.dgvLeave_Uploaded.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLeave_Uploaded.Size = New System.Drawing.Size(1429, 420)
        Me.dgvLeave_Uploaded.TabIndex = 33
        '
        'PersalNoUploaded
        '
        Me.PersalNoUploaded.DataPropertyName = "PersalNumber"
        Me.PersalNoUploaded.HeaderText = "Persal No"
        Me.PersalNoUploaded.Name = "PersalNoUploaded"
        Me.PersalNoUploaded.ReadOnly = True
        '
        'IntialsUploaded
        '
        Me.IntialsUploaded.DataPropertyName = "Initials"
        Me.IntialsUploaded.HeaderText = "Initial"
        Me.IntialsUploaded.Name = "IntialsUploaded"
        Me.IntialsUploaded.ReadOnly = True
        Me.IntialsUploaded.Width = 40
        '
        'SurnameUploaded
        '
        Me.SurnameUploaded.DataPropertyName = "SName"
        Me.SurnameUploaded.HeaderText = "Surname"
        Me.SurnameUploaded.Name = "SurnameUploaded"
        Me.SurnameUploaded.ReadOnly = True
        Me.SurnameUploaded.Width = 120
        '
        'LeaveTypeUploaded
        '
        Me.LeaveTypeUploaded.DataPropertyName = "LType"
        Me.LeaveTypeUploaded.HeaderText = "Leave Type"
        Me.LeaveTypeUploaded.Name = "LeaveTypeUploaded"
        Me.LeaveTypeUploaded.ReadOnly = True
        '
        'StartDateUploaded
        '
        Me.StartDateUploaded.DataPropertyName = "StartDate"
        Me.StartDateUploaded.HeaderText = "Start Date"
        Me.StartDateUploaded.Name = "StartDateUploaded"
        Me.StartDateUploaded.ReadOnly = True
        '
        'EnddateUploaded
        '
        Me.EnddateUploaded.DataPropertyName = "EndDate"
        Me.EnddateUploaded.HeaderText = "End Date"
        Me.EnddateUploaded.Name = "EnddateUploaded"
        Me.EnddateUploaded.ReadOnly = True
        '
        'DaysUploaded
        '
        Me.DaysUploaded.DataPropertyName = "LDays"
        Me.DaysUploaded.HeaderText = "Day"
        Me.DaysUploaded.Name = "DaysUploaded"
        Me.DaysUploaded.ReadOnly = True
        Me.DaysUploaded.Width = 50
        '
        'BarcodeID
        '
        Me.BarcodeID.DataPropertyName = "BarcodeID"
        Me.BarcodeID.HeaderText = "Barcode"
        Me.BarcodeID.Name = "BarcodeID"
        '
        'Movement
        '
        Me.Movement.BackgroundImage = CType(resources.GetObject("Movement.BackgroundImage"), System.Drawing.Image)
        Me.Movement.Controls.Add(Me.Dgv_Termination)
        Me.Movement.Controls.Add(Me.GroupBox1)
        Me.Movement.Location = New System.Drawing.Point(4, 25)
        Me.Movement.Margin = New System.Windows.Forms.Padding(4)
        Me.Movement.Name = "Movement"
        Me.Movement.Size = New System.Drawing.Size(1444, 516)
        Me.Movement.TabIndex = 3
        Me.Movement.Text = "Movement/Termination"
        Me.Movement.UseVisualStyleBackColor = True
        '
        'Dgv_Termination
        '
        Me.Dgv_Termination.AllowUserToAddRows = False
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Termination.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle79
        Me.Dgv_Termination.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Termination.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Persal_t, Me.SunameNames, Me.TerminationReason, Me.TerminationDate})
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_Termination.DefaultCellStyle = DataGridViewCellStyle80
        Me.Dgv_Termination.Location = New System.Drawing.Point(4, 240)
        Me.Dgv_Termination.Margin = New System.Windows.Forms.Padding(4)
        Me.Dgv_Termination.Name = "Dgv_Termination"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle81.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle81.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle81.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle81.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_Termination.RowHeadersDefaultCellStyle = DataGridViewCellStyle81
        Me.Dgv_Termination.RowTemplate.Height = 24
        Me.Dgv_Termination.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv_Termination.Size = New System.Drawing.Size(1433, 247)
        Me.Dgv_Termination.TabIndex = 40
        '
        'Persal_t
        '
        Me.Persal_t.DataPropertyName = "PersalNumber"
        Me.Persal_t.HeaderText = "Persal No"
        Me.Persal_t.Name = "Persal_t"
        Me.Persal_t.ReadOnly = True
        '
        'SunameNames
        '
        Me.SunameNames.DataPropertyName = "Educator"
        Me.SunameNames.HeaderText = "Names & Surname"
        Me.SunameNames.Name = "SunameNames"
        Me.SunameNames.ReadOnly = True
        Me.SunameNames.Width = 120
        '
        'TerminationReason
        '
        Me.TerminationReason.DataPropertyName = "Reason"
        Me.TerminationReason.HeaderText = "Reason"
        Me.TerminationReason.Name = "TerminationReason"
        Me.TerminationReason.ReadOnly = True
        '
        'TerminationDate
        '
        Me.TerminationDate.DataPropertyName = "TerminationDate"
        Me.TerminationDate.HeaderText = "Effective Date"
        Me.TerminationDate.Name = "TerminationDate"
        Me.TerminationDate.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.RdButtonStaff)
        Me.GroupBox1.Controls.Add(Me.RdButtonEducators)
        Me.GroupBox1.Controls.Add(Me.BtnPrintTermination)
        Me.GroupBox1.Controls.Add(Me.SaveTermination)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.dtpMovDate)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbEducators)
        Me.GroupBox1.Controls.Add(Me.btnDoneT)
        Me.GroupBox1.Controls.Add(Me.cmbReason)
        Me.GroupBox1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 20)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1433, 213)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Educators Movement/Termination of Service"
        '
        'RdButtonStaff
        '
        Me.RdButtonStaff.AutoSize = True
        Me.RdButtonStaff.Location = New System.Drawing.Point(143, 25)
        Me.RdButtonStaff.Margin = New System.Windows.Forms.Padding(4)
        Me.RdButtonStaff.Name = "RdButtonStaff"
        Me.RdButtonStaff.Size = New System.Drawing.Size(59, 21)
        Me.RdButtonStaff.TabIndex = 29
        Me.RdButtonStaff.TabStop = True
        Me.RdButtonStaff.Text = "Staff"
        Me.RdButtonStaff.UseVisualStyleBackColor = True
        '
        'RdButtonEducators
        '
        Me.RdButtonEducators.AutoSize = True
        Me.RdButtonEducators.Location = New System.Drawing.Point(17, 25)
        Me.RdButtonEducators.Margin = New System.Windows.Forms.Padding(4)
        Me.RdButtonEducators.Name = "RdButtonEducators"
        Me.RdButtonEducators.Size = New System.Drawing.Size(93, 21)
        Me.RdButtonEducators.TabIndex = 28
        Me.RdButtonEducators.TabStop = True
        Me.RdButtonEducators.Text = "Educators"
        Me.RdButtonEducators.UseVisualStyleBackColor = True
        '
        'BtnPrintTermination
        '
        Me.BtnPrintTermination.BackgroundImage = CType(resources.GetObject("BtnPrintTermination.BackgroundImage"), System.Drawing.Image)
        Me.BtnPrintTermination.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrintTermination.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintTermination.Location = New System.Drawing.Point(156, 156)
        Me.BtnPrintTermination.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnPrintTermination.Name = "BtnPrintTermination"
        Me.BtnPrintTermination.Size = New System.Drawing.Size(131, 28)
        Me.BtnPrintTermination.TabIndex = 27
        Me.BtnPrintTermination.Text = "Print notice"
        Me.BtnPrintTermination.UseVisualStyleBackColor = True
        '
        'SaveTermination
        '
        Me.SaveTermination.BackgroundImage = CType(resources.GetObject("SaveTermination.BackgroundImage"), System.Drawing.Image)
        Me.SaveTermination.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveTermination.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveTermination.Location = New System.Drawing.Point(17, 156)
        Me.SaveTermination.Margin = New System.Windows.Forms.Padding(4)
        Me.SaveTermination.Name = "SaveTermination"
        Me.SaveTermination.Size = New System.Drawing.Size(131, 28)
        Me.SaveTermination.TabIndex = 26
        Me.SaveTermination.Text = "Save/Process"
        Me.SaveTermination.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(13, 132)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 17)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Effective From:"
        '
        'dtpMovDate
        '
        Me.dtpMovDate.Location = New System.Drawing.Point(148, 124)
        Me.dtpMovDate.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpMovDate.Name = "dtpMovDate"
        Me.dtpMovDate.Size = New System.Drawing.Size(284, 23)
        Me.dtpMovDate.TabIndex = 24
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(13, 95)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 17)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Reason:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(13, 62)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Educator/Staff:"
        '
        'cmbEducators
        '
        Me.cmbEducators.FormattingEnabled = True
        Me.cmbEducators.Location = New System.Drawing.Point(148, 58)
        Me.cmbEducators.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbEducators.Name = "cmbEducators"
        Me.cmbEducators.Size = New System.Drawing.Size(491, 25)
        Me.cmbEducators.TabIndex = 19
        '
        'btnDoneT
        '
        Me.btnDoneT.BackgroundImage = CType(resources.GetObject("btnDoneT.BackgroundImage"), System.Drawing.Image)
        Me.btnDoneT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDoneT.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoneT.Location = New System.Drawing.Point(295, 156)
        Me.btnDoneT.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDoneT.Name = "btnDoneT"
        Me.btnDoneT.Size = New System.Drawing.Size(131, 28)
        Me.btnDoneT.TabIndex = 21
        Me.btnDoneT.Text = "Done"
        Me.btnDoneT.UseVisualStyleBackColor = True
        '
        'cmbReason
        '
        Me.cmbReason.FormattingEnabled = True
        Me.cmbReason.Items.AddRange(New Object() {"Transfer", "Resignation", "Death", "Dismissal", "Voluntary Pension", "Early Retirement", "Compulsory Retirement"})
        Me.cmbReason.Location = New System.Drawing.Point(148, 91)
        Me.cmbReason.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbReason.Name = "cmbReason"
        Me.cmbReason.Size = New System.Drawing.Size(377, 25)
        Me.cmbReason.TabIndex = 20
        '
        'Educator_staff_Attendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1360, 569)
        Me.Controls.Add(Me.TbEducator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Educator_staff_Attendance"
        Me.Text = "Educators and Staff Leave Management "
        Me.TbEducator.ResumeLayout(False)
        Me.TbEducators.ResumeLayout(False)
        Me.TbEducators.PerformLayout()
        CType(Me.dgvLeave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbStaff.ResumeLayout(False)
        Me.TbStaff.PerformLayout()
        CType(Me.dgvLeave_Staff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UploadedLeave.ResumeLayout(False)
        Me.UploadedLeave.PerformLayout()
        CType(Me.dgvLeave_Uploaded, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Movement.ResumeLayout(False)
        CType(Me.Dgv_Termination, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
