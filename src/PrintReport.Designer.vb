<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintReport))
        Me.gbPrint = New System.Windows.Forms.GroupBox
        Me.crvPrintOrder = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.chbViewMax = New System.Windows.Forms.CheckBox
        Me.btnDone = New System.Windows.Forms.Button
        Me.gbPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbPrint
        '
        Me.gbPrint.BackgroundImage = CType(resources.GetObject("gbPrint.BackgroundImage"), System.Drawing.Image)
        Me.gbPrint.Controls.Add(Me.crvPrintOrder)
        Me.gbPrint.Location = New System.Drawing.Point(12, 32)
        Me.gbPrint.Name = "gbPrint"
        Me.gbPrint.Size = New System.Drawing.Size(709, 529)
        Me.gbPrint.TabIndex = 0
        Me.gbPrint.TabStop = False
        '
        'crvPrintOrder
        '
        Me.crvPrintOrder.ActiveViewIndex = -1
        Me.crvPrintOrder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvPrintOrder.DisplayGroupTree = False
        Me.crvPrintOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvPrintOrder.Location = New System.Drawing.Point(3, 16)
        Me.crvPrintOrder.Name = "crvPrintOrder"
        Me.crvPrintOrder.SelectionFormula = ""
        Me.crvPrintOrder.Size = New System.Drawing.Size(703, 510)
        Me.crvPrintOrder.TabIndex = 0
        Me.crvPrintOrder.ViewTimeSelectionFormula = ""
        '
        'chbViewMax
        '
        Me.chbViewMax.AutoSize = True
        Me.chbViewMax.BackgroundImage = CType(resources.GetObject("chbViewMax.BackgroundImage"), System.Drawing.Image)
        Me.chbViewMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chbViewMax.Location = New System.Drawing.Point(12, 9)
        Me.chbViewMax.Name = "chbViewMax"
        Me.chbViewMax.Size = New System.Drawing.Size(69, 17)
        Me.chbViewMax.TabIndex = 70
        Me.chbViewMax.Text = "View Max"
        Me.chbViewMax.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.BackgroundImage = CType(resources.GetObject("btnDone.BackgroundImage"), System.Drawing.Image)
        Me.btnDone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDone.Location = New System.Drawing.Point(88, 9)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 23)
        Me.btnDone.TabIndex = 71
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'PrintReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(729, 567)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.chbViewMax)
        Me.Controls.Add(Me.gbPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAMS Reality Check::.. Print Report"
        Me.gbPrint.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbPrint As System.Windows.Forms.GroupBox
    Friend WithEvents crvPrintOrder As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents chbViewMax As System.Windows.Forms.CheckBox
    Friend WithEvents btnDone As System.Windows.Forms.Button
End Class
