' Renders a repair slip through a print handler and keeps the form's cost, warranty and bill-grid
' fields consistent while the user edits them. The PrintPage handler first calls load_shop_remark,
' which fills the shop header and remark fields from the database. It then draws the header and
' one slip body per pass, taking the customer, device and accessory values straight from the
' form's controls. The warranty handlers recompute dtp_assure from dtp_give plus the day count in
' Tassure whenever either one changes. The cost handlers recompute Tmoney as Tcost_cus minus Tcost
' on every edit.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Globalization

Partial Public Class frmFix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole document on one call and never sets e.HasMorePages, so the output is one
    ''' page holding one slip, or two stacked slips when print_copy is 1.
    ''' </summary>
    Private Sub PrnDoc2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc2.PrintPage
        Dim x, ytop, xtitle, xleft, Y As Single
        Dim FtDefault, FtDefaultU, FtDefaultT, Ftb, Ftuh, Ftu, Fth, Ftub, Ftt, Ftotal As Font
        Dim textSize As SizeF
        Dim xpos_detail As Single

        ' ytop and xleft are the top and left margins in the print Graphics' default unit of
        ' hundredths of an inch, and xleft is also the right margin used for right-aligned values.
        ytop = 30 : xleft = 40 : x = 0 : xtitle = 0 : Y = 0 : xpos_detail = 0
        ' The paper width comes from PrnDoc's default page settings, not from PrnDoc2, and it
        ' drives both the title centring and the right alignment of the header values.
        Dim Wpage As Integer = PrnDoc.DefaultPageSettings.PaperSize.Width
        FtDefault = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
        FtDefaultU = New Font("Tahoma", 9, FontStyle.Bold, GraphicsUnit.Point)
        FtDefaultT = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
        Ftb = New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
        Ftuh = New Font("AngsanaUPC", 15, FontStyle.Regular, GraphicsUnit.Point)
        Ftu = New Font("AngsanaUPC", 16, FontStyle.Regular, GraphicsUnit.Point)
        Fth = New Font("AngsanaUPC", 16, FontStyle.Underline, GraphicsUnit.Point)
        Ftub = New Font("AngsanaUPC", 16, FontStyle.Bold, GraphicsUnit.Point)
        Ftt = New Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)
        Ftotal = New Font("AngsanaUPC", 20, FontStyle.Bold, GraphicsUnit.Point)
        With e.Graphics
            ' Called on every page so the header and remark fields (Bsh_*, regive1-3) hold current
            ' database values before anything is drawn.
            load_shop_remark()
            x = xleft ''ส่วนที่เท่ากันgroup คือ 1-4 ให้เริ่มที่ Y หลัก
            Y = ytop
            Dim p As Integer = 0, Wbill2, wtel, wrun_id, wdatetime, wlogin As Single

            ' print_copy sets the number of copies. At 0 the loop runs once, no label is drawn, and Y
            ' keeps the value 30 from above. At 1 the first pass draws the first label at the top,
            ' and the second pass starts 550 lower with the second label.
            For p = 0 To print_copy
                '' เริ่ม group ที่ 2
                If print_copy = 0 Then

                ElseIf p = 1 Then
                    Y = 550 + 30 : .DrawString("สำเนา", Ftb, Brushes.Black, 725 + 13, 550 + 25)
                Else
                    Y = ytop : .DrawString("ต้นฉบับ", Ftb, Brushes.Black, 725, 25)
                End If
                ' Wbill2 is the midpoint of the printable width, which works out to Wpage/2. For
                ' example, with Wpage 850 it is 40 + 770/2 = 425, and a title 120 wide starts at
                ' 365.
                Wbill2 = xleft + (Wpage - (xleft * 2)) / 2
                textSize = .MeasureString("ใบคืนสินค้า", Ftt)
                xtitle = Wbill2 - (textSize.Width / 2)
                .DrawString("ใบคืนสินค้า", Ftt, Brushes.Black, xtitle, Y)

                ' When the logo file exists, it is drawn at Y+45 and every header text line is
                ' shifted right by logo_wide so it does not overlap the image. Otherwise, the same
                ' lines start at the left margin.
                If System.IO.File.Exists(Application.StartupPath & "\logo.JPG") Then
                    .DrawImage(System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New System.Drawing.Point(CInt(x), CInt(Y + 45)))
                    .DrawString(Bsh_name, Ftb, Brushes.Black, x + logo_wide, Y + 35)
                    .DrawString(Bsh_address, FtDefaultT, Brushes.Black, x + logo_wide, Y + 35 + 25)
                    .DrawString("โทรศัพท์", FtDefaultT, Brushes.Black, x + logo_wide, Y + 35 + 25 + 25)
                    .DrawString(Bsh_tel, FtDefaultT, Brushes.Black, x + logo_wide + 65, Y + 35 + 25 + 25)
                    ' The fax label is placed after the measured phone-number width. The phone
                    ' label sits at +0, the number at +65, the fax label at +85+wtel and the fax
                    ' number at +135+wtel, so a longer phone number pushes the fax text right.
                    textSize = .MeasureString(Bsh_tel, FtDefaultT) : wtel = textSize.Width
                    .DrawString("แฟกซ์", FtDefaultT, Brushes.Black, x + logo_wide + 85 + wtel, Y + 35 + 25 + 25)
                    .DrawString(Bsh_fax, FtDefaultT, Brushes.Black, x + logo_wide + 135 + wtel, Y + 35 + 25 + 25)
                Else
                    .DrawString(Bsh_name, Ftb, Brushes.Black, x, Y + 35)
                    .DrawString(Bsh_address, FtDefaultT, Brushes.Black, x, Y + 35 + 25)
                    .DrawString("โทรศัพท์", FtDefaultT, Brushes.Black, x, Y + 35 + 25 + 25)
                    .DrawString(Bsh_tel, FtDefaultT, Brushes.Black, x + 65, Y + 35 + 25 + 25)
                    textSize = .MeasureString(Bsh_tel, FtDefaultT) : wtel = textSize.Width
                    .DrawString("แฟกซ์", FtDefaultT, Brushes.Black, x + 85 + wtel, Y + 35 + 25 + 25)
                    .DrawString(Bsh_fax, FtDefaultT, Brushes.Black, x + 135 + wtel, Y + 35 + 25 + 25)

                End If

                .DrawString("เลขที่", Ftb, Brushes.Black, x + 580, Y + 35)
                .DrawString("วันที่", Ftb, Brushes.Black, x + 586, Y + 35 + 25)
                .DrawString("ผู้ทำรายการ", Ftb, Brushes.Black, x + 538, Y + 35 + 25 + 25)
                textSize = .MeasureString(Trun_id.Text, FtDefaultT) : wrun_id = textSize.Width
                ' Each header value is measured before drawing because its x position is derived
                ' from its own width. The date is formatted with the dtth provider and followed by
                ' the short time.
                textSize = .MeasureString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, FtDefaultT) : wdatetime = textSize.Width
                textSize = .MeasureString(login_name, FtDefaultT) : wlogin = textSize.Width
                ' Each value is right-aligned: its right edge ends xleft from the paper's right edge.
                .DrawString(Trun_id.Text, FtDefaultT, Brushes.Black, Wpage - wrun_id - xleft, Y + 35)
                .DrawString(Now.Date.ToString("dd/MM/yyyy", dtth) & "  " & Now.ToShortTimeString, FtDefaultT, Brushes.Black, Wpage - wdatetime - xleft, Y + 35 + 25)
                .DrawString(login_name, FtDefaultT, Brushes.Black, Wpage - wlogin - xleft, Y + 35 + 25 + 25)

                ' Both passes draw the same rule under the header at Y+115. Only the first pass
                ' adds the grey divider, and only when two slips are printed.
                If p = 0 Then
                    .DrawLine(Pens.Black, CInt(xleft), CInt(Y + 115), xleft + 740, CInt(Y + 115))
                    'หัวform1
                    If print_copy = 1 Then
                        ' With Y at 30 this divider lands at 550, which is where the second slip's
                        ' header area begins (label at 575, Y at 580).
                        .DrawLine(Pens.DarkGray, 0, CInt(Y + 520), xleft + 800, CInt(Y + 520))
                    End If
                Else
                    .DrawLine(Pens.Black, CInt(xleft), CInt(Y + 115), xleft + 740, CInt(Y + 115))
                    'หัว form2
                End If
                ' The body uses its own base, 20 for the first slip and 570 for the second, so
                ' body rows are placed independently of the header's Y. Every body row below is an
                ' offset from this base.
                If p = 0 Then
                    Y = 20
                Else
                    Y = 550 + 20
                End If


                ' Body rows are 27 units apart (130, 157, 184 … 373), and each bold label is
                ' followed by its control's text at a fixed column.
                .DrawString("ชื่อลูกค้า", Ftb, Brushes.Black, xleft, Y + 130)
                .DrawString(Tcus.Text, FtDefaultT, Brushes.Black, xleft + 90, Y + 130)
                .DrawString("เบอร์โทรศัพท์", Ftb, Brushes.Black, xleft + 400, Y + 130)
                .DrawString(Ttel.Text, FtDefaultT, Brushes.Black, xleft + 500, Y + 130)
                .DrawString("ที่อยู่", Ftb, Brushes.Black, xleft, Y + 157)
                .DrawString(Taddress.Text, FtDefaultT, Brushes.Black, xleft + 90, Y + 157)

                .DrawString("ประเภทสินค้า", Ftb, Brushes.Black, xleft, Y + 184)
                .DrawString(Tpro_name.Text, FtDefaultT, Brushes.Black, xleft + 90, Y + 184)
                .DrawString("ยี่ห้อ", Ftb, Brushes.Black, xleft + 310, Y + 184)
                .DrawString(Tbrand_name.Text, FtDefaultT, Brushes.Black, xleft + 360, Y + 184)
                .DrawString("รุ่น", Ftb, Brushes.Black, xleft + 520, Y + 184)
                .DrawString(Tmodel.Text, FtDefaultT, Brushes.Black, xleft + 560, Y + 184)
                .DrawString("สี", Ftb, Brushes.Black, xleft, Y + 211)
                .DrawString(Tcolor.Text, FtDefaultT, Brushes.Black, xleft + 90, Y + 211)
                .DrawString("Serial Number", Ftb, Brushes.Black, xleft + 310, Y + 211)
                .DrawString(Tsn.Text, FtDefaultT, Brushes.Black, xleft + 420, Y + 211)
                .DrawString("อาการเสีย", Ftb, Brushes.Black, xleft, Y + 238)
                .DrawString(Tlost.Text, FtDefaultT, Brushes.Black, xleft + 90, Y + 238)

                ' Checked accessory boxes are printed on one line in a fixed order, and
                ' xpos_detail carries the next free x position from box to box.
                .DrawString("อุปกรณ์ที่นำมาด้วย", Ftb, Brushes.Black, xleft, Y + 265)
                If Ccd.CheckState = CheckState.Checked Then
                    .DrawString(Ccd.Text, FtDefaultT, Brushes.Black, xleft + 160, Y + 265)
                    ' Once the first box is drawn, the position advances by the width of its
                    ' literal text. For the other checked boxes, each item is drawn at
                    ' xpos_detail+10 and then advances by its literal's width plus that 10-unit
                    ' gap.
                    textSize = .MeasureString("แผ่น CD/DVD", FtDefaultT) : xpos_detail = textSize.Width + xleft + 160
                Else
                    ' When the first box is unchecked, the run starts at a fixed 192 instead of
                    ' after the label column. Unchecked boxes add no gap, so later checked items
                    ' shift left to close the space.
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + 192
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Csp.CheckState = CheckState.Checked Then
                    .DrawString(Csp.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("ลำโพง", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Cbag.CheckState = CheckState.Checked Then
                    .DrawString(Cbag.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("กระเป๋า", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Cac.CheckState = CheckState.Checked Then
                    .DrawString(Cac.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("สาย AC", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Cadap.CheckState = CheckState.Checked Then
                    .DrawString(Cadap.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("Adapter", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Cmouse.CheckState = CheckState.Checked Then
                    .DrawString(Cmouse.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("Mouse", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Cusb.CheckState = CheckState.Checked Then
                    .DrawString(Cusb.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("สาย USB", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Ckb.CheckState = CheckState.Checked Then
                    .DrawString(Ckb.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("Keyboard", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If
                If Cbox.CheckState = CheckState.Checked Then
                    .DrawString(Cbox.Text, FtDefaultT, Brushes.Black, xpos_detail + 10, Y + 265)
                    textSize = .MeasureString("กล่อง", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail + 10
                Else
                    textSize = .MeasureString("", FtDefaultT) : xpos_detail = textSize.Width + xpos_detail
                    .DrawString("", FtDefaultT, Brushes.Black, xpos_detail + 30, Y + 265)
                End If

                ' These rows come after the accessory line and use the wider 160 column because
                ' their labels are longer.
                .DrawString("อุปกรณ์อื่นๆ", Ftb, Brushes.Black, xleft, Y + 292)
                .DrawString(Tother.Text, FtDefaultT, Brushes.Black, xleft + 160, Y + 292)
                .DrawString("การซ่อม/เปลี่ยนอะไหล่", Ftb, Brushes.Black, xleft, Y + 319)
                .DrawString(Tarai.Text, FtDefaultT, Brushes.Black, xleft + 160, Y + 319)
                .DrawString("ราคาค่าซ่อม", Ftb, Brushes.Black, xleft, Y + 346)
                .DrawString(Tcost_cus.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 346)
                .DrawString("บาท", Ftb, Brushes.Black, xleft + 190, Y + 346)

                .DrawString("วันรับสินค้า", Ftb, Brushes.Black, xleft + 310, Y + 346)
                .DrawString(dtp_give.Text, FtDefaultT, Brushes.Black, xleft + 420, Y + 346)
                .DrawString("รับประกันการซ่อม", Ftb, Brushes.Black, xleft, Y + 373)
                .DrawString(Tassure.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 373)
                .DrawString("วัน", Ftb, Brushes.Black, xleft + 190, Y + 373)
                .DrawString("วันสิ้นสุดการรับประกัน", Ftb, Brushes.Black, xleft + 310, Y + 373)
                .DrawString(dtp_assure.Text, FtDefaultT, Brushes.Black, xleft + 470, Y + 373)

                ' The three remark lines come from load_shop_remark and are stacked 17 units apart
                ' in the smaller font, just above the two signature lines at Y+455.
                .DrawString("หมายเหตุ", FtDefault, Brushes.Black, xleft, Y + 398)
                .DrawString(regive1, FtDefault, Brushes.Black, xleft + 70, Y + 398)
                .DrawString(regive2, FtDefault, Brushes.Black, xleft + 70, Y + 398 + 17)
                .DrawString(regive3, FtDefault, Brushes.Black, xleft + 70, Y + 398 + 17 * 2)
                .DrawString("ลงชื่อ__________________________ผู้รับสินค้า", FtDefaultT, Brushes.Black, xleft + 40, Y + 455)
                .DrawString("ลงชื่อ__________________________พนักงาน", FtDefaultT, Brushes.Black, xleft + 360, Y + 455)
            Next p
        End With
    End Sub

    ''' <summary>
    ''' e.Handled is set to whatever CheckDigitOnly returns for the key's code, and a True result
    ''' stops the character from reaching the box.
    ''' </summary>
    Private Sub Tassure_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tassure.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub
    ''' <summary>
    ''' On leaving an empty box, it is filled with "0" so it never stays blank. Setting the text
    ''' also raises TextChanged, which repeats the date calculation.
    ''' </summary>
    Private Sub Tassure_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tassure.LostFocus
        Try
            If Tassure.Text = "" Then : Tassure.Text = "0"
                dtp_assure.Value = dtp_give.Value.AddDays(0)
            Else
                ' The warranty end is the give date plus the day count, so a give date plus "7"
                ' gives a date a week later. A value that Convert.ToInt16 cannot parse or hold
                ' (over 32767) throws, the catch ignores it, and dtp_assure keeps its previous
                ' value.
                dtp_assure.Value = dtp_give.Value.AddDays(Convert.ToInt16(Tassure.Text))
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Recomputes the end date on every keystroke, and treats an empty box as zero days without
    ''' writing "0" back.
    ''' </summary>
    Private Sub Tassure_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tassure.TextChanged
        Try
            If Tassure.Text = "" Then
                dtp_assure.Value = dtp_give.Value.AddDays(0)
            Else
                dtp_assure.Value = dtp_give.Value.AddDays(Convert.ToInt16(Tassure.Text))
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Moving the give date shifts the warranty end by the same amount, so the end date always
    ''' follows give date plus Tassure days. Errors leave dtp_assure unchanged.
    ''' </summary>
    Private Sub dtp_give_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp_give.ValueChanged
        Try
            If Tassure.Text = "" Then : dtp_assure.Value = dtp_give.Value.AddDays(0)
            Else : dtp_assure.Value = dtp_give.Value.AddDays(Convert.ToInt16(Tassure.Text))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same digit filter as Tassure, and its result decides whether the key is kept.
    ''' </summary>
    Private Sub Tcost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tcost.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub Tcost_cus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tcost_cus.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    ''' <summary>
    ''' "0.00" is only a placeholder shown while the box is idle. It is cleared on focus so typing
    ''' starts from an empty box.
    ''' </summary>
    Private Sub Tcost_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcost.GotFocus
        If Tcost.Text = "0.00" Then : Tcost.Text = ""
        End If
    End Sub
    Private Sub Tcost_cus_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcost_cus.GotFocus
        If Tcost_cus.Text = "0.00" Then : Tcost_cus.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Restores the placeholder when the box is left empty. The resulting TextChanged recomputes
    ''' Tmoney with a cost of zero.
    ''' </summary>
    Private Sub Tcost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcost.LostFocus

        If Tcost.Text = "" Then
            Tcost.Text = "0.00"
        End If
    End Sub
    Private Sub Tcost_cus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcost_cus.LostFocus

        If Tcost_cus.Text = "" Then
            Tcost_cus.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Every text change, including the placeholder swaps on focus and blur, refreshes Tmoney.
    ''' </summary>
    Private Sub Tcost_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcost.TextChanged
        cal_money()
    End Sub

    Private Sub Tcost_cus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcost_cus.TextChanged
        cal_money()
    End Sub

    ''' <summary>
    ''' Val reads each box's leading number, with an empty box counting as 0. The difference is
    ''' formatted with thousands separators and two decimals, for example 12000 - 500 gives
    ''' "11,500.00" and 500 - 900 gives "-400.00".
    ''' </summary>
    Sub cal_money()
        Tmoney.Text = (Val(Tcost_cus.Text) - Val(Tcost.Text)).ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' The preview opens maximised at 100% zoom each time it loads.
    ''' </summary>
    Private Sub PrnPreviewBill_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrnPreviewBill.Load
        With PrnPreviewBill
            .WindowState = FormWindowState.Maximized : .PrintPreviewControl.Zoom = 1
        End With
    End Sub

    ''' <summary>
    ''' Adds numbered rows to dgvbill while it holds fewer than 9. An empty grid first gets row 1,
    ''' whose first cell holds the row number, followed by "" and three "0" cells.
    ''' </summary>
    Private Sub Baddrow_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        With dgvbill
            If .RowCount < 9 Then
                If .RowCount < 1 Then : .Rows.Add(.RowCount + 1, "", "0", "0", "0") : End If

                ' A new row is added only when the last row's first two cells are non-empty. A
                ' freshly added row has "" in cell 1, so the same click never adds a second row,
                ' and the user must fill cell 1 first.
                If .Rows(.RowCount - 1).Cells(0).Value.ToString.Length > 0 And .Rows(.RowCount - 1).Cells(1).Value.ToString.Length > 0 And .RowCount < 15 Then
                    .Rows.Add(.RowCount + 1, "", "0", "0", "0")
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, nothing is printed. Any exception from the dialog or the preview
    ''' is shown in a critical message box instead of propagating.
    ''' </summary>
    Private Sub Bprn_bill_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If PrnDlgBill.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The printer chosen in the dialog supplies PrnDocBill's page settings before the
                ' preview renders, so layout uses that printer's paper.
                PrnDocBill.DefaultPageSettings = PrnDlgBill.PrinterSettings.DefaultPageSettings
                PrnPreviewBill.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & _
                   "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub

    ''' <summary>Loads the shop's letterhead and the remark lines of both slips.</summary>
    Sub load_shop_remark()
        ' Reuses the shared Cmd and Conn objects, so the parameters are cleared and the connection
        ' is reassigned before the command text is set.
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            ' The two tables are listed with no join condition, so every datashop row is paired
            ' with every remark row, and only the first combined row is read below.
            .CommandText = "Select d.sh_name,d.sh_address,d.sh_tel,d.sh_fax,d.sh_vat_no," _
                            & "r.refix1,r.refix2,r.refix3,r.regive1,r.regive2,r.regive3 From datashop d,remark r"

            ' The reader is loaded into a DataTable and closed before any field is read. When
            ' there are no rows it is closed too, and all Bsh_* and remark fields keep their
            ' previous values.
            Dr = .ExecuteReader : If Dr.HasRows Then : Dim dttemp As New DataTable : dttemp.Clear()
                dttemp.Load(Dr) : Dr.Close()
                ' Each column is turned into a string with ToString, and these fields feed the
                ' print handler's header and remark lines.
                Bsh_name = dttemp.Rows(0)("sh_name").ToString
                Bsh_address = dttemp.Rows(0)("sh_address").ToString
                Bsh_tel = dttemp.Rows(0)("sh_tel").ToString
                Bsh_fax = dttemp.Rows(0)("sh_fax").ToString
                Bsh_vat_no = dttemp.Rows(0)("sh_vat_no").ToString
                refix1 = dttemp.Rows(0)("refix1").ToString
                refix2 = dttemp.Rows(0)("refix2").ToString
                refix3 = dttemp.Rows(0)("refix3").ToString
                regive1 = dttemp.Rows(0)("regive1").ToString
                regive2 = dttemp.Rows(0)("regive2").ToString
                regive3 = dttemp.Rows(0)("regive3").ToString
            Else : Dr.Close() : End If
        End With
    End Sub

End Class
