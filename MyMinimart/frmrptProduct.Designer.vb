<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmrptProduct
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmrptProduct))
        Me.crvProduct = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.rptProduct1 = New MyMinimart.rptProduct
        Me.SuspendLayout()
        '
        'crvProduct
        '
        Me.crvProduct.ActiveViewIndex = 0
        Me.crvProduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crvProduct.DisplayGroupTree = False
        Me.crvProduct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crvProduct.Location = New System.Drawing.Point(0, 0)
        Me.crvProduct.Name = "crvProduct"
        Me.crvProduct.ReportSource = Me.rptProduct1
        Me.crvProduct.Size = New System.Drawing.Size(810, 478)
        Me.crvProduct.TabIndex = 0
        '
        'frmrptProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 478)
        Me.Controls.Add(Me.crvProduct)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmrptProduct"
        Me.Text = "frmrptProduct"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crvProduct As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents rptProduct1 As MyMinimart.rptProduct
End Class
