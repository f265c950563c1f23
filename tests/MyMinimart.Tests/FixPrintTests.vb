Imports System.IO

''' <summary>Repair-job prints, receipt, report, income, remarks and photo (frmFix).</summary>
Public Class FixPrintTests

    ''' <summary>Opens the job from the list, as the user does.</summary>
    Private Shared Function OpenJob() As frmFix
        ' Opens the list tab and searches with the search box left empty; the tests below expect
        ' that search to list every seeded job.
        Dim f = FixTests.OpenFix()
        f.TabControl1.SelectTab(1)
        f.Bsearch_cus.PerformClick()
        ' Double-clicking row 0 loads the first listed job into the form, so the print buttons
        ' below work on a saved job.
        Ui.DoubleClick(f.dgvfix, 0)
        Return f
    End Function

    <Fact>
    Public Sub Receipt_and_return_slip_print_one_copy_or_original_and_copy()
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' These remark texts are checked at the end against the refix1 and regive1
                   ' globals, after both documents have been drawn.
                   Ui.Sql("update remark set refix1='Keep this receipt',regive1='Warranty 30 days'")
                   FixTests.SeedJob("00001", "Somchai", "0811111111", "PO")
                   Dim f = OpenJob()
                   ' Both the repair receipt and the return slip must obey the same print_copy
                   ' rule.
                   For Each doc In {f.PrnDoc, f.PrnDoc2}
                       ' With print_copy 0 there is ink in the upper band (y 30 to 540) and none
                       ' in the lower band (y 560 to 1170), so a single copy fills only the top
                       ' half of the page.
                       print_copy = 0
                       Dim one = Ui.Drawn(doc)
                       Assert.True(Ui.Ink(one, 0, 30, 850, 540))
                       Assert.False(Ui.Ink(one, 0, 560, 850, 1170))
                       ' With print_copy 1 the lower band (y 600 to 1100) must also have ink,
                       ' which means a second copy is drawn below the first.
                       print_copy = 1
                       Assert.True(Ui.Ink(Ui.Drawn(doc), 0, 600, 850, 1100))
                   Next
                   ' The globals hold the remark lines and the shop name after printing, which
                   ' shows the print path read them from the database.
                   Assert.Equal({"Keep this receipt", "Warranty 30 days", "ร้านของฉัน"}, {refix1, regive1, Bsh_name})
               End Sub)
    End Sub

    <Fact>
    Public Sub Cash_receipt_follows_saved_shop_data_and_the_print_copy_tick_without_a_restart()
        Ui.Run(Sub()
                   Ui.Fresh()
                   FixTests.SeedJob("00001", "Somchai", "0811111111", "PO")
                   Dim f = OpenJob()
                   f.Bprn_Pbill.PerformClick()
                   ' This is the bill drawn before the shop settings change; it must have no
                   ' second copy in the lower band.
                   Dim before = Ui.Drawn(Application.OpenForms.OfType(Of frmBill).Last.PrnDocBill)
                   Assert.False(Ui.Ink(before, 0, 600, 850, 1100))
                   ' The queued callback handles the shop-data dialog that Bdatashop opens: it
                   ' saves a new shop name and ticks the print-copy box, all within the same run
                   ' of the program.
                   Ui.Dialogs.Enqueue(Sub(d)
                                          Dim shop = DirectCast(d, frmDatashop)
                                          shop.Bedit.PerformClick()
                                          shop.Tname.Text = "ร้านใหม่"
                                          shop.Bsave.PerformClick()
                                          shop.CprintCopy.Checked = True
                                          shop.Close()
                                      End Sub)
                   App.frmMenu.Bdatashop.PerformClick()
                   ' The job and bill are opened again, and they must pick up the new name and the
                   ' copy setting without a restart.
                   f = OpenJob()
                   f.Bprn_Pbill.PerformClick()
                   Dim b = Application.OpenForms.OfType(Of frmBill).Last
                   Assert.EndsWith("ร้านใหม่", b.Text)
                   Dim after = Ui.Drawn(b.PrnDocBill)
                   Assert.True(Ui.Ink(after, 0, 600, 850, 1100))
                   ' The alpha values along pixel row 68 must differ between the two bills, so the
                   ' new shop name changes what is drawn in that row.
                   Assert.NotEqual(Enumerable.Range(0, 850).Select(Function(x) before.GetPixel(x, 68).A), Enumerable.Range(0, 850).Select(Function(x) after.GetPixel(x, 68).A))
               End Sub)
    End Sub

    <Fact>
    Public Sub Write_receipt_starts_from_the_job_price_and_the_total_follows_the_lines()
        Ui.Run(Sub()
                   Ui.Fresh()
                   FixTests.SeedJob("00001", "Somchai", "0811111111", "PO")
                   Dim f = OpenJob()
                   f.Bprn_Pbill.PerformClick()
                   Dim b = Application.OpenForms.OfType(Of frmBill).Last
                   ' The first bill line starts at 300, the Tcost_cus that SeedJob writes, and the
                   ' total shows it with two decimals.
                   Assert.Equal("300", b.dgvBill.Rows(0).Cells(3).Value.ToString)
                   Assert.Equal("300.00", b.Ttotal.Text)

                   ' The current cell is set first so that the cell-end-edit handler sees row 0,
                   ' column 1 as the edited cell; the edited text must then be stored as billdata
                   ' row '01'.
                   b.dgvbill_data.CurrentCell = b.dgvbill_data.Rows(0).Cells(1)
                   b.dgvbill_data.Rows(0).Cells(1).Value = "Cleaning"
                   Ui.Raise(b.dgvbill_data, "OnCellEndEdit", New DataGridViewCellEventArgs(1, 0))
                   Assert.Equal("Cleaning", Ui.Sql("select Bdata from billdata where Bid='01'"))

                   b.Badd_row.PerformClick()
                   b.dgvBill.CurrentCell = b.dgvBill.Rows(1).Cells(1)
                   ' Double-clicking the saved text copies it into the current cell of the new
                   ' bill line, which is row 1, column 1.
                   Ui.DoubleClick(b.dgvbill_data, 0)
                   Assert.Equal("Cleaning", b.dgvBill.Rows(1).Cells(1).Value)
                   b.dgvBill.Rows(1).Cells(2).Value = "2"
                   ' Quantity 2 at 150 gives 300, and adding the first line's 300 gives the
                   ' expected total of 600.00.
                   b.dgvBill.Rows(1).Cells(3).Value = "150"
                   Assert.Equal("600.00", b.Ttotal.Text)

                   ' Deleting a line must take the total back to 300.00; a fractional price of 0.5
                   ' must then give 0.50 rather than being rounded away.
                   b.CMSbill_del.PerformClick()
                   Assert.Equal(1, b.dgvBill.RowCount)
                   Assert.Equal("300.00", b.Ttotal.Text)
                   b.dgvBill.Rows(0).Cells(3).Value = "0.5"
                   Assert.Equal("0.50", b.Ttotal.Text)
                   Ui.Drawn(b.PrnDocBill)
                   ' Drawing the bill with the 0.5 price must not produce the error message.
                   Assert.DoesNotContain("การทำรายการผิดพลาด โปรดตรวจสอบข้อมูล !!!", Ui.Messages)
                   b.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Job_list_report_carries_the_listed_jobs()
        Ui.Run(Sub()
                   Ui.Fresh()
                   FixTests.SeedJob("00001", "Somchai", "0811111111", "PO")
                   FixTests.SeedJob("00002", "Anan", "0822222222", "PO")
                   Dim f = FixTests.OpenFix()
                   f.TabControl1.SelectTab(1)
                   f.Bsearch_cus.PerformClick()
                   f.Bfix_print.PerformClick()
                   Dim r = Application.OpenForms.OfType(Of frmrptFix).Last
                   ' The report's data source table dtfix must carry both listed jobs, in list
                   ' order.
                   Dim rows = CType(r.crvFix.ReportSource, rptFix).DataSource.Tables("dtfix").Rows
                   Assert.Equal(2, rows.Count)
                   ' The second row is job 00002, and its qty column holds 2.
                   Assert.Equal({"00002", "Anan", "2"}, {rows(1)("Trun_id"), rows(1)("Tcus"), rows(1)("qty")})
                   r.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Income_by_return_date_and_by_product_type_with_totals()
        Ui.Run(Sub()
                   Ui.Fresh()
                   Ui.Sql("insert into groupcus values('001','Notebook')")
                   Ui.Sql("insert into groupcus values('002','Printer')")
                   FixTests.SeedJob("00001", "Somchai", "0811111111", "PO", "2024-03-10 00:00:00", "001")
                   FixTests.SeedJob("00002", "Anan", "0822222222", "PO", "2024-03-12 00:00:00", "002")
                   FixTests.SeedJob("00003", "Anong", "0833333333", "PO", "2024-03-15 00:00:00", "001")
                   FixTests.SeedJob("00004", "Arun", "0844444444", "PO", "2024-04-01 00:00:00", "001")
                   Ui.Sql("update fix set Tcost=1000,Tcost_cus=1500.5,Tmoney=500.5 where Trun_id='00003'")
                   Dim f = FixTests.OpenFix()
                   f.TabControl1.SelectTab(2)
                   f.dtpmoney1.Value = New Date(2024, 3, 10)
                   f.dtpmoney2.Value = New Date(2024, 3, 15)
                   f.Bmoney_date.PerformClick()
                   Assert.Equal(3, f.dgvmoney.RowCount)
                   Assert.Equal({"3", "1,200.00", "2,100.50", "900.50"}, {f.Lqty.Text, f.Lcost.Text, f.Lcost_cus.Text, f.Lmoney.Text})

                   f.Bmoney_pro.PerformClick()
                   Assert.Equal(2, f.dgvmoney.RowCount)
                   Assert.Equal({"Notebook", "2", "700.5"}, {f.dgvmoney.Rows(0).Cells(0).Value.ToString, f.dgvmoney.Rows(0).Cells(1).Value.ToString, f.dgvmoney.Rows(0).Cells(4).Value.ToString})
                   Assert.Equal({"3", "900.50"}, {f.Lqty.Text, f.Lmoney.Text})

                   f.dtpmoney1.Value = New Date(2023, 1, 1)
                   f.dtpmoney2.Value = New Date(2023, 1, 2)
                   f.Bmoney_date.PerformClick()
                   Assert.Equal({"0", "0.00"}, {f.Lqty.Text, f.Lmoney.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Remark_lines_are_edited_saved_and_printed_on_the_next_receipt()
        Ui.Run(Sub()
                   Ui.Fresh()
                   ' Only refix1 and regive3 are set, so the checks below can tell whether saving
                   ' refix1 also changes regive3.
                   Ui.Sql("update remark set refix1='old line',regive3='give line'")
                   FixTests.SeedJob("00001", "Somchai", "0811111111", "PO")
                   Dim f = OpenJob()
                   f.TabControl1.SelectTab(3)
                   f.Bshow_remark.PerformClick()
                   ' The same remark shows in the editable box and in the display box.
                   Assert.Equal({"old line", "old line", "give line"}, {f.Trefix1.Text, f.Tshow_fix1.Text, f.Tshow_give3.Text})
                   Assert.True(f.Trefix1.ReadOnly)

                   f.Bremark_edit.PerformClick()
                   Assert.False(f.Trefix1.ReadOnly)
                   f.Trefix1.Text = "cancelled line"
                   ' Cancel must restore the stored text and make the box read-only again.
                   f.Bremark_cancel.PerformClick()
                   Assert.Equal("old line", f.Trefix1.Text)
                   Assert.True(f.Trefix1.ReadOnly)

                   f.Bremark_edit.PerformClick()
                   f.Trefix1.Text = "new line"
                   ' Saving must write only the edited line: refix1 changes while regive3 keeps
                   ' its value, and the display box follows the new text.
                   f.Bremark_save.PerformClick()
                   Assert.Equal("new line", Ui.Sql("select refix1 from remark"))
                   Assert.Equal("give line", Ui.Sql("select regive3 from remark"))
                   Assert.Equal("new line", f.Tshow_fix1.Text)
                   Assert.True(f.Trefix1.ReadOnly)
                   ' Drawing the receipt loads the refix1 global, which must now hold the saved
                   ' line.
                   Ui.Drawn(f.PrnDoc)
                   Assert.Equal("new line", refix1)
               End Sub)
    End Sub

    <Fact>
    Public Sub Photo_picked_for_a_job_is_saved_and_shown_on_it()
        Ui.Run(Sub()
                   Dim db = Ui.Fresh()
                   ' pro_client is shared state, so it is set to True here for the picture feature
                   ' and reset to False at the end, leaving later tests to start with False.
                   pro_client = True
                   ' A blank 320 by 240 image is written next to the test database to serve as the
                   ' picked photo.
                   Dim source = Path.Combine(Path.GetDirectoryName(db), "device.png")
                   Using img As New Bitmap(320, 240)
                       img.Save(source)
                   End Using
                   FixTests.SeedJob("00001", "Somchai", "0811111111", "PO")
                   Dim f = OpenJob()
                   f.Btakepicture.PerformClick()
                   Dim p = App.frmSavePic
                   p.Tpath.Text = source
                   p.Bsave.PerformClick()
                   ' Saving stores the photo as a .jpg named after the job number in the Picture
                   ' folder under PicPath.
                   Assert.True(File.Exists(Path.Combine(PicPath, "Picture", "00001.jpg")))
                   Assert.Equal(320, f.PicCapture.Image.Width)
                   ' The image is cleared and the job is reopened from the list, so a width of 320
                   ' proves the picture is read back from the saved file.
                   f.PicCapture.Image = Nothing
                   f.TabControl1.SelectTab(1)
                   Ui.DoubleClick(f.dgvfix, 0)
                   Assert.Equal(320, f.PicCapture.Image.Width)
                   pro_client = False
               End Sub)
    End Sub

End Class
