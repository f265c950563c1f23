Partial Class frmFix
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFix))
        Tshow_fix1.Size = New System.Drawing.Size(642, 16)
        Tshow_fix1.TabIndex = 244
        '
        'Tshow_fix3
        '
        Tshow_fix3.BackColor = System.Drawing.Color.White
        Tshow_fix3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Tshow_fix3.Location = New System.Drawing.Point(9, 51)
        Tshow_fix3.Name = "Tshow_fix3"
        Tshow_fix3.ReadOnly = True
        Tshow_fix3.Size = New System.Drawing.Size(722, 16)
        Tshow_fix3.TabIndex = 246
        '
        'Tshow_fix2
        '
        Tshow_fix2.BackColor = System.Drawing.Color.White
        Tshow_fix2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Tshow_fix2.Location = New System.Drawing.Point(9, 29)
        Tshow_fix2.Name = "Tshow_fix2"
        Tshow_fix2.ReadOnly = True
        Tshow_fix2.Size = New System.Drawing.Size(722, 16)
        Tshow_fix2.TabIndex = 245
        '
        'Bremark_cancel
        '
        Bremark_cancel.BackColor = System.Drawing.SystemColors.Control
        Bremark_cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Bremark_cancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Bremark_cancel.ForeColor = System.Drawing.Color.Black
        Bremark_cancel.Image = My.Resources.Resources.sales_report_32
        Bremark_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Bremark_cancel.Location = New System.Drawing.Point(700, 555)
        Bremark_cancel.Margin = New System.Windows.Forms.Padding(1)
        Bremark_cancel.Name = "Bremark_cancel"
        Bremark_cancel.Size = New System.Drawing.Size(92, 40)
        Bremark_cancel.TabIndex = 243
        Bremark_cancel.Text = "ยกเลิก"
        Bremark_cancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Bremark_cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Bremark_cancel.UseVisualStyleBackColor = True
        '
        'Bremark_save
        '
        Bremark_save.BackColor = System.Drawing.SystemColors.Control
        Bremark_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Bremark_save.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Bremark_save.ForeColor = System.Drawing.Color.Black
        Bremark_save.Image = My.Resources.Resources.sales_report_32
        Bremark_save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Bremark_save.Location = New System.Drawing.Point(603, 555)
        Bremark_save.Margin = New System.Windows.Forms.Padding(1)
        Bremark_save.Name = "Bremark_save"
        Bremark_save.Size = New System.Drawing.Size(92, 40)
        Bremark_save.TabIndex = 242
        Bremark_save.Text = "บันทึก"
        Bremark_save.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Bremark_save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Bremark_save.UseVisualStyleBackColor = True
        '
        'Bremark_edit
        '
        Bremark_edit.BackColor = System.Drawing.SystemColors.Control
        Bremark_edit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Bremark_edit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Bremark_edit.ForeColor = System.Drawing.Color.Black
        Bremark_edit.Image = My.Resources.Resources.sales_report_32
        Bremark_edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Bremark_edit.Location = New System.Drawing.Point(509, 555)
        Bremark_edit.Margin = New System.Windows.Forms.Padding(1)
        Bremark_edit.Name = "Bremark_edit"
        Bremark_edit.Size = New System.Drawing.Size(92, 40)
        Bremark_edit.TabIndex = 241
        Bremark_edit.Text = "แก้ไข"
        Bremark_edit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Bremark_edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Bremark_edit.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Label51.Location = New System.Drawing.Point(49, 74)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(159, 16)
        Label51.TabIndex = 6
        Label51.Text = "หมายเหตุ ในใบรับซ่อมสินค้า"
        '
        'Trefix3
        '
        Trefix3.Location = New System.Drawing.Point(52, 151)
        Trefix3.MaxLength = 150
        Trefix3.Name = "Trefix3"
        Trefix3.Size = New System.Drawing.Size(740, 23)
        Trefix3.TabIndex = 5
        '
        'Trefix2
        '
        Trefix2.Location = New System.Drawing.Point(52, 122)
        Trefix2.MaxLength = 150
        Trefix2.Name = "Trefix2"
        Trefix2.Size = New System.Drawing.Size(740, 23)
        Trefix2.TabIndex = 4
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Label49.ForeColor = System.Drawing.Color.Black
        Label49.Location = New System.Drawing.Point(22, 27)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(326, 16)
        Label49.TabIndex = 3
        Label49.Text = "แก้ไข หมายเหตุที่ระบุในใบรับซ่อมสินค้าและใบคืนสินค้า"
        '
        'Trefix1
        '
        Trefix1.Location = New System.Drawing.Point(52, 93)
        Trefix1.MaxLength = 150
        Trefix1.Name = "Trefix1"
        Trefix1.Size = New System.Drawing.Size(740, 23)
        Trefix1.TabIndex = 2
        '
        'ImageList1
        '
        ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        ImageList1.TransparentColor = System.Drawing.Color.Transparent
        ImageList1.Images.SetKeyName(0, "edit_32.png")
        ImageList1.Images.SetKeyName(1, "preview_32.png")
        ImageList1.Images.SetKeyName(2, "money_calculator_32.png")
        ImageList1.Images.SetKeyName(3, "ordering_32.png")
        ImageList1.Images.SetKeyName(4, "money_pig_32.png")
        ImageList1.Images.SetKeyName(5, "money_bag_32.png")
        ImageList1.Images.SetKeyName(6, "server_document.png")
        ImageList1.Images.SetKeyName(7, "money_32.png")
        ImageList1.Images.SetKeyName(8, "fix1.ico")
        ImageList1.Images.SetKeyName(9, "fix2.ico")
        ImageList1.Images.SetKeyName(10, "fix3.ico")
        ImageList1.Images.SetKeyName(11, "fix4.ico")
        '
        'Timer1
        '
        Timer1.Enabled = True
        Timer1.Interval = 1000
        '
        'PrnPreview
        '
        PrnPreview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        PrnPreview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        PrnPreview.ClientSize = New System.Drawing.Size(400, 300)
        PrnPreview.Document = PrnDoc
        PrnPreview.Enabled = True
        PrnPreview.Icon = CType(resources.GetObject("PrnPreview.Icon"), System.Drawing.Icon)
        PrnPreview.Name = "PrnPreview"
        PrnPreview.ShowIcon = False
        PrnPreview.Visible = False
        '
        'PrnDlg
        '
        PrnDlg.UseEXDialog = True
        '
        'PrnDlg2
        '
        PrnDlg2.UseEXDialog = True
        '
        'PrnPreview2
        '
        PrnPreview2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        PrnPreview2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        PrnPreview2.ClientSize = New System.Drawing.Size(400, 300)
        PrnPreview2.Document = PrnDoc2
        PrnPreview2.Enabled = True
        PrnPreview2.Icon = CType(resources.GetObject("PrnPreview2.Icon"), System.Drawing.Icon)
        PrnPreview2.Name = "PrnPreview"
        PrnPreview2.ShowIcon = False
        PrnPreview2.Visible = False
        '
        'PrnDlgBill
        '
        PrnDlgBill.UseEXDialog = True
        '
        'PrnPreviewBill
        '
        PrnPreviewBill.AutoScrollMargin = New System.Drawing.Size(0, 0)
        PrnPreviewBill.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        PrnPreviewBill.ClientSize = New System.Drawing.Size(400, 300)
        PrnPreviewBill.Document = PrnDocBill
        PrnPreviewBill.Enabled = True
        PrnPreviewBill.Icon = CType(resources.GetObject("PrnPreviewBill.Icon"), System.Drawing.Icon)
        PrnPreviewBill.Name = "PrnPreview"
        PrnPreviewBill.ShowIcon = False
        PrnPreviewBill.Visible = False
        '
        'ToolStrip1
        '
        ToolStrip1.AutoSize = False
        ToolStrip1.BackgroundImage = My.Resources.Resources.bgmenu
        ToolStrip1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        ToolStrip1.Location = New System.Drawing.Point(0, 0)
        ToolStrip1.Name = "ToolStrip1"
        ToolStrip1.Size = New System.Drawing.Size(1016, 50)
        ToolStrip1.TabIndex = 285
        ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.ToolStripLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(281, 47)
        Me.ToolStripLabel1.Text = "ระบบรับซ่อมคอมพิวเตอร์"
        '
        'ssmyminimart
        '
        ssmyminimart.BackgroundImage = My.Resources.Resources.bgmenu
        ssmyminimart.Items.AddRange(New System.Windows.Forms.ToolStripItem() {sslbluser, sslbluser1, sslbldate, sslbldate1, sslbltime, sslbltime1})
        ssmyminimart.Location = New System.Drawing.Point(0, 692)
        ssmyminimart.Name = "ssmyminimart"
        ssmyminimart.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        ssmyminimart.Size = New System.Drawing.Size(1016, 22)
        ssmyminimart.TabIndex = 245
        ssmyminimart.Text = "StatusStrip1"
        '
        'sslbluser
        '
        sslbluser.BackColor = System.Drawing.Color.Transparent
        sslbluser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sslbluser.Image = My.Resources.Resources.user1
        sslbluser.Name = "sslbluser"
        sslbluser.Size = New System.Drawing.Size(75, 17)
        sslbluser.Text = "ผู้ใช้งาน :"
        '
        'sslbluser1
        '
        sslbluser1.BackColor = System.Drawing.Color.Transparent
        sslbluser1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sslbluser1.ForeColor = System.Drawing.Color.Blue
        sslbluser1.Name = "sslbluser1"
        sslbluser1.Size = New System.Drawing.Size(0, 17)
        '
        'sslbldate
        '
        sslbldate.BackColor = System.Drawing.Color.Transparent
        sslbldate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sslbldate.Image = My.Resources.Resources.calendar
        sslbldate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        sslbldate.Name = "sslbldate"
        sslbldate.Size = New System.Drawing.Size(56, 17)
        sslbldate.Text = "วันที่ :"
        '
        'sslbldate1
        '
        sslbldate1.BackColor = System.Drawing.Color.Transparent
        sslbldate1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sslbldate1.Name = "sslbldate1"
        sslbldate1.Size = New System.Drawing.Size(0, 17)
        '
        'sslbltime
        '
        sslbltime.BackColor = System.Drawing.Color.Transparent
        sslbltime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sslbltime.Image = My.Resources.Resources.watch
        sslbltime.Name = "sslbltime"
        sslbltime.Size = New System.Drawing.Size(57, 17)
        sslbltime.Text = "เวลา :"
        '
        'sslbltime1
        '
        sslbltime1.BackColor = System.Drawing.Color.Transparent
        sslbltime1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sslbltime1.Name = "sslbltime1"
        sslbltime1.Size = New System.Drawing.Size(0, 17)
        '
        'frmFix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(1016, 714)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ssmyminimart)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmFix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "quasaTo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.CMS_cus.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Pbill.ResumeLayout(False)
        Me.Pbill.PerformLayout()
        CType(Me.dgvbill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_del.ResumeLayout(False)
        Me.Pdataman.ResumeLayout(False)
        Me.Pdataman.PerformLayout()
        CType(Me.dgvdataman, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Pcus.ResumeLayout(False)
        Me.Pcus.PerformLayout()
        CType(Me.dgvcus_src, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pbrand.ResumeLayout(False)
        Me.Pbrand.PerformLayout()
        CType(Me.dgvbrand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pshowgroup.ResumeLayout(False)
        Me.Pshowgroup.PerformLayout()
        CType(Me.dgvgrppro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pclaim_add.ResumeLayout(False)
        Me.Pclaim_add.PerformLayout()
        CType(Me.dgvCadd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pclaim_pro.ResumeLayout(False)
        Me.Pclaim_pro.PerformLayout()
        CType(Me.dgvCpro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pstatus.ResumeLayout(False)
        CType(Me.dgvstatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Gclaim.ResumeLayout(False)
        Me.Gclaim.PerformLayout()
        CType(Me.PicCapture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Psearch.ResumeLayout(False)
        Me.Pnodata.ResumeLayout(False)
        Me.Pfix_status.ResumeLayout(False)
        CType(Me.dgvfix_status, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Psearch_by_pro.ResumeLayout(False)
        Me.Psearch_by_pro.PerformLayout()
        CType(Me.dgvsearch_by_pro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvfix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.dgvmoney, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ssmyminimart.ResumeLayout(False)
        Me.ssmyminimart.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
