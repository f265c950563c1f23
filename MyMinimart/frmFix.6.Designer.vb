Partial Class frmFix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BaddCpro.TabIndex = 241
        Me.BaddCpro.Text = "เพิ่ม"
        Me.BaddCpro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BaddCpro.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label57.Location = New System.Drawing.Point(7, 9)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 16)
        Me.Label57.TabIndex = 210
        Me.Label57.Text = "ค้นหา"
        '
        'TexitCpro
        '
        Me.TexitCpro.BackColor = System.Drawing.SystemColors.Control
        Me.TexitCpro.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.TexitCpro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TexitCpro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TexitCpro.ForeColor = System.Drawing.Color.White
        Me.TexitCpro.Image = My.Resources.Resources.closepanel
        Me.TexitCpro.Location = New System.Drawing.Point(267, 0)
        Me.TexitCpro.Name = "TexitCpro"
        Me.TexitCpro.Size = New System.Drawing.Size(42, 25)
        Me.TexitCpro.TabIndex = 209
        Me.TexitCpro.UseVisualStyleBackColor = False
        '
        'TsearchCpro
        '
        Me.TsearchCpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TsearchCpro.Location = New System.Drawing.Point(49, 4)
        Me.TsearchCpro.Name = "TsearchCpro"
        Me.TsearchCpro.Size = New System.Drawing.Size(213, 23)
        Me.TsearchCpro.TabIndex = 208
        '
        'dgvCpro
        '
        Me.dgvCpro.AllowUserToAddRows = False
        Me.dgvCpro.AllowUserToDeleteRows = False
        Me.dgvCpro.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvCpro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvCpro.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvCpro.BackgroundColor = System.Drawing.Color.White
        Me.dgvCpro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvCpro.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCpro.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvCpro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCpro.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCpro.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgvCpro.EnableHeadersVisualStyles = False
        Me.dgvCpro.GridColor = System.Drawing.Color.White
        Me.dgvCpro.Location = New System.Drawing.Point(0, 32)
        Me.dgvCpro.Name = "dgvCpro"
        Me.dgvCpro.ReadOnly = True
        Me.dgvCpro.RowHeadersVisible = False
        Me.dgvCpro.RowTemplate.Height = 26
        Me.dgvCpro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCpro.Size = New System.Drawing.Size(309, 130)
        Me.dgvCpro.TabIndex = 206
        '
        'Pstatus
        '
        Me.Pstatus.BackColor = System.Drawing.Color.White
        Me.Pstatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pstatus.Controls.Add(Me.BclosePstatus)
        Me.Pstatus.Controls.Add(Me.Label29)
        Me.Pstatus.Controls.Add(Me.dgvstatus)
        Me.Pstatus.Location = New System.Drawing.Point(424, 180)
        Me.Pstatus.Name = "Pstatus"
        Me.Pstatus.Size = New System.Drawing.Size(181, 140)
        Me.Pstatus.TabIndex = 253
        Me.Pstatus.Visible = False
        '
        'BclosePstatus
        '
        Me.BclosePstatus.BackColor = System.Drawing.SystemColors.Control
        Me.BclosePstatus.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.BclosePstatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BclosePstatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclosePstatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BclosePstatus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePstatus.ForeColor = System.Drawing.Color.Blue
        Me.BclosePstatus.Image = My.Resources.Resources.closepanel
        Me.BclosePstatus.Location = New System.Drawing.Point(143, 0)
        Me.BclosePstatus.Name = "BclosePstatus"
        Me.BclosePstatus.Size = New System.Drawing.Size(36, 25)
        Me.BclosePstatus.TabIndex = 38
        Me.BclosePstatus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BclosePstatus.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(179, 25)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "เลือกสถานะ"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvstatus
        '
        Me.dgvstatus.AllowUserToAddRows = False
        Me.dgvstatus.AllowUserToDeleteRows = False
        Me.dgvstatus.AllowUserToResizeRows = False
        Me.dgvstatus.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvstatus.BackgroundColor = System.Drawing.Color.White
        Me.dgvstatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvstatus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvstatus.ColumnHeadersVisible = False
        Me.dgvstatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dgvstatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvstatus.GridColor = System.Drawing.Color.Gainsboro
        Me.dgvstatus.Location = New System.Drawing.Point(0, 25)
        Me.dgvstatus.MultiSelect = False
        Me.dgvstatus.Name = "dgvstatus"
        Me.dgvstatus.ReadOnly = True
        Me.dgvstatus.RowHeadersVisible = False
        Me.dgvstatus.RowTemplate.Height = 26
        Me.dgvstatus.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvstatus.Size = New System.Drawing.Size(179, 113)
        Me.dgvstatus.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(440, 294)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 16)
        Me.Label25.TabIndex = 120
        Me.Label25.Text = "วันนัดรับสินค้า"
        '
        'Tbrand_name
        '
        Me.Tbrand_name.BackColor = System.Drawing.Color.White
        Me.Tbrand_name.Location = New System.Drawing.Point(607, 78)
        Me.Tbrand_name.MaxLength = 50
        Me.Tbrand_name.Name = "Tbrand_name"
        Me.Tbrand_name.ReadOnly = True
        Me.Tbrand_name.Size = New System.Drawing.Size(131, 23)
        Me.Tbrand_name.TabIndex = 9
        '
        'Tmanage_name
        '
        Me.Tmanage_name.BackColor = System.Drawing.Color.White
        Me.Tmanage_name.Location = New System.Drawing.Point(607, 134)
        Me.Tmanage_name.MaxLength = 100
        Me.Tmanage_name.Name = "Tmanage_name"
        Me.Tmanage_name.ReadOnly = True
        Me.Tmanage_name.Size = New System.Drawing.Size(131, 23)
        Me.Tmanage_name.TabIndex = 15
        '
        'Tpro_name
        '
        Me.Tpro_name.BackColor = System.Drawing.Color.White
        Me.Tpro_name.Location = New System.Drawing.Point(197, 78)
        Me.Tpro_name.MaxLength = 100
        Me.Tpro_name.Name = "Tpro_name"
        Me.Tpro_name.ReadOnly = True
        Me.Tpro_name.Size = New System.Drawing.Size(193, 23)
        Me.Tpro_name.TabIndex = 6
        '
        'Tbrand_id
        '
        Me.Tbrand_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tbrand_id.Location = New System.Drawing.Point(560, 78)
        Me.Tbrand_id.MaxLength = 10
        Me.Tbrand_id.Name = "Tbrand_id"
        Me.Tbrand_id.ReadOnly = True
        Me.Tbrand_id.Size = New System.Drawing.Size(45, 23)
        Me.Tbrand_id.TabIndex = 8
        '
        'Tmanage_id
        '
        Me.Tmanage_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tmanage_id.Location = New System.Drawing.Point(560, 134)
        Me.Tmanage_id.MaxLength = 3
        Me.Tmanage_id.Name = "Tmanage_id"
        Me.Tmanage_id.ReadOnly = True
        Me.Tmanage_id.Size = New System.Drawing.Size(45, 23)
        Me.Tmanage_id.TabIndex = 14
        '
        'Tpro_id
        '
        Me.Tpro_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tpro_id.Location = New System.Drawing.Point(150, 78)
        Me.Tpro_id.MaxLength = 3
        Me.Tpro_id.Name = "Tpro_id"
        Me.Tpro_id.ReadOnly = True
        Me.Tpro_id.Size = New System.Drawing.Size(45, 23)
        Me.Tpro_id.TabIndex = 5
        '
        'Bstatus
        '
        Me.Bstatus.BackColor = System.Drawing.SystemColors.Control
        Me.Bstatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bstatus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bstatus.ForeColor = System.Drawing.Color.Blue
        Me.Bstatus.Location = New System.Drawing.Point(392, 317)
        Me.Bstatus.Name = "Bstatus"
        Me.Bstatus.Size = New System.Drawing.Size(30, 25)
        Me.Bstatus.TabIndex = 23
        Me.Bstatus.Text = "..."
        Me.Bstatus.UseVisualStyleBackColor = False
        '
        'Tstatus
        '
        Me.Tstatus.BackColor = System.Drawing.Color.White
        Me.Tstatus.Location = New System.Drawing.Point(150, 318)
        Me.Tstatus.MaxLength = 30
        Me.Tstatus.Name = "Tstatus"
        Me.Tstatus.ReadOnly = True
        Me.Tstatus.Size = New System.Drawing.Size(240, 23)
        Me.Tstatus.TabIndex = 22
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(10, 322)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(92, 16)
        Me.Label28.TabIndex = 121
        Me.Label28.Text = "สถานะการซ่อม"
        '
        'dtp_give
        '
        Me.dtp_give.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_give.Location = New System.Drawing.Point(560, 290)
        Me.dtp_give.Name = "dtp_give"
        Me.dtp_give.Size = New System.Drawing.Size(210, 23)
        Me.dtp_give.TabIndex = 21
        '
        'Bmanage
        '
        Me.Bmanage.BackColor = System.Drawing.SystemColors.Control
        Me.Bmanage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bmanage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bmanage.ForeColor = System.Drawing.Color.Blue
        Me.Bmanage.Location = New System.Drawing.Point(740, 133)
        Me.Bmanage.Name = "Bmanage"
        Me.Bmanage.Size = New System.Drawing.Size(30, 25)
        Me.Bmanage.TabIndex = 16
        Me.Bmanage.Text = "..."
        Me.Bmanage.UseVisualStyleBackColor = False
        '
        'Bcus
        '
        Me.Bcus.BackColor = System.Drawing.SystemColors.Control
        Me.Bcus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcus.ForeColor = System.Drawing.Color.Blue
        Me.Bcus.Location = New System.Drawing.Point(392, 21)
        Me.Bcus.Name = "Bcus"
        Me.Bcus.Size = New System.Drawing.Size(30, 25)
        Me.Bcus.TabIndex = 2
        Me.Bcus.Text = "..."
        Me.Bcus.UseVisualStyleBackColor = False
        '
        'Bpro
        '
        Me.Bpro.BackColor = System.Drawing.SystemColors.Control
        Me.Bpro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bpro.ForeColor = System.Drawing.Color.Blue
        Me.Bpro.Location = New System.Drawing.Point(392, 77)
        Me.Bpro.Name = "Bpro"
        Me.Bpro.Size = New System.Drawing.Size(30, 25)
        Me.Bpro.TabIndex = 7
        Me.Bpro.Text = "..."
        Me.Bpro.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Cbox)
        Me.GroupBox2.Controls.Add(Me.Cmouse)
        Me.GroupBox2.Controls.Add(Me.Cbag)
        Me.GroupBox2.Controls.Add(Me.Ckb)
        Me.GroupBox2.Controls.Add(Me.Cadap)
        Me.GroupBox2.Controls.Add(Me.Csp)
        Me.GroupBox2.Controls.Add(Me.Cusb)
        Me.GroupBox2.Controls.Add(Me.Cac)
        Me.GroupBox2.Controls.Add(Me.Ccd)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Tother)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(760, 68)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "อุปกรณ์ที่นำมาด้วย"
        '
        'Cbox
        '
        Me.Cbox.AutoSize = True
        Me.Cbox.BackColor = System.Drawing.Color.Transparent
        Me.Cbox.Location = New System.Drawing.Point(700, 18)
        Me.Cbox.Name = "Cbox"
        Me.Cbox.Size = New System.Drawing.Size(55, 20)
        Me.Cbox.TabIndex = 9
        Me.Cbox.Text = "กล่อง"
        Me.Cbox.UseVisualStyleBackColor = False
        '
        'Cmouse
        '
        Me.Cmouse.AutoSize = True
        Me.Cmouse.BackColor = System.Drawing.Color.Transparent
        Me.Cmouse.Location = New System.Drawing.Point(440, 18)
        Me.Cmouse.Name = "Cmouse"
        Me.Cmouse.Size = New System.Drawing.Size(65, 20)
        Me.Cmouse.TabIndex = 6
        Me.Cmouse.Text = "Mouse"
        Me.Cmouse.UseVisualStyleBackColor = False
        '
        'Cbag
        '
        Me.Cbag.AutoSize = True
        Me.Cbag.BackColor = System.Drawing.Color.Transparent
        Me.Cbag.Location = New System.Drawing.Point(195, 18)
        Me.Cbag.Name = "Cbag"
        Me.Cbag.Size = New System.Drawing.Size(70, 20)
        Me.Cbag.TabIndex = 3
        Me.Cbag.Text = "กระเป๋า"
        Me.Cbag.UseVisualStyleBackColor = False
        '
        'Ckb
        '
        Me.Ckb.AutoSize = True
        Me.Ckb.BackColor = System.Drawing.Color.Transparent
        Me.Ckb.Location = New System.Drawing.Point(605, 18)
        Me.Ckb.Name = "Ckb"
        Me.Ckb.Size = New System.Drawing.Size(85, 20)
        Me.Ckb.TabIndex = 8
        Me.Ckb.Text = "Keyboard"
        Me.Ckb.UseVisualStyleBackColor = False
        '
        'Cadap
        '
        Me.Cadap.AutoSize = True
        Me.Cadap.BackColor = System.Drawing.Color.Transparent
        Me.Cadap.Location = New System.Drawing.Point(355, 18)
        Me.Cadap.Name = "Cadap"
        Me.Cadap.Size = New System.Drawing.Size(75, 20)
        Me.Cadap.TabIndex = 5
        Me.Cadap.Text = "Adapter"
        Me.Cadap.UseVisualStyleBackColor = False
        '
        'Csp
        '
        Me.Csp.AutoSize = True
        Me.Csp.BackColor = System.Drawing.Color.Transparent
        Me.Csp.Location = New System.Drawing.Point(120, 18)
        Me.Csp.Name = "Csp"
        Me.Csp.Size = New System.Drawing.Size(65, 20)
        Me.Csp.TabIndex = 2
        Me.Csp.Text = "ลำโพง"
        Me.Csp.UseVisualStyleBackColor = False
        '
        'Cusb
        '
        Me.Cusb.AutoSize = True
        Me.Cusb.BackColor = System.Drawing.Color.Transparent
        Me.Cusb.Location = New System.Drawing.Point(515, 18)
        Me.Cusb.Name = "Cusb"
        Me.Cusb.Size = New System.Drawing.Size(80, 20)
        Me.Cusb.TabIndex = 7
        Me.Cusb.Text = "สาย USB"
        Me.Cusb.UseVisualStyleBackColor = False
        '
        'Cac
        '
        Me.Cac.AutoSize = True
        Me.Cac.BackColor = System.Drawing.Color.Transparent
        Me.Cac.Location = New System.Drawing.Point(275, 18)
        Me.Cac.Name = "Cac"
        Me.Cac.Size = New System.Drawing.Size(70, 20)
        Me.Cac.TabIndex = 4
        Me.Cac.Text = "สาย AC"
        Me.Cac.UseVisualStyleBackColor = False
        '
        'Ccd
        '
        Me.Ccd.AutoSize = True
        Me.Ccd.BackColor = System.Drawing.Color.Transparent
        Me.Ccd.Location = New System.Drawing.Point(10, 18)
        Me.Ccd.Name = "Ccd"
        Me.Ccd.Size = New System.Drawing.Size(100, 20)
        Me.Ccd.TabIndex = 1
        Me.Ccd.Text = "แผ่น CD/DVD"
        Me.Ccd.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(10, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 16)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "อุปกรณ์อื่นๆ"
        '
        'Tother
        '
        Me.Tother.BackColor = System.Drawing.Color.White
        Me.Tother.Location = New System.Drawing.Point(100, 41)
        Me.Tother.MaxLength = 100
        Me.Tother.Name = "Tother"
        Me.Tother.Size = New System.Drawing.Size(650, 23)
        Me.Tother.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(10, 266)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(132, 16)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "การซ่อม/เปลี่ยนอะไหล่"
        '
        'Tarai
        '
        Me.Tarai.BackColor = System.Drawing.Color.White
        Me.Tarai.Location = New System.Drawing.Point(150, 262)
        Me.Tarai.MaxLength = 255
        Me.Tarai.Name = "Tarai"
        Me.Tarai.Size = New System.Drawing.Size(620, 23)
        Me.Tarai.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(306, 294)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 16)
        Me.Label10.TabIndex = 123
        Me.Label10.Text = "บาท"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(10, 294)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 16)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "ประเมินราคา"
        '
        'Tmoney_rate
        '
        Me.Tmoney_rate.BackColor = System.Drawing.Color.White
        Me.Tmoney_rate.Location = New System.Drawing.Point(150, 290)
        Me.Tmoney_rate.MaxLength = 20
        Me.Tmoney_rate.Name = "Tmoney_rate"
        Me.Tmoney_rate.Size = New System.Drawing.Size(150, 23)
        Me.Tmoney_rate.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(10, 238)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 16)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "อาการเสีย"
        '
        'Tlost
        '
        Me.Tlost.BackColor = System.Drawing.Color.White
        Me.Tlost.Location = New System.Drawing.Point(150, 234)
        Me.Tlost.MaxLength = 255
        Me.Tlost.Name = "Tlost"
        Me.Tlost.Size = New System.Drawing.Size(620, 23)
        Me.Tlost.TabIndex = 18
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(440, 138)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 16)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "การจัดการข้อมูล"
        '
        'Ttel
        '
        Me.Ttel.BackColor = System.Drawing.Color.White
        Me.Ttel.Location = New System.Drawing.Point(560, 22)
        Me.Ttel.MaxLength = 50
        Me.Ttel.Name = "Ttel"
        Me.Ttel.Size = New System.Drawing.Size(210, 23)
        Me.Ttel.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(440, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 127
        Me.Label6.Text = "เบอร์โทรศัพท์"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(10, 138)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 128
        Me.Label11.Text = "Serial Number"
        '
        'Tcus
        '
        Me.Tcus.BackColor = System.Drawing.Color.White
        Me.Tcus.Location = New System.Drawing.Point(150, 22)
        Me.Tcus.MaxLength = 100
        Me.Tcus.Name = "Tcus"
        Me.Tcus.Size = New System.Drawing.Size(240, 23)
        Me.Tcus.TabIndex = 1
        '
        'Tsn
        '
        Me.Tsn.BackColor = System.Drawing.Color.White
        Me.Tsn.Location = New System.Drawing.Point(150, 134)
        Me.Tsn.MaxLength = 50
        Me.Tsn.Name = "Tsn"
        Me.Tsn.Size = New System.Drawing.Size(240, 23)
        Me.Tsn.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(10, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 129
        Me.Label5.Text = "ชื่อลูกค้า"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(440, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 16)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "สี"
        '
        'Taddress
        '
        Me.Taddress.BackColor = System.Drawing.Color.White
        Me.Taddress.Location = New System.Drawing.Point(150, 50)
        Me.Taddress.MaxLength = 255
        Me.Taddress.Name = "Taddress"
        Me.Taddress.Size = New System.Drawing.Size(620, 23)
        Me.Taddress.TabIndex = 4
        '
        'Tcolor
        '
        Me.Tcolor.BackColor = System.Drawing.Color.White
        Me.Tcolor.Location = New System.Drawing.Point(560, 106)
        Me.Tcolor.MaxLength = 50
        Me.Tcolor.Name = "Tcolor"
        Me.Tcolor.Size = New System.Drawing.Size(210, 23)
        Me.Tcolor.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 16)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "ที่อยู่"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(10, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 16)
        Me.Label7.TabIndex = 132
        Me.Label7.Text = "รุ่น"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(10, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 133
        Me.Label9.Text = "ประเภทสินค้า"
        '
        'Tmodel
        '
        Me.Tmodel.BackColor = System.Drawing.Color.White
        Me.Tmodel.Location = New System.Drawing.Point(150, 106)
        Me.Tmodel.MaxLength = 50
        Me.Tmodel.Name = "Tmodel"
        Me.Tmodel.Size = New System.Drawing.Size(240, 23)
        Me.Tmodel.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(440, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 16)
        Me.Label8.TabIndex = 134
        Me.Label8.Text = "ยี่ห้อ"
        '
        'Bbrand
        '
        Me.Bbrand.BackColor = System.Drawing.SystemColors.Control
        Me.Bbrand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bbrand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bbrand.ForeColor = System.Drawing.Color.Blue
        Me.Bbrand.Location = New System.Drawing.Point(740, 77)
        Me.Bbrand.Name = "Bbrand"
        Me.Bbrand.Size = New System.Drawing.Size(30, 25)
        Me.Bbrand.TabIndex = 10
        Me.Bbrand.Text = "..."
        Me.Bbrand.UseVisualStyleBackColor = False
        '
        'Gclaim
        '
        Me.Gclaim.BackColor = System.Drawing.Color.Transparent
        Me.Gclaim.Controls.Add(Me.BclearCadd2)
        Me.Gclaim.Controls.Add(Me.BclearCadd1)
        Me.Gclaim.Controls.Add(Me.TCadd_name2)
        Me.Gclaim.Controls.Add(Me.TCadd_name1)
        Me.Gclaim.Controls.Add(Me.TCpro_name2)
        Me.Gclaim.Controls.Add(Me.TCpro_name1)
        Me.Gclaim.Controls.Add(Me.BCto2)
        Me.Gclaim.Controls.Add(Me.TCadd_id2)
        Me.Gclaim.Controls.Add(Me.BCto1)
        Me.Gclaim.Controls.Add(Me.TCadd_id1)
        Me.Gclaim.Controls.Add(Me.BCdevice2)
        Me.Gclaim.Controls.Add(Me.TCpro_id2)
        Me.Gclaim.Controls.Add(Me.BCdevice1)
        Me.Gclaim.Controls.Add(Me.TCpro_id1)
        Me.Gclaim.Controls.Add(Me.TCbrand2)
        Me.Gclaim.Controls.Add(Me.Label24)
        Me.Gclaim.Controls.Add(Me.TCbrand1)
        Me.Gclaim.Controls.Add(Me.TCreceive2)
        Me.Gclaim.Controls.Add(Me.TCreceive1)
        Me.Gclaim.Controls.Add(Me.TCsend2)
        Me.Gclaim.Controls.Add(Me.TCsend1)
        Me.Gclaim.Controls.Add(Me.Label34)
        Me.Gclaim.Controls.Add(Me.Label30)
        Me.Gclaim.Controls.Add(Me.Label26)
        Me.Gclaim.Controls.Add(Me.Label21)
        Me.Gclaim.Controls.Add(Me.Label20)
        Me.Gclaim.Controls.Add(Me.Label19)
        Me.Gclaim.Enabled = False
        Me.Gclaim.Location = New System.Drawing.Point(10, 346)
        Me.Gclaim.Name = "Gclaim"
        Me.Gclaim.Size = New System.Drawing.Size(978, 92)
        Me.Gclaim.TabIndex = 24
        Me.Gclaim.TabStop = False
        Me.Gclaim.Text = "ส่งเคลมอุปกรณ์"
        '
        'BclearCadd2
        '
        Me.BclearCadd2.BackColor = System.Drawing.SystemColors.Control
        Me.BclearCadd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclearCadd2.Location = New System.Drawing.Point(896, 62)
        Me.BclearCadd2.Name = "BclearCadd2"
        Me.BclearCadd2.Size = New System.Drawing.Size(72, 25)
        Me.BclearCadd2.TabIndex = 21
        Me.BclearCadd2.Text = "ล้าง"
        Me.BclearCadd2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BclearCadd2.UseVisualStyleBackColor = True
        '
        'BclearCadd1
        '
        Me.BclearCadd1.BackColor = System.Drawing.SystemColors.Control
        Me.BclearCadd1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclearCadd1.Location = New System.Drawing.Point(896, 35)
        Me.BclearCadd1.Name = "BclearCadd1"
        Me.BclearCadd1.Size = New System.Drawing.Size(72, 25)
        Me.BclearCadd1.TabIndex = 10
        Me.BclearCadd1.Text = "ล้าง"
        Me.BclearCadd1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BclearCadd1.UseVisualStyleBackColor = True
        '
        'TCadd_name2
        '
        Me.TCadd_name2.BackColor = System.Drawing.Color.White
        Me.TCadd_name2.Location = New System.Drawing.Point(444, 63)
        Me.TCadd_name2.MaxLength = 30
        Me.TCadd_name2.Name = "TCadd_name2"
        Me.TCadd_name2.ReadOnly = True
        Me.TCadd_name2.Size = New System.Drawing.Size(190, 23)
        Me.TCadd_name2.TabIndex = 17
        '
        'TCadd_name1
        '
        Me.TCadd_name1.BackColor = System.Drawing.Color.White
        Me.TCadd_name1.Location = New System.Drawing.Point(444, 36)
        Me.TCadd_name1.MaxLength = 30
        Me.TCadd_name1.Name = "TCadd_name1"
        Me.TCadd_name1.ReadOnly = True
        Me.TCadd_name1.Size = New System.Drawing.Size(190, 23)
        Me.TCadd_name1.TabIndex = 6
        '
        'TCpro_name2
        '
        Me.TCpro_name2.BackColor = System.Drawing.Color.White
        Me.TCpro_name2.Location = New System.Drawing.Point(72, 63)
        Me.TCpro_name2.MaxLength = 20
        Me.TCpro_name2.Name = "TCpro_name2"
        Me.TCpro_name2.ReadOnly = True
        Me.TCpro_name2.Size = New System.Drawing.Size(150, 23)
        Me.TCpro_name2.TabIndex = 13
        '
        'TCpro_name1
        '
        Me.TCpro_name1.BackColor = System.Drawing.Color.White
        Me.TCpro_name1.Location = New System.Drawing.Point(72, 36)
        Me.TCpro_name1.MaxLength = 20
        Me.TCpro_name1.Name = "TCpro_name1"
        Me.TCpro_name1.ReadOnly = True
        Me.TCpro_name1.Size = New System.Drawing.Size(150, 23)
        Me.TCpro_name1.TabIndex = 2
        '
        'BCto2
        '
        Me.BCto2.BackColor = System.Drawing.SystemColors.Control
        Me.BCto2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BCto2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BCto2.ForeColor = System.Drawing.Color.Blue
        Me.BCto2.Location = New System.Drawing.Point(636, 62)
        Me.BCto2.Name = "BCto2"
        Me.BCto2.Size = New System.Drawing.Size(30, 25)
        Me.BCto2.TabIndex = 18
        Me.BCto2.Text = "..."
        Me.BCto2.UseVisualStyleBackColor = False
        '
        'TCadd_id2
        '
        Me.TCadd_id2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TCadd_id2.Location = New System.Drawing.Point(402, 63)
        Me.TCadd_id2.MaxLength = 3
        Me.TCadd_id2.Name = "TCadd_id2"
        Me.TCadd_id2.ReadOnly = True
        Me.TCadd_id2.Size = New System.Drawing.Size(40, 23)
        Me.TCadd_id2.TabIndex = 16
        '
        'BCto1
        '
        Me.BCto1.BackColor = System.Drawing.SystemColors.Control
        Me.BCto1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BCto1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BCto1.ForeColor = System.Drawing.Color.Blue
        Me.BCto1.Location = New System.Drawing.Point(636, 35)
        Me.BCto1.Name = "BCto1"
        Me.BCto1.Size = New System.Drawing.Size(30, 25)
        Me.BCto1.TabIndex = 7
        Me.BCto1.Text = "..."
        Me.BCto1.UseVisualStyleBackColor = False
        '
        'TCadd_id1
        '
        Me.TCadd_id1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TCadd_id1.Location = New System.Drawing.Point(402, 36)
        Me.TCadd_id1.MaxLength = 3
        Me.TCadd_id1.Name = "TCadd_id1"
        Me.TCadd_id1.ReadOnly = True
        Me.TCadd_id1.Size = New System.Drawing.Size(40, 23)
        Me.TCadd_id1.TabIndex = 5
        '
        'BCdevice2
        '
        Me.BCdevice2.BackColor = System.Drawing.SystemColors.Control
        Me.BCdevice2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BCdevice2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BCdevice2.ForeColor = System.Drawing.Color.Blue
        Me.BCdevice2.Location = New System.Drawing.Point(224, 62)
        Me.BCdevice2.Name = "BCdevice2"
        Me.BCdevice2.Size = New System.Drawing.Size(30, 25)
        Me.BCdevice2.TabIndex = 14
        Me.BCdevice2.Text = "..."
        Me.BCdevice2.UseVisualStyleBackColor = False
        '
        'TCpro_id2
        '
        Me.TCpro_id2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TCpro_id2.Location = New System.Drawing.Point(30, 63)
        Me.TCpro_id2.MaxLength = 3
        Me.TCpro_id2.Name = "TCpro_id2"
        Me.TCpro_id2.ReadOnly = True
        Me.TCpro_id2.Size = New System.Drawing.Size(40, 23)
        Me.TCpro_id2.TabIndex = 12
        '
        'BCdevice1
        '
        Me.BCdevice1.BackColor = System.Drawing.SystemColors.Control
        Me.BCdevice1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BCdevice1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BCdevice1.ForeColor = System.Drawing.Color.Blue
        Me.BCdevice1.Location = New System.Drawing.Point(224, 35)
        Me.BCdevice1.Name = "BCdevice1"
        Me.BCdevice1.Size = New System.Drawing.Size(30, 25)
        Me.BCdevice1.TabIndex = 3
        Me.BCdevice1.Text = "..."
        Me.BCdevice1.UseVisualStyleBackColor = False
        '
        'TCpro_id1
        '
        Me.TCpro_id1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TCpro_id1.Location = New System.Drawing.Point(30, 36)
        Me.TCpro_id1.MaxLength = 3
        Me.TCpro_id1.Name = "TCpro_id1"
        Me.TCpro_id1.ReadOnly = True
        Me.TCpro_id1.Size = New System.Drawing.Size(40, 23)
        Me.TCpro_id1.TabIndex = 1
        '
        'TCbrand2
        '
        Me.TCbrand2.BackColor = System.Drawing.Color.White
        Me.TCbrand2.Location = New System.Drawing.Point(262, 63)
        Me.TCbrand2.MaxLength = 50
        Me.TCbrand2.Name = "TCbrand2"
        Me.TCbrand2.Size = New System.Drawing.Size(130, 23)
        Me.TCbrand2.TabIndex = 15
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(262, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 16)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "ยี่ห้อ"
        '
        'TCbrand1
        '
        Me.TCbrand1.BackColor = System.Drawing.Color.White
        Me.TCbrand1.Location = New System.Drawing.Point(262, 36)
        Me.TCbrand1.MaxLength = 50
        Me.TCbrand1.Name = "TCbrand1"
        Me.TCbrand1.Size = New System.Drawing.Size(130, 23)
        Me.TCbrand1.TabIndex = 4
        '
        'TCreceive2
        '
        Me.TCreceive2.Location = New System.Drawing.Point(788, 63)
        Me.TCreceive2.Mask = "00/00/0000"
        Me.TCreceive2.Name = "TCreceive2"
        Me.TCreceive2.Size = New System.Drawing.Size(100, 23)
        Me.TCreceive2.TabIndex = 20
        '
        'TCreceive1
        '
        Me.TCreceive1.Location = New System.Drawing.Point(788, 36)
        Me.TCreceive1.Mask = "00/00/0000"
        Me.TCreceive1.Name = "TCreceive1"
        Me.TCreceive1.Size = New System.Drawing.Size(100, 23)
        Me.TCreceive1.TabIndex = 9
        '
        'TCsend2
        '
        Me.TCsend2.Location = New System.Drawing.Point(680, 63)
        Me.TCsend2.Mask = "00/00/0000"
        Me.TCsend2.Name = "TCsend2"
        Me.TCsend2.Size = New System.Drawing.Size(100, 23)
        Me.TCsend2.TabIndex = 19
        '
        'TCsend1
        '
        Me.TCsend1.Location = New System.Drawing.Point(680, 36)
        Me.TCsend1.Mask = "00/00/0000"
        Me.TCsend1.Name = "TCsend1"
        Me.TCsend1.Size = New System.Drawing.Size(100, 23)
        Me.TCsend1.TabIndex = 8
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(788, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 16)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "วันที่รับคืน"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(680, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(55, 16)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "วันที่ส่ง"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(402, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 16)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "ส่งเคลมที่"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(30, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 16)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "อุปกรณ์"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(10, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 16)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(10, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 16)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "1"
        '
        'Btakepicture
        '
        Me.Btakepicture.BackColor = System.Drawing.SystemColors.Control
        Me.Btakepicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btakepicture.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Btakepicture.ForeColor = System.Drawing.Color.Black
        Me.Btakepicture.Location = New System.Drawing.Point(785, 226)
        Me.Btakepicture.Name = "Btakepicture"
        Me.Btakepicture.Size = New System.Drawing.Size(203, 30)
        Me.Btakepicture.TabIndex = 25
        Me.Btakepicture.Text = "บันทึกรูปสินค้า"
        Me.Btakepicture.UseVisualStyleBackColor = True
        '
        'PicCapture
        '
        Me.PicCapture.BackColor = System.Drawing.Color.White
        Me.PicCapture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicCapture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicCapture.Image = My.Resources.Resources.pic
        Me.PicCapture.Location = New System.Drawing.Point(785, 22)
        Me.PicCapture.Name = "PicCapture"
        Me.PicCapture.Size = New System.Drawing.Size(203, 200)
        Me.PicCapture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicCapture.TabIndex = 26
        Me.PicCapture.TabStop = False
        '
        'Bedit
        '
        Me.Bedit.BackColor = System.Drawing.SystemColors.Control
        Me.Bedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bedit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bedit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit.ForeColor = System.Drawing.Color.Black
        Me.Bedit.Image = My.Resources.Resources.document_edit
        Me.Bedit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bedit.Location = New System.Drawing.Point(187, 566)
        Me.Bedit.Margin = New System.Windows.Forms.Padding(1)
        Me.Bedit.Name = "Bedit"
        Me.Bedit.Size = New System.Drawing.Size(92, 38)
        Me.Bedit.TabIndex = 238
        Me.Bedit.Text = "แก้ไข"
        Me.Bedit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bedit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bedit.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.dtp_assure)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Tmoney)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Tcost_cus)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Tassure)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Tcost)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 491)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(998, 72)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "การรับประกัน / ราคา"
        '
        'dtp_assure
        '
        Me.dtp_assure.Enabled = False
        Me.dtp_assure.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_assure.Location = New System.Drawing.Point(166, 39)
        Me.dtp_assure.Name = "dtp_assure"
        Me.dtp_assure.Size = New System.Drawing.Size(154, 23)
        Me.dtp_assure.TabIndex = 24
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(750, 46)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(31, 16)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "บาท"
        Me.Tmoney.BackColor = System.Drawing.Color.Beige
        Me.Tmoney.Location = New System.Drawing.Point(652, 39)
        Me.Tmoney.Name = "Tmoney"
    End Sub
End Class
