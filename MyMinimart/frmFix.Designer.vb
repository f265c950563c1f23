Partial Class frmFix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CMS_cus = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_use_name = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_use_all = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Cfix_manual_NO = New System.Windows.Forms.CheckBox
        Me.Pbill = New System.Windows.Forms.Panel
        Me.Cnodate = New System.Windows.Forms.CheckBox
        Me.Bclose_Pbill = New System.Windows.Forms.Button
        Me.Ttotal = New System.Windows.Forms.TextBox
        Me.TThaiBaht = New System.Windows.Forms.TextBox
        Me.Bprn_bill = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.Baddrow = New System.Windows.Forms.Button
        Me.dgvbill = New System.Windows.Forms.DataGridView
        Me.no = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.priceunit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pricesum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMS_del = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_del_bill = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_del_bill_all = New System.Windows.Forms.ToolStripMenuItem
        Me.Pdataman = New System.Windows.Forms.Panel
        Me.Tdm_id = New System.Windows.Forms.TextBox
        Me.Tdm_name = New System.Windows.Forms.TextBox
        Me.Bcancel_data = New System.Windows.Forms.Button
        Me.Bsave_data = New System.Windows.Forms.Button
        Me.Bedit_data = New System.Windows.Forms.Button
        Me.Bdel_data = New System.Windows.Forms.Button
        Me.Badd_data = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.BclosePdataman = New System.Windows.Forms.Button
        Me.Tdataman = New System.Windows.Forms.TextBox
        Me.dgvdataman = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Bprn_Pbill = New System.Windows.Forms.Button
        Me.Trun_id = New System.Windows.Forms.TextBox
        Me.Bprn_give = New System.Windows.Forms.Button
        Me.Tuser = New System.Windows.Forms.TextBox
        Me.Bprn_fix = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Bcancel = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Bsave = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Pcus = New System.Windows.Forms.Panel
        Me.Bsearchcus = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Bclose_cus = New System.Windows.Forms.Button
        Me.Tcus_src = New System.Windows.Forms.TextBox
        Me.dgvcus_src = New System.Windows.Forms.DataGridView
        Me.Pbrand = New System.Windows.Forms.Panel
        Me.Tbrand_id2 = New System.Windows.Forms.TextBox
        Me.Tbrand_name2 = New System.Windows.Forms.TextBox
        Me.Bcancel_brand = New System.Windows.Forms.Button
        Me.Bsave_brand = New System.Windows.Forms.Button
        Me.Bedit_brand = New System.Windows.Forms.Button
        Me.Bdel_brand = New System.Windows.Forms.Button
        Me.Badd_brand = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Bclose_brand = New System.Windows.Forms.Button
        Me.Tsearch_brand = New System.Windows.Forms.TextBox
        Me.dgvbrand = New System.Windows.Forms.DataGridView
        Me.Pshowgroup = New System.Windows.Forms.Panel
        Me.Tgrp_id = New System.Windows.Forms.TextBox
        Me.Tgrp_name = New System.Windows.Forms.TextBox
        Me.Bcancel_pro = New System.Windows.Forms.Button
        Me.Bsave_pro = New System.Windows.Forms.Button
        Me.Bedit_pro = New System.Windows.Forms.Button
        Me.Bdel_pro = New System.Windows.Forms.Button
        Me.Badd_pro = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.bttnexit_grp = New System.Windows.Forms.Button
        Me.Tsearchgrp = New System.Windows.Forms.TextBox
        Me.dgvgrppro = New System.Windows.Forms.DataGridView
        Me.Pclaim_add = New System.Windows.Forms.Panel
        Me.TaddCadd_id = New System.Windows.Forms.TextBox
        Me.TaddCadd_name = New System.Windows.Forms.TextBox
        Me.BcancelCadd = New System.Windows.Forms.Button
        Me.BsaveCadd = New System.Windows.Forms.Button
        Me.BeditCadd = New System.Windows.Forms.Button
        Me.BdelCadd = New System.Windows.Forms.Button
        Me.BaddCadd = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.TexitCadd = New System.Windows.Forms.Button
        Me.TsearchCadd = New System.Windows.Forms.TextBox
        Me.dgvCadd = New System.Windows.Forms.DataGridView
        Me.Pclaim_pro = New System.Windows.Forms.Panel
        Me.TaddCpro_id = New System.Windows.Forms.TextBox
        Me.TaddCpro_name = New System.Windows.Forms.TextBox
        Me.BcancelCpro = New System.Windows.Forms.Button
        Me.BsaveCpro = New System.Windows.Forms.Button
        Me.BeditCpro = New System.Windows.Forms.Button
        Me.BdelCpro = New System.Windows.Forms.Button
        Me.BaddCpro = New System.Windows.Forms.Button
        Me.Label57 = New System.Windows.Forms.Label
        Me.TexitCpro = New System.Windows.Forms.Button
        Me.TsearchCpro = New System.Windows.Forms.TextBox
        Me.dgvCpro = New System.Windows.Forms.DataGridView
        Me.Pstatus = New System.Windows.Forms.Panel
        Me.BclosePstatus = New System.Windows.Forms.Button
        Me.Label29 = New System.Windows.Forms.Label
        Me.dgvstatus = New System.Windows.Forms.DataGridView
        Me.Label25 = New System.Windows.Forms.Label
        Me.Tbrand_name = New System.Windows.Forms.TextBox
        Me.Tmanage_name = New System.Windows.Forms.TextBox
        Me.Tpro_name = New System.Windows.Forms.TextBox
        Me.Tbrand_id = New System.Windows.Forms.TextBox
        Me.Tmanage_id = New System.Windows.Forms.TextBox
        Me.Tpro_id = New System.Windows.Forms.TextBox
        Me.Bstatus = New System.Windows.Forms.Button
        Me.Tstatus = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.dtp_give = New System.Windows.Forms.DateTimePicker
        Me.Bmanage = New System.Windows.Forms.Button
        Me.Bcus = New System.Windows.Forms.Button
        Me.Bpro = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Cbox = New System.Windows.Forms.CheckBox
        Me.Cmouse = New System.Windows.Forms.CheckBox
        Me.Cbag = New System.Windows.Forms.CheckBox
        Me.Ckb = New System.Windows.Forms.CheckBox
        Me.Cadap = New System.Windows.Forms.CheckBox
        Me.Csp = New System.Windows.Forms.CheckBox
        Me.Cusb = New System.Windows.Forms.CheckBox
        Me.Cac = New System.Windows.Forms.CheckBox
        Me.Ccd = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Tother = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Tarai = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Tmoney_rate = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Tlost = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Ttel = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Tcus = New System.Windows.Forms.TextBox
        Me.Tsn = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Taddress = New System.Windows.Forms.TextBox
        Me.Tcolor = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Tmodel = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Bbrand = New System.Windows.Forms.Button
        Me.Gclaim = New System.Windows.Forms.GroupBox
        Me.BclearCadd2 = New System.Windows.Forms.Button
        Me.BclearCadd1 = New System.Windows.Forms.Button
        Me.TCadd_name2 = New System.Windows.Forms.TextBox
        Me.TCadd_name1 = New System.Windows.Forms.TextBox
        Me.TCpro_name2 = New System.Windows.Forms.TextBox
        Me.TCpro_name1 = New System.Windows.Forms.TextBox
        Me.BCto2 = New System.Windows.Forms.Button
        Me.TCadd_id2 = New System.Windows.Forms.TextBox
        Me.BCto1 = New System.Windows.Forms.Button
        Me.TCadd_id1 = New System.Windows.Forms.TextBox
        Me.BCdevice2 = New System.Windows.Forms.Button
        Me.TCpro_id2 = New System.Windows.Forms.TextBox
        Me.BCdevice1 = New System.Windows.Forms.Button
        Me.TCpro_id1 = New System.Windows.Forms.TextBox
        Me.TCbrand2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TCbrand1 = New System.Windows.Forms.TextBox
        Me.TCreceive2 = New System.Windows.Forms.MaskedTextBox
        Me.TCreceive1 = New System.Windows.Forms.MaskedTextBox
        Me.TCsend2 = New System.Windows.Forms.MaskedTextBox
        Me.TCsend1 = New System.Windows.Forms.MaskedTextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Btakepicture = New System.Windows.Forms.Button
        Me.PicCapture = New System.Windows.Forms.PictureBox
        Me.Bedit = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.dtp_assure = New System.Windows.Forms.DateTimePicker
        Me.Label39 = New System.Windows.Forms.Label
        Me.Tmoney = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Tcost_cus = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Tassure = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Tcost = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Bdel = New System.Windows.Forms.Button
        Me.dtp_receive = New System.Windows.Forms.DateTimePicker
        Me.Badd = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Bfix_print = New System.Windows.Forms.Button
        Me.Psearch = New System.Windows.Forms.Panel
        Me.Pnodata = New System.Windows.Forms.Panel
        Me.Lnodata = New System.Windows.Forms.Label
        Me.BnodataOK = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.Bfix_search_status = New System.Windows.Forms.Button
        Me.Bfix_status = New System.Windows.Forms.Button
        Me.Tfix_status = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Pfix_status = New System.Windows.Forms.Panel
        Me.Pclose_fix_status = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.dgvfix_status = New System.Windows.Forms.DataGridView
        Me.Psearch_by_pro = New System.Windows.Forms.Panel
        Me.Label42 = New System.Windows.Forms.Label
        Me.Bclose_by_pro = New System.Windows.Forms.Button
        Me.Tkeyword_by_pro = New System.Windows.Forms.TextBox
        Me.dgvsearch_by_pro = New System.Windows.Forms.DataGridView
        Me.Bsearch_cus = New System.Windows.Forms.Button
        Me.Tsearch_by_no = New System.Windows.Forms.TextBox
        Me.Bsearch_by_pro = New System.Windows.Forms.Button
        Me.Tsearch_by_pro_name = New System.Windows.Forms.TextBox
        Me.dtpsearch_by_date2 = New System.Windows.Forms.DateTimePicker
        Me.dtpsearch_by_date1 = New System.Windows.Forms.DateTimePicker
        Me.Label16 = New System.Windows.Forms.Label
        Me.Rsearch_by_date = New System.Windows.Forms.RadioButton
        Me.Rsearch_by_pro = New System.Windows.Forms.RadioButton
        Me.Rsearch_by_no = New System.Windows.Forms.RadioButton
        Me.dgvfix = New System.Windows.Forms.DataGridView
        Me.Tsearch_by_pro_id = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Lmoney = New System.Windows.Forms.Label
        Me.Lcost_cus = New System.Windows.Forms.Label
        Me.Lcost = New System.Windows.Forms.Label
        Me.Lqty = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Bmoney_date = New System.Windows.Forms.Button
        Me.dgvmoney = New System.Windows.Forms.DataGridView
        Me.Label44 = New System.Windows.Forms.Label
        Me.Bmoney_pro = New System.Windows.Forms.Button
        Me.dtpmoney2 = New System.Windows.Forms.DateTimePicker
        Me.dtpmoney1 = New System.Windows.Forms.DateTimePicker
        Me.Label43 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.Tshow_give1 = New System.Windows.Forms.TextBox
        Me.Tshow_give3 = New System.Windows.Forms.TextBox
        Me.Tshow_give2 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Tregive3 = New System.Windows.Forms.TextBox
        Me.Tregive2 = New System.Windows.Forms.TextBox
        Me.Tregive1 = New System.Windows.Forms.TextBox
        Me.Bshow_remark = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label53 = New System.Windows.Forms.Label
        Me.Tshow_fix1 = New System.Windows.Forms.TextBox
        Me.Tshow_fix3 = New System.Windows.Forms.TextBox
        Me.Tshow_fix2 = New System.Windows.Forms.TextBox
        Me.Bremark_cancel = New System.Windows.Forms.Button
        Me.Bremark_save = New System.Windows.Forms.Button
        Me.Bremark_edit = New System.Windows.Forms.Button
        Me.Label51 = New System.Windows.Forms.Label
        Me.Trefix3 = New System.Windows.Forms.TextBox
        Me.Trefix2 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Trefix1 = New System.Windows.Forms.TextBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrnDoc = New System.Drawing.Printing.PrintDocument
        Me.PrnPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDlg = New System.Windows.Forms.PrintDialog
        Me.PrnDlg2 = New System.Windows.Forms.PrintDialog
        Me.PrnPreview2 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDoc2 = New System.Drawing.Printing.PrintDocument
        Me.PrnDlgBill = New System.Windows.Forms.PrintDialog
        Me.PrnPreviewBill = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDocBill = New System.Drawing.Printing.PrintDocument
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ssmyminimart = New System.Windows.Forms.StatusStrip
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.CMS_cus.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Pbill.SuspendLayout()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_del.SuspendLayout()
        Me.Pdataman.SuspendLayout()
        CType(Me.dgvdataman, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Pcus.SuspendLayout()
        CType(Me.dgvcus_src, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pbrand.SuspendLayout()
        CType(Me.dgvbrand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pshowgroup.SuspendLayout()
        CType(Me.dgvgrppro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pclaim_add.SuspendLayout()
        CType(Me.dgvCadd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pclaim_pro.SuspendLayout()
        CType(Me.dgvCpro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pstatus.SuspendLayout()
        CType(Me.dgvstatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Gclaim.SuspendLayout()
        CType(Me.PicCapture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Psearch.SuspendLayout()
        Me.Pnodata.SuspendLayout()
        Me.Pfix_status.SuspendLayout()
        CType(Me.dgvfix_status, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Psearch_by_pro.SuspendLayout()
        CType(Me.dgvsearch_by_pro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvfix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.dgvmoney, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ssmyminimart.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMS_cus
        '
        Me.CMS_cus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_use_name, Me.CMS_use_all})
        Me.CMS_cus.Name = "CMS_cus"
        Me.CMS_cus.Size = New System.Drawing.Size(196, 48)
        '
        'CMS_use_name
        '
        Me.CMS_use_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_use_name.ForeColor = System.Drawing.Color.Black
        Me.CMS_use_name.Name = "CMS_use_name"
        Me.CMS_use_name.Size = New System.Drawing.Size(195, 22)
        Me.CMS_use_name.Text = "ใช้ชื่อลูกค้านี้"
        '
        'CMS_use_all
        '
        Me.CMS_use_all.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_use_all.ForeColor = System.Drawing.Color.Black
        Me.CMS_use_all.Name = "CMS_use_all"
        Me.CMS_use_all.Size = New System.Drawing.Size(195, 22)
        Me.CMS_use_all.Text = "ใช้ชื่อลูกค้าและสินค้านี้"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(112, 28)
        Me.TabControl1.Location = New System.Drawing.Point(0, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1016, 644)
        Me.TabControl1.TabIndex = 244
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BackgroundImage = My.Resources.Resources.bgmain
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.Cfix_manual_NO)
        Me.TabPage1.Controls.Add(Me.Pbill)
        Me.TabPage1.Controls.Add(Me.Pdataman)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Bprn_Pbill)
        Me.TabPage1.Controls.Add(Me.Trun_id)
        Me.TabPage1.Controls.Add(Me.Bprn_give)
        Me.TabPage1.Controls.Add(Me.Tuser)
        Me.TabPage1.Controls.Add(Me.Bprn_fix)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Bcancel)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Bsave)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Bedit)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.Bdel)
        Me.TabPage1.Controls.Add(Me.dtp_receive)
        Me.TabPage1.Controls.Add(Me.Badd)
        Me.TabPage1.ImageKey = "fix1.ico"
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1008, 608)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "บันทึกการซ่อม   "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Cfix_manual_NO
        '
        Me.Cfix_manual_NO.AutoSize = True
        Me.Cfix_manual_NO.BackColor = System.Drawing.Color.Transparent
        Me.Cfix_manual_NO.Enabled = False
        Me.Cfix_manual_NO.Location = New System.Drawing.Point(266, 16)
        Me.Cfix_manual_NO.Name = "Cfix_manual_NO"
        Me.Cfix_manual_NO.Size = New System.Drawing.Size(83, 20)
        Me.Cfix_manual_NO.TabIndex = 248
        Me.Cfix_manual_NO.Text = "กำหนดเอง"
        Me.Cfix_manual_NO.UseVisualStyleBackColor = False
        Me.Cfix_manual_NO.Visible = False
        '
        'Pbill
        '
        Me.Pbill.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Pbill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pbill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pbill.Controls.Add(Me.Cnodate)
        Me.Pbill.Controls.Add(Me.Bclose_Pbill)
        Me.Pbill.Controls.Add(Me.Ttotal)
        Me.Pbill.Controls.Add(Me.TThaiBaht)
        Me.Pbill.Controls.Add(Me.Bprn_bill)
        Me.Pbill.Controls.Add(Me.Label48)
        Me.Pbill.Controls.Add(Me.Baddrow)
        Me.Pbill.Controls.Add(Me.dgvbill)
        Me.Pbill.Location = New System.Drawing.Point(400, 96)
        Me.Pbill.Name = "Pbill"
        Me.Pbill.Size = New System.Drawing.Size(601, 438)
        Me.Pbill.TabIndex = 247
        Me.Pbill.Visible = False
        '
        'Cnodate
        '
        Me.Cnodate.AutoSize = True
        Me.Cnodate.Checked = True
        Me.Cnodate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cnodate.Location = New System.Drawing.Point(242, 412)
        Me.Cnodate.Name = "Cnodate"
        Me.Cnodate.Size = New System.Drawing.Size(64, 20)
        Me.Cnodate.TabIndex = 248
        Me.Cnodate.Text = "ลงวันที่"
        Me.Cnodate.UseVisualStyleBackColor = True
        '
        'Bclose_Pbill
        '
        Me.Bclose_Pbill.BackColor = System.Drawing.SystemColors.Control
        Me.Bclose_Pbill.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Bclose_Pbill.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bclose_Pbill.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_Pbill.ForeColor = System.Drawing.Color.White
        Me.Bclose_Pbill.Image = My.Resources.Resources.closepanel
        Me.Bclose_Pbill.Location = New System.Drawing.Point(557, 0)
        Me.Bclose_Pbill.Name = "Bclose_Pbill"
        Me.Bclose_Pbill.Size = New System.Drawing.Size(42, 25)
        Me.Bclose_Pbill.TabIndex = 247
        Me.Bclose_Pbill.UseVisualStyleBackColor = False
        '
        'Ttotal
        '
        Me.Ttotal.BackColor = System.Drawing.Color.Beige
        Me.Ttotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ttotal.Location = New System.Drawing.Point(62, 388)
        Me.Ttotal.Name = "Ttotal"
        Me.Ttotal.ReadOnly = True
        Me.Ttotal.Size = New System.Drawing.Size(83, 23)
        Me.Ttotal.TabIndex = 246
        Me.Ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ttotal.Visible = False
        '
        'TThaiBaht
        '
        Me.TThaiBaht.BackColor = System.Drawing.Color.Beige
        Me.TThaiBaht.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TThaiBaht.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TThaiBaht.Location = New System.Drawing.Point(8, 389)
        Me.TThaiBaht.Name = "TThaiBaht"
        Me.TThaiBaht.ReadOnly = True
        Me.TThaiBaht.Size = New System.Drawing.Size(54, 22)
        Me.TThaiBaht.TabIndex = 245
        Me.TThaiBaht.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TThaiBaht.Visible = False
        '
        'Bprn_bill
        '
        Me.Bprn_bill.BackColor = System.Drawing.SystemColors.Control
        Me.Bprn_bill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprn_bill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprn_bill.ForeColor = System.Drawing.Color.Black
        Me.Bprn_bill.Image = My.Resources.Resources.print_32
        Me.Bprn_bill.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_bill.Location = New System.Drawing.Point(435, 392)
        Me.Bprn_bill.Margin = New System.Windows.Forms.Padding(1)
        Me.Bprn_bill.Name = "Bprn_bill"
        Me.Bprn_bill.Size = New System.Drawing.Size(158, 40)
        Me.Bprn_bill.TabIndex = 244
        Me.Bprn_bill.Text = "พิมพ์ใบเสร็จรับเงิน"
        Me.Bprn_bill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_bill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprn_bill.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(599, 38)
        Me.Label48.TabIndex = 53
        Me.Label48.Text = "เขียนรายการใบเสร็จรับเงิน"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Baddrow
        '
        Me.Baddrow.BackColor = System.Drawing.SystemColors.Control
        Me.Baddrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Baddrow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Baddrow.ForeColor = System.Drawing.Color.Black
        Me.Baddrow.Image = My.Resources.Resources.document_add
        Me.Baddrow.Location = New System.Drawing.Point(312, 392)
        Me.Baddrow.Name = "Baddrow"
        Me.Baddrow.Size = New System.Drawing.Size(119, 40)
        Me.Baddrow.TabIndex = 52
        Me.Baddrow.Text = "เพิ่มรายการ"
        Me.Baddrow.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Baddrow.UseVisualStyleBackColor = True
        '
        'dgvbill
        '
        Me.dgvbill.AllowUserToAddRows = False
        Me.dgvbill.AllowUserToDeleteRows = False
        Me.dgvbill.AllowUserToResizeRows = False
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvbill.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.dgvbill.BackgroundColor = System.Drawing.Color.White
        Me.dgvbill.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle41.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.LightSeaGreen
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.dgvbill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvbill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.no, Me.des, Me.qty, Me.priceunit, Me.pricesum})
        Me.dgvbill.ContextMenuStrip = Me.CMS_del
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill.DefaultCellStyle = DataGridViewCellStyle42
        Me.dgvbill.EnableHeadersVisualStyles = False
        Me.dgvbill.Location = New System.Drawing.Point(0, 38)
        Me.dgvbill.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvbill.MultiSelect = False
        Me.dgvbill.Name = "dgvbill"
        Me.dgvbill.RowHeadersVisible = False
        Me.dgvbill.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvbill.Size = New System.Drawing.Size(599, 350)
        Me.dgvbill.TabIndex = 2
        '
        'no
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.NullValue = Nothing
        Me.no.DefaultCellStyle = DataGridViewCellStyle43
        Me.no.HeaderText = "ลำดับ"
        Me.no.Name = "no"
        Me.no.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.no.Width = 60
        '
        'des
        '
        Me.des.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.des.HeaderText = "รายการสินค้า"
        Me.des.Name = "des"
        Me.des.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'qty
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.qty.DefaultCellStyle = DataGridViewCellStyle44
        Me.qty.HeaderText = "จำนวน"
        Me.qty.Name = "qty"
        Me.qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.qty.Width = 80
        '
        'priceunit
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.NullValue = "0.00"
        DataGridViewCellStyle45.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.priceunit.DefaultCellStyle = DataGridViewCellStyle45
        Me.priceunit.HeaderText = "ราคา/หน่วย"
        Me.priceunit.Name = "priceunit"
        Me.priceunit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pricesum
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.NullValue = "0.00"
        DataGridViewCellStyle46.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pricesum.DefaultCellStyle = DataGridViewCellStyle46
        Me.pricesum.HeaderText = "จำนวนเงิน"
        Me.pricesum.Name = "pricesum"
        Me.pricesum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CMS_del
        '
        Me.CMS_del.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_del_bill, Me.CMS_del_bill_all})
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(169, 48)
        '
        'CMS_del_bill
        '
        Me.CMS_del_bill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_del_bill.ForeColor = System.Drawing.Color.Maroon
        Me.CMS_del_bill.Image = My.Resources.Resources.box_delete
        Me.CMS_del_bill.Name = "CMS_del_bill"
        Me.CMS_del_bill.Size = New System.Drawing.Size(168, 22)
        Me.CMS_del_bill.Text = "ลบรายการที่เลือก"
        '
        'CMS_del_bill_all
        '
        Me.CMS_del_bill_all.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_del_bill_all.ForeColor = System.Drawing.Color.Maroon
        Me.CMS_del_bill_all.Name = "CMS_del_bill_all"
        Me.CMS_del_bill_all.Size = New System.Drawing.Size(168, 22)
        Me.CMS_del_bill_all.Text = "ลบทั้งหมด"
        '
        'Pdataman
        '
        Me.Pdataman.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Pdataman.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pdataman.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pdataman.Controls.Add(Me.Tdm_id)
        Me.Pdataman.Controls.Add(Me.Tdm_name)
        Me.Pdataman.Controls.Add(Me.Bcancel_data)
        Me.Pdataman.Controls.Add(Me.Bsave_data)
        Me.Pdataman.Controls.Add(Me.Bedit_data)
        Me.Pdataman.Controls.Add(Me.Bdel_data)
        Me.Pdataman.Controls.Add(Me.Badd_data)
        Me.Pdataman.Controls.Add(Me.Label33)
        Me.Pdataman.Controls.Add(Me.BclosePdataman)
        Me.Pdataman.Controls.Add(Me.Tdataman)
        Me.Pdataman.Controls.Add(Me.dgvdataman)
        Me.Pdataman.Location = New System.Drawing.Point(21, 217)
        Me.Pdataman.Name = "Pdataman"
        Me.Pdataman.Size = New System.Drawing.Size(483, 228)
        Me.Pdataman.TabIndex = 246
        Me.Pdataman.Visible = False
        '
        'Tdm_id
        '
        Me.Tdm_id.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tdm_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdm_id.Location = New System.Drawing.Point(1, 166)
        Me.Tdm_id.MaxLength = 3
        Me.Tdm_id.Name = "Tdm_id"
        Me.Tdm_id.ReadOnly = True
        Me.Tdm_id.Size = New System.Drawing.Size(71, 23)
        Me.Tdm_id.TabIndex = 254
        '
        'Tdm_name
        '
        Me.Tdm_name.BackColor = System.Drawing.Color.White
        Me.Tdm_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdm_name.Location = New System.Drawing.Point(71, 166)
        Me.Tdm_name.MaxLength = 100
        Me.Tdm_name.Name = "Tdm_name"
        Me.Tdm_name.Size = New System.Drawing.Size(407, 23)
        Me.Tdm_name.TabIndex = 253
        '
        'Bcancel_data
        '
        Me.Bcancel_data.BackColor = System.Drawing.Color.Transparent
        Me.Bcancel_data.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel_data.ForeColor = System.Drawing.Color.Red
        Me.Bcancel_data.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel_data.Location = New System.Drawing.Point(423, 193)
        Me.Bcancel_data.Margin = New System.Windows.Forms.Padding(1)
        Me.Bcancel_data.Name = "Bcancel_data"
        Me.Bcancel_data.Size = New System.Drawing.Size(55, 30)
        Me.Bcancel_data.TabIndex = 252
        Me.Bcancel_data.Text = "ยกเลิก"
        Me.Bcancel_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcancel_data.UseVisualStyleBackColor = False
        '
        'Bsave_data
        '
        Me.Bsave_data.BackColor = System.Drawing.Color.Transparent
        Me.Bsave_data.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave_data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bsave_data.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave_data.Location = New System.Drawing.Point(341, 193)
        Me.Bsave_data.Margin = New System.Windows.Forms.Padding(1)
        Me.Bsave_data.Name = "Bsave_data"
        Me.Bsave_data.Size = New System.Drawing.Size(55, 30)
        Me.Bsave_data.TabIndex = 251
        Me.Bsave_data.Text = "บันทึก"
        Me.Bsave_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsave_data.UseVisualStyleBackColor = False
        '
        'Bedit_data
        '
        Me.Bedit_data.BackColor = System.Drawing.Color.Transparent
        Me.Bedit_data.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit_data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bedit_data.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bedit_data.Location = New System.Drawing.Point(284, 193)
        Me.Bedit_data.Margin = New System.Windows.Forms.Padding(1)
        Me.Bedit_data.Name = "Bedit_data"
        Me.Bedit_data.Size = New System.Drawing.Size(55, 30)
        Me.Bedit_data.TabIndex = 250
        Me.Bedit_data.Text = "แก้ไข"
        Me.Bedit_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bedit_data.UseVisualStyleBackColor = False
        '
        'Bdel_data
        '
        Me.Bdel_data.BackColor = System.Drawing.Color.Transparent
        Me.Bdel_data.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel_data.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bdel_data.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bdel_data.Location = New System.Drawing.Point(227, 193)
        Me.Bdel_data.Margin = New System.Windows.Forms.Padding(1)
        Me.Bdel_data.Name = "Bdel_data"
        Me.Bdel_data.Size = New System.Drawing.Size(55, 30)
        Me.Bdel_data.TabIndex = 249
        Me.Bdel_data.Text = "ลบ"
        Me.Bdel_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bdel_data.UseVisualStyleBackColor = False
        '
        'Badd_data
        '
        Me.Badd_data.BackColor = System.Drawing.Color.Transparent
        Me.Badd_data.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_data.ForeColor = System.Drawing.Color.Blue
        Me.Badd_data.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd_data.Location = New System.Drawing.Point(170, 193)
        Me.Badd_data.Margin = New System.Windows.Forms.Padding(1)
        Me.Badd_data.Name = "Badd_data"
        Me.Badd_data.Size = New System.Drawing.Size(55, 30)
        Me.Badd_data.TabIndex = 248
        Me.Badd_data.Text = "เพิ่ม"
        Me.Badd_data.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Badd_data.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label33.Location = New System.Drawing.Point(7, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 16)
        Me.Label33.TabIndex = 210
        Me.Label33.Text = "ค้นหา"
        '
        'BclosePdataman
        '
        Me.BclosePdataman.BackColor = System.Drawing.SystemColors.Control
        Me.BclosePdataman.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.BclosePdataman.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePdataman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePdataman.ForeColor = System.Drawing.Color.White
        Me.BclosePdataman.Image = My.Resources.Resources.closepanel
        Me.BclosePdataman.Location = New System.Drawing.Point(439, 0)
        Me.BclosePdataman.Name = "BclosePdataman"
        Me.BclosePdataman.Size = New System.Drawing.Size(42, 25)
        Me.BclosePdataman.TabIndex = 209
        Me.BclosePdataman.UseVisualStyleBackColor = False
        '
        'Tdataman
        '
        Me.Tdataman.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdataman.Location = New System.Drawing.Point(49, 4)
        Me.Tdataman.Name = "Tdataman"
        Me.Tdataman.Size = New System.Drawing.Size(377, 23)
        Me.Tdataman.TabIndex = 208
        '
        'dgvdataman
        '
        Me.dgvdataman.AllowUserToAddRows = False
        Me.dgvdataman.AllowUserToDeleteRows = False
        Me.dgvdataman.AllowUserToResizeRows = False
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvdataman.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        Me.dgvdataman.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvdataman.BackgroundColor = System.Drawing.Color.White
        Me.dgvdataman.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvdataman.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle48.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvdataman.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.dgvdataman.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvdataman.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvdataman.DefaultCellStyle = DataGridViewCellStyle49
        Me.dgvdataman.EnableHeadersVisualStyles = False
        Me.dgvdataman.GridColor = System.Drawing.Color.White
        Me.dgvdataman.Location = New System.Drawing.Point(0, 32)
        Me.dgvdataman.Name = "dgvdataman"
        Me.dgvdataman.ReadOnly = True
        Me.dgvdataman.RowHeadersVisible = False
        Me.dgvdataman.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvdataman.Size = New System.Drawing.Size(481, 130)
        Me.dgvdataman.TabIndex = 206
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "เลขที่ใบรับซ่อม"
        '
        'Bprn_Pbill
        '
        Me.Bprn_Pbill.BackColor = System.Drawing.SystemColors.Control
        Me.Bprn_Pbill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprn_Pbill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprn_Pbill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprn_Pbill.ForeColor = System.Drawing.Color.Black
        Me.Bprn_Pbill.Image = My.Resources.Resources.ordering_32
        Me.Bprn_Pbill.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_Pbill.Location = New System.Drawing.Point(873, 566)
        Me.Bprn_Pbill.Margin = New System.Windows.Forms.Padding(1)
        Me.Bprn_Pbill.Name = "Bprn_Pbill"
        Me.Bprn_Pbill.Size = New System.Drawing.Size(129, 38)
        Me.Bprn_Pbill.TabIndex = 243
        Me.Bprn_Pbill.Text = "เขียนใบเสร็จ"
        Me.Bprn_Pbill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_Pbill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprn_Pbill.UseVisualStyleBackColor = True
        '
        'Trun_id
        '
        Me.Trun_id.BackColor = System.Drawing.Color.White
        Me.Trun_id.Enabled = False
        Me.Trun_id.Location = New System.Drawing.Point(103, 11)
        Me.Trun_id.MaxLength = 6
        Me.Trun_id.Name = "Trun_id"
        Me.Trun_id.ReadOnly = True
        Me.Trun_id.Size = New System.Drawing.Size(157, 23)
        Me.Trun_id.TabIndex = 0
        '
        'Bprn_give
        '
        Me.Bprn_give.BackColor = System.Drawing.SystemColors.Control
        Me.Bprn_give.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprn_give.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprn_give.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprn_give.ForeColor = System.Drawing.Color.Black
        Me.Bprn_give.Image = My.Resources.Resources.print_32
        Me.Bprn_give.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_give.Location = New System.Drawing.Point(724, 566)
        Me.Bprn_give.Margin = New System.Windows.Forms.Padding(1)
        Me.Bprn_give.Name = "Bprn_give"
        Me.Bprn_give.Size = New System.Drawing.Size(148, 38)
        Me.Bprn_give.TabIndex = 242
        Me.Bprn_give.Text = "พิมพ์ใบคืนสินค้า"
        Me.Bprn_give.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_give.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprn_give.UseVisualStyleBackColor = True
        '
        'Tuser
        '
        Me.Tuser.BackColor = System.Drawing.Color.White
        Me.Tuser.Location = New System.Drawing.Point(828, 11)
        Me.Tuser.MaxLength = 25
        Me.Tuser.Name = "Tuser"
        Me.Tuser.ReadOnly = True
        Me.Tuser.Size = New System.Drawing.Size(174, 23)
        Me.Tuser.TabIndex = 2
        '
        'Bprn_fix
        '
        Me.Bprn_fix.BackColor = System.Drawing.SystemColors.Control
        Me.Bprn_fix.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprn_fix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprn_fix.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprn_fix.ForeColor = System.Drawing.Color.Black
        Me.Bprn_fix.Image = My.Resources.Resources.print_32
        Me.Bprn_fix.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_fix.Location = New System.Drawing.Point(583, 566)
        Me.Bprn_fix.Margin = New System.Windows.Forms.Padding(1)
        Me.Bprn_fix.Name = "Bprn_fix"
        Me.Bprn_fix.Size = New System.Drawing.Size(140, 38)
        Me.Bprn_fix.TabIndex = 241
        Me.Bprn_fix.Text = "พิมพ์ใบรับซ่อม"
        Me.Bprn_fix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_fix.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprn_fix.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(748, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "ผู้ทำรายการ"
        '
        'Bcancel
        '
        Me.Bcancel.BackColor = System.Drawing.SystemColors.Control
        Me.Bcancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.Black
        Me.Bcancel.Image = My.Resources.Resources.document_error
        Me.Bcancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel.Location = New System.Drawing.Point(380, 566)
        Me.Bcancel.Margin = New System.Windows.Forms.Padding(1)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(92, 38)
        Me.Bcancel.TabIndex = 240
        Me.Bcancel.Text = "ยกเลิก"
        Me.Bcancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcancel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
