<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PassFail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PassFail))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Grade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Enrolled = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Wrote = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Promoted = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Not_Promoted = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(645, 414)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LOLT"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Grade, Me.Enrolled, Me.Wrote, Me.Promoted, Me.Not_Promoted})
        Me.DataGridView1.Location = New System.Drawing.Point(8, 23)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(613, 383)
        Me.DataGridView1.TabIndex = 0
        '
        'Grade
        '
        Me.Grade.HeaderText = "Grade"
        Me.Grade.Name = "Grade"
        Me.Grade.Width = 50
        '
        'Enrolled
        '
        Me.Enrolled.HeaderText = "Enrolled"
        Me.Enrolled.Name = "Enrolled"
        Me.Enrolled.Width = 50
        '
        'Wrote
        '
        Me.Wrote.HeaderText = "Wrote"
        Me.Wrote.Name = "Wrote"
        Me.Wrote.Width = 50
        '
        'Promoted
        '
        Me.Promoted.HeaderText = "Promoted"
        Me.Promoted.Name = "Promoted"
        Me.Promoted.Width = 60
        '
        'Not_Promoted
        '
        Me.Not_Promoted.HeaderText = "NotPromoted"
        Me.Not_Promoted.Name = "Not_Promoted"
        Me.Not_Promoted.Width = 75
        '
        'PassFail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1457, 672)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "PassFail"
        Me.Text = "PassFail"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Grade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Enrolled As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wrote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Promoted As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Not_Promoted As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
