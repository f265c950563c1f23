' Manages three small lookup tables (groupcus, datamanager and brand) through an OLE DB
' connection, plus a pop-up search over groupcus. Each table follows one cycle: selecting a grid
' row copies its id and name into text boxes, Add or Edit switch the buttons into edit mode and
' set or clear a flag, Save inserts or updates inside a transaction depending on that flag and
' reloads the grid, and Cancel returns to browse mode. Delete first asks the fix table whether any
' row refers to the id and only deletes when none does. All database work reuses the shared Cmd,
' Conn, Tr and Dr objects, so every routine clears the parameters and resets command type, text
' and connection before running.
Imports System.Data.OleDb
Partial Public Class frmFix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Requires both id and name after trimming; Flag_grp_pro picks insert (False) or update
    ''' (True), and the same two parameters serve either statement.
    ''' </summary>
    Private Sub Bsave_pro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsave_pro.Click
        If Tgrp_id.Text.Trim.Length > 0 And Tgrp_name.Text.Trim.Length > 0 Then
            Try
                With Cmd
                    ' The command is enlisted through its Transaction property below, because OLE
                    ' DB refuses to run a command on a connection with a pending local transaction
                    ' unless the command belongs to it.
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    If Flag_grp_pro = False Then     ' บันทึกกรณีเพิ่มข้อมูล
                        ' OLE DB parameters are positional "?" markers and the names passed to
                        ' AddWithValue are ignored, so both statements list the name before the id
                        ' to match the order of the two AddWithValue calls.
                        .CommandText = "insert into groupcus(grp_name,grp_id)values(?,?)"
                    Else
                        '  บันทึกกรณีแก้ไขข้อมูล
                        .CommandText = "update groupcus set grp_name=? where grp_id=?"
                    End If
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@name", Tgrp_name.Text.Trim)
                    .Parameters.AddWithValue("@id", Tgrp_id.Text.Trim)
                    .Transaction = Tr
                    .ExecuteNonQuery()      ' สั่งคำสั่งทำงาน
                    Tr.Commit()
                    ' Reloads the group grid with the current search text so the new or renamed
                    ' row shows at once.
                    Call showgroupcus(Tsearchgrp.Text)
                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End With

            Catch ex As Exception
                ' After Commit the transaction's Connection becomes Nothing, so an error raised
                ' after the commit (during the reload or the message) skips the rollback. The same
                ' holds when BeginTransaction itself fails and Tr still holds an earlier, finished
                ' transaction.
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
            End Try
        Else
            MsgBox("คุณป้อนข้อมูลหลักไม่ครบ", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
        End If
        ' Runs on every path, so a failed or incomplete save also leaves edit mode and clears the
        ' flag; the typed values stay in the boxes.
        Flag_grp_pro = False
        Badd_pro.Enabled = True
        Bdel_pro.Enabled = True
        Bedit_pro.Enabled = True
        Bsave_pro.Enabled = False
        Tgrp_name.Enabled = False
    End Sub

    ''' <summary>
    ''' Only the name box is enabled; the id stays as copied from the selected row and becomes the
    ''' key of the update. Add, Delete and Edit are disabled, so the flag stays True until Save or
    ''' Cancel.
    ''' </summary>
    Private Sub Bedit_pro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bedit_pro.Click
        Flag_grp_pro = True
        Badd_pro.Enabled = False
        Bdel_pro.Enabled = False
        Bedit_pro.Enabled = False
        Bsave_pro.Enabled = True
        Tgrp_name.Enabled = True
    End Sub

    ''' <summary>
    ''' Cell 0 holds the id and cell 1 the name. If CurrentRow or a cell value is Nothing, ToString
    ''' throws, the empty Catch absorbs it and the boxes keep their previous values.
    ''' </summary>
    Private Sub dgvgrppro_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvgrppro.SelectionChanged
        Try
            With dgvgrppro        ' แสดงข้อมูลรหัสสินค้าและชื่อสินค้า เมื่อมีการเลือกแถวของสินค้า
                If .RowCount > 0 Then
                    Tgrp_id.Text = .CurrentRow.Cells(0).Value.ToString
                    Tgrp_name.Text = .CurrentRow.Cells(1).Value.ToString
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns to browse mode and empties both boxes so no stale id is left for a later save or
    ''' delete.
    ''' </summary>
    Private Sub Bcancel_pro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcancel_pro.Click
        Flag_grp_pro = False
        Badd_pro.Enabled = True
        Bdel_pro.Enabled = True
        Bedit_pro.Enabled = True
        Bsave_pro.Enabled = False
        Tgrp_name.Enabled = False
        Tgrp_id.Clear()
        Tgrp_name.Clear()

    End Sub

    ''' <summary>
    ''' Sets Product_Inuse to True when at least one fix row has Tpro equal to the trimmed Tgrp_id,
    ''' and False when none does. Any error also gives True, so the delete handler refuses to delete
    ''' when the check cannot run.
    ''' </summary>
    Sub Check_Product_Inuse()

        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT Tpro FROM fix where Tpro=?"
                .Parameters.AddWithValue("@id", Tgrp_id.Text.Trim)
                ' Dr is shared, so it is closed on both branches before the command and connection
                ' run their next statement.
                Dr = .ExecuteReader()

                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    ' Loading the table reads the rows through; only their presence decides the
                    ' flag.
                    dt.Load(Dr)
                    Dr.Close()
                    Product_Inuse = True

                Else
                    Product_Inuse = False
                    Dr.Close()
                End If
            End With
        Catch EX As Exception
            Product_Inuse = True
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected group only when the in-use check passes and the user confirms; the
    ''' check and the delete both use Tgrp_id as it stands when the button is pressed.
    ''' </summary>
    Private Sub Bdel_pro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bdel_pro.Click

        Call Check_Product_Inuse()
        If Product_Inuse = False Then

            ' MsgBoxStyle values are bit flags added together: Yes/No buttons with both the
            ' question and critical icon bits set.
            If MsgBox("คุณต้องการลบข้อมูลสินค้า : " & Tgrp_name.Text & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                Try

                    With Cmd
                        Tr = Conn.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "delete from groupcus where grp_id =?"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@id", Tgrp_id.Text.Trim)
                        .Transaction = Tr
                        .ExecuteNonQuery()      ' สั่งคำสั่งทำงาน
                        Tr.Commit()
                        Call showgroupcus(Tsearchgrp.Text)
                        MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                    End With

                Catch ex As Exception
                    If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                    ' Inside a Catch, Err.Number is filled from the caught exception, so the
                    ' number and the message describe the same failure.
                    MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
                End Try
            Else
                Exit Sub
            End If

        Else
            MsgBox("มีข้อมูลประเภทสินค้า : " & Tgrp_name.Text & " กำลังใช้งานอยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
            Exit Sub

        End If


    End Sub

    ''' <summary>
    ''' Prepares a new record: clears the boxes, enables only the name, and proposes the next id.
    ''' Flag_data_man is already False here, because Add is disabled for as long as Edit holds it
    ''' True.
    ''' </summary>
    Private Sub Badd_data_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd_data.Click

        Badd_data.Enabled = False
        Bdel_data.Enabled = False
        Bedit_data.Enabled = False
        Bsave_data.Enabled = True
        Tdm_name.Enabled = True
        Tdm_name.Clear()
        Tdm_id.Clear()
        Tdm_name.Focus()

        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            ' MAX returns DBNull on an empty table, giving "001"; otherwise, for example, a
            ' maximum of 7 gives 7 + 1 = 8, formatted "008". ExecuteScalar runs twice, once for
            ' the test and again for the value.
            .CommandText = "SELECT MAX(dm_id) FROM datamanager"
            If IsDBNull(.ExecuteScalar) Then
                Tdm_id.Text = "001"
            Else
                Tdm_id.Text = (CInt(.ExecuteScalar) + 1).ToString("000")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same rule as the product check, comparing fix.Tmanage with the trimmed Tdm_id: any matching
    ''' row or any error sets Dataman_Inuse True and blocks the delete.
    ''' </summary>
    Sub Check_Dataman_Inuse()

        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT Tmanage FROM fix where Tmanage=?"
                .Parameters.AddWithValue("@id", Tdm_id.Text.Trim)
                Dr = .ExecuteReader()

                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    Dataman_Inuse = True

                Else
                    Dataman_Inuse = False
                    Dr.Close()
                End If
            End With
        Catch EX As Exception
            Dataman_Inuse = True
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected datamanager row after the in-use check and confirmation, then reloads
    ''' that grid using the Tdataman filter text.
    ''' </summary>
    Private Sub Bdel_data_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bdel_data.Click

        Call Check_Dataman_Inuse()
        If Dataman_Inuse = False Then

            If MsgBox("คุณต้องการลบข้อมูลการจัดการข้อมูลในเครื่อง : " & Tdm_name.Text & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                Try

                    With Cmd
                        Tr = Conn.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "delete from datamanager where dm_id =?"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@id", Tdm_id.Text.Trim)
                        .Transaction = Tr
                        .ExecuteNonQuery()      ' สั่งคำสั่งทำงาน
                        Tr.Commit()
                        Call show_data_man(Tdataman.Text)
                        MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                    End With

                Catch ex As Exception
                    If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                    MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")

                End Try
            Else
                Exit Sub
            End If

        Else
            MsgBox("มีข้อมูลการจัดการข้อมูลในเครื่อง : " & Tdm_name.Text & " กำลังใช้งานอยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
            Exit Sub

        End If


    End Sub

    ''' <summary>
    ''' Enters edit mode for the selected datamanager row; Save then runs an update keyed on the
    ''' unchanged Tdm_id.
    ''' </summary>
    Private Sub Bedit_data_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bedit_data.Click
        Flag_data_man = True
        Badd_data.Enabled = False
        Bdel_data.Enabled = False
        Bedit_data.Enabled = False
        Bsave_data.Enabled = True
        Tdm_name.Enabled = True
    End Sub

    ''' <summary>
    ''' Same cycle as the group save, on datamanager: insert when Flag_data_man is False, update of
    ''' dm_name when it is True, always name then id as positional parameters.
    ''' </summary>
    Private Sub Bsave_data_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsave_data.Click
        If Tdm_id.Text.Trim.Length > 0 And Tdm_name.Text.Trim.Length > 0 Then
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    If Flag_data_man = False Then     ' บันทึกกรณีเพิ่มข้อมูล
                        .CommandText = "insert into datamanager(dm_name,dm_id)values(?,?)"
                    Else
                        '  บันทึกกรณีแก้ไขข้อมูล
                        .CommandText = "update datamanager set dm_name=? where dm_id=?"
                    End If
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@name", Tdm_name.Text.Trim)
                    .Parameters.AddWithValue("@id", Tdm_id.Text.Trim)
                    .Transaction = Tr
                    .ExecuteNonQuery()      ' สั่งคำสั่งทำงาน
                    Tr.Commit()
                    Call show_data_man(Tdataman.Text)
                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End With

            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
            End Try
        Else
            MsgBox("คุณป้อนข้อมูลหลักไม่ครบ", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
        End If
        ' Resets to browse mode whatever the outcome, including the incomplete-input case.
        Flag_data_man = False
        Badd_data.Enabled = True
        Bdel_data.Enabled = True
        Bedit_data.Enabled = True
        Bsave_data.Enabled = False
        Tdm_name.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns to browse mode and empties both boxes so Delete or Save cannot act on a leftover id.
    ''' </summary>
    Private Sub Bcancel_data_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcancel_data.Click
        Flag_data_man = False
        Badd_data.Enabled = True
        Bdel_data.Enabled = True
        Bedit_data.Enabled = True
        Bsave_data.Enabled = False
        Tdm_name.Enabled = False
        Tdm_id.Clear()
        Tdm_name.Clear()
    End Sub

    ''' <summary>
    ''' Cell 0 goes to the id box and cell 1 to the name box; errors from a missing row or an empty
    ''' cell are absorbed, leaving the boxes unchanged.
    ''' </summary>
    Private Sub dgvdataman_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvdataman.SelectionChanged
        Try
            With dgvdataman
                If .RowCount > 0 Then
                    Tdm_id.Text = .CurrentRow.Cells(0).Value.ToString
                    Tdm_name.Text = .CurrentRow.Cells(1).Value.ToString
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the keyword in % on both sides, so "ab" becomes "%ab%" and matches any brand name
    ''' containing ab, and an empty keyword matches every non-null name. With no rows the grid is
    ''' unbound and cleared; any error is absorbed and the grid keeps its previous contents.
    ''' </summary>
    Sub show_brand(ByVal keyword As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                .CommandText = "Select * From brand where brand_name Like ?"
                .Parameters.AddWithValue("@keyword", "%" & keyword & "%")
                Dr = .ExecuteReader()
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()

                    With dgvbrand        ' โชว์ข้อมูลใน DATAGRID 
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                        ' Index 0 and 1 rely on brand returning the id first and the name second
                        ' from "Select *".
                        .Columns(0).Width = 80              ' กำหนดความกว้าง
                        .Columns(0).HeaderText = "รหัส"    ' กำหนดชื่อหัวคอลัมน์
                        .Columns(1).HeaderText = "การจัดการข้อมูล"

                    End With

                Else
                    Dr.Close()
                    dgvbrand.DataSource = Nothing
                End If
            End With
        Catch EX As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides the other four panels and re-enables their buttons so only the brand panel is open.
    ''' The brand panel starts in browse mode with its name box locked.
    ''' </summary>
    Private Sub Bbrand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bbrand.Click
        If Pcus.Visible = True Or Pshowgroup.Visible = True Or Pdataman.Visible = True Or Pstatus.Visible = True Then
            Pcus.Visible = False
            Pshowgroup.Visible = False
            Pdataman.Visible = False
            Pstatus.Visible = False
            Bcus.Enabled = True
            Bpro.Enabled = True
            Bmanage.Enabled = True
            Bstatus.Enabled = True
        End If

        Pbrand.Visible = True
        Bbrand.Enabled = False
        Badd_brand.Enabled = True
        Bdel_brand.Enabled = True
        Bedit_brand.Enabled = True
        Bsave_brand.Enabled = False
        Tbrand_name2.Enabled = False
        Tsearch_brand.Focus()
        ' Fills the grid at once with the current search text, so reopening the panel keeps the
        ' last filter.
        Call show_brand(Tsearch_brand.Text)
    End Sub

    ''' <summary>
    ''' Re-queries on every keystroke; each change runs a new LIKE search.
    ''' </summary>
    Private Sub Tsearch_brand_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tsearch_brand.TextChanged
        Call show_brand(Tsearch_brand.Text)
    End Sub

    Private Sub Bclose_brand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bclose_brand.Click
        Pbrand.Visible = False
        Bbrand.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears Flag_brand so Save runs an insert, then proposes the next id by the same rule as Add
    ''' for datamanager: empty table "001", otherwise MAX + 1 padded to three digits.
    ''' </summary>
    Private Sub Badd_brand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Badd_brand.Click
        Flag_brand = False
        Badd_brand.Enabled = False
        Bdel_brand.Enabled = False
        Bedit_brand.Enabled = False
        Bsave_brand.Enabled = True
        Tbrand_name2.Enabled = True
        Tbrand_name2.Clear()
        Tbrand_id2.Clear()
        Tbrand_name2.Focus()

        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "SELECT MAX(brand_id) FROM brand"
            If IsDBNull(.ExecuteScalar) Then
                Tbrand_id2.Text = "001"
            Else
                Tbrand_id2.Text = (CInt(.ExecuteScalar) + 1).ToString("000")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sets Brand_Inuse True when any fix row has Tbrand equal to the trimmed Tbrand_id2, False
    ''' when none does, and True on any error, so an unchecked brand is never deleted.
    ''' </summary>
    Sub Check_Brand_Inuse()

        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT Tbrand FROM fix where Tbrand=?"
                .Parameters.AddWithValue("@id", Tbrand_id2.Text.Trim)
                Dr = .ExecuteReader()

                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    Brand_Inuse = True

                Else
                    Brand_Inuse = False
                    Dr.Close()
                End If
            End With
        Catch EX As Exception
            Brand_Inuse = True
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the brand in the panel's edit boxes after the in-use check and confirmation, then
    ''' reloads with the current search text.
    ''' </summary>
    Private Sub Bdel_brand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bdel_brand.Click
        Call Check_Brand_Inuse()
        If Brand_Inuse = False Then
            If MsgBox("คุณต้องการลบข้อมูลยี่ห้อสินค้า : " & Tbrand_name2.Text & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                Try
                    With Cmd
                        Tr = Conn.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "delete from brand where brand_id =?"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@id", Tbrand_id2.Text.Trim)
                        .Transaction = Tr
                        .ExecuteNonQuery()      ' สั่งคำสั่งทำงาน
                        Tr.Commit()
                        Call show_brand(Tsearch_brand.Text)
                        MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                    End With

                Catch ex As Exception
                    If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                    MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
                End Try
            Else
                Exit Sub
            End If
        Else
            MsgBox("มีข้อมูลยี่ห้อสินค้า : " & Tbrand_name2.Text & " กำลังใช้งานอยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Enters edit mode for the selected brand; the id box stays locked and becomes the key of the
    ''' update.
    ''' </summary>
    Private Sub Bedit_brand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bedit_brand.Click
        Flag_brand = True
        Badd_brand.Enabled = False
        Bdel_brand.Enabled = False
        Bedit_brand.Enabled = False
        Bsave_brand.Enabled = True
        Tbrand_name2.Enabled = True
    End Sub

    ''' <summary>
    ''' Validates the panel's edit boxes, then runs the insert or update in a transaction and
    ''' reloads the brand grid with the current search text.
    ''' </summary>
    Private Sub Bsave_brand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsave_brand.Click
        If Tbrand_id2.Text.Trim.Length > 0 And Tbrand_name2.Text.Trim.Length > 0 Then
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' Flag_brand is set by Edit and cleared by Add, Save and Cancel, so a save
                    ' after Add runs as an insert with the id generated by Add.
                    If Flag_brand = False Then     ' บันทึกกรณีเพิ่มข้อมูล
                        .CommandText = "insert into brand(brand_name,brand_id)values(?,?)"
                    Else
                        '  บันทึกกรณีแก้ไขข้อมูล
                        .CommandText = "update brand set brand_name=? where brand_id=?"
                    End If
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@name", Tbrand_name2.Text.Trim)
                    .Parameters.AddWithValue("@id", Tbrand_id2.Text.Trim)
                    .Transaction = Tr
                    .ExecuteNonQuery()      ' สั่งคำสั่งทำงาน
                    Tr.Commit()
                    Call show_brand(Tsearch_brand.Text)
                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End With

            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
            End Try
        Else
            MsgBox("คุณป้อนข้อมูลหลักไม่ครบ", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
        End If
        ' Resets the flag and buttons on every path, so a failed save still returns the panel to
        ' browse mode.
        Flag_brand = False
        Badd_brand.Enabled = True
        Bdel_brand.Enabled = True
        Bedit_brand.Enabled = True
        Bsave_brand.Enabled = False
        Tbrand_name2.Enabled = False
    End Sub

    Private Sub Bcancel_brand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bcancel_brand.Click
        Flag_brand = False
        Badd_brand.Enabled = True
        Bdel_brand.Enabled = True
        Bedit_brand.Enabled = True
        Bsave_brand.Enabled = False
        Tbrand_name2.Enabled = False
        Tbrand_id2.Clear()
        Tbrand_name2.Clear()

    End Sub

    ''' <summary>
    ''' Copies the chosen brand into Tbrand_id and Tbrand_name, the fields outside the panel, and
    ''' closes the panel; single selection fills only the panel's own edit boxes.
    ''' </summary>
    Private Sub dgvbrand_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvbrand.CellDoubleClick
        If dgvbrand.RowCount > 0 Then
            Tbrand_id.Text = dgvbrand.CurrentRow.Cells(0).Value.ToString
            Tbrand_name.Text = dgvbrand.CurrentRow.Cells(1).Value.ToString
            Pbrand.Visible = False
            Bbrand.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the panel's edit boxes in step with the current grid row, including when a reload
    ''' rebinds the grid and moves the current row.
    ''' </summary>
    Private Sub dgvbrand_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgvbrand.SelectionChanged
        Try
            With dgvbrand
                If .RowCount > 0 Then
                    Tbrand_id2.Text = .CurrentRow.Cells(0).Value.ToString
                    Tbrand_name2.Text = .CurrentRow.Cells(1).Value.ToString
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the search panel and fills its grid right away with whatever keyword is already typed.
    ''' </summary>
    Private Sub Bsearch_by_pro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsearch_by_pro.Click
        Psearch_by_pro.Visible = True
        Bsearch_by_pro.Enabled = False
        Call showsearch_fix(Tkeyword_by_pro.Text)

    End Sub

    Private Sub Bclose_by_pro_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bclose_by_pro.Click
        Psearch_by_pro.Visible = False
        Bsearch_by_pro.Enabled = True

    End Sub

    ''' <summary>
    ''' Searches groupcus by name with the keyword wrapped in %, so an empty keyword lists every
    ''' non-null name. Results go to dgvsearch_by_pro; no rows clears the grid, and errors are
    ''' absorbed.
    ''' </summary>
    Sub showsearch_fix(ByVal keywordgroup As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                .CommandText = "Select * From groupcus where grp_name Like ?"
                .Parameters.AddWithValue("@keyword", "%" & keywordgroup & "%")
                Dr = .ExecuteReader()
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()

                    With dgvsearch_by_pro        ' โชว์ข้อมูลใน DATAGRID 
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                        .Columns(0).Width = 80              ' กำหนดความกว้าง
                        .Columns(0).HeaderText = "รหัสสินค้า"    ' กำหนดชื่อหัวคอลัมน์
                        .Columns(1).HeaderText = "ชื่อสินค้า"

                    End With

                Else
                    Dr.Close()
                    dgvsearch_by_pro.DataSource = Nothing
                End If
            End With
        Catch EX As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each keystroke re-runs the group search with the new text.
    ''' </summary>
    Private Sub Tkeyword_by_pro_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Tkeyword_by_pro.TextChanged
        Call showsearch_fix(Tkeyword_by_pro.Text)
    End Sub

    ''' <summary>
    ''' Copies the chosen group's id and name into the search fields outside the panel, then closes
    ''' it and re-enables the button that opens it.
    ''' </summary>
    Private Sub dgvsearch_by_pro_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvsearch_by_pro.CellDoubleClick
        If dgvsearch_by_pro.RowCount > 0 Then
            Tsearch_by_pro_id.Text = dgvsearch_by_pro.CurrentRow.Cells(0).Value.ToString
            Tsearch_by_pro_name.Text = dgvsearch_by_pro.CurrentRow.Cells(1).Value.ToString
            Psearch_by_pro.Visible = False
            Bsearch_by_pro.Enabled = True
        End If
    End Sub
End Class
