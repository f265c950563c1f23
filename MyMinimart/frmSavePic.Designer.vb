<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSavePic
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
        Me.PicShow = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Tpath = New System.Windows.Forms.TextBox
        Me.Bbrowse = New System.Windows.Forms.Button
        Me.Bsave = New System.Windows.Forms.Button
        Me.Bclose = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.PicShow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicShow
        '
        Me.PicShow.BackColor = System.Drawing.Color.White
        Me.PicShow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicShow.Location = New System.Drawing.Point(12, 12)
        Me.PicShow.Name = "PicShow"
        Me.PicShow.Size = New System.Drawing.Size(360, 270)
        Me.PicShow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicShow.TabIndex = 0
        Me.PicShow.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 297)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ไฟล์รูปภาพ"
        '
        'Tpath
        '
        Me.Tpath.BackColor = System.Drawing.Color.White
        Me.Tpath.Location = New System.Drawing.Point(90, 293)
        Me.Tpath.Name = "Tpath"
        Me.Tpath.ReadOnly = True
        Me.Tpath.Size = New System.Drawing.Size(246, 23)
        Me.Tpath.TabIndex = 2
        '
        'Bbrowse
        '
        Me.Bbrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bbrowse.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bbrowse.ForeColor = System.Drawing.Color.Blue
        Me.Bbrowse.Location = New System.Drawing.Point(342, 292)
        Me.Bbrowse.Name = "Bbrowse"
        Me.Bbrowse.Size = New System.Drawing.Size(30, 25)
        Me.Bbrowse.TabIndex = 3
        Me.Bbrowse.Text = "..."
        Me.Bbrowse.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.Location = New System.Drawing.Point(196, 328)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(86, 32)
        Me.Bsave.TabIndex = 4
        Me.Bsave.Text = "บันทึก"
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'Bclose
        '
        Me.Bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose.Location = New System.Drawing.Point(286, 328)
        Me.Bclose.Name = "Bclose"
        Me.Bclose.Size = New System.Drawing.Size(86, 32)
        Me.Bclose.TabIndex = 5
        Me.Bclose.Text = "ปิด"
        Me.Bclose.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "รูปภาพ|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        Me.OpenFileDialog1.Title = "เลือกรูปภาพ"
        '
        'frmSavePic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(384, 372)
        Me.Controls.Add(Me.Bclose)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Bbrowse)
        Me.Controls.Add(Me.Tpath)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicShow)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSavePic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บันทึกรูปสินค้า"
        CType(Me.PicShow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PicShow As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tpath As System.Windows.Forms.TextBox
    Friend WithEvents Bbrowse As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
