' Prints a delivery note for the current sale and sends print requests to the right layout.
' Bsendpro_Click refuses to print until the sale is saved. It then uses the nine-row PrnDoc3
' layout for short lists when full page is off. Otherwise it asks for original or copy and uses
' PrnDoc3_1. PrnDoc3_PrintPage reads shop details and the customer address through the shared Cmd,
' Conn and Dr, then draws the rows of whichever grid Flagdgvsale selects; print_copy decides
' whether a second copy is drawn lower on the page. Toolbar items forward to the form buttons
' through PerformClick.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Drawing.Printing
Imports System.Drawing.Font
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Draws the delivery note: shop header, customer, a nine-row item table, the total in words
    ''' and figures, and signature lines. With print_copy = 0 it draws one note; with print_copy = 1 it draws
    ''' an original and a copy on one page.
    ''' </summary>
    Private Sub PrnDoc3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc3.PrintPage
        Dim itemPos() As String
        Dim PFt, PFt4, PFt5, PFt10, pfta1 As Font
        Dim leftmargin As Single
        Dim topmargin As Single
        Dim ii, last_row, row_height, row_count As Integer
        Dim a1, a2, a3, a4, a5 As Integer
        Dim nowx, nowy, centerx As Single
        Dim telwidth, vatwidth, runidwidth, datewidth As Single
        Dim price, line_discount, amount As Double
        Dim dt, dt4 As DataTable
        Dim ex4, ex5 As Exception
        Dim d As SizeF

        ' Column headings, in the same left-to-right order as the widths a1 to a5 set further
        ' down.
        itemPos = New String() {"รหัสสินค้า", "รายการสินค้า", "จำนวน", "หน่วยละ", "จำนวนเงิน"}
        topmargin = 30
        leftmargin = 40
        nowx = 0
        centerx = 0
        nowy = 0
        row_count = 9 'จำนวนรายการ/หน้า
        row_height = 29 'ความสูงต่อบรรทัด
        ' Paper width in hundredths of an inch. It is used to centre the title and to right-align
        ' the note number, date and tax number. Bsendpro_Click copies the chosen printer's page
        ' settings into PrnDoc3 before preview, so this follows that choice.
        Dim width As Integer = PrnDoc3.DefaultPageSettings.PaperSize.Width
        ' pfta1 (8 pt) is used only for item codes, PFt10 (13 pt bold) only for the title, and
        ' PFt5 for labels and totals.
        pfta1 = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point)
        PFt = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
        PFt4 = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
        PFt5 = New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
        PFt10 = New Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)

        Dim g As Graphics = e.Graphics
        ' หัวกระดาษ

        Try ' ใบส่งของ
            ' Cmd is shared by both queries in this handler. Its parameters are cleared before
            ' each use so the customer id from a previous call is not carried into the
            ' parameterless shop query.
            With Cmd

                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From datashop"
                Dr = .ExecuteReader

                ' With no shop row, or if the query throws (the Catch is empty), the Bsh_ fields
                ' keep whatever values they held before and those are printed.
                If Dr.HasRows Then
                    dt = New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()

                    ' Only the first row of datashop is used; any further rows are ignored.
                    Bsh_name = dt.Rows(0)("sh_name").ToString
                    Bsh_address = dt.Rows(0)("sh_address").ToString
                    Bsh_tel = dt.Rows(0)("sh_tel").ToString
                    Bsh_fax = dt.Rows(0)("sh_fax").ToString
                    Bsh_vat_no = dt.Rows(0)("sh_vat_no").ToString

                Else
                    Dr.Close()
                End If

            End With

        Catch ex4

        End Try
        Try ' ที่อยู่ลูกค้า
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' OleDb binds "?" placeholders by position, so the parameter name is irrelevant
                ' and only the order of AddWithValue calls matters.
                .CommandText = "Select member_address From member where member_id=?"
                .Parameters.AddWithValue("?", Tcusid.Text)
                Dr = .ExecuteReader

                If Dr.HasRows Then
                    dt4 = New DataTable
                    dt4.Clear()
                    dt4.Load(Dr)
                    Dr.Close()

                    ' A member id with no match prints an empty address. If the query throws,
                    ' member_address keeps its earlier value.
                    member_address = dt4.Rows(0)("member_address").ToString
                Else
                    Dr.Close()
                    member_address = ""
                End If

            End With

        Catch ex5

        End Try

        nowx = leftmargin
        nowy = topmargin

        ' With print_copy = 0 only one pass runs, at the top, and no original/copy label is drawn. Any
        ' other value makes the loop run print_copy + 1 times, but only pass 1 gets the lower-half
        ' position. With print_copy = 1, pass 1 draws the copy on the lower half of the same page.
        For ii = 0 To print_copy ' พิมพ์กลุ่ม
            If print_copy <> 0 Then
                If ii = 1 Then
                    nowy = 580
                    g.DrawString("สำเนา", PFt5, Brushes.Black, 733, 575)

                Else
                    nowy = topmargin
                    g.DrawString("ต้นฉบับ", PFt5, Brushes.Black, 720, 25)
                End If
            End If

            ' Each pass resets x to the margin; y was set by the print_copy branch above, or stays
            ' at topmargin when print_copy = 0.
            nowx = leftmargin
            d = g.MeasureString("ใบส่งของ", PFt10)
            ' Reduces to width / 2 - title width / 2. For example, with width 827 and a title 100
            ' wide: 40 + 373.5 - 50 = 363.5.
            centerx = leftmargin + ((width - (leftmargin * 2)) / 2) - d.Width / 2
            g.DrawString("ใบส่งของ", PFt10, Brushes.Black, centerx, nowy - 5) 'จุดพิมพ์หัวใบส่งของ 

            'logo
            If System.IO.File.Exists(Application.StartupPath & "\" & "logo.JPG") = True Then
                ' The logo is drawn at its own pixel size below the title. The shop text is
                ' shifted right by logo_wide so it sits beside the logo rather than on it.
                g.DrawImage(Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New Point(nowx, nowy + 45))
                g.DrawString(Bsh_name, PFt5, Brushes.Black, nowx + logo_wide, nowy + 35)
                g.DrawString(Bsh_address, PFt4, Brushes.Black, nowx + logo_wide, nowy + 60)
                g.DrawString("โทรศัพท์", PFt4, Brushes.Black, nowx + logo_wide, nowy + 85)
                g.DrawString(Bsh_tel, PFt4, Brushes.Black, nowx + logo_wide + 65, nowy + 85)
                d = g.MeasureString(Bsh_tel, PFt4)
                telwidth = d.Width
                ' The fax label follows the phone value: the phone label is at +0, its value at
                ' +65, the fax label at +85 + telwidth and the fax value 50 units further. With
                ' telwidth 90 the fax label lands at +175.
                g.DrawString("แฟกซ์", PFt4, Brushes.Black, nowx + logo_wide + 85 + telwidth, nowy + 85)
                g.DrawString(Bsh_fax, PFt4, Brushes.Black, nowx + logo_wide + 135 + telwidth, nowy + 85)
            Else
                g.DrawString(Bsh_name, PFt5, Brushes.Black, nowx, nowy + 35)
                g.DrawString(Bsh_address, PFt4, Brushes.Black, nowx, nowy + 60)
                g.DrawString("โทรศัพท์", PFt4, Brushes.Black, nowx, nowy + 85)
                g.DrawString(Bsh_tel, PFt4, Brushes.Black, nowx + 65, nowy + 85)
                d = g.MeasureString(Bsh_tel, PFt4)
                telwidth = d.Width
                g.DrawString("แฟกซ์", PFt4, Brushes.Black, nowx + 85 + telwidth, nowy + 85)
                g.DrawString(Bsh_fax, PFt4, Brushes.Black, nowx + 135 + telwidth, nowy + 85)
            End If
            ' The labels sit at fixed offsets while their values are right-aligned to the page
            ' edge, so long values grow leftwards toward the labels.
            g.DrawString("เลขที่", PFt5, Brushes.Black, nowx + 580, nowy + 35)
            g.DrawString("วันที่", PFt5, Brushes.Black, nowx + 586, nowy + 60)
            g.DrawString("เลขที่ผู้เสียภาษี", PFt5, Brushes.Black, nowx + 520, nowy + 85)
            d = g.MeasureString(Lrunid.Text, PFt4)
            runidwidth = d.Width
            d = g.MeasureString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, PFt4)
            datewidth = d.Width
            d = g.MeasureString(Bsh_vat_no, PFt4)
            vatwidth = d.Width
            ' Right-aligns to width - leftmargin. For example, on an 827-wide page a 120-wide
            ' number starts at 667 and ends at 787.
            g.DrawString(Lrunid.Text, PFt4, Brushes.Black, width - runidwidth - (leftmargin), nowy + 35)
            ' The date and time are measured even when not drawn. When Cnodate is unchecked, the
            ' date slot is left blank.
            If Cnodate.Checked = True Then
                g.DrawString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, PFt4, Brushes.Black, width - datewidth - (leftmargin), nowy + 60)
            End If
            g.DrawString(Bsh_vat_no, PFt4, Brushes.Black, width - vatwidth - (leftmargin), nowy + 85)

            ' Customer name comes from the form field Tcusname, not from the member table; only
            ' the address is read from the database.
            g.DrawString("ลูกค้า", PFt5, Brushes.Black, nowx, nowy + 109)
            g.DrawString(Tcusname.Text, PFt4, Brushes.Black, nowx + 50, nowy + 109)
            g.DrawString("ที่อยู่", PFt5, Brushes.Black, nowx, nowy + 129)
            g.DrawString(member_address, PFt4, Brushes.Black, nowx + 50, nowy + 129)

            ' no Deatail Qty Unit price Total

            a1 = 110
            ' The widths 110 + 375 + 65 + 95 + 95 sum to 740, the table width used for every
            ' horizontal line, so changing one width needs another adjusted.
            a2 = 375
            a3 = 65
            a4 = 95
            a5 = 95
            ' Table position is absolute, not relative to the header. The copy uses 730 = 180 +
            ' 550, the same 550 offset as its header (580 = 30 + 550).
            nowy = 180
            If ii = 1 Then nowy = 730
            ' The table is row_height * row_count = 29 * 9 = 261 units high. For the original it
            ' spans y 180 to 441, and the totals row starts at 441. The signature line sits at 180
            ' + 29*10 - 3 = 467 and the date line at 180 + 29*11 - 10 = 489.
            Dim BigTa As Rectangle = New Rectangle(leftmargin, nowy, 740, row_height * row_count)
            ' Bline is the 25-high heading band; it is the only rectangle drawn. The other
            ' rectangles are not passed to any drawing call.
            Dim Bline As Rectangle = New Rectangle(leftmargin, nowy, 740, 25)
            Dim Ba1 As Rectangle = New Rectangle(leftmargin, nowy, a1, row_height * row_count)
            Dim Ba2 As Rectangle = New Rectangle(leftmargin + a1, nowy, a2, row_height * row_count)
            Dim Ba3 As Rectangle = New Rectangle(leftmargin + a1 + a2, nowy, a3, row_height * row_count)
            Dim Ba4 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3, nowy, a4, row_height * (row_count + 1))
            Dim Ba5 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3 + a4, nowy, a5, row_height * row_count)

            Dim b1 As Rectangle = New Rectangle(leftmargin, nowy + (row_height * row_count), 740, row_height * 1)
            Dim b4 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3, nowy + (row_height * row_count), a4 + a5, row_height * 1)
            Dim b5 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3 + a4, nowy + (row_height * row_count), a5, row_height * 1)

            Dim b24 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3, nowy + (row_height * (row_count + 1)), a4 + a5, row_height * 1)
            Dim b45 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3 + a4, nowy + (row_height * (row_count + 2)), a5, row_height * 1)

            Dim f14 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3, nowy + (row_height * (row_count + 2)), a4 + a5, row_height * 1)
            Dim f1 As Rectangle = New Rectangle(leftmargin + a1 + a2 + a3 + a4, nowy + (row_height * (row_count + 2)), a5, row_height * 1)

            ' Shades the heading band, then draws three horizontal lines: the top, the bottom of
            ' the heading band (+25) and the table bottom (+261). No vertical column lines are
            ' drawn.
            g.FillRectangle(Brushes.WhiteSmoke, Bline)
            g.DrawLine(Pens.Black, CInt(leftmargin), CInt(nowy), leftmargin + 740, CInt(nowy))
            g.DrawLine(Pens.Black, CInt(leftmargin), CInt(nowy + 25), leftmargin + 740, CInt(nowy + 25))
            g.DrawLine(Pens.Black, CInt(leftmargin), CInt(nowy + (row_height * row_count)), leftmargin + 740, nowy + (row_height * row_count))

            'print item
            g.DrawString(itemPos(0), PFt5, Brushes.Black, leftmargin + 5, nowy + 3)
            g.DrawString(itemPos(1), PFt5, Brushes.Black, leftmargin + 233, nowy + 3)
            ' Headings from the quantity column onwards start 3 units inside each column. For
            ' example, quantity is at 40 + 110 + 375 + 3 = 528.
            g.DrawString(itemPos(2), PFt5, Brushes.Black, leftmargin + a1 + a2 + 3, nowy + 3)
            g.DrawString(itemPos(3), PFt5, Brushes.Black, leftmargin + a1 + a2 + a3 + 3, nowy + 3)
            g.DrawString(itemPos(4), PFt5, Brushes.Black, leftmargin + a1 + a2 + a3 + a4 + 3, nowy + 3)

            last_row = 0
            ' Rows advance by 25 (not row_height), and last_row is added before drawing, so the
            ' first item sits at 185 + 25 = 210 and the ninth at 410, inside the table bottom at
            ' 441. Rows beyond nine are still drawn and run past that line.
            nowy = 185

            If ii = 1 Then nowy = 735
            ' The two grids hold the same kinds of data in different columns: dgvsale uses 1, 3,
            ' 4, 6 and 8 for code, name, quantity, price and amount, and dgvsale2 uses 3, 5, 6, 8
            ' and 10.
            If Flagdgvsale = False Then ' กรณี dgv.ใน
                For i As Integer = 0 To dgvsale.RowCount - 1
                    last_row = last_row + 25
                    ' CDbl parses the cell text with the current culture. An empty or non-numeric
                    ' price, discount or amount cell throws before that row is drawn.
                    price = CDbl(dgvsale.Rows(i).Cells(6).Value.ToString)
                    line_discount = CDbl(dgvsale.Rows(i).Cells(7).Value.ToString)
                    amount = CDbl(dgvsale.Rows(i).Cells(8).Value.ToString)
                    ' d is not read after this. The line stays because reading the quantity cell
                    ' here throws on an empty cell before any of this row is drawn.
                    d = g.MeasureString(dgvsale.Rows(i).Cells(4).Value.ToString, PFt4)

                    g.DrawString(dgvsale.Rows(i).Cells(1).Value.ToString, pfta1, Brushes.Black, leftmargin + 3, nowy + (last_row))
                    g.DrawString(dgvsale.Rows(i).Cells(3).Value.ToString, PFt4, Brushes.Black, leftmargin + a1 + 3, nowy + (last_row))
                    g.DrawString(dgvsale.Rows(i).Cells(4).Value.ToString, PFt4, Brushes.Black, leftmargin + a1 + a2 + 10, nowy + (last_row))
                    ' For example, 1234.5 is drawn as "1,234.50".
                    g.DrawString(price.ToString("#,##0.00"), PFt4, Brushes.Black, leftmargin + a1 + a2 + a3 + 3, nowy + (last_row))
                    g.DrawString(amount.ToString("#,##0.00"), PFt4, Brushes.Black, leftmargin + a1 + a2 + a3 + a4 + 3, nowy + (last_row))
                Next
            Else ' dgvsale2
                For i As Integer = 0 To dgvsale2.RowCount - 1
                    last_row = last_row + 25
                    price = CDbl(dgvsale2.Rows(i).Cells(8).Value.ToString)
                    line_discount = CDbl(dgvsale2.Rows(i).Cells(9).Value.ToString)
                    amount = CDbl(dgvsale2.Rows(i).Cells(10).Value.ToString)
                    d = g.MeasureString(dgvsale2.Rows(i).Cells(6).Value.ToString, PFt4)

                    g.DrawString(dgvsale2.Rows(i).Cells(3).Value.ToString, pfta1, Brushes.Black, leftmargin + 3, nowy + (last_row))
                    g.DrawString(dgvsale2.Rows(i).Cells(5).Value.ToString, PFt4, Brushes.Black, leftmargin + a1 + 3, nowy + (last_row))
                    g.DrawString(dgvsale2.Rows(i).Cells(6).Value.ToString, PFt4, Brushes.Black, leftmargin + a1 + a2 + 10, nowy + (last_row))
                    g.DrawString(price.ToString("#,##0.00"), PFt4, Brushes.Black, leftmargin + a1 + a2 + a3 + 3, nowy + (last_row))
                    g.DrawString(amount.ToString("#,##0.00"), PFt4, Brushes.Black, leftmargin + a1 + a2 + a3 + a4 + 3, nowy + (last_row))
                Next
            End If

            ' nowy is 185 here (735 for the copy), so the totals row is drawn at 185 + 261 = 446,
            ' just under the table bottom line. Both totals are taken as already shown in
            ' TThaiBaht and Ttotal, not summed from the rows.
            g.DrawString("(ตัวอักษร)", PFt, Brushes.Black, leftmargin, CInt(nowy + 3 + (row_height * row_count)))
            g.DrawString(TThaiBaht.Text, PFt5, Brushes.Black, CInt(leftmargin + 60), CInt(nowy + (row_height * row_count)))
            g.DrawString("รวมเงิน", PFt5, Brushes.Black, CInt(leftmargin + a1 + a2 + a3 + 45), CInt(nowy + (row_height * row_count)))
            g.DrawString(Ttotal.Text, PFt5, Brushes.Black, leftmargin + a1 + a2 + a3 + a4 + 3, CInt(nowy + (row_height * row_count)))
            ' With nowy at 185, the signature lines land at 185 + 290 - 3 = 472 and the date lines
            ' at 185 + 319 - 10 = 494. The three blocks start at offsets 0, about 235 and 470.
            g.DrawString("ลงชื่อ..................................ผู้รับของ", PFt4, Brushes.Black, leftmargin, CInt(nowy + (row_height * (row_count + 1))) - 3)
            g.DrawString("ลงชื่อ..................................ผู้ส่งของ", PFt4, Brushes.Black, leftmargin + 237, CInt(nowy + (row_height * (row_count + 1))) - 3)
            g.DrawString("ลงชื่อ..................................ผู้มีอำนาจลงนาม", PFt4, Brushes.Black, leftmargin + 470, CInt(nowy + (row_height * (row_count + 1))) - 3)
            g.DrawString("วันที่  ......./....................../...........", PFt4, Brushes.Black, leftmargin, CInt(nowy + (row_height * (row_count + 2))) - 10)
            g.DrawString("วันที่  ......./....................../...........", PFt4, Brushes.Black, leftmargin + 235, CInt(nowy + (row_height * (row_count + 2))) - 10)
            g.DrawString("วันที่  ......./....................../...........", PFt4, Brushes.Black, leftmargin + 470, CInt(nowy + (row_height * (row_count + 2))) - 10)

        Next

        ' The dashed line at y 540 falls between the original's date lines (about 494) and the
        ' copy label (575). HasMorePages is never set, so each print job produces a single page.
        If print_copy = 1 Then
            g.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", PFt4, Brushes.Black, 1, 540)
        End If

    End Sub


    Private Sub Bsendpro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsendpro.Click
        ' Bpay still enabled means the sale has not been saved yet, so nothing is printed.
        If Bpay.Enabled = True Then
            MsgBox("กรุณาบันทึกรายการขายก่อนสั่งพิมพ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End If
        Dim result3 As MsgBoxResult

        Try
            ' Nine rows is the most the PrnDoc3 table holds (row_count = 9). Longer lists, or any
            ' list when full page is checked, go to PrnDoc3_1 after the original/copy choice.
            If Flagdgvsale = True Then
                If dgvsale2.RowCount > 9 Then
                    ' The dgvsale2 prompts default to Yes (original), while the dgvsale prompts
                    ' further down default to No (copy).
                    result3 = MessageBox.Show("เลือกแบบการพิมพ์" & vbNewLine & _
                    "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & vbNewLine & _
                    "กด [No] เพื่อพิมพ์สำเนา", _
                    "เลือกแบบการพิมพ์", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    ' MessageBox.Show returns a DialogResult. Its Yes has the same value as
                    ' MsgBoxResult.Yes, so this comparison picks the Yes branch.
                    If result3 = MsgBoxResult.Yes Then
                        copy_type = "ต้นฉบับ"
                        If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' The chosen printer's page settings are copied into the document
                            ' before preview, so PrintPage reads the matching paper size.
                            PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                            PrnPreview3_1.ShowDialog()
                        End If
                    Else
                        copy_type = "สำเนา"
                        If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                            PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                            PrnPreview3_1.ShowDialog()
                        End If

                    End If

                Else
                    ' Full page unchecked with nine rows or fewer uses PrnDoc3 directly and asks
                    ' no original/copy question.
                    If Cfullpage.Checked = False Then
                        If PrnDlg3.ShowDialog = Windows.Forms.DialogResult.OK Then
                            PrnDoc3.DefaultPageSettings = PrnDlg3.PrinterSettings.DefaultPageSettings
                            PrnPreview3.ShowDialog()
                        End If
                    Else
                        result3 = MessageBox.Show("เลือกแบบการพิมพ์" & vbNewLine & _
                      "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & vbNewLine & _
                      "กด [No] เพื่อพิมพ์สำเนา", _
                      "เลือกแบบการพิมพ์", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                        If result3 = MsgBoxResult.Yes Then
                            copy_type = "ต้นฉบับ"
                            If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                                PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                                PrnPreview3_1.ShowDialog()
                            End If
                        Else
                            copy_type = "สำเนา"
                            If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                                PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                                PrnPreview3_1.ShowDialog()
                            End If

                        End If
                    End If
                End If
            Else
                ' Same routing as the dgvsale2 branch, but for dgvsale, and with No as the default
                ' button.
                If dgvsale.RowCount > 9 Then
                    result3 = MessageBox.Show("เลือกแบบการพิมพ์" & vbNewLine & _
                    "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & vbNewLine & _
                    "กด [No] เพื่อพิมพ์สำเนา", _
                    "เลือกแบบการพิมพ์", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If result3 = MsgBoxResult.Yes Then
                        copy_type = "ต้นฉบับ"
                        If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                            PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                            PrnPreview3_1.ShowDialog()
                        End If
                    Else
                        copy_type = "สำเนา"
                        If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                            PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                            PrnPreview3_1.ShowDialog()
                        End If

                    End If

                Else
                    If Cfullpage.Checked = False Then
                        If PrnDlg3.ShowDialog = Windows.Forms.DialogResult.OK Then
                            PrnDoc3.DefaultPageSettings = PrnDlg3.PrinterSettings.DefaultPageSettings
                            PrnPreview3.ShowDialog()
                        End If
                    Else
                        result3 = MessageBox.Show("เลือกแบบการพิมพ์" & vbNewLine & _
                     "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & vbNewLine & _
                     "กด [No] เพื่อพิมพ์สำเนา", _
                     "เลือกแบบการพิมพ์", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                        If result3 = MsgBoxResult.Yes Then
                            copy_type = "ต้นฉบับ"
                            If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                                PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                                PrnPreview3_1.ShowDialog()
                            End If
                        Else
                            copy_type = "สำเนา"
                            If PrnDlg3_1.ShowDialog = Windows.Forms.DialogResult.OK Then
                                PrnDoc3_1.DefaultPageSettings = PrnDlg3_1.PrinterSettings.DefaultPageSettings
                                PrnPreview3_1.ShowDialog()
                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception from the dialogs or the preview, including those raised while drawing
            ' pages, ends up here with a printer-installation hint.
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try

    End Sub


    Private Sub Rpay_cash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rpay_cash.CheckedChanged
        ' Runs on both checking and unchecking, so either change disables the pay-date picker.
        dtp_pay_date.Enabled = False
    End Sub

    Private Sub TS_Bill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Bill.Click
        ' Forwards to the button so the toolbar and the button share one path. PerformClick raises
        ' Click only when the button is enabled and visible.
        Pprn_bill.PerformClick()
    End Sub

    Private Sub TS_send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_send.Click
        ' Goes through Bsendpro_Click, so the unsaved-sale check above applies to the toolbar too.
        Bsendpro.PerformClick()
    End Sub

    Private Sub TS_BillVat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_BillVat.Click
        Bprn_bill_full.PerformClick()
    End Sub

    Private Sub PrnDocINV_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDocINV.PrintPage

    End Sub

    Private Sub PrnPreview3_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnPreview3_1.Load
        With PrnPreview3_1
            .WindowState = FormWindowState.Maximized
            ' A zoom of 1 shows the page at 100 percent in the maximised preview window.
            .PrintPreviewControl.Zoom = 1 ' ขยายหน้าจอ
        End With
    End Sub
End Class
