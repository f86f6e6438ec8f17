<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TransferData))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnBrowseDest = New System.Windows.Forms.Button()
        Me.txtDest = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBrowseSource = New System.Windows.Forms.Button()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.btnSetupDB = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnCorrect = New System.Windows.Forms.Button()
        Me.btnTransfLearner = New System.Windows.Forms.Button()
        Me.btnTransfParent = New System.Windows.Forms.Button()
        Me.btnTransferEducator = New System.Windows.Forms.Button()
        Me.btnLinkPL = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(9, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Destination DB:"
        '
        'btnBrowseDest
        '
        Me.btnBrowseDest.BackgroundImage = CType(resources.GetObject("btnBrowseDest.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowseDest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseDest.Location = New System.Drawing.Point(668, 36)
        Me.btnBrowseDest.Name = "btnBrowseDest"
        Me.btnBrowseDest.Size = New System.Drawing.Size(87, 25)
        Me.btnBrowseDest.TabIndex = 66
        Me.btnBrowseDest.Text = "Browse"
        Me.btnBrowseDest.UseVisualStyleBackColor = True
        '
        'txtDest
        '
        Me.txtDest.Location = New System.Drawing.Point(93, 39)
        Me.txtDest.Name = "txtDest"
        Me.txtDest.Size = New System.Drawing.Size(567, 20)
        Me.txtDest.TabIndex = 67
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(9, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Source DB:"
        '
        'btnBrowseSource
        '
        Me.btnBrowseSource.BackgroundImage = CType(resources.GetObject("btnBrowseSource.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowseSource.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseSource.Location = New System.Drawing.Point(668, 10)
        Me.btnBrowseSource.Name = "btnBrowseSource"
        Me.btnBrowseSource.Size = New System.Drawing.Size(87, 25)
        Me.btnBrowseSource.TabIndex = 69
        Me.btnBrowseSource.Text = "Browse"
        Me.btnBrowseSource.UseVisualStyleBackColor = True
        '
        'txtSource
        '
        Me.txtSource.Location = New System.Drawing.Point(93, 13)
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(567, 20)
        Me.txtSource.TabIndex = 70
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDest)
        Me.GroupBox1.Controls.Add(Me.btnBrowseSource)
        Me.GroupBox1.Controls.Add(Me.btnBrowseDest)
        Me.GroupBox1.Controls.Add(Me.txtSource)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(764, 71)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Databases"
        '
        'btnTransfer
        '
        Me.btnTransfer.BackgroundImage = CType(resources.GetObject("btnTransfer.BackgroundImage"), System.Drawing.Image)
        Me.btnTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransfer.Location = New System.Drawing.Point(13, 128)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(192, 23)
        Me.btnTransfer.TabIndex = 73
        Me.btnTransfer.Text = "Transfer Data"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'btnSetupDB
        '
        Me.btnSetupDB.BackgroundImage = CType(resources.GetObject("btnSetupDB.BackgroundImage"), System.Drawing.Image)
        Me.btnSetupDB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetupDB.Location = New System.Drawing.Point(13, 90)
        Me.btnSetupDB.Name = "btnSetupDB"
        Me.btnSetupDB.Size = New System.Drawing.Size(192, 23)
        Me.btnSetupDB.TabIndex = 76
        Me.btnSetupDB.Text = "Prepare Database Structure"
        Me.btnSetupDB.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.BackgroundImage = CType(resources.GetObject("btnRemove.BackgroundImage"), System.Drawing.Image)
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Location = New System.Drawing.Point(223, 89)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(145, 23)
        Me.btnRemove.TabIndex = 77
        Me.btnRemove.Text = "Remove White Spaces"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnCorrect
        '
        Me.btnCorrect.BackgroundImage = CType(resources.GetObject("btnCorrect.BackgroundImage"), System.Drawing.Image)
        Me.btnCorrect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCorrect.Location = New System.Drawing.Point(223, 128)
        Me.btnCorrect.Name = "btnCorrect"
        Me.btnCorrect.Size = New System.Drawing.Size(145, 23)
        Me.btnCorrect.TabIndex = 78
        Me.btnCorrect.Text = "Correct Grades"
        Me.btnCorrect.UseVisualStyleBackColor = True
        '
        'btnTransfLearner
        '
        Me.btnTransfLearner.BackgroundImage = CType(resources.GetObject("btnTransfLearner.BackgroundImage"), System.Drawing.Image)
        Me.btnTransfLearner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransfLearner.Location = New System.Drawing.Point(595, 89)
        Me.btnTransfLearner.Name = "btnTransfLearner"
        Me.btnTransfLearner.Size = New System.Drawing.Size(181, 23)
        Me.btnTransfLearner.TabIndex = 79
        Me.btnTransfLearner.Text = "Learner Info"
        Me.btnTransfLearner.UseVisualStyleBackColor = True
        '
        'btnTransfParent
        '
        Me.btnTransfParent.BackgroundImage = CType(resources.GetObject("btnTransfParent.BackgroundImage"), System.Drawing.Image)
        Me.btnTransfParent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransfParent.Location = New System.Drawing.Point(595, 118)
        Me.btnTransfParent.Name = "btnTransfParent"
        Me.btnTransfParent.Size = New System.Drawing.Size(181, 23)
        Me.btnTransfParent.TabIndex = 80
        Me.btnTransfParent.Text = "Parent Info"
        Me.btnTransfParent.UseVisualStyleBackColor = True
        '
        'btnTransferEducator
        '
        Me.btnTransferEducator.BackgroundImage = CType(resources.GetObject("btnTransferEducator.BackgroundImage"), System.Drawing.Image)
        Me.btnTransferEducator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransferEducator.Location = New System.Drawing.Point(595, 176)
        Me.btnTransferEducator.Name = "btnTransferEducator"
        Me.btnTransferEducator.Size = New System.Drawing.Size(181, 23)
        Me.btnTransferEducator.TabIndex = 81
        Me.btnTransferEducator.Text = "Educators Info"
        Me.btnTransferEducator.UseVisualStyleBackColor = True
        '
        'btnLinkPL
        '
        Me.btnLinkPL.BackgroundImage = CType(resources.GetObject("btnLinkPL.BackgroundImage"), System.Drawing.Image)
        Me.btnLinkPL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLinkPL.Location = New System.Drawing.Point(595, 147)
        Me.btnLinkPL.Name = "btnLinkPL"
        Me.btnLinkPL.Size = New System.Drawing.Size(181, 23)
        Me.btnLinkPL.TabIndex = 82
        Me.btnLinkPL.Text = "Link Parent/Learner"
        Me.btnLinkPL.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(13, 157)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(377, 218)
        Me.TextBox1.TabIndex = 74
        '
        'TransferData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(781, 444)
        Me.Controls.Add(Me.btnLinkPL)
        Me.Controls.Add(Me.btnTransferEducator)
        Me.Controls.Add(Me.btnTransfParent)
        Me.Controls.Add(Me.btnTransfLearner)
        Me.Controls.Add(Me.btnCorrect)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnSetupDB)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnTransfer)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TransferData"
        Me.Text = "TransferData"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents btnBrowseDest As System.Windows.Forms.Button
    Friend WithEvents txtDest As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents btnBrowseSource As System.Windows.Forms.Button
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents btnSetupDB As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnCorrect As System.Windows.Forms.Button
    Friend WithEvents btnTransfLearner As System.Windows.Forms.Button
    Friend WithEvents btnTransfParent As System.Windows.Forms.Button
    Friend WithEvents btnTransferEducator As System.Windows.Forms.Button
    Friend WithEvents btnLinkPL As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
