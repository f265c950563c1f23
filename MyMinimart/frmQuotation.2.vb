' Prints a one-page quotation and lets the user search saved quotations. PrnDoc_PrintPage draws
' the page in one pass from the form's text boxes and the rows of dgvquotation. The page holds a
' centred title, the shop block with an optional logo file from the start-up folder, and the
' customer block. Below them come a ruled item table with a three-line summary, the terms, and a
' centred signature block. showquot queries the quotation table by number or name, or by a date
' range, and binds the result to dgvquot_src; a double-click on a result runs showdata,
' showdatalist and even_bttn_search, then hides the search panel.
Imports System.Data.OleDb 'for Access
Imports System.Globalization
Partial Public Class frmQuotation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used to write the search dates as month-day-year with Gregorian years, which is how Access
    ''' reads a #...# date literal; formatting with a th-TH culture would give Buddhist-era years
    ''' instead.
    ''' </summary>
    Dim dten As New CultureInfo("en-US")
    Dim dtth As New CultureInfo("th-TH")

    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents PBcancel As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents sslbltime1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Rq1 As System.Windows.Forms.RadioButton
    Friend WithEvents dtp_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_begin As System.Windows.Forms.DateTimePicker

#Region "print"
    ''' <summary>
    ''' e.HasMorePages is never set, so each call renders exactly one page. Every position is an
    ''' absolute page coordinate, with X_startH (40) as the left margin and y reset to fixed values
    ''' for each section.
    ''' </summary>
    Private Sub PrnDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc.PrintPage
        'ขนาดเพจ
        Dim pagesize As Integer = PrnDoc.DefaultPageSettings.PaperSize.Width

        'สีฟ้อนต์
        Dim Head_18_B As New Font("AngsanaUPC", 18, FontStyle.Bold, GraphicsUnit.Point)
        Dim Head_16 As New Font("AngsanaUPC", 16, FontStyle.Regular, GraphicsUnit.Point)
        Dim Head_16_B As New Font("AngsanaUPC", 16, FontStyle.Bold, GraphicsUnit.Point)
        Dim Font_14_B As New Font("AngsanaUPC", 14, FontStyle.Bold, GraphicsUnit.Point)
        Dim Font_14_N As New Font("AngsanaUPC", 14, FontStyle.Regular, GraphicsUnit.Point)

        Dim G As Graphics = e.Graphics  'สร้าง object ขึ้นมาทำงานด้วย ง่ายๆ คือ ให้ G เท่ากับ แป้นพิมพ์ 
        Dim X, y As Single
        Dim X_startH As Single = 40
        Dim y_startH As Single = 30

        ' Number of body lines in the empty table; it sets the table's height and also where the
        ' three summary lines start.
        Dim table_lines As Integer = 15  'ค่าฟิต

        '======================== Start Print ==========
        Dim Hlist(5) As String
        Hlist(0) = "ลำดับที่"
        Hlist(1) = "รายการสินค้า"
        Hlist(2) = "จำนวน"
        Hlist(3) = "หน่วย"
        Hlist(4) = "ราคา/หน่วย"
        Hlist(5) = "จำนวนเงิน"

        Dim indexRecord As Integer

        Dim x_center As Single = 0
        X = 0 : y = 0

        y = y_startH
        X = X_startH
        ' Centres the title between equal margins: 40 + (pagesize - 80) / 2 reduces to pagesize /
        ' 2, so with a paper width of 850 and a title 120 wide the text starts at 365.
        x_center = X_startH + (pagesize - (X_startH) * 2) / 2 - G.MeasureString("ใบเสนอราคา", Head_18_B).Width / 2

        G.DrawString("ใบเสนอราคา", Head_18_B, Brushes.Black, x_center, y)

        '----------------- logo , address  mart--------------
        If System.IO.File.Exists(Application.StartupPath & "\logo.JPG") Then
            ' The logo is drawn with its top-left corner at (40, 95), below the title.
            G.DrawImage(Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New System.Drawing.Point(X, y + 65))

            ' When the logo exists, the three address lines move right by logo_wide so they clear
            ' the image; otherwise they start at the margin.
            G.DrawString(Tadd1.Text, Head_16_B, Brushes.Black, X + logo_wide, y + 55) 'ที่อยู่ 1
            G.DrawString(Tadd2.Text, Font_14_N, Brushes.Black, X + logo_wide, y + 80) 'ที่อยู่ 2
            G.DrawString(Tadd3.Text, Font_14_N, Brushes.Black, X + logo_wide, y + 105) 'ที่อยู่ 3
        Else
            G.DrawString(Tadd1.Text, Head_16_B, Brushes.Black, X, y + 55) 'ที่อยู่ 1
            G.DrawString(Tadd2.Text, Font_14_N, Brushes.Black, X, y + 80) 'ที่อยู่ 2
            G.DrawString(Tadd3.Text, Font_14_N, Brushes.Black, X, y + 105) 'ที่อยู่ 3
        End If

        'เลขที่ วันที่
        Dim Tnowidth As Single = CInt(G.MeasureString(Tno.Text, Font_14_N).Width)
        Dim Tdatewidth As Single = CInt(G.MeasureString(Tdate.Text, Font_14_N).Width)
        G.DrawString("เลขที่", Font_14_B, Brushes.Black, X + 600, y + 55)
        G.DrawString("วันที่", Font_14_B, Brushes.Black, X + 600, y + 80)
        ' Right-aligns the number and date so they end 60 units from the paper edge: with pagesize
        ' 850 and a text width of 50, x is 740.
        G.DrawString(Tno.Text, Font_14_N, Brushes.Black, pagesize - 60 - Tnowidth, y + 55)
        G.DrawString(Tdate.Text, Font_14_N, Brushes.Black, pagesize - 60 - Tdatewidth, y + 80)

        'เรียน
        G.DrawString("เรียน", Font_14_B, Brushes.Black, X, y + 150)
        G.DrawString(Tto.Text, Font_14_N, Brushes.Black, X + 40, y + 150)

        '-----------------------ด้วยข้าพเจ้า-----------------------------
        G.DrawString("ด้วยข้าพเจ้า", Font_14_B, Brushes.Black, X + 40, y + 180)
        G.DrawString(Tname.Text, Font_14_N, Brushes.Black, X + 120, y + 180)
        G.DrawString("ผู้จัดการ", Font_14_B, Brushes.Black, X + 310, y + 180)
        G.DrawString(Tshopname.Text, Font_14_N, Brushes.Black, X + 370, y + 180)

        '-----------------------------------------อยู่บ้านเลขที่------------------------------------
        G.DrawString("ทะเบียนการค้าเลขที่", Font_14_B, Brushes.Black, X, y + 205)
        G.DrawString(Tregis.Text, Font_14_N, Brushes.Black, X + 130, y + 205)
        G.DrawString("เลขประจำตัวผู้เสียภาษี", Font_14_B, Brushes.Black, X + 310, y + 205)
        G.DrawString(Tvatno.Text, Font_14_N, Brushes.Black, X + 455, y + 205)
        G.DrawString("อยู่บ้านเลขที่", Font_14_B, Brushes.Black, X, y + 230)
        G.DrawString(Taddress.Text, Font_14_N, Brushes.Black, X + 90, y + 230)
        G.DrawString("โทรศัพท์", Font_14_B, Brushes.Black, X, y + 255)
        G.DrawString(Ttel.Text, Font_14_N, Brushes.Black, X + 70, y + 255)
        'ขอเสนอราคา
        Dim Tel_width As Single = CInt(G.MeasureString(Ttel.Text, Font_14_N).Width)
        ' Follows the phone number on the same line: the number starts at X + 70, so adding its
        ' measured width plus 90 leaves a 20-unit gap.
        G.DrawString("ขอเสนอราคา ดังต่อไปนี้", Font_14_N, Brushes.Black, X + Tel_width + 90, y + 255)

        '----------------- table of print -----------------
        Dim cw_list As Integer = 45
        ' The six widths sum to 740, the width used for rectHead, rectSummary and the ruled lines.
        ' Changing any width also means updating that 740 and the fixed header and unit-text
        ' offsets below.
        Dim cw_product As Integer = 380
        Dim cw_pcs As Integer = 60
        Dim cw_unit As Integer = 85
        Dim cw_price As Integer = 85
        Dim cw_total As Integer = 85

        'ตารางเปล่า
        y = 320
        ' The empty table body is table_lines (15) lines of Font_14_N tall. The header band shares
        ' its top edge.
        Dim rectHead As New Rectangle(X_startH, y, 740, G.MeasureString("ก", Font_14_N).Height * 1)
        ' All column boxes share the header's top edge at 320. Each height is the measured height
        ' of one Thai character times the line count, rounded to an integer by Rectangle. For
        ' example, a line height of 27 makes the body run from 320 to 725.
        Dim rectList As New Rectangle(X_startH, y, cw_list, G.MeasureString("ก", Font_14_N).Height * table_lines)
        Dim rectProduct As New Rectangle(X_startH + cw_list, y, cw_product, G.MeasureString("ก", Font_14_N).Height * table_lines)
        Dim rectPcs As New Rectangle(X_startH + cw_list + cw_product, y, cw_pcs, G.MeasureString("ก", Font_14_N).Height * table_lines)
        Dim rectUnit As New Rectangle(X_startH + cw_list + cw_product + cw_pcs, y, cw_unit, G.MeasureString("ก", Font_14_N).Height * table_lines)
        Dim rectPrice As New Rectangle(X_startH + cw_list + cw_product + cw_pcs + cw_unit, y, cw_price, G.MeasureString("ก", Font_14_N).Height * table_lines)
        Dim rectTotal As New Rectangle(X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price, y, cw_total, G.MeasureString("ก", Font_14_N).Height * table_lines)
        ' The summary band is three lines tall across the full table width, directly under the
        ' body.
        Dim rectSummary As New Rectangle(X_startH, CInt(y + G.MeasureString("ก", Font_14_N).Height * (table_lines)), 740, G.MeasureString("ก", Font_14_N).Height * 3)

        '=========================== TextาคากับVAT =========================
        Dim rectTextTotal As New Rectangle(X_startH + cw_list + cw_product + cw_pcs, CInt(y + G.MeasureString("ก", Font_14_N).Height * (table_lines)), cw_unit + cw_price, G.MeasureString("ก", Font_14_N).Height * 1)
        ' The summary cells sit under the unit and price columns (label) and the amount column
        ' (value), one line per row, at line offsets 15, 16 and 17.
        Dim rectTotal_price As New Rectangle(X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price, CInt(y + G.MeasureString("ก", Font_14_N).Height * (table_lines)), cw_total, G.MeasureString("ก", Font_14_N).Height * 1)

        Dim rectText_vat As New Rectangle(X_startH + cw_list + cw_product + cw_pcs, CInt(y + G.MeasureString("ก", Font_14_N).Height * (table_lines + 1)), cw_unit + cw_price, G.MeasureString("ก", Font_14_N).Height * 1)
        Dim rectvat_price As New Rectangle(X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price, CInt(y + G.MeasureString("ก", Font_14_N).Height * (table_lines + 2)), cw_total, G.MeasureString("ก", Font_14_N).Height * 1)

        ' Third summary line: the label and grand-total boxes at offset table_lines + 2.
        Dim rectText_totalprice As New Rectangle(X_startH + cw_list + cw_product + cw_pcs, CInt(y + G.MeasureString("ก", Font_14_N).Height * (table_lines + 2)), cw_unit + cw_price, G.MeasureString("ก", Font_14_N).Height * 1)
        Dim rectGrand_totalprice As New Rectangle(X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price, CInt(y + G.MeasureString("ก", Font_14_N).Height * (table_lines + 2)), cw_total, G.MeasureString("ก", Font_14_N).Height * 1)
        'วาดรูปสี่เหลี่ยม
        G.DrawRectangle(Pens.Black, rectHead)
        ' The fill covers part of the header's border, so the column boxes are drawn after it to
        ' keep their edges visible. The header's top and bottom lines are redrawn further down for
        ' the same reason.
        G.FillRectangle(Brushes.WhiteSmoke, rectHead)

        G.DrawRectangle(Pens.Black, rectList)
        G.DrawRectangle(Pens.Black, rectProduct)
        G.DrawRectangle(Pens.Black, rectPcs)
        G.DrawRectangle(Pens.Black, rectUnit)
        G.DrawRectangle(Pens.Black, rectPrice)
        G.DrawRectangle(Pens.Black, rectTotal)

        G.DrawRectangle(Pens.Black, rectSummary)

        G.DrawRectangle(Pens.Black, rectTextTotal)
        G.DrawRectangle(Pens.Black, rectTotal_price)

        G.DrawRectangle(Pens.Black, rectText_vat)
        G.DrawRectangle(Pens.Black, rectvat_price)

        G.DrawRectangle(Pens.Black, rectText_totalprice)
        G.DrawRectangle(Pens.Black, rectGrand_totalprice)

        ' Redraws the header's top and bottom edges over the WhiteSmoke fill, and the line closing
        ' the body.
        G.DrawLine(Pens.Black, X_startH, y, X_startH + 740, y)
        G.DrawLine(Pens.Black, X_startH, CInt(y + G.MeasureString("ก", Font_14_N).Height * 1), X_startH + 740, y + CInt(G.MeasureString("ก", Font_14_N).Height * 1))

        G.DrawLine(Pens.Black, X_startH, CInt(y + G.MeasureString("ก", Font_14_N).Height * table_lines), X_startH + 740, y + CInt(G.MeasureString("ก", Font_14_N).Height * table_lines))

        ' Header labels use fixed x offsets chosen by hand against the column widths, not values
        ' computed from cw_*.
        G.DrawString(Hlist(0), Font_14_B, Brushes.Black, X_startH, y + 3)
        G.DrawString(Hlist(1), Font_14_B, Brushes.Black, X_startH + 190, y + 3)
        G.DrawString(Hlist(2), Font_14_B, Brushes.Black, X_startH + 432, y + 3)
        G.DrawString(Hlist(3), Font_14_B, Brushes.Black, X_startH + 495, y + 3)
        G.DrawString(Hlist(4), Font_14_B, Brushes.Black, X_startH + 578, y + 3)
        G.DrawString(Hlist(5), Font_14_B, Brushes.Black, X_startH + 665, y + 3)

        'ลูปรายการ
        y = 330
        Dim i As Integer
        indexRecord = 0
        For I = 0 To dgvquotation.RowCount - 1
            Dim sumPrice As Double
            Dim sumTotal As Double
            indexRecord += 25

            ' The price and total cells go through their text and CDbl, which parses with the
            ' current culture.
            sumPrice = CDbl(dgvquotation.Rows(I).Cells(4).Value.ToString) 'ราคา
            sumTotal = CDbl(dgvquotation.Rows(I).Cells(5).Value.ToString) 'รวม

            ' The quantity is read before any cell of the row is drawn, so a row whose quantity
            ' cell is Nothing fails before anything of it is printed.
            Dim qty_text As String = dgvquotation.Rows(I).Cells(2).Value.ToString

            ' Columns 0 to 5 of dgvquotation map, in order, to the six headers in Hlist.
            G.DrawString(dgvquotation.Rows(I).Cells(0).Value.ToString, Font_14_N, Brushes.Black, X_startH + 10, y + indexRecord)
            G.DrawString(dgvquotation.Rows(I).Cells(1).Value.ToString, Font_14_N, Brushes.Black, X_startH + 48, y + indexRecord)
            'นำไปหาจุดกึ่งกลาง
            G.DrawString(qty_text, Font_14_N, Brushes.Black, X_startH + cw_list + cw_product + 5, y + indexRecord)
            G.DrawString(dgvquotation.Rows(I).Cells(3).Value.ToString, Font_14_N, Brushes.Black, X_startH + 490, y + indexRecord)
            ' "#,##0.00" adds thousands separators and two decimals, so 1234.5 prints as 1,234.50;
            ' each amount starts 5 units inside its column.
            G.DrawString(sumPrice.ToString("#,##0.00"), Font_14_N, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs + cw_unit + 5, y + indexRecord)
            G.DrawString(sumTotal.ToString("#,##0.00"), Font_14_N, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price + 5, y + indexRecord)
        Next

        '==========================   End  ตาราง summary   ==========================
        y = 320

        ' y is back at the table top (320), so each summary text sits 3 units below the top of its
        ' line, 15, 16 or 17 lines down.
        G.DrawString(TextBox23.Text, Font_14_B, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs, y + 3 + CInt(G.MeasureString("ก", Font_14_N).Height * table_lines)) 'รวมเงิน
        G.DrawString(Tsum_sale.Text, Head_16, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price + 2, y + 3 + CInt(G.MeasureString("ก", Font_14_N).Height * table_lines)) 'price

        ' The VAT label is assembled from TextBox31, a run of spaces, the rate from Tvat_Value and
        ' TextBox33.
        G.DrawString(TextBox31.Text & "             " & Tvat_Value.Text & " " & TextBox33.Text, Font_14_B, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs, y + 3 + CInt(G.MeasureString("ก", Font_14_N).Height * (table_lines + 1))) 'ภาษีมูลค่าเพิ่ม
        G.DrawString(TsumVat.Text, Head_16, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price + 2, y + 3 + CInt(G.MeasureString("ก", Font_14_N).Height * (table_lines + 1)))

        G.DrawString(TextBox35.Text, Font_14_B, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs, y + 3 + CInt(G.MeasureString("ก", Font_14_N).Height * (table_lines + 2))) 'รวมเงิน
        G.DrawString(TsumTotal.Text, Head_16_B, Brushes.Black, X_startH + cw_list + cw_product + cw_pcs + cw_unit + cw_price + 2, y + 3 + CInt(G.MeasureString("ก", Font_14_N).Height * (table_lines + 2)))

        '============= After print table ==============================
        X = X_startH + X_startH + (cw_list + cw_product + cw_pcs - X_startH * 2) / 2
        x_center = X - (G.MeasureString(LThaiBaht.Text, Head_16).Width) / 2
        ' The Thai-baht text is printed on the last summary line, in the left part of the band, at
        ' the same height as the grand total.
        G.DrawString(LThaiBaht.Text, Font_14_N, Brushes.Black, x_center, y + CInt(G.MeasureString("ก", Font_14_N).Height * (table_lines + 2)))

        ' The terms lines use y = 320 plus fixed offsets, so they land at 860, 885, 910 and 940.
        G.DrawString("ราคาที่เสนอนี้จะยืนอยู่ได้", Font_14_N, Brushes.Black, X_startH, y + 540)
        Dim Width1 As Single = (G.MeasureString("ราคาที่เสนอนี้จะยืนอยู่ได้", Font_14_N).Width)
        ' Each fill-in value is placed after the measured width of the text before it plus a
        ' 15-unit gap, and the trailing text follows the value the same way.
        G.DrawString(Tlife.Text, Font_14_B, Brushes.Black, X_startH + Width1 + 15, y + 540)
        Dim Width2 As Single = (G.MeasureString(Tlife.Text, Font_14_B).Width)
        G.DrawString("วัน นับจากวันที่เสนอราคา", Font_14_N, Brushes.Black, X_startH + Width1 + 15 + Width2 + 15, y + 540)

        G.DrawString("กำหนดส่งมอบของหรือทำงานให้เสร็จภายใน", Font_14_N, Brushes.Black, X_startH, y + 565)
        Dim Width3 As Single = (G.MeasureString("กำหนดส่งมอบของหรือทำงานให้เสร็จภายใน", Font_14_N).Width)
        G.DrawString(Tsubmit.Text, Font_14_B, Brushes.Black, X_startH + Width3 + 15, y + 565)
        Dim Width4 As Single = (G.MeasureString(Tsubmit.Text, Font_14_B).Width)
        G.DrawString("วัน นับจากวันที่ได้รับคำสั่งซื้อ", Font_14_N, Brushes.Black, X_startH + Width3 + 15 + Width4 + 15, y + 565)

        G.DrawString("จึงเสนอราคามาเพื่อพิจารณา ถ้าตกลงขอได้โปรดออกใบสั่งซื้อให้ด้วย", Font_14_N, Brushes.Black, X_startH, y + 590)
        G.DrawString("หมายเหตุ  :", Font_14_B, Brushes.Black, X_startH, y + 620)
        G.DrawString(Tremark.Text, Font_14_N, Brushes.Black, X_startH + 75, y + 620)

        ' Centre of the signature block: 80 + (485 + 255 × 2.7 - 80) / 2 = 626.75. The same centre
        ' is recomputed for each of the three lines at 1000, 1030 and 1060.
        X = X_startH + X_startH + (cw_list + cw_product + cw_pcs + (cw_unit + cw_price + cw_total) * 2.7 - X_startH * 2) / 2
        x_center = X - G.MeasureString(Label20.Text, Font_14_N).Width / 2
        G.DrawString(Label20.Text, Font_14_N, Brushes.Black, x_center, y + 680)
        X = X_startH + X_startH + (cw_list + cw_product + cw_pcs + (cw_unit + cw_price + cw_total) * 2.7 - X_startH * 2) / 2
        x_center = X - G.MeasureString(Tsign.Text, Font_14_N).Width / 2
        G.DrawString(Tsign.Text, Font_14_N, Brushes.Black, x_center, y + 710)
        X = X_startH + X_startH + (cw_list + cw_product + cw_pcs + (cw_unit + cw_price + cw_total) * 2.7 - X_startH * 2) / 2
        x_center = X - G.MeasureString(Tpos.Text, Font_14_N).Width / 2
        G.DrawString(Tpos.Text, Font_14_N, Brushes.Black, x_center, y + 740)
    End Sub
    Private Sub BnodataOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Pquot_src.Visible = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Shows the current time in the long time format of the current culture.
        sslbltime1.Text = Now.ToLongTimeString
    End Sub
    ''' <summary>
    ''' Opens PrnPreview maximised, at 100% zoom.
    ''' </summary>
    Private Sub PrnPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnPreview.Load
        PrnPreview.WindowState = FormWindowState.Maximized
        PrnPreview.PrintPreviewControl.Zoom = 1
    End Sub
#End Region

    Private Sub Bsearchquot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsearchquot.Click
        showquot()
    End Sub
    ''' <summary>
    ''' Runs one of two queries on the shared Cmd, chosen by Rq1. The GROUP BY over all four
    ''' selected columns collapses identical rows to one per quotation. With results, they go to
    ''' dgvquot_src; with none, the grid is emptied and Psearch is shown.
    ''' </summary>
    Sub showquot()

        With Cmd
            .CommandType = CommandType.Text
            ' Clears parameters left on Cmd by its previous use, so only the ones added below are
            ' sent.
            .Parameters.Clear()
            .Connection = Conn
            If Rq1.Checked = True Then
                ' OleDb matches ? placeholders by position, not by name, so the two AddWithValue
                ' calls must stay in this order. An exact match on Qid and a substring match on
                ' Qto are tried together.
                .CommandText = "Select Qid,Qdate,Qto,Qtotal from quotation where Qid=? OR Qto like ? GROUP BY Qid,Qdate,Qto,Qtotal"
                .Parameters.AddWithValue("Qid", Tquot_src.Text.Trim)
                .Parameters.AddWithValue("Qto", "%" & Tquot_src.Text.Trim & "%")
            Else
                ' Date mode builds Access literals like #03-15-2024# from the two pickers. BETWEEN
                ' includes both end dates.
                .CommandText = "Select Qid,Qdate,Qto,Qtotal from quotation where (Qdate BETWEEN #" & dtp_begin.Value.ToString("MM-dd-yyyy", dten) & "# AND #" & dtp_end.Value.ToString("MM-dd-yyyy", dten) & "#) GROUP BY Qid,Qdate,Qto,Qtotal"
            End If


            Dr = .ExecuteReader
            If Dr.HasRows Then
                Dim dt As DataTable
                dt = New DataTable
                dt.Clear()

                ' Load reads the whole result into the table before the reader is closed.
                dt.Load(Dr)
                Dr.Close()
                With dgvquot_src
                    .DataSource = dt

                    ' Headers are set by position, so they follow the column order of the SELECT
                    ' list.
                    .Columns(0).HeaderText = "เลขที่"
                    .Columns(1).HeaderText = "วันที่"
                    .Columns(2).HeaderText = "ชื่อ"
                    .Columns(3).HeaderText = "ราคาทั้งหมด"
                    .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End With
            Else
                ' The reader is closed on this path too, before the grid is cleared and Psearch is
                ' brought forward with focus on PBcancel.
                Dr.Close()
                dgvquot_src.DataSource = Nothing
                Psearch.BringToFront()
                Psearch.Visible = True
                PBcancel.Focus()
            End If
        End With
    End Sub
    Private Sub dgvquot_src_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvquot_src.CellContentClick

    End Sub
    Private Sub dgvquot_src_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvquot_src.CellDoubleClick
        ' The three routines run in this order before the panel is hidden, so Pquot_src stays open
        ' if one of them throws.
        showdata()
        showdatalist()
        even_bttn_search()
        Pquot_src.Visible = False
    End Sub
    Private Sub Bclose_quot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose_quot.Click
        Pquot_src.Visible = False
    End Sub

    Private Sub Tquot_src_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tquot_src.KeyPress
        ' Pressing Enter in the box runs the same search as the
        ' button.
        If e.KeyChar = ChrW(Keys.Enter) Then showquot()
    End Sub

    Private Sub RVat_in_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RVat_in.CheckedChanged
        ' Any change to either VAT option reruns quotation_price.
        quotation_price()
    End Sub

    Private Sub RVat_out_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RVat_out.CheckedChanged
        quotation_price()
    End Sub
End Class
