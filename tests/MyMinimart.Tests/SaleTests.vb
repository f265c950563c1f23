''' <summary>The sales screen (frmMain) from the menu's sales button, and the screens it opens.</summary>
Public Class SaleTests

    ' Two groups, three products, two customers besides the walk-in 00000; the sales screen open.
    Friend Shared Function OpenSales() As frmMain
        ' The data below is inserted on top of whatever Ui.Fresh leaves.
        Ui.Fresh()
        Ui.Sql("INSERT INTO groupproduct VALUES ('001','เครื่องดื่ม'),('002','ขนม')")
        ' Stock 20, 5 and 12; prices 10, 15 and 20; costs 6, 10 and 12. Later tests rely on these,
        ' for example 20 - 2 sold = 18.
        Ui.Sql("INSERT INTO product VALUES ('2024-01-05 00:00:00','8850001','001','น้ำดื่ม',20,'ขวด',10,6)," &
               "('2024-01-05 00:00:00','8850002','001','กาแฟกระป๋อง',5,'กระป๋อง',15,10)," &
               "('2024-01-05 00:00:00','8850003','002','ขนมปังกรอบ',12,'ห่อ',20,12)")
        Ui.Sql("INSERT INTO member VALUES ('00001','','สมชาย','ร้านสมชาย','','','',''),('00002','','สมหญิง','ร้านสมหญิง','','','','')")
        ' The menu's sales button must create the form afresh. Returning App.frmMain afterwards
        ' then gives the form that click opened, not one left over from an earlier test.
        App.frmMain = Nothing
        App.frmMenu.Show()
        App.frmMenu.Bsale.PerformClick()
        Return App.frmMain
    End Function

    ' One saved line: bill-level figures repeat on every line, as frmMain saves them; pay date the sale day unless given.
    Friend Shared Sub SaleLine(ByVal run_id As String, ByVal member As String, ByVal day As String, ByVal paid As Boolean,
                                ByVal code As String, ByVal qty As Integer, ByVal unit As Double, ByVal cost As Double,
                                ByVal billSum As Double, ByVal vatType As Integer, ByVal vatCost As Double, ByVal billCost As Double,
                                Optional ByVal payDay As String = Nothing)
        ' The 17 values fill the placeholders in order. The pre-VAT total is billSum when vatType
        ' is 1 (VAT added) and billSum - vatCost when it is 0. For example, 000002 gives 30 - 1.96
        ' = 28.04. The line amount is qty × unit, the line cost is qty × cost, and the pay date
        ' falls back to the sale day.
        Ui.Sql("INSERT INTO sale VALUES (?,?,?,?,'',?,?,'',?,0,?,?,7,?,?,?,?,?,?,'admin','10:00',?,?)",
               run_id, member, day & " 00:00:00", code, code, qty, unit, qty * unit, vatType, billSum - vatCost * (1 - vatType), vatCost,
               billSum, cost, qty * cost, billCost, If(paid, "ชำระเงินแล้ว", "ยังไม่ชำระเงิน"), If(payDay, day) & " 00:00:00")
    End Sub

    ' 000001: 00001 on 1 March, unpaid, VAT added: 3 x 8850001 + 1 x 8850003 = 50 + 3.50 VAT, cost 30.
    ' 000002: 00002 on 5 March, paid, VAT included: 2 x 8850002 = 30, cost 20.
    ' 000003: 00001 on 5 March, paid: 1 x 8850001 = 10, cost 6.
    Private Shared Sub ThreeSales()
        ' Both lines of 000001 carry the bill figures 50, 3.5 and 30. 3 × 10 + 1 × 20 = 50, and
        ' costs 18 + 12 = 30.
        SaleLine("000001", "00001", "2024-03-01", False, "8850001", 3, 10, 6, 50, 1, 3.5, 30)
        SaleLine("000001", "00001", "2024-03-01", False, "8850003", 1, 20, 12, 50, 1, 3.5, 30)
        SaleLine("000002", "00002", "2024-03-05", True, "8850002", 2, 15, 10, 30, 0, 1.96, 20)
        SaleLine("000003", "00001", "2024-03-05", True, "8850001", 1, 10, 6, 10, 0, 0.65, 6)
    End Sub

    Friend Shared Sub Scan(ByVal m As frmMain, ByVal code As String)
        m.Tbarcode.Text = code
        ' ChrW(13) is Enter, which makes the screen look the code up and add it as a line.
        Ui.Press(m.Tbarcode, ChrW(13))
    End Sub

    Private Shared Function Opened(Of T As Form)() As T
        ' Last picks the most recently opened form of that type when more than one is open.
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    <Fact>
    Public Sub Sales_button_opens_the_sales_screen_and_closing_it_shows_the_menu()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   Assert.True(m.Visible)
                   ' The menu is hidden while the sales screen is shown and comes back when it
                   ' closes.
                   Assert.False(App.frmMenu.Visible)
                   m.TS_main_exit.PerformClick()
                   Assert.True(App.frmMenu.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Open_sale_takes_the_next_number_until_the_trial_limit_of_50_rows()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   ' 49 walk-in rows numbered 000001 to 000049, one row each.
                   For i = 1 To 49
                       SaleLine(i.ToString("000000"), "00000", "2024-03-01", True, "8850001", 1, 10, 6, 10, 0, 0.65, 6)
                   Next
                   m.Bopen.PerformClick()
                   ' The next number is one past the highest saved, and with 49 rows selling is
                   ' still allowed.
                   Assert.Equal("000050", m.Lrunid.Text)
                   Assert.True(m.Bpay.Enabled)
                   ' Writing a 50th row directly reaches the limit. The open sale is then
                   ' cancelled (Yes confirms), so the next open has to check again.
                   SaleLine("000050", "00000", "2024-03-01", True, "8850001", 1, 10, 6, 10, 0, 0.65, 6)
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   m.Bcancel.PerformClick()
                   m.Bopen.PerformClick()
                   Assert.Contains("สิ้นสุดอายุการใช้งาน", Ui.Messages.Last())
                   Assert.False(m.Bpay.Enabled)
                   ' At the limit, both paying and scanning are switched off.
                   Assert.False(m.Tbarcode.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Finds_products_by_name_or_code_and_by_group()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   m.Bopen.PerformClick()
                   m.Tproname.Text = "กาแฟ"
                   ' Enter in the name box searches by name; this text matches only 8850002.
                   Ui.Press(m.Tproname, ChrW(13))
                   Assert.Equal("8850002", m.dgvsearchproduct.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value)
                   m.Tproname.Text = "0003"
                   ' The same box matches part of a code, and the label shows the count found in
                   ' brackets.
                   Ui.Press(m.Tproname, ChrW(13))
                   Assert.Equal("[1]", m.lbl_pro_find.Text)
                   m.Rprogroup.Checked = True
                   ' In group mode, the group list is shown. Row 0 is group 001, and searching
                   ' lists its two products in code order.
                   m.Bshowgrp.PerformClick()
                   Ui.DoubleClick(m.dgvgrppro, 0)
                   m.Bsearchpro.PerformClick()
                   Assert.Equal({"8850001", "8850002"}, m.dgvsearchproduct.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
               End Sub)
    End Sub

    <Fact>
    Public Sub Adds_lines_by_barcode_and_double_click_and_deletes_one()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   m.Bopen.PerformClick()
                   Scan(m, "8850001")
                   ' A second scan of the same code adds to the first line's quantity instead of
                   ' adding a row.
                   Scan(m, "8850001")
                   ' Row 2 of the product search grid is 8850003, added as a second line.
                   Ui.DoubleClick(m.dgvsearchproduct, 2)
                   Assert.Equal(2, m.dgvsale.RowCount)
                   Assert.Equal("2", CStr(m.dgvsale.Rows(0).Cells(4).Value))
                   Assert.Equal("8850003", m.dgvsale.Rows(1).Cells(1).Value)
                   ' No declines the question asked after the not-found message, and the screen
                   ' must stay open with its lines kept.
                   Ui.Answers.Enqueue(DialogResult.No)
                   Scan(m, "9999")
                   Assert.StartsWith("ไม่พบรายการสินค้า", Ui.Messages.Last())
                   Assert.True(m.Visible)
                   Assert.Equal(2, m.dgvsale.RowCount)
                   ' The context-menu delete acts on the current row, so row 0 (8850001) is
                   ' selected first.
                   m.dgvsale.CurrentCell = m.dgvsale.Rows(0).Cells(1)
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   m.CMS_delproduct.PerformClick()
                   Assert.Equal("8850003", m.dgvsale.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value)
                   ' Only 8850003 at 20 is left.
                   Assert.Equal("20.00", m.Ttotal.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_quantity_above_the_stock_is_refused()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   m.Bopen.PerformClick()
                   Scan(m, "8850002")
                   ' 8850002 has stock 5, so a quantity of 6 is refused and the cell is reset to
                   ' 0.
                   m.dgvsale.Rows(0).Cells(4).Value = "6"
                   Assert.Contains("มีไม่เพียงพอ", Ui.Messages.Last())
                   Assert.Equal("0", CStr(m.dgvsale.Rows(0).Cells(4).Value))
                   m.dgvsale.Rows(0).Cells(4).Value = "5"
                   ' 5 × 15 = 75.00 is accepted.
                   Assert.Equal("75.00", m.Ttotal.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub VAT_included_and_VAT_added_give_the_totals_and_the_words()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   m.Bopen.PerformClick()
                   Scan(m, "8850001")
                   Scan(m, "8850001")
                   Scan(m, "8850001")
                   Scan(m, "8850003")
                   Assert.True(m.Rvatin.Checked)
                   ' VAT included is the default. 50 / 1.07 = 46.728, shown as 46.73, and the VAT
                   ' is 50.00 - 46.73 = 3.27.
                   Assert.Equal({"46.73", "3.27", "50.00", "ห้าสิบบาทถ้วน"}, {m.Tsum_Novat.Text, m.Tvat_value.Text, m.Ttotal.Text, m.TThaiBaht.Text})
                   m.Rvatout.Checked = True
                   ' VAT added puts 7% on top: 3.50, for 53.50.
                   Assert.Equal({"50.00", "3.50", "53.50", "ห้าสิบสามบาทห้าสิบสตางค์"}, {m.Tsum_Novat.Text, m.Tvat_value.Text, m.Ttotal.Text, m.TThaiBaht.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub A_customer_shows_the_unpaid_balance_and_credit_is_refused_for_00000()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   ThreeSales()
                   m.Bopen.PerformClick()
                   Ui.Answers.Enqueue(DialogResult.No)
                   ' The walk-in 00000 is the customer at open. Credit is refused with a message,
                   ' answered No, and cash is selected again.
                   m.Rpay_credit.Checked = True
                   Assert.StartsWith("ลูกค้าทั่วไป ไม่สามารถชำระด้วยเงินเชื่อได้", Ui.Messages.Last())
                   Assert.True(m.Rpay_cash.Checked)
                   m.Bcusmember.PerformClick()
                   Ui.DoubleClick(m.dgvcusmember, 1)
                   ' The balance shown is the unpaid bills only: 000001 at 50 + 3.50 = 53.50. Paid
                   ' 000003 is not counted.
                   Assert.Equal({"00001", "สมชาย", "53.50"}, {m.Tcusid.Text, m.Tcusname.Text, m.Lsum.Text})
                   Dim shown = Ui.Messages.Count
                   m.Rpay_credit.Checked = True
                   Assert.True(m.Rpay_credit.Checked)
                   ' For a named customer, credit is accepted with no further message.
                   Assert.Equal(shown, Ui.Messages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_writes_a_row_a_line_cuts_the_stock_lists_the_sale_under_today_and_counts_on()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   Ui.Sql("INSERT INTO product VALUES ('2024-01-05 00:00:00','8850004','002','กระเช้าของขวัญ',3,'ชุด',1500,1000)")
                   m.Bopen.PerformClick()
                   Scan(m, "8850001")
                   Scan(m, "8850001")
                   Scan(m, "8850003")
                   Scan(m, "8850004")
                   ' Stock taken in elsewhere while the sale is open stays.
                   Ui.Sql("update product set pro_qty=5 where pro_code='8850004'")
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   m.Bpay.PerformClick()
                   Assert.Equal("บันทึกข้อมูลการขายเสร็จสมบูรณ์", Ui.Messages.Last())
                   ' One row per distinct product: three.
                   Assert.Equal(3L, Ui.Sql("select count(*) from sale where run_id='000001'"))
                   ' pro_sum holds the bill total on every line: 20 + 20 + 1500 = 1540.
                   Assert.Equal(1540.0, Ui.Sql("select pro_sum from sale where pro_code='8850003'"))
                   ' 20 - 2 = 18 and 12 - 1 = 11.
                   Assert.Equal(18L, Ui.Sql("select pro_qty from product where pro_code='8850001'"))
                   Assert.Equal(11L, Ui.Sql("select pro_qty from product where pro_code='8850003'"))
                   Assert.Equal(4L, Ui.Sql("select pro_qty from product where pro_code='8850004'"))
                   ' The list's default dates must include the day of the sale just saved, since
                   ' it appears without setting them.
                   m.TS_pro_out2.PerformClick()
                   Dim f = Opened(Of frmReportSale2)()
                   f.Bprocess_report.PerformClick()
                   Assert.Equal({"000001", "1,540.00"}, {CStr(f.dgvreportsale.Rows.Cast(Of DataGridViewRow).Single().Cells(0).Value), f.Lsale.Text})
                   f.Close()
                   m.Bopen.PerformClick()
                   ' The saved number is taken, so the next sale is 000002.
                   Assert.Equal("000002", m.Lrunid.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Looks_up_a_saved_sale_by_its_number()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   ThreeSales()
                   m.Bsale_no.PerformClick()
                   m.Tkeyword_no.Text = "000001"
                   m.Bkeyword_no.PerformClick()
                   ' 000001 has two lines, and its total is 50 + 3.50 VAT.
                   Assert.Equal(2, m.dgvsale2.RowCount)
                   Assert.Equal({"สมชาย", "53.50"}, {m.Tcusname.Text, m.Ttotal.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Sales_list_totals_paid_unpaid_and_all_bills_by_date_and_customer_and_prints()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   ThreeSales()
                   m.TS_pro_out2.PerformClick()
                   Dim f = Opened(Of frmReportSale2)()
                   Assert.False(m.Visible)
                   f.dtp_begin.Value = #3/1/2024#
                   f.dtp_end.Value = #3/5/2024#
                   f.Bprocess_report.PerformClick()
                   Assert.Equal({"000001", "000002", "000003"}, f.dgvreportsale.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
                   ' Paid bills are 000002 and 000003: 30 + 10 = 40.00, cost 20 + 6 = 26.00, and
                   ' profit 14.00.
                   Assert.Equal({"2", "40.00", "26.00", "14.00"}, {f.Lqty.Text, f.Lsale.Text, f.Lcost.Text, f.Lprofit.Text})
                   ' Unpaid is 000001 with its VAT included in the sale: 53.50 - 30.00 = 23.50.
                   Assert.Equal({"1", "53.50", "30.00", "23.50"}, {f.Lqty1.Text, f.Lsale1.Text, f.Lcost1.Text, f.Lprofit1.Text})
                   ' All bills: 3, with 93.50 - 56.00 = 37.50.
                   Assert.Equal({"3", "93.50", "56.00", "37.50"}, {f.Lqty2.Text, f.Lsale2.Text, f.Lcost2.Text, f.Lprofit2.Text})
                   f.dtp_begin.Value = #3/2/2024#
                   f.Rname.Checked = True
                   f.Tcusid.Text = "00001"
                   ' From 2 March and for customer 00001, only 000003 is left.
                   f.Bprocess_report.PerformClick()
                   Assert.Equal("000003", f.dgvreportsale.Rows.Cast(Of DataGridViewRow).Single().Cells(0).Value)
                   f.Bprint.PerformClick()
                   Dim rpt = CType(Opened(Of frmrptReportSale2)().crvReportSale2.ReportSource, rptReportSale2)
                   Dim table = CType(rpt.DataSource, dsquasato).dtReportSale2
                   Assert.Equal(1, table.Count)
                   Dim row = table(0)
                   ' The printed report's data table holds just the filtered bill, with quantity 1
                   ' and sale 10.
                   Assert.Equal({"000003", "1", "10"}, {row.run_id, row.Sqty2, CStr(row.Psale2)})
                   Opened(Of frmrptReportSale2)().Close()
                   f.Close()
                   Assert.True(m.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub Best_sellers_rank_products_by_quantity_sold_between_two_dates()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   ThreeSales()
                   m.TS_bestsale.PerformClick()
                   Dim f = App.frmBestSale
                   f.dtp_begin.Value = #3/1/2024#
                   f.dtp_end.Value = #3/5/2024#
                   f.Bprocess_report.PerformClick()
                   ' Quantities sold are 3 + 1 = 4 for 8850001, then 2 and 1, ranked from most to
                   ' least.
                   Assert.Equal({"8850001:4", "8850002:2", "8850003:1"}, f.dgvbestsale.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & ":" & r.Cells(2).Value))
                   ' The sum of line amounts without VAT: 30 + 20 + 30 + 10 = 90.00.
                   Assert.Equal("90.00", f.Lsum.Text)
                   f.dtp_begin.Value = #3/5/2024#
                   f.Bprocess_report.PerformClick()
                   ' From 5 March only 000002 and 000003 count, so 8850002 (2) ranks above 8850001
                   ' (1).
                   Assert.Equal({"8850002", "8850001"}, f.dgvbestsale.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Return_puts_stock_back_and_takes_it_off_the_sale_never_more_than_sold_and_keeps_the_trial_count()
        Ui.Run(Sub()
                   Dim m = OpenSales()
                   ThreeSales()
                   ' With returns not permitted, the form opens with its return button off.
                   permit_return = "0"
                   m.TS_return.PerformClick()
                   Dim f = Opened(Of frmReturnProduct)()
                   Assert.False(f.Breturn.Enabled)
                   f.Close()
                   Assert.True(m.Visible)
                   permit_return = "1"
                   m.TS_return.PerformClick()
                   f = Opened(Of frmReturnProduct)()
                   f.Trun_id.Text = "000001"
                   f.Bsearch.PerformClick()
                   f.dgvsale.CurrentCell = f.dgvsale.Rows(0).Cells(0)
                   ' Row 0 is 8850001, sold 3, so returning 4 is refused.
                   f.Tqty_return.Text = "4"
                   f.Breturn.PerformClick()
                   Assert.StartsWith("จำนวนที่รับคืนมากกว่าจำนวนที่ขาย", Ui.Messages.Last())
                   ' Stock is unchanged at 20. ThreeSales wrote the rows directly and never cut
                   ' stock.
                   Assert.Equal(20L, Ui.Sql("select pro_qty from product where pro_code='8850001'"))
                   f.Tqty_return.Text = "1"
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   f.Breturn.PerformClick()
                   Assert.Equal(21L, Ui.Sql("select pro_qty from product where pro_code='8850001'"))
                   ' Returning 1 at 10 takes the line amount from 30 to 20 and the bill sum from
                   ' 50 to 40. The VAT becomes 7% of 40 = 2.8, and the bill cost goes from 30 - 6
                   ' to 24.
                   Assert.Equal("2|20.0|40.0|2.8|24.0", Ui.Sql("select pro_qty||'|'||pro_price||'|'||pro_sum||'|'||vat_cost||'|'||price_cost_sum_total from sale where run_id='000001' and pro_code='8850001'"))
                   ' With 000001's two rows, 000002, 000003 and these 46 rows, the table holds 50
                   ' rows.
                   For i = 5 To 50
                       SaleLine(i.ToString("000000"), "00000", "2024-03-01", True, "8850001", 1, 10, 6, 10, 0, 0.65, 6)
                   Next
                   f.dgvsale.CurrentCell = f.dgvsale.Rows(1).Cells(0)
                   f.Tqty_return.Text = "1"
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   f.Breturn.PerformClick()
                   ' Returning the whole line zeroes it instead of deleting it, so the row count
                   ' stays at 50.
                   Assert.Equal("0|0.0", Ui.Sql("select pro_qty||'|'||pro_price from sale where run_id='000001' and pro_code='8850003'"))
                   ' 12 + 1 = 13.
                   Assert.Equal(13L, Ui.Sql("select pro_qty from product where pro_code='8850003'"))
                   ' Every line of 000001 carries the bill sum, and 40 - 20 = 20.
                   Assert.Equal(20.0, Ui.Sql("select pro_sum from sale where run_id='000001'"))
                   f.Close()
                   Assert.True(m.Visible)
                   m.Bopen.PerformClick()
                   ' The table still holds 50 rows after the returns, so a new sale is refused.
                   Assert.Contains("สิ้นสุดอายุการใช้งาน", Ui.Messages.Last())
               End Sub)
    End Sub

End Class
