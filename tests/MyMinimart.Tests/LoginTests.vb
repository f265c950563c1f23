Public Class LoginTests

    <Fact>
    Public Sub Admin_opens_the_menu_with_the_shop_data()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Dim login = App.frmLogin
                   login.Show()
                   login.txt_login_id.Focus()
                   login.txt_login_id.Text = "admin"
                   login.txt_login_password.Focus()
                   Assert.Equal("ผู้ดูแลระบบ", login.txt_login_name.Text)
                   login.txt_login_password.Text = "123"
                   login.OK.PerformClick()
                   Dim menu = App.frmMenu
                   Assert.True(menu.Visible)
                   Assert.Equal("ร้านของฉัน", menu.Lshop_name.Text)
               End Sub)
    End Sub

End Class
