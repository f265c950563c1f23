' Draws a single-page delivery note for the current sale and sets up the maximized preview window.
' The page handler first reloads the shop details from the first datashop row and the customer
' address from the member table into form-level fields. It then draws, from top to bottom, the
' header, a ruled item grid, the item rows and a footer with the totals and signature lines. Item
' rows come from dgvsale or dgvsale2, depending on Flagdgvsale. The totals are copied from the
' Ttotal and TThaiBaht text boxes, so the grids and boxes must be filled before printing.
' HasMorePages is never set, so each print job ends after this one page.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Page coordinates are in the Graphics default unit for printing (hundredths of an inch). Plx
    ''' is the left margin, PLineno is the number of grid rows and LineVh is the grid row height, so
    ''' the grid body is 25 × 29 = 725 units tall.
    ''' </summary>
    Private Sub PrnDoc3_1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc3_1.PrintPage
        Dim Plx As Single
        Dim Pstring() As String
        Dim PLineno As Integer
        Dim Pox As Single, Poy As Single, PBoldx As Single
        Dim Pfont8, PfontBodyBold, PfontSmall, PfontBody, Pfont13b As Font
        Dim PrnGh As Single
        Dim PrnMx, LineVh As Integer
        Dim D1 As SizeF
        Dim Pbmx As Single
        Dim PcolX, PcolW As Integer
        Dim rect1 As Rectangle
        Dim rect2 As Rectangle
        Dim rect3 As Rectangle
        Dim rect4 As Rectangle
        Dim rect5 As Rectangle
        Dim rect6 As Rectangle
        Dim rect13 As Rectangle
        Dim UnitPriceDw, DiscountDw, AmountDw As Double
        Dim PrnqtyX, PriceX, AmountX As Integer
        Dim ToLine As Integer
        Dim i As Integer
        Dim blk As Integer

        Pstring = New String() {"รหัสสินค้า", "รายการสินค้า", "จำนวน", "หน่วยละ", "จำนวนเงิน"}

        Pox = 30
        Plx = 40
        PBoldx = 0
        Poy = 0
        PLineno = 25 ' Lindno Max
        LineVh = 29

        ' PrnMx is the paper width. It is used to centre the title and to right-align the document
        ' number and date against a margin of Plx.
        PrnMx = PrnDoc3_1.DefaultPageSettings.PaperSize.Width

        Pfont8 = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point)
        PfontSmall = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
        PfontBody = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
        PfontBodyBold = New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
        Pfont13b = New Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)


        Dim PrintWriter As Graphics = e.Graphics

        'set LineBit print
        Try
            With Cmd
                .CommandType = CommandType.Text
                ' Cmd is shared with the rest of the form, so its parameter list is cleared first.
                ' Without this, parameters left over from an earlier command would still be
                ' attached.
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From datashop"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As DataTable
                    dt = New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    ' Only the first datashop row is used. If either query throws, the empty Catch
                    ' leaves the Bsh_ fields or member_address holding whatever they held before,
                    ' and the page still prints.
                    Bsh_name = dt.Rows(0)("sh_name").ToString()
                    Bsh_address = dt.Rows(0)("sh_address").ToString()
                    Bsh_tel = dt.Rows(0)("sh_tel").ToString()
                    Bsh_fax = dt.Rows(0)("sh_fax").ToString()
                    Bsh_vat_no = dt.Rows(0)("sh_vat_no").ToString()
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
                .CommandText = "Select member_address From member where member_id=?"
                ' The customer id text box supplies the single ? placeholder. When no member row
                ' matches, the address is set to an empty string, so a previous customer's address
                ' is not carried over.
                .Parameters.AddWithValue("@member_id", Tcusid.Text)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As DataTable
                    dt = New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    member_address = dt.Rows(0)("member_address").ToString()
                Else
                    Dr.Close()
                    member_address = ""
                End If
            End With
        Catch ex As Exception

        End Try
        'set LineBit print

        Poy = Pox
        ' copy_type is printed only when print_copy is non-zero, at a fixed top-right position.
        If print_copy = 0 Then
        Else
            PrintWriter.DrawString(copy_type, PfontBodyBold, Brushes.Black, 733, 25)
        End If
        PBoldx = Plx
        ' PrnGh is the horizontal centre between the two margins. For a width of 827: 40 + (827 −
        ' 80) / 2 = 413.5. Subtracting half the measured title width centres the title on that
        ' point.
        PrnGh = (Plx + ((PrnMx - (Plx * 2)) / 2))
        D1 = PrintWriter.MeasureString("ใบส่งของ", Pfont13b)
        Pbmx = PrnGh - (D1.Width / 2)
        PrintWriter.DrawString("ใบส่งของ", Pfont13b, Brushes.Black, Pbmx, Poy - 5)

        ' If logo.JPG is in the startup folder, it is drawn at the left margin and every
        ' shop-detail line is pushed right by logo_wide. Otherwise the same lines start at the
        ' margin.
        If System.IO.File.Exists(Application.StartupPath & "\logo.JPG") Then
            PrintWriter.DrawImage(System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New Point(PBoldx, Poy + 45))
            PrintWriter.DrawString(Bsh_name, PfontBodyBold, Brushes.Black, PBoldx + logo_wide, (Poy + 35)) 'ชื่อร้าน
            PrintWriter.DrawString(Bsh_address, PfontBody, Brushes.Black, PBoldx + logo_wide, (Poy + 60)) 'ที่ตั้ง
            PrintWriter.DrawString("โทรศัพท์", PfontBody, Brushes.Black, PBoldx + logo_wide, (Poy + 85)) 'เบอร์โทร
            PrintWriter.DrawString(Bsh_tel, PfontBody, Brushes.Black, PBoldx + logo_wide + 65, (Poy + 85)) 'เบอร์โทร


            ' The fax label and value follow the phone number at offsets past its measured width.
            ' For a phone number 100 units wide, the label lands at base + 185 and the value at
            ' base + 235.
            Dim dlen As SizeF = PrintWriter.MeasureString(Bsh_tel, PfontBody)
            Dim len_site As Single = dlen.Width
            PrintWriter.DrawString("แฟกซ์", PfontBody, Brushes.Black, PBoldx + logo_wide + 85 + len_site, (Poy + 85)) 'fax
            PrintWriter.DrawString(Bsh_fax, PfontBody, Brushes.Black, PBoldx + logo_wide + 135 + len_site, (Poy + 85)) 'fax
            PrintWriter.DrawString("เลขประจำตัวผู้เสียภาษี", PfontBodyBold, Brushes.Black, PBoldx + logo_wide, (Poy + 110))
            PrintWriter.DrawString(Bsh_vat_no, PfontBody, Brushes.Black, PBoldx + logo_wide + 140, (Poy + 110))

        Else
            PrintWriter.DrawString(Bsh_name, PfontBodyBold, Brushes.Black, PBoldx, (Poy + 35)) 'ชื่อร้าน
            PrintWriter.DrawString(Bsh_address, PfontBody, Brushes.Black, PBoldx, (Poy + 60)) 'ที่ตั้ง
            PrintWriter.DrawString("โทรศัพท์", PfontBody, Brushes.Black, PBoldx, (Poy + 85)) 'เบอร์โทร
            PrintWriter.DrawString(Bsh_tel, PfontBody, Brushes.Black, PBoldx + 65, (Poy + 85)) 'เบอร์โทร


            Dim dlen As SizeF = PrintWriter.MeasureString(Bsh_tel, PfontBody)
            Dim len_site As Single = dlen.Width
            PrintWriter.DrawString("แฟกซ์", PfontBody, Brushes.Black, PBoldx + 85 + len_site, (Poy + 85)) 'fax
            PrintWriter.DrawString(Bsh_fax, PfontBody, Brushes.Black, PBoldx + 135 + len_site, (Poy + 85)) 'fax
            PrintWriter.DrawString("เลขประจำตัวผู้เสียภาษี", PfontBodyBold, Brushes.Black, PBoldx, (Poy + 110))
            PrintWriter.DrawString(Bsh_vat_no, PfontBody, Brushes.Black, PBoldx + 140, (Poy + 110))

        End If

        PrintWriter.DrawString("เลขที่", PfontBodyBold, Brushes.Black, PBoldx + 580, (Poy + 35)) 'เลขที่
        PrintWriter.DrawString("วันที่", PfontBodyBold, Brushes.Black, PBoldx + 586, (Poy + 60)) 'วันที่

        ' The document number and the date are measured so they can be right-aligned. Each is
        ' drawn at PrnMx − width − Plx, which puts its right edge 40 units from the paper edge.
        ' The date string is measured even when it is not printed.
        D1 = PrintWriter.MeasureString(Lrunid.Text, PfontBody)
        Dim cdt2 As Single
        Dim m1b As SizeF = PrintWriter.MeasureString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, PfontBody)
        cdt2 = m1b.Width

        PrintWriter.DrawString(Lrunid.Text, PfontBody, Brushes.Black, PrnMx - D1.Width - Plx, (Poy + 35)) 'Lr
        ' The date and time are printed only when Cnodate is checked. They use the dtth culture
        ' for dd/MM/yyyy, followed by the short time.
        If Cnodate.Checked = True Then
            PrintWriter.DrawString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, PfontBody, Brushes.Black, PrnMx - cdt2 - Plx, (Poy + 60)) 'Date
        Else
        End If
        PrintWriter.DrawString("ลูกค้า", PfontBodyBold, Brushes.Black, PBoldx, (Poy + 140)) 'ลูกค้า
        PrintWriter.DrawString(Tcusname.Text, PfontBody, Brushes.Black, PBoldx + 50, (Poy + 140))
        PrintWriter.DrawString("ที่อยู่", PfontBodyBold, Brushes.Black, PBoldx, (Poy + 165)) 'ที่อยู่
        PrintWriter.DrawString(member_address, PfontBody, Brushes.Black, PBoldx + 50, (Poy + 165)) 'ที่อยู่

        ' The five column widths add up to 110 + 405 + 60 + 85 + 80 = 740, which matches the width
        ' of the header band and the footer row. With Plx = 40, the column edges fall at 40, 150,
        ' 555, 615, 700 and 780.
        PcolX = 110 'Integer 
        PcolW = 405 'Integer 
        PrnqtyX = 60 'Integer
        PriceX = 85 'Integer
        AmountX = 80 'Integer

        'drawline bit
        Poy = 200 + 30
        rect1 = New Rectangle(Plx, Poy, 740, 25)
        rect2 = New Rectangle(Plx, Poy, PcolX, PLineno * LineVh)
        rect3 = New Rectangle(Plx + PcolX, Poy, PcolW, PLineno * LineVh)
        rect4 = New Rectangle(Plx + PcolX + PcolW, Poy, PrnqtyX, PLineno * LineVh)
        ' The unit-price column is one row taller than the others. Its right border runs down
        ' through the footer row, dividing the total label from the total amount.
        rect5 = New Rectangle(Plx + PcolX + PcolW + PrnqtyX, Poy, PriceX, (PLineno + 1) * LineVh)
        rect6 = New Rectangle(Plx + PcolX + PcolW + PrnqtyX + PriceX, Poy, AmountX, PLineno * LineVh)

        ' rect13 is the footer row directly under the grid, from 955 to 984. It holds the amount
        ' in words and the total.
        rect13 = New Rectangle(Plx, Poy + (LineVh * PLineno), 740, LineVh * 1)

        ' The header band is filled before any lines or text are drawn, so the fill does not cover
        ' them.
        PrintWriter.FillRectangle(Brushes.WhiteSmoke, rect1)     '***** สีบรรทัดบนสุด

        PrintWriter.DrawRectangle(Pens.Black, rect2)
        PrintWriter.DrawRectangle(Pens.Black, rect3)
        PrintWriter.DrawRectangle(Pens.Black, rect4)
        PrintWriter.DrawRectangle(Pens.Black, rect5)
        PrintWriter.DrawRectangle(Pens.Black, rect6)

        PrintWriter.DrawRectangle(Pens.Black, rect13)
        PrintWriter.DrawLine(Pens.Black, CInt(Plx), CInt(Poy), Plx + 740, CInt(Poy))
        PrintWriter.DrawLine(Pens.Black, CInt(Plx), CInt(Poy + 25), Plx + 740, CInt(Poy + 25)) '************************บรรทัดบนสุด

        PrintWriter.DrawLine(Pens.Black, CInt(Plx), CInt(Poy + (PLineno * LineVh)), Plx + 740, Poy + (PLineno * LineVh))
        ' The five headings are drawn 3 units below the grid top, each inset from its column's
        ' left edge. The exception is the second heading, which uses a fixed offset of 233 to sit
        ' roughly in the middle of the wide description column.
        PrintWriter.DrawString(Pstring(0), PfontBodyBold, Brushes.Black, Plx + 5, Poy + 3)
        PrintWriter.DrawString(Pstring(1), PfontBodyBold, Brushes.Black, Plx + 233, Poy + 3)
        PrintWriter.DrawString(Pstring(2), PfontBodyBold, Brushes.Black, Plx + PcolX + PcolW + 3, Poy + 3)
        PrintWriter.DrawString(Pstring(3), PfontBodyBold, Brushes.Black, Plx + PcolX + PcolW + PrnqtyX + 3, Poy + 3)
        PrintWriter.DrawString(Pstring(4), PfontBodyBold, Brushes.Black, Plx + PcolX + PcolW + PrnqtyX + PriceX + 3, Poy + 3)


        '''''Loop Print bit''' 
        ToLine = 0

        ' Poy is reset to 235, and ToLine is incremented before each row is drawn. The first item
        ' therefore lands at 260, just under the header band, and each further item is 25 units
        ' lower. The footer text below also measures from this 235.
        Poy = 235
        ' The two grids hold the same fields in different cell positions. dgvsale uses cells 1, 3,
        ' 4, 6 and 8 for code, name, quantity, price and amount; dgvsale2 uses 3, 5, 6, 8 and 10.
        If Flagdgvsale = False Then
            For i = 0 To (dgvsale.RowCount - 1)
                ToLine = ToLine + 25

                ' Each price and amount cell's text is converted to Double here. A cell whose text
                ' is not a number throws before the row is drawn.
                UnitPriceDw = dgvsale.Rows(i).Cells(6).Value.ToString
                DiscountDw = dgvsale.Rows(i).Cells(7).Value.ToString
                AmountDw = dgvsale.Rows(i).Cells(8).Value.ToString

                ' D1b is not used. The line stays because reading the quantity cell here throws
                ' on an empty cell before any of this row is drawn.
                Dim D1b As SizeF = PrintWriter.MeasureString(dgvsale.Rows(i).Cells(4).Value.ToString, PfontBody)

                PrintWriter.DrawString(dgvsale.Rows(i).Cells(1).Value.ToString, Pfont8, Brushes.Black, Plx + 3, Poy + ToLine) 'Char
                PrintWriter.DrawString(dgvsale.Rows(i).Cells(3).Value.ToString, PfontBody, Brushes.Black, Plx + PcolX + 3, Poy + ToLine) 'Char
                PrintWriter.DrawString(dgvsale.Rows(i).Cells(4).Value.ToString, PfontBody, Brushes.Black, Plx + PcolX + PcolW + 10, Poy + ToLine) 'Char
                ' Price and amount are formatted with thousands separators and two decimals, for
                ' example 1234.5 prints as 1,234.50.
                PrintWriter.DrawString(UnitPriceDw.ToString("#,##0.00"), PfontBody, Brushes.Black, Plx + PcolX + PcolW + PrnqtyX + 3, Poy + ToLine) 'หน่วยละ
                PrintWriter.DrawString(AmountDw.ToString("#,##0.00"), PfontBody, Brushes.Black, Plx + PcolX + PcolW + PrnqtyX + PriceX + 3, Poy + ToLine)

            Next
        Else

            For blk = 0 To (dgvsale2.RowCount - 1)
                ToLine = ToLine + 25

                UnitPriceDw = dgvsale2.Rows(blk).Cells(8).Value.ToString
                DiscountDw = dgvsale2.Rows(blk).Cells(9).Value.ToString
                AmountDw = dgvsale2.Rows(blk).Cells(10).Value.ToString

                ' As in the first loop, reading the quantity cell here stops the row before
                ' anything is drawn if that cell is empty.
                Dim D1b As SizeF = PrintWriter.MeasureString(dgvsale2.Rows(blk).Cells(6).Value.ToString, PfontBody)

                PrintWriter.DrawString(dgvsale2.Rows(blk).Cells(3).Value.ToString, Pfont8, Brushes.Black, Plx + 3, Poy + ToLine) 'Char
                PrintWriter.DrawString(dgvsale2.Rows(blk).Cells(5).Value.ToString, PfontBody, Brushes.Black, Plx + PcolX + 3, Poy + ToLine) 'Char
                PrintWriter.DrawString(dgvsale2.Rows(blk).Cells(6).Value.ToString, PfontBody, Brushes.Black, Plx + PcolX + PcolW + 10, Poy + ToLine) 'Char
                PrintWriter.DrawString(UnitPriceDw.ToString("#,##0.00"), PfontBody, Brushes.Black, Plx + PcolX + PcolW + PrnqtyX + 3, Poy + ToLine) 'หน่วยละ
                PrintWriter.DrawString(AmountDw.ToString("#,##0.00"), PfontBody, Brushes.Black, Plx + PcolX + PcolW + PrnqtyX + PriceX + 3, Poy + ToLine)

            Next

        End If


        ' Footer text is placed at 235 + 725 = 960, which is 5 units inside the footer row that
        ' begins at 955.
        PrintWriter.DrawString("(ตัวอักษร)", PfontSmall, Brushes.Black, Plx, CInt(Poy + 3 + (PLineno * LineVh)))

        PrintWriter.DrawString(TThaiBaht.Text, PfontBodyBold, Brushes.Black, CInt(Plx + 60), CInt(Poy + (PLineno * LineVh)))

        PrintWriter.DrawString("รวมสุทธิ", PfontBodyBold, Brushes.Black, CInt(Plx + PcolX + PcolW + PrnqtyX + 30), CInt(Poy + (PLineno * LineVh)))
        PrintWriter.DrawString(Ttotal.Text, PfontBodyBold, Brushes.Black, Plx + PcolX + PcolW + PrnqtyX + PriceX + 3, CInt(Poy + (PLineno * LineVh))) 'จำนวนเงิน


        ' The three signature blocks sit 235 units apart at x = 40, 275 and 510. The name lines
        ' are two grid rows below the grid body (y = 235 + 29 × 27 = 1018), and the date lines are
        ' one row lower at 1047.
        PrintWriter.DrawString("ลงชื่อ...................................ผู้รับของ", PfontBody, Brushes.Black, Plx, CInt(Poy + (LineVh * (PLineno + 2))))
        PrintWriter.DrawString("ลงชื่อ...................................ผู้ส่งของ", PfontBody, Brushes.Black, (Plx + 235), CInt(Poy + (LineVh * (PLineno + 2))))
        PrintWriter.DrawString("ลงชื่อ...................................ผู้มีอำนาจลงนาม", PfontBody, Brushes.Black, (Plx + 470), CInt(Poy + (LineVh * (PLineno + 2))))

        PrintWriter.DrawString("วันที่  ......./....................../...........", PfontBody, Brushes.Black, Plx, CInt(Poy + (LineVh * (PLineno + 3))))
        PrintWriter.DrawString("วันที่  ......./....................../...........", PfontBody, Brushes.Black, (Plx + 235), CInt(Poy + (LineVh * (PLineno + 3))))
        PrintWriter.DrawString("วันที่  ......./....................../...........", PfontBody, Brushes.Black, (Plx + 470), CInt(Poy + (LineVh * (PLineno + 3))))

        ' Setting the local to Nothing only drops this reference. The Graphics object still
        ' belongs to the event arguments.
        PrintWriter = Nothing
    End Sub

    ''' <summary>
    ''' Each time the full preview dialog loads, it opens maximized and shows the page at 100
    ''' percent zoom.
    ''' </summary>
    Private Sub PrnPreview_full_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnPreview_full.Load
        With PrnPreview_full
            .WindowState = FormWindowState.Maximized
            .PrintPreviewControl.Zoom = 1
        End With
    End Sub

End Class
