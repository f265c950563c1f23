<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmrptPay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmrptPay))
        Me.crvPay = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.rptPay1 = New MyMinimart.rptPay
        Me.SuspendLayout()
        '
        'crvPay
        '
        Me.crvPay.ActiveViewIndex = 0
        Me.crvPay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvPay.DisplayGroupTree = False
        Me.crvPay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvPay.Location = New System.Drawing.Point(0, 0)
        Me.crvPay.Name = "crvPay"
        Me.crvPay.ReportSource = Me.rptPay1
        Me.crvPay.Size = New System.Drawing.Size(1001, 599)
        Me.crvPay.TabIndex = 0
        '
        'frmrptPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 599)
        Me.Controls.Add(Me.crvPay)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmrptPay"
        Me.Text = "frmrptPay"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvPay As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents rptPay1 As MyMinimart.rptPay
End Class
