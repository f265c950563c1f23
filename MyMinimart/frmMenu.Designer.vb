<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Bsale = New System.Windows.Forms.Button
        Me.Bfix = New System.Windows.Forms.Button
        Me.Bdatashop = New System.Windows.Forms.Button
        Me.Bcolor = New System.Windows.Forms.Button
        Me.Bexit = New System.Windows.Forms.Button
        Me.Lshop_name = New System.Windows.Forms.Label
        Me.Lshop_address = New System.Windows.Forms.Label
        Me.Lshop_tel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.MyMinimart.My.Resources.Resources.bgmenu
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Lshop_tel)
        Me.Panel1.Controls.Add(Me.Lshop_address)
        Me.Panel1.Controls.Add(Me.Lshop_name)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 100)
        Me.Panel1.TabIndex = 10
        '
        'Bsale
        '
        Me.Bsale.BackgroundImage = Global.MyMinimart.My.Resources.Resources.bgbttn3
        Me.Bsale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsale.Location = New System.Drawing.Point(30, 140)
        Me.Bsale.Name = "Bsale"
        Me.Bsale.Size = New System.Drawing.Size(240, 40)
        Me.Bsale.TabIndex = 0
        Me.Bsale.Text = "ขายสินค้า"
        Me.Bsale.UseVisualStyleBackColor = True
        '
        'Bfix
        '
        Me.Bfix.BackgroundImage = Global.MyMinimart.My.Resources.Resources.bgbttn3
        Me.Bfix.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bfix.Location = New System.Drawing.Point(30, 190)
        Me.Bfix.Name = "Bfix"
        Me.Bfix.Size = New System.Drawing.Size(240, 40)
        Me.Bfix.TabIndex = 1
        Me.Bfix.Text = "งานซ่อม"
        Me.Bfix.UseVisualStyleBackColor = True
        '
        'Bdatashop
        '
        Me.Bdatashop.BackgroundImage = Global.MyMinimart.My.Resources.Resources.bgbttn3
        Me.Bdatashop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bdatashop.Location = New System.Drawing.Point(30, 240)
        Me.Bdatashop.Name = "Bdatashop"
        Me.Bdatashop.Size = New System.Drawing.Size(240, 40)
        Me.Bdatashop.TabIndex = 2
        Me.Bdatashop.Text = "ข้อมูลกิจการ"
        Me.Bdatashop.UseVisualStyleBackColor = True
        '
        'Bcolor
        '
        Me.Bcolor.BackgroundImage = Global.MyMinimart.My.Resources.Resources.bgbttn3
        Me.Bcolor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcolor.Location = New System.Drawing.Point(30, 290)
        Me.Bcolor.Name = "Bcolor"
        Me.Bcolor.Size = New System.Drawing.Size(240, 40)
        Me.Bcolor.TabIndex = 3
        Me.Bcolor.Text = "สีสถานะงานซ่อม"
        Me.Bcolor.UseVisualStyleBackColor = True
        '
        'Bexit
        '
        Me.Bexit.BackgroundImage = Global.MyMinimart.My.Resources.Resources.bgbttn3
        Me.Bexit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bexit.Location = New System.Drawing.Point(30, 340)
        Me.Bexit.Name = "Bexit"
        Me.Bexit.Size = New System.Drawing.Size(240, 40)
        Me.Bexit.TabIndex = 4
        Me.Bexit.Text = "ออกจากโปรแกรม"
        Me.Bexit.UseVisualStyleBackColor = True
        '
        'Lshop_name
        '
        Me.Lshop_name.AutoSize = True
        Me.Lshop_name.BackColor = System.Drawing.Color.Transparent
        Me.Lshop_name.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lshop_name.ForeColor = System.Drawing.Color.White
        Me.Lshop_name.Location = New System.Drawing.Point(12, 9)
        Me.Lshop_name.Name = "Lshop_name"
        Me.Lshop_name.TabIndex = 0
        Me.Lshop_name.Text = "ชื่อร้าน"
        '
        'Lshop_address
        '
        Me.Lshop_address.AutoSize = True
        Me.Lshop_address.BackColor = System.Drawing.Color.Transparent
        Me.Lshop_address.ForeColor = System.Drawing.Color.White
        Me.Lshop_address.Location = New System.Drawing.Point(14, 48)
        Me.Lshop_address.Name = "Lshop_address"
        Me.Lshop_address.TabIndex = 0
        Me.Lshop_address.Text = "ที่อยู่"
        '
        'Lshop_tel
        '
        Me.Lshop_tel.AutoSize = True
        Me.Lshop_tel.BackColor = System.Drawing.Color.Transparent
        Me.Lshop_tel.ForeColor = System.Drawing.Color.White
        Me.Lshop_tel.Location = New System.Drawing.Point(14, 70)
        Me.Lshop_tel.Name = "Lshop_tel"
        Me.Lshop_tel.TabIndex = 0
        Me.Lshop_tel.Text = "โทรศัพท์"
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = Global.MyMinimart.My.Resources.Resources.bgmain
        Me.ClientSize = New System.Drawing.Size(300, 400)
        Me.Controls.Add(Me.Bexit)
        Me.Controls.Add(Me.Bcolor)
        Me.Controls.Add(Me.Bdatashop)
        Me.Controls.Add(Me.Bfix)
        Me.Controls.Add(Me.Bsale)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เมนูหลัก"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bsale As System.Windows.Forms.Button
    Friend WithEvents Bfix As System.Windows.Forms.Button
    Friend WithEvents Bdatashop As System.Windows.Forms.Button
    Friend WithEvents Bcolor As System.Windows.Forms.Button
    Friend WithEvents Bexit As System.Windows.Forms.Button
    Friend WithEvents Lshop_name As System.Windows.Forms.Label
    Friend WithEvents Lshop_address As System.Windows.Forms.Label
    Friend WithEvents Lshop_tel As System.Windows.Forms.Label
End Class
