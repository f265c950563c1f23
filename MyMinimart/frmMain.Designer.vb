Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.CMS_del = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_delproduct = New System.Windows.Forms.ToolStripMenuItem
        Me.PrnDoc = New System.Drawing.Printing.PrintDocument
        Me.PrnPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDlg = New System.Windows.Forms.PrintDialog
        Me.PrnDoc2 = New System.Drawing.Printing.PrintDocument
        Me.PrnDlg2 = New System.Windows.Forms.PrintDialog
        Me.PrnPreview2 = New System.Windows.Forms.PrintPreviewDialog
        Me.dgvsale2 = New System.Windows.Forms.DataGridView
        Me.PrnDlg3 = New System.Windows.Forms.PrintDialog
        Me.PrnPreview3 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDoc3 = New System.Drawing.Printing.PrintDocument
        Me.PrnDlgINV = New System.Windows.Forms.PrintDialog
        Me.PrnPreviewINV = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDocINV = New System.Drawing.Printing.PrintDocument
        Me.ssmyminimart = New System.Windows.Forms.StatusStrip
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.TS_main = New System.Windows.Forms.ToolStrip
        Me.TS_datamain = New System.Windows.Forms.ToolStripDropDownButton
        Me.TS_dataproduct = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_return = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_bestsale = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_report = New System.Windows.Forms.ToolStripDropDownButton
        Me.TS_pro_out = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_pro_nocash = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TS_Bill = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_send = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_BillVat = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_Vat_And_Bill = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_Vat_And_Send = New System.Windows.Forms.ToolStripMenuItem
        Me.TS_Quotation = New System.Windows.Forms.ToolStripButton
        Me.TS_data_member = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.TS_main_exit = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Pcusmember = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.BclosePcusmember = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Tkeywordcus = New System.Windows.Forms.TextBox
        Me.dgvcusmember = New System.Windows.Forms.DataGridView
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblqty = New System.Windows.Forms.Label
        Me.Bbarcode = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Lprice_unit = New System.Windows.Forms.Label
        Me.Tbarcode = New System.Windows.Forms.TextBox
        Me.Lproname_sale = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TThaiBaht = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Tsum_sale = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Tdiscount = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Pshowgroup = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.bttnexit_grp = New System.Windows.Forms.Button
        Me.Tsearchgrp = New System.Windows.Forms.TextBox
        Me.dgvgrppro = New System.Windows.Forms.DataGridView
        Me.Tgrp_name_pro = New System.Windows.Forms.TextBox
        Me.dgvsearchproduct = New System.Windows.Forms.DataGridView
        Me.Rproname = New System.Windows.Forms.RadioButton
        Me.Tgrp_id_pro = New System.Windows.Forms.TextBox
        Me.Bsearchpro = New System.Windows.Forms.Button
        Me.Tproname = New System.Windows.Forms.TextBox
        Me.Rprogroup = New System.Windows.Forms.RadioButton
        Me.Bshowgrp = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_pro_find = New System.Windows.Forms.Label
        Me.dgvsale = New System.Windows.Forms.DataGridView
        Me.no = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.priceunit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.discount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pricesum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pro_qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.price_cost = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.price_cost_sum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Tvat_value = New System.Windows.Forms.TextBox
        Me.Rvatin = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.Rvatout = New System.Windows.Forms.RadioButton
        Me.Tvat = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Ttotal = New System.Windows.Forms.TextBox
        Me.Tsum_Novat = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Cfullpage = New System.Windows.Forms.CheckBox
        Me.BPrn_Vat_And_Send = New System.Windows.Forms.Button
        Me.BPrn_Vat_And_Bill = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.dtp_pay_date = New System.Windows.Forms.DateTimePicker
        Me.Bsendpro = New System.Windows.Forms.Button
        Me.Bprn_bill_full = New System.Windows.Forms.Button
        Me.Bopen = New System.Windows.Forms.Button
        Me.Pprn_bill = New System.Windows.Forms.Button
        Me.Bcancel = New System.Windows.Forms.Button
        Me.Rpay_cash = New System.Windows.Forms.RadioButton
        Me.Rpay_credit = New System.Windows.Forms.RadioButton
        Me.Bpay = New System.Windows.Forms.Button
        Me.txt_sum_cost = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Cnodate = New System.Windows.Forms.CheckBox
        Me.dtp11 = New System.Windows.Forms.DateTimePicker
        Me.Bcusmember = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Bsale_no = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Lsaler = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Lrunid = New System.Windows.Forms.Label
        Me.Tcusname = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Lsum = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Tcusid = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lsaledate = New System.Windows.Forms.Label
        Me.Psale_no = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Cref = New System.Windows.Forms.CheckBox
        Me.Bclose_Psale_no = New System.Windows.Forms.Button
        Me.Bkeyword_no = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Tkeyword_no = New System.Windows.Forms.TextBox
        Me.PrnDoc3_1 = New System.Drawing.Printing.PrintDocument
        Me.PrnPreview3_1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDlg3_1 = New System.Windows.Forms.PrintDialog
        Me.PrnDoc_full = New System.Drawing.Printing.PrintDocument
        Me.PrnPreview_full = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDlg_full = New System.Windows.Forms.PrintDialog
        Me.PrnDoc_Vat_And_Bill = New System.Drawing.Printing.PrintDocument
        Me.PrnPreview_Vat_And_Bill = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDlg_Vat_And_Bill = New System.Windows.Forms.PrintDialog
        Me.TS_pro_out2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_del.SuspendLayout()
        CType(Me.dgvsale2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ssmyminimart.SuspendLayout()
        Me.TS_main.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Pcusmember.SuspendLayout()
        CType(Me.dgvcusmember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Pshowgroup.SuspendLayout()
        CType(Me.dgvgrppro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvsearchproduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvsale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Psale_no.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "myminimart"
        '
        'CMS_del
        '
        Me.CMS_del.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_del.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_delproduct})
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(123, 26)
        '
        'CMS_delproduct
        '
        Me.CMS_delproduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_delproduct.ForeColor = System.Drawing.Color.Black
        Me.CMS_delproduct.Name = "CMS_delproduct"
        Me.CMS_delproduct.Size = New System.Drawing.Size(122, 22)
        Me.CMS_delproduct.Text = "ลบสินค้า"
        '
        'PrnDoc
        '
        '
        'PrnPreview
        '
        Me.PrnPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreview.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreview.Document = Me.PrnDoc
        Me.PrnPreview.Enabled = True
        Me.PrnPreview.Icon = CType(resources.GetObject("PrnPreview.Icon"), System.Drawing.Icon)
        Me.PrnPreview.Name = "PrnPreview"
        Me.PrnPreview.ShowIcon = False
        Me.PrnPreview.Visible = False
        '
        'PrnDlg
        '
        Me.PrnDlg.UseEXDialog = True
        '
        'PrnDoc2
        '
        '
        'PrnDlg2
        '
        Me.PrnDlg2.UseEXDialog = True
        '
        'PrnPreview2
        '
        Me.PrnPreview2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreview2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreview2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreview2.Document = Me.PrnDoc2
        Me.PrnPreview2.Enabled = True
        Me.PrnPreview2.Icon = CType(resources.GetObject("PrnPreview2.Icon"), System.Drawing.Icon)
        Me.PrnPreview2.Name = "PrnPreview2"
        Me.PrnPreview2.ShowIcon = False
        Me.PrnPreview2.Visible = False
        '
        'dgvsale2
        '
        Me.dgvsale2.AllowUserToAddRows = False
        Me.dgvsale2.AllowUserToDeleteRows = False
        Me.dgvsale2.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.dgvsale2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvsale2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvsale2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvsale2.BackgroundColor = System.Drawing.Color.White
        Me.dgvsale2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(55, Byte), Integer))
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.LightSeaGreen
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsale2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvsale2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsale2.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgvsale2.EnableHeadersVisualStyles = False
        Me.dgvsale2.Location = New System.Drawing.Point(3, 363)
        Me.dgvsale2.MultiSelect = False
        Me.dgvsale2.Name = "dgvsale2"
        Me.dgvsale2.ReadOnly = True
        Me.dgvsale2.RowHeadersVisible = False
        Me.dgvsale2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvsale2.Size = New System.Drawing.Size(1012, 203)
        Me.dgvsale2.TabIndex = 22
        Me.dgvsale2.Visible = False
        '
        'PrnDlg3
        '
        Me.PrnDlg3.UseEXDialog = True
        '
        'PrnPreview3
        '
        Me.PrnPreview3.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreview3.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreview3.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreview3.Document = Me.PrnDoc3
        Me.PrnPreview3.Enabled = True
        Me.PrnPreview3.Icon = CType(resources.GetObject("PrnPreview3.Icon"), System.Drawing.Icon)
        Me.PrnPreview3.Name = "PrnPreview"
        Me.PrnPreview3.ShowIcon = False
        Me.PrnPreview3.Visible = False
        '
        'PrnDoc3
        '
        '
        'PrnDlgINV
        '
        Me.PrnDlgINV.UseEXDialog = True
        '
        'PrnPreviewINV
        '
        Me.PrnPreviewINV.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreviewINV.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreviewINV.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreviewINV.Document = Me.PrnDocINV
        Me.PrnPreviewINV.Enabled = True
        Me.PrnPreviewINV.Icon = CType(resources.GetObject("PrnPreviewINV.Icon"), System.Drawing.Icon)
        Me.PrnPreviewINV.Name = "PrnPreview"
        Me.PrnPreviewINV.ShowIcon = False
        Me.PrnPreviewINV.Visible = False
        '
        'PrnDocINV
        '
        '
        'ssmyminimart
        '
        Me.ssmyminimart.BackgroundImage = My.Resources.Resources.bgmenu
        Me.ssmyminimart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ssmyminimart.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sslbluser, Me.sslbluser1, Me.sslbldate, Me.sslbldate1, Me.sslbltime, Me.sslbltime1})
        Me.ssmyminimart.Location = New System.Drawing.Point(0, 687)
        Me.ssmyminimart.Name = "ssmyminimart"
        Me.ssmyminimart.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssmyminimart.Size = New System.Drawing.Size(1018, 22)
        Me.ssmyminimart.TabIndex = 17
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
        'TS_main
        '
        Me.TS_main.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TS_main.BackgroundImage = My.Resources.Resources.bgmenu
        Me.TS_main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_datamain, Me.TS_report, Me.TS_Quotation, Me.TS_data_member, Me.ToolStripSeparator5, Me.TS_main_exit})
        Me.TS_main.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.TS_main.Location = New System.Drawing.Point(0, 0)
        Me.TS_main.Name = "TS_main"
        Me.TS_main.Size = New System.Drawing.Size(1018, 55)
        Me.TS_main.TabIndex = 15
        Me.TS_main.Text = "ToolStrip1"
        '
        'TS_datamain
        '
        Me.TS_datamain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_dataproduct, Me.TS_return, Me.TS_bestsale})
        Me.TS_datamain.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_datamain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_datamain.Image = My.Resources.Resources.packing_32
        Me.TS_datamain.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_datamain.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_datamain.Name = "TS_datamain"
        Me.TS_datamain.Size = New System.Drawing.Size(83, 52)
        Me.TS_datamain.Text = "ข้อมูลสินค้า"
        Me.TS_datamain.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TS_dataproduct
        '
        Me.TS_dataproduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_dataproduct.Image = My.Resources.Resources.packing_32
        Me.TS_dataproduct.Name = "TS_dataproduct"
        Me.TS_dataproduct.Size = New System.Drawing.Size(146, 22)
        Me.TS_dataproduct.Text = "รายการสินค้า"
        '
        'TS_return
        '
        Me.TS_return.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_return.Image = My.Resources.Resources.package_download_32
        Me.TS_return.Name = "TS_return"
        Me.TS_return.Size = New System.Drawing.Size(146, 22)
        Me.TS_return.Text = "รับคืนสินค้า"
        '
        'TS_bestsale
        '
        Me.TS_bestsale.Image = My.Resources.Resources.box_new
        Me.TS_bestsale.Name = "TS_bestsale"
        Me.TS_bestsale.Size = New System.Drawing.Size(146, 22)
        Me.TS_bestsale.Text = "สินค้าขายดี"
        '
        'TS_report
        '
        Me.TS_report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_pro_out, Me.TS_pro_out2, Me.TS_pro_nocash, Me.ToolStripSeparator1, Me.TS_Bill, Me.TS_send, Me.TS_BillVat, Me.TS_Vat_And_Bill, Me.TS_Vat_And_Send})
        Me.TS_report.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_report.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_report.Image = My.Resources.Resources.cart_32
        Me.TS_report.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_report.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_report.Name = "TS_report"
        Me.TS_report.Size = New System.Drawing.Size(95, 52)
        Me.TS_report.Text = "ข้อมูลการขาย"
        Me.TS_report.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TS_pro_out
        '
        Me.TS_pro_out.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_pro_out.Image = My.Resources.Resources.full_basket_32
        Me.TS_pro_out.Name = "TS_pro_out"
        Me.TS_pro_out.Size = New System.Drawing.Size(246, 22)
        Me.TS_pro_out.Text = "รายการขายสินค้า"
        '
        'TS_pro_nocash
        '
        Me.TS_pro_nocash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_pro_nocash.Image = My.Resources.Resources.sales_by_payment_method_rep_32
        Me.TS_pro_nocash.Name = "TS_pro_nocash"
        Me.TS_pro_nocash.Size = New System.Drawing.Size(246, 22)
        Me.TS_pro_nocash.Text = "ยอดลูกค้าค้างชำระ"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(243, 6)
        '
        'TS_Bill
        '
        Me.TS_Bill.Image = My.Resources.Resources.sales_by_payment_method_rep_32
        Me.TS_Bill.Name = "TS_Bill"
        Me.TS_Bill.Size = New System.Drawing.Size(246, 22)
        Me.TS_Bill.Text = "พิมพ์ใบเสร็จรับเงิน"
        '
        'TS_send
        '
        Me.TS_send.Image = My.Resources.Resources.sales_by_payment_method_rep_32
        Me.TS_send.Name = "TS_send"
        Me.TS_send.Size = New System.Drawing.Size(246, 22)
        Me.TS_send.Text = "พิมพ์ใบส่งของ"
        '
        'TS_BillVat
        '
        Me.TS_BillVat.Image = My.Resources.Resources.sales_by_payment_method_rep_321
        Me.TS_BillVat.Name = "TS_BillVat"
        Me.TS_BillVat.Size = New System.Drawing.Size(246, 22)
        Me.TS_BillVat.Text = "พิมพ์ใบกำกับภาษี"
        '
        'TS_Vat_And_Bill
        '
        Me.TS_Vat_And_Bill.Image = My.Resources.Resources.sales_by_payment_method_rep_32
        Me.TS_Vat_And_Bill.Name = "TS_Vat_And_Bill"
        Me.TS_Vat_And_Bill.Size = New System.Drawing.Size(246, 22)
        Me.TS_Vat_And_Bill.Text = "พิมพ์ใบกำกับภาษี/ใบเสร็จรับเงิน"
        '
        'TS_Vat_And_Send
        '
        Me.TS_Vat_And_Send.Image = My.Resources.Resources.sales_by_payment_method_rep_32
        Me.TS_Vat_And_Send.Name = "TS_Vat_And_Send"
        Me.TS_Vat_And_Send.Size = New System.Drawing.Size(246, 22)
        Me.TS_Vat_And_Send.Text = "พิมพ์ใบส่งของ/ใบกำกับภาษี"
        '
        'TS_Quotation
        '
        Me.TS_Quotation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_Quotation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_Quotation.Image = My.Resources.Resources.ordering_32
        Me.TS_Quotation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_Quotation.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_Quotation.Name = "TS_Quotation"
        Me.TS_Quotation.Size = New System.Drawing.Size(80, 52)
        Me.TS_Quotation.Text = "ใบเสนอราคา"
        Me.TS_Quotation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TS_data_member
        '
        Me.TS_data_member.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_data_member.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_data_member.Image = My.Resources.Resources.cus_group
        Me.TS_data_member.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_data_member.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_data_member.Name = "TS_data_member"
        Me.TS_data_member.Size = New System.Drawing.Size(74, 52)
        Me.TS_data_member.Text = "ข้อมูลลูกค้า"
        Me.TS_data_member.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AutoSize = False
        Me.ToolStripSeparator5.BackColor = System.Drawing.Color.Teal
        Me.ToolStripSeparator5.ForeColor = System.Drawing.Color.Teal
        Me.ToolStripSeparator5.Margin = New System.Windows.Forms.Padding(2, 0, 5, 0)
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 55)
        '
        'TS_main_exit
        '
        Me.TS_main_exit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_main_exit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.TS_main_exit.Image = My.Resources.Resources.delete_32
        Me.TS_main_exit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TS_main_exit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_main_exit.Name = "TS_main_exit"
        Me.TS_main_exit.Size = New System.Drawing.Size(78, 52)
        Me.TS_main_exit.Text = "ปิดระบบขาย"
        Me.TS_main_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.Panel1.BackgroundImage = My.Resources.Resources.bgmain
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Pcusmember)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.dgvsale)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txt_sum_cost)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Psale_no)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1018, 709)
        Me.Panel1.TabIndex = 20
        '
        'Pcusmember
        '
        Me.Pcusmember.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pcusmember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcusmember.Controls.Add(Me.Label6)
        Me.Pcusmember.Controls.Add(Me.BclosePcusmember)
        Me.Pcusmember.Controls.Add(Me.Label5)
        Me.Pcusmember.Controls.Add(Me.Tkeywordcus)
        Me.Pcusmember.Controls.Add(Me.dgvcusmember)
        Me.Pcusmember.Location = New System.Drawing.Point(491, 262)
        Me.Pcusmember.Name = "Pcusmember"
        Me.Pcusmember.Size = New System.Drawing.Size(511, 276)
        Me.Pcusmember.TabIndex = 38
        Me.Pcusmember.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(257, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(181, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "รหัสลูกค้า / ชื่อ-สกุล / หน่วยงาน"
        '
        'BclosePcusmember
        '
        Me.BclosePcusmember.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BclosePcusmember.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.BclosePcusmember.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BclosePcusmember.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePcusmember.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePcusmember.ForeColor = System.Drawing.Color.White
        Me.BclosePcusmember.Image = My.Resources.Resources.closepanel
        Me.BclosePcusmember.Location = New System.Drawing.Point(467, 0)
        Me.BclosePcusmember.Name = "BclosePcusmember"
        Me.BclosePcusmember.Size = New System.Drawing.Size(42, 25)
        Me.BclosePcusmember.TabIndex = 4
        Me.BclosePcusmember.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(3, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "ค้นหาลูกค้า"
        '
        'Tkeywordcus
        '
        Me.Tkeywordcus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tkeywordcus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tkeywordcus.Location = New System.Drawing.Point(80, 5)
        Me.Tkeywordcus.Name = "Tkeywordcus"
        Me.Tkeywordcus.Size = New System.Drawing.Size(171, 23)
        Me.Tkeywordcus.TabIndex = 2
        '
        'dgvcusmember
        '
        Me.dgvcusmember.AllowUserToAddRows = False
        Me.dgvcusmember.AllowUserToDeleteRows = False
        Me.dgvcusmember.AllowUserToResizeRows = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvcusmember.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvcusmember.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.dgvcusmember.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvcusmember.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgvcusmember.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvcusmember.EnableHeadersVisualStyles = False
        Me.dgvcusmember.GridColor = System.Drawing.SystemColors.ControlLight
        Me.dgvcusmember.Location = New System.Drawing.Point(0, 34)
        Me.dgvcusmember.Name = "dgvcusmember"
        Me.dgvcusmember.ReadOnly = True
        Me.dgvcusmember.RowHeadersVisible = False
        Me.dgvcusmember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvcusmember.Size = New System.Drawing.Size(509, 240)
        Me.dgvcusmember.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.lblqty)
        Me.GroupBox2.Controls.Add(Me.Bbarcode)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.Lprice_unit)
        Me.GroupBox2.Controls.Add(Me.Tbarcode)
        Me.GroupBox2.Controls.Add(Me.Lproname_sale)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 314)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1012, 51)
        Me.GroupBox2.TabIndex = 251
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รายการขายสินค้า"
        '
        'lblqty
        '
        Me.lblqty.AutoSize = True
        Me.lblqty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblqty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblqty.Location = New System.Drawing.Point(274, 28)
        Me.lblqty.Name = "lblqty"
        Me.lblqty.Size = New System.Drawing.Size(77, 16)
        Me.lblqty.TabIndex = 252
        Me.lblqty.Text = "[ 0  รายการ]"
        '
        'Bbarcode
        '
        Me.Bbarcode.BackColor = System.Drawing.SystemColors.Control
        Me.Bbarcode.BackgroundImage = CType(resources.GetObject("Bbarcode.BackgroundImage"), System.Drawing.Image)
        Me.Bbarcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bbarcode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bbarcode.Enabled = False
        Me.Bbarcode.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bbarcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bbarcode.ForeColor = System.Drawing.Color.White
        Me.Bbarcode.Image = My.Resources.Resources.search
        Me.Bbarcode.Location = New System.Drawing.Point(233, 22)
        Me.Bbarcode.Name = "Bbarcode"
        Me.Bbarcode.Size = New System.Drawing.Size(34, 23)
        Me.Bbarcode.TabIndex = 251
        Me.Bbarcode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bbarcode.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.barcode
        Me.PictureBox1.Location = New System.Drawing.Point(4, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 242
        Me.PictureBox1.TabStop = False
        '
        'Lprice_unit
        '
        Me.Lprice_unit.BackColor = System.Drawing.Color.Transparent
        Me.Lprice_unit.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lprice_unit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lprice_unit.Location = New System.Drawing.Point(838, 14)
        Me.Lprice_unit.Name = "Lprice_unit"
        Me.Lprice_unit.Size = New System.Drawing.Size(172, 35)
        Me.Lprice_unit.TabIndex = 250
        Me.Lprice_unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tbarcode
        '
        Me.Tbarcode.BackColor = System.Drawing.Color.White
        Me.Tbarcode.Enabled = False
        Me.Tbarcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbarcode.Location = New System.Drawing.Point(63, 22)
        Me.Tbarcode.Name = "Tbarcode"
        Me.Tbarcode.Size = New System.Drawing.Size(171, 23)
        Me.Tbarcode.TabIndex = 243
        '
        'Lproname_sale
        '
        Me.Lproname_sale.BackColor = System.Drawing.Color.Transparent
        Me.Lproname_sale.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lproname_sale.ForeColor = System.Drawing.Color.Green
        Me.Lproname_sale.Location = New System.Drawing.Point(360, 14)
        Me.Lproname_sale.Name = "Lproname_sale"
        Me.Lproname_sale.Size = New System.Drawing.Size(472, 35)
        Me.Lproname_sale.TabIndex = 249
        Me.Lproname_sale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TThaiBaht)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Tsum_sale)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Tdiscount)
        Me.Panel3.Location = New System.Drawing.Point(29, 499)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(372, 64)
        Me.Panel3.TabIndex = 240
        Me.Panel3.Visible = False
        '
        'TThaiBaht
        '
        Me.TThaiBaht.BackColor = System.Drawing.Color.Beige
        Me.TThaiBaht.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TThaiBaht.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TThaiBaht.Location = New System.Drawing.Point(17, 8)
        Me.TThaiBaht.Name = "TThaiBaht"
        Me.TThaiBaht.ReadOnly = True
        Me.TThaiBaht.Size = New System.Drawing.Size(96, 24)
        Me.TThaiBaht.TabIndex = 32
        Me.TThaiBaht.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(119, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 16)
        Me.Label9.TabIndex = 225
        Me.Label9.Text = "ส่วนลดพิเศษ :"
        '
        'Tsum_sale
        '
        Me.Tsum_sale.BackColor = System.Drawing.Color.Beige
        Me.Tsum_sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsum_sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Tsum_sale.Location = New System.Drawing.Point(216, 38)
        Me.Tsum_sale.Name = "Tsum_sale"
        Me.Tsum_sale.ReadOnly = True
        Me.Tsum_sale.Size = New System.Drawing.Size(150, 23)
        Me.Tsum_sale.TabIndex = 236
        Me.Tsum_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(147, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 16)
        Me.Label8.TabIndex = 223
        Me.Label8.Text = "รวมเป็นเงิน"
        '
        'Tdiscount
        '
        Me.Tdiscount.BackColor = System.Drawing.Color.White
        Me.Tdiscount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdiscount.ForeColor = System.Drawing.Color.Green
        Me.Tdiscount.Location = New System.Drawing.Point(216, 11)
        Me.Tdiscount.Name = "Tdiscount"
        Me.Tdiscount.Size = New System.Drawing.Size(150, 23)
        Me.Tdiscount.TabIndex = 224
        Me.Tdiscount.Text = "0"
        Me.Tdiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.Pshowgroup)
        Me.Panel4.Controls.Add(Me.Tgrp_name_pro)
        Me.Panel4.Controls.Add(Me.dgvsearchproduct)
        Me.Panel4.Controls.Add(Me.Rproname)
        Me.Panel4.Controls.Add(Me.Tgrp_id_pro)
        Me.Panel4.Controls.Add(Me.Bsearchpro)
        Me.Panel4.Controls.Add(Me.Tproname)
        Me.Panel4.Controls.Add(Me.Rprogroup)
        Me.Panel4.Controls.Add(Me.Bshowgrp)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.lbl_pro_find)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Panel4.Location = New System.Drawing.Point(3, 58)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(727, 255)
        Me.Panel4.TabIndex = 244
        '
        'Pshowgroup
        '
        Me.Pshowgroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Pshowgroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pshowgroup.Controls.Add(Me.Label7)
        Me.Pshowgroup.Controls.Add(Me.bttnexit_grp)
        Me.Pshowgroup.Controls.Add(Me.Tsearchgrp)
        Me.Pshowgroup.Controls.Add(Me.dgvgrppro)
        Me.Pshowgroup.Location = New System.Drawing.Point(328, 44)
        Me.Pshowgroup.Name = "Pshowgroup"
        Me.Pshowgroup.Size = New System.Drawing.Size(311, 208)
        Me.Pshowgroup.TabIndex = 213
        Me.Pshowgroup.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(5, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 16)
        Me.Label7.TabIndex = 210
        Me.Label7.Text = "ค้นหา"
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
        Me.Tsearchgrp.Location = New System.Drawing.Point(49, 2)
        Me.Tsearchgrp.Name = "Tsearchgrp"
        Me.Tsearchgrp.Size = New System.Drawing.Size(213, 23)
        Me.Tsearchgrp.TabIndex = 208
        '
        'dgvgrppro
        '
        Me.dgvgrppro.AllowUserToAddRows = False
        Me.dgvgrppro.AllowUserToDeleteRows = False
        Me.dgvgrppro.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvgrppro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.dgvgrppro.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvgrppro.BackgroundColor = System.Drawing.Color.White
        Me.dgvgrppro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvgrppro.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrppro.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.dgvgrppro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvgrppro.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvgrppro.DefaultCellStyle = DataGridViewCellStyle17
        Me.dgvgrppro.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvgrppro.EnableHeadersVisualStyles = False
        Me.dgvgrppro.GridColor = System.Drawing.Color.White
        Me.dgvgrppro.Location = New System.Drawing.Point(0, 27)
        Me.dgvgrppro.Name = "dgvgrppro"
        Me.dgvgrppro.ReadOnly = True
        Me.dgvgrppro.RowHeadersVisible = False
        Me.dgvgrppro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvgrppro.Size = New System.Drawing.Size(309, 179)
        Me.dgvgrppro.TabIndex = 206
        '
        'Tgrp_name_pro
        '
        Me.Tgrp_name_pro.BackColor = System.Drawing.Color.White
        Me.Tgrp_name_pro.Enabled = False
        Me.Tgrp_name_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_name_pro.Location = New System.Drawing.Point(370, 21)
        Me.Tgrp_name_pro.Name = "Tgrp_name_pro"
        Me.Tgrp_name_pro.Size = New System.Drawing.Size(219, 23)
        Me.Tgrp_name_pro.TabIndex = 216
        '
        'dgvsearchproduct
        '
        Me.dgvsearchproduct.AllowUserToAddRows = False
        Me.dgvsearchproduct.AllowUserToDeleteRows = False
        Me.dgvsearchproduct.AllowUserToResizeRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.dgvsearchproduct.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.dgvsearchproduct.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvsearchproduct.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvsearchproduct.BackgroundColor = System.Drawing.Color.White
        Me.dgvsearchproduct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(55, Byte), Integer))
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsearchproduct.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgvsearchproduct.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsearchproduct.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgvsearchproduct.EnableHeadersVisualStyles = False
        Me.dgvsearchproduct.GridColor = System.Drawing.Color.Silver
        Me.dgvsearchproduct.Location = New System.Drawing.Point(3, 49)
        Me.dgvsearchproduct.MultiSelect = False
        Me.dgvsearchproduct.Name = "dgvsearchproduct"
        Me.dgvsearchproduct.ReadOnly = True
        Me.dgvsearchproduct.RowHeadersVisible = False
        Me.dgvsearchproduct.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvsearchproduct.Size = New System.Drawing.Size(723, 203)
        Me.dgvsearchproduct.TabIndex = 22
        '
        'Rproname
        '
        Me.Rproname.AutoSize = True
        Me.Rproname.BackColor = System.Drawing.Color.Transparent
        Me.Rproname.Checked = True
        Me.Rproname.Enabled = False
        Me.Rproname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rproname.Location = New System.Drawing.Point(6, 24)
        Me.Rproname.Name = "Rproname"
        Me.Rproname.Size = New System.Drawing.Size(99, 20)
        Me.Rproname.TabIndex = 27
        Me.Rproname.TabStop = True
        Me.Rproname.Text = "รหัส/ชื่อสินค้า"
        Me.Rproname.UseVisualStyleBackColor = False
        '
        'Tgrp_id_pro
        '
        Me.Tgrp_id_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tgrp_id_pro.Location = New System.Drawing.Point(370, 21)
        Me.Tgrp_id_pro.Name = "Tgrp_id_pro"
        Me.Tgrp_id_pro.Size = New System.Drawing.Size(47, 23)
        Me.Tgrp_id_pro.TabIndex = 211
        '
        'Bsearchpro
        '
        Me.Bsearchpro.BackColor = System.Drawing.SystemColors.Control
        Me.Bsearchpro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearchpro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearchpro.Enabled = False
        Me.Bsearchpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearchpro.ForeColor = System.Drawing.Color.Black
        Me.Bsearchpro.Image = My.Resources.Resources.search
        Me.Bsearchpro.Location = New System.Drawing.Point(656, 20)
        Me.Bsearchpro.Name = "Bsearchpro"
        Me.Bsearchpro.Size = New System.Drawing.Size(70, 25)
        Me.Bsearchpro.TabIndex = 21
        Me.Bsearchpro.Text = " ค้นหา"
        Me.Bsearchpro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearchpro.UseVisualStyleBackColor = True
        '
        'Tproname
        '
        Me.Tproname.BackColor = System.Drawing.Color.White
        Me.Tproname.Enabled = False
        Me.Tproname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tproname.Location = New System.Drawing.Point(110, 21)
        Me.Tproname.Name = "Tproname"
        Me.Tproname.Size = New System.Drawing.Size(161, 23)
        Me.Tproname.TabIndex = 24
        '
        'Rprogroup
        '
        Me.Rprogroup.AutoSize = True
        Me.Rprogroup.BackColor = System.Drawing.Color.Transparent
        Me.Rprogroup.Enabled = False
        Me.Rprogroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rprogroup.Location = New System.Drawing.Point(287, 24)
        Me.Rprogroup.Name = "Rprogroup"
        Me.Rprogroup.Size = New System.Drawing.Size(80, 20)
        Me.Rprogroup.TabIndex = 26
        Me.Rprogroup.Text = "กลุ่มสินค้า"
        Me.Rprogroup.UseVisualStyleBackColor = False
        '
        'Bshowgrp
        '
        Me.Bshowgrp.BackColor = System.Drawing.SystemColors.Control
        Me.Bshowgrp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bshowgrp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bshowgrp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bshowgrp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bshowgrp.Location = New System.Drawing.Point(588, 20)
        Me.Bshowgrp.Name = "Bshowgrp"
        Me.Bshowgrp.Size = New System.Drawing.Size(52, 25)
        Me.Bshowgrp.TabIndex = 212
        Me.Bshowgrp.Text = "เลือก"
        Me.Bshowgrp.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 18)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "::ค้นหาสินค้า::"
        '
        'lbl_pro_find
        '
        Me.lbl_pro_find.BackColor = System.Drawing.Color.Transparent
        Me.lbl_pro_find.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_pro_find.ForeColor = System.Drawing.Color.Teal
        Me.lbl_pro_find.Location = New System.Drawing.Point(654, 21)
        Me.lbl_pro_find.Name = "lbl_pro_find"
        Me.lbl_pro_find.Size = New System.Drawing.Size(69, 23)
        Me.lbl_pro_find.TabIndex = 215
        Me.lbl_pro_find.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'dgvsale
        '
        Me.dgvsale.AllowUserToAddRows = False
        Me.dgvsale.AllowUserToDeleteRows = False
        Me.dgvsale.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.dgvsale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvsale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvsale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvsale.BackgroundColor = System.Drawing.Color.White
        Me.dgvsale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(6, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(55, Byte), Integer))
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSeaGreen
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvsale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.no, Me.code, Me.grp, Me.des, Me.qty, Me.type, Me.priceunit, Me.discount, Me.pricesum, Me.pro_qty, Me.price_cost, Me.price_cost_sum})
        Me.dgvsale.ContextMenuStrip = Me.CMS_del
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsale.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvsale.EnableHeadersVisualStyles = False
        Me.dgvsale.GridColor = System.Drawing.Color.Silver
        Me.dgvsale.Location = New System.Drawing.Point(3, 363)
        Me.dgvsale.MultiSelect = False
        Me.dgvsale.Name = "dgvsale"
        Me.dgvsale.RowHeadersVisible = False
        Me.dgvsale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvsale.Size = New System.Drawing.Size(1012, 203)
        Me.dgvsale.TabIndex = 0
        '
        'no
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.NullValue = Nothing
        Me.no.DefaultCellStyle = DataGridViewCellStyle5
        Me.no.HeaderText = "ลำดับ"
        Me.no.Name = "no"
        Me.no.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.no.Visible = False
        '
        'code
        '
        Me.code.HeaderText = "รหัสสินค้า"
        Me.code.Name = "code"
        Me.code.ReadOnly = True
        Me.code.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grp
        '
        Me.grp.FillWeight = 48.07339!
        Me.grp.HeaderText = "กลุ่มสินค้า"
        Me.grp.Name = "grp"
        Me.grp.ReadOnly = True
        Me.grp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'des
        '
        Me.des.FillWeight = 213.2782!
        Me.des.HeaderText = "รายการสินค้า"
        Me.des.MaxInputLength = 60
        Me.des.Name = "des"
        Me.des.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'qty
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.qty.DefaultCellStyle = DataGridViewCellStyle6
        Me.qty.FillWeight = 47.36053!
        Me.qty.HeaderText = "จำนวน"
        Me.qty.Name = "qty"
        Me.qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'type
        '
        Me.type.FillWeight = 42.37639!
        Me.type.HeaderText = "หน่วยนับ"
        Me.type.Name = "type"
        Me.type.ReadOnly = True
        Me.type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'priceunit
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.NullValue = "0.00"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.priceunit.DefaultCellStyle = DataGridViewCellStyle7
        Me.priceunit.FillWeight = 44.38487!
        Me.priceunit.HeaderText = "หน่วยละ"
        Me.priceunit.Name = "priceunit"
        Me.priceunit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'discount
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.NullValue = "0.00"
        Me.discount.DefaultCellStyle = DataGridViewCellStyle8
        Me.discount.FillWeight = 77.97663!
        Me.discount.HeaderText = "ส่วนลด"
        Me.discount.Name = "discount"
        Me.discount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.discount.Visible = False
        '
        'pricesum
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.pricesum.DefaultCellStyle = DataGridViewCellStyle9
        Me.pricesum.HeaderText = "จำนวนเงิน"
        Me.pricesum.Name = "pricesum"
        Me.pricesum.ReadOnly = True
        Me.pricesum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pro_qty
        '
        Me.pro_qty.HeaderText = "จำนวนที่มี"
        Me.pro_qty.Name = "pro_qty"
        Me.pro_qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.pro_qty.Visible = False
        '
        'price_cost
        '
        Me.price_cost.HeaderText = "ต้นทุน/หน่วย"
        Me.price_cost.Name = "price_cost"
        Me.price_cost.Visible = False
        '
        'price_cost_sum
        '
        Me.price_cost_sum.HeaderText = "ต้นทุนรวม"
        Me.price_cost_sum.Name = "price_cost_sum"
        Me.price_cost_sum.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Tvat_value)
        Me.GroupBox3.Controls.Add(Me.Rvatin)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Rvatout)
        Me.GroupBox3.Controls.Add(Me.Tvat)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Ttotal)
        Me.GroupBox3.Controls.Add(Me.Tsum_Novat)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Location = New System.Drawing.Point(539, 560)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(476, 125)
        Me.GroupBox3.TabIndex = 239
        Me.GroupBox3.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(14, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 16)
        Me.Label20.TabIndex = 241
        Me.Label20.Text = "คิดอัตราภาษี"
        '
        'Tvat_value
        '
        Me.Tvat_value.BackColor = System.Drawing.Color.White
        Me.Tvat_value.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_value.ForeColor = System.Drawing.Color.Red
        Me.Tvat_value.Location = New System.Drawing.Point(302, 44)
        Me.Tvat_value.Name = "Tvat_value"
        Me.Tvat_value.ReadOnly = True
        Me.Tvat_value.Size = New System.Drawing.Size(167, 27)
        Me.Tvat_value.TabIndex = 240
        Me.Tvat_value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rvatin
        '
        Me.Rvatin.AutoSize = True
        Me.Rvatin.Checked = True
        Me.Rvatin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rvatin.ForeColor = System.Drawing.Color.Blue
        Me.Rvatin.Location = New System.Drawing.Point(14, 17)
        Me.Rvatin.Name = "Rvatin"
        Me.Rvatin.Size = New System.Drawing.Size(70, 20)
        Me.Rvatin.TabIndex = 226
        Me.Rvatin.TabStop = True
        Me.Rvatin.Text = "รวมภาษี"
        Me.Rvatin.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Firebrick
        Me.Label14.Location = New System.Drawing.Point(218, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 19)
        Me.Label14.TabIndex = 237
        Me.Label14.Text = "ราคารวม :"
        '
        'Rvatout
        '
        Me.Rvatout.AutoSize = True
        Me.Rvatout.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rvatout.ForeColor = System.Drawing.Color.Blue
        Me.Rvatout.Location = New System.Drawing.Point(95, 17)
        Me.Rvatout.Name = "Rvatout"
        Me.Rvatout.Size = New System.Drawing.Size(74, 20)
        Me.Rvatout.TabIndex = 227
        Me.Rvatout.Text = "แยกภาษี"
        Me.Rvatout.UseVisualStyleBackColor = True
        '
        'Tvat
        '
        Me.Tvat.BackColor = System.Drawing.Color.White
        Me.Tvat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat.ForeColor = System.Drawing.Color.Blue
        Me.Tvat.Location = New System.Drawing.Point(96, 43)
        Me.Tvat.Name = "Tvat"
        Me.Tvat.ReadOnly = True
        Me.Tvat.Size = New System.Drawing.Size(50, 23)
        Me.Tvat.TabIndex = 228
        Me.Tvat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Firebrick
        Me.Label11.Location = New System.Drawing.Point(18, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(227, 35)
        Me.Label11.TabIndex = 233
        Me.Label11.Text = "รวมเงินทั้งหมด :"
        '
        'Ttotal
        '
        Me.Ttotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ttotal.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttotal.ForeColor = System.Drawing.Color.Yellow
        Me.Ttotal.Location = New System.Drawing.Point(251, 76)
        Me.Ttotal.Name = "Ttotal"
        Me.Ttotal.ReadOnly = True
        Me.Ttotal.Size = New System.Drawing.Size(218, 43)
        Me.Ttotal.TabIndex = 232
        Me.Ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tsum_Novat
        '
        Me.Tsum_Novat.BackColor = System.Drawing.Color.White
        Me.Tsum_Novat.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsum_Novat.ForeColor = System.Drawing.Color.Red
        Me.Tsum_Novat.Location = New System.Drawing.Point(302, 13)
        Me.Tsum_Novat.Name = "Tsum_Novat"
        Me.Tsum_Novat.ReadOnly = True
        Me.Tsum_Novat.Size = New System.Drawing.Size(167, 27)
        Me.Tsum_Novat.TabIndex = 231
        Me.Tsum_Novat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(148, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 16)
        Me.Label10.TabIndex = 229
        Me.Label10.Text = "%"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Firebrick
        Me.Label16.Location = New System.Drawing.Point(182, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 19)
        Me.Label16.TabIndex = 239
        Me.Label16.Text = "ภาษีมูลค่าเพิ่ม :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Cfullpage)
        Me.GroupBox1.Controls.Add(Me.BPrn_Vat_And_Send)
        Me.GroupBox1.Controls.Add(Me.BPrn_Vat_And_Bill)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.dtp_pay_date)
        Me.GroupBox1.Controls.Add(Me.Bsendpro)
        Me.GroupBox1.Controls.Add(Me.Bprn_bill_full)
        Me.GroupBox1.Controls.Add(Me.Bopen)
        Me.GroupBox1.Controls.Add(Me.Pprn_bill)
        Me.GroupBox1.Controls.Add(Me.Bcancel)
        Me.GroupBox1.Controls.Add(Me.Rpay_cash)
        Me.GroupBox1.Controls.Add(Me.Rpay_credit)
        Me.GroupBox1.Controls.Add(Me.Bpay)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 560)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 125)
        Me.GroupBox1.TabIndex = 237
        Me.GroupBox1.TabStop = False
        '
        'Cfullpage
        '
        Me.Cfullpage.AutoSize = True
        Me.Cfullpage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Cfullpage.Location = New System.Drawing.Point(279, 27)
        Me.Cfullpage.Name = "Cfullpage"
        Me.Cfullpage.Size = New System.Drawing.Size(97, 20)
        Me.Cfullpage.TabIndex = 243
        Me.Cfullpage.Text = "พิมพ์เต็มแผ่น"
        Me.Cfullpage.UseVisualStyleBackColor = True
        '
        'BPrn_Vat_And_Send
        '
        Me.BPrn_Vat_And_Send.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.BPrn_Vat_And_Send.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BPrn_Vat_And_Send.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BPrn_Vat_And_Send.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BPrn_Vat_And_Send.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BPrn_Vat_And_Send.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BPrn_Vat_And_Send.Image = CType(resources.GetObject("BPrn_Vat_And_Send.Image"), System.Drawing.Image)
        Me.BPrn_Vat_And_Send.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BPrn_Vat_And_Send.Location = New System.Drawing.Point(201, 88)
        Me.BPrn_Vat_And_Send.Margin = New System.Windows.Forms.Padding(1)
        Me.BPrn_Vat_And_Send.Name = "BPrn_Vat_And_Send"
        Me.BPrn_Vat_And_Send.Size = New System.Drawing.Size(177, 35)
        Me.BPrn_Vat_And_Send.TabIndex = 242
        Me.BPrn_Vat_And_Send.Text = "ใบส่งของ/ใบกำกับภาษี"
        Me.BPrn_Vat_And_Send.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BPrn_Vat_And_Send.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BPrn_Vat_And_Send.UseVisualStyleBackColor = False
        '
        'BPrn_Vat_And_Bill
        '
        Me.BPrn_Vat_And_Bill.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.BPrn_Vat_And_Bill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BPrn_Vat_And_Bill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BPrn_Vat_And_Bill.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BPrn_Vat_And_Bill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BPrn_Vat_And_Bill.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BPrn_Vat_And_Bill.Image = CType(resources.GetObject("BPrn_Vat_And_Bill.Image"), System.Drawing.Image)
        Me.BPrn_Vat_And_Bill.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.BPrn_Vat_And_Bill.Location = New System.Drawing.Point(4, 88)
        Me.BPrn_Vat_And_Bill.Margin = New System.Windows.Forms.Padding(1)
        Me.BPrn_Vat_And_Bill.Name = "BPrn_Vat_And_Bill"
        Me.BPrn_Vat_And_Bill.Size = New System.Drawing.Size(195, 35)
        Me.BPrn_Vat_And_Bill.TabIndex = 241
        Me.BPrn_Vat_And_Bill.Text = "ใบกำกับภาษี/ใบเสร็จรับเงิน"
        Me.BPrn_Vat_And_Bill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BPrn_Vat_And_Bill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BPrn_Vat_And_Bill.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(383, 38)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 16)
        Me.Label22.TabIndex = 240
        Me.Label22.Text = "กำหนดชำระเงิน"
        '
        'dtp_pay_date
        '
        Me.dtp_pay_date.Enabled = False
        Me.dtp_pay_date.Location = New System.Drawing.Point(386, 58)
        Me.dtp_pay_date.Name = "dtp_pay_date"
        Me.dtp_pay_date.Size = New System.Drawing.Size(145, 23)
        Me.dtp_pay_date.TabIndex = 239
        '
        'Bsendpro
        '
        Me.Bsendpro.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bsendpro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsendpro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsendpro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bsendpro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsendpro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bsendpro.Image = CType(resources.GetObject("Bsendpro.Image"), System.Drawing.Image)
        Me.Bsendpro.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Bsendpro.Location = New System.Drawing.Point(274, 51)
        Me.Bsendpro.Margin = New System.Windows.Forms.Padding(1)
        Me.Bsendpro.Name = "Bsendpro"
        Me.Bsendpro.Size = New System.Drawing.Size(104, 35)
        Me.Bsendpro.TabIndex = 237
        Me.Bsendpro.Text = "ใบส่งของ"
        Me.Bsendpro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsendpro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsendpro.UseVisualStyleBackColor = False
        '
        'Bprn_bill_full
        '
        Me.Bprn_bill_full.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bprn_bill_full.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprn_bill_full.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprn_bill_full.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bprn_bill_full.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprn_bill_full.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bprn_bill_full.Image = CType(resources.GetObject("Bprn_bill_full.Image"), System.Drawing.Image)
        Me.Bprn_bill_full.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Bprn_bill_full.Location = New System.Drawing.Point(142, 51)
        Me.Bprn_bill_full.Margin = New System.Windows.Forms.Padding(1)
        Me.Bprn_bill_full.Name = "Bprn_bill_full"
        Me.Bprn_bill_full.Size = New System.Drawing.Size(130, 35)
        Me.Bprn_bill_full.TabIndex = 236
        Me.Bprn_bill_full.Text = "ใบกำกับภาษี"
        Me.Bprn_bill_full.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn_bill_full.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprn_bill_full.UseVisualStyleBackColor = False
        '
        'Bopen
        '
        Me.Bopen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bopen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bopen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bopen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bopen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bopen.ForeColor = System.Drawing.Color.Green
        Me.Bopen.Image = My.Resources.Resources.ordering_321
        Me.Bopen.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Bopen.Location = New System.Drawing.Point(4, 10)
        Me.Bopen.Margin = New System.Windows.Forms.Padding(1)
        Me.Bopen.Name = "Bopen"
        Me.Bopen.Size = New System.Drawing.Size(136, 37)
        Me.Bopen.TabIndex = 235
        Me.Bopen.Text = "เปิดการขายใหม่"
        Me.Bopen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bopen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bopen.UseVisualStyleBackColor = False
        '
        'Pprn_bill
        '
        Me.Pprn_bill.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Pprn_bill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pprn_bill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pprn_bill.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Pprn_bill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Pprn_bill.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Pprn_bill.Image = CType(resources.GetObject("Pprn_bill.Image"), System.Drawing.Image)
        Me.Pprn_bill.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Pprn_bill.Location = New System.Drawing.Point(4, 51)
        Me.Pprn_bill.Margin = New System.Windows.Forms.Padding(1)
        Me.Pprn_bill.Name = "Pprn_bill"
        Me.Pprn_bill.Size = New System.Drawing.Size(136, 35)
        Me.Pprn_bill.TabIndex = 235
        Me.Pprn_bill.Text = "ใบเสร็จรับเงิน"
        Me.Pprn_bill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Pprn_bill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Pprn_bill.UseVisualStyleBackColor = False
        '
        'Bcancel
        '
        Me.Bcancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bcancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.Enabled = False
        Me.Bcancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.Red
        Me.Bcancel.Image = My.Resources.Resources.cancel_32
        Me.Bcancel.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Bcancel.Location = New System.Drawing.Point(142, 10)
        Me.Bcancel.Margin = New System.Windows.Forms.Padding(1)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(130, 37)
        Me.Bcancel.TabIndex = 234
        Me.Bcancel.Text = "ยกเลิกการขาย"
        Me.Bcancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcancel.UseVisualStyleBackColor = False
        '
        'Rpay_cash
        '
        Me.Rpay_cash.AutoSize = True
        Me.Rpay_cash.Checked = True
        Me.Rpay_cash.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.Rpay_cash.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Rpay_cash.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Rpay_cash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpay_cash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Rpay_cash.Location = New System.Drawing.Point(386, 12)
        Me.Rpay_cash.Name = "Rpay_cash"
        Me.Rpay_cash.Size = New System.Drawing.Size(60, 20)
        Me.Rpay_cash.TabIndex = 218
        Me.Rpay_cash.TabStop = True
        Me.Rpay_cash.Text = "เงินสด"
        Me.Rpay_cash.UseVisualStyleBackColor = True
        '
        'Rpay_credit
        '
        Me.Rpay_credit.AutoSize = True
        Me.Rpay_credit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpay_credit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Rpay_credit.Location = New System.Drawing.Point(456, 12)
        Me.Rpay_credit.Name = "Rpay_credit"
        Me.Rpay_credit.Size = New System.Drawing.Size(64, 20)
        Me.Rpay_credit.TabIndex = 219
        Me.Rpay_credit.Text = "เงินเชื่อ"
        Me.Rpay_credit.UseVisualStyleBackColor = True
        '
        'Bpay
        '
        Me.Bpay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bpay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bpay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bpay.Enabled = False
        Me.Bpay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bpay.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bpay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bpay.Image = My.Resources.Resources.disk_blue
        Me.Bpay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bpay.Location = New System.Drawing.Point(386, 86)
        Me.Bpay.Margin = New System.Windows.Forms.Padding(1)
        Me.Bpay.Name = "Bpay"
        Me.Bpay.Size = New System.Drawing.Size(145, 37)
        Me.Bpay.TabIndex = 1
        Me.Bpay.Text = "  บันทึก"
        Me.Bpay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bpay.UseVisualStyleBackColor = False
        '
        'txt_sum_cost
        '
        Me.txt_sum_cost.BackColor = System.Drawing.Color.Beige
        Me.txt_sum_cost.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_sum_cost.ForeColor = System.Drawing.Color.SaddleBrown
        Me.txt_sum_cost.Location = New System.Drawing.Point(879, 549)
        Me.txt_sum_cost.Name = "txt_sum_cost"
        Me.txt_sum_cost.ReadOnly = True
        Me.txt_sum_cost.Size = New System.Drawing.Size(129, 23)
        Me.txt_sum_cost.TabIndex = 221
        Me.txt_sum_cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_sum_cost.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Cnodate)
        Me.Panel2.Controls.Add(Me.dtp11)
        Me.Panel2.Controls.Add(Me.Bcusmember)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Bsale_no)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Lsaler)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Lrunid)
        Me.Panel2.Controls.Add(Me.Tcusname)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Lsum)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Tcusid)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Lsaledate)
        Me.Panel2.Location = New System.Drawing.Point(732, 107)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(283, 203)
        Me.Panel2.TabIndex = 222
        '
        'Cnodate
        '
        Me.Cnodate.AutoSize = True
        Me.Cnodate.Checked = True
        Me.Cnodate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cnodate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cnodate.Location = New System.Drawing.Point(236, 70)
        Me.Cnodate.Name = "Cnodate"
        Me.Cnodate.Size = New System.Drawing.Size(50, 20)
        Me.Cnodate.TabIndex = 227
        Me.Cnodate.Text = "วันที่"
        Me.Cnodate.UseVisualStyleBackColor = True
        '
        'dtp11
        '
        Me.dtp11.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp11.Location = New System.Drawing.Point(241, 95)
        Me.dtp11.Name = "dtp11"
        Me.dtp11.Size = New System.Drawing.Size(29, 23)
        Me.dtp11.TabIndex = 226
        Me.dtp11.Visible = False
        '
        'Bcusmember
        '
        Me.Bcusmember.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Bcusmember.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcusmember.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcusmember.Enabled = False
        Me.Bcusmember.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bcusmember.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcusmember.ForeColor = System.Drawing.Color.White
        Me.Bcusmember.Image = My.Resources.Resources.search
        Me.Bcusmember.Location = New System.Drawing.Point(235, 131)
        Me.Bcusmember.Name = "Bcusmember"
        Me.Bcusmember.Size = New System.Drawing.Size(34, 23)
        Me.Bcusmember.TabIndex = 37
        Me.Bcusmember.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcusmember.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(281, 24)
        Me.Label4.TabIndex = 225
        Me.Label4.Text = " ข้อมูลการขาย"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bsale_no
        '
        Me.Bsale_no.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Bsale_no.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsale_no.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsale_no.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bsale_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsale_no.ForeColor = System.Drawing.Color.White
        Me.Bsale_no.Image = My.Resources.Resources.search
        Me.Bsale_no.Location = New System.Drawing.Point(236, 38)
        Me.Bsale_no.Name = "Bsale_no"
        Me.Bsale_no.Size = New System.Drawing.Size(34, 22)
        Me.Bsale_no.TabIndex = 224
        Me.Bsale_no.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsale_no.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(23, 97)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 16)
        Me.Label17.TabIndex = 222
        Me.Label17.Text = "ผู้ขาย :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lsaler
        '
        Me.Lsaler.BackColor = System.Drawing.Color.White
        Me.Lsaler.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lsaler.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsaler.Location = New System.Drawing.Point(76, 94)
        Me.Lsaler.Name = "Lsaler"
        Me.Lsaler.Size = New System.Drawing.Size(160, 22)
        Me.Lsaler.TabIndex = 223
        Me.Lsaler.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(241, 161)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 22)
        Me.Label12.TabIndex = 221
        Me.Label12.Text = "บาท"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(24, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 16)
        Me.Label15.TabIndex = 219
        Me.Label15.Text = "เลขที่ :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lrunid
        '
        Me.Lrunid.BackColor = System.Drawing.Color.White
        Me.Lrunid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lrunid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lrunid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lrunid.Location = New System.Drawing.Point(76, 38)
        Me.Lrunid.Name = "Lrunid"
        Me.Lrunid.Size = New System.Drawing.Size(160, 22)
        Me.Lrunid.TabIndex = 220
        Me.Lrunid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tcusname
        '
        Me.Tcusname.BackColor = System.Drawing.Color.White
        Me.Tcusname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcusname.Location = New System.Drawing.Point(121, 131)
        Me.Tcusname.Name = "Tcusname"
        Me.Tcusname.Size = New System.Drawing.Size(115, 23)
        Me.Tcusname.TabIndex = 214
        Me.Tcusname.Text = "เงินสด"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(7, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 16)
        Me.Label13.TabIndex = 217
        Me.Label13.Text = "ค้างชำระ :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lsum
        '
        Me.Lsum.BackColor = System.Drawing.Color.White
        Me.Lsum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lsum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsum.ForeColor = System.Drawing.Color.Red
        Me.Lsum.Location = New System.Drawing.Point(76, 161)
        Me.Lsum.Name = "Lsum"
        Me.Lsum.Size = New System.Drawing.Size(160, 22)
        Me.Lsum.TabIndex = 218
        Me.Lsum.Text = "0.00"
        Me.Lsum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "ชื่อลูกค้า :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tcusid
        '
        Me.Tcusid.BackColor = System.Drawing.Color.White
        Me.Tcusid.Enabled = False
        Me.Tcusid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcusid.ForeColor = System.Drawing.Color.Black
        Me.Tcusid.Location = New System.Drawing.Point(76, 131)
        Me.Tcusid.Name = "Tcusid"
        Me.Tcusid.Size = New System.Drawing.Size(47, 23)
        Me.Tcusid.TabIndex = 9
        Me.Tcusid.Text = "00000"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(30, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "วันที่ :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lsaledate
        '
        Me.Lsaledate.BackColor = System.Drawing.Color.White
        Me.Lsaledate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lsaledate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsaledate.Location = New System.Drawing.Point(76, 66)
        Me.Lsaledate.Name = "Lsaledate"
        Me.Lsaledate.Size = New System.Drawing.Size(159, 22)
        Me.Lsaledate.TabIndex = 36
        Me.Lsaledate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Psale_no
        '
        Me.Psale_no.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Psale_no.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Psale_no.Controls.Add(Me.Label21)
        Me.Psale_no.Controls.Add(Me.Cref)
        Me.Psale_no.Controls.Add(Me.Bclose_Psale_no)
        Me.Psale_no.Controls.Add(Me.Bkeyword_no)
        Me.Psale_no.Controls.Add(Me.Label19)
        Me.Psale_no.Controls.Add(Me.Label18)
        Me.Psale_no.Controls.Add(Me.Tkeyword_no)
        Me.Psale_no.Location = New System.Drawing.Point(732, 107)
        Me.Psale_no.Name = "Psale_no"
        Me.Psale_no.Size = New System.Drawing.Size(283, 203)
        Me.Psale_no.TabIndex = 241
        Me.Psale_no.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(28, 131)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 16)
        Me.Label21.TabIndex = 212
        Me.Label21.Text = "เป็นเลขที่อ้างอิงในใบเสร็จรับเงิน"
        '
        'Cref
        '
        Me.Cref.AutoSize = True
        Me.Cref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Cref.Location = New System.Drawing.Point(10, 113)
        Me.Cref.Name = "Cref"
        Me.Cref.Size = New System.Drawing.Size(197, 20)
        Me.Cref.TabIndex = 211
        Me.Cref.Text = "ใช้เลขที่ส่งของจากรายการขายนี้"
        Me.Cref.UseVisualStyleBackColor = True
        '
        'Bclose_Psale_no
        '
        Me.Bclose_Psale_no.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Bclose_Psale_no.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Bclose_Psale_no.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bclose_Psale_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose_Psale_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_Psale_no.ForeColor = System.Drawing.Color.White
        Me.Bclose_Psale_no.Image = My.Resources.Resources.closepanel
        Me.Bclose_Psale_no.Location = New System.Drawing.Point(238, 0)
        Me.Bclose_Psale_no.Name = "Bclose_Psale_no"
        Me.Bclose_Psale_no.Size = New System.Drawing.Size(42, 25)
        Me.Bclose_Psale_no.TabIndex = 210
        Me.Bclose_Psale_no.UseVisualStyleBackColor = False
        '
        'Bkeyword_no
        '
        Me.Bkeyword_no.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Bkeyword_no.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bkeyword_no.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bkeyword_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bkeyword_no.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bkeyword_no.Location = New System.Drawing.Point(211, 163)
        Me.Bkeyword_no.Name = "Bkeyword_no"
        Me.Bkeyword_no.Size = New System.Drawing.Size(61, 28)
        Me.Bkeyword_no.TabIndex = 7
        Me.Bkeyword_no.Text = "ค้นหา"
        Me.Bkeyword_no.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(281, 24)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = " ค้นหาข้อมูลการขาย"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 73)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 16)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "เลขที่การขาย"
        '
        'Tkeyword_no
        '
        Me.Tkeyword_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tkeyword_no.Location = New System.Drawing.Point(112, 65)
        Me.Tkeyword_no.Name = "Tkeyword_no"
        Me.Tkeyword_no.Size = New System.Drawing.Size(136, 23)
        Me.Tkeyword_no.TabIndex = 4
        '
        'PrnDoc3_1
        '
        '
        'PrnPreview3_1
        '
        Me.PrnPreview3_1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreview3_1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreview3_1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreview3_1.Document = Me.PrnDoc3_1
        Me.PrnPreview3_1.Enabled = True
        Me.PrnPreview3_1.Icon = CType(resources.GetObject("PrnPreview3_1.Icon"), System.Drawing.Icon)
        Me.PrnPreview3_1.Name = "PrnPreview"
        Me.PrnPreview3_1.ShowIcon = False
        Me.PrnPreview3_1.Visible = False
        '
        'PrnDlg3_1
        '
        Me.PrnDlg3_1.UseEXDialog = True
        '
        'PrnDoc_full
        '
        '
        'PrnPreview_full
        '
        Me.PrnPreview_full.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreview_full.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreview_full.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreview_full.Document = Me.PrnDoc_full
        Me.PrnPreview_full.Enabled = True
        Me.PrnPreview_full.Icon = CType(resources.GetObject("PrnPreview_full.Icon"), System.Drawing.Icon)
        Me.PrnPreview_full.Name = "PrnPreview"
        Me.PrnPreview_full.ShowIcon = False
        Me.PrnPreview_full.Visible = False
        '
        'PrnDlg_full
        '
        Me.PrnDlg_full.UseEXDialog = True
        '
        'PrnDoc_Vat_And_Bill
        '
        '
        'PrnPreview_Vat_And_Bill
        '
        Me.PrnPreview_Vat_And_Bill.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreview_Vat_And_Bill.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreview_Vat_And_Bill.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreview_Vat_And_Bill.Document = Me.PrnDoc_Vat_And_Bill
        Me.PrnPreview_Vat_And_Bill.Enabled = True
        Me.PrnPreview_Vat_And_Bill.Icon = CType(resources.GetObject("PrnPreview_Vat_And_Bill.Icon"), System.Drawing.Icon)
        Me.PrnPreview_Vat_And_Bill.Name = "PrnPreview"
        Me.PrnPreview_Vat_And_Bill.ShowIcon = False
        Me.PrnPreview_Vat_And_Bill.Visible = False
        '
        'PrnDlg_Vat_And_Bill
        '
        Me.PrnDlg_Vat_And_Bill.UseEXDialog = True
        '
        'TS_pro_out2
        '
        Me.TS_pro_out2.Image = My.Resources.Resources.full_basket_32
        Me.TS_pro_out2.Name = "TS_pro_out2"
        Me.TS_pro_out2.Size = New System.Drawing.Size(246, 22)
        Me.TS_pro_out2.Text = "รายการขายสินค้า(2)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(1018, 709)
        Me.Controls.Add(Me.ssmyminimart)
        Me.Controls.Add(Me.TS_main)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvsale2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "quasaTo V 3.3  [ระบบการขายสินค้า]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.CMS_del.ResumeLayout(False)
        CType(Me.dgvsale2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ssmyminimart.ResumeLayout(False)
        Me.ssmyminimart.PerformLayout()
        Me.TS_main.ResumeLayout(False)
        Me.TS_main.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Pcusmember.ResumeLayout(False)
        Me.Pcusmember.PerformLayout()
        CType(Me.dgvcusmember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Pshowgroup.ResumeLayout(False)
        Me.Pshowgroup.PerformLayout()
        CType(Me.dgvgrppro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvsearchproduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvsale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Psale_no.ResumeLayout(False)
        Me.Psale_no.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
