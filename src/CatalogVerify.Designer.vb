<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CatalogVerify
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CatalogVerify))
        Me.dgvTextBookList = New System.Windows.Forms.DataGridView()
        Me.RefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISBN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subjects = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Author = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Publisher = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Uprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Correct = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Updated = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtISBN = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmbBookType = New System.Windows.Forms.ComboBox()
        Me.cmbSubject = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbPubs = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBookDesc = New System.Windows.Forms.TextBox()
        Me.btnCorrect = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAuthor = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSourceFile = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.dgvTextBookList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvTextBookList
        '
        Me.dgvTextBookList.AllowUserToAddRows = False
        Me.dgvTextBookList.AllowUserToDeleteRows = False
        Me.dgvTextBookList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTextBookList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RefNo, Me.MType, Me.MDesc, Me.ISBN, Me.Subjects, Me.Author, Me.Publisher, Me.Uprice, Me.Correct, Me.Updated})
        Me.dgvTextBookList.Location = New System.Drawing.Point(18, 148)
        Me.dgvTextBookList.MultiSelect = False
        Me.dgvTextBookList.Name = "dgvTextBookList"
        Me.dgvTextBookList.ReadOnly = True
        Me.dgvTextBookList.RowTemplate.Height = 24
        Me.dgvTextBookList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvTextBookList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTextBookList.Size = New System.Drawing.Size(1477, 473)
        Me.dgvTextBookList.TabIndex = 1
        '
        'RefNo
        '
        Me.RefNo.DataPropertyName = "MaterialID"
        Me.RefNo.HeaderText = "Ref No"
        Me.RefNo.Name = "RefNo"
        Me.RefNo.ReadOnly = True
        Me.RefNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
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
        'Correct
        '
        Me.Correct.HeaderText = "Correct"
        Me.Correct.Name = "Correct"
        Me.Correct.ReadOnly = True
        Me.Correct.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Correct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Updated
        '
        Me.Updated.HeaderText = "Updated"
        Me.Updated.Name = "Updated"
        Me.Updated.ReadOnly = True
        Me.Updated.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Updated.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'btnGo
        '
        Me.btnGo.BackgroundImage = CType(resources.GetObject("btnGo.BackgroundImage"), System.Drawing.Image)
        Me.btnGo.Location = New System.Drawing.Point(266, 75)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(45, 23)
        Me.btnGo.TabIndex = 40
        Me.btnGo.Text = "Go"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
        Me.Label32.Location = New System.Drawing.Point(26, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 14)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "ISBN :"
        '
        'txtISBN
        '
        Me.txtISBN.Location = New System.Drawing.Point(69, 77)
        Me.txtISBN.Name = "txtISBN"
        Me.txtISBN.Size = New System.Drawing.Size(190, 20)
        Me.txtISBN.TabIndex = 38
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Image = CType(resources.GetObject("Label29.Image"), System.Drawing.Image)
        Me.Label29.Location = New System.Drawing.Point(18, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 14)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "Type :"
        '
        'cmbBookType
        '
        Me.cmbBookType.FormattingEnabled = True
        Me.cmbBookType.Location = New System.Drawing.Point(68, 115)
        Me.cmbBookType.Name = "cmbBookType"
        Me.cmbBookType.Size = New System.Drawing.Size(148, 21)
        Me.cmbBookType.TabIndex = 34
        Me.cmbBookType.Text = " == Select Type == "
        '
        'cmbSubject
        '
        Me.cmbSubject.FormattingEnabled = True
        Me.cmbSubject.Location = New System.Drawing.Point(282, 117)
        Me.cmbSubject.Name = "cmbSubject"
        Me.cmbSubject.Size = New System.Drawing.Size(182, 21)
        Me.cmbSubject.TabIndex = 36
        Me.cmbSubject.Text = " == Select Subject == "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Image = CType(resources.GetObject("Label28.Image"), System.Drawing.Image)
        Me.Label28.Location = New System.Drawing.Point(222, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 14)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = "Subject :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(486, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 14)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Publisher :"
        '
        'cmbPubs
        '
        Me.cmbPubs.FormattingEnabled = True
        Me.cmbPubs.Location = New System.Drawing.Point(560, 112)
        Me.cmbPubs.Name = "cmbPubs"
        Me.cmbPubs.Size = New System.Drawing.Size(165, 21)
        Me.cmbPubs.TabIndex = 41
        Me.cmbPubs.Text = " == Select Publisher == "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(317, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 14)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Textbook Description :"
        '
        'txtBookDesc
        '
        Me.txtBookDesc.Location = New System.Drawing.Point(453, 82)
        Me.txtBookDesc.Name = "txtBookDesc"
        Me.txtBookDesc.Size = New System.Drawing.Size(642, 20)
        Me.txtBookDesc.TabIndex = 45
        '
        'btnCorrect
        '
        Me.btnCorrect.BackgroundImage = CType(resources.GetObject("btnCorrect.BackgroundImage"), System.Drawing.Image)
        Me.btnCorrect.Location = New System.Drawing.Point(1123, 94)
        Me.btnCorrect.Name = "btnCorrect"
        Me.btnCorrect.Size = New System.Drawing.Size(72, 34)
        Me.btnCorrect.TabIndex = 47
        Me.btnCorrect.Text = "Correct"
        Me.btnCorrect.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(1236, 94)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(79, 34)
        Me.btnSave.TabIndex = 48
        Me.btnSave.Text = "Update"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(747, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 14)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Author :"
        '
        'txtAuthor
        '
        Me.txtAuthor.Location = New System.Drawing.Point(798, 112)
        Me.txtAuthor.Name = "txtAuthor"
        Me.txtAuthor.Size = New System.Drawing.Size(190, 20)
        Me.txtAuthor.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.OldLace
        Me.Label4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(447, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(353, 32)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "LTSM Catalog Verification"
        '
        'txtSourceFile
        '
        Me.txtSourceFile.Location = New System.Drawing.Point(248, 7)
        Me.txtSourceFile.Name = "txtSourceFile"
        Me.txtSourceFile.Size = New System.Drawing.Size(634, 20)
        Me.txtSourceFile.TabIndex = 52
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(888, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "Browse"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(994, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 14)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Price :"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(1041, 112)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(54, 20)
        Me.txtPrice.TabIndex = 54
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(177, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 14)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "NETWORK :"
        '
        'CatalogVerify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1520, 646)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtSourceFile)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAuthor)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCorrect)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtBookDesc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbPubs)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txtISBN)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cmbSubject)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.cmbBookType)
        Me.Controls.Add(Me.dgvTextBookList)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CatalogVerify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Catalog Verification"
        CType(Me.dgvTextBookList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents dgvTextBookList As System.Windows.Forms.DataGridView
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtISBN As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cmbBookType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubject As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPubs As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBookDesc As System.Windows.Forms.TextBox
    Friend WithEvents btnCorrect As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAuthor As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSourceFile As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents RefNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISBN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subjects As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Author As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Publisher As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Uprice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Correct As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Updated As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
