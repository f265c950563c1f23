using System;
using System.IO;
using System.Windows.Forms;

namespace ManageDB
{
    // Chooses the database that MyMinimart opens. MyMinimart finds it through Setting.txt beside
    // the exe: one line "db_path,print_copy" with no newline (frmDatashop writes it the same way).
    // print_copy is MyMinimart's print-copy setting and is written back as the file holds it.
    public partial class frmManageDBiCom : Form
    {
        // The Setting.txt that MyMinimart reads; the two programs ship in one folder.
        internal string SettingFile = Path.Combine(Application.StartupPath, "Setting.txt");

        public frmManageDBiCom()
        {
            InitializeComponent();
        }

        private void frmManageDBiCom_Load(object sender, EventArgs e)
        {
            try
            {
                string db_path;
                ReadSetting(out db_path, out _);
                Tdb_path.Text = db_path;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }

        // Reads Setting.txt. No file yet gives an empty path and print_copy = 0.
        private void ReadSetting(out string db_path, out int print_copy)
        {
            db_path = "";
            print_copy = 0;
            if (!File.Exists(SettingFile))
            {
                return;
            }
            string line = File.ReadAllText(SettingFile).TrimEnd('\r', '\n');
            int comma = line.LastIndexOf(',');
            if (comma < 0)
            {
                db_path = line;
                return;
            }
            db_path = line.Substring(0, comma);
            int.TryParse(line.Substring(comma + 1).Trim(), out print_copy);
        }

        private void Bbrowse_Click(object sender, EventArgs e)
        {
            OpenFileDialog1.InitialDirectory = Application.StartupPath;
            OpenFileDialog1.FileName = "";
            string db_path = Tdb_path.Text.Trim();
            if (db_path != "")
            {
                try
                {
                    // A path without a folder is beside the exe, as MyMinimart takes it.
                    string full = Path.Combine(Application.StartupPath, db_path);
                    string folder = Path.GetDirectoryName(full);
                    if (Directory.Exists(folder))
                    {
                        OpenFileDialog1.InitialDirectory = folder;
                        OpenFileDialog1.FileName = Path.GetFileName(full);
                    }
                }
                catch (ArgumentException)
                {
                }
            }
            if (OpenFileDialog1.ShowDialog(this) == DialogResult.OK)
            {
                Tdb_path.Text = OpenFileDialog1.FileName;
            }
        }

        private void Bsave_Click(object sender, EventArgs e)
        {
            string db_path = Tdb_path.Text.Trim();
            if (db_path == "")
            {
                MessageBox.Show("กรุณาเลือกไฟล์ฐานข้อมูล", "แจ้งผลการทำงาน", MessageBoxButtons.OK, MessageBoxIcon.Information);
                Tdb_path.Focus();
                return;
            }
            try
            {
                // print_copy is read again now, so a print-copy change made in MyMinimart meanwhile is kept.
                int print_copy;
                ReadSetting(out _, out print_copy);
                File.WriteAllText(SettingFile, db_path + "," + print_copy);
                Tdb_path.Text = db_path;
                MessageBox.Show("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", "แจ้งผลการทำงาน", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message, "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
        }
    }
}
