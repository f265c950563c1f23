''' <summary>Unpaid bills (frmPay), opened as frmMain opens it (New frmPay).</summary>
Public Class PayTests

    ''' <summary>Two lines of one sale on 1 March, VAT included, due on the pay date.</summary>
    Friend Shared Sub Sale(ByVal run_id As String, ByVal member As String, ByVal payDate As String, ByVal total As Double, ByVal paid As Boolean)
        ' Each of the two lines gets total / 2 and also the full total, so the halves add back up
        ' to the bill total. The VAT argument is the 7% share already inside the total, e.g. 535 *
        ' 7 / 107 = 35.00 and 100 * 7 / 107 = 6.54 after rounding.
        For i = 1 To 2
            SaleTests.SaleLine(run_id, member, "2024-03-01", paid, "P00000" & i, 1, total / 2, 10, total, 0, Math.Round(total * 7 / 107, 2), 20, payDate)
        Next
    End Sub

    ''' <summary>
    ''' Two unpaid bills, 000001 for 00001 and 000002 for 00002, and two paid ones, one of them for
    ''' the walk-in customer 00000. No expected list below holds either of the paid bills 000003 or
    ''' 000004.
    ''' </summary>
    Private Shared Function Opened() As frmPay
        MemberTests.Members()
        Sale("000001", "00001", "2024-03-10", 535, False)
        Sale("000002", "00002", "2024-03-20", 214, False)
        Sale("000003", "00001", "2024-03-15", 100, True)
        Sale("000004", "00000", "2024-03-01", 50, True)
        Dim f As New frmPay
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Sale numbers from the second column of the result grid, in the order shown.
    ''' </summary>
    Private Shared Function Listed(ByVal f As frmPay) As String()
        Return f.dgvreportsale.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString).ToArray()
    End Function

    <Fact>
    Public Sub Finds_the_unpaid_bills_of_a_picked_customer()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Opens the customer picker. Searching it and double-clicking its first row
                   ' copies the picked id into Tcusid.
                   f.Bcusmember.PerformClick()
                   f.Tkeywordcus.Text = "สมชาย"
                   MemberTests.KeyUp(f.Tkeywordcus)
                   Ui.DoubleClick(f.dgvcusmember, 0)
                   Assert.Equal("00001", f.Tcusid.Text)
                   f.Bprocess_report.PerformClick()
                   ' 00001 also has the paid bill 000003, so only 000001 remains. Lsum is 535.00,
                   ' not 1070.00, because the bill's two sale rows count once.
                   Assert.Equal({"000001"}, Listed(f))
                   Assert.Equal("535.00", f.Lsum.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Finds_an_unpaid_bill_by_sale_number()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Rrun_id.Checked = True
                   f.Trun_id.Text = "000002"
                   ' Enter in Trun_id starts the search by sale number, once Rrun_id has been
                   ' chosen.
                   Ui.Press(f.Trun_id, Chr(13))
                   Assert.Equal({"000002"}, Listed(f))
                   Assert.Equal("214.00", f.Lsum.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Due_date_range_takes_both_edge_days_and_nothing_outside()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Two more unpaid bills: one due a day before the range and one a day after it,
                   ' to prove the edges are exact.
                   Sale("000005", "00001", "2024-03-09", 10, False)
                   Sale("000006", "00002", "2024-03-21", 20, False)
                   f.Rdate.Checked = True
                   ' The begin value has an afternoon time and the end value a morning time, yet
                   ' the bills on both edge days are found, so only the day part of each picker
                   ' counts. The sum is 749.00 = 535 + 214.
                   f.dtp_begin.Value = New Date(2024, 3, 10, 15, 30, 0)
                   f.dtp_end.Value = New Date(2024, 3, 20, 8, 0, 0)
                   f.Bprocess_report.PerformClick()
                   Assert.Equal({"000001", "000002"}, Listed(f))
                   Assert.Equal("749.00", f.Lsum.Text)
                   f.dtp_begin.Value = New Date(2024, 3, 11)
                   f.dtp_end.Value = New Date(2024, 3, 19)
                   f.Bprocess_report.PerformClick()
                   ' A range that holds no due day gives an empty grid, a zero sum and exactly one
                   ' message.
                   Assert.Empty(Listed(f))
                   Assert.Equal("0.00", f.Lsum.Text)
                   Assert.Equal({"ไม่มีข้อมูลค้างชำระเงิน"}, Ui.Messages)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub All_lists_every_unpaid_credit_bill()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' Lists every unpaid bill whatever the customer or day: 535 + 214 = 749.00.
                   f.Bprocess_report_all.PerformClick()
                   Assert.Equal({"000001", "000002"}, Listed(f))
                   Assert.Equal("749.00", f.Lsum.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Marking_a_bill_paid_updates_its_rows_and_drops_it_from_the_list()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Bprocess_report_all.PerformClick()
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   ' The context-menu action works on the current row, the first bill 000001.
                   ' After confirming, both of its sale rows are marked paid, the list reloads and
                   ' the sum drops to 214.00.
                   f.CMS_cashnow.PerformClick()
                   Assert.Equal(2L, Ui.Sql("select count(*) from sale where run_id='000001' and sale_pay='ชำระเงินแล้ว'"))
                   Assert.Equal({"000002"}, Listed(f))
                   Assert.Equal("214.00", f.Lsum.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Invoice_prints_the_picked_bill_with_the_customer_address_and_shop()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Bprocess_report_all.PerformClick()
                   f.dgvreportsale.CurrentCell = f.dgvreportsale.Rows(1).Cells(0)
                   ' Both shared values are blanked first, so the asserts prove the print routine
                   ' filled them for the picked bill. That is row 1, bill 000002 of customer
                   ' 00002.
                   member_address = "" : Bsh_name = ""
                   Dim page = Ui.Drawn(f.PrnDocINV)
                   Assert.Equal("2 ถนนพหลโยธิน", member_address)
                   Assert.Equal("ร้านของฉัน", Bsh_name)
                   ' The signature row is the last thing drawn, below the total.
                   Assert.True(Ui.Ink(page, 0, 650, 800, 680))
                   ' A bill under one baht.
                   Sale("000005", "00002", "2024-03-25", 0.5, False)
                   f.Bprocess_report_all.PerformClick()
                   ' The new bill is found by its sale number rather than by assuming its position
                   ' in the list.
                   f.dgvreportsale.CurrentCell = f.dgvreportsale.Rows(Array.IndexOf(Listed(f), "000005")).Cells(0)
                   ' A total under one baht must still reach the signature row.
                   Assert.True(Ui.Ink(Ui.Drawn(f.PrnDocINV), 0, 650, 800, 680))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Report_shows_the_listed_bills()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.Bprocess_report_all.PerformClick()
                   ' Bprint sends the listed bills to the report. pro_sum carries the bill total,
                   ' 535, not a half line amount.
                   f.Bprint.PerformClick()
                   Dim viewer = Application.OpenForms.OfType(Of frmrptPay).Single()
                   Dim rows = CType(viewer.crvPay.ReportSource, rptPay).DataSource.Tables("dtPay").Rows
                   Assert.Equal({"000001", "000002"}, rows.Cast(Of DataRow).Select(Function(r) r("run_id").ToString))
                   Assert.Equal(535.0, rows(0)("pro_sum"))
                   ' pay_date comes out as day/month/year with the Buddhist-era year, which is 543
                   ' above the year stored.
                   Assert.Equal("10/03/2567", rows(0)("pay_date"))
                   viewer.Close()
                   f.Close()
               End Sub)
    End Sub

End Class
