Imports System.IO

''' <summary>
''' Each test runs its body on the shared STA thread via Ui.Run and starts with Ui.Fresh, so forms,
''' recorded messages and the database are reset first.
''' </summary>
Public Class ShopTests

    <Fact>
    Public Sub Shop_data_is_edited_from_the_menu_and_the_menu_follows()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Dim menu = App.frmMenu
                   menu.Show()
                   ' This work only runs once the shop form is visible and modal, so it must be
                   ' queued before the Bdatashop click below opens that form.
                   Ui.Dialogs.Enqueue(Sub(f)
                                          Dim shop = DirectCast(f, frmDatashop)
                                          Assert.Equal("ร้านของฉัน", shop.Tname.Text)
                                          shop.Bedit.PerformClick()
                                          ' Saving with an empty name should show a message box,
                                          ' which the closer timer records and answers OK; the
                                          ' edit is then tried again.
                                          shop.Tname.Text = ""
                                          shop.Bsave.PerformClick()
                                          shop.Bedit.PerformClick()
                                          shop.Tname.Text = "ร้านใหม่"
                                          shop.Bsave.PerformClick()
                                          shop.Close()
                                      End Sub)
                   menu.Bdatashop.PerformClick()
                   ' Messages keeps box texts in the order they were shown, so this checks the
                   ' empty-name warning came before the save confirmation.
                   Assert.Equal({"กรุณาใส่ชื่อร้านค้า", "บันทึกข้อมูลเสร็จสมบูรณ์แล้ว"}, Ui.Messages)
                   Assert.Equal("ร้านใหม่", Ui.Sql("select sh_name from datashop"))
                   ' This is checked after the shop form closes, so the menu label must show the
                   ' newly saved name.
                   Assert.Equal("ร้านใหม่", menu.Lshop_name.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Print_copy_tick_rewrites_Setting_txt()
        Ui.Run(Sub()
                   Dim db = Ui.Fresh()
                   ' Fresh writes Setting.txt as the database path, a comma and the copy flag,
                   ' which is 0 by default.
                   Dim setting = Path.Combine(Application.StartupPath, "Setting.txt")
                   Dim shop As New frmDatashop
                   shop.Show()
                   ' Ticking rewrites the file at once, keeping the path and setting the flag to
                   ' 1, and also sets print_copy.
                   shop.CprintCopy.Checked = True
                   Assert.Equal(db & ",1", File.ReadAllText(setting))
                   Assert.Equal(1, print_copy)
                   shop.CprintCopy.Checked = False
                   Assert.Equal(db & ",0", File.ReadAllText(setting))
                   Assert.Equal(0, print_copy)
                   shop.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Status_colours_load_at_start_and_a_pick_is_kept()
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' The colour parts are written straight into the table and then reloaded, so
                   ' the globals hold them before the colour form opens.
                   Ui.Sql("update setting set rgb31='1', rgb32='2', rgb33='3'")
                   Global.MyMinimart.My.MyApplication.load_setting()
                   Ui.Dialogs.Enqueue(Sub(f)
                                          Dim colour = DirectCast(f, frmColor)
                                          ' ToArgb is compared rather than Color itself, because
                                          ' Color equality also compares names.
                                          Assert.Equal(Color.FromArgb(1, 2, 3).ToArgb, colour.Trgb3.BackColor.ToArgb)
                                          colour.ColorDialog1.Color = Color.FromArgb(10, 20, 30)
                                          ' The next modal form to appear, the picker, is answered
                                          ' OK, so it returns the preset colour 10, 20, 30.
                                          Ui.Dialogs.Enqueue(Sub(picker) picker.DialogResult = DialogResult.OK)
                                          Ui.Click(colour.Trgb1)
                                          colour.Close()
                                      End Sub)
                   App.frmMenu.Show()
                   App.frmMenu.Bcolor.PerformClick()
                   ' Clearing rgb11 first shows that the value after the reload comes from the
                   ' saved pick.
                   rgb11 = ""
                   Global.MyMinimart.My.MyApplication.load_setting()
                   Assert.Equal({"10", "20", "30"}, {rgb11, rgb12, rgb13})
               End Sub)
    End Sub

End Class
