<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.CryRptView = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.cmdOk = New System.Windows.Forms.Button
        Me.timerViewNow = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'CryRptView
        '
        Me.CryRptView.ActiveViewIndex = -1
        Me.CryRptView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CryRptView.DisplayGroupTree = False
        Me.CryRptView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CryRptView.Location = New System.Drawing.Point(0, 0)
        Me.CryRptView.Name = "CryRptView"
        Me.CryRptView.SelectionFormula = ""
        Me.CryRptView.Size = New System.Drawing.Size(799, 578)
        Me.CryRptView.TabIndex = 0
        Me.CryRptView.ViewTimeSelectionFormula = ""
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.Color.White
        Me.cmdOk.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Maroon
        Me.cmdOk.Location = New System.Drawing.Point(737, 556)
        Me.cmdOk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(62, 22)
        Me.cmdOk.TabIndex = 3
        Me.cmdOk.Text = "&Close"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'timerViewNow
        '
        Me.timerViewNow.Enabled = True
        Me.timerViewNow.Interval = 1000
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(799, 578)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.CryRptView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CryRptView As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents timerViewNow As System.Windows.Forms.Timer
End Class
