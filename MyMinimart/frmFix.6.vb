' Manages the repair form's lookup lists of claim products and claim destinations, the bill
' number, the job picture and the printed bill. Each list follows one cycle: Add fetches the next
' id, Edit sets a flag, Save inserts or updates in a transaction depending on that flag, and the
' grid is then reloaded through show_claim_pro or show_claim_add with the current search text.
' Delete first runs an in-use check against the fix table and reads its result from a shared flag,
' so the check must be called just before that flag is tested. Every query uses the same shared
' cmd, conn, dr and Tr objects and resets the command's text, parameters and connection before
' each use. Two picker panels fill slot 1 or slot 2 of the repair record, and the disabled state
' of the button that opened a picker records which slot is the target.
Imports System.Data.OleDb

Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmFix
    Inherits System.Windows.Forms.Form


    'check claim product in use
    Public Sub Check_ClaimPro_Inuse()
        ' The loaded table is never returned. The only output is ClaimPro_Inuse, so a caller must
        ' read that flag right after this call.
        Dim dt As DataTable
        Try
            With cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = conn
                ' The id is compared with both device columns of fix. A product counts as in use
                ' if it sits in either slot of any repair record. Both ? markers get the same
                ' value.
                .CommandText = "SELECT TCdevice1,TCdevice2 FROM fix where TCdevice1=? OR TCdevice2=?"
                .Parameters.AddWithValue("@device1", TaddCpro_id.Text.Trim)
                .Parameters.AddWithValue("@device2", TaddCpro_id.Text.Trim)
                dr = .ExecuteReader
                If dr.HasRows Then
                    dt = New DataTable
                    dt.Clear()
                    dt.Load(dr)
                    dr.Close()
                    ClaimPro_Inuse = True
                Else
                    ClaimPro_Inuse = False
                    dr.Close()
                End If
            End With
        Catch ex As Exception
            ' On any exception the flag is set to True. A failed check therefore blocks deletion
            ' instead of allowing it.
            ClaimPro_Inuse = True
        End Try
    End Sub

    ' del claim product data
    Private Sub BdelCpro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BdelCpro.Click
        ' The id checked and deleted is whatever TaddCpro_id holds. dgvCpro_SelectionChanged
        ' normally fills it from the selected grid row.
        Call Check_ClaimPro_Inuse()
        If ClaimPro_Inuse = False Then
            If MsgBox("คุณต้องการลบข้อมูลสินค้า : " & TaddCpro_name.Text & " ใช่หรือไม่?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                Try
                    With cmd
                        ' The transaction is begun on conn first and attached to the command at
                        ' .Transaction, before ExecuteNonQuery runs inside it.
                        Tr = conn.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "delete from claimpro where claim_pro_id =?"
                        .Connection = conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@claim_pro_id", TaddCpro_id.Text.Trim)
                        .Transaction = Tr
                        .ExecuteNonQuery()
                        Tr.Commit()
                        ' The grid is reloaded with the current search text, so the deleted row
                        ' vanishes and the same filter stays in place.
                        Call show_claim_pro(TsearchCpro.Text)

                        MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                    End With
                Catch ex As Exception
                    ' Rollback runs only when Tr exists and still has a connection. After a commit
                    ' the transaction's Connection is Nothing, so an error raised after Commit
                    ' does not attempt a rollback.
                    If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                    MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
                End Try

            End If
        Else
            MsgBox("มีข้อมูลสินค้า : " & TaddCpro_name.Text & " กำลังใช้งานอยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")

        End If

    End Sub


    ' edit claim product data
    Private Sub BeditCpro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BeditCpro.Click
        ' Setting the flag makes the next BsaveCpro_Click issue an UPDATE on the id already in
        ' TaddCpro_id. Only the name box is enabled, so just the name can change.
        Flag_claim_pro = True
        BaddCpro.Enabled = False
        BdelCpro.Enabled = False
        BeditCpro.Enabled = False
        BsaveCpro.Enabled = True
        TaddCpro_name.Enabled = True

    End Sub

    ' cancel add,edit claim product
    Private Sub BcancelCpro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BcancelCpro.Click
        ' Clearing the flag means the next save after Add is an INSERT again.
        Flag_claim_pro = False
        BaddCpro.Enabled = True
        BdelCpro.Enabled = True
        BeditCpro.Enabled = True
        BsaveCpro.Enabled = False
        TaddCpro_name.Enabled = False
        TaddCpro_id.Clear()
        TaddCpro_name.Clear()

    End Sub

    ' add claim product
    Private Sub BaddCpro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaddCpro.Click
        ' Add mode relies on Flag_claim_pro already being False. Save and Cancel both reset it.
        BaddCpro.Enabled = False
        BdelCpro.Enabled = False
        BeditCpro.Enabled = False
        BsaveCpro.Enabled = True
        TaddCpro_name.Enabled = True
        TaddCpro_id.Clear()
        TaddCpro_name.Clear()
        TaddCpro_name.Focus()
        With cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = conn
            ' The next id is the current maximum plus one, padded to three digits. An empty table
            ' returns DBNull and gives "001". A maximum of "041" gives CInt 41, then 42, then
            ' "042". The scalar query runs once for the null test and again for the value.
            .CommandText = "SELECT MAX(claim_pro_id) FROM claimpro"
            If IsDBNull(.ExecuteScalar) Then
                TaddCpro_id.Text = "001"
            Else
                TaddCpro_id.Text = (CInt(.ExecuteScalar) + 1).ToString("000")
            End If
        End With
    End Sub

    'save claim product
    Private Sub BsaveCpro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BsaveCpro.Click
        ' Both the id and the name must be non-blank after trimming. Otherwise only a warning is
        ' shown, and the UI reset at the end still runs.
        If TaddCpro_id.Text.Trim.Length > 0 And TaddCpro_name.Text.Trim.Length > 0 Then
            Try
                With cmd
                    Tr = conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' The flag chooses the statement. Both statements take the name first and the
                    ' id second, so one parameter order below serves both. OleDb binds ? markers
                    ' by position, not by the parameter names.
                    If Flag_claim_pro = False Then
                        .CommandText = "insert into claimpro(claim_pro_name,claim_pro_id)values(?,?)"
                    Else
                        .CommandText = "update claimpro set claim_pro_name=? where claim_pro_id=?"
                    End If
                    .Connection = conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@claim_pro_name", TaddCpro_name.Text.Trim)
                    .Parameters.AddWithValue("@claim_pro_id", TaddCpro_id.Text.Trim)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                    Call show_claim_pro(TsearchCpro.Text)

                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
            End Try
        Else
            MsgBox("คุณป้อนข้อมูลหลักไม่ครบ", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
        End If
        ' This reset runs on success, validation failure and error alike, so edit or add mode
        ' always ends after a save attempt.
        Flag_claim_pro = False
        BaddCpro.Enabled = True
        BdelCpro.Enabled = True
        BeditCpro.Enabled = True
        BsaveCpro.Enabled = False
        TaddCpro_name.Enabled = False
    End Sub

    'show claim product
    Private Sub BCdevice1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCdevice1.Click
        ' Disabling BCdevice1 marks slot 1 as the target. dgvCpro_CellDoubleClick reads that
        ' Enabled state to decide where the chosen product goes.
        Pclaim_pro.Visible = True
        BCdevice1.Enabled = False
        BCdevice2.Enabled = True
        Call show_claim_pro(TsearchCpro.Text)

    End Sub

    ' put the double-clicked claim product into device slot 1 or 2 and close the picker
    Private Sub dgvCpro_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCpro.CellDoubleClick
        ' Cells 0 and 1 are taken as id and name, following the column order that show_claim_pro
        ' binds from claimpro.
        If dgvCpro.RowCount > 0 Then
            ' BCdevice1 is disabled only while the picker was opened from it, so that case fills
            ' slot 1. Any other case, including an open from BCdevice2, fills slot 2.
            If BCdevice1.Enabled = False Then
                TCpro_id1.Text = dgvCpro.CurrentRow.Cells(0).Value.ToString
                TCpro_name1.Text = dgvCpro.CurrentRow.Cells(1).Value.ToString
            Else
                TCpro_id2.Text = dgvCpro.CurrentRow.Cells(0).Value.ToString
                TCpro_name2.Text = dgvCpro.CurrentRow.Cells(1).Value.ToString
            End If
            ' Hiding the panel and re-enabling both buttons clears the slot marker. The next open
            ' sets the target afresh.
            Pclaim_pro.Visible = False
            BCdevice1.Enabled = True
            BCdevice2.Enabled = True
        End If

    End Sub

    ' show claim product in textbox 
    Private Sub dgvCpro_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvCpro.SelectionChanged
        ' The selected row is copied into the edit boxes that Edit, Save and Delete act on. Any
        ' exception, for example while the grid is being rebound, is ignored and the boxes keep
        ' their old values.
        Try
            With dgvCpro
                If .RowCount > 0 Then
                    TaddCpro_id.Text = .CurrentRow.Cells(0).Value.ToString
                    TaddCpro_name.Text = dgvCpro.CurrentRow.Cells(1).Value.ToString
                End If
            End With
        Catch ex As Exception

        End Try


    End Sub

    'close the claim product picker
    Private Sub TexitCpro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexitCpro.Click
        ' Closing without a choice re-enables both slot buttons, the same state a double-click
        ' leaves behind.
        Pclaim_pro.Visible = False
        BCdevice1.Enabled = True
        BCdevice2.Enabled = True
    End Sub

    'search name claim product 
    Private Sub TsearchCpro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsearchCpro.TextChanged
        ' Every keystroke reruns the LIKE query, so the grid filters while the user types.
        Call show_claim_pro(TsearchCpro.Text)

    End Sub

    'show claim product
    Private Sub BCdevice2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCdevice2.Click
        ' This is the mirror of BCdevice1_Click. BCdevice2 is disabled, and BCdevice1 stays
        ' enabled so the double-click handler chooses slot 2.
        Pclaim_pro.Visible = True
        BCdevice1.Enabled = True
        BCdevice2.Enabled = False
        Call show_claim_pro(TsearchCpro.Text)
    End Sub

    ' show claim product
    Sub show_claim_pro(ByVal keyword As String)
        ' Errors here are swallowed by the empty Catch, which leaves the grid as it was.
        Dim dt As DataTable
        Try
            With cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = conn
                .CommandText = "Select * From claimpro where claim_pro_name Like ?"
                ' The keyword is wrapped in % on both sides, so "mo" matches any name containing
                ' "mo". An empty keyword matches every non-null name.
                .Parameters.AddWithValue("@keyword", "%" & keyword & "%")
                dr = .ExecuteReader
                If dr.HasRows Then
                    dt = New DataTable
                    dt.Clear()
                    dt.Load(dr)
                    dr.Close()
                    With dgvCpro
                        ' Fonts, width and headers are set after binding because the columns are
                        ' generated from dt. Columns(0) and (1) assume the table has at least two
                        ' columns.
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "รหัส"
                        .Columns(1).HeaderText = "ชื่ออุปกรณ์ส่งเคลม"
                    End With
                Else
                    dr.Close()
                    ' When nothing matches, the grid is unbound and shows no rows instead of the
                    ' previous result.
                    dgvCpro.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ' show claim address
    Sub show_claim_add(ByVal keyword As String)
        ' Same scheme as show_claim_pro, applied to the claimaddress table and the dgvCadd grid.
        Dim dt As DataTable
        Try
            With cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = conn
                .CommandText = "Select * From claimaddress where claim_add_name Like ?"
                ' The keyword is wrapped in % for a contains-match. An empty search lists every
                ' address with a non-null name.
                .Parameters.AddWithValue("@keyword", "%" & keyword & "%")
                dr = .ExecuteReader

                If dr.HasRows Then
                    dt = New DataTable
                    dt.Clear()
                    dt.Load(dr)
                    dr.Close()
                    ' add data on datagrid
                    With dgvCadd
                        .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DefaultCellStyle.Font = New Font("Tahoma", 9.75, FontStyle.Regular)
                        .DataSource = dt
                        .Columns(0).Width = 80
                        .Columns(0).HeaderText = "รหัส"
                        .Columns(1).HeaderText = "ชื่อสถานที่ส่งเคลมสินค้า"
                    End With
                Else
                    dr.Close()
                    ' No matches clears the grid binding.
                    dgvCadd.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try


    End Sub

    ' add claim address
    Private Sub BaddCadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaddCadd.Click
        ' Add mode for addresses, mirroring BaddCpro_Click, and it relies on Flag_claim_address
        ' already being False.
        BaddCadd.Enabled = False
        BdelCadd.Enabled = False
        BeditCadd.Enabled = False
        BsaveCadd.Enabled = True
        TaddCadd_name.Enabled = True
        TaddCadd_id.Clear()
        TaddCadd_name.Clear()
        TaddCadd_name.Focus()
        With cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = conn
            ' Same max-plus-one scheme: an empty table gives "001", a maximum of 7 gives "008".
            .CommandText = "SELECT MAX(claim_add_id) FROM claimaddress"
            If IsDBNull(.ExecuteScalar) Then
                TaddCadd_id.Text = "001"
            Else
                TaddCadd_id.Text = (CInt(.ExecuteScalar) + 1).ToString("000")
            End If
        End With

    End Sub


    'claim address in use ?
    Public Sub Check_ClaimAdd_Inuse()
        ' The result is returned only through ClaimAdd_Inuse. Read it right after the call.
        Dim dt As DataTable
        Try
            With cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = conn
                ' An address is in use if its id appears in either destination column of any fix
                ' record.
                .CommandText = "SELECT TCto1,TCto2 FROM fix where TCto1=? OR TCto2=?"
                .Parameters.AddWithValue("@to1", TaddCadd_id.Text.Trim)
                .Parameters.AddWithValue("@to2", TaddCadd_id.Text.Trim)
                dr = .ExecuteReader
                If dr.HasRows Then
                    dt = New DataTable
                    dt.Clear()
                    dt.Load(dr)
                    dr.Close()
                    ClaimAdd_Inuse = True
                Else
                    ClaimAdd_Inuse = False
                    dr.Close()
                End If
            End With
        Catch ex As Exception
            ' A failed check reports the address as in use, which blocks deletion.
            ClaimAdd_Inuse = True
        End Try
    End Sub

    'del claim address
    Private Sub BdelCadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BdelCadd.Click
        ' Deletion goes ahead only when no fix record references the id in TaddCadd_id and the
        ' user confirms.
        Call Check_ClaimAdd_Inuse()
        If ClaimAdd_Inuse = False Then
            If MsgBox("คุณต้องการลบข้อมูลสถานที่ส่งเคลมสินค้า : " & TaddCadd_name.Text & " ใช่หรือไม่?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                Try
                    With cmd
                        Tr = conn.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "delete from claimaddress where claim_add_id =?"
                        .Connection = conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@claim_add_id", TaddCadd_id.Text.Trim)
                        .Transaction = Tr
                        .ExecuteNonQuery()
                        Tr.Commit()
                        ' The grid is reloaded with the current filter after the commit.
                        Call show_claim_add(TsearchCadd.Text)

                        MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                    End With
                Catch ex As Exception
                    ' Rollback is skipped when Tr is missing or already finished, because its
                    ' Connection is then Nothing.
                    If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                    MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
                End Try

            End If
        Else
            MsgBox("มีข้อมูลสถานที่ส่งเคลมสินค้า : " & TaddCadd_name.Text & " กำลังใช้งานอยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
        End If
    End Sub

    ' edit claim address data
    Private Sub BeditCadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BeditCadd.Click
        ' With the flag set, BsaveCadd_Click updates the name of the id currently shown in
        ' TaddCadd_id.
        Flag_claim_address = True
        BaddCadd.Enabled = False
        BdelCadd.Enabled = False
        BeditCadd.Enabled = False
        BsaveCadd.Enabled = True
        TaddCadd_name.Enabled = True
    End Sub

    'save claim address
    Private Sub BsaveCadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BsaveCadd.Click
        If TaddCadd_id.Text.Trim.Length > 0 And TaddCadd_name.Text.Trim.Length > 0 Then
            Try
                With cmd

                    Tr = conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' The INSERT lists the id before the name, while the UPDATE sets the name
                    ' before the id. That difference is why the parameters are added in a
                    ' different order below.
                    If Flag_claim_address = False Then
                        .CommandText = "insert into claimaddress(claim_add_id,claim_add_name)values(?,?)"
                    Else

                        .CommandText = "update claimaddress set claim_add_name=? where claim_add_id=?"
                    End If
                    .Connection = conn
                    .Parameters.Clear()
                    ' Positional binding means this order must match the ? markers of whichever
                    ' statement was chosen above.
                    If Flag_claim_address = False Then
                        .Parameters.AddWithValue("@claim_add_id", TaddCadd_id.Text.Trim)
                        .Parameters.AddWithValue("@claim_add_name", TaddCadd_name.Text.Trim)
                    Else
                        .Parameters.AddWithValue("@claim_add_name", TaddCadd_name.Text.Trim)
                        .Parameters.AddWithValue("@claim_add_id", TaddCadd_id.Text.Trim)
                    End If
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                    Call show_claim_add(TsearchCadd.Text)

                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
            End Try
        Else
            MsgBox("คุณป้อนข้อมูลหลักไม่ครบ", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
        End If

        ' Runs after every save attempt, so the form always returns to browse mode.
        Flag_claim_address = False
        BaddCadd.Enabled = True
        BdelCadd.Enabled = True
        BeditCadd.Enabled = True
        BsaveCadd.Enabled = False
        TaddCadd_name.Enabled = False

    End Sub

    ' cancel add,edit claim address
    Private Sub BcancelCadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BcancelCadd.Click
        ' Cancel drops the flag and empties both boxes, discarding any generated or edited values.
        Flag_claim_address = False
        BaddCadd.Enabled = True
        BdelCadd.Enabled = True
        BeditCadd.Enabled = True
        BsaveCadd.Enabled = False
        TaddCadd_name.Enabled = False
        TaddCadd_id.Clear()
        TaddCadd_name.Clear()

    End Sub

    ' close the claim address picker
    Private Sub TexitCadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TexitCadd.Click
        ' Closing the address picker clears the slot marker by re-enabling both destination
        ' buttons.
        Pclaim_add.Visible = False
        BCto1.Enabled = True
        BCto2.Enabled = True
    End Sub

    'Search name claim address
    Private Sub TsearchCadd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TsearchCadd.TextChanged
        ' Each text change re-queries claimaddress.
        Call show_claim_add(TsearchCadd.Text)
    End Sub

    ' put the double-clicked claim address into destination slot 1 or 2 and close the picker
    Private Sub dgvCadd_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCadd.CellDoubleClick
        If dgvCadd.RowCount > 0 Then
            ' A disabled BCto1 means the picker was opened for destination slot 1. Otherwise the
            ' choice goes to slot 2.
            If BCto1.Enabled = False Then
                TCadd_id1.Text = dgvCadd.CurrentRow.Cells(0).Value.ToString
                TCadd_name1.Text = dgvCadd.CurrentRow.Cells(1).Value.ToString
            Else
                TCadd_id2.Text = dgvCadd.CurrentRow.Cells(0).Value.ToString
                TCadd_name2.Text = dgvCadd.CurrentRow.Cells(1).Value.ToString
            End If
            ' Hiding the panel and re-enabling both buttons resets the slot marker.
            Pclaim_add.Visible = False
            BCto1.Enabled = True
            BCto2.Enabled = True
        End If
    End Sub

    ' show claim address in textbox
    Private Sub dgvCadd_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvCadd.SelectionChanged
        ' Fills the address edit boxes from the selected row and silently ignores any failure.
        Try
            With dgvCadd
                If .RowCount > 0 Then
                    TaddCadd_id.Text = .CurrentRow.Cells(0).Value.ToString
                    TaddCadd_name.Text = dgvCadd.CurrentRow.Cells(1).Value.ToString
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    'show claim address
    Private Sub BCto1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCto1.Click
        ' Opening from BCto1 disables it, marking slot 1 as the target.
        Pclaim_add.Visible = True
        BCto1.Enabled = False
        BCto2.Enabled = True
        Call show_claim_add(TsearchCadd.Text)
    End Sub

    ' show claim address from
    Private Sub BCto2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCto2.Click
        ' Opening from BCto2 leaves BCto1 enabled, so the double-click handler fills slot 2.
        Pclaim_add.Visible = True
        BCto1.Enabled = True
        BCto2.Enabled = False
        Call show_claim_add(TsearchCadd.Text)
    End Sub

    'clear print claim product 1
    Private Sub BclearCadd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclearCadd1.Click
        ' Clears every field of slot 1, both the product and the destination plus its brand, send
        ' and receive boxes.
        TCpro_id1.Clear()
        TCpro_name1.Clear()
        TCadd_id1.Clear()
        TCadd_name1.Clear()
        TCbrand1.Clear()
        TCsend1.Clear()
        TCreceive1.Clear()
    End Sub

    ' clear from print claim product
    Private Sub BclearCadd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BclearCadd2.Click
        ' Clears the same set of fields for slot 2.
        TCpro_id2.Clear()
        TCpro_name2.Clear()
        TCadd_id2.Clear()
        TCadd_name2.Clear()
        TCbrand2.Clear()
        TCsend2.Clear()
        TCreceive2.Clear()
    End Sub

    'textbox and combobox enable
    Sub frmEditable()
        'new customer
        dtp_receive.Enabled = True
        ' frmNoEdit switches the same controls the other way. When adding a control here, add it
        ' there too.
        Tcus.Enabled = True
        Taddress.Enabled = True
        Ttel.Enabled = True

        'product in form
        Tpro_id.Enabled = True
        Tpro_name.Enabled = True
        Tbrand_name.Enabled = True
        Tmodel.Enabled = True
        Tcolor.Enabled = True
        Tsn.Enabled = True

        'receive manage id
        Tmanage_id.Enabled = True
        Tmanage_name.Enabled = True

        GroupBox2.Enabled = True
        ' repair status
        Tlost.Enabled = True
        Tarai.Enabled = True

        'new customer
        Tmoney_rate.Enabled = True
        dtp_give.Enabled = True
        Tassure.Enabled = True
        ' dtp_assure is set False here as well as in frmNoEdit, so neither method enables it.
        dtp_assure.Enabled = False
        Tcost.Enabled = True
        Tcost_cus.Enabled = True
        Tmoney.Enabled = True

        'device in fix
        TCpro_id1.Enabled = True
        TCpro_name1.Enabled = True
        TCbrand1.Enabled = True
        TCadd_id1.Enabled = True
        TCadd_name1.Enabled = True
        TCsend1.Enabled = True
        TCreceive1.Enabled = True

        'device out of fix
        TCpro_id2.Enabled = True
        TCpro_name2.Enabled = True
        TCbrand2.Enabled = True
        TCadd_id2.Enabled = True
        TCadd_name2.Enabled = True
        TCsend2.Enabled = True
        TCreceive2.Enabled = True

        ' buttons enable
        'new customer
        Bcus.Enabled = True

        'product in form
        Bpro.Enabled = True
        Bbrand.Enabled = True

        Bmanage.Enabled = True

        Bstatus.Enabled = True

    End Sub
    ' textbox and combobox not enable
    Sub frmNoEdit()
        ' The mirror of frmEditable: the same controls in the same groups, all disabled.
        dtp_receive.Enabled = False
        Tcus.Enabled = False
        Taddress.Enabled = False
        Ttel.Enabled = False

        'product in form
        Tpro_id.Enabled = False
        Tpro_name.Enabled = False
        Tbrand_name.Enabled = False
        Tmodel.Enabled = False
        Tcolor.Enabled = False
        Tsn.Enabled = False

        'receive manage id
        Tmanage_id.Enabled = False
        Tmanage_name.Enabled = False

        GroupBox2.Enabled = False
        ' repair status
        Tlost.Enabled = False
        Tarai.Enabled = False

        'new customer
        Tmoney_rate.Enabled = False
        dtp_give.Enabled = False
        Tassure.Enabled = False
        ' Matches frmEditable, where this picker is also left disabled.
        dtp_assure.Enabled = False
        Tcost.Enabled = False
        Tcost_cus.Enabled = False
        Tmoney.Enabled = False

        'device in fix
        TCpro_id1.Enabled = False
        TCpro_name1.Enabled = False
        TCbrand1.Enabled = False
        TCadd_id1.Enabled = False
        TCadd_name1.Enabled = False
        TCsend1.Enabled = False
        TCreceive1.Enabled = False

        'device out of fix
        TCpro_id2.Enabled = False
        TCpro_name2.Enabled = False
        TCbrand2.Enabled = False
        TCadd_id2.Enabled = False
        TCadd_name2.Enabled = False
        TCsend2.Enabled = False
        TCreceive2.Enabled = False

        ' buttons not enable
        'new customer
        Bcus.Enabled = False

        'product in form
        Bpro.Enabled = False
        Bbrand.Enabled = False

        Bmanage.Enabled = False

        ' repair status in form
        Bstatus.Enabled = False

    End Sub


    'select billform id
    Private Sub Cfix_manual_NO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cfix_manual_NO.CheckedChanged
        ' Checked lets the user type a bill number into an emptied box. Unchecked makes the box
        ' read-only and refills it with a generated number.
        If Cfix_manual_NO.CheckState = CheckState.Checked Then
            Trun_id.Enabled = True
            Trun_id.ReadOnly = False
            Trun_id.Clear()
            Trun_id.Focus()
        Else
            Trun_id.Enabled = False
            Trun_id.ReadOnly = True
            ' Unchecking, including when done from code in search_fixID or Trun_id_LostFocus,
            ' always regenerates the automatic number.
            Call Auto_runID()
        End If
    End Sub

    'Auto receive id data
    Sub Auto_runID()
        With cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = conn
            ' Only numbers shorter than six characters are considered, so manually entered
            ' numbers, which must be at least six long, do not affect the automatic sequence. A
            ' maximum of "00041" becomes 42, giving "00042". An empty result gives "00001".
            .CommandText = "select max(Trun_id) from fix where len(Trun_id) < 6"
            If IsDBNull(.ExecuteScalar) Then
                Trun_id.Text = "00001"
            Else
                Trun_id.Text = (CInt(.ExecuteScalar) + 1).ToString("00000")
            End If
        End With
    End Sub

    'search bill id
    Sub search_fixID()
        Dim dt As DataTable
        With cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = conn
            ' Exact match on the typed bill number.
            .CommandText = "Select Trun_id from fix where Trun_id=?"
            .Parameters.AddWithValue("@Trun_id", Trun_id.Text)
            dr = .ExecuteReader


            If dr.HasRows Then
                dt = New DataTable
                dt.Clear()
                dt.Load(dr)
                dr.Close()
                ' A taken number is rejected. Unchecking the manual box fires
                ' Cfix_manual_NO_CheckedChanged, which puts a generated number back in the box.
                MsgBox("เลขที่ใบรับซ่อมนี้ถูกใช้งานแล้ว", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
                Trun_id.Clear()
                Cfix_manual_NO.Checked = False
            Else
                dr.Close()

            End If
        End With
    End Sub

    ' search receive id
    Private Sub Trun_id_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trun_id.LostFocus
        If Cfix_manual_NO.CheckState = CheckState.Checked Then
            ' A manual number must be at least six characters, which keeps it apart from the
            ' five-digit generated ones. A short entry is cleared and the box is unchecked, which
            ' loads an automatic number.
            If Trun_id.Text.Length < 6 Then
                MsgBox("เลขที่ใบรับซ่อมนี้ ต้องมีความยาวมากกว่า 5 ตัว", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
                Trun_id.Clear()
                Cfix_manual_NO.Checked = False
            End If
            ' This call sits outside the length test. After a short entry has been replaced, it
            ' checks the newly generated number.
            Call search_fixID()
        End If
    End Sub

    'show file Pic
    Private Sub PicCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicCapture.Click
        ' Pictures are stored as <bill number>.jpg in a Picture folder.
        Tcus_id_pic = Trun_id.Text

        ' When pro_client is False, the folder is under the application's startup path. Otherwise
        ' it is under PicPath. A missing file does nothing.
        If pro_client = False Then
            If IO.File.Exists(Application.StartupPath & "\Picture\" & Tcus_id_pic & ".jpg") = True Then
                ' Process.Start opens the .jpg with the system's associated viewer.
                Process.Start(IO.Path.Combine(Application.StartupPath, "Picture", Tcus_id_pic & ".jpg"))
            End If
        Else
            If IO.File.Exists(PicPath & "\Picture\" & Tcus_id_pic & ".jpg") = True Then
                Process.Start(IO.Path.Combine(PicPath, "Picture", Tcus_id_pic & ".jpg"))
            End If
        End If

    End Sub

    'save pic capture
    Private Sub Btakepicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btakepicture.Click
        ' Tcus_id_pic is set from the bill number before frmSavePic is shown, so it holds the
        ' current number when that form opens.
        Tcus_id_pic = Trun_id.Text
        frmSavePic.Show()
    End Sub

    'Show pic
    Sub show_pic()
        ' Image.FromStream throws on a file it cannot read as an image. This is reported instead of
        ' crashing the form.
        Try
            ' Same folder choice as PicCapture_Click, keyed on pro_client.
            If pro_client = False Then
                If IO.File.Exists(Application.StartupPath & "\Picture\" & Trun_id.Text & ".jpg") = True Then
                    ' The image is built from an in-memory copy of the file's bytes, so the
                    ' picture box does not keep the .jpg file open.
                    PicCapture.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Application.StartupPath & "\Picture\" & Trun_id.Text & ".jpg")))
                Else
                    ' A missing picture shows the placeholder resource instead of leaving the
                    ' previous image.
                    PicCapture.Image = My.Resources.pic
                End If
            Else

                If IO.File.Exists(PicPath & "\Picture\" & Trun_id.Text & ".jpg") = True Then
                    PicCapture.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(PicPath & "\Picture\" & Trun_id.Text & ".jpg")))
                Else
                    PicCapture.Image = My.Resources.pic
                End If
            End If
        Catch ex As Exception
            MsgBox("ไฟล์รูปภาพที่คุณเลือก ไม่สามารถใช้งานได้", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End Try

    End Sub


    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click


    End Sub

    ' print bill
    Private Sub Bfix_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bfix_print.Click
        Try
            ' Each click builds a new dataset, report and viewer window.
            Dim dsfix As New dsquasato
            ' An empty grid returns silently, without opening a report.
            If dgvfix.RowCount < 1 Then Exit Sub
            ' The dataset is new here, so the table starts empty. The clear only matters if
            ' dsquasato adds rows on creation.
            If dsfix.dtfix.Rows.Count > 0 Then dsfix.dtfix.Clear()
            ' Grid columns 0, 1, 3, 5, 6, 7, 8 and 10 are copied in order. Column 1 is parsed as a
            ' date and formatted as day/month/year with the dtth culture. The total row count,
            ' login_name and the shop name, address and phone from frmMenu's labels are repeated
            ' on every row for the report header.
            For i As Integer = 0 To dgvfix.RowCount - 1
                With dgvfix.Rows(i)
                    dsfix.dtfix.Rows.Add(.Cells(0).Value.ToString, CDate(.Cells(1).Value).ToString("dd/MM/yyyy", dtth), _
                                      .Cells(3).Value.ToString, .Cells(5).Value.ToString, .Cells(6).Value.ToString, _
                                      .Cells(7).Value.ToString, .Cells(8).Value.ToString, .Cells(10).Value.ToString, _
                                      dgvfix.RowCount.ToString, login_name, frmMenu.Lshop_name.Text, _
                                      frmMenu.Lshop_address.Text, frmMenu.Lshop_tel.Text)
                End With
            Next
            ' The report takes its data from dsfix and is displayed in a new frmrptFix through its
            ' crvFix viewer.
            Dim rpt As New rptFix
            rpt.SetDataSource(dsfix)
            Dim frm As New frmrptFix
            frm.crvFix.ReportSource = rpt
            frm.Show()
        Catch ex As Exception
            ' Any failure while building the rows, such as a cell in column 1 that is not a date,
            ' ends in a message and no report.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

End Class
