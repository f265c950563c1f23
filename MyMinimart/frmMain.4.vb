' Prints the sales receipt for the current sale. Two click handlers refuse to print while Bpay is
' still enabled. Otherwise they choose a print document, a printer dialog and a preview set from
' the active grid (Flagdgvsale), its row count and Cfullpage. They copy the chosen printer's page
' settings into that document before showing its preview. PrnDoc_PrintPage draws the short
' receipt: it loads shop details and the customer address through the shared Cmd, Conn and Dr
' fields, then draws one or two receipt blocks from the active grid. State is shared through form
' fields such as copy_type, print_copy, Bsh_*, member_address and ref_no.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Management

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Picks the receipt layout. The dgvsale2 and dgvsale branches have the same structure, and the
    ''' only difference is which button of the original/copy prompt is the default.
    ''' </summary>
    Private Sub Pprn_bill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pprn_bill.Click
        ' While Bpay is still enabled the sale counts as unsaved, so the handler shows a notice
        ' and prints nothing.
        If Bpay.Enabled = True Then
            MsgBox("กรุณาบันทึกรายการขายก่อนสั่งพิมพ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End If
        Try
            ' Flagdgvsale selects the grid: True means dgvsale2 and False means dgvsale.
            ' PrnDoc_PrintPage reads the same flag to choose which grid's rows it draws.
            If Flagdgvsale = True Then 'พิมพ์กรณี Dgvsale2
                ' PrnDoc_PrintPage's item table holds 9 rows, so a sale of 10 or more rows always
                ' goes to the full-page document whatever Cfullpage says.
                If Me.dgvsale2.RowCount > 9 Then
                    ' Yes chooses the original and No chooses the copy. Button1 is the default in
                    ' this branch, so pressing Enter picks the original.
                    Dim result As MsgBoxResult = MessageBox.Show("เลือกแบบการพิมพ์" & ControlChars.CrLf & _
                                                   "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & ControlChars.CrLf & _
                                                   "กด [No] เพื่อพิมพ์สำเนา", "เลือกแบบการพิมพ์", _
                                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    If result = MsgBoxResult.Yes Then
                        ' copy_type is set before the printer dialog opens, so it stays changed
                        ' even if the user then cancels that dialog.
                        copy_type = "ต้นฉบับ"
                        If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' Copying the dialog's page settings makes the document use the chosen
                            ' printer's paper and margins. Without this the document keeps
                            ' whatever settings it had before.
                            Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                            Me.PrnPreview_full.ShowDialog()
                        End If
                    Else
                        copy_type = "สำเนา"
                        If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                            Me.PrnPreview_full.ShowDialog()
                        End If
                    End If
                Else
                    ' With 9 or fewer rows, Cfullpage decides: unchecked uses the short PrnDoc
                    ' layout drawn by PrnDoc_PrintPage, and checked takes the same full-page path
                    ' as a long sale.
                    If Cfullpage.Checked = False Then
                        If PrnDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' PrnDoc_PrintPage reads page_width from these settings, so the
                            ' centred title and the right-aligned receipt number follow the paper
                            ' chosen here.
                            Me.PrnDoc.DefaultPageSettings = PrnDlg.PrinterSettings.DefaultPageSettings
                            Me.PrnPreview.ShowDialog()
                        End If
                    Else
                        Dim result As MsgBoxResult = MessageBox.Show("เลือกแบบการพิมพ์" & ControlChars.CrLf & _
                                                 "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & ControlChars.CrLf & _
                                                 "กด [No] เพื่อพิมพ์สำเนา", "เลือกแบบการพิมพ์", _
                                                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                        If result = MsgBoxResult.Yes Then
                            copy_type = "ต้นฉบับ"
                            If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                                Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                                Me.PrnPreview_full.ShowDialog()
                            End If
                        Else
                            copy_type = "สำเนา"
                            If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                                Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                                Me.PrnPreview_full.ShowDialog()
                            End If
                        End If

                    End If

                End If
            Else                                          'พิมพ์กรณี Dgvsale1
                If Me.dgvsale.RowCount > 9 Then
                    ' Button2 is the default in this branch, so pressing Enter picks the copy,
                    ' unlike the dgvsale2 branch.
                    Dim result As MsgBoxResult = MessageBox.Show("เลือกแบบการพิมพ์" & ControlChars.CrLf & _
                                                "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & ControlChars.CrLf & _
                                                "กด [No] เพื่อพิมพ์สำเนา", "เลือกแบบการพิมพ์", _
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

                    If result = MsgBoxResult.Yes Then
                        copy_type = "ต้นฉบับ"
                        If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                            Me.PrnPreview_full.ShowDialog()
                        End If
                    Else
                        copy_type = "สำเนา"
                        If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                            Me.PrnPreview_full.ShowDialog()
                        End If
                    End If
                Else
                    If Cfullpage.Checked = False Then
                        If PrnDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Me.PrnDoc.DefaultPageSettings = PrnDlg.PrinterSettings.DefaultPageSettings
                            Me.PrnPreview.ShowDialog()
                        End If
                    Else
                        Dim result As MsgBoxResult = MessageBox.Show("เลือกแบบการพิมพ์" & ControlChars.CrLf & _
                                                "กด [Yes] เพื่อพิมพ์ต้นฉบับ" & ControlChars.CrLf & _
                                                "กด [No] เพื่อพิมพ์สำเนา", "เลือกแบบการพิมพ์", _
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

                        If result = MsgBoxResult.Yes Then
                            copy_type = "ต้นฉบับ"
                            If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                                Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                                Me.PrnPreview_full.ShowDialog()
                            End If
                        Else
                            copy_type = "สำเนา"
                            If PrnDlg_full.ShowDialog = Windows.Forms.DialogResult.OK Then
                                Me.PrnDoc_full.DefaultPageSettings = PrnDlg_full.PrinterSettings.DefaultPageSettings
                                Me.PrnPreview_full.ShowDialog()
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception thrown by the dialogs or the preview ends here and is reported to the
            ' user as a printing error that asks them to check the printer installation.
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & ControlChars.NewLine & _
                    "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", _
                    MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub

    ''' <summary>
    ''' Prints through PrnDoc2 whatever the grid, row count or Cfullpage setting. It shares the
    ''' unsaved-sale gate but has no original/copy prompt and leaves copy_type untouched.
    ''' </summary>
    Private Sub Bprn_bill_full_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprn_bill_full.Click
        If Me.Bpay.Enabled = True Then
            MsgBox("กรุณาบันทึกรายการขายก่อนสั่งพิมพ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End If

        Try
            If Me.PrnDlg2.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Copies the chosen printer's paper and margins into PrnDoc2 before the preview
                ' renders it.
                Me.PrnDoc2.DefaultPageSettings = PrnDlg2.PrinterSettings.DefaultPageSettings
                Me.PrnPreview2.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & ControlChars.NewLine & _
                    "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", _
                    MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try

    End Sub


    ''' <summary>
    ''' Draws one page holding either one receipt or two (original on top, copy below), depending on
    ''' print_copy. All coordinates are in the printer graphics' default unit of 1/100 inch. The item
    ''' table has room for rc_row (9) rows, and callers send more than 9 rows to another document.
    ''' </summary>
    Private Sub PrnDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc.PrintPage
        Dim Uhead As String() = {"รหัสสินค้า", "รายการสินค้า", "จำนวน", "หน่วยละ", "จำนวนเงิน"}    'สร้างตัวแปรสำหรับเก็บ Header ของแต่ละคอลัมน์
        ' x_start 40 is the left margin, and it is mirrored as the right margin when text is
        ' right-aligned as page_width - width - x_start.
        Dim y_start As Single = 30
        Dim x_start As Single = 40
        Dim x_current As Single = 0
        Dim x_title As Single = 0
        Dim y_current As Single = 0
        ' The table body is rc_row * rw_height = 9 * 29 = 261 units tall, and the summary row and
        ' the signature lines are placed relative to that height.
        Dim rc_row As Integer = 9    'จำนวน Row ในตาราง
        Dim rw_height As Integer = 29    'ความสูงของ Row
        ' With PaperSize.Width at 827 (A4 in hundredths of an inch), the usable width between the
        ' margins is 827 - 80 = 747.
        Dim page_width As Integer = PrnDoc.DefaultPageSettings.PaperSize.Width  'ความกว้างของเส้นเปลี่ยนหน้า กำหนดจากขนาดกระดาษที่เลือกไว้ใน PrnDoc.DefaulPageSetting
        'ประกาศ Font ที่จะใช้พิมพ์
        Dim pFont8 As Font = New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim pFont9 As Font = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
        Dim pFont10 As Font = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
        Dim pFont10b As Font = New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
        Dim pFont13 As Font = New Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)
        With e.Graphics
            ' Both queries sit in Try blocks with empty Catch blocks, so a database failure leaves
            ' the shop fields and the address unchanged and drawing continues.
            Try
                ' Cmd, Conn and Dr are shared form fields. The reader is closed on both branches
                ' because the next query reuses Cmd.
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Connection = Conn
                    .CommandText = "Select * From datashop"
                    Dr = .ExecuteReader
                    If Dr.HasRows Then
                        Dim DT4 As New DataTable
                        DT4.Clear()
                        DT4.Load(Dr)
                        Dr.Close()
                        ' Only the first datashop row is read. If the table is empty, the Bsh_*
                        ' fields keep the values from an earlier call.
                        Bsh_name = DT4.Rows(0).Item("sh_name").ToString
                        Bsh_address = DT4.Rows(0).Item("sh_address").ToString
                        Bsh_tel = DT4.Rows(0).Item("sh_tel").ToString
                        Bsh_fax = DT4.Rows(0).Item("sh_fax").ToString
                        Bsh_vat_no = DT4.Rows(0).Item("sh_vat_no").ToString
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
                    ' Looks up the customer by the text in Tcusid. The single parameter added next
                    ' fills the one placeholder.
                    .CommandText = "Select member_address From member where member_id=?"
                    .Parameters.AddWithValue("@member_id", Tcusid.Text)
                    Dr = .ExecuteReader
                    If Dr.HasRows Then
                        Dim DT5 As New DataTable
                        DT5.Clear()
                        DT5.Load(Dr)
                        Dr.Close()
                        member_address = DT5.Rows(0).Item("member_address").ToString
                    Else
                        Dr.Close()
                        ' The address is cleared when no member matches, so an earlier customer's
                        ' address is not printed. If the query throws, the address keeps its
                        ' previous value.
                        member_address = ""
                    End If
                End With
            Catch ex As Exception
            End Try
            ' x_current is never changed after this, so all left-side text in both blocks is
            ' placed from x_start.
            x_current = x_start
            y_current = y_start
            Dim copy_no As Integer
            ' print_copy = 0 draws one receipt with no original/copy label. print_copy = 1 draws the
            ' original at the top (y 30) and the copy at the bottom (y 580) of the same page.
            For copy_no = 0 To print_copy
                ' When print_copy is 0 there is one pass, y_current stays at y_start (30) from
                ' before the loop, and no original or copy label is drawn.
                If print_copy = 0 Then
                Else
                    If copy_no = 1 Then
                        ' The copy block starts 550 units below the original (580 against 30).
                        ' Every header offset below is relative to y_current, so the copy repeats
                        ' the same header layout. Its label is drawn at a fixed x that does not
                        ' depend on page_width.
                        y_current = 580
                        .DrawString("สำเนา", pFont10b, Brushes.Black, 733, 575)
                    Else
                        y_current = y_start
                        .DrawString("ต้นฉบับ", pFont10b, Brushes.Black, 720, 25)
                    End If
                End If
                ' drawA works out to page_width / 2. With 827 it is 40 + 747 / 2 = 413.5, and a
                ' title 120 wide then starts at x_title = 353.5.
                Dim drawA As Single = x_start + ((page_width - x_start * 2) / 2)
                Dim widthSTR As SizeF
                widthSTR = .MeasureString("ใบเสร็จรับเงิน", pFont13)
                x_title = drawA - (widthSTR.Width / 2)
                .DrawString("ใบเสร็จรับเงิน", pFont13, Brushes.Black, x_title, y_current - 10)
                ' The logo file is checked on each pass. When it exists, every shop line is
                ' shifted right by logo_wide. When it is missing, the shop lines start at x_start.
                If File.Exists(Application.StartupPath & "\logo.JPG") Then
                    .DrawImage(Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New Point(x_current, y_current + 25))
                    .DrawString(Bsh_name, pFont10b, Brushes.Black, x_current + logo_wide, y_current + 15)
                    .DrawString(Bsh_address, pFont10, Brushes.Black, x_current + logo_wide, y_current + 40)
                    .DrawString("โทรศัพท์", pFont10, Brushes.Black, x_current + logo_wide, y_current + 65)
                    .DrawString(Bsh_tel, pFont10, Brushes.Black, x_current + logo_wide + 65, y_current + 65)
                    Dim widthTel As Single = .MeasureString(Bsh_tel, pFont10).Width
                    ' The phone value starts at +65, and the fax label is placed 20 units past the
                    ' end of the measured phone text. With widthTel 90, the phone runs from 65 to
                    ' 155, the fax label starts at 175 and the fax value at 225.
                    .DrawString("แฟกซ์", pFont10, Brushes.Black, x_current + logo_wide + 85 + widthTel, y_current + 65)
                    .DrawString(Bsh_fax, pFont10, Brushes.Black, x_current + logo_wide + 135 + widthTel, y_current + 65)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", pFont10b, Brushes.Black, x_current + logo_wide, y_current + 88)
                    .DrawString(Bsh_vat_no, pFont10, Brushes.Black, x_current + logo_wide + 140, y_current + 88)
                Else
                    .DrawString(Bsh_name, pFont10b, Brushes.Black, x_current, y_current + 15)
                    .DrawString(Bsh_address, pFont10, Brushes.Black, x_current, y_current + 40)
                    .DrawString("โทรศัพท์", pFont10, Brushes.Black, x_current, y_current + 65)
                    .DrawString(Bsh_tel, pFont10, Brushes.Black, x_current + 65, y_current + 65)
                    Dim widthTel As Single = .MeasureString(Bsh_tel, pFont10).Width
                    .DrawString("แฟกซ์", pFont10, Brushes.Black, x_current + 85 + widthTel, y_current + 65)
                    .DrawString(Bsh_fax, pFont10, Brushes.Black, x_current + 135 + widthTel, y_current + 65)
                    .DrawString("เลขประจำตัวผู้เสียภาษี", pFont10b, Brushes.Black, x_current, y_current + 88)
                    .DrawString(Bsh_vat_no, pFont10, Brushes.Black, x_current + 140, y_current + 88)
                End If

                .DrawString("เลขที่", pFont10b, Brushes.Black, x_current + 580, y_current + 35)
                .DrawString("วันที่", pFont10b, Brushes.Black, x_current + 586, y_current + 60)
                ' The receipt number is measured so it can be right-aligned to page_width -
                ' x_start. With 827 and a width of 100 it starts at 687 and ends at 787.
                Dim widthRcId As Single = .MeasureString(Lrunid.Text, pFont10).Width
                ' The date is measured every time but drawn only when Cnodate is checked. The date
                ' part is formatted with dtth, and the time part uses the current culture.
                Dim widthRcDate As Single = .MeasureString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, pFont10).Width
                .DrawString(Lrunid.Text, pFont10, Brushes.Black, page_width - widthRcId - x_start, y_current + 35)
                If Cnodate.Checked = True Then
                    .DrawString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, pFont10, Brushes.Black, page_width - widthRcDate - x_start, y_current + 60)
                End If
                If Cref.Checked = True Then
                    .DrawString("อ้างอิง", pFont10b, Brushes.Black, x_current + 586, y_current + 85)
                    ' The reference is placed using the receipt number's width and 60 instead of
                    ' 40, so it starts 20 units left of where the number starts. Its right edge
                    ' matches the number's only when the two texts have the same width.
                    .DrawString(ref_no, pFont10, Brushes.Black, page_width - widthRcId - 60, y_current + 85)
                Else

                End If
                .DrawString("ลูกค้า", pFont10b, Brushes.Black, x_current, y_current + 115)
                .DrawString(Tcusname.Text, pFont10, Brushes.Black, x_current + 50, y_current + 115)
                .DrawString("ที่อยู่", pFont10b, Brushes.Black, x_current, y_current + 135)
                .DrawString(member_address, pFont10, Brushes.Black, x_current + 50, y_current + 135)

                ' The column widths add up to 740, the table width used in the rectangles. The
                ' column edges fall at x 40, 150, 525, 590, 685 and 780.
                Dim wColumn1 As Integer = 110            'ความกว้าง Col1
                Dim wColumn2 As Integer = 375        'ความกว้าง Col2
                Dim wColumn3 As Integer = 65        'ความกว้าง Col3
                Dim wColumn4 As Integer = 95        'ความกว้าง Col4
                Dim wColumn5 As Integer = 95        'ความกว้าง Col5
                ' The table top is 155 units below the block start in both passes: 30 + 155 = 185
                ' and 580 + 155 = 735.
                y_current = 185
                If copy_no = 1 Then      'ต้นฉบับอยู่บน - สำเนาอยู่ล่าง
                    y_current = 735
                End If
                Dim rc2 As Rectangle = New Rectangle(x_start, y_current, 740, rw_height * rc_row)                                            'ตัวแปร Rect ของตาราง ทั้งหมด
                Dim rcHead As Rectangle = New Rectangle(x_start, y_current, 740, 25)    'ตัวแปร Rect ของตาราง Header
                Dim rcCell1 As Rectangle = New Rectangle(x_start, y_current, wColumn1, rw_height * rc_row)
                Dim rcCell2 As Rectangle = New Rectangle(x_start + wColumn1, y_current, wColumn2, rw_height * rc_row)
                Dim rcCell3 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2, y_current, wColumn3, rw_height * rc_row)
                Dim rcCell4 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3, y_current, wColumn4, rw_height * (rc_row + 1))
                Dim rcCell5 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4, y_current, wColumn5, rw_height * rc_row)
                'summary
                Dim rc_summary As Rectangle = New Rectangle(x_start, y_current + rw_height * rc_row, 740, rw_height * 1)
                Dim rcSumHead As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3, y_current + rw_height * rc_row, wColumn4 + wColumn5, rw_height * 1)
                Dim rcSumCell4 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4, y_current + rw_height * rc_row, wColumn5, rw_height * 1)
                Dim rcSumCelld1 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3, y_current + rw_height * (rc_row + 1), wColumn4 + wColumn5, rw_height * 1)
                Dim rcSumCell5 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4, y_current + rw_height * (rc_row + 2), wColumn5, rw_height * 1)
                Dim rcSumCelld2 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3, y_current + rw_height * (rc_row + 2), wColumn4 + wColumn5, rw_height * 1)
                Dim rcSumCelld3 As Rectangle = New Rectangle(x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4, y_current + rw_height * (rc_row + 2), wColumn5, rw_height * 1)

                .FillRectangle(Brushes.WhiteSmoke, rcHead)  'สร้าง background สี WhiteSmoke ให้กับ rect rcHead
                ' Three rules are drawn: the table top, the bottom of the 25-unit header band, and
                ' the table bottom 261 below the top (185 + 261 = 446 for the first block).
                .DrawLine(Pens.Black, CInt(x_start), CInt(y_current), x_start + 740, CInt(y_current))
                .DrawLine(Pens.Black, CInt(x_start), CInt(y_current + 25), x_start + 740, CInt(y_current + 25))
                .DrawLine(Pens.Black, CInt(x_start), CInt(y_current + rw_height * rc_row), x_start + 740, y_current + rw_height * rc_row)

                .DrawString(Uhead(0), pFont10b, Brushes.Black, x_start + 5, y_current + 3)    'header รหัสสินค้า
                .DrawString(Uhead(1), pFont10b, Brushes.Black, x_start + 233, y_current + 3)    'header รายการสินค้า
                ' The quantity, unit-price and amount headers start 3 units right of their column
                ' edges, computed from the width sums.
                .DrawString(Uhead(2), pFont10b, Brushes.Black, x_start + wColumn1 + wColumn2 + 3, y_current + 3)    'header จำนวน
                .DrawString(Uhead(3), pFont10b, Brushes.Black, x_start + wColumn1 + wColumn2 + wColumn3 + 3, y_current + 3)    'header หน่วยละ
                .DrawString(Uhead(4), pFont10b, Brushes.Black, x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4 + 3, y_current + 3)    'header จำนวนเงิน
                Dim w1 As Single : Dim y_row As Integer = 0
                ' The row base is 5 units below the table top. Because y_row grows by 25 before
                ' each row is drawn, the first row lands at 215, just under the header band that
                ' ends at 210. The ninth row lands at 415, above the bottom rule at 446.
                y_current = 190
                If copy_no = 1 Then
                    y_current = 740
                End If
                ' dgvsale2 uses the dgvsale column layout shifted right by two: cells 1, 3, 4, 6
                ' and 8 become 3, 5, 6, 8 and 10 for the code, name, quantity, unit price and line
                ' total.
                If Flagdgvsale = False Then

                    For i As Integer = 0 To dgvsale.RowCount - 1
                        y_row = y_row + 25 : Dim unit_price, line_discount, price_total As Double
                        ' The cell text is converted to Double implicitly. Text that is not
                        ' numeric makes the conversion throw, and this method has no Catch around
                        ' the row loop.
                        unit_price = dgvsale.Rows(i).Cells(6).Value.ToString
                        line_discount = dgvsale.Rows(i).Cells(7).Value.ToString
                        price_total = dgvsale.Rows(i).Cells(8).Value.ToString
                        ' w1 is not used. The line stays because reading the quantity cell here
                        ' throws on an empty cell before any of this row is drawn.
                        w1 = CInt(.MeasureString(dgvsale.Rows(i).Cells(4).Value.ToString, pFont10).Width)    'รายการสินคา
                        .DrawString(dgvsale.Rows(i).Cells(1).Value.ToString, pFont8, Brushes.Black, x_start + 3, y_current + y_row)
                        .DrawString(dgvsale.Rows(i).Cells(3).Value.ToString, pFont10, Brushes.Black, x_start + wColumn1 + 3, y_current + y_row)
                        .DrawString(dgvsale.Rows(i).Cells(4).Value.ToString, pFont10, Brushes.Black, x_start + wColumn1 + wColumn2 + 10, y_current + y_row)
                        ' The format adds thousands separators and two decimals, so 1234.5 prints
                        ' as "1,234.50".
                        .DrawString(unit_price.ToString("#,##0.00"), pFont10, Brushes.Black, x_start + wColumn1 + wColumn2 + wColumn3 + 3, y_current + y_row)
                        .DrawString(price_total.ToString("#,##0.00"), pFont10, Brushes.Black, x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4 + 3, y_current + y_row)
                    Next
                Else
                    For i As Integer = 0 To dgvsale2.RowCount - 1
                        y_row = y_row + 25 : Dim unit_price, line_discount, price_total As Double
                        unit_price = dgvsale2.Rows(i).Cells(8).Value.ToString
                        line_discount = dgvsale2.Rows(i).Cells(9).Value.ToString
                        price_total = dgvsale2.Rows(i).Cells(10).Value.ToString
                        w1 = CInt(.MeasureString(dgvsale2.Rows(i).Cells(6).Value.ToString, pFont10).Width)    'รายการสินคา
                        .DrawString(dgvsale2.Rows(i).Cells(3).Value.ToString, pFont8, Brushes.Black, x_start + 3, y_current + y_row)
                        .DrawString(dgvsale2.Rows(i).Cells(5).Value.ToString, pFont10, Brushes.Black, x_start + wColumn1 + 3, y_current + y_row)
                        .DrawString(dgvsale2.Rows(i).Cells(6).Value.ToString, pFont10, Brushes.Black, x_start + wColumn1 + wColumn2 + 10, y_current + y_row)
                        .DrawString(unit_price.ToString("#,##0.00"), pFont10, Brushes.Black, x_start + wColumn1 + wColumn2 + wColumn3 + 3, y_current + y_row)
                        .DrawString(price_total.ToString("#,##0.00"), pFont10, Brushes.Black, x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4 + 3, y_current + y_row)
                    Next
                End If

                ' The summary line sits 261 below the row base, for example 190 + 261 = 451, which
                ' is 5 units under the table's bottom rule. The amount in words and the total are
                ' printed exactly as their text boxes show them.
                .DrawString("(ตัวอักษร)", pFont9, Brushes.Black, x_start, CInt(y_current + 3 + rw_height * rc_row))
                .DrawString(TThaiBaht.Text, pFont10b, Brushes.Black, CInt(x_start + 60), CInt(y_current + rw_height * rc_row))
                .DrawString("รวมเงิน", pFont10b, Brushes.Black, CInt(x_start + wColumn1 + wColumn2 + wColumn3 + 45), CInt(y_current + rw_height * rc_row))
                .DrawString(Ttotal.Text, pFont10b, Brushes.Black, x_start + wColumn1 + wColumn2 + wColumn3 + wColumn4 + 3, CInt(y_current + rw_height * rc_row))

                ' The signature area depends on whether serial_program equals one fixed value. A
                ' match draws two 30x25 tick boxes with a payment-details line and a receiver
                ' signature. Any other value draws customer and receiver signature lines side by
                ' side.
                If serial_program = "shopowner@example.com#0800000000" Then
                    Dim rc_check_cash As Rectangle = New Rectangle(x_start, y_current + 20 + rw_height * rc_row, 30, 25)
                    Dim rc_check_debt As Rectangle = New Rectangle(x_start + 130, y_current + 20 + rw_height * rc_row, 30, 25)
                    .DrawRectangle(Pens.Black, rc_check_cash)
                    .DrawRectangle(Pens.Black, rc_check_debt)
                    .DrawString("เงินสด                   โอนเข้าธนาคาร.....................................  เช็คเลขที่..................................  วันที่.....................", pFont10, Brushes.Black, x_start + 40, CInt(y_current + 30 + rw_height * rc_row))
                    .DrawString("ลงชื่อ.........................................ผู้รับเงิน", pFont10, Brushes.Black, x_start + 460, CInt(y_current + 60 + rw_height * rc_row))
                Else
                    .DrawString("ลงชื่อ.........................................ลูกค้า                                ลงชื่อ.........................................ผู้รับเงิน", pFont10, Brushes.Black, x_start + 50, CInt(y_current + 40 + rw_height * rc_row))
                End If
            Next
            ' The dashed cut line is drawn once, after both blocks, at y 540. That is below the
            ' original's signature area and above the copy's title at 570.
            If print_copy = 1 Then
                .DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", pFont10, Brushes.Black, 1, 540)
            End If
        End With
    End Sub

End Class
