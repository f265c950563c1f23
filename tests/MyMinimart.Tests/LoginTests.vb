''' <summary>
''' Drives the login form as a user would and checks where it leads. LogIn focuses and fills the id
''' and password boxes of App.frmLogin, then clicks OK, and each test reads the outcome from the
''' same App forms. A good login shows the user's display name and opens frmMenu with the shop
''' details. A wrong password and a barred user each give one message and keep the menu hidden.
''' </summary>
Public Class LoginTests

    Private Sub LogIn(ByVal id As String, ByVal password As String)
        Dim login = App.frmLogin
        login.Show()
        login.txt_login_id.Focus()
        login.txt_login_id.Text = id
        login.txt_login_password.Focus()
        login.txt_login_password.Text = password
        login.OK.PerformClick()
    End Sub

    <Fact>
    Public Sub Admin_opens_the_menu_with_the_shop_data()
        Ui.Run(Sub()
                   Ui.Fresh()
                   LogIn("admin", "123")
                   Assert.Equal("ผู้ดูแลระบบ", App.frmLogin.txt_login_name.Text)
                   Dim menu = App.frmMenu
                   Assert.True(menu.Visible)
                   Assert.Equal("ร้านของฉัน", menu.Lshop_name.Text)
                   Assert.Equal("99 ถนนสุขุมวิท กรุงเทพฯ", menu.Lshop_address.Text)
                   Assert.Equal("02-000-0000", menu.Lshop_tel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Wrong_password_and_barred_user_are_refused()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.Sql("insert into login values ('u2','9','สมชาย','0','0','0','0','1')")
                   LogIn("admin", "999")
                   LogIn("u2", "9")
                   Assert.Equal({"ชื่อผู้ใช้งานไม่ถูกต้อง", "ชื่อผู้ใช้ สมชาย ไม่มีสิทธิในการเข้าใช้งานระบบ"}, Ui.Messages)
                   Assert.False(App.frmMenu.Visible)
               End Sub)
    End Sub

End Class
