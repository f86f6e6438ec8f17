Partial Class LTSM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LTSM))
        Me.ctLTSM = New System.Windows.Forms.TabControl()
        Me.tpSystemSetup = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnVerify = New System.Windows.Forms.Button()
        Me.cmbYear = New System.Windows.Forms.ComboBox()
        Me.dgvFinancialYear = New System.Windows.Forms.DataGridView()
        Me.Column49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STationerDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GradeRTB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GradeRST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Special_Budget = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCatalogPath = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pgUploads = New System.Windows.Forms.ProgressBar()
        Me.Stats = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.dgvInventory = New System.Windows.Forms.DataGridView()
        Me.MaterialID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISBNNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TInvent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Books = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Available = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Loan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Returns = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WriteOffs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Learners = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StationeryOrder = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbStationeryType = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmbOrderTypeSt = New System.Windows.Forms.ComboBox()
        Me.btnPrintStationeryOrder = New System.Windows.Forms.Button()
        Me.btnUploadStationeryOrder = New System.Windows.Forms.Button()
        Me.btnExportStationery = New System.Windows.Forms.Button()
        Me.btnSavStationeryOrder = New System.Windows.Forms.Button()
        Me.btnDeleteStationery = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbStatYear = New System.Windows.Forms.ComboBox()
        Me.dgvOrderStationer = New System.Windows.Forms.DataGridView()
        Me.STOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaioneryDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LearnerInfo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BQTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvStationer = New System.Windows.Forms.DataGridView()
        Me.StationeryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBookOrder = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.BtnTransferBalance = New System.Windows.Forms.Button()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtISBN = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cmbTypeOfOrder = New System.Windows.Forms.ComboBox()
        Me.btnPrintOrders = New System.Windows.Forms.Button()
        Me.btnUploadOrder = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cmbOrderGrade = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbOrderYear = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbOrderType = New System.Windows.Forms.ComboBox()
        Me.btnExportOrder = New System.Windows.Forms.Button()
        Me.btnValidateOrder = New System.Windows.Forms.Button()
        Me.btnDeleteOrder = New System.Windows.Forms.Button()
        Me.dgvGenerateOrder = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBookDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISBN_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LearnerNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BookQTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvTextBookList = New System.Windows.Forms.DataGridView()
        Me.RefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISBN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subjects = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Author = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Publisher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Uprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dgvGenerateOrderSup = New System.Windows.Forms.DataGridView()
        Me.SupRefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupMaterialDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupISBN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupPublisher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupQTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSupplementaryList = New System.Windows.Forms.DataGridView()
        Me.RefNoSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDescSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISBNSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PublisherSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResourceType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Language = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UPriceSup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnTransferSup = New System.Windows.Forms.Button()
        Me.btnGoSup = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtISBNSup = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbOrderTypeSup = New System.Windows.Forms.ComboBox()
        Me.btnPrintOrderSup = New System.Windows.Forms.Button()
        Me.btnUploadOrderSup = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbOrderYearSup = New System.Windows.Forms.ComboBox()
        Me.btnExportOrderSup = New System.Windows.Forms.Button()
        Me.btnSaveOrderSup = New System.Windows.Forms.Button()
        Me.btnDeleteOrderSup = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblSchoolInfo = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.MyDataSet = New SAMSCheckToolTORBETIX.MYDataSet()
        Me.ctLTSM.SuspendLayout()
        Me.tpSystemSetup.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dgvFinancialYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stats.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dgvInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StationeryOrder.SuspendLayout()
        CType(Me.dgvOrderStationer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStationer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBookOrder.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.dgvGenerateOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTextBookList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgvGenerateOrderSup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSupplementaryList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ctLTSM
        '
        Me.ctLTSM.Controls.Add(Me.tpSystemSetup)
        Me.ctLTSM.Controls.Add(Me.Stats)
        Me.ctLTSM.Controls.Add(Me.StationeryOrder)
        Me.ctLTSM.Controls.Add(Me.TextBookOrder)
        Me.ctLTSM.Controls.Add(Me.TabPage1)
        Me.ctLTSM.Location = New System.Drawing.Point(12, 31)
        Me.ctLTSM.Name = "ctLTSM"
        Me.ctLTSM.SelectedIndex = 0
        Me.ctLTSM.Size = New System.Drawing.Size(1397, 682)
        Me.ctLTSM.TabIndex = 9
        '
        'tpSystemSetup
        '
        Me.tpSystemSetup.BackgroundImage = CType(resources.GetObject("tpSystemSetup.BackgroundImage"), System.Drawing.Image)
        Me.tpSystemSetup.Controls.Add(Me.GroupBox8)
        Me.tpSystemSetup.Location = New System.Drawing.Point(4, 23)
        Me.tpSystemSetup.Name = "tpSystemSetup"
        Me.tpSystemSetup.Size = New System.Drawing.Size(1389, 655)
        Me.tpSystemSetup.TabIndex = 7
        Me.tpSystemSetup.Text = "System Setup"
        Me.tpSystemSetup.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackgroundImage = CType(resources.GetObject("GroupBox8.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox8.Controls.Add(Me.cmbYear)
        Me.GroupBox8.Controls.Add(Me.dgvFinancialYear)
        Me.GroupBox8.Controls.Add(Me.txtCatalogPath)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.pgUploads)
        Me.GroupBox8.Controls.Add(Me.btnVerify)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1266, 638)
        Me.GroupBox8.TabIndex = 12
        Me.GroupBox8.TabStop = False
        '
        'cmbYear
        '
        Me.cmbYear.Enabled = False
        Me.cmbYear.FormattingEnabled = True
        Me.cmbYear.Items.AddRange(New Object() {"2020", "2021", "2022", "2023"})
        Me.cmbYear.Location = New System.Drawing.Point(18, 44)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(143, 22)
        Me.cmbYear.TabIndex = 17
        Me.cmbYear.Text = " == Select Year == "
        '
        'dgvFinancialYear
        '
        Me.dgvFinancialYear.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFinancialYear.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column49, Me.Column52, Me.Column50, Me.STationerDB, Me.GradeRTB, Me.GradeRST, Me.Special_Budget})
        Me.dgvFinancialYear.Location = New System.Drawing.Point(18, 139)
        Me.dgvFinancialYear.Name = "dgvFinancialYear"
        Me.dgvFinancialYear.ReadOnly = True
        Me.dgvFinancialYear.RowTemplate.Height = 24
        Me.dgvFinancialYear.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvFinancialYear.Size = New System.Drawing.Size(931, 110)
        Me.dgvFinancialYear.TabIndex = 16
        '
        'Column49
        '
        Me.Column49.DataPropertyName = "FYear"
        Me.Column49.HeaderText = "Year"
        Me.Column49.Name = "Column49"
        Me.Column49.ReadOnly = True
        '
        'Column52
        '
        Me.Column52.DataPropertyName = "DateOpened"
        Me.Column52.HeaderText = "Open Date"
        Me.Column52.Name = "Column52"
        Me.Column52.ReadOnly = True
        Me.Column52.Width = 140
        '
        'Column50
        '
        Me.Column50.DataPropertyName = "CurrentBudget"
        Me.Column50.HeaderText = "Text Book Budget"
        Me.Column50.Name = "Column50"
        Me.Column50.ReadOnly = True
        Me.Column50.Width = 130
        '
        'STationerDB
        '
        Me.STationerDB.DataPropertyName = "StationeryBudget"
        Me.STationerDB.HeaderText = "Stationery Budget"
        Me.STationerDB.Name = "STationerDB"
        Me.STationerDB.ReadOnly = True
        Me.STationerDB.Width = 150
        '
        'GradeRTB
        '
        Me.GradeRTB.DataPropertyName = "GradeRTextBook"
        Me.GradeRTB.HeaderText = "Grade R Text Book"
        Me.GradeRTB.Name = "GradeRTB"
        Me.GradeRTB.ReadOnly = True
        Me.GradeRTB.Width = 130
        '
        'GradeRST
        '
        Me.GradeRST.DataPropertyName = "GradeRStationery"
        Me.GradeRST.HeaderText = "Grade R Stationery"
        Me.GradeRST.Name = "GradeRST"
        Me.GradeRST.ReadOnly = True
        Me.GradeRST.Width = 130
        '
        'Special_Budget
        '
        Me.Special_Budget.DataPropertyName = "SpecialSupp"
        Me.Special_Budget.HeaderText = "Special Budget"
        Me.Special_Budget.Name = "Special_Budget"
        Me.Special_Budget.ReadOnly = True
        Me.Special_Budget.Width = 150
        '
        'txtCatalogPath
        '
        Me.txtCatalogPath.Enabled = False
        Me.txtCatalogPath.Location = New System.Drawing.Point(18, 75)
        Me.txtCatalogPath.Name = "txtCatalogPath"
        Me.txtCatalogPath.ReadOnly = True
        Me.txtCatalogPath.Size = New System.Drawing.Size(1161, 20)
        Me.txtCatalogPath.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(15, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 14)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Upload Catalog and LTSM Budget:"
        '
        'pgUploads
        '
        Me.pgUploads.Location = New System.Drawing.Point(18, 102)
        Me.pgUploads.Name = "pgUploads"
        Me.pgUploads.Size = New System.Drawing.Size(1161, 25)
        Me.pgUploads.TabIndex = 10
        '
        'btnVerify
        '
        Me.btnVerify.Location = New System.Drawing.Point(1185, 73)
        Me.btnVerify.Name = "btnVerify"
        Me.btnVerify.Size = New System.Drawing.Size(75, 23)
        Me.btnVerify.TabIndex = 11
        Me.btnVerify.Text = "Verify"
        Me.btnVerify.UseVisualStyleBackColor = True
        '
        'Stats
        '
        Me.Stats.BackgroundImage = CType(resources.GetObject("Stats.BackgroundImage"), System.Drawing.Image)
        Me.Stats.Controls.Add(Me.GroupBox6)
        Me.Stats.Location = New System.Drawing.Point(4, 23)
        Me.Stats.Name = "Stats"
        Me.Stats.Size = New System.Drawing.Size(1389, 655)
        Me.Stats.TabIndex = 3
        Me.Stats.Text = "Material Inventory"
        Me.Stats.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.Controls.Add(Me.dgvInventory)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1373, 663)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'dgvInventory
        '
        Me.dgvInventory.AllowUserToAddRows = False
        Me.dgvInventory.AllowUserToDeleteRows = False
        Me.dgvInventory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInventory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MaterialID, Me.MaterialDescription, Me.ISBNNo, Me.TInvent, Me.Books, Me.Available, Me.Loan, Me.Returns, Me.WriteOffs, Me.Learners, Me.BPrice})
        Me.dgvInventory.Location = New System.Drawing.Point(2, 22)
        Me.dgvInventory.Name = "dgvInventory"
        Me.dgvInventory.RowTemplate.Height = 24
        Me.dgvInventory.Size = New System.Drawing.Size(1362, 587)
        Me.dgvInventory.TabIndex = 1
        '
        'MaterialID
        '
        Me.MaterialID.DataPropertyName = "ItemID"
        Me.MaterialID.HeaderText = "Ref No"
        Me.MaterialID.Name = "MaterialID"
        Me.MaterialID.Width = 60
        '
        'MaterialDescription
        '
        Me.MaterialDescription.DataPropertyName = "Item"
        Me.MaterialDescription.HeaderText = "Material Description"
        Me.MaterialDescription.Name = "MaterialDescription"
        Me.MaterialDescription.Width = 220
        '
        'ISBNNo
        '
        Me.ISBNNo.DataPropertyName = "ISBN"
        Me.ISBNNo.HeaderText = "ISBN"
        Me.ISBNNo.Name = "ISBNNo"
        '
        'TInvent
        '
        Me.TInvent.DataPropertyName = "MIQTY"
        Me.TInvent.HeaderText = "Total Inventory"
        Me.TInvent.Name = "TInvent"
        Me.TInvent.Width = 75
        '
        'Books
        '
        Me.Books.DataPropertyName = "Books"
        Me.Books.HeaderText = "Books"
        Me.Books.Name = "Books"
        Me.Books.Width = 75
        '
        'Available
        '
        Me.Available.DataPropertyName = "Avail"
        Me.Available.HeaderText = "Available"
        Me.Available.Name = "Available"
        Me.Available.Width = 75
        '
        'Loan
        '
        Me.Loan.DataPropertyName = "Loan"
        Me.Loan.HeaderText = "Loans"
        Me.Loan.Name = "Loan"
        Me.Loan.Width = 75
        '
        'Returns
        '
        Me.Returns.DataPropertyName = "Returns"
        Me.Returns.HeaderText = "Returns"
        Me.Returns.Name = "Returns"
        Me.Returns.Width = 75
        '
        'WriteOffs
        '
        Me.WriteOffs.DataPropertyName = "WriteOff"
        Me.WriteOffs.HeaderText = "Write Offs"
        Me.WriteOffs.Name = "WriteOffs"
        Me.WriteOffs.Width = 75
        '
        'Learners
        '
        Me.Learners.DataPropertyName = "Learners"
        Me.Learners.HeaderText = "Learner No"
        Me.Learners.Name = "Learners"
        Me.Learners.Width = 75
        '
        'BPrice
        '
        Me.BPrice.DataPropertyName = "Price"
        Me.BPrice.HeaderText = "Price"
        Me.BPrice.Name = "BPrice"
        '
        'StationeryOrder
        '
        Me.StationeryOrder.BackgroundImage = CType(resources.GetObject("StationeryOrder.BackgroundImage"), System.Drawing.Image)
        Me.StationeryOrder.Controls.Add(Me.Label31)
        Me.StationeryOrder.Controls.Add(Me.cmbStationeryType)
        Me.StationeryOrder.Controls.Add(Me.Label25)
        Me.StationeryOrder.Controls.Add(Me.cmbOrderTypeSt)
        Me.StationeryOrder.Controls.Add(Me.btnPrintStationeryOrder)
        Me.StationeryOrder.Controls.Add(Me.btnUploadStationeryOrder)
        Me.StationeryOrder.Controls.Add(Me.btnExportStationery)
        Me.StationeryOrder.Controls.Add(Me.btnSavStationeryOrder)
        Me.StationeryOrder.Controls.Add(Me.btnDeleteStationery)
        Me.StationeryOrder.Controls.Add(Me.Label20)
        Me.StationeryOrder.Controls.Add(Me.cmbStatYear)
        Me.StationeryOrder.Controls.Add(Me.dgvOrderStationer)
        Me.StationeryOrder.Controls.Add(Me.dgvStationer)
        Me.StationeryOrder.Location = New System.Drawing.Point(4, 23)
        Me.StationeryOrder.Name = "StationeryOrder"
        Me.StationeryOrder.Size = New System.Drawing.Size(1389, 655)
        Me.StationeryOrder.TabIndex = 8
        Me.StationeryOrder.Text = "Generate Order Stationery"
        Me.StationeryOrder.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Image = CType(resources.GetObject("Label31.Image"), System.Drawing.Image)
        Me.Label31.Location = New System.Drawing.Point(325, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 14)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "Type :"
        '
        'cmbStationeryType
        '
        Me.cmbStationeryType.FormattingEnabled = True
        Me.cmbStationeryType.Items.AddRange(New Object() {"== All Stationery Type ==", "Pack", "Supplementary"})
        Me.cmbStationeryType.Location = New System.Drawing.Point(379, 10)
        Me.cmbStationeryType.Name = "cmbStationeryType"
        Me.cmbStationeryType.Size = New System.Drawing.Size(212, 22)
        Me.cmbStationeryType.TabIndex = 36
        Me.cmbStationeryType.Text = " == Select Stationery Type == "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Image = CType(resources.GetObject("Label25.Image"), System.Drawing.Image)
        Me.Label25.Location = New System.Drawing.Point(606, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 14)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "Order Type :"
        '
        'cmbOrderTypeSt
        '
        Me.cmbOrderTypeSt.FormattingEnabled = True
        Me.cmbOrderTypeSt.Items.AddRange(New Object() {"Other Grades", "Grade R"})
        Me.cmbOrderTypeSt.Location = New System.Drawing.Point(705, 10)
        Me.cmbOrderTypeSt.Name = "cmbOrderTypeSt"
        Me.cmbOrderTypeSt.Size = New System.Drawing.Size(187, 22)
        Me.cmbOrderTypeSt.TabIndex = 34
        Me.cmbOrderTypeSt.Text = " == Select Type == "
        '
        'btnPrintStationeryOrder
        '
        Me.btnPrintStationeryOrder.BackColor = System.Drawing.Color.LightGray
        Me.btnPrintStationeryOrder.BackgroundImage = CType(resources.GetObject("btnPrintStationeryOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintStationeryOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintStationeryOrder.Location = New System.Drawing.Point(812, 604)
        Me.btnPrintStationeryOrder.Name = "btnPrintStationeryOrder"
        Me.btnPrintStationeryOrder.Size = New System.Drawing.Size(150, 25)
        Me.btnPrintStationeryOrder.TabIndex = 33
        Me.btnPrintStationeryOrder.Text = "Print Order"
        Me.btnPrintStationeryOrder.UseVisualStyleBackColor = False
        '
        'btnUploadStationeryOrder
        '
        Me.btnUploadStationeryOrder.BackColor = System.Drawing.Color.LightGray
        Me.btnUploadStationeryOrder.BackgroundImage = CType(resources.GetObject("btnUploadStationeryOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnUploadStationeryOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUploadStationeryOrder.Location = New System.Drawing.Point(656, 604)
        Me.btnUploadStationeryOrder.Name = "btnUploadStationeryOrder"
        Me.btnUploadStationeryOrder.Size = New System.Drawing.Size(150, 25)
        Me.btnUploadStationeryOrder.TabIndex = 32
        Me.btnUploadStationeryOrder.Text = "Upload Order"
        Me.btnUploadStationeryOrder.UseVisualStyleBackColor = False
        '
        'btnExportStationery
        '
        Me.btnExportStationery.BackColor = System.Drawing.Color.LightGray
        Me.btnExportStationery.BackgroundImage = CType(resources.GetObject("btnExportStationery.BackgroundImage"), System.Drawing.Image)
        Me.btnExportStationery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportStationery.Location = New System.Drawing.Point(968, 604)
        Me.btnExportStationery.Name = "btnExportStationery"
        Me.btnExportStationery.Size = New System.Drawing.Size(150, 25)
        Me.btnExportStationery.TabIndex = 31
        Me.btnExportStationery.Text = "Export To Excel"
        Me.btnExportStationery.UseVisualStyleBackColor = False
        '
        'btnSavStationeryOrder
        '
        Me.btnSavStationeryOrder.BackColor = System.Drawing.Color.LightGray
        Me.btnSavStationeryOrder.BackgroundImage = CType(resources.GetObject("btnSavStationeryOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnSavStationeryOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSavStationeryOrder.Location = New System.Drawing.Point(500, 604)
        Me.btnSavStationeryOrder.Name = "btnSavStationeryOrder"
        Me.btnSavStationeryOrder.Size = New System.Drawing.Size(150, 25)
        Me.btnSavStationeryOrder.TabIndex = 30
        Me.btnSavStationeryOrder.Text = "Save Order"
        Me.btnSavStationeryOrder.UseVisualStyleBackColor = False
        '
        'btnDeleteStationery
        '
        Me.btnDeleteStationery.BackColor = System.Drawing.Color.LightGray
        Me.btnDeleteStationery.BackgroundImage = CType(resources.GetObject("btnDeleteStationery.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteStationery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteStationery.Location = New System.Drawing.Point(1124, 604)
        Me.btnDeleteStationery.Name = "btnDeleteStationery"
        Me.btnDeleteStationery.Size = New System.Drawing.Size(150, 25)
        Me.btnDeleteStationery.TabIndex = 29
        Me.btnDeleteStationery.Text = "Delete Selected Item"
        Me.btnDeleteStationery.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.Location = New System.Drawing.Point(48, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 14)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Order Year :"
        '
        'cmbStatYear
        '
        Me.cmbStatYear.FormattingEnabled = True
        Me.cmbStatYear.Location = New System.Drawing.Point(147, 10)
        Me.cmbStatYear.Name = "cmbStatYear"
        Me.cmbStatYear.Size = New System.Drawing.Size(143, 22)
        Me.cmbStatYear.TabIndex = 27
        Me.cmbStatYear.Text = " == Select Year == "
        '
        'dgvOrderStationer
        '
        Me.dgvOrderStationer.AllowUserToAddRows = False
        Me.dgvOrderStationer.AllowUserToDeleteRows = False
        Me.dgvOrderStationer.AllowUserToOrderColumns = True
        Me.dgvOrderStationer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOrderStationer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.STOrderID, Me.StaioneryDesc, Me.LearnerInfo, Me.BQTY, Me.PriceUnit, Me.BTotal})
        Me.dgvOrderStationer.Enabled = False
        Me.dgvOrderStationer.Location = New System.Drawing.Point(543, 38)
        Me.dgvOrderStationer.Name = "dgvOrderStationer"
        Me.dgvOrderStationer.RowTemplate.Height = 24
        Me.dgvOrderStationer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvOrderStationer.Size = New System.Drawing.Size(830, 558)
        Me.dgvOrderStationer.TabIndex = 4
        '
        'STOrderID
        '
        Me.STOrderID.DataPropertyName = "StationeryID"
        Me.STOrderID.HeaderText = "Ref No"
        Me.STOrderID.Name = "STOrderID"
        Me.STOrderID.ReadOnly = True
        Me.STOrderID.Width = 75
        '
        'StaioneryDesc
        '
        Me.StaioneryDesc.DataPropertyName = "Description"
        Me.StaioneryDesc.HeaderText = "Material Desc"
        Me.StaioneryDesc.Name = "StaioneryDesc"
        Me.StaioneryDesc.ReadOnly = True
        Me.StaioneryDesc.Width = 350
        '
        'LearnerInfo
        '
        Me.LearnerInfo.DataPropertyName = "LearnerNo"
        Me.LearnerInfo.HeaderText = "Learners"
        Me.LearnerInfo.Name = "LearnerInfo"
        Me.LearnerInfo.ReadOnly = True
        Me.LearnerInfo.Width = 75
        '
        'BQTY
        '
        Me.BQTY.DataPropertyName = "QTY"
        Me.BQTY.HeaderText = "QTY"
        Me.BQTY.MaxInputLength = 4
        Me.BQTY.Name = "BQTY"
        Me.BQTY.Width = 75
        '
        'PriceUnit
        '
        Me.PriceUnit.DataPropertyName = "UnitPrice"
        Me.PriceUnit.HeaderText = "Price (R)"
        Me.PriceUnit.Name = "PriceUnit"
        Me.PriceUnit.ReadOnly = True
        '
        'BTotal
        '
        Me.BTotal.DataPropertyName = "TotalPrice"
        Me.BTotal.HeaderText = "Total (R)"
        Me.BTotal.Name = "BTotal"
        Me.BTotal.ReadOnly = True
        Me.BTotal.Width = 110
        '
        'dgvStationer
        '
        Me.dgvStationer.AllowUserToAddRows = False
        Me.dgvStationer.AllowUserToDeleteRows = False
        Me.dgvStationer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStationer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StationeryID, Me.Description, Me.UnitPrice})
        Me.dgvStationer.Enabled = False
        Me.dgvStationer.Location = New System.Drawing.Point(8, 40)
        Me.dgvStationer.Name = "dgvStationer"
        Me.dgvStationer.ReadOnly = True
        Me.dgvStationer.RowTemplate.Height = 24
        Me.dgvStationer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvStationer.Size = New System.Drawing.Size(529, 558)
        Me.dgvStationer.TabIndex = 3
        '
        'StationeryID
        '
        Me.StationeryID.DataPropertyName = "StationeryID"
        Me.StationeryID.HeaderText = "Ref No"
        Me.StationeryID.Name = "StationeryID"
        Me.StationeryID.ReadOnly = True
        Me.StationeryID.Width = 75
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        Me.Description.Width = 200
        '
        'UnitPrice
        '
        Me.UnitPrice.DataPropertyName = "UnitPrice"
        Me.UnitPrice.HeaderText = "Unit Price (R)"
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.ReadOnly = True
        Me.UnitPrice.Width = 115
        '
        'TextBookOrder
        '
        Me.TextBookOrder.Controls.Add(Me.GroupBox7)
        Me.TextBookOrder.Location = New System.Drawing.Point(4, 23)
        Me.TextBookOrder.Name = "TextBookOrder"
        Me.TextBookOrder.Size = New System.Drawing.Size(1389, 655)
        Me.TextBookOrder.TabIndex = 6
        Me.TextBookOrder.Text = "Generate Order Textbooks"
        Me.TextBookOrder.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackgroundImage = CType(resources.GetObject("GroupBox7.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox7.Controls.Add(Me.BtnTransferBalance)
        Me.GroupBox7.Controls.Add(Me.btnGo)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.txtISBN)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.cmbTypeOfOrder)
        Me.GroupBox7.Controls.Add(Me.btnPrintOrders)
        Me.GroupBox7.Controls.Add(Me.btnUploadOrder)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.cmbOrderGrade)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.cmbOrderYear)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.cmbOrderType)
        Me.GroupBox7.Controls.Add(Me.btnExportOrder)
        Me.GroupBox7.Controls.Add(Me.btnValidateOrder)
        Me.GroupBox7.Controls.Add(Me.btnDeleteOrder)
        Me.GroupBox7.Controls.Add(Me.dgvGenerateOrder)
        Me.GroupBox7.Controls.Add(Me.dgvTextBookList)
        Me.GroupBox7.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1386, 657)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'BtnTransferBalance
        '
        Me.BtnTransferBalance.AutoEllipsis = True
        Me.BtnTransferBalance.BackColor = System.Drawing.Color.LightGray
        Me.BtnTransferBalance.BackgroundImage = CType(resources.GetObject("BtnTransferBalance.BackgroundImage"), System.Drawing.Image)
        Me.BtnTransferBalance.Enabled = False
        Me.BtnTransferBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTransferBalance.Location = New System.Drawing.Point(894, 601)
        Me.BtnTransferBalance.Name = "BtnTransferBalance"
        Me.BtnTransferBalance.Size = New System.Drawing.Size(176, 25)
        Me.BtnTransferBalance.TabIndex = 15
        Me.BtnTransferBalance.Text = "Transfer Balance "
        Me.BtnTransferBalance.UseVisualStyleBackColor = False
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(254, 15)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(45, 23)
        Me.btnGo.TabIndex = 33
        Me.btnGo.Text = "Go"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 17)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 14)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "ISBN :"
        '
        'txtISBN
        '
        Me.txtISBN.Location = New System.Drawing.Point(57, 14)
        Me.txtISBN.Name = "txtISBN"
        Me.txtISBN.Size = New System.Drawing.Size(190, 20)
        Me.txtISBN.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(1030, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 14)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Order Type :"
        '
        'cmbTypeOfOrder
        '
        Me.cmbTypeOfOrder.FormattingEnabled = True
        Me.cmbTypeOfOrder.Items.AddRange(New Object() {"Other Grades", "Grade R", "Curriculum extension"})
        Me.cmbTypeOfOrder.Location = New System.Drawing.Point(1120, 13)
        Me.cmbTypeOfOrder.Name = "cmbTypeOfOrder"
        Me.cmbTypeOfOrder.Size = New System.Drawing.Size(155, 22)
        Me.cmbTypeOfOrder.TabIndex = 29
        Me.cmbTypeOfOrder.Text = " == Select Type == "
        '
        'btnPrintOrders
        '
        Me.btnPrintOrders.BackColor = System.Drawing.Color.LightGray
        Me.btnPrintOrders.BackgroundImage = CType(resources.GetObject("btnPrintOrders.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintOrders.Enabled = False
        Me.btnPrintOrders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintOrders.Location = New System.Drawing.Point(453, 601)
        Me.btnPrintOrders.Name = "btnPrintOrders"
        Me.btnPrintOrders.Size = New System.Drawing.Size(176, 25)
        Me.btnPrintOrders.TabIndex = 28
        Me.btnPrintOrders.Text = "Print Order"
        Me.btnPrintOrders.UseVisualStyleBackColor = False
        '
        'btnUploadOrder
        '
        Me.btnUploadOrder.BackColor = System.Drawing.Color.LightGray
        Me.btnUploadOrder.BackgroundImage = CType(resources.GetObject("btnUploadOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnUploadOrder.Enabled = False
        Me.btnUploadOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUploadOrder.Location = New System.Drawing.Point(234, 601)
        Me.btnUploadOrder.Name = "btnUploadOrder"
        Me.btnUploadOrder.Size = New System.Drawing.Size(176, 25)
        Me.btnUploadOrder.TabIndex = 27
        Me.btnUploadOrder.Text = "Upload Order"
        Me.btnUploadOrder.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Image = CType(resources.GetObject("Label30.Image"), System.Drawing.Image)
        Me.Label30.Location = New System.Drawing.Point(804, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 14)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "Grade :"
        '
        'cmbOrderGrade
        '
        Me.cmbOrderGrade.Enabled = False
        Me.cmbOrderGrade.FormattingEnabled = True
        Me.cmbOrderGrade.Items.AddRange(New Object() {"All", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbOrderGrade.Location = New System.Drawing.Point(869, 13)
        Me.cmbOrderGrade.Name = "cmbOrderGrade"
        Me.cmbOrderGrade.Size = New System.Drawing.Size(152, 22)
        Me.cmbOrderGrade.TabIndex = 25
        Me.cmbOrderGrade.Text = " == Select Grade == "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Image = CType(resources.GetObject("Label28.Image"), System.Drawing.Image)
        Me.Label28.Location = New System.Drawing.Point(321, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 14)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "Order Year :"
        '
        'cmbOrderYear
        '
        Me.cmbOrderYear.FormattingEnabled = True
        Me.cmbOrderYear.Location = New System.Drawing.Point(420, 13)
        Me.cmbOrderYear.Name = "cmbOrderYear"
        Me.cmbOrderYear.Size = New System.Drawing.Size(143, 22)
        Me.cmbOrderYear.TabIndex = 23
        Me.cmbOrderYear.Text = " == Select Year == "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Image = CType(resources.GetObject("Label29.Image"), System.Drawing.Image)
        Me.Label29.Location = New System.Drawing.Point(590, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 14)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Type :"
        '
        'cmbOrderType
        '
        Me.cmbOrderType.Enabled = False
        Me.cmbOrderType.FormattingEnabled = True
        Me.cmbOrderType.Location = New System.Drawing.Point(640, 11)
        Me.cmbOrderType.Name = "cmbOrderType"
        Me.cmbOrderType.Size = New System.Drawing.Size(148, 22)
        Me.cmbOrderType.TabIndex = 21
        Me.cmbOrderType.Text = " == Select Type == "
        '
        'btnExportOrder
        '
        Me.btnExportOrder.BackColor = System.Drawing.Color.LightGray
        Me.btnExportOrder.BackgroundImage = CType(resources.GetObject("btnExportOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnExportOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportOrder.Location = New System.Drawing.Point(673, 600)
        Me.btnExportOrder.Name = "btnExportOrder"
        Me.btnExportOrder.Size = New System.Drawing.Size(176, 25)
        Me.btnExportOrder.TabIndex = 5
        Me.btnExportOrder.Text = "Export To Excel"
        Me.btnExportOrder.UseVisualStyleBackColor = False
        '
        'btnValidateOrder
        '
        Me.btnValidateOrder.BackColor = System.Drawing.Color.LightGray
        Me.btnValidateOrder.BackgroundImage = CType(resources.GetObject("btnValidateOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnValidateOrder.Enabled = False
        Me.btnValidateOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValidateOrder.Location = New System.Drawing.Point(7, 600)
        Me.btnValidateOrder.Name = "btnValidateOrder"
        Me.btnValidateOrder.Size = New System.Drawing.Size(176, 25)
        Me.btnValidateOrder.TabIndex = 4
        Me.btnValidateOrder.Text = "Save Order"
        Me.btnValidateOrder.UseVisualStyleBackColor = False
        '
        'btnDeleteOrder
        '
        Me.btnDeleteOrder.BackColor = System.Drawing.Color.LightGray
        Me.btnDeleteOrder.BackgroundImage = CType(resources.GetObject("btnDeleteOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteOrder.Enabled = False
        Me.btnDeleteOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteOrder.Location = New System.Drawing.Point(1148, 599)
        Me.btnDeleteOrder.Name = "btnDeleteOrder"
        Me.btnDeleteOrder.Size = New System.Drawing.Size(176, 25)
        Me.btnDeleteOrder.TabIndex = 3
        Me.btnDeleteOrder.Text = "Delete Selected Item"
        Me.btnDeleteOrder.UseVisualStyleBackColor = False
        '
        'dgvGenerateOrder
        '
        Me.dgvGenerateOrder.AllowUserToAddRows = False
        Me.dgvGenerateOrder.AllowUserToDeleteRows = False
        Me.dgvGenerateOrder.AllowUserToOrderColumns = True
        Me.dgvGenerateOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGenerateOrder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.MaType, Me.TextBookDesc, Me.ISBN_, Me.Subject, Me.LearnerNo, Me.BookQTY, Me.QTY, Me.Price, Me.Tprice})
        Me.dgvGenerateOrder.Location = New System.Drawing.Point(7, 293)
        Me.dgvGenerateOrder.Name = "dgvGenerateOrder"
        Me.dgvGenerateOrder.RowTemplate.Height = 24
        Me.dgvGenerateOrder.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvGenerateOrder.Size = New System.Drawing.Size(1373, 302)
        Me.dgvGenerateOrder.TabIndex = 2
        '
        'ID
        '
        Me.ID.DataPropertyName = "MaterialID"
        Me.ID.HeaderText = "Ref No"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 75
        '
        'MaType
        '
        Me.MaType.DataPropertyName = "MType"
        Me.MaType.HeaderText = "Type"
        Me.MaType.Name = "MaType"
        Me.MaType.Width = 90
        '
        'TextBookDesc
        '
        Me.TextBookDesc.DataPropertyName = "TextBookDesc"
        Me.TextBookDesc.HeaderText = "Material Desc"
        Me.TextBookDesc.Name = "TextBookDesc"
        Me.TextBookDesc.ReadOnly = True
        Me.TextBookDesc.Width = 350
        '
        'ISBN_
        '
        Me.ISBN_.DataPropertyName = "ISBN"
        Me.ISBN_.HeaderText = "ISBN"
        Me.ISBN_.Name = "ISBN_"
        Me.ISBN_.Width = 120
        '
        'Subject
        '
        Me.Subject.DataPropertyName = "Subject"
        Me.Subject.HeaderText = "Subject"
        Me.Subject.Name = "Subject"
        Me.Subject.Width = 120
        '
        'LearnerNo
        '
        Me.LearnerNo.DataPropertyName = "LearnerNo"
        Me.LearnerNo.HeaderText = "Learners"
        Me.LearnerNo.Name = "LearnerNo"
        Me.LearnerNo.ReadOnly = True
        Me.LearnerNo.Width = 75
        '
        'BookQTY
        '
        Me.BookQTY.DataPropertyName = "Available"
        Me.BookQTY.HeaderText = "Books"
        Me.BookQTY.Name = "BookQTY"
        Me.BookQTY.ReadOnly = True
        Me.BookQTY.Width = 75
        '
        'QTY
        '
        Me.QTY.DataPropertyName = "QTY"
        Me.QTY.HeaderText = "QTY"
        Me.QTY.MaxInputLength = 3
        Me.QTY.Name = "QTY"
        Me.QTY.Width = 75
        '
        'Price
        '
        Me.Price.DataPropertyName = "UnitPrice"
        Me.Price.HeaderText = "Price (R)"
        Me.Price.Name = "Price"
        Me.Price.ReadOnly = True
        '
        'Tprice
        '
        Me.Tprice.DataPropertyName = "TPrice"
        Me.Tprice.HeaderText = "Total (R)"
        Me.Tprice.Name = "Tprice"
        Me.Tprice.ReadOnly = True
        '
        'dgvTextBookList
        '
        Me.dgvTextBookList.AllowUserToAddRows = False
        Me.dgvTextBookList.AllowUserToDeleteRows = False
        Me.dgvTextBookList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTextBookList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefNo, Me.MType, Me.MDesc, Me.ISBN, Me.Subjects, Me.Author, Me.Publisher, Me.Uprice})
        Me.dgvTextBookList.Enabled = False
        Me.dgvTextBookList.Location = New System.Drawing.Point(7, 39)
        Me.dgvTextBookList.MultiSelect = False
        Me.dgvTextBookList.Name = "dgvTextBookList"
        Me.dgvTextBookList.ReadOnly = True
        Me.dgvTextBookList.RowTemplate.Height = 24
        Me.dgvTextBookList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvTextBookList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTextBookList.Size = New System.Drawing.Size(1373, 248)
        Me.dgvTextBookList.TabIndex = 0
        '
        'RefNo
        '
        Me.RefNo.DataPropertyName = "MaterialID"
        Me.RefNo.HeaderText = "Ref No"
        Me.RefNo.Name = "RefNo"
        Me.RefNo.ReadOnly = True
        Me.RefNo.Width = 75
        '
        'MType
        '
        Me.MType.DataPropertyName = "MType"
        Me.MType.HeaderText = "Type"
        Me.MType.Name = "MType"
        Me.MType.ReadOnly = True
        '
        'MDesc
        '
        Me.MDesc.DataPropertyName = "MaterialDesc"
        Me.MDesc.HeaderText = "Material Desc"
        Me.MDesc.Name = "MDesc"
        Me.MDesc.ReadOnly = True
        Me.MDesc.Width = 350
        '
        'ISBN
        '
        Me.ISBN.DataPropertyName = "ISBN"
        Me.ISBN.HeaderText = "ISBN"
        Me.ISBN.Name = "ISBN"
        Me.ISBN.ReadOnly = True
        Me.ISBN.Width = 150
        '
        'Subjects
        '
        Me.Subjects.DataPropertyName = "Name"
        Me.Subjects.HeaderText = "Subject"
        Me.Subjects.Name = "Subjects"
        Me.Subjects.ReadOnly = True
        '
        'Author
        '
        Me.Author.DataPropertyName = "Author"
        Me.Author.HeaderText = "Author"
        Me.Author.Name = "Author"
        Me.Author.ReadOnly = True
        Me.Author.Width = 175
        '
        'Publisher
        '
        Me.Publisher.DataPropertyName = "Publisher"
        Me.Publisher.HeaderText = "Publisher"
        Me.Publisher.Name = "Publisher"
        Me.Publisher.ReadOnly = True
        Me.Publisher.Width = 175
        '
        'Uprice
        '
        Me.Uprice.DataPropertyName = "UnitPrice"
        Me.Uprice.HeaderText = "Unit Price (R)"
        Me.Uprice.Name = "Uprice"
        Me.Uprice.ReadOnly = True
        Me.Uprice.Width = 120
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = My.Resources.Resources.BGColor
        Me.TabPage1.Controls.Add(Me.dgvGenerateOrderSup)
        Me.TabPage1.Controls.Add(Me.dgvSupplementaryList)
        Me.TabPage1.Controls.Add(Me.btnTransferSup)
        Me.TabPage1.Controls.Add(Me.btnGoSup)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtISBNSup)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cmbOrderTypeSup)
        Me.TabPage1.Controls.Add(Me.btnPrintOrderSup)
        Me.TabPage1.Controls.Add(Me.btnUploadOrderSup)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.cmbOrderYearSup)
        Me.TabPage1.Controls.Add(Me.btnExportOrderSup)
        Me.TabPage1.Controls.Add(Me.btnSaveOrderSup)
        Me.TabPage1.Controls.Add(Me.btnDeleteOrderSup)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1389, 655)
        Me.TabPage1.TabIndex = 9
        Me.TabPage1.Text = "Generate Order Supplementary"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgvGenerateOrderSup
        '
        Me.dgvGenerateOrderSup.AllowUserToAddRows = False
        Me.dgvGenerateOrderSup.AllowUserToDeleteRows = False
        Me.dgvGenerateOrderSup.AllowUserToOrderColumns = True
        Me.dgvGenerateOrderSup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGenerateOrderSup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SupRefNo, Me.SupMaterialDesc, Me.SupISBN, Me.SupPublisher, Me.SupQTY, Me.SupPrice, Me.SupTotal})
        Me.dgvGenerateOrderSup.Location = New System.Drawing.Point(10, 301)
        Me.dgvGenerateOrderSup.Name = "dgvGenerateOrderSup"
        Me.dgvGenerateOrderSup.RowTemplate.Height = 24
        Me.dgvGenerateOrderSup.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvGenerateOrderSup.Size = New System.Drawing.Size(1371, 302)
        Me.dgvGenerateOrderSup.TabIndex = 54
        '
        'SupRefNo
        '
        Me.SupRefNo.DataPropertyName = "MaterialID"
        Me.SupRefNo.HeaderText = "Ref No"
        Me.SupRefNo.Name = "SupRefNo"
        Me.SupRefNo.ReadOnly = True
        Me.SupRefNo.Width = 75
        '
        'SupMaterialDesc
        '
        Me.SupMaterialDesc.DataPropertyName = "Material_Desc"
        Me.SupMaterialDesc.HeaderText = "Material Desc"
        Me.SupMaterialDesc.Name = "SupMaterialDesc"
        Me.SupMaterialDesc.ReadOnly = True
        Me.SupMaterialDesc.Width = 350
        '
        'SupISBN
        '
        Me.SupISBN.DataPropertyName = "ISBN"
        Me.SupISBN.HeaderText = "ISBN"
        Me.SupISBN.Name = "SupISBN"
        Me.SupISBN.Width = 120
        '
        'SupPublisher
        '
        Me.SupPublisher.DataPropertyName = "Publisher"
        Me.SupPublisher.HeaderText = "Publisher"
        Me.SupPublisher.Name = "SupPublisher"
        '
        'SupQTY
        '
        Me.SupQTY.DataPropertyName = "QTY"
        Me.SupQTY.HeaderText = "QTY"
        Me.SupQTY.MaxInputLength = 4
        Me.SupQTY.Name = "SupQTY"
        Me.SupQTY.Width = 75
        '
        'SupPrice
        '
        Me.SupPrice.DataPropertyName = "UnitPrice"
        Me.SupPrice.HeaderText = "Price (R)"
        Me.SupPrice.Name = "SupPrice"
        Me.SupPrice.ReadOnly = True
        Me.SupPrice.Width = 200
        '
        'SupTotal
        '
        Me.SupTotal.DataPropertyName = "TotalPrice"
        Me.SupTotal.HeaderText = "Total (R)"
        Me.SupTotal.Name = "SupTotal"
        Me.SupTotal.ReadOnly = True
        '
        'dgvSupplementaryList
        '
        Me.dgvSupplementaryList.AllowUserToAddRows = False
        Me.dgvSupplementaryList.AllowUserToDeleteRows = False
        Me.dgvSupplementaryList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSupplementaryList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefNoSup, Me.MDescSup, Me.ISBNSup, Me.PublisherSup, Me.Phase, Me.ResourceType, Me.Language, Me.UPriceSup})
        Me.dgvSupplementaryList.Enabled = False
        Me.dgvSupplementaryList.Location = New System.Drawing.Point(10, 46)
        Me.dgvSupplementaryList.MultiSelect = False
        Me.dgvSupplementaryList.Name = "dgvSupplementaryList"
        Me.dgvSupplementaryList.ReadOnly = True
        Me.dgvSupplementaryList.RowTemplate.Height = 24
        Me.dgvSupplementaryList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvSupplementaryList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSupplementaryList.Size = New System.Drawing.Size(1371, 248)
        Me.dgvSupplementaryList.TabIndex = 53
        '
        'RefNoSup
        '
        Me.RefNoSup.DataPropertyName = "MaterialID"
        Me.RefNoSup.HeaderText = "Ref No"
        Me.RefNoSup.Name = "RefNoSup"
        Me.RefNoSup.ReadOnly = True
        Me.RefNoSup.Width = 75
        '
        'MDescSup
        '
        Me.MDescSup.DataPropertyName = "Material_Desc"
        Me.MDescSup.HeaderText = "Material Desc"
        Me.MDescSup.Name = "MDescSup"
        Me.MDescSup.ReadOnly = True
        Me.MDescSup.Width = 350
        '
        'ISBNSup
        '
        Me.ISBNSup.DataPropertyName = "ISBN"
        Me.ISBNSup.HeaderText = "ISBN"
        Me.ISBNSup.Name = "ISBNSup"
        Me.ISBNSup.ReadOnly = True
        Me.ISBNSup.Width = 150
        '
        'PublisherSup
        '
        Me.PublisherSup.DataPropertyName = "Publisher"
        Me.PublisherSup.HeaderText = "Publisher"
        Me.PublisherSup.Name = "PublisherSup"
        Me.PublisherSup.ReadOnly = True
        Me.PublisherSup.Width = 175
        '
        'Phase
        '
        Me.Phase.DataPropertyName = "Phase"
        Me.Phase.HeaderText = "Phase"
        Me.Phase.Name = "Phase"
        Me.Phase.ReadOnly = True
        '
        'ResourceType
        '
        Me.ResourceType.DataPropertyName = "RType"
        Me.ResourceType.HeaderText = "Resource Type"
        Me.ResourceType.Name = "ResourceType"
        Me.ResourceType.ReadOnly = True
        '
        'Language
        '
        Me.Language.DataPropertyName = "Language"
        Me.Language.HeaderText = "Language"
        Me.Language.Name = "Language"
        Me.Language.ReadOnly = True
        '
        'UPriceSup
        '
        Me.UPriceSup.DataPropertyName = "UnitPrice"
        Me.UPriceSup.HeaderText = "Unit Price (R)"
        Me.UPriceSup.Name = "UPriceSup"
        Me.UPriceSup.ReadOnly = True
        Me.UPriceSup.Width = 120
        '
        'btnTransferSup
        '
        Me.btnTransferSup.AutoEllipsis = True
        Me.btnTransferSup.BackColor = System.Drawing.Color.LightGray
        Me.btnTransferSup.BackgroundImage = CType(resources.GetObject("btnTransferSup.BackgroundImage"), System.Drawing.Image)
        Me.btnTransferSup.Enabled = False
        Me.btnTransferSup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransferSup.Location = New System.Drawing.Point(895, 610)
        Me.btnTransferSup.Name = "btnTransferSup"
        Me.btnTransferSup.Size = New System.Drawing.Size(176, 25)
        Me.btnTransferSup.TabIndex = 39
        Me.btnTransferSup.Text = "Transfer Balance "
        Me.btnTransferSup.UseVisualStyleBackColor = False
        '
        'btnGoSup
        '
        Me.btnGoSup.Location = New System.Drawing.Point(255, 24)
        Me.btnGoSup.Name = "btnGoSup"
        Me.btnGoSup.Size = New System.Drawing.Size(45, 23)
        Me.btnGoSup.TabIndex = 52
        Me.btnGoSup.Text = "Go"
        Me.btnGoSup.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 14)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "ISBN :"
        '
        'txtISBNSup
        '
        Me.txtISBNSup.Location = New System.Drawing.Point(58, 23)
        Me.txtISBNSup.Name = "txtISBNSup"
        Me.txtISBNSup.Size = New System.Drawing.Size(190, 20)
        Me.txtISBNSup.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1031, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 14)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Order Type :"
        '
        'cmbOrderTypeSup
        '
        Me.cmbOrderTypeSup.FormattingEnabled = True
        Me.cmbOrderTypeSup.Items.AddRange(New Object() {"Other Grades", "Grade R", "Special Order"})
        Me.cmbOrderTypeSup.Location = New System.Drawing.Point(1121, 22)
        Me.cmbOrderTypeSup.Name = "cmbOrderTypeSup"
        Me.cmbOrderTypeSup.Size = New System.Drawing.Size(155, 22)
        Me.cmbOrderTypeSup.TabIndex = 48
        Me.cmbOrderTypeSup.Text = " == Select Type == "
        '
        'btnPrintOrderSup
        '
        Me.btnPrintOrderSup.BackColor = System.Drawing.Color.LightGray
        Me.btnPrintOrderSup.BackgroundImage = CType(resources.GetObject("btnPrintOrderSup.BackgroundImage"), System.Drawing.Image)
        Me.btnPrintOrderSup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintOrderSup.Location = New System.Drawing.Point(454, 610)
        Me.btnPrintOrderSup.Name = "btnPrintOrderSup"
        Me.btnPrintOrderSup.Size = New System.Drawing.Size(176, 25)
        Me.btnPrintOrderSup.TabIndex = 47
        Me.btnPrintOrderSup.Text = "Print Order"
        Me.btnPrintOrderSup.UseVisualStyleBackColor = False
        '
        'btnUploadOrderSup
        '
        Me.btnUploadOrderSup.BackColor = System.Drawing.Color.LightGray
        Me.btnUploadOrderSup.BackgroundImage = CType(resources.GetObject("btnUploadOrderSup.BackgroundImage"), System.Drawing.Image)
        Me.btnUploadOrderSup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUploadOrderSup.Location = New System.Drawing.Point(235, 610)
        Me.btnUploadOrderSup.Name = "btnUploadOrderSup"
        Me.btnUploadOrderSup.Size = New System.Drawing.Size(176, 25)
        Me.btnUploadOrderSup.TabIndex = 46
        Me.btnUploadOrderSup.Text = "Upload Order"
        Me.btnUploadOrderSup.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(322, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 14)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Order Year :"
        '
        'cmbOrderYearSup
        '
        Me.cmbOrderYearSup.FormattingEnabled = True
        Me.cmbOrderYearSup.Location = New System.Drawing.Point(421, 22)
        Me.cmbOrderYearSup.Name = "cmbOrderYearSup"
        Me.cmbOrderYearSup.Size = New System.Drawing.Size(143, 22)
        Me.cmbOrderYearSup.TabIndex = 42
        Me.cmbOrderYearSup.Text = " == Select Year == "
        '
        'btnExportOrderSup
        '
        Me.btnExportOrderSup.BackColor = System.Drawing.Color.LightGray
        Me.btnExportOrderSup.BackgroundImage = CType(resources.GetObject("btnExportOrderSup.BackgroundImage"), System.Drawing.Image)
        Me.btnExportOrderSup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportOrderSup.Location = New System.Drawing.Point(674, 609)
        Me.btnExportOrderSup.Name = "btnExportOrderSup"
        Me.btnExportOrderSup.Size = New System.Drawing.Size(176, 25)
        Me.btnExportOrderSup.TabIndex = 38
        Me.btnExportOrderSup.Text = "Export To Excel"
        Me.btnExportOrderSup.UseVisualStyleBackColor = False
        '
        'btnSaveOrderSup
        '
        Me.btnSaveOrderSup.BackColor = System.Drawing.Color.LightGray
        Me.btnSaveOrderSup.BackgroundImage = CType(resources.GetObject("btnSaveOrderSup.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveOrderSup.Enabled = False
        Me.btnSaveOrderSup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveOrderSup.Location = New System.Drawing.Point(8, 609)
        Me.btnSaveOrderSup.Name = "btnSaveOrderSup"
        Me.btnSaveOrderSup.Size = New System.Drawing.Size(176, 25)
        Me.btnSaveOrderSup.TabIndex = 37
        Me.btnSaveOrderSup.Text = "Save Order"
        Me.btnSaveOrderSup.UseVisualStyleBackColor = False
        '
        'btnDeleteOrderSup
        '
        Me.btnDeleteOrderSup.BackColor = System.Drawing.Color.LightGray
        Me.btnDeleteOrderSup.BackgroundImage = CType(resources.GetObject("btnDeleteOrderSup.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteOrderSup.Enabled = False
        Me.btnDeleteOrderSup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteOrderSup.Location = New System.Drawing.Point(1149, 608)
        Me.btnDeleteOrderSup.Name = "btnDeleteOrderSup"
        Me.btnDeleteOrderSup.Size = New System.Drawing.Size(176, 25)
        Me.btnDeleteOrderSup.TabIndex = 36
        Me.btnDeleteOrderSup.Text = "Delete Selected Item"
        Me.btnDeleteOrderSup.UseVisualStyleBackColor = False
        '
        'btnMainMenu
        '
        Me.btnMainMenu.AutoEllipsis = True
        Me.btnMainMenu.BackColor = System.Drawing.Color.LightGray
        Me.btnMainMenu.BackgroundImage = CType(resources.GetObject("btnMainMenu.BackgroundImage"), System.Drawing.Image)
        Me.btnMainMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMainMenu.Location = New System.Drawing.Point(1199, 9)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(109, 23)
        Me.btnMainMenu.TabIndex = 11
        Me.btnMainMenu.Text = "<< Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.Location = New System.Drawing.Point(12, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 19)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "School Name:"
        '
        'lblSchoolInfo
        '
        Me.lblSchoolInfo.AutoSize = True
        Me.lblSchoolInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchoolInfo.Image = CType(resources.GetObject("lblSchoolInfo.Image"), System.Drawing.Image)
        Me.lblSchoolInfo.Location = New System.Drawing.Point(159, 5)
        Me.lblSchoolInfo.Name = "lblSchoolInfo"
        Me.lblSchoolInfo.Size = New System.Drawing.Size(45, 19)
        Me.lblSchoolInfo.TabIndex = 14
        Me.lblSchoolInfo.Text = "........."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.mdb"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'MyDataSet
        '
        Me.MyDataSet.DataSetName = "MyDataSet"
        Me.MyDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LTSM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1426, 725)
        Me.Controls.Add(Me.lblSchoolInfo)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.ctLTSM)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LTSM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " SAMS Check Tool:.. LTSM"
        Me.ctLTSM.ResumeLayout(False)
        Me.tpSystemSetup.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.dgvFinancialYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stats.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.dgvInventory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StationeryOrder.ResumeLayout(False)
        Me.StationeryOrder.PerformLayout()
        CType(Me.dgvOrderStationer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStationer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TextBookOrder.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.dgvGenerateOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTextBookList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgvGenerateOrderSup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSupplementaryList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
