' Lays out and prints a one-page sales receipt, and handles the buttons that open the best-seller
' form and preview the two tax-invoice variants. The PrintPage handler loads the shop details from
' the datashop table into the Bsh_* fields and looks up the customer's address by the ID typed in
' Tcusid. It then draws the title, shop block, run number, date and a 740-wide item table. The
' items come from dgvsale or dgvsale2, depending on Flagdgvsale, and the footer holds the total
' and signature lines. The two VAT buttons refuse to print until Bpay is disabled, then set
' Header_Vat_Bill and open the preview.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub PrnDoc_full_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc_full.PrintPage
        Try
            ' The five labels go, in order, over the five columns whose widths are cl1 to cl5
            ' further down.
            Dim head() As String = New String() {"รหัสสินค้า", "รายการสินค้า", "จำนวน", "หน่วยละ", "จำนวนเงิน"} 'หัวข้อตาราง
            Dim top_margin As Single = 30  'ขอบบน
            Dim left_margin As Single = 40 'ขอบซ้าย
            Dim x, x1, y1, y As Single 'ตำแหน่งจุด x,y เริ่มต้น
            Dim tel_width, runid_width, date_width As Single
            Dim row_height As Integer
            Dim row_count As Integer

            x1 = 0
            x = 0
            y1 = 0
            y = 0
            ' The item frame is row_count rows of row_height each: 25 * 29 = 725 units tall, from
            ' y 210 down to 935.
            row_count = 25
            row_height = 29

            ' In printer units of 1/100 inch, A4 gives 827.
            Dim page_width As Integer = PrnDoc_full.DefaultPageSettings.PaperSize.Width
            ' All sizes are in points. Every string drawn on the page uses one of these five
            ' fonts.
            Dim f12 As System.Drawing.Font = New System.Drawing.Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point)
            Dim f13 As System.Drawing.Font = New System.Drawing.Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
            Dim f14 As System.Drawing.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
            Dim f14b As System.Drawing.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
            Dim F14b13 As System.Drawing.Font = New System.Drawing.Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)

            With e.Graphics

                ' Show Header
                Try
                    ' Only the first row of datashop is used. If the table is empty, or the query
                    ' throws into the empty Catch, the Bsh_* fields keep whatever they held before
                    ' and the page still prints.
                    With Cmd
                        .CommandType = CommandType.Text
                        .Parameters.Clear()
                        .Connection = Conn
                        .CommandText = "Select * From datashop"
                        Dr = .ExecuteReader
                        If (Dr.HasRows) Then
                            Dim Dt As DataTable = New DataTable
                            Dt.Clear()
                            Dt.Load(Dr)
                            Dr.Close()
                            Bsh_name = Dt.Rows(0).Item("sh_name").ToString
                            Bsh_address = Dt.Rows(0).Item("sh_address").ToString
                            Bsh_tel = Dt.Rows(0).Item("sh_tel").ToString
                            Bsh_fax = Dt.Rows(0).Item("sh_fax").ToString
                            Bsh_vat_no = Dt.Rows(0).Item("sh_vat_no").ToString
                        Else
                            Dr.Close()
                        End If
                    End With
                Catch ex As Exception
                End Try

                Try
                    With Cmd
                        .CommandType = CommandType.Text
                        .Parameters.Clear()
                        .Connection = Conn
                        ' OleDb binds "?" by position, so the parameter name does not matter. If
                        ' no member matches, member_address is left blank.
                        .CommandText = "Select member_address From member where member_id=?"
                        ' The customer ID is taken as typed, so an empty or unknown ID gives no
                        ' rows and prints a blank address.
                        .Parameters.AddWithValue("@member_id", Tcusid.Text)
                        Dr = .ExecuteReader
                        If (Dr.HasRows) Then
                            Dim Dt As DataTable = New DataTable
                            Dt.Clear()
                            Dt.Load(Dr)
                            Dr.Close()
                            member_address = Dt.Rows(0).Item("member_address").ToString
                        Else
                            Dr.Close()
                            member_address = ""
                        End If
                    End With
                Catch ex As Exception
                End Try

                ' The header block positions below are offsets from this top margin of 30.
                y1 = top_margin 'กำหนดค่า y1

                ' copy_type is drawn at a fixed spot only when print_copy is nonzero.
                If print_copy = 0 Then
                Else
                    ' The position (733, 25) is absolute, so it does not follow left_margin or the
                    ' paper width.
                    .DrawString(copy_type, f14b, Brushes.Black, 733, 25)
                End If
                x1 = left_margin

                ' แสดงหัวข้อบน
                Dim x_header As Single = (left_margin) + ((page_width - left_margin * 2) / 2)
                x = x_header - .MeasureString("ใบเสร็จรับเงิน", F14b13).Width / 2
                .DrawString("ใบเสร็จรับเงิน", F14b13, Brushes.Black, x, y1 - 10)

                ' The check builds the path by string concatenation, while the load uses
                ' Path.Combine. The image is drawn at its own size, and the text block is shifted
                ' right by logo_wide to sit beside it.
                If (System.IO.File.Exists(Application.StartupPath & "\logo.JPG") = True) Then
                    .DrawImage(System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New System.Drawing.Point(x1, y1 + 25))
                    .DrawString(Bsh_name, f14b, Brushes.Black, x1 + logo_wide, y1 + 15)
                    .DrawString(Bsh_address, f14, Brushes.Black, x1 + logo_wide, y1 + 40)
                    .DrawString("โทรศัพท์", f14, Brushes.Black, x1 + logo_wide, y1 + 65)
                    .DrawString(Bsh_tel, f14, Brushes.Black, x1 + logo_wide + 65, y1 + 65)
                    ' The fax label starts 20 units after the end of the phone number (65 +
                    ' tel_width + 20), so a long number pushes the fax further right. The fax
                    ' value follows 50 units after its label.
                    tel_width = .MeasureString(Bsh_tel, f14).Width
                    .DrawString("แฟกซ์", f14, Brushes.Black, x1 + logo_wide + 85 + tel_width, y1 + 65)
                    .DrawString(Bsh_fax, f14, Brushes.Black, x1 + logo_wide + 135 + tel_width, y1 + 65)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", f14b, Brushes.Black, x1 + logo_wide, y1 + 88)
                    .DrawString(Bsh_vat_no, f14, Brushes.Black, x1 + logo_wide + 140, y1 + 88)
                Else
                    .DrawString(Bsh_name, f14b, Brushes.Black, x1, y1 + 15)
                    .DrawString(Bsh_address, f14, Brushes.Black, x1, y1 + 40)
                    .DrawString("โทรศัพท์", f14, Brushes.Black, x1, y1 + 65)
                    .DrawString(Bsh_tel, f14, Brushes.Black, x1 + 65, y1 + 65)
                    tel_width = .MeasureString(Bsh_tel, f14).Width
                    .DrawString("แฟกซ์", f14, Brushes.Black, x1 + 85 + tel_width, y1 + 65)
                    .DrawString(Bsh_fax, f14, Brushes.Black, x1 + 135 + tel_width, y1 + 65)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", f14b, Brushes.Black, x1, y1 + 88)
                    .DrawString(Bsh_vat_no, f14, Brushes.Black, x1 + 140, y1 + 88)
                End If

                .DrawString("เลขที่", f14b, Brushes.Black, x1 + 580, y1 + 35)
                .DrawString("วันที่", f14b, Brushes.Black, x1 + 586, y1 + 60)
                runid_width = .MeasureString(Lrunid.Text, f14).Width
                date_width = .MeasureString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, f14).Width
                ' Subtracting the measured width right-aligns the run number at page_width -
                ' left_margin, which is 787 on A4. The date below uses the same edge.
                .DrawString(Lrunid.Text, f14, Brushes.Black, (page_width - runid_width - left_margin), y1 + 35)

                If Cnodate.Checked = True Then
                    .DrawString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, f14, Brushes.Black, (page_width - date_width - left_margin), y1 + 60)
                End If

                If Cref.Checked = True Then
                    .DrawString("อ้างอิง", f14b, Brushes.Black, x1 + 586, y1 + 85)
                    ' This uses the run number's width, not the reference's own width, so the
                    ' reference starts 20 units left of where the run number starts.
                    .DrawString(ref_no, f14, Brushes.Black, (page_width - runid_width - 60), y1 + 85)
                Else
                End If

                .DrawString("ลูกค้า", f14b, Brushes.Black, x1, y1 + 125)
                .DrawString(Tcusname.Text, f14, Brushes.Black, x1 + 50, y1 + 125)

                .DrawString("ที่อยู่", f14b, Brushes.Black, x1, y1 + 150)
                .DrawString(member_address, f14, Brushes.Black, x1 + 50, y1 + 150)

                ' The widths add up to 740 (110 + 405 + 55 + 85 + 85), which is the width of the
                ' header bar and total row. On a 40 margin, the columns start at x 40, 150, 555,
                ' 610 and 695.
                Dim cl1 As Integer = 110
                Dim cl2 As Integer = 405
                Dim cl3 As Integer = 55
                Dim cl4 As Integer = 85
                Dim cl5 As Integer = 85
                y1 = 210

                ' Rectangle 1 แถวแรก
                Dim rect1_1 As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin, y1, 740, 25) 'หัวข้อ
                ' Rectangle 1_2 แถวแรก
                Dim rect1_2 As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin, y1, cl1, row_height * row_count)
                Dim rect1_3 As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin + cl1, y1, cl2, row_height * row_count)
                Dim rect1_4 As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin + cl1 + cl2, y1, cl3, row_height * row_count)
                ' This column is one row taller than the rest (26 * 29 = 754). It reaches down to
                ' 964 and so boxes the label of the net-total row.
                Dim rect1_5 As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin + cl1 + cl2 + cl3, y1, cl4, row_height * (row_count + 1))
                Dim rect1_6 As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin + cl1 + cl2 + cl3 + cl4, y1, cl5, row_height * row_count)
                ' Rectangle 2 แถวถัดไป
                Dim rect2 As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin, y1 + row_height * row_count, 740, row_height * 1)

                .FillRectangle(Brushes.WhiteSmoke, rect1_1)   'สี แถบหัวข้อ

                .DrawRectangle(Pens.Black, rect1_2)       'กรอบช่อง รหัสสินค้า
                .DrawRectangle(Pens.Black, rect1_3)       'กรอบช่อง รายการสินค้า
                .DrawRectangle(Pens.Black, rect1_4)       'กรอบช่อง จำนวน
                .DrawRectangle(Pens.Black, rect1_5)       'กรอบช่อง หน่วยละ
                .DrawRectangle(Pens.Black, rect1_6)       'กรอบช่อง จำนวนเงิน

                .DrawRectangle(Pens.Black, rect2)       'กรอบแถวถัดไป

                .DrawLine(Pens.Black, left_margin, y1, left_margin + 740, y1) 'เส้น แถว1
                ' This line closes the 25-tall shaded heading bar, from y 210 to 235.
                .DrawLine(Pens.Black, left_margin, y1 + 25, left_margin + 740, y1 + 25) 'เส้น แถว2 

                .DrawLine(Pens.Black, left_margin, y1 + row_height * (row_count), left_margin + 740, y1 + row_height * row_count) 'เส้น ล่างสุด

                ' แสดงหัวข้อระหว่าง

                .DrawString(head(0), f14b, Brushes.Black, left_margin + 5, y1 + 3) 'รหัสสินค้า()
                .DrawString(head(1), f14b, Brushes.Black, left_margin + 233, y1 + 3) 'รายการ
                .DrawString(head(2), f14b, Brushes.Black, left_margin + cl1 + cl2 + 3, y1 + 3) 'จำนวน
                .DrawString(head(3), f14b, Brushes.Black, left_margin + cl1 + cl2 + cl3 + 3, y1 + 3) 'หน่วยละ
                .DrawString(head(4), f14b, Brushes.Black, left_margin + cl1 + cl2 + cl3 + cl4 + 3, y1 + 3) 'จำนวนเงิน

                Dim col2_span As Single = 0 'กำหนดความกว้าง column2
                Dim row As Integer = 0 ' กำหนดตำแหน่งแถว
                Dim unit_price, line_discount, line_amount As Double

                ' ข้อมูลตาราง
                y1 = 215 ' เริ่มจุดขอบบนของข้อมูลตาราง

                If Flagdgvsale = False Then

                    For i = 0 To dgvsale.RowCount - 1
                        row = row + 25

                        ' With implicit conversion, these cell strings are parsed into Double. A
                        ' non-numeric value, or a Nothing cell whose ToString throws, jumps to the
                        ' outer Catch and shows the error box instead of finishing the page.
                        unit_price = dgvsale.Rows(i).Cells(6).Value.ToString 'ดึงหน่วยละ
                        line_discount = dgvsale.Rows(i).Cells(7).Value.ToString 'ดึงส่วนลด
                        line_amount = dgvsale.Rows(i).Cells(8).Value.ToString 'ดึงจำนวนเงิน       

                        ' col2_span is not used. The line stays because reading the quantity cell
                        ' here throws on an empty cell before any of this row is drawn.
                        col2_span = CInt(.MeasureString(dgvsale.Rows(i).Cells(4).Value.ToString, f14).Width)

                        ' dgvsale uses cells 1, 3 and 4 for code, name and quantity, and 6 and 8
                        ' for price and amount. The quantity is printed as stored, but price and
                        ' amount are reformatted with two decimals and thousands separators.
                        .DrawString(dgvsale.Rows(i).Cells(1).Value.ToString, f12, Brushes.Black, left_margin + 3, y1 + row) 'เลขที่ยี่ห้อ()
                        .DrawString(dgvsale.Rows(i).Cells(3).Value.ToString, f14, Brushes.Black, left_margin + cl1 + 3, y1 + row) 'รายการ
                        .DrawString(dgvsale.Rows(i).Cells(4).Value.ToString, f14, Brushes.Black, left_margin + cl1 + cl2 + 10, y1 + row) 'จำนวน
                        .DrawString(unit_price.ToString("#,##0.00"), f14, Brushes.Black, left_margin + cl1 + cl2 + cl3 + 3, y1 + row) 'หน่วยละ
                        .DrawString(line_amount.ToString("#,##0.00"), f14, Brushes.Black, left_margin + cl1 + cl2 + cl3 + cl4 + 3, y1 + row) 'จำนวนเงิน
                    Next
                Else

                    ' dgvsale2 carries the same fields two cells further right: 3, 5 and 6 for the
                    ' text, and 8 and 10 for price and amount.
                    For i = 0 To dgvsale2.RowCount - 1
                        row = row + 25

                        unit_price = dgvsale2.Rows(i).Cells(8).Value.ToString 'ดึงหน่วยละ
                        line_discount = dgvsale2.Rows(i).Cells(9).Value.ToString 'ดึงส่วนลด
                        line_amount = dgvsale2.Rows(i).Cells(10).Value.ToString 'ดึงจำนวนเงิน       

                        col2_span = CInt(.MeasureString(dgvsale2.Rows(i).Cells(6).Value.ToString, f14).Width)

                        .DrawString(dgvsale2.Rows(i).Cells(3).Value.ToString, f12, Brushes.Black, left_margin + 3, y1 + row) 'เลขที่ยี่ห้อ()
                        .DrawString(dgvsale2.Rows(i).Cells(5).Value.ToString, f14, Brushes.Black, left_margin + cl1 + 3, y1 + row) 'รายการ
                        .DrawString(dgvsale2.Rows(i).Cells(6).Value.ToString, f14, Brushes.Black, left_margin + cl1 + cl2 + 10, y1 + row) 'จำนวน
                        .DrawString(unit_price.ToString("#,##0.00"), f14, Brushes.Black, left_margin + cl1 + cl2 + cl3 + 3, y1 + row) 'หน่วยละ
                        .DrawString(line_amount.ToString("#,##0.00"), f14, Brushes.Black, left_margin + cl1 + cl2 + cl3 + cl4 + 3, y1 + row) 'จำนวนเงิน
                    Next
                End If

                ' The footer text is placed at 215 + 725 = 940, inside the total row that runs
                ' from 935 to 964.
                .DrawString("(ตัวอักษร)", f13, Brushes.Black, left_margin, y1 + 3 + (row_height * (row_count))) 'ท้ายรายการบาท
                .DrawString(TThaiBaht.Text, f14b, Brushes.Black, left_margin + 60, y1 + (row_height * (row_count))) 'ตัวอักษร

                ' The label is placed at 40 + 570 + 30 = 640, inside the unit-price column, and
                ' the total text at 695 is in the amount column.
                .DrawString("รวมสุทธิ", f14b, Brushes.Black, left_margin + cl1 + cl2 + cl3 + 30, y1 + (row_height * (row_count))) 'ท้ายรายการราคารวม

                .DrawString(Ttotal.Text, f14b, Brushes.Black, left_margin + cl1 + cl2 + cl3 + cl4 + 3, y1 + (row_height * (row_count))) 'จำนวนเงินรวม


                ' Only when serial_program equals this fixed string does the footer get the two
                ' payment-method boxes, 40 below the total row, and a single receiver signature.
                ' Any other value prints the customer and receiver signature lines instead.
                If serial_program = "owner@mail.example#0200000000" Then

                    Dim RectChk_trans As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin, y1 + 40 + (row_height * (row_count)), 30, 25) 'ช่องเลือก เงินสด/โอน
                    Dim RectChk_cash As System.Drawing.Rectangle = New System.Drawing.Rectangle(left_margin + 130, y1 + 40 + (row_height * (row_count)), 30, 25) 'ช่องเลือก เงินสด/โอน
                    .DrawRectangle(Pens.Black, RectChk_trans)  'ช่องเลือก เงินสด/โอน
                    .DrawRectangle(Pens.Black, RectChk_cash)  'ช่องเลือก เงินสด/โอน
                    .DrawString("เงินสด                   โอนเข้าธนาคาร.....................................  เช็คเลขที่..................................  วันที่.....................", f14, Brushes.Black, left_margin + 40, y1 + 50 + (row_height * (row_count))) 'หมายเหตุ
                    .DrawString("ลงชื่อ.........................................ผู้รับเงิน", f14, Brushes.Black, left_margin + 460, y1 + 90 + (row_height * (row_count)))
                Else
                    .DrawString("ลงชื่อ.........................................ลูกค้า                                ลงชื่อ.........................................ผู้รับเงิน", f14, Brushes.Black, left_margin, y1 + 50 + (row_height * (row_count))) 'หมายเหตุ
                End If

            End With


        Catch ex As Exception
            ' Any exception not caught by the two query blocks ends drawing for this page and
            ' shows this message. Whatever was already drawn stays on the page.
            MsgBox("การทำรายการผิดพลาด โปรดตรวจสอบข้อมูล !!!", MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

    Private Sub TS_bestsale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_bestsale.Click
        frmBestSale.Show()
    End Sub

    Private Sub BPrn_Vat_And_Bill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BPrn_Vat_And_Bill.Click
        ' An enabled Bpay is taken to mean that the sale is not saved yet, so printing is refused
        ' with a notice.
        If Bpay.Enabled = True Then
            MsgBox("กรุณาบันทึกรายการขายก่อนสั่งพิมพ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End If

        ' The two VAT buttons differ only in this title string. Both then go through the same
        ' dialog, document and preview.
        Header_Vat_Bill = "ใบกำกับภาษี/ใบเสร็จรับเงิน"

        Try

            If PrnDlg_Vat_And_Bill.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Copying the chosen printer's page settings onto the document makes the preview
                ' use that printer's paper size.
                PrnDoc_Vat_And_Bill.DefaultPageSettings = PrnDlg_Vat_And_Bill.PrinterSettings.DefaultPageSettings
                PrnPreview_Vat_And_Bill.ShowDialog()
            End If

        Catch ex As Exception
            ' Errors from the dialog or the preview are shown with their message and a prompt to
            ' check that a printer is installed.
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub

    Private Sub BPrn_Vat_And_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BPrn_Vat_And_Send.Click
        If Bpay.Enabled = True Then
            MsgBox("กรุณาบันทึกรายการขายก่อนสั่งพิมพ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End If

        ' The title here is the delivery-note / tax-invoice heading. It is the only difference
        ' from BPrn_Vat_And_Bill_Click.
        Header_Vat_Bill = "ใบส่งของ/ใบกำกับภาษี"

        Try

            If PrnDlg_Vat_And_Bill.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                PrnDoc_Vat_And_Bill.DefaultPageSettings = PrnDlg_Vat_And_Bill.PrinterSettings.DefaultPageSettings
                PrnPreview_Vat_And_Bill.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub

End Class
