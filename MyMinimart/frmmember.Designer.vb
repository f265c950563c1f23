<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmember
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmember))
        Me.dgvmember = New System.Windows.Forms.DataGridView()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tkeywordcus = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PmemberOrp = New System.Windows.Forms.Panel()
        Me.Bprint = New System.Windows.Forms.Button()
        Me.Bcancel = New System.Windows.Forms.Button()
        Me.Badd = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Bdel = New System.Windows.Forms.Button()
        Me.Bedit = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tidcode = New System.Windows.Forms.TextBox()
        Me.Temail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Tname = New System.Windows.Forms.TextBox()
        Me.Tfax = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tshop = New System.Windows.Forms.TextBox()
        Me.Ttel = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Taddress = New System.Windows.Forms.TextBox()
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.dgvmember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PmemberOrp.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvmember
        '
        Me.dgvmember.AllowUserToAddRows = False
        Me.dgvmember.AllowUserToDeleteRows = False
        Me.dgvmember.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvmember.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvmember.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvmember.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvmember.BackgroundColor = System.Drawing.Color.White
        Me.dgvmember.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvmember.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvmember.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvmember.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvmember.EnableHeadersVisualStyles = False
        Me.dgvmember.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvmember.Location = New System.Drawing.Point(455, 101)
        Me.dgvmember.Name = "dgvmember"
        Me.dgvmember.ReadOnly = True
        Me.dgvmember.RowHeadersVisible = False
        Me.dgvmember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvmember.Size = New System.Drawing.Size(540, 488)
        Me.dgvmember.TabIndex = 2
        '
        'Tid
        '
        Me.Tid.BackColor = System.Drawing.Color.White
        Me.Tid.Enabled = False
        Me.Tid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tid.Location = New System.Drawing.Point(116, 40)
        Me.Tid.MaxLength = 10
        Me.Tid.Name = "Tid"
        Me.Tid.Size = New System.Drawing.Size(315, 23)
        Me.Tid.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 22)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "รหัสลูกค้า"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(315, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(218, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "รหัส / เลขบัตรประชาชน / ชื่อ-สกุล / ชื่อร้านค้า"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "ค้นหา"
        '
        'Tkeywordcus
        '
        Me.Tkeywordcus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tkeywordcus.Location = New System.Drawing.Point(41, 9)
        Me.Tkeywordcus.Name = "Tkeywordcus"
        Me.Tkeywordcus.Size = New System.Drawing.Size(270, 23)
        Me.Tkeywordcus.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PmemberOrp)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Tid)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Tidcode)
        Me.GroupBox1.Controls.Add(Me.Temail)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Tname)
        Me.GroupBox1.Controls.Add(Me.Tfax)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Tshop)
        Me.GroupBox1.Controls.Add(Me.Ttel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Taddress)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(442, 535)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลลูกค้า"
        '
        'PmemberOrp
        '
        Me.PmemberOrp.Controls.Add(Me.Bprint)
        Me.PmemberOrp.Controls.Add(Me.Bcancel)
        Me.PmemberOrp.Controls.Add(Me.Badd)
        Me.PmemberOrp.Controls.Add(Me.Bsave)
        Me.PmemberOrp.Controls.Add(Me.Bdel)
        Me.PmemberOrp.Controls.Add(Me.Bedit)
        Me.PmemberOrp.Location = New System.Drawing.Point(12, 301)
        Me.PmemberOrp.Name = "PmemberOrp"
        Me.PmemberOrp.Size = New System.Drawing.Size(424, 83)
        Me.PmemberOrp.TabIndex = 21
        '
        'Bprint
        '
        Me.Bprint.BackColor = System.Drawing.SystemColors.Control
        Me.Bprint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint.ForeColor = System.Drawing.Color.Black
        Me.Bprint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprint.Location = New System.Drawing.Point(290, 51)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(130, 30)
        Me.Bprint.TabIndex = 13
        Me.Bprint.Text = "พิมพ์รายชื่อลูกค้า"
        Me.Bprint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprint.UseVisualStyleBackColor = True
        '
        'Bcancel
        '
        Me.Bcancel.BackColor = System.Drawing.SystemColors.Control
        Me.Bcancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.Black
        Me.Bcancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel.Location = New System.Drawing.Point(357, 4)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(63, 34)
        Me.Bcancel.TabIndex = 12
        Me.Bcancel.Text = "ยกเลิก"
        Me.Bcancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcancel.UseVisualStyleBackColor = True
        '
        'Badd
        '
        Me.Badd.BackColor = System.Drawing.SystemColors.Control
        Me.Badd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Badd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd.ForeColor = System.Drawing.Color.Black
        Me.Badd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd.Location = New System.Drawing.Point(104, 4)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(63, 34)
        Me.Badd.TabIndex = 8
        Me.Badd.Text = "เพิ่ม"
        Me.Badd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Badd.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.BackColor = System.Drawing.SystemColors.Control
        Me.Bsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.Black
        Me.Bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave.Location = New System.Drawing.Point(290, 4)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(63, 34)
        Me.Bsave.TabIndex = 11
        Me.Bsave.Text = "บันทึก"
        Me.Bsave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'Bdel
        '
        Me.Bdel.BackColor = System.Drawing.SystemColors.Control
        Me.Bdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bdel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel.ForeColor = System.Drawing.Color.Black
        Me.Bdel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bdel.Location = New System.Drawing.Point(166, 4)
        Me.Bdel.Name = "Bdel"
        Me.Bdel.Size = New System.Drawing.Size(63, 34)
        Me.Bdel.TabIndex = 9
        Me.Bdel.Text = "ลบ"
        Me.Bdel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bdel.UseVisualStyleBackColor = True
        '
        'Bedit
        '
        Me.Bedit.BackColor = System.Drawing.SystemColors.Control
        Me.Bedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bedit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit.ForeColor = System.Drawing.Color.Black
        Me.Bedit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bedit.Location = New System.Drawing.Point(228, 4)
        Me.Bedit.Name = "Bedit"
        Me.Bedit.Size = New System.Drawing.Size(63, 34)
        Me.Bedit.TabIndex = 10
        Me.Bedit.Text = "แก้ไข"
        Me.Bedit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bedit.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 22)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "เลขบัตรประชาชน"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tidcode
        '
        Me.Tidcode.BackColor = System.Drawing.Color.White
        Me.Tidcode.Enabled = False
        Me.Tidcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tidcode.Location = New System.Drawing.Point(116, 69)
        Me.Tidcode.MaxLength = 13
        Me.Tidcode.Name = "Tidcode"
        Me.Tidcode.Size = New System.Drawing.Size(315, 23)
        Me.Tidcode.TabIndex = 1
        '
        'Temail
        '
        Me.Temail.BackColor = System.Drawing.Color.White
        Me.Temail.Enabled = False
        Me.Temail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Temail.Location = New System.Drawing.Point(116, 243)
        Me.Temail.MaxLength = 30
        Me.Temail.Name = "Temail"
        Me.Temail.Size = New System.Drawing.Size(315, 23)
        Me.Temail.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 22)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "ชื่อ - นามสกุล"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(9, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 22)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "E-mail"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tname
        '
        Me.Tname.BackColor = System.Drawing.Color.White
        Me.Tname.Enabled = False
        Me.Tname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tname.Location = New System.Drawing.Point(116, 98)
        Me.Tname.MaxLength = 100
        Me.Tname.Name = "Tname"
        Me.Tname.Size = New System.Drawing.Size(315, 23)
        Me.Tname.TabIndex = 2
        '
        'Tfax
        '
        Me.Tfax.BackColor = System.Drawing.Color.White
        Me.Tfax.Enabled = False
        Me.Tfax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tfax.Location = New System.Drawing.Point(116, 214)
        Me.Tfax.MaxLength = 20
        Me.Tfax.Name = "Tfax"
        Me.Tfax.Size = New System.Drawing.Size(315, 23)
        Me.Tfax.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(9, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 22)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "ร้านค้า/หน่วยงาน"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(9, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 22)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "แฟกซ์"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tshop
        '
        Me.Tshop.BackColor = System.Drawing.Color.White
        Me.Tshop.Enabled = False
        Me.Tshop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tshop.Location = New System.Drawing.Point(116, 127)
        Me.Tshop.MaxLength = 100
        Me.Tshop.Name = "Tshop"
        Me.Tshop.Size = New System.Drawing.Size(315, 23)
        Me.Tshop.TabIndex = 3
        '
        'Ttel
        '
        Me.Ttel.BackColor = System.Drawing.Color.White
        Me.Ttel.Enabled = False
        Me.Ttel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttel.Location = New System.Drawing.Point(116, 185)
        Me.Ttel.MaxLength = 30
        Me.Ttel.Name = "Ttel"
        Me.Ttel.Size = New System.Drawing.Size(315, 23)
        Me.Ttel.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 156)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 22)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "ที่อยู่"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(9, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 22)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "เบอร์โทรศัพท์"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Taddress
        '
        Me.Taddress.BackColor = System.Drawing.Color.White
        Me.Taddress.Enabled = False
        Me.Taddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Taddress.Location = New System.Drawing.Point(116, 156)
        Me.Taddress.MaxLength = 100
        Me.Taddress.Name = "Taddress"
        Me.Taddress.Size = New System.Drawing.Size(315, 23)
        Me.Taddress.TabIndex = 4
        '
        'sslbluser
        '
        Me.sslbluser.BackColor = System.Drawing.Color.Transparent
        Me.sslbluser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sslbluser.Image = My.Resources.Resources.user1
        Me.sslbluser.Name = "sslbluser"
        Me.sslbluser.Size = New System.Drawing.Size(75, 17)
        Me.sslbluser.Text = "ผู้ใช้งาน :"
        '
        'sslbluser1
        '
        Me.sslbluser1.BackColor = System.Drawing.Color.Transparent
        Me.sslbluser1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sslbluser1.ForeColor = System.Drawing.Color.Blue
        Me.sslbluser1.Name = "sslbluser1"
        Me.sslbluser1.Size = New System.Drawing.Size(0, 17)
        '
        'sslbldate
        '
        Me.sslbldate.BackColor = System.Drawing.Color.Transparent
        Me.sslbldate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sslbldate.Image = My.Resources.Resources.calendar
        Me.sslbldate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sslbldate.Name = "sslbldate"
        Me.sslbldate.Size = New System.Drawing.Size(56, 17)
        Me.sslbldate.Text = "วันที่ :"
        '
        'sslbldate1
        '
        Me.sslbldate1.BackColor = System.Drawing.Color.Transparent
        Me.sslbldate1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sslbldate1.Name = "sslbldate1"
        Me.sslbldate1.Size = New System.Drawing.Size(0, 17)
        '
        'sslbltime
        '
        Me.sslbltime.BackColor = System.Drawing.Color.Transparent
        Me.sslbltime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sslbltime.Image = My.Resources.Resources.watch
        Me.sslbltime.Name = "sslbltime"
        Me.sslbltime.Size = New System.Drawing.Size(57, 17)
        Me.sslbltime.Text = "เวลา :"
        '
        'sslbltime1
        '
        Me.sslbltime1.BackColor = System.Drawing.Color.Transparent
        Me.sslbltime1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sslbltime1.Name = "sslbltime1"
        Me.sslbltime1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(113, 47)
        Me.ToolStripLabel1.Text = "ข้อมูลลูกค้า"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.bgmenu
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(999, 50)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Tkeywordcus)
        Me.Panel1.Location = New System.Drawing.Point(455, 62)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(540, 39)
        Me.Panel1.TabIndex = 22
        '
        'frmmember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.BackgroundImage = My.Resources.Resources.bgmain
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(999, 598)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dgvmember)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmmember"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ข้อมูลลูกค้า"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvmember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PmemberOrp.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvmember As System.Windows.Forms.DataGridView
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tkeywordcus As System.Windows.Forms.TextBox
    Friend WithEvents Tidcode As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Temail As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Tfax As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Ttel As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Taddress As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tshop As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Bcancel As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Bedit As System.Windows.Forms.Button
    Friend WithEvents Bdel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbluser1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents PmemberOrp As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bprint As System.Windows.Forms.Button
End Class
