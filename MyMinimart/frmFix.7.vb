Imports System.Data.OleDb

Partial Public Class frmFix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps repair jobs in the database table fix. On load the form opens the shared connection;
    ''' after that the user adds, edits, saves and deletes one job at a time, and searches jobs into
    ''' a grid coloured by status. Flag decides what Bsave runs. Badd and Bcancel set it False for
    ''' an insert, Bedit sets it True for an update keyed on Trun_id, and a successful save resets
    ''' it. even_bttn moves the buttons between browse and edit mode after each step. Every query
    ''' reuses the form-level Conn, Cmd and Dr, so each one clears Cmd's parameters first and closes
    ''' its reader once it has read it.
    ''' </summary>
    Private Sub frmFix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' Changing ConnectionString on an open OleDbConnection throws
                ' InvalidOperationException, so an open connection is closed before it is
                ' reassigned and reopened.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            ' A failed open is only reported and the form still loads, so later database handlers
            ' then fail inside their own Try blocks.
            MsgBox("ไม่สามารถเชื่อมต่อฐานข้อมูลได้  " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End Try
        ' dtth is the th-TH culture, whose default calendar is the Thai Buddhist one, so the year
        ' shown is 543 higher than the Gregorian year.
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name & MTname
        frmNoEdit()
        even_bttn(False)
        lock_remark(True)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sslbltime1.Text = Now.ToLongTimeString
    End Sub

    ''' <summary>
    ''' editing True enables only Save and Cancel. editing False enables Add, and enables the job
    ''' buttons (edit, delete, the three prints, picture) only when Trun_id is not empty. Example:
    ''' after a delete, clear_fix has emptied Trun_id, so even_bttn(False) leaves Add as the only
    ''' one of these buttons enabled.
    ''' </summary>
    Sub even_bttn(ByVal editing As Boolean)
        Dim job As Boolean = (Not editing) And Trun_id.Text <> ""
        Badd.Enabled = Not editing
        Bsave.Enabled = editing
        Bcancel.Enabled = editing
        Bedit.Enabled = job
        Bdel.Enabled = job
        Bprn_fix.Enabled = job
        Bprn_give.Enabled = job
        Bprn_Pbill.Enabled = job
        Btakepicture.Enabled = job
    End Sub

    ''' <summary>
    ''' Returns every entry control to a blank job, Trun_id and Tuser included, so a caller that
    ''' needs those values must set them after this call. The claim clear handlers are called
    ''' directly with Nothing for sender and e.
    ''' </summary>
    Sub clear_fix()
        Trun_id.Clear() : Tuser.Clear() : Tcus.Clear() : Taddress.Clear() : Ttel.Clear()
        Tpro_id.Clear() : Tpro_name.Clear() : Tbrand_id.Clear() : Tbrand_name.Clear()
        Tmodel.Clear() : Tcolor.Clear() : Tsn.Clear() : Tmanage_id.Clear() : Tmanage_name.Clear()
        Ccd.Checked = False : Csp.Checked = False : Cbag.Checked = False : Cac.Checked = False : Cadap.Checked = False
        Cmouse.Checked = False : Cusb.Checked = False : Ckb.Checked = False : Cbox.Checked = False
        Tother.Clear() : Tlost.Clear() : Tarai.Clear() : Tmoney_rate.Clear() : Tstatus.Clear()
        dtp_receive.Value = Now : dtp_give.Value = Now
        ' Numeric boxes get 0 rather than empty text, so saving straight after a clear sends 0 and
        ' 0.00 for these fields.
        Tassure.Text = "0" : Tcost.Text = "0.00" : Tcost_cus.Text = "0.00"
        BclearCadd1_Click(Nothing, Nothing)
        BclearCadd2_Click(Nothing, Nothing)
        Gclaim.Enabled = False
        PicCapture.Image = My.Resources.pic
    End Sub

    ''' <summary>
    ''' Starts a new job, and Flag False makes the next Bsave insert. clear_fix runs before
    ''' Auto_runID and before Tuser is filled because it empties Trun_id and Tuser; reversing the
    ''' order would wipe them. Cfix_manual_NO is shown here and hidden again by Bsave or Bcancel.
    ''' </summary>
    Private Sub Badd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd.Click
        Flag = False
        Cfix_manual_NO.Checked = False
        clear_fix()
        frmEditable()
        Call Auto_runID()
        Cfix_manual_NO.Visible = True
        Cfix_manual_NO.Enabled = True
        Tuser.Text = login_name
        even_bttn(True)
        TabControl1.SelectTab(0)
        Tcus.Focus()
    End Sub

    ''' <summary>
    ''' With Flag True, Bsave updates the row whose Trun_id equals the text in Trun_id, so that box
    ''' must still hold the loaded job's number when saving.
    ''' </summary>
    Private Sub Bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bedit.Click
        Flag = True
        frmEditable()
        even_bttn(True)
    End Sub

    ''' <summary>
    ''' Abandons the add or edit by clearing the form rather than reloading the job, so after
    ''' cancelling an edit no job is shown and only Add stays enabled.
    ''' </summary>
    Private Sub Bcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcancel.Click
        Flag = False
        Cfix_manual_NO.Checked = False
        Cfix_manual_NO.Visible = False
        clear_fix()
        frmNoEdit()
        even_bttn(False)
    End Sub

    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        ' Both the job number and the customer name must be non-empty after trimming, or nothing
        ' is written.
        If Trun_id.Text.Trim.Length = 0 Or Tcus.Text.Trim.Length = 0 Then
            MsgBox("คุณป้อนข้อมูลหลักไม่ครบ", MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
            Exit Sub
        End If
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                If Flag = False Then
                    ' OLE DB binds ? placeholders by position and ignores parameter names, so the
                    ' Add calls below must follow this column order exactly. Trun_id is last here
                    ' and also last in the update's where clause, which lets both statements share
                    ' the same 42 parameters.
                    .CommandText = "insert into fix(dtp_receive,Tuser,Tcus,Taddress,Ttel,Tpro,Tbrand,Tmodel,Tcolor,Tsn,Tmanage," _
                        & "Ccd,Csp,Cbag,Cac,Cadap,Cmouse,Cusb,Ckb,Cbox,Tother,Tlost,Tarai,Tmoney_rate,dtp_give,Tstatus,Tassure," _
                        & "dtp_assure,Tcost,Tcost_cus,Tmoney,TCdevice1,TCbrand1,TCto1,TCsend1,TCreceive1," _
                        & "TCdevice2,TCbrand2,TCto2,TCsend2,TCreceive2,Trun_id)" _
                        & "values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                Else
                    .CommandText = "update fix set dtp_receive=?,Tuser=?,Tcus=?,Taddress=?,Ttel=?,Tpro=?,Tbrand=?,Tmodel=?,Tcolor=?,Tsn=?,Tmanage=?," _
                        & "Ccd=?,Csp=?,Cbag=?,Cac=?,Cadap=?,Cmouse=?,Cusb=?,Ckb=?,Cbox=?,Tother=?,Tlost=?,Tarai=?,Tmoney_rate=?,dtp_give=?,Tstatus=?,Tassure=?," _
                        & "dtp_assure=?,Tcost=?,Tcost_cus=?,Tmoney=?,TCdevice1=?,TCbrand1=?,TCto1=?,TCsend1=?,TCreceive1=?," _
                        & "TCdevice2=?,TCbrand2=?,TCto2=?,TCsend2=?,TCreceive2=? where Trun_id=?"
                End If
                .Connection = Conn
                .Parameters.Clear()
                ' Dates are stored without their time part, so search_fix's between range, built
                ' from .Date values, includes jobs received on its end date.
                .Parameters.AddWithValue("@dtp_receive", dtp_receive.Value.Date)
                .Parameters.AddWithValue("@Tuser", Tuser.Text)
                .Parameters.AddWithValue("@Tcus", Tcus.Text.Trim)
                .Parameters.AddWithValue("@Taddress", Taddress.Text.Trim)
                .Parameters.AddWithValue("@Ttel", Ttel.Text.Trim)
                ' Ids are stored, not the displayed names; show_fix joins Tpro, Tbrand and Tmanage
                ' back to groupcus, brand and datamanager to get the names.
                .Parameters.AddWithValue("@Tpro", Tpro_id.Text)
                .Parameters.AddWithValue("@Tbrand", Tbrand_id.Text)
                .Parameters.AddWithValue("@Tmodel", Tmodel.Text.Trim)
                .Parameters.AddWithValue("@Tcolor", Tcolor.Text.Trim)
                .Parameters.AddWithValue("@Tsn", Tsn.Text.Trim)
                .Parameters.AddWithValue("@Tmanage", Tmanage_id.Text)
                ' The array order must match Ccd..Cbox in both statements. Each box is stored as
                ' the text 1 or 0, and its name only labels the parameter.
                For Each c As CheckBox In New CheckBox() {Ccd, Csp, Cbag, Cac, Cadap, Cmouse, Cusb, Ckb, Cbox}
                    .Parameters.AddWithValue("@" & c.Name, If(c.Checked, "1", "0"))
                Next
                .Parameters.AddWithValue("@Tother", Tother.Text.Trim)
                .Parameters.AddWithValue("@Tlost", Tlost.Text.Trim)
                .Parameters.AddWithValue("@Tarai", Tarai.Text.Trim)
                .Parameters.AddWithValue("@Tmoney_rate", Tmoney_rate.Text.Trim)
                .Parameters.AddWithValue("@dtp_give", dtp_give.Value.Date)
                .Parameters.AddWithValue("@Tstatus", Tstatus.Text)
                .Parameters.AddWithValue("@Tassure", Tassure.Text)
                .Parameters.AddWithValue("@dtp_assure", dtp_assure.Value.Date)
                .Parameters.AddWithValue("@Tcost", Tcost.Text)
                .Parameters.AddWithValue("@Tcost_cus", Tcost_cus.Text)
                .Parameters.AddWithValue("@Tmoney", Tmoney.Text)
                .Parameters.AddWithValue("@TCdevice1", TCpro_id1.Text)
                .Parameters.AddWithValue("@TCbrand1", TCbrand1.Text.Trim)
                .Parameters.AddWithValue("@TCto1", TCadd_id1.Text)
                ' MaskFull is False for a partly typed mask, so an incomplete claim date is saved
                ' as an empty string rather than as the partial text.
                .Parameters.AddWithValue("@TCsend1", If(TCsend1.MaskFull, TCsend1.Text, ""))
                .Parameters.AddWithValue("@TCreceive1", If(TCreceive1.MaskFull, TCreceive1.Text, ""))
                .Parameters.AddWithValue("@TCdevice2", TCpro_id2.Text)
                .Parameters.AddWithValue("@TCbrand2", TCbrand2.Text.Trim)
                .Parameters.AddWithValue("@TCto2", TCadd_id2.Text)
                .Parameters.AddWithValue("@TCsend2", If(TCsend2.MaskFull, TCsend2.Text, ""))
                .Parameters.AddWithValue("@TCreceive2", If(TCreceive2.MaskFull, TCreceive2.Text, ""))
                .Parameters.AddWithValue("@Trun_id", Trun_id.Text.Trim)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
            End With
            ' Back to browse mode. Trun_id is locked so the number just saved remains the key that
            ' Bedit and Bdel act on.
            Flag = False
            Trun_id.Enabled = False : Trun_id.ReadOnly = True
            Cfix_manual_NO.Visible = False
            frmNoEdit()
            even_bttn(False)
            MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        Catch ex As Exception
            ' An OleDbTransaction's Connection becomes Nothing once it is committed or rolled
            ' back. This test therefore skips the rollback when the failure came after Commit, or
            ' when BeginTransaction itself failed and Tr still holds an earlier, finished
            ' transaction.
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes, deletes the row matching Trun_id; a number with no row deletes nothing and
    ''' raises no error. clear_fix then empties Trun_id, so even_bttn(False) disables the job
    ''' buttons.
    ''' </summary>
    Private Sub Bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdel.Click
        If MsgBox("คุณต้องการลบรายการรับซ่อมเลขที่ : " & Trun_id.Text & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    .CommandText = "delete from fix where Trun_id=?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Trun_id", Trun_id.Text)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                End With
                clear_fix()
                even_bttn(False)
                MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
            End Try
        End If
    End Sub

    Private Sub Bsearch_cus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsearch_cus.Click
        search_fix()
    End Sub

    Private Sub Tsearch_by_no_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tsearch_by_no.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then search_fix()
    End Sub

    Sub search_fix()
        If Rsearch_by_no.Checked Then
            ' The text is wrapped in % for a substring match and passed four times, once per ? in
            ' the filter. Example: 081 becomes %081% and matches any job whose number, customer,
            ' phone or serial contains 081. Empty text gives %%, which matches any row with a
            ' non-null value in one of those columns.
            Dim k As String = "%" & Tsearch_by_no.Text.Trim & "%"
            show_fix("where f.Trun_id like ? or f.Tcus like ? or f.Ttel like ? or f.Tsn like ?", k, k, k, k)
        ElseIf Rsearch_by_pro.Checked Then
            show_fix("where f.Tpro=?", Tsearch_by_pro_id.Text)
        Else
            ' The fallback filter is a received-date range, inclusive at both ends.
            show_fix("where f.dtp_receive between ? and ?", dtpsearch_by_date1.Value.Date, dtpsearch_by_date2.Value.Date)
        End If
    End Sub

    ''' <summary>
    ''' Lists the jobs that match into dgvfix, in the cell order dgvfix_CellDoubleClick, show_id and
    ''' Bfix_print_Click read; nothing found shows the "no data" panel.
    ''' </summary>
    Sub show_fix(ByVal where As String, ByVal ParamArray values() As Object)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The where text is appended as given, and its ? markers are bound from values in
                ' order. The headers below are set by index, so the order of this select list
                ' decides which header each column gets.
                .CommandText = "Select f.Trun_id,f.dtp_receive,f.Tuser,f.Tcus,f.Taddress,f.Ttel,g.grp_name,b.brand_name,f.Tmodel,f.Tcolor,f.Tsn,dm.dm_name,f.Tstatus " _
                    & "From ((fix f left join groupcus g on f.Tpro=g.grp_id) left join brand b on f.Tbrand=b.brand_id) " _
                    & "left join datamanager dm on f.Tmanage=dm.dm_id " & where & " order by f.Trun_id"
                For Each v As Object In values
                    .Parameters.AddWithValue("@value", v)
                Next
                Dr = .ExecuteReader
                ' With rows, the reader is loaded into a table and closed before the grid is
                ' bound. With none, the grid is emptied and Psearch is shown until BnodataOK hides
                ' it.
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvfix
                        .DataSource = dt
                        .Columns(0).HeaderText = "เลขที่"
                        .Columns(1).HeaderText = "วันที่รับ"
                        .Columns(2).HeaderText = "ผู้ทำรายการ"
                        .Columns(3).HeaderText = "ชื่อลูกค้า"
                        .Columns(4).HeaderText = "ที่อยู่"
                        .Columns(5).HeaderText = "เบอร์โทรศัพท์"
                        .Columns(6).HeaderText = "สินค้า"
                        .Columns(7).HeaderText = "ยี่ห้อ"
                        .Columns(8).HeaderText = "รุ่น"
                        .Columns(9).HeaderText = "สี"
                        .Columns(10).HeaderText = "Serial Number"
                        .Columns(11).HeaderText = "การจัดการข้อมูล"
                        .Columns(12).HeaderText = "สถานะ"
                    End With
                    ' Colouring walks the rows that the binding creates, so it must come after the
                    ' DataSource assignment.
                    color_fix()
                    Psearch.Visible = False
                Else
                    Dr.Close()
                    dgvfix.DataSource = Nothing
                    Psearch.Visible = True
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Colours each job row with frmColor's colour for its status (rgb11..rgb53).
    ''' </summary>
    Sub color_fix()
        For Each row As DataGridViewRow In dgvfix.Rows
            ' The cell is found by its bound column name. A null status becomes an empty string
            ' and matches no case, so that row keeps the default colour, as does any status text
            ' not listed. Each rgb value must convert to 0..255, or FromArgb throws an
            ' ArgumentException that show_fix's Catch reports.
            Select Case row.Cells("Tstatus").Value.ToString
                Case "กำลังซ่อม" : row.DefaultCellStyle.BackColor = Color.FromArgb(CInt(rgb11), CInt(rgb12), CInt(rgb13))
                Case "ซ่อมเสร็จแล้ว" : row.DefaultCellStyle.BackColor = Color.FromArgb(CInt(rgb21), CInt(rgb22), CInt(rgb23))
                Case "คืนสินค้าแล้ว" : row.DefaultCellStyle.BackColor = Color.FromArgb(CInt(rgb31), CInt(rgb32), CInt(rgb33))
                Case "ส่งศูนย์บริการ" : row.DefaultCellStyle.BackColor = Color.FromArgb(CInt(rgb41), CInt(rgb42), CInt(rgb43))
                Case "ซ่อมไม่ได้ ส่งคืน" : row.DefaultCellStyle.BackColor = Color.FromArgb(CInt(rgb51), CInt(rgb52), CInt(rgb53))
            End Select
        Next
    End Sub

    Private Sub BnodataOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BnodataOK.Click
        Psearch.Visible = False
    End Sub

    Private Sub Bfix_status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bfix_status.Click
        ' The picker's button stays disabled until the picker is closed or a status is chosen.
        Pfix_status.Visible = True
        Bfix_status.Enabled = False
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From status"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Load(Dr)
                    Dr.Close()
                    dgvfix_status.DataSource = dt
                Else
                    Dr.Close()
                    dgvfix_status.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Pclose_fix_status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pclose_fix_status.Click
        Pfix_status.Visible = False
        Bfix_status.Enabled = True
    End Sub

    Private Sub dgvfix_status_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvfix_status.CellDoubleClick
        If dgvfix_status.RowCount > 0 Then
            ' The first column of the chosen row becomes the search text. Bfix_search_status
            ' compares it exactly with fix.Tstatus, so it finds jobs only when it equals the
            ' stored text. The RowCount check avoids reading CurrentRow from an empty grid.
            Tfix_status.Text = dgvfix_status.CurrentRow.Cells(0).Value.ToString
            Pfix_status.Visible = False
            Bfix_status.Enabled = True
        End If
    End Sub

    Private Sub Bfix_search_status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bfix_search_status.Click
        show_fix("where f.Tstatus=?", Tfix_status.Text)
    End Sub

    Private Sub dgvfix_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvfix.CellContentClick

    End Sub

    Private Sub dgvfix_status_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvfix_status.CellContentClick

    End Sub
End Class
