' Maintains the member table through a grid and a set of text boxes, all over one OleDb connection
' that is opened when the form loads. Selecting a grid row copies its eight columns into the
' boxes. The Add, Edit, Save, Delete and Cancel buttons switch between browsing and editing
' states, and the Flag field tells Save whether to insert or update. The shared Cmd and Dr objects
' are reused by every query, so each reader is closed in both branches before the next command can
' run on the connection. Delete first checks the sale table, and Print copies the grid's current
' rows into a typed dataset for a Crystal Reports viewer.
Imports System.Data.OleDb
Imports System.Globalization
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmmember
    ''' <summary>
    ''' Opened once in frmmember_Load and shared by every query, insert, update and delete in the
    ''' form.
    ''' </summary>
    Dim Conn As New OleDb.OleDbConnection
    ''' <summary>
    ''' One command object is reused by all methods, so each method resets CommandType, Connection
    ''' and Parameters before setting its own text.
    ''' </summary>
    Dim Cmd As New OleDb.OleDbCommand
    Dim da As OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    Dim Tr As OleDb.OleDbTransaction
    Dim Dr As OleDb.OleDbDataReader
    Dim Flag As Boolean = False
    Dim dten As New CultureInfo("en-US")
    ''' <summary>
    ''' The th-TH culture uses the Thai Buddhist calendar by default, so the status-bar date shows
    ''' Thai month names and a year 543 greater than the Gregorian year.
    ''' </summary>
    Dim dtth As New CultureInfo("th-TH")

    Private Sub frmmember_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Conn
            ' Setting ConnectionString on an open connection throws, so an already open connection
            ' is closed before it is reconfigured and reopened.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Text = program_name
        ' Binding the grid raises SelectionChanged, which fills the text boxes from the first row.
        showcusmember()
        If permit_member = "0" Then PmemberOrp.Enabled = False
    End Sub

    ''' <summary>
    ''' Loads every member row into the grid. The column indexes assume the table's columns come in
    ''' the same order as the insert list in Bsave_Click: id, idcode, name, shop, then address, tel,
    ''' fax and email, which are hidden. With no rows, the DataSource is set to Nothing, which
    ''' empties the grid.
    ''' </summary>
    Public Sub showcusmember()
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "Select * From member"
            ' The reader is closed in both branches, because the shared connection cannot run
            ' another command while a reader is open on it.
            Dr = .ExecuteReader
            If Dr.HasRows = True Then
                Dim dt As New DataTable
                dt.Clear()
                dt.Load(Dr)
                Dr.Close()
                With dgvmember
                    .DataSource = dt
                    .Columns(0).Visible = True
                    .Columns(0).Width = 100
                    .Columns(0).HeaderText = "รหัสลูกค้า"
                    .Columns(1).Visible = False
                    .Columns(2).Visible = True
                    .Columns(2).Width = 190
                    .Columns(2).HeaderText = "ชื่อลูกค้า"
                    .Columns(3).Width = 250
                    .Columns(3).Visible = True
                    .Columns(3).HeaderText = "ชื่อร้านค้า/หน่วยงาน"
                    .Columns(4).Visible = False
                    .Columns(5).Visible = False
                    .Columns(6).Visible = False
                    .Columns(7).Visible = False
                End With
            Else
                Dr.Close()
                dgvmember.DataSource = Nothing
            End If
        End With
    End Sub

    ''' <summary>
    ''' Calls form_normal first, so moving to another row discards any unsaved edit, clears the
    ''' boxes and resets Flag to insert mode. The boxes are then refilled from the new current row.
    ''' </summary>
    Private Sub dgvmember_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvmember.SelectionChanged
        form_normal()
        With dgvmember
            ' During rebinding, or when the grid is empty, there may be no current row, and
            ' reading Cells would then fail.
            If .RowCount > 0 AndAlso .CurrentRow IsNot Nothing Then
                Tid.Text = .CurrentRow.Cells(0).Value.ToString
                Tidcode.Text = .CurrentRow.Cells(1).Value.ToString
                Tname.Text = .CurrentRow.Cells(2).Value.ToString
                Tshop.Text = .CurrentRow.Cells(3).Value.ToString
                Taddress.Text = .CurrentRow.Cells(4).Value.ToString
                Ttel.Text = .CurrentRow.Cells(5).Value.ToString
                Tfax.Text = .CurrentRow.Cells(6).Value.ToString
                Temail.Text = .CurrentRow.Cells(7).Value.ToString
            End If
        End With
    End Sub

    Sub txt_enable()
        Tidcode.Enabled = True
        Tname.Enabled = True
        Tshop.Enabled = True
        Taddress.Enabled = True
        Ttel.Enabled = True
        Tfax.Enabled = True
        Temail.Enabled = True
    End Sub

    Sub txt_disable()
        Tidcode.Enabled = False
        Tname.Enabled = False
        Tshop.Enabled = False
        Taddress.Enabled = False
        Ttel.Enabled = False
        Tfax.Enabled = False
        Temail.Enabled = False
    End Sub

    Sub txt_clear()
        Tid.Clear()
        Tidcode.Clear()
        Tname.Clear()
        Tshop.Clear()
        Taddress.Clear()
        Ttel.Clear()
        Tfax.Clear()
        Temail.Clear()
    End Sub

    ''' <summary>
    ''' Returns the form to browsing: the boxes are cleared and locked, Save is off, and Flag is
    ''' back to insert mode.
    ''' </summary>
    Sub form_normal()
        txt_clear()
        txt_disable()
        Badd.Enabled = True
        Bdel.Enabled = True
        Bedit.Enabled = True
        Bsave.Enabled = False
        Bcancel.Enabled = True
        Flag = False
    End Sub

    Private Sub Bcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcancel.Click
        Badd.Enabled = True
        Bdel.Enabled = True
        Bedit.Enabled = True
        Bsave.Enabled = False
        Bcancel.Enabled = True
        Flag = False
        form_normal()

    End Sub

    ''' <summary>
    ''' Unlocks the boxes for a new member and proposes the next id as MAX(member_id) + 1,
    ''' zero-padded to five digits.
    ''' </summary>
    Private Sub Badd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd.Click
        Badd.Enabled = False
        Bdel.Enabled = False
        Bedit.Enabled = False
        Bsave.Enabled = True
        Bcancel.Enabled = True
        Flag = False
        txt_enable()
        txt_clear()
        Tidcode.Focus()
        Dim next_no As Integer
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "SELECT MAX(member_id) FROM member"
            ' On an empty table MAX returns DBNull, so the first id becomes "00001". If MAX is 42,
            ' the next id is 43 and shows as "00043". The format pads but does not truncate, so
            ' 100000 would show as "100000".
            If IsDBNull(.ExecuteScalar) = True Then
                next_no = 1
                Tid.Text = next_no.ToString("00000")
            Else
                next_no = CInt(.ExecuteScalar) + 1
                Tid.Text = next_no.ToString("00000")
                Tid.Enabled = False
            End If
        End With
    End Sub
    ''' <summary>
    ''' Sets the shared Member_Inuse flag to True when any sale row references the id in Tid, and to
    ''' False otherwise. If the query fails, it is set to True, so the caller refuses the delete.
    ''' </summary>
    Sub Check_Member_Inuse()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select member_id" & _
                               " From sale " & _
                               "where member_id=?"
                .Parameters.AddWithValue("@member_id", Tid.Text)
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    Member_Inuse = True
                Else
                    Dr.Close()
                    Member_Inuse = False
                End If
            End With
        Catch ex As Exception
            Member_Inuse = True
            MsgBox("การค้นหาผิดพลาด " & ex.Message, MsgBoxStyle.Exclamation, "แจ้งข้อผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Runs in order: the sale-reference check, the refusal of the protected id "00000", a
    ''' confirmation prompt, and then the delete inside a transaction. After a successful delete,
    ''' the grid is reloaded and the form is reset.
    ''' </summary>
    Private Sub Bdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bdel.Click
        Call Check_Member_Inuse()
        If Member_Inuse = False Then
            If Tid.Text <> "00000" Then
                If MsgBox("คุณต้องการลบข้อมูลลูกค้ารหัส " & Tid.Text & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "โปรดยืนยันการลบข้อมูล") = MsgBoxResult.Yes Then
                    Try
                        With Cmd
                            Tr = Conn.BeginTransaction
                            .CommandType = CommandType.Text
                            .CommandText = "delete from member where member_id = ?"
                            .Connection = Conn
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@member_id", Tid.Text)
                            .Transaction = Tr
                            .ExecuteNonQuery()
                            Tr.Commit()
                            showcusmember()
                            form_normal()
                            MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                        End With
                    Catch ex As Exception
                        ' After Commit, the transaction's Connection becomes Nothing, so a failure
                        ' raised after the commit, such as during the grid reload, does not try to
                        ' roll back a finished transaction.
                        If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                        MsgBox("หมายเลขผิดพลาด  (" & Err.Number & ");" & ex.Message & "การลบข้อมูลผิดพลาด", MsgBoxStyle.Information, "แจ้งข้อผิดพลาด")
                    End Try
                End If
            Else : MsgBox("ไม่อนุญาตให้ลบชื่อนี้", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            End If
        Else
            MsgBox("มีข้อมูลลูกค้ารหัส : " & Tid.Text & " กำลังใช้งานอยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
        End If
    End Sub

    ''' <summary>
    ''' The id "00000" is refused, and an empty Tid means no row is selected. Only the detail boxes
    ''' are unlocked. Tid stays disabled because the update matches the row on it.
    ''' </summary>
    Private Sub Bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bedit.Click
        If Tid.Text <> "00000" Then
            If Tid.Text <> "" Then
                txt_enable()
                Bsave.Enabled = True
                Flag = True
            Else : MsgBox("กรุณาเลือกรายชื่อที่ต้องการแก้ไข", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            End If
        Else : MsgBox("ไม่อนุญาตให้แก้ไขชื่อนี้", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End If
    End Sub

    ''' <summary>
    ''' Only Tid is required to be non-empty. The other fields are saved trimmed, even when they are
    ''' empty.
    ''' </summary>
    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        If Tid.Text.Length > 0 Then
            Dim sql1 As String
            sql1 = "insert into member(member_id,member_idcode,member_name,member_shop,member_address,member_tel,member_fax,member_email)"
            sql1 = sql1 & "Values(?," & _
                          "?," & _
                          "?," & _
                          "?," & _
                          "?," & _
                          "?," & _
                          "?," & _
                          "?)"

            Dim sql2 As String
            sql2 = "update member set member_idcode=?,"
            sql2 = sql2 & "member_name=?,"
            sql2 = sql2 & "member_shop=?,"
            sql2 = sql2 & "member_address=?,"
            sql2 = sql2 & "member_tel=?,"
            sql2 = sql2 & "member_fax=?,"
            sql2 = sql2 & "member_email=? Where member_id=?"
            ' OleDb binds "?" placeholders by position and ignores parameter names, so the order
            ' of AddWithValue calls must follow the order of placeholders in the chosen statement.
            Try
                With Cmd
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    ' Flag picks the statement: False inserts a new member, True updates the row
                    ' keyed by Tid. Only Bedit sets it True; Badd and form_normal reset it.
                    If Flag = False Then .CommandText = sql1 Else .CommandText = sql2
                    .Connection = Conn
                    .Parameters.Clear()
                    ' For the insert, member_id is the first placeholder. For the update, it is
                    ' the last one, in the Where clause, which is why it is added after email.
                    If Flag = False Then .Parameters.AddWithValue("@member_id", Tid.Text.Trim)
                    .Parameters.AddWithValue("@member_idcode", Tidcode.Text.Trim)
                    .Parameters.AddWithValue("@member_name", Tname.Text.Trim)
                    .Parameters.AddWithValue("@member_shop", Tshop.Text.Trim)
                    .Parameters.AddWithValue("@member_address", Taddress.Text.Trim)
                    .Parameters.AddWithValue("@member_tel", Ttel.Text.Trim)
                    .Parameters.AddWithValue("@member_fax", Tfax.Text.Trim)
                    .Parameters.AddWithValue("@member_email", Temail.Text.Trim)
                    If Flag = True Then .Parameters.AddWithValue("@member_id", Tid.Text.Trim)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                    ' Reloading the grid raises SelectionChanged, which also calls form_normal.
                    ' The explicit reset after it leaves the same state.
                    showcusmember()
                    form_normal()
                    Flag = False
                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End With
            Catch ex As Exception
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
            End Try
        Else
            MsgBox("กรุณาป้อนข้อมูลหลักให้ครบ", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End If
    End Sub

    ''' <summary>
    ''' Every key release re-runs the search, so the grid follows the keyword as it is typed.
    ''' </summary>
    Private Sub Tkeywordcus_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tkeywordcus.KeyUp
        showcusmember(Tkeywordcus.Text)
    End Sub

    ''' <summary>
    ''' Filters members whose id, name or shop contains the keyword anywhere. For example, "som"
    ''' becomes "%som%" in all three LIKE parameters. An empty keyword becomes "%%", which matches
    ''' every non-null value. The column layout matches the other overload, but with narrower
    ''' widths. Any exception is discarded, and the grid keeps its previous contents.
    ''' </summary>
    Public Sub showcusmember(ByVal keywordcus As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From member where member_id like ?" & _
                                " OR member_name like ? OR member_shop like ?"
                .Parameters.AddWithValue("@member_id", "%" & keywordcus & "%")
                .Parameters.AddWithValue("@member_name", "%" & keywordcus & "%")
                .Parameters.AddWithValue("@member_shop", "%" & keywordcus & "%")
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()

                    With dgvmember
                        .DataSource = dt
                        .Columns(0).Visible = True
                        .Columns(0).Width = 90
                        .Columns(0).HeaderText = "รหัสลูกค้า"
                        .Columns(1).Visible = False
                        .Columns(2).Visible = True
                        .Columns(2).Width = 130
                        .Columns(2).HeaderText = "ชื่อลูกค้า"
                        .Columns(3).Visible = True
                        .Columns(3).HeaderText = "ชื่อร้านค้า/หน่วยงาน"
                        .Columns(4).Visible = False
                        .Columns(5).Visible = False
                        .Columns(6).Visible = False
                        .Columns(7).Visible = False
                    End With
                Else
                    Dr.Close()
                    dgvmember.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Tidcode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tidcode.LostFocus

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the current time in the long time format of the thread's current culture.
        sslbltime1.Text = Now.ToLongTimeString
    End Sub

    Private Sub Tidcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tidcode.TextChanged

    End Sub

    ''' <summary>
    ''' Builds a new dsquasato, fills its dtMember table with one row per grid row, and shows the
    ''' report in a new frmrptMember window. It exits early when the grid has no rows.
    ''' </summary>
    Private Sub Bprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprint.Click
        Try
            Dim rptMember As rptMember
            Dim dsquasato As dsquasato
            dsquasato = New dsquasato()
            If dgvmember.RowCount < 1 Then Exit Sub
            If dsquasato.dtMember.Rows.Count > 0 Then dsquasato.dtMember.Clear()
            ' Only rows currently in the grid are printed, so an active keyword filter also
            ' filters the report.
            For I As Integer = 0 To dgvmember.RowCount - 1
                Dim row As DataGridViewRow
                row = dgvmember.Rows(I)
                ' The values are positional and must follow dtMember's column order. Each row gets
                ' the first six grid cells, then the grid's row count, the logged-in name, and the
                ' shop name, address and telephone from frmMenu's labels. These shared values
                ' repeat on every row.
                dsquasato.dtMember.Rows.Add(New Object() {row.Cells(0).Value.ToString, _
                                                           row.Cells(1).Value.ToString, _
                                                           row.Cells(2).Value.ToString, _
                                                           row.Cells(3).Value.ToString, _
                                                           row.Cells(4).Value.ToString, _
                                                           row.Cells(5).Value.ToString, _
                                                           dgvmember.RowCount.ToString, _
                                                           login_name, _
                                                           frmMenu.Lshop_name.Text, _
                                                           frmMenu.Lshop_address.Text, _
                                                           frmMenu.Lshop_tel.Text})
            Next
            rptMember = New rptMember()
            ' The report reads the filled dataset, and the viewer control on the new form displays
            ' it.
            rptMember.SetDataSource(dsquasato)
            Dim crvViewer As New frmrptMember()
            crvViewer.crvMember.ReportSource = rptMember
            crvViewer.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "แจ้งข้อผิดพลาด")
        End Try
    End Sub
End Class
