''' <summary>The products screen (frmallproduct), opened from the sales screen as the program opens it.</summary>
Public Class ProductTests

    ' The sales screen's toolbar item "รายการสินค้า".
    Private Shared Function Opened() As frmallproduct
        ' The products screen is reached through the sales screen. Last picks the newest instance
        ' if more than one is open.
        SaleTests.OpenSales().TS_dataproduct.PerformClick()
        Return Application.OpenForms.OfType(Of frmallproduct)().Last()
    End Function

    ''' <summary>
    ''' Product codes from the second grid column, in display order.
    ''' </summary>
    Private Shared Function Codes(ByVal g As DataGridView) As String()
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Selects the first row whose second or first cell equals code, so one helper serves both
    ''' grids. The product grid is keyed by code in column 1 and the group grid by id in column 0.
    ''' Or evaluates both sides, and First throws when no row matches.
    ''' </summary>
    Private Shared Sub Pick(ByVal g As DataGridView, ByVal code As String)
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = code Or CStr(r.Cells(0).Value) = code).Cells(0)
    End Sub

    ' The add-product panel in add mode, with group 002 from the picker and the other fields.
    Private Shared Sub NewProduct(ByVal f As frmallproduct)
        ' The product panel opens in add mode with every field but Tcode filled in, leaving the
        ' code for each test to type or generate.
        f.TS_main_pro.PerformClick()
        f.bttn_add_pro.PerformClick()
        f.Bshowgrp.PerformClick()
        Ui.DoubleClick(f.dgvgrppro, 1)
        f.Tname.Text = "คุกกี้" : f.Tqty.Text = "30" : f.Ttype.Text = "กล่อง"
        f.Tprice_sale.Text = "25" : f.Tprice_cost.Text = "18"
    End Sub

    <Fact>
    Public Sub Lists_all_and_searches_by_code_or_name_by_group_and_by_stock()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Opening the products screen hides the main screen. The bracketed label shows
                   ' the row count, 3 for all seeded products.
                   Assert.False(App.frmMain.Visible)
                   Assert.Equal("[3]", f.lbl_pro_find.Text)
                   f.Tcode1.Text = "กาแฟ"
                   Ui.Press(f.Tcode1, ChrW(13))
                   Assert.Equal({"8850002"}, Codes(f.dgvallproduct))
                   ' Choosing the group option enables the group picker. Row 1 there is group 002,
                   ' which holds only 8850003.
                   f.Rgrp.Checked = True
                   Assert.True(f.Bselect_grp.Enabled)
                   f.Bselect_grp.PerformClick()
                   Ui.DoubleClick(f.dgvgrp_search, 1)
                   f.Bprocess_report.PerformClick()
                   Assert.Equal({"8850003"}, Codes(f.dgvallproduct))
                   ' The stock filter compares with the operator in Ccomp against Tqty_src. Over
                   ' 10 gives two products and under 10 the remaining one, and the count label
                   ' follows the last result.
                   f.Rqty_src.Checked = True
                   f.Ccomp.Text = ">" : f.Tqty_src.Text = "10"
                   f.Bprocess_report.PerformClick()
                   Assert.Equal({"8850001", "8850003"}, Codes(f.dgvallproduct))
                   f.Ccomp.Text = "<"
                   f.Bprocess_report.PerformClick()
                   Assert.Equal({"8850002"}, Codes(f.dgvallproduct))
                   Assert.Equal("[1]", f.lbl_pro_find.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Add_refuses_a_typed_code_under_7_characters_saves_one_of_7_and_loads_an_existing_one()
        Ui.Run(Sub()
                   Dim f = Opened()
                   NewProduct(f)
                   ' Six characters are one too few: the save is refused with a message and the
                   ' table keeps its 3 rows.
                   f.Tcode.Text = "885000"
                   f.bttn_save_pro.PerformClick()
                   Assert.Contains("ไม่ต่ำกว่า 7 หลัก", Ui.Messages.Last())
                   Assert.Equal(3L, Ui.Sql("select count(*) from product"))
                   ' Seven characters are enough. The row gets the picked group 002 and the typed
                   ' cost 18, and the grid reloads to 4 rows.
                   f.Tcode.Text = "8850009"
                   f.bttn_save_pro.PerformClick()
                   Assert.Equal("002", Ui.Sql("select grp_id from product where pro_code='8850009'"))
                   Assert.Equal(18.0, Ui.Sql("select pro_price_cost from product where pro_code='8850009'"))
                   Assert.Equal(4, f.dgvallproduct.RowCount)
                   ' In add mode, typing an existing code and leaving the box loads that product
                   ' and disables saving, so a code can't be added twice.
                   f.bttn_add_pro.PerformClick()
                   f.Tcode.Text = "8850002"
                   Ui.Raise(f.Tcode, "OnLostFocus", EventArgs.Empty)
                   Assert.Equal("กาแฟกระป๋อง", f.Tname.Text)
                   Assert.False(f.bttn_save_pro.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Automatic_code_saves_the_next_7_digit_number()
        Ui.Run(Sub()
                   Dim f = Opened()
                   NewProduct(f)
                   ' Ticking automatic numbering fills in the highest code plus one, 8850003 + 1 =
                   ' 8850004, and locks the box against typing.
                   f.CautoNO.Checked = True
                   Assert.Equal("8850004", f.Tcode.Text)
                   Assert.False(f.Tcode.Enabled)
                   f.bttn_save_pro.PerformClick()
                   Assert.Equal("คุกกี้", Ui.Sql("select pro_name from product where pro_code='8850004'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Edit_saves_the_changes_and_copy_saves_them_under_a_new_code()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Pick(f.dgvallproduct, "8850002")
                   ' Edit saves over the picked product. Copy then clears only the code, so the
                   ' row saved under 8850012 has the same name. The count rises from 3 to 4,
                   ' proving the edit added no row.
                   f.CMS_manage_edit.PerformClick()
                   f.Tprice_sale.Text = "16"
                   f.bttn_save_pro.PerformClick()
                   Assert.Equal(16.0, Ui.Sql("select pro_price_sale from product where pro_code='8850002'"))
                   f.Bpro_copy.PerformClick()
                   Assert.Equal("", f.Tcode.Text)
                   f.Tcode.Text = "8850012"
                   f.bttn_save_pro.PerformClick()
                   Assert.Equal("กาแฟกระป๋อง", Ui.Sql("select pro_name from product where pro_code='8850012'"))
                   Assert.Equal(4L, Ui.Sql("select count(*) from product"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Delete_removes_the_product()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Pick(f.dgvallproduct, "8850003")
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   f.CMS_manage_del.PerformClick()
                   ' Only the two other seeded products remain in the grid.
                   Assert.Equal({"8850001", "8850002"}, Codes(f.dgvallproduct))
                   Assert.Equal(0L, Ui.Sql("select count(*) from product where pro_code='8850003'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Group_add_after_an_edit_inserts_with_the_next_id()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TS_main_progroup.PerformClick()
                   Pick(f.dgvgrp, "001")
                   f.grp_edit.PerformClick()
                   f.Tgrp_name.Text = "น้ำ"
                   f.grp_save.PerformClick()
                   ' Add after a saved edit must start a fresh insert. The next id is 002 + 1 =
                   ' 003, and 001 keeps only its edited name.
                   f.grp_add.PerformClick()
                   Assert.Equal("003", f.Tgrp_id.Text)
                   f.Tgrp_name.Text = "ของใช้"
                   f.grp_save.PerformClick()
                   Assert.Equal("น้ำ", Ui.Sql("select grp_name from groupproduct where grp_id='001'"))
                   Assert.Equal("ของใช้", Ui.Sql("select grp_name from groupproduct where grp_id='003'"))
                   Assert.Equal(3, f.dgvgrp.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub Group_delete_is_refused_while_a_product_uses_it()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' A group written straight into the table after the screen opened still
                   ' appears, because the group panel fills its grid when it is opened.
                   Ui.Sql("INSERT INTO groupproduct VALUES ('003','ของใช้')")
                   f.TS_main_progroup.PerformClick()
                   Pick(f.dgvgrp, "002")
                   ' Group 002 holds product 8850003, so its delete is refused with a message. The
                   ' unused 003 is deleted after the Yes, leaving 2 groups.
                   f.grp_del.PerformClick()
                   Assert.Contains("กำลังใช้งานอยู่ในระบบ", Ui.Messages.Last())
                   Pick(f.dgvgrp, "003")
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   f.grp_del.PerformClick()
                   Assert.Equal(2L, Ui.Sql("select count(*) from groupproduct"))
                   Assert.Equal(2, f.dgvgrp.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub Group_cancel_saves_nothing_and_close_hides_the_panel()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.TS_main_progroup.PerformClick()
                   f.grp_add.PerformClick()
                   f.Tgrp_name.Text = "ของใช้"
                   ' Cancel clears the id, disables saving and leaves the table at its 2 groups.
                   ' The exit button then hides the whole group panel.
                   f.grp_cancel.PerformClick()
                   Assert.Equal("", f.Tgrp_id.Text)
                   Assert.False(f.grp_save.Enabled)
                   Assert.Equal(2L, Ui.Sql("select count(*) from groupproduct"))
                   f.bttnexitgrp.PerformClick()
                   Assert.False(f.pproductgroup.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Stock_in_adds_the_entered_quantity()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' A sale made since the list was loaded (20 shown) stays taken off.
                   Ui.Sql("update product set pro_qty=17 where pro_code='8850001'")
                   Pick(f.dgvallproduct, "8850001")
                   ' The queued handler types 5 into the input box's only TextBox and presses its
                   ' accept button.
                   Ui.Dialogs.Enqueue(Sub(box)
                                          box.Controls.OfType(Of TextBox).Single().Text = "5"
                                          CType(box.AcceptButton, Button).PerformClick()
                                      End Sub)
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   f.CMS_manage_stock.PerformClick()
                   ' 22 = 17 + 5: the entry is added to the quantity now stored, not to the 20
                   ' shown, which would give 25. lbladd_ago3 shows the amount just added.
                   Assert.Equal(22L, Ui.Sql("select pro_qty from product where pro_code='8850001'"))
                   Assert.Equal("5", f.lbladd_ago3.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Without_the_product_permit_adding_products_groups_and_stock_is_refused()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' The permit changes after the screen is open, so each action checks it when
                   ' chosen. All three are refused with a message, neither panel opens and the
                   ' stock stays at 20.
                   permit_product = "0"
                   f.TS_main_pro.PerformClick()
                   f.TS_main_progroup.PerformClick()
                   f.CMS_manage_stock.PerformClick()
                   Assert.Equal(3, Ui.Messages.Where(Function(m) m.Contains("ไม่มีสิทธิ")).Count())
                   Assert.False(f.pproduct.Visible)
                   Assert.False(f.pproductgroup.Visible)
                   Assert.Equal(20L, Ui.Sql("select pro_qty from product where pro_code='8850001'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Print_lists_the_shown_products_with_cost_only_under_the_cost_permit()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Prints the products now listed, reads the report's cost column and closes the
                   ' viewer. Last takes the viewer opened by this click.
                   Dim cost = Function() As Double()
                                  f.Bprint_Product.PerformClick()
                                  Dim viewer = Application.OpenForms.OfType(Of frmrptProduct).Last()
                                  Dim rows = CType(viewer.crvProduct.ReportSource, rptProduct).DataSource.Tables("dtProduct").Rows
                                  viewer.Close()
                                  Return rows.Cast(Of DataRow).Select(Function(r) CDbl(r("pro_price_cost"))).ToArray()
                              End Function
                   Assert.Equal({6.0, 10.0, 12.0}, cost())
                   ' Without the cost permit the report still has all three rows, but every cost
                   ' is 0.
                   permit_cost = "0"
                   Assert.Equal({0.0, 0.0, 0.0}, cost())
               End Sub)
    End Sub

    <Fact>
    Public Sub An_unknown_barcode_answered_Yes_opens_the_add_panel_and_closing_returns_to_sales()
        Ui.Run(Sub()
                   Dim m = SaleTests.OpenSales()
                   m.Bopen.PerformClick()
                   ' Two rounds try both ways back: the menu exit in the first and closing the
                   ' form in the second.
                   For i = 1 To 2
                       Ui.Answers.Enqueue(DialogResult.Yes)
                       ' An unknown code answered Yes swaps the sales screen for the products
                       ' screen with the add panel open.
                       m.Tbarcode.Text = "9999999"
                       Ui.Press(m.Tbarcode, ChrW(13))
                       Dim f = App.frmallproduct
                       Assert.True(f.Visible)
                       Assert.True(f.pproduct.Visible)
                       Assert.False(m.Visible)
                       f.bttnexit_pro.PerformClick()
                       If i = 1 Then f.TS_main_exit.PerformClick() Else f.Close()
                       Assert.True(m.Visible)
                   Next
                   ' The sale number is still 000001 after both round trips.
                   Assert.Equal("000001", m.Lrunid.Text)
               End Sub)
    End Sub

End Class
