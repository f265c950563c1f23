<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPay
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPay))
        Me.Pcusmember = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.BclosePcusmember = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Tkeywordcus = New System.Windows.Forms.TextBox
        Me.dgvcusmember = New System.Windows.Forms.DataGridView
        Me.Tcusid = New System.Windows.Forms.TextBox
        Me.Tcusname = New System.Windows.Forms.TextBox
        Me.Bcusmember = New System.Windows.Forms.Button
        Me.dgvreportsale = New System.Windows.Forms.DataGridView
        Me.CMS_cash = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_INV = New System.Windows.Forms.ToolStripMenuItem
        Me.CMS_cashnow = New System.Windows.Forms.ToolStripMenuItem
        Me.Bprocess_report = New System.Windows.Forms.Button
        Me.Trun_id = New System.Windows.Forms.TextBox
        Me.Rrun_id = New System.Windows.Forms.RadioButton
        Me.Rname = New System.Windows.Forms.RadioButton
        Me.Bprocess_report_all = New System.Windows.Forms.Button
        Me.Lsum = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ssmyminimart = New System.Windows.Forms.StatusStrip
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PrnPreviewINV = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDocINV = New System.Drawing.Printing.PrintDocument
        Me.PrnDlgINV = New System.Windows.Forms.PrintDialog
        Me.Label9 = New System.Windows.Forms.Label
        Me.dtp_end = New System.Windows.Forms.DateTimePicker
        Me.dtp_begin = New System.Windows.Forms.DateTimePicker
        Me.Rdate = New System.Windows.Forms.RadioButton
        Me.Bprint = New System.Windows.Forms.Button
        Me.Pcusmember.SuspendLayout()
        CType(Me.dgvcusmember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvreportsale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_cash.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ssmyminimart.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Pcusmember.Location = New System.Drawing.Point(73, 87)
        Me.Pcusmember.Name = "Pcusmember"
        Me.Pcusmember.Size = New System.Drawing.Size(510, 269)
        Me.Pcusmember.TabIndex = 39
        Me.Pcusmember.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(275, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "รหัสลูกค้า / ชื่อ-สกุล / ร้านค้า"
        '
        'BclosePcusmember
        '
        Me.BclosePcusmember.BackColor = System.Drawing.Color.DarkGray
        Me.BclosePcusmember.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.BclosePcusmember.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePcusmember.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePcusmember.ForeColor = System.Drawing.Color.White
        Me.BclosePcusmember.Image = My.Resources.Resources.closepanel
        Me.BclosePcusmember.Location = New System.Drawing.Point(463, 0)
        Me.BclosePcusmember.Name = "BclosePcusmember"
        Me.BclosePcusmember.Size = New System.Drawing.Size(45, 25)
        Me.BclosePcusmember.TabIndex = 4
        Me.BclosePcusmember.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "ค้นหาลูกค้า"
        '
        'Tkeywordcus
        '
        Me.Tkeywordcus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tkeywordcus.Location = New System.Drawing.Point(78, 5)
        Me.Tkeywordcus.Name = "Tkeywordcus"
        Me.Tkeywordcus.Size = New System.Drawing.Size(193, 23)
        Me.Tkeywordcus.TabIndex = 2
        '
        'dgvcusmember
        '
        Me.dgvcusmember.AllowUserToAddRows = False
        Me.dgvcusmember.AllowUserToDeleteRows = False
        Me.dgvcusmember.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvcusmember.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvcusmember.BackgroundColor = System.Drawing.Color.White
        Me.dgvcusmember.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvcusmember.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvcusmember.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvcusmember.EnableHeadersVisualStyles = False
        Me.dgvcusmember.GridColor = System.Drawing.SystemColors.ControlLight
        Me.dgvcusmember.Location = New System.Drawing.Point(0, 33)
        Me.dgvcusmember.Name = "dgvcusmember"
        Me.dgvcusmember.ReadOnly = True
        Me.dgvcusmember.RowHeadersVisible = False
        Me.dgvcusmember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvcusmember.Size = New System.Drawing.Size(508, 234)
        Me.dgvcusmember.TabIndex = 0
        '
        'Tcusid
        '
        Me.Tcusid.BackColor = System.Drawing.Color.White
        Me.Tcusid.Enabled = False
        Me.Tcusid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcusid.ForeColor = System.Drawing.Color.Black
        Me.Tcusid.Location = New System.Drawing.Point(73, 64)
        Me.Tcusid.Name = "Tcusid"
        Me.Tcusid.Size = New System.Drawing.Size(67, 22)
        Me.Tcusid.TabIndex = 215
        Me.Tcusid.Text = "00000"
        '
        'Tcusname
        '
        Me.Tcusname.BackColor = System.Drawing.Color.White
        Me.Tcusname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcusname.Location = New System.Drawing.Point(73, 64)
        Me.Tcusname.Name = "Tcusname"
        Me.Tcusname.Size = New System.Drawing.Size(208, 23)
        Me.Tcusname.TabIndex = 217
        Me.Tcusname.Text = "ลูกค้าทั่วไป"
        '
        'Bcusmember
        '
        Me.Bcusmember.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcusmember.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcusmember.ForeColor = System.Drawing.Color.Black
        Me.Bcusmember.Image = My.Resources.Resources.search
        Me.Bcusmember.Location = New System.Drawing.Point(280, 63)
        Me.Bcusmember.Name = "Bcusmember"
        Me.Bcusmember.Size = New System.Drawing.Size(74, 25)
        Me.Bcusmember.TabIndex = 216
        Me.Bcusmember.Text = "รายชื่อ"
        Me.Bcusmember.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcusmember.UseVisualStyleBackColor = True
        '
        'dgvreportsale
        '
        Me.dgvreportsale.AllowUserToAddRows = False
        Me.dgvreportsale.AllowUserToDeleteRows = False
        Me.dgvreportsale.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvreportsale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvreportsale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvreportsale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvreportsale.BackgroundColor = System.Drawing.Color.White
        Me.dgvreportsale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvreportsale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvreportsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvreportsale.ContextMenuStrip = Me.CMS_cash
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvreportsale.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvreportsale.EnableHeadersVisualStyles = False
        Me.dgvreportsale.Location = New System.Drawing.Point(0, 97)
        Me.dgvreportsale.Name = "dgvreportsale"
        Me.dgvreportsale.ReadOnly = True
        Me.dgvreportsale.RowHeadersVisible = False
        Me.dgvreportsale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvreportsale.Size = New System.Drawing.Size(1026, 452)
        Me.dgvreportsale.TabIndex = 218
        '
        'CMS_cash
        '
        Me.CMS_cash.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_INV, Me.CMS_cashnow})
        Me.CMS_cash.Name = "CMS_del"
        Me.CMS_cash.Size = New System.Drawing.Size(292, 48)
        '
        'CMS_INV
        '
        Me.CMS_INV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_INV.ForeColor = System.Drawing.Color.Black
        Me.CMS_INV.Image = My.Resources.Resources.print_32
        Me.CMS_INV.Name = "CMS_INV"
        Me.CMS_INV.Size = New System.Drawing.Size(291, 22)
        Me.CMS_INV.Text = "พิมพ์ใบแจ้งหนี้"
        '
        'CMS_cashnow
        '
        Me.CMS_cashnow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_cashnow.ForeColor = System.Drawing.Color.Black
        Me.CMS_cashnow.Image = My.Resources.Resources.money2
        Me.CMS_cashnow.Name = "CMS_cashnow"
        Me.CMS_cashnow.Size = New System.Drawing.Size(291, 22)
        Me.CMS_cashnow.Text = "เปลี่ยนสถานะเป็นชำระเงิน เลขที่การขาย:"
        '
        'Bprocess_report
        '
        Me.Bprocess_report.FlatAppearance.BorderSize = 0
        Me.Bprocess_report.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprocess_report.ForeColor = System.Drawing.Color.Black
        Me.Bprocess_report.Location = New System.Drawing.Point(963, 63)
        Me.Bprocess_report.Name = "Bprocess_report"
        Me.Bprocess_report.Size = New System.Drawing.Size(63, 25)
        Me.Bprocess_report.TabIndex = 235
        Me.Bprocess_report.Text = "ค้นหา"
        Me.Bprocess_report.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprocess_report.UseVisualStyleBackColor = True
        '
        'Trun_id
        '
        Me.Trun_id.BackColor = System.Drawing.Color.White
        Me.Trun_id.Enabled = False
        Me.Trun_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Trun_id.Location = New System.Drawing.Point(473, 64)
        Me.Trun_id.Name = "Trun_id"
        Me.Trun_id.Size = New System.Drawing.Size(119, 23)
        Me.Trun_id.TabIndex = 236
        '
        'Rrun_id
        '
        Me.Rrun_id.AutoSize = True
        Me.Rrun_id.BackColor = System.Drawing.Color.Transparent
        Me.Rrun_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rrun_id.Location = New System.Drawing.Point(374, 68)
        Me.Rrun_id.Name = "Rrun_id"
        Me.Rrun_id.Size = New System.Drawing.Size(97, 20)
        Me.Rrun_id.TabIndex = 237
        Me.Rrun_id.Text = "เลขที่การขาย"
        Me.Rrun_id.UseVisualStyleBackColor = False
        '
        'Rname
        '
        Me.Rname.AutoSize = True
        Me.Rname.BackColor = System.Drawing.Color.Transparent
        Me.Rname.Checked = True
        Me.Rname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rname.Location = New System.Drawing.Point(2, 68)
        Me.Rname.Name = "Rname"
        Me.Rname.Size = New System.Drawing.Size(72, 20)
        Me.Rname.TabIndex = 238
        Me.Rname.TabStop = True
        Me.Rname.Text = "ชื่อลูกค้า"
        Me.Rname.UseVisualStyleBackColor = False
        '
        'Bprocess_report_all
        '
        Me.Bprocess_report_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprocess_report_all.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprocess_report_all.ForeColor = System.Drawing.Color.Black
        Me.Bprocess_report_all.Location = New System.Drawing.Point(-1, 552)
        Me.Bprocess_report_all.Name = "Bprocess_report_all"
        Me.Bprocess_report_all.Size = New System.Drawing.Size(129, 25)
        Me.Bprocess_report_all.TabIndex = 240
        Me.Bprocess_report_all.Text = "แสดงทั้งหมด"
        Me.Bprocess_report_all.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprocess_report_all.UseVisualStyleBackColor = True
        '
        'Lsum
        '
        Me.Lsum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lsum.BackColor = System.Drawing.Color.Transparent
        Me.Lsum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Lsum.Location = New System.Drawing.Point(856, 552)
        Me.Lsum.Name = "Lsum"
        Me.Lsum.Size = New System.Drawing.Size(121, 24)
        Me.Lsum.TabIndex = 241
        Me.Lsum.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(701, 552)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 24)
        Me.Label1.TabIndex = 242
        Me.Label1.Text = "ยอดค้างชำระทั้งสิ้น"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(983, 552)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 24)
        Me.Label2.TabIndex = 243
        Me.Label2.Text = "บาท"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.bgmenu
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1026, 50)
        Me.ToolStrip1.TabIndex = 244
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(165, 47)
        Me.ToolStripLabel1.Text = "ลูกค้าค้างชำระเงิน"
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
        Me.ssmyminimart.Location = New System.Drawing.Point(0, 580)
        Me.ssmyminimart.Name = "ssmyminimart"
        Me.ssmyminimart.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssmyminimart.Size = New System.Drawing.Size(1026, 22)
        Me.ssmyminimart.TabIndex = 246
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
        'PrnDlgINV
        '
        Me.PrnDlgINV.UseEXDialog = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(827, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 16)
        Me.Label9.TabIndex = 278
        Me.Label9.Text = "ถึง"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtp_end
        '
        Me.dtp_end.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_end.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_end.Location = New System.Drawing.Point(852, 64)
        Me.dtp_end.Name = "dtp_end"
        Me.dtp_end.Size = New System.Drawing.Size(109, 23)
        Me.dtp_end.TabIndex = 276
        '
        'dtp_begin
        '
        Me.dtp_begin.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_begin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_begin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_begin.Location = New System.Drawing.Point(714, 64)
        Me.dtp_begin.Name = "dtp_begin"
        Me.dtp_begin.Size = New System.Drawing.Size(109, 23)
        Me.dtp_begin.TabIndex = 275
        '
        'Rdate
        '
        Me.Rdate.AutoSize = True
        Me.Rdate.BackColor = System.Drawing.Color.Transparent
        Me.Rdate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rdate.Location = New System.Drawing.Point(608, 68)
        Me.Rdate.Name = "Rdate"
        Me.Rdate.Size = New System.Drawing.Size(104, 20)
        Me.Rdate.TabIndex = 279
        Me.Rdate.Text = "ถึงกำหนดชำระ"
        Me.Rdate.UseVisualStyleBackColor = False
        '
        'Bprint
        '
        Me.Bprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint.Location = New System.Drawing.Point(134, 552)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(175, 25)
        Me.Bprint.TabIndex = 280
        Me.Bprint.Text = "พิมพ์รายงานลูกค้าค้างชำระ"
        Me.Bprint.UseVisualStyleBackColor = True
        '
        'frmPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bgmain
        Me.ClientSize = New System.Drawing.Size(1026, 602)
        Me.Controls.Add(Me.Bprint)
        Me.Controls.Add(Me.Rdate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtp_end)
        Me.Controls.Add(Me.dtp_begin)
        Me.Controls.Add(Me.Pcusmember)
        Me.Controls.Add(Me.ssmyminimart)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Tcusname)
        Me.Controls.Add(Me.Bprocess_report_all)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lsum)
        Me.Controls.Add(Me.Rname)
        Me.Controls.Add(Me.Rrun_id)
        Me.Controls.Add(Me.Trun_id)
        Me.Controls.Add(Me.Tcusid)
        Me.Controls.Add(Me.Bcusmember)
        Me.Controls.Add(Me.dgvreportsale)
        Me.Controls.Add(Me.Bprocess_report)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ลูกค้าค้างชำระเงิน"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Pcusmember.ResumeLayout(False)
        Me.Pcusmember.PerformLayout()
        CType(Me.dgvcusmember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvreportsale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_cash.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ssmyminimart.ResumeLayout(False)
        Me.ssmyminimart.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pcusmember As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BclosePcusmember As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tkeywordcus As System.Windows.Forms.TextBox
    Friend WithEvents dgvcusmember As System.Windows.Forms.DataGridView
    Friend WithEvents Tcusid As System.Windows.Forms.TextBox
    Friend WithEvents Tcusname As System.Windows.Forms.TextBox
    Friend WithEvents Bcusmember As System.Windows.Forms.Button
    Friend WithEvents dgvreportsale As System.Windows.Forms.DataGridView
    Friend WithEvents Bprocess_report As System.Windows.Forms.Button
    Friend WithEvents Trun_id As System.Windows.Forms.TextBox
    Friend WithEvents Rrun_id As System.Windows.Forms.RadioButton
    Friend WithEvents Rname As System.Windows.Forms.RadioButton
    Friend WithEvents Bprocess_report_all As System.Windows.Forms.Button
    Friend WithEvents Lsum As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CMS_cash As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_cashnow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ssmyminimart As System.Windows.Forms.StatusStrip
    Friend WithEvents sslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbluser1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PrnPreviewINV As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDocINV As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnDlgINV As System.Windows.Forms.PrintDialog
    Friend WithEvents CMS_INV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtp_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_begin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Rdate As System.Windows.Forms.RadioButton
    Friend WithEvents Bprint As System.Windows.Forms.Button
End Class
