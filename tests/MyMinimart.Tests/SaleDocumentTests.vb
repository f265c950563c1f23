Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' The sales screen's printed documents, started from their buttons and menu items on a saved sale
''' of a customer with an address; each page is drawn on a bitmap through the form's own document.
''' </summary>
Public Class SaleDocumentTests

    ' Sale 000001 of 00001: 2 x 8850001, 8850002, 8850003 (55.00), then one line a product 88500nn
    ' up to the number of lines; saved.
    Private Shared Function SavedSale(Optional ByVal lines As Integer = 3, Optional ByVal vatAdded As Boolean = False, Optional ByVal rate As Integer = 7) As frmMain
        ' OpenSales seeds the three products and members 00001 and 00002. The address is set here
        ' because every document reads it from the member table when the page is drawn, and the
        ' blank-address test depends on that.
        Dim m = SaleTests.OpenSales()
        Ui.Sql("UPDATE member SET member_address='12 ถนนพหลโยธิน' WHERE member_id='00001'")
        ' The rate reaches the sales screen through the shop settings row. With the default of 7,
        ' a VAT-added sale of 55.00 totals 58.85. With 10 and VAT included, the same 55.00 splits
        ' into 50.00 + 5.00.
        Ui.Sql("UPDATE datashop SET sh_vat_rate=?", rate)
        Dim codes As New List(Of String) From {"8850001", "8850001", "8850002", "8850003"}
        ' With the default of 3 lines the loop is empty. The four scans make three lines, because
        ' a repeated code adds to its line's quantity. With lines = 10, products 8850004 to
        ' 8850010 are added, giving ten lines.
        For i = 4 To lines
            codes.Add("88500" & i.ToString("00"))
            ' Each extra product has stock 10, price 5 and cost 3, so scanning it once is never
            ' refused for stock.
            Ui.Sql("INSERT INTO product VALUES ('2024-01-05 00:00:00',?,'002','ขนม',10,'ห่อ',5,3)", codes.Last())
        Next
        m.Bopen.PerformClick()
        m.Bcusmember.PerformClick()
        ' Row 1 of the member list is customer 00001; SaleTests checks the same row gives that id.
        Ui.DoubleClick(m.dgvcusmember, 1)
        codes.ForEach(Sub(c) SaleTests.Scan(m, c))
        ' VAT mode is set after all the scans so the totals are recomputed once on the finished
        ' lines.
        m.Rvatout.Checked = vatAdded
        ' This answers the save confirmation that Bpay asks. Without it, the sale would not be
        ' saved and every print would be refused as in the first test.
        Ui.Answers.Enqueue(DialogResult.Yes)
        m.Bpay.PerformClick()
        Return m
    End Function

    ' Starts a print as a user does: OK in the printer dialog; gives the preview that opens (closed).
    Private Shared Function Preview(ByVal start As Action) As Form
        Dim shown As Form = Nothing
        ' Dialogs are served in the order they open. The printer dialog comes first and gets OK.
        ' The preview comes second and is kept, then closed so the test does not wait on it.
        Ui.Dialogs.Enqueue(Sub(f) f.DialogResult = DialogResult.OK)
        Ui.Dialogs.Enqueue(Sub(f)
                               shown = f
                               f.Close()
                           End Sub)
        start()
        ' Stays Nothing if no preview opened, so Assert.Same fails instead of matching.
        Return shown
    End Function

    <Fact>
    Public Sub Printing_an_unsaved_sale_is_refused()
        Ui.Run(Sub()
                   ' The sale is opened and scanned but never paid, so it is not saved.
                   Dim m = SaleTests.OpenSales()
                   m.Bopen.PerformClick()
                   SaleTests.Scan(m, "8850001")
                   For Each b In {m.Pprn_bill, m.Bprn_bill_full, m.Bsendpro, m.BPrn_Vat_And_Bill, m.BPrn_Vat_And_Send}
                       ' A closer is queued for each button. If a printer dialog did open, it
                       ' would not block, and the message check below would still fail on the
                       ' missing message.
                       Ui.Dialogs.Enqueue(Sub(f) f.Close()) ' a printer dialog, were one to open
                       b.PerformClick()
                   Next
                   ' The whole message list must be exactly five copies of the save-first message,
                   ' one per button, with nothing else.
                   Assert.Equal(Enumerable.Repeat("กรุณาบันทึกรายการขายก่อนสั่งพิมพ์", 5), Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub Receipt_is_a_half_page_with_original_and_copy_when_print_copy_is_on()
        Ui.Run(Sub()
                   Dim m = SavedSale(vatAdded:=True)
                   ' print_copy is a shared setting read when the page is drawn, so it can be
                   ' changed between drawings of the same document.
                   print_copy = 1
                   Assert.Same(m.PrnPreview, Preview(Sub() m.Pprn_bill.PerformClick()))
                   ' 55.00 plus 7% (3.85) gives 58.85, with the amount in words alongside.
                   Assert.Equal({"58.85", "ห้าสิบแปดบาทแปดสิบห้าสตางค์"}, {m.Ttotal.Text, m.TThaiBaht.Text})
                   ' Blanking these shared values proves the drawing loads the shop name and
                   ' member address itself, not from an earlier page.
                   Bsh_name = "" : member_address = ""
                   Dim page = Ui.Drawn(m.PrnDoc)
                   Assert.Equal({"ร้านของฉัน", "12 ถนนพหลโยธิน"}, {Bsh_name, member_address})
                   ' The copy's first line, on the lower half.
                   Assert.True(Ui.Ink(page, 40, 760, 780, 790))
                   print_copy = 0
                   ' With print_copy off, the lower half of the page, from y 560 down, must have
                   ' no ink: only the original is printed.
                   Assert.False(Ui.Ink(Ui.Drawn(m.PrnDoc), 0, 560, 850, 1100))
               End Sub)
    End Sub

    <Fact>
    Public Sub Receipt_of_more_than_nine_lines_is_a_full_page_asking_original_or_copy()
        Ui.Run(Sub()
                   Dim m = SavedSale(lines:=10)
                   ' No answers the original-or-copy question, and selects the copy label checked
                   ' next.
                   Ui.Answers.Enqueue(DialogResult.No)
                   ' Ten lines is over nine, so the bill menu item sends the sale to the full-page
                   ' document rather than the half-page one.
                   Assert.Same(m.PrnPreview_full, Preview(Sub() m.TS_Bill.PerformClick()))
                   Assert.Equal("สำเนา", copy_type)
                   ' The tenth line's code.
                   Assert.True(Ui.Ink(Ui.Drawn(m.PrnDoc_full), 45, 465, 145, 480))
               End Sub)
    End Sub

    <Fact>
    Public Sub Tax_invoice_takes_the_VAT_out_at_the_shop_rate()
        Ui.Run(Sub()
                   Dim m = SavedSale(rate:=10)
                   ' VAT included at 10%: 55.00 / 1.10 = 50.00 before VAT, and 5.00 VAT.
                   Assert.Equal({"50.00", "5.00", "55.00"}, {m.Tsum_Novat.Text, m.Tvat_value.Text, m.Ttotal.Text})
                   Assert.Same(m.PrnPreview2, Preview(Sub() m.TS_BillVat.PerformClick()))
                   ' The note under the signatures, the last thing on the page.
                   Assert.True(Ui.Ink(Ui.Drawn(m.PrnDoc2), 40, 1072, 400, 1095))
               End Sub)
    End Sub

    <Fact>
    Public Sub Delivery_note_is_a_half_page_with_original_and_copy_and_keeps_the_VAT_added_total()
        Ui.Run(Sub()
                   Dim m = SavedSale(vatAdded:=True)
                   print_copy = 1
                   Assert.Same(m.PrnPreview3, Preview(Sub() m.TS_send.PerformClick()))
                   ' Printing must leave the VAT-added total of 58.85 on the screen.
                   Assert.Equal("58.85", m.Ttotal.Text)
                   ' The copy's date lines, the last thing on the page.
                   Assert.True(Ui.Ink(Ui.Drawn(m.PrnDoc3), 40, 1039, 400, 1055))
               End Sub)
    End Sub

    <Fact>
    Public Sub Delivery_note_full_page_draws_the_logo_beside_the_shop()
        ' The logo is looked up as a file beside the application, so the test writes one there.
        Dim logo = Path.Combine(Application.StartupPath, "logo.JPG")
        Ui.Run(Sub()
                   ' A plain red 100 × 60 image makes its pixels easy to spot on the drawn page.
                   Using b As New Bitmap(100, 60), g = Graphics.FromImage(b)
                       g.Clear(Color.Red)
                       b.Save(logo, ImageFormat.Jpeg)
                   End Using
                   Try
                       Dim m = SavedSale()
                       ' With full page checked, the delivery-note button uses the full-page
                       ' document instead of the half-page one.
                       m.Cfullpage.Checked = True
                       ' Yes picks the original label checked at 124.
                       Ui.Answers.Enqueue(DialogResult.Yes)
                       Assert.Same(m.PrnPreview3_1, Preview(Sub() m.Bsendpro.PerformClick()))
                       Assert.Equal("ต้นฉบับ", copy_type)
                       Dim page = Ui.Drawn(m.PrnDoc3_1)
                       ' JPEG shifts colours a little, so the check only asks for strong red and
                       ' little green inside the logo's area.
                       Assert.True(page.GetPixel(60, 100).R > 200 AndAlso page.GetPixel(60, 100).G < 60)
                       ' The shop's text starts past the logo's 100 pixels (at 96 dpi when the file gives none).
                       Assert.Equal(114, logo_wide)
                       ' The date lines, the last thing on the page.
                       Assert.True(Ui.Ink(page, 40, 1047, 400, 1065))
                   Finally
                       ' The file is removed even on failure, so no other test draws a logo.
                       File.Delete(logo)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub Tax_invoice_receipt_has_its_header_and_no_ownership_note()
        Ui.Run(Sub()
                   Dim m = SavedSale()
                   Assert.Same(m.PrnPreview_Vat_And_Bill, Preview(Sub() m.BPrn_Vat_And_Bill.PerformClick()))
                   Assert.Equal("ใบกำกับภาษี/ใบเสร็จรับเงิน", Header_Vat_Bill)
                   Dim page = Ui.Drawn(m.PrnDoc_Vat_And_Bill)
                   ' The date lines are the last thing on the page: no note below them.
                   Assert.True(Ui.Ink(page, 40, 1043, 400, 1060))
                   ' The area where the delivery-note version prints its note must stay blank
                   ' here.
                   Assert.False(Ui.Ink(page, 40, 1072, 400, 1095))
               End Sub)
    End Sub

    <Fact>
    Public Sub Delivery_note_tax_invoice_has_its_header_and_the_ownership_note()
        Ui.Run(Sub()
                   Dim m = SavedSale()
                   ' This menu item shares the preview and document with the tax-invoice receipt;
                   ' only the header text and the note differ.
                   Assert.Same(m.PrnPreview_Vat_And_Bill, Preview(Sub() m.TS_Vat_And_Send.PerformClick()))
                   Assert.Equal("ใบส่งของ/ใบกำกับภาษี", Header_Vat_Bill)
                   ' The same area left blank on the receipt carries ink here.
                   Assert.True(Ui.Ink(Ui.Drawn(m.PrnDoc_Vat_And_Bill), 40, 1072, 400, 1095))
               End Sub)
    End Sub

    <Fact>
    Public Sub Each_document_leaves_the_address_blank_for_a_customer_not_in_the_member_table()
        Ui.Run(Sub()
                   Dim m = SavedSale()
                   ' All six page documents are checked.
                   For Each doc In {m.PrnDoc, m.PrnDoc2, m.PrnDoc3, m.PrnDoc3_1, m.PrnDoc_full, m.PrnDoc_Vat_And_Bill}
                       ' The address comes from the customer id on screen each time a page is
                       ' drawn. 00001 is drawn first so that a stale value would still hold the
                       ' address.
                       m.Tcusid.Text = "00001"
                       Ui.Drawn(doc)
                       Assert.Equal("12 ถนนพหลโยธิน", member_address)
                       ' 00009 is not in the member table, so the address must come back empty
                       ' instead of keeping the previous one.
                       m.Tcusid.Text = "00009"
                       Ui.Drawn(doc)
                       Assert.Equal("", member_address)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub A_blank_discount_cell_stops_the_page_with_a_message()
        Ui.Run(Sub()
                   Dim m = SavedSale()
                   ' Column 7 of the first sale line is blanked after saving, on the screen only.
                   m.dgvsale.Rows(0).Cells(7).Value = ""
                   ' The list is cleared so that only the messages raised while drawing are
                   ' counted.
                   Ui.Messages.Clear()
                   For Each doc In {m.PrnDoc2, m.PrnDoc_full, m.PrnDoc_Vat_And_Bill}
                       Ui.Drawn(doc)
                   Next
                   ' Each of the three documents shows the error once. PrnDoc, PrnDoc3 and
                   ' PrnDoc3_1 are not in this list.
                   Assert.Equal(Enumerable.Repeat("การทำรายการผิดพลาด โปรดตรวจสอบข้อมูล !!!", 3), Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub Each_page_is_laid_out_on_its_own_paper_width()
        Ui.Run(Sub()
                   Dim m = SavedSale()
                   ' Only PrnDoc is narrowed. If another document laid out on PrnDoc's width, its
                   ' sale number would land near 460 and miss the box below.
                   m.PrnDoc.DefaultPageSettings.PaperSize = New PaperSize("narrow", 500, 1100)
                   For Each doc In {m.PrnDoc2, m.PrnDoc3, m.PrnDoc_full, m.PrnDoc_Vat_And_Bill}
                       ' The sale number ends at the right margin, 40 in from the paper's edge.
                       Dim w = doc.DefaultPageSettings.PaperSize.Width
                       ' The box is 50 pixels wide and ends 40 pixels in from the document's own
                       ' paper width, at the height of the sale number.
                       Assert.True(Ui.Ink(Ui.Drawn(doc), w - 90, 62, w - 40, 85))
                   Next
               End Sub)
    End Sub

End Class
