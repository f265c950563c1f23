' Prints a one-page sales document and wires up the controls around it. The PrintPage handler
' first loads the shop's details and the current member's address through the shared command,
' connection and reader. It then draws the title, the shop block (shifted right when a logo file
' exists), the run number and date, and the customer lines. Next comes a five-column item table
' filled from one of two sale grids, picked by Flagdgvsale, then the totals, signature lines and
' an optional note. The other handlers size the print preview, forward toolbar clicks to print
' buttons and set up the grid's delete menu.
Imports System.Data.OleDb
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reader field reused by both queries in the print handler; each query closes it before the
    ''' shared command runs again.
    ''' </summary>
    Dim Dr As OleDbDataReader

#Region "Private sub and Functions"

    ''' <summary>
    ''' Runs once per printed or previewed page. e.HasMorePages is never set, so the document ends
    ''' after this page. Every position is a fixed offset from topmargin, leftmargin or the absolute
    ''' table top, except the title, run number and date, which are measured and centred or
    ''' right-aligned against the paper width.
    ''' </summary>
    Private Sub PrnDoc_Vat_And_Bill_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc_Vat_And_Bill.PrintPage
        Dim font9 As Font : Dim font8 As Font : Dim font_sh As Font : Dim font10 As Font : Dim font_c As Font
        Dim font_header As Font

        ' Header captions in the same order as the column widths c1 to c5 declared further down.
        Dim row_header() As String = {"รหัสสินค้า", "รายการสินค้า", "จำนวน", "หน่วยละ", "จำนวนเงิน"}
        'เส้น ตาราง
        Dim topmargin As Single = 30 : Dim leftmargin As Single = 40
        Dim line_x As Single = 0 : Dim line_c As Single = 0 : Dim line_y As Single = 0
        Dim count_row As Integer
        ' The table body is 23 rows of 29 units, 667 high. line_w is the width of the document's
        ' default paper size and is used only for centring the title and right-aligning the run
        ' number and date.
        Dim row_count As Integer = 23 : Dim row_height As Integer = 29 : Dim line_w As Integer = PrnDoc_Vat_And_Bill.DefaultPageSettings.PaperSize.Width

        font9 = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
        font8 = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point)
        font_sh = New Font("AngsanaUPC", 13, FontStyle.Regular, GraphicsUnit.Point)
        font10 = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
        font_c = New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
        font_header = New Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)

        ' Any failure in the block, from the database or from a grid cell, jumps to the message
        ' box, and the page keeps whatever had been drawn before that point.
        Try
            'piture
            Dim graphic As Graphics = e.Graphics

            'ข้อมูลร้าน
            With Cmd
                ' Cmd is shared, so its parameters are cleared in case an earlier query left some
                ' behind.
                .CommandType = CommandType.Text : .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From datashop"
                Dr = .ExecuteReader
                ' Only the first datashop row is read. If the table is empty, the Bsh_ values are
                ' not assigned here and keep whatever they already held.
                If Dr.HasRows Then
                    Dim D_Br_shop As New DataTable
                    D_Br_shop.Clear()
                    ' Load reads the rows from the reader; the reader is then closed so the next
                    ' query can use the command.
                    D_Br_shop.Load(Dr)
                    Dr.Close()
                    Bsh_name = D_Br_shop.Rows(0)("sh_name").ToString
                    Bsh_address = D_Br_shop.Rows(0)("sh_address").ToString
                    Bsh_tel = D_Br_shop.Rows(0)("sh_tel").ToString
                    Bsh_fax = D_Br_shop.Rows(0)("sh_fax").ToString
                    Bsh_vat_no = D_Br_shop.Rows(0)("sh_vat_no").ToString
                Else : Dr.Close()
                End If
            End With
            'ข้อมูลลูกค้า
            With Cmd
                .CommandType = CommandType.Text : .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select member_address From member where member_id=?"
                ' OleDb binds "?" placeholders by position, so this single parameter fills
                ' member_id whatever name it is given.
                .Parameters.AddWithValue("@member_id", Tcusid.Text)
                Dr = .ExecuteReader
                ' When no member matches, member_address is left blank.
                If Dr.HasRows Then
                    Dim D_Br_shop As New DataTable
                    D_Br_shop.Clear()
                    D_Br_shop.Load(Dr)
                    Dr.Close()
                    member_address = D_Br_shop.Rows(0)("member_address").ToString
                Else : Dr.Close() : member_address = ""
                End If
            End With

            line_y = topmargin 'ที่หัวเส้น
            line_x = leftmargin 'ที่หัวเส้น
            ' Midpoint between the two margins. For example, a paper width of 827 gives 40 + (827
            ' - 80) / 2 = 413.5.
            Dim Wcenter As Single = leftmargin + (line_w - (leftmargin * 2)) / 2
            Dim Wheader As SizeF = graphic.MeasureString(Header_Vat_Bill, font_header) 'ให้วัดความยาวของ str_header
            ' Subtracts half the title's measured width so it is centred. A title 200 wide starts
            ' at 413.5 - 100 = 313.5.
            line_c = Wcenter - (Wheader.Width / 2)
            graphic.DrawString(Header_Vat_Bill, font_header, Brushes.Black, line_c, line_y - 5) 'start

            ' With a logo the shop block is indented by logo_wide; otherwise the same rows are
            ' drawn at the margin. The vertical offsets match in both branches.
            If System.IO.File.Exists(Application.StartupPath + "\logo.JPG") Then
                graphic.DrawImage(System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New Point(CInt(line_x), CInt(line_y + 45))) 'ใส่รูป
                graphic.DrawString(Bsh_name, font_c, Brushes.Black, line_x + logo_wide, line_y + 35)
                graphic.DrawString(Bsh_address, font10, Brushes.Black, line_x + logo_wide, line_y + 60)
                graphic.DrawString("โทรศัพท์", font10, Brushes.Black, line_x + logo_wide, line_y + 85)
                graphic.DrawString(Bsh_tel, font10, Brushes.Black, line_x + logo_wide + 65, line_y + 85)
                ' The fax label follows the measured phone number. The phone starts at +65 and the
                ' label at +85 + width, so there is always a 20-unit gap. A phone number 100 wide
                ' puts the label at +185 and the fax value at +235.
                Dim wt As SizeF = graphic.MeasureString(Bsh_tel, font10)
                Dim ax As Single = wt.Width
                graphic.DrawString("แฟกซ์", font10, Brushes.Black, line_x + logo_wide + 85 + ax, line_y + 85)
                graphic.DrawString(Bsh_fax, font10, Brushes.Black, line_x + logo_wide + 135 + ax, line_y + 85)
                graphic.DrawString("เลขประจำตัวผู้เสียภาษี", font_c, Brushes.Black, line_x + logo_wide, line_y + 110)
                graphic.DrawString(Bsh_vat_no, font10, Brushes.Black, line_x + logo_wide + 140, line_y + 110)
            Else
                graphic.DrawString(Bsh_name, font_c, Brushes.Black, line_x, line_y + 35)
                graphic.DrawString(Bsh_address, font10, Brushes.Black, line_x, line_y + 60)
                graphic.DrawString("โทรศัพท์", font10, Brushes.Black, line_x, line_y + 85)
                graphic.DrawString(Bsh_tel, font10, Brushes.Black, line_x + 65, line_y + 85)
                Dim wt As SizeF = graphic.MeasureString(Bsh_tel, font10)
                Dim ax As Single = wt.Width
                graphic.DrawString("แฟกซ์", font10, Brushes.Black, line_x + 85 + ax, line_y + 85)
                graphic.DrawString(Bsh_fax, font10, Brushes.Black, line_x + 135 + ax, line_y + 85)
                graphic.DrawString("เลขประจำตัวผู้เสียภาษี", font_c, Brushes.Black, line_x, line_y + 110)
                graphic.DrawString(Bsh_vat_no, font10, Brushes.Black, line_x + 140, line_y + 110)
            End If

            'ที่ขวา
            graphic.DrawString("เลขที่", font_c, Brushes.Black, line_x + 580, line_y + 35)
            graphic.DrawString("วันที่", font_c, Brushes.Black, line_x + 586, line_y + 60)
            ' The run number and date are measured so that their right edges land at line_w -
            ' leftmargin, the right margin.
            Dim wlru As SizeF = graphic.MeasureString(Lrunid.Text, font10)
            Dim strruwidth As Single = wlru.Width
            Dim wdate As SizeF = graphic.MeasureString(Now.Date.ToString("dd/MM/yyyy", Me.dtth) + "  " + Now.ToShortTimeString, font10)
            Dim strdatewidth As Single = wdate.Width
            graphic.DrawString(Lrunid.Text, font10, Brushes.Black, line_w - strruwidth - leftmargin, line_y + 35)
            ' The date is measured every time but drawn only when Cnodate is checked. The measured
            ' text matches the drawn text exactly, so alignment holds.
            If Cnodate.Checked = True Then graphic.DrawString(Now.Date.ToString("dd/MM/yyyy", Me.dtth) + "  " + Now.ToShortTimeString, font10, Brushes.Black, line_w - strdatewidth - leftmargin, line_y + 60)
            'ข้อมูลลูกค้า
            graphic.DrawString("ชื่อลูกค้า", font_c, Brushes.Black, line_x, line_y + 150)
            graphic.DrawString(Tcusname.Text, font10, Brushes.Black, line_x + 60, line_y + 150)
            graphic.DrawString("ที่อยู่", font_c, Brushes.Black, line_x, line_y + 175)
            graphic.DrawString(member_address, font10, Brushes.Black, line_x + 60, line_y + 175)

            'เส้นตาราง
            Dim c1 As Integer = 110 : Dim c2 As Integer = 375 : Dim c3 As Integer = 65 : Dim c4 As Integer = 95 : Dim c5 As Integer = 95
            ' Resets to the absolute table top, so the table position does not depend on the shop
            ' block above it.
            line_y = 235
            ' The column widths add up to the table width: 110 + 375 + 65 + 95 + 95 = 740. Each
            ' column rectangle spans the full 667-unit body.
            Dim r_table As New Rectangle(CInt(leftmargin), CInt(line_y), 740, row_height * row_count)
            Dim r_header As New Rectangle(CInt(leftmargin), CInt(line_y), 740, 25)
            Dim r_c1 As New Rectangle(CInt(leftmargin), CInt(line_y), c1, row_height * row_count)
            Dim r_c2 As New Rectangle(CInt(leftmargin + c1), CInt(line_y), c2, row_height * row_count)
            Dim r_c3 As New Rectangle(CInt(leftmargin + c1 + c2), CInt(line_y), c3, row_height * row_count)
            Dim r_c4 As New Rectangle(CInt(leftmargin + c1 + c2 + c3), CInt(line_y), c4, row_height * row_count)
            Dim r_c5 As New Rectangle(CInt(leftmargin + c1 + c2 + c3 + c4), CInt(line_y), c5, row_height * row_count)
            'ลูกค้า
            Dim r_cusid As New Rectangle(CInt(leftmargin), CInt(line_y + (row_height * row_count)), 740, row_height * 3 + 1)
            Dim r_total As New Rectangle(CInt(leftmargin + c1 + c2 + c3 + c4), CInt(line_y + (row_height * row_count)), c5, row_height * 1)
            Dim r_vat As New Rectangle(CInt(leftmargin + c1 + c2 + c3 + c4), CInt(line_y + (row_height * (row_count + 1))), c5, row_height * 1)
            Dim r_ttotal As New Rectangle(CInt(leftmargin + c1 + c2 + c3 + c4), CInt(line_y + (row_height * (row_count + 2) + 1)), c5, row_height * 1)
            'รูปทรง
            graphic.DrawRectangle(Pens.Black, r_table)
            graphic.DrawRectangle(Pens.Black, r_header)
            ' The fill is painted over the header outline. The column rectangles and the
            ' horizontal lines drawn next put back the borders it covers.
            graphic.FillRectangle(Brushes.WhiteSmoke, r_header)

            With graphic
                .DrawRectangle(Pens.Black, r_c1)
                .DrawRectangle(Pens.Black, r_c2)
                .DrawRectangle(Pens.Black, r_c3)
                .DrawRectangle(Pens.Black, r_c4)
                .DrawRectangle(Pens.Black, r_c5)
                .DrawRectangle(Pens.Black, r_cusid)
                .DrawRectangle(Pens.Black, r_total)
                .DrawRectangle(Pens.Black, r_vat)
                .DrawRectangle(Pens.Black, r_ttotal)
                ' Redraws the header's top and bottom edges and the body's bottom edge over the
                ' fill and the column boxes.
                .DrawLine(Pens.Black, CInt(leftmargin), CInt(line_y), leftmargin + 740, CInt(line_y))
                .DrawLine(Pens.Black, CInt(leftmargin), CInt(line_y + 25), leftmargin + 740, CInt(line_y + 25))
                .DrawLine(Pens.Black, CInt(leftmargin), CInt(line_y + (row_height * row_count)), leftmargin + 740, line_y + (row_height * row_count))
                .DrawString(row_header(0), font_c, Brushes.Black, leftmargin + 5, line_y + 3)
                .DrawString(row_header(1), font_c, Brushes.Black, leftmargin + 233, line_y + 3)
                .DrawString(row_header(2), font_c, Brushes.Black, leftmargin + c1 + c2 + 3, line_y + 3)
                .DrawString(row_header(3), font_c, Brushes.Black, leftmargin + c1 + c2 + c3 + 3, line_y + 3)
                .DrawString(row_header(4), font_c, Brushes.Black, leftmargin + c1 + c2 + c3 + c4 + 3, line_y + 3)
            End With
            'ข้อมูลในตาราง
            Dim line_discount As Double : Dim unit_price As Double : Dim line_amount As Double
            count_row = 0
            ' count_row grows by 25 before each row is drawn, so row n (counting from 0) is drawn
            ' at 265 + 25n. That puts the first row just below the 25-high header band that ends
            ' at 260.
            line_y = 240 'บรรทัดละ 25 เส้นแล้ว
            ' Both grids feed the same five table columns. dgvsale2 keeps the same values two
            ' columns further right: code 3, name 5, quantity 6, price 8, amount 10, against 1, 3,
            ' 4, 6 and 8.
            If Flagdgvsale = False Then
                For row = 0 To dgvsale.RowCount - 1
                    count_row += 25 'นับบรรทัด
                    ' Strings are converted to Double implicitly, using the current culture. A
                    ' blank or non-numeric cell throws here, which ends the page partway through
                    ' the item table with a message.
                    unit_price = dgvsale.Rows(row).Cells(6).Value.ToString()
                    line_discount = dgvsale.Rows(row).Cells(7).Value.ToString()
                    line_amount = dgvsale.Rows(row).Cells(8).Value.ToString()
                    ' wa0 is not used. The line stays because reading the quantity cell here throws on
                    ' an empty cell before any of this row is drawn.
                    Dim wa0 As SizeF = graphic.MeasureString(dgvsale.Rows(row).Cells(4).Value.ToString(), font10)

                    graphic.DrawString(dgvsale.Rows(row).Cells(1).Value.ToString(), font8, Brushes.Black, leftmargin + 3, line_y + count_row)
                    graphic.DrawString(dgvsale.Rows(row).Cells(3).Value.ToString(), font10, Brushes.Black, leftmargin + c1 + 3, line_y + count_row)
                    graphic.DrawString(dgvsale.Rows(row).Cells(4).Value.ToString(), font10, Brushes.Black, leftmargin + c1 + c2 + 10, line_y + count_row)
                    ' The "#,##0.00" format groups thousands and keeps two decimals, so 1234.5
                    ' prints as "1,234.50".
                    graphic.DrawString((unit_price).ToString("#,##0.00"), font10, Brushes.Black, leftmargin + c1 + c2 + c3 + 3, line_y + count_row)
                    graphic.DrawString((line_amount).ToString("#,##0.00"), font10, Brushes.Black, leftmargin + c1 + c2 + c3 + c4 + 3, line_y + count_row)
                Next
            Else
                For row = 0 To dgvsale2.RowCount - 1
                    count_row += 25
                    unit_price = dgvsale2.Rows(row).Cells(8).Value.ToString()
                    line_discount = dgvsale2.Rows(row).Cells(9).Value.ToString()
                    line_amount = dgvsale2.Rows(row).Cells(10).Value.ToString()
                    ' wa0 is not used. The line stays because reading the quantity cell here throws on
                    ' an empty cell before any of this row is drawn.
                    Dim wa0 As SizeF = graphic.MeasureString(dgvsale2.Rows(row).Cells(6).Value.ToString(), font10)

                    graphic.DrawString(dgvsale2.Rows(row).Cells(3).Value.ToString(), font8, Brushes.Black, leftmargin + 3, line_y + count_row)
                    graphic.DrawString(dgvsale2.Rows(row).Cells(5).Value.ToString(), font10, Brushes.Black, leftmargin + c1 + 3, line_y + count_row)
                    graphic.DrawString(dgvsale2.Rows(row).Cells(6).Value.ToString(), font10, Brushes.Black, leftmargin + c1 + c2 + 10, line_y + count_row)
                    graphic.DrawString((unit_price).ToString("#,##0.00"), font10, Brushes.Black, leftmargin + c1 + c2 + c3 + 3, line_y + count_row)
                    graphic.DrawString((line_amount).ToString("#,##0.00"), font10, Brushes.Black, leftmargin + c1 + c2 + c3 + c4 + 3, line_y + count_row)
                Next
            End If


            'เส้นตาราง-หยุดlop
            'บาท
            With graphic
                ' line_y is now 240, not the table's 235, so footer text sits 5 units below each
                ' box top. For example, the first total label goes at 240 + 667 = 907, inside the
                ' box that starts at 902.
                .DrawString("(ตัวอักษร)", font9, Brushes.Black, leftmargin, CInt(line_y + 3 + (row_height * (row_count + 2))))
                .DrawString(TThaiBaht.Text, font_c, Brushes.Black, CInt(leftmargin + 60), CInt(line_y + (row_height * (row_count + 2))))
                .DrawString("ราคารวมทั้งสิ้น", font_c, Brushes.Black, CInt(leftmargin + c1 + c2 + c3 - 20), CInt(line_y + (row_height * (row_count))))
            End With
            graphic.DrawString(Tsum_Novat.Text, font_c, Brushes.Black, leftmargin + c1 + c2 + c3 + c4 + 3, CInt(line_y + (row_height * (row_count))))

            ' The VAT rate is appended as typed, so Tvat "7" ends the label with "7 %". The
            ' computed VAT amount comes from Tvat_value and goes in the box beside it.
            graphic.DrawString("จำนวนภาษีมูลค่าเพิ่ม" & "    " & Tvat.Text & " " & "%", font_c, Brushes.Black, CInt(leftmargin + c1 + c2 - 35), CInt(line_y + (row_height * (row_count + 1))))
            graphic.DrawString(Tvat_value.Text, font_c, Brushes.Black, leftmargin + c1 + c2 + c3 + c4 + 3, CInt(line_y + (row_height * (row_count + 1))))

            graphic.DrawString("จำนวนเงินรวมทั้งสิ้น", font_c, Brushes.Black, CInt(leftmargin + c1 + c2 + 13), CInt(line_y + (row_height * (row_count + 2))))
            graphic.DrawString(Ttotal.Text, font_c, Brushes.Black, leftmargin + c1 + c2 + c3 + c4 + 3, CInt(line_y + (row_height * (row_count + 2))))

            'ผู้รับของ
            graphic.DrawString("ลงชื่อ..................................ผู้รับของ", font10, Brushes.Black, leftmargin, CInt((line_y + 20 + (row_height * (row_count + 3)))))
            ' The middle signature depends on Header_Vat_Bill matching one of two exact titles.
            ' Any other title leaves that slot empty.
            If Header_Vat_Bill = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then
                graphic.DrawString("ลงชื่อ..................................ผู้รับเงิน", font10, Brushes.Black, leftmargin + 235, CInt((line_y + 20 + (row_height * (row_count + 3)))))
            ElseIf Header_Vat_Bill = "ใบส่งของ/ใบกำกับภาษี" Then
                graphic.DrawString("ลงชื่อ..................................ผู้ส่งของ", font10, Brushes.Black, leftmargin + 235, CInt((line_y + 20 + (row_height * (row_count + 3)))))
            End If
            graphic.DrawString("ลงชื่อ..................................ผู้มีอำนาจลงนาม", font10, Brushes.Black, leftmargin + 470, CInt((line_y + 20 + (row_height * (row_count + 3)))))

            graphic.DrawString("วันที่  ......./....................../...........", font10, Brushes.Black, leftmargin, CInt((line_y + 20 + (row_height * (row_count + 4)))))
            graphic.DrawString("วันที่  ......./....................../...........", font10, Brushes.Black, leftmargin + 235, CInt((line_y + 20 + (row_height * (row_count + 4)))))
            graphic.DrawString("วันที่  ......./....................../...........", font10, Brushes.Black, leftmargin + 470, CInt((line_y + 20 + (row_height * (row_count + 4)))))
            ' The retention note is printed only for the second title, one row below the date
            ' lines, at 260 + 29 × 28 = 1072.
            If Header_Vat_Bill = "ใบส่งของ/ใบกำกับภาษี" Then
                graphic.DrawString("หมายเหตุ : สินค้าตามใบส่งของนี้ แม้จะได้ส่งมอบแก่ผู้ซื้อแล้วยังคงเป็นทรัพย์สินของผู้ขาย จนกว่าผู้ซื้อได้ชำระเงินเสร็จเรียบร้อยแล้ว", font_sh, Brushes.Black, leftmargin, CInt((line_y + 20 + (row_height * (row_count + 5)))))
            End If

        Catch ex As Exception
            ' Shown from inside the print event, so the preview or printout still contains the
            ' partly drawn page.
            MsgBox("การทำรายการผิดพลาด โปรดตรวจสอบข้อมูล !!!", MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try

    End Sub
    ''' <summary>
    ''' Opens the preview maximized at 100% zoom.
    ''' </summary>
    Private Sub PrnPreview_Vat_And_Bill_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrnPreview_Vat_And_Bill.Load
        With PrnPreview_Vat_And_Bill
            .WindowState = FormWindowState.Maximized
            .PrintPreviewControl.Zoom = 1
        End With
    End Sub

    ''' <summary>
    ''' Forwards to the print button's Click handler so the toolbar and the button run the same
    ''' printing code.
    ''' </summary>
    Private Sub TS_Vat_And_Bill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Vat_And_Bill.Click
        BPrn_Vat_And_Bill.PerformClick()
    End Sub
    Private Sub TS_Vat_And_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Vat_And_Send.Click
        BPrn_Vat_And_Send.PerformClick()
    End Sub

    ''' <summary>
    ''' The delete item is enabled only while dgvsale has rows, and its caption names the current
    ''' row's column 3 value. An exception here, for example when CurrentRow or that cell is
    ''' Nothing, is swallowed, leaving the item as set before the failing line.
    ''' </summary>
    Private Sub CMS_del_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_del.Opening
        Try
            If Me.dgvsale.RowCount > 0 Then
                Me.CMS_delproduct.Enabled = True
                Me.CMS_delproduct.Text = "ลบรายการสินค้า: " + Me.dgvsale.CurrentRow.Cells(3).Value.ToString()
            Else
                Me.CMS_delproduct.Enabled = False
                Me.CMS_delproduct.Text = "ลบรายการสินค้า"
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region


End Class
