/*
 * Drives the form against a Setting.txt in a fresh temp folder and checks what Save writes.
 * SettingFile is pointed there before Show, so Load fills the path box from it. MessageBoxCloser
 * closes and records each modal message box. It must be running before Show and the clicks, or
 * PerformClick would not return.
 */
using System;
using System.Collections.Generic;
using System.IO;
using ManageDB.My;
using Xunit;

namespace ManageDB.Tests
{
    public class frmManageDBiComTests
    {
        [Fact]
        public void Save_writes_the_chosen_path_keeps_qqto1_and_refuses_an_empty_path()
        {
            string dir = Path.Combine(Path.GetTempPath(), "ManageDB.Tests." + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            try
            {
                string setting = Path.Combine(dir, "Setting.txt");
                File.WriteAllText(setting, "MyMinimart.db,1");

                // This is the default instance, which is made again here if an earlier form was
                // disposed.
                frmManageDBiCom frm = MyProject.Forms.frmManageDBiCom;
                // Set after the constructor but before Show, because Load reads SettingFile when
                // the form is first shown.
                frm.SettingFile = setting;
                using (MessageBoxCloser boxes = new MessageBoxCloser())
                {
                    frm.Show();
                    Assert.Equal("MyMinimart.db", frm.Tdb_path.Text);

                    // A chosen database is saved with the print-copy setting the file held.
                    string chosen = Path.Combine(dir, "shop2.db");
                    frm.Tdb_path.Text = chosen;
                    frm.Bsave.PerformClick();
                    // The file held print_copy 1, so Save rewrites it as chosen + ",1".
                    Assert.Equal(chosen + ",1", File.ReadAllText(setting));
                    Assert.Equal(new KeyValuePair<string, string>("แจ้งผลการทำงาน", "บันทึกข้อมูลเสร็จสมบูรณ์แล้ว"), boxes.Seen[boxes.Seen.Count - 1]);

                    // An empty path is refused and Setting.txt stays as it was.
                    frm.Tdb_path.Text = "  ";
                    frm.Bsave.PerformClick();
                    Assert.Equal(chosen + ",1", File.ReadAllText(setting));
                    Assert.Equal(new KeyValuePair<string, string>("แจ้งผลการทำงาน", "กรุณาเลือกไฟล์ฐานข้อมูล"), boxes.Seen[boxes.Seen.Count - 1]);

                    // With no Setting.txt yet, print_copy is 0.
                    File.Delete(setting);
                    frm.Tdb_path.Text = chosen;
                    frm.Bsave.PerformClick();
                    Assert.Equal(chosen + ",0", File.ReadAllText(setting));
                    // The boxes were success, refusal and success; Load showed no error box, so
                    // there are exactly three.
                    Assert.Equal(3, boxes.Seen.Count);
                }
                frm.Close();
            }
            finally
            {
                Directory.Delete(dir, true);
            }
        }
    }
}
