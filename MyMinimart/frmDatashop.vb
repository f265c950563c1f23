' Shows and edits the shop-details record in the datashop table, and saves a print-copy setting.
' One connection is opened on load and closed when the form closes. It is shared by the reader in
' showdatashop and by the transactional update in Bsave_Click. The text boxes start disabled:
' Bedit_Click unlocks them and enables Bsave, and every save, whether it succeeds or fails, locks
' them again. The CprintCopy check box keeps print_copy and copyID in step and rewrites
' Setting.txt on each change.
Imports System.Data.OleDb
Imports System.IO
Public Class frmDatashop
    Dim Conn As New OleDbConnection()
    Dim Cmd As New OleDbCommand()
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    Dim Tr As OleDbTransaction
    Dim Dr As OleDbDataReader

    Private Sub frmDatashop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Closing first lets the new ConnectionString be assigned, because changing it on an open
        ' OleDbConnection raises an error.
        If Conn.State = ConnectionState.Open Then
            Conn.Close()
        End If
        Conn.ConnectionString = strconn
        Conn.Open()
        'ShowData
        showdatashop()
        disable_txt()
        Bsave.Enabled = False

        ' Only 0 and 1 are mapped, so any other print_copy value leaves the check box in its
        ' designer state. Changing Checked here raises CprintCopy_CheckedChanged, which rewrites
        ' Setting.txt with the same value.
        If print_copy = 1 Then
            CprintCopy.Checked = True
        ElseIf print_copy = 0 Then
            CprintCopy.Checked = False
        End If

        Me.Text = program_name
    End Sub
    ''' <summary>
    ''' Fills the text boxes from the first row of datashop, mapping columns by position. The
    ''' table's column order must therefore match sh_name through sh_vat_rate as used in the update.
    ''' If there are no rows, the boxes keep whatever they already held.
    ''' </summary>
    Sub showdatashop()
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "Select * From datashop"
            Dr = .ExecuteReader()
            If Dr.HasRows = True Then
                Dim dt As New DataTable()
                With (dt)

                    .Clear()
                    .Load(Dr)
                    ' Closing the reader frees the shared connection so the same command can later
                    ' run the update.
                    Dr.Close()
                    Tname.Text = dt.Rows(0).Item(0).ToString()
                    Towner.Text = dt.Rows(0).Item(1).ToString()
                    Tregis.Text = dt.Rows(0).Item(2).ToString()
                    Tvat_no.Text = dt.Rows(0).Item(3).ToString()
                    Taddress.Text = dt.Rows(0).Item(4).ToString()
                    Ttel.Text = dt.Rows(0).Item(5).ToString()
                    Tfax.Text = dt.Rows(0).Item(6).ToString()
                    Twebsite.Text = dt.Rows(0).Item(7).ToString()
                    Temail.Text = dt.Rows(0).Item(8).ToString()
                    Tvat_rate.Text = dt.Rows(0).Item(9).ToString()

                End With
            Else
                Dr.Close()
                Exit Sub
            End If
        End With

    End Sub

    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        ' A blank or whitespace-only shop name blocks the save and shows a message, while all
        ' other fields may be left empty.
        If Tname.Text.Trim.Length > 0 Then
            Dim sql As String
            sql = "update datashop set sh_name=?,"
            sql = sql & "sh_owner=?,"
            sql = sql & "sh_regis=?,"
            sql = sql & "sh_vat_no=?,"
            sql = sql & "sh_address=?,"
            sql = sql & "sh_tel=?,"
            sql = sql & "sh_fax=?,"
            sql = sql & "sh_website=?,"
            sql = sql & "sh_email=?,"
            ' With no WHERE clause, the update is applied to every row of datashop.
            sql = sql & "sh_vat_rate=?"
            Try
                With Cmd
                    Tr = Conn.BeginTransaction()
                    .CommandType = CommandType.Text
                    .CommandText = sql
                    .Connection = Conn
                    ' OleDb binds ? placeholders by position, so the parameters must be added in
                    ' the same order as the columns in sql, and the @ names play no part in
                    ' matching. Every value, including sh_vat_rate, is sent as trimmed text.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@sh_name", Tname.Text.Trim())
                    .Parameters.AddWithValue("@sh_owner", Towner.Text.Trim())
                    .Parameters.AddWithValue("@sh_regis", Tregis.Text.Trim())
                    .Parameters.AddWithValue("@sh_vat_no", Tvat_no.Text.Trim())
                    .Parameters.AddWithValue("@sh_address", Taddress.Text.Trim())
                    .Parameters.AddWithValue("@sh_tel", Ttel.Text.Trim())
                    .Parameters.AddWithValue("@sh_fax", Tfax.Text.Trim())
                    .Parameters.AddWithValue("@sh_website", Twebsite.Text.Trim())
                    .Parameters.AddWithValue("@sh_email", Temail.Text.Trim())
                    .Parameters.AddWithValue("@sh_vat_rate", Tvat_rate.Text.Trim())
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit()
                    disable_txt()
                    Bsave.Enabled = False
                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End With
            Catch ex As Exception
                ' On failure the boxes are locked and saving is disabled, so the user must press
                ' edit again, although the typed values stay in the boxes.
                disable_txt()
                Bsave.Enabled = False
                ' After Commit the transaction's Connection is Nothing, so an exception raised
                ' after a successful commit skips the rollback.
                If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
                Exit Sub
            End Try

        Else
            MsgBox("กรุณาใส่ชื่อร้านค้า", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End If
    End Sub

    Private Sub Bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bedit.Click
        enable_txt()
        Bsave.Enabled = True
    End Sub
    Sub enable_txt()
        Tname.Enabled = True
        Towner.Enabled = True
        Tregis.Enabled = True
        Tvat_no.Enabled = True
        Taddress.Enabled = True
        Ttel.Enabled = True
        Tfax.Enabled = True
        Twebsite.Enabled = True
        Temail.Enabled = True
        Tvat_rate.Enabled = True
    End Sub
    Sub disable_txt()
        Tname.Enabled = False
        Towner.Enabled = False
        Tregis.Enabled = False
        Tvat_no.Enabled = False
        Taddress.Enabled = False
        Ttel.Enabled = False
        Tfax.Enabled = False
        Twebsite.Enabled = False
        Temail.Enabled = False
        Tvat_rate.Enabled = False
    End Sub

    Private Sub CprintCopy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CprintCopy.CheckedChanged
        If CprintCopy.Checked = True Then
            print_copy = 1
        Else
            print_copy = 0
        End If
        ' copyID holds the same flag as text, for example "1" when the box is checked.
        copyID = print_copy.ToString
        Try
            ' The file is overwritten with one line in the form db_path,print_copy. Write errors are
            ' shown to the user; print_copy still changes in memory while the file keeps the old value.
            Dim writer As New StreamWriter(Application.StartupPath & "\Setting.txt")
            writer.Write(db_path & ",")
            writer.Write(print_copy)
            writer.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub

    Private Sub frmDatashop_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection opened in frmDatashop_Load, which every query on this form uses.
        Conn.Close()
    End Sub

End Class
