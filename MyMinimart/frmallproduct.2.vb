' Maintains product groups and products in the database from a single form, through Click handlers
' that switch buttons and panels between browse and edit states. Two flags set the mode: Flaggroup
' picks insert or update for groups, and Flagpro does the same for products. Every command reuses
' the shared Cmd on Conn, clearing its parameters before adding new ones. Each write runs in its
' own Tr transaction, which is committed before the grid is reloaded through searchgroup or
' allproduct. Readers are loaded into a DataTable and closed before the next command on the
' connection.
Partial Public Class frmallproduct
    Inherits System.Windows.Forms.Form

    Private Sub grp_del_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp_del.Click
        ' The in-use check runs first and reports its result through Product_inStock_Inuse; while
        ' that is True no delete is attempted and a warning names the group.
        Check_Product_inStock_Inuse()
        If Product_inStock_Inuse = False Then
            If Tgrp_id.Text <> "" And Tgrp_name.Text <> "" Then
                ' Adding MsgBoxStyle.Critical to Question only changes the icon; the delete runs
                ' only when the user answers Yes.
                If MsgBox("คุณต้องการลบข้อมูลกลุ่มสินค้า : " & Tgrp_name.Text & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                    Try
                        With Cmd
                            ' The transaction starts before the command is set up, so a failure
                            ' anywhere in the block can still be rolled back.
                            Tr = Conn.BeginTransaction
                            .CommandType = CommandType.Text
                            .CommandText = "delete from groupproduct where grp_id = ?"
                            .Connection = Conn
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@grp_id", Tgrp_id.Text)
                            .Transaction = Tr
                            .ExecuteNonQuery()
                            Tr.Commit()

                            ' The group grid is reloaded only after the commit, so it shows the
                            ' row already removed.
                            Call searchgroup()

                            MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                        End With
                    Catch ex As Exception
                        ' Once a transaction is committed or rolled back, its Connection is
                        ' Nothing, so this guard skips Rollback when the failure came after the
                        ' commit, for example inside searchgroup.
                        If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                        MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
                    End Try
                End If
            Else
                MsgBox("กรุณาเลือกกลุ่มสินค้าที่ต้องการลบ", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            End If
        Else
            MsgBox("มีข้อมูลกลุ่มสินค้า : " & Tgrp_name.Text & " กำลังใช้งานอยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
        End If
    End Sub

    ''' <summary>
    ''' Starts editing the selected group: Flaggroup True makes the next save an UPDATE. Only the
    ''' name is editable because the id is the WHERE key.
    ''' </summary>
    Private Sub grp_edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp_edit.Click
        If Tgrp_id.Text <> "" And Tgrp_name.Text <> "" Then
            Flaggroup = True
            Tgrp_name.Enabled = True
            Tgrp_name.Focus()
            grp_add.Enabled = False
            grp_del.Enabled = False
            grp_edit.Enabled = False
            grp_save.Enabled = True
        Else
            MsgBox("กรุณาเลือกกลุ่มสินค้าที่ต้องการแก้ไข", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End If
    End Sub

    ''' <summary>
    ''' Saves the group in the text boxes, as an insert or an update depending on Flaggroup. On
    ''' success the form goes back to the browse button state.
    ''' </summary>
    Private Sub grp_save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp_save.Click
        Dim i As Integer
        If (Tgrp_id.Text.Length > 0 And Tgrp_name.Text.Length > 0) Then
            ' The duplicate-name check applies only to new groups. An update keeps its id and may
            ' keep its name.
            If Flaggroup = False Then
                'ตรวจสอบชื่อกลุ่ม
                For i = 0 To dgvgrp.RowCount - 1
                    ' The comparison uses grid column 1, trimmed and lower-cased, so a typed
                    ' "Drinks " matches an existing "drinks" and the insert is refused.
                    If dgvgrp.Rows(i).Cells(1).Value.ToString.ToLower.Trim = Tgrp_name.Text.ToLower.Trim Then
                        MsgBox("มีกลุ่มสินค้านี้แล้ว", MsgBoxStyle.Exclamation, "แจ้งเตือน")
                        Exit Sub
                    End If
                Next
            Else
                'Modify
            End If
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' Parameters bind to the ? placeholders by position, so the insert binds id
                    ' then name, while the update binds name then id to match SET and then WHERE.
                    If Flaggroup = False Then
                        .CommandText = "INSERT INTO groupproduct(grp_id,grp_name)VALUES(?,?)"
                    Else
                        .CommandText = "UPDATE groupproduct SET grp_name = ? WHERE grp_id = ?"
                    End If
                    .Connection = Conn
                    .Parameters.Clear()
                    If Flaggroup = False Then
                        .Parameters.AddWithValue("@grp_id", Tgrp_id.Text.Trim)
                        .Parameters.AddWithValue("@grp_name", Tgrp_name.Text.Trim)
                    Else
                        .Parameters.AddWithValue("@grp_name", Tgrp_name.Text.Trim)
                        .Parameters.AddWithValue("@grp_id", Tgrp_id.Text.Trim)
                    End If
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()

                    ' The id box is cleared before the grid reloads. The reload can change the
                    ' selection, and gridselectedchange then refills both boxes from the new
                    ' current row.
                    Tgrp_id.Clear()
                    Call searchgroup()

                    Tgrp_name.Enabled = False
                    grp_add.Enabled = True
                    grp_del.Enabled = True
                    grp_edit.Enabled = True
                    grp_save.Enabled = False
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
            End Try
        Else
            MsgBox("ป้อนข้อมูลไม่ครบ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End If
    End Sub

    ''' <summary>
    ''' Returns the group panel to browse state without touching the database.
    ''' </summary>
    Private Sub grp_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp_cancel.Click
        Tgrp_id.Clear()
        Tgrp_name.Clear()
        Tgrp_name.Enabled = False
        grp_add.Enabled = True
        grp_del.Enabled = True
        grp_edit.Enabled = True
        grp_save.Enabled = False
    End Sub

    ''' <summary>
    ''' Closes the product panel and resets Flaggroup. Flagpro is not changed here.
    ''' </summary>
    Private Sub bttnexit_pro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnexit_pro.Click
        pproduct.Visible = False
        bttn_save_pro.Enabled = False
        Flaggroup = False
    End Sub

    ''' <summary>
    ''' Adds product parameters to Cmd in the positional order of the ? placeholders. For insert,
    ''' pro_code is second, after pro_date, matching the column list. For update, pro_code goes last
    ''' because it fills the WHERE clause after the seven SET values.
    ''' </summary>
    Private Sub add_product_parameters(ByVal forinsert As Boolean)
        With Cmd.Parameters
            ' The date is stored as today's date converted to a string with the current culture's
            ' format, not as a date value.
            .AddWithValue("@pro_date", CStr(Date.Today))
            If forinsert Then
                .AddWithValue("@pro_code", Tcode.Text.Trim)
            End If
            .AddWithValue("@grp_id", Tgrp_id_pro.Text.Trim)
            .AddWithValue("@pro_name", Tname.Text.Trim)
            .AddWithValue("@pro_qty", Tqty.Text.Trim)
            .AddWithValue("@pro_type", Ttype.Text.Trim)
            .AddWithValue("@pro_price_sale", Tprice_sale.Text.Trim)
            .AddWithValue("@pro_price_cost", Tprice_cost.Text.Trim)
            ' When forinsert is False, the parameters are pro_date, grp_id, pro_name, pro_qty,
            ' pro_type, pro_price_sale, pro_price_cost and then pro_code, which is eight values
            ' for the eight ? marks in the update.
            If Not forinsert Then
                .AddWithValue("@pro_code", Tcode.Text.Trim)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Saves the product panel. Flagpro False inserts a new product and Flagpro True updates the
    ''' one loaded by CMS_manage_edit. All seven fields must be non-empty before anything is
    ''' written.
    ''' </summary>
    Private Sub bttn_save_pro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttn_save_pro.Click
        If Flagpro = False Then
            Try
                ' Plain And evaluates every length test. Only emptiness is checked here;
                ' quantities and prices are sent as text and any conversion happens in the
                ' database.
                If (Tgrp_id_pro.Text.Length > 0 And Tcode.Text.Length > 0 And Tname.Text.Length > 0 And Ttype.Text.Length > 0 And Tqty.Text.Length > 0 And Tprice_sale.Text.Length > 0 And Tprice_cost.Text.Length > 0) Then

                    Dim xinsert As String
                    Dim xupdate As String
                    ' With auto numbering off, a typed code must be longer than six characters, so
                    ' "123456" is refused and "1234567" is accepted.
                    If CautoNO.Checked = False Then
                        'Check length
                        If Tcode.Text.Length > 6 Then
                            xinsert = "insert into product(pro_date,pro_code,grp_id,pro_name,pro_qty,pro_type,pro_price_sale,pro_price_cost)VALUES(?,?,?,?,?,?,?,?)"

                            ' The update sets every column except pro_code, which becomes the key
                            ' in the WHERE clause.
                            xupdate = "update product set pro_date=?,"
                            xupdate = xupdate & "grp_id=?,"
                            xupdate = xupdate & "pro_name=?,"
                            xupdate = xupdate & "pro_qty=?,"
                            xupdate = xupdate & "pro_type=?,"
                            xupdate = xupdate & "pro_price_sale=?,"
                            xupdate = xupdate & "pro_price_cost=?" & _
                                      " Where pro_code=?"

                            Try
                                With Cmd
                                    Tr = Conn.BeginTransaction
                                    .CommandType = CommandType.Text
                                    If Flagpro = False Then
                                        .CommandText = xinsert
                                    Else
                                        .CommandText = xupdate
                                    End If
                                    .Connection = Conn
                                    .Parameters.Clear()
                                    ' Passing Flagpro = False sends True when inserting, so the
                                    ' parameter order matches the command text chosen just above.
                                    Call add_product_parameters(Flagpro = False)
                                    .Transaction = Tr
                                    .ExecuteNonQuery()
                                    Tr.Commit()

                                    ' The product list is refreshed after the commit. Flagpro is
                                    ' then reset so the next save defaults to inserting.
                                    Call allproduct()
                                    Flagpro = False

                                    bttn_save_pro.Enabled = False
                                    bttn_add_pro.Enabled = True

                                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                                End With
                            Catch ex As Exception
                                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                                MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
                            End Try
                        Else
                            MsgBox("รหัสสินค้าที่สร้างโดยผู้ใช้ ต้องมีความยาวไม่ต่ำกว่า 7 หลัก", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                        End If
                    Else
                        ' With auto numbering on, the length rule is skipped and the code in Tcode
                        ' is saved as it is.
                        xinsert = "insert into product(pro_date,pro_code,grp_id,pro_name,pro_qty,pro_type,pro_price_sale,pro_price_cost)VALUES(?,?,?,?,?,?,?,?)"

                        xupdate = "update product set pro_date=?,"
                        xupdate = xupdate & "grp_id=?,"
                        xupdate = xupdate & "pro_name=?,"
                        xupdate = xupdate & "pro_qty=?,"
                        xupdate = xupdate & "pro_type=?,"
                        xupdate = xupdate & "pro_price_sale=?,"
                        xupdate = xupdate & "pro_price_cost=?" & _
                                  " Where pro_code=?"

                        Try
                            With Cmd
                                Tr = Conn.BeginTransaction
                                .CommandType = CommandType.Text
                                If Flagpro = False Then
                                    .CommandText = xinsert
                                Else
                                    .CommandText = xupdate
                                End If
                                .Connection = Conn
                                .Parameters.Clear()
                                Call add_product_parameters(Flagpro = False)
                                .Transaction = Tr
                                .ExecuteNonQuery()
                                Tr.Commit()

                                Call allproduct()
                                Flagpro = False

                                bttn_save_pro.Enabled = False
                                bttn_add_pro.Enabled = True

                                MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                            End With
                        Catch ex As Exception
                            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
                        End Try
                    End If
                Else
                    MsgBox("ป้อนข้อมูลสินค้าไม่ถูกต้อง", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                End If
            Catch ex As Exception
                ' The outer handler reports anything thrown outside the inner transaction block,
                ' showing both Err.Number and the exception text.
                MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
            End Try
        Else
            ' In update mode the code box is locked, because pro_code identifies the row being
            ' updated.
            Tcode.Enabled = False
            Try
                ' The update path uses the same seven non-empty checks as insert, with no
                ' code-length rule.
                If (Tgrp_id_pro.Text.Length > 0 And Tcode.Text.Length > 0 And Tname.Text.Length > 0 And Ttype.Text.Length > 0 And Tqty.Text.Length > 0 And Tprice_sale.Text.Length > 0 And Tprice_cost.Text.Length > 0) Then

                    Dim xinsert As String
                    Dim xupdate As String
                    xinsert = "insert into product(pro_date,pro_code,grp_id,pro_name,pro_qty,pro_type,pro_price_sale,pro_price_cost)VALUES(?,?,?,?,?,?,?,?)"

                    xupdate = "update product set pro_date=?,"
                    xupdate = xupdate & "grp_id=?,"
                    xupdate = xupdate & "pro_name=?,"
                    xupdate = xupdate & "pro_qty=?,"
                    xupdate = xupdate & "pro_type=?,"
                    xupdate = xupdate & "pro_price_sale=?,"
                    xupdate = xupdate & "pro_price_cost=?" & _
                              " Where pro_code=?"

                    Try
                        With Cmd
                            Tr = Conn.BeginTransaction
                            .CommandType = CommandType.Text
                            If Flagpro = False Then
                                .CommandText = xinsert
                            Else
                                .CommandText = xupdate
                            End If
                            .Connection = Conn
                            .Parameters.Clear()
                            Call add_product_parameters(Flagpro = False)
                            .Transaction = Tr
                            .ExecuteNonQuery()
                            Tr.Commit()

                            Call allproduct()
                            Flagpro = False

                            bttn_save_pro.Enabled = False
                            bttn_add_pro.Enabled = True

                            MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                        End With
                    Catch ex As Exception
                        If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
                    End Try
                Else
                    MsgBox("ป้อนข้อมูลสินค้าไม่ถูกต้อง", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
                End If
            Catch ex As Exception
                MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the product currently in the panel as the base for a new one: the other fields are
    ''' kept, only the code is cleared, and Flagpro False makes the save an insert.
    ''' </summary>
    Private Sub Bpro_copy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bpro_copy.Click
        Flagpro = False
        Bpro_copy.Enabled = True
        bttn_add_pro.Enabled = True
        bttn_save_pro.Enabled = True

        enable_txt_addpro()

        ' Turning auto numbering off routes the save through the minimum-length check, so the new
        ' code must be typed with at least seven characters.
        CautoNO.Checked = False
        Tcode.Clear()
        Tcode.Focus()
    End Sub

    ''' <summary>
    ''' Opens the product panel in update mode for the product in the selected grid row and fills
    ''' the fields from the database.
    ''' </summary>
    Private Sub CMS_manage_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_manage_edit.Click
        Flagpro = True
        pproduct.Visible = True
        bttn_save_pro.Enabled = True

        enable_txt_addpro()
        bttn_add_pro.Enabled = False
        Tcode.Enabled = False

        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select pro_date,pro_code,grp_id,pro_name,pro_type,pro_qty,pro_price_sale,pro_price_cost From product" & _
                               " where pro_code=?"
                ' Column 1 of dgvallproduct holds the product code used as the lookup key. If no
                ' row is current, this throws and the catch block restores the non-edit state.
                .Parameters.AddWithValue("@pro_code", dgvallproduct.CurrentRow.Cells(1).Value.ToString)
                Dr = .ExecuteReader

                If Dr.HasRows Then
                    Dim dtpro As New DataTable
                    dtpro.Clear()
                    dtpro.Load(Dr)
                    ' The reader is closed right after loading, so the shared connection is free
                    ' for the next command.
                    Dr.Close()

                    Tcode.Text = dtpro.Rows(0).Item("pro_code").ToString
                    Tgrp_id_pro.Text = dtpro.Rows(0).Item("grp_id").ToString
                    ' The group name is taken from grid column 2 because the SELECT returns only
                    ' grp_id from the product table.
                    Tgrp_name_pro.Text = dgvallproduct.CurrentRow.Cells(2).Value.ToString
                    Tname.Text = dtpro.Rows(0).Item("pro_name").ToString
                    Tqty.Text = dtpro.Rows(0).Item("pro_qty").ToString
                    Ttype.Text = dtpro.Rows(0).Item("pro_type").ToString
                    Tprice_sale.Text = dtpro.Rows(0).Item("pro_price_sale").ToString
                    Tprice_cost.Text = dtpro.Rows(0).Item("pro_price_cost").ToString

                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            ' The reader may still be open if loading failed, so it is closed before the panel is
            ' reset to its non-edit state.
            If Dr IsNot Nothing AndAlso Not Dr.IsClosed Then Dr.Close()
            Flagpro = False
            pproduct.Visible = False
            bttn_save_pro.Enabled = False
            bttn_add_pro.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the group maintenance panel without a permission check, hides the group picker and
    ''' locks the name box until Edit is pressed.
    ''' </summary>
    Private Sub openpgroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles openpgroup.Click
        pproductgroup.Visible = True
        searchgroup()

        Pshowgroup.Visible = False
        Tgrp_name.Enabled = False
    End Sub

    Private Sub dgvgrp_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvgrp.CellClick
        gridselectedchange()
    End Sub

    Private Sub dgvgrp_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvgrp.SelectionChanged
        gridselectedchange()
    End Sub

    ''' <summary>
    ''' Shared by CellClick and SelectionChanged. It resets the group buttons to browse state and
    ''' copies the current row's grp_id and grp_name into the text boxes.
    ''' </summary>
    Public Sub gridselectedchange()
        Tgrp_name.Enabled = False
        grp_save.Enabled = False
        grp_add.Enabled = True
        grp_del.Enabled = True
        grp_edit.Enabled = True

        ' Any exception is ignored, for example when CurrentRow is Nothing while the grid is being
        ' rebound; the text boxes then keep their previous values.
        Try
            With dgvgrp
                If .RowCount > 0 Then

                    Tgrp_id.Text = .CurrentRow.Cells("grp_id").Value.ToString
                    Tgrp_name.Text = .CurrentRow.Cells("grp_name").Value.ToString
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens group maintenance only when permit_product is the string "1". Any other value shows a
    ''' message naming login_name.
    ''' </summary>
    Private Sub TS_main_progroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TS_main_progroup.Click
        If permit_product = "1" Then
            pproductgroup.Visible = True
            searchgroup()
            Tgrp_name.Enabled = False
            grp_save.Enabled = False
        Else
            MsgBox("ชื่อผู้ใช้ " & login_name & " ไม่มีสิทธิในการเพิ่มกลุ่มสินค้า", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End If
    End Sub

    ''' <summary>
    ''' Opens the product panel with empty, disabled fields, under the same permit_product rule. The
    ''' user must press Add before typing.
    ''' </summary>
    Private Sub TS_main_pro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TS_main_pro.Click
        If permit_product = "1" Then
            pproduct.Visible = True
            bttn_add_pro.Enabled = True
            clear_txt_addpro()
            disable_txt_addpro()
        Else
            MsgBox("ชื่อผู้ใช้ " & login_name & " ไม่มีสิทธิในการเพิ่มรายการสินค้า", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End If
    End Sub


    ''' <summary>
    ''' Double-clicking a row in the picker copies its id and name into the product panel and closes
    ''' the picker. Column 0 is the id and column 1 is the name, as set in showgroupproduct.
    ''' </summary>
    Private Sub dgvgrppro_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvgrppro.CellDoubleClick
        If dgvgrppro.RowCount > 0 Then
            Tgrp_id_pro.Text = dgvgrppro.CurrentRow.Cells(0).Value.ToString
            Tgrp_name_pro.Text = dgvgrppro.CurrentRow.Cells(1).Value.ToString
            Pshowgroup.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the group picker on top of the other controls. The empty keyword becomes the pattern
    ''' "%%", which lists every group with a non-null name.
    ''' </summary>
    Private Sub Bshowgrp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bshowgrp.Click
        Pshowgroup.Visible = True
        Pshowgroup.BringToFront()
        Tsearchgrp.Clear()
        Call showgroupproduct(Tsearchgrp.Text)
    End Sub

    ''' <summary>
    ''' Fills the picker grid with groups whose name contains keywordgroup. When nothing matches,
    ''' the grid is unbound so no stale rows remain.
    ''' </summary>
    Public Sub showgroupproduct(ByVal keywordgroup As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From groupproduct where grp_name Like ?"
                ' The keyword is wrapped in % for a contains match, so "dr" becomes "%dr%".
                .Parameters.AddWithValue("@grp_name", "%" & keywordgroup & "%")
                Dr = .ExecuteReader

                If Dr.HasRows Then
                    Dim dtgrppro As New DataTable
                    dtgrppro.Clear()
                    dtgrppro.Load(Dr)
                    Dr.Close()

                    With dgvgrppro
                        .DataSource = dtgrppro
                        ' Select * is relied on to return grp_id first and grp_name second,
                        ' because the headers and the double-click handler use column positions.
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
            MsgBox("หมายเลขผิดพลาด (" & Err.Number & "); " & ex.Message & "การค้นหาข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Each key release runs a new query, so the picker filters as the user types.
    ''' </summary>
    Private Sub Tsearchgrp_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tsearchgrp.KeyUp
        Call showgroupproduct(Tsearchgrp.Text)
    End Sub

    Private Sub bttnexit_grp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttnexit_grp.Click
        Pshowgroup.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the selected product after confirmation. The message shows its code from column 1
    ''' and its name from column 3.
    ''' </summary>
    Private Sub CMS_manage_del_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMS_manage_del.Click
        If dgvallproduct.Rows.Count > 0 AndAlso dgvallproduct.CurrentRow IsNot Nothing Then
            If MsgBox("คุณต้องการลบสินค้ารหัส # " & dgvallproduct.CurrentRow.Cells(1).Value.ToString & " : " & dgvallproduct.CurrentRow.Cells(3).Value.ToString & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                Try
                    With Cmd
                        Tr = Conn.BeginTransaction
                        .CommandType = CommandType.Text
                        ' The product is removed by its code alone; no check for other use is made
                        ' first.
                        .CommandText = "delete from product where pro_code = ?"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@pro_code", dgvallproduct.CurrentRow.Cells(1).Value.ToString)
                        .Transaction = Tr
                        .ExecuteNonQuery()
                        Tr.Commit()

                        Call allproduct()

                        MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                    End With
                Catch ex As Exception
                    If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                    MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prepares the panel for a new product. Flagpro False makes the next save an insert.
    ''' </summary>
    Private Sub bttn_add_pro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttn_add_pro.Click
        bttn_add_pro.Enabled = False
        bttn_save_pro.Enabled = True
        enable_txt_addpro()
        clear_txt_addpro()
        Flagpro = False

        Tcode.Focus()
    End Sub

    ''' <summary>
    ''' Filters keys typed into the product code box; setting e.Handled to True stops the key from
    ''' being entered.
    ''' </summary>
    Private Sub Tcode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tcode.KeyPress
        e.Handled = CheckNumberChar(Asc(e.KeyChar))
        ' Enter moves focus to the name box, so codes can be typed or scanned in one after
        ' another.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Tname.Focus()
        End If
    End Sub
End Class
