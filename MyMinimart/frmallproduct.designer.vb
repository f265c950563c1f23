Partial Class frmallproduct
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmallproduct))
        Me.dgvallproduct = New System.Windows.Forms.DataGridView
        Me.CMS_manageproduct = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_manage_del = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_manage_edit = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_manage_stock = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_main = New System.Windows.Forms.ToolStrip
        Me.TS_main_pro = New System.Windows.Forms.ToolStripButton
        Me.TS_main_progroup = New System.Windows.Forms.ToolStripButton
        Me.TS_main_exit = New System.Windows.Forms.ToolStripButton
        Me.pproductgroup = New System.Windows.Forms.Panel
        Me.bttnexitgrp = New System.Windows.Forms.Button
        Me.dgvgrp = New System.Windows.Forms.DataGridView
        Me.grp_cancel = New System.Windows.Forms.Button
        Me.grp_save = New System.Windows.Forms.Button
        Me.grp_edit = New System.Windows.Forms.Button
        Me.grp_del = New System.Windows.Forms.Button
        Me.grp_add = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Tgrp_name = New System.Windows.Forms.TextBox
        Me.Tgrp_id = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Tgrp_name_pro_search = New System.Windows.Forms.TextBox
        Me.Bselect_grp = New System.Windows.Forms.Button
        Me.Tgrp_id_pro_search = New System.Windows.Forms.TextBox
        Me.Pshowgroup_search = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.bttnexit_grp_search = New System.Windows.Forms.Button
        Me.Tsearchgrp_search = New System.Windows.Forms.TextBox
        Me.dgvgrp_search = New System.Windows.Forms.DataGridView
        Me.lbl_pro_find = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Tqty_src = New System.Windows.Forms.TextBox
        Me.Ccomp = New System.Windows.Forms.ComboBox
        Me.Rqty_src = New System.Windows.Forms.RadioButton
        Me.Rgrp = New System.Windows.Forms.RadioButton
        Me.Rcode = New System.Windows.Forms.RadioButton
        Me.Bprocess_report = New System.Windows.Forms.Button
        Me.Tcode1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbladd_ago3 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lbladd_ago2 = New System.Windows.Forms.Label
        Me.lbladd_ago1 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Tcode = New System.Windows.Forms.TextBox
        Me.Tname = New System.Windows.Forms.TextBox
        Me.Ttype = New System.Windows.Forms.TextBox
        Me.Tqty = New System.Windows.Forms.TextBox
        Me.Tprice_sale = New System.Windows.Forms.TextBox
        Me.Tprice_cost = New System.Windows.Forms.TextBox
        Me.bttn_add_pro = New System.Windows.Forms.Button
        Me.bttn_save_pro = New System.Windows.Forms.Button
        Me.openpgroup = New System.Windows.Forms.Button
        Me.Tgrp_id_pro = New System.Windows.Forms.TextBox
        Me.bttnexit_pro = New System.Windows.Forms.Button
        Me.Bshowgrp = New System.Windows.Forms.Button
        Me.Tgrp_name_pro = New System.Windows.Forms.TextBox
        Me.Pshowgroup = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.bttnexit_grp = New System.Windows.Forms.Button
        Me.Tsearchgrp = New System.Windows.Forms.TextBox
        Me.dgvgrppro = New System.Windows.Forms.DataGridView
        Me.pproduct = New System.Windows.Forms.Panel
        Me.CautoNO = New System.Windows.Forms.CheckBox
        Me.Bpro_copy = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ssmyminimart = New System.Windows.Forms.StatusStrip
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Bprint_Product = New System.Windows.Forms.Button
        CType(Me.dgvallproduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_manageproduct.SuspendLayout()
        Me.TS_main.SuspendLayout()
        Me.pproductgroup.SuspendLayout()
        CType(Me.dgvgrp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pshowgroup_search.SuspendLayout()
        CType(Me.dgvgrp_search, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Pshowgroup.SuspendLayout()
        CType(Me.dgvgrppro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pproduct.SuspendLayout()
        Me.ssmyminimart.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvallproduct
        '
        Me.dgvallproduct.AllowUserToAddRows = False
        Me.dgvallproduct.AllowUserToDeleteRows = False
        Me.dgvallproduct.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvallproduct.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvallproduct.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.dgvallproduct.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvallproduct.BackgroundColor = System.Drawing.Color.White
        Me.dgvallproduct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvallproduct.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvallproduct.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvallproduct.ContextMenuStrip = Me.CMS_manageproduct
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvallproduct.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvallproduct.EnableHeadersVisualStyles = False
        Me.dgvallproduct.Location = New System.Drawing.Point(0, 108)
        Me.dgvallproduct.Name = "dgvallproduct"
        Me.dgvallproduct.ReadOnly = True
        Me.dgvallproduct.RowHeadersVisible = False
        Me.dgvallproduct.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvallproduct.Size = New System.Drawing.Size(1016, 456)
        Me.dgvallproduct.TabIndex = 6
        '
        'CMS_manageproduct
        '
        Me.CMS_manageproduct.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_manage_del, Me.CMS_manage_edit, Me.CMS_manage_stock})
        Me.CMS_manageproduct.Name = "CMS_manageproduct"
        Me.CMS_manageproduct.Size = New System.Drawing.Size(153, 92)
        '
        'CMS_manage_del
        '
        Me.CMS_manage_del.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_manage_del.Image = My.Resources.Resources.box_delete
        Me.CMS_manage_del.Name = "CMS_manage_del"
        Me.CMS_manage_del.Size = New System.Drawing.Size(152, 22)
        Me.CMS_manage_del.Text = "ลบสินค้า"
        '
        'CMS_manage_edit
        '
        Me.CMS_manage_edit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_manage_edit.Image = My.Resources.Resources.box_new
        Me.CMS_manage_edit.Name = "CMS_manage_edit"
        Me.CMS_manage_edit.Size = New System.Drawing.Size(152, 22)
        Me.CMS_manage_edit.Text = "แก้ไข/คัดลอก"
        '
        'CMS_manage_stock
        '
        Me.CMS_manage_stock.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_manage_stock.Image = My.Resources.Resources.addproduct
        Me.CMS_manage_stock.Name = "CMS_manage_stock"
        Me.CMS_manage_stock.Size = New System.Drawing.Size(152, 22)
        Me.CMS_manage_stock.Text = "เพิ่มสต๊อก"
        '
        'TS_main
        '
        Me.TS_main.BackColor = System.Drawing.SystemColors.Control
        Me.TS_main.BackgroundImage = My.Resources.Resources.bgmenu
        Me.TS_main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_main_pro, Me.TS_main_progroup, Me.TS_main_exit})
        Me.TS_main.Location = New System.Drawing.Point(0, 0)
        Me.TS_main.Name = "TS_main"
        Me.TS_main.Size = New System.Drawing.Size(1016, 55)
        Me.TS_main.TabIndex = 0
        Me.TS_main.Text = "ToolStrip1"
        '
        'TS_main_pro
        '
        Me.TS_main_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_main_pro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_main_pro.Image = My.Resources.Resources.addproduct
        Me.TS_main_pro.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_main_pro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_main_pro.Name = "TS_main_pro"
        Me.TS_main_pro.Size = New System.Drawing.Size(63, 52)
        Me.TS_main_pro.Text = "เพิ่มสินค้า"
        Me.TS_main_pro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TS_main_progroup
        '
        Me.TS_main_progroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_main_progroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_main_progroup.Image = My.Resources.Resources.branch_element_new
        Me.TS_main_progroup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_main_progroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_main_progroup.Margin = New System.Windows.Forms.Padding(5, 1, 5, 2)
        Me.TS_main_progroup.Name = "TS_main_progroup"
        Me.TS_main_progroup.Size = New System.Drawing.Size(66, 52)
        Me.TS_main_progroup.Text = "กลุ่มสินค้า"
        Me.TS_main_progroup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TS_main_exit
        '
        Me.TS_main_exit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_main_exit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_main_exit.Image = My.Resources.Resources.delete_32
        Me.TS_main_exit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_main_exit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_main_exit.Name = "TS_main_exit"
        Me.TS_main_exit.Size = New System.Drawing.Size(70, 52)
        Me.TS_main_exit.Text = "ปิดหน้าต่าง"
        Me.TS_main_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'pproductgroup
        '
        Me.pproductgroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pproductgroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pproductgroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pproductgroup.Controls.Add(Me.bttnexitgrp)
        Me.pproductgroup.Controls.Add(Me.dgvgrp)
        Me.pproductgroup.Controls.Add(Me.grp_cancel)
        Me.pproductgroup.Controls.Add(Me.grp_save)
        Me.pproductgroup.Controls.Add(Me.grp_edit)
        Me.pproductgroup.Controls.Add(Me.grp_del)
        Me.pproductgroup.Controls.Add(Me.grp_add)
        Me.pproductgroup.Controls.Add(Me.Label12)
        Me.pproductgroup.Controls.Add(Me.Label11)
        Me.pproductgroup.Controls.Add(Me.Tgrp_name)
        Me.pproductgroup.Controls.Add(Me.Tgrp_id)
        Me.pproductgroup.Controls.Add(Me.Label10)
        Me.pproductgroup.Location = New System.Drawing.Point(418, 156)
        Me.pproductgroup.Name = "pproductgroup"
        Me.pproductgroup.Size = New System.Drawing.Size(425, 407)
        Me.pproductgroup.TabIndex = 1
        Me.pproductgroup.Visible = False
        '
        'bttnexitgrp
        '
        Me.bttnexitgrp.BackColor = System.Drawing.SystemColors.Control
        Me.bttnexitgrp.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.bttnexitgrp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttnexitgrp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnexitgrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnexitgrp.ForeColor = System.Drawing.Color.Red
        Me.bttnexitgrp.Image = My.Resources.Resources.closepanel
        Me.bttnexitgrp.Location = New System.Drawing.Point(380, 0)
        Me.bttnexitgrp.Name = "bttnexitgrp"
        Me.bttnexitgrp.Size = New System.Drawing.Size(43, 27)
        Me.bttnexitgrp.TabIndex = 11
        Me.bttnexitgrp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bttnexitgrp.UseVisualStyleBackColor = False
        '
        'dgvgrp
        '
        Me.dgvgrp.AllowUserToAddRows = False
        Me.dgvgrp.AllowUserToDeleteRows = False
        Me.dgvgrp.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvgrp.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvgrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.dgvgrp.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvgrp.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.dgvgrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvgrp.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvgrp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvgrp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvgrp.Cursor = System.Windows.Forms.Cursors.Default
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrp.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvgrp.EnableHeadersVisualStyles = False
        Me.dgvgrp.GridColor = System.Drawing.Color.White
        Me.dgvgrp.Location = New System.Drawing.Point(4, 96)
        Me.dgvgrp.Name = "dgvgrp"
        Me.dgvgrp.ReadOnly = True
        Me.dgvgrp.RowHeadersVisible = False
        Me.dgvgrp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvgrp.Size = New System.Drawing.Size(413, 267)
        Me.dgvgrp.TabIndex = 10
        '
        'grp_cancel
        '
        Me.grp_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_cancel.BackColor = System.Drawing.Color.Transparent
        Me.grp_cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grp_cancel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.grp_cancel.ForeColor = System.Drawing.Color.Black
        Me.grp_cancel.Location = New System.Drawing.Point(341, 371)
        Me.grp_cancel.Name = "grp_cancel"
        Me.grp_cancel.Size = New System.Drawing.Size(78, 29)
        Me.grp_cancel.TabIndex = 7
        Me.grp_cancel.Text = "ยกเลิก"
        Me.grp_cancel.UseVisualStyleBackColor = True
        '
        'grp_save
        '
        Me.grp_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_save.BackColor = System.Drawing.Color.Transparent
        Me.grp_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grp_save.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.grp_save.ForeColor = System.Drawing.Color.Black
        Me.grp_save.Location = New System.Drawing.Point(235, 371)
        Me.grp_save.Name = "grp_save"
        Me.grp_save.Size = New System.Drawing.Size(78, 29)
        Me.grp_save.TabIndex = 6
        Me.grp_save.Text = "บันทึก"
        Me.grp_save.UseVisualStyleBackColor = True
        '
        'grp_edit
        '
        Me.grp_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_edit.BackColor = System.Drawing.Color.Transparent
        Me.grp_edit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grp_edit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.grp_edit.ForeColor = System.Drawing.Color.Black
        Me.grp_edit.Location = New System.Drawing.Point(158, 371)
        Me.grp_edit.Name = "grp_edit"
        Me.grp_edit.Size = New System.Drawing.Size(78, 29)
        Me.grp_edit.TabIndex = 5
        Me.grp_edit.Text = "แก้ไข"
        Me.grp_edit.UseVisualStyleBackColor = True
        '
        'grp_del
        '
        Me.grp_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_del.BackColor = System.Drawing.Color.Transparent
        Me.grp_del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grp_del.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.grp_del.ForeColor = System.Drawing.Color.Black
        Me.grp_del.Location = New System.Drawing.Point(81, 371)
        Me.grp_del.Name = "grp_del"
        Me.grp_del.Size = New System.Drawing.Size(78, 29)
        Me.grp_del.TabIndex = 4
        Me.grp_del.Text = "ลบ"
        Me.grp_del.UseVisualStyleBackColor = True
        '
        'grp_add
        '
        Me.grp_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_add.BackColor = System.Drawing.Color.Transparent
        Me.grp_add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grp_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.grp_add.ForeColor = System.Drawing.Color.Black
        Me.grp_add.Location = New System.Drawing.Point(4, 371)
        Me.grp_add.Name = "grp_add"
        Me.grp_add.Size = New System.Drawing.Size(78, 29)
        Me.grp_add.TabIndex = 3
        Me.grp_add.Text = "เพิ่ม"
        Me.grp_add.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(79, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 18)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "ชื่อกลุ่มสินค้า"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(4, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 18)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "รหัส"
        '
        'Tgrp_name
        '
        Me.Tgrp_name.BackColor = System.Drawing.Color.White
        Me.Tgrp_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_name.ForeColor = System.Drawing.Color.Black
        Me.Tgrp_name.Location = New System.Drawing.Point(81, 66)
        Me.Tgrp_name.MaxLength = 50
        Me.Tgrp_name.Name = "Tgrp_name"
        Me.Tgrp_name.Size = New System.Drawing.Size(336, 26)
        Me.Tgrp_name.TabIndex = 1
        '
        'Tgrp_id
        '
        Me.Tgrp_id.BackColor = System.Drawing.Color.White
        Me.Tgrp_id.Enabled = False
        Me.Tgrp_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_id.ForeColor = System.Drawing.Color.Black
        Me.Tgrp_id.Location = New System.Drawing.Point(4, 66)
        Me.Tgrp_id.MaxLength = 10
        Me.Tgrp_id.Name = "Tgrp_id"
        Me.Tgrp_id.Size = New System.Drawing.Size(72, 26)
        Me.Tgrp_id.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(423, 32)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "เพิ่มกลุ่มสินค้า"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tgrp_name_pro_search
        '
        Me.Tgrp_name_pro_search.BackColor = System.Drawing.Color.White
        Me.Tgrp_name_pro_search.Enabled = False
        Me.Tgrp_name_pro_search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tgrp_name_pro_search.Location = New System.Drawing.Point(400, 22)
        Me.Tgrp_name_pro_search.Name = "Tgrp_name_pro_search"
        Me.Tgrp_name_pro_search.Size = New System.Drawing.Size(255, 23)
        Me.Tgrp_name_pro_search.TabIndex = 7
        '
        'Bselect_grp
        '
        Me.Bselect_grp.BackColor = System.Drawing.SystemColors.Control
        Me.Bselect_grp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bselect_grp.Enabled = False
        Me.Bselect_grp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bselect_grp.Location = New System.Drawing.Point(654, 21)
        Me.Bselect_grp.Name = "Bselect_grp"
        Me.Bselect_grp.Size = New System.Drawing.Size(57, 25)
        Me.Bselect_grp.TabIndex = 2
        Me.Bselect_grp.Text = "เลือก"
        Me.Bselect_grp.UseVisualStyleBackColor = True
        '
        'Tgrp_id_pro_search
        '
        Me.Tgrp_id_pro_search.BackColor = System.Drawing.Color.White
        Me.Tgrp_id_pro_search.Enabled = False
        Me.Tgrp_id_pro_search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tgrp_id_pro_search.Location = New System.Drawing.Point(400, 22)
        Me.Tgrp_id_pro_search.Name = "Tgrp_id_pro_search"
        Me.Tgrp_id_pro_search.Size = New System.Drawing.Size(72, 23)
        Me.Tgrp_id_pro_search.TabIndex = 8
        '
        'Pshowgroup_search
        '
        Me.Pshowgroup_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pshowgroup_search.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pshowgroup_search.Controls.Add(Me.Label13)
        Me.Pshowgroup_search.Controls.Add(Me.bttnexit_grp_search)
        Me.Pshowgroup_search.Controls.Add(Me.Tsearchgrp_search)
        Me.Pshowgroup_search.Controls.Add(Me.dgvgrp_search)
        Me.Pshowgroup_search.Location = New System.Drawing.Point(400, 101)
        Me.Pshowgroup_search.Name = "Pshowgroup_search"
        Me.Pshowgroup_search.Size = New System.Drawing.Size(311, 294)
        Me.Pshowgroup_search.TabIndex = 3
        Me.Pshowgroup_search.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(5, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "ค้นหา"
        '
        'bttnexit_grp_search
        '
        Me.bttnexit_grp_search.BackColor = System.Drawing.SystemColors.Control
        Me.bttnexit_grp_search.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.bttnexit_grp_search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttnexit_grp_search.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnexit_grp_search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnexit_grp_search.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bttnexit_grp_search.Image = My.Resources.Resources.closepanel
        Me.bttnexit_grp_search.Location = New System.Drawing.Point(266, 0)
        Me.bttnexit_grp_search.Name = "bttnexit_grp_search"
        Me.bttnexit_grp_search.Size = New System.Drawing.Size(43, 25)
        Me.bttnexit_grp_search.TabIndex = 3
        Me.bttnexit_grp_search.UseVisualStyleBackColor = False
        '
        'Tsearchgrp_search
        '
        Me.Tsearchgrp_search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsearchgrp_search.Location = New System.Drawing.Point(49, 4)
        Me.Tsearchgrp_search.Name = "Tsearchgrp_search"
        Me.Tsearchgrp_search.Size = New System.Drawing.Size(213, 23)
        Me.Tsearchgrp_search.TabIndex = 0
        '
        'dgvgrp_search
        '
        Me.dgvgrp_search.AllowUserToAddRows = False
        Me.dgvgrp_search.AllowUserToDeleteRows = False
        Me.dgvgrp_search.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvgrp_search.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvgrp_search.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvgrp_search.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvgrp_search.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.dgvgrp_search.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvgrp_search.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrp_search.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvgrp_search.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvgrp_search.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrp_search.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvgrp_search.EnableHeadersVisualStyles = False
        Me.dgvgrp_search.GridColor = System.Drawing.Color.White
        Me.dgvgrp_search.Location = New System.Drawing.Point(0, 33)
        Me.dgvgrp_search.Name = "dgvgrp_search"
        Me.dgvgrp_search.ReadOnly = True
        Me.dgvgrp_search.RowHeadersVisible = False
        Me.dgvgrp_search.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvgrp_search.Size = New System.Drawing.Size(309, 259)
        Me.dgvgrp_search.TabIndex = 1
        '
        'lbl_pro_find
        '
        Me.lbl_pro_find.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_pro_find.BackColor = System.Drawing.Color.Transparent
        Me.lbl_pro_find.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_pro_find.ForeColor = System.Drawing.Color.DimGray
        Me.lbl_pro_find.Location = New System.Drawing.Point(751, 582)
        Me.lbl_pro_find.Name = "lbl_pro_find"
        Me.lbl_pro_find.Size = New System.Drawing.Size(265, 21)
        Me.lbl_pro_find.TabIndex = 6
        Me.lbl_pro_find.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(3, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = ":: ค้นหาสินค้า ::"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Tqty_src)
        Me.Panel1.Controls.Add(Me.Ccomp)
        Me.Panel1.Controls.Add(Me.Rqty_src)
        Me.Panel1.Controls.Add(Me.Rgrp)
        Me.Panel1.Controls.Add(Me.Rcode)
        Me.Panel1.Controls.Add(Me.Bprocess_report)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Tgrp_name_pro_search)
        Me.Panel1.Controls.Add(Me.Bselect_grp)
        Me.Panel1.Controls.Add(Me.Tgrp_id_pro_search)
        Me.Panel1.Controls.Add(Me.Tcode1)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 52)
        Me.Panel1.TabIndex = 2
        '
        'Tqty_src
        '
        Me.Tqty_src.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tqty_src.ForeColor = System.Drawing.Color.Black
        Me.Tqty_src.Location = New System.Drawing.Point(884, 21)
        Me.Tqty_src.Name = "Tqty_src"
        Me.Tqty_src.Size = New System.Drawing.Size(57, 23)
        Me.Tqty_src.TabIndex = 13
        Me.Tqty_src.Text = "0"
        Me.Tqty_src.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ccomp
        '
        Me.Ccomp.BackColor = System.Drawing.Color.White
        Me.Ccomp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ccomp.ForeColor = System.Drawing.Color.Black
        Me.Ccomp.FormattingEnabled = True
        Me.Ccomp.Items.AddRange(New Object() {"=", ">", "<"})
        Me.Ccomp.Location = New System.Drawing.Point(834, 21)
        Me.Ccomp.Name = "Ccomp"
        Me.Ccomp.Size = New System.Drawing.Size(47, 24)
        Me.Ccomp.TabIndex = 12
        '
        'Rqty_src
        '
        Me.Rqty_src.AutoSize = True
        Me.Rqty_src.Location = New System.Drawing.Point(729, 26)
        Me.Rqty_src.Name = "Rqty_src"
        Me.Rqty_src.Size = New System.Drawing.Size(103, 20)
        Me.Rqty_src.TabIndex = 11
        Me.Rqty_src.Text = "จำนวนคงเหลือ"
        Me.Rqty_src.UseVisualStyleBackColor = True
        '
        'Rgrp
        '
        Me.Rgrp.AutoSize = True
        Me.Rgrp.Location = New System.Drawing.Point(318, 26)
        Me.Rgrp.Name = "Rgrp"
        Me.Rgrp.Size = New System.Drawing.Size(80, 20)
        Me.Rgrp.TabIndex = 10
        Me.Rgrp.Text = "กลุ่มสินค้า"
        Me.Rgrp.UseVisualStyleBackColor = True
        '
        'Rcode
        '
        Me.Rcode.AutoSize = True
        Me.Rcode.Checked = True
        Me.Rcode.Location = New System.Drawing.Point(7, 26)
        Me.Rcode.Name = "Rcode"
        Me.Rcode.Size = New System.Drawing.Size(99, 20)
        Me.Rcode.TabIndex = 9
        Me.Rcode.TabStop = True
        Me.Rcode.Text = "รหัส/ชื่อสินค้า"
        Me.Rcode.UseVisualStyleBackColor = True
        '
        'Bprocess_report
        '
        Me.Bprocess_report.BackColor = System.Drawing.Color.Transparent
        Me.Bprocess_report.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprocess_report.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bprocess_report.Image = My.Resources.Resources.search
        Me.Bprocess_report.Location = New System.Drawing.Point(947, 20)
        Me.Bprocess_report.Name = "Bprocess_report"
        Me.Bprocess_report.Size = New System.Drawing.Size(67, 24)
        Me.Bprocess_report.TabIndex = 3
        Me.Bprocess_report.Text = "แสดง"
        Me.Bprocess_report.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprocess_report.UseVisualStyleBackColor = True
        '
        'Tcode1
        '
        Me.Tcode1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcode1.ForeColor = System.Drawing.Color.Maroon
        Me.Tcode1.Location = New System.Drawing.Point(106, 22)
        Me.Tcode1.Name = "Tcode1"
        Me.Tcode1.Size = New System.Drawing.Size(189, 23)
        Me.Tcode1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lbladd_ago3)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.lbladd_ago2)
        Me.GroupBox1.Controls.Add(Me.lbladd_ago1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(1, 596)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1015, 86)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "เพิ่มสต๊อกสินค้า"
        '
        'lbladd_ago3
        '
        Me.lbladd_ago3.AutoSize = True
        Me.lbladd_ago3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbladd_ago3.ForeColor = System.Drawing.Color.Red
        Me.lbladd_ago3.Location = New System.Drawing.Point(123, 63)
        Me.lbladd_ago3.Name = "lbladd_ago3"
        Me.lbladd_ago3.Size = New System.Drawing.Size(0, 16)
        Me.lbladd_ago3.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(36, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 20)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "จำนวน :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbladd_ago2
        '
        Me.lbladd_ago2.AutoSize = True
        Me.lbladd_ago2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbladd_ago2.ForeColor = System.Drawing.Color.Blue
        Me.lbladd_ago2.Location = New System.Drawing.Point(123, 44)
        Me.lbladd_ago2.Name = "lbladd_ago2"
        Me.lbladd_ago2.Size = New System.Drawing.Size(0, 16)
        Me.lbladd_ago2.TabIndex = 2
        '
        'lbladd_ago1
        '
        Me.lbladd_ago1.AutoSize = True
        Me.lbladd_ago1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbladd_ago1.ForeColor = System.Drawing.Color.Blue
        Me.lbladd_ago1.Location = New System.Drawing.Point(123, 25)
        Me.lbladd_ago1.Name = "lbladd_ago1"
        Me.lbladd_ago1.Size = New System.Drawing.Size(0, 16)
        Me.lbladd_ago1.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(36, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 20)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "เพิ่มล่าสุด :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(414, 32)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "เพิ่มรายการสินค้า"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(6, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 30)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "รหัสสินค้า :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 30)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "กลุ่มสินค้า :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 30)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "ชื่อสินค้า :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(6, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 29)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "หน่วยนับ :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 26)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "จำนวน :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(201, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 30)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "ราคาขาย :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(201, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 30)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "ราคาซื้อ :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tcode
        '
        Me.Tcode.BackColor = System.Drawing.Color.White
        Me.Tcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tcode.Enabled = False
        Me.Tcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcode.ForeColor = System.Drawing.Color.Black
        Me.Tcode.Location = New System.Drawing.Point(92, 59)
        Me.Tcode.MaxLength = 25
        Me.Tcode.Name = "Tcode"
        Me.Tcode.Size = New System.Drawing.Size(175, 24)
        Me.Tcode.TabIndex = 0
        '
        'Tname
        '
        Me.Tname.BackColor = System.Drawing.Color.White
        Me.Tname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tname.ForeColor = System.Drawing.Color.Black
        Me.Tname.Location = New System.Drawing.Point(92, 119)
        Me.Tname.MaxLength = 60
        Me.Tname.Name = "Tname"
        Me.Tname.Size = New System.Drawing.Size(311, 24)
        Me.Tname.TabIndex = 1
        '
        'Ttype
        '
        Me.Ttype.BackColor = System.Drawing.Color.White
        Me.Ttype.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttype.ForeColor = System.Drawing.Color.Black
        Me.Ttype.Location = New System.Drawing.Point(92, 179)
        Me.Ttype.MaxLength = 30
        Me.Ttype.Name = "Ttype"
        Me.Ttype.Size = New System.Drawing.Size(103, 24)
        Me.Ttype.TabIndex = 3
        '
        'Tqty
        '
        Me.Tqty.BackColor = System.Drawing.Color.White
        Me.Tqty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tqty.ForeColor = System.Drawing.Color.Black
        Me.Tqty.Location = New System.Drawing.Point(92, 149)
        Me.Tqty.MaxLength = 12
        Me.Tqty.Name = "Tqty"
        Me.Tqty.Size = New System.Drawing.Size(103, 24)
        Me.Tqty.TabIndex = 2
        '
        'Tprice_sale
        '
        Me.Tprice_sale.BackColor = System.Drawing.Color.White
        Me.Tprice_sale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tprice_sale.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tprice_sale.ForeColor = System.Drawing.Color.Black
        Me.Tprice_sale.Location = New System.Drawing.Point(289, 149)
        Me.Tprice_sale.MaxLength = 12
        Me.Tprice_sale.Name = "Tprice_sale"
        Me.Tprice_sale.Size = New System.Drawing.Size(114, 24)
        Me.Tprice_sale.TabIndex = 4
        '
        'Tprice_cost
        '
        Me.Tprice_cost.BackColor = System.Drawing.Color.White
        Me.Tprice_cost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tprice_cost.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tprice_cost.ForeColor = System.Drawing.Color.Black
        Me.Tprice_cost.Location = New System.Drawing.Point(289, 179)
        Me.Tprice_cost.MaxLength = 12
        Me.Tprice_cost.Name = "Tprice_cost"
        Me.Tprice_cost.Size = New System.Drawing.Size(114, 24)
        Me.Tprice_cost.TabIndex = 5
        '
        'bttn_add_pro
        '
        Me.bttn_add_pro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bttn_add_pro.BackColor = System.Drawing.SystemColors.Control
        Me.bttn_add_pro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttn_add_pro.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_add_pro.ForeColor = System.Drawing.Color.Black
        Me.bttn_add_pro.Location = New System.Drawing.Point(216, 370)
        Me.bttn_add_pro.Name = "bttn_add_pro"
        Me.bttn_add_pro.Size = New System.Drawing.Size(91, 30)
        Me.bttn_add_pro.TabIndex = 8
        Me.bttn_add_pro.Text = "เพิ่ม"
        Me.bttn_add_pro.UseVisualStyleBackColor = True
        '
        'bttn_save_pro
        '
        Me.bttn_save_pro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bttn_save_pro.BackColor = System.Drawing.SystemColors.Control
        Me.bttn_save_pro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttn_save_pro.Enabled = False
        Me.bttn_save_pro.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_save_pro.ForeColor = System.Drawing.Color.Black
        Me.bttn_save_pro.Location = New System.Drawing.Point(311, 370)
        Me.bttn_save_pro.Name = "bttn_save_pro"
        Me.bttn_save_pro.Size = New System.Drawing.Size(91, 30)
        Me.bttn_save_pro.TabIndex = 9
        Me.bttn_save_pro.Text = "บันทึก"
        Me.bttn_save_pro.UseVisualStyleBackColor = True
        '
        'openpgroup
        '
        Me.openpgroup.BackColor = System.Drawing.Color.White
        Me.openpgroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.openpgroup.ForeColor = System.Drawing.Color.Black
        Me.openpgroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.openpgroup.Location = New System.Drawing.Point(329, 88)
        Me.openpgroup.Name = "openpgroup"
        Me.openpgroup.Size = New System.Drawing.Size(74, 26)
        Me.openpgroup.TabIndex = 17
        Me.openpgroup.Text = "เพิ่มกลุ่ม"
        Me.openpgroup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.openpgroup.UseVisualStyleBackColor = True
        '
        'Tgrp_id_pro
        '
        Me.Tgrp_id_pro.BackColor = System.Drawing.Color.GhostWhite
        Me.Tgrp_id_pro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tgrp_id_pro.Enabled = False
        Me.Tgrp_id_pro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_id_pro.Location = New System.Drawing.Point(92, 89)
        Me.Tgrp_id_pro.MaxLength = 10
        Me.Tgrp_id_pro.Name = "Tgrp_id_pro"
        Me.Tgrp_id_pro.Size = New System.Drawing.Size(60, 24)
        Me.Tgrp_id_pro.TabIndex = 20
        '
        'bttnexit_pro
        '
        Me.bttnexit_pro.BackColor = System.Drawing.SystemColors.Control
        Me.bttnexit_pro.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.bttnexit_pro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttnexit_pro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnexit_pro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnexit_pro.ForeColor = System.Drawing.Color.Red
        Me.bttnexit_pro.Image = My.Resources.Resources.closepanel
        Me.bttnexit_pro.Location = New System.Drawing.Point(371, 0)
        Me.bttnexit_pro.Name = "bttnexit_pro"
        Me.bttnexit_pro.Size = New System.Drawing.Size(43, 27)
        Me.bttnexit_pro.TabIndex = 23
        Me.bttnexit_pro.UseVisualStyleBackColor = False
        '
        'Bshowgrp
        '
        Me.Bshowgrp.BackColor = System.Drawing.Color.White
        Me.Bshowgrp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bshowgrp.ForeColor = System.Drawing.Color.Black
        Me.Bshowgrp.Location = New System.Drawing.Point(266, 88)
        Me.Bshowgrp.Name = "Bshowgrp"
        Me.Bshowgrp.Size = New System.Drawing.Size(60, 26)
        Me.Bshowgrp.TabIndex = 19
        Me.Bshowgrp.Text = "เลือก.."
        Me.Bshowgrp.UseVisualStyleBackColor = True
        '
        'Tgrp_name_pro
        '
        Me.Tgrp_name_pro.BackColor = System.Drawing.Color.White
        Me.Tgrp_name_pro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tgrp_name_pro.Enabled = False
        Me.Tgrp_name_pro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_name_pro.Location = New System.Drawing.Point(142, 89)
        Me.Tgrp_name_pro.Name = "Tgrp_name_pro"
        Me.Tgrp_name_pro.Size = New System.Drawing.Size(125, 24)
        Me.Tgrp_name_pro.TabIndex = 21
        '
        'Pshowgroup
        '
        Me.Pshowgroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pshowgroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pshowgroup.Controls.Add(Me.Label1)
        Me.Pshowgroup.Controls.Add(Me.bttnexit_grp)
        Me.Pshowgroup.Controls.Add(Me.Tsearchgrp)
        Me.Pshowgroup.Controls.Add(Me.dgvgrppro)
        Me.Pshowgroup.Location = New System.Drawing.Point(92, 112)
        Me.Pshowgroup.Name = "Pshowgroup"
        Me.Pshowgroup.Size = New System.Drawing.Size(311, 251)
        Me.Pshowgroup.TabIndex = 6
        Me.Pshowgroup.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ค้นหา"
        '
        'bttnexit_grp
        '
        Me.bttnexit_grp.BackColor = System.Drawing.SystemColors.Control
        Me.bttnexit_grp.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.bttnexit_grp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bttnexit_grp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnexit_grp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnexit_grp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bttnexit_grp.Image = My.Resources.Resources.closepanel
        Me.bttnexit_grp.Location = New System.Drawing.Point(266, 0)
        Me.bttnexit_grp.Name = "bttnexit_grp"
        Me.bttnexit_grp.Size = New System.Drawing.Size(43, 25)
        Me.bttnexit_grp.TabIndex = 2
        Me.bttnexit_grp.UseVisualStyleBackColor = False
        '
        'Tsearchgrp
        '
        Me.Tsearchgrp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsearchgrp.Location = New System.Drawing.Point(49, 5)
        Me.Tsearchgrp.Name = "Tsearchgrp"
        Me.Tsearchgrp.Size = New System.Drawing.Size(213, 23)
        Me.Tsearchgrp.TabIndex = 0
        '
        'dgvgrppro
        '
        Me.dgvgrppro.AllowUserToAddRows = False
        Me.dgvgrppro.AllowUserToDeleteRows = False
        Me.dgvgrppro.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvgrppro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvgrppro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvgrppro.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvgrppro.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.dgvgrppro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvgrppro.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrppro.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvgrppro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvgrppro.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrppro.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvgrppro.EnableHeadersVisualStyles = False
        Me.dgvgrppro.GridColor = System.Drawing.Color.White
        Me.dgvgrppro.Location = New System.Drawing.Point(0, 34)
        Me.dgvgrppro.Name = "dgvgrppro"
        Me.dgvgrppro.ReadOnly = True
        Me.dgvgrppro.RowHeadersVisible = False
        Me.dgvgrppro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvgrppro.Size = New System.Drawing.Size(309, 215)
        Me.dgvgrppro.TabIndex = 3
        '
        'pproduct
        '
        Me.pproduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pproduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pproduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pproduct.Controls.Add(Me.CautoNO)
        Me.pproduct.Controls.Add(Me.Pshowgroup)
        Me.pproduct.Controls.Add(Me.Tgrp_name_pro)
        Me.pproduct.Controls.Add(Me.Bshowgrp)
        Me.pproduct.Controls.Add(Me.bttnexit_pro)
        Me.pproduct.Controls.Add(Me.Tgrp_id_pro)
        Me.pproduct.Controls.Add(Me.openpgroup)
        Me.pproduct.Controls.Add(Me.bttn_save_pro)
        Me.pproduct.Controls.Add(Me.bttn_add_pro)
        Me.pproduct.Controls.Add(Me.Tprice_cost)
        Me.pproduct.Controls.Add(Me.Tprice_sale)
        Me.pproduct.Controls.Add(Me.Tqty)
        Me.pproduct.Controls.Add(Me.Ttype)
        Me.pproduct.Controls.Add(Me.Tname)
        Me.pproduct.Controls.Add(Me.Tcode)
        Me.pproduct.Controls.Add(Me.Label9)
        Me.pproduct.Controls.Add(Me.Label8)
        Me.pproduct.Controls.Add(Me.Label7)
        Me.pproduct.Controls.Add(Me.Label6)
        Me.pproduct.Controls.Add(Me.Label5)
        Me.pproduct.Controls.Add(Me.Label3)
        Me.pproduct.Controls.Add(Me.Label4)
        Me.pproduct.Controls.Add(Me.Label2)
        Me.pproduct.Controls.Add(Me.Bpro_copy)
        Me.pproduct.Location = New System.Drawing.Point(1, 156)
        Me.pproduct.Name = "pproduct"
        Me.pproduct.Size = New System.Drawing.Size(416, 407)
        Me.pproduct.TabIndex = 1
        Me.pproduct.Visible = False
        '
        'CautoNO
        '
        Me.CautoNO.AutoSize = True
        Me.CautoNO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CautoNO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CautoNO.Location = New System.Drawing.Point(273, 63)
        Me.CautoNO.Name = "CautoNO"
        Me.CautoNO.Size = New System.Drawing.Size(121, 20)
        Me.CautoNO.TabIndex = 18
        Me.CautoNO.Text = "สร้างรหัสอัตโนมัติ"
        Me.CautoNO.UseVisualStyleBackColor = True
        '
        'Bpro_copy
        '
        Me.Bpro_copy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bpro_copy.BackColor = System.Drawing.SystemColors.Control
        Me.Bpro_copy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bpro_copy.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bpro_copy.ForeColor = System.Drawing.Color.Black
        Me.Bpro_copy.Location = New System.Drawing.Point(92, 371)
        Me.Bpro_copy.Name = "Bpro_copy"
        Me.Bpro_copy.Size = New System.Drawing.Size(91, 30)
        Me.Bpro_copy.TabIndex = 7
        Me.Bpro_copy.Text = "คัดลอก"
        Me.Bpro_copy.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ssmyminimart
        '
        Me.ssmyminimart.BackgroundImage = My.Resources.Resources.bgmenu
        Me.ssmyminimart.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sslbluser, Me.sslbluser1, Me.sslbldate, Me.sslbldate1, Me.sslbltime, Me.sslbltime1})
        Me.ssmyminimart.Location = New System.Drawing.Point(0, 685)
        Me.ssmyminimart.Name = "ssmyminimart"
        Me.ssmyminimart.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssmyminimart.Size = New System.Drawing.Size(1016, 22)
        Me.ssmyminimart.TabIndex = 5
        Me.ssmyminimart.Text = "StatusStrip1"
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
        'Bprint_Product
        '
        Me.Bprint_Product.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprint_Product.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint_Product.Location = New System.Drawing.Point(-1, 565)
        Me.Bprint_Product.Name = "Bprint_Product"
        Me.Bprint_Product.Size = New System.Drawing.Size(162, 28)
        Me.Bprint_Product.TabIndex = 7
        Me.Bprint_Product.Text = "พิมพ์รายการสินค้า"
        Me.Bprint_Product.UseVisualStyleBackColor = True
        '
        'frmallproduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = My.Resources.Resources.bgmain
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 707)
        Me.Controls.Add(Me.Bprint_Product)
        Me.Controls.Add(Me.lbl_pro_find)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ssmyminimart)
        Me.Controls.Add(Me.Pshowgroup_search)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pproduct)
        Me.Controls.Add(Me.pproductgroup)
        Me.Controls.Add(Me.TS_main)
        Me.Controls.Add(Me.dgvallproduct)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmallproduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายการสินค้า"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvallproduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_manageproduct.ResumeLayout(False)
        Me.TS_main.ResumeLayout(False)
        Me.TS_main.PerformLayout()
        Me.pproductgroup.ResumeLayout(False)
        Me.pproductgroup.PerformLayout()
        CType(Me.dgvgrp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pshowgroup_search.ResumeLayout(False)
        Me.Pshowgroup_search.PerformLayout()
        CType(Me.dgvgrp_search, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Pshowgroup.ResumeLayout(False)
        Me.Pshowgroup.PerformLayout()
        CType(Me.dgvgrppro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pproduct.ResumeLayout(False)
        Me.pproduct.PerformLayout()
        Me.ssmyminimart.ResumeLayout(False)
        Me.ssmyminimart.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
