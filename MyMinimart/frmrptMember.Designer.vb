<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmrptMember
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmrptMember))
        Me.crvMember = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.rptMember1 = New MyMinimart.rptMember
        Me.SuspendLayout()
        '
        'crvMember
        '
        Me.crvMember.ActiveViewIndex = 0
        Me.crvMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvMember.DisplayGroupTree = False
        Me.crvMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvMember.Location = New System.Drawing.Point(0, 0)
        Me.crvMember.Name = "crvMember"
        Me.crvMember.ReportSource = Me.rptMember1
        Me.crvMember.Size = New System.Drawing.Size(984, 588)
        Me.crvMember.TabIndex = 0
        '
        'frmrptMember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 588)
        Me.Controls.Add(Me.crvMember)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmrptMember"
        Me.Text = "frmrptMember"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvMember As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents rptMember1 As MyMinimart.rptMember
End Class
