<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBill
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBill))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvBill = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMSbill = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMSbill_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pbill_data = New System.Windows.Forms.Panel()
        Me.dgvbill_data = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Bclose_Pbill_data = New System.Windows.Forms.Button()
        Me.Badd_row = New System.Windows.Forms.Button()
        Me.Bprint = New System.Windows.Forms.Button()
        Me.PrnDlgBill = New System.Windows.Forms.PrintDialog()
        Me.PrnPreDlgBill = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrnDocBill = New System.Drawing.Printing.PrintDocument()
        Me.Ttotal = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TT = New System.Windows.Forms.ToolTip(Me.components)
        Me.Cnodate = New System.Windows.Forms.CheckBox()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvBill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMSbill.SuspendLayout()
        Me.Pbill_data.SuspendLayout()
        CType(Me.dgvbill_data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.titlebg3
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(866, 50)
        Me.Panel2.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "เขียนใบเสร็จ"
        '
        'dgvBill
        '
        Me.dgvBill.AllowUserToAddRows = False
        Me.dgvBill.AllowUserToDeleteRows = False
        Me.dgvBill.AllowUserToResizeRows = False
        Me.dgvBill.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvBill.BackgroundColor = System.Drawing.Color.White
        Me.dgvBill.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 0)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvBill.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvBill.ColumnHeadersHeight = 26
        Me.dgvBill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvBill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.dgvBill.ContextMenuStrip = Me.CMSbill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvBill.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvBill.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvBill.EnableHeadersVisualStyles = False
        Me.dgvBill.GridColor = System.Drawing.Color.Silver
        Me.dgvBill.Location = New System.Drawing.Point(0, 50)
        Me.dgvBill.MultiSelect = False
        Me.dgvBill.Name = "dgvBill"
        Me.dgvBill.RowHeadersVisible = False
        Me.dgvBill.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvBill.Size = New System.Drawing.Size(866, 474)
        Me.dgvBill.TabIndex = 72
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ที่"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "รายการ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.ToolTipText = "ดับเบิลคลิก เพื่อเลือกรายการที่บันทึก"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 35.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "จำนวน"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.NullValue = "0"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "หน่วยละ"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.NullValue = "0"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "จำนวนเงิน"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'CMSbill
        '
        Me.CMSbill.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMSbill_del})
        Me.CMSbill.Name = "CMSbill"
        Me.CMSbill.Size = New System.Drawing.Size(140, 26)
        '
        'CMSbill_del
        '
        Me.CMSbill_del.Name = "CMSbill_del"
        Me.CMSbill_del.Size = New System.Drawing.Size(139, 22)
        Me.CMSbill_del.Text = "ลบแถวที่เลือก"
        '
        'Pbill_data
        '
        Me.Pbill_data.BackColor = System.Drawing.Color.White
        Me.Pbill_data.Controls.Add(Me.dgvbill_data)
        Me.Pbill_data.Controls.Add(Me.Panel1)
        Me.Pbill_data.Location = New System.Drawing.Point(61, 98)
        Me.Pbill_data.Name = "Pbill_data"
        Me.Pbill_data.Size = New System.Drawing.Size(538, 249)
        Me.Pbill_data.TabIndex = 73
        '
        'dgvbill_data
        '
        Me.dgvbill_data.AllowUserToAddRows = False
        Me.dgvbill_data.AllowUserToDeleteRows = False
        Me.dgvbill_data.AllowUserToResizeRows = False
        Me.dgvbill_data.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvbill_data.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(187, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(2, 2, 2, 0)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill_data.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvbill_data.ColumnHeadersHeight = 26
        Me.dgvbill_data.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvbill_data.ColumnHeadersVisible = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(114, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbill_data.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvbill_data.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvbill_data.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvbill_data.EnableHeadersVisualStyles = False
        Me.dgvbill_data.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvbill_data.Location = New System.Drawing.Point(0, 24)
        Me.dgvbill_data.MultiSelect = False
        Me.dgvbill_data.Name = "dgvbill_data"
        Me.dgvbill_data.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvbill_data.RowHeadersVisible = False
        Me.dgvbill_data.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvbill_data.Size = New System.Drawing.Size(538, 223)
        Me.dgvbill_data.TabIndex = 73
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Bclose_Pbill_data)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(538, 24)
        Me.Panel1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "เลือกจากรายการที่บันทึก"
        '
        'Bclose_Pbill_data
        '
        Me.Bclose_Pbill_data.BackColor = System.Drawing.Color.AliceBlue
        Me.Bclose_Pbill_data.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Bclose_Pbill_data.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_Pbill_data.ForeColor = System.Drawing.Color.Red
        Me.Bclose_Pbill_data.Location = New System.Drawing.Point(513, 0)
        Me.Bclose_Pbill_data.Name = "Bclose_Pbill_data"
        Me.Bclose_Pbill_data.Size = New System.Drawing.Size(25, 24)
        Me.Bclose_Pbill_data.TabIndex = 17
        Me.Bclose_Pbill_data.Text = "X"
        Me.Bclose_Pbill_data.UseVisualStyleBackColor = False
        '
        'Badd_row
        '
        Me.Badd_row.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Badd_row.BackgroundImage = CType(resources.GetObject("Badd_row.BackgroundImage"), System.Drawing.Image)
        Me.Badd_row.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Badd_row.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd_row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Badd_row.Image = My.Resources.Resources.ordering_32
        Me.Badd_row.Location = New System.Drawing.Point(9, 540)
        Me.Badd_row.Name = "Badd_row"
        Me.Badd_row.Size = New System.Drawing.Size(137, 42)
        Me.Badd_row.TabIndex = 74
        Me.Badd_row.Text = " เพิ่มรายการ"
        Me.Badd_row.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Badd_row.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TT.SetToolTip(Me.Badd_row, "เพิ่มรายการของใบเสร็จรับเงิน")
        Me.Badd_row.UseVisualStyleBackColor = False
        '
        'Bprint
        '
        Me.Bprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bprint.BackgroundImage = CType(resources.GetObject("Bprint.BackgroundImage"), System.Drawing.Image)
        Me.Bprint.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bprint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bprint.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bprint.Image = My.Resources.Resources.print_32
        Me.Bprint.Location = New System.Drawing.Point(152, 540)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(151, 42)
        Me.Bprint.TabIndex = 75
        Me.Bprint.Text = " พิมพ์ใบเสร็จ"
        Me.Bprint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bprint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.TT.SetToolTip(Me.Bprint, "พิมพ์ใบเสร็จรับเงิน")
        Me.Bprint.UseVisualStyleBackColor = False
        '
        'PrnDlgBill
        '
        Me.PrnDlgBill.UseEXDialog = True
        '
        'PrnPreDlgBill
        '
        Me.PrnPreDlgBill.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreDlgBill.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreDlgBill.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreDlgBill.Document = Me.PrnDocBill
        Me.PrnPreDlgBill.Enabled = True
        Me.PrnPreDlgBill.Icon = CType(resources.GetObject("PrnPreDlgBill.Icon"), System.Drawing.Icon)
        Me.PrnPreDlgBill.Name = "PrnPreDlg"
        Me.PrnPreDlgBill.Visible = False
        '
        'PrnDocBill
        '
        '
        'Ttotal
        '
        Me.Ttotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ttotal.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttotal.ForeColor = System.Drawing.Color.Yellow
        Me.Ttotal.Location = New System.Drawing.Point(662, 540)
        Me.Ttotal.Name = "Ttotal"
        Me.Ttotal.ReadOnly = True
        Me.Ttotal.Size = New System.Drawing.Size(193, 43)
        Me.Ttotal.TabIndex = 76
        Me.Ttotal.Text = "0.00"
        Me.Ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(448, 547)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 35)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "รวมเงินทั้งหมด :"
        '
        'TT
        '
        Me.TT.IsBalloon = True
        Me.TT.ShowAlways = True
        Me.TT.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Cnodate
        '
        Me.Cnodate.AutoSize = True
        Me.Cnodate.Checked = True
        Me.Cnodate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cnodate.Location = New System.Drawing.Point(309, 563)
        Me.Cnodate.Name = "Cnodate"
        Me.Cnodate.Size = New System.Drawing.Size(64, 20)
        Me.Cnodate.TabIndex = 78
        Me.Cnodate.Text = "ลงวันที่"
        Me.Cnodate.UseVisualStyleBackColor = True
        '
        'frmBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(866, 589)
        Me.Controls.Add(Me.Cnodate)
        Me.Controls.Add(Me.Pbill_data)
        Me.Controls.Add(Me.dgvBill)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Ttotal)
        Me.Controls.Add(Me.Badd_row)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Bprint)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBill"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvBill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMSbill.ResumeLayout(False)
        Me.Pbill_data.ResumeLayout(False)
        CType(Me.dgvbill_data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvBill As System.Windows.Forms.DataGridView
    Friend WithEvents Pbill_data As System.Windows.Forms.Panel
    Friend WithEvents Badd_row As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Bclose_Pbill_data As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Bprint As System.Windows.Forms.Button
    Friend WithEvents dgvbill_data As System.Windows.Forms.DataGridView
    Friend WithEvents PrnDlgBill As System.Windows.Forms.PrintDialog
    Friend WithEvents PrnPreDlgBill As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrnDocBill As System.Drawing.Printing.PrintDocument
    Friend WithEvents CMSbill As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMSbill_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TT As System.Windows.Forms.ToolTip
    Friend WithEvents Cnodate As System.Windows.Forms.CheckBox
End Class
