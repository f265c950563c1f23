Imports System.Data.OleDb

Partial Public Class frmFix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the repair receipt, reports income over a give-date range and maintains the shared
    ''' remark texts. Each print button lets the user pick a printer, copies its page settings into
    ''' the matching document and opens a preview, which raises PrintPage on that document.
    ''' PrnDoc_PrintPage draws from whatever the entry controls hold at that moment. The two money
    ''' buttons pass different select statements to show_money, which binds the same two dates,
    ''' fills dgvmoney and totals it. The remark buttons load, unlock and save the remark row, and
    ''' lock_remark switches between read-only and editing.
    ''' </summary>
    Private Sub Bprn_fix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprn_fix.Click
        Try
            If PrnDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Copying the dialog's page settings means PrintPage reads the width of the paper
                ' the user chose. The preview renders by running PrintPage, and printing from the
                ' preview runs it again.
                PrnDoc.DefaultPageSettings = PrnDlg.PrinterSettings.DefaultPageSettings
                PrnPreview.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & _
                   "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub

    Private Sub Bprn_give_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprn_give.Click
        Try
            If PrnDlg2.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Same flow as Bprn_fix_Click, for the second document.
                PrnDoc2.DefaultPageSettings = PrnDlg2.PrinterSettings.DefaultPageSettings
                PrnPreview2.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & _
                   "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub

    Private Sub PrnPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrnPreview.Load
        ' Opens the preview full screen at 100 percent zoom.
        PrnPreview.WindowState = FormWindowState.Maximized : PrnPreview.PrintPreviewControl.Zoom = 1
    End Sub

    Private Sub PrnPreview2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrnPreview2.Load
        PrnPreview2.WindowState = FormWindowState.Maximized : PrnPreview2.PrintPreviewControl.Zoom = 1
    End Sub

    ''' <summary>
    ''' The repair receipt of the job on screen (one copy, or original and copy when print_copy is 1),
    ''' with the remark lines refix1..3.
    ''' </summary>
    Private Sub PrnDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc.PrintPage
        Dim x, xleft, Y As Single
        Dim FtDefault, FtDefaultT, Ftb, Ftt As Font
        ' PaperSize.Width is in hundredths of an inch, the unit the page Graphics draws in by
        ' default. The title is centred between margins of xleft on each side. On paper 827 wide,
        ' the centre is 40 + (827 - 80) / 2 = 413.5, less half the title's width.
        Dim Wpage As Integer = PrnDoc.DefaultPageSettings.PaperSize.Width
        xleft = 40
        FtDefault = New Font("Tahoma", 9, FontStyle.Regular, GraphicsUnit.Point)
        FtDefaultT = New Font("Tahoma", 10, FontStyle.Regular, GraphicsUnit.Point)
        Ftb = New Font("Tahoma", 10, FontStyle.Bold, GraphicsUnit.Point)
        Ftt = New Font("Tahoma", 13, FontStyle.Bold, GraphicsUnit.Point)
        With e.Graphics
            load_shop_remark()
            Dim items As New List(Of String)
            ' Accessory captions are collected in the same box order used when saving, with the
            ' free-text extra last; with none, nothing follows the label.
            For Each c As CheckBox In New CheckBox() {Ccd, Csp, Cbag, Cac, Cadap, Cmouse, Cusb, Ckb, Cbox}
                If c.Checked Then items.Add(c.Text)
            Next
            If Tother.Text.Trim <> "" Then items.Add(Tother.Text.Trim)

            ' print_copy 0 draws one receipt at the top. A value of 1 also draws a copy on the
            ' lower half at Y = 550, with a divider between the two halves. Every row is placed
            ' relative to Y, so both halves share one layout.
            For p As Integer = 0 To print_copy
                If p = 0 Then Y = 0 Else Y = 550
                If print_copy = 1 Then
                    If p = 0 Then
                        .DrawString("ต้นฉบับ", Ftb, Brushes.Black, 725, 25)
                        .DrawLine(Pens.DarkGray, 0, 550, xleft + 800, 550)
                    Else
                        .DrawString("สำเนา", Ftb, Brushes.Black, 725 + 13, 550 + 25)
                    End If
                End If
                .DrawString("ใบรับซ่อม", Ftt, Brushes.Black, xleft + (Wpage - (xleft * 2)) / 2 - .MeasureString("ใบรับซ่อม", Ftt).Width / 2, Y + 30)
                x = xleft
                ' When the logo file sits beside the program, it is drawn at the left and the shop
                ' text shifts right by logo_wide; otherwise the text starts at xleft.
                If System.IO.File.Exists(Application.StartupPath & "\logo.JPG") Then
                    .DrawImage(System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "logo.JPG")), New System.Drawing.Point(CInt(x), CInt(Y + 75)))
                    x = xleft + logo_wide
                End If
                .DrawString(Bsh_name, Ftb, Brushes.Black, x, Y + 65)
                .DrawString(Bsh_address, FtDefaultT, Brushes.Black, x, Y + 90)
                .DrawString("โทรศัพท์ " & Bsh_tel & "   แฟกซ์ " & Bsh_fax, FtDefaultT, Brushes.Black, x, Y + 115)
                .DrawString("เลขที่", Ftb, Brushes.Black, xleft + 560, Y + 65)
                .DrawString("วันที่", Ftb, Brushes.Black, xleft + 560, Y + 90)
                .DrawString("ผู้รับซ่อม", Ftb, Brushes.Black, xleft + 560, Y + 115)
                .DrawString(Trun_id.Text, FtDefaultT, Brushes.Black, xleft + 640, Y + 65)
                ' The th-TH culture formats this year in the Buddhist era.
                .DrawString(dtp_receive.Value.ToString("dd/MM/yyyy", dtth), FtDefaultT, Brushes.Black, xleft + 640, Y + 90)
                .DrawString(Tuser.Text, FtDefaultT, Brushes.Black, xleft + 640, Y + 115)
                .DrawLine(Pens.Black, CInt(xleft), CInt(Y + 145), xleft + 740, CInt(Y + 145))

                ' Detail rows step down by 27 units, from Y + 155 to Y + 344.
                .DrawString("ชื่อลูกค้า", Ftb, Brushes.Black, xleft, Y + 155)
                .DrawString(Tcus.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 155)
                .DrawString("เบอร์โทรศัพท์", Ftb, Brushes.Black, xleft + 400, Y + 155)
                .DrawString(Ttel.Text, FtDefaultT, Brushes.Black, xleft + 500, Y + 155)
                .DrawString("ที่อยู่", Ftb, Brushes.Black, xleft, Y + 182)
                .DrawString(Taddress.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 182)
                .DrawString("ประเภทสินค้า", Ftb, Brushes.Black, xleft, Y + 209)
                .DrawString(Tpro_name.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 209)
                .DrawString("ยี่ห้อ", Ftb, Brushes.Black, xleft + 310, Y + 209)
                .DrawString(Tbrand_name.Text, FtDefaultT, Brushes.Black, xleft + 360, Y + 209)
                .DrawString("รุ่น", Ftb, Brushes.Black, xleft + 520, Y + 209)
                .DrawString(Tmodel.Text, FtDefaultT, Brushes.Black, xleft + 560, Y + 209)
                .DrawString("สี", Ftb, Brushes.Black, xleft, Y + 236)
                .DrawString(Tcolor.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 236)
                .DrawString("Serial Number", Ftb, Brushes.Black, xleft + 310, Y + 236)
                .DrawString(Tsn.Text, FtDefaultT, Brushes.Black, xleft + 420, Y + 236)
                .DrawString("อุปกรณ์ที่นำมาด้วย", Ftb, Brushes.Black, xleft, Y + 263)
                .DrawString(String.Join("  ", items.ToArray), FtDefaultT, Brushes.Black, xleft + 130, Y + 263)
                .DrawString("อาการเสีย", Ftb, Brushes.Black, xleft, Y + 290)
                .DrawString(Tlost.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 290)
                .DrawString("การจัดการข้อมูล", Ftb, Brushes.Black, xleft, Y + 317)
                .DrawString(Tmanage_name.Text, FtDefaultT, Brushes.Black, xleft + 130, Y + 317)
                .DrawString("ประเมินราคา", Ftb, Brushes.Black, xleft, Y + 344)
                .DrawString(Tmoney_rate.Text & "  บาท", FtDefaultT, Brushes.Black, xleft + 130, Y + 344)
                .DrawString("วันนัดรับสินค้า", Ftb, Brushes.Black, xleft + 310, Y + 344)
                .DrawString(dtp_give.Value.ToString("dd/MM/yyyy", dtth), FtDefaultT, Brushes.Black, xleft + 420, Y + 344)

                .DrawString("หมายเหตุ", FtDefault, Brushes.Black, xleft, Y + 380)
                ' The remark lines are 17 units apart, and the signature lines at Y + 470 stay
                ' inside each 550-unit half.
                .DrawString(refix1, FtDefault, Brushes.Black, xleft + 70, Y + 380)
                .DrawString(refix2, FtDefault, Brushes.Black, xleft + 70, Y + 380 + 17)
                .DrawString(refix3, FtDefault, Brushes.Black, xleft + 70, Y + 380 + 17 * 2)
                .DrawString("ลงชื่อ__________________________ผู้ส่งซ่อม", FtDefaultT, Brushes.Black, xleft + 40, Y + 470)
                .DrawString("ลงชื่อ__________________________ผู้รับซ่อม", FtDefaultT, Brushes.Black, xleft + 360, Y + 470)
            Next p
        End With
    End Sub

    Private Sub Bprn_Pbill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprn_Pbill.Click
        ' Each click opens a new, non-modal bill window, so this form stays usable while it is
        ' open.
        Dim frm As New frmBill
        frm.Show()
    End Sub

    Private Sub Bmoney_date_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bmoney_date.Click
        ' One row per job given back in the range. The constant 1 as qty gives every row a
        ' quantity, so show_money's Sum(qty) counts the jobs. The eight headers follow the eight
        ' selected columns.
        show_money("Select f.Trun_id,f.dtp_give,f.Tcus,g.grp_name,1 as qty,f.Tcost,f.Tcost_cus,f.Tmoney " _
                   & "From fix f left join groupcus g on f.Tpro=g.grp_id where f.dtp_give between ? and ? order by f.dtp_give,f.Trun_id", _
                   New String() {"เลขที่", "วันที่คืนสินค้า", "ชื่อลูกค้า", "สินค้า", "จำนวน", "ต้นทุน", "คิดราคาลูกค้า", "กำไร"})
    End Sub

    Private Sub Bmoney_pro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bmoney_pro.Click
        ' One row per product group. The aliases keep the column names Tcost, Tcost_cus and Tmoney
        ' from the per-job query, so show_money can format and total either result. Jobs whose
        ' Tpro matches no group fall together into one row with an empty group name.
        show_money("Select g.grp_name,count(*) as qty,sum(f.Tcost) as Tcost,sum(f.Tcost_cus) as Tcost_cus,sum(f.Tmoney) as Tmoney " _
                   & "From fix f left join groupcus g on f.Tpro=g.grp_id where f.dtp_give between ? and ? group by g.grp_name order by g.grp_name", _
                   New String() {"สินค้า", "จำนวน", "ต้นทุน", "คิดราคาลูกค้า", "กำไร"})
    End Sub

    ''' <summary>
    ''' Lists the income of the jobs given back between dtpmoney1 and dtpmoney2 into dgvmoney, with
    ''' the totals of quantity, cost, customer price and profit in Lqty, Lcost, Lcost_cus, Lmoney.
    ''' </summary>
    Sub show_money(ByVal sql As String, ByVal headers() As String)
        Dim dt As New DataTable
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = sql
                ' Every sql passed in must have exactly two ? markers, the start and end dates in
                ' that order; between includes both ends.
                .Parameters.AddWithValue("@date1", dtpmoney1.Value.Date)
                .Parameters.AddWithValue("@date2", dtpmoney2.Value.Date)
                Dr = .ExecuteReader
                dt.Load(Dr)
                Dr.Close()
            End With
            With dgvmoney
                .DataSource = dt
                ' Headers are set by position, so a headers array longer than the result's column
                ' list makes Columns(i) throw.
                For i As Integer = 0 To headers.Length - 1
                    .Columns(i).HeaderText = headers(i)
                Next
                For Each c As String In New String() {"Tcost", "Tcost_cus", "Tmoney"}
                    ' Columns are looked up by name, so each query must return these three names;
                    ' the number format applies only when a column holds numeric values.
                    .Columns(c).DefaultCellStyle.Format = "#,##0.00"
                    .Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Next
            End With
            ' Compute on an empty table returns DBNull, whose text is empty, and Val of an empty
            ' string is 0, so an empty range shows 0 and 0.00. Example: costs 1500 and 250.5 sum
            ' to 1750.5, which is shown as 1,750.50.
            Lqty.Text = Val(dt.Compute("Sum(qty)", "").ToString).ToString("#,##0")
            Lcost.Text = Val(dt.Compute("Sum(Tcost)", "").ToString).ToString("#,##0.00")
            Lcost_cus.Text = Val(dt.Compute("Sum(Tcost_cus)", "").ToString).ToString("#,##0.00")
            Lmoney.Text = Val(dt.Compute("Sum(Tmoney)", "").ToString).ToString("#,##0.00")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' locked True makes the six remark boxes read-only and enables only Edit; False makes them
    ''' editable and enables only Save and Cancel.
    ''' </summary>
    Sub lock_remark(ByVal locked As Boolean)
        For Each t As TextBox In New TextBox() {Trefix1, Trefix2, Trefix3, Tregive1, Tregive2, Tregive3}
            t.ReadOnly = locked
        Next
        Bremark_edit.Enabled = locked
        Bremark_save.Enabled = Not locked
        Bremark_cancel.Enabled = Not locked
    End Sub

    Private Sub Bshow_remark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshow_remark.Click
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select refix1,refix2,refix3,regive1,regive2,regive3 From remark"
                Dr = .ExecuteReader
                ' Only the first remark row is read, into both the editable boxes and the display
                ' boxes; with no row, the boxes keep their previous text.
                If Dr.Read Then
                    Trefix1.Text = Dr("refix1").ToString : Tshow_fix1.Text = Trefix1.Text
                    Trefix2.Text = Dr("refix2").ToString : Tshow_fix2.Text = Trefix2.Text
                    Trefix3.Text = Dr("refix3").ToString : Tshow_fix3.Text = Trefix3.Text
                    Tregive1.Text = Dr("regive1").ToString : Tshow_give1.Text = Tregive1.Text
                    Tregive2.Text = Dr("regive2").ToString : Tshow_give2.Text = Tregive2.Text
                    Tregive3.Text = Dr("regive3").ToString : Tshow_give3.Text = Tregive3.Text
                End If
                Dr.Close()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
        lock_remark(True)
    End Sub

    Private Sub Bremark_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bremark_edit.Click
        lock_remark(False)
        Trefix1.Focus()
    End Sub

    Private Sub Bremark_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bremark_save.Click
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                ' There is no where clause, so every remark row gets the same texts, which matches
                ' the load reading only the first row. With no row at all, nothing is written and
                ' no error is raised.
                .CommandText = "update remark set refix1=?,refix2=?,refix3=?,regive1=?,regive2=?,regive3=?"
                .Connection = Conn
                .Parameters.Clear()
                .Parameters.AddWithValue("@refix1", Trefix1.Text.Trim)
                .Parameters.AddWithValue("@refix2", Trefix2.Text.Trim)
                .Parameters.AddWithValue("@refix3", Trefix3.Text.Trim)
                .Parameters.AddWithValue("@regive1", Tregive1.Text.Trim)
                .Parameters.AddWithValue("@regive2", Tregive2.Text.Trim)
                .Parameters.AddWithValue("@regive3", Tregive3.Text.Trim)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
            End With
            ' Reloading after the commit shows the stored, trimmed texts in both sets of boxes and
            ' locks editing again.
            Bshow_remark_Click(sender, e)
            MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        Catch ex As Exception
            ' Same rollback guard as in Bsave_Click.
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

    Private Sub Bremark_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bremark_cancel.Click
        ' Cancelling reloads the stored remarks, which discards the typed changes and relocks the
        ' boxes.
        Bshow_remark_Click(sender, e)
    End Sub
End Class
