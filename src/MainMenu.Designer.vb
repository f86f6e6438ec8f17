<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.lblSchoolName = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnLTSMConsole = New System.Windows.Forms.Button
        Me.btnAbout = New System.Windows.Forms.Button
        Me.pictureBox2 = New System.Windows.Forms.PictureBox
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnFixTask = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnASSDataVerify = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnFixSubjectCode = New System.Windows.Forms.Button
        Me.btnBurnCD = New System.Windows.Forms.Button
        Me.btnLearnerTransfer = New System.Windows.Forms.Button
        Me.btnRestoreMarks = New System.Windows.Forms.Button
        Me.btnLSTM = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSchoolName
        '
        Me.lblSchoolName.AutoSize = True
        Me.lblSchoolName.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchoolName.Image = CType(resources.GetObject("lblSchoolName.Image"), System.Drawing.Image)
        Me.lblSchoolName.Location = New System.Drawing.Point(119, 85)
        Me.lblSchoolName.Name = "lblSchoolName"
        Me.lblSchoolName.Size = New System.Drawing.Size(59, 14)
        Me.lblSchoolName.TabIndex = 28
        Me.lblSchoolName.Text = "............."
        '
        'btnExit
        '
        Me.btnExit.BackgroundImage = CType(resources.GetObject("btnExit.BackgroundImage"), System.Drawing.Image)
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(468, 385)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(102, 25)
        Me.btnExit.TabIndex = 24
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnLTSMConsole
        '
        Me.btnLTSMConsole.BackgroundImage = CType(resources.GetObject("btnLTSMConsole.BackgroundImage"), System.Drawing.Image)
        Me.btnLTSMConsole.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLTSMConsole.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLTSMConsole.Location = New System.Drawing.Point(303, 82)
        Me.btnLTSMConsole.Name = "btnLTSMConsole"
        Me.btnLTSMConsole.Size = New System.Drawing.Size(242, 40)
        Me.btnLTSMConsole.TabIndex = 18
        Me.btnLTSMConsole.Text = "RESULTS ANALYSIS"
        Me.btnLTSMConsole.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.BackgroundImage = CType(resources.GetObject("btnAbout.BackgroundImage"), System.Drawing.Image)
        Me.btnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbout.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbout.Location = New System.Drawing.Point(357, 385)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(102, 25)
        Me.btnAbout.TabIndex = 25
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'pictureBox2
        '
        Me.pictureBox2.BackgroundImage = CType(resources.GetObject("pictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox2.Image = CType(resources.GetObject("pictureBox2.Image"), System.Drawing.Image)
        Me.pictureBox2.Location = New System.Drawing.Point(22, 19)
        Me.pictureBox2.Name = "pictureBox2"
        Me.pictureBox2.Size = New System.Drawing.Size(12, 255)
        Me.pictureBox2.TabIndex = 17
        Me.pictureBox2.TabStop = False
        '
        'pictureBox1
        '
        Me.pictureBox1.BackgroundImage = CType(resources.GetObject("pictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
        Me.pictureBox1.Location = New System.Drawing.Point(6, 249)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(539, 20)
        Me.pictureBox1.TabIndex = 16
        Me.pictureBox1.TabStop = False
        '
        'btnFixTask
        '
        Me.btnFixTask.BackgroundImage = CType(resources.GetObject("btnFixTask.BackgroundImage"), System.Drawing.Image)
        Me.btnFixTask.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFixTask.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFixTask.Location = New System.Drawing.Point(40, 202)
        Me.btnFixTask.Name = "btnFixTask"
        Me.btnFixTask.Size = New System.Drawing.Size(242, 40)
        Me.btnFixTask.TabIndex = 10
        Me.btnFixTask.Text = "MERGE SCHOOLS"
        Me.btnFixTask.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(12, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 14)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "School Name..:"
        '
        'btnASSDataVerify
        '
        Me.btnASSDataVerify.BackgroundImage = CType(resources.GetObject("btnASSDataVerify.BackgroundImage"), System.Drawing.Image)
        Me.btnASSDataVerify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnASSDataVerify.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnASSDataVerify.Location = New System.Drawing.Point(303, 202)
        Me.btnASSDataVerify.Name = "btnASSDataVerify"
        Me.btnASSDataVerify.Size = New System.Drawing.Size(242, 40)
        Me.btnASSDataVerify.TabIndex = 11
        Me.btnASSDataVerify.Text = "DATA VERIFICATION"
        Me.btnASSDataVerify.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.btnFixSubjectCode)
        Me.GroupBox1.Controls.Add(Me.btnLTSMConsole)
        Me.GroupBox1.Controls.Add(Me.pictureBox2)
        Me.GroupBox1.Controls.Add(Me.pictureBox1)
        Me.GroupBox1.Controls.Add(Me.btnASSDataVerify)
        Me.GroupBox1.Controls.Add(Me.btnFixTask)
        Me.GroupBox1.Controls.Add(Me.btnBurnCD)
        Me.GroupBox1.Controls.Add(Me.btnLearnerTransfer)
        Me.GroupBox1.Controls.Add(Me.btnRestoreMarks)
        Me.GroupBox1.Controls.Add(Me.btnLSTM)
        Me.GroupBox1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(15, 102)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(555, 280)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Menu"
        '
        'btnFixSubjectCode
        '
        Me.btnFixSubjectCode.BackgroundImage = CType(resources.GetObject("btnFixSubjectCode.BackgroundImage"), System.Drawing.Image)
        Me.btnFixSubjectCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFixSubjectCode.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFixSubjectCode.Location = New System.Drawing.Point(303, 143)
        Me.btnFixSubjectCode.Name = "btnFixSubjectCode"
        Me.btnFixSubjectCode.Size = New System.Drawing.Size(242, 40)
        Me.btnFixSubjectCode.TabIndex = 19
        Me.btnFixSubjectCode.Text = "UNFIX RAW MARKS AND SBA WEIGHT"
        Me.btnFixSubjectCode.UseVisualStyleBackColor = True
        '
        'btnBurnCD
        '
        Me.btnBurnCD.BackColor = System.Drawing.SystemColors.Control
        Me.btnBurnCD.BackgroundImage = CType(resources.GetObject("btnBurnCD.BackgroundImage"), System.Drawing.Image)
        Me.btnBurnCD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBurnCD.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBurnCD.Location = New System.Drawing.Point(40, 19)
        Me.btnBurnCD.Name = "btnBurnCD"
        Me.btnBurnCD.Size = New System.Drawing.Size(242, 40)
        Me.btnBurnCD.TabIndex = 7
        Me.btnBurnCD.Text = "ATTENDANCE / LEAVE / TERMINATION"
        Me.btnBurnCD.UseVisualStyleBackColor = False
        '
        'btnLearnerTransfer
        '
        Me.btnLearnerTransfer.BackgroundImage = CType(resources.GetObject("btnLearnerTransfer.BackgroundImage"), System.Drawing.Image)
        Me.btnLearnerTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLearnerTransfer.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLearnerTransfer.Location = New System.Drawing.Point(303, 19)
        Me.btnLearnerTransfer.Name = "btnLearnerTransfer"
        Me.btnLearnerTransfer.Size = New System.Drawing.Size(242, 40)
        Me.btnLearnerTransfer.TabIndex = 0
        Me.btnLearnerTransfer.Text = "LTSM"
        Me.btnLearnerTransfer.UseVisualStyleBackColor = True
        '
        'btnRestoreMarks
        '
        Me.btnRestoreMarks.BackgroundImage = CType(resources.GetObject("btnRestoreMarks.BackgroundImage"), System.Drawing.Image)
        Me.btnRestoreMarks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRestoreMarks.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestoreMarks.Location = New System.Drawing.Point(40, 82)
        Me.btnRestoreMarks.Name = "btnRestoreMarks"
        Me.btnRestoreMarks.Size = New System.Drawing.Size(242, 40)
        Me.btnRestoreMarks.TabIndex = 3
        Me.btnRestoreMarks.Text = "BULK DATABASE COUNT"
        Me.btnRestoreMarks.UseVisualStyleBackColor = True
        '
        'btnLSTM
        '
        Me.btnLSTM.BackgroundImage = CType(resources.GetObject("btnLSTM.BackgroundImage"), System.Drawing.Image)
        Me.btnLSTM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLSTM.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLSTM.Location = New System.Drawing.Point(40, 143)
        Me.btnLSTM.Name = "btnLSTM"
        Me.btnLSTM.Size = New System.Drawing.Size(242, 40)
        Me.btnLSTM.TabIndex = 4
        Me.btnLSTM.Text = "RESET PASSWORD"
        Me.btnLSTM.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(486, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 70)
        Me.PictureBox3.TabIndex = 30
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(4, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(481, 39)
        Me.PictureBox4.TabIndex = 31
        Me.PictureBox4.TabStop = False
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(589, 414)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblSchoolName)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAMS Reality Check::.. Main Menu : Version 18.0.0"
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSchoolName As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnLTSMConsole As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Private WithEvents pictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnFixTask As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnASSDataVerify As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBurnCD As System.Windows.Forms.Button
    Friend WithEvents btnLearnerTransfer As System.Windows.Forms.Button
    Friend WithEvents btnRestoreMarks As System.Windows.Forms.Button
    Friend WithEvents btnLSTM As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnFixSubjectCode As System.Windows.Forms.Button

End Class
