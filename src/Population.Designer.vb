<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Population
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Population))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkWhite = New System.Windows.Forms.CheckBox
        Me.chkAfrican = New System.Windows.Forms.CheckBox
        Me.chkColoured = New System.Windows.Forms.CheckBox
        Me.chkIndian = New System.Windows.Forms.CheckBox
        Me.chkAsian = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(224, 84)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 25)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.BackgroundImage = CType(resources.GetObject("btnOk.BackgroundImage"), System.Drawing.Image)
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(125, 84)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 25)
        Me.btnOk.TabIndex = 16
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.chkAsian)
        Me.GroupBox1.Controls.Add(Me.chkWhite)
        Me.GroupBox1.Controls.Add(Me.chkAfrican)
        Me.GroupBox1.Controls.Add(Me.chkColoured)
        Me.GroupBox1.Controls.Add(Me.chkIndian)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(409, 50)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Population Groups"
        '
        'chkWhite
        '
        Me.chkWhite.AutoSize = True
        Me.chkWhite.BackgroundImage = CType(resources.GetObject("chkWhite.BackgroundImage"), System.Drawing.Image)
        Me.chkWhite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWhite.Location = New System.Drawing.Point(208, 20)
        Me.chkWhite.Name = "chkWhite"
        Me.chkWhite.Size = New System.Drawing.Size(58, 18)
        Me.chkWhite.TabIndex = 10
        Me.chkWhite.Text = "White"
        Me.chkWhite.UseVisualStyleBackColor = True
        '
        'chkAfrican
        '
        Me.chkAfrican.AutoSize = True
        Me.chkAfrican.BackgroundImage = CType(resources.GetObject("chkAfrican.BackgroundImage"), System.Drawing.Image)
        Me.chkAfrican.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAfrican.Location = New System.Drawing.Point(15, 20)
        Me.chkAfrican.Name = "chkAfrican"
        Me.chkAfrican.Size = New System.Drawing.Size(103, 18)
        Me.chkAfrican.TabIndex = 2
        Me.chkAfrican.Text = "African/Black"
        Me.chkAfrican.UseVisualStyleBackColor = True
        '
        'chkColoured
        '
        Me.chkColoured.AutoSize = True
        Me.chkColoured.BackgroundImage = CType(resources.GetObject("chkColoured.BackgroundImage"), System.Drawing.Image)
        Me.chkColoured.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkColoured.Location = New System.Drawing.Point(125, 20)
        Me.chkColoured.Name = "chkColoured"
        Me.chkColoured.Size = New System.Drawing.Size(74, 18)
        Me.chkColoured.TabIndex = 6
        Me.chkColoured.Text = "Coloured"
        Me.chkColoured.UseVisualStyleBackColor = True
        '
        'chkIndian
        '
        Me.chkIndian.AutoSize = True
        Me.chkIndian.BackgroundImage = CType(resources.GetObject("chkIndian.BackgroundImage"), System.Drawing.Image)
        Me.chkIndian.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkIndian.Location = New System.Drawing.Point(282, 20)
        Me.chkIndian.Name = "chkIndian"
        Me.chkIndian.Size = New System.Drawing.Size(61, 18)
        Me.chkIndian.TabIndex = 5
        Me.chkIndian.Text = "Indian"
        Me.chkIndian.UseVisualStyleBackColor = True
        '
        'chkAsian
        '
        Me.chkAsian.AutoSize = True
        Me.chkAsian.BackgroundImage = CType(resources.GetObject("chkAsian.BackgroundImage"), System.Drawing.Image)
        Me.chkAsian.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAsian.Location = New System.Drawing.Point(349, 20)
        Me.chkAsian.Name = "chkAsian"
        Me.chkAsian.Size = New System.Drawing.Size(56, 18)
        Me.chkAsian.TabIndex = 11
        Me.chkAsian.Text = "Asian"
        Me.chkAsian.UseVisualStyleBackColor = True
        '
        'Population
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(432, 117)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Population"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Population Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAfrican As System.Windows.Forms.CheckBox
    Friend WithEvents chkColoured As System.Windows.Forms.CheckBox
    Friend WithEvents chkIndian As System.Windows.Forms.CheckBox
    Friend WithEvents chkWhite As System.Windows.Forms.CheckBox
    Friend WithEvents chkAsian As System.Windows.Forms.CheckBox
End Class
