namespace ManageDB
{
    partial class frmManageDBiCom
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.Label1 = new System.Windows.Forms.Label();
            this.Tdb_path = new System.Windows.Forms.TextBox();
            this.Bbrowse = new System.Windows.Forms.Button();
            this.Bsave = new System.Windows.Forms.Button();
            this.OpenFileDialog1 = new System.Windows.Forms.OpenFileDialog();
            this.SuspendLayout();
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.Label1.Location = new System.Drawing.Point(12, 18);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(96, 16);
            this.Label1.TabIndex = 0;
            this.Label1.Text = "ที่อยู่ฐานข้อมูล";
            // 
            // Tdb_path
            // 
            this.Tdb_path.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.Tdb_path.Location = new System.Drawing.Point(12, 42);
            this.Tdb_path.Name = "Tdb_path";
            this.Tdb_path.Size = new System.Drawing.Size(400, 23);
            this.Tdb_path.TabIndex = 1;
            // 
            // Bbrowse
            // 
            this.Bbrowse.Font = new System.Drawing.Font("Tahoma", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.Bbrowse.Location = new System.Drawing.Point(420, 36);
            this.Bbrowse.Name = "Bbrowse";
            this.Bbrowse.Size = new System.Drawing.Size(100, 36);
            this.Bbrowse.TabIndex = 2;
            this.Bbrowse.Text = "เลือกไฟล์";
            this.Bbrowse.UseVisualStyleBackColor = true;
            this.Bbrowse.Click += new System.EventHandler(this.Bbrowse_Click);
            // 
            // Bsave
            // 
            this.Bsave.Font = new System.Drawing.Font("Tahoma", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.Bsave.Location = new System.Drawing.Point(420, 80);
            this.Bsave.Name = "Bsave";
            this.Bsave.Size = new System.Drawing.Size(100, 36);
            this.Bsave.TabIndex = 3;
            this.Bsave.Text = "บันทึก";
            this.Bsave.UseVisualStyleBackColor = true;
            this.Bsave.Click += new System.EventHandler(this.Bsave_Click);
            // 
            // OpenFileDialog1
            // 
            this.OpenFileDialog1.Filter = "ฐานข้อมูล (*.db;*.mdb)|*.db;*.mdb|ทุกไฟล์ (*.*)|*.*";
            this.OpenFileDialog1.Title = "เลือกไฟล์ฐานข้อมูล";
            // 
            // frmManageDBiCom
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 16F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(532, 128);
            this.Controls.Add(this.Bsave);
            this.Controls.Add(this.Bbrowse);
            this.Controls.Add(this.Tdb_path);
            this.Controls.Add(this.Label1);
            this.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.Name = "frmManageDBiCom";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "จัดการฐานข้อมูล";
            this.Load += new System.EventHandler(this.frmManageDBiCom_Load);
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.TextBox Tdb_path;
        internal System.Windows.Forms.Button Bbrowse;
        internal System.Windows.Forms.Button Bsave;
        internal System.Windows.Forms.OpenFileDialog OpenFileDialog1;
    }
}
