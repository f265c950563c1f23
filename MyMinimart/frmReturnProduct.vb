Imports System.Data.OleDb
Imports System.Globalization
Public Class frmReturnProduct
    ''' <summary>
    ''' Conn is opened in Load and closed in FormClosed, and both showsale and Breturn_Click run
    ''' their SQL over it through the one shared Cmd.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Dim Tr As OleDbTransaction
    Dim Dr As OleDbDataReader
    ''' <summary>
    ''' Sale dates and today's date are formatted with this culture, so they show Thai month names.
    ''' </summary>
    Dim dtth As New CultureInfo("th-TH")

    Private Sub frmReturnProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Conn
            ' An OLE DB connection string cannot be changed while the connection is open, so it is
            ' closed first.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strconn
            .Open()
        End With
        sslbldate1.Text = Now.Date.ToString("d MMMM yyyy", dtth)
        sslbluser1.Text = login_name
        Me.Text = program_name
        ' Any value other than the string "1" disables the search and return controls, but the
        ' form still opens.
        If permit_return <> "1" Then
            Trun_id.Enabled = False
            Bsearch.Enabled = False
            Tqty_return.Enabled = False
            Breturn.Enabled = False
            MsgBox("ชื่อผู้ใช้ " & login_name & " ไม่มีสิทธิในการรับคืนสินค้า", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
        End If
    End Sub

    Private Sub frmReturnProduct_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Conn.Close()
        frmMain.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sslbltime1.Text = Now.ToLongTimeString
    End Sub

    Private Sub Bsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsearch.Click
        ' showsale also returns False after it has shown its own error box, so an error is
        ' followed by the no-data message.
        If showsale(Trun_id.Text.Trim) = False Then
            MsgBox("ไม่มีข้อมูลรายการขายนี้", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
        End If
    End Sub

    Private Sub Trun_id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Trun_id.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Bsearch.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the bill has at least one line. The Where join drops any sale row with no
    ''' matching member. The grid columns follow the Select order, and Breturn_Click reads cells by
    ''' these indexes: 0 code, 2 quantity, 4 unit price, 6 cost.
    ''' </summary>
    Function showsale(ByVal run_id As String) As Boolean
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select s.pro_code,s.pro_name,s.pro_qty,s.pro_type,s.pro_unit,s.pro_price,s.price_cost,s.pro_date,m.member_name" _
                            + " From sale s,member m where s.member_id=m.member_id And s.run_id=?"
                .Parameters.AddWithValue("@run_id", run_id)
                Dr = .ExecuteReader
                Dim dtsale As New DataTable
                ' The reader is loaded into a table and closed, because Cmd runs again on the same
                ' connection.
                dtsale.Load(Dr)
                Dr.Close()
                ' These are cleared before binding, because the new DataSource raises
                ' SelectionChanged, which can fill Lpro_name again for the new first row.
                Lpro_name.Text = ""
                Tqty_return.Clear()
                With dgvsale
                    .DataSource = dtsale
                    .Columns(0).HeaderText = "รหัสสินค้า"
                    .Columns(1).HeaderText = "รายการสินค้า"
                    .Columns(1).FillWeight = 250
                    .Columns(2).HeaderText = "จำนวน"
                    .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(3).HeaderText = "หน่วยนับ"
                    .Columns(4).HeaderText = "ราคา/หน่วย"
                    .Columns(4).DefaultCellStyle.Format = "#,##0.00"
                    .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(5).HeaderText = "ราคารวม"
                    .Columns(5).DefaultCellStyle.Format = "#,##0.00"
                    .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' The hidden cost, date and member columns stay readable, and Breturn_Click
                    ' takes price_cost from Cells(6).
                    For c = 6 To 8
                        .Columns(c).AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                        .Columns(c).Visible = False
                    Next
                End With
                If dtsale.Rows.Count > 0 Then
                    ' The member and date are taken from the first line, because every row shares
                    ' the same run_id. A null date makes CDate throw, which is reported by the
                    ' Catch block.
                    Lsale_info.Text = "ลูกค้า : " & dtsale.Rows(0)("member_name").ToString & "    วันที่ขาย : " & CDate(dtsale.Rows(0)("pro_date")).ToString("dd/MM/yyyy", dtth)
                    Return True
                Else
                    Lsale_info.Text = ""
                    Return False
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
            Return False
        End Try
    End Function

    Private Sub dgvsale_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvsale.SelectionChanged
        If dgvsale.CurrentRow IsNot Nothing Then
            Lpro_name.Text = dgvsale.CurrentRow.Cells(1).Value.ToString & "  (ขาย " & dgvsale.CurrentRow.Cells(2).Value.ToString & " " & dgvsale.CurrentRow.Cells(3).Value.ToString & ")"
        End If
    End Sub

    Private Sub Tqty_return_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tqty_return.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
        If e.KeyChar = ChrW(Keys.Enter) Then
            Breturn.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The flow is validate, confirm, read the bill totals, then one transaction that restocks the
    ''' product, shrinks the sale line and rescales the bill totals.
    ''' </summary>
    Private Sub Breturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Breturn.Click
        If dgvsale.CurrentRow Is Nothing Then
            MsgBox("กรุณาเลือกรายการสินค้าที่ต้องการรับคืน", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End If
        ' The bill number is read from the text box when the button is clicked, not from the grid.
        Dim run_id As String = Trun_id.Text.Trim
        Dim pro_code As String = dgvsale.CurrentRow.Cells(0).Value.ToString
        Dim sold As Integer = CInt(dgvsale.CurrentRow.Cells(2).Value)
        Dim pro_unit As Double = CDbl(dgvsale.CurrentRow.Cells(4).Value)
        Dim price_cost As Double = CDbl(dgvsale.CurrentRow.Cells(6).Value)
        ' Val parses the leading number, so "3x" gives 3, and empty text gives 0, which is
        ' rejected.
        Dim qty As Double = Val(Tqty_return.Text)
        ' Zero, negative and fractional amounts are refused. For example, 2.5 fails because
        ' Int(2.5) is 2.
        If qty <= 0 OrElse qty <> Int(qty) Then
            MsgBox("กรุณาป้อนจำนวนที่รับคืน", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            Exit Sub
        End If
        ' With 5 sold, 6 is refused, while 5 is accepted and leaves the line with quantity 0
        ' instead of deleting it.
        If qty > sold Then
            MsgBox("จำนวนที่รับคืนมากกว่าจำนวนที่ขาย (" & sold & ")", MsgBoxStyle.Exclamation, "แจ้งผลการทำงาน")
            Exit Sub
        End If
        If MsgBox("รับคืนสินค้า " & dgvsale.CurrentRow.Cells(1).Value.ToString & " จำนวน " & qty & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันการทำรายการ") <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        ' Tr is reset so the Catch block never rolls back a transaction left from an earlier
        ' click.
        Tr = Nothing
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Connection = Conn
                .Parameters.Clear()
                .CommandText = "Select pro_sum,vat_less,vat_cost,price_cost_sum_total From sale where run_id=?"
                .Parameters.AddWithValue("@run_id", run_id)
                Dr = .ExecuteReader
                Dim dtbill As New DataTable
                dtbill.Load(Dr)
                Dr.Close()
                ' If the bill has no rows, Rows(0) throws before any transaction begins.
                Dim pro_sum As Double = CDbl(dtbill.Rows(0)("pro_sum"))
                ' For example, a bill of 500, a unit price of 20 and 3 returned give 440, and the
                ' ratio becomes 0.88.
                Dim new_sum As Double = Math.Round(pro_sum - pro_unit * qty, 2)
                ' A zero bill total gives a ratio of 0, which avoids dividing by zero and sets
                ' both VAT values to 0.
                Dim ratio As Double = If(pro_sum = 0, 0, new_sum / pro_sum)

                Tr = Conn.BeginTransaction
                ' A command on a connection with a pending local transaction must be enlisted in
                ' it, or OLE DB refuses to execute it.
                .Transaction = Tr
                .Parameters.Clear()
                .CommandText = "update product set pro_qty=pro_qty+? where pro_code=?"
                .Parameters.AddWithValue("@pro_qty", qty)
                .Parameters.AddWithValue("@pro_code", pro_code)
                .ExecuteNonQuery()

                .Parameters.Clear()
                .CommandText = "update sale set pro_qty=?,pro_price=?,price_cost_sum=? where run_id=? and pro_code=?"
                ' With 5 sold and 3 returned, the line becomes 2 units, priced at unit price × 2
                ' and costed at cost × 2.
                .Parameters.AddWithValue("@pro_qty", sold - qty)
                .Parameters.AddWithValue("@pro_price", pro_unit * (sold - qty))
                .Parameters.AddWithValue("@price_cost_sum", price_cost * (sold - qty))
                .Parameters.AddWithValue("@run_id", run_id)
                .Parameters.AddWithValue("@pro_code", pro_code)
                .ExecuteNonQuery()

                .Parameters.Clear()
                ' This is keyed by run_id only, so every line row of the bill gets the same bill
                ' totals.
                .CommandText = "update sale set pro_sum=?,vat_less=?,vat_cost=?,price_cost_sum_total=? where run_id=?"
                .Parameters.AddWithValue("@pro_sum", new_sum)
                .Parameters.AddWithValue("@vat_less", Math.Round(CDbl(dtbill.Rows(0)("vat_less")) * ratio, 2))
                .Parameters.AddWithValue("@vat_cost", Math.Round(CDbl(dtbill.Rows(0)("vat_cost")) * ratio, 2))
                ' The cost total drops by the exact cost of the returned units instead of being
                ' scaled by the ratio.
                .Parameters.AddWithValue("@price_cost_sum_total", Math.Round(CDbl(dtbill.Rows(0)("price_cost_sum_total")) - price_cost * qty, 2))
                .Parameters.AddWithValue("@run_id", run_id)
                .ExecuteNonQuery()
                Tr.Commit()
                ' The committed transaction is detached so the later Select in showsale runs
                ' without it.
                .Transaction = Nothing
            End With
            MsgBox("รับคืนสินค้าเรียบร้อยแล้ว", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
            showsale(run_id)
        Catch ex As Exception
            ' Connection is Nothing once a transaction is committed or rolled back, so a finished
            ' transaction is not rolled back again.
            If Tr IsNot Nothing AndAlso Tr.Connection IsNot Nothing Then Tr.Rollback()
            Cmd.Transaction = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ข้อผิดพลาด")
        End Try
    End Sub
End Class
