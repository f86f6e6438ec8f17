<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GainAndLoss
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblLNoPY = New System.Windows.Forms.Label
        Me.lblLNoCY = New System.Windows.Forms.Label
        Me.lblLGainLoss = New System.Windows.Forms.Label
        Me.lblENoPY = New System.Windows.Forms.Label
        Me.lblENoCY = New System.Windows.Forms.Label
        Me.lblEGainLoss = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(130, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Previous Year"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(230, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Current Year"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(330, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Gain / Loss"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 14)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Learners :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 14)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Educators :"
        '
        'lblLNoPY
        '
        Me.lblLNoPY.AutoSize = True
        Me.lblLNoPY.Location = New System.Drawing.Point(130, 50)
        Me.lblLNoPY.Name = "lblLNoPY"
        Me.lblLNoPY.Size = New System.Drawing.Size(14, 14)
        Me.lblLNoPY.TabIndex = 5
        Me.lblLNoPY.Text = "0"
        '
        'lblLNoCY
        '
        Me.lblLNoCY.AutoSize = True
        Me.lblLNoCY.Location = New System.Drawing.Point(230, 50)
        Me.lblLNoCY.Name = "lblLNoCY"
        Me.lblLNoCY.Size = New System.Drawing.Size(14, 14)
        Me.lblLNoCY.TabIndex = 6
        Me.lblLNoCY.Text = "0"
        '
        'lblLGainLoss
        '
        Me.lblLGainLoss.AutoSize = True
        Me.lblLGainLoss.Location = New System.Drawing.Point(330, 50)
        Me.lblLGainLoss.Name = "lblLGainLoss"
        Me.lblLGainLoss.Size = New System.Drawing.Size(14, 14)
        Me.lblLGainLoss.TabIndex = 7
        Me.lblLGainLoss.Text = "0"
        '
        'lblENoPY
        '
        Me.lblENoPY.AutoSize = True
        Me.lblENoPY.Location = New System.Drawing.Point(130, 80)
        Me.lblENoPY.Name = "lblENoPY"
        Me.lblENoPY.Size = New System.Drawing.Size(14, 14)
        Me.lblENoPY.TabIndex = 8
        Me.lblENoPY.Text = "0"
        '
        'lblENoCY
        '
        Me.lblENoCY.AutoSize = True
        Me.lblENoCY.Location = New System.Drawing.Point(230, 80)
        Me.lblENoCY.Name = "lblENoCY"
        Me.lblENoCY.Size = New System.Drawing.Size(14, 14)
        Me.lblENoCY.TabIndex = 9
        Me.lblENoCY.Text = "0"
        '
        'lblEGainLoss
        '
        Me.lblEGainLoss.AutoSize = True
        Me.lblEGainLoss.Location = New System.Drawing.Point(330, 80)
        Me.lblEGainLoss.Name = "lblEGainLoss"
        Me.lblEGainLoss.Size = New System.Drawing.Size(14, 14)
        Me.lblEGainLoss.TabIndex = 10
        Me.lblEGainLoss.Text = "0"
        '
        'btnOk
        '
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(323, 112)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 25)
        Me.btnOk.TabIndex = 11
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'GainAndLoss
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 150)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblLNoPY)
        Me.Controls.Add(Me.lblLNoCY)
        Me.Controls.Add(Me.lblLGainLoss)
        Me.Controls.Add(Me.lblENoPY)
        Me.Controls.Add(Me.lblENoCY)
        Me.Controls.Add(Me.lblEGainLoss)
        Me.Controls.Add(Me.btnOk)
        Me.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "GainAndLoss"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Learner and Educator Gain / Loss"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblLNoPY As System.Windows.Forms.Label
    Friend WithEvents lblLNoCY As System.Windows.Forms.Label
    Friend WithEvents lblLGainLoss As System.Windows.Forms.Label
    Friend WithEvents lblENoPY As System.Windows.Forms.Label
    Friend WithEvents lblENoCY As System.Windows.Forms.Label
    Friend WithEvents lblEGainLoss As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
