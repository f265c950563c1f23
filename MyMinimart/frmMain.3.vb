' Runs the sales screen's database work: lookups of products, product groups and members that fill
' grids, VAT rate lookups, and saving a sale and then cutting stock. Every query goes through one
' shared command Cmd on connection Conn, with results read through the shared reader Dr and writes
' wrapped in the shared transaction Tr. Each querying method resets the command type, clears the
' parameters and sets the connection first, because another method may have left them set.
' Parameters are positional question marks, so values must be added in placeholder order. Paying
' runs run_id_sale, then save_data_sale, which inserts one sale row per dgvsale line, commits,
' calls updatestock and refreshes the screen.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub search_product()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The mode comes from the radio buttons. Group mode uses the id that
                ' dgvgrppro_CellDoubleClick put in Tgrp_id_pro. Name mode uses the text typed in
                ' Tproname.
                If Rprogroup.Checked = True Then
                    .CommandText = "Select " & _
                    "p.pro_date,p.pro_code,g.grp_name,p.pro_name,p.pro_qty,p.pro_type,p.pro_price_sale,p.pro_price_cost " & _
                    "From product p,groupproduct g " & _
                    "where p.grp_id=g.grp_id " & _
                    "AND (g.grp_id Like ?)" & _
                    "order by p.grp_id"
                    .Parameters.AddWithValue("?", "%" & Tgrp_id_pro.Text & "%")
                ElseIf Rproname.Checked = True Then
                    .CommandText = "Select " & _
                    "p.pro_date,p.pro_code,g.grp_name,p.pro_name,p.pro_qty,p.pro_type,p.pro_price_sale,p.pro_price_cost " & _
                    "From product p,groupproduct g " & _
                    "where p.grp_id=g.grp_id " & _
                    "AND (p.pro_code Like ? " & _
                    "OR p.pro_name Like ?)" & _
                    "order by p.grp_id"
                    .Parameters.AddWithValue("?", "%" & Tproname.Text & "%")
                    .Parameters.AddWithValue("?", "%" & Tproname.Text & "%")
                End If
                Dr = .ExecuteReader
                ' With no rows, the else branch closes the reader, unbinds the grid and shows [0],
                ' so results from an earlier search do not stay on screen.
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    ' The reader is closed before the grid is touched, so the shared command and
                    ' connection are free for the next query.
                    Dr.Close()
                    With dgvsearchproduct
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = Dt
                        ' Column indexes follow the SELECT order: 0 is pro_date and 7 is
                        ' pro_price_cost. Both are hidden but stay in the bound table.
                        .Columns(0).Visible = False
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "วันที่เพิ่มสินค้า"
                        .Columns(1).Width = 80
                        .Columns(1).HeaderText = "รหัสสินค้า"
                        .Columns(2).Width = 120
                        .Columns(2).HeaderText = "กลุ่มสินค้า"
                        .Columns(3).Width = 280
                        .Columns(3).HeaderText = "รายการสินค้า"
                        .Columns(4).Width = 60
                        .Columns(4).HeaderText = "จำนวน"
                        .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(5).Width = 76
                        .Columns(5).HeaderText = "หน่วยนับ"
                        .Columns(6).Width = 80
                        .Columns(6).HeaderText = "ราคาขาย"
                        .Columns(6).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(7).Visible = False
                        .Columns(7).Width = 80
                        .Columns(7).HeaderText = "ราคาซื้อ"
                        .Columns(7).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                        ' The label shows the number of rows bound to the grid. For example, three
                        ' matching products show [3].
                        lbl_pro_find.Text = "[" & .RowCount & "]"
                    End With
                Else
                    Dr.Close()
                    lbl_pro_find.Text = "[0]"
                    dgvsearchproduct.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
            ' Any error during the query or the grid setup ends in this one message box, and the
            ' grid keeps whatever it showed before.
            MsgBox("การค้นหาผิดพลาด", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "แจ้งผลการทำงาน")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the shop's VAT rate from the first row of datashop into Tvat. Setting Tvat.Text
    ''' raises Tvat_TextChanged, which reruns listsaletransaction. When the table is empty, or any
    ''' error is swallowed by the empty catch, Tvat keeps its current text.
    ''' </summary>
    Public Sub vat_rate()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select sh_vat_rate From datashop"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    Tvat.Text = Dt.Rows(0)("sh_vat_rate").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the VAT ratio stored with the sale whose run_id equals Tkeyword_no. When no such sale
    ''' exists it shows "0". Like vat_rate, the new text raises Tvat_TextChanged and so
    ''' listsaletransaction.
    ''' </summary>
    Public Sub vat_sale_pass()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select vat_ratio From sale where run_id=?"
                .Parameters.AddWithValue("?", Tkeyword_no.Text)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    Tvat.Text = Dt.Rows(0)("vat_ratio").ToString
                Else
                    Dr.Close()
                    Tvat.Text = "0"
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CMS_delproduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_delproduct.Click
        Try
            ' If no row is current, reading Index throws, and the empty catch makes the click do
            ' nothing.
            Dim row_index As Integer = dgvsale.CurrentRow.Index
            If dgvsale.Rows.Count > 0 Then
                Dim result As MsgBoxResult
                ' The DialogResult from MessageBox.Show is compared with MsgBoxResult.Yes. Both
                ' enums give Yes the value 6, so the test holds. Cells 2 and 3 of the current row
                ' name the item in the prompt.
                result = MessageBox.Show("ต้องการลบ  " & dgvsale.CurrentRow.Cells(2).Value.ToString & " : " & dgvsale.CurrentRow.Cells(3).Value.ToString & "  ใช่หรือไม่?", "ยืนยัน", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If result = MsgBoxResult.Yes Then
                    dgvsale.Rows.RemoveAt(row_index)
                    ' listsaletransaction runs after the removal, so it sees only the remaining
                    ' lines.
                    listsaletransaction()
                    ' Once the last line is gone, the total fields are reset to 0.00 and the
                    ' amount text is cleared.
                    If dgvsale.RowCount = 0 Then
                        TThaiBaht.Text = ""
                        Tsum_sale.Text = "0.00"
                        Tsum_Novat.Text = "0.00"
                        Tvat_value.Text = "0.00"
                        Ttotal.Text = "0.00"
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs on each tick of Timer1 and rewrites the status clock in the long time format of the
        ' current culture.
        sslbltime1.Text = Now.ToLongTimeString
    End Sub

    Private Sub TS_product_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmallproduct.Show()
    End Sub

    Private Sub dgvsearchproduct_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvsearchproduct.CellContentClick

    End Sub

    Private Sub dgvsale_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvsale.CellContentClick

    End Sub

    Private Sub Bshowgrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowgrp.Click
        ' The button stays disabled while the group panel is open. Picking a group or closing the
        ' panel enables it again, so the panel is opened only once at a time.
        Bshowgrp.Enabled = False
        Pshowgroup.Visible = True
        Pshowgroup.BringToFront()
        Tsearchgrp.Clear()
        ' Clearing the box first means the call passes an empty keyword, which becomes "%%" and
        ' lists every group with a non-null name.
        showgroupproduct(Tsearchgrp.Text)
        Tsearchgrp.Focus()
    End Sub

    ''' <summary>
    ''' Fills dgvgrppro with groups whose name contains the keyword. The grid setup assumes column 0
    ''' of groupproduct is the group id and column 1 is its name, and dgvgrppro_CellDoubleClick
    ''' reads the same two cells. Errors are swallowed and leave the grid unchanged.
    ''' </summary>
    Public Sub showgroupproduct(ByVal keywordgroup As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From groupproduct where grp_name Like ?"
                .Parameters.AddWithValue("?", "%" & keywordgroup & "%")
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    With dgvgrppro
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = Dt
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "รหัสกลุ่ม"
                        .Columns(1).HeaderText = "ชื่อกลุ่ม"
                    End With
                Else
                    Dr.Close()
                    dgvgrppro.DataSource = Nothing
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Tsearchgrp_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tsearchgrp.KeyUp
        ' Runs the query again on every key release, so the list narrows as the user types.
        showgroupproduct(Tsearchgrp.Text)
    End Sub

    Private Sub dgvgrppro_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvgrppro.CellDoubleClick
        If dgvgrppro.RowCount > 0 Then
            ' The chosen id becomes the filter that search_product uses in group mode.
            Tgrp_id_pro.Text = dgvgrppro.CurrentRow.Cells(0).Value.ToString
            Tgrp_name_pro.Text = dgvgrppro.CurrentRow.Cells(1).Value.ToString
            Pshowgroup.Visible = False
            Bshowgrp.Enabled = True
        End If
    End Sub

    Private Sub Bsearchpro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bsearchpro.Click
        search_product()
    End Sub

    Private Sub Tproname_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tproname.GotFocus
        Tproname.BackColor = Color.LightYellow
    End Sub

    Private Sub Tproname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tproname.KeyPress
        ' Enter starts the same search as the search button.
        If e.KeyChar = ChrW(Keys.Enter) Then
            search_product()
        End If
    End Sub

    Private Sub Tproname_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tproname.LostFocus
        Tproname.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub bttnexit_grp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnexit_grp.Click
        Bshowgrp.Enabled = True
        Pshowgroup.Visible = False
    End Sub

    Private Sub TS_pro_in_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub dgvcusmember_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcusmember.CellDoubleClick
        With dgvcusmember
            If .RowCount > 0 Then
                ' Cell 0 is the member id and cell 2 is the name shown in the sale. Cell 1 is
                ' hidden in showcusmember.
                Tcusid.Text = .CurrentRow.Cells(0).Value.ToString
                Tcusname.Text = .CurrentRow.Cells(2).Value.ToString
                Bcusmember.Enabled = True
                Pcusmember.Visible = False
                ' Id 00000 is treated as the walk-in customer, and Rpay_credit_CheckedChanged
                ' refuses credit for it, so payment is switched to cash here.
                If Tcusid.Text = "00000" Then
                    Rpay_cash.Checked = True
                End If
                showreportsale()

            End If
        End With
    End Sub

    ''' <summary>
    ''' Lists members whose id, name or shop contains the keyword. The same wildcard value is added
    ''' three times, once for each placeholder. The grid setup indexes columns 0 to 7, so a member
    ''' table with fewer columns throws inside the try, and the empty catch hides the error.
    ''' </summary>
    Public Sub showcusmember(ByVal keywordcus As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From member where member_id like ? " & _
                "OR member_name like ? " & _
                "OR member_shop like ?"
                .Parameters.AddWithValue("?", "%" & keywordcus & "%")
                .Parameters.AddWithValue("?", "%" & keywordcus & "%")
                .Parameters.AddWithValue("?", "%" & keywordcus & "%")
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    With dgvcusmember
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = Dt
                        .Columns(0).Visible = True
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "รหัสลูกค้า"
                        .Columns(1).Visible = False
                        .Columns(2).Visible = True
                        .Columns(2).Width = 130
                        .Columns(2).HeaderText = "ชื่อลูกค้า"
                        .Columns(3).Visible = True
                        .Columns(3).Width = 290
                        .Columns(3).HeaderText = "ชื่อร้านค้า/หน่วยงาน"
                        .Columns(4).Visible = False
                        .Columns(5).Visible = False
                        .Columns(6).Visible = False
                        .Columns(7).Visible = False
                    End With
                Else
                    Dr.Close()
                    dgvcusmember.DataSource = Nothing
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Rpay_credit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rpay_credit.CheckedChanged
        ' The date picker is enabled on every change, whether credit was just checked or
        ' unchecked.
        dtp_pay_date.Enabled = True
        If Rpay_credit.Checked = True Then
            Dim result As MsgBoxResult
            ' A walk-in customer cannot buy on credit. The default answer is No, and both answers
            ' switch back to cash. Yes also opens frmmember so a member can be added.
            If Tcusid.Text = "00000" Then
                result = MessageBox.Show("ลูกค้าทั่วไป ไม่สามารถชำระด้วยเงินเชื่อได้ กรุณาเลือกการทำรายการ" & vbNewLine & _
                "กด [Yes] เพื่อต้องการเพิ่มข้อมูลลูกค้า หรือ" & vbNewLine & _
                "กด [No] เพื่อต้องการยกเลิกการทำรายการ", "ยืนยันการทำรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If result = MsgBoxResult.Yes Then
                    Rpay_cash.Checked = True
                    frmmember.Show()
                ElseIf result = MsgBoxResult.No Then
                    Rpay_cash.Checked = True
                End If
            End If
        End If
    End Sub

    Private Sub Bpay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bpay.Click
        ' run_id_sale is called before the save, and save_data_sale writes Lrunid.Text as the
        ' run_id of every inserted row.
        run_id_sale()
        save_data_sale()
    End Sub

    Public Sub save_data_sale()
        Try
            ' Tr is cleared first, so the catch rolls back only a transaction begun by this call.
            ' A failure before BeginTransaction skips the rollback.
            Tr = Nothing
            If dgvsale.RowCount > 0 Then
                Dim result As MsgBoxResult
                result = MessageBox.Show("บันทึกข้อมูลการขาย  ชื่อลูกค้า : " & Tcusname.Text, "ยืนยันการทำรายการ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If result = MsgBoxResult.Yes Then
                    With Cmd
                        Dim str As String
                        Dim i As Integer
                        ' All rows share one transaction that commits after the last row. A
                        ' failure rolls back every row of the sale.
                        Tr = Conn.BeginTransaction
                        For i = 0 To dgvsale.RowCount - 1
                            Dim vals As New List(Of String)
                            .CommandType = CommandType.Text
                            ' There are 23 columns but only 21 parameters. vat_type and sale_pay
                            ' are written as literals, so vals must keep placeholder order,
                            ' skipping those two.
                            str = "insert into sale(run_id,member_id,pro_date,pro_code,pro_grp,pro_name,pro_qty,pro_type,pro_unit,pro_discount,pro_price,vat_type,vat_ratio,vat_less,vat_cost,pro_sum,price_cost,price_cost_sum,price_cost_sum_total,sale_name,sale_time,sale_pay,pay_date)"
                            str &= "VALUES ( ?,"
                            vals.Add(Lrunid.Text)
                            str &= "?,"
                            vals.Add(Tcusid.Text)
                            str &= "?,"
                            ' Dates and times are stored as text in the current culture's short
                            ' format, here and for sale_time and pay_date.
                            vals.Add(Date.Today.ToShortDateString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(1).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(2).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(3).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(4).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(5).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(6).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(7).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(8).Value.ToString)
                            ' The in-price VAT option writes '0' as vat_type, and any other choice
                            ' writes '1'.
                            If Rvatin.Checked = True Then
                                str &= "'0',"
                            Else
                                str &= "'1',"
                            End If
                            str &= "?,"
                            ' The VAT ratio and the three totals come from sale-wide text boxes,
                            ' so every row of one sale repeats the same values.
                            vals.Add(Tvat.Text)
                            str &= "?,"
                            vals.Add(Tsum_Novat.Text)
                            str &= "?,"
                            vals.Add(Tvat_value.Text)
                            str &= "?,"
                            vals.Add(Tsum_sale.Text)
                            str &= "?,"
                            ' Cells 10 and 11 follow cell 8. Cell 9 is not written to the sale.
                            vals.Add(dgvsale.Rows(i).Cells(10).Value.ToString)
                            str &= "?,"
                            vals.Add(dgvsale.Rows(i).Cells(11).Value.ToString)
                            str &= "?,"
                            vals.Add(txt_sum_cost.Text)
                            str &= "?,"
                            vals.Add(login_name)
                            str &= "?,"
                            vals.Add(Now.ToShortTimeString)
                            If Rpay_cash.Checked = True Then
                                str &= "'ชำระเงินแล้ว',"
                            Else
                                str &= "'ยังไม่ชำระเงิน',"
                            End If
                            str &= "?)"
                            vals.Add(CStr(dtp_pay_date.Value.Date))
                            .CommandText = str
                            .Connection = Conn
                            .Parameters.Clear()
                            ' The parameter list is rebuilt for each row from vals. The
                            ' transaction is attached before each execute so every insert joins
                            ' Tr.
                            For Each v As String In vals
                                .Parameters.AddWithValue("?", v)
                            Next
                            .Transaction = Tr
                            .ExecuteNonQuery()
                        Next
                        Tr.Commit()
                        ' Tr is cleared right after the commit. An exception in the calls below
                        ' then reaches the catch without undoing the committed sale.
                        Tr = Nothing
                        ' updatestock runs in its own transaction after the sale is committed and
                        ' handles its own errors. The success message and the refresh steps below
                        ' run even when stock was not cut.
                        updatestock()
                        MsgBox("บันทึกข้อมูลการขายเสร็จสมบูรณ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                        ' Running the search again shows the reduced stock quantities in
                        ' dgvsearchproduct.
                        search_product()
                        sale_close()
                        Tvat.ReadOnly = True
                        showkeyword_no(Lrunid.Text)
                        Bopen.Enabled = True
                        Tbarcode.Enabled = False
                        Bbarcode.Enabled = False
                    End With
                End If
            Else
                MsgBox("ไม่มีข้อมูลสินค้าสำหรับบันทึกรายการ", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            End If
        Catch ex As Exception
            ' A finished transaction reports no connection, so this check skips the rollback for a
            ' transaction already committed or rolled back.
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            MsgBox("การบันทึกล้มเหลว : " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "แจ้งผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Takes cell 4 (quantity sold) off the stock stored in the database, not off cell 9 (stock
    ''' read earlier), so a stock change made meanwhile is kept, e.g. 24 stored and 3 sold gives 21.
    ''' </summary>
    Public Sub updatestock()
        Try
            Dim i As Integer
            ' The transaction covers every line's update, so a failure on any line leaves all
            ' stock unchanged.
            Tr = Conn.BeginTransaction
            For i = 0 To dgvsale.RowCount - 1
                With Cmd
                    .CommandType = CommandType.Text
                    .CommandText = "update product set pro_qty=pro_qty-? " & _
                    "where pro_code=?"
                    .Connection = Conn
                    .Parameters.Clear()
                    ' CInt throws on a non-integer or empty cell. The catch then rolls back the
                    ' updates of every row.
                    .Parameters.AddWithValue("?", CStr(CInt(dgvsale.Rows(i).Cells(4).Value.ToString)))
                    ' Cell 1 holds the product code. Every product row with that code is reduced
                    ' by the quantity.
                    .Parameters.AddWithValue("?", dgvsale.Rows(i).Cells(1).Value.ToString)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                End With
            Next
            Tr.Commit()
            Tr = Nothing
        Catch ex As Exception
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            ' Tr is cleared after the error so a later save_data_sale does not act on this
            ' finished transaction.
            Tr = Nothing
            MsgBox("ไม่สามารถตัดสต๊อกสินค้าได้ เนื่องจาก " & ex.Message, MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End Try
    End Sub

    Private Sub TS_pro_out_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TS_pro_out.Click
        Dim frm As New frmReportSale2
        ' The main form is hidden, not closed, so its state stays in place while the report form
        ' is open.
        Me.Hide()
        frm.Show()
    End Sub

    Private Sub TS_pro_out2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_pro_out2.Click
        Dim frm As New frmReportSale2
        Me.Hide()
        frm.Show()
    End Sub

    Private Sub TS_shop_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As New frmDatashop
        frm.Show()
    End Sub

    Private Sub Rproname_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rproname.CheckedChanged
        ' This runs when name mode is checked and when it is unchecked. Rprogroup_CheckedChanged
        ' then sets the controls for group mode.
        Pshowgroup.Visible = False
        Tproname.Enabled = True
        Bshowgrp.Enabled = False
        Tproname.Focus()
    End Sub

    Private Sub Rprogroup_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rprogroup.CheckedChanged
        Tproname.Enabled = False
        Bshowgrp.Enabled = True
    End Sub

    Private Sub TS_exit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmMenu.Show()
        Me.Hide()
    End Sub

    Private Sub TS_dataproduct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TS_dataproduct.Click
        Dim frm As New frmallproduct
        Me.Hide()
        frm.Show()
    End Sub

    Private Sub TS_datamember_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As New frmmember
        frm.Show()
    End Sub

    Private Sub TS_return_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TS_return.Click
        Dim frm As New frmReturnProduct
        Me.Hide()
        frm.Show()
    End Sub

    Private Sub TS_pro_nocash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TS_pro_nocash.Click
        Dim frm As New frmPay
        frm.Show()
    End Sub

    Private Sub Tvat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tvat.TextChanged
        ' Every edit of the VAT text, including those made by vat_rate and vat_sale_pass,
        ' recomputes the sale lines and totals.
        listsaletransaction()
    End Sub

    Private Sub Tdiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdiscount.TextChanged
        listsaletransaction()
    End Sub

    Private Sub Rvatin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rvatin.CheckedChanged
        ' Flagdgvsale chooses which routine redoes the prices when the VAT option changes:
        ' cal_price_for_find when it is set, listsaletransaction otherwise.
        If Flagdgvsale = True Then
            cal_price_for_find()
        Else
            listsaletransaction()
        End If
    End Sub

    Private Sub Rvatout_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rvatout.CheckedChanged
        If Flagdgvsale = True Then
            cal_price_for_find()
        Else
            listsaletransaction()
        End If
    End Sub
End Class
