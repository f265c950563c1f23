Public Class SaleTests

    <Fact>
    Public Sub Sales_button_opens_the_sales_screen_and_closing_it_shows_the_menu()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Dim menu = App.frmMenu
                   menu.Show()
                   menu.Bsale.PerformClick()
                   Assert.True(App.frmMain.Visible)
                   Assert.False(menu.Visible)
                   App.frmMain.TS_main_exit.PerformClick()
                   Assert.True(menu.Visible)
               End Sub)
    End Sub

End Class
