<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportSale2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportSale2))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtp_begin = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtp_end = New System.Windows.Forms.DateTimePicker
        Me.Rall = New System.Windows.Forms.RadioButton
        Me.Rname = New System.Windows.Forms.RadioButton
        Me.Tcusid = New System.Windows.Forms.TextBox
        Me.Tcusname = New System.Windows.Forms.TextBox
        Me.Bcusmember = New System.Windows.Forms.Button
        Me.Bprocess_report = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Tkeywordcus = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.BclosePcusmember = New System.Windows.Forms.Button
        Me.dgvcusmember = New System.Windows.Forms.DataGridView
        Me.Pcusmember = New System.Windows.Forms.Panel
        Me.dgvreportsale = New System.Windows.Forms.DataGridView
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Lqty = New System.Windows.Forms.Label
        Me.Lsale = New System.Windows.Forms.Label
        Me.Lcost = New System.Windows.Forms.Label
        Me.Lprofit = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Lqty1 = New System.Windows.Forms.Label
        Me.Lsale1 = New System.Windows.Forms.Label
        Me.Lcost1 = New System.Windows.Forms.Label
        Me.Lprofit1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Lqty2 = New System.Windows.Forms.Label
        Me.Lsale2 = New System.Windows.Forms.Label
        Me.Lcost2 = New System.Windows.Forms.Label
        Me.Lprofit2 = New System.Windows.Forms.Label
        Me.Bprint = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ssmyminimart = New System.Windows.Forms.StatusStrip
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1.SuspendLayout()
        CType(Me.dgvcusmember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pcusmember.SuspendLayout()
        CType(Me.dgvreportsale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ssmyminimart.SuspendLayout()
        Me.SuspendLayout()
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
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(165, 47)
        Me.ToolStripLabel1.Text = "รายการขายสินค้า"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "วันที่ขาย"
        '
        'dtp_begin
        '
        Me.dtp_begin.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_begin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_begin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_begin.Location = New System.Drawing.Point(73, 64)
        Me.dtp_begin.Name = "dtp_begin"
        Me.dtp_begin.Size = New System.Drawing.Size(109, 23)
        Me.dtp_begin.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(186, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "ถึง"
        '
        'dtp_end
        '
        Me.dtp_end.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_end.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_end.Location = New System.Drawing.Point(210, 64)
        Me.dtp_end.Name = "dtp_end"
        Me.dtp_end.Size = New System.Drawing.Size(109, 23)
        Me.dtp_end.TabIndex = 4
        '
        'Rall
        '
        Me.Rall.AutoSize = True
        Me.Rall.BackColor = System.Drawing.Color.Transparent
        Me.Rall.Checked = True
        Me.Rall.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rall.Location = New System.Drawing.Point(330, 66)
        Me.Rall.Name = "Rall"
        Me.Rall.Size = New System.Drawing.Size(104, 20)
        Me.Rall.TabIndex = 5
        Me.Rall.TabStop = True
        Me.Rall.Text = "ลูกค้าทั้งหมด"
        Me.Rall.UseVisualStyleBackColor = False
        '
        'Rname
        '
        Me.Rname.AutoSize = True
        Me.Rname.BackColor = System.Drawing.Color.Transparent
        Me.Rname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rname.Location = New System.Drawing.Point(442, 66)
        Me.Rname.Name = "Rname"
        Me.Rname.Size = New System.Drawing.Size(72, 20)
        Me.Rname.TabIndex = 6
        Me.Rname.Text = "ชื่อลูกค้า"
        Me.Rname.UseVisualStyleBackColor = False
        '
        'Tcusid
        '
        Me.Tcusid.BackColor = System.Drawing.Color.White
        Me.Tcusid.Enabled = False
        Me.Tcusid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcusid.Location = New System.Drawing.Point(518, 64)
        Me.Tcusid.Name = "Tcusid"
        Me.Tcusid.Size = New System.Drawing.Size(60, 23)
        Me.Tcusid.TabIndex = 7
        Me.Tcusid.Text = "00000"
        '
        'Tcusname
        '
        Me.Tcusname.BackColor = System.Drawing.Color.White
        Me.Tcusname.Enabled = False
        Me.Tcusname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcusname.Location = New System.Drawing.Point(581, 64)
        Me.Tcusname.Name = "Tcusname"
        Me.Tcusname.Size = New System.Drawing.Size(220, 23)
        Me.Tcusname.TabIndex = 8
        Me.Tcusname.Text = ""
        '
        'Bcusmember
        '
        Me.Bcusmember.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcusmember.ForeColor = System.Drawing.Color.Black
        Me.Bcusmember.Image = My.Resources.Resources.search
        Me.Bcusmember.Location = New System.Drawing.Point(804, 60)
        Me.Bcusmember.Name = "Bcusmember"
        Me.Bcusmember.Size = New System.Drawing.Size(74, 30)
        Me.Bcusmember.TabIndex = 9
        Me.Bcusmember.Text = "รายชื่อ"
        Me.Bcusmember.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcusmember.UseVisualStyleBackColor = True
        '
        'Bprocess_report
        '
        Me.Bprocess_report.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprocess_report.ForeColor = System.Drawing.Color.Black
        Me.Bprocess_report.Location = New System.Drawing.Point(950, 60)
        Me.Bprocess_report.Name = "Bprocess_report"
        Me.Bprocess_report.Size = New System.Drawing.Size(70, 30)
        Me.Bprocess_report.TabIndex = 10
        Me.Bprocess_report.Text = "ค้นหา"
        Me.Bprocess_report.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "ค้นหาลูกค้า"
        '
        'Tkeywordcus
        '
        Me.Tkeywordcus.BackColor = System.Drawing.Color.White
        Me.Tkeywordcus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tkeywordcus.Location = New System.Drawing.Point(78, 5)
        Me.Tkeywordcus.Name = "Tkeywordcus"
        Me.Tkeywordcus.Size = New System.Drawing.Size(193, 23)
        Me.Tkeywordcus.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(275, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 16)
        Me.Label6.TabIndex = 13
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
        Me.BclosePcusmember.TabIndex = 14
        Me.BclosePcusmember.UseVisualStyleBackColor = False
        '
        'dgvcusmember
        '
        Me.dgvcusmember.AllowUserToAddRows = False
        Me.dgvcusmember.AllowUserToDeleteRows = False
        Me.dgvcusmember.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvcusmember.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvcusmember.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvcusmember.BackgroundColor = System.Drawing.Color.White
        Me.dgvcusmember.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvcusmember.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvcusmember.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvcusmember.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvcusmember.EnableHeadersVisualStyles = False
        Me.dgvcusmember.Location = New System.Drawing.Point(0, 33)
        Me.dgvcusmember.Name = "dgvcusmember"
        Me.dgvcusmember.ReadOnly = True
        Me.dgvcusmember.RowHeadersVisible = False
        Me.dgvcusmember.RowTemplate.Height = 28
        Me.dgvcusmember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvcusmember.Size = New System.Drawing.Size(508, 234)
        Me.dgvcusmember.TabIndex = 15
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
        Me.Pcusmember.Location = New System.Drawing.Point(370, 90)
        Me.Pcusmember.Name = "Pcusmember"
        Me.Pcusmember.Size = New System.Drawing.Size(510, 269)
        Me.Pcusmember.TabIndex = 16
        Me.Pcusmember.Visible = False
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
        Me.dgvreportsale.RowTemplate.Height = 28
        Me.dgvreportsale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvreportsale.Size = New System.Drawing.Size(1026, 368)
        Me.dgvreportsale.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(600, 470)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 20)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "จำนวนบิล"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(700, 470)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 20)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "ยอดขาย"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(820, 470)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 20)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "ต้นทุน"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(940, 470)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 20)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "กำไร"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(470, 490)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 20)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "ชำระเงินแล้ว"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lqty
        '
        Me.Lqty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lqty.BackColor = System.Drawing.Color.Transparent
        Me.Lqty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lqty.Location = New System.Drawing.Point(600, 490)
        Me.Lqty.Name = "Lqty"
        Me.Lqty.Size = New System.Drawing.Size(95, 20)
        Me.Lqty.TabIndex = 23
        Me.Lqty.Text = "0"
        Me.Lqty.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lsale
        '
        Me.Lsale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lsale.BackColor = System.Drawing.Color.Transparent
        Me.Lsale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsale.Location = New System.Drawing.Point(700, 490)
        Me.Lsale.Name = "Lsale"
        Me.Lsale.Size = New System.Drawing.Size(115, 20)
        Me.Lsale.TabIndex = 24
        Me.Lsale.Text = "0.00"
        Me.Lsale.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lcost
        '
        Me.Lcost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lcost.BackColor = System.Drawing.Color.Transparent
        Me.Lcost.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lcost.Location = New System.Drawing.Point(820, 490)
        Me.Lcost.Name = "Lcost"
        Me.Lcost.Size = New System.Drawing.Size(115, 20)
        Me.Lcost.TabIndex = 25
        Me.Lcost.Text = "0.00"
        Me.Lcost.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lprofit
        '
        Me.Lprofit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lprofit.BackColor = System.Drawing.Color.Transparent
        Me.Lprofit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lprofit.Location = New System.Drawing.Point(940, 490)
        Me.Lprofit.Name = "Lprofit"
        Me.Lprofit.Size = New System.Drawing.Size(80, 20)
        Me.Lprofit.TabIndex = 26
        Me.Lprofit.Text = "0.00"
        Me.Lprofit.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(470, 510)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 20)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "ยังไม่ชำระเงิน"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lqty1
        '
        Me.Lqty1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lqty1.BackColor = System.Drawing.Color.Transparent
        Me.Lqty1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lqty1.Location = New System.Drawing.Point(600, 510)
        Me.Lqty1.Name = "Lqty1"
        Me.Lqty1.Size = New System.Drawing.Size(95, 20)
        Me.Lqty1.TabIndex = 28
        Me.Lqty1.Text = "0"
        Me.Lqty1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lsale1
        '
        Me.Lsale1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lsale1.BackColor = System.Drawing.Color.Transparent
        Me.Lsale1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsale1.Location = New System.Drawing.Point(700, 510)
        Me.Lsale1.Name = "Lsale1"
        Me.Lsale1.Size = New System.Drawing.Size(115, 20)
        Me.Lsale1.TabIndex = 29
        Me.Lsale1.Text = "0.00"
        Me.Lsale1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lcost1
        '
        Me.Lcost1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lcost1.BackColor = System.Drawing.Color.Transparent
        Me.Lcost1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lcost1.Location = New System.Drawing.Point(820, 510)
        Me.Lcost1.Name = "Lcost1"
        Me.Lcost1.Size = New System.Drawing.Size(115, 20)
        Me.Lcost1.TabIndex = 30
        Me.Lcost1.Text = "0.00"
        Me.Lcost1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lprofit1
        '
        Me.Lprofit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lprofit1.BackColor = System.Drawing.Color.Transparent
        Me.Lprofit1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lprofit1.Location = New System.Drawing.Point(940, 510)
        Me.Lprofit1.Name = "Lprofit1"
        Me.Lprofit1.Size = New System.Drawing.Size(80, 20)
        Me.Lprofit1.TabIndex = 31
        Me.Lprofit1.Text = "0.00"
        Me.Lprofit1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(470, 530)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 20)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "รวมทั้งหมด"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lqty2
        '
        Me.Lqty2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lqty2.BackColor = System.Drawing.Color.Transparent
        Me.Lqty2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lqty2.Location = New System.Drawing.Point(600, 530)
        Me.Lqty2.Name = "Lqty2"
        Me.Lqty2.Size = New System.Drawing.Size(95, 20)
        Me.Lqty2.TabIndex = 33
        Me.Lqty2.Text = "0"
        Me.Lqty2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lsale2
        '
        Me.Lsale2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lsale2.BackColor = System.Drawing.Color.Transparent
        Me.Lsale2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsale2.Location = New System.Drawing.Point(700, 530)
        Me.Lsale2.Name = "Lsale2"
        Me.Lsale2.Size = New System.Drawing.Size(115, 20)
        Me.Lsale2.TabIndex = 34
        Me.Lsale2.Text = "0.00"
        Me.Lsale2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lcost2
        '
        Me.Lcost2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lcost2.BackColor = System.Drawing.Color.Transparent
        Me.Lcost2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lcost2.Location = New System.Drawing.Point(820, 530)
        Me.Lcost2.Name = "Lcost2"
        Me.Lcost2.Size = New System.Drawing.Size(115, 20)
        Me.Lcost2.TabIndex = 35
        Me.Lcost2.Text = "0.00"
        Me.Lcost2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lprofit2
        '
        Me.Lprofit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lprofit2.BackColor = System.Drawing.Color.Transparent
        Me.Lprofit2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lprofit2.Location = New System.Drawing.Point(940, 530)
        Me.Lprofit2.Name = "Lprofit2"
        Me.Lprofit2.Size = New System.Drawing.Size(80, 20)
        Me.Lprofit2.TabIndex = 36
        Me.Lprofit2.Text = "0.00"
        Me.Lprofit2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Bprint
        '
        Me.Bprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint.ForeColor = System.Drawing.Color.Black
        Me.Bprint.Location = New System.Drawing.Point(0, 548)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(175, 30)
        Me.Bprint.TabIndex = 37
        Me.Bprint.Text = "พิมพ์รายงานการขาย"
        Me.Bprint.UseVisualStyleBackColor = True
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
        Me.ssmyminimart.TabIndex = 38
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
        'frmReportSale2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bgmain
        Me.ClientSize = New System.Drawing.Size(1026, 602)
        Me.Controls.Add(Me.ssmyminimart)
        Me.Controls.Add(Me.Bprint)
        Me.Controls.Add(Me.Lprofit2)
        Me.Controls.Add(Me.Lcost2)
        Me.Controls.Add(Me.Lsale2)
        Me.Controls.Add(Me.Lqty2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Lprofit1)
        Me.Controls.Add(Me.Lcost1)
        Me.Controls.Add(Me.Lsale1)
        Me.Controls.Add(Me.Lqty1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Lprofit)
        Me.Controls.Add(Me.Lcost)
        Me.Controls.Add(Me.Lsale)
        Me.Controls.Add(Me.Lqty)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvreportsale)
        Me.Controls.Add(Me.Pcusmember)
        Me.Controls.Add(Me.Bprocess_report)
        Me.Controls.Add(Me.Bcusmember)
        Me.Controls.Add(Me.Tcusname)
        Me.Controls.Add(Me.Tcusid)
        Me.Controls.Add(Me.Rname)
        Me.Controls.Add(Me.Rall)
        Me.Controls.Add(Me.dtp_end)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtp_begin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmReportSale2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายการขายสินค้า"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.dgvcusmember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pcusmember.ResumeLayout(False)
        Me.Pcusmember.PerformLayout()
        CType(Me.dgvreportsale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ssmyminimart.ResumeLayout(False)
        Me.ssmyminimart.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtp_begin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtp_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents Rall As System.Windows.Forms.RadioButton
    Friend WithEvents Rname As System.Windows.Forms.RadioButton
    Friend WithEvents Tcusid As System.Windows.Forms.TextBox
    Friend WithEvents Tcusname As System.Windows.Forms.TextBox
    Friend WithEvents Bcusmember As System.Windows.Forms.Button
    Friend WithEvents Bprocess_report As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tkeywordcus As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BclosePcusmember As System.Windows.Forms.Button
    Friend WithEvents dgvcusmember As System.Windows.Forms.DataGridView
    Friend WithEvents Pcusmember As System.Windows.Forms.Panel
    Friend WithEvents dgvreportsale As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Lqty As System.Windows.Forms.Label
    Friend WithEvents Lsale As System.Windows.Forms.Label
    Friend WithEvents Lcost As System.Windows.Forms.Label
    Friend WithEvents Lprofit As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Lqty1 As System.Windows.Forms.Label
    Friend WithEvents Lsale1 As System.Windows.Forms.Label
    Friend WithEvents Lcost1 As System.Windows.Forms.Label
    Friend WithEvents Lprofit1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Lqty2 As System.Windows.Forms.Label
    Friend WithEvents Lsale2 As System.Windows.Forms.Label
    Friend WithEvents Lcost2 As System.Windows.Forms.Label
    Friend WithEvents Lprofit2 As System.Windows.Forms.Label
    Friend WithEvents Bprint As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ssmyminimart As System.Windows.Forms.StatusStrip
    Friend WithEvents sslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbluser1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime1 As System.Windows.Forms.ToolStripStatusLabel
End Class
