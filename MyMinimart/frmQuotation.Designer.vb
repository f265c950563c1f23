<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuotation
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuotation))
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgvquotation = New System.Windows.Forms.DataGridView
        Me.CMS_del = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_delproduct = New System.Windows.Forms.ToolStripMenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Tto = New System.Windows.Forms.TextBox
        Me.Tname = New System.Windows.Forms.TextBox
        Me.Tshopname = New System.Windows.Forms.TextBox
        Me.Tvatno = New System.Windows.Forms.TextBox
        Me.Tregis = New System.Windows.Forms.TextBox
        Me.Taddress = New System.Windows.Forms.TextBox
        Me.Ttel = New System.Windows.Forms.TextBox
        Me.Tlife = New System.Windows.Forms.TextBox
        Me.Tsubmit = New System.Windows.Forms.TextBox
        Me.Tsum_sale = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Tremark = New System.Windows.Forms.TextBox
        Me.Tsign = New System.Windows.Forms.TextBox
        Me.Tpos = New System.Windows.Forms.TextBox
        Me.TsumVat = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Tvat_Value = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TsumTotal = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.LThaiBaht = New System.Windows.Forms.Label
        Me.PrnDoc = New System.Drawing.Printing.PrintDocument
        Me.PrnPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.PrnDlg = New System.Windows.Forms.PrintDialog
        Me.Baddrow = New System.Windows.Forms.Button
        Me.Tadd1 = New System.Windows.Forms.TextBox
        Me.Tadd2 = New System.Windows.Forms.TextBox
        Me.Tadd3 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Tdate = New System.Windows.Forms.DateTimePicker
        Me.Tno = New System.Windows.Forms.TextBox
        Me.Bedit = New System.Windows.Forms.Button
        Me.Bdel = New System.Windows.Forms.Button
        Me.Badd = New System.Windows.Forms.Button
        Me.Bsearch = New System.Windows.Forms.Button
        Me.Bsave = New System.Windows.Forms.Button
        Me.Bprn = New System.Windows.Forms.Button
        Me.Bcancel = New System.Windows.Forms.Button
        Me.Psearch = New System.Windows.Forms.Panel
        Me.Lnodata = New System.Windows.Forms.Label
        Me.PBcancel = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.d1 = New System.Windows.Forms.DataGridView
        Me.dgvsearchproduct = New System.Windows.Forms.DataGridView
        Me.Pproduct = New System.Windows.Forms.Panel
        Me.BclosePproduct = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ssmyminimart = New System.Windows.Forms.StatusStrip
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Pquot_src = New System.Windows.Forms.Panel
        Me.Bclose_quot = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Rq2 = New System.Windows.Forms.RadioButton
        Me.Rq1 = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.dtp_end = New System.Windows.Forms.DateTimePicker
        Me.dtp_begin = New System.Windows.Forms.DateTimePicker
        Me.Bsearchquot = New System.Windows.Forms.Button
        Me.Tquot_src = New System.Windows.Forms.TextBox
        Me.dgvquot_src = New System.Windows.Forms.DataGridView
        Me.RVat_in = New System.Windows.Forms.RadioButton
        Me.RVat_out = New System.Windows.Forms.RadioButton
        Me.no = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.priceunit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pricesum = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgvquotation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_del.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Psearch.SuspendLayout()
        CType(Me.d1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvsearchproduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pproduct.SuspendLayout()
        Me.ssmyminimart.SuspendLayout()
        Me.Pquot_src.SuspendLayout()
        CType(Me.dgvquot_src, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvquotation
        '
        Me.dgvquotation.AllowUserToAddRows = False
        Me.dgvquotation.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dgvquotation.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvquotation.BackgroundColor = System.Drawing.Color.White
        Me.dgvquotation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSeaGreen
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvquotation.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvquotation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvquotation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.no, Me.des, Me.qty, Me.type, Me.priceunit, Me.pricesum})
        Me.dgvquotation.ContextMenuStrip = Me.CMS_del
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvquotation.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvquotation.EnableHeadersVisualStyles = False
        Me.dgvquotation.Location = New System.Drawing.Point(13, 270)
        Me.dgvquotation.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvquotation.MultiSelect = False
        Me.dgvquotation.Name = "dgvquotation"
        Me.dgvquotation.RowHeadersVisible = False
        Me.dgvquotation.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvquotation.Size = New System.Drawing.Size(865, 224)
        Me.dgvquotation.TabIndex = 1
        '
        'CMS_del
        '
        Me.CMS_del.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_delproduct})
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(122, 26)
        '
        'CMS_delproduct
        '
        Me.CMS_delproduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_delproduct.ForeColor = System.Drawing.Color.Maroon
        Me.CMS_delproduct.Image = My.Resources.Resources.box_delete
        Me.CMS_delproduct.Name = "CMS_delproduct"
        Me.CMS_delproduct.Size = New System.Drawing.Size(121, 22)
        Me.CMS_delproduct.Text = "ลบสินค้า"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(697, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "เลขที่"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(697, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "วันที่"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(21, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "เรียน"
        '
        'Tto
        '
        Me.Tto.BackColor = System.Drawing.Color.White
        Me.Tto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tto.Location = New System.Drawing.Point(70, 110)
        Me.Tto.MaxLength = 100
        Me.Tto.Name = "Tto"
        Me.Tto.Size = New System.Drawing.Size(274, 23)
        Me.Tto.TabIndex = 12
        '
        'Tname
        '
        Me.Tname.BackColor = System.Drawing.Color.White
        Me.Tname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tname.Location = New System.Drawing.Point(150, 147)
        Me.Tname.MaxLength = 50
        Me.Tname.Name = "Tname"
        Me.Tname.Size = New System.Drawing.Size(194, 23)
        Me.Tname.TabIndex = 14
        '
        'Tshopname
        '
        Me.Tshopname.BackColor = System.Drawing.Color.White
        Me.Tshopname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tshopname.Location = New System.Drawing.Point(428, 147)
        Me.Tshopname.MaxLength = 100
        Me.Tshopname.Name = "Tshopname"
        Me.Tshopname.Size = New System.Drawing.Size(249, 23)
        Me.Tshopname.TabIndex = 16
        '
        'Tvatno
        '
        Me.Tvatno.BackColor = System.Drawing.Color.White
        Me.Tvatno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tvatno.Location = New System.Drawing.Point(509, 176)
        Me.Tvatno.MaxLength = 25
        Me.Tvatno.Name = "Tvatno"
        Me.Tvatno.Size = New System.Drawing.Size(168, 23)
        Me.Tvatno.TabIndex = 20
        '
        'Tregis
        '
        Me.Tregis.BackColor = System.Drawing.Color.White
        Me.Tregis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tregis.Location = New System.Drawing.Point(150, 176)
        Me.Tregis.MaxLength = 25
        Me.Tregis.Name = "Tregis"
        Me.Tregis.Size = New System.Drawing.Size(194, 23)
        Me.Tregis.TabIndex = 18
        '
        'Taddress
        '
        Me.Taddress.BackColor = System.Drawing.Color.White
        Me.Taddress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Taddress.Location = New System.Drawing.Point(104, 205)
        Me.Taddress.MaxLength = 100
        Me.Taddress.Name = "Taddress"
        Me.Taddress.Size = New System.Drawing.Size(573, 23)
        Me.Taddress.TabIndex = 22
        '
        'Ttel
        '
        Me.Ttel.BackColor = System.Drawing.Color.White
        Me.Ttel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Ttel.Location = New System.Drawing.Point(104, 234)
        Me.Ttel.MaxLength = 30
        Me.Ttel.Name = "Ttel"
        Me.Ttel.Size = New System.Drawing.Size(139, 23)
        Me.Ttel.TabIndex = 24
        '
        'Tlife
        '
        Me.Tlife.BackColor = System.Drawing.Color.White
        Me.Tlife.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tlife.Location = New System.Drawing.Point(159, 566)
        Me.Tlife.Name = "Tlife"
        Me.Tlife.Size = New System.Drawing.Size(47, 23)
        Me.Tlife.TabIndex = 27
        '
        'Tsubmit
        '
        Me.Tsubmit.BackColor = System.Drawing.Color.White
        Me.Tsubmit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tsubmit.Location = New System.Drawing.Point(255, 593)
        Me.Tsubmit.Name = "Tsubmit"
        Me.Tsubmit.Size = New System.Drawing.Size(47, 23)
        Me.Tsubmit.TabIndex = 30
        '
        'Tsum_sale
        '
        Me.Tsum_sale.BackColor = System.Drawing.Color.White
        Me.Tsum_sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsum_sale.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Tsum_sale.Location = New System.Drawing.Point(759, 493)
        Me.Tsum_sale.Name = "Tsum_sale"
        Me.Tsum_sale.ReadOnly = True
        Me.Tsum_sale.Size = New System.Drawing.Size(119, 23)
        Me.Tsum_sale.TabIndex = 34
        Me.Tsum_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox23.Location = New System.Drawing.Point(608, 493)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(152, 23)
        Me.TextBox23.TabIndex = 36
        Me.TextBox23.Text = "จำนวนเงินรวม"
        '
        'Tremark
        '
        Me.Tremark.BackColor = System.Drawing.Color.White
        Me.Tremark.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tremark.Location = New System.Drawing.Point(82, 649)
        Me.Tremark.MaxLength = 150
        Me.Tremark.Name = "Tremark"
        Me.Tremark.Size = New System.Drawing.Size(390, 23)
        Me.Tremark.TabIndex = 38
        '
        'Tsign
        '
        Me.Tsign.BackColor = System.Drawing.Color.White
        Me.Tsign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tsign.Location = New System.Drawing.Point(701, 620)
        Me.Tsign.MaxLength = 50
        Me.Tsign.Name = "Tsign"
        Me.Tsign.Size = New System.Drawing.Size(152, 23)
        Me.Tsign.TabIndex = 41
        Me.Tsign.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tpos
        '
        Me.Tpos.BackColor = System.Drawing.Color.White
        Me.Tpos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tpos.Location = New System.Drawing.Point(682, 649)
        Me.Tpos.MaxLength = 80
        Me.Tpos.Name = "Tpos"
        Me.Tpos.Size = New System.Drawing.Size(192, 23)
        Me.Tpos.TabIndex = 42
        Me.Tpos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TsumVat
        '
        Me.TsumVat.BackColor = System.Drawing.Color.White
        Me.TsumVat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TsumVat.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TsumVat.Location = New System.Drawing.Point(759, 515)
        Me.TsumVat.Name = "TsumVat"
        Me.TsumVat.ReadOnly = True
        Me.TsumVat.Size = New System.Drawing.Size(119, 23)
        Me.TsumVat.TabIndex = 43
        Me.TsumVat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox31.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox31.Location = New System.Drawing.Point(608, 515)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(95, 23)
        Me.TextBox31.TabIndex = 44
        Me.TextBox31.Text = "ภาษีมูลค่าเพิ่ม"
        '
        'Tvat_Value
        '
        Me.Tvat_Value.BackColor = System.Drawing.Color.White
        Me.Tvat_Value.Enabled = False
        Me.Tvat_Value.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_Value.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Tvat_Value.Location = New System.Drawing.Point(702, 515)
        Me.Tvat_Value.Name = "Tvat_Value"
        Me.Tvat_Value.ReadOnly = True
        Me.Tvat_Value.Size = New System.Drawing.Size(38, 23)
        Me.Tvat_Value.TabIndex = 45
        Me.Tvat_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox33.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox33.Location = New System.Drawing.Point(739, 515)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(21, 23)
        Me.TextBox33.TabIndex = 46
        Me.TextBox33.Text = "%"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TsumTotal
        '
        Me.TsumTotal.BackColor = System.Drawing.Color.White
        Me.TsumTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TsumTotal.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TsumTotal.Location = New System.Drawing.Point(759, 537)
        Me.TsumTotal.Name = "TsumTotal"
        Me.TsumTotal.ReadOnly = True
        Me.TsumTotal.Size = New System.Drawing.Size(119, 23)
        Me.TsumTotal.TabIndex = 47
        Me.TsumTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox35.Location = New System.Drawing.Point(608, 537)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(152, 23)
        Me.TextBox35.TabIndex = 48
        Me.TextBox35.Text = "จำนวนเงินรวมทั้งสิ้น"
        '
        'LThaiBaht
        '
        Me.LThaiBaht.BackColor = System.Drawing.Color.White
        Me.LThaiBaht.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LThaiBaht.Location = New System.Drawing.Point(13, 493)
        Me.LThaiBaht.Name = "LThaiBaht"
        Me.LThaiBaht.Size = New System.Drawing.Size(595, 67)
        Me.LThaiBaht.TabIndex = 49
        Me.LThaiBaht.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        Me.PrnPreview.Visible = False
        '
        'PrnDlg
        '
        Me.PrnDlg.UseEXDialog = True
        '
        'Baddrow
        '
        Me.Baddrow.BackColor = System.Drawing.SystemColors.Control
        Me.Baddrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Baddrow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Baddrow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Baddrow.Location = New System.Drawing.Point(704, 228)
        Me.Baddrow.Name = "Baddrow"
        Me.Baddrow.Size = New System.Drawing.Size(85, 40)
        Me.Baddrow.TabIndex = 51
        Me.Baddrow.Text = "เพิ่มสินค้า"
        Me.Baddrow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Baddrow.UseVisualStyleBackColor = True
        '
        'Tadd1
        '
        Me.Tadd1.BackColor = System.Drawing.Color.White
        Me.Tadd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tadd1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tadd1.Location = New System.Drawing.Point(10, 10)
        Me.Tadd1.MaxLength = 60
        Me.Tadd1.Name = "Tadd1"
        Me.Tadd1.Size = New System.Drawing.Size(219, 23)
        Me.Tadd1.TabIndex = 52
        '
        'Tadd2
        '
        Me.Tadd2.BackColor = System.Drawing.Color.White
        Me.Tadd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tadd2.Location = New System.Drawing.Point(10, 32)
        Me.Tadd2.MaxLength = 60
        Me.Tadd2.Name = "Tadd2"
        Me.Tadd2.Size = New System.Drawing.Size(219, 23)
        Me.Tadd2.TabIndex = 53
        '
        'Tadd3
        '
        Me.Tadd3.BackColor = System.Drawing.Color.White
        Me.Tadd3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Tadd3.Location = New System.Drawing.Point(10, 54)
        Me.Tadd3.MaxLength = 60
        Me.Tadd3.Name = "Tadd3"
        Me.Tadd3.Size = New System.Drawing.Size(219, 23)
        Me.Tadd3.TabIndex = 54
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Tdate)
        Me.Panel1.Controls.Add(Me.Tno)
        Me.Panel1.Controls.Add(Me.Tadd1)
        Me.Panel1.Controls.Add(Me.Tadd3)
        Me.Panel1.Controls.Add(Me.Tadd2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(13, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(865, 90)
        Me.Panel1.TabIndex = 55
        '
        'Tdate
        '
        Me.Tdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Tdate.Location = New System.Drawing.Point(740, 32)
        Me.Tdate.Name = "Tdate"
        Me.Tdate.Size = New System.Drawing.Size(111, 23)
        Me.Tdate.TabIndex = 56
        '
        'Tno
        '
        Me.Tno.BackColor = System.Drawing.Color.White
        Me.Tno.Location = New System.Drawing.Point(740, 10)
        Me.Tno.MaxLength = 6
        Me.Tno.Name = "Tno"
        Me.Tno.Size = New System.Drawing.Size(111, 23)
        Me.Tno.TabIndex = 55
        Me.Tno.Text = "00001"
        '
        'Bedit
        '
        Me.Bedit.BackColor = System.Drawing.SystemColors.Control
        Me.Bedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bedit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Bedit.Image = My.Resources.Resources.document_edit
        Me.Bedit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bedit.Location = New System.Drawing.Point(792, 146)
        Me.Bedit.Name = "Bedit"
        Me.Bedit.Size = New System.Drawing.Size(85, 40)
        Me.Bedit.TabIndex = 60
        Me.Bedit.Text = "แก้ไข"
        Me.Bedit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bedit.UseVisualStyleBackColor = True
        '
        'Bdel
        '
        Me.Bdel.BackColor = System.Drawing.SystemColors.Control
        Me.Bdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bdel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Bdel.Image = My.Resources.Resources.document_delete
        Me.Bdel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bdel.Location = New System.Drawing.Point(704, 146)
        Me.Bdel.Name = "Bdel"
        Me.Bdel.Size = New System.Drawing.Size(85, 40)
        Me.Bdel.TabIndex = 59
        Me.Bdel.Text = "ลบ"
        Me.Bdel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bdel.UseVisualStyleBackColor = True
        '
        'Badd
        '
        Me.Badd.BackColor = System.Drawing.SystemColors.Control
        Me.Badd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Badd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Badd.Image = My.Resources.Resources.document_add
        Me.Badd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd.Location = New System.Drawing.Point(704, 105)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(85, 40)
        Me.Badd.TabIndex = 58
        Me.Badd.Text = "เพิ่ม"
        Me.Badd.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Badd.UseVisualStyleBackColor = True
        '
        'Bsearch
        '
        Me.Bsearch.BackColor = System.Drawing.SystemColors.Control
        Me.Bsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Bsearch.Image = My.Resources.Resources.text_find
        Me.Bsearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsearch.Location = New System.Drawing.Point(792, 187)
        Me.Bsearch.Name = "Bsearch"
        Me.Bsearch.Size = New System.Drawing.Size(85, 40)
        Me.Bsearch.TabIndex = 57
        Me.Bsearch.Text = "ค้นหา"
        Me.Bsearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bsearch.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.BackColor = System.Drawing.SystemColors.Control
        Me.Bsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Bsave.Image = My.Resources.Resources.document_ok
        Me.Bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave.Location = New System.Drawing.Point(792, 105)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(85, 40)
        Me.Bsave.TabIndex = 56
        Me.Bsave.Text = "บันทึก"
        Me.Bsave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'Bprn
        '
        Me.Bprn.BackColor = System.Drawing.SystemColors.Control
        Me.Bprn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Bprn.Image = My.Resources.Resources.printer2
        Me.Bprn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprn.Location = New System.Drawing.Point(704, 187)
        Me.Bprn.Name = "Bprn"
        Me.Bprn.Size = New System.Drawing.Size(85, 40)
        Me.Bprn.TabIndex = 50
        Me.Bprn.Text = "พิมพ์"
        Me.Bprn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bprn.UseVisualStyleBackColor = True
        '
        'Bcancel
        '
        Me.Bcancel.BackColor = System.Drawing.SystemColors.Control
        Me.Bcancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Bcancel.Image = My.Resources.Resources.document_error
        Me.Bcancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcancel.Location = New System.Drawing.Point(792, 228)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(85, 40)
        Me.Bcancel.TabIndex = 61
        Me.Bcancel.Text = "ยกเลิก"
        Me.Bcancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bcancel.UseVisualStyleBackColor = True
        '
        'Psearch
        '
        Me.Psearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Psearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Psearch.Controls.Add(Me.Lnodata)
        Me.Psearch.Controls.Add(Me.PBcancel)
        Me.Psearch.Controls.Add(Me.Label6)
        Me.Psearch.Location = New System.Drawing.Point(290, 103)
        Me.Psearch.Name = "Psearch"
        Me.Psearch.Size = New System.Drawing.Size(301, 154)
        Me.Psearch.TabIndex = 62
        Me.Psearch.Visible = False
        '
        'Lnodata
        '
        Me.Lnodata.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lnodata.ForeColor = System.Drawing.Color.Red
        Me.Lnodata.Location = New System.Drawing.Point(3, 57)
        Me.Lnodata.Name = "Lnodata"
        Me.Lnodata.Size = New System.Drawing.Size(294, 29)
        Me.Lnodata.TabIndex = 65
        Me.Lnodata.Text = "ไม่มีข้อมูลที่ค้นหาอยู่ในระบบ"
        Me.Lnodata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBcancel
        '
        Me.PBcancel.BackColor = System.Drawing.SystemColors.Control
        Me.PBcancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBcancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.PBcancel.ForeColor = System.Drawing.Color.Black
        Me.PBcancel.Location = New System.Drawing.Point(223, 112)
        Me.PBcancel.Name = "PBcancel"
        Me.PBcancel.Size = New System.Drawing.Size(69, 29)
        Me.PBcancel.TabIndex = 63
        Me.PBcancel.Text = "ปิด"
        Me.PBcancel.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(3, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(294, 25)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "ค้นหา"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'd1
        '
        Me.d1.AllowUserToAddRows = False
        Me.d1.AllowUserToDeleteRows = False
        Me.d1.BackgroundColor = System.Drawing.Color.White
        Me.d1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.d1.Location = New System.Drawing.Point(23, 493)
        Me.d1.Name = "d1"
        Me.d1.Size = New System.Drawing.Size(539, 67)
        Me.d1.TabIndex = 65
        Me.d1.Visible = False
        '
        'dgvsearchproduct
        '
        Me.dgvsearchproduct.AllowUserToAddRows = False
        Me.dgvsearchproduct.AllowUserToDeleteRows = False
        Me.dgvsearchproduct.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Maroon
        Me.dgvsearchproduct.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvsearchproduct.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvsearchproduct.BackgroundColor = System.Drawing.Color.White
        Me.dgvsearchproduct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsearchproduct.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvsearchproduct.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvsearchproduct.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvsearchproduct.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvsearchproduct.EnableHeadersVisualStyles = False
        Me.dgvsearchproduct.Location = New System.Drawing.Point(0, 30)
        Me.dgvsearchproduct.MultiSelect = False
        Me.dgvsearchproduct.Name = "dgvsearchproduct"
        Me.dgvsearchproduct.ReadOnly = True
        Me.dgvsearchproduct.RowHeadersVisible = False
        Me.dgvsearchproduct.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvsearchproduct.Size = New System.Drawing.Size(863, 258)
        Me.dgvsearchproduct.TabIndex = 66
        '
        'Pproduct
        '
        Me.Pproduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Pproduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pproduct.Controls.Add(Me.BclosePproduct)
        Me.Pproduct.Controls.Add(Me.Label2)
        Me.Pproduct.Controls.Add(Me.dgvsearchproduct)
        Me.Pproduct.Location = New System.Drawing.Point(13, 270)
        Me.Pproduct.Name = "Pproduct"
        Me.Pproduct.Size = New System.Drawing.Size(865, 290)
        Me.Pproduct.TabIndex = 67
        Me.Pproduct.Visible = False
        '
        'BclosePproduct
        '
        Me.BclosePproduct.BackColor = System.Drawing.SystemColors.Control
        Me.BclosePproduct.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.BclosePproduct.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BclosePproduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePproduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePproduct.ForeColor = System.Drawing.Color.White
        Me.BclosePproduct.Image = My.Resources.Resources.closepanel
        Me.BclosePproduct.Location = New System.Drawing.Point(818, -1)
        Me.BclosePproduct.Name = "BclosePproduct"
        Me.BclosePproduct.Size = New System.Drawing.Size(45, 25)
        Me.BclosePproduct.TabIndex = 68
        Me.BclosePproduct.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(863, 30)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "เลือกสินค้า"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(72, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 16)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "ด้วยข้าพเจ้า"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(372, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 16)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "ผู้จัดการ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(28, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 16)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "ทะเบียนการค้าเลขที่"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(372, 183)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 16)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "เลขประจำตัวผู้เสียภาษี"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(23, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 16)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "อยู่บ้านเลขที่"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(43, 241)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 16)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "โทรศัพท์"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(265, 241)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 16)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "ขอเสนอราคา ดังต่อไปนี้"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(11, 573)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 16)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "ราคาที่เสนอนี้จะยืนอยู่ได้"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(212, 573)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(140, 16)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "วัน นับจากวันที่เสนอราคา"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(12, 599)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(238, 16)
        Me.Label16.TabIndex = 77
        Me.Label16.Text = "กำหนดส่งมอบของหรือทำงานให้เสร็จภายใน"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(308, 599)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 16)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "วัน นับจากวันที่ได้รับคำสั่งซื้อ"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(12, 625)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(367, 16)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "จึงเสนอราคามาเพื่อพิจารณา ถ้าตกลงขอได้โปรดออกใบสั่งซื้อให้ด้วย"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(12, 656)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 16)
        Me.Label19.TabIndex = 80
        Me.Label19.Text = "หมายเหตุ"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(682, 596)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(182, 16)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "ลงชื่อ ____________________"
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
        Me.ssmyminimart.Location = New System.Drawing.Point(0, 682)
        Me.ssmyminimart.Name = "ssmyminimart"
        Me.ssmyminimart.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssmyminimart.Size = New System.Drawing.Size(891, 22)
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
        'Pquot_src
        '
        Me.Pquot_src.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Pquot_src.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pquot_src.Controls.Add(Me.Bclose_quot)
        Me.Pquot_src.Controls.Add(Me.Label1)
        Me.Pquot_src.Controls.Add(Me.Rq2)
        Me.Pquot_src.Controls.Add(Me.Rq1)
        Me.Pquot_src.Controls.Add(Me.Label21)
        Me.Pquot_src.Controls.Add(Me.dtp_end)
        Me.Pquot_src.Controls.Add(Me.dtp_begin)
        Me.Pquot_src.Controls.Add(Me.Bsearchquot)
        Me.Pquot_src.Controls.Add(Me.Tquot_src)
        Me.Pquot_src.Controls.Add(Me.dgvquot_src)
        Me.Pquot_src.Location = New System.Drawing.Point(13, 6)
        Me.Pquot_src.Name = "Pquot_src"
        Me.Pquot_src.Size = New System.Drawing.Size(865, 262)
        Me.Pquot_src.TabIndex = 248
        Me.Pquot_src.Visible = False
        '
        'Bclose_quot
        '
        Me.Bclose_quot.BackColor = System.Drawing.SystemColors.Control
        Me.Bclose_quot.BackgroundImage = My.Resources.Resources.bgbttn3
        Me.Bclose_quot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bclose_quot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose_quot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_quot.ForeColor = System.Drawing.Color.White
        Me.Bclose_quot.Image = My.Resources.Resources.closepanel
        Me.Bclose_quot.Location = New System.Drawing.Point(821, 0)
        Me.Bclose_quot.Name = "Bclose_quot"
        Me.Bclose_quot.Size = New System.Drawing.Size(42, 25)
        Me.Bclose_quot.TabIndex = 209
        Me.Bclose_quot.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(863, 30)
        Me.Label1.TabIndex = 236
        Me.Label1.Text = "ค้นหาใบเสนอราคา"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rq2
        '
        Me.Rq2.AutoSize = True
        Me.Rq2.Location = New System.Drawing.Point(281, 44)
        Me.Rq2.Name = "Rq2"
        Me.Rq2.Size = New System.Drawing.Size(79, 20)
        Me.Rq2.TabIndex = 235
        Me.Rq2.Text = "ตั้งแต่วันที่"
        Me.Rq2.UseVisualStyleBackColor = True
        '
        'Rq1
        '
        Me.Rq1.AutoSize = True
        Me.Rq1.Checked = True
        Me.Rq1.Location = New System.Drawing.Point(14, 44)
        Me.Rq1.Name = "Rq1"
        Me.Rq1.Size = New System.Drawing.Size(84, 20)
        Me.Rq1.TabIndex = 234
        Me.Rq1.TabStop = True
        Me.Rq1.Text = "ชื่อ / เลขที่"
        Me.Rq1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(510, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 16)
        Me.Label21.TabIndex = 233
        Me.Label21.Text = "ถึง"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtp_end
        '
        Me.dtp_end.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_end.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_end.Location = New System.Drawing.Point(533, 40)
        Me.dtp_end.Name = "dtp_end"
        Me.dtp_end.Size = New System.Drawing.Size(142, 23)
        Me.dtp_end.TabIndex = 231
        '
        'dtp_begin
        '
        Me.dtp_begin.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_begin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtp_begin.Location = New System.Drawing.Point(367, 40)
        Me.dtp_begin.Name = "dtp_begin"
        Me.dtp_begin.Size = New System.Drawing.Size(142, 23)
        Me.dtp_begin.TabIndex = 230
        '
        'Bsearchquot
        '
        Me.Bsearchquot.BackColor = System.Drawing.SystemColors.Control
        Me.Bsearchquot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearchquot.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearchquot.ForeColor = System.Drawing.Color.Black
        Me.Bsearchquot.Image = My.Resources.Resources.search
        Me.Bsearchquot.Location = New System.Drawing.Point(681, 39)
        Me.Bsearchquot.Name = "Bsearchquot"
        Me.Bsearchquot.Size = New System.Drawing.Size(75, 25)
        Me.Bsearchquot.TabIndex = 211
        Me.Bsearchquot.Text = "ค้นหา"
        Me.Bsearchquot.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearchquot.UseVisualStyleBackColor = True
        '
        'Tquot_src
        '
        Me.Tquot_src.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tquot_src.Location = New System.Drawing.Point(104, 40)
        Me.Tquot_src.Name = "Tquot_src"
        Me.Tquot_src.Size = New System.Drawing.Size(144, 23)
        Me.Tquot_src.TabIndex = 208
        '
        'dgvquot_src
        '
        Me.dgvquot_src.AllowUserToAddRows = False
        Me.dgvquot_src.AllowUserToDeleteRows = False
        Me.dgvquot_src.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvquot_src.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.dgvquot_src.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvquot_src.BackgroundColor = System.Drawing.Color.White
        Me.dgvquot_src.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvquot_src.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedVertical
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvquot_src.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgvquot_src.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvquot_src.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvquot_src.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvquot_src.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvquot_src.EnableHeadersVisualStyles = False
        Me.dgvquot_src.GridColor = System.Drawing.Color.White
        Me.dgvquot_src.Location = New System.Drawing.Point(0, 71)
        Me.dgvquot_src.Name = "dgvquot_src"
        Me.dgvquot_src.ReadOnly = True
        Me.dgvquot_src.RowHeadersVisible = False
        Me.dgvquot_src.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvquot_src.Size = New System.Drawing.Size(863, 189)
        Me.dgvquot_src.TabIndex = 206
        '
        'RVat_in
        '
        Me.RVat_in.AutoSize = True
        Me.RVat_in.BackColor = System.Drawing.Color.Transparent
        Me.RVat_in.Location = New System.Drawing.Point(608, 566)
        Me.RVat_in.Name = "RVat_in"
        Me.RVat_in.Size = New System.Drawing.Size(70, 20)
        Me.RVat_in.TabIndex = 249
        Me.RVat_in.Text = "รวมภาษี"
        Me.RVat_in.UseVisualStyleBackColor = False
        '
        'RVat_out
        '
        Me.RVat_out.AutoSize = True
        Me.RVat_out.BackColor = System.Drawing.Color.Transparent
        Me.RVat_out.Checked = True
        Me.RVat_out.Location = New System.Drawing.Point(684, 566)
        Me.RVat_out.Name = "RVat_out"
        Me.RVat_out.Size = New System.Drawing.Size(74, 20)
        Me.RVat_out.TabIndex = 250
        Me.RVat_out.TabStop = True
        Me.RVat_out.Text = "แยกภาษี"
        Me.RVat_out.UseVisualStyleBackColor = False
        '
        'no
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.NullValue = Nothing
        Me.no.DefaultCellStyle = DataGridViewCellStyle8
        Me.no.HeaderText = "ลำดับ"
        Me.no.MaxInputLength = 3
        Me.no.Name = "no"
        Me.no.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.no.Width = 60
        '
        'des
        '
        Me.des.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.des.HeaderText = "รายการสินค้า"
        Me.des.MaxInputLength = 70
        Me.des.Name = "des"
        Me.des.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'qty
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.qty.DefaultCellStyle = DataGridViewCellStyle4
        Me.qty.HeaderText = "จำนวน"
        Me.qty.MaxInputLength = 10
        Me.qty.Name = "qty"
        Me.qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.qty.Width = 80
        '
        'type
        '
        Me.type.HeaderText = "หน่วยนับ"
        Me.type.MaxInputLength = 15
        Me.type.Name = "type"
        Me.type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'priceunit
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.NullValue = "0.00"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.priceunit.DefaultCellStyle = DataGridViewCellStyle5
        Me.priceunit.HeaderText = "ราคา/หน่วย"
        Me.priceunit.Name = "priceunit"
        Me.priceunit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pricesum
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.NullValue = "0.00"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pricesum.DefaultCellStyle = DataGridViewCellStyle9
        Me.pricesum.HeaderText = "จำนวนเงิน"
        Me.pricesum.Name = "pricesum"
        Me.pricesum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frmQuotation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = My.Resources.Resources.bgmain
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(891, 704)
        Me.Controls.Add(Me.RVat_out)
        Me.Controls.Add(Me.RVat_in)
        Me.Controls.Add(Me.Psearch)
        Me.Controls.Add(Me.Pquot_src)
        Me.Controls.Add(Me.ssmyminimart)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Pproduct)
        Me.Controls.Add(Me.d1)
        Me.Controls.Add(Me.Bcancel)
        Me.Controls.Add(Me.Bedit)
        Me.Controls.Add(Me.Bdel)
        Me.Controls.Add(Me.Badd)
        Me.Controls.Add(Me.Bsearch)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Baddrow)
        Me.Controls.Add(Me.Bprn)
        Me.Controls.Add(Me.LThaiBaht)
        Me.Controls.Add(Me.TsumTotal)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Tvat_Value)
        Me.Controls.Add(Me.TsumVat)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Tpos)
        Me.Controls.Add(Me.Tremark)
        Me.Controls.Add(Me.Tsign)
        Me.Controls.Add(Me.Tsum_sale)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Tsubmit)
        Me.Controls.Add(Me.Tlife)
        Me.Controls.Add(Me.Ttel)
        Me.Controls.Add(Me.Taddress)
        Me.Controls.Add(Me.Tregis)
        Me.Controls.Add(Me.Tvatno)
        Me.Controls.Add(Me.Tshopname)
        Me.Controls.Add(Me.Tname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Tto)
        Me.Controls.Add(Me.dgvquotation)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmQuotation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ใบเสนอราคา"
        CType(Me.dgvquotation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_del.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Psearch.ResumeLayout(False)
        CType(Me.d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvsearchproduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pproduct.ResumeLayout(False)
        Me.ssmyminimart.ResumeLayout(False)
        Me.ssmyminimart.PerformLayout()
        Me.Pquot_src.ResumeLayout(False)
        Me.Pquot_src.PerformLayout()
        CType(Me.dgvquot_src, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CMS_del As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_delproduct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Lnodata As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dgvsearchproduct As System.Windows.Forms.DataGridView
    Friend WithEvents Pproduct As System.Windows.Forms.Panel
    Friend WithEvents BclosePproduct As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ssmyminimart As System.Windows.Forms.StatusStrip
    Friend WithEvents sslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbluser1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Bclose_quot As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Rq2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Bsearchquot As System.Windows.Forms.Button
    Friend WithEvents no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
