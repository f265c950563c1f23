Imports System.Globalization
Imports System.Threading

''' <summary>Quotations (frmQuotation), opened from the sales screen's "ใบเสนอราคา".</summary>
Public Class QuotationTests

    ' The sales screen's products; with seed, 00001 (1 March, สมชาย: 3 x น้ำดื่ม 10 + 1 x ขนมปังกรอบ 20, VAT added)
    ' and 00002 (5 March, สมหญิง: 2 x กาแฟกระป๋อง 15); then the sales screen opens the quotation form.
    Private Shared Function Open(Optional ByVal seed As Boolean = True) As frmQuotation
        ' The rows are inserted after the sales screen opens and before the quotation form does,
        ' so the form finds them.
        Dim m = SaleTests.OpenSales()
        If seed Then
            ' Totals are the net sum with 7% added: (3 * 10 + 1 * 20) * 1.07 = 53.50 and 2 * 15 *
            ' 1.07 = 32.10.
            Line("00001", "2024-03-01", "สมชาย", "53.50", 1, "น้ำดื่ม", 3, 10)
            Line("00001", "2024-03-01", "สมชาย", "53.50", 2, "ขนมปังกรอบ", 1, 20)
            Line("00002", "2024-03-05", "สมหญิง", "32.10", 1, "กาแฟกระป๋อง", 2, 15)
        End If
        m.TS_Quotation.PerformClick()
        Return Application.OpenForms.OfType(Of frmQuotation)().Single()
    End Function

    ''' <summary>
    ''' One table row per quotation line. The id, day, recipient and total repeat on each row, and
    ''' the line amount is qty * unit, e.g. 3 * 10 = 30. The day is stored with a midnight time.
    ''' </summary>
    Private Shared Sub Line(ByVal id As String, ByVal day As String, ByVal who As String, ByVal total As String,
                            ByVal no As Integer, ByVal des As String, ByVal qty As Integer, ByVal unit As Double)
        Ui.Sql("INSERT INTO Quotation VALUES (?,?,'','','',?,'','ร้านของฉัน','','','','','','7.00','',?,'','30','7','','','',?,?,?,'',?,?)",
               id, day & " 00:00:00", who, total, no.ToString, des, qty.ToString, unit.ToString, (qty * unit).ToString)
    End Sub

    ' Types into a grid cell and leaves it, as a user does.
    Private Shared Sub Edit(ByVal g As DataGridView, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        ' Going through BeginEdit, the editing control and EndEdit runs the grid's end-of-edit
        ' handling the way typing does.
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
    End Sub

    ''' <summary>
    ''' Opens the search panel, types the text and presses Enter.
    ''' </summary>
    Private Shared Sub Find(ByVal q As frmQuotation, ByVal text As String)
        q.Bsearch.PerformClick()
        q.Tquot_src.Text = text
        Ui.Press(q.Tquot_src, ChrW(13))
    End Sub

    Private Shared Function Listed(ByVal q As frmQuotation) As String()
        Return q.dgvquot_src.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Rows in the table for one quotation, one per line.
    ''' </summary>
    Private Shared Function Rows(ByVal id As String) As Long
        Return CLng(Ui.Sql("select count(*) from Quotation where Qid=?", id))
    End Function

    <Fact>
    Public Sub New_quotation_from_the_picker_with_totals_words_and_save()
        Ui.Run(Sub()
                   ' Without seeding the table is empty, so the first number offered is 00001 and
                   ' the shop name is prefilled.
                   Dim q = Open(False)
                   Assert.True(q.Badd.Enabled)
                   Assert.False(q.Bsave.Enabled)
                   q.Badd.PerformClick()
                   Assert.Equal("00001", q.Tno.Text)
                   Assert.Equal("ร้านของฉัน", q.Tshopname.Text)
                   q.Tto.Text = "สมชาย"
                   q.Baddrow.PerformClick()
                   Assert.True(q.Pproduct.Visible)
                   ' Picker rows 0 and 2 add two lines, priced 10 and 20.
                   Ui.DoubleClick(q.dgvsearchproduct, 0)
                   Ui.DoubleClick(q.dgvsearchproduct, 2)
                   q.BclosePproduct.PerformClick()
                   Assert.False(q.Pproduct.Visible)
                   Edit(q.dgvquotation, 0, 2, "3")
                   Assert.Equal({"2", "ขนมปังกรอบ", "1", "ห่อ", "20"}, q.dgvquotation.Rows(1).Cells.Cast(Of DataGridViewCell).Take(5).Select(Function(c) CStr(c.Value)))
                   Assert.Equal({"50.00", "3.50", "53.50"}, {q.Tsum_sale.Text, q.TsumVat.Text, q.TsumTotal.Text})
                   ' VAT included splits the 50.00 instead: 50 / 1.07 = 46.73 and 3.27.
                   q.RVat_in.Checked = True
                   Assert.Equal({"46.73", "3.27", "50.00"}, {q.Tsum_sale.Text, q.TsumVat.Text, q.TsumTotal.Text})
                   Assert.Equal("(ห้าสิบบาทถ้วน)", q.LThaiBaht.Text)
                   ' The rate change is followed by switching out and back in, and the totals then
                   ' use 10%: 50 / 1.1 = 45.45 and 4.55.
                   q.Tvat_Value.Text = "10.00"
                   q.RVat_out.Checked = True
                   q.RVat_in.Checked = True
                   Assert.Equal({"45.45", "4.55", "50.00"}, {q.Tsum_sale.Text, q.TsumVat.Text, q.TsumTotal.Text})
                   ' Save writes one row per line, both carrying the header and the 50.00 total,
                   ' then locks the fields. The next Add proposes 00002.
                   q.Bsave.PerformClick()
                   Assert.Equal("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", Ui.Messages.Last())
                   Assert.Equal(2L, Ui.Sql("select count(*) from Quotation where Qid='00001' and Qto='สมชาย' and Qtotal='50.00' and Qshopname='ร้านของฉัน'"))
                   Assert.Equal("1 น้ำดื่ม 3 ขวด 10 30", Ui.Sql("select Q1||' '||Q2||' '||Q3||' '||Q4||' '||Q5||' '||Q6 from Quotation where Q1='1'"))
                   Assert.False(q.Tto.Enabled)
                   Assert.True(q.Bedit.Enabled)
                   Assert.False(q.Bsave.Enabled)
                   q.Badd.PerformClick()
                   Assert.Equal("00002", q.Tno.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Search_by_name_or_number_loads_a_quotation_and_tells_when_nothing_is_found()
        Ui.Run(Sub()
                   Dim q = Open()
                   ' A name search and a number search each list one quotation. Double-clicking
                   ' the row loads it and hides the search panel.
                   Find(q, "สมหญิง")
                   Assert.Equal({"00002"}, Listed(q))
                   Find(q, "00001")
                   Assert.Equal({"00001"}, Listed(q))
                   Ui.DoubleClick(q.dgvquot_src, 0)
                   Assert.False(q.Pquot_src.Visible)
                   Assert.Equal({"สมชาย", "53.50"}, {q.Tto.Text, q.TsumTotal.Text})
                   Assert.Equal(#3/1/2024#, q.Tdate.Value.Date)
                   Assert.Equal({"น้ำดื่ม", "ขนมปังกรอบ"}, q.dgvquotation.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                   Assert.True(q.Bedit.Enabled)
                   ' With no match, the text appears in Lnodata and the search panel stays open.
                   Find(q, "ไม่มีชื่อนี้")
                   Assert.True(q.Psearch.Visible)
                   Assert.Equal("ไม่มีข้อมูลที่ค้นหาอยู่ในระบบ", q.Lnodata.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Date_range_search_finds_both_ends_under_Thai_settings()
        Ui.Run(Sub()
                   Dim q = Open()
                   Dim before = Thread.CurrentThread.CurrentCulture
                   ' Under th-TH the default calendar is the Thai Buddhist one, yet the search
                   ' must still compare the right days. The culture is restored in Finally so
                   ' later tests on this thread keep theirs.
                   Thread.CurrentThread.CurrentCulture = New CultureInfo("th-TH")
                   Try
                       q.Bsearch.PerformClick()
                       q.Rq2.Checked = True
                       q.dtp_begin.Value = #3/1/2024#
                       ' An end three days before the second quotation's day leaves only 00001.
                       ' Moving the end to that day adds 00002, stored at midnight, so the end day
                       ' counts in full.
                       q.dtp_end.Value = #3/4/2024#
                       q.Bsearchquot.PerformClick()
                       Assert.Equal({"00001"}, Listed(q))
                       q.dtp_end.Value = #3/5/2024#
                       q.Bsearchquot.PerformClick()
                       Assert.Equal({"00001", "00002"}, Listed(q))
                   Finally
                       Thread.CurrentThread.CurrentCulture = before
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub Saving_an_edited_quotation_replaces_its_rows()
        Ui.Run(Sub()
                   Dim q = Open()
                   Find(q, "00001")
                   Ui.DoubleClick(q.dgvquot_src, 0)
                   q.Bedit.PerformClick()
                   Edit(q.dgvquotation, 1, 2, "2")
                   Assert.Equal("74.90", q.TsumTotal.Text)
                   q.Bsave.PerformClick()
                   Assert.Equal(2L, Rows("00001"))
                   Assert.Equal(2L, Ui.Sql("select count(*) from Quotation where Qid='00001' and Qtotal='74.90'"))
                   Assert.Equal("40", Ui.Sql("select Q6 from Quotation where Qid='00001' and Q1='2'"))
                   Assert.Equal(1L, Rows("00002"))
               End Sub)
    End Sub

    <Fact>
    Public Sub A_failed_line_takes_the_lines_already_written_back_out()
        Ui.Run(Sub()
                   Dim q = Open()
                   Find(q, "00001")
                   Ui.DoubleClick(q.dgvquot_src, 0)
                   q.Bedit.PerformClick()
                   ' Cell 3 is the unit column, and emptying it makes that line fail to save. The
                   ' old rows were already removed and the line written before the failure is
                   ' taken back out, so 00001 ends with no rows, not its earlier ones.
                   q.dgvquotation.Rows(1).Cells(3).Value = Nothing
                   q.Bsave.PerformClick()
                   Assert.Contains("การบันทึกข้อมูลผิดพลาด", Ui.Messages.Last())
                   Assert.Equal(0L, Rows("00001"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Deletes_a_line_and_a_whole_quotation()
        Ui.Run(Sub()
                   Dim q = Open()
                   Find(q, "00001")
                   Ui.DoubleClick(q.dgvquot_src, 0)
                   q.Bedit.PerformClick()
                   q.dgvquotation.CurrentCell = q.dgvquotation.Rows(0).Cells(1)
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   q.CMS_delproduct.PerformClick()
                   Assert.Equal("ขนมปังกรอบ", CStr(q.dgvquotation.Rows.Cast(Of DataGridViewRow).Single().Cells(1).Value))
                   Assert.Equal("21.40", q.TsumTotal.Text)
                   q.Bsave.PerformClick()
                   Assert.Equal(1L, Rows("00001"))
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   ' Bdel removes every row of the loaded quotation and leaves 00002.
                   q.Bdel.PerformClick()
                   Assert.Equal("ลบข้อมูลเสร็จสมบูรณ์แล้ว", Ui.Messages.Last())
                   Assert.Equal(0L, Rows("00001"))
                   Assert.Equal(1L, Rows("00002"))
               End Sub)
    End Sub

    ' Line numbers drawn in the first column below the header: runs of inked pixel rows.
    Private Shared Function Numbered(ByVal page As Bitmap) As Integer
        ' Counts where ink starts after a blank pixel row in the strip x 45 to 80, y 360 to 800.
        ' Ink on rows 400 to 410 and 430 to 440 gives 2, while two numbers that touch would count
        ' as one.
        Dim runs = 0, before = False
        For y = 360 To 800
            Dim ink = Ui.Ink(page, 45, y, 80, y + 1)
            If ink AndAlso Not before Then runs += 1
            before = ink
        Next
        Return runs
    End Function

    <Fact>
    Public Sub Print_previews_the_loaded_quotation_one_row_a_line()
        Ui.Run(Sub()
                   Dim q = Open()
                   Find(q, "00001")
                   Ui.DoubleClick(q.dgvquot_src, 0)
                   Dim previewed As Boolean
                   ' Two handlers in order: the first returns OK, and the second checks that the
                   ' preview shown is PrnPreview at zoom 1, then closes it.
                   Ui.Dialogs.Enqueue(Sub(f) f.DialogResult = DialogResult.OK)
                   Ui.Dialogs.Enqueue(Sub(f)
                                          previewed = f Is q.PrnPreview AndAlso q.PrnPreview.PrintPreviewControl.Zoom = 1
                                          f.Close()
                                      End Sub)
                   q.Bprn.PerformClick()
                   Assert.True(previewed)
                   ' The two-line quotation prints two numbered lines.
                   Assert.Equal(2, Numbered(Ui.Drawn(q.PrnDoc)))
               End Sub)
    End Sub

End Class
