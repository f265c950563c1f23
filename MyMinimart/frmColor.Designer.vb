<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColor))
        Me.Trgb1 = New System.Windows.Forms.TextBox
        Me.Trgb2 = New System.Windows.Forms.TextBox
        Me.Trgb3 = New System.Windows.Forms.TextBox
        Me.Trgb4 = New System.Windows.Forms.TextBox
        Me.Trgb5 = New System.Windows.Forms.TextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Bdefault = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LshopName = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Trgb1
        '
        Me.Trgb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Trgb1.Location = New System.Drawing.Point(12, 94)
        Me.Trgb1.Name = "Trgb1"
        Me.Trgb1.ReadOnly = True
        Me.Trgb1.Size = New System.Drawing.Size(275, 23)
        Me.Trgb1.TabIndex = 1
        Me.Trgb1.Text = "กำลังซ่อม"
        '
        'Trgb2
        '
        Me.Trgb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Trgb2.Location = New System.Drawing.Point(12, 123)
        Me.Trgb2.Name = "Trgb2"
        Me.Trgb2.ReadOnly = True
        Me.Trgb2.Size = New System.Drawing.Size(275, 23)
        Me.Trgb2.TabIndex = 2
        Me.Trgb2.Text = "ซ่อมเสร็จแล้ว"
        '
        'Trgb3
        '
        Me.Trgb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Trgb3.Location = New System.Drawing.Point(12, 152)
        Me.Trgb3.Name = "Trgb3"
        Me.Trgb3.ReadOnly = True
        Me.Trgb3.Size = New System.Drawing.Size(275, 23)
        Me.Trgb3.TabIndex = 3
        Me.Trgb3.Text = "คืนสินค้าแล้ว"
        '
        'Trgb4
        '
        Me.Trgb4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Trgb4.Location = New System.Drawing.Point(12, 181)
        Me.Trgb4.Name = "Trgb4"
        Me.Trgb4.ReadOnly = True
        Me.Trgb4.Size = New System.Drawing.Size(275, 23)
        Me.Trgb4.TabIndex = 4
        Me.Trgb4.Text = "ส่งศูนย์บริการ"
        '
        'Trgb5
        '
        Me.Trgb5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Trgb5.Location = New System.Drawing.Point(12, 210)
        Me.Trgb5.Name = "Trgb5"
        Me.Trgb5.ReadOnly = True
        Me.Trgb5.Size = New System.Drawing.Size(275, 23)
        Me.Trgb5.TabIndex = 5
        Me.Trgb5.Text = "ซ่อมไม่ได้ ส่งคืน"
        '
        'Bdefault
        '
        Me.Bdefault.Location = New System.Drawing.Point(196, 262)
        Me.Bdefault.Name = "Bdefault"
        Me.Bdefault.Size = New System.Drawing.Size(91, 25)
        Me.Bdefault.TabIndex = 7
        Me.Bdefault.Text = "Default"
        Me.Bdefault.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Panel1.Controls.Add(Me.LshopName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(304, 50)
        Me.Panel1.TabIndex = 37
        '
        'LshopName
        '
        Me.LshopName.AutoSize = True
        Me.LshopName.BackColor = System.Drawing.Color.Transparent
        Me.LshopName.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LshopName.ForeColor = System.Drawing.Color.White
        Me.LshopName.Location = New System.Drawing.Point(3, 9)
        Me.LshopName.Name = "LshopName"
        Me.LshopName.Size = New System.Drawing.Size(284, 29)
        Me.LshopName.TabIndex = 0
        Me.LshopName.Text = "เปลี่ยนสีของแถวตามสถานะ"
        '
        'frmColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(304, 299)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Bdefault)
        Me.Controls.Add(Me.Trgb5)
        Me.Controls.Add(Me.Trgb4)
        Me.Controls.Add(Me.Trgb3)
        Me.Controls.Add(Me.Trgb2)
        Me.Controls.Add(Me.Trgb1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmColor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Color"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Trgb1 As System.Windows.Forms.TextBox
    Friend WithEvents Trgb2 As System.Windows.Forms.TextBox
    Friend WithEvents Trgb3 As System.Windows.Forms.TextBox
    Friend WithEvents Trgb4 As System.Windows.Forms.TextBox
    Friend WithEvents Trgb5 As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Bdefault As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LshopName As System.Windows.Forms.Label
End Class
