<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmrptReportSale2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmrptReportSale2))
        Me.crvReportSale2 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.rptReportSale21 = New MyMinimart.rptReportSale2
        Me.SuspendLayout()
        '
        'crvReportSale2
        '
        Me.crvReportSale2.ActiveViewIndex = 0
        Me.crvReportSale2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvReportSale2.DisplayGroupTree = False
        Me.crvReportSale2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvReportSale2.Location = New System.Drawing.Point(0, 0)
        Me.crvReportSale2.Name = "crvReportSale2"
        Me.crvReportSale2.ReportSource = Me.rptReportSale21
        Me.crvReportSale2.Size = New System.Drawing.Size(999, 628)
        Me.crvReportSale2.TabIndex = 0
        '
        'frmrptReportSale2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 628)
        Me.Controls.Add(Me.crvReportSale2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmrptReportSale2"
        Me.Text = "frmrptReportSale2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvReportSale2 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents rptReportSale21 As MyMinimart.rptReportSale2
End Class
