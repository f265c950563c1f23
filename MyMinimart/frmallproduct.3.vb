' Product management form for a shop: it lists products from the product and groupproduct tables,
' filters that list, adds stock, prints the list and fills the product-entry fields. Every query
' goes through the shared Cmd command on the Conn connection, which frmallproduct_Load opens and
' FormClosed closes. Each query clears the parameters and resets the command text before it runs.
' Parameters are bound in order to the "?" placeholders, so the order of AddWithValue calls must
' match the SQL. After any change, allproduct reloads dgvallproduct, and several handlers read
' that grid's current row by column index or name.
Partial Public Class frmallproduct
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When the user leaves the code box, an existing product with that code is loaded into the
    ''' entry fields; a code that matches nothing leaves the fields as they are.
    ''' </summary>
    Private Sub Tcode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tcode.LostFocus
        search_procode(Tcode.Text)
    End Sub

    Sub clear_txt_addpro()
        ' Unchecking CautoNO here fires CautoNO_CheckedChanged if it was checked, which also
        ' clears Tcode, enables it and moves focus to it.
        CautoNO.Checked = False
        Tcode.Clear()
        Tgrp_id_pro.Clear()
        Tgrp_name_pro.Clear()
        Tname.Clear()
        Ttype.Clear()
        Tqty.Clear()
        Tprice_sale.Clear()
        Tprice_cost.Clear()
    End Sub
    Sub enable_txt_addpro()
        CautoNO.Enabled = True
        Bshowgrp.Enabled = True
        Tcode.Enabled = True
        ' The group id stays disabled even in edit mode, so it can only be filled by code, not
        ' typed.
        Tgrp_id_pro.Enabled = False
        Tname.Enabled = True
        Ttype.Enabled = True
        Tqty.Enabled = True
        Tprice_sale.Enabled = True
        Tprice_cost.Enabled = True
    End Sub
    Sub disable_txt_addpro()
        ' Unchecking before disabling runs the CheckedChanged handler while the box can still
        ' react, so Tcode gets its cleared, enabled state, and is then disabled on the next lines.
        CautoNO.Checked = False
        CautoNO.Enabled = False
        Bshowgrp.Enabled = False
        Tcode.Enabled = False
        Tgrp_id_pro.Enabled = False
        Tname.Enabled = False
        Ttype.Enabled = False
        Tqty.Enabled = False
        Tprice_sale.Enabled = False
        Tprice_cost.Enabled = False
    End Sub
    Private Sub Tqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tqty.KeyPress, Tprice_sale.KeyPress, Tprice_cost.KeyPress
        ' One handler serves the quantity and both price boxes; setting Handled to True drops the
        ' key, so only keys for which CheckDigitOnly returns False reach the box.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub TS_main_exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TS_main_exit.Click
        ' The form is hidden, not closed, so Conn stays open and Load does not run again when the
        ' form is shown again.
        Me.Hide()
        frmMain.Show()
    End Sub

    Private Sub bttnexit_grp_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnexit_grp_search.Click
        Pshowgroup_search.Visible = False
        ' Closing the group picker turns the button back on, since Bselect_grp_Click turned it off
        ' while the panel was open.
        Bselect_grp.Enabled = True
    End Sub
    Sub showgroupproduct_search(ByVal keywordgroup As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' A substring match on the group name; for keyword "dr" the parameter becomes
                ' "%dr%", and an empty keyword becomes "%%", which lists every group.
                .CommandText = "Select * From groupproduct where grp_name Like ?"
                .Parameters.AddWithValue("@keyword", "%" & keywordgroup & "%")
                Dr = .ExecuteReader
                ' With no match, the grid is unbound rather than keeping stale rows from an
                ' earlier keyword.
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    With dgvgrp_search
                        .DataSource = Dt
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "รหัสกลุ่ม"
                        .Columns(1).HeaderText = "ชื่อกลุ่ม"
                    End With
                Else
                    Dr.Close()
                    dgvgrp_search.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
            ' The reader is closed on failure so the next command on the shared connection can
            ' open its own reader.
            If Dr IsNot Nothing AndAlso Not Dr.IsClosed Then Dr.Close()
            dgvgrp_search.DataSource = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub
    Private Sub Bselect_grp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bselect_grp.Click
        Pshowgroup_search.Visible = True
        ' The button stays off while the panel is open, so the panel can't be opened twice; the
        ' exit button and a double-click on a group turn it back on.
        Bselect_grp.Enabled = False
        showgroupproduct_search(Tsearchgrp_search.Text)
    End Sub

    Private Sub Tsearchgrp_search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tsearchgrp_search.KeyUp
        ' The group list is re-filtered on each key release, so it follows the text as it is
        ' typed.
        showgroupproduct_search(Tsearchgrp_search.Text)
    End Sub

    Private Sub dgvgrp_search_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvgrp_search.CellDoubleClick
        If dgvgrp_search.RowCount > 0 Then
            ' The chosen group id goes into Tgrp_id_pro_search, which allproduct uses as the
            ' filter when the Rgrp option is selected.
            Tgrp_id_pro_search.Text = dgvgrp_search.CurrentRow.Cells(0).Value.ToString()
            Tgrp_name_pro_search.Text = dgvgrp_search.CurrentRow.Cells(1).Value.ToString()
            Pshowgroup_search.Visible = False
            Bselect_grp.Enabled = True
        End If
    End Sub
    Sub Badd_stock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        addStockNow()
    End Sub

    Private Sub Tsearch_qty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = CheckDigitOnly2(Asc(e.KeyChar))
        ' Keys other than digits, Backspace and Enter are dropped by CheckDigitOnly2; Enter starts
        ' the same action as the add-stock button.
        If e.KeyChar = ChrW(Keys.Enter) Then
            addStockNow()
        End If
    End Sub
    Sub addStockNow()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sslbltime1.Text = Now.ToLongTimeString
    End Sub

    Private Sub CautoNO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CautoNO.CheckedChanged
        If CautoNO.CheckState = CheckState.Checked Then
            ' Auto_pro_code writes the next number into Auto_code, which is then shown and locked
            ' so the generated code can't be edited.
            Auto_pro_code()
            Tcode.Text = Auto_code
            Tcode.Enabled = False
        Else
            Tcode.Enabled = True
            ' Unchecking discards the generated code, so the user starts from an empty box.
            Tcode.Clear()
            Tcode.Focus()

        End If
    End Sub
    Sub search_procode(ByVal KeyCode As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select p.pro_date,p.pro_code,g.grp_id,g.grp_name,p.pro_name,p.pro_qty,p.pro_type,p.pro_price_sale,p.pro_price_cost From product p,groupproduct g where p.grp_id=g.grp_id AND p.pro_code=?"
                .Parameters.AddWithValue("@pro_code", KeyCode)
                Dr = .ExecuteReader
                ' Only the first matching row is used; on a hit the code is locked, bttn_save_pro
                ' is turned off and bttn_add_pro is turned on.
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    Tcode.Enabled = False
                    Tcode.Text = Dt.Rows(0).Item("pro_code").ToString()
                    Tgrp_id_pro.Text = Dt.Rows(0).Item("grp_id").ToString()
                    Tgrp_name_pro.Text = Dt.Rows(0).Item("grp_name").ToString()
                    Tname.Text = Dt.Rows(0).Item("pro_name").ToString()
                    Tqty.Text = Dt.Rows(0).Item("pro_qty").ToString()
                    Ttype.Text = Dt.Rows(0).Item("pro_type").ToString()
                    Tprice_sale.Text = Dt.Rows(0).Item("pro_price_sale").ToString()
                    Tprice_cost.Text = Dt.Rows(0).Item("pro_price_cost").ToString()
                    bttn_save_pro.Enabled = False
                    bttn_add_pro.Enabled = True
                    CautoNO.Enabled = False
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            If Dr IsNot Nothing AndAlso Not Dr.IsClosed Then Dr.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Private Sub dgvallproduct_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvallproduct.CellContentClick

    End Sub

    Private Sub CMS_manage_stock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMS_manage_stock.Click


        ' Only users whose permit_product is "1" may add stock; any other value only shows a
        ' message naming login_name.
        If permit_product = "1" Then
            Dim tempPromptQTY As String
            tempPromptQTY = InputBox("กลุ่มสินค้า : " & dgvallproduct.CurrentRow.Cells("grp_name").Value.ToString() & vbNewLine & "ชื่อสินค้า : " & dgvallproduct.CurrentRow.Cells("pro_name").Value.ToString() & vbNewLine & "จำนวนคงเหลือ : " & dgvallproduct.CurrentRow.Cells("pro_qty").Value.ToString(), "ระบุจำนวนสินค้าที่ต้องการเพิ่ม")
            If Not IsNumeric(tempPromptQTY) Then
                ' InputBox returns an empty string when cancelled or left blank, so that case
                ' exits silently instead of warning that the value is not a number.
                If tempPromptQTY = "" Then Exit Sub
                MsgBox("ค่านี้ไม่ใช่ตัวเลข   ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            Else

                ' The rounded value is checked against the Integer range first, so CInt on the
                ' next line can't overflow; for example "3000000000" is rejected here.
                If Math.Round(CDbl(tempPromptQTY)) > Integer.MaxValue OrElse Math.Round(CDbl(tempPromptQTY)) < Integer.MinValue Then
                    MsgBox("ป้อนข้อมูลสินค้าไม่ถูกต้อง", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                    Exit Sub
                End If
                ' CInt rounds, and the result is stored back as a string: "2.5" becomes "2" (round
                ' half to even) and "0.4" becomes "0", which the zero check then rejects. A
                ' negative amount such as "-3" passes both checks and lowers the stock.
                tempPromptQTY = CInt(tempPromptQTY)
                If tempPromptQTY = "0" Then
                    MsgBox("ป้อนข้อมูลสินค้าไม่ถูกต้อง", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                Else
                    If MsgBox("กลุ่มสินค้า   : " & dgvallproduct.CurrentRow.Cells("grp_name").Value.ToString() & vbNewLine & "ชื่อสินค้า   : " & dgvallproduct.CurrentRow.Cells("pro_name").Value.ToString() & vbNewLine & "จำนวน : " & tempPromptQTY & "", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "โปรดยืนยันการเพิ่มจำนวนสินค้า") = MsgBoxResult.Yes Then
                        Try
                            With Cmd
                                ' The transaction starts before the command is set up and is
                                ' attached to it just before it runs, so the update and the commit
                                ' cover only this one statement.
                                Tr = Conn.BeginTransaction
                                .CommandType = CommandType.Text
                                .CommandText = "update product set pro_qty=pro_qty+? Where pro_code=?"
                                .Connection = Conn
                                .Parameters.Clear()
                                ' The entered amount is added to the stock stored in the
                                ' database, not to the grid's shown quantity. For example, 10
                                ' stored and 5 entered gives 15.
                                .Parameters.AddWithValue("@pro_qty", CType(tempPromptQTY, Double))
                                .Parameters.AddWithValue("@pro_code", dgvallproduct.CurrentRow.Cells("pro_code").Value.ToString())
                                .Transaction = Tr
                                .ExecuteNonQuery()
                                Tr.Commit()
                                bttn_save_pro.Enabled = False
                                bttn_add_pro.Enabled = True
                                ' The labels keep the group, product and amount of the last stock
                                ' addition, read from the current row before allproduct rebinds
                                ' the grid.
                                lbladd_ago1.Text = dgvallproduct.CurrentRow.Cells("grp_name").Value.ToString()
                                lbladd_ago2.Text = dgvallproduct.CurrentRow.Cells("pro_name").Value.ToString()
                                lbladd_ago3.Text = tempPromptQTY
                                ' The reload runs without a search, so after adding stock the grid
                                ' shows every product again.
                                allproduct()
                                Tcode1.Clear()
                                Tcode1.Focus()
                                MsgBox("เพิ่มจำนวนสินค้าเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                            End With
                        Catch ex As Exception
                            ' After a commit the transaction no longer has a connection, so an
                            ' error raised after the commit skips the rollback and only shows the
                            ' message.
                            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
                        End Try
                    End If
                End If

            End If
        Else
            MsgBox("ชื่อผู้ใช้ " & login_name & " ไม่มีสิทธิในการเพิ่มสต๊อกสินค้า", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End If

    End Sub

    Private Sub Bprint_Product_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bprint_Product.Click
        Try

            Dim rptProd As rptProduct
            Dim dsProduct As New dsquasato
            ' With an empty grid there is nothing to print, and no report window is opened.
            If dgvallproduct.RowCount < 1 Then
                Exit Sub
            End If
            If dsProduct.dtProduct.Rows.Count > 0 Then
                dsProduct.dtProduct.Clear()
            End If

            Dim row As DataGridViewRow
            For i As Integer = 0 To dgvallproduct.RowCount - 1
                row = dgvallproduct.Rows(i)
                ' Each grid row is copied from column 1 onward (code, group, name, quantity, unit,
                ' sale price, cost), skipping the date column, together with the total row count,
                ' the user name and the shop name, address and phone from frmMenu.
                If permit_cost = "1" Then
                    dsProduct.dtProduct.Rows.Add(row.Cells(1).Value.ToString(), row.Cells(2).Value.ToString(), row.Cells(3).Value.ToString(), row.Cells(4).Value.ToString(), row.Cells(5).Value.ToString(), row.Cells(6).Value.ToString(), row.Cells(7).Value.ToString(), dgvallproduct.RowCount.ToString(), login_name, frmMenu.Lshop_name.Text, frmMenu.Lshop_address.Text, frmMenu.Lshop_tel.Text)
                Else
                    ' Without cost permission the cost column is sent as 0.0, so the report never
                    ' shows real purchase prices to that user.
                    dsProduct.dtProduct.Rows.Add(row.Cells(1).Value.ToString(), row.Cells(2).Value.ToString(), row.Cells(3).Value.ToString(), row.Cells(4).Value.ToString(), row.Cells(5).Value.ToString(), row.Cells(6).Value.ToString(), 0.0, dgvallproduct.RowCount.ToString(), login_name, frmMenu.Lshop_name.Text, frmMenu.Lshop_address.Text, frmMenu.Lshop_tel.Text)
                End If
            Next
            rptProd = New rptProduct
            rptProd.SetDataSource(dsProduct)
            Dim frmMyRpt As New frmrptProduct
            ' The report is bound to the filled dataset and shown in a new viewer window, so each
            ' print opens its own window.
            frmMyRpt.crvProduct.ReportSource = rptProd
            frmMyRpt.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

    Private Sub CMS_manageproduct_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_manageproduct.Opening
        Try
            ' Column 3 is the product name in allproduct's column order, so the menu items show
            ' which product they will act on; with no rows, the three items are disabled and get
            ' their plain captions back.
            If dgvallproduct.RowCount > 0 Then
                CMS_manage_del.Enabled = True
                CMS_manage_edit.Enabled = True
                CMS_manage_stock.Enabled = True
                CMS_manage_del.Text = "ลบสินค้า: " & dgvallproduct.CurrentRow.Cells(3).Value.ToString()
                CMS_manage_edit.Text = "แก้ไข/คัดลอก: " & dgvallproduct.CurrentRow.Cells(3).Value.ToString()
                CMS_manage_stock.Text = "เพิ่มสต๊อก: " & dgvallproduct.CurrentRow.Cells(3).Value.ToString()
            Else
                CMS_manage_del.Enabled = False
                CMS_manage_edit.Enabled = False
                CMS_manage_stock.Enabled = False
                CMS_manage_del.Text = "ลบสินค้า"
                CMS_manage_edit.Text = "แก้ไข/คัดลอก"
                CMS_manage_stock.Text = "เพิ่มสต๊อก"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub allproduct(Optional ByVal search As Boolean = False)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                Dim strWhere As String = ""
                ' Without search every product is listed; with it, exactly one of the three option
                ' buttons picks the extra condition, and if none is checked no condition is added.
                If search Then
                    If Rcode.Checked = True Then
                        ' The same text fills both placeholders, so "A1" becomes "%A1%" and
                        ' matches a product whose code or whose name contains it.
                        strWhere = "AND (p.pro_code Like ? OR p.pro_name Like ?) "
                        .Parameters.AddWithValue("@pro_code", "%" & Tcode1.Text.Trim & "%")
                        .Parameters.AddWithValue("@pro_name", "%" & Tcode1.Text.Trim & "%")
                    ElseIf Rgrp.Checked = True Then
                        strWhere = "AND p.grp_id=? "
                        .Parameters.AddWithValue("@grp_id", Tgrp_id_pro_search.Text)
                    ElseIf Rqty_src.Checked = True Then
                        ' The comparison operator is taken from the Ccomp text and placed into the
                        ' SQL itself; only the quantity is a parameter. Load sets Ccomp to its
                        ' first entry so an operator is always present.
                        strWhere = "AND p.pro_qty " & Ccomp.Text & " ? "
                        .Parameters.AddWithValue("@pro_qty", Tqty_src.Text.Trim)
                    End If
                End If
                ' The column order here fixes the grid indexes that the header setup below, the
                ' context menu (column 3) and the print routine (columns 1 to 7) depend on.
                .CommandText = "Select " & _
                "p.pro_date,p.pro_code,g.grp_name,p.pro_name,p.pro_qty,p.pro_type,p.pro_price_sale,p.pro_price_cost " & _
                "From product p,groupproduct g " & _
                "where p.grp_id=g.grp_id " & strWhere & _
                "order by p.grp_id,p.pro_code"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim Dt As New DataTable
                    Dt.Clear()
                    Dt.Load(Dr)
                    Dr.Close()
                    With dgvallproduct
                        .DataSource = Dt
                        .Columns(0).HeaderText = "วันที่เพิ่มสินค้า"
                        .Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
                        .Columns(1).HeaderText = "รหัสสินค้า"
                        .Columns(2).HeaderText = "กลุ่มสินค้า"
                        .Columns(3).HeaderText = "รายการสินค้า"
                        .Columns(4).HeaderText = "จำนวน"
                        .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(5).HeaderText = "หน่วยนับ"
                        .Columns(6).HeaderText = "ราคาขาย"
                        .Columns(6).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(7).HeaderText = "ราคาซื้อ"
                        .Columns(7).DefaultCellStyle.Format = "#,##0.00"
                        .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End With
                    ' The count label shows the number of rows shown, or "[0]" when the grid is
                    ' unbound for an empty result.
                    lbl_pro_find.Text = "[" & dgvallproduct.RowCount & "]"
                Else
                    Dr.Close()
                    dgvallproduct.DataSource = Nothing
                    lbl_pro_find.Text = "[0]"
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Sub searchgroup()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select grp_id,grp_name From groupproduct order by grp_id"
                Dr = .ExecuteReader
                ' Unlike the group search, there is no check for rows here, so an empty table
                ' still binds and shows just the headers.
                Dim Dt As New DataTable
                Dt.Load(Dr)
                Dr.Close()
                With dgvgrp
                    .DataSource = Dt
                    .Columns(0).Width = 80
                    .Columns(0).HeaderText = "รหัสกลุ่ม"
                    .Columns(1).HeaderText = "ชื่อกลุ่ม"
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Sub Check_Product_inStock_Inuse()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT grp_id FROM product where grp_id=?"
                .Parameters.AddWithValue("@grp_id", Tgrp_id.Text.Trim)
                Dr = .ExecuteReader()
                ' The flag is True when any product still belongs to the group in Tgrp_id, which
                ' tells the caller whether the group is in use.
                Product_inStock_Inuse = Dr.HasRows
                Dr.Close()
            End With
        Catch ex As Exception
            ' On a query error the group is treated as in use, so an action that depends on it
            ' being unused won't go ahead.
            Product_inStock_Inuse = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Sub Auto_pro_code()
        Dim no_pro As Long
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            ' Only 7-character codes in the all-digit string range are counted, so hand-typed
            ' codes of other lengths don't affect the numbering.
            .CommandText = "select max(pro_code) from product where len(pro_code) = 7 and pro_code between '0000000' and '9999999'"
            If IsDBNull(.ExecuteScalar) Then
                no_pro = 1
            Else
                ' The highest code is read as a number and incremented, so "0000041" gives 42,
                ' which is written back as "0000042"; with no such codes the result is "0000001".
                no_pro = CLng(Val(.ExecuteScalar)) + 1
            End If
            Auto_code = no_pro.ToString("0000000")
        End With
    End Sub

    Private Sub frmallproduct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        With Conn
            ' A connection left open is closed first so the connection string can be set before
            ' reopening.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With
        ' The date is formatted with the dtth culture, giving day, full month name and year.
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name
        ' Selecting the first comparison operator before the first load ensures the quantity
        ' filter has an operator if it is used.
        Ccomp.SelectedIndex = 0
        allproduct()
    End Sub

    Private Sub frmallproduct_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' frmMain sets add_from_sale for a barcode it does not know, then shows this form, which it
        ' may have hidden before.
        If Me.Visible And add_from_sale Then
            ' The flag is cleared before the handler runs, so the product-entry action runs once
            ' per request and not on every later show.
            add_from_sale = False
            TS_main_pro_Click(TS_main_pro, EventArgs.Empty)
        End If
    End Sub

    Private Sub frmallproduct_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form ends the connection that Load opened; the main form is shown again in
        ' its place.
        Conn.Close()
        frmMain.Show()
    End Sub

    Private Sub Bprocess_report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprocess_report.Click
        allproduct(True)
    End Sub

    Private Sub Tcode1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tcode1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Pressing Enter in the search box runs the same filtered search as the process
            ' button.
            allproduct(True)
        End If
    End Sub

    Private Sub Rgrp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rgrp.CheckedChanged
        ' The group picker button is only usable while filtering by group is selected.
        Bselect_grp.Enabled = Rgrp.Checked
    End Sub

    Private Sub bttnexitgrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnexitgrp.Click
        pproductgroup.Visible = False
    End Sub

    Private Sub grp_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp_add.Click
        ' Flaggroup set to False marks this as a new group rather than an edit; only save stays
        ' enabled until it finishes.
        Flaggroup = False
        grp_add.Enabled = False
        grp_del.Enabled = False
        grp_edit.Enabled = False
        grp_save.Enabled = True
        Tgrp_name.Enabled = True
        Tgrp_name.Clear()
        Tgrp_id.Clear()
        Tgrp_name.Focus()

        Dim obj As Object
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "SELECT MAX(grp_id) FROM groupproduct"
            obj = .ExecuteScalar()
            If IsDBNull(obj) Then
                Tgrp_id.Text = "001"
            Else
                ' The next id is the highest stored id plus one, padded to three digits, so 7
                ' gives "008"; an empty table gives "001".
                Tgrp_id.Text = (CInt(obj) + 1).ToString("000")
            End If
        End With
    End Sub

    Function CheckNumberChar(ByVal key_ascii As Integer) As Boolean
        ' Digits, upper- and lower-case ASCII letters and Backspace (8) return False, meaning the
        ' key is allowed; any other key returns True.
        If (key_ascii >= 48 AndAlso key_ascii <= 57) OrElse (key_ascii >= 65 AndAlso key_ascii <= 90) OrElse (key_ascii >= 97 AndAlso key_ascii <= 122) OrElse key_ascii = 8 Then
            Return False
        End If
        Return True
    End Function

    Function CheckDigitOnly2(ByVal key_ascii As Integer) As Boolean
        ' Digits, Backspace (8) and Enter (13) return False so they are kept; letting Enter
        ' through allows the caller to react to it.
        If (key_ascii >= 48 AndAlso key_ascii <= 57) OrElse key_ascii = 8 OrElse key_ascii = 13 Then
            Return False
        End If
        Return True
    End Function

End Class
