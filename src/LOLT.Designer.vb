<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOLT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LOLT))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkAfrFound = New System.Windows.Forms.CheckBox
        Me.chkEngFound = New System.Windows.Forms.CheckBox
        Me.chkXhosaFound = New System.Windows.Forms.CheckBox
        Me.chkPediFound = New System.Windows.Forms.CheckBox
        Me.chkTswanaFound = New System.Windows.Forms.CheckBox
        Me.chkSotho = New System.Windows.Forms.CheckBox
        Me.chkEngSenior = New System.Windows.Forms.CheckBox
        Me.chkAfrSenior = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Foundation LOLT:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(13, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Grade 4 - 12 LOLT:"
        '
        'chkAfrFound
        '
        Me.chkAfrFound.AutoSize = True
        Me.chkAfrFound.BackgroundImage = CType(resources.GetObject("chkAfrFound.BackgroundImage"), System.Drawing.Image)
        Me.chkAfrFound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAfrFound.Location = New System.Drawing.Point(136, 17)
        Me.chkAfrFound.Name = "chkAfrFound"
        Me.chkAfrFound.Size = New System.Drawing.Size(42, 18)
        Me.chkAfrFound.TabIndex = 2
        Me.chkAfrFound.Text = "Afr"
        Me.chkAfrFound.UseVisualStyleBackColor = True
        '
        'chkEngFound
        '
        Me.chkEngFound.AutoSize = True
        Me.chkEngFound.BackgroundImage = CType(resources.GetObject("chkEngFound.BackgroundImage"), System.Drawing.Image)
        Me.chkEngFound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEngFound.Location = New System.Drawing.Point(189, 17)
        Me.chkEngFound.Name = "chkEngFound"
        Me.chkEngFound.Size = New System.Drawing.Size(45, 18)
        Me.chkEngFound.TabIndex = 3
        Me.chkEngFound.Text = "Eng"
        Me.chkEngFound.UseVisualStyleBackColor = True
        '
        'chkXhosaFound
        '
        Me.chkXhosaFound.AutoSize = True
        Me.chkXhosaFound.BackgroundImage = CType(resources.GetObject("chkXhosaFound.BackgroundImage"), System.Drawing.Image)
        Me.chkXhosaFound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkXhosaFound.Location = New System.Drawing.Point(392, 17)
        Me.chkXhosaFound.Name = "chkXhosaFound"
        Me.chkXhosaFound.Size = New System.Drawing.Size(71, 18)
        Me.chkXhosaFound.TabIndex = 4
        Me.chkXhosaFound.Text = "isiXhosa"
        Me.chkXhosaFound.UseVisualStyleBackColor = True
        '
        'chkPediFound
        '
        Me.chkPediFound.AutoSize = True
        Me.chkPediFound.BackgroundImage = CType(resources.GetObject("chkPediFound.BackgroundImage"), System.Drawing.Image)
        Me.chkPediFound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkPediFound.Location = New System.Drawing.Point(330, 17)
        Me.chkPediFound.Name = "chkPediFound"
        Me.chkPediFound.Size = New System.Drawing.Size(60, 18)
        Me.chkPediFound.TabIndex = 5
        Me.chkPediFound.Text = "Sepedi"
        Me.chkPediFound.UseVisualStyleBackColor = True
        '
        'chkTswanaFound
        '
        Me.chkTswanaFound.AutoSize = True
        Me.chkTswanaFound.BackgroundImage = CType(resources.GetObject("chkTswanaFound.BackgroundImage"), System.Drawing.Image)
        Me.chkTswanaFound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTswanaFound.Location = New System.Drawing.Point(248, 17)
        Me.chkTswanaFound.Name = "chkTswanaFound"
        Me.chkTswanaFound.Size = New System.Drawing.Size(78, 18)
        Me.chkTswanaFound.TabIndex = 6
        Me.chkTswanaFound.Text = "Setswana"
        Me.chkTswanaFound.UseVisualStyleBackColor = True
        '
        'chkSotho
        '
        Me.chkSotho.AutoSize = True
        Me.chkSotho.BackgroundImage = CType(resources.GetObject("chkSotho.BackgroundImage"), System.Drawing.Image)
        Me.chkSotho.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkSotho.Location = New System.Drawing.Point(464, 17)
        Me.chkSotho.Name = "chkSotho"
        Me.chkSotho.Size = New System.Drawing.Size(66, 18)
        Me.chkSotho.TabIndex = 9
        Me.chkSotho.Text = "Sesotho"
        Me.chkSotho.UseVisualStyleBackColor = True
        '
        'chkEngSenior
        '
        Me.chkEngSenior.AutoSize = True
        Me.chkEngSenior.BackgroundImage = CType(resources.GetObject("chkEngSenior.BackgroundImage"), System.Drawing.Image)
        Me.chkEngSenior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEngSenior.Location = New System.Drawing.Point(189, 42)
        Me.chkEngSenior.Name = "chkEngSenior"
        Me.chkEngSenior.Size = New System.Drawing.Size(45, 18)
        Me.chkEngSenior.TabIndex = 11
        Me.chkEngSenior.Text = "Eng"
        Me.chkEngSenior.UseVisualStyleBackColor = True
        '
        'chkAfrSenior
        '
        Me.chkAfrSenior.AutoSize = True
        Me.chkAfrSenior.BackgroundImage = CType(resources.GetObject("chkAfrSenior.BackgroundImage"), System.Drawing.Image)
        Me.chkAfrSenior.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAfrSenior.Location = New System.Drawing.Point(136, 42)
        Me.chkAfrSenior.Name = "chkAfrSenior"
        Me.chkAfrSenior.Size = New System.Drawing.Size(42, 18)
        Me.chkAfrSenior.TabIndex = 10
        Me.chkAfrSenior.Text = "Afr"
        Me.chkAfrSenior.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chkEngSenior)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.chkAfrSenior)
        Me.GroupBox1.Controls.Add(Me.chkAfrFound)
        Me.GroupBox1.Controls.Add(Me.chkSotho)
        Me.GroupBox1.Controls.Add(Me.chkEngFound)
        Me.GroupBox1.Controls.Add(Me.chkTswanaFound)
        Me.GroupBox1.Controls.Add(Me.chkXhosaFound)
        Me.GroupBox1.Controls.Add(Me.chkPediFound)
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(15, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(539, 68)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "LOLT"
        '
        'btnOk
        '
        Me.btnOk.BackgroundImage = CType(resources.GetObject("btnOk.BackgroundImage"), System.Drawing.Image)
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(192, 87)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 25)
        Me.btnOk.TabIndex = 13
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(292, 87)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 25)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'LOLT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(568, 121)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LOLT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOLT Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkAfrFound As System.Windows.Forms.CheckBox
    Friend WithEvents chkEngFound As System.Windows.Forms.CheckBox
    Friend WithEvents chkXhosaFound As System.Windows.Forms.CheckBox
    Friend WithEvents chkPediFound As System.Windows.Forms.CheckBox
    Friend WithEvents chkTswanaFound As System.Windows.Forms.CheckBox
    Friend WithEvents chkSotho As System.Windows.Forms.CheckBox
    Friend WithEvents chkEngSenior As System.Windows.Forms.CheckBox
    Friend WithEvents chkAfrSenior As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
