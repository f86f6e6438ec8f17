<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LTSMIntegrator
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
        Me.lsbLTSMOrders = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnprintImportRep = New System.Windows.Forms.Button
        Me.dgvUploadRep = New System.Windows.Forms.DataGridView
        Me.btnUpload = New System.Windows.Forms.Button
        Me.txtLTSMOrdersFolder = New System.Windows.Forms.TextBox
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ctLTSMIntegrator = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtBookSeller = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtInstitution = New System.Windows.Forms.TextBox
        Me.btnGetOrders = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbCircuit = New System.Windows.Forms.ComboBox
        Me.txtDistrict = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnLinkOrder = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lsbBookSellers = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAPO = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbYear = New System.Windows.Forms.ComboBox
        Me.dgvAssignOrders = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnPrintOrders = New System.Windows.Forms.Button
        Me.dgvSearchOrder = New System.Windows.Forms.DataGridView
        Me.btnSearchOrders = New System.Windows.Forms.Button
        Me.cmbLevelResults = New System.Windows.Forms.ComboBox
        Me.cmbCriteriaResults = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbOrderLevel = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbOrderCriteria = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvUploadRep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctLTSMIntegrator.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvAssignOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvSearchOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lsbLTSMOrders
        '
        Me.lsbLTSMOrders.FormattingEnabled = True
        Me.lsbLTSMOrders.ItemHeight = 16
        Me.lsbLTSMOrders.Location = New System.Drawing.Point(35, 110)
        Me.lsbLTSMOrders.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lsbLTSMOrders.Name = "lsbLTSMOrders"
        Me.lsbLTSMOrders.Size = New System.Drawing.Size(409, 580)
        Me.lsbLTSMOrders.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnprintImportRep)
        Me.GroupBox1.Controls.Add(Me.dgvUploadRep)
        Me.GroupBox1.Controls.Add(Me.btnUpload)
        Me.GroupBox1.Controls.Add(Me.txtLTSMOrdersFolder)
        Me.GroupBox1.Controls.Add(Me.btnBrowse)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.lsbLTSMOrders)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 20)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(1092, 703)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'btnprintImportRep
        '
        Me.btnprintImportRep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnprintImportRep.Location = New System.Drawing.Point(911, 60)
        Me.btnprintImportRep.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnprintImportRep.Name = "btnprintImportRep"
        Me.btnprintImportRep.Size = New System.Drawing.Size(116, 31)
        Me.btnprintImportRep.TabIndex = 22
        Me.btnprintImportRep.Text = "Print"
        Me.btnprintImportRep.UseVisualStyleBackColor = True
        '
        'dgvUploadRep
        '
        Me.dgvUploadRep.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUploadRep.Location = New System.Drawing.Point(455, 110)
        Me.dgvUploadRep.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dgvUploadRep.Name = "dgvUploadRep"
        Me.dgvUploadRep.Size = New System.Drawing.Size(628, 581)
        Me.dgvUploadRep.TabIndex = 21
        '
        'btnUpload
        '
        Me.btnUpload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpload.Location = New System.Drawing.Point(787, 60)
        Me.btnUpload.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(116, 31)
        Me.btnUpload.TabIndex = 19
        Me.btnUpload.Text = "Upload Catalog"
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'txtLTSMOrdersFolder
        '
        Me.txtLTSMOrdersFolder.Enabled = False
        Me.txtLTSMOrdersFolder.Location = New System.Drawing.Point(35, 27)
        Me.txtLTSMOrdersFolder.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLTSMOrdersFolder.Name = "txtLTSMOrdersFolder"
        Me.txtLTSMOrdersFolder.ReadOnly = True
        Me.txtLTSMOrdersFolder.Size = New System.Drawing.Size(743, 22)
        Me.txtLTSMOrdersFolder.TabIndex = 16
        '
        'btnBrowse
        '
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Location = New System.Drawing.Point(787, 23)
        Me.btnBrowse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(116, 31)
        Me.btnBrowse.TabIndex = 17
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(35, 60)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(744, 31)
        Me.ProgressBar1.TabIndex = 18
        '
        'ctLTSMIntegrator
        '
        Me.ctLTSMIntegrator.Controls.Add(Me.TabPage1)
        Me.ctLTSMIntegrator.Controls.Add(Me.TabPage2)
        Me.ctLTSMIntegrator.Controls.Add(Me.TabPage3)
        Me.ctLTSMIntegrator.Location = New System.Drawing.Point(16, 15)
        Me.ctLTSMIntegrator.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ctLTSMIntegrator.Name = "ctLTSMIntegrator"
        Me.ctLTSMIntegrator.SelectedIndex = 0
        Me.ctLTSMIntegrator.Size = New System.Drawing.Size(1149, 762)
        Me.ctLTSMIntegrator.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1141, 733)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Upload Exports"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(1141, 733)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Assign Book Sellers"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtBookSeller)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtInstitution)
        Me.GroupBox2.Controls.Add(Me.btnGetOrders)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.cmbCircuit)
        Me.GroupBox2.Controls.Add(Me.txtDistrict)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.btnLinkOrder)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.lsbBookSellers)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cmbAPO)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.cmbYear)
        Me.GroupBox2.Controls.Add(Me.dgvAssignOrders)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 20)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(1092, 703)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'txtBookSeller
        '
        Me.txtBookSeller.Enabled = False
        Me.txtBookSeller.Location = New System.Drawing.Point(681, 667)
        Me.txtBookSeller.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtBookSeller.Name = "txtBookSeller"
        Me.txtBookSeller.Size = New System.Drawing.Size(401, 22)
        Me.txtBookSeller.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 671)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 17)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Circuit / Institute:"
        '
        'txtInstitution
        '
        Me.txtInstitution.Enabled = False
        Me.txtInstitution.Location = New System.Drawing.Point(128, 667)
        Me.txtInstitution.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtInstitution.Name = "txtInstitution"
        Me.txtInstitution.Size = New System.Drawing.Size(544, 22)
        Me.txtInstitution.TabIndex = 15
        '
        'btnGetOrders
        '
        Me.btnGetOrders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetOrders.Location = New System.Drawing.Point(99, 84)
        Me.btnGetOrders.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnGetOrders.Name = "btnGetOrders"
        Me.btnGetOrders.Size = New System.Drawing.Size(161, 28)
        Me.btnGetOrders.TabIndex = 14
        Me.btnGetOrders.Text = "Get orders"
        Me.btnGetOrders.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(447, 53)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 17)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Circuit:"
        '
        'cmbCircuit
        '
        Me.cmbCircuit.FormattingEnabled = True
        Me.cmbCircuit.Location = New System.Drawing.Point(507, 48)
        Me.cmbCircuit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbCircuit.Name = "cmbCircuit"
        Me.cmbCircuit.Size = New System.Drawing.Size(283, 24)
        Me.cmbCircuit.TabIndex = 12
        '
        'txtDistrict
        '
        Me.txtDistrict.Enabled = False
        Me.txtDistrict.Location = New System.Drawing.Point(349, 16)
        Me.txtDistrict.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtDistrict.Name = "txtDistrict"
        Me.txtDistrict.Size = New System.Drawing.Size(323, 22)
        Me.txtDistrict.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(285, 20)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "District:"
        '
        'btnLinkOrder
        '
        Me.btnLinkOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLinkOrder.Location = New System.Drawing.Point(905, 46)
        Me.btnLinkOrder.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnLinkOrder.Name = "btnLinkOrder"
        Me.btnLinkOrder.Size = New System.Drawing.Size(179, 28)
        Me.btnLinkOrder.TabIndex = 8
        Me.btnLinkOrder.Text = "Link Orders"
        Me.btnLinkOrder.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(797, 117)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Book Sellers"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(285, 117)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Orders"
        '
        'lsbBookSellers
        '
        Me.lsbBookSellers.FormattingEnabled = True
        Me.lsbBookSellers.ItemHeight = 16
        Me.lsbBookSellers.Location = New System.Drawing.Point(681, 140)
        Me.lsbBookSellers.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lsbBookSellers.Name = "lsbBookSellers"
        Me.lsbBookSellers.Size = New System.Drawing.Size(401, 516)
        Me.lsbBookSellers.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 52)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Area office:"
        '
        'cmbAPO
        '
        Me.cmbAPO.FormattingEnabled = True
        Me.cmbAPO.Location = New System.Drawing.Point(99, 49)
        Me.cmbAPO.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbAPO.Name = "cmbAPO"
        Me.cmbAPO.Size = New System.Drawing.Size(283, 24)
        Me.cmbAPO.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Year:"
        '
        'cmbYear
        '
        Me.cmbYear.FormattingEnabled = True
        Me.cmbYear.Location = New System.Drawing.Point(99, 16)
        Me.cmbYear.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(160, 24)
        Me.cmbYear.TabIndex = 1
        '
        'dgvAssignOrders
        '
        Me.dgvAssignOrders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAssignOrders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.dgvAssignOrders.Location = New System.Drawing.Point(8, 140)
        Me.dgvAssignOrders.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dgvAssignOrders.Name = "dgvAssignOrders"
        Me.dgvAssignOrders.RowTemplate.Height = 24
        Me.dgvAssignOrders.Size = New System.Drawing.Size(665, 518)
        Me.dgvAssignOrders.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "Institute"
        Me.Column1.HeaderText = "Circuit/School"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 250
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "QTYSum"
        Me.Column2.HeaderText = "QTY"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "TotalAmount"
        Me.Column3.HeaderText = "TotalPrice"
        Me.Column3.Name = "Column3"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1141, 733)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Print Orders"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnPrintOrders)
        Me.GroupBox3.Controls.Add(Me.dgvSearchOrder)
        Me.GroupBox3.Controls.Add(Me.btnSearchOrders)
        Me.GroupBox3.Controls.Add(Me.cmbLevelResults)
        Me.GroupBox3.Controls.Add(Me.cmbCriteriaResults)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.cmbOrderLevel)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.cmbOrderCriteria)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 14)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(1092, 703)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'btnPrintOrders
        '
        Me.btnPrintOrders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintOrders.Location = New System.Drawing.Point(900, 14)
        Me.btnPrintOrders.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnPrintOrders.Name = "btnPrintOrders"
        Me.btnPrintOrders.Size = New System.Drawing.Size(184, 28)
        Me.btnPrintOrders.TabIndex = 8
        Me.btnPrintOrders.Text = "Print Grid"
        Me.btnPrintOrders.UseVisualStyleBackColor = True
        '
        'dgvSearchOrder
        '
        Me.dgvSearchOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSearchOrder.Location = New System.Drawing.Point(9, 82)
        Me.dgvSearchOrder.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dgvSearchOrder.Name = "dgvSearchOrder"
        Me.dgvSearchOrder.Size = New System.Drawing.Size(1075, 613)
        Me.dgvSearchOrder.TabIndex = 7
        '
        'btnSearchOrders
        '
        Me.btnSearchOrders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchOrders.Location = New System.Drawing.Point(549, 14)
        Me.btnSearchOrders.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnSearchOrders.Name = "btnSearchOrders"
        Me.btnSearchOrders.Size = New System.Drawing.Size(184, 28)
        Me.btnSearchOrders.TabIndex = 6
        Me.btnSearchOrders.Text = "Get Orders"
        Me.btnSearchOrders.UseVisualStyleBackColor = True
        '
        'cmbLevelResults
        '
        Me.cmbLevelResults.FormattingEnabled = True
        Me.cmbLevelResults.Location = New System.Drawing.Point(355, 49)
        Me.cmbLevelResults.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbLevelResults.Name = "cmbLevelResults"
        Me.cmbLevelResults.Size = New System.Drawing.Size(160, 24)
        Me.cmbLevelResults.TabIndex = 5
        '
        'cmbCriteriaResults
        '
        Me.cmbCriteriaResults.FormattingEnabled = True
        Me.cmbCriteriaResults.Location = New System.Drawing.Point(111, 49)
        Me.cmbCriteriaResults.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbCriteriaResults.Name = "cmbCriteriaResults"
        Me.cmbCriteriaResults.Size = New System.Drawing.Size(160, 24)
        Me.cmbCriteriaResults.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(283, 20)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 17)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Level:"
        '
        'cmbOrderLevel
        '
        Me.cmbOrderLevel.FormattingEnabled = True
        Me.cmbOrderLevel.Items.AddRange(New Object() {"Area Office", "Circuit"})
        Me.cmbOrderLevel.Location = New System.Drawing.Point(355, 16)
        Me.cmbOrderLevel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbOrderLevel.Name = "cmbOrderLevel"
        Me.cmbOrderLevel.Size = New System.Drawing.Size(160, 24)
        Me.cmbOrderLevel.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 20)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 17)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Order Critiria:"
        '
        'cmbOrderCriteria
        '
        Me.cmbOrderCriteria.FormattingEnabled = True
        Me.cmbOrderCriteria.Items.AddRange(New Object() {"Per Publisher", "Per Book Seller"})
        Me.cmbOrderCriteria.Location = New System.Drawing.Point(111, 16)
        Me.cmbOrderCriteria.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbOrderCriteria.Name = "cmbOrderCriteria"
        Me.cmbOrderCriteria.Size = New System.Drawing.Size(160, 24)
        Me.cmbOrderCriteria.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(683, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 25)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(341, 102)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(471, 459)
        Me.DataGridView1.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "........................."
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(590, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 25)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Upload Catalog"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(26, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(558, 22)
        Me.TextBox1.TabIndex = 16
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(590, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(87, 25)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Browse"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(26, 49)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(558, 25)
        Me.ProgressBar2.TabIndex = 18
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(26, 102)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(308, 459)
        Me.ListBox1.TabIndex = 0
        '
        'LTSMIntegrator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1183, 788)
        Me.Controls.Add(Me.ctLTSMIntegrator)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "LTSMIntegrator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAMS Check Tool:.LTSMIntegrator:. Ver (3.0)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvUploadRep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctLTSMIntegrator.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvAssignOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgvSearchOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lsbLTSMOrders As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUpload As System.Windows.Forms.Button
    Friend WithEvents txtLTSMOrdersFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnprintImportRep As System.Windows.Forms.Button
    Friend WithEvents dgvUploadRep As System.Windows.Forms.DataGridView
    Friend WithEvents ctLTSMIntegrator As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents dgvAssignOrders As System.Windows.Forms.DataGridView
    Friend WithEvents cmbYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbAPO As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lsbBookSellers As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnLinkOrder As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDistrict As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbCircuit As System.Windows.Forms.ComboBox
    Friend WithEvents btnGetOrders As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtInstitution As System.Windows.Forms.TextBox
    Friend WithEvents txtBookSeller As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbOrderCriteria As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbOrderLevel As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLevelResults As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCriteriaResults As System.Windows.Forms.ComboBox
    Friend WithEvents btnSearchOrders As System.Windows.Forms.Button
    Friend WithEvents dgvSearchOrder As System.Windows.Forms.DataGridView
    Friend WithEvents btnPrintOrders As System.Windows.Forms.Button
End Class
