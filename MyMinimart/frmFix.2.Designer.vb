Partial Class frmFix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tmoney.ReadOnly = true
        Me.Tmoney.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tmoney.Size = New System.Drawing.Size(92, 23)
        Me.Tmoney.TabIndex = 36
        Me.Tmoney.Text = "0"
        Me.Label38.AutoSize = true
        Me.Label38.Location = New System.Drawing.Point(595, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 16)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "บาท"
        Me.Tcost_cus.BackColor = System.Drawing.Color.White
        Me.Tcost_cus.Location = New System.Drawing.Point(492, 39)
        Me.Tcost_cus.MaxLength = 7
        Me.Tcost_cus.Name = "Tcost_cus"
        Me.Tcost_cus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tcost_cus.Size = New System.Drawing.Size(97, 23)
        Me.Tcost_cus.TabIndex = 34
        Me.Tcost_cus.Text = "0"
        Me.Label37.AutoSize = true
        Me.Label37.Location = New System.Drawing.Point(432, 46)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(31, 16)
        Me.Label37.TabIndex = 33
        Me.Label37.Text = "บาท"
        Me.Label36.AutoSize = true
        Me.Label36.Location = New System.Drawing.Point(103, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 16)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "วัน"
        Me.Tassure.BackColor = System.Drawing.Color.White
        Me.Tassure.Location = New System.Drawing.Point(25, 39)
        Me.Tassure.MaxLength = 3
        Me.Tassure.Name = "Tassure"
        Me.Tassure.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tassure.Size = New System.Drawing.Size(72, 23)
        Me.Tassure.TabIndex = 22
        Me.Tassure.Text = "0"
        Me.Label22.AutoSize = true
        Me.Label22.Location = New System.Drawing.Point(649, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 16)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "กำไร"
        Me.Label23.AutoSize = true
        Me.Label23.Location = New System.Drawing.Point(489, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 16)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "คิดราคาลูกค้า"
        Me.Label27.AutoSize = true
        Me.Label27.Location = New System.Drawing.Point(326, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 16)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "ต้นทุน"
        Me.Label31.AutoSize = true
        Me.Label31.Location = New System.Drawing.Point(22, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 16)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "รับประกันการซ่อม"
        Me.Tcost.BackColor = System.Drawing.Color.White
        Me.Tcost.Location = New System.Drawing.Point(329, 39)
        Me.Tcost.MaxLength = 7
        Me.Tcost.Name = "Tcost"
        Me.Tcost.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tcost.Size = New System.Drawing.Size(97, 23)
        Me.Tcost.TabIndex = 26
        Me.Tcost.Text = "0"
        Me.Label35.AutoSize = true
        Me.Label35.Location = New System.Drawing.Point(163, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 16)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "สิ้นสุดรับประกัน"
        Me.Bdel.BackColor = System.Drawing.SystemColors.Control
        Me.Bdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bdel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bdel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel.ForeColor = System.Drawing.Color.Black
        Me.Bdel.Image = My.Resources.Resources.document_delete
        Me.Bdel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bdel.Location = New System.Drawing.Point(95, 566)
        Me.Bdel.Margin = New System.Windows.Forms.Padding(1)
        Me.Bdel.Name = "Bdel"
        Me.Bdel.Size = New System.Drawing.Size(92, 38)
        Me.Bdel.TabIndex = 237
        Me.Bdel.Text = "ลบ"
        Me.Bdel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bdel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bdel.UseVisualStyleBackColor = true
        Me.dtp_receive.Location = New System.Drawing.Point(431, 11)
        Me.dtp_receive.Name = "dtp_receive"
        Me.dtp_receive.Size = New System.Drawing.Size(154, 23)
        Me.dtp_receive.TabIndex = 65
        Me.Badd.BackColor = System.Drawing.SystemColors.Control
        Me.Badd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Badd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd.ForeColor = System.Drawing.Color.Black
        Me.Badd.Image = My.Resources.Resources.document_add
        Me.Badd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd.Location = New System.Drawing.Point(3, 566)
        Me.Badd.Margin = New System.Windows.Forms.Padding(1)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(92, 38)
        Me.Badd.TabIndex = 236
        Me.Badd.Text = "เพิ่ม"
        Me.Badd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Badd.UseVisualStyleBackColor = true
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = My.Resources.Resources.bgmain2
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Bfix_print)
        Me.TabPage2.Controls.Add(Me.Psearch)
        Me.TabPage2.Controls.Add(Me.Bfix_search_status)
        Me.TabPage2.Controls.Add(Me.Bfix_status)
        Me.TabPage2.Controls.Add(Me.Tfix_status)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Pfix_status)
        Me.TabPage2.Controls.Add(Me.Psearch_by_pro)
        Me.TabPage2.Controls.Add(Me.Bsearch_cus)
        Me.TabPage2.Controls.Add(Me.Tsearch_by_no)
        Me.TabPage2.Controls.Add(Me.Bsearch_by_pro)
        Me.TabPage2.Controls.Add(Me.Tsearch_by_pro_name)
        Me.TabPage2.Controls.Add(Me.dtpsearch_by_date2)
        Me.TabPage2.Controls.Add(Me.dtpsearch_by_date1)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Rsearch_by_date)
        Me.TabPage2.Controls.Add(Me.Rsearch_by_pro)
        Me.TabPage2.Controls.Add(Me.Rsearch_by_no)
        Me.TabPage2.Controls.Add(Me.dgvfix)
        Me.TabPage2.Controls.Add(Me.Tsearch_by_pro_id)
        Me.TabPage2.ImageIndex = 9
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1008, 606)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "ค้นหาข้อมูล   "
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'Bfix_print
        '
        Me.Bfix_print.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bfix_print.Location = New System.Drawing.Point(2, 576)
        Me.Bfix_print.Name = "Bfix_print"
        Me.Bfix_print.Size = New System.Drawing.Size(169, 28)
        Me.Bfix_print.TabIndex = 254
        Me.Bfix_print.Text = "พิมพ์รายงานรับซ่อมสินค้า"
        Me.Bfix_print.UseVisualStyleBackColor = true
        '
        'Psearch
        '
        Me.Psearch.BackgroundImage = My.Resources.Resources.bgmain
        Me.Psearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Psearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Psearch.Controls.Add(Me.Pnodata)
        Me.Psearch.Controls.Add(Me.Label50)
        Me.Psearch.Location = New System.Drawing.Point(343, 236)
        Me.Psearch.Name = "Psearch"
        Me.Psearch.Size = New System.Drawing.Size(302, 154)
        Me.Psearch.TabIndex = 253
        Me.Psearch.Visible = false
        '
        'Pnodata
        '
        Me.Pnodata.Controls.Add(Me.Lnodata)
        Me.Pnodata.Controls.Add(Me.BnodataOK)
        Me.Pnodata.Location = New System.Drawing.Point(6, 39)
        Me.Pnodata.Name = "Pnodata"
        Me.Pnodata.Size = New System.Drawing.Size(289, 110)
        Me.Pnodata.TabIndex = 0
        '
        'Lnodata
        '
        Me.Lnodata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lnodata.ForeColor = System.Drawing.Color.Red
        Me.Lnodata.Location = New System.Drawing.Point(3, 26)
        Me.Lnodata.Name = "Lnodata"
        Me.Lnodata.Size = New System.Drawing.Size(283, 29)
        Me.Lnodata.TabIndex = 65
        Me.Lnodata.Text = "ไม่มีข้อมูลที่ค้นหาอยู่ในระบบ"
        Me.Lnodata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BnodataOK
        '
        Me.BnodataOK.BackColor = System.Drawing.SystemColors.Control
        Me.BnodataOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BnodataOK.Location = New System.Drawing.Point(218, 79)
        Me.BnodataOK.Name = "BnodataOK"
        Me.BnodataOK.Size = New System.Drawing.Size(68, 28)
        Me.BnodataOK.TabIndex = 66
        Me.BnodataOK.Text = "ตกลง"
        Me.BnodataOK.UseVisualStyleBackColor = true
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(119,Byte),Integer))
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(300, 24)
        Me.Label50.TabIndex = 61
        Me.Label50.Text = "ค้นหา"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bfix_search_status
        '
        Me.Bfix_search_status.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bfix_search_status.BackColor = System.Drawing.SystemColors.Control
        Me.Bfix_search_status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bfix_search_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bfix_search_status.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bfix_search_status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Bfix_search_status.Image = My.Resources.Resources.search
        Me.Bfix_search_status.Location = New System.Drawing.Point(963, 577)
        Me.Bfix_search_status.Name = "Bfix_search_status"
        Me.Bfix_search_status.Size = New System.Drawing.Size(35, 25)
        Me.Bfix_search_status.TabIndex = 252
        Me.Bfix_search_status.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bfix_search_status.UseVisualStyleBackColor = true
        '
        'Bfix_status
        '
        Me.Bfix_status.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bfix_status.BackColor = System.Drawing.Color.White
        Me.Bfix_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bfix_status.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bfix_status.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bfix_status.ForeColor = System.Drawing.Color.Black
        Me.Bfix_status.Location = New System.Drawing.Point(929, 578)
        Me.Bfix_status.Name = "Bfix_status"
        Me.Bfix_status.Size = New System.Drawing.Size(34, 23)
        Me.Bfix_status.TabIndex = 251
        Me.Bfix_status.Text = "^"
        Me.Bfix_status.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bfix_status.UseVisualStyleBackColor = false
        '
        'Tfix_status
        '
        Me.Tfix_status.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tfix_status.BackColor = System.Drawing.Color.White
        Me.Tfix_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tfix_status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tfix_status.Location = New System.Drawing.Point(782, 578)
        Me.Tfix_status.MaxLength = 30
        Me.Tfix_status.Name = "Tfix_status"
        Me.Tfix_status.ReadOnly = true
        Me.Tfix_status.Size = New System.Drawing.Size(149, 23)
        Me.Tfix_status.TabIndex = 249
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = true
        Me.Label46.Location = New System.Drawing.Point(634, 585)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(141, 16)
        Me.Label46.TabIndex = 250
        Me.Label46.Text = "แสดงตามสถานะการซ่อม"
        '
        'Pfix_status
        '
        Me.Pfix_status.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pfix_status.BackColor = System.Drawing.Color.White
        Me.Pfix_status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pfix_status.Controls.Add(Me.Pclose_fix_status)
        Me.Pfix_status.Controls.Add(Me.Label45)
        Me.Pfix_status.Controls.Add(Me.dgvfix_status)
        Me.Pfix_status.Location = New System.Drawing.Point(782, 439)
        Me.Pfix_status.Name = "Pfix_status"
        Me.Pfix_status.Size = New System.Drawing.Size(181, 140)
        Me.Pfix_status.TabIndex = 248
        Me.Pfix_status.Visible = false
        '
        'Pclose_fix_status
        '
        Me.Pclose_fix_status.BackColor = System.Drawing.SystemColors.Control
        Me.Pclose_fix_status.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Pclose_fix_status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pclose_fix_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pclose_fix_status.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Pclose_fix_status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Pclose_fix_status.ForeColor = System.Drawing.Color.Blue
        Me.Pclose_fix_status.Image = My.Resources.Resources.closepanel
        Me.Pclose_fix_status.Location = New System.Drawing.Point(143, 0)
        Me.Pclose_fix_status.Name = "Pclose_fix_status"
        Me.Pclose_fix_status.Size = New System.Drawing.Size(36, 25)
        Me.Pclose_fix_status.TabIndex = 38
        Me.Pclose_fix_status.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Pclose_fix_status.UseVisualStyleBackColor = false
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(119,Byte),Integer))
        Me.Label45.Location = New System.Drawing.Point(0, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(179, 25)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "เลือกสถานะ"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvfix_status
        '
        Me.dgvfix_status.AllowUserToAddRows = false
        Me.dgvfix_status.AllowUserToDeleteRows = false
        Me.dgvfix_status.AllowUserToResizeRows = false
        Me.dgvfix_status.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvfix_status.BackgroundColor = System.Drawing.Color.White
        Me.dgvfix_status.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvfix_status.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvfix_status.ColumnHeadersVisible = false
        Me.dgvfix_status.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvfix_status.GridColor = System.Drawing.Color.Gainsboro
        Me.dgvfix_status.Location = New System.Drawing.Point(0, 25)
        Me.dgvfix_status.MultiSelect = false
        Me.dgvfix_status.Name = "dgvfix_status"
        Me.dgvfix_status.ReadOnly = true
        Me.dgvfix_status.RowHeadersVisible = false
        Me.dgvfix_status.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvfix_status.Size = New System.Drawing.Size(179, 113)
        Me.dgvfix_status.TabIndex = 0
        '
        'Psearch_by_pro
        '
        Me.Psearch_by_pro.BackColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.Psearch_by_pro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Psearch_by_pro.Controls.Add(Me.Label42)
        Me.Psearch_by_pro.Controls.Add(Me.Bclose_by_pro)
        Me.Psearch_by_pro.Controls.Add(Me.Tkeyword_by_pro)
        Me.Psearch_by_pro.Controls.Add(Me.dgvsearch_by_pro)
        Me.Psearch_by_pro.Location = New System.Drawing.Point(295, 38)
        Me.Psearch_by_pro.Name = "Psearch_by_pro"
        Me.Psearch_by_pro.Size = New System.Drawing.Size(311, 273)
        Me.Psearch_by_pro.TabIndex = 246
        Me.Psearch_by_pro.Visible = false
        '
        'Label42
        '
        Me.Label42.AutoSize = true
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(119,Byte),Integer))
        Me.Label42.Location = New System.Drawing.Point(7, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(42, 16)
        Me.Label42.TabIndex = 210
        Me.Label42.Text = "ค้นหา"
        '
        'Bclose_by_pro
        '
        Me.Bclose_by_pro.BackColor = System.Drawing.SystemColors.Control
        Me.Bclose_by_pro.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Bclose_by_pro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bclose_by_pro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bclose_by_pro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_by_pro.ForeColor = System.Drawing.Color.White
        Me.Bclose_by_pro.Image = My.Resources.Resources.closepanel
        Me.Bclose_by_pro.Location = New System.Drawing.Point(267, 0)
        Me.Bclose_by_pro.Name = "Bclose_by_pro"
        Me.Bclose_by_pro.Size = New System.Drawing.Size(42, 25)
        Me.Bclose_by_pro.TabIndex = 209
        Me.Bclose_by_pro.UseVisualStyleBackColor = false
        '
        'Tkeyword_by_pro
        '
        Me.Tkeyword_by_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tkeyword_by_pro.Location = New System.Drawing.Point(49, 4)
        Me.Tkeyword_by_pro.Name = "Tkeyword_by_pro"
        Me.Tkeyword_by_pro.Size = New System.Drawing.Size(213, 23)
        Me.Tkeyword_by_pro.TabIndex = 208
        '
        'dgvsearch_by_pro
        '
        Me.dgvsearch_by_pro.AllowUserToAddRows = false
        Me.dgvsearch_by_pro.AllowUserToDeleteRows = false
        Me.dgvsearch_by_pro.AllowUserToResizeRows = false
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.dgvsearch_by_pro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.dgvsearch_by_pro.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvsearch_by_pro.BackgroundColor = System.Drawing.Color.White
        Me.dgvsearch_by_pro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvsearch_by_pro.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsearch_by_pro.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dgvsearch_by_pro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvsearch_by_pro.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsearch_by_pro.DefaultCellStyle = DataGridViewCellStyle32
        Me.dgvsearch_by_pro.EnableHeadersVisualStyles = false
        Me.dgvsearch_by_pro.GridColor = System.Drawing.Color.White
        Me.dgvsearch_by_pro.Location = New System.Drawing.Point(0, 32)
        Me.dgvsearch_by_pro.Name = "dgvsearch_by_pro"
        Me.dgvsearch_by_pro.ReadOnly = true
        Me.dgvsearch_by_pro.RowHeadersVisible = false
        Me.dgvsearch_by_pro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvsearch_by_pro.Size = New System.Drawing.Size(309, 240)
        Me.dgvsearch_by_pro.TabIndex = 206
        '
        'Bsearch_cus
        '
        Me.Bsearch_cus.BackColor = System.Drawing.SystemColors.Control
        Me.Bsearch_cus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearch_cus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearch_cus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearch_cus.ForeColor = System.Drawing.Color.Black
        Me.Bsearch_cus.Image = My.Resources.Resources.search
        Me.Bsearch_cus.Location = New System.Drawing.Point(925, 11)
        Me.Bsearch_cus.Name = "Bsearch_cus"
        Me.Bsearch_cus.Size = New System.Drawing.Size(78, 25)
        Me.Bsearch_cus.TabIndex = 71
        Me.Bsearch_cus.Text = "ค้นหา"
        Me.Bsearch_cus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearch_cus.UseVisualStyleBackColor = true
        '
        'Tsearch_by_no
        '
        Me.Tsearch_by_no.Location = New System.Drawing.Point(188, 16)
        Me.Tsearch_by_no.Name = "Tsearch_by_no"
        Me.Tsearch_by_no.Size = New System.Drawing.Size(145, 23)
        Me.Tsearch_by_no.TabIndex = 68
        '
        'Bsearch_by_pro
        '
        Me.Bsearch_by_pro.BackColor = System.Drawing.SystemColors.Control
        Me.Bsearch_by_pro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearch_by_pro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearch_by_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearch_by_pro.ForeColor = System.Drawing.Color.Blue
        Me.Bsearch_by_pro.Image = My.Resources.Resources.search
        Me.Bsearch_by_pro.Location = New System.Drawing.Point(571, 14)
        Me.Bsearch_by_pro.Name = "Bsearch_by_pro"
        Me.Bsearch_by_pro.Size = New System.Drawing.Size(36, 25)
        Me.Bsearch_by_pro.TabIndex = 70
        Me.Bsearch_by_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearch_by_pro.UseVisualStyleBackColor = true
        '
        'Tsearch_by_pro_name
        '
        Me.Tsearch_by_pro_name.Location = New System.Drawing.Point(407, 15)
        Me.Tsearch_by_pro_name.MaxLength = 30
        Me.Tsearch_by_pro_name.Name = "Tsearch_by_pro_name"
        Me.Tsearch_by_pro_name.Size = New System.Drawing.Size(165, 23)
        Me.Tsearch_by_pro_name.TabIndex = 69
        '
        'dtpsearch_by_date2
        '
        Me.dtpsearch_by_date2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpsearch_by_date2.Location = New System.Drawing.Point(814, 13)
        Me.dtpsearch_by_date2.Name = "dtpsearch_by_date2"
        Me.dtpsearch_by_date2.Size = New System.Drawing.Size(107, 23)
        Me.dtpsearch_by_date2.TabIndex = 67
        '
        'dtpsearch_by_date1
        '
        Me.dtpsearch_by_date1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpsearch_by_date1.Location = New System.Drawing.Point(673, 13)
        Me.dtpsearch_by_date1.Name = "dtpsearch_by_date1"
        Me.dtpsearch_by_date1.Size = New System.Drawing.Size(107, 23)
        Me.dtpsearch_by_date1.TabIndex = 66
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Location = New System.Drawing.Point(786, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 16)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "ถึง"
        '
        'Rsearch_by_date
        '
        Me.Rsearch_by_date.AutoSize = true
        Me.Rsearch_by_date.Location = New System.Drawing.Point(619, 18)
        Me.Rsearch_by_date.Name = "Rsearch_by_date"
        Me.Rsearch_by_date.Size = New System.Drawing.Size(49, 20)
        Me.Rsearch_by_date.TabIndex = 4
        Me.Rsearch_by_date.Text = "วันที่"
        Me.Rsearch_by_date.UseVisualStyleBackColor = true
        '
        'Rsearch_by_pro
        '
        Me.Rsearch_by_pro.AutoSize = true
        Me.Rsearch_by_pro.Location = New System.Drawing.Point(349, 18)
        Me.Rsearch_by_pro.Name = "Rsearch_by_pro"
        Me.Rsearch_by_pro.Size = New System.Drawing.Size(56, 20)
        Me.Rsearch_by_pro.TabIndex = 3
        Me.Rsearch_by_pro.Text = "สินค้า"
        Me.Rsearch_by_pro.UseVisualStyleBackColor = true
        '
        'Rsearch_by_no
        '
        Me.Rsearch_by_no.AutoSize = true
        Me.Rsearch_by_no.Checked = true
        Me.Rsearch_by_no.Location = New System.Drawing.Point(8, 18)
        Me.Rsearch_by_no.Name = "Rsearch_by_no"
        Me.Rsearch_by_no.Size = New System.Drawing.Size(181, 20)
        Me.Rsearch_by_no.TabIndex = 2
        Me.Rsearch_by_no.TabStop = true
        Me.Rsearch_by_no.Text = "เลขที่ / ชื่อ / เบอร์โทร / SN.."
        Me.Rsearch_by_no.UseVisualStyleBackColor = true
        '
        'dgvfix
        '
        Me.dgvfix.AllowUserToAddRows = false
        Me.dgvfix.AllowUserToDeleteRows = false
        Me.dgvfix.AllowUserToResizeRows = false
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(248,Byte),Integer))
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvfix.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.dgvfix.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvfix.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvfix.BackgroundColor = System.Drawing.Color.White
        Me.dgvfix.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(244,Byte),Integer))
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle34.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvfix.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.dgvfix.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(248,Byte),Integer))
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvfix.DefaultCellStyle = DataGridViewCellStyle35
        Me.dgvfix.EnableHeadersVisualStyles = false
        Me.dgvfix.Location = New System.Drawing.Point(3, 46)
        Me.dgvfix.Name = "dgvfix"
        Me.dgvfix.ReadOnly = true
        Me.dgvfix.RowHeadersVisible = false
        Me.dgvfix.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvfix.Size = New System.Drawing.Size(1002, 527)
        Me.dgvfix.TabIndex = 0
        '
        'Tsearch_by_pro_id
        '
        Me.Tsearch_by_pro_id.Location = New System.Drawing.Point(407, 15)
        Me.Tsearch_by_pro_id.MaxLength = 30
        Me.Tsearch_by_pro_id.Name = "Tsearch_by_pro_id"
        Me.Tsearch_by_pro_id.Size = New System.Drawing.Size(50, 23)
        Me.Tsearch_by_pro_id.TabIndex = 247
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = My.Resources.Resources.bgmain2
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Lmoney)
        Me.TabPage3.Controls.Add(Me.Lcost_cus)
        Me.TabPage3.Controls.Add(Me.Lcost)
        Me.TabPage3.Controls.Add(Me.Lqty)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Bmoney_date)
        Me.TabPage3.Controls.Add(Me.dgvmoney)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.Bmoney_pro)
        Me.TabPage3.Controls.Add(Me.dtpmoney2)
        Me.TabPage3.Controls.Add(Me.dtpmoney1)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.ImageIndex = 10
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1008, 606)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "รายได้-รายจ่าย   "
        Me.TabPage3.UseVisualStyleBackColor = true
        '
        'Lmoney
        '
        Me.Lmoney.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lmoney.BackColor = System.Drawing.Color.White
        Me.Lmoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lmoney.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lmoney.ForeColor = System.Drawing.Color.Black
        Me.Lmoney.Location = New System.Drawing.Point(800, 583)
        Me.Lmoney.Name = "Lmoney"
        Me.Lmoney.Size = New System.Drawing.Size(207, 23)
        Me.Lmoney.TabIndex = 84
        Me.Lmoney.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lcost_cus
        '
        Me.Lcost_cus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lcost_cus.BackColor = System.Drawing.Color.White
        Me.Lcost_cus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lcost_cus.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lcost_cus.ForeColor = System.Drawing.Color.Black
        Me.Lcost_cus.Location = New System.Drawing.Point(600, 583)
        Me.Lcost_cus.Name = "Lcost_cus"
        Me.Lcost_cus.Size = New System.Drawing.Size(201, 23)
        Me.Lcost_cus.TabIndex = 83
        Me.Lcost_cus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lcost
        '
        Me.Lcost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lcost.BackColor = System.Drawing.Color.White
        Me.Lcost.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lcost.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lcost.ForeColor = System.Drawing.Color.Black
        Me.Lcost.Location = New System.Drawing.Point(400, 583)
        Me.Lcost.Name = "Lcost"
        Me.Lcost.Size = New System.Drawing.Size(201, 23)
        Me.Lcost.TabIndex = 82
        Me.Lcost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lqty
        '
        Me.Lqty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lqty.BackColor = System.Drawing.Color.White
        Me.Lqty.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lqty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lqty.ForeColor = System.Drawing.Color.Black
        Me.Lqty.Location = New System.Drawing.Point(200, 583)
        Me.Lqty.Name = "Lqty"
        Me.Lqty.Size = New System.Drawing.Size(201, 23)
        Me.Lqty.TabIndex = 81
        Me.Lqty.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(0, 583)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(200, 23)
        Me.Label47.TabIndex = 80
        Me.Label47.Text = "รวมทั้งหมด"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bmoney_date
        '
        Me.Bmoney_date.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bmoney_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bmoney_date.ForeColor = System.Drawing.Color.Black
        Me.Bmoney_date.Location = New System.Drawing.Point(687, 19)
        Me.Bmoney_date.Name = "Bmoney_date"
        Me.Bmoney_date.Size = New System.Drawing.Size(182, 25)
        Me.Bmoney_date.TabIndex = 79
        Me.Bmoney_date.Text = "รายได้แยกตามวันที่คืนสินค้า"
        Me.Bmoney_date.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bmoney_date.UseVisualStyleBackColor = true
        '
        'dgvmoney
        '
        Me.dgvmoney.AllowUserToAddRows = false
        Me.dgvmoney.AllowUserToDeleteRows = false
        Me.dgvmoney.AllowUserToResizeRows = false
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(248,Byte),Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvmoney.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle36
        Me.dgvmoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvmoney.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvmoney.BackgroundColor = System.Drawing.Color.White
        Me.dgvmoney.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(244,Byte),Integer))
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        DataGridViewCellStyle37.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvmoney.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.dgvmoney.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(248,Byte),Integer))
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvmoney.DefaultCellStyle = DataGridViewCellStyle38
        Me.dgvmoney.EnableHeadersVisualStyles = false
        Me.dgvmoney.Location = New System.Drawing.Point(0, 54)
        Me.dgvmoney.Name = "dgvmoney"
        Me.dgvmoney.ReadOnly = true
        Me.dgvmoney.RowHeadersVisible = false
        Me.dgvmoney.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvmoney.Size = New System.Drawing.Size(1008, 530)
        Me.dgvmoney.TabIndex = 78
        '
        'Label44
        '
        Me.Label44.AutoSize = true
        Me.Label44.Location = New System.Drawing.Point(14, 26)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 16)
        Me.Label44.TabIndex = 77
        Me.Label44.Text = "ตั้งแต่วันที่"
        '
        'Bmoney_pro
        '
        Me.Bmoney_pro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bmoney_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bmoney_pro.ForeColor = System.Drawing.Color.Black
        Me.Bmoney_pro.Location = New System.Drawing.Point(499, 19)
        Me.Bmoney_pro.Name = "Bmoney_pro"
        Me.Bmoney_pro.Size = New System.Drawing.Size(182, 25)
        Me.Bmoney_pro.TabIndex = 76
        Me.Bmoney_pro.Text = "รายได้แยกตามประเภทสินค้า"
        Me.Bmoney_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bmoney_pro.UseVisualStyleBackColor = true
        '
        'dtpmoney2
        '
        Me.dtpmoney2.Location = New System.Drawing.Point(300, 21)
        Me.dtpmoney2.Name = "dtpmoney2"
        Me.dtpmoney2.Size = New System.Drawing.Size(157, 23)
        Me.dtpmoney2.TabIndex = 75
        '
        'dtpmoney1
        '
        Me.dtpmoney1.Location = New System.Drawing.Point(81, 21)
        Me.dtpmoney1.Name = "dtpmoney1"
        Me.dtpmoney1.Size = New System.Drawing.Size(157, 23)
        Me.dtpmoney1.TabIndex = 74
        '
        'Label43
        '
        Me.Label43.AutoSize = true
        Me.Label43.Location = New System.Drawing.Point(246, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 16)
        Me.Label43.TabIndex = 73
        Me.Label43.Text = "ถึงวันที่"
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = My.Resources.Resources.bgmain2
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label55)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.Tregive3)
        Me.TabPage4.Controls.Add(Me.Tregive2)
        Me.TabPage4.Controls.Add(Me.Tregive1)
        Me.TabPage4.Controls.Add(Me.Bshow_remark)
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Controls.Add(Me.Bremark_cancel)
        Me.TabPage4.Controls.Add(Me.Bremark_save)
        Me.TabPage4.Controls.Add(Me.Bremark_edit)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.Trefix3)
        Me.TabPage4.Controls.Add(Me.Trefix2)
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.Controls.Add(Me.Trefix1)
        Me.TabPage4.ImageIndex = 11
        Me.TabPage4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1008, 606)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "หมายเหตุ   "
        Me.TabPage4.UseVisualStyleBackColor = true
        '
        'Label56
        '
        Me.Label56.AutoSize = true
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label56.Location = New System.Drawing.Point(49, 437)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(211, 16)
        Me.Label56.TabIndex = 255
        Me.Label56.Text = "ตัวอย่าง ข้อความที่แสดงในใบคืนสินค้า"
        '
        'Label55
        '
        Me.Label55.AutoSize = true
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label55.Location = New System.Drawing.Point(49, 190)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(234, 16)
        Me.Label55.TabIndex = 254
        Me.Label55.Text = "ตัวอย่าง ข้อความที่แสดงในใบรับซ่อมสินค้า"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.Tshow_give1)
        Me.Panel2.Controls.Add(Me.Tshow_give3)
        Me.Panel2.Controls.Add(Me.Tshow_give2)
        Me.Panel2.Location = New System.Drawing.Point(52, 456)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(740, 73)
        Me.Panel2.TabIndex = 253
        '
        'Label54
        '
        Me.Label54.AutoSize = true
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label54.Location = New System.Drawing.Point(6, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(64, 16)
        Me.Label54.TabIndex = 247
        Me.Label54.Text = "หมายเหตุ"
        '
        'Tshow_give1
        '
        Me.Tshow_give1.BackColor = System.Drawing.Color.White
        Me.Tshow_give1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tshow_give1.Location = New System.Drawing.Point(89, 7)
        Me.Tshow_give1.Name = "Tshow_give1"
        Me.Tshow_give1.ReadOnly = true
        Me.Tshow_give1.Size = New System.Drawing.Size(642, 16)
        Me.Tshow_give1.TabIndex = 244
        '
        'Tshow_give3
        '
        Me.Tshow_give3.BackColor = System.Drawing.Color.White
        Me.Tshow_give3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tshow_give3.Location = New System.Drawing.Point(89, 51)
        Me.Tshow_give3.Name = "Tshow_give3"
        Me.Tshow_give3.ReadOnly = true
        Me.Tshow_give3.Size = New System.Drawing.Size(642, 16)
        Me.Tshow_give3.TabIndex = 246
        '
        'Tshow_give2
        '
        Me.Tshow_give2.BackColor = System.Drawing.Color.White
        Me.Tshow_give2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tshow_give2.Location = New System.Drawing.Point(89, 29)
        Me.Tshow_give2.Name = "Tshow_give2"
        Me.Tshow_give2.ReadOnly = true
        Me.Tshow_give2.Size = New System.Drawing.Size(642, 16)
        Me.Tshow_give2.TabIndex = 245
        '
        'Label52
        '
        Me.Label52.AutoSize = true
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(119,Byte),Integer))
        Me.Label52.Location = New System.Drawing.Point(49, 323)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(136, 16)
        Me.Label52.TabIndex = 252
        Me.Label52.Text = "หมายเหตุ ในใบคืนสินค้า"
        '
        'Tregive3
        '
        Me.Tregive3.Location = New System.Drawing.Point(52, 400)
        Me.Tregive3.MaxLength = 150
        Me.Tregive3.Name = "Tregive3"
        Me.Tregive3.Size = New System.Drawing.Size(740, 23)
        Me.Tregive3.TabIndex = 251
        '
        'Tregive2
        '
        Me.Tregive2.Location = New System.Drawing.Point(52, 371)
        Me.Tregive2.MaxLength = 150
        Me.Tregive2.Name = "Tregive2"
        Me.Tregive2.Size = New System.Drawing.Size(740, 23)
        Me.Tregive2.TabIndex = 250
        '
        'Tregive1
        '
        Me.Tregive1.Location = New System.Drawing.Point(52, 342)
        Me.Tregive1.MaxLength = 150
        Me.Tregive1.Name = "Tregive1"
        Me.Tregive1.Size = New System.Drawing.Size(740, 23)
        Me.Tregive1.TabIndex = 249
        '
        'Bshow_remark
        '
        Me.Bshow_remark.BackColor = System.Drawing.SystemColors.Control
        Me.Bshow_remark.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bshow_remark.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bshow_remark.ForeColor = System.Drawing.Color.Black
        Me.Bshow_remark.Image = My.Resources.Resources.sales_report_32
        Me.Bshow_remark.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bshow_remark.Location = New System.Drawing.Point(52, 555)
        Me.Bshow_remark.Margin = New System.Windows.Forms.Padding(1)
        Me.Bshow_remark.Name = "Bshow_remark"
        Me.Bshow_remark.Size = New System.Drawing.Size(122, 40)
        Me.Bshow_remark.TabIndex = 248
        Me.Bshow_remark.Text = "แสดงข้อมูล"
        Me.Bshow_remark.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bshow_remark.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bshow_remark.UseVisualStyleBackColor = true
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Tshow_fix1)
        Me.Panel1.Controls.Add(Me.Tshow_fix3)
        Me.Panel1.Controls.Add(Me.Tshow_fix2)
        Me.Panel1.Location = New System.Drawing.Point(52, 209)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(740, 73)
        Me.Panel1.TabIndex = 247
        '
        'Label53
        '
        Me.Label53.AutoSize = true
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label53.Location = New System.Drawing.Point(6, 7)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(64, 16)
        Me.Label53.TabIndex = 247
        Me.Label53.Text = "หมายเหตุ"
        '
        'Tshow_fix1
        '
        Me.Tshow_fix1.BackColor = System.Drawing.Color.White
        Me.Tshow_fix1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tshow_fix1.Location = New System.Drawing.Point(89, 7)
        Me.Tshow_fix1.Name = "Tshow_fix1"
        Me.Tshow_fix1.ReadOnly = true
    End Sub
End Class
