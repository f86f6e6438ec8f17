<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GetEducators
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GetEducators))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dgvEducators = New System.Windows.Forms.DataGridView
        Me.Lstdatabase = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chbViewMax = New System.Windows.Forms.CheckBox
        Me.BtnCountValidate = New System.Windows.Forms.Button
        Me.btnBrowseSource = New System.Windows.Forms.Button
        Me.Txtpath = New System.Windows.Forms.TextBox
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvEducators, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 458)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(353, 23)
        Me.ProgressBar1.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.dgvEducators)
        Me.GroupBox1.Controls.Add(Me.Lstdatabase)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1079, 358)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'dgvEducators
        '
        Me.dgvEducators.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEducators.Location = New System.Drawing.Point(359, 19)
        Me.dgvEducators.Name = "dgvEducators"
        Me.dgvEducators.Size = New System.Drawing.Size(710, 329)
        Me.dgvEducators.TabIndex = 0
        '
        'Lstdatabase
        '
        Me.Lstdatabase.FormattingEnabled = True
        Me.Lstdatabase.Location = New System.Drawing.Point(6, 19)
        Me.Lstdatabase.Name = "Lstdatabase"
        Me.Lstdatabase.Size = New System.Drawing.Size(347, 329)
        Me.Lstdatabase.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.chbViewMax)
        Me.GroupBox2.Controls.Add(Me.BtnCountValidate)
        Me.GroupBox2.Controls.Add(Me.btnBrowseSource)
        Me.GroupBox2.Controls.Add(Me.Txtpath)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1079, 76)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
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
        'BtnCountValidate
        '
        Me.BtnCountValidate.BackgroundImage = CType(resources.GetObject("BtnCountValidate.BackgroundImage"), System.Drawing.Image)
        Me.BtnCountValidate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCountValidate.Location = New System.Drawing.Point(994, 45)
        Me.BtnCountValidate.Name = "BtnCountValidate"
        Me.BtnCountValidate.Size = New System.Drawing.Size(75, 23)
        Me.BtnCountValidate.TabIndex = 3
        Me.BtnCountValidate.Text = "Count"
        Me.BtnCountValidate.UseVisualStyleBackColor = True
        '
        'btnBrowseSource
        '
        Me.btnBrowseSource.BackgroundImage = CType(resources.GetObject("btnBrowseSource.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowseSource.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseSource.Location = New System.Drawing.Point(994, 16)
        Me.btnBrowseSource.Name = "btnBrowseSource"
        Me.btnBrowseSource.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseSource.TabIndex = 1
        Me.btnBrowseSource.Text = "Browse"
        Me.btnBrowseSource.UseVisualStyleBackColor = True
        '
        'Txtpath
        '
        Me.Txtpath.Location = New System.Drawing.Point(6, 19)
        Me.Txtpath.Name = "Txtpath"
        Me.Txtpath.Size = New System.Drawing.Size(982, 20)
        Me.Txtpath.TabIndex = 2
        '
        'btnBack
        '
        Me.btnBack.BackgroundImage = CType(resources.GetObject("btnBack.BackgroundImage"), System.Drawing.Image)
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(990, 458)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(101, 23)
        Me.btnBack.TabIndex = 8
        Me.btnBack.Text = "<< Main Menu"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.BackgroundImage = CType(resources.GetObject("btnExport.BackgroundImage"), System.Drawing.Image)
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(837, 458)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(136, 23)
        Me.btnExport.TabIndex = 12
        Me.btnExport.Text = "Export To Excel"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'GetEducators
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 487)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btnExport)
        Me.Name = "GetEducators"
        Me.Text = "GetEducators"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvEducators, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chbViewMax As System.Windows.Forms.CheckBox
    Friend WithEvents dgvEducators As System.Windows.Forms.DataGridView
    Friend WithEvents BtnCountValidate As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lstdatabase As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseSource As System.Windows.Forms.Button
    Friend WithEvents Txtpath As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnExport As System.Windows.Forms.Button
End Class
