<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestSale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBestSale))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtp_begin = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtp_end = New System.Windows.Forms.DateTimePicker
        Me.Bprocess_report = New System.Windows.Forms.Button
        Me.dgvbestsale = New System.Windows.Forms.DataGridView
        Me.Label3 = New System.Windows.Forms.Label
        Me.Lsum = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ssmyminimart = New System.Windows.Forms.StatusStrip
        Me.sslbluser = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbluser1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbldate1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime = New System.Windows.Forms.ToolStripStatusLabel
        Me.sslbltime1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1.SuspendLayout()
        CType(Me.dgvbestsale, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(760, 50)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(165, 47)
        Me.ToolStripLabel1.Text = "สินค้าขายดี"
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
        'Bprocess_report
        '
        Me.Bprocess_report.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprocess_report.ForeColor = System.Drawing.Color.Black
        Me.Bprocess_report.Location = New System.Drawing.Point(325, 60)
        Me.Bprocess_report.Name = "Bprocess_report"
        Me.Bprocess_report.Size = New System.Drawing.Size(70, 30)
        Me.Bprocess_report.TabIndex = 5
        Me.Bprocess_report.Text = "ค้นหา"
        Me.Bprocess_report.UseVisualStyleBackColor = True
        '
        'dgvbestsale
        '
        Me.dgvbestsale.AllowUserToAddRows = False
        Me.dgvbestsale.AllowUserToDeleteRows = False
        Me.dgvbestsale.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvbestsale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvbestsale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvbestsale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvbestsale.BackgroundColor = System.Drawing.Color.White
        Me.dgvbestsale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbestsale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvbestsale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvbestsale.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvbestsale.EnableHeadersVisualStyles = False
        Me.dgvbestsale.Location = New System.Drawing.Point(0, 97)
        Me.dgvbestsale.Name = "dgvbestsale"
        Me.dgvbestsale.ReadOnly = True
        Me.dgvbestsale.RowHeadersVisible = False
        Me.dgvbestsale.RowTemplate.Height = 28
        Me.dgvbestsale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvbestsale.Size = New System.Drawing.Size(760, 410)
        Me.dgvbestsale.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(440, 512)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 22)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "ยอดขายรวมทั้งสิ้น"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Lsum
        '
        Me.Lsum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lsum.BackColor = System.Drawing.Color.Transparent
        Me.Lsum.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsum.Location = New System.Drawing.Point(612, 512)
        Me.Lsum.Name = "Lsum"
        Me.Lsum.Size = New System.Drawing.Size(105, 22)
        Me.Lsum.TabIndex = 8
        Me.Lsum.Text = "0.00"
        Me.Lsum.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(718, 512)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 22)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "บาท"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomRight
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
        Me.ssmyminimart.Location = New System.Drawing.Point(0, 540)
        Me.ssmyminimart.Name = "ssmyminimart"
        Me.ssmyminimart.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssmyminimart.Size = New System.Drawing.Size(760, 22)
        Me.ssmyminimart.TabIndex = 10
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
        'frmBestSale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bgmain
        Me.ClientSize = New System.Drawing.Size(760, 562)
        Me.Controls.Add(Me.ssmyminimart)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Lsum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvbestsale)
        Me.Controls.Add(Me.Bprocess_report)
        Me.Controls.Add(Me.dtp_end)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtp_begin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmBestSale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "สินค้าขายดี"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.dgvbestsale, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Bprocess_report As System.Windows.Forms.Button
    Friend WithEvents dgvbestsale As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lsum As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ssmyminimart As System.Windows.Forms.StatusStrip
    Friend WithEvents sslbluser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbluser1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbldate1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sslbltime1 As System.Windows.Forms.ToolStripStatusLabel
End Class
