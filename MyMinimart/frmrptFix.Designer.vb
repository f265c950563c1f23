<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmrptFix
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmrptFix))
        Me.crvFix = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.rptFix2 = New MyMinimart.rptFix
        Me.rptFix1 = New MyMinimart.rptFix
        Me.SuspendLayout()
        '
        'crvFix
        '
        Me.crvFix.ActiveViewIndex = 0
        Me.crvFix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvFix.DisplayGroupTree = False
        Me.crvFix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvFix.Location = New System.Drawing.Point(0, 0)
        Me.crvFix.Name = "crvFix"
        Me.crvFix.ReportSource = Me.rptFix2
        Me.crvFix.Size = New System.Drawing.Size(1036, 632)
        Me.crvFix.TabIndex = 0
        '
        'frmrptFix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1036, 632)
        Me.Controls.Add(Me.crvFix)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmrptFix"
        Me.Text = "frmrptFix"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvFix As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents rptFix1 As MyMinimart.rptFix
    Friend WithEvents rptFix2 As MyMinimart.rptFix
End Class
