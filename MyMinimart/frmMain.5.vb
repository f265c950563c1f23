' Prints one tax-invoice page and manages the sale-screen state of the main form. The PrintPage
' handler reads shop details from datashop and the customer's address from member by Tcusid. It
' then draws a header, a fixed 23-line item grid, totals copied from the form's text boxes and
' signature lines. Items come from dgvsale, or from dgvsale2 when Flagdgvsale is True, which the
' sale-number lookup handlers set. Opening a sale resets the screen through Cancel_Sale, then
' sale_ready enables entry and clears the flag again. All queries share the form's Cmd, Conn and
' Dr, so each reader is closed before the next query runs on the connection.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws a single page. e.HasMorePages is never set, so the job ends after this page and every
    ''' item row lands on it whatever the count. Coordinates are in the printer default page unit,
    ''' hundredths of an inch.
    ''' </summary>
    Private Sub PrnDoc2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc2.PrintPage
        Dim Ch_Name() As String = {"รหัสสินค้า", "รายการสินค้า", "จำนวน", "หน่วยละ", "จำนวนเงิน"}
        Dim Start_Y As Single = 30
        Dim Pos_X As Single = 40
        Dim Left_X As Single = 0
        Dim Title_X As Single = 0
        Dim Pos_Y As Single = 0
        Dim line_count As Integer = 23
        Dim line_space As Integer = 29
        ' Width of the default paper, not adjusted for landscape. For A4 (827), the title centre
        ' below works out to 40 + (827 - 80) / 2 = 413.5.
        Dim W_Page As Integer = PrnDoc2.DefaultPageSettings.PaperSize.Width
        Dim W_Column1 As Integer
        Dim W_Column2 As Integer
        Dim W_Column3 As Integer
        Dim W_Column4 As Integer
        Dim W_Column5 As Integer
        Dim w3 As Single
        Dim W_Num As Single
        Dim W_Sdate As Single
        ' Font names do not match their sizes: Font_10 is 9 pt, Font_12 is 10 pt, Font_18B is 13
        ' pt bold and Font_11B is 13 pt regular in another face.
        Dim Font_10 As New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
        Dim Font_8 As New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim Font_11B As New Font("AngsanaUPC", 13, FontStyle.Regular, GraphicsUnit.Point)
        Dim Font_12 As New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
        Dim Font_12B As New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
        Dim Font_18B As New Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)
        Try
            With e.Graphics
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Connection = Conn
                    .CommandText = "Select * From datashop"
                    Dr = .ExecuteReader
                    ' The shop fields live at class level. When datashop is empty they keep
                    ' whatever they held before, and when it has several rows only the first is
                    ' used.
                    If Dr.HasRows Then
                        Dim Dt As New DataTable
                        Dt.Clear()
                        Dt.Load(Dr)
                        Dr.Close()
                        Bsh_name = Dt.Rows(0)("sh_name").ToString
                        Bsh_address = Dt.Rows(0)("sh_address").ToString
                        Bsh_tel = Dt.Rows(0)("sh_tel").ToString
                        Bsh_fax = Dt.Rows(0)("sh_fax").ToString
                        Bsh_vat_no = Dt.Rows(0)("sh_vat_no").ToString
                    Else
                        Dr.Close()
                    End If
                End With

                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Connection = Conn
                    ' OleDb binds ? placeholders by position. The parameter name is ignored and
                    ' only the order of AddWithValue calls matters.
                    .CommandText = "Select member_address From member where member_id=?"
                    .Parameters.AddWithValue("@member_id", Tcusid.Text)
                    Dr = .ExecuteReader
                    ' If no member matches, the address is left blank, so none from an earlier
                    ' print is drawn.
                    If Dr.HasRows Then
                        Dim Dt As New DataTable
                        Dt.Clear()
                        Dt.Load(Dr)
                        Dr.Close()
                        member_address = Dt.Rows(0)("member_address").ToString
                    Else
                        Dr.Close()
                        member_address = ""
                    End If
                End With

                Pos_Y = Start_Y
                Left_X = Pos_X
                ' ส่วน Header

                If serial_program = "owner@customer.example#0000000000" Then
                    ' Both branches centre the title between the 40-unit side margins by
                    ' subtracting half the measured text width. Only the wording differs, chosen
                    ' by comparing serial_program with one fixed value.
                    Dim x As Single = Pos_X + ((W_Page - (Pos_X * 2)) / 2)
                    Title_X = x - (.MeasureString("ใบกำกับภาษี/ใบแจ้งหนี้/ใบส่งของ", Font_18B).Width / 2)
                    .DrawString("ใบกำกับภาษี/ใบแจ้งหนี้/ใบส่งของ", Font_18B, Brushes.Black, Title_X, Pos_Y - 5)
                Else
                    Dim x As Single = Pos_X + ((W_Page - (Pos_X * 2)) / 2)
                    Title_X = x - (.MeasureString("ใบกำกับภาษี", Font_18B).Width / 2)
                    .DrawString("ใบกำกับภาษี", Font_18B, Brushes.Black, Title_X, Pos_Y - 5)

                End If

                ' When logo.JPG sits beside the executable, the image is drawn at y 75 and every
                ' shop line moves right by logo_wide to clear it. Otherwise the same lines start
                ' at the left margin.
                If System.IO.File.Exists(Application.StartupPath & "\" & "logo.JPG") Then
                    .DrawImage(System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New Point(Left_X, Pos_Y + 45))
                    .DrawString(Bsh_name, Font_12B, Brushes.Black, Left_X + logo_wide, Pos_Y + 35)
                    .DrawString(Bsh_address, Font_12, Brushes.Black, Left_X + logo_wide, Pos_Y + 60)
                    .DrawString("โทรศัพท์", Font_12, Brushes.Black, Left_X + logo_wide, Pos_Y + 85)
                    .DrawString(Bsh_tel, Font_12, Brushes.Black, Left_X + logo_wide + 65, Pos_Y + 85)
                    ' The fax label follows the drawn phone width. With w3 = 90 and no logo, the
                    ' label lands at Left_X + 175 and the fax number at Left_X + 225.
                    w3 = .MeasureString(Bsh_tel, Font_12).Width
                    .DrawString("แฟกซ์", Font_12, Brushes.Black, Left_X + logo_wide + 85 + w3, Pos_Y + 85)
                    .DrawString(Bsh_fax, Font_12, Brushes.Black, Left_X + logo_wide + 135 + w3, Pos_Y + 85)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", Font_12B, Brushes.Black, Left_X + logo_wide, Pos_Y + 110)
                    .DrawString(Bsh_vat_no, Font_12, Brushes.Black, Left_X + logo_wide + 140, Pos_Y + 110)
                Else
                    .DrawString(Bsh_name, Font_12B, Brushes.Black, Left_X, Pos_Y + 35)
                    .DrawString(Bsh_address, Font_12, Brushes.Black, Left_X, Pos_Y + 60)
                    .DrawString("โทรศัพท์", Font_12, Brushes.Black, Left_X, Pos_Y + 85)
                    .DrawString(Bsh_tel, Font_12, Brushes.Black, Left_X + 65, Pos_Y + 85)
                    w3 = .MeasureString(Bsh_tel, Font_12).Width
                    .DrawString("แฟกซ์", Font_12, Brushes.Black, Left_X + 85 + w3, Pos_Y + 85)
                    .DrawString(Bsh_fax, Font_12, Brushes.Black, Left_X + 135 + w3, Pos_Y + 85)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", Font_12B, Brushes.Black, Left_X, Pos_Y + 110)
                    .DrawString(Bsh_vat_no, Font_12, Brushes.Black, Left_X + 140, Pos_Y + 110)
                End If


                .DrawString("เลขที่", Font_12B, Brushes.Black, Left_X + 580, Pos_Y + 35)
                .DrawString("วันที่", Font_12B, Brushes.Black, Left_X + 586, Pos_Y + 60)

                ' The number and date are right-aligned by measuring them first, so each ends at
                ' W_Page - Pos_X. A 100-wide number on A4 starts at 827 - 100 - 40 = 687.
                W_Num = .MeasureString(Lrunid.Text, Font_12).Width
                W_Sdate = .MeasureString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, Font_12).Width
                .DrawString(Lrunid.Text, Font_12, Brushes.Black, W_Page - W_Num - Pos_X, Pos_Y + 35)
                ' The date-and-time text is drawn only when Cnodate is checked. Its label above is
                ' drawn either way.
                If Cnodate.Checked = True Then
                    .DrawString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, Font_12, Brushes.Black, W_Page - W_Sdate - Pos_X, Pos_Y + 60)
                End If

                'ส่วน ลูกค้า

                .DrawString("ชื่อลูกค้า", Font_12B, Brushes.Black, Left_X, Pos_Y + 150)
                .DrawString(Tcusname.Text, Font_12, Brushes.Black, Left_X + 60, Pos_Y + 150)
                .DrawString("ที่อยู่", Font_12B, Brushes.Black, Left_X, Pos_Y + 175)
                ' member_address is blank when no member row matched Tcusid.
                .DrawString(member_address, Font_12, Brushes.Black, Left_X + 60, Pos_Y + 175)

                'ส่วนรายการสินค้า

                W_Column1 = 110
                ' The five widths sum to 740, the width of every full-width rectangle below, so
                ' the last column closes on the outer border.
                W_Column2 = 375
                W_Column3 = 65
                W_Column4 = 95
                W_Column5 = 95

                'Draw Grid
                Pos_Y = 235
                ' The item area is line_space * line_count = 29 * 23 = 667 high, from y 235 to
                ' 902. The three total rows follow at 902, 931 and 961 (the last shifted by 1),
                ' and recline10 boxes all three with 29 * 3 + 1 = 88.
                Dim recpriceheader As New Rectangle(Pos_X, Pos_Y, 740, (line_space * line_count))
                Dim recheaderTitle As New Rectangle(Pos_X, Pos_Y, 740, 25)
                Dim recheaderline As New Rectangle(Pos_X, Pos_Y, W_Column1, (line_space * line_count))
                Dim recheaderline2 As New Rectangle(Pos_X + W_Column1, Pos_Y, W_Column2, (line_space * line_count))
                Dim recheaderline3 As New Rectangle(Pos_X + W_Column1 + W_Column2, Pos_Y, W_Column3, (line_space * line_count))
                Dim recheaderline4 As New Rectangle(Pos_X + W_Column1 + W_Column2 + W_Column3, Pos_Y, W_Column4, (line_space * line_count))
                Dim recheaderline5 As New Rectangle(Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4, Pos_Y, W_Column5, (line_space * line_count))
                Dim recline10 As New Rectangle(Pos_X, Pos_Y + (line_space * line_count), 740, line_space * 3 + 1)
                Dim recline11 As New Rectangle(Pos_X + W_Column1 + W_Column2, Pos_Y + (line_space * line_count), W_Column3 + W_Column4 + W_Column5, line_space * 1)
                Dim recline2 As New Rectangle(Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4, Pos_Y + (line_space * line_count), W_Column5, line_space * 1)
                Dim recline21 As New Rectangle(Pos_X + W_Column1 + W_Column2, Pos_Y + (line_space * (line_count + 1)), W_Column3 + W_Column4 + W_Column5, line_space * 1)
                Dim recline22 As New Rectangle(Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4, Pos_Y + (line_space * (line_count + 1)), W_Column5, line_space * 1)
                Dim recline23 As New Rectangle(Pos_X + W_Column1 + W_Column2, Pos_Y + ((line_space * (line_count + 2)) + 1), W_Column3 + W_Column4 + W_Column5, line_space * 1)
                Dim recline24 As New Rectangle(Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4, Pos_Y + ((line_space * (line_count + 2)) + 1), W_Column5, line_space * 1)

                .DrawRectangle(Pens.Black, recpriceheader)
                .DrawRectangle(Pens.Black, recheaderTitle)
                ' The fill comes after its outline, so it paints over that box's top and left
                ' edges. The column rectangles and the lines drawn next restore them.
                .FillRectangle(Brushes.WhiteSmoke, recheaderTitle)
                .DrawRectangle(Pens.Black, recheaderline)
                .DrawRectangle(Pens.Black, recheaderline2)
                .DrawRectangle(Pens.Black, recheaderline3)
                .DrawRectangle(Pens.Black, recheaderline4)
                .DrawRectangle(Pens.Black, recheaderline5)
                .DrawRectangle(Pens.Black, recline10)
                .DrawRectangle(Pens.Black, recline2)
                .DrawRectangle(Pens.Black, recline22)
                .DrawRectangle(Pens.Black, recline24)

                .DrawLine(Pens.Black, CInt(Pos_X), CInt(Pos_Y), Pos_X + 740, CInt(Pos_Y))
                .DrawLine(Pens.Black, CInt(Pos_X), CInt(Pos_Y + 25), Pos_X + 740, CInt(Pos_Y + 25))
                .DrawLine(Pens.Black, CInt(Pos_X), CInt(Pos_Y + (line_space * line_count)), Pos_X + 740, Pos_Y + (line_space * line_count))

                ' Headings sit 3 units below the grid top, inside the 25-high band. The item-name
                ' heading uses a fixed offset rather than a column sum.
                .DrawString(Ch_Name(0), Font_12B, Brushes.Black, Pos_X + 5, Pos_Y + 3)              ' SKU
                .DrawString(Ch_Name(1), Font_12B, Brushes.Black, Pos_X + 233, Pos_Y + 3)    'detail
                .DrawString(Ch_Name(2), Font_12B, Brushes.Black, Pos_X + W_Column1 + W_Column2 + 3, Pos_Y + 3)      'Qty.
                .DrawString(Ch_Name(3), Font_12B, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + 3, Pos_Y + 3)  'Unit.
                .DrawString(Ch_Name(4), Font_12B, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4 + 3, Pos_Y + 3) ' Total

                Dim Col1 As Single = 0
                Dim Score_Y As Integer = 0
                Dim unit_price As Double
                Dim line_discount As Double
                Dim Total As Double
                ' Rows are laid out from 240 rather than the grid's 235, and Score_Y grows by 25
                ' before each row. The nth item is therefore at 240 + 25n: the first at 265, and
                ' the 26th at 890 is the last that starts above the item area's bottom at 902.
                Pos_Y = 240
                ' False prints the current sale from dgvsale. True prints the sale loaded into
                ' dgvsale2, whose printed fields each sit two columns further right (SKU 3 instead
                ' of 1, total 10 instead of 8).
                If Flagdgvsale = False Then
                    For Row As Integer = 0 To dgvsale.RowCount - 1
                        Score_Y = Score_Y + 25
                        ' CDbl throws on an empty or non-numeric cell. The Catch at the end then
                        ' ends the page there with a message, so later rows, the totals and the
                        ' signature boxes are not drawn.
                        unit_price = CDbl(dgvsale.Rows(Row).Cells(6).Value.ToString)
                        line_discount = CDbl(dgvsale.Rows(Row).Cells(7).Value.ToString)
                        Total = CDbl(dgvsale.Rows(Row).Cells(8).Value.ToString)
                        ' Col1 is not used. The line stays because reading the quantity cell here
                        ' throws on an empty cell before any of this row is drawn.
                        Col1 = CInt(.MeasureString(dgvsale.Rows(Row).Cells(4).Value.ToString, Font_12).Width)
                        .DrawString(dgvsale.Rows(Row).Cells(1).Value.ToString, Font_8, Brushes.Black, Pos_X + 3, Pos_Y + Score_Y) ' SKU
                        .DrawString(dgvsale.Rows(Row).Cells(3).Value.ToString, Font_12, Brushes.Black, Pos_X + W_Column1 + 3, Pos_Y + Score_Y)     'detail
                        .DrawString(dgvsale.Rows(Row).Cells(4).Value.ToString, Font_12, Brushes.Black, Pos_X + W_Column1 + W_Column2 + 10, Pos_Y + Score_Y)   'Qty.
                        ' Amounts go through Double and print with group separators and two
                        ' decimals in the current culture, so 1234.5 prints as 1,234.50. The
                        ' quantity is printed as the raw cell text.
                        .DrawString(unit_price.ToString("#,##0.00"), Font_12, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + 3, Pos_Y + Score_Y)   ' Unit.
                        .DrawString(Total.ToString("#,##0.00"), Font_12, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4 + 3, Pos_Y + Score_Y) ' Total

                    Next
                Else
                    For Row As Integer = 0 To dgvsale2.RowCount - 1
                        Score_Y = Score_Y + 25
                        unit_price = CDbl(dgvsale2.Rows(Row).Cells(8).Value.ToString)
                        line_discount = CDbl(dgvsale2.Rows(Row).Cells(9).Value.ToString)
                        Total = CDbl(dgvsale2.Rows(Row).Cells(10).Value.ToString)
                        Col1 = CInt(.MeasureString(dgvsale2.Rows(Row).Cells(6).Value.ToString, Font_12).Width)
                        .DrawString(dgvsale2.Rows(Row).Cells(3).Value.ToString, Font_8, Brushes.Black, Pos_X + 3, Pos_Y + Score_Y) ' SKU
                        .DrawString(dgvsale2.Rows(Row).Cells(5).Value.ToString, Font_12, Brushes.Black, Pos_X + W_Column1 + 3, Pos_Y + Score_Y)     'detail
                        .DrawString(dgvsale2.Rows(Row).Cells(6).Value.ToString, Font_12, Brushes.Black, Pos_X + W_Column1 + W_Column2 + 10, Pos_Y + Score_Y)   'Qty.
                        .DrawString(unit_price.ToString("#,##0.00"), Font_12, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + 3, Pos_Y + Score_Y)   ' Unit.
                        .DrawString(Total.ToString("#,##0.00"), Font_12, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4 + 3, Pos_Y + Score_Y) ' Total
                    Next
                End If

                ' Totals are placed from Pos_Y 240, 5 units below the boxes drawn from 235, so
                ' each text sits inside its 29-high box: subtotal at 907, VAT at 936 and the grand
                ' total and amount in words at 965.
                .DrawString("(ตัวอักษร)", Font_10, Brushes.Black, Pos_X, CInt(Pos_Y + 3 + (line_space * (line_count + 2))))
                ' The amount in words and all totals are printed from the text boxes as they
                ' stand. Nothing here recomputes them from the rows, so they must already be
                ' filled when printing starts.
                .DrawString(TThaiBaht.Text, Font_12B, Brushes.Black, CInt(Pos_X + 60), CInt(Pos_Y + (line_space * (line_count + 2))))
                .DrawString("ราคารวมทั้งสิ้น", Font_12B, Brushes.Black, CInt(Pos_X + W_Column1 + W_Column2 + W_Column3 - 20), CInt(Pos_Y + (line_space * (line_count))))
                .DrawString(Tsum_Novat.Text, Font_12B, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4 + 3, CInt(Pos_Y + (line_space * line_count)))
                .DrawString("จำนวนภาษีมูลค่าเพิ่ม    " + Tvat.Text + " %", Font_12B, Brushes.Black, CInt(Pos_X + W_Column1 + W_Column2 - 35), CInt(Pos_Y + (line_space * (line_count + 1))))

                .DrawString(Tvat_value.Text, Font_12B, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4 + 3, CInt(Pos_Y + (line_space * (line_count + 1))))
                .DrawString("จำนวนเงินรวมทั้งสิ้น", Font_12B, Brushes.Black, CInt(Pos_X + +W_Column1 + W_Column2 + 13), CInt(Pos_Y + (line_space * (line_count + 2))))
                .DrawString(Ttotal.Text, Font_12B, Brushes.Black, Pos_X + W_Column1 + W_Column2 + W_Column3 + W_Column4 + 3, CInt(Pos_Y + (line_space * (line_count + 2))))
                ' The three signature blocks are 235 apart at y 240 + 20 + 29 * 26 = 1014. Their
                ' date lines follow one line_space lower at 1043, and the note after that at 1072.
                .DrawString("ลงชื่อ..................................ผู้รับของ", Font_12, Brushes.Black, Pos_X, CInt(Pos_Y + 20 + (line_space * (line_count + 3))))
                .DrawString("ลงชื่อ..................................ผู้รับเงิน", Font_12, Brushes.Black, Pos_X + 235, CInt(Pos_Y + 20 + (line_space * (line_count + 3))))
                .DrawString("ลงชื่อ..................................ผู้มีอำนาจลงนาม", Font_12, Brushes.Black, Pos_X + 470, CInt(Pos_Y + 20 + (line_space * (line_count + 3))))

                .DrawString("วันที่  ......./....................../...........", Font_12, Brushes.Black, Pos_X, CInt(Pos_Y + 20 + (line_space * (line_count + 4))))
                .DrawString("วันที่  ......./....................../...........", Font_12, Brushes.Black, Pos_X + 235, CInt(Pos_Y + 20 + (line_space * (line_count + 4))))
                .DrawString("วันที่  ......./....................../...........", Font_12, Brushes.Black, Pos_X + 470, CInt(Pos_Y + 20 + (line_space * (line_count + 4))))

                .DrawString("หมายเหตุ : ชำระเงินแล้วจะออกใบเสร็จรับเงินถูกต้องตามกฎหมาย", Font_11B, Brushes.Black, Pos_X, CInt(Pos_Y + 20 + (line_space * (line_count + 5))))
            End With

        Catch ex As Exception
            ' Any failure in the queries or in drawing stops drawing at that point. The handler
            ' still returns normally, so the page is output with whatever was drawn before the
            ' message.
            MsgBox("การทำรายการผิดพลาด โปรดตรวจสอบข้อมูล !!!", MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try

    End Sub

    Private Sub PrnPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnPreview.Load
        ' A Zoom of 1 shows the page at 100%.
        With PrnPreview
            .WindowState = FormWindowState.Maximized
            .PrintPreviewControl.Zoom = 1
        End With
    End Sub


    Private Sub PrnPreview2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnPreview2.Load

        With PrnPreview2
            .WindowState = FormWindowState.Maximized
            ' Same setup as PrnPreview: maximised and shown at 100%.
            .PrintPreviewControl.Zoom = 1
        End With
    End Sub

    Private Sub Bcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcancel.Click
        ' On Yes, the screen returns to the same idle state Cancel_Sale sets. Bopen becomes the
        ' way to start a new sale and Bsale_no the way to look one up.
        Dim r As MsgBoxResult = MessageBox.Show("คุณต้องการยกเลิกรายการขายนี้", "ยืนยันการทำรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If r = MsgBoxResult.Yes Then
            Bsale_no.Enabled = True
            Bcusmember.Enabled = False
            Bpay.Enabled = False
            dgvsale.Rows.Clear()
            dgvsale.BringToFront()
            TThaiBaht.Text = ""
            Tsum_sale.Text = "0.00"
            Tsum_Novat.Text = "0.00"
            Tvat_value.Text = "0.00"
            Ttotal.Text = "0.00"
            Lproname_sale.Text = ""
            Lprice_unit.Text = ""
            Lrunid.Text = ""
            lbl_pro_find.Text = "[0]"
            Bopen.Enabled = True
            Bsearchpro.Enabled = False
            dgvsearchproduct.DataSource = Nothing
            Bcancel.Enabled = False
            Rproname.Enabled = False
            Tproname.Enabled = False
            Rprogroup.Enabled = False
            Tbarcode.Enabled = False
            Bbarcode.Enabled = False
            lblqty.Text = "[ 0  รายการ]"
        End If

    End Sub


    ''''''''' << Bopen Open Sale ''''''''''''

    Sub Cancel_Sale()
        ' Resets the screen to idle. Entry and payment controls are disabled, totals set to 0.00,
        ' the run number and product search results cleared, and dgvsale emptied and brought in
        ' front. Bopen_Click calls it before every attempt to open a sale.
        Bsale_no.Enabled = True
        Bcusmember.Enabled = False
        Bpay.Enabled = False
        dgvsale.Rows.Clear()
        dgvsale.BringToFront()
        TThaiBaht.Text = ""
        Tsum_sale.Text = "0.00"
        Tsum_Novat.Text = "0.00"
        Tvat_value.Text = "0.00"
        Ttotal.Text = "0.00"
        Lproname_sale.Text = ""
        Lprice_unit.Text = ""
        Lrunid.Text = ""
        lbl_pro_find.Text = "[0]"
        Bopen.Enabled = True
        Bsearchpro.Enabled = False
        dgvsearchproduct.DataSource = Nothing
        Bcancel.Enabled = False
        Rproname.Enabled = False
        Tproname.Enabled = False
        Rprogroup.Enabled = False
        Tbarcode.Enabled = False
        Bbarcode.Enabled = False
        lblqty.Text = "[ 0  รายการ]"
    End Sub


    Private Sub Bopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bopen.Click
        ' The payment date and the reset happen before the licence check, so even a refused open
        ' leaves a cleared screen.
        dtp_pay_date.Value = Now.Date
        Cancel_Sale()
        ' Without software_full, a sale opens only while the sale table counts fewer than 50
        ' non-null run_id values. At 50 or more only the message shows and entry stays disabled.
        If software_full = True Then
            sale_ready()
            Tbarcode.Focus()
        Else
            rowcountsale()
            If row_sale < 50 Then
                sale_ready()
                Tbarcode.Focus()
            Else
                MsgBox("สิ้นสุดอายุการใช้งาน ต้องการ Full version ติดต่อสั่งซื้อโปรแกรมได้ที่   " + vbNewLine _
                       + "E-Mail :    sales@vendor.example  โทรศัพท์  00-0000-0000" + vbNewLine _
                       + "Website : http://www.vendor.example", MsgBoxStyle.Exclamation, "แจ้งเตือนการใช้งาน")
            End If
        End If
        ' Runs on every path, whether sale_ready ran or the open was refused.
        lblqty.Text = "[ 0  รายการ]"
    End Sub

    Sub rowcountsale()
        ' A count query returns one row, so the Else branch only closes the reader. Any error is
        ' swallowed and row_sale keeps its previous value, which Bopen_Click then tests.
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "select count(run_id) from sale"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    row_sale = Dt.Rows(0)(0)
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new sale after Cancel_Sale. It calls search_product, run_id_sale and vat_rate in
    ''' that order, then enables entry and fills the defaults. Clearing Flagdgvsale and hiding
    ''' dgvsale2 point the print handler back at dgvsale.
    ''' </summary>
    Sub sale_ready()

        search_product()
        run_id_sale()
        vat_rate()
        Bsearchpro.Enabled = True
        Bcancel.Enabled = True
        Bopen.Enabled = False
        Bcusmember.Enabled = True
        Bsale_no.Enabled = False
        Flagdgvsale = False
        Bpay.Enabled = True
        dgvsale2.DataSource = Nothing
        dgvsale2.Visible = False
        Lsaledate.Text = Now.Date.ToShortDateString
        Lsaler.Text = login_name
        ' The customer starts as id 00000 with the cash name. The print handler looks the address
        ' up from this id.
        Tcusid.Text = "00000"
        Tcusname.Text = "เงินสด"
        Lsum.Text = "0.00"
        Tsum_sale.Clear()
        Tsum_Novat.Text = "0.00"
        Tvat_value.Text = "0.00"
        Ttotal.Text = "0.00"
        Rvatin.Checked = True
        Rpay_cash.Checked = True
        Rproname.Enabled = True
        Tproname.Enabled = True
        Rprogroup.Enabled = True
        Tbarcode.Enabled = True
        Bbarcode.Enabled = True

    End Sub

    ''' <summary>
    ''' Ends a sale. Like sale_ready, it clears Flagdgvsale and empties dgvsale2. Unlike it, this
    ''' leaves only Bsale_no enabled and unbinds dgvsale. It also makes Tvat editable again after a
    ''' lookup locked it, shows login_id rather than login_name, and blanks the totals instead of
    ''' writing 0.00.
    ''' </summary>
    Sub sale_close()
        Bsearchpro.Enabled = False
        Bcancel.Enabled = False
        Bopen.Enabled = False
        Bcusmember.Enabled = False
        Bsale_no.Enabled = True
        Tvat.ReadOnly = False
        Flagdgvsale = False
        Bpay.Enabled = False 'ยกเลิกปุ่มชำระเงิน
        dgvsale2.DataSource = Nothing
        dgvsale2.Visible = False
        dgvsale.DataSource = Nothing
        Lsaledate.Text = Now.Date.ToShortDateString
        Lsaler.Text = login_id
        Tcusid.Text = "00000"
        Tcusname.Text = "เงินสด"
        Lsum.Text = "0.00"
        Tsum_sale.Clear()
        Tsum_Novat.Clear()
        Tvat_value.Clear()
        Ttotal.Clear()
        Rvatin.Checked = True
        Rpay_cash.Checked = True
    End Sub
    ''''''''''''''''''

    Private Sub Bsale_no_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsale_no.Click
        ' The button stays disabled while the lookup panel is open, which prevents a second open.
        ' Bclose_Psale_no_Click turns it back on.
        Bsale_no.Enabled = False
        Psale_no.BringToFront()
        Psale_no.Visible = True
        Tkeyword_no.Focus()
    End Sub
    Private Sub Bclose_Psale_no_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose_Psale_no.Click
        Psale_no.Visible = False
        Bsale_no.Enabled = True
    End Sub
    Private Sub Bkeyword_no_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bkeyword_no.Click

        ' Tvat stays read-only until sale_close unlocks it. Setting Flagdgvsale makes the print
        ' handler read dgvsale2, and showkeyword_no receives the typed text.
        Tvat.ReadOnly = True
        Flagdgvsale = True
        showkeyword_no(Tkeyword_no.Text)
        ' Runs after showkeyword_no, so it sees the state that call left.
        showreportsale()
    End Sub
    Private Sub Tkeyword_no_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tkeyword_no.KeyPress
        ' Enter runs the same lookup as the button but does not call
        ' showreportsale.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Tvat.ReadOnly = True
            Flagdgvsale = True
            showkeyword_no(Tkeyword_no.Text)
        End If
    End Sub
End Class
