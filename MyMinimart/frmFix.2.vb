Imports System.Drawing.Printing

Partial Public Class frmFix
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFix))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(393, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "วันที่"
        '
        'Bsave
        '
        Me.Bsave.BackColor = System.Drawing.SystemColors.Control
        Me.Bsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.Black
        Me.Bsave.Image = My.Resources.Resources.document_ok
        Me.Bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave.Location = New System.Drawing.Point(280, 566)
        Me.Bsave.Margin = New System.Windows.Forms.Padding(1)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(92, 38)
        Me.Bsave.TabIndex = 239
        Me.Bsave.Text = "บันทึก"
        Me.Bsave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Pcus)
        Me.GroupBox1.Controls.Add(Me.Pbrand)
        Me.GroupBox1.Controls.Add(Me.Pshowgroup)
        Me.GroupBox1.Controls.Add(Me.Pclaim_add)
        Me.GroupBox1.Controls.Add(Me.Pclaim_pro)
        Me.GroupBox1.Controls.Add(Me.Pstatus)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Tbrand_name)
        Me.GroupBox1.Controls.Add(Me.Tmanage_name)
        Me.GroupBox1.Controls.Add(Me.Tpro_name)
        Me.GroupBox1.Controls.Add(Me.Tbrand_id)
        Me.GroupBox1.Controls.Add(Me.Tmanage_id)
        Me.GroupBox1.Controls.Add(Me.Tpro_id)
        Me.GroupBox1.Controls.Add(Me.Bstatus)
        Me.GroupBox1.Controls.Add(Me.Tstatus)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.dtp_give)
        Me.GroupBox1.Controls.Add(Me.Bmanage)
        Me.GroupBox1.Controls.Add(Me.Bcus)
        Me.GroupBox1.Controls.Add(Me.Bpro)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Tarai)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Tmoney_rate)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Tlost)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Ttel)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Tcus)
        Me.GroupBox1.Controls.Add(Me.Tsn)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Taddress)
        Me.GroupBox1.Controls.Add(Me.Tcolor)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Tmodel)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Bbrand)
        Me.GroupBox1.Controls.Add(Me.Gclaim)
        Me.GroupBox1.Controls.Add(Me.Btakepicture)
        Me.GroupBox1.Controls.Add(Me.PicCapture)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(998, 445)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลลูกค้า / สินค้า"
        '
        'Pcus
        '
        Me.Pcus.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Pcus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcus.Controls.Add(Me.Bsearchcus)
        Me.Pcus.Controls.Add(Me.Label40)
        Me.Pcus.Controls.Add(Me.Bclose_cus)
        Me.Pcus.Controls.Add(Me.Tcus_src)
        Me.Pcus.Controls.Add(Me.dgvcus_src)
        Me.Pcus.Location = New System.Drawing.Point(17, 71)
        Me.Pcus.Name = "Pcus"
        Me.Pcus.Size = New System.Drawing.Size(890, 257)
        Me.Pcus.TabIndex = 247
        Me.Pcus.Visible = False
        '
        'Bsearchcus
        '
        Me.Bsearchcus.BackColor = System.Drawing.SystemColors.Control
        Me.Bsearchcus.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Bsearchcus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearchcus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bsearchcus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearchcus.ForeColor = System.Drawing.Color.Blue
        Me.Bsearchcus.Image = My.Resources.Resources.search
        Me.Bsearchcus.Location = New System.Drawing.Point(429, 4)
        Me.Bsearchcus.Name = "Bsearchcus"
        Me.Bsearchcus.Size = New System.Drawing.Size(71, 23)
        Me.Bsearchcus.TabIndex = 211
        Me.Bsearchcus.Text = "ค้นหา"
        Me.Bsearchcus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearchcus.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(7, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(181, 16)
        Me.Label40.TabIndex = 210
        Me.Label40.Text = "ชื่อ/เบอร์โทร/Serial Number"
        '
        'Bclose_cus
        '
        Me.Bclose_cus.BackColor = System.Drawing.SystemColors.Control
        Me.Bclose_cus.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Bclose_cus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bclose_cus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose_cus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_cus.ForeColor = System.Drawing.Color.White
        Me.Bclose_cus.Image = My.Resources.Resources.closepanel
        Me.Bclose_cus.Location = New System.Drawing.Point(846, 0)
        Me.Bclose_cus.Name = "Bclose_cus"
        Me.Bclose_cus.Size = New System.Drawing.Size(42, 25)
        Me.Bclose_cus.TabIndex = 209
        Me.Bclose_cus.UseVisualStyleBackColor = False
        '
        'Tcus_src
        '
        Me.Tcus_src.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_src.Location = New System.Drawing.Point(190, 4)
        Me.Tcus_src.Name = "Tcus_src"
        Me.Tcus_src.Size = New System.Drawing.Size(240, 23)
        Me.Tcus_src.TabIndex = 208
        '
        'dgvcus_src
        '
        Me.dgvcus_src.AllowUserToAddRows = False
        Me.dgvcus_src.AllowUserToDeleteRows = False
        Me.dgvcus_src.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvcus_src.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvcus_src.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvcus_src.BackgroundColor = System.Drawing.Color.White
        Me.dgvcus_src.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvcus_src.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcus_src.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvcus_src.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvcus_src.ContextMenuStrip = Me.CMS_cus
        Me.dgvcus_src.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcus_src.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvcus_src.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvcus_src.EnableHeadersVisualStyles = False
        Me.dgvcus_src.GridColor = System.Drawing.Color.White
        Me.dgvcus_src.Location = New System.Drawing.Point(0, 33)
        Me.dgvcus_src.Name = "dgvcus_src"
        Me.dgvcus_src.ReadOnly = True
        Me.dgvcus_src.RowHeadersVisible = False
        Me.dgvcus_src.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvcus_src.Size = New System.Drawing.Size(888, 222)
        Me.dgvcus_src.TabIndex = 206
        '
        'Pbrand
        '
        Me.Pbrand.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Pbrand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pbrand.Controls.Add(Me.Tbrand_id2)
        Me.Pbrand.Controls.Add(Me.Tbrand_name2)
        Me.Pbrand.Controls.Add(Me.Bcancel_brand)
        Me.Pbrand.Controls.Add(Me.Bsave_brand)
        Me.Pbrand.Controls.Add(Me.Bedit_brand)
        Me.Pbrand.Controls.Add(Me.Bdel_brand)
        Me.Pbrand.Controls.Add(Me.Badd_brand)
        Me.Pbrand.Controls.Add(Me.Label41)
        Me.Pbrand.Controls.Add(Me.Bclose_brand)
        Me.Pbrand.Controls.Add(Me.Tsearch_brand)
        Me.Pbrand.Controls.Add(Me.dgvbrand)
        Me.Pbrand.Location = New System.Drawing.Point(229, 122)
        Me.Pbrand.Name = "Pbrand"
        Me.Pbrand.Size = New System.Drawing.Size(311, 273)
        Me.Pbrand.TabIndex = 248
        Me.Pbrand.Visible = False
        '
        'Tbrand_id2
        '
        Me.Tbrand_id2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tbrand_id2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbrand_id2.Location = New System.Drawing.Point(-1, 215)
        Me.Tbrand_id2.MaxLength = 10
        Me.Tbrand_id2.Name = "Tbrand_id2"
        Me.Tbrand_id2.ReadOnly = True
        Me.Tbrand_id2.Size = New System.Drawing.Size(71, 23)
        Me.Tbrand_id2.TabIndex = 247
        '
        'Tbrand_name2
        '
        Me.Tbrand_name2.BackColor = System.Drawing.Color.White
        Me.Tbrand_name2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbrand_name2.Location = New System.Drawing.Point(69, 215)
        Me.Tbrand_name2.MaxLength = 50
        Me.Tbrand_name2.Name = "Tbrand_name2"
        Me.Tbrand_name2.Size = New System.Drawing.Size(241, 23)
        Me.Tbrand_name2.TabIndex = 246
        '
        'Bcancel_brand
        '
        Me.Bcancel_brand.BackColor = System.Drawing.Color.Transparent
        Me.Bcancel_brand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel_brand.ForeColor = System.Drawing.Color.Red
        Me.Bcancel_brand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel_brand.Location = New System.Drawing.Point(253, 240)
        Me.Bcancel_brand.Margin = New System.Windows.Forms.Padding(1)
        Me.Bcancel_brand.Name = "Bcancel_brand"
        Me.Bcancel_brand.Size = New System.Drawing.Size(55, 30)
        Me.Bcancel_brand.TabIndex = 245
        Me.Bcancel_brand.Text = "ยกเลิก"
        Me.Bcancel_brand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcancel_brand.UseVisualStyleBackColor = False
        '
        'Bsave_brand
        '
        Me.Bsave_brand.BackColor = System.Drawing.Color.Transparent
        Me.Bsave_brand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave_brand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bsave_brand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave_brand.Location = New System.Drawing.Point(171, 240)
        Me.Bsave_brand.Margin = New System.Windows.Forms.Padding(1)
        Me.Bsave_brand.Name = "Bsave_brand"
        Me.Bsave_brand.Size = New System.Drawing.Size(55, 30)
        Me.Bsave_brand.TabIndex = 244
        Me.Bsave_brand.Text = "บันทึก"
        Me.Bsave_brand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsave_brand.UseVisualStyleBackColor = False
        '
        'Bedit_brand
        '
        Me.Bedit_brand.BackColor = System.Drawing.Color.Transparent
        Me.Bedit_brand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit_brand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bedit_brand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bedit_brand.Location = New System.Drawing.Point(114, 240)
        Me.Bedit_brand.Margin = New System.Windows.Forms.Padding(1)
        Me.Bedit_brand.Name = "Bedit_brand"
        Me.Bedit_brand.Size = New System.Drawing.Size(55, 30)
        Me.Bedit_brand.TabIndex = 243
        Me.Bedit_brand.Text = "แก้ไข"
        Me.Bedit_brand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bedit_brand.UseVisualStyleBackColor = False
        '
        'Bdel_brand
        '
        Me.Bdel_brand.BackColor = System.Drawing.Color.Transparent
        Me.Bdel_brand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel_brand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bdel_brand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bdel_brand.Location = New System.Drawing.Point(57, 240)
        Me.Bdel_brand.Margin = New System.Windows.Forms.Padding(1)
        Me.Bdel_brand.Name = "Bdel_brand"
        Me.Bdel_brand.Size = New System.Drawing.Size(55, 30)
        Me.Bdel_brand.TabIndex = 242
        Me.Bdel_brand.Text = "ลบ"
        Me.Bdel_brand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bdel_brand.UseVisualStyleBackColor = False
        '
        'Badd_brand
        '
        Me.Badd_brand.BackColor = System.Drawing.Color.Transparent
        Me.Badd_brand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_brand.ForeColor = System.Drawing.Color.Blue
        Me.Badd_brand.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd_brand.Location = New System.Drawing.Point(0, 240)
        Me.Badd_brand.Margin = New System.Windows.Forms.Padding(1)
        Me.Badd_brand.Name = "Badd_brand"
        Me.Badd_brand.Size = New System.Drawing.Size(55, 30)
        Me.Badd_brand.TabIndex = 241
        Me.Badd_brand.Text = "เพิ่ม"
        Me.Badd_brand.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Badd_brand.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label41.Location = New System.Drawing.Point(7, 9)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(42, 16)
        Me.Label41.TabIndex = 210
        Me.Label41.Text = "ค้นหา"
        '
        'Bclose_brand
        '
        Me.Bclose_brand.BackColor = System.Drawing.SystemColors.Control
        Me.Bclose_brand.BackgroundImage = CType(resources.GetObject("Bclose_brand.BackgroundImage"), System.Drawing.Image)
        Me.Bclose_brand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose_brand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_brand.ForeColor = System.Drawing.Color.White
        Me.Bclose_brand.Image = My.Resources.Resources.closepanel
        Me.Bclose_brand.Location = New System.Drawing.Point(267, 0)
        Me.Bclose_brand.Name = "Bclose_brand"
        Me.Bclose_brand.Size = New System.Drawing.Size(42, 25)
        Me.Bclose_brand.TabIndex = 209
        Me.Bclose_brand.UseVisualStyleBackColor = False
        '
        'Tsearch_brand
        '
        Me.Tsearch_brand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsearch_brand.Location = New System.Drawing.Point(49, 4)
        Me.Tsearch_brand.Name = "Tsearch_brand"
        Me.Tsearch_brand.Size = New System.Drawing.Size(213, 23)
        Me.Tsearch_brand.TabIndex = 208
        '
        'dgvbrand
        '
        Me.dgvbrand.AllowUserToAddRows = False
        Me.dgvbrand.AllowUserToDeleteRows = False
        Me.dgvbrand.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvbrand.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvbrand.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvbrand.BackgroundColor = System.Drawing.Color.White
        Me.dgvbrand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvbrand.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbrand.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvbrand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvbrand.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbrand.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvbrand.EnableHeadersVisualStyles = False
        Me.dgvbrand.GridColor = System.Drawing.Color.White
        Me.dgvbrand.Location = New System.Drawing.Point(0, 32)
        Me.dgvbrand.Name = "dgvbrand"
        Me.dgvbrand.ReadOnly = True
        Me.dgvbrand.RowHeadersVisible = False
        Me.dgvbrand.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvbrand.Size = New System.Drawing.Size(309, 181)
        Me.dgvbrand.TabIndex = 206
        '
        'Pshowgroup
        '
        Me.Pshowgroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Pshowgroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pshowgroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pshowgroup.Controls.Add(Me.Tgrp_id)
        Me.Pshowgroup.Controls.Add(Me.Tgrp_name)
        Me.Pshowgroup.Controls.Add(Me.Bcancel_pro)
        Me.Pshowgroup.Controls.Add(Me.Bsave_pro)
        Me.Pshowgroup.Controls.Add(Me.Bedit_pro)
        Me.Pshowgroup.Controls.Add(Me.Bdel_pro)
        Me.Pshowgroup.Controls.Add(Me.Badd_pro)
        Me.Pshowgroup.Controls.Add(Me.Label32)
        Me.Pshowgroup.Controls.Add(Me.bttnexit_grp)
        Me.Pshowgroup.Controls.Add(Me.Tsearchgrp)
        Me.Pshowgroup.Controls.Add(Me.dgvgrppro)
        Me.Pshowgroup.Location = New System.Drawing.Point(17, 122)
        Me.Pshowgroup.Name = "Pshowgroup"
        Me.Pshowgroup.Size = New System.Drawing.Size(311, 273)
        Me.Pshowgroup.TabIndex = 245
        Me.Pshowgroup.Visible = False
        '
        'Tgrp_id
        '
        Me.Tgrp_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tgrp_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_id.Location = New System.Drawing.Point(-1, 215)
        Me.Tgrp_id.MaxLength = 3
        Me.Tgrp_id.Name = "Tgrp_id"
        Me.Tgrp_id.ReadOnly = True
        Me.Tgrp_id.Size = New System.Drawing.Size(71, 23)
        Me.Tgrp_id.TabIndex = 247
        '
        'Tgrp_name
        '
        Me.Tgrp_name.BackColor = System.Drawing.Color.White
        Me.Tgrp_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_name.Location = New System.Drawing.Point(69, 215)
        Me.Tgrp_name.MaxLength = 100
        Me.Tgrp_name.Name = "Tgrp_name"
        Me.Tgrp_name.Size = New System.Drawing.Size(241, 23)
        Me.Tgrp_name.TabIndex = 246
        '
        'Bcancel_pro
        '
        Me.Bcancel_pro.BackColor = System.Drawing.Color.Transparent
        Me.Bcancel_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel_pro.ForeColor = System.Drawing.Color.Red
        Me.Bcancel_pro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel_pro.Location = New System.Drawing.Point(253, 240)
        Me.Bcancel_pro.Margin = New System.Windows.Forms.Padding(1)
        Me.Bcancel_pro.Name = "Bcancel_pro"
        Me.Bcancel_pro.Size = New System.Drawing.Size(55, 30)
        Me.Bcancel_pro.TabIndex = 245
        Me.Bcancel_pro.Text = "ยกเลิก"
        Me.Bcancel_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcancel_pro.UseVisualStyleBackColor = False
        '
        'Bsave_pro
        '
        Me.Bsave_pro.BackColor = System.Drawing.Color.Transparent
        Me.Bsave_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave_pro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bsave_pro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave_pro.Location = New System.Drawing.Point(171, 240)
        Me.Bsave_pro.Margin = New System.Windows.Forms.Padding(1)
        Me.Bsave_pro.Name = "Bsave_pro"
        Me.Bsave_pro.Size = New System.Drawing.Size(55, 30)
        Me.Bsave_pro.TabIndex = 244
        Me.Bsave_pro.Text = "บันทึก"
        Me.Bsave_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsave_pro.UseVisualStyleBackColor = False
        '
        'Bedit_pro
        '
        Me.Bedit_pro.BackColor = System.Drawing.Color.Transparent
        Me.Bedit_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit_pro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bedit_pro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bedit_pro.Location = New System.Drawing.Point(114, 240)
        Me.Bedit_pro.Margin = New System.Windows.Forms.Padding(1)
        Me.Bedit_pro.Name = "Bedit_pro"
        Me.Bedit_pro.Size = New System.Drawing.Size(55, 30)
        Me.Bedit_pro.TabIndex = 243
        Me.Bedit_pro.Text = "แก้ไข"
        Me.Bedit_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bedit_pro.UseVisualStyleBackColor = False
        '
        'Bdel_pro
        '
        Me.Bdel_pro.BackColor = System.Drawing.Color.Transparent
        Me.Bdel_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel_pro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bdel_pro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bdel_pro.Location = New System.Drawing.Point(57, 240)
        Me.Bdel_pro.Margin = New System.Windows.Forms.Padding(1)
        Me.Bdel_pro.Name = "Bdel_pro"
        Me.Bdel_pro.Size = New System.Drawing.Size(55, 30)
        Me.Bdel_pro.TabIndex = 242
        Me.Bdel_pro.Text = "ลบ"
        Me.Bdel_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bdel_pro.UseVisualStyleBackColor = False
        '
        'Badd_pro
        '
        Me.Badd_pro.BackColor = System.Drawing.Color.Transparent
        Me.Badd_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_pro.ForeColor = System.Drawing.Color.Blue
        Me.Badd_pro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd_pro.Location = New System.Drawing.Point(0, 240)
        Me.Badd_pro.Margin = New System.Windows.Forms.Padding(1)
        Me.Badd_pro.Name = "Badd_pro"
        Me.Badd_pro.Size = New System.Drawing.Size(55, 30)
        Me.Badd_pro.TabIndex = 241
        Me.Badd_pro.Text = "เพิ่ม"
        Me.Badd_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Badd_pro.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label32.Location = New System.Drawing.Point(7, 9)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 16)
        Me.Label32.TabIndex = 210
        Me.Label32.Text = "ค้นหา"
        '
        'bttnexit_grp
        '
        Me.bttnexit_grp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.bttnexit_grp.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.bttnexit_grp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttnexit_grp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnexit_grp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnexit_grp.ForeColor = System.Drawing.Color.White
        Me.bttnexit_grp.Image = My.Resources.Resources.closepanel
        Me.bttnexit_grp.Location = New System.Drawing.Point(267, 0)
        Me.bttnexit_grp.Name = "bttnexit_grp"
        Me.bttnexit_grp.Size = New System.Drawing.Size(42, 25)
        Me.bttnexit_grp.TabIndex = 209
        Me.bttnexit_grp.UseVisualStyleBackColor = False
        '
        'Tsearchgrp
        '
        Me.Tsearchgrp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsearchgrp.Location = New System.Drawing.Point(49, 4)
        Me.Tsearchgrp.Name = "Tsearchgrp"
        Me.Tsearchgrp.Size = New System.Drawing.Size(213, 23)
        Me.Tsearchgrp.TabIndex = 208
        '
        'dgvgrppro
        '
        Me.dgvgrppro.AllowUserToAddRows = False
        Me.dgvgrppro.AllowUserToDeleteRows = False
        Me.dgvgrppro.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvgrppro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvgrppro.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvgrppro.BackgroundColor = System.Drawing.Color.White
        Me.dgvgrppro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvgrppro.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrppro.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvgrppro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvgrppro.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrppro.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvgrppro.EnableHeadersVisualStyles = False
        Me.dgvgrppro.GridColor = System.Drawing.Color.White
        Me.dgvgrppro.Location = New System.Drawing.Point(0, 32)
        Me.dgvgrppro.Name = "dgvgrppro"
        Me.dgvgrppro.ReadOnly = True
        Me.dgvgrppro.RowHeadersVisible = False
        Me.dgvgrppro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvgrppro.Size = New System.Drawing.Size(309, 181)
        Me.dgvgrppro.TabIndex = 206
        '
        'Pclaim_add
        '
        Me.Pclaim_add.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pclaim_add.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pclaim_add.Controls.Add(Me.TaddCadd_id)
        Me.Pclaim_add.Controls.Add(Me.TaddCadd_name)
        Me.Pclaim_add.Controls.Add(Me.BcancelCadd)
        Me.Pclaim_add.Controls.Add(Me.BsaveCadd)
        Me.Pclaim_add.Controls.Add(Me.BeditCadd)
        Me.Pclaim_add.Controls.Add(Me.BdelCadd)
        Me.Pclaim_add.Controls.Add(Me.BaddCadd)
        Me.Pclaim_add.Controls.Add(Me.Label58)
        Me.Pclaim_add.Controls.Add(Me.TexitCadd)
        Me.Pclaim_add.Controls.Add(Me.TsearchCadd)
        Me.Pclaim_add.Controls.Add(Me.dgvCadd)
        Me.Pclaim_add.Location = New System.Drawing.Point(580, 209)
        Me.Pclaim_add.Name = "Pclaim_add"
        Me.Pclaim_add.Size = New System.Drawing.Size(311, 223)
        Me.Pclaim_add.TabIndex = 252
        Me.Pclaim_add.Visible = False
        '
        'TaddCadd_id
        '
        Me.TaddCadd_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaddCadd_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TaddCadd_id.Location = New System.Drawing.Point(-1, 164)
        Me.TaddCadd_id.MaxLength = 3
        Me.TaddCadd_id.Name = "TaddCadd_id"
        Me.TaddCadd_id.ReadOnly = True
        Me.TaddCadd_id.Size = New System.Drawing.Size(71, 23)
        Me.TaddCadd_id.TabIndex = 247
        '
        'TaddCadd_name
        '
        Me.TaddCadd_name.BackColor = System.Drawing.Color.White
        Me.TaddCadd_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TaddCadd_name.Location = New System.Drawing.Point(69, 164)
        Me.TaddCadd_name.MaxLength = 30
        Me.TaddCadd_name.Name = "TaddCadd_name"
        Me.TaddCadd_name.Size = New System.Drawing.Size(241, 23)
        Me.TaddCadd_name.TabIndex = 246
        '
        'BcancelCadd
        '
        Me.BcancelCadd.BackColor = System.Drawing.Color.Transparent
        Me.BcancelCadd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BcancelCadd.ForeColor = System.Drawing.Color.Red
        Me.BcancelCadd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BcancelCadd.Location = New System.Drawing.Point(253, 188)
        Me.BcancelCadd.Margin = New System.Windows.Forms.Padding(1)
        Me.BcancelCadd.Name = "BcancelCadd"
        Me.BcancelCadd.Size = New System.Drawing.Size(55, 30)
        Me.BcancelCadd.TabIndex = 245
        Me.BcancelCadd.Text = "ยกเลิก"
        Me.BcancelCadd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BcancelCadd.UseVisualStyleBackColor = False
        '
        'BsaveCadd
        '
        Me.BsaveCadd.BackColor = System.Drawing.Color.Transparent
        Me.BsaveCadd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveCadd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BsaveCadd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BsaveCadd.Location = New System.Drawing.Point(171, 188)
        Me.BsaveCadd.Margin = New System.Windows.Forms.Padding(1)
        Me.BsaveCadd.Name = "BsaveCadd"
        Me.BsaveCadd.Size = New System.Drawing.Size(55, 30)
        Me.BsaveCadd.TabIndex = 244
        Me.BsaveCadd.Text = "บันทึก"
        Me.BsaveCadd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveCadd.UseVisualStyleBackColor = False
        '
        'BeditCadd
        '
        Me.BeditCadd.BackColor = System.Drawing.Color.Transparent
        Me.BeditCadd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BeditCadd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BeditCadd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BeditCadd.Location = New System.Drawing.Point(114, 188)
        Me.BeditCadd.Margin = New System.Windows.Forms.Padding(1)
        Me.BeditCadd.Name = "BeditCadd"
        Me.BeditCadd.Size = New System.Drawing.Size(55, 30)
        Me.BeditCadd.TabIndex = 243
        Me.BeditCadd.Text = "แก้ไข"
        Me.BeditCadd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BeditCadd.UseVisualStyleBackColor = False
        '
        'BdelCadd
        '
        Me.BdelCadd.BackColor = System.Drawing.Color.Transparent
        Me.BdelCadd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BdelCadd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BdelCadd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BdelCadd.Location = New System.Drawing.Point(57, 188)
        Me.BdelCadd.Margin = New System.Windows.Forms.Padding(1)
        Me.BdelCadd.Name = "BdelCadd"
        Me.BdelCadd.Size = New System.Drawing.Size(55, 30)
        Me.BdelCadd.TabIndex = 242
        Me.BdelCadd.Text = "ลบ"
        Me.BdelCadd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BdelCadd.UseVisualStyleBackColor = False
        '
        'BaddCadd
        '
        Me.BaddCadd.BackColor = System.Drawing.Color.Transparent
        Me.BaddCadd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BaddCadd.ForeColor = System.Drawing.Color.Blue
        Me.BaddCadd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BaddCadd.Location = New System.Drawing.Point(0, 188)
        Me.BaddCadd.Margin = New System.Windows.Forms.Padding(1)
        Me.BaddCadd.Name = "BaddCadd"
        Me.BaddCadd.Size = New System.Drawing.Size(55, 30)
        Me.BaddCadd.TabIndex = 241
        Me.BaddCadd.Text = "เพิ่ม"
        Me.BaddCadd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BaddCadd.UseVisualStyleBackColor = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label58.Location = New System.Drawing.Point(7, 9)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(42, 16)
        Me.Label58.TabIndex = 210
        Me.Label58.Text = "ค้นหา"
        '
        'TexitCadd
        '
        Me.TexitCadd.BackColor = System.Drawing.SystemColors.Control
        Me.TexitCadd.BackgroundImage = CType(resources.GetObject("TexitCadd.BackgroundImage"), System.Drawing.Image)
        Me.TexitCadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TexitCadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TexitCadd.ForeColor = System.Drawing.Color.White
        Me.TexitCadd.Image = My.Resources.Resources.closepanel
        Me.TexitCadd.Location = New System.Drawing.Point(267, 0)
        Me.TexitCadd.Name = "TexitCadd"
        Me.TexitCadd.Size = New System.Drawing.Size(42, 25)
        Me.TexitCadd.TabIndex = 209
        Me.TexitCadd.UseVisualStyleBackColor = False
        '
        'TsearchCadd
        '
        Me.TsearchCadd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TsearchCadd.Location = New System.Drawing.Point(49, 4)
        Me.TsearchCadd.Name = "TsearchCadd"
        Me.TsearchCadd.Size = New System.Drawing.Size(213, 23)
        Me.TsearchCadd.TabIndex = 208
        '
        'dgvCadd
        '
        Me.dgvCadd.AllowUserToAddRows = False
        Me.dgvCadd.AllowUserToDeleteRows = False
        Me.dgvCadd.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvCadd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvCadd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvCadd.BackgroundColor = System.Drawing.Color.White
        Me.dgvCadd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvCadd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCadd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvCadd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCadd.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCadd.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvCadd.EnableHeadersVisualStyles = False
        Me.dgvCadd.GridColor = System.Drawing.Color.White
        Me.dgvCadd.Location = New System.Drawing.Point(0, 32)
        Me.dgvCadd.Name = "dgvCadd"
        Me.dgvCadd.ReadOnly = True
        Me.dgvCadd.RowHeadersVisible = False
        Me.dgvCadd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCadd.Size = New System.Drawing.Size(309, 130)
        Me.dgvCadd.TabIndex = 206
        '
        'Pclaim_pro
        '
        Me.Pclaim_pro.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.Pclaim_pro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pclaim_pro.Controls.Add(Me.TaddCpro_id)
        Me.Pclaim_pro.Controls.Add(Me.TaddCpro_name)
        Me.Pclaim_pro.Controls.Add(Me.BcancelCpro)
        Me.Pclaim_pro.Controls.Add(Me.BsaveCpro)
        Me.Pclaim_pro.Controls.Add(Me.BeditCpro)
        Me.Pclaim_pro.Controls.Add(Me.BdelCpro)
        Me.Pclaim_pro.Controls.Add(Me.BaddCpro)
        Me.Pclaim_pro.Controls.Add(Me.Label57)
        Me.Pclaim_pro.Controls.Add(Me.TexitCpro)
        Me.Pclaim_pro.Controls.Add(Me.TsearchCpro)
        Me.Pclaim_pro.Controls.Add(Me.dgvCpro)
        Me.Pclaim_pro.Location = New System.Drawing.Point(196, 209)
        Me.Pclaim_pro.Name = "Pclaim_pro"
        Me.Pclaim_pro.Size = New System.Drawing.Size(311, 223)
        Me.Pclaim_pro.TabIndex = 251
        Me.Pclaim_pro.Visible = False
        '
        'TaddCpro_id
        '
        Me.TaddCpro_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaddCpro_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TaddCpro_id.Location = New System.Drawing.Point(-1, 164)
        Me.TaddCpro_id.MaxLength = 3
        Me.TaddCpro_id.Name = "TaddCpro_id"
        Me.TaddCpro_id.ReadOnly = True
        Me.TaddCpro_id.Size = New System.Drawing.Size(71, 23)
        Me.TaddCpro_id.TabIndex = 247
        '
        'TaddCpro_name
        '
        Me.TaddCpro_name.BackColor = System.Drawing.Color.White
        Me.TaddCpro_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TaddCpro_name.Location = New System.Drawing.Point(69, 164)
        Me.TaddCpro_name.MaxLength = 20
        Me.TaddCpro_name.Name = "TaddCpro_name"
        Me.TaddCpro_name.Size = New System.Drawing.Size(241, 23)
        Me.TaddCpro_name.TabIndex = 246
        '
        'BcancelCpro
        '
        Me.BcancelCpro.BackColor = System.Drawing.Color.Transparent
        Me.BcancelCpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BcancelCpro.ForeColor = System.Drawing.Color.Red
        Me.BcancelCpro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BcancelCpro.Location = New System.Drawing.Point(253, 188)
        Me.BcancelCpro.Margin = New System.Windows.Forms.Padding(1)
        Me.BcancelCpro.Name = "BcancelCpro"
        Me.BcancelCpro.Size = New System.Drawing.Size(55, 30)
        Me.BcancelCpro.TabIndex = 245
        Me.BcancelCpro.Text = "ยกเลิก"
        Me.BcancelCpro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BcancelCpro.UseVisualStyleBackColor = False
        '
        'BsaveCpro
        '
        Me.BsaveCpro.BackColor = System.Drawing.Color.Transparent
        Me.BsaveCpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveCpro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BsaveCpro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BsaveCpro.Location = New System.Drawing.Point(171, 188)
        Me.BsaveCpro.Margin = New System.Windows.Forms.Padding(1)
        Me.BsaveCpro.Name = "BsaveCpro"
        Me.BsaveCpro.Size = New System.Drawing.Size(55, 30)
        Me.BsaveCpro.TabIndex = 244
        Me.BsaveCpro.Text = "บันทึก"
        Me.BsaveCpro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveCpro.UseVisualStyleBackColor = False
        '
        'BeditCpro
        '
        Me.BeditCpro.BackColor = System.Drawing.Color.Transparent
        Me.BeditCpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BeditCpro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BeditCpro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BeditCpro.Location = New System.Drawing.Point(114, 188)
        Me.BeditCpro.Margin = New System.Windows.Forms.Padding(1)
        Me.BeditCpro.Name = "BeditCpro"
        Me.BeditCpro.Size = New System.Drawing.Size(55, 30)
        Me.BeditCpro.TabIndex = 243
        Me.BeditCpro.Text = "แก้ไข"
        Me.BeditCpro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BeditCpro.UseVisualStyleBackColor = False
        '
        'BdelCpro
        '
        Me.BdelCpro.BackColor = System.Drawing.Color.Transparent
        Me.BdelCpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BdelCpro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BdelCpro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BdelCpro.Location = New System.Drawing.Point(57, 188)
        Me.BdelCpro.Margin = New System.Windows.Forms.Padding(1)
        Me.BdelCpro.Name = "BdelCpro"
        Me.BdelCpro.Size = New System.Drawing.Size(55, 30)
        Me.BdelCpro.TabIndex = 242
        Me.BdelCpro.Text = "ลบ"
        Me.BdelCpro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BdelCpro.UseVisualStyleBackColor = False
        '
        'BaddCpro
        '
        Me.BaddCpro.BackColor = System.Drawing.Color.Transparent
        Me.BaddCpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BaddCpro.ForeColor = System.Drawing.Color.Blue
        Me.BaddCpro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BaddCpro.Location = New System.Drawing.Point(0, 188)
        Me.BaddCpro.Margin = New System.Windows.Forms.Padding(1)
        Me.BaddCpro.Name = "BaddCpro"
        Me.BaddCpro.Size = New System.Drawing.Size(55, 30)
    End Sub

End Class
